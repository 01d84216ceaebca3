Option Strict Off
Option Explicit On

Imports System
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.IO
Imports System.Collections
Imports System.ComponentModel
Imports Bridator.Framework.Base.Serv_DefBase

<Serializable(), _
 System.Diagnostics.DebuggerStepThrough()> _
Public Class ds740_366
    Inherits DataSetBase

    Private dt740_366 As _740_366DataTable

    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        MyBase.New()
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If Not (strSchema Is Nothing) Then
            Dim ds As DataSet = New DataSet()
            ds.ReadXmlSchema(New XmlTextReader(New StringReader(strSchema)))
            If (Not (ds.Tables("740_366")) Is Nothing) Then
                Tables.Add(New _740_366DataTable(ds.Tables("740_366")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            InitVars()
        Else
            InitClass()
        End If
        GetSerializationData(info, context)
    End Sub

    Friend Sub InitVars()
        dt740_366 = CType(Tables("740_366"), _740_366DataTable)
        If Not (dt740_366 Is Nothing) Then
            dt740_366.InitVars()
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "ds740_366"
        Me.EnforceConstraints = True
        dt740_366 = New _740_366DataTable()
        Tables.Add(dt740_366)
    End Sub

    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function


    Public Function GetTabellaByType(ByVal objtype As Type) As _
       DataTableBase

        Dim dt As DataTable
        For Each dt In Me.Tables
            If Object.Equals(dt.GetType(), objtype) Then
                Return CType(dt, _
                   DataTableBase)
            End If
        Next dt
        Return Nothing

    End Function

    Public ReadOnly Property _740_366() As _740_366DataTable
        Get
            Return dt740_366
        End Get
    End Property

    Public Overrides Function Clone() As DataSet
        Dim cln As ds740_366 = CType(MyBase.Clone, ds740_366)
        cln.InitVars()
        Return cln
    End Function

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_366DataTable
        Inherits DataTableBase
        Implements IEnumerable 

        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcCalc_T As DataColumn
        Private dcT42c1 As DataColumn
        Private dcT42c2 As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        Friend Sub New()
            MyBase.New("740_366")
            InitClass()
            Me.NomeDatabase = "BNSTUDIO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub

        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = "BNSTUDIO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub

        Friend Sub InitVars()
            dcFLAG = MyBase.Columns("FLAG")
            dcDatVar = MyBase.Columns("DatVar")
            dcOraVar = MyBase.Columns("OraVar")
            dcFlagEdit = MyBase.Columns("FlagEdit")
            dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            dcCalc_T = MyBase.Columns("Calc_T")
            dcT42c1 = MyBase.Columns("T42c1")
            dcT42c2 = MyBase.Columns("T42c2")
            dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            dcSys_Identity = MyBase.Columns("Sys_Identity")
            dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub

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
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveCustom)
            dcCalc_T = New DataColumn("Calc_T", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCalc_T)
            dcT42c1 = New DataColumn("T42c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcT42c1)
            dcT42c2 = New DataColumn("T42c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcT42c2)
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(dcSys_NumArc)
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(dcSys_NumDic)
            Me.Constraints.Add(New System.Data.UniqueConstraint("Uqc740_366", New System.Data.DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))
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

        Public ReadOnly Property Calc_TColumn() As DataColumn
            Get
                Return dcCalc_T
            End Get
        End Property

        Public ReadOnly Property T42c1Column() As DataColumn
            Get
                Return dcT42c1
            End Get
        End Property

        Public ReadOnly Property T42c2Column() As DataColumn
            Get
                Return dcT42c2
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

        Public ReadOnly Property Count() As Integer
            Get
                Return MyBase.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_366Row
            Get
                Return CType(MyBase.Rows(index), _740_366Row)
            End Get
        End Property

        Public Overrides Function Clone() As DataTable
            Dim cln As _740_366DataTable = CType(MyBase.Clone, _740_366DataTable)
            cln.InitVars()
            Return cln
        End Function

        Public Function New_740_366Row() As _740_366Row
            Return CType(MyBase.NewRow, _740_366Row)
        End Function

        Public Sub Remove_740_366Row(ByVal row As _740_366Row)
            MyBase.Rows.Remove(row)
        End Sub

        Public Sub Add_740_366Row(ByVal row As _740_366Row)
            MyBase.Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return MyBase.Rows.GetEnumerator
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _740_366Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_366Row)
        End Function

        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Int32) As _740_366Row
            Return CType(MyBase.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _740_366Row)
        End Function
    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_366Row
        Inherits DataRowBase

        Private dt740_366 As _740_366DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            dt740_366 = CType(MyBase.Table, _740_366DataTable)
        End Sub

        Public Property FLAG() As String
            Get
                Dim col As DataColumn = dt740_366.FLAGColumn
                Return MyBase.GetFieldString(MyBase.Item(col), dt740_366.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim col As DataColumn = dt740_366.FLAGColumn
                MyBase.SetField(Of String)(MyBase.Item(col), Value, dt740_366.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Dim col As DataColumn = dt740_366.DatVarColumn
                Return MyBase.GetFieldString(MyBase.Item(col), dt740_366.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim col As DataColumn = dt740_366.DatVarColumn
                MyBase.SetField(Of String)(MyBase.Item(col), Value, dt740_366.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Dim col As DataColumn = dt740_366.OraVarColumn
                Return MyBase.GetFieldString(MyBase.Item(col), dt740_366.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim col As DataColumn = dt740_366.OraVarColumn
                MyBase.SetField(Of String)(MyBase.Item(col), Value, dt740_366.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Dim col As DataColumn = dt740_366.FlagEditColumn
                Return MyBase.GetFieldString(MyBase.Item(col), dt740_366.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim col As DataColumn = dt740_366.FlagEditColumn
                MyBase.SetField(Of String)(MyBase.Item(col), Value, dt740_366.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreDic() As String
            Get
                Dim col As DataColumn = dt740_366.ChiavePadreDicColumn
                Return MyBase.GetFieldString(MyBase.Item(col), dt740_366.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim col As DataColumn = dt740_366.ChiavePadreDicColumn
                MyBase.SetField(Of String)(MyBase.Item(col), Value, dt740_366.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Dim col As DataColumn = dt740_366.ChiavePadreCustomColumn
                Return MyBase.GetFieldString(MyBase.Item(col), dt740_366.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim col As DataColumn = dt740_366.ChiavePadreCustomColumn
                MyBase.SetField(Of String)(MyBase.Item(col), Value, dt740_366.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Dim col As DataColumn = dt740_366.ChiaveCustomColumn
                Return MyBase.GetFieldString(MyBase.Item(col), dt740_366.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim col As DataColumn = dt740_366.ChiaveCustomColumn
                MyBase.SetField(Of String)(MyBase.Item(col), Value, dt740_366.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property Calc_T() As System.Int16
            Get
                Dim col As DataColumn = dt740_366.Calc_TColumn
                Return MyBase.GetFieldShort(MyBase.Item(col), dt740_366.Calc_TColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                Dim col As DataColumn = dt740_366.Calc_TColumn
                MyBase.SetField(Of System.Int16)(MyBase.Item(col), Value, dt740_366.Calc_TColumn.ColumnName)
            End Set
        End Property

        Public Property T42c1() As System.Int64
            Get
                Dim col As DataColumn = dt740_366.T42c1Column
                Return MyBase.GetFieldlong(MyBase.Item(col), dt740_366.T42c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                Dim col As DataColumn = dt740_366.T42c1Column
                MyBase.SetField(Of System.Int64)(MyBase.Item(col), Value, dt740_366.T42c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property T42c1(ByVal bolNegative As Boolean) As System.Int64
            Get
                Dim col As DataColumn = dt740_366.T42c1Column
                Return MyBase.GetFieldlong(MyBase.Item(col), dt740_366.T42c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property T42c2() As System.Int64
            Get
                Dim col As DataColumn = dt740_366.T42c2Column
                Return MyBase.GetFieldlong(MyBase.Item(col), dt740_366.T42c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                Dim col As DataColumn = dt740_366.T42c2Column
                MyBase.SetField(Of System.Int64)(MyBase.Item(col), Value, dt740_366.T42c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property T42c2(ByVal bolNegative As Boolean) As System.Int64
            Get
                Dim col As DataColumn = dt740_366.T42c2Column
                Return MyBase.GetFieldlong(MyBase.Item(col), dt740_366.T42c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Sys_NumArc() As String
            Get
                Dim col As DataColumn = dt740_366.Sys_NumArcColumn
                Return MyBase.GetFieldString(MyBase.Item(col), dt740_366.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim col As DataColumn = dt740_366.Sys_NumArcColumn
                MyBase.SetField(Of String)(MyBase.Item(col), Value, dt740_366.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_Identity() As System.Int32
            Get
                Dim col As DataColumn = dt740_366.Sys_IdentityColumn
                Return MyBase.GetFieldInt(MyBase.Item(col), dt740_366.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int32)
                Dim col As DataColumn = dt740_366.Sys_IdentityColumn
                MyBase.SetField(Of System.Int32)(MyBase.Item(col), Value, dt740_366.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumDic() As System.Int32
            Get
                Dim col As DataColumn = dt740_366.Sys_NumDicColumn
                Return MyBase.GetFieldInt(MyBase.Item(col), dt740_366.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int32)
                Dim col As DataColumn = dt740_366.Sys_NumDicColumn
                MyBase.SetField(Of System.Int32)(MyBase.Item(col), Value, dt740_366.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
    End Class

End Class
