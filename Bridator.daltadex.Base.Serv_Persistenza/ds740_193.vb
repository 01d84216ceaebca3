' Defines a typed ADO.NET dataset with one table, "740_193", and a typed row class whose
' properties read and write each column through the DataTableBase and DataRowBase helpers. A new
' dataset builds the table and its columns in code. A deserialized dataset rebuilds them from the
' XML schema stored in the serialization info and then loads the data. In both cases the cached
' table and column fields must be bound to the live Tables collection before the typed properties
' are used; InitVars does this after schema merges and clones. Rows are keyed in memory by five
' columns, which lets FindByKey look them up.
Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Runtime.Serialization

<Serializable(), _
 System.Diagnostics.DebuggerStepThrough()> _
Public Class ds740_193 : Inherits DataSetBase
#Region " Costruttori dataset "
	''' <summary>
	''' Builds a fresh dataset. InitClass creates the table with all its columns and its key, so no
	''' InitVars call is needed here.
	''' </summary>
	Public Sub New()
		MyBase.New()
		InitClass()
	End Sub

	''' <summary>
	''' Deserialization path. The schema string travels in the "XmlSchema" entry, and the rows are
	''' restored afterwards by GetSerializationData, so the table must already exist with its
	''' columns when that call runs.
	''' </summary>
	Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
		' If the "XmlSchema" entry is missing, GetValue throws a SerializationException rather
		' than returning Nothing; the Nothing branch covers an entry that was stored as null.
		Dim strSchema As String = info.GetValue("XmlSchema", GetType(String))
		If (strSchema IsNot Nothing) Then
			' Temporary dataset used only to parse the schema. It holds no rows, so the Merge
			' below transfers structure only.
			Dim ds As New DataSet()
			ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
			' Only a table named "740_193" becomes the typed table; if the schema lacks it,
			' InitVars later leaves the cached field Nothing.
			If (ds.Tables("740_193") IsNot Nothing) Then
				' The typed table is created through the constructor that takes only the name and
				' builds no columns; the columns arrive with the Merge below.
				MyBase.Tables.Add(New _740_193DataTable(ds.Tables("740_193")))
			End If
			' Name and constraint enforcement are taken from the stored schema, not from the
			' defaults InitClass would set.
			Me.DataSetName = ds.DataSetName
			Me.EnforceConstraints = ds.EnforceConstraints
			' MissingSchemaAction.Add makes the merge create the columns and the key that the
			' typed table lacks. Passing False for preserveChanges has no effect here because the
			' source has no rows.
			Me.Merge(ds, False, MissingSchemaAction.Add)
			' Must run after the merge: before it, the named columns don't exist yet and every
			' cached column field would be Nothing.
			InitVars()
		Else
			' With no schema stored, the dataset falls back to the same in-code structure a new
			' instance gets.
			InitClass()
		End If
		' Loads the serialized rows into the tables that are now in place.
		MyBase.GetSerializationData(info, context)
	End Sub

	''' <summary>
	''' Re-reads the cached table field from Tables by name, then lets the table re-read its own
	''' column fields. If the table is absent, the field becomes Nothing and the _740_193 property
	''' returns Nothing.
	''' </summary>
	Friend Sub InitVars()
		dt740_193 = CType(MyBase.Tables("740_193"), _740_193DataTable)
		If dt740_193 IsNot Nothing Then dt740_193.InitVars()
	End Sub

	Private Sub InitClass()
		' Default structure: the name is "ds740_193" and constraints are enforced, so adding a row
		' that duplicates the five-column key fails at once.
		MyBase.DataSetName = "ds740_193"
		Me.EnforceConstraints = True
		dt740_193 = New _740_193DataTable()
		MyBase.Tables.Add(dt740_193)
	End Sub

	''' <summary>
	''' Returning False tells the design-time serializer not to persist Tables, because the table is
	''' recreated by InitClass or from the stored schema.
	''' </summary>
	Protected Overrides Function ShouldSerializeTables() As Boolean
		Return False
	End Function

	''' <summary>
	''' Same rule for Relations; this dataset defines none.
	''' </summary>
	Protected Overrides Function ShouldSerializeRelations() As Boolean
		Return False
	End Function

	''' <summary>
	''' Returns the first table whose runtime type equals objtype exactly; a base or derived type
	''' doesn't match, and no match yields Nothing. Example: GetType(_740_193DataTable) returns the
	''' same table as the _740_193 property.
	''' </summary>
	Public Function GetTabellaByType(objtype As Type) As DataTableBase
		For Each dt As DataTable In MyBase.Tables
			If Object.Equals(dt.GetType, objtype) Then
				Return DirectCast(dt, DataTableBase)
			End If
		Next
		Return Nothing
	End Function
#End Region

#Region " Dichiarazione tabelle nel dataset "
	''' <summary>
	''' Cached reference to the single table, kept in step with Tables by InitClass and InitVars.
	''' </summary>
	Private dt740_193 As _740_193DataTable
#End Region

#Region " Proprieta' tabelle del dataset "
	Public ReadOnly Property _740_193() As _740_193DataTable
		Get
			Return dt740_193
		End Get
	End Property
#End Region

#Region " Clone, Copy "
	''' <summary>
	''' The base clone copies structure without rows. InitVars then points the clone's cached fields
	''' at its own table and columns.
	''' </summary>
	Public Overloads Overrides Function Clone() As DataSet
		Dim new_ds740_193 As ds740_193 = DirectCast(MyBase.Clone(), ds740_193)
		new_ds740_193.InitVars()
		Return new_ds740_193
	End Function
#End Region

#Region " Definizioni delle datatable "
	''' <summary>
	''' Typed table. Its columns are created in InitClass for a new table, or adopted by InitVars
	''' when they come from elsewhere (a schema merge or a clone). Enumerating the table yields its
	''' rows.
	''' </summary>
	<System.Diagnostics.DebuggerStepThrough()> _
	Public Class _740_193DataTable : Inherits DataTableBase : Implements System.Collections.IEnumerable
#Region " Dichiarazione colonne "
		''' <summary>
		''' Cached column references, valid only after InitClass or InitVars has run; the typed row
		''' properties read through them.
		''' </summary>
		Private dcFLAG As DataColumn
		Private dcChiavePadre As DataColumn
		Private dcChiaveCustom As DataColumn
		Private dcChiaveMov As DataColumn
		Private dcP80ParIva As DataColumn
		Private dcP80CodId As DataColumn
		Private dcP80TipoInv As DataColumn
		Private dcP80AmmInv As DataColumn
		Private dcP80Codice As DataColumn
		Private dcP80AmmDetr As DataColumn
		Private dcP80TotDetr As DataColumn
		Private dcP80Interessi As DataColumn
		Private dcP80Detraz As DataColumn
		Private dcP80Ecced As DataColumn
		Private dcP80TotDetr50 As DataColumn
		Private dcP80AmmDetr50 As DataColumn
		Private dcSys_Identity As DataColumn
		Private dcSys_ProcessId As DataColumn
		Private dcSys_UserNumber As DataColumn
#End Region
		''' <summary>
		''' Used by the dataset's InitClass to create all columns and the key. Both constructors
		''' assign the same NomeDatabase, YearForDbUnico, Schema, OrdineAggiornamento and ProgramNs
		''' values, so a table built either way carries the same settings.
		''' </summary>
		Friend Sub New()
			MyBase.New("740_193")
			InitClass()
						Me.NomeDatabase = "TELROTRO-2025"
						Me.YearForDbUnico = "2025"
						Me.Schema = ""
						Me.OrdineAggiornamento = 0
						Me.ProgramNs = "daltadex"

		End Sub
		''' <summary>
		''' Takes only the name from the given table; no columns or rows are copied, so InitVars
		''' must run once columns have been added.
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
		''' Binds each field by column name. A column missing from Columns leaves its field Nothing,
		''' and the matching row property then throws when used.
		''' </summary>
		Friend Sub InitVars()
			dcFLAG = MyBase.Columns("FLAG")
			dcChiavePadre = MyBase.Columns("ChiavePadre")
			dcChiaveCustom = MyBase.Columns("ChiaveCustom")
			dcChiaveMov = MyBase.Columns("ChiaveMov")
			dcP80ParIva = MyBase.Columns("P80ParIva")
			dcP80CodId = MyBase.Columns("P80CodId")
			dcP80TipoInv = MyBase.Columns("P80TipoInv")
			dcP80AmmInv = MyBase.Columns("P80AmmInv")
			dcP80Codice = MyBase.Columns("P80Codice")
			dcP80AmmDetr = MyBase.Columns("P80AmmDetr")
			dcP80TotDetr = MyBase.Columns("P80TotDetr")
			dcP80Interessi = MyBase.Columns("P80Interessi")
			dcP80Detraz = MyBase.Columns("P80Detraz")
			dcP80Ecced = MyBase.Columns("P80Ecced")
			dcP80TotDetr50 = MyBase.Columns("P80TotDetr50")
			dcP80AmmDetr50 = MyBase.Columns("P80AmmDetr50")
			dcSys_Identity = MyBase.Columns("Sys_Identity")
			dcSys_ProcessId = MyBase.Columns("Sys_ProcessId")
			dcSys_UserNumber = MyBase.Columns("Sys_UserNumber")
		End Sub
		Private Sub InitClass()
			' MaxLength caps the length of string columns: storing a longer value throws
			' ArgumentException. For example, writing "AB" into FLAG (MaxLength 1) fails.
			dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, MappingType.Element)
			dcFLAG.MaxLength = 1
			MyBase.Columns.Add(dcFLAG)
			dcChiavePadre = New DataColumn("ChiavePadre", GetType(String), Nothing, MappingType.Element)
			dcChiavePadre.MaxLength = 4
			' "PK" is set on the three Chiave columns only; the in-memory key declared at the end
			' also includes Sys_ProcessId and Sys_UserNumber.
			dcChiavePadre.ExtendedProperties.Add("PK", True)
			MyBase.Columns.Add(dcChiavePadre)
			dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(String), Nothing, MappingType.Element)
			dcChiaveCustom.MaxLength = 3
			dcChiaveCustom.ExtendedProperties.Add("PK", True)
			MyBase.Columns.Add(dcChiaveCustom)
			dcChiaveMov = New DataColumn("ChiaveMov", GetType(String), Nothing, MappingType.Element)
			dcChiaveMov.MaxLength = 4
			dcChiaveMov.ExtendedProperties.Add("PK", True)
			MyBase.Columns.Add(dcChiaveMov)
			dcP80ParIva = New DataColumn("P80ParIva", GetType(String), Nothing, MappingType.Element)
			dcP80ParIva.MaxLength = 11
			MyBase.Columns.Add(dcP80ParIva)
			dcP80CodId = New DataColumn("P80CodId", GetType(String), Nothing, MappingType.Element)
			dcP80CodId.MaxLength = 20
			MyBase.Columns.Add(dcP80CodId)
			' Numeric columns get no default value, so unset fields stay DBNull until assigned.
			dcP80TipoInv = New DataColumn("P80TipoInv", GetType(Short), Nothing, MappingType.Element)
			MyBase.Columns.Add(dcP80TipoInv)
			dcP80AmmInv = New DataColumn("P80AmmInv", GetType(Long), Nothing, MappingType.Element)
			MyBase.Columns.Add(dcP80AmmInv)
			dcP80Codice = New DataColumn("P80Codice", GetType(Short), Nothing, MappingType.Element)
			MyBase.Columns.Add(dcP80Codice)
			dcP80AmmDetr = New DataColumn("P80AmmDetr", GetType(Long), Nothing, MappingType.Element)
			MyBase.Columns.Add(dcP80AmmDetr)
			dcP80TotDetr = New DataColumn("P80TotDetr", GetType(Long), Nothing, MappingType.Element)
			MyBase.Columns.Add(dcP80TotDetr)
			dcP80Interessi = New DataColumn("P80Interessi", GetType(Long), Nothing, MappingType.Element)
			MyBase.Columns.Add(dcP80Interessi)
			dcP80Detraz = New DataColumn("P80Detraz", GetType(Long), Nothing, MappingType.Element)
			MyBase.Columns.Add(dcP80Detraz)
			dcP80Ecced = New DataColumn("P80Ecced", GetType(Long), Nothing, MappingType.Element)
			MyBase.Columns.Add(dcP80Ecced)
			dcP80TotDetr50 = New DataColumn("P80TotDetr50", GetType(Long), Nothing, MappingType.Element)
			MyBase.Columns.Add(dcP80TotDetr50)
			dcP80AmmDetr50 = New DataColumn("P80AmmDetr50", GetType(Long), Nothing, MappingType.Element)
			MyBase.Columns.Add(dcP80AmmDetr50)
			' Row counter: not nullable and auto-numbered from 1 in steps of 1 within this table,
			' so three rows added to an empty table get 1, 2 and 3. It is not part of the unique
			' key.
			dcSys_Identity = New DataColumn("Sys_Identity", GetType(Integer), Nothing, MappingType.Element)
			dcSys_Identity.AllowDBNull = False
			dcSys_Identity.AutoIncrement = True
			dcSys_Identity.AutoIncrementSeed = 1
			dcSys_Identity.AutoIncrementStep = 1
			MyBase.Columns.Add(dcSys_Identity)
			dcSys_ProcessId = New DataColumn("Sys_ProcessId", GetType(Integer), Nothing, MappingType.Element)
			MyBase.Columns.Add(dcSys_ProcessId)
			dcSys_UserNumber = New DataColumn("Sys_UserNumber", GetType(Integer), Nothing, MappingType.Element)
			MyBase.Columns.Add(dcSys_UserNumber)
			' A unique constraint with isPrimaryKey True also becomes the table's PrimaryKey,
			' which FindByKey relies on. Its columns, in order, are ChiavePadre, ChiaveCustom,
			' ChiaveMov, Sys_ProcessId and Sys_UserNumber. Two rows equal on all five are rejected
			' while EnforceConstraints is True.
			MyBase.Constraints.Add(New UniqueConstraint("Uqc740_193", New DataColumn() {dcChiavePadre, dcChiaveCustom, dcChiaveMov, dcSys_ProcessId, dcSys_UserNumber}, True))
		End Sub
#Region " Proprieta' tabella "
		''' <summary>
		''' The column accessors return the cached fields, so they return Nothing until InitClass or
		''' InitVars has bound them.
		''' </summary>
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
		Public ReadOnly Property P80ParIvaColumn() As DataColumn
			Get
				Return dcP80ParIva
			End Get
		End Property
		Public ReadOnly Property P80CodIdColumn() As DataColumn
			Get
				Return dcP80CodId
			End Get
		End Property
		Public ReadOnly Property P80TipoInvColumn() As DataColumn
			Get
				Return dcP80TipoInv
			End Get
		End Property
		Public ReadOnly Property P80AmmInvColumn() As DataColumn
			Get
				Return dcP80AmmInv
			End Get
		End Property
		Public ReadOnly Property P80CodiceColumn() As DataColumn
			Get
				Return dcP80Codice
			End Get
		End Property
		Public ReadOnly Property P80AmmDetrColumn() As DataColumn
			Get
				Return dcP80AmmDetr
			End Get
		End Property
		Public ReadOnly Property P80TotDetrColumn() As DataColumn
			Get
				Return dcP80TotDetr
			End Get
		End Property
		Public ReadOnly Property P80InteressiColumn() As DataColumn
			Get
				Return dcP80Interessi
			End Get
		End Property
		Public ReadOnly Property P80DetrazColumn() As DataColumn
			Get
				Return dcP80Detraz
			End Get
		End Property
		Public ReadOnly Property P80EccedColumn() As DataColumn
			Get
				Return dcP80Ecced
			End Get
		End Property
		Public ReadOnly Property P80TotDetr50Column() As DataColumn
			Get
				Return dcP80TotDetr50
			End Get
		End Property
		Public ReadOnly Property P80AmmDetr50Column() As DataColumn
			Get
				Return dcP80AmmDetr50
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
		''' <summary>
		''' Counts the rows still in Rows, including those marked Deleted whose changes have not yet
		''' been accepted.
		''' </summary>
		Public ReadOnly Property Count() As Integer
			Get
				Return MyBase.Rows.Count
			End Get
		End Property
		''' <summary>
		''' Zero-based: an index outside 0..Count-1 throws IndexOutOfRangeException. The cast holds
		''' because every row is built by NewRowFromBuilder.
		''' </summary>
		Public Default ReadOnly Property Item(ByVal index As Integer) As _740_193Row
			Get
				Return CType(MyBase.Rows(index), _740_193Row)
			End Get
		End Property
#End Region

#Region " Clone, Copy "
		''' <summary>
		''' Copies structure only, then rebinds the column fields to the copy's own columns.
		''' </summary>
		Public Overrides Function Clone() As DataTable
			Dim new_740_193DataTable As _740_193DataTable = DirectCast(MyBase.Clone(), _740_193DataTable)
			new_740_193DataTable.InitVars()
			Return new_740_193DataTable
		End Function
#End Region

#Region " Creazione e Modifica di una riga di tabella "
		''' <summary>
		''' Returns a detached row with this table's columns; it is not in Rows until it is passed
		''' to Add_740_193Row.
		''' </summary>
		Public Function New_740_193Row() As _740_193Row
			Return DirectCast(MyBase.NewRow(), _740_193Row)
		End Function

		''' <summary>
		''' Takes the row out of Rows entirely rather than marking it Deleted, so no deleted row is
		''' left behind for a later update.
		''' </summary>
		Public Sub Remove_740_193Row(ByVal row As _740_193Row)
			MyBase.Rows.Remove(row)
		End Sub

		''' <summary>
		''' Adding checks the five-column key: a duplicate raises ConstraintException while
		''' constraints are enforced.
		''' </summary>
		Public Sub Add_740_193Row(ByVal row As _740_193Row)
			MyBase.Rows.Add(row)
		End Sub

		''' <summary>
		''' Yields the table's DataRow objects in Rows order; each one can be cast to _740_193Row.
		''' </summary>
		Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
			Return MyBase.Rows.GetEnumerator()
		End Function
		''' <summary>
		''' Called by NewRow, so every row of this table is a _740_193Row.
		''' </summary>
		Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
			Return New _740_193Row(builder)
		End Function
		''' <summary>
		''' Reports the row type to the DataTable, which uses it to build typed row arrays.
		''' </summary>
		Protected Overrides Function GetRowType() As System.Type
			Return GetType(_740_193Row)
		End Function

#End Region

#Region " Named Find "
		''' <summary>
		''' Looks up rows by the primary key set in InitClass, so the arguments must come in the
		''' key's column order. Returns Nothing when no row matches; for example, FindByKey("A",
		''' "B", "C", 1, 2) on an empty table returns Nothing.
		''' </summary>
		Public Function FindByKey(ChiavePadre As String,ChiaveCustom As String,ChiaveMov As String,Sys_ProcessId As Int32,Sys_UserNumber As Int32) As _740_193Row
			Return CType(MyBase.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, ChiaveMov, Sys_ProcessId, Sys_UserNumber}), _740_193Row)
		End Function
#End Region

	End Class
#End Region
#Region " Definizione delle DataRow "
	''' <summary>
	''' Typed row. Each property passes the column's value and the column's name to a DataRowBase
	''' helper, which reads or writes the field.
	''' </summary>
	<System.Diagnostics.DebuggerStepThrough()> _
	Public Class _740_193Row : Inherits DataRowBase
		''' <summary>
		''' Owning table, cached once in the constructor so the properties reach the column fields
		''' without casting Me.Table each time.
		''' </summary>
		Private dt740_193 As _740_193DataTable
		Friend Sub New(ByVal rb As DataRowBuilder)
			MyBase.New(rb)
			Me.dt740_193 = CType(Me.Table, _740_193DataTable)
		End Sub
#Region " Proprieta' riga "
		Public Property FLAG() As String
			Get
				' The helper receives the raw cell value, which may be DBNull, together with the
				' column name.
				Return Me.GetFieldString(MyBase.Item(dt740_193.FLAGColumn), dt740_193.FLAGColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				' The setter passes the current cell value, the new value and the column name to
				' SetField.
				Me.SetField(MyBase.Item(dt740_193.FLAGColumn), Value, dt740_193.FLAGColumn.ColumnName)
			End Set
		End Property
		Public Property ChiavePadre() As String
			Get
				Return Me.GetFieldString(MyBase.Item(dt740_193.ChiavePadreColumn), dt740_193.ChiavePadreColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				Me.SetField(MyBase.Item(dt740_193.ChiavePadreColumn), Value, dt740_193.ChiavePadreColumn.ColumnName)
			End Set
		End Property
		Public Property ChiaveCustom() As String
			Get
				Return Me.GetFieldString(MyBase.Item(dt740_193.ChiaveCustomColumn), dt740_193.ChiaveCustomColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				Me.SetField(MyBase.Item(dt740_193.ChiaveCustomColumn), Value, dt740_193.ChiaveCustomColumn.ColumnName)
			End Set
		End Property
		Public Property ChiaveMov() As String
			Get
				Return Me.GetFieldString(MyBase.Item(dt740_193.ChiaveMovColumn), dt740_193.ChiaveMovColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				Me.SetField(MyBase.Item(dt740_193.ChiaveMovColumn), Value, dt740_193.ChiaveMovColumn.ColumnName)
			End Set
		End Property
		Public Property P80ParIva() As String
			Get
				Return Me.GetFieldString(MyBase.Item(dt740_193.P80ParIvaColumn), dt740_193.P80ParIvaColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				Me.SetField(MyBase.Item(dt740_193.P80ParIvaColumn), Value, dt740_193.P80ParIvaColumn.ColumnName)
			End Set
		End Property
		Public Property P80CodId() As String
			Get
				Return Me.GetFieldString(MyBase.Item(dt740_193.P80CodIdColumn), dt740_193.P80CodIdColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				Me.SetField(MyBase.Item(dt740_193.P80CodIdColumn), Value, dt740_193.P80CodIdColumn.ColumnName)
			End Set
		End Property
		''' <summary>
		''' Short columns use GetFieldShort and follow the same pattern as the string properties.
		''' </summary>
		Public Property P80TipoInv() As Short
			Get
				Return Me.GetFieldShort(MyBase.Item(dt740_193.P80TipoInvColumn), dt740_193.P80TipoInvColumn.ColumnName)
			End Get
			Set(ByVal Value As Short)
				Me.SetField(MyBase.Item(dt740_193.P80TipoInvColumn), Value, dt740_193.P80TipoInvColumn.ColumnName)
			End Set
		End Property
		Public Property P80AmmInv() As Long
			Get
				' The parameterless getter passes False as the last helper argument, so P80AmmInv
				' returns the same as P80AmmInv(False).
				Return Me.GetFieldLong(MyBase.Item(dt740_193.P80AmmInvColumn), dt740_193.P80AmmInvColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				Me.SetField(MyBase.Item(dt740_193.P80AmmInvColumn), Value, dt740_193.P80AmmInvColumn.ColumnName)
			End Set
		End Property
		''' <summary>
		''' This read-only overload passes bolNegative through to GetFieldLong; the same pair of
		''' properties exists for every Long column.
		''' </summary>
		Public ReadOnly Property P80AmmInv(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldLong(MyBase.Item(dt740_193.P80AmmInvColumn), dt740_193.P80AmmInvColumn.ColumnName, bolNegative)
			End Get
		End Property
		Public Property P80Codice() As Short
			Get
				Return Me.GetFieldShort(MyBase.Item(dt740_193.P80CodiceColumn), dt740_193.P80CodiceColumn.ColumnName)
			End Get
			Set(ByVal Value As Short)
				Me.SetField(MyBase.Item(dt740_193.P80CodiceColumn), Value, dt740_193.P80CodiceColumn.ColumnName)
			End Set
		End Property
		Public Property P80AmmDetr() As Long
			Get
				Return Me.GetFieldLong(MyBase.Item(dt740_193.P80AmmDetrColumn), dt740_193.P80AmmDetrColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				Me.SetField(MyBase.Item(dt740_193.P80AmmDetrColumn), Value, dt740_193.P80AmmDetrColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property P80AmmDetr(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldLong(MyBase.Item(dt740_193.P80AmmDetrColumn), dt740_193.P80AmmDetrColumn.ColumnName, bolNegative)
			End Get
		End Property
		Public Property P80TotDetr() As Long
			Get
				Return Me.GetFieldLong(MyBase.Item(dt740_193.P80TotDetrColumn), dt740_193.P80TotDetrColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				Me.SetField(MyBase.Item(dt740_193.P80TotDetrColumn), Value, dt740_193.P80TotDetrColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property P80TotDetr(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldLong(MyBase.Item(dt740_193.P80TotDetrColumn), dt740_193.P80TotDetrColumn.ColumnName, bolNegative)
			End Get
		End Property
		Public Property P80Interessi() As Long
			Get
				Return Me.GetFieldLong(MyBase.Item(dt740_193.P80InteressiColumn), dt740_193.P80InteressiColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				Me.SetField(MyBase.Item(dt740_193.P80InteressiColumn), Value, dt740_193.P80InteressiColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property P80Interessi(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldLong(MyBase.Item(dt740_193.P80InteressiColumn), dt740_193.P80InteressiColumn.ColumnName, bolNegative)
			End Get
		End Property
		Public Property P80Detraz() As Long
			Get
				Return Me.GetFieldLong(MyBase.Item(dt740_193.P80DetrazColumn), dt740_193.P80DetrazColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				Me.SetField(MyBase.Item(dt740_193.P80DetrazColumn), Value, dt740_193.P80DetrazColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property P80Detraz(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldLong(MyBase.Item(dt740_193.P80DetrazColumn), dt740_193.P80DetrazColumn.ColumnName, bolNegative)
			End Get
		End Property
		Public Property P80Ecced() As Long
			Get
				Return Me.GetFieldLong(MyBase.Item(dt740_193.P80EccedColumn), dt740_193.P80EccedColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				Me.SetField(MyBase.Item(dt740_193.P80EccedColumn), Value, dt740_193.P80EccedColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property P80Ecced(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldLong(MyBase.Item(dt740_193.P80EccedColumn), dt740_193.P80EccedColumn.ColumnName, bolNegative)
			End Get
		End Property
		Public Property P80TotDetr50() As Long
			Get
				Return Me.GetFieldLong(MyBase.Item(dt740_193.P80TotDetr50Column), dt740_193.P80TotDetr50Column.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				Me.SetField(MyBase.Item(dt740_193.P80TotDetr50Column), Value, dt740_193.P80TotDetr50Column.ColumnName)
			End Set
		End Property
		Public ReadOnly Property P80TotDetr50(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldLong(MyBase.Item(dt740_193.P80TotDetr50Column), dt740_193.P80TotDetr50Column.ColumnName, bolNegative)
			End Get
		End Property
		Public Property P80AmmDetr50() As Long
			Get
				Return Me.GetFieldLong(MyBase.Item(dt740_193.P80AmmDetr50Column), dt740_193.P80AmmDetr50Column.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				Me.SetField(MyBase.Item(dt740_193.P80AmmDetr50Column), Value, dt740_193.P80AmmDetr50Column.ColumnName)
			End Set
		End Property
		Public ReadOnly Property P80AmmDetr50(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldLong(MyBase.Item(dt740_193.P80AmmDetr50Column), dt740_193.P80AmmDetr50Column.ColumnName, bolNegative)
			End Get
		End Property
		''' <summary>
		''' Sys_Identity is normally filled by the column's auto-increment; assigning it directly
		''' replaces that number for this row.
		''' </summary>
		Public Property Sys_Identity() As Integer
			Get
				Return Me.GetFieldInt(MyBase.Item(dt740_193.Sys_IdentityColumn), dt740_193.Sys_IdentityColumn.ColumnName)
			End Get
			Set(ByVal Value As Integer)
				Me.SetField(MyBase.Item(dt740_193.Sys_IdentityColumn), Value, dt740_193.Sys_IdentityColumn.ColumnName)
			End Set
		End Property
		''' <summary>
		''' Sys_ProcessId and Sys_UserNumber are part of the unique key, so changing them on a row
		''' already in the table can raise ConstraintException.
		''' </summary>
		Public Property Sys_ProcessId() As Integer
			Get
				Return Me.GetFieldInt(MyBase.Item(dt740_193.Sys_ProcessIdColumn), dt740_193.Sys_ProcessIdColumn.ColumnName)
			End Get
			Set(ByVal Value As Integer)
				Me.SetField(MyBase.Item(dt740_193.Sys_ProcessIdColumn), Value, dt740_193.Sys_ProcessIdColumn.ColumnName)
			End Set
		End Property
		Public Property Sys_UserNumber() As Integer
			Get
				Return Me.GetFieldInt(MyBase.Item(dt740_193.Sys_UserNumberColumn), dt740_193.Sys_UserNumberColumn.ColumnName)
			End Get
			Set(ByVal Value As Integer)
				Me.SetField(MyBase.Item(dt740_193.Sys_UserNumberColumn), Value, dt740_193.Sys_UserNumberColumn.ColumnName)
			End Set
		End Property
#End Region

	End Class
#End Region

End Class
