' Defines a typed ADO.NET DataSet holding one table, DB_TabFormaGiu, whose typed rows expose each
' column as a String or Int32 property and delegate reads and writes to the base row helpers. The
' DataSet owns the table, the table owns its column objects, and every typed row caches its owning
' table so its properties can reach the columns. Field references are cached by InitClass when the
' schema is built from scratch, and by InitVars when it comes from deserialization or cloning.
' InitVars must run after the table and columns exist, or the cached fields stay Nothing.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

<System.Serializable(), _
 System.Diagnostics.DebuggerStepThrough()> _
Public Class dsDB_TabFormaGiu
  Inherits DataSetBase

  Private dtDB_TabFormaGiu As _DB_TabFormaGiuDataTable

  Public Sub New()
    MyBase.New()
    InitClass()
  End Sub

  Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
    MyBase.New()
    ' Reading "XmlSchema" throws if the serialized data has no such entry; a present but Nothing
    ' schema falls back to building the default layout.
    Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
    If Not strSchema Is Nothing Then
      Dim ds As New DataSet
      ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
      ' When the schema has no DB_TabFormaGiu table, no typed table is added and InitVars later
      ' leaves dtDB_TabFormaGiu as Nothing.
      If Not ds.Tables("DB_TabFormaGiu") Is Nothing Then
        Me.Tables.Add(New _DB_TabFormaGiuDataTable(ds.Tables("DB_TabFormaGiu")))
      End If
      Me.DataSetName = ds.DataSetName
      Me.EnforceConstraints = ds.EnforceConstraints
      ' The merge brings in the columns and any other tables of the schema. The typed table added
      ' just before gets the DB_TabFormaGiu columns, so InitVars can find them by name.
      Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
      Me.InitVars()
    Else
      Me.InitClass()
    End If
    ' Row data is loaded only after the schema is in place, so the rows land in tables whose
    ' columns already exist.
    MyBase.GetSerializationData(info, context)
  End Sub

  ''' <summary>
  ''' Rebinds the cached table field by name and then lets the table rebind its column fields; safe
  ''' to call when the table is absent.
  ''' </summary>
  Friend Sub InitVars()
    Me.dtDB_TabFormaGiu = CType(MyBase.Tables("DB_TabFormaGiu"), _DB_TabFormaGiuDataTable)
    If Not (Me.dtDB_TabFormaGiu Is Nothing) Then dtDB_TabFormaGiu.InitVars()
  End Sub

  Private Sub InitClass()
    Me.DataSetName = "dsDB_TabFormaGiu"
    Me.EnforceConstraints = True

    Me.dtDB_TabFormaGiu = New _DB_TabFormaGiuDataTable()
    Me.Tables.Add(dtDB_TabFormaGiu)
  End Sub

  ''' <summary>
  ''' Returning False tells designer serialization not to persist the Tables collection, because the
  ''' constructors rebuild it.
  ''' </summary>
  Protected Overrides Function ShouldSerializeTables() As Boolean
    Return False
  End Function

  Protected Overrides Function ShouldSerializeRelations() As Boolean
    Return False
  End Function

  ''' <summary>
  ''' Matches the exact runtime type, so a subclass of objtype is not found; returns Nothing when no
  ''' table matches. The DataTable-to-DataTableBase conversion relies on Option Strict Off.
  ''' </summary>
  Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
    Dim t As DataTable
    For Each t In Me.Tables
      If t.GetType().Equals(objtype) Then
        Return t
      End If
    Next
    Return Nothing
  End Function

  Public ReadOnly Property _DB_TabFormaGiu() As _DB_TabFormaGiuDataTable
    Get
      Return dtDB_TabFormaGiu
    End Get
  End Property

  Public Overrides Function Clone() As System.Data.DataSet
    ' The cached fields are refreshed on the copy so they point at the clone's own table rather
    ' than at this instance's.
    Dim cln As dsDB_TabFormaGiu = DirectCast(MyBase.Clone(), dsDB_TabFormaGiu)
    cln.InitVars()
    Return cln
  End Function

  <System.Diagnostics.DebuggerStepThrough()> _
  Public Class _DB_TabFormaGiuDataTable
    Inherits DataTableBase
    Implements System.Collections.IEnumerable

    Private dcFLAG As DataColumn
    Private dcDatVar As DataColumn
    Private dcOraVar As DataColumn
    Private dcFlagEdit As DataColumn
    Private dcChiave As DataColumn
    Private dcDescr As DataColumn
    Private dcManuale As DataColumn
    Private dcDataVar As DataColumn
    Private dcSys_Identity As DataColumn

    Friend Sub New()
      MyBase.New("DB_TabFormaGiu")
      InitClass()
      ' Both constructors assign the same base properties; keep the two in step when changing
      ' either.
      Me.NomeDatabase = "BNSTUDIO-2025"
      Me.YearForDbUnico = "2025"
      Me.Schema = ""
      Me.OrdineAggiornamento = 0
      Me.ProgramNs = "daltadex"
    End Sub

    Friend Sub New(ByVal table As DataTable)
      MyBase.New(table.TableName)
      Me.NomeDatabase = "BNSTUDIO-2025"
      Me.YearForDbUnico = "2025"
      Me.Schema = ""
      Me.OrdineAggiornamento = 0
      Me.ProgramNs = "daltadex"
    End Sub

    ''' <summary>
    ''' Columns(name) yields Nothing for a missing column, so any column absent from a deserialized
    ''' schema leaves its field and typed property unusable.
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
      dcSys_Identity = MyBase.Columns("Sys_Identity")
    End Sub

    Private Sub InitClass()
      dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, _
      System.Data.MappingType.Element)
      ' MaxLength is enforced on assignment, so writing a two-character string into FLAG raises an
      ' ArgumentException rather than truncating.
      dcFLAG.MaxLength = 1
      MyBase.Columns.Add(dcFLAG)

      dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, _
      System.Data.MappingType.Element)
      dcDatVar.MaxLength = 6
      MyBase.Columns.Add(dcDatVar)

      dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, _
      System.Data.MappingType.Element)
      dcOraVar.MaxLength = 4
      MyBase.Columns.Add(dcOraVar)

      dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, _
      System.Data.MappingType.Element)
      dcFlagEdit.MaxLength = 1
      MyBase.Columns.Add(dcFlagEdit)

      dcChiave = New DataColumn("Chiave", GetType(System.String), Nothing, _
      System.Data.MappingType.Element)
      dcChiave.MaxLength = 2
      MyBase.Columns.Add(dcChiave)

      dcDescr = New DataColumn("Descr", GetType(System.String), Nothing, _
      System.Data.MappingType.Element)
      ' Descr accepts up to 60 characters; a 61-character value is rejected when it is set.
      dcDescr.MaxLength = 60
      MyBase.Columns.Add(dcDescr)

      dcManuale = New DataColumn("Manuale", GetType(System.String), Nothing, _
      System.Data.MappingType.Element)
      dcManuale.MaxLength = 1
      MyBase.Columns.Add(dcManuale)

      dcDataVar = New DataColumn("DataVar", GetType(System.String), Nothing, _
      System.Data.MappingType.Element)
      dcDataVar.MaxLength = 8
      MyBase.Columns.Add(dcDataVar)

      ' Sys_Identity is filled by the table itself: the first row created gets 1 and the next gets
      ' 2, because the seed and the step are both 1, so callers normally should not set it.
      dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, _
      System.Data.MappingType.Element)
      dcSys_Identity.AllowDBNull = False
      dcSys_Identity.AutoIncrement = True
      dcSys_Identity.AutoIncrementSeed = 1
      dcSys_Identity.AutoIncrementStep = 1
      MyBase.Columns.Add(dcSys_Identity)

      Dim keys(0) As DataColumn

      keys(0) = dcChiave
      ' The final True makes Chiave the table's primary key, which also disallows DBNull in it. A
      ' row without a Chiave, or with a value already used, is rejected when added while
      ' constraints are enforced, and FindByKey depends on this key.
      Me.Constraints.Add(New System.Data.UniqueConstraint("UqcDB_TabFormaGiu", keys, True))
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
    ''' Rows(index) throws for an index outside 0 to Count - 1. The cast succeeds because
    ''' NewRowFromBuilder creates every row as the typed row class.
    ''' </summary>
    Public Default ReadOnly Property Item(ByVal index As Integer) As _DB_TabFormaGiuRow
      Get
        Return CType(Me.Rows(index), _DB_TabFormaGiuRow)
      End Get
    End Property

    Public Overrides Function Clone() As DataTable
      Dim cln As _DB_TabFormaGiuDataTable = CType(MyBase.Clone(), _DB_TabFormaGiuDataTable)
      cln.InitVars()
      Return cln
    End Function

    ''' <summary>
    ''' The new row is detached, and its Sys_Identity is already assigned. It joins the table only
    ''' through Add_DB_TabFormaGiuRow, which is also where the key constraint is checked.
    ''' </summary>
    Public Function New_DB_TabFormaGiuRow() As _DB_TabFormaGiuRow
      Return CType(Me.NewRow(), _DB_TabFormaGiuRow)
    End Function

    ''' <summary>
    ''' Rows.Remove deletes the row from the collection outright instead of marking it Deleted, so
    ''' no pending change remains for it.
    ''' </summary>
    Public Sub Remove_DB_TabFormaGiuRow(ByVal row As _DB_TabFormaGiuRow)
      Me.Rows.Remove(row)
    End Sub

    Public Sub Add_DB_TabFormaGiuRow(ByVal row As _DB_TabFormaGiuRow)
      Me.Rows.Add(row)
    End Sub

    ''' <summary>
    ''' Yields the DataRow objects of Rows, each castable to _DB_TabFormaGiuRow, so For Each over
    ''' the table walks its rows in collection order.
    ''' </summary>
    Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
      Return Me.Rows.GetEnumerator()
    End Function

    ''' <summary>
    ''' Overriding row creation makes NewRow, loading and merging all produce typed rows; without it
    ''' every CType to _DB_TabFormaGiuRow in this class would fail.
    ''' </summary>
    Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
      Return New _DB_TabFormaGiuRow(builder)
    End Function

    Protected Overrides Function GetRowType() As System.Type
      Return GetType(_DB_TabFormaGiuRow)
    End Function

    ''' <summary>
    ''' Rows.Find searches the primary key set in InitClass and returns Nothing when no row has that
    ''' Chiave; lookup follows the table's CaseSensitive setting.
    ''' </summary>
    Public Function FindByKey(ByVal Chiave As String) As _DB_TabFormaGiuRow
      Return CType(Me.Rows.Find(New Object() {Chiave}), _DB_TabFormaGiuRow)
    End Function

  End Class

  <System.Diagnostics.DebuggerStepThrough()> _
  Public Class _DB_TabFormaGiuRow
    Inherits DataRowBase

    Private dtDB_TabFormaGiu As _DB_TabFormaGiuDataTable

    ''' <summary>
    ''' The table is cast once here so each property can reach its column objects; rows only come
    ''' from NewRowFromBuilder, so the cast matches.
    ''' </summary>
    Friend Sub New(ByVal rb As DataRowBuilder)
      MyBase.New(rb)
      Me.dtDB_TabFormaGiu = CType(Me.Table, _DB_TabFormaGiuDataTable)
    End Sub

    ''' <summary>
    ''' Every string property follows this pattern: it passes the current cell value and the column
    ''' name to the base helper, so any conversion or null handling comes from GetFieldString and
    ''' SetField, not from this class.
    ''' </summary>
    Public Property FLAG() As String
      Get
        Dim col As DataColumn = dtDB_TabFormaGiu.FLAGColumn
        Return MyBase.GetFieldString(Me(col), dtDB_TabFormaGiu.FLAGColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Dim col As DataColumn = dtDB_TabFormaGiu.FLAGColumn
        MyBase.SetField(Me(col), value, dtDB_TabFormaGiu.FLAGColumn.ColumnName)
      End Set
    End Property

    Public Property DatVar() As String
      Get
        Dim col As DataColumn = dtDB_TabFormaGiu.DatVarColumn
        Return MyBase.GetFieldString(Me(col), dtDB_TabFormaGiu.DatVarColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Dim col As DataColumn = dtDB_TabFormaGiu.DatVarColumn
        MyBase.SetField(Me(col), value, dtDB_TabFormaGiu.DatVarColumn.ColumnName)
      End Set
    End Property

    Public Property OraVar() As String
      Get
        Dim col As DataColumn = dtDB_TabFormaGiu.OraVarColumn
        Return MyBase.GetFieldString(Me(col), dtDB_TabFormaGiu.OraVarColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Dim col As DataColumn = dtDB_TabFormaGiu.OraVarColumn
        MyBase.SetField(Me(col), value, dtDB_TabFormaGiu.OraVarColumn.ColumnName)
      End Set
    End Property

    Public Property FlagEdit() As String
      Get
        Dim col As DataColumn = dtDB_TabFormaGiu.FlagEditColumn
        Return MyBase.GetFieldString(Me(col), dtDB_TabFormaGiu.FlagEditColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Dim col As DataColumn = dtDB_TabFormaGiu.FlagEditColumn
        MyBase.SetField(Me(col), value, dtDB_TabFormaGiu.FlagEditColumn.ColumnName)
      End Set
    End Property

    Public Property Chiave() As String
      Get
        Dim col As DataColumn = dtDB_TabFormaGiu.ChiaveColumn
        Return MyBase.GetFieldString(Me(col), dtDB_TabFormaGiu.ChiaveColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Dim col As DataColumn = dtDB_TabFormaGiu.ChiaveColumn
        MyBase.SetField(Me(col), value, dtDB_TabFormaGiu.ChiaveColumn.ColumnName)
      End Set
    End Property

    Public Property Descr() As String
      Get
        Dim col As DataColumn = dtDB_TabFormaGiu.DescrColumn
        Return MyBase.GetFieldString(Me(col), dtDB_TabFormaGiu.DescrColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Dim col As DataColumn = dtDB_TabFormaGiu.DescrColumn
        MyBase.SetField(Me(col), value, dtDB_TabFormaGiu.DescrColumn.ColumnName)
      End Set
    End Property

    Public Property Manuale() As String
      Get
        Dim col As DataColumn = dtDB_TabFormaGiu.ManualeColumn
        Return MyBase.GetFieldString(Me(col), dtDB_TabFormaGiu.ManualeColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Dim col As DataColumn = dtDB_TabFormaGiu.ManualeColumn
        MyBase.SetField(Me(col), value, dtDB_TabFormaGiu.ManualeColumn.ColumnName)
      End Set
    End Property

    Public Property DataVar() As String
      Get
        Dim col As DataColumn = dtDB_TabFormaGiu.DataVarColumn
        Return MyBase.GetFieldString(Me(col), dtDB_TabFormaGiu.DataVarColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Dim col As DataColumn = dtDB_TabFormaGiu.DataVarColumn
        MyBase.SetField(Me(col), value, dtDB_TabFormaGiu.DataVarColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' The only Int32 property; it reads through GetFieldInt, and writing it overrides the value
    ''' the auto-increment assigned.
    ''' </summary>
    Public Property Sys_Identity() As Int32
      Get
        Dim col As DataColumn = dtDB_TabFormaGiu.Sys_IdentityColumn
        Return MyBase.GetFieldInt(Me(col), dtDB_TabFormaGiu.Sys_IdentityColumn.ColumnName)
      End Get
      Set(ByVal value As Int32)
        Dim col As DataColumn = dtDB_TabFormaGiu.Sys_IdentityColumn
        MyBase.SetField(Me(col), value, dtDB_TabFormaGiu.Sys_IdentityColumn.ColumnName)
      End Set
    End Property

  End Class

End Class
