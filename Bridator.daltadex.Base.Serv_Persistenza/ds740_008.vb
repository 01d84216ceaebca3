' Defines a typed DataSet that holds one table named "740_008", plus a typed table class that
' declares its nine columns and a row class that exposes each column as a property. A new instance
' builds the table and its columns through InitClass. A deserialized instance rebuilds them from
' the XML schema stored in the serialization info, merges it in, and then reads the data. After
' deserialization and after Clone, InitVars must run so the cached table and column fields point
' at the objects actually in the collections, because every row property reads its cell through
' those cached columns.
Imports System
Imports System.Collections.Generic
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml
Imports Bridator.Framework.Base.Serv_DefBase

<Serializable(), _
 System.Diagnostics.DebuggerStepThrough()> _
Public Class ds740_008
  Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

#Region "   Variables   "
  ''' <summary>
  ''' Cached reference to the single table. It is set by InitClass or rebound by InitVars, and it is
  ''' what the _740_008 property returns.
  ''' </summary>
  Private dt740_008 As _740_008DataTable
#End Region

#Region "   Constructors   "
  Public Sub New()
    InitClass()
  End Sub
  '---------------------------------------------------------------------
  Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
    ' GetValue throws if there is no "XmlSchema" entry. A stored null becomes Nothing here and
    ' sends control to InitClass, which builds the schema from code instead.
    Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(System.String)))
    If (strSchema IsNot Nothing) Then
      Dim ds As DataSet = New DataSet()
      ' The schema is read into a scratch DataSet first, so its table, dataset name and constraint
      ' setting can be copied onto this instance.
      ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
      If (ds.Tables("740_008") IsNot Nothing) Then
        ' The typed table is added before Merge so that merged columns land in the typed class and
        ' rows are created as _740_008Row. This constructor adds no columns itself; they come from
        ' the merge.
        Tables.Add(New _740_008DataTable(ds.Tables("740_008")))
      End If

      Me.DataSetName = ds.DataSetName
      Me.EnforceConstraints = ds.EnforceConstraints
      ' MissingSchemaAction.Add copies the schema's columns and constraints into the existing
      ' table. InitVars must follow, because until then the column fields are unset.
      Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
      InitVars()
    Else
      InitClass()
    End If
    ' Reads the serialized rows into the tables set up above, so the schema steps must come first.
    MyBase.GetSerializationData(info, context)
  End Sub
#End Region

#Region "   InitVars   "
  Friend Sub InitVars()
        ' CType yields Nothing when no table has that name; in that case the column fields are
        ' left untouched.
        dt740_008 = CType(Tables("740_008"), _740_008DataTable)
        If Not (dt740_008 Is Nothing) Then dt740_008.InitVars()
  End Sub
#End Region

#Region "   InitClass   "
  Private Sub InitClass()
    Me.DataSetName = "ds740_008"
    Me.EnforceConstraints = True

    dt740_008 = New _740_008DataTable()
    Tables.Add(dt740_008)
  End Sub
#End Region

#Region "   ShouldSerialize   "
  ''' <summary>
  ''' Returning False here and for Relations keeps both collections out of the designer output; the
  ''' deserializing constructor rebuilds them from the XmlSchema entry instead.
  ''' </summary>
  Protected Overrides Function ShouldSerializeTables() As Boolean
    Return False
  End Function
  '---------------------------------------------------------------------
  Protected Overrides Function ShouldSerializeRelations() As Boolean
    Return False
  End Function
#End Region

#Region "   Get Tabelle"
  ''' <summary>
  ''' Matches on the exact runtime type, so a subclass of objtype is not found. Returns Nothing when
  ''' no table matches, for example for any type other than _740_008DataTable here.
  ''' </summary>
  Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase

    For Each dttable As DataTable In Tables
      If Object.Equals(dttable.GetType, objtype) Then
        Return CType(dttable, DataTableBase)
      End If
    Next

    Return Nothing
  End Function
#End Region

#Region "   Properties   "
  Public ReadOnly Property _740_008() As _740_008DataTable
    Get
      Return dt740_008
    End Get
  End Property
#End Region

#Region "   Clone   "
  Public Overrides Function Clone() As DataSet
    ' The base clone builds its own table collection, so InitVars rebinds the field to the table
    ' now inside the clone instead of leaving it on a stale object.
    Dim clone_ As ds740_008 = CType(MyBase.Clone, ds740_008)
    clone_.InitVars()

    Return clone_
  End Function
#End Region

  <System.Diagnostics.DebuggerStepThrough()> _
  Public Class _740_008DataTable
    Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
    Implements System.Collections.IEnumerable

#Region "   Variables   "
    ''' <summary>
    ''' Column fields are cached so row properties avoid lookups by name. They stay Nothing until
    ''' InitClass or InitVars assigns them.
    ''' </summary>
    Private dcFLAG As DataColumn

    Private dcDatVar As DataColumn

    Private dcOraVar As DataColumn

    Private dcFlagEdit As DataColumn

    Private dcKeyMemo As DataColumn

    Private dcDescr As DataColumn

    Private dcLenDoc As DataColumn

    Private dcMemoText As DataColumn

    Private dcSys_Identity As DataColumn

#End Region

#Region "   Constructors   "
    Friend Sub New()
      ' The name must stay "740_008" because the dataset and its InitVars look the table up by
      ' that string.
      MyBase.New("740_008")
      InitClass()

      ' These are the same fixed values as in the copy constructor below, so change both together.
      NomeDatabase = "BNSTUDIO-2025"
      YearForDbUnico = "2025"
      Schema = ""
      OrdineAggiornamento = 0
      ProgramNs = "daltadex"
    End Sub
    '-------------------------------------------------------------------
    Friend Sub New(ByVal table As DataTable)
      ' Only the name is copied. Columns arrive later through the dataset's Merge, after which
      ' InitVars binds them.
      MyBase.New(table.TableName)

      NomeDatabase = "BNSTUDIO-2025"
      YearForDbUnico = "2025"
      Schema = ""
      OrdineAggiornamento = 0
      ProgramNs = "daltadex"
    End Sub
#End Region

#Region "   InitVars   "
    Friend Sub InitVars()
      ' Columns(name) returns Nothing for a column absent from the table, so a schema lacking one
      ' leaves that field Nothing.
      dcFLAG = MyBase.Columns("FLAG")
      dcDatVar = MyBase.Columns("DatVar")
      dcOraVar = MyBase.Columns("OraVar")
      dcFlagEdit = MyBase.Columns("FlagEdit")
      dcKeyMemo = MyBase.Columns("KeyMemo")
      dcDescr = MyBase.Columns("Descr")
      dcLenDoc = MyBase.Columns("LenDoc")
      dcMemoText = MyBase.Columns("MemoText")
      dcSys_Identity = MyBase.Columns("Sys_Identity")
    End Sub
#End Region

#Region "   InitClass   "
    Private Sub InitClass()
      dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
      ' MaxLength is enforced on assignment: storing a two-character string in FLAG throws.
      dcFLAG.MaxLength = 1
      MyBase.Columns.Add(dcFLAG)

      dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcDatVar.MaxLength = 6
      MyBase.Columns.Add(dcDatVar)

      dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcOraVar.MaxLength = 4
      MyBase.Columns.Add(dcOraVar)

      dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcFlagEdit.MaxLength = 1
      MyBase.Columns.Add(dcFlagEdit)

      dcKeyMemo = New DataColumn("KeyMemo", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcKeyMemo.MaxLength = 9
      ' The "PK" extended property is only metadata; the key itself is enforced by the constraint
      ' added at the end of this method.
      dcKeyMemo.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(dcKeyMemo)

      dcDescr = New DataColumn("Descr", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcDescr.MaxLength = 30
      MyBase.Columns.Add(dcDescr)

      dcLenDoc = New DataColumn("LenDoc", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcLenDoc)

      ' No MaxLength is set, so MemoText accepts text of any length.
      dcMemoText = New DataColumn("MemoText", GetType(System.String), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcMemoText)

      dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
      dcSys_Identity.AllowDBNull = False
      ' Each new row takes the next value: the first row gets 1, the second 2, and so on.
      dcSys_Identity.AutoIncrement = True
      dcSys_Identity.AutoIncrementSeed = 1
      dcSys_Identity.AutoIncrementStep = 1
      MyBase.Columns.Add(dcSys_Identity)

      ' The True argument makes KeyMemo the primary key. That disallows nulls in KeyMemo and
      ' rejects a second row with the same KeyMemo while constraints are enforced. FindByKey's
      ' Rows.Find relies on this key.
      Me.Constraints.Add(New UniqueConstraint("Uqc740_008", New DataColumn() {dcKeyMemo}, True))
    End Sub
#End Region

#Region "   Properties   "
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

    Public ReadOnly Property KeyMemoColumn() As DataColumn
      Get
        Return dcKeyMemo
      End Get
    End Property

    Public ReadOnly Property DescrColumn() As DataColumn
      Get
        Return dcDescr
      End Get
    End Property

    Public ReadOnly Property LenDocColumn() As DataColumn
      Get
        Return dcLenDoc
      End Get
    End Property

    Public ReadOnly Property MemoTextColumn() As DataColumn
      Get
        Return dcMemoText
      End Get
    End Property

    Public ReadOnly Property Sys_IdentityColumn() As DataColumn
      Get
        Return dcSys_Identity
      End Get
    End Property

    Public ReadOnly Property Count() As Integer
      Get
        Return Me.Rows.Count
      End Get
    End Property

    ''' <summary>
    ''' An index outside 0 to Count-1 throws. The cast holds because rows are built by
    ''' NewRowFromBuilder.
    ''' </summary>
    Public Default ReadOnly Property Item(ByVal index As Integer) As _740_008Row
      Get
        Return CType(Rows(index), _740_008Row)
      End Get
    End Property
#End Region

#Region "   CloneTable   "
    Public Overrides Function Clone() As DataTable
      ' InitVars rebinds the column fields to the columns that belong to the clone.
      Dim clone_ As _740_008DataTable = CType(MyBase.Clone, _740_008DataTable)
      clone_.InitVars()

      Return clone_
    End Function
#End Region

#Region "   NewRow   "
    Public Function New_740_008Row() As _740_008Row
      ' NewRow goes through NewRowFromBuilder, so the cast holds. The row stays detached until it
      ' is passed to Add_740_008Row.
      Return CType(Me.NewRow, _740_008Row)
    End Function
#End Region

#Region "   RemoveRow   "
    Public Sub Remove_740_008Row(ByVal row As _740_008Row)
      ' Removes the row from the collection outright rather than leaving it in the Deleted state.
      Rows.Remove(row)
    End Sub
#End Region

#Region "   AddRow   "
    Public Sub Add_740_008Row(ByVal row As _740_008Row)
      ' Adding a row whose KeyMemo matches an existing row throws, because of the primary key.
      Rows.Add(row)
    End Sub
#End Region

#Region "   Enumerator   "
    Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
      Return Rows.GetEnumerator
    End Function
#End Region

#Region "   NewRowFromBuilder   "
    Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
      Return New _740_008Row(builder)
    End Function
#End Region

#Region "   GetRowType   "
    Protected Overrides Function GetRowType() As System.Type
      ' Lets DataTable create arrays of the typed row class, for example for Select results.
      Return GetType(_740_008Row)
    End Function
#End Region

#Region "   Find by Primary Key   "
    Public Function FindByKey(ByVal KeyMemo As System.String) As _740_008Row
      ' Looks the value up in the primary key set by the unique constraint, and returns Nothing
      ' when no row has that KeyMemo.
      Return CType(Rows.Find(New Object() {KeyMemo}), _740_008Row)
    End Function
#End Region

  End Class

  <System.Diagnostics.DebuggerStepThrough()> _
  Public Class _740_008Row
    Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

#Region "   Variables   "
    Private dt740_008 As _740_008DataTable
#End Region

#Region "   Constructors   "
    Friend Sub New(ByVal rb As DataRowBuilder)
      MyBase.New(rb)

      ' Caches the owning table so that each property reaches its column through the typed table's
      ' fields.
      dt740_008 = CType(Me.Table, _740_008DataTable)
    End Sub
#End Region

#Region "   Properties   "
    Public Property FLAG() As String
      Get
        ' Each property passes the cell and the column name to the base class helpers: the string
        ' helpers for text columns, and GetFieldInt with SetField(Of Int32) for LenDoc and
        ' Sys_Identity.
        Return GetFieldString(Of Object)(Me(dt740_008.FLAGColumn), dt740_008.FLAGColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Of String)(Me(dt740_008.FLAGColumn), Value, dt740_008.FLAGColumn.ColumnName)
      End Set
    End Property

    Public Property DatVar() As String
      Get
        Return GetFieldString(Of Object)(Me(dt740_008.DatVarColumn), dt740_008.DatVarColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Of String)(Me(dt740_008.DatVarColumn), Value, dt740_008.DatVarColumn.ColumnName)
      End Set
    End Property

    Public Property OraVar() As String
      Get
        Return GetFieldString(Of Object)(Me(dt740_008.OraVarColumn), dt740_008.OraVarColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Of String)(Me(dt740_008.OraVarColumn), Value, dt740_008.OraVarColumn.ColumnName)
      End Set
    End Property

    Public Property FlagEdit() As String
      Get
        Return GetFieldString(Of Object)(Me(dt740_008.FlagEditColumn), dt740_008.FlagEditColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Of String)(Me(dt740_008.FlagEditColumn), Value, dt740_008.FlagEditColumn.ColumnName)
      End Set
    End Property

    Public Property KeyMemo() As String
      Get
        Return GetFieldString(Of Object)(Me(dt740_008.KeyMemoColumn), dt740_008.KeyMemoColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Of String)(Me(dt740_008.KeyMemoColumn), Value, dt740_008.KeyMemoColumn.ColumnName)
      End Set
    End Property

    Public Property Descr() As String
      Get
        Return GetFieldString(Of Object)(Me(dt740_008.DescrColumn), dt740_008.DescrColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Of String)(Me(dt740_008.DescrColumn), Value, dt740_008.DescrColumn.ColumnName)
      End Set
    End Property

    Public Property LenDoc() As Integer
      Get
        Return GetFieldInt(Of Object)(Me(dt740_008.LenDocColumn), dt740_008.LenDocColumn.ColumnName)
      End Get
      Set(ByVal Value As Integer)
        SetField(Of Int32)(Me(dt740_008.LenDocColumn), Value, dt740_008.LenDocColumn.ColumnName)
      End Set
    End Property

    Public Property MemoText() As String
      Get
        Return GetFieldString(Of Object)(Me(dt740_008.MemoTextColumn), dt740_008.MemoTextColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Of String)(Me(dt740_008.MemoTextColumn), Value, dt740_008.MemoTextColumn.ColumnName)
      End Set
    End Property

    Public Property Sys_Identity() As Integer
      Get
        ' Sys_Identity is normally filled by auto-increment; the setter overwrites the generated
        ' number.
        Return GetFieldInt(Of Object)(Me(dt740_008.Sys_IdentityColumn), dt740_008.Sys_IdentityColumn.ColumnName)
      End Get
      Set(ByVal Value As Integer)
        SetField(Of Int32)(Me(dt740_008.Sys_IdentityColumn), Value, dt740_008.Sys_IdentityColumn.ColumnName)
      End Set
    End Property
#End Region

  End Class

End Class
