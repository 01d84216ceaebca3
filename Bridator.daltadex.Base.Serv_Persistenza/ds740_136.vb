''' <summary>
''' Typed DataSet holding a single table named "740_136" with string, decimal and integer columns,
''' accessed through the strongly typed classes _740_136DataTable and _740_136Row. The dataset gets
''' its table in one of two ways: InitClass builds the columns in code, or, on deserialization, the
''' XML schema stored in the serialization info supplies them. Either way, InitVars must then bind
''' the cached column and table fields to the objects the DataSet actually holds, and Clone calls it
''' again for the same reason. Rows read and write their cells through the base row helpers. The
''' table's primary key is CodDettaglio plus the three Sys_ columns, which FindByKey searches.
''' </summary>
<Serializable(), _
 DebuggerStepThrough()> _
Public Class ds740_136
  Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

  '*** Declaration for table variables
  Private dt740_136 As _740_136DataTable

#Region " Dataset Framework Implementation "
  ''' <summary>
  ''' Builds an empty dataset whose table and columns come from InitClass, so every typed field is
  ''' set as soon as construction ends.
  ''' </summary>
  Public Sub New()
    MyBase.New()
    InitClass()
  End Sub

  ''' <summary>
  ''' Deserialization constructor; the schema and the row data arrive separately in info, and the
  ''' schema must be applied before GetSerializationData loads the rows into it.
  ''' </summary>
  Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, _
                    ByVal context As System.Runtime.Serialization.StreamingContext)
    Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)

    ' With no stored schema, the table is built from code instead, so the typed fields are still
    ' usable.
    If Not strSchema Is Nothing Then
      Dim ds As New DataSet
      ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))

      ' The table added here is created from the schema table's name only and has no columns yet;
      ' the Merge below fills them in.
      If Not ds.Tables("740_136") Is Nothing Then
        Tables.Add(New _740_136DataTable(ds.Tables("740_136")))
      End If

      Me.DataSetName = ds.DataSetName
      Me.EnforceConstraints = ds.EnforceConstraints
      ' MissingSchemaAction.Add copies the schema table's columns and constraints into the typed
      ' table with the same name. False means preserveChanges is off.
      Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
      ' Needed after Merge because the column fields of the typed table are still Nothing until
      ' they are looked up by name.
      Me.InitVars()
    Else
      InitClass()
    End If
    ' Loads the serialized rows into the schema set up above; calling it earlier would leave no
    ' matching columns to fill.
    Me.GetSerializationData(info, context)
  End Sub

  ''' <summary>
  ''' Rebinds the dataset's table field to the table currently registered as "740_136". If no such
  ''' table exists, the field becomes Nothing and the table-level binding is skipped.
  ''' </summary>
  Friend Sub InitVars()
    Me.dt740_136 = CType(Me.Tables("740_136"), _740_136DataTable)
    If Not Me.dt740_136 Is Nothing Then Me.dt740_136.InitVars()
  End Sub

  ''' <summary>
  ''' Code-built schema used by the parameterless constructor and when no serialized schema is
  ''' present.
  ''' </summary>
  Private Sub InitClass()
    Me.DataSetName = "ds740_136"
    ' With constraints enforced, the table's unique primary key is checked on every row add or
    ' change, and a duplicate key raises an exception.
    Me.EnforceConstraints = True

    Me.dt740_136 = New _740_136DataTable
    Tables.Add(Me.dt740_136)
  End Sub

  ''' <summary>
  ''' Returning False keeps the Tables and Relations collections from being serialized on their own;
  ''' the schema travels as the "XmlSchema" entry read in the deserialization constructor.
  ''' </summary>
  Protected Overrides Function ShouldSerializeTables() As Boolean
    Return False
  End Function

  Protected Overrides Function ShouldSerializeRelations() As Boolean
    Return False
  End Function

  ''' <summary>
  ''' Returns the first table whose runtime type equals objtype exactly, so a table of a derived
  ''' type does not match; returns Nothing when nothing matches.
  ''' </summary>
  Public Overloads Function GetTabellaByType(ByVal objtype As Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
    Dim dt As System.Data.DataTable
    For Each dt In Tables
      If Object.Equals(dt.GetType, objtype) Then
        Return dt
      End If
    Next
    Return Nothing
  End Function

#End Region

  Public ReadOnly Property _740_136() As _740_136DataTable
    Get
      Return Me.dt740_136
    End Get
  End Property

  ''' <summary>
  ''' The base clone builds a new ds740_136 and copies the schema into it, so InitVars must rebind
  ''' the typed field to the table the copy now holds.
  ''' </summary>
  Public Overrides Function Clone() As DataSet
    Dim cln As ds740_136 = CType(MyBase.Clone, ds740_136)
    cln.InitVars()
    Return cln
  End Function

#Region "Tabella: 740_136"

  ''' <summary>
  ''' Typed table; its column fields are cached so the row properties can reach each column without
  ''' looking it up by name every time.
  ''' </summary>
  <DebuggerStepThrough()> _
  Public Class _740_136DataTable
    Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
    Implements System.Collections.IEnumerable

    '*** Declarations for column variables
    Private dcFLAG As DataColumn
    Private dcCodDettaglio As DataColumn
    Private dcDescrDettaglio As DataColumn
    Private dcRigoRP As DataColumn
    Private dcImporto As DataColumn
    Private dcQuotaSpet As DataColumn

    Private dcSys_Identity As DataColumn
    Private dcSys_ProcessId As DataColumn
    Private dcSys_UserNumber As DataColumn

    ''' <summary>
    ''' The parameterless form is the one used when building from code and when the table is cloned;
    ''' it creates all columns through InitClass.
    ''' </summary>
    Friend Sub New()
      MyBase.New("740_136")
      InitClass()

      '*** Imposta proprieta' DataTableBaseKey
      MyBase.NomeDatabase = "TELROTRO-2025"
      MyBase.YearForDbUnico = "2025"
      MyBase.Schema = ""
      MyBase.OrdineAggiornamento = 0
      MyBase.ProgramNs = "daltadex"
    End Sub

    ''' <summary>
    ''' Used during deserialization: only the name is set here, and the columns come later from
    ''' Merge, after which InitVars binds the fields.
    ''' </summary>
    Friend Sub New(ByVal table As System.Data.DataTable)
      MyBase.New(table.TableName)

      '*** Imposta proprieta' DataTableBaseKey
      MyBase.NomeDatabase = "TELROTRO-2025"
      MyBase.YearForDbUnico = "2025"
      MyBase.Schema = ""
      MyBase.OrdineAggiornamento = 0
      MyBase.ProgramNs = "daltadex"

    End Sub

    ''' <summary>
    ''' Looks up each column by its name. A column missing from the schema leaves its field as
    ''' Nothing, and any row property that uses that column will then fail.
    ''' </summary>
    Friend Sub InitVars()
      Me.dcFLAG = Columns("FLAG")
      Me.dcCodDettaglio = Columns("CodDettaglio")
      Me.dcDescrDettaglio = Columns("DescrDettaglio")
      Me.dcRigoRP = Columns("RigoRP")
      Me.dcImporto = Columns("Importo")
      Me.dcQuotaSpet = Columns("QuotaSpet")
      Me.dcSys_Identity = Columns("Sys_Identity")
      Me.dcSys_ProcessId = Columns("Sys_ProcessId")
      Me.dcSys_UserNumber = Columns("Sys_UserNumber")
    End Sub

    ''' <summary>
    ''' MaxLength limits string length on assignment; for example, setting FLAG to a two-character
    ''' string throws because its limit is 1.
    ''' </summary>
    Private Sub InitClass()
      Me.dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, MappingType.Element)
      Me.dcFLAG.MaxLength = 1
      Columns.Add(Me.dcFLAG)
      Me.dcCodDettaglio = New DataColumn("CodDettaglio", GetType(String), Nothing, MappingType.Element)
      Me.dcCodDettaglio.MaxLength = 5
      ' The "PK" extended property is only metadata for the base classes; the actual primary key
      ' is the constraint added at the end of this method.
      Me.dcCodDettaglio.ExtendedProperties.Add("PK", True)
      Columns.Add(Me.dcCodDettaglio)
      Me.dcDescrDettaglio = New DataColumn("DescrDettaglio", GetType(String), Nothing, MappingType.Element)
      Me.dcDescrDettaglio.MaxLength = 45
      Me.dcDescrDettaglio.ExtendedProperties.Add("PK", True)
      Columns.Add(Me.dcDescrDettaglio)
      Me.dcRigoRP = New DataColumn("RigoRP", GetType(String), Nothing, MappingType.Element)
      Me.dcRigoRP.MaxLength = 14
      Me.dcRigoRP.ExtendedProperties.Add("PK", True)
      Columns.Add(Me.dcRigoRP)
      Me.dcImporto = New DataColumn("Importo", GetType(Decimal), Nothing, MappingType.Element)
      Columns.Add(Me.dcImporto)
      Me.dcQuotaSpet = New DataColumn("QuotaSpet", GetType(Decimal), Nothing, MappingType.Element)
      Columns.Add(Me.dcQuotaSpet)
      ' Sys_Identity cannot be null and is numbered automatically: the first row added gets 1, the
      ' next 2, and so on, unless a value is set explicitly.
      Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(Int32), Nothing, MappingType.Element)
      Me.dcSys_Identity.AllowDBNull = False
      Me.dcSys_Identity.AutoIncrement = True
      Me.dcSys_Identity.AutoIncrementSeed = 1
      Me.dcSys_Identity.AutoIncrementStep = 1
      Columns.Add(Me.dcSys_Identity)
      Me.dcSys_ProcessId = New DataColumn("Sys_ProcessId", GetType(Int32), Nothing, MappingType.Element)
      Columns.Add(Me.dcSys_ProcessId)
      Me.dcSys_UserNumber = New DataColumn("Sys_UserNumber", GetType(Int32), Nothing, MappingType.Element)
      Columns.Add(Me.dcSys_UserNumber)
      ' The final True makes this constraint the table's PrimaryKey. That sets the four columns to
      ' disallow nulls and defines the value order that FindByKey uses with Rows.Find.
      Constraints.Add(New UniqueConstraint("Uqc740_136", New System.Data.DataColumn() _
            {Me.dcCodDettaglio, Me.dcSys_Identity, Me.dcSys_ProcessId, Me.dcSys_UserNumber}, True))
    End Sub

    Public ReadOnly Property FLAGColumn() As DataColumn
      Get
        Return dcFLAG
      End Get
    End Property

    Public ReadOnly Property CodDettaglioColumn() As DataColumn
      Get
        Return dcCodDettaglio
      End Get
    End Property

    Public ReadOnly Property DescrDettaglioColumn() As DataColumn
      Get
        Return dcDescrDettaglio
      End Get
    End Property

    Public ReadOnly Property RigoRPColumn() As DataColumn
      Get
        Return dcRigoRP
      End Get
    End Property

    Public ReadOnly Property ImportoColumn() As DataColumn
      Get
        Return dcImporto
      End Get
    End Property

    Public ReadOnly Property QuotaSpetColumn() As DataColumn
      Get
        Return dcQuotaSpet
      End Get
    End Property

    Public ReadOnly Property Sys_IdentityColumn() As DataColumn
      Get
        Return dcSys_Identity
      End Get
    End Property

    Public ReadOnly Property Sys_ProcessIdColumn() As DataColumn
      Get
        Return dcSys_ProcessId
      End Get
    End Property

    Public ReadOnly Property Sys_UserNumberColumn() As DataColumn
      Get
        Return dcSys_UserNumber
      End Get
    End Property

    Public ReadOnly Property Count() As Integer
      Get
        Return Rows.Count
      End Get
    End Property

    ''' <summary>
    ''' Zero-based access to a row; an index outside 0 to Count-1 throws from the Rows collection.
    ''' </summary>
    Default Public ReadOnly Property Item(ByVal index As Integer) As _740_136Row
      Get
        Return CType(Rows(index), _740_136Row)
      End Get
    End Property

    ''' <summary>
    ''' Clone builds the new table through the parameterless constructor and copies the columns, so
    ''' InitVars rebinds the fields to the copied columns rather than the originals.
    ''' </summary>
    Public Overrides Function Clone() As DataTable
      Dim cln As _740_136DataTable = CType(MyBase.Clone, _740_136DataTable)
      cln.InitVars()
      Return cln
    End Function

    ''' <summary>
    ''' The cast always succeeds because NewRowFromBuilder makes NewRow produce _740_136Row
    ''' instances. The row is detached until Add_740_136Row is called.
    ''' </summary>
    Public Function New_740_136Row() As _740_136Row
      Return CType(NewRow(), _740_136Row)
    End Function

    Public Sub Remove_740_136Row(ByVal row As _740_136Row)
      Rows.Remove(row)
    End Sub

    Public Sub Add_740_136Row(ByVal row As _740_136Row)
      Rows.Add(row)
    End Sub

    Public Overloads Function GetEnumerator() As System.Collections.IEnumerator _
                          Implements System.Collections.IEnumerable.GetEnumerator
      Return Rows.GetEnumerator
    End Function

    ''' <summary>
    ''' This override, together with GetRowType, makes every row the table creates or loads a
    ''' _740_136Row, so the casts in Item and New_740_136Row are valid.
    ''' </summary>
    Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As System.Data.DataRow
      Return New _740_136Row(builder)
    End Function

    Protected Overrides Function GetRowType() As System.Type
      Return GetType(_740_136Row)
    End Function

    ''' <summary>
    ''' Values must follow the primary key order. For example, FindByKey("A1", 3, 10, 7) returns
    ''' only the row with all four values equal, or Nothing if there is none.
    ''' </summary>
    Public Shadows Function FindByKey(ByVal CodDettaglio As System.String, ByVal Sys_Identity As System.Int32, ByVal Sys_ProcessId As System.Int32, ByVal Sys_UserNumber As System.Int32) As _740_136Row
      Return CType(Rows.Find(New Object() {CodDettaglio, Sys_Identity, Sys_ProcessId, Sys_UserNumber}), _740_136Row)
    End Function
  End Class

  <DebuggerStepThrough()> _
  Public Class _740_136Row
    Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

    '*** Declarations for variables to macro tabella
    Private dt740_136 As _740_136DataTable

    Friend Sub New(ByVal rb As DataRowBuilder)
      MyBase.New(rb)
      ' The owning table is cached once because a row made by the builder always belongs to that
      ' table, and every property below reads its column objects from it.
      Me.dt740_136 = CType(Table, _740_136DataTable)
    End Sub

    ''' <summary>
    ''' Each property passes both the cell value and the column name to the base helpers, which
    ''' carry out the conversion and assignment.
    ''' </summary>
    Public Property FLAG() As System.String
      Get
        Return MyBase.GetFieldString(Me(dt740_136.FLAGColumn), dt740_136.FLAGColumn.ColumnName)
      End Get
      Set(ByVal Value As System.String)
        MyBase.SetField(Me(dt740_136.FLAGColumn), Value, dt740_136.FLAGColumn.ColumnName)
      End Set
    End Property

    Public Property CodDettaglio() As System.String
      Get
        Return MyBase.GetFieldString(Me(dt740_136.CodDettaglioColumn), dt740_136.CodDettaglioColumn.ColumnName)
      End Get
      Set(ByVal Value As System.String)
        MyBase.SetField(Me(dt740_136.CodDettaglioColumn), Value, dt740_136.CodDettaglioColumn.ColumnName)
      End Set
    End Property

    Public Property DescrDettaglio() As System.String
      Get
        Return MyBase.GetFieldString(Me(dt740_136.DescrDettaglioColumn), dt740_136.DescrDettaglioColumn.ColumnName)
      End Get
      Set(ByVal Value As System.String)
        MyBase.SetField(Me(dt740_136.DescrDettaglioColumn), Value, dt740_136.DescrDettaglioColumn.ColumnName)
      End Set
    End Property

    Public Property RigoRP() As System.String
      Get
        Return MyBase.GetFieldString(Me(dt740_136.RigoRPColumn), dt740_136.RigoRPColumn.ColumnName)
      End Get
      Set(ByVal Value As System.String)
        MyBase.SetField(Me(dt740_136.RigoRPColumn), Value, dt740_136.RigoRPColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' The plain getter passes False as the third argument; the indexed overload below lets the
    ''' caller choose that flag instead.
    ''' </summary>
    Public Property Importo() As System.Decimal
      Get
        Return MyBase.GetFieldDec(Me(dt740_136.ImportoColumn), dt740_136.ImportoColumn.ColumnName, False)
      End Get
      Set(ByVal Value As System.Decimal)
        MyBase.SetField(Me(dt740_136.ImportoColumn), Value, dt740_136.ImportoColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property Importo(ByVal bolNegative As Boolean) As System.Decimal
      Get
        Return MyBase.GetFieldDec(Me(dt740_136.ImportoColumn), dt740_136.ImportoColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property QuotaSpet() As System.Decimal
      Get
        Return MyBase.GetFieldDec(Me(dt740_136.QuotaSpetColumn), dt740_136.QuotaSpetColumn.ColumnName, False)
      End Get
      Set(ByVal Value As System.Decimal)
        MyBase.SetField(Me(dt740_136.QuotaSpetColumn), Value, dt740_136.QuotaSpetColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property QuotaSpet(ByVal bolNegative As Boolean) As System.Decimal
      Get
        Return MyBase.GetFieldDec(Me(dt740_136.QuotaSpetColumn), dt740_136.QuotaSpetColumn.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' Sys_Identity is normally filled by auto-increment, and an explicit value set here must still
    ''' keep the composite primary key unique.
    ''' </summary>
    Public Property Sys_Identity() As System.Int32
      Get
        Return MyBase.GetFieldInt(Me(dt740_136.Sys_IdentityColumn), dt740_136.Sys_IdentityColumn.ColumnName)
      End Get
      Set(ByVal Value As System.Int32)
        MyBase.SetField(Me(dt740_136.Sys_IdentityColumn), Value, dt740_136.Sys_IdentityColumn.ColumnName)
      End Set
    End Property

    Public Property Sys_ProcessId() As System.Int32
      Get
        Return MyBase.GetFieldInt(Me(dt740_136.Sys_ProcessIdColumn), dt740_136.Sys_ProcessIdColumn.ColumnName)
      End Get
      Set(ByVal Value As System.Int32)
        MyBase.SetField(Me(dt740_136.Sys_ProcessIdColumn), Value, dt740_136.Sys_ProcessIdColumn.ColumnName)
      End Set
    End Property

    Public Property Sys_UserNumber() As System.Int32
      Get
        Return MyBase.GetFieldInt(Me(dt740_136.Sys_UserNumberColumn), dt740_136.Sys_UserNumberColumn.ColumnName)
      End Get
      Set(ByVal Value As System.Int32)
        MyBase.SetField(Me(dt740_136.Sys_UserNumberColumn), Value, dt740_136.Sys_UserNumberColumn.ColumnName)
      End Set
    End Property

  End Class

#End Region


End Class
