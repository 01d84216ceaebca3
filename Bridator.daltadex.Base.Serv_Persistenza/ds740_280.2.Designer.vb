Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Collections
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_280
    Inherits DataSetBase


    Partial Public Class _740_280DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable


        Private Sub InitClass()
            '
            ' dcFLAG
            '
            Me.dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, MappingType.Element)
            Me.dcFLAG.MaxLength = 1
            Me.Columns.Add(Me.dcFLAG)
            '
            ' dcDatVar
            '
            Me.dcDatVar = New DataColumn("DatVar", GetType(String), Nothing, MappingType.Element)
            Me.dcDatVar.MaxLength = 6
            Me.Columns.Add(Me.dcDatVar)
            '
            ' dcOraVar
            '
            Me.dcOraVar = New DataColumn("OraVar", GetType(String), Nothing, MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            Me.Columns.Add(Me.dcOraVar)
            '
            ' dcFlagEdit
            '
            Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(String), Nothing, MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            Me.Columns.Add(Me.dcFlagEdit)
            '
            ' dcChiavePadreDic
            '
            Me.dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(String), Nothing, MappingType.Element)
            Me.dcChiavePadreDic.MaxLength = 4
            dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcChiavePadreDic)
            '
            ' dcChiavePadreCustom
            '
            Me.dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(String), Nothing, MappingType.Element)
            Me.dcChiavePadreCustom.MaxLength = 3
            dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcChiavePadreCustom)
            '
            ' dcChiaveCustom
            '
            Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(String), Nothing, MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcChiaveCustom)
            '
            ' dcForzaDati
            '
            Me.dcForzaDati = New DataColumn("ForzaDati", GetType(String), Nothing, MappingType.Element)
            Me.dcForzaDati.MaxLength = 1
            Me.Columns.Add(Me.dcForzaDati)
            '
            ' dcPlusv_Rateizz
            '
            Me.dcPlusv_Rateizz = New DataColumn("Plusv_Rateizz", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcPlusv_Rateizz)
            '
            ' dcPlusv_NoRateizz
            '
            Me.dcPlusv_NoRateizz = New DataColumn("Plusv_NoRateizz", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcPlusv_NoRateizz)
            '
            ' dcSopravv_NoRateizz
            '
            Me.dcSopravv_NoRateizz = New DataColumn("Sopravv_NoRateizz", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcSopravv_NoRateizz)
            '
            ' dcComp95c5_Es
            '
            Me.dcComp95c5_Es = New DataColumn("Comp95c5_Es", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcComp95c5_Es)
            '
            ' dcComp95c5NoSoc_Es
            '
            Me.dcComp95c5NoSoc_Es = New DataColumn("Comp95c5NoSoc_Es", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcComp95c5NoSoc_Es)
            '
            ' dcSpeseMan
            '
            Me.dcSpeseMan = New DataColumn("SpeseMan", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcSpeseMan)
            '
            ' dcSpeseMan_Es
            '
            Me.dcSpeseMan_Es = New DataColumn("SpeseMan_Es", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcSpeseMan_Es)
            '
            ' dcComp95c5Prof_Es
            '
            Me.dcComp95c5Prof_Es = New DataColumn("Comp95c5Prof_Es", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcComp95c5Prof_Es)
            '
            ' dcComp95c5NoSocCo_Es
            '
            Me.dcComp95c5NoSocCo_Es = New DataColumn("Comp95c5NoSocCo_Es", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcComp95c5NoSocCo_Es)
            '
            ' dcSpeTrasf
            '
            Me.dcSpeTrasf = New DataColumn("SpeTrasf", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcSpeTrasf)
            '
            ' dcImpIndirEsCorr
            '
            Me.dcImpIndirEsCorr = New DataColumn("ImpIndirEsCorr", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcImpIndirEsCorr)
            '
            ' dcIMU_IRAP_Ded
            '
            Me.dcIMU_IRAP_Ded = New DataColumn("IMU_IRAP_Ded", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcIMU_IRAP_Ded)
            '
            ' dcDedAuto
            '
            Me.dcDedAuto = New DataColumn("DedAuto", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcDedAuto)
            '
            ' dcCostiEsCorr
            '
            Me.dcCostiEsCorr = New DataColumn("CostiEsCorr", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcCostiEsCorr)
            '
            ' dcDivInded
            '
            Me.dcDivInded = New DataColumn("DivInded", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcDivInded)
            '
            ' dcDivBlackList_Ind
            '
            Me.dcDivBlackList_Ind = New DataColumn("DivBlackList_Ind", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcDivBlackList_Ind)
            '
            ' dcInd_RicAltro
            '
            Me.dcInd_RicAltro = New DataColumn("Ind_RicAltro", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcInd_RicAltro)
            '
            ' dcInd_RicRemTit
            '
            Me.dcInd_RicRemTit = New DataColumn("Ind_RicRemTit", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcInd_RicRemTit)
            '
            ' dcIntPass_Ind
            '
            Me.dcIntPass_Ind = New DataColumn("IntPass_Ind", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcIntPass_Ind)
            '
            ' dcSpRappr
            '
            Me.dcSpRappr = New DataColumn("SpRappr", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcSpRappr)
            '
            ' dcRicaviLettF
            '
            Me.dcRicaviLettF = New DataColumn("RicaviLettF", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcRicaviLettF)
            '
            ' dcAltriProvRic
            '
            Me.dcAltriProvRic = New DataColumn("AltriProvRic", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcAltriProvRic)
            '
            ' dcIncrLavInt
            '
            Me.dcIncrLavInt = New DataColumn("IncrLavInt", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcIncrLavInt)
            '
            ' dcRicAggioFisso
            '
            Me.dcRicAggioFisso = New DataColumn("RicAggioFisso", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcRicAggioFisso)
            '
            ' dcEsIniAggFisso
            '
            Me.dcEsIniAggFisso = New DataColumn("EsIniAggFisso", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcEsIniAggFisso)
            '
            ' dcRimFinAggFisso
            '
            Me.dcRimFinAggFisso = New DataColumn("RimFinAggFisso", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcRimFinAggFisso)
            '
            ' dcCostiAggFisso
            '
            Me.dcCostiAggFisso = New DataColumn("CostiAggFisso", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcCostiAggFisso)
            '
            ' dcCostiMatPrime
            '
            Me.dcCostiMatPrime = New DataColumn("CostiMatPrime", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcCostiMatPrime)
            '
            ' dcTotBeniDistr
            '
            Me.dcTotBeniDistr = New DataColumn("TotBeniDistr", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcTotBeniDistr)
            '
            ' dcAltriCompPosImp
            '
            Me.dcAltriCompPosImp = New DataColumn("AltriCompPosImp", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcAltriCompPosImp)
            '
            ' dcCostiProdServ
            '
            Me.dcCostiProdServ = New DataColumn("CostiProdServ", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcCostiProdServ)
            '
            ' dcAltriCostiServ
            '
            Me.dcAltriCostiServ = New DataColumn("AltriCostiServ", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcAltriCostiServ)
            '
            ' dcLeasingBeniMob
            '
            Me.dcLeasingBeniMob = New DataColumn("LeasingBeniMob", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcLeasingBeniMob)
            '
            ' dcGodBMobNoFin
            '
            Me.dcGodBMobNoFin = New DataColumn("GodBMobNoFin", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcGodBMobNoFin)
            '
            ' dcAltriCostiGodBeni
            '
            Me.dcAltriCostiGodBeni = New DataColumn("AltriCostiGodBeni", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcAltriCostiGodBeni)
            '
            ' dcAltreSpProfEst
            '
            Me.dcAltreSpProfEst = New DataColumn("AltreSpProfEst", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcAltreSpProfEst)
            '
            ' dcAltreSpCoCoCo
            '
            Me.dcAltreSpCoCoCo = New DataColumn("AltreSpCoCoCo", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcAltreSpCoCoCo)
            '
            ' dcAltreSpLavDip
            '
            Me.dcAltreSpLavDip = New DataColumn("AltreSpLavDip", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcAltreSpLavDip)
            '
            ' dcSpBeni516Euro
            '
            Me.dcSpBeni516Euro = New DataColumn("SpBeni516Euro", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcSpBeni516Euro)
            '
            ' dcAmmBeniStrum
            '
            Me.dcAmmBeniStrum = New DataColumn("AmmBeniStrum", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcAmmBeniStrum)
            '
            ' dcAltreQuoteAmm
            '
            Me.dcAltreQuoteAmm = New DataColumn("AltreQuoteAmm", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcAltreQuoteAmm)
            '
            ' dcAccantonamenti
            '
            Me.dcAccantonamenti = New DataColumn("Accantonamenti", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcAccantonamenti)
            '
            ' dcAltriOneriGest
            '
            Me.dcAltriOneriGest = New DataColumn("AltriOneriGest", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcAltriOneriGest)
            '
            ' dcAssSoloLavoro
            '
            Me.dcAssSoloLavoro = New DataColumn("AssSoloLavoro", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcAssSoloLavoro)
            '
            ' dcAltriCompNeg
            '
            Me.dcAltriCompNeg = New DataColumn("AltriCompNeg", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcAltriCompNeg)
            '
            ' dcAltroGestFin
            '
            Me.dcAltroGestFin = New DataColumn("AltroGestFin", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcAltroGestFin)
            '
            ' dcAltriIntOneriFin
            '
            Me.dcAltriIntOneriFin = New DataColumn("AltriIntOneriFin", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcAltriIntOneriFin)
            '
            ' dcBeniLocFin
            '
            Me.dcBeniLocFin = New DataColumn("BeniLocFin", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcBeniLocFin)
            '
            ' dcAltriBeniStrum
            '
            Me.dcAltriBeniStrum = New DataColumn("AltriBeniStrum", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcAltriBeniStrum)
            '
            ' dcContrAmmSoci
            '
            Me.dcContrAmmSoci = New DataColumn("ContrAmmSoci", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcContrAmmSoci)
            '
            ' dcCanoniB_Strum
            '
            Me.dcCanoniB_Strum = New DataColumn("CanoniB_Strum", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcCanoniB_Strum)
            '
            ' dcRicavi_Tot
            '
            Me.dcRicavi_Tot = New DataColumn("Ricavi_Tot", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcRicavi_Tot)
            '
            ' dcRicavi
            '
            Me.dcRicavi = New DataColumn("Ricavi", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcRicavi)
            '
            ' dcAltriProv
            '
            Me.dcAltriProv = New DataColumn("AltriProv", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcAltriProv)
            '
            ' dcAltriProvPosTot
            '
            Me.dcAltriProvPosTot = New DataColumn("AltriProvPosTot", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcAltriProvPosTot)
            '
            ' dcEsIniOpere
            '
            Me.dcEsIniOpere = New DataColumn("EsIniOpere", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcEsIniOpere)
            '
            ' dcRimFinOpere
            '
            Me.dcRimFinOpere = New DataColumn("RimFinOpere", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcRimFinOpere)
            '
            ' dcEsIniMerci_TotTot
            '
            Me.dcEsIniMerci_TotTot = New DataColumn("EsIniMerci_TotTot", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcEsIniMerci_TotTot)
            '
            ' dcEsIniMerci_Tot
            '
            Me.dcEsIniMerci_Tot = New DataColumn("EsIniMerci_Tot", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcEsIniMerci_Tot)
            '
            ' dcRimFinMerci_Tot
            '
            Me.dcRimFinMerci_Tot = New DataColumn("RimFinMerci_Tot", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcRimFinMerci_Tot)
            '
            ' dcSpeAcqServiziCalc
            '
            Me.dcSpeAcqServiziCalc = New DataColumn("SpeAcqServiziCalc", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcSpeAcqServiziCalc)
            '
            ' dcEsIniMerci_Min
            '
            Me.dcEsIniMerci_Min = New DataColumn("EsIniMerci_Min", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcEsIniMerci_Min)
            '
            ' dcRimFinMerci_TotTot
            '
            Me.dcRimFinMerci_TotTot = New DataColumn("RimFinMerci_TotTot", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcRimFinMerci_TotTot)
            '
            ' dcRimFinMerci_Min
            '
            Me.dcRimFinMerci_Min = New DataColumn("RimFinMerci_Min", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcRimFinMerci_Min)
            '
            ' dcTotCostiMaterie
            '
            Me.dcTotCostiMaterie = New DataColumn("TotCostiMaterie", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcTotCostiMaterie)
            '
            ' dcAltriCostiServCalc
            '
            Me.dcAltriCostiServCalc = New DataColumn("AltriCostiServCalc", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcAltriCostiServCalc)
            '
            ' dcCostoGodi
            '
            Me.dcCostoGodi = New DataColumn("CostoGodi", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcCostoGodi)
            '
            ' dcSpeseLavDip
            '
            Me.dcSpeseLavDip = New DataColumn("SpeseLavDip", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcSpeseLavDip)
            '
            ' dcQuoAmmSpe
            '
            Me.dcQuoAmmSpe = New DataColumn("QuoAmmSpe", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcQuoAmmSpe)
            '
            ' dcAccantonamenti_Tot
            '
            Me.dcAccantonamenti_Tot = New DataColumn("Accantonamenti_Tot", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcAccantonamenti_Tot)
            '
            ' dcAccantonamenti_Ind
            '
            Me.dcAccantonamenti_Ind = New DataColumn("Accantonamenti_Ind", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcAccantonamenti_Ind)
            '
            ' dcOneriDiversi
            '
            Me.dcOneriDiversi = New DataColumn("OneriDiversi", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcOneriDiversi)
            '
            ' dcGestioneFinCalc
            '
            Me.dcGestioneFinCalc = New DataColumn("GestioneFinCalc", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcGestioneFinCalc)
            '
            ' dcInteressiFinCalc
            '
            Me.dcInteressiFinCalc = New DataColumn("InteressiFinCalc", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcInteressiFinCalc)
            '
            ' dcValBeniStr
            '
            Me.dcValBeniStr = New DataColumn("ValBeniStr", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcValBeniStr)
            '
            ' dcQuadratura
            '
            Me.dcQuadratura = New DataColumn("Quadratura", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcQuadratura)
            '
            ' dcReddito
            '
            Me.dcReddito = New DataColumn("Reddito", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcReddito)
            '
            ' dcTerFabbImpo
            '
            Me.dcTerFabbImpo = New DataColumn("TerFabbImpo", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcTerFabbImpo)
            '
            ' dcTerFabbImpo_Flag
            '
            Me.dcTerFabbImpo_Flag = New DataColumn("TerFabbImpo_Flag", GetType(Short), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcTerFabbImpo_Flag)
            '
            ' dcPerdCreditiDed
            '
            Me.dcPerdCreditiDed = New DataColumn("PerdCreditiDed", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcPerdCreditiDed)
            '
            ' dcPerdCredDed_Flag
            '
            Me.dcPerdCredDed_Flag = New DataColumn("PerdCredDed_Flag", GetType(Short), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcPerdCredDed_Flag)
            '
            ' dcAltriCompPosDaRed
            '
            Me.dcAltriCompPosDaRed = New DataColumn("AltriCompPosDaRed", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcAltriCompPosDaRed)
            '
            ' dcAltriCompNegRed_Flag
            '
            Me.dcAltriCompNegRed_Flag = New DataColumn("AltriCompNegRed_Flag", GetType(Short), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcAltriCompNegRed_Flag)
            '
            ' dcAltriCompNegDaRed
            '
            Me.dcAltriCompNegDaRed = New DataColumn("AltriCompNegDaRed", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcAltriCompNegDaRed)
            '
            ' dcErogLibDaContab
            '
            Me.dcErogLibDaContab = New DataColumn("ErogLibDaContab", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcErogLibDaContab)
            '
            ' dcErogLibInded
            '
            Me.dcErogLibInded = New DataColumn("ErogLibInded", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcErogLibInded)
            '
            ' dcErogLibDed
            '
            Me.dcErogLibDed = New DataColumn("ErogLibDed", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcErogLibDed)
            '
            ' dcIntPass_Ind_Flag
            '
            Me.dcIntPass_Ind_Flag = New DataColumn("IntPass_Ind_Flag", GetType(Short), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcIntPass_Ind_Flag)
            '
            ' dcBeniDistrAggio
            '
            Me.dcBeniDistrAggio = New DataColumn("BeniDistrAggio", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcBeniDistrAggio)
            '
            ' dcMaggiorazioni_Flag
            '
            Me.dcMaggiorazioni_Flag = New DataColumn("Maggiorazioni_Flag", GetType(Short), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcMaggiorazioni_Flag)
            '
            ' dcMaggiorazioni
            '
            Me.dcMaggiorazioni = New DataColumn("Maggiorazioni", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcMaggiorazioni)
            '
            ' dcTrasferimenti
            '
            Me.dcTrasferimenti = New DataColumn("Trasferimenti", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcTrasferimenti)
            '
            ' dcMinusvalenzeF23
            '
            Me.dcMinusvalenzeF23 = New DataColumn("MinusvalenzeF23", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcMinusvalenzeF23)
            '
            ' dcAccTFRFondi
            '
            Me.dcAccTFRFondi = New DataColumn("AccTFRFondi", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcAccTFRFondi)
            '
            ' dcEsenteIva
            '
            Me.dcEsenteIva = New DataColumn("EsenteIva", GetType(String), Nothing, MappingType.Element)
            Me.dcEsenteIva.MaxLength = 1
            Me.Columns.Add(Me.dcEsenteIva)
            '
            ' dcVolAff
            '
            Me.dcVolAff = New DataColumn("VolAff", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcVolAff)
            '
            ' dcAltreOp
            '
            Me.dcAltreOp = New DataColumn("AltreOp", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcAltreOp)
            '
            ' dcIva
            '
            Me.dcIva = New DataColumn("Iva", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcIva)
            '
            ' dcIvaDiCuiAnniPrec
            '
            Me.dcIvaDiCuiAnniPrec = New DataColumn("IvaDiCuiAnniPrec", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcIvaDiCuiAnniPrec)
            '
            ' dcIvaDiCuiAnnoCorr
            '
            Me.dcIvaDiCuiAnnoCorr = New DataColumn("IvaDiCuiAnnoCorr", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcIvaDiCuiAnnoCorr)
            '
            ' dcIvaIntrattenimento
            '
            Me.dcIvaIntrattenimento = New DataColumn("IvaIntrattenimento", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcIvaIntrattenimento)
            '
            ' dcAltraIva
            '
            Me.dcAltraIva = New DataColumn("AltraIva", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcAltraIva)
            '
            ' dcF32_StudiB
            '
            Me.dcF32_StudiB = New DataColumn("F32_StudiB", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcF32_StudiB)
            '
            ' dcF35_StudiC
            '
            Me.dcF35_StudiC = New DataColumn("F35_StudiC", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcF35_StudiC)
            '
            ' dcSplitPayment
            '
            Me.dcSplitPayment = New DataColumn("SplitPayment", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcSplitPayment)
            '
            ' dcIntCanoniImm_Tot
            '
            Me.dcIntCanoniImm_Tot = New DataColumn("IntCanoniImm_Tot", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcIntCanoniImm_Tot)
            '
            ' dcIntCanoniMat_Tot
            '
            Me.dcIntCanoniMat_Tot = New DataColumn("IntCanoniMat_Tot", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcIntCanoniMat_Tot)
            '
            ' dcIntCanoniImm_Ded
            '
            Me.dcIntCanoniImm_Ded = New DataColumn("IntCanoniImm_Ded", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcIntCanoniImm_Ded)
            '
            ' dcIntCanoniMat_Ded
            '
            Me.dcIntCanoniMat_Ded = New DataColumn("IntCanoniMat_Ded", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcIntCanoniMat_Ded)
            '
            ' dcTotCompPosNeg
            '
            Me.dcTotCompPosNeg = New DataColumn("TotCompPosNeg", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcTotCompPosNeg)
            '
            ' dcCompPosZ901
            '
            Me.dcCompPosZ901 = New DataColumn("CompPosZ901", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcCompPosZ901)
            '
            ' dcCompPosZ902
            '
            Me.dcCompPosZ902 = New DataColumn("CompPosZ902", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcCompPosZ902)
            '
            ' dcCompPosZ903
            '
            Me.dcCompPosZ903 = New DataColumn("CompPosZ903", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcCompPosZ903)
            '
            ' dcCompPosZ904
            '
            Me.dcCompPosZ904 = New DataColumn("CompPosZ904", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcCompPosZ904)
            '
            ' dcFlagCassa
            '
            Me.dcFlagCassa = New DataColumn("FlagCassa", GetType(String), Nothing, MappingType.Element)
            Me.dcFlagCassa.MaxLength = 1
            Me.Columns.Add(Me.dcFlagCassa)
            '
            ' dcIMU_IMI_ILIA_Ded
            '
            Me.dcIMU_IMI_ILIA_Ded = New DataColumn("IMU_IMI_ILIA_Ded", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcIMU_IMI_ILIA_Ded)
            '
            ' dcSys_NumArc
            '
            Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(String), Nothing, MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            Me.Columns.Add(Me.dcSys_NumArc)
            '
            ' dcSys_Identity
            '
            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(Integer), Nothing, MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = False
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            Me.Columns.Add(Me.dcSys_Identity)
            '
            ' dcSys_NumDic
            '
            Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(Integer), Nothing, MappingType.Element)
            Me.dcSys_NumDic.AllowDBNull = False
            Me.Columns.Add(Me.dcSys_NumDic)
            Me.Constraints.Add(New UniqueConstraint("Uqc740_280", New DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcSys_NumArc}, True))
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

        Public ReadOnly Property ChiavePadreDicColumn() As DataColumn
            Get
                Return Me.dcChiavePadreDic
            End Get
        End Property

        Public ReadOnly Property ChiavePadreCustomColumn() As DataColumn
            Get
                Return Me.dcChiavePadreCustom
            End Get
        End Property

        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return Me.dcChiaveCustom
            End Get
        End Property

        Public ReadOnly Property ForzaDatiColumn() As DataColumn
            Get
                Return Me.dcForzaDati
            End Get
        End Property

        Public ReadOnly Property Plusv_RateizzColumn() As DataColumn
            Get
                Return Me.dcPlusv_Rateizz
            End Get
        End Property

        Public ReadOnly Property Plusv_NoRateizzColumn() As DataColumn
            Get
                Return Me.dcPlusv_NoRateizz
            End Get
        End Property

        Public ReadOnly Property Sopravv_NoRateizzColumn() As DataColumn
            Get
                Return Me.dcSopravv_NoRateizz
            End Get
        End Property

        Public ReadOnly Property Comp95c5_EsColumn() As DataColumn
            Get
                Return Me.dcComp95c5_Es
            End Get
        End Property

        Public ReadOnly Property Comp95c5NoSoc_EsColumn() As DataColumn
            Get
                Return Me.dcComp95c5NoSoc_Es
            End Get
        End Property

        Public ReadOnly Property SpeseManColumn() As DataColumn
            Get
                Return Me.dcSpeseMan
            End Get
        End Property

        Public ReadOnly Property SpeseMan_EsColumn() As DataColumn
            Get
                Return Me.dcSpeseMan_Es
            End Get
        End Property

        Public ReadOnly Property Comp95c5Prof_EsColumn() As DataColumn
            Get
                Return Me.dcComp95c5Prof_Es
            End Get
        End Property

        Public ReadOnly Property Comp95c5NoSocCo_EsColumn() As DataColumn
            Get
                Return Me.dcComp95c5NoSocCo_Es
            End Get
        End Property

        Public ReadOnly Property SpeTrasfColumn() As DataColumn
            Get
                Return Me.dcSpeTrasf
            End Get
        End Property

        Public ReadOnly Property ImpIndirEsCorrColumn() As DataColumn
            Get
                Return Me.dcImpIndirEsCorr
            End Get
        End Property

        Public ReadOnly Property IMU_IRAP_DedColumn() As DataColumn
            Get
                Return Me.dcIMU_IRAP_Ded
            End Get
        End Property

        Public ReadOnly Property DedAutoColumn() As DataColumn
            Get
                Return Me.dcDedAuto
            End Get
        End Property

        Public ReadOnly Property CostiEsCorrColumn() As DataColumn
            Get
                Return Me.dcCostiEsCorr
            End Get
        End Property

        Public ReadOnly Property DivIndedColumn() As DataColumn
            Get
                Return Me.dcDivInded
            End Get
        End Property

        Public ReadOnly Property DivBlackList_IndColumn() As DataColumn
            Get
                Return Me.dcDivBlackList_Ind
            End Get
        End Property

        Public ReadOnly Property Ind_RicAltroColumn() As DataColumn
            Get
                Return Me.dcInd_RicAltro
            End Get
        End Property

        Public ReadOnly Property Ind_RicRemTitColumn() As DataColumn
            Get
                Return Me.dcInd_RicRemTit
            End Get
        End Property

        Public ReadOnly Property IntPass_IndColumn() As DataColumn
            Get
                Return Me.dcIntPass_Ind
            End Get
        End Property

        Public ReadOnly Property SpRapprColumn() As DataColumn
            Get
                Return Me.dcSpRappr
            End Get
        End Property

        Public ReadOnly Property RicaviLettFColumn() As DataColumn
            Get
                Return Me.dcRicaviLettF
            End Get
        End Property

        Public ReadOnly Property AltriProvRicColumn() As DataColumn
            Get
                Return Me.dcAltriProvRic
            End Get
        End Property

        Public ReadOnly Property IncrLavIntColumn() As DataColumn
            Get
                Return Me.dcIncrLavInt
            End Get
        End Property

        Public ReadOnly Property RicAggioFissoColumn() As DataColumn
            Get
                Return Me.dcRicAggioFisso
            End Get
        End Property

        Public ReadOnly Property EsIniAggFissoColumn() As DataColumn
            Get
                Return Me.dcEsIniAggFisso
            End Get
        End Property

        Public ReadOnly Property RimFinAggFissoColumn() As DataColumn
            Get
                Return Me.dcRimFinAggFisso
            End Get
        End Property

        Public ReadOnly Property CostiAggFissoColumn() As DataColumn
            Get
                Return Me.dcCostiAggFisso
            End Get
        End Property

        Public ReadOnly Property CostiMatPrimeColumn() As DataColumn
            Get
                Return Me.dcCostiMatPrime
            End Get
        End Property

        Public ReadOnly Property TotBeniDistrColumn() As DataColumn
            Get
                Return Me.dcTotBeniDistr
            End Get
        End Property

        Public ReadOnly Property AltriCompPosImpColumn() As DataColumn
            Get
                Return Me.dcAltriCompPosImp
            End Get
        End Property

        Public ReadOnly Property CostiProdServColumn() As DataColumn
            Get
                Return Me.dcCostiProdServ
            End Get
        End Property

        Public ReadOnly Property AltriCostiServColumn() As DataColumn
            Get
                Return Me.dcAltriCostiServ
            End Get
        End Property

        Public ReadOnly Property LeasingBeniMobColumn() As DataColumn
            Get
                Return Me.dcLeasingBeniMob
            End Get
        End Property

        Public ReadOnly Property GodBMobNoFinColumn() As DataColumn
            Get
                Return Me.dcGodBMobNoFin
            End Get
        End Property

        Public ReadOnly Property AltriCostiGodBeniColumn() As DataColumn
            Get
                Return Me.dcAltriCostiGodBeni
            End Get
        End Property


    End Class


End Class
