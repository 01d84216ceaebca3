' Declares the column-reference fields of a typed data table nested in a dataset class. The outer
' class derives from DataSetBase. The nested _740_020DataTable derives from DataTableBase,
' implements IEnumerable so its instances can be used in For Each, and is marked
' DebuggerStepThrough so the debugger steps over its code. It holds 750 private DataColumn fields,
' most of them in 30 blocks that share the same 20 suffixes (C1–C3, R4–R30), with smaller named
' sections between those blocks. Under Option Strict Off, implicit narrowing and late binding
' compile in this file, so a bad conversion shows up as an InvalidCastException at runtime, not as
' a build error.
Option Strict Off
Option Explicit On


Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_020
    Inherits DataSetBase

    <System.Diagnostics.DebuggerStepThrough()>
    Partial Public Class _740_020DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' dcFLAG through dcC_RienIT are 12 standalone fields outside any repeated block. They are
        ''' Private, so only code inside _740_020DataTable can reach them. Visual Basic identifiers
        ''' are case-insensitive, so a new field spelled dcFlag would clash with dcFLAG at compile
        ''' time. dcFlagEdit is a different identifier and does not clash.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadre As DataColumn
        Private dcChiaveCustom As DataColumn
        ''' <summary>
        ''' dcProvenienza and dcProvenienza2 are two independent fields. The trailing 2 is part of
        ''' the identifier, and these declarations create no link between the two columns.
        ''' </summary>
        Private dcProvenienza As DataColumn
        Private dcProvenienza2 As DataColumn
        Private dcForzaQuadro As DataColumn
        ''' <summary>
        ''' dcDatiModCU here and dcDatiModCU_II, declared between the C6 and C7 fields, are distinct
        ''' fields. Code written against one never touches the other.
        ''' </summary>
        Private dcDatiModCU As DataColumn
        ''' <summary>
        ''' dcCalc_C and dcC_RienIT contain a C in their names, but they are declared before the
        ''' numbered C sections and belong to none of them.
        ''' </summary>
        Private dcCalc_C As DataColumn
        Private dcC_RienIT As DataColumn
        ''' <summary>
        ''' Starts the first of 30 blocks that share one ordered list of 20 suffixes, CodPen through
        ''' DaCU. The blocks are C1, C2 and C3, then R4 to R12, then R13 to R30 after the C15
        ''' fields. Thirty blocks of 20 suffixes give 600 of the 750 fields.
        ''' </summary>
        Private dcC1_CodPen As DataColumn
        Private dcC1_TfrAssente As DataColumn
        Private dcC1_AzzGG As DataColumn
        Private dcC1_GGTot As DataColumn
        Private dcC1_Redd As DataColumn
        Private dcC1_ReddEsteri As DataColumn
        Private dcC1_Riten As DataColumn
        Private dcC1_RITA As DataColumn
        Private dcC1_AddReg As DataColumn
        Private dcC1_Acc As DataColumn
        Private dcC1_SaldoAddCom As DataColumn
        Private dcC1_AccCor As DataColumn
        Private dcC1_CodTra390 As DataColumn
        Private dcC1_Tra391 As DataColumn
        Private dcC1_QuoReddEse As DataColumn
        Private dcC1_Ese463 As DataColumn
        Private dcC1_RedLav721 As DataColumn
        Private dcC1_Bonus723 As DataColumn
        Private dcC1_GGBonus726 As DataColumn
        ''' <summary>
        ''' DaCU closes every block. The field after each DaCU line is either the first field of the
        ''' next block or a field from a section with a different naming scheme.
        ''' </summary>
        Private dcC1_DaCU As DataColumn
        ''' <summary>
        ''' C2 repeats the C1 suffixes in the same order, so position n here matches position n in
        ''' C1. For example, dcC2_Riten is the 7th field of this block, and dcC1_Riten is the 7th
        ''' field of C1.
        ''' </summary>
        Private dcC2_CodPen As DataColumn
        Private dcC2_TfrAssente As DataColumn
        Private dcC2_AzzGG As DataColumn
        Private dcC2_GGTot As DataColumn
        Private dcC2_Redd As DataColumn
        Private dcC2_ReddEsteri As DataColumn
        Private dcC2_Riten As DataColumn
        Private dcC2_RITA As DataColumn
        Private dcC2_AddReg As DataColumn
        Private dcC2_Acc As DataColumn
        Private dcC2_SaldoAddCom As DataColumn
        Private dcC2_AccCor As DataColumn
        Private dcC2_CodTra390 As DataColumn
        Private dcC2_Tra391 As DataColumn
        Private dcC2_QuoReddEse As DataColumn
        Private dcC2_Ese463 As DataColumn
        Private dcC2_RedLav721 As DataColumn
        Private dcC2_Bonus723 As DataColumn
        Private dcC2_GGBonus726 As DataColumn
        Private dcC2_DaCU As DataColumn
        ''' <summary>
        ''' C3 is the last block with the C prefix. Numbering continues at R4, so block numbers 1 to
        ''' 30 run without a gap even though the prefix letter changes after 3.
        ''' </summary>
        Private dcC3_CodPen As DataColumn
        Private dcC3_TfrAssente As DataColumn
        Private dcC3_AzzGG As DataColumn
        Private dcC3_GGTot As DataColumn
        Private dcC3_Redd As DataColumn
        Private dcC3_ReddEsteri As DataColumn
        Private dcC3_Riten As DataColumn
        Private dcC3_RITA As DataColumn
        Private dcC3_AddReg As DataColumn
        Private dcC3_Acc As DataColumn
        Private dcC3_SaldoAddCom As DataColumn
        Private dcC3_AccCor As DataColumn
        Private dcC3_CodTra390 As DataColumn
        Private dcC3_Tra391 As DataColumn
        Private dcC3_QuoReddEse As DataColumn
        Private dcC3_Ese463 As DataColumn
        Private dcC3_RedLav721 As DataColumn
        Private dcC3_Bonus723 As DataColumn
        Private dcC3_GGBonus726 As DataColumn
        Private dcC3_DaCU As DataColumn
        ''' <summary>
        ''' dcNumInsUltRighiSezI sits between the C3 block and the C4 section and matches neither by
        ''' prefix. Its name ends in SezI, not in a section number.
        ''' </summary>
        Private dcNumInsUltRighiSezI As DataColumn
        ''' <summary>
        ''' The C4 section has 22 fields whose names are unrelated to the 20-suffix blocks, followed
        ''' by dcNumInsUltRighiC4. Some names differ only by a Tot or Bar prefix, as in
        ''' dcC4_TassazOrd, dcC4_TotTassazOrd and dcC4_BarTassord, so each must be written exactly.
        ''' </summary>
        Private dcC4_CodPremio As DataColumn
        Private dcC4_TassazOrd As DataColumn
        Private dcC4_ImpostaSost As DataColumn
        Private dcC4_Ritenute As DataColumn
        Private dcC4_Benefit As DataColumn
        Private dcC4_BenefitTassOrd As DataColumn
        ''' <summary>
        ''' dcC4_BarTassord has a lower-case o. Because identifiers are case-insensitive,
        ''' dcC4_BarTassOrd would still refer to this same field.
        ''' </summary>
        Private dcC4_BarTassord As DataColumn
        Private dcC4_BarImpostaSost As DataColumn
        Private dcC4_BarAssRequisiti As DataColumn
        Private dcC4_SommeTassazOrd As DataColumn
        ''' <summary>
        ''' dcC4_SommeImpostaSost and dcC4_SomImpSost, declared further down, are two separate
        ''' fields despite their similar names.
        ''' </summary>
        Private dcC4_SommeImpostaSost As DataColumn
        Private dcC4_Debito As DataColumn
        Private dcC4_Eccedenza As DataColumn
        Private dcC4_TotTassazOrd As DataColumn
        Private dcC4_TotImpostaSost As DataColumn
        Private dcC4_TotRitenute As DataColumn
        Private dcC4_SomImpSost As DataColumn
        ''' <summary>
        ''' The Cod1 and Cod2 endings split dcC4_TotBenefitCod1/2 and dcC4_BenefitOrdCod1/2 into two
        ''' pairs of four independent fields.
        ''' </summary>
        Private dcC4_TotBenefitCod1 As DataColumn
        Private dcC4_TotBenefitCod2 As DataColumn
        Private dcC4_BenefitOrdCod1 As DataColumn
        Private dcC4_BenefitOrdCod2 As DataColumn
        Private dcC4_TotPremio As DataColumn
        ''' <summary>
        ''' dcNumInsUltRighiC4 is declared after its section, while dcNumInsUltRighiC17 is declared
        ''' before its section. The position of a declaration carries no meaning for either field.
        ''' </summary>
        Private dcNumInsUltRighiC4 As DataColumn
        ''' <summary>
        ''' R4 starts the first R run, nine blocks from R4 to R12 with the same 20 suffixes.
        ''' Counting C1 to R12 gives 12 blocks, or 240 fields.
        ''' </summary>
        Private dcR4_CodPen As DataColumn
        Private dcR4_TfrAssente As DataColumn
        Private dcR4_AzzGG As DataColumn
        Private dcR4_GGTot As DataColumn
        Private dcR4_Redd As DataColumn
        Private dcR4_ReddEsteri As DataColumn
        Private dcR4_Riten As DataColumn
        Private dcR4_RITA As DataColumn
        Private dcR4_AddReg As DataColumn
        Private dcR4_Acc As DataColumn
        Private dcR4_SaldoAddCom As DataColumn
        Private dcR4_AccCor As DataColumn
        Private dcR4_CodTra390 As DataColumn
        Private dcR4_Tra391 As DataColumn
        Private dcR4_QuoReddEse As DataColumn
        Private dcR4_Ese463 As DataColumn
        Private dcR4_RedLav721 As DataColumn
        Private dcR4_Bonus723 As DataColumn
        Private dcR4_GGBonus726 As DataColumn
        Private dcR4_DaCU As DataColumn
        ''' <summary>
        ''' The suffixes are declared per block, not shared. Adding a 21st suffix therefore takes 30
        ''' separate declarations, one for each block from C1 to R30, and skipping one leaves that
        ''' block without the column.
        ''' </summary>
        Private dcR5_CodPen As DataColumn
        Private dcR5_TfrAssente As DataColumn
        Private dcR5_AzzGG As DataColumn
        Private dcR5_GGTot As DataColumn
        Private dcR5_Redd As DataColumn
        Private dcR5_ReddEsteri As DataColumn
        Private dcR5_Riten As DataColumn
        Private dcR5_RITA As DataColumn
        Private dcR5_AddReg As DataColumn
        Private dcR5_Acc As DataColumn
        Private dcR5_SaldoAddCom As DataColumn
        Private dcR5_AccCor As DataColumn
        Private dcR5_CodTra390 As DataColumn
        Private dcR5_Tra391 As DataColumn
        Private dcR5_QuoReddEse As DataColumn
        Private dcR5_Ese463 As DataColumn
        Private dcR5_RedLav721 As DataColumn
        Private dcR5_Bonus723 As DataColumn
        Private dcR5_GGBonus726 As DataColumn
        Private dcR5_DaCU As DataColumn
        ''' <summary>
        ''' Each block field has its own name; none of them is an array element. These declarations
        ''' provide no index for selecting a block by its number at runtime, so each of the 30
        ''' prefixes has to be named explicitly.
        ''' </summary>
        Private dcR6_CodPen As DataColumn
        Private dcR6_TfrAssente As DataColumn
        Private dcR6_AzzGG As DataColumn
        Private dcR6_GGTot As DataColumn
        Private dcR6_Redd As DataColumn
        Private dcR6_ReddEsteri As DataColumn
        Private dcR6_Riten As DataColumn
        Private dcR6_RITA As DataColumn
        Private dcR6_AddReg As DataColumn
        Private dcR6_Acc As DataColumn
        Private dcR6_SaldoAddCom As DataColumn
        Private dcR6_AccCor As DataColumn
        Private dcR6_CodTra390 As DataColumn
        Private dcR6_Tra391 As DataColumn
        Private dcR6_QuoReddEse As DataColumn
        Private dcR6_Ese463 As DataColumn
        Private dcR6_RedLav721 As DataColumn
        Private dcR6_Bonus723 As DataColumn
        Private dcR6_GGBonus726 As DataColumn
        Private dcR6_DaCU As DataColumn
        ''' <summary>
        ''' dcR7_RITA is the 8th field of this block, as RITA is in every block. dcC5_RITA and
        ''' dcC10_RITA are separate fields that also end in RITA and are independent of all block
        ''' fields.
        ''' </summary>
        Private dcR7_CodPen As DataColumn
        Private dcR7_TfrAssente As DataColumn
        Private dcR7_AzzGG As DataColumn
        Private dcR7_GGTot As DataColumn
        Private dcR7_Redd As DataColumn
        Private dcR7_ReddEsteri As DataColumn
        Private dcR7_Riten As DataColumn
        Private dcR7_RITA As DataColumn
        Private dcR7_AddReg As DataColumn
        Private dcR7_Acc As DataColumn
        Private dcR7_SaldoAddCom As DataColumn
        Private dcR7_AccCor As DataColumn
        Private dcR7_CodTra390 As DataColumn
        Private dcR7_Tra391 As DataColumn
        Private dcR7_QuoReddEse As DataColumn
        Private dcR7_Ese463 As DataColumn
        Private dcR7_RedLav721 As DataColumn
        Private dcR7_Bonus723 As DataColumn
        Private dcR7_GGBonus726 As DataColumn
        Private dcR7_DaCU As DataColumn
        Private dcR8_CodPen As DataColumn
        Private dcR8_TfrAssente As DataColumn
        Private dcR8_AzzGG As DataColumn
        Private dcR8_GGTot As DataColumn
        Private dcR8_Redd As DataColumn
        Private dcR8_ReddEsteri As DataColumn
        Private dcR8_Riten As DataColumn
        Private dcR8_RITA As DataColumn
        Private dcR8_AddReg As DataColumn
        Private dcR8_Acc As DataColumn
        Private dcR8_SaldoAddCom As DataColumn
        Private dcR8_AccCor As DataColumn
        Private dcR8_CodTra390 As DataColumn
        Private dcR8_Tra391 As DataColumn
        Private dcR8_QuoReddEse As DataColumn
        Private dcR8_Ese463 As DataColumn
        Private dcR8_RedLav721 As DataColumn
        Private dcR8_Bonus723 As DataColumn
        Private dcR8_GGBonus726 As DataColumn
        Private dcR8_DaCU As DataColumn
        ''' <summary>
        ''' TfrAssente (2nd) and AzzGG (3rd) appear only in the blocks. GGTot (4th) appears in the
        ''' blocks and also as dcC5_GGTot.
        ''' </summary>
        Private dcR9_CodPen As DataColumn
        Private dcR9_TfrAssente As DataColumn
        Private dcR9_AzzGG As DataColumn
        Private dcR9_GGTot As DataColumn
        Private dcR9_Redd As DataColumn
        Private dcR9_ReddEsteri As DataColumn
        Private dcR9_Riten As DataColumn
        Private dcR9_RITA As DataColumn
        Private dcR9_AddReg As DataColumn
        Private dcR9_Acc As DataColumn
        Private dcR9_SaldoAddCom As DataColumn
        Private dcR9_AccCor As DataColumn
        Private dcR9_CodTra390 As DataColumn
        Private dcR9_Tra391 As DataColumn
        Private dcR9_QuoReddEse As DataColumn
        Private dcR9_Ese463 As DataColumn
        Private dcR9_RedLav721 As DataColumn
        Private dcR9_Bonus723 As DataColumn
        Private dcR9_GGBonus726 As DataColumn
        Private dcR9_DaCU As DataColumn
        ''' <summary>
        ''' CodTra390 and Tra391 appear in every block and again as dcC14_CodTra390, dcC14_Tra391
        ''' and dcC5_Tra391. A shared suffix does not mean a shared declaration, so each of these
        ''' fields has to be handled by its own name.
        ''' </summary>
        Private dcR10_CodPen As DataColumn
        Private dcR10_TfrAssente As DataColumn
        Private dcR10_AzzGG As DataColumn
        Private dcR10_GGTot As DataColumn
        Private dcR10_Redd As DataColumn
        Private dcR10_ReddEsteri As DataColumn
        Private dcR10_Riten As DataColumn
        Private dcR10_RITA As DataColumn
        Private dcR10_AddReg As DataColumn
        Private dcR10_Acc As DataColumn
        Private dcR10_SaldoAddCom As DataColumn
        Private dcR10_AccCor As DataColumn
        Private dcR10_CodTra390 As DataColumn
        Private dcR10_Tra391 As DataColumn
        Private dcR10_QuoReddEse As DataColumn
        Private dcR10_Ese463 As DataColumn
        Private dcR10_RedLav721 As DataColumn
        Private dcR10_Bonus723 As DataColumn
        Private dcR10_GGBonus726 As DataColumn
        Private dcR10_DaCU As DataColumn
        ''' <summary>
        ''' QuoReddEse and Ese463 have Tot-prefixed counterparts in C5, namely dcC5_TotQuoReddEse
        ''' and dcC5_TotEse463. C14 declares dcC14QuoReddEse without an underscore but dcC14_Ese463
        ''' with one.
        ''' </summary>
        Private dcR11_CodPen As DataColumn
        Private dcR11_TfrAssente As DataColumn
        Private dcR11_AzzGG As DataColumn
        Private dcR11_GGTot As DataColumn
        Private dcR11_Redd As DataColumn
        Private dcR11_ReddEsteri As DataColumn
        Private dcR11_Riten As DataColumn
        Private dcR11_RITA As DataColumn
        Private dcR11_AddReg As DataColumn
        Private dcR11_Acc As DataColumn
        Private dcR11_SaldoAddCom As DataColumn
        Private dcR11_AccCor As DataColumn
        Private dcR11_CodTra390 As DataColumn
        Private dcR11_Tra391 As DataColumn
        Private dcR11_QuoReddEse As DataColumn
        Private dcR11_Ese463 As DataColumn
        Private dcR11_RedLav721 As DataColumn
        Private dcR11_Bonus723 As DataColumn
        Private dcR11_GGBonus726 As DataColumn
        Private dcR11_DaCU As DataColumn
        ''' <summary>
        ''' R12 ends the first R run. The C5 section follows immediately, and R13 appears only after
        ''' the C15 fields.
        ''' </summary>
        Private dcR12_CodPen As DataColumn
        Private dcR12_TfrAssente As DataColumn
        Private dcR12_AzzGG As DataColumn
        Private dcR12_GGTot As DataColumn
        Private dcR12_Redd As DataColumn
        Private dcR12_ReddEsteri As DataColumn
        Private dcR12_Riten As DataColumn
        Private dcR12_RITA As DataColumn
        Private dcR12_AddReg As DataColumn
        Private dcR12_Acc As DataColumn
        Private dcR12_SaldoAddCom As DataColumn
        Private dcR12_AccCor As DataColumn
        Private dcR12_CodTra390 As DataColumn
        Private dcR12_Tra391 As DataColumn
        Private dcR12_QuoReddEse As DataColumn
        Private dcR12_Ese463 As DataColumn
        Private dcR12_RedLav721 As DataColumn
        Private dcR12_Bonus723 As DataColumn
        Private dcR12_GGBonus726 As DataColumn
        Private dcR12_DaCU As DataColumn
        ''' <summary>
        ''' The C5 section has 22 fields here, plus dcC5_LavSport declared much further down. It
        ''' reuses block suffixes, some with a Tot prefix (TotRedd, TotRiten, TotAddReg) and some
        ''' without (RITA, Tra391, RedLav721), so the Tot prefix is not applied uniformly.
        ''' </summary>
        Private dcC5_DiCui As DataColumn
        Private dcC5_ReddFront As DataColumn
        Private dcC5_CampIta As DataColumn
        Private dcC5_EsePens As DataColumn
        Private dcC5_GGTot As DataColumn
        Private dcC5_TotRedd As DataColumn
        Private dcC5_TotRiten As DataColumn
        ''' <summary>
        ''' dcC5_CItaLavInd through dcC5_CItaPensioneOrf are four fields with the CIta stem. C9
        ''' reuses that stem in dcC9_TotCItaAssCon and dcC9_TotCItaReddLav.
        ''' </summary>
        Private dcC5_CItaLavInd As DataColumn
        Private dcC5_CItaLavDet As DataColumn
        Private dcC5_CItaPensione As DataColumn
        Private dcC5_CItaPensioneOrf As DataColumn
        Private dcC5_TotAddReg As DataColumn
        Private dcC5_TotAcc As DataColumn
        Private dcC5_TotSaldoAddCom As DataColumn
        Private dcC5_TotAccCor As DataColumn
        Private dcC5_RITA As DataColumn
        Private dcC5_Tra391 As DataColumn
        Private dcC5_TotQuoReddEse As DataColumn
        Private dcC5_TotEse463 As DataColumn
        Private dcC5_RedLav721 As DataColumn
        Private dcC5_Bonus723 As DataColumn
        Private dcC5_GGBonus726 As DataColumn
        ''' <summary>
        ''' The C6 section has only two fields, dcC6_GiorniDip and dcC6_GiorniPens, followed by the
        ''' standalone dcDatiModCU_II.
        ''' </summary>
        Private dcC6_GiorniDip As DataColumn
        Private dcC6_GiorniPens As DataColumn
        Private dcDatiModCU_II As DataColumn
        ''' <summary>
        ''' C7, C8, C8B and C8C are four parallel blocks of 8 fields each, with the same suffixes
        ''' from AssCon to AccontoCor. These blocks spell Acconto and AccontoCor in full, while the
        ''' 20-suffix blocks use Acc and AccCor.
        ''' </summary>
        Private dcC7_AssCon As DataColumn
        Private dcC7_Redd As DataColumn
        Private dcC7_AltriDati As DataColumn
        Private dcC7_Riten As DataColumn
        Private dcC7_AddReg As DataColumn
        Private dcC7_Acconto As DataColumn
        Private dcC7_SaldoAddCom As DataColumn
        Private dcC7_AccontoCor As DataColumn
        ''' <summary>
        ''' C8 keeps the C7 suffix order. dcC8_Riten is the 4th field here, and dcC7_Riten is the
        ''' 4th field of C7.
        ''' </summary>
        Private dcC8_AssCon As DataColumn
        Private dcC8_Redd As DataColumn
        Private dcC8_AltriDati As DataColumn
        Private dcC8_Riten As DataColumn
        Private dcC8_AddReg As DataColumn
        Private dcC8_Acconto As DataColumn
        Private dcC8_SaldoAddCom As DataColumn
        Private dcC8_AccontoCor As DataColumn
        ''' <summary>
        ''' C8B and C8C add a letter after the section number. C9 and C10 are separate sections with
        ''' different field names.
        ''' </summary>
        Private dcC8B_AssCon As DataColumn
        Private dcC8B_Redd As DataColumn
        Private dcC8B_AltriDati As DataColumn
        Private dcC8B_Riten As DataColumn
        Private dcC8B_AddReg As DataColumn
        Private dcC8B_Acconto As DataColumn
        Private dcC8B_SaldoAddCom As DataColumn
        Private dcC8B_AccontoCor As DataColumn
        Private dcC8C_AssCon As DataColumn
        Private dcC8C_Redd As DataColumn
        Private dcC8C_AltriDati As DataColumn
        Private dcC8C_Riten As DataColumn
        Private dcC8C_AddReg As DataColumn
        Private dcC8C_Acconto As DataColumn
        Private dcC8C_SaldoAddCom As DataColumn
        Private dcC8C_AccontoCor As DataColumn
        ''' <summary>
        ''' C9 has 8 Tot-prefixed fields. Seven of them end with the same suffix as a C7 field:
        ''' Redd, AssCon, Riten, AddReg, Acconto, SaldoAddCom and AccontoCor. dcC9_TotCItaReddLav
        ''' has no C7 counterpart, and the first three fields follow a different order from C7.
        ''' </summary>
        Private dcC9_TotRedd As DataColumn
        Private dcC9_TotCItaAssCon As DataColumn
        Private dcC9_TotCItaReddLav As DataColumn
        Private dcC9_TotRiten As DataColumn
        Private dcC9_TotAddReg As DataColumn
        Private dcC9_TotAcconto As DataColumn
        Private dcC9_TotSaldoAddCom As DataColumn
        Private dcC9_TotAccontoCor As DataColumn
        ''' <summary>
        ''' dcC10_RITA and dcC10 are separate fields. dcC10, dcC11 and dcC12 consist of a section
        ''' name only, with no suffix.
        ''' </summary>
        Private dcC10_RITA As DataColumn
        Private dcC10 As DataColumn
        ''' <summary>
        ''' dcRitIrpef, dcRitAccOld, dcRitSaldo and dcRitAcc have no section prefix even though they
        ''' are declared between C10 and C11. dcRitAcc and dcRitAccOld are two distinct fields.
        ''' </summary>
        Private dcRitIrpef As DataColumn
        Private dcRitAccOld As DataColumn
        Private dcRitSaldo As DataColumn
        Private dcRitAcc As DataColumn
        Private dcC11 As DataColumn
        Private dcC12 As DataColumn
        ''' <summary>
        ''' The C14 section has 8 fields. Seven of them reuse block suffixes (QuoReddEse, CodTra390,
        ''' Tra391, Ese463, RedLav721, Bonus723, GGBonus726). dcC14_BarRestitBonus has no
        ''' counterpart in any block, and dcC14QuoReddEse lacks the underscore that the other seven
        ''' use.
        ''' </summary>
        Private dcC14QuoReddEse As DataColumn
        Private dcC14_CodTra390 As DataColumn
        Private dcC14_Tra391 As DataColumn
        Private dcC14_Ese463 As DataColumn
        Private dcC14_RedLav721 As DataColumn
        Private dcC14_Bonus723 As DataColumn
        Private dcC14_BarRestitBonus As DataColumn
        Private dcC14_GGBonus726 As DataColumn
        ''' <summary>
        ''' C15 has three fields. dcC15_TassOrd and dcC15_NoTassOrd differ only by the No, so a typo
        ''' can quietly select the other column.
        ''' </summary>
        Private dcC15_TassOrd As DataColumn
        Private dcC15_NoTassOrd As DataColumn
        Private dcC15_TassSep As DataColumn
        ''' <summary>
        ''' R13 resumes the 20-suffix blocks after the C5–C15 fields. The blocks continue without a
        ''' gap to R30, giving 18 blocks, or 360 fields.
        ''' </summary>
        Private dcR13_CodPen As DataColumn
        Private dcR13_TfrAssente As DataColumn
        Private dcR13_AzzGG As DataColumn
        Private dcR13_GGTot As DataColumn
        Private dcR13_Redd As DataColumn
        Private dcR13_ReddEsteri As DataColumn
        Private dcR13_Riten As DataColumn
        Private dcR13_RITA As DataColumn
        Private dcR13_AddReg As DataColumn
        Private dcR13_Acc As DataColumn
        Private dcR13_SaldoAddCom As DataColumn
        Private dcR13_AccCor As DataColumn
        Private dcR13_CodTra390 As DataColumn
        Private dcR13_Tra391 As DataColumn
        Private dcR13_QuoReddEse As DataColumn
        Private dcR13_Ese463 As DataColumn
        Private dcR13_RedLav721 As DataColumn
        Private dcR13_Bonus723 As DataColumn
        Private dcR13_GGBonus726 As DataColumn
        Private dcR13_DaCU As DataColumn
        Private dcR14_CodPen As DataColumn
        Private dcR14_TfrAssente As DataColumn
        Private dcR14_AzzGG As DataColumn
        Private dcR14_GGTot As DataColumn
        Private dcR14_Redd As DataColumn
        Private dcR14_ReddEsteri As DataColumn
        Private dcR14_Riten As DataColumn
        Private dcR14_RITA As DataColumn
        Private dcR14_AddReg As DataColumn
        Private dcR14_Acc As DataColumn
        Private dcR14_SaldoAddCom As DataColumn
        Private dcR14_AccCor As DataColumn
        Private dcR14_CodTra390 As DataColumn
        Private dcR14_Tra391 As DataColumn
        Private dcR14_QuoReddEse As DataColumn
        Private dcR14_Ese463 As DataColumn
        Private dcR14_RedLav721 As DataColumn
        Private dcR14_Bonus723 As DataColumn
        Private dcR14_GGBonus726 As DataColumn
        Private dcR14_DaCU As DataColumn
        Private dcR15_CodPen As DataColumn
        Private dcR15_TfrAssente As DataColumn
        Private dcR15_AzzGG As DataColumn
        Private dcR15_GGTot As DataColumn
        Private dcR15_Redd As DataColumn
        Private dcR15_ReddEsteri As DataColumn
        Private dcR15_Riten As DataColumn
        Private dcR15_RITA As DataColumn
        Private dcR15_AddReg As DataColumn
        Private dcR15_Acc As DataColumn
        Private dcR15_SaldoAddCom As DataColumn
        Private dcR15_AccCor As DataColumn
        Private dcR15_CodTra390 As DataColumn
        Private dcR15_Tra391 As DataColumn
        Private dcR15_QuoReddEse As DataColumn
        Private dcR15_Ese463 As DataColumn
        Private dcR15_RedLav721 As DataColumn
        Private dcR15_Bonus723 As DataColumn
        Private dcR15_GGBonus726 As DataColumn
        ''' <summary>
        ''' DaCU occurs only as the 20th field of each block. No section outside the blocks declares
        ''' a field ending in DaCU.
        ''' </summary>
        Private dcR15_DaCU As DataColumn
        Private dcR16_CodPen As DataColumn
        Private dcR16_TfrAssente As DataColumn
        Private dcR16_AzzGG As DataColumn
        Private dcR16_GGTot As DataColumn
        Private dcR16_Redd As DataColumn
        Private dcR16_ReddEsteri As DataColumn
        Private dcR16_Riten As DataColumn
        Private dcR16_RITA As DataColumn
        Private dcR16_AddReg As DataColumn
        Private dcR16_Acc As DataColumn
        Private dcR16_SaldoAddCom As DataColumn
        Private dcR16_AccCor As DataColumn
        Private dcR16_CodTra390 As DataColumn
        Private dcR16_Tra391 As DataColumn
        Private dcR16_QuoReddEse As DataColumn
        Private dcR16_Ese463 As DataColumn
        Private dcR16_RedLav721 As DataColumn
        Private dcR16_Bonus723 As DataColumn
        Private dcR16_GGBonus726 As DataColumn
        Private dcR16_DaCU As DataColumn
        Private dcR17_CodPen As DataColumn
        Private dcR17_TfrAssente As DataColumn
        Private dcR17_AzzGG As DataColumn
        Private dcR17_GGTot As DataColumn
        Private dcR17_Redd As DataColumn
        Private dcR17_ReddEsteri As DataColumn
        Private dcR17_Riten As DataColumn
        Private dcR17_RITA As DataColumn
        Private dcR17_AddReg As DataColumn
        Private dcR17_Acc As DataColumn
        Private dcR17_SaldoAddCom As DataColumn
        Private dcR17_AccCor As DataColumn
        Private dcR17_CodTra390 As DataColumn
        Private dcR17_Tra391 As DataColumn
        Private dcR17_QuoReddEse As DataColumn
        Private dcR17_Ese463 As DataColumn
        Private dcR17_RedLav721 As DataColumn
        Private dcR17_Bonus723 As DataColumn
        Private dcR17_GGBonus726 As DataColumn
        Private dcR17_DaCU As DataColumn
        Private dcR18_CodPen As DataColumn
        Private dcR18_TfrAssente As DataColumn
        Private dcR18_AzzGG As DataColumn
        Private dcR18_GGTot As DataColumn
        Private dcR18_Redd As DataColumn
        Private dcR18_ReddEsteri As DataColumn
        Private dcR18_Riten As DataColumn
        Private dcR18_RITA As DataColumn
        Private dcR18_AddReg As DataColumn
        Private dcR18_Acc As DataColumn
        Private dcR18_SaldoAddCom As DataColumn
        Private dcR18_AccCor As DataColumn
        Private dcR18_CodTra390 As DataColumn
        Private dcR18_Tra391 As DataColumn
        Private dcR18_QuoReddEse As DataColumn
        Private dcR18_Ese463 As DataColumn
        Private dcR18_RedLav721 As DataColumn
        Private dcR18_Bonus723 As DataColumn
        Private dcR18_GGBonus726 As DataColumn
        Private dcR18_DaCU As DataColumn
        Private dcR19_CodPen As DataColumn
        Private dcR19_TfrAssente As DataColumn
        Private dcR19_AzzGG As DataColumn
        Private dcR19_GGTot As DataColumn
        Private dcR19_Redd As DataColumn
        Private dcR19_ReddEsteri As DataColumn
        Private dcR19_Riten As DataColumn
        Private dcR19_RITA As DataColumn
        Private dcR19_AddReg As DataColumn
        Private dcR19_Acc As DataColumn
        Private dcR19_SaldoAddCom As DataColumn
        Private dcR19_AccCor As DataColumn
        Private dcR19_CodTra390 As DataColumn
        Private dcR19_Tra391 As DataColumn
        Private dcR19_QuoReddEse As DataColumn
        Private dcR19_Ese463 As DataColumn
        Private dcR19_RedLav721 As DataColumn
        Private dcR19_Bonus723 As DataColumn
        Private dcR19_GGBonus726 As DataColumn
        Private dcR19_DaCU As DataColumn
        Private dcR20_CodPen As DataColumn
        Private dcR20_TfrAssente As DataColumn
        Private dcR20_AzzGG As DataColumn
        Private dcR20_GGTot As DataColumn
        Private dcR20_Redd As DataColumn
        Private dcR20_ReddEsteri As DataColumn
        Private dcR20_Riten As DataColumn
        Private dcR20_RITA As DataColumn
        Private dcR20_AddReg As DataColumn
        Private dcR20_Acc As DataColumn
        Private dcR20_SaldoAddCom As DataColumn
        Private dcR20_AccCor As DataColumn
        Private dcR20_CodTra390 As DataColumn
        Private dcR20_Tra391 As DataColumn
        Private dcR20_QuoReddEse As DataColumn
        Private dcR20_Ese463 As DataColumn
        Private dcR20_RedLav721 As DataColumn
        Private dcR20_Bonus723 As DataColumn
        Private dcR20_GGBonus726 As DataColumn
        Private dcR20_DaCU As DataColumn
        ''' <summary>
        ''' Counting from C1, R21 is the 21st block. Its first field, dcR21_CodPen, is block field
        ''' number 401 (20 blocks × 20 + 1).
        ''' </summary>
        Private dcR21_CodPen As DataColumn
        Private dcR21_TfrAssente As DataColumn
        Private dcR21_AzzGG As DataColumn
        Private dcR21_GGTot As DataColumn
        Private dcR21_Redd As DataColumn
        Private dcR21_ReddEsteri As DataColumn
        Private dcR21_Riten As DataColumn
        Private dcR21_RITA As DataColumn
        Private dcR21_AddReg As DataColumn
        Private dcR21_Acc As DataColumn
        Private dcR21_SaldoAddCom As DataColumn
        Private dcR21_AccCor As DataColumn
        Private dcR21_CodTra390 As DataColumn
        Private dcR21_Tra391 As DataColumn
        Private dcR21_QuoReddEse As DataColumn
        Private dcR21_Ese463 As DataColumn
        Private dcR21_RedLav721 As DataColumn
        Private dcR21_Bonus723 As DataColumn
        Private dcR21_GGBonus726 As DataColumn
        Private dcR21_DaCU As DataColumn
        Private dcR22_CodPen As DataColumn
        Private dcR22_TfrAssente As DataColumn
        Private dcR22_AzzGG As DataColumn
        Private dcR22_GGTot As DataColumn
        Private dcR22_Redd As DataColumn
        Private dcR22_ReddEsteri As DataColumn
        Private dcR22_Riten As DataColumn
        Private dcR22_RITA As DataColumn
        Private dcR22_AddReg As DataColumn
        Private dcR22_Acc As DataColumn
        Private dcR22_SaldoAddCom As DataColumn
        Private dcR22_AccCor As DataColumn
        Private dcR22_CodTra390 As DataColumn
        Private dcR22_Tra391 As DataColumn
        Private dcR22_QuoReddEse As DataColumn
        Private dcR22_Ese463 As DataColumn
        Private dcR22_RedLav721 As DataColumn
        Private dcR22_Bonus723 As DataColumn
        Private dcR22_GGBonus726 As DataColumn
        Private dcR22_DaCU As DataColumn
        Private dcR23_CodPen As DataColumn
        Private dcR23_TfrAssente As DataColumn
        Private dcR23_AzzGG As DataColumn
        Private dcR23_GGTot As DataColumn
        Private dcR23_Redd As DataColumn
        Private dcR23_ReddEsteri As DataColumn
        Private dcR23_Riten As DataColumn
        Private dcR23_RITA As DataColumn
        Private dcR23_AddReg As DataColumn
        Private dcR23_Acc As DataColumn
        Private dcR23_SaldoAddCom As DataColumn
        Private dcR23_AccCor As DataColumn
        Private dcR23_CodTra390 As DataColumn
        Private dcR23_Tra391 As DataColumn
        Private dcR23_QuoReddEse As DataColumn
        Private dcR23_Ese463 As DataColumn
        Private dcR23_RedLav721 As DataColumn
        Private dcR23_Bonus723 As DataColumn
        Private dcR23_GGBonus726 As DataColumn
        Private dcR23_DaCU As DataColumn
        Private dcR24_CodPen As DataColumn
        Private dcR24_TfrAssente As DataColumn
        Private dcR24_AzzGG As DataColumn
        Private dcR24_GGTot As DataColumn
        Private dcR24_Redd As DataColumn
        Private dcR24_ReddEsteri As DataColumn
        Private dcR24_Riten As DataColumn
        Private dcR24_RITA As DataColumn
        Private dcR24_AddReg As DataColumn
        Private dcR24_Acc As DataColumn
        Private dcR24_SaldoAddCom As DataColumn
        Private dcR24_AccCor As DataColumn
        Private dcR24_CodTra390 As DataColumn
        Private dcR24_Tra391 As DataColumn
        Private dcR24_QuoReddEse As DataColumn
        Private dcR24_Ese463 As DataColumn
        Private dcR24_RedLav721 As DataColumn
        Private dcR24_Bonus723 As DataColumn
        Private dcR24_GGBonus726 As DataColumn
        Private dcR24_DaCU As DataColumn
        ''' <summary>
        ''' Bonus723 and GGBonus726 are the 18th and 19th suffixes of each block. Outside the blocks
        ''' they appear again only in C5 and C14, for example dcC5_Bonus723 and dcC14_GGBonus726.
        ''' </summary>
        Private dcR25_CodPen As DataColumn
        Private dcR25_TfrAssente As DataColumn
        Private dcR25_AzzGG As DataColumn
        Private dcR25_GGTot As DataColumn
        Private dcR25_Redd As DataColumn
        Private dcR25_ReddEsteri As DataColumn
        Private dcR25_Riten As DataColumn
        Private dcR25_RITA As DataColumn
        Private dcR25_AddReg As DataColumn
        Private dcR25_Acc As DataColumn
        Private dcR25_SaldoAddCom As DataColumn
        Private dcR25_AccCor As DataColumn
        Private dcR25_CodTra390 As DataColumn
        Private dcR25_Tra391 As DataColumn
        Private dcR25_QuoReddEse As DataColumn
        Private dcR25_Ese463 As DataColumn
        Private dcR25_RedLav721 As DataColumn
        Private dcR25_Bonus723 As DataColumn
        Private dcR25_GGBonus726 As DataColumn
        Private dcR25_DaCU As DataColumn
        Private dcR26_CodPen As DataColumn
        Private dcR26_TfrAssente As DataColumn
        Private dcR26_AzzGG As DataColumn
        Private dcR26_GGTot As DataColumn
        Private dcR26_Redd As DataColumn
        Private dcR26_ReddEsteri As DataColumn
        Private dcR26_Riten As DataColumn
        Private dcR26_RITA As DataColumn
        Private dcR26_AddReg As DataColumn
        Private dcR26_Acc As DataColumn
        Private dcR26_SaldoAddCom As DataColumn
        Private dcR26_AccCor As DataColumn
        Private dcR26_CodTra390 As DataColumn
        Private dcR26_Tra391 As DataColumn
        Private dcR26_QuoReddEse As DataColumn
        Private dcR26_Ese463 As DataColumn
        Private dcR26_RedLav721 As DataColumn
        Private dcR26_Bonus723 As DataColumn
        Private dcR26_GGBonus726 As DataColumn
        Private dcR26_DaCU As DataColumn
        Private dcR27_CodPen As DataColumn
        Private dcR27_TfrAssente As DataColumn
        Private dcR27_AzzGG As DataColumn
        Private dcR27_GGTot As DataColumn
        Private dcR27_Redd As DataColumn
        Private dcR27_ReddEsteri As DataColumn
        Private dcR27_Riten As DataColumn
        Private dcR27_RITA As DataColumn
        Private dcR27_AddReg As DataColumn
        Private dcR27_Acc As DataColumn
        Private dcR27_SaldoAddCom As DataColumn
        Private dcR27_AccCor As DataColumn
        Private dcR27_CodTra390 As DataColumn
        Private dcR27_Tra391 As DataColumn
        Private dcR27_QuoReddEse As DataColumn
        Private dcR27_Ese463 As DataColumn
        Private dcR27_RedLav721 As DataColumn
        Private dcR27_Bonus723 As DataColumn
        Private dcR27_GGBonus726 As DataColumn
        Private dcR27_DaCU As DataColumn
        Private dcR28_CodPen As DataColumn
        Private dcR28_TfrAssente As DataColumn
        Private dcR28_AzzGG As DataColumn
        Private dcR28_GGTot As DataColumn
        Private dcR28_Redd As DataColumn
        Private dcR28_ReddEsteri As DataColumn
        Private dcR28_Riten As DataColumn
        Private dcR28_RITA As DataColumn
        Private dcR28_AddReg As DataColumn
        Private dcR28_Acc As DataColumn
        Private dcR28_SaldoAddCom As DataColumn
        Private dcR28_AccCor As DataColumn
        Private dcR28_CodTra390 As DataColumn
        Private dcR28_Tra391 As DataColumn
        Private dcR28_QuoReddEse As DataColumn
        Private dcR28_Ese463 As DataColumn
        Private dcR28_RedLav721 As DataColumn
        Private dcR28_Bonus723 As DataColumn
        Private dcR28_GGBonus726 As DataColumn
        Private dcR28_DaCU As DataColumn
        Private dcR29_CodPen As DataColumn
        Private dcR29_TfrAssente As DataColumn
        Private dcR29_AzzGG As DataColumn
        Private dcR29_GGTot As DataColumn
        Private dcR29_Redd As DataColumn
        Private dcR29_ReddEsteri As DataColumn
        Private dcR29_Riten As DataColumn
        Private dcR29_RITA As DataColumn
        Private dcR29_AddReg As DataColumn
        Private dcR29_Acc As DataColumn
        Private dcR29_SaldoAddCom As DataColumn
        Private dcR29_AccCor As DataColumn
        Private dcR29_CodTra390 As DataColumn
        Private dcR29_Tra391 As DataColumn
        Private dcR29_QuoReddEse As DataColumn
        Private dcR29_Ese463 As DataColumn
        Private dcR29_RedLav721 As DataColumn
        Private dcR29_Bonus723 As DataColumn
        Private dcR29_GGBonus726 As DataColumn
        Private dcR29_DaCU As DataColumn
        ''' <summary>
        ''' R30 is the last block. 30 × 20 = 600 block fields end at dcR30_DaCU. The other 150
        ''' fields are 12 at the top, dcNumInsUltRighiSezI, 23 in C4, 84 from C5 through C15, and 30
        ''' from C16 onward.
        ''' </summary>
        Private dcR30_CodPen As DataColumn
        Private dcR30_TfrAssente As DataColumn
        Private dcR30_AzzGG As DataColumn
        Private dcR30_GGTot As DataColumn
        Private dcR30_Redd As DataColumn
        Private dcR30_ReddEsteri As DataColumn
        Private dcR30_Riten As DataColumn
        Private dcR30_RITA As DataColumn
        Private dcR30_AddReg As DataColumn
        Private dcR30_Acc As DataColumn
        Private dcR30_SaldoAddCom As DataColumn
        Private dcR30_AccCor As DataColumn
        Private dcR30_CodTra390 As DataColumn
        Private dcR30_Tra391 As DataColumn
        Private dcR30_QuoReddEse As DataColumn
        Private dcR30_Ese463 As DataColumn
        Private dcR30_RedLav721 As DataColumn
        Private dcR30_Bonus723 As DataColumn
        Private dcR30_GGBonus726 As DataColumn
        Private dcR30_DaCU As DataColumn
        ''' <summary>
        ''' The C16 section has 12 fields before dcC5_LavSport and four Tot-prefixed fields after
        ''' it. It mixes names without an underscore, such as dcC16TassOrd, with names that have
        ''' one, such as dcC16_BarTassord, so names must be copied exactly.
        ''' </summary>
        Private dcC16ReddSettTur As DataColumn
        Private dcC16TassOrd As DataColumn
        Private dcC16ImpSost As DataColumn
        Private dcC16RitImpSost As DataColumn
        ''' <summary>
        ''' dcC16ImpSostDeb here and dcC16ImpSosDeb further down are two different fields whose
        ''' names differ by one letter. Each holds its own column reference.
        ''' </summary>
        Private dcC16ImpSostDeb As DataColumn
        Private dcC16_BarTassord As DataColumn
        ''' <summary>
        ''' dcC16_BarTasssost has three s's in a row. That exact spelling is the identifier, and any
        ''' other spelling will not resolve to this field.
        ''' </summary>
        Private dcC16_BarTasssost As DataColumn
        Private dcC16_BarAssReq As DataColumn
        Private dcC16SommeAssTO As DataColumn
        Private dcC16ImpSosDeb As DataColumn
        Private dcC16EccImp As DataColumn
        ''' <summary>
        ''' dcNumInsUltRighiC16 sits between the main C16 fields and the C16Tot fields.
        ''' </summary>
        Private dcNumInsUltRighiC16 As DataColumn
        ''' <summary>
        ''' dcC5_LavSport has the C5 prefix but is declared among the C16 fields. Moving it, or any
        ''' other declaration here, changes nothing at runtime, because a DataTable's column order
        ''' comes from the order columns are added to its Columns collection, not from field order.
        ''' </summary>
        Private dcC5_LavSport As DataColumn
        ''' <summary>
        ''' The four C16Tot fields put a Tot prefix on the stems of dcC16ReddSettTur, dcC16TassOrd,
        ''' dcC16ImpSost and dcC16RitImpSost.
        ''' </summary>
        Private dcC16TotReddSettTur As DataColumn
        Private dcC16TotTassOrd As DataColumn
        Private dcC16TotImpSost As DataColumn
        Private dcC16TotRitImpSost As DataColumn
        Private dcNumInsUltRighiC17 As DataColumn
        ''' <summary>
        ''' C17 has seven fields, five of them starting with Tot. dcC17TotBenefBase,
        ''' dcC17TotBenefInfMil and dcC17TotBenefSupMil share the TotBenef stem. dcC17TotFiglCar and
        ''' dcC17TotFiglCarInf2Mil share the TotFiglCar stem.
        ''' </summary>
        Private dcC17MaggReddImp As DataColumn
        Private dcC17RiduzReddImp As DataColumn
        Private dcC17TotBenefBase As DataColumn
        Private dcC17TotBenefInfMil As DataColumn
        Private dcC17TotBenefSupMil As DataColumn
        Private dcC17TotFiglCar As DataColumn
        Private dcC17TotFiglCarInf2Mil As DataColumn
        ''' <summary>
        ''' dcReddLavSport and dcBaseImpSost have no section prefix. dcReddLavSport is a separate
        ''' field from dcC5_LavSport.
        ''' </summary>
        Private dcReddLavSport As DataColumn
        Private dcBaseImpSost As DataColumn
        ''' <summary>
        ''' The three Sys_-prefixed fields are declared last. Like every field here, each is Nothing
        ''' until assigned. DataRow's indexer throws ArgumentNullException when given a Nothing
        ''' DataColumn, so a field must be set before any row is read through it.
        ''' </summary>
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

    End Class
End Class
