' Defines a typed ADO.NET DataSet holding one table named 740_183, together with its typed table
' and row classes, built on the DataSetBase, DataTableBase and DataRowBase base types. A new
' instance builds the table's 38 columns in code, with ChiavePadre as primary key and Sys_Identity
' as an auto-numbered integer. A deserialized instance instead rebuilds the layout from an XML
' schema carried in the serialization stream, then binds the cached column fields by name. The
' dataset keeps a reference to the table, the table keeps one DataColumn field per column, and
' each row reaches its values through those column fields of the table that created it. Any path
' that replaces table or column objects, such as cloning or deserialization, must call InitVars
' afterwards so those cached references point at the live objects.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports Bridator.Framework.Base.Serv_DefBase


''' <summary>
''' Marked Serializable so formatters that honour ISerializable can rebuild it through the protected
''' constructor below. DebuggerStepThrough makes the debugger step over this class's members, and
''' each nested class carries the same attribute for its own members.
''' </summary>
<Serializable(), System.Diagnostics.DebuggerStepThrough()> Public Class ds740_183
    Inherits DataSetBase

    ''' <summary>
    ''' Typed reference to the 740_183 table. InitClass sets it to the table it creates and InitVars
    ''' re-reads it from Tables by name. After a deserialization whose schema had no such table it
    ''' stays Nothing, and the _740_183 property then returns Nothing.
    ''' </summary>
    Private dt740_183 As _740_183DataTable

    ' Funzioni Base
    '--------------------------------------------------------------------------------------------
    Public Sub New()
        MyBase.New()
        ' InitClass is called here rather than InitVars because InitVars only finds tables that
        ' already exist by name, and a fresh instance has no 740_183 table until InitClass adds
        ' one.
        InitClass()
    End Sub

    '--------------------------------------------------------------------------------------------
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        ' Reads the schema string stored under the key XmlSchema. GetValue throws a
        ' SerializationException if the stream has no such key, so this constructor only accepts
        ' data that carries that entry.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        ' A schema in the stream means the layout is rebuilt from it; a Nothing value falls
        ' through to the code-built layout in the Else branch.
        If strSchema Is Nothing = False Then
            Dim ds As DataSet = New DataSet
            ' The schema is loaded into a separate scratch DataSet first, so its tables can be
            ' checked by name before anything is added to this instance. The XmlTextReader over a
            ' StringReader lets ReadXmlSchema parse the in-memory string.
            ds.ReadXmlSchema(New Xml.XmlTextReader(New IO.StringReader(strSchema)))
            ' Only a schema that contains a table named 740_183 gets the typed table. Any other
            ' tables it describes are still brought in by the Merge below, but as plain DataTable
            ' objects copied from the scratch DataSet.
            If ds.Tables("740_183") Is Nothing = False Then
                ' The typed table is added empty, carrying only the name, because the constructor
                ' taking a DataTable copies just TableName and skips InitClass. Adding it before
                ' Merge makes Merge find a table with the same name and fill in its columns and
                ' constraints. Otherwise Merge would create a plain DataTable that the typed
                ' accessors could not use.
                Me.Tables.Add(New _740_183DataTable(ds.Tables("740_183")))
            End If
            ' Name and constraint checking are taken from the serialized schema, not from the
            ' defaults InitClass would set, so a deserialized instance keeps the settings it was
            ' written with.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' With MissingSchemaAction.Add, Merge copies every column, constraint and table that
            ' the schema defines but this instance lacks. The preserveChanges argument of False
            ' concerns rows only, and the scratch DataSet holds none because ReadXmlSchema loads
            ' no data.
            Me.Merge(ds, False, MissingSchemaAction.Add)
            ' The column objects now exist only as a result of the merge, so InitVars must run
            ' here to point the typed field and the table's column fields at them. Without it
            ' every typed row property would index the row with Nothing.
            InitVars()

        Else
            ' No schema in the stream: build the standard layout in code, the same way the
            ' parameterless constructor does.
            InitClass()
        End If
        ' DataSet.GetSerializationData then loads the serialized row data into the tables prepared
        ' above. It has to come after the schema steps so the rows land in the typed table and are
        ' created as _740_183Row objects.
        GetSerializationData(info, context)

    End Sub

    '--------------------------------------------------------------------------------------------
    Friend Sub InitVars()
        ' Looks the table up by name. An absent name yields Nothing, which CType passes through
        ' unchanged. A table with that name that is not a _740_183DataTable makes the cast throw
        ' InvalidCastException.
        Me.dt740_183 = CType(Me.Tables("740_183"), _740_183DataTable)
        If Me.dt740_183 Is Nothing = False Then
            ' The table's own InitVars re-binds its column fields by name. It is skipped when the
            ' table is absent, so this method can run after any schema load without failing on a
            ' Nothing reference.
            Me.dt740_183.InitVars()
        End If
    End Sub

    '--------------------------------------------------------------------------------------------
    Private Sub InitClass()
        ' Code-built path used when no schema is supplied. The dataset name matches the class, and
        ' constraint checking is switched on so the primary key on ChiavePadre is enforced as rows
        ' are added or changed.
        MyBase.DataSetName = "ds740_183"
        MyBase.EnforceConstraints = True

        ' The table is created with the Friend parameterless constructor, which runs the table's
        ' InitClass, so it arrives with all 38 columns and the key constraint already in place. It
        ' is stored in the field before being added, so the typed property is usable as soon as
        ' this method returns.
        Me.dt740_183 = New _740_183DataTable()
        Me.Tables.Add(Me.dt740_183)
    End Sub

    '--------------------------------------------------------------------------------------------
    Protected Overrides Function ShouldSerializeTables() As Boolean
        ' Returning False tells the DataSet machinery not to persist the Tables collection as a
        ' property of its own. The layout a deserialized copy sees comes from the XmlSchema value
        ' read in the serialization constructor.
        Return False 'Mem.9918 perdita oggetto 
    End Function
    '--------------------------------------------------------------------------------------------
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        ' Relations are likewise not persisted as a property. InitClass defines none, and any
        ' relation in a stored schema reaches this instance through the Merge in the serialization
        ' constructor.
        Return False
    End Function

    '--------------------------------------------------------------------------------------------
    Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
        ' Linear scan of Tables that compares each table's exact runtime type with objtype.
        ' Type.Equals does not match base or derived types, so passing DataTableBase or DataTable
        ' finds nothing unless a table is of exactly that type. When several tables share the
        ' type, the first in collection order is returned.
        Dim obj As DataTable
        For Each obj In Tables
            If obj.GetType.Equals(objtype) = True Then
                ' The matched table must derive from DataTableBase for this cast to succeed;
                ' _740_183DataTable does, since it inherits DataTableBase.
                Return CType(obj, DataTableBase)
            End If
        Next
        ' When no table has that exact type, including when Tables is empty, the result is Nothing
        ' rather than an exception, so callers must test the result.
        Return Nothing
    End Function

    '--------------------------------------------------------------------------------------------
    Public ReadOnly Property _740_183() As _740_183DataTable
        Get
            ' Returns the cached field without a fresh lookup, so it reflects the table as of the
            ' last InitClass or InitVars call. It is Nothing when a deserialized schema had no
            ' 740_183 table.
            Return Me.dt740_183
        End Get
    End Property


    '--------------------------------------------------------------------------------------------
    Public Overrides Function Clone() As DataSet
        ' The base Clone produces the new instance of this type. The copy's tables are whatever
        ' that clone created, so the copy's own field must be re-read before use.
        Dim cln As ds740_183 = CType(MyBase.Clone, ds740_183)
        ' InitVars on the copy points its typed field and column fields at the tables and columns
        ' the copy really owns, not at those of this instance.
        cln.InitVars()
        Return cln
    End Function


    '--------------------------------------------------------------------------------------------
    <System.Diagnostics.DebuggerStepThrough()> Public Class _740_183DataTable
        Inherits DataTableBase
        Implements IEnumerable

        ''' <summary>
        ''' Each field caches one column of the table, so row properties can index by DataColumn
        ''' rather than by name. InitClass fills them with new columns and InitVars refills them
        ''' from Columns by name. The order matches the order in which InitClass adds the columns:
        ''' five string columns, 32 decimal columns in two groups of 16, then the integer
        ''' Sys_Identity.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadre As DataColumn
        Private dcR1_CUAFSiContr As DataColumn
        Private dcR1_CUAFSiContrLav As DataColumn
        Private dcR1_CUAFNoContr As DataColumn
        Private dcR1_CUAFNoContrLav As DataColumn
        Private dcR2_CUAFSiContr As DataColumn
        Private dcR2_CUAFSiContrLav As DataColumn
        Private dcR2_CUAFNoContr As DataColumn
        Private dcR2_CUAFNoContrLav As DataColumn
        Private dcR3_CUAFSiContr As DataColumn
        Private dcR3_CUAFSiContrLav As DataColumn
        Private dcR3_CUAFNoContr As DataColumn
        Private dcR3_CUAFNoContrLav As DataColumn
        Private dcR4_CUAFSiContr As DataColumn
        Private dcR4_CUAFSiContrLav As DataColumn
        Private dcR4_CUAFNoContr As DataColumn
        Private dcR4_CUAFNoContrLav As DataColumn
        Private dcR1_ACUAFSiContr As DataColumn
        Private dcR1_ACUAFSiContrLav As DataColumn
        Private dcR1_ACUAFNoContr As DataColumn
        Private dcR1_ACUAFNoContrLav As DataColumn
        Private dcR2_ACUAFSiContr As DataColumn
        Private dcR2_ACUAFSiContrLav As DataColumn
        Private dcR2_ACUAFNoContr As DataColumn
        Private dcR2_ACUAFNoContrLav As DataColumn
        Private dcR3_ACUAFSiContr As DataColumn
        Private dcR3_ACUAFSiContrLav As DataColumn
        Private dcR3_ACUAFNoContr As DataColumn
        Private dcR3_ACUAFNoContrLav As DataColumn
        Private dcR4_ACUAFSiContr As DataColumn
        Private dcR4_ACUAFSiContrLav As DataColumn
        Private dcR4_ACUAFNoContr As DataColumn
        Private dcR4_ACUAFNoContrLav As DataColumn
        Private dcSys_Identity As DataColumn

        ' Funzioni Base
        '--------------------------------------------------------------------------------------------
        Friend Sub New()
            ' Code-built path. The table name goes to the base first, then InitClass creates the
            ' columns and the key, and only after that are the base settings assigned.
            MyBase.New("740_183")
            InitClass()
            ' Both constructors assign the same five base settings, so a table built in code and
            ' one rebuilt from a schema carry identical values for them. A change to any of these
            ' lines has to be repeated in the other constructor.
            MyBase.NomeDatabase = "TELROTRO-2025"
            MyBase.YearForDbUnico = "2025"
            MyBase.Schema = ""
            MyBase.OrdineAggiornamento = 0
            MyBase.ProgramNs = "daltadex"
        End Sub

        '--------------------------------------------------------------------------------------------
        Friend Sub New(ByVal table As DataTable)
            ' Schema-driven path used by the dataset's serialization constructor. Only the source
            ' table's name is copied: no columns or constraint are created, and every column field
            ' stays Nothing. The caller must merge a schema in and then call InitVars before any
            ' row property is used.
            MyBase.New(table.TableName)
            MyBase.NomeDatabase = "TELROTRO-2025"
            MyBase.YearForDbUnico = "2025"
            MyBase.Schema = ""
            MyBase.OrdineAggiornamento = 0
            MyBase.ProgramNs = "daltadex"
        End Sub

        '--------------------------------------------------------------------------------------------
        Friend Sub InitVars()
            ' Rebinds every column field by name after the columns were created by something other
            ' than InitClass, such as a Merge or a clone. Columns(name) returns Nothing for a name
            ' the table lacks, so a schema without one of these columns leaves that field Nothing.
            ' Only the matching row property then fails, when it is used.
            Me.dcFLAG = MyBase.Columns("FLAG")
            Me.dcDatVar = MyBase.Columns("DatVar")
            Me.dcOraVar = MyBase.Columns("OraVar")
            Me.dcFlagEdit = MyBase.Columns("FlagEdit")
            Me.dcChiavePadre = MyBase.Columns("ChiavePadre")
            Me.dcR1_CUAFSiContr = MyBase.Columns("R1_CUAFSiContr")
            Me.dcR1_CUAFSiContrLav = MyBase.Columns("R1_CUAFSiContrLav")
            Me.dcR1_CUAFNoContr = MyBase.Columns("R1_CUAFNoContr")
            Me.dcR1_CUAFNoContrLav = MyBase.Columns("R1_CUAFNoContrLav")
            Me.dcR2_CUAFSiContr = MyBase.Columns("R2_CUAFSiContr")
            Me.dcR2_CUAFSiContrLav = MyBase.Columns("R2_CUAFSiContrLav")
            Me.dcR2_CUAFNoContr = MyBase.Columns("R2_CUAFNoContr")
            Me.dcR2_CUAFNoContrLav = MyBase.Columns("R2_CUAFNoContrLav")
            Me.dcR3_CUAFSiContr = MyBase.Columns("R3_CUAFSiContr")
            Me.dcR3_CUAFSiContrLav = MyBase.Columns("R3_CUAFSiContrLav")
            Me.dcR3_CUAFNoContr = MyBase.Columns("R3_CUAFNoContr")
            Me.dcR3_CUAFNoContrLav = MyBase.Columns("R3_CUAFNoContrLav")
            Me.dcR4_CUAFSiContr = MyBase.Columns("R4_CUAFSiContr")
            Me.dcR4_CUAFSiContrLav = MyBase.Columns("R4_CUAFSiContrLav")
            Me.dcR4_CUAFNoContr = MyBase.Columns("R4_CUAFNoContr")
            Me.dcR4_CUAFNoContrLav = MyBase.Columns("R4_CUAFNoContrLav")
            Me.dcR1_ACUAFSiContr = MyBase.Columns("R1_ACUAFSiContr")
            Me.dcR1_ACUAFSiContrLav = MyBase.Columns("R1_ACUAFSiContrLav")
            Me.dcR1_ACUAFNoContr = MyBase.Columns("R1_ACUAFNoContr")
            Me.dcR1_ACUAFNoContrLav = MyBase.Columns("R1_ACUAFNoContrLav")
            Me.dcR2_ACUAFSiContr = MyBase.Columns("R2_ACUAFSiContr")
            Me.dcR2_ACUAFSiContrLav = MyBase.Columns("R2_ACUAFSiContrLav")
            Me.dcR2_ACUAFNoContr = MyBase.Columns("R2_ACUAFNoContr")
            Me.dcR2_ACUAFNoContrLav = MyBase.Columns("R2_ACUAFNoContrLav")
            Me.dcR3_ACUAFSiContr = MyBase.Columns("R3_ACUAFSiContr")
            Me.dcR3_ACUAFSiContrLav = MyBase.Columns("R3_ACUAFSiContrLav")
            Me.dcR3_ACUAFNoContr = MyBase.Columns("R3_ACUAFNoContr")
            Me.dcR3_ACUAFNoContrLav = MyBase.Columns("R3_ACUAFNoContrLav")
            Me.dcR4_ACUAFSiContr = MyBase.Columns("R4_ACUAFSiContr")
            Me.dcR4_ACUAFSiContrLav = MyBase.Columns("R4_ACUAFSiContrLav")
            Me.dcR4_ACUAFNoContr = MyBase.Columns("R4_ACUAFNoContr")
            Me.dcR4_ACUAFNoContrLav = MyBase.Columns("R4_ACUAFNoContrLav")
            ' Sys_Identity is looked up like the rest. Its AutoIncrement and null settings are now
            ' those of the loaded schema, not the ones InitClass would set.
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
        End Sub

        '--------------------------------------------------------------------------------------------
        Private Sub InitClass()
            ' String columns get a MaxLength, and DataColumn rejects a longer string with an
            ' ArgumentException when it is stored. FLAG and FlagEdit take one character, DatVar
            ' six and OraVar four. These four columns keep the default AllowDBNull of True.
            Me.dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, MappingType.Element)
            Me.dcFLAG.MaxLength = 1
            MyBase.Columns.Add(Me.dcFLAG)
            Me.dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, MappingType.Element)
            Me.dcDatVar.MaxLength = 6
            MyBase.Columns.Add(Me.dcDatVar)
            Me.dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            MyBase.Columns.Add(Me.dcOraVar)
            Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(Me.dcFlagEdit)
            Me.dcChiavePadre = New DataColumn("ChiavePadre", GetType(System.String), Nothing, MappingType.Element)

            ' ChiavePadre holds at most three characters. With the primary key added below, a
            ' value such as A01 can appear in only one row, and A012 is rejected as too long.
            Me.dcChiavePadre.MaxLength = 3
            ' Stores a key marker in ExtendedProperties, a property bag that ADO.NET keeps with
            ' the column and writes into its XML schema. It is separate from the constraint added
            ' at the end of InitClass, which is what DataTable itself enforces.
            Me.dcChiavePadre.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadre)
            ' The 32 decimal columns get no MaxLength, which applies only to strings, and keep the
            ' default AllowDBNull of True. A new row therefore holds DBNull in each of them until
            ' a value is set.
            Me.dcR1_CUAFSiContr = New DataColumn("R1_CUAFSiContr", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcR1_CUAFSiContr)
            Me.dcR1_CUAFSiContrLav = New DataColumn("R1_CUAFSiContrLav", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcR1_CUAFSiContrLav)
            Me.dcR1_CUAFNoContr = New DataColumn("R1_CUAFNoContr", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcR1_CUAFNoContr)
            Me.dcR1_CUAFNoContrLav = New DataColumn("R1_CUAFNoContrLav", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcR1_CUAFNoContrLav)
            Me.dcR2_CUAFSiContr = New DataColumn("R2_CUAFSiContr", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcR2_CUAFSiContr)
            Me.dcR2_CUAFSiContrLav = New DataColumn("R2_CUAFSiContrLav", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcR2_CUAFSiContrLav)
            Me.dcR2_CUAFNoContr = New DataColumn("R2_CUAFNoContr", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcR2_CUAFNoContr)
            Me.dcR2_CUAFNoContrLav = New DataColumn("R2_CUAFNoContrLav", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcR2_CUAFNoContrLav)
            Me.dcR3_CUAFSiContr = New DataColumn("R3_CUAFSiContr", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcR3_CUAFSiContr)
            Me.dcR3_CUAFSiContrLav = New DataColumn("R3_CUAFSiContrLav", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcR3_CUAFSiContrLav)
            Me.dcR3_CUAFNoContr = New DataColumn("R3_CUAFNoContr", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcR3_CUAFNoContr)
            Me.dcR3_CUAFNoContrLav = New DataColumn("R3_CUAFNoContrLav", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcR3_CUAFNoContrLav)
            Me.dcR4_CUAFSiContr = New DataColumn("R4_CUAFSiContr", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcR4_CUAFSiContr)
            Me.dcR4_CUAFSiContrLav = New DataColumn("R4_CUAFSiContrLav", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcR4_CUAFSiContrLav)
            Me.dcR4_CUAFNoContr = New DataColumn("R4_CUAFNoContr", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcR4_CUAFNoContr)
            Me.dcR4_CUAFNoContrLav = New DataColumn("R4_CUAFNoContrLav", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcR4_CUAFNoContrLav)
            ' Second group of 16 decimal columns, built the same way as the first and following
            ' the same R1 to R4 and Si/No, Lav naming. Every column is created with a Nothing
            ' expression, so neither group's values are computed from the other's.
            Me.dcR1_ACUAFSiContr = New DataColumn("R1_ACUAFSiContr", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcR1_ACUAFSiContr)
            Me.dcR1_ACUAFSiContrLav = New DataColumn("R1_ACUAFSiContrLav", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcR1_ACUAFSiContrLav)
            Me.dcR1_ACUAFNoContr = New DataColumn("R1_ACUAFNoContr", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcR1_ACUAFNoContr)
            Me.dcR1_ACUAFNoContrLav = New DataColumn("R1_ACUAFNoContrLav", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcR1_ACUAFNoContrLav)
            Me.dcR2_ACUAFSiContr = New DataColumn("R2_ACUAFSiContr", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcR2_ACUAFSiContr)
            Me.dcR2_ACUAFSiContrLav = New DataColumn("R2_ACUAFSiContrLav", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcR2_ACUAFSiContrLav)
            Me.dcR2_ACUAFNoContr = New DataColumn("R2_ACUAFNoContr", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcR2_ACUAFNoContr)
            Me.dcR2_ACUAFNoContrLav = New DataColumn("R2_ACUAFNoContrLav", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcR2_ACUAFNoContrLav)
            Me.dcR3_ACUAFSiContr = New DataColumn("R3_ACUAFSiContr", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcR3_ACUAFSiContr)
            Me.dcR3_ACUAFSiContrLav = New DataColumn("R3_ACUAFSiContrLav", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcR3_ACUAFSiContrLav)
            Me.dcR3_ACUAFNoContr = New DataColumn("R3_ACUAFNoContr", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcR3_ACUAFNoContr)
            Me.dcR3_ACUAFNoContrLav = New DataColumn("R3_ACUAFNoContrLav", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcR3_ACUAFNoContrLav)
            Me.dcR4_ACUAFSiContr = New DataColumn("R4_ACUAFSiContr", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcR4_ACUAFSiContr)
            Me.dcR4_ACUAFSiContrLav = New DataColumn("R4_ACUAFSiContrLav", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcR4_ACUAFSiContrLav)
            Me.dcR4_ACUAFNoContr = New DataColumn("R4_ACUAFNoContr", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcR4_ACUAFNoContr)
            Me.dcR4_ACUAFNoContrLav = New DataColumn("R4_ACUAFNoContrLav", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcR4_ACUAFNoContrLav)
            ' Sys_Identity is an Int32 that DataTable numbers itself. With seed 1 and step 1, the
            ' rows of a freshly built table receive 1, 2, 3 and so on in the order the table
            ' generates them.
            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, MappingType.Element)
            ' Null is forbidden, so the column always carries a number once a row is in the table,
            ' and setting it to DBNull is refused.
            Me.dcSys_Identity.AllowDBNull = False
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(Me.dcSys_Identity)

            ' The final True makes this UniqueConstraint the table's primary key, which also makes
            ' ChiavePadre unique and non-null. While EnforceConstraints is on, a second row
            ' repeating an existing ChiavePadre throws ConstraintException, and a row with it
            ' unset throws NoNullAllowedException. FindByKey depends on this key existing.
            Me.Constraints.Add(New UniqueConstraint("Uqc740_183", New DataColumn() {Me.dcChiavePadre}, True))

        End Sub

        ''' <summary>
        ''' Column accessors expose the cached fields to the row class and to callers. They return
        ''' whatever InitClass or InitVars last stored, so on a schema-built table they return
        ''' Nothing until InitVars has run.
        ''' </summary>
        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                Return Me.dcFLAG
            End Get
        End Property
        Public ReadOnly Property DatVarColumn() As DataColumn
            Get
                Return Me.dcDatVar
            End Get
        End Property
        Public ReadOnly Property OraVarColumn() As DataColumn
            Get
                Return Me.dcOraVar
            End Get
        End Property
        Public ReadOnly Property FlagEditColumn() As DataColumn
            Get
                Return Me.dcFlagEdit
            End Get
        End Property
        Public ReadOnly Property ChiavePadreColumn() As DataColumn
            Get
                Return Me.dcChiavePadre
            End Get
        End Property
        ''' <summary>
        ''' The decimal accessors follow the same pattern, one per column in declaration order. Each
        ''' column name appears as a string in both InitClass and InitVars, and the two must stay
        ''' identical, or InitVars binds Nothing and the accessor returns it.
        ''' </summary>
        Public ReadOnly Property R1_CUAFSiContrColumn() As DataColumn
            Get
                Return Me.dcR1_CUAFSiContr
            End Get
        End Property
        Public ReadOnly Property R1_CUAFSiContrLavColumn() As DataColumn
            Get
                Return Me.dcR1_CUAFSiContrLav
            End Get
        End Property
        Public ReadOnly Property R1_CUAFNoContrColumn() As DataColumn
            Get
                Return Me.dcR1_CUAFNoContr
            End Get
        End Property
        Public ReadOnly Property R1_CUAFNoContrLavColumn() As DataColumn
            Get
                Return Me.dcR1_CUAFNoContrLav
            End Get
        End Property
        Public ReadOnly Property R2_CUAFSiContrColumn() As DataColumn
            Get
                Return Me.dcR2_CUAFSiContr
            End Get
        End Property
        Public ReadOnly Property R2_CUAFSiContrLavColumn() As DataColumn
            Get
                Return Me.dcR2_CUAFSiContrLav
            End Get
        End Property
        Public ReadOnly Property R2_CUAFNoContrColumn() As DataColumn
            Get
                Return Me.dcR2_CUAFNoContr
            End Get
        End Property
        Public ReadOnly Property R2_CUAFNoContrLavColumn() As DataColumn
            Get
                Return Me.dcR2_CUAFNoContrLav
            End Get
        End Property
        Public ReadOnly Property R3_CUAFSiContrColumn() As DataColumn
            Get
                Return Me.dcR3_CUAFSiContr
            End Get
        End Property
        Public ReadOnly Property R3_CUAFSiContrLavColumn() As DataColumn
            Get
                Return Me.dcR3_CUAFSiContrLav
            End Get
        End Property
        Public ReadOnly Property R3_CUAFNoContrColumn() As DataColumn
            Get
                Return Me.dcR3_CUAFNoContr
            End Get
        End Property
        Public ReadOnly Property R3_CUAFNoContrLavColumn() As DataColumn
            Get
                Return Me.dcR3_CUAFNoContrLav
            End Get
        End Property
        Public ReadOnly Property R4_CUAFSiContrColumn() As DataColumn
            Get
                Return Me.dcR4_CUAFSiContr
            End Get
        End Property
        Public ReadOnly Property R4_CUAFSiContrLavColumn() As DataColumn
            Get
                Return Me.dcR4_CUAFSiContrLav
            End Get
        End Property
        Public ReadOnly Property R4_CUAFNoContrColumn() As DataColumn
            Get
                Return Me.dcR4_CUAFNoContr
            End Get
        End Property
        Public ReadOnly Property R4_CUAFNoContrLavColumn() As DataColumn
            Get
                Return Me.dcR4_CUAFNoContrLav
            End Get
        End Property
        Public ReadOnly Property R1_ACUAFSiContrColumn() As DataColumn
            Get
                Return Me.dcR1_ACUAFSiContr
            End Get
        End Property
        Public ReadOnly Property R1_ACUAFSiContrLavColumn() As DataColumn
            Get
                Return Me.dcR1_ACUAFSiContrLav
            End Get
        End Property
        Public ReadOnly Property R1_ACUAFNoContrColumn() As DataColumn
            Get
                Return Me.dcR1_ACUAFNoContr
            End Get
        End Property
        Public ReadOnly Property R1_ACUAFNoContrLavColumn() As DataColumn
            Get
                Return Me.dcR1_ACUAFNoContrLav
            End Get
        End Property
        Public ReadOnly Property R2_ACUAFSiContrColumn() As DataColumn
            Get
                Return Me.dcR2_ACUAFSiContr
            End Get
        End Property
        Public ReadOnly Property R2_ACUAFSiContrLavColumn() As DataColumn
            Get
                Return Me.dcR2_ACUAFSiContrLav
            End Get
        End Property
        Public ReadOnly Property R2_ACUAFNoContrColumn() As DataColumn
            Get
                Return Me.dcR2_ACUAFNoContr
            End Get
        End Property
        Public ReadOnly Property R2_ACUAFNoContrLavColumn() As DataColumn
            Get
                Return Me.dcR2_ACUAFNoContrLav
            End Get
        End Property
        Public ReadOnly Property R3_ACUAFSiContrColumn() As DataColumn
            Get
                Return Me.dcR3_ACUAFSiContr
            End Get
        End Property
        Public ReadOnly Property R3_ACUAFSiContrLavColumn() As DataColumn
            Get
                Return Me.dcR3_ACUAFSiContrLav
            End Get
        End Property
        Public ReadOnly Property R3_ACUAFNoContrColumn() As DataColumn
            Get
                Return Me.dcR3_ACUAFNoContr
            End Get
        End Property
        Public ReadOnly Property R3_ACUAFNoContrLavColumn() As DataColumn
            Get
                Return Me.dcR3_ACUAFNoContrLav
            End Get
        End Property
        Public ReadOnly Property R4_ACUAFSiContrColumn() As DataColumn
            Get
                Return Me.dcR4_ACUAFSiContr
            End Get
        End Property
        Public ReadOnly Property R4_ACUAFSiContrLavColumn() As DataColumn
            Get
                Return Me.dcR4_ACUAFSiContrLav
            End Get
        End Property
        Public ReadOnly Property R4_ACUAFNoContrColumn() As DataColumn
            Get
                Return Me.dcR4_ACUAFNoContr
            End Get
        End Property
        Public ReadOnly Property R4_ACUAFNoContrLavColumn() As DataColumn
            Get
                Return Me.dcR4_ACUAFNoContrLav
            End Get
        End Property
        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property


        '--------------------------------------------------------------------------------------------
        Public ReadOnly Property Count() As Integer
            Get
                ' Counts every entry in Rows, including rows marked Deleted, which stay in the
                ' collection until AcceptChanges. It is therefore not a count of live rows.
                Return MyBase.Rows.Count
            End Get
        End Property

        '--------------------------------------------------------------------------------------------
        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_183Row
            Get
                ' Positional access to Rows, cast to the typed row. An index outside 0 to Count -
                ' 1 throws IndexOutOfRangeException. The cast holds for rows this table creates,
                ' because NewRowFromBuilder makes each of them a _740_183Row.
                Return CType(MyBase.Rows(index), _740_183Row)
            End Get
        End Property

        '--------------------------------------------------------------------------------------------
        Public Overrides Function Clone() As DataTable
            ' The base Clone yields a copy of the table's structure. InitVars then rebinds the
            ' copy's column fields to the copy's own columns, so its rows do not resolve columns
            ' against this table.
            Dim cln As _740_183DataTable = CType(MyBase.Clone, _740_183DataTable)
            cln.InitVars()
            Return cln
        End Function

        '--------------------------------------------------------------------------------------------
        Public Function New_740_183Row() As _740_183Row
            ' NewRow goes through NewRowFromBuilder, so the result is a _740_183Row holding
            ' default values, with DBNull in the decimal and string columns. It stays detached,
            ' with no constraint checked, until it is passed to Add_740_183Row.
            Return CType(MyBase.NewRow, _740_183Row)
        End Function

        '--------------------------------------------------------------------------------------------
        Public Sub Remove_740_183Row(ByVal row As _740_183Row)
            ' Rows.Remove takes the row out of the collection outright instead of marking it
            ' Deleted, so no Deleted row remains for later change tracking to see. A row's Delete
            ' marks it instead.
            MyBase.Rows.Remove(row)
        End Sub

        '--------------------------------------------------------------------------------------------
        Public Sub Add_740_183Row(ByVal row As _740_183Row)
            ' Adding attaches the row and runs the constraint checks. A duplicate ChiavePadre
            ' raises ConstraintException and an unset one raises NoNullAllowedException, and the
            ' row is not added in either case.
            MyBase.Rows.Add(row)
        End Sub

        '--------------------------------------------------------------------------------------------
        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            ' Enumerates Rows directly, so items come out as Object and callers cast them to
            ' _740_183Row. Adding or removing rows while a For Each over this enumerator is
            ' running makes it throw InvalidOperationException.
            Return MyBase.Rows.GetEnumerator
        End Function

        '--------------------------------------------------------------------------------------------
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' DataTable calls this for each row it creates, whether through NewRow or while
            ' loading data by Merge or deserialization, which is why the rows of this table are of
            ' the typed row class.
            Return New _740_183Row(builder)
        End Function

        '--------------------------------------------------------------------------------------------
        Protected Overrides Function GetRowType() As Type
            ' Tells DataTable which row type this table produces. It must name the same class that
            ' NewRowFromBuilder constructs.
            Return GetType(_740_183Row)
        End Function

        '--------------------------------------------------------------------------------------------
        Public Function FindByKey(ByVal ChiavePadre As System.String) As _740_183Row
            ' Rows.Find searches the primary key index, which here is ChiavePadre alone, so the
            ' key array has exactly one element. A key with no matching row returns Nothing. A
            ' table with no primary key, as after a schema load that lacked the constraint, throws
            ' MissingPrimaryKeyException.
            Return CType(MyBase.Rows.Find(New Object() {ChiavePadre}), _740_183Row)
        End Function

    End Class


    '--------------------------------------------------------------------------------------------
    <System.Diagnostics.DebuggerStepThrough()> Public Class _740_183Row
        Inherits DataRowBase

        ''' <summary>
        ''' The row's own table, cached once at construction. Every property reads its column
        ''' objects from it, so a row always resolves columns against the table that created it.
        ''' </summary>
        Private dt740_183 As _740_183DataTable


        '--------------------------------------------------------------------------------------------
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' MyBase.Table is already set by the DataRowBuilder when this runs, and the cast
            ' succeeds for rows built through _740_183DataTable's NewRowFromBuilder.
            Me.dt740_183 = CType(MyBase.Table, _740_183DataTable)
        End Sub

        '--------------------------------------------------------------------------------------------
        Public Property FLAG() As System.String
            Get
                ' The getter indexes the row with the cached column object to get the raw cell
                ' value, which is DBNull when the cell is null. It passes that value and the
                ' column name to the base GetFieldString, which decides what string to return for
                ' DBNull.
                Return MyBase.GetFieldString(Me(Me.dt740_183.FLAGColumn), Me.dt740_183.FLAGColumn.ColumnName)
            End Get
            Set(ByVal value As System.String)
                ' The setter passes the row's cell for this column, the new value and the column
                ' name to the base SetField. Whatever SetField does, the column's MaxLength of 1
                ' still applies when a string reaches the cell.
                MyBase.SetField(Me(Me.dt740_183.FLAGColumn), value, Me.dt740_183.FLAGColumn.ColumnName)
            End Set
        End Property
        Public Property DatVar() As System.String
            Get
                ' DatVar, OraVar and FlagEdit follow the FLAG pattern exactly. Their MaxLength
                ' limits of 6, 4 and 1 apply to whatever value SetField stores in the cell.
                Return MyBase.GetFieldString(Me(Me.dt740_183.DatVarColumn), Me.dt740_183.DatVarColumn.ColumnName)
            End Get
            Set(ByVal value As System.String)
                MyBase.SetField(Me(Me.dt740_183.DatVarColumn), value, Me.dt740_183.DatVarColumn.ColumnName)
            End Set
        End Property
        Public Property OraVar() As System.String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_183.OraVarColumn), Me.dt740_183.OraVarColumn.ColumnName)
            End Get
            Set(ByVal value As System.String)
                MyBase.SetField(Me(Me.dt740_183.OraVarColumn), value, Me.dt740_183.OraVarColumn.ColumnName)
            End Set
        End Property
        Public Property FlagEdit() As System.String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_183.FlagEditColumn), Me.dt740_183.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal value As System.String)
                MyBase.SetField(Me(Me.dt740_183.FlagEditColumn), value, Me.dt740_183.FlagEditColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' ChiavePadre is the primary key. On a row attached to the table, assigning a value
        ''' another row already has throws ConstraintException while EnforceConstraints is on, and
        ''' changing it changes which key FindByKey returns this row for.
        ''' </summary>
        Public Property ChiavePadre() As System.String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_183.ChiavePadreColumn), Me.dt740_183.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal value As System.String)
                MyBase.SetField(Me(Me.dt740_183.ChiavePadreColumn), value, Me.dt740_183.ChiavePadreColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The parameterless getter is the overload below with bolNegative fixed at False. Both
        ''' pass the raw cell, the column name and the flag to GetFieldDec, so both the flag's
        ''' effect and the value returned for DBNull come from the base class.
        ''' </summary>
        Public Property R1_CUAFSiContr() As System.Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_183.R1_CUAFSiContrColumn), Me.dt740_183.R1_CUAFSiContrColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Decimal)
                MyBase.SetField(Me(Me.dt740_183.R1_CUAFSiContrColumn), value, Me.dt740_183.R1_CUAFSiContrColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The ReadOnly overload exposes the flag that the plain getter fixes at False. It has no
        ''' setter, so writes always go through the parameterless property.
        ''' </summary>
        Public ReadOnly Property R1_CUAFSiContr(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_183.R1_CUAFSiContrColumn), Me.dt740_183.R1_CUAFSiContrColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property R1_CUAFSiContrLav() As System.Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_183.R1_CUAFSiContrLavColumn), Me.dt740_183.R1_CUAFSiContrLavColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Decimal)
                MyBase.SetField(Me(Me.dt740_183.R1_CUAFSiContrLavColumn), value, Me.dt740_183.R1_CUAFSiContrLavColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R1_CUAFSiContrLav(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_183.R1_CUAFSiContrLavColumn), Me.dt740_183.R1_CUAFSiContrLavColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property R1_CUAFNoContr() As System.Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_183.R1_CUAFNoContrColumn), Me.dt740_183.R1_CUAFNoContrColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Decimal)
                MyBase.SetField(Me(Me.dt740_183.R1_CUAFNoContrColumn), value, Me.dt740_183.R1_CUAFNoContrColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R1_CUAFNoContr(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_183.R1_CUAFNoContrColumn), Me.dt740_183.R1_CUAFNoContrColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property R1_CUAFNoContrLav() As System.Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_183.R1_CUAFNoContrLavColumn), Me.dt740_183.R1_CUAFNoContrLavColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Decimal)
                MyBase.SetField(Me(Me.dt740_183.R1_CUAFNoContrLavColumn), value, Me.dt740_183.R1_CUAFNoContrLavColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R1_CUAFNoContrLav(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_183.R1_CUAFNoContrLavColumn), Me.dt740_183.R1_CUAFNoContrLavColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' This and each following decimal column repeat the same pair: a read-write property with
        ''' the flag fixed at False, and a ReadOnly overload taking bolNegative. The pairs differ
        ''' only in the column they read and write.
        ''' </summary>
        Public Property R2_CUAFSiContr() As System.Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_183.R2_CUAFSiContrColumn), Me.dt740_183.R2_CUAFSiContrColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Decimal)
                MyBase.SetField(Me(Me.dt740_183.R2_CUAFSiContrColumn), value, Me.dt740_183.R2_CUAFSiContrColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R2_CUAFSiContr(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_183.R2_CUAFSiContrColumn), Me.dt740_183.R2_CUAFSiContrColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property R2_CUAFSiContrLav() As System.Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_183.R2_CUAFSiContrLavColumn), Me.dt740_183.R2_CUAFSiContrLavColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Decimal)
                MyBase.SetField(Me(Me.dt740_183.R2_CUAFSiContrLavColumn), value, Me.dt740_183.R2_CUAFSiContrLavColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R2_CUAFSiContrLav(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_183.R2_CUAFSiContrLavColumn), Me.dt740_183.R2_CUAFSiContrLavColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property R2_CUAFNoContr() As System.Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_183.R2_CUAFNoContrColumn), Me.dt740_183.R2_CUAFNoContrColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Decimal)
                MyBase.SetField(Me(Me.dt740_183.R2_CUAFNoContrColumn), value, Me.dt740_183.R2_CUAFNoContrColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R2_CUAFNoContr(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_183.R2_CUAFNoContrColumn), Me.dt740_183.R2_CUAFNoContrColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property R2_CUAFNoContrLav() As System.Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_183.R2_CUAFNoContrLavColumn), Me.dt740_183.R2_CUAFNoContrLavColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Decimal)
                MyBase.SetField(Me(Me.dt740_183.R2_CUAFNoContrLavColumn), value, Me.dt740_183.R2_CUAFNoContrLavColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R2_CUAFNoContrLav(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_183.R2_CUAFNoContrLavColumn), Me.dt740_183.R2_CUAFNoContrLavColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property R3_CUAFSiContr() As System.Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_183.R3_CUAFSiContrColumn), Me.dt740_183.R3_CUAFSiContrColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Decimal)
                MyBase.SetField(Me(Me.dt740_183.R3_CUAFSiContrColumn), value, Me.dt740_183.R3_CUAFSiContrColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R3_CUAFSiContr(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_183.R3_CUAFSiContrColumn), Me.dt740_183.R3_CUAFSiContrColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property R3_CUAFSiContrLav() As System.Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_183.R3_CUAFSiContrLavColumn), Me.dt740_183.R3_CUAFSiContrLavColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Decimal)
                MyBase.SetField(Me(Me.dt740_183.R3_CUAFSiContrLavColumn), value, Me.dt740_183.R3_CUAFSiContrLavColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R3_CUAFSiContrLav(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_183.R3_CUAFSiContrLavColumn), Me.dt740_183.R3_CUAFSiContrLavColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property R3_CUAFNoContr() As System.Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_183.R3_CUAFNoContrColumn), Me.dt740_183.R3_CUAFNoContrColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Decimal)
                MyBase.SetField(Me(Me.dt740_183.R3_CUAFNoContrColumn), value, Me.dt740_183.R3_CUAFNoContrColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R3_CUAFNoContr(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_183.R3_CUAFNoContrColumn), Me.dt740_183.R3_CUAFNoContrColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property R3_CUAFNoContrLav() As System.Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_183.R3_CUAFNoContrLavColumn), Me.dt740_183.R3_CUAFNoContrLavColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Decimal)
                MyBase.SetField(Me(Me.dt740_183.R3_CUAFNoContrLavColumn), value, Me.dt740_183.R3_CUAFNoContrLavColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R3_CUAFNoContrLav(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_183.R3_CUAFNoContrLavColumn), Me.dt740_183.R3_CUAFNoContrLavColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property R4_CUAFSiContr() As System.Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_183.R4_CUAFSiContrColumn), Me.dt740_183.R4_CUAFSiContrColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Decimal)
                MyBase.SetField(Me(Me.dt740_183.R4_CUAFSiContrColumn), value, Me.dt740_183.R4_CUAFSiContrColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R4_CUAFSiContr(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_183.R4_CUAFSiContrColumn), Me.dt740_183.R4_CUAFSiContrColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property R4_CUAFSiContrLav() As System.Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_183.R4_CUAFSiContrLavColumn), Me.dt740_183.R4_CUAFSiContrLavColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Decimal)
                MyBase.SetField(Me(Me.dt740_183.R4_CUAFSiContrLavColumn), value, Me.dt740_183.R4_CUAFSiContrLavColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R4_CUAFSiContrLav(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_183.R4_CUAFSiContrLavColumn), Me.dt740_183.R4_CUAFSiContrLavColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property R4_CUAFNoContr() As System.Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_183.R4_CUAFNoContrColumn), Me.dt740_183.R4_CUAFNoContrColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Decimal)
                MyBase.SetField(Me(Me.dt740_183.R4_CUAFNoContrColumn), value, Me.dt740_183.R4_CUAFNoContrColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R4_CUAFNoContr(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_183.R4_CUAFNoContrColumn), Me.dt740_183.R4_CUAFNoContrColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property R4_CUAFNoContrLav() As System.Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_183.R4_CUAFNoContrLavColumn), Me.dt740_183.R4_CUAFNoContrLavColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Decimal)
                MyBase.SetField(Me(Me.dt740_183.R4_CUAFNoContrLavColumn), value, Me.dt740_183.R4_CUAFNoContrLavColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R4_CUAFNoContrLav(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_183.R4_CUAFNoContrLavColumn), Me.dt740_183.R4_CUAFNoContrLavColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The ACUAF group uses the same accessor pattern as the CUAF group above. Each property
        ''' reads and writes only its own column object, so writing one group never changes a value
        ''' in the other.
        ''' </summary>
        Public Property R1_ACUAFSiContr() As System.Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_183.R1_ACUAFSiContrColumn), Me.dt740_183.R1_ACUAFSiContrColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Decimal)
                MyBase.SetField(Me(Me.dt740_183.R1_ACUAFSiContrColumn), value, Me.dt740_183.R1_ACUAFSiContrColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R1_ACUAFSiContr(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_183.R1_ACUAFSiContrColumn), Me.dt740_183.R1_ACUAFSiContrColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property R1_ACUAFSiContrLav() As System.Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_183.R1_ACUAFSiContrLavColumn), Me.dt740_183.R1_ACUAFSiContrLavColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Decimal)
                MyBase.SetField(Me(Me.dt740_183.R1_ACUAFSiContrLavColumn), value, Me.dt740_183.R1_ACUAFSiContrLavColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R1_ACUAFSiContrLav(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_183.R1_ACUAFSiContrLavColumn), Me.dt740_183.R1_ACUAFSiContrLavColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property R1_ACUAFNoContr() As System.Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_183.R1_ACUAFNoContrColumn), Me.dt740_183.R1_ACUAFNoContrColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Decimal)
                MyBase.SetField(Me(Me.dt740_183.R1_ACUAFNoContrColumn), value, Me.dt740_183.R1_ACUAFNoContrColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R1_ACUAFNoContr(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_183.R1_ACUAFNoContrColumn), Me.dt740_183.R1_ACUAFNoContrColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property R1_ACUAFNoContrLav() As System.Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_183.R1_ACUAFNoContrLavColumn), Me.dt740_183.R1_ACUAFNoContrLavColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Decimal)
                MyBase.SetField(Me(Me.dt740_183.R1_ACUAFNoContrLavColumn), value, Me.dt740_183.R1_ACUAFNoContrLavColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R1_ACUAFNoContrLav(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_183.R1_ACUAFNoContrLavColumn), Me.dt740_183.R1_ACUAFNoContrLavColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property R2_ACUAFSiContr() As System.Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_183.R2_ACUAFSiContrColumn), Me.dt740_183.R2_ACUAFSiContrColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Decimal)
                MyBase.SetField(Me(Me.dt740_183.R2_ACUAFSiContrColumn), value, Me.dt740_183.R2_ACUAFSiContrColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R2_ACUAFSiContr(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_183.R2_ACUAFSiContrColumn), Me.dt740_183.R2_ACUAFSiContrColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property R2_ACUAFSiContrLav() As System.Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_183.R2_ACUAFSiContrLavColumn), Me.dt740_183.R2_ACUAFSiContrLavColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Decimal)
                MyBase.SetField(Me(Me.dt740_183.R2_ACUAFSiContrLavColumn), value, Me.dt740_183.R2_ACUAFSiContrLavColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R2_ACUAFSiContrLav(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_183.R2_ACUAFSiContrLavColumn), Me.dt740_183.R2_ACUAFSiContrLavColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property R2_ACUAFNoContr() As System.Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_183.R2_ACUAFNoContrColumn), Me.dt740_183.R2_ACUAFNoContrColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Decimal)
                MyBase.SetField(Me(Me.dt740_183.R2_ACUAFNoContrColumn), value, Me.dt740_183.R2_ACUAFNoContrColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R2_ACUAFNoContr(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_183.R2_ACUAFNoContrColumn), Me.dt740_183.R2_ACUAFNoContrColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property R2_ACUAFNoContrLav() As System.Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_183.R2_ACUAFNoContrLavColumn), Me.dt740_183.R2_ACUAFNoContrLavColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Decimal)
                MyBase.SetField(Me(Me.dt740_183.R2_ACUAFNoContrLavColumn), value, Me.dt740_183.R2_ACUAFNoContrLavColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R2_ACUAFNoContrLav(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_183.R2_ACUAFNoContrLavColumn), Me.dt740_183.R2_ACUAFNoContrLavColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property R3_ACUAFSiContr() As System.Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_183.R3_ACUAFSiContrColumn), Me.dt740_183.R3_ACUAFSiContrColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Decimal)
                MyBase.SetField(Me(Me.dt740_183.R3_ACUAFSiContrColumn), value, Me.dt740_183.R3_ACUAFSiContrColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R3_ACUAFSiContr(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_183.R3_ACUAFSiContrColumn), Me.dt740_183.R3_ACUAFSiContrColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property R3_ACUAFSiContrLav() As System.Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_183.R3_ACUAFSiContrLavColumn), Me.dt740_183.R3_ACUAFSiContrLavColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Decimal)
                MyBase.SetField(Me(Me.dt740_183.R3_ACUAFSiContrLavColumn), value, Me.dt740_183.R3_ACUAFSiContrLavColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R3_ACUAFSiContrLav(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_183.R3_ACUAFSiContrLavColumn), Me.dt740_183.R3_ACUAFSiContrLavColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property R3_ACUAFNoContr() As System.Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_183.R3_ACUAFNoContrColumn), Me.dt740_183.R3_ACUAFNoContrColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Decimal)
                MyBase.SetField(Me(Me.dt740_183.R3_ACUAFNoContrColumn), value, Me.dt740_183.R3_ACUAFNoContrColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R3_ACUAFNoContr(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_183.R3_ACUAFNoContrColumn), Me.dt740_183.R3_ACUAFNoContrColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property R3_ACUAFNoContrLav() As System.Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_183.R3_ACUAFNoContrLavColumn), Me.dt740_183.R3_ACUAFNoContrLavColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Decimal)
                MyBase.SetField(Me(Me.dt740_183.R3_ACUAFNoContrLavColumn), value, Me.dt740_183.R3_ACUAFNoContrLavColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R3_ACUAFNoContrLav(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_183.R3_ACUAFNoContrLavColumn), Me.dt740_183.R3_ACUAFNoContrLavColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property R4_ACUAFSiContr() As System.Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_183.R4_ACUAFSiContrColumn), Me.dt740_183.R4_ACUAFSiContrColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Decimal)
                MyBase.SetField(Me(Me.dt740_183.R4_ACUAFSiContrColumn), value, Me.dt740_183.R4_ACUAFSiContrColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R4_ACUAFSiContr(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_183.R4_ACUAFSiContrColumn), Me.dt740_183.R4_ACUAFSiContrColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property R4_ACUAFSiContrLav() As System.Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_183.R4_ACUAFSiContrLavColumn), Me.dt740_183.R4_ACUAFSiContrLavColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Decimal)
                MyBase.SetField(Me(Me.dt740_183.R4_ACUAFSiContrLavColumn), value, Me.dt740_183.R4_ACUAFSiContrLavColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R4_ACUAFSiContrLav(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_183.R4_ACUAFSiContrLavColumn), Me.dt740_183.R4_ACUAFSiContrLavColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property R4_ACUAFNoContr() As System.Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_183.R4_ACUAFNoContrColumn), Me.dt740_183.R4_ACUAFNoContrColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Decimal)
                MyBase.SetField(Me(Me.dt740_183.R4_ACUAFNoContrColumn), value, Me.dt740_183.R4_ACUAFNoContrColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R4_ACUAFNoContr(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_183.R4_ACUAFNoContrColumn), Me.dt740_183.R4_ACUAFNoContrColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property R4_ACUAFNoContrLav() As System.Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_183.R4_ACUAFNoContrLavColumn), Me.dt740_183.R4_ACUAFNoContrLavColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Decimal)
                MyBase.SetField(Me(Me.dt740_183.R4_ACUAFNoContrLavColumn), value, Me.dt740_183.R4_ACUAFNoContrLavColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R4_ACUAFNoContrLav(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_183.R4_ACUAFNoContrLavColumn), Me.dt740_183.R4_ACUAFNoContrLavColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Sys_Identity is read through GetFieldInt rather than GetFieldDec, matching its Int32
        ''' column type. It has a setter like any other field, even though the table assigns the
        ''' value itself.
        ''' </summary>
        Public Property Sys_Identity() As System.Int32
            Get
                ' Because the column forbids null, a row attached to the table always holds a
                ' number here. The raw cell value and the column name go to GetFieldInt, as with
                ' the other getters.
                Return MyBase.GetFieldInt(Me(Me.dt740_183.Sys_IdentityColumn), Me.dt740_183.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal value As System.Int32)
                ' A value written here replaces the one the table generated. It must be an Int32,
                ' and the column refuses DBNull because AllowDBNull is False.
                MyBase.SetField(Me(Me.dt740_183.Sys_IdentityColumn), value, Me.dt740_183.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
    End Class

End Class
