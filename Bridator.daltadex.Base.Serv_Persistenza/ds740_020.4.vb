Partial Public Class ds740_020
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    Partial Public Class _740_020DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

#Region "Accessors"

        ''' <summary>
        ''' Every accessor in this region only hands back its dc field, with no lookup by column
        ''' name. Callers that use these properties with the DataRow indexer therefore still reach
        ''' the same column if its ColumnName changes. The properties are ReadOnly, so the column a
        ''' property yields can only change by reassigning its dc field inside this class.
        ''' </summary>
        Public ReadOnly Property FLAGColumn() As System.Data.DataColumn
            Get
                ' This returns the stored DataColumn reference, not a copy, so changes made
                ' through it act on that same object. While dcFLAG is unassigned the result is
                ' Nothing, and nothing here raises an error for that.
                Return Me.dcFLAG
            End Get
        End Property

        ''' <summary>
        ''' DatVar and OraVar are two separate columns. No accessor here joins them, so code that
        ''' needs both reads each one from the row, as in row(DatVarColumn) and row(OraVarColumn),
        ''' and combines them itself.
        ''' </summary>
        Public ReadOnly Property DatVarColumn() As System.Data.DataColumn
            Get
                Return Me.dcDatVar
            End Get
        End Property

        ''' <summary>
        ''' The getter hands back the column object itself. Its DataType, AllowDBNull and
        ''' DefaultValue are therefore read from that object when the call is made, not fixed by
        ''' this property.
        ''' </summary>
        Public ReadOnly Property OraVarColumn() As System.Data.DataColumn
            Get
                Return Me.dcOraVar
            End Get
        End Property

        ''' <summary>
        ''' FlagEdit and FLAG differ in more than capitals, so Visual Basic's case-insensitive
        ''' identifiers do not make FlagEditColumn and FLAGColumn clash. Each one reads its own
        ''' field.
        ''' </summary>
        Public ReadOnly Property FlagEditColumn() As System.Data.DataColumn
            Get
                ' DataRow's indexer rejects a column that belongs to a different table. Use the
                ' column returned here only to index rows of the table that holds it.
                Return Me.dcFlagEdit
            End Get
        End Property

        ''' <summary>
        ''' The result is the column, not a key value. Reading a row's key goes through the row, as
        ''' in row(ChiavePadreColumn), and this getter neither builds a DataRelation nor checks one.
        ''' </summary>
        Public ReadOnly Property ChiavePadreColumn() As System.Data.DataColumn
            Get
                Return Me.dcChiavePadre
            End Get
        End Property

        ''' <summary>
        ''' ChiaveCustom is returned as stored, like ChiavePadre above. These accessors enforce no
        ''' uniqueness or relation between the two.
        ''' </summary>
        Public ReadOnly Property ChiaveCustomColumn() As System.Data.DataColumn
            Get
                ' A missing value is detected on the row, for example with
                ' row.IsNull(ChiaveCustomColumn). The accessor returns the same column whether or
                ' not any row holds a value in it.
                Return Me.dcChiaveCustom
            End Get
        End Property

        ''' <summary>
        ''' Provenienza and Provenienza2 are two separate columns. Each accessor returns only its
        ''' own field, and neither falls back to the other when empty.
        ''' </summary>
        Public ReadOnly Property ProvenienzaColumn() As System.Data.DataColumn
            Get
                ' Every accessor in the region follows one naming rule: take the field name, drop
                ' the dc prefix and add Column. So dcProvenienza gives ProvenienzaColumn and
                ' dcC1_CodPen gives C1_CodPenColumn.
                Return Me.dcProvenienza
            End Get
        End Property

        ''' <summary>
        ''' The trailing 2 is part of the identifier. A StartsWith("Provenienza") test over property
        ''' names matches this accessor and ProvenienzaColumn, while an exact comparison matches
        ''' only one of them.
        ''' </summary>
        Public ReadOnly Property Provenienza2Column() As System.Data.DataColumn
            Get
                Return Me.dcProvenienza2
            End Get
        End Property

        ''' <summary>
        ''' ForzaQuadro carries no group prefix, so it lies outside the C1 to R12 families. The same
        ''' DataColumn object comes back on every call as long as dcForzaQuadro is not reassigned.
        ''' </summary>
        Public ReadOnly Property ForzaQuadroColumn() As System.Data.DataColumn
            Get
                Return Me.dcForzaQuadro
            End Get
        End Property

        ''' <summary>
        ''' DatiModCU ends in CU like every DaCU accessor. A filter on names ending in "CU"
        ''' therefore returns it together with C1_DaCU through R11_DaCU. Test for the "_DaCU" ending
        ''' to keep only the group columns.
        ''' </summary>
        Public ReadOnly Property DatiModCUColumn() As System.Data.DataColumn
            Get
                Return Me.dcDatiModCU
            End Get
        End Property

        ''' <summary>
        ''' Calc_C and C_RienIT start with C but carry no line number. They are single columns, not
        ''' part of the numbered C groups, so prefix-based handling of C1 to C3 does not cover them.
        ''' </summary>
        Public ReadOnly Property Calc_CColumn() As System.Data.DataColumn
            Get
                ' Splitting Calc_C on the underscore gives "Calc" and "C". Code that treats the
                ' text before the first underscore as a group prefix would read "Calc" as a group
                ' of its own.
                Return Me.dcCalc_C
            End Get
        End Property

        ''' <summary>
        ''' StartsWith("C") over these names matches C_RienIT and Calc_C, but also ChiavePadre,
        ''' ChiaveCustom and every C1 to C4 accessor. StartsWith("C_") matches only C_RienIT.
        ''' </summary>
        Public ReadOnly Property C_RienITColumn() As System.Data.DataColumn
            Get
                Return Me.dcC_RienIT
            End Get
        End Property

        ''' <summary>
        ''' The C1 group holds twenty accessors, from CodPen to DaCU. C2, C3 and R4 to R11 repeat
        ''' these suffixes in the same order under their own prefix, so a suffix can be paired
        ''' across groups position by position. Keep that order when adding to or reordering any of
        ''' these groups.
        ''' </summary>
        Public ReadOnly Property C1_CodPenColumn() As System.Data.DataColumn
            Get
                ' CodPen opens every twenty-suffix group at position 1. Pairing by position maps
                ' C1_CodPen to C2_CodPen, C3_CodPen and R4_CodPen through R12_CodPen, with only
                ' the prefix changing.
                Return Me.dcC1_CodPen
            End Get
        End Property

        ''' <summary>
        ''' TfrAssente is at position 2. Its counterpart in another group is found by replacing only
        ''' the prefix, for example C1_TfrAssente becomes R7_TfrAssente.
        ''' </summary>
        Public ReadOnly Property C1_TfrAssenteColumn() As System.Data.DataColumn
            Get
                Return Me.dcC1_TfrAssente
            End Get
        End Property

        ''' <summary>
        ''' AzzGG contains GG, as GGTot and GGBonus726 do. Contains("GG") matches all three suffixes
        ''' in a group, while a StartsWith("GG") test on the text after the prefix matches only
        ''' GGTot and GGBonus726.
        ''' </summary>
        Public ReadOnly Property C1_AzzGGColumn() As System.Data.DataColumn
            Get
                Return Me.dcC1_AzzGG
            End Get
        End Property

        ''' <summary>
        ''' GGTot is at position 4. As a worked pairing, the fourth accessor of R8 is R8_GGTot,
        ''' reached from C1_GGTot by replacing C1 with R8.
        ''' </summary>
        Public ReadOnly Property C1_GGTotColumn() As System.Data.DataColumn
            Get
                Return Me.dcC1_GGTot
            End Get
        End Property

        ''' <summary>
        ''' A StartsWith("Redd") test after the prefix matches Redd and ReddEsteri. Contains("Redd")
        ''' also catches QuoReddEse at position 15. Compare whole suffixes to select Redd alone.
        ''' </summary>
        Public ReadOnly Property C1_ReddColumn() As System.Data.DataColumn
            Get
                Return Me.dcC1_Redd
            End Get
        End Property

        ''' <summary>
        ''' ReddEsteri at position 6 directly follows Redd at 5. Swapping the two in one group only
        ''' would break the position-by-position pairing for both suffixes.
        ''' </summary>
        Public ReadOnly Property C1_ReddEsteriColumn() As System.Data.DataColumn
            Get
                Return Me.dcC1_ReddEsteri
            End Get
        End Property

        ''' <summary>
        ''' C1_Riten and C1_RITA are different columns whose names share a stem. The same pair
        ''' recurs in every line group, so check which one a caller needs.
        ''' </summary>
        Public ReadOnly Property C1_RitenColumn() As System.Data.DataColumn
            Get
                ' Compared without case, the substring "Riten" matches this column and also
                ' C4_Ritenute and C4_TotRitenute, but not RITA. A search meant for Riten should
                ' therefore be limited to the C and R line groups.
                Return Me.dcC1_Riten
            End Get
        End Property

        Public ReadOnly Property C1_RITAColumn() As System.Data.DataColumn
            Get
                ' RITA is at position 8, right after Riten at 7. An ordinal, case-sensitive string
                ' test treats "RITA" and "Rita" as different, even though Visual Basic resolves
                ' the property names without regard to case.
                Return Me.dcC1_RITA
            End Get
        End Property

        Public ReadOnly Property C1_AddRegColumn() As System.Data.DataColumn
            Get
                ' AddReg is at position 9. Contains("Add") matches it and SaldoAddCom at position
                ' 11 in the same group, so filtering on that stem returns two columns per group.
                Return Me.dcC1_AddReg
            End Get
        End Property

        Public ReadOnly Property C1_AccColumn() As System.Data.DataColumn
            Get
                ' EndsWith("_Acc") selects this column alone. A test such as StartsWith(prefix +
                ' "Acc") also picks up AccCor at position 12.
                Return Me.dcC1_Acc
            End Get
        End Property

        Public ReadOnly Property C1_SaldoAddComColumn() As System.Data.DataColumn
            Get
                ' SaldoAddCom at position 11 lies between Acc at 10 and AccCor at 12. The two
                ' Acc-stem columns are therefore not adjacent in the shared order.
                Return Me.dcC1_SaldoAddCom
            End Get
        End Property

        Public ReadOnly Property C1_AccCorColumn() As System.Data.DataColumn
            Get
                ' AccCor is at position 12. Taking C1_AccCor and changing the prefix to R9 gives
                ' R9_AccCor, the twelfth R9 accessor.
                Return Me.dcC1_AccCor
            End Get
        End Property

        Public ReadOnly Property C1_CodTra390Column() As System.Data.DataColumn
            Get
                ' CodTra390 at 13 and Tra391 at 14 sit side by side, and Contains("Tra39") matches
                ' both. Contains("Cod") matches CodTra390 and CodPen but not Tra391.
                Return Me.dcC1_CodTra390
            End Get
        End Property

        Public ReadOnly Property C1_Tra391Column() As System.Data.DataColumn
            Get
                ' Tra391 lacks the Cod part that CodTra390 has. A StartsWith("Cod") test after the
                ' prefix therefore matches CodPen and CodTra390 only.
                Return Me.dcC1_Tra391
            End Get
        End Property

        Public ReadOnly Property C1_QuoReddEseColumn() As System.Data.DataColumn
            Get
                ' Contains("Ese") matches QuoReddEse and Ese463, positions 15 and 16, and not
                ' ReddEsteri, whose letters run Est rather than Ese.
                Return Me.dcC1_QuoReddEse
            End Get
        End Property

        ''' <summary>
        ''' The numeric part of names such as Ese463, RedLav721, Bonus723 and GGBonus726 is part of
        ''' the column name and is the same in every line group. Keep it identical when adding a
        ''' group.
        ''' </summary>
        Public ReadOnly Property C1_Ese463Column() As System.Data.DataColumn
            Get
                ' Ese463 is at position 16. Its digits stay fixed from group to group, so
                ' C1_Ese463 pairs with R6_Ese463 and not with any differently numbered name.
                Return Me.dcC1_Ese463
            End Get
        End Property

        Public ReadOnly Property C1_RedLav721Column() As System.Data.DataColumn
            Get
                ' RedLav721 has one d where Redd has two. StartsWith("Red") after the prefix picks
                ' up Redd, ReddEsteri and RedLav721, while StartsWith("Redd") picks up only the
                ' first two.
                Return Me.dcC1_RedLav721
            End Get
        End Property

        Public ReadOnly Property C1_Bonus723Column() As System.Data.DataColumn
            Get
                ' Bonus723 is at position 18. Contains("Bonus") matches it and GGBonus726 at 19,
                ' so a filter on that stem yields two columns per group.
                Return Me.dcC1_Bonus723
            End Get
        End Property

        Public ReadOnly Property C1_GGBonus726Column() As System.Data.DataColumn
            Get
                ' Stripping the trailing digits gives the stems "Bonus" and "GGBonus", which are
                ' distinct. Matching on stems alone therefore keeps Bonus723 and GGBonus726 apart.
                Return Me.dcC1_GGBonus726
            End Get
        End Property

        ''' <summary>
        ''' DaCU closes each line group. Any column added after it in one group should be added at
        ''' the same position in every mirrored group.
        ''' </summary>
        Public ReadOnly Property C1_DaCUColumn() As System.Data.DataColumn
            Get
                ' DaCU is at position 20. Counting positions from 1, an index of 20 is the highest
                ' valid one for each twenty-suffix group.
                Return Me.dcC1_DaCU
            End Get
        End Property

        ''' <summary>
        ''' C2 mirrors C1 suffix for suffix and in the same order.
        ''' </summary>
        Public ReadOnly Property C2_CodPenColumn() As System.Data.DataColumn
            Get
                ' Replacing C1_ with C2_ in any C1 accessor name gives its C2 counterpart, with
                ' any digits unchanged. For example, C1_Ese463Column becomes C2_Ese463Column.
                Return Me.dcC2_CodPen
            End Get
        End Property

        Public ReadOnly Property C2_TfrAssenteColumn() As System.Data.DataColumn
            Get
                Return Me.dcC2_TfrAssente
            End Get
        End Property

        Public ReadOnly Property C2_AzzGGColumn() As System.Data.DataColumn
            Get
                Return Me.dcC2_AzzGG
            End Get
        End Property

        Public ReadOnly Property C2_GGTotColumn() As System.Data.DataColumn
            Get
                ' C2_GGTot is the fourth C2 accessor, so it pairs with C1_GGTot and C3_GGTot at
                ' the same position.
                Return Me.dcC2_GGTot
            End Get
        End Property

        Public ReadOnly Property C2_ReddColumn() As System.Data.DataColumn
            Get
                ' C2_Redd at position 5 pairs with C1_Redd, C3_Redd and R4_Redd through R12_Redd.
                ' Only the prefix varies between them.
                Return Me.dcC2_Redd
            End Get
        End Property

        Public ReadOnly Property C2_ReddEsteriColumn() As System.Data.DataColumn
            Get
                Return Me.dcC2_ReddEsteri
            End Get
        End Property

        Public ReadOnly Property C2_RitenColumn() As System.Data.DataColumn
            Get
                ' C2_Riten and C2_RITA sit at positions 7 and 8, in the same adjacent order as in
                ' C1.
                Return Me.dcC2_Riten
            End Get
        End Property

        Public ReadOnly Property C2_RITAColumn() As System.Data.DataColumn
            Get
                Return Me.dcC2_RITA
            End Get
        End Property

        Public ReadOnly Property C2_AddRegColumn() As System.Data.DataColumn
            Get
                Return Me.dcC2_AddReg
            End Get
        End Property

        Public ReadOnly Property C2_AccColumn() As System.Data.DataColumn
            Get
                ' C2_Acc is the tenth C2 accessor. The C2_AccCor accessor below is its Acc-stem
                ' neighbour two places later.
                Return Me.dcC2_Acc
            End Get
        End Property

        Public ReadOnly Property C2_SaldoAddComColumn() As System.Data.DataColumn
            Get
                Return Me.dcC2_SaldoAddCom
            End Get
        End Property

        Public ReadOnly Property C2_AccCorColumn() As System.Data.DataColumn
            Get
                Return Me.dcC2_AccCor
            End Get
        End Property

        Public ReadOnly Property C2_CodTra390Column() As System.Data.DataColumn
            Get
                ' C2_CodTra390 is at position 13. Its digits match those in C1 and the R groups,
                ' which keeps name-based pairing exact.
                Return Me.dcC2_CodTra390
            End Get
        End Property

        Public ReadOnly Property C2_Tra391Column() As System.Data.DataColumn
            Get
                Return Me.dcC2_Tra391
            End Get
        End Property

        Public ReadOnly Property C2_QuoReddEseColumn() As System.Data.DataColumn
            Get
                Return Me.dcC2_QuoReddEse
            End Get
        End Property

        Public ReadOnly Property C2_Ese463Column() As System.Data.DataColumn
            Get
                ' C2_Ese463 is at position 16, and the 463 suffix is identical to C1's.
                Return Me.dcC2_Ese463
            End Get
        End Property

        Public ReadOnly Property C2_RedLav721Column() As System.Data.DataColumn
            Get
                Return Me.dcC2_RedLav721
            End Get
        End Property

        Public ReadOnly Property C2_Bonus723Column() As System.Data.DataColumn
            Get
                Return Me.dcC2_Bonus723
            End Get
        End Property

        Public ReadOnly Property C2_GGBonus726Column() As System.Data.DataColumn
            Get
                Return Me.dcC2_GGBonus726
            End Get
        End Property

        Public ReadOnly Property C2_DaCUColumn() As System.Data.DataColumn
            Get
                ' C2_DaCU is the twentieth C2 accessor. The next accessor in the region starts C3
                ' at position 1 with C3_CodPen.
                Return Me.dcC2_DaCU
            End Get
        End Property

        ''' <summary>
        ''' C3 mirrors C1 suffix for suffix and in the same order. It is the last group of this
        ''' shape before the C4 columns.
        ''' </summary>
        Public ReadOnly Property C3_CodPenColumn() As System.Data.DataColumn
            Get
                ' StartsWith("C3_") selects exactly the twenty C3 accessors. Keeping the
                ' underscore in such tests is a good habit, because the same test written as "R1"
                ' would also match R10, R11 and R12.
                Return Me.dcC3_CodPen
            End Get
        End Property

        Public ReadOnly Property C3_TfrAssenteColumn() As System.Data.DataColumn
            Get
                Return Me.dcC3_TfrAssente
            End Get
        End Property

        Public ReadOnly Property C3_AzzGGColumn() As System.Data.DataColumn
            Get
                Return Me.dcC3_AzzGG
            End Get
        End Property

        Public ReadOnly Property C3_GGTotColumn() As System.Data.DataColumn
            Get
                ' C3_GGTot is the fourth C3 accessor and pairs with C1_GGTot and C2_GGTot by
                ' position.
                Return Me.dcC3_GGTot
            End Get
        End Property

        Public ReadOnly Property C3_ReddColumn() As System.Data.DataColumn
            Get
                Return Me.dcC3_Redd
            End Get
        End Property

        Public ReadOnly Property C3_ReddEsteriColumn() As System.Data.DataColumn
            Get
                Return Me.dcC3_ReddEsteri
            End Get
        End Property

        Public ReadOnly Property C3_RitenColumn() As System.Data.DataColumn
            Get
                ' C3_Riten at position 7 has the same C4 caveat as in C1: a case-insensitive
                ' search for "Riten" would also reach C4_Ritenute.
                Return Me.dcC3_Riten
            End Get
        End Property

        Public ReadOnly Property C3_RITAColumn() As System.Data.DataColumn
            Get
                Return Me.dcC3_RITA
            End Get
        End Property

        Public ReadOnly Property C3_AddRegColumn() As System.Data.DataColumn
            Get
                Return Me.dcC3_AddReg
            End Get
        End Property

        Public ReadOnly Property C3_AccColumn() As System.Data.DataColumn
            Get
                ' C3_Acc is at position 10. Selecting it by an exact suffix of "_Acc" avoids
                ' catching C3_AccCor two places later.
                Return Me.dcC3_Acc
            End Get
        End Property

        Public ReadOnly Property C3_SaldoAddComColumn() As System.Data.DataColumn
            Get
                Return Me.dcC3_SaldoAddCom
            End Get
        End Property

        Public ReadOnly Property C3_AccCorColumn() As System.Data.DataColumn
            Get
                Return Me.dcC3_AccCor
            End Get
        End Property

        Public ReadOnly Property C3_CodTra390Column() As System.Data.DataColumn
            Get
                ' C3_CodTra390 and C3_Tra391 follow at positions 13 and 14, as in C1 and C2.
                Return Me.dcC3_CodTra390
            End Get
        End Property

        Public ReadOnly Property C3_Tra391Column() As System.Data.DataColumn
            Get
                Return Me.dcC3_Tra391
            End Get
        End Property

        Public ReadOnly Property C3_QuoReddEseColumn() As System.Data.DataColumn
            Get
                Return Me.dcC3_QuoReddEse
            End Get
        End Property

        Public ReadOnly Property C3_Ese463Column() As System.Data.DataColumn
            Get
                ' C3_Ese463 sits at position 16, right after C3_QuoReddEse at 15.
                Return Me.dcC3_Ese463
            End Get
        End Property

        Public ReadOnly Property C3_RedLav721Column() As System.Data.DataColumn
            Get
                Return Me.dcC3_RedLav721
            End Get
        End Property

        Public ReadOnly Property C3_Bonus723Column() As System.Data.DataColumn
            Get
                Return Me.dcC3_Bonus723
            End Get
        End Property

        Public ReadOnly Property C3_GGBonus726Column() As System.Data.DataColumn
            Get
                ' C3_GGBonus726 at position 19 is the last accessor before C3_DaCU.
                Return Me.dcC3_GGBonus726
            End Get
        End Property

        Public ReadOnly Property C3_DaCUColumn() As System.Data.DataColumn
            Get
                ' C3_DaCU ends the last twenty-suffix C group. After it come NumInsUltRighiSezI
                ' and then C4, which has a different suffix set.
                Return Me.dcC3_DaCU
            End Get
        End Property

        ''' <summary>
        ''' This column sits between the C3 group and the C4 group and has no C or R line prefix. It
        ''' belongs to none of the per-line column sets, so loops over line prefixes do not reach
        ''' it.
        ''' </summary>
        Public ReadOnly Property NumInsUltRighiSezIColumn() As System.Data.DataColumn
            Get
                ' This name contains no underscore, unlike every group accessor. Splitting it on
                ' "_" yields one part, whereas C3_DaCU splits into "C3" and "DaCU".
                Return Me.dcNumInsUltRighiSezI
            End Get
        End Property

        ''' <summary>
        ''' C4 does not reuse the C1 suffixes. It has its own set from CodPremio to TotPremio, so
        ''' code that treats C1, C2 and C3 alike cannot pass C4 through the same path.
        ''' </summary>
        Public ReadOnly Property C4_CodPremioColumn() As System.Data.DataColumn
            Get
                ' C4 has twenty-two accessors, from CodPremio at position 1 to TotPremio at 22. A
                ' loop sized for the twenty C1 suffixes would not reach C4's last two.
                Return Me.dcC4_CodPremio
            End Get
        End Property

        Public ReadOnly Property C4_TassazOrdColumn() As System.Data.DataColumn
            Get
                ' Contains("TassazOrd") matches TassazOrd, SommeTassazOrd and TotTassazOrd. It
                ' misses BenefitTassOrd and BarTassord, which use the shorter TassOrd form.
                Return Me.dcC4_TassazOrd
            End Get
        End Property

        Public ReadOnly Property C4_ImpostaSostColumn() As System.Data.DataColumn
            Get
                ' Contains("ImpostaSost") matches four C4 accessors: ImpostaSost, BarImpostaSost,
                ' SommeImpostaSost and TotImpostaSost. It does not match the abbreviated
                ' SomImpSost.
                Return Me.dcC4_ImpostaSost
            End Get
        End Property

        Public ReadOnly Property C4_RitenuteColumn() As System.Data.DataColumn
            Get
                ' C4_Ritenute is not the C4 form of C1_Riten, because the suffix sets differ.
                ' Pairing C4 with the line groups by name or position gives no valid match.
                Return Me.dcC4_Ritenute
            End Get
        End Property

        Public ReadOnly Property C4_BenefitColumn() As System.Data.DataColumn
            Get
                ' StartsWith("C4_Benefit") matches four accessors: Benefit, BenefitTassOrd,
                ' BenefitOrdCod1 and BenefitOrdCod2. Contains("Benefit") adds TotBenefitCod1 and
                ' TotBenefitCod2, for six in total.
                Return Me.dcC4_Benefit
            End Get
        End Property

        Public ReadOnly Property C4_BenefitTassOrdColumn() As System.Data.DataColumn
            Get
                ' BenefitTassOrd is at position 6. Its TassOrd spelling groups it with BarTassord
                ' at position 7 rather than with the TassazOrd columns.
                Return Me.dcC4_BenefitTassOrd
            End Get
        End Property

        ''' <summary>
        ''' Visual Basic identifiers ignore case, so a new member named like this one with different
        ''' capitals, such as C4_BarTassOrd, would clash with it at compile time.
        ''' </summary>
        Public ReadOnly Property C4_BarTassordColumn() As System.Data.DataColumn
            Get
                Return Me.dcC4_BarTassord
            End Get
        End Property

        Public ReadOnly Property C4_BarImpostaSostColumn() As System.Data.DataColumn
            Get
                ' StartsWith("C4_Bar") matches three accessors, at positions 7, 8 and 9:
                ' BarTassord, BarImpostaSost and BarAssRequisiti.
                Return Me.dcC4_BarImpostaSost
            End Get
        End Property

        Public ReadOnly Property C4_BarAssRequisitiColumn() As System.Data.DataColumn
            Get
                ' BarAssRequisiti has no Tassaz, Imposta or Somme counterpart among the C4
                ' accessors. A loop that pairs Bar columns with those stems would find nothing for
                ' it.
                Return Me.dcC4_BarAssRequisiti
            End Get
        End Property

        Public ReadOnly Property C4_SommeTassazOrdColumn() As System.Data.DataColumn
            Get
                ' StartsWith("C4_Somme") matches SommeTassazOrd and SommeImpostaSost only. The
                ' shorter C4_SomImpSost begins with "Som", not "Somme".
                Return Me.dcC4_SommeTassazOrd
            End Get
        End Property

        Public ReadOnly Property C4_SommeImpostaSostColumn() As System.Data.DataColumn
            Get
                ' SommeImpostaSost is at position 11 and SomImpSost at position 17. The two are
                ' apart in the order as well as in spelling.
                Return Me.dcC4_SommeImpostaSost
            End Get
        End Property

        Public ReadOnly Property C4_DebitoColumn() As System.Data.DataColumn
            Get
                ' Debito and Eccedenza, at positions 12 and 13, are separate columns. No accessor
                ' derives one from the other.
                Return Me.dcC4_Debito
            End Get
        End Property

        Public ReadOnly Property C4_EccedenzaColumn() As System.Data.DataColumn
            Get
                ' C4_Eccedenza is the last C4 accessor before the Tot run starts at position 14.
                Return Me.dcC4_Eccedenza
            End Get
        End Property

        ''' <summary>
        ''' The Tot columns from here on are columns in their own right. Nothing in these accessors
        ''' sums, copies or checks them against the per-item C4 columns above, so keeping them
        ''' consistent is left to whoever writes the row values.
        ''' </summary>
        Public ReadOnly Property C4_TotTassazOrdColumn() As System.Data.DataColumn
            Get
                Return Me.dcC4_TotTassazOrd
            End Get
        End Property

        Public ReadOnly Property C4_TotImpostaSostColumn() As System.Data.DataColumn
            Get
                ' StartsWith("C4_Tot") matches six accessors: TotTassazOrd, TotImpostaSost,
                ' TotRitenute, TotBenefitCod1, TotBenefitCod2 and TotPremio.
                Return Me.dcC4_TotImpostaSost
            End Get
        End Property

        Public ReadOnly Property C4_TotRitenuteColumn() As System.Data.DataColumn
            Get
                ' TotRitenute at position 16 is the only other C4 accessor that contains Ritenute.
                ' It and C4_Ritenute are the two C4 matches for that stem.
                Return Me.dcC4_TotRitenute
            End Get
        End Property

        ''' <summary>
        ''' C4_SomImpSost and C4_SommeImpostaSost are two distinct columns with similar names. Each
        ''' property returns only its own field, so check the name before picking one.
        ''' </summary>
        Public ReadOnly Property C4_SomImpSostColumn() As System.Data.DataColumn
            Get
                ' C4_SomImpSost is at position 17, between TotRitenute and TotBenefitCod1. It has
                ' no Tot prefix, so StartsWith("C4_Tot") skips it.
                Return Me.dcC4_SomImpSost
            End Get
        End Property

        ''' <summary>
        ''' TotBenefitCod1 and TotBenefitCod2 differ only in the final digit, as BenefitOrdCod1 and
        ''' BenefitOrdCod2 do below. Swapping the two properties would compile without error and
        ''' silently exchange the columns.
        ''' </summary>
        Public ReadOnly Property C4_TotBenefitCod1Column() As System.Data.DataColumn
            Get
                ' EndsWith("Cod1") matches TotBenefitCod1 and BenefitOrdCod1, and EndsWith("Cod2")
                ' matches their Cod2 partners. Each pair then splits on the Tot prefix.
                Return Me.dcC4_TotBenefitCod1
            End Get
        End Property

        Public ReadOnly Property C4_TotBenefitCod2Column() As System.Data.DataColumn
            Get
                Return Me.dcC4_TotBenefitCod2
            End Get
        End Property

        Public ReadOnly Property C4_BenefitOrdCod1Column() As System.Data.DataColumn
            Get
                ' BenefitOrdCod1 and BenefitOrdCod2 sit at positions 20 and 21. They come after
                ' both Tot Benefit columns, not interleaved with them.
                Return Me.dcC4_BenefitOrdCod1
            End Get
        End Property

        Public ReadOnly Property C4_BenefitOrdCod2Column() As System.Data.DataColumn
            Get
                Return Me.dcC4_BenefitOrdCod2
            End Get
        End Property

        Public ReadOnly Property C4_TotPremioColumn() As System.Data.DataColumn
            Get
                ' TotPremio at position 22 and CodPremio at position 1 are the first and last C4
                ' accessors. Contains("Premio") matches only these two.
                Return Me.dcC4_TotPremio
            End Get
        End Property

        ''' <summary>
        ''' This is the counterpart of NumInsUltRighiSezI for the C4 group. Like that column, it has
        ''' no line prefix and lies outside the per-item columns.
        ''' </summary>
        Public ReadOnly Property NumInsUltRighiC4Column() As System.Data.DataColumn
            Get
                ' StartsWith("C4") does not reach this column because its C4 comes at the end.
                ' EndsWith("C4") does, and StartsWith("NumInsUltRighi") matches both this accessor
                ' and NumInsUltRighiSezI.
                Return Me.dcNumInsUltRighiC4
            End Get
        End Property

        ''' <summary>
        ''' From R4 the accessors return to the C1 suffix set, in the same order. R4 through R11
        ''' each expose all twenty, from CodPen to DaCU.
        ''' </summary>
        Public ReadOnly Property R4_CodPenColumn() As System.Data.DataColumn
            Get
                ' C4 and R4 share the number 4 but not their suffixes: C4 starts with C4_CodPremio
                ' and R4 with R4_CodPen. Code that keys groups by number alone would mix them.
                Return Me.dcR4_CodPen
            End Get
        End Property

        Public ReadOnly Property R4_TfrAssenteColumn() As System.Data.DataColumn
            Get
                Return Me.dcR4_TfrAssente
            End Get
        End Property

        Public ReadOnly Property R4_AzzGGColumn() As System.Data.DataColumn
            Get
                Return Me.dcR4_AzzGG
            End Get
        End Property

        Public ReadOnly Property R4_GGTotColumn() As System.Data.DataColumn
            Get
                ' R4_GGTot is the fourth R4 accessor and pairs with C1_GGTot, C2_GGTot and
                ' C3_GGTot.
                Return Me.dcR4_GGTot
            End Get
        End Property

        Public ReadOnly Property R4_ReddColumn() As System.Data.DataColumn
            Get
                Return Me.dcR4_Redd
            End Get
        End Property

        Public ReadOnly Property R4_ReddEsteriColumn() As System.Data.DataColumn
            Get
                Return Me.dcR4_ReddEsteri
            End Get
        End Property

        Public ReadOnly Property R4_RitenColumn() As System.Data.DataColumn
            Get
                ' R4_Riten is at position 7. A name search for "Riten" restricted to the "R4_"
                ' prefix returns this column alone, since RITA does not contain it.
                Return Me.dcR4_Riten
            End Get
        End Property

        Public ReadOnly Property R4_RITAColumn() As System.Data.DataColumn
            Get
                Return Me.dcR4_RITA
            End Get
        End Property

        Public ReadOnly Property R4_AddRegColumn() As System.Data.DataColumn
            Get
                Return Me.dcR4_AddReg
            End Get
        End Property

        Public ReadOnly Property R4_AccColumn() As System.Data.DataColumn
            Get
                ' R4_Acc at position 10 pairs across groups up to R12_Acc, the last R12 accessor
                ' shown here.
                Return Me.dcR4_Acc
            End Get
        End Property

        Public ReadOnly Property R4_SaldoAddComColumn() As System.Data.DataColumn
            Get
                Return Me.dcR4_SaldoAddCom
            End Get
        End Property

        Public ReadOnly Property R4_AccCorColumn() As System.Data.DataColumn
            Get
                Return Me.dcR4_AccCor
            End Get
        End Property

        Public ReadOnly Property R4_CodTra390Column() As System.Data.DataColumn
            Get
                ' R4_CodTra390 is at position 13. With a single-digit prefix, name.Substring(3)
                ' gives "CodTra390", the bare suffix.
                Return Me.dcR4_CodTra390
            End Get
        End Property

        Public ReadOnly Property R4_Tra391Column() As System.Data.DataColumn
            Get
                Return Me.dcR4_Tra391
            End Get
        End Property

        Public ReadOnly Property R4_QuoReddEseColumn() As System.Data.DataColumn
            Get
                Return Me.dcR4_QuoReddEse
            End Get
        End Property

        Public ReadOnly Property R4_Ese463Column() As System.Data.DataColumn
            Get
                ' R4_Ese463 at position 16 keeps the same digits as C1_Ese463, which is what lets
                ' the two be matched by suffix text.
                Return Me.dcR4_Ese463
            End Get
        End Property

        Public ReadOnly Property R4_RedLav721Column() As System.Data.DataColumn
            Get
                Return Me.dcR4_RedLav721
            End Get
        End Property

        Public ReadOnly Property R4_Bonus723Column() As System.Data.DataColumn
            Get
                Return Me.dcR4_Bonus723
            End Get
        End Property

        Public ReadOnly Property R4_GGBonus726Column() As System.Data.DataColumn
            Get
                Return Me.dcR4_GGBonus726
            End Get
        End Property

        Public ReadOnly Property R4_DaCUColumn() As System.Data.DataColumn
            Get
                ' R4_DaCU is the twentieth R4 accessor. R5 starts at the next position with
                ' R5_CodPen.
                Return Me.dcR4_DaCU
            End Get
        End Property

        ''' <summary>
        ''' R5 mirrors R4 suffix for suffix.
        ''' </summary>
        Public ReadOnly Property R5_CodPenColumn() As System.Data.DataColumn
            Get
                ' For the R groups, subtracting 4 from the group number gives a zero-based index:
                ' R4 is 0, R5 is 1, and so on to R12 at 8, across nine groups.
                Return Me.dcR5_CodPen
            End Get
        End Property

        Public ReadOnly Property R5_TfrAssenteColumn() As System.Data.DataColumn
            Get
                Return Me.dcR5_TfrAssente
            End Get
        End Property

        Public ReadOnly Property R5_AzzGGColumn() As System.Data.DataColumn
            Get
                Return Me.dcR5_AzzGG
            End Get
        End Property

        Public ReadOnly Property R5_GGTotColumn() As System.Data.DataColumn
            Get
                Return Me.dcR5_GGTot
            End Get
        End Property

        Public ReadOnly Property R5_ReddColumn() As System.Data.DataColumn
            Get
                ' R5_Redd is position 5 of R5. By pairing it matches C1_Redd and R4_Redd.
                Return Me.dcR5_Redd
            End Get
        End Property

        Public ReadOnly Property R5_ReddEsteriColumn() As System.Data.DataColumn
            Get
                Return Me.dcR5_ReddEsteri
            End Get
        End Property

        Public ReadOnly Property R5_RitenColumn() As System.Data.DataColumn
            Get
                Return Me.dcR5_Riten
            End Get
        End Property

        Public ReadOnly Property R5_RITAColumn() As System.Data.DataColumn
            Get
                ' R5_RITA is the eighth R5 accessor. Its capitals are the same as in every other
                ' group, so an ordinal string match on "RITA" finds one column per group.
                Return Me.dcR5_RITA
            End Get
        End Property

        Public ReadOnly Property R5_AddRegColumn() As System.Data.DataColumn
            Get
                Return Me.dcR5_AddReg
            End Get
        End Property

        Public ReadOnly Property R5_AccColumn() As System.Data.DataColumn
            Get
                Return Me.dcR5_Acc
            End Get
        End Property

        Public ReadOnly Property R5_SaldoAddComColumn() As System.Data.DataColumn
            Get
                ' R5_SaldoAddCom is at position 11, directly after R5_Acc.
                Return Me.dcR5_SaldoAddCom
            End Get
        End Property

        Public ReadOnly Property R5_AccCorColumn() As System.Data.DataColumn
            Get
                Return Me.dcR5_AccCor
            End Get
        End Property

        Public ReadOnly Property R5_CodTra390Column() As System.Data.DataColumn
            Get
                Return Me.dcR5_CodTra390
            End Get
        End Property

        Public ReadOnly Property R5_Tra391Column() As System.Data.DataColumn
            Get
                Return Me.dcR5_Tra391
            End Get
        End Property

        Public ReadOnly Property R5_QuoReddEseColumn() As System.Data.DataColumn
            Get
                ' R5_QuoReddEse is at position 15. A Contains("Redd") filter over R5 names returns
                ' it along with R5_Redd and R5_ReddEsteri.
                Return Me.dcR5_QuoReddEse
            End Get
        End Property

        Public ReadOnly Property R5_Ese463Column() As System.Data.DataColumn
            Get
                Return Me.dcR5_Ese463
            End Get
        End Property

        Public ReadOnly Property R5_RedLav721Column() As System.Data.DataColumn
            Get
                Return Me.dcR5_RedLav721
            End Get
        End Property

        Public ReadOnly Property R5_Bonus723Column() As System.Data.DataColumn
            Get
                Return Me.dcR5_Bonus723
            End Get
        End Property

        Public ReadOnly Property R5_GGBonus726Column() As System.Data.DataColumn
            Get
                ' R5_GGBonus726 sits at position 19, one place before R5_DaCU.
                Return Me.dcR5_GGBonus726
            End Get
        End Property

        Public ReadOnly Property R5_DaCUColumn() As System.Data.DataColumn
            Get
                ' R5_DaCU closes R5 at position 20. Its name differs from C1_DaCU only in the
                ' prefix.
                Return Me.dcR5_DaCU
            End Get
        End Property

        ''' <summary>
        ''' R6 mirrors R4 suffix for suffix.
        ''' </summary>
        Public ReadOnly Property R6_CodPenColumn() As System.Data.DataColumn
            Get
                ' R6_CodPen opens R6. Its zero-based R index is 6 − 4 = 2.
                Return Me.dcR6_CodPen
            End Get
        End Property

        Public ReadOnly Property R6_TfrAssenteColumn() As System.Data.DataColumn
            Get
                Return Me.dcR6_TfrAssente
            End Get
        End Property

        Public ReadOnly Property R6_AzzGGColumn() As System.Data.DataColumn
            Get
                Return Me.dcR6_AzzGG
            End Get
        End Property

        Public ReadOnly Property R6_GGTotColumn() As System.Data.DataColumn
            Get
                ' R6_GGTot is at position 4. Worked pairing: the same suffix in R11 is R11_GGTot.
                Return Me.dcR6_GGTot
            End Get
        End Property

        Public ReadOnly Property R6_ReddColumn() As System.Data.DataColumn
            Get
                Return Me.dcR6_Redd
            End Get
        End Property

        Public ReadOnly Property R6_ReddEsteriColumn() As System.Data.DataColumn
            Get
                Return Me.dcR6_ReddEsteri
            End Get
        End Property

        Public ReadOnly Property R6_RitenColumn() As System.Data.DataColumn
            Get
                Return Me.dcR6_Riten
            End Get
        End Property

        Public ReadOnly Property R6_RITAColumn() As System.Data.DataColumn
            Get
                ' R6_RITA follows R6_Riten, at positions 8 and 7. The pair keeps this order in
                ' every group.
                Return Me.dcR6_RITA
            End Get
        End Property

        Public ReadOnly Property R6_AddRegColumn() As System.Data.DataColumn
            Get
                Return Me.dcR6_AddReg
            End Get
        End Property

        Public ReadOnly Property R6_AccColumn() As System.Data.DataColumn
            Get
                Return Me.dcR6_Acc
            End Get
        End Property

        Public ReadOnly Property R6_SaldoAddComColumn() As System.Data.DataColumn
            Get
                Return Me.dcR6_SaldoAddCom
            End Get
        End Property

        Public ReadOnly Property R6_AccCorColumn() As System.Data.DataColumn
            Get
                ' R6_AccCor is at position 12. A StartsWith("R6_Acc") filter returns it and
                ' R6_Acc.
                Return Me.dcR6_AccCor
            End Get
        End Property

        Public ReadOnly Property R6_CodTra390Column() As System.Data.DataColumn
            Get
                Return Me.dcR6_CodTra390
            End Get
        End Property

        Public ReadOnly Property R6_Tra391Column() As System.Data.DataColumn
            Get
                Return Me.dcR6_Tra391
            End Get
        End Property

        Public ReadOnly Property R6_QuoReddEseColumn() As System.Data.DataColumn
            Get
                ' R6_QuoReddEse is the fifteenth R6 accessor.
                Return Me.dcR6_QuoReddEse
            End Get
        End Property

        Public ReadOnly Property R6_Ese463Column() As System.Data.DataColumn
            Get
                Return Me.dcR6_Ese463
            End Get
        End Property

        Public ReadOnly Property R6_RedLav721Column() As System.Data.DataColumn
            Get
                Return Me.dcR6_RedLav721
            End Get
        End Property

        Public ReadOnly Property R6_Bonus723Column() As System.Data.DataColumn
            Get
                Return Me.dcR6_Bonus723
            End Get
        End Property

        Public ReadOnly Property R6_GGBonus726Column() As System.Data.DataColumn
            Get
                Return Me.dcR6_GGBonus726
            End Get
        End Property

        Public ReadOnly Property R6_DaCUColumn() As System.Data.DataColumn
            Get
                ' R6_DaCU is at position 20. With a one-digit prefix, its underscore is at index
                ' 2, and Substring(3) gives "DaCU".
                Return Me.dcR6_DaCU
            End Get
        End Property

        ''' <summary>
        ''' R7 mirrors R4 suffix for suffix.
        ''' </summary>
        Public ReadOnly Property R7_CodPenColumn() As System.Data.DataColumn
            Get
                ' R7_CodPen has zero-based R index 3 and opens the fourth R group.
                Return Me.dcR7_CodPen
            End Get
        End Property

        Public ReadOnly Property R7_TfrAssenteColumn() As System.Data.DataColumn
            Get
                Return Me.dcR7_TfrAssente
            End Get
        End Property

        Public ReadOnly Property R7_AzzGGColumn() As System.Data.DataColumn
            Get
                Return Me.dcR7_AzzGG
            End Get
        End Property

        Public ReadOnly Property R7_GGTotColumn() As System.Data.DataColumn
            Get
                Return Me.dcR7_GGTot
            End Get
        End Property

        Public ReadOnly Property R7_ReddColumn() As System.Data.DataColumn
            Get
                ' R7_Redd is at position 5. StartsWith("R7_Red") returns it, R7_ReddEsteri and
                ' R7_RedLav721.
                Return Me.dcR7_Redd
            End Get
        End Property

        Public ReadOnly Property R7_ReddEsteriColumn() As System.Data.DataColumn
            Get
                Return Me.dcR7_ReddEsteri
            End Get
        End Property

        Public ReadOnly Property R7_RitenColumn() As System.Data.DataColumn
            Get
                Return Me.dcR7_Riten
            End Get
        End Property

        Public ReadOnly Property R7_RITAColumn() As System.Data.DataColumn
            Get
                ' R7_RITA is at position 8 in R7.
                Return Me.dcR7_RITA
            End Get
        End Property

        Public ReadOnly Property R7_AddRegColumn() As System.Data.DataColumn
            Get
                Return Me.dcR7_AddReg
            End Get
        End Property

        Public ReadOnly Property R7_AccColumn() As System.Data.DataColumn
            Get
                Return Me.dcR7_Acc
            End Get
        End Property

        Public ReadOnly Property R7_SaldoAddComColumn() As System.Data.DataColumn
            Get
                Return Me.dcR7_SaldoAddCom
            End Get
        End Property

        Public ReadOnly Property R7_AccCorColumn() As System.Data.DataColumn
            Get
                ' R7_AccCor is at position 12, two places after R7_Acc.
                Return Me.dcR7_AccCor
            End Get
        End Property

        Public ReadOnly Property R7_CodTra390Column() As System.Data.DataColumn
            Get
                Return Me.dcR7_CodTra390
            End Get
        End Property

        Public ReadOnly Property R7_Tra391Column() As System.Data.DataColumn
            Get
                Return Me.dcR7_Tra391
            End Get
        End Property

        Public ReadOnly Property R7_QuoReddEseColumn() As System.Data.DataColumn
            Get
                Return Me.dcR7_QuoReddEse
            End Get
        End Property

        Public ReadOnly Property R7_Ese463Column() As System.Data.DataColumn
            Get
                ' R7_Ese463 is the sixteenth R7 accessor, paired by suffix with C1_Ese463.
                Return Me.dcR7_Ese463
            End Get
        End Property

        Public ReadOnly Property R7_RedLav721Column() As System.Data.DataColumn
            Get
                Return Me.dcR7_RedLav721
            End Get
        End Property

        Public ReadOnly Property R7_Bonus723Column() As System.Data.DataColumn
            Get
                Return Me.dcR7_Bonus723
            End Get
        End Property

        Public ReadOnly Property R7_GGBonus726Column() As System.Data.DataColumn
            Get
                Return Me.dcR7_GGBonus726
            End Get
        End Property

        Public ReadOnly Property R7_DaCUColumn() As System.Data.DataColumn
            Get
                ' R7_DaCU ends R7 at position 20.
                Return Me.dcR7_DaCU
            End Get
        End Property

        ''' <summary>
        ''' R8 mirrors R4 suffix for suffix.
        ''' </summary>
        Public ReadOnly Property R8_CodPenColumn() As System.Data.DataColumn
            Get
                ' R8_CodPen opens R8. Its zero-based R index is 8 − 4 = 4, the middle of the nine
                ' R groups.
                Return Me.dcR8_CodPen
            End Get
        End Property

        Public ReadOnly Property R8_TfrAssenteColumn() As System.Data.DataColumn
            Get
                Return Me.dcR8_TfrAssente
            End Get
        End Property

        Public ReadOnly Property R8_AzzGGColumn() As System.Data.DataColumn
            Get
                Return Me.dcR8_AzzGG
            End Get
        End Property

        Public ReadOnly Property R8_GGTotColumn() As System.Data.DataColumn
            Get
                Return Me.dcR8_GGTot
            End Get
        End Property

        Public ReadOnly Property R8_ReddColumn() As System.Data.DataColumn
            Get
                ' R8_Redd is at position 5.
                Return Me.dcR8_Redd
            End Get
        End Property

        Public ReadOnly Property R8_ReddEsteriColumn() As System.Data.DataColumn
            Get
                Return Me.dcR8_ReddEsteri
            End Get
        End Property

        Public ReadOnly Property R8_RitenColumn() As System.Data.DataColumn
            Get
                Return Me.dcR8_Riten
            End Get
        End Property

        Public ReadOnly Property R8_RITAColumn() As System.Data.DataColumn
            Get
                ' R8_RITA is at position 8. Like every group's RITA, it is a column separate from
                ' the Riten one before it.
                Return Me.dcR8_RITA
            End Get
        End Property

        Public ReadOnly Property R8_AddRegColumn() As System.Data.DataColumn
            Get
                Return Me.dcR8_AddReg
            End Get
        End Property

        Public ReadOnly Property R8_AccColumn() As System.Data.DataColumn
            Get
                Return Me.dcR8_Acc
            End Get
        End Property

        Public ReadOnly Property R8_SaldoAddComColumn() As System.Data.DataColumn
            Get
                Return Me.dcR8_SaldoAddCom
            End Get
        End Property

        Public ReadOnly Property R8_AccCorColumn() As System.Data.DataColumn
            Get
                ' R8_AccCor is at position 12.
                Return Me.dcR8_AccCor
            End Get
        End Property

        Public ReadOnly Property R8_CodTra390Column() As System.Data.DataColumn
            Get
                Return Me.dcR8_CodTra390
            End Get
        End Property

        Public ReadOnly Property R8_Tra391Column() As System.Data.DataColumn
            Get
                Return Me.dcR8_Tra391
            End Get
        End Property

        Public ReadOnly Property R8_QuoReddEseColumn() As System.Data.DataColumn
            Get
                Return Me.dcR8_QuoReddEse
            End Get
        End Property

        Public ReadOnly Property R8_Ese463Column() As System.Data.DataColumn
            Get
                ' R8_Ese463 is the sixteenth R8 accessor.
                Return Me.dcR8_Ese463
            End Get
        End Property

        Public ReadOnly Property R8_RedLav721Column() As System.Data.DataColumn
            Get
                Return Me.dcR8_RedLav721
            End Get
        End Property

        Public ReadOnly Property R8_Bonus723Column() As System.Data.DataColumn
            Get
                Return Me.dcR8_Bonus723
            End Get
        End Property

        Public ReadOnly Property R8_GGBonus726Column() As System.Data.DataColumn
            Get
                Return Me.dcR8_GGBonus726
            End Get
        End Property

        Public ReadOnly Property R8_DaCUColumn() As System.Data.DataColumn
            Get
                ' R8_DaCU closes R8 at position 20.
                Return Me.dcR8_DaCU
            End Get
        End Property

        ''' <summary>
        ''' R9 mirrors R4 suffix for suffix.
        ''' </summary>
        Public ReadOnly Property R9_CodPenColumn() As System.Data.DataColumn
            Get
                ' R9_CodPen opens R9, the last group whose prefix has one digit. For every group
                ' up to here, name.Substring(1, 1) yields the whole group number.
                Return Me.dcR9_CodPen
            End Get
        End Property

        Public ReadOnly Property R9_TfrAssenteColumn() As System.Data.DataColumn
            Get
                Return Me.dcR9_TfrAssente
            End Get
        End Property

        Public ReadOnly Property R9_AzzGGColumn() As System.Data.DataColumn
            Get
                Return Me.dcR9_AzzGG
            End Get
        End Property

        Public ReadOnly Property R9_GGTotColumn() As System.Data.DataColumn
            Get
                Return Me.dcR9_GGTot
            End Get
        End Property

        Public ReadOnly Property R9_ReddColumn() As System.Data.DataColumn
            Get
                ' R9_Redd is at position 5 of R9.
                Return Me.dcR9_Redd
            End Get
        End Property

        Public ReadOnly Property R9_ReddEsteriColumn() As System.Data.DataColumn
            Get
                Return Me.dcR9_ReddEsteri
            End Get
        End Property

        Public ReadOnly Property R9_RitenColumn() As System.Data.DataColumn
            Get
                Return Me.dcR9_Riten
            End Get
        End Property

        Public ReadOnly Property R9_RITAColumn() As System.Data.DataColumn
            Get
                ' R9_RITA is at position 8.
                Return Me.dcR9_RITA
            End Get
        End Property

        Public ReadOnly Property R9_AddRegColumn() As System.Data.DataColumn
            Get
                Return Me.dcR9_AddReg
            End Get
        End Property

        Public ReadOnly Property R9_AccColumn() As System.Data.DataColumn
            Get
                Return Me.dcR9_Acc
            End Get
        End Property

        Public ReadOnly Property R9_SaldoAddComColumn() As System.Data.DataColumn
            Get
                Return Me.dcR9_SaldoAddCom
            End Get
        End Property

        Public ReadOnly Property R9_AccCorColumn() As System.Data.DataColumn
            Get
                ' R9_AccCor, the twelfth R9 accessor, is an example of that position.
                Return Me.dcR9_AccCor
            End Get
        End Property

        Public ReadOnly Property R9_CodTra390Column() As System.Data.DataColumn
            Get
                Return Me.dcR9_CodTra390
            End Get
        End Property

        Public ReadOnly Property R9_Tra391Column() As System.Data.DataColumn
            Get
                Return Me.dcR9_Tra391
            End Get
        End Property

        Public ReadOnly Property R9_QuoReddEseColumn() As System.Data.DataColumn
            Get
                Return Me.dcR9_QuoReddEse
            End Get
        End Property

        Public ReadOnly Property R9_Ese463Column() As System.Data.DataColumn
            Get
                ' R9_Ese463 is at position 16.
                Return Me.dcR9_Ese463
            End Get
        End Property

        Public ReadOnly Property R9_RedLav721Column() As System.Data.DataColumn
            Get
                Return Me.dcR9_RedLav721
            End Get
        End Property

        Public ReadOnly Property R9_Bonus723Column() As System.Data.DataColumn
            Get
                Return Me.dcR9_Bonus723
            End Get
        End Property

        Public ReadOnly Property R9_GGBonus726Column() As System.Data.DataColumn
            Get
                Return Me.dcR9_GGBonus726
            End Get
        End Property

        Public ReadOnly Property R9_DaCUColumn() As System.Data.DataColumn
            Get
                ' For R9_DaCU, IndexOf("_") is 2. For R10_DaCU it is 3, so taking the text between
                ' index 1 and the underscore yields the full group number in both cases.
                Return Me.dcR9_DaCU
            End Get
        End Property

        ''' <summary>
        ''' R10 mirrors R4 suffix for suffix. The prefix has two digits from here on, so code that
        ''' cuts a fixed-width prefix off a name would split R10 to R12 differently from R4 to R9.
        ''' </summary>
        Public ReadOnly Property R10_CodPenColumn() As System.Data.DataColumn
            Get
                ' For R10_CodPen, name.Substring(1, 1) yields "1" rather than "10". Reading up to
                ' the underscore yields 10, which gives zero-based R index 6.
                Return Me.dcR10_CodPen
            End Get
        End Property

        Public ReadOnly Property R10_TfrAssenteColumn() As System.Data.DataColumn
            Get
                Return Me.dcR10_TfrAssente
            End Get
        End Property

        Public ReadOnly Property R10_AzzGGColumn() As System.Data.DataColumn
            Get
                Return Me.dcR10_AzzGG
            End Get
        End Property

        Public ReadOnly Property R10_GGTotColumn() As System.Data.DataColumn
            Get
                Return Me.dcR10_GGTot
            End Get
        End Property

        Public ReadOnly Property R10_ReddColumn() As System.Data.DataColumn
            Get
                ' R10_Redd is at position 5. Its bare suffix starts at index 4 because of the
                ' two-digit prefix.
                Return Me.dcR10_Redd
            End Get
        End Property

        Public ReadOnly Property R10_ReddEsteriColumn() As System.Data.DataColumn
            Get
                Return Me.dcR10_ReddEsteri
            End Get
        End Property

        Public ReadOnly Property R10_RitenColumn() As System.Data.DataColumn
            Get
                Return Me.dcR10_Riten
            End Get
        End Property

        Public ReadOnly Property R10_RITAColumn() As System.Data.DataColumn
            Get
                Return Me.dcR10_RITA
            End Get
        End Property

        Public ReadOnly Property R10_AddRegColumn() As System.Data.DataColumn
            Get
                ' R10_AddReg is the ninth R10 accessor.
                Return Me.dcR10_AddReg
            End Get
        End Property

        Public ReadOnly Property R10_AccColumn() As System.Data.DataColumn
            Get
                Return Me.dcR10_Acc
            End Get
        End Property

        Public ReadOnly Property R10_SaldoAddComColumn() As System.Data.DataColumn
            Get
                Return Me.dcR10_SaldoAddCom
            End Get
        End Property

        Public ReadOnly Property R10_AccCorColumn() As System.Data.DataColumn
            Get
                Return Me.dcR10_AccCor
            End Get
        End Property

        Public ReadOnly Property R10_CodTra390Column() As System.Data.DataColumn
            Get
                ' R10_CodTra390 is at position 13. Substring(4) gives "CodTra390" here, where R4
                ' needs Substring(3).
                Return Me.dcR10_CodTra390
            End Get
        End Property

        Public ReadOnly Property R10_Tra391Column() As System.Data.DataColumn
            Get
                Return Me.dcR10_Tra391
            End Get
        End Property

        Public ReadOnly Property R10_QuoReddEseColumn() As System.Data.DataColumn
            Get
                Return Me.dcR10_QuoReddEse
            End Get
        End Property

        Public ReadOnly Property R10_Ese463Column() As System.Data.DataColumn
            Get
                Return Me.dcR10_Ese463
            End Get
        End Property

        Public ReadOnly Property R10_RedLav721Column() As System.Data.DataColumn
            Get
                ' R10_RedLav721 is at position 17.
                Return Me.dcR10_RedLav721
            End Get
        End Property

        Public ReadOnly Property R10_Bonus723Column() As System.Data.DataColumn
            Get
                Return Me.dcR10_Bonus723
            End Get
        End Property

        Public ReadOnly Property R10_GGBonus726Column() As System.Data.DataColumn
            Get
                Return Me.dcR10_GGBonus726
            End Get
        End Property

        Public ReadOnly Property R10_DaCUColumn() As System.Data.DataColumn
            Get
                ' R10_DaCU ends R10 at position 20.
                Return Me.dcR10_DaCU
            End Get
        End Property

        ''' <summary>
        ''' R11 mirrors R4 suffix for suffix.
        ''' </summary>
        Public ReadOnly Property R11_CodPenColumn() As System.Data.DataColumn
            Get
                ' StartsWith("R1") matches R10, R11 and R12 names alike. Include the underscore,
                ' as in "R11_", to select one group.
                Return Me.dcR11_CodPen
            End Get
        End Property

        Public ReadOnly Property R11_TfrAssenteColumn() As System.Data.DataColumn
            Get
                Return Me.dcR11_TfrAssente
            End Get
        End Property

        Public ReadOnly Property R11_AzzGGColumn() As System.Data.DataColumn
            Get
                Return Me.dcR11_AzzGG
            End Get
        End Property

        Public ReadOnly Property R11_GGTotColumn() As System.Data.DataColumn
            Get
                Return Me.dcR11_GGTot
            End Get
        End Property

        Public ReadOnly Property R11_ReddColumn() As System.Data.DataColumn
            Get
                ' R11_Redd is at position 5.
                Return Me.dcR11_Redd
            End Get
        End Property

        Public ReadOnly Property R11_ReddEsteriColumn() As System.Data.DataColumn
            Get
                Return Me.dcR11_ReddEsteri
            End Get
        End Property

        Public ReadOnly Property R11_RitenColumn() As System.Data.DataColumn
            Get
                Return Me.dcR11_Riten
            End Get
        End Property

        Public ReadOnly Property R11_RITAColumn() As System.Data.DataColumn
            Get
                ' R11_RITA is at position 8.
                Return Me.dcR11_RITA
            End Get
        End Property

        Public ReadOnly Property R11_AddRegColumn() As System.Data.DataColumn
            Get
                Return Me.dcR11_AddReg
            End Get
        End Property

        Public ReadOnly Property R11_AccColumn() As System.Data.DataColumn
            Get
                Return Me.dcR11_Acc
            End Get
        End Property

        Public ReadOnly Property R11_SaldoAddComColumn() As System.Data.DataColumn
            Get
                Return Me.dcR11_SaldoAddCom
            End Get
        End Property

        Public ReadOnly Property R11_AccCorColumn() As System.Data.DataColumn
            Get
                ' R11_AccCor is the twelfth R11 accessor.
                Return Me.dcR11_AccCor
            End Get
        End Property

        Public ReadOnly Property R11_CodTra390Column() As System.Data.DataColumn
            Get
                Return Me.dcR11_CodTra390
            End Get
        End Property

        Public ReadOnly Property R11_Tra391Column() As System.Data.DataColumn
            Get
                Return Me.dcR11_Tra391
            End Get
        End Property

        Public ReadOnly Property R11_QuoReddEseColumn() As System.Data.DataColumn
            Get
                Return Me.dcR11_QuoReddEse
            End Get
        End Property

        Public ReadOnly Property R11_Ese463Column() As System.Data.DataColumn
            Get
                ' R11_Ese463 is at position 16.
                Return Me.dcR11_Ese463
            End Get
        End Property

        Public ReadOnly Property R11_RedLav721Column() As System.Data.DataColumn
            Get
                Return Me.dcR11_RedLav721
            End Get
        End Property

        Public ReadOnly Property R11_Bonus723Column() As System.Data.DataColumn
            Get
                Return Me.dcR11_Bonus723
            End Get
        End Property

        Public ReadOnly Property R11_GGBonus726Column() As System.Data.DataColumn
            Get
                Return Me.dcR11_GGBonus726
            End Get
        End Property

        Public ReadOnly Property R11_DaCUColumn() As System.Data.DataColumn
            Get
                ' R11_DaCU closes R11 at position 20. Its zero-based R index is 7.
                Return Me.dcR11_DaCU
            End Get
        End Property

        ''' <summary>
        ''' R12 keeps the R4 suffix order for each accessor it exposes.
        ''' </summary>
        Public ReadOnly Property R12_CodPenColumn() As System.Data.DataColumn
            Get
                ' R12_CodPen opens R12, whose zero-based R index is 12 − 4 = 8, the highest of the
                ' R groups.
                Return Me.dcR12_CodPen
            End Get
        End Property

        Public ReadOnly Property R12_TfrAssenteColumn() As System.Data.DataColumn
            Get
                Return Me.dcR12_TfrAssente
            End Get
        End Property

        Public ReadOnly Property R12_AzzGGColumn() As System.Data.DataColumn
            Get
                ' R12_AzzGG is at position 3.
                Return Me.dcR12_AzzGG
            End Get
        End Property

        Public ReadOnly Property R12_GGTotColumn() As System.Data.DataColumn
            Get
                Return Me.dcR12_GGTot
            End Get
        End Property

        Public ReadOnly Property R12_ReddColumn() As System.Data.DataColumn
            Get
                ' R12_Redd is at position 5 and pairs with C1_Redd.
                Return Me.dcR12_Redd
            End Get
        End Property

        Public ReadOnly Property R12_ReddEsteriColumn() As System.Data.DataColumn
            Get
                Return Me.dcR12_ReddEsteri
            End Get
        End Property

        Public ReadOnly Property R12_RitenColumn() As System.Data.DataColumn
            Get
                ' R12_Riten is at position 7, with R12_RITA following at 8.
                Return Me.dcR12_Riten
            End Get
        End Property

        Public ReadOnly Property R12_RITAColumn() As System.Data.DataColumn
            Get
                Return Me.dcR12_RITA
            End Get
        End Property

        Public ReadOnly Property R12_AddRegColumn() As System.Data.DataColumn
            Get
                ' R12_AddReg is the ninth accessor in the shared suffix order.
                Return Me.dcR12_AddReg
            End Get
        End Property

        Public ReadOnly Property R12_AccColumn() As System.Data.DataColumn
            Get
                ' Acc is position 10 in the shared suffix order. R12_AccColumn is the last
                ' accessor in this region.
                Return Me.dcR12_Acc
            End Get
        End Property

#End Region

    End Class

End Class
