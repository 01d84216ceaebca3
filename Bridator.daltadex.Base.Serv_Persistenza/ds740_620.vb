Partial Public Class ds740_620

    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    <DebuggerStepThrough()>
    Partial Public Class _740_620DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Every field here references a System.Data.DataColumn and has no initializer, so each one
        ''' is Nothing until it is assigned. Reading a column through one of them before that raises
        ''' a NullReferenceException. A DataColumn can belong to only one DataTable at a time, so a
        ''' column object held here cannot be added to a second table while it is still part of this
        ''' one. Because of the DebuggerStepThrough attribute on the class, the debugger steps over
        ''' its members instead of into them.
        ''' </summary>
        Private dcFLAG As System.Data.DataColumn
        ''' <summary>
        ''' dcDatVar and dcOraVar are declared as a pair with the same Var ending. They are two
        ''' separate DataColumn references, so assigning one leaves the other Nothing. Like every
        ''' field here they are Private, so code in the outer ds740_620 class cannot read them
        ''' directly; only members of _740_620DataTable can.
        ''' </summary>
        Private dcDatVar As System.Data.DataColumn
        ''' <summary>
        ''' dcOraVar is the third of the twelve fields that come before the C1 row block. Those
        ''' twelve run from dcFLAG to dcC_RienIT, and none of them carries a section number followed
        ''' by an underscore.
        ''' </summary>
        Private dcOraVar As System.Data.DataColumn
        ''' <summary>
        ''' Visual Basic ignores case in identifiers, so a new field named dcFlag would clash with
        ''' dcFLAG. dcFlagEdit is a separate field because its spelling differs, not its case.
        ''' </summary>
        Private dcFlagEdit As System.Data.DataColumn
        ''' <summary>
        ''' dcChiavePadre and dcChiaveCustom share the Chiave stem, so a search for that stem
        ''' returns both. They are distinct fields, and nothing in these declarations ties one to
        ''' the other.
        ''' </summary>
        Private dcChiavePadre As System.Data.DataColumn
        Private dcChiaveCustom As System.Data.DataColumn
        ''' <summary>
        ''' dcProvenienza and dcProvenienza2 differ only by the trailing 2. A search for
        ''' dcProvenienza finds both, so a rename of the first by plain text replacement also
        ''' changes the second unless the match is limited to whole words.
        ''' </summary>
        Private dcProvenienza As System.Data.DataColumn
        Private dcProvenienza2 As System.Data.DataColumn
        ''' <summary>
        ''' No section group among the 750 fields declared here repeats the ForzaQuadro name, so
        ''' this field has no parallel that must change with it.
        ''' </summary>
        Private dcForzaQuadro As System.Data.DataColumn
        ''' <summary>
        ''' A namesake of this field with an _II ending, dcDatiModCU_II, is declared much further
        ''' down, between the C6 and C7 fields. They are two independent references, so code that
        ''' sets or reads one must not assume the other holds the same DataColumn. A search for
        ''' dcDatiModCU returns both.
        ''' </summary>
        Private dcDatiModCU As System.Data.DataColumn
        ''' <summary>
        ''' dcCalc_C has an underscore followed by C, but its prefix is Calc and not C plus a
        ''' number. A search for names shaped C&lt;number&gt;_ therefore does not find it.
        ''' </summary>
        Private dcCalc_C As System.Data.DataColumn
        ''' <summary>
        ''' dcC_RienIT starts with dcC like every section field, but an underscore follows the C
        ''' instead of a digit. A search for dcC alone returns it together with all C-section
        ''' fields, while a search for dcC followed by a digit skips it.
        ''' </summary>
        Private dcC_RienIT As System.Data.DataColumn
        ''' <summary>
        ''' The C1_ fields open the first of thirty row blocks. They run C1, C2 and C3, then R4 to
        ''' R12, then R13 to R30 further down after the C15 fields. Each block has the same twenty
        ''' suffixes in the same order, CodPen through DaCU. That gives 3 + 9 + 18 = 30 blocks and
        ''' 30 × 20 = 600 fields. A suffix added to or removed from one block has to be added to or
        ''' removed from the other twenty-nine as well, or the blocks stop lining up.
        ''' </summary>
        Private dcC1_CodPen As System.Data.DataColumn
        ''' <summary>
        ''' Count only the row-block fields in declaration order. Suffix position p of row n then
        ''' sits at ordinal (n - 1) × 20 + p, because the blocks are declared in row order.
        ''' C1_TfrAssente is row 1, position 2, so its ordinal is 0 × 20 + 2 = 2, and the C1 block
        ''' covers ordinals 1 to 20.
        ''' </summary>
        Private dcC1_TfrAssente As System.Data.DataColumn
        ''' <summary>
        ''' AzzGG is position 3 in every block. It differs from GGTot at position 4 and from
        ''' GGBonus726 at position 19, yet a search for GG within one block returns all three.
        ''' </summary>
        Private dcC1_AzzGG As System.Data.DataColumn
        ''' <summary>
        ''' GGTot is position 4. The C5 group also declares a C5_GGTot, which belongs to no row
        ''' block, so a change applied to the thirty GGTot row fields leaves C5_GGTot untouched.
        ''' </summary>
        Private dcC1_GGTot As System.Data.DataColumn
        ''' <summary>
        ''' A text search for C1_Redd also matches C1_ReddEsteri, because Redd is the start of
        ''' ReddEsteri. A rename done by plain text replacement would therefore alter positions 5
        ''' and 6 of every block.
        ''' </summary>
        Private dcC1_Redd As System.Data.DataColumn
        Private dcC1_ReddEsteri As System.Data.DataColumn
        ''' <summary>
        ''' The Riten stem at position 7 also appears outside the row blocks, in C5_TotRiten, in
        ''' C7_Riten through C8C_Riten and in C9_TotRiten. Those fields keep their own names, so a
        ''' change to the row suffixes does not reach them.
        ''' </summary>
        Private dcC1_Riten As System.Data.DataColumn
        ''' <summary>
        ''' RITA is written in capitals here and in every other block, as well as in C5_RITA and
        ''' C10_RITA. Visual Basic ignores case in identifiers, so dcC1_Rita in code refers to this
        ''' same field, and a new field that differs from it only in case will not compile.
        ''' </summary>
        Private dcC1_RITA As System.Data.DataColumn
        ''' <summary>
        ''' AddReg at position 9 is followed by Acc, SaldoAddCom and AccCor. SaldoAddCom contains
        ''' AddCom, not AddReg, so within one block a search for AddReg finds one field and a search
        ''' for Add finds two.
        ''' </summary>
        Private dcC1_AddReg As System.Data.DataColumn
        ''' <summary>
        ''' Acc at position 10 is the start of AccCor at position 12, so a search for C1_Acc returns
        ''' both. The C7 to C8C groups use Acconto and AccontoCor instead, and a search for _Acc
        ''' matches those as well.
        ''' </summary>
        Private dcC1_Acc As System.Data.DataColumn
        Private dcC1_SaldoAddCom As System.Data.DataColumn
        Private dcC1_AccCor As System.Data.DataColumn
        ''' <summary>
        ''' CodTra390 and Tra391 sit at positions 13 and 14. C14 declares the same two suffixes in
        ''' the same order, while the C5 group declares only Tra391.
        ''' </summary>
        Private dcC1_CodTra390 As System.Data.DataColumn
        Private dcC1_Tra391 As System.Data.DataColumn
        ''' <summary>
        ''' A search for the string _QuoReddEse finds the thirty row fields at position 15 but
        ''' neither C5_TotQuoReddEse nor dcC14QuoReddEse, since in those two names the text before
        ''' QuoReddEse is Tot or C14 instead of an underscore.
        ''' </summary>
        Private dcC1_QuoReddEse As System.Data.DataColumn
        ''' <summary>
        ''' Ese463 at position 16 recurs as C5_TotEse463 and C14_Ese463. RedLav721, Bonus723 and
        ''' GGBonus726 at positions 17 to 19 recur in both C5 and C14 without a Tot prefix.
        ''' </summary>
        Private dcC1_Ese463 As System.Data.DataColumn
        Private dcC1_RedLav721 As System.Data.DataColumn
        Private dcC1_Bonus723 As System.Data.DataColumn
        Private dcC1_GGBonus726 As System.Data.DataColumn
        ''' <summary>
        ''' DaCU is position 20 and closes every block, so C1_DaCU is ordinal 20, and C1 to C3
        ''' together end at ordinal 60. Neither the C5 nor the C14 fields declared here include a
        ''' DaCU name.
        ''' </summary>
        Private dcC1_DaCU As System.Data.DataColumn
        ''' <summary>
        ''' The C2_ fields repeat the twenty C1_ suffixes in the same order.
        ''' </summary>
        Private dcC2_CodPen As System.Data.DataColumn
        ''' <summary>
        ''' The C2 block covers ordinals 21 to 40 under (n - 1) × 20 + p. C2_TfrAssente is 1 × 20 +
        ''' 2 = 22. C2 follows C1 directly, with no other field between them.
        ''' </summary>
        Private dcC2_TfrAssente As System.Data.DataColumn
        Private dcC2_AzzGG As System.Data.DataColumn
        Private dcC2_GGTot As System.Data.DataColumn
        Private dcC2_Redd As System.Data.DataColumn
        Private dcC2_ReddEsteri As System.Data.DataColumn
        Private dcC2_Riten As System.Data.DataColumn
        Private dcC2_RITA As System.Data.DataColumn
        Private dcC2_AddReg As System.Data.DataColumn
        Private dcC2_Acc As System.Data.DataColumn
        Private dcC2_SaldoAddCom As System.Data.DataColumn
        Private dcC2_AccCor As System.Data.DataColumn
        Private dcC2_CodTra390 As System.Data.DataColumn
        Private dcC2_Tra391 As System.Data.DataColumn
        Private dcC2_QuoReddEse As System.Data.DataColumn
        Private dcC2_Ese463 As System.Data.DataColumn
        Private dcC2_RedLav721 As System.Data.DataColumn
        Private dcC2_Bonus723 As System.Data.DataColumn
        Private dcC2_GGBonus726 As System.Data.DataColumn
        ''' <summary>
        ''' C2_DaCU is ordinal 2 × 20 = 40, the last C2 field before C3 begins.
        ''' </summary>
        Private dcC2_DaCU As System.Data.DataColumn
        ''' <summary>
        ''' C3 is the last row block with the C prefix. The row series resumes as R4 after the
        ''' NumInsUltRighiSezI and C4 fields.
        ''' </summary>
        Private dcC3_CodPen As System.Data.DataColumn
        ''' <summary>
        ''' C3 covers ordinals 41 to 60, and C3_TfrAssente is 2 × 20 + 2 = 42. Fields cannot be
        ''' indexed by number in Visual Basic, so code that walks rows 1 to 3 has to name each field
        ''' explicitly or reach the columns another way, such as reflection or the table's Columns
        ''' collection.
        ''' </summary>
        Private dcC3_TfrAssente As System.Data.DataColumn
        Private dcC3_AzzGG As System.Data.DataColumn
        Private dcC3_GGTot As System.Data.DataColumn
        Private dcC3_Redd As System.Data.DataColumn
        Private dcC3_ReddEsteri As System.Data.DataColumn
        Private dcC3_Riten As System.Data.DataColumn
        Private dcC3_RITA As System.Data.DataColumn
        Private dcC3_AddReg As System.Data.DataColumn
        Private dcC3_Acc As System.Data.DataColumn
        Private dcC3_SaldoAddCom As System.Data.DataColumn
        Private dcC3_AccCor As System.Data.DataColumn
        Private dcC3_CodTra390 As System.Data.DataColumn
        Private dcC3_Tra391 As System.Data.DataColumn
        Private dcC3_QuoReddEse As System.Data.DataColumn
        Private dcC3_Ese463 As System.Data.DataColumn
        Private dcC3_RedLav721 As System.Data.DataColumn
        Private dcC3_Bonus723 As System.Data.DataColumn
        Private dcC3_GGBonus726 As System.Data.DataColumn
        ''' <summary>
        ''' C3_DaCU is ordinal 60. Twenty-four fields follow before R4_CodPen, ordinal 61:
        ''' dcNumInsUltRighiSezI, the twenty-two C4_ fields and dcNumInsUltRighiC4.
        ''' </summary>
        Private dcC3_DaCU As System.Data.DataColumn
        ''' <summary>
        ''' This field shares a name stem with NumInsUltRighiC4, NumInsUltRighiC16 and
        ''' NumInsUltRighiC17. Only the section part at the end differs.
        ''' </summary>
        Private dcNumInsUltRighiSezI As System.Data.DataColumn
        ''' <summary>
        ''' None of the C4_ fields use the twenty row suffixes, so a change to the row blocks does
        ''' not carry over to this group. The Tot names here appear after the non-Tot names.
        ''' </summary>
        Private dcC4_CodPremio As System.Data.DataColumn
        ''' <summary>
        ''' The C4 group declares twenty-two fields, from C4_CodPremio to C4_TotPremio, and
        ''' dcNumInsUltRighiC4 follows right after them.
        ''' </summary>
        Private dcC4_TassazOrd As System.Data.DataColumn
        Private dcC4_ImpostaSost As System.Data.DataColumn
        Private dcC4_Ritenute As System.Data.DataColumn
        Private dcC4_Benefit As System.Data.DataColumn
        Private dcC4_BenefitTassOrd As System.Data.DataColumn
        ''' <summary>
        ''' C4_BarTassord writes ord in lower case, while C4_TassazOrd capitalises Ord. Identifier
        ''' case does not matter in Visual Basic, so dcC4_BarTassOrd in code reaches this same
        ''' field. The C16 fields include one with the same tail, C16_BarTassord.
        ''' </summary>
        Private dcC4_BarTassord As System.Data.DataColumn
        ''' <summary>
        ''' C4_BarTassord, C4_BarImpostaSost and C4_BarAssRequisiti form a trio of Bar names. The
        ''' C16 fields have a trio with shorter names: C16_BarTassord, C16_BarTasssost and
        ''' C16_BarAssReq.
        ''' </summary>
        Private dcC4_BarImpostaSost As System.Data.DataColumn
        Private dcC4_BarAssRequisiti As System.Data.DataColumn
        ''' <summary>
        ''' SommeTassazOrd and SommeImpostaSost use Somme, while C4_SomImpSost further down uses the
        ''' shortened Som. C4_SommeImpostaSost and C4_SomImpSost are two distinct fields, and a
        ''' search for Somme does not find the second.
        ''' </summary>
        Private dcC4_SommeTassazOrd As System.Data.DataColumn
        Private dcC4_SommeImpostaSost As System.Data.DataColumn
        Private dcC4_Debito As System.Data.DataColumn
        Private dcC4_Eccedenza As System.Data.DataColumn
        ''' <summary>
        ''' TotTassazOrd, TotImpostaSost and TotRitenute repeat the names of C4_TassazOrd,
        ''' C4_ImpostaSost and C4_Ritenute declared above, with Tot in front.
        ''' </summary>
        Private dcC4_TotTassazOrd As System.Data.DataColumn
        Private dcC4_TotImpostaSost As System.Data.DataColumn
        Private dcC4_TotRitenute As System.Data.DataColumn
        Private dcC4_SomImpSost As System.Data.DataColumn
        ''' <summary>
        ''' TotBenefitCod1 and TotBenefitCod2 are followed by BenefitOrdCod1 and BenefitOrdCod2. The
        ''' trailing 1 and 2 are part of the names, so a search for Cod1 returns two C4 fields, and
        ''' so does a search for Cod2.
        ''' </summary>
        Private dcC4_TotBenefitCod1 As System.Data.DataColumn
        Private dcC4_TotBenefitCod2 As System.Data.DataColumn
        Private dcC4_BenefitOrdCod1 As System.Data.DataColumn
        Private dcC4_BenefitOrdCod2 As System.Data.DataColumn
        ''' <summary>
        ''' C4_TotPremio and C4_CodPremio at the top of the group share the Premio ending and
        ''' bracket the twenty-two C4_ fields.
        ''' </summary>
        Private dcC4_TotPremio As System.Data.DataColumn
        ''' <summary>
        ''' dcNumInsUltRighiC4 follows its group, as dcNumInsUltRighiSezI follows the C3 block and
        ''' dcNumInsUltRighiC16 follows eleven C16 fields. dcNumInsUltRighiC17, by contrast, comes
        ''' before the C17 fields.
        ''' </summary>
        Private dcNumInsUltRighiC4 As System.Data.DataColumn
        ''' <summary>
        ''' Row numbers 1 to 3 use the C prefix and rows 4 to 30 use the R prefix. A name built from
        ''' a row number therefore takes C for a number up to 3 and R above it. For example, row 3
        ''' gives C3_Redd and row 4 gives R4_Redd.
        ''' </summary>
        Private dcR4_CodPen As System.Data.DataColumn
        ''' <summary>
        ''' R4 covers ordinals 61 to 80 and is the first block with the R prefix. R4_TfrAssente is 3
        ''' × 20 + 2 = 62.
        ''' </summary>
        Private dcR4_TfrAssente As System.Data.DataColumn
        Private dcR4_AzzGG As System.Data.DataColumn
        Private dcR4_GGTot As System.Data.DataColumn
        ''' <summary>
        ''' Under the ordinal rule, R4_Redd is row 4, position 5, so 3 × 20 + 5 = 65.
        ''' </summary>
        Private dcR4_Redd As System.Data.DataColumn
        Private dcR4_ReddEsteri As System.Data.DataColumn
        Private dcR4_Riten As System.Data.DataColumn
        Private dcR4_RITA As System.Data.DataColumn
        Private dcR4_AddReg As System.Data.DataColumn
        Private dcR4_Acc As System.Data.DataColumn
        Private dcR4_SaldoAddCom As System.Data.DataColumn
        Private dcR4_AccCor As System.Data.DataColumn
        Private dcR4_CodTra390 As System.Data.DataColumn
        Private dcR4_Tra391 As System.Data.DataColumn
        Private dcR4_QuoReddEse As System.Data.DataColumn
        Private dcR4_Ese463 As System.Data.DataColumn
        Private dcR4_RedLav721 As System.Data.DataColumn
        Private dcR4_Bonus723 As System.Data.DataColumn
        Private dcR4_GGBonus726 As System.Data.DataColumn
        Private dcR4_DaCU As System.Data.DataColumn
        ''' <summary>
        ''' R5 starts here at ordinal 4 × 20 + 1 = 81 and ends with R5_DaCU at 100. Visual Basic
        ''' ignores case, so dcr5_codpen in code is this same field.
        ''' </summary>
        Private dcR5_CodPen As System.Data.DataColumn
        Private dcR5_TfrAssente As System.Data.DataColumn
        Private dcR5_AzzGG As System.Data.DataColumn
        Private dcR5_GGTot As System.Data.DataColumn
        Private dcR5_Redd As System.Data.DataColumn
        Private dcR5_ReddEsteri As System.Data.DataColumn
        Private dcR5_Riten As System.Data.DataColumn
        Private dcR5_RITA As System.Data.DataColumn
        Private dcR5_AddReg As System.Data.DataColumn
        Private dcR5_Acc As System.Data.DataColumn
        Private dcR5_SaldoAddCom As System.Data.DataColumn
        Private dcR5_AccCor As System.Data.DataColumn
        Private dcR5_CodTra390 As System.Data.DataColumn
        Private dcR5_Tra391 As System.Data.DataColumn
        Private dcR5_QuoReddEse As System.Data.DataColumn
        Private dcR5_Ese463 As System.Data.DataColumn
        Private dcR5_RedLav721 As System.Data.DataColumn
        Private dcR5_Bonus723 As System.Data.DataColumn
        Private dcR5_GGBonus726 As System.Data.DataColumn
        Private dcR5_DaCU As System.Data.DataColumn
        ''' <summary>
        ''' R6 spans ordinals 101 to 120. R6_RITA, position 8, is 5 × 20 + 8 = 108.
        ''' </summary>
        Private dcR6_CodPen As System.Data.DataColumn
        Private dcR6_TfrAssente As System.Data.DataColumn
        Private dcR6_AzzGG As System.Data.DataColumn
        Private dcR6_GGTot As System.Data.DataColumn
        Private dcR6_Redd As System.Data.DataColumn
        Private dcR6_ReddEsteri As System.Data.DataColumn
        Private dcR6_Riten As System.Data.DataColumn
        Private dcR6_RITA As System.Data.DataColumn
        Private dcR6_AddReg As System.Data.DataColumn
        Private dcR6_Acc As System.Data.DataColumn
        Private dcR6_SaldoAddCom As System.Data.DataColumn
        Private dcR6_AccCor As System.Data.DataColumn
        Private dcR6_CodTra390 As System.Data.DataColumn
        Private dcR6_Tra391 As System.Data.DataColumn
        Private dcR6_QuoReddEse As System.Data.DataColumn
        Private dcR6_Ese463 As System.Data.DataColumn
        Private dcR6_RedLav721 As System.Data.DataColumn
        Private dcR6_Bonus723 As System.Data.DataColumn
        Private dcR6_GGBonus726 As System.Data.DataColumn
        Private dcR6_DaCU As System.Data.DataColumn
        ''' <summary>
        ''' R7 spans ordinals 121 to 140. R7_AccCor, position 12, is 6 × 20 + 12 = 132.
        ''' </summary>
        Private dcR7_CodPen As System.Data.DataColumn
        Private dcR7_TfrAssente As System.Data.DataColumn
        Private dcR7_AzzGG As System.Data.DataColumn
        Private dcR7_GGTot As System.Data.DataColumn
        Private dcR7_Redd As System.Data.DataColumn
        Private dcR7_ReddEsteri As System.Data.DataColumn
        Private dcR7_Riten As System.Data.DataColumn
        Private dcR7_RITA As System.Data.DataColumn
        Private dcR7_AddReg As System.Data.DataColumn
        Private dcR7_Acc As System.Data.DataColumn
        Private dcR7_SaldoAddCom As System.Data.DataColumn
        Private dcR7_AccCor As System.Data.DataColumn
        Private dcR7_CodTra390 As System.Data.DataColumn
        Private dcR7_Tra391 As System.Data.DataColumn
        Private dcR7_QuoReddEse As System.Data.DataColumn
        Private dcR7_Ese463 As System.Data.DataColumn
        Private dcR7_RedLav721 As System.Data.DataColumn
        Private dcR7_Bonus723 As System.Data.DataColumn
        Private dcR7_GGBonus726 As System.Data.DataColumn
        Private dcR7_DaCU As System.Data.DataColumn
        ''' <summary>
        ''' R8 spans 141 to 160, with R8_CodPen at 141. The ordinal rule counts row fields only, so
        ''' the twenty-four fields between C3 and R4 do not shift R8's numbers.
        ''' </summary>
        Private dcR8_CodPen As System.Data.DataColumn
        Private dcR8_TfrAssente As System.Data.DataColumn
        Private dcR8_AzzGG As System.Data.DataColumn
        Private dcR8_GGTot As System.Data.DataColumn
        Private dcR8_Redd As System.Data.DataColumn
        Private dcR8_ReddEsteri As System.Data.DataColumn
        Private dcR8_Riten As System.Data.DataColumn
        Private dcR8_RITA As System.Data.DataColumn
        Private dcR8_AddReg As System.Data.DataColumn
        Private dcR8_Acc As System.Data.DataColumn
        Private dcR8_SaldoAddCom As System.Data.DataColumn
        Private dcR8_AccCor As System.Data.DataColumn
        Private dcR8_CodTra390 As System.Data.DataColumn
        Private dcR8_Tra391 As System.Data.DataColumn
        Private dcR8_QuoReddEse As System.Data.DataColumn
        Private dcR8_Ese463 As System.Data.DataColumn
        Private dcR8_RedLav721 As System.Data.DataColumn
        Private dcR8_Bonus723 As System.Data.DataColumn
        Private dcR8_GGBonus726 As System.Data.DataColumn
        Private dcR8_DaCU As System.Data.DataColumn
        ''' <summary>
        ''' R9 spans 161 to 180. R9_QuoReddEse, position 15, is 8 × 20 + 15 = 175.
        ''' </summary>
        Private dcR9_CodPen As System.Data.DataColumn
        Private dcR9_TfrAssente As System.Data.DataColumn
        Private dcR9_AzzGG As System.Data.DataColumn
        Private dcR9_GGTot As System.Data.DataColumn
        Private dcR9_Redd As System.Data.DataColumn
        Private dcR9_ReddEsteri As System.Data.DataColumn
        Private dcR9_Riten As System.Data.DataColumn
        Private dcR9_RITA As System.Data.DataColumn
        Private dcR9_AddReg As System.Data.DataColumn
        Private dcR9_Acc As System.Data.DataColumn
        Private dcR9_SaldoAddCom As System.Data.DataColumn
        Private dcR9_AccCor As System.Data.DataColumn
        Private dcR9_CodTra390 As System.Data.DataColumn
        Private dcR9_Tra391 As System.Data.DataColumn
        Private dcR9_QuoReddEse As System.Data.DataColumn
        Private dcR9_Ese463 As System.Data.DataColumn
        Private dcR9_RedLav721 As System.Data.DataColumn
        Private dcR9_Bonus723 As System.Data.DataColumn
        Private dcR9_GGBonus726 As System.Data.DataColumn
        Private dcR9_DaCU As System.Data.DataColumn
        ''' <summary>
        ''' R10 spans 181 to 200 and is the first block with a two-digit number. Row 1 uses C1, so
        ''' no R1 block exists, and a text search for dcR1 matches only R10 to R19.
        ''' </summary>
        Private dcR10_CodPen As System.Data.DataColumn
        Private dcR10_TfrAssente As System.Data.DataColumn
        Private dcR10_AzzGG As System.Data.DataColumn
        Private dcR10_GGTot As System.Data.DataColumn
        Private dcR10_Redd As System.Data.DataColumn
        Private dcR10_ReddEsteri As System.Data.DataColumn
        Private dcR10_Riten As System.Data.DataColumn
        Private dcR10_RITA As System.Data.DataColumn
        Private dcR10_AddReg As System.Data.DataColumn
        Private dcR10_Acc As System.Data.DataColumn
        Private dcR10_SaldoAddCom As System.Data.DataColumn
        Private dcR10_AccCor As System.Data.DataColumn
        Private dcR10_CodTra390 As System.Data.DataColumn
        Private dcR10_Tra391 As System.Data.DataColumn
        Private dcR10_QuoReddEse As System.Data.DataColumn
        Private dcR10_Ese463 As System.Data.DataColumn
        Private dcR10_RedLav721 As System.Data.DataColumn
        Private dcR10_Bonus723 As System.Data.DataColumn
        Private dcR10_GGBonus726 As System.Data.DataColumn
        Private dcR10_DaCU As System.Data.DataColumn
        ''' <summary>
        ''' R11 spans 201 to 220. R11_Bonus723, position 18, is 10 × 20 + 18 = 218.
        ''' </summary>
        Private dcR11_CodPen As System.Data.DataColumn
        Private dcR11_TfrAssente As System.Data.DataColumn
        Private dcR11_AzzGG As System.Data.DataColumn
        Private dcR11_GGTot As System.Data.DataColumn
        Private dcR11_Redd As System.Data.DataColumn
        Private dcR11_ReddEsteri As System.Data.DataColumn
        Private dcR11_Riten As System.Data.DataColumn
        Private dcR11_RITA As System.Data.DataColumn
        Private dcR11_AddReg As System.Data.DataColumn
        Private dcR11_Acc As System.Data.DataColumn
        Private dcR11_SaldoAddCom As System.Data.DataColumn
        Private dcR11_AccCor As System.Data.DataColumn
        Private dcR11_CodTra390 As System.Data.DataColumn
        Private dcR11_Tra391 As System.Data.DataColumn
        Private dcR11_QuoReddEse As System.Data.DataColumn
        Private dcR11_Ese463 As System.Data.DataColumn
        Private dcR11_RedLav721 As System.Data.DataColumn
        Private dcR11_Bonus723 As System.Data.DataColumn
        Private dcR11_GGBonus726 As System.Data.DataColumn
        Private dcR11_DaCU As System.Data.DataColumn
        ''' <summary>
        ''' R12 spans 221 to 240 and is the last row block before the C5 fields. R12_DaCU is ordinal
        ''' 240, exactly the 12 × 20 fields of rows 1 to 12.
        ''' </summary>
        Private dcR12_CodPen As System.Data.DataColumn
        Private dcR12_TfrAssente As System.Data.DataColumn
        Private dcR12_AzzGG As System.Data.DataColumn
        Private dcR12_GGTot As System.Data.DataColumn
        Private dcR12_Redd As System.Data.DataColumn
        Private dcR12_ReddEsteri As System.Data.DataColumn
        Private dcR12_Riten As System.Data.DataColumn
        Private dcR12_RITA As System.Data.DataColumn
        Private dcR12_AddReg As System.Data.DataColumn
        Private dcR12_Acc As System.Data.DataColumn
        Private dcR12_SaldoAddCom As System.Data.DataColumn
        Private dcR12_AccCor As System.Data.DataColumn
        Private dcR12_CodTra390 As System.Data.DataColumn
        Private dcR12_Tra391 As System.Data.DataColumn
        Private dcR12_QuoReddEse As System.Data.DataColumn
        Private dcR12_Ese463 As System.Data.DataColumn
        Private dcR12_RedLav721 As System.Data.DataColumn
        Private dcR12_Bonus723 As System.Data.DataColumn
        Private dcR12_GGBonus726 As System.Data.DataColumn
        Private dcR12_DaCU As System.Data.DataColumn
        ''' <summary>
        ''' The C5_ group reuses several row suffixes. Some carry a Tot prefix (TotRedd, TotRiten,
        ''' TotAddReg, TotAcc, TotSaldoAddCom, TotAccCor, TotQuoReddEse, TotEse463). Others appear
        ''' without it (RITA, Tra391, RedLav721, Bonus723, GGBonus726, GGTot). A search for only the
        ''' Tot forms misses the second set. C5_LavSport belongs to this prefix but is declared much
        ''' further down.
        ''' </summary>
        Private dcC5_DiCui As System.Data.DataColumn
        ''' <summary>
        ''' C5 declares twenty-two fields in this run and one more, C5_LavSport, later on, for
        ''' twenty-three in all.
        ''' </summary>
        Private dcC5_ReddFront As System.Data.DataColumn
        Private dcC5_CampIta As System.Data.DataColumn
        Private dcC5_EsePens As System.Data.DataColumn
        ''' <summary>
        ''' C5_GGTot sits fifth among the C5 fields, while GGTot is fourth in each row block. The
        ''' two groups do not share positions, so the row ordinal rule does not apply to C5.
        ''' </summary>
        Private dcC5_GGTot As System.Data.DataColumn
        Private dcC5_TotRedd As System.Data.DataColumn
        Private dcC5_TotRiten As System.Data.DataColumn
        ''' <summary>
        ''' CItaLavInd, CItaLavDet, CItaPensione and CItaPensioneOrf share the CIta prefix.
        ''' CItaPensione is the start of CItaPensioneOrf, so a search for CItaPensione returns both.
        ''' C9 also uses CIta, in TotCItaAssCon and TotCItaReddLav.
        ''' </summary>
        Private dcC5_CItaLavInd As System.Data.DataColumn
        Private dcC5_CItaLavDet As System.Data.DataColumn
        Private dcC5_CItaPensione As System.Data.DataColumn
        Private dcC5_CItaPensioneOrf As System.Data.DataColumn
        Private dcC5_TotAddReg As System.Data.DataColumn
        Private dcC5_TotAcc As System.Data.DataColumn
        Private dcC5_TotSaldoAddCom As System.Data.DataColumn
        Private dcC5_TotAccCor As System.Data.DataColumn
        ''' <summary>
        ''' C5 declares Tra391 without a CodTra390, although the row blocks and C14 declare the two
        ''' together.
        ''' </summary>
        Private dcC5_RITA As System.Data.DataColumn
        Private dcC5_Tra391 As System.Data.DataColumn
        Private dcC5_TotQuoReddEse As System.Data.DataColumn
        Private dcC5_TotEse463 As System.Data.DataColumn
        Private dcC5_RedLav721 As System.Data.DataColumn
        Private dcC5_Bonus723 As System.Data.DataColumn
        Private dcC5_GGBonus726 As System.Data.DataColumn
        ''' <summary>
        ''' C6_GiorniDip and C6_GiorniPens are the only two C6 fields, and they share the Giorni
        ''' stem.
        ''' </summary>
        Private dcC6_GiorniDip As System.Data.DataColumn
        Private dcC6_GiorniPens As System.Data.DataColumn
        ''' <summary>
        ''' dcDatiModCU_II sits between C6 and C7, far from dcDatiModCU near the top. Its _II ending
        ''' is part of the name, so it matches none of the section prefixes.
        ''' </summary>
        Private dcDatiModCU_II As System.Data.DataColumn
        ''' <summary>
        ''' The C7_, C8_, C8B_ and C8C_ groups share eight suffixes in the same order, AssCon
        ''' through AccontoCor. A suffix added to one of these four groups has to be added to the
        ''' other three to keep them parallel.
        ''' </summary>
        Private dcC7_AssCon As System.Data.DataColumn
        ''' <summary>
        ''' The C7, C8, C8B and C8C groups hold 4 × 8 = 32 fields. C8B and C8C put a letter between
        ''' the number and the underscore, so a search for C8_ finds only the C8 group, while a
        ''' search for C8 finds all three.
        ''' </summary>
        Private dcC7_Redd As System.Data.DataColumn
        Private dcC7_AltriDati As System.Data.DataColumn
        Private dcC7_Riten As System.Data.DataColumn
        Private dcC7_AddReg As System.Data.DataColumn
        ''' <summary>
        ''' Acconto and AccontoCor at positions 6 and 8 are spelt out, unlike Acc and AccCor in the
        ''' row blocks. Code copied between a row block and these groups must change the suffix as
        ''' well as the prefix.
        ''' </summary>
        Private dcC7_Acconto As System.Data.DataColumn
        Private dcC7_SaldoAddCom As System.Data.DataColumn
        Private dcC7_AccontoCor As System.Data.DataColumn
        Private dcC8_AssCon As System.Data.DataColumn
        Private dcC8_Redd As System.Data.DataColumn
        Private dcC8_AltriDati As System.Data.DataColumn
        Private dcC8_Riten As System.Data.DataColumn
        Private dcC8_AddReg As System.Data.DataColumn
        Private dcC8_Acconto As System.Data.DataColumn
        Private dcC8_SaldoAddCom As System.Data.DataColumn
        Private dcC8_AccontoCor As System.Data.DataColumn
        ''' <summary>
        ''' dcC8B_Redd and dcC8_Redd differ by the single B, which makes them easy to confuse when
        ''' editing either group.
        ''' </summary>
        Private dcC8B_AssCon As System.Data.DataColumn
        Private dcC8B_Redd As System.Data.DataColumn
        Private dcC8B_AltriDati As System.Data.DataColumn
        Private dcC8B_Riten As System.Data.DataColumn
        Private dcC8B_AddReg As System.Data.DataColumn
        Private dcC8B_Acconto As System.Data.DataColumn
        Private dcC8B_SaldoAddCom As System.Data.DataColumn
        Private dcC8B_AccontoCor As System.Data.DataColumn
        ''' <summary>
        ''' C8C_ is the fourth and last group with the eight shared suffixes, and it ends with
        ''' C8C_AccontoCor just before the C9 fields.
        ''' </summary>
        Private dcC8C_AssCon As System.Data.DataColumn
        Private dcC8C_Redd As System.Data.DataColumn
        Private dcC8C_AltriDati As System.Data.DataColumn
        Private dcC8C_Riten As System.Data.DataColumn
        Private dcC8C_AddReg As System.Data.DataColumn
        Private dcC8C_Acconto As System.Data.DataColumn
        Private dcC8C_SaldoAddCom As System.Data.DataColumn
        Private dcC8C_AccontoCor As System.Data.DataColumn
        ''' <summary>
        ''' Six of the C9_ names are Tot forms of the C7/C8 suffixes: Redd, Riten, AddReg, Acconto,
        ''' SaldoAddCom and AccontoCor. C9_ has no field matching AltriDati or AssCon, and adds
        ''' TotCItaAssCon and TotCItaReddLav instead.
        ''' </summary>
        Private dcC9_TotRedd As System.Data.DataColumn
        ''' <summary>
        ''' All eight C9 fields, from C9_TotRedd to C9_TotAccontoCor, begin with Tot after the
        ''' underscore.
        ''' </summary>
        Private dcC9_TotCItaAssCon As System.Data.DataColumn
        Private dcC9_TotCItaReddLav As System.Data.DataColumn
        Private dcC9_TotRiten As System.Data.DataColumn
        Private dcC9_TotAddReg As System.Data.DataColumn
        Private dcC9_TotAcconto As System.Data.DataColumn
        Private dcC9_TotSaldoAddCom As System.Data.DataColumn
        Private dcC9_TotAccontoCor As System.Data.DataColumn
        ''' <summary>
        ''' dcC10_RITA uses the same all-capitals RITA as the row blocks and C5_RITA. The bare dcC10
        ''' follows it directly.
        ''' </summary>
        Private dcC10_RITA As System.Data.DataColumn
        ''' <summary>
        ''' dcC10, dcC11 and dcC12 are bare section names with no suffix, unlike dcC10_RITA just
        ''' above.
        ''' </summary>
        Private dcC10 As System.Data.DataColumn
        ''' <summary>
        ''' dcRitIrpef, dcRitAccOld, dcRitSaldo and dcRitAcc carry no section prefix and sit between
        ''' dcC10 and dcC11. dcRitAcc and dcRitAccOld are distinct fields, and a search for dcRitAcc
        ''' returns both. A search for dcR also returns these four, although none is a row field.
        ''' </summary>
        Private dcRitIrpef As System.Data.DataColumn
        Private dcRitAccOld As System.Data.DataColumn
        Private dcRitSaldo As System.Data.DataColumn
        Private dcRitAcc As System.Data.DataColumn
        ''' <summary>
        ''' dcC11 and dcC12 close this run of bare section names. A search for dcC1 matches these
        ''' two and dcC10, together with every C1_, C10_, C14, C15 and C16 and C17 field.
        ''' </summary>
        Private dcC11 As System.Data.DataColumn
        Private dcC12 As System.Data.DataColumn
        ''' <summary>
        ''' This name has no underscore after C14, unlike the other C14 fields below it. A search
        ''' for the "C14_" prefix does not find it.
        ''' </summary>
        Private dcC14QuoReddEse As System.Data.DataColumn
        ''' <summary>
        ''' The C14_ fields reuse six row suffixes, CodTra390, Tra391, Ese463, RedLav721, Bonus723
        ''' and GGBonus726. C14_BarRestitBonus has no row counterpart.
        ''' </summary>
        Private dcC14_CodTra390 As System.Data.DataColumn
        ''' <summary>
        ''' Counting dcC14QuoReddEse, there are eight C14 names. The row suffix order CodTra390,
        ''' Tra391, Ese463, RedLav721, Bonus723, GGBonus726 is kept, with BarRestitBonus inserted
        ''' between Bonus723 and GGBonus726.
        ''' </summary>
        Private dcC14_Tra391 As System.Data.DataColumn
        Private dcC14_Ese463 As System.Data.DataColumn
        Private dcC14_RedLav721 As System.Data.DataColumn
        Private dcC14_Bonus723 As System.Data.DataColumn
        Private dcC14_BarRestitBonus As System.Data.DataColumn
        Private dcC14_GGBonus726 As System.Data.DataColumn
        ''' <summary>
        ''' C15_TassOrd, C15_NoTassOrd and C15_TassSep are the three C15 fields. TassOrd ends
        ''' NoTassOrd, so a case-sensitive search for TassOrd returns both, and it also returns
        ''' C16TassOrd and C16TotTassOrd.
        ''' </summary>
        Private dcC15_TassOrd As System.Data.DataColumn
        Private dcC15_NoTassOrd As System.Data.DataColumn
        Private dcC15_TassSep As System.Data.DataColumn
        ''' <summary>
        ''' The R13_ fields continue the row series from R12 after the C14 and C15 fields. The row
        ''' blocks are therefore split into two runs, R4 to R12 above and R13 to R30 from here. A
        ''' change applied only to the first run misses these eighteen blocks.
        ''' </summary>
        Private dcR13_CodPen As System.Data.DataColumn
        ''' <summary>
        ''' R13 spans ordinals 241 to 260, and R13_TfrAssente is 12 × 20 + 2 = 242. Eighty-four
        ''' fields lie between R12_DaCU and R13_CodPen, from C5_DiCui to C15_TassSep, and they do
        ''' not count toward the ordinals.
        ''' </summary>
        Private dcR13_TfrAssente As System.Data.DataColumn
        Private dcR13_AzzGG As System.Data.DataColumn
        Private dcR13_GGTot As System.Data.DataColumn
        ''' <summary>
        ''' R13_Redd, row 13, position 5, is 12 × 20 + 5 = 245.
        ''' </summary>
        Private dcR13_Redd As System.Data.DataColumn
        Private dcR13_ReddEsteri As System.Data.DataColumn
        Private dcR13_Riten As System.Data.DataColumn
        Private dcR13_RITA As System.Data.DataColumn
        Private dcR13_AddReg As System.Data.DataColumn
        Private dcR13_Acc As System.Data.DataColumn
        Private dcR13_SaldoAddCom As System.Data.DataColumn
        Private dcR13_AccCor As System.Data.DataColumn
        Private dcR13_CodTra390 As System.Data.DataColumn
        Private dcR13_Tra391 As System.Data.DataColumn
        Private dcR13_QuoReddEse As System.Data.DataColumn
        Private dcR13_Ese463 As System.Data.DataColumn
        Private dcR13_RedLav721 As System.Data.DataColumn
        Private dcR13_Bonus723 As System.Data.DataColumn
        Private dcR13_GGBonus726 As System.Data.DataColumn
        Private dcR13_DaCU As System.Data.DataColumn
        ''' <summary>
        ''' R14 spans 261 to 280, and R14_CodPen is 13 × 20 + 1 = 261.
        ''' </summary>
        Private dcR14_CodPen As System.Data.DataColumn
        Private dcR14_TfrAssente As System.Data.DataColumn
        Private dcR14_AzzGG As System.Data.DataColumn
        Private dcR14_GGTot As System.Data.DataColumn
        Private dcR14_Redd As System.Data.DataColumn
        Private dcR14_ReddEsteri As System.Data.DataColumn
        Private dcR14_Riten As System.Data.DataColumn
        Private dcR14_RITA As System.Data.DataColumn
        Private dcR14_AddReg As System.Data.DataColumn
        Private dcR14_Acc As System.Data.DataColumn
        Private dcR14_SaldoAddCom As System.Data.DataColumn
        Private dcR14_AccCor As System.Data.DataColumn
        Private dcR14_CodTra390 As System.Data.DataColumn
        Private dcR14_Tra391 As System.Data.DataColumn
        Private dcR14_QuoReddEse As System.Data.DataColumn
        Private dcR14_Ese463 As System.Data.DataColumn
        Private dcR14_RedLav721 As System.Data.DataColumn
        Private dcR14_Bonus723 As System.Data.DataColumn
        Private dcR14_GGBonus726 As System.Data.DataColumn
        Private dcR14_DaCU As System.Data.DataColumn
        ''' <summary>
        ''' R15 spans 281 to 300. R15_DaCU at 300 is exactly halfway through the 600 row fields.
        ''' </summary>
        Private dcR15_CodPen As System.Data.DataColumn
        Private dcR15_TfrAssente As System.Data.DataColumn
        Private dcR15_AzzGG As System.Data.DataColumn
        Private dcR15_GGTot As System.Data.DataColumn
        Private dcR15_Redd As System.Data.DataColumn
        Private dcR15_ReddEsteri As System.Data.DataColumn
        Private dcR15_Riten As System.Data.DataColumn
        Private dcR15_RITA As System.Data.DataColumn
        Private dcR15_AddReg As System.Data.DataColumn
        Private dcR15_Acc As System.Data.DataColumn
        Private dcR15_SaldoAddCom As System.Data.DataColumn
        Private dcR15_AccCor As System.Data.DataColumn
        Private dcR15_CodTra390 As System.Data.DataColumn
        Private dcR15_Tra391 As System.Data.DataColumn
        Private dcR15_QuoReddEse As System.Data.DataColumn
        Private dcR15_Ese463 As System.Data.DataColumn
        Private dcR15_RedLav721 As System.Data.DataColumn
        Private dcR15_Bonus723 As System.Data.DataColumn
        Private dcR15_GGBonus726 As System.Data.DataColumn
        Private dcR15_DaCU As System.Data.DataColumn
        ''' <summary>
        ''' R16 spans 301 to 320. R16_GGTot, position 4, is 15 × 20 + 4 = 304.
        ''' </summary>
        Private dcR16_CodPen As System.Data.DataColumn
        Private dcR16_TfrAssente As System.Data.DataColumn
        Private dcR16_AzzGG As System.Data.DataColumn
        Private dcR16_GGTot As System.Data.DataColumn
        Private dcR16_Redd As System.Data.DataColumn
        Private dcR16_ReddEsteri As System.Data.DataColumn
        Private dcR16_Riten As System.Data.DataColumn
        Private dcR16_RITA As System.Data.DataColumn
        Private dcR16_AddReg As System.Data.DataColumn
        Private dcR16_Acc As System.Data.DataColumn
        Private dcR16_SaldoAddCom As System.Data.DataColumn
        Private dcR16_AccCor As System.Data.DataColumn
        Private dcR16_CodTra390 As System.Data.DataColumn
        Private dcR16_Tra391 As System.Data.DataColumn
        Private dcR16_QuoReddEse As System.Data.DataColumn
        Private dcR16_Ese463 As System.Data.DataColumn
        Private dcR16_RedLav721 As System.Data.DataColumn
        Private dcR16_Bonus723 As System.Data.DataColumn
        Private dcR16_GGBonus726 As System.Data.DataColumn
        Private dcR16_DaCU As System.Data.DataColumn
        ''' <summary>
        ''' R17 spans 321 to 340. R17_AddReg, position 9, is 16 × 20 + 9 = 329.
        ''' </summary>
        Private dcR17_CodPen As System.Data.DataColumn
        Private dcR17_TfrAssente As System.Data.DataColumn
        Private dcR17_AzzGG As System.Data.DataColumn
        Private dcR17_GGTot As System.Data.DataColumn
        Private dcR17_Redd As System.Data.DataColumn
        Private dcR17_ReddEsteri As System.Data.DataColumn
        Private dcR17_Riten As System.Data.DataColumn
        Private dcR17_RITA As System.Data.DataColumn
        Private dcR17_AddReg As System.Data.DataColumn
        Private dcR17_Acc As System.Data.DataColumn
        Private dcR17_SaldoAddCom As System.Data.DataColumn
        Private dcR17_AccCor As System.Data.DataColumn
        Private dcR17_CodTra390 As System.Data.DataColumn
        Private dcR17_Tra391 As System.Data.DataColumn
        Private dcR17_QuoReddEse As System.Data.DataColumn
        Private dcR17_Ese463 As System.Data.DataColumn
        Private dcR17_RedLav721 As System.Data.DataColumn
        Private dcR17_Bonus723 As System.Data.DataColumn
        Private dcR17_GGBonus726 As System.Data.DataColumn
        Private dcR17_DaCU As System.Data.DataColumn
        ''' <summary>
        ''' R18 spans 341 to 360. R18_Ese463, position 16, is 17 × 20 + 16 = 356.
        ''' </summary>
        Private dcR18_CodPen As System.Data.DataColumn
        Private dcR18_TfrAssente As System.Data.DataColumn
        Private dcR18_AzzGG As System.Data.DataColumn
        Private dcR18_GGTot As System.Data.DataColumn
        Private dcR18_Redd As System.Data.DataColumn
        Private dcR18_ReddEsteri As System.Data.DataColumn
        Private dcR18_Riten As System.Data.DataColumn
        Private dcR18_RITA As System.Data.DataColumn
        Private dcR18_AddReg As System.Data.DataColumn
        Private dcR18_Acc As System.Data.DataColumn
        Private dcR18_SaldoAddCom As System.Data.DataColumn
        Private dcR18_AccCor As System.Data.DataColumn
        Private dcR18_CodTra390 As System.Data.DataColumn
        Private dcR18_Tra391 As System.Data.DataColumn
        Private dcR18_QuoReddEse As System.Data.DataColumn
        Private dcR18_Ese463 As System.Data.DataColumn
        Private dcR18_RedLav721 As System.Data.DataColumn
        Private dcR18_Bonus723 As System.Data.DataColumn
        Private dcR18_GGBonus726 As System.Data.DataColumn
        Private dcR18_DaCU As System.Data.DataColumn
        ''' <summary>
        ''' R19 spans 361 to 380 and is the last block matched by a search for dcR1. R19_Riten,
        ''' position 7, is 18 × 20 + 7 = 367.
        ''' </summary>
        Private dcR19_CodPen As System.Data.DataColumn
        Private dcR19_TfrAssente As System.Data.DataColumn
        Private dcR19_AzzGG As System.Data.DataColumn
        Private dcR19_GGTot As System.Data.DataColumn
        Private dcR19_Redd As System.Data.DataColumn
        Private dcR19_ReddEsteri As System.Data.DataColumn
        Private dcR19_Riten As System.Data.DataColumn
        Private dcR19_RITA As System.Data.DataColumn
        Private dcR19_AddReg As System.Data.DataColumn
        Private dcR19_Acc As System.Data.DataColumn
        Private dcR19_SaldoAddCom As System.Data.DataColumn
        Private dcR19_AccCor As System.Data.DataColumn
        Private dcR19_CodTra390 As System.Data.DataColumn
        Private dcR19_Tra391 As System.Data.DataColumn
        Private dcR19_QuoReddEse As System.Data.DataColumn
        Private dcR19_Ese463 As System.Data.DataColumn
        Private dcR19_RedLav721 As System.Data.DataColumn
        Private dcR19_Bonus723 As System.Data.DataColumn
        Private dcR19_GGBonus726 As System.Data.DataColumn
        Private dcR19_DaCU As System.Data.DataColumn
        ''' <summary>
        ''' R20 spans 381 to 400. Row 2 uses C2, so a search for dcR2 matches only R20 to R29.
        ''' R20_SaldoAddCom, position 11, is 19 × 20 + 11 = 391.
        ''' </summary>
        Private dcR20_CodPen As System.Data.DataColumn
        Private dcR20_TfrAssente As System.Data.DataColumn
        Private dcR20_AzzGG As System.Data.DataColumn
        Private dcR20_GGTot As System.Data.DataColumn
        Private dcR20_Redd As System.Data.DataColumn
        Private dcR20_ReddEsteri As System.Data.DataColumn
        Private dcR20_Riten As System.Data.DataColumn
        Private dcR20_RITA As System.Data.DataColumn
        Private dcR20_AddReg As System.Data.DataColumn
        Private dcR20_Acc As System.Data.DataColumn
        Private dcR20_SaldoAddCom As System.Data.DataColumn
        Private dcR20_AccCor As System.Data.DataColumn
        Private dcR20_CodTra390 As System.Data.DataColumn
        Private dcR20_Tra391 As System.Data.DataColumn
        Private dcR20_QuoReddEse As System.Data.DataColumn
        Private dcR20_Ese463 As System.Data.DataColumn
        Private dcR20_RedLav721 As System.Data.DataColumn
        Private dcR20_Bonus723 As System.Data.DataColumn
        Private dcR20_GGBonus726 As System.Data.DataColumn
        Private dcR20_DaCU As System.Data.DataColumn
        ''' <summary>
        ''' R21 spans 401 to 420. R21_CodTra390, position 13, is 20 × 20 + 13 = 413.
        ''' </summary>
        Private dcR21_CodPen As System.Data.DataColumn
        Private dcR21_TfrAssente As System.Data.DataColumn
        Private dcR21_AzzGG As System.Data.DataColumn
        Private dcR21_GGTot As System.Data.DataColumn
        Private dcR21_Redd As System.Data.DataColumn
        Private dcR21_ReddEsteri As System.Data.DataColumn
        Private dcR21_Riten As System.Data.DataColumn
        Private dcR21_RITA As System.Data.DataColumn
        Private dcR21_AddReg As System.Data.DataColumn
        Private dcR21_Acc As System.Data.DataColumn
        Private dcR21_SaldoAddCom As System.Data.DataColumn
        Private dcR21_AccCor As System.Data.DataColumn
        Private dcR21_CodTra390 As System.Data.DataColumn
        Private dcR21_Tra391 As System.Data.DataColumn
        Private dcR21_QuoReddEse As System.Data.DataColumn
        Private dcR21_Ese463 As System.Data.DataColumn
        Private dcR21_RedLav721 As System.Data.DataColumn
        Private dcR21_Bonus723 As System.Data.DataColumn
        Private dcR21_GGBonus726 As System.Data.DataColumn
        Private dcR21_DaCU As System.Data.DataColumn
        ''' <summary>
        ''' R22 spans 421 to 440. R22_Tra391, position 14, is 21 × 20 + 14 = 434.
        ''' </summary>
        Private dcR22_CodPen As System.Data.DataColumn
        Private dcR22_TfrAssente As System.Data.DataColumn
        Private dcR22_AzzGG As System.Data.DataColumn
        Private dcR22_GGTot As System.Data.DataColumn
        Private dcR22_Redd As System.Data.DataColumn
        Private dcR22_ReddEsteri As System.Data.DataColumn
        Private dcR22_Riten As System.Data.DataColumn
        Private dcR22_RITA As System.Data.DataColumn
        Private dcR22_AddReg As System.Data.DataColumn
        Private dcR22_Acc As System.Data.DataColumn
        Private dcR22_SaldoAddCom As System.Data.DataColumn
        Private dcR22_AccCor As System.Data.DataColumn
        Private dcR22_CodTra390 As System.Data.DataColumn
        Private dcR22_Tra391 As System.Data.DataColumn
        Private dcR22_QuoReddEse As System.Data.DataColumn
        Private dcR22_Ese463 As System.Data.DataColumn
        Private dcR22_RedLav721 As System.Data.DataColumn
        Private dcR22_Bonus723 As System.Data.DataColumn
        Private dcR22_GGBonus726 As System.Data.DataColumn
        Private dcR22_DaCU As System.Data.DataColumn
        ''' <summary>
        ''' R23 spans 441 to 460. R23_ReddEsteri, position 6, is 22 × 20 + 6 = 446.
        ''' </summary>
        Private dcR23_CodPen As System.Data.DataColumn
        Private dcR23_TfrAssente As System.Data.DataColumn
        Private dcR23_AzzGG As System.Data.DataColumn
        Private dcR23_GGTot As System.Data.DataColumn
        Private dcR23_Redd As System.Data.DataColumn
        Private dcR23_ReddEsteri As System.Data.DataColumn
        Private dcR23_Riten As System.Data.DataColumn
        Private dcR23_RITA As System.Data.DataColumn
        Private dcR23_AddReg As System.Data.DataColumn
        Private dcR23_Acc As System.Data.DataColumn
        Private dcR23_SaldoAddCom As System.Data.DataColumn
        Private dcR23_AccCor As System.Data.DataColumn
        Private dcR23_CodTra390 As System.Data.DataColumn
        Private dcR23_Tra391 As System.Data.DataColumn
        Private dcR23_QuoReddEse As System.Data.DataColumn
        Private dcR23_Ese463 As System.Data.DataColumn
        Private dcR23_RedLav721 As System.Data.DataColumn
        Private dcR23_Bonus723 As System.Data.DataColumn
        Private dcR23_GGBonus726 As System.Data.DataColumn
        Private dcR23_DaCU As System.Data.DataColumn
        ''' <summary>
        ''' R24 spans 461 to 480. R24_AzzGG, position 3, is 23 × 20 + 3 = 463.
        ''' </summary>
        Private dcR24_CodPen As System.Data.DataColumn
        Private dcR24_TfrAssente As System.Data.DataColumn
        Private dcR24_AzzGG As System.Data.DataColumn
        Private dcR24_GGTot As System.Data.DataColumn
        Private dcR24_Redd As System.Data.DataColumn
        Private dcR24_ReddEsteri As System.Data.DataColumn
        Private dcR24_Riten As System.Data.DataColumn
        Private dcR24_RITA As System.Data.DataColumn
        Private dcR24_AddReg As System.Data.DataColumn
        Private dcR24_Acc As System.Data.DataColumn
        Private dcR24_SaldoAddCom As System.Data.DataColumn
        Private dcR24_AccCor As System.Data.DataColumn
        Private dcR24_CodTra390 As System.Data.DataColumn
        Private dcR24_Tra391 As System.Data.DataColumn
        Private dcR24_QuoReddEse As System.Data.DataColumn
        Private dcR24_Ese463 As System.Data.DataColumn
        Private dcR24_RedLav721 As System.Data.DataColumn
        Private dcR24_Bonus723 As System.Data.DataColumn
        Private dcR24_GGBonus726 As System.Data.DataColumn
        Private dcR24_DaCU As System.Data.DataColumn
        ''' <summary>
        ''' R25 spans 481 to 500. R25_RedLav721, position 17, is 24 × 20 + 17 = 497.
        ''' </summary>
        Private dcR25_CodPen As System.Data.DataColumn
        Private dcR25_TfrAssente As System.Data.DataColumn
        Private dcR25_AzzGG As System.Data.DataColumn
        Private dcR25_GGTot As System.Data.DataColumn
        Private dcR25_Redd As System.Data.DataColumn
        Private dcR25_ReddEsteri As System.Data.DataColumn
        Private dcR25_Riten As System.Data.DataColumn
        Private dcR25_RITA As System.Data.DataColumn
        Private dcR25_AddReg As System.Data.DataColumn
        Private dcR25_Acc As System.Data.DataColumn
        Private dcR25_SaldoAddCom As System.Data.DataColumn
        Private dcR25_AccCor As System.Data.DataColumn
        Private dcR25_CodTra390 As System.Data.DataColumn
        Private dcR25_Tra391 As System.Data.DataColumn
        Private dcR25_QuoReddEse As System.Data.DataColumn
        Private dcR25_Ese463 As System.Data.DataColumn
        Private dcR25_RedLav721 As System.Data.DataColumn
        Private dcR25_Bonus723 As System.Data.DataColumn
        Private dcR25_GGBonus726 As System.Data.DataColumn
        Private dcR25_DaCU As System.Data.DataColumn
        ''' <summary>
        ''' R26 spans 501 to 520. R26_GGBonus726, position 19, is 25 × 20 + 19 = 519.
        ''' </summary>
        Private dcR26_CodPen As System.Data.DataColumn
        Private dcR26_TfrAssente As System.Data.DataColumn
        Private dcR26_AzzGG As System.Data.DataColumn
        Private dcR26_GGTot As System.Data.DataColumn
        Private dcR26_Redd As System.Data.DataColumn
        Private dcR26_ReddEsteri As System.Data.DataColumn
        Private dcR26_Riten As System.Data.DataColumn
        Private dcR26_RITA As System.Data.DataColumn
        Private dcR26_AddReg As System.Data.DataColumn
        Private dcR26_Acc As System.Data.DataColumn
        Private dcR26_SaldoAddCom As System.Data.DataColumn
        Private dcR26_AccCor As System.Data.DataColumn
        Private dcR26_CodTra390 As System.Data.DataColumn
        Private dcR26_Tra391 As System.Data.DataColumn
        Private dcR26_QuoReddEse As System.Data.DataColumn
        Private dcR26_Ese463 As System.Data.DataColumn
        Private dcR26_RedLav721 As System.Data.DataColumn
        Private dcR26_Bonus723 As System.Data.DataColumn
        Private dcR26_GGBonus726 As System.Data.DataColumn
        Private dcR26_DaCU As System.Data.DataColumn
        ''' <summary>
        ''' R27 spans 521 to 540. R27_Acc, position 10, is 26 × 20 + 10 = 530.
        ''' </summary>
        Private dcR27_CodPen As System.Data.DataColumn
        Private dcR27_TfrAssente As System.Data.DataColumn
        Private dcR27_AzzGG As System.Data.DataColumn
        Private dcR27_GGTot As System.Data.DataColumn
        Private dcR27_Redd As System.Data.DataColumn
        Private dcR27_ReddEsteri As System.Data.DataColumn
        Private dcR27_Riten As System.Data.DataColumn
        Private dcR27_RITA As System.Data.DataColumn
        Private dcR27_AddReg As System.Data.DataColumn
        Private dcR27_Acc As System.Data.DataColumn
        Private dcR27_SaldoAddCom As System.Data.DataColumn
        Private dcR27_AccCor As System.Data.DataColumn
        Private dcR27_CodTra390 As System.Data.DataColumn
        Private dcR27_Tra391 As System.Data.DataColumn
        Private dcR27_QuoReddEse As System.Data.DataColumn
        Private dcR27_Ese463 As System.Data.DataColumn
        Private dcR27_RedLav721 As System.Data.DataColumn
        Private dcR27_Bonus723 As System.Data.DataColumn
        Private dcR27_GGBonus726 As System.Data.DataColumn
        Private dcR27_DaCU As System.Data.DataColumn
        ''' <summary>
        ''' R28 spans 541 to 560. R28_Bonus723, position 18, is 27 × 20 + 18 = 558.
        ''' </summary>
        Private dcR28_CodPen As System.Data.DataColumn
        Private dcR28_TfrAssente As System.Data.DataColumn
        Private dcR28_AzzGG As System.Data.DataColumn
        Private dcR28_GGTot As System.Data.DataColumn
        Private dcR28_Redd As System.Data.DataColumn
        Private dcR28_ReddEsteri As System.Data.DataColumn
        Private dcR28_Riten As System.Data.DataColumn
        Private dcR28_RITA As System.Data.DataColumn
        Private dcR28_AddReg As System.Data.DataColumn
        Private dcR28_Acc As System.Data.DataColumn
        Private dcR28_SaldoAddCom As System.Data.DataColumn
        Private dcR28_AccCor As System.Data.DataColumn
        Private dcR28_CodTra390 As System.Data.DataColumn
        Private dcR28_Tra391 As System.Data.DataColumn
        Private dcR28_QuoReddEse As System.Data.DataColumn
        Private dcR28_Ese463 As System.Data.DataColumn
        Private dcR28_RedLav721 As System.Data.DataColumn
        Private dcR28_Bonus723 As System.Data.DataColumn
        Private dcR28_GGBonus726 As System.Data.DataColumn
        Private dcR28_DaCU As System.Data.DataColumn
        ''' <summary>
        ''' R29 spans 561 to 580. R29_RITA, position 8, is 28 × 20 + 8 = 568.
        ''' </summary>
        Private dcR29_CodPen As System.Data.DataColumn
        Private dcR29_TfrAssente As System.Data.DataColumn
        Private dcR29_AzzGG As System.Data.DataColumn
        Private dcR29_GGTot As System.Data.DataColumn
        Private dcR29_Redd As System.Data.DataColumn
        Private dcR29_ReddEsteri As System.Data.DataColumn
        Private dcR29_Riten As System.Data.DataColumn
        Private dcR29_RITA As System.Data.DataColumn
        Private dcR29_AddReg As System.Data.DataColumn
        Private dcR29_Acc As System.Data.DataColumn
        Private dcR29_SaldoAddCom As System.Data.DataColumn
        Private dcR29_AccCor As System.Data.DataColumn
        Private dcR29_CodTra390 As System.Data.DataColumn
        Private dcR29_Tra391 As System.Data.DataColumn
        Private dcR29_QuoReddEse As System.Data.DataColumn
        Private dcR29_Ese463 As System.Data.DataColumn
        Private dcR29_RedLav721 As System.Data.DataColumn
        Private dcR29_Bonus723 As System.Data.DataColumn
        Private dcR29_GGBonus726 As System.Data.DataColumn
        Private dcR29_DaCU As System.Data.DataColumn
        ''' <summary>
        ''' R30 spans 581 to 600 and is the last row block. Row 3 uses C3, so a search for dcR3
        ''' matches only this block.
        ''' </summary>
        Private dcR30_CodPen As System.Data.DataColumn
        Private dcR30_TfrAssente As System.Data.DataColumn
        Private dcR30_AzzGG As System.Data.DataColumn
        Private dcR30_GGTot As System.Data.DataColumn
        Private dcR30_Redd As System.Data.DataColumn
        Private dcR30_ReddEsteri As System.Data.DataColumn
        Private dcR30_Riten As System.Data.DataColumn
        Private dcR30_RITA As System.Data.DataColumn
        Private dcR30_AddReg As System.Data.DataColumn
        Private dcR30_Acc As System.Data.DataColumn
        Private dcR30_SaldoAddCom As System.Data.DataColumn
        Private dcR30_AccCor As System.Data.DataColumn
        Private dcR30_CodTra390 As System.Data.DataColumn
        Private dcR30_Tra391 As System.Data.DataColumn
        Private dcR30_QuoReddEse As System.Data.DataColumn
        Private dcR30_Ese463 As System.Data.DataColumn
        Private dcR30_RedLav721 As System.Data.DataColumn
        Private dcR30_Bonus723 As System.Data.DataColumn
        Private dcR30_GGBonus726 As System.Data.DataColumn
        ''' <summary>
        ''' R30_DaCU, position 20, is 29 × 20 + 20 = 600 and closes the row fields. After it come
        ''' the C16 fields, C5_LavSport, the C17 fields, two unprefixed fields and the Sys_ fields.
        ''' </summary>
        Private dcR30_DaCU As System.Data.DataColumn
        ''' <summary>
        ''' The C16 fields mix names with and without an underscore after C16, for example
        ''' C16TassOrd and C16_BarTassord, so a search by prefix needs both forms. C16ImpSostDeb
        ''' here and C16ImpSosDeb below are two distinct fields whose names differ by one letter.
        ''' </summary>
        Private dcC16ReddSettTur As System.Data.DataColumn
        Private dcC16TassOrd As System.Data.DataColumn
        Private dcC16ImpSost As System.Data.DataColumn
        Private dcC16RitImpSost As System.Data.DataColumn
        Private dcC16ImpSostDeb As System.Data.DataColumn
        Private dcC16_BarTassord As System.Data.DataColumn
        ''' <summary>
        ''' The name is spelled C16_BarTasssost with three s, and any reference to it must use that
        ''' exact spelling.
        ''' </summary>
        Private dcC16_BarTasssost As System.Data.DataColumn
        ''' <summary>
        ''' The three Bar fields C16_BarTassord, C16_BarTasssost and C16_BarAssReq are the only C16
        ''' names with an underscore after the number.
        ''' </summary>
        Private dcC16_BarAssReq As System.Data.DataColumn
        ''' <summary>
        ''' C16SommeAssTO uses Somme like C4_SommeTassazOrd and C4_SommeImpostaSost, not the shorter
        ''' Som of C4_SomImpSost.
        ''' </summary>
        Private dcC16SommeAssTO As System.Data.DataColumn
        ''' <summary>
        ''' This is dcC16ImpSosDeb, a separate field from dcC16ImpSostDeb above. Assigning one does
        ''' not set the other.
        ''' </summary>
        Private dcC16ImpSosDeb As System.Data.DataColumn
        Private dcC16EccImp As System.Data.DataColumn
        ''' <summary>
        ''' dcNumInsUltRighiC16 follows eleven C16 fields, from C16ReddSettTur to C16EccImp. The
        ''' four C16Tot fields come later, after this counter and dcC5_LavSport.
        ''' </summary>
        Private dcNumInsUltRighiC16 As System.Data.DataColumn
        ''' <summary>
        ''' dcC5_LavSport sits here, away from the other C5_ fields above, so a scan of the C5_
        ''' block alone does not show it.
        ''' </summary>
        Private dcC5_LavSport As System.Data.DataColumn
        ''' <summary>
        ''' The four Tot fields repeat C16ReddSettTur, C16TassOrd, C16ImpSost and C16RitImpSost in
        ''' the same order, with Tot inserted after C16. A search for C16TassOrd does not find
        ''' C16TotTassOrd, because Tot interrupts the name.
        ''' </summary>
        Private dcC16TotReddSettTur As System.Data.DataColumn
        Private dcC16TotTassOrd As System.Data.DataColumn
        Private dcC16TotImpSost As System.Data.DataColumn
        Private dcC16TotRitImpSost As System.Data.DataColumn
        ''' <summary>
        ''' dcNumInsUltRighiC17 precedes the C17 fields. A search for NumInsUltRighi returns four
        ''' fields, those ending in SezI, C4, C16 and C17.
        ''' </summary>
        Private dcNumInsUltRighiC17 As System.Data.DataColumn
        ''' <summary>
        ''' C17MaggReddImp and C17RiduzReddImp share the ReddImp ending. Like most C16 names, the
        ''' C17 names have no underscore after the section number.
        ''' </summary>
        Private dcC17MaggReddImp As System.Data.DataColumn
        Private dcC17RiduzReddImp As System.Data.DataColumn
        ''' <summary>
        ''' TotBenefBase, TotBenefInfMil and TotBenefSupMil share the TotBenef stem. C4 uses the
        ''' longer Benefit, so a search for Benefit finds the C4 fields but not these.
        ''' </summary>
        Private dcC17TotBenefBase As System.Data.DataColumn
        Private dcC17TotBenefInfMil As System.Data.DataColumn
        Private dcC17TotBenefSupMil As System.Data.DataColumn
        ''' <summary>
        ''' C17TotFiglCar is the start of C17TotFiglCarInf2Mil, so a search for TotFiglCar returns
        ''' both distinct fields.
        ''' </summary>
        Private dcC17TotFiglCar As System.Data.DataColumn
        Private dcC17TotFiglCarInf2Mil As System.Data.DataColumn
        ''' <summary>
        ''' dcReddLavSport has no section prefix and is a separate field from dcC5_LavSport.
        ''' </summary>
        Private dcReddLavSport As System.Data.DataColumn
        ''' <summary>
        ''' dcBaseImpSost has no section prefix. A search for ImpSost also returns C4_SomImpSost,
        ''' C16ImpSost, C16RitImpSost, C16ImpSostDeb, C16TotImpSost and C16TotRitImpSost, but not
        ''' C16ImpSosDeb or C4_ImpostaSost.
        ''' </summary>
        Private dcBaseImpSost As System.Data.DataColumn
        ''' <summary>
        ''' The three Sys_ fields are declared together at the end, after every section group.
        ''' </summary>
        Private dcSys_NumArc As System.Data.DataColumn
        ''' <summary>
        ''' dcSys_Identity sits between the two Sys_Num fields. A search for Sys_Num returns
        ''' dcSys_NumArc and dcSys_NumDic but not dcSys_Identity.
        ''' </summary>
        Private dcSys_Identity As System.Data.DataColumn
        ''' <summary>
        ''' dcSys_NumDic is the last of the 750 DataColumn fields declared here. Of those 750
        ''' fields, 600 belong to row blocks and 150 do not.
        ''' </summary>
        Private dcSys_NumDic As System.Data.DataColumn
    End Class

End Class
