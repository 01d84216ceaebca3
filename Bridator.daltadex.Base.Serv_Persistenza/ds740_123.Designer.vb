'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Serializable(),  _
 System.Diagnostics.DebuggerStepThrough()>  _
Public Class ds740_123
	Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
	
	Private dt740_123 As _740_123DataTable
	
    Public Sub New()
        MyBase.New()
		
		Me.InitClass
		
	End Sub

    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New()
		Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
		If (Not (strSchema) Is Nothing) Then
			Dim ds As System.Data.DataSet = New System.Data.DataSet
			ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
			If (Not (ds.Tables("740_123")) Is Nothing) Then
				MyBase.Tables.Add(New _740_123DataTable(ds.Tables("740_123")))
			End If
			Me.DataSetName = ds.DataSetName
			Me.EnforceConstraints = ds.EnforceConstraints
            MyBase.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
			Me.InitClass
		End If
        MyBase.GetSerializationData(info, context)

    End Sub
	
	Friend Sub InitVars()
		Me.dt740_123 = CType(MyBase.Tables("740_123"),_740_123DataTable)
		If (Not (Me.dt740_123) Is Nothing) Then
			Me.dt740_123.InitVars
		End If
		
	End Sub
	
	Private Sub InitClass()
		Me.DataSetName = "ds740_123"
        Me.EnforceConstraints = True
        Me.dt740_123 = New _740_123DataTable
		MyBase.Tables.Add(Me.dt740_123)
		
    End Sub
	
	Protected Overrides Function ShouldSerializeTables() As System.Boolean
		Return False
	End Function
	
	Protected Overrides Function ShouldSerializeRelations() As System.Boolean
		Return False
    End Function

    Public Function GetTabellaByType(ByVal objtype As Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Dim dt As System.Data.DataTable
        For Each dt In Me.Tables
            If Object.Equals(dt.GetType, objtype) Then
                Return CType(dt, Bridator.Framework.Base.Serv_DefBase.DataTableBase)
            End If
        Next
        Return Nothing
    End Function

    Public ReadOnly Property _740_123() As _740_123DataTable
		Get
			Return Me.dt740_123
		End Get
	End Property
	
    Public Overrides Function Clone() As System.Data.DataSet
        Dim clonedSet As ds740_123 = CType(MyBase.Clone, ds740_123)
		clonedSet.InitVars
        Return clonedSet

    End Function
	
	
	'''<summary>
	'''Represents the strongly named DataTable class.
	'''</summary>
	<System.Diagnostics.DebuggerStepThrough()>  _
	Public Class _740_123DataTable
		Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
		Implements System.Collections.IEnumerable
		
		Private dcFLAG As System.Data.DataColumn
		
		Private dcChiavePadre As System.Data.DataColumn
		
		Private dcChiaveCustom As System.Data.DataColumn
		
		Private dcChiaveMov As System.Data.DataColumn
		
		Private dcC16ReddSettTur As System.Data.DataColumn
		
		Private dcC16TassOrd As System.Data.DataColumn
		
		Private dcC16ImpSost As System.Data.DataColumn
		
		Private dcC16RitImpSost As System.Data.DataColumn
		
		Private dcC16_BarTassord As System.Data.DataColumn
		
		Private dcC16_BarTasssost As System.Data.DataColumn
		
		Private dcC16_BarAssReq As System.Data.DataColumn
		
		Private dcC16ImpSostDeb As System.Data.DataColumn
		
		Private dcC16SommeAssTO As System.Data.DataColumn
		
		Private dcC16ImpSosDeb As System.Data.DataColumn
		
		Private dcC16EccImp As System.Data.DataColumn
        Private dcSys_Identity As System.Data.DataColumn
        Private dcSys_ProcessId As System.Data.DataColumn
        Private dcSys_UserNumber As System.Data.DataColumn


        Friend Sub New()
            MyBase.New("740_123")
            Me.InitClass()
            Me.NomeDatabase = "TELROTRO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub

        Friend Sub New(ByVal table As System.Data.DataTable)
            MyBase.New(table.TableName)

            Me.NomeDatabase = "TELROTRO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub

        Friend Sub InitVars()
            Me.dcFLAG = MyBase.Columns("FLAG")
            Me.dcChiavePadre = MyBase.Columns("ChiavePadre")
            Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            Me.dcChiaveMov = MyBase.Columns("ChiaveMov")
            Me.dcC16ReddSettTur = MyBase.Columns("C16ReddSettTur")
            Me.dcC16TassOrd = MyBase.Columns("C16TassOrd")
            Me.dcC16ImpSost = MyBase.Columns("C16ImpSost")
            Me.dcC16RitImpSost = MyBase.Columns("C16RitImpSost")
            Me.dcC16_BarTassord = MyBase.Columns("C16_BarTassord")
            Me.dcC16_BarTasssost = MyBase.Columns("C16_BarTasssost")
            Me.dcC16_BarAssReq = MyBase.Columns("C16_BarAssReq")
            Me.dcC16ImpSostDeb = MyBase.Columns("C16ImpSostDeb")
            Me.dcC16SommeAssTO = MyBase.Columns("C16SommeAssTO")
            Me.dcC16ImpSosDeb = MyBase.Columns("C16ImpSosDeb")
            Me.dcC16EccImp = MyBase.Columns("C16EccImp")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_ProcessId = MyBase.Columns("Sys_ProcessId")
            Me.dcSys_UserNumber = MyBase.Columns("Sys_UserNumber")

        End Sub

        Private Sub InitClass()
            Me.dcFLAG = New System.Data.DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFLAG.MaxLength = 1
            MyBase.Columns.Add(Me.dcFLAG)
            Me.dcChiavePadre = New System.Data.DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadre.MaxLength = 4
            Me.dcChiavePadre.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadre)
            Me.dcChiaveCustom = New System.Data.DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiaveCustom)
            Me.dcChiaveMov = New System.Data.DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveMov.MaxLength = 4
            Me.dcChiaveMov.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiaveMov)
            Me.dcC16ReddSettTur = New System.Data.DataColumn("C16ReddSettTur", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcC16ReddSettTur)
            Me.dcC16TassOrd = New System.Data.DataColumn("C16TassOrd", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcC16TassOrd)
            Me.dcC16ImpSost = New System.Data.DataColumn("C16ImpSost", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcC16ImpSost)
            Me.dcC16RitImpSost = New System.Data.DataColumn("C16RitImpSost", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcC16RitImpSost)
            Me.dcC16_BarTassord = New System.Data.DataColumn("C16_BarTassord", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcC16_BarTassord.MaxLength = 1
            MyBase.Columns.Add(Me.dcC16_BarTassord)
            Me.dcC16_BarTasssost = New System.Data.DataColumn("C16_BarTasssost", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcC16_BarTasssost.MaxLength = 1
            MyBase.Columns.Add(Me.dcC16_BarTasssost)
            Me.dcC16_BarAssReq = New System.Data.DataColumn("C16_BarAssReq", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcC16_BarAssReq.MaxLength = 1
            MyBase.Columns.Add(Me.dcC16_BarAssReq)
            Me.dcC16ImpSostDeb = New System.Data.DataColumn("C16ImpSostDeb", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcC16ImpSostDeb)
            Me.dcC16SommeAssTO = New System.Data.DataColumn("C16SommeAssTO", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcC16SommeAssTO)
            Me.dcC16ImpSosDeb = New System.Data.DataColumn("C16ImpSosDeb", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcC16ImpSosDeb)
            Me.dcC16EccImp = New System.Data.DataColumn("C16EccImp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcC16EccImp)
            Me.dcSys_Identity = New System.Data.DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = False
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(Me.dcSys_Identity)
            Me.dcSys_ProcessId = New System.Data.DataColumn("Sys_ProcessId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcSys_ProcessId)
            Me.dcSys_UserNumber = New System.Data.DataColumn("Sys_UserNumber", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcSys_UserNumber)
            Me.Constraints.Add(New System.Data.UniqueConstraint("Uqc740_123", New System.Data.DataColumn() {dcChiavePadre, dcChiaveCustom, dcChiaveMov, dcSys_ProcessId, dcSys_UserNumber}, True))

        End Sub

        Public ReadOnly Property FLAGColumn() As System.Data.DataColumn
            Get
                Return Me.dcFLAG
            End Get
        End Property
		
		Public ReadOnly Property ChiavePadreColumn() As System.Data.DataColumn
			Get
				Return Me.dcChiavePadre
			End Get
		End Property
		
		Public ReadOnly Property ChiaveCustomColumn() As System.Data.DataColumn
			Get
				Return Me.dcChiaveCustom
			End Get
        End Property

        Public ReadOnly Property ChiaveMovColumn() As System.Data.DataColumn
            Get
                Return Me.dcChiaveMov
            End Get
        End Property
		
		Public ReadOnly Property C16ReddSettTurColumn() As System.Data.DataColumn
			Get
				Return Me.dcC16ReddSettTur
			End Get
		End Property
		
		Public ReadOnly Property C16TassOrdColumn() As System.Data.DataColumn
			Get
				Return Me.dcC16TassOrd
			End Get
		End Property
		
		Public ReadOnly Property C16ImpSostColumn() As System.Data.DataColumn
			Get
				Return Me.dcC16ImpSost
			End Get
		End Property
		
		Public ReadOnly Property C16RitImpSostColumn() As System.Data.DataColumn
			Get
				Return Me.dcC16RitImpSost
			End Get
		End Property
		
		Public ReadOnly Property C16_BarTassordColumn() As System.Data.DataColumn
			Get
				Return Me.dcC16_BarTassord
			End Get
		End Property
		
		Public ReadOnly Property C16_BarTasssostColumn() As System.Data.DataColumn
			Get
				Return Me.dcC16_BarTasssost
			End Get
		End Property
		
		Public ReadOnly Property C16_BarAssReqColumn() As System.Data.DataColumn
			Get
				Return Me.dcC16_BarAssReq
			End Get
		End Property
		
		Public ReadOnly Property C16ImpSostDebColumn() As System.Data.DataColumn
			Get
				Return Me.dcC16ImpSostDeb
			End Get
		End Property
		
		Public ReadOnly Property C16SommeAssTOColumn() As System.Data.DataColumn
			Get
				Return Me.dcC16SommeAssTO
			End Get
		End Property
		
		Public ReadOnly Property C16ImpSosDebColumn() As System.Data.DataColumn
			Get
				Return Me.dcC16ImpSosDeb
			End Get
		End Property
		
		Public ReadOnly Property C16EccImpColumn() As System.Data.DataColumn
			Get
				Return Me.dcC16EccImp
			End Get
		End Property
		
        Public ReadOnly Property Sys_IdentityColumn() As System.Data.DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property
        Public ReadOnly Property Sys_ProcessIdColumn() As System.Data.DataColumn
            Get
                Return Me.dcSys_ProcessId
            End Get
        End Property
        Public ReadOnly Property Sys_UserNumberColumn() As System.Data.DataColumn
            Get
                Return Me.dcSys_UserNumber
            End Get
        End Property

		Public ReadOnly Property Count() As Integer
			Get
				Return Me.Rows.Count
			End Get
		End Property
		
		Public Default ReadOnly Property Item(ByVal index As Integer) As _740_123Row
			Get
				Return CType(Me.Rows(index),_740_123Row)
			End Get
		End Property
		
        Public Overrides Function Clone() As System.Data.DataTable
            Dim cln As _740_123DataTable = CType(MyBase.Clone, _740_123DataTable)
            cln.InitVars()
            Return cln
        End Function

        Public Function New_740_123Row() As _740_123Row
            Return CType(Me.NewRow, _740_123Row)
        End Function

        Public Sub Remove_740_123Row(ByVal row As _740_123Row)
            Me.Rows.Remove(row)
        End Sub

        Public Sub Add_740_123Row(ByVal row As _740_123Row)
            Me.Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            Return New _740_123Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_123Row)
        End Function

        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_ProcessId As Integer, ByVal Sys_UserNumber As Integer) As _740_123Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, ChiaveMov, Sys_ProcessId, Sys_UserNumber}), _740_123Row)
        End Function
    End Class
	
	'''<summary>
	'''Represents strongly named DataRow class.
	'''</summary>
	<System.Diagnostics.DebuggerStepThrough()>  _
    Public Class _740_123Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Private dt740_123 As _740_123DataTable

        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.dt740_123 = CType(MyBase.Table, _740_123DataTable)

        End Sub

        Public Property FLAG() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_123.FLAGColumn), Me.dt740_123.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(Me.dt740_123.FLAGColumn), Value, Me.dt740_123.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadre() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_123.ChiavePadreColumn), Me.dt740_123.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(Me.dt740_123.ChiavePadreColumn), Value, Me.dt740_123.ChiavePadreColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_123.ChiaveCustomColumn), Me.dt740_123.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(Me.dt740_123.ChiaveCustomColumn), Value, Me.dt740_123.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveMov() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_123.ChiaveMovColumn), Me.dt740_123.ChiaveMovColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(Me.dt740_123.ChiaveMovColumn), Value, Me.dt740_123.ChiaveMovColumn.ColumnName)
            End Set
        End Property

        Public Property C16ReddSettTur() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_123.C16ReddSettTurColumn), Me.dt740_123.C16ReddSettTurColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(MyBase.Item(Me.dt740_123.C16ReddSettTurColumn), Value, Me.dt740_123.C16ReddSettTurColumn.ColumnName)
            End Set
        End Property
		
        Public ReadOnly Property C16ReddSettTur(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_123.C16ReddSettTurColumn), Me.dt740_123.C16ReddSettTurColumn.ColumnName, bolNegative)
            End Get
        End Property
		
        Public Property C16TassOrd() As Long
			Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_123.C16TassOrdColumn), Me.dt740_123.C16TassOrdColumn.ColumnName, False)
            End Get
			Set
                MyBase.SetField(MyBase.Item(Me.dt740_123.C16TassOrdColumn), Value, Me.dt740_123.C16TassOrdColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C16TassOrd(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_123.C16TassOrdColumn), Me.dt740_123.C16TassOrdColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C16ImpSost() As Long
			Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_123.C16ImpSostColumn), Me.dt740_123.C16ImpSostColumn.ColumnName, False)
            End Get
			Set
                MyBase.SetField(MyBase.Item(Me.dt740_123.C16ImpSostColumn), Value, Me.dt740_123.C16ImpSostColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C16ImpSost(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_123.C16ImpSostColumn), Me.dt740_123.C16ImpSostColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C16RitImpSost() As Long
			Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_123.C16RitImpSostColumn), Me.dt740_123.C16RitImpSostColumn.ColumnName, False)
            End Get
			Set
                MyBase.SetField(MyBase.Item(Me.dt740_123.C16RitImpSostColumn), Value, Me.dt740_123.C16RitImpSostColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C16RitImpSost(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_123.C16RitImpSostColumn), Me.dt740_123.C16RitImpSostColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C16_BarTassord() As String
			Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_123.C16_BarTassordColumn), Me.dt740_123.C16_BarTassordColumn.ColumnName)
            End Get
			Set
                MyBase.SetField(MyBase.Item(Me.dt740_123.C16_BarTassordColumn), Value, Me.dt740_123.C16_BarTassordColumn.ColumnName)
            End Set
        End Property

        Public Property C16_BarTasssost() As String
			Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_123.C16_BarTasssostColumn), Me.dt740_123.C16_BarTasssostColumn.ColumnName)
            End Get
			Set
                MyBase.SetField(MyBase.Item(Me.dt740_123.C16_BarTasssostColumn), Value, Me.dt740_123.C16_BarTasssostColumn.ColumnName)
            End Set
        End Property

        Public Property C16_BarAssReq() As String
			Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_123.C16_BarAssReqColumn), Me.dt740_123.C16_BarAssReqColumn.ColumnName)
            End Get
			Set
                MyBase.SetField(MyBase.Item(Me.dt740_123.C16_BarAssReqColumn), Value, Me.dt740_123.C16_BarAssReqColumn.ColumnName)
            End Set
        End Property

        Public Property C16ImpSostDeb() As Long
			Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_123.C16ImpSostDebColumn), Me.dt740_123.C16ImpSostDebColumn.ColumnName, False)
            End Get
			Set
                MyBase.SetField(MyBase.Item(Me.dt740_123.C16ImpSostDebColumn), Value, Me.dt740_123.C16ImpSostDebColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C16ImpSostDeb(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_123.C16ImpSostDebColumn), Me.dt740_123.C16ImpSostDebColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C16SommeAssTO() As Long
			Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_123.C16SommeAssTOColumn), Me.dt740_123.C16SommeAssTOColumn.ColumnName, False)
            End Get
			Set
                MyBase.SetField(MyBase.Item(Me.dt740_123.C16SommeAssTOColumn), Value, Me.dt740_123.C16SommeAssTOColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C16SommeAssTO(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_123.C16SommeAssTOColumn), Me.dt740_123.C16SommeAssTOColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C16ImpSosDeb() As Long
			Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_123.C16ImpSosDebColumn), Me.dt740_123.C16ImpSosDebColumn.ColumnName, False)
            End Get
			Set
                MyBase.SetField(MyBase.Item(Me.dt740_123.C16ImpSosDebColumn), Value, Me.dt740_123.C16ImpSosDebColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C16ImpSosDeb(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_123.C16ImpSosDebColumn), Me.dt740_123.C16ImpSosDebColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C16EccImp() As Long
			Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_123.C16EccImpColumn), Me.dt740_123.C16EccImpColumn.ColumnName, False)
            End Get
			Set
                MyBase.SetField(MyBase.Item(Me.dt740_123.C16EccImpColumn), Value, Me.dt740_123.C16EccImpColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C16EccImp(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_123.C16EccImpColumn), Me.dt740_123.C16EccImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Sys_Identity() As Integer

            Get
                Return MyBase.GetFieldInt(MyBase.Item(Me.dt740_123.Sys_IdentityColumn), Me.dt740_123.Sys_IdentityColumn.ColumnName)

            End Get

            Set(ByVal Value As Integer)
                MyBase.SetField(MyBase.Item(Me.dt740_123.Sys_IdentityColumn), Value, Me.dt740_123.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        Public Property Sys_ProcessId() As Integer

            Get
                Return MyBase.GetFieldInt(MyBase.Item(Me.dt740_123.Sys_ProcessIdColumn), Me.dt740_123.Sys_ProcessIdColumn.ColumnName)

            End Get

            Set(ByVal Value As Integer)
                MyBase.SetField(MyBase.Item(Me.dt740_123.Sys_ProcessIdColumn), Value, Me.dt740_123.Sys_ProcessIdColumn.ColumnName)
            End Set
        End Property
        Public Property Sys_UserNumber() As Integer

            Get
                Return MyBase.GetFieldInt(MyBase.Item(Me.dt740_123.Sys_UserNumberColumn), Me.dt740_123.Sys_UserNumberColumn.ColumnName)

            End Get

            Set(ByVal Value As Integer)
                MyBase.SetField(MyBase.Item(Me.dt740_123.Sys_UserNumberColumn), Value, Me.dt740_123.Sys_UserNumberColumn.ColumnName)

            End Set
        End Property

    End Class

End Class
