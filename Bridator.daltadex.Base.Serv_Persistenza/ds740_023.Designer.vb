Option Strict Off
Option Explicit On

Imports System.Xml
Imports System.Runtime.Serialization
Imports Bridator.Framework.Base.Serv_DefBase

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Serializable(), _
 System.Diagnostics.DebuggerStepThrough()> _
Public Class ds740_023
    Inherits DataSetBase
    Private dt740_023 As _740_023DataTable

    ''' <summary>
    ''' frame work component constructor
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    ''' <summary>
    ''' distinct instance constructor
    ''' </summary>
    ''' <param name="info"></param>
    ''' <param name="context"></param>
    ''' <remarks></remarks>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        MyBase.New()
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If Not (strSchema Is Nothing) Then
            Dim ds As New DataSet()
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("740_023")) Is Nothing) Then
                MyBase.Tables.Add(New _740_023DataTable(ds.Tables("740_023")))
            End If
            MyBase.DataSetName = ds.DataSetName
            MyBase.EnforceConstraints = ds.EnforceConstraints
            MyBase.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            InitClass()
        End If
        MyBase.GetSerializationData(info, context)
    End Sub

    Friend Sub InitVars()
        dt740_023 = CType(MyBase.Tables("740_023"), _740_023DataTable)
        If (Not (dt740_023) Is Nothing) Then
            dt740_023.InitVars()
        End If
    End Sub

    Private Sub InitClass()
        MyBase.DataSetName = "ds740_023"
        MyBase.EnforceConstraints = True
        dt740_023 = New _740_023DataTable
        MyBase.Tables.Add(dt740_023)
    End Sub

    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Restituisce la tabella in base al suo tipo
    ''' </summary>
    ''' <param name="objtype"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
        For Each DT As DataTable In MyBase.Tables
            If Object.Equals(DT.GetType, objtype) Then
                Return CType(DT, DataTableBase)
            End If
        Next
        Return Nothing
    End Function

    Public ReadOnly Property _740_023() As _740_023DataTable
        Get
            Return dt740_023
        End Get
    End Property

    Public Overrides Function Clone() As DataSet
        Dim clnDs As ds740_023 = CType(MyBase.Clone, ds740_023)
        clnDs.InitVars()

        Return clnDs
    End Function

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_023DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadre As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcForzaQuadro As DataColumn
        Private dcCalc_Q As DataColumn
        Private dcQ1 As DataColumn
        Private dcImpSosDov As DataColumn
        Private dcCredImpr As DataColumn
        Private dcImpSosDeb_I As DataColumn
        Private dcEccIres As DataColumn
        Private dcImpSosVers As DataColumn
        Private dcNumMod_III As DataColumn
        Private dcQ13c1 As DataColumn
        Private dcQ13c2 As DataColumn
        Private dcQ14NumRate As DataColumn
        Private dcQ14 As DataColumn
        Private dcQ14IIRata As DataColumn
        Private dcQ14IIRataInt As DataColumn
        Private dcQ14IIRataTot As DataColumn
        Private dcQ14IIIRata As DataColumn
        Private dcQ14IIIRataInt As DataColumn
        Private dcQ14IIIRataTot As DataColumn
        Private dcQ14IVRata As DataColumn
        Private dcQ14IVRataInt As DataColumn
        Private dcQ14IVRataTot As DataColumn
        Private dcQ14VRata As DataColumn
        Private dcQ14VRataInt As DataColumn
        Private dcQ14VRataTot As DataColumn
        Private dcQ29c1 As DataColumn
        Private dcQ29c2 As DataColumn
        Private dcQ29c3 As DataColumn
        Private dcQ29IIRata As DataColumn
        Private dcQ29IIIRata As DataColumn
        Private dcQ29IVRata As DataColumn
        Private dcQ49Redd As DataColumn
        Private dcQ49Imposta As DataColumn
        Private dcQ49EccPrec As DataColumn
        Private dcQ49EccF24 As DataColumn
        Private dcQ49Acconto As DataColumn
        Private dcQ49c6 As DataColumn
        Private dcQ49ImpDeb As DataColumn
        Private dcQ49ImpCre As DataColumn
        Private dcQ98Utili As DataColumn
        Private dcQ98Imposta As DataColumn
        Private dcDataScad As DataColumn
        Private dcQ106Imponibile As DataColumn
        Private dcQ106PerdLim As DataColumn
        Private dcQ106PerdPiena As DataColumn
        Private dcQ106Totale As DataColumn
        Private dcQ106Imposta As DataColumn
        Private dcQ106NoReddito As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        ''' <summary>
        ''' Distinct instance constructor
        ''' </summary>
        ''' <remarks></remarks>
        Friend Sub New()
            MyBase.New("740_023")
            Me.InitClass()
            Me.NomeDatabase = "BNSTUDIO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            MyBase.ProgramNs = "daltadex"
        End Sub

        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = "BNSTUDIO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            MyBase.ProgramNs = "daltadex"
        End Sub

        Friend Sub InitVars()
            Me.dcFLAG = MyBase.Columns("FLAG")
            Me.dcDatVar = MyBase.Columns("DatVar")
            Me.dcOraVar = MyBase.Columns("OraVar")
            Me.dcFlagEdit = MyBase.Columns("FlagEdit")
            Me.dcChiavePadre = MyBase.Columns("ChiavePadre")
            Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            Me.dcForzaQuadro = MyBase.Columns("ForzaQuadro")
            Me.dcCalc_Q = MyBase.Columns("Calc_Q")
            Me.dcQ1 = MyBase.Columns("Q1")
            Me.dcImpSosDov = MyBase.Columns("ImpSosDov")
            Me.dcCredImpr = MyBase.Columns("CredImpr")
            Me.dcImpSosDeb_I = MyBase.Columns("ImpSosDeb_I")
            Me.dcEccIres = MyBase.Columns("EccIres")
            Me.dcImpSosVers = MyBase.Columns("ImpSosVers")
            Me.dcNumMod_III = MyBase.Columns("NumMod_III")
            Me.dcQ13c1 = MyBase.Columns("Q13c1")
            Me.dcQ13c2 = MyBase.Columns("Q13c2")
            Me.dcQ14NumRate = MyBase.Columns("Q14NumRate")
            Me.dcQ14 = MyBase.Columns("Q14")
            Me.dcQ14IIRata = MyBase.Columns("Q14IIRata")
            Me.dcQ14IIRataInt = MyBase.Columns("Q14IIRataInt")
            Me.dcQ14IIRataTot = MyBase.Columns("Q14IIRataTot")
            Me.dcQ14IIIRata = MyBase.Columns("Q14IIIRata")
            Me.dcQ14IIIRataInt = MyBase.Columns("Q14IIIRataInt")
            Me.dcQ14IIIRataTot = MyBase.Columns("Q14IIIRataTot")
            Me.dcQ14IVRata = MyBase.Columns("Q14IVRata")
            Me.dcQ14IVRataInt = MyBase.Columns("Q14IVRataInt")
            Me.dcQ14IVRataTot = MyBase.Columns("Q14IVRataTot")
            Me.dcQ14VRata = MyBase.Columns("Q14VRata")
            Me.dcQ14VRataInt = MyBase.Columns("Q14VRataInt")
            Me.dcQ14VRataTot = MyBase.Columns("Q14VRataTot")
            Me.dcQ29c1 = MyBase.Columns("Q29c1")
            Me.dcQ29c2 = MyBase.Columns("Q29c2")
            Me.dcQ29c3 = MyBase.Columns("Q29c3")
            Me.dcQ29IIRata = MyBase.Columns("Q29IIRata")
            Me.dcQ29IIIRata = MyBase.Columns("Q29IIIRata")
            Me.dcQ29IVRata = MyBase.Columns("Q29IVRata")
            Me.dcQ49Redd = MyBase.Columns("Q49Redd")
            Me.dcQ49Imposta = MyBase.Columns("Q49Imposta")
            Me.dcQ49EccPrec = MyBase.Columns("Q49EccPrec")
            Me.dcQ49EccF24 = MyBase.Columns("Q49EccF24")
            Me.dcQ49Acconto = MyBase.Columns("Q49Acconto")
            Me.dcQ49c6 = MyBase.Columns("Q49c6")
            Me.dcQ49ImpDeb = MyBase.Columns("Q49ImpDeb")
            Me.dcQ49ImpCre = MyBase.Columns("Q49ImpCre")
            Me.dcQ98Utili = MyBase.Columns("Q98Utili")
            Me.dcQ98Imposta = MyBase.Columns("Q98Imposta")
            Me.dcDataScad = MyBase.Columns("DataScad")
            Me.dcQ106Imponibile = MyBase.Columns("Q106Imponibile")
            Me.dcQ106PerdLim = MyBase.Columns("Q106PerdLim")
            Me.dcQ106PerdPiena = MyBase.Columns("Q106PerdPiena")
            Me.dcQ106Totale = MyBase.Columns("Q106Totale")
            Me.dcQ106Imposta = MyBase.Columns("Q106Imposta")
            Me.dcQ106NoReddito = MyBase.Columns("Q106NoReddito")
            Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub

        Private Sub InitClass()
            Me.dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, MappingType.Element)
            Me.dcFLAG.MaxLength = 1
            MyBase.Columns.Add(Me.dcFLAG)
            Me.dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, MappingType.Element)
            Me.dcDatVar.MaxLength = 6
            MyBase.Columns.Add(Me.dcDatVar)
            Me.dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            MyBase.Columns.Add(Me.dcOraVar)
            Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(Me.dcFlagEdit)
            Me.dcChiavePadre = New DataColumn("ChiavePadre", GetType(System.String), Nothing, MappingType.Element)
            Me.dcChiavePadre.MaxLength = 4
            Me.dcChiavePadre.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadre)
            Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiaveCustom)
            Me.dcForzaQuadro = New DataColumn("ForzaQuadro", GetType(System.String), Nothing, MappingType.Element)
            Me.dcForzaQuadro.MaxLength = 1
            MyBase.Columns.Add(Me.dcForzaQuadro)
            Me.dcCalc_Q = New DataColumn("Calc_Q", GetType(System.Int16), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcCalc_Q)
            Me.dcQ1 = New DataColumn("Q1", GetType(System.Int64), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcQ1)
            Me.dcImpSosDov = New DataColumn("ImpSosDov", GetType(System.Int64), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcImpSosDov)
            Me.dcCredImpr = New DataColumn("CredImpr", GetType(System.Int64), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcCredImpr)
            Me.dcImpSosDeb_I = New DataColumn("ImpSosDeb_I", GetType(System.Int64), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcImpSosDeb_I)
            Me.dcEccIres = New DataColumn("EccIres", GetType(System.Int64), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcEccIres)
            Me.dcImpSosVers = New DataColumn("ImpSosVers", GetType(System.Int64), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcImpSosVers)
            Me.dcNumMod_III = New DataColumn("NumMod_III", GetType(System.Int16), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcNumMod_III)
            Me.dcQ13c1 = New DataColumn("Q13c1", GetType(System.Int64), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcQ13c1)
            Me.dcQ13c2 = New DataColumn("Q13c2", GetType(System.Int64), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcQ13c2)
            Me.dcQ14NumRate = New DataColumn("Q14NumRate", GetType(System.Int16), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcQ14NumRate)
            Me.dcQ14 = New DataColumn("Q14", GetType(System.Int64), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcQ14)
            Me.dcQ14IIRata = New DataColumn("Q14IIRata", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcQ14IIRata)
            Me.dcQ14IIRataInt = New DataColumn("Q14IIRataInt", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcQ14IIRataInt)
            Me.dcQ14IIRataTot = New DataColumn("Q14IIRataTot", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcQ14IIRataTot)
            Me.dcQ14IIIRata = New DataColumn("Q14IIIRata", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcQ14IIIRata)
            Me.dcQ14IIIRataInt = New DataColumn("Q14IIIRataInt", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcQ14IIIRataInt)
            Me.dcQ14IIIRataTot = New DataColumn("Q14IIIRataTot", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcQ14IIIRataTot)
            Me.dcQ14IVRata = New DataColumn("Q14IVRata", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcQ14IVRata)
            Me.dcQ14IVRataInt = New DataColumn("Q14IVRataInt", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcQ14IVRataInt)
            Me.dcQ14IVRataTot = New DataColumn("Q14IVRataTot", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcQ14IVRataTot)
            Me.dcQ14VRata = New DataColumn("Q14VRata", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcQ14VRata)
            Me.dcQ14VRataInt = New DataColumn("Q14VRataInt", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcQ14VRataInt)
            Me.dcQ14VRataTot = New DataColumn("Q14VRataTot", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcQ14VRataTot)
            Me.dcQ29c1 = New DataColumn("Q29c1", GetType(System.Int64), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcQ29c1)
            Me.dcQ29c2 = New DataColumn("Q29c2", GetType(System.Int64), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcQ29c2)
            Me.dcQ29c3 = New DataColumn("Q29c3", GetType(System.Int64), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcQ29c3)
            Me.dcQ29IIRata = New DataColumn("Q29IIRata", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcQ29IIRata)
            Me.dcQ29IIIRata = New DataColumn("Q29IIIRata", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcQ29IIIRata)
            Me.dcQ29IVRata = New DataColumn("Q29IVRata", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcQ29IVRata)
            Me.dcQ49Redd = New DataColumn("Q49Redd", GetType(System.Int64), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcQ49Redd)
            Me.dcQ49Imposta = New DataColumn("Q49Imposta", GetType(System.Int64), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcQ49Imposta)
            Me.dcQ49EccPrec = New DataColumn("Q49EccPrec", GetType(System.Int64), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcQ49EccPrec)
            Me.dcQ49EccF24 = New DataColumn("Q49EccF24", GetType(System.Int64), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcQ49EccF24)
            Me.dcQ49Acconto = New DataColumn("Q49Acconto", GetType(System.Int64), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcQ49Acconto)
            Me.dcQ49c6 = New DataColumn("Q49c6", GetType(System.Int64), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcQ49c6)
            Me.dcQ49ImpDeb = New DataColumn("Q49ImpDeb", GetType(System.Int64), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcQ49ImpDeb)
            Me.dcQ49ImpCre = New DataColumn("Q49ImpCre", GetType(System.Int64), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcQ49ImpCre)
            Me.dcQ98Utili = New DataColumn("Q98Utili", GetType(System.Int64), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcQ98Utili)
            Me.dcQ98Imposta = New DataColumn("Q98Imposta", GetType(System.Int64), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcQ98Imposta)
            Me.dcDataScad = New DataColumn("DataScad", GetType(System.String), Nothing, MappingType.Element)
            Me.dcDataScad.MaxLength = 8
            MyBase.Columns.Add(Me.dcDataScad)
            Me.dcQ106Imponibile = New DataColumn("Q106Imponibile", GetType(System.Int64), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcQ106Imponibile)
            Me.dcQ106PerdLim = New DataColumn("Q106PerdLim", GetType(System.Int64), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcQ106PerdLim)
            Me.dcQ106PerdPiena = New DataColumn("Q106PerdPiena", GetType(System.Int64), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcQ106PerdPiena)
            Me.dcQ106Totale = New DataColumn("Q106Totale", GetType(System.Int64), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcQ106Totale)
            Me.dcQ106Imposta = New DataColumn("Q106Imposta", GetType(System.Int64), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcQ106Imposta)
            Me.dcQ106NoReddito = New DataColumn("Q106NoReddito", GetType(System.String), Nothing, MappingType.Element)
            Me.dcQ106NoReddito.MaxLength = 1
            MyBase.Columns.Add(Me.dcQ106NoReddito)
            Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(Me.dcSys_NumArc)
            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = False
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(Me.dcSys_Identity)
            Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, MappingType.Element)
            Me.dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(Me.dcSys_NumDic)
            Me.Constraints.Add(New UniqueConstraint("Uqc740_023", New DataColumn() {Me.dcChiavePadre, Me.dcChiaveCustom, Me.dcSys_NumArc}, True))
        End Sub

        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                Return Me.dcFLAG
            End Get
        End Property

        Public ReadOnly Property DatVarColumn() As DataColumn
            Get
                Return Me.dcDatVar
            End Get
        End Property

        Public ReadOnly Property OraVarColumn() As DataColumn
            Get
                Return Me.dcOraVar
            End Get
        End Property

        Public ReadOnly Property FlagEditColumn() As DataColumn
            Get
                Return Me.dcFlagEdit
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

        Public ReadOnly Property ForzaQuadroColumn() As DataColumn
            Get
                Return Me.dcForzaQuadro
            End Get
        End Property

        Public ReadOnly Property Calc_QColumn() As DataColumn
            Get
                Return Me.dcCalc_Q
            End Get
        End Property

        Public ReadOnly Property Q1Column() As DataColumn
            Get
                Return Me.dcQ1
            End Get
        End Property

        Public ReadOnly Property ImpSosDovColumn() As DataColumn
            Get
                Return Me.dcImpSosDov
            End Get
        End Property

        Public ReadOnly Property CredImprColumn() As DataColumn
            Get
                Return Me.dcCredImpr
            End Get
        End Property

        Public ReadOnly Property ImpSosDeb_IColumn() As DataColumn
            Get
                Return Me.dcImpSosDeb_I
            End Get
        End Property

        Public ReadOnly Property EccIresColumn() As DataColumn
            Get
                Return Me.dcEccIres
            End Get
        End Property

        Public ReadOnly Property ImpSosVersColumn() As DataColumn
            Get
                Return Me.dcImpSosVers
            End Get
        End Property

        Public ReadOnly Property NumMod_IIIColumn() As DataColumn
            Get
                Return Me.dcNumMod_III
            End Get
        End Property

        Public ReadOnly Property Q13c1Column() As DataColumn
            Get
                Return Me.dcQ13c1
            End Get
        End Property

        Public ReadOnly Property Q13c2Column() As DataColumn
            Get
                Return Me.dcQ13c2
            End Get
        End Property

        Public ReadOnly Property Q14NumRateColumn() As DataColumn
            Get
                Return Me.dcQ14NumRate
            End Get
        End Property

        Public ReadOnly Property Q14Column() As DataColumn
            Get
                Return Me.dcQ14
            End Get
        End Property

        Public ReadOnly Property Q14IIRataColumn() As DataColumn
            Get
                Return Me.dcQ14IIRata
            End Get
        End Property

        Public ReadOnly Property Q14IIRataIntColumn() As DataColumn
            Get
                Return Me.dcQ14IIRataInt
            End Get
        End Property

        Public ReadOnly Property Q14IIRataTotColumn() As DataColumn
            Get
                Return Me.dcQ14IIRataTot
            End Get
        End Property

        Public ReadOnly Property Q14IIIRataColumn() As DataColumn
            Get
                Return Me.dcQ14IIIRata
            End Get
        End Property

        Public ReadOnly Property Q14IIIRataIntColumn() As DataColumn
            Get
                Return Me.dcQ14IIIRataInt
            End Get
        End Property

        Public ReadOnly Property Q14IIIRataTotColumn() As DataColumn
            Get
                Return Me.dcQ14IIIRataTot
            End Get
        End Property

        Public ReadOnly Property Q14IVRataColumn() As DataColumn
            Get
                Return Me.dcQ14IVRata
            End Get
        End Property

        Public ReadOnly Property Q14IVRataIntColumn() As DataColumn
            Get
                Return Me.dcQ14IVRataInt
            End Get
        End Property

        Public ReadOnly Property Q14IVRataTotColumn() As DataColumn
            Get
                Return Me.dcQ14IVRataTot
            End Get
        End Property

        Public ReadOnly Property Q14VRataColumn() As DataColumn
            Get
                Return Me.dcQ14VRata
            End Get
        End Property

        Public ReadOnly Property Q14VRataIntColumn() As DataColumn
            Get
                Return Me.dcQ14VRataInt
            End Get
        End Property

        Public ReadOnly Property Q14VRataTotColumn() As DataColumn
            Get
                Return Me.dcQ14VRataTot
            End Get
        End Property

        Public ReadOnly Property Q29c1Column() As DataColumn
            Get
                Return Me.dcQ29c1
            End Get
        End Property

        Public ReadOnly Property Q29c2Column() As DataColumn
            Get
                Return Me.dcQ29c2
            End Get
        End Property

        Public ReadOnly Property Q29c3Column() As DataColumn
            Get
                Return Me.dcQ29c3
            End Get
        End Property

        Public ReadOnly Property Q29IIRataColumn() As DataColumn
            Get
                Return Me.dcQ29IIRata
            End Get
        End Property

        Public ReadOnly Property Q29IIIRataColumn() As DataColumn
            Get
                Return Me.dcQ29IIIRata
            End Get
        End Property

        Public ReadOnly Property Q29IVRataColumn() As DataColumn
            Get
                Return Me.dcQ29IVRata
            End Get
        End Property

        Public ReadOnly Property Q49ReddColumn() As DataColumn
            Get
                Return Me.dcQ49Redd
            End Get
        End Property

        Public ReadOnly Property Q49ImpostaColumn() As DataColumn
            Get
                Return Me.dcQ49Imposta
            End Get
        End Property

        Public ReadOnly Property Q49EccPrecColumn() As DataColumn
            Get
                Return Me.dcQ49EccPrec
            End Get
        End Property

        Public ReadOnly Property Q49EccF24Column() As DataColumn
            Get
                Return Me.dcQ49EccF24
            End Get
        End Property

        Public ReadOnly Property Q49AccontoColumn() As DataColumn
            Get
                Return Me.dcQ49Acconto
            End Get
        End Property

        Public ReadOnly Property Q49c6Column() As DataColumn
            Get
                Return Me.dcQ49c6
            End Get
        End Property

        Public ReadOnly Property Q49ImpDebColumn() As DataColumn
            Get
                Return Me.dcQ49ImpDeb
            End Get
        End Property

        Public ReadOnly Property Q49ImpCreColumn() As DataColumn
            Get
                Return Me.dcQ49ImpCre
            End Get
        End Property

        Public ReadOnly Property Q98UtiliColumn() As DataColumn
            Get
                Return Me.dcQ98Utili
            End Get
        End Property

        Public ReadOnly Property Q98ImpostaColumn() As DataColumn
            Get
                Return Me.dcQ98Imposta
            End Get
        End Property

        Public ReadOnly Property DataScadColumn() As DataColumn
            Get
                Return Me.dcDataScad
            End Get
        End Property

        Public ReadOnly Property Q106ImponibileColumn() As DataColumn
            Get
                Return Me.dcQ106Imponibile
            End Get
        End Property

        Public ReadOnly Property Q106PerdLimColumn() As DataColumn
            Get
                Return Me.dcQ106PerdLim
            End Get
        End Property

        Public ReadOnly Property Q106PerdPienaColumn() As DataColumn
            Get
                Return Me.dcQ106PerdPiena
            End Get
        End Property

        Public ReadOnly Property Q106TotaleColumn() As DataColumn
            Get
                Return Me.dcQ106Totale
            End Get
        End Property

        Public ReadOnly Property Q106ImpostaColumn() As DataColumn
            Get
                Return Me.dcQ106Imposta
            End Get
        End Property

        Public ReadOnly Property Q106NoRedditoColumn() As DataColumn
            Get
                Return Me.dcQ106NoReddito
            End Get
        End Property

        Public ReadOnly Property Sys_NumArcColumn() As DataColumn
            Get
                Return Me.dcSys_NumArc
            End Get
        End Property

        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property

        Public ReadOnly Property Sys_NumDicColumn() As DataColumn
            Get
                Return Me.dcSys_NumDic
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return MyBase.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_023Row
            Get
                Return CType(MyBase.Rows(index), _740_023Row)
            End Get
        End Property

        Public Overrides Function Clone() As DataTable
            Dim clnTable As _740_023DataTable = CType(MyBase.Clone, _740_023DataTable)
            clnTable.InitVars()
            Return clnTable
        End Function

        Public Function New_740_023Row() As _740_023Row
            Return CType(MyBase.NewRow, _740_023Row)
        End Function

        Public Sub Remove_740_023Row(ByVal row As _740_023Row)
            MyBase.Rows.Remove(row)
        End Sub

        Public Sub Add_740_023Row(ByVal row As _740_023Row)
            MyBase.Rows.Add(row)
        End Sub

        Public Overloads Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return MyBase.Rows.GetEnumerator
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _740_023Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_023Row)
        End Function

        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String) As _740_023Row
            Return CType(MyBase.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_NumArc}), _740_023Row)
        End Function
    End Class

    ''' <summary>
    ''' Represents strongly named DataRow class.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_023Row
        Inherits DataRowBase
        Private dt740_023 As _740_023DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.dt740_023 = CType(Me.Table, _740_023DataTable)
        End Sub

        Public Property FLAG() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_023.FLAGColumn), Me.dt740_023.FLAGColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Dim objValue As Object
                objValue = Me(Me.dt740_023.FLAGColumn)
                Me.SetField(objValue, value, Me.dt740_023.FLAGColumn.ColumnName)
                Me(Me.dt740_023.FLAGColumn) = objValue
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_023.DatVarColumn), Me.dt740_023.DatVarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Dim objValue As Object
                objValue = Me(Me.dt740_023.DatVarColumn)
                Me.SetField(objValue, value, Me.dt740_023.DatVarColumn.ColumnName)
                Me(Me.dt740_023.DatVarColumn) = objValue
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_023.OraVarColumn), Me.dt740_023.OraVarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Dim objValue As Object
                objValue = Me(Me.dt740_023.OraVarColumn)
                Me.SetField(objValue, value, Me.dt740_023.OraVarColumn.ColumnName)
                Me(Me.dt740_023.OraVarColumn) = objValue
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_023.FlagEditColumn), Me.dt740_023.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Dim objValue As Object
                objValue = Me(Me.dt740_023.FlagEditColumn)
                Me.SetField(objValue, value, Me.dt740_023.FlagEditColumn.ColumnName)
                Me(Me.dt740_023.FlagEditColumn) = objValue
            End Set
        End Property

        Public Property ChiavePadre() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_023.ChiavePadreColumn), Me.dt740_023.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Dim objValue As Object
                objValue = Me(Me.dt740_023.ChiavePadreColumn)
                Me.SetField(objValue, value, Me.dt740_023.ChiavePadreColumn.ColumnName)
                Me(Me.dt740_023.ChiavePadreColumn) = objValue
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_023.ChiaveCustomColumn), Me.dt740_023.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Dim objValue As Object
                objValue = Me(Me.dt740_023.ChiaveCustomColumn)
                Me.SetField(objValue, value, Me.dt740_023.ChiaveCustomColumn.ColumnName)
                Me(Me.dt740_023.ChiaveCustomColumn) = objValue
            End Set
        End Property

        Public Property ForzaQuadro() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_023.ForzaQuadroColumn), Me.dt740_023.ForzaQuadroColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Dim objValue As Object
                objValue = Me(Me.dt740_023.ForzaQuadroColumn)
                Me.SetField(objValue, value, Me.dt740_023.ForzaQuadroColumn.ColumnName)
                Me(Me.dt740_023.ForzaQuadroColumn) = objValue
            End Set
        End Property

        Public Property Calc_Q() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_023.Calc_QColumn), Me.dt740_023.Calc_QColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                If Not "0|1".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_Q della tabella 740_023", value.ToString))
                    Exit Property
                Else
                    Dim objValue As Object
                    objValue = Me(Me.dt740_023.Calc_QColumn)
                    Me.SetField(objValue, value, Me.dt740_023.Calc_QColumn.ColumnName)
                    Me(Me.dt740_023.Calc_QColumn) = objValue
                End If
            End Set
        End Property

        Public Property Q1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_023.Q1Column), Me.dt740_023.Q1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Dim objValue As Object
                objValue = Me(Me.dt740_023.Q1Column)
                Me.SetField(objValue, value, Me.dt740_023.Q1Column.ColumnName)
                Me(Me.dt740_023.Q1Column) = objValue
            End Set
        End Property

        Public ReadOnly Property Q1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_023.Q1Column), Me.dt740_023.Q1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImpSosDov() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_023.ImpSosDovColumn), Me.dt740_023.ImpSosDovColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Dim objValue As Object
                objValue = Me(Me.dt740_023.ImpSosDovColumn)
                Me.SetField(objValue, value, Me.dt740_023.ImpSosDovColumn.ColumnName)
                Me(Me.dt740_023.ImpSosDovColumn) = objValue
            End Set
        End Property
        Public ReadOnly Property ImpSosDov(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_023.ImpSosDovColumn), Me.dt740_023.ImpSosDovColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CredImpr() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_023.CredImprColumn), Me.dt740_023.CredImprColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Dim objValue As Object
                objValue = Me(Me.dt740_023.CredImprColumn)
                Me.SetField(objValue, value, Me.dt740_023.CredImprColumn.ColumnName)
                Me(Me.dt740_023.CredImprColumn) = objValue
            End Set
        End Property
        Public ReadOnly Property CredImpr(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_023.CredImprColumn), Me.dt740_023.CredImprColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImpSosDeb_I() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_023.ImpSosDeb_IColumn), Me.dt740_023.ImpSosDeb_IColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Dim objValue As Object
                objValue = Me(Me.dt740_023.ImpSosDeb_IColumn)
                Me.SetField(objValue, value, Me.dt740_023.ImpSosDeb_IColumn.ColumnName)
                Me(Me.dt740_023.ImpSosDeb_IColumn) = objValue
            End Set
        End Property
        Public ReadOnly Property ImpSosDeb_I(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_023.ImpSosDeb_IColumn), Me.dt740_023.ImpSosDeb_IColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property EccIres() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_023.EccIresColumn), Me.dt740_023.EccIresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Dim objValue As Object
                objValue = Me(Me.dt740_023.EccIresColumn)
                Me.SetField(objValue, value, Me.dt740_023.EccIresColumn.ColumnName)
                Me(Me.dt740_023.EccIresColumn) = objValue
            End Set
        End Property
        Public ReadOnly Property EccIres(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_023.EccIresColumn), Me.dt740_023.EccIresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImpSosVers() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_023.ImpSosVersColumn), Me.dt740_023.ImpSosVersColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Dim objValue As Object
                objValue = Me(Me.dt740_023.ImpSosVersColumn)
                Me.SetField(objValue, value, Me.dt740_023.ImpSosVersColumn.ColumnName)
                Me(Me.dt740_023.ImpSosVersColumn) = objValue
            End Set
        End Property
        Public ReadOnly Property ImpSosVers(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_023.ImpSosVersColumn), Me.dt740_023.ImpSosVersColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property NumMod_III() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_023.NumMod_IIIColumn), Me.dt740_023.NumMod_IIIColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Dim objValue As Object
                objValue = Me(Me.dt740_023.NumMod_IIIColumn)
                Me.SetField(objValue, value, Me.dt740_023.NumMod_IIIColumn.ColumnName)
                Me(Me.dt740_023.NumMod_IIIColumn) = objValue
            End Set
        End Property

        Public Property Q13c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_023.Q13c1Column), Me.dt740_023.Q13c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Dim objValue As Object
                objValue = Me(Me.dt740_023.Q13c1Column)
                Me.SetField(objValue, value, Me.dt740_023.Q13c1Column.ColumnName)
                Me(Me.dt740_023.Q13c1Column) = objValue
            End Set
        End Property
        Public ReadOnly Property Q13c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_023.Q13c1Column), Me.dt740_023.Q13c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q13c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_023.Q13c2Column), Me.dt740_023.Q13c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Dim objValue As Object
                objValue = Me(Me.dt740_023.Q13c2Column)
                Me.SetField(objValue, value, Me.dt740_023.Q13c2Column.ColumnName)
                Me(Me.dt740_023.Q13c2Column) = objValue
            End Set
        End Property
        Public ReadOnly Property Q13c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_023.Q13c2Column), Me.dt740_023.Q13c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q14NumRate() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_023.Q14NumRateColumn), Me.dt740_023.Q14NumRateColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Dim objValue As Object
                objValue = Me(Me.dt740_023.Q14NumRateColumn)
                Me.SetField(objValue, value, Me.dt740_023.Q14NumRateColumn.ColumnName)
                Me(Me.dt740_023.Q14NumRateColumn) = objValue
            End Set
        End Property

        Public Property Q14() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_023.Q14Column), Me.dt740_023.Q14Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Dim objValue As Object
                objValue = Me(Me.dt740_023.Q14Column)
                Me.SetField(objValue, value, Me.dt740_023.Q14Column.ColumnName)
                Me(Me.dt740_023.Q14Column) = objValue
            End Set
        End Property
        Public ReadOnly Property Q14(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_023.Q14Column), Me.dt740_023.Q14Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q14IIRata() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_023.Q14IIRataColumn), Me.dt740_023.Q14IIRataColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Dim objValue As Object
                objValue = Me(Me.dt740_023.Q14IIRataColumn)
                Me.SetField(objValue, value, Me.dt740_023.Q14IIRataColumn.ColumnName)
                Me(Me.dt740_023.Q14IIRataColumn) = objValue
            End Set
        End Property
        Public ReadOnly Property Q14IIRata(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_023.Q14IIRataColumn), Me.dt740_023.Q14IIRataColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q14IIRataInt() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_023.Q14IIRataIntColumn), Me.dt740_023.Q14IIRataIntColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Dim objValue As Object
                objValue = Me(Me.dt740_023.Q14IIRataIntColumn)
                Me.SetField(objValue, value, Me.dt740_023.Q14IIRataIntColumn.ColumnName)
                Me(Me.dt740_023.Q14IIRataIntColumn) = objValue
            End Set
        End Property
        Public ReadOnly Property Q14IIRataInt(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_023.Q14IIRataIntColumn), Me.dt740_023.Q14IIRataIntColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q14IIRataTot() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_023.Q14IIRataTotColumn), Me.dt740_023.Q14IIRataTotColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Dim objValue As Object
                objValue = Me(Me.dt740_023.Q14IIRataTotColumn)
                Me.SetField(objValue, value, Me.dt740_023.Q14IIRataTotColumn.ColumnName)
                Me(Me.dt740_023.Q14IIRataTotColumn) = objValue
            End Set
        End Property
        Public ReadOnly Property Q14IIRataTot(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_023.Q14IIRataTotColumn), Me.dt740_023.Q14IIRataTotColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q14IIIRata() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_023.Q14IIIRataColumn), Me.dt740_023.Q14IIIRataColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Dim objValue As Object
                objValue = Me(Me.dt740_023.Q14IIIRataColumn)
                Me.SetField(objValue, value, Me.dt740_023.Q14IIIRataColumn.ColumnName)
                Me(Me.dt740_023.Q14IIIRataColumn) = objValue
            End Set
        End Property
        Public ReadOnly Property Q14IIIRata(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_023.Q14IIIRataColumn), Me.dt740_023.Q14IIIRataColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q14IIIRataInt() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_023.Q14IIIRataIntColumn), Me.dt740_023.Q14IIIRataIntColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Dim objValue As Object
                objValue = Me(Me.dt740_023.Q14IIIRataIntColumn)
                Me.SetField(objValue, value, Me.dt740_023.Q14IIIRataIntColumn.ColumnName)
                Me(Me.dt740_023.Q14IIIRataIntColumn) = objValue
            End Set
        End Property
        Public ReadOnly Property Q14IIIRataInt(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_023.Q14IIIRataIntColumn), Me.dt740_023.Q14IIIRataIntColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q14IIIRataTot() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_023.Q14IIIRataTotColumn), Me.dt740_023.Q14IIIRataTotColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Dim objValue As Object
                objValue = Me(Me.dt740_023.Q14IIIRataTotColumn)
                Me.SetField(objValue, value, Me.dt740_023.Q14IIIRataTotColumn.ColumnName)
                Me(Me.dt740_023.Q14IIIRataTotColumn) = objValue
            End Set
        End Property
        Public ReadOnly Property Q14IIIRataTot(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_023.Q14IIIRataTotColumn), Me.dt740_023.Q14IIIRataTotColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q14IVRata() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_023.Q14IVRataColumn), Me.dt740_023.Q14IVRataColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Dim objValue As Object
                objValue = Me(Me.dt740_023.Q14IVRataColumn)
                Me.SetField(objValue, value, Me.dt740_023.Q14IVRataColumn.ColumnName)
                Me(Me.dt740_023.Q14IVRataColumn) = objValue
            End Set
        End Property
        Public ReadOnly Property Q14IVRata(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_023.Q14IVRataColumn), Me.dt740_023.Q14IVRataColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q14IVRataInt() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_023.Q14IVRataIntColumn), Me.dt740_023.Q14IVRataIntColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Dim objValue As Object
                objValue = Me(Me.dt740_023.Q14IVRataIntColumn)
                Me.SetField(objValue, value, Me.dt740_023.Q14IVRataIntColumn.ColumnName)
                Me(Me.dt740_023.Q14IVRataIntColumn) = objValue
            End Set
        End Property
        Public ReadOnly Property Q14IVRataInt(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_023.Q14IVRataIntColumn), Me.dt740_023.Q14IVRataIntColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q14IVRataTot() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_023.Q14IVRataTotColumn), Me.dt740_023.Q14IVRataTotColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Dim objValue As Object
                objValue = Me(Me.dt740_023.Q14IVRataTotColumn)
                Me.SetField(objValue, value, Me.dt740_023.Q14IVRataTotColumn.ColumnName)
                Me(Me.dt740_023.Q14IVRataTotColumn) = objValue
            End Set
        End Property
        Public ReadOnly Property Q14IVRataTot(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_023.Q14IVRataTotColumn), Me.dt740_023.Q14IVRataTotColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q14VRata() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_023.Q14VRataColumn), Me.dt740_023.Q14VRataColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Dim objValue As Object
                objValue = Me(Me.dt740_023.Q14VRataColumn)
                Me.SetField(objValue, value, Me.dt740_023.Q14VRataColumn.ColumnName)
                Me(Me.dt740_023.Q14VRataColumn) = objValue
            End Set
        End Property
        Public ReadOnly Property Q14VRata(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_023.Q14VRataColumn), Me.dt740_023.Q14VRataColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q14VRataInt() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_023.Q14VRataIntColumn), Me.dt740_023.Q14VRataIntColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Dim objValue As Object
                objValue = Me(Me.dt740_023.Q14VRataIntColumn)
                Me.SetField(objValue, value, Me.dt740_023.Q14VRataIntColumn.ColumnName)
                Me(Me.dt740_023.Q14VRataIntColumn) = objValue
            End Set
        End Property
        Public ReadOnly Property Q14VRataInt(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_023.Q14VRataIntColumn), Me.dt740_023.Q14VRataIntColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q14VRataTot() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_023.Q14VRataTotColumn), Me.dt740_023.Q14VRataTotColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Dim objValue As Object
                objValue = Me(Me.dt740_023.Q14VRataTotColumn)
                Me.SetField(objValue, value, Me.dt740_023.Q14VRataTotColumn.ColumnName)
                Me(Me.dt740_023.Q14VRataTotColumn) = objValue
            End Set
        End Property
        Public ReadOnly Property Q14VRataTot(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_023.Q14VRataTotColumn), Me.dt740_023.Q14VRataTotColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q29c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_023.Q29c1Column), Me.dt740_023.Q29c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Dim objValue As Object
                objValue = Me(Me.dt740_023.Q29c1Column)
                Me.SetField(objValue, value, Me.dt740_023.Q29c1Column.ColumnName)
                Me(Me.dt740_023.Q29c1Column) = objValue
            End Set
        End Property
        Public ReadOnly Property Q29c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_023.Q29c1Column), Me.dt740_023.Q29c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q29c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_023.Q29c2Column), Me.dt740_023.Q29c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Dim objValue As Object
                objValue = Me(Me.dt740_023.Q29c2Column)
                Me.SetField(objValue, value, Me.dt740_023.Q29c2Column.ColumnName)
                Me(Me.dt740_023.Q29c2Column) = objValue
            End Set
        End Property
        Public ReadOnly Property Q29c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_023.Q29c2Column), Me.dt740_023.Q29c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q29c3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_023.Q29c3Column), Me.dt740_023.Q29c3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Dim objValue As Object
                objValue = Me(Me.dt740_023.Q29c3Column)
                Me.SetField(objValue, value, Me.dt740_023.Q29c3Column.ColumnName)
                Me(Me.dt740_023.Q29c3Column) = objValue
            End Set
        End Property
        Public ReadOnly Property Q29c3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_023.Q29c3Column), Me.dt740_023.Q29c3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q29IIRata() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_023.Q29IIRataColumn), Me.dt740_023.Q29IIRataColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Dim objValue As Object
                objValue = Me(Me.dt740_023.Q29IIRataColumn)
                Me.SetField(objValue, value, Me.dt740_023.Q29IIRataColumn.ColumnName)
                Me(Me.dt740_023.Q29IIRataColumn) = objValue
            End Set
        End Property
        Public ReadOnly Property Q29IIRata(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_023.Q29IIRataColumn), Me.dt740_023.Q29IIRataColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q29IIIRata() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_023.Q29IIIRataColumn), Me.dt740_023.Q29IIIRataColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Dim objValue As Object
                objValue = Me(Me.dt740_023.Q29IIIRataColumn)
                Me.SetField(objValue, value, Me.dt740_023.Q29IIIRataColumn.ColumnName)
                Me(Me.dt740_023.Q29IIIRataColumn) = objValue
            End Set
        End Property
        Public ReadOnly Property Q29IIIRata(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_023.Q29IIIRataColumn), Me.dt740_023.Q29IIIRataColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q29IVRata() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_023.Q29IVRataColumn), Me.dt740_023.Q29IVRataColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Dim objValue As Object
                objValue = Me(Me.dt740_023.Q29IVRataColumn)
                Me.SetField(objValue, value, Me.dt740_023.Q29IVRataColumn.ColumnName)
                Me(Me.dt740_023.Q29IVRataColumn) = objValue
            End Set
        End Property
        Public ReadOnly Property Q29IVRata(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_023.Q29IVRataColumn), Me.dt740_023.Q29IVRataColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q49Redd() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_023.Q49ReddColumn), Me.dt740_023.Q49ReddColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Dim objValue As Object
                objValue = Me(Me.dt740_023.Q49ReddColumn)
                Me.SetField(objValue, value, Me.dt740_023.Q49ReddColumn.ColumnName)
                Me(Me.dt740_023.Q49ReddColumn) = objValue
            End Set
        End Property
        Public ReadOnly Property Q49Redd(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_023.Q49ReddColumn), Me.dt740_023.Q49ReddColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q49Imposta() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_023.Q49ImpostaColumn), Me.dt740_023.Q49ImpostaColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Dim objValue As Object
                objValue = Me(Me.dt740_023.Q49ImpostaColumn)
                Me.SetField(objValue, value, Me.dt740_023.Q49ImpostaColumn.ColumnName)
                Me(Me.dt740_023.Q49ImpostaColumn) = objValue
            End Set
        End Property
        Public ReadOnly Property Q49Imposta(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_023.Q49ImpostaColumn), Me.dt740_023.Q49ImpostaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q49EccPrec() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_023.Q49EccPrecColumn), Me.dt740_023.Q49EccPrecColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Dim objValue As Object
                objValue = Me(Me.dt740_023.Q49EccPrecColumn)
                Me.SetField(objValue, value, Me.dt740_023.Q49EccPrecColumn.ColumnName)
                Me(Me.dt740_023.Q49EccPrecColumn) = objValue
            End Set
        End Property
        Public ReadOnly Property Q49EccPrec(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_023.Q49EccPrecColumn), Me.dt740_023.Q49EccPrecColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q49EccF24() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_023.Q49EccF24Column), Me.dt740_023.Q49EccF24Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Dim objValue As Object
                objValue = Me(Me.dt740_023.Q49EccF24Column)
                Me.SetField(objValue, value, Me.dt740_023.Q49EccF24Column.ColumnName)
                Me(Me.dt740_023.Q49EccF24Column) = objValue
            End Set
        End Property
        Public ReadOnly Property Q49EccF24(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_023.Q49EccF24Column), Me.dt740_023.Q49EccF24Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q49Acconto() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_023.Q49AccontoColumn), Me.dt740_023.Q49AccontoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Dim objValue As Object
                objValue = Me(Me.dt740_023.Q49AccontoColumn)
                Me.SetField(objValue, value, Me.dt740_023.Q49AccontoColumn.ColumnName)
                Me(Me.dt740_023.Q49AccontoColumn) = objValue
            End Set
        End Property
        Public ReadOnly Property Q49Acconto(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_023.Q49AccontoColumn), Me.dt740_023.Q49AccontoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q49c6() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_023.Q49c6Column), Me.dt740_023.Q49c6Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Dim objValue As Object
                objValue = Me(Me.dt740_023.Q49c6Column)
                Me.SetField(objValue, value, Me.dt740_023.Q49c6Column.ColumnName)
                Me(Me.dt740_023.Q49c6Column) = objValue
            End Set
        End Property
        Public ReadOnly Property Q49c6(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_023.Q49c6Column), Me.dt740_023.Q49c6Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q49ImpDeb() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_023.Q49ImpDebColumn), Me.dt740_023.Q49ImpDebColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Dim objValue As Object
                objValue = Me(Me.dt740_023.Q49ImpDebColumn)
                Me.SetField(objValue, value, Me.dt740_023.Q49ImpDebColumn.ColumnName)
                Me(Me.dt740_023.Q49ImpDebColumn) = objValue
            End Set
        End Property
        Public ReadOnly Property Q49ImpDeb(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_023.Q49ImpDebColumn), Me.dt740_023.Q49ImpDebColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q49ImpCre() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_023.Q49ImpCreColumn), Me.dt740_023.Q49ImpCreColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Dim objValue As Object
                objValue = Me(Me.dt740_023.Q49ImpCreColumn)
                Me.SetField(objValue, value, Me.dt740_023.Q49ImpCreColumn.ColumnName)
                Me(Me.dt740_023.Q49ImpCreColumn) = objValue
            End Set
        End Property
        Public ReadOnly Property Q49ImpCre(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_023.Q49ImpCreColumn), Me.dt740_023.Q49ImpCreColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q98Utili() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_023.Q98UtiliColumn), Me.dt740_023.Q98UtiliColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Dim objValue As Object
                objValue = Me(Me.dt740_023.Q98UtiliColumn)
                Me.SetField(objValue, value, Me.dt740_023.Q98UtiliColumn.ColumnName)
                Me(Me.dt740_023.Q98UtiliColumn) = objValue
            End Set
        End Property
        Public ReadOnly Property Q98Utili(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_023.Q98UtiliColumn), Me.dt740_023.Q98UtiliColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q98Imposta() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_023.Q98ImpostaColumn), Me.dt740_023.Q98ImpostaColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Dim objValue As Object
                objValue = Me(Me.dt740_023.Q98ImpostaColumn)
                Me.SetField(objValue, value, Me.dt740_023.Q98ImpostaColumn.ColumnName)
                Me(Me.dt740_023.Q98ImpostaColumn) = objValue
            End Set
        End Property
        Public ReadOnly Property Q98Imposta(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_023.Q98ImpostaColumn), Me.dt740_023.Q98ImpostaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property DataScad() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_023.DataScadColumn), Me.dt740_023.DataScadColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Dim objValue As Object
                objValue = Me(Me.dt740_023.DataScadColumn)
                Me.SetField(objValue, value, Me.dt740_023.DataScadColumn.ColumnName)
                Me(Me.dt740_023.DataScadColumn) = objValue
            End Set
        End Property

        Public Property Q106Imponibile() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_023.Q106ImponibileColumn), Me.dt740_023.Q106ImponibileColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Dim objValue As Object
                objValue = Me(Me.dt740_023.Q106ImponibileColumn)
                Me.SetField(objValue, value, Me.dt740_023.Q106ImponibileColumn.ColumnName)
                Me(Me.dt740_023.Q106ImponibileColumn) = objValue
            End Set
        End Property
        Public ReadOnly Property Q106Imponibile(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_023.Q106ImponibileColumn), Me.dt740_023.Q106ImponibileColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q106PerdLim() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_023.Q106PerdLimColumn), Me.dt740_023.Q106PerdLimColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Dim objValue As Object
                objValue = Me(Me.dt740_023.Q106PerdLimColumn)
                Me.SetField(objValue, value, Me.dt740_023.Q106PerdLimColumn.ColumnName)
                Me(Me.dt740_023.Q106PerdLimColumn) = objValue
            End Set
        End Property
        Public ReadOnly Property Q106PerdLim(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_023.Q106PerdLimColumn), Me.dt740_023.Q106PerdLimColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q106PerdPiena() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_023.Q106PerdPienaColumn), Me.dt740_023.Q106PerdPienaColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Dim objValue As Object
                objValue = Me(Me.dt740_023.Q106PerdPienaColumn)
                Me.SetField(objValue, value, Me.dt740_023.Q106PerdPienaColumn.ColumnName)
                Me(Me.dt740_023.Q106PerdPienaColumn) = objValue
            End Set
        End Property
        Public ReadOnly Property Q106PerdPiena(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_023.Q106PerdPienaColumn), Me.dt740_023.Q106PerdPienaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q106Totale() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_023.Q106TotaleColumn), Me.dt740_023.Q106TotaleColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Dim objValue As Object
                objValue = Me(Me.dt740_023.Q106TotaleColumn)
                Me.SetField(objValue, value, Me.dt740_023.Q106TotaleColumn.ColumnName)
                Me(Me.dt740_023.Q106TotaleColumn) = objValue
            End Set
        End Property
        Public ReadOnly Property Q106Totale(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_023.Q106TotaleColumn), Me.dt740_023.Q106TotaleColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q106Imposta() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_023.Q106ImpostaColumn), Me.dt740_023.Q106ImpostaColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Dim objValue As Object
                objValue = Me(Me.dt740_023.Q106ImpostaColumn)
                Me.SetField(objValue, value, Me.dt740_023.Q106ImpostaColumn.ColumnName)
                Me(Me.dt740_023.Q106ImpostaColumn) = objValue
            End Set
        End Property
        Public ReadOnly Property Q106Imposta(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_023.Q106ImpostaColumn), Me.dt740_023.Q106ImpostaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q106NoReddito() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_023.Q106NoRedditoColumn), Me.dt740_023.Q106NoRedditoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Dim objValue As Object
                objValue = Me(Me.dt740_023.Q106NoRedditoColumn)
                Me.SetField(objValue, value, Me.dt740_023.Q106NoRedditoColumn.ColumnName)
                Me(Me.dt740_023.Q106NoRedditoColumn) = objValue
            End Set
        End Property

        Public Property Sys_NumArc() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_023.Sys_NumArcColumn), Me.dt740_023.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Dim objValue As Object
                objValue = Me(Me.dt740_023.Sys_NumArcColumn)
                Me.SetField(objValue, value, Me.dt740_023.Sys_NumArcColumn.ColumnName)
                Me(Me.dt740_023.Sys_NumArcColumn) = objValue
            End Set
        End Property

        Public Property Sys_Identity() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dt740_023.Sys_IdentityColumn), Me.dt740_023.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal value As Integer)
                Dim objValue As Object
                objValue = Me(Me.dt740_023.Sys_IdentityColumn)
                Me.SetField(objValue, value, Me.dt740_023.Sys_IdentityColumn.ColumnName)
                Me(Me.dt740_023.Sys_IdentityColumn) = objValue
            End Set
        End Property

        Public Property Sys_NumDic() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dt740_023.Sys_NumDicColumn), Me.dt740_023.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal value As Integer)
                Dim objValue As Object
                objValue = Me(Me.dt740_023.Sys_NumDicColumn)
                Me.SetField(objValue, value, Me.dt740_023.Sys_NumDicColumn.ColumnName)
                Me(Me.dt740_023.Sys_NumDicColumn) = objValue
            End Set
        End Property

    End Class

End Class
