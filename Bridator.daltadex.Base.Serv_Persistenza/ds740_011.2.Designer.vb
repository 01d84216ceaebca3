Option Strict Off
Option Explicit On


Partial Public Class ds740_011
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_011DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable
        
        Private Sub InitClass()
            Me.dcFLAG = New System.Data.DataColumn("FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcFLAG.MaxLength = 1
            Me.Columns.Add(Me.dcFLAG)
            Me.dcDatVar = New System.Data.DataColumn("DatVar", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVar.MaxLength = 6
            Me.Columns.Add(Me.dcDatVar)
            Me.dcOraVar = New System.Data.DataColumn("OraVar", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            Me.Columns.Add(Me.dcOraVar)
            Me.dcFlagEdit = New System.Data.DataColumn("FlagEdit", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            Me.Columns.Add(Me.dcFlagEdit)
            Me.dcChiavePadre = New System.Data.DataColumn("ChiavePadre", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadre.MaxLength = 4
            Me.dcChiavePadre.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcChiavePadre)
            Me.dcChiaveCustom = New System.Data.DataColumn("ChiaveCustom", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcChiaveCustom)
            Me.dcChiaveMov = New System.Data.DataColumn("ChiaveMov", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveMov.MaxLength = 4
            Me.dcChiaveMov.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcChiaveMov)
            Me.dcCodice = New System.Data.DataColumn("Codice", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCodice.MaxLength = 5
            Me.dcCodice.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcCodice)
            Me.dcFlagQuadro = New System.Data.DataColumn("FlagQuadro", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcFlagQuadro.MaxLength = 1
            Me.dcFlagQuadro.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcFlagQuadro)
            Me.dcFlag_PF = New System.Data.DataColumn("Flag_PF", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcFlag_PF.MaxLength = 1
            Me.dcFlag_PF.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcFlag_PF)
            Me.dcCodRigo = New System.Data.DataColumn("CodRigo", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCodRigo.MaxLength = 3
            Me.dcCodRigo.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcCodRigo)
            Me.dcFlag_CU = New System.Data.DataColumn("Flag_CU", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcFlag_CU.MaxLength = 1
            Me.dcFlag_CU.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcFlag_CU)
            Me.dcAnnoRif = New System.Data.DataColumn("AnnoRif", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcAnnoRif.MaxLength = 4
            Me.dcAnnoRif.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcAnnoRif)
            Me.dcProvenienza = New System.Data.DataColumn("Provenienza", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcProvenienza)
            Me.dcProCodFis = New System.Data.DataColumn("ProCodFis", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcProCodFis.MaxLength = 11
            Me.Columns.Add(Me.dcProCodFis)
            Me.dcProStato = New System.Data.DataColumn("ProStato", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcProStato)
            Me.dcImpAggDocTotD = New System.Data.DataColumn("ImpAggDocTotD", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcImpAggDocTotD)
            Me.dcImpOnAccTotD = New System.Data.DataColumn("ImpOnAccTotD", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcImpOnAccTotD)
            Me.dcImpIntDetTotD = New System.Data.DataColumn("ImpIntDetTotD", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcImpIntDetTotD)
            Me.dcImpComplSpTotD = New System.Data.DataColumn("ImpComplSpTotD", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcImpComplSpTotD)
            Me.dcImpComplSpTotDedD = New System.Data.DataColumn("ImpComplSpTotDedD", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcImpComplSpTotDedD)
            Me.dcNoDataDoc = New System.Data.DataColumn("NoDataDoc", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcNoDataDoc.MaxLength = 1
            Me.Columns.Add(Me.dcNoDataDoc)
            Me.dcP4_Rata = New System.Data.DataColumn("P4_Rata", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcP4_Rata)
            Me.dcP_Rimborso = New System.Data.DataColumn("P_Rimborso", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcP_Rimborso)
            Me.dcP5_Rata = New System.Data.DataColumn("P5_Rata", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcP5_Rata)
            Me.dcP6_Rata = New System.Data.DataColumn("P6_Rata", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcP6_Rata)
            Me.dcP7CalcTotInt = New System.Data.DataColumn("P7CalcTotInt", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcP7CalcTotInt)
            Me.dcP7CalcMutuo = New System.Data.DataColumn("P7CalcMutuo", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcP7CalcMutuo)
            Me.dcP_ImmoNoAbPri = New System.Data.DataColumn("P_ImmoNoAbPri", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcP_ImmoNoAbPri.MaxLength = 1
            Me.Columns.Add(Me.dcP_ImmoNoAbPri)
            Me.dcP7CostoAcqImmo = New System.Data.DataColumn("P7CostoAcqImmo", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcP7CostoAcqImmo)
            Me.dcP7CapitaleMutuo = New System.Data.DataColumn("P7CapitaleMutuo", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcP7CapitaleMutuo)
            Me.dcP7Residua = New System.Data.DataColumn("P7Residua", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcP7Residua)
            Me.dcP7CapNewMutuo = New System.Data.DataColumn("P7CapNewMutuo", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcP7CapNewMutuo)
            Me.dcP8CalcTotInt = New System.Data.DataColumn("P8CalcTotInt", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcP8CalcTotInt)
            Me.dcP8NoAbPrinc = New System.Data.DataColumn("P8NoAbPrinc", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcP8NoAbPrinc.MaxLength = 1
            Me.Columns.Add(Me.dcP8NoAbPrinc)
            Me.dcP8CostoAcqImmo = New System.Data.DataColumn("P8CostoAcqImmo", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcP8CostoAcqImmo)
            Me.dcP8CapitaleMutuo = New System.Data.DataColumn("P8CapitaleMutuo", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcP8CapitaleMutuo)
            Me.dcP8MutuoContr = New System.Data.DataColumn("P8MutuoContr", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcP8MutuoContr)
            Me.dcP8Dic = New System.Data.DataColumn("P8Dic", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcP8Dic)
            Me.dcP8Spe = New System.Data.DataColumn("P8Spe", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcP8Spe)
            Me.dcP9P10_CapMuto = New System.Data.DataColumn("P9P10_CapMuto", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcP9P10_CapMuto)
            Me.dcP9P10_SpAnniPrec = New System.Data.DataColumn("P9P10_SpAnniPrec", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcP9P10_SpAnniPrec)
            Me.dcP9P10_SpRistr = New System.Data.DataColumn("P9P10_SpRistr", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcP9P10_SpRistr)
            Me.dcP10Residua = New System.Data.DataColumn("P10Residua", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcP10Residua)
            Me.dcP10CapNewMutuo = New System.Data.DataColumn("P10CapNewMutuo", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcP10CapNewMutuo)
            Me.dcP12_CodFisFiglio = New System.Data.DataColumn("P12_CodFisFiglio", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcP12_CodFisFiglio.MaxLength = 16
            Me.Columns.Add(Me.dcP12_CodFisFiglio)
            Me.dcP16CodFisPrat = New System.Data.DataColumn("P16CodFisPrat", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcP16CodFisPrat.MaxLength = 16
            Me.Columns.Add(Me.dcP16CodFisPrat)
            Me.dcP16DatNas = New System.Data.DataColumn("P16DatNas", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcP16DatNas.MaxLength = 8
            Me.Columns.Add(Me.dcP16DatNas)
            Me.dcP18NumFiglio = New System.Data.DataColumn("P18NumFiglio", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcP18NumFiglio)
            Me.dcP_Bar50 = New System.Data.DataColumn("P_Bar50", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcP_Bar50.MaxLength = 1
            Me.Columns.Add(Me.dcP_Bar50)
            Me.dcP81Bar = New System.Data.DataColumn("P81Bar", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcP81Bar.MaxLength = 1
            Me.Columns.Add(Me.dcP81Bar)
            Me.dcVersCostiFonda = New System.Data.DataColumn("VersCostiFonda", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVersCostiFonda.MaxLength = 1
            Me.Columns.Add(Me.dcVersCostiFonda)
            Me.dcP33_CodFisFiglio = New System.Data.DataColumn("P33_CodFisFiglio", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcP33_CodFisFiglio.MaxLength = 16
            Me.Columns.Add(Me.dcP33_CodFisFiglio)
            Me.dcP33_DatNasFiglio = New System.Data.DataColumn("P33_DatNasFiglio", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcP33_DatNasFiglio.MaxLength = 8
            Me.Columns.Add(Me.dcP33_DatNasFiglio)
            Me.dcP14_DataLeasing = New System.Data.DataColumn("P14_DataLeasing", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcP14_DataLeasing.MaxLength = 8
            Me.Columns.Add(Me.dcP14_DataLeasing)
            Me.dcP14_NumAnno = New System.Data.DataColumn("P14_NumAnno", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcP14_NumAnno)
            Me.dcP14_Prezzo = New System.Data.DataColumn("P14_Prezzo", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcP14_Prezzo)
            Me.dcP22_CodFis = New System.Data.DataColumn("P22_CodFis", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcP22_CodFis.MaxLength = 16
            Me.Columns.Add(Me.dcP22_CodFis)
            Me.dcP23_CalcLav = New System.Data.DataColumn("P23_CalcLav", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcP23_CalcLav)
            Me.dcP23_TotContrVers = New System.Data.DataColumn("P23_TotContrVers", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcP23_TotContrVers)
            Me.dcP23_CalcContrLav = New System.Data.DataColumn("P23_CalcContrLav", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcP23_CalcContrLav)
            Me.dcP23_ContrLav = New System.Data.DataColumn("P23_ContrLav", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcP23_ContrLav)
            Me.dcP24_IstRelDest = New System.Data.DataColumn("P24_IstRelDest", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcP24_IstRelDest)
            Me.dcP26Cod_1 = New System.Data.DataColumn("P26Cod_1", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcP26Cod_1)
            Me.dcP32_DatStip = New System.Data.DataColumn("P32_DatStip", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcP32_DatStip.MaxLength = 8
            Me.Columns.Add(Me.dcP32_DatStip)
            Me.dcP32_Int = New System.Data.DataColumn("P32_Int", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcP32_Int)
            Me.dcP32_IntCalc = New System.Data.DataColumn("P32_IntCalc", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcP32_IntCalc)
            Me.dcP33_SommeRest = New System.Data.DataColumn("P33_SommeRest", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcP33_SommeRest)
            Me.dcP34_ParIva = New System.Data.DataColumn("P34_ParIva", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcP34_ParIva.MaxLength = 11
            Me.Columns.Add(Me.dcP34_ParIva)
            Me.dcP36_DedRic = New System.Data.DataColumn("P36_DedRic", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcP36_DedRic)
            Me.dcP_Anno = New System.Data.DataColumn("P_Anno", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcP_Anno.MaxLength = 4
            Me.Columns.Add(Me.dcP_Anno)
            Me.dcP_Periodo = New System.Data.DataColumn("P_Periodo", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcP_Periodo)
            Me.dcP_CodFisCom = New System.Data.DataColumn("P_CodFisCom", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcP_CodFisCom.MaxLength = 16
            Me.Columns.Add(Me.dcP_CodFisCom)
            Me.dcP_Tipo = New System.Data.DataColumn("P_Tipo", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcP_Tipo)
            Me.dcP_CasiPar = New System.Data.DataColumn("P_CasiPar", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcP_CasiPar)
            Me.dcP_MaggSisma = New System.Data.DataColumn("P_MaggSisma", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcP_MaggSisma.MaxLength = 1
            Me.Columns.Add(Me.dcP_MaggSisma)
            Me.dcP_Rata = New System.Data.DataColumn("P_Rata", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcP_Rata)
            Me.dcP_CalcSpese = New System.Data.DataColumn("P_CalcSpese", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcP_CalcSpese)
            Me.dcP_TotSpeseC9 = New System.Data.DataColumn("P_TotSpeseC9", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcP_TotSpeseC9)
            Me.dcPIII_DatVendDonaz = New System.Data.DataColumn("PIII_DatVendDonaz", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcPIII_DatVendDonaz.MaxLength = 8
            Me.Columns.Add(Me.dcPIII_DatVendDonaz)
            Me.dcP_EscludiIIIB = New System.Data.DataColumn("P_EscludiIIIB", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcP_EscludiIIIB.MaxLength = 1
            Me.Columns.Add(Me.dcP_EscludiIIIB)
            Me.dcPIII_IdImmobile = New System.Data.DataColumn("PIII_IdImmobile", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPIII_IdImmobile)
            Me.dcPIII_Condominio = New System.Data.DataColumn("PIII_Condominio", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcPIII_Condominio.MaxLength = 1
            Me.Columns.Add(Me.dcPIII_Condominio)
            Me.dcPIII_CodCom = New System.Data.DataColumn("PIII_CodCom", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcPIII_CodCom.MaxLength = 4
            Me.Columns.Add(Me.dcPIII_CodCom)
            Me.dcPIII_FlagLoc = New System.Data.DataColumn("PIII_FlagLoc", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcPIII_FlagLoc.MaxLength = 1
            Me.Columns.Add(Me.dcPIII_FlagLoc)
            Me.dcPIII_Comune = New System.Data.DataColumn("PIII_Comune", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcPIII_Comune.MaxLength = 35
            Me.Columns.Add(Me.dcPIII_Comune)
            Me.dcPIII_TerUrb = New System.Data.DataColumn("PIII_TerUrb", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPIII_TerUrb)
            Me.dcPIII_UrbCom = New System.Data.DataColumn("PIII_UrbCom", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcPIII_UrbCom.MaxLength = 3
            Me.Columns.Add(Me.dcPIII_UrbCom)
            Me.dcPIII_Foglio = New System.Data.DataColumn("PIII_Foglio", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcPIII_Foglio.MaxLength = 5
            Me.Columns.Add(Me.dcPIII_Foglio)
            Me.dcPIII_PartC1 = New System.Data.DataColumn("PIII_PartC1", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcPIII_PartC1.MaxLength = 5
            Me.Columns.Add(Me.dcPIII_PartC1)
            Me.dcPIII_PartC2 = New System.Data.DataColumn("PIII_PartC2", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcPIII_PartC2.MaxLength = 4
            Me.Columns.Add(Me.dcPIII_PartC2)
            Me.dcPIII_SubAlt = New System.Data.DataColumn("PIII_SubAlt", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcPIII_SubAlt.MaxLength = 4
            Me.Columns.Add(Me.dcPIII_SubAlt)
            Me.dcPIII_AltriCondominio = New System.Data.DataColumn("PIII_AltriCondominio", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcPIII_AltriCondominio.MaxLength = 1
            Me.Columns.Add(Me.dcPIII_AltriCondominio)
            Me.dcPIII_ConData = New System.Data.DataColumn("PIII_ConData", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcPIII_ConData.MaxLength = 8
            Me.Columns.Add(Me.dcPIII_ConData)
            Me.dcPIII_ConSerie = New System.Data.DataColumn("PIII_ConSerie", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPIII_ConSerie)
            Me.dcPIII_ConNum = New System.Data.DataColumn("PIII_ConNum", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcPIII_ConNum.MaxLength = 6
            Me.Columns.Add(Me.dcPIII_ConNum)
            Me.dcPIII_ConSottoNum = New System.Data.DataColumn("PIII_ConSottoNum", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcPIII_ConSottoNum.MaxLength = 3
            Me.Columns.Add(Me.dcPIII_ConSottoNum)
            Me.dcPIII_ConCodComUff = New System.Data.DataColumn("PIII_ConCodComUff", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcPIII_ConCodComUff.MaxLength = 4
            Me.Columns.Add(Me.dcPIII_ConCodComUff)
            Me.dcPIII_ConDesUff = New System.Data.DataColumn("PIII_ConDesUff", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcPIII_ConDesUff.MaxLength = 28
            Me.Columns.Add(Me.dcPIII_ConDesUff)
            Me.dcPIII_AccData = New System.Data.DataColumn("PIII_AccData", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcPIII_AccData.MaxLength = 8
            Me.Columns.Add(Me.dcPIII_AccData)
            Me.dcPIII_AccNum = New System.Data.DataColumn("PIII_AccNum", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcPIII_AccNum.MaxLength = 9
            Me.Columns.Add(Me.dcPIII_AccNum)
            Me.dcPIII_AccCodPro = New System.Data.DataColumn("PIII_AccCodPro", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcPIII_AccCodPro.MaxLength = 2
            Me.Columns.Add(Me.dcPIII_AccCodPro)
            Me.dcPIII_AccDesPro = New System.Data.DataColumn("PIII_AccDesPro", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcPIII_AccDesPro.MaxLength = 28
            Me.Columns.Add(Me.dcPIII_AccDesPro)
            Me.dcPIII_AccCodIdContr = New System.Data.DataColumn("PIII_AccCodIdContr", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcPIII_AccCodIdContr.MaxLength = 17
            Me.Columns.Add(Me.dcPIII_AccCodIdContr)
            Me.dcPIIIC_NRata = New System.Data.DataColumn("PIIIC_NRata", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPIIIC_NRata)
            Me.dcP58_Meno35 = New System.Data.DataColumn("P58_Meno35", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcP58_Meno35.MaxLength = 1
            Me.Columns.Add(Me.dcP58_Meno35)
            Me.dcP59_Rata = New System.Data.DataColumn("P59_Rata", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcP59_Rata)
            Me.dcP_Codice = New System.Data.DataColumn("P_Codice", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcP_Codice)
            Me.dcP_AnnoSez4 = New System.Data.DataColumn("P_AnnoSez4", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcP_AnnoSez4.MaxLength = 4
            Me.Columns.Add(Me.dcP_AnnoSez4)
            Me.dcPCasiPar = New System.Data.DataColumn("PCasiPar", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPCasiPar)
            Me.dcPRidRate = New System.Data.DataColumn("PRidRate", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPRidRate)
            Me.dcP_NumRata = New System.Data.DataColumn("P_NumRata", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcP_NumRata)
            Me.dcPIV_MaggSisma = New System.Data.DataColumn("PIV_MaggSisma", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcPIV_MaggSisma.MaxLength = 1
            Me.Columns.Add(Me.dcPIV_MaggSisma)
            Me.dcP71Tipologia = New System.Data.DataColumn("P71Tipologia", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcP71Tipologia)
            Me.dcP71Giorni = New System.Data.DataColumn("P71Giorni", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcP71Giorni)
            Me.dcP71Perc = New System.Data.DataColumn("P71Perc", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcP71Perc)
            Me.dcP71Canone = New System.Data.DataColumn("P71Canone", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcP71Canone)
            Me.dcP72_GG = New System.Data.DataColumn("P72_GG", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcP72_GG)
            Me.dcP72_Ali = New System.Data.DataColumn("P72_Ali", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcP72_Ali)
            Me.dcP80ParIva = New System.Data.DataColumn("P80ParIva", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcP80ParIva.MaxLength = 11
            Me.Columns.Add(Me.dcP80ParIva)
            Me.dcP80CodId = New System.Data.DataColumn("P80CodId", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcP80CodId.MaxLength = 20
            Me.Columns.Add(Me.dcP80CodId)
            Me.dcP80TipoInv = New System.Data.DataColumn("P80TipoInv", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcP80TipoInv)
            Me.dcP80Codice = New System.Data.DataColumn("P80Codice", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcP80Codice)
            Me.dcP82 = New System.Data.DataColumn("P82", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcP82.MaxLength = 1
            Me.Columns.Add(Me.dcP82)
            Me.dcP83Cod_1 = New System.Data.DataColumn("P83Cod_1", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcP83Cod_1)
            Me.dcP1NumFat = New System.Data.DataColumn("P1NumFat", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcP1NumFat)
            Me.dcP1Fattura = New System.Data.DataColumn("P1Fattura", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcP1Fattura)
            Me.dcP1NumMed = New System.Data.DataColumn("P1NumMed", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcP1NumMed)
            Me.dcP1ImpMed = New System.Data.DataColumn("P1ImpMed", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcP1ImpMed)
            Me.dcP2NumDoc = New System.Data.DataColumn("P2NumDoc", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcP2NumDoc)
            Me.dcP3SoggPorta = New System.Data.DataColumn("P3SoggPorta", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcP3SoggPorta.MaxLength = 1
            Me.Columns.Add(Me.dcP3SoggPorta)
            Me.dcP7MutuoAcq = New System.Data.DataColumn("P7MutuoAcq", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcP7MutuoAcq)
            Me.dcP8 = New System.Data.DataColumn("P8", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcP8.MaxLength = 1
            Me.Columns.Add(Me.dcP8)
            Me.dcP10 = New System.Data.DataColumn("P10", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcP10.MaxLength = 1
            Me.Columns.Add(Me.dcP10)
            Me.dcP14 = New System.Data.DataColumn("P14", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcP14.MaxLength = 1
            Me.Columns.Add(Me.dcP14)
            Me.dcP18 = New System.Data.DataColumn("P18", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcP18.MaxLength = 1
            Me.Columns.Add(Me.dcP18)
            Me.dcP38 = New System.Data.DataColumn("P38", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcP38.MaxLength = 1
            Me.Columns.Add(Me.dcP38)
            Me.dcP39Bar = New System.Data.DataColumn("P39Bar", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcP39Bar.MaxLength = 1
            Me.Columns.Add(Me.dcP39Bar)
            Me.dcPA43 = New System.Data.DataColumn("PA43", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcPA43.MaxLength = 1
            Me.Columns.Add(Me.dcPA43)
            Me.dcP25Bar = New System.Data.DataColumn("P25Bar", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcP25Bar.MaxLength = 1
            Me.Columns.Add(Me.dcP25Bar)
            Me.dcP25BarDocumenta = New System.Data.DataColumn("P25BarDocumenta", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcP25BarDocumenta.MaxLength = 1
            Me.Columns.Add(Me.dcP25BarDocumenta)
            Me.dcP41Rist = New System.Data.DataColumn("P41Rist", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcP41Rist.MaxLength = 1
            Me.Columns.Add(Me.dcP41Rist)
            Me.dcP41Anni = New System.Data.DataColumn("P41Anni", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcP41Anni.MaxLength = 1
            Me.Columns.Add(Me.dcP41Anni)
            Me.dcP61Tipo1 = New System.Data.DataColumn("P61Tipo1", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcP61Tipo1.MaxLength = 1
            Me.Columns.Add(Me.dcP61Tipo1)
            Me.dcP61Tipo2 = New System.Data.DataColumn("P61Tipo2", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcP61Tipo2.MaxLength = 1
            Me.Columns.Add(Me.dcP61Tipo2)
            Me.dcP61Tipo3 = New System.Data.DataColumn("P61Tipo3", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcP61Tipo3.MaxLength = 1
            Me.Columns.Add(Me.dcP61Tipo3)
            Me.dcP61Tipo4 = New System.Data.DataColumn("P61Tipo4", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcP61Tipo4.MaxLength = 1
            Me.Columns.Add(Me.dcP61Tipo4)
            Me.dcP61Tipo5 = New System.Data.DataColumn("P61Tipo5", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcP61Tipo5.MaxLength = 1
            Me.Columns.Add(Me.dcP61Tipo5)
            Me.dcP61Tipo6 = New System.Data.DataColumn("P61Tipo6", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcP61Tipo6.MaxLength = 1
            Me.Columns.Add(Me.dcP61Tipo6)
            Me.dcP61Tipo7 = New System.Data.DataColumn("P61Tipo7", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcP61Tipo7.MaxLength = 1
            Me.Columns.Add(Me.dcP61Tipo7)
            Me.dcP61Tipo8 = New System.Data.DataColumn("P61Tipo8", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcP61Tipo8.MaxLength = 1
            Me.Columns.Add(Me.dcP61Tipo8)
            Me.dcP61Tipo9 = New System.Data.DataColumn("P61Tipo9", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcP61Tipo9.MaxLength = 1
            Me.Columns.Add(Me.dcP61Tipo9)
            Me.dcP61Tipo10 = New System.Data.DataColumn("P61Tipo10", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcP61Tipo10.MaxLength = 1
            Me.Columns.Add(Me.dcP61Tipo10)
            Me.dcP61Tipo11 = New System.Data.DataColumn("P61Tipo11", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcP61Tipo11.MaxLength = 1
            Me.Columns.Add(Me.dcP61Tipo11)
            Me.dcP61Tipo12 = New System.Data.DataColumn("P61Tipo12", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcP61Tipo12.MaxLength = 1
            Me.Columns.Add(Me.dcP61Tipo12)
            Me.dcP61Tipo13 = New System.Data.DataColumn("P61Tipo13", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcP61Tipo13.MaxLength = 1
            Me.Columns.Add(Me.dcP61Tipo13)
            Me.dcP61Tipo14 = New System.Data.DataColumn("P61Tipo14", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcP61Tipo14.MaxLength = 1
            Me.Columns.Add(Me.dcP61Tipo14)
            Me.dcP61Tipo15 = New System.Data.DataColumn("P61Tipo15", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcP61Tipo15.MaxLength = 1
            Me.Columns.Add(Me.dcP61Tipo15)
            Me.dcP61Tipo16 = New System.Data.DataColumn("P61Tipo16", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcP61Tipo16.MaxLength = 1
            Me.Columns.Add(Me.dcP61Tipo16)
            Me.dcP61Tipo30 = New System.Data.DataColumn("P61Tipo30", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcP61Tipo30.MaxLength = 1
            Me.Columns.Add(Me.dcP61Tipo30)
            Me.dcP61Tipo31 = New System.Data.DataColumn("P61Tipo31", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcP61Tipo31.MaxLength = 1
            Me.Columns.Add(Me.dcP61Tipo31)
            Me.dcP61Tipo32 = New System.Data.DataColumn("P61Tipo32", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcP61Tipo32.MaxLength = 1
            Me.Columns.Add(Me.dcP61Tipo32)
            Me.dcP61Tipo33 = New System.Data.DataColumn("P61Tipo33", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcP61Tipo33.MaxLength = 1
            Me.Columns.Add(Me.dcP61Tipo33)
            Me.dcP61Immobili = New System.Data.DataColumn("P61Immobili", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcP61Immobili.MaxLength = 1
            Me.Columns.Add(Me.dcP61Immobili)
            Me.dcP71Tipo1 = New System.Data.DataColumn("P71Tipo1", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcP71Tipo1.MaxLength = 1
            Me.Columns.Add(Me.dcP71Tipo1)
            Me.dcP71Tipo2 = New System.Data.DataColumn("P71Tipo2", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcP71Tipo2.MaxLength = 1
            Me.Columns.Add(Me.dcP71Tipo2)
            Me.dcP71Tipo3 = New System.Data.DataColumn("P71Tipo3", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcP71Tipo3.MaxLength = 1
            Me.Columns.Add(Me.dcP71Tipo3)
            Me.dcP72Canoni = New System.Data.DataColumn("P72Canoni", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcP72Canoni.MaxLength = 1
            Me.Columns.Add(Me.dcP72Canoni)
            Me.dcP73Ettari = New System.Data.DataColumn("P73Ettari", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcP73Ettari)
            Me.dcP12 = New System.Data.DataColumn("P12", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcP12.MaxLength = 1
            Me.Columns.Add(Me.dcP12)
            Me.dcP16 = New System.Data.DataColumn("P16", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcP16.MaxLength = 1
            Me.Columns.Add(Me.dcP16)
            Me.dcP29 = New System.Data.DataColumn("P29", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcP29.MaxLength = 1
            Me.Columns.Add(Me.dcP29)
            Me.dcP33 = New System.Data.DataColumn("P33", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcP33.MaxLength = 1
            Me.Columns.Add(Me.dcP33)
            Me.dcP40 = New System.Data.DataColumn("P40", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcP40.MaxLength = 1
            Me.Columns.Add(Me.dcP40)
            Me.dcP44 = New System.Data.DataColumn("P44", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcP44.MaxLength = 1
            Me.Columns.Add(Me.dcP44)
            Me.dcP45 = New System.Data.DataColumn("P45", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcP45.MaxLength = 1
            Me.Columns.Add(Me.dcP45)
            Me.dcP14Bar = New System.Data.DataColumn("P14Bar", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcP14Bar.MaxLength = 1
            Me.Columns.Add(Me.dcP14Bar)
            Me.dcP23Bar = New System.Data.DataColumn("P23Bar", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcP23Bar.MaxLength = 1
            Me.Columns.Add(Me.dcP23Bar)
            Me.dcP32Bar = New System.Data.DataColumn("P32Bar", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcP32Bar.MaxLength = 1
            Me.Columns.Add(Me.dcP32Bar)
            Me.dcP41Verde = New System.Data.DataColumn("P41Verde", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcP41Verde.MaxLength = 1
            Me.Columns.Add(Me.dcP41Verde)
            Me.dcTotImporto = New System.Data.DataColumn("TotImporto", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcTotImporto)
            Me.dcPIIIC_IdImmobile = New System.Data.DataColumn("PIIIC_IdImmobile", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPIIIC_IdImmobile)
            Me.dcPIIIC_IdFab = New System.Data.DataColumn("PIIIC_IdFab", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcPIIIC_IdFab.MaxLength = 4
            Me.Columns.Add(Me.dcPIIIC_IdFab)
            Me.dcPIIIC_CalcSpese = New System.Data.DataColumn("PIIIC_CalcSpese", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPIIIC_CalcSpese)
            Me.dcPIIIC_Spese = New System.Data.DataColumn("PIIIC_Spese", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPIIIC_Spese)
            Me.dcP_IdInterv = New System.Data.DataColumn("P_IdInterv", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcP_IdInterv.MaxLength = 4
            Me.Columns.Add(Me.dcP_IdInterv)
            Me.dcP_SpeseAli = New System.Data.DataColumn("P_SpeseAli", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcP_SpeseAli)
            Me.dcP_SpeseBis = New System.Data.DataColumn("P_SpeseBis", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcP_SpeseBis)
            Me.dcP_ImpTot = New System.Data.DataColumn("P_ImpTot", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcP_ImpTot)
            Me.dcP_NumImm = New System.Data.DataColumn("P_NumImm", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcP_NumImm)
            Me.dcImpIntDetTotDExt = New System.Data.DataColumn("ImpIntDetTotDExt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcImpIntDetTotDExt)
            Me.dcP56ParIva = New System.Data.DataColumn("P56ParIva", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcP56ParIva.MaxLength = 11
            Me.Columns.Add(Me.dcP56ParIva)
            Me.dcP56_Codice = New System.Data.DataColumn("P56_Codice", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcP56_Codice)
            Me.dcP56_Codice2 = New System.Data.DataColumn("P56_Codice2", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcP56_Codice2)
            Me.dcP56_Anno = New System.Data.DataColumn("P56_Anno", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcP56_Anno.MaxLength = 4
            Me.Columns.Add(Me.dcP56_Anno)
            Me.dcPIV_NonRiportare = New System.Data.DataColumn("PIV_NonRiportare", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcPIV_NonRiportare.MaxLength = 1
            Me.Columns.Add(Me.dcPIV_NonRiportare)
            Me.dcImportoxZoom = New System.Data.DataColumn("ImportoxZoom", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcImportoxZoom)
            Me.dcGiornixZoom = New System.Data.DataColumn("GiornixZoom", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcGiornixZoom)
            Me.dcPercxZoom = New System.Data.DataColumn("PercxZoom", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPercxZoom)
            Me.dcP46 = New System.Data.DataColumn("P46", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcP46.MaxLength = 1
            Me.Columns.Add(Me.dcP46)
            Me.dcPIV_Bar110 = New System.Data.DataColumn("PIV_Bar110", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPIV_Bar110)
            Me.dcP_Bar110 = New System.Data.DataColumn("P_Bar110", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcP_Bar110)
            Me.dcPIII_QuoteTras = New System.Data.DataColumn("PIII_QuoteTras", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcPIII_QuoteTras.MaxLength = 1
            Me.Columns.Add(Me.dcPIII_QuoteTras)
            Me.dcP56_PerC4 = New System.Data.DataColumn("P56_PerC4", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcP56_PerC4)
            Me.dcP56_Rata = New System.Data.DataColumn("P56_Rata", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcP56_Rata)
            Me.dcP_Opzione = New System.Data.DataColumn("P_Opzione", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcP_Opzione.MaxLength = 1
            Me.Columns.Add(Me.dcP_Opzione)
            Me.dcP56_Opzione = New System.Data.DataColumn("P56_Opzione", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcP56_Opzione.MaxLength = 1
            Me.Columns.Add(Me.dcP56_Opzione)
            Me.dcPIV_Opzione = New System.Data.DataColumn("PIV_Opzione", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcPIV_Opzione.MaxLength = 1
            Me.Columns.Add(Me.dcPIV_Opzione)
            Me.dcSys_NumArc = New System.Data.DataColumn("Sys_NumArc", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            Me.Columns.Add(Me.dcSys_NumArc)
            Me.dcSys_Identity = New System.Data.DataColumn("Sys_Identity", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = false
            Me.dcSys_Identity.AutoIncrement = true
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            Me.Columns.Add(Me.dcSys_Identity)
            Me.dcSys_NumDic = New System.Data.DataColumn("Sys_NumDic", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumDic.AllowDBNull = false
            Me.Columns.Add(Me.dcSys_NumDic)
            Me.Constraints.Add(New System.Data.UniqueConstraint("Uqc740_011", New System.Data.DataColumn() {Me.dcChiavePadre, Me.dcChiaveCustom, Me.dcChiaveMov, Me.dcSys_NumArc}, true))
            
        End Sub
        
    End Class
    
End Class
