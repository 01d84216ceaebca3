Option Strict Off
Option Explicit On

Partial Public Class ds740_358
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_358DataTable
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements Global.System.Collections.IEnumerable
        
        Private dcFLAG As Global.System.Data.DataColumn
        
        Private dcChiavePadre As Global.System.Data.DataColumn
        
        Private dcChiaveCustom As Global.System.Data.DataColumn
        
        Private dcChiaveMov As Global.System.Data.DataColumn
        
        Private dcG_BarArt As Global.System.Data.DataColumn
        
        Private dcG_Impatriati As Global.System.Data.DataColumn
        
        Private dcG1_Codif As Global.System.Data.DataColumn
        
        Private dcG1_CausaEsclStudi As Global.System.Data.DataColumn
        
        Private dcG2_RicArt85_c1 As Global.System.Data.DataColumn
        
        Private dcG2_RicArt85_c2 As Global.System.Data.DataColumn
        
        Private dcG3_AltriRicavi As Global.System.Data.DataColumn
        
        Private dcG5_AdegParStudi As Global.System.Data.DataColumn
        
        Private dcG5_RicNoAnnotati As Global.System.Data.DataColumn
        
        Private dcG6_PlusvAut_c1 As Global.System.Data.DataColumn
        
        Private dcG6_PlusvAut_c2 As Global.System.Data.DataColumn
        
        Private dcG7_ContrAut As Global.System.Data.DataColumn
        
        Private dcG10_VarAumCod01 As Global.System.Data.DataColumn
        
        Private dcG10_VarAumVal01 As Global.System.Data.DataColumn
        
        Private dcG10_VarAumCod02 As Global.System.Data.DataColumn
        
        Private dcG10_VarAumVal02 As Global.System.Data.DataColumn
        
        Private dcG10_VarAumCod03 As Global.System.Data.DataColumn
        
        Private dcG10_AlloggiSociali As Global.System.Data.DataColumn
        
        Private dcG10_VarAumCod04 As Global.System.Data.DataColumn
        
        Private dcG10_VarAumVal04 As Global.System.Data.DataColumn
        
        Private dcG10_VarAumCod06 As Global.System.Data.DataColumn
        
        Private dcG10_VarAumVal06 As Global.System.Data.DataColumn
        
        Private dcG10_VarAumCod08 As Global.System.Data.DataColumn
        
        Private dcG10_UtiliSoggEstero As Global.System.Data.DataColumn
        
        Private dcG10_VarAumCod09 As Global.System.Data.DataColumn
        
        Private dcG10_RedditoDaTrust As Global.System.Data.DataColumn
        
        Private dcG10_VarAumCod10 As Global.System.Data.DataColumn
        
        Private dcG10_RecRetiImprese As Global.System.Data.DataColumn
        
        Private dcG10_VarAumCod11 As Global.System.Data.DataColumn
        
        Private dcG10_PlusvResidenzaEs As Global.System.Data.DataColumn
        
        Private dcG10_VarAumCod12 As Global.System.Data.DataColumn
        
        Private dcG10_VarAumVal12 As Global.System.Data.DataColumn
        
        Private dcG10_VarAumCod13 As Global.System.Data.DataColumn
        
        Private dcG10_VarAumVal13 As Global.System.Data.DataColumn
        
        Private dcG10_VarAumCod14 As Global.System.Data.DataColumn
        
        Private dcG10_VarAumVal14 As Global.System.Data.DataColumn
        
        Private dcG10_VarAumCod15 As Global.System.Data.DataColumn
        
        Private dcG10_VarAumVal15 As Global.System.Data.DataColumn
        
        Private dcG10_VarAumCod16 As Global.System.Data.DataColumn
        
        Private dcG10_VarAumVal16 As Global.System.Data.DataColumn
        
        Private dcG10_VarAumCod17 As Global.System.Data.DataColumn
        
        Private dcG10_VarAumVal17 As Global.System.Data.DataColumn
        
        Private dcFiller01 As Global.System.Data.DataColumn
        
        Private dcFiller02 As Global.System.Data.DataColumn
        
        Private dcG10_VarAumCod21 As Global.System.Data.DataColumn
        
        Private dcG10_VarAumVal21 As Global.System.Data.DataColumn
        
        Private dcG10_VarAumCod22 As Global.System.Data.DataColumn
        
        Private dcG10_VarAumVal22 As Global.System.Data.DataColumn
        
        Private dcG10_VarAumCod24 As Global.System.Data.DataColumn
        
        Private dcG10_VarAumVal24 As Global.System.Data.DataColumn
        
        Private dcG10_VarAumCod25 As Global.System.Data.DataColumn
        
        Private dcG10_VarAumVal25 As Global.System.Data.DataColumn
        
        Private dcG10_VarAumCod26 As Global.System.Data.DataColumn
        
        Private dcG10_VarAumVal26 As Global.System.Data.DataColumn
        
        Private dcG10_VarAumCod99 As Global.System.Data.DataColumn
        
        Private dcG10_AltriCompPosDivS As Global.System.Data.DataColumn
        
        Private dcG10_TotAltriCompPos As Global.System.Data.DataColumn
        
        Private dcG12_TotCompPos As Global.System.Data.DataColumn
        
        Private dcG13_EsistInizArt92 As Global.System.Data.DataColumn
        
        Private dcG13_EsistInizArt93 As Global.System.Data.DataColumn
        
        Private dcG13_EsistInizArt94 As Global.System.Data.DataColumn
        
        Private dcG13_TotEsistIniziali As Global.System.Data.DataColumn
        
        Private dcG15_CostiMatPrime As Global.System.Data.DataColumn
        
        Private dcG16_TotSpeseLavDip As Global.System.Data.DataColumn
        
        Private dcG17_UtiliAssociati As Global.System.Data.DataColumn
        
        Private dcG18_QuoteAmmortament As Global.System.Data.DataColumn
        
        Private dcG19_BeniNoSupEuro516 As Global.System.Data.DataColumn
        
        Private dcG20_CanoniLocFinanzi As Global.System.Data.DataColumn
        
        Private dcG22_VarDimCod02 As Global.System.Data.DataColumn
        
        Private dcG22_VarDimVal02 As Global.System.Data.DataColumn
        
        Private dcG22_VarDimCod03 As Global.System.Data.DataColumn
        
        Private dcG22_VarDimVal03 As Global.System.Data.DataColumn
        
        Private dcG22_VarDimCod04 As Global.System.Data.DataColumn
        
        Private dcG22_VarDimVal04 As Global.System.Data.DataColumn
        
        Private dcG22_VarDimCod05 As Global.System.Data.DataColumn
        
        Private dcG22_VarDimVal05 As Global.System.Data.DataColumn
        
        Private dcG22_VarDimCod06 As Global.System.Data.DataColumn
        
        Private dcG22_VarDimVal06 As Global.System.Data.DataColumn
        
        Private dcG22_VarDimCod07 As Global.System.Data.DataColumn
        
        Private dcG22_VarDimVal07 As Global.System.Data.DataColumn
        
        Private dcG22_VarDimCod08 As Global.System.Data.DataColumn
        
        Private dcG22_TotSpeRapp As Global.System.Data.DataColumn
        
        Private dcG22_VarDimCod09 As Global.System.Data.DataColumn
        
        Private dcG22_VarDimVal09 As Global.System.Data.DataColumn
        
        Private dcG22_VarDimCod10 As Global.System.Data.DataColumn
        
        Private dcG22_VarDimVal10 As Global.System.Data.DataColumn
        
        Private dcG22_VarDimCod11 As Global.System.Data.DataColumn
        
        Private dcG22_VarDimVal11 As Global.System.Data.DataColumn
        
        Private dcG22_VarDimCod12 As Global.System.Data.DataColumn
        
        Private dcG22_VarDimVal12 As Global.System.Data.DataColumn
        
        Private dcG22_VarDimCod13 As Global.System.Data.DataColumn
        
        Private dcG22_VarDimVal13 As Global.System.Data.DataColumn
        
        Private dcG22_VarDimCod14 As Global.System.Data.DataColumn
        
        Private dcG22_IrapVirtuale10 As Global.System.Data.DataColumn
        
        Private dcG22_VarDimCod15 As Global.System.Data.DataColumn
        
        Private dcG22_IrapDipendente As Global.System.Data.DataColumn
        
        Private dcG22_VarDimCod16 As Global.System.Data.DataColumn
        
        Private dcG22_VarDimVal16 As Global.System.Data.DataColumn
        
        Private dcG22_VarDimCod17 As Global.System.Data.DataColumn
        
        Private dcG22_VarDimVal17 As Global.System.Data.DataColumn
        
        Private dcG22_VarDimCod19 As Global.System.Data.DataColumn
        
        Private dcG22_VarDimVal19 As Global.System.Data.DataColumn
        
        Private dcG22_VarDimCod20 As Global.System.Data.DataColumn
        
        Private dcG22_VarDimVal20 As Global.System.Data.DataColumn
        
        Private dcG22_VarDimCod21 As Global.System.Data.DataColumn
        
        Private dcG22_VarDimVal21 As Global.System.Data.DataColumn
        
        Private dcG22_VarDimCod22 As Global.System.Data.DataColumn
        
        Private dcG22_VarDimVal22 As Global.System.Data.DataColumn
        
        Private dcG22_VarDimCod23 As Global.System.Data.DataColumn
        
        Private dcG22_ImuDed As Global.System.Data.DataColumn
        
        Private dcG22_VarDimCod26 As Global.System.Data.DataColumn
        
        Private dcG22_VarDimVal26 As Global.System.Data.DataColumn
        
        Private dcG22_VarDimCod27 As Global.System.Data.DataColumn
        
        Private dcG22_VarDimVal27 As Global.System.Data.DataColumn
        
        Private dcG22_VarDimCod28 As Global.System.Data.DataColumn
        
        Private dcG22_VarDimVal28 As Global.System.Data.DataColumn
        
        Private dcG22_VarDimCod29 As Global.System.Data.DataColumn
        
        Private dcG22_VarDimVal29 As Global.System.Data.DataColumn
        
        Private dcG22_VarDimCod30 As Global.System.Data.DataColumn
        
        Private dcG22_VarDimVal30 As Global.System.Data.DataColumn
        
        Private dcG22_VarDimCod31 As Global.System.Data.DataColumn
        
        Private dcG22_VarDimVal31 As Global.System.Data.DataColumn
        
        Private dcG22_VarDimCod34 As Global.System.Data.DataColumn
        
        Private dcG22_VarDimVal34 As Global.System.Data.DataColumn
        
        Private dcG22_VarDimCod36 As Global.System.Data.DataColumn
        
        Private dcG22_VarDimVal36 As Global.System.Data.DataColumn
        
        Private dcG22_VarDimCod37 As Global.System.Data.DataColumn
        
        Private dcG22_VarDimVal37 As Global.System.Data.DataColumn
        
        Private dcG22_VarDimCod38 As Global.System.Data.DataColumn
        
        Private dcG22_VarDimVal38 As Global.System.Data.DataColumn
        
        Private dcG22_VarDimCod41 As Global.System.Data.DataColumn
        
        Private dcG22_VarDimVal41 As Global.System.Data.DataColumn
        
        Private dcG22_VarDimCod42 As Global.System.Data.DataColumn
        
        Private dcG22_VarDimVal42 As Global.System.Data.DataColumn
        
        Private dcG22_VarDimCod43 As Global.System.Data.DataColumn
        
        Private dcG22_VarDimVal43 As Global.System.Data.DataColumn
        
        Private dcG22_VarDimCod44 As Global.System.Data.DataColumn
        
        Private dcG22_VarDimVal44 As Global.System.Data.DataColumn
        
        Private dcG22_VarDimCod45 As Global.System.Data.DataColumn
        
        Private dcG22_VarDimVal45 As Global.System.Data.DataColumn
        
        Private dcG22_VarDimCod47 As Global.System.Data.DataColumn
        
        Private dcG22_VarDimVal47 As Global.System.Data.DataColumn
        
        Private dcG22_VarDimCod99 As Global.System.Data.DataColumn
        
        Private dcG22_VarDimVal99 As Global.System.Data.DataColumn
        
        Private dcG22_TotAltriCompNeg As Global.System.Data.DataColumn
        
        Private dcG23_BonusCap As Global.System.Data.DataColumn
        
        Private dcG23_PatentBox_c2 As Global.System.Data.DataColumn
        
        Private dcG23_Documentazione As Global.System.Data.DataColumn
        
        Private dcG23_EsNaviPescaC3 As Global.System.Data.DataColumn
        
        Private dcG23_NaviRegrInt As Global.System.Data.DataColumn
        
        Private dcG23_NaviCrociera As Global.System.Data.DataColumn
        
        Private dcG23_ReddDetTOT As Global.System.Data.DataColumn
        
        Private dcG24_TotCompNeg As Global.System.Data.DataColumn
        
        Private dcG25_Differenza As Global.System.Data.DataColumn
        
        Private dcG26_ReddPart_c1 As Global.System.Data.DataColumn
        
        Private dcG26_ReddPart_c2 As Global.System.Data.DataColumn
        
        Private dcG26_ReddPart_c3 As Global.System.Data.DataColumn
        
        Private dcG26_ReddPart_TOT As Global.System.Data.DataColumn
        
        Private dcG27_PerdPart_c1 As Global.System.Data.DataColumn
        
        Private dcG27_PerdPart_c2 As Global.System.Data.DataColumn
        
        Private dcG27_PerdPart_TOT As Global.System.Data.DataColumn
        
        Private dcG28_PerditeNoComp As Global.System.Data.DataColumn
        
        Private dcG28_ReddLordo_c2 As Global.System.Data.DataColumn
        
        Private dcG29_ErogLib_c2 As Global.System.Data.DataColumn
        
        Private dcG30_ProvEse_c2 As Global.System.Data.DataColumn
        
        Private dcG31_ReddPerd_EncSpPf As Global.System.Data.DataColumn
        
        Private dcG33_ConiugalePF As Global.System.Data.DataColumn
        
        Private dcG34_ReddEstero As Global.System.Data.DataColumn
        
        Private dcG34_ReddImprPF As Global.System.Data.DataColumn
        
        Private dcG35_PerditeComp_c2 As Global.System.Data.DataColumn
        
        Private dcG35_PerditeComp_c3 As Global.System.Data.DataColumn
        
        Private dcG35_PerditeComp_c4 As Global.System.Data.DataColumn
        
        Private dcG36_Reddito_ENC_PF As Global.System.Data.DataColumn
        
        Private dcG37_Situazione As Global.System.Data.DataColumn
        
        Private dcG37_AV_CreFondC2 As Global.System.Data.DataColumn
        
        Private dcG37_AV_CreEsteroC2 As Global.System.Data.DataColumn
        
        Private dcG37_AV_CreAltriC2 As Global.System.Data.DataColumn
        
        Private dcG37_G35c5 As Global.System.Data.DataColumn
        
        Private dcG37_AV_RitC2 As Global.System.Data.DataColumn
        
        Private dcG37_AV_EccTrasC2 As Global.System.Data.DataColumn
        
        Private dcG37_AV_AccTrasC2 As Global.System.Data.DataColumn
        
        Private dcG37_AV_ImpEstereC2 As Global.System.Data.DataColumn
        
        Private dcG38_InsusRimanenze As Global.System.Data.DataColumn
        
        Private dcG38_RimFinaliArt92 As Global.System.Data.DataColumn
        
        Private dcG38_RimFinaliArt93 As Global.System.Data.DataColumn
        
        Private dcG38_RimFinaliArt94 As Global.System.Data.DataColumn
        
        Private dcG41_Art167 As Global.System.Data.DataColumn
        
        Private dcG41_CodIdEst As Global.System.Data.DataColumn
        
        Private dcG41_CodEst As Global.System.Data.DataColumn
        
        Private dcG41_Periodo5 As Global.System.Data.DataColumn
        
        Private dcG41_Periodo4 As Global.System.Data.DataColumn
        
        Private dcG41_Periodo3 As Global.System.Data.DataColumn
        
        Private dcG41_Periodo2 As Global.System.Data.DataColumn
        
        Private dcG41_Periodo1 As Global.System.Data.DataColumn
        
        Private dcG41_PerdNetta As Global.System.Data.DataColumn
        
        Private dcG41_ReddImp As Global.System.Data.DataColumn
        
        Private dcG41_PerdNettaRes As Global.System.Data.DataColumn
        
        Private dcG22_VarDimCod49 As Global.System.Data.DataColumn
        
        Private dcG22_VarDimVal49 As Global.System.Data.DataColumn
        
        Private dcG22_VarDimCod50 As Global.System.Data.DataColumn
        
        Private dcG22_VarDimVal50 As Global.System.Data.DataColumn
        
        Private dcG34_ReddEsodati As Global.System.Data.DataColumn
        
        Private dcG23_ReddAttTrasf As Global.System.Data.DataColumn
        
        Private dcG26_ReddPart_c3A As Global.System.Data.DataColumn
        
        Private dcG26_ReddPart_c3B As Global.System.Data.DataColumn
        
        Private dcG26_ReddPart_c3C As Global.System.Data.DataColumn
        
        Private dcG26_ReddPart_c3D As Global.System.Data.DataColumn
        
        Private dcG27_PerdPart_c2A As Global.System.Data.DataColumn
        
        Private dcG33_ConiugaleCPBc1 As Global.System.Data.DataColumn
        
        Private dcG33_ConiugaleCPBc2 As Global.System.Data.DataColumn
        
        Private dcG33_ConiugaleCPBc3 As Global.System.Data.DataColumn
        
        Private dcSys_Identity As Global.System.Data.DataColumn
        
        Private dcSys_ProcessId As Global.System.Data.DataColumn
        
        Private dcSys_UserNumber As Global.System.Data.DataColumn
        
        Friend Sub InitVars()
            Me.dcFLAG = MyBase.Columns("FLAG")
            Me.dcChiavePadre = MyBase.Columns("ChiavePadre")
            Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            Me.dcChiaveMov = MyBase.Columns("ChiaveMov")
            Me.dcG_BarArt = MyBase.Columns("G_BarArt")
            Me.dcG_Impatriati = MyBase.Columns("G_Impatriati")
            Me.dcG1_Codif = MyBase.Columns("G1_Codif")
            Me.dcG1_CausaEsclStudi = MyBase.Columns("G1_CausaEsclStudi")
            Me.dcG2_RicArt85_c1 = MyBase.Columns("G2_RicArt85_c1")
            Me.dcG2_RicArt85_c2 = MyBase.Columns("G2_RicArt85_c2")
            Me.dcG3_AltriRicavi = MyBase.Columns("G3_AltriRicavi")
            Me.dcG5_AdegParStudi = MyBase.Columns("G5_AdegParStudi")
            Me.dcG5_RicNoAnnotati = MyBase.Columns("G5_RicNoAnnotati")
            Me.dcG6_PlusvAut_c1 = MyBase.Columns("G6_PlusvAut_c1")
            Me.dcG6_PlusvAut_c2 = MyBase.Columns("G6_PlusvAut_c2")
            Me.dcG7_ContrAut = MyBase.Columns("G7_ContrAut")
            Me.dcG10_VarAumCod01 = MyBase.Columns("G10_VarAumCod01")
            Me.dcG10_VarAumVal01 = MyBase.Columns("G10_VarAumVal01")
            Me.dcG10_VarAumCod02 = MyBase.Columns("G10_VarAumCod02")
            Me.dcG10_VarAumVal02 = MyBase.Columns("G10_VarAumVal02")
            Me.dcG10_VarAumCod03 = MyBase.Columns("G10_VarAumCod03")
            Me.dcG10_AlloggiSociali = MyBase.Columns("G10_AlloggiSociali")
            Me.dcG10_VarAumCod04 = MyBase.Columns("G10_VarAumCod04")
            Me.dcG10_VarAumVal04 = MyBase.Columns("G10_VarAumVal04")
            Me.dcG10_VarAumCod06 = MyBase.Columns("G10_VarAumCod06")
            Me.dcG10_VarAumVal06 = MyBase.Columns("G10_VarAumVal06")
            Me.dcG10_VarAumCod08 = MyBase.Columns("G10_VarAumCod08")
            Me.dcG10_UtiliSoggEstero = MyBase.Columns("G10_UtiliSoggEstero")
            Me.dcG10_VarAumCod09 = MyBase.Columns("G10_VarAumCod09")
            Me.dcG10_RedditoDaTrust = MyBase.Columns("G10_RedditoDaTrust")
            Me.dcG10_VarAumCod10 = MyBase.Columns("G10_VarAumCod10")
            Me.dcG10_RecRetiImprese = MyBase.Columns("G10_RecRetiImprese")
            Me.dcG10_VarAumCod11 = MyBase.Columns("G10_VarAumCod11")
            Me.dcG10_PlusvResidenzaEs = MyBase.Columns("G10_PlusvResidenzaEs")
            Me.dcG10_VarAumCod12 = MyBase.Columns("G10_VarAumCod12")
            Me.dcG10_VarAumVal12 = MyBase.Columns("G10_VarAumVal12")
            Me.dcG10_VarAumCod13 = MyBase.Columns("G10_VarAumCod13")
            Me.dcG10_VarAumVal13 = MyBase.Columns("G10_VarAumVal13")
            Me.dcG10_VarAumCod14 = MyBase.Columns("G10_VarAumCod14")
            Me.dcG10_VarAumVal14 = MyBase.Columns("G10_VarAumVal14")
            Me.dcG10_VarAumCod15 = MyBase.Columns("G10_VarAumCod15")
            Me.dcG10_VarAumVal15 = MyBase.Columns("G10_VarAumVal15")
            Me.dcG10_VarAumCod16 = MyBase.Columns("G10_VarAumCod16")
            Me.dcG10_VarAumVal16 = MyBase.Columns("G10_VarAumVal16")
            Me.dcG10_VarAumCod17 = MyBase.Columns("G10_VarAumCod17")
            Me.dcG10_VarAumVal17 = MyBase.Columns("G10_VarAumVal17")
            Me.dcFiller01 = MyBase.Columns("Filler01")
            Me.dcFiller02 = MyBase.Columns("Filler02")
            Me.dcG10_VarAumCod21 = MyBase.Columns("G10_VarAumCod21")
            Me.dcG10_VarAumVal21 = MyBase.Columns("G10_VarAumVal21")
            Me.dcG10_VarAumCod22 = MyBase.Columns("G10_VarAumCod22")
            Me.dcG10_VarAumVal22 = MyBase.Columns("G10_VarAumVal22")
            Me.dcG10_VarAumCod24 = MyBase.Columns("G10_VarAumCod24")
            Me.dcG10_VarAumVal24 = MyBase.Columns("G10_VarAumVal24")
            Me.dcG10_VarAumCod25 = MyBase.Columns("G10_VarAumCod25")
            Me.dcG10_VarAumVal25 = MyBase.Columns("G10_VarAumVal25")
            Me.dcG10_VarAumCod26 = MyBase.Columns("G10_VarAumCod26")
            Me.dcG10_VarAumVal26 = MyBase.Columns("G10_VarAumVal26")
            Me.dcG10_VarAumCod99 = MyBase.Columns("G10_VarAumCod99")
            Me.dcG10_AltriCompPosDivS = MyBase.Columns("G10_AltriCompPosDivS")
            Me.dcG10_TotAltriCompPos = MyBase.Columns("G10_TotAltriCompPos")
            Me.dcG12_TotCompPos = MyBase.Columns("G12_TotCompPos")
            Me.dcG13_EsistInizArt92 = MyBase.Columns("G13_EsistInizArt92")
            Me.dcG13_EsistInizArt93 = MyBase.Columns("G13_EsistInizArt93")
            Me.dcG13_EsistInizArt94 = MyBase.Columns("G13_EsistInizArt94")
            Me.dcG13_TotEsistIniziali = MyBase.Columns("G13_TotEsistIniziali")
            Me.dcG15_CostiMatPrime = MyBase.Columns("G15_CostiMatPrime")
            Me.dcG16_TotSpeseLavDip = MyBase.Columns("G16_TotSpeseLavDip")
            Me.dcG17_UtiliAssociati = MyBase.Columns("G17_UtiliAssociati")
            Me.dcG18_QuoteAmmortament = MyBase.Columns("G18_QuoteAmmortament")
            Me.dcG19_BeniNoSupEuro516 = MyBase.Columns("G19_BeniNoSupEuro516")
            Me.dcG20_CanoniLocFinanzi = MyBase.Columns("G20_CanoniLocFinanzi")
            Me.dcG22_VarDimCod02 = MyBase.Columns("G22_VarDimCod02")
            Me.dcG22_VarDimVal02 = MyBase.Columns("G22_VarDimVal02")
            Me.dcG22_VarDimCod03 = MyBase.Columns("G22_VarDimCod03")
            Me.dcG22_VarDimVal03 = MyBase.Columns("G22_VarDimVal03")
            Me.dcG22_VarDimCod04 = MyBase.Columns("G22_VarDimCod04")
            Me.dcG22_VarDimVal04 = MyBase.Columns("G22_VarDimVal04")
            Me.dcG22_VarDimCod05 = MyBase.Columns("G22_VarDimCod05")
            Me.dcG22_VarDimVal05 = MyBase.Columns("G22_VarDimVal05")
            Me.dcG22_VarDimCod06 = MyBase.Columns("G22_VarDimCod06")
            Me.dcG22_VarDimVal06 = MyBase.Columns("G22_VarDimVal06")
            Me.dcG22_VarDimCod07 = MyBase.Columns("G22_VarDimCod07")
            Me.dcG22_VarDimVal07 = MyBase.Columns("G22_VarDimVal07")
            Me.dcG22_VarDimCod08 = MyBase.Columns("G22_VarDimCod08")
            Me.dcG22_TotSpeRapp = MyBase.Columns("G22_TotSpeRapp")
            Me.dcG22_VarDimCod09 = MyBase.Columns("G22_VarDimCod09")
            Me.dcG22_VarDimVal09 = MyBase.Columns("G22_VarDimVal09")
            Me.dcG22_VarDimCod10 = MyBase.Columns("G22_VarDimCod10")
            Me.dcG22_VarDimVal10 = MyBase.Columns("G22_VarDimVal10")
            Me.dcG22_VarDimCod11 = MyBase.Columns("G22_VarDimCod11")
            Me.dcG22_VarDimVal11 = MyBase.Columns("G22_VarDimVal11")
            Me.dcG22_VarDimCod12 = MyBase.Columns("G22_VarDimCod12")
            Me.dcG22_VarDimVal12 = MyBase.Columns("G22_VarDimVal12")
            Me.dcG22_VarDimCod13 = MyBase.Columns("G22_VarDimCod13")
            Me.dcG22_VarDimVal13 = MyBase.Columns("G22_VarDimVal13")
            Me.dcG22_VarDimCod14 = MyBase.Columns("G22_VarDimCod14")
            Me.dcG22_IrapVirtuale10 = MyBase.Columns("G22_IrapVirtuale10")
            Me.dcG22_VarDimCod15 = MyBase.Columns("G22_VarDimCod15")
            Me.dcG22_IrapDipendente = MyBase.Columns("G22_IrapDipendente")
            Me.dcG22_VarDimCod16 = MyBase.Columns("G22_VarDimCod16")
            Me.dcG22_VarDimVal16 = MyBase.Columns("G22_VarDimVal16")
            Me.dcG22_VarDimCod17 = MyBase.Columns("G22_VarDimCod17")
            Me.dcG22_VarDimVal17 = MyBase.Columns("G22_VarDimVal17")
            Me.dcG22_VarDimCod19 = MyBase.Columns("G22_VarDimCod19")
            Me.dcG22_VarDimVal19 = MyBase.Columns("G22_VarDimVal19")
            Me.dcG22_VarDimCod20 = MyBase.Columns("G22_VarDimCod20")
            Me.dcG22_VarDimVal20 = MyBase.Columns("G22_VarDimVal20")
            Me.dcG22_VarDimCod21 = MyBase.Columns("G22_VarDimCod21")
            Me.dcG22_VarDimVal21 = MyBase.Columns("G22_VarDimVal21")
            Me.dcG22_VarDimCod22 = MyBase.Columns("G22_VarDimCod22")
            Me.dcG22_VarDimVal22 = MyBase.Columns("G22_VarDimVal22")
            Me.dcG22_VarDimCod23 = MyBase.Columns("G22_VarDimCod23")
            Me.dcG22_ImuDed = MyBase.Columns("G22_ImuDed")
            Me.dcG22_VarDimCod26 = MyBase.Columns("G22_VarDimCod26")
            Me.dcG22_VarDimVal26 = MyBase.Columns("G22_VarDimVal26")
            Me.dcG22_VarDimCod27 = MyBase.Columns("G22_VarDimCod27")
            Me.dcG22_VarDimVal27 = MyBase.Columns("G22_VarDimVal27")
            Me.dcG22_VarDimCod28 = MyBase.Columns("G22_VarDimCod28")
            Me.dcG22_VarDimVal28 = MyBase.Columns("G22_VarDimVal28")
            Me.dcG22_VarDimCod29 = MyBase.Columns("G22_VarDimCod29")
            Me.dcG22_VarDimVal29 = MyBase.Columns("G22_VarDimVal29")
            Me.dcG22_VarDimCod30 = MyBase.Columns("G22_VarDimCod30")
            Me.dcG22_VarDimVal30 = MyBase.Columns("G22_VarDimVal30")
            Me.dcG22_VarDimCod31 = MyBase.Columns("G22_VarDimCod31")
            Me.dcG22_VarDimVal31 = MyBase.Columns("G22_VarDimVal31")
            Me.dcG22_VarDimCod34 = MyBase.Columns("G22_VarDimCod34")
            Me.dcG22_VarDimVal34 = MyBase.Columns("G22_VarDimVal34")
            Me.dcG22_VarDimCod36 = MyBase.Columns("G22_VarDimCod36")
            Me.dcG22_VarDimVal36 = MyBase.Columns("G22_VarDimVal36")
            Me.dcG22_VarDimCod37 = MyBase.Columns("G22_VarDimCod37")
            Me.dcG22_VarDimVal37 = MyBase.Columns("G22_VarDimVal37")
            Me.dcG22_VarDimCod38 = MyBase.Columns("G22_VarDimCod38")
            Me.dcG22_VarDimVal38 = MyBase.Columns("G22_VarDimVal38")
            Me.dcG22_VarDimCod41 = MyBase.Columns("G22_VarDimCod41")
            Me.dcG22_VarDimVal41 = MyBase.Columns("G22_VarDimVal41")
            Me.dcG22_VarDimCod42 = MyBase.Columns("G22_VarDimCod42")
            Me.dcG22_VarDimVal42 = MyBase.Columns("G22_VarDimVal42")
            Me.dcG22_VarDimCod43 = MyBase.Columns("G22_VarDimCod43")
            Me.dcG22_VarDimVal43 = MyBase.Columns("G22_VarDimVal43")
            Me.dcG22_VarDimCod44 = MyBase.Columns("G22_VarDimCod44")
            Me.dcG22_VarDimVal44 = MyBase.Columns("G22_VarDimVal44")
            Me.dcG22_VarDimCod45 = MyBase.Columns("G22_VarDimCod45")
            Me.dcG22_VarDimVal45 = MyBase.Columns("G22_VarDimVal45")
            Me.dcG22_VarDimCod47 = MyBase.Columns("G22_VarDimCod47")
            Me.dcG22_VarDimVal47 = MyBase.Columns("G22_VarDimVal47")
            Me.dcG22_VarDimCod99 = MyBase.Columns("G22_VarDimCod99")
            Me.dcG22_VarDimVal99 = MyBase.Columns("G22_VarDimVal99")
            Me.dcG22_TotAltriCompNeg = MyBase.Columns("G22_TotAltriCompNeg")
            Me.dcG23_BonusCap = MyBase.Columns("G23_BonusCap")
            Me.dcG23_PatentBox_c2 = MyBase.Columns("G23_PatentBox_c2")
            Me.dcG23_Documentazione = MyBase.Columns("G23_Documentazione")
            Me.dcG23_EsNaviPescaC3 = MyBase.Columns("G23_EsNaviPescaC3")
            Me.dcG23_NaviRegrInt = MyBase.Columns("G23_NaviRegrInt")
            Me.dcG23_NaviCrociera = MyBase.Columns("G23_NaviCrociera")
            Me.dcG23_ReddDetTOT = MyBase.Columns("G23_ReddDetTOT")
            Me.dcG24_TotCompNeg = MyBase.Columns("G24_TotCompNeg")
            Me.dcG25_Differenza = MyBase.Columns("G25_Differenza")
            Me.dcG26_ReddPart_c1 = MyBase.Columns("G26_ReddPart_c1")
            Me.dcG26_ReddPart_c2 = MyBase.Columns("G26_ReddPart_c2")
            Me.dcG26_ReddPart_c3 = MyBase.Columns("G26_ReddPart_c3")
            Me.dcG26_ReddPart_TOT = MyBase.Columns("G26_ReddPart_TOT")
            Me.dcG27_PerdPart_c1 = MyBase.Columns("G27_PerdPart_c1")
            Me.dcG27_PerdPart_c2 = MyBase.Columns("G27_PerdPart_c2")
            Me.dcG27_PerdPart_TOT = MyBase.Columns("G27_PerdPart_TOT")
            Me.dcG28_PerditeNoComp = MyBase.Columns("G28_PerditeNoComp")
            Me.dcG28_ReddLordo_c2 = MyBase.Columns("G28_ReddLordo_c2")
            Me.dcG29_ErogLib_c2 = MyBase.Columns("G29_ErogLib_c2")
            Me.dcG30_ProvEse_c2 = MyBase.Columns("G30_ProvEse_c2")
            Me.dcG31_ReddPerd_EncSpPf = MyBase.Columns("G31_ReddPerd_EncSpPf")
            Me.dcG33_ConiugalePF = MyBase.Columns("G33_ConiugalePF")
            Me.dcG34_ReddEstero = MyBase.Columns("G34_ReddEstero")
            Me.dcG34_ReddImprPF = MyBase.Columns("G34_ReddImprPF")
            Me.dcG35_PerditeComp_c2 = MyBase.Columns("G35_PerditeComp_c2")
            Me.dcG35_PerditeComp_c3 = MyBase.Columns("G35_PerditeComp_c3")
            Me.dcG35_PerditeComp_c4 = MyBase.Columns("G35_PerditeComp_c4")
            Me.dcG36_Reddito_ENC_PF = MyBase.Columns("G36_Reddito_ENC_PF")
            Me.dcG37_Situazione = MyBase.Columns("G37_Situazione")
            Me.dcG37_AV_CreFondC2 = MyBase.Columns("G37_AV_CreFondC2")
            Me.dcG37_AV_CreEsteroC2 = MyBase.Columns("G37_AV_CreEsteroC2")
            Me.dcG37_AV_CreAltriC2 = MyBase.Columns("G37_AV_CreAltriC2")
            Me.dcG37_G35c5 = MyBase.Columns("G37_G35c5")
            Me.dcG37_AV_RitC2 = MyBase.Columns("G37_AV_RitC2")
            Me.dcG37_AV_EccTrasC2 = MyBase.Columns("G37_AV_EccTrasC2")
            Me.dcG37_AV_AccTrasC2 = MyBase.Columns("G37_AV_AccTrasC2")
            Me.dcG37_AV_ImpEstereC2 = MyBase.Columns("G37_AV_ImpEstereC2")
            Me.dcG38_InsusRimanenze = MyBase.Columns("G38_InsusRimanenze")
            Me.dcG38_RimFinaliArt92 = MyBase.Columns("G38_RimFinaliArt92")
            Me.dcG38_RimFinaliArt93 = MyBase.Columns("G38_RimFinaliArt93")
            Me.dcG38_RimFinaliArt94 = MyBase.Columns("G38_RimFinaliArt94")
            Me.dcG41_Art167 = MyBase.Columns("G41_Art167")
            Me.dcG41_CodIdEst = MyBase.Columns("G41_CodIdEst")
            Me.dcG41_CodEst = MyBase.Columns("G41_CodEst")
            Me.dcG41_Periodo5 = MyBase.Columns("G41_Periodo5")
            Me.dcG41_Periodo4 = MyBase.Columns("G41_Periodo4")
            Me.dcG41_Periodo3 = MyBase.Columns("G41_Periodo3")
            Me.dcG41_Periodo2 = MyBase.Columns("G41_Periodo2")
            Me.dcG41_Periodo1 = MyBase.Columns("G41_Periodo1")
            Me.dcG41_PerdNetta = MyBase.Columns("G41_PerdNetta")
            Me.dcG41_ReddImp = MyBase.Columns("G41_ReddImp")
            Me.dcG41_PerdNettaRes = MyBase.Columns("G41_PerdNettaRes")
            Me.dcG22_VarDimCod49 = MyBase.Columns("G22_VarDimCod49")
            Me.dcG22_VarDimVal49 = MyBase.Columns("G22_VarDimVal49")
            Me.dcG22_VarDimCod50 = MyBase.Columns("G22_VarDimCod50")
            Me.dcG22_VarDimVal50 = MyBase.Columns("G22_VarDimVal50")
            Me.dcG34_ReddEsodati = MyBase.Columns("G34_ReddEsodati")
            Me.dcG23_ReddAttTrasf = MyBase.Columns("G23_ReddAttTrasf")
            Me.dcG26_ReddPart_c3A = MyBase.Columns("G26_ReddPart_c3A")
            Me.dcG26_ReddPart_c3B = MyBase.Columns("G26_ReddPart_c3B")
            Me.dcG26_ReddPart_c3C = MyBase.Columns("G26_ReddPart_c3C")
            Me.dcG26_ReddPart_c3D = MyBase.Columns("G26_ReddPart_c3D")
            Me.dcG27_PerdPart_c2A = MyBase.Columns("G27_PerdPart_c2A")
            Me.dcG33_ConiugaleCPBc1 = MyBase.Columns("G33_ConiugaleCPBc1")
            Me.dcG33_ConiugaleCPBc2 = MyBase.Columns("G33_ConiugaleCPBc2")
            Me.dcG33_ConiugaleCPBc3 = MyBase.Columns("G33_ConiugaleCPBc3")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_ProcessId = MyBase.Columns("Sys_ProcessId")
            Me.dcSys_UserNumber = MyBase.Columns("Sys_UserNumber")
        End Sub
        
    End Class
    
End Class
