Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base
Imports System.ComponentModel

Partial Public Class ds740_223
   Inherits Serv_DefBase.DataSetBase
    Partial Public Class _740_223DataTable
        Inherits Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

#Region "Initialization Class"

        Private Sub InitClass()
            Me.dcFLAG = New System.Data.DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFLAG.MaxLength = 1
            Me.Columns.Add(Me.dcFLAG)
            Me.dcDatVar = New System.Data.DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVar.MaxLength = 6
            Me.Columns.Add(Me.dcDatVar)
            Me.dcOraVar = New System.Data.DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            Me.Columns.Add(Me.dcOraVar)
            Me.dcFlagEdit = New System.Data.DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            Me.Columns.Add(Me.dcFlagEdit)
            Me.dcCodice = New System.Data.DataColumn("Codice", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodice.MaxLength = 10
            Me.dcCodice.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcCodice)
            Me.dcDescrizione = New System.Data.DataColumn("Descrizione", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDescrizione.MaxLength = 50
            Me.dcDescrizione.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcDescrizione)
            Me.dcMaxComp = New System.Data.DataColumn("MaxComp", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcMaxComp)
            Me.dcBase = New System.Data.DataColumn("Base", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcBase)
            Me.dcBaseNoPIva = New System.Data.DataColumn("BaseNoPIva", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcBaseNoPIva)
            Me.dcImpQuadroCompilato = New System.Data.DataColumn("ImpQuadroCompilato", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcImpQuadroCompilato)
            Me.dcImpImmCedSecca = New System.Data.DataColumn("ImpImmCedSecca", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcImpImmCedSecca)
            Me.dcImpStudi = New System.Data.DataColumn("ImpStudi", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcImpStudi)
            Me.dcImpScelta258 = New System.Data.DataColumn("ImpScelta258", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcImpScelta258)
            Me.dcImpInvioDichNoParIva = New System.Data.DataColumn("ImpInvioDichNoParIva", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcImpInvioDichNoParIva)
            Me.dcImpInvioDichSiParIva = New System.Data.DataColumn("ImpInvioDichSiParIva", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcImpInvioDichSiParIva)
            Me.dcImpQuadroLM = New System.Data.DataColumn("ImpQuadroLM", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcImpQuadroLM)
            Me.dcImpQuadroRF = New System.Data.DataColumn("ImpQuadroRF", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcImpQuadroRF)
            Me.dcImpIrpefIAcc = New System.Data.DataColumn("ImpIrpefIAcc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcImpIrpefIAcc)
            Me.dcImpIrpefIIAcc = New System.Data.DataColumn("ImpIrpefIIAcc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcImpIrpefIIAcc)
            Me.dcImpCedSeccaIAcc = New System.Data.DataColumn("ImpCedSeccaIAcc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcImpCedSeccaIAcc)
            Me.dcImpCedSeccaIIAcc = New System.Data.DataColumn("ImpCedSeccaIIAcc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcImpCedSeccaIIAcc)
            Me.dcImpLMIAcc = New System.Data.DataColumn("ImpLMIAcc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcImpLMIAcc)
            Me.dcImpLMIIAcc = New System.Data.DataColumn("ImpLMIIAcc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcImpLMIIAcc)
            Me.dcImpEticaIAcc = New System.Data.DataColumn("ImpEticaIAcc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcImpEticaIAcc)
            Me.dcImpEticaIIAcc = New System.Data.DataColumn("ImpEticaIIAcc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcImpEticaIIAcc)
            Me.dcImpRMIAcc = New System.Data.DataColumn("ImpRMIAcc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcImpRMIAcc)
            Me.dcImpRMIIAcc = New System.Data.DataColumn("ImpRMIIAcc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcImpRMIIAcc)
            Me.dcImpIVAFEIAcc = New System.Data.DataColumn("ImpIVAFEIAcc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcImpIVAFEIAcc)
            Me.dcImpIVAFEIIAcc = New System.Data.DataColumn("ImpIVAFEIIAcc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcImpIVAFEIIAcc)
            Me.dcImpIVIEIAcc = New System.Data.DataColumn("ImpIVIEIAcc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcImpIVIEIAcc)
            Me.dcImpIVIEIIAcc = New System.Data.DataColumn("ImpIVIEIIAcc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcImpIVIEIIAcc)
            Me.dcN1_Da = New System.Data.DataColumn("N1_Da", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN1_Da)
            Me.dcN1_A = New System.Data.DataColumn("N1_A", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN1_A)
            Me.dcN1_Minimo = New System.Data.DataColumn("N1_Minimo", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN1_Minimo)
            Me.dcN1_Massimo = New System.Data.DataColumn("N1_Massimo", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN1_Massimo)
            Me.dcN1_Perc = New System.Data.DataColumn("N1_Perc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN1_Perc)
            Me.dcN2_Da = New System.Data.DataColumn("N2_Da", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN2_Da)
            Me.dcN2_A = New System.Data.DataColumn("N2_A", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN2_A)
            Me.dcN2_Minimo = New System.Data.DataColumn("N2_Minimo", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN2_Minimo)
            Me.dcN2_Massimo = New System.Data.DataColumn("N2_Massimo", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN2_Massimo)
            Me.dcN2_Perc = New System.Data.DataColumn("N2_Perc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN2_Perc)
            Me.dcN3_Da = New System.Data.DataColumn("N3_Da", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN3_Da)
            Me.dcN3_A = New System.Data.DataColumn("N3_A", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN3_A)
            Me.dcN3_Minimo = New System.Data.DataColumn("N3_Minimo", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN3_Minimo)
            Me.dcN3_Massimo = New System.Data.DataColumn("N3_Massimo", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN3_Massimo)
            Me.dcN3_Perc = New System.Data.DataColumn("N3_Perc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN3_Perc)
            Me.dcN4_Da = New System.Data.DataColumn("N4_Da", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN4_Da)
            Me.dcN4_A = New System.Data.DataColumn("N4_A", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN4_A)
            Me.dcN4_Minimo = New System.Data.DataColumn("N4_Minimo", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN4_Minimo)
            Me.dcN4_Massimo = New System.Data.DataColumn("N4_Massimo", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN4_Massimo)
            Me.dcN4_Perc = New System.Data.DataColumn("N4_Perc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN4_Perc)
            Me.dcN5_Da = New System.Data.DataColumn("N5_Da", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN5_Da)
            Me.dcN5_A = New System.Data.DataColumn("N5_A", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN5_A)
            Me.dcN5_Minimo = New System.Data.DataColumn("N5_Minimo", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN5_Minimo)
            Me.dcN5_Massimo = New System.Data.DataColumn("N5_Massimo", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN5_Massimo)
            Me.dcN5_Perc = New System.Data.DataColumn("N5_Perc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN5_Perc)
            Me.dcN6_Da = New System.Data.DataColumn("N6_Da", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN6_Da)
            Me.dcN6_A = New System.Data.DataColumn("N6_A", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN6_A)
            Me.dcN6_Minimo = New System.Data.DataColumn("N6_Minimo", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN6_Minimo)
            Me.dcN6_Massimo = New System.Data.DataColumn("N6_Massimo", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN6_Massimo)
            Me.dcN6_Perc = New System.Data.DataColumn("N6_Perc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN6_Perc)
            Me.dcMov_Fam = New System.Data.DataColumn("Mov_Fam", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcMov_Fam)
            Me.dcMov_RA = New System.Data.DataColumn("Mov_RA", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcMov_RA)
            Me.dcMov_RB = New System.Data.DataColumn("Mov_RB", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcMov_RB)
            Me.dcMov_RC = New System.Data.DataColumn("Mov_RC", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcMov_RC)
            Me.dcMov_CR = New System.Data.DataColumn("Mov_CR", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcMov_CR)
            Me.dcMov_RH = New System.Data.DataColumn("Mov_RH", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcMov_RH)
            Me.dcMov_RL = New System.Data.DataColumn("Mov_RL", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcMov_RL)
            Me.dcMov_RM = New System.Data.DataColumn("Mov_RM", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcMov_RM)
            Me.dcMov_RP = New System.Data.DataColumn("Mov_RP", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcMov_RP)
            Me.dcMov_RR_Art = New System.Data.DataColumn("Mov_RR_Art", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcMov_RR_Art)
            Me.dcMov_RR_Prof = New System.Data.DataColumn("Mov_RR_Prof", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcMov_RR_Prof)
            Me.dcMov_RW = New System.Data.DataColumn("Mov_RW", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcMov_RW)
            Me.dcFra_Fam = New System.Data.DataColumn("Fra_Fam", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcFra_Fam)
            Me.dcFra_RA = New System.Data.DataColumn("Fra_RA", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcFra_RA)
            Me.dcFra_RB = New System.Data.DataColumn("Fra_RB", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcFra_RB)
            Me.dcFra_RC = New System.Data.DataColumn("Fra_RC", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcFra_RC)
            Me.dcFra_CR = New System.Data.DataColumn("Fra_CR", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcFra_CR)
            Me.dcFra_RH = New System.Data.DataColumn("Fra_RH", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcFra_RH)
            Me.dcFra_RM = New System.Data.DataColumn("Fra_RM", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcFra_RM)
            Me.dcFra_RL = New System.Data.DataColumn("Fra_RL", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcFra_RL)
            Me.dcFra_RP = New System.Data.DataColumn("Fra_RP", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcFra_RP)
            Me.dcFra_RR_Art = New System.Data.DataColumn("Fra_RR_Art", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcFra_RR_Art)
            Me.dcFra_RR_Prof = New System.Data.DataColumn("Fra_RR_Prof", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcFra_RR_Prof)
            Me.dcFra_RW = New System.Data.DataColumn("Fra_RW", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcFra_RW)
            Me.dcComp_Fam = New System.Data.DataColumn("Comp_Fam", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcComp_Fam)
            Me.dcComp_RA = New System.Data.DataColumn("Comp_RA", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcComp_RA)
            Me.dcComp_RB = New System.Data.DataColumn("Comp_RB", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcComp_RB)
            Me.dcComp_RC = New System.Data.DataColumn("Comp_RC", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcComp_RC)
            Me.dcComp_RP = New System.Data.DataColumn("Comp_RP", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcComp_RP)
            Me.dcComp_RV = New System.Data.DataColumn("Comp_RV", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcComp_RV)
            Me.dcComp_CR = New System.Data.DataColumn("Comp_CR", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcComp_CR)
            Me.dcComp_RX = New System.Data.DataColumn("Comp_RX", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcComp_RX)
            Me.dcComp_RD = New System.Data.DataColumn("Comp_RD", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcComp_RD)
            Me.dcComp_RE = New System.Data.DataColumn("Comp_RE", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcComp_RE)
            Me.dcComp_RF = New System.Data.DataColumn("Comp_RF", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcComp_RF)
            Me.dcComp_RG = New System.Data.DataColumn("Comp_RG", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcComp_RG)
            Me.dcComp_RH = New System.Data.DataColumn("Comp_RH", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcComp_RH)
            Me.dcComp_CE = New System.Data.DataColumn("Comp_CE", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcComp_CE)
            Me.dcComp_TR = New System.Data.DataColumn("Comp_TR", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcComp_TR)
            Me.dcComp_RL = New System.Data.DataColumn("Comp_RL", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcComp_RL)
            Me.dcComp_RM = New System.Data.DataColumn("Comp_RM", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcComp_RM)
            Me.dcComp_RQ = New System.Data.DataColumn("Comp_RQ", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcComp_RQ)
            Me.dcComp_RR = New System.Data.DataColumn("Comp_RR", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcComp_RR)
            Me.dcComp_RS = New System.Data.DataColumn("Comp_RS", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcComp_RS)
            Me.dcComp_RT = New System.Data.DataColumn("Comp_RT", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcComp_RT)
            Me.dcComp_RU = New System.Data.DataColumn("Comp_RU", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcComp_RU)
            Me.dcComp_RW = New System.Data.DataColumn("Comp_RW", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcComp_RW)
            Me.dcComp_FC = New System.Data.DataColumn("Comp_FC", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcComp_FC)
            Me.dcComp_AC = New System.Data.DataColumn("Comp_AC", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcComp_AC)
            Me.dcComp_LM = New System.Data.DataColumn("Comp_LM", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcComp_LM)
            Me.dcComp_LC = New System.Data.DataColumn("Comp_LC", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcComp_LC)
            Me.dcComp_DI = New System.Data.DataColumn("Comp_DI", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcComp_DI)
            Me.dcComp_VO = New System.Data.DataColumn("Comp_VO", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcComp_VO)
            Me.dcComp_NR = New System.Data.DataColumn("Comp_NR", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcComp_NR)
            Me.dcComp_RN = New System.Data.DataColumn("Comp_RN", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcComp_RN)
            Me.dcComp_IVSCollab = New System.Data.DataColumn("Comp_IVSCollab", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcComp_IVSCollab)
            Me.dcComp_Studi = New System.Data.DataColumn("Comp_Studi", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcComp_Studi)
            Me.dcDescr1 = New System.Data.DataColumn("Descr1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDescr1.MaxLength = 74
            Me.Columns.Add(Me.dcDescr1)
            Me.dcDescr2 = New System.Data.DataColumn("Descr2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDescr2.MaxLength = 74
            Me.Columns.Add(Me.dcDescr2)
            Me.dcDescr3 = New System.Data.DataColumn("Descr3", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDescr3.MaxLength = 74
            Me.Columns.Add(Me.dcDescr3)
            Me.dcImpRMXVII_IAcc = New System.Data.DataColumn("ImpRMXVII_IAcc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcImpRMXVII_IAcc)
            Me.dcImpRMXVII_IIAcc = New System.Data.DataColumn("ImpRMXVII_IIAcc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcImpRMXVII_IIAcc)
            Me.dcImpICIAcc = New System.Data.DataColumn("ImpICIAcc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcImpICIAcc)
            Me.dcImpICIIAcc = New System.Data.DataColumn("ImpICIIAcc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcImpICIIAcc)
            Me.dcComp_CP = New System.Data.DataColumn("Comp_CP", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcComp_CP)
            Me.dcSys_Identity = New System.Data.DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = False
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            Me.Columns.Add(Me.dcSys_Identity)
            Me.Constraints.Add(New System.Data.UniqueConstraint("Uqc740_223", New System.Data.DataColumn() {Me.dcCodice}, True))
        End Sub

#End Region ' Initialization Class

#Region "Columns Property"

#Region "FLAG Column"

        Public ReadOnly Property FLAGColumn() As System.Data.DataColumn
            Get
                Return Me.dcFLAG
            End Get
        End Property

#End Region ' FLAG Column
#Region "DatVar Column"

        Public ReadOnly Property DatVarColumn() As System.Data.DataColumn
            Get
                Return Me.dcDatVar
            End Get
        End Property

#End Region ' DatVar Column
#Region "OraVar Column"

        Public ReadOnly Property OraVarColumn() As System.Data.DataColumn
            Get
                Return Me.dcOraVar
            End Get
        End Property

#End Region ' OraVar Column
#Region "FlagEdit Column"

        Public ReadOnly Property FlagEditColumn() As System.Data.DataColumn
            Get
                Return Me.dcFlagEdit
            End Get
        End Property

#End Region ' FlagEdit Column
#Region "Codice Column"

        Public ReadOnly Property CodiceColumn() As System.Data.DataColumn
            Get
                Return Me.dcCodice
            End Get
        End Property

#End Region ' Codice Column
#Region "Descrizione Column"

        Public ReadOnly Property DescrizioneColumn() As System.Data.DataColumn
            Get
                Return Me.dcDescrizione
            End Get
        End Property

#End Region ' Descrizione Column
#Region "MaxComp Column"

        Public ReadOnly Property MaxCompColumn() As System.Data.DataColumn
            Get
                Return Me.dcMaxComp
            End Get
        End Property

#End Region ' MaxComp Column
#Region "Base Column"

        Public ReadOnly Property BaseColumn() As System.Data.DataColumn
            Get
                Return Me.dcBase
            End Get
        End Property

#End Region ' Base Column
#Region "BaseNoPIva Column"

        Public ReadOnly Property BaseNoPIvaColumn() As System.Data.DataColumn
            Get
                Return Me.dcBaseNoPIva
            End Get
        End Property

#End Region ' BaseNoPIva Column
#Region "ImpQuadroCompilato Column"

        Public ReadOnly Property ImpQuadroCompilatoColumn() As System.Data.DataColumn
            Get
                Return Me.dcImpQuadroCompilato
            End Get
        End Property

#End Region ' ImpQuadroCompilato Column
#Region "ImpImmCedSecca Column"

        Public ReadOnly Property ImpImmCedSeccaColumn() As System.Data.DataColumn
            Get
                Return Me.dcImpImmCedSecca
            End Get
        End Property

#End Region ' ImpImmCedSecca Column
#Region "ImpStudi Column"

        Public ReadOnly Property ImpStudiColumn() As System.Data.DataColumn
            Get
                Return Me.dcImpStudi
            End Get
        End Property

#End Region ' ImpStudi Column
#Region "ImpScelta258 Column"

        Public ReadOnly Property ImpScelta258Column() As System.Data.DataColumn
            Get
                Return Me.dcImpScelta258
            End Get
        End Property

#End Region ' ImpScelta258 Column
#Region "ImpInvioDichNoParIva Column"

        Public ReadOnly Property ImpInvioDichNoParIvaColumn() As System.Data.DataColumn
            Get
                Return Me.dcImpInvioDichNoParIva
            End Get
        End Property

#End Region ' ImpInvioDichNoParIva Column
#Region "ImpInvioDichSiParIva Column"

        Public ReadOnly Property ImpInvioDichSiParIvaColumn() As System.Data.DataColumn
            Get
                Return Me.dcImpInvioDichSiParIva
            End Get
        End Property

#End Region ' ImpInvioDichSiParIva Column
#Region "ImpQuadroLM Column"

        Public ReadOnly Property ImpQuadroLMColumn() As System.Data.DataColumn
            Get
                Return Me.dcImpQuadroLM
            End Get
        End Property

#End Region ' ImpQuadroLM Column
#Region "ImpQuadroRF Column"

        Public ReadOnly Property ImpQuadroRFColumn() As System.Data.DataColumn
            Get
                Return Me.dcImpQuadroRF
            End Get
        End Property

#End Region ' ImpQuadroRF Column
#Region "ImpIrpefIAcc Column"

        Public ReadOnly Property ImpIrpefIAccColumn() As System.Data.DataColumn
            Get
                Return Me.dcImpIrpefIAcc
            End Get
        End Property

#End Region ' ImpIrpefIAcc Column
#Region "ImpIrpefIIAcc Column"

        Public ReadOnly Property ImpIrpefIIAccColumn() As System.Data.DataColumn
            Get
                Return Me.dcImpIrpefIIAcc
            End Get
        End Property

#End Region ' ImpIrpefIIAcc Column
#Region "ImpCedSeccaIAcc Column"

        Public ReadOnly Property ImpCedSeccaIAccColumn() As System.Data.DataColumn
            Get
                Return Me.dcImpCedSeccaIAcc
            End Get
        End Property

#End Region ' ImpCedSeccaIAcc Column
#Region "ImpCedSeccaIIAcc Column"

        Public ReadOnly Property ImpCedSeccaIIAccColumn() As System.Data.DataColumn
            Get
                Return Me.dcImpCedSeccaIIAcc
            End Get
        End Property

#End Region ' ImpCedSeccaIIAcc Column
#Region "ImpLMIAcc Column"

        Public ReadOnly Property ImpLMIAccColumn() As System.Data.DataColumn
            Get
                Return Me.dcImpLMIAcc
            End Get
        End Property

#End Region ' ImpLMIAcc Column
#Region "ImpLMIIAcc Column"

        Public ReadOnly Property ImpLMIIAccColumn() As System.Data.DataColumn
            Get
                Return Me.dcImpLMIIAcc
            End Get
        End Property

#End Region ' ImpLMIIAcc Column
#Region "ImpEticaIAcc Column"

        Public ReadOnly Property ImpEticaIAccColumn() As System.Data.DataColumn
            Get
                Return Me.dcImpEticaIAcc
            End Get
        End Property

#End Region ' ImpEticaIAcc Column
#Region "ImpEticaIIAcc Column"

        Public ReadOnly Property ImpEticaIIAccColumn() As System.Data.DataColumn
            Get
                Return Me.dcImpEticaIIAcc
            End Get
        End Property

#End Region ' ImpEticaIIAcc Column
#Region "ImpRMIAcc Column"

        Public ReadOnly Property ImpRMIAccColumn() As System.Data.DataColumn
            Get
                Return Me.dcImpRMIAcc
            End Get
        End Property

#End Region ' ImpRMIAcc Column
#Region "ImpRMIIAcc Column"

        Public ReadOnly Property ImpRMIIAccColumn() As System.Data.DataColumn
            Get
                Return Me.dcImpRMIIAcc
            End Get
        End Property

#End Region ' ImpRMIIAcc Column
#Region "ImpIVAFEIAcc Column"

        Public ReadOnly Property ImpIVAFEIAccColumn() As System.Data.DataColumn
            Get
                Return Me.dcImpIVAFEIAcc
            End Get
        End Property

#End Region ' ImpIVAFEIAcc Column
#Region "ImpIVAFEIIAcc Column"

        Public ReadOnly Property ImpIVAFEIIAccColumn() As System.Data.DataColumn
            Get
                Return Me.dcImpIVAFEIIAcc
            End Get
        End Property

#End Region ' ImpIVAFEIIAcc Column
#Region "ImpIVIEIAcc Column"

        Public ReadOnly Property ImpIVIEIAccColumn() As System.Data.DataColumn
            Get
                Return Me.dcImpIVIEIAcc
            End Get
        End Property

#End Region ' ImpIVIEIAcc Column
#Region "ImpIVIEIIAcc Column"

        Public ReadOnly Property ImpIVIEIIAccColumn() As System.Data.DataColumn
            Get
                Return Me.dcImpIVIEIIAcc
            End Get
        End Property

#End Region ' ImpIVIEIIAcc Column
#Region "N1_Da Column"

        Public ReadOnly Property N1_DaColumn() As System.Data.DataColumn
            Get
                Return Me.dcN1_Da
            End Get
        End Property

#End Region ' N1_Da Column
#Region "N1_A Column"

        Public ReadOnly Property N1_AColumn() As System.Data.DataColumn
            Get
                Return Me.dcN1_A
            End Get
        End Property

#End Region ' N1_A Column
#Region "N1_Minimo Column"

        Public ReadOnly Property N1_MinimoColumn() As System.Data.DataColumn
            Get
                Return Me.dcN1_Minimo
            End Get
        End Property

#End Region ' N1_Minimo Column
#Region "N1_Massimo Column"

        Public ReadOnly Property N1_MassimoColumn() As System.Data.DataColumn
            Get
                Return Me.dcN1_Massimo
            End Get
        End Property

#End Region ' N1_Massimo Column
#Region "N1_Perc Column"

        Public ReadOnly Property N1_PercColumn() As System.Data.DataColumn
            Get
                Return Me.dcN1_Perc
            End Get
        End Property

#End Region ' N1_Perc Column
#Region "N2_Da Column"

        Public ReadOnly Property N2_DaColumn() As System.Data.DataColumn
            Get
                Return Me.dcN2_Da
            End Get
        End Property

#End Region ' N2_Da Column
#Region "N2_A Column"

        Public ReadOnly Property N2_AColumn() As System.Data.DataColumn
            Get
                Return Me.dcN2_A
            End Get
        End Property

#End Region ' N2_A Column
#Region "N2_Minimo Column"

        Public ReadOnly Property N2_MinimoColumn() As System.Data.DataColumn
            Get
                Return Me.dcN2_Minimo
            End Get
        End Property

#End Region ' N2_Minimo Column
#Region "N2_Massimo Column"

        Public ReadOnly Property N2_MassimoColumn() As System.Data.DataColumn
            Get
                Return Me.dcN2_Massimo
            End Get
        End Property

#End Region ' N2_Massimo Column
#Region "N2_Perc Column"

        Public ReadOnly Property N2_PercColumn() As System.Data.DataColumn
            Get
                Return Me.dcN2_Perc
            End Get
        End Property

#End Region ' N2_Perc Column
#Region "N3_Da Column"

        Public ReadOnly Property N3_DaColumn() As System.Data.DataColumn
            Get
                Return Me.dcN3_Da
            End Get
        End Property

#End Region ' N3_Da Column
#Region "N3_A Column"

        Public ReadOnly Property N3_AColumn() As System.Data.DataColumn
            Get
                Return Me.dcN3_A
            End Get
        End Property

#End Region ' N3_A Column
#Region "N3_Minimo Column"

        Public ReadOnly Property N3_MinimoColumn() As System.Data.DataColumn
            Get
                Return Me.dcN3_Minimo
            End Get
        End Property

#End Region ' N3_Minimo Column
#Region "N3_Massimo Column"

        Public ReadOnly Property N3_MassimoColumn() As System.Data.DataColumn
            Get
                Return Me.dcN3_Massimo
            End Get
        End Property

#End Region ' N3_Massimo Column
#Region "N3_Perc Column"

        Public ReadOnly Property N3_PercColumn() As System.Data.DataColumn
            Get
                Return Me.dcN3_Perc
            End Get
        End Property

#End Region ' N3_Perc Column
#Region "N4_Da Column"

        Public ReadOnly Property N4_DaColumn() As System.Data.DataColumn
            Get
                Return Me.dcN4_Da
            End Get
        End Property

#End Region ' N4_Da Column
#Region "N4_A Column"

        Public ReadOnly Property N4_AColumn() As System.Data.DataColumn
            Get
                Return Me.dcN4_A
            End Get
        End Property

#End Region ' N4_A Column
#Region "N4_Minimo Column"

        Public ReadOnly Property N4_MinimoColumn() As System.Data.DataColumn
            Get
                Return Me.dcN4_Minimo
            End Get
        End Property

#End Region ' N4_Minimo Column
#Region "N4_Massimo Column"

        Public ReadOnly Property N4_MassimoColumn() As System.Data.DataColumn
            Get
                Return Me.dcN4_Massimo
            End Get
        End Property

#End Region ' N4_Massimo Column
#Region "N4_Perc Column"

        Public ReadOnly Property N4_PercColumn() As System.Data.DataColumn
            Get
                Return Me.dcN4_Perc
            End Get
        End Property

#End Region ' N4_Perc Column
#Region "N5_Da Column"

        Public ReadOnly Property N5_DaColumn() As System.Data.DataColumn
            Get
                Return Me.dcN5_Da
            End Get
        End Property

#End Region ' N5_Da Column
#Region "N5_A Column"

        Public ReadOnly Property N5_AColumn() As System.Data.DataColumn
            Get
                Return Me.dcN5_A
            End Get
        End Property

#End Region ' N5_A Column
#Region "N5_Minimo Column"

        Public ReadOnly Property N5_MinimoColumn() As System.Data.DataColumn
            Get
                Return Me.dcN5_Minimo
            End Get
        End Property

#End Region ' N5_Minimo Column
#Region "N5_Massimo Column"

        Public ReadOnly Property N5_MassimoColumn() As System.Data.DataColumn
            Get
                Return Me.dcN5_Massimo
            End Get
        End Property

#End Region ' N5_Massimo Column
#Region "N5_Perc Column"

        Public ReadOnly Property N5_PercColumn() As System.Data.DataColumn
            Get
                Return Me.dcN5_Perc
            End Get
        End Property

#End Region ' N5_Perc Column
#Region "N6_Da Column"

        Public ReadOnly Property N6_DaColumn() As System.Data.DataColumn
            Get
                Return Me.dcN6_Da
            End Get
        End Property

#End Region ' N6_Da Column
#Region "N6_A Column"

        Public ReadOnly Property N6_AColumn() As System.Data.DataColumn
            Get
                Return Me.dcN6_A
            End Get
        End Property

#End Region ' N6_A Column
#Region "N6_Minimo Column"

        Public ReadOnly Property N6_MinimoColumn() As System.Data.DataColumn
            Get
                Return Me.dcN6_Minimo
            End Get
        End Property

#End Region ' N6_Minimo Column

#End Region ' Columns Property

    End Class

End Class
