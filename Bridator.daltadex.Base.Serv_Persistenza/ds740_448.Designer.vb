Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase
<Serializable()> _
<DebuggerStepThrough()> _
Public Class ds740_448
    Inherits DataSetBase

    Private dt740_448 As _740_448DataTable

    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    Protected Sub New( _
       ByVal info As System.Runtime.Serialization.SerializationInfo, _
       ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New()
        Dim inSchema As String = info.GetValue( _
                                 "XmlSchema", GetType(System.String))
        If inSchema Is Nothing Then
            InitClass()
        Else
            Dim ds As New DataSet()
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(inSchema)))
            If (Not ds.Tables("740_448") Is Nothing) Then MyBase.Tables.Add(New _740_448DataTable(ds.Tables("740_448")))
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            InitVars()
        End If
        MyBase.GetSerializationData(info, context)
    End Sub

#Region "InitVars"

    Friend Sub InitVars()
        dt740_448 = CType(MyBase.Tables("740_448"), _740_448DataTable)
        If Not dt740_448 Is Nothing Then dt740_448.InitVars()
    End Sub

#End Region

#Region "InitClass"

    Private Sub InitClass()

        DataSetName = "ds740_448"
        Me.EnforceConstraints = True
        dt740_448 = New _740_448DataTable()
        MyBase.Tables.Add(dt740_448)

    End Sub

#End Region

    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase

        Dim dt As DataTable
        For Each dt In MyBase.Tables
            If Object.Equals(dt.GetType, objtype) Then Return dt
        Next
        Return Nothing

    End Function

    Public ReadOnly Property _740_448() As _740_448DataTable
        Get
            Return dt740_448
        End Get
    End Property

    Public Overrides Function Clone() As DataSet
        Dim dsCloned As ds740_448 = CType(MyBase.Clone, ds740_448)
        dsCloned.InitVars()
        Return dsCloned
    End Function

    <DebuggerStepThrough()> _
    Public Class _740_448DataTable
        Inherits DataTableBase
        Implements IEnumerable

        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiavePadreMov As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcChiaveMov As DataColumn
        Private dcFabbPrec As DataColumn
        Private dcRendCat As DataColumn
        Private dcUtilizzo As DataColumn
        Private dcGiorni As DataColumn
        Private dcQuotaPos As DataColumn
        Private dcCalcRid As DataColumn
        Private dcCanone As DataColumn
        Private dcSpeseMan As DataColumn
        Private dcCasiPar As DataColumn
        Private dcCedoSecca As DataColumn
        Private dcOpzioneCedoSecca As DataColumn
        Private dcCalcEseImu As DataColumn
        Private dcEseImu As DataColumn
        Private dcRendRiv As DataColumn
        Private dcRedEff As DataColumn
        Private dcSpeMan As DataColumn
        Private dcQuoReMagQuoCan As DataColumn
        Private dcAltriDati As DataColumn
        Private dcOpzCedoSecca As DataColumn
        Private dcCanoneStab As DataColumn
        Private dcEseImuBar As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        Friend Sub New()
            MyBase.New("740_448")
            InitClass()
            Me.NomeDatabase = "TELROTRO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub

        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = "TELROTRO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub

#Region "InitVars"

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

#End Region

#Region "InitClass"


        Private Sub InitClass()

            dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, MappingType.Element)
            dcFLAG.MaxLength = 1
            MyBase.Columns.Add(dcFLAG)

            dcDatVar = New DataColumn("DatVar", GetType(String), Nothing, MappingType.Element)
            dcDatVar.MaxLength = 6
            MyBase.Columns.Add(dcDatVar)

            dcOraVar = New DataColumn("OraVar", GetType(String), Nothing, MappingType.Element)
            dcOraVar.MaxLength = 4
            MyBase.Columns.Add(dcOraVar)

            dcFlagEdit = New DataColumn("FlagEdit", GetType(String), Nothing, MappingType.Element)
            dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(dcFlagEdit)

            dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(String), Nothing, MappingType.Element)
            dcChiavePadreDic.MaxLength = 4
            dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreDic)

            dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(String), Nothing, MappingType.Element)
            dcChiavePadreCustom.MaxLength = 3
            dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreCustom)

            dcChiavePadreMov = New DataColumn("ChiavePadreMov", GetType(String), Nothing, MappingType.Element)
            dcChiavePadreMov.MaxLength = 4
            dcChiavePadreMov.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreMov)

            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(String), Nothing, MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveCustom)

            dcChiaveMov = New DataColumn("ChiaveMov", GetType(String), Nothing, MappingType.Element)
            dcChiaveMov.MaxLength = 4
            dcChiaveMov.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveMov)

            dcFabbPrec = New DataColumn("FabbPrec", GetType(String), Nothing, MappingType.Element)
            dcFabbPrec.MaxLength = 1
            MyBase.Columns.Add(dcFabbPrec)

            dcRendCat = New DataColumn("RendCat", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcRendCat)

            dcUtilizzo = New DataColumn("Utilizzo", GetType(Short), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcUtilizzo)

            dcGiorni = New DataColumn("Giorni", GetType(Short), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcGiorni)

            dcQuotaPos = New DataColumn("QuotaPos", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcQuotaPos)

            dcCalcRid = New DataColumn("CalcRid", GetType(Short), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcCalcRid)

            dcCanone = New DataColumn("Canone", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcCanone)

            dcSpeseMan = New DataColumn("SpeseMan", GetType(Long), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcSpeseMan)

            dcCasiPar = New DataColumn("CasiPar", GetType(Short), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcCasiPar)

            dcCedoSecca = New DataColumn("CedoSecca", GetType(Short), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcCedoSecca)

            dcOpzioneCedoSecca = New DataColumn("OpzioneCedoSecca", GetType(String), Nothing, MappingType.Element)
            dcOpzioneCedoSecca.MaxLength = 1
            MyBase.Columns.Add(dcOpzioneCedoSecca)

            dcCalcEseImu = New DataColumn("CalcEseImu", GetType(Short), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcCalcEseImu)

            dcEseImu = New DataColumn("EseImu", GetType(Short), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcEseImu)

            dcRendRiv = New DataColumn("RendRiv", GetType(Long), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcRendRiv)

            dcRedEff = New DataColumn("RedEff", GetType(Long), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcRedEff)

            dcSpeMan = New DataColumn("SpeMan", GetType(Long), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcSpeMan)

            dcQuoReMagQuoCan = New DataColumn("QuoReMagQuoCan", GetType(String), Nothing, MappingType.Element)
            dcQuoReMagQuoCan.MaxLength = 1
            MyBase.Columns.Add(dcQuoReMagQuoCan)

            dcAltriDati = New DataColumn("AltriDati", GetType(Short), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcAltriDati)

            dcOpzCedoSecca = New DataColumn("OpzCedoSecca", GetType(String), Nothing, MappingType.Element)
            dcOpzCedoSecca.MaxLength = 1
            MyBase.Columns.Add(dcOpzCedoSecca)

            dcCanoneStab = New DataColumn("CanoneStab", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcCanoneStab)

            dcEseImuBar = New DataColumn("EseImuBar", GetType(String), Nothing, MappingType.Element)
            dcEseImuBar.MaxLength = 1
            MyBase.Columns.Add(dcEseImuBar)

            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(String), Nothing, MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(dcSys_NumArc)

            dcSys_Identity = New DataColumn("Sys_Identity", GetType(Int32), Nothing, MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)

            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(Int32), Nothing, MappingType.Element)
            dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(dcSys_NumDic)

            Dim temp(5) As DataColumn
            temp(0) = dcChiavePadreDic
            temp(1) = dcChiavePadreCustom
            temp(2) = dcChiavePadreMov
            temp(3) = dcChiaveCustom
            temp(4) = dcChiaveMov
            temp(5) = dcSys_NumArc
            Constraints.Add(New UniqueConstraint("Uqc740_448", temp, True))
        End Sub

#End Region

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

        Public ReadOnly Property ChiavePadreMovColumn() As DataColumn
            Get
                Return dcChiavePadreMov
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

        Public ReadOnly Property FabbPrecColumn() As DataColumn
            Get
                Return dcFabbPrec
            End Get
        End Property

        Public ReadOnly Property RendCatColumn() As DataColumn
            Get
                Return dcRendCat
            End Get
        End Property

        Public ReadOnly Property UtilizzoColumn() As DataColumn
            Get
                Return dcUtilizzo
            End Get
        End Property

        Public ReadOnly Property GiorniColumn() As DataColumn
            Get
                Return dcGiorni
            End Get
        End Property

        Public ReadOnly Property QuotaPosColumn() As DataColumn
            Get
                Return dcQuotaPos
            End Get
        End Property

        Public ReadOnly Property CalcRidColumn() As DataColumn
            Get
                Return dcCalcRid
            End Get
        End Property

        Public ReadOnly Property CanoneColumn() As DataColumn
            Get
                Return dcCanone
            End Get
        End Property

        Public ReadOnly Property SpeseManColumn() As DataColumn
            Get
                Return dcSpeseMan
            End Get
        End Property

        Public ReadOnly Property CasiParColumn() As DataColumn
            Get
                Return dcCasiPar
            End Get
        End Property

        Public ReadOnly Property CedoSeccaColumn() As DataColumn
            Get
                Return dcCedoSecca
            End Get
        End Property

        Public ReadOnly Property OpzioneCedoSeccaColumn() As DataColumn
            Get
                Return dcOpzioneCedoSecca
            End Get
        End Property

        Public ReadOnly Property CalcEseImuColumn() As DataColumn
            Get
                Return dcCalcEseImu
            End Get
        End Property

        Public ReadOnly Property EseImuColumn() As DataColumn
            Get
                Return dcEseImu
            End Get
        End Property

        Public ReadOnly Property RendRivColumn() As DataColumn
            Get
                Return dcRendRiv
            End Get
        End Property

        Public ReadOnly Property RedEffColumn() As DataColumn
            Get
                Return dcRedEff
            End Get
        End Property

        Public ReadOnly Property SpeManColumn() As DataColumn
            Get
                Return dcSpeMan
            End Get
        End Property

        Public ReadOnly Property QuoReMagQuoCanColumn() As DataColumn
            Get
                Return dcQuoReMagQuoCan
            End Get
        End Property

        Public ReadOnly Property AltriDatiColumn() As DataColumn
            Get
                Return dcAltriDati
            End Get
        End Property

        Public ReadOnly Property OpzCedoSeccaColumn() As DataColumn
            Get
                Return dcOpzCedoSecca
            End Get
        End Property

        Public ReadOnly Property CanoneStabColumn() As DataColumn
            Get
                Return dcCanoneStab
            End Get
        End Property

        Public ReadOnly Property EseImuBarColumn() As DataColumn
            Get
                Return dcEseImuBar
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_448Row
            Get
                Return CType(MyBase.Rows(index), _740_448Row)
            End Get
        End Property

        Public Overrides Function Clone() As DataTable
            Dim dtClone As _740_448DataTable = CType(MyBase.Clone, _740_448DataTable)
            dtClone.InitVars()
            Return dtClone
        End Function

        Public Function New_740_448Row() As _740_448Row
            Return CType(Me.NewRow, _740_448Row)
        End Function

        Public Sub Remove_740_448Row(ByVal row As _740_448Row)
            Rows.Remove(row)
        End Sub

        Public Sub Add_740_448Row(ByVal row As _740_448Row)
            Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return MyBase.Rows.GetEnumerator
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder _
    ) As DataRow
            Return New _740_448Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_448Row)
        End Function

        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiavePadreMov As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_NumArc As String) As _740_448Row
            Return CType(MyBase.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiavePadreMov, ChiaveCustom, ChiaveMov, Sys_NumArc}), _740_448Row)
        End Function
    End Class

    <DebuggerStepThrough()> _
    Public Class _740_448Row
        Inherits DataRowBase

        Private dt740_448 As _740_448DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.dt740_448 = CType(Me.Table, _740_448DataTable)
        End Sub

        Public Property FLAG() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_448.FLAGColumn), dt740_448.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(dt740_448.FLAGColumn), Value, dt740_448.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_448.DatVarColumn), dt740_448.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(dt740_448.DatVarColumn), Value, dt740_448.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_448.OraVarColumn), dt740_448.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(dt740_448.OraVarColumn), Value, dt740_448.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_448.FlagEditColumn), dt740_448.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(dt740_448.FlagEditColumn), Value, dt740_448.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreDic() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_448.ChiavePadreDicColumn), dt740_448.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(dt740_448.ChiavePadreDicColumn), Value, dt740_448.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_448.ChiavePadreCustomColumn), dt740_448.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(dt740_448.ChiavePadreCustomColumn), Value, dt740_448.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreMov() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_448.ChiavePadreMovColumn), dt740_448.ChiavePadreMovColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(dt740_448.ChiavePadreMovColumn), Value, dt740_448.ChiavePadreMovColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_448.ChiaveCustomColumn), dt740_448.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(dt740_448.ChiaveCustomColumn), Value, dt740_448.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveMov() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_448.ChiaveMovColumn), dt740_448.ChiaveMovColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(dt740_448.ChiaveMovColumn), Value, dt740_448.ChiaveMovColumn.ColumnName)
            End Set
        End Property

        Public Property FabbPrec() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_448.FabbPrecColumn), dt740_448.FabbPrecColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(dt740_448.FabbPrecColumn), Value, dt740_448.FabbPrecColumn.ColumnName)
            End Set
        End Property

        Public Property RendCat() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_448.RendCatColumn), dt740_448.RendCatColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(MyBase.Item(dt740_448.RendCatColumn), Value, dt740_448.RendCatColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RendCat(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_448.RendCatColumn), dt740_448.RendCatColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Utilizzo() As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(dt740_448.UtilizzoColumn), dt740_448.UtilizzoColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(MyBase.Item(dt740_448.UtilizzoColumn), Value, dt740_448.UtilizzoColumn.ColumnName)
            End Set
        End Property

        Public Property Giorni() As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(dt740_448.GiorniColumn), dt740_448.GiorniColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(MyBase.Item(dt740_448.GiorniColumn), Value, dt740_448.GiorniColumn.ColumnName)
            End Set
        End Property

        Public Property QuotaPos() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_448.QuotaPosColumn), dt740_448.QuotaPosColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(MyBase.Item(dt740_448.QuotaPosColumn), Value, dt740_448.QuotaPosColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property QuotaPos(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_448.QuotaPosColumn), dt740_448.QuotaPosColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CalcRid() As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(dt740_448.CalcRidColumn), dt740_448.CalcRidColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(MyBase.Item(dt740_448.CalcRidColumn), Value, dt740_448.CalcRidColumn.ColumnName)
            End Set
        End Property

        Public Property Canone() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_448.CanoneColumn), dt740_448.CanoneColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(MyBase.Item(dt740_448.CanoneColumn), Value, dt740_448.CanoneColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Canone(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_448.CanoneColumn), dt740_448.CanoneColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property SpeseMan() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_448.SpeseManColumn), dt740_448.SpeseManColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(MyBase.Item(dt740_448.SpeseManColumn), Value, dt740_448.SpeseManColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SpeseMan(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_448.SpeseManColumn), dt740_448.SpeseManColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CasiPar() As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(dt740_448.CasiParColumn), dt740_448.CasiParColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(MyBase.Item(dt740_448.CasiParColumn), Value, dt740_448.CasiParColumn.ColumnName)
            End Set
        End Property

        Public Property CedoSecca() As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(dt740_448.CedoSeccaColumn), dt740_448.CedoSeccaColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(MyBase.Item(dt740_448.CedoSeccaColumn), Value, dt740_448.CedoSeccaColumn.ColumnName)
            End Set
        End Property

        Public Property OpzioneCedoSecca() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_448.OpzioneCedoSeccaColumn), dt740_448.OpzioneCedoSeccaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(dt740_448.OpzioneCedoSeccaColumn), Value, dt740_448.OpzioneCedoSeccaColumn.ColumnName)
            End Set
        End Property

        Public Property CalcEseImu() As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(dt740_448.CalcEseImuColumn), dt740_448.CalcEseImuColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(MyBase.Item(dt740_448.CalcEseImuColumn), Value, dt740_448.CalcEseImuColumn.ColumnName)
            End Set
        End Property

        Public Property EseImu() As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(dt740_448.EseImuColumn), dt740_448.EseImuColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(MyBase.Item(dt740_448.EseImuColumn), Value, dt740_448.EseImuColumn.ColumnName)
            End Set
        End Property

        Public Property RendRiv() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_448.RendRivColumn), dt740_448.RendRivColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(MyBase.Item(dt740_448.RendRivColumn), Value, dt740_448.RendRivColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RendRiv(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_448.RendRivColumn), dt740_448.RendRivColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property RedEff() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_448.RedEffColumn), dt740_448.RedEffColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(MyBase.Item(dt740_448.RedEffColumn), Value, dt740_448.RedEffColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RedEff(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_448.RedEffColumn), dt740_448.RedEffColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property SpeMan() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_448.SpeManColumn), dt740_448.SpeManColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(MyBase.Item(dt740_448.SpeManColumn), Value, dt740_448.SpeManColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SpeMan(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_448.SpeManColumn), dt740_448.SpeManColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property QuoReMagQuoCan() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_448.QuoReMagQuoCanColumn), dt740_448.QuoReMagQuoCanColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(dt740_448.QuoReMagQuoCanColumn), Value, dt740_448.QuoReMagQuoCanColumn.ColumnName)
            End Set
        End Property

        Public Property AltriDati() As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(dt740_448.AltriDatiColumn), dt740_448.AltriDatiColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(MyBase.Item(dt740_448.AltriDatiColumn), Value, dt740_448.AltriDatiColumn.ColumnName)
            End Set
        End Property

        Public Property OpzCedoSecca() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_448.OpzCedoSeccaColumn), dt740_448.OpzCedoSeccaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(dt740_448.OpzCedoSeccaColumn), Value, dt740_448.OpzCedoSeccaColumn.ColumnName)
            End Set
        End Property

        Public Property CanoneStab() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_448.CanoneStabColumn), dt740_448.CanoneStabColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(MyBase.Item(dt740_448.CanoneStabColumn), Value, dt740_448.CanoneStabColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CanoneStab(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_448.CanoneStabColumn), dt740_448.CanoneStabColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property EseImuBar() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_448.EseImuBarColumn), dt740_448.EseImuBarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(dt740_448.EseImuBarColumn), Value, dt740_448.EseImuBarColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumArc() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_448.Sys_NumArcColumn), dt740_448.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(dt740_448.Sys_NumArcColumn), Value, dt740_448.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_Identity() As Integer
            Get
                Return MyBase.GetFieldInt(MyBase.Item(dt740_448.Sys_IdentityColumn), dt740_448.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                MyBase.SetField(MyBase.Item(dt740_448.Sys_IdentityColumn), Value, dt740_448.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumDic() As Integer
            Get
                Return MyBase.GetFieldInt(MyBase.Item(dt740_448.Sys_NumDicColumn), dt740_448.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                MyBase.SetField(MyBase.Item(dt740_448.Sys_NumDicColumn), Value, dt740_448.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
    End Class

End Class
