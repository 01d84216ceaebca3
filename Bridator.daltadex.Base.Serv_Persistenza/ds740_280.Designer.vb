Option Strict Off
Option Explicit On

<System.Serializable(),
 System.Diagnostics.DebuggerStepThrough()>
Partial Public Class ds740_280
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Private dt740_280 As _740_280DataTable

    Public Sub New()
        InitClass()
    End Sub

    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), System.String)
        If (Not strSchema Is Nothing) Then
            Dim ds As System.Data.DataSet = New System.Data.DataSet()
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            If (Not ds.Tables("740_280") Is Nothing) Then
                Me.Tables.Add(New _740_280DataTable(ds.Tables("740_280")))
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
        Me.dt740_280 = CType(Tables("740_280"), _740_280DataTable)
        If Not (Me.dt740_280 Is Nothing) Then
            Me.dt740_280.InitVars()
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "ds740_280"
        Me.EnforceConstraints = True
        Me.dt740_280 = New _740_280DataTable()
        Me.Tables.Add(dt740_280)
    End Sub

    '''<summary>
    '''Override per la serializzazione binaria della tabella
    '''</summary>
    Protected Overloads Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    '''<summary>
    '''Override per la serializzazione binaria delle relazioni
    '''</summary>
    Protected Overloads Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    Public Overloads Function GetTabellaByType(ByVal objtype As System.Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Dim tblObj As System.Data.DataTable
        For Each tblObj In Me.Tables
            If System.Object.Equals(tblObj.GetType, objtype) Then
                Return CType(tblObj, Bridator.Framework.Base.Serv_DefBase.DataTableBase)
            End If
        Next
        Return Nothing
    End Function


    Public ReadOnly Property _740_280() As _740_280DataTable
        Get
            Return Me.dt740_280
        End Get
    End Property

    Public Overrides Function Clone() As System.Data.DataSet
        Dim cln As ds740_280 = CType(MyBase.Clone, ds740_280)
        cln.InitVars()
        Return cln
    End Function

    <System.Diagnostics.DebuggerStepThrough()>
    Partial Public Class _740_280DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        Private dcFLAG As System.Data.DataColumn
        Private dcDatVar As System.Data.DataColumn
        Private dcOraVar As System.Data.DataColumn
        Private dcFlagEdit As System.Data.DataColumn
        Private dcChiavePadreDic As System.Data.DataColumn
        Private dcChiavePadreCustom As System.Data.DataColumn
        Private dcChiaveCustom As System.Data.DataColumn
        Private dcForzaDati As System.Data.DataColumn
        Private dcPlusv_Rateizz As System.Data.DataColumn
        Private dcPlusv_NoRateizz As System.Data.DataColumn
        Private dcSopravv_NoRateizz As System.Data.DataColumn
        Private dcComp95c5_Es As System.Data.DataColumn
        Private dcComp95c5NoSoc_Es As System.Data.DataColumn
        Private dcSpeseMan As System.Data.DataColumn
        Private dcSpeseMan_Es As System.Data.DataColumn
        Private dcComp95c5Prof_Es As System.Data.DataColumn
        Private dcComp95c5NoSocCo_Es As System.Data.DataColumn
        Private dcSpeTrasf As System.Data.DataColumn
        Private dcImpIndirEsCorr As System.Data.DataColumn
        Private dcIMU_IRAP_Ded As System.Data.DataColumn
        Private dcDedAuto As System.Data.DataColumn
        Private dcCostiEsCorr As System.Data.DataColumn
        Private dcDivInded As System.Data.DataColumn
        Private dcDivBlackList_Ind As System.Data.DataColumn
        Private dcInd_RicAltro As System.Data.DataColumn
        Private dcInd_RicRemTit As System.Data.DataColumn
        Private dcIntPass_Ind As System.Data.DataColumn
        Private dcSpRappr As System.Data.DataColumn
        Private dcRicaviLettF As System.Data.DataColumn
        Private dcAltriProvRic As System.Data.DataColumn
        Private dcIncrLavInt As System.Data.DataColumn
        Private dcRicAggioFisso As System.Data.DataColumn
        Private dcEsIniAggFisso As System.Data.DataColumn
        Private dcRimFinAggFisso As System.Data.DataColumn
        Private dcCostiAggFisso As System.Data.DataColumn
        Private dcCostiMatPrime As System.Data.DataColumn
        Private dcTotBeniDistr As System.Data.DataColumn
        Private dcAltriCompPosImp As System.Data.DataColumn
        Private dcCostiProdServ As System.Data.DataColumn
        Private dcAltriCostiServ As System.Data.DataColumn
        Private dcLeasingBeniMob As System.Data.DataColumn
        Private dcGodBMobNoFin As System.Data.DataColumn
        Private dcAltriCostiGodBeni As System.Data.DataColumn
        Private dcAltreSpProfEst As System.Data.DataColumn
        Private dcAltreSpCoCoCo As System.Data.DataColumn
        Private dcAltreSpLavDip As System.Data.DataColumn
        Private dcSpBeni516Euro As System.Data.DataColumn
        Private dcAmmBeniStrum As System.Data.DataColumn
        Private dcAltreQuoteAmm As System.Data.DataColumn
        Private dcAccantonamenti As System.Data.DataColumn
        Private dcAltriOneriGest As System.Data.DataColumn
        Private dcAssSoloLavoro As System.Data.DataColumn
        Private dcAltriCompNeg As System.Data.DataColumn
        Private dcAltroGestFin As System.Data.DataColumn
        Private dcAltriIntOneriFin As System.Data.DataColumn
        Private dcBeniLocFin As System.Data.DataColumn
        Private dcAltriBeniStrum As System.Data.DataColumn
        Private dcContrAmmSoci As System.Data.DataColumn
        Private dcCanoniB_Strum As System.Data.DataColumn
        Private dcRicavi_Tot As System.Data.DataColumn
        Private dcRicavi As System.Data.DataColumn
        Private dcAltriProv As System.Data.DataColumn
        Private dcAltriProvPosTot As System.Data.DataColumn
        Private dcEsIniOpere As System.Data.DataColumn
        Private dcRimFinOpere As System.Data.DataColumn
        Private dcEsIniMerci_TotTot As System.Data.DataColumn
        Private dcEsIniMerci_Tot As System.Data.DataColumn
        Private dcRimFinMerci_Tot As System.Data.DataColumn
        Private dcSpeAcqServiziCalc As System.Data.DataColumn
        Private dcEsIniMerci_Min As System.Data.DataColumn
        Private dcRimFinMerci_TotTot As System.Data.DataColumn
        Private dcRimFinMerci_Min As System.Data.DataColumn
        Private dcTotCostiMaterie As System.Data.DataColumn
        Private dcAltriCostiServCalc As System.Data.DataColumn
        Private dcCostoGodi As System.Data.DataColumn
        Private dcSpeseLavDip As System.Data.DataColumn
        Private dcQuoAmmSpe As System.Data.DataColumn
        Private dcAccantonamenti_Tot As System.Data.DataColumn
        Private dcAccantonamenti_Ind As System.Data.DataColumn
        Private dcOneriDiversi As System.Data.DataColumn
        Private dcGestioneFinCalc As System.Data.DataColumn
        Private dcInteressiFinCalc As System.Data.DataColumn
        Private dcValBeniStr As System.Data.DataColumn
        Private dcQuadratura As System.Data.DataColumn
        Private dcReddito As System.Data.DataColumn
        Private dcTerFabbImpo As System.Data.DataColumn
        Private dcTerFabbImpo_Flag As System.Data.DataColumn
        Private dcPerdCreditiDed As System.Data.DataColumn
        Private dcPerdCredDed_Flag As System.Data.DataColumn
        Private dcAltriCompPosDaRed As System.Data.DataColumn
        Private dcAltriCompNegRed_Flag As System.Data.DataColumn
        Private dcAltriCompNegDaRed As System.Data.DataColumn
        Private dcErogLibDaContab As System.Data.DataColumn
        Private dcErogLibInded As System.Data.DataColumn
        Private dcErogLibDed As System.Data.DataColumn
        Private dcIntPass_Ind_Flag As System.Data.DataColumn
        Private dcBeniDistrAggio As System.Data.DataColumn
        Private dcMaggiorazioni_Flag As System.Data.DataColumn
        Private dcMaggiorazioni As System.Data.DataColumn
        Private dcTrasferimenti As System.Data.DataColumn
        Private dcMinusvalenzeF23 As System.Data.DataColumn
        Private dcAccTFRFondi As System.Data.DataColumn
        Private dcEsenteIva As System.Data.DataColumn
        Private dcVolAff As System.Data.DataColumn
        Private dcAltreOp As System.Data.DataColumn
        Private dcIva As System.Data.DataColumn
        Private dcIvaDiCuiAnniPrec As System.Data.DataColumn
        Private dcIvaDiCuiAnnoCorr As System.Data.DataColumn
        Private dcIvaIntrattenimento As System.Data.DataColumn
        Private dcAltraIva As System.Data.DataColumn
        Private dcF32_StudiB As System.Data.DataColumn
        Private dcF35_StudiC As System.Data.DataColumn
        Private dcSplitPayment As System.Data.DataColumn
        Private dcIntCanoniImm_Tot As System.Data.DataColumn
        Private dcIntCanoniMat_Tot As System.Data.DataColumn
        Private dcIntCanoniImm_Ded As System.Data.DataColumn
        Private dcIntCanoniMat_Ded As System.Data.DataColumn
        Private dcTotCompPosNeg As System.Data.DataColumn
        Private dcCompPosZ901 As System.Data.DataColumn
        Private dcCompPosZ902 As System.Data.DataColumn
        Private dcCompPosZ903 As System.Data.DataColumn
        Private dcCompPosZ904 As System.Data.DataColumn
        Private dcFlagCassa As System.Data.DataColumn
        Private dcIMU_IMI_ILIA_Ded As System.Data.DataColumn
        Private dcSys_NumArc As System.Data.DataColumn
        Private dcSys_Identity As System.Data.DataColumn
        Private dcSys_NumDic As System.Data.DataColumn

        Friend Sub New()
            MyBase.New("740_280")
            InitClass()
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
            Me.dcChiavePadreDic = Me.Columns("ChiavePadreDic")
            Me.dcChiavePadreCustom = Me.Columns("ChiavePadreCustom")
            Me.dcChiaveCustom = Me.Columns("ChiaveCustom")
            Me.dcForzaDati = Me.Columns("ForzaDati")
            Me.dcPlusv_Rateizz = Me.Columns("Plusv_Rateizz")
            Me.dcPlusv_NoRateizz = Me.Columns("Plusv_NoRateizz")
            Me.dcSopravv_NoRateizz = Me.Columns("Sopravv_NoRateizz")
            Me.dcComp95c5_Es = Me.Columns("Comp95c5_Es")
            Me.dcComp95c5NoSoc_Es = Me.Columns("Comp95c5NoSoc_Es")
            Me.dcSpeseMan = Me.Columns("SpeseMan")
            Me.dcSpeseMan_Es = Me.Columns("SpeseMan_Es")
            Me.dcComp95c5Prof_Es = Me.Columns("Comp95c5Prof_Es")
            Me.dcComp95c5NoSocCo_Es = Me.Columns("Comp95c5NoSocCo_Es")
            Me.dcSpeTrasf = Me.Columns("SpeTrasf")
            Me.dcImpIndirEsCorr = Me.Columns("ImpIndirEsCorr")
            Me.dcIMU_IRAP_Ded = Me.Columns("IMU_IRAP_Ded")
            Me.dcDedAuto = Me.Columns("DedAuto")
            Me.dcCostiEsCorr = Me.Columns("CostiEsCorr")
            Me.dcDivInded = Me.Columns("DivInded")
            Me.dcDivBlackList_Ind = Me.Columns("DivBlackList_Ind")
            Me.dcInd_RicAltro = Me.Columns("Ind_RicAltro")
            Me.dcInd_RicRemTit = Me.Columns("Ind_RicRemTit")
            Me.dcIntPass_Ind = Me.Columns("IntPass_Ind")
            Me.dcSpRappr = Me.Columns("SpRappr")
            Me.dcRicaviLettF = Me.Columns("RicaviLettF")
            Me.dcAltriProvRic = Me.Columns("AltriProvRic")
            Me.dcIncrLavInt = Me.Columns("IncrLavInt")
            Me.dcRicAggioFisso = Me.Columns("RicAggioFisso")
            Me.dcEsIniAggFisso = Me.Columns("EsIniAggFisso")
            Me.dcRimFinAggFisso = Me.Columns("RimFinAggFisso")
            Me.dcCostiAggFisso = Me.Columns("CostiAggFisso")
            Me.dcCostiMatPrime = Me.Columns("CostiMatPrime")
            Me.dcTotBeniDistr = Me.Columns("TotBeniDistr")
            Me.dcAltriCompPosImp = Me.Columns("AltriCompPosImp")
            Me.dcCostiProdServ = Me.Columns("CostiProdServ")
            Me.dcAltriCostiServ = Me.Columns("AltriCostiServ")
            Me.dcLeasingBeniMob = Me.Columns("LeasingBeniMob")
            Me.dcGodBMobNoFin = Me.Columns("GodBMobNoFin")
            Me.dcAltriCostiGodBeni = Me.Columns("AltriCostiGodBeni")
            Me.dcAltreSpProfEst = Me.Columns("AltreSpProfEst")
            Me.dcAltreSpCoCoCo = Me.Columns("AltreSpCoCoCo")
            Me.dcAltreSpLavDip = Me.Columns("AltreSpLavDip")
            Me.dcSpBeni516Euro = Me.Columns("SpBeni516Euro")
            Me.dcAmmBeniStrum = Me.Columns("AmmBeniStrum")
            Me.dcAltreQuoteAmm = Me.Columns("AltreQuoteAmm")
            Me.dcAccantonamenti = Me.Columns("Accantonamenti")
            Me.dcAltriOneriGest = Me.Columns("AltriOneriGest")
            Me.dcAssSoloLavoro = Me.Columns("AssSoloLavoro")
            Me.dcAltriCompNeg = Me.Columns("AltriCompNeg")
            Me.dcAltroGestFin = Me.Columns("AltroGestFin")
            Me.dcAltriIntOneriFin = Me.Columns("AltriIntOneriFin")
            Me.dcBeniLocFin = Me.Columns("BeniLocFin")
            Me.dcAltriBeniStrum = Me.Columns("AltriBeniStrum")
            Me.dcContrAmmSoci = Me.Columns("ContrAmmSoci")
            Me.dcCanoniB_Strum = Me.Columns("CanoniB_Strum")
            Me.dcRicavi_Tot = Me.Columns("Ricavi_Tot")
            Me.dcRicavi = Me.Columns("Ricavi")
            Me.dcAltriProv = Me.Columns("AltriProv")
            Me.dcAltriProvPosTot = Me.Columns("AltriProvPosTot")
            Me.dcEsIniOpere = Me.Columns("EsIniOpere")
            Me.dcRimFinOpere = Me.Columns("RimFinOpere")
            Me.dcEsIniMerci_TotTot = Me.Columns("EsIniMerci_TotTot")
            Me.dcEsIniMerci_Tot = Me.Columns("EsIniMerci_Tot")
            Me.dcRimFinMerci_Tot = Me.Columns("RimFinMerci_Tot")
            Me.dcSpeAcqServiziCalc = Me.Columns("SpeAcqServiziCalc")
            Me.dcEsIniMerci_Min = Me.Columns("EsIniMerci_Min")
            Me.dcRimFinMerci_TotTot = Me.Columns("RimFinMerci_TotTot")
            Me.dcRimFinMerci_Min = Me.Columns("RimFinMerci_Min")
            Me.dcTotCostiMaterie = Me.Columns("TotCostiMaterie")
            Me.dcAltriCostiServCalc = Me.Columns("AltriCostiServCalc")
            Me.dcCostoGodi = Me.Columns("CostoGodi")
            Me.dcSpeseLavDip = Me.Columns("SpeseLavDip")
            Me.dcQuoAmmSpe = Me.Columns("QuoAmmSpe")
            Me.dcAccantonamenti_Tot = Me.Columns("Accantonamenti_Tot")
            Me.dcAccantonamenti_Ind = Me.Columns("Accantonamenti_Ind")
            Me.dcOneriDiversi = Me.Columns("OneriDiversi")
            Me.dcGestioneFinCalc = Me.Columns("GestioneFinCalc")
            Me.dcInteressiFinCalc = Me.Columns("InteressiFinCalc")
            Me.dcValBeniStr = Me.Columns("ValBeniStr")
            Me.dcQuadratura = Me.Columns("Quadratura")
            Me.dcReddito = Me.Columns("Reddito")
            Me.dcTerFabbImpo = Me.Columns("TerFabbImpo")
            Me.dcTerFabbImpo_Flag = Me.Columns("TerFabbImpo_Flag")
            Me.dcPerdCreditiDed = Me.Columns("PerdCreditiDed")
            Me.dcPerdCredDed_Flag = Me.Columns("PerdCredDed_Flag")
            Me.dcAltriCompPosDaRed = Me.Columns("AltriCompPosDaRed")
            Me.dcAltriCompNegRed_Flag = Me.Columns("AltriCompNegRed_Flag")
            Me.dcAltriCompNegDaRed = Me.Columns("AltriCompNegDaRed")
            Me.dcErogLibDaContab = Me.Columns("ErogLibDaContab")
            Me.dcErogLibInded = Me.Columns("ErogLibInded")
            Me.dcErogLibDed = Me.Columns("ErogLibDed")
            Me.dcIntPass_Ind_Flag = Me.Columns("IntPass_Ind_Flag")
            Me.dcBeniDistrAggio = Me.Columns("BeniDistrAggio")
            Me.dcMaggiorazioni_Flag = Me.Columns("Maggiorazioni_Flag")
            Me.dcMaggiorazioni = Me.Columns("Maggiorazioni")
            Me.dcTrasferimenti = Me.Columns("Trasferimenti")
            Me.dcMinusvalenzeF23 = Me.Columns("MinusvalenzeF23")
            Me.dcAccTFRFondi = Me.Columns("AccTFRFondi")
            Me.dcEsenteIva = Me.Columns("EsenteIva")
            Me.dcVolAff = Me.Columns("VolAff")
            Me.dcAltreOp = Me.Columns("AltreOp")
            Me.dcIva = Me.Columns("Iva")
            Me.dcIvaDiCuiAnniPrec = Me.Columns("IvaDiCuiAnniPrec")
            Me.dcIvaDiCuiAnnoCorr = Me.Columns("IvaDiCuiAnnoCorr")
            Me.dcIvaIntrattenimento = Me.Columns("IvaIntrattenimento")
            Me.dcAltraIva = Me.Columns("AltraIva")
            Me.dcF32_StudiB = Me.Columns("F32_StudiB")
            Me.dcF35_StudiC = Me.Columns("F35_StudiC")
            Me.dcSplitPayment = Me.Columns("SplitPayment")
            Me.dcIntCanoniImm_Tot = Me.Columns("IntCanoniImm_Tot")
            Me.dcIntCanoniMat_Tot = Me.Columns("IntCanoniMat_Tot")
            Me.dcIntCanoniImm_Ded = Me.Columns("IntCanoniImm_Ded")
            Me.dcIntCanoniMat_Ded = Me.Columns("IntCanoniMat_Ded")
            Me.dcTotCompPosNeg = Me.Columns("TotCompPosNeg")
            Me.dcCompPosZ901 = Me.Columns("CompPosZ901")
            Me.dcCompPosZ902 = Me.Columns("CompPosZ902")
            Me.dcCompPosZ903 = Me.Columns("CompPosZ903")
            Me.dcCompPosZ904 = Me.Columns("CompPosZ904")
            Me.dcFlagCassa = Me.Columns("FlagCassa")
            Me.dcIMU_IMI_ILIA_Ded = Me.Columns("IMU_IMI_ILIA_Ded")
            Me.dcSys_NumArc = Me.Columns("Sys_NumArc")
            Me.dcSys_Identity = Me.Columns("Sys_Identity")
            Me.dcSys_NumDic = Me.Columns("Sys_NumDic")
        End Sub

    End Class

End Class
