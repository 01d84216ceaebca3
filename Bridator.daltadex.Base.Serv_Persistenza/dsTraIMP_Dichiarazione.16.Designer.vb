Partial Public Class dsTraIMP_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _IMP_088Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

		Public Property _IMP_001RowParent() As _IMP_001Row
			Get
				Return CType(Me.GetParentRow(Me.Table.ParentRelations("IMP_001IMP_088")),_IMP_001Row)
			End Get
			Set
				Me.SetParentRow(value, Me.Table.ParentRelations("IMP_001IMP_088"))
			End Set
		End Property

	End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class _IMP_280DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable


        Private dcFLAG As DataColumn
		Private dcDatVar As DataColumn
		Private dcOraVar As DataColumn
		Private dcFlagEdit As DataColumn
		Private dcChiavePadreDic As DataColumn
		Private dcChiavePadreCustom As DataColumn
		Private dcChiaveCustom As DataColumn
		Private dcForzaDati As DataColumn
		Private dcPlusv_Rateizz As DataColumn
		Private dcPlusv_NoRateizz As DataColumn
		Private dcComp95c5_Es As DataColumn
		Private dcComp95c5NoSoc_Es As DataColumn
		Private dcSpeseMan As DataColumn
		Private dcSpeseMan_Es As DataColumn
		Private dcComp95c5Prof_Es As DataColumn
		Private dcComp95c5NoSocCo_Es As DataColumn
		Private dcSpeTrasf As DataColumn
		Private dcImpIndirEsCorr As DataColumn
		Private dcIMU_IRAP_Ded As DataColumn
		Private dcDedAuto As DataColumn
		Private dcCostiEsCorr As DataColumn
		Private dcDivInded As DataColumn
		Private dcDivBlackList_Ind As DataColumn
		Private dcInd_RicAltro As DataColumn
		Private dcInd_RicRemTit As DataColumn
		Private dcIntPass_Ind As DataColumn
		Private dcSpRappr As DataColumn
		Private dcRicaviLettF As DataColumn
		Private dcAltriProvRic As DataColumn
		Private dcIncrLavInt As DataColumn
		Private dcEsistArt93c5 As DataColumn
		Private dcAltreEsInizUltra As DataColumn
		Private dcRimFinArt93c5 As DataColumn
		Private dcAltreRimFinUltra As DataColumn
		Private dcRicAggioFisso As DataColumn
		Private dcEsIniAggFisso As DataColumn
		Private dcRimFinAggFisso As DataColumn
		Private dcCostiAggFisso As DataColumn
		Private dcCostiMatPrime As DataColumn
		Private dcAltriCompPosImp As DataColumn
		Private dcCostiProdServ As DataColumn
		Private dcAltroSpAcqServ As DataColumn
		Private dcAltriCostiServ As DataColumn
		Private dcLeasingBeniMob As DataColumn
		Private dcGodBMobNoFin As DataColumn
		Private dcLeaOltreDurata As DataColumn
		Private dcAltriCostiGodBeni As DataColumn
		Private dcAltreSpProfEst As DataColumn
		Private dcAltreSpCoCoCo As DataColumn
		Private dcAltreSpP_Terzi As DataColumn
		Private dcAltreSpLavDip As DataColumn
		Private dcSpBeni516Euro As DataColumn
		Private dcAmmBeniStrum As DataColumn
		Private dcAltreQuoteAmm As DataColumn
		Private dcAccantonamenti As DataColumn
		Private dcAbRivisteGiornali As DataColumn
		Private dcAltriOneriGest As DataColumn
		Private dcAssSoloLavoro As DataColumn
		Private dcAltriCompNeg As DataColumn
		Private dcAltroGestFin As DataColumn
		Private dcAltriIntOneriFin As DataColumn
		Private dcBeniLocNoFin As DataColumn
		Private dcBeniLocFin As DataColumn
		Private dcAltriBeniStrum As DataColumn
		Private dcContrAmmSoci As DataColumn
		Private dcCanoniB_Strum As DataColumn
		Private dcRicavi As DataColumn
		Private dcAltriProv As DataColumn
		Private dcAltriProvPosTot As DataColumn
		Private dcEsIniOpere As DataColumn
		Private dcRimFinOpere As DataColumn
		Private dcEsIniMerci_Tot As DataColumn
		Private dcRimFinMerci_Tot As DataColumn
		Private dcSpeAcqServiziCalc As DataColumn
		Private dcEsIniMerci_Min As DataColumn
		Private dcRimFinMerci_Min As DataColumn
		Private dcAltriCostiServCalc As DataColumn
		Private dcCostoGodi As DataColumn
		Private dcSpeseLavDip As DataColumn
		Private dcQuoAmmSpe As DataColumn
		Private dcAccantonamenti_Tot As DataColumn
		Private dcAccantonamenti_Ind As DataColumn
		Private dcOneriDiversi As DataColumn
		Private dcGestioneFinCalc As DataColumn
		Private dcInteressiFinCalc As DataColumn
		Private dcValBeniStr As DataColumn
		Private dcQuadratura As DataColumn
		Private dcReddito As DataColumn
		Private dcTerFabbImpo As DataColumn
		Private dcTerFabbImpo_Flag As DataColumn
		Private dcPerdCreditiDed As DataColumn
		Private dcPerdCredDed_Flag As DataColumn
		Private dcAltriCompPosDaRed As DataColumn
		Private dcAltriCompNegDaRed As DataColumn
		Private dcErogLibDaContab As DataColumn
		Private dcErogLibInded As DataColumn
		Private dcErogLibDed As DataColumn
		Private dcIntPass_Ind_Flag As DataColumn
		Private dcEsIniBeniDistrutti As DataColumn
		Private dcBeniDistrAggio As DataColumn
		Private dcMaggiorazioni As DataColumn
		Private dcTrasferimenti As DataColumn
		Private dcMinusvalenzeF23 As DataColumn
		Private dcAccTFRFondi As DataColumn
		Private dcEsenteIva As DataColumn
		Private dcVolAff As DataColumn
		Private dcAltreOp As DataColumn
		Private dcIva As DataColumn
		Private dcIvaDiCuiAnniPrec As DataColumn
		Private dcIvaDiCuiAnnoCorr As DataColumn
		Private dcIvaIntrattenimento As DataColumn
		Private dcAltraIva As DataColumn
		Private dcF32_StudiB As DataColumn
		Private dcF35_StudiC As DataColumn
		Private dcSplitPayment As DataColumn
		Private dcIntCanoniImm_Tot As DataColumn
		Private dcIntCanoniMat_Tot As DataColumn
		Private dcIntCanoniImm_Ded As DataColumn
		Private dcIntCanoniMat_Ded As DataColumn
		Private dcTotCompPosNeg As DataColumn
		Private dcSys_NumArc As DataColumn
		Private dcSys_Identity As DataColumn
		Private dcSys_NumDic As DataColumn
		Private dcSopravv_NoRateizz As DataColumn

		Friend Sub New()
			MyBase.New("IMP_280")
			InitClass()
			NomeDatabase = "TELROTRO-2025"
			YearForDbUnico = "2025"
			Schema = ""
			OrdineAggiornamento = 4
			ProgramNs = "daltadex"
		End Sub

		Friend Sub New(ByVal table As DataTable)
			MyBase.New(table.TableName)
			NomeDatabase = "TELROTRO-2025"
			YearForDbUnico = "2025"
			Schema = ""
			OrdineAggiornamento = 4
			ProgramNs = "daltadex"
		End Sub

		Friend Sub InitVars()
			Me.dcFLAG = MyBase.Columns("FLAG")
			Me.dcDatVar = MyBase.Columns("DatVar")
			Me.dcOraVar = MyBase.Columns("OraVar")
			Me.dcFlagEdit = MyBase.Columns("FlagEdit")
			Me.dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
			Me.dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
			Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
			Me.dcForzaDati = MyBase.Columns("ForzaDati")
			Me.dcPlusv_Rateizz = MyBase.Columns("Plusv_Rateizz")
			Me.dcPlusv_NoRateizz = MyBase.Columns("Plusv_NoRateizz")
			Me.dcComp95c5_Es = MyBase.Columns("Comp95c5_Es")
			Me.dcComp95c5NoSoc_Es = MyBase.Columns("Comp95c5NoSoc_Es")
			Me.dcSpeseMan = MyBase.Columns("SpeseMan")
			Me.dcSpeseMan_Es = MyBase.Columns("SpeseMan_Es")
			Me.dcComp95c5Prof_Es = MyBase.Columns("Comp95c5Prof_Es")
			Me.dcComp95c5NoSocCo_Es = MyBase.Columns("Comp95c5NoSocCo_Es")
			Me.dcSpeTrasf = MyBase.Columns("SpeTrasf")
			Me.dcImpIndirEsCorr = MyBase.Columns("ImpIndirEsCorr")
			Me.dcIMU_IRAP_Ded = MyBase.Columns("IMU_IRAP_Ded")
			Me.dcDedAuto = MyBase.Columns("DedAuto")
			Me.dcCostiEsCorr = MyBase.Columns("CostiEsCorr")
			Me.dcDivInded = MyBase.Columns("DivInded")
			Me.dcDivBlackList_Ind = MyBase.Columns("DivBlackList_Ind")
			Me.dcInd_RicAltro = MyBase.Columns("Ind_RicAltro")
			Me.dcInd_RicRemTit = MyBase.Columns("Ind_RicRemTit")
			Me.dcIntPass_Ind = MyBase.Columns("IntPass_Ind")
			Me.dcSpRappr = MyBase.Columns("SpRappr")
			Me.dcRicaviLettF = MyBase.Columns("RicaviLettF")
			Me.dcAltriProvRic = MyBase.Columns("AltriProvRic")
			Me.dcIncrLavInt = MyBase.Columns("IncrLavInt")
			Me.dcEsistArt93c5 = MyBase.Columns("EsistArt93c5")
			Me.dcAltreEsInizUltra = MyBase.Columns("AltreEsInizUltra")
			Me.dcRimFinArt93c5 = MyBase.Columns("RimFinArt93c5")
			Me.dcAltreRimFinUltra = MyBase.Columns("AltreRimFinUltra")
			Me.dcRicAggioFisso = MyBase.Columns("RicAggioFisso")
			Me.dcEsIniAggFisso = MyBase.Columns("EsIniAggFisso")
			Me.dcRimFinAggFisso = MyBase.Columns("RimFinAggFisso")
			Me.dcCostiAggFisso = MyBase.Columns("CostiAggFisso")
			Me.dcCostiMatPrime = MyBase.Columns("CostiMatPrime")
			Me.dcAltriCompPosImp = MyBase.Columns("AltriCompPosImp")
			Me.dcCostiProdServ = MyBase.Columns("CostiProdServ")
			Me.dcAltroSpAcqServ = MyBase.Columns("AltroSpAcqServ")
			Me.dcAltriCostiServ = MyBase.Columns("AltriCostiServ")
			Me.dcLeasingBeniMob = MyBase.Columns("LeasingBeniMob")
			Me.dcGodBMobNoFin = MyBase.Columns("GodBMobNoFin")
			Me.dcLeaOltreDurata = MyBase.Columns("LeaOltreDurata")
			Me.dcAltriCostiGodBeni = MyBase.Columns("AltriCostiGodBeni")
			Me.dcAltreSpProfEst = MyBase.Columns("AltreSpProfEst")
			Me.dcAltreSpCoCoCo = MyBase.Columns("AltreSpCoCoCo")
			Me.dcAltreSpP_Terzi = MyBase.Columns("AltreSpP_Terzi")
			Me.dcAltreSpLavDip = MyBase.Columns("AltreSpLavDip")
			Me.dcSpBeni516Euro = MyBase.Columns("SpBeni516Euro")
			Me.dcAmmBeniStrum = MyBase.Columns("AmmBeniStrum")
			Me.dcAltreQuoteAmm = MyBase.Columns("AltreQuoteAmm")
			Me.dcAccantonamenti = MyBase.Columns("Accantonamenti")
			Me.dcAbRivisteGiornali = MyBase.Columns("AbRivisteGiornali")
			Me.dcAltriOneriGest = MyBase.Columns("AltriOneriGest")
			Me.dcAssSoloLavoro = MyBase.Columns("AssSoloLavoro")
			Me.dcAltriCompNeg = MyBase.Columns("AltriCompNeg")
			Me.dcAltroGestFin = MyBase.Columns("AltroGestFin")
			Me.dcAltriIntOneriFin = MyBase.Columns("AltriIntOneriFin")
			Me.dcBeniLocNoFin = MyBase.Columns("BeniLocNoFin")
			Me.dcBeniLocFin = MyBase.Columns("BeniLocFin")
			Me.dcAltriBeniStrum = MyBase.Columns("AltriBeniStrum")
			Me.dcContrAmmSoci = MyBase.Columns("ContrAmmSoci")
			Me.dcCanoniB_Strum = MyBase.Columns("CanoniB_Strum")
			Me.dcRicavi = MyBase.Columns("Ricavi")
			Me.dcAltriProv = MyBase.Columns("AltriProv")
			Me.dcAltriProvPosTot = MyBase.Columns("AltriProvPosTot")
			Me.dcEsIniOpere = MyBase.Columns("EsIniOpere")
			Me.dcRimFinOpere = MyBase.Columns("RimFinOpere")
			Me.dcEsIniMerci_Tot = MyBase.Columns("EsIniMerci_Tot")
			Me.dcRimFinMerci_Tot = MyBase.Columns("RimFinMerci_Tot")
			Me.dcSpeAcqServiziCalc = MyBase.Columns("SpeAcqServiziCalc")
			Me.dcEsIniMerci_Min = MyBase.Columns("EsIniMerci_Min")
			Me.dcRimFinMerci_Min = MyBase.Columns("RimFinMerci_Min")
			Me.dcAltriCostiServCalc = MyBase.Columns("AltriCostiServCalc")
			Me.dcCostoGodi = MyBase.Columns("CostoGodi")
			Me.dcSpeseLavDip = MyBase.Columns("SpeseLavDip")
			Me.dcQuoAmmSpe = MyBase.Columns("QuoAmmSpe")
			Me.dcAccantonamenti_Tot = MyBase.Columns("Accantonamenti_Tot")
			Me.dcAccantonamenti_Ind = MyBase.Columns("Accantonamenti_Ind")
			Me.dcOneriDiversi = MyBase.Columns("OneriDiversi")
			Me.dcGestioneFinCalc = MyBase.Columns("GestioneFinCalc")
			Me.dcInteressiFinCalc = MyBase.Columns("InteressiFinCalc")
			Me.dcValBeniStr = MyBase.Columns("ValBeniStr")
			Me.dcQuadratura = MyBase.Columns("Quadratura")
			Me.dcReddito = MyBase.Columns("Reddito")
			Me.dcTerFabbImpo = MyBase.Columns("TerFabbImpo")
			Me.dcTerFabbImpo_Flag = MyBase.Columns("TerFabbImpo_Flag")
			Me.dcPerdCreditiDed = MyBase.Columns("PerdCreditiDed")
			Me.dcPerdCredDed_Flag = MyBase.Columns("PerdCredDed_Flag")
			Me.dcAltriCompPosDaRed = MyBase.Columns("AltriCompPosDaRed")
			Me.dcAltriCompNegDaRed = MyBase.Columns("AltriCompNegDaRed")
			Me.dcErogLibDaContab = MyBase.Columns("ErogLibDaContab")
			Me.dcErogLibInded = MyBase.Columns("ErogLibInded")
			Me.dcErogLibDed = MyBase.Columns("ErogLibDed")
			Me.dcIntPass_Ind_Flag = MyBase.Columns("IntPass_Ind_Flag")
			Me.dcEsIniBeniDistrutti = MyBase.Columns("EsIniBeniDistrutti")
			Me.dcBeniDistrAggio = MyBase.Columns("BeniDistrAggio")
			Me.dcMaggiorazioni = MyBase.Columns("Maggiorazioni")
			Me.dcTrasferimenti = MyBase.Columns("Trasferimenti")
			Me.dcMinusvalenzeF23 = MyBase.Columns("MinusvalenzeF23")
			Me.dcAccTFRFondi = MyBase.Columns("AccTFRFondi")
			Me.dcEsenteIva = MyBase.Columns("EsenteIva")
			Me.dcVolAff = MyBase.Columns("VolAff")
			Me.dcAltreOp = MyBase.Columns("AltreOp")
			Me.dcIva = MyBase.Columns("Iva")
			Me.dcIvaDiCuiAnniPrec = MyBase.Columns("IvaDiCuiAnniPrec")
			Me.dcIvaDiCuiAnnoCorr = MyBase.Columns("IvaDiCuiAnnoCorr")
			Me.dcIvaIntrattenimento = MyBase.Columns("IvaIntrattenimento")
			Me.dcAltraIva = MyBase.Columns("AltraIva")
			Me.dcF32_StudiB = MyBase.Columns("F32_StudiB")
			Me.dcF35_StudiC = MyBase.Columns("F35_StudiC")
			Me.dcSplitPayment = MyBase.Columns("SplitPayment")
			Me.dcIntCanoniImm_Tot = MyBase.Columns("IntCanoniImm_Tot")
			Me.dcIntCanoniMat_Tot = MyBase.Columns("IntCanoniMat_Tot")
			Me.dcIntCanoniImm_Ded = MyBase.Columns("IntCanoniImm_Ded")
			Me.dcIntCanoniMat_Ded = MyBase.Columns("IntCanoniMat_Ded")
			Me.dcTotCompPosNeg = MyBase.Columns("TotCompPosNeg")
			Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
			Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
			Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
			Me.dcSopravv_NoRateizz = MyBase.Columns("Sopravv_NoRateizz")
		End Sub

	End Class


End Class
