Partial Public Class ds740_045
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _740_045DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        Friend Sub InitVars()

            Me.dcFLAG = MyBase.Columns("FLAG")

            Me.dcDatVar = MyBase.Columns("DatVar")

            Me.dcOraVar = MyBase.Columns("OraVar")

            Me.dcFlagEdit = MyBase.Columns("FlagEdit")

            Me.dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")

            Me.dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")

            Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")

            Me.dcCalc_If = MyBase.Columns("Calc_If")

            Me.dcCodifNew = MyBase.Columns("CodifNew")

            Me.dcRedImp = MyBase.Columns("RedImp")

            Me.dcRitenute = MyBase.Columns("Ritenute")

            Me.dcCredDiv = MyBase.Columns("CredDiv")

            Me.dcCreLim = MyBase.Columns("CreLim")

            Me.dcEccImp = MyBase.Columns("EccImp")

            Me.dcAccVers = MyBase.Columns("AccVers")

            Me.dcImpContrEst = MyBase.Columns("ImpContrEst")

            Me.dcRedImpSostCPB = MyBase.Columns("RedImpSostCPB")

            Me.dcImpSostCPB = MyBase.Columns("ImpSostCPB")

            Me.dcRedEffettCPB = MyBase.Columns("RedEffettCPB")

            Me.dcSogliaCPB = MyBase.Columns("SogliaCPB")

            Me.dcMaggAccCPB = MyBase.Columns("MaggAccCPB")

            Me.dcRedEffettCPB_Ires = MyBase.Columns("RedEffettCPB_Ires")

            Me.dcRedImp_Ires = MyBase.Columns("RedImp_Ires")

            Me.dcRedMin = MyBase.Columns("RedMin")

            Me.dcRedMin_Ires = MyBase.Columns("RedMin_Ires")

            Me.dcPercTit = MyBase.Columns("PercTit")

            Me.dcTotQuoImp = MyBase.Columns("TotQuoImp")

            Me.dcTotReddEseZFU = MyBase.Columns("TotReddEseZFU")

            Me.dcTotQuoRit = MyBase.Columns("TotQuoRit")

            Me.dcTotQuoCre = MyBase.Columns("TotQuoCre")

            Me.dcUtiCreLim = MyBase.Columns("UtiCreLim")

            Me.dcTotEccImp = MyBase.Columns("TotEccImp")

            Me.dcTotAccVers = MyBase.Columns("TotAccVers")

            Me.dcTotQuoImp_Ires = MyBase.Columns("TotQuoImp_Ires")

            Me.dcTotQuoMin = MyBase.Columns("TotQuoMin")

            Me.dcTotQuoMin_Ires = MyBase.Columns("TotQuoMin_Ires")

            Me.dcTotDiCuiNoUti = MyBase.Columns("TotDiCuiNoUti")

            Me.dcTotACE = MyBase.Columns("TotACE")

            Me.dcTotImpContrEst = MyBase.Columns("TotImpContrEst")

            Me.dcTotQuoRedImpSostCPB = MyBase.Columns("TotQuoRedImpSostCPB")

            Me.dcTotQuoImpSostCPB = MyBase.Columns("TotQuoImpSostCPB")

            Me.dcTotQuoRedEffettCPB = MyBase.Columns("TotQuoRedEffettCPB")

            Me.dcTotQuoSogliaCPB = MyBase.Columns("TotQuoSogliaCPB")

            Me.dcTotQuoMaggAccCPB = MyBase.Columns("TotQuoMaggAccCPB")

            Me.dcTotRedEffettCPB_Ires = MyBase.Columns("TotRedEffettCPB_Ires")

            Me.dcN1_CodAna = MyBase.Columns("N1_CodAna")

            Me.dcN1_DatVarAna = MyBase.Columns("N1_DatVarAna")

            Me.dcN1_OraVarAna = MyBase.Columns("N1_OraVarAna")

            Me.dcN1_DatVarCar = MyBase.Columns("N1_DatVarCar")

            Me.dcN1_OraVarCar = MyBase.Columns("N1_OraVarCar")

            Me.dcN1_CodFis = MyBase.Columns("N1_CodFis")

            Me.dcN1_Cognome = MyBase.Columns("N1_Cognome")

            Me.dcN1_Nome = MyBase.Columns("N1_Nome")

            Me.dcN1_Telefono = MyBase.Columns("N1_Telefono")

            Me.dcN1_CodComN = MyBase.Columns("N1_CodComN")

            Me.dcN1_ComNas = MyBase.Columns("N1_ComNas")

            Me.dcN1_ProNas = MyBase.Columns("N1_ProNas")

            Me.dcN1_DatNas = MyBase.Columns("N1_DatNas")

            Me.dcN1_Sesso = MyBase.Columns("N1_Sesso")

            Me.dcN1_CodComR = MyBase.Columns("N1_CodComR")

            Me.dcN1_ComRes = MyBase.Columns("N1_ComRes")

            Me.dcN1_ProRes = MyBase.Columns("N1_ProRes")

            Me.dcN1_IndRes = MyBase.Columns("N1_IndRes")

            Me.dcN1_CapRes = MyBase.Columns("N1_CapRes")

            Me.dcN1_CodComD = MyBase.Columns("N1_CodComD")

            Me.dcN1_ComDom = MyBase.Columns("N1_ComDom")

            Me.dcN1_ProDom = MyBase.Columns("N1_ProDom")

            Me.dcN1_IndDom = MyBase.Columns("N1_IndDom")

            Me.dcN1_CapDom = MyBase.Columns("N1_CapDom")

            Me.dcN1_Quota = MyBase.Columns("N1_Quota")

            Me.dcN1_QuotaPer = MyBase.Columns("N1_QuotaPer")

            Me.dcN1_GGPer = MyBase.Columns("N1_GGPer")

            Me.dcN1_QuoImp = MyBase.Columns("N1_QuoImp")

            Me.dcN1_ReddEseZFU = MyBase.Columns("N1_ReddEseZFU")

            Me.dcN1_QuoRit = MyBase.Columns("N1_QuoRit")

            Me.dcN1_QuoCre = MyBase.Columns("N1_QuoCre")

            Me.dcN1_UtiCreLim = MyBase.Columns("N1_UtiCreLim")

            Me.dcN1_EccImp = MyBase.Columns("N1_EccImp")

            Me.dcN1_AccVers = MyBase.Columns("N1_AccVers")

            Me.dcN1_QuoImp_Ires = MyBase.Columns("N1_QuoImp_Ires")

            Me.dcN1_QuoMin = MyBase.Columns("N1_QuoMin")

            Me.dcN1_QuoMin_Ires = MyBase.Columns("N1_QuoMin_Ires")

            Me.dcN1_DiCuiNoUti = MyBase.Columns("N1_DiCuiNoUti")

            Me.dcN1_ACE = MyBase.Columns("N1_ACE")

            Me.dcN1_ImpContrEst = MyBase.Columns("N1_ImpContrEst")

            Me.dcN1_QuoRedImpSostCPB = MyBase.Columns("N1_QuoRedImpSostCPB")

            Me.dcN1_QuoImpSostCPB = MyBase.Columns("N1_QuoImpSostCPB")

            Me.dcN1_QuoRedEffettCPB = MyBase.Columns("N1_QuoRedEffettCPB")

            Me.dcN1_QuoSogliaCPB = MyBase.Columns("N1_QuoSogliaCPB")

            Me.dcN1_QuoMaggAccCPB = MyBase.Columns("N1_QuoMaggAccCPB")

            Me.dcN1_RedEffettCPB_Ires = MyBase.Columns("N1_RedEffettCPB_Ires")

            Me.dcN2_CodAna = MyBase.Columns("N2_CodAna")

            Me.dcN2_DatVarAna = MyBase.Columns("N2_DatVarAna")

            Me.dcN2_OraVarAna = MyBase.Columns("N2_OraVarAna")

            Me.dcN2_DatVarCar = MyBase.Columns("N2_DatVarCar")

            Me.dcN2_OraVarCar = MyBase.Columns("N2_OraVarCar")

            Me.dcN2_CodFis = MyBase.Columns("N2_CodFis")

            Me.dcN2_Cognome = MyBase.Columns("N2_Cognome")

            Me.dcN2_Nome = MyBase.Columns("N2_Nome")

            Me.dcN2_Telefono = MyBase.Columns("N2_Telefono")

            Me.dcN2_CodComN = MyBase.Columns("N2_CodComN")

            Me.dcN2_ComNas = MyBase.Columns("N2_ComNas")

            Me.dcN2_ProNas = MyBase.Columns("N2_ProNas")

            Me.dcN2_DatNas = MyBase.Columns("N2_DatNas")

            Me.dcN2_Sesso = MyBase.Columns("N2_Sesso")

            Me.dcN2_CodComR = MyBase.Columns("N2_CodComR")

            Me.dcN2_ComRes = MyBase.Columns("N2_ComRes")

            Me.dcN2_ProRes = MyBase.Columns("N2_ProRes")

            Me.dcN2_IndRes = MyBase.Columns("N2_IndRes")

            Me.dcN2_CapRes = MyBase.Columns("N2_CapRes")

            Me.dcN2_CodComD = MyBase.Columns("N2_CodComD")

            Me.dcN2_ComDom = MyBase.Columns("N2_ComDom")

            Me.dcN2_ProDom = MyBase.Columns("N2_ProDom")

            Me.dcN2_IndDom = MyBase.Columns("N2_IndDom")

            Me.dcN2_CapDom = MyBase.Columns("N2_CapDom")

            Me.dcN2_Quota = MyBase.Columns("N2_Quota")

            Me.dcN2_QuotaPer = MyBase.Columns("N2_QuotaPer")

            Me.dcN2_GGPer = MyBase.Columns("N2_GGPer")

            Me.dcN2_QuoImp = MyBase.Columns("N2_QuoImp")

            Me.dcN2_ReddEseZFU = MyBase.Columns("N2_ReddEseZFU")

            Me.dcN2_QuoRit = MyBase.Columns("N2_QuoRit")

            Me.dcN2_QuoCre = MyBase.Columns("N2_QuoCre")

            Me.dcN2_UtiCreLim = MyBase.Columns("N2_UtiCreLim")

            Me.dcN2_EccImp = MyBase.Columns("N2_EccImp")

            Me.dcN2_AccVers = MyBase.Columns("N2_AccVers")

            Me.dcN2_QuoImp_Ires = MyBase.Columns("N2_QuoImp_Ires")

            Me.dcN2_QuoMin = MyBase.Columns("N2_QuoMin")

            Me.dcN2_QuoMin_Ires = MyBase.Columns("N2_QuoMin_Ires")

            Me.dcN2_DiCuiNoUti = MyBase.Columns("N2_DiCuiNoUti")

            Me.dcN2_ACE = MyBase.Columns("N2_ACE")

            Me.dcN2_ImpContrEst = MyBase.Columns("N2_ImpContrEst")

            Me.dcN2_QuoRedImpSostCPB = MyBase.Columns("N2_QuoRedImpSostCPB")

            Me.dcN2_QuoImpSostCPB = MyBase.Columns("N2_QuoImpSostCPB")

            Me.dcN2_QuoRedEffettCPB = MyBase.Columns("N2_QuoRedEffettCPB")

            Me.dcN2_QuoSogliaCPB = MyBase.Columns("N2_QuoSogliaCPB")

            Me.dcN2_QuoMaggAccCPB = MyBase.Columns("N2_QuoMaggAccCPB")

            Me.dcN2_RedEffettCPB_Ires = MyBase.Columns("N2_RedEffettCPB_Ires")

            Me.dcN3_CodAna = MyBase.Columns("N3_CodAna")

            Me.dcN3_DatVarAna = MyBase.Columns("N3_DatVarAna")

            Me.dcN3_OraVarAna = MyBase.Columns("N3_OraVarAna")

            Me.dcN3_DatVarCar = MyBase.Columns("N3_DatVarCar")

            Me.dcN3_OraVarCar = MyBase.Columns("N3_OraVarCar")

            Me.dcN3_CodFis = MyBase.Columns("N3_CodFis")

            Me.dcN3_Cognome = MyBase.Columns("N3_Cognome")

            Me.dcN3_Nome = MyBase.Columns("N3_Nome")

            Me.dcN3_Telefono = MyBase.Columns("N3_Telefono")

            Me.dcN3_CodComN = MyBase.Columns("N3_CodComN")

            Me.dcN3_ComNas = MyBase.Columns("N3_ComNas")

            Me.dcN3_ProNas = MyBase.Columns("N3_ProNas")

            Me.dcN3_DatNas = MyBase.Columns("N3_DatNas")

            Me.dcN3_Sesso = MyBase.Columns("N3_Sesso")

            Me.dcN3_CodComR = MyBase.Columns("N3_CodComR")

            Me.dcN3_ComRes = MyBase.Columns("N3_ComRes")

            Me.dcN3_ProRes = MyBase.Columns("N3_ProRes")

            Me.dcN3_IndRes = MyBase.Columns("N3_IndRes")

            Me.dcN3_CapRes = MyBase.Columns("N3_CapRes")

            Me.dcN3_CodComD = MyBase.Columns("N3_CodComD")

            Me.dcN3_ComDom = MyBase.Columns("N3_ComDom")

            Me.dcN3_ProDom = MyBase.Columns("N3_ProDom")

            Me.dcN3_IndDom = MyBase.Columns("N3_IndDom")

            Me.dcN3_CapDom = MyBase.Columns("N3_CapDom")

            Me.dcN3_Quota = MyBase.Columns("N3_Quota")

            Me.dcN3_QuotaPer = MyBase.Columns("N3_QuotaPer")

            Me.dcN3_GGPer = MyBase.Columns("N3_GGPer")

            Me.dcN3_QuoImp = MyBase.Columns("N3_QuoImp")

            Me.dcN3_ReddEseZFU = MyBase.Columns("N3_ReddEseZFU")

            Me.dcN3_QuoRit = MyBase.Columns("N3_QuoRit")

            Me.dcN3_QuoCre = MyBase.Columns("N3_QuoCre")

            Me.dcN3_UtiCreLim = MyBase.Columns("N3_UtiCreLim")

            Me.dcN3_EccImp = MyBase.Columns("N3_EccImp")

            Me.dcN3_AccVers = MyBase.Columns("N3_AccVers")

            Me.dcN3_QuoImp_Ires = MyBase.Columns("N3_QuoImp_Ires")

            Me.dcN3_QuoMin = MyBase.Columns("N3_QuoMin")

            Me.dcN3_QuoMin_Ires = MyBase.Columns("N3_QuoMin_Ires")

            Me.dcN3_DiCuiNoUti = MyBase.Columns("N3_DiCuiNoUti")

            Me.dcN3_ACE = MyBase.Columns("N3_ACE")

            Me.dcN3_ImpContrEst = MyBase.Columns("N3_ImpContrEst")

            Me.dcN3_QuoRedImpSostCPB = MyBase.Columns("N3_QuoRedImpSostCPB")

            Me.dcN3_QuoImpSostCPB = MyBase.Columns("N3_QuoImpSostCPB")

            Me.dcN3_QuoRedEffettCPB = MyBase.Columns("N3_QuoRedEffettCPB")

            Me.dcN3_QuoSogliaCPB = MyBase.Columns("N3_QuoSogliaCPB")

            Me.dcN3_QuoMaggAccCPB = MyBase.Columns("N3_QuoMaggAccCPB")

            Me.dcN3_RedEffettCPB_Ires = MyBase.Columns("N3_RedEffettCPB_Ires")

            Me.dcN4_CodAna = MyBase.Columns("N4_CodAna")

            Me.dcN4_DatVarAna = MyBase.Columns("N4_DatVarAna")

            Me.dcN4_OraVarAna = MyBase.Columns("N4_OraVarAna")

            Me.dcN4_DatVarCar = MyBase.Columns("N4_DatVarCar")

            Me.dcN4_OraVarCar = MyBase.Columns("N4_OraVarCar")

            Me.dcN4_CodFis = MyBase.Columns("N4_CodFis")

            Me.dcN4_Cognome = MyBase.Columns("N4_Cognome")

            Me.dcN4_Nome = MyBase.Columns("N4_Nome")

            Me.dcN4_Telefono = MyBase.Columns("N4_Telefono")

            Me.dcN4_CodComN = MyBase.Columns("N4_CodComN")

            Me.dcN4_ComNas = MyBase.Columns("N4_ComNas")

            Me.dcN4_ProNas = MyBase.Columns("N4_ProNas")

            Me.dcN4_DatNas = MyBase.Columns("N4_DatNas")

            Me.dcN4_Sesso = MyBase.Columns("N4_Sesso")

            Me.dcN4_CodComR = MyBase.Columns("N4_CodComR")

            Me.dcN4_ComRes = MyBase.Columns("N4_ComRes")

            Me.dcN4_ProRes = MyBase.Columns("N4_ProRes")

            Me.dcN4_IndRes = MyBase.Columns("N4_IndRes")

            Me.dcN4_CapRes = MyBase.Columns("N4_CapRes")

            Me.dcN4_CodComD = MyBase.Columns("N4_CodComD")

            Me.dcN4_ComDom = MyBase.Columns("N4_ComDom")

            Me.dcN4_ProDom = MyBase.Columns("N4_ProDom")

            Me.dcN4_IndDom = MyBase.Columns("N4_IndDom")

            Me.dcN4_CapDom = MyBase.Columns("N4_CapDom")

            Me.dcN4_Quota = MyBase.Columns("N4_Quota")

            Me.dcN4_QuotaPer = MyBase.Columns("N4_QuotaPer")

            Me.dcN4_GGPer = MyBase.Columns("N4_GGPer")

            Me.dcN4_QuoImp = MyBase.Columns("N4_QuoImp")

            Me.dcN4_ReddEseZFU = MyBase.Columns("N4_ReddEseZFU")

            Me.dcN4_QuoRit = MyBase.Columns("N4_QuoRit")

            Me.dcN4_QuoCre = MyBase.Columns("N4_QuoCre")

            Me.dcN4_UtiCreLim = MyBase.Columns("N4_UtiCreLim")

            Me.dcN4_EccImp = MyBase.Columns("N4_EccImp")

            Me.dcN4_AccVers = MyBase.Columns("N4_AccVers")

            Me.dcN4_QuoImp_Ires = MyBase.Columns("N4_QuoImp_Ires")

            Me.dcN4_QuoMin = MyBase.Columns("N4_QuoMin")

            Me.dcN4_QuoMin_Ires = MyBase.Columns("N4_QuoMin_Ires")

            Me.dcN4_DiCuiNoUti = MyBase.Columns("N4_DiCuiNoUti")

            Me.dcN4_ACE = MyBase.Columns("N4_ACE")

            Me.dcN4_ImpContrEst = MyBase.Columns("N4_ImpContrEst")

            Me.dcN4_QuoRedImpSostCPB = MyBase.Columns("N4_QuoRedImpSostCPB")

            Me.dcN4_QuoImpSostCPB = MyBase.Columns("N4_QuoImpSostCPB")

            Me.dcN4_QuoRedEffettCPB = MyBase.Columns("N4_QuoRedEffettCPB")

            Me.dcN4_QuoSogliaCPB = MyBase.Columns("N4_QuoSogliaCPB")

            Me.dcN4_QuoMaggAccCPB = MyBase.Columns("N4_QuoMaggAccCPB")

            Me.dcN4_RedEffettCPB_Ires = MyBase.Columns("N4_RedEffettCPB_Ires")

            Me.dcN5_CodAna = MyBase.Columns("N5_CodAna")

            Me.dcN5_DatVarAna = MyBase.Columns("N5_DatVarAna")

            Me.dcN5_OraVarAna = MyBase.Columns("N5_OraVarAna")

            Me.dcN5_DatVarCar = MyBase.Columns("N5_DatVarCar")

            Me.dcN5_OraVarCar = MyBase.Columns("N5_OraVarCar")

            Me.dcN5_CodFis = MyBase.Columns("N5_CodFis")

            Me.dcN5_Cognome = MyBase.Columns("N5_Cognome")

            Me.dcN5_Nome = MyBase.Columns("N5_Nome")

            Me.dcN5_Telefono = MyBase.Columns("N5_Telefono")

            Me.dcN5_CodComN = MyBase.Columns("N5_CodComN")

            Me.dcN5_ComNas = MyBase.Columns("N5_ComNas")

            Me.dcN5_ProNas = MyBase.Columns("N5_ProNas")

            Me.dcN5_DatNas = MyBase.Columns("N5_DatNas")

            Me.dcN5_Sesso = MyBase.Columns("N5_Sesso")

            Me.dcN5_CodComR = MyBase.Columns("N5_CodComR")

            Me.dcN5_ComRes = MyBase.Columns("N5_ComRes")

            Me.dcN5_ProRes = MyBase.Columns("N5_ProRes")

            Me.dcN5_IndRes = MyBase.Columns("N5_IndRes")

            Me.dcN5_CapRes = MyBase.Columns("N5_CapRes")

            Me.dcN5_CodComD = MyBase.Columns("N5_CodComD")

            Me.dcN5_ComDom = MyBase.Columns("N5_ComDom")

            Me.dcN5_ProDom = MyBase.Columns("N5_ProDom")

            Me.dcN5_IndDom = MyBase.Columns("N5_IndDom")

            Me.dcN5_CapDom = MyBase.Columns("N5_CapDom")

            Me.dcN5_Quota = MyBase.Columns("N5_Quota")

            Me.dcN5_QuotaPer = MyBase.Columns("N5_QuotaPer")

            Me.dcN5_GGPer = MyBase.Columns("N5_GGPer")

            Me.dcN5_QuoImp = MyBase.Columns("N5_QuoImp")

            Me.dcN5_ReddEseZFU = MyBase.Columns("N5_ReddEseZFU")

            Me.dcN5_QuoRit = MyBase.Columns("N5_QuoRit")

            Me.dcN5_QuoCre = MyBase.Columns("N5_QuoCre")

            Me.dcN5_UtiCreLim = MyBase.Columns("N5_UtiCreLim")

            Me.dcN5_EccImp = MyBase.Columns("N5_EccImp")

            Me.dcN5_AccVers = MyBase.Columns("N5_AccVers")

            Me.dcN5_QuoImp_Ires = MyBase.Columns("N5_QuoImp_Ires")

            Me.dcN5_QuoMin = MyBase.Columns("N5_QuoMin")

            Me.dcN5_QuoMin_Ires = MyBase.Columns("N5_QuoMin_Ires")

            Me.dcN5_DiCuiNoUti = MyBase.Columns("N5_DiCuiNoUti")

            Me.dcN5_ACE = MyBase.Columns("N5_ACE")

            Me.dcN5_ImpContrEst = MyBase.Columns("N5_ImpContrEst")

            Me.dcN5_QuoRedImpSostCPB = MyBase.Columns("N5_QuoRedImpSostCPB")

            Me.dcN5_QuoImpSostCPB = MyBase.Columns("N5_QuoImpSostCPB")

            Me.dcN5_QuoRedEffettCPB = MyBase.Columns("N5_QuoRedEffettCPB")

            Me.dcN5_QuoSogliaCPB = MyBase.Columns("N5_QuoSogliaCPB")

            Me.dcN5_QuoMaggAccCPB = MyBase.Columns("N5_QuoMaggAccCPB")

            Me.dcN5_RedEffettCPB_Ires = MyBase.Columns("N5_RedEffettCPB_Ires")

            Me.dcN6_CodAna = MyBase.Columns("N6_CodAna")

            Me.dcN6_DatVarAna = MyBase.Columns("N6_DatVarAna")

            Me.dcN6_OraVarAna = MyBase.Columns("N6_OraVarAna")

            Me.dcN6_DatVarCar = MyBase.Columns("N6_DatVarCar")

            Me.dcN6_OraVarCar = MyBase.Columns("N6_OraVarCar")

            Me.dcN6_CodFis = MyBase.Columns("N6_CodFis")

            Me.dcN6_Cognome = MyBase.Columns("N6_Cognome")

            Me.dcN6_Nome = MyBase.Columns("N6_Nome")

            Me.dcN6_Telefono = MyBase.Columns("N6_Telefono")

            Me.dcN6_CodComN = MyBase.Columns("N6_CodComN")

            Me.dcN6_ComNas = MyBase.Columns("N6_ComNas")

            Me.dcN6_ProNas = MyBase.Columns("N6_ProNas")

            Me.dcN6_DatNas = MyBase.Columns("N6_DatNas")

            Me.dcN6_Sesso = MyBase.Columns("N6_Sesso")

            Me.dcN6_CodComR = MyBase.Columns("N6_CodComR")

            Me.dcN6_ComRes = MyBase.Columns("N6_ComRes")

            Me.dcN6_ProRes = MyBase.Columns("N6_ProRes")

            Me.dcN6_IndRes = MyBase.Columns("N6_IndRes")

            Me.dcN6_CapRes = MyBase.Columns("N6_CapRes")

            Me.dcN6_CodComD = MyBase.Columns("N6_CodComD")

            Me.dcN6_ComDom = MyBase.Columns("N6_ComDom")

            Me.dcN6_ProDom = MyBase.Columns("N6_ProDom")

            Me.dcN6_IndDom = MyBase.Columns("N6_IndDom")

            Me.dcN6_CapDom = MyBase.Columns("N6_CapDom")

            Me.dcN6_Quota = MyBase.Columns("N6_Quota")

            Me.dcN6_QuotaPer = MyBase.Columns("N6_QuotaPer")

            Me.dcN6_GGPer = MyBase.Columns("N6_GGPer")

            Me.dcN6_QuoImp = MyBase.Columns("N6_QuoImp")

            Me.dcN6_ReddEseZFU = MyBase.Columns("N6_ReddEseZFU")

            Me.dcN6_QuoRit = MyBase.Columns("N6_QuoRit")

            Me.dcN6_QuoCre = MyBase.Columns("N6_QuoCre")

            Me.dcN6_UtiCreLim = MyBase.Columns("N6_UtiCreLim")

            Me.dcN6_EccImp = MyBase.Columns("N6_EccImp")

            Me.dcN6_AccVers = MyBase.Columns("N6_AccVers")

            Me.dcN6_QuoImp_Ires = MyBase.Columns("N6_QuoImp_Ires")

            Me.dcN6_QuoMin = MyBase.Columns("N6_QuoMin")

            Me.dcN6_QuoMin_Ires = MyBase.Columns("N6_QuoMin_Ires")

            Me.dcN6_DiCuiNoUti = MyBase.Columns("N6_DiCuiNoUti")

            Me.dcN6_ACE = MyBase.Columns("N6_ACE")

            Me.dcN6_ImpContrEst = MyBase.Columns("N6_ImpContrEst")

            Me.dcN6_QuoRedImpSostCPB = MyBase.Columns("N6_QuoRedImpSostCPB")

            Me.dcN6_QuoImpSostCPB = MyBase.Columns("N6_QuoImpSostCPB")

            Me.dcN6_QuoRedEffettCPB = MyBase.Columns("N6_QuoRedEffettCPB")

            Me.dcN6_QuoSogliaCPB = MyBase.Columns("N6_QuoSogliaCPB")

            Me.dcN6_QuoMaggAccCPB = MyBase.Columns("N6_QuoMaggAccCPB")

            Me.dcN6_RedEffettCPB_Ires = MyBase.Columns("N6_RedEffettCPB_Ires")

            Me.dcPerPart = MyBase.Columns("PerPart")

            Me.dcACE = MyBase.Columns("ACE")

            Me.dcReddEseZFU = MyBase.Columns("ReddEseZFU")

            Me.dcReddAgeZES = MyBase.Columns("ReddAgeZES")

            Me.dcTotReddAgeZES = MyBase.Columns("TotReddAgeZES")

            Me.dcN1_ReddAgeZES = MyBase.Columns("N1_ReddAgeZES")

            Me.dcN2_ReddAgeZES = MyBase.Columns("N2_ReddAgeZES")

            Me.dcN3_ReddAgeZES = MyBase.Columns("N3_ReddAgeZES")

            Me.dcN4_ReddAgeZES = MyBase.Columns("N4_ReddAgeZES")

            Me.dcN5_ReddAgeZES = MyBase.Columns("N5_ReddAgeZES")

            Me.dcN6_ReddAgeZES = MyBase.Columns("N6_ReddAgeZES")

            Me.dcCredACEInn = MyBase.Columns("CredACEInn")

            Me.dcTotCredACEInn = MyBase.Columns("TotCredACEInn")

            Me.dcN1_CredACEInn = MyBase.Columns("N1_CredACEInn")

            Me.dcN2_CredACEInn = MyBase.Columns("N2_CredACEInn")

            Me.dcN3_CredACEInn = MyBase.Columns("N3_CredACEInn")

            Me.dcN4_CredACEInn = MyBase.Columns("N4_CredACEInn")

            Me.dcN5_CredACEInn = MyBase.Columns("N5_CredACEInn")

            Me.dcN6_CredACEInn = MyBase.Columns("N6_CredACEInn")

            Me.dcRecAgeZES = MyBase.Columns("RecAgeZES")

            Me.dcTotRecAgeZES = MyBase.Columns("TotRecAgeZES")

            Me.dcN1_RecAgeZES = MyBase.Columns("N1_RecAgeZES")

            Me.dcN2_RecAgeZES = MyBase.Columns("N2_RecAgeZES")

            Me.dcN3_RecAgeZES = MyBase.Columns("N3_RecAgeZES")

            Me.dcN4_RecAgeZES = MyBase.Columns("N4_RecAgeZES")

            Me.dcN5_RecAgeZES = MyBase.Columns("N5_RecAgeZES")

            Me.dcN6_RecAgeZES = MyBase.Columns("N6_RecAgeZES")

            Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")

            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")

            Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")

        End Sub

    End Class

End Class
