Partial Public Class ds740_042
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_042DataTable
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements Global.System.Collections.IEnumerable
        
        Private dcFLAG As Global.System.Data.DataColumn
        
        Private dcDatVar As Global.System.Data.DataColumn
        
        Private dcOraVar As Global.System.Data.DataColumn
        
        Private dcFlagEdit As Global.System.Data.DataColumn
        
        Private dcChiavePadre As Global.System.Data.DataColumn
        
        Private dcChiaveCustom As Global.System.Data.DataColumn
        
        Private dcProvenienza As Global.System.Data.DataColumn
        
        Private dcForzaQuadro As Global.System.Data.DataColumn
        
        Private dcDatiModCU As Global.System.Data.DataColumn
        
        Private dcCalc_L As Global.System.Data.DataColumn
        
        Private dcL1Tipo As Global.System.Data.DataColumn
        
        Private dcL1Uti As Global.System.Data.DataColumn
        
        Private dcL1Red As Global.System.Data.DataColumn
        
        Private dcL1Rit As Global.System.Data.DataColumn
        
        Private dcL1BTipo As Global.System.Data.DataColumn
        
        Private dcL1BUti As Global.System.Data.DataColumn
        
        Private dcL1BRed As Global.System.Data.DataColumn
        
        Private dcL1BRit As Global.System.Data.DataColumn
        
        Private dcL1CTipo As Global.System.Data.DataColumn
        
        Private dcL1CUti As Global.System.Data.DataColumn
        
        Private dcL1CRed As Global.System.Data.DataColumn
        
        Private dcL1CRit As Global.System.Data.DataColumn
        
        Private dcL1DTipo As Global.System.Data.DataColumn
        
        Private dcL1DUti As Global.System.Data.DataColumn
        
        Private dcL1DRed As Global.System.Data.DataColumn
        
        Private dcL1DRit As Global.System.Data.DataColumn
        
        Private dcL1ETipo As Global.System.Data.DataColumn
        
        Private dcL1EUti As Global.System.Data.DataColumn
        
        Private dcL1ERed As Global.System.Data.DataColumn
        
        Private dcL1ERit As Global.System.Data.DataColumn
        
        Private dcL1FTipo As Global.System.Data.DataColumn
        
        Private dcL1FUti As Global.System.Data.DataColumn
        
        Private dcL1FRed As Global.System.Data.DataColumn
        
        Private dcL1FRit As Global.System.Data.DataColumn
        
        Private dcL1GTipo As Global.System.Data.DataColumn
        
        Private dcL1GUti As Global.System.Data.DataColumn
        
        Private dcL1GRed As Global.System.Data.DataColumn
        
        Private dcL1GRit As Global.System.Data.DataColumn
        
        Private dcL1HTipo As Global.System.Data.DataColumn
        
        Private dcL1HUti As Global.System.Data.DataColumn
        
        Private dcL1HRed As Global.System.Data.DataColumn
        
        Private dcL1HRit As Global.System.Data.DataColumn
        
        Private dcL2Tipo As Global.System.Data.DataColumn
        
        Private dcL2Red As Global.System.Data.DataColumn
        
        Private dcL2Rit As Global.System.Data.DataColumn
        
        Private dcL2BTipo As Global.System.Data.DataColumn
        
        Private dcL2BRed As Global.System.Data.DataColumn
        
        Private dcL2BRit As Global.System.Data.DataColumn
        
        Private dcL2CTipo As Global.System.Data.DataColumn
        
        Private dcL2CRed As Global.System.Data.DataColumn
        
        Private dcL2CRit As Global.System.Data.DataColumn
        
        Private dcL2DTipo As Global.System.Data.DataColumn
        
        Private dcL2DRed As Global.System.Data.DataColumn
        
        Private dcL2DRit As Global.System.Data.DataColumn
        
        Private dcL2ETipo As Global.System.Data.DataColumn
        
        Private dcL2ERed As Global.System.Data.DataColumn
        
        Private dcL2ERit As Global.System.Data.DataColumn
        
        Private dcL2FTipo As Global.System.Data.DataColumn
        
        Private dcL2FRed As Global.System.Data.DataColumn
        
        Private dcL2FRit As Global.System.Data.DataColumn
        
        Private dcL2GTipo As Global.System.Data.DataColumn
        
        Private dcL2GRed As Global.System.Data.DataColumn
        
        Private dcL2GRit As Global.System.Data.DataColumn
        
        Private dcL2HTipo As Global.System.Data.DataColumn
        
        Private dcL2HRed As Global.System.Data.DataColumn
        
        Private dcL2HRit As Global.System.Data.DataColumn
        
        Private dcSoggContPrev As Global.System.Data.DataColumn
        
        Private dcL3TotRed As Global.System.Data.DataColumn
        
        Private dcL3TotRit As Global.System.Data.DataColumn
        
        Private dcNumMod_IB As Global.System.Data.DataColumn
        
        Private dcL4Red As Global.System.Data.DataColumn
        
        Private dcL4CreFoCom As Global.System.Data.DataColumn
        
        Private dcL4CreEst As Global.System.Data.DataColumn
        
        Private dcL4Rit As Global.System.Data.DataColumn
        
        Private dcL4Ecc As Global.System.Data.DataColumn
        
        Private dcL4AltriCre As Global.System.Data.DataColumn
        
        Private dcL4Acc As Global.System.Data.DataColumn
        
        Private dcL4ImpEst As Global.System.Data.DataColumn
        
        Private dcL5Red As Global.System.Data.DataColumn
        
        Private dcL5Spe As Global.System.Data.DataColumn
        
        Private dcL6Red As Global.System.Data.DataColumn
        
        Private dcL6Spe As Global.System.Data.DataColumn
        
        Private dcL6RedBis As Global.System.Data.DataColumn
        
        Private dcL6SpeBis As Global.System.Data.DataColumn
        
        Private dcL7Red As Global.System.Data.DataColumn
        
        Private dcL7Spe As Global.System.Data.DataColumn
        
        Private dcL8Red As Global.System.Data.DataColumn
        
        Private dcL8Spe As Global.System.Data.DataColumn
        
        Private dcL9Red As Global.System.Data.DataColumn
        
        Private dcL9Spe As Global.System.Data.DataColumn
        
        Private dcL10Red As Global.System.Data.DataColumn
        
        Private dcL10Spe As Global.System.Data.DataColumn
        
        Private dcL10CS As Global.System.Data.DataColumn
        
        Private dcL10RedCS As Global.System.Data.DataColumn
        
        Private dcL10SpeCS As Global.System.Data.DataColumn
        
        Private dcL10CodiceCIN As Global.System.Data.DataColumn
        
        Private dcL10LocCS As Global.System.Data.DataColumn
        
        Private dcL10LocCSc7 As Global.System.Data.DataColumn
        
        Private dcL10TotRedditi As Global.System.Data.DataColumn
        
        Private dcL10TotSpese As Global.System.Data.DataColumn
        
        Private dcNumIns_L10 As Global.System.Data.DataColumn
        
        Private dcL11Red As Global.System.Data.DataColumn
        
        Private dcL12Redc1_DivSucc As Global.System.Data.DataColumn
        
        Private dcL12Redc1_QuoSoc As Global.System.Data.DataColumn
        
        Private dcL12Redc1 As Global.System.Data.DataColumn
        
        Private dcL12Redc2 As Global.System.Data.DataColumn
        
        Private dcL12Redc3 As Global.System.Data.DataColumn
        
        Private dcL13Punto4CU_L As Global.System.Data.DataColumn
        
        Private dcL13Punto4CU_L1 As Global.System.Data.DataColumn
        
        Private dcL13Red As Global.System.Data.DataColumn
        
        Private dcL13RedBis As Global.System.Data.DataColumn
        
        Private dcL14Punto4CU_V1 As Global.System.Data.DataColumn
        
        Private dcL14AltriDati As Global.System.Data.DataColumn
        
        Private dcL14Red As Global.System.Data.DataColumn
        
        Private dcL14Bis As Global.System.Data.DataColumn
        
        Private dcL14Spe As Global.System.Data.DataColumn
        
        Private dcL14BPunto4CU_V1 As Global.System.Data.DataColumn
        
        Private dcL14BAltriDati As Global.System.Data.DataColumn
        
        Private dcL14BRed As Global.System.Data.DataColumn
        
        Private dcL14BBis As Global.System.Data.DataColumn
        
        Private dcL14BSpe As Global.System.Data.DataColumn
        
        Private dcL15Punto4CU_M As Global.System.Data.DataColumn
        
        Private dcL15Punto4CU_M2 As Global.System.Data.DataColumn
        
        Private dcL15Punto4CU_O As Global.System.Data.DataColumn
        
        Private dcL15AltriComp As Global.System.Data.DataColumn
        
        Private dcSoggPrev As Global.System.Data.DataColumn
        
        Private dcCalcL15Red As Global.System.Data.DataColumn
        
        Private dcL15AltriDati As Global.System.Data.DataColumn
        
        Private dcL15Red As Global.System.Data.DataColumn
        
        Private dcL15RedBis As Global.System.Data.DataColumn
        
        Private dcL15Spe As Global.System.Data.DataColumn
        
        Private dcL15BPunto4CU_M As Global.System.Data.DataColumn
        
        Private dcL15BPunto4CU_M2 As Global.System.Data.DataColumn
        
        Private dcL15BPunto4CU_O As Global.System.Data.DataColumn
        
        Private dcL15BAltriComp As Global.System.Data.DataColumn
        
        Private dcSoggPrevB As Global.System.Data.DataColumn
        
        Private dcCalcL15BRed As Global.System.Data.DataColumn
        
        Private dcL15BAltriDati As Global.System.Data.DataColumn
        
        Private dcL15BRed As Global.System.Data.DataColumn
        
        Private dcL15BRedBis As Global.System.Data.DataColumn
        
        Private dcL15BSpe As Global.System.Data.DataColumn
        
        Private dcL15CPunto4CU_M As Global.System.Data.DataColumn
        
        Private dcL15CPunto4CU_M2 As Global.System.Data.DataColumn
        
        Private dcL15CPunto4CU_O As Global.System.Data.DataColumn
        
        Private dcL15CAltriComp As Global.System.Data.DataColumn
        
        Private dcSoggPrevC As Global.System.Data.DataColumn
        
        Private dcCalcL15CRed As Global.System.Data.DataColumn
        
        Private dcL15CAltriDati As Global.System.Data.DataColumn
        
        Private dcL15CRed As Global.System.Data.DataColumn
        
        Private dcL15CRedBis As Global.System.Data.DataColumn
        
        Private dcL15CSpe As Global.System.Data.DataColumn
        
        Private dcL15DPunto4CU_M As Global.System.Data.DataColumn
        
        Private dcL15DPunto4CU_M2 As Global.System.Data.DataColumn
        
        Private dcL15DPunto4CU_O As Global.System.Data.DataColumn
        
        Private dcL15DAltriComp As Global.System.Data.DataColumn
        
        Private dcSoggPrevD As Global.System.Data.DataColumn
        
        Private dcCalcL15DRed As Global.System.Data.DataColumn
        
        Private dcL15DAltriDati As Global.System.Data.DataColumn
        
        Private dcL15DRed As Global.System.Data.DataColumn
        
        Private dcL15DRedBis As Global.System.Data.DataColumn
        
        Private dcL15DSpe As Global.System.Data.DataColumn
        
        Private dcL16Punto4CU_M1 As Global.System.Data.DataColumn
        
        Private dcL16Punto4CU_O1 As Global.System.Data.DataColumn
        
        Private dcL16AltriDati As Global.System.Data.DataColumn
        
        Private dcL16Red As Global.System.Data.DataColumn
        
        Private dcL16RedBis As Global.System.Data.DataColumn
        
        Private dcL16Spe As Global.System.Data.DataColumn
        
        Private dcL16BPunto4CU_M1 As Global.System.Data.DataColumn
        
        Private dcL16BPunto4CU_O1 As Global.System.Data.DataColumn
        
        Private dcL16BAltriDati As Global.System.Data.DataColumn
        
        Private dcL16BRed As Global.System.Data.DataColumn
        
        Private dcL16BRedBis As Global.System.Data.DataColumn
        
        Private dcL16BSpe As Global.System.Data.DataColumn
        
        Private dcL17Red As Global.System.Data.DataColumn
        
        Private dcL17Spe As Global.System.Data.DataColumn
        
        Private dcL18Red As Global.System.Data.DataColumn
        
        Private dcL18Spe As Global.System.Data.DataColumn
        
        Private dcL19Red As Global.System.Data.DataColumn
        
        Private dcL20CURitenute As Global.System.Data.DataColumn
        
        Private dcL20AltreRit As Global.System.Data.DataColumn
        
        Private dcL20Red As Global.System.Data.DataColumn
        
        Private dcCalc_L_IIB As Global.System.Data.DataColumn
        
        Private dcL21Red As Global.System.Data.DataColumn
        
        Private dcL21RedCampione As Global.System.Data.DataColumn
        
        Private dcL22Red As Global.System.Data.DataColumn
        
        Private dcL22Spe As Global.System.Data.DataColumn
        
        Private dcL23Red As Global.System.Data.DataColumn
        
        Private dcL23Spe As Global.System.Data.DataColumn
        
        Private dcL24Redc1 As Global.System.Data.DataColumn
        
        Private dcL24Redc3 As Global.System.Data.DataColumn
        
        Private dcQuotaCampione As Global.System.Data.DataColumn
        
        Private dcCalc_L_III As Global.System.Data.DataColumn
        
        Private dcL25Punto4CU_B As Global.System.Data.DataColumn
        
        Private dcL25AltriDati As Global.System.Data.DataColumn
        
        Private dcL25 As Global.System.Data.DataColumn
        
        Private dcL25Bis As Global.System.Data.DataColumn
        
        Private dcL25BPunto4CU_B As Global.System.Data.DataColumn
        
        Private dcL25BAltriDati As Global.System.Data.DataColumn
        
        Private dcL25B As Global.System.Data.DataColumn
        
        Private dcL25BBis As Global.System.Data.DataColumn
        
        Private dcL26_SoggPrev As Global.System.Data.DataColumn
        
        Private dcL26AltriDati As Global.System.Data.DataColumn
        
        Private dcL26TipoComp As Global.System.Data.DataColumn
        
        Private dcL26 As Global.System.Data.DataColumn
        
        Private dcL26B_SoggPrev As Global.System.Data.DataColumn
        
        Private dcL26BAltriDati As Global.System.Data.DataColumn
        
        Private dcL26BTipoComp As Global.System.Data.DataColumn
        
        Private dcL26B As Global.System.Data.DataColumn
        
        Private dcL26C_SoggPrev As Global.System.Data.DataColumn
        
        Private dcL26CAltriDati As Global.System.Data.DataColumn
        
        Private dcL26CTipoComp As Global.System.Data.DataColumn
        
        Private dcL26C As Global.System.Data.DataColumn
        
        Private dcL26D_SoggPrev As Global.System.Data.DataColumn
        
        Private dcL26DAltriDati As Global.System.Data.DataColumn
        
        Private dcL26DTipoComp As Global.System.Data.DataColumn
        
        Private dcL26D As Global.System.Data.DataColumn
        
        Private dcL26_ReddCassPrev As Global.System.Data.DataColumn
        
        Private dcReddAltreCasse As Global.System.Data.DataColumn
        
        Private dcL27Punto4CU_C As Global.System.Data.DataColumn
        
        Private dcL27Punto4CU_D As Global.System.Data.DataColumn
        
        Private dcL27_SoggPrev As Global.System.Data.DataColumn
        
        Private dcL27AltriDati As Global.System.Data.DataColumn
        
        Private dcCalcL27 As Global.System.Data.DataColumn
        
        Private dcL27 As Global.System.Data.DataColumn
        
        Private dcL27Bis As Global.System.Data.DataColumn
        
        Private dcL27BPunto4CU_C As Global.System.Data.DataColumn
        
        Private dcL27BPunto4CU_D As Global.System.Data.DataColumn
        
        Private dcL27B_SoggPrev As Global.System.Data.DataColumn
        
        Private dcL27BAltriDati As Global.System.Data.DataColumn
        
        Private dcCalcL27B As Global.System.Data.DataColumn
        
        Private dcL27B As Global.System.Data.DataColumn
        
        Private dcL27BBis As Global.System.Data.DataColumn
        
        Private dcL28SportProCamp As Global.System.Data.DataColumn
        
        Private dcL28SportPro As Global.System.Data.DataColumn
        
        Private dcL29_SoggPrev As Global.System.Data.DataColumn
        
        Private dcL29SportDilCamp As Global.System.Data.DataColumn
        
        Private dcL29SportDil As Global.System.Data.DataColumn
        
        Private dcL30 As Global.System.Data.DataColumn
        
        Private dcL31_Eta As Global.System.Data.DataColumn
        
        Private dcL31Ded1 As Global.System.Data.DataColumn
        
        Private dcL31Ded1_40 As Global.System.Data.DataColumn
        
        Private dcL31Ded2 As Global.System.Data.DataColumn
        
        Private dcL31 As Global.System.Data.DataColumn
        
        Private dcL32 As Global.System.Data.DataColumn
        
        Private dcL33CURitenute As Global.System.Data.DataColumn
        
        Private dcL33AltreRit As Global.System.Data.DataColumn
        
        Private dcL33 As Global.System.Data.DataColumn
        
        Private dcL34c1 As Global.System.Data.DataColumn
        
        Private dcL34c2 As Global.System.Data.DataColumn
        
        Private dcL34c3 As Global.System.Data.DataColumn
        
        Private dcTotRedCampione As Global.System.Data.DataColumn
        
        Private dcSys_NumArc As Global.System.Data.DataColumn
        
        Private dcSys_Identity As Global.System.Data.DataColumn
        
        Private dcSys_NumDic As Global.System.Data.DataColumn
        
        Friend Sub InitVars()
            Me.dcFLAG = MyBase.Columns("FLAG")
            Me.dcDatVar = MyBase.Columns("DatVar")
            Me.dcOraVar = MyBase.Columns("OraVar")
            Me.dcFlagEdit = MyBase.Columns("FlagEdit")
            Me.dcChiavePadre = MyBase.Columns("ChiavePadre")
            Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            Me.dcProvenienza = MyBase.Columns("Provenienza")
            Me.dcForzaQuadro = MyBase.Columns("ForzaQuadro")
            Me.dcDatiModCU = MyBase.Columns("DatiModCU")
            Me.dcCalc_L = MyBase.Columns("Calc_L")
            Me.dcL1Tipo = MyBase.Columns("L1Tipo")
            Me.dcL1Uti = MyBase.Columns("L1Uti")
            Me.dcL1Red = MyBase.Columns("L1Red")
            Me.dcL1Rit = MyBase.Columns("L1Rit")
            Me.dcL1BTipo = MyBase.Columns("L1BTipo")
            Me.dcL1BUti = MyBase.Columns("L1BUti")
            Me.dcL1BRed = MyBase.Columns("L1BRed")
            Me.dcL1BRit = MyBase.Columns("L1BRit")
            Me.dcL1CTipo = MyBase.Columns("L1CTipo")
            Me.dcL1CUti = MyBase.Columns("L1CUti")
            Me.dcL1CRed = MyBase.Columns("L1CRed")
            Me.dcL1CRit = MyBase.Columns("L1CRit")
            Me.dcL1DTipo = MyBase.Columns("L1DTipo")
            Me.dcL1DUti = MyBase.Columns("L1DUti")
            Me.dcL1DRed = MyBase.Columns("L1DRed")
            Me.dcL1DRit = MyBase.Columns("L1DRit")
            Me.dcL1ETipo = MyBase.Columns("L1ETipo")
            Me.dcL1EUti = MyBase.Columns("L1EUti")
            Me.dcL1ERed = MyBase.Columns("L1ERed")
            Me.dcL1ERit = MyBase.Columns("L1ERit")
            Me.dcL1FTipo = MyBase.Columns("L1FTipo")
            Me.dcL1FUti = MyBase.Columns("L1FUti")
            Me.dcL1FRed = MyBase.Columns("L1FRed")
            Me.dcL1FRit = MyBase.Columns("L1FRit")
            Me.dcL1GTipo = MyBase.Columns("L1GTipo")
            Me.dcL1GUti = MyBase.Columns("L1GUti")
            Me.dcL1GRed = MyBase.Columns("L1GRed")
            Me.dcL1GRit = MyBase.Columns("L1GRit")
            Me.dcL1HTipo = MyBase.Columns("L1HTipo")
            Me.dcL1HUti = MyBase.Columns("L1HUti")
            Me.dcL1HRed = MyBase.Columns("L1HRed")
            Me.dcL1HRit = MyBase.Columns("L1HRit")
            Me.dcL2Tipo = MyBase.Columns("L2Tipo")
            Me.dcL2Red = MyBase.Columns("L2Red")
            Me.dcL2Rit = MyBase.Columns("L2Rit")
            Me.dcL2BTipo = MyBase.Columns("L2BTipo")
            Me.dcL2BRed = MyBase.Columns("L2BRed")
            Me.dcL2BRit = MyBase.Columns("L2BRit")
            Me.dcL2CTipo = MyBase.Columns("L2CTipo")
            Me.dcL2CRed = MyBase.Columns("L2CRed")
            Me.dcL2CRit = MyBase.Columns("L2CRit")
            Me.dcL2DTipo = MyBase.Columns("L2DTipo")
            Me.dcL2DRed = MyBase.Columns("L2DRed")
            Me.dcL2DRit = MyBase.Columns("L2DRit")
            Me.dcL2ETipo = MyBase.Columns("L2ETipo")
            Me.dcL2ERed = MyBase.Columns("L2ERed")
            Me.dcL2ERit = MyBase.Columns("L2ERit")
            Me.dcL2FTipo = MyBase.Columns("L2FTipo")
            Me.dcL2FRed = MyBase.Columns("L2FRed")
            Me.dcL2FRit = MyBase.Columns("L2FRit")
            Me.dcL2GTipo = MyBase.Columns("L2GTipo")
            Me.dcL2GRed = MyBase.Columns("L2GRed")
            Me.dcL2GRit = MyBase.Columns("L2GRit")
            Me.dcL2HTipo = MyBase.Columns("L2HTipo")
            Me.dcL2HRed = MyBase.Columns("L2HRed")
            Me.dcL2HRit = MyBase.Columns("L2HRit")
            Me.dcSoggContPrev = MyBase.Columns("SoggContPrev")
            Me.dcL3TotRed = MyBase.Columns("L3TotRed")
            Me.dcL3TotRit = MyBase.Columns("L3TotRit")
            Me.dcNumMod_IB = MyBase.Columns("NumMod_IB")
            Me.dcL4Red = MyBase.Columns("L4Red")
            Me.dcL4CreFoCom = MyBase.Columns("L4CreFoCom")
            Me.dcL4CreEst = MyBase.Columns("L4CreEst")
            Me.dcL4Rit = MyBase.Columns("L4Rit")
            Me.dcL4Ecc = MyBase.Columns("L4Ecc")
            Me.dcL4AltriCre = MyBase.Columns("L4AltriCre")
            Me.dcL4Acc = MyBase.Columns("L4Acc")
            Me.dcL4ImpEst = MyBase.Columns("L4ImpEst")
            Me.dcL5Red = MyBase.Columns("L5Red")
            Me.dcL5Spe = MyBase.Columns("L5Spe")
            Me.dcL6Red = MyBase.Columns("L6Red")
            Me.dcL6Spe = MyBase.Columns("L6Spe")
            Me.dcL6RedBis = MyBase.Columns("L6RedBis")
            Me.dcL6SpeBis = MyBase.Columns("L6SpeBis")
            Me.dcL7Red = MyBase.Columns("L7Red")
            Me.dcL7Spe = MyBase.Columns("L7Spe")
            Me.dcL8Red = MyBase.Columns("L8Red")
            Me.dcL8Spe = MyBase.Columns("L8Spe")
            Me.dcL9Red = MyBase.Columns("L9Red")
            Me.dcL9Spe = MyBase.Columns("L9Spe")
            Me.dcL10Red = MyBase.Columns("L10Red")
            Me.dcL10Spe = MyBase.Columns("L10Spe")
            Me.dcL10CS = MyBase.Columns("L10CS")
            Me.dcL10RedCS = MyBase.Columns("L10RedCS")
            Me.dcL10SpeCS = MyBase.Columns("L10SpeCS")
            Me.dcL10CodiceCIN = MyBase.Columns("L10CodiceCIN")
            Me.dcL10LocCS = MyBase.Columns("L10LocCS")
            Me.dcL10LocCSc7 = MyBase.Columns("L10LocCSc7")
            Me.dcL10TotRedditi = MyBase.Columns("L10TotRedditi")
            Me.dcL10TotSpese = MyBase.Columns("L10TotSpese")
            Me.dcNumIns_L10 = MyBase.Columns("NumIns_L10")
            Me.dcL11Red = MyBase.Columns("L11Red")
            Me.dcL12Redc1_DivSucc = MyBase.Columns("L12Redc1_DivSucc")
            Me.dcL12Redc1_QuoSoc = MyBase.Columns("L12Redc1_QuoSoc")
            Me.dcL12Redc1 = MyBase.Columns("L12Redc1")
            Me.dcL12Redc2 = MyBase.Columns("L12Redc2")
            Me.dcL12Redc3 = MyBase.Columns("L12Redc3")
            Me.dcL13Punto4CU_L = MyBase.Columns("L13Punto4CU_L")
            Me.dcL13Punto4CU_L1 = MyBase.Columns("L13Punto4CU_L1")
            Me.dcL13Red = MyBase.Columns("L13Red")
            Me.dcL13RedBis = MyBase.Columns("L13RedBis")
            Me.dcL14Punto4CU_V1 = MyBase.Columns("L14Punto4CU_V1")
            Me.dcL14AltriDati = MyBase.Columns("L14AltriDati")
            Me.dcL14Red = MyBase.Columns("L14Red")
            Me.dcL14Bis = MyBase.Columns("L14Bis")
            Me.dcL14Spe = MyBase.Columns("L14Spe")
            Me.dcL14BPunto4CU_V1 = MyBase.Columns("L14BPunto4CU_V1")
            Me.dcL14BAltriDati = MyBase.Columns("L14BAltriDati")
            Me.dcL14BRed = MyBase.Columns("L14BRed")
            Me.dcL14BBis = MyBase.Columns("L14BBis")
            Me.dcL14BSpe = MyBase.Columns("L14BSpe")
            Me.dcL15Punto4CU_M = MyBase.Columns("L15Punto4CU_M")
            Me.dcL15Punto4CU_M2 = MyBase.Columns("L15Punto4CU_M2")
            Me.dcL15Punto4CU_O = MyBase.Columns("L15Punto4CU_O")
            Me.dcL15AltriComp = MyBase.Columns("L15AltriComp")
            Me.dcSoggPrev = MyBase.Columns("SoggPrev")
            Me.dcCalcL15Red = MyBase.Columns("CalcL15Red")
            Me.dcL15AltriDati = MyBase.Columns("L15AltriDati")
            Me.dcL15Red = MyBase.Columns("L15Red")
            Me.dcL15RedBis = MyBase.Columns("L15RedBis")
            Me.dcL15Spe = MyBase.Columns("L15Spe")
            Me.dcL15BPunto4CU_M = MyBase.Columns("L15BPunto4CU_M")
            Me.dcL15BPunto4CU_M2 = MyBase.Columns("L15BPunto4CU_M2")
            Me.dcL15BPunto4CU_O = MyBase.Columns("L15BPunto4CU_O")
            Me.dcL15BAltriComp = MyBase.Columns("L15BAltriComp")
            Me.dcSoggPrevB = MyBase.Columns("SoggPrevB")
            Me.dcCalcL15BRed = MyBase.Columns("CalcL15BRed")
            Me.dcL15BAltriDati = MyBase.Columns("L15BAltriDati")
            Me.dcL15BRed = MyBase.Columns("L15BRed")
            Me.dcL15BRedBis = MyBase.Columns("L15BRedBis")
            Me.dcL15BSpe = MyBase.Columns("L15BSpe")
            Me.dcL15CPunto4CU_M = MyBase.Columns("L15CPunto4CU_M")
            Me.dcL15CPunto4CU_M2 = MyBase.Columns("L15CPunto4CU_M2")
            Me.dcL15CPunto4CU_O = MyBase.Columns("L15CPunto4CU_O")
            Me.dcL15CAltriComp = MyBase.Columns("L15CAltriComp")
            Me.dcSoggPrevC = MyBase.Columns("SoggPrevC")
            Me.dcCalcL15CRed = MyBase.Columns("CalcL15CRed")
            Me.dcL15CAltriDati = MyBase.Columns("L15CAltriDati")
            Me.dcL15CRed = MyBase.Columns("L15CRed")
            Me.dcL15CRedBis = MyBase.Columns("L15CRedBis")
            Me.dcL15CSpe = MyBase.Columns("L15CSpe")
            Me.dcL15DPunto4CU_M = MyBase.Columns("L15DPunto4CU_M")
            Me.dcL15DPunto4CU_M2 = MyBase.Columns("L15DPunto4CU_M2")
            Me.dcL15DPunto4CU_O = MyBase.Columns("L15DPunto4CU_O")
            Me.dcL15DAltriComp = MyBase.Columns("L15DAltriComp")
            Me.dcSoggPrevD = MyBase.Columns("SoggPrevD")
            Me.dcCalcL15DRed = MyBase.Columns("CalcL15DRed")
            Me.dcL15DAltriDati = MyBase.Columns("L15DAltriDati")
            Me.dcL15DRed = MyBase.Columns("L15DRed")
            Me.dcL15DRedBis = MyBase.Columns("L15DRedBis")
            Me.dcL15DSpe = MyBase.Columns("L15DSpe")
            Me.dcL16Punto4CU_M1 = MyBase.Columns("L16Punto4CU_M1")
            Me.dcL16Punto4CU_O1 = MyBase.Columns("L16Punto4CU_O1")
            Me.dcL16AltriDati = MyBase.Columns("L16AltriDati")
            Me.dcL16Red = MyBase.Columns("L16Red")
            Me.dcL16RedBis = MyBase.Columns("L16RedBis")
            Me.dcL16Spe = MyBase.Columns("L16Spe")
            Me.dcL16BPunto4CU_M1 = MyBase.Columns("L16BPunto4CU_M1")
            Me.dcL16BPunto4CU_O1 = MyBase.Columns("L16BPunto4CU_O1")
            Me.dcL16BAltriDati = MyBase.Columns("L16BAltriDati")
            Me.dcL16BRed = MyBase.Columns("L16BRed")
            Me.dcL16BRedBis = MyBase.Columns("L16BRedBis")
            Me.dcL16BSpe = MyBase.Columns("L16BSpe")
            Me.dcL17Red = MyBase.Columns("L17Red")
            Me.dcL17Spe = MyBase.Columns("L17Spe")
            Me.dcL18Red = MyBase.Columns("L18Red")
            Me.dcL18Spe = MyBase.Columns("L18Spe")
            Me.dcL19Red = MyBase.Columns("L19Red")
            Me.dcL20CURitenute = MyBase.Columns("L20CURitenute")
            Me.dcL20AltreRit = MyBase.Columns("L20AltreRit")
            Me.dcL20Red = MyBase.Columns("L20Red")
            Me.dcCalc_L_IIB = MyBase.Columns("Calc_L_IIB")
            Me.dcL21Red = MyBase.Columns("L21Red")
            Me.dcL21RedCampione = MyBase.Columns("L21RedCampione")
            Me.dcL22Red = MyBase.Columns("L22Red")
            Me.dcL22Spe = MyBase.Columns("L22Spe")
            Me.dcL23Red = MyBase.Columns("L23Red")
            Me.dcL23Spe = MyBase.Columns("L23Spe")
            Me.dcL24Redc1 = MyBase.Columns("L24Redc1")
            Me.dcL24Redc3 = MyBase.Columns("L24Redc3")
            Me.dcQuotaCampione = MyBase.Columns("QuotaCampione")
            Me.dcCalc_L_III = MyBase.Columns("Calc_L_III")
            Me.dcL25Punto4CU_B = MyBase.Columns("L25Punto4CU_B")
            Me.dcL25AltriDati = MyBase.Columns("L25AltriDati")
            Me.dcL25 = MyBase.Columns("L25")
            Me.dcL25Bis = MyBase.Columns("L25Bis")
            Me.dcL25BPunto4CU_B = MyBase.Columns("L25BPunto4CU_B")
            Me.dcL25BAltriDati = MyBase.Columns("L25BAltriDati")
            Me.dcL25B = MyBase.Columns("L25B")
            Me.dcL25BBis = MyBase.Columns("L25BBis")
            Me.dcL26_SoggPrev = MyBase.Columns("L26_SoggPrev")
            Me.dcL26AltriDati = MyBase.Columns("L26AltriDati")
            Me.dcL26TipoComp = MyBase.Columns("L26TipoComp")
            Me.dcL26 = MyBase.Columns("L26")
            Me.dcL26B_SoggPrev = MyBase.Columns("L26B_SoggPrev")
            Me.dcL26BAltriDati = MyBase.Columns("L26BAltriDati")
            Me.dcL26BTipoComp = MyBase.Columns("L26BTipoComp")
            Me.dcL26B = MyBase.Columns("L26B")
            Me.dcL26C_SoggPrev = MyBase.Columns("L26C_SoggPrev")
            Me.dcL26CAltriDati = MyBase.Columns("L26CAltriDati")
            Me.dcL26CTipoComp = MyBase.Columns("L26CTipoComp")
            Me.dcL26C = MyBase.Columns("L26C")
            Me.dcL26D_SoggPrev = MyBase.Columns("L26D_SoggPrev")
            Me.dcL26DAltriDati = MyBase.Columns("L26DAltriDati")
            Me.dcL26DTipoComp = MyBase.Columns("L26DTipoComp")
            Me.dcL26D = MyBase.Columns("L26D")
            Me.dcL26_ReddCassPrev = MyBase.Columns("L26_ReddCassPrev")
            Me.dcReddAltreCasse = MyBase.Columns("ReddAltreCasse")
            Me.dcL27Punto4CU_C = MyBase.Columns("L27Punto4CU_C")
            Me.dcL27Punto4CU_D = MyBase.Columns("L27Punto4CU_D")
            Me.dcL27_SoggPrev = MyBase.Columns("L27_SoggPrev")
            Me.dcL27AltriDati = MyBase.Columns("L27AltriDati")
            Me.dcCalcL27 = MyBase.Columns("CalcL27")
            Me.dcL27 = MyBase.Columns("L27")
            Me.dcL27Bis = MyBase.Columns("L27Bis")
            Me.dcL27BPunto4CU_C = MyBase.Columns("L27BPunto4CU_C")
            Me.dcL27BPunto4CU_D = MyBase.Columns("L27BPunto4CU_D")
            Me.dcL27B_SoggPrev = MyBase.Columns("L27B_SoggPrev")
            Me.dcL27BAltriDati = MyBase.Columns("L27BAltriDati")
            Me.dcCalcL27B = MyBase.Columns("CalcL27B")
            Me.dcL27B = MyBase.Columns("L27B")
            Me.dcL27BBis = MyBase.Columns("L27BBis")
            Me.dcL28SportProCamp = MyBase.Columns("L28SportProCamp")
            Me.dcL28SportPro = MyBase.Columns("L28SportPro")
            Me.dcL29_SoggPrev = MyBase.Columns("L29_SoggPrev")
            Me.dcL29SportDilCamp = MyBase.Columns("L29SportDilCamp")
            Me.dcL29SportDil = MyBase.Columns("L29SportDil")
            Me.dcL30 = MyBase.Columns("L30")
            Me.dcL31_Eta = MyBase.Columns("L31_Eta")
            Me.dcL31Ded1 = MyBase.Columns("L31Ded1")
            Me.dcL31Ded1_40 = MyBase.Columns("L31Ded1_40")
            Me.dcL31Ded2 = MyBase.Columns("L31Ded2")
            Me.dcL31 = MyBase.Columns("L31")
            Me.dcL32 = MyBase.Columns("L32")
            Me.dcL33CURitenute = MyBase.Columns("L33CURitenute")
            Me.dcL33AltreRit = MyBase.Columns("L33AltreRit")
            Me.dcL33 = MyBase.Columns("L33")
            Me.dcL34c1 = MyBase.Columns("L34c1")
            Me.dcL34c2 = MyBase.Columns("L34c2")
            Me.dcL34c3 = MyBase.Columns("L34c3")
            Me.dcTotRedCampione = MyBase.Columns("TotRedCampione")
            Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub
        
    End Class
    
End Class
