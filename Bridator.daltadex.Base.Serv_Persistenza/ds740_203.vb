' Defines a typed ADO.NET DataSet that holds one table, "740_203", with three short string key
' columns, a flag, a code and amount pair, an auto-incrementing identity, and process and user
' number columns. The dataset builds the table from code in InitClass. When it is deserialized, it
' instead rebuilds the table from the schema string stored under "XmlSchema", merges that schema
' and then calls InitVars. The table class caches its DataColumn objects, and the row class reads
' and writes fields through those cached columns. Any path that swaps in new columns, such as
' deserialization or Clone, must therefore end with InitVars. A five-column primary key lets
' FindByKey locate a row.
Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Data
Imports System.Runtime.Serialization

<Serializable(), DebuggerStepThrough()> _
  Public Class ds740_203
  Inherits DataSetBase

  ''' <summary>
  ''' Typed reference to the single table, set by InitClass or InitVars. It is Nothing if a
  ''' deserialized schema had no "740_203" table.
  ''' </summary>
  Private dt740_203 As _740_203DataTable
  ''' <summary>COSTRUTTORE. Costruttore principale dell'oggetto.</summary>
  Public Sub New()
    Me.InitClass()
  End Sub

  ''' <summary>NEWDS. Inizializza il dataset attraverso l'oggetto di serializzazione.</summary>
  Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
    ' GetValue throws SerializationException when the "XmlSchema" entry is absent, so the Else
    ' branch runs only when the entry exists but holds Nothing.
    Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
    If Not (strSchema Is Nothing) Then
      Dim ds As DataSet = New DataSet()
      ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
      If Not (ds.Tables("740_203") Is Nothing) Then
        ' This constructor does not call InitClass, so the typed table starts with no columns. Its
        ' columns arrive through the Merge below, because MissingSchemaAction.Add creates them.
        Me.Tables.Add(New _740_203DataTable(ds.Tables("740_203")))
      End If
      Me.DataSetName = ds.DataSetName
      Me.EnforceConstraints = ds.EnforceConstraints
      ' ds was filled from a schema only and has no rows, so this merge copies columns and
      ' constraints into the tables added above.
      Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
      ' Must follow Merge: before it the typed table has no columns to bind.
      Me.InitVars()
    Else
      Me.InitClass()
    End If
    ' Runs last, once the tables and their columns exist to receive the serialized data.
    Me.GetSerializationData(info, context)
  End Sub
  ''' <summary>INITVARS.</summary>
  Friend Sub InitVars()
    ' CType on a missing table gives Nothing, which the check below handles. A table with this
    ' name but of another class would throw InvalidCastException.
    Me.dt740_203 = CType(Me.Tables("740_203"), _740_203DataTable)
    If Not Me.dt740_203 Is Nothing Then
      Me.dt740_203.InitVars()
    End If
  End Sub
  ''' <summary>INITCLASS.</summary>
  Private Sub InitClass()
    Me.DataSetName = "ds740_203"
    ' With constraints enforced, Uqc740_203 is checked on every row add and key change.
    Me.EnforceConstraints = True
    dt740_203 = New _740_203DataTable()
    Me.Tables.Add(Me.dt740_203)
  End Sub
  ''' <summary>SHODSERIALIZETABLES. Ritorna sempre falso.</summary>
  Protected Overrides Function ShouldSerializeTables() As Boolean
    ' Returning False, here and for relations, keeps the Tables property out of designer
    ' serialization. The schema always comes from InitClass or from the XmlSchema entry instead.
    Return False
  End Function
  ''' <summary>SHOULDSERIALIZERELATIONS. Ritorna sempre falso.</summary>
  Protected Overrides Function ShouldSerializeRelations() As Boolean
    Return False
  End Function
  ''' <summary>GETTABELLABYTYPE. Ritornala tabella in base all'oggetto fornito in input.</summary>
  ''' <param name="objtype"> Oggetto di cui si richiede la tabella.</param>
  Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase

    Dim table As System.Data.DataTable
    ' The match is on exact runtime type, so passing a base type such as DataTableBase finds
    ' nothing and returns Nothing. GetType(_740_203DataTable) returns the single table.
    For Each table In Me.Tables
      If Object.Equals(table.GetType, objtype) Then Return CType(table, DataTableBase)
    Next
    Return Nothing
  End Function
  ''' <summary>PROPERTIES. Proprietà della classe.</summary>
  Public ReadOnly Property _740_203() As _740_203DataTable
    Get
      Return Me.dt740_203
    End Get
  End Property
  ''' <summary>CLONE. Duplica l'oggetto DataSet per false trascrizioni.</summary>
  Public Overrides Function Clone() As DataSet
    ' The clone has its own table objects, so InitVars rebinds its cached table and column fields
    ' to them instead of to this instance's.
    Dim dstClone As ds740_203 = CType(MyBase.Clone, ds740_203)
    dstClone.InitVars()
    Return dstClone
  End Function

#Region "_740_203 table"
  <DebuggerStepThrough()> _
  Public Class _740_203DataTable
  Inherits DataTableBase
    Implements System.Collections.IEnumerable


    Private dcFLAG As DataColumn

    Private dcChiavePadre As DataColumn

    Private dcChiaveCustom As DataColumn

    Private dcChiaveMov As DataColumn

    Private dcP90_Codice As DataColumn

    Private dcP90_Importo As DataColumn

    Private dcSys_Identity As DataColumn

    Private dcSys_ProcessId As DataColumn

    Private dcSys_UserNumber As DataColumn


    FRIEND SUB NEW()
      MyBase.New("740_203")
      Me.InitClass()
      Me.NomeDatabase = "TELROTRO-2025"
      Me.YearForDbUnico = "2025"
      Me.Schema = ""
      ' These five metadata assignments are repeated in the copying constructor and must stay in
      ' sync with it.
      Me.OrdineAggiornamento = 0
      Me.ProgramNs = "daltadex"
    End Sub

    Friend Sub New(ByVal table As DataTable)
      ' InitClass is not called here, because the columns come later from the merged schema.
      MyBase.New(table.TableName)
      Me.NomeDatabase = "TELROTRO-2025"
      Me.YearForDbUnico = "2025"
      Me.Schema = ""
      Me.OrdineAggiornamento = 0
      Me.ProgramNs = "daltadex"
    End Sub

    Friend Sub InitVars()
      ' Names must match those used in InitClass. A column missing from a merged schema leaves its
      ' field Nothing.
      Me.dcFLAG = Me.Columns("FLAG")
      Me.dcChiavePadre = Me.Columns("ChiavePadre")
      Me.dcChiaveCustom = Me.Columns("ChiaveCustom")
      Me.dcChiaveMov = Me.Columns("ChiaveMov")
      Me.dcP90_Codice = Me.Columns("P90_Codice")
      Me.dcP90_Importo = Me.Columns("P90_Importo")
      Me.dcSys_Identity = Me.Columns("Sys_Identity")
      Me.dcSys_ProcessId = Me.Columns("Sys_ProcessId")
      Me.dcSys_UserNumber = Me.Columns("Sys_UserNumber")
    End Sub

    Private Sub InitClass()
      Me.dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
      ' String MaxLength is enforced on assignment: setting FLAG to "AB" (2 characters, limit 1)
      ' raises ArgumentException. The key columns allow 4, 3 and 4 characters.
      Me.dcFLAG.MaxLength = 1
      Me.Columns.Add(Me.dcFLAG)
      Me.dcChiavePadre = New DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcChiavePadre.MaxLength = 4
      ' "PK" is only stored on the column. Three columns carry it, while the primary key below
      ' also includes Sys_ProcessId and Sys_UserNumber.
      Me.dcChiavePadre.ExtendedProperties.Add("PK", True)
      Me.Columns.Add(Me.dcChiavePadre)
      Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcChiaveCustom.MaxLength = 3
      Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
      Me.Columns.Add(Me.dcChiaveCustom)
      Me.dcChiaveMov = New DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcChiaveMov.MaxLength = 4
      Me.dcChiaveMov.ExtendedProperties.Add("PK", True)
      Me.Columns.Add(Me.dcChiaveMov)
      ' Int16, so codes must fit in -32768..32767.
      Me.dcP90_Codice = New DataColumn("P90_Codice", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(Me.dcP90_Codice)
      Me.dcP90_Importo = New DataColumn("P90_Importo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(Me.dcP90_Importo)
      Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
      Me.dcSys_Identity.AllowDBNull = False
      ' With seed 1 and step 1, the first new row gets 1, the next gets 2, and so on. That is how
      ' the non-null rule is met without the caller setting a value.
      Me.dcSys_Identity.AutoIncrement = True
      Me.dcSys_Identity.AutoIncrementSeed = 1
      Me.dcSys_Identity.AutoIncrementStep = 1
      Me.Columns.Add(Me.dcSys_Identity)
      Me.dcSys_ProcessId = New DataColumn("Sys_ProcessId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(Me.dcSys_ProcessId)
      Me.dcSys_UserNumber = New DataColumn("Sys_UserNumber", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(Me.dcSys_UserNumber)
      ' The final True makes this the PrimaryKey, which makes these five columns non-null and
      ' enables Rows.Find. A second row with ("A001","X01","M001",7,3) raises ConstraintException.
      Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Uqc740_203", New Global.System.Data.DataColumn() {Me.dcChiavePadre, Me.dcChiaveCustom, Me.dcChiaveMov, Me.dcSys_ProcessId, Me.dcSys_UserNumber}, True))
    End Sub

    Public ReadOnly Property FLAGColumn() As DataColumn
      Get
        Return Me.dcFLAG
      End Get
    End Property

    Public ReadOnly Property ChiavePadreColumn() As DataColumn
      Get
        Return Me.dcChiavePadre
      End Get
    End Property

    Public ReadOnly Property ChiaveCustomColumn() As DataColumn
      Get
        Return Me.dcChiaveCustom
      End Get
    End Property

    Public ReadOnly Property ChiaveMovColumn() As DataColumn
      Get
        Return Me.dcChiaveMov
      End Get
    End Property

    Public ReadOnly Property P90_CodiceColumn() As DataColumn
      Get
        Return Me.dcP90_Codice
      End Get
    End Property

    Public ReadOnly Property P90_ImportoColumn() As DataColumn
      Get
        Return Me.dcP90_Importo
      End Get
    End Property

    Public ReadOnly Property Sys_IdentityColumn() As DataColumn
      Get
        Return Me.dcSys_Identity
      End Get
    End Property

    Public ReadOnly Property Sys_ProcessIdColumn() As DataColumn
      Get
        Return Me.dcSys_ProcessId
      End Get
    End Property

    Public ReadOnly Property Sys_UserNumberColumn() As DataColumn
      Get
        Return Me.dcSys_UserNumber
      End Get
    End Property


    Public ReadOnly Property Count() As Integer
      Get
        ' Counts rows marked Deleted too, since they stay in Rows until changes are accepted.
        Return Me.Rows.Count
      End Get
    End Property

    Default Public ReadOnly Property Item(ByVal index As Integer) As _740_203Row
      Get
        ' An index outside 0..Count-1 makes Rows throw IndexOutOfRangeException.
        Return CType(Me.Rows(index), _740_203Row)
      End Get
    End Property
    ''' <summary>CLONE. Duplica l'oggetto DataTable per false trascrizioni.</summary>
    Public Overrides Function Clone() As DataTable
      Dim dtbClone As _740_203DataTable = CType(MyBase.Clone, _740_203DataTable)
      ' Rebinds the cached columns to the clone's own DataColumn objects, as the dataset Clone
      ' does for tables.
      dtbClone.InitVars()
      Return dtbClone
    End Function

    Public Function New_740_203Row() As _740_203Row
      ' The row is detached, with its Sys_Identity already assigned. It joins the table and is
      ' checked against the key only when passed to Add_740_203Row.
      Return CType(Me.NewRow, _740_203Row)
    End Function


    Public Sub Remove_740_203Row(ByVal row As _740_203Row)
      ' Remove drops the row outright rather than marking it Deleted, so no deletion is tracked
      ' for it.
      Me.Rows.Remove(row)
    End Sub
    ''' <summary>ADD_740_203ROW. Aggiunge una nuova riga.</summary>
    ''' <param name="row"> Riga da aggiungere.</param>
    Public Sub Add_740_203Row(ByVal row As _740_203Row)
      ' A duplicate five-column key throws here, and a row that already belongs to a table throws
      ' ArgumentException.
      Me.Rows.Add(row)
    End Sub

    Public Shadows Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
      ' Shadows the base enumerator, so For Each over this table yields its DataRow objects,
      ' including rows marked Deleted.
      Return Me.Rows.GetEnumerator
    End Function
    ''' <summary>NEWROWFROMBUILDER. Crea il nuovo DataRow.</summary>
    ''' <param name="builder"> Il DataRowBuilder che verrà utilizzato nella creazione del DataRow.</param>
    Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
      ' This override makes NewRow, and rows created by Merge or loading, instances of
      ' _740_203Row.
      Return New _740_203Row(builder)
    End Function
    ''' <summary>GETROWTYPE.</summary>
    Protected Overrides Function GetRowType() As System.Type
      Return GetType(_740_203Row)
    End Function

    Public Function FindByKey(ByVal ChiavePadre As System.String, ByVal ChiaveCustom As System.String, ByVal ChiaveMov As System.String, ByVal Sys_ProcessId As System.Int32, ByVal Sys_UserNumber As System.Int32) As _740_203Row
      ' Values must follow the constraint's column order: ChiavePadre, ChiaveCustom, ChiaveMov,
      ' Sys_ProcessId, Sys_UserNumber. It returns Nothing when no row matches.
      Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, ChiaveMov, Sys_ProcessId, Sys_UserNumber}), _740_203Row)
    End Function

  End Class

#End Region

#Region "_740_203 row"
  <DebuggerStepThrough()> _
  Public Class _740_203Row
  Inherits DataRowBase

    ''' <summary>
    ''' Cached once in the constructor; every property below reads its columns through it.
    ''' </summary>
    Private dt740_203 As _740_203DataTable


    Friend Sub New(ByVal rb As DataRowBuilder)
      MyBase.New(rb)
      ' The builder has already attached the row to its table, and only _740_203DataTable creates
      ' these rows, so this cast succeeds.
      Me.dt740_203 = CType(Me.Table, _740_203DataTable)
    End Sub

    Public Property FLAG() As String
      Get
        ' Each accessor passes the current value and the column name to base helpers, which handle
        ' conversion and null values.
        Return Me.GetFieldString(Me(Me.dt740_203.FLAGColumn), Me.dt740_203.FLAGColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me(Me.dt740_203.FLAGColumn), Value, Me.dt740_203.FLAGColumn.ColumnName)
      End Set
    End Property

    Public Property ChiavePadre() As String
      Get
        Return Me.GetFieldString(Me(Me.dt740_203.ChiavePadreColumn), Me.dt740_203.ChiavePadreColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me(Me.dt740_203.ChiavePadreColumn), Value, Me.dt740_203.ChiavePadreColumn.ColumnName)
      End Set
    End Property

    Public Property ChiaveCustom() As String
      Get
        Return Me.GetFieldString(Me(Me.dt740_203.ChiaveCustomColumn), Me.dt740_203.ChiaveCustomColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me(Me.dt740_203.ChiaveCustomColumn), Value, Me.dt740_203.ChiaveCustomColumn.ColumnName)
      End Set
    End Property

    Public Property ChiaveMov() As String
      Get
        Return Me.GetFieldString(Me(Me.dt740_203.ChiaveMovColumn), Me.dt740_203.ChiaveMovColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me(Me.dt740_203.ChiaveMovColumn), Value, Me.dt740_203.ChiaveMovColumn.ColumnName)
      End Set
    End Property

    Public Property P90_Codice() As Short
      Get
        Return Me.GetFieldShort(Me(Me.dt740_203.P90_CodiceColumn), Me.dt740_203.P90_CodiceColumn.ColumnName)
      End Get
      Set(ByVal Value As Short)
        Me.SetField(Me(Me.dt740_203.P90_CodiceColumn), Value, Me.dt740_203.P90_CodiceColumn.ColumnName)
      End Set
    End Property

    Public Property P90_Importo() As Long
      Get
        ' The plain accessor always passes False for bolNegative. The indexed overload below lets
        ' callers choose.
        Return Me.GetFieldlong(Me(Me.dt740_203.P90_ImportoColumn), Me.dt740_203.P90_ImportoColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(Me.dt740_203.P90_ImportoColumn), Value, Me.dt740_203.P90_ImportoColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property P90_Importo(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt740_203.P90_ImportoColumn), Me.dt740_203.P90_ImportoColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property Sys_Identity() As Int32
      Get
        Return Me.GetFieldInt(Me(Me.dt740_203.Sys_IdentityColumn), Me.dt740_203.Sys_IdentityColumn.ColumnName)
      End Get
      Set(ByVal Value As Int32)
        ' An explicit value replaces the one the autoincrement assigned.
        Me.SetField(Me(Me.dt740_203.Sys_IdentityColumn), Value, Me.dt740_203.Sys_IdentityColumn.ColumnName)
      End Set
    End Property

    Public Property Sys_ProcessId() As Integer
      Get
        ' Part of the primary key, together with Sys_UserNumber and the three string keys.
        Return Me.GetFieldInt(Me(Me.dt740_203.Sys_ProcessIdColumn), Me.dt740_203.Sys_ProcessIdColumn.ColumnName)
      End Get
      Set(ByVal Value As Integer)
        Me.SetField(Me(Me.dt740_203.Sys_ProcessIdColumn), Value, Me.dt740_203.Sys_ProcessIdColumn.ColumnName)
      End Set
    End Property

    Public Property Sys_UserNumber() As Integer
      Get
        Return Me.GetFieldInt(Me(Me.dt740_203.Sys_UserNumberColumn), Me.dt740_203.Sys_UserNumberColumn.ColumnName)
      End Get
      Set(ByVal Value As Integer)
        Me.SetField(Me(Me.dt740_203.Sys_UserNumberColumn), Value, Me.dt740_203.Sys_UserNumberColumn.ColumnName)
      End Set
    End Property


  End Class
#End Region

End Class
