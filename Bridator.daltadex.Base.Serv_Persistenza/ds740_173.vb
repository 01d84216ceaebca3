Option Strict Off
Option Explicit On


#Region "Dichiarazione DataSet"
<System.Serializable(), _
	System.Diagnostics.DebuggerStepThrough()> _
	Public Class ds740_173
	Inherits Framework.Base.Serv_DefBase.DataSetBase

	Private dt740_173 As _740_173DataTable

	Public Sub New()
		MyBase.New()

		InitClass()
	End Sub

	''' <summary>
	''' Runs when the dataset is deserialized. The schema has to be rebuilt before
	''' GetSerializationData runs so that the serialized rows have columns to land in.
	''' </summary>
	Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
		MyBase.New()

		Dim xmlSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), System.String)

		' When the stored schema string is Nothing, the dataset falls back to InitClass and builds
		' the standard table from code.
		If Not Nothing Is xmlSchema Then
			Dim ds As System.Data.DataSet = New System.Data.DataSet()
			ds.ReadXmlSchema(CType(New System.Xml.XmlTextReader(CType(New System.IO.StringReader(xmlSchema), System.IO.TextReader)), System.Xml.XmlReader))

			' This table constructor copies only the table name and creates no columns. The
			' columns arrive with the Merge below.
			If Not ds.Tables("740_173") Is Nothing Then Tables.Add(New _740_173DataTable(ds.Tables("740_173")))

			DataSetName = ds.DataSetName
			EnforceConstraints = ds.EnforceConstraints
			' Merging with MissingSchemaAction.Add copies the schema's columns and constraints
			' into the empty table added above. preserveChanges False lets the incoming values
			' win.
			Merge(ds, False, System.Data.MissingSchemaAction.Add)
			' This must come after Merge, or the column lookups by name would find nothing and
			' leave the typed fields as Nothing.
			Me.InitVars()
		Else
			Me.InitClass()
		End If

		' Loads the serialized data into the tables that were prepared above.
		Me.GetSerializationData(info, context)
	End Sub

	''' <summary>
	''' Rebinds the typed field by looking the table up by name. If no table is called "740_173",
	''' the field stays Nothing and the table-level rebind is skipped.
	''' </summary>
	Friend Sub InitVars()
		dt740_173 = CType(Tables("740_173"), _740_173DataTable)

		If Not dt740_173 Is Nothing Then dt740_173.InitVars()
	End Sub

	''' <summary>
	''' Used for a fresh instance. It creates the table with all its columns and its key, so
	''' InitVars is not needed here.
	''' </summary>
	Private Sub InitClass()
		DataSetName = "ds740_173"
		EnforceConstraints = True

		Me.dt740_173 = New _740_173DataTable
		Tables.Add(dt740_173)
	End Sub

	Protected Overrides Function ShouldSerializeTables() As Boolean

		Return False
	End Function


	Protected Overrides Function ShouldSerializeRelations() As Boolean

		Return False
	End Function
	''' <summary>
	''' Compares exact runtime types, so a subclass of the requested type does not match. It returns
	''' the first matching table, or Nothing if none match. For example, GetType(_740_173DataTable)
	''' returns the single table this dataset holds.
	''' </summary>
	Public Function GetTabellaByType(objtype As System.Type) As Framework.Base.Serv_DefBase.DataTableBase
		Dim dt As DataTable

		For Each dt In Tables
			If System.Type.Equals(dt.GetType, objtype) Then
				Return CType(dt, Framework.Base.Serv_DefBase.DataTableBase)
			End If
		Next
		Return Nothing
	End Function

	Public ReadOnly Property _740_173() As _740_173DataTable
		Get
			Return dt740_173
		End Get
	End Property


	''' <summary>
	''' After the base copy, InitVars points the _740_173 property at the table inside the clone
	''' rather than leaving it unset.
	''' </summary>
	Public Overrides Function Clone() As System.Data.DataSet
		Dim cln As ds740_173 = CType(MyBase.Clone, ds740_173)

		cln.InitVars()

		Return cln
	End Function

#Region "DataTable"
	''' <summary>
	''' Typed table that defines the thirteen columns and their size limits, plus a composite
	''' primary key used by FindByKey.
	''' </summary>
	<System.Diagnostics.DebuggerStepThrough()> _
	Public Class _740_173DataTable
		Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
		Implements System.Collections.IEnumerable

		''' <summary>
		''' Cached column references used by the typed properties. InitClass fills them when it
		''' creates the columns, and InitVars refills them by name after cloning or schema loading.
		''' </summary>
		Private dcFLAG As DataColumn
		Private dcDatVar As DataColumn
		Private dcOraVar As DataColumn
		Private dcFlagEdit As DataColumn
		Private dcChiavePadreDic As DataColumn
		Private dcChiavePadreCustom As DataColumn
		Private dcChiaveCustom As DataColumn
		Private dcCalc_M As DataColumn
		Private dcM33c1 As DataColumn
		Private dcM33c2 As DataColumn
		Private dcSys_NumArc As DataColumn
		Private dcSys_Identity As DataColumn
		Private dcSys_NumDic As DataColumn

		''' <summary>
		''' Builds the columns first, then sets the base-class metadata. The second constructor sets
		''' the same values.
		''' </summary>
		Friend Sub New()
			MyBase.New("740_173")

			Me.InitClass()

			MyBase.NomeDatabase = "TELROTRO-2025"
			MyBase.YearForDbUnico = "2025"
			MyBase.Schema = ""
			MyBase.OrdineAggiornamento = 0
			MyBase.ProgramNs = "daltadex"
		End Sub

		''' <summary>
		''' Takes only the name of the given table and creates no columns. The column fields stay
		''' Nothing until columns are added and InitVars runs, as the dataset's deserializing
		''' constructor does after Merge.
		''' </summary>
		Friend Sub New(ByVal table As System.Data.DataTable)
			MyBase.New(table.TableName)

			MyBase.NomeDatabase = "TELROTRO-2025"
			MyBase.YearForDbUnico = "2025"
			MyBase.Schema = ""
			MyBase.OrdineAggiornamento = 0
			MyBase.ProgramNs = "daltadex"
		End Sub

		''' <summary>
		''' Looking a column up by a name that does not exist yields Nothing, so a schema missing a
		''' column leaves that typed property without a column.
		''' </summary>
		Friend Sub InitVars()
			dcFLAG = MyBase.Columns("FLAG")
			dcDatVar = MyBase.Columns("DatVar")
			dcOraVar = MyBase.Columns("OraVar")
			dcFlagEdit = MyBase.Columns("FlagEdit")
			dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
			dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
			dcChiaveCustom = MyBase.Columns("ChiaveCustom")
			dcCalc_M = MyBase.Columns("Calc_M")
			dcM33c1 = MyBase.Columns("M33c1")
			dcM33c2 = MyBase.Columns("M33c2")
			dcSys_NumArc = MyBase.Columns("Sys_NumArc")
			dcSys_Identity = MyBase.Columns("Sys_Identity")
			dcSys_NumDic = MyBase.Columns("Sys_NumDic")
		End Sub

		''' <summary>
		''' The DataTable rejects string values longer than MaxLength when they are assigned. For
		''' example, a 7-character DatVar exceeds its limit of 6.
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
			' The "PK" extended property is metadata only. The real key comes from the unique
			' constraint built at the end of this method.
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
			dcCalc_M = New DataColumn("Calc_M", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcCalc_M)
			dcM33c1 = New DataColumn("M33c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcM33c1)
			dcM33c2 = New DataColumn("M33c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcM33c2)
			dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcSys_NumArc.MaxLength = 3
			MyBase.Columns.Add(dcSys_NumArc)
			' New rows receive 1, 2, 3 and so on within this table when NewRow is called. The
			' column is also part of the key, which keeps keys distinct even when the other four
			' key values repeat.
			dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
			dcSys_Identity.AllowDBNull = False
			dcSys_Identity.AutoIncrement = True
			dcSys_Identity.AutoIncrementSeed = 1
			dcSys_Identity.AutoIncrementStep = 1
			MyBase.Columns.Add(dcSys_Identity)
			' Sys_NumDic has no default and rejects null, so a row added without it set fails when
			' it is added.
			dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
			dcSys_NumDic.AllowDBNull = False
			MyBase.Columns.Add(dcSys_NumDic)

			' The key combines the three key strings with Sys_NumArc and Sys_Identity. FLAG, the
			' date and time fields and the numeric values play no part in uniqueness.
			Dim pk As DataColumn() = {dcChiavePadreDic, _
																dcChiavePadreCustom, _
																dcChiaveCustom, _
																dcSys_NumArc, _
																dcSys_Identity}

			' isPrimaryKey True makes these columns the table's PrimaryKey, which Rows.Find in
			' FindByKey depends on. It also makes the key columns non-nullable.
			Dim cst As UniqueConstraint = New UniqueConstraint("Uqc740_173", _
																								 pk, True)
			MyBase.Constraints.Add(cst)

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
		Public ReadOnly Property ChiaveCustomColumn() As DataColumn
			Get
				Return dcChiaveCustom
			End Get
		End Property
		Public ReadOnly Property Calc_MColumn() As DataColumn
			Get
				Return dcCalc_M
			End Get
		End Property
		Public ReadOnly Property M33c1Column() As DataColumn
			Get
				Return dcM33c1
			End Get
		End Property
		Public ReadOnly Property M33c2Column() As DataColumn
			Get
				Return dcM33c2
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
		''' Counts every row in the collection, including rows marked deleted that have not been
		''' accepted yet.
		''' </summary>
		Public ReadOnly Property Count() As Int32
			Get
				Return MyBase.Rows.Count
			End Get
		End Property

		''' <summary>
		''' Indexes the collection by position, so an index outside 0 to Count-1 throws.
		''' </summary>
		Default Public ReadOnly Property Item(ByVal index As Int32) As _740_173Row
			Get
				Return CType(Rows(index), _740_173Row)
			End Get
		End Property
		''' <summary>
		''' Rebinds the column fields to the clone's own columns. Without this, the typed accessors
		''' would return Nothing or the original table's columns.
		''' </summary>
		Public Overrides Function Clone() As System.Data.DataTable
			Dim cln As _740_173DataTable = CType(MyBase.Clone, _740_173DataTable)

			cln.InitVars()

			Return cln
		End Function

		''' <summary>
		''' The new row is detached, has its defaults set and has already taken the next
		''' Sys_Identity value. It joins the table only through Add_740_173Row.
		''' </summary>
		Public Function New_740_173Row() As _740_173Row
			Return CType(NewRow(), _740_173Row)
		End Function

		''' <summary>
		''' Removes the row from the collection outright, so it does not stay behind in a Deleted
		''' state.
		''' </summary>
		Public Sub Remove_740_173Row(ByVal row As _740_173Row)
			Rows.Remove(row)
		End Sub

		Public Sub Add_740_173Row(ByVal row As _740_173Row)
			Rows.Add(row)
		End Sub

		''' <summary>
		''' Yields the rows as plain DataRow objects, so callers must cast each one to _740_173Row.
		''' </summary>
		Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
			Return Me.Rows.GetEnumerator()
		End Function

		''' <summary>
		''' Together with GetRowType, this makes NewRow and the row loads produce _740_173Row
		''' instances instead of plain DataRow.
		''' </summary>
		Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
			Return New _740_173Row(builder)
		End Function

		Protected Overrides Function GetRowType() As System.Type
			Return GetType(_740_173Row)
		End Function
		''' <summary>
		''' The arguments must follow the key order of the unique constraint. It returns Nothing
		''' when no row matches, for example FindByKey("A", "B", "C", "D", 99) when no row has
		''' Sys_Identity 99.
		''' </summary>
		Public Function FindByKey(ByVal ChiavePadreDic As System.String, _
															ByVal ChiavePadreCustom As System.String, _
															ByVal ChiaveCustom As System.String, _
															ByVal Sys_NumArc As System.String, _
															ByVal Sys_Identity As Int32) As _740_173Row

			Return CType(MyBase.Rows.Find(New Object() {ChiavePadreDic, _
																									ChiavePadreCustom, _
																									ChiaveCustom, _
																									Sys_NumArc, _
																									Sys_Identity}), _740_173Row)

		End Function

	End Class
#End Region
#Region "Colonne"

#End Region
#Region "DataRow"
	''' <summary>
	''' Typed row that exposes each column as a property and delegates conversion and storage to
	''' DataRowBase.
	''' </summary>
	<System.Diagnostics.DebuggerStepThrough()> _
	Public Class _740_173Row
		Inherits Framework.Base.Serv_DefBase.DataRowBase


		Private dt740_173 As _740_173DataTable

		''' <summary>
		''' Caches the owning table so that every property can reach the typed column objects
		''' without casting again.
		''' </summary>
		Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
			MyBase.New(rb)

			dt740_173 = CType(Table, _740_173DataTable)
		End Sub

		''' <summary>
		''' Every getter passes the raw cell and the column name to a base-class helper chosen by
		''' type. Every setter hands the value to SetField along with the column name.
		''' </summary>
		Public Property FLAG() As System.String
			Get
				With dt740_173.FLAGColumn
					Return GetFieldString(Item(dt740_173.FLAGColumn), dt740_173.FLAGColumn.ColumnName)
				End With
			End Get
			Set(ByVal Value As System.String)
				With dt740_173.FLAGColumn
					SetField(Item(dt740_173.FLAGColumn), Value, dt740_173.FLAGColumn.ColumnName)
				End With
			End Set
		End Property

		Public Property DatVar() As System.String
			Get
				With dt740_173.DatVarColumn
					Return GetFieldString(Item(dt740_173.DatVarColumn), dt740_173.DatVarColumn.ColumnName)
				End With
			End Get
			Set(ByVal Value As System.String)
				With dt740_173.DatVarColumn
					SetField(Item(dt740_173.DatVarColumn), Value, dt740_173.DatVarColumn.ColumnName)
				End With
			End Set
		End Property

		Public Property OraVar() As System.String
			Get
				With dt740_173.OraVarColumn
					Return GetFieldString(Item(dt740_173.OraVarColumn), dt740_173.OraVarColumn.ColumnName)
				End With
			End Get
			Set(ByVal Value As System.String)
				With dt740_173.OraVarColumn
					SetField(Item(dt740_173.OraVarColumn), Value, dt740_173.OraVarColumn.ColumnName)
				End With
			End Set
		End Property

		Public Property FlagEdit() As System.String
			Get
				With dt740_173.FlagEditColumn
					Return GetFieldString(Item(dt740_173.FlagEditColumn), dt740_173.FlagEditColumn.ColumnName)
				End With
			End Get
			Set(ByVal Value As System.String)
				With dt740_173.FlagEditColumn
					SetField(Item(dt740_173.FlagEditColumn), Value, dt740_173.FlagEditColumn.ColumnName)
				End With
			End Set
		End Property

		Public Property ChiavePadreDic() As System.String
			Get
				With dt740_173.ChiavePadreDicColumn
					Return GetFieldString(Item(dt740_173.ChiavePadreDicColumn), dt740_173.ChiavePadreDicColumn.ColumnName)
				End With
			End Get
			Set(ByVal Value As System.String)
				With dt740_173.ChiavePadreDicColumn
					SetField(Item(dt740_173.ChiavePadreDicColumn), Value, dt740_173.ChiavePadreDicColumn.ColumnName)
				End With
			End Set
		End Property

		Public Property ChiavePadreCustom() As System.String
			Get
				With dt740_173.ChiavePadreCustomColumn
					Return GetFieldString(Item(dt740_173.ChiavePadreCustomColumn), dt740_173.ChiavePadreCustomColumn.ColumnName)
				End With
			End Get
			Set(ByVal Value As System.String)
				With dt740_173.ChiavePadreCustomColumn
					SetField(Item(dt740_173.ChiavePadreCustomColumn), Value, dt740_173.ChiavePadreCustomColumn.ColumnName)
				End With
			End Set
		End Property

		Public Property ChiaveCustom() As System.String
			Get
				With dt740_173.ChiaveCustomColumn
					Return GetFieldString(Item(dt740_173.ChiaveCustomColumn), dt740_173.ChiaveCustomColumn.ColumnName)
				End With
			End Get
			Set(ByVal Value As System.String)
				With dt740_173.ChiaveCustomColumn
					SetField(Item(dt740_173.ChiaveCustomColumn), Value, dt740_173.ChiaveCustomColumn.ColumnName)
				End With
			End Set
		End Property

		Public Property Calc_M() As System.Int16
			Get
				With dt740_173.Calc_MColumn
					Return GetFieldShort(Item(dt740_173.Calc_MColumn), dt740_173.Calc_MColumn.ColumnName)
				End With
			End Get
			Set(ByVal Value As System.Int16)
				' Checks whether the number's text occurs inside "0|1", so only 0 and 1 pass. For
				' example, 2 gives "2", which is not found, so a message box appears and the
				' stored value stays unchanged without raising an error.
				If Not "0|1".Contains(Value.ToString()) Then
					MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_M della tabella 740_173", Value.ToString()))
					Exit Property
				End If

				With dt740_173.Calc_MColumn
					SetField(Item(dt740_173.Calc_MColumn), Value, dt740_173.Calc_MColumn.ColumnName)
				End With
			End Set
		End Property

		Public Property M33c1() As System.Int64
			Get
				With dt740_173.M33c1Column
					Return GetFieldlong(Item(dt740_173.M33c1Column), dt740_173.M33c1Column.ColumnName, False)
				End With
			End Get
			Set(ByVal Value As System.Int64)
				With dt740_173.M33c1Column
					SetField(Item(dt740_173.M33c1Column), Value, dt740_173.M33c1Column.ColumnName)
				End With
			End Set
		End Property

		''' <summary>
		''' Overload of M33c1 that forwards bolNegative to GetFieldlong. The plain getter always
		''' passes False.
		''' </summary>
		Public ReadOnly Property M33c1(bolNegative As Boolean) As Long
			Get
				With dt740_173.M33c1Column
					Return GetFieldlong(Item(dt740_173.M33c1Column), dt740_173.M33c1Column.ColumnName, bolNegative)
				End With
			End Get
		End Property

		Public Property M33c2() As System.Int64
			Get
				With dt740_173.M33c2Column
					Return GetFieldlong(Item(dt740_173.M33c2Column), dt740_173.M33c2Column.ColumnName, False)
				End With
			End Get
			Set(ByVal Value As System.Int64)
				With dt740_173.M33c2Column
					SetField(Item(dt740_173.M33c2Column), Value, dt740_173.M33c2Column.ColumnName)
				End With
			End Set
		End Property

		''' <summary>
		''' Same pattern as M33c1: the plain M33c2 getter passes False, and this overload lets the
		''' caller choose the flag.
		''' </summary>
		Public ReadOnly Property M33c2(bolNegative As Boolean) As Long
			Get
				With dt740_173.M33c2Column
					Return GetFieldlong(Item(dt740_173.M33c2Column), dt740_173.M33c2Column.ColumnName, bolNegative)
				End With
			End Get
		End Property
		Public Property Sys_NumArc() As System.String
			Get
				With dt740_173.Sys_NumArcColumn
					Return GetFieldString(Item(dt740_173.Sys_NumArcColumn), dt740_173.Sys_NumArcColumn.ColumnName)
				End With
			End Get
			Set(ByVal Value As System.String)
				With dt740_173.Sys_NumArcColumn
					SetField(Item(dt740_173.Sys_NumArcColumn), Value, dt740_173.Sys_NumArcColumn.ColumnName)
				End With
			End Set
		End Property

		''' <summary>
		''' Writing here overrides the auto-increment value. The five-column unique key is still
		''' enforced on the result.
		''' </summary>
		Public Property Sys_Identity() As System.Int32
			Get
				With dt740_173.Sys_IdentityColumn
					Return GetFieldInt(Item(dt740_173.Sys_IdentityColumn), dt740_173.Sys_IdentityColumn.ColumnName)
				End With
			End Get
			Set(ByVal Value As System.Int32)
				With dt740_173.Sys_IdentityColumn
					SetField(Item(dt740_173.Sys_IdentityColumn), Value, dt740_173.Sys_IdentityColumn.ColumnName)
				End With
			End Set
		End Property

		Public Property Sys_NumDic() As System.Int32
			Get
				With dt740_173.Sys_NumDicColumn
					Return GetFieldInt(Item(dt740_173.Sys_NumDicColumn), dt740_173.Sys_NumDicColumn.ColumnName)
				End With
			End Get
			Set(ByVal Value As System.Int32)
				With dt740_173.Sys_NumDicColumn
					SetField(Item(dt740_173.Sys_NumDicColumn), Value, dt740_173.Sys_NumDicColumn.ColumnName)
				End With
			End Set
		End Property

	End Class

#End Region
End Class
#End Region
