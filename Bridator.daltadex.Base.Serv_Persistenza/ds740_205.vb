' Defines a typed ADO.NET DataSet that holds one table, "740_205", along with its typed table and
' row classes. The table creates thirteen columns and a primary key over ChiavePadre,
' Sys_ProcessId and Sys_UserNumber. The row class reads and writes each column through field
' helpers inherited from DataRowBase. The column fields on the set and on the table are cached
' references, so InitVars must rebind them whenever the objects are rebuilt from a schema or
' cloned; otherwise the typed accessors return Nothing.
Option Explicit On
Option Strict On
Imports Bridator.Framework.Base.Serv_DefBase
Imports System.ComponentModel
Imports System.Xml.Serialization
Imports System.Runtime.Serialization
Imports System.Xml

<Serializable()> _
<System.Diagnostics.DebuggerStepThrough()> _
Public Class ds740_205
	Inherits DataSetBase

#Region " Fields "
	''' <summary>
	''' Cached reference to the single typed table; only InitClass or InitVars assigns it, and the
	''' _740_205 property returns it.
	''' </summary>
	Private dt740_205 As _740_205DataTable
#End Region

#Region " Constructors "
	Public Sub New()
		MyBase.New()
		' InitClass builds the table and its columns from code, so a set made this way is ready to
		' use without reading any schema.
		InitClass()
	End Sub

	''' <summary>
	''' Deserialization path: it rebuilds the tables from the "XmlSchema" entry saved in the stream,
	''' and falls back to building them from code when that entry is Nothing.
	''' </summary>
	Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
		Dim schema As String = CStr(info.GetValue("XmlSchema", GetType(String)))
		If schema IsNot Nothing Then
			Dim tempds As DataSet = New DataSet()
			tempds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(schema)))
			If Not tempds.Tables("740_205") Is Nothing Then _
				Me.Tables.Add(New _740_205DataTable(tempds.Tables("740_205")))
			Me.DataSetName = tempds.DataSetName
			Me.EnforceConstraints = tempds.EnforceConstraints
			' With MissingSchemaAction.Add, Merge copies into the typed table, matched by name,
			' whatever columns and constraints the schema defines, so the table has its columns
			' only after this call.
			Me.Merge(tempds, False, System.Data.MissingSchemaAction.Add)
			' Must run after Merge: InitVars looks up columns by name, and any lookup done earlier
			' would find nothing and leave the cached fields as Nothing.
			Me.InitVars()
		Else
			Me.InitClass()
		End If
		' Row data is restored last, once the tables and columns that receive it exist.
		Me.GetSerializationData(info, context)
	End Sub

	Friend Overloads Sub InitVars()
		' If the set has no "740_205" table, the cast yields Nothing and the guard below skips
		' rebinding the columns.
		dt740_205 = CType(Tables("740_205"), _740_205DataTable)
		If (Not dt740_205 Is Nothing) Then
			dt740_205.InitVars()
		End If
	End Sub

	Private Overloads Sub InitClass()
		DataSetName = "ds740_205"
		EnforceConstraints = True

		'********************************
		'Instanzio le tabelle
		dt740_205 = New _740_205DataTable()
		Me.Tables.Add(dt740_205)
	End Sub
#End Region

#Region " IsSerializable "
	''' <summary>
	''' Returning False keeps the Tables collection out of the set's own property serialization,
	''' because the tables are rebuilt from the schema in the deserialization constructor.
	''' </summary>
	Protected Overrides Function ShouldSerializeTables() As Boolean
		Return False
	End Function

	Protected Overrides Function ShouldSerializeRelations() As Boolean
		Return False
	End Function
#End Region

#Region " Get tables from Object Type "
	''' <summary>
	''' Compares exact runtime types, so a subclass of the requested type does not match.
	''' GetTabellaByType(GetType(_740_205DataTable)) returns this set's one table; any other type
	''' returns Nothing. The cast fails if a matching table does not derive from DataTableBase.
	''' </summary>
	Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
		For Each dt As DataTable In Me.Tables
			If Object.Equals(dt.GetType(), objtype) Then
				Return CType(dt, DataTableBase)
			End If
		Next
		Return Nothing
	End Function
#End Region

#Region " Tables "
	Public ReadOnly Property _740_205() As _740_205DataTable
		Get
			Return dt740_205
		End Get
	End Property
#End Region

#Region " Clone "
	Public Overrides Function Clone() As DataSet
		' The base Clone copies the schema into a new instance of this class but leaves its cached
		' field empty; InitVars points it at the cloned table.
		Dim cln As ds740_205 = CType(MyBase.Clone, ds740_205)
		cln.InitVars()
		Return cln
	End Function
#End Region

#Region " Table 740_205 "

	''' <summary>
	''' Typed table: it defines the columns, caches their DataColumn objects in fields, and creates
	''' _740_205Row instances for its rows.
	''' </summary>
	<System.Diagnostics.DebuggerStepThrough()>
	Public Class _740_205DataTable
		Inherits DataTableBase
		Implements System.Collections.IEnumerable

#Region " Columns "
		Private dcFLAG As DataColumn
		Private dcChiavePadre As DataColumn
		Private dcCodFis As DataColumn
		Private dcReddCompl As DataColumn
		Private dcRigoDiff As DataColumn
		Private dcProgrNum As DataColumn
		Private dcDatStaDel As DataColumn
		Private dcTipoDoc As DataColumn
		Private dcNumDoc As DataColumn
		Private dcNoPres As DataColumn
		Private dcSys_Identity As DataColumn
		Private dcSys_ProcessId As DataColumn
		Private dcSys_UserNumber As DataColumn
#End Region

#Region " Constructors "
		Friend Sub New()
			' The full constructor: InitClass creates every column and the key. The base settings
			' below are the same in both constructors.
			MyBase.New("740_205")
			Me.InitClass()
			MyBase.NomeDatabase = "TELROTRO-2025"
			MyBase.YearForDbUnico = "2025"
			MyBase.Schema = ""
			MyBase.OrdineAggiornamento = 0
			MyBase.ProgramNs = "daltadex"
		End Sub

		Friend Sub New(ByVal table As DataTable)
			' Used when rebuilding from a schema; it creates no columns, so the caller must add
			' them and then call InitVars.
			MyBase.New(table.TableName)
			MyBase.NomeDatabase = "TELROTRO-2025"
			MyBase.YearForDbUnico = "2025"
			MyBase.Schema = ""
			MyBase.OrdineAggiornamento = 0
			MyBase.ProgramNs = "daltadex"
		End Sub

		Friend Overloads Sub InitVars()
			' Each lookup is by column name; if a name is absent the field becomes Nothing, and
			' the matching typed property then fails when used.
			dcFLAG = MyBase.Columns("FLAG")
			dcChiavePadre = MyBase.Columns("ChiavePadre")
			dcCodFis = MyBase.Columns("CodFis")
			dcReddCompl = MyBase.Columns("ReddCompl")
			dcRigoDiff = MyBase.Columns("RigoDiff")
			dcProgrNum = MyBase.Columns("ProgrNum")
			dcDatStaDel = MyBase.Columns("DatStaDel")
			dcTipoDoc = MyBase.Columns("TipoDoc")
			dcNumDoc = MyBase.Columns("NumDoc")
			dcNoPres = MyBase.Columns("NoPres")
			dcSys_Identity = MyBase.Columns("Sys_Identity")
			dcSys_ProcessId = MyBase.Columns("Sys_ProcessId")
			dcSys_UserNumber = MyBase.Columns("Sys_UserNumber")
		End Sub

		Private Overloads Sub InitClass()
			'Istanzio le colonne
			dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcFLAG.MaxLength = 1
			MyBase.Columns.Add(dcFLAG)
			dcChiavePadre = New DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcChiavePadre.MaxLength = 4
			' Marks ChiavePadre with a "PK" extended property, which travels with the column's
			' schema, in addition to the constraint added at the end.
			dcChiavePadre.ExtendedProperties.Add("PK", True)
			MyBase.Columns.Add(dcChiavePadre)
			dcCodFis = New DataColumn("CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcCodFis.MaxLength = 16
			MyBase.Columns.Add(dcCodFis)
			dcReddCompl = New DataColumn("ReddCompl", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcReddCompl)
			dcRigoDiff = New DataColumn("RigoDiff", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcRigoDiff)
			dcProgrNum = New DataColumn("ProgrNum", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcProgrNum.MaxLength = 10
			MyBase.Columns.Add(dcProgrNum)
			dcDatStaDel = New DataColumn("DatStaDel", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcDatStaDel.MaxLength = 8
			MyBase.Columns.Add(dcDatStaDel)
			dcTipoDoc = New DataColumn("TipoDoc", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcTipoDoc)
			dcNumDoc = New DataColumn("NumDoc", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcNumDoc.MaxLength = 40
			MyBase.Columns.Add(dcNumDoc)
			dcNoPres = New DataColumn("NoPres", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcNoPres.MaxLength = 1
			MyBase.Columns.Add(dcNoPres)
			dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
			dcSys_Identity.AllowDBNull = False
			' With seed 1 and step 1, the first new row in an empty table gets Sys_Identity 1 and
			' the next gets 2.
			dcSys_Identity.AutoIncrement = True
			dcSys_Identity.AutoIncrementSeed = 1
			dcSys_Identity.AutoIncrementStep = 1
			MyBase.Columns.Add(dcSys_Identity)
			dcSys_ProcessId = New DataColumn("Sys_ProcessId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcSys_ProcessId)
			dcSys_UserNumber = New DataColumn("Sys_UserNumber", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcSys_UserNumber)
			' Must come after the columns are added, because the accessors it calls return the
			' fields set above. The True argument makes these three columns the primary key, and
			' FindByKey depends on that. A row that repeats an existing combination is rejected.
			Me.Constraints.Add(New UniqueConstraint("Uqc740_205", New DataColumn() {Me.ChiavePadreColumn, Me.Sys_ProcessIdColumn, Me.Sys_UserNumberColumn}, True))
		End Sub
#End Region

#Region " Column Accessors "

		Public ReadOnly Property FLAGColumn() As DataColumn
			Get
				Return dcFLAG
			End Get
		End Property

		Public ReadOnly Property ChiavePadreColumn() As DataColumn
			Get
				Return dcChiavePadre
			End Get
		End Property

		Public ReadOnly Property CodFisColumn() As DataColumn
			Get
				Return dcCodFis
			End Get
		End Property

		Public ReadOnly Property ReddComplColumn() As DataColumn
			Get
				Return dcReddCompl
			End Get
		End Property

		Public ReadOnly Property RigoDiffColumn() As DataColumn
			Get
				Return dcRigoDiff
			End Get
		End Property

		Public ReadOnly Property ProgrNumColumn() As DataColumn
			Get
				Return dcProgrNum
			End Get
		End Property

		Public ReadOnly Property DatStaDelColumn() As DataColumn
			Get
				Return dcDatStaDel
			End Get
		End Property

		Public ReadOnly Property TipoDocColumn() As DataColumn
			Get
				Return dcTipoDoc
			End Get
		End Property

		Public ReadOnly Property NumDocColumn() As DataColumn
			Get
				Return dcNumDoc
			End Get
		End Property

		Public ReadOnly Property NoPresColumn() As DataColumn
			Get
				Return dcNoPres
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
#End Region

#Region " Count "
		Public ReadOnly Property Count() As Integer
			Get
				Return MyBase.Rows.Count
			End Get
		End Property

		Public Default ReadOnly Property Item(ByVal index As Integer) As _740_205Row
			Get
				' Index range follows Rows: an index outside 0 to Count - 1 throws instead of
				' returning Nothing.
				Return CType(MyBase.Rows(index), _740_205Row)
			End Get
		End Property
#End Region

#Region " Clone "
		Public Overrides Function Clone() As DataTable
			Dim cln As _740_205DataTable = CType(MyBase.Clone, _740_205DataTable)
			cln.InitVars()
			Return cln
		End Function
#End Region

#Region " New, Remove, Add "
		Public Function New_740_205Row() As _740_205Row
			' NewRow goes through NewRowFromBuilder, so the cast always succeeds. The row stays
			' detached until it is passed to Add_740_205Row.
			Return CType(MyBase.NewRow, _740_205Row)
		End Function

		Public Sub Remove_740_205Row(ByVal row As _740_205Row)
			Rows.Remove(row)
		End Sub

		Public Sub Add_740_205Row(ByVal row As _740_205Row)
			' Adding a row whose ChiavePadre, Sys_ProcessId and Sys_UserNumber match an existing
			' row violates Uqc740_205 and throws.
			Rows.Add(row)
		End Sub
#End Region

#Region " Standard Enumerator "
		Public Overloads Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
			Return Rows.GetEnumerator
		End Function
		''' <summary>
		''' DataTable calls this hook whenever it creates a row, which is why every row in this
		''' table is a _740_205Row.
		''' </summary>
		Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
			Return New _740_205Row(builder)
		End Function
		Protected Overrides Function GetRowType() As System.Type
			Return GetType(_740_205Row)
		End Function
#End Region
		'*********************************************************************
		'Ricerco per chiave
		'*********************************************************************
		Public Function FindByKey(ChiavePadre As System.String, Sys_ProcessId As System.Int32, Sys_UserNumber As System.Int32) As _740_205Row
			' The values must follow the key order ChiavePadre, Sys_ProcessId, Sys_UserNumber; the
			' result is Nothing when no row matches.
			Return CType(MyBase.Rows.Find(New Object() {ChiavePadre, Sys_ProcessId, Sys_UserNumber}), _740_205Row)
		End Function
	End Class

	'*********************************************************************
	'Row
	'*********************************************************************
	<System.Diagnostics.DebuggerStepThrough()>
	Public Class _740_205Row
		Inherits DataRowBase
#Region " Fields "
		''' <summary>
		''' Cached owning table, so each property reaches its column without looking it up again.
		''' </summary>
		Private dt740_205 As _740_205DataTable
#End Region

#Region " Constructors "
		Friend Sub New(ByVal rb As DataRowBuilder)
			MyBase.New(rb)
			' Me.Table is already set by the builder here, so the cast always yields the owning
			' typed table.
			dt740_205 = CType(Me.Table, _740_205DataTable)
		End Sub
#End Region

#Region " Columns "
		Public Property FLAG() As System.String
			Get
				' Every getter passes the cell value and the column name to a typed helper in
				' DataRowBase, and every setter passes the new value the same way to SetField; the
				' helpers decide how DBNull is handled.
				Return MyBase.GetFieldString(Me.Item(dt740_205.FLAGColumn), dt740_205.FLAGColumn.ColumnName)
			End Get
			Set
				MyBase.SetField(Me.Item(dt740_205.FLAGColumn), Value, dt740_205.FLAGColumn.ColumnName)
			End Set
		End Property


		Public Property ChiavePadre() As System.String
			Get
				Return MyBase.GetFieldString(Me.Item(dt740_205.ChiavePadreColumn), dt740_205.ChiavePadreColumn.ColumnName)
			End Get
			Set
				MyBase.SetField(Me.Item(dt740_205.ChiavePadreColumn), Value, dt740_205.ChiavePadreColumn.ColumnName)
			End Set
		End Property


		Public Property CodFis() As System.String
			Get
				Return MyBase.GetFieldString(Me.Item(dt740_205.CodFisColumn), dt740_205.CodFisColumn.ColumnName)
			End Get
			Set
				MyBase.SetField(Me.Item(dt740_205.CodFisColumn), Value, dt740_205.CodFisColumn.ColumnName)
			End Set
		End Property


		Public Property ReddCompl() As System.Int64
			Get
				' The parameterless form always passes False as the third helper argument; the
				' ReddCompl(bolNegative) overload below lets the caller choose it.
				Return MyBase.GetFieldlong(Me.Item(dt740_205.ReddComplColumn), dt740_205.ReddComplColumn.ColumnName, False)
			End Get
			Set
				MyBase.SetField(Me.Item(dt740_205.ReddComplColumn), Value, dt740_205.ReddComplColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property ReddCompl(bolNegative As Boolean) As System.Int64
			Get
				Return MyBase.GetFieldlong(Me.Item(dt740_205.ReddComplColumn), dt740_205.ReddComplColumn.ColumnName, bolNegative)
			End Get
		End Property


		Public Property RigoDiff() As System.Int64
			Get
				Return MyBase.GetFieldlong(Me.Item(dt740_205.RigoDiffColumn), dt740_205.RigoDiffColumn.ColumnName, False)
			End Get
			Set
				MyBase.SetField(Me.Item(dt740_205.RigoDiffColumn), Value, dt740_205.RigoDiffColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' Read-only companion of RigoDiff that forwards the caller's bolNegative flag to
		''' GetFieldlong instead of False.
		''' </summary>
		Public ReadOnly Property RigoDiff(bolNegative As Boolean) As System.Int64
			Get
				Return MyBase.GetFieldlong(Me.Item(dt740_205.RigoDiffColumn), dt740_205.RigoDiffColumn.ColumnName, bolNegative)
			End Get
		End Property


		Public Property ProgrNum() As System.String
			Get
				Return MyBase.GetFieldString(Me.Item(dt740_205.ProgrNumColumn), dt740_205.ProgrNumColumn.ColumnName)
			End Get
			Set
				MyBase.SetField(Me.Item(dt740_205.ProgrNumColumn), Value, dt740_205.ProgrNumColumn.ColumnName)
			End Set
		End Property


		Public Property DatStaDel() As System.String
			Get
				Return MyBase.GetFieldString(Me.Item(dt740_205.DatStaDelColumn), dt740_205.DatStaDelColumn.ColumnName)
			End Get
			Set
				MyBase.SetField(Me.Item(dt740_205.DatStaDelColumn), Value, dt740_205.DatStaDelColumn.ColumnName)
			End Set
		End Property


		Public Property TipoDoc() As System.Int16
			Get
				' TipoDoc is an Int16 column, so it goes through GetFieldShort rather than
				' GetFieldInt.
				Return MyBase.GetFieldShort(Me.Item(dt740_205.TipoDocColumn), dt740_205.TipoDocColumn.ColumnName)
			End Get
			Set
				MyBase.SetField(Me.Item(dt740_205.TipoDocColumn), Value, dt740_205.TipoDocColumn.ColumnName)
			End Set
		End Property


		Public Property NumDoc() As System.String
			Get
				Return MyBase.GetFieldString(Me.Item(dt740_205.NumDocColumn), dt740_205.NumDocColumn.ColumnName)
			End Get
			Set
				MyBase.SetField(Me.Item(dt740_205.NumDocColumn), Value, dt740_205.NumDocColumn.ColumnName)
			End Set
		End Property


		Public Property NoPres() As System.String
			Get
				Return MyBase.GetFieldString(Me.Item(dt740_205.NoPresColumn), dt740_205.NoPresColumn.ColumnName)
			End Get
			Set
				MyBase.SetField(Me.Item(dt740_205.NoPresColumn), Value, dt740_205.NoPresColumn.ColumnName)
			End Set
		End Property


		Public Property Sys_Identity() As System.Int32
			Get
				Return MyBase.GetFieldInt(Me.Item(dt740_205.Sys_IdentityColumn), dt740_205.Sys_IdentityColumn.ColumnName)
			End Get
			Set
				' Assigning Sys_Identity replaces the number the auto-increment produced for this
				' row.
				MyBase.SetField(Me.Item(dt740_205.Sys_IdentityColumn), Value, dt740_205.Sys_IdentityColumn.ColumnName)
			End Set
		End Property


		Public Property Sys_ProcessId() As System.Int32
			Get
				Return MyBase.GetFieldInt(Me.Item(dt740_205.Sys_ProcessIdColumn), dt740_205.Sys_ProcessIdColumn.ColumnName)
			End Get
			Set
				' Sys_ProcessId and Sys_UserNumber are part of the primary key, so changing them
				' on an attached row can collide with another row's key.
				MyBase.SetField(Me.Item(dt740_205.Sys_ProcessIdColumn), Value, dt740_205.Sys_ProcessIdColumn.ColumnName)
			End Set
		End Property


		Public Property Sys_UserNumber() As System.Int32
			Get
				Return MyBase.GetFieldInt(Me.Item(dt740_205.Sys_UserNumberColumn), dt740_205.Sys_UserNumberColumn.ColumnName)
			End Get
			Set
				MyBase.SetField(Me.Item(dt740_205.Sys_UserNumberColumn), Value, dt740_205.Sys_UserNumberColumn.ColumnName)
			End Set
		End Property

#End Region

	End Class
#End Region

End Class
