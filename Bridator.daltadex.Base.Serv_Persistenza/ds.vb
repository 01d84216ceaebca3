' A typed DataSet with one table of string and integer columns, plus typed row classes that read
' and write each field through the base row helpers. A fresh instance builds the schema in code
' through InitClass. A deserialized instance rebuilds the schema from the "XmlSchema" entry and
' merges it in. In both cases the private fields that point at the table and its columns must be
' bound before the typed properties are used: InitClass creates and stores them directly, while
' the deserialization and Clone paths reread them by name through InitVars. Rows carry a
' five-column unique key that also serves as the primary key used by FindByKey.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Data.SqlTypes
Imports System.Runtime.Serialization
Imports Bridator.Framework.Base.Serv_DefBase


<Serializable(), _
 DebuggerStepThrough()> Public Class ds740_409
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    ''' <summary>
    ''' Cached reference to the single table, returned by the typed property; it must be rebound
    ''' whenever the Tables collection is rebuilt, otherwise it points at a table this DataSet no
    ''' longer owns.
    ''' </summary>
    Private dt740_409 As _740_409DataTable

    Public Sub New()
        MyBase.New()

        InitClass()
    End Sub

    ''' <summary>
    ''' Rebuilds the DataSet during deserialization; when no schema string was stored, it falls back
    ''' to the schema built in code.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)

        If Not (strSchema Is Nothing) Then
            Dim ds As New DataSet()
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))

            ' The typed table built here has only a name and no columns, because that constructor
            ' skips InitClass; its columns arrive from the Merge below, which matches the table by
            ' name and, with MissingSchemaAction.Add, adds what is missing.
            If Not (ds.Tables("740_409") Is Nothing) Then Me.Tables.Add(New _740_409DataTable(ds.Tables("740_409")))

            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)

            ' Runs after Merge so that both the table field and the column fields find their
            ' columns by name.
            Me.InitVars()
        Else
            Me.InitClass()
        End If

        ' Called last, once the table and its columns exist.
        Me.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Rebinds the table field by name; Tables returns Nothing for an unknown name, so the check
    ''' below keeps a schema without this table from failing here.
    ''' </summary>
    Friend Sub InitVars()
        Me.dt740_409 = CType(Me.Tables("740_409"), _740_409DataTable)


        If (Not (Me.dt740_409) Is Nothing) Then Me.dt740_409.InitVars()

    End Sub

    ''' <summary>
    ''' Builds the schema in code for a new instance. With EnforceConstraints set, the table's
    ''' unique constraint is checked as rows are added or changed.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ds740_409"
        Me.EnforceConstraints = True

        Me.dt740_409 = New _740_409DataTable()
        Me.Tables.Add(Me.dt740_409)

    End Sub

    ''' <summary>
    ''' Returning False keeps the Tables and Relations properties out of designer code
    ''' serialization, since the schema is carried separately.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Returns the first table whose runtime type equals objtype exactly; a subclass does not
    ''' match. Returns Nothing when none matches, including for an empty Tables collection. Option
    ''' Strict Off lets the DataTable be returned as DataTableBase without an explicit cast.
    ''' </summary>
    Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        Dim dTable As DataTable

        For Each dTable In Me.Tables
            If dTable.GetType.Equals(objtype) Then
                Return dTable
            End If
        Next

        Return Nothing

    End Function

    Public ReadOnly Property _740_409() As _740_409DataTable
        Get
            Return Me.dt740_409
        End Get
    End Property

    ''' <summary>
    ''' The base Clone produces a copy of the schema whose tables are new objects, so the clone's
    ''' table and column fields are rebound from its own collections before it is returned.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As ds740_409 = CType(MyBase.Clone, ds740_409)

        cln.InitVars()

        Return cln
    End Function


    ''' <summary>
    ''' Typed table whose column fields are filled either by InitClass, for a new table, or by
    ''' InitVars, for a table built from a schema or clone.
    ''' </summary>
    <DebuggerStepThrough()> Public Class _740_409DataTable
        Inherits DataTableBase
        Implements IEnumerable

        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcChiaveMov As DataColumn
        Private dcParIva1 As DataColumn
        Private dcParIva2 As DataColumn
        Private dcParIva3 As DataColumn
        Private dcParIva4 As DataColumn
        Private dcParIva5 As DataColumn
        Private dcParIva6 As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        ''' <summary>
        ''' Builds the full schema, then sets the base-class settings. The same values are repeated
        ''' in the other constructor, so a table rebuilt from a schema carries the same settings as
        ''' one built fresh.
        ''' </summary>
        Friend Sub New()
            MyBase.New("740_409")
            Me.InitClass()

            Me.NomeDatabase = "TELROTRO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Copies only the table name from the given table, with no columns or constraints; the
        ''' caller must merge the schema and then call InitVars.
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
        ''' Looks up each column by name; a name missing from the schema leaves its field Nothing,
        ''' and the matching typed accessors then fail when used.
        ''' </summary>
        Friend Sub InitVars()

            Me.dcFLAG = Me.Columns("FLAG")
            Me.dcDatVar = Me.Columns("DatVar")
            Me.dcOraVar = Me.Columns("OraVar")
            Me.dcFlagEdit = Me.Columns("FlagEdit")
            Me.dcChiavePadreDic = Me.Columns("ChiavePadreDic")
            Me.dcChiavePadreCustom = Me.Columns("ChiavePadreCustom")
            Me.dcChiaveCustom = Me.Columns("ChiaveCustom")
            Me.dcChiaveMov = Me.Columns("ChiaveMov")
            Me.dcParIva1 = Me.Columns("ParIva1")
            Me.dcParIva2 = Me.Columns("ParIva2")
            Me.dcParIva3 = Me.Columns("ParIva3")
            Me.dcParIva4 = Me.Columns("ParIva4")
            Me.dcParIva5 = Me.Columns("ParIva5")
            Me.dcParIva6 = Me.Columns("ParIva6")
            Me.dcSys_NumArc = Me.Columns("Sys_NumArc")
            Me.dcSys_Identity = Me.Columns("Sys_Identity")
            Me.dcSys_NumDic = Me.Columns("Sys_NumDic")

        End Sub

        ''' <summary>
        ''' Column order here sets the column order of every row. For string columns, MaxLength
        ''' makes assigning a longer value raise an exception; for example, an 11-character limit
        ''' accepts "12345678901" but rejects a 12-character string.
        ''' </summary>
        Private Sub InitClass()

            Me.dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFLAG.MaxLength = 1
            MyBase.Columns.Add(Me.dcFLAG)
            Me.dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVar.MaxLength = 6
            MyBase.Columns.Add(Me.dcDatVar)
            Me.dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            MyBase.Columns.Add(Me.dcOraVar)
            Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(Me.dcFlagEdit)
            Me.dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreDic.MaxLength = 4
            ' The "PK" extended property only tags the column in metadata; the actual uniqueness
            ' comes from the constraint added at the end.
            Me.dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadreDic)
            Me.dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreCustom.MaxLength = 3
            Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadreCustom)
            Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiaveCustom)
            Me.dcChiaveMov = New DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveMov.MaxLength = 4
            Me.dcChiaveMov.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiaveMov)
            Me.dcParIva1 = New DataColumn("ParIva1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcParIva1.MaxLength = 11
            MyBase.Columns.Add(Me.dcParIva1)
            Me.dcParIva2 = New DataColumn("ParIva2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcParIva2.MaxLength = 11
            MyBase.Columns.Add(Me.dcParIva2)
            Me.dcParIva3 = New DataColumn("ParIva3", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcParIva3.MaxLength = 11
            MyBase.Columns.Add(Me.dcParIva3)
            Me.dcParIva4 = New DataColumn("ParIva4", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcParIva4.MaxLength = 11
            MyBase.Columns.Add(Me.dcParIva4)
            Me.dcParIva5 = New DataColumn("ParIva5", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcParIva5.MaxLength = 11
            MyBase.Columns.Add(Me.dcParIva5)
            Me.dcParIva6 = New DataColumn("ParIva6", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcParIva6.MaxLength = 11
            MyBase.Columns.Add(Me.dcParIva6)
            Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(Me.dcSys_NumArc)
            ' Autoincrement with seed 1 and step 1 numbers new rows 1, 2, 3, … within this table;
            ' it cannot be Nothing, but the row setter can still overwrite it.
            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = False
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(Me.dcSys_Identity)
            Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' There is neither a default nor an autoincrement, so each row must have this value
            ' set before it is added to the table, or the add raises an exception.
            Me.dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(Me.dcSys_NumDic)
            ' The final True makes these five columns the table's primary key, in this order.
            ' Sys_NumArc joins the four "PK"-tagged columns in the key, so two rows may share the
            ' four keys if their Sys_NumArc differs.
            Me.Constraints.Add(New UniqueConstraint("Uqc740_409", New DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcChiaveMov, Me.dcSys_NumArc}, True))
        End Sub

        ReadOnly Property FLAGColumn() As DataColumn
            Get
                Return Me.dcFLAG
            End Get
        End Property

        ReadOnly Property DatVarColumn() As DataColumn
            Get
                Return Me.dcDatVar
            End Get
        End Property

        ReadOnly Property OraVarColumn() As DataColumn
            Get
                Return Me.dcOraVar
            End Get
        End Property

        ReadOnly Property FlagEditColumn() As DataColumn
            Get
                Return Me.dcFlagEdit
            End Get
        End Property

        ReadOnly Property ChiavePadreDicColumn() As DataColumn
            Get
                Return Me.dcChiavePadreDic
            End Get
        End Property

        ReadOnly Property ChiavePadreCustomColumn() As DataColumn
            Get
                Return Me.dcChiavePadreCustom
            End Get
        End Property

        ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return Me.dcChiaveCustom
            End Get
        End Property

        ReadOnly Property ChiaveMovColumn() As DataColumn
            Get
                Return Me.dcChiaveMov
            End Get
        End Property

        ReadOnly Property ParIva1Column() As DataColumn
            Get
                Return Me.dcParIva1
            End Get
        End Property

        ReadOnly Property ParIva2Column() As DataColumn
            Get
                Return Me.dcParIva2
            End Get
        End Property

        ReadOnly Property ParIva3Column() As DataColumn
            Get
                Return Me.dcParIva3
            End Get
        End Property

        ReadOnly Property ParIva4Column() As DataColumn
            Get
                Return Me.dcParIva4
            End Get
        End Property

        ReadOnly Property ParIva5Column() As DataColumn
            Get
                Return Me.dcParIva5
            End Get
        End Property

        ReadOnly Property ParIva6Column() As DataColumn
            Get
                Return Me.dcParIva6
            End Get
        End Property

        ReadOnly Property Sys_NumArcColumn() As DataColumn
            Get
                Return Me.dcSys_NumArc
            End Get
        End Property

        ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property

        ReadOnly Property Sys_NumDicColumn() As DataColumn
            Get
                Return Me.dcSys_NumDic
            End Get
        End Property


        ''' <summary>
        ''' Counts every row in the collection, including rows marked Deleted that have not yet been
        ''' accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Casts the row at the zero-based index to the typed row; an index outside 0 to Count - 1
        ''' raises an exception.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_409Row
            Get
                Return CType(Me.Rows(index), _740_409Row)
            End Get
        End Property

        ''' <summary>
        ''' The base Clone replaces the schema of the new instance, so the column fields are rebound
        ''' from the clone's own columns.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As _740_409DataTable = CType(MyBase.Clone, _740_409DataTable)
            cln.InitVars()

            Return cln
        End Function

        ''' <summary>
        ''' Returns a detached typed row, created through NewRowFromBuilder; it joins the table only
        ''' after Add_740_409Row, where the constraints and non-null rules are checked.
        ''' </summary>
        Public Function New_740_409Row() As _740_409Row
            Return CType(Me.NewRow, _740_409Row)
        End Function

        ''' <summary>
        ''' Rows.Remove drops the row from the collection at once instead of marking it Deleted, so
        ''' no deletion stays in the change tracking.
        ''' </summary>
        Public Sub Remove_740_409Row(ByVal row As _740_409Row)
            Me.Rows.Remove(row)
        End Sub


        Public Sub Add_740_409Row(ByVal row As _740_409Row)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Enumerates the rows as Object; each element is a _740_409Row, because every row is
        ''' created by NewRowFromBuilder.
        ''' </summary>
        Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator

            Return Me.Rows.GetEnumerator()

        End Function

        ''' <summary>
        ''' Hooks row creation so that NewRow and row loading produce the typed row instead of a
        ''' plain DataRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow

            Return New _740_409Row(builder)

        End Function

        ''' <summary>
        ''' Tells the DataTable which type to use for row arrays, matching the type built in
        ''' NewRowFromBuilder.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type

            Return GetType(_740_409Row)

        End Function

        ''' <summary>
        ''' The values must come in primary-key order: ChiavePadreDic, ChiavePadreCustom,
        ''' ChiaveCustom, ChiaveMov, Sys_NumArc. Rows.Find returns Nothing when no row matches, and
        ''' it relies on the primary key that InitClass sets through the constraint.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_NumArc As String) As _740_409Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, ChiaveMov, Sys_NumArc}), _740_409Row)
        End Function

    End Class

    ''' <summary>
    ''' Typed row whose properties turn each column access into a call to the base-row field
    ''' helpers, passing the column name.
    ''' </summary>
    <DebuggerStepThrough()> Public Class _740_409Row
        Inherits DataRowBase

        ''' <summary>
        ''' The owning table, cached as its typed class so each property reaches its column field
        ''' without casting again.
        ''' </summary>
        Private dt740_409 As _740_409DataTable


        ''' <summary>
        ''' The builder has already tied the row to its table, so Me.Table is available here for the
        ''' cast.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.dt740_409 = CType(Me.Table, _740_409DataTable)

        End Sub

        ''' <summary>
        ''' Every property below follows this pattern: the getter passes the current cell value and
        ''' the column name to GetFieldString or GetFieldInt, and the setter passes the current
        ''' value, the new value and the name to SetField. Reading Item first means that getters and
        ''' setters alike raise an exception on a row marked Deleted.
        ''' </summary>
        Property FLAG() As String
            Get
                Return MyBase.GetFieldString(Me.Item(Me.dt740_409.FLAGColumn), Me.dt740_409.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me.Item(Me.dt740_409.FLAGColumn), Value, Me.dt740_409.FLAGColumn.ColumnName)
            End Set
        End Property

        Property DatVar() As String
            Get
                Return MyBase.GetFieldString(Me.Item(Me.dt740_409.DatVarColumn), Me.dt740_409.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me.Item(Me.dt740_409.DatVarColumn), Value, Me.dt740_409.DatVarColumn.ColumnName)
            End Set
        End Property

        Property OraVar() As String
            Get
                Return MyBase.GetFieldString(Me.Item(Me.dt740_409.OraVarColumn), Me.dt740_409.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me.Item(Me.dt740_409.OraVarColumn), Value, Me.dt740_409.OraVarColumn.ColumnName)
            End Set
        End Property

        Property FlagEdit() As String
            Get
                Return MyBase.GetFieldString(Me.Item(Me.dt740_409.FlagEditColumn), Me.dt740_409.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me.Item(Me.dt740_409.FlagEditColumn), Value, Me.dt740_409.FlagEditColumn.ColumnName)
            End Set
        End Property

        Property ChiavePadreDic() As String
            Get
                Return MyBase.GetFieldString(Me.Item(Me.dt740_409.ChiavePadreDicColumn), Me.dt740_409.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me.Item(Me.dt740_409.ChiavePadreDicColumn), Value, Me.dt740_409.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Property ChiavePadreCustom() As String
            Get
                Return MyBase.GetFieldString(Me.Item(Me.dt740_409.ChiavePadreCustomColumn), Me.dt740_409.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me.Item(Me.dt740_409.ChiavePadreCustomColumn), Value, Me.dt740_409.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Property ChiaveCustom() As String
            Get
                Return MyBase.GetFieldString(Me.Item(Me.dt740_409.ChiaveCustomColumn), Me.dt740_409.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me.Item(Me.dt740_409.ChiaveCustomColumn), Value, Me.dt740_409.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Property ChiaveMov() As String
            Get
                Return MyBase.GetFieldString(Me.Item(Me.dt740_409.ChiaveMovColumn), Me.dt740_409.ChiaveMovColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me.Item(Me.dt740_409.ChiaveMovColumn), Value, Me.dt740_409.ChiaveMovColumn.ColumnName)
            End Set
        End Property

        Property ParIva1() As String
            Get
                Return MyBase.GetFieldString(Me.Item(Me.dt740_409.ParIva1Column), Me.dt740_409.ParIva1Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me.Item(Me.dt740_409.ParIva1Column), Value, Me.dt740_409.ParIva1Column.ColumnName)
            End Set
        End Property

        Property ParIva2() As String
            Get
                Return MyBase.GetFieldString(Me.Item(Me.dt740_409.ParIva2Column), Me.dt740_409.ParIva2Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me.Item(Me.dt740_409.ParIva2Column), Value, Me.dt740_409.ParIva2Column.ColumnName)
            End Set
        End Property

        Property ParIva3() As String
            Get
                Return MyBase.GetFieldString(Me.Item(Me.dt740_409.ParIva3Column), Me.dt740_409.ParIva3Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me.Item(Me.dt740_409.ParIva3Column), Value, Me.dt740_409.ParIva3Column.ColumnName)
            End Set
        End Property

        Property ParIva4() As String
            Get
                Return MyBase.GetFieldString(Me.Item(Me.dt740_409.ParIva4Column), Me.dt740_409.ParIva4Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me.Item(Me.dt740_409.ParIva4Column), Value, Me.dt740_409.ParIva4Column.ColumnName)
            End Set
        End Property

        Property ParIva5() As String
            Get
                Return MyBase.GetFieldString(Me.Item(Me.dt740_409.ParIva5Column), Me.dt740_409.ParIva5Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me.Item(Me.dt740_409.ParIva5Column), Value, Me.dt740_409.ParIva5Column.ColumnName)
            End Set
        End Property

        Property ParIva6() As String
            Get
                Return MyBase.GetFieldString(Me.Item(Me.dt740_409.ParIva6Column), Me.dt740_409.ParIva6Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me.Item(Me.dt740_409.ParIva6Column), Value, Me.dt740_409.ParIva6Column.ColumnName)
            End Set
        End Property

        Property Sys_NumArc() As String
            Get
                Return MyBase.GetFieldString(Me.Item(Me.dt740_409.Sys_NumArcColumn), Me.dt740_409.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me.Item(Me.dt740_409.Sys_NumArcColumn), Value, Me.dt740_409.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Setting this replaces the autoincremented number assigned when the row was created.
        ''' </summary>
        Property Sys_Identity() As Integer
            Get
                Return MyBase.GetFieldInt(Me.Item(Me.dt740_409.Sys_IdentityColumn), Me.dt740_409.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                MyBase.SetField(Me.Item(Me.dt740_409.Sys_IdentityColumn), Value, Me.dt740_409.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Must be given a value before the row is added, because the column rejects null.
        ''' </summary>
        Property Sys_NumDic() As Integer
            Get
                Return MyBase.GetFieldInt(Me.Item(Me.dt740_409.Sys_NumDicColumn), Me.dt740_409.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                MyBase.SetField(Me.Item(Me.dt740_409.Sys_NumDicColumn), Value, Me.dt740_409.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
