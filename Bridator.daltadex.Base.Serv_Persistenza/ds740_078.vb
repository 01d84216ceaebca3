' Defines a typed DataSet holding a single table named "740_078", together with a typed table
' class and a typed row class for it. The table class builds its columns and a five-column unique
' key, and caches each DataColumn in a field. The row class reads and writes fields through those
' cached columns. Tables rebuilt from a serialized schema or produced by Clone start without those
' cached references, so InitVars must run after the columns exist, or the column fields and
' properties return Nothing. Some Short setters on the row check the value against a
' pipe-separated list and show a message box instead of storing a value that fails the check.
Imports Bridator.Framework.Base.Serv_DefBase

<Serializable(), DebuggerStepThrough()>
Public Class ds740_078

	Inherits DataSetBase

	''' <summary>
	''' Cached reference to the single typed table, set by InitClass or refreshed by InitVars; the
	''' _740_078 property returns it as is.
	''' </summary>
	Private dt740_078 As _740_078DataTable
	''' <summary>
	''' Builds an empty DataSet whose table and columns come entirely from InitClass.
	''' </summary>
	Public Sub New()
		MyBase.New()
		InitClass()
	End Sub

	''' <summary>
	''' Deserialization constructor: rebuilds the schema from the "XmlSchema" entry, then loads the
	''' serialized data into it.
	''' </summary>
	Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
		MyBase.New()
		Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
		' When the stored schema is Nothing, the schema is built from code through InitClass
		' instead.
		If Not strSchema Is Nothing Then
			Dim ds As New DataSet()
			ds.ReadXmlSchema(New Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
			' Only a table named exactly "740_078" in the schema becomes the typed table; without
			' one, InitVars leaves dt740_078 as Nothing.
			If Not ds.Tables("740_078") Is Nothing Then
				' This constructor copies only the table name, so the new table has no columns
				' until the Merge below adds them from the schema.
				Tables.Add(New _740_078DataTable(ds.Tables("740_078")))
			End If
			Me.DataSetName = ds.DataSetName
			Me.EnforceConstraints = ds.EnforceConstraints
			' MissingSchemaAction.Add lets the merge create the columns missing from the typed
			' table; it must come before InitVars, or every column lookup there returns Nothing.
			Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
			InitVars()
		Else
			InitClass()
		End If
		' Loads the serialized rows into the schema rebuilt above.
		GetSerializationData(info, context)
	End Sub

	''' <summary>
	''' Re-reads the table by name and has it re-cache its columns; callers use it after any path
	''' that creates tables without InitClass.
	''' </summary>
	Friend Sub InitVars()
		Me.dt740_078 = CType(Me.Tables("740_078"), _740_078DataTable)
		If Not Me.dt740_078 Is Nothing Then
			Me.dt740_078.InitVars()
		End If
	End Sub

	''' <summary>
	''' With EnforceConstraints True, the unique key declared in the table's InitClass is checked as
	''' rows are added or changed.
	''' </summary>
	Private Sub InitClass()
		Me.DataSetName = "ds740_078"
		Me.EnforceConstraints = True
		dt740_078 = New _740_078DataTable()
		Tables.Add(dt740_078)
	End Sub

	''' <summary>
	''' Returning False keeps the Tables collection out of property-based serialization.
	''' </summary>
	Protected Overrides Function ShouldSerializeTables() As Boolean
		Return False
	End Function

	Protected Overrides Function ShouldSerializeRelations() As Boolean
		Return False
	End Function
	''' <summary>
	''' Compares exact runtime types with Is, so a table whose type only derives from objtype does
	''' not match; returns Nothing when no table matches. For example, GetType(_740_078DataTable)
	''' returns the single table held here.
	''' </summary>
	Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
		Dim dt As DataTable
		For Each dt In Me.Tables
			If dt.GetType() Is objtype Then
				Return CType(dt, DataTableBase)
			End If
		Next
		Return Nothing
	End Function


	Public ReadOnly Property _740_078() As _740_078DataTable
		Get
			Return Me.dt740_078
		End Get
	End Property

	''' <summary>
	''' The base Clone copies the schema but not the cached field, so InitVars runs on the copy to
	''' point dt740_078 at its own table.
	''' </summary>
	Public Overrides Function Clone() As DataSet
		Dim cln As ds740_078 = CType(MyBase.Clone(), ds740_078)
		cln.InitVars()
		Return cln
	End Function

	''' <summary>
	''' Typed table for "740_078": each column is cached in a dc field, and row access is exposed as
	''' _740_078Row.
	''' </summary>
	<DebuggerStepThrough()>
	Public Class _740_078DataTable

		Inherits DataTableBase
		Implements IEnumerable

		Private dcFLAG As DataColumn
		Private dcDatVar As DataColumn
		Private dcOraVar As DataColumn
		Private dcFlagEdit As DataColumn
		Private dcChiavePadreDic As DataColumn
		Private dcChiavePadreCustom As DataColumn
		Private dcChiaveCustom As DataColumn
		Private dcCalc_M As DataColumn
		Private dcM2c1 As DataColumn
		Private dcM2c2 As DataColumn
		Private dcM2c3 As DataColumn
		Private dcM2c4 As DataColumn
		Private dcM2c5 As DataColumn
		Private dcProvenienza As DataColumn
		Private dcProCodFis As DataColumn
		Private dcProStato As DataColumn
		Private dcSys_NumArc As DataColumn
		Private dcSys_Identity As DataColumn
		Private dcSys_NumDic As DataColumn
		''' <summary>
		''' Builds the full column set through InitClass, then sets the database metadata properties
		''' inherited from DataTableBase.
		''' </summary>
		Friend Sub New()
			MyBase.New("740_078")
			InitClass()
			Me.NomeDatabase = "TELROTRO-2025"
			Me.YearForDbUnico = "2025"
			Me.Schema = ""
			Me.OrdineAggiornamento = 0
			Me.ProgramNs = "daltadex"
		End Sub

		''' <summary>
		''' Takes only the name of the given table and builds no columns; the columns must be added
		''' afterwards (the DataSet does this with Merge) and then InitVars called.
		''' </summary>
		Friend Sub New(ByVal table As DataTable)
			MyBase.New(table.TableName)
			Me.NomeDatabase = "TELROTRO-2025"
			Me.YearForDbUnico = "2025"
			Me.Schema = ""
			Me.OrdineAggiornamento = 0
			Me.ProgramNs = "daltadex"
		End Sub

		''' <summary>
		''' Columns are looked up by name, so any column absent from the table leaves its field, and
		''' the matching ...Column property, as Nothing.
		''' </summary>
		Friend Sub InitVars()
			Me.dcFLAG = MyBase.Columns("FLAG")
			Me.dcDatVar = MyBase.Columns("DatVar")
			Me.dcOraVar = MyBase.Columns("OraVar")
			Me.dcFlagEdit = MyBase.Columns("FlagEdit")
			Me.dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
			Me.dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
			Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
			Me.dcCalc_M = MyBase.Columns("Calc_M")
			Me.dcM2c1 = MyBase.Columns("M2c1")
			Me.dcM2c2 = MyBase.Columns("M2c2")
			Me.dcM2c3 = MyBase.Columns("M2c3")
			Me.dcM2c4 = MyBase.Columns("M2c4")
			Me.dcM2c5 = MyBase.Columns("M2c5")
			Me.dcProvenienza = MyBase.Columns("Provenienza")
			Me.dcProCodFis = MyBase.Columns("ProCodFis")
			Me.dcProStato = MyBase.Columns("ProStato")
			Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
			Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
			Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
		End Sub

		Private Sub InitClass()
			' MaxLength caps the string length, and storing a longer string in the column raises
			' an error; for example, FLAG accepts one character only.
			Me.dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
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
			' The "PK" extended property tags the three Chiave columns; together with Sys_NumArc
			' and Sys_Identity they form the unique key declared at the end of this method.
			Me.dcChiavePadreDic.ExtendedProperties.Add("PK", True)
			MyBase.Columns.Add(Me.dcChiavePadreDic)

			Me.dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcChiavePadreCustom.MaxLength = 3
			Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
			MyBase.Columns.Add(Me.dcChiavePadreCustom)

			Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcChiaveCustom.MaxLength = 3
			Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
			MyBase.Columns.Add(Me.dcChiaveCustom)

			' Calc_M, M2c1, M2c2, Provenienza and ProStato are Int16, so the row exposes them as
			' Short; M2c3 and M2c4 are Int64 and are exposed as Long.
			Me.dcCalc_M = New DataColumn("Calc_M", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.dcCalc_M)

			Me.dcM2c1 = New DataColumn("M2c1", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.dcM2c1)

			Me.dcM2c2 = New DataColumn("M2c2", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.dcM2c2)

			Me.dcM2c3 = New DataColumn("M2c3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.dcM2c3)

			Me.dcM2c4 = New DataColumn("M2c4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.dcM2c4)

			Me.dcM2c5 = New DataColumn("M2c5", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcM2c5.MaxLength = 1
			MyBase.Columns.Add(Me.dcM2c5)

			Me.dcProvenienza = New DataColumn("Provenienza", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.dcProvenienza)

			Me.dcProCodFis = New DataColumn("ProCodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcProCodFis.MaxLength = 11
			MyBase.Columns.Add(Me.dcProCodFis)

			Me.dcProStato = New DataColumn("ProStato", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.dcProStato)

			Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcSys_NumArc.MaxLength = 3
			MyBase.Columns.Add(Me.dcSys_NumArc)

			' Auto-increment with seed 1 and step 1 numbers new rows 1, 2, 3 and so on within this
			' table, giving each row a distinct Sys_Identity even when the other key columns
			' repeat.
			Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
			Me.dcSys_Identity.AllowDBNull = False
			Me.dcSys_Identity.AutoIncrement = True
			Me.dcSys_Identity.AutoIncrementSeed = 1
			Me.dcSys_Identity.AutoIncrementStep = 1
			MyBase.Columns.Add(Me.dcSys_Identity)

			' Sys_NumDic allows no null and has no default, so a row must be given a value here
			' before it is added to the table.
			Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
			Me.dcSys_NumDic.AllowDBNull = False
			MyBase.Columns.Add(Me.dcSys_NumDic)

			' Passing True makes this constraint the table's primary key, which is what lets
			' Rows.Find in FindByKey work; the key values must be given in this column order.
			MyBase.Constraints.Add(New UniqueConstraint("Uqc740_078", New DataColumn() {dcChiavePadreDic,	dcChiavePadreCustom,	dcChiaveCustom,	dcSys_NumArc,	dcSys_Identity	}, True))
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

		Public ReadOnly Property Calc_MColumn() As DataColumn
			Get
				Return Me.dcCalc_M
			End Get
		End Property

		Public ReadOnly Property M2c1Column() As DataColumn
			Get
				Return Me.dcM2c1
			End Get
		End Property

		Public ReadOnly Property M2c2Column() As DataColumn
			Get
				Return Me.dcM2c2
			End Get
		End Property

		Public ReadOnly Property M2c3Column() As DataColumn
			Get
				Return Me.dcM2c3
			End Get
		End Property

		Public ReadOnly Property M2c4Column() As DataColumn
			Get
				Return Me.dcM2c4
			End Get
		End Property

		Public ReadOnly Property M2c5Column() As DataColumn
			Get
				Return Me.dcM2c5
			End Get
		End Property

		Public ReadOnly Property ProvenienzaColumn() As DataColumn
			Get
				Return Me.dcProvenienza
			End Get
		End Property

		Public ReadOnly Property ProCodFisColumn() As DataColumn
			Get
				Return Me.dcProCodFis
			End Get
		End Property

		Public ReadOnly Property ProStatoColumn() As DataColumn
			Get
				Return Me.dcProStato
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
		''' Same value as Rows.Count, exposed for the typed collection.
		''' </summary>
		Public ReadOnly Property Count() As Integer
			Get
				Return Me.Rows.Count
			End Get
		End Property

		''' <summary>
		''' Casts the row at the given position; an index outside 0 to Count - 1 raises an error
		''' from Rows.
		''' </summary>
		Default Public ReadOnly Property Item(ByVal index As Integer) As _740_078Row
			Get
				Return CType(Me.Rows(index), _740_078Row)
			End Get
		End Property

		''' <summary>
		''' As with the DataSet, the base Clone does not carry the cached column fields, so InitVars
		''' re-reads them on the copy.
		''' </summary>
		Public Overrides Function Clone() As DataTable
			Dim cln As _740_078DataTable = CType(MyBase.Clone(), _740_078DataTable)
			cln.InitVars()
			Return cln
		End Function

		''' <summary>
		''' Returns a detached typed row that Add_740_078Row must attach; Sys_NumDic has to be set
		''' first because it allows no null.
		''' </summary>
		Public Function New_740_078Row() As _740_078Row
			Return CType(Me.NewRow(), _740_078Row)
		End Function

		Public Sub Remove_740_078Row(ByVal row As _740_078Row)
			Me.Rows.Remove(row)
		End Sub

		Public Sub Add_740_078Row(ByVal row As _740_078Row)
			Me.Rows.Add(row)
		End Sub

		''' <summary>
		''' Enumerates the rows as DataRow objects, so For Each callers cast to _740_078Row
		''' themselves.
		''' </summary>
		Public Function GetEnumerator() As System.Collections.IEnumerator Implements IEnumerable.GetEnumerator
			Return Me.Rows.GetEnumerator()
		End Function

		''' <summary>
		''' Makes NewRow and loaded data produce _740_078Row instances, which the casts in Item and
		''' FindByKey rely on.
		''' </summary>
		Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
			Return New _740_078Row(builder)
		End Function

		Protected Overrides Function GetRowType() As Type
			Return GetType(_740_078Row)
		End Function

		''' <summary>
		''' Looks a row up by primary key, with values in the constraint order, and returns Nothing
		''' when no row matches; for example, FindByKey(a, b, c, d, 5) finds the row with those
		''' three Chiave values, that Sys_NumArc and Sys_Identity 5.
		''' </summary>
		Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _740_078Row
			Return CType(Me.Rows.Find(New Object() {ChiavePadreDic,	ChiavePadreCustom,	ChiaveCustom,	Sys_NumArc,	Sys_Identity}), _740_078Row)
		End Function

	End Class


	''' <summary>
	''' Typed row: each property passes the cached column and its name to the DataRowBase field
	''' helpers.
	''' </summary>
	<DebuggerStepThrough()>
	Public Class _740_078Row

		Inherits DataRowBase
		''' <summary>
		''' Set once when the row is built, so every property reads its columns from the table that
		''' created the row.
		''' </summary>
		Private dt740_078 As _740_078DataTable

		Friend Sub New(ByVal rb As DataRowBuilder)
			MyBase.New(rb)
			Me.dt740_078 = CType(Me.Table, _740_078DataTable)
		End Sub

		''' <summary>
		''' String properties read with GetFieldString and write with SetField, each given the
		''' column value and the column name.
		''' </summary>
		Public Property FLAG() As String
			Get
				Return GetFieldString(Me.Item(Me.dt740_078.FLAGColumn), Me.dt740_078.FLAGColumn.ColumnName)
			End Get
			Set
				SetField(Me.Item(Me.dt740_078.FLAGColumn), Value, Me.dt740_078.FLAGColumn.ColumnName)
			End Set
		End Property

		Public Property DatVar() As String
			Get
				Return GetFieldString(Me.Item(Me.dt740_078.DatVarColumn), Me.dt740_078.DatVarColumn.ColumnName)
			End Get
			Set
				SetField(Me.Item(Me.dt740_078.DatVarColumn), Value, Me.dt740_078.DatVarColumn.ColumnName)
			End Set
		End Property

		Public Property OraVar() As String
			Get
				Return GetFieldString(Me.Item(Me.dt740_078.OraVarColumn), Me.dt740_078.OraVarColumn.ColumnName)
			End Get
			Set
				SetField(Me.Item(Me.dt740_078.OraVarColumn), Value, Me.dt740_078.OraVarColumn.ColumnName)
			End Set
		End Property

		Public Property FlagEdit() As String
			Get
				Return GetFieldString(Me.Item(Me.dt740_078.FlagEditColumn), Me.dt740_078.FlagEditColumn.ColumnName)
			End Get
			Set
				SetField(Me.Item(Me.dt740_078.FlagEditColumn), Value, Me.dt740_078.FlagEditColumn.ColumnName)
			End Set
		End Property

		Public Property ChiavePadreDic() As String
			Get
				Return GetFieldString(Me.Item(Me.dt740_078.ChiavePadreDicColumn), Me.dt740_078.ChiavePadreDicColumn.ColumnName)
			End Get
			Set
				SetField(Me.Item(Me.dt740_078.ChiavePadreDicColumn), Value, Me.dt740_078.ChiavePadreDicColumn.ColumnName)
			End Set
		End Property

		Public Property ChiavePadreCustom() As String
			Get
				Return GetFieldString(Me.Item(Me.dt740_078.ChiavePadreCustomColumn), Me.dt740_078.ChiavePadreCustomColumn.ColumnName)
			End Get
			Set
				SetField(Me.Item(Me.dt740_078.ChiavePadreCustomColumn), Value, Me.dt740_078.ChiavePadreCustomColumn.ColumnName)
			End Set
		End Property

		Public Property ChiaveCustom() As String
			Get
				Return GetFieldString(Me.Item(Me.dt740_078.ChiaveCustomColumn), Me.dt740_078.ChiaveCustomColumn.ColumnName)
			End Get
			Set
				SetField(Me.Item(Me.dt740_078.ChiaveCustomColumn), Value, Me.dt740_078.ChiaveCustomColumn.ColumnName)
			End Set
		End Property

		Public Property Calc_M() As Short
			Get
				Return GetFieldShort(Me.Item(Me.dt740_078.Calc_MColumn), Me.dt740_078.Calc_MColumn.ColumnName)
			End Get
			Set
				' The check is a substring test on the text of the value: 0 and 1 pass, while 2
				' gives "2", which is not in "0|1", so a message box appears and the stored value
				' is left unchanged.
				Select Case "0|1".Contains(value.ToString)
					Case False
						MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_M della tabella 740_078", value.ToString))
						Exit Property
					Case Else
						SetField(Me.Item(Me.dt740_078.Calc_MColumn), Value, Me.dt740_078.Calc_MColumn.ColumnName)
				End Select
			End Set
		End Property

		Public Property M2c1() As Short
			Get
				Return GetFieldShort(Me.Item(Me.dt740_078.M2c1Column), Me.dt740_078.M2c1Column.ColumnName)
			End Get
			Set
				' Same substring test: any value from 0 to 8 passes, while 9 gives "9", which the
				' list lacks, so the value is rejected without being stored.
				Select Case "0|1|2|3|4|5|6|7|8".Contains(value.ToString)
					Case False
						MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna M2c1 della tabella 740_078", value.ToString))
						Exit Property
					Case Else
						SetField(Me.Item(Me.dt740_078.M2c1Column), Value, Me.dt740_078.M2c1Column.ColumnName)
				End Select
			End Set
		End Property

		Public Property M2c2() As Short
			Get
				Return GetFieldShort(Me.Item(Me.dt740_078.M2c2Column), Me.dt740_078.M2c2Column.ColumnName)
			End Get
			Set
				' M2c2 has no list check, so any Short is passed to SetField.
				SetField(Me.Item(Me.dt740_078.M2c2Column), Value, Me.dt740_078.M2c2Column.ColumnName)
			End Set
		End Property

		Public Property M2c3() As Long
			Get
				' The plain getter always passes False as the last argument of GetFieldlong; the
				' overload below lets the caller pass that flag.
				Return GetFieldlong(Me.Item(Me.dt740_078.M2c3Column), Me.dt740_078.M2c3Column.ColumnName, False)
			End Get
			Set
				SetField(Me.Item(Me.dt740_078.M2c3Column), Value, Me.dt740_078.M2c3Column.ColumnName)
			End Set
		End Property

		''' <summary>
		''' Read-only overload with the same name; it differs only in passing bolNegative through to
		''' GetFieldlong.
		''' </summary>
		Public ReadOnly Property M2c3(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me.Item(Me.dt740_078.M2c3Column), Me.dt740_078.M2c3Column.ColumnName, bolNegative)
			End Get
		End Property

		Public Property M2c4() As Long
			Get
				Return GetFieldlong(Me.Item(Me.dt740_078.M2c4Column), Me.dt740_078.M2c4Column.ColumnName, False)
			End Get
			Set
				SetField(Me.Item(Me.dt740_078.M2c4Column), Value, Me.dt740_078.M2c4Column.ColumnName)
			End Set
		End Property

		''' <summary>
		''' Same pattern as M2c3: the caller's flag is passed to GetFieldlong in place of the fixed
		''' False.
		''' </summary>
		Public ReadOnly Property M2c4(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me.Item(Me.dt740_078.M2c4Column), Me.dt740_078.M2c4Column.ColumnName, bolNegative)
			End Get
		End Property

		Public Property M2c5() As String
			Get
				Return GetFieldString(Me.Item(Me.dt740_078.M2c5Column), Me.dt740_078.M2c5Column.ColumnName)
			End Get
			Set
				SetField(Me.Item(Me.dt740_078.M2c5Column), Value, Me.dt740_078.M2c5Column.ColumnName)
			End Set
		End Property

		Public Property Provenienza() As Short
			Get
				Return GetFieldShort(Me.Item(Me.dt740_078.ProvenienzaColumn), Me.dt740_078.ProvenienzaColumn.ColumnName)
			End Get
			Set
				' Uses the same "0|1" substring test as Calc_M, so only 0 and 1 are stored and any
				' other value only raises the message.
				Select Case "0|1".Contains(value.ToString)
					Case False
						MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Provenienza della tabella 740_078", value.ToString))
						Exit Property
					Case Else
						SetField(Me.Item(Me.dt740_078.ProvenienzaColumn), Value, Me.dt740_078.ProvenienzaColumn.ColumnName)
				End Select
			End Set
		End Property

		Public Property ProCodFis() As String
			Get
				Return GetFieldString(Me.Item(Me.dt740_078.ProCodFisColumn), Me.dt740_078.ProCodFisColumn.ColumnName)
			End Get
			Set
				SetField(Me.Item(Me.dt740_078.ProCodFisColumn), Value, Me.dt740_078.ProCodFisColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' ProStato has no list check, unlike Provenienza.
		''' </summary>
		Public Property ProStato() As Short
			Get
				Return GetFieldShort(Me.Item(Me.dt740_078.ProStatoColumn), Me.dt740_078.ProStatoColumn.ColumnName)
			End Get
			Set
				SetField(Me.Item(Me.dt740_078.ProStatoColumn), Value, Me.dt740_078.ProStatoColumn.ColumnName)
			End Set
		End Property

		Public Property Sys_NumArc() As String
			Get
				Return GetFieldString(Me.Item(Me.dt740_078.Sys_NumArcColumn), Me.dt740_078.Sys_NumArcColumn.ColumnName)
			End Get
			Set
				SetField(Me.Item(Me.dt740_078.Sys_NumArcColumn), Value, Me.dt740_078.Sys_NumArcColumn.ColumnName)
			End Set
		End Property

		Public Property Sys_Identity() As Integer
			Get
				Return GetFieldInt(Me.Item(Me.dt740_078.Sys_IdentityColumn), Me.dt740_078.Sys_IdentityColumn.ColumnName)
			End Get
			Set
				' Writing Sys_Identity replaces the auto-incremented value, and a value already
				' used with the same other key columns breaks the unique key.
				SetField(Me.Item(Me.dt740_078.Sys_IdentityColumn), Value, Me.dt740_078.Sys_IdentityColumn.ColumnName)
			End Set
		End Property

		Public Property Sys_NumDic() As Integer
			Get
				Return GetFieldInt(Me.Item(Me.dt740_078.Sys_NumDicColumn), Me.dt740_078.Sys_NumDicColumn.ColumnName)
			End Get
			Set
				' Sys_NumDic allows no null in the table, so this setter is the way a new row gets
				' the value it needs before being added.
				SetField(Me.Item(Me.dt740_078.Sys_NumDicColumn), Value, Me.dt740_078.Sys_NumDicColumn.ColumnName)
			End Set
		End Property

	End Class


End Class
