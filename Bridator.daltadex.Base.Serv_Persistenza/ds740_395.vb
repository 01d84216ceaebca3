' Holds one table, 740_395, in a DataSet with its own typed table and row classes nested inside,
' and keeps typed references to that table and its 25 columns. A new dataset builds the table with
' InitClass. Deserialization rebuilds it from a stored XML schema, and Clone copies it; after
' both, InitVars rebinds the cached references to the table and columns that are actually present.
' The table defines each column's type and length, plus a six-column primary key that FindByKey
' searches. Rows reach callers as _740_395Row through NewRowFromBuilder, and each row property
' reads and writes its column through the base helpers GetField* and SetField.
Option Explicit On
Option Infer Off
Imports Bridator.Framework.Base.Serv_DefBase


''' <summary>
''' Represents a strongly typed in-memory cache of data.
''' </summary>
<Serializable(), _
System.Diagnostics.DebuggerStepThrough()> _
Public Class ds740_395
  Inherits DataSetBase

  ''' <summary>
  ''' Typed reference to the single table, set by InitClass or InitVars. The _740_395 property
  ''' returns it directly rather than looking it up in Tables, so it must be rebound whenever the
  ''' Tables collection is rebuilt.
  ''' </summary>
  Private dt740_395 As _740_395DataTable

#Region " costruttori "
  '--------------------------------------------------------------------'
  Public Sub New()
    ' The base DataSet must exist before InitClass runs, because InitClass adds the typed table to
    ' its Tables collection.
    MyBase.New()
    InitClass()
  End Sub

  '--------------------------------------------------------------------'
  Protected Sub New( _
   ByVal info As System.Runtime.Serialization.SerializationInfo, _
   ByVal context As System.Runtime.Serialization.StreamingContext)
    ' Deserialization reads the schema text stored under the "XmlSchema" key, which decides
    ' between the two branches below.
    Dim schema As String = CType( _
     info.GetValue("XmlSchema", GetType(System.String)), String)

    ' With a schema, the table is rebuilt from it; without one, the dataset is built as if new.
    If Not (schema Is Nothing) Then
      Dim ds As DataSet = New DataSet()
      ' A temporary DataSet loads only the schema: columns, constraints and settings, but no rows.
      ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(schema)))
      If Not (ds.Tables("740_395") Is Nothing) Then
        ' The typed table is added empty before the merge, so that Merge fills this instance by
        ' name instead of adding a plain DataTable. Its table constructor copies only the name, so
        ' its columns come from the merge.
        Tables.Add(New _740_395DataTable(ds.Tables("740_395")))
      End If
      Me.DataSetName = ds.DataSetName
      ' EnforceConstraints is taken from the schema rather than forced to True as InitClass does.
      Me.EnforceConstraints = ds.EnforceConstraints
      ' MissingSchemaAction.Add lets the merge create every column and constraint from the schema
      ' inside the typed table; preserveChanges False takes the incoming values as they are.
      Me.Merge(ds, False, Data.MissingSchemaAction.Add)
      ' InitVars must follow the merge, since the columns exist only after it; called earlier,
      ' every cached column field would be Nothing.
      InitVars()
    Else
      ' Builds the table and its columns from scratch, exactly as the public constructor does.
      InitClass()
    End If

    ' Called in both branches, only after the table has been set up, so the serialized data has a
    ' table to go into.
    GetSerializationData(info, context)

  End Sub

#End Region

#Region " InitVars/InitClass "
  '--------------------------------------------------------------------'
  Friend Sub InitVars()
    ' Tables("740_395") returns Nothing when no table has that name. A table with that name but a
    ' different class makes the CType throw InvalidCastException.
    Me.dt740_395 = CType(MyBase.Tables("740_395"), _740_395DataTable)
    ' With no table there, the column fields are not touched and dt740_395 stays Nothing.
    If Not Me.dt740_395 Is Nothing Then
      Me.dt740_395.InitVars()
    End If
  End Sub

  '--------------------------------------------------------------------'
  Private Sub InitClass()
    ' The dataset name and constraint checking are fixed here; the deserializing constructor takes
    ' both from the schema instead.
    DataSetName = "ds740_395"
    ' With constraints on, the unique key on the table is checked whenever rows are added or their
    ' key columns change.
    EnforceConstraints = True

    Me.dt740_395 = New _740_395DataTable()
    ' The same instance is both cached in the field and held by Tables, so the typed property and
    ' Tables("740_395") return the same object.
    Tables.Add(Me.dt740_395)

  End Sub

  '--------------------------------------------------------------------'
  Protected Overrides Function ShouldSerializeTables() As Boolean
    ' Returning False tells the base DataSet not to persist the Tables and Relations collections
    ' as properties. The deserializing constructor rebuilds the table from the "XmlSchema" entry
    ' instead.
    Return False
  End Function

  '--------------------------------------------------------------------'
  Protected Overrides Function ShouldSerializeRelations() As Boolean
    Return False
  End Function

#End Region

#Region " One-to-Many "


  '--------------------------------------------------------------------'
  Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
    ' Walks the tables in collection order and returns the first one whose runtime class is
    ' exactly the requested type.
    For Each dt As DataTable In Me.Tables
      ' Type equality is exact, not inheritance: GetType(_740_395DataTable) returns the 740_395
      ' table, while GetType(DataTableBase) matches nothing and gives Nothing.
      If Object.Equals(dt.GetType, objtype) Then
        Return dt
      End If
    Next

    ' Reached when no table matches, including on an empty collection.
    Return Nothing

  End Function

#End Region

#Region " TABELLA: 740_395 "

  ''' <summary>
  ''' Returns the cached field, which holds the correct table only after InitClass or InitVars has
  ''' run on this instance.
  ''' </summary>
  public  readonly property  _740_395() As _740_395DataTable
    Get
      Return dt740_395
    End Get
  End Property

#End Region


  '--------------------------------------------------------------------'
  Public Overrides Function Clone() As DataSet
    ' The base Clone builds a new ds740_395 and copies the schema without rows, replacing the
    ' tables its constructor made.
    Dim cln As ds740_395 = CType(MyBase.Clone(), ds740_395)
    ' InitVars points the clone's cached field and column fields at the tables it actually holds;
    ' without it they would refer to a table that is no longer in its collection.
    cln.InitVars()
    Return cln
  End Function

#Region " Tabella 740_395 "
  '------------------------------------------------------------------------------
  '''<summary>
  ''' Represents the strongly named DataTable class.
  '''</summary>
  <System.Diagnostics.DebuggerStepThrough()> _
  public  class _740_395DataTable
    inherits DataTableBase
    implements System.Collections.IEnumerable
      
    ''' <summary>
    ''' Cached column references, one per column, filled by InitClass when columns are created or by
    ''' InitVars when they already exist. The typed row properties read them on every access.
    ''' </summary>
    Private dcFLAG As DataColumn
    Private dcDatVar As DataColumn
    Private dcOraVar As DataColumn
    Private dcFlagEdit As DataColumn
    Private dcChiavePadreDic As DataColumn
    Private dcChiavePadreCustom As DataColumn
    Private dcChiavePadreMov As DataColumn
    Private dcChiaveCustom As DataColumn
    Private dcChiaveMov As DataColumn
    Private dcCalcolo As DataColumn
    Private dcDenomDip As DataColumn
    Private dcDatPart As DataColumn
    Private dcDatArr As DataColumn
    Private dcNumGG As DataColumn
    Private dcEstremiDoc As DataColumn
    Private dcCodComDest As DataColumn
    Private dcComDest As DataColumn
    Private dcProDest As DataColumn
    Private dcCapDest As DataColumn
    Private dcIndDest As DataColumn
    Private dcTipo As DataColumn
    Private dcProvenienza As DataColumn
    Private dcSys_NumArc As DataColumn
    Private dcSys_Identity As DataColumn
    Private dcSys_NumDic As DataColumn
  '------------------------------------------------------------------------------
  Friend Sub New()
      ' Passes the fixed table name "740_395", the same name the dataset uses to find this table
      ' in Tables.
      MyBase.New("740_395")
      InitClass()
      ' Both constructors set the same five base-class properties to the same values, so a table
      ' built fresh and one rebuilt from a schema carry identical settings.
      Me.NomeDatabase = "TELROTRO-2025"
      Me.YearForDbUnico = "2025"
      Me.Schema = ""
      Me.OrdineAggiornamento = 0
      Me.ProgramNs = "daltadex"
  End Sub

    '------------------------------------------------------------------------------
    friend sub  New(ByVal table As DataTable)
      ' Takes only the name of the given table: no columns, constraints or rows are copied, and
      ' InitClass is not called, so the caller must add the columns afterwards.
      Mybase.new(table.TableName)
      Me.NomeDatabase = "TELROTRO-2025"
      Me.YearForDbUnico = "2025"
      Me.Schema = ""
      Me.OrdineAggiornamento = 0
      Me.ProgramNs = "daltadex"
    End Sub
  
    '------------------------------------------------------------------------------
    Friend Sub InitVars()
      ' Columns("name") returns Nothing for a missing column, so a schema that lacks a column
      ' leaves that field Nothing, and the matching row property then has no column to use.
      Me.dcFLAG = MyBase.Columns("FLAG")
      Me.dcDatVar = MyBase.Columns("DatVar")
      Me.dcOraVar = MyBase.Columns("OraVar")
      Me.dcFlagEdit = MyBase.Columns("FlagEdit")
      Me.dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
      Me.dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
      Me.dcChiavePadreMov = MyBase.Columns("ChiavePadreMov")
      Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
      Me.dcChiaveMov = MyBase.Columns("ChiaveMov")
      Me.dcCalcolo = MyBase.Columns("Calcolo")
      Me.dcDenomDip = MyBase.Columns("DenomDip")
      Me.dcDatPart = MyBase.Columns("DatPart")
      Me.dcDatArr = MyBase.Columns("DatArr")
      Me.dcNumGG = MyBase.Columns("NumGG")
      Me.dcEstremiDoc = MyBase.Columns("EstremiDoc")
      Me.dcCodComDest = MyBase.Columns("CodComDest")
      Me.dcComDest = MyBase.Columns("ComDest")
      Me.dcProDest = MyBase.Columns("ProDest")
      Me.dcCapDest = MyBase.Columns("CapDest")
      Me.dcIndDest = MyBase.Columns("IndDest")
      Me.dcTipo = MyBase.Columns("Tipo")
      Me.dcProvenienza = MyBase.Columns("Provenienza")
      Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
      Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
      Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
    End Sub

    '------------------------------------------------------------------------------
    Private Sub InitClass()
      ' Columns are added in this order, which sets their ordinal positions in the table.
      Me.dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
      ' A string longer than MaxLength makes the DataColumn throw ArgumentException when stored;
      ' here FLAG takes a single character, so "AB" is rejected.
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
      ' The "PK" entry is only an extended property that other code may read. The key actually
      ' enforced is the unique constraint built at the end of this method.
      Me.dcChiavePadreDic.ExtendedProperties.Add("PK",true)
      MyBase.Columns.Add(Me.dcChiavePadreDic)

      Me.dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcChiavePadreCustom.MaxLength = 3
      Me.dcChiavePadreCustom.ExtendedProperties.Add("PK",true)
      MyBase.Columns.Add(Me.dcChiavePadreCustom)

      Me.dcChiavePadreMov = New DataColumn("ChiavePadreMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcChiavePadreMov.MaxLength = 4
      Me.dcChiavePadreMov.ExtendedProperties.Add("PK",true)
      MyBase.Columns.Add(Me.dcChiavePadreMov)

      Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcChiaveCustom.MaxLength = 3
      Me.dcChiaveCustom.ExtendedProperties.Add("PK",true)
      MyBase.Columns.Add(Me.dcChiaveCustom)

      Me.dcChiaveMov = New DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcChiaveMov.MaxLength = 4
      Me.dcChiaveMov.ExtendedProperties.Add("PK",true)
      MyBase.Columns.Add(Me.dcChiaveMov)

      ' Int16 columns carry no MaxLength, since that limit applies only to string columns.
      Me.dcCalcolo = New DataColumn("Calcolo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcCalcolo)

      Me.dcDenomDip = New DataColumn("DenomDip", GetType(System.String), Nothing, System.Data.MappingType.Element)
      ' DenomDip carries the "PK" extended property but is not among the columns of the unique
      ' constraint below, so duplicate names are not rejected by the table.
      Me.dcDenomDip.MaxLength = 60
      Me.dcDenomDip.ExtendedProperties.Add("PK",true)
      MyBase.Columns.Add(Me.dcDenomDip)

      Me.dcDatPart = New DataColumn("DatPart", GetType(System.String), Nothing, System.Data.MappingType.Element)
      ' Eight characters matches the AAAAMMGG form described on the DatPart row property.
      Me.dcDatPart.MaxLength = 8
      MyBase.Columns.Add(Me.dcDatPart)

      Me.dcDatArr = New DataColumn("DatArr", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcDatArr.MaxLength = 8
      MyBase.Columns.Add(Me.dcDatArr)

      Me.dcNumGG = New DataColumn("NumGG", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcNumGG)

      Me.dcEstremiDoc = New DataColumn("EstremiDoc", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcEstremiDoc.MaxLength = 10
      MyBase.Columns.Add(Me.dcEstremiDoc)

      Me.dcCodComDest = New DataColumn("CodComDest", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcCodComDest.MaxLength = 4
      MyBase.Columns.Add(Me.dcCodComDest)

      Me.dcComDest = New DataColumn("ComDest", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcComDest.MaxLength = 28
      MyBase.Columns.Add(Me.dcComDest)

      Me.dcProDest = New DataColumn("ProDest", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcProDest.MaxLength = 2
      MyBase.Columns.Add(Me.dcProDest)

      Me.dcCapDest = New DataColumn("CapDest", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcCapDest.MaxLength = 5
      MyBase.Columns.Add(Me.dcCapDest)

      Me.dcIndDest = New DataColumn("IndDest", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcIndDest.MaxLength = 30
      MyBase.Columns.Add(Me.dcIndDest)

      Me.dcTipo = New DataColumn("Tipo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcTipo)

      Me.dcProvenienza = New DataColumn("Provenienza", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcProvenienza)

      Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcSys_NumArc.MaxLength = 3
      MyBase.Columns.Add(Me.dcSys_NumArc)

      Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
      ' The identity column cannot hold DBNull, and its values are generated as rows are created.
      Me.dcSys_Identity.AllowDBNull = false
      Me.dcSys_Identity.AutoIncrement= true
      ' With seed 1 and step 1, the first row created gets 1, the next 2, and so on.
      dcSys_Identity.AutoIncrementSeed = 1
      dcSys_Identity.AutoIncrementStep = 1
      MyBase.Columns.Add(Me.dcSys_Identity)

      Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
      ' No default and no autoincrement, so a row must get a Sys_NumDic value before it is added,
      ' or the add fails on the null.
      Me.dcSys_NumDic.AllowDBNull = false
      MyBase.Columns.Add(Me.dcSys_NumDic)

      ' The True argument makes these six columns the table's primary key, so they must be unique
      ' together and cannot be DBNull. Two rows equal in all six cannot coexist, but rows that
      ' differ only in Sys_NumArc can. FindByKey depends on this key.
      Me.Constraints.Add(new UniqueConstraint("Uqc740_395", new DataColumn() { _
          dcChiavePadreDic, _
          dcChiavePadreCustom, _
          dcChiavePadreMov, _
          dcChiaveCustom, _
          dcChiaveMov, _
          dcSys_NumArc}, True))

    End Sub

    '------------------------------------------------------------------------------
    public ReadOnly Property FLAGColumn() As DataColumn
      Get
        ' Each Column property returns the cached field, so it is valid only after InitClass or
        ' InitVars has run on this table.
        Return Me.dcFLAG
      End Get
    End Property

    '------------------------------------------------------------------------------
    public ReadOnly Property DatVarColumn() As DataColumn
      Get
        Return Me.dcDatVar
      End Get
    End Property

    '------------------------------------------------------------------------------
    public ReadOnly Property OraVarColumn() As DataColumn
      Get
        Return Me.dcOraVar
      End Get
    End Property

    '------------------------------------------------------------------------------
    public ReadOnly Property FlagEditColumn() As DataColumn
      Get
        Return Me.dcFlagEdit
      End Get
    End Property

    '------------------------------------------------------------------------------
    public ReadOnly Property ChiavePadreDicColumn() As DataColumn
      Get
        Return Me.dcChiavePadreDic
      End Get
    End Property

    '------------------------------------------------------------------------------
    public ReadOnly Property ChiavePadreCustomColumn() As DataColumn
      Get
        Return Me.dcChiavePadreCustom
      End Get
    End Property

    '------------------------------------------------------------------------------
    public ReadOnly Property ChiavePadreMovColumn() As DataColumn
      Get
        Return Me.dcChiavePadreMov
      End Get
    End Property

    '------------------------------------------------------------------------------
    public ReadOnly Property ChiaveCustomColumn() As DataColumn
      Get
        Return Me.dcChiaveCustom
      End Get
    End Property

    '------------------------------------------------------------------------------
    public ReadOnly Property ChiaveMovColumn() As DataColumn
      Get
        Return Me.dcChiaveMov
      End Get
    End Property

    '------------------------------------------------------------------------------
    public ReadOnly Property CalcoloColumn() As DataColumn
      Get
        Return Me.dcCalcolo
      End Get
    End Property

    '------------------------------------------------------------------------------
    public ReadOnly Property DenomDipColumn() As DataColumn
      Get
        Return Me.dcDenomDip
      End Get
    End Property

    '------------------------------------------------------------------------------
    public ReadOnly Property DatPartColumn() As DataColumn
      Get
        Return Me.dcDatPart
      End Get
    End Property

    '------------------------------------------------------------------------------
    public ReadOnly Property DatArrColumn() As DataColumn
      Get
        Return Me.dcDatArr
      End Get
    End Property

    '------------------------------------------------------------------------------
    public ReadOnly Property NumGGColumn() As DataColumn
      Get
        Return Me.dcNumGG
      End Get
    End Property

    '------------------------------------------------------------------------------
    public ReadOnly Property EstremiDocColumn() As DataColumn
      Get
        Return Me.dcEstremiDoc
      End Get
    End Property

    '------------------------------------------------------------------------------
    public ReadOnly Property CodComDestColumn() As DataColumn
      Get
        Return Me.dcCodComDest
      End Get
    End Property

    '------------------------------------------------------------------------------
    public ReadOnly Property ComDestColumn() As DataColumn
      Get
        Return Me.dcComDest
      End Get
    End Property

    '------------------------------------------------------------------------------
    public ReadOnly Property ProDestColumn() As DataColumn
      Get
        Return Me.dcProDest
      End Get
    End Property

    '------------------------------------------------------------------------------
    public ReadOnly Property CapDestColumn() As DataColumn
      Get
        Return Me.dcCapDest
      End Get
    End Property

    '------------------------------------------------------------------------------
    public ReadOnly Property IndDestColumn() As DataColumn
      Get
        Return Me.dcIndDest
      End Get
    End Property

    '------------------------------------------------------------------------------
    public ReadOnly Property TipoColumn() As DataColumn
      Get
        Return Me.dcTipo
      End Get
    End Property

    '------------------------------------------------------------------------------
    public ReadOnly Property ProvenienzaColumn() As DataColumn
      Get
        Return Me.dcProvenienza
      End Get
    End Property

    '------------------------------------------------------------------------------
    public ReadOnly Property Sys_NumArcColumn() As DataColumn
      Get
        Return Me.dcSys_NumArc
      End Get
    End Property

    '------------------------------------------------------------------------------
    public ReadOnly Property Sys_IdentityColumn() As DataColumn
      Get
        Return Me.dcSys_Identity
      End Get
    End Property

    '------------------------------------------------------------------------------
    public ReadOnly Property Sys_NumDicColumn() As DataColumn
      Get
        Return Me.dcSys_NumDic
      End Get
    End Property

    '------------------------------------------------------------------------------
    Public ReadOnly Property Count() As Integer
      Get
        ' The number of rows in the collection, including rows marked deleted but not yet
        ' accepted.
        Return Me.Rows.Count
      End Get
    End Property

    '------------------------------------------------------------------------------
    Default  Public ReadOnly Property Item(ByVal index As Integer) As _740_395Row
      Get
        ' Indexes the Rows collection by position; an index outside 0 to Count-1 throws. The cast
        ' holds because every row is created by NewRowFromBuilder.
        Return CType(Me.Rows(index),_740_395Row)
      End Get
    End Property

    '------------------------------------------------------------------------------
    public Overrides Function Clone() As DataTable
      ' The base Clone copies columns and constraints without rows into a new instance of this
      ' class.
      Dim cln As _740_395DataTable = CType(MyBase.Clone(), _740_395DataTable)
      ' Rebinds the clone's column fields to its own columns; without this they would point at
      ' columns of the table being cloned.
      cln.InitVars
      Return cln
    End Function

    '------------------------------------------------------------------------------
    Public Function New_740_395Row() As _740_395Row
      ' The row comes back detached, typed by NewRowFromBuilder, with its identity value already
      ' assigned; it joins the table only through Add_740_395Row.
      Return CType(Me.NewRow(),_740_395Row)
    End Function

    '------------------------------------------------------------------------------
    Public Sub Remove_740_395Row(ByVal row As _740_395Row)
      ' Rows.Remove takes the row out of the collection at once, instead of marking it deleted as
      ' DataRow.Delete would.
      Me.Rows.Remove(row)
    End Sub

    '------------------------------------------------------------------------------
    Public Sub Add_740_395Row(ByVal row As _740_395Row)
      ' Adding checks the primary key and non-null columns, so a duplicate six-column key or a
      ' missing Sys_NumDic throws here.
      Me.Rows.Add(row)
    End Sub

    '------------------------------------------------------------------------------
    Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
      ' Enumerates the underlying Rows collection; each item is a DataRow that can be cast to
      ' _740_395Row.
      Return Me.Rows.GetEnumerator
    End Function

    '------------------------------------------------------------------------------
    Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
      ' Every row the table creates, whether through NewRow, loading or merging, comes from here,
      ' which is what makes the casts to _740_395Row hold.
      Return New _740_395Row(builder)
    End Function

    '------------------------------------------------------------------------------
    Protected Overrides Function GetRowType() As System.Type
      ' Tells the base DataTable that its rows are of type _740_395Row.
      Return GetType(_740_395Row)
    End Function

    '------------------------------------------------------------------------------
    Public Function FindByKey(ByVal ChiavePadreDic As String,  ByVal ChiavePadreCustom As String,  ByVal ChiavePadreMov As String,  ByVal ChiaveCustom As String,  ByVal ChiaveMov As String,  ByVal Sys_NumArc As String) As _740_395Row
      ' The values must follow the order of the columns in the primary key. Rows.Find returns
      ' Nothing when no row matches, so callers must check the result.
      Return CType(Me.Rows.Find(New Object()  {ChiavePadreDic, ChiavePadreCustom, ChiavePadreMov, ChiaveCustom, ChiaveMov, Sys_NumArc}), _740_395Row)
    End Function

End Class

#End Region

#Region " Riga Tabella 740_395Row "

'------------------------------------------------------------------------------
'''<summary>
''' Represents strongly named DataRow class.
'''</summary>
<System.Diagnostics.DebuggerStepThrough()> _
public  class _740_395Row
  inherits DataRowBase
      
  ''' <summary>
  ''' The owning typed table, cached so each property can reach its column without a lookup.
  ''' </summary>
  private  dt740_395 as _740_395DataTable
      
  '------------------------------------------------------------------------------
  friend sub  New(ByVal rb As DataRowBuilder)
    MyBase.New(rb)
    ' MyBase.Table is the table whose builder created the row, so the row keeps using that table's
    ' columns even after it is removed from it.
    dt740_395 = CType(MyBase.Table, _740_395DataTable)
  End Sub


  '------------------------------------------------------------------------------
  ''' <summary>
  ''' Posizione di inizio validita' del record.
  '''</summary>
  Public Property FLAG() As System.String
    Get
      Dim col As DataColumn = dt740_395.FLAGColumn
      Dim var As Object = Me(col)
      Dim valueFLAG As System.String = MyBase.GetFieldString(Of Object)(var, dt740_395.FLAGColumn.ColumnName)
      ' The getter stores var back into the row only when it differs from the stored value, so a
      ' plain read raises no ColumnChanging or ColumnChanged events and leaves the row state as
      ' it was. Every property below follows this pattern.
      If Not Object.Equals(Me(col), var) Then Me(col) = var
      return valueFLAG
    End Get

    Set(ByVal value As System.String)
      ' Each setter reads the current value, passes it and the new value to the base SetField, and
      ' writes whatever var then holds back into the row. Unlike the getter, this write happens
      ' unconditionally.
      Dim col As DataColumn = dt740_395.FLAGColumn
      Dim var As Object = Me(col)
      ' The MaxLength of the column applies when var is written back on the next line, not inside
      ' SetField.
      MyBase.SetField(Of System.String)(var, value, dt740_395.FLAGColumn.ColumnName)
      Me(col) = var
    End Set
  End Property

  '------------------------------------------------------------------------------
  ''' <summary>
  ''' Data di variazione del record.
  '''</summary>
  Public Property DatVar() As System.String
    Get
      Dim col As DataColumn = dt740_395.DatVarColumn
      Dim var As Object = Me(col)
      Dim valueDatVar As System.String = MyBase.GetFieldString(Of Object)(var, dt740_395.DatVarColumn.ColumnName)
      If Not Object.Equals(Me(col), var) Then Me(col) = var
      return valueDatVar
    End Get

    Set(ByVal value As System.String)
      Dim col As DataColumn = dt740_395.DatVarColumn
      Dim var As Object = Me(col)
      MyBase.SetField(Of System.String)(var, value, dt740_395.DatVarColumn.ColumnName)
      Me(col) = var
    End Set
  End Property

  '------------------------------------------------------------------------------
  ''' <summary>
  ''' Ora di variazione del record.
  '''</summary>
  Public Property OraVar() As System.String
    Get
      Dim col As DataColumn = dt740_395.OraVarColumn
      Dim var As Object = Me(col)
      Dim valueOraVar As System.String = MyBase.GetFieldString(Of Object)(var, dt740_395.OraVarColumn.ColumnName)
      If Not Object.Equals(Me(col), var) Then Me(col) = var
      return valueOraVar
    End Get

    Set(ByVal value As System.String)
      Dim col As DataColumn = dt740_395.OraVarColumn
      Dim var As Object = Me(col)
      MyBase.SetField(Of System.String)(var, value, dt740_395.OraVarColumn.ColumnName)
      Me(col) = var
    End Set
  End Property

  '------------------------------------------------------------------------------
  ''' <summary>
  ''' Indicatore se il record e' stato abilitato alla edit
  '''</summary>
  Public Property FlagEdit() As System.String
    Get
      Dim col As DataColumn = dt740_395.FlagEditColumn
      Dim var As Object = Me(col)
      Dim valueFlagEdit As System.String = MyBase.GetFieldString(Of Object)(var, dt740_395.FlagEditColumn.ColumnName)
      If Not Object.Equals(Me(col), var) Then Me(col) = var
      return valueFlagEdit
    End Get

    Set(ByVal value As System.String)
      Dim col As DataColumn = dt740_395.FlagEditColumn
      Dim var As Object = Me(col)
      MyBase.SetField(Of System.String)(var, value, dt740_395.FlagEditColumn.ColumnName)
      Me(col) = var
    End Set
  End Property

  '------------------------------------------------------------------------------
  public Property ChiavePadreDic() As System.String
    Get
      Dim col As DataColumn = dt740_395.ChiavePadreDicColumn
      Dim var As Object = Me(col)
      Dim valueChiavePadreDic As System.String = MyBase.GetFieldString(Of Object)(var, dt740_395.ChiavePadreDicColumn.ColumnName)
      If Not Object.Equals(Me(col), var) Then Me(col) = var
      return valueChiavePadreDic
    End Get

    Set(ByVal value As System.String)
      Dim col As DataColumn = dt740_395.ChiavePadreDicColumn
      Dim var As Object = Me(col)
      ' This column belongs to the primary key, so writing a value that makes all six key columns
      ' equal those of another row raises a constraint error.
      MyBase.SetField(Of System.String)(var, value, dt740_395.ChiavePadreDicColumn.ColumnName)
      Me(col) = var
    End Set
  End Property

  '------------------------------------------------------------------------------
  public Property ChiavePadreCustom() As System.String
    Get
      Dim col As DataColumn = dt740_395.ChiavePadreCustomColumn
      Dim var As Object = Me(col)
      Dim valueChiavePadreCustom As System.String = MyBase.GetFieldString(Of Object)(var, dt740_395.ChiavePadreCustomColumn.ColumnName)
      If Not Object.Equals(Me(col), var) Then Me(col) = var
      return valueChiavePadreCustom
    End Get

    Set(ByVal value As System.String)
      Dim col As DataColumn = dt740_395.ChiavePadreCustomColumn
      Dim var As Object = Me(col)
      MyBase.SetField(Of System.String)(var, value, dt740_395.ChiavePadreCustomColumn.ColumnName)
      Me(col) = var
    End Set
  End Property

  '------------------------------------------------------------------------------
  public Property ChiavePadreMov() As System.String
    Get
      Dim col As DataColumn = dt740_395.ChiavePadreMovColumn
      Dim var As Object = Me(col)
      Dim valueChiavePadreMov As System.String = MyBase.GetFieldString(Of Object)(var, dt740_395.ChiavePadreMovColumn.ColumnName)
      If Not Object.Equals(Me(col), var) Then Me(col) = var
      return valueChiavePadreMov
    End Get

    Set(ByVal value As System.String)
      Dim col As DataColumn = dt740_395.ChiavePadreMovColumn
      Dim var As Object = Me(col)
      MyBase.SetField(Of System.String)(var, value, dt740_395.ChiavePadreMovColumn.ColumnName)
      Me(col) = var
    End Set
  End Property

  '------------------------------------------------------------------------------
  public Property ChiaveCustom() As System.String
    Get
      Dim col As DataColumn = dt740_395.ChiaveCustomColumn
      Dim var As Object = Me(col)
      Dim valueChiaveCustom As System.String = MyBase.GetFieldString(Of Object)(var, dt740_395.ChiaveCustomColumn.ColumnName)
      If Not Object.Equals(Me(col), var) Then Me(col) = var
      return valueChiaveCustom
    End Get

    Set(ByVal value As System.String)
      Dim col As DataColumn = dt740_395.ChiaveCustomColumn
      Dim var As Object = Me(col)
      MyBase.SetField(Of System.String)(var, value, dt740_395.ChiaveCustomColumn.ColumnName)
      Me(col) = var
    End Set
  End Property

  '------------------------------------------------------------------------------
  public Property ChiaveMov() As System.String
    Get
      Dim col As DataColumn = dt740_395.ChiaveMovColumn
      Dim var As Object = Me(col)
      Dim valueChiaveMov As System.String = MyBase.GetFieldString(Of Object)(var, dt740_395.ChiaveMovColumn.ColumnName)
      If Not Object.Equals(Me(col), var) Then Me(col) = var
      return valueChiaveMov
    End Get

    Set(ByVal value As System.String)
      Dim col As DataColumn = dt740_395.ChiaveMovColumn
      Dim var As Object = Me(col)
      MyBase.SetField(Of System.String)(var, value, dt740_395.ChiaveMovColumn.ColumnName)
      Me(col) = var
    End Set
  End Property

  '------------------------------------------------------------------------------
  public Property Calcolo() As System.Int16
    Get
      Dim col As DataColumn = dt740_395.CalcoloColumn
      Dim var As Object = Me(col)
      ' Int16 columns are read through GetFieldShort, while strings use GetFieldString and Int32
      ' columns use GetFieldInt.
      Dim valueCalcolo As System.Int16 = MyBase.GetFieldShort(Of Object)(var, dt740_395.CalcoloColumn.ColumnName)
      If Not Object.Equals(Me(col), var) Then Me(col) = var
      return valueCalcolo
    End Get

    Set(ByVal Value As System.Int16)
      ' This is a substring test on the decimal text: 0 gives "0" and 1 gives "1", both found,
      ' while 5 gives "5" and 10 gives "10", neither found. Since an Int16 never prints a "|",
      ' only 0 and 1 pass.
      if not "0|1".Contains(Value.ToString ) then
        ' A rejected value shows a message box and returns without touching the row and without
        ' throwing, so callers can only tell by reading the property back.
        MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calcolo della tabella 740_395", Value.ToString))
        return
      end if
      Dim col As DataColumn = dt740_395.CalcoloColumn
      Dim var As Object = Me(col)
      MyBase.SetField(Of System.Int16)(var, value, dt740_395.CalcoloColumn.ColumnName)
      Me(col) = var
    End Set
  End Property

  '------------------------------------------------------------------------------
  public Property DenomDip() As System.String
    Get
      Dim col As DataColumn = dt740_395.DenomDipColumn
      Dim var As Object = Me(col)
      Dim valueDenomDip As System.String = MyBase.GetFieldString(Of Object)(var, dt740_395.DenomDipColumn.ColumnName)
      If Not Object.Equals(Me(col), var) Then Me(col) = var
      return valueDenomDip
    End Get

    Set(ByVal value As System.String)
      Dim col As DataColumn = dt740_395.DenomDipColumn
      Dim var As Object = Me(col)
      MyBase.SetField(Of System.String)(var, value, dt740_395.DenomDipColumn.ColumnName)
      Me(col) = var
    End Set
  End Property

  '------------------------------------------------------------------------------
  ''' <summary>
  ''' Il dato deve essere in formato ANSI ovvero AAAAMMGG
  '''</summary>
  Public Property DatPart() As System.String
    Get
      Dim col As DataColumn = dt740_395.DatPartColumn
      Dim var As Object = Me(col)
      Dim valueDatPart As System.String = MyBase.GetFieldString(Of Object)(var, dt740_395.DatPartColumn.ColumnName)
      If Not Object.Equals(Me(col), var) Then Me(col) = var
      return valueDatPart
    End Get

    Set(ByVal value As System.String)
      Dim col As DataColumn = dt740_395.DatPartColumn
      Dim var As Object = Me(col)
      ' The value is stored as text with no date check; only the eight-character MaxLength limits
      ' it.
      MyBase.SetField(Of System.String)(var, value, dt740_395.DatPartColumn.ColumnName)
      Me(col) = var
    End Set
  End Property

  '------------------------------------------------------------------------------
  ''' <summary>
  ''' Il dato deve essere in formato ANSI ovvero AAAAMMGG
  '''</summary>
  Public Property DatArr() As System.String
    Get
      Dim col As DataColumn = dt740_395.DatArrColumn
      Dim var As Object = Me(col)
      Dim valueDatArr As System.String = MyBase.GetFieldString(Of Object)(var, dt740_395.DatArrColumn.ColumnName)
      If Not Object.Equals(Me(col), var) Then Me(col) = var
      return valueDatArr
    End Get

    Set(ByVal value As System.String)
      Dim col As DataColumn = dt740_395.DatArrColumn
      Dim var As Object = Me(col)
      MyBase.SetField(Of System.String)(var, value, dt740_395.DatArrColumn.ColumnName)
      Me(col) = var
    End Set
  End Property

  '------------------------------------------------------------------------------
  public Property NumGG() As System.Int16
    Get
      Dim col As DataColumn = dt740_395.NumGGColumn
      Dim var As Object = Me(col)
      Dim valueNumGG As System.Int16 = MyBase.GetFieldShort(Of Object)(var, dt740_395.NumGGColumn.ColumnName)
      If Not Object.Equals(Me(col), var) Then Me(col) = var
      return valueNumGG
    End Get

    Set(ByVal value As System.Int16)
      Dim col As DataColumn = dt740_395.NumGGColumn
      Dim var As Object = Me(col)
      ' NumGG has no allowed-value list, unlike Calcolo and Tipo, so any Int16 is written.
      MyBase.SetField(Of System.Int16)(var, value, dt740_395.NumGGColumn.ColumnName)
      Me(col) = var
    End Set
  End Property

  '------------------------------------------------------------------------------
  ''' <summary>
  ''' Estremi del documento relativo a cui si riferisce l'invio
  '''</summary>
  Public Property EstremiDoc() As System.String
    Get
      Dim col As DataColumn = dt740_395.EstremiDocColumn
      Dim var As Object = Me(col)
      Dim valueEstremiDoc As System.String = MyBase.GetFieldString(Of Object)(var, dt740_395.EstremiDocColumn.ColumnName)
      If Not Object.Equals(Me(col), var) Then Me(col) = var
      return valueEstremiDoc
    End Get

    Set(ByVal value As System.String)
      Dim col As DataColumn = dt740_395.EstremiDocColumn
      Dim var As Object = Me(col)
      MyBase.SetField(Of System.String)(var, value, dt740_395.EstremiDocColumn.ColumnName)
      Me(col) = var
    End Set
  End Property

  '------------------------------------------------------------------------------
  ''' <summary>
  ''' Codice comune destinatario
  '''</summary>
  Public Property CodComDest() As System.String
    Get
      Dim col As DataColumn = dt740_395.CodComDestColumn
      Dim var As Object = Me(col)
      Dim valueCodComDest As System.String = MyBase.GetFieldString(Of Object)(var, dt740_395.CodComDestColumn.ColumnName)
      If Not Object.Equals(Me(col), var) Then Me(col) = var
      return valueCodComDest
    End Get

    Set(ByVal value As System.String)
      Dim col As DataColumn = dt740_395.CodComDestColumn
      Dim var As Object = Me(col)
      MyBase.SetField(Of System.String)(var, value, dt740_395.CodComDestColumn.ColumnName)
      Me(col) = var
    End Set
  End Property

  '------------------------------------------------------------------------------
  ''' <summary>
  ''' Comune destinatario 
  '''</summary>
  Public Property ComDest() As System.String
    Get
      Dim col As DataColumn = dt740_395.ComDestColumn
      Dim var As Object = Me(col)
      Dim valueComDest As System.String = MyBase.GetFieldString(Of Object)(var, dt740_395.ComDestColumn.ColumnName)
      If Not Object.Equals(Me(col), var) Then Me(col) = var
      return valueComDest
    End Get

    Set(ByVal value As System.String)
      Dim col As DataColumn = dt740_395.ComDestColumn
      Dim var As Object = Me(col)
      MyBase.SetField(Of System.String)(var, value, dt740_395.ComDestColumn.ColumnName)
      Me(col) = var
    End Set
  End Property

  '------------------------------------------------------------------------------
  ''' <summary>
  ''' Prov destinatario
  '''</summary>
  Public Property ProDest() As System.String
    Get
      Dim col As DataColumn = dt740_395.ProDestColumn
      Dim var As Object = Me(col)
      Dim valueProDest As System.String = MyBase.GetFieldString(Of Object)(var, dt740_395.ProDestColumn.ColumnName)
      If Not Object.Equals(Me(col), var) Then Me(col) = var
      return valueProDest
    End Get

    Set(ByVal value As System.String)
      Dim col As DataColumn = dt740_395.ProDestColumn
      Dim var As Object = Me(col)
      MyBase.SetField(Of System.String)(var, value, dt740_395.ProDestColumn.ColumnName)
      Me(col) = var
    End Set
  End Property

  '------------------------------------------------------------------------------
  ''' <summary>
  ''' Cap destinatario
  '''</summary>
  Public Property CapDest() As System.String
    Get
      Dim col As DataColumn = dt740_395.CapDestColumn
      Dim var As Object = Me(col)
      Dim valueCapDest As System.String = MyBase.GetFieldString(Of Object)(var, dt740_395.CapDestColumn.ColumnName)
      If Not Object.Equals(Me(col), var) Then Me(col) = var
      return valueCapDest
    End Get

    Set(ByVal value As System.String)
      Dim col As DataColumn = dt740_395.CapDestColumn
      Dim var As Object = Me(col)
      MyBase.SetField(Of System.String)(var, value, dt740_395.CapDestColumn.ColumnName)
      Me(col) = var
    End Set
  End Property

  '------------------------------------------------------------------------------
  ''' <summary>
  ''' Indirizzo Destinatario
  '''</summary>
  Public Property IndDest() As System.String
    Get
      Dim col As DataColumn = dt740_395.IndDestColumn
      Dim var As Object = Me(col)
      Dim valueIndDest As System.String = MyBase.GetFieldString(Of Object)(var, dt740_395.IndDestColumn.ColumnName)
      If Not Object.Equals(Me(col), var) Then Me(col) = var
      return valueIndDest
    End Get

    Set(ByVal value As System.String)
      Dim col As DataColumn = dt740_395.IndDestColumn
      Dim var As Object = Me(col)
      MyBase.SetField(Of System.String)(var, value, dt740_395.IndDestColumn.ColumnName)
      Me(col) = var
    End Set
  End Property

  '------------------------------------------------------------------------------
  public Property Tipo() As System.Int16
    Get
      Dim col As DataColumn = dt740_395.TipoColumn
      Dim var As Object = Me(col)
      Dim valueTipo As System.Int16 = MyBase.GetFieldShort(Of Object)(var, dt740_395.TipoColumn.ColumnName)
      If Not Object.Equals(Me(col), var) Then Me(col) = var
      return valueTipo
    End Get

    Set(ByVal Value As System.Int16)
      ' Same substring test as Calcolo with a third value: 0, 1 and 2 pass, while 3 or 12 gives
      ' text not found in "0|1|2" and is rejected.
      if not "0|1|2".Contains(Value.ToString ) then
        MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Tipo della tabella 740_395", Value.ToString))
        return
      end if
      Dim col As DataColumn = dt740_395.TipoColumn
      Dim var As Object = Me(col)
      ' Reached only for 0, 1 or 2; a rejected value has already returned above.
      MyBase.SetField(Of System.Int16)(var, value, dt740_395.TipoColumn.ColumnName)
      Me(col) = var
    End Set
  End Property

  '------------------------------------------------------------------------------
  public Property Provenienza() As System.Int16
    Get
      Dim col As DataColumn = dt740_395.ProvenienzaColumn
      Dim var As Object = Me(col)
      Dim valueProvenienza As System.Int16 = MyBase.GetFieldShort(Of Object)(var, dt740_395.ProvenienzaColumn.ColumnName)
      If Not Object.Equals(Me(col), var) Then Me(col) = var
      return valueProvenienza
    End Get

    Set(ByVal value As System.Int16)
      Dim col As DataColumn = dt740_395.ProvenienzaColumn
      Dim var As Object = Me(col)
      ' Provenienza has no allowed-value list, so any Int16 is passed to SetField.
      MyBase.SetField(Of System.Int16)(var, value, dt740_395.ProvenienzaColumn.ColumnName)
      Me(col) = var
    End Set
  End Property

  '------------------------------------------------------------------------------
  ''' <summary>
  ''' Numero archivio al quale appartengono i dati nel file di input (per uso interno)
  '''</summary>
  Public Property Sys_NumArc() As System.String
    Get
      Dim col As DataColumn = dt740_395.Sys_NumArcColumn
      Dim var As Object = Me(col)
      Dim valueSys_NumArc As System.String = MyBase.GetFieldString(Of Object)(var, dt740_395.Sys_NumArcColumn.ColumnName)
      If Not Object.Equals(Me(col), var) Then Me(col) = var
      return valueSys_NumArc
    End Get

    Set(ByVal Value As System.String)
      Dim col As DataColumn = dt740_395.Sys_NumArcColumn
      Dim var As Object = Me(col)
      ' Sys_NumArc is the sixth primary-key column, so changing it can collide with another row
      ' that shares the other five keys.
      MyBase.SetField(Of System.String)(var, value, dt740_395.Sys_NumArcColumn.ColumnName)
      Me(col) = var
    End Set
  End Property

  '------------------------------------------------------------------------------
  public Property Sys_Identity() As System.Int32
    Get
      Dim col As DataColumn = dt740_395.Sys_IdentityColumn
      Dim var As Object = Me(col)
      ' The identity is read as Int32 through GetFieldInt, like Sys_NumDic.
      Dim valueSys_Identity As System.Int32 = MyBase.GetFieldInt(Of Object)(var, dt740_395.Sys_IdentityColumn.ColumnName)
      If Not Object.Equals(Me(col), var) Then Me(col) = var
      return valueSys_Identity
    End Get

    Set(ByVal value As System.Int32)
      Dim col As DataColumn = dt740_395.Sys_IdentityColumn
      Dim var As Object = Me(col)
      ' Assigning here replaces the generated identity value; the autoincrement counter does not
      ' check for clashes.
      MyBase.SetField(Of System.Int32)(var, value, dt740_395.Sys_IdentityColumn.ColumnName)
      Me(col) = var
    End Set
  End Property

  '------------------------------------------------------------------------------
  public Property Sys_NumDic() As System.Int32
    Get
      Dim col As DataColumn = dt740_395.Sys_NumDicColumn
      Dim var As Object = Me(col)
      Dim valueSys_NumDic As System.Int32 = MyBase.GetFieldInt(Of Object)(var, dt740_395.Sys_NumDicColumn.ColumnName)
      If Not Object.Equals(Me(col), var) Then Me(col) = var
      return valueSys_NumDic
    End Get

    Set(ByVal value As System.Int32)
      Dim col As DataColumn = dt740_395.Sys_NumDicColumn
      Dim var As Object = Me(col)
      ' Sys_NumDic does not allow DBNull, so a row needs this set before Add_740_395Row.
      MyBase.SetField(Of System.Int32)(var, value, dt740_395.Sys_NumDicColumn.ColumnName)
      Me(col) = var
    End Set
  End Property

End Class

#End Region

End Class
