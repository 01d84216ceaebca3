' Defines a typed ADO.NET DataSet holding one table, "740_695", plus a typed row class whose
' properties send every read and write through the DataSetBase/DataRowBase field helpers. The
' table's fifteen columns, its five-column key and its base-class settings are built in code. A
' DataSet is built either by the public constructor, where InitClass creates the table, or by the
' serialization constructor, which rebuilds the table from an embedded XML schema and then calls
' InitVars to bind the cached table and column fields by name. Those cached references are shared
' state, so Clone calls InitVars on the copy to re-point them at the copy's own objects. Rows are
' meant to be created through the table, so that NewRowFromBuilder yields the typed row class the
' accessors cast to.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml

Imports Bridator.Framework.Base.Serv_DefBase

<Serializable(), DebuggerStepThrough()> _
Public Class ds740_695
  Inherits DataSetBase
  ''' <summary>
  ''' Cached reference to the single typed table. It is set by InitClass or InitVars and read by the
  ''' _740_695 property; it is Nothing if a deserialized schema had no "740_695" table.
  ''' </summary>
  Private dt740_695 As _740_695DataTable

#Region "Costruttore"
  ''' <summary>
  ''' Normal construction path: InitClass builds the table schema from scratch, so a new instance
  ''' always has the table with its columns and unique constraint.
  ''' </summary>
  Public Sub New()

    Me.InitClass()
  End Sub
#End Region

#Region "Deserialization"
  Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
    ' A missing "XmlSchema" entry yields Nothing here, and the Else branch then falls back to
    ' building the schema from code.
    Dim xmlSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
    If Not (xmlSchema Is Nothing) Then
      Dim ds As DataSet = New DataSet()
      ' The schema is read into a throwaway DataSet first, so that its "740_695" table can be
      ' wrapped in the typed table class before any data arrives.
      ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(xmlSchema)))
      ' The typed table is created through the constructor that takes a DataTable. That
      ' constructor copies only the name and base settings and creates no columns or constraint,
      ' so the columns come from the Merge below.
      If Not (ds.Tables("740_695") Is Nothing) Then _
           Me.Tables.Add(New _740_695DataTable(ds.Tables("740_695")))
      Me.DataSetName = ds.DataSetName
      Me.EnforceConstraints = ds.EnforceConstraints
      ' Merge with MissingSchemaAction.Add copies into this DataSet any columns and tables it
      ' lacks. The preserveChanges value of False lets incoming values replace existing ones.
      Me.Merge(ds, False, MissingSchemaAction.Add)
      ' InitVars must run after Merge, because the column objects it looks up by name exist only
      ' once the merge has added them.
      Me.InitVars()
    Else
      Me.InitClass()
    End If
    ' Runs on both branches, after the table set is ready, so the base class works against the
    ' final schema.
    Me.GetSerializationData(info, context)
  End Sub
  ''' <summary>
  ''' Rebinds dt740_695 by table name and then rebinds the table's column fields. The Nothing check
  ''' covers a schema without the "740_695" table, where the cast yields Nothing.
  ''' </summary>
  Friend Sub InitVars()
    Me.dt740_695 = CType(Me.Tables("740_695"), _740_695DataTable)
    If Not (Me.dt740_695 Is Nothing) Then Me.dt740_695.InitVars()
  End Sub
  Private Sub InitClass()
    Me.DataSetName = "ds740_695"
    ' With constraints enforced, adding a row whose five key columns duplicate an existing row
    ' fails with a ConstraintException instead of being accepted.
    Me.EnforceConstraints = True

    Me.dt740_695 = New _740_695DataTable()
    Me.Tables.Add(Me.dt740_695)

  End Sub
#End Region

#Region "Serialization"
  Protected Overrides Function ShouldSerializeTables() As Boolean
    ' Returning False keeps the Tables and Relations properties from being persisted as ordinary
    ' properties. This class recreates its table itself, in InitClass or from the schema in the
    ' deserialization constructor.
    Return False
  End Function
  Protected Overrides Function ShouldSerializeRelations() As Boolean
    Return False
  End Function
#End Region

#Region "GetTabella"
  ''' <summary>
  ''' Returns the first table whose runtime type is exactly objtype. A base type does not match, so
  ''' GetType(DataTableBase) returns Nothing, while GetType(_740_695DataTable) returns the typed
  ''' table. The result is also Nothing when no table matches, and a matching table that is not a
  ''' DataTableBase would make the cast throw InvalidCastException.
  ''' </summary>
  Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
    Dim t As DataTable
    For Each t In Me.Tables
      If t.GetType.Equals(objtype) Then Return CType(t, DataTableBase)
    Next
    Return Nothing
  End Function
#End Region

#Region "Properties"
  Public ReadOnly Property _740_695() As _740_695DataTable
    Get
      Return Me.dt740_695
    End Get
  End Property
#End Region

#Region "Functions"
  Public Overrides Function Clone() As DataSet
    ' The base Clone gives a new ds740_695 whose tables are separate objects. InitVars then
    ' re-points the copy's dt740_695 at its own table, not the table of this instance.
    Dim cln As ds740_695 = CType(MyBase.Clone, ds740_695)
    cln.InitVars()
    Return cln
  End Function
#End Region

#Region "DataTable"
  ''' <summary>
  ''' Typed table for "740_695". The private column fields are caches that InitClass fills for a new
  ''' table and InitVars fills for a table whose columns came from elsewhere. The public Column
  ''' properties, FindByKey and the row accessors all depend on them.
  ''' </summary>
  <DebuggerStepThrough()> Public Class _740_695DataTable
    Inherits DataTableBase
    Implements System.Collections.IEnumerable

    ''' <summary>
    ''' Column caches. They are Nothing until InitClass or InitVars runs, and any column missing
    ''' from a deserialized schema stays Nothing after InitVars.
    ''' </summary>
    Private dcFLAG As DataColumn
    Private dcDatVar As DataColumn
    Private dcOraVar As DataColumn
    Private dcFlagEdit As DataColumn
    Private dcChiavePadreDic As DataColumn
    Private dcChiavePadreCustom As DataColumn
    Private dcChiaveCustom As DataColumn
    Private dcM81Quadro As DataColumn
    Private dcM81Rigo As DataColumn
    Private dcM81NumMod As DataColumn
    Private dcM81RitOrd As DataColumn
    Private dcM81Altro As DataColumn
    Private dcSys_NumArc As DataColumn
    Private dcSys_Identity As DataColumn
    Private dcSys_NumDic As DataColumn

    ''' <summary>
    ''' Used by ds740_695.InitClass. The columns are built before the base settings are assigned;
    ''' the same five settings are repeated in the other constructor, so the two must be kept in
    ''' step.
    ''' </summary>
    Friend Sub New()
      MyBase.New("740_695")
      Me.InitClass()
      MyBase.NomeDatabase = "BNSTUDIO-2025"
      MyBase.YearForDbUnico = "2025"
      MyBase.Schema = ""
      MyBase.OrdineAggiornamento = 0
      MyBase.ProgramNs = "daltadex"
    End Sub

    ''' <summary>
    ''' Only the table name is taken from the passed table. Its columns, rows and constraints are
    ''' not copied here, so the caller must fill the columns, as the deserialization constructor
    ''' does with Merge, and then call InitVars.
    ''' </summary>
    Friend Sub New(ByVal table As DataTable)
      MyBase.New(table.TableName)
      MyBase.NomeDatabase = "BNSTUDIO-2025"
      MyBase.YearForDbUnico = "2025"
      MyBase.Schema = ""
      MyBase.OrdineAggiornamento = 0
      MyBase.ProgramNs = "daltadex"
    End Sub

    ' functions
    Friend Sub InitVars()
      ' Lookup is by column name. A name missing from the table leaves that field Nothing, and the
      ' matching typed accessor would then fail when it reads the column name.
      Me.dcFLAG = MyBase.Columns("FLAG")
      Me.dcDatVar = MyBase.Columns("DatVar")
      Me.dcOraVar = MyBase.Columns("OraVar")
      Me.dcFlagEdit = MyBase.Columns("FlagEdit")
      Me.dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
      Me.dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
      Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
      Me.dcM81Quadro = MyBase.Columns("M81Quadro")
      Me.dcM81Rigo = MyBase.Columns("M81Rigo")
      Me.dcM81NumMod = MyBase.Columns("M81NumMod")
      Me.dcM81RitOrd = MyBase.Columns("M81RitOrd")
      Me.dcM81Altro = MyBase.Columns("M81Altro")
      Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
      Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
      Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
    End Sub
    Private Sub InitClass()
      Me.dcFLAG = New DataColumn("FLAG", GetType(System.String))
      ' MaxLength is enforced by the DataColumn, so assigning a longer string throws
      ' ArgumentException. For example, a 7-character DatVar against the limit of 6 below is
      ' refused.
      Me.dcFLAG.MaxLength = 1
      MyBase.Columns.Add(Me.dcFLAG)

      Me.dcDatVar = New DataColumn("DatVar", GetType(System.String))
      Me.dcDatVar.MaxLength = 6
      MyBase.Columns.Add(Me.dcDatVar)

      Me.dcOraVar = New DataColumn("OraVar", GetType(System.String))
      Me.dcOraVar.MaxLength = 4
      MyBase.Columns.Add(Me.dcOraVar)

      Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String))
      Me.dcFlagEdit.MaxLength = 1
      MyBase.Columns.Add(Me.dcFlagEdit)

      Me.dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String))
      Me.dcChiavePadreDic.MaxLength = 4
      ' Marks the column in ExtendedProperties as part of the key for code that reads column
      ' metadata. The actual uniqueness is enforced by the constraint added at the end of
      ' InitClass.
      Me.dcChiavePadreDic.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(Me.dcChiavePadreDic)

      Me.dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String))
      Me.dcChiavePadreCustom.MaxLength = 3
      Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(Me.dcChiavePadreCustom)

      Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String))
      Me.dcChiaveCustom.MaxLength = 3
      Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(Me.dcChiaveCustom)

      Me.dcM81Quadro = New DataColumn("M81Quadro", GetType(System.String))
      Me.dcM81Quadro.MaxLength = 2
      MyBase.Columns.Add(Me.dcM81Quadro)

      ' Int16 column. Values are limited to -32768..32767, and DataColumn conversion rejects
      ' anything outside that range.
      Me.dcM81Rigo = New DataColumn("M81Rigo", GetType(System.Int16))
      MyBase.Columns.Add(Me.dcM81Rigo)

      Me.dcM81NumMod = New DataColumn("M81NumMod", GetType(System.Int16))
      MyBase.Columns.Add(Me.dcM81NumMod)

      Me.dcM81RitOrd = New DataColumn("M81RitOrd", GetType(System.Int64))
      MyBase.Columns.Add(Me.dcM81RitOrd)

      Me.dcM81Altro = New DataColumn("M81Altro", GetType(System.Int64))
      MyBase.Columns.Add(Me.dcM81Altro)

      Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String))
      Me.dcSys_NumArc.MaxLength = 3
      MyBase.Columns.Add(Me.dcSys_NumArc)

      Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32))
      Me.dcSys_Identity.AllowDBNull = False
      ' Each new row gets the next value from this counter, starting at 1 and rising by 1 (1, 2,
      ' 3, ...). Because the column also forbids nulls, a row always carries a value here.
      Me.dcSys_Identity.AutoIncrement = True
      Me.dcSys_Identity.AutoIncrementSeed = 1
      Me.dcSys_Identity.AutoIncrementStep = 1
      MyBase.Columns.Add(Me.dcSys_Identity)

      Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32))
      ' This column has no default and forbids nulls, so a row added without Sys_NumDic set is
      ' refused with NoNullAllowedException.
      Me.dcSys_NumDic.AllowDBNull = False
      MyBase.Columns.Add(Me.dcSys_NumDic)

      ' The last argument, True, makes these five columns the table's PrimaryKey in this order:
      ' ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity. FindByKey
      ' relies on that order.
      MyBase.Constraints.Add(New UniqueConstraint("Uqc740_695", New DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcSys_NumArc, Me.dcSys_Identity}, True))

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
    Public ReadOnly Property ChiaveCustomColumn() As DataColumn
      Get
        Return Me.dcChiaveCustom
      End Get
    End Property
    Public ReadOnly Property M81QuadroColumn() As DataColumn
      Get
        Return Me.dcM81Quadro
      End Get
    End Property
    Public ReadOnly Property M81RigoColumn() As DataColumn
      Get
        Return Me.dcM81Rigo
      End Get
    End Property
    Public ReadOnly Property M81NumModColumn() As DataColumn
      Get
        Return Me.dcM81NumMod
      End Get
    End Property
    Public ReadOnly Property M81RitOrdColumn() As DataColumn
      Get
        Return Me.dcM81RitOrd
      End Get
    End Property
    Public ReadOnly Property M81AltroColumn() As DataColumn
      Get
        Return Me.dcM81Altro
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
    ''' Row count, including rows marked Deleted but not yet accepted, since it counts the raw Rows
    ''' collection.
    ''' </summary>
    Public ReadOnly Property Count() As Integer
      Get
        Return Me.Rows.Count
      End Get
    End Property
    Default Public ReadOnly Property Item(ByVal index As Integer) As _740_695Row
      Get
        ' The cast succeeds because NewRowFromBuilder makes every row of this table a _740_695Row.
        ' An index outside 0..Count-1 throws IndexOutOfRangeException.
        Return CType(Me.Rows(index), _740_695Row)
      End Get
    End Property

    Public Overrides Function Clone() As DataTable
      ' The base Clone copies the schema but not the cached fields of this class, so InitVars
      ' binds the clone's fields to its own columns.
      Dim cln As _740_695DataTable = CType(MyBase.Clone, _740_695DataTable)
      cln.InitVars()
      Return cln
    End Function

    Public Function New_740_695Row() As _740_695Row
      ' NewRow creates a detached row with the schema of this table; it is not in Rows until
      ' Add_740_695Row is called.
      Return CType(Me.NewRow, _740_695Row)
    End Function
    Public Sub Remove_740_695Row(ByVal row As _740_695Row)
      ' Rows.Remove drops the row outright instead of marking it Deleted, so change tracking keeps
      ' no trace of it; Delete on the row would keep it as a pending deletion.
      Me.Rows.Remove(row)
    End Sub
    Public Sub Add_740_695Row(ByVal row As _740_695Row)
      ' Adding runs the MaxLength, non-null and unique-key checks, so a duplicate key or a missing
      ' Sys_NumDic fails here.
      Me.Rows.Add(row)
    End Sub
    'Enumerator
    Public Function GetEnumerator() As IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
      ' Yields the rows as objects typed _740_695Row, because of NewRowFromBuilder.
      Return Me.Rows.GetEnumerator
    End Function
    Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
      ' Called by DataTable whenever it makes a row, which is why every cast to _740_695Row in
      ' this class is valid.
      Return New _740_695Row(builder)
    End Function
    Protected Overrides Function GetRowType() As System.Type
      Return GetType(_740_695Row)
    End Function
#Region "PK FindByKey"
    Public Function FindByKey(ChiavePadreDic As String, ChiavePadreCustom As String, ChiaveCustom As String, Sys_NumArc As String, Sys_Identity As Int32) As _740_695Row
      ' Rows.Find matches the values against PrimaryKey in the constraint's column order, so the
      ' arguments must keep that order. It returns Nothing when no row matches, and throws
      ' MissingPrimaryKeyException on a table with no primary key, such as one rebuilt from a
      ' schema that lacked it.
      Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _740_695Row)
    End Function
#End Region

  End Class

  <DebuggerStepThrough()> Public Class _740_695Row
    Inherits DataRowBase

    Private dt740_695 As _740_695DataTable

    ''' <summary>
    ''' Rows reach this constructor only through NewRowFromBuilder. The cast of Me.Table therefore
    ''' holds, and the cached dt740_695 gives each accessor its column.
    ''' </summary>
    Friend Sub New(ByVal rb As DataRowBuilder)
      MyBase.New(rb)
      Me.dt740_695 = CType(Me.Table, _740_695DataTable)
    End Sub
    Public Property FLAG() As String
      Get
        Dim col As DataColumn = Me.dt740_695.FLAGColumn
        ' The helper may change val, and val is written back to the column only if it no longer
        ' matches the cell. A plain read therefore does not write the column, and all other
        ' getters follow the same pattern.
        Dim val As Object = Me.Item(col)
        Dim result As String = MyBase.GetFieldString(Of Object)(val, Me.dt740_695.FLAGColumn.ColumnName)
        If Not Object.Equals(Me.Item(col), val) Then Me.Item(col) = val
        Return result
      End Get
      Set(ByVal Value As String)
        Dim col As DataColumn = Me.dt740_695.FLAGColumn
        Dim val As Object = Me.Item(col)
        ' SetField works from the current cell value in val, and the result is written back
        ' unconditionally below. Every set therefore passes through DataRow's own assignment, with
        ' its MaxLength and type checks, even when the value is unchanged.
        MyBase.SetField(Of String)(val, Value, Me.dt740_695.FLAGColumn.ColumnName)
        Me.Item(col) = val
      End Set
    End Property

    Public Property DatVar() As String
      Get
        Dim col As DataColumn = Me.dt740_695.DatVarColumn
        Dim val As Object = Me.Item(col)
        Dim result As String = MyBase.GetFieldString(Of Object)(val, Me.dt740_695.DatVarColumn.ColumnName)
        If Not Object.Equals(Me.Item(col), val) Then Me.Item(col) = val
        Return result
      End Get
      Set(ByVal Value As String)
        Dim col As DataColumn = Me.dt740_695.DatVarColumn
        Dim val As Object = Me.Item(col)
        MyBase.SetField(Of String)(val, Value, Me.dt740_695.DatVarColumn.ColumnName)
        Me.Item(col) = val
      End Set
    End Property

    Public Property OraVar() As String
      Get
        Dim col As DataColumn = Me.dt740_695.OraVarColumn
        Dim val As Object = Me.Item(col)
        Dim result As String = MyBase.GetFieldString(Of Object)(val, Me.dt740_695.OraVarColumn.ColumnName)
        If Not Object.Equals(Me.Item(col), val) Then Me.Item(col) = val
        Return result
      End Get
      Set(ByVal Value As String)
        Dim col As DataColumn = Me.dt740_695.OraVarColumn
        Dim val As Object = Me.Item(col)
        MyBase.SetField(Of String)(val, Value, Me.dt740_695.OraVarColumn.ColumnName)
        Me.Item(col) = val
      End Set
    End Property

    Public Property FlagEdit() As String
      Get
        Dim col As DataColumn = Me.dt740_695.FlagEditColumn
        Dim val As Object = Me.Item(col)
        Dim result As String = MyBase.GetFieldString(Of Object)(val, Me.dt740_695.FlagEditColumn.ColumnName)
        If Not Object.Equals(Me.Item(col), val) Then Me.Item(col) = val
        Return result
      End Get
      Set(ByVal Value As String)
        Dim col As DataColumn = Me.dt740_695.FlagEditColumn
        Dim val As Object = Me.Item(col)
        MyBase.SetField(Of String)(val, Value, Me.dt740_695.FlagEditColumn.ColumnName)
        Me.Item(col) = val
      End Set
    End Property

    Public Property ChiavePadreDic() As String
      Get
        Dim col As DataColumn = Me.dt740_695.ChiavePadreDicColumn
        Dim val As Object = Me.Item(col)
        Dim result As String = MyBase.GetFieldString(Of Object)(val, Me.dt740_695.ChiavePadreDicColumn.ColumnName)
        If Not Object.Equals(Me.Item(col), val) Then Me.Item(col) = val
        Return result
      End Get
      Set(ByVal Value As String)
        Dim col As DataColumn = Me.dt740_695.ChiavePadreDicColumn
        Dim val As Object = Me.Item(col)
        MyBase.SetField(Of String)(val, Value, Me.dt740_695.ChiavePadreDicColumn.ColumnName)
        Me.Item(col) = val
      End Set
    End Property

    Public Property ChiavePadreCustom() As String
      Get
        Dim col As DataColumn = Me.dt740_695.ChiavePadreCustomColumn
        Dim val As Object = Me.Item(col)
        Dim result As String = MyBase.GetFieldString(Of Object)(val, Me.dt740_695.ChiavePadreCustomColumn.ColumnName)
        If Not Object.Equals(Me.Item(col), val) Then Me.Item(col) = val
        Return result
      End Get
      Set(ByVal Value As String)
        Dim col As DataColumn = Me.dt740_695.ChiavePadreCustomColumn
        Dim val As Object = Me.Item(col)
        MyBase.SetField(Of String)(val, Value, Me.dt740_695.ChiavePadreCustomColumn.ColumnName)
        Me.Item(col) = val
      End Set
    End Property

    Public Property ChiaveCustom() As String
      Get
        Dim col As DataColumn = Me.dt740_695.ChiaveCustomColumn
        Dim val As Object = Me.Item(col)
        Dim result As String = MyBase.GetFieldString(Of Object)(val, Me.dt740_695.ChiaveCustomColumn.ColumnName)
        If Not Object.Equals(Me.Item(col), val) Then Me.Item(col) = val
        Return result
      End Get
      Set(ByVal Value As String)
        Dim col As DataColumn = Me.dt740_695.ChiaveCustomColumn
        Dim val As Object = Me.Item(col)
        MyBase.SetField(Of String)(val, Value, Me.dt740_695.ChiaveCustomColumn.ColumnName)
        Me.Item(col) = val
      End Set
    End Property

    Public Property M81Quadro() As String
      Get
        Dim col As DataColumn = Me.dt740_695.M81QuadroColumn
        Dim val As Object = Me.Item(col)
        Dim result As String = MyBase.GetFieldString(Of Object)(val, Me.dt740_695.M81QuadroColumn.ColumnName)
        If Not Object.Equals(Me.Item(col), val) Then Me.Item(col) = val
        Return result
      End Get
      Set(ByVal Value As String)
        Dim col As DataColumn = Me.dt740_695.M81QuadroColumn
        Dim val As Object = Me.Item(col)
        MyBase.SetField(Of String)(val, Value, Me.dt740_695.M81QuadroColumn.ColumnName)
        Me.Item(col) = val
      End Set
    End Property

    ''' <summary>
    ''' Short property over an Int16 column. The getter uses GetFieldShort, while the setter uses
    ''' the same generic SetField as the string properties.
    ''' </summary>
    Public Property M81Rigo() As Short
      Get
        Dim col As DataColumn = Me.dt740_695.M81RigoColumn
        Dim val As Object = Me.Item(col)
        Dim result As Short = MyBase.GetFieldShort(Of Object)(val, Me.dt740_695.M81RigoColumn.ColumnName)
        If Not Object.Equals(Me.Item(col), val) Then Me.Item(col) = val
        Return result
      End Get
      Set(ByVal Value As Short)
        Dim col As DataColumn = Me.dt740_695.M81RigoColumn
        Dim val As Object = Me.Item(col)
        MyBase.SetField(Of Short)(val, Value, Me.dt740_695.M81RigoColumn.ColumnName)
        Me.Item(col) = val
      End Set
    End Property

    Public Property M81NumMod() As Short
      Get
        Dim col As DataColumn = Me.dt740_695.M81NumModColumn
        Dim val As Object = Me.Item(col)
        Dim result As Short = MyBase.GetFieldShort(Of Object)(val, Me.dt740_695.M81NumModColumn.ColumnName)
        If Not Object.Equals(Me.Item(col), val) Then Me.Item(col) = val
        Return result
      End Get
      Set(ByVal Value As Short)
        Dim col As DataColumn = Me.dt740_695.M81NumModColumn
        Dim val As Object = Me.Item(col)
        MyBase.SetField(Of Short)(val, Value, Me.dt740_695.M81NumModColumn.ColumnName)
        Me.Item(col) = val
      End Set
    End Property

    Public Property M81RitOrd() As Long
      Get
        Dim col As DataColumn = Me.dt740_695.M81RitOrdColumn
        Dim val As Object = Me.Item(col)
        ' The plain getter passes False to GetFieldlong, so it returns the same value as
        ' M81RitOrd(False).
        Dim result As Long = MyBase.GetFieldlong(Of Object)(val, Me.dt740_695.M81RitOrdColumn.ColumnName, False)
        If Not Object.Equals(Me.Item(col), val) Then Me.Item(col) = val
        Return result
      End Get
      Set(ByVal Value As Long)
        Dim col As DataColumn = Me.dt740_695.M81RitOrdColumn
        Dim val As Object = Me.Item(col)
        MyBase.SetField(Of Long)(val, Value, Me.dt740_695.M81RitOrdColumn.ColumnName)
        Me.Item(col) = val
      End Set
    End Property

    ''' <summary>
    ''' Read-only overload that passes bolNegative through to GetFieldlong. It follows the same
    ''' conditional write-back as the other getters.
    ''' </summary>
    Public ReadOnly Property M81RitOrd(ByVal bolNegative As Boolean) As Long
      Get
        Dim col As DataColumn = Me.dt740_695.M81RitOrdColumn
        Dim val As Object = Me.Item(col)
        Dim result As Long = MyBase.GetFieldlong(Of Object)(val, Me.dt740_695.M81RitOrdColumn.ColumnName, bolNegative)
        If Not Object.Equals(Me.Item(col), val) Then Me.Item(col) = val
        Return result
      End Get
    End Property

    Public Property M81Altro() As Long
      Get
        Dim col As DataColumn = Me.dt740_695.M81AltroColumn
        Dim val As Object = Me.Item(col)
        ' As with M81RitOrd, the parameterless getter is the False case of the overload below.
        Dim result As Long = MyBase.GetFieldlong(Of Object)(val, Me.dt740_695.M81AltroColumn.ColumnName, False)
        If Not Object.Equals(Me.Item(col), val) Then Me.Item(col) = val
        Return result
      End Get
      Set(ByVal Value As Long)
        Dim col As DataColumn = Me.dt740_695.M81AltroColumn
        Dim val As Object = Me.Item(col)
        MyBase.SetField(Of Long)(val, Value, Me.dt740_695.M81AltroColumn.ColumnName)
        Me.Item(col) = val
      End Set
    End Property

    Public ReadOnly Property M81Altro(ByVal bolNegative As Boolean) As Long
      Get
        Dim col As DataColumn = Me.dt740_695.M81AltroColumn
        Dim val As Object = Me.Item(col)
        Dim result As Long = MyBase.GetFieldlong(Of Object)(val, Me.dt740_695.M81AltroColumn.ColumnName, bolNegative)
        If Not Object.Equals(Me.Item(col), val) Then Me.Item(col) = val
        Return result
      End Get
    End Property

    Public Property Sys_NumArc() As String
      Get
        Dim col As DataColumn = Me.dt740_695.Sys_NumArcColumn
        Dim val As Object = Me.Item(col)
        Dim result As String = MyBase.GetFieldString(Of Object)(val, Me.dt740_695.Sys_NumArcColumn.ColumnName)
        If Not Object.Equals(Me.Item(col), val) Then Me.Item(col) = val
        Return result
      End Get
      Set(ByVal Value As String)
        Dim col As DataColumn = Me.dt740_695.Sys_NumArcColumn
        Dim val As Object = Me.Item(col)
        MyBase.SetField(Of String)(val, Value, Me.dt740_695.Sys_NumArcColumn.ColumnName)
        Me.Item(col) = val
      End Set
    End Property

    ''' <summary>
    ''' Sys_Identity is normally filled by the auto-increment counter. Setting it by hand changes
    ''' one part of the key, so the new value must not collide with another row's five-column key.
    ''' </summary>
    Public Property Sys_Identity() As Integer
      Get
        Dim col As DataColumn = Me.dt740_695.Sys_IdentityColumn
        Dim val As Object = Me.Item(col)
        Dim result As Integer = MyBase.GetFieldInt(Of Object)(val, Me.dt740_695.Sys_IdentityColumn.ColumnName)
        If Not Object.Equals(Me.Item(col), val) Then Me.Item(col) = val
        Return result
      End Get
      Set(ByVal Value As Integer)
        Dim col As DataColumn = Me.dt740_695.Sys_IdentityColumn
        Dim val As Object = Me.Item(col)
        MyBase.SetField(Of Integer)(val, Value, Me.dt740_695.Sys_IdentityColumn.ColumnName)
        Me.Item(col) = val
      End Set
    End Property

    Public Property Sys_NumDic() As Integer
      Get
        Dim col As DataColumn = Me.dt740_695.Sys_NumDicColumn
        Dim val As Object = Me.Item(col)
        ' GetFieldInt is used for both Int32 columns. Sys_NumDic forbids nulls, so once the row is
        ' in the table the helper receives a non-null value.
        Dim result As Integer = MyBase.GetFieldInt(Of Object)(val, Me.dt740_695.Sys_NumDicColumn.ColumnName)
        If Not Object.Equals(Me.Item(col), val) Then Me.Item(col) = val
        Return result
      End Get
      Set(ByVal Value As Integer)
        Dim col As DataColumn = Me.dt740_695.Sys_NumDicColumn
        Dim val As Object = Me.Item(col)
        MyBase.SetField(Of Integer)(val, Value, Me.dt740_695.Sys_NumDicColumn.ColumnName)
        Me.Item(col) = val
      End Set
    End Property

  End Class

#End Region

End Class
