' Defines a typed DataSet with one table, 740_142, built on the framework's DataSetBase,
' DataTableBase and DataRowBase classes. The dataset's InitClass creates the table, and the
' table's InitClass creates its thirteen columns and a five-column primary key. When a table comes
' instead from a serialized schema or from Clone, InitVars must run afterwards to bind the cached
' table and column fields by name. Rows the table builds are _740_142Row objects, whose properties
' read and write values through the base class GetField and SetField helpers, passing the column's
' name.
Imports Bridator.Framework.Base.Serv_DefBase

'''<summary>
'''Represent a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(), _
 Global.System.Diagnostics.DebuggerStepThrough()> _
Public Class ds740_142
  Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

  ''' <summary>
  ''' Cached reference to the table in Tables; set by InitClass or by InitVars, and Nothing if a
  ''' loaded schema had no 740_142 table.
  ''' </summary>
  Private dt740_142 As _740_142DataTable

  Public Sub New()
    Me.InitClass()
  End Sub

  ''' <summary>
  ''' Deserialization path: the schema travels as an XML string under "XmlSchema", is loaded into a
  ''' scratch DataSet, and the typed table is wrapped around the scratch table's name before merging
  ''' so that the merged columns land in a _740_142DataTable rather than a plain DataTable.
  ''' </summary>
  Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
    Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(String)))
    If (Not (strSchema) Is Nothing) Then
      Dim ds As DataSet = New DataSet()
      ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
      ' The typed table is added only if the schema names it; otherwise Merge adds whatever tables
      ' the schema has, and dt740_142 stays Nothing after InitVars.
      If (Not (ds.Tables("740_142")) Is Nothing) Then
        Me.Tables.Add(New _740_142DataTable(ds.Tables("740_142")))
      End If
      Me.DataSetName = ds.DataSetName
      Me.EnforceConstraints = ds.EnforceConstraints
      ' Merge with MissingSchemaAction.Add copies the columns and constraints into the empty typed
      ' table; InitVars has to follow, because before this the table has no columns to bind.
      Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
      Me.InitVars()
    Else
      ' No schema was stored, so the dataset is built from scratch exactly as the public
      ' constructor does.
      Me.InitClass()
    End If
    MyBase.GetSerializationData(info, context)
  End Sub

  ''' <summary>
  ''' Binds dt740_142 by table name and then asks the table to bind its column fields, so every
  ''' typed accessor points at the objects actually held in Tables.
  ''' </summary>
  Friend Sub InitVars()
    Me.dt740_142 = CType(Me.Tables("740_142"), _740_142DataTable)
    If (Not (Me.dt740_142) Is Nothing) Then
      Me.dt740_142.InitVars()
    End If
  End Sub

  Private Sub InitClass()
    Me.DataSetName = "ds740_142"
    Me.EnforceConstraints = True
    Me.dt740_142 = New _740_142DataTable()
    Me.Tables.Add(Me.dt740_142)
  End Sub

  ''' <summary>
  ''' Returning False tells the serializer that the Tables collection need not be written out, since
  ''' this class rebuilds it itself in InitClass or in the deserialization constructor.
  ''' </summary>
  Protected Overrides Function ShouldSerializeTables() As Boolean
    Return False
  End Function

  ''' <summary>
  ''' Same reasoning as for Tables: no relations are persisted through the Relations property.
  ''' </summary>
  Protected Overrides Function ShouldSerializeRelations() As Boolean
    Return False
  End Function

  ''' <summary>
  ''' Matches on the exact runtime type, so a subclass of objtype is not found; returns Nothing when
  ''' no table matches, and the cast throws if the matching table is not a DataTableBase.
  ''' </summary>
  Public Overloads Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
    For Each dt As DataTable In Me.Tables
      If Equals(dt.GetType(), objtype) Then Return CType(dt, DataTableBase)
    Next
    Return Nothing
  End Function

  Public ReadOnly Property _740_142() As _740_142DataTable
    Get
      Return Me.dt740_142
    End Get
  End Property

  ''' <summary>
  ''' The base Clone copies the schema only; InitVars rebinds the clone's own cached fields to the
  ''' tables it now holds, so that its typed property does not return Nothing.
  ''' </summary>
  Public Overrides Function Clone() As Global.System.Data.DataSet
    Dim cln As ds740_142 = CType(MyBase.Clone, ds740_142)
    cln.InitVars()
    Return cln
  End Function

  <Global.System.Diagnostics.DebuggerStepThrough()> _
  Public Class _740_142DataTable
    Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
    Implements Global.System.Collections.IEnumerable

    Private dcFLAG As Global.System.Data.DataColumn

    Private dcDatVar As Global.System.Data.DataColumn

    Private dcOraVar As Global.System.Data.DataColumn

    Private dcFlagEdit As Global.System.Data.DataColumn

    Private dcChiavePadreDic As Global.System.Data.DataColumn

    Private dcChiavePadreCustom As Global.System.Data.DataColumn

    Private dcChiaveCustom As Global.System.Data.DataColumn

    Private dcCalc_P As Global.System.Data.DataColumn

    Private dcP90_Codice As Global.System.Data.DataColumn

    Private dcP90_Importo As Global.System.Data.DataColumn

    Private dcSys_NumArc As Global.System.Data.DataColumn

    Private dcSys_Identity As Global.System.Data.DataColumn

    Private dcSys_NumDic As Global.System.Data.DataColumn

    ''' <summary>
    ''' Builds the columns first, then sets the base class properties to fixed values for this
    ''' table.
    ''' </summary>
    Friend Sub New()
      MyBase.New("740_142")
      Me.InitClass()
      Me.NomeDatabase = "TELROTRO-2025"
      Me.YearForDbUnico = "2025"
      Me.Schema = ""
      Me.OrdineAggiornamento = 0
      Me.ProgramNs = "daltadex"
    End Sub

    ''' <summary>
    ''' Used by the deserialization path: it takes only the name of the given table and adds no
    ''' columns, which come later from Merge, so InitVars must be called before any column property
    ''' is used.
    ''' </summary>
    Friend Sub New(ByVal table As Global.System.Data.DataTable)
      MyBase.New(table.TableName)
      Me.NomeDatabase = "TELROTRO-2025"
      Me.YearForDbUnico = "2025"
      Me.Schema = ""
      Me.OrdineAggiornamento = 0
      Me.ProgramNs = "daltadex"
    End Sub

    ''' <summary>
    ''' Looks each column up by name; a column absent from a loaded schema leaves its field Nothing,
    ''' and its typed accessor then fails.
    ''' </summary>
    Friend Sub InitVars()
      Me.dcFLAG = MyBase.Columns("FLAG")
      Me.dcDatVar = MyBase.Columns("DatVar")
      Me.dcOraVar = MyBase.Columns("OraVar")
      Me.dcFlagEdit = MyBase.Columns("FlagEdit")
      Me.dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
      Me.dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
      Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
      Me.dcCalc_P = MyBase.Columns("Calc_P")
      Me.dcP90_Codice = MyBase.Columns("P90_Codice")
      Me.dcP90_Importo = MyBase.Columns("P90_Importo")
      Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
      Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
      Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
    End Sub

    ''' <summary>
    ''' For string columns DataColumn enforces MaxLength, so for example assigning "12345" to
    ''' OraVar, whose limit is 4, raises an ArgumentException.
    ''' </summary>
    Private Sub InitClass()
      Me.dcFLAG = New Global.System.Data.DataColumn("FLAG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
      Me.dcFLAG.MaxLength = 1
      MyBase.Columns.Add(Me.dcFLAG)
      Me.dcDatVar = New Global.System.Data.DataColumn("DatVar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
      Me.dcDatVar.MaxLength = 6
      MyBase.Columns.Add(Me.dcDatVar)
      Me.dcOraVar = New Global.System.Data.DataColumn("OraVar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
      Me.dcOraVar.MaxLength = 4
      MyBase.Columns.Add(Me.dcOraVar)
      Me.dcFlagEdit = New Global.System.Data.DataColumn("FlagEdit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
      Me.dcFlagEdit.MaxLength = 1
      MyBase.Columns.Add(Me.dcFlagEdit)
      Me.dcChiavePadreDic = New Global.System.Data.DataColumn("ChiavePadreDic", GetType(String), Nothing, Global.System.Data.MappingType.Element)
      Me.dcChiavePadreDic.MaxLength = 4
      ' The "PK" extended property marks only the three Chiave columns; the primary key built at
      ' the end of InitClass also includes Sys_NumArc and Sys_Identity.
      Me.dcChiavePadreDic.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(Me.dcChiavePadreDic)
      Me.dcChiavePadreCustom = New Global.System.Data.DataColumn("ChiavePadreCustom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
      Me.dcChiavePadreCustom.MaxLength = 3
      Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(Me.dcChiavePadreCustom)
      Me.dcChiaveCustom = New Global.System.Data.DataColumn("ChiaveCustom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
      Me.dcChiaveCustom.MaxLength = 3
      Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(Me.dcChiaveCustom)
      Me.dcCalc_P = New Global.System.Data.DataColumn("Calc_P", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcCalc_P)
      Me.dcP90_Codice = New Global.System.Data.DataColumn("P90_Codice", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcP90_Codice)
      Me.dcP90_Importo = New Global.System.Data.DataColumn("P90_Importo", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcP90_Importo)
      Me.dcSys_NumArc = New Global.System.Data.DataColumn("Sys_NumArc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
      Me.dcSys_NumArc.MaxLength = 3
      MyBase.Columns.Add(Me.dcSys_NumArc)
      Me.dcSys_Identity = New Global.System.Data.DataColumn("Sys_Identity", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
      Me.dcSys_Identity.AllowDBNull = False
      ' With seed 1 and step 1, rows added to an empty table get Sys_Identity 1, 2, 3 and so on.
      Me.dcSys_Identity.AutoIncrement = True
      Me.dcSys_Identity.AutoIncrementSeed = 1
      Me.dcSys_Identity.AutoIncrementStep = 1
      MyBase.Columns.Add(Me.dcSys_Identity)
      Me.dcSys_NumDic = New Global.System.Data.DataColumn("Sys_NumDic", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
      ' Sys_NumDic has no default, so a row must have it set before Rows.Add, or a
      ' NoNullAllowedException is raised.
      Me.dcSys_NumDic.AllowDBNull = False
      MyBase.Columns.Add(Me.dcSys_NumDic)
      ' The True argument makes this unique constraint the table's primary key, so its five
      ' columns become non-null and their order is the order FindByKey must pass values in.
      Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Uqc740_142", New Global.System.Data.DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcSys_NumArc, Me.dcSys_Identity}, True))
    End Sub

    Public ReadOnly Property FLAGColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcFLAG
      End Get
    End Property

    Public ReadOnly Property DatVarColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcDatVar
      End Get
    End Property

    Public ReadOnly Property OraVarColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcOraVar
      End Get
    End Property

    Public ReadOnly Property FlagEditColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcFlagEdit
      End Get
    End Property

    Public ReadOnly Property ChiavePadreDicColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcChiavePadreDic
      End Get
    End Property

    Public ReadOnly Property ChiavePadreCustomColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcChiavePadreCustom
      End Get
    End Property

    Public ReadOnly Property ChiaveCustomColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcChiaveCustom
      End Get
    End Property

    Public ReadOnly Property Calc_PColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcCalc_P
      End Get
    End Property

    Public ReadOnly Property P90_CodiceColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcP90_Codice
      End Get
    End Property

    Public ReadOnly Property P90_ImportoColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcP90_Importo
      End Get
    End Property

    Public ReadOnly Property Sys_NumArcColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcSys_NumArc
      End Get
    End Property

    Public ReadOnly Property Sys_IdentityColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcSys_Identity
      End Get
    End Property

    Public ReadOnly Property Sys_NumDicColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcSys_NumDic
      End Get
    End Property

    ''' <summary>
    ''' Counts every row in Rows, including rows marked deleted that have not yet been accepted.
    ''' </summary>
    Public ReadOnly Property Count() As Integer
      Get
        Return Me.Rows.Count
      End Get
    End Property

    ''' <summary>
    ''' Casts the row at the given position; an index outside 0 to Count minus 1 throws from Rows.
    ''' </summary>
    Default Public ReadOnly Property Item(ByVal index As Integer) As _740_142Row
      Get
        Return CType(MyBase.Rows(index), _740_142Row)
      End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataTable
      Dim cln As _740_142DataTable = CType(MyBase.Clone, _740_142DataTable)
      cln.InitVars()
      Return cln
    End Function

    ''' <summary>
    ''' NewRow goes through NewRowFromBuilder, so the result is already a _740_142Row; it stays
    ''' detached until passed to Add_740_142Row.
    ''' </summary>
    Public Function New_740_142Row() As _740_142Row
      Return CType(Me.NewRow, _740_142Row)
    End Function

    Public Sub Remove_740_142Row(ByVal row As _740_142Row)
      Me.Rows.Remove(row)
    End Sub

    Public Sub Add_740_142Row(ByVal row As _740_142Row)
      Me.Rows.Add(row)
    End Sub

    ''' <summary>
    ''' Enumerates Rows directly; the items are typed rows because NewRowFromBuilder creates every
    ''' row this table builds.
    ''' </summary>
    Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
      Return Me.Rows.GetEnumerator
    End Function

    Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
      Return New _740_142Row(builder)
    End Function

    Protected Overrides Function GetRowType() As Global.System.Type
      Return GetType(_740_142Row)
    End Function

    ''' <summary>
    ''' Values must follow the primary key order ChiavePadreDic, ChiavePadreCustom, ChiaveCustom,
    ''' Sys_NumArc, Sys_Identity; returns Nothing when no row has that key.
    ''' </summary>
    Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _740_142Row
      Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _740_142Row)
    End Function
  End Class

  <Global.System.Diagnostics.DebuggerStepThrough()> _
  Public Class _740_142Row
    Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

    ''' <summary>
    ''' Owning table, cached once in the constructor so each accessor can reach its column without a
    ''' lookup by name.
    ''' </summary>
    Private dt740_142 As _740_142DataTable

    ''' <summary>
    ''' Me.Table is already set by the builder, and it is the _740_142DataTable that called
    ''' NewRowFromBuilder.
    ''' </summary>
    Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
      MyBase.New(rb)
      Me.dt740_142 = CType(Me.Table, _740_142DataTable)
    End Sub

    Public Property FLAG() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_142.FLAGColumn), Me.dt740_142.FLAGColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        MyBase.SetField(Me(Me.dt740_142.FLAGColumn), value, Me.dt740_142.FLAGColumn.ColumnName)
      End Set
    End Property

    Public Property DatVar() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_142.DatVarColumn), Me.dt740_142.DatVarColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        MyBase.SetField(Me(Me.dt740_142.DatVarColumn), value, Me.dt740_142.DatVarColumn.ColumnName)
      End Set
    End Property

    Public Property OraVar() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_142.OraVarColumn), Me.dt740_142.OraVarColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        MyBase.SetField(Me(Me.dt740_142.OraVarColumn), value, Me.dt740_142.OraVarColumn.ColumnName)
      End Set
    End Property

    Public Property FlagEdit() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_142.FlagEditColumn), Me.dt740_142.FlagEditColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        MyBase.SetField(Me(Me.dt740_142.FlagEditColumn), value, Me.dt740_142.FlagEditColumn.ColumnName)
      End Set
    End Property

    Public Property ChiavePadreDic() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_142.ChiavePadreDicColumn), Me.dt740_142.ChiavePadreDicColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        MyBase.SetField(Me(Me.dt740_142.ChiavePadreDicColumn), value, Me.dt740_142.ChiavePadreDicColumn.ColumnName)
      End Set
    End Property

    Public Property ChiavePadreCustom() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_142.ChiavePadreCustomColumn), Me.dt740_142.ChiavePadreCustomColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        MyBase.SetField(Me(Me.dt740_142.ChiavePadreCustomColumn), value, Me.dt740_142.ChiavePadreCustomColumn.ColumnName)
      End Set
    End Property

    Public Property ChiaveCustom() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_142.ChiaveCustomColumn), Me.dt740_142.ChiaveCustomColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        MyBase.SetField(Me(Me.dt740_142.ChiaveCustomColumn), value, Me.dt740_142.ChiaveCustomColumn.ColumnName)
      End Set
    End Property

    Public Property Calc_P() As Short
      Get
        Return MyBase.GetFieldShort(Me(Me.dt740_142.Calc_PColumn), Me.dt740_142.Calc_PColumn.ColumnName)
      End Get
      Set(ByVal value As Short)
        MyBase.SetField(Me(Me.dt740_142.Calc_PColumn), value, Me.dt740_142.Calc_PColumn.ColumnName)
      End Set
    End Property

    Public Property P90_Codice() As Short
      Get
        Return MyBase.GetFieldShort(Me(Me.dt740_142.P90_CodiceColumn), Me.dt740_142.P90_CodiceColumn.ColumnName)
      End Get
      Set(ByVal value As Short)
        ' The test searches for the value's text inside the pipe-separated list: a value of 12 is
        ' found and stored, while 5 is not found, so a message box is shown and the field keeps
        ' its previous value without an exception.
        If Not ("0|1|2|3|6|7|8|9|10|11|12|13".Contains(value.ToString())) Then
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P90_Codice della tabella 740_142", value.ToString()))
        Else
          MyBase.SetField(Me(Me.dt740_142.P90_CodiceColumn), value, Me.dt740_142.P90_CodiceColumn.ColumnName)
        End If
      End Set
    End Property

    Public Property P90_Importo() As Long
      Get
        ' Same as reading P90_Importo(False); the Boolean is handed to the base helper unchanged.
        Return MyBase.GetFieldlong(Me(Me.dt740_142.P90_ImportoColumn), Me.dt740_142.P90_ImportoColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        MyBase.SetField(Me(Me.dt740_142.P90_ImportoColumn), value, Me.dt740_142.P90_ImportoColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Read-only overload that lets the caller choose the Boolean passed to GetFieldlong; the
    ''' parameterless property always passes False.
    ''' </summary>
    Public ReadOnly Property P90_Importo(ByVal bolNegative As Boolean) As Long
      Get
        Return MyBase.GetFieldlong(Me(Me.dt740_142.P90_ImportoColumn), Me.dt740_142.P90_ImportoColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property Sys_NumArc() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_142.Sys_NumArcColumn), Me.dt740_142.Sys_NumArcColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        MyBase.SetField(Me(Me.dt740_142.Sys_NumArcColumn), value, Me.dt740_142.Sys_NumArcColumn.ColumnName)
      End Set
    End Property

    Public Property Sys_Identity() As Integer
      Get
        Return MyBase.GetFieldInt(Me(Me.dt740_142.Sys_IdentityColumn), Me.dt740_142.Sys_IdentityColumn.ColumnName)
      End Get
      Set(ByVal value As Integer)
        ' The column auto-increments, but an explicit value written here overrides it and still
        ' must keep the five-column key unique.
        MyBase.SetField(Me(Me.dt740_142.Sys_IdentityColumn), value, Me.dt740_142.Sys_IdentityColumn.ColumnName)
      End Set
    End Property

    Public Property Sys_NumDic() As Integer
      Get
        Return MyBase.GetFieldInt(Me(Me.dt740_142.Sys_NumDicColumn), Me.dt740_142.Sys_NumDicColumn.ColumnName)
      End Get
      Set(ByVal value As Integer)
        MyBase.SetField(Me(Me.dt740_142.Sys_NumDicColumn), value, Me.dt740_142.Sys_NumDicColumn.ColumnName)
      End Set
    End Property

  End Class

End Class
