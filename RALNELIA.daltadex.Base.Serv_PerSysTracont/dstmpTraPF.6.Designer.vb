Option Strict Off
Option Explicit On

Partial Public Class dsTmpTraPF
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class X803RGDataTable
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements Global.System.Collections.IEnumerable
        
        Private dcX803_DB7402023TCO As Global.System.Data.DataColumn
        
        Private dcX803_FLAG As Global.System.Data.DataColumn
        
        Private dcX803_Chiave As Global.System.Data.DataColumn
        
        Private dcX803_CodFis As Global.System.Data.DataColumn
        
        Private dcX803_SubIns As Global.System.Data.DataColumn
        
        Private dcX803_ImpDal As Global.System.Data.DataColumn
        
        Private dcX803_ImpAl As Global.System.Data.DataColumn
        
        Private dcX803_Simulazione As Global.System.Data.DataColumn
        
        Private dcX803_TipoDich As Global.System.Data.DataColumn
        
        Private dcX803_RipCodif As Global.System.Data.DataColumn
        
        Private dcX803_G1DesAt As Global.System.Data.DataColumn
        
        Private dcX803_G1Codif As Global.System.Data.DataColumn
        
        Private dcX803_TraStudi As Global.System.Data.DataColumn
        
        Private dcX803_CausaEsclStudi As Global.System.Data.DataColumn
        
        Private dcX803_VarAttG As Global.System.Data.DataColumn
        
        Private dcX803_CodCom As Global.System.Data.DataColumn
        
        Private dcX803_ComAt As Global.System.Data.DataColumn
        
        Private dcX803_IndAt As Global.System.Data.DataColumn
        
        Private dcX803_CapAt As Global.System.Data.DataColumn
        
        Private dcX803_ProAt As Global.System.Data.DataColumn
        
        Private dcX803_DatCessAtt As Global.System.Data.DataColumn
        
        Private dcX803_BarArt As Global.System.Data.DataColumn
        
        Private dcX803_RegForfSucc As Global.System.Data.DataColumn
        
        Private dcX803_AzCong As Global.System.Data.DataColumn
        
        Private dcX803_ImpFam As Global.System.Data.DataColumn
        
        Private dcX803_RicArt85_DedForf As Global.System.Data.DataColumn
        
        Private dcX803_RicArt85_FlagDed As Global.System.Data.DataColumn
        
        Private dcX803_RicaviAggio As Global.System.Data.DataColumn
        
        Private dcX803_RicArt85_c2 As Global.System.Data.DataColumn
        
        Private dcX803_RicArt85_c1 As Global.System.Data.DataColumn
        
        Private dcX803_AltriRicavi As Global.System.Data.DataColumn
        
        Private dcX803_PlusvCessPartecip As Global.System.Data.DataColumn
        
        Private dcX803_AltriRicArt85c1 As Global.System.Data.DataColumn
        
        Private dcX803_RicAltro As Global.System.Data.DataColumn
        
        Private dcX803_PlusvRamoAz_c1 As Global.System.Data.DataColumn
        
        Private dcX803_IncrLavInterni As Global.System.Data.DataColumn
        
        Private dcX803_UtPerdLeaseBack As Global.System.Data.DataColumn
        
        Private dcX803_PlusvPartImp As Global.System.Data.DataColumn
        
        Private dcX803_AltriCompPos As Global.System.Data.DataColumn
        
        Private dcX803_CompPosDivAltriPF As Global.System.Data.DataColumn
        
        Private dcX803_VarAumVal01 As Global.System.Data.DataColumn
        
        Private dcX803_VarAumVal04 As Global.System.Data.DataColumn
        
        Private dcX803_VarAumVal06 As Global.System.Data.DataColumn
        
        Private dcX803_RedditoDaTrust As Global.System.Data.DataColumn
        
        Private dcX803_RecRetiImprese As Global.System.Data.DataColumn
        
        Private dcX803_TraPlusv As Global.System.Data.DataColumn
        
        Private dcX803_PlusvResidenzaEstero As Global.System.Data.DataColumn
        
        Private dcX803_VarAumVal12 As Global.System.Data.DataColumn
        
        Private dcX803_VarAumVal13 As Global.System.Data.DataColumn
        
        Private dcX803_VarAumVal14 As Global.System.Data.DataColumn
        
        Private dcX803_VarAumVal15 As Global.System.Data.DataColumn
        
        Private dcX803_Filler14 As Global.System.Data.DataColumn
        
        Private dcX803_VarAumVal20 As Global.System.Data.DataColumn
        
        Private dcX803_VarAumVal21 As Global.System.Data.DataColumn
        
        Private dcX803_EsistInizialiArt92 As Global.System.Data.DataColumn
        
        Private dcX803_EsistInizialiArt93 As Global.System.Data.DataColumn
        
        Private dcX803_EsistInizialiArt94 As Global.System.Data.DataColumn
        
        Private dcX803_CostiMatPrime As Global.System.Data.DataColumn
        
        Private dcX803_CostiAggFisso As Global.System.Data.DataColumn
        
        Private dcX803_CostiAggDistr As Global.System.Data.DataColumn
        
        Private dcX803_CostiDistr As Global.System.Data.DataColumn
        
        Private dcX803_CompNoAff As Global.System.Data.DataColumn
        
        Private dcX803_CompNoAffNoAmm As Global.System.Data.DataColumn
        
        Private dcX803_FondiPrev As Global.System.Data.DataColumn
        
        Private dcX803_AltreSpLavDip As Global.System.Data.DataColumn
        
        Private dcX803_SpeTrasCorr As Global.System.Data.DataColumn
        
        Private dcX803_DedComplessiva As Global.System.Data.DataColumn
        
        Private dcX803_G15DiCuiProf As Global.System.Data.DataColumn
        
        Private dcX803_Filler01 As Global.System.Data.DataColumn
        
        Private dcX803_G15CoCoCo As Global.System.Data.DataColumn
        
        Private dcX803_UtiliAssociati As Global.System.Data.DataColumn
        
        Private dcX803_QuoteAmmortamento As Global.System.Data.DataColumn
        
        Private dcX803_AmmBeniMobili As Global.System.Data.DataColumn
        
        Private dcX803_BeniNoSupEuro516 As Global.System.Data.DataColumn
        
        Private dcX803_CanoniLocFinanziaria As Global.System.Data.DataColumn
        
        Private dcX803_NumAutoMoto As Global.System.Data.DataColumn
        
        Private dcX803_DedForfAut As Global.System.Data.DataColumn
        
        Private dcX803_DedAutoRegione As Global.System.Data.DataColumn
        
        Private dcX803_CostiGodiTerzi As Global.System.Data.DataColumn
        
        Private dcX803_CanoniImmobili As Global.System.Data.DataColumn
        
        Private dcX803_BeniLocNoFin As Global.System.Data.DataColumn
        
        Private dcX803_Filler02 As Global.System.Data.DataColumn
        
        Private dcX803_MinusvOrd As Global.System.Data.DataColumn
        
        Private dcX803_MinusvCessPart As Global.System.Data.DataColumn
        
        Private dcX803_AltreSpPiuEsDed As Global.System.Data.DataColumn
        
        Private dcX803_SpeRappDed100 As Global.System.Data.DataColumn
        
        Private dcX803_SpeDedParziale As Global.System.Data.DataColumn
        
        Private dcX803_Filler03 As Global.System.Data.DataColumn
        
        Private dcX803_SpeAlb As Global.System.Data.DataColumn
        
        Private dcX803_AltreSpDedRicavi As Global.System.Data.DataColumn
        
        Private dcX803_SpManutDedEs As Global.System.Data.DataColumn
        
        Private dcX803_CompNegDivAltriPF As Global.System.Data.DataColumn
        
        Private dcX803_ManFabImmob As Global.System.Data.DataColumn
        
        Private dcX803_SpAcqServizi As Global.System.Data.DataColumn
        
        Private dcX803_AltriCostiServ As Global.System.Data.DataColumn
        
        Private dcX803_CostiGodBeniTerzi As Global.System.Data.DataColumn
        
        Private dcX803_ContributiSoloLav As Global.System.Data.DataColumn
        
        Private dcX803_AmmCostiPlur As Global.System.Data.DataColumn
        
        Private dcX803_AccOneriDiv As Global.System.Data.DataColumn
        
        Private dcX803_UtiPerdCambiDed As Global.System.Data.DataColumn
        
        Private dcX803_PerdCreditiDed As Global.System.Data.DataColumn
        
        Private dcX803_RivGiornaliCanc As Global.System.Data.DataColumn
        
        Private dcX803_SpPromozionali As Global.System.Data.DataColumn
        
        Private dcX803_CompNegTrasf As Global.System.Data.DataColumn
        
        Private dcX803_MinConvProd As Global.System.Data.DataColumn
        
        Private dcX803_ImposteTasse As Global.System.Data.DataColumn
        
        Private dcX803_OneriDivGest As Global.System.Data.DataColumn
        
        Private dcX803_AltriCompNeg As Global.System.Data.DataColumn
        
        Private dcX803_VarDimVal02 As Global.System.Data.DataColumn
        
        Private dcX803_VarDimVal04 As Global.System.Data.DataColumn
        
        Private dcX803_VarDimVal06 As Global.System.Data.DataColumn
        
        Private dcX803_VarDimVal12 As Global.System.Data.DataColumn
        
        Private dcX803_VarDimVal20 As Global.System.Data.DataColumn
        
        Private dcX803_VarDimVal22 As Global.System.Data.DataColumn
        
        Private dcX803_ImuDed As Global.System.Data.DataColumn
        
        Private dcX803_VarDimVal26 As Global.System.Data.DataColumn
        
        Private dcX803_VarDimVal27 As Global.System.Data.DataColumn
        
        Private dcX803_VarDimVal28 As Global.System.Data.DataColumn
        
        Private dcX803_VarDimVal29 As Global.System.Data.DataColumn
        
        Private dcX803_Filler15 As Global.System.Data.DataColumn
        
        Private dcX803_Filler16 As Global.System.Data.DataColumn
        
        Private dcX803_VarDimVal34 As Global.System.Data.DataColumn
        
        Private dcX803_VarDimVal35 As Global.System.Data.DataColumn
        
        Private dcX803_VarDimVal36 As Global.System.Data.DataColumn
        
        Private dcX803_VarDimVal37 As Global.System.Data.DataColumn
        
        Private dcX803_VarDimVal38 As Global.System.Data.DataColumn
        
        Private dcX803_BonusCap As Global.System.Data.DataColumn
        
        Private dcX803_PatentBox_c2 As Global.System.Data.DataColumn
        
        Private dcX803_EsNaviPescaC3 As Global.System.Data.DataColumn
        
        Private dcX803_ReddPart_c1 As Global.System.Data.DataColumn
        
        Private dcX803_PerdPart_c1 As Global.System.Data.DataColumn
        
        Private dcX803_ProvEse_c1 As Global.System.Data.DataColumn
        
        Private dcX803_PlusvAziendaTit As Global.System.Data.DataColumn
        
        Private dcX803_AV_CreFondC1 As Global.System.Data.DataColumn
        
        Private dcX803_AV_CreEsteroC1 As Global.System.Data.DataColumn
        
        Private dcX803_AV_CreAltriC1 As Global.System.Data.DataColumn
        
        Private dcX803_G35c5Man As Global.System.Data.DataColumn
        
        Private dcX803_AV_RitC1 As Global.System.Data.DataColumn
        
        Private dcX803_AV_EccTrasC1 As Global.System.Data.DataColumn
        
        Private dcX803_AV_AccTrasC1 As Global.System.Data.DataColumn
        
        Private dcX803_AV_ImpEstereC1 As Global.System.Data.DataColumn
        
        Private dcX803_InsusRimanenze As Global.System.Data.DataColumn
        
        Private dcX803_RimFinaliArt92 As Global.System.Data.DataColumn
        
        Private dcX803_RimFinaliArt93 As Global.System.Data.DataColumn
        
        Private dcX803_RimFinaliArt94 As Global.System.Data.DataColumn
        
        Private dcX803_RimFinAggi As Global.System.Data.DataColumn
        
        Private dcX803_Filler04 As Global.System.Data.DataColumn
        
        Private dcX803_S25_c1Num As Global.System.Data.DataColumn
        
        Private dcX803_S25_c2Imp As Global.System.Data.DataColumn
        
        Private dcX803_S25_c3Num As Global.System.Data.DataColumn
        
        Private dcX803_S25_c4Imp As Global.System.Data.DataColumn
        
        Private dcX803_S26_c1Num As Global.System.Data.DataColumn
        
        Private dcX803_S26_c2Imp As Global.System.Data.DataColumn
        
        Private dcX803_S26_c3Num As Global.System.Data.DataColumn
        
        Private dcX803_S26_c4Imp As Global.System.Data.DataColumn
        
        Private dcX803_SpNewCostEsPrec As Global.System.Data.DataColumn
        
        Private dcX803_SpNewCostEsCorr As Global.System.Data.DataColumn
        
        Private dcX803_S32PossessoDoc As Global.System.Data.DataColumn
        
        Private dcX803_S32CompPositivi As Global.System.Data.DataColumn
        
        Private dcX803_S32CompNegativi As Global.System.Data.DataColumn
        
        Private dcX803_S40TotRit As Global.System.Data.DataColumn
        
        Private dcX803_S118_c2Minusv As Global.System.Data.DataColumn
        
        Private dcX803_S119_c2Minusv As Global.System.Data.DataColumn
        
        Private dcX803_S119_c4Minusv As Global.System.Data.DataColumn
        
        Private dcX803_S119_c5Divid As Global.System.Data.DataColumn
        
        Private dcX803_TraVariazione As Global.System.Data.DataColumn
        
        Private dcX803_S120VarCritVal As Global.System.Data.DataColumn
        
        Private dcX803_TotaleErog As Global.System.Data.DataColumn
        
        Private dcX803_ErogLibLettA As Global.System.Data.DataColumn
        
        Private dcX803_ErogLibLettB As Global.System.Data.DataColumn
        
        Private dcX803_ErogLibLettD As Global.System.Data.DataColumn
        
        Private dcX803_ErogLibLettG As Global.System.Data.DataColumn
        
        Private dcX803_ErogLibLettH As Global.System.Data.DataColumn
        
        Private dcX803_ErogLibLettO As Global.System.Data.DataColumn
        
        Private dcX803_ErogLibLettO_ter As Global.System.Data.DataColumn
        
        Private dcX803_ErogLibLettDed As Global.System.Data.DataColumn
        
        Private dcX803_Filler05 As Global.System.Data.DataColumn
        
        Private dcX803_Filler06 As Global.System.Data.DataColumn
        
        Private dcX803_EsIniOpere As Global.System.Data.DataColumn
        
        Private dcX803_EsistenzeIniAggi As Global.System.Data.DataColumn
        
        Private dcX803_EsIniMerci_Tot As Global.System.Data.DataColumn
        
        Private dcX803_Filler07 As Global.System.Data.DataColumn
        
        Private dcX803_BeniLocFin As Global.System.Data.DataColumn
        
        Private dcX803_AltriBeniStrum As Global.System.Data.DataColumn
        
        Private dcX803_EsenteIva As Global.System.Data.DataColumn
        
        Private dcX803_VolAff As Global.System.Data.DataColumn
        
        Private dcX803_F32_StudiB As Global.System.Data.DataColumn
        
        Private dcX803_AltreOp As Global.System.Data.DataColumn
        
        Private dcX803_Iva As Global.System.Data.DataColumn
        
        Private dcX803_SplitPayment As Global.System.Data.DataColumn
        
        Private dcX803_IvaDiCuiAnniPrec As Global.System.Data.DataColumn
        
        Private dcX803_IvaDiCuiAnnoCorr As Global.System.Data.DataColumn
        
        Private dcX803_IvaIntrattenimento As Global.System.Data.DataColumn
        
        Private dcX803_F35_StudiC As Global.System.Data.DataColumn
        
        Private dcX803_AltraIva As Global.System.Data.DataColumn
        
        Private dcX803_Filler08 As Global.System.Data.DataColumn
        
        Private dcX803_FlagComp As Global.System.Data.DataColumn
        
        Private dcX803_CompPosZ901 As Global.System.Data.DataColumn
        
        Private dcX803_CompPosZ902 As Global.System.Data.DataColumn
        
        Private dcX803_CompPosZ903 As Global.System.Data.DataColumn
        
        Private dcX803_CompPosZ904 As Global.System.Data.DataColumn
        
        Private dcX803_VarAumVal22 As Global.System.Data.DataColumn
        
        Private dcX803_VarAumVal24 As Global.System.Data.DataColumn
        
        Private dcX803_VarAumVal25 As Global.System.Data.DataColumn
        
        Private dcX803_VarDimVal30 As Global.System.Data.DataColumn
        
        Private dcX803_VarDimVal41 As Global.System.Data.DataColumn
        
        Private dcX803_VarDimVal42 As Global.System.Data.DataColumn
        
        Private dcX803_VarDimVal43 As Global.System.Data.DataColumn
        
        Private dcX803_VarDimVal44 As Global.System.Data.DataColumn
        
        Private dcX803_VarDimVal45 As Global.System.Data.DataColumn
        
        Private dcX803_Documentazione As Global.System.Data.DataColumn
        
        Private dcX803_NaviRegrInt As Global.System.Data.DataColumn
        
        Private dcX803_RicVendPrest As Global.System.Data.DataColumn
        
        Private dcX803_AltriRicProv As Global.System.Data.DataColumn
        
        Private dcX803_Filler09 As Global.System.Data.DataColumn
        
        Private dcX803_Filler10 As Global.System.Data.DataColumn
        
        Private dcX803_VarDimVal46 As Global.System.Data.DataColumn
        
        Private dcX803_VarDimVal47 As Global.System.Data.DataColumn
        
        Private dcX803_Filler11 As Global.System.Data.DataColumn
        
        Private dcX803_Filler12 As Global.System.Data.DataColumn
        
        Private dcX803_Filler13 As Global.System.Data.DataColumn
        
        Private dcX803_Filler17 As Global.System.Data.DataColumn
        
        Private dcX803_Filler18 As Global.System.Data.DataColumn
        
        Friend Sub InitVars()
            Me.dcX803_DB7402023TCO = MyBase.Columns("X803_DB7402023TCO")
            Me.dcX803_FLAG = MyBase.Columns("X803_FLAG")
            Me.dcX803_Chiave = MyBase.Columns("X803_Chiave")
            Me.dcX803_CodFis = MyBase.Columns("X803_CodFis")
            Me.dcX803_SubIns = MyBase.Columns("X803_SubIns")
            Me.dcX803_ImpDal = MyBase.Columns("X803_ImpDal")
            Me.dcX803_ImpAl = MyBase.Columns("X803_ImpAl")
            Me.dcX803_Simulazione = MyBase.Columns("X803_Simulazione")
            Me.dcX803_TipoDich = MyBase.Columns("X803_TipoDich")
            Me.dcX803_RipCodif = MyBase.Columns("X803_RipCodif")
            Me.dcX803_G1DesAt = MyBase.Columns("X803_G1DesAt")
            Me.dcX803_G1Codif = MyBase.Columns("X803_G1Codif")
            Me.dcX803_TraStudi = MyBase.Columns("X803_TraStudi")
            Me.dcX803_CausaEsclStudi = MyBase.Columns("X803_CausaEsclStudi")
            Me.dcX803_VarAttG = MyBase.Columns("X803_VarAttG")
            Me.dcX803_CodCom = MyBase.Columns("X803_CodCom")
            Me.dcX803_ComAt = MyBase.Columns("X803_ComAt")
            Me.dcX803_IndAt = MyBase.Columns("X803_IndAt")
            Me.dcX803_CapAt = MyBase.Columns("X803_CapAt")
            Me.dcX803_ProAt = MyBase.Columns("X803_ProAt")
            Me.dcX803_DatCessAtt = MyBase.Columns("X803_DatCessAtt")
            Me.dcX803_BarArt = MyBase.Columns("X803_BarArt")
            Me.dcX803_RegForfSucc = MyBase.Columns("X803_RegForfSucc")
            Me.dcX803_AzCong = MyBase.Columns("X803_AzCong")
            Me.dcX803_ImpFam = MyBase.Columns("X803_ImpFam")
            Me.dcX803_RicArt85_DedForf = MyBase.Columns("X803_RicArt85_DedForf")
            Me.dcX803_RicArt85_FlagDed = MyBase.Columns("X803_RicArt85_FlagDed")
            Me.dcX803_RicaviAggio = MyBase.Columns("X803_RicaviAggio")
            Me.dcX803_RicArt85_c2 = MyBase.Columns("X803_RicArt85_c2")
            Me.dcX803_RicArt85_c1 = MyBase.Columns("X803_RicArt85_c1")
            Me.dcX803_AltriRicavi = MyBase.Columns("X803_AltriRicavi")
            Me.dcX803_PlusvCessPartecip = MyBase.Columns("X803_PlusvCessPartecip")
            Me.dcX803_AltriRicArt85c1 = MyBase.Columns("X803_AltriRicArt85c1")
            Me.dcX803_RicAltro = MyBase.Columns("X803_RicAltro")
            Me.dcX803_PlusvRamoAz_c1 = MyBase.Columns("X803_PlusvRamoAz_c1")
            Me.dcX803_IncrLavInterni = MyBase.Columns("X803_IncrLavInterni")
            Me.dcX803_UtPerdLeaseBack = MyBase.Columns("X803_UtPerdLeaseBack")
            Me.dcX803_PlusvPartImp = MyBase.Columns("X803_PlusvPartImp")
            Me.dcX803_AltriCompPos = MyBase.Columns("X803_AltriCompPos")
            Me.dcX803_CompPosDivAltriPF = MyBase.Columns("X803_CompPosDivAltriPF")
            Me.dcX803_VarAumVal01 = MyBase.Columns("X803_VarAumVal01")
            Me.dcX803_VarAumVal04 = MyBase.Columns("X803_VarAumVal04")
            Me.dcX803_VarAumVal06 = MyBase.Columns("X803_VarAumVal06")
            Me.dcX803_RedditoDaTrust = MyBase.Columns("X803_RedditoDaTrust")
            Me.dcX803_RecRetiImprese = MyBase.Columns("X803_RecRetiImprese")
            Me.dcX803_TraPlusv = MyBase.Columns("X803_TraPlusv")
            Me.dcX803_PlusvResidenzaEstero = MyBase.Columns("X803_PlusvResidenzaEstero")
            Me.dcX803_VarAumVal12 = MyBase.Columns("X803_VarAumVal12")
            Me.dcX803_VarAumVal13 = MyBase.Columns("X803_VarAumVal13")
            Me.dcX803_VarAumVal14 = MyBase.Columns("X803_VarAumVal14")
            Me.dcX803_VarAumVal15 = MyBase.Columns("X803_VarAumVal15")
            Me.dcX803_Filler14 = MyBase.Columns("X803_Filler14")
            Me.dcX803_VarAumVal20 = MyBase.Columns("X803_VarAumVal20")
            Me.dcX803_VarAumVal21 = MyBase.Columns("X803_VarAumVal21")
            Me.dcX803_EsistInizialiArt92 = MyBase.Columns("X803_EsistInizialiArt92")
            Me.dcX803_EsistInizialiArt93 = MyBase.Columns("X803_EsistInizialiArt93")
            Me.dcX803_EsistInizialiArt94 = MyBase.Columns("X803_EsistInizialiArt94")
            Me.dcX803_CostiMatPrime = MyBase.Columns("X803_CostiMatPrime")
            Me.dcX803_CostiAggFisso = MyBase.Columns("X803_CostiAggFisso")
            Me.dcX803_CostiAggDistr = MyBase.Columns("X803_CostiAggDistr")
            Me.dcX803_CostiDistr = MyBase.Columns("X803_CostiDistr")
            Me.dcX803_CompNoAff = MyBase.Columns("X803_CompNoAff")
            Me.dcX803_CompNoAffNoAmm = MyBase.Columns("X803_CompNoAffNoAmm")
            Me.dcX803_FondiPrev = MyBase.Columns("X803_FondiPrev")
            Me.dcX803_AltreSpLavDip = MyBase.Columns("X803_AltreSpLavDip")
            Me.dcX803_SpeTrasCorr = MyBase.Columns("X803_SpeTrasCorr")
            Me.dcX803_DedComplessiva = MyBase.Columns("X803_DedComplessiva")
            Me.dcX803_G15DiCuiProf = MyBase.Columns("X803_G15DiCuiProf")
            Me.dcX803_Filler01 = MyBase.Columns("X803_Filler01")
            Me.dcX803_G15CoCoCo = MyBase.Columns("X803_G15CoCoCo")
            Me.dcX803_UtiliAssociati = MyBase.Columns("X803_UtiliAssociati")
            Me.dcX803_QuoteAmmortamento = MyBase.Columns("X803_QuoteAmmortamento")
            Me.dcX803_AmmBeniMobili = MyBase.Columns("X803_AmmBeniMobili")
            Me.dcX803_BeniNoSupEuro516 = MyBase.Columns("X803_BeniNoSupEuro516")
            Me.dcX803_CanoniLocFinanziaria = MyBase.Columns("X803_CanoniLocFinanziaria")
            Me.dcX803_NumAutoMoto = MyBase.Columns("X803_NumAutoMoto")
            Me.dcX803_DedForfAut = MyBase.Columns("X803_DedForfAut")
            Me.dcX803_DedAutoRegione = MyBase.Columns("X803_DedAutoRegione")
            Me.dcX803_CostiGodiTerzi = MyBase.Columns("X803_CostiGodiTerzi")
            Me.dcX803_CanoniImmobili = MyBase.Columns("X803_CanoniImmobili")
            Me.dcX803_BeniLocNoFin = MyBase.Columns("X803_BeniLocNoFin")
            Me.dcX803_Filler02 = MyBase.Columns("X803_Filler02")
            Me.dcX803_MinusvOrd = MyBase.Columns("X803_MinusvOrd")
            Me.dcX803_MinusvCessPart = MyBase.Columns("X803_MinusvCessPart")
            Me.dcX803_AltreSpPiuEsDed = MyBase.Columns("X803_AltreSpPiuEsDed")
            Me.dcX803_SpeRappDed100 = MyBase.Columns("X803_SpeRappDed100")
            Me.dcX803_SpeDedParziale = MyBase.Columns("X803_SpeDedParziale")
            Me.dcX803_Filler03 = MyBase.Columns("X803_Filler03")
            Me.dcX803_SpeAlb = MyBase.Columns("X803_SpeAlb")
            Me.dcX803_AltreSpDedRicavi = MyBase.Columns("X803_AltreSpDedRicavi")
            Me.dcX803_SpManutDedEs = MyBase.Columns("X803_SpManutDedEs")
            Me.dcX803_CompNegDivAltriPF = MyBase.Columns("X803_CompNegDivAltriPF")
            Me.dcX803_ManFabImmob = MyBase.Columns("X803_ManFabImmob")
            Me.dcX803_SpAcqServizi = MyBase.Columns("X803_SpAcqServizi")
            Me.dcX803_AltriCostiServ = MyBase.Columns("X803_AltriCostiServ")
            Me.dcX803_CostiGodBeniTerzi = MyBase.Columns("X803_CostiGodBeniTerzi")
            Me.dcX803_ContributiSoloLav = MyBase.Columns("X803_ContributiSoloLav")
            Me.dcX803_AmmCostiPlur = MyBase.Columns("X803_AmmCostiPlur")
            Me.dcX803_AccOneriDiv = MyBase.Columns("X803_AccOneriDiv")
            Me.dcX803_UtiPerdCambiDed = MyBase.Columns("X803_UtiPerdCambiDed")
            Me.dcX803_PerdCreditiDed = MyBase.Columns("X803_PerdCreditiDed")
            Me.dcX803_RivGiornaliCanc = MyBase.Columns("X803_RivGiornaliCanc")
            Me.dcX803_SpPromozionali = MyBase.Columns("X803_SpPromozionali")
            Me.dcX803_CompNegTrasf = MyBase.Columns("X803_CompNegTrasf")
            Me.dcX803_MinConvProd = MyBase.Columns("X803_MinConvProd")
            Me.dcX803_ImposteTasse = MyBase.Columns("X803_ImposteTasse")
            Me.dcX803_OneriDivGest = MyBase.Columns("X803_OneriDivGest")
            Me.dcX803_AltriCompNeg = MyBase.Columns("X803_AltriCompNeg")
            Me.dcX803_VarDimVal02 = MyBase.Columns("X803_VarDimVal02")
            Me.dcX803_VarDimVal04 = MyBase.Columns("X803_VarDimVal04")
            Me.dcX803_VarDimVal06 = MyBase.Columns("X803_VarDimVal06")
            Me.dcX803_VarDimVal12 = MyBase.Columns("X803_VarDimVal12")
            Me.dcX803_VarDimVal20 = MyBase.Columns("X803_VarDimVal20")
            Me.dcX803_VarDimVal22 = MyBase.Columns("X803_VarDimVal22")
            Me.dcX803_ImuDed = MyBase.Columns("X803_ImuDed")
            Me.dcX803_VarDimVal26 = MyBase.Columns("X803_VarDimVal26")
            Me.dcX803_VarDimVal27 = MyBase.Columns("X803_VarDimVal27")
            Me.dcX803_VarDimVal28 = MyBase.Columns("X803_VarDimVal28")
            Me.dcX803_VarDimVal29 = MyBase.Columns("X803_VarDimVal29")
            Me.dcX803_Filler15 = MyBase.Columns("X803_Filler15")
            Me.dcX803_Filler16 = MyBase.Columns("X803_Filler16")
            Me.dcX803_VarDimVal34 = MyBase.Columns("X803_VarDimVal34")
            Me.dcX803_VarDimVal35 = MyBase.Columns("X803_VarDimVal35")
            Me.dcX803_VarDimVal36 = MyBase.Columns("X803_VarDimVal36")
            Me.dcX803_VarDimVal37 = MyBase.Columns("X803_VarDimVal37")
            Me.dcX803_VarDimVal38 = MyBase.Columns("X803_VarDimVal38")
            Me.dcX803_BonusCap = MyBase.Columns("X803_BonusCap")
            Me.dcX803_PatentBox_c2 = MyBase.Columns("X803_PatentBox_c2")
            Me.dcX803_EsNaviPescaC3 = MyBase.Columns("X803_EsNaviPescaC3")
            Me.dcX803_ReddPart_c1 = MyBase.Columns("X803_ReddPart_c1")
            Me.dcX803_PerdPart_c1 = MyBase.Columns("X803_PerdPart_c1")
            Me.dcX803_ProvEse_c1 = MyBase.Columns("X803_ProvEse_c1")
            Me.dcX803_PlusvAziendaTit = MyBase.Columns("X803_PlusvAziendaTit")
            Me.dcX803_AV_CreFondC1 = MyBase.Columns("X803_AV_CreFondC1")
            Me.dcX803_AV_CreEsteroC1 = MyBase.Columns("X803_AV_CreEsteroC1")
            Me.dcX803_AV_CreAltriC1 = MyBase.Columns("X803_AV_CreAltriC1")
            Me.dcX803_G35c5Man = MyBase.Columns("X803_G35c5Man")
            Me.dcX803_AV_RitC1 = MyBase.Columns("X803_AV_RitC1")
            Me.dcX803_AV_EccTrasC1 = MyBase.Columns("X803_AV_EccTrasC1")
            Me.dcX803_AV_AccTrasC1 = MyBase.Columns("X803_AV_AccTrasC1")
            Me.dcX803_AV_ImpEstereC1 = MyBase.Columns("X803_AV_ImpEstereC1")
            Me.dcX803_InsusRimanenze = MyBase.Columns("X803_InsusRimanenze")
            Me.dcX803_RimFinaliArt92 = MyBase.Columns("X803_RimFinaliArt92")
            Me.dcX803_RimFinaliArt93 = MyBase.Columns("X803_RimFinaliArt93")
            Me.dcX803_RimFinaliArt94 = MyBase.Columns("X803_RimFinaliArt94")
            Me.dcX803_RimFinAggi = MyBase.Columns("X803_RimFinAggi")
            Me.dcX803_Filler04 = MyBase.Columns("X803_Filler04")
            Me.dcX803_S25_c1Num = MyBase.Columns("X803_S25_c1Num")
            Me.dcX803_S25_c2Imp = MyBase.Columns("X803_S25_c2Imp")
            Me.dcX803_S25_c3Num = MyBase.Columns("X803_S25_c3Num")
            Me.dcX803_S25_c4Imp = MyBase.Columns("X803_S25_c4Imp")
            Me.dcX803_S26_c1Num = MyBase.Columns("X803_S26_c1Num")
            Me.dcX803_S26_c2Imp = MyBase.Columns("X803_S26_c2Imp")
            Me.dcX803_S26_c3Num = MyBase.Columns("X803_S26_c3Num")
            Me.dcX803_S26_c4Imp = MyBase.Columns("X803_S26_c4Imp")
            Me.dcX803_SpNewCostEsPrec = MyBase.Columns("X803_SpNewCostEsPrec")
            Me.dcX803_SpNewCostEsCorr = MyBase.Columns("X803_SpNewCostEsCorr")
            Me.dcX803_S32PossessoDoc = MyBase.Columns("X803_S32PossessoDoc")
            Me.dcX803_S32CompPositivi = MyBase.Columns("X803_S32CompPositivi")
            Me.dcX803_S32CompNegativi = MyBase.Columns("X803_S32CompNegativi")
            Me.dcX803_S40TotRit = MyBase.Columns("X803_S40TotRit")
            Me.dcX803_S118_c2Minusv = MyBase.Columns("X803_S118_c2Minusv")
            Me.dcX803_S119_c2Minusv = MyBase.Columns("X803_S119_c2Minusv")
            Me.dcX803_S119_c4Minusv = MyBase.Columns("X803_S119_c4Minusv")
            Me.dcX803_S119_c5Divid = MyBase.Columns("X803_S119_c5Divid")
            Me.dcX803_TraVariazione = MyBase.Columns("X803_TraVariazione")
            Me.dcX803_S120VarCritVal = MyBase.Columns("X803_S120VarCritVal")
            Me.dcX803_TotaleErog = MyBase.Columns("X803_TotaleErog")
            Me.dcX803_ErogLibLettA = MyBase.Columns("X803_ErogLibLettA")
            Me.dcX803_ErogLibLettB = MyBase.Columns("X803_ErogLibLettB")
            Me.dcX803_ErogLibLettD = MyBase.Columns("X803_ErogLibLettD")
            Me.dcX803_ErogLibLettG = MyBase.Columns("X803_ErogLibLettG")
            Me.dcX803_ErogLibLettH = MyBase.Columns("X803_ErogLibLettH")
            Me.dcX803_ErogLibLettO = MyBase.Columns("X803_ErogLibLettO")
            Me.dcX803_ErogLibLettO_ter = MyBase.Columns("X803_ErogLibLettO_ter")
            Me.dcX803_ErogLibLettDed = MyBase.Columns("X803_ErogLibLettDed")
            Me.dcX803_Filler05 = MyBase.Columns("X803_Filler05")
            Me.dcX803_Filler06 = MyBase.Columns("X803_Filler06")
            Me.dcX803_EsIniOpere = MyBase.Columns("X803_EsIniOpere")
            Me.dcX803_EsistenzeIniAggi = MyBase.Columns("X803_EsistenzeIniAggi")
            Me.dcX803_EsIniMerci_Tot = MyBase.Columns("X803_EsIniMerci_Tot")
            Me.dcX803_Filler07 = MyBase.Columns("X803_Filler07")
            Me.dcX803_BeniLocFin = MyBase.Columns("X803_BeniLocFin")
            Me.dcX803_AltriBeniStrum = MyBase.Columns("X803_AltriBeniStrum")
            Me.dcX803_EsenteIva = MyBase.Columns("X803_EsenteIva")
            Me.dcX803_VolAff = MyBase.Columns("X803_VolAff")
            Me.dcX803_F32_StudiB = MyBase.Columns("X803_F32_StudiB")
            Me.dcX803_AltreOp = MyBase.Columns("X803_AltreOp")
            Me.dcX803_Iva = MyBase.Columns("X803_Iva")
            Me.dcX803_SplitPayment = MyBase.Columns("X803_SplitPayment")
            Me.dcX803_IvaDiCuiAnniPrec = MyBase.Columns("X803_IvaDiCuiAnniPrec")
            Me.dcX803_IvaDiCuiAnnoCorr = MyBase.Columns("X803_IvaDiCuiAnnoCorr")
            Me.dcX803_IvaIntrattenimento = MyBase.Columns("X803_IvaIntrattenimento")
            Me.dcX803_F35_StudiC = MyBase.Columns("X803_F35_StudiC")
            Me.dcX803_AltraIva = MyBase.Columns("X803_AltraIva")
            Me.dcX803_Filler08 = MyBase.Columns("X803_Filler08")
            Me.dcX803_FlagComp = MyBase.Columns("X803_FlagComp")
            Me.dcX803_CompPosZ901 = MyBase.Columns("X803_CompPosZ901")
            Me.dcX803_CompPosZ902 = MyBase.Columns("X803_CompPosZ902")
            Me.dcX803_CompPosZ903 = MyBase.Columns("X803_CompPosZ903")
            Me.dcX803_CompPosZ904 = MyBase.Columns("X803_CompPosZ904")
            Me.dcX803_VarAumVal22 = MyBase.Columns("X803_VarAumVal22")
            Me.dcX803_VarAumVal24 = MyBase.Columns("X803_VarAumVal24")
            Me.dcX803_VarAumVal25 = MyBase.Columns("X803_VarAumVal25")
            Me.dcX803_VarDimVal30 = MyBase.Columns("X803_VarDimVal30")
            Me.dcX803_VarDimVal41 = MyBase.Columns("X803_VarDimVal41")
            Me.dcX803_VarDimVal42 = MyBase.Columns("X803_VarDimVal42")
            Me.dcX803_VarDimVal43 = MyBase.Columns("X803_VarDimVal43")
            Me.dcX803_VarDimVal44 = MyBase.Columns("X803_VarDimVal44")
            Me.dcX803_VarDimVal45 = MyBase.Columns("X803_VarDimVal45")
            Me.dcX803_Documentazione = MyBase.Columns("X803_Documentazione")
            Me.dcX803_NaviRegrInt = MyBase.Columns("X803_NaviRegrInt")
            Me.dcX803_RicVendPrest = MyBase.Columns("X803_RicVendPrest")
            Me.dcX803_AltriRicProv = MyBase.Columns("X803_AltriRicProv")
            Me.dcX803_Filler09 = MyBase.Columns("X803_Filler09")
            Me.dcX803_Filler10 = MyBase.Columns("X803_Filler10")
            Me.dcX803_VarDimVal46 = MyBase.Columns("X803_VarDimVal46")
            Me.dcX803_VarDimVal47 = MyBase.Columns("X803_VarDimVal47")
            Me.dcX803_Filler11 = MyBase.Columns("X803_Filler11")
            Me.dcX803_Filler12 = MyBase.Columns("X803_Filler12")
            Me.dcX803_Filler13 = MyBase.Columns("X803_Filler13")
            Me.dcX803_Filler17 = MyBase.Columns("X803_Filler17")
            Me.dcX803_Filler18 = MyBase.Columns("X803_Filler18")
        End Sub
        
    End Class
    
End Class
