' A typed ADO.NET DataSet holding one table named "740_218", whose rows mix short string columns
' with many decimal columns and are keyed by the string column ChiavePadre. A new instance builds
' the table and its columns through InitClass. A deserialized instance rebuilds the table from a
' serialized XML schema, merges that schema in, and only then binds the typed column fields
' through InitVars. The row class reads and writes every cell through the base-class helpers
' GetFieldString, GetFieldDec, GetFieldInt and SetField, passing the current cell value and the
' column name. Both Clone overrides re-run InitVars, because a clone's private table and column
' fields must point at the clone's own objects.
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic
Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports Bridator.Framework.Base.Serv_DefBase

''' <summary>
''' Serializable lets the DataSet travel through a SerializationInfo, which the protected
''' constructor reads back. DebuggerStepThrough makes the debugger skip over this class's members
''' when stepping.
''' </summary>
<Serializable(), _
 DebuggerStepThrough()> _
Public Class ds740_218
    Inherits DataSetBase

    ''' <summary>
    ''' Typed reference to the single table in Tables. It is assigned by InitClass for new instances
    ''' and by InitVars after deserialization or cloning, and it can be Nothing if a deserialized
    ''' schema did not contain a table named "740_218".
    ''' </summary>
    Private dt740_218 As _740_218DataTable

    ''' <summary>
    ''' The parameterless constructor produces an empty, fully shaped DataSet: table, columns and
    ''' unique key all exist before the caller adds any row.
    ''' </summary>
    Public Sub New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization constructor. It applies the schema first and the data second, because row
    ''' values can only be loaded into columns that already exist.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        ' GetValue needs an "XmlSchema" entry in the SerializationInfo; the Else branch below
        ' therefore runs only when that entry is present but holds Nothing.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        ' With a schema present the table shape comes from the stream. Without one, the default
        ' shape is rebuilt by InitClass so the later data load still has columns to fill.
        If Not (strSchema Is Nothing) Then
            Dim ds As DataSet = New DataSet()
            ' The schema is read into a throwaway DataSet so its tables, name and constraint
            ' setting can be inspected before anything is copied into this instance.
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            ' The table is recognised only by the exact name "740_218". Any other table in the
            ' schema is not added here and reaches this instance only through the Merge below.
            If (Not (ds.Tables("740_218")) Is Nothing) Then
                ' The typed table is created from the schema table's name alone, so it starts with
                ' no columns. Its columns arrive through the Merge that follows.
                Me.Tables.Add(New _740_218DataTable(ds.Tables("740_218")))
            End If
            ' Name and constraint setting are copied before the merge so that the deserialized
            ' instance behaves like the one that was serialized.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' The schema DataSet carries no rows, so this merge brings in structure only.
            ' MissingSchemaAction.Add lets it add the columns the schema describes to the
            ' still-empty typed table.
            Me.Merge(ds, False, MissingSchemaAction.Add)
            ' InitVars must come after the merge; called earlier, every Columns lookup would find
            ' nothing and the typed column fields would stay Nothing.
            InitVars()
        Else
            ' The default shape built here matches a DataSet made with the parameterless
            ' constructor.
            InitClass()
        End If
        ' DataSet.GetSerializationData loads the serialized row data into the tables that now
        ' exist, which is why it is the last step of the constructor.
        MyBase.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Re-binds the typed field to whatever table named "740_218" is currently in Tables, then asks
    ''' that table to re-bind its column fields. The deserialization constructor and Clone call it.
    ''' </summary>
    Friend Sub InitVars()
        ' Tables("740_218") returns Nothing when no such table exists, and CType of Nothing stays
        ' Nothing, so a missing table leaves the field Nothing rather than raising an error.
        Me.dt740_218 = CType(Me.Tables("740_218"), _740_218DataTable)
        ' The guard keeps a schema without the table from failing here; the _740_218 property then
        ' returns Nothing to callers.
        If Not (Me.dt740_218 Is Nothing) Then
            Me.dt740_218.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Builds the default shape: it names the DataSet, turns constraint checking on and adds one
    ''' freshly built typed table whose own InitClass creates the columns and key.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ds740_218"
        ' With EnforceConstraints on, the unique key on ChiavePadre is checked whenever a row is
        ' added or its key is changed, rather than only when constraints are re-enabled later.
        Me.EnforceConstraints = True
        Me.dt740_218 = New _740_218DataTable()
        ' Adding the table here is what makes Tables("740_218") resolvable, which InitVars and
        ' GetTabellaByType depend on.
        Me.Tables.Add(Me.dt740_218)
    End Sub

    ''' <summary>
    ''' Returning False tells the designer and serializer not to persist the Tables collection as a
    ''' property. The constructors rebuild tables from code or from the serialized schema instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Relations are likewise not persisted as a property. The class defines no relations of its
    ''' own.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ' 25012006
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        ' The loop compares each table's exact runtime type against objtype with Is, so a table of
        ' a derived type does not match a base type passed in. The first match wins, and no match
        ' returns Nothing.
        Dim objTable As DataTable
        For Each objTable In Tables
            'New 18/11/2010
            If objTable.GetType Is objtype Then
                ' The DataTable is returned as DataTableBase through the narrowing conversion that
                ' Option Strict Off allows, so a match is only usable when objtype names a
                ' DataTableBase subtype.
                Return objTable
            End If
        Next
        ' Reached when Tables is empty or no table has exactly the requested type.
        Return Nothing
    End Function

    ''' <summary>
    ''' Gives callers the typed table without a lookup by name. It returns Nothing only when a
    ''' deserialized schema lacked the "740_218" table.
    ''' </summary>
    Public ReadOnly Property _740_218() As _740_218DataTable
        Get
            Return Me.dt740_218
        End Get
    End Property

    ' 14092006
    Public Overrides Function Clone() As DataSet
        Dim objClone As ds740_218
        ' The base Clone creates a new ds740_218 and copies its structure without rows. The cast
        ' holds because that new instance has this class's runtime type.
        objClone = CType(MyBase.Clone, ds740_218)
        ' InitVars is needed because the clone's private dt740_218 field must point at the table
        ' actually held in the clone's Tables, not at a table object left over from construction.
        objClone.InitVars()
        Return objClone
        ' 30102006
    End Function

    ''' <summary>
    ''' Typed table for "740_218". The private fields cache its DataColumn objects so that typed
    ''' properties and row accessors avoid lookups by name. Implementing IEnumerable lets a For Each
    ''' run directly over the table's rows.
    ''' </summary>
    <DebuggerStepThrough()> _
        Public Class _740_218DataTable
        Inherits DataTableBase
        Implements IEnumerable

        ''' <summary>
        ''' Each dc field refers to the column of the same name in this table's Columns collection.
        ''' InitClass sets them when it creates the columns, and InitVars resets them whenever the
        ''' columns come from elsewhere.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        ''' <summary>
        ''' ChiavePadre is the column the unique key and FindByKey are built on.
        ''' </summary>
        Private dcChiavePadre As DataColumn
        Private dcN1_E_ConIni As DataColumn
        Private dcN1_E_ConFin As DataColumn
        Private dcN1_E_ConDetr As DataColumn
        Private dcN2_E_ConIni As DataColumn
        Private dcN2_E_ConFin As DataColumn
        Private dcN2_E_ConDetr As DataColumn
        Private dcN3_E_ConIni As DataColumn
        Private dcN3_E_ConFin As DataColumn
        Private dcN3_E_ConDetr As DataColumn
        Private dcN4_E_ConIni As DataColumn
        Private dcN4_E_ConFin As DataColumn
        Private dcN4_E_ConDetr As DataColumn
        Private dcDetrArt12 As DataColumn
        Private dcR1_AumConDetraIni As DataColumn
        Private dcR1_AumConDetraFin As DataColumn
        Private dcR1_AumConDetra As DataColumn
        Private dcR2_AumConDetraIni As DataColumn
        Private dcR2_AumConDetraFin As DataColumn
        Private dcR2_AumConDetra As DataColumn
        Private dcR3_AumConDetraIni As DataColumn
        Private dcR3_AumConDetraFin As DataColumn
        Private dcR3_AumConDetra As DataColumn
        Private dcR4_AumConDetraIni As DataColumn
        Private dcR4_AumConDetraFin As DataColumn
        Private dcR4_AumConDetra As DataColumn
        Private dcR5_AumConDetraIni As DataColumn
        Private dcR5_AumConDetraFin As DataColumn
        Private dcR5_AumConDetra As DataColumn
        Private dcDetraAltriFamCar As DataColumn
        Private dcDedFigli21Anni As DataColumn
        ''' <summary>
        ''' Sys_Identity is the only Int32 column and the only one that numbers itself.
        ''' </summary>
        Private dcSys_Identity As DataColumn


        ''' <summary>
        ''' Used by ds740_218.InitClass and by the framework when cloning. Passing "740_218" to the
        ''' base constructor fixes the name that the DataSet looks the table up by.
        ''' </summary>
        Friend Sub New()
            MyBase.New("740_218")
            ' InitClass runs before the metadata assignments, so the columns and key exist
            ' whatever those property setters of the base class do.
            InitClass()
            ' NomeDatabase, YearForDbUnico, Schema, OrdineAggiornamento and ProgramNs are
            ' base-class properties. Both constructors assign them identical values, so a table
            ' built here and one built from a schema carry the same metadata.
            NomeDatabase = "TELROTRO-2025"
            YearForDbUnico = "2025"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Deserialization constructor: it takes only the name of the schema table and does not
        ''' call InitClass, so the table starts without columns, key or bound fields until the
        ''' DataSet's Merge and InitVars fill them in.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            ' The source table's columns are not copied here; the caller brings the structure in
            ' separately and then calls InitVars.
            MyBase.New(table.TableName)
            NomeDatabase = "TELROTRO-2025"
            YearForDbUnico = "2025"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "daltadex"
        End Sub

        ' inizializza le variabili di classe (colonne)
        Friend Sub InitVars()
            ' Columns("name") returns Nothing for a column the current schema lacks, which leaves
            ' the matching field Nothing and makes the typed property that reads it fail when
            ' used.
            Me.dcFLAG = MyBase.Columns("FLAG")
            Me.dcDatVar = MyBase.Columns("DatVar")
            Me.dcOraVar = MyBase.Columns("OraVar")
            Me.dcFlagEdit = MyBase.Columns("FlagEdit")
            Me.dcChiavePadre = MyBase.Columns("ChiavePadre")
            Me.dcN1_E_ConIni = MyBase.Columns("N1_E_ConIni")
            Me.dcN1_E_ConFin = MyBase.Columns("N1_E_ConFin")
            Me.dcN1_E_ConDetr = MyBase.Columns("N1_E_ConDetr")
            Me.dcN2_E_ConIni = MyBase.Columns("N2_E_ConIni")
            Me.dcN2_E_ConFin = MyBase.Columns("N2_E_ConFin")
            Me.dcN2_E_ConDetr = MyBase.Columns("N2_E_ConDetr")
            Me.dcN3_E_ConIni = MyBase.Columns("N3_E_ConIni")
            Me.dcN3_E_ConFin = MyBase.Columns("N3_E_ConFin")
            Me.dcN3_E_ConDetr = MyBase.Columns("N3_E_ConDetr")
            Me.dcN4_E_ConIni = MyBase.Columns("N4_E_ConIni")
            Me.dcN4_E_ConFin = MyBase.Columns("N4_E_ConFin")
            Me.dcN4_E_ConDetr = MyBase.Columns("N4_E_ConDetr")
            Me.dcDetrArt12 = MyBase.Columns("DetrArt12")
            Me.dcR1_AumConDetraIni = MyBase.Columns("R1_AumConDetraIni")
            Me.dcR1_AumConDetraFin = MyBase.Columns("R1_AumConDetraFin")
            Me.dcR1_AumConDetra = MyBase.Columns("R1_AumConDetra")
            Me.dcR2_AumConDetraIni = MyBase.Columns("R2_AumConDetraIni")
            Me.dcR2_AumConDetraFin = MyBase.Columns("R2_AumConDetraFin")
            Me.dcR2_AumConDetra = MyBase.Columns("R2_AumConDetra")
            Me.dcR3_AumConDetraIni = MyBase.Columns("R3_AumConDetraIni")
            Me.dcR3_AumConDetraFin = MyBase.Columns("R3_AumConDetraFin")
            Me.dcR3_AumConDetra = MyBase.Columns("R3_AumConDetra")
            Me.dcR4_AumConDetraIni = MyBase.Columns("R4_AumConDetraIni")
            Me.dcR4_AumConDetraFin = MyBase.Columns("R4_AumConDetraFin")
            Me.dcR4_AumConDetra = MyBase.Columns("R4_AumConDetra")
            Me.dcR5_AumConDetraIni = MyBase.Columns("R5_AumConDetraIni")
            Me.dcR5_AumConDetraFin = MyBase.Columns("R5_AumConDetraFin")
            Me.dcR5_AumConDetra = MyBase.Columns("R5_AumConDetra")
            Me.dcDetraAltriFamCar = MyBase.Columns("DetraAltriFamCar")
            Me.dcDedFigli21Anni = MyBase.Columns("DedFigli21Anni")
            ' Sys_Identity is bound last, matching its position as the final column built by
            ' InitClass.
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")

        End Sub

        ''' <summary>
        ''' Creates the columns in a fixed order with their types and constraints, then adds the
        ''' unique key on ChiavePadre. Column order here is the ordinal order that index-based
        ''' access to the table sees.
        ''' </summary>
        Private Sub InitClass()
            ' MappingType.Element means each column is written as a child element when the table
            ' is serialized to XML.
            Me.dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
            ' String columns get a MaxLength, and assigning a longer string raises an
            ' ArgumentException. For example, FLAG accepts "S" but not "SI".
            Me.dcFLAG.MaxLength = 1
            MyBase.Columns.Add(Me.dcFLAG)
            ' DatVar takes at most 6 characters and OraVar at most 4. The code checks only the
            ' length, not the format.
            Me.dcDatVar = New DataColumn("DatVar", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVar.MaxLength = 6
            MyBase.Columns.Add(Me.dcDatVar)
            Me.dcOraVar = New DataColumn("OraVar", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            MyBase.Columns.Add(Me.dcOraVar)
            Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(Me.dcFlagEdit)
            ' ChiavePadre takes at most 3 characters, so a key such as "A12" fits and "A123" is
            ' rejected on assignment.
            Me.dcChiavePadre = New DataColumn("ChiavePadre", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadre.MaxLength = 3
            ' The "PK" extended property is only a metadata marker attached to the column; nothing
            ' in this class reads it. The uniqueness check comes from the constraint added at the
            ' end of InitClass.
            Me.dcChiavePadre.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadre)
            ' The decimal columns have no length limit and keep AllowDBNull at its default of
            ' True, so their cells can hold DBNull until a value is set. The row getters leave the
            ' conversion of such cells to GetFieldDec.
            Me.dcN1_E_ConIni = New DataColumn("N1_E_ConIni", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN1_E_ConIni)
            Me.dcN1_E_ConFin = New DataColumn("N1_E_ConFin", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN1_E_ConFin)
            Me.dcN1_E_ConDetr = New DataColumn("N1_E_ConDetr", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN1_E_ConDetr)
            Me.dcN2_E_ConIni = New DataColumn("N2_E_ConIni", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN2_E_ConIni)
            Me.dcN2_E_ConFin = New DataColumn("N2_E_ConFin", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN2_E_ConFin)
            Me.dcN2_E_ConDetr = New DataColumn("N2_E_ConDetr", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN2_E_ConDetr)
            Me.dcN3_E_ConIni = New DataColumn("N3_E_ConIni", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN3_E_ConIni)
            Me.dcN3_E_ConFin = New DataColumn("N3_E_ConFin", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN3_E_ConFin)
            Me.dcN3_E_ConDetr = New DataColumn("N3_E_ConDetr", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN3_E_ConDetr)
            Me.dcN4_E_ConIni = New DataColumn("N4_E_ConIni", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN4_E_ConIni)
            Me.dcN4_E_ConFin = New DataColumn("N4_E_ConFin", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN4_E_ConFin)
            Me.dcN4_E_ConDetr = New DataColumn("N4_E_ConDetr", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN4_E_ConDetr)
            ' DetrArt12, like the R and N groups around it, is a plain Decimal column with no
            ' default value or expression attached.
            Me.dcDetrArt12 = New DataColumn("DetrArt12", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcDetrArt12)
            Me.dcR1_AumConDetraIni = New DataColumn("R1_AumConDetraIni", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcR1_AumConDetraIni)
            Me.dcR1_AumConDetraFin = New DataColumn("R1_AumConDetraFin", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcR1_AumConDetraFin)
            Me.dcR1_AumConDetra = New DataColumn("R1_AumConDetra", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcR1_AumConDetra)
            Me.dcR2_AumConDetraIni = New DataColumn("R2_AumConDetraIni", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcR2_AumConDetraIni)
            Me.dcR2_AumConDetraFin = New DataColumn("R2_AumConDetraFin", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcR2_AumConDetraFin)
            Me.dcR2_AumConDetra = New DataColumn("R2_AumConDetra", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcR2_AumConDetra)
            Me.dcR3_AumConDetraIni = New DataColumn("R3_AumConDetraIni", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcR3_AumConDetraIni)
            Me.dcR3_AumConDetraFin = New DataColumn("R3_AumConDetraFin", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcR3_AumConDetraFin)
            Me.dcR3_AumConDetra = New DataColumn("R3_AumConDetra", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcR3_AumConDetra)
            Me.dcR4_AumConDetraIni = New DataColumn("R4_AumConDetraIni", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcR4_AumConDetraIni)
            Me.dcR4_AumConDetraFin = New DataColumn("R4_AumConDetraFin", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcR4_AumConDetraFin)
            Me.dcR4_AumConDetra = New DataColumn("R4_AumConDetra", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcR4_AumConDetra)
            Me.dcR5_AumConDetraIni = New DataColumn("R5_AumConDetraIni", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcR5_AumConDetraIni)
            Me.dcR5_AumConDetraFin = New DataColumn("R5_AumConDetraFin", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcR5_AumConDetraFin)
            Me.dcR5_AumConDetra = New DataColumn("R5_AumConDetra", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcR5_AumConDetra)
            ' DetraAltriFamCar and DedFigli21Anni close the run of decimal columns before the
            ' identity column.
            Me.dcDetraAltriFamCar = New DataColumn("DetraAltriFamCar", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcDetraAltriFamCar)
            Me.dcDedFigli21Anni = New DataColumn("DedFigli21Anni", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcDedFigli21Anni)
            ' Sys_Identity numbers rows inside the DataTable itself. Its values come from the
            ' table's counter, not from any data source.
            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' Nulls are refused, so assigning DBNull to Sys_Identity raises
            ' NoNullAllowedException. The auto-increment counter keeps new rows from starting out
            ' empty.
            Me.dcSys_Identity.AllowDBNull = False
            ' With AutoIncrement the value is taken when NewRow creates the row. For example,
            ' three calls to New_740_218Row yield 1, 2 and 3 even if the second row is never
            ' added, so the added rows show 1 and 3.
            Me.dcSys_Identity.AutoIncrement = True
            ' Seed 1 and step 1 make the first row 1 and each later row one higher than the
            ' previous one.
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(Me.dcSys_Identity)

            ' The unique key is built from a one-element column array holding only ChiavePadre.
            Dim uk As UniqueConstraint
            Dim arrUKC(0) As DataColumn
            arrUKC(0) = Me.dcChiavePadre
            ' The third argument True makes this constraint the table's primary key. That sets
            ' ChiavePadre as PrimaryKey and makes it non-nullable, which is what lets Rows.Find in
            ' FindByKey work.
            uk = New UniqueConstraint("Uqc740_218", arrUKC, True)
            ' Once the constraint is added, adding a second row whose ChiavePadre equals an
            ' existing one raises a ConstraintException while EnforceConstraints is on.
            MyBase.Constraints.Add(uk)
        End Sub

        ''' <summary>
        ''' The Column properties expose the cached DataColumn objects. They return Nothing if
        ''' InitVars ran against a schema missing that column, and the row properties then fail when
        ''' they read ColumnName.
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

        ''' <summary>
        ''' ChiavePadreColumn returns the primary-key column, useful when building a filter or sort
        ''' on the key.
        ''' </summary>
        Public ReadOnly Property ChiavePadreColumn() As DataColumn
            Get
                Return Me.dcChiavePadre
            End Get
        End Property


        ''' <summary>
        ''' The N1 to N4 and R1 to R5 columns each come as a triple of Ini, Fin and a third column,
        ''' and each has its own accessor.
        ''' </summary>
        Public ReadOnly Property N1_E_ConIniColumn() As DataColumn
            Get
                Return Me.dcN1_E_ConIni
            End Get
        End Property

        Public ReadOnly Property N1_E_ConFinColumn() As DataColumn
            Get
                Return Me.dcN1_E_ConFin
            End Get
        End Property

        Public ReadOnly Property N1_E_ConDetrColumn() As DataColumn
            Get
                Return Me.dcN1_E_ConDetr
            End Get
        End Property

        Public ReadOnly Property N2_E_ConIniColumn() As DataColumn
            Get
                Return Me.dcN2_E_ConIni
            End Get
        End Property

        Public ReadOnly Property N2_E_ConFinColumn() As DataColumn
            Get
                Return Me.dcN2_E_ConFin
            End Get
        End Property

        Public ReadOnly Property N2_E_ConDetrColumn() As DataColumn
            Get
                Return Me.dcN2_E_ConDetr
            End Get
        End Property

        Public ReadOnly Property N3_E_ConIniColumn() As DataColumn
            Get
                Return Me.dcN3_E_ConIni
            End Get
        End Property

        Public ReadOnly Property N3_E_ConFinColumn() As DataColumn
            Get
                Return Me.dcN3_E_ConFin
            End Get
        End Property

        Public ReadOnly Property N3_E_ConDetrColumn() As DataColumn
            Get
                Return Me.dcN3_E_ConDetr
            End Get
        End Property

        Public ReadOnly Property N4_E_ConIniColumn() As DataColumn
            Get
                Return Me.dcN4_E_ConIni
            End Get
        End Property

        Public ReadOnly Property N4_E_ConFinColumn() As DataColumn
            Get
                Return Me.dcN4_E_ConFin
            End Get
        End Property

        Public ReadOnly Property N4_E_ConDetrColumn() As DataColumn
            Get
                Return Me.dcN4_E_ConDetr
            End Get
        End Property

        Public ReadOnly Property DetrArt12Column() As DataColumn
            Get
                Return Me.dcDetrArt12
            End Get
        End Property

        Public ReadOnly Property R1_AumConDetraIniColumn() As DataColumn
            Get
                Return Me.dcR1_AumConDetraIni
            End Get
        End Property

        Public ReadOnly Property R1_AumConDetraFinColumn() As DataColumn
            Get
                Return Me.dcR1_AumConDetraFin
            End Get
        End Property

        Public ReadOnly Property R1_AumConDetraColumn() As DataColumn
            Get
                Return Me.dcR1_AumConDetra
            End Get
        End Property

        Public ReadOnly Property R2_AumConDetraIniColumn() As DataColumn
            Get
                Return Me.dcR2_AumConDetraIni
            End Get
        End Property

        Public ReadOnly Property R2_AumConDetraFinColumn() As DataColumn
            Get
                Return Me.dcR2_AumConDetraFin
            End Get
        End Property

        Public ReadOnly Property R2_AumConDetraColumn() As DataColumn
            Get
                Return Me.dcR2_AumConDetra
            End Get
        End Property

        Public ReadOnly Property R3_AumConDetraIniColumn() As DataColumn
            Get
                Return Me.dcR3_AumConDetraIni
            End Get
        End Property

        Public ReadOnly Property R3_AumConDetraFinColumn() As DataColumn
            Get
                Return Me.dcR3_AumConDetraFin
            End Get
        End Property

        Public ReadOnly Property R3_AumConDetraColumn() As DataColumn
            Get
                Return Me.dcR3_AumConDetra
            End Get
        End Property

        Public ReadOnly Property R4_AumConDetraIniColumn() As DataColumn
            Get
                Return Me.dcR4_AumConDetraIni
            End Get
        End Property

        Public ReadOnly Property R4_AumConDetraFinColumn() As DataColumn
            Get
                Return Me.dcR4_AumConDetraFin
            End Get
        End Property

        Public ReadOnly Property R4_AumConDetraColumn() As DataColumn
            Get
                Return Me.dcR4_AumConDetra
            End Get
        End Property

        Public ReadOnly Property R5_AumConDetraIniColumn() As DataColumn
            Get
                Return Me.dcR5_AumConDetraIni
            End Get
        End Property

        Public ReadOnly Property R5_AumConDetraFinColumn() As DataColumn
            Get
                Return Me.dcR5_AumConDetraFin
            End Get
        End Property

        Public ReadOnly Property R5_AumConDetraColumn() As DataColumn
            Get
                Return Me.dcR5_AumConDetra
            End Get
        End Property

        Public ReadOnly Property DetraAltriFamCarColumn() As DataColumn
            Get
                Return Me.dcDetraAltriFamCar
            End Get
        End Property

        Public ReadOnly Property DedFigli21AnniColumn() As DataColumn
            Get
                Return Me.dcDedFigli21Anni
            End Get
        End Property

        ''' <summary>
        ''' Sys_IdentityColumn exposes the auto-increment column, for example to read its
        ''' AutoIncrementSeed when rows must be renumbered.
        ''' </summary>
        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property

        ''' <summary>
        ''' Count is the number of rows in the collection, so rows that are present but marked
        ''' Deleted are still counted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Default property: table(i) returns the i-th row already typed, and an index outside 0 to
        ''' Count - 1 raises IndexOutOfRangeException from Rows.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_218Row
            Get
                ' The cast holds because NewRowFromBuilder makes every row of this table a
                ' _740_218Row.
                Return CType(Me.Rows(index), _740_218Row)
            End Get
        End Property

        ' 14092006
        Public Overrides Function Clone() As DataTable
            ' The base Clone copies structure without rows into a new instance of this class. The
            ' cast therefore holds, and InitVars then points the clone's column fields at the
            ' clone's own columns.
            Dim objClone As _740_218DataTable
            objClone = CType(MyBase.Clone, _740_218DataTable)
            objClone.InitVars()
            Return objClone
        End Function


        ''' <summary>
        ''' NewRow builds the row through NewRowFromBuilder, so the cast holds. The row is detached
        ''' and not yet in Rows, and its Sys_Identity is already taken from the counter.
        ''' </summary>
        Public Function New_740_218Row() As _740_218Row
            Return CType(NewRow, _740_218Row)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out of the collection entirely instead of marking it Deleted,
        ''' so no deleted-row state remains for a later save to act on.
        ''' </summary>
        Public Sub Remove_740_218Row(ByVal row As _740_218Row)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' The row must come from this table's New_740_218Row and not already belong to a table; a
        ''' duplicate ChiavePadre raises a ConstraintException here.
        ''' </summary>
        Public Sub Add_740_218Row(ByVal row As _740_218Row)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Enumerates the table's rows, each of which is a _740_218Row, so For Each r As
        ''' _740_218Row In table works without casts in the caller.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements IEnumerable.GetEnumerator
            Return MyBase.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' DataTable calls this for each new row, which is what makes NewRow, Rows.Find and the
        ''' collection hand back _740_218Row instances.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _740_218Row(builder)
        End Function

        ''' <summary>
        ''' Tells DataTable which row class to expect, matching the type created in
        ''' NewRowFromBuilder.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_218Row)
        End Function


        ''' <summary>
        ''' Looks up a row by its primary key, which exists because InitClass marked the ChiavePadre
        ''' constraint as primary. FindByKey("A12") returns that row, or Nothing when no row has
        ''' that key.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadre As String) As _740_218Row
            ' The one-element object array matches the one-column primary key, and CType of the
            ' Nothing returned on a miss stays Nothing.
            Return CType(Rows.Find(New Object() {ChiavePadre}), _740_218Row)
        End Function
    End Class

    ''' <summary>
    ''' Typed row: each property reads or writes one cell of the owning _740_218DataTable through
    ''' base-class helpers, and each decimal column also has a read-only overload taking a Boolean.
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Class _740_218Row
        Inherits DataRowBase

        ''' <summary>
        ''' Typed link to the owning table, used by every property to find its DataColumn without a
        ''' lookup by name.
        ''' </summary>
        Private dt740_218 As _740_218DataTable

        ''' <summary>
        ''' Only DataTable creates rows this way, through NewRowFromBuilder, so Me.Table is always a
        ''' _740_218DataTable and the cast in the next step holds.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' Caching the table here means a row's properties keep using the column objects bound
            ' at construction time.
            Me.dt740_218 = CType(Me.Table, _740_218DataTable)
        End Sub


        ''' <summary>
        ''' Getter pattern shared by every property: read the raw column value, let GetFieldString
        ''' derive the return value from it, then store objFld back into the column only if it no
        ''' longer matches the cell. A plain read is therefore not a column assignment and raises
        ''' none of the row's column change events.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Dim objColonna As DataColumn = dt740_218.FLAGColumn
                Dim objFld As Object = MyBase.Item(objColonna)
                ' GetFieldString receives the raw cell object together with the column name and
                ' produces the returned String; reading through the cached column avoids a lookup
                ' by name for each access.
                Dim ret As String = MyBase.GetFieldString(objFld, dt740_218.FLAGColumn.ColumnName)
                ' The cell is read a second time so the comparison sees it as it is after the
                ' helper ran. Object.Equals treats two DBNull.Value or two equal strings as equal,
                ' so an untouched cell is not rewritten.
                If Not Object.Equals(MyBase.Item(objColonna), objFld) Then MyBase.Item(objColonna) = objFld
                Return ret
            End Get
            Set(ByVal Value As String)
                ' The setter starts from the current cell value, lets SetField combine it with
                ' Value and the column name, and then stores objFld as SetField left it, rather
                ' than Value directly.
                Dim objColonna As DataColumn = dt740_218.FLAGColumn
                Dim objFld As Object = MyBase.Item(objColonna)
                SetField(objFld, Value, dt740_218.FLAGColumn.ColumnName)
                ' Unlike the getter, the setter assigns without comparing first, so each set
                ' raises the table's column change events and goes through the MaxLength and key
                ' checks.
                MyBase.Item(objColonna) = objFld
            End Set
        End Property

        ''' <summary>
        ''' DatVar follows the FLAG pattern; the 6-character limit set in InitClass makes any longer
        ''' result stored at the final assignment raise an ArgumentException.
        ''' </summary>
        Public Property DatVar() As String
            Get
                Dim objColonna As DataColumn = dt740_218.DatVarColumn
                Dim objFld As Object = MyBase.Item(objColonna)
                Dim ret As String = MyBase.GetFieldString(objFld, dt740_218.DatVarColumn.ColumnName)
                If Not Object.Equals(MyBase.Item(objColonna), objFld) Then MyBase.Item(objColonna) = objFld
                Return ret
            End Get
            Set(ByVal Value As String)
                Dim objColonna As DataColumn = dt740_218.DatVarColumn
                Dim objFld As Object = MyBase.Item(objColonna)
                SetField(objFld, Value, dt740_218.DatVarColumn.ColumnName)
                MyBase.Item(objColonna) = objFld
            End Set
        End Property

        ''' <summary>
        ''' OraVar follows the same pattern, with a 4-character limit on what the setter finally
        ''' stores.
        ''' </summary>
        Public Property OraVar() As String
            Get
                Dim objColonna As DataColumn = dt740_218.OraVarColumn
                Dim objFld As Object = MyBase.Item(objColonna)
                Dim ret As String = MyBase.GetFieldString(objFld, dt740_218.OraVarColumn.ColumnName)
                If Not Object.Equals(MyBase.Item(objColonna), objFld) Then MyBase.Item(objColonna) = objFld
                Return ret
            End Get
            Set(ByVal Value As String)
                Dim objColonna As DataColumn = dt740_218.OraVarColumn
                Dim objFld As Object = MyBase.Item(objColonna)
                SetField(objFld, Value, dt740_218.OraVarColumn.ColumnName)
                MyBase.Item(objColonna) = objFld
            End Set
        End Property

        ''' <summary>
        ''' FlagEdit follows the same pattern, with a 1-character limit.
        ''' </summary>
        Public Property FlagEdit() As String
            Get
                Dim objColonna As DataColumn = dt740_218.FlagEditColumn
                Dim objFld As Object = MyBase.Item(objColonna)
                Dim ret As String = MyBase.GetFieldString(objFld, dt740_218.FlagEditColumn.ColumnName)
                If Not Object.Equals(MyBase.Item(objColonna), objFld) Then MyBase.Item(objColonna) = objFld
                Return ret
            End Get
            Set(ByVal Value As String)
                Dim objColonna As DataColumn = dt740_218.FlagEditColumn
                Dim objFld As Object = MyBase.Item(objColonna)
                SetField(objFld, Value, dt740_218.FlagEditColumn.ColumnName)
                MyBase.Item(objColonna) = objFld
            End Set
        End Property

        ''' <summary>
        ''' ChiavePadre uses the same string pattern, but the key column adds rules: a stored value
        ''' longer than 3 characters, a null, or a value equal to another row's key fails at the
        ''' assignment.
        ''' </summary>
        Public Property ChiavePadre() As String
            Get
                Dim objColonna As DataColumn = dt740_218.ChiavePadreColumn
                Dim objFld As Object = MyBase.Item(objColonna)
                Dim ret As String = MyBase.GetFieldString(objFld, dt740_218.ChiavePadreColumn.ColumnName)
                If Not Object.Equals(MyBase.Item(objColonna), objFld) Then MyBase.Item(objColonna) = objFld
                Return ret
            End Get
            Set(ByVal Value As String)
                Dim objColonna As DataColumn = dt740_218.ChiavePadreColumn
                Dim objFld As Object = MyBase.Item(objColonna)
                SetField(objFld, Value, dt740_218.ChiavePadreColumn.ColumnName)
                ' For a row already in the table, giving it another row's key raises a
                ' ConstraintException here because of the primary key on ChiavePadre.
                MyBase.Item(objColonna) = objFld
            End Set
        End Property

        ''' <summary>
        ''' The decimal getters follow the getter pattern with GetFieldDec and pass False as its
        ''' third argument, so reading N1_E_ConIni runs the same steps as N1_E_ConIni(False).
        ''' </summary>
        Public Property N1_E_ConIni() As Decimal
            Get
                Dim objColonna As DataColumn = dt740_218.N1_E_ConIniColumn
                Dim objFld As Object = MyBase.Item(objColonna)
                ' GetFieldDec gets the raw cell, which may be DBNull because decimal columns allow
                ' nulls, together with the column name and the Boolean; what a null cell yields is
                ' decided there.
                Dim ret As Decimal = MyBase.GetFieldDec(objFld, dt740_218.N1_E_ConIniColumn.ColumnName, False)
                If Not Object.Equals(MyBase.Item(objColonna), objFld) Then MyBase.Item(objColonna) = objFld
                Return ret
            End Get
            Set(ByVal Value As Decimal)
                Dim objColonna As DataColumn = dt740_218.N1_E_ConIniColumn
                Dim objFld As Object = MyBase.Item(objColonna)
                SetField(objFld, Value, dt740_218.N1_E_ConIniColumn.ColumnName)
                MyBase.Item(objColonna) = objFld
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload: the only difference from the parameterless getter is that the
        ''' caller's bolNegative is handed to GetFieldDec instead of a fixed False.
        ''' </summary>
        Public ReadOnly Property N1_E_ConIni(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim objColonna As DataColumn = dt740_218.N1_E_ConIniColumn
                Dim objFld As Object = MyBase.Item(objColonna)
                ' It keeps the write-back step too, so reading through this overload can update
                ' the cell just as the plain getter can.
                Dim ret As Decimal = MyBase.GetFieldDec(objFld, dt740_218.N1_E_ConIniColumn.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(objColonna), objFld) Then MyBase.Item(objColonna) = objFld
                Return ret
            End Get
        End Property

        ''' <summary>
        ''' The Ini, Fin and third column of each N group share this accessor pair: a read/write
        ''' property passing False and a read-only overload passing bolNegative.
        ''' </summary>
        Public Property N1_E_ConFin() As Decimal
            Get
                Dim objColonna As DataColumn = dt740_218.N1_E_ConFinColumn
                Dim objFld As Object = MyBase.Item(objColonna)
                Dim ret As Decimal = MyBase.GetFieldDec(objFld, dt740_218.N1_E_ConFinColumn.ColumnName, False)
                If Not Object.Equals(MyBase.Item(objColonna), objFld) Then MyBase.Item(objColonna) = objFld
                Return ret
            End Get
            Set(ByVal Value As Decimal)
                Dim objColonna As DataColumn = dt740_218.N1_E_ConFinColumn
                Dim objFld As Object = MyBase.Item(objColonna)
                SetField(objFld, Value, dt740_218.N1_E_ConFinColumn.ColumnName)
                MyBase.Item(objColonna) = objFld
            End Set
        End Property

        Public ReadOnly Property N1_E_ConFin(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim objColonna As DataColumn = dt740_218.N1_E_ConFinColumn
                Dim objFld As Object = MyBase.Item(objColonna)
                Dim ret As Decimal = MyBase.GetFieldDec(objFld, dt740_218.N1_E_ConFinColumn.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(objColonna), objFld) Then MyBase.Item(objColonna) = objFld
                Return ret
            End Get
        End Property

        ''' <summary>
        ''' N1_E_ConDetr closes the first N group; its setter, like every decimal setter, stores
        ''' objFld as SetField leaves it.
        ''' </summary>
        Public Property N1_E_ConDetr() As Decimal
            Get
                Dim objColonna As DataColumn = dt740_218.N1_E_ConDetrColumn
                Dim objFld As Object = MyBase.Item(objColonna)
                Dim ret As Decimal = MyBase.GetFieldDec(objFld, dt740_218.N1_E_ConDetrColumn.ColumnName, False)
                If Not Object.Equals(MyBase.Item(objColonna), objFld) Then MyBase.Item(objColonna) = objFld
                Return ret
            End Get
            Set(ByVal Value As Decimal)
                Dim objColonna As DataColumn = dt740_218.N1_E_ConDetrColumn
                Dim objFld As Object = MyBase.Item(objColonna)
                SetField(objFld, Value, dt740_218.N1_E_ConDetrColumn.ColumnName)
                MyBase.Item(objColonna) = objFld
            End Set
        End Property

        Public ReadOnly Property N1_E_ConDetr(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim objColonna As DataColumn = dt740_218.N1_E_ConDetrColumn
                Dim objFld As Object = MyBase.Item(objColonna)
                Dim ret As Decimal = MyBase.GetFieldDec(objFld, dt740_218.N1_E_ConDetrColumn.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(objColonna), objFld) Then MyBase.Item(objColonna) = objFld
                Return ret
            End Get
        End Property

        ''' <summary>
        ''' The N2 group repeats the N1 accessors column for column, each bound to its own
        ''' DataColumn through the cached table.
        ''' </summary>
        Public Property N2_E_ConIni() As Decimal
            Get
                Dim objColonna As DataColumn = dt740_218.N2_E_ConIniColumn
                Dim objFld As Object = MyBase.Item(objColonna)
                Dim ret As Decimal = MyBase.GetFieldDec(objFld, dt740_218.N2_E_ConIniColumn.ColumnName, False)
                If Not Object.Equals(MyBase.Item(objColonna), objFld) Then MyBase.Item(objColonna) = objFld
                Return ret
            End Get
            Set(ByVal Value As Decimal)
                Dim objColonna As DataColumn = dt740_218.N2_E_ConIniColumn
                Dim objFld As Object = MyBase.Item(objColonna)
                SetField(objFld, Value, dt740_218.N2_E_ConIniColumn.ColumnName)
                MyBase.Item(objColonna) = objFld
            End Set
        End Property

        Public ReadOnly Property N2_E_ConIni(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim objColonna As DataColumn = dt740_218.N2_E_ConIniColumn
                Dim objFld As Object = MyBase.Item(objColonna)
                Dim ret As Decimal = MyBase.GetFieldDec(objFld, dt740_218.N2_E_ConIniColumn.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(objColonna), objFld) Then MyBase.Item(objColonna) = objFld
                Return ret
            End Get
        End Property

        Public Property N2_E_ConFin() As Decimal
            Get
                Dim objColonna As DataColumn = dt740_218.N2_E_ConFinColumn
                Dim objFld As Object = MyBase.Item(objColonna)
                Dim ret As Decimal = MyBase.GetFieldDec(objFld, dt740_218.N2_E_ConFinColumn.ColumnName, False)
                If Not Object.Equals(MyBase.Item(objColonna), objFld) Then MyBase.Item(objColonna) = objFld
                Return ret
            End Get
            Set(ByVal Value As Decimal)
                Dim objColonna As DataColumn = dt740_218.N2_E_ConFinColumn
                Dim objFld As Object = MyBase.Item(objColonna)
                SetField(objFld, Value, dt740_218.N2_E_ConFinColumn.ColumnName)
                MyBase.Item(objColonna) = objFld
            End Set
        End Property

        Public ReadOnly Property N2_E_ConFin(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim objColonna As DataColumn = dt740_218.N2_E_ConFinColumn
                Dim objFld As Object = MyBase.Item(objColonna)
                Dim ret As Decimal = MyBase.GetFieldDec(objFld, dt740_218.N2_E_ConFinColumn.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(objColonna), objFld) Then MyBase.Item(objColonna) = objFld
                Return ret
            End Get
        End Property

        ''' <summary>
        ''' Setting any N2 column raises the column change events even when the stored value does
        ''' not differ, since the setter assigns unconditionally.
        ''' </summary>
        Public Property N2_E_ConDetr() As Decimal
            Get
                Dim objColonna As DataColumn = dt740_218.N2_E_ConDetrColumn
                Dim objFld As Object = MyBase.Item(objColonna)
                Dim ret As Decimal = MyBase.GetFieldDec(objFld, dt740_218.N2_E_ConDetrColumn.ColumnName, False)
                If Not Object.Equals(MyBase.Item(objColonna), objFld) Then MyBase.Item(objColonna) = objFld
                Return ret
            End Get
            Set(ByVal Value As Decimal)
                Dim objColonna As DataColumn = dt740_218.N2_E_ConDetrColumn
                Dim objFld As Object = MyBase.Item(objColonna)
                SetField(objFld, Value, dt740_218.N2_E_ConDetrColumn.ColumnName)
                MyBase.Item(objColonna) = objFld
            End Set
        End Property

        Public ReadOnly Property N2_E_ConDetr(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim objColonna As DataColumn = dt740_218.N2_E_ConDetrColumn
                Dim objFld As Object = MyBase.Item(objColonna)
                Dim ret As Decimal = MyBase.GetFieldDec(objFld, dt740_218.N2_E_ConDetrColumn.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(objColonna), objFld) Then MyBase.Item(objColonna) = objFld
                Return ret
            End Get
        End Property

        ''' <summary>
        ''' The N3 group uses the same three accessor pairs against its own columns.
        ''' </summary>
        Public Property N3_E_ConIni() As Decimal
            Get
                Dim objColonna As DataColumn = dt740_218.N3_E_ConIniColumn
                Dim objFld As Object = MyBase.Item(objColonna)
                Dim ret As Decimal = MyBase.GetFieldDec(objFld, dt740_218.N3_E_ConIniColumn.ColumnName, False)
                If Not Object.Equals(MyBase.Item(objColonna), objFld) Then MyBase.Item(objColonna) = objFld
                Return ret
            End Get
            Set(ByVal Value As Decimal)
                Dim objColonna As DataColumn = dt740_218.N3_E_ConIniColumn
                Dim objFld As Object = MyBase.Item(objColonna)
                SetField(objFld, Value, dt740_218.N3_E_ConIniColumn.ColumnName)
                MyBase.Item(objColonna) = objFld
            End Set
        End Property

        Public ReadOnly Property N3_E_ConIni(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim objColonna As DataColumn = dt740_218.N3_E_ConIniColumn
                Dim objFld As Object = MyBase.Item(objColonna)
                Dim ret As Decimal = MyBase.GetFieldDec(objFld, dt740_218.N3_E_ConIniColumn.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(objColonna), objFld) Then MyBase.Item(objColonna) = objFld
                Return ret
            End Get
        End Property

        Public Property N3_E_ConFin() As Decimal
            Get
                Dim objColonna As DataColumn = dt740_218.N3_E_ConFinColumn
                Dim objFld As Object = MyBase.Item(objColonna)
                Dim ret As Decimal = MyBase.GetFieldDec(objFld, dt740_218.N3_E_ConFinColumn.ColumnName, False)
                If Not Object.Equals(MyBase.Item(objColonna), objFld) Then MyBase.Item(objColonna) = objFld
                Return ret
            End Get
            Set(ByVal Value As Decimal)
                Dim objColonna As DataColumn = dt740_218.N3_E_ConFinColumn
                Dim objFld As Object = MyBase.Item(objColonna)
                SetField(objFld, Value, dt740_218.N3_E_ConFinColumn.ColumnName)
                MyBase.Item(objColonna) = objFld
            End Set
        End Property

        Public ReadOnly Property N3_E_ConFin(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim objColonna As DataColumn = dt740_218.N3_E_ConFinColumn
                Dim objFld As Object = MyBase.Item(objColonna)
                Dim ret As Decimal = MyBase.GetFieldDec(objFld, dt740_218.N3_E_ConFinColumn.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(objColonna), objFld) Then MyBase.Item(objColonna) = objFld
                Return ret
            End Get
        End Property

        Public Property N3_E_ConDetr() As Decimal
            Get
                Dim objColonna As DataColumn = dt740_218.N3_E_ConDetrColumn
                Dim objFld As Object = MyBase.Item(objColonna)
                Dim ret As Decimal = MyBase.GetFieldDec(objFld, dt740_218.N3_E_ConDetrColumn.ColumnName, False)
                If Not Object.Equals(MyBase.Item(objColonna), objFld) Then MyBase.Item(objColonna) = objFld
                Return ret
            End Get
            Set(ByVal Value As Decimal)
                Dim objColonna As DataColumn = dt740_218.N3_E_ConDetrColumn
                Dim objFld As Object = MyBase.Item(objColonna)
                SetField(objFld, Value, dt740_218.N3_E_ConDetrColumn.ColumnName)
                MyBase.Item(objColonna) = objFld
            End Set
        End Property

        Public ReadOnly Property N3_E_ConDetr(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim objColonna As DataColumn = dt740_218.N3_E_ConDetrColumn
                Dim objFld As Object = MyBase.Item(objColonna)
                Dim ret As Decimal = MyBase.GetFieldDec(objFld, dt740_218.N3_E_ConDetrColumn.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(objColonna), objFld) Then MyBase.Item(objColonna) = objFld
                Return ret
            End Get
        End Property

        ''' <summary>
        ''' The N4 group follows the same pattern; no accessor here reads or writes any other
        ''' column, so the N values are stored independently of one another.
        ''' </summary>
        Public Property N4_E_ConIni() As Decimal
            Get
                Dim objColonna As DataColumn = dt740_218.N4_E_ConIniColumn
                Dim objFld As Object = MyBase.Item(objColonna)
                Dim ret As Decimal = MyBase.GetFieldDec(objFld, dt740_218.N4_E_ConIniColumn.ColumnName, False)
                If Not Object.Equals(MyBase.Item(objColonna), objFld) Then MyBase.Item(objColonna) = objFld
                Return ret
            End Get
            Set(ByVal Value As Decimal)
                Dim objColonna As DataColumn = dt740_218.N4_E_ConIniColumn
                Dim objFld As Object = MyBase.Item(objColonna)
                SetField(objFld, Value, dt740_218.N4_E_ConIniColumn.ColumnName)
                MyBase.Item(objColonna) = objFld
            End Set
        End Property

        Public ReadOnly Property N4_E_ConIni(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim objColonna As DataColumn = dt740_218.N4_E_ConIniColumn
                Dim objFld As Object = MyBase.Item(objColonna)
                Dim ret As Decimal = MyBase.GetFieldDec(objFld, dt740_218.N4_E_ConIniColumn.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(objColonna), objFld) Then MyBase.Item(objColonna) = objFld
                Return ret
            End Get
        End Property

        Public Property N4_E_ConFin() As Decimal
            Get
                Dim objColonna As DataColumn = dt740_218.N4_E_ConFinColumn
                Dim objFld As Object = MyBase.Item(objColonna)
                Dim ret As Decimal = MyBase.GetFieldDec(objFld, dt740_218.N4_E_ConFinColumn.ColumnName, False)
                If Not Object.Equals(MyBase.Item(objColonna), objFld) Then MyBase.Item(objColonna) = objFld
                Return ret
            End Get
            Set(ByVal Value As Decimal)
                Dim objColonna As DataColumn = dt740_218.N4_E_ConFinColumn
                Dim objFld As Object = MyBase.Item(objColonna)
                SetField(objFld, Value, dt740_218.N4_E_ConFinColumn.ColumnName)
                MyBase.Item(objColonna) = objFld
            End Set
        End Property

        Public ReadOnly Property N4_E_ConFin(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim objColonna As DataColumn = dt740_218.N4_E_ConFinColumn
                Dim objFld As Object = MyBase.Item(objColonna)
                Dim ret As Decimal = MyBase.GetFieldDec(objFld, dt740_218.N4_E_ConFinColumn.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(objColonna), objFld) Then MyBase.Item(objColonna) = objFld
                Return ret
            End Get
        End Property

        Public Property N4_E_ConDetr() As Decimal
            Get
                Dim objColonna As DataColumn = dt740_218.N4_E_ConDetrColumn
                Dim objFld As Object = MyBase.Item(objColonna)
                Dim ret As Decimal = MyBase.GetFieldDec(objFld, dt740_218.N4_E_ConDetrColumn.ColumnName, False)
                If Not Object.Equals(MyBase.Item(objColonna), objFld) Then MyBase.Item(objColonna) = objFld
                Return ret
            End Get
            Set(ByVal Value As Decimal)
                Dim objColonna As DataColumn = dt740_218.N4_E_ConDetrColumn
                Dim objFld As Object = MyBase.Item(objColonna)
                SetField(objFld, Value, dt740_218.N4_E_ConDetrColumn.ColumnName)
                MyBase.Item(objColonna) = objFld
            End Set
        End Property

        Public ReadOnly Property N4_E_ConDetr(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim objColonna As DataColumn = dt740_218.N4_E_ConDetrColumn
                Dim objFld As Object = MyBase.Item(objColonna)
                Dim ret As Decimal = MyBase.GetFieldDec(objFld, dt740_218.N4_E_ConDetrColumn.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(objColonna), objFld) Then MyBase.Item(objColonna) = objFld
                Return ret
            End Get
        End Property

        ''' <summary>
        ''' DetrArt12 has the same read/write property and Boolean overload as the N columns, with
        ''' no cross-column computation in the row.
        ''' </summary>
        Public Property DetrArt12() As Decimal
            Get
                Dim objColonna As DataColumn = dt740_218.DetrArt12Column
                Dim objFld As Object = MyBase.Item(objColonna)
                Dim ret As Decimal = MyBase.GetFieldDec(objFld, dt740_218.DetrArt12Column.ColumnName, False)
                If Not Object.Equals(MyBase.Item(objColonna), objFld) Then MyBase.Item(objColonna) = objFld
                Return ret
            End Get
            Set(ByVal Value As Decimal)
                Dim objColonna As DataColumn = dt740_218.DetrArt12Column
                Dim objFld As Object = MyBase.Item(objColonna)
                SetField(objFld, Value, dt740_218.DetrArt12Column.ColumnName)
                MyBase.Item(objColonna) = objFld
            End Set
        End Property

        ''' <summary>
        ''' The overload passes bolNegative through to GetFieldDec unchanged, for example
        ''' DetrArt12(True) versus DetrArt12(False) differ only in that argument.
        ''' </summary>
        Public ReadOnly Property DetrArt12(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim objColonna As DataColumn = dt740_218.DetrArt12Column
                Dim objFld As Object = MyBase.Item(objColonna)
                Dim ret As Decimal = MyBase.GetFieldDec(objFld, dt740_218.DetrArt12Column.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(objColonna), objFld) Then MyBase.Item(objColonna) = objFld
                Return ret
            End Get
        End Property

        ''' <summary>
        ''' The R1 to R5 groups repeat the decimal accessor pattern for their Ini, Fin and third
        ''' columns.
        ''' </summary>
        Public Property R1_AumConDetraIni() As Decimal
            Get
                Dim objColonna As DataColumn = dt740_218.R1_AumConDetraIniColumn
                Dim objFld As Object = MyBase.Item(objColonna)
                Dim ret As Decimal = MyBase.GetFieldDec(objFld, dt740_218.R1_AumConDetraIniColumn.ColumnName, False)
                If Not Object.Equals(MyBase.Item(objColonna), objFld) Then MyBase.Item(objColonna) = objFld
                Return ret
            End Get
            Set(ByVal Value As Decimal)
                Dim objColonna As DataColumn = dt740_218.R1_AumConDetraIniColumn
                Dim objFld As Object = MyBase.Item(objColonna)
                SetField(objFld, Value, dt740_218.R1_AumConDetraIniColumn.ColumnName)
                MyBase.Item(objColonna) = objFld
            End Set
        End Property

        ''' <summary>
        ''' As with the N groups, the overload only changes the Boolean passed to GetFieldDec.
        ''' </summary>
        Public ReadOnly Property R1_AumConDetraIni(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim objColonna As DataColumn = dt740_218.R1_AumConDetraIniColumn
                Dim objFld As Object = MyBase.Item(objColonna)
                Dim ret As Decimal = MyBase.GetFieldDec(objFld, dt740_218.R1_AumConDetraIniColumn.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(objColonna), objFld) Then MyBase.Item(objColonna) = objFld
                Return ret
            End Get
        End Property

        Public Property R1_AumConDetraFin() As Decimal
            Get
                Dim objColonna As DataColumn = dt740_218.R1_AumConDetraFinColumn
                Dim objFld As Object = MyBase.Item(objColonna)
                Dim ret As Decimal = MyBase.GetFieldDec(objFld, dt740_218.R1_AumConDetraFinColumn.ColumnName, False)
                If Not Object.Equals(MyBase.Item(objColonna), objFld) Then MyBase.Item(objColonna) = objFld
                Return ret
            End Get
            Set(ByVal Value As Decimal)
                Dim objColonna As DataColumn = dt740_218.R1_AumConDetraFinColumn
                Dim objFld As Object = MyBase.Item(objColonna)
                SetField(objFld, Value, dt740_218.R1_AumConDetraFinColumn.ColumnName)
                MyBase.Item(objColonna) = objFld
            End Set
        End Property

        Public ReadOnly Property R1_AumConDetraFin(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim objColonna As DataColumn = dt740_218.R1_AumConDetraFinColumn
                Dim objFld As Object = MyBase.Item(objColonna)
                Dim ret As Decimal = MyBase.GetFieldDec(objFld, dt740_218.R1_AumConDetraFinColumn.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(objColonna), objFld) Then MyBase.Item(objColonna) = objFld
                Return ret
            End Get
        End Property

        ''' <summary>
        ''' R1_AumConDetra is stored independently of R1_AumConDetraIni and R1_AumConDetraFin; the
        ''' row neither derives it from them nor checks it against them.
        ''' </summary>
        Public Property R1_AumConDetra() As Decimal
            Get
                Dim objColonna As DataColumn = dt740_218.R1_AumConDetraColumn
                Dim objFld As Object = MyBase.Item(objColonna)
                Dim ret As Decimal = MyBase.GetFieldDec(objFld, dt740_218.R1_AumConDetraColumn.ColumnName, False)
                If Not Object.Equals(MyBase.Item(objColonna), objFld) Then MyBase.Item(objColonna) = objFld
                Return ret
            End Get
            Set(ByVal Value As Decimal)
                Dim objColonna As DataColumn = dt740_218.R1_AumConDetraColumn
                Dim objFld As Object = MyBase.Item(objColonna)
                SetField(objFld, Value, dt740_218.R1_AumConDetraColumn.ColumnName)
                MyBase.Item(objColonna) = objFld
            End Set
        End Property

        Public ReadOnly Property R1_AumConDetra(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim objColonna As DataColumn = dt740_218.R1_AumConDetraColumn
                Dim objFld As Object = MyBase.Item(objColonna)
                Dim ret As Decimal = MyBase.GetFieldDec(objFld, dt740_218.R1_AumConDetraColumn.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(objColonna), objFld) Then MyBase.Item(objColonna) = objFld
                Return ret
            End Get
        End Property

        ''' <summary>
        ''' The R2 accessors mirror R1, bound to the R2 columns.
        ''' </summary>
        Public Property R2_AumConDetraIni() As Decimal
            Get
                Dim objColonna As DataColumn = dt740_218.R2_AumConDetraIniColumn
                Dim objFld As Object = MyBase.Item(objColonna)
                Dim ret As Decimal = MyBase.GetFieldDec(objFld, dt740_218.R2_AumConDetraIniColumn.ColumnName, False)
                If Not Object.Equals(MyBase.Item(objColonna), objFld) Then MyBase.Item(objColonna) = objFld
                Return ret
            End Get
            Set(ByVal Value As Decimal)
                Dim objColonna As DataColumn = dt740_218.R2_AumConDetraIniColumn
                Dim objFld As Object = MyBase.Item(objColonna)
                SetField(objFld, Value, dt740_218.R2_AumConDetraIniColumn.ColumnName)
                MyBase.Item(objColonna) = objFld
            End Set
        End Property

        Public ReadOnly Property R2_AumConDetraIni(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim objColonna As DataColumn = dt740_218.R2_AumConDetraIniColumn
                Dim objFld As Object = MyBase.Item(objColonna)
                Dim ret As Decimal = MyBase.GetFieldDec(objFld, dt740_218.R2_AumConDetraIniColumn.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(objColonna), objFld) Then MyBase.Item(objColonna) = objFld
                Return ret
            End Get
        End Property

        Public Property R2_AumConDetraFin() As Decimal
            Get
                Dim objColonna As DataColumn = dt740_218.R2_AumConDetraFinColumn
                Dim objFld As Object = MyBase.Item(objColonna)
                Dim ret As Decimal = MyBase.GetFieldDec(objFld, dt740_218.R2_AumConDetraFinColumn.ColumnName, False)
                If Not Object.Equals(MyBase.Item(objColonna), objFld) Then MyBase.Item(objColonna) = objFld
                Return ret
            End Get
            Set(ByVal Value As Decimal)
                Dim objColonna As DataColumn = dt740_218.R2_AumConDetraFinColumn
                Dim objFld As Object = MyBase.Item(objColonna)
                SetField(objFld, Value, dt740_218.R2_AumConDetraFinColumn.ColumnName)
                MyBase.Item(objColonna) = objFld
            End Set
        End Property

        Public ReadOnly Property R2_AumConDetraFin(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim objColonna As DataColumn = dt740_218.R2_AumConDetraFinColumn
                Dim objFld As Object = MyBase.Item(objColonna)
                Dim ret As Decimal = MyBase.GetFieldDec(objFld, dt740_218.R2_AumConDetraFinColumn.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(objColonna), objFld) Then MyBase.Item(objColonna) = objFld
                Return ret
            End Get
        End Property

        Public Property R2_AumConDetra() As Decimal
            Get
                Dim objColonna As DataColumn = dt740_218.R2_AumConDetraColumn
                Dim objFld As Object = MyBase.Item(objColonna)
                Dim ret As Decimal = MyBase.GetFieldDec(objFld, dt740_218.R2_AumConDetraColumn.ColumnName, False)
                If Not Object.Equals(MyBase.Item(objColonna), objFld) Then MyBase.Item(objColonna) = objFld
                Return ret
            End Get
            Set(ByVal Value As Decimal)
                Dim objColonna As DataColumn = dt740_218.R2_AumConDetraColumn
                Dim objFld As Object = MyBase.Item(objColonna)
                SetField(objFld, Value, dt740_218.R2_AumConDetraColumn.ColumnName)
                MyBase.Item(objColonna) = objFld
            End Set
        End Property

        Public ReadOnly Property R2_AumConDetra(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim objColonna As DataColumn = dt740_218.R2_AumConDetraColumn
                Dim objFld As Object = MyBase.Item(objColonna)
                Dim ret As Decimal = MyBase.GetFieldDec(objFld, dt740_218.R2_AumConDetraColumn.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(objColonna), objFld) Then MyBase.Item(objColonna) = objFld
                Return ret
            End Get
        End Property

        ''' <summary>
        ''' The R3 accessors mirror R1, bound to the R3 columns.
        ''' </summary>
        Public Property R3_AumConDetraIni() As Decimal
            Get
                Dim objColonna As DataColumn = dt740_218.R3_AumConDetraIniColumn
                Dim objFld As Object = MyBase.Item(objColonna)
                Dim ret As Decimal = MyBase.GetFieldDec(objFld, dt740_218.R3_AumConDetraIniColumn.ColumnName, False)
                If Not Object.Equals(MyBase.Item(objColonna), objFld) Then MyBase.Item(objColonna) = objFld
                Return ret
            End Get
            Set(ByVal Value As Decimal)
                Dim objColonna As DataColumn = dt740_218.R3_AumConDetraIniColumn
                Dim objFld As Object = MyBase.Item(objColonna)
                SetField(objFld, Value, dt740_218.R3_AumConDetraIniColumn.ColumnName)
                MyBase.Item(objColonna) = objFld
            End Set
        End Property

        Public ReadOnly Property R3_AumConDetraIni(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim objColonna As DataColumn = dt740_218.R3_AumConDetraIniColumn
                Dim objFld As Object = MyBase.Item(objColonna)
                Dim ret As Decimal = MyBase.GetFieldDec(objFld, dt740_218.R3_AumConDetraIniColumn.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(objColonna), objFld) Then MyBase.Item(objColonna) = objFld
                Return ret
            End Get
        End Property

        Public Property R3_AumConDetraFin() As Decimal
            Get
                Dim objColonna As DataColumn = dt740_218.R3_AumConDetraFinColumn
                Dim objFld As Object = MyBase.Item(objColonna)
                Dim ret As Decimal = MyBase.GetFieldDec(objFld, dt740_218.R3_AumConDetraFinColumn.ColumnName, False)
                If Not Object.Equals(MyBase.Item(objColonna), objFld) Then MyBase.Item(objColonna) = objFld
                Return ret
            End Get
            Set(ByVal Value As Decimal)
                Dim objColonna As DataColumn = dt740_218.R3_AumConDetraFinColumn
                Dim objFld As Object = MyBase.Item(objColonna)
                SetField(objFld, Value, dt740_218.R3_AumConDetraFinColumn.ColumnName)
                MyBase.Item(objColonna) = objFld
            End Set
        End Property

        Public ReadOnly Property R3_AumConDetraFin(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim objColonna As DataColumn = dt740_218.R3_AumConDetraFinColumn
                Dim objFld As Object = MyBase.Item(objColonna)
                Dim ret As Decimal = MyBase.GetFieldDec(objFld, dt740_218.R3_AumConDetraFinColumn.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(objColonna), objFld) Then MyBase.Item(objColonna) = objFld
                Return ret
            End Get
        End Property

        Public Property R3_AumConDetra() As Decimal
            Get
                Dim objColonna As DataColumn = dt740_218.R3_AumConDetraColumn
                Dim objFld As Object = MyBase.Item(objColonna)
                Dim ret As Decimal = MyBase.GetFieldDec(objFld, dt740_218.R3_AumConDetraColumn.ColumnName, False)
                If Not Object.Equals(MyBase.Item(objColonna), objFld) Then MyBase.Item(objColonna) = objFld
                Return ret
            End Get
            Set(ByVal Value As Decimal)
                Dim objColonna As DataColumn = dt740_218.R3_AumConDetraColumn
                Dim objFld As Object = MyBase.Item(objColonna)
                SetField(objFld, Value, dt740_218.R3_AumConDetraColumn.ColumnName)
                MyBase.Item(objColonna) = objFld
            End Set
        End Property

        Public ReadOnly Property R3_AumConDetra(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim objColonna As DataColumn = dt740_218.R3_AumConDetraColumn
                Dim objFld As Object = MyBase.Item(objColonna)
                Dim ret As Decimal = MyBase.GetFieldDec(objFld, dt740_218.R3_AumConDetraColumn.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(objColonna), objFld) Then MyBase.Item(objColonna) = objFld
                Return ret
            End Get
        End Property

        ''' <summary>
        ''' The R4 accessors mirror R1, bound to the R4 columns.
        ''' </summary>
        Public Property R4_AumConDetraIni() As Decimal
            Get
                Dim objColonna As DataColumn = dt740_218.R4_AumConDetraIniColumn
                Dim objFld As Object = MyBase.Item(objColonna)
                Dim ret As Decimal = MyBase.GetFieldDec(objFld, dt740_218.R4_AumConDetraIniColumn.ColumnName, False)
                If Not Object.Equals(MyBase.Item(objColonna), objFld) Then MyBase.Item(objColonna) = objFld
                Return ret
            End Get
            Set(ByVal Value As Decimal)
                Dim objColonna As DataColumn = dt740_218.R4_AumConDetraIniColumn
                Dim objFld As Object = MyBase.Item(objColonna)
                SetField(objFld, Value, dt740_218.R4_AumConDetraIniColumn.ColumnName)
                MyBase.Item(objColonna) = objFld
            End Set
        End Property

        Public ReadOnly Property R4_AumConDetraIni(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim objColonna As DataColumn = dt740_218.R4_AumConDetraIniColumn
                Dim objFld As Object = MyBase.Item(objColonna)
                Dim ret As Decimal = MyBase.GetFieldDec(objFld, dt740_218.R4_AumConDetraIniColumn.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(objColonna), objFld) Then MyBase.Item(objColonna) = objFld
                Return ret
            End Get
        End Property

        Public Property R4_AumConDetraFin() As Decimal
            Get
                Dim objColonna As DataColumn = dt740_218.R4_AumConDetraFinColumn
                Dim objFld As Object = MyBase.Item(objColonna)
                Dim ret As Decimal = MyBase.GetFieldDec(objFld, dt740_218.R4_AumConDetraFinColumn.ColumnName, False)
                If Not Object.Equals(MyBase.Item(objColonna), objFld) Then MyBase.Item(objColonna) = objFld
                Return ret
            End Get
            Set(ByVal Value As Decimal)
                Dim objColonna As DataColumn = dt740_218.R4_AumConDetraFinColumn
                Dim objFld As Object = MyBase.Item(objColonna)
                SetField(objFld, Value, dt740_218.R4_AumConDetraFinColumn.ColumnName)
                MyBase.Item(objColonna) = objFld
            End Set
        End Property

        Public ReadOnly Property R4_AumConDetraFin(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim objColonna As DataColumn = dt740_218.R4_AumConDetraFinColumn
                Dim objFld As Object = MyBase.Item(objColonna)
                Dim ret As Decimal = MyBase.GetFieldDec(objFld, dt740_218.R4_AumConDetraFinColumn.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(objColonna), objFld) Then MyBase.Item(objColonna) = objFld
                Return ret
            End Get
        End Property

        Public Property R4_AumConDetra() As Decimal
            Get
                Dim objColonna As DataColumn = dt740_218.R4_AumConDetraColumn
                Dim objFld As Object = MyBase.Item(objColonna)
                Dim ret As Decimal = MyBase.GetFieldDec(objFld, dt740_218.R4_AumConDetraColumn.ColumnName, False)
                If Not Object.Equals(MyBase.Item(objColonna), objFld) Then MyBase.Item(objColonna) = objFld
                Return ret
            End Get
            Set(ByVal Value As Decimal)
                Dim objColonna As DataColumn = dt740_218.R4_AumConDetraColumn
                Dim objFld As Object = MyBase.Item(objColonna)
                SetField(objFld, Value, dt740_218.R4_AumConDetraColumn.ColumnName)
                MyBase.Item(objColonna) = objFld
            End Set
        End Property

        Public ReadOnly Property R4_AumConDetra(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim objColonna As DataColumn = dt740_218.R4_AumConDetraColumn
                Dim objFld As Object = MyBase.Item(objColonna)
                Dim ret As Decimal = MyBase.GetFieldDec(objFld, dt740_218.R4_AumConDetraColumn.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(objColonna), objFld) Then MyBase.Item(objColonna) = objFld
                Return ret
            End Get
        End Property

        ''' <summary>
        ''' The R5 accessors mirror R1 and are the last group of triples in the row.
        ''' </summary>
        Public Property R5_AumConDetraIni() As Decimal
            Get
                Dim objColonna As DataColumn = dt740_218.R5_AumConDetraIniColumn
                Dim objFld As Object = MyBase.Item(objColonna)
                Dim ret As Decimal = MyBase.GetFieldDec(objFld, dt740_218.R5_AumConDetraIniColumn.ColumnName, False)
                If Not Object.Equals(MyBase.Item(objColonna), objFld) Then MyBase.Item(objColonna) = objFld
                Return ret
            End Get
            Set(ByVal Value As Decimal)
                Dim objColonna As DataColumn = dt740_218.R5_AumConDetraIniColumn
                Dim objFld As Object = MyBase.Item(objColonna)
                SetField(objFld, Value, dt740_218.R5_AumConDetraIniColumn.ColumnName)
                MyBase.Item(objColonna) = objFld
            End Set
        End Property

        Public ReadOnly Property R5_AumConDetraIni(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim objColonna As DataColumn = dt740_218.R5_AumConDetraIniColumn
                Dim objFld As Object = MyBase.Item(objColonna)
                Dim ret As Decimal = MyBase.GetFieldDec(objFld, dt740_218.R5_AumConDetraIniColumn.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(objColonna), objFld) Then MyBase.Item(objColonna) = objFld
                Return ret
            End Get
        End Property

        Public Property R5_AumConDetraFin() As Decimal
            Get
                Dim objColonna As DataColumn = dt740_218.R5_AumConDetraFinColumn
                Dim objFld As Object = MyBase.Item(objColonna)
                Dim ret As Decimal = MyBase.GetFieldDec(objFld, dt740_218.R5_AumConDetraFinColumn.ColumnName, False)
                If Not Object.Equals(MyBase.Item(objColonna), objFld) Then MyBase.Item(objColonna) = objFld
                Return ret
            End Get
            Set(ByVal Value As Decimal)
                Dim objColonna As DataColumn = dt740_218.R5_AumConDetraFinColumn
                Dim objFld As Object = MyBase.Item(objColonna)
                SetField(objFld, Value, dt740_218.R5_AumConDetraFinColumn.ColumnName)
                MyBase.Item(objColonna) = objFld
            End Set
        End Property

        Public ReadOnly Property R5_AumConDetraFin(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim objColonna As DataColumn = dt740_218.R5_AumConDetraFinColumn
                Dim objFld As Object = MyBase.Item(objColonna)
                Dim ret As Decimal = MyBase.GetFieldDec(objFld, dt740_218.R5_AumConDetraFinColumn.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(objColonna), objFld) Then MyBase.Item(objColonna) = objFld
                Return ret
            End Get
        End Property

        Public Property R5_AumConDetra() As Decimal
            Get
                Dim objColonna As DataColumn = dt740_218.R5_AumConDetraColumn
                Dim objFld As Object = MyBase.Item(objColonna)
                Dim ret As Decimal = MyBase.GetFieldDec(objFld, dt740_218.R5_AumConDetraColumn.ColumnName, False)
                If Not Object.Equals(MyBase.Item(objColonna), objFld) Then MyBase.Item(objColonna) = objFld
                Return ret
            End Get
            Set(ByVal Value As Decimal)
                Dim objColonna As DataColumn = dt740_218.R5_AumConDetraColumn
                Dim objFld As Object = MyBase.Item(objColonna)
                SetField(objFld, Value, dt740_218.R5_AumConDetraColumn.ColumnName)
                MyBase.Item(objColonna) = objFld
            End Set
        End Property

        Public ReadOnly Property R5_AumConDetra(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim objColonna As DataColumn = dt740_218.R5_AumConDetraColumn
                Dim objFld As Object = MyBase.Item(objColonna)
                Dim ret As Decimal = MyBase.GetFieldDec(objFld, dt740_218.R5_AumConDetraColumn.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(objColonna), objFld) Then MyBase.Item(objColonna) = objFld
                Return ret
            End Get
        End Property

        ''' <summary>
        ''' DetraAltriFamCar uses the same decimal pair of accessors as the groups above.
        ''' </summary>
        Public Property DetraAltriFamCar() As Decimal
            Get
                Dim objColonna As DataColumn = dt740_218.DetraAltriFamCarColumn
                Dim objFld As Object = MyBase.Item(objColonna)
                Dim ret As Decimal = MyBase.GetFieldDec(objFld, dt740_218.DetraAltriFamCarColumn.ColumnName, False)
                If Not Object.Equals(MyBase.Item(objColonna), objFld) Then MyBase.Item(objColonna) = objFld
                Return ret
            End Get
            Set(ByVal Value As Decimal)
                Dim objColonna As DataColumn = dt740_218.DetraAltriFamCarColumn
                Dim objFld As Object = MyBase.Item(objColonna)
                SetField(objFld, Value, dt740_218.DetraAltriFamCarColumn.ColumnName)
                MyBase.Item(objColonna) = objFld
            End Set
        End Property

        Public ReadOnly Property DetraAltriFamCar(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim objColonna As DataColumn = dt740_218.DetraAltriFamCarColumn
                Dim objFld As Object = MyBase.Item(objColonna)
                Dim ret As Decimal = MyBase.GetFieldDec(objFld, dt740_218.DetraAltriFamCarColumn.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(objColonna), objFld) Then MyBase.Item(objColonna) = objFld
                Return ret
            End Get
        End Property

        ''' <summary>
        ''' DedFigli21Anni is the last decimal column and follows the same accessor pattern.
        ''' </summary>
        Public Property DedFigli21Anni() As Decimal
            Get
                Dim objColonna As DataColumn = dt740_218.DedFigli21AnniColumn
                Dim objFld As Object = MyBase.Item(objColonna)
                Dim ret As Decimal = MyBase.GetFieldDec(objFld, dt740_218.DedFigli21AnniColumn.ColumnName, False)
                If Not Object.Equals(MyBase.Item(objColonna), objFld) Then MyBase.Item(objColonna) = objFld
                Return ret
            End Get
            Set(ByVal Value As Decimal)
                Dim objColonna As DataColumn = dt740_218.DedFigli21AnniColumn
                Dim objFld As Object = MyBase.Item(objColonna)
                SetField(objFld, Value, dt740_218.DedFigli21AnniColumn.ColumnName)
                MyBase.Item(objColonna) = objFld
            End Set
        End Property

        Public ReadOnly Property DedFigli21Anni(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim objColonna As DataColumn = dt740_218.DedFigli21AnniColumn
                Dim objFld As Object = MyBase.Item(objColonna)
                Dim ret As Decimal = MyBase.GetFieldDec(objFld, dt740_218.DedFigli21AnniColumn.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(objColonna), objFld) Then MyBase.Item(objColonna) = objFld
                Return ret
            End Get
        End Property

        ''' <summary>
        ''' Sys_Identity has a single read/write property with no Boolean overload, since
        ''' GetFieldInt takes no third argument.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Dim objColonna As DataColumn = dt740_218.Sys_IdentityColumn
                Dim objFld As Object = MyBase.Item(objColonna)
                ' The column refuses nulls and numbers itself, so any row created through NewRow
                ' already holds a number when this getter reads it.
                Dim ret As Integer = MyBase.GetFieldInt(objFld, dt740_218.Sys_IdentityColumn.ColumnName)
                If Not Object.Equals(MyBase.Item(objColonna), objFld) Then MyBase.Item(objColonna) = objFld
                Return ret
            End Get
            Set(ByVal Value As Integer)
                ' Writing here replaces the number the counter assigned; a DBNull stored at the
                ' final assignment raises NoNullAllowedException, and nothing here prevents two
                ' rows from ending up with the same Sys_Identity.
                Dim objColonna As DataColumn = dt740_218.Sys_IdentityColumn
                Dim objFld As Object = MyBase.Item(objColonna)
                SetField(objFld, Value, dt740_218.Sys_IdentityColumn.ColumnName)
                ' As in the other setters, the value stored is objFld after SetField, and the
                ' assignment raises the column change events.
                MyBase.Item(objColonna) = objFld
            End Set
        End Property

    End Class

End Class
