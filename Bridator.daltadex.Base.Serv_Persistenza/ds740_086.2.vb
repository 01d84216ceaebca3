' Defines the column layout and key of the _740_086 table inside the ds740_086 dataset. InitClass
' creates each DataColumn, stores it in its dc field, sets its type and any string length limit,
' and adds it to the table's Columns. The order of those Add calls fixes every column's ordinal.
' Two system columns are made non-nullable, one of them numbered automatically. The method ends
' with a unique constraint flagged as primary key over ChiavePadre, ChiaveCustom and Sys_NumArc.
' It creates schema only and adds no rows, and it needs a table that does not yet hold these
' column names, because Columns.Add rejects a duplicate name.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_086
    Inherits DataSetBase

#Region "Classe DataTable '_740_086DataTable'"
    Partial Public Class _740_086DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

#Region "Costruttori"
        ''' <summary>
        ''' Works only on the table's own Columns and Constraints collections. Because Columns.Add
        ''' raises DuplicateNameException for a name already present, a second call on the same
        ''' instance fails at the very first column, FLAG, before adding anything. Being Private, it
        ''' can be called only from inside this table class.
        ''' </summary>
        Private Sub InitClass()

            ' Every column uses the same four-argument DataColumn constructor. It takes a name and
            ' a type, Nothing as the expression so the value is stored rather than computed, and
            ' MappingType.Element so the value is written as a child element when the dataset is
            ' serialized to XML. All the columns below follow this pattern.
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' MaxLength applies only to String columns. Assigning a longer value, such as "AB"
            ' here, raises an ArgumentException instead of truncating it. Each string column below
            ' carries its own limit, and numeric columns carry none.
            dcFLAG.MaxLength = 1
            ' The sequence of Add calls sets the ordinals: FLAG is 0, DatVar 1, OraVar 2 and so
            ' on. Any code that reads columns by index depends on this sequence staying unchanged.
            Columns.Add(dcFLAG)
            dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' DatVar takes at most six characters and OraVar at most four. Both are plain strings,
            ' so the table checks only their length, not their format.
            dcDatVar.MaxLength = 6
            Columns.Add(dcDatVar)
            dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            Columns.Add(dcOraVar)
            ' FlagEdit, like FLAG and Scaricato, is a one-character string, so a single letter or
            ' digit fits and anything longer is refused.
            dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            Columns.Add(dcFlagEdit)
            dcChiavePadre = New DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadre.MaxLength = 4
            ' ChiavePadre and ChiaveCustom get an ExtendedProperties entry "PK" set to True.
            ' ADO.NET does not act on extended properties itself: the entry is metadata for any
            ' code that inspects the columns. The uniqueness rule actually enforced is the
            ' constraint at the end of this method.
            dcChiavePadre.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiavePadre)
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' ChiaveCustom allows three characters. Together with the four of ChiavePadre and the
            ' three of Sys_NumArc, it forms the three-part key built below.
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiaveCustom)
            dcCodComp = New DataColumn("CodComp", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' At ten characters, CodComp is the widest string column in the table.
            dcCodComp.MaxLength = 10
            Columns.Add(dcCodComp)
            dcScaricato = New DataColumn("Scaricato", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcScaricato.MaxLength = 1
            Columns.Add(dcScaricato)
            ' From here on most columns are Decimal, which keeps base-10 amounts exact. The
            ' numeric columns have no MaxLength and accept DBNull, since none of them clears
            ' AllowDBNull.
            dcCompPrec = New DataColumn("CompPrec", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCompPrec)
            ' Calcolo is Int16, so it holds -32768 to 32767. Storing a larger number such as 40000
            ' is rejected with an exception instead of wrapping around.
            dcCalcolo = New DataColumn("Calcolo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCalcolo)
            ' The A_ columns run from here to A_Totale and mix Decimal amounts, the Int16
            ' A_NumTotQuaComp and several one-character strings. A_ICIAcc and A_ICIIAcc share the
            ' prefix but are added much later, so their ordinals come after Pagato rather than
            ' next to A_Totale.
            dcA_Base = New DataColumn("A_Base", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcA_Base)
            dcA_NumTotQuaComp = New DataColumn("A_NumTotQuaComp", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcA_NumTotQuaComp)
            dcA_Tariffa = New DataColumn("A_Tariffa", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcA_Tariffa)
            dcA_Compenso = New DataColumn("A_Compenso", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcA_Compenso)
            ' A_BarQuoImmCS, like A_Scelta2, A_Scelta5 and A_Scelta8 below, is limited to one
            ' character.
            dcA_BarQuoImmCS = New DataColumn("A_BarQuoImmCS", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcA_BarQuoImmCS.MaxLength = 1
            Columns.Add(dcA_BarQuoImmCS)
            dcA_ImpQuoImmCS = New DataColumn("A_ImpQuoImmCS", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcA_ImpQuoImmCS)
            dcA_ImpQuoStudi = New DataColumn("A_ImpQuoStudi", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcA_ImpQuoStudi)
            dcA_Scelta2 = New DataColumn("A_Scelta2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcA_Scelta2.MaxLength = 1
            Columns.Add(dcA_Scelta2)
            dcA_Scelta5 = New DataColumn("A_Scelta5", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcA_Scelta5.MaxLength = 1
            Columns.Add(dcA_Scelta5)
            dcA_Scelta8 = New DataColumn("A_Scelta8", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcA_Scelta8.MaxLength = 1
            Columns.Add(dcA_Scelta8)
            ' A_CompensoScelta258 is a Decimal kept apart from the three one-character A_Scelta
            ' flags just above it. No expression links them, so the table never derives one from
            ' the others.
            dcA_CompensoScelta258 = New DataColumn("A_CompensoScelta258", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcA_CompensoScelta258)
            dcA_ImpQuoInvioDicRed = New DataColumn("A_ImpQuoInvioDicRed", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcA_ImpQuoInvioDicRed)
            dcA_ImpQuoLM = New DataColumn("A_ImpQuoLM", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcA_ImpQuoLM)
            dcA_ImpQuoRF = New DataColumn("A_ImpQuoRF", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcA_ImpQuoRF)
            ' The columns from A_IrpefIAcc to A_IVIEIIAcc come in pairs whose names end in IAcc
            ' and IIAcc. All are plain Decimals without expressions, so each value is stored
            ' independently.
            dcA_IrpefIAcc = New DataColumn("A_IrpefIAcc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcA_IrpefIAcc)
            dcA_IrpefIIAcc = New DataColumn("A_IrpefIIAcc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcA_IrpefIIAcc)
            dcA_CedSeccaIAcc = New DataColumn("A_CedSeccaIAcc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcA_CedSeccaIAcc)
            dcA_CedSeccaIIAcc = New DataColumn("A_CedSeccaIIAcc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcA_CedSeccaIIAcc)
            dcA_LMIAcc = New DataColumn("A_LMIAcc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcA_LMIAcc)
            dcA_LMIIAcc = New DataColumn("A_LMIIAcc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcA_LMIIAcc)
            dcA_EticaIAcc = New DataColumn("A_EticaIAcc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcA_EticaIAcc)
            dcA_EticaIIAcc = New DataColumn("A_EticaIIAcc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcA_EticaIIAcc)
            dcA_RMIAcc = New DataColumn("A_RMIAcc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcA_RMIAcc)
            dcA_RMIIAcc = New DataColumn("A_RMIIAcc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcA_RMIIAcc)
            dcA_RMXVII_IAcc = New DataColumn("A_RMXVII_IAcc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcA_RMXVII_IAcc)
            dcA_RMXVII_IIAcc = New DataColumn("A_RMXVII_IIAcc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcA_RMXVII_IIAcc)
            dcA_IVAFEIAcc = New DataColumn("A_IVAFEIAcc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcA_IVAFEIAcc)
            dcA_IVAFEIIAcc = New DataColumn("A_IVAFEIIAcc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcA_IVAFEIIAcc)
            dcA_IVIEIAcc = New DataColumn("A_IVIEIAcc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcA_IVIEIAcc)
            dcA_IVIEIIAcc = New DataColumn("A_IVIEIIAcc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcA_IVIEIIAcc)
            ' A_Totale, like B_Totale, C_Totale and D_Totale later, is a stored Decimal with no
            ' expression. The table never sums the other columns into it, so whatever fills the
            ' row decides its value.
            dcA_Totale = New DataColumn("A_Totale", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcA_Totale)
            ' The B_ group has five Decimal columns, with the Int16 B_CalTotale placed between
            ' B_Massimo and B_Totale.
            dcB_ReddEuro = New DataColumn("B_ReddEuro", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcB_ReddEuro)
            dcB_Perc = New DataColumn("B_Perc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcB_Perc)
            dcB_Minimo = New DataColumn("B_Minimo", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcB_Minimo)
            dcB_Massimo = New DataColumn("B_Massimo", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcB_Massimo)
            ' B_CalTotale, like Calcolo and CalcTot, is Int16, while the amounts around it are
            ' Decimal.
            dcB_CalTotale = New DataColumn("B_CalTotale", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcB_CalTotale)
            dcB_Totale = New DataColumn("B_Totale", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcB_Totale)
            ' The C_ group starts with twelve pairs, one for each suffix in this order: Fam, Ter,
            ' Fab, RC, CR, RH, RL, RM, RP, RR_Art, RR_Prof, RW. Each pair is an Int64 C_Num_
            ' column followed by a Decimal C_Imp column, so the counts range far beyond the Int16
            ' limit used elsewhere.
            dcC_Num_Fam = New DataColumn("C_Num_Fam", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcC_Num_Fam)
            dcC_ImpFam = New DataColumn("C_ImpFam", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcC_ImpFam)
            dcC_Num_Ter = New DataColumn("C_Num_Ter", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcC_Num_Ter)
            dcC_ImpTer = New DataColumn("C_ImpTer", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcC_ImpTer)
            dcC_Num_Fab = New DataColumn("C_Num_Fab", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcC_Num_Fab)
            dcC_ImpFab = New DataColumn("C_ImpFab", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcC_ImpFab)
            dcC_Num_RC = New DataColumn("C_Num_RC", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcC_Num_RC)
            dcC_ImpRC = New DataColumn("C_ImpRC", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcC_ImpRC)
            dcC_Num_CR = New DataColumn("C_Num_CR", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcC_Num_CR)
            dcC_ImpCR = New DataColumn("C_ImpCR", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcC_ImpCR)
            dcC_Num_RH = New DataColumn("C_Num_RH", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcC_Num_RH)
            dcC_ImpRH = New DataColumn("C_ImpRH", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcC_ImpRH)
            dcC_Num_RL = New DataColumn("C_Num_RL", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcC_Num_RL)
            dcC_ImpRL = New DataColumn("C_ImpRL", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcC_ImpRL)
            dcC_Num_RM = New DataColumn("C_Num_RM", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcC_Num_RM)
            dcC_ImpRM = New DataColumn("C_ImpRM", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcC_ImpRM)
            dcC_Num_RP = New DataColumn("C_Num_RP", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcC_Num_RP)
            dcC_ImpRP = New DataColumn("C_ImpRP", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcC_ImpRP)
            dcC_Num_RR_Art = New DataColumn("C_Num_RR_Art", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcC_Num_RR_Art)
            dcC_ImpRR_Art = New DataColumn("C_ImpRR_Art", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcC_ImpRR_Art)
            dcC_Num_RR_Prof = New DataColumn("C_Num_RR_Prof", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcC_Num_RR_Prof)
            dcC_ImpRR_Prof = New DataColumn("C_ImpRR_Prof", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcC_ImpRR_Prof)
            dcC_Num_RW = New DataColumn("C_Num_RW", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcC_Num_RW)
            dcC_ImpRW = New DataColumn("C_ImpRW", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcC_ImpRW)
            ' After the twelve pairs, one Decimal C_Fra column is added for each of the same
            ' twelve suffixes in the same order, and C_Totale closes the group.
            dcC_FraFam = New DataColumn("C_FraFam", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcC_FraFam)
            dcC_FraTer = New DataColumn("C_FraTer", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcC_FraTer)
            dcC_FraFab = New DataColumn("C_FraFab", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcC_FraFab)
            dcC_FraRC = New DataColumn("C_FraRC", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcC_FraRC)
            dcC_FraCR = New DataColumn("C_FraCR", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcC_FraCR)
            dcC_FraRH = New DataColumn("C_FraRH", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcC_FraRH)
            dcC_FraRL = New DataColumn("C_FraRL", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcC_FraRL)
            dcC_FraRM = New DataColumn("C_FraRM", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcC_FraRM)
            dcC_FraRP = New DataColumn("C_FraRP", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcC_FraRP)
            dcC_FraRR_Art = New DataColumn("C_FraRR_Art", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcC_FraRR_Art)
            dcC_FraRR_Prof = New DataColumn("C_FraRR_Prof", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcC_FraRR_Prof)
            dcC_FraRW = New DataColumn("C_FraRW", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcC_FraRW)
            dcC_Totale = New DataColumn("C_Totale", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcC_Totale)
            ' The D_ group first adds thirty-three Decimal columns, from D_Fam to D_NR. It then
            ' adds thirty-three Int16 D_NumMod columns covering the same suffixes in the same
            ' order.
            dcD_Fam = New DataColumn("D_Fam", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcD_Fam)
            dcD_RA = New DataColumn("D_RA", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcD_RA)
            dcD_RB = New DataColumn("D_RB", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcD_RB)
            dcD_RC = New DataColumn("D_RC", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcD_RC)
            dcD_RP = New DataColumn("D_RP", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcD_RP)
            dcD_RV = New DataColumn("D_RV", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcD_RV)
            dcD_CR = New DataColumn("D_CR", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcD_CR)
            dcD_RX = New DataColumn("D_RX", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcD_RX)
            dcD_RD = New DataColumn("D_RD", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcD_RD)
            dcD_RE = New DataColumn("D_RE", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcD_RE)
            dcD_RF = New DataColumn("D_RF", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcD_RF)
            dcD_RG = New DataColumn("D_RG", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcD_RG)
            dcD_RH = New DataColumn("D_RH", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcD_RH)
            dcD_CE = New DataColumn("D_CE", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcD_CE)
            dcD_TR = New DataColumn("D_TR", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcD_TR)
            dcD_RL = New DataColumn("D_RL", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcD_RL)
            dcD_RM = New DataColumn("D_RM", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcD_RM)
            dcD_RQ = New DataColumn("D_RQ", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcD_RQ)
            dcD_RR = New DataColumn("D_RR", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcD_RR)
            dcD_RS = New DataColumn("D_RS", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcD_RS)
            dcD_RT = New DataColumn("D_RT", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcD_RT)
            dcD_RU = New DataColumn("D_RU", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcD_RU)
            dcD_RW = New DataColumn("D_RW", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcD_RW)
            dcD_FC = New DataColumn("D_FC", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcD_FC)
            dcD_AC = New DataColumn("D_AC", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcD_AC)
            dcD_VO = New DataColumn("D_VO", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcD_VO)
            dcD_DI = New DataColumn("D_DI", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcD_DI)
            dcD_LC = New DataColumn("D_LC", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcD_LC)
            dcD_LM = New DataColumn("D_LM", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcD_LM)
            ' Two names break the pattern here. D_ImpIVSCollab and D_ImpRN carry an Imp prefix,
            ' while their counterparts further down are D_NumModIVSCollab and D_NumModRN. Lookups
            ' by name must use these exact strings.
            dcD_ImpIVSCollab = New DataColumn("D_ImpIVSCollab", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcD_ImpIVSCollab)
            dcD_ImpRN = New DataColumn("D_ImpRN", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcD_ImpRN)
            dcD_Studi = New DataColumn("D_Studi", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcD_Studi)
            dcD_NR = New DataColumn("D_NR", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcD_NR)
            ' Every D_NumMod column is Int16, so each count is capped at 32767.
            dcD_NumModFam = New DataColumn("D_NumModFam", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcD_NumModFam)
            dcD_NumModRA = New DataColumn("D_NumModRA", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcD_NumModRA)
            dcD_NumModRB = New DataColumn("D_NumModRB", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcD_NumModRB)
            dcD_NumModRC = New DataColumn("D_NumModRC", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcD_NumModRC)
            dcD_NumModRP = New DataColumn("D_NumModRP", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcD_NumModRP)
            dcD_NumModRV = New DataColumn("D_NumModRV", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcD_NumModRV)
            dcD_NumModCR = New DataColumn("D_NumModCR", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcD_NumModCR)
            dcD_NumModRX = New DataColumn("D_NumModRX", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcD_NumModRX)
            dcD_NumModRD = New DataColumn("D_NumModRD", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcD_NumModRD)
            dcD_NumModRE = New DataColumn("D_NumModRE", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcD_NumModRE)
            dcD_NumModRF = New DataColumn("D_NumModRF", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcD_NumModRF)
            dcD_NumModRG = New DataColumn("D_NumModRG", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcD_NumModRG)
            dcD_NumModRH = New DataColumn("D_NumModRH", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcD_NumModRH)
            dcD_NumModCE = New DataColumn("D_NumModCE", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcD_NumModCE)
            dcD_NumModTR = New DataColumn("D_NumModTR", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcD_NumModTR)
            dcD_NumModRL = New DataColumn("D_NumModRL", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcD_NumModRL)
            dcD_NumModRM = New DataColumn("D_NumModRM", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcD_NumModRM)
            dcD_NumModRQ = New DataColumn("D_NumModRQ", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcD_NumModRQ)
            dcD_NumModRR = New DataColumn("D_NumModRR", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcD_NumModRR)
            dcD_NumModRS = New DataColumn("D_NumModRS", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcD_NumModRS)
            dcD_NumModRT = New DataColumn("D_NumModRT", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcD_NumModRT)
            dcD_NumModRU = New DataColumn("D_NumModRU", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcD_NumModRU)
            dcD_NumModRW = New DataColumn("D_NumModRW", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcD_NumModRW)
            dcD_NumModFC = New DataColumn("D_NumModFC", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcD_NumModFC)
            dcD_NumModAC = New DataColumn("D_NumModAC", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcD_NumModAC)
            dcD_NumModVO = New DataColumn("D_NumModVO", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcD_NumModVO)
            dcD_NumModDI = New DataColumn("D_NumModDI", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcD_NumModDI)
            dcD_NumModLC = New DataColumn("D_NumModLC", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcD_NumModLC)
            dcD_NumModLM = New DataColumn("D_NumModLM", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcD_NumModLM)
            dcD_NumModIVSCollab = New DataColumn("D_NumModIVSCollab", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcD_NumModIVSCollab)
            dcD_NumModRN = New DataColumn("D_NumModRN", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcD_NumModRN)
            dcD_NumModStudi = New DataColumn("D_NumModStudi", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcD_NumModStudi)
            dcD_NumModNR = New DataColumn("D_NumModNR", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcD_NumModNR)
            dcD_Totale = New DataColumn("D_Totale", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcD_Totale)
            ' CalcTot, MaxComp, the four Comp_ flags, Compenso and Pagato follow the lettered
            ' groups as single columns of their own.
            dcCalcTot = New DataColumn("CalcTot", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCalcTot)
            dcMaxComp = New DataColumn("MaxComp", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcMaxComp)
            ' Comp_A to Comp_D are one-character strings whose last letters match the four group
            ' prefixes. The table enforces no link between a flag and its group.
            dcComp_A = New DataColumn("Comp_A", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcComp_A.MaxLength = 1
            Columns.Add(dcComp_A)
            dcComp_B = New DataColumn("Comp_B", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcComp_B.MaxLength = 1
            Columns.Add(dcComp_B)
            dcComp_C = New DataColumn("Comp_C", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcComp_C.MaxLength = 1
            Columns.Add(dcComp_C)
            dcComp_D = New DataColumn("Comp_D", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcComp_D.MaxLength = 1
            Columns.Add(dcComp_D)
            dcCompenso = New DataColumn("Compenso", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCompenso)
            ' Pagato is a stored Decimal beside Compenso. Nothing here relates the two values.
            dcPagato = New DataColumn("Pagato", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcPagato)
            ' A_ICIAcc, A_ICIIAcc and the CP pair of the D_ group are added after Pagato, so they
            ' sit at the end of the ordinals instead of with their groups. Moving them earlier
            ' would shift every later ordinal.
            dcA_ICIAcc = New DataColumn("A_ICIAcc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcA_ICIAcc)
            dcA_ICIIAcc = New DataColumn("A_ICIIAcc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcA_ICIIAcc)
            ' D_NumModCP is added before D_CP. This reverses the order used for the other D_
            ' suffixes, where all the amounts come before all the counts.
            dcD_NumModCP = New DataColumn("D_NumModCP", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcD_NumModCP)
            dcD_CP = New DataColumn("D_CP", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcD_CP)
            ' Sys_NumArc, up to three characters, carries no PK entry, yet it is the third column
            ' of the unique constraint below.
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            Columns.Add(dcSys_NumArc)
            ' The table numbers Sys_Identity itself: with seed 1 and step 1, the first three rows
            ' created on an empty table get 1, 2 and 3. AllowDBNull False is met because NewRow
            ' assigns the value. The column is not part of the unique constraint, so its numbers
            ' stay distinct only through the counter.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Columns.Add(dcSys_Identity)
            ' Sys_NumDic also forbids nulls but has no default or counter. A row must therefore
            ' get a value here before it is added, or Rows.Add raises NoNullAllowedException.
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_NumDic.AllowDBNull = False
            Columns.Add(dcSys_NumDic)
            ' The constraint is built only after all three of its columns have been added, because
            ' a UniqueConstraint added to this table must refer to columns that belong to it.
            Dim pk As UniqueConstraint
            ' The final True marks the constraint as primary key, so ChiavePadre, ChiaveCustom and
            ' Sys_NumArc together become the table's PrimaryKey. For example, rows keyed
            ' ("0001","001","001") and ("0001","001","002") can coexist. A second row repeating
            ' the first triple is refused with a ConstraintException while constraints are
            ' enforced.
            pk = New System.Data.UniqueConstraint("Uqc740_086", New DataColumn() {dcChiavePadre, _
                        dcChiaveCustom, dcSys_NumArc}, True)
            ' Adding the constraint checks any rows already present against the triple. The name
            ' Uqc740_086 lets the constraint be looked up in Constraints by that string.
            Constraints.Add(pk)
        End Sub

#End Region

    End Class

#End Region

End Class
