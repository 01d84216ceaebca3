' A typed DataSet holding one table named "740_132", whose rows expose typed properties over
' eleven columns. The outer class either builds the table in code through InitClass or, when
' deserialized, rebuilds it from an XML schema stored in the SerializationInfo. In both cases the
' table reference is then cached in a field. The nested table class creates its columns and a
' five-column key constraint, caches its DataColumn references, and makes its rows as _740_132Row
' through NewRowFromBuilder. Any path that gets a table without running the table's InitClass
' (schema load, Clone) must call InitVars before the column properties return anything but
' Nothing.
Option Strict On
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml

Imports Bridator.Framework.Base.Serv_DefBase

<Serializable(), DebuggerStepThrough()> _
Public Class ds740_132
	Inherits DataSetBase

	''' <summary>
	''' Cached reference to the typed table. InitClass or InitVars sets it, and it stays Nothing
	''' when a deserialized schema has no "740_132" table.
	''' </summary>
	Private dt740_132 As _740_132DataTable

#Region " Costruttori "

	Public Sub New()
		MyBase.New()
		InitClass()
	End Sub

	''' <summary>
	''' Deserialization path. It reads the schema string saved under "XmlSchema", rebuilds the
	''' structure from it, and then restores the data.
	''' </summary>
	Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
		MyBase.New()

		Dim strSchema As String
		strSchema = CStr(info.GetValue("XmlSchema", GetType(String)))

		' With no stored schema, the structure is built from code exactly as the public
		' constructor does.
		If Not (strSchema Is Nothing) Then
			Dim ds As New DataSet()
			ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))

			' The schema table is wrapped only if it exists. The wrapper takes just the name, so
			' it starts with no columns.
			If ds.Tables("740_132") IsNot Nothing Then
				Me.Tables.Add(New _740_132DataTable(ds.Tables("740_132")))
			End If

			Me.DataSetName = ds.DataSetName
			Me.EnforceConstraints = ds.EnforceConstraints
			' Merge with MissingSchemaAction.Add copies the schema's columns and constraints into
			' the typed table with the same name. That is how the wrapper created above gets its
			' columns.
			Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
			' Must follow the Merge, because the columns that InitVars looks up by name exist only
			' after it.
			Me.InitVars()
		Else
			Me.InitClass()
		End If

		' Restores the row data from info once the schema is in place, so rows land in the typed
		' table.
		Me.GetSerializationData(info, context)
	End Sub

#End Region

#Region " InitVars "

	''' <summary>
	''' Re-reads the cached table after the Tables collection was filled elsewhere. CType throws if
	''' a table named "740_132" exists but is not a _740_132DataTable. A missing table leaves the
	''' field Nothing and skips the column lookup.
	''' </summary>
	Friend Sub InitVars()
		Me.dt740_132 = CType(Me.Tables("740_132"), _740_132DataTable)
		If Me.dt740_132 IsNot Nothing Then Me.dt740_132.InitVars()
	End Sub

#End Region ' InitVars

#Region " InitClass "

	''' <summary>
	''' EnforceConstraints set to True makes the table's unique key constraint be checked whenever
	''' rows are added or changed.
	''' </summary>
	Private Sub InitClass()
		Me.DataSetName = "ds740_132"
		Me.EnforceConstraints = True

		Me.dt740_132 = New _740_132DataTable()
		Me.Tables.Add(Me.dt740_132)
	End Sub

#End Region ' InitClass

#Region " ShouldSerializeTables "
	''' <summary>
	''' Returning False from these DataSet hooks reports that the Tables and Relations collections
	''' need no separate serialization.
	''' </summary>
	Protected Overrides Function ShouldSerializeTables() As Boolean
		Return False
	End Function
#End Region ' ShouldSerializeTables

#Region " ShouldSerializeRelations "
	Protected Overrides Function ShouldSerializeRelations() As Boolean
		Return False
	End Function
#End Region ' ShouldSerializeRelations

#Region " GetTabellaByType "
	''' <summary>
	''' Matches on exact runtime type, so a subclass of objtype does not match. For example,
	''' GetType(_740_132DataTable) returns the single table here, and any other type returns
	''' Nothing.
	''' </summary>
	Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
		Dim objDT As DataTable

		For Each objDT In Me.Tables
			If Object.Equals(objDT.GetType, objtype) Then Return CType(objDT, DataTableBase)
		Next objDT

		Return Nothing
	End Function
#End Region ' GetTabellaByType

	Public ReadOnly Property _740_132() As _740_132DataTable
		Get
			Return Me.dt740_132
		End Get
	End Property

	''' <summary>
	''' MyBase.Clone gives a new instance whose cached field is not yet tied to its own tables.
	''' InitVars refreshes it from the clone's Tables.
	''' </summary>
	Public Overrides Function Clone() As DataSet
		Dim cln As ds740_132 = CType(MyBase.Clone(), ds740_132)
		cln.InitVars()
		Return cln
	End Function

#Region " Classi "

#Region " _740_132DataTable "

    <DebuggerStepThrough()> _
    Public Class _740_132DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Column references filled by InitClass when built from code, or by InitVars after columns
        ''' are added some other way.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcChiavePadre As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcChiaveMov As DataColumn
        Private dcL10CS As DataColumn
        Private dcL10RedCS As DataColumn
        Private dcL10SpeCS As DataColumn
        Private dcL10CodiceCIN As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_ProcessId As DataColumn
        Private dcSys_UserNumber As DataColumn

        ''' <summary>
        ''' Builds the columns in code and then sets fixed values for the base-class properties
        ''' NomeDatabase, YearForDbUnico, Schema, OrdineAggiornamento and ProgramNs.
        ''' </summary>
        Friend Sub New()
            MyBase.New("740_132")
            Me.InitClass()
            Me.NomeDatabase = "BNSTUDIO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Copies only the name of the given table, not its columns. The column fields stay Nothing
        ''' until columns are added and InitVars runs.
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
        ''' Looks each column up by name. A name absent from the current columns leaves that field
        ''' Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.dcFLAG = MyBase.Columns("FLAG")
            Me.dcChiavePadre = MyBase.Columns("ChiavePadre")
            Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            Me.dcChiaveMov = MyBase.Columns("ChiaveMov")
            Me.dcL10CS = MyBase.Columns("L10CS")
            Me.dcL10RedCS = MyBase.Columns("L10RedCS")
            Me.dcL10SpeCS = MyBase.Columns("L10SpeCS")
            Me.dcL10CodiceCIN = MyBase.Columns("L10CodiceCIN")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_ProcessId = MyBase.Columns("Sys_ProcessId")
            Me.dcSys_UserNumber = MyBase.Columns("Sys_UserNumber")
        End Sub

        ''' <summary>
        ''' String columns get MaxLength limits, so a longer value is rejected when set.
        ''' ChiavePadre, ChiaveCustom and ChiaveMov are tagged with the extended property "PK" =
        ''' True.
        ''' </summary>
        Private Sub InitClass()
            Me.dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFLAG.MaxLength = 1
            MyBase.Columns.Add(Me.dcFLAG)
            Me.dcChiavePadre = New DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadre.MaxLength = 4
            Me.dcChiavePadre.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadre)
            Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiaveCustom)
            Me.dcChiaveMov = New DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveMov.MaxLength = 4
            Me.dcChiaveMov.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiaveMov)
            Me.dcL10CS = New DataColumn("L10CS", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcL10CS.MaxLength = 1
            MyBase.Columns.Add(Me.dcL10CS)
            Me.dcL10RedCS = New DataColumn("L10RedCS", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcL10RedCS)
            Me.dcL10SpeCS = New DataColumn("L10SpeCS", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcL10SpeCS)
            Me.dcL10CodiceCIN = New DataColumn("L10CodiceCIN", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcL10CodiceCIN.MaxLength = 18
            MyBase.Columns.Add(Me.dcL10CodiceCIN)
            ' Auto-increment starting at 1 with step 1, so the first new row gets 1, the next 2,
            ' and so on.
            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = False
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(Me.dcSys_Identity)
            Me.dcSys_ProcessId = New DataColumn("Sys_ProcessId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcSys_ProcessId)
            Me.dcSys_UserNumber = New DataColumn("Sys_UserNumber", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcSys_UserNumber)
            ' Passing True makes these five columns the table's PrimaryKey, which FindByKey relies
            ' on. It also disallows nulls in all five, so each must be filled before a row is
            ' added. Sys_Identity is not part of this key.
            Me.Constraints.Add(New UniqueConstraint("Uqc740_132", New System.Data.DataColumn() {Me.dcChiavePadre, Me.dcChiaveCustom, Me.dcChiaveMov, Me.dcSys_ProcessId, Me.dcSys_UserNumber}, True))
        End Sub

        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                Return Me.dcFLAG
            End Get
        End Property

        Public ReadOnly Property ChiavePadreColumn() As DataColumn
            Get
                Return Me.dcChiavePadre
            End Get
        End Property

        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return Me.dcChiaveCustom
            End Get
        End Property

        Public ReadOnly Property ChiaveMovColumn() As DataColumn
            Get
                Return Me.dcChiaveMov
            End Get
        End Property

        Public ReadOnly Property L10CSColumn() As DataColumn
            Get
                Return Me.dcL10CS
            End Get
        End Property

        Public ReadOnly Property L10RedCSColumn() As DataColumn
            Get
                Return Me.dcL10RedCS
            End Get
        End Property

        Public ReadOnly Property L10SpeCSColumn() As DataColumn
            Get
                Return Me.dcL10SpeCS
            End Get
        End Property

        Public ReadOnly Property L10CodiceCINColumn() As DataColumn
            Get
                Return Me.dcL10CodiceCIN
            End Get
        End Property

        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property

        Public ReadOnly Property Sys_ProcessIdColumn() As DataColumn
            Get
                Return Me.dcSys_ProcessId
            End Get
        End Property

        Public ReadOnly Property Sys_UserNumberColumn() As DataColumn
            Get
                Return Me.dcSys_UserNumber
            End Get
        End Property


        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Casts the row at a zero-based index. An index outside 0 to Count-1 throws from Rows.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As _740_132Row
            Get
                Return CType(Me.Rows(index), _740_132Row)
            End Get
        End Property

        ''' <summary>
        ''' Same pattern as the DataSet Clone: the copied structure needs InitVars so the column
        ''' fields point at the clone's own columns.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim dt As _740_132DataTable = CType(MyBase.Clone(), _740_132DataTable)
            dt.InitVars()
            Return dt
        End Function

        ''' <summary>
        ''' NewRow goes through NewRowFromBuilder, so the cast to _740_132Row succeeds. The row
        ''' stays detached until Add_740_132Row is called.
        ''' </summary>
        Public Function New_740_132Row() As _740_132Row
            Return CType(Me.NewRow(), _740_132Row)
        End Function

        Public Sub Remove_740_132Row(ByVal row As _740_132Row)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Adding checks the five-column key, and a duplicate combination throws a
        ''' ConstraintException.
        ''' </summary>
        Public Sub Add_740_132Row(ByVal row As _740_132Row)
            Me.Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' The hook DataTable uses to build each row, which makes every row of this table a
        ''' _740_132Row.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _740_132Row(builder)
        End Function

        Protected Overrides Function GetRowType() As Type
            Return GetType(_740_132Row)
        End Function

        ''' <summary>
        ''' The value order must match the key order in the constraint: ChiavePadre, ChiaveCustom,
        ''' ChiaveMov, Sys_ProcessId, Sys_UserNumber. For example, FindByKey("A", "B", "C", 1, 2)
        ''' returns the matching row, or Nothing when no row has that combination.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_ProcessId As Int32, ByVal Sys_UserNumber As Int32) As _740_132Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, ChiaveMov, Sys_ProcessId, Sys_UserNumber}), _740_132Row)
        End Function

    End Class

#End Region ' _740_132DataTable

#Region " _740_132Row "

    <DebuggerStepThrough()> _
    Public Class _740_132Row
		Inherits DataRowBase

		''' <summary>
		''' The owning table is captured once at construction and is used by every property to reach
		''' its DataColumn.
		''' </summary>
		Private dt740_132 As _740_132DataTable

		Friend Sub New(ByVal rb As DataRowBuilder)
			MyBase.New(rb)
			Me.dt740_132 = CType(Me.Table, _740_132DataTable)
		End Sub

		''' <summary>
		''' Each property passes the current cell value and the column name to the base-class
		''' helpers. GetFieldString reads the value, and SetField writes it.
		''' </summary>
		Public Property FLAG() As String
			Get
				Return GetFieldString(Me.Item(Me.dt740_132.FLAGColumn), Me.dt740_132.FLAGColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				SetField(Me.Item(Me.dt740_132.FLAGColumn), Value, Me.dt740_132.FLAGColumn.ColumnName)
			End Set
		End Property

		Public Property ChiavePadre() As String
			Get
				Return GetFieldString(Me.Item(Me.dt740_132.ChiavePadreColumn), Me.dt740_132.ChiavePadreColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				SetField(Me.Item(Me.dt740_132.ChiavePadreColumn), Value, Me.dt740_132.ChiavePadreColumn.ColumnName)
			End Set
		End Property

		Public Property ChiaveCustom() As String
			Get
				Return GetFieldString(Me.Item(Me.dt740_132.ChiaveCustomColumn), Me.dt740_132.ChiaveCustomColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				SetField(Me.Item(Me.dt740_132.ChiaveCustomColumn), Value, Me.dt740_132.ChiaveCustomColumn.ColumnName)
			End Set
		End Property

		Public Property ChiaveMov() As String
			Get
				Return GetFieldString(Me.Item(Me.dt740_132.ChiaveMovColumn), Me.dt740_132.ChiaveMovColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				SetField(Me.Item(Me.dt740_132.ChiaveMovColumn), Value, Me.dt740_132.ChiaveMovColumn.ColumnName)
			End Set
		End Property

		Public Property L10CS() As String
			Get
				Return GetFieldString(Me.Item(Me.dt740_132.L10CSColumn), Me.dt740_132.L10CSColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				SetField(Me.Item(Me.dt740_132.L10CSColumn), Value, Me.dt740_132.L10CSColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' This parameterless form passes False as the third argument of GetFieldlong. The overload
		''' below passes the caller's bolNegative instead.
		''' </summary>
		Public Property L10RedCS() As Long
			Get
				Return GetFieldlong(Me.Item(Me.dt740_132.L10RedCSColumn), Me.dt740_132.L10RedCSColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				SetField(Me.Item(Me.dt740_132.L10RedCSColumn), Value, Me.dt740_132.L10RedCSColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' Read-only overload that forwards bolNegative to GetFieldlong. Writes go through the
		''' parameterless property.
		''' </summary>
		Public ReadOnly Property L10RedCS(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me.Item(Me.dt740_132.L10RedCSColumn), Me.dt740_132.L10RedCSColumn.ColumnName, bolNegative)
			End Get
		End Property

		''' <summary>
		''' Same read and write pattern as L10RedCS, including the bolNegative overload below.
		''' </summary>
		Public Property L10SpeCS() As Long
			Get
				Return GetFieldlong(Me.Item(Me.dt740_132.L10SpeCSColumn), Me.dt740_132.L10SpeCSColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				SetField(Me.Item(Me.dt740_132.L10SpeCSColumn), Value, Me.dt740_132.L10SpeCSColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property L10SpeCS(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me.Item(Me.dt740_132.L10SpeCSColumn), Me.dt740_132.L10SpeCSColumn.ColumnName, bolNegative)
			End Get
		End Property

		Public Property L10CodiceCIN() As String
			Get
				Return GetFieldString(Me.Item(Me.dt740_132.L10CodiceCINColumn), Me.dt740_132.L10CodiceCINColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				SetField(Me.Item(Me.dt740_132.L10CodiceCINColumn), Value, Me.dt740_132.L10CodiceCINColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' The column auto-increments on new rows, but this setter still allows an explicit value
		''' to be written.
		''' </summary>
		Public Property Sys_Identity() As Int32
			Get
				Return GetFieldInt(Me.Item(Me.dt740_132.Sys_IdentityColumn), Me.dt740_132.Sys_IdentityColumn.ColumnName)
			End Get
			Set(ByVal Value As Int32)
				SetField(Me.Item(Me.dt740_132.Sys_IdentityColumn), Value, Me.dt740_132.Sys_IdentityColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' Sys_ProcessId and Sys_UserNumber are the last two parts of the table's primary key.
		''' Changing either one on an attached row is checked against the uniqueness constraint.
		''' </summary>
		Public Property Sys_ProcessId() As Int32
			Get
				Return GetFieldInt(Me.Item(Me.dt740_132.Sys_ProcessIdColumn), Me.dt740_132.Sys_ProcessIdColumn.ColumnName)
			End Get
			Set(ByVal Value As Int32)
				SetField(Me.Item(Me.dt740_132.Sys_ProcessIdColumn), Value, Me.dt740_132.Sys_ProcessIdColumn.ColumnName)
			End Set
		End Property

		Public Property Sys_UserNumber() As Int32
			Get
				Return GetFieldInt(Me.Item(Me.dt740_132.Sys_UserNumberColumn), Me.dt740_132.Sys_UserNumberColumn.ColumnName)
			End Get
			Set(ByVal Value As Int32)
				SetField(Me.Item(Me.dt740_132.Sys_UserNumberColumn), Value, Me.dt740_132.Sys_UserNumberColumn.ColumnName)
			End Set
		End Property


	End Class
#End Region ' _740_132Row 

#End Region ' Classi

End Class
