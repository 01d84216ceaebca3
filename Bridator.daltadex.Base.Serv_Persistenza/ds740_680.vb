' Holds one in-memory table named "740_680" inside a typed DataSet, with a nested table class that
' defines its columns and composite key, and a nested row class that exposes each column as a
' typed property. A new set builds the table through InitClass. The deserialization constructor
' instead rebuilds the table from an XML schema string, merges that schema in, and then calls
' InitVars so the cached table and column fields point at the objects actually present. Clone on
' both the set and the table repeats that InitVars step for the same reason. Row properties find
' their column through the owning table and hand the work to the DataRowBase GetField and SetField
' helpers, so every column read or write depends on the table's cached column fields having been
' bound first.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Xml

'''<summary>
'''Represents a database schema compatible strongly typed DataSet 
'''</summary>
<System.Serializable(), System.Diagnostics.DebuggerStepThrough()> _
Public Class ds740_680
    Inherits DataSetBase

    '------- INIZIO GESTIONE TABELLE -------
    Private dt740_680 As _740_680DataTable

    '''<summary>
    '''Default Constructor 
    '''</summary>
    Public Sub New()
        ' Builds the schema from scratch: one empty table with all its columns and its key
        ' constraint.
        Call InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization path: the schema arrives as an XML string under "XmlSchema" and the row data
    ''' is read only afterwards, so the table and its columns must exist before GetSerializationData
    ''' runs.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)

        Dim strSchema As String
        ' With Option Strict Off, the Object returned by GetValue can be assigned to a String
        ' without an explicit cast.
        strSchema = info.GetValue("XmlSchema", GetType(System.String))
        ' When the schema entry is missing, the set falls back to the same fresh schema as the
        ' default constructor.
        If Not (strSchema Is Nothing) Then
            Dim ds As DataSet = New DataSet()
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
            ' The wrapper built from the parsed table takes only its name, so at this point the
            ' typed table has no columns; they arrive in the Merge below.
            If Not (ds.Tables("740_680") Is Nothing) Then _
                Me.Tables.Add(New _740_680DataTable(ds.Tables("740_680")))
            ' The name and constraint enforcement are copied from the parsed schema rather than
            ' taken from the defaults InitClass would set.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints

            ' Merge with MissingSchemaAction.Add brings every column, and any extra table, from
            ' the parsed schema into this set. Because the typed table was added first under the
            ' same name, its columns land in that instance rather than in a plain DataTable.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' This call must follow the Merge: column fields are bound by name and would stay
            ' Nothing if bound before the columns exist.
            Call InitVars()
        Else
            Call InitClass()
        End If
        ' Reads the serialized rows into the tables that are now in place.
        Me.GetSerializationData(info, context)

    End Sub

    ''' <summary>
    ''' Rebinds the cached table field by name and, when the table is present, its column fields. It
    ''' is used after deserialization and Clone, where the objects in the collections are not the
    ''' ones made during construction.
    ''' </summary>
    Friend Sub InitVars()
        ' CType of a missing table gives Nothing rather than throwing, hence the check below.
        Me.dt740_680 = CType(Me.Tables("740_680"), _740_680DataTable)

        If Not (Me.dt740_680 Is Nothing) Then
            Me.dt740_680.InitVars()
        End If

    End Sub

    ''' <summary>
    ''' Fresh-schema setup: the parameterless table constructor runs the table's own InitClass, so
    ''' the columns and key constraint already exist when the table is added here.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ds740_680"
        ' With EnforceConstraints True, the table's unique key is checked on every insert and
        ' every key change.
        Me.EnforceConstraints = True

        Me.dt740_680 = New _740_680DataTable()
        Me.Tables.Add(dt740_680)

    End Sub

    ''' <summary>
    ''' Returning False keeps the Tables collection out of designer-style property serialization;
    ''' the table is recreated by InitClass or from the schema string instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' The same rule applies to Relations; this set defines none.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Returns the first table whose runtime type equals objtype exactly, so a subclass does not
    ''' match; Nothing comes back when no table matches. Passing GetType(_740_680DataTable) returns
    ''' the same object as the _740_680 property. If objtype is a table type that does not derive
    ''' from DataTableBase, the cast throws InvalidCastException.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        Dim table As DataTable
        For Each table In Me.Tables
            If table.GetType.Equals(objtype) Then
                Return CType(table, DataTableBase)
            End If
        Next
        Return Nothing
    End Function

    '------- INIZIO PROPRIETA' TABELLA -------

    Public ReadOnly Property _740_680() As _740_680DataTable
        Get
            ' Returns Nothing after deserializing a schema that lacks this table.
            Return Me.dt740_680
        End Get
    End Property

    ''' <summary>
    ''' MyBase.Clone copies the schema into a new instance, but the field filled while that instance
    ''' was constructed need not be the table now in its Tables collection. InitVars therefore
    ''' rebinds it before the clone is returned.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As ds740_680 = CType(MyBase.Clone, ds740_680)
        cln.InitVars()
        Return cln
    End Function


    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_680DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        '------- DECLARE COLONNE tabella -------
        Private dcFLAG As DataColumn
        ''' <summary>
        ''' Like every dc field, this one is Nothing until InitClass or InitVars sets it, and row
        ''' properties dereference it directly.
        ''' </summary>
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn

        ''' <summary>
        ''' The three Chiave columns, together with Sys_NumArc and Sys_Identity below, make up the
        ''' five-column unique key built at the end of InitClass.
        ''' </summary>
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn

        Private dcKeyCodFis As DataColumn

        Private dcCalc_M As DataColumn
        Private dcM76c1 As DataColumn
        Private dcM76c2 As DataColumn
        Private dcM76c3 As DataColumn
        Private dcM76c4 As DataColumn
        Private dcM76c5 As DataColumn
        Private dcM76c6 As DataColumn
        Private dcRataI As DataColumn
        Private dcRataII As DataColumn
        Private dcRataIIInt As DataColumn
        Private dcRataIITot As DataColumn
        Private dcRataIII As DataColumn
        Private dcRataIIIInt As DataColumn
        Private dcRataIIITot As DataColumn
        Private dcVersRataI As DataColumn

        ''' <summary>
        ''' Sys_Identity is filled automatically for each row and Sys_NumDic is mandatory; see
        ''' InitClass.
        ''' </summary>
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn


        '------- COSTRUTTORI tabella -------
        Friend Sub New()
            ' The name passed here is the key the set uses in Tables("740_680") and in InitVars,
            ' so changing it breaks those lookups.
            MyBase.New("740_680")

            ' Columns and the key constraint are created before the base properties below are set.
            Call InitClass()
            ' These DataTableBase properties are set to identical values in both constructors, so
            ' a change to one constructor must be matched in the other.
            Me.NomeDatabase = "TELROTRO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"

        End Sub

        ''' <summary>
        ''' Wraps a table parsed from a schema. Only the name is taken and no columns are built, so
        ''' the caller must merge the schema columns in and then call InitVars, as the set's
        ''' deserialization constructor does.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)

            Me.NomeDatabase = "TELROTRO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"

        End Sub

        ''' <summary>
        ''' Binds each cached field to the column of the same name. DataColumnCollection returns
        ''' Nothing for an absent name, so a column missing from a deserialized schema leaves its
        ''' field Nothing and the matching row property fails on use.
        ''' </summary>
        Friend Sub InitVars()
            '------- COSTRUTTORE COLONNE tabella -------
            Me.dcFLAG = Me.Columns("FLAG")
            Me.dcDatVar = Me.Columns("DatVar")
            Me.dcOraVar = Me.Columns("OraVar")
            Me.dcFlagEdit = Me.Columns("FlagEdit")

            Me.dcChiavePadreDic = Me.Columns("ChiavePadreDic")
            Me.dcChiavePadreCustom = Me.Columns("ChiavePadreCustom")
            Me.dcChiaveCustom = Me.Columns("ChiaveCustom")

            Me.dcKeyCodFis = Me.Columns("KeyCodFis")

            Me.dcCalc_M = Me.Columns("Calc_M")
            Me.dcM76c1 = Me.Columns("M76c1")
            Me.dcM76c2 = Me.Columns("M76c2")
            Me.dcM76c3 = Me.Columns("M76c3")
            Me.dcM76c4 = Me.Columns("M76c4")
            Me.dcM76c5 = Me.Columns("M76c5")
            Me.dcM76c6 = Me.Columns("M76c6")
            Me.dcRataI = Me.Columns("RataI")
            Me.dcRataII = Me.Columns("RataII")
            Me.dcRataIIInt = Me.Columns("RataIIInt")
            Me.dcRataIITot = Me.Columns("RataIITot")
            Me.dcRataIII = Me.Columns("RataIII")
            Me.dcRataIIIInt = Me.Columns("RataIIIInt")
            Me.dcRataIIITot = Me.Columns("RataIIITot")
            Me.dcVersRataI = Me.Columns("VersRataI")

            Me.dcSys_NumArc = Me.Columns("Sys_NumArc")
            Me.dcSys_Identity = Me.Columns("Sys_Identity")
            Me.dcSys_NumDic = Me.Columns("Sys_NumDic")

        End Sub

        ''' <summary>
        ''' Creates the columns in row order and ends with the key constraint, which must come last
        ''' because it references the key columns.
        ''' </summary>
        Private Sub InitClass()

            '------- COSTRUTTORE COLONNE tabella -------
            Me.dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' MaxLength limits the string length: assigning a longer value, such as "AB" to this
            ' one-character column, raises an ArgumentException at assignment time.
            Me.dcFLAG.MaxLength = 1
            Me.Columns.Add(dcFLAG)

            Me.dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVar.MaxLength = 6
            Me.Columns.Add(dcDatVar)

            Me.dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            Me.Columns.Add(dcOraVar)

            Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            Me.Columns.Add(dcFlagEdit)

            Me.dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreDic.MaxLength = 4
            ' The "PK" extended property is only a marker, and ADO.NET does not act on it. It is
            ' set on the three Chiave columns but not on Sys_NumArc or Sys_Identity, although all
            ' five form the unique key.
            dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiavePadreDic)

            Me.dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreCustom.MaxLength = 3
            dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiavePadreCustom)

            Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiaveCustom)

            Me.dcKeyCodFis = New DataColumn("KeyCodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcKeyCodFis.MaxLength = 16
            Me.Columns.Add(dcKeyCodFis)

            ' MaxLength applies only to strings, so numeric columns set none; Calc_M is Int16 and
            ' can only hold values from -32768 to 32767.
            Me.dcCalc_M = New DataColumn("Calc_M", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCalc_M)

            ' M76c1 to M76c4 are Int64, while M76c5 and M76c6 are one-character strings; the row
            ' class gives only the Int64 ones an extra bolNegative overload.
            Me.dcM76c1 = New DataColumn("M76c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcM76c1)

            Me.dcM76c2 = New DataColumn("M76c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcM76c2)

            Me.dcM76c3 = New DataColumn("M76c3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcM76c3)

            Me.dcM76c4 = New DataColumn("M76c4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcM76c4)

            Me.dcM76c5 = New DataColumn("M76c5", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcM76c5.MaxLength = 1
            Me.Columns.Add(dcM76c5)

            Me.dcM76c6 = New DataColumn("M76c6", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcM76c6.MaxLength = 1
            Me.Columns.Add(dcM76c6)

            ' The Rata columns are Decimal and, like the Int64 columns, each gets a bolNegative
            ' overload in the row class.
            Me.dcRataI = New DataColumn("RataI", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRataI)

            Me.dcRataII = New DataColumn("RataII", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRataII)

            Me.dcRataIIInt = New DataColumn("RataIIInt", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRataIIInt)

            Me.dcRataIITot = New DataColumn("RataIITot", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRataIITot)

            Me.dcRataIII = New DataColumn("RataIII", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRataIII)

            Me.dcRataIIIInt = New DataColumn("RataIIIInt", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRataIIIInt)

            Me.dcRataIIITot = New DataColumn("RataIIITot", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRataIIITot)

            Me.dcVersRataI = New DataColumn("VersRataI", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcVersRataI.MaxLength = 1
            Me.Columns.Add(dcVersRataI)

            ' Sys_NumArc has three characters and is part of the unique key, so it cannot be
            ' DBNull once that key becomes the primary key.
            Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            Me.Columns.Add(dcSys_NumArc)

            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' Auto-increment with seed 1 and step 1 numbers rows 1, 2, 3 in creation order within
            ' this table. The value is assigned when NewRow is called, so a row that is created
            ' and never added still uses up a number.
            Me.dcSys_Identity.AllowDBNull = False
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            Me.Columns.Add(dcSys_Identity)

            Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' This column has no nulls and no default, so a row whose Sys_NumDic was never set is
            ' rejected when it is added to the table.
            Me.dcSys_NumDic.AllowDBNull = False
            Me.Columns.Add(dcSys_NumDic)

            ' The final True makes these five columns the table's PrimaryKey, which also forbids
            ' DBNull in them and fixes the key order used by Rows.Find. With EnforceConstraints
            ' on, a second row with the same five values is rejected. Because Sys_Identity is in
            ' the key, rows with equal first four values stay distinct through their generated
            ' numbers.
            Me.Constraints.Add(New UniqueConstraint("Uqc740_680",
               New DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcSys_NumArc, Me.dcSys_Identity}, True))

        End Sub

        '------- PROPRIETA' COLONNE Fields tabella -------
        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                ' The column accessors return the cached fields, and the row class uses each one
                ' both to read the stored value and to supply the column name passed to the base
                ' helpers.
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

        Public ReadOnly Property ChiavePadreDicColumn() As DataColumn
            Get
                Return Me.dcChiavePadreDic
            End Get
        End Property

        Public ReadOnly Property ChiavePadreCustomColumn() As DataColumn
            Get
                Return Me.dcChiavePadreCustom
            End Get
        End Property

        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return Me.dcChiaveCustom
            End Get
        End Property

        Public ReadOnly Property KeyCodFisColumn() As DataColumn
            Get
                Return Me.dcKeyCodFis
            End Get
        End Property


        Public ReadOnly Property Calc_MColumn() As DataColumn
            Get
                Return Me.dcCalc_M
            End Get
        End Property

        Public ReadOnly Property M76c1Column() As DataColumn
            Get
                Return Me.dcM76c1
            End Get
        End Property

        Public ReadOnly Property M76c2Column() As DataColumn
            Get
                Return Me.dcM76c2
            End Get
        End Property

        Public ReadOnly Property M76c3Column() As DataColumn
            Get
                Return Me.dcM76c3
            End Get
        End Property

        Public ReadOnly Property M76c4Column() As DataColumn
            Get
                Return Me.dcM76c4
            End Get
        End Property

        Public ReadOnly Property M76c5Column() As DataColumn
            Get
                Return Me.dcM76c5
            End Get
        End Property

        Public ReadOnly Property M76c6Column() As DataColumn
            Get
                Return Me.dcM76c6
            End Get
        End Property

        Public ReadOnly Property RataIColumn() As DataColumn
            Get
                Return Me.dcRataI
            End Get
        End Property

        Public ReadOnly Property RataIIColumn() As DataColumn
            Get
                Return Me.dcRataII
            End Get
        End Property

        Public ReadOnly Property RataIIIntColumn() As DataColumn
            Get
                Return Me.dcRataIIInt
            End Get
        End Property

        Public ReadOnly Property RataIITotColumn() As DataColumn
            Get
                Return Me.dcRataIITot
            End Get
        End Property

        Public ReadOnly Property RataIIIColumn() As DataColumn
            Get
                Return Me.dcRataIII
            End Get
        End Property

        Public ReadOnly Property RataIIIIntColumn() As DataColumn
            Get
                Return Me.dcRataIIIInt
            End Get
        End Property

        Public ReadOnly Property RataIIITotColumn() As DataColumn
            Get
                Return Me.dcRataIIITot
            End Get
        End Property

        Public ReadOnly Property VersRataIColumn() As DataColumn
            Get
                Return Me.dcVersRataI
            End Get
        End Property

        Public ReadOnly Property Sys_NumArcColumn() As DataColumn
            Get
                Return Me.dcSys_NumArc
            End Get
        End Property

        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property

        Public ReadOnly Property Sys_NumDicColumn() As DataColumn
            Get
                Return Me.dcSys_NumDic
            End Get
        End Property

        '------- PROPRIETA' TABELLA -------

        '''<summary>
        '''Gets Rows count of the DataTable.
        '''</summary>
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows.Count includes rows marked Deleted whose changes have not yet been
                ' accepted.
                Return Me.Rows.Count
            End Get
        End Property

        '''<summary>
        '''Gets the DataTable Item at the specified index.
        '''</summary>
        Public ReadOnly Property Item(ByVal index As Integer) As _740_680Row
            Get
                ' Rows(index) throws IndexOutOfRangeException outside 0 to Count-1. The cast holds
                ' because NewRowFromBuilder builds every row as a _740_680Row.
                Return CType(Me.Rows(index), _740_680Row)
            End Get
        End Property

        ''' <summary>
        ''' As with the set, MyBase.Clone builds a new table and copies the columns, so InitVars
        ''' rebinds the cached fields to the clone's own columns instead of those made during its
        ''' construction.
        ''' </summary>
        Public Overrides Function Clone() As System.Data.DataTable
            Dim cln As _740_680DataTable = CType(MyBase.Clone, _740_680DataTable)
            cln.InitVars()
            Return cln
        End Function

        '''<summary>
        '''Append a new _740_680Row Item to the Collection.
        '''</summary>
        Public Function New_740_680Row() As _740_680Row
            ' Creates a detached row with this table's columns. The row does not join Rows until
            ' it is passed to Add_740_680Row, where the null and key rules are checked.
            Return CType(Me.NewRow(), _740_680Row)
        End Function

        '''<summary>
        '''Delete the _740_680Row Item from the Collection.
        '''</summary>
        Public Sub Remove_740_680Row(ByVal row As _740_680Row)
            ' Rows.Remove drops the row outright instead of marking it Deleted, so no pending
            ' change for it remains. The row must belong to this table, otherwise an
            ' ArgumentException is raised.
            Me.Rows.Remove(row)
        End Sub

        '''<summary>
        '''Append a new _740_680Row instance to the Collection.
        '''</summary>
        Public Sub Add_740_680Row(ByVal row As _740_680Row)
            ' Throws if Sys_NumDic or any key column is DBNull, if the five key values already
            ' exist in another row, or if the row belongs to another table.
            Me.Rows.Add(row)
        End Sub

        '''<summary>
        '''Return an enumerator for the _740_680Row Collection.
        '''</summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        '''<summary>
        '''Row class builder method.
        '''</summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' DataTable calls this whenever it creates a row, which is why every row in this table
            ' is a _740_680Row and the casts in Item, New_740_680Row and FindByKey hold.
            Return New _740_680Row(builder)
        End Function

        '''<summary>
        '''Returns the Type of the Row Class representing the DataTable.
        '''</summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_680Row)
        End Function

        ''' <summary>
        ''' Looks up a row by the primary key set in InitClass, with values passed in its column
        ''' order: ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity. For
        ''' example, "A001", "X01", "Y01", "001", 7 returns the row holding exactly those five
        ''' values, or Nothing if none does. If the table has no primary key, as after deserializing
        ''' a schema without the constraint, Rows.Find throws MissingPrimaryKeyException.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String,
                                  ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _740_680Row

            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _740_680Row)

        End Function


    End Class
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_680Row
        Inherits DataRowBase

        ''' <summary>
        ''' Owning table, cast once at construction so that each property can reach the cached
        ''' column fields without a cast.
        ''' </summary>
        Private dt740_680 As _740_680DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)

            '------- INIT VARIABILI tabella -------
            Me.dt740_680 = CType(Me.Table, _740_680DataTable)

        End Sub

        '------- GESTIONE COLONNE r "Fields" -------
        Public Property FLAG() As String
            Get
                ' Me(column) supplies the stored value, which may be DBNull; turning it into a
                ' String is left to GetFieldString.
                Return (Me.GetFieldString(Me(dt740_680.FLAGColumn), dt740_680.FLAGColumn.ColumnName))
            End Get
            Set(ByVal Value As String)
                ' The current value is passed first, followed by the new value and the column
                ' name; what is finally stored is decided by SetField in DataRowBase.
                Me.SetField(Me(dt740_680.FLAGColumn), Value, dt740_680.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return (Me.GetFieldString(Me(dt740_680.DatVarColumn), dt740_680.DatVarColumn.ColumnName))
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_680.DatVarColumn), Value, dt740_680.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return (Me.GetFieldString(Me(dt740_680.OraVarColumn), dt740_680.OraVarColumn.ColumnName))
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_680.OraVarColumn), Value, dt740_680.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return (Me.GetFieldString(Me(dt740_680.FlagEditColumn), dt740_680.FlagEditColumn.ColumnName))
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_680.FlagEditColumn), Value, dt740_680.FlagEditColumn.ColumnName)
            End Set
        End Property


        Public Property ChiavePadreDic() As String
            Get
                Return (Me.GetFieldString(Me(dt740_680.ChiavePadreDicColumn), dt740_680.ChiavePadreDicColumn.ColumnName))
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_680.ChiavePadreDicColumn), Value, dt740_680.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return (Me.GetFieldString(Me(dt740_680.ChiavePadreCustomColumn), dt740_680.ChiavePadreCustomColumn.ColumnName))
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_680.ChiavePadreCustomColumn), Value, dt740_680.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return (Me.GetFieldString(Me(dt740_680.ChiaveCustomColumn), dt740_680.ChiaveCustomColumn.ColumnName))
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_680.ChiaveCustomColumn), Value, dt740_680.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property KeyCodFis() As String
            Get
                Return (Me.GetFieldString(Me(dt740_680.KeyCodFisColumn), dt740_680.KeyCodFisColumn.ColumnName))
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_680.KeyCodFisColumn), Value, dt740_680.KeyCodFisColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' GetFieldShort matches the Int16 column, and a Short argument cannot exceed the column's
        ''' range.
        ''' </summary>
        Public Property Calc_M() As Short
            Get
                Return (Me.GetFieldShort(Me(dt740_680.Calc_MColumn), dt740_680.Calc_MColumn.ColumnName))
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(dt740_680.Calc_MColumn), Value, dt740_680.Calc_MColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The parameterless getter always passes False for the sign flag; the read-only overload
        ''' below lets the caller pass True.
        ''' </summary>
        Public Property M76c1() As Long
            Get
                Return (Me.GetFieldlong(Me(dt740_680.M76c1Column), dt740_680.M76c1Column.ColumnName, False))
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt740_680.M76c1Column), Value, dt740_680.M76c1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VB allows this read-only property beside the read-write one because it takes a
        ''' parameter: row.M76c1 selects the other property and row.M76c1(True) selects this one.
        ''' </summary>
        Public ReadOnly Property M76c1(ByVal bolNegative As Boolean) As Long
            Get
                Return (Me.GetFieldlong(Me(dt740_680.M76c1Column), dt740_680.M76c1Column.ColumnName, bolNegative))
            End Get
        End Property

        Public Property M76c2() As Long
            Get
                Return (Me.GetFieldlong(Me(dt740_680.M76c2Column), dt740_680.M76c2Column.ColumnName, False))
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt740_680.M76c2Column), Value, dt740_680.M76c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M76c2(ByVal bolNegative As Boolean) As Long
            Get
                Return (Me.GetFieldlong(Me(dt740_680.M76c2Column), dt740_680.M76c2Column.ColumnName, bolNegative))
            End Get
        End Property

        Public Property M76c3() As Long
            Get
                Return (Me.GetFieldlong(Me(dt740_680.M76c3Column), dt740_680.M76c3Column.ColumnName, False))
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt740_680.M76c3Column), Value, dt740_680.M76c3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M76c3(ByVal bolNegative As Boolean) As Long
            Get
                Return (Me.GetFieldlong(Me(dt740_680.M76c3Column), dt740_680.M76c3Column.ColumnName, bolNegative))
            End Get
        End Property

        Public Property M76c4() As Long
            Get
                Return (Me.GetFieldlong(Me(dt740_680.M76c4Column), dt740_680.M76c4Column.ColumnName, False))
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt740_680.M76c4Column), Value, dt740_680.M76c4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M76c4(ByVal bolNegative As Boolean) As Long
            Get
                Return (Me.GetFieldlong(Me(dt740_680.M76c4Column), dt740_680.M76c4Column.ColumnName, bolNegative))
            End Get
        End Property


        ''' <summary>
        ''' M76c5 and M76c6 are one-character strings, so they have no bolNegative form.
        ''' </summary>
        Public Property M76c5() As String
            Get
                Return (Me.GetFieldString(Me(dt740_680.M76c5Column), dt740_680.M76c5Column.ColumnName))
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_680.M76c5Column), Value, dt740_680.M76c5Column.ColumnName)
            End Set
        End Property

        Public Property M76c6() As String
            Get
                Return (Me.GetFieldString(Me(dt740_680.M76c6Column), dt740_680.M76c6Column.ColumnName))
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_680.M76c6Column), Value, dt740_680.M76c6Column.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Decimal columns follow the same pattern as the Int64 ones, with GetFieldDec in place of
        ''' GetFieldlong and the same False default for the sign flag.
        ''' </summary>
        Public Property RataI() As Decimal
            Get
                Return (Me.GetFieldDec(Me(dt740_680.RataIColumn), dt740_680.RataIColumn.ColumnName, False))
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(dt740_680.RataIColumn), Value, dt740_680.RataIColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RataI(ByVal bolNegative As Boolean) As Decimal
            Get
                Return (Me.GetFieldDec(Me(dt740_680.RataIColumn), dt740_680.RataIColumn.ColumnName, bolNegative))
            End Get
        End Property

        Public Property RataII() As Decimal
            Get
                Return (Me.GetFieldDec(Me(dt740_680.RataIIColumn), dt740_680.RataIIColumn.ColumnName, False))
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(dt740_680.RataIIColumn), Value, dt740_680.RataIIColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RataII(ByVal bolNegative As Boolean) As Decimal
            Get
                Return (Me.GetFieldDec(Me(dt740_680.RataIIColumn), dt740_680.RataIIColumn.ColumnName, bolNegative))
            End Get
        End Property

        Public Property RataIIInt() As Decimal
            Get
                Return (Me.GetFieldDec(Me(dt740_680.RataIIIntColumn), dt740_680.RataIIIntColumn.ColumnName, False))
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(dt740_680.RataIIIntColumn), Value, dt740_680.RataIIIntColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RataIIInt(ByVal bolNegative As Boolean) As Decimal
            Get
                Return (Me.GetFieldDec(Me(dt740_680.RataIIIntColumn), dt740_680.RataIIIntColumn.ColumnName, bolNegative))
            End Get
        End Property

        Public Property RataIITot() As Decimal
            Get
                Return (Me.GetFieldDec(Me(dt740_680.RataIITotColumn), dt740_680.RataIITotColumn.ColumnName, False))
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(dt740_680.RataIITotColumn), Value, dt740_680.RataIITotColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RataIITot(ByVal bolNegative As Boolean) As Decimal
            Get
                Return (Me.GetFieldDec(Me(dt740_680.RataIITotColumn), dt740_680.RataIITotColumn.ColumnName, bolNegative))
            End Get
        End Property

        Public Property RataIII() As Decimal
            Get
                Return (Me.GetFieldDec(Me(dt740_680.RataIIIColumn), dt740_680.RataIIIColumn.ColumnName, False))
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(dt740_680.RataIIIColumn), Value, dt740_680.RataIIIColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RataIII(ByVal bolNegative As Boolean) As Decimal
            Get
                Return (Me.GetFieldDec(Me(dt740_680.RataIIIColumn), dt740_680.RataIIIColumn.ColumnName, bolNegative))
            End Get
        End Property

        Public Property RataIIIInt() As Decimal
            Get
                Return (Me.GetFieldDec(Me(dt740_680.RataIIIIntColumn), dt740_680.RataIIIIntColumn.ColumnName, False))
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(dt740_680.RataIIIIntColumn), Value, dt740_680.RataIIIIntColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RataIIIInt(ByVal bolNegative As Boolean) As Decimal
            Get
                Return (Me.GetFieldDec(Me(dt740_680.RataIIIIntColumn), dt740_680.RataIIIIntColumn.ColumnName, bolNegative))
            End Get
        End Property

        Public Property RataIIITot() As Decimal
            Get
                Return (Me.GetFieldDec(Me(dt740_680.RataIIITotColumn), dt740_680.RataIIITotColumn.ColumnName, False))
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(dt740_680.RataIIITotColumn), Value, dt740_680.RataIIITotColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RataIIITot(ByVal bolNegative As Boolean) As Decimal
            Get
                Return (Me.GetFieldDec(Me(dt740_680.RataIIITotColumn), dt740_680.RataIIITotColumn.ColumnName, bolNegative))
            End Get
        End Property

        ''' <summary>
        ''' VersRataI is a one-character string, like FLAG and FlagEdit.
        ''' </summary>
        Public Property VersRataI() As String
            Get
                Return (Me.GetFieldString(Me(dt740_680.VersRataIColumn), dt740_680.VersRataIColumn.ColumnName))
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_680.VersRataIColumn), Value, dt740_680.VersRataIColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Part of the primary key: once the row is in the table, changing this value so that the
        ''' row duplicates another row's five key values is rejected.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Return (Me.GetFieldString(Me(dt740_680.Sys_NumArcColumn), dt740_680.Sys_NumArcColumn.ColumnName))
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_680.Sys_NumArcColumn), Value, dt740_680.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Normally filled by auto-increment when the row is created; a value set by hand must
        ''' still keep the five-column key unique.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return (Me.GetFieldInt(Me(dt740_680.Sys_IdentityColumn), dt740_680.Sys_IdentityColumn.ColumnName))
            End Get
            Set(ByVal Value As Integer)
                Me.SetField(Me(dt740_680.Sys_IdentityColumn), Value, dt740_680.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Must be set before Add_740_680Row, since the column forbids DBNull and has no default.
        ''' </summary>
        Public Property Sys_NumDic() As Integer
            Get
                Return (Me.GetFieldInt(Me(dt740_680.Sys_NumDicColumn), dt740_680.Sys_NumDicColumn.ColumnName))
            End Get
            Set(ByVal Value As Integer)
                Me.SetField(Me(dt740_680.Sys_NumDicColumn), Value, dt740_680.Sys_NumDicColumn.ColumnName)
            End Set
        End Property


    End Class

End Class
