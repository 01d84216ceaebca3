Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.IO
Imports Bridator.Framework.Base.Serv_DefBase

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Serializable(), _
 DebuggerStepThrough()> _
Public Class ds740_698
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Private dt740_698 As _740_698DataTable

    ''' <summary>
    ''' Costruttore
    ''' </summary> 
    ''' <remarks></remarks>
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Costruttore
    ''' </summary>
    ''' <param name="info"></param>
    ''' <param name="context"></param>
    ''' <remarks></remarks>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        Dim s As String = CStr(info.GetValue("XmlSchema", GetType(System.String)))
        If (Not s Is Nothing) Then
            Dim ds As System.Data.DataSet = New System.Data.DataSet
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(s)))
            If (Not ds.Tables("740_698") Is Nothing) Then
                MyBase.Tables.Add(New _740_698DataTable(ds.Tables("740_698")))
            End If
            MyBase.DataSetName = ds.DataSetName
            MyBase.EnforceConstraints = ds.EnforceConstraints
            MyBase.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.InitClass()
        End If
        MyBase.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' InitVars
    ''' </summary>
    ''' <remarks></remarks>
    Friend Sub InitVars()
        dt740_698 = CType(MyBase.Tables("740_698"), _740_698DataTable)
        If Not dt740_698 Is Nothing Then dt740_698.InitVars()
    End Sub

    ''' <summary>
    ''' InitClass()
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub InitClass()
        MyBase.DataSetName = "ds740_698"
        MyBase.EnforceConstraints = True
        dt740_698 = New _740_698DataTable
        Tables.Add(dt740_698)
    End Sub

    ''' <summary>
    ''' ShouldSerializeTables
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' ShouldSerializeRelations
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' GetTabellaByType
    ''' </summary>
    ''' <param name="objtype"></param>
    ''' <remarks></remarks>
    Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
        For Each t As DataTable In Me.Tables
            If Object.Equals(t.GetType(), objtype) Then
                Return CType(t, DataTableBase)
            End If
        Next
        Return Nothing
    End Function

    Public ReadOnly Property _740_698() As _740_698DataTable
        Get
            Return dt740_698
        End Get
    End Property

    ''' <summary>
    ''' CloneTypedDataSet
    ''' </summary>
    ''' <remarks></remarks>
    Public Overrides Function Clone() As System.Data.DataSet
        Dim ds As ds740_698 = CType(MyBase.Clone(), ds740_698)
        ds.InitVars()
        Return ds
    End Function


#Region " _740_698DataTable "

    <DebuggerStepThrough()> _
    Public Class _740_698DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        Private dcFLAG As System.Data.DataColumn
        Private dcDatVar As System.Data.DataColumn
        Private dcOraVar As System.Data.DataColumn
        Private dcFlagEdit As System.Data.DataColumn
        Private dcChiavePadreDic As System.Data.DataColumn
        Private dcChiavePadreCustom As System.Data.DataColumn
        Private dcChiavePadreMov As System.Data.DataColumn
        Private dcChiaveCustom As System.Data.DataColumn
        Private dcChiaveMov As System.Data.DataColumn
        Private dcFabbPrec As System.Data.DataColumn
        Private dcRendCat As System.Data.DataColumn
        Private dcUtilizzo As System.Data.DataColumn
        Private dcGiorni As System.Data.DataColumn
        Private dcQuotaPos As System.Data.DataColumn
        Private dcCalcRid As System.Data.DataColumn
        Private dcCanone As System.Data.DataColumn
        Private dcSpeseMan As System.Data.DataColumn
        Private dcCasiPar As System.Data.DataColumn
        Private dcCedoSecca As System.Data.DataColumn
        Private dcOpzioneCedoSecca As System.Data.DataColumn
        Private dcCalcEseImu As System.Data.DataColumn
        Private dcEseImu As System.Data.DataColumn
        Private dcRendRiv As System.Data.DataColumn
        Private dcRedEff As System.Data.DataColumn
        Private dcSpeMan As System.Data.DataColumn
        Private dcQuoReMagQuoCan As System.Data.DataColumn
        Private dcAltriDati As System.Data.DataColumn
        Private dcOpzCedoSecca As System.Data.DataColumn
        Private dcCanoneStab As System.Data.DataColumn
        Private dcEseImuBar As System.Data.DataColumn
        Private dcSys_NumArc As System.Data.DataColumn
        Private dcSys_Identity As System.Data.DataColumn
        Private dcSys_NumDic As System.Data.DataColumn

        ''' <summary>
        ''' Costruttore
        ''' </summary>
        ''' <remarks></remarks>
        Friend Sub New()
            MyBase.New("740_698")
            InitClass()
            Me.NomeDatabase = "TELROTRO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Costruttore
        ''' </summary>
        ''' <param name="table"></param>
        ''' <remarks></remarks>
        Friend Sub New(ByVal table As System.Data.DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = "TELROTRO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' InitVars
        ''' </summary>
        ''' <remarks></remarks>
        Friend Sub InitVars()
            dcFLAG = MyBase.Columns("FLAG")
            dcDatVar = MyBase.Columns("DatVar")
            dcOraVar = MyBase.Columns("OraVar")
            dcFlagEdit = MyBase.Columns("FlagEdit")
            dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            dcChiavePadreMov = MyBase.Columns("ChiavePadreMov")
            dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            dcChiaveMov = MyBase.Columns("ChiaveMov")
            dcFabbPrec = MyBase.Columns("FabbPrec")
            dcRendCat = MyBase.Columns("RendCat")
            dcUtilizzo = MyBase.Columns("Utilizzo")
            dcGiorni = MyBase.Columns("Giorni")
            dcQuotaPos = MyBase.Columns("QuotaPos")
            dcCalcRid = MyBase.Columns("CalcRid")
            dcCanone = MyBase.Columns("Canone")
            dcSpeseMan = MyBase.Columns("SpeseMan")
            dcCasiPar = MyBase.Columns("CasiPar")
            dcCedoSecca = MyBase.Columns("CedoSecca")
            dcOpzioneCedoSecca = MyBase.Columns("OpzioneCedoSecca")
            dcCalcEseImu = MyBase.Columns("CalcEseImu")
            dcEseImu = MyBase.Columns("EseImu")
            dcRendRiv = MyBase.Columns("RendRiv")
            dcRedEff = MyBase.Columns("RedEff")
            dcSpeMan = MyBase.Columns("SpeMan")
            dcQuoReMagQuoCan = MyBase.Columns("QuoReMagQuoCan")
            dcAltriDati = MyBase.Columns("AltriDati")
            dcOpzCedoSecca = MyBase.Columns("OpzCedoSecca")
            dcCanoneStab = MyBase.Columns("CanoneStab")
            dcEseImuBar = MyBase.Columns("EseImuBar")
            dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            dcSys_Identity = MyBase.Columns("Sys_Identity")
            dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub

        ''' <summary>
        ''' InitClass
        ''' </summary>
        ''' <remarks></remarks>
        Private Sub InitClass()
            dcFLAG = New System.Data.DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFLAG.MaxLength = 1
            MyBase.Columns.Add(dcFLAG)
            dcDatVar = New System.Data.DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDatVar.MaxLength = 6
            MyBase.Columns.Add(dcDatVar)
            dcOraVar = New System.Data.DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            MyBase.Columns.Add(dcOraVar)
            dcFlagEdit = New System.Data.DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(dcFlagEdit)
            dcChiavePadreDic = New System.Data.DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreDic.MaxLength = 4
            dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreDic)
            dcChiavePadreCustom = New System.Data.DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreCustom.MaxLength = 3
            dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreCustom)
            dcChiavePadreMov = New System.Data.DataColumn("ChiavePadreMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreMov.MaxLength = 4
            dcChiavePadreMov.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreMov)
            dcChiaveCustom = New System.Data.DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveCustom)
            dcChiaveMov = New System.Data.DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveMov.MaxLength = 4
            dcChiaveMov.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveMov)
            dcFabbPrec = New System.Data.DataColumn("FabbPrec", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFabbPrec.MaxLength = 1
            MyBase.Columns.Add(dcFabbPrec)
            dcRendCat = New System.Data.DataColumn("RendCat", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcRendCat)
            dcUtilizzo = New System.Data.DataColumn("Utilizzo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcUtilizzo)
            dcGiorni = New System.Data.DataColumn("Giorni", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcGiorni)
            dcQuotaPos = New System.Data.DataColumn("QuotaPos", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcQuotaPos)
            dcCalcRid = New System.Data.DataColumn("CalcRid", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCalcRid)
            dcCanone = New System.Data.DataColumn("Canone", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCanone)
            dcSpeseMan = New System.Data.DataColumn("SpeseMan", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcSpeseMan)
            dcCasiPar = New System.Data.DataColumn("CasiPar", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCasiPar)
            dcCedoSecca = New System.Data.DataColumn("CedoSecca", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCedoSecca)
            dcOpzioneCedoSecca = New System.Data.DataColumn("OpzioneCedoSecca", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcOpzioneCedoSecca.MaxLength = 1
            MyBase.Columns.Add(dcOpzioneCedoSecca)
            dcCalcEseImu = New System.Data.DataColumn("CalcEseImu", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCalcEseImu)
            dcEseImu = New System.Data.DataColumn("EseImu", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcEseImu)
            dcRendRiv = New System.Data.DataColumn("RendRiv", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcRendRiv)
            dcRedEff = New System.Data.DataColumn("RedEff", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcRedEff)
            dcSpeMan = New System.Data.DataColumn("SpeMan", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcSpeMan)
            dcQuoReMagQuoCan = New System.Data.DataColumn("QuoReMagQuoCan", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcQuoReMagQuoCan.MaxLength = 1
            MyBase.Columns.Add(dcQuoReMagQuoCan)
            dcAltriDati = New System.Data.DataColumn("AltriDati", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcAltriDati)
            dcOpzCedoSecca = New System.Data.DataColumn("OpzCedoSecca", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcOpzCedoSecca.MaxLength = 1
            MyBase.Columns.Add(dcOpzCedoSecca)
            dcCanoneStab = New System.Data.DataColumn("CanoneStab", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCanoneStab)
            dcEseImuBar = New System.Data.DataColumn("EseImuBar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcEseImuBar.MaxLength = 1
            MyBase.Columns.Add(dcEseImuBar)
            dcSys_NumArc = New System.Data.DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(dcSys_NumArc)
            dcSys_Identity = New System.Data.DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)
            dcSys_NumDic = New System.Data.DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(dcSys_NumDic)

            Dim pk(5) As DataColumn
            pk(0) = dcChiavePadreDic
            pk(1) = dcChiavePadreCustom
            pk(2) = dcChiavePadreMov
            pk(3) = dcChiaveCustom
            pk(4) = dcChiaveMov
            pk(5) = dcSys_NumArc
            Dim c1 As New UniqueConstraint("Uqc740_698", pk, True)
            Me.Constraints.Add(c1)
        End Sub

        Public ReadOnly Property FLAGColumn() As System.Data.DataColumn
            Get
                Return dcFLAG
            End Get
        End Property

        Public ReadOnly Property DatVarColumn() As System.Data.DataColumn
            Get
                Return dcDatVar
            End Get
        End Property

        Public ReadOnly Property OraVarColumn() As System.Data.DataColumn
            Get
                Return dcOraVar
            End Get
        End Property

        Public ReadOnly Property FlagEditColumn() As System.Data.DataColumn
            Get
                Return dcFlagEdit
            End Get
        End Property

        Public ReadOnly Property ChiavePadreDicColumn() As System.Data.DataColumn
            Get
                Return dcChiavePadreDic
            End Get
        End Property

        Public ReadOnly Property ChiavePadreCustomColumn() As System.Data.DataColumn
            Get
                Return dcChiavePadreCustom
            End Get
        End Property

        Public ReadOnly Property ChiavePadreMovColumn() As System.Data.DataColumn
            Get
                Return dcChiavePadreMov
            End Get
        End Property

        Public ReadOnly Property ChiaveCustomColumn() As System.Data.DataColumn
            Get
                Return dcChiaveCustom
            End Get
        End Property

        Public ReadOnly Property ChiaveMovColumn() As System.Data.DataColumn
            Get
                Return dcChiaveMov
            End Get
        End Property

        Public ReadOnly Property FabbPrecColumn() As System.Data.DataColumn
            Get
                Return dcFabbPrec
            End Get
        End Property

        Public ReadOnly Property RendCatColumn() As System.Data.DataColumn
            Get
                Return dcRendCat
            End Get
        End Property

        Public ReadOnly Property UtilizzoColumn() As System.Data.DataColumn
            Get
                Return dcUtilizzo
            End Get
        End Property

        Public ReadOnly Property GiorniColumn() As System.Data.DataColumn
            Get
                Return dcGiorni
            End Get
        End Property

        Public ReadOnly Property QuotaPosColumn() As System.Data.DataColumn
            Get
                Return dcQuotaPos
            End Get
        End Property

        Public ReadOnly Property CalcRidColumn() As System.Data.DataColumn
            Get
                Return dcCalcRid
            End Get
        End Property

        Public ReadOnly Property CanoneColumn() As System.Data.DataColumn
            Get
                Return dcCanone
            End Get
        End Property

        Public ReadOnly Property SpeseManColumn() As System.Data.DataColumn
            Get
                Return dcSpeseMan
            End Get
        End Property

        Public ReadOnly Property CasiParColumn() As System.Data.DataColumn
            Get
                Return dcCasiPar
            End Get
        End Property

        Public ReadOnly Property CedoSeccaColumn() As System.Data.DataColumn
            Get
                Return dcCedoSecca
            End Get
        End Property

        Public ReadOnly Property OpzioneCedoSeccaColumn() As System.Data.DataColumn
            Get
                Return dcOpzioneCedoSecca
            End Get
        End Property

        Public ReadOnly Property CalcEseImuColumn() As System.Data.DataColumn
            Get
                Return dcCalcEseImu
            End Get
        End Property

        Public ReadOnly Property EseImuColumn() As System.Data.DataColumn
            Get
                Return dcEseImu
            End Get
        End Property

        Public ReadOnly Property RendRivColumn() As System.Data.DataColumn
            Get
                Return dcRendRiv
            End Get
        End Property

        Public ReadOnly Property RedEffColumn() As System.Data.DataColumn
            Get
                Return dcRedEff
            End Get
        End Property

        Public ReadOnly Property SpeManColumn() As System.Data.DataColumn
            Get
                Return dcSpeMan
            End Get
        End Property

        Public ReadOnly Property QuoReMagQuoCanColumn() As System.Data.DataColumn
            Get
                Return dcQuoReMagQuoCan
            End Get
        End Property

        Public ReadOnly Property AltriDatiColumn() As System.Data.DataColumn
            Get
                Return dcAltriDati
            End Get
        End Property

        Public ReadOnly Property OpzCedoSeccaColumn() As System.Data.DataColumn
            Get
                Return dcOpzCedoSecca
            End Get
        End Property

        Public ReadOnly Property CanoneStabColumn() As System.Data.DataColumn
            Get
                Return dcCanoneStab
            End Get
        End Property

        Public ReadOnly Property EseImuBarColumn() As System.Data.DataColumn
            Get
                Return dcEseImuBar
            End Get
        End Property

        Public ReadOnly Property Sys_NumArcColumn() As System.Data.DataColumn
            Get
                Return dcSys_NumArc
            End Get
        End Property

        Public ReadOnly Property Sys_IdentityColumn() As System.Data.DataColumn
            Get
                Return dcSys_Identity
            End Get
        End Property

        Public ReadOnly Property Sys_NumDicColumn() As System.Data.DataColumn
            Get
                Return dcSys_NumDic
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return MyBase.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_698Row
            Get
                Return CType(MyBase.Rows(index), _740_698Row)
            End Get
        End Property

        ''' <summary>
        ''' CloneTypedDataTable
        ''' </summary>
        ''' <remarks></remarks>
        Public Overrides Function Clone() As System.Data.DataTable
            Dim dt As _740_698DataTable = CType(MyBase.Clone(), _740_698DataTable)
            dt.InitVars()
            Return dt
        End Function

        Public Function New_740_698Row() As _740_698Row
            Return CType(MyBase.NewRow(), _740_698Row)
        End Function

        Public Sub Remove_740_698Row(ByVal row As _740_698Row)
            MyBase.Rows.Remove(row)
        End Sub

        Public Sub Add_740_698Row(ByVal row As _740_698Row)
            MyBase.Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return MyBase.Rows.GetEnumerator
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _740_698Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_698Row)
        End Function

        Public Function FindByKey(ByVal ChiavePadreDic As System.String, ByVal ChiavePadreCustom As System.String, ByVal ChiavePadreMov As System.String, ByVal ChiaveCustom As System.String, ByVal ChiaveMov As System.String, ByVal Sys_NumArc As System.String) As _740_698Row
            Return CType(MyBase.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiavePadreMov, ChiaveCustom, ChiaveMov, Sys_NumArc}), _740_698Row)
        End Function

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <DebuggerStepThrough()> _
    Public Class _740_698Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        Private dt740_698 As _740_698DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            dt740_698 = CType(Me.Table, _740_698DataTable)
        End Sub

        Public Property FLAG() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_698.FLAGColumn), dt740_698.FLAGColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dt740_698.FLAGColumn), value, dt740_698.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_698.DatVarColumn), dt740_698.DatVarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dt740_698.DatVarColumn), value, dt740_698.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_698.OraVarColumn), dt740_698.OraVarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dt740_698.OraVarColumn), value, dt740_698.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_698.FlagEditColumn), dt740_698.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dt740_698.FlagEditColumn), value, dt740_698.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreDic() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_698.ChiavePadreDicColumn), dt740_698.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dt740_698.ChiavePadreDicColumn), value, dt740_698.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_698.ChiavePadreCustomColumn), dt740_698.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dt740_698.ChiavePadreCustomColumn), value, dt740_698.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreMov() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_698.ChiavePadreMovColumn), dt740_698.ChiavePadreMovColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dt740_698.ChiavePadreMovColumn), value, dt740_698.ChiavePadreMovColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_698.ChiaveCustomColumn), dt740_698.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dt740_698.ChiaveCustomColumn), value, dt740_698.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveMov() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_698.ChiaveMovColumn), dt740_698.ChiaveMovColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dt740_698.ChiaveMovColumn), value, dt740_698.ChiaveMovColumn.ColumnName)
            End Set
        End Property

        Public Property FabbPrec() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_698.FabbPrecColumn), dt740_698.FabbPrecColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dt740_698.FabbPrecColumn), value, dt740_698.FabbPrecColumn.ColumnName)
            End Set
        End Property

        Public Property RendCat() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_698.RendCatColumn), dt740_698.RendCatColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(Me(dt740_698.RendCatColumn), value, dt740_698.RendCatColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RendCat(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_698.RendCatColumn), dt740_698.RendCatColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property Utilizzo() As Short
            Get
                Return MyBase.GetFieldShort(Me(dt740_698.UtilizzoColumn), dt740_698.UtilizzoColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                MyBase.SetField(Me(dt740_698.UtilizzoColumn), value, dt740_698.UtilizzoColumn.ColumnName)
            End Set
        End Property

        Public Property Giorni() As Short
            Get
                Return MyBase.GetFieldShort(Me(dt740_698.GiorniColumn), dt740_698.GiorniColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                MyBase.SetField(Me(dt740_698.GiorniColumn), value, dt740_698.GiorniColumn.ColumnName)
            End Set
        End Property

        Public Property QuotaPos() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_698.QuotaPosColumn), dt740_698.QuotaPosColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(Me(dt740_698.QuotaPosColumn), value, dt740_698.QuotaPosColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property QuotaPos(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_698.QuotaPosColumn), dt740_698.QuotaPosColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property CalcRid() As Short
            Get
                Return MyBase.GetFieldShort(Me(dt740_698.CalcRidColumn), dt740_698.CalcRidColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                MyBase.SetField(Me(dt740_698.CalcRidColumn), value, dt740_698.CalcRidColumn.ColumnName)
            End Set
        End Property

        Public Property Canone() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_698.CanoneColumn), dt740_698.CanoneColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(Me(dt740_698.CanoneColumn), value, dt740_698.CanoneColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Canone(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_698.CanoneColumn), dt740_698.CanoneColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property SpeseMan() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_698.SpeseManColumn), dt740_698.SpeseManColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(dt740_698.SpeseManColumn), value, dt740_698.SpeseManColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SpeseMan(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_698.SpeseManColumn), dt740_698.SpeseManColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property CasiPar() As Short
            Get
                Return MyBase.GetFieldShort(Me(dt740_698.CasiParColumn), dt740_698.CasiParColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                MyBase.SetField(Me(dt740_698.CasiParColumn), value, dt740_698.CasiParColumn.ColumnName)
            End Set
        End Property

        Public Property CedoSecca() As Short
            Get
                Return MyBase.GetFieldShort(Me(dt740_698.CedoSeccaColumn), dt740_698.CedoSeccaColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                MyBase.SetField(Me(dt740_698.CedoSeccaColumn), value, dt740_698.CedoSeccaColumn.ColumnName)
            End Set
        End Property

        Public Property OpzioneCedoSecca() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_698.OpzioneCedoSeccaColumn), dt740_698.OpzioneCedoSeccaColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dt740_698.OpzioneCedoSeccaColumn), value, dt740_698.OpzioneCedoSeccaColumn.ColumnName)
            End Set
        End Property

        Public Property CalcEseImu() As Short
            Get
                Return MyBase.GetFieldShort(Me(dt740_698.CalcEseImuColumn), dt740_698.CalcEseImuColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                MyBase.SetField(Me(dt740_698.CalcEseImuColumn), value, dt740_698.CalcEseImuColumn.ColumnName)
            End Set
        End Property

        Public Property EseImu() As Short
            Get
                Return MyBase.GetFieldShort(Me(dt740_698.EseImuColumn), dt740_698.EseImuColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                MyBase.SetField(Me(dt740_698.EseImuColumn), value, dt740_698.EseImuColumn.ColumnName)
            End Set
        End Property

        Public Property RendRiv() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_698.RendRivColumn), dt740_698.RendRivColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(dt740_698.RendRivColumn), value, dt740_698.RendRivColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RendRiv(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_698.RendRivColumn), dt740_698.RendRivColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property RedEff() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_698.RedEffColumn), dt740_698.RedEffColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(dt740_698.RedEffColumn), value, dt740_698.RedEffColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RedEff(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_698.RedEffColumn), dt740_698.RedEffColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property SpeMan() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_698.SpeManColumn), dt740_698.SpeManColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(dt740_698.SpeManColumn), value, dt740_698.SpeManColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SpeMan(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_698.SpeManColumn), dt740_698.SpeManColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property QuoReMagQuoCan() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_698.QuoReMagQuoCanColumn), dt740_698.QuoReMagQuoCanColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dt740_698.QuoReMagQuoCanColumn), value, dt740_698.QuoReMagQuoCanColumn.ColumnName)
            End Set
        End Property

        Public Property AltriDati() As Short
            Get
                Return MyBase.GetFieldShort(Me(dt740_698.AltriDatiColumn), dt740_698.AltriDatiColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                MyBase.SetField(Me(dt740_698.AltriDatiColumn), value, dt740_698.AltriDatiColumn.ColumnName)
            End Set
        End Property

        Public Property OpzCedoSecca() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_698.OpzCedoSeccaColumn), dt740_698.OpzCedoSeccaColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dt740_698.OpzCedoSeccaColumn), value, dt740_698.OpzCedoSeccaColumn.ColumnName)
            End Set
        End Property

        Public Property CanoneStab() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_698.CanoneStabColumn), dt740_698.CanoneStabColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(Me(dt740_698.CanoneStabColumn), value, dt740_698.CanoneStabColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CanoneStab(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_698.CanoneStabColumn), dt740_698.CanoneStabColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property EseImuBar() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_698.EseImuBarColumn), dt740_698.EseImuBarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dt740_698.EseImuBarColumn), value, dt740_698.EseImuBarColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumArc() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_698.Sys_NumArcColumn), dt740_698.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dt740_698.Sys_NumArcColumn), value, dt740_698.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_Identity() As Integer
            Get
                Return MyBase.GetFieldInt(Me(dt740_698.Sys_IdentityColumn), dt740_698.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal value As Integer)
                MyBase.SetField(Me(dt740_698.Sys_IdentityColumn), value, dt740_698.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumDic() As Integer
            Get
                Return MyBase.GetFieldInt(Me(dt740_698.Sys_NumDicColumn), dt740_698.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal value As Integer)
                MyBase.SetField(Me(dt740_698.Sys_NumDicColumn), value, dt740_698.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class

#End Region

End Class
