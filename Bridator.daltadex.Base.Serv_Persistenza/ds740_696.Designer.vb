Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Partial Public Class ds740_696
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_696DataTable
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase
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
            Me.dcChiavePadreDic = New System.Data.DataColumn("ChiavePadreDic", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreDic.MaxLength = 4
            Me.dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcChiavePadreDic)
            Me.dcChiavePadreCustom = New System.Data.DataColumn("ChiavePadreCustom", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreCustom.MaxLength = 3
            Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcChiavePadreCustom)
            Me.dcChiaveCustom = New System.Data.DataColumn("ChiaveCustom", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcChiaveCustom)
            Me.dcCalcolo = New System.Data.DataColumn("Calcolo", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCalcolo)
            Me.dcCodOnere = New System.Data.DataColumn("CodOnere", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCodOnere)
            Me.dcOnereDic = New System.Data.DataColumn("OnereDic", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcOnereDic)
            Me.dcOnereSpe = New System.Data.DataColumn("OnereSpe", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcOnereSpe)
            Me.dcAltriOneri = New System.Data.DataColumn("AltriOneri", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcAltriOneri)
            Me.dcAltriOneriSC = New System.Data.DataColumn("AltriOneriSC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcAltriOneriSC)
            Me.dcDetr36RK = New System.Data.DataColumn("Detr36RK", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcDetr36RK)
            Me.dcBarCost = New System.Data.DataColumn("BarCost", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcBarCost.MaxLength = 1
            Me.Columns.Add(Me.dcBarCost)
            Me.dcCostRK = New System.Data.DataColumn("CostRK", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCostRK)
            Me.dcOneri41RK = New System.Data.DataColumn("Oneri41RK", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcOneri41RK)
            Me.dcOneri22RK = New System.Data.DataColumn("Oneri22RK", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcOneri22RK)
            Me.dcOneri23RK = New System.Data.DataColumn("Oneri23RK", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcOneri23RK)
            Me.dcOneri24RK = New System.Data.DataColumn("Oneri24RK", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcOneri24RK)
            Me.dcOneri26RK = New System.Data.DataColumn("Oneri26RK", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcOneri26RK)
            Me.dcOneri27RK = New System.Data.DataColumn("Oneri27RK", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcOneri27RK)
            Me.dcTotaleSpet = New System.Data.DataColumn("TotaleSpet", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcTotaleSpet)
            Me.dcRettaFiglio = New System.Data.DataColumn("RettaFiglio", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcRettaFiglio)
            Me.dcPercRettaFiglio = New System.Data.DataColumn("PercRettaFiglio", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPercRettaFiglio)
            Me.dcCodFisFiglio = New System.Data.DataColumn("CodFisFiglio", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCodFisFiglio.MaxLength = 16
            Me.Columns.Add(Me.dcCodFisFiglio)
            Me.dcDatNasFiglio = New System.Data.DataColumn("DatNasFiglio", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcDatNasFiglio.MaxLength = 8
            Me.Columns.Add(Me.dcDatNasFiglio)
            Me.dcCopyTipo = New System.Data.DataColumn("CopyTipo", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCopyTipo.MaxLength = 1
            Me.Columns.Add(Me.dcCopyTipo)
            Me.dcSpeseInt = New System.Data.DataColumn("SpeseInt", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcSpeseInt)
            Me.dcAliSpeInt = New System.Data.DataColumn("AliSpeInt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcAliSpeInt)
            Me.dcCalcEC18 = New System.Data.DataColumn("CalcEC18", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCalcEC18)
            Me.dcTotaleSpesa = New System.Data.DataColumn("TotaleSpesa", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcTotaleSpesa)
            Me.dcAliquota = New System.Data.DataColumn("Aliquota", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcAliquota)
            Me.dcTotaleSpesa_2 = New System.Data.DataColumn("TotaleSpesa_2", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcTotaleSpesa_2)
            Me.dcAliquota_2 = New System.Data.DataColumn("Aliquota_2", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcAliquota_2)
            Me.dcTotaleSpesa_3 = New System.Data.DataColumn("TotaleSpesa_3", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcTotaleSpesa_3)
            Me.dcAliquota_3 = New System.Data.DataColumn("Aliquota_3", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcAliquota_3)
            Me.dcTotaleSpesa_4 = New System.Data.DataColumn("TotaleSpesa_4", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcTotaleSpesa_4)
            Me.dcAliquota_4 = New System.Data.DataColumn("Aliquota_4", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcAliquota_4)
            Me.dcTotaleSpesa_5 = New System.Data.DataColumn("TotaleSpesa_5", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcTotaleSpesa_5)
            Me.dcAliquota_5 = New System.Data.DataColumn("Aliquota_5", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcAliquota_5)
            Me.dcBar50 = New System.Data.DataColumn("Bar50", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcBar50.MaxLength = 1
            Me.Columns.Add(Me.dcBar50)
            Me.dcDetr50RK = New System.Data.DataColumn("Detr50RK", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcDetr50RK)
            Me.dcP8RO = New System.Data.DataColumn("P8RO", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcP8RO)
            Me.dcP8CalcTotInt = New System.Data.DataColumn("P8CalcTotInt", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcP8CalcTotInt)
            Me.dcP8NoAbPrinc = New System.Data.DataColumn("P8NoAbPrinc", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcP8NoAbPrinc.MaxLength = 1
            Me.Columns.Add(Me.dcP8NoAbPrinc)
            Me.dcP8CostoAcqImmo = New System.Data.DataColumn("P8CostoAcqImmo", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcP8CostoAcqImmo)
            Me.dcP8CapitaleMutuo = New System.Data.DataColumn("P8CapitaleMutuo", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcP8CapitaleMutuo)
            Me.dcP8InteressiPagati = New System.Data.DataColumn("P8InteressiPagati", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcP8InteressiPagati)
            Me.dcP8OneriAccessori = New System.Data.DataColumn("P8OneriAccessori", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcP8OneriAccessori)
            Me.dcP8MutuoContr = New System.Data.DataColumn("P8MutuoContr", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcP8MutuoContr)
            Me.dcP8Man = New System.Data.DataColumn("P8Man", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcP8Man)
            Me.dcP8Ali = New System.Data.DataColumn("P8Ali", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcP8Ali)
            Me.dcP8_Calc = New System.Data.DataColumn("P8_Calc", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcP8_Calc)
            Me.dcP8BCalcTotInt = New System.Data.DataColumn("P8BCalcTotInt", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcP8BCalcTotInt)
            Me.dcP8BNoAbPrinc = New System.Data.DataColumn("P8BNoAbPrinc", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcP8BNoAbPrinc.MaxLength = 1
            Me.Columns.Add(Me.dcP8BNoAbPrinc)
            Me.dcP8BCostoAcqImmo = New System.Data.DataColumn("P8BCostoAcqImmo", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcP8BCostoAcqImmo)
            Me.dcP8BCapitaleMutuo = New System.Data.DataColumn("P8BCapitaleMutuo", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcP8BCapitaleMutuo)
            Me.dcP8BInteressiPagati = New System.Data.DataColumn("P8BInteressiPagati", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcP8BInteressiPagati)
            Me.dcP8BOneriAccessori = New System.Data.DataColumn("P8BOneriAccessori", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcP8BOneriAccessori)
            Me.dcP8BMutuoContr = New System.Data.DataColumn("P8BMutuoContr", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcP8BMutuoContr)
            Me.dcP8BMan = New System.Data.DataColumn("P8BMan", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcP8BMan)
            Me.dcP8BAli = New System.Data.DataColumn("P8BAli", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcP8BAli)
            Me.dcP8B_Calc = New System.Data.DataColumn("P8B_Calc", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcP8B_Calc)
            Me.dcP8_NumIns = New System.Data.DataColumn("P8_NumIns", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcP8_NumIns)
            Me.dcP9RK = New System.Data.DataColumn("P9RK", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcP9RK)
            Me.dcCalcP9 = New System.Data.DataColumn("CalcP9", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCalcP9)
            Me.dcP9IntPagati = New System.Data.DataColumn("P9IntPagati", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcP9IntPagati)
            Me.dcP9CapMuto = New System.Data.DataColumn("P9CapMuto", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcP9CapMuto)
            Me.dcP9SpRistr = New System.Data.DataColumn("P9SpRistr", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcP9SpRistr)
            Me.dcP9SpAnniPrec = New System.Data.DataColumn("P9SpAnniPrec", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcP9SpAnniPrec)
            Me.dcP9TotInt = New System.Data.DataColumn("P9TotInt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcP9TotInt)
            Me.dcP9Oneri = New System.Data.DataColumn("P9Oneri", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcP9Oneri)
            Me.dcP9Ali = New System.Data.DataColumn("P9Ali", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcP9Ali)
            Me.dcP10IntPagati = New System.Data.DataColumn("P10IntPagati", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcP10IntPagati)
            Me.dcP10CapMuto = New System.Data.DataColumn("P10CapMuto", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcP10CapMuto)
            Me.dcP10SpRistr = New System.Data.DataColumn("P10SpRistr", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcP10SpRistr)
            Me.dcP10SpAnniPrec = New System.Data.DataColumn("P10SpAnniPrec", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcP10SpAnniPrec)
            Me.dcP10CapRimb = New System.Data.DataColumn("P10CapRimb", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcP10CapRimb)
            Me.dcP10CapNewMutuo = New System.Data.DataColumn("P10CapNewMutuo", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcP10CapNewMutuo)
            Me.dcP10Oneri = New System.Data.DataColumn("P10Oneri", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcP10Oneri)
            Me.dcCalcP10 = New System.Data.DataColumn("CalcP10", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCalcP10)
            Me.dcP10TotInt = New System.Data.DataColumn("P10TotInt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcP10TotInt)
            Me.dcP10Ali = New System.Data.DataColumn("P10Ali", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcP10Ali)
            Me.dcP10Calc = New System.Data.DataColumn("P10Calc", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcP10Calc)
            Me.dcP10Det = New System.Data.DataColumn("P10Det", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcP10Det)
            Me.dcP10BIntPagati = New System.Data.DataColumn("P10BIntPagati", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcP10BIntPagati)
            Me.dcP10BCapMuto = New System.Data.DataColumn("P10BCapMuto", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcP10BCapMuto)
            Me.dcP10BSpRistr = New System.Data.DataColumn("P10BSpRistr", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcP10BSpRistr)
            Me.dcP10BSpAnniPrec = New System.Data.DataColumn("P10BSpAnniPrec", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcP10BSpAnniPrec)
            Me.dcP10BCapRimb = New System.Data.DataColumn("P10BCapRimb", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcP10BCapRimb)
            Me.dcP10BCapNewMutuo = New System.Data.DataColumn("P10BCapNewMutuo", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcP10BCapNewMutuo)
            Me.dcP10BOneri = New System.Data.DataColumn("P10BOneri", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcP10BOneri)
            Me.dcCalcP10B = New System.Data.DataColumn("CalcP10B", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCalcP10B)
            Me.dcP10BTotInt = New System.Data.DataColumn("P10BTotInt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcP10BTotInt)
            Me.dcP10BAli = New System.Data.DataColumn("P10BAli", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcP10BAli)
            Me.dcP10BCalc = New System.Data.DataColumn("P10BCalc", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcP10BCalc)
            Me.dcP10BDet = New System.Data.DataColumn("P10BDet", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcP10BDet)
            Me.dcP10_NumIns = New System.Data.DataColumn("P10_NumIns", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcP10_NumIns)
            Me.dcP11RK = New System.Data.DataColumn("P11RK", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcP11RK)
            Me.dcP36PremiV = New System.Data.DataColumn("P36PremiV", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcP36PremiV)
            Me.dcP36ImportoDetr = New System.Data.DataColumn("P36ImportoDetr", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcP36ImportoDetr)
            Me.dcP38PremiD = New System.Data.DataColumn("P38PremiD", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcP38PremiD)
            Me.dcP38ImportoDetr = New System.Data.DataColumn("P38ImportoDetr", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcP38ImportoDetr)
            Me.dcP39PremiR = New System.Data.DataColumn("P39PremiR", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcP39PremiR)
            Me.dcP39ImportoDetr = New System.Data.DataColumn("P39ImportoDetr", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcP39ImportoDetr)
            Me.dcP14Spese = New System.Data.DataColumn("P14Spese", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcP14Spese)
            Me.dcP14Aliq = New System.Data.DataColumn("P14Aliq", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcP14Aliq)
            Me.dcP15Imp1 = New System.Data.DataColumn("P15Imp1", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcP15Imp1)
            Me.dcP15Perc1 = New System.Data.DataColumn("P15Perc1", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcP15Perc1)
            Me.dcP15Imp2 = New System.Data.DataColumn("P15Imp2", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcP15Imp2)
            Me.dcP15Perc2 = New System.Data.DataColumn("P15Perc2", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcP15Perc2)
            Me.dcOnereDic2041 = New System.Data.DataColumn("OnereDic2041", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcOnereDic2041)
            Me.dcOnereSpe2041 = New System.Data.DataColumn("OnereSpe2041", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcOnereSpe2041)
            Me.dcOneri2041RK = New System.Data.DataColumn("Oneri2041RK", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcOneri2041RK)
            Me.dcProvenienza = New System.Data.DataColumn("Provenienza", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcProvenienza)
            Me.dcProCodFis = New System.Data.DataColumn("ProCodFis", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcProCodFis.MaxLength = 11
            Me.Columns.Add(Me.dcProCodFis)
            Me.dcProStato = New System.Data.DataColumn("ProStato", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcProStato)
            Me.dcOneri20RK = New System.Data.DataColumn("Oneri20RK", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcOneri20RK)
            Me.dcOneri42DaSC = New System.Data.DataColumn("Oneri42DaSC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcOneri42DaSC)
            Me.dcNumFam = New System.Data.DataColumn("NumFam", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcNumFam)
            Me.dcSpeMaxTeo = New System.Data.DataColumn("SpeMaxTeo", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcSpeMaxTeo)
            Me.dcCalcSpeMaxTeo = New System.Data.DataColumn("CalcSpeMaxTeo", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCalcSpeMaxTeo)
            Me.dcP12SpesaFiglio = New System.Data.DataColumn("P12SpesaFiglio", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcP12SpesaFiglio)
            Me.dcP12Perc = New System.Data.DataColumn("P12Perc", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcP12Perc)
            Me.dcP12SpesaCFFiglio = New System.Data.DataColumn("P12SpesaCFFiglio", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcP12SpesaCFFiglio.MaxLength = 16
            Me.Columns.Add(Me.dcP12SpesaCFFiglio)
            Me.dcP16TotSpesa = New System.Data.DataColumn("P16TotSpesa", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcP16TotSpesa)
            Me.dcP16Perc = New System.Data.DataColumn("P16Perc", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcP16Perc)
            Me.dcP16CodFiscale = New System.Data.DataColumn("P16CodFiscale", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcP16CodFiscale.MaxLength = 16
            Me.Columns.Add(Me.dcP16CodFiscale)
            Me.dcP16DatNas = New System.Data.DataColumn("P16DatNas", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcP16DatNas.MaxLength = 8
            Me.Columns.Add(Me.dcP16DatNas)
            Me.dcSpeAccoIrpef = New System.Data.DataColumn("SpeAccoIrpef", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcSpeAccoIrpef)
            Me.dcOneri71RO = New System.Data.DataColumn("Oneri71RO", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcOneri71RO)
            Me.dcOneri76RO = New System.Data.DataColumn("Oneri76RO", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcOneri76RO)
            Me.dcP40TotSpesa = New System.Data.DataColumn("P40TotSpesa", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcP40TotSpesa)
            Me.dcP40Perc = New System.Data.DataColumn("P40Perc", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcP40Perc)
            Me.dcImportoxZoom = New System.Data.DataColumn("ImportoxZoom", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcImportoxZoom)
            Me.dcSpesaDetraibile = New System.Data.DataColumn("SpesaDetraibile", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcSpesaDetraibile)
            Me.dcSys_NumArc = New System.Data.DataColumn("Sys_NumArc", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            Me.Columns.Add(Me.dcSys_NumArc)
            Me.dcSys_Identity = New System.Data.DataColumn("Sys_Identity", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = False
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            Me.Columns.Add(Me.dcSys_Identity)
            Me.dcSys_NumDic = New System.Data.DataColumn("Sys_NumDic", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumDic.AllowDBNull = False
            Me.Columns.Add(Me.dcSys_NumDic)
            Me.Constraints.Add(New System.Data.UniqueConstraint("Uqc740_696", New System.Data.DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcSys_NumArc, Me.dcSys_Identity}, True))
        End Sub
        
        Public ReadOnly Property FLAGColumn() As System.Data.DataColumn
            Get
                Return Me.dcFLAG
            End Get
        End Property
        
        Public ReadOnly Property DatVarColumn() As System.Data.DataColumn
            Get
                Return Me.dcDatVar
            End Get
        End Property
        
        Public ReadOnly Property OraVarColumn() As System.Data.DataColumn
            Get
                Return Me.dcOraVar
            End Get
        End Property
        
        Public ReadOnly Property FlagEditColumn() As System.Data.DataColumn
            Get
                Return Me.dcFlagEdit
            End Get
        End Property
        
        Public ReadOnly Property ChiavePadreDicColumn() As System.Data.DataColumn
            Get
                Return Me.dcChiavePadreDic
            End Get
        End Property
        
        Public ReadOnly Property ChiavePadreCustomColumn() As System.Data.DataColumn
            Get
                Return Me.dcChiavePadreCustom
            End Get
        End Property
        
        Public ReadOnly Property ChiaveCustomColumn() As System.Data.DataColumn
            Get
                Return Me.dcChiaveCustom
            End Get
        End Property
        
        Public ReadOnly Property CalcoloColumn() As System.Data.DataColumn
            Get
                Return Me.dcCalcolo
            End Get
        End Property
        
        Public ReadOnly Property CodOnereColumn() As System.Data.DataColumn
            Get
                Return Me.dcCodOnere
            End Get
        End Property
        
        Public ReadOnly Property OnereDicColumn() As System.Data.DataColumn
            Get
                Return Me.dcOnereDic
            End Get
        End Property
        
        Public ReadOnly Property OnereSpeColumn() As System.Data.DataColumn
            Get
                Return Me.dcOnereSpe
            End Get
        End Property
        
        Public ReadOnly Property AltriOneriColumn() As System.Data.DataColumn
            Get
                Return Me.dcAltriOneri
            End Get
        End Property
        
        Public ReadOnly Property AltriOneriSCColumn() As System.Data.DataColumn
            Get
                Return Me.dcAltriOneriSC
            End Get
        End Property
        
        Public ReadOnly Property Detr36RKColumn() As System.Data.DataColumn
            Get
                Return Me.dcDetr36RK
            End Get
        End Property
        
        Public ReadOnly Property BarCostColumn() As System.Data.DataColumn
            Get
                Return Me.dcBarCost
            End Get
        End Property
        
        Public ReadOnly Property CostRKColumn() As System.Data.DataColumn
            Get
                Return Me.dcCostRK
            End Get
        End Property
        
        Public ReadOnly Property Oneri41RKColumn() As System.Data.DataColumn
            Get
                Return Me.dcOneri41RK
            End Get
        End Property
        
        Public ReadOnly Property Oneri22RKColumn() As System.Data.DataColumn
            Get
                Return Me.dcOneri22RK
            End Get
        End Property
        
        Public ReadOnly Property Oneri23RKColumn() As System.Data.DataColumn
            Get
                Return Me.dcOneri23RK
            End Get
        End Property
        
        Public ReadOnly Property Oneri24RKColumn() As System.Data.DataColumn
            Get
                Return Me.dcOneri24RK
            End Get
        End Property
        
        Public ReadOnly Property Oneri26RKColumn() As System.Data.DataColumn
            Get
                Return Me.dcOneri26RK
            End Get
        End Property
        
        Public ReadOnly Property Oneri27RKColumn() As System.Data.DataColumn
            Get
                Return Me.dcOneri27RK
            End Get
        End Property
        
        Public ReadOnly Property TotaleSpetColumn() As System.Data.DataColumn
            Get
                Return Me.dcTotaleSpet
            End Get
        End Property
        
        Public ReadOnly Property RettaFiglioColumn() As System.Data.DataColumn
            Get
                Return Me.dcRettaFiglio
            End Get
        End Property
        
        Public ReadOnly Property PercRettaFiglioColumn() As System.Data.DataColumn
            Get
                Return Me.dcPercRettaFiglio
            End Get
        End Property
        
        Public ReadOnly Property CodFisFiglioColumn() As System.Data.DataColumn
            Get
                Return Me.dcCodFisFiglio
            End Get
        End Property
        
        Public ReadOnly Property DatNasFiglioColumn() As System.Data.DataColumn
            Get
                Return Me.dcDatNasFiglio
            End Get
        End Property
        
        Public ReadOnly Property CopyTipoColumn() As System.Data.DataColumn
            Get
                Return Me.dcCopyTipo
            End Get
        End Property
        
        Public ReadOnly Property SpeseIntColumn() As System.Data.DataColumn
            Get
                Return Me.dcSpeseInt
            End Get
        End Property
        
        Public ReadOnly Property AliSpeIntColumn() As System.Data.DataColumn
            Get
                Return Me.dcAliSpeInt
            End Get
        End Property
        
    End Class
    
End Class
