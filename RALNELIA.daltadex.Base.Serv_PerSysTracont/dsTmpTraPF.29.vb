' Binds a typed table's column-reference fields to the columns of its inherited collection, so
' other code can reach each column through a field instead of a string lookup. The nested table
' class inherits its column collection from its base. Its single method, InitVars, looks up each
' column by name and stores the result in the matching dc-prefixed field, whose name is "dc"
' followed by that column name. The fields keep the references found at call time, so InitVars
' must run after the columns exist and again whenever the column set is rebuilt.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTmpTraPF
    Inherits DataSetBase


    Partial Public Class X815LMDataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Each line makes one name lookup against MyBase.Columns and assigns the result, with no
        ''' branches or checks. A name missing from the collection leaves its field holding whatever
        ''' the base lookup returns for an unknown name. The assignments do not depend on each
        ''' other, so their order does not change the outcome. As a Friend member, it can be called
        ''' only from within the same assembly.
        ''' </summary>
        Friend Sub InitVars()
            ' Each literal must match the name the column was registered under, so renaming a
            ' column means changing both the literal and the field that caches it.
            Me.dcX815_DB7402023TCO = MyBase.Columns("X815_DB7402023TCO")
            Me.dcX815_FLAG = MyBase.Columns("X815_FLAG")
            Me.dcX815_Chiave = MyBase.Columns("X815_Chiave")
            Me.dcX815_CodFis = MyBase.Columns("X815_CodFis")
            Me.dcX815_SubIns = MyBase.Columns("X815_SubIns")
            Me.dcX815_ImpDal = MyBase.Columns("X815_ImpDal")
            Me.dcX815_ImpAl = MyBase.Columns("X815_ImpAl")
            Me.dcX815_Simulazione = MyBase.Columns("X815_Simulazione")
            Me.dcX815_TipoDich = MyBase.Columns("X815_TipoDich")
            Me.dcX815_Impresa = MyBase.Columns("X815_Impresa")
            Me.dcX815_Autonomo = MyBase.Columns("X815_Autonomo")
            Me.dcX815_ImpFamBar = MyBase.Columns("X815_ImpFamBar")
            Me.dcX815_BarCon = MyBase.Columns("X815_BarCon")
            Me.dcX815_RipCodif = MyBase.Columns("X815_RipCodif")
            Me.dcX815_LM1 = MyBase.Columns("X815_LM1")
            Me.dcX815_DesAt = MyBase.Columns("X815_DesAt")
            Me.dcX815_LM1DatCesAtt = MyBase.Columns("X815_LM1DatCesAtt")
            ' Filler columns are bound like any other column. The number in a filler's name does
            ' not follow assignment order: Filler01 is bound further down, after Filler02.
            Me.dcX815_Filler02 = MyBase.Columns("X815_Filler02")
            Me.dcX815_RipRimFin = MyBase.Columns("X815_RipRimFin")
            Me.dcX815_LM3DaContab = MyBase.Columns("X815_LM3DaContab")
            Me.dcX815_LM5_AltCompNeg = MyBase.Columns("X815_LM5_AltCompNeg")
            Me.dcX815_LM5_L208 = MyBase.Columns("X815_LM5_L208")
            Me.dcX815_LM5_Comma8 = MyBase.Columns("X815_LM5_Comma8")
            Me.dcX815_LM5_Comma9 = MyBase.Columns("X815_LM5_Comma9")
            Me.dcX815_LM5_Comma10 = MyBase.Columns("X815_LM5_Comma10")
            Me.dcX815_LM07_Altri = MyBase.Columns("X815_LM07_Altri")
            ' The _II columns start one of two parallel sets. The other set begins at Impresa_II_2
            ' and uses the same base names with a _2 suffix, and every column in either set has
            ' its own field.
            Me.dcX815_Impresa_II = MyBase.Columns("X815_Impresa_II")
            Me.dcX815_Autonomo_II = MyBase.Columns("X815_Autonomo_II")
            Me.dcX815_ImpFamBar_II = MyBase.Columns("X815_ImpFamBar_II")
            Me.dcX815_LM22c1 = MyBase.Columns("X815_LM22c1")
            Me.dcX815_LM22c3 = MyBase.Columns("X815_LM22c3")
            Me.dcX815_LM23c1 = MyBase.Columns("X815_LM23c1")
            Me.dcX815_LM23c3 = MyBase.Columns("X815_LM23c3")
            Me.dcX815_LM24c1 = MyBase.Columns("X815_LM24c1")
            Me.dcX815_LM24c3 = MyBase.Columns("X815_LM24c3")
            Me.dcX815_LM25c1 = MyBase.Columns("X815_LM25c1")
            Me.dcX815_LM25c3 = MyBase.Columns("X815_LM25c3")
            Me.dcX815_LM26c1 = MyBase.Columns("X815_LM26c1")
            Me.dcX815_LM26c3 = MyBase.Columns("X815_LM26c3")
            Me.dcX815_LM27c1 = MyBase.Columns("X815_LM27c1")
            Me.dcX815_LM27c3 = MyBase.Columns("X815_LM27c3")
            Me.dcX815_LM35_AltContr = MyBase.Columns("X815_LM35_AltContr")
            Me.dcX815_Impresa_II_2 = MyBase.Columns("X815_Impresa_II_2")
            Me.dcX815_Autonomo_II_2 = MyBase.Columns("X815_Autonomo_II_2")
            Me.dcX815_ImpFamBar_II_2 = MyBase.Columns("X815_ImpFamBar_II_2")
            Me.dcX815_LM22c1_2 = MyBase.Columns("X815_LM22c1_2")
            Me.dcX815_LM22c3_2 = MyBase.Columns("X815_LM22c3_2")
            Me.dcX815_LM23c1_2 = MyBase.Columns("X815_LM23c1_2")
            Me.dcX815_LM23c3_2 = MyBase.Columns("X815_LM23c3_2")
            Me.dcX815_LM24c1_2 = MyBase.Columns("X815_LM24c1_2")
            Me.dcX815_LM24c3_2 = MyBase.Columns("X815_LM24c3_2")
            Me.dcX815_LM25c1_2 = MyBase.Columns("X815_LM25c1_2")
            Me.dcX815_LM25c3_2 = MyBase.Columns("X815_LM25c3_2")
            Me.dcX815_LM26c1_2 = MyBase.Columns("X815_LM26c1_2")
            Me.dcX815_LM26c3_2 = MyBase.Columns("X815_LM26c3_2")
            Me.dcX815_LM27c1_2 = MyBase.Columns("X815_LM27c1_2")
            Me.dcX815_LM27c3_2 = MyBase.Columns("X815_LM27c3_2")
            Me.dcX815_LM35_AltContr_2 = MyBase.Columns("X815_LM35_AltContr_2")
            ' The _Man columns of the LM40 series are bound in three stretches: c2, c4 to c11 and
            ' c40 here, c12 and c13 further down, and c14 to c23 at the end. In this stretch, c3
            ' is the only LM40 column without the suffix.
            Me.dcX815_LM40c2_Man = MyBase.Columns("X815_LM40c2_Man")
            Me.dcX815_LM40c3 = MyBase.Columns("X815_LM40c3")
            Me.dcX815_LM40c4_Man = MyBase.Columns("X815_LM40c4_Man")
            Me.dcX815_LM40c5_Man = MyBase.Columns("X815_LM40c5_Man")
            Me.dcX815_LM40c6_Man = MyBase.Columns("X815_LM40c6_Man")
            Me.dcX815_LM40c7_Man = MyBase.Columns("X815_LM40c7_Man")
            Me.dcX815_LM40c8_Man = MyBase.Columns("X815_LM40c8_Man")
            Me.dcX815_LM40c9_Man = MyBase.Columns("X815_LM40c9_Man")
            Me.dcX815_LM40c10_Man = MyBase.Columns("X815_LM40c10_Man")
            Me.dcX815_LM40c11_Man = MyBase.Columns("X815_LM40c11_Man")
            Me.dcX815_LM40c40_Man = MyBase.Columns("X815_LM40c40_Man")
            ' The S25 and S26 groups each bind four columns, with Num at positions c1 and c3 and
            ' Imp at c2 and c4.
            Me.dcX815_S25_c1Num = MyBase.Columns("X815_S25_c1Num")
            Me.dcX815_S25_c2Imp = MyBase.Columns("X815_S25_c2Imp")
            Me.dcX815_S25_c3Num = MyBase.Columns("X815_S25_c3Num")
            Me.dcX815_S25_c4Imp = MyBase.Columns("X815_S25_c4Imp")
            Me.dcX815_S26_c1Num = MyBase.Columns("X815_S26_c1Num")
            Me.dcX815_S26_c2Imp = MyBase.Columns("X815_S26_c2Imp")
            Me.dcX815_S26_c3Num = MyBase.Columns("X815_S26_c3Num")
            Me.dcX815_S26_c4Imp = MyBase.Columns("X815_S26_c4Imp")
            Me.dcX815_S32PossessoDoc = MyBase.Columns("X815_S32PossessoDoc")
            Me.dcX815_S32CompPositivi = MyBase.Columns("X815_S32CompPositivi")
            Me.dcX815_S32CompNegativi = MyBase.Columns("X815_S32CompNegativi")
            Me.dcX815_S40TotRit = MyBase.Columns("X815_S40TotRit")
            Me.dcX815_S376 = MyBase.Columns("X815_S376")
            Me.dcX815_S377 = MyBase.Columns("X815_S377")
            Me.dcX815_S378 = MyBase.Columns("X815_S378")
            Me.dcX815_Filler01 = MyBase.Columns("X815_Filler01")
            Me.dcX815_S381 = MyBase.Columns("X815_S381")
            ' The c4 columns of LM22 to LM27, and their _2 counterparts below, are bound apart
            ' from the c1 and c3 columns of the same rows above, so all of one row's columns are
            ' found only by checking both places.
            Me.dcX815_LM22c4 = MyBase.Columns("X815_LM22c4")
            Me.dcX815_LM23c4 = MyBase.Columns("X815_LM23c4")
            Me.dcX815_LM24c4 = MyBase.Columns("X815_LM24c4")
            Me.dcX815_LM25c4 = MyBase.Columns("X815_LM25c4")
            Me.dcX815_LM26c4 = MyBase.Columns("X815_LM26c4")
            Me.dcX815_LM27c4 = MyBase.Columns("X815_LM27c4")
            Me.dcX815_LM22c4_2 = MyBase.Columns("X815_LM22c4_2")
            Me.dcX815_LM23c4_2 = MyBase.Columns("X815_LM23c4_2")
            Me.dcX815_LM24c4_2 = MyBase.Columns("X815_LM24c4_2")
            Me.dcX815_LM25c4_2 = MyBase.Columns("X815_LM25c4_2")
            Me.dcX815_LM26c4_2 = MyBase.Columns("X815_LM26c4_2")
            Me.dcX815_LM27c4_2 = MyBase.Columns("X815_LM27c4_2")
            Me.dcX815_LM40c12_Man = MyBase.Columns("X815_LM40c12_Man")
            Me.dcX815_LM40c13_Man = MyBase.Columns("X815_LM40c13_Man")
            ' Binding goes by name, so the position of a line here, such as LM2 coming long after
            ' LM1, has no effect on the table's column order.
            Me.dcX815_LM2 = MyBase.Columns("X815_LM2")
            Me.dcX815_Filler03 = MyBase.Columns("X815_Filler03")
            Me.dcX815_Filler04 = MyBase.Columns("X815_Filler04")
            Me.dcX815_Filler05 = MyBase.Columns("X815_Filler05")
            Me.dcX815_Filler06 = MyBase.Columns("X815_Filler06")
            ' This is the last stretch of the LM40 _Man series. A new column in the series needs
            ' both a field and a line here, or its field is never assigned.
            Me.dcX815_LM40c14_Man = MyBase.Columns("X815_LM40c14_Man")
            Me.dcX815_LM40c15_Man = MyBase.Columns("X815_LM40c15_Man")
            Me.dcX815_LM40c16_Man = MyBase.Columns("X815_LM40c16_Man")
            Me.dcX815_LM40c17_Man = MyBase.Columns("X815_LM40c17_Man")
            Me.dcX815_LM40c18_Man = MyBase.Columns("X815_LM40c18_Man")
            Me.dcX815_LM40c19_Man = MyBase.Columns("X815_LM40c19_Man")
            Me.dcX815_LM40c20_Man = MyBase.Columns("X815_LM40c20_Man")
            Me.dcX815_LM40c21_Man = MyBase.Columns("X815_LM40c21_Man")
            Me.dcX815_LM40c22_Man = MyBase.Columns("X815_LM40c22_Man")
            Me.dcX815_LM40c23_Man = MyBase.Columns("X815_LM40c23_Man")
        End Sub

    End Class

End Class
