' Holds one in-memory table of twelve columns in a typed ADO.NET DataSet, with a nested table
' class that defines the columns and a composite primary key, and a nested row class that exposes
' each column as a typed property. A new instance builds the table through InitClass. A
' deserialized instance rebuilds it from the "XmlSchema" string and then rebinds the cached table
' and column fields through InitVars. Clone also calls InitVars. Rows are always created through
' the table's NewRowFromBuilder override, so each row is the typed row class, and each row keeps
' its owning table to reach the cached columns.
Imports Bridator.Framework.Base.Serv_DefBase
<Serializable()> _
<System.Diagnostics.DebuggerStepThrough()> _
Public Class ds740_381
  Inherits DataSetBase

  ''' <summary>
  ''' Cached typed reference to the single table, set by InitClass or InitVars and returned by the
  ''' _740_381 property. It stays Nothing after deserialization if the schema had no "740_381"
  ''' table.
  ''' </summary>
  Private dt740_381 As _740_381DataTable

  Public Sub New()
    MyBase.New()
    ' Builds the table and its columns at once, so a new instance is usable without loading any
    ' schema.
    InitClass()
  End Sub

  Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
    Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
    If strSchema IsNot Nothing Then
      Dim ds As New DataSet
      ds.ReadXmlSchema(New Xml.XmlTextReader(New IO.StringReader(strSchema)))
      ' The typed table is added before Merge so the merged columns land in it and not in a plain
      ' DataTable. The constructor used here copies only the name, so the columns come from the
      ' Merge.
      If ds.Tables("740_381") IsNot Nothing Then
        MyBase.Tables.Add(New _740_381DataTable(ds.Tables("740_381")))
      End If
      Me.DataSetName = ds.DataSetName
      Me.EnforceConstraints = ds.EnforceConstraints
      ' With preserveChanges False and MissingSchemaAction.Add, the merge creates the schema's
      ' columns and constraints inside the empty typed table.
      MyBase.Merge(ds, False, System.Data.MissingSchemaAction.Add)
      ' Must run after Merge, because InitVars looks up columns by name and they exist only once
      ' merged.
      Me.InitVars()
    Else
      Me.InitClass()
    End If
    ' Loads the serialized data into the structure built above.
    MyBase.GetSerializationData(info, context)
  End Sub

  ''' <summary>
  ''' Rebinds the cached table field and, through the table's own InitVars, its column fields.
  ''' Needed after anything that creates new table objects, such as deserialization or Clone.
  ''' </summary>
  Friend Sub InitVars()
    dt740_381 = CType(MyBase.Tables("740_381"), _740_381DataTable)
    If dt740_381 IsNot Nothing Then
      dt740_381.InitVars()
    End If
  End Sub

  Private Sub InitClass()
    MyBase.DataSetName = "ds740_381"
    MyBase.EnforceConstraints = True
    dt740_381 = New _740_381DataTable()
    MyBase.Tables.Add(dt740_381)
  End Sub

  ''' <summary>
  ''' Returning False tells the DataSet not to persist the Tables collection as a property value.
  ''' The structure is recreated by InitClass or from the schema string instead. Relations are
  ''' handled the same way below.
  ''' </summary>
  Protected Overrides Function ShouldSerializeTables() As Boolean
    Return False
  End Function

  Protected Overrides Function ShouldSerializeRelations() As Boolean
    Return False
  End Function

  ''' <summary>
  ''' Matches by exact runtime type with Is, so a table whose type only derives from objtype is not
  ''' found. Returns Nothing when no table matches, and the CType throws if the matched type is not
  ''' a DataTableBase.
  ''' </summary>
  Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
    Dim dt As DataTable
    For Each dt In MyBase.Tables
      If (dt.[GetType]() Is objtype) Then
        Return CType(dt, DataTableBase)
      End If
    Next
    Return Nothing
  End Function

  Public ReadOnly Property _740_381() As _740_381DataTable
    Get
      Return dt740_381
    End Get
  End Property

  ''' <summary>
  ''' DataSet.Clone copies the schema but not the rows. InitVars then points the clone's field at
  ''' its own table and columns.
  ''' </summary>
  Public Overrides Function Clone() As System.Data.DataSet
    Dim cln As ds740_381 = CType(MyBase.Clone, ds740_381)
    cln.InitVars()
    Return cln
  End Function

  '''**	DataTable
  <System.Diagnostics.DebuggerStepThrough()> _
  Public Class _740_381DataTable
    Inherits DataTableBase
    Implements System.Collections.IEnumerable

    ''' <summary>
    ''' Column objects cached so row properties avoid name lookups. They are filled by InitClass for
    ''' new tables and by InitVars otherwise.
    ''' </summary>
    Private dcFLAG As DataColumn
    Private dcDatVar As DataColumn
    Private dcOraVar As DataColumn
    Private dcFlagEdit As DataColumn
    Private dcChiave As DataColumn
    Private dcDescr As DataColumn
    Private dcManuale As DataColumn
    Private dcDataVar As DataColumn
    Private dcSezione As DataColumn
    Private dcSys_Identity As DataColumn
    Private dcSys_ProcessId As DataColumn
    Private dcSys_UserNumber As DataColumn

    Friend Sub New()
      MyBase.New("740_381")
      Me.InitClass()
      ' Base properties are set after InitClass, and both constructors assign the same values.
      MyBase.NomeDatabase = "TELROTRO-2025"
      MyBase.YearForDbUnico = "2025"
      MyBase.Schema = ""
      MyBase.OrdineAggiornamento = 0
      MyBase.ProgramNs = "daltadex"
    End Sub
    ''' <summary>
    ''' Copies the table name but creates no columns, so columns must be merged in and InitVars
    ''' called afterwards, as the dataset's deserialization constructor does.
    ''' </summary>
    Friend Sub New(ByVal table As DataTable)
      MyBase.New(table.TableName)
      MyBase.NomeDatabase = "TELROTRO-2025"
      MyBase.YearForDbUnico = "2025"
      MyBase.Schema = ""
      MyBase.OrdineAggiornamento = 0
      MyBase.ProgramNs = "daltadex"
    End Sub

    ''' <summary>
    ''' Each lookup returns Nothing when the column name is absent, and row properties that use that
    ''' field then throw.
    ''' </summary>
    Friend Sub InitVars()
      dcFLAG = MyBase.Columns("FLAG")
      dcDatVar = MyBase.Columns("DatVar")
      dcOraVar = MyBase.Columns("OraVar")
      dcFlagEdit = MyBase.Columns("FlagEdit")
      dcChiave = MyBase.Columns("Chiave")
      dcDescr = MyBase.Columns("Descr")
      dcManuale = MyBase.Columns("Manuale")
      dcDataVar = MyBase.Columns("DataVar")
      dcSezione = MyBase.Columns("Sezione")
      dcSys_Identity = MyBase.Columns("Sys_Identity")
      dcSys_ProcessId = MyBase.Columns("Sys_ProcessId")
      dcSys_UserNumber = MyBase.Columns("Sys_UserNumber")
    End Sub

    Private Sub InitClass()
      dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
      ' MaxLength makes ADO.NET reject longer strings on assignment, so a 2-character value stored
      ' in FLAG throws an ArgumentException.
      dcFLAG.MaxLength = 1
      MyBase.Columns.Add(dcFLAG)
      dcDatVar = New DataColumn("DatVar", GetType(String), Nothing, System.Data.MappingType.Element)
      dcDatVar.MaxLength = 6
      MyBase.Columns.Add(dcDatVar)
      dcOraVar = New DataColumn("OraVar", GetType(String), Nothing, System.Data.MappingType.Element)
      dcOraVar.MaxLength = 4
      MyBase.Columns.Add(dcOraVar)
      dcFlagEdit = New DataColumn("FlagEdit", GetType(String), Nothing, System.Data.MappingType.Element)
      dcFlagEdit.MaxLength = 1
      MyBase.Columns.Add(dcFlagEdit)
      dcChiave = New DataColumn("Chiave", GetType(String), Nothing, System.Data.MappingType.Element)
      dcChiave.MaxLength = 2
      ' The "PK" extended property only tags the column. The actual key is the constraint at the
      ' end of this method.
      dcChiave.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(dcChiave)
      dcDescr = New DataColumn("Descr", GetType(String), Nothing, System.Data.MappingType.Element)
      dcDescr.MaxLength = 60
      MyBase.Columns.Add(dcDescr)
      dcManuale = New DataColumn("Manuale", GetType(String), Nothing, System.Data.MappingType.Element)
      dcManuale.MaxLength = 1
      MyBase.Columns.Add(dcManuale)
      dcDataVar = New DataColumn("DataVar", GetType(String), Nothing, System.Data.MappingType.Element)
      dcDataVar.MaxLength = 8
      MyBase.Columns.Add(dcDataVar)
      dcSezione = New DataColumn("Sezione", GetType(Short), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcSezione)
      dcSys_Identity = New DataColumn("Sys_Identity", GetType(Integer), Nothing, System.Data.MappingType.Element)
      dcSys_Identity.AllowDBNull = False
      ' Seed 1 and step 1 number new rows 1, 2, 3 and so on within this in-memory table.
      dcSys_Identity.AutoIncrement = True
      dcSys_Identity.AutoIncrementSeed = 1
      dcSys_Identity.AutoIncrementStep = 1
      MyBase.Columns.Add(dcSys_Identity)
      dcSys_ProcessId = New DataColumn("Sys_ProcessId", GetType(Integer), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcSys_ProcessId)
      dcSys_UserNumber = New DataColumn("Sys_UserNumber", GetType(Integer), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcSys_UserNumber)
      ' Passing True makes this constraint the primary key over Chiave, Sys_ProcessId and
      ' Sys_UserNumber, in that order. This also makes those columns non-nullable and lets
      ' FindByKey use Rows.Find. Two rows both keyed ("A1", 5, 7) violate it.
      Me.Constraints.Add(New UniqueConstraint("Uqc740_381", New DataColumn() {dcChiave, dcSys_ProcessId, dcSys_UserNumber}, True))
    End Sub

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

    Public ReadOnly Property ChiaveColumn() As DataColumn
      Get
        Return dcChiave
      End Get
    End Property

    Public ReadOnly Property DescrColumn() As DataColumn
      Get
        Return dcDescr
      End Get
    End Property

    Public ReadOnly Property ManualeColumn() As DataColumn
      Get
        Return dcManuale
      End Get
    End Property

    Public ReadOnly Property DataVarColumn() As DataColumn
      Get
        Return dcDataVar
      End Get
    End Property

    Public ReadOnly Property SezioneColumn() As DataColumn
      Get
        Return dcSezione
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

    ''' <summary>
    ''' Rows.Count includes rows marked Deleted until AcceptChanges, so it can exceed the number of
    ''' live rows.
    ''' </summary>
    Public ReadOnly Property Count() As Integer
      Get
        Return MyBase.Rows.Count
      End Get
    End Property

    ''' <summary>
    ''' Throws IndexOutOfRangeException for an index outside 0 to Count-1. The cast succeeds because
    ''' every row is built by NewRowFromBuilder.
    ''' </summary>
    Public Default ReadOnly Property Item(ByVal index As Integer) As _740_381Row
      Get
        Return CType(Me.Rows(index), _740_381Row)
      End Get
    End Property

    Public Overrides Function Clone() As System.Data.DataTable
      Dim cln As _740_381DataTable = CType(MyBase.Clone, _740_381DataTable)
      cln.InitVars()
      Return cln
    End Function

    ''' <summary>
    ''' The new row is detached and holds its default values and next auto-increment number. It is
    ''' not in Rows and is not checked against the key until Add_740_381Row.
    ''' </summary>
    Public Function New_740_381Row() As _740_381Row
      Return CType(Me.NewRow, _740_381Row)
    End Function

    ''' <summary>
    ''' Rows.Remove takes the row out at once instead of marking it Deleted, so no pending deletion
    ''' remains in the table's change set.
    ''' </summary>
    Public Sub Remove_740_381Row(ByVal row As _740_381Row)
      MyBase.Rows.Remove(row)
    End Sub

    ''' <summary>
    ''' Adding checks the unique key, so a duplicate (Chiave, Sys_ProcessId, Sys_UserNumber) throws
    ''' ConstraintException while EnforceConstraints is True.
    ''' </summary>
    Public Sub Add_740_381Row(ByVal row As _740_381Row)
      MyBase.Rows.Add(row)
    End Sub
    ''' <summary>
    ''' Enumerates Rows directly, and each item, typed as Object, can be cast to _740_381Row.
    ''' </summary>
    Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
      Return MyBase.Rows.GetEnumerator()
    End Function

    ''' <summary>
    ''' Makes NewRow and loaded rows instances of _740_381Row. GetRowType below must name the same
    ''' class.
    ''' </summary>
    Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
      Return New _740_381Row(builder)
    End Function
    Protected Overrides Function GetRowType() As Type
      Return GetType(_740_381Row)
    End Function

    ''' <summary>
    ''' Values must follow the key order Chiave, Sys_ProcessId, Sys_UserNumber. Returns Nothing when
    ''' no row matches, and Rows.Find throws MissingPrimaryKeyException if the table has no primary
    ''' key.
    ''' </summary>
    Public Function FindByKey(ByVal Chiave As String, ByVal Sys_ProcessId As Integer, ByVal Sys_UserNumber As Integer) As _740_381Row
      Return CType(Me.Rows.Find(New Object() {Chiave, Sys_ProcessId, Sys_UserNumber}), _740_381Row)
    End Function

  End Class

  '''*	DataRow
  <System.Diagnostics.DebuggerStepThrough()> _
  Public Class _740_381Row
    Inherits DataRowBase

    ''' <summary>
    ''' Owning table captured at construction, so each property reaches its cached column without
    ''' casting Me.Table every time.
    ''' </summary>
    Private dt740_381 As _740_381DataTable

    Friend Sub New(ByVal rb As DataRowBuilder)
      MyBase.New(rb)
      dt740_381 = CType(Me.Table, _740_381DataTable)
    End Sub

    Public Property FLAG() As String
      Get
        ' Every property here reads or writes the row's current value through the column cached on
        ' the table and passes the column name to the base class helpers.
        Dim col As DataColumn = dt740_381.FLAGColumn
        Return Me.GetFieldString(Me(col), dt740_381.FLAGColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Dim col As DataColumn = dt740_381.FLAGColumn
          Me.SetField(Of String)(Me(col), Value, dt740_381.FLAGColumn.ColumnName)
      End Set
    End Property

    Public Property DatVar() As String
      Get
        Dim col As DataColumn = dt740_381.DatVarColumn
        Return Me.GetFieldString(Me(col), dt740_381.DatVarColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Dim col As DataColumn = dt740_381.DatVarColumn
          Me.SetField(Of String)(Me(col), Value, dt740_381.DatVarColumn.ColumnName)
      End Set
    End Property

    Public Property OraVar() As String
      Get
        Dim col As DataColumn = dt740_381.OraVarColumn
        Return Me.GetFieldString(Me(col), dt740_381.OraVarColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Dim col As DataColumn = dt740_381.OraVarColumn
          Me.SetField(Of String)(Me(col), Value, dt740_381.OraVarColumn.ColumnName)
      End Set
    End Property

    Public Property FlagEdit() As String
      Get
        Dim col As DataColumn = dt740_381.FlagEditColumn
        Return Me.GetFieldString(Me(col), dt740_381.FlagEditColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Dim col As DataColumn = dt740_381.FlagEditColumn
          Me.SetField(Of String)(Me(col), Value, dt740_381.FlagEditColumn.ColumnName)
      End Set
    End Property

    'PK'
    Public Property Chiave() As String
      Get
        Dim col As DataColumn = dt740_381.ChiaveColumn
        Return Me.GetFieldString(Me(col), dt740_381.ChiaveColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Dim col As DataColumn = dt740_381.ChiaveColumn
          ' Changing Chiave changes the primary key, so on an attached row a clash with another
          ' row's key throws ConstraintException.
          Me.SetField(Of String)(Me(col), Value, dt740_381.ChiaveColumn.ColumnName)
      End Set
    End Property

    Public Property Descr() As String
      Get
        Dim col As DataColumn = dt740_381.DescrColumn
        Return Me.GetFieldString(Me(col), dt740_381.DescrColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Dim col As DataColumn = dt740_381.DescrColumn
          Me.SetField(Of String)(Me(col), Value, dt740_381.DescrColumn.ColumnName)
      End Set
    End Property

    Public Property Manuale() As String
      Get
        Dim col As DataColumn = dt740_381.ManualeColumn
        Return Me.GetFieldString(Me(col), dt740_381.ManualeColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Dim col As DataColumn = dt740_381.ManualeColumn
          Me.SetField(Of String)(Me(col), Value, dt740_381.ManualeColumn.ColumnName)
      End Set
    End Property

    Public Property DataVar() As String
      Get
        Dim col As DataColumn = dt740_381.DataVarColumn
        Return Me.GetFieldString(Me(col), dt740_381.DataVarColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Dim col As DataColumn = dt740_381.DataVarColumn
          Me.SetField(Of String)(Me(col), Value, dt740_381.DataVarColumn.ColumnName)
      End Set
    End Property

    Public Property Sezione() As Short
      Get
        Dim col As DataColumn = dt740_381.SezioneColumn
        ' Sezione is the only Short column, so its accessors use the Short helper and SetField(Of
        ' Short).
        Return Me.GetFieldShort(Me(col), dt740_381.SezioneColumn.ColumnName)
      End Get
      Set(ByVal Value As Short)
        Dim col As DataColumn = dt740_381.SezioneColumn
          Me.SetField(Of Short)(Me(col), Value, dt740_381.SezioneColumn.ColumnName)
      End Set
    End Property

    Public Property Sys_Identity() As Integer
      Get
        Dim col As DataColumn = dt740_381.Sys_IdentityColumn
        Return Me.GetFieldInt(Me(col), dt740_381.Sys_IdentityColumn.ColumnName)
      End Get
      Set(ByVal Value As Integer)
        Dim col As DataColumn = dt740_381.Sys_IdentityColumn
          ' No constraint covers Sys_Identity, so a value set by hand is not checked for
          ' uniqueness against the auto-increment numbers.
          Me.SetField(Of Integer)(Me(col), Value, dt740_381.Sys_IdentityColumn.ColumnName)
      End Set
    End Property

    Public Property Sys_ProcessId() As Integer
      Get
        Dim col As DataColumn = dt740_381.Sys_ProcessIdColumn
        Return Me.GetFieldInt(Me(col), dt740_381.Sys_ProcessIdColumn.ColumnName)
      End Get
      Set(ByVal Value As Integer)
        Dim col As DataColumn = dt740_381.Sys_ProcessIdColumn
          Me.SetField(Of Integer)(Me(col), Value, dt740_381.Sys_ProcessIdColumn.ColumnName)
      End Set
    End Property

    Public Property Sys_UserNumber() As Integer
      Get
        Dim col As DataColumn = dt740_381.Sys_UserNumberColumn
        Return Me.GetFieldInt(Me(col), dt740_381.Sys_UserNumberColumn.ColumnName)
      End Get
      Set(ByVal Value As Integer)
        Dim col As DataColumn = dt740_381.Sys_UserNumberColumn
          Me.SetField(Of Integer)(Me(col), Value, dt740_381.Sys_UserNumberColumn.ColumnName)
      End Set
    End Property

  End Class

End Class
