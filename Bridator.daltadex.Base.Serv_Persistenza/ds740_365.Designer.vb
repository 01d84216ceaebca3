Option Strict Off
Option Explicit On

Imports System.Data
Imports Bridator.Framework.Base.Serv_DefBase

<Serializable(), _
 System.Diagnostics.DebuggerStepThrough()> _
Public Class ds740_365
    Inherits DataSetBase
    Private dt740_365 As _740_365DataTable
    Sub New()
        MyBase.New()
        InitClass()
    End Sub

    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New()
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If Not (strSchema Is Nothing) Then
            Dim ds As New DataSet()
            ds.ReadXmlSchema(New Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            If Not (ds.Tables("740_365") Is Nothing) Then
                Me.Tables.Add(New _740_365DataTable(ds.Tables("740_365")))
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
        dt740_365 = CType(Me.Tables("740_365"), _740_365DataTable)
        If Not (dt740_365 Is Nothing) Then
            dt740_365.InitVars()
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "ds740_365"
        Me.EnforceConstraints = True
        dt740_365 = New _740_365DataTable()
        Me.Tables.Add(dt740_365)
    End Sub

    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    Public Overloads Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        For Each item As DataTable In Me.Tables
            If Object.Equals(item.GetType, objtype) Then Return CType(item, DataTableBase)
        Next
        Return Nothing
    End Function

    Public ReadOnly Property _740_365() As _740_365DataTable
        Get
            Return Me.dt740_365
        End Get
    End Property

    Public Overrides Function Clone() As DataSet
        Dim res As ds740_365 = CType(MyBase.Clone, ds740_365)
        res.InitVars()
        Return res
    End Function

<System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_365DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcCalc_T As DataColumn
        Private dcT32c1 As DataColumn
        Private dcT32c2 As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn
        Friend Sub New()
            MyBase.New("740_365")
            InitClass()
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
            dcFLAG = MyBase.Columns("FLAG")
            dcDatVar = MyBase.Columns("DatVar")
            dcOraVar = MyBase.Columns("OraVar")
            dcFlagEdit = MyBase.Columns("FlagEdit")
            dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            dcCalc_T = MyBase.Columns("Calc_T")
            dcT32c1 = MyBase.Columns("T32c1")
            dcT32c2 = MyBase.Columns("T32c2")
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
            dcT32c1 = New DataColumn("T32c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcT32c1)
            dcT32c2 = New DataColumn("T32c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcT32c2)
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
            Me.Constraints.Add(New UniqueConstraint("Uqc740_365", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))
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

        Public ReadOnly Property T32c1Column() As DataColumn
            Get
                Return dcT32c1
            End Get
        End Property

        Public ReadOnly Property T32c2Column() As DataColumn
            Get
                Return dcT32c2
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_365Row
            Get
                Return CType(MyBase.Rows(index), _740_365Row)
            End Get
        End Property

        Public Overrides Function Clone() As DataTable
            Dim cln As _740_365DataTable = CType(MyBase.Clone, _740_365DataTable)
            cln.InitVars()
            Return cln
        End Function

        Public Function New_740_365Row() As _740_365Row
            Return CType(Me.NewRow, _740_365Row)
        End Function

        Public Sub Remove_740_365Row(ByVal row As _740_365Row)
            MyBase.Rows.Remove(row)
        End Sub

        Public Sub Add_740_365Row(ByVal row As _740_365Row)
            MyBase.Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return MyBase.Rows.GetEnumerator()
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            Return New _740_365Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_365Row)
        End Function

        Public Function FindByKey(ByVal ChiavePadreDic As System.String, ByVal ChiavePadreCustom As System.String, ByVal ChiaveCustom As System.String, ByVal Sys_NumArc As System.String, ByVal Sys_Identity As System.Int32) As _740_365Row
            Return CType(MyBase.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _740_365Row)
        End Function

    End Class

<System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_365Row
        Inherits DataRowBase

        Private dt740_365 As _740_365DataTable

        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.dt740_365 = CType(Me.Table, _740_365DataTable)
        End Sub

        Public Property FLAG() As System.String
            Get
                Return Me.GetFieldString(Me(dt740_365.FLAGColumn), dt740_365.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me(dt740_365.FLAGColumn), Value, dt740_365.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As System.String
            Get
                Return Me.GetFieldString(Me(dt740_365.DatVarColumn), dt740_365.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me(dt740_365.DatVarColumn), Value, dt740_365.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As System.String
            Get
                Return Me.GetFieldString(Me(dt740_365.OraVarColumn), dt740_365.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me(dt740_365.OraVarColumn), Value, dt740_365.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As System.String
            Get
                Return Me.GetFieldString(Me(dt740_365.FlagEditColumn), dt740_365.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me(dt740_365.FlagEditColumn), Value, dt740_365.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreDic() As System.String
            Get
                Return Me.GetFieldString(Me(dt740_365.ChiavePadreDicColumn), dt740_365.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me(dt740_365.ChiavePadreDicColumn), Value, dt740_365.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As System.String
            Get
                Return Me.GetFieldString(Me(dt740_365.ChiavePadreCustomColumn), dt740_365.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me(dt740_365.ChiavePadreCustomColumn), Value, dt740_365.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As System.String
            Get
                Return Me.GetFieldString(Me(dt740_365.ChiaveCustomColumn), dt740_365.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me(dt740_365.ChiaveCustomColumn), Value, dt740_365.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property Calc_T() As System.Int16
            Get
                Return Me.GetFieldShort(Me(dt740_365.Calc_TColumn), dt740_365.Calc_TColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                Me.SetField(Me(dt740_365.Calc_TColumn), Value, dt740_365.Calc_TColumn.ColumnName)
            End Set
        End Property

        Public Property T32c1() As System.Int64
            Get
                Return Me.GetFieldlong(Me(dt740_365.T32c1Column), dt740_365.T32c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                Me.SetField(Me(dt740_365.T32c1Column), Value, dt740_365.T32c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property T32c1(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me(dt740_365.T32c1Column), dt740_365.T32c1Column.ColumnName, bolNegative)
            End Get
        End Property


        Public Property T32c2() As System.Int64
            Get
                Return Me.GetFieldlong(Me(dt740_365.T32c2Column), dt740_365.T32c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                Me.SetField(Me(dt740_365.T32c2Column), Value, dt740_365.T32c2Column.ColumnName)
            End Set
        End Property


        Public ReadOnly Property T32c2(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me(dt740_365.T32c2Column), dt740_365.T32c2Column.ColumnName, bolNegative)
            End Get
        End Property


        Public Property Sys_NumArc() As System.String
            Get
                Return Me.GetFieldString(Me(dt740_365.Sys_NumArcColumn), dt740_365.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me(dt740_365.Sys_NumArcColumn), Value, dt740_365.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_Identity() As System.Int32
            Get
                Return Me.GetFieldInt(Me(dt740_365.Sys_IdentityColumn), dt740_365.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int32)
                Me.SetField(Me(dt740_365.Sys_IdentityColumn), Value, dt740_365.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumDic() As System.Int32
            Get
                Return Me.GetFieldInt(Me(dt740_365.Sys_NumDicColumn), dt740_365.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int32)
                Me.SetField(Me(dt740_365.Sys_NumDicColumn), Value, dt740_365.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
