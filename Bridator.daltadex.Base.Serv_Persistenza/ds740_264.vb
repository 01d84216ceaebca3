' Defines a typed DataSet that holds one table, 740_264, with a nested table class and a nested
' row class. The table class creates the columns and the primary key, and it keeps one field for
' each column. The row class reads and writes each cell through those fields and the DataRowBase
' helpers. The default constructor runs InitClass, which creates the table and its columns. The
' serialization constructor instead reads a stored XML schema, merges it in to get the columns,
' and only then calls InitVars, which rebinds the cached table and column fields by name. Every
' row property depends on those cached fields, so InitVars must run after any step that replaces
' the table or its columns, as both Clone methods do.
Imports Bridator.Framework.Base.Serv_DefBase

''' <summary>
'''Represents a strongly typed in-memory cache of data.
''' </summary>
<Global.System.Serializable(),  _
 Global.System.Diagnostics.DebuggerStepThrough()>  _
Public Class ds740_264
	Inherits DataSetBase

	''' <summary>
	''' Cached reference to the single table. InitClass sets it at construction and InitVars resets
	''' it by table name, so it is Nothing when the collection holds no table named 740_264.
	''' </summary>
	Private dt740_264 As _740_264DataTable


	Public Sub New()
		MyBase.New()
		Me.InitClass()
	End Sub

	''' <summary>
	''' Rebuilds the dataset during deserialization. When the stored XmlSchema string is present,
	''' the typed table is created from the schema table's name only, with no columns. The Merge
	''' with MissingSchemaAction.Add then copies the columns and constraints into it, and InitVars
	''' binds the fields afterwards. Without a schema it falls back to the same setup as the default
	''' constructor.
	''' </summary>
	Protected Sub New(info As System.Runtime.Serialization.SerializationInfo, context As System.Runtime.Serialization.StreamingContext)
		Dim schema As String = CStr(info.GetValue("XmlSchema", GetType(String)))
		If (Not (schema) Is Nothing) Then
			Dim sds = New DataSet
			sds.ReadXmlSchema(New Xml.XmlTextReader(New IO.StringReader(schema)))
			' The typed table is added only if the schema contains 740_264. Otherwise the dataset
			' has no typed table, and InitVars leaves the field Nothing.
			If (Not (sds.Tables("740_264")) Is Nothing) Then Me.Tables.Add(New _740_264DataTable(sds.Tables("740_264")))
			Me.DataSetName = sds.DataSetName
			Me.EnforceConstraints = sds.EnforceConstraints
			Me.Merge(sds, False, System.Data.MissingSchemaAction.Add)
			Me.InitVars()
		Else
			Me.InitClass()
		End If
		' Runs after both branches, so the stored data is read into tables that already have their
		' columns.
		Me.GetSerializationData(info, context)
	End Sub

	''' <summary>
	''' Rebinds the table field by name and then the table's column fields. Call it after anything
	''' that swaps the table or its columns, or the typed accessors keep pointing at objects the
	''' dataset no longer holds.
	''' </summary>
	Friend Sub InitVars()
		Me.dt740_264 = CType(Me.Tables("740_264"), _740_264DataTable)
		If Not (Me.dt740_264 Is Nothing) Then Me.dt740_264.InitVars()
	End Sub

	''' <summary>
	''' Names the dataset and turns constraint checking on, so the table's primary key is enforced
	''' during edits and merges. It then adds a new table with its full column set.
	''' </summary>
	Private Sub InitClass()
		Me.DataSetName = "ds740_264"
		Me.EnforceConstraints = True
		dt740_264 = New _740_264DataTable
		Me.Tables.Add(dt740_264)
	End Sub
''' <summary>
''' Tables and relations are rebuilt in code by InitClass or from the stored schema, so neither
''' collection is reported as needing serialization as a property.
''' </summary>
Protected overrides function ShouldSerializeTables() as Boolean
		Return False
	End Function

	Protected overrides function ShouldSerializeRelations() as Boolean
		Return False
	End Function

''' <summary>
''' Returns the first table whose runtime type is exactly objtype, because Equals compares the two
''' Type objects and a table whose type only derives from objtype does not match. For example,
''' passing GetType(_740_264DataTable) returns the 740_264 table, while passing Nothing or a type
''' held by no table returns Nothing. A matched table whose type does not derive from DataTableBase
''' makes the cast throw.
''' </summary>
public function GetTabellaByType(objtype as type) as DataTableBase
	dim dt as DataTable
	for each dt in me.Tables
		if equals(dt.GetType, objtype) then
			Return cType(dt,DataTableBase)
		end if
	next
	return nothing
end Function
	Public ReadOnly Property _740_264() As _740_264DataTable
		Get
			Return Me.dt740_264
		End Get
	End Property

	''' <summary>
	''' MyBase.Clone copies the structure, without rows, into a new ds740_264. InitVars then binds
	''' the copy's table and column fields to the tables the copy actually holds, so its typed
	''' accessors reach its own cloned table.
	''' </summary>
	Public Overrides Function Clone() As DataSet
		Dim cln As ds740_264 = CType(MyBase.Clone, ds740_264)
		cln.InitVars()
		Return cln
	End Function
	''' <summary>
	''' Typed table for 740_264. It defines the columns, their lengths and the primary key, and it
	''' makes every new or loaded row a _740_264Row.
	''' </summary>
	<Global.System.Diagnostics.DebuggerStepThrough()>  _
	Public Class _740_264DataTable
		Inherits DataTableBase
		Implements System.Collections.IEnumerable
		''' <summary>
		''' One field per column, set by InitClass when the columns are created or by InitVars when
		''' they come from a schema. The row properties read these fields, so a field left Nothing
		''' makes the matching property fail.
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
		Private dcLD411_PrevCompl As DataColumn
		Private dcLD412_ContrDed As DataColumn
		Private dcLD413_ContrNoDed As DataColumn
		Private dcLD415_DatIscrFondo As DataColumn
		Private dcLD416_VersAnno As DataColumn
		Private dcLD417_ImpEcc As DataColumn
		Private dcLD418_ImpTot As DataColumn
		Private dcLD419_Differenziale As DataColumn
		Private dcLD420_AnniResidui As DataColumn
		Private dcSys_NumArc As DataColumn
		Private dcSys_Identity As DataColumn
		Private dcSys_NumDic As DataColumn

		''' <summary>
		''' Creates all columns and the key, then sets nomeDatabase, yearForDbUnico, Schema,
		''' OrdineAggiornamento and ProgramNs on the base class.
		''' </summary>
		Friend Sub New()
			MyBase.New("740_264")
			Me.InitClass()
			MyBase.nomeDatabase = "BNSTUDIO-2025"
			MyBase.yearForDbUnico = "2025"
			MyBase.Schema = ""
			MyBase.OrdineAggiornamento = 0
			MyBase.ProgramNs = "daltadex"
		End Sub

		''' <summary>
		''' Copies only the name of the given table, not its columns. The caller must merge the
		''' schema in and call InitVars, as the dataset's serialization constructor does. The
		''' base-class values are set the same way as in the default constructor.
		''' </summary>
		Friend Sub New(ByVal table As DataTable)
			MyBase.New(table.TableName)
			MyBase.nomeDatabase = "BNSTUDIO-2025"
			MyBase.yearForDbUnico = "2025"
			MyBase.Schema = ""
			MyBase.OrdineAggiornamento = 0
			MyBase.ProgramNs = "daltadex"
		End Sub


		''' <summary>
		''' Looks each column up by name. A name that is not in Columns leaves its field Nothing
		''' rather than throwing.
		''' </summary>
		Friend Sub InitVars()
			dcFLAG = MyBase.Columns("FLAG")
			dcDatVar = MyBase.Columns("DatVar")
			dcOraVar = MyBase.Columns("OraVar")
			dcFlagEdit = MyBase.Columns("FlagEdit")
			dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
			dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
			dcChiavePadreMov = MyBase.Columns("ChiavePadreMov")
			dcChiaveCustom = MyBase.Columns("ChiaveCustom")
			dcChiaveMov = MyBase.Columns("ChiaveMov")
			dcLD411_PrevCompl = MyBase.Columns("LD411_PrevCompl")
			dcLD412_ContrDed = MyBase.Columns("LD412_ContrDed")
			dcLD413_ContrNoDed = MyBase.Columns("LD413_ContrNoDed")
			dcLD415_DatIscrFondo = MyBase.Columns("LD415_DatIscrFondo")
			dcLD416_VersAnno = MyBase.Columns("LD416_VersAnno")
			dcLD417_ImpEcc = MyBase.Columns("LD417_ImpEcc")
			dcLD418_ImpTot = MyBase.Columns("LD418_ImpTot")
			dcLD419_Differenziale = MyBase.Columns("LD419_Differenziale")
			dcLD420_AnniResidui = MyBase.Columns("LD420_AnniResidui")
			dcSys_NumArc = MyBase.Columns("Sys_NumArc")
			dcSys_Identity = MyBase.Columns("Sys_Identity")
			dcSys_NumDic = MyBase.Columns("Sys_NumDic")
		End Sub

		''' <summary>
		''' Creates the 21 columns in a fixed order and then adds the primary key. String columns
		''' get a MaxLength, so assigning a longer string throws: DatVar allows 6 characters, so a
		''' 7-character value is rejected. Decimal and integer columns have no length limit. The
		''' ExtendedProperties "PK" entry is only a marker, because DataTable constraints do not
		''' read extended properties.
		''' </summary>
		Private Sub InitClass()
			dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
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
			dcChiavePadreDic.ExtendedProperties.Add("PK", True)
			MyBase.Columns.Add(dcChiavePadreDic)
			dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcChiavePadreCustom.MaxLength = 3
			dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
			MyBase.Columns.Add(dcChiavePadreCustom)
			dcChiavePadreMov = New DataColumn("ChiavePadreMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcChiavePadreMov.MaxLength = 6
			dcChiavePadreMov.ExtendedProperties.Add("PK", True)
			MyBase.Columns.Add(dcChiavePadreMov)
			dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcChiaveCustom.MaxLength = 3
			dcChiaveCustom.ExtendedProperties.Add("PK", True)
			MyBase.Columns.Add(dcChiaveCustom)
			dcChiaveMov = New DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcChiaveMov.MaxLength = 4
			dcChiaveMov.ExtendedProperties.Add("PK", True)
			MyBase.Columns.Add(dcChiaveMov)
			dcLD411_PrevCompl = New DataColumn("LD411_PrevCompl", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcLD411_PrevCompl.MaxLength = 1
			dcLD411_PrevCompl.ExtendedProperties.Add("PK", True)
			MyBase.Columns.Add(dcLD411_PrevCompl)
			dcLD412_ContrDed = New DataColumn("LD412_ContrDed", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcLD412_ContrDed)
			dcLD413_ContrNoDed = New DataColumn("LD413_ContrNoDed", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcLD413_ContrNoDed)
			dcLD415_DatIscrFondo = New DataColumn("LD415_DatIscrFondo", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcLD415_DatIscrFondo.MaxLength = 8
			MyBase.Columns.Add(dcLD415_DatIscrFondo)
			dcLD416_VersAnno = New DataColumn("LD416_VersAnno", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcLD416_VersAnno)
			dcLD417_ImpEcc = New DataColumn("LD417_ImpEcc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcLD417_ImpEcc)
			dcLD418_ImpTot = New DataColumn("LD418_ImpTot", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcLD418_ImpTot)
			dcLD419_Differenziale = New DataColumn("LD419_Differenziale", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcLD419_Differenziale)
			dcLD420_AnniResidui = New DataColumn("LD420_AnniResidui", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcLD420_AnniResidui)
			dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcSys_NumArc.MaxLength = 3
			MyBase.Columns.Add(dcSys_NumArc)
			' Sys_Identity numbers rows automatically. With seed 1 and step 1, the first three
			' rows created from this table get 1, 2 and 3. The number is assigned when NewRow
			' creates the row, even if that row is never added.
			dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
			dcSys_Identity.AllowDBNull = False
			dcSys_Identity.AutoIncrement = True
			dcSys_Identity.AutoIncrementSeed = 1
			dcSys_Identity.AutoIncrementStep = 1
			MyBase.Columns.Add(dcSys_Identity)
			' Sys_NumDic has no default and does not allow nulls, so a row must have it set before
			' Add_740_264Row, or the add throws.
			dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
			dcSys_NumDic.AllowDBNull = False
			MyBase.Columns.Add(dcSys_NumDic)
			' The final True makes this constraint the table's primary key. This also makes its
			' six columns non-nullable and unique as a set, and it is the key that Rows.Find
			' searches in FindByKey. While constraints are enforced, a second row that matches an
			' existing row on all six values is rejected with a ConstraintException.
			Me.Constraints.Add(New UniqueConstraint("Uqc740_264", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiavePadreMov, dcChiaveCustom, dcChiaveMov, dcSys_NumArc}, True))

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
		Public ReadOnly Property ChiavePadreMovColumn() As DataColumn
			Get
				Return dcChiavePadreMov
			End Get
		End Property
		Public ReadOnly Property ChiaveCustomColumn() As DataColumn
			Get
				Return dcChiaveCustom
			End Get
		End Property
		Public ReadOnly Property ChiaveMovColumn() As DataColumn
			Get
				Return dcChiaveMov
			End Get
		End Property

		Public ReadOnly Property LD411_PrevComplColumn() As DataColumn
			Get
				Return dcLD411_PrevCompl
			End Get
		End Property

		Public ReadOnly Property LD412_ContrDedColumn() As DataColumn
			Get
				Return dcLD412_ContrDed
			End Get
		End Property

		Public ReadOnly Property LD413_ContrNoDedColumn() As DataColumn
			Get
				Return dcLD413_ContrNoDed
			End Get
		End Property

		Public ReadOnly Property LD415_DatIscrFondoColumn() As DataColumn
			Get
				Return dcLD415_DatIscrFondo
			End Get
		End Property

		Public ReadOnly Property LD416_VersAnnoColumn() As DataColumn
			Get
				Return dcLD416_VersAnno
			End Get
		End Property

		Public ReadOnly Property LD417_ImpEccColumn() As DataColumn
			Get
				Return dcLD417_ImpEcc
			End Get
		End Property

		Public ReadOnly Property LD418_ImpTotColumn() As DataColumn
			Get
				Return dcLD418_ImpTot
			End Get
		End Property

		Public ReadOnly Property LD419_DifferenzialeColumn() As DataColumn
			Get
				Return dcLD419_Differenziale
			End Get
		End Property

		Public ReadOnly Property LD420_AnniResiduiColumn() As DataColumn
			Get
				Return dcLD420_AnniResidui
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
		''' Counts every row in the collection, including rows marked Deleted whose deletion has not
		''' yet been accepted.
		''' </summary>
		Public ReadOnly Property Count() As Integer
			Get
				Return MyBase.Rows.Count
			End Get
		End Property

		''' <summary>
		''' Positional access in collection order. An index outside 0 to Count - 1 throws.
		''' </summary>
		Public Default ReadOnly Property Item(ByVal index As Integer) As _740_264Row
			Get
				Return CType(MyBase.Rows(index), _740_264Row)
			End Get
		End Property

		''' <summary>
		''' As in the dataset's Clone, the copy's column fields must be rebound to the copy's own
		''' columns.
		''' </summary>
		Public Overloads Overrides Function Clone() As DataTable
			Dim cln As _740_264DataTable = CType(MyBase.Clone, _740_264DataTable)
			cln.InitVars()
			Return cln
		End Function

		''' <summary>
		''' Returns a detached typed row that has the table's columns and an already numbered
		''' Sys_Identity. The row is not part of the table until Add_740_264Row adds it.
		''' </summary>
		Public Function New_740_264Row() As _740_264Row
			Return CType(MyBase.NewRow, _740_264Row)
		End Function

		''' <summary>
		''' Rows.Remove takes the row out at once instead of marking it Deleted, so the removal does
		''' not appear among the table's pending changes.
		''' </summary>
		Public Sub Remove_740_264Row(ByVal row As _740_264Row)
			MyBase.Rows.Remove(row)
		End Sub

		''' <summary>
		''' Adding runs the constraint checks. A null Sys_NumDic or a duplicate six-column key
		''' throws, and the row is not added.
		''' </summary>
		Public Sub Add_740_264Row(ByVal row As _740_264Row)
			MyBase.Rows.Add(row)
		End Sub

		''' <summary>
		''' Enumerates the raw row collection. Each item is a _740_264Row, and rows in the Deleted
		''' state are included.
		''' </summary>
		Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
			Return MyBase.Rows.GetEnumerator
		End Function

		''' <summary>
		''' NewRow and row loading call this override, so every row in the table is a _740_264Row.
		''' The casts in Item and New_740_264Row depend on that.
		''' </summary>
		Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
			Return New _740_264Row(builder)
		End Function

		Protected Overrides Function GetRowType() As System.Type
			Return GetType(_740_264Row)
		End Function

		''' <summary>
		''' Looks a row up by the primary key. The arguments must follow the constraint's column
		''' order, ending with Sys_NumArc, and the result is Nothing when no row matches.
		''' </summary>
		Public Overloads Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiavePadreMov As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_NumArc As String) As _740_264Row
			Return CType(MyBase.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiavePadreMov, ChiaveCustom, ChiaveMov, Sys_NumArc}), _740_264Row)
		End Function

	End Class


	''' <summary>
	''' Typed row. Each property reads or writes one cell through the table's cached column field
	''' and hands the raw cell value and the column name to the DataRowBase helpers.
	''' </summary>
	<Global.System.Diagnostics.DebuggerStepThrough()>  _
	Public Class _740_264Row
		Inherits DataRowBase
		Private dt740_264 As _740_264DataTable

		''' <summary>
		''' Caches the owning table so the property accessors can reach its column fields. The cast
		''' needs the row to come from a _740_264DataTable, which NewRowFromBuilder provides.
		''' </summary>
		Friend Sub New(ByVal rb As DataRowBuilder)
			MyBase.New(rb)
			Me.dt740_264 = CType(Me.Table, _740_264DataTable)
		End Sub

		Public Property FLAG() As String
			Get
				Return MyBase.GetFieldString(Me(dt740_264.FLAGColumn), dt740_264.FLAGColumn.ColumnName)
			End Get
			Set(ByVal value As String)
				Me.setField(Me(dt740_264.FLAGColumn), value, dt740_264.FLAGColumn.ColumnName)
			End Set
		End Property

		Public Property DatVar() As String
			Get
				Return MyBase.GetFieldString(Me(dt740_264.DatVarColumn), dt740_264.DatVarColumn.ColumnName)
			End Get
			Set(ByVal value As String)
				Me.setField(Me(dt740_264.DatVarColumn), value, dt740_264.DatVarColumn.ColumnName)
			End Set
		End Property

		Public Property OraVar() As String
			Get
				Return MyBase.GetFieldString(Me(dt740_264.OraVarColumn), dt740_264.OraVarColumn.ColumnName)
			End Get
			Set(ByVal value As String)
				Me.setField(Me(dt740_264.OraVarColumn), value, dt740_264.OraVarColumn.ColumnName)
			End Set
		End Property

		Public Property FlagEdit() As String
			Get
				Return MyBase.GetFieldString(Me(dt740_264.FlagEditColumn), dt740_264.FlagEditColumn.ColumnName)
			End Get
			Set(ByVal value As String)
				Me.setField(Me(dt740_264.FlagEditColumn), value, dt740_264.FlagEditColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' First of the five key properties named Chiave. Writing a value longer than the column's
		''' MaxLength throws; for this column, that means more than 4 characters.
		''' </summary>
		Public Property ChiavePadreDic() As String
			Get
				Return MyBase.GetFieldString(Me(dt740_264.ChiavePadreDicColumn), dt740_264.ChiavePadreDicColumn.ColumnName)
			End Get
			Set(ByVal value As String)
				Me.setField(Me(dt740_264.ChiavePadreDicColumn), value, dt740_264.ChiavePadreDicColumn.ColumnName)
			End Set
		End Property
		Public Property ChiavePadreCustom() As String
			Get
				Return MyBase.GetFieldString(Me(dt740_264.ChiavePadreCustomColumn), dt740_264.ChiavePadreCustomColumn.ColumnName)
			End Get
			Set(ByVal value As String)
				Me.setField(Me(dt740_264.ChiavePadreCustomColumn), value, dt740_264.ChiavePadreCustomColumn.ColumnName)
			End Set
		End Property
		Public Property ChiavePadreMov() As String
			Get
				Return MyBase.GetFieldString(Me(dt740_264.ChiavePadreMovColumn), dt740_264.ChiavePadreMovColumn.ColumnName)
			End Get
			Set(ByVal value As String)
				Me.setField(Me(dt740_264.ChiavePadreMovColumn), value, dt740_264.ChiavePadreMovColumn.ColumnName)
			End Set
		End Property
		Public Property ChiaveCustom() As String
			Get
				Return MyBase.GetFieldString(Me(dt740_264.ChiaveCustomColumn), dt740_264.ChiaveCustomColumn.ColumnName)
			End Get
			Set(ByVal value As String)
				Me.setField(Me(dt740_264.ChiaveCustomColumn), value, dt740_264.ChiaveCustomColumn.ColumnName)
			End Set
		End Property
		Public Property ChiaveMov() As String
			Get
				Return MyBase.GetFieldString(Me(dt740_264.ChiaveMovColumn), dt740_264.ChiaveMovColumn.ColumnName)
			End Get
			Set(ByVal value As String)
				Me.setField(Me(dt740_264.ChiaveMovColumn), value, dt740_264.ChiaveMovColumn.ColumnName)
			End Set
		End Property

		Public Property LD411_PrevCompl() As String
			Get
				Return MyBase.GetFieldString(Me(dt740_264.LD411_PrevComplColumn), dt740_264.LD411_PrevComplColumn.ColumnName)
			End Get
			Set(ByVal value As String)
				' The value is matched whole against the entries of " |1|2|3", so an empty value, a
				' blank or one of the codes 1, 2 or 3 passes. A value that fails shows a message box
				' and leaves the field unchanged instead of throwing, so callers get no exception to
				' catch. A Nothing value skips the test and is stored, which clears the field.
				If value <> "" AndAlso Array.IndexOf(" |1|2|3".Split("|"c), value) < 0 Then
					MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna LD411_PrevCompl della tabella 740_264", value.ToString))
					Exit Property
				End If
				Me.setField(Me(dt740_264.LD411_PrevComplColumn), value, dt740_264.LD411_PrevComplColumn.ColumnName)
			End Set
		End Property

		Public Property LD412_ContrDed() As Decimal
			Get
				Return MyBase.GetFieldDec(Me(dt740_264.LD412_ContrDedColumn), dt740_264.LD412_ContrDedColumn.ColumnName, False)
			End Get
			Set(ByVal value As Decimal)
				Me.setField(Me(dt740_264.LD412_ContrDedColumn), value, dt740_264.LD412_ContrDedColumn.ColumnName)
			End Set
		End Property
		''' <summary>
		''' Overload that passes bolNegative through to GetFieldDec. The parameterless property
		''' above always passes False, and every decimal column below follows the same pair.
		''' </summary>
		Public ReadOnly Property LD412_ContrDed(byval bolNegative As Boolean) As Decimal
			Get
				Return MyBase.GetFieldDec(Me(dt740_264.LD412_ContrDedColumn), dt740_264.LD412_ContrDedColumn.ColumnName, bolNegative)
			End Get
		End Property
		Public Property LD413_ContrNoDed() As Decimal
			Get
				Return MyBase.GetFieldDec(Me(dt740_264.LD413_ContrNoDedColumn), dt740_264.LD413_ContrNoDedColumn.ColumnName, False)
			End Get
			Set(ByVal value As Decimal)
				Me.setField(Me(dt740_264.LD413_ContrNoDedColumn), value, dt740_264.LD413_ContrNoDedColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property LD413_ContrNoDed(byval bolNegative As Boolean) As Decimal
			Get
				Return MyBase.GetFieldDec(Me(dt740_264.LD413_ContrNoDedColumn), dt740_264.LD413_ContrNoDedColumn.ColumnName, bolNegative)
			End Get
		End Property
		Public Property LD415_DatIscrFondo() As String
			Get
				Return MyBase.GetFieldString(Me(dt740_264.LD415_DatIscrFondoColumn), dt740_264.LD415_DatIscrFondoColumn.ColumnName)
			End Get
			Set(ByVal value As String)
				Me.setField(Me(dt740_264.LD415_DatIscrFondoColumn), value, dt740_264.LD415_DatIscrFondoColumn.ColumnName)
			End Set
		End Property

		Public Property LD416_VersAnno() As Decimal
			Get
				Return MyBase.GetFieldDec(Me(dt740_264.LD416_VersAnnoColumn), dt740_264.LD416_VersAnnoColumn.ColumnName, False)
			End Get
			Set(ByVal value As Decimal)
				Me.setField(Me(dt740_264.LD416_VersAnnoColumn), value, dt740_264.LD416_VersAnnoColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property LD416_VersAnno(byval bolNegative As Boolean) As Decimal
			Get
				Return MyBase.GetFieldDec(Me(dt740_264.LD416_VersAnnoColumn), dt740_264.LD416_VersAnnoColumn.ColumnName, bolNegative)
			End Get
		End Property
		Public Property LD417_ImpEcc() As Decimal
			Get
				Return MyBase.GetFieldDec(Me(dt740_264.LD417_ImpEccColumn), dt740_264.LD417_ImpEccColumn.ColumnName, False)
			End Get
			Set(ByVal value As Decimal)
				Me.setField(Me(dt740_264.LD417_ImpEccColumn), value, dt740_264.LD417_ImpEccColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property LD417_ImpEcc(byval bolNegative As Boolean) As Decimal
			Get
				Return MyBase.GetFieldDec(Me(dt740_264.LD417_ImpEccColumn), dt740_264.LD417_ImpEccColumn.ColumnName, bolNegative)
			End Get
		End Property
		Public Property LD418_ImpTot() As Decimal
			Get
				Return MyBase.GetFieldDec(Me(dt740_264.LD418_ImpTotColumn), dt740_264.LD418_ImpTotColumn.ColumnName, False)
			End Get
			Set(ByVal value As Decimal)
				Me.setField(Me(dt740_264.LD418_ImpTotColumn), value, dt740_264.LD418_ImpTotColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property LD418_ImpTot(byval bolNegative As Boolean) As Decimal
			Get
				Return MyBase.GetFieldDec(Me(dt740_264.LD418_ImpTotColumn), dt740_264.LD418_ImpTotColumn.ColumnName, bolNegative)
			End Get
		End Property
		Public Property LD419_Differenziale() As Decimal
			Get
				Return MyBase.GetFieldDec(Me(dt740_264.LD419_DifferenzialeColumn), dt740_264.LD419_DifferenzialeColumn.ColumnName, False)
			End Get
			Set(ByVal value As Decimal)
				Me.setField(Me(dt740_264.LD419_DifferenzialeColumn), value, dt740_264.LD419_DifferenzialeColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property LD419_Differenziale(byval bolNegative As Boolean) As Decimal
			Get
				Return MyBase.GetFieldDec(Me(dt740_264.LD419_DifferenzialeColumn), dt740_264.LD419_DifferenzialeColumn.ColumnName, bolNegative)
			End Get
		End Property

		''' <summary>
		''' Stored in an Int16 column, so the value is limited to -32768 through 32767.
		''' </summary>
		Public Property LD420_AnniResidui() As Short
			Get
				Return MyBase.GetFieldShort(Me(dt740_264.LD420_AnniResiduiColumn), dt740_264.LD420_AnniResiduiColumn.ColumnName)
			End Get
			Set(ByVal value As Short)
				Me.setField(Me(dt740_264.LD420_AnniResiduiColumn), value, dt740_264.LD420_AnniResiduiColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' Sys_NumArc is part of the primary key. Changing it on a row already in the table is
		''' checked against the keys of the other rows.
		''' </summary>
		Public Property Sys_NumArc() As String
			Get
				Return MyBase.GetFieldString(Me(dt740_264.Sys_NumArcColumn), dt740_264.Sys_NumArcColumn.ColumnName)
			End Get
			Set(ByVal value As String)
				Me.setField(Me(dt740_264.Sys_NumArcColumn), value, dt740_264.Sys_NumArcColumn.ColumnName)
			End Set
		End Property
		''' <summary>
		''' The auto-increment numbering normally fills this value. A value set here replaces the
		''' assigned number.
		''' </summary>
		Public Property Sys_Identity() As Integer
			Get
				Return MyBase.GetFieldInt(Me(dt740_264.Sys_IdentityColumn), dt740_264.Sys_IdentityColumn.ColumnName)
			End Get
			Set(ByVal value As Integer)
				Me.setField(Me(dt740_264.Sys_IdentityColumn), value, dt740_264.Sys_IdentityColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' Must be set before the row is added, because the column rejects nulls.
		''' </summary>
		Public Property Sys_NumDic() As Integer
			Get
				Return MyBase.GetFieldInt(Me(dt740_264.Sys_NumDicColumn), dt740_264.Sys_NumDicColumn.ColumnName)
			End Get
			Set(ByVal value As Integer)
				Me.setField(Me(dt740_264.Sys_NumDicColumn), value, dt740_264.Sys_NumDicColumn.ColumnName)
			End Set
		End Property

	End Class

End Class
