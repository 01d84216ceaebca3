' Defines a typed ADO.NET data set that holds one table, 740_139, together with its typed table
' and row classes. The data set either builds the table from scratch through InitClass or, when
' deserialized, rebuilds it from a stored XML schema and merges the columns in. The table class
' declares the columns, their length limits and a five-column primary key, and keeps a reference
' to each column. The row class reads and writes cells through those references and the
' DataRowBase helpers. When a table's columns come from a merge or a clone rather than InitClass,
' InitVars must run before any typed column or row property is used, because the cached references
' are otherwise unset.
Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Runtime.Serialization

<Serializable(), DebuggerStepThrough()> _
Public Class ds740_139
	Inherits DataSetBase

	''' <summary>
	''' Cached reference to the single typed table, returned by the _740_139 property. InitClass
	''' sets it for new instances, and InitVars sets it after deserialization or cloning.
	''' </summary>
	Private dt740_139 As _740_139DataTable
	
	''' <summary>
	''' Builds an empty data set whose table and columns are already defined.
	''' </summary>
	Public Sub New()
		MyBase.New()
		Call InitClass()
	End Sub

	''' <summary>
	''' Deserialization path. When the stored XML schema is present, it rebuilds the table layout
	''' before the base class loads the serialized data. Without a schema, the default layout from
	''' InitClass is used instead.
	''' </summary>
	Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
    Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)

    If Not (strSchema Is Nothing) Then
      Dim ds As DataSet = New DataSet( )
      ' Only the schema is read here, so the temporary set has tables and columns but no rows.
      ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))

      If Not ds.Tables("740_139") Is Nothing Then
        ' The typed table is created through the constructor that takes a DataTable, which copies
        ' only the name. Its columns arrive with the Merge below.
        Tables.Add(New _740_139DataTable(ds.Tables("740_139")))
			End If
			 
			Me.DataSetName = ds.DataSetName
			Me.EnforceConstraints = ds.EnforceConstraints
			' MissingSchemaAction.Add copies the schema's columns and constraints into the typed
			' table, which has none yet. InitVars must follow so the column fields point at these
			' merged columns.
			Merge(ds, False, System.Data.MissingSchemaAction.Add)
			Me.InitVars	
      
		Else
      Call InitClass()
    End If
    ' Runs after the layout is in place in both branches, because the serialized rows are read
    ' into the tables that already exist.
    MyBase.GetSerializationData(info, context)
  End Sub

	''' <summary>
	''' Re-binds the cached table field, then the table's column fields, by name. If the table is
	''' missing, the field is left Nothing and the column step is skipped.
	''' </summary>
	Friend Sub InitVars()
		dt740_139 = CType(Tables("740_139"), _740_139DataTable)
	
    If Not (dt740_139 Is Nothing) Then
      dt740_139.InitVars()
		End If
		 
	End Sub

	''' <summary>
	''' Default layout. The data set name is fixed and constraints are enforced, so the table's
	''' unique key is checked on each row add or change.
	''' </summary>
	Private Sub InitClass()
		Me.DataSetName = "ds740_139"
		Me.EnforceConstraints = True
		
		dt740_139 = New _740_139DataTable()
		Tables.Add(dt740_139)
	End Sub

	''' <summary>
	''' Returning False keeps the Tables collection out of property serialization. The layout is
	''' rebuilt from the XmlSchema entry read by the deserialization constructor instead.
	''' </summary>
	Protected Overrides Function ShouldSerializeTables() As Boolean
    Return False
  End Function

	''' <summary>
	''' Same reasoning as for tables: relations are kept out of property serialization.
	''' </summary>
	Protected Overrides Function ShouldSerializeRelations() As Boolean
    Return False
  End Function

  ''' <summary>
  ''' Returns the first table whose runtime type equals objtype exactly, so a base or derived type
  ''' does not match, and returns Nothing when none does. For example, passing
  ''' GetType(_740_139DataTable) finds the single table built by InitClass.
  ''' </summary>
  Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
    For Each table As DataTable In Me.Tables
      If Object.Equals(table.GetType, objtype) Then Return table
    Next
    Return Nothing
  End Function

  Public ReadOnly Property _740_139() As _740_139DataTable
    Get
      Return dt740_139
    End Get
  End Property	
  
  ''' <summary>
  ''' The base clone copies the structure without rows. InitVars then binds the cached field to the
  ''' table inside the clone, so the _740_139 property returns the clone's own table.
  ''' </summary>
  Public Overrides Function Clone() As DataSet
    Dim cln As ds740_139 = CType(MyBase.Clone, ds740_139)
    cln.InitVars
    Return cln 	 
  End Function

''' <summary>
''' Typed table holding the columns and the composite key. Its column fields are filled by InitClass
''' for a new table, or by InitVars when the columns came from elsewhere, and the rows it creates
''' are _740_139Row instances.
''' </summary>
<DebuggerStepThrough()> Public Class _740_139DataTable
	Inherits DataTableBase
	Implements IEnumerable

	''' <summary>
	''' Cached column references read by the Column properties and by every row accessor. They stay
	''' Nothing until InitClass or InitVars runs.
	''' </summary>
	Private dcFLAG As DataColumn
	Private dcDatVar As DataColumn
	Private dcOraVar As DataColumn
	Private dcFlagEdit As DataColumn
	Private dcChiavePadreDic As DataColumn
	Private dcChiavePadreCustom As DataColumn
	Private dcChiaveCustom As DataColumn
	Private dcTR_PluCompl As DataColumn
	Private dcTR_PatrNetto As DataColumn
	Private dcTR_PluSos As DataColumn
	Private dcTR_ImpSos As DataColumn
	Private dcTR_PluReal As DataColumn
	Private dcTR_ImpDov As DataColumn
	Private dcTR_CodFis As DataColumn
	Private dcCalcolo As DataColumn
	Private dcSys_NumArc As DataColumn
	Private dcSys_Identity As DataColumn
	Private dcSys_NumDic As DataColumn

	
  ''' <summary>
  ''' Used for a new table: it defines all columns first, then stores the fixed storage settings on
  ''' the base class.
  ''' </summary>
  Friend Sub New()
    MyBase.New("740_139")
    Me.InitClass
    Me.NomeDatabase = "BNSTUDIO-2025"
    Me.YearForDbUnico = "2025"
    Me.Schema = ""
    Me.OrdineAggiornamento = 0
    Me.ProgramNs = "daltadex"

	End Sub

	''' <summary>
	''' Used during deserialization. It takes only the table name and creates no columns, so the
	''' caller must merge a schema and then call InitVars before any column property is used.
	''' </summary>
	Friend Sub New(ByVal table As DataTable)
    MyBase.New(table.TableName)
    Me.NomeDatabase = "BNSTUDIO-2025"
    Me.YearForDbUnico = "2025"
    Me.Schema = ""
    Me.OrdineAggiornamento = 0
    Me.ProgramNs = "daltadex"
	End Sub
	
  ''' <summary>
  ''' Looks up each column by name. A column absent from the merged schema leaves its field Nothing
  ''' for the row properties that use it.
  ''' </summary>
  Friend Sub InitVars()
    dcFLAG = MyBase.Columns("FLAG")
    dcDatVar = MyBase.Columns("DatVar")
    dcOraVar = MyBase.Columns("OraVar")
    dcFlagEdit = MyBase.Columns("FlagEdit")
    dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
    dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
    dcChiaveCustom = MyBase.Columns("ChiaveCustom")
    dcTR_PluCompl = MyBase.Columns("TR_PluCompl")
    dcTR_PatrNetto = MyBase.Columns("TR_PatrNetto")
    dcTR_PluSos = MyBase.Columns("TR_PluSos")
    dcTR_ImpSos = MyBase.Columns("TR_ImpSos")
    dcTR_PluReal = MyBase.Columns("TR_PluReal")
    dcTR_ImpDov = MyBase.Columns("TR_ImpDov")
    dcTR_CodFis = MyBase.Columns("TR_CodFis")
    dcCalcolo = MyBase.Columns("Calcolo")
    dcSys_NumArc = MyBase.Columns("Sys_NumArc")
    dcSys_Identity = MyBase.Columns("Sys_Identity")
    dcSys_NumDic = MyBase.Columns("Sys_NumDic")

  End Sub
  ''' <summary>
  ''' Columns are added in this order, which sets their ordinal positions.
  ''' </summary>
  Private Sub InitClass()
    dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
    ' String columns reject values longer than MaxLength. For example, assigning "AB" to FLAG
    ' raises an error because its limit is 1.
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
    dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
    dcChiavePadreDic.MaxLength = 4
    ' The PK extended property is only metadata on the column. The actual key is the constraint
    ' built at the end of this method.
    dcChiavePadreDic.ExtendedProperties.Add("PK", True)
    MyBase.Columns.Add(dcChiavePadreDic)
    dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
    dcChiavePadreCustom.MaxLength = 3
    dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
    MyBase.Columns.Add(dcChiavePadreCustom)
    dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
    dcChiaveCustom.MaxLength = 3
    dcChiaveCustom.ExtendedProperties.Add("PK", True)
    MyBase.Columns.Add(dcChiaveCustom)
    ' The six TR_ amount columns are 64-bit integers with no length limit and no default value.
    dcTR_PluCompl = New DataColumn("TR_PluCompl", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
    MyBase.Columns.Add(dcTR_PluCompl)
    dcTR_PatrNetto = New DataColumn("TR_PatrNetto", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
    MyBase.Columns.Add(dcTR_PatrNetto)
    dcTR_PluSos = New DataColumn("TR_PluSos", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
    MyBase.Columns.Add(dcTR_PluSos)
    dcTR_ImpSos = New DataColumn("TR_ImpSos", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
    MyBase.Columns.Add(dcTR_ImpSos)
    dcTR_PluReal = New DataColumn("TR_PluReal", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
    MyBase.Columns.Add(dcTR_PluReal)
    dcTR_ImpDov = New DataColumn("TR_ImpDov", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
    MyBase.Columns.Add(dcTR_ImpDov)
    dcTR_CodFis = New DataColumn("TR_CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
    dcTR_CodFis.MaxLength = 11
    MyBase.Columns.Add(dcTR_CodFis)
    ' Calcolo is a 16-bit integer whose row setter admits only 0 and 1.
    dcCalcolo = New DataColumn("Calcolo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
    MyBase.Columns.Add(dcCalcolo)
    dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
    dcSys_NumArc.MaxLength = 3
    MyBase.Columns.Add(dcSys_NumArc)
    dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
    dcSys_Identity.AllowDBNull = false
    ' Sys_Identity is generated locally: the first row created by this table gets 1, the next 2,
    ' and so on, so a new row never has it null.
    dcSys_Identity.AutoIncrement = True
    dcSys_Identity.AutoIncrementSeed = 1
    dcSys_Identity.AutoIncrementStep = 1
    MyBase.Columns.Add(dcSys_Identity)
    dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
    ' Sys_NumDic has no default, so it must be set before the row is added, or the add fails on
    ' the null check.
    dcSys_NumDic.AllowDBNull = false
    MyBase.Columns.Add(dcSys_NumDic)
    ' The True argument makes these five columns the primary key, which Rows.Find in FindByKey
    ' requires. A row whose five values match an existing row is rejected.
    MyBase.Constraints.Add(New UniqueConstraint("Uqc740_139", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))

  End Sub	

	''' <summary>
	''' The Column properties expose the cached column objects, so rows and callers address columns
	''' by reference rather than by name.
	''' </summary>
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
	Public ReadOnly Property ChiavePadreDicColumn() As DataColumn
    Get
      Return dcChiavePadreDic
    End Get
  End Property
	Public ReadOnly Property ChiavePadreCustomColumn() As DataColumn
    Get
      Return dcChiavePadreCustom
    End Get
  End Property
	Public ReadOnly Property ChiaveCustomColumn() As DataColumn
    Get
      Return dcChiaveCustom
    End Get
  End Property
	Public ReadOnly Property TR_PluComplColumn() As DataColumn
    Get
      Return dcTR_PluCompl
    End Get
  End Property
	Public ReadOnly Property TR_PatrNettoColumn() As DataColumn
    Get
      Return dcTR_PatrNetto
    End Get
  End Property
	Public ReadOnly Property TR_PluSosColumn() As DataColumn
    Get
      Return dcTR_PluSos
    End Get
  End Property
	Public ReadOnly Property TR_ImpSosColumn() As DataColumn
    Get
      Return dcTR_ImpSos
    End Get
  End Property
	Public ReadOnly Property TR_PluRealColumn() As DataColumn
    Get
      Return dcTR_PluReal
    End Get
  End Property
	Public ReadOnly Property TR_ImpDovColumn() As DataColumn
    Get
      Return dcTR_ImpDov
    End Get
  End Property
	Public ReadOnly Property TR_CodFisColumn() As DataColumn
    Get
      Return dcTR_CodFis
    End Get
  End Property
	Public ReadOnly Property CalcoloColumn() As DataColumn
    Get
      Return dcCalcolo
    End Get
  End Property
	Public ReadOnly Property Sys_NumArcColumn() As DataColumn
    Get
      Return dcSys_NumArc
    End Get
  End Property
	Public ReadOnly Property Sys_IdentityColumn() As DataColumn
    Get
      Return dcSys_Identity
    End Get
  End Property
	Public ReadOnly Property Sys_NumDicColumn() As DataColumn
    Get
      Return dcSys_NumDic
    End Get
  End Property
	
	
	''' <summary>
	''' Number of rows in the collection, including rows marked deleted whose changes have not yet
	''' been accepted.
	''' </summary>
	Public ReadOnly Property Count() As Integer
    Get
      Return Me.Rows.Count
    End Get
  End Property

  ''' <summary>
  ''' Casts the row at the given position. An index outside 0 to Count - 1 raises an error from the
  ''' Rows collection.
  ''' </summary>
  Public Default ReadOnly Property Item(ByVal index As Integer) As _740_139Row
    Get
      Return CType(Rows(index), _740_139Row)
    End Get
  End Property	
	
	''' <summary>
	''' As in the data set, InitVars binds the cloned table's column fields to its own copied
	''' columns.
	''' </summary>
	Public Overrides Function Clone() As DataTable
    Dim cln As _740_139DataTable = CType(MyBase.Clone, _740_139DataTable)
    cln.InitVars
    Return cln 
	End Function
        
  ''' <summary>
  ''' NewRow goes through NewRowFromBuilder, so the cast succeeds. The row is detached until
  ''' Add_740_139Row is called, but Sys_Identity is already assigned.
  ''' </summary>
  Public Function New_740_139Row() As _740_139Row
    Return CType(NewRow(), _740_139Row)
  End Function
	
  ''' <summary>
  ''' Removes the row from the collection outright rather than marking it deleted.
  ''' </summary>
  Public Sub Remove_740_139Row(ByVal row As _740_139Row)
    Rows.Remove(row)
  End Sub
	
  ''' <summary>
  ''' Adding checks the non-null columns and the five-column key. A duplicate key or a missing
  ''' Sys_NumDic raises an error, and the row is not added.
  ''' </summary>
  Public Sub Add_740_139Row(ByVal row As _740_139Row)
    Rows.Add(row)
  End Sub
	
  ''' <summary>
  ''' Enumerates the raw Rows collection, so For Each yields items typed as Object that need a cast.
  ''' </summary>
  Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
    Return Me.Rows.GetEnumerator()
  End Function
	
  ''' <summary>
  ''' These two overrides make the base DataTable build _740_139Row objects, which the casts in
  ''' Item, New_740_139Row and FindByKey depend on.
  ''' </summary>
  Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
    Return New _740_139Row(builder)
  End Function
	
  Protected Overrides Function GetRowType() As System.Type
    Return GetType(_740_139Row)
  End Function
	
	''' <summary>
	''' Argument order must match the key's column order, and the result is Nothing when no row has
	''' that key. Example: FindByKey(a, b, c, d, 1) returns the row given Sys_Identity 1, normally
	''' the first one created.
	''' </summary>
	Public Function FindByKey(ChiavePadreDic As String, ChiavePadreCustom As String, ChiaveCustom As String, Sys_NumArc As String, Sys_Identity As Int32) As [_740_139Row]
    Return CType(Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _740_139Row)
  End Function

	
End Class
	
	
	
''' <summary>
''' Typed row that exposes each column as a property. Every accessor passes the current cell value
''' and the column name to DataRowBase helpers for reading and writing.
''' </summary>
<DebuggerStepThrough()> Public Class _740_139Row
  Inherits DataRowBase
	Private dt740_139 As _740_139DataTable
	
  Friend Sub New(ByVal rb As DataRowBuilder)
    MyBase.New(rb)
    ' Caches the owning table so each property can reach the column objects without a lookup by
    ' name.
    Me.dt740_139 = CType(MyBase.Table, _740_139DataTable)
  End Sub
	
  Public Property FLAG() As String
    Get
      Return MyBase.GetFieldString(MyBase.Item(dt740_139.FLAGColumn), dt740_139.FLAGColumn.ColumnName)
    End Get
    Set(ByVal value As String)
      MyBase.SetField(MyBase.Item(dt740_139.FLAGColumn), value, dt740_139.FLAGColumn.ColumnName)
    End Set
  End Property
	Public Property DatVar() As String
    Get
      Return MyBase.GetFieldString(MyBase.Item(dt740_139.DatVarColumn), dt740_139.DatVarColumn.ColumnName)
    End Get
    Set(ByVal value As String)
      MyBase.SetField(MyBase.Item(dt740_139.DatVarColumn), value, dt740_139.DatVarColumn.ColumnName)
    End Set
  End Property
	Public Property OraVar() As String
    Get
      Return MyBase.GetFieldString(MyBase.Item(dt740_139.OraVarColumn), dt740_139.OraVarColumn.ColumnName)
    End Get
    Set(ByVal value As String)
      MyBase.SetField(MyBase.Item(dt740_139.OraVarColumn), value, dt740_139.OraVarColumn.ColumnName)
    End Set
  End Property
	Public Property FlagEdit() As String
    Get
      Return MyBase.GetFieldString(MyBase.Item(dt740_139.FlagEditColumn), dt740_139.FlagEditColumn.ColumnName)
    End Get
    Set(ByVal value As String)
      MyBase.SetField(MyBase.Item(dt740_139.FlagEditColumn), value, dt740_139.FlagEditColumn.ColumnName)
    End Set
  End Property
	Public Property ChiavePadreDic() As String
    Get
      Return MyBase.GetFieldString(MyBase.Item(dt740_139.ChiavePadreDicColumn), dt740_139.ChiavePadreDicColumn.ColumnName)
    End Get
    Set(ByVal value As String)
      MyBase.SetField(MyBase.Item(dt740_139.ChiavePadreDicColumn), value, dt740_139.ChiavePadreDicColumn.ColumnName)
    End Set
  End Property
	Public Property ChiavePadreCustom() As String
    Get
      Return MyBase.GetFieldString(MyBase.Item(dt740_139.ChiavePadreCustomColumn), dt740_139.ChiavePadreCustomColumn.ColumnName)
    End Get
    Set(ByVal value As String)
      MyBase.SetField(MyBase.Item(dt740_139.ChiavePadreCustomColumn), value, dt740_139.ChiavePadreCustomColumn.ColumnName)
    End Set
  End Property
	Public Property ChiaveCustom() As String
    Get
      Return MyBase.GetFieldString(MyBase.Item(dt740_139.ChiaveCustomColumn), dt740_139.ChiaveCustomColumn.ColumnName)
    End Get
    Set(ByVal value As String)
      MyBase.SetField(MyBase.Item(dt740_139.ChiaveCustomColumn), value, dt740_139.ChiaveCustomColumn.ColumnName)
    End Set
  End Property
	Public Property TR_PluCompl() As Int64
    Get
      Return MyBase.GetFieldlong(MyBase.Item(dt740_139.TR_PluComplColumn), dt740_139.TR_PluComplColumn.ColumnName, False)
    End Get
    Set(ByVal value As Int64)
      MyBase.SetField(MyBase.Item(dt740_139.TR_PluComplColumn), value, dt740_139.TR_PluComplColumn.ColumnName)
    End Set
  End Property
  ''' <summary>
  ''' Overload that forwards bolNegative to GetFieldlong. The property without arguments is the same
  ''' read with False, and each TR_ column has this pair.
  ''' </summary>
  Public ReadOnly Property TR_PluCompl(ByVal bolNegative As Boolean) As Int64
    Get
      Return MyBase.GetFieldlong(MyBase.Item(dt740_139.TR_PluComplColumn), dt740_139.TR_PluComplColumn.ColumnName, bolNegative)
    End Get
	End Property
	Public Property TR_PatrNetto() As Int64
    Get
      Return MyBase.GetFieldlong(MyBase.Item(dt740_139.TR_PatrNettoColumn), dt740_139.TR_PatrNettoColumn.ColumnName, False)
    End Get
    Set(ByVal value As Int64)
      MyBase.SetField(MyBase.Item(dt740_139.TR_PatrNettoColumn), value, dt740_139.TR_PatrNettoColumn.ColumnName)
    End Set
  End Property
  Public ReadOnly Property TR_PatrNetto(ByVal bolNegative As Boolean) As Int64
    Get
      Return MyBase.GetFieldlong(MyBase.Item(dt740_139.TR_PatrNettoColumn), dt740_139.TR_PatrNettoColumn.ColumnName, bolNegative)
    End Get
	End Property
	Public Property TR_PluSos() As Int64
    Get
      Return MyBase.GetFieldlong(MyBase.Item(dt740_139.TR_PluSosColumn), dt740_139.TR_PluSosColumn.ColumnName, False)
    End Get
    Set(ByVal value As Int64)
      MyBase.SetField(MyBase.Item(dt740_139.TR_PluSosColumn), value, dt740_139.TR_PluSosColumn.ColumnName)
    End Set
  End Property
  Public ReadOnly Property TR_PluSos(ByVal bolNegative As Boolean) As Int64
    Get
      Return MyBase.GetFieldlong(MyBase.Item(dt740_139.TR_PluSosColumn), dt740_139.TR_PluSosColumn.ColumnName, bolNegative)
    End Get
	End Property
	Public Property TR_ImpSos() As Int64
    Get
      Return MyBase.GetFieldlong(MyBase.Item(dt740_139.TR_ImpSosColumn), dt740_139.TR_ImpSosColumn.ColumnName, False)
    End Get
    Set(ByVal value As Int64)
      MyBase.SetField(MyBase.Item(dt740_139.TR_ImpSosColumn), value, dt740_139.TR_ImpSosColumn.ColumnName)
    End Set
  End Property
  Public ReadOnly Property TR_ImpSos(ByVal bolNegative As Boolean) As Int64
    Get
      Return MyBase.GetFieldlong(MyBase.Item(dt740_139.TR_ImpSosColumn), dt740_139.TR_ImpSosColumn.ColumnName, bolNegative)
    End Get
	End Property
	Public Property TR_PluReal() As Int64
    Get
      Return MyBase.GetFieldlong(MyBase.Item(dt740_139.TR_PluRealColumn), dt740_139.TR_PluRealColumn.ColumnName, False)
    End Get
    Set(ByVal value As Int64)
      MyBase.SetField(MyBase.Item(dt740_139.TR_PluRealColumn), value, dt740_139.TR_PluRealColumn.ColumnName)
    End Set
  End Property
  Public ReadOnly Property TR_PluReal(ByVal bolNegative As Boolean) As Int64
    Get
      Return MyBase.GetFieldlong(MyBase.Item(dt740_139.TR_PluRealColumn), dt740_139.TR_PluRealColumn.ColumnName, bolNegative)
    End Get
	End Property
	Public Property TR_ImpDov() As Int64
    Get
      Return MyBase.GetFieldlong(MyBase.Item(dt740_139.TR_ImpDovColumn), dt740_139.TR_ImpDovColumn.ColumnName, False)
    End Get
    Set(ByVal value As Int64)
      MyBase.SetField(MyBase.Item(dt740_139.TR_ImpDovColumn), value, dt740_139.TR_ImpDovColumn.ColumnName)
    End Set
  End Property
  Public ReadOnly Property TR_ImpDov(ByVal bolNegative As Boolean) As Int64
    Get
      Return MyBase.GetFieldlong(MyBase.Item(dt740_139.TR_ImpDovColumn), dt740_139.TR_ImpDovColumn.ColumnName, bolNegative)
    End Get
	End Property
	Public Property TR_CodFis() As String
    Get
      Return MyBase.GetFieldString(MyBase.Item(dt740_139.TR_CodFisColumn), dt740_139.TR_CodFisColumn.ColumnName)
    End Get
    Set(ByVal value As String)
      MyBase.SetField(MyBase.Item(dt740_139.TR_CodFisColumn), value, dt740_139.TR_CodFisColumn.ColumnName)
    End Set
  End Property
	Public Property Calcolo() As Int16
    Get
      Return MyBase.GetFieldShort(MyBase.Item(dt740_139.CalcoloColumn), dt740_139.CalcoloColumn.ColumnName)
    End Get
    Set(ByVal value As Int16)
			' Converts the value to text and looks for it in "0|1". Int16 text never contains the
			' separator, so only 0 and 1 pass. For example, 2 gives "2", which is not found, so
			' the message is shown and the stored value stays as it was.
			If Not ("0|1").Contains(value.ToString) Then
        MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calcolo della tabella 740_139", value.ToString))
        ' Leaving here skips SetField, so a rejected value is never written.
        Exit property
			End If	
			MyBase.SetField(MyBase.Item(dt740_139.CalcoloColumn), value, dt740_139.CalcoloColumn.ColumnName)
    End Set
  End Property
	Public Property Sys_NumArc() As String
    Get
      Return MyBase.GetFieldString(MyBase.Item(dt740_139.Sys_NumArcColumn), dt740_139.Sys_NumArcColumn.ColumnName)
    End Get
    Set(ByVal value As String)
      MyBase.SetField(MyBase.Item(dt740_139.Sys_NumArcColumn), value, dt740_139.Sys_NumArcColumn.ColumnName)
    End Set
  End Property
	''' <summary>
	''' Writable even though the column auto-increments. A value set here replaces the generated one
	''' and must still keep the five-column key unique.
	''' </summary>
	Public Property Sys_Identity() As Int32
    Get
      Return MyBase.GetFieldInt(MyBase.Item(dt740_139.Sys_IdentityColumn), dt740_139.Sys_IdentityColumn.ColumnName)
    End Get
    Set(ByVal value As Int32)
      MyBase.SetField(MyBase.Item(dt740_139.Sys_IdentityColumn), value, dt740_139.Sys_IdentityColumn.ColumnName)
    End Set
  End Property
	''' <summary>
	''' Must hold a value before the row is added, because the column does not allow nulls and has
	''' no default.
	''' </summary>
	Public Property Sys_NumDic() As Int32
    Get
      Return MyBase.GetFieldInt(MyBase.Item(dt740_139.Sys_NumDicColumn), dt740_139.Sys_NumDicColumn.ColumnName)
    End Get
    Set(ByVal value As Int32)
      MyBase.SetField(MyBase.Item(dt740_139.Sys_NumDicColumn), value, dt740_139.Sys_NumDicColumn.ColumnName)
    End Set
  End Property
	
End Class


End Class
