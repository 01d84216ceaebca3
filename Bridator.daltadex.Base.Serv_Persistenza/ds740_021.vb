' Defines a typed DataSet that holds one table, named 740_021, with a nested table class that
' declares its sixteen columns and five-column primary key, and a nested row class that exposes
' each column as a typed property. A new dataset builds the table through InitClass; a
' deserialized one rebuilds it from the stored XML schema, merges in the schema's content and then
' calls InitVars. InitVars binds the cached table and column fields by name, so it must run
' whenever the base class produces a copy, as both Clone overrides do. Row properties read and
' write values through helpers of the base row class, passing the column name with each value.
Option Explicit On
Option Strict On

Imports System
Imports System.Collections
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml
Imports Bridator.Framework.Base.Serv_DefBase

''' <summary>
''' Typed container whose dt740_021 field must always point at the table actually held in Tables,
''' because the typed property and the row accessors depend on it.
''' </summary>
<Serializable(), _
 System.Diagnostics.DebuggerStepThrough> Public Class ds740_021
	Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

	''' <summary>
	''' Cached reference to the single table; set by InitClass for new instances and by InitVars
	''' after deserialization or cloning.
	''' </summary>
	Private dt740_021 As _740_021DataTable

	Public Sub New()
		MyBase.New()

		InitClass()
	End Sub


	'-- CODE PER LA SERIALIZZAZIONE
	Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)

		' A key missing from info makes GetValue throw; a stored value of Nothing makes CStr
		' return Nothing, which selects the InitClass branch below.
		Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(System.String)))

		If Not strSchema Is Nothing Then
			Dim ds As New DataSet()
			ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))

			' The table built here is an empty shell with only the name; its columns arrive
			' through the Merge below, with MissingSchemaAction.Add creating whatever the schema
			' describes.
			If Not ds.Tables("740_021") Is Nothing Then
				Tables.Add(New _740_021DataTable(ds.Tables("740_021")))
			End If

			Me.DataSetName = ds.DataSetName
			Me.EnforceConstraints = ds.EnforceConstraints
			' Merge must come before InitVars, otherwise the column lookups in InitVars would find
			' nothing and leave the column fields Nothing.
			Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
			Me.InitVars()
		Else
			Me.InitClass()
		End If

		' Runs in both branches, after the table exists.
		GetSerializationData(info, context)

	End Sub

	''' <summary>
	''' Rebinds fields by name: if no table named 740_021 is present, CType of Nothing yields
	''' Nothing and the table-level rebinding is skipped.
	''' </summary>
	Friend Sub InitVars()
		Me.dt740_021 = CType(MyBase.Tables("740_021"), _740_021DataTable)

		If Not (dt740_021 Is Nothing) Then dt740_021.InitVars()
	End Sub

	Private Sub InitClass()
		MyBase.DataSetName = "ds740_021"
		' With constraints enforced, the unique key declared in the table's InitClass rejects
		' duplicate rows as they are added.
		Me.EnforceConstraints = True

		Me.dt740_021 = New _740_021DataTable()
		MyBase.Tables.Add(dt740_021)
	End Sub

	''' <summary>
	''' Returning False tells the framework not to persist the Tables collection as a property; the
	''' table is recreated by InitClass or by the schema-based constructor instead.
	''' </summary>
	Protected Overrides Function ShouldSerializeTables() As Boolean
		Return False
	End Function

	Protected Overrides Function ShouldSerializeRelations() As Boolean
		Return False
	End Function

	''' <summary>
	''' Ritorna un'istanza delle tabella passata tipo
	''' </summary>
	''' <param name="objtype">Tipo di tabella da ritornare</param>
	''' <returns>Un'istanza della tabella</returns>
	''' <remarks>
	''' Questa funzione è richiamata dalle Business Entities in fase
	''' di costruzione, ed è il modo più rapido per reperire l'istanza
	''' di un particolare tipo
	''' </remarks>
	Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase

		' Compares with Is against the exact runtime type, so a subclass of objtype does not
		' match; with no match the loop ends and Nothing is returned. If a match is not a
		' DataTableBase, the CType throws.
		Dim tabella As DataTable

		For Each tabella In MyBase.Tables
			If tabella.GetType() Is objtype Then
				Return CType(tabella, DataTableBase)
			End If
		Next
		Return Nothing
	End Function

	Public ReadOnly Property [_740_021]() As _740_021DataTable
		Get
			Return Me.dt740_021
		End Get
	End Property

	''' <summary>
	''' The base clone copies structure only, without rows; InitVars then points dt740_021 at the
	''' table the copy really holds rather than at any table created during its construction.
	''' </summary>
	Public Overrides Function Clone() As DataSet
		Dim cln As ds740_021 = CType(MyBase.Clone(), ds740_021)

		cln.InitVars()

		Return cln
	End Function


	<System.Diagnostics.DebuggerStepThrough()> _
	Public Class _740_021DataTable
		Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
		Implements IEnumerable

		''' <summary>
		''' Cached column references, bound by InitClass for a new table or by InitVars for a cloned
		''' or merged one; the row properties reach columns through these.
		''' </summary>
		Private dcFLAG As DataColumn
		Private dcDatVar As DataColumn
		Private dcOraVar As DataColumn
		Private dcFlagEdit As DataColumn
		Private dcChiavePadreDic As DataColumn
		Private dcChiavePadreCustom As DataColumn
		Private dcChiaveCustom As DataColumn
		Private dcC4_TipoLim As DataColumn
		Private dcC4_TassOrd As DataColumn
		Private dcC4_ImpSost As DataColumn
		Private dcC4_RitImpSos As DataColumn
		Private dcC4_Benefit As DataColumn
		Private dcC4_BenefitTassOrd As DataColumn
		Private dcSys_NumArc As DataColumn
		Private dcSys_Identity As DataColumn
		Private dcSys_NumDic As DataColumn

		''' <summary>
		''' Both constructors set the same base settings; only this one creates the columns itself.
		''' </summary>
		Friend Sub New()
			MyBase.New("740_021")

			InitClass()

			MyBase.NomeDatabase = "TELROTRO-2025"
			MyBase.YearForDbUnico = "2025"


			MyBase.Schema = ""
			MyBase.OrdineAggiornamento = 0

			MyBase.ProgramNs = "daltadex"
		End Sub

		''' <summary>
		''' Takes only the name from table: no columns are created or copied here, so the caller
		''' must supply them, as the dataset's Merge does, and then call InitVars.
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
		''' Columns(name) returns Nothing for an absent name, so any column missing from a merged
		''' schema leaves its field Nothing and later row access through it fails.
		''' </summary>
		Friend Sub InitVars()

			Me.dcFLAG = MyBase.Columns("FLAG")
			Me.dcDatVar = MyBase.Columns("DatVar")
			Me.dcOraVar = MyBase.Columns("OraVar")
			Me.dcFlagEdit = MyBase.Columns("FlagEdit")
			Me.dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
			Me.dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
			Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
			Me.dcC4_TipoLim = MyBase.Columns("C4_TipoLim")
			Me.dcC4_TassOrd = MyBase.Columns("C4_TassOrd")
			Me.dcC4_ImpSost = MyBase.Columns("C4_ImpSost")
			Me.dcC4_RitImpSos = MyBase.Columns("C4_RitImpSos")
			Me.dcC4_Benefit = MyBase.Columns("C4_Benefit")
			Me.dcC4_BenefitTassOrd = MyBase.Columns("C4_BenefitTassOrd")
			Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
			Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
			Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")


		End Sub

		Private Sub InitClass()

			' dcFLAG
			dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
			' MaxLength makes the table reject longer strings; for example a two-character FLAG
			' raises an ArgumentException on assignment.
			dcFLAG.MaxLength = 1
			MyBase.Columns.Add(dcFLAG)
			' dcDatVar
			dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcDatVar.MaxLength = 6
			MyBase.Columns.Add(dcDatVar)
			' dcOraVar
			dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcOraVar.MaxLength = 4
			MyBase.Columns.Add(dcOraVar)
			' dcFlagEdit
			dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcFlagEdit.MaxLength = 1
			MyBase.Columns.Add(dcFlagEdit)
			' dcChiavePadreDic
			dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcChiavePadreDic.MaxLength = 4
			' Tags the column with an extended property named PK set to True; the three Chiave
			' columns carry this tag.
			dcChiavePadreDic.ExtendedProperties.Add("PK", True)
			MyBase.Columns.Add(dcChiavePadreDic)
			' dcChiavePadreCustom
			dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcChiavePadreCustom.MaxLength = 3
			dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
			MyBase.Columns.Add(dcChiavePadreCustom)
			' dcChiaveCustom
			dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcChiaveCustom.MaxLength = 3
			dcChiaveCustom.ExtendedProperties.Add("PK", True)
			MyBase.Columns.Add(dcChiaveCustom)
			' dcC4_TipoLim
			dcC4_TipoLim = New DataColumn("C4_TipoLim", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcC4_TipoLim)
			' dcC4_TassOrd
			dcC4_TassOrd = New DataColumn("C4_TassOrd", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcC4_TassOrd)
			' dcC4_ImpSost
			dcC4_ImpSost = New DataColumn("C4_ImpSost", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcC4_ImpSost)
			' dcC4_RitImpSos
			dcC4_RitImpSos = New DataColumn("C4_RitImpSos", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcC4_RitImpSos)
			' dcC4_Benefit
			dcC4_Benefit = New DataColumn("C4_Benefit", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcC4_Benefit)
			' dcC4_BenefitTassOrd
			dcC4_BenefitTassOrd = New DataColumn("C4_BenefitTassOrd", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcC4_BenefitTassOrd)
			' dcSys_NumArc
			dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcSys_NumArc.MaxLength = 3
			MyBase.Columns.Add(dcSys_NumArc)
			' dcSys_Identity
			dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
			' Auto-increment fills the value when a row is created: the first new row gets 1, the
			' next 2, and so on within this table.
			dcSys_Identity.AllowDBNull = False
			dcSys_Identity.AutoIncrement = True
			dcSys_Identity.AutoIncrementSeed = 1
			dcSys_Identity.AutoIncrementStep = 1
			MyBase.Columns.Add(dcSys_Identity)
			' dcSys_NumDic
			dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
			' Non-null without a default, so a row must have Sys_NumDic set before Add_740_021Row,
			' or adding it throws.
			dcSys_NumDic.AllowDBNull = False
			MyBase.Columns.Add(dcSys_NumDic)
			' Passing True makes this constraint the table's primary key, which Rows.Find in
			' FindByKey requires. Example: two rows with keys "A001","X01","Y01" and the same
			' Sys_NumArc still differ because Sys_Identity gives them 1 and 2; a second row
			' reusing all five values is rejected.
			MyBase.Constraints.Add(New UniqueConstraint("Uqc740_021", New DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, dcSys_NumArc, Me.dcSys_Identity}, True))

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

		Public ReadOnly Property C4_TipoLimColumn() As DataColumn
			Get
				Return dcC4_TipoLim
			End Get
		End Property

		Public ReadOnly Property C4_TassOrdColumn() As DataColumn
			Get
				Return dcC4_TassOrd
			End Get
		End Property

		Public ReadOnly Property C4_ImpSostColumn() As DataColumn
			Get
				Return dcC4_ImpSost
			End Get
		End Property

		Public ReadOnly Property C4_RitImpSosColumn() As DataColumn
			Get
				Return dcC4_RitImpSos
			End Get
		End Property

		Public ReadOnly Property C4_BenefitColumn() As DataColumn
			Get
				Return dcC4_Benefit
			End Get
		End Property

		Public ReadOnly Property C4_BenefitTassOrdColumn() As DataColumn
			Get
				Return dcC4_BenefitTassOrd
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
		''' Counts rows in the collection, including rows marked deleted but not yet accepted.
		''' </summary>
		Public ReadOnly Property Count() As Integer
			Get
				Return Me.Rows.Count
			End Get
		End Property

		''' <summary>
		''' An index outside 0 to Count-1 throws from the Rows collection.
		''' </summary>
		Public Default ReadOnly Property Item(ByVal index As Integer) As _740_021Row
			Get
				Return CType(Me.Rows(index), _740_021Row)
			End Get
		End Property

		''' <summary>
		''' The base clone rebuilds the columns, so InitVars must rebind the cached column fields to
		''' the copy's own columns rather than leaving them on the source table.
		''' </summary>
		Public Overrides Function Clone() As DataTable
			Dim cln As _740_021DataTable = CType(MyBase.Clone(), _740_021DataTable)

			cln.InitVars()

			Return cln
		End Function

		''' <summary>
		''' The row is created detached, with its auto-increment Sys_Identity already filled; it
		''' joins the table only through Add_740_021Row.
		''' </summary>
		Public Function New_740_021Row() As _740_021Row
			Return CType(Me.NewRow(), _740_021Row)
		End Function


		''' <summary>
		''' Rows.Remove drops the row outright instead of marking it deleted, so no pending deletion
		''' remains for a later update.
		''' </summary>
		Public Sub Remove_740_021Row(ByVal row As _740_021Row)
			Rows.Remove(row)
		End Sub

		Public Sub Add_740_021Row(ByVal row As _740_021Row)
			Me.Rows.Add(row)
		End Sub

		''' <summary>
		''' Yields the rows as Object; each is a _740_021Row because of NewRowFromBuilder.
		''' </summary>
		Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
			Return Me.Rows.GetEnumerator()
		End Function

		''' <summary>
		''' Without this override NewRow would build a plain DataRow, and the casts in
		''' New_740_021Row and Item would throw.
		''' </summary>
		Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
			Return New _740_021Row(builder)
		End Function

		Protected Overrides Function GetRowType() As Type
			Return GetType(_740_021Row)
		End Function


		''' <summary>
		''' Argument order must match the column order of the unique key; returns Nothing when no
		''' row has all five values.
		''' </summary>
		Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _740_021Row
			Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _740_021Row)
		End Function

	End Class


	''' <summary>
	''' Each property maps one column of its table to a typed value, passing the value and the
	''' column name to the base helpers.
	''' </summary>
	<System.Diagnostics.DebuggerStepThrough()> Public Class _740_021Row
		Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

		''' <summary>
		''' Taken from the owning table at construction so the properties can reach its column
		''' objects.
		''' </summary>
		Private dt740_021 As _740_021DataTable

		Friend Sub New(ByVal rb As DataRowBuilder)
			MyBase.New(rb)

			Me.dt740_021 = CType(Me.Table, _740_021DataTable)
		End Sub

		Public Property FLAG() As String
			Get
				Return GetFieldString(Me(dt740_021.FLAGColumn), _
					dt740_021.FLAGColumn.ColumnName)
			End Get
			Set(ByVal value As String)
				SetField(Me(dt740_021.FLAGColumn), _
					value, dt740_021.FLAGColumn.ColumnName)
			End Set
		End Property

		Public Property DatVar() As String
			Get
				Return GetFieldString(Me(dt740_021.DatVarColumn), _
					dt740_021.DatVarColumn.ColumnName)
			End Get
			Set(ByVal value As String)
				SetField(Me(dt740_021.DatVarColumn), _
					value, dt740_021.DatVarColumn.ColumnName)
			End Set
		End Property

		Public Property OraVar() As String
			Get
				Return GetFieldString(Me(dt740_021.OraVarColumn), _
					dt740_021.OraVarColumn.ColumnName)
			End Get
			Set(ByVal value As String)
				SetField(Me(dt740_021.OraVarColumn), _
					value, dt740_021.OraVarColumn.ColumnName)
			End Set
		End Property

		Public Property FlagEdit() As String
			Get
				Return GetFieldString(Me(dt740_021.FlagEditColumn), _
					dt740_021.FlagEditColumn.ColumnName)
			End Get
			Set(ByVal value As String)
				SetField(Me(dt740_021.FlagEditColumn), _
					value, dt740_021.FlagEditColumn.ColumnName)
			End Set
		End Property

		Public Property ChiavePadreDic() As String
			Get
				Return GetFieldString(Me(dt740_021.ChiavePadreDicColumn), _
					dt740_021.ChiavePadreDicColumn.ColumnName)
			End Get
			Set(ByVal value As String)
				SetField(Me(dt740_021.ChiavePadreDicColumn), _
					value, dt740_021.ChiavePadreDicColumn.ColumnName)
			End Set
		End Property

		Public Property ChiavePadreCustom() As String
			Get
				Return GetFieldString(Me(dt740_021.ChiavePadreCustomColumn), _
					dt740_021.ChiavePadreCustomColumn.ColumnName)
			End Get
			Set(ByVal value As String)
				SetField(Me(dt740_021.ChiavePadreCustomColumn), _
					value, dt740_021.ChiavePadreCustomColumn.ColumnName)
			End Set
		End Property

		Public Property ChiaveCustom() As String
			Get
				Return GetFieldString(Me(dt740_021.ChiaveCustomColumn), _
					dt740_021.ChiaveCustomColumn.ColumnName)
			End Get
			Set(ByVal value As String)
				SetField(Me(dt740_021.ChiaveCustomColumn), _
					value, dt740_021.ChiaveCustomColumn.ColumnName)
			End Set
		End Property

		Public Property C4_TipoLim() As Int16
			Get
				Return GetFieldShort(Me(dt740_021.C4_TipoLimColumn), _
					dt740_021.C4_TipoLimColumn.ColumnName)
			End Get
			Set(ByVal value As Int16)
				' The check is a substring search in "0|1|2", which accepts exactly 0, 1 and 2.
				' Example: 3 gives "3", which is not found, so a message box is shown and the
				' stored value stays unchanged; -1 gives "-1", also not found.
				If "0|1|2".Contains(value.ToString) = False Then
					MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna C4_TipoLim della tabella 740_021", value.ToString))
					Exit Property
				End If

				SetField(Me(dt740_021.C4_TipoLimColumn), _
					value, dt740_021.C4_TipoLimColumn.ColumnName)
			End Set
		End Property

		Public Property C4_TassOrd() As Int64
			Get
				' Passes False for the third argument; the overload below lets the caller choose
				' that flag instead.
				Return GetFieldlong(Me(dt740_021.C4_TassOrdColumn), _
					dt740_021.C4_TassOrdColumn.ColumnName, False)
			End Get
			Set(ByVal value As Int64)
				SetField(Me(dt740_021.C4_TassOrdColumn), _
					value, dt740_021.C4_TassOrdColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' Read-only overload sharing the column with C4_TassOrd but forwarding bolNegative to
		''' GetFieldlong; the same pairing repeats for the other Int64 columns.
		''' </summary>
		Public ReadOnly Property C4_TassOrd(ByVal bolNegative As Boolean) As Int64
			Get
				Return GetFieldlong(Me(dt740_021.C4_TassOrdColumn), _
					dt740_021.C4_TassOrdColumn.ColumnName, bolNegative)
			End Get
		End Property

		Public Property C4_ImpSost() As Int64
			Get
				Return GetFieldlong(Me(dt740_021.C4_ImpSostColumn), _
					dt740_021.C4_ImpSostColumn.ColumnName, False)
			End Get
			Set(ByVal value As Int64)
				SetField(Me(dt740_021.C4_ImpSostColumn), _
					value, dt740_021.C4_ImpSostColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property C4_ImpSost(ByVal bolNegative As Boolean) As Int64
			Get
				Return GetFieldlong(Me(dt740_021.C4_ImpSostColumn), _
					dt740_021.C4_ImpSostColumn.ColumnName, bolNegative)
			End Get
		End Property

		Public Property C4_RitImpSos() As Int64
			Get
				Return GetFieldlong(Me(dt740_021.C4_RitImpSosColumn), _
					dt740_021.C4_RitImpSosColumn.ColumnName, False)
			End Get
			Set(ByVal value As Int64)
				SetField(Me(dt740_021.C4_RitImpSosColumn), _
					value, dt740_021.C4_RitImpSosColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property C4_RitImpSos(ByVal bolNegative As Boolean) As Int64
			Get
				Return GetFieldlong(Me(dt740_021.C4_RitImpSosColumn), _
					dt740_021.C4_RitImpSosColumn.ColumnName, bolNegative)
			End Get
		End Property

		Public Property C4_Benefit() As Int64
			Get
				Return GetFieldlong(Me(dt740_021.C4_BenefitColumn), _
					dt740_021.C4_BenefitColumn.ColumnName, False)
			End Get
			Set(ByVal value As Int64)
				SetField(Me(dt740_021.C4_BenefitColumn), _
					value, dt740_021.C4_BenefitColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property C4_Benefit(ByVal bolNegative As Boolean) As Int64
			Get
				Return GetFieldlong(Me(dt740_021.C4_BenefitColumn), _
					dt740_021.C4_BenefitColumn.ColumnName, bolNegative)
			End Get
		End Property

		Public Property C4_BenefitTassOrd() As Int64
			Get
				Return GetFieldlong(Me(dt740_021.C4_BenefitTassOrdColumn), _
					dt740_021.C4_BenefitTassOrdColumn.ColumnName, False)
			End Get
			Set(ByVal value As Int64)
				SetField(Me(dt740_021.C4_BenefitTassOrdColumn), _
					value, dt740_021.C4_BenefitTassOrdColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property C4_BenefitTassOrd(ByVal bolNegative As Boolean) As Int64
			Get
				Return GetFieldlong(Me(dt740_021.C4_BenefitTassOrdColumn), _
					dt740_021.C4_BenefitTassOrdColumn.ColumnName, bolNegative)
			End Get
		End Property

		Public Property Sys_NumArc() As String
			Get
				Return GetFieldString(Me(dt740_021.Sys_NumArcColumn), _
					dt740_021.Sys_NumArcColumn.ColumnName)
			End Get
			Set(ByVal value As String)
				SetField(Me(dt740_021.Sys_NumArcColumn), _
					value, dt740_021.Sys_NumArcColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' Normally filled by auto-increment; setting it by hand can collide with the five-column
		''' key on an existing row.
		''' </summary>
		Public Property Sys_Identity() As Integer
			Get
				Return GetFieldInt(Me(dt740_021.Sys_IdentityColumn), _
					dt740_021.Sys_IdentityColumn.ColumnName)
			End Get
			Set(ByVal value As Integer)
				SetField(Me(dt740_021.Sys_IdentityColumn), _
					value, dt740_021.Sys_IdentityColumn.ColumnName)
			End Set
		End Property

		Public Property Sys_NumDic() As Integer
			Get
				Return GetFieldInt(Me(dt740_021.Sys_NumDicColumn), _
					dt740_021.Sys_NumDicColumn.ColumnName)
			End Get
			Set(ByVal value As Integer)
				SetField(Me(dt740_021.Sys_NumDicColumn), _
					value, dt740_021.Sys_NumDicColumn.ColumnName)
			End Set
		End Property


	End Class
End Class
