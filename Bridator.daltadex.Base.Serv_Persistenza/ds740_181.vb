' Defines a typed DataSet that holds one table, 740_181, with typed table and row classes that
' expose each column as a field and a property. A new instance builds the table, its columns and
' its key in code. A deserialized instance rebuilds them from an XML schema string stored under
' "XmlSchema" and then loads the data. On every path the table's column fields work only after its
' InitVars has bound them to the real columns, so the serialization constructor and both Clone
' overrides call InitVars. Rows become typed through NewRowFromBuilder, and each row property
' reads or writes its cell through DataRowBase helpers, passing the column name.
Imports Bridator.Framework.Base.Serv_DefBase
Imports Bridator.Framework.Base.Serv_DefBase.DataTableBase


<Global.System.Serializable(), _
 Global.System.Diagnostics.DebuggerStepThrough()> _
Public Class ds740_181

  Inherits DataSetBase

  ''' <summary>
  ''' Cached typed table; InitClass sets it for new instances and InitVars sets it after
  ''' deserialization or cloning. It is Nothing if the serialized schema had no 740_181 table.
  ''' </summary>
  Private dt740_181 As _740_181DataTable

  'Costruttore di default
  Public Sub New()
    MyBase.New
    InitClass()
  End Sub

  'Costruttore utilizzato in fase di serializzazione
  Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
    Dim strSchema As String
    ' Schema string written during serialization; when it is absent, the instance builds its own
    ' table exactly as the default constructor does.
    strSchema = info.GetValue("XmlSchema", GetType(String))
    If Not strSchema Is Nothing Then
      Dim myDs As New DataSet
      myDs.ReadXmlSchema(New Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
      ' The typed table is added before the merge and holds no columns yet, so Merge, which
      ' matches tables by name, fills this typed table instead of adding a plain DataTable.
      If Not myDs.Tables("740_181") Is Nothing Then
        MyBase.Tables.Add(New _740_181DataTable(myDs.Tables("740_181")))
      End If
      Me.DataSetName = myDs.DataSetName
      Me.EnforceConstraints = myDs.EnforceConstraints
      ' MissingSchemaAction.Add copies the schema's columns into the typed table; the columns
      ' exist only from here on, which is why InitVars comes after this step.
      MyBase.Merge(myDs, False, System.Data.MissingSchemaAction.Add)
      Me.InitVars()
    Else
      Me.InitClass()
    End If
    ' Runs last so the serialized rows land in tables whose schema is already in place.
    MyBase.GetSerializationData(info, context)
  End Sub

  'Crea riferimenti variabili utilizzati nelle table
  Friend Sub InitVars()
    ' The lookup is by name and yields Nothing when the table is absent; the guard skips the
    ' column rebind in that case.
    Me.dt740_181 = MyBase.Tables("740_181")
    If Not Me.dt740_181 Is Nothing Then Me.dt740_181.InitVars()
  End Sub

  'Inizializzazione della classe
  Private Sub InitClass()
    MyBase.DataSetName = "ds740_181"
    MyBase.EnforceConstraints = True

    Me.dt740_181 = New _740_181DataTable()
    MyBase.Tables.Add(Me.dt740_181)

  End Sub


  ''' <summary>
  ''' Both overrides return False so the Tables and Relations collections are not persisted as
  ''' properties; the table comes back from InitClass or from the serialized schema instead.
  ''' </summary>
  Protected Overrides Function ShouldSerializeTables() As Boolean
    Return False
  End Function


  Protected Overrides Function ShouldSerializeRelations() As Boolean
    Return False
  End Function

  'Ritorna la tabella dell'oggetto specifico
  Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
    Dim objTable As DataTable
    For Each objTable In MyBase.Tables
      If objTable.GetType.Equals(objtype) Then
        Return objTable
      End If
    Next
    Return Nothing
  End Function


  Public ReadOnly Property _740_181() As _740_181DataTable
    Get
      Return Me.dt740_181
    End Get
  End Property

  'Ritorna un nuovo dataset
  Public Overrides Function Clone() As DataSet
    ' The base clone creates a new ds740_181 and copies the table structure into it, so the cached
    ' field must be rebound to the clone's own table.
    Dim cln As ds740_181 = CType(MyBase.Clone, ds740_181)
    cln.InitVars()
    Return cln
  End Function

  ''' <summary>
  ''' Typed table with eleven columns and a five-column primary key; every row it creates is a
  ''' _740_181Row.
  ''' </summary>
  <Global.System.Diagnostics.DebuggerStepThrough()> _
  Public Class _740_181DataTable
    Inherits DataTableBase
    Implements System.Collections.IEnumerable

    ''' <summary>
    ''' Column references used by the typed properties; they stay Nothing until InitClass or
    ''' InitVars runs.
    ''' </summary>
    Private dcFLAG As DataColumn
    Private dcChiavePadre As DataColumn
    Private dcChiaveCustom As DataColumn
    Private dcChiaveMov As DataColumn
    Private dcP14DataLeasing As DataColumn
    Private dcP14Anni As DataColumn
    Private dcP14Importo As DataColumn
    Private dcP14Prezzo As DataColumn
    Private dcSys_Identity As DataColumn
    Private dcSys_ProcessId As DataColumn
    Private dcSys_UserNumber As DataColumn


    Friend Sub New()
      ' Path for new instances: builds the columns and key first, then sets the fixed database
      ' metadata on the base.
      MyBase.New("740_181")

      Me.InitClass()

      MyBase.NomeDatabase = "TELROTRO-2025"

      MyBase.YearForDbUnico = "2025"

      MyBase.Schema = ""

      MyBase.OrdineAggiornamento = 0

      MyBase.ProgramNs = "daltadex"

    End Sub


    ''' <summary>
    ''' Path for rebuilding from a schema: it takes only the name and metadata and adds no columns,
    ''' because the later merge supplies them and InitVars binds them.
    ''' </summary>
    Friend Sub New(ByVal table As DataTable)
      MyBase.New(table.TableName)

      MyBase.NomeDatabase = "TELROTRO-2025"

      MyBase.YearForDbUnico = "2025"

      MyBase.Schema = ""

      MyBase.OrdineAggiornamento = 0

      MyBase.ProgramNs = "daltadex"

    End Sub


    Friend Sub InitVars()
      ' Binds each field by column name; a name missing from the table leaves that field Nothing,
      ' and the matching row property then has no column to use.
      Me.dcFLAG = MyBase.Columns("FLAG")
      Me.dcChiavePadre = MyBase.Columns("ChiavePadre")
      Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
      Me.dcChiaveMov = MyBase.Columns("ChiaveMov")
      Me.dcP14DataLeasing = MyBase.Columns("P14DataLeasing")
      Me.dcP14Anni = MyBase.Columns("P14Anni")
      Me.dcP14Importo = MyBase.Columns("P14Importo")
      Me.dcP14Prezzo = MyBase.Columns("P14Prezzo")
      Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
      Me.dcSys_ProcessId = MyBase.Columns("Sys_ProcessId")
      Me.dcSys_UserNumber = MyBase.Columns("Sys_UserNumber")
    End Sub

    Private Sub InitClass()

      Me.dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
      ' MaxLength caps the stored string; for example, a two-character FLAG value is rejected by
      ' the column.
      Me.dcFLAG.MaxLength = 1
      MyBase.Columns.Add(Me.dcFLAG)

      Me.dcChiavePadre = New DataColumn("ChiavePadre", GetType(String), Nothing, System.Data.MappingType.Element)
      Me.dcChiavePadre.MaxLength = 4
      ' The PK extended property is only metadata on the column and creates no constraint; the
      ' real key is added at the end of this method.
      Me.dcChiavePadre.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(Me.dcChiavePadre)

      Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(String), Nothing, System.Data.MappingType.Element)
      Me.dcChiaveCustom.MaxLength = 3
      Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(Me.dcChiaveCustom)

      Me.dcChiaveMov = New DataColumn("ChiaveMov", GetType(String), Nothing, System.Data.MappingType.Element)
      Me.dcChiaveMov.MaxLength = 4
      Me.dcChiaveMov.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(Me.dcChiaveMov)

      Me.dcP14DataLeasing = New DataColumn("P14DataLeasing", GetType(String), Nothing, System.Data.MappingType.Element)
      Me.dcP14DataLeasing.MaxLength = 8
      MyBase.Columns.Add(Me.dcP14DataLeasing)

      ' The numeric columns have no default value, so a new row holds DBNull in them until they
      ' are set.
      Me.dcP14Anni = New DataColumn("P14Anni", GetType(Short), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcP14Anni)

      Me.dcP14Importo = New DataColumn("P14Importo", GetType(Long), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcP14Importo)

      Me.dcP14Prezzo = New DataColumn("P14Prezzo", GetType(Long), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcP14Prezzo)

      Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(Integer), Nothing, System.Data.MappingType.Element)
      ' Rows get Sys_Identity values locally: the first row added gets 1, the next 2, and so on;
      ' the column is not part of the key below.
      Me.dcSys_Identity.AllowDBNull = False
      Me.dcSys_Identity.AutoIncrement = True
      Me.dcSys_Identity.AutoIncrementSeed = 1
      Me.dcSys_Identity.AutoIncrementStep = 1
      MyBase.Columns.Add(Me.dcSys_Identity)

      Me.dcSys_ProcessId = New DataColumn("Sys_ProcessId", GetType(Integer), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcSys_ProcessId)

      Me.dcSys_UserNumber = New DataColumn("Sys_UserNumber", GetType(Integer), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcSys_UserNumber)

      ' The final True makes this the primary key, which disallows nulls in these five columns and
      ' enables Rows.Find; because Sys_ProcessId and Sys_UserNumber are in the key, two rows with
      ' the same three Chiave values but a different Sys_ProcessId can both exist.
      Dim constraint1 As New System.Data.UniqueConstraint("Uqc740_181", New DataColumn() {Me.dcChiavePadre, Me.dcChiaveCustom, Me.dcChiaveMov, Me.dcSys_ProcessId, Me.dcSys_UserNumber}, True)
      MyBase.Constraints.Add(constraint1)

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


    Public ReadOnly Property P14DataLeasingColumn() As DataColumn
      Get
        Return Me.dcP14DataLeasing
      End Get
    End Property


    Public ReadOnly Property P14AnniColumn() As DataColumn
      Get
        Return Me.dcP14Anni
      End Get
    End Property


    Public ReadOnly Property P14ImportoColumn() As DataColumn
      Get
        Return Me.dcP14Importo
      End Get
    End Property


    Public ReadOnly Property P14PrezzoColumn() As DataColumn
      Get
        Return Me.dcP14Prezzo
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


    ''' <summary>
    ''' Counts the rows collection, which still includes rows marked Deleted until their changes are
    ''' accepted.
    ''' </summary>
    Public ReadOnly Property Count() As Integer
      Get
        Return MyBase.Rows.Count
      End Get
    End Property


    ''' <summary>
    ''' The index is zero-based; an index outside 0 to Count-1 throws from the rows collection.
    ''' </summary>
    Public Default ReadOnly Property Item(ByVal index As Integer) As _740_181Row
      Get
        Return CType(MyBase.Rows(index), _740_181Row)
      End Get
    End Property


    'Ritorna una nuova table utilizzata per importare dalla stessa parametri di template
    Public Overrides Function Clone() As DataTable
      ' The base clone creates a new instance of this class and copies the columns into it, so
      ' InitVars must point the clone's fields at its own columns.
      Dim cln As _740_181DataTable = CType(MyBase.Clone, _740_181DataTable)
      cln.InitVars()
      Return cln
    End Function

    'Ritorna una nuova riga della table
    Public Function New_740_181Row() As _740_181Row
      ' Returns a detached row that NewRowFromBuilder has already typed; the row is not in the
      ' table until Add_740_181Row is called.
      Return CType(MyBase.NewRow, _740_181Row)
    End Function

    'Rimuove una riga dalla tabella
    Public Sub Remove_740_181Row(ByVal row As _740_181Row)
      MyBase.Rows.Remove(row)
    End Sub

    'Aggiunge una riga alla tabella
    Public Sub Add_740_181Row(ByVal row As _740_181Row)
      ' Adding enforces the primary key: a row whose five key values match an existing row is
      ' rejected, and so is a row with any key column left null.
      MyBase.Rows.Add(row)
    End Sub


    Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
      ' Enumerates the rows collection, so each item is a _740_181Row.
      Return MyBase.Rows.GetEnumerator
    End Function


    'Crea una nuova riga
    Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
      ' The base calls this for each new row, which is what makes both NewRow results and loaded
      ' rows typed.
      Return New _740_181Row(builder)
    End Function


    'Ritorna il tipo reale della riga 
    Protected Overrides Function GetRowType() As System.Type
      Return GetType(_740_181Row)
    End Function

    Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_ProcessId As Integer, ByVal Sys_UserNumber As Integer) As _740_181Row
      ' Values must follow the constraint's column order, and the result is Nothing when no row
      ' matches; for example, FindByKey(a, b, c, 5, 7) returns only the row with a, b and c whose
      ' Sys_ProcessId is 5 and whose Sys_UserNumber is 7.
      Return CType(MyBase.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, ChiaveMov, Sys_ProcessId, Sys_UserNumber}), _740_181Row)
    End Function

  End Class

  ''' <summary>
  ''' Typed row whose properties pass the cell value and the column name to DataRowBase helpers for
  ''' reading and writing.
  ''' </summary>
  <Global.System.Diagnostics.DebuggerStepThrough()> _
  Public Class _740_181Row : Inherits DataRowBase

    'Riferimento alla tabella
    Private dt740_181 As _740_181DataTable

    Friend Sub New(ByVal rb As DataRowBuilder)
      MyBase.New(rb)
      ' The cast succeeds because rows are created only through this table's NewRowFromBuilder;
      ' the cached table gives every property its column.
      Me.dt740_181 = CType(MyBase.Table, _740_181DataTable)
    End Sub


    Public Property FLAG() As String
      Get
        ' The base helper receives the raw cell and the column name, and it decides how a null
        ' cell becomes a String.
        Return MyBase.GetFieldString(MyBase.Item(Me.dt740_181.FLAGColumn), Me.dt740_181.FLAGColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        MyBase.SetField(MyBase.Item(Me.dt740_181.FLAGColumn), Value, Me.dt740_181.FLAGColumn.ColumnName)
      End Set
    End Property


    Public Property ChiavePadre() As String
      Get
        Return MyBase.GetFieldString(MyBase.Item(Me.dt740_181.ChiavePadreColumn), Me.dt740_181.ChiavePadreColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        MyBase.SetField(MyBase.Item(Me.dt740_181.ChiavePadreColumn), Value, Me.dt740_181.ChiavePadreColumn.ColumnName)
      End Set
    End Property


    Public Property ChiaveCustom() As String
      Get
        Return MyBase.GetFieldString(MyBase.Item(Me.dt740_181.ChiaveCustomColumn), Me.dt740_181.ChiaveCustomColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        MyBase.SetField(MyBase.Item(Me.dt740_181.ChiaveCustomColumn), Value, Me.dt740_181.ChiaveCustomColumn.ColumnName)
      End Set
    End Property


    Public Property ChiaveMov() As String
      Get
        Return MyBase.GetFieldString(MyBase.Item(Me.dt740_181.ChiaveMovColumn), Me.dt740_181.ChiaveMovColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        MyBase.SetField(MyBase.Item(Me.dt740_181.ChiaveMovColumn), Value, Me.dt740_181.ChiaveMovColumn.ColumnName)
      End Set
    End Property


    Public Property P14DataLeasing() As String
      Get
        Return MyBase.GetFieldString(MyBase.Item(Me.dt740_181.P14DataLeasingColumn), Me.dt740_181.P14DataLeasingColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        MyBase.SetField(MyBase.Item(Me.dt740_181.P14DataLeasingColumn), Value, Me.dt740_181.P14DataLeasingColumn.ColumnName)
      End Set
    End Property


    Public Property P14Anni() As Short
      Get
        Return MyBase.GetFieldShort(MyBase.Item(Me.dt740_181.P14AnniColumn), Me.dt740_181.P14AnniColumn.ColumnName)
      End Get
      Set(ByVal Value As Short)
        MyBase.SetField(MyBase.Item(Me.dt740_181.P14AnniColumn), Value, Me.dt740_181.P14AnniColumn.ColumnName)
      End Set
    End Property


    Public Property P14Importo() As Long
      Get
        ' The parameterless form always passes False for the flag; the overload below lets callers
        ' pass their own value.
        Return MyBase.GetFieldLong(MyBase.Item(Me.dt740_181.P14ImportoColumn), Me.dt740_181.P14ImportoColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        MyBase.SetField(MyBase.Item(Me.dt740_181.P14ImportoColumn), Value, Me.dt740_181.P14ImportoColumn.ColumnName)
      End Set
    End Property


    ''' <summary>
    ''' Read-only overload that passes bolNegative to GetFieldLong unchanged.
    ''' </summary>
    Public ReadOnly Property P14Importo(ByVal bolNegative As Boolean) As Long
      Get
        Return MyBase.GetFieldLong(MyBase.Item(Me.dt740_181.P14ImportoColumn), Me.dt740_181.P14ImportoColumn.ColumnName, bolNegative)
      End Get
    End Property


    Public Property P14Prezzo() As Long
      Get
        Return MyBase.GetFieldLong(MyBase.Item(Me.dt740_181.P14PrezzoColumn), Me.dt740_181.P14PrezzoColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        MyBase.SetField(MyBase.Item(Me.dt740_181.P14PrezzoColumn), Value, Me.dt740_181.P14PrezzoColumn.ColumnName)
      End Set
    End Property


    ''' <summary>
    ''' Same pattern as the P14Importo overload: the caller's flag goes straight to GetFieldLong.
    ''' </summary>
    Public ReadOnly Property P14Prezzo(ByVal bolNegative As Boolean) As Long
      Get
        Return MyBase.GetFieldLong(MyBase.Item(Me.dt740_181.P14PrezzoColumn), Me.dt740_181.P14PrezzoColumn.ColumnName, bolNegative)
      End Get
    End Property


    Public Property Sys_Identity() As Integer
      Get
        Return MyBase.GetFieldInt(MyBase.Item(Me.dt740_181.Sys_IdentityColumn), Me.dt740_181.Sys_IdentityColumn.ColumnName)
      End Get
      Set(ByVal Value As Integer)
        ' Writes directly into the auto-increment column, replacing the generated number for this
        ' row.
        MyBase.SetField(MyBase.Item(Me.dt740_181.Sys_IdentityColumn), Value, Me.dt740_181.Sys_IdentityColumn.ColumnName)
      End Set
    End Property


    Public Property Sys_ProcessId() As Integer
      Get
        Return MyBase.GetFieldInt(MyBase.Item(Me.dt740_181.Sys_ProcessIdColumn), Me.dt740_181.Sys_ProcessIdColumn.ColumnName)
      End Get
      Set(ByVal Value As Integer)
        ' Sys_ProcessId and Sys_UserNumber are part of the primary key, so changing either one on
        ' a row already in the table is checked against the other rows.
        MyBase.SetField(MyBase.Item(Me.dt740_181.Sys_ProcessIdColumn), Value, Me.dt740_181.Sys_ProcessIdColumn.ColumnName)
      End Set
    End Property


    Public Property Sys_UserNumber() As Integer
      Get
        Return MyBase.GetFieldInt(MyBase.Item(Me.dt740_181.Sys_UserNumberColumn), Me.dt740_181.Sys_UserNumberColumn.ColumnName)
      End Get
      Set(ByVal Value As Integer)
        MyBase.SetField(MyBase.Item(Me.dt740_181.Sys_UserNumberColumn), Value, Me.dt740_181.Sys_UserNumberColumn.ColumnName)
      End Set
    End Property

  End Class

End Class
