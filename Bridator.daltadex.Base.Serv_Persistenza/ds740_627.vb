' A typed DataSet that holds one table named "740_627", with a nested typed table class and a
' nested typed row class. A new instance builds the table and its columns in InitClass. A
' deserialized instance rebuilds the table from the schema string stored under "XmlSchema", then
' InitVars binds the cached table and column fields by name. The table defines fifteen columns and
' a five-column primary key that FindByKey searches, and it creates _740_627Row objects through
' NewRowFromBuilder. Each row property reads or writes its cell through base-class helpers named
' after the column, so the cached fields must be bound before any row property is used.
Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Runtime.Serialization

''' <summary>
''' Serializable is needed for the protected serialization constructor below to be used.
''' DebuggerStepThrough makes the debugger step over this class instead of into it.
''' </summary>
<Serializable(), DebuggerStepThrough()> _
    Public Class ds740_627
    Inherits DataSetBase

    ''' <summary>
    ''' Cached reference to the single table. InitClass or InitVars sets it, and the _740_627
    ''' property returns it. It is Nothing if the schema read at deserialization has no table of
    ''' that name.
    ''' </summary>
    Private dt740_627 As _740_627DataTable

#Region "Initialization Code"
    ''' <summary>
    ''' Default construction path: the base constructor runs first, then InitClass creates a fresh,
    ''' empty table with all its columns.
    ''' </summary>
    Public Sub New()
      MyBase.New()
      InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization constructor. The schema string is parsed into a scratch DataSet, and its
    ''' name and EnforceConstraints setting are copied. Its schema is then merged into this instance
    ''' before the rows are read from the serialization data.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
      Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(System.String)))
      Dim ds As DataSet
      ' When no schema string was stored, InitClass builds the table from scratch so that the
      ' dataset still has its declared columns.
      If Not (strSchema Is Nothing) Then
        ds = New DataSet()
        ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
        ' The typed table built here copies only the table name, with no columns. If the schema
        ' has no "740_627" table, nothing is added and InitVars later leaves dt740_627 as Nothing.
        If Not (ds.Tables("740_627") Is Nothing) Then Me.Tables.Add(New _740_627DataTable(ds.Tables("740_627")))
        Me.DataSetName = ds.DataSetName
        Me.EnforceConstraints = ds.EnforceConstraints
        ' Merge matches the typed table by name. MissingSchemaAction.Add brings the schema's
        ' columns and constraints into it, since the table added above starts empty.
        Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
        ' InitVars must follow Merge because the column lookups by name return Nothing until Merge
        ' has created the columns.
        InitVars()
      Else
        InitClass()
      End If
      ' Rows are read from the serialization data only after the schema is in place, so that each
      ' value finds its matching column.
      Me.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Binds the cached table field by name, then lets the table bind its own column fields. It is
    ''' called after deserialization and by Clone. If the table is missing, the column fields are
    ''' left untouched.
    ''' </summary>
    Friend Sub InitVars()

      '**** Inizializzazione variabili private delle tabelle
      dt740_627 = CType(MyBase.Tables("740_627"), _740_627DataTable)
      If Not (dt740_627 Is Nothing) Then
        dt740_627.InitVars()
      End If
    End Sub

    ''' <summary>
    ''' Builds the dataset for a new instance. The table's parameterless constructor creates all of
    ''' its columns and the key constraint before the table is added here.
    ''' </summary>
    Private Sub InitClass()

      '**** Configurazione proprietà delle tabelle
      DataSetName = "ds740_627"
      ' With EnforceConstraints True, the unique key on the table is active. Adding a second row
      ' with the same five key values fails with a ConstraintException.
      EnforceConstraints = True

      '**** Creazione tabelle
      dt740_627 = New _740_627DataTable()
      Tables.Add(dt740_627)

    End Sub

    '*** Questa funzione inibisce la classe .NET al serializzare le tabelle
    Protected Overrides Function ShouldSerializeTables() As Boolean
      Return False
    End Function

    '*** Questa funzione inibisce la classe .NET al serializzare le relazioni
    Protected Overrides Function ShouldSerializeRelations() As Boolean
      ' Because both overrides return False, the base class does not write the tables and
      ' relations in its default way. The constructor above instead reads them back from the
      ' "XmlSchema" entry and the serialization data.
      Return False
    End Function

    '**** Funzioni di gestione del dataset
    Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
      Dim dtTemp As DataTable
      For Each dtTemp In Tables
        If Object.Equals(dtTemp.GetType, objtype) Then
          Return CType(dtTemp, DataTableBase)
        End If
      Next
      Return Nothing
    End Function
#End Region

    ''' <summary>
    ''' Returns the cached field rather than looking the table up, so it reflects whatever InitClass
    ''' or InitVars last bound.
    ''' </summary>
    Public ReadOnly Property _740_627() As _740_627DataTable
      Get
        Return Me.dt740_627
      End Get
    End Property

    ''' <summary>
    ''' MyBase.Clone copies the schema but no rows. InitVars then binds the clone's cached fields to
    ''' the table the clone actually holds, so its _740_627 property returns the clone's own table.
    ''' </summary>
    Public Overrides Function Clone() As DataSet

      Clone = DirectCast(MyBase.Clone, ds740_627)
      DirectCast(Clone, ds740_627).InitVars()

    End Function

#Region "Classe _740_627DataTable "
    ''' <summary>
    ''' Typed table for "740_627". It enumerates its rows, exposes each column through a property
    ''' and finds rows by the five-part key.
    ''' </summary>
    <DebuggerStepThrough()> Public Class _740_627DataTable
      Inherits DataTableBase
      Implements System.Collections.IEnumerable

      '**** Dichiarazione variabili a livello di colonna
      Private dcFLAG As DataColumn
      ''' <summary>
      ''' Each column field is set by InitClass for a new table, or by InitVars after a merge or
      ''' clone. Until then it is Nothing, and every row property that uses it fails.
      ''' </summary>
      Private dcDatVar As DataColumn
      Private dcOraVar As DataColumn
      Private dcFlagEdit As DataColumn
      Private dcChiavePadreDic As DataColumn
      Private dcChiavePadreCustom As DataColumn
      Private dcChiaveCustom As DataColumn
      Private dcCalcolo As DataColumn
      Private dcP32DatStip As DataColumn
      Private dcP32SpesaMan As DataColumn
      Private dcP32Spesa As DataColumn
      Private dcP32Int As DataColumn
      Private dcSys_NumArc As DataColumn
      Private dcSys_Identity As DataColumn
      Private dcSys_NumDic As DataColumn


#Region "Initialization Code"
      ''' <summary>
      ''' Creates the columns first, then sets the base-class settings used for the database
      ''' connection. The constructor that takes a DataTable sets these same values.
      ''' </summary>
      Friend Sub New()
        MyBase.New("740_627")
        InitClass()
        ' Variabili da utilizzare nella gestione della connessione a db
        MyBase.NomeDatabase = "BNSTUDIO-2025"
        MyBase.YearForDbUnico = "2025"
        MyBase.Schema = ""
        MyBase.OrdineAggiornamento = 0
        MyBase.ProgramNs = "daltadex"
      End Sub
      ''' <summary>
      ''' Used only by the dataset's deserialization path. It copies only the source table's name
      ''' and creates no columns, because the dataset's Merge adds them afterwards.
      ''' </summary>
      Friend Sub New(ByVal table As DataTable)
        MyBase.New(table.TableName)
        ' Variabili da utilizzare nella gestione della connessione a db
        MyBase.NomeDatabase = "BNSTUDIO-2025"
        MyBase.YearForDbUnico = "2025"
        MyBase.Schema = ""
        MyBase.OrdineAggiornamento = 0
        MyBase.ProgramNs = "daltadex"
      End Sub

      '**** Inizializzazione variabili private delle colonne
      Friend Sub InitVars()
        ' Columns("name") returns Nothing for a column the table lacks. A merged schema without
        ' one of these columns leaves that field Nothing, and the matching row property throws
        ' when used.
        Me.dcFLAG = MyBase.Columns("FLAG")
        Me.dcDatVar = MyBase.Columns("DatVar")
        Me.dcOraVar = MyBase.Columns("OraVar")
        Me.dcFlagEdit = MyBase.Columns("FlagEdit")
        Me.dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
        Me.dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
        Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
        Me.dcCalcolo = MyBase.Columns("Calcolo")
        Me.dcP32DatStip = MyBase.Columns("P32DatStip")
        Me.dcP32SpesaMan = MyBase.Columns("P32SpesaMan")
        Me.dcP32Spesa = MyBase.Columns("P32Spesa")
        Me.dcP32Int = MyBase.Columns("P32Int")
        Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
        Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
        Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
      End Sub

      ''' <summary>
      ''' Adds the fifteen columns in a fixed order, which sets their ordinal positions. It ends by
      ''' adding the unique constraint "Uqc740_627" as the primary key over ChiavePadreDic,
      ''' ChiavePadreCustom, ChiaveCustom, Sys_NumArc and Sys_Identity, in that order.
      ''' </summary>
      Private Sub InitClass()

        '**** Configurazione proprietà della colonna FLAG

        Me.dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, MappingType.Element)
        ' MaxLength is enforced on assignment. For example, DatVar allows 6 characters, so writing
        ' "1234567" into it throws an ArgumentException.
        Me.dcFLAG.MaxLength = 1
        MyBase.Columns.Add(Me.dcFLAG)

        Me.dcDatVar = New DataColumn("DatVar", GetType(String), Nothing, MappingType.Element)
        Me.dcDatVar.MaxLength = 6
        MyBase.Columns.Add(Me.dcDatVar)

        Me.dcOraVar = New DataColumn("OraVar", GetType(String), Nothing, MappingType.Element)
        Me.dcOraVar.MaxLength = 4
        MyBase.Columns.Add(Me.dcOraVar)

        Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(String), Nothing, MappingType.Element)
        Me.dcFlagEdit.MaxLength = 1
        MyBase.Columns.Add(Me.dcFlagEdit)

        'PROPRIETA CHIAVE
        Me.dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(String), Nothing, MappingType.Element)
        Me.dcChiavePadreDic.MaxLength = 4
        ' The "PK" entry is metadata only and creates no key. Only three columns carry it, while
        ' the real key built at the end of InitClass also covers Sys_NumArc and Sys_Identity.
        Me.dcChiavePadreDic.ExtendedProperties.Add("PK", True)
        MyBase.Columns.Add(Me.dcChiavePadreDic)

        'PROPRIETA CHIAVE
        Me.dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(String), Nothing, MappingType.Element)
        Me.dcChiavePadreCustom.MaxLength = 3
        Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
        MyBase.Columns.Add(Me.dcChiavePadreCustom)
        'PROPRIETA CHIAVE
        Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(String), Nothing, MappingType.Element)
        Me.dcChiaveCustom.MaxLength = 3
        Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
        MyBase.Columns.Add(Me.dcChiaveCustom)
        ' Calcolo is a Short column, and the three P32 amount columns below are Long. None of
        ' these numeric columns has a length limit or a not-null rule.
        Me.dcCalcolo = New DataColumn("Calcolo", GetType(Short), Nothing, MappingType.Element)
        MyBase.Columns.Add(Me.dcCalcolo)
        Me.dcP32DatStip = New DataColumn("P32DatStip", GetType(String), Nothing, MappingType.Element)
        Me.dcP32DatStip.MaxLength = 8
        MyBase.Columns.Add(Me.dcP32DatStip)
        Me.dcP32SpesaMan = New DataColumn("P32SpesaMan", GetType(Long), Nothing, MappingType.Element)
        MyBase.Columns.Add(Me.dcP32SpesaMan)
        Me.dcP32Spesa = New DataColumn("P32Spesa", GetType(Long), Nothing, MappingType.Element)
        MyBase.Columns.Add(Me.dcP32Spesa)
        Me.dcP32Int = New DataColumn("P32Int", GetType(Long), Nothing, MappingType.Element)
        MyBase.Columns.Add(Me.dcP32Int)
        Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(String), Nothing, MappingType.Element)
        Me.dcSys_NumArc.MaxLength = 3
        MyBase.Columns.Add(Me.dcSys_NumArc)
        ' Auto-increment with seed 1 and step 1 gives each new row of this table instance the next
        ' value: the first NewRow gets 1, the next gets 2, and so on. AllowDBNull False means the
        ' key part can never be empty.
        Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(Integer), Nothing, MappingType.Element)
        Me.dcSys_Identity.AllowDBNull = False
        Me.dcSys_Identity.AutoIncrement = True
        Me.dcSys_Identity.AutoIncrementSeed = 1
        Me.dcSys_Identity.AutoIncrementStep = 1
        MyBase.Columns.Add(Me.dcSys_Identity)
        ' Sys_NumDic rejects nulls but has no default or auto-increment value. A row added without
        ' setting it fails with a NoNullAllowedException.
        Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(Integer), Nothing, MappingType.Element)
        Me.dcSys_NumDic.AllowDBNull = False
        MyBase.Columns.Add(Me.dcSys_NumDic)
        '*** Vincolo di unicità per l'indice 0 (Uqc740_627)
        MyBase.Constraints.Add(New UniqueConstraint("Uqc740_627", New DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcSys_NumArc, Me.dcSys_Identity}, True))
      End Sub

#End Region

#Region "Column accessor"
      ''' <summary>
      ''' These column properties return the cached fields, which are bound by InitClass or
      ''' InitVars.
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


      Public ReadOnly Property CalcoloColumn() As DataColumn
        Get
          Return Me.dcCalcolo
        End Get
      End Property

      Public ReadOnly Property P32DatStipColumn() As DataColumn
        Get
          Return Me.dcP32DatStip
        End Get
      End Property

      Public ReadOnly Property P32SpesaManColumn() As DataColumn
        Get
          Return Me.dcP32SpesaMan
        End Get
      End Property
      Public ReadOnly Property P32SpesaColumn() As DataColumn
        Get
          Return Me.dcP32Spesa
        End Get
      End Property
      Public ReadOnly Property P32IntColumn() As DataColumn
        Get
          Return Me.dcP32Int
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
#End Region

#Region "Indexer"
      ''' <summary>
      ''' Rows.Count also counts rows marked Deleted until their changes are accepted.
      ''' </summary>
      Public ReadOnly Property Count() As Integer
        Get
          Return Me.Rows.Count
        End Get
      End Property

      ''' <summary>
      ''' Rows(index) throws IndexOutOfRangeException when the index is outside 0 to Count - 1. The
      ''' cast succeeds because NewRowFromBuilder creates every row as _740_627Row.
      ''' </summary>
      Public Default ReadOnly Property Item(ByVal index As Integer) As _740_627Row
        Get
          Return CType(Me.Rows(index), _740_627Row)
        End Get
      End Property


      ''' <summary>
      ''' DataTable.Clone copies the schema but no rows. InitVars then points the clone's column
      ''' fields at its own columns instead of leaving them at the values its construction left.
      ''' </summary>
      Public Overrides Function Clone() As DataTable

        Clone = DirectCast(MyBase.Clone, _740_627DataTable)
        DirectCast(Clone, _740_627DataTable).InitVars()

      End Function

#End Region

#Region "Standard iterator"
      ''' <summary>
      ''' NewRow goes through NewRowFromBuilder, so the result is a _740_627Row. It has already
      ''' taken the next Sys_Identity value, but it stays detached until Add_740_627Row.
      ''' </summary>
      Public Function New_740_627Row() As _740_627Row
        'richiamo il metodo newrow dell'oggetto DataTableBase
        Return CType(Me.NewRow(), _740_627Row)
      End Function

      ''' <summary>
      ''' Rows.Remove takes the row out of the collection at once instead of marking it Deleted, so
      ''' no deleted row is left for later change tracking.
      ''' </summary>
      Public Sub Remove_740_627Row(ByVal row As _740_627Row)
        Me.Rows.Remove(row)
      End Sub

      ''' <summary>
      ''' On Add, the table checks MaxLength, the not-null rule on Sys_NumDic and the five-column
      ''' unique key. A row that belongs to another table is rejected with an ArgumentException.
      ''' </summary>
      Public Sub Add_740_627Row(ByVal row As _740_627Row)
        Me.Rows.Add(row)
      End Sub

      ''' <summary>
      ''' Enumerates the underlying DataRow objects. Each one is a _740_627Row, but callers must
      ''' cast to reach the typed properties.
      ''' </summary>
      Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
        Return Me.Rows.GetEnumerator
      End Function

      ''' <summary>
      ''' The DataTable calls this for every row it creates, which is why casts to _740_627Row
      ''' elsewhere succeed.
      ''' </summary>
      Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
        'creo la riga tipizzata dal builder
        Return New _740_627Row(builder)
      End Function

      ''' <summary>
      ''' DataTable uses this type when it builds row arrays, for example Select results, so those
      ''' arrays can hold _740_627Row.
      ''' </summary>
      Protected Overrides Function GetRowType() As System.Type
        Return GetType(_740_627Row)
      End Function
#End Region

#Region "Find key method"
      ''' <summary>
      ''' Rows.Find uses the primary key set by the constraint, so the values must follow the key
      ''' column order. It returns Nothing when no row matches, for example FindByKey("A", "B", "C",
      ''' "001", 1) on an empty table.
      ''' </summary>
      Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _740_627Row
        Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _740_627Row)
      End Function
#End Region

    End Class
#End Region

#Region "Classe _740_627Row "
    ''' <summary>
    ''' Typed row. Every property reads or writes its own cell through the base-class helpers, with
    ''' the column name passed along.
    ''' </summary>
    <DebuggerStepThrough()> Public Class _740_627Row
      Inherits DataRowBase
      ''' <summary>
      ''' Owning table, cached once so that each property can reach its column fields without a
      ''' lookup.
      ''' </summary>
      Private dt740_627 As _740_627DataTable

      Friend Sub New(ByVal rb As DataRowBuilder)
        MyBase.New(rb)
        ' The cast succeeds because _740_627Row objects are created only through NewRowFromBuilder
        ' of _740_627DataTable.
        dt740_627 = CType(Me.Table, _740_627DataTable)
      End Sub

#Region "Column accessor"
      Public Property FLAG() As String
        Get
          ' After the helper call the getter writes obj back into the row only if it differs from
          ' the cell. A plain read therefore does not assign the column, while any change the
          ' helper makes to obj is kept in the row.
          Dim obj As Object = Me(dt740_627.FLAGColumn)
          FLAG = GetFieldString(obj, dt740_627.FLAGColumn.ColumnName)
          If Not Object.Equals(Me(dt740_627.FLAGColumn), obj) Then Me(dt740_627.FLAGColumn) = obj
        End Get
        Set(ByVal Value As String)
          ' The current cell value and the new value go to SetField, and whatever obj holds
          ' afterwards is written back unconditionally. This means every set passes the table's
          ' MaxLength and key checks.
          Dim obj As Object = Me(dt740_627.FLAGColumn)
          SetField(obj, Value, dt740_627.FLAGColumn.ColumnName)
          Me(dt740_627.FLAGColumn) = obj
        End Set
      End Property

      ''' <summary>
      ''' DatVar uses the same get and set pattern as FLAG. Its 6-character limit applies to
      ''' whatever ends up in obj.
      ''' </summary>
      Public Property DatVar() As String
        Get
          Dim obj As Object = Me(dt740_627.DatVarColumn)
          DatVar = GetFieldString(obj, dt740_627.DatVarColumn.ColumnName)
          If Not Object.Equals(Me(dt740_627.DatVarColumn), obj) Then Me(dt740_627.DatVarColumn) = obj
        End Get
        Set(ByVal Value As String)
          Dim obj As Object = Me(dt740_627.DatVarColumn)
          SetField(obj, Value, dt740_627.DatVarColumn.ColumnName)
          Me(dt740_627.DatVarColumn) = obj
        End Set
      End Property

      ''' <summary>
      ''' OraVar uses the same pattern, with a 4-character limit on the written value.
      ''' </summary>
      Public Property OraVar() As String
        Get
          Dim obj As Object = Me(dt740_627.OraVarColumn)
          OraVar = GetFieldString(obj, dt740_627.OraVarColumn.ColumnName)
          If Not Object.Equals(Me(dt740_627.OraVarColumn), obj) Then Me(dt740_627.OraVarColumn) = obj
        End Get
        Set(ByVal Value As String)
          Dim obj As Object = Me(dt740_627.OraVarColumn)
          SetField(obj, Value, dt740_627.OraVarColumn.ColumnName)
          Me(dt740_627.OraVarColumn) = obj
        End Set
      End Property

      ''' <summary>
      ''' FlagEdit uses the same pattern, with a 1-character limit.
      ''' </summary>
      Public Property FlagEdit() As String
        Get
          Dim obj As Object = Me(dt740_627.FlagEditColumn)
          FlagEdit = GetFieldString(obj, dt740_627.FlagEditColumn.ColumnName)
          If Not Object.Equals(Me(dt740_627.FlagEditColumn), obj) Then Me(dt740_627.FlagEditColumn) = obj
        End Get
        Set(ByVal Value As String)
          Dim obj As Object = Me(dt740_627.FlagEditColumn)
          SetField(obj, Value, dt740_627.FlagEditColumn.ColumnName)
          Me(dt740_627.FlagEditColumn) = obj
        End Set
      End Property

      ' CHIAVE
      Public Property ChiavePadreDic() As String
        Get
          Dim obj As Object = Me(dt740_627.ChiavePadreDicColumn)
          ChiavePadreDic = GetFieldString(obj, dt740_627.ChiavePadreDicColumn.ColumnName)
          If Not Object.Equals(Me(dt740_627.ChiavePadreDicColumn), obj) Then Me(dt740_627.ChiavePadreDicColumn) = obj
        End Get
        Set(ByVal Value As String)
          ' ChiavePadreDic is part of the primary key. Writing a value that makes a row's five key
          ' values match another row breaks the unique constraint and throws.
          Dim obj As Object = Me(dt740_627.ChiavePadreDicColumn)
          SetField(obj, Value, dt740_627.ChiavePadreDicColumn.ColumnName)
          Me(dt740_627.ChiavePadreDicColumn) = obj
        End Set
      End Property

      ' CHIAVE
      Public Property ChiavePadreCustom() As String
        Get
          Dim obj As Object = Me(dt740_627.ChiavePadreCustomColumn)
          ChiavePadreCustom = GetFieldString(obj, dt740_627.ChiavePadreCustomColumn.ColumnName)
          If Not Object.Equals(Me(dt740_627.ChiavePadreCustomColumn), obj) Then Me(dt740_627.ChiavePadreCustomColumn) = obj
        End Get
        Set(ByVal Value As String)
          ' ChiavePadreCustom is part of the primary key and has a 3-character limit, so the same
          ' duplicate-key rule applies.
          Dim obj As Object = Me(dt740_627.ChiavePadreCustomColumn)
          SetField(obj, Value, dt740_627.ChiavePadreCustomColumn.ColumnName)
          Me(dt740_627.ChiavePadreCustomColumn) = obj
        End Set
      End Property

      ' CHIAVE
      Public Property ChiaveCustom() As String
        Get
          Dim obj As Object = Me(dt740_627.ChiaveCustomColumn)
          ChiaveCustom = GetFieldString(obj, dt740_627.ChiaveCustomColumn.ColumnName)
          If Not Object.Equals(Me(dt740_627.ChiaveCustomColumn), obj) Then Me(dt740_627.ChiaveCustomColumn) = obj
        End Get
        Set(ByVal Value As String)
          ' ChiaveCustom is also part of the primary key, with the same 3-character limit and
          ' duplicate-key rule.
          Dim obj As Object = Me(dt740_627.ChiaveCustomColumn)
          SetField(obj, Value, dt740_627.ChiaveCustomColumn.ColumnName)
          Me(dt740_627.ChiaveCustomColumn) = obj
        End Set
      End Property


      ''' <summary>
      ''' Calcolo reads through GetFieldShort, and the write-back after the helper call works as it
      ''' does for FLAG.
      ''' </summary>
      Public Property Calcolo() As Short
        Get
          Dim obj As Object = Me(dt740_627.CalcoloColumn)
          Calcolo = GetFieldShort(obj, dt740_627.CalcoloColumn.ColumnName)
          If Not Object.Equals(Me(dt740_627.CalcoloColumn), obj) Then Me(dt740_627.CalcoloColumn) = obj
        End Get
        Set(ByVal Value As Short)
          Dim obj As Object = Me(dt740_627.CalcoloColumn)
          SetField(obj, Value, dt740_627.CalcoloColumn.ColumnName)
          Me(dt740_627.CalcoloColumn) = obj
        End Set
      End Property

      ''' <summary>
      ''' P32DatStip uses the string pattern with an 8-character limit.
      ''' </summary>
      Public Property P32DatStip() As String
        Get
          Dim obj As Object = Me(dt740_627.P32DatStipColumn)
          P32DatStip = GetFieldString(obj, dt740_627.P32DatStipColumn.ColumnName)
          If Not Object.Equals(Me(dt740_627.P32DatStipColumn), obj) Then Me(dt740_627.P32DatStipColumn) = obj
        End Get
        Set(ByVal Value As String)
          Dim obj As Object = Me(dt740_627.P32DatStipColumn)
          SetField(obj, Value, dt740_627.P32DatStipColumn.ColumnName)
          Me(dt740_627.P32DatStipColumn) = obj
        End Set
      End Property

      ''' <summary>
      ''' P32SpesaMan reads through GetFieldlong, with the same write-back rule as the other
      ''' getters.
      ''' </summary>
      Public Property P32SpesaMan() As Long
        Get
          Dim obj As Object = Me(dt740_627.P32SpesaManColumn)
          P32SpesaMan = GetFieldlong(obj, dt740_627.P32SpesaManColumn.ColumnName)
          If Not Object.Equals(Me(dt740_627.P32SpesaManColumn), obj) Then Me(dt740_627.P32SpesaManColumn) = obj
        End Get
        Set(ByVal Value As Long)
          Dim obj As Object = Me(dt740_627.P32SpesaManColumn)
          SetField(obj, Value, dt740_627.P32SpesaManColumn.ColumnName)
          Me(dt740_627.P32SpesaManColumn) = obj
        End Set
      End Property


      ''' <summary>
      ''' Read-only overload that passes bolNegative on to GetFieldlong. The value stored in the
      ''' cell follows the same write-back rule as the parameterless getter.
      ''' </summary>
      Public ReadOnly Property P32SpesaMan(ByVal bolNegative As Boolean) As Long
        Get
          Dim obj As Object = Me(dt740_627.P32SpesaManColumn)
          P32SpesaMan = GetFieldlong(obj, dt740_627.P32SpesaManColumn.ColumnName, bolNegative)
          If Not Object.Equals(Me(dt740_627.P32SpesaManColumn), obj) Then Me(dt740_627.P32SpesaManColumn) = obj
        End Get
      End Property

      ''' <summary>
      ''' P32Spesa follows the same Long pattern as P32SpesaMan, including the bolNegative overload
      ''' below.
      ''' </summary>
      Public Property P32Spesa() As Long
        Get
          Dim obj As Object = Me(dt740_627.P32SpesaColumn)
          P32Spesa = GetFieldlong(obj, dt740_627.P32SpesaColumn.ColumnName)
          If Not Object.Equals(Me(dt740_627.P32SpesaColumn), obj) Then Me(dt740_627.P32SpesaColumn) = obj
        End Get
        Set(ByVal Value As Long)
          Dim obj As Object = Me(dt740_627.P32SpesaColumn)
          SetField(obj, Value, dt740_627.P32SpesaColumn.ColumnName)
          Me(dt740_627.P32SpesaColumn) = obj
        End Set
      End Property


      Public ReadOnly Property P32Spesa(ByVal bolNegative As Boolean) As Long
        Get
          Dim obj As Object = Me(dt740_627.P32SpesaColumn)
          P32Spesa = GetFieldlong(obj, dt740_627.P32SpesaColumn.ColumnName, bolNegative)
          If Not Object.Equals(Me(dt740_627.P32SpesaColumn), obj) Then Me(dt740_627.P32SpesaColumn) = obj
        End Get
      End Property

      Public Property P32Int() As Long
        Get
          Dim obj As Object = Me(dt740_627.P32IntColumn)
          P32Int = GetFieldlong(obj, dt740_627.P32IntColumn.ColumnName)
          If Not Object.Equals(Me(dt740_627.P32IntColumn), obj) Then Me(dt740_627.P32IntColumn) = obj
        End Get
        Set(ByVal Value As Long)
          Dim obj As Object = Me(dt740_627.P32IntColumn)
          SetField(obj, Value, dt740_627.P32IntColumn.ColumnName)
          Me(dt740_627.P32IntColumn) = obj
        End Set
      End Property


      ''' <summary>
      ''' Same read-only overload as the other Long columns, forwarding bolNegative to GetFieldlong.
      ''' </summary>
      Public ReadOnly Property P32Int(ByVal bolNegative As Boolean) As Long
        Get
          Dim obj As Object = Me(dt740_627.P32IntColumn)
          P32Int = GetFieldlong(obj, dt740_627.P32IntColumn.ColumnName, bolNegative)
          If Not Object.Equals(Me(dt740_627.P32IntColumn), obj) Then Me(dt740_627.P32IntColumn) = obj
        End Get
      End Property

      ''' <summary>
      ''' Sys_NumArc is a key column limited to 3 characters, so both limits apply on set.
      ''' </summary>
      Public Property Sys_NumArc() As String
        Get
          Dim obj As Object = Me(dt740_627.Sys_NumArcColumn)
          Sys_NumArc = GetFieldString(obj, dt740_627.Sys_NumArcColumn.ColumnName)
          If Not Object.Equals(Me(dt740_627.Sys_NumArcColumn), obj) Then Me(dt740_627.Sys_NumArcColumn) = obj
        End Get
        Set(ByVal Value As String)
          Dim obj As Object = Me(dt740_627.Sys_NumArcColumn)
          SetField(obj, Value, dt740_627.Sys_NumArcColumn.ColumnName)
          Me(dt740_627.Sys_NumArcColumn) = obj
        End Set
      End Property


      ' CHIAVE
      Public Property Sys_Identity() As Integer
        Get
          Dim obj As Object = Me(dt740_627.Sys_IdentityColumn)
          Sys_Identity = GetFieldInt(obj, dt740_627.Sys_IdentityColumn.ColumnName)
          If Not Object.Equals(Me(dt740_627.Sys_IdentityColumn), obj) Then Me(dt740_627.Sys_IdentityColumn) = obj
        End Get
        Set(ByVal Value As Integer)
          ' Sys_Identity normally comes from auto-increment when the row is created. Setting it by
          ' hand can collide with another row's key and throw.
          Dim obj As Object = Me(dt740_627.Sys_IdentityColumn)
          SetField(obj, Value, dt740_627.Sys_IdentityColumn.ColumnName)
          Me(dt740_627.Sys_IdentityColumn) = obj
        End Set
      End Property


      Public Property Sys_NumDic() As Integer
        Get
          ' Sys_NumDic must be set before the row is added, because the column rejects nulls and
          ' has no default value.
          Dim obj As Object = Me(dt740_627.Sys_NumDicColumn)
          Sys_NumDic = GetFieldInt(obj, dt740_627.Sys_NumDicColumn.ColumnName)
          If Not Object.Equals(Me(dt740_627.Sys_NumDicColumn), obj) Then Me(dt740_627.Sys_NumDicColumn) = obj
        End Get
        Set(ByVal Value As Integer)
          Dim obj As Object = Me(dt740_627.Sys_NumDicColumn)
          SetField(obj, Value, dt740_627.Sys_NumDicColumn.ColumnName)
          Me(dt740_627.Sys_NumDicColumn) = obj
        End Set
      End Property


#End Region

    End Class
#End Region

  End Class
