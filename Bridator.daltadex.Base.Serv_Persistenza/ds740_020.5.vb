Partial Public Class ds740_020
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _740_020DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

#Region " Class Property Declarations "
        ''' <summary>
        ''' Each property in this region returns one DataColumn field of the table. Callers can then
        ''' index a DataRow by the column object instead of by a name string, so a misspelt member
        ''' fails at compile time instead of at run time.
        ''' </summary>
        Public ReadOnly Property R12_SaldoAddComColumn() As DataColumn
            Get
                ' DataColumn is a reference type, so this returns the table's own column, not a
                ' copy. With no setter, callers cannot swap the column out. Changes they make to
                ' the returned object, such as caption, default value, expression or null
                ' handling, still alter the schema for every row of the table.
                Return Me.dcR12_SaldoAddCom
            End Get
        End Property
        '***
        '* R12_AccCor
        '***
        Public ReadOnly Property R12_AccCorColumn() As DataColumn
            Get
                ' Each table instance owns its own column objects, so pass this column only to
                ' rows of the same table instance. A DataRow indexer given a column from another
                ' _740_020DataTable instance throws ArgumentException, even though the property
                ' names match.
                Return Me.dcR12_AccCor
            End Get
        End Property
        '***
        '* R12_CodTra390
        '***
        Public ReadOnly Property R12_CodTra390Column() As DataColumn
            Get
                ' The getter returns whatever the field holds when it is called. If the field has
                ' not been assigned yet it is Nothing, and indexing a DataRow with a Nothing
                ' column throws instead of reading a value. CodTra390 is suffix 13 of the twenty
                ' listed at R13_CodPen.
                Return Me.dcR12_CodTra390
            End Get
        End Property
        '***
        '* R12_Tra391
        '***
        Public ReadOnly Property R12_Tra391Column() As DataColumn
            Get
                ' Tra391 is suffix 14 of 20. Contains("Tra39") on member names matches both this
                ' member and R12_CodTra390, so match the whole suffix to tell them apart.
                Return Me.dcR12_Tra391
            End Get
        End Property
        '***
        '* R12_QuoReddEse
        '***
        Public ReadOnly Property R12_QuoReddEseColumn() As DataColumn
            Get
                ' QuoReddEse is suffix 15. Its counterparts are spelt C5_TotQuoReddEse and
                ' C14QuoReddEse, so no single prefix-plus-suffix rule builds all three names.
                Return Me.dcR12_QuoReddEse
            End Get
        End Property
        '***
        '* R12_Ese463
        '***
        Public ReadOnly Property R12_Ese463Column() As DataColumn
            Get
                ' Ese463 is suffix 16. C5 puts a Tot prefix on it (C5_TotEse463) and C14 keeps the
                ' bare suffix (C14_Ese463), so one suffix maps to two naming patterns.
                Return Me.dcR12_Ese463
            End Get
        End Property
        '***
        '* R12_RedLav721
        '***
        Public ReadOnly Property R12_RedLav721Column() As DataColumn
            Get
                ' RedLav721 is suffix 17. Over this region, EndsWith("RedLav721Column") matches
                ' eleven properties: this one, C5, C14 and the eight groups from R13 to R20.
                Return Me.dcR12_RedLav721
            End Get
        End Property
        '***
        '* R12_Bonus723
        '***
        Public ReadOnly Property R12_Bonus723Column() As DataColumn
            Get
                ' Bonus723 is suffix 18. Contains("Bonus") on member names also matches every
                ' GGBonus726 member and C14_BarRestitBonus, so compare the full suffix.
                Return Me.dcR12_Bonus723
            End Get
        End Property
        '***
        '* R12_GGBonus726
        '***
        Public ReadOnly Property R12_GGBonus726Column() As DataColumn
            Get
                ' GGBonus726 is suffix 19. It is its own column and field, separate from
                ' R12_Bonus723, even though its name contains "Bonus".
                Return Me.dcR12_GGBonus726
            End Get
        End Property
        '***
        '* R12_DaCU
        '***
        Public ReadOnly Property R12_DaCUColumn() As DataColumn
            Get
                ' DaCU is suffix 20 and the last in the layout. The next declaration is C5_DiCui,
                ' so declaration order moves from the R12 group straight into C5.
                Return Me.dcR12_DaCU
            End Get
        End Property
        '***
        '* C5_DiCui
        '***
        Public ReadOnly Property C5_DiCuiColumn() As DataColumn
            Get
                ' The C5 names echo the per-row suffixes, several with a Tot prefix
                ' (TotSaldoAddCom, TotAccCor, TotQuoReddEse, TotEse463) and some without (Tra391,
                ' RedLav721, Bonus723, GGBonus726). This region only exposes the columns. Nothing
                ' here computes or checks any total against the rows.
                Return Me.dcC5_DiCui
            End Get
        End Property
        '***
        '* C5_ReddFront
        '***
        Public ReadOnly Property C5_ReddFrontColumn() As DataColumn
            Get
                ' C5 declares 22 members, from DiCui to GGBonus726. ReddFront is the second, and
                ' no other prefix in this region uses the ReddFront suffix.
                Return Me.dcC5_ReddFront
            End Get
        End Property
        '***
        '* C5_CampIta
        '***
        Public ReadOnly Property C5_CampItaColumn() As DataColumn
            Get
                ' CampIta is the third of the 22 C5 members. It has no matching suffix in any R
                ' row group, C7 to C9 group, or C14.
                Return Me.dcC5_CampIta
            End Get
        End Property
        '***
        '* C5_EsePens
        '***
        Public ReadOnly Property C5_EsePensColumn() As DataColumn
            Get
                ' EsePens is the fourth C5 member, and this region pairs its suffix with no other
                ' prefix.
                Return Me.dcC5_EsePens
            End Get
        End Property
        '***
        '* C5_GGTot
        '***
        Public ReadOnly Property C5_GGTotColumn() As DataColumn
            Get
                ' C5_GGTot shares its suffix with R13 to R21, so EndsWith("GGTotColumn") finds ten
                ' properties here: C5 plus nine R groups.
                Return Me.dcC5_GGTot
            End Get
        End Property
        '***
        '* C5_TotRedd
        '***
        Public ReadOnly Property C5_TotReddColumn() As DataColumn
            Get
                ' TotRedd occurs under both C5 and C9. C5_TotReddColumn and C9_TotReddColumn read
                ' different fields, so writing one never changes the other.
                Return Me.dcC5_TotRedd
            End Get
        End Property
        '***
        '* C5_TotRiten
        '***
        Public ReadOnly Property C5_TotRitenColumn() As DataColumn
            Get
                ' TotRiten is likewise declared under both C5 and C9 as two independent columns.
                ' The row groups and C7 to C8C use Riten without Tot.
                Return Me.dcC5_TotRiten
            End Get
        End Property
        '***
        '* C5_CItaLavInd
        '***
        Public ReadOnly Property C5_CItaLavIndColumn() As DataColumn
            Get
                ' CItaLavInd and the next member, CItaLavDet, differ only in their last three
                ' letters. StartsWith("C5_CItaLav") on member names returns both.
                Return Me.dcC5_CItaLavInd
            End Get
        End Property
        '***
        '* C5_CItaLavDet
        '***
        Public ReadOnly Property C5_CItaLavDetColumn() As DataColumn
            Get
                ' CItaLavDet is the ninth of the 22 C5 members. Lookups keyed on member names must
                ' spell the full suffix to reach it and not CItaLavInd.
                Return Me.dcC5_CItaLavDet
            End Get
        End Property
        '***
        '* C5_CItaPensione
        '***
        Public ReadOnly Property C5_CItaPensioneColumn() As DataColumn
            Get
                ' C5_CItaPensione is a prefix of C5_CItaPensioneOrf, so StartsWith or Contains on
                ' "C5_CItaPensione" returns both members. Only an exact name comparison isolates
                ' this one.
                Return Me.dcC5_CItaPensione
            End Get
        End Property
        '***
        '* C5_CItaPensioneOrf
        '***
        Public ReadOnly Property C5_CItaPensioneOrfColumn() As DataColumn
            Get
                ' CItaPensioneOrf is the eleventh C5 member. Contains("CIta") across the region
                ' matches six properties: the four C5 CIta members and C9_TotCItaAssCon and
                ' C9_TotCItaReddLav.
                Return Me.dcC5_CItaPensioneOrf
            End Get
        End Property
        '***
        '* C5_TotAddReg
        '***
        Public ReadOnly Property C5_TotAddRegColumn() As DataColumn
            Get
                ' TotAddReg appears in C5 and C9. The R groups and C7 to C8C use plain AddReg, so
                ' a Tot-aware mapping is needed to pair them.
                Return Me.dcC5_TotAddReg
            End Get
        End Property
        '***
        '* C5_TotAcc
        '***
        Public ReadOnly Property C5_TotAccColumn() As DataColumn
            Get
                ' C5_TotAcc is a prefix of C5_TotAccCor, so StartsWith("C5_TotAcc") matches both,
                ' and only the exact name picks this column.
                Return Me.dcC5_TotAcc
            End Get
        End Property
        '***
        '* C5_TotSaldoAddCom
        '***
        Public ReadOnly Property C5_TotSaldoAddComColumn() As DataColumn
            Get
                ' Contains("SaldoAddCom") over the region matches sixteen properties: R12, C5, C7,
                ' C8, C8B, C8C, C9, the eight groups R13 to R20, and R21.
                Return Me.dcC5_TotSaldoAddCom
            End Get
        End Property
        '***
        '* C5_TotAccCor
        '***
        Public ReadOnly Property C5_TotAccCorColumn() As DataColumn
            Get
                ' C5 spells this suffix TotAccCor, while C9 spells its member TotAccontoCor, so
                ' code that pairs C5 with C9 by suffix has to translate the spelling.
                Return Me.dcC5_TotAccCor
            End Get
        End Property
        '***
        '* C5_RITA
        '***
        Public ReadOnly Property C5_RITAColumn() As DataColumn
            Get
                ' RITA turns up in three places as separate columns: C5_RITA here, C10_RITA
                ' further down, and one per R row group. Reading one never reads the others.
                Return Me.dcC5_RITA
            End Get
        End Property
        '***
        '* C5_Tra391
        '***
        Public ReadOnly Property C5_Tra391Column() As DataColumn
            Get
                ' Tra391 is the seventeenth C5 member. C5 declares no CodTra390 member, so unlike
                ' the R groups and C14, this Tra391 has no code column beside it in its group.
                Return Me.dcC5_Tra391
            End Get
        End Property
        '***
        '* C5_TotQuoReddEse
        '***
        Public ReadOnly Property C5_TotQuoReddEseColumn() As DataColumn
            Get
                ' TotQuoReddEse is the eighteenth C5 member. Contains("QuoReddEse") over the
                ' region matches eleven properties: R12, C5, C14QuoReddEse and R13 to R20.
                Return Me.dcC5_TotQuoReddEse
            End Get
        End Property
        '***
        '* C5_TotEse463
        '***
        Public ReadOnly Property C5_TotEse463Column() As DataColumn
            Get
                ' TotEse463 is the nineteenth C5 member. Matching on EndsWith("Ese463Column")
                ' still finds it, because the Tot prefix sits before the suffix.
                Return Me.dcC5_TotEse463
            End Get
        End Property
        '***
        '* C5_RedLav721
        '***
        Public ReadOnly Property C5_RedLav721Column() As DataColumn
            Get
                ' RedLav721 is the twentieth C5 member. C5 uses the bare suffix here, while it
                ' prefixed the neighbouring QuoReddEse and Ese463 with Tot.
                Return Me.dcC5_RedLav721
            End Get
        End Property
        '***
        '* C5_Bonus723
        '***
        Public ReadOnly Property C5_Bonus723Column() As DataColumn
            Get
                ' Bonus723 is the twenty-first C5 member and is separate from the Bonus723 columns
                ' of R12, C14 and R13 to R20.
                Return Me.dcC5_Bonus723
            End Get
        End Property
        '***
        '* C5_GGBonus726
        '***
        Public ReadOnly Property C5_GGBonus726Column() As DataColumn
            Get
                ' GGBonus726 is the twenty-second and last C5 member. C6_GiorniDip follows, so C5
                ' is the largest C group in this region.
                Return Me.dcC5_GGBonus726
            End Get
        End Property
        '***
        '* C6_GiorniDip
        '***
        Public ReadOnly Property C6_GiorniDipColumn() As DataColumn
            Get
                ' C6 exposes only these two day-count columns. Their names share no suffix with
                ' the GGTot or GGBonus726 columns elsewhere.
                Return Me.dcC6_GiorniDip
            End Get
        End Property
        '***
        '* C6_GiorniPens
        '***
        Public ReadOnly Property C6_GiorniPensColumn() As DataColumn
            Get
                ' GiorniPens is the second and last C6 member. A group walk for C6 ends here, and
                ' DatiModCU_II follows.
                Return Me.dcC6_GiorniPens
            End Get
        End Property
        '***
        '* DatiModCU_II
        '***
        Public ReadOnly Property DatiModCU_IIColumn() As DataColumn
            Get
                ' DatiModCU_II is the only member with a roman-numeral suffix and no C or R row
                ' prefix before the underscore.
                Return Me.dcDatiModCU_II
            End Get
        End Property
        '***
        '* C7_AssCon
        '***
        Public ReadOnly Property C7_AssConColumn() As DataColumn
            Get
                ' C7, C8, C8B and C8C each expose the same eight suffixes in the same order:
                ' AssCon, Redd, AltriDati, Riten, AddReg, Acconto, SaldoAddCom, AccontoCor. These
                ' groups spell the advance columns Acconto and AccontoCor, while the R row groups
                ' use Acc and AccCor. Code that builds member names from a prefix and a suffix has
                ' to allow for both spellings.
                Return Me.dcC7_AssCon
            End Get
        End Property
        '***
        '* C7_Redd
        '***
        Public ReadOnly Property C7_ReddColumn() As DataColumn
            Get
                ' Redd is suffix 2 of the eight-suffix layout shared by C7, C8, C8B and C8C.
                ' StartsWith("C7_Redd") matches only this member, because C7 has no ReddEsteri.
                Return Me.dcC7_Redd
            End Get
        End Property
        '***
        '* C7_AltriDati
        '***
        Public ReadOnly Property C7_AltriDatiColumn() As DataColumn
            Get
                ' AltriDati is suffix 3 of 8. No R row group, C5 or C9 member uses the AltriDati
                ' suffix.
                Return Me.dcC7_AltriDati
            End Get
        End Property
        '***
        '* C7_Riten
        '***
        Public ReadOnly Property C7_RitenColumn() As DataColumn
            Get
                ' Riten is suffix 4 of 8, and C9_TotRiten carries the same suffix with a Tot
                ' prefix. This region keeps no link between the two values.
                Return Me.dcC7_Riten
            End Get
        End Property
        '***
        '* C7_AddReg
        '***
        Public ReadOnly Property C7_AddRegColumn() As DataColumn
            Get
                ' AddReg is suffix 5 of 8. The same suffix appears bare in the R groups and as
                ' TotAddReg in C5 and C9.
                Return Me.dcC7_AddReg
            End Get
        End Property
        '***
        '* C7_Acconto
        '***
        Public ReadOnly Property C7_AccontoColumn() As DataColumn
            Get
                ' Acconto is suffix 6 of 8. C7_Acconto is a prefix of C7_AccontoCor, so
                ' StartsWith("C7_Acconto") matches both members.
                Return Me.dcC7_Acconto
            End Get
        End Property
        '***
        '* C7_SaldoAddCom
        '***
        Public ReadOnly Property C7_SaldoAddComColumn() As DataColumn
            Get
                ' SaldoAddCom is suffix 7 of 8 and the only one of the eight that is spelt the
                ' same as in the R row groups.
                Return Me.dcC7_SaldoAddCom
            End Get
        End Property
        '***
        '* C7_AccontoCor
        '***
        Public ReadOnly Property C7_AccontoCorColumn() As DataColumn
            Get
                ' AccontoCor is suffix 8 of 8 and closes C7. The next member, C8_AssCon, starts
                ' the second group, 8 declarations after C7_AssCon.
                Return Me.dcC7_AccontoCor
            End Get
        End Property
        '***
        '* C8_AssCon
        '***
        Public ReadOnly Property C8_AssConColumn() As DataColumn
            Get
                ' C8 follows the C7 layout exactly. C8B and C8C below repeat it again, giving four
                ' groups of eight columns, 32 members in all.
                Return Me.dcC8_AssCon
            End Get
        End Property
        '***
        '* C8_Redd
        '***
        Public ReadOnly Property C8_ReddColumn() As DataColumn
            Get
                ' C8_Redd is declaration 10 when C7_AssCon counts as 1, because C8 starts at 9 and
                ' Redd is second in the layout.
                Return Me.dcC8_Redd
            End Get
        End Property
        '***
        '* C8_AltriDati
        '***
        Public ReadOnly Property C8_AltriDatiColumn() As DataColumn
            Get
                ' AltriDati is suffix 3 in C8, at declaration 11 of the 32 in C7 to C8C.
                Return Me.dcC8_AltriDati
            End Get
        End Property
        '***
        '* C8_Riten
        '***
        Public ReadOnly Property C8_RitenColumn() As DataColumn
            Get
                ' Riten is suffix 4 in C8. Its value is stored apart from C7_Riten, C8B_Riten and
                ' C8C_Riten.
                Return Me.dcC8_Riten
            End Get
        End Property
        '***
        '* C8_AddReg
        '***
        Public ReadOnly Property C8_AddRegColumn() As DataColumn
            Get
                ' AddReg is suffix 5 in C8. EndsWith("AddRegColumn") over the region also matches
                ' every R group's AddReg and the C5 and C9 TotAddReg members.
                Return Me.dcC8_AddReg
            End Get
        End Property
        '***
        '* C8_Acconto
        '***
        Public ReadOnly Property C8_AccontoColumn() As DataColumn
            Get
                ' Acconto is suffix 6 in C8. StartsWith("C8_Acconto") also matches C8_AccontoCor,
                ' so compare exact names.
                Return Me.dcC8_Acconto
            End Get
        End Property
        '***
        '* C8_SaldoAddCom
        '***
        Public ReadOnly Property C8_SaldoAddComColumn() As DataColumn
            Get
                ' SaldoAddCom is suffix 7 in C8, at declaration 15 of the 32 in C7 to C8C.
                Return Me.dcC8_SaldoAddCom
            End Get
        End Property
        '***
        '* C8_AccontoCor
        '***
        Public ReadOnly Property C8_AccontoCorColumn() As DataColumn
            Get
                ' AccontoCor closes C8 at declaration 16. Half of the 32 C7 to C8C members come
                ' before the C8B group that follows.
                Return Me.dcC8_AccontoCor
            End Get
        End Property
        '***
        '* C8B_AssCon
        '***
        Public ReadOnly Property C8B_AssConColumn() As DataColumn
            Get
                ' StartsWith("C8") on member names catches C8B and C8C as well as C8. Use "C8_",
                ' "C8B_" or "C8C_" to select one group. AssCon starts C8B at declaration 17.
                Return Me.dcC8B_AssCon
            End Get
        End Property
        '***
        '* C8B_Redd
        '***
        Public ReadOnly Property C8B_ReddColumn() As DataColumn
            Get
                ' C8B_Redd is declaration 18 of 32, suffix 2 of the shared layout.
                Return Me.dcC8B_Redd
            End Get
        End Property
        '***
        '* C8B_AltriDati
        '***
        Public ReadOnly Property C8B_AltriDatiColumn() As DataColumn
            Get
                ' C8B_AltriDati is declaration 19 and suffix 3.
                Return Me.dcC8B_AltriDati
            End Get
        End Property
        '***
        '* C8B_Riten
        '***
        Public ReadOnly Property C8B_RitenColumn() As DataColumn
            Get
                ' C8B_Riten is declaration 20 and suffix 4. It is separate from the Riten columns
                ' of C7, C8 and C8C.
                Return Me.dcC8B_Riten
            End Get
        End Property
        '***
        '* C8B_AddReg
        '***
        Public ReadOnly Property C8B_AddRegColumn() As DataColumn
            Get
                ' C8B_AddReg is declaration 21 and suffix 5.
                Return Me.dcC8B_AddReg
            End Get
        End Property
        '***
        '* C8B_Acconto
        '***
        Public ReadOnly Property C8B_AccontoColumn() As DataColumn
            Get
                ' C8B_Acconto is declaration 22 and suffix 6. StartsWith("C8B_Acconto") also
                ' returns C8B_AccontoCor.
                Return Me.dcC8B_Acconto
            End Get
        End Property
        '***
        '* C8B_SaldoAddCom
        '***
        Public ReadOnly Property C8B_SaldoAddComColumn() As DataColumn
            Get
                ' C8B_SaldoAddCom is declaration 23 and suffix 7.
                Return Me.dcC8B_SaldoAddCom
            End Get
        End Property
        '***
        '* C8B_AccontoCor
        '***
        Public ReadOnly Property C8B_AccontoCorColumn() As DataColumn
            Get
                ' C8B_AccontoCor closes C8B at declaration 24, and C8C_AssCon follows.
                Return Me.dcC8B_AccontoCor
            End Get
        End Property
        '***
        '* C8C_AssCon
        '***
        Public ReadOnly Property C8C_AssConColumn() As DataColumn
            Get
                ' C8C_AssCon starts the fourth and last group with this layout, at declaration 25
                ' of 32, which is 3 times 8 plus 1.
                Return Me.dcC8C_AssCon
            End Get
        End Property
        '***
        '* C8C_Redd
        '***
        Public ReadOnly Property C8C_ReddColumn() As DataColumn
            Get
                ' C8C_Redd is declaration 26 and suffix 2.
                Return Me.dcC8C_Redd
            End Get
        End Property
        '***
        '* C8C_AltriDati
        '***
        Public ReadOnly Property C8C_AltriDatiColumn() As DataColumn
            Get
                ' C8C_AltriDati is declaration 27 and suffix 3.
                Return Me.dcC8C_AltriDati
            End Get
        End Property
        '***
        '* C8C_Riten
        '***
        Public ReadOnly Property C8C_RitenColumn() As DataColumn
            Get
                ' C8C_Riten is declaration 28 and suffix 4.
                Return Me.dcC8C_Riten
            End Get
        End Property
        '***
        '* C8C_AddReg
        '***
        Public ReadOnly Property C8C_AddRegColumn() As DataColumn
            Get
                ' C8C_AddReg is declaration 29 and suffix 5.
                Return Me.dcC8C_AddReg
            End Get
        End Property
        '***
        '* C8C_Acconto
        '***
        Public ReadOnly Property C8C_AccontoColumn() As DataColumn
            Get
                ' C8C_Acconto is declaration 30 and suffix 6. A prefix match on it also returns
                ' C8C_AccontoCor.
                Return Me.dcC8C_Acconto
            End Get
        End Property
        '***
        '* C8C_SaldoAddCom
        '***
        Public ReadOnly Property C8C_SaldoAddComColumn() As DataColumn
            Get
                ' C8C_SaldoAddCom is declaration 31 and suffix 7.
                Return Me.dcC8C_SaldoAddCom
            End Get
        End Property
        '***
        '* C8C_AccontoCor
        '***
        Public ReadOnly Property C8C_AccontoCorColumn() As DataColumn
            Get
                ' C8C_AccontoCor is declaration 32, the last of the four eight-member groups.
                ' C9_TotRedd follows.
                Return Me.dcC8C_AccontoCor
            End Get
        End Property
        '***
        '* C9_TotRedd
        '***
        Public ReadOnly Property C9_TotReddColumn() As DataColumn
            Get
                ' The C9 names take a Tot prefix on the C7 to C8C suffixes: TotRedd, TotRiten,
                ' TotAddReg, TotAcconto, TotSaldoAddCom, TotAccontoCor. TotCItaAssCon and
                ' TotCItaReddLav have no single suffix to pair with. This region enforces no
                ' relation between the C9 columns and the groups they are named after.
                Return Me.dcC9_TotRedd
            End Get
        End Property
        '***
        '* C9_TotCItaAssCon
        '***
        Public ReadOnly Property C9_TotCItaAssConColumn() As DataColumn
            Get
                ' TotCItaAssCon is the second of C9's eight members. It combines CIta, as in C5,
                ' with AssCon, as in the C7 to C8C groups, but reads only its own field.
                Return Me.dcC9_TotCItaAssCon
            End Get
        End Property
        '***
        '* C9_TotCItaReddLav
        '***
        Public ReadOnly Property C9_TotCItaReddLavColumn() As DataColumn
            Get
                ' TotCItaReddLav is the third C9 member. StartsWith("C9_TotCIta") returns both it
                ' and C9_TotCItaAssCon.
                Return Me.dcC9_TotCItaReddLav
            End Get
        End Property
        '***
        '* C9_TotRiten
        '***
        Public ReadOnly Property C9_TotRitenColumn() As DataColumn
            Get
                ' C9_TotRiten is the fourth C9 member and a separate field from C5_TotRiten, even
                ' though the two suffixes are identical.
                Return Me.dcC9_TotRiten
            End Get
        End Property
        '***
        '* C9_TotAddReg
        '***
        Public ReadOnly Property C9_TotAddRegColumn() As DataColumn
            Get
                ' C9_TotAddReg is the fifth C9 member and is also distinct from C5_TotAddReg.
                Return Me.dcC9_TotAddReg
            End Get
        End Property
        '***
        '* C9_TotAcconto
        '***
        Public ReadOnly Property C9_TotAccontoColumn() As DataColumn
            Get
                ' TotAcconto is the sixth C9 member. It is a prefix of C9_TotAccontoCor, so prefix
                ' matching returns both.
                Return Me.dcC9_TotAcconto
            End Get
        End Property
        '***
        '* C9_TotSaldoAddCom
        '***
        Public ReadOnly Property C9_TotSaldoAddComColumn() As DataColumn
            Get
                ' C9_TotSaldoAddCom is the seventh C9 member and the second TotSaldoAddCom in the
                ' region, after C5's.
                Return Me.dcC9_TotSaldoAddCom
            End Get
        End Property
        '***
        '* C9_TotAccontoCor
        '***
        Public ReadOnly Property C9_TotAccontoCorColumn() As DataColumn
            Get
                ' TotAccontoCor is the eighth and last C9 member. It uses the Acconto spelling of
                ' C7 to C8C, not the AccCor spelling of C5 and the R groups.
                Return Me.dcC9_TotAccontoCor
            End Get
        End Property
        '***
        '* C10_RITA
        '***
        Public ReadOnly Property C10_RITAColumn() As DataColumn
            Get
                ' C10_RITA and C10 are two distinct columns. C10, C11 and C12 are bare prefix
                ' names with no suffix.
                Return Me.dcC10_RITA
            End Get
        End Property
        '***
        '* C10
        '***
        Public ReadOnly Property C10Column() As DataColumn
            Get
                ' StartsWith("C10") on member names returns both C10 and C10_RITA, so only an
                ' exact comparison selects this bare-prefix column.
                Return Me.dcC10
            End Get
        End Property
        '***
        '* RitIrpef
        '***
        Public ReadOnly Property RitIrpefColumn() As DataColumn
            Get
                ' RitIrpef, RitAccOld, RitSaldo and RitAcc carry no C or R prefix, unlike the
                ' columns around them. Prefix-based grouping code will not pick them up.
                Return Me.dcRitIrpef
            End Get
        End Property
        '***
        '* RitAccOld
        '***
        Public ReadOnly Property RitAccOldColumn() As DataColumn
            Get
                ' RitAcc is a prefix of RitAccOld, so StartsWith("RitAcc") over member names
                ' returns both. Exact names keep them apart.
                Return Me.dcRitAccOld
            End Get
        End Property
        '***
        '* RitSaldo
        '***
        Public ReadOnly Property RitSaldoColumn() As DataColumn
            Get
                ' RitSaldo is the third of the four unprefixed Rit members, declared between
                ' RitAccOld and RitAcc.
                Return Me.dcRitSaldo
            End Get
        End Property
        '***
        '* RitAcc
        '***
        Public ReadOnly Property RitAccColumn() As DataColumn
            Get
                ' RitAcc is the last of the four Rit members, and C11 follows.
                Return Me.dcRitAcc
            End Get
        End Property
        '***
        '* C11
        '***
        Public ReadOnly Property C11Column() As DataColumn
            Get
                ' StartsWith("C1") on member names matches every C10, C11, C12, C14 and C15
                ' member, C14QuoReddEse included. StartsWith("C11") matches only this one.
                Return Me.dcC11
            End Get
        End Property
        '***
        '* C12
        '***
        Public ReadOnly Property C12Column() As DataColumn
            Get
                ' C12 is the last of the three bare-prefix C columns. The C14 group follows
                ' directly, and this region declares no C13 member.
                Return Me.dcC12
            End Get
        End Property
        '***
        '* C14QuoReddEse
        '***
        Public ReadOnly Property C14QuoReddEseColumn() As DataColumn
            Get
                ' C14QuoReddEse has no underscore after the prefix, unlike every other C14 member
                ' here. Name-based lookups must use it exactly as spelled. A search on "C14_"
                ' misses it.
                Return Me.dcC14QuoReddEse
            End Get
        End Property
        '***
        '* C14_CodTra390
        '***
        Public ReadOnly Property C14_CodTra390Column() As DataColumn
            Get
                ' The C14 suffixes (CodTra390, Tra391, Ese463, RedLav721, Bonus723, GGBonus726)
                ' match suffixes of the R row groups.
                Return Me.dcC14_CodTra390
            End Get
        End Property
        '***
        '* C14_Tra391
        '***
        Public ReadOnly Property C14_Tra391Column() As DataColumn
            Get
                ' Tra391 is the third of C14's eight members, counting C14QuoReddEse as the first.
                Return Me.dcC14_Tra391
            End Get
        End Property
        '***
        '* C14_Ese463
        '***
        Public ReadOnly Property C14_Ese463Column() As DataColumn
            Get
                ' Ese463 is the fourth C14 member. It uses the bare suffix, while C5 writes
                ' TotEse463.
                Return Me.dcC14_Ese463
            End Get
        End Property
        '***
        '* C14_RedLav721
        '***
        Public ReadOnly Property C14_RedLav721Column() As DataColumn
            Get
                ' RedLav721 is the fifth C14 member and reads a field separate from every other
                ' RedLav721 column.
                Return Me.dcC14_RedLav721
            End Get
        End Property
        '***
        '* C14_Bonus723
        '***
        Public ReadOnly Property C14_Bonus723Column() As DataColumn
            Get
                ' Bonus723 is the sixth C14 member. C14_BarRestitBonus is declared between it and
                ' C14_GGBonus726.
                Return Me.dcC14_Bonus723
            End Get
        End Property
        '***
        '* C14_BarRestitBonus
        '***
        Public ReadOnly Property C14_BarRestitBonusColumn() As DataColumn
            Get
                ' BarRestitBonus appears only under C14. No R row group or C5 member has a
                ' matching suffix.
                Return Me.dcC14_BarRestitBonus
            End Get
        End Property
        '***
        '* C14_GGBonus726
        '***
        Public ReadOnly Property C14_GGBonus726Column() As DataColumn
            Get
                ' GGBonus726 is the eighth and last C14 member. C15_TassOrd follows.
                Return Me.dcC14_GGBonus726
            End Get
        End Property
        '***
        '* C15_TassOrd
        '***
        Public ReadOnly Property C15_TassOrdColumn() As DataColumn
            Get
                ' C15 exposes three columns, TassOrd, NoTassOrd and TassSep. Nothing in this
                ' region links their values to each other.
                Return Me.dcC15_TassOrd
            End Get
        End Property
        '***
        '* C15_NoTassOrd
        '***
        Public ReadOnly Property C15_NoTassOrdColumn() As DataColumn
            Get
                ' NoTassOrd contains "TassOrd", so Contains("TassOrd") returns both C15_TassOrd
                ' and this member. StartsWith("C15_TassOrd") does not match it.
                Return Me.dcC15_NoTassOrd
            End Get
        End Property
        '***
        '* C15_TassSep
        '***
        Public ReadOnly Property C15_TassSepColumn() As DataColumn
            Get
                ' TassSep is the last of the three C15 members. The R13 groups follow.
                Return Me.dcC15_TassSep
            End Get
        End Property
        '***
        '* R13_CodPen
        '***
        Public ReadOnly Property R13_CodPenColumn() As DataColumn
            Get
                ' From R13 to R20 each row prefix exposes the same twenty suffixes in the same
                ' order: CodPen, TfrAssente, AzzGG, GGTot, Redd, ReddEsteri, Riten, RITA, AddReg,
                ' Acc, SaldoAddCom, AccCor, CodTra390, Tra391, QuoReddEse, Ese463, RedLav721,
                ' Bonus723, GGBonus726, DaCU. Code that walks the groups by building prefix plus
                ' suffix depends on this layout holding in every group it visits.
                Return Me.dcR13_CodPen
            End Get
        End Property
        '***
        '* R13_TfrAssente
        '***
        Public ReadOnly Property R13_TfrAssenteColumn() As DataColumn
            Get
                ' TfrAssente is suffix 2. Counting R13_CodPen as 0 in declaration order, the
                ' member at offset 20g + (position - 1) belongs to group R13+g. Here g = 0 and
                ' position 2 give offset 1.
                Return Me.dcR13_TfrAssente
            End Get
        End Property
        '***
        '* R13_AzzGG
        '***
        Public ReadOnly Property R13_AzzGGColumn() As DataColumn
            Get
                ' AzzGG is suffix 3, at offset 2. Contains("GG") over member names also returns
                ' GGTot and GGBonus726 members, so match the full suffix.
                Return Me.dcR13_AzzGG
            End Get
        End Property
        '***
        '* R13_GGTot
        '***
        Public ReadOnly Property R13_GGTotColumn() As DataColumn
            Get
                ' GGTot is suffix 4, at offset 3, and is a separate field from C5_GGTot.
                Return Me.dcR13_GGTot
            End Get
        End Property
        '***
        '* R13_Redd
        '***
        Public ReadOnly Property R13_ReddColumn() As DataColumn
            Get
                ' R13_Redd is a prefix of R13_ReddEsteri, so StartsWith("R13_Redd") returns both.
                ' Redd is suffix 5, at offset 4.
                Return Me.dcR13_Redd
            End Get
        End Property
        '***
        '* R13_ReddEsteri
        '***
        Public ReadOnly Property R13_ReddEsteriColumn() As DataColumn
            Get
                ' ReddEsteri is suffix 6, at offset 5. Contains("Redd") over the region also
                ' matches QuoReddEse, TotRedd and ReddFront members.
                Return Me.dcR13_ReddEsteri
            End Get
        End Property
        '***
        '* R13_Riten
        '***
        Public ReadOnly Property R13_RitenColumn() As DataColumn
            Get
                ' Riten is suffix 7, at offset 6.
                Return Me.dcR13_Riten
            End Get
        End Property
        '***
        '* R13_RITA
        '***
        Public ReadOnly Property R13_RITAColumn() As DataColumn
            Get
                ' R13_RITA is suffix 8, at offset 7, and is separate from C5_RITA, C10_RITA and
                ' the RITA of every other R group.
                Return Me.dcR13_RITA
            End Get
        End Property
        '***
        '* R13_AddReg
        '***
        Public ReadOnly Property R13_AddRegColumn() As DataColumn
            Get
                ' AddReg is suffix 9, at offset 8.
                Return Me.dcR13_AddReg
            End Get
        End Property
        '***
        '* R13_Acc
        '***
        Public ReadOnly Property R13_AccColumn() As DataColumn
            Get
                ' R13_Acc is a prefix of R13_AccCor, so StartsWith("R13_Acc") matches both. Acc is
                ' suffix 10, at offset 9.
                Return Me.dcR13_Acc
            End Get
        End Property
        '***
        '* R13_SaldoAddCom
        '***
        Public ReadOnly Property R13_SaldoAddComColumn() As DataColumn
            Get
                ' SaldoAddCom is suffix 11, at offset 10, halfway through the twenty-member group.
                Return Me.dcR13_SaldoAddCom
            End Get
        End Property
        '***
        '* R13_AccCor
        '***
        Public ReadOnly Property R13_AccCorColumn() As DataColumn
            Get
                ' AccCor is suffix 12, at offset 11.
                Return Me.dcR13_AccCor
            End Get
        End Property
        '***
        '* R13_CodTra390
        '***
        Public ReadOnly Property R13_CodTra390Column() As DataColumn
            Get
                ' CodTra390 is suffix 13, at offset 12.
                Return Me.dcR13_CodTra390
            End Get
        End Property
        '***
        '* R13_Tra391
        '***
        Public ReadOnly Property R13_Tra391Column() As DataColumn
            Get
                ' Tra391 is suffix 14, at offset 13.
                Return Me.dcR13_Tra391
            End Get
        End Property
        '***
        '* R13_QuoReddEse
        '***
        Public ReadOnly Property R13_QuoReddEseColumn() As DataColumn
            Get
                ' QuoReddEse is suffix 15, at offset 14.
                Return Me.dcR13_QuoReddEse
            End Get
        End Property
        '***
        '* R13_Ese463
        '***
        Public ReadOnly Property R13_Ese463Column() As DataColumn
            Get
                ' Ese463 is suffix 16, at offset 15.
                Return Me.dcR13_Ese463
            End Get
        End Property
        '***
        '* R13_RedLav721
        '***
        Public ReadOnly Property R13_RedLav721Column() As DataColumn
            Get
                ' RedLav721 is suffix 17, at offset 16.
                Return Me.dcR13_RedLav721
            End Get
        End Property
        '***
        '* R13_Bonus723
        '***
        Public ReadOnly Property R13_Bonus723Column() As DataColumn
            Get
                ' Bonus723 is suffix 18, at offset 17.
                Return Me.dcR13_Bonus723
            End Get
        End Property
        '***
        '* R13_GGBonus726
        '***
        Public ReadOnly Property R13_GGBonus726Column() As DataColumn
            Get
                ' GGBonus726 is suffix 19, at offset 18. The next member, DaCU at offset 19,
                ' closes R13.
                Return Me.dcR13_GGBonus726
            End Get
        End Property
        '***
        '* R13_DaCU
        '***
        Public ReadOnly Property R13_DaCUColumn() As DataColumn
            Get
                ' DaCU closes each R row group. The next member starts the following prefix with
                ' CodPen.
                Return Me.dcR13_DaCU
            End Get
        End Property
        '***
        '* R14_CodPen
        '***
        Public ReadOnly Property R14_CodPenColumn() As DataColumn
            Get
                ' R14_CodPen starts the second group, at offset 20 = 20 × 1 + 0 from R13_CodPen.
                ' StartsWith("R1") spans R12 to R19, so group code needs the trailing underscore,
                ' as in "R14_".
                Return Me.dcR14_CodPen
            End Get
        End Property
        '***
        '* R14_TfrAssente
        '***
        Public ReadOnly Property R14_TfrAssenteColumn() As DataColumn
            Get
                ' R14_TfrAssente is at offset 21, suffix 2.
                Return Me.dcR14_TfrAssente
            End Get
        End Property
        '***
        '* R14_AzzGG
        '***
        Public ReadOnly Property R14_AzzGGColumn() As DataColumn
            Get
                ' R14_AzzGG is at offset 22.
                Return Me.dcR14_AzzGG
            End Get
        End Property
        '***
        '* R14_GGTot
        '***
        Public ReadOnly Property R14_GGTotColumn() As DataColumn
            Get
                ' R14_GGTot is at offset 23.
                Return Me.dcR14_GGTot
            End Get
        End Property
        '***
        '* R14_Redd
        '***
        Public ReadOnly Property R14_ReddColumn() As DataColumn
            Get
                ' R14_Redd is at offset 24. StartsWith("R14_Redd") also returns R14_ReddEsteri.
                Return Me.dcR14_Redd
            End Get
        End Property
        '***
        '* R14_ReddEsteri
        '***
        Public ReadOnly Property R14_ReddEsteriColumn() As DataColumn
            Get
                ' R14_ReddEsteri is at offset 25.
                Return Me.dcR14_ReddEsteri
            End Get
        End Property
        '***
        '* R14_Riten
        '***
        Public ReadOnly Property R14_RitenColumn() As DataColumn
            Get
                ' R14_Riten is at offset 26.
                Return Me.dcR14_Riten
            End Get
        End Property
        '***
        '* R14_RITA
        '***
        Public ReadOnly Property R14_RITAColumn() As DataColumn
            Get
                ' R14_RITA is at offset 27.
                Return Me.dcR14_RITA
            End Get
        End Property
        '***
        '* R14_AddReg
        '***
        Public ReadOnly Property R14_AddRegColumn() As DataColumn
            Get
                ' R14_AddReg is at offset 28.
                Return Me.dcR14_AddReg
            End Get
        End Property
        '***
        '* R14_Acc
        '***
        Public ReadOnly Property R14_AccColumn() As DataColumn
            Get
                ' R14_Acc is at offset 29. Its name is a prefix of R14_AccCor.
                Return Me.dcR14_Acc
            End Get
        End Property
        '***
        '* R14_SaldoAddCom
        '***
        Public ReadOnly Property R14_SaldoAddComColumn() As DataColumn
            Get
                ' R14_SaldoAddCom is at offset 30.
                Return Me.dcR14_SaldoAddCom
            End Get
        End Property
        '***
        '* R14_AccCor
        '***
        Public ReadOnly Property R14_AccCorColumn() As DataColumn
            Get
                ' R14_AccCor is at offset 31.
                Return Me.dcR14_AccCor
            End Get
        End Property
        '***
        '* R14_CodTra390
        '***
        Public ReadOnly Property R14_CodTra390Column() As DataColumn
            Get
                ' R14_CodTra390 is at offset 32.
                Return Me.dcR14_CodTra390
            End Get
        End Property
        '***
        '* R14_Tra391
        '***
        Public ReadOnly Property R14_Tra391Column() As DataColumn
            Get
                ' R14_Tra391 is at offset 33.
                Return Me.dcR14_Tra391
            End Get
        End Property
        '***
        '* R14_QuoReddEse
        '***
        Public ReadOnly Property R14_QuoReddEseColumn() As DataColumn
            Get
                ' R14_QuoReddEse is at offset 34.
                Return Me.dcR14_QuoReddEse
            End Get
        End Property
        '***
        '* R14_Ese463
        '***
        Public ReadOnly Property R14_Ese463Column() As DataColumn
            Get
                ' R14_Ese463 is at offset 35.
                Return Me.dcR14_Ese463
            End Get
        End Property
        '***
        '* R14_RedLav721
        '***
        Public ReadOnly Property R14_RedLav721Column() As DataColumn
            Get
                ' R14_RedLav721 is at offset 36.
                Return Me.dcR14_RedLav721
            End Get
        End Property
        '***
        '* R14_Bonus723
        '***
        Public ReadOnly Property R14_Bonus723Column() As DataColumn
            Get
                ' R14_Bonus723 is at offset 37.
                Return Me.dcR14_Bonus723
            End Get
        End Property
        '***
        '* R14_GGBonus726
        '***
        Public ReadOnly Property R14_GGBonus726Column() As DataColumn
            Get
                ' R14_GGBonus726 is at offset 38.
                Return Me.dcR14_GGBonus726
            End Get
        End Property
        '***
        '* R14_DaCU
        '***
        Public ReadOnly Property R14_DaCUColumn() As DataColumn
            Get
                ' R14_DaCU is at offset 39 = 20 × 1 + 19, the last slot of the second group.
                Return Me.dcR14_DaCU
            End Get
        End Property
        '***
        '* R15_CodPen
        '***
        Public ReadOnly Property R15_CodPenColumn() As DataColumn
            Get
                ' R15_CodPen starts the third group, at offset 40 = 20 × 2.
                Return Me.dcR15_CodPen
            End Get
        End Property
        '***
        '* R15_TfrAssente
        '***
        Public ReadOnly Property R15_TfrAssenteColumn() As DataColumn
            Get
                ' R15_TfrAssente is at offset 41.
                Return Me.dcR15_TfrAssente
            End Get
        End Property
        '***
        '* R15_AzzGG
        '***
        Public ReadOnly Property R15_AzzGGColumn() As DataColumn
            Get
                ' R15_AzzGG is at offset 42.
                Return Me.dcR15_AzzGG
            End Get
        End Property
        '***
        '* R15_GGTot
        '***
        Public ReadOnly Property R15_GGTotColumn() As DataColumn
            Get
                ' R15_GGTot is at offset 43.
                Return Me.dcR15_GGTot
            End Get
        End Property
        '***
        '* R15_Redd
        '***
        Public ReadOnly Property R15_ReddColumn() As DataColumn
            Get
                ' R15_Redd is at offset 44 = 20 × 2 + 4. A prefix match on it also returns
                ' R15_ReddEsteri.
                Return Me.dcR15_Redd
            End Get
        End Property
        '***
        '* R15_ReddEsteri
        '***
        Public ReadOnly Property R15_ReddEsteriColumn() As DataColumn
            Get
                ' R15_ReddEsteri is at offset 45.
                Return Me.dcR15_ReddEsteri
            End Get
        End Property
        '***
        '* R15_Riten
        '***
        Public ReadOnly Property R15_RitenColumn() As DataColumn
            Get
                ' R15_Riten is at offset 46.
                Return Me.dcR15_Riten
            End Get
        End Property
        '***
        '* R15_RITA
        '***
        Public ReadOnly Property R15_RITAColumn() As DataColumn
            Get
                ' R15_RITA is at offset 47.
                Return Me.dcR15_RITA
            End Get
        End Property
        '***
        '* R15_AddReg
        '***
        Public ReadOnly Property R15_AddRegColumn() As DataColumn
            Get
                ' R15_AddReg is at offset 48.
                Return Me.dcR15_AddReg
            End Get
        End Property
        '***
        '* R15_Acc
        '***
        Public ReadOnly Property R15_AccColumn() As DataColumn
            Get
                ' R15_Acc is at offset 49, and its name is a prefix of R15_AccCor.
                Return Me.dcR15_Acc
            End Get
        End Property
        '***
        '* R15_SaldoAddCom
        '***
        Public ReadOnly Property R15_SaldoAddComColumn() As DataColumn
            Get
                ' R15_SaldoAddCom is at offset 50.
                Return Me.dcR15_SaldoAddCom
            End Get
        End Property
        '***
        '* R15_AccCor
        '***
        Public ReadOnly Property R15_AccCorColumn() As DataColumn
            Get
                ' R15_AccCor is at offset 51.
                Return Me.dcR15_AccCor
            End Get
        End Property
        '***
        '* R15_CodTra390
        '***
        Public ReadOnly Property R15_CodTra390Column() As DataColumn
            Get
                ' R15_CodTra390 is at offset 52.
                Return Me.dcR15_CodTra390
            End Get
        End Property
        '***
        '* R15_Tra391
        '***
        Public ReadOnly Property R15_Tra391Column() As DataColumn
            Get
                ' R15_Tra391 is at offset 53.
                Return Me.dcR15_Tra391
            End Get
        End Property
        '***
        '* R15_QuoReddEse
        '***
        Public ReadOnly Property R15_QuoReddEseColumn() As DataColumn
            Get
                ' R15_QuoReddEse is at offset 54.
                Return Me.dcR15_QuoReddEse
            End Get
        End Property
        '***
        '* R15_Ese463
        '***
        Public ReadOnly Property R15_Ese463Column() As DataColumn
            Get
                ' R15_Ese463 is at offset 55.
                Return Me.dcR15_Ese463
            End Get
        End Property
        '***
        '* R15_RedLav721
        '***
        Public ReadOnly Property R15_RedLav721Column() As DataColumn
            Get
                ' R15_RedLav721 is at offset 56.
                Return Me.dcR15_RedLav721
            End Get
        End Property
        '***
        '* R15_Bonus723
        '***
        Public ReadOnly Property R15_Bonus723Column() As DataColumn
            Get
                ' R15_Bonus723 is at offset 57.
                Return Me.dcR15_Bonus723
            End Get
        End Property
        '***
        '* R15_GGBonus726
        '***
        Public ReadOnly Property R15_GGBonus726Column() As DataColumn
            Get
                ' R15_GGBonus726 is at offset 58.
                Return Me.dcR15_GGBonus726
            End Get
        End Property
        '***
        '* R15_DaCU
        '***
        Public ReadOnly Property R15_DaCUColumn() As DataColumn
            Get
                ' R15_DaCU is at offset 59, closing the third group.
                Return Me.dcR15_DaCU
            End Get
        End Property
        '***
        '* R16_CodPen
        '***
        Public ReadOnly Property R16_CodPenColumn() As DataColumn
            Get
                ' R16_CodPen starts the fourth group, at offset 60. R13 to R16 make up the first
                ' half of the eight regularly laid-out groups.
                Return Me.dcR16_CodPen
            End Get
        End Property
        '***
        '* R16_TfrAssente
        '***
        Public ReadOnly Property R16_TfrAssenteColumn() As DataColumn
            Get
                ' R16_TfrAssente is at offset 61.
                Return Me.dcR16_TfrAssente
            End Get
        End Property
        '***
        '* R16_AzzGG
        '***
        Public ReadOnly Property R16_AzzGGColumn() As DataColumn
            Get
                ' R16_AzzGG is at offset 62.
                Return Me.dcR16_AzzGG
            End Get
        End Property
        '***
        '* R16_GGTot
        '***
        Public ReadOnly Property R16_GGTotColumn() As DataColumn
            Get
                ' R16_GGTot is at offset 63.
                Return Me.dcR16_GGTot
            End Get
        End Property
        '***
        '* R16_Redd
        '***
        Public ReadOnly Property R16_ReddColumn() As DataColumn
            Get
                ' R16_Redd is at offset 64.
                Return Me.dcR16_Redd
            End Get
        End Property
        '***
        '* R16_ReddEsteri
        '***
        Public ReadOnly Property R16_ReddEsteriColumn() As DataColumn
            Get
                ' R16_ReddEsteri is at offset 65.
                Return Me.dcR16_ReddEsteri
            End Get
        End Property
        '***
        '* R16_Riten
        '***
        Public ReadOnly Property R16_RitenColumn() As DataColumn
            Get
                ' R16_Riten is at offset 66.
                Return Me.dcR16_Riten
            End Get
        End Property
        '***
        '* R16_RITA
        '***
        Public ReadOnly Property R16_RITAColumn() As DataColumn
            Get
                ' R16_RITA is at offset 67.
                Return Me.dcR16_RITA
            End Get
        End Property
        '***
        '* R16_AddReg
        '***
        Public ReadOnly Property R16_AddRegColumn() As DataColumn
            Get
                ' R16_AddReg is at offset 68.
                Return Me.dcR16_AddReg
            End Get
        End Property
        '***
        '* R16_Acc
        '***
        Public ReadOnly Property R16_AccColumn() As DataColumn
            Get
                ' R16_Acc is at offset 69.
                Return Me.dcR16_Acc
            End Get
        End Property
        '***
        '* R16_SaldoAddCom
        '***
        Public ReadOnly Property R16_SaldoAddComColumn() As DataColumn
            Get
                ' R16_SaldoAddCom is at offset 70.
                Return Me.dcR16_SaldoAddCom
            End Get
        End Property
        '***
        '* R16_AccCor
        '***
        Public ReadOnly Property R16_AccCorColumn() As DataColumn
            Get
                ' R16_AccCor is at offset 71.
                Return Me.dcR16_AccCor
            End Get
        End Property
        '***
        '* R16_CodTra390
        '***
        Public ReadOnly Property R16_CodTra390Column() As DataColumn
            Get
                ' R16_CodTra390 is at offset 72.
                Return Me.dcR16_CodTra390
            End Get
        End Property
        '***
        '* R16_Tra391
        '***
        Public ReadOnly Property R16_Tra391Column() As DataColumn
            Get
                ' R16_Tra391 is at offset 73.
                Return Me.dcR16_Tra391
            End Get
        End Property
        '***
        '* R16_QuoReddEse
        '***
        Public ReadOnly Property R16_QuoReddEseColumn() As DataColumn
            Get
                ' R16_QuoReddEse is at offset 74.
                Return Me.dcR16_QuoReddEse
            End Get
        End Property
        '***
        '* R16_Ese463
        '***
        Public ReadOnly Property R16_Ese463Column() As DataColumn
            Get
                ' R16_Ese463 is at offset 75.
                Return Me.dcR16_Ese463
            End Get
        End Property
        '***
        '* R16_RedLav721
        '***
        Public ReadOnly Property R16_RedLav721Column() As DataColumn
            Get
                ' R16_RedLav721 is at offset 76.
                Return Me.dcR16_RedLav721
            End Get
        End Property
        '***
        '* R16_Bonus723
        '***
        Public ReadOnly Property R16_Bonus723Column() As DataColumn
            Get
                ' R16_Bonus723 is at offset 77.
                Return Me.dcR16_Bonus723
            End Get
        End Property
        '***
        '* R16_GGBonus726
        '***
        Public ReadOnly Property R16_GGBonus726Column() As DataColumn
            Get
                ' R16_GGBonus726 is at offset 78.
                Return Me.dcR16_GGBonus726
            End Get
        End Property
        '***
        '* R16_DaCU
        '***
        Public ReadOnly Property R16_DaCUColumn() As DataColumn
            Get
                ' R16_DaCU is at offset 79, closing the fourth group. Eighty of the 160 R13 to R20
                ' members come up to here.
                Return Me.dcR16_DaCU
            End Get
        End Property
        '***
        '* R17_CodPen
        '***
        Public ReadOnly Property R17_CodPenColumn() As DataColumn
            Get
                ' R17_CodPen starts the fifth group, at offset 80 = 20 × 4.
                Return Me.dcR17_CodPen
            End Get
        End Property
        '***
        '* R17_TfrAssente
        '***
        Public ReadOnly Property R17_TfrAssenteColumn() As DataColumn
            Get
                ' R17_TfrAssente is at offset 81.
                Return Me.dcR17_TfrAssente
            End Get
        End Property
        '***
        '* R17_AzzGG
        '***
        Public ReadOnly Property R17_AzzGGColumn() As DataColumn
            Get
                ' R17_AzzGG is at offset 82.
                Return Me.dcR17_AzzGG
            End Get
        End Property
        '***
        '* R17_GGTot
        '***
        Public ReadOnly Property R17_GGTotColumn() As DataColumn
            Get
                ' R17_GGTot is at offset 83.
                Return Me.dcR17_GGTot
            End Get
        End Property
        '***
        '* R17_Redd
        '***
        Public ReadOnly Property R17_ReddColumn() As DataColumn
            Get
                ' R17_Redd is at offset 84.
                Return Me.dcR17_Redd
            End Get
        End Property
        '***
        '* R17_ReddEsteri
        '***
        Public ReadOnly Property R17_ReddEsteriColumn() As DataColumn
            Get
                ' R17_ReddEsteri is at offset 85.
                Return Me.dcR17_ReddEsteri
            End Get
        End Property
        '***
        '* R17_Riten
        '***
        Public ReadOnly Property R17_RitenColumn() As DataColumn
            Get
                ' R17_Riten is at offset 86.
                Return Me.dcR17_Riten
            End Get
        End Property
        '***
        '* R17_RITA
        '***
        Public ReadOnly Property R17_RITAColumn() As DataColumn
            Get
                ' R17_RITA is at offset 87.
                Return Me.dcR17_RITA
            End Get
        End Property
        '***
        '* R17_AddReg
        '***
        Public ReadOnly Property R17_AddRegColumn() As DataColumn
            Get
                ' R17_AddReg is at offset 88.
                Return Me.dcR17_AddReg
            End Get
        End Property
        '***
        '* R17_Acc
        '***
        Public ReadOnly Property R17_AccColumn() As DataColumn
            Get
                ' R17_Acc is at offset 89.
                Return Me.dcR17_Acc
            End Get
        End Property
        '***
        '* R17_SaldoAddCom
        '***
        Public ReadOnly Property R17_SaldoAddComColumn() As DataColumn
            Get
                ' R17_SaldoAddCom is at offset 90.
                Return Me.dcR17_SaldoAddCom
            End Get
        End Property
        '***
        '* R17_AccCor
        '***
        Public ReadOnly Property R17_AccCorColumn() As DataColumn
            Get
                ' R17_AccCor is at offset 91.
                Return Me.dcR17_AccCor
            End Get
        End Property
        '***
        '* R17_CodTra390
        '***
        Public ReadOnly Property R17_CodTra390Column() As DataColumn
            Get
                ' R17_CodTra390 is at offset 92.
                Return Me.dcR17_CodTra390
            End Get
        End Property
        '***
        '* R17_Tra391
        '***
        Public ReadOnly Property R17_Tra391Column() As DataColumn
            Get
                ' R17_Tra391 is at offset 93.
                Return Me.dcR17_Tra391
            End Get
        End Property
        '***
        '* R17_QuoReddEse
        '***
        Public ReadOnly Property R17_QuoReddEseColumn() As DataColumn
            Get
                ' R17_QuoReddEse is at offset 94.
                Return Me.dcR17_QuoReddEse
            End Get
        End Property
        '***
        '* R17_Ese463
        '***
        Public ReadOnly Property R17_Ese463Column() As DataColumn
            Get
                ' R17_Ese463 is at offset 95.
                Return Me.dcR17_Ese463
            End Get
        End Property
        '***
        '* R17_RedLav721
        '***
        Public ReadOnly Property R17_RedLav721Column() As DataColumn
            Get
                ' R17_RedLav721 is at offset 96.
                Return Me.dcR17_RedLav721
            End Get
        End Property
        '***
        '* R17_Bonus723
        '***
        Public ReadOnly Property R17_Bonus723Column() As DataColumn
            Get
                ' R17_Bonus723 is at offset 97.
                Return Me.dcR17_Bonus723
            End Get
        End Property
        '***
        '* R17_GGBonus726
        '***
        Public ReadOnly Property R17_GGBonus726Column() As DataColumn
            Get
                ' R17_GGBonus726 is at offset 98.
                Return Me.dcR17_GGBonus726
            End Get
        End Property
        '***
        '* R17_DaCU
        '***
        Public ReadOnly Property R17_DaCUColumn() As DataColumn
            Get
                ' R17_DaCU is at offset 99, closing the fifth group.
                Return Me.dcR17_DaCU
            End Get
        End Property
        '***
        '* R18_CodPen
        '***
        Public ReadOnly Property R18_CodPenColumn() As DataColumn
            Get
                ' R18_CodPen starts the sixth group, at offset 100 = 20 × 5.
                Return Me.dcR18_CodPen
            End Get
        End Property
        '***
        '* R18_TfrAssente
        '***
        Public ReadOnly Property R18_TfrAssenteColumn() As DataColumn
            Get
                ' R18_TfrAssente is at offset 101.
                Return Me.dcR18_TfrAssente
            End Get
        End Property
        '***
        '* R18_AzzGG
        '***
        Public ReadOnly Property R18_AzzGGColumn() As DataColumn
            Get
                ' R18_AzzGG is at offset 102.
                Return Me.dcR18_AzzGG
            End Get
        End Property
        '***
        '* R18_GGTot
        '***
        Public ReadOnly Property R18_GGTotColumn() As DataColumn
            Get
                ' R18_GGTot is at offset 103.
                Return Me.dcR18_GGTot
            End Get
        End Property
        '***
        '* R18_Redd
        '***
        Public ReadOnly Property R18_ReddColumn() As DataColumn
            Get
                ' R18_Redd is at offset 104.
                Return Me.dcR18_Redd
            End Get
        End Property
        '***
        '* R18_ReddEsteri
        '***
        Public ReadOnly Property R18_ReddEsteriColumn() As DataColumn
            Get
                ' R18_ReddEsteri is at offset 105.
                Return Me.dcR18_ReddEsteri
            End Get
        End Property
        '***
        '* R18_Riten
        '***
        Public ReadOnly Property R18_RitenColumn() As DataColumn
            Get
                ' R18_Riten is at offset 106.
                Return Me.dcR18_Riten
            End Get
        End Property
        '***
        '* R18_RITA
        '***
        Public ReadOnly Property R18_RITAColumn() As DataColumn
            Get
                ' R18_RITA is at offset 107.
                Return Me.dcR18_RITA
            End Get
        End Property
        '***
        '* R18_AddReg
        '***
        Public ReadOnly Property R18_AddRegColumn() As DataColumn
            Get
                ' R18_AddReg is at offset 108.
                Return Me.dcR18_AddReg
            End Get
        End Property
        '***
        '* R18_Acc
        '***
        Public ReadOnly Property R18_AccColumn() As DataColumn
            Get
                ' R18_Acc is at offset 109.
                Return Me.dcR18_Acc
            End Get
        End Property
        '***
        '* R18_SaldoAddCom
        '***
        Public ReadOnly Property R18_SaldoAddComColumn() As DataColumn
            Get
                ' R18_SaldoAddCom is at offset 110.
                Return Me.dcR18_SaldoAddCom
            End Get
        End Property
        '***
        '* R18_AccCor
        '***
        Public ReadOnly Property R18_AccCorColumn() As DataColumn
            Get
                ' R18_AccCor is at offset 111.
                Return Me.dcR18_AccCor
            End Get
        End Property
        '***
        '* R18_CodTra390
        '***
        Public ReadOnly Property R18_CodTra390Column() As DataColumn
            Get
                ' R18_CodTra390 is at offset 112.
                Return Me.dcR18_CodTra390
            End Get
        End Property
        '***
        '* R18_Tra391
        '***
        Public ReadOnly Property R18_Tra391Column() As DataColumn
            Get
                ' R18_Tra391 is at offset 113.
                Return Me.dcR18_Tra391
            End Get
        End Property
        '***
        '* R18_QuoReddEse
        '***
        Public ReadOnly Property R18_QuoReddEseColumn() As DataColumn
            Get
                ' R18_QuoReddEse is at offset 114.
                Return Me.dcR18_QuoReddEse
            End Get
        End Property
        '***
        '* R18_Ese463
        '***
        Public ReadOnly Property R18_Ese463Column() As DataColumn
            Get
                ' R18_Ese463 is at offset 115.
                Return Me.dcR18_Ese463
            End Get
        End Property
        '***
        '* R18_RedLav721
        '***
        Public ReadOnly Property R18_RedLav721Column() As DataColumn
            Get
                ' R18_RedLav721 is at offset 116.
                Return Me.dcR18_RedLav721
            End Get
        End Property
        '***
        '* R18_Bonus723
        '***
        Public ReadOnly Property R18_Bonus723Column() As DataColumn
            Get
                ' R18_Bonus723 is at offset 117.
                Return Me.dcR18_Bonus723
            End Get
        End Property
        '***
        '* R18_GGBonus726
        '***
        Public ReadOnly Property R18_GGBonus726Column() As DataColumn
            Get
                ' R18_GGBonus726 is at offset 118.
                Return Me.dcR18_GGBonus726
            End Get
        End Property
        '***
        '* R18_DaCU
        '***
        Public ReadOnly Property R18_DaCUColumn() As DataColumn
            Get
                ' R18_DaCU is at offset 119, closing the sixth group.
                Return Me.dcR18_DaCU
            End Get
        End Property
        '***
        '* R19_CodPen
        '***
        Public ReadOnly Property R19_CodPenColumn() As DataColumn
            Get
                ' R19_CodPen starts the seventh group, at offset 120. R19 is the last prefix that
                ' StartsWith("R1") still matches.
                Return Me.dcR19_CodPen
            End Get
        End Property
        '***
        '* R19_TfrAssente
        '***
        Public ReadOnly Property R19_TfrAssenteColumn() As DataColumn
            Get
                ' R19_TfrAssente is at offset 121.
                Return Me.dcR19_TfrAssente
            End Get
        End Property
        '***
        '* R19_AzzGG
        '***
        Public ReadOnly Property R19_AzzGGColumn() As DataColumn
            Get
                ' R19_AzzGG is at offset 122.
                Return Me.dcR19_AzzGG
            End Get
        End Property
        '***
        '* R19_GGTot
        '***
        Public ReadOnly Property R19_GGTotColumn() As DataColumn
            Get
                ' R19_GGTot is at offset 123.
                Return Me.dcR19_GGTot
            End Get
        End Property
        '***
        '* R19_Redd
        '***
        Public ReadOnly Property R19_ReddColumn() As DataColumn
            Get
                ' R19_Redd is at offset 124.
                Return Me.dcR19_Redd
            End Get
        End Property
        '***
        '* R19_ReddEsteri
        '***
        Public ReadOnly Property R19_ReddEsteriColumn() As DataColumn
            Get
                ' R19_ReddEsteri is at offset 125.
                Return Me.dcR19_ReddEsteri
            End Get
        End Property
        '***
        '* R19_Riten
        '***
        Public ReadOnly Property R19_RitenColumn() As DataColumn
            Get
                ' R19_Riten is at offset 126.
                Return Me.dcR19_Riten
            End Get
        End Property
        '***
        '* R19_RITA
        '***
        Public ReadOnly Property R19_RITAColumn() As DataColumn
            Get
                ' R19_RITA is at offset 127.
                Return Me.dcR19_RITA
            End Get
        End Property
        '***
        '* R19_AddReg
        '***
        Public ReadOnly Property R19_AddRegColumn() As DataColumn
            Get
                ' R19_AddReg is at offset 128.
                Return Me.dcR19_AddReg
            End Get
        End Property
        '***
        '* R19_Acc
        '***
        Public ReadOnly Property R19_AccColumn() As DataColumn
            Get
                ' R19_Acc is at offset 129.
                Return Me.dcR19_Acc
            End Get
        End Property
        '***
        '* R19_SaldoAddCom
        '***
        Public ReadOnly Property R19_SaldoAddComColumn() As DataColumn
            Get
                ' R19_SaldoAddCom is at offset 130.
                Return Me.dcR19_SaldoAddCom
            End Get
        End Property
        '***
        '* R19_AccCor
        '***
        Public ReadOnly Property R19_AccCorColumn() As DataColumn
            Get
                ' R19_AccCor is at offset 131.
                Return Me.dcR19_AccCor
            End Get
        End Property
        '***
        '* R19_CodTra390
        '***
        Public ReadOnly Property R19_CodTra390Column() As DataColumn
            Get
                ' R19_CodTra390 is at offset 132.
                Return Me.dcR19_CodTra390
            End Get
        End Property
        '***
        '* R19_Tra391
        '***
        Public ReadOnly Property R19_Tra391Column() As DataColumn
            Get
                ' R19_Tra391 is at offset 133.
                Return Me.dcR19_Tra391
            End Get
        End Property
        '***
        '* R19_QuoReddEse
        '***
        Public ReadOnly Property R19_QuoReddEseColumn() As DataColumn
            Get
                ' R19_QuoReddEse is at offset 134.
                Return Me.dcR19_QuoReddEse
            End Get
        End Property
        '***
        '* R19_Ese463
        '***
        Public ReadOnly Property R19_Ese463Column() As DataColumn
            Get
                ' R19_Ese463 is at offset 135.
                Return Me.dcR19_Ese463
            End Get
        End Property
        '***
        '* R19_RedLav721
        '***
        Public ReadOnly Property R19_RedLav721Column() As DataColumn
            Get
                ' R19_RedLav721 is at offset 136.
                Return Me.dcR19_RedLav721
            End Get
        End Property
        '***
        '* R19_Bonus723
        '***
        Public ReadOnly Property R19_Bonus723Column() As DataColumn
            Get
                ' R19_Bonus723 is at offset 137.
                Return Me.dcR19_Bonus723
            End Get
        End Property
        '***
        '* R19_GGBonus726
        '***
        Public ReadOnly Property R19_GGBonus726Column() As DataColumn
            Get
                ' R19_GGBonus726 is at offset 138.
                Return Me.dcR19_GGBonus726
            End Get
        End Property
        '***
        '* R19_DaCU
        '***
        Public ReadOnly Property R19_DaCUColumn() As DataColumn
            Get
                ' R19_DaCU is at offset 139, closing the seventh group.
                Return Me.dcR19_DaCU
            End Get
        End Property
        '***
        '* R20_CodPen
        '***
        Public ReadOnly Property R20_CodPenColumn() As DataColumn
            Get
                ' R20_CodPen starts the eighth group, at offset 140 = 20 × 7. StartsWith("R2")
                ' over member names matches both R20 and R21.
                Return Me.dcR20_CodPen
            End Get
        End Property
        '***
        '* R20_TfrAssente
        '***
        Public ReadOnly Property R20_TfrAssenteColumn() As DataColumn
            Get
                ' R20_TfrAssente is at offset 141.
                Return Me.dcR20_TfrAssente
            End Get
        End Property
        '***
        '* R20_AzzGG
        '***
        Public ReadOnly Property R20_AzzGGColumn() As DataColumn
            Get
                ' R20_AzzGG is at offset 142.
                Return Me.dcR20_AzzGG
            End Get
        End Property
        '***
        '* R20_GGTot
        '***
        Public ReadOnly Property R20_GGTotColumn() As DataColumn
            Get
                ' R20_GGTot is at offset 143.
                Return Me.dcR20_GGTot
            End Get
        End Property
        '***
        '* R20_Redd
        '***
        Public ReadOnly Property R20_ReddColumn() As DataColumn
            Get
                ' R20_Redd is at offset 144.
                Return Me.dcR20_Redd
            End Get
        End Property
        '***
        '* R20_ReddEsteri
        '***
        Public ReadOnly Property R20_ReddEsteriColumn() As DataColumn
            Get
                ' R20_ReddEsteri is at offset 145.
                Return Me.dcR20_ReddEsteri
            End Get
        End Property
        '***
        '* R20_Riten
        '***
        Public ReadOnly Property R20_RitenColumn() As DataColumn
            Get
                ' R20_Riten is at offset 146.
                Return Me.dcR20_Riten
            End Get
        End Property
        '***
        '* R20_RITA
        '***
        Public ReadOnly Property R20_RITAColumn() As DataColumn
            Get
                ' R20_RITA is at offset 147.
                Return Me.dcR20_RITA
            End Get
        End Property
        '***
        '* R20_AddReg
        '***
        Public ReadOnly Property R20_AddRegColumn() As DataColumn
            Get
                ' R20_AddReg is at offset 148.
                Return Me.dcR20_AddReg
            End Get
        End Property
        '***
        '* R20_Acc
        '***
        Public ReadOnly Property R20_AccColumn() As DataColumn
            Get
                ' R20_Acc is at offset 149.
                Return Me.dcR20_Acc
            End Get
        End Property
        '***
        '* R20_SaldoAddCom
        '***
        Public ReadOnly Property R20_SaldoAddComColumn() As DataColumn
            Get
                ' R20_SaldoAddCom is at offset 150.
                Return Me.dcR20_SaldoAddCom
            End Get
        End Property
        '***
        '* R20_AccCor
        '***
        Public ReadOnly Property R20_AccCorColumn() As DataColumn
            Get
                ' R20_AccCor is at offset 151.
                Return Me.dcR20_AccCor
            End Get
        End Property
        '***
        '* R20_CodTra390
        '***
        Public ReadOnly Property R20_CodTra390Column() As DataColumn
            Get
                ' R20_CodTra390 is at offset 152.
                Return Me.dcR20_CodTra390
            End Get
        End Property
        '***
        '* R20_Tra391
        '***
        Public ReadOnly Property R20_Tra391Column() As DataColumn
            Get
                ' R20_Tra391 is at offset 153.
                Return Me.dcR20_Tra391
            End Get
        End Property
        '***
        '* R20_QuoReddEse
        '***
        Public ReadOnly Property R20_QuoReddEseColumn() As DataColumn
            Get
                ' R20_QuoReddEse is at offset 154.
                Return Me.dcR20_QuoReddEse
            End Get
        End Property
        '***
        '* R20_Ese463
        '***
        Public ReadOnly Property R20_Ese463Column() As DataColumn
            Get
                ' R20_Ese463 is at offset 155.
                Return Me.dcR20_Ese463
            End Get
        End Property
        '***
        '* R20_RedLav721
        '***
        Public ReadOnly Property R20_RedLav721Column() As DataColumn
            Get
                ' R20_RedLav721 is at offset 156.
                Return Me.dcR20_RedLav721
            End Get
        End Property
        '***
        '* R20_Bonus723
        '***
        Public ReadOnly Property R20_Bonus723Column() As DataColumn
            Get
                ' R20_Bonus723 is at offset 157.
                Return Me.dcR20_Bonus723
            End Get
        End Property
        '***
        '* R20_GGBonus726
        '***
        Public ReadOnly Property R20_GGBonus726Column() As DataColumn
            Get
                ' R20_GGBonus726 is at offset 158.
                Return Me.dcR20_GGBonus726
            End Get
        End Property
        '***
        '* R20_DaCU
        '***
        Public ReadOnly Property R20_DaCUColumn() As DataColumn
            Get
                ' R20_DaCU is at offset 159 = 20 × 7 + 19, the last of the 160 members in R13 to
                ' R20.
                Return Me.dcR20_DaCU
            End Get
        End Property
        '***
        '* R21_CodPen
        '***
        Public ReadOnly Property R21_CodPenColumn() As DataColumn
            Get
                ' The R21 members shown here follow the same suffix order as R13 to R20, from
                ' CodPen through SaldoAddCom.
                Return Me.dcR21_CodPen
            End Get
        End Property
        '***
        '* R21_TfrAssente
        '***
        Public ReadOnly Property R21_TfrAssenteColumn() As DataColumn
            Get
                ' R21_TfrAssente is at offset 161, counting R21_CodPen as offset 160.
                Return Me.dcR21_TfrAssente
            End Get
        End Property
        '***
        '* R21_AzzGG
        '***
        Public ReadOnly Property R21_AzzGGColumn() As DataColumn
            Get
                ' R21_AzzGG is at offset 162, suffix 3.
                Return Me.dcR21_AzzGG
            End Get
        End Property
        '***
        '* R21_GGTot
        '***
        Public ReadOnly Property R21_GGTotColumn() As DataColumn
            Get
                ' R21_GGTot is at offset 163, and it is the tenth GGTot property in the region,
                ' after C5 and R13 to R20.
                Return Me.dcR21_GGTot
            End Get
        End Property
        '***
        '* R21_Redd
        '***
        Public ReadOnly Property R21_ReddColumn() As DataColumn
            Get
                ' R21_Redd is at offset 164. StartsWith("R21_Redd") also returns R21_ReddEsteri.
                Return Me.dcR21_Redd
            End Get
        End Property
        '***
        '* R21_ReddEsteri
        '***
        Public ReadOnly Property R21_ReddEsteriColumn() As DataColumn
            Get
                ' R21_ReddEsteri is at offset 165, suffix 6.
                Return Me.dcR21_ReddEsteri
            End Get
        End Property
        '***
        '* R21_Riten
        '***
        Public ReadOnly Property R21_RitenColumn() As DataColumn
            Get
                ' R21_Riten is at offset 166, suffix 7.
                Return Me.dcR21_Riten
            End Get
        End Property
        '***
        '* R21_RITA
        '***
        Public ReadOnly Property R21_RITAColumn() As DataColumn
            Get
                ' R21_RITA is at offset 167, suffix 8.
                Return Me.dcR21_RITA
            End Get
        End Property
        '***
        '* R21_AddReg
        '***
        Public ReadOnly Property R21_AddRegColumn() As DataColumn
            Get
                ' R21_AddReg is at offset 168, suffix 9.
                Return Me.dcR21_AddReg
            End Get
        End Property
        '***
        '* R21_Acc
        '***
        Public ReadOnly Property R21_AccColumn() As DataColumn
            Get
                ' R21_Acc is at offset 169, suffix 10. A prefix match on it reaches no AccCor
                ' member in R21, because the region declares none for that group.
                Return Me.dcR21_Acc
            End Get
        End Property
        '***
        '* R21_SaldoAddCom
        '***
        Public ReadOnly Property R21_SaldoAddComColumn() As DataColumn
            Get
                ' R21_SaldoAddCom is suffix 11, at offset 170, and the last property before the
                ' region closes. R21 declares eleven members here, against twenty for each of R13
                ' to R20.
                Return Me.dcR21_SaldoAddCom
            End Get
        End Property
#End Region

    End Class

End Class
