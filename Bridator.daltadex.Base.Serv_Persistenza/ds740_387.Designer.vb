Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Data

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Serializable(), _
 DebuggerStepThrough()> _
Public Class ds740_387
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Private dt740_387 As _740_387DataTable

    Public Sub New()
        MyBase.New()
        Me.InitClass()
    End Sub

    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If (Not (strSchema) Is Nothing) Then
            Dim ds As DataSet = New DataSet()
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("740_387")) Is Nothing) Then
                Me.Tables.Add(New _740_387DataTable(ds.Tables("740_387")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.InitClass()
        End If
        Me.GetSerializationData(info, context)
    End Sub

    Friend Sub InitVars()
        dt740_387 = CType(Me.Tables("740_387"), _740_387DataTable)
        If (Not (dt740_387) Is Nothing) Then
            dt740_387.InitVars()
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "ds740_387"
        Me.EnforceConstraints = True
        dt740_387 = New _740_387DataTable()
        Me.Tables.Add(dt740_387)
    End Sub

    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    Public Function GetTabellaByType(ByVal objtype As System.Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Dim table As DataTable
        For Each table In Me.Tables
            If Object.Equals(table.GetType, objtype) Then
                Return table
            End If
        Next
        Return Nothing
    End Function

    Public ReadOnly Property _740_387() As _740_387DataTable
        Get
            Return dt740_387
        End Get
    End Property

    Public Overrides Function Clone() As DataSet
        Dim ds740_387 As ds740_387 = CType(MyBase.Clone, ds740_387)
        ds740_387.InitVars()
        Return ds740_387
    End Function

    <DebuggerStepThrough()> _
   Public Class _740_387DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        Private dcFLAG As DataColumn
        Private dcChiavePadre As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcChiaveMov As DataColumn
        Private dcTipo As DataColumn
        Private dcU1Des As DataColumn
        Private dcU2 As DataColumn
        Private dcU3 As DataColumn
        Private dcU5DiCui As DataColumn
        Private dcU5DiCui2 As DataColumn
        Private dcU5DiCuiB2 As DataColumn
        Private dcU5DiCuiC2 As DataColumn
        Private dcU5DiCuiD2 As DataColumn
        Private dcU5DiCuiE2 As DataColumn
        Private dcU5 As DataColumn
        Private dcU6 As DataColumn
        Private dcU7Rit As DataColumn
        Private dcU7IvaPerAcc As DataColumn
        Private dcU7IvaSal As DataColumn
        Private dcU7IresAcc As DataColumn
        Private dcU7IresSal As DataColumn
        Private dcU7ImpSost As DataColumn
        Private dcU8 As DataColumn
        Private dcU9c1 As DataColumn
        Private dcU10 As DataColumn
        Private dcU11 As DataColumn
        Private dcRettCredito As DataColumn
        Private dcU12 As DataColumn
        Private dcU1c2 As DataColumn
        Private dcU5DiCuiF2 As DataColumn
        Private dcU9c3 As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_ProcessId As DataColumn
        Private dcSys_UserNumber As DataColumn

        Friend Sub New()
            MyBase.New("740_387")
            Me.InitClass()
            NomeDatabase = "TELROTRO-2025"
            YearForDbUnico = "2025"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "daltadex"
        End Sub

        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            NomeDatabase = "TELROTRO-2025"
            YearForDbUnico = "2025"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "daltadex"
        End Sub

        Friend Sub InitVars()
            dcFLAG = MyBase.Columns("FLAG")
            dcChiavePadre = MyBase.Columns("ChiavePadre")
            dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            dcChiaveMov = MyBase.Columns("ChiaveMov")
            dcTipo = MyBase.Columns("Tipo")
            dcU1Des = MyBase.Columns("U1Des")
            dcU2 = MyBase.Columns("U2")
            dcU3 = MyBase.Columns("U3")
            dcU5DiCui = MyBase.Columns("U5DiCui")
            dcU5DiCui2 = MyBase.Columns("U5DiCui2")
            dcU5DiCuiB2 = MyBase.Columns("U5DiCuiB2")
            dcU5DiCuiC2 = MyBase.Columns("U5DiCuiC2")
            dcU5DiCuiD2 = MyBase.Columns("U5DiCuiD2")
            dcU5DiCuiE2 = MyBase.Columns("U5DiCuiE2")
            dcU5 = MyBase.Columns("U5")
            dcU6 = MyBase.Columns("U6")
            dcU7Rit = MyBase.Columns("U7Rit")
            dcU7IvaPerAcc = MyBase.Columns("U7IvaPerAcc")
            dcU7IvaSal = MyBase.Columns("U7IvaSal")
            dcU7IresAcc = MyBase.Columns("U7IresAcc")
            dcU7IresSal = MyBase.Columns("U7IresSal")
            dcU7ImpSost = MyBase.Columns("U7ImpSost")
            dcU8 = MyBase.Columns("U8")
            dcU9c1 = MyBase.Columns("U9c1")
            dcU10 = MyBase.Columns("U10")
            dcU11 = MyBase.Columns("U11")
            dcRettCredito = MyBase.Columns("RettCredito")
            dcU12 = MyBase.Columns("U12")
            dcU1c2 = MyBase.Columns("U1c2")
            dcU5DiCuiF2 = MyBase.Columns("U5DiCuiF2")
            dcU9c3 = MyBase.Columns("U9c3")
            dcSys_Identity = MyBase.Columns("Sys_Identity")
            dcSys_ProcessId = MyBase.Columns("Sys_ProcessId")
            dcSys_UserNumber = MyBase.Columns("Sys_UserNumber")
        End Sub

        Private Sub InitClass()
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFLAG.MaxLength = 1
            MyBase.Columns.Add(dcFLAG)
            dcChiavePadre = New DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadre.MaxLength = 4
            dcChiavePadre.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadre)
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveCustom)
            dcChiaveMov = New DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveMov.MaxLength = 4
            dcChiaveMov.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveMov)
            dcTipo = New DataColumn("Tipo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcTipo.MaxLength = 2
            dcTipo.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcTipo)
            dcU1Des = New DataColumn("U1Des", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcU1Des.MaxLength = 60
            MyBase.Columns.Add(dcU1Des)
            dcU2 = New DataColumn("U2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcU2)
            dcU3 = New DataColumn("U3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcU3)
            dcU5DiCui = New DataColumn("U5DiCui", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcU5DiCui)
            dcU5DiCui2 = New DataColumn("U5DiCui2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcU5DiCui2)
            dcU5DiCuiB2 = New DataColumn("U5DiCuiB2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcU5DiCuiB2)
            dcU5DiCuiC2 = New DataColumn("U5DiCuiC2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcU5DiCuiC2)
            dcU5DiCuiD2 = New DataColumn("U5DiCuiD2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcU5DiCuiD2)
            dcU5DiCuiE2 = New DataColumn("U5DiCuiE2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcU5DiCuiE2)
            dcU5 = New DataColumn("U5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcU5)
            dcU6 = New DataColumn("U6", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcU6)
            dcU7Rit = New DataColumn("U7Rit", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcU7Rit)
            dcU7IvaPerAcc = New DataColumn("U7IvaPerAcc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcU7IvaPerAcc)
            dcU7IvaSal = New DataColumn("U7IvaSal", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcU7IvaSal)
            dcU7IresAcc = New DataColumn("U7IresAcc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcU7IresAcc)
            dcU7IresSal = New DataColumn("U7IresSal", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcU7IresSal)
            dcU7ImpSost = New DataColumn("U7ImpSost", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcU7ImpSost)
            dcU8 = New DataColumn("U8", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcU8)
            dcU9c1 = New DataColumn("U9c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcU9c1)
            dcU10 = New DataColumn("U10", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcU10)
            dcU11 = New DataColumn("U11", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcU11)
            dcRettCredito = New DataColumn("RettCredito", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcRettCredito.MaxLength = 1
            MyBase.Columns.Add(dcRettCredito)
            dcU12 = New DataColumn("U12", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcU12)
            dcU1c2 = New DataColumn("U1c2", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcU1c2)
            dcU5DiCuiF2 = New DataColumn("U5DiCuiF2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcU5DiCuiF2)
            dcU9c3 = New DataColumn("U9c3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcU9c3)
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)
            dcSys_ProcessId = New DataColumn("Sys_ProcessId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcSys_ProcessId)
            dcSys_UserNumber = New DataColumn("Sys_UserNumber", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcSys_UserNumber)
            Me.Constraints.Add(New UniqueConstraint("Uqc740_387", New DataColumn() {dcChiavePadre, dcChiaveCustom, dcChiaveMov, dcSys_ProcessId, dcSys_UserNumber}, True))
        End Sub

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

        Public ReadOnly Property TipoColumn() As DataColumn
            Get
                Return dcTipo
            End Get
        End Property

        Public ReadOnly Property U1DesColumn() As DataColumn
            Get
                Return dcU1Des
            End Get
        End Property

        Public ReadOnly Property U2Column() As DataColumn
            Get
                Return dcU2
            End Get
        End Property

        Public ReadOnly Property U3Column() As DataColumn
            Get
                Return dcU3
            End Get
        End Property

        Public ReadOnly Property U5DiCuiColumn() As DataColumn
            Get
                Return dcU5DiCui
            End Get
        End Property

        Public ReadOnly Property U5DiCui2Column() As DataColumn
            Get
                Return dcU5DiCui2
            End Get
        End Property

        Public ReadOnly Property U5DiCuiB2Column() As DataColumn
            Get
                Return dcU5DiCuiB2
            End Get
        End Property

        Public ReadOnly Property U5DiCuiC2Column() As DataColumn
            Get
                Return dcU5DiCuiC2
            End Get
        End Property

        Public ReadOnly Property U5DiCuiD2Column() As DataColumn
            Get
                Return dcU5DiCuiD2
            End Get
        End Property

        Public ReadOnly Property U5DiCuiE2Column() As DataColumn
            Get
                Return dcU5DiCuiE2
            End Get
        End Property

        Public ReadOnly Property U5Column() As DataColumn
            Get
                Return dcU5
            End Get
        End Property

        Public ReadOnly Property U6Column() As DataColumn
            Get
                Return dcU6
            End Get
        End Property

        Public ReadOnly Property U7RitColumn() As DataColumn
            Get
                Return dcU7Rit
            End Get
        End Property

        Public ReadOnly Property U7IvaPerAccColumn() As DataColumn
            Get
                Return dcU7IvaPerAcc
            End Get
        End Property

        Public ReadOnly Property U7IvaSalColumn() As DataColumn
            Get
                Return dcU7IvaSal
            End Get
        End Property

        Public ReadOnly Property U7IresAccColumn() As DataColumn
            Get
                Return dcU7IresAcc
            End Get
        End Property

        Public ReadOnly Property U7IresSalColumn() As DataColumn
            Get
                Return dcU7IresSal
            End Get
        End Property

        Public ReadOnly Property U7ImpSostColumn() As DataColumn
            Get
                Return dcU7ImpSost
            End Get
        End Property

        Public ReadOnly Property U8Column() As DataColumn
            Get
                Return dcU8
            End Get
        End Property

        Public ReadOnly Property U9c1Column() As DataColumn
            Get
                Return dcU9c1
            End Get
        End Property

        Public ReadOnly Property U10Column() As DataColumn
            Get
                Return dcU10
            End Get
        End Property

        Public ReadOnly Property U11Column() As DataColumn
            Get
                Return dcU11
            End Get
        End Property

        Public ReadOnly Property RettCreditoColumn() As DataColumn
            Get
                Return dcRettCredito
            End Get
        End Property

        Public ReadOnly Property U12Column() As DataColumn
            Get
                Return dcU12
            End Get
        End Property

        Public ReadOnly Property U1c2Column() As DataColumn
            Get
                Return dcU1c2
            End Get
        End Property

        Public ReadOnly Property U5DiCuiF2Column() As DataColumn
            Get
                Return dcU5DiCuiF2
            End Get
        End Property

        Public ReadOnly Property U9c3Column() As DataColumn
            Get
                Return dcU9c3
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


        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_387Row
            Get
                Return CType(Me.Rows(index), _740_387Row)
            End Get
        End Property

        Public Overrides Function Clone() As DataTable
            Dim cln As _740_387DataTable = CType(MyBase.Clone, _740_387DataTable)
            cln.InitVars()
            Return cln
        End Function

        Public Function New_740_387Row() As _740_387Row
            Return CType(Me.NewRow, _740_387Row)
        End Function

        Public Sub Remove_740_387Row(ByVal row As _740_387Row)
            Me.Rows.Remove(row)
        End Sub

        Public Sub Add_740_387Row(ByVal row As _740_387Row)
            Me.Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _740_387Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_387Row)
        End Function

        Public Function FindByKey(ByVal ChiavePadre As System.String,ByVal ChiaveCustom As System.String,ByVal ChiaveMov As System.String,ByVal Sys_ProcessId As System.Int32,ByVal Sys_UserNumber As System.Int32) As _740_387Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadre,ChiaveCustom,ChiaveMov,Sys_ProcessId,Sys_UserNumber})  , _740_387Row)
        End Function
    End Class

    <DebuggerStepThrough()> _
    Public Class _740_387Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        Private dt740_387 As _740_387DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            dt740_387 = CType(Me.Table, _740_387DataTable)
        End Sub


        Public Property FLAG() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_387.FLAGColumn), dt740_387.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt740_387.FLAGColumn), Value, dt740_387.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadre() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_387.ChiavePadreColumn), dt740_387.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt740_387.ChiavePadreColumn), Value, dt740_387.ChiavePadreColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_387.ChiaveCustomColumn), dt740_387.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt740_387.ChiaveCustomColumn), Value, dt740_387.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveMov() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_387.ChiaveMovColumn), dt740_387.ChiaveMovColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt740_387.ChiaveMovColumn), Value, dt740_387.ChiaveMovColumn.ColumnName)
            End Set
        End Property

        Public Property Tipo() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_387.TipoColumn), dt740_387.TipoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt740_387.TipoColumn), Value, dt740_387.TipoColumn.ColumnName)
            End Set
        End Property

        Public Property U1Des() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_387.U1DesColumn), dt740_387.U1DesColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt740_387.U1DesColumn), Value, dt740_387.U1DesColumn.ColumnName)
            End Set
        End Property

        Public Property U2() As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt740_387.U2Column), dt740_387.U2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Me(dt740_387.U2Column), Value, dt740_387.U2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property U2(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt740_387.U2Column), dt740_387.U2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property U3() As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt740_387.U3Column), dt740_387.U3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Me(dt740_387.U3Column), Value, dt740_387.U3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property U3(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt740_387.U3Column), dt740_387.U3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property U5DiCui() As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt740_387.U5DiCuiColumn), dt740_387.U5DiCuiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Me(dt740_387.U5DiCuiColumn), Value, dt740_387.U5DiCuiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property U5DiCui(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt740_387.U5DiCuiColumn), dt740_387.U5DiCuiColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property U5DiCui2() As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt740_387.U5DiCui2Column), dt740_387.U5DiCui2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Me(dt740_387.U5DiCui2Column), Value, dt740_387.U5DiCui2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property U5DiCui2(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt740_387.U5DiCui2Column), dt740_387.U5DiCui2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property U5DiCuiB2() As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt740_387.U5DiCuiB2Column), dt740_387.U5DiCuiB2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Me(dt740_387.U5DiCuiB2Column), Value, dt740_387.U5DiCuiB2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property U5DiCuiB2(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt740_387.U5DiCuiB2Column), dt740_387.U5DiCuiB2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property U5DiCuiC2() As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt740_387.U5DiCuiC2Column), dt740_387.U5DiCuiC2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Me(dt740_387.U5DiCuiC2Column), Value, dt740_387.U5DiCuiC2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property U5DiCuiC2(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt740_387.U5DiCuiC2Column), dt740_387.U5DiCuiC2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property U5DiCuiD2() As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt740_387.U5DiCuiD2Column), dt740_387.U5DiCuiD2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Me(dt740_387.U5DiCuiD2Column), Value, dt740_387.U5DiCuiD2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property U5DiCuiD2(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt740_387.U5DiCuiD2Column), dt740_387.U5DiCuiD2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property U5DiCuiE2() As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt740_387.U5DiCuiE2Column), dt740_387.U5DiCuiE2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Me(dt740_387.U5DiCuiE2Column), Value, dt740_387.U5DiCuiE2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property U5DiCuiE2(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt740_387.U5DiCuiE2Column), dt740_387.U5DiCuiE2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property U5() As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt740_387.U5Column), dt740_387.U5Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Me(dt740_387.U5Column), Value, dt740_387.U5Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property U5(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt740_387.U5Column), dt740_387.U5Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property U6() As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt740_387.U6Column), dt740_387.U6Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Me(dt740_387.U6Column), Value, dt740_387.U6Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property U6(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt740_387.U6Column), dt740_387.U6Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property U7Rit() As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt740_387.U7RitColumn), dt740_387.U7RitColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Me(dt740_387.U7RitColumn), Value, dt740_387.U7RitColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property U7Rit(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt740_387.U7RitColumn), dt740_387.U7RitColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property U7IvaPerAcc() As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt740_387.U7IvaPerAccColumn), dt740_387.U7IvaPerAccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Me(dt740_387.U7IvaPerAccColumn), Value, dt740_387.U7IvaPerAccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property U7IvaPerAcc(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt740_387.U7IvaPerAccColumn), dt740_387.U7IvaPerAccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property U7IvaSal() As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt740_387.U7IvaSalColumn), dt740_387.U7IvaSalColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Me(dt740_387.U7IvaSalColumn), Value, dt740_387.U7IvaSalColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property U7IvaSal(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt740_387.U7IvaSalColumn), dt740_387.U7IvaSalColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property U7IresAcc() As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt740_387.U7IresAccColumn), dt740_387.U7IresAccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Me(dt740_387.U7IresAccColumn), Value, dt740_387.U7IresAccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property U7IresAcc(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt740_387.U7IresAccColumn), dt740_387.U7IresAccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property U7IresSal() As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt740_387.U7IresSalColumn), dt740_387.U7IresSalColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Me(dt740_387.U7IresSalColumn), Value, dt740_387.U7IresSalColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property U7IresSal(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt740_387.U7IresSalColumn), dt740_387.U7IresSalColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property U7ImpSost() As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt740_387.U7ImpSostColumn), dt740_387.U7ImpSostColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Me(dt740_387.U7ImpSostColumn), Value, dt740_387.U7ImpSostColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property U7ImpSost(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt740_387.U7ImpSostColumn), dt740_387.U7ImpSostColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property U8() As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt740_387.U8Column), dt740_387.U8Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Me(dt740_387.U8Column), Value, dt740_387.U8Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property U8(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt740_387.U8Column), dt740_387.U8Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property U9c1() As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt740_387.U9c1Column), dt740_387.U9c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Me(dt740_387.U9c1Column), Value, dt740_387.U9c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property U9c1(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt740_387.U9c1Column), dt740_387.U9c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property U10() As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt740_387.U10Column), dt740_387.U10Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Me(dt740_387.U10Column), Value, dt740_387.U10Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property U10(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt740_387.U10Column), dt740_387.U10Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property U11() As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt740_387.U11Column), dt740_387.U11Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Me(dt740_387.U11Column), Value, dt740_387.U11Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property U11(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt740_387.U11Column), dt740_387.U11Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property RettCredito() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_387.RettCreditoColumn), dt740_387.RettCreditoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt740_387.RettCreditoColumn), Value, dt740_387.RettCreditoColumn.ColumnName)
            End Set
        End Property

        Public Property U12() As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt740_387.U12Column), dt740_387.U12Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Me(dt740_387.U12Column), Value, dt740_387.U12Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property U12(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt740_387.U12Column), dt740_387.U12Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property U1c2() As Int16
            Get
                Return MyBase.GetFieldShort(Me(dt740_387.U1c2Column), dt740_387.U1c2Column.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                MyBase.SetField(Me(dt740_387.U1c2Column), Value, dt740_387.U1c2Column.ColumnName)
            End Set
        End Property

        Public Property U5DiCuiF2() As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt740_387.U5DiCuiF2Column), dt740_387.U5DiCuiF2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Me(dt740_387.U5DiCuiF2Column), Value, dt740_387.U5DiCuiF2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property U5DiCuiF2(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt740_387.U5DiCuiF2Column), dt740_387.U5DiCuiF2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property U9c3() As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt740_387.U9c3Column), dt740_387.U9c3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Me(dt740_387.U9c3Column), Value, dt740_387.U9c3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property U9c3(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt740_387.U9c3Column), dt740_387.U9c3Column.ColumnName, bolNegative)
            End Get
        End Property


        Public Property Sys_Identity() As Int32
            Get
                Return MyBase.GetFieldInt(Me(dt740_387.Sys_IdentityColumn), dt740_387.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                MyBase.SetField(Me(dt740_387.Sys_IdentityColumn), Value, dt740_387.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_ProcessId() As Int32
            Get
                Return MyBase.GetFieldInt(Me(dt740_387.Sys_ProcessIdColumn), dt740_387.Sys_ProcessIdColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                MyBase.SetField(Me(dt740_387.Sys_ProcessIdColumn), Value, dt740_387.Sys_ProcessIdColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_UserNumber() As Int32
            Get
                Return MyBase.GetFieldInt(Me(dt740_387.Sys_UserNumberColumn), dt740_387.Sys_UserNumberColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                MyBase.SetField(Me(dt740_387.Sys_UserNumberColumn), Value, dt740_387.Sys_UserNumberColumn.ColumnName)
            End Set
        End Property


    End Class


End Class
