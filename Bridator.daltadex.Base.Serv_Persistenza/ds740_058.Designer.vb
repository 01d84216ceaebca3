Partial Public Class ds740_058
    Inherits Framework.Base.Serv_DefBase.DataSetBase
    Partial Public Class _740_058DataTable
        Inherits Framework.Base.Serv_DefBase.DataTableBase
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

            Me.dcForzaQuadro = New System.Data.DataColumn("ForzaQuadro", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcForzaQuadro.MaxLength = 1
            Me.Columns.Add(Me.dcForzaQuadro)

            Me.dcCalc_LM = New System.Data.DataColumn("Calc_LM", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCalc_LM)

            Me.dcImpresa = New System.Data.DataColumn("Impresa", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcImpresa.MaxLength = 1
            Me.Columns.Add(Me.dcImpresa)

            Me.dcAutonomo = New System.Data.DataColumn("Autonomo", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcAutonomo.MaxLength = 1
            Me.Columns.Add(Me.dcAutonomo)

            Me.dcImpFamBar = New System.Data.DataColumn("ImpFamBar", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcImpFamBar.MaxLength = 1
            Me.Columns.Add(Me.dcImpFamBar)

            Me.dcBarCon = New System.Data.DataColumn("BarCon", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcBarCon.MaxLength = 1
            Me.Columns.Add(Me.dcBarCon)

            Me.dcPerPart = New System.Data.DataColumn("PerPart", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPerPart)

            Me.dcNumMod = New System.Data.DataColumn("NumMod", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcNumMod)

            Me.dcLM1 = New System.Data.DataColumn("LM1", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcLM1.MaxLength = 6
            Me.Columns.Add(Me.dcLM1)

            Me.dcLM2 = New System.Data.DataColumn("LM2", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM2)

            Me.dcLM3 = New System.Data.DataColumn("LM3", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM3)

            Me.dcLM4 = New System.Data.DataColumn("LM4", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM4)

            Me.dcLM5_L208 = New System.Data.DataColumn("LM5_L208", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM5_L208)

            Me.dcLM5_Comma8 = New System.Data.DataColumn("LM5_Comma8", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM5_Comma8)

            Me.dcLM5_Comma9 = New System.Data.DataColumn("LM5_Comma9", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM5_Comma9)

            Me.dcLM5_Comma10 = New System.Data.DataColumn("LM5_Comma10", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM5_Comma10)

            Me.dcLM5 = New System.Data.DataColumn("LM5", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM5)

            Me.dcLM6 = New System.Data.DataColumn("LM6", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM6)

            Me.dcLM7c1 = New System.Data.DataColumn("LM7c1", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM7c1)

            Me.dcLM7c2 = New System.Data.DataColumn("LM7c2", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM7c2)

            Me.dcLM8 = New System.Data.DataColumn("LM8", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM8)

            Me.dcLM9c1 = New System.Data.DataColumn("LM9c1", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM9c1)

            Me.dcLM9c2 = New System.Data.DataColumn("LM9c2", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM9c2)

            Me.dcLM9c3 = New System.Data.DataColumn("LM9c3", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM9c3)

            Me.dcLM10 = New System.Data.DataColumn("LM10", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM10)

            Me.dcLM11 = New System.Data.DataColumn("LM11", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM11)

            Me.dcLM1DatCesAtt = New System.Data.DataColumn("LM1DatCesAtt", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcLM1DatCesAtt.MaxLength = 8
            Me.Columns.Add(Me.dcLM1DatCesAtt)

            Me.dcDesAt = New System.Data.DataColumn("DesAt", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcDesAt.MaxLength = 46
            Me.Columns.Add(Me.dcDesAt)

            Me.dcLM3DaUnicoOld = New System.Data.DataColumn("LM3DaUnicoOld", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM3DaUnicoOld)

            Me.dcLM3DaContab = New System.Data.DataColumn("LM3DaContab", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM3DaContab)

            Me.dcLM5_AltCompNeg = New System.Data.DataColumn("LM5_AltCompNeg", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM5_AltCompNeg)

            Me.dcLM06_PerdIll = New System.Data.DataColumn("LM06_PerdIll", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcLM06_PerdIll.MaxLength = 1
            Me.Columns.Add(Me.dcLM06_PerdIll)

            Me.dcLM07_Flag = New System.Data.DataColumn("LM07_Flag", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM07_Flag)

            Me.dcLM07_IVS = New System.Data.DataColumn("LM07_IVS", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM07_IVS)

            Me.dcLM07_Altri = New System.Data.DataColumn("LM07_Altri", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM07_Altri)

            Me.dcCessazioneCPB = New System.Data.DataColumn("CessazioneCPB", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCessazioneCPB)

            Me.dcDecadenzaCPB = New System.Data.DataColumn("DecadenzaCPB", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcDecadenzaCPB)

            Me.dcLM21c1 = New System.Data.DataColumn("LM21c1", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcLM21c1.MaxLength = 1
            Me.Columns.Add(Me.dcLM21c1)

            Me.dcLM21c2 = New System.Data.DataColumn("LM21c2", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcLM21c2.MaxLength = 1
            Me.Columns.Add(Me.dcLM21c2)

            Me.dcLM21c3 = New System.Data.DataColumn("LM21c3", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcLM21c3.MaxLength = 1
            Me.Columns.Add(Me.dcLM21c3)

            Me.dcLM21c4 = New System.Data.DataColumn("LM21c4", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcLM21c4.MaxLength = 6
            Me.Columns.Add(Me.dcLM21c4)

            Me.dcLM22c1 = New System.Data.DataColumn("LM22c1", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcLM22c1.MaxLength = 6
            Me.Columns.Add(Me.dcLM22c1)

            Me.dcLM22c2 = New System.Data.DataColumn("LM22c2", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM22c2)

            Me.dcLM22c3 = New System.Data.DataColumn("LM22c3", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM22c3)

            Me.dcLM22c4 = New System.Data.DataColumn("LM22c4", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM22c4)

            Me.dcLM22c5 = New System.Data.DataColumn("LM22c5", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM22c5)

            Me.dcLM22LavAutImp = New System.Data.DataColumn("LM22LavAutImp", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM22LavAutImp)

            Me.dcLM22Casi = New System.Data.DataColumn("LM22Casi", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM22Casi)

            Me.dcLM23c1 = New System.Data.DataColumn("LM23c1", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcLM23c1.MaxLength = 6
            Me.Columns.Add(Me.dcLM23c1)

            Me.dcLM23c2 = New System.Data.DataColumn("LM23c2", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM23c2)

            Me.dcLM23c3 = New System.Data.DataColumn("LM23c3", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM23c3)

            Me.dcLM23c4 = New System.Data.DataColumn("LM23c4", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM23c4)

            Me.dcLM23c5 = New System.Data.DataColumn("LM23c5", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM23c5)

            Me.dcLM23LavAutImp = New System.Data.DataColumn("LM23LavAutImp", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM23LavAutImp)

            Me.dcLM23Casi = New System.Data.DataColumn("LM23Casi", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM23Casi)

            Me.dcLM24c1 = New System.Data.DataColumn("LM24c1", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcLM24c1.MaxLength = 6
            Me.Columns.Add(Me.dcLM24c1)

            Me.dcLM24c2 = New System.Data.DataColumn("LM24c2", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM24c2)

            Me.dcLM24c3 = New System.Data.DataColumn("LM24c3", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM24c3)

            Me.dcLM24c4 = New System.Data.DataColumn("LM24c4", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM24c4)

            Me.dcLM24c5 = New System.Data.DataColumn("LM24c5", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM24c5)

            Me.dcLM24LavAutImp = New System.Data.DataColumn("LM24LavAutImp", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM24LavAutImp)

            Me.dcLM24Casi = New System.Data.DataColumn("LM24Casi", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM24Casi)

            Me.dcLM25c1 = New System.Data.DataColumn("LM25c1", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcLM25c1.MaxLength = 6
            Me.Columns.Add(Me.dcLM25c1)

            Me.dcLM25c2 = New System.Data.DataColumn("LM25c2", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM25c2)

            Me.dcLM25c3 = New System.Data.DataColumn("LM25c3", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM25c3)

            Me.dcLM25c4 = New System.Data.DataColumn("LM25c4", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM25c4)

            Me.dcLM25c5 = New System.Data.DataColumn("LM25c5", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM25c5)

            Me.dcLM25LavAutImp = New System.Data.DataColumn("LM25LavAutImp", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM25LavAutImp)

            Me.dcLM25Casi = New System.Data.DataColumn("LM25Casi", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM25Casi)

            Me.dcLM26c1 = New System.Data.DataColumn("LM26c1", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcLM26c1.MaxLength = 6
            Me.Columns.Add(Me.dcLM26c1)

            Me.dcLM26c2 = New System.Data.DataColumn("LM26c2", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM26c2)

            Me.dcLM26c3 = New System.Data.DataColumn("LM26c3", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM26c3)

            Me.dcLM26c4 = New System.Data.DataColumn("LM26c4", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM26c4)

            Me.dcLM26c5 = New System.Data.DataColumn("LM26c5", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM26c5)

            Me.dcLM26LavAutImp = New System.Data.DataColumn("LM26LavAutImp", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM26LavAutImp)

            Me.dcLM26Casi = New System.Data.DataColumn("LM26Casi", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM26Casi)

            Me.dcLM27c1 = New System.Data.DataColumn("LM27c1", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcLM27c1.MaxLength = 6
            Me.Columns.Add(Me.dcLM27c1)

            Me.dcLM27c2 = New System.Data.DataColumn("LM27c2", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM27c2)

            Me.dcLM27c3 = New System.Data.DataColumn("LM27c3", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM27c3)

            Me.dcLM27c4 = New System.Data.DataColumn("LM27c4", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM27c4)

            Me.dcLM27c5 = New System.Data.DataColumn("LM27c5", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM27c5)

            Me.dcLM27LavAutImp = New System.Data.DataColumn("LM27LavAutImp", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM27LavAutImp)

            Me.dcLM27Casi = New System.Data.DataColumn("LM27Casi", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM27Casi)

            Me.dcLM32c1 = New System.Data.DataColumn("LM32c1", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM32c1)

            Me.dcLM32c2 = New System.Data.DataColumn("LM32c2", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM32c2)

            Me.dcLM32c3 = New System.Data.DataColumn("LM32c3", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM32c3)

            Me.dcLM33c1 = New System.Data.DataColumn("LM33c1", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM33c1)

            Me.dcLM34c1 = New System.Data.DataColumn("LM34c1", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM34c1)

            Me.dcLM34c2 = New System.Data.DataColumn("LM34c2", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM34c2)

            Me.dcLM34c3 = New System.Data.DataColumn("LM34c3", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM34c3)

            Me.dcLM35c1 = New System.Data.DataColumn("LM35c1", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM35c1)

            Me.dcLM35c2 = New System.Data.DataColumn("LM35c2", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM35c2)

            Me.dcLM36 = New System.Data.DataColumn("LM36", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM36)

            Me.dcLM37c1 = New System.Data.DataColumn("LM37c1", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM37c1)

            Me.dcLM37c2 = New System.Data.DataColumn("LM37c2", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM37c2)

            Me.dcLM37c3 = New System.Data.DataColumn("LM37c3", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM37c3)

            Me.dcLM37c4 = New System.Data.DataColumn("LM37c4", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM37c4)

            Me.dcLM37c5 = New System.Data.DataColumn("LM37c5", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM37c5)

            Me.dcLM38 = New System.Data.DataColumn("LM38", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM38)

            Me.dcLM39c1 = New System.Data.DataColumn("LM39c1", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM39c1)

            Me.dcLM39 = New System.Data.DataColumn("LM39", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM39)

            Me.dcImpresa_II = New System.Data.DataColumn("Impresa_II", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcImpresa_II.MaxLength = 1
            Me.Columns.Add(Me.dcImpresa_II)

            Me.dcAutonomo_II = New System.Data.DataColumn("Autonomo_II", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcAutonomo_II.MaxLength = 1
            Me.Columns.Add(Me.dcAutonomo_II)

            Me.dcImpFamBar_II = New System.Data.DataColumn("ImpFamBar_II", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcImpFamBar_II.MaxLength = 1
            Me.Columns.Add(Me.dcImpFamBar_II)

            Me.dcLM22Categ = New System.Data.DataColumn("LM22Categ", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM22Categ)

            Me.dcLM23Categ = New System.Data.DataColumn("LM23Categ", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM23Categ)

            Me.dcLM24Categ = New System.Data.DataColumn("LM24Categ", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM24Categ)

            Me.dcLM25Categ = New System.Data.DataColumn("LM25Categ", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM25Categ)

            Me.dcLM26Categ = New System.Data.DataColumn("LM26Categ", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM26Categ)

            Me.dcLM27Categ = New System.Data.DataColumn("LM27Categ", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM27Categ)

            Me.dcLM34c3Flag = New System.Data.DataColumn("LM34c3Flag", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM34c3Flag)

            Me.dcLM35_AltContr = New System.Data.DataColumn("LM35_AltContr", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM35_AltContr)

            Me.dcLM35_CalcContrIVS = New System.Data.DataColumn("LM35_CalcContrIVS", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM35_CalcContrIVS)

            Me.dcLM35_ContrIVS = New System.Data.DataColumn("LM35_ContrIVS", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM35_ContrIVS)

            Me.dcNumModSezII = New System.Data.DataColumn("NumModSezII", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcNumModSezII)

            Me.dcLM63_PFAnnoPrec = New System.Data.DataColumn("LM63_PFAnnoPrec", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM63_PFAnnoPrec)

            Me.dcLM34_PFAnnoPrec = New System.Data.DataColumn("LM34_PFAnnoPrec", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM34_PFAnnoPrec)

            Me.dcApplicaTass_PFPrecF = New System.Data.DataColumn("ApplicaTass_PFPrecF", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcApplicaTass_PFPrecF)

            Me.dcApplicaTass_PFPrec = New System.Data.DataColumn("ApplicaTass_PFPrec", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcApplicaTass_PFPrec)

            Me.dcLM40c1 = New System.Data.DataColumn("LM40c1", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM40c1)

            Me.dcLM40c2 = New System.Data.DataColumn("LM40c2", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM40c2)

            Me.dcLM40c3 = New System.Data.DataColumn("LM40c3", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM40c3)

            Me.dcLM40c4 = New System.Data.DataColumn("LM40c4", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM40c4)

            Me.dcLM40c5 = New System.Data.DataColumn("LM40c5", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM40c5)

            Me.dcLM40c6 = New System.Data.DataColumn("LM40c6", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM40c6)

            Me.dcLM40c7 = New System.Data.DataColumn("LM40c7", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM40c7)

            Me.dcLM40c8 = New System.Data.DataColumn("LM40c8", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM40c8)

            Me.dcLM40c9 = New System.Data.DataColumn("LM40c9", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM40c9)

            Me.dcLM40c10 = New System.Data.DataColumn("LM40c10", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM40c10)

            Me.dcLM40c11 = New System.Data.DataColumn("LM40c11", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM40c11)

            Me.dcLM40c12 = New System.Data.DataColumn("LM40c12", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM40c12)

            Me.dcLM40c13 = New System.Data.DataColumn("LM40c13", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM40c13)

            Me.dcLM40c15 = New System.Data.DataColumn("LM40c15", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM40c15)

            Me.dcLM40c16 = New System.Data.DataColumn("LM40c16", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM40c16)

            Me.dcLM40c17 = New System.Data.DataColumn("LM40c17", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM40c17)

            Me.dcLM40c20 = New System.Data.DataColumn("LM40c20", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM40c20)

            Me.dcLM40c21 = New System.Data.DataColumn("LM40c21", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM40c21)

            Me.dcLM40c22 = New System.Data.DataColumn("LM40c22", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM40c22)

            Me.dcLM40c23 = New System.Data.DataColumn("LM40c23", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM40c23)

            Me.dcLM40c40 = New System.Data.DataColumn("LM40c40", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM40c40)

            Me.dcLM40c41 = New System.Data.DataColumn("LM40c41", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM40c41)

            Me.dcLM40c1_DaCR = New System.Data.DataColumn("LM40c1_DaCR", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM40c1_DaCR)

            Me.dcLM40c2_Man = New System.Data.DataColumn("LM40c2_Man", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM40c2_Man)

            Me.dcLM40c2_DaCR = New System.Data.DataColumn("LM40c2_DaCR", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM40c2_DaCR)

            Me.dcLM40c2_DaCE = New System.Data.DataColumn("LM40c2_DaCE", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM40c2_DaCE)

            Me.dcLM40c4_Man = New System.Data.DataColumn("LM40c4_Man", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM40c4_Man)

            Me.dcLM40c4_Calc = New System.Data.DataColumn("LM40c4_Calc", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM40c4_Calc)

            Me.dcLM40c5_Man = New System.Data.DataColumn("LM40c5_Man", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM40c5_Man)

            Me.dcLM40c5_Calc = New System.Data.DataColumn("LM40c5_Calc", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM40c5_Calc)

            Me.dcLM40c6_Man = New System.Data.DataColumn("LM40c6_Man", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM40c6_Man)

            Me.dcLM40c6_Calc = New System.Data.DataColumn("LM40c6_Calc", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM40c6_Calc)

            Me.dcLM40c7_Man = New System.Data.DataColumn("LM40c7_Man", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM40c7_Man)

            Me.dcLM40c7_Calc = New System.Data.DataColumn("LM40c7_Calc", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM40c7_Calc)

            Me.dcLM40c8_Man = New System.Data.DataColumn("LM40c8_Man", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM40c8_Man)

            Me.dcLM40c8_Calc = New System.Data.DataColumn("LM40c8_Calc", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM40c8_Calc)

            Me.dcLM40c9_Man = New System.Data.DataColumn("LM40c9_Man", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM40c9_Man)

            Me.dcLM40c9_Calc = New System.Data.DataColumn("LM40c9_Calc", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM40c9_Calc)

            Me.dcLM40c10_Man = New System.Data.DataColumn("LM40c10_Man", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM40c10_Man)

            Me.dcLM40c10_Calc = New System.Data.DataColumn("LM40c10_Calc", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM40c10_Calc)

            Me.dcLM40c11_Man = New System.Data.DataColumn("LM40c11_Man", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM40c11_Man)

            Me.dcLM40c11_Calc = New System.Data.DataColumn("LM40c11_Calc", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM40c11_Calc)

            Me.dcLM40c12_Man = New System.Data.DataColumn("LM40c12_Man", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM40c12_Man)

            Me.dcLM40c12_Calc = New System.Data.DataColumn("LM40c12_Calc", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM40c12_Calc)

            Me.dcLM40c13_Man = New System.Data.DataColumn("LM40c13_Man", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM40c13_Man)

            Me.dcLM40c13_Calc = New System.Data.DataColumn("LM40c13_Calc", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM40c13_Calc)

            Me.dcLM40c14_Man = New System.Data.DataColumn("LM40c14_Man", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM40c14_Man)

            Me.dcLM40c14_Calc = New System.Data.DataColumn("LM40c14_Calc", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM40c14_Calc)

            Me.dcLM40c15_Man = New System.Data.DataColumn("LM40c15_Man", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM40c15_Man)

            Me.dcLM40c15_Calc = New System.Data.DataColumn("LM40c15_Calc", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM40c15_Calc)

            Me.dcLM40c16_Man = New System.Data.DataColumn("LM40c16_Man", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM40c16_Man)

            Me.dcLM40c16_Calc = New System.Data.DataColumn("LM40c16_Calc", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM40c16_Calc)

            Me.dcLM40c17_Man = New System.Data.DataColumn("LM40c17_Man", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM40c17_Man)

            Me.dcLM40c17_Calc = New System.Data.DataColumn("LM40c17_Calc", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM40c17_Calc)

            Me.dcLM40c18_Man = New System.Data.DataColumn("LM40c18_Man", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM40c18_Man)

            Me.dcLM40c19_Man = New System.Data.DataColumn("LM40c19_Man", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM40c19_Man)

            Me.dcLM40c20_Man = New System.Data.DataColumn("LM40c20_Man", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM40c20_Man)

            Me.dcLM40c20_Calc = New System.Data.DataColumn("LM40c20_Calc", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM40c20_Calc)

            Me.dcLM40c21_Man = New System.Data.DataColumn("LM40c21_Man", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM40c21_Man)

            Me.dcLM40c21_Calc = New System.Data.DataColumn("LM40c21_Calc", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM40c21_Calc)

            Me.dcLM40c22_Man = New System.Data.DataColumn("LM40c22_Man", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM40c22_Man)

            Me.dcLM40c22_Calc = New System.Data.DataColumn("LM40c22_Calc", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM40c22_Calc)

            Me.dcLM40c23_Man = New System.Data.DataColumn("LM40c23_Man", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM40c23_Man)

            Me.dcLM40c23_Calc = New System.Data.DataColumn("LM40c23_Calc", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM40c23_Calc)

            Me.dcLM40c40_Man = New System.Data.DataColumn("LM40c40_Man", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM40c40_Man)

            Me.dcLM40c40_Calc = New System.Data.DataColumn("LM40c40_Calc", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM40c40_Calc)

            Me.dcLM41DaRS33 = New System.Data.DataColumn("LM41DaRS33", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM41DaRS33)

            Me.dcLM41DaRS40 = New System.Data.DataColumn("LM41DaRS40", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM41DaRS40)

            Me.dcFlagLM41 = New System.Data.DataColumn("FlagLM41", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcFlagLM41)

            Me.dcLM41 = New System.Data.DataColumn("LM41", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM41)

            Me.dcLM42 = New System.Data.DataColumn("LM42", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM42)

            Me.dcLM43 = New System.Data.DataColumn("LM43", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM43)

            Me.dcLM44 = New System.Data.DataColumn("LM44", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM44)

            Me.dcLM45c1 = New System.Data.DataColumn("LM45c1", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM45c1)

            Me.dcLM45c2 = New System.Data.DataColumn("LM45c2", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM45c2)

            Me.dcLM46 = New System.Data.DataColumn("LM46", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM46)

            Me.dcLM47 = New System.Data.DataColumn("LM47", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM47)

            Me.dcLM48 = New System.Data.DataColumn("LM48", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM48)

            Me.dcLM49 = New System.Data.DataColumn("LM49", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM49)

            Me.dcContrIVSPrec = New System.Data.DataColumn("ContrIVSPrec", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcContrIVSPrec)

            Me.dcQuoteCollNew = New System.Data.DataColumn("QuoteCollNew", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcQuoteCollNew)

            Me.dcQuoteColl = New System.Data.DataColumn("QuoteColl", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcQuoteColl)

            Me.dcLM_Sogg = New System.Data.DataColumn("LM_Sogg", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM_Sogg)

            Me.dcLM_ArtComm_Calc = New System.Data.DataColumn("LM_ArtComm_Calc", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM_ArtComm_Calc)

            Me.dcLM_ArtComm = New System.Data.DataColumn("LM_ArtComm", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM_ArtComm)

            Me.dcLM_Profess_Calc = New System.Data.DataColumn("LM_Profess_Calc", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM_Profess_Calc)

            Me.dcLM_Profess = New System.Data.DataColumn("LM_Profess", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM_Profess)

            Me.dcLM_CassaPrev = New System.Data.DataColumn("LM_CassaPrev", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM_CassaPrev)

            Me.dcCalcSezRS = New System.Data.DataColumn("CalcSezRS", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCalcSezRS)

            Me.dcNumModUti = New System.Data.DataColumn("NumModUti", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcNumModUti)

            Me.dcTotUtiDistr = New System.Data.DataColumn("TotUtiDistr", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcTotUtiDistr)

            Me.dcTotCreImpRedd = New System.Data.DataColumn("TotCreImpRedd", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcTotCreImpRedd)

            Me.dcTotCreImpUtDis = New System.Data.DataColumn("TotCreImpUtDis", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcTotCreImpUtDis)

            Me.dcTotAccCeduto = New System.Data.DataColumn("TotAccCeduto", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcTotAccCeduto)

            Me.dcNumS23 = New System.Data.DataColumn("NumS23", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcNumS23)

            Me.dcLM08_Ires = New System.Data.DataColumn("LM08_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM08_Ires)

            Me.dcLM9c1_Ires = New System.Data.DataColumn("LM9c1_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM9c1_Ires)

            Me.dcLM9c2_Ires = New System.Data.DataColumn("LM9c2_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM9c2_Ires)

            Me.dcLM9c3_Ires = New System.Data.DataColumn("LM9c3_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM9c3_Ires)

            Me.dcLM10_Ires = New System.Data.DataColumn("LM10_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM10_Ires)

            Me.dcLM11_Ires = New System.Data.DataColumn("LM11_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM11_Ires)

            Me.dcLM36_Ires = New System.Data.DataColumn("LM36_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM36_Ires)

            Me.dcLM37c4_Ires = New System.Data.DataColumn("LM37c4_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM37c4_Ires)

            Me.dcLM37c5_Ires = New System.Data.DataColumn("LM37c5_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM37c5_Ires)

            Me.dcLM37c6_Ires = New System.Data.DataColumn("LM37c6_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM37c6_Ires)

            Me.dcLM38_Ires = New System.Data.DataColumn("LM38_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM38_Ires)

            Me.dcLM39_Ires = New System.Data.DataColumn("LM39_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM39_Ires)

            Me.dcLM40c5_Ires = New System.Data.DataColumn("LM40c5_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM40c5_Ires)

            Me.dcLM41_Ires = New System.Data.DataColumn("LM41_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM41_Ires)

            Me.dcLM42_Ires = New System.Data.DataColumn("LM42_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM42_Ires)

            Me.dcLM36_II_Ires = New System.Data.DataColumn("LM36_II_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM36_II_Ires)

            Me.dcLM37c4_II_Ires = New System.Data.DataColumn("LM37c4_II_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM37c4_II_Ires)

            Me.dcLM37c5_II_Ires = New System.Data.DataColumn("LM37c5_II_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM37c5_II_Ires)

            Me.dcLM37c6_II_Ires = New System.Data.DataColumn("LM37c6_II_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM37c6_II_Ires)

            Me.dcLM38_II_Ires = New System.Data.DataColumn("LM38_II_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM38_II_Ires)

            Me.dcLM39_II_Ires = New System.Data.DataColumn("LM39_II_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM39_II_Ires)

            Me.dcLM37c3Flag = New System.Data.DataColumn("LM37c3Flag", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM37c3Flag)

            Me.dcLM37c4Flag = New System.Data.DataColumn("LM37c4Flag", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM37c4Flag)

            Me.dcLM37c4Flag_Ires = New System.Data.DataColumn("LM37c4Flag_Ires", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM37c4Flag_Ires)

            Me.dcLM37c5Flag_Ires = New System.Data.DataColumn("LM37c5Flag_Ires", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM37c5Flag_Ires)

            Me.dcLM37c4Flag_II_Ires = New System.Data.DataColumn("LM37c4Flag_II_Ires", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM37c4Flag_II_Ires)

            Me.dcLM37c5Flag_II_Ires = New System.Data.DataColumn("LM37c5Flag_II_Ires", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM37c5Flag_II_Ires)

            Me.dcLM40c24 = New System.Data.DataColumn("LM40c24", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM40c24)

            Me.dcLM40c24_Man = New System.Data.DataColumn("LM40c24_Man", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM40c24_Man)

            Me.dcLM40c24_Calc = New System.Data.DataColumn("LM40c24_Calc", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM40c24_Calc)

            Me.dcLM34c1Flag = New System.Data.DataColumn("LM34c1Flag", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM34c1Flag)

            Me.dcLM34c2Flag = New System.Data.DataColumn("LM34c2Flag", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM34c2Flag)

            Me.dcLM40c14ContrUnif = New System.Data.DataColumn("LM40c14ContrUnif", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM40c14ContrUnif)

            Me.dcLM_Tipologia = New System.Data.DataColumn("LM_Tipologia", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM_Tipologia)

            Me.dcLM_PSDilett_Calc = New System.Data.DataColumn("LM_PSDilett_Calc", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM_PSDilett_Calc)

            Me.dcLM_PSDilett = New System.Data.DataColumn("LM_PSDilett", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM_PSDilett)

            Me.dcLM_CPprof_Calc = New System.Data.DataColumn("LM_CPprof_Calc", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM_CPprof_Calc)

            Me.dcLM_CPprof = New System.Data.DataColumn("LM_CPprof", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM_CPprof)

            Me.dcLM_PSDilettIII_Calc = New System.Data.DataColumn("LM_PSDilettIII_Calc", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM_PSDilettIII_Calc)

            Me.dcLM_PSDilettIII = New System.Data.DataColumn("LM_PSDilettIII", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM_PSDilettIII)

            Me.dcSys_NumArc = New System.Data.DataColumn("Sys_NumArc", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            Me.Columns.Add(Me.dcSys_NumArc)

            Me.dcSys_Identity = New System.Data.DataColumn("Sys_Identity", GetType(Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = False
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            Me.Columns.Add(Me.dcSys_Identity)

            Me.dcSys_NumDic = New System.Data.DataColumn("Sys_NumDic", GetType(Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumDic.AllowDBNull = False
            Me.Columns.Add(Me.dcSys_NumDic)

            Me.Constraints.Add(New System.Data.UniqueConstraint("Uqc740_058", New System.Data.DataColumn() {Me.dcChiavePadre, Me.dcChiaveCustom, Me.dcSys_NumArc}, True))
        End Sub
    End Class
End Class
