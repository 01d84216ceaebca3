' Defines a typed DataSet with one table, 740_679. Its typed table class builds the columns, a
' five-column unique key and the typed row class, and its row class exposes each column as a
' property that goes through the DataRowBase helpers. The set and the table cache references
' (dt740_679 and the dc fields), and InitVars must rebind them whenever Tables or Columns are
' rebuilt, as after deserialization or Clone. A new set builds its schema through InitClass, while
' a deserialized one rebuilds it from the XmlSchema entry and merges it in. Option Strict Off lets
' the results of MyBase.Clone be assigned to the typed variables without an explicit cast.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports Bridator.Framework.Base.Serv_DefBase

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Serializable(), _
System.Diagnostics.DebuggerStepThrough()> _
Public Class ds740_679
    Inherits DataSetBase

    ''' <summary>
    ''' Cached reference to the single typed table. The _740_679 property returns this field, so
    ''' InitVars must refresh it whenever Tables is rebuilt, or it would point at a table that is no
    ''' longer in the set.
    ''' </summary>
    Private dt740_679 As _740_679DataTable

#Region " Costruttori "

    ''' <summary>
    ''' Builds a fresh schema with no rows: one empty 740_679 table with all its columns and the
    ''' unique key.
    ''' </summary>
    Public Sub New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization constructor. It takes the XmlSchema string from the serialization info and,
    ''' when present, rebuilds the schema from it instead of from InitClass. In both cases
    ''' GetSerializationData then loads the serialized content into the set.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If Not strSchema Is Nothing Then
            Dim ds As New DataSet()
            ' The schema is read into a scratch DataSet first, so that its table, name and
            ' constraint setting can be copied into this typed set.
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))

            ' The typed table is created from the scratch table only to carry its name; that
            ' constructor adds no columns, so the columns arrive through the Merge below. If the
            ' schema has no 740_679 table, nothing is added and InitVars later leaves dt740_679 as
            ' Nothing.
            If (Not ds.Tables("740_679") Is Nothing) Then Tables.Add(New _740_679DataTable(ds.Tables("740_679")))

            DataSetName = ds.DataSetName
            EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add brings in the columns and constraints that the scratch
            ' schema has and the typed table lacks, which is how the typed table gets its columns
            ' on this path.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Must run after Merge, because the column lookups in the table's InitVars find
            ' nothing until the merged columns exist.
            InitVars()
        Else
            InitClass()
        End If
        GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Rebinds dt740_679 to the table now named 740_679 in Tables and lets that table rebind its
    ''' column fields. The cast requires that table to be a _740_679DataTable; a plain DataTable of
    ''' that name raises InvalidCastException. With no such table the field becomes Nothing and the
    ''' table step is skipped.
    ''' </summary>
    Friend Sub InitVars()

        dt740_679 = CType(Tables("740_679"), _740_679DataTable)
        If Not dt740_679 Is Nothing Then dt740_679.InitVars()

    End Sub

    Private Sub InitClass()

        ' Page Data
        Me.DataSetName = "ds740_679"
        ' With constraints enforced, the Uqc740_679 key and the non-null columns are checked each
        ' time a row is added or changed.
        Me.EnforceConstraints = True
        '====================
        ' Table _740_679
        '====================
        Me.dt740_679 = New _740_679DataTable()

        Tables.Add(Me.dt740_679)
        '====================

    End Sub

    ''' <summary>
    ''' Returning False here and in ShouldSerializeRelations tells the DataSet base not to persist
    ''' the Tables and Relations collections as properties. On the deserialization path the tables
    ''' are rebuilt from the XmlSchema entry instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Returns the first table whose runtime type is exactly objtype, because the test is Type
    ''' equality and not assignability. For example, GetType(_740_679DataTable) returns the one
    ''' table here, while GetType(DataTableBase) returns Nothing. A matched table whose type is not
    ''' a DataTableBase would fail the CType cast.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase

        Dim dt As System.Data.DataTable
        For Each dt In Tables
            If Object.Equals(dt.GetType, objtype) Then Return CType(dt, DataTableBase)
        Next

        Return Nothing

    End Function

#End Region


    Public ReadOnly Property _740_679() As _740_679DataTable
        Get
            ' Returns the cached field rather than looking in Tables, so it reflects the table as
            ' of the last InitClass or InitVars.
            Return Me.dt740_679
        End Get
    End Property

    ''' <summary>
    ''' The base Clone gives the copy new table objects and no rows, so the copy's dt740_679 does
    ''' not point at its own table until InitVars runs on it. The assignment to the typed variable
    ''' relies on Option Strict Off and on the copy being a ds740_679.
    ''' </summary>
    Public Overrides Function Clone() As System.Data.DataSet
        ' Clonazione per getNuovaChiave
        Dim dscln As ds740_679 = MyBase.Clone()
        dscln.InitVars()
        Return dscln
    End Function


    ''' <summary>
    ''' Typed table: it creates and names the columns and keeps a DataColumn field for each, so row
    ''' properties avoid name lookups. It also sets the five-column primary key used by FindByKey
    ''' and implements IEnumerable over its rows.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_679DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable


        ''' <summary>
        ''' These fields are set either by InitClass, which creates the columns, or by InitVars,
        ''' which looks them up by name; every row property reads through them.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcCalc_M As DataColumn
        Private dcCalc_M4Ivs As DataColumn
        Private dcM4Ivs_Rip As DataColumn
        Private dcM4Ivs As DataColumn
        Private dcM4Altre As DataColumn
        Private dcM4c1 As DataColumn
        Private dcM4c2 As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn


#Region " Costruttori "

        ''' <summary>
        ''' Standard constructor: builds every column and the key through InitClass, then sets the
        ''' DataTableBase properties, which are repeated unchanged in the other constructor.
        ''' </summary>
        Friend Sub New()

            MyBase.New("740_679")
            InitClass()
            Me.NomeDatabase = "TELROTRO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"

        End Sub

        ''' <summary>
        ''' Takes only the name from table and creates no columns. The caller must supply the
        ''' columns (the dataset does so through Merge) and then call InitVars before any row
        ''' property is used.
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
        ''' Looks each column up by name. A name missing from Columns leaves its field Nothing, so
        ''' the matching Column property returns Nothing and the row property fails.
        ''' </summary>
        Friend Sub InitVars()


            dcFLAG = Columns("FLAG")
            dcDatVar = Columns("DatVar")
            dcOraVar = Columns("OraVar")
            dcFlagEdit = Columns("FlagEdit")
            dcChiavePadreDic = Columns("ChiavePadreDic")
            dcChiavePadreCustom = Columns("ChiavePadreCustom")
            dcChiaveCustom = Columns("ChiaveCustom")
            dcCalc_M = Columns("Calc_M")
            dcCalc_M4Ivs = Columns("Calc_M4Ivs")
            dcM4Ivs_Rip = Columns("M4Ivs_Rip")
            dcM4Ivs = Columns("M4Ivs")
            dcM4Altre = Columns("M4Altre")
            dcM4c1 = Columns("M4c1")
            dcM4c2 = Columns("M4c2")
            dcSys_NumArc = Columns("Sys_NumArc")
            dcSys_Identity = Columns("Sys_Identity")
            dcSys_NumDic = Columns("Sys_NumDic")

        End Sub

        ''' <summary>
        ''' Column order, types and lengths define the schema. DataColumn enforces MaxLength on the
        ''' string columns when a value is stored: DatVar takes up to 6 characters, and a
        ''' 7-character value raises ArgumentException. The final constraint makes ChiavePadreDic,
        ''' ChiavePadreCustom, ChiaveCustom, Sys_NumArc and Sys_Identity a unique key flagged as
        ''' primary, so they become the table's PrimaryKey and any duplicate combination raises
        ''' ConstraintException.
        ''' </summary>
        Private Sub InitClass()

            ' FLAG
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFLAG.MaxLength = 1
            Columns.Add(dcFLAG)
            ' DatVar
            dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDatVar.MaxLength = 6
            Columns.Add(dcDatVar)
            ' OraVar
            dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            Columns.Add(dcOraVar)
            'FlagEdit
            dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            Columns.Add(dcFlagEdit)
            ' ChiavePadre
            dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreDic.MaxLength = 4
            ' The PK entry is only metadata on the column. The key actually enforced is
            ' Uqc740_679, which also includes Sys_NumArc and Sys_Identity.
            dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiavePadreDic)
            ' ChiavePadre
            dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreCustom.MaxLength = 3
            dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiavePadreCustom)
            ' Chiave
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiaveCustom)


            ' Calc_M
            dcCalc_M = New DataColumn("Calc_M", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCalc_M)
            ' Calc_M4Ivs
            dcCalc_M4Ivs = New DataColumn("Calc_M4Ivs", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCalc_M4Ivs)
            'M4Ivs_Rip
            dcM4Ivs_Rip = New DataColumn("M4Ivs_Rip", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcM4Ivs_Rip)
            'M4Ivs
            dcM4Ivs = New DataColumn("M4Ivs", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcM4Ivs)
            'M4Altre
            dcM4Altre = New DataColumn("M4Altre", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcM4Altre)
            'M4c1
            dcM4c1 = New DataColumn("M4c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcM4c1)
            'M4c2
            dcM4c2 = New DataColumn("M4c2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcM4c2.MaxLength = 1
            Columns.Add(dcM4c2)
            ' Sys_NumArc 
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3 ' come chiave!!
            Columns.Add(dcSys_NumArc)
            ' Sys_Identity
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' The table numbers Sys_Identity itself: with seed 1 and step 1, new rows receive 1,
            ' 2, 3 and so on, which keeps the five-part key distinct among rows it numbers.
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Columns.Add(dcSys_Identity)
            ' Sys_NumDic 
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' No default value is set, so a row added without a Sys_NumDic value is rejected with
            ' NoNullAllowedException.
            dcSys_NumDic.AllowDBNull = False
            Columns.Add(dcSys_NumDic)

            ' Constraint
            Constraints.Add(New Data.UniqueConstraint("Uqc740_679", New DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcSys_NumArc, Me.dcSys_Identity}, True))
        End Sub

        ''' <summary>
        ''' The column accessors return the cached fields, so they reflect the last InitClass or
        ''' InitVars; the row properties use them to reach their cells.
        ''' </summary>
        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                Return dcFLAG
            End Get
        End Property

        Public ReadOnly Property DatVarColumn() As DataColumn
            Get
                Return dcDatVar
            End Get
        End Property

        Public ReadOnly Property OraVarColumn() As DataColumn
            Get
                Return dcOraVar
            End Get
        End Property

        Public ReadOnly Property FlagEditColumn() As DataColumn
            Get
                Return dcFlagEdit
            End Get
        End Property

        Public ReadOnly Property ChiavePadreDicColumn() As DataColumn
            Get
                Return dcChiavePadreDic
            End Get
        End Property

        Public ReadOnly Property ChiavePadreCustomColumn() As DataColumn
            Get
                Return dcChiavePadreCustom
            End Get
        End Property
        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return dcChiaveCustom
            End Get
        End Property

        Public ReadOnly Property Calc_MColumn() As DataColumn
            Get
                Return dcCalc_M
            End Get
        End Property

        Public ReadOnly Property Calc_M4IvsColumn() As DataColumn
            Get
                Return dcCalc_M4Ivs
            End Get
        End Property

        Public ReadOnly Property M4Ivs_RipColumn() As DataColumn
            Get
                Return dcM4Ivs_Rip
            End Get
        End Property

        Public ReadOnly Property M4IvsColumn() As DataColumn
            Get
                Return dcM4Ivs
            End Get
        End Property

        Public ReadOnly Property M4AltreColumn() As DataColumn
            Get
                Return dcM4Altre
            End Get
        End Property

        Public ReadOnly Property M4c1Column() As DataColumn
            Get
                Return dcM4c1
            End Get
        End Property

        Public ReadOnly Property M4c2Column() As DataColumn
            Get
                Return dcM4c2
            End Get
        End Property

        Public ReadOnly Property Sys_NumArcColumn() As DataColumn
            Get
                Return dcSys_NumArc
            End Get
        End Property

        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return dcSys_Identity
            End Get
        End Property

        Public ReadOnly Property Sys_NumDicColumn() As DataColumn
            Get
                Return dcSys_NumDic
            End Get
        End Property


#End Region

        ''' <summary>
        ''' Counts every entry in Rows, including rows marked Deleted whose changes are not yet
        ''' accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Rows(index) throws IndexOutOfRangeException outside 0 to Count - 1. The cast holds
        ''' because NewRowFromBuilder makes every row a _740_679Row.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_679Row
            Get
                Return CType(Me.Rows(index), _740_679Row)
            End Get
        End Property

        ''' <summary>
        ''' Same rebinding as the dataset Clone: the copy's columns are new objects, so InitVars
        ''' refreshes its dc fields before it is returned.
        ''' </summary>
        Public Overrides Function Clone() As System.Data.DataTable
            ' Clonazione per getNuovaChiave
            Dim dtcln As _740_679DataTable = MyBase.Clone()
            dtcln.InitVars()
            Return dtcln
        End Function

        ''' <summary>
        ''' NewRow goes through NewRowFromBuilder, so the row is already typed. It is still
        ''' detached, though: it is not in Rows and its key is not checked until Add_740_679Row.
        ''' </summary>
        Public Function New_740_679Row() As _740_679Row
            Return CType(Me.NewRow(), _740_679Row)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out entirely rather than marking it Deleted, so no pending
        ''' deletion for it stays in the table's changes.
        ''' </summary>
        Public Sub Remove_740_679Row(ByVal row As _740_679Row)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Adding checks the constraints: a duplicate five-part key raises ConstraintException, and
        ''' a missing Sys_NumDic raises NoNullAllowedException.
        ''' </summary>
        Public Sub Add_740_679Row(ByVal row As _740_679Row)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Enumerates Rows directly. The items are typed rows but come back as Object, so callers
        ''' must cast them.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' DataTable calls this for every row it creates, whether through NewRow, loading or
        ''' merging. That is what makes the casts in Item, New_740_679Row and FindByKey valid.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _740_679Row(builder)
        End Function

        ''' <summary>
        ''' Reports the same row type that NewRowFromBuilder creates.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_679Row)
        End Function

        ''' <summary>
        ''' Rows.Find relies on the primary key set by Uqc740_679, and the values must follow its
        ''' column order. It returns Nothing when no row matches; for example, FindByKey(a, b, c, d,
        ''' 7) finds only the row whose Sys_Identity is 7 and whose four string keys equal a, b, c
        ''' and d.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As System.String, ByVal ChiavePadreCustom As System.String, ByVal ChiaveCustom As System.String, ByVal Sys_NumArc As System.String, ByVal Sys_Identity As System.Int32) As _740_679Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _740_679Row)
        End Function

    End Class

    ''' <summary>
    ''' Typed row: each property reads or writes one cell through the DataRowBase helpers, passing
    ''' the cell's current value and the column name.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_679Row
        Inherits DataRowBase

        ''' <summary>
        ''' Set once from Me.Table in the constructor, since a row stays tied to the table that
        ''' created it.
        ''' </summary>
        Private dt740_679 As _740_679DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)

            MyBase.New(rb)

            ' The cast holds because rows of this type are produced only by
            ' _740_679DataTable.NewRowFromBuilder.
            dt740_679 = CType(Me.Table, _740_679DataTable)


        End Sub

        ''' <summary>
        ''' Both getter and setter read Me(column) first, and on a row marked Deleted that read
        ''' raises DeletedRowInaccessibleException, so no property works on deleted rows. The setter
        ''' passes the current value and the new one to setField.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_679.FLAGColumn), dt740_679.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                setField(Me(dt740_679.FLAGColumn), Value, dt740_679.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_679.DatVarColumn), dt740_679.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                setField(Me(dt740_679.DatVarColumn), Value, dt740_679.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_679.OraVarColumn), dt740_679.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                setField(Me(dt740_679.OraVarColumn), Value, dt740_679.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_679.FlagEditColumn), dt740_679.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                setField(Me(dt740_679.FlagEditColumn), Value, dt740_679.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreDic() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_679.ChiavePadreDicColumn), dt740_679.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                setField(Me(dt740_679.ChiavePadreDicColumn), Value, dt740_679.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_679.ChiavePadreCustomColumn), dt740_679.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                setField(Me(dt740_679.ChiavePadreCustomColumn), Value, dt740_679.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property
        Public Property ChiaveCustom() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_679.ChiaveCustomColumn), dt740_679.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                setField(Me(dt740_679.ChiaveCustomColumn), Value, dt740_679.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read through GetFieldShort to match the Int16 column type.
        ''' </summary>
        Public Property Calc_M() As Int16
            Get
                Return MyBase.GetFieldShort(Me(dt740_679.Calc_MColumn), dt740_679.Calc_MColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                setField(Me(dt740_679.Calc_MColumn), Value, dt740_679.Calc_MColumn.ColumnName)
            End Set
        End Property

        Public Property Calc_M4Ivs() As Int16
            Get
                Return MyBase.GetFieldShort(Me(dt740_679.Calc_M4IvsColumn), dt740_679.Calc_M4IvsColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                setField(Me(dt740_679.Calc_M4IvsColumn), Value, dt740_679.Calc_M4IvsColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The plain getter passes False as the third argument of GetFieldlong; the overload below
        ''' lets the caller choose that flag.
        ''' </summary>
        Public Property M4Ivs_Rip() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_679.M4Ivs_RipColumn), dt740_679.M4Ivs_RipColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                setField(Me(dt740_679.M4Ivs_RipColumn), Value, dt740_679.M4Ivs_RipColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload: the same read as M4Ivs_Rip, but it passes bolNegative through.
        ''' Writing still goes through the plain property.
        ''' </summary>
        Public ReadOnly Property M4Ivs_Rip(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_679.M4Ivs_RipColumn), dt740_679.M4Ivs_RipColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same pattern as M4Ivs_Rip: the form without arguments passes False, and the bolNegative
        ''' overload passes the caller's flag.
        ''' </summary>
        Public Property M4Ivs() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_679.M4IvsColumn), dt740_679.M4IvsColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                setField(Me(dt740_679.M4IvsColumn), Value, dt740_679.M4IvsColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M4Ivs(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_679.M4IvsColumn), dt740_679.M4IvsColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same pattern again, with an overload that takes bolNegative.
        ''' </summary>
        Public Property M4Altre() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_679.M4AltreColumn), dt740_679.M4AltreColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                setField(Me(dt740_679.M4AltreColumn), Value, dt740_679.M4AltreColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M4Altre(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_679.M4AltreColumn), dt740_679.M4AltreColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same pattern, on the Int64 M4c1 column.
        ''' </summary>
        Public Property M4c1() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_679.M4c1Column), dt740_679.M4c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                setField(Me(dt740_679.M4c1Column), Value, dt740_679.M4c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M4c1(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_679.M4c1Column), dt740_679.M4c1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' M4c2 is a one-character string column, unlike the Int64 M4 columns before it.
        ''' </summary>
        Public Property M4c2() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_679.M4c2Column), dt740_679.M4c2Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                setField(Me(dt740_679.M4c2Column), Value, dt740_679.M4c2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Part of the five-part key, with the same MaxLength of 3 as ChiaveCustom.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_679.Sys_NumArcColumn), dt740_679.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                setField(Me(dt740_679.Sys_NumArcColumn), Value, dt740_679.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' A value set here replaces the table's own number, and it must still leave the five-part
        ''' key unique or the change raises ConstraintException.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return MyBase.GetFieldInt(Me(dt740_679.Sys_IdentityColumn), dt740_679.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                setField(Me(dt740_679.Sys_IdentityColumn), Value, dt740_679.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Must be set before the row is added, because its column rejects null.
        ''' </summary>
        Public Property Sys_NumDic() As Integer
            Get
                Return MyBase.GetFieldInt(Me(dt740_679.Sys_NumDicColumn), dt740_679.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                setField(Me(dt740_679.Sys_NumDicColumn), Value, dt740_679.Sys_NumDicColumn.ColumnName)
            End Set
        End Property


    End Class


End Class
