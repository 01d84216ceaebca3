' Defines a serializable, strongly typed DataSet that holds one table named "740_399", plus the
' typed table and typed row classes for it, built on the framework's DataSetBase, DataTableBase
' and DataRowBase. A new instance builds the table and its columns in code. A deserialized
' instance instead rebuilds them from a stored XML schema string, merges that schema in, and then
' calls InitVars to re-cache the table and column references. Because the typed table and its rows
' reach columns only through cached fields, InitVars must run after any path that replaces the
' schema, as the deserialization constructor and both Clone overrides do. Row properties pass each
' cell's raw value and column name to base-class helpers for reading and writing.
Imports Bridator.Framework.Base.Serv_DefBase
Imports Bridator.Framework.Base.Serv_DefBase.DataSetBase
Imports Bridator.Framework.Base.Serv_DefBase.DataTableBase
Imports Bridator.Framework.Base.Serv_DefBase.DataRowBase

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Collections


''' <summary>
''' DebuggerStepThrough makes the debugger step over this class's code unless a breakpoint is set
''' inside it; Serializable is needed for the SerializationInfo constructor below.
''' </summary>
<Serializable(), System.Diagnostics.DebuggerStepThrough()> _
Public Class ds740_399
  Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

  ''' <summary>
  ''' Cached reference to the typed table, set by InitClass or InitVars; after deserialization it
  ''' stays Nothing if the stored schema had no table named "740_399".
  ''' </summary>
  Private dt740_399 As _740_399DataTable

  ''' <summary>
  ''' Builds the schema from code, so a new instance has the table, its twenty-two columns and its
  ''' unique key before any row is added.
  ''' </summary>
  Public Sub New()
    MyBase.New()
    Me.InitClass()
  End Sub

  'Rev. 16.05.2005
  'costruttore serializzato
  Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
    ' Calls the parameterless base constructor rather than a serialization one, so the schema
    ' comes only from the "XmlSchema" entry read below, and the remaining stored state comes from
    ' GetSerializationData at the end.
    MyBase.New()
    Dim xsdString As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
    ' When the stored schema string is Nothing, the branch below falls back to InitClass and
    ' builds the schema from code as a new instance would.
    If (Not (xsdString) Is Nothing) Then
      Dim ds As DataSet = New DataSet

      Dim sreader As New System.IO.StringReader(xsdString)
      ' Parses the schema into a scratch DataSet, so the table and column definitions come from
      ' the serialized schema rather than from InitClass.
      ds.ReadXmlSchema(New XmlTextReader(sreader))
      If Not (ds.Tables("740_399") Is Nothing) Then
        ' The typed table is created through its table-only constructor, which passes just the
        ' table name to the base class, so it starts with no columns; the Merge below supplies
        ' them.
        Me.Tables.Add(New _740_399DataTable(ds.Tables("740_399")))
      End If
      Me.DataSetName = ds.DataSetName
      Me.EnforceConstraints = ds.EnforceConstraints
      ' With MissingSchemaAction.Add, Merge copies the scratch DataSet's columns and constraints
      ' into the matching tables here, so this step must come before InitVars or every column
      ' lookup would return Nothing.
      Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
      ' Re-caches the table and its column fields now that the merged schema is in place.
      Me.InitVars()
    Else
      Me.InitClass()
    End If
    Me.GetSerializationData(info, context)
  End Sub

  ''' <summary>
  ''' Looks the table up by name; if a table with that name exists but is not a _740_399DataTable,
  ''' the CType cast throws InvalidCastException.
  ''' </summary>
  Friend Sub InitVars()
    Me.dt740_399 = CType(Me.Tables("740_399"), _740_399DataTable)
    If Not (Me.dt740_399 Is Nothing) Then
      Me.dt740_399.InitVars()
    End If
  End Sub

  ''' <summary>
  ''' EnforceConstraints is True, so the table's unique key is checked as rows are added or changed.
  ''' </summary>
  Private Sub InitClass()
    Me.DataSetName = "ds740_399"
    Me.EnforceConstraints = True

    Me.dt740_399 = New _740_399DataTable()
    Me.Tables.Add(Me.dt740_399)
  End Sub

  ''' <summary>
  ''' Returning False tells the design-time serializer not to persist the Tables collection, since
  ''' the constructors create the table themselves.
  ''' </summary>
  Protected Overrides Function ShouldSerializeTables() As Boolean
    Return False
  End Function

  ''' <summary>
  ''' Same as above for Relations; this dataset defines none.
  ''' </summary>
  Protected Overrides Function ShouldSerializeRelations() As Boolean
    Return False
  End Function

  ''' <summary>
  ''' Returns the first table whose runtime type equals objtype exactly, with no subclass match, or
  ''' Nothing if none does; for example GetType(_740_399DataTable) finds the table, but
  ''' GetType(DataTable) finds nothing because the table's runtime type is the subclass.
  ''' </summary>
  Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
    Dim tab As DataTable
    For Each tab In Me.Tables
      If Equals(tab.GetType, objtype) Then
        Return CType(tab, DataTableBase)
      End If
    Next
    Return Nothing
  End Function

  ''' <summary>
  ''' Can be Nothing on a deserialized instance whose schema lacked the table.
  ''' </summary>
  Public ReadOnly Property _740_399() As _740_399DataTable
    Get
      Return Me.dt740_399
    End Get
  End Property

  ''' <summary>
  ''' The base Clone copies the schema into a new instance of this type; InitVars then points the
  ''' cached field at the clone's own table instead of leaving it unset.
  ''' </summary>
  Public Overrides Function Clone() As DataSet
    Dim cln As ds740_399 = CType(MyBase.Clone(), ds740_399)
    cln.InitVars()
    Return cln
  End Function


  ''' <summary>
  ''' Typed table with one cached DataColumn field per column; the row class reads those fields
  ''' through the column properties below.
  ''' </summary>
  <System.Diagnostics.DebuggerStepThrough()> _
  Public Class _740_399DataTable
    Inherits DataTableBase
    Implements IEnumerable

    ''' <summary>
    ''' Column fields are filled either by InitClass, which creates the columns, or by InitVars,
    ''' which looks them up by name in a table built from a schema.
    ''' </summary>
    Private dcFLAG As DataColumn
    Private dcDatVar As DataColumn
    Private dcOraVar As DataColumn
    Private dcFlagEdit As DataColumn
    Private dcChiavePadreDic As DataColumn
    Private dcChiavePadreCustom As DataColumn
    Private dcChiavePadreMov As DataColumn
    Private dcChiaveCustom As DataColumn
    Private dcRipContab As DataColumn
    Private dcTotaleErog As DataColumn
    Private dcErogLibLettA As DataColumn
    Private dcErogLibLettB As DataColumn
    Private dcErogLibLettD As DataColumn
    Private dcErogLibLettG As DataColumn
    Private dcErogLibLettH As DataColumn
    Private dcErogLibLettO As DataColumn
    Private dcErogLibLettDed As DataColumn
    Private dcErogLibLettO_ter As DataColumn
    Private dcErogLib17bis As DataColumn
    Private dcSys_NumArc As DataColumn
    Private dcSys_Identity As DataColumn
    Private dcSys_NumDic As DataColumn

    ''' <summary>
    ''' Builds the columns first, then sets the same base-class settings as the table-only
    ''' constructor.
    ''' </summary>
    Friend Sub New()
      MyBase.New("740_399")
      Me.InitClass()
      Me.NomeDatabase = "BNSTUDIO-2025"
      Me.YearForDbUnico = "2025"
      Me.Schema = ""
      Me.OrdineAggiornamento = 0
      Me.ProgramNs = "daltadex"
    End Sub

    ''' <summary>
    ''' Does not call InitClass, so the table has no columns until the dataset's Merge and InitVars
    ''' run; the table argument contributes only its name.
    ''' </summary>
    Friend Sub New(ByVal table As DataTable)
      MyBase.New(table.TableName)
      Me.NomeDatabase = "BNSTUDIO-2025"
      Me.YearForDbUnico = "2025"
      Me.Schema = ""
      Me.OrdineAggiornamento = 0
      Me.ProgramNs = "daltadex"
    End Sub

    ''' <summary>
    ''' DataColumnCollection returns Nothing for a name it lacks, so a column missing from a
    ''' deserialized schema leaves its field Nothing rather than raising an error here.
    ''' </summary>
    Friend Sub InitVars()
      Me.dcFLAG = Me.Columns("FLAG")
      Me.dcDatVar = Me.Columns("DatVar")
      Me.dcOraVar = Me.Columns("OraVar")
      Me.dcFlagEdit = Me.Columns("FlagEdit")
      Me.dcChiavePadreDic = Me.Columns("ChiavePadreDic")
      Me.dcChiavePadreCustom = Me.Columns("ChiavePadreCustom")
      Me.dcChiavePadreMov = Me.Columns("ChiavePadreMov")
      Me.dcChiaveCustom = Me.Columns("ChiaveCustom")
      Me.dcRipContab = Me.Columns("RipContab")
      Me.dcTotaleErog = Me.Columns("TotaleErog")
      Me.dcErogLibLettA = Me.Columns("ErogLibLettA")
      Me.dcErogLibLettB = Me.Columns("ErogLibLettB")
      Me.dcErogLibLettD = Me.Columns("ErogLibLettD")
      Me.dcErogLibLettG = Me.Columns("ErogLibLettG")
      Me.dcErogLibLettH = Me.Columns("ErogLibLettH")
      Me.dcErogLibLettO = Me.Columns("ErogLibLettO")
      Me.dcErogLibLettDed = Me.Columns("ErogLibLettDed")
      Me.dcErogLibLettO_ter = Me.Columns("ErogLibLettO_ter")
      Me.dcErogLib17bis = Me.Columns("ErogLib17bis")
      Me.dcSys_NumArc = Me.Columns("Sys_NumArc")
      Me.dcSys_Identity = Me.Columns("Sys_Identity")
      Me.dcSys_NumDic = Me.Columns("Sys_NumDic")
    End Sub

    ''' <summary>
    ''' String columns get a MaxLength that DataColumn enforces on assignment; for example, FLAG has
    ''' length 1, so setting "AB" throws ArgumentException. Decimal and Int32 columns have no length
    ''' limit.
    ''' </summary>
    Private Sub InitClass()
      Me.dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcFLAG.MaxLength = 1
      Me.Columns.Add(Me.dcFLAG)
      Me.dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcDatVar.MaxLength = 6
      Me.Columns.Add(Me.dcDatVar)
      Me.dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcOraVar.MaxLength = 4
      Me.Columns.Add(Me.dcOraVar)
      Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcFlagEdit.MaxLength = 1
      Me.Columns.Add(Me.dcFlagEdit)
      Me.dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcChiavePadreDic.MaxLength = 4
      ' DataColumn itself ignores extended properties, so this "PK" marker matters only to code
      ' that reads it; note that it is set on four columns, while the key added at the end of
      ' InitClass spans six.
      Me.dcChiavePadreDic.ExtendedProperties.Add("PK", True)
      Me.Columns.Add(Me.dcChiavePadreDic)
      Me.dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcChiavePadreCustom.MaxLength = 3
      Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
      Me.Columns.Add(Me.dcChiavePadreCustom)
      Me.dcChiavePadreMov = New DataColumn("ChiavePadreMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcChiavePadreMov.MaxLength = 4
      Me.dcChiavePadreMov.ExtendedProperties.Add("PK", True)
      Me.Columns.Add(Me.dcChiavePadreMov)
      Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcChiaveCustom.MaxLength = 3
      Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
      Me.Columns.Add(Me.dcChiaveCustom)
      Me.dcRipContab = New DataColumn("RipContab", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcRipContab.MaxLength = 1
      Me.Columns.Add(Me.dcRipContab)
      Me.dcTotaleErog = New DataColumn("TotaleErog", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(Me.dcTotaleErog)
      Me.dcErogLibLettA = New DataColumn("ErogLibLettA", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(Me.dcErogLibLettA)
      Me.dcErogLibLettB = New DataColumn("ErogLibLettB", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(Me.dcErogLibLettB)
      Me.dcErogLibLettD = New DataColumn("ErogLibLettD", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(Me.dcErogLibLettD)
      Me.dcErogLibLettG = New DataColumn("ErogLibLettG", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(Me.dcErogLibLettG)
      Me.dcErogLibLettH = New DataColumn("ErogLibLettH", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(Me.dcErogLibLettH)
      Me.dcErogLibLettO = New DataColumn("ErogLibLettO", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(Me.dcErogLibLettO)
      Me.dcErogLibLettDed = New DataColumn("ErogLibLettDed", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(Me.dcErogLibLettDed)
      Me.dcErogLibLettO_ter = New DataColumn("ErogLibLettO_ter", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(Me.dcErogLibLettO_ter)
      Me.dcErogLib17bis = New DataColumn("ErogLib17bis", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(Me.dcErogLib17bis)
      Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcSys_NumArc.MaxLength = 3
      Me.Columns.Add(Me.dcSys_NumArc)
      ' Auto-increment gives each new row of this table the next value, starting at 1 and stepping
      ' by 1, when NewRow creates it; AllowDBNull False means the value can never be cleared.
      Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
      Me.dcSys_Identity.AllowDBNull = False
      Me.dcSys_Identity.AutoIncrement = True
      Me.dcSys_Identity.AutoIncrementSeed = 1
      Me.dcSys_Identity.AutoIncrementStep = 1
      Me.Columns.Add(Me.dcSys_Identity)
      Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
      ' This column has no default and cannot be null, so a row must have Sys_NumDic set before it
      ' is added, or Rows.Add throws NoNullAllowedException.
      Me.dcSys_NumDic.AllowDBNull = False
      Me.Columns.Add(Me.dcSys_NumDic)
      ' Passing True makes these six columns the table's PrimaryKey, which also forbids nulls in
      ' them and is what Rows.Find in FindByKey relies on; because Sys_Identity differs per row,
      ' two rows with the same four keys and Sys_NumArc still coexist when their identities are,
      ' say, 1 and 2.
      Me.Constraints.Add(New UniqueConstraint("Uqc740_399", New DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiavePadreMov, Me.dcChiaveCustom, Me.dcSys_NumArc, Me.dcSys_Identity}, True))
    End Sub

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

    Public ReadOnly Property ChiavePadreMovColumn() As DataColumn
      Get
        Return Me.dcChiavePadreMov
      End Get
    End Property

    Public ReadOnly Property ChiaveCustomColumn() As DataColumn
      Get
        Return Me.dcChiaveCustom
      End Get
    End Property

    Public ReadOnly Property RipContabColumn() As DataColumn
      Get
        Return Me.dcRipContab
      End Get
    End Property

    Public ReadOnly Property TotaleErogColumn() As DataColumn
      Get
        Return Me.dcTotaleErog
      End Get
    End Property

    Public ReadOnly Property ErogLibLettAColumn() As DataColumn
      Get
        Return Me.dcErogLibLettA
      End Get
    End Property

    Public ReadOnly Property ErogLibLettBColumn() As DataColumn
      Get
        Return Me.dcErogLibLettB
      End Get
    End Property

    Public ReadOnly Property ErogLibLettDColumn() As DataColumn
      Get
        Return Me.dcErogLibLettD
      End Get
    End Property

    Public ReadOnly Property ErogLibLettGColumn() As DataColumn
      Get
        Return Me.dcErogLibLettG
      End Get
    End Property

    Public ReadOnly Property ErogLibLettHColumn() As DataColumn
      Get
        Return Me.dcErogLibLettH
      End Get
    End Property

    Public ReadOnly Property ErogLibLettOColumn() As DataColumn
      Get
        Return Me.dcErogLibLettO
      End Get
    End Property

    Public ReadOnly Property ErogLibLettDedColumn() As DataColumn
      Get
        Return Me.dcErogLibLettDed
      End Get
    End Property

    Public ReadOnly Property ErogLibLettO_terColumn() As DataColumn
      Get
        Return Me.dcErogLibLettO_ter
      End Get
    End Property

    Public ReadOnly Property ErogLib17bisColumn() As DataColumn
      Get
        Return Me.dcErogLib17bis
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

    ''' <summary>
    ''' Same as Rows.Count; it includes rows marked Deleted but not yet accepted.
    ''' </summary>
    Public ReadOnly Property Count() As Integer
      Get
        Return Me.Rows.Count
      End Get
    End Property

    ''' <summary>
    ''' Valid indexes run from 0 to Count - 1; others make DataRowCollection throw. The cast always
    ''' succeeds because NewRowFromBuilder creates only typed rows.
    ''' </summary>
    Default Public ReadOnly Property Item(ByVal index As Integer) As _740_399Row
      Get
        Return CType(Me.Rows(index), _740_399Row)
      End Get
    End Property

    ''' <summary>
    ''' As with the dataset's Clone, InitVars rebinds the column fields to the clone's own columns
    ''' rather than leaving them unset.
    ''' </summary>
    Public Overrides Function Clone() As DataTable
      Dim cln As _740_399DataTable = CType(MyBase.Clone(), _740_399DataTable)
      cln.InitVars()
      Return cln
    End Function

    ''' <summary>
    ''' The new row is detached: it already has its Sys_Identity value but is not in Rows until
    ''' Add_740_399Row is called.
    ''' </summary>
    Public Function New_740_399Row() As _740_399Row
      Return CType(Me.NewRow(), _740_399Row)
    End Function

    Public Sub Remove_740_399Row(ByVal row As _740_399Row)
      ' Rows.Remove takes the row out of the table entirely, so no pending deletion remains to be
      ' sent elsewhere.
      Me.Rows.Remove(row)
    End Sub

    Public Sub Add_740_399Row(ByVal row As _740_399Row)
      ' Constraints are checked here: a duplicate six-column key throws ConstraintException, and a
      ' null Sys_NumDic or key column throws NoNullAllowedException.
      Me.Rows.Add(row)
    End Sub

    ''' <summary>
    ''' Enumerates Rows directly, so items arrive as DataRow and need a cast to _740_399Row.
    ''' </summary>
    Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
      Return Me.Rows.GetEnumerator
    End Function

    ''' <summary>
    ''' ADO.NET calls this whenever the table creates a row, including during NewRow, Merge and
    ''' Clone copies; that is why every row here is a _740_399Row.
    ''' </summary>
    Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
      Return New _740_399Row(builder)
    End Function

    ''' <summary>
    ''' Tells the base DataTable which element type to use when it builds arrays of rows, such as
    ''' the results of Select.
    ''' </summary>
    Protected Overrides Function GetRowType() As System.Type
      Return GetType(_740_399Row)
    End Function

    ''' <summary>
    ''' The arguments must follow the key's column order from InitClass; the result is Nothing when
    ''' no row matches, for example FindByKey with a Sys_Identity of 5 when only identities 1 to 3
    ''' exist.
    ''' </summary>
    Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiavePadreMov As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _740_399Row
      Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiavePadreMov, ChiaveCustom, Sys_NumArc, Sys_Identity}), _740_399Row)
    End Function
  End Class

  ''' <summary>
  ''' Typed row whose properties read and write cells through the owning table's cached column
  ''' fields.
  ''' </summary>
  <System.Diagnostics.DebuggerStepThrough()> _
  Public Class _740_399Row
    Inherits DataRowBase

    ''' <summary>
    ''' Owning table, captured once at construction and used by every property to reach its column.
    ''' </summary>
    Private dt740_399 As _740_399DataTable

    ''' <summary>
    ''' The builder comes from the table's NewRowFromBuilder, so Me.Table is already a
    ''' _740_399DataTable and the cast cannot fail.
    ''' </summary>
    Friend Sub New(ByVal rb As DataRowBuilder)
      MyBase.New(rb)
      Me.dt740_399 = CType(Me.Table, _740_399DataTable)
    End Sub

    Public Property FLAG() As String
      Get
        ' Passes the raw cell value, which may be DBNull, together with the column name to the
        ' base helper, which performs the conversion to String.
        Return Me.GetFieldString(Me(Me.dt740_399.FLAGColumn), Me.dt740_399.FLAGColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        ' Passes the current cell value, the new value and the column name to the base SetField;
        ' MaxLength and the key constraint still apply to the value written.
        Me.SetField(Me(Me.dt740_399.FLAGColumn), value, Me.dt740_399.FLAGColumn.ColumnName)
      End Set
    End Property

    Public Property DatVar() As String
      Get
        Return Me.GetFieldString(Me(Me.dt740_399.DatVarColumn), Me.dt740_399.DatVarColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(Me.dt740_399.DatVarColumn), value, Me.dt740_399.DatVarColumn.ColumnName)
      End Set
    End Property

    Public Property OraVar() As String
      Get
        Return Me.GetFieldString(Me(Me.dt740_399.OraVarColumn), Me.dt740_399.OraVarColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(Me.dt740_399.OraVarColumn), value, Me.dt740_399.OraVarColumn.ColumnName)
      End Set
    End Property

    Public Property FlagEdit() As String
      Get
        Return Me.GetFieldString(Me(Me.dt740_399.FlagEditColumn), Me.dt740_399.FlagEditColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(Me.dt740_399.FlagEditColumn), value, Me.dt740_399.FlagEditColumn.ColumnName)
      End Set
    End Property

    Public Property ChiavePadreDic() As String
      Get
        Return Me.GetFieldString(Me(Me.dt740_399.ChiavePadreDicColumn), Me.dt740_399.ChiavePadreDicColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(Me.dt740_399.ChiavePadreDicColumn), value, Me.dt740_399.ChiavePadreDicColumn.ColumnName)
      End Set
    End Property

    Public Property ChiavePadreCustom() As String
      Get
        Return Me.GetFieldString(Me(Me.dt740_399.ChiavePadreCustomColumn), Me.dt740_399.ChiavePadreCustomColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(Me.dt740_399.ChiavePadreCustomColumn), value, Me.dt740_399.ChiavePadreCustomColumn.ColumnName)
      End Set
    End Property

    Public Property ChiavePadreMov() As String
      Get
        Return Me.GetFieldString(Me(Me.dt740_399.ChiavePadreMovColumn), Me.dt740_399.ChiavePadreMovColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(Me.dt740_399.ChiavePadreMovColumn), value, Me.dt740_399.ChiavePadreMovColumn.ColumnName)
      End Set
    End Property

    Public Property ChiaveCustom() As String
      Get
        Return Me.GetFieldString(Me(Me.dt740_399.ChiaveCustomColumn), Me.dt740_399.ChiaveCustomColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(Me.dt740_399.ChiaveCustomColumn), value, Me.dt740_399.ChiaveCustomColumn.ColumnName)
      End Set
    End Property

    Public Property RipContab() As String
      Get
        Return Me.GetFieldString(Me(Me.dt740_399.RipContabColumn), Me.dt740_399.RipContabColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(Me.dt740_399.RipContabColumn), value, Me.dt740_399.RipContabColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' The parameterless read passes False for bolNegative; the overload below lets the caller
    ''' choose the flag instead.
    ''' </summary>
    Public Property TotaleErog() As Decimal
      Get
        Return Me.GetFieldDec(Me(Me.dt740_399.TotaleErogColumn), Me.dt740_399.TotaleErogColumn.ColumnName, False)
      End Get
      Set(ByVal value As Decimal)
        Me.SetField(Me(Me.dt740_399.TotaleErogColumn), value, Me.dt740_399.TotaleErogColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Read-only overload that forwards the caller's bolNegative to GetFieldDec; the decimal
    ''' properties below follow the same pair pattern.
    ''' </summary>
    Public ReadOnly Property TotaleErog(ByVal bolNegative As Boolean) As Decimal
      Get
        Return Me.GetFieldDec(Me(Me.dt740_399.TotaleErogColumn), Me.dt740_399.TotaleErogColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Same read and write pattern as TotaleErog, applied to the ErogLibLettA column.
    ''' </summary>
    Public Property ErogLibLettA() As Decimal
      Get
        Return Me.GetFieldDec(Me(Me.dt740_399.ErogLibLettAColumn), Me.dt740_399.ErogLibLettAColumn.ColumnName, False)
      End Get
      Set(ByVal value As Decimal)
        Me.SetField(Me(Me.dt740_399.ErogLibLettAColumn), value, Me.dt740_399.ErogLibLettAColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property ErogLibLettA(ByVal bolNegative As Boolean) As Decimal
      Get
        Return Me.GetFieldDec(Me(Me.dt740_399.ErogLibLettAColumn), Me.dt740_399.ErogLibLettAColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property ErogLibLettB() As Decimal
      Get
        Return Me.GetFieldDec(Me(Me.dt740_399.ErogLibLettBColumn), Me.dt740_399.ErogLibLettBColumn.ColumnName, False)
      End Get
      Set(ByVal value As Decimal)
        Me.SetField(Me(Me.dt740_399.ErogLibLettBColumn), value, Me.dt740_399.ErogLibLettBColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property ErogLibLettB(ByVal bolNegative As Boolean) As Decimal
      Get
        Return Me.GetFieldDec(Me(Me.dt740_399.ErogLibLettBColumn), Me.dt740_399.ErogLibLettBColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property ErogLibLettD() As Decimal
      Get
        Return Me.GetFieldDec(Me(Me.dt740_399.ErogLibLettDColumn), Me.dt740_399.ErogLibLettDColumn.ColumnName, False)
      End Get
      Set(ByVal value As Decimal)
        Me.SetField(Me(Me.dt740_399.ErogLibLettDColumn), value, Me.dt740_399.ErogLibLettDColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property ErogLibLettD(ByVal bolNegative As Boolean) As Decimal
      Get
        Return Me.GetFieldDec(Me(Me.dt740_399.ErogLibLettDColumn), Me.dt740_399.ErogLibLettDColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property ErogLibLettG() As Decimal
      Get
        Return Me.GetFieldDec(Me(Me.dt740_399.ErogLibLettGColumn), Me.dt740_399.ErogLibLettGColumn.ColumnName, False)
      End Get
      Set(ByVal value As Decimal)
        Me.SetField(Me(Me.dt740_399.ErogLibLettGColumn), value, Me.dt740_399.ErogLibLettGColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property ErogLibLettG(ByVal bolNegative As Boolean) As Decimal
      Get
        Return Me.GetFieldDec(Me(Me.dt740_399.ErogLibLettGColumn), Me.dt740_399.ErogLibLettGColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property ErogLibLettH() As Decimal
      Get
        Return Me.GetFieldDec(Me(Me.dt740_399.ErogLibLettHColumn), Me.dt740_399.ErogLibLettHColumn.ColumnName, False)
      End Get
      Set(ByVal value As Decimal)
        Me.SetField(Me(Me.dt740_399.ErogLibLettHColumn), value, Me.dt740_399.ErogLibLettHColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property ErogLibLettH(ByVal bolNegative As Boolean) As Decimal
      Get
        Return Me.GetFieldDec(Me(Me.dt740_399.ErogLibLettHColumn), Me.dt740_399.ErogLibLettHColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property ErogLibLettO() As Decimal
      Get
        Return Me.GetFieldDec(Me(Me.dt740_399.ErogLibLettOColumn), Me.dt740_399.ErogLibLettOColumn.ColumnName, False)
      End Get
      Set(ByVal value As Decimal)
        Me.SetField(Me(Me.dt740_399.ErogLibLettOColumn), value, Me.dt740_399.ErogLibLettOColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property ErogLibLettO(ByVal bolNegative As Boolean) As Decimal
      Get
        Return Me.GetFieldDec(Me(Me.dt740_399.ErogLibLettOColumn), Me.dt740_399.ErogLibLettOColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property ErogLibLettDed() As Decimal
      Get
        Return Me.GetFieldDec(Me(Me.dt740_399.ErogLibLettDedColumn), Me.dt740_399.ErogLibLettDedColumn.ColumnName, False)
      End Get
      Set(ByVal value As Decimal)
        Me.SetField(Me(Me.dt740_399.ErogLibLettDedColumn), value, Me.dt740_399.ErogLibLettDedColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property ErogLibLettDed(ByVal bolNegative As Boolean) As Decimal
      Get
        Return Me.GetFieldDec(Me(Me.dt740_399.ErogLibLettDedColumn), Me.dt740_399.ErogLibLettDedColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property ErogLibLettO_ter() As Decimal
      Get
        Return Me.GetFieldDec(Me(Me.dt740_399.ErogLibLettO_terColumn), Me.dt740_399.ErogLibLettO_terColumn.ColumnName, False)
      End Get
      Set(ByVal value As Decimal)
        Me.SetField(Me(Me.dt740_399.ErogLibLettO_terColumn), value, Me.dt740_399.ErogLibLettO_terColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property ErogLibLettO_ter(ByVal bolNegative As Boolean) As Decimal
      Get
        Return Me.GetFieldDec(Me(Me.dt740_399.ErogLibLettO_terColumn), Me.dt740_399.ErogLibLettO_terColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property ErogLib17bis() As Decimal
      Get
        Return Me.GetFieldDec(Me(Me.dt740_399.ErogLib17bisColumn), Me.dt740_399.ErogLib17bisColumn.ColumnName, False)
      End Get
      Set(ByVal value As Decimal)
        Me.SetField(Me(Me.dt740_399.ErogLib17bisColumn), value, Me.dt740_399.ErogLib17bisColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property ErogLib17bis(ByVal bolNegative As Boolean) As Decimal
      Get
        Return Me.GetFieldDec(Me(Me.dt740_399.ErogLib17bisColumn), Me.dt740_399.ErogLib17bisColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Sys_NumArc is part of the primary key, so it cannot be Nothing when the row is added, and at
    ''' most three characters fit.
    ''' </summary>
    Public Property Sys_NumArc() As String
      Get
        Return Me.GetFieldString(Me(Me.dt740_399.Sys_NumArcColumn), Me.dt740_399.Sys_NumArcColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(Me.dt740_399.Sys_NumArcColumn), value, Me.dt740_399.Sys_NumArcColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Assigning a value replaces the auto-incremented one, and the six-column unique key still
    ''' rejects a duplicate.
    ''' </summary>
    Public Property Sys_Identity() As Integer
      Get
        Return Me.GetFieldInt(Me(Me.dt740_399.Sys_IdentityColumn), Me.dt740_399.Sys_IdentityColumn.ColumnName)
      End Get
      Set(ByVal value As Integer)
        Me.SetField(Me(Me.dt740_399.Sys_IdentityColumn), value, Me.dt740_399.Sys_IdentityColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Must be set before the row is added, since the column allows no null and has no default.
    ''' </summary>
    Public Property Sys_NumDic() As Integer
      Get
        Return Me.GetFieldInt(Me(Me.dt740_399.Sys_NumDicColumn), Me.dt740_399.Sys_NumDicColumn.ColumnName)
      End Get
      Set(ByVal value As Integer)
        Me.SetField(Me(Me.dt740_399.Sys_NumDicColumn), value, Me.dt740_399.Sys_NumDicColumn.ColumnName)
      End Set
    End Property

  End Class

End Class
