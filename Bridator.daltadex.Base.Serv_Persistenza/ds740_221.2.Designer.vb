Option Strict Off
Option Explicit On

Partial Public Class ds740_221
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

#Region " "

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class _740_221DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

#Region "Elementi di utility astratti"

        Private dcFLAG As System.Data.DataColumn
        Private dcDatVar As System.Data.DataColumn
        Private dcOraVar As System.Data.DataColumn
        Private dcFlagEdit As System.Data.DataColumn

#End Region

        Private dcChiavePadre As System.Data.DataColumn
        Private dcChiaveCustom As System.Data.DataColumn
        Private dcChiaveMov As System.Data.DataColumn

        Private dcKeyRagSoc As System.Data.DataColumn
        Private dcKeyCodFis As System.Data.DataColumn
        Private dcKeyPrgCom As System.Data.DataColumn
        Private dcKeyAnno As System.Data.DataColumn
        Private dcCULavDipPrgForn As System.Data.DataColumn
        Private dcCULavAutPrgForn As System.Data.DataColumn
        Private dcKeyCodCausPag As System.Data.DataColumn
        Private dcCodAna As System.Data.DataColumn
        Private dcTipoCert As System.Data.DataColumn
        Private dcCalcolo As System.Data.DataColumn
        Private dcProvenienza As System.Data.DataColumn
        Private dcAggImpTelem As System.Data.DataColumn

        Private dcCodSede As System.Data.DataColumn
        Private dcCodFis As System.Data.DataColumn
        Private dcCognome As System.Data.DataColumn
        Private dcNome As System.Data.DataColumn
        Private dcSesso As System.Data.DataColumn
        Private dcDatNas As System.Data.DataColumn
        Private dcCodComNas As System.Data.DataColumn
        Private dcComNas As System.Data.DataColumn
        Private dcProNas As System.Data.DataColumn
        Private dcCategPart As System.Data.DataColumn
        Private dcEvEcc As System.Data.DataColumn
        Private dcCasiEsclPreComp As System.Data.DataColumn
        Private dcCodEst As System.Data.DataColumn

        'Add 06/05/2021
        Private dcCodFisSostSub As System.Data.DataColumn
        'End Add 06/05/2021

        Private dcCodComRes As System.Data.DataColumn
        Private dcComRes As System.Data.DataColumn
        Private dcProRes As System.Data.DataColumn
        Private dcIndRes As System.Data.DataColumn
        Private dcCapRes As System.Data.DataColumn
        Private dcCodComFisPrec As System.Data.DataColumn
        Private dcComFisPrec As System.Data.DataColumn
        Private dcProFisPrec As System.Data.DataColumn
        Private dcCodComFusionePrec As System.Data.DataColumn
        Private dcCodComFisCorr As System.Data.DataColumn
        Private dcComFisCorr As System.Data.DataColumn
        Private dcProFisCorr As System.Data.DataColumn
        Private dcCodComFusioneCorr As System.Data.DataColumn

        Private dcCodFisR As System.Data.DataColumn
        Private dcCognomeR As System.Data.DataColumn
        Private dcNomeR As System.Data.DataColumn
        Private dcSessoR As System.Data.DataColumn
        Private dcDatNasR As System.Data.DataColumn
        Private dcCodComNasR As System.Data.DataColumn
        Private dcComNasR As System.Data.DataColumn
        Private dcProNasR As System.Data.DataColumn

        'Add 06/05/2021
        Private dcCodFisEstR As System.Data.DataColumn
        'End Add 06/05/2021

        Private dcLocResR As System.Data.DataColumn
        Private dcIndEstR As System.Data.DataColumn

        Private dcNonResSchumi As System.Data.DataColumn

        Private dcCodEstR As System.Data.DataColumn

        Private dcLD1_RedTempoIndet As System.Data.DataColumn
        Private dcLD2_RedTempoDet As System.Data.DataColumn
        Private dcLD3_RedPens As System.Data.DataColumn
        Private dcLD4_AltRedAss As System.Data.DataColumn
        Private dcLD5_AssPerCon As System.Data.DataColumn
        Private dcLD6_GGLavDip As System.Data.DataColumn
        Private dcLD7_GGPens As System.Data.DataColumn
        Private dcLD8_DatIni As System.Data.DataColumn
        Private dcLD9_DatFin As System.Data.DataColumn
        Private dcLD10_InForza3112 As System.Data.DataColumn
        Private dcLD11_PeriodiPart As System.Data.DataColumn
        Private dcLD12_ReddErogFr As System.Data.DataColumn

        Private dcLD21_Rit As System.Data.DataColumn
        Private dcLD22_AddReg As System.Data.DataColumn
        Private dcLD23_AddRegTrat As System.Data.DataColumn
        Private dcLD24_AddRegRappCess As System.Data.DataColumn
        Private dcLD25_AddComSalOld As System.Data.DataColumn
        Private dcLD26_AddComAccPrec As System.Data.DataColumn
        Private dcLD27_AddComSalPrec As System.Data.DataColumn
        Private dcLD28_AddComRappCess As System.Data.DataColumn
        Private dcLD29_AddComAccCorr As System.Data.DataColumn

        Private dcLD30_RitSosp As System.Data.DataColumn
        Private dcLD31_AddRegSosp As System.Data.DataColumn
        Private dcLD32_AddRegSospTrat As System.Data.DataColumn
        Private dcLD33_AddComSospAccP As System.Data.DataColumn
        Private dcLD34_AddComSospSalP As System.Data.DataColumn
        Private dcLD35_AddComSospTrS As System.Data.DataColumn
        Private dcLD36_AddComSospTrA As System.Data.DataColumn

        Private dcVersAdd As System.Data.DataColumn
        Private dcDatVer As System.Data.DataColumn
        Private dcLD51_Esito As System.Data.DataColumn
        Private dcLD52_RichMinAcc As System.Data.DataColumn
        Private dcLD54_7304Int As System.Data.DataColumn
        Private dcLD55_7304Rett As System.Data.DataColumn

        Private dcLD61_ImpTratt As System.Data.DataColumn
        Private dcLD62_ImpRimb As System.Data.DataColumn
        Private dcLD63_ImpNoTratt As System.Data.DataColumn
        Private dcLD64_ImpNoRimb As System.Data.DataColumn
        Private dcLD71_ImpTratt As System.Data.DataColumn
        Private dcLD72_ImpRimb As System.Data.DataColumn
        Private dcLD73_ImpNoTratt As System.Data.DataColumn
        Private dcLD74_ImpNoRimb As System.Data.DataColumn
        Private dcLD75_CodReg As System.Data.DataColumn
        Private dcLD81_ImpTratt As System.Data.DataColumn
        Private dcLD82_ImpRimb As System.Data.DataColumn
        Private dcLD83_ImpNoTratt As System.Data.DataColumn
        Private dcLD84_ImpNoRimb As System.Data.DataColumn
        Private dcLD85_CodCom As System.Data.DataColumn
        Private dcLD91_ImpTratt As System.Data.DataColumn
        Private dcLD92_ImpRimb As System.Data.DataColumn
        Private dcLD93_ImpNoTratt As System.Data.DataColumn
        Private dcLD94_ImpNoRimb As System.Data.DataColumn
        Private dcLD101_ImpTratt As System.Data.DataColumn
        Private dcLD102_ImpNoTratt As System.Data.DataColumn
        Private dcLD111_ImpTratt As System.Data.DataColumn
        Private dcLD112_ImpNoTratt As System.Data.DataColumn

        Private dcLD121_IAccTrat As System.Data.DataColumn
        Private dcLD122_IIAccTrat As System.Data.DataColumn
        Private dcLD123_RichMinAcc As System.Data.DataColumn
        Private dcLD124_AccAddCom As System.Data.DataColumn
        Private dcLD125_CodCom As System.Data.DataColumn

        Private dcLD126_IAccCedSec As System.Data.DataColumn
        Private dcLD127_IIAccCedSec As System.Data.DataColumn
        Private dcLD128_RichMinAcc As System.Data.DataColumn

        Private dcLD131_AccSosp As System.Data.DataColumn
        Private dcLD132_AccAddComSosp As System.Data.DataColumn
        Private dcLD133_AccCedSecSosp As System.Data.DataColumn

        Private dcLD141_ImpErario As System.Data.DataColumn
        Private dcLD142_ImpRegione As System.Data.DataColumn
        Private dcLD143_ImpComune As System.Data.DataColumn
        Private dcLD151_ImpErario As System.Data.DataColumn
        Private dcLD152_ImpRegione As System.Data.DataColumn
        Private dcLD153_ImpComune As System.Data.DataColumn

        Private dcLD161_AssSaldoIrpef As System.Data.DataColumn
        Private dcLD162_AssAddReg As System.Data.DataColumn
        Private dcLD163_AssSalAddCom As System.Data.DataColumn
        Private dcLD164_AssAccTassSep As System.Data.DataColumn
        Private dcLD165_ImpSost As System.Data.DataColumn
        Private dcLD166_CedSeccaLoc As System.Data.DataColumn

        Private dcLD261_ImpTratt As System.Data.DataColumn
        Private dcLD262_ImpRimb As System.Data.DataColumn
        Private dcLD263_ImpNoTratt As System.Data.DataColumn
        Private dcLD264_ImpNoRimb As System.Data.DataColumn
        Private dcLD271_ImpTratt As System.Data.DataColumn
        Private dcLD272_ImpRimb As System.Data.DataColumn
        Private dcLD273_ImpNoTratt As System.Data.DataColumn
        Private dcLD274_ImpNoRimb As System.Data.DataColumn
        Private dcLD275_CodReg As System.Data.DataColumn
        Private dcLD281_ImpTratt As System.Data.DataColumn
        Private dcLD282_ImpRimb As System.Data.DataColumn
        Private dcLD283_ImpNoTratt As System.Data.DataColumn
        Private dcLD284_ImpNoRimb As System.Data.DataColumn
        Private dcLD285_CodCom As System.Data.DataColumn
        Private dcLD291_ImpTratt As System.Data.DataColumn
        Private dcLD292_ImpRimb As System.Data.DataColumn
        Private dcLD293_ImpNoTratt As System.Data.DataColumn
        Private dcLD294_ImpNoRimb As System.Data.DataColumn
        Private dcLD301_ImpTratt As System.Data.DataColumn
        Private dcLD302_ImpNoTratt As System.Data.DataColumn
        Private dcLD311_ImpTratt As System.Data.DataColumn
        Private dcLD312_ImpNoTratt As System.Data.DataColumn

        Private dcLD321_IAccTrat As System.Data.DataColumn
        Private dcLD322_IIAccTrat As System.Data.DataColumn
        Private dcLD323_RichMinAcc As System.Data.DataColumn
        Private dcLD324_AccAddCom As System.Data.DataColumn
        Private dcLD325_CodCom As System.Data.DataColumn
        Private dcLD326_IAccCedSec As System.Data.DataColumn
        Private dcLD327_IIAccCedSec As System.Data.DataColumn
        Private dcLD328_RichMinAcc As System.Data.DataColumn

        Private dcLD331_AccSosp As System.Data.DataColumn
        Private dcLD332_AccAddComSosp As System.Data.DataColumn
        Private dcLD333_AccCedSecSosp As System.Data.DataColumn

        Private dcLD361_ImpLorda As System.Data.DataColumn
        Private dcLD362_DetrCarFam As System.Data.DataColumn
        Private dcLD363_DetrFamNum As System.Data.DataColumn
        Private dcLD365_CredNoFamNum As System.Data.DataColumn
        Private dcLD366_CredFamNumRec As System.Data.DataColumn
        Private dcLD367_DetrLavDip As System.Data.DataColumn
        Private dcLD369_DetrOneri As System.Data.DataColumn
        Private dcLD370_DetrCanLoc As System.Data.DataColumn
        Private dcLD371_CredCanLoc As System.Data.DataColumn
        Private dcLD372_CredNoCanLoc As System.Data.DataColumn
        Private dcLD373_CredCanLocRec As System.Data.DataColumn
        Private dcCalcTotDetr As System.Data.DataColumn
        Private dcLD374_TotDetr As System.Data.DataColumn
        Private dcLD375_ImpNetta As System.Data.DataColumn
        Private dcLD376_CreImpEst As System.Data.DataColumn

        Private dcLD381_Util As System.Data.DataColumn
        Private dcLD382_Rimb As System.Data.DataColumn
        Private dcLD383_CompErog As System.Data.DataColumn
        Private dcLD384_DetrFruita As System.Data.DataColumn
        Private dcLD385_DetrNonFruita As System.Data.DataColumn
        Private dcLD390_CodTratt As System.Data.DataColumn
        Private dcLD391_TrattErog As System.Data.DataColumn
        Private dcLD392_TrattNoErog As System.Data.DataColumn
        Private dcLD393_TrattRecup As System.Data.DataColumn
        Private dcLD394_TrattDaRecup As System.Data.DataColumn
        Private dcLD395_TrattRecupSuc As System.Data.DataColumn
        Private dcLD421_Versati As System.Data.DataColumn
        Private dcLD422_Dedotti As System.Data.DataColumn
        Private dcLD423_NoDedotti As System.Data.DataColumn
        Private dcLD431_TotOneri As System.Data.DataColumn
        Private dcLD438_SomRestAnno As System.Data.DataColumn
        Private dcLD439_ResAnnoPrec As System.Data.DataColumn
        Private dcLD440_TotOneriNo As System.Data.DataColumn
        Private dcLD441_ContrVerDed As System.Data.DataColumn
        Private dcLD442_ContrVerNoDed As System.Data.DataColumn
        Private dcLD444_AssSan As System.Data.DataColumn
        Private dcLD455_RFTemIndet As System.Data.DataColumn
        Private dcLD456_RFTemDet As System.Data.DataColumn
        Private dcLD457_LDPensOrfNoCI As System.Data.DataColumn
        Private dcLD458_GiorniMar As System.Data.DataColumn
        Private dcLD459_AltriRed As System.Data.DataColumn
        Private dcLD461_GGPens As System.Data.DataColumn
        Private dcLD466_Anno As System.Data.DataColumn
        Private dcLD467_Ecced As System.Data.DataColumn
        Private dcLD468_Ritenute As System.Data.DataColumn
        Private dcLD469_IrpefSost As System.Data.DataColumn
        Private dcLD470_IrpefTratSost As System.Data.DataColumn
        Private dcLD471_IrpefDip As System.Data.DataColumn
        Private dcLD472_ApplMaggRit As System.Data.DataColumn
        Private dcLD473_CasiPar As System.Data.DataColumn

        'Add Def Ctrl Id 428 daltadex Anno 2022
        Private dcLD474_ErogNat As System.Data.DataColumn
        Private dcLD475_BonCarb As System.Data.DataColumn

        Private dcLD474_Benefit As System.Data.DataColumn
        Private dcLD475_FigliCarico As System.Data.DataColumn
        'End Add Def Ctrl Id 428 daltadex Anno 2022

        Private dcLD476_SomRestNetRit As System.Data.DataColumn
        Private dcLD477_IndDisNASPI As System.Data.DataColumn
        Private dcLD481_TotRedd As System.Data.DataColumn
        Private dcLD482_TotRit As System.Data.DataColumn
        Private dcLD483_TotRitSosp As System.Data.DataColumn

        Private dcLD496_QuotaEs As System.Data.DataColumn
        Private dcLD497_QuotaImp As System.Data.DataColumn
        Private dcLD498_Rit As System.Data.DataColumn
        Private dcLD499_AddReg As System.Data.DataColumn
        Private dcLD500_TotRitSosp As System.Data.DataColumn
        Private dcLD501_TotAddRegSosp As System.Data.DataColumn

        Private dcLD511_TotCompDet As System.Data.DataColumn
        Private dcLD512_TotCompNoD As System.Data.DataColumn
        Private dcLD513_TotRitOp As System.Data.DataColumn
        Private dcLD514_TotRitSosp As System.Data.DataColumn

        Private dcLD515_CompErog As System.Data.DataColumn
        Private dcLD516_DetrFruita As System.Data.DataColumn
        Private dcLD519_AnnoApSucc As System.Data.DataColumn

        Private dcLD531_TotImpP1 As System.Data.DataColumn
        Private dcLD532_TotImpP2 As System.Data.DataColumn
        Private dcLD533_TotImpP3 As System.Data.DataColumn
        Private dcLD534_TotImpP4 As System.Data.DataColumn
        Private dcLD535_TotImpP5 As System.Data.DataColumn

        Private dcLD571_Codice As System.Data.DataColumn
        Private dcLD572_PremiImpSos As System.Data.DataColumn
        Private dcLD573_Benefit As System.Data.DataColumn
        Private dcLD574_DiCuiPensComp As System.Data.DataColumn
        Private dcLD575_DiCuiAssSan As System.Data.DataColumn
        Private dcLD576_ImpSost As System.Data.DataColumn
        Private dcLD577_ImpSostSos As System.Data.DataColumn
        Private dcLD578_PremiTassOrd As System.Data.DataColumn
        Private dcLD579_BenefitTuir As System.Data.DataColumn

        'Add Def Ctrl Id 428 daltadex Anno 2022
        Private dcLD580_DiCuiErogNat As System.Data.DataColumn
        Private dcLD581_DiCuiLaurea As System.Data.DataColumn
        Private dcLD582_DiCuiBonCarb As System.Data.DataColumn
        'End Add Def Ctrl Id 428 daltadex Anno 2022

        Private dcLD591_Codice As System.Data.DataColumn
        Private dcLD592_PremiImpSos As System.Data.DataColumn
        Private dcLD593_Benefit As System.Data.DataColumn
        Private dcLD594_DiCuiPensComp As System.Data.DataColumn
        Private dcLD595_DiCuiAssSan As System.Data.DataColumn
        Private dcLD596_ImpSost As System.Data.DataColumn
        Private dcLD597_ImpSostSos As System.Data.DataColumn
        Private dcLD598_PremiTassOrd As System.Data.DataColumn
        Private dcLD599_BenefitTuir As System.Data.DataColumn

        'Add Def Ctrl Id 428 daltadex Anno 2023
        Private dcLD600_DiCuiErogNat As System.Data.DataColumn
        Private dcLD601_DiCuiLaurea As System.Data.DataColumn
        Private dcLD602_DiCuiBonCarb As System.Data.DataColumn
        'End Add Def Ctrl Id 428 daltadex Anno 2023

        Private dcLD611_SomImpSostOrd As System.Data.DataColumn
        Private dcLD612_SomTasOrdSost As System.Data.DataColumn

        Private dcLD631_ContrPensComp As System.Data.DataColumn
        Private dcLD632_ContrAssSan As System.Data.DataColumn

        Private dcLD641_CodFis As System.Data.DataColumn
        Private dcLD642_VedIstruz As System.Data.DataColumn
        Private dcLD643_CompNoCarFeC As System.Data.DataColumn

        Private dcF_CalcFam As System.Data.DataColumn
        Private dcF_CodFisC As System.Data.DataColumn
        Private dcF_NumMesC As System.Data.DataColumn

        Private dcF_Parent1 As System.Data.DataColumn
        Private dcF_CodFis1 As System.Data.DataColumn
        Private dcF_NumMes1 As System.Data.DataColumn
        Private dcF_DetrazCalc1 As System.Data.DataColumn
        Private dcF_FlagDetr1 As System.Data.DataColumn
        Private dcF_AffidaCalc1 As System.Data.DataColumn
        Private dcF_NumMesMarMax1 As System.Data.DataColumn

        Private dcF_Parent2 As System.Data.DataColumn
        Private dcF_CodFis2 As System.Data.DataColumn
        Private dcF_NumMes2 As System.Data.DataColumn
        Private dcF_DetrazCalc2 As System.Data.DataColumn
        Private dcF_FlagDetr2 As System.Data.DataColumn
        Private dcF_AffidaCalc2 As System.Data.DataColumn
        Private dcF_NumMesMarMax2 As System.Data.DataColumn

        Private dcF_Parent3 As System.Data.DataColumn
        Private dcF_CodFis3 As System.Data.DataColumn
        Private dcF_NumMes3 As System.Data.DataColumn
        Private dcF_DetrazCalc3 As System.Data.DataColumn
        Private dcF_FlagDetr3 As System.Data.DataColumn
        Private dcF_AffidaCalc3 As System.Data.DataColumn
        Private dcF_NumMesMarMax3 As System.Data.DataColumn

        Private dcF_Parent4 As System.Data.DataColumn
        Private dcF_CodFis4 As System.Data.DataColumn
        Private dcF_NumMes4 As System.Data.DataColumn
        Private dcF_DetrazCalc4 As System.Data.DataColumn
        Private dcF_FlagDetr4 As System.Data.DataColumn
        Private dcF_AffidaCalc4 As System.Data.DataColumn
        Private dcF_NumMesMarMax4 As System.Data.DataColumn

        Private dcF_Parent5 As System.Data.DataColumn
        Private dcF_CodFis5 As System.Data.DataColumn
        Private dcF_NumMes5 As System.Data.DataColumn
        Private dcF_DetrazCalc5 As System.Data.DataColumn
        Private dcF_FlagDetr5 As System.Data.DataColumn
        Private dcF_AffidaCalc5 As System.Data.DataColumn
        Private dcF_NumMesMarMax5 As System.Data.DataColumn

        Private dcF_Parent6 As System.Data.DataColumn
        Private dcF_CodFis6 As System.Data.DataColumn
        Private dcF_NumMes6 As System.Data.DataColumn
        Private dcF_DetrazCalc6 As System.Data.DataColumn
        Private dcF_FlagDetr6 As System.Data.DataColumn
        Private dcF_AffidaCalc6 As System.Data.DataColumn
        Private dcF_NumMesMarMax6 As System.Data.DataColumn

        Private dcF_Parent7 As System.Data.DataColumn
        Private dcF_CodFis7 As System.Data.DataColumn
        Private dcF_NumMes7 As System.Data.DataColumn
        Private dcF_DetrazCalc7 As System.Data.DataColumn
        Private dcF_FlagDetr7 As System.Data.DataColumn
        Private dcF_AffidaCalc7 As System.Data.DataColumn
        Private dcF_NumMesMarMax7 As System.Data.DataColumn

        Private dcF_Parent8 As System.Data.DataColumn
        Private dcF_CodFis8 As System.Data.DataColumn
        Private dcF_NumMes8 As System.Data.DataColumn
        Private dcF_DetrazCalc8 As System.Data.DataColumn
        Private dcF_FlagDetr8 As System.Data.DataColumn
        Private dcF_AffidaCalc8 As System.Data.DataColumn
        Private dcF_NumMesMarMax8 As System.Data.DataColumn

        Private dcF_Parent9 As System.Data.DataColumn
        Private dcF_CodFis9 As System.Data.DataColumn
        Private dcF_NumMes9 As System.Data.DataColumn
        Private dcF_DetrazCalc9 As System.Data.DataColumn
        Private dcF_FlagDetr9 As System.Data.DataColumn
        Private dcF_AffidaCalc9 As System.Data.DataColumn
        Private dcF_NumMesMarMax9 As System.Data.DataColumn

        Private dcF_Parent10 As System.Data.DataColumn
        Private dcF_CodFis10 As System.Data.DataColumn
        Private dcF_NumMes10 As System.Data.DataColumn
        Private dcF_DetrazCalc10 As System.Data.DataColumn
        Private dcF_FlagDetr10 As System.Data.DataColumn
        Private dcF_AffidaCalc10 As System.Data.DataColumn
        Private dcF_NumMesMarMax10 As System.Data.DataColumn

        Private dcF_Parent11 As System.Data.DataColumn
        Private dcF_CodFis11 As System.Data.DataColumn
        Private dcF_NumMes11 As System.Data.DataColumn
        Private dcF_DetrazCalc11 As System.Data.DataColumn
        Private dcF_FlagDetr11 As System.Data.DataColumn
        Private dcF_AffidaCalc11 As System.Data.DataColumn
        Private dcF_NumMesMarMax11 As System.Data.DataColumn

        Private dcF_Parent12 As System.Data.DataColumn
        Private dcF_CodFis12 As System.Data.DataColumn
        Private dcF_NumMes12 As System.Data.DataColumn
        Private dcF_DetrazCalc12 As System.Data.DataColumn
        Private dcF_FlagDetr12 As System.Data.DataColumn
        Private dcF_AffidaCalc12 As System.Data.DataColumn
        Private dcF_NumMesMarMax12 As System.Data.DataColumn

        Private dcF_Parent13 As System.Data.DataColumn
        Private dcF_CodFis13 As System.Data.DataColumn
        Private dcF_NumMes13 As System.Data.DataColumn
        Private dcF_DetrazCalc13 As System.Data.DataColumn
        Private dcF_FlagDetr13 As System.Data.DataColumn
        Private dcF_AffidaCalc13 As System.Data.DataColumn
        Private dcF_NumMesMarMax13 As System.Data.DataColumn

        Private dcF_Parent14 As System.Data.DataColumn
        Private dcF_CodFis14 As System.Data.DataColumn
        Private dcF_NumMes14 As System.Data.DataColumn
        Private dcF_DetrazCalc14 As System.Data.DataColumn
        Private dcF_FlagDetr14 As System.Data.DataColumn
        Private dcF_AffidaCalc14 As System.Data.DataColumn
        Private dcF_NumMesMarMax14 As System.Data.DataColumn

        Private dcF_Parent15 As System.Data.DataColumn
        Private dcF_CodFis15 As System.Data.DataColumn
        Private dcF_NumMes15 As System.Data.DataColumn
        Private dcF_DetrazCalc15 As System.Data.DataColumn
        Private dcF_FlagDetr15 As System.Data.DataColumn
        Private dcF_AffidaCalc15 As System.Data.DataColumn
        Private dcF_NumMesMarMax15 As System.Data.DataColumn

        Private dcA_CalcAnnota As System.Data.DataColumn

        Private dcLD761_RedTempoIndet As System.Data.DataColumn
        Private dcLD762_RedTempoDet As System.Data.DataColumn
        Private dcLD763_RedPens As System.Data.DataColumn
        Private dcLD764_PensOrfani As System.Data.DataColumn
        Private dcLD765_AltRedAss As System.Data.DataColumn
        Private dcLD766_AssPerCon As System.Data.DataColumn

        Private dcLD721_ReddLavDip As System.Data.DataColumn

        Private dcLD723_IndenNonErog As System.Data.DataColumn
        Private dcLD726_GiorniLavDip As System.Data.DataColumn

        Private dcLD771_RedTempoIndet As System.Data.DataColumn
        Private dcLD772_RedTempoDet As System.Data.DataColumn
        Private dcLD773_RedPens As System.Data.DataColumn
        Private dcLD774_AltRedAss As System.Data.DataColumn
        Private dcLD775_AssPerCon As System.Data.DataColumn

        Private dcLA_TipoCert As System.Data.DataColumn

        Private dcLA1_CodCausPag As System.Data.DataColumn
        Private dcLA2_Anno As System.Data.DataColumn
        Private dcLA3_Anticipazione As System.Data.DataColumn
        Private dcLA4_AmmLordo As System.Data.DataColumn
        Private dcLA5_NoSogConv As System.Data.DataColumn
        Private dcLA8_ImponRit As System.Data.DataColumn
        Private dcLA9_ImpRitAcc As System.Data.DataColumn
        Private dcLA10_ImpRitImp As System.Data.DataColumn
        Private dcLA11_RitSosp As System.Data.DataColumn
        Private dcLA12_AddRegAcc As System.Data.DataColumn
        Private dcLA13_AddRegImp As System.Data.DataColumn
        Private dcLA14_AddRegSos As System.Data.DataColumn
        Private dcLA15_AddComAcc As System.Data.DataColumn
        Private dcLA16_AddComImp As System.Data.DataColumn
        Private dcLA17_AddComSos As System.Data.DataColumn
        Private dcLA18_ImpAnnPre As System.Data.DataColumn
        Private dcLA19_RitOpAnnPre As System.Data.DataColumn
        Private dcLA20_SpeseRimb As System.Data.DataColumn
        Private dcLA21_RitenRimb As System.Data.DataColumn
        Private dcLA22_SomRestNetRit As System.Data.DataColumn
        Private dcLA41_SomPDataFall As System.Data.DataColumn
        Private dcLA42_SomCurFall As System.Data.DataColumn
        Private dcLA71_CodFis As System.Data.DataColumn
        Private dcLA72_CodFis As System.Data.DataColumn
        Private dcLA73_CodFis As System.Data.DataColumn

        Private dcCalcTipoOp As System.Data.DataColumn

        Private dcT_TipoOp As System.Data.DataColumn
        Private dcT_CULavDipGiaScaTel As System.Data.DataColumn
        Private dcT_CULavAutGiaScaTel As System.Data.DataColumn
        Private dcT_CULocBreGiaScaTel As System.Data.DataColumn
        Private dcT_CUGiaScaTel As System.Data.DataColumn

        Private dcT_CUNumProtTelLD1 As System.Data.DataColumn
        Private dcT_CUNumProtTelLD2 As System.Data.DataColumn
        Private dcT_CUNumProtTelLA1 As System.Data.DataColumn
        Private dcT_CUNumProtTelLA2 As System.Data.DataColumn
        Private dcT_CUNumProtTelLB1 As System.Data.DataColumn
        Private dcT_CUNumProtTelLB2 As System.Data.DataColumn
        Private dcT_CUNumProtTel As System.Data.DataColumn

        Private dcT_NumProtTelLavDip1 As System.Data.DataColumn
        Private dcT_NumProtTelLavDip2 As System.Data.DataColumn
        Private dcT_CertNoAdELavDip As System.Data.DataColumn
        Private dcT_CertScarLavDip As System.Data.DataColumn

        Private dcT_NumProtTelLavAut1 As System.Data.DataColumn
        Private dcT_NumProtTelLavAut2 As System.Data.DataColumn
        Private dcT_CertNoAdELavAut As System.Data.DataColumn
        Private dcT_CertScarLavAut As System.Data.DataColumn
        Private dcT_NumProtTelLocBre1 As System.Data.DataColumn
        Private dcT_NumProtTelLocBre2 As System.Data.DataColumn
        Private dcT_CertNoAdELocBre As System.Data.DataColumn
        Private dcT_CertScarLocBre As System.Data.DataColumn
        Private dcEMail As System.Data.DataColumn
        Private dcNonInviareMail As System.Data.DataColumn

        Private dcMailInviataCU As System.Data.DataColumn
        Private dcMailInviataCUSint As System.Data.DataColumn

        Private dcNumModCULavDip As System.Data.DataColumn
        Private dcNumModCULavAut As System.Data.DataColumn
        Private dcNumModCULocBre As System.Data.DataColumn
        Private dcNumModCULavDipSint As System.Data.DataColumn
        Private dcNumModCULavAutSint As System.Data.DataColumn
        Private dcNumModCULocBreSint As System.Data.DataColumn

        Private dcStampata As System.Data.DataColumn
        Private dcStampataSint As System.Data.DataColumn
        Private dcStampataOrdSint As System.Data.DataColumn
        Private dcStaScheda As System.Data.DataColumn

        Private dcDataVarCU As System.Data.DataColumn
        Private dcOraVarCU As System.Data.DataColumn
        Private dcSiglaOpVarCU As System.Data.DataColumn
        Private dcDataStaCU As System.Data.DataColumn
        Private dcOraStaCU As System.Data.DataColumn
        Private dcSiglaOpStaCU As System.Data.DataColumn

        Private dcNumMod049 As System.Data.DataColumn
        Private dcNumMod051 As System.Data.DataColumn
        Private dcNumMod052 As System.Data.DataColumn
        Private dcNumMod053 As System.Data.DataColumn
        Private dcNumMod054 As System.Data.DataColumn
        Private dcNumMod054Sintetico As System.Data.DataColumn
        Private dcNumMod055 As System.Data.DataColumn
        Private dcNumMod057 As System.Data.DataColumn
        Private dcNumMod058 As System.Data.DataColumn

        Private dcNumMod036 As System.Data.DataColumn
        Private dcNumMod036Sintetico As System.Data.DataColumn
        Private dcNumMod056 As System.Data.DataColumn
        Private dcNumMod059 As System.Data.DataColumn
        Private dcNumMod060 As System.Data.DataColumn
        Private dcNumMod060Sintetico As System.Data.DataColumn
        Private dcNumMod043 As System.Data.DataColumn
        Private dcNumMod044 As System.Data.DataColumn
        Private dcNumMod045 As System.Data.DataColumn
        Private dcNumMod046 As System.Data.DataColumn
        Private dcNumMod047 As System.Data.DataColumn
        Private dcNumMod048 As System.Data.DataColumn

        Private dcNumMod061 As System.Data.DataColumn
        Private dcNumMod062 As System.Data.DataColumn
        Private dcNumMod063 As System.Data.DataColumn
        Private dcNumMod064 As System.Data.DataColumn
        Private dcNumMod065 As System.Data.DataColumn
        Private dcNumMod066 As System.Data.DataColumn
        Private dcNumMod067 As System.Data.DataColumn
        Private dcNumMod068 As System.Data.DataColumn
        Private dcNumMod069 As System.Data.DataColumn

        Private dcNumMod071 As System.Data.DataColumn
        Private dcNumMod072 As System.Data.DataColumn
        Private dcNumMod072Sintetico As System.Data.DataColumn
        Private dcNumMod073 As System.Data.DataColumn
        Private dcNumMod076 As System.Data.DataColumn

        Private dcTD22Parz_LD544 As System.Data.DataColumn
        Private dcTD27Parz_LD546 As System.Data.DataColumn
        Private dcTD_Importo As System.Data.DataColumn

        Private dcTD379_RedProdEst As System.Data.DataColumn
        Private dcTD380_ImpEstDef As System.Data.DataColumn

        Private dcTD398_TrattErog As System.Data.DataColumn
        Private dcTD399_TrattNoErog As System.Data.DataColumn
        Private dcTD400_TrattRecup As System.Data.DataColumn

        Private dcTD412_ContrDed As System.Data.DataColumn
        Private dcTD413_ContrNoDed As System.Data.DataColumn
        Private dcTD416_VersAnno As System.Data.DataColumn
        Private dcTD417_ImpEcc As System.Data.DataColumn
        Private dcTD418_ImpTot As System.Data.DataColumn
        Private dcTD419_Differenziale As System.Data.DataColumn
        Private dcTDTot_Ammontare As System.Data.DataColumn

        Private dcTD485_Redditi As System.Data.DataColumn
        Private dcTD487_Rit As System.Data.DataColumn
        Private dcTD488_RitSosp As System.Data.DataColumn

        Private dcTD524_Detr As System.Data.DataColumn

        Private dcTD543_Rit As System.Data.DataColumn
        Private dcTD544_AddReg As System.Data.DataColumn
        Private dcTD545_AddComAccPrec As System.Data.DataColumn
        Private dcTD546_AddComSalPrec As System.Data.DataColumn
        Private dcTD547_RitSosp As System.Data.DataColumn
        Private dcTD548_AddRegSos As System.Data.DataColumn
        Private dcTD549_AddComAccSos As System.Data.DataColumn
        Private dcTD550_AddComSalSos As System.Data.DataColumn
        Private dcTD552_Amm As System.Data.DataColumn

        Private dcTD561_QuotaEs As System.Data.DataColumn
        Private dcTD562_QuotaImp As System.Data.DataColumn
        Private dcTD563_Rit As System.Data.DataColumn
        Private dcTD564_AddReg As System.Data.DataColumn
        Private dcTD565_RitSosp As System.Data.DataColumn
        Private dcTD566_AddRegSos As System.Data.DataColumn

        Private dcTD615_PremiImpSos As System.Data.DataColumn
        Private dcTD616_Benefit As System.Data.DataColumn
        Private dcTD617_ImpSost As System.Data.DataColumn
        Private dcTD618_ImpSostSos As System.Data.DataColumn
        Private dcTD619_PremiTassOrd As System.Data.DataColumn
        Private dcTD620_BenefitTuir As System.Data.DataColumn
        Private dcTDTot_PremiImpSos As System.Data.DataColumn
        Private dcTDTot_Benefit As System.Data.DataColumn
        Private dcTDTot_ImpSost As System.Data.DataColumn
        Private dcTDTot_ImpSostSos As System.Data.DataColumn
        Private dcTDTot_PremiTassOrd As System.Data.DataColumn
        Private dcTDTot_BenefitTuir As System.Data.DataColumn

        Private dcTD801_Ind As System.Data.DataColumn
        Private dcTD804_RitOper As System.Data.DataColumn
        Private dcTD805_RitSosp As System.Data.DataColumn
        Private dcTD824_AmmErog As System.Data.DataColumn
        Private dcTD828_ErogPrec As System.Data.DataColumn
        Private dcTD830_AmmErog As System.Data.DataColumn
        Private dcTD832_ErogPrec As System.Data.DataColumn
        Private dcTD839_TFRMatur As System.Data.DataColumn
        Private dcTD840_TFRErog As System.Data.DataColumn
        Private dcTD844_TFRErogPrec As System.Data.DataColumn
        Private dcTD846_TFRFondo As System.Data.DataColumn
        Private dcTD848_RiduzFondo As System.Data.DataColumn
        Private dcTD849_AmmErog As System.Data.DataColumn
        Private dcTD851_ErogPrec As System.Data.DataColumn
        Private dcTD861_TFRMatur As System.Data.DataColumn
        Private dcTD862_TFRErog As System.Data.DataColumn
        Private dcTD866_TFRErog As System.Data.DataColumn
        Private dcTD868_TFRFondo As System.Data.DataColumn
        Private dcTD869_AmmErog As System.Data.DataColumn
        Private dcTD871_ErogPrec As System.Data.DataColumn
        Private dcTD876_AmmErog As System.Data.DataColumn
        Private dcTD878_ErogPrec As System.Data.DataColumn
        Private dcTD882_TFRPens As System.Data.DataColumn
        Private dcTD884_AmmErog As System.Data.DataColumn
        Private dcTD886_ErogPrec As System.Data.DataColumn
        Private dcTD888_RedImp As System.Data.DataColumn
        Private dcTD890_RetrMed As System.Data.DataColumn
        Private dcTD892_ErogCess As System.Data.DataColumn
        Private dcTD893_TotImpon As System.Data.DataColumn
        Private dcTD894_RedRif As System.Data.DataColumn
        Private dcTD898_Rid As System.Data.DataColumn
        Private dcTD899_TotImpon As System.Data.DataColumn
        Private dcTD900_ImpCompl As System.Data.DataColumn
        Private dcTD901_DetrImp As System.Data.DataColumn
        Private dcTD902_Decreto As System.Data.DataColumn
        Private dcTD903_RitOperPrec As System.Data.DataColumn
        Private dcTD904_RitPrecSosp As System.Data.DataColumn
        Private dcTD905_RitOper As System.Data.DataColumn
        Private dcTD906_RitSosp As System.Data.DataColumn
        Private dcTD907_AnnoCorr As System.Data.DataColumn
        Private dcTD908_AnniPrec As System.Data.DataColumn
        Private dcTD909_Comp As System.Data.DataColumn
        Private dcTD910_RitPost As System.Data.DataColumn
        Private dcTD911_RivTFR As System.Data.DataColumn
        Private dcTD913_DetrAnno As System.Data.DataColumn
        Private dcTD920_ImpSostRivTFR As System.Data.DataColumn

        Private dcTI4_ImpPrev As System.Data.DataColumn
        Private dcTI6_ConLavTrat As System.Data.DataColumn
        Private dcTI18_TotImp As System.Data.DataColumn
        Private dcTI19_TotContr As System.Data.DataColumn
        Private dcTI21_TotImpTFS As System.Data.DataColumn
        Private dcTI22_TotContrTFS As System.Data.DataColumn
        Private dcTI24_TotImpTFR As System.Data.DataColumn
        Private dcTI25_TotContrTFR As System.Data.DataColumn
        Private dcTI26_UltElImpTFR As System.Data.DataColumn
        Private dcTI27_UltElContrTFR As System.Data.DataColumn
        Private dcTI28_TotImpCas As System.Data.DataColumn
        Private dcTI29_TotContrCas As System.Data.DataColumn
        Private dcTI31_TotImp As System.Data.DataColumn
        Private dcTI32_TotContr As System.Data.DataColumn
        Private dcTI34_ImpENAM As System.Data.DataColumn
        Private dcTI35_TotContrENAM As System.Data.DataColumn
        Private dcTI47_ContTratt As System.Data.DataColumn
        Private dcTI55_Reddito As System.Data.DataColumn
        Private dcTI60_ImpPrev As System.Data.DataColumn
        Private dcTI62_ContrLavTratt As System.Data.DataColumn

        Private dcTA7_ImpNoSog As System.Data.DataColumn
        Private dcTA34_ContrPrevSogg As System.Data.DataColumn
        Private dcTA35_ContrPrevPerc As System.Data.DataColumn
        Private dcTA53_Imponibile As System.Data.DataColumn
        Private dcTA54_RitTitAcc As System.Data.DataColumn
        Private dcTA55_RitTitImp As System.Data.DataColumn
        Private dcTA56_RitSosp As System.Data.DataColumn
        Private dcTA57_AddRegAcc As System.Data.DataColumn
        Private dcTA58_AddRegImp As System.Data.DataColumn
        Private dcTA59_AddRegSos As System.Data.DataColumn
        Private dcTA60_AddComAcc As System.Data.DataColumn
        Private dcTA61_AddComImp As System.Data.DataColumn
        Private dcTA62_AddComSos As System.Data.DataColumn
        Private dcTA102_SomErog As System.Data.DataColumn
        Private dcTA103_RitOper As System.Data.DataColumn
        Private dcTA131_SomCorr As System.Data.DataColumn
        Private dcTA132_RitOper As System.Data.DataColumn
        Private dcTA133_SomCorr As System.Data.DataColumn
        Private dcTA134_RitOper As System.Data.DataColumn

        Private dcTB19_ImpCorr As System.Data.DataColumn
        Private dcTB20_RitOper As System.Data.DataColumn

        Private dcCodFisAna As System.Data.DataColumn
        Private dcCognomeAna As System.Data.DataColumn
        Private dcNomeAna As System.Data.DataColumn
        Private dcNumIns263 As System.Data.DataColumn
        Private dcNumIns264 As System.Data.DataColumn
        Private dcNumIns262 As System.Data.DataColumn
        Private dcNumIns265 As System.Data.DataColumn
        Private dcNumIns266 As System.Data.DataColumn
        Private dcNumIns261 As System.Data.DataColumn

        Private dcStampataxZoom As System.Data.DataColumn
        Private dcScaricataxZoom As System.Data.DataColumn

        'Add 21/02/2022 DCTRL 423 daltadex anno 2022
        Private dcLD781_RedSportDilInd As System.Data.DataColumn
        Private dcLD782_RedDilUnderInd As System.Data.DataColumn
        Private dcLD783_RedSportInd As System.Data.DataColumn
        Private dcLD784_RedSportDilDet As System.Data.DataColumn
        Private dcLD785_RedDilUnderDet As System.Data.DataColumn
        Private dcLD786_RedSportDet As System.Data.DataColumn
        'End Add 21/02/2022 DCTRL 423 daltadex anno 2022

        'Add 18/01/2024 AUT 610 daltadex anno 2023
        Private dcLD651_RedSetTur As System.Data.DataColumn
        Private dcLD652_ManceAssogSost As System.Data.DataColumn
        Private dcLD653_ImpostaSost As System.Data.DataColumn
        Private dcLD655_ManceAssogOrd As System.Data.DataColumn
        'End Add 18/01/2024 AUT 610 daltadex anno 2023

        Private dcRipDati As System.Data.DataColumn
        'Elementi di utility astratti
        Private dcSys_NumArc As System.Data.DataColumn
        Private dcSys_Identity As System.Data.DataColumn
        Private dcSys_NumDic As System.Data.DataColumn

    End Class

#End Region

End Class
