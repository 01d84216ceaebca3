' Defines a typed DataSet holding one table named "740_455", with a typed table class and a typed
' row class that expose its eleven columns by name. The public constructor builds the schema in
' code through InitClass. The serialization constructor instead rebuilds it from the "XmlSchema"
' value, merges it in, and then calls InitVars. InitVars points the cached column and table fields
' at the objects now in the collections. Rows keep a reference to their table and read and write
' each field through base-class helpers, passing the current value and the column name.
Option Strict Off

Imports Bridator.Framework.Base.Serv_DefBase

<Serializable(),  _
 System.Diagnostics.DebuggerStepThrough()> _
Public Class ds740_455
  Inherits DataSetBase

  ''' <summary>
  ''' Builds the schema in code, so the dataset and its table are ready as soon as construction
  ''' ends.
  ''' </summary>
  Public Sub New()
    MyBase.New()
    Me.InitClass()
  End Sub
  ''' <summary>
  ''' Deserialization path: when a schema string is present, the structure comes from that XML
  ''' rather than from InitClass, and the stored data is loaded afterwards.
  ''' </summary>
  Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
    Dim schema As String
    schema = CStr(info.GetValue("XmlSchema", GetType(System.String)))
    If Not (schema Is Nothing) Then
      Dim ds As DataSet
      ds = New DataSet()
      ds.ReadXmlSchema(New Xml.XmlTextReader(New System.IO.StringReader(schema)))
      ' The typed table is created empty here. Merge then matches it by name and fills in its
      ' columns, so the table keeps its typed class while its columns come from the schema.
      If Not (ds.Tables("740_455") Is Nothing) Then
        Me.Tables.Add(New _740_455DataTable(ds.Tables("740_455")))
      End If
      Me.DataSetName = ds.DataSetName
      Me.EnforceConstraints = ds.EnforceConstraints
      ' MissingSchemaAction.Add copies into this dataset any columns, constraints or tables that
      ' the schema has and this dataset lacks, including the columns of the typed table added just
      ' above.
      Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
      ' Must run after Merge, because the columns that InitVars looks up by name only exist once
      ' the merge is done.
      Me.InitVars()
    Else
      Me.InitClass()
    End If
    ' Loads the serialized row data into the tables now in place, so the schema has to be complete
    ' before this call.
    Me.GetSerializationData(info, context)
  End Sub
  ''' <summary>
  ''' Rebinds the cached typed table after the Tables collection is replaced, as in deserialization
  ''' or Clone. If no "740_455" table is present, the field stays Nothing and the table's own
  ''' InitVars is skipped.
  ''' </summary>
  Friend Sub InitVars()
    Me.dt740_455 = CType(Me.Tables("740_455"), _740_455DataTable)
    If Not (Me.dt740_455 Is Nothing) Then
      Me.dt740_455.InitVars()
    End If
  End Sub
  Private Sub InitClass()
    Me.DataSetName = "ds740_455"
    Me.EnforceConstraints = True
    Me.dt740_455 = New _740_455DataTable()
    Me.Tables.Add(Me.dt740_455)
  End Sub
  ''' <summary>
  ''' Returning False here and in ShouldSerializeRelations keeps the Tables and Relations properties
  ''' out of property serialization.
  ''' </summary>
  Protected Overrides Function ShouldSerializeTables() As Boolean
    Return False
  End Function
  Protected Overrides Function ShouldSerializeRelations() As Boolean
    Return False
  End Function

  ''' <summary>
  ''' Matches on the exact runtime type with Is, so a subclass of objtype does not match. It returns
  ''' the first match, or Nothing when no table has that type. If objtype is not a DataTableBase,
  ''' the CType on a match throws InvalidCastException.
  ''' </summary>
  Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
    Dim tbl As DataTable
    For Each tbl In Me.Tables
      If (tbl.GetType Is objtype) Then
        Return CType(tbl, DataTableBase)
      End If
    Next
    Return Nothing
  End Function

  Private dt740_455 As _740_455DataTable
  Public ReadOnly Property _740_455() As _740_455DataTable
    Get
      Return Me.dt740_455
    End Get
  End Property
  ''' <summary>
  ''' The base Clone copies the schema into new table and column objects, so InitVars is needed to
  ''' point the clone's cached fields at its own table and not at this instance's.
  ''' </summary>
  Public Overrides Function Clone() As Data.DataSet
    Dim cln As ds740_455 = CType(MyBase.Clone, ds740_455)
    cln.InitVars()
    Return cln
  End Function

  <Diagnostics.DebuggerStepThrough()> _
  Public Class _740_455DataTable
    Inherits DataTableBase
    Implements System.Collections.IEnumerable

    Friend Sub New()
      MyBase.New("740_455")
      Me.InitClass()
      MyBase.NomeDatabase = "BNSTUDIO-2025"
      MyBase.YearForDbUnico = "2025"
      MyBase.Schema = ""
      MyBase.OrdineAggiornamento = 0
      MyBase.ProgramNs = "daltadex"
    End Sub
    ''' <summary>
    ''' Takes only the table name and adds no columns. Its column fields stay Nothing until the
    ''' columns arrive, for example through Merge, and InitVars is then called.
    ''' </summary>
    Friend Sub New(ByVal table As DataTable)
      MyBase.New(table.TableName)
      MyBase.NomeDatabase = "BNSTUDIO-2025"
      MyBase.YearForDbUnico = "2025"
      MyBase.Schema = ""
      MyBase.OrdineAggiornamento = 0
      MyBase.ProgramNs = "daltadex"
    End Sub
    ''' <summary>
    ''' Looks up each column by name, so a column missing from the current schema leaves its field
    ''' Nothing. Any row property that uses that field then fails.
    ''' </summary>
    Friend Sub InitVars()
      Me.dcFLAG = MyBase.Columns("FLAG")
      Me.dcDatVar = MyBase.Columns("DatVar")
      Me.dcOraVar = MyBase.Columns("OraVar")
      Me.dcFlagEdit = MyBase.Columns("FlagEdit")
      Me.dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
      Me.dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
      Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
      Me.dcS147IdRuling = MyBase.Columns("S147IdRuling")
      Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
      Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
      Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
    End Sub
    Private Sub InitClass()
      Me.dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
      ' MaxLength is enforced by DataColumn: assigning a longer string, for example 2 characters
      ' to FLAG, throws ArgumentException. The same holds for the other limits below.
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
      ' Only the three Chiave columns carry the "PK" extended property, while the unique
      ' constraint below spans five columns.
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
      Me.dcS147IdRuling = New DataColumn("S147IdRuling", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcS147IdRuling.MaxLength = 14
      MyBase.Columns.Add(Me.dcS147IdRuling)
      Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcSys_NumArc.MaxLength = 3
      MyBase.Columns.Add(Me.dcSys_NumArc)
      ' AutoIncrement with seed 1 and step 1 gives rows 1, 2, 3 and so on in the order they are
      ' created, so the key stays unique even when the other four key columns repeat.
      Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
      Me.dcSys_Identity.AllowDBNull = False
      Me.dcSys_Identity.AutoIncrement = True
      Me.dcSys_Identity.AutoIncrementSeed = 1
      Me.dcSys_Identity.AutoIncrementStep = 1
      MyBase.Columns.Add(Me.dcSys_Identity)
      ' AllowDBNull False with no default or auto-increment means a row whose Sys_NumDic was never
      ' set throws NoNullAllowedException when it is added to the table.
      Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
      Me.dcSys_NumDic.AllowDBNull = False
      MyBase.Columns.Add(Me.dcSys_NumDic)

      ' The True argument makes this constraint the table's primary key, in the column order
      ' FindByKey relies on. A second row with the same five values throws ConstraintException.
      Dim newUqc As New UniqueConstraint("Uqc740_455", New DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcSys_NumArc, Me.dcSys_Identity}, True)
      MyBase.Constraints.Add(newUqc)
    End Sub
    Private dcFLAG As DataColumn
    Public ReadOnly Property FLAGColumn() As DataColumn
      Get
        Return Me.dcFLAG
      End Get
    End Property
    Private dcDatVar As DataColumn
    Public ReadOnly Property DatVarColumn() As DataColumn
      Get
        Return Me.dcDatVar
      End Get
    End Property
    Private dcOraVar As DataColumn
    Public ReadOnly Property OraVarColumn() As DataColumn
      Get
        Return Me.dcOraVar
      End Get
    End Property
    Private dcFlagEdit As DataColumn
    Public ReadOnly Property FlagEditColumn() As DataColumn
      Get
        Return Me.dcFlagEdit
      End Get
    End Property
    Private dcChiavePadreDic As DataColumn
    Public ReadOnly Property ChiavePadreDicColumn() As DataColumn
      Get
        Return Me.dcChiavePadreDic
      End Get
    End Property
    Private dcChiavePadreCustom As DataColumn
    Public ReadOnly Property ChiavePadreCustomColumn() As DataColumn
      Get
        Return Me.dcChiavePadreCustom
      End Get
    End Property
    Private dcChiaveCustom As DataColumn
    Public ReadOnly Property ChiaveCustomColumn() As DataColumn
      Get
        Return Me.dcChiaveCustom
      End Get
    End Property
    Private dcS147IdRuling As DataColumn
    Public ReadOnly Property S147IdRulingColumn() As DataColumn
      Get
        Return Me.dcS147IdRuling
      End Get
    End Property
    Private dcSys_NumArc As DataColumn
    Public ReadOnly Property Sys_NumArcColumn() As DataColumn
      Get
        Return Me.dcSys_NumArc
      End Get
    End Property
    Private dcSys_Identity As DataColumn
    Public ReadOnly Property Sys_IdentityColumn() As DataColumn
      Get
        Return Me.dcSys_Identity
      End Get
    End Property
    Private dcSys_NumDic As DataColumn
    Public ReadOnly Property Sys_NumDicColumn() As DataColumn
      Get
        Return Me.dcSys_NumDic
      End Get
    End Property


    Public ReadOnly Property Count() As Integer
      Get
        Return MyBase.Rows.Count
      End Get
    End Property

    ''' <summary>
    ''' Casts the row at that position. An index outside 0 to Count minus 1 throws from the Rows
    ''' collection.
    ''' </summary>
    Default Public ReadOnly Property Item(ByVal index As Integer) As _740_455Row
      Get
        Return CType(MyBase.Rows(index), _740_455Row)
      End Get
    End Property

    Public Overrides Function Clone() As Data.DataTable
      Dim cln As _740_455DataTable = CType(MyBase.Clone, _740_455DataTable)
      cln.InitVars()
      Return cln
    End Function

    ''' <summary>
    ''' NewRow goes through the NewRowFromBuilder override, so the cast succeeds. The row stays
    ''' detached, and unchecked against constraints, until it is passed to Add_740_455Row.
    ''' </summary>
    Public Function New_740_455Row() As _740_455Row
      Return CType(MyBase.NewRow, _740_455Row)
    End Function

    Public Sub Remove_740_455Row(ByVal row As _740_455Row)
      MyBase.Rows.Remove(row)
    End Sub

    ''' <summary>
    ''' Adding checks MaxLength, non-null and the unique key, and assigns the next Sys_Identity
    ''' value if none was set.
    ''' </summary>
    Public Sub Add_740_455Row(ByVal row As _740_455Row)
      MyBase.Rows.Add(row)
    End Sub

    ''' <summary>
    ''' Enumerates the underlying DataRow objects, each of which is a _740_455Row because of
    ''' NewRowFromBuilder.
    ''' </summary>
    Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
      Return MyBase.Rows.GetEnumerator
    End Function

    ''' <summary>
    ''' Every row the table creates, including through NewRow and when loading data, comes through
    ''' here, which is what lets the typed casts elsewhere succeed.
    ''' </summary>
    Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
      Return New _740_455Row(builder)
    End Function

    Protected Overrides Function GetRowType() As System.Type
      Return GetType(_740_455Row)
    End Function

    ''' <summary>
    ''' Arguments are passed in the primary-key order set in InitClass. Rows.Find returns Nothing
    ''' when no row has all five values.
    ''' </summary>
    Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _740_455Row
      Return CType(MyBase.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _740_455Row)
    End Function
  End Class
  <Diagnostics.DebuggerStepThrough()> _
  Public Class _740_455Row
    Inherits DataRowBase
    Private dt740_455 As _740_455DataTable
    ''' <summary>
    ''' The typed table is cached once at construction, and every property reads its column fields
    ''' through it, so the table's InitVars or InitClass must already have set those fields.
    ''' </summary>
    Friend Sub New(ByVal rb As DataRowBuilder)
      MyBase.New(rb)
      Me.dt740_455 = Me.Table
    End Sub


    ''' <summary>
    ''' Each property hands the current cell value and the column name to the base helpers, which
    ''' decide how a DBNull value is returned and how the value is stored.
    ''' </summary>
    Public Property FLAG() As String
      Get
        Return MyBase.GetFieldString(Me(dt740_455.FLAGColumn), dt740_455.FLAGColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        MyBase.SetField(Me(dt740_455.FLAGColumn), value, dt740_455.FLAGColumn.ColumnName)
      End Set
    End Property

    Public Property DatVar() As String
      Get
        Return MyBase.GetFieldString(Me(dt740_455.DatVarColumn), dt740_455.DatVarColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        MyBase.SetField(Me(dt740_455.DatVarColumn), value, dt740_455.DatVarColumn.ColumnName)
      End Set
    End Property

    Public Property OraVar() As String
      Get
        Return MyBase.GetFieldString(Me(dt740_455.OraVarColumn), dt740_455.OraVarColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        MyBase.SetField(Me(dt740_455.OraVarColumn), value, dt740_455.OraVarColumn.ColumnName)
      End Set
    End Property

    Public Property FlagEdit() As String
      Get
        Return MyBase.GetFieldString(Me(dt740_455.FlagEditColumn), dt740_455.FlagEditColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        MyBase.SetField(Me(dt740_455.FlagEditColumn), value, dt740_455.FlagEditColumn.ColumnName)
      End Set
    End Property

    Public Property ChiavePadreDic() As String
      Get
        Return MyBase.GetFieldString(Me(dt740_455.ChiavePadreDicColumn), dt740_455.ChiavePadreDicColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        MyBase.SetField(Me(dt740_455.ChiavePadreDicColumn), value, dt740_455.ChiavePadreDicColumn.ColumnName)
      End Set
    End Property

    Public Property ChiavePadreCustom() As String
      Get
        Return MyBase.GetFieldString(Me(dt740_455.ChiavePadreCustomColumn), dt740_455.ChiavePadreCustomColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        MyBase.SetField(Me(dt740_455.ChiavePadreCustomColumn), value, dt740_455.ChiavePadreCustomColumn.ColumnName)
      End Set
    End Property

    Public Property ChiaveCustom() As String
      Get
        Return MyBase.GetFieldString(Me(dt740_455.ChiaveCustomColumn), dt740_455.ChiaveCustomColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        MyBase.SetField(Me(dt740_455.ChiaveCustomColumn), value, dt740_455.ChiaveCustomColumn.ColumnName)
      End Set
    End Property

    Public Property S147IdRuling() As String
      Get
        Return MyBase.GetFieldString(Me(dt740_455.S147IdRulingColumn), dt740_455.S147IdRulingColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        MyBase.SetField(Me(dt740_455.S147IdRulingColumn), value, dt740_455.S147IdRulingColumn.ColumnName)
      End Set
    End Property

    Public Property Sys_NumArc() As String
      Get
        Return MyBase.GetFieldString(Me(dt740_455.Sys_NumArcColumn), dt740_455.Sys_NumArcColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        MyBase.SetField(Me(dt740_455.Sys_NumArcColumn), value, dt740_455.Sys_NumArcColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Read through GetFieldInt rather than GetFieldString because the column type is Int32.
    ''' Sys_NumDic below does the same.
    ''' </summary>
    Public Property Sys_Identity() As Integer
      Get
        Return MyBase.GetFieldInt(Me(dt740_455.Sys_IdentityColumn), dt740_455.Sys_IdentityColumn.ColumnName)
      End Get
      Set(ByVal value As Integer)
        MyBase.SetField(Me(dt740_455.Sys_IdentityColumn), value, dt740_455.Sys_IdentityColumn.ColumnName)
      End Set
    End Property

    Public Property Sys_NumDic() As Integer
      Get
        Return MyBase.GetFieldInt(Me(dt740_455.Sys_NumDicColumn), dt740_455.Sys_NumDicColumn.ColumnName)
      End Get
      Set(ByVal value As Integer)
        MyBase.SetField(Me(dt740_455.Sys_NumDicColumn), value, dt740_455.Sys_NumDicColumn.ColumnName)
      End Set
    End Property


  End Class

End Class
