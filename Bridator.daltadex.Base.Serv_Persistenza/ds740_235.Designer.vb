Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(), _
 Global.System.Diagnostics.DebuggerStepThrough()> _
Partial Public Class ds740_235
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Private dt740_235 As _740_235DataTable

    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub


    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New()
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If Not strSchema Is Nothing Then
            Dim ds As New System.Data.DataSet()
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            If Not ds.Tables("740_235") Is Nothing Then Me.Tables.Add(New _740_235DataTable(ds.Tables("740_235")))
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.InitClass()
        End If
        Me.GetSerializationData(info, context)

    End Sub

    Friend Overloads Sub InitVars()

        Me.dt740_235 = CType(MyBase.Tables("740_235"), _740_235DataTable)
        If Not Me.dt740_235 Is Nothing Then Me.dt740_235.InitVars()

    End Sub

    Private Sub InitClass()

        MyBase.DataSetName = "ds740_235"
        Me.EnforceConstraints = True

        Me.dt740_235 = New _740_235DataTable()
        MyBase.Tables.Add(Me.dt740_235)

    End Sub

    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    Public Function GetTabellaByType(ByVal objtype As Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Dim dt As DataTable
        For Each dt In Me.Tables
            If Equals(dt.GetType, objtype) Then
                Return dt
            End If
        Next
        Return Nothing
    End Function

    Public ReadOnly Property [_740_235]() As _740_235DataTable
        Get
            Return Me.dt740_235
        End Get
    End Property

    Public Overrides Function Clone() As DataSet

        Dim res As ds740_235 = CType(MyBase.Clone, ds740_235)
        res.InitVars()
        Return res

    End Function

    <Global.System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class _740_235DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        Private dcFLAG As System.Data.DataColumn
        Private dcDatVar As System.Data.DataColumn
        Private dcOraVar As System.Data.DataColumn
        Private dcFlagEdit As System.Data.DataColumn
        Private dcChiavePadre As System.Data.DataColumn
        Private dcChiaveCustom As System.Data.DataColumn
        Private dcChiaveMov As System.Data.DataColumn
        Private dcRiporto As System.Data.DataColumn
        Private dcCalc_A As System.Data.DataColumn
        Private dcCodCom As System.Data.DataColumn
        Private dcFlagLoc As System.Data.DataColumn
        Private dcComune As System.Data.DataColumn
        Private dcComLoc As System.Data.DataColumn
        Private dcProv As System.Data.DataColumn
        Private dcIdImmobile As System.Data.DataColumn
        Private dcSezione As System.Data.DataColumn
        Private dcFoglio As System.Data.DataColumn
        Private dcParticella As System.Data.DataColumn
        Private dcSubAlt As System.Data.DataColumn
        Private dcNumProt As System.Data.DataColumn
        Private dcAnnoIMU As System.Data.DataColumn
        Private dcPartCat As System.Data.DataColumn
        Private dcClasse As System.Data.DataColumn
        Private dcIdTer As System.Data.DataColumn
        Private dcAnnota As System.Data.DataColumn
        Private dcN1_TerrPrec As System.Data.DataColumn
        Private dcN1_RedDom As System.Data.DataColumn
        Private dcN1_TotRDom As System.Data.DataColumn
        Private dcN1_Titolo As System.Data.DataColumn
        Private dcN1_RedAgr As System.Data.DataColumn
        Private dcN1_TotRAgr As System.Data.DataColumn
        Private dcN1_Giorni As System.Data.DataColumn
        Private dcN1_Quota As System.Data.DataColumn
        Private dcN1_Affitto As System.Data.DataColumn
        Private dcN1_CasiPar As System.Data.DataColumn
        Private dcN1_TotREseImu As System.Data.DataColumn
        Private dcN1_ColtDir As System.Data.DataColumn
        Private dcN1_TotReddDomImp As System.Data.DataColumn
        Private dcN1_TotRImpDom As System.Data.DataColumn
        Private dcN1_TotRImpEseIMU As System.Data.DataColumn
        Private dcN1_TotRImpAgr As System.Data.DataColumn
        Private dcN1_TotFondNoImp As System.Data.DataColumn
        Private dcN1_DomNoImp As System.Data.DataColumn
        Private dcN1_TotRNoImpAgr As System.Data.DataColumn
        Private dcN2_TerrPrec As System.Data.DataColumn
        Private dcN2_RedDom As System.Data.DataColumn
        Private dcN2_TotRDom As System.Data.DataColumn
        Private dcN2_Titolo As System.Data.DataColumn
        Private dcN2_RedAgr As System.Data.DataColumn
        Private dcN2_TotRAgr As System.Data.DataColumn
        Private dcN2_Giorni As System.Data.DataColumn
        Private dcN2_Quota As System.Data.DataColumn
        Private dcN2_Affitto As System.Data.DataColumn
        Private dcN2_CasiPar As System.Data.DataColumn
        Private dcN2_TotREseImu As System.Data.DataColumn
        Private dcN2_ColtDir As System.Data.DataColumn
        Private dcN2_TotReddDomImp As System.Data.DataColumn
        Private dcN2_TotRImpDom As System.Data.DataColumn
        Private dcN2_TotRImpEseIMU As System.Data.DataColumn
        Private dcN2_TotRImpAgr As System.Data.DataColumn
        Private dcN2_TotFondNoImp As System.Data.DataColumn
        Private dcN2_DomNoImp As System.Data.DataColumn
        Private dcN2_TotRNoImpAgr As System.Data.DataColumn
        Private dcN3_TerrPrec As System.Data.DataColumn
        Private dcN3_RedDom As System.Data.DataColumn
        Private dcN3_TotRDom As System.Data.DataColumn
        Private dcN3_Titolo As System.Data.DataColumn
        Private dcN3_RedAgr As System.Data.DataColumn
        Private dcN3_TotRAgr As System.Data.DataColumn
        Private dcN3_Giorni As System.Data.DataColumn
        Private dcN3_Quota As System.Data.DataColumn
        Private dcN3_Affitto As System.Data.DataColumn
        Private dcN3_CasiPar As System.Data.DataColumn
        Private dcN3_TotREseImu As System.Data.DataColumn
        Private dcN3_ColtDir As System.Data.DataColumn
        Private dcN3_TotReddDomImp As System.Data.DataColumn
        Private dcN3_TotRImpDom As System.Data.DataColumn
        Private dcN3_TotRImpEseIMU As System.Data.DataColumn
        Private dcN3_TotRImpAgr As System.Data.DataColumn
        Private dcN3_TotFondNoImp As System.Data.DataColumn
        Private dcN3_DomNoImp As System.Data.DataColumn
        Private dcN3_TotRNoImpAgr As System.Data.DataColumn
        Private dcN4_TerrPrec As System.Data.DataColumn
        Private dcN4_RedDom As System.Data.DataColumn
        Private dcN4_TotRDom As System.Data.DataColumn
        Private dcN4_Titolo As System.Data.DataColumn
        Private dcN4_RedAgr As System.Data.DataColumn
        Private dcN4_TotRAgr As System.Data.DataColumn
        Private dcN4_Giorni As System.Data.DataColumn
        Private dcN4_Quota As System.Data.DataColumn
        Private dcN4_Affitto As System.Data.DataColumn
        Private dcN4_CasiPar As System.Data.DataColumn
        Private dcN4_TotREseImu As System.Data.DataColumn
        Private dcN4_ColtDir As System.Data.DataColumn
        Private dcN4_TotReddDomImp As System.Data.DataColumn
        Private dcN4_TotRImpDom As System.Data.DataColumn
        Private dcN4_TotRImpEseIMU As System.Data.DataColumn
        Private dcN4_TotRImpAgr As System.Data.DataColumn
        Private dcN4_TotFondNoImp As System.Data.DataColumn
        Private dcN4_DomNoImp As System.Data.DataColumn
        Private dcN4_TotRNoImpAgr As System.Data.DataColumn
        Private dcN5_TerrPrec As System.Data.DataColumn
        Private dcN5_RedDom As System.Data.DataColumn
        Private dcN5_TotRDom As System.Data.DataColumn
        Private dcN5_Titolo As System.Data.DataColumn
        Private dcN5_RedAgr As System.Data.DataColumn
        Private dcN5_TotRAgr As System.Data.DataColumn
        Private dcN5_Giorni As System.Data.DataColumn
        Private dcN5_Quota As System.Data.DataColumn
        Private dcN5_Affitto As System.Data.DataColumn
        Private dcN5_CasiPar As System.Data.DataColumn
        Private dcN5_TotREseImu As System.Data.DataColumn
        Private dcN5_ColtDir As System.Data.DataColumn
        Private dcN5_TotReddDomImp As System.Data.DataColumn
        Private dcN5_TotRImpDom As System.Data.DataColumn
        Private dcN5_TotRImpEseIMU As System.Data.DataColumn
        Private dcN5_TotRImpAgr As System.Data.DataColumn
        Private dcN5_TotFondNoImp As System.Data.DataColumn
        Private dcN5_DomNoImp As System.Data.DataColumn
        Private dcN5_TotRNoImpAgr As System.Data.DataColumn
        Private dcN6_TerrPrec As System.Data.DataColumn
        Private dcN6_RedDom As System.Data.DataColumn
        Private dcN6_TotRDom As System.Data.DataColumn
        Private dcN6_Titolo As System.Data.DataColumn
        Private dcN6_RedAgr As System.Data.DataColumn
        Private dcN6_TotRAgr As System.Data.DataColumn
        Private dcN6_Giorni As System.Data.DataColumn
        Private dcN6_Quota As System.Data.DataColumn
        Private dcN6_Affitto As System.Data.DataColumn
        Private dcN6_CasiPar As System.Data.DataColumn
        Private dcN6_TotREseImu As System.Data.DataColumn
        Private dcN6_ColtDir As System.Data.DataColumn
        Private dcN6_TotReddDomImp As System.Data.DataColumn
        Private dcN6_TotRImpDom As System.Data.DataColumn
        Private dcN6_TotRImpEseIMU As System.Data.DataColumn
        Private dcN6_TotRImpAgr As System.Data.DataColumn
        Private dcN6_TotFondNoImp As System.Data.DataColumn
        Private dcN6_DomNoImp As System.Data.DataColumn
        Private dcN6_TotRNoImpAgr As System.Data.DataColumn
        Private dcN7_TerrPrec As System.Data.DataColumn
        Private dcN7_RedDom As System.Data.DataColumn
        Private dcN7_TotRDom As System.Data.DataColumn
        Private dcN7_Titolo As System.Data.DataColumn
        Private dcN7_RedAgr As System.Data.DataColumn
        Private dcN7_TotRAgr As System.Data.DataColumn
        Private dcN7_Giorni As System.Data.DataColumn
        Private dcN7_Quota As System.Data.DataColumn
        Private dcN7_Affitto As System.Data.DataColumn
        Private dcN7_CasiPar As System.Data.DataColumn
        Private dcN7_TotREseImu As System.Data.DataColumn
        Private dcN7_ColtDir As System.Data.DataColumn
        Private dcN7_TotReddDomImp As System.Data.DataColumn
        Private dcN7_TotRImpDom As System.Data.DataColumn
        Private dcN7_TotRImpEseIMU As System.Data.DataColumn
        Private dcN7_TotRImpAgr As System.Data.DataColumn
        Private dcN7_TotFondNoImp As System.Data.DataColumn
        Private dcN7_DomNoImp As System.Data.DataColumn
        Private dcN7_TotRNoImpAgr As System.Data.DataColumn
        Private dcN8_TerrPrec As System.Data.DataColumn
        Private dcN8_RedDom As System.Data.DataColumn
        Private dcN8_TotRDom As System.Data.DataColumn
        Private dcN8_Titolo As System.Data.DataColumn
        Private dcN8_RedAgr As System.Data.DataColumn
        Private dcN8_TotRAgr As System.Data.DataColumn
        Private dcN8_Giorni As System.Data.DataColumn
        Private dcN8_Quota As System.Data.DataColumn
        Private dcN8_Affitto As System.Data.DataColumn
        Private dcN8_CasiPar As System.Data.DataColumn
        Private dcN8_TotREseImu As System.Data.DataColumn
        Private dcN8_ColtDir As System.Data.DataColumn
        Private dcN8_TotReddDomImp As System.Data.DataColumn
        Private dcN8_TotRImpDom As System.Data.DataColumn
        Private dcN8_TotRImpEseIMU As System.Data.DataColumn
        Private dcN8_TotRImpAgr As System.Data.DataColumn
        Private dcN8_TotFondNoImp As System.Data.DataColumn
        Private dcN8_DomNoImp As System.Data.DataColumn
        Private dcN8_TotRNoImpAgr As System.Data.DataColumn
        Private dcTotRedDom As System.Data.DataColumn
        Private dcTotRImpDom As System.Data.DataColumn
        Private dcTotRImpEseIMU As System.Data.DataColumn
        Private dcTotReddDomImp As System.Data.DataColumn
        Private dcTotDomNoImp As System.Data.DataColumn
        Private dcTotRedAgr As System.Data.DataColumn
        Private dcTotRImpAgr As System.Data.DataColumn
        Private dcTotRNoImpAgr As System.Data.DataColumn
        Private dcTotFondNoImp As System.Data.DataColumn
        Private dcR_AreaFab As System.Data.DataColumn
        Private dcValAreaFab As System.Data.DataColumn
        Private dcStampaRed As System.Data.DataColumn
        Private dcEsonero As System.Data.DataColumn
        Private dcDatVarImm As System.Data.DataColumn
        Private dcOraVarImm As System.Data.DataColumn
        Private dcAcquisto As System.Data.DataColumn
        Private dcVendita As System.Data.DataColumn
        Private dcImmobileSeq As System.Data.DataColumn
        Private dcDatVarPoss As System.Data.DataColumn
        Private dcOraVarPoss As System.Data.DataColumn
        Private dcSys_Identity As System.Data.DataColumn
        Private dcSys_ProcessId As System.Data.DataColumn
        Private dcSys_UserNumber As System.Data.DataColumn

        Friend Sub New()
            MyBase.New("740_235")
            Me.InitClass()

            Me.NomeDatabase = "BNSTUDIO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"

        End Sub

        Friend Sub New(ByVal table As System.Data.DataTable)
            MyBase.New(table.TableName)

            Me.NomeDatabase = "BNSTUDIO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"

        End Sub

        Friend Sub InitVars()

            Me.dcFLAG = Me.Columns("FLAG")
            Me.dcDatVar = Me.Columns("DatVar")
            Me.dcOraVar = Me.Columns("OraVar")
            Me.dcFlagEdit = Me.Columns("FlagEdit")
            Me.dcChiavePadre = Me.Columns("ChiavePadre")
            Me.dcChiaveCustom = Me.Columns("ChiaveCustom")
            Me.dcChiaveMov = Me.Columns("ChiaveMov")
            Me.dcRiporto = Me.Columns("Riporto")
            Me.dcCalc_A = Me.Columns("Calc_A")
            Me.dcCodCom = Me.Columns("CodCom")
            Me.dcFlagLoc = Me.Columns("FlagLoc")
            Me.dcComune = Me.Columns("Comune")
            Me.dcComLoc = Me.Columns("ComLoc")
            Me.dcProv = Me.Columns("Prov")
            Me.dcIdImmobile = Me.Columns("IdImmobile")
            Me.dcSezione = Me.Columns("Sezione")
            Me.dcFoglio = Me.Columns("Foglio")
            Me.dcParticella = Me.Columns("Particella")
            Me.dcSubAlt = Me.Columns("SubAlt")
            Me.dcNumProt = Me.Columns("NumProt")
            Me.dcAnnoIMU = Me.Columns("AnnoIMU")
            Me.dcPartCat = Me.Columns("PartCat")
            Me.dcClasse = Me.Columns("Classe")
            Me.dcIdTer = Me.Columns("IdTer")
            Me.dcAnnota = Me.Columns("Annota")
            Me.dcN1_TerrPrec = Me.Columns("N1_TerrPrec")
            Me.dcN1_RedDom = Me.Columns("N1_RedDom")
            Me.dcN1_TotRDom = Me.Columns("N1_TotRDom")
            Me.dcN1_Titolo = Me.Columns("N1_Titolo")
            Me.dcN1_RedAgr = Me.Columns("N1_RedAgr")
            Me.dcN1_TotRAgr = Me.Columns("N1_TotRAgr")
            Me.dcN1_Giorni = Me.Columns("N1_Giorni")
            Me.dcN1_Quota = Me.Columns("N1_Quota")
            Me.dcN1_Affitto = Me.Columns("N1_Affitto")
            Me.dcN1_CasiPar = Me.Columns("N1_CasiPar")
            Me.dcN1_TotREseImu = Me.Columns("N1_TotREseImu")
            Me.dcN1_ColtDir = Me.Columns("N1_ColtDir")
            Me.dcN1_TotReddDomImp = Me.Columns("N1_TotReddDomImp")
            Me.dcN1_TotRImpDom = Me.Columns("N1_TotRImpDom")
            Me.dcN1_TotRImpEseIMU = Me.Columns("N1_TotRImpEseIMU")
            Me.dcN1_TotRImpAgr = Me.Columns("N1_TotRImpAgr")
            Me.dcN1_TotFondNoImp = Me.Columns("N1_TotFondNoImp")
            Me.dcN1_DomNoImp = Me.Columns("N1_DomNoImp")
            Me.dcN1_TotRNoImpAgr = Me.Columns("N1_TotRNoImpAgr")
            Me.dcN2_TerrPrec = Me.Columns("N2_TerrPrec")
            Me.dcN2_RedDom = Me.Columns("N2_RedDom")
            Me.dcN2_TotRDom = Me.Columns("N2_TotRDom")
            Me.dcN2_Titolo = Me.Columns("N2_Titolo")
            Me.dcN2_RedAgr = Me.Columns("N2_RedAgr")
            Me.dcN2_TotRAgr = Me.Columns("N2_TotRAgr")
            Me.dcN2_Giorni = Me.Columns("N2_Giorni")
            Me.dcN2_Quota = Me.Columns("N2_Quota")
            Me.dcN2_Affitto = Me.Columns("N2_Affitto")
            Me.dcN2_CasiPar = Me.Columns("N2_CasiPar")
            Me.dcN2_TotREseImu = Me.Columns("N2_TotREseImu")
            Me.dcN2_ColtDir = Me.Columns("N2_ColtDir")
            Me.dcN2_TotReddDomImp = Me.Columns("N2_TotReddDomImp")
            Me.dcN2_TotRImpDom = Me.Columns("N2_TotRImpDom")
            Me.dcN2_TotRImpEseIMU = Me.Columns("N2_TotRImpEseIMU")
            Me.dcN2_TotRImpAgr = Me.Columns("N2_TotRImpAgr")
            Me.dcN2_TotFondNoImp = Me.Columns("N2_TotFondNoImp")
            Me.dcN2_DomNoImp = Me.Columns("N2_DomNoImp")
            Me.dcN2_TotRNoImpAgr = Me.Columns("N2_TotRNoImpAgr")
            Me.dcN3_TerrPrec = Me.Columns("N3_TerrPrec")
            Me.dcN3_RedDom = Me.Columns("N3_RedDom")
            Me.dcN3_TotRDom = Me.Columns("N3_TotRDom")
            Me.dcN3_Titolo = Me.Columns("N3_Titolo")
            Me.dcN3_RedAgr = Me.Columns("N3_RedAgr")
            Me.dcN3_TotRAgr = Me.Columns("N3_TotRAgr")
            Me.dcN3_Giorni = Me.Columns("N3_Giorni")
            Me.dcN3_Quota = Me.Columns("N3_Quota")
            Me.dcN3_Affitto = Me.Columns("N3_Affitto")
            Me.dcN3_CasiPar = Me.Columns("N3_CasiPar")
            Me.dcN3_TotREseImu = Me.Columns("N3_TotREseImu")
            Me.dcN3_ColtDir = Me.Columns("N3_ColtDir")
            Me.dcN3_TotReddDomImp = Me.Columns("N3_TotReddDomImp")
            Me.dcN3_TotRImpDom = Me.Columns("N3_TotRImpDom")
            Me.dcN3_TotRImpEseIMU = Me.Columns("N3_TotRImpEseIMU")
            Me.dcN3_TotRImpAgr = Me.Columns("N3_TotRImpAgr")
            Me.dcN3_TotFondNoImp = Me.Columns("N3_TotFondNoImp")
            Me.dcN3_DomNoImp = Me.Columns("N3_DomNoImp")
            Me.dcN3_TotRNoImpAgr = Me.Columns("N3_TotRNoImpAgr")
            Me.dcN4_TerrPrec = Me.Columns("N4_TerrPrec")
            Me.dcN4_RedDom = Me.Columns("N4_RedDom")
            Me.dcN4_TotRDom = Me.Columns("N4_TotRDom")
            Me.dcN4_Titolo = Me.Columns("N4_Titolo")
            Me.dcN4_RedAgr = Me.Columns("N4_RedAgr")
            Me.dcN4_TotRAgr = Me.Columns("N4_TotRAgr")
            Me.dcN4_Giorni = Me.Columns("N4_Giorni")
            Me.dcN4_Quota = Me.Columns("N4_Quota")
            Me.dcN4_Affitto = Me.Columns("N4_Affitto")
            Me.dcN4_CasiPar = Me.Columns("N4_CasiPar")
            Me.dcN4_TotREseImu = Me.Columns("N4_TotREseImu")
            Me.dcN4_ColtDir = Me.Columns("N4_ColtDir")
            Me.dcN4_TotReddDomImp = Me.Columns("N4_TotReddDomImp")
            Me.dcN4_TotRImpDom = Me.Columns("N4_TotRImpDom")
            Me.dcN4_TotRImpEseIMU = Me.Columns("N4_TotRImpEseIMU")
            Me.dcN4_TotRImpAgr = Me.Columns("N4_TotRImpAgr")
            Me.dcN4_TotFondNoImp = Me.Columns("N4_TotFondNoImp")
            Me.dcN4_DomNoImp = Me.Columns("N4_DomNoImp")
            Me.dcN4_TotRNoImpAgr = Me.Columns("N4_TotRNoImpAgr")
            Me.dcN5_TerrPrec = Me.Columns("N5_TerrPrec")
            Me.dcN5_RedDom = Me.Columns("N5_RedDom")
            Me.dcN5_TotRDom = Me.Columns("N5_TotRDom")
            Me.dcN5_Titolo = Me.Columns("N5_Titolo")
            Me.dcN5_RedAgr = Me.Columns("N5_RedAgr")
            Me.dcN5_TotRAgr = Me.Columns("N5_TotRAgr")
            Me.dcN5_Giorni = Me.Columns("N5_Giorni")
            Me.dcN5_Quota = Me.Columns("N5_Quota")
            Me.dcN5_Affitto = Me.Columns("N5_Affitto")
            Me.dcN5_CasiPar = Me.Columns("N5_CasiPar")
            Me.dcN5_TotREseImu = Me.Columns("N5_TotREseImu")
            Me.dcN5_ColtDir = Me.Columns("N5_ColtDir")
            Me.dcN5_TotReddDomImp = Me.Columns("N5_TotReddDomImp")
            Me.dcN5_TotRImpDom = Me.Columns("N5_TotRImpDom")
            Me.dcN5_TotRImpEseIMU = Me.Columns("N5_TotRImpEseIMU")
            Me.dcN5_TotRImpAgr = Me.Columns("N5_TotRImpAgr")
            Me.dcN5_TotFondNoImp = Me.Columns("N5_TotFondNoImp")
            Me.dcN5_DomNoImp = Me.Columns("N5_DomNoImp")
            Me.dcN5_TotRNoImpAgr = Me.Columns("N5_TotRNoImpAgr")
            Me.dcN6_TerrPrec = Me.Columns("N6_TerrPrec")
            Me.dcN6_RedDom = Me.Columns("N6_RedDom")
            Me.dcN6_TotRDom = Me.Columns("N6_TotRDom")
            Me.dcN6_Titolo = Me.Columns("N6_Titolo")
            Me.dcN6_RedAgr = Me.Columns("N6_RedAgr")
            Me.dcN6_TotRAgr = Me.Columns("N6_TotRAgr")
            Me.dcN6_Giorni = Me.Columns("N6_Giorni")
            Me.dcN6_Quota = Me.Columns("N6_Quota")
            Me.dcN6_Affitto = Me.Columns("N6_Affitto")
            Me.dcN6_CasiPar = Me.Columns("N6_CasiPar")
            Me.dcN6_TotREseImu = Me.Columns("N6_TotREseImu")
            Me.dcN6_ColtDir = Me.Columns("N6_ColtDir")
            Me.dcN6_TotReddDomImp = Me.Columns("N6_TotReddDomImp")
            Me.dcN6_TotRImpDom = Me.Columns("N6_TotRImpDom")
            Me.dcN6_TotRImpEseIMU = Me.Columns("N6_TotRImpEseIMU")
            Me.dcN6_TotRImpAgr = Me.Columns("N6_TotRImpAgr")
            Me.dcN6_TotFondNoImp = Me.Columns("N6_TotFondNoImp")
            Me.dcN6_DomNoImp = Me.Columns("N6_DomNoImp")
            Me.dcN6_TotRNoImpAgr = Me.Columns("N6_TotRNoImpAgr")
            Me.dcN7_TerrPrec = Me.Columns("N7_TerrPrec")
            Me.dcN7_RedDom = Me.Columns("N7_RedDom")
            Me.dcN7_TotRDom = Me.Columns("N7_TotRDom")
            Me.dcN7_Titolo = Me.Columns("N7_Titolo")
            Me.dcN7_RedAgr = Me.Columns("N7_RedAgr")
            Me.dcN7_TotRAgr = Me.Columns("N7_TotRAgr")
            Me.dcN7_Giorni = Me.Columns("N7_Giorni")
            Me.dcN7_Quota = Me.Columns("N7_Quota")
            Me.dcN7_Affitto = Me.Columns("N7_Affitto")
            Me.dcN7_CasiPar = Me.Columns("N7_CasiPar")
            Me.dcN7_TotREseImu = Me.Columns("N7_TotREseImu")
            Me.dcN7_ColtDir = Me.Columns("N7_ColtDir")
            Me.dcN7_TotReddDomImp = Me.Columns("N7_TotReddDomImp")
            Me.dcN7_TotRImpDom = Me.Columns("N7_TotRImpDom")
            Me.dcN7_TotRImpEseIMU = Me.Columns("N7_TotRImpEseIMU")
            Me.dcN7_TotRImpAgr = Me.Columns("N7_TotRImpAgr")
            Me.dcN7_TotFondNoImp = Me.Columns("N7_TotFondNoImp")
            Me.dcN7_DomNoImp = Me.Columns("N7_DomNoImp")
            Me.dcN7_TotRNoImpAgr = Me.Columns("N7_TotRNoImpAgr")
            Me.dcN8_TerrPrec = Me.Columns("N8_TerrPrec")
            Me.dcN8_RedDom = Me.Columns("N8_RedDom")
            Me.dcN8_TotRDom = Me.Columns("N8_TotRDom")
            Me.dcN8_Titolo = Me.Columns("N8_Titolo")
            Me.dcN8_RedAgr = Me.Columns("N8_RedAgr")
            Me.dcN8_TotRAgr = Me.Columns("N8_TotRAgr")
            Me.dcN8_Giorni = Me.Columns("N8_Giorni")
            Me.dcN8_Quota = Me.Columns("N8_Quota")
            Me.dcN8_Affitto = Me.Columns("N8_Affitto")
            Me.dcN8_CasiPar = Me.Columns("N8_CasiPar")
            Me.dcN8_TotREseImu = Me.Columns("N8_TotREseImu")
            Me.dcN8_ColtDir = Me.Columns("N8_ColtDir")
            Me.dcN8_TotReddDomImp = Me.Columns("N8_TotReddDomImp")
            Me.dcN8_TotRImpDom = Me.Columns("N8_TotRImpDom")
            Me.dcN8_TotRImpEseIMU = Me.Columns("N8_TotRImpEseIMU")
            Me.dcN8_TotRImpAgr = Me.Columns("N8_TotRImpAgr")
            Me.dcN8_TotFondNoImp = Me.Columns("N8_TotFondNoImp")
            Me.dcN8_DomNoImp = Me.Columns("N8_DomNoImp")
            Me.dcN8_TotRNoImpAgr = Me.Columns("N8_TotRNoImpAgr")
            Me.dcTotRedDom = Me.Columns("TotRedDom")
            Me.dcTotRImpDom = Me.Columns("TotRImpDom")
            Me.dcTotRImpEseIMU = Me.Columns("TotRImpEseIMU")
            Me.dcTotReddDomImp = Me.Columns("TotReddDomImp")
            Me.dcTotDomNoImp = Me.Columns("TotDomNoImp")
            Me.dcTotRedAgr = Me.Columns("TotRedAgr")
            Me.dcTotRImpAgr = Me.Columns("TotRImpAgr")
            Me.dcTotRNoImpAgr = Me.Columns("TotRNoImpAgr")
            Me.dcTotFondNoImp = Me.Columns("TotFondNoImp")
            Me.dcR_AreaFab = Me.Columns("R_AreaFab")
            Me.dcValAreaFab = Me.Columns("ValAreaFab")
            Me.dcStampaRed = Me.Columns("StampaRed")
            Me.dcEsonero = Me.Columns("Esonero")
            Me.dcDatVarImm = Me.Columns("DatVarImm")
            Me.dcOraVarImm = Me.Columns("OraVarImm")
            Me.dcAcquisto = Me.Columns("Acquisto")
            Me.dcVendita = Me.Columns("Vendita")
            Me.dcImmobileSeq = Me.Columns("ImmobileSeq")
            Me.dcDatVarPoss = Me.Columns("DatVarPoss")
            Me.dcOraVarPoss = Me.Columns("OraVarPoss")
            Me.dcSys_Identity = Me.Columns("Sys_Identity")
            Me.dcSys_ProcessId = Me.Columns("Sys_ProcessId")
            Me.dcSys_UserNumber = Me.Columns("Sys_UserNumber")

        End Sub

    End Class

End Class
