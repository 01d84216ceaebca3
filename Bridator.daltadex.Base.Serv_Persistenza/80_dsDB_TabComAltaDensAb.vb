' Defines a typed DataSet that holds one typed table, whose nine columns are created in code and
' whose rows are read and written through typed properties. A new instance builds the table and
' its columns in InitClass. A deserialized instance rebuilds the table from a stored XML schema
' instead. In both cases InitVars or InitClass stores the table and column objects in fields,
' which the typed properties and FindByKey then use. Rows are created through NewRowFromBuilder,
' so every row in the table is a _DB_TabComAltaDensAbRow that reaches its columns through the
' table object it stores.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

''' <summary>
''' Serializable together with the protected constructor lets an instance be rebuilt from serialized
''' data, and DebuggerStepThrough makes the debugger step over this code.
''' </summary>
<Serializable(), DebuggerStepThrough()> _
Public Class dsDB_TabComAltaDensAb
Inherits DataSetBase

Public Sub New()
  MyBase.New()
  InitClass()
End Sub

''' <summary>
''' Rebuilds the dataset from serialized data. When an "XmlSchema" entry is present, the table comes
''' from that schema; when it is absent, the dataset is built as if it were new.
''' </summary>
Protected Sub New( _
   ByVal info As System.Runtime.Serialization.SerializationInfo, _
   ByVal context As System.Runtime.Serialization.StreamingContext)
  MyBase.New()
  Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
  If Not strSchema Is Nothing Then
    Dim ds As System.Data.DataSet = New System.Data.DataSet()
    ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
    ' The table is added only when the schema has a table with this exact name. Otherwise the
    ' dataset stays without it, and InitVars leaves the cached field as Nothing.
    If Not ds.Tables("DB_TabComAltaDensAb") Is Nothing Then Tables.Add(New _DB_TabComAltaDensAbDataTable(ds.Tables("DB_TabComAltaDensAb")))
    Me.DataSetName = ds.DataSetName
    Me.EnforceConstraints = ds.EnforceConstraints
    ' The typed table added above has no columns of its own. Merge with MissingSchemaAction.Add
    ' supplies its columns, and any constraints the schema holds, from the parsed schema. InitVars
    ' must run after the merge so that the column fields point at the merged columns.
    Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
    InitVars()
  Else
    InitClass()
  End If
  ' Runs on both branches, after the table has been set up.
  MyBase.GetSerializationData(info, context)
End Sub

''' <summary>
''' Looks up the table by name and binds the cached fields. A missing table leaves the field as
''' Nothing, and the table's own column binding is then skipped.
''' </summary>
Friend Sub InitVars()
  dtDB_TabComAltaDensAb = _
    CType(MyBase.Tables("DB_TabComAltaDensAb"), _DB_TabComAltaDensAbDataTable)
  If Not dtDB_TabComAltaDensAb Is Nothing Then dtDB_TabComAltaDensAb.InitVars()
End Sub

''' <summary>
''' Used for new instances. It creates the table together with its columns and its key constraint.
''' </summary>
Private Sub InitClass()
  MyBase.DataSetName = "dsDB_TabComAltaDensAb"
  MyBase.EnforceConstraints = True

  dtDB_TabComAltaDensAb = New _DB_TabComAltaDensAbDataTable()
  Tables.Add(dtDB_TabComAltaDensAb)
End Sub

''' <summary>
''' Returning False for this and for ShouldSerializeRelations keeps the Tables and Relations
''' properties out of designer property serialization.
''' </summary>
Protected Overrides Function ShouldSerializeTables() As Boolean
  Return False
End Function

Protected Overrides Function ShouldSerializeRelations() As Boolean
  Return False
End Function

''' <summary>
''' Finds a table by exact runtime type, so a subclass of objtype does not match. It returns the
''' first match, or Nothing. For example, passing GetType(_DB_TabComAltaDensAbDataTable) returns the
''' one table that InitClass created.
''' </summary>
Public Overloads Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
  Dim dt As System.Data.DataTable
  For Each dt In Tables
    If Object.Equals(dt.GetType, objtype) Then
      Return dt
    End If
  Next
  Return Nothing
End Function

Public ReadOnly Property _DB_TabComAltaDensAb() As _DB_TabComAltaDensAbDataTable
  Get
    _DB_TabComAltaDensAb = dtDB_TabComAltaDensAb
  End Get
End Property

''' <summary>
''' The copy made by the base Clone gets its own cached field rebound, so its property returns the
''' copy's table and not Nothing or a stale object.
''' </summary>
Public Overrides Function Clone() As System.Data.DataSet
  Dim dsTmp As dsDB_TabComAltaDensAb
  dsTmp = CType(MyBase.Clone(), dsDB_TabComAltaDensAb)
  dsTmp.InitVars()
  Return dsTmp
End Function

''' <summary>
''' Set by InitClass or InitVars, and returned by the _DB_TabComAltaDensAb property.
''' </summary>
Dim dtDB_TabComAltaDensAb As _DB_TabComAltaDensAbDataTable


''' <summary>
''' The typed table. For Each over it yields its rows, because GetEnumerator hands out the Rows
''' enumerator.
''' </summary>
<DebuggerStepThrough()> _
Public Class _DB_TabComAltaDensAbDataTable
  Inherits DataTableBase
  Implements System.Collections.IEnumerable

  Friend Sub New()
    MyBase.New("DB_TabComAltaDensAb")
    InitClass()
    ' Both constructors assign the same base metadata values, so a change here must be repeated in
    ' the other constructor.
    NomeDatabase = "TELROTRO-2025"
    YearForDbUnico = "2025"
    Schema = ""
    OrdineAggiornamento = 0
    ProgramNs = "daltadex"
  End Sub

  ''' <summary>
  ''' Does not call InitClass, so the table starts with no columns and no unique constraint. It
  ''' takes only the name of the given table; its columns come later from the dataset Merge.
  ''' </summary>
  Friend Sub New(ByVal table As System.Data.DataTable)
    MyBase.New(table.TableName)
    NomeDatabase = "TELROTRO-2025"
    YearForDbUnico = "2025"
    Schema = ""
    OrdineAggiornamento = 0
    ProgramNs = "daltadex"
  End Sub

  ''' <summary>
  ''' Rebinds the column fields by name after the columns were created elsewhere, as after Merge or
  ''' Clone. A name that is absent leaves its field as Nothing.
  ''' </summary>
  Friend Sub InitVars()
    dcFLAG = MyBase.Columns("FLAG")
    dcCodCat = MyBase.Columns("CodCat")
    dcFlagLoc = MyBase.Columns("FlagLoc")
    dcComune = MyBase.Columns("Comune")
    dcCap = MyBase.Columns("Cap")
    dcSigProv = MyBase.Columns("SigProv")
    dcManuale = MyBase.Columns("Manuale")
    dcDataVar = MyBase.Columns("DataVar")
    dcSys_Identity = MyBase.Columns("Sys_Identity")
  End Sub

  Private Sub InitClass()
    dcFLAG = New System.Data.DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
    ' MaxLength is enforced by DataColumn for string values. For example, assigning "123456" to
    ' Cap, whose limit is 5, raises an ArgumentException.
    dcFLAG.MaxLength = 1
    MyBase.Columns.Add(dcFLAG)

    dcCodCat = New System.Data.DataColumn("CodCat", GetType(System.String), Nothing, System.Data.MappingType.Element)
    dcCodCat.MaxLength = 4
    MyBase.Columns.Add(dcCodCat)

    dcFlagLoc = New System.Data.DataColumn("FlagLoc", GetType(System.String), Nothing, System.Data.MappingType.Element)
    dcFlagLoc.MaxLength = 1
    MyBase.Columns.Add(dcFlagLoc)

    dcComune = New System.Data.DataColumn("Comune", GetType(System.String), Nothing, System.Data.MappingType.Element)
    dcComune.MaxLength = 40
    MyBase.Columns.Add(dcComune)

    dcCap = New System.Data.DataColumn("Cap", GetType(System.String), Nothing, System.Data.MappingType.Element)
    dcCap.MaxLength = 5
    MyBase.Columns.Add(dcCap)

    dcSigProv = New System.Data.DataColumn("SigProv", GetType(System.String), Nothing, System.Data.MappingType.Element)
    dcSigProv.MaxLength = 2
    MyBase.Columns.Add(dcSigProv)

    dcManuale = New System.Data.DataColumn("Manuale", GetType(System.String), Nothing, System.Data.MappingType.Element)
    dcManuale.MaxLength = 1
    MyBase.Columns.Add(dcManuale)

    dcDataVar = New System.Data.DataColumn("DataVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
    dcDataVar.MaxLength = 8
    MyBase.Columns.Add(dcDataVar)

    dcSys_Identity = New System.Data.DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
    ' Sys_Identity cannot be null and is numbered 1, 2, 3 and so on inside this table. It is not
    ' part of the key.
    dcSys_Identity.AllowDBNull = False
    dcSys_Identity.AutoIncrement = True
    dcSys_Identity.AutoIncrementSeed = 1
    dcSys_Identity.AutoIncrementStep = 1

    MyBase.Columns.Add(dcSys_Identity)
    ' In VB an upper bound of 1 gives two elements, one for each key column.
    Dim pk0(1) As System.Data.DataColumn

    pk0(0) = dcCodCat
    pk0(1) = dcFlagLoc
    ' The True argument makes CodCat plus FlagLoc the table's PrimaryKey, which FindByKey relies
    ' on. With constraints enforced, a second row with the same pair is rejected. For example,
    ' ("A123","X") and ("A123","Y") can coexist, but a second ("A123","X") cannot.
    MyBase.Constraints.Add(New System.Data.UniqueConstraint("UqcDB_TabComAltaDensAb", pk0, True))

  End Sub

  Public ReadOnly Property FLAGColumn() As System.Data.DataColumn
    Get
      FLAGColumn = dcFLAG
    End Get
  End Property
  Public ReadOnly Property CodCatColumn() As System.Data.DataColumn
    Get
      CodCatColumn = dcCodCat
    End Get
  End Property
  Public ReadOnly Property FlagLocColumn() As System.Data.DataColumn
    Get
      FlagLocColumn = dcFlagLoc
    End Get
  End Property
  Public ReadOnly Property ComuneColumn() As System.Data.DataColumn
    Get
      ComuneColumn = dcComune
    End Get
  End Property
  Public ReadOnly Property CapColumn() As System.Data.DataColumn
    Get
      CapColumn = dcCap
    End Get
  End Property
  Public ReadOnly Property SigProvColumn() As System.Data.DataColumn
    Get
      SigProvColumn = dcSigProv
    End Get
  End Property
  Public ReadOnly Property ManualeColumn() As System.Data.DataColumn
    Get
      ManualeColumn = dcManuale
    End Get
  End Property
  Public ReadOnly Property DataVarColumn() As System.Data.DataColumn
    Get
      DataVarColumn = dcDataVar
    End Get
  End Property
  Public ReadOnly Property Sys_IdentityColumn() As System.Data.DataColumn
    Get
      Sys_IdentityColumn = dcSys_Identity
    End Get
  End Property

  ''' <summary>
  ''' Rows.Count includes rows that are marked Deleted and have not yet been accepted.
  ''' </summary>
  Public ReadOnly Property Count() As Integer
    Get
      Count = MyBase.Rows.Count
    End Get
  End Property

  ''' <summary>
  ''' The cast succeeds because NewRowFromBuilder makes every row of this type. An index outside 0
  ''' to Count-1 throws.
  ''' </summary>
  Default Public ReadOnly Property Item(ByVal index As Integer) As _DB_TabComAltaDensAbRow
    Get
      Return CType(MyBase.Rows(index), _DB_TabComAltaDensAbRow)
    End Get
  End Property

  Public Overrides Function Clone() As System.Data.DataTable
    Dim dtTmp As dsDB_TabComAltaDensAb._DB_TabComAltaDensAbDataTable
    dtTmp = CType(MyBase.Clone(), dsDB_TabComAltaDensAb._DB_TabComAltaDensAbDataTable)
    dtTmp.InitVars()
    Return dtTmp
  End Function

  ''' <summary>
  ''' Returns a detached row that carries the table's schema. It becomes part of the table only
  ''' after Add_DB_TabComAltaDensAbRow, which is when the key constraint is checked.
  ''' </summary>
  Public Function New_DB_TabComAltaDensAbRow() As _DB_TabComAltaDensAbRow
    Return CType(MyBase.NewRow(), _DB_TabComAltaDensAbRow)
  End Function

  ''' <summary>
  ''' Removes the row from the collection outright instead of marking it Deleted.
  ''' </summary>
  Public Sub Remove_DB_TabComAltaDensAbRow(ByVal row As _DB_TabComAltaDensAbRow)
    MyBase.Rows.Remove(row)
  End Sub

  Public Sub Add_DB_TabComAltaDensAbRow(ByVal row As _DB_TabComAltaDensAbRow)
    MyBase.Rows.Add(row)
  End Sub

  Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
    GetEnumerator = MyBase.Rows.GetEnumerator()
  End Function

  ''' <summary>
  ''' Together with GetRowType, this makes NewRow and loading create typed rows, so that the casts
  ''' in Item and New_DB_TabComAltaDensAbRow hold.
  ''' </summary>
  Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
    Return New _DB_TabComAltaDensAbRow(builder)
  End Function

  Protected Overrides Function GetRowType() As System.Type
    GetRowType = GetType(_DB_TabComAltaDensAbRow)
  End Function

  ''' <summary>
  ''' The values must follow the key order, CodCat first and then FlagLoc. Rows.Find returns Nothing
  ''' when no row matches and throws if the table has no PrimaryKey.
  ''' </summary>
  Public Function FindByKey( _
    ByVal CodCat As System.String, _
    ByVal FlagLoc As System.String _
  ) As _DB_TabComAltaDensAbRow
    Return CType(MyBase.Rows.Find(New Object() {CodCat, FlagLoc}), _DB_TabComAltaDensAbRow)
  End Function

  ''' <summary>
  ''' Column fields set by InitClass or InitVars, and exposed through the ...Column properties.
  ''' </summary>
  Dim dcFLAG As System.Data.DataColumn
  Dim dcCodCat As System.Data.DataColumn
  Dim dcFlagLoc As System.Data.DataColumn
  Dim dcComune As System.Data.DataColumn
  Dim dcCap As System.Data.DataColumn
  Dim dcSigProv As System.Data.DataColumn
  Dim dcManuale As System.Data.DataColumn
  Dim dcDataVar As System.Data.DataColumn
  Dim dcSys_Identity As System.Data.DataColumn
End Class


''' <summary>
''' A typed row whose properties read and write fields through the column objects of the table that
''' owns it.
''' </summary>
<DebuggerStepThrough()> _
Public Class _DB_TabComAltaDensAbRow
  Inherits DataRowBase

  ''' <summary>
  ''' Caches the owning table so that each property can reach its typed column object without a
  ''' lookup by name.
  ''' </summary>
  Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
    MyBase.New(rb)
    dtDB_TabComAltaDensAb = CType(MyBase.Table, _DB_TabComAltaDensAbDataTable)
  End Sub

  Public Property FLAG() As System.String
    Get
      Dim fldName As System.Data.DataColumn
      fldName = dtDB_TabComAltaDensAb.FLAGColumn
      ' Reads the raw value through the column and hands it to the base helper together with the
      ' column name. The same pattern is repeated in every property below.
      Return MyBase.GetFieldString(Me(fldName), dtDB_TabComAltaDensAb.FLAGColumn.ColumnName)
    End Get
    Set(ByVal Value As System.String)
      Dim fldName As System.Data.DataColumn
      fldName = dtDB_TabComAltaDensAb.FLAGColumn
      MyBase.SetField(Me(fldName), Value, dtDB_TabComAltaDensAb.FLAGColumn.ColumnName)
    End Set
  End Property
  Public Property CodCat() As System.String
    Get
      Dim fldName As System.Data.DataColumn
      fldName = dtDB_TabComAltaDensAb.CodCatColumn
      Return MyBase.GetFieldString(Me(fldName), dtDB_TabComAltaDensAb.CodCatColumn.ColumnName)
    End Get
    Set(ByVal Value As System.String)
      Dim fldName As System.Data.DataColumn
      fldName = dtDB_TabComAltaDensAb.CodCatColumn
      MyBase.SetField(Me(fldName), Value, dtDB_TabComAltaDensAb.CodCatColumn.ColumnName)
    End Set
  End Property
  Public Property FlagLoc() As System.String
    Get
      Dim fldName As System.Data.DataColumn
      fldName = dtDB_TabComAltaDensAb.FlagLocColumn
      Return MyBase.GetFieldString(Me(fldName), dtDB_TabComAltaDensAb.FlagLocColumn.ColumnName)
    End Get
    Set(ByVal Value As System.String)
      Dim fldName As System.Data.DataColumn
      fldName = dtDB_TabComAltaDensAb.FlagLocColumn
      MyBase.SetField(Me(fldName), Value, dtDB_TabComAltaDensAb.FlagLocColumn.ColumnName)
    End Set
  End Property
  Public Property Comune() As System.String
    Get
      Dim fldName As System.Data.DataColumn
      fldName = dtDB_TabComAltaDensAb.ComuneColumn
      Return MyBase.GetFieldString(Me(fldName), dtDB_TabComAltaDensAb.ComuneColumn.ColumnName)
    End Get
    Set(ByVal Value As System.String)
      Dim fldName As System.Data.DataColumn
      fldName = dtDB_TabComAltaDensAb.ComuneColumn
      MyBase.SetField(Me(fldName), Value, dtDB_TabComAltaDensAb.ComuneColumn.ColumnName)
    End Set
  End Property
  Public Property Cap() As System.String
    Get
      Dim fldName As System.Data.DataColumn
      fldName = dtDB_TabComAltaDensAb.CapColumn
      Return MyBase.GetFieldString(Me(fldName), dtDB_TabComAltaDensAb.CapColumn.ColumnName)
    End Get
    Set(ByVal Value As System.String)
      Dim fldName As System.Data.DataColumn
      fldName = dtDB_TabComAltaDensAb.CapColumn
      MyBase.SetField(Me(fldName), Value, dtDB_TabComAltaDensAb.CapColumn.ColumnName)
    End Set
  End Property
  Public Property SigProv() As System.String
    Get
      Dim fldName As System.Data.DataColumn
      fldName = dtDB_TabComAltaDensAb.SigProvColumn
      Return MyBase.GetFieldString(Me(fldName), dtDB_TabComAltaDensAb.SigProvColumn.ColumnName)
    End Get
    Set(ByVal Value As System.String)
      Dim fldName As System.Data.DataColumn
      fldName = dtDB_TabComAltaDensAb.SigProvColumn
      MyBase.SetField(Me(fldName), Value, dtDB_TabComAltaDensAb.SigProvColumn.ColumnName)
    End Set
  End Property
  Public Property Manuale() As System.String
    Get
      Dim fldName As System.Data.DataColumn
      fldName = dtDB_TabComAltaDensAb.ManualeColumn
      Return MyBase.GetFieldString(Me(fldName), dtDB_TabComAltaDensAb.ManualeColumn.ColumnName)
    End Get
    Set(ByVal Value As System.String)
      Dim fldName As System.Data.DataColumn
      fldName = dtDB_TabComAltaDensAb.ManualeColumn
      MyBase.SetField(Me(fldName), Value, dtDB_TabComAltaDensAb.ManualeColumn.ColumnName)
    End Set
  End Property
  Public Property DataVar() As System.String
    Get
      Dim fldName As System.Data.DataColumn
      fldName = dtDB_TabComAltaDensAb.DataVarColumn
      Return MyBase.GetFieldString(Me(fldName), dtDB_TabComAltaDensAb.DataVarColumn.ColumnName)
    End Get
    Set(ByVal Value As System.String)
      Dim fldName As System.Data.DataColumn
      fldName = dtDB_TabComAltaDensAb.DataVarColumn
      MyBase.SetField(Me(fldName), Value, dtDB_TabComAltaDensAb.DataVarColumn.ColumnName)
    End Set
  End Property
  Public Property Sys_Identity() As System.Int32
    Get
      Dim fldName As System.Data.DataColumn
      fldName = dtDB_TabComAltaDensAb.Sys_IdentityColumn
      ' Sys_Identity is the only property that reads through GetFieldInt. All the others go
      ' through GetFieldString.
      Return MyBase.GetFieldInt(Me(fldName), dtDB_TabComAltaDensAb.Sys_IdentityColumn.ColumnName)
    End Get
    Set(ByVal Value As System.Int32)
      Dim fldName As System.Data.DataColumn
      fldName = dtDB_TabComAltaDensAb.Sys_IdentityColumn
      MyBase.SetField(Me(fldName), Value, dtDB_TabComAltaDensAb.Sys_IdentityColumn.ColumnName)
    End Set
  End Property


  ''' <summary>
  ''' Set once in the constructor.
  ''' </summary>
  Dim dtDB_TabComAltaDensAb As _DB_TabComAltaDensAbDataTable
End Class
End Class
