' Exposes the DataColumn objects held in the nested typed table's dc-prefixed fields as read-only
' properties, so callers can address row cells by column object instead of by name string. Each
' getter only returns its field: none creates, checks or caches anything, so a property reflects
' whatever the field holds when it is read. The columns form a run of eight leading columns, then
' four lettered blocks, A, B, C and D. Each block opens with its Calc_ column and is built from
' numbered suffix series. Option Strict Off permits late binding and implicit narrowing
' conversions throughout this file.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase
Imports System.ComponentModel
Imports System

Partial Public Class ds740_154
    Inherits DataSetBase
    
    Partial Public Class _740_154DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' First of the eight columns that come before the lettered blocks, FLAG through TipoIns.
        ''' The getter hands back the DataColumn object itself. Indexing a row with it, as in
        ''' row(table.FLAGColumn), reaches the same cell as indexing by the column's name, without a
        ''' name lookup.
        ''' </summary>
        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                ' There is no check or lazy creation here. If the field has not been assigned, the
                ' property yields Nothing, and indexing a DataRow with Nothing throws
                ' ArgumentNullException rather than returning a value.
                Return Me.dcFLAG
            End Get
        End Property
        
        ''' <summary>
        ''' DatVarColumn and OraVarColumn are exposed as two separate columns. Nothing in these
        ''' getters ties their values together.
        ''' </summary>
        Public ReadOnly Property DatVarColumn() As DataColumn
            Get
                ' The property is ReadOnly, so callers cannot replace the field through it. The
                ' DataColumn that comes back is still the live object, not a copy.
                Return Me.dcDatVar
            End Get
        End Property
        
        Public ReadOnly Property OraVarColumn() As DataColumn
            Get
                Return Me.dcOraVar
            End Get
        End Property
        
        ''' <summary>
        ''' Changing properties of the returned column, such as DefaultValue or AllowDBNull, changes
        ''' the table's schema for every user of the table. This holds for this accessor and for
        ''' every other accessor in the class.
        ''' </summary>
        Public ReadOnly Property FlagEditColumn() As DataColumn
            Get
                Return Me.dcFlagEdit
            End Get
        End Property
        
        ''' <summary>
        ''' ChiavePadreDic, ChiavePadreCustom and ChiaveCustom are three independent columns. Their
        ''' getters impose no relation between them.
        ''' </summary>
        Public ReadOnly Property ChiavePadreDicColumn() As DataColumn
            Get
                Return Me.dcChiavePadreDic
            End Get
        End Property
        
        Public ReadOnly Property ChiavePadreCustomColumn() As DataColumn
            Get
                Return Me.dcChiavePadreCustom
            End Get
        End Property
        
        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return Me.dcChiaveCustom
            End Get
        End Property
        
        ''' <summary>
        ''' Last of the eight leading columns. The next accessor, Calc_AColumn, opens block A.
        ''' </summary>
        Public ReadOnly Property TipoInsColumn() As DataColumn
            Get
                Return Me.dcTipoIns
            End Get
        End Property
        
        ''' <summary>
        ''' Opens block A, whose accessors follow a fixed order. First this Calc_A column, then five
        ''' A_Calc_ and five A_Imp_ columns with suffixes 07 to 11, then five A_Plus_ columns from
        ''' 11 to 15. Next, for each suffix NN from 07 to 11, comes a Calc_A_NN column followed by
        ''' its own A_NN_ series. The block closes with A_Tot_11 to A_Tot_15 and two Annota columns.
        ''' Block B repeats this layout exactly.
        ''' </summary>
        Public ReadOnly Property Calc_AColumn() As DataColumn
            Get
                ' Like every getter in this class, this returns the stored field unchanged. Two
                ' reads with no assignment to the field in between return the same DataColumn
                ' instance.
                Return Me.dcCalc_A
            End Get
        End Property
        
        ''' <summary>
        ''' A_Calc_07 to A_Calc_11 form a five-member series over suffixes 07 to 11. The A_Imp_
        ''' series that follows uses the same range, so code pairing A_Calc_n with A_Imp_n finds a
        ''' partner for every n in that range.
        ''' </summary>
        Public ReadOnly Property A_Calc_07Column() As DataColumn
            Get
                Return Me.dcA_Calc_07
            End Get
        End Property
        
        Public ReadOnly Property A_Calc_08Column() As DataColumn
            Get
                Return Me.dcA_Calc_08
            End Get
        End Property
        
        Public ReadOnly Property A_Calc_09Column() As DataColumn
            Get
                Return Me.dcA_Calc_09
            End Get
        End Property
        
        Public ReadOnly Property A_Calc_10Column() As DataColumn
            Get
                Return Me.dcA_Calc_10
            End Get
        End Property
        
        Public ReadOnly Property A_Calc_11Column() As DataColumn
            Get
                Return Me.dcA_Calc_11
            End Get
        End Property
        
        ''' <summary>
        ''' First of the A_Imp_ series. Its suffixes 07 to 11 line up one for one with the A_Calc_
        ''' accessors above.
        ''' </summary>
        Public ReadOnly Property A_Imp_07Column() As DataColumn
            Get
                Return Me.dcA_Imp_07
            End Get
        End Property
        
        Public ReadOnly Property A_Imp_08Column() As DataColumn
            Get
                Return Me.dcA_Imp_08
            End Get
        End Property
        
        Public ReadOnly Property A_Imp_09Column() As DataColumn
            Get
                Return Me.dcA_Imp_09
            End Get
        End Property
        
        Public ReadOnly Property A_Imp_10Column() As DataColumn
            Get
                Return Me.dcA_Imp_10
            End Get
        End Property
        
        ''' <summary>
        ''' A_Imp_11 ends the 07-to-11 run. The series that follows switches to a second index range
        ''' that starts at 11.
        ''' </summary>
        Public ReadOnly Property A_Imp_11Column() As DataColumn
            Get
                Return Me.dcA_Imp_11
            End Get
        End Property
        
        ''' <summary>
        ''' The A_Plus_ series runs from 11 to 15, which is the 07 to 11 range shifted up by four.
        ''' For example, A_Plus_15 carries suffix 11 + 4, the same upper bound that the A_11_ series
        ''' below reaches.
        ''' </summary>
        Public ReadOnly Property A_Plus_11Column() As DataColumn
            Get
                Return Me.dcA_Plus_11
            End Get
        End Property
        
        Public ReadOnly Property A_Plus_12Column() As DataColumn
            Get
                Return Me.dcA_Plus_12
            End Get
        End Property
        
        Public ReadOnly Property A_Plus_13Column() As DataColumn
            Get
                Return Me.dcA_Plus_13
            End Get
        End Property
        
        Public ReadOnly Property A_Plus_14Column() As DataColumn
            Get
                Return Me.dcA_Plus_14
            End Get
        End Property
        
        Public ReadOnly Property A_Plus_15Column() As DataColumn
            Get
                Return Me.dcA_Plus_15
            End Get
        End Property
        
        ''' <summary>
        ''' Each Calc_A_NN accessor comes directly before an A_NN_ series. That series' second index
        ''' runs from 11 up to NN + 4, giving NN - 6 columns. For NN = 07 this is the single column
        ''' A_07_11, since 07 + 4 = 11.
        ''' </summary>
        Public ReadOnly Property Calc_A_07Column() As DataColumn
            Get
                Return Me.dcCalc_A_07
            End Get
        End Property
        
        ''' <summary>
        ''' The only member of the NN = 07 row. The next Calc_ accessor starts the NN = 08 row.
        ''' </summary>
        Public ReadOnly Property A_07_11Column() As DataColumn
            Get
                Return Me.dcA_07_11
            End Get
        End Property
        
        ''' <summary>
        ''' For NN = 08 the series is A_08_11 and A_08_12: two columns, with upper end 08 + 4 = 12.
        ''' </summary>
        Public ReadOnly Property Calc_A_08Column() As DataColumn
            Get
                Return Me.dcCalc_A_08
            End Get
        End Property
        
        Public ReadOnly Property A_08_11Column() As DataColumn
            Get
                Return Me.dcA_08_11
            End Get
        End Property
        
        Public ReadOnly Property A_08_12Column() As DataColumn
            Get
                Return Me.dcA_08_12
            End Get
        End Property
        
        ''' <summary>
        ''' For NN = 09 the series is A_09_11 to A_09_13: three columns, with upper end 09 + 4 = 13.
        ''' </summary>
        Public ReadOnly Property Calc_A_09Column() As DataColumn
            Get
                Return Me.dcCalc_A_09
            End Get
        End Property
        
        Public ReadOnly Property A_09_11Column() As DataColumn
            Get
                Return Me.dcA_09_11
            End Get
        End Property
        
        Public ReadOnly Property A_09_12Column() As DataColumn
            Get
                Return Me.dcA_09_12
            End Get
        End Property
        
        Public ReadOnly Property A_09_13Column() As DataColumn
            Get
                Return Me.dcA_09_13
            End Get
        End Property
        
        ''' <summary>
        ''' For NN = 10 the series has four columns, A_10_11 to A_10_14. The row length keeps
        ''' growing by one for each step in NN.
        ''' </summary>
        Public ReadOnly Property Calc_A_10Column() As DataColumn
            Get
                Return Me.dcCalc_A_10
            End Get
        End Property
        
        Public ReadOnly Property A_10_11Column() As DataColumn
            Get
                Return Me.dcA_10_11
            End Get
        End Property
        
        Public ReadOnly Property A_10_12Column() As DataColumn
            Get
                Return Me.dcA_10_12
            End Get
        End Property
        
        Public ReadOnly Property A_10_13Column() As DataColumn
            Get
                Return Me.dcA_10_13
            End Get
        End Property
        
        Public ReadOnly Property A_10_14Column() As DataColumn
            Get
                Return Me.dcA_10_14
            End Get
        End Property
        
        ''' <summary>
        ''' NN = 11 gives the longest series, five columns from A_11_11 to A_11_15. Over NN = 07 to
        ''' 11 the rows hold 1 + 2 + 3 + 4 + 5 = 15 columns in block A.
        ''' </summary>
        Public ReadOnly Property Calc_A_11Column() As DataColumn
            Get
                Return Me.dcCalc_A_11
            End Get
        End Property
        
        Public ReadOnly Property A_11_11Column() As DataColumn
            Get
                Return Me.dcA_11_11
            End Get
        End Property
        
        Public ReadOnly Property A_11_12Column() As DataColumn
            Get
                Return Me.dcA_11_12
            End Get
        End Property
        
        Public ReadOnly Property A_11_13Column() As DataColumn
            Get
                Return Me.dcA_11_13
            End Get
        End Property
        
        Public ReadOnly Property A_11_14Column() As DataColumn
            Get
                Return Me.dcA_11_14
            End Get
        End Property
        
        Public ReadOnly Property A_11_15Column() As DataColumn
            Get
                Return Me.dcA_11_15
            End Get
        End Property
        
        ''' <summary>
        ''' The A_Tot_ series spans 11 to 15. A second index k in that range appears in A_NN_k for
        ''' every NN with NN + 4 &gt;= k. For example, k = 13 occurs in A_09_13, A_10_13 and
        ''' A_11_13, while k = 11 occurs in all five rows.
        ''' </summary>
        Public ReadOnly Property A_Tot_11Column() As DataColumn
            Get
                Return Me.dcA_Tot_11
            End Get
        End Property
        
        Public ReadOnly Property A_Tot_12Column() As DataColumn
            Get
                Return Me.dcA_Tot_12
            End Get
        End Property
        
        Public ReadOnly Property A_Tot_13Column() As DataColumn
            Get
                Return Me.dcA_Tot_13
            End Get
        End Property
        
        Public ReadOnly Property A_Tot_14Column() As DataColumn
            Get
                Return Me.dcA_Tot_14
            End Get
        End Property
        
        ''' <summary>
        ''' A_Tot_15 pairs only with A_Plus_15 and A_11_15, because row 11 is the only row whose
        ''' upper end reaches 15.
        ''' </summary>
        Public ReadOnly Property A_Tot_15Column() As DataColumn
            Get
                Return Me.dcA_Tot_15
            End Get
        End Property
        
        ''' <summary>
        ''' A_Annota1 and A_Annota2 close block A. They carry no numeric suffix and sit outside both
        ''' the 07-to-11 and the 11-to-15 series.
        ''' </summary>
        Public ReadOnly Property A_Annota1Column() As DataColumn
            Get
                Return Me.dcA_Annota1
            End Get
        End Property
        
        Public ReadOnly Property A_Annota2Column() As DataColumn
            Get
                Return Me.dcA_Annota2
            End Get
        End Property
        
        ''' <summary>
        ''' Opens block B, which mirrors block A accessor for accessor. It has Calc_B, then B_Calc_
        ''' and B_Imp_ from 07 to 11, then B_Plus_ from 11 to 15. After these come the Calc_B_NN and
        ''' B_NN_ rows, then B_Tot_11 to 15 and two Annota columns. Code that handles A and B alike
        ''' can swap the letter prefix and keep every suffix.
        ''' </summary>
        Public ReadOnly Property Calc_BColumn() As DataColumn
            Get
                Return Me.dcCalc_B
            End Get
        End Property
        
        ''' <summary>
        ''' B_Calc_07 to B_Calc_11 match A_Calc_ suffix for suffix. For any n from 07 to 11, both
        ''' A_Calc_n and B_Calc_n exist.
        ''' </summary>
        Public ReadOnly Property B_Calc_07Column() As DataColumn
            Get
                Return Me.dcB_Calc_07
            End Get
        End Property
        
        Public ReadOnly Property B_Calc_08Column() As DataColumn
            Get
                Return Me.dcB_Calc_08
            End Get
        End Property
        
        Public ReadOnly Property B_Calc_09Column() As DataColumn
            Get
                Return Me.dcB_Calc_09
            End Get
        End Property
        
        Public ReadOnly Property B_Calc_10Column() As DataColumn
            Get
                Return Me.dcB_Calc_10
            End Get
        End Property
        
        Public ReadOnly Property B_Calc_11Column() As DataColumn
            Get
                Return Me.dcB_Calc_11
            End Get
        End Property
        
        ''' <summary>
        ''' The B_Imp_ series covers the same five suffixes, 07 to 11, as B_Calc_.
        ''' </summary>
        Public ReadOnly Property B_Imp_07Column() As DataColumn
            Get
                Return Me.dcB_Imp_07
            End Get
        End Property
        
        Public ReadOnly Property B_Imp_08Column() As DataColumn
            Get
                Return Me.dcB_Imp_08
            End Get
        End Property
        
        Public ReadOnly Property B_Imp_09Column() As DataColumn
            Get
                Return Me.dcB_Imp_09
            End Get
        End Property
        
        Public ReadOnly Property B_Imp_10Column() As DataColumn
            Get
                Return Me.dcB_Imp_10
            End Get
        End Property
        
        Public ReadOnly Property B_Imp_11Column() As DataColumn
            Get
                Return Me.dcB_Imp_11
            End Get
        End Property
        
        ''' <summary>
        ''' B_Plus_ runs from 11 to 15, five columns, matching A_Plus_ in range and count.
        ''' </summary>
        Public ReadOnly Property B_Plus_11Column() As DataColumn
            Get
                Return Me.dcB_Plus_11
            End Get
        End Property
        
        Public ReadOnly Property B_Plus_12Column() As DataColumn
            Get
                Return Me.dcB_Plus_12
            End Get
        End Property
        
        Public ReadOnly Property B_Plus_13Column() As DataColumn
            Get
                Return Me.dcB_Plus_13
            End Get
        End Property
        
        Public ReadOnly Property B_Plus_14Column() As DataColumn
            Get
                Return Me.dcB_Plus_14
            End Get
        End Property
        
        Public ReadOnly Property B_Plus_15Column() As DataColumn
            Get
                Return Me.dcB_Plus_15
            End Get
        End Property
        
        ''' <summary>
        ''' As in block A, Calc_B_07 precedes a one-column row, B_07_11. Row NN of block B has NN -
        ''' 6 columns.
        ''' </summary>
        Public ReadOnly Property Calc_B_07Column() As DataColumn
            Get
                Return Me.dcCalc_B_07
            End Get
        End Property
        
        Public ReadOnly Property B_07_11Column() As DataColumn
            Get
                Return Me.dcB_07_11
            End Get
        End Property
        
        ''' <summary>
        ''' For NN = 08 the row is B_08_11 and B_08_12, two columns ending at 08 + 4.
        ''' </summary>
        Public ReadOnly Property Calc_B_08Column() As DataColumn
            Get
                Return Me.dcCalc_B_08
            End Get
        End Property
        
        Public ReadOnly Property B_08_11Column() As DataColumn
            Get
                Return Me.dcB_08_11
            End Get
        End Property
        
        Public ReadOnly Property B_08_12Column() As DataColumn
            Get
                Return Me.dcB_08_12
            End Get
        End Property
        
        ''' <summary>
        ''' For NN = 09 the row runs from B_09_11 to B_09_13, three columns.
        ''' </summary>
        Public ReadOnly Property Calc_B_09Column() As DataColumn
            Get
                Return Me.dcCalc_B_09
            End Get
        End Property
        
        Public ReadOnly Property B_09_11Column() As DataColumn
            Get
                Return Me.dcB_09_11
            End Get
        End Property
        
        Public ReadOnly Property B_09_12Column() As DataColumn
            Get
                Return Me.dcB_09_12
            End Get
        End Property
        
        Public ReadOnly Property B_09_13Column() As DataColumn
            Get
                Return Me.dcB_09_13
            End Get
        End Property
        
        ''' <summary>
        ''' For NN = 10 the row runs from B_10_11 to B_10_14, four columns.
        ''' </summary>
        Public ReadOnly Property Calc_B_10Column() As DataColumn
            Get
                Return Me.dcCalc_B_10
            End Get
        End Property
        
        Public ReadOnly Property B_10_11Column() As DataColumn
            Get
                Return Me.dcB_10_11
            End Get
        End Property
        
        Public ReadOnly Property B_10_12Column() As DataColumn
            Get
                Return Me.dcB_10_12
            End Get
        End Property
        
        Public ReadOnly Property B_10_13Column() As DataColumn
            Get
                Return Me.dcB_10_13
            End Get
        End Property
        
        Public ReadOnly Property B_10_14Column() As DataColumn
            Get
                Return Me.dcB_10_14
            End Get
        End Property
        
        ''' <summary>
        ''' For NN = 11 the row runs from B_11_11 to B_11_15, five columns. Block B therefore has 15
        ''' row columns, the same count as block A.
        ''' </summary>
        Public ReadOnly Property Calc_B_11Column() As DataColumn
            Get
                Return Me.dcCalc_B_11
            End Get
        End Property
        
        Public ReadOnly Property B_11_11Column() As DataColumn
            Get
                Return Me.dcB_11_11
            End Get
        End Property
        
        Public ReadOnly Property B_11_12Column() As DataColumn
            Get
                Return Me.dcB_11_12
            End Get
        End Property
        
        Public ReadOnly Property B_11_13Column() As DataColumn
            Get
                Return Me.dcB_11_13
            End Get
        End Property
        
        Public ReadOnly Property B_11_14Column() As DataColumn
            Get
                Return Me.dcB_11_14
            End Get
        End Property
        
        Public ReadOnly Property B_11_15Column() As DataColumn
            Get
                Return Me.dcB_11_15
            End Get
        End Property
        
        ''' <summary>
        ''' B_Tot_ spans 11 to 15. The second index k appears in the rows whose upper end NN + 4 is
        ''' at least k, so k = 14 appears only in B_10_14 and B_11_14.
        ''' </summary>
        Public ReadOnly Property B_Tot_11Column() As DataColumn
            Get
                Return Me.dcB_Tot_11
            End Get
        End Property
        
        Public ReadOnly Property B_Tot_12Column() As DataColumn
            Get
                Return Me.dcB_Tot_12
            End Get
        End Property
        
        Public ReadOnly Property B_Tot_13Column() As DataColumn
            Get
                Return Me.dcB_Tot_13
            End Get
        End Property
        
        Public ReadOnly Property B_Tot_14Column() As DataColumn
            Get
                Return Me.dcB_Tot_14
            End Get
        End Property
        
        Public ReadOnly Property B_Tot_15Column() As DataColumn
            Get
                Return Me.dcB_Tot_15
            End Get
        End Property
        
        ''' <summary>
        ''' B_Annota1 and B_Annota2 close block B. They are unsuffixed, as in block A.
        ''' </summary>
        Public ReadOnly Property B_Annota1Column() As DataColumn
            Get
                Return Me.dcB_Annota1
            End Get
        End Property
        
        Public ReadOnly Property B_Annota2Column() As DataColumn
            Get
                Return Me.dcB_Annota2
            End Get
        End Property
        
        ''' <summary>
        ''' Opens block C, which differs from A and B. Its year suffixes start at 06, and its upper
        ''' series reach 12 or 16. First come six C_GGPeriodo_NN and C_GGAnnoSol_NN pairs for NN =
        ''' 06 to 11. Then come a grid of Cos, Spe, Ded and Res columns, then Calc_C_07 to 12, then
        ''' C_Plus_11 to 16. The block ends with its rows, C_Tot_11 to 16, and two Annota columns.
        ''' </summary>
        Public ReadOnly Property Calc_CColumn() As DataColumn
            Get
                Return Me.dcCalc_C
            End Get
        End Property
        
        ''' <summary>
        ''' GGPeriodo and GGAnnoSol alternate, one pair per suffix from 06 to 11. The six pairs give
        ''' twelve accessors, and the two members of each suffix's pair sit side by side.
        ''' </summary>
        Public ReadOnly Property C_GGPeriodo_06Column() As DataColumn
            Get
                Return Me.dcC_GGPeriodo_06
            End Get
        End Property
        
        Public ReadOnly Property C_GGAnnoSol_06Column() As DataColumn
            Get
                Return Me.dcC_GGAnnoSol_06
            End Get
        End Property
        
        Public ReadOnly Property C_GGPeriodo_07Column() As DataColumn
            Get
                Return Me.dcC_GGPeriodo_07
            End Get
        End Property
        
        Public ReadOnly Property C_GGAnnoSol_07Column() As DataColumn
            Get
                Return Me.dcC_GGAnnoSol_07
            End Get
        End Property
        
        Public ReadOnly Property C_GGPeriodo_08Column() As DataColumn
            Get
                Return Me.dcC_GGPeriodo_08
            End Get
        End Property
        
        Public ReadOnly Property C_GGAnnoSol_08Column() As DataColumn
            Get
                Return Me.dcC_GGAnnoSol_08
            End Get
        End Property
        
        Public ReadOnly Property C_GGPeriodo_09Column() As DataColumn
            Get
                Return Me.dcC_GGPeriodo_09
            End Get
        End Property
        
        Public ReadOnly Property C_GGAnnoSol_09Column() As DataColumn
            Get
                Return Me.dcC_GGAnnoSol_09
            End Get
        End Property
        
        Public ReadOnly Property C_GGPeriodo_10Column() As DataColumn
            Get
                Return Me.dcC_GGPeriodo_10
            End Get
        End Property
        
        Public ReadOnly Property C_GGAnnoSol_10Column() As DataColumn
            Get
                Return Me.dcC_GGAnnoSol_10
            End Get
        End Property
        
        Public ReadOnly Property C_GGPeriodo_11Column() As DataColumn
            Get
                Return Me.dcC_GGPeriodo_11
            End Get
        End Property
        
        ''' <summary>
        ''' C_GGAnnoSol_11 ends the paired run. The grid that follows uses the same 06-to-11
        ''' suffixes.
        ''' </summary>
        Public ReadOnly Property C_GGAnnoSol_11Column() As DataColumn
            Get
                Return Me.dcC_GGAnnoSol_11
            End Get
        End Property
        
        ''' <summary>
        ''' The grid names have the form C_&lt;kind&gt;&lt;n&gt;_&lt;NN&gt;. For each suffix NN from
        ''' 06 to 11 and each n in 5, 11, 15 and 25, there are four columns in the order Cos, Spe,
        ''' Ded, Res. That gives 6 × 4 × 4 = 96 accessors, with n changing faster than NN.
        ''' </summary>
        Public ReadOnly Property C_Cos5_06Column() As DataColumn
            Get
                Return Me.dcC_Cos5_06
            End Get
        End Property
        
        Public ReadOnly Property C_Spe5_06Column() As DataColumn
            Get
                Return Me.dcC_Spe5_06
            End Get
        End Property
        
        Public ReadOnly Property C_Ded5_06Column() As DataColumn
            Get
                Return Me.dcC_Ded5_06
            End Get
        End Property
        
        Public ReadOnly Property C_Res5_06Column() As DataColumn
            Get
                Return Me.dcC_Res5_06
            End Get
        End Property
        
        ''' <summary>
        ''' Second quartet for suffix 06, with n = 11. It keeps the Cos, Spe, Ded, Res order used by
        ''' every quartet in the grid.
        ''' </summary>
        Public ReadOnly Property C_Cos11_06Column() As DataColumn
            Get
                Return Me.dcC_Cos11_06
            End Get
        End Property
        
        Public ReadOnly Property C_Spe11_06Column() As DataColumn
            Get
                Return Me.dcC_Spe11_06
            End Get
        End Property
        
        Public ReadOnly Property C_Ded11_06Column() As DataColumn
            Get
                Return Me.dcC_Ded11_06
            End Get
        End Property
        
        Public ReadOnly Property C_Res11_06Column() As DataColumn
            Get
                Return Me.dcC_Res11_06
            End Get
        End Property
        
        ''' <summary>
        ''' Third quartet for suffix 06, with n = 15.
        ''' </summary>
        Public ReadOnly Property C_Cos15_06Column() As DataColumn
            Get
                Return Me.dcC_Cos15_06
            End Get
        End Property
        
        Public ReadOnly Property C_Spe15_06Column() As DataColumn
            Get
                Return Me.dcC_Spe15_06
            End Get
        End Property
        
        Public ReadOnly Property C_Ded15_06Column() As DataColumn
            Get
                Return Me.dcC_Ded15_06
            End Get
        End Property
        
        Public ReadOnly Property C_Res15_06Column() As DataColumn
            Get
                Return Me.dcC_Res15_06
            End Get
        End Property
        
        ''' <summary>
        ''' n = 25 is the last of the four values. C_Res25_06 therefore ends the suffix-06 part of
        ''' the grid, and C_Cos5_07 starts suffix 07.
        ''' </summary>
        Public ReadOnly Property C_Cos25_06Column() As DataColumn
            Get
                Return Me.dcC_Cos25_06
            End Get
        End Property
        
        Public ReadOnly Property C_Spe25_06Column() As DataColumn
            Get
                Return Me.dcC_Spe25_06
            End Get
        End Property
        
        Public ReadOnly Property C_Ded25_06Column() As DataColumn
            Get
                Return Me.dcC_Ded25_06
            End Get
        End Property
        
        Public ReadOnly Property C_Res25_06Column() As DataColumn
            Get
                Return Me.dcC_Res25_06
            End Get
        End Property
        
        ''' <summary>
        ''' Suffix 07 repeats the sixteen-column pattern of 06 unchanged. To locate a column, pick
        ''' NN, then n, then the kind. For example, C_Ded15_07 is the third column of the third
        ''' quartet for this suffix.
        ''' </summary>
        Public ReadOnly Property C_Cos5_07Column() As DataColumn
            Get
                Return Me.dcC_Cos5_07
            End Get
        End Property
        
        Public ReadOnly Property C_Spe5_07Column() As DataColumn
            Get
                Return Me.dcC_Spe5_07
            End Get
        End Property
        
        Public ReadOnly Property C_Ded5_07Column() As DataColumn
            Get
                Return Me.dcC_Ded5_07
            End Get
        End Property
        
        Public ReadOnly Property C_Res5_07Column() As DataColumn
            Get
                Return Me.dcC_Res5_07
            End Get
        End Property
        
        Public ReadOnly Property C_Cos11_07Column() As DataColumn
            Get
                Return Me.dcC_Cos11_07
            End Get
        End Property
        
        Public ReadOnly Property C_Spe11_07Column() As DataColumn
            Get
                Return Me.dcC_Spe11_07
            End Get
        End Property
        
        Public ReadOnly Property C_Ded11_07Column() As DataColumn
            Get
                Return Me.dcC_Ded11_07
            End Get
        End Property
        
        Public ReadOnly Property C_Res11_07Column() As DataColumn
            Get
                Return Me.dcC_Res11_07
            End Get
        End Property
        
        Public ReadOnly Property C_Cos15_07Column() As DataColumn
            Get
                Return Me.dcC_Cos15_07
            End Get
        End Property
        
        Public ReadOnly Property C_Spe15_07Column() As DataColumn
            Get
                Return Me.dcC_Spe15_07
            End Get
        End Property
        
        Public ReadOnly Property C_Ded15_07Column() As DataColumn
            Get
                Return Me.dcC_Ded15_07
            End Get
        End Property
        
        Public ReadOnly Property C_Res15_07Column() As DataColumn
            Get
                Return Me.dcC_Res15_07
            End Get
        End Property
        
        Public ReadOnly Property C_Cos25_07Column() As DataColumn
            Get
                Return Me.dcC_Cos25_07
            End Get
        End Property
        
        Public ReadOnly Property C_Spe25_07Column() As DataColumn
            Get
                Return Me.dcC_Spe25_07
            End Get
        End Property
        
        Public ReadOnly Property C_Ded25_07Column() As DataColumn
            Get
                Return Me.dcC_Ded25_07
            End Get
        End Property
        
        Public ReadOnly Property C_Res25_07Column() As DataColumn
            Get
                Return Me.dcC_Res25_07
            End Get
        End Property
        
        ''' <summary>
        ''' Suffix 08 covers sixteen columns, from C_Cos5_08 to C_Res25_08. In the 96-column grid it
        ''' occupies positions 33 to 48, counting from 1.
        ''' </summary>
        Public ReadOnly Property C_Cos5_08Column() As DataColumn
            Get
                Return Me.dcC_Cos5_08
            End Get
        End Property
        
        Public ReadOnly Property C_Spe5_08Column() As DataColumn
            Get
                Return Me.dcC_Spe5_08
            End Get
        End Property
        
        Public ReadOnly Property C_Ded5_08Column() As DataColumn
            Get
                Return Me.dcC_Ded5_08
            End Get
        End Property
        
        Public ReadOnly Property C_Res5_08Column() As DataColumn
            Get
                Return Me.dcC_Res5_08
            End Get
        End Property
        
        Public ReadOnly Property C_Cos11_08Column() As DataColumn
            Get
                Return Me.dcC_Cos11_08
            End Get
        End Property
        
        Public ReadOnly Property C_Spe11_08Column() As DataColumn
            Get
                Return Me.dcC_Spe11_08
            End Get
        End Property
        
        Public ReadOnly Property C_Ded11_08Column() As DataColumn
            Get
                Return Me.dcC_Ded11_08
            End Get
        End Property
        
        Public ReadOnly Property C_Res11_08Column() As DataColumn
            Get
                Return Me.dcC_Res11_08
            End Get
        End Property
        
        Public ReadOnly Property C_Cos15_08Column() As DataColumn
            Get
                Return Me.dcC_Cos15_08
            End Get
        End Property
        
        Public ReadOnly Property C_Spe15_08Column() As DataColumn
            Get
                Return Me.dcC_Spe15_08
            End Get
        End Property
        
        Public ReadOnly Property C_Ded15_08Column() As DataColumn
            Get
                Return Me.dcC_Ded15_08
            End Get
        End Property
        
        Public ReadOnly Property C_Res15_08Column() As DataColumn
            Get
                Return Me.dcC_Res15_08
            End Get
        End Property
        
        Public ReadOnly Property C_Cos25_08Column() As DataColumn
            Get
                Return Me.dcC_Cos25_08
            End Get
        End Property
        
        Public ReadOnly Property C_Spe25_08Column() As DataColumn
            Get
                Return Me.dcC_Spe25_08
            End Get
        End Property
        
        Public ReadOnly Property C_Ded25_08Column() As DataColumn
            Get
                Return Me.dcC_Ded25_08
            End Get
        End Property
        
        Public ReadOnly Property C_Res25_08Column() As DataColumn
            Get
                Return Me.dcC_Res25_08
            End Get
        End Property
        
        ''' <summary>
        ''' Suffix 09 covers sixteen columns, from C_Cos5_09 to C_Res25_09, which are grid positions
        ''' 49 to 64.
        ''' </summary>
        Public ReadOnly Property C_Cos5_09Column() As DataColumn
            Get
                Return Me.dcC_Cos5_09
            End Get
        End Property
        
        Public ReadOnly Property C_Spe5_09Column() As DataColumn
            Get
                Return Me.dcC_Spe5_09
            End Get
        End Property
        
        Public ReadOnly Property C_Ded5_09Column() As DataColumn
            Get
                Return Me.dcC_Ded5_09
            End Get
        End Property
        
        Public ReadOnly Property C_Res5_09Column() As DataColumn
            Get
                Return Me.dcC_Res5_09
            End Get
        End Property
        
        Public ReadOnly Property C_Cos11_09Column() As DataColumn
            Get
                Return Me.dcC_Cos11_09
            End Get
        End Property
        
        Public ReadOnly Property C_Spe11_09Column() As DataColumn
            Get
                Return Me.dcC_Spe11_09
            End Get
        End Property
        
        Public ReadOnly Property C_Ded11_09Column() As DataColumn
            Get
                Return Me.dcC_Ded11_09
            End Get
        End Property
        
        Public ReadOnly Property C_Res11_09Column() As DataColumn
            Get
                Return Me.dcC_Res11_09
            End Get
        End Property
        
        Public ReadOnly Property C_Cos15_09Column() As DataColumn
            Get
                Return Me.dcC_Cos15_09
            End Get
        End Property
        
        Public ReadOnly Property C_Spe15_09Column() As DataColumn
            Get
                Return Me.dcC_Spe15_09
            End Get
        End Property
        
        Public ReadOnly Property C_Ded15_09Column() As DataColumn
            Get
                Return Me.dcC_Ded15_09
            End Get
        End Property
        
        Public ReadOnly Property C_Res15_09Column() As DataColumn
            Get
                Return Me.dcC_Res15_09
            End Get
        End Property
        
        Public ReadOnly Property C_Cos25_09Column() As DataColumn
            Get
                Return Me.dcC_Cos25_09
            End Get
        End Property
        
        Public ReadOnly Property C_Spe25_09Column() As DataColumn
            Get
                Return Me.dcC_Spe25_09
            End Get
        End Property
        
        Public ReadOnly Property C_Ded25_09Column() As DataColumn
            Get
                Return Me.dcC_Ded25_09
            End Get
        End Property
        
        Public ReadOnly Property C_Res25_09Column() As DataColumn
            Get
                Return Me.dcC_Res25_09
            End Get
        End Property
        
        ''' <summary>
        ''' Suffix 10 covers sixteen columns, from C_Cos5_10 to C_Res25_10, which are grid positions
        ''' 65 to 80.
        ''' </summary>
        Public ReadOnly Property C_Cos5_10Column() As DataColumn
            Get
                Return Me.dcC_Cos5_10
            End Get
        End Property
        
        Public ReadOnly Property C_Spe5_10Column() As DataColumn
            Get
                Return Me.dcC_Spe5_10
            End Get
        End Property
        
        Public ReadOnly Property C_Ded5_10Column() As DataColumn
            Get
                Return Me.dcC_Ded5_10
            End Get
        End Property
        
        Public ReadOnly Property C_Res5_10Column() As DataColumn
            Get
                Return Me.dcC_Res5_10
            End Get
        End Property
        
        Public ReadOnly Property C_Cos11_10Column() As DataColumn
            Get
                Return Me.dcC_Cos11_10
            End Get
        End Property
        
        Public ReadOnly Property C_Spe11_10Column() As DataColumn
            Get
                Return Me.dcC_Spe11_10
            End Get
        End Property
        
        Public ReadOnly Property C_Ded11_10Column() As DataColumn
            Get
                Return Me.dcC_Ded11_10
            End Get
        End Property
        
        Public ReadOnly Property C_Res11_10Column() As DataColumn
            Get
                Return Me.dcC_Res11_10
            End Get
        End Property
        
        Public ReadOnly Property C_Cos15_10Column() As DataColumn
            Get
                Return Me.dcC_Cos15_10
            End Get
        End Property
        
        Public ReadOnly Property C_Spe15_10Column() As DataColumn
            Get
                Return Me.dcC_Spe15_10
            End Get
        End Property
        
        Public ReadOnly Property C_Ded15_10Column() As DataColumn
            Get
                Return Me.dcC_Ded15_10
            End Get
        End Property
        
        Public ReadOnly Property C_Res15_10Column() As DataColumn
            Get
                Return Me.dcC_Res15_10
            End Get
        End Property
        
        Public ReadOnly Property C_Cos25_10Column() As DataColumn
            Get
                Return Me.dcC_Cos25_10
            End Get
        End Property
        
        Public ReadOnly Property C_Spe25_10Column() As DataColumn
            Get
                Return Me.dcC_Spe25_10
            End Get
        End Property
        
        Public ReadOnly Property C_Ded25_10Column() As DataColumn
            Get
                Return Me.dcC_Ded25_10
            End Get
        End Property
        
        Public ReadOnly Property C_Res25_10Column() As DataColumn
            Get
                Return Me.dcC_Res25_10
            End Get
        End Property
        
        ''' <summary>
        ''' Suffix 11 is the last in the grid. C_Res25_11 is its 96th column: 6 suffixes × 16 = 96.
        ''' </summary>
        Public ReadOnly Property C_Cos5_11Column() As DataColumn
            Get
                Return Me.dcC_Cos5_11
            End Get
        End Property
        
        Public ReadOnly Property C_Spe5_11Column() As DataColumn
            Get
                Return Me.dcC_Spe5_11
            End Get
        End Property
        
        Public ReadOnly Property C_Ded5_11Column() As DataColumn
            Get
                Return Me.dcC_Ded5_11
            End Get
        End Property
        
        Public ReadOnly Property C_Res5_11Column() As DataColumn
            Get
                Return Me.dcC_Res5_11
            End Get
        End Property
        
        Public ReadOnly Property C_Cos11_11Column() As DataColumn
            Get
                Return Me.dcC_Cos11_11
            End Get
        End Property
        
        Public ReadOnly Property C_Spe11_11Column() As DataColumn
            Get
                Return Me.dcC_Spe11_11
            End Get
        End Property
        
        Public ReadOnly Property C_Ded11_11Column() As DataColumn
            Get
                Return Me.dcC_Ded11_11
            End Get
        End Property
        
        Public ReadOnly Property C_Res11_11Column() As DataColumn
            Get
                Return Me.dcC_Res11_11
            End Get
        End Property
        
        Public ReadOnly Property C_Cos15_11Column() As DataColumn
            Get
                Return Me.dcC_Cos15_11
            End Get
        End Property
        
        Public ReadOnly Property C_Spe15_11Column() As DataColumn
            Get
                Return Me.dcC_Spe15_11
            End Get
        End Property
        
        Public ReadOnly Property C_Ded15_11Column() As DataColumn
            Get
                Return Me.dcC_Ded15_11
            End Get
        End Property
        
        Public ReadOnly Property C_Res15_11Column() As DataColumn
            Get
                Return Me.dcC_Res15_11
            End Get
        End Property
        
        Public ReadOnly Property C_Cos25_11Column() As DataColumn
            Get
                Return Me.dcC_Cos25_11
            End Get
        End Property
        
        Public ReadOnly Property C_Spe25_11Column() As DataColumn
            Get
                Return Me.dcC_Spe25_11
            End Get
        End Property
        
        Public ReadOnly Property C_Ded25_11Column() As DataColumn
            Get
                Return Me.dcC_Ded25_11
            End Get
        End Property
        
        Public ReadOnly Property C_Res25_11Column() As DataColumn
            Get
                ' Final column of the grid. The accessors that follow switch to the 07-to-12
                ' Calc_C_ series.
                Return Me.dcC_Res25_11
            End Get
        End Property
        
        ''' <summary>
        ''' Calc_C_07 to Calc_C_12 are grouped here, six columns in all. In blocks A, B and D, by
        ''' contrast, each Calc_X_NN accessor sits directly before its own row. In block C the C_NN_
        ''' rows come after the C_Plus_ series.
        ''' </summary>
        Public ReadOnly Property Calc_C_07Column() As DataColumn
            Get
                Return Me.dcCalc_C_07
            End Get
        End Property
        
        Public ReadOnly Property Calc_C_08Column() As DataColumn
            Get
                Return Me.dcCalc_C_08
            End Get
        End Property
        
        Public ReadOnly Property Calc_C_09Column() As DataColumn
            Get
                Return Me.dcCalc_C_09
            End Get
        End Property
        
        Public ReadOnly Property Calc_C_10Column() As DataColumn
            Get
                Return Me.dcCalc_C_10
            End Get
        End Property
        
        Public ReadOnly Property Calc_C_11Column() As DataColumn
            Get
                Return Me.dcCalc_C_11
            End Get
        End Property
        
        ''' <summary>
        ''' Calc_C_12 has a suffix beyond the 07-to-11 range that blocks A, B and D use. Its row is
        ''' C_12_12 to C_12_16 further down.
        ''' </summary>
        Public ReadOnly Property Calc_C_12Column() As DataColumn
            Get
                Return Me.dcCalc_C_12
            End Get
        End Property
        
        ''' <summary>
        ''' C_Plus_ runs from 11 to 16, six columns. That is one more than the Plus series of A and
        ''' B, matching the extra Calc_C_12 suffix.
        ''' </summary>
        Public ReadOnly Property C_Plus_11Column() As DataColumn
            Get
                Return Me.dcC_Plus_11
            End Get
        End Property
        
        Public ReadOnly Property C_Plus_12Column() As DataColumn
            Get
                Return Me.dcC_Plus_12
            End Get
        End Property
        
        Public ReadOnly Property C_Plus_13Column() As DataColumn
            Get
                Return Me.dcC_Plus_13
            End Get
        End Property
        
        Public ReadOnly Property C_Plus_14Column() As DataColumn
            Get
                Return Me.dcC_Plus_14
            End Get
        End Property
        
        Public ReadOnly Property C_Plus_15Column() As DataColumn
            Get
                Return Me.dcC_Plus_15
            End Get
        End Property
        
        Public ReadOnly Property C_Plus_16Column() As DataColumn
            Get
                Return Me.dcC_Plus_16
            End Get
        End Property
        
        ''' <summary>
        ''' For NN from 07 to 11, the block C rows follow the same rule as A and B: the second index
        ''' runs from 11 to NN + 4. This gives C_07_11, then C_08_11 and C_08_12, up to C_11_11 to
        ''' C_11_15, which is 15 columns before the suffix-12 row.
        ''' </summary>
        Public ReadOnly Property C_07_11Column() As DataColumn
            Get
                Return Me.dcC_07_11
            End Get
        End Property
        
        Public ReadOnly Property C_08_11Column() As DataColumn
            Get
                Return Me.dcC_08_11
            End Get
        End Property
        
        Public ReadOnly Property C_08_12Column() As DataColumn
            Get
                Return Me.dcC_08_12
            End Get
        End Property
        
        Public ReadOnly Property C_09_11Column() As DataColumn
            Get
                Return Me.dcC_09_11
            End Get
        End Property
        
        Public ReadOnly Property C_09_12Column() As DataColumn
            Get
                Return Me.dcC_09_12
            End Get
        End Property
        
        Public ReadOnly Property C_09_13Column() As DataColumn
            Get
                Return Me.dcC_09_13
            End Get
        End Property
        
        Public ReadOnly Property C_10_11Column() As DataColumn
            Get
                Return Me.dcC_10_11
            End Get
        End Property
        
        Public ReadOnly Property C_10_12Column() As DataColumn
            Get
                Return Me.dcC_10_12
            End Get
        End Property
        
        Public ReadOnly Property C_10_13Column() As DataColumn
            Get
                Return Me.dcC_10_13
            End Get
        End Property
        
        Public ReadOnly Property C_10_14Column() As DataColumn
            Get
                Return Me.dcC_10_14
            End Get
        End Property
        
        ''' <summary>
        ''' Row 11 has five columns, C_11_11 to C_11_15, the same as row 11 in blocks A and B.
        ''' </summary>
        Public ReadOnly Property C_11_11Column() As DataColumn
            Get
                Return Me.dcC_11_11
            End Get
        End Property
        
        Public ReadOnly Property C_11_12Column() As DataColumn
            Get
                Return Me.dcC_11_12
            End Get
        End Property
        
        Public ReadOnly Property C_11_13Column() As DataColumn
            Get
                Return Me.dcC_11_13
            End Get
        End Property
        
        Public ReadOnly Property C_11_14Column() As DataColumn
            Get
                Return Me.dcC_11_14
            End Get
        End Property
        
        Public ReadOnly Property C_11_15Column() As DataColumn
            Get
                Return Me.dcC_11_15
            End Get
        End Property
        
        ''' <summary>
        ''' The suffix-12 row does not start at 11. It runs from C_12_12 to C_12_16: five columns
        ''' whose upper end is 12 + 4 = 16, like the other rows, but whose lower end equals NN. A
        ''' loop that takes k from 11 to NN + 4 for every row would look for a C_12_11 accessor,
        ''' which is not among these.
        ''' </summary>
        Public ReadOnly Property C_12_12Column() As DataColumn
            Get
                Return Me.dcC_12_12
            End Get
        End Property
        
        Public ReadOnly Property C_12_13Column() As DataColumn
            Get
                Return Me.dcC_12_13
            End Get
        End Property
        
        Public ReadOnly Property C_12_14Column() As DataColumn
            Get
                Return Me.dcC_12_14
            End Get
        End Property
        
        Public ReadOnly Property C_12_15Column() As DataColumn
            Get
                Return Me.dcC_12_15
            End Get
        End Property
        
        Public ReadOnly Property C_12_16Column() As DataColumn
            Get
                Return Me.dcC_12_16
            End Get
        End Property
        
        ''' <summary>
        ''' C_Tot_ spans 11 to 16. For k = 16, only C_12_16 among the rows carries that second
        ''' index. For k = 11, rows 07 to 11 carry it but row 12 does not.
        ''' </summary>
        Public ReadOnly Property C_Tot_11Column() As DataColumn
            Get
                Return Me.dcC_Tot_11
            End Get
        End Property
        
        Public ReadOnly Property C_Tot_12Column() As DataColumn
            Get
                Return Me.dcC_Tot_12
            End Get
        End Property
        
        Public ReadOnly Property C_Tot_13Column() As DataColumn
            Get
                Return Me.dcC_Tot_13
            End Get
        End Property
        
        Public ReadOnly Property C_Tot_14Column() As DataColumn
            Get
                Return Me.dcC_Tot_14
            End Get
        End Property
        
        Public ReadOnly Property C_Tot_15Column() As DataColumn
            Get
                Return Me.dcC_Tot_15
            End Get
        End Property
        
        Public ReadOnly Property C_Tot_16Column() As DataColumn
            Get
                Return Me.dcC_Tot_16
            End Get
        End Property
        
        ''' <summary>
        ''' C_Annota1 and C_Annota2 close block C. They are unsuffixed, like the Annota pairs of A
        ''' and B.
        ''' </summary>
        Public ReadOnly Property C_Annota1Column() As DataColumn
            Get
                Return Me.dcC_Annota1
            End Get
        End Property
        
        Public ReadOnly Property C_Annota2Column() As DataColumn
            Get
                Return Me.dcC_Annota2
            End Get
        End Property
        
        ''' <summary>
        ''' Opens block D, which is laid out like block A with two differences. Its opening series
        ''' interleaves D_Imp_NN and D_Cod_NN for each suffix from 07 to 11, instead of having
        ''' separate Calc and Imp runs. Its totals consist of D_Tot_11 alone, and no Annota columns
        ''' appear in this block.
        ''' </summary>
        Public ReadOnly Property Calc_DColumn() As DataColumn
            Get
                Return Me.dcCalc_D
            End Get
        End Property
        
        ''' <summary>
        ''' D_Imp_ and D_Cod_ alternate, one pair per suffix from 07 to 11, ten accessors in all.
        ''' Each D_Cod_NN comes right after the D_Imp_NN with the same suffix.
        ''' </summary>
        Public ReadOnly Property D_Imp_07Column() As DataColumn
            Get
                Return Me.dcD_Imp_07
            End Get
        End Property
        
        Public ReadOnly Property D_Cod_07Column() As DataColumn
            Get
                Return Me.dcD_Cod_07
            End Get
        End Property
        
        Public ReadOnly Property D_Imp_08Column() As DataColumn
            Get
                Return Me.dcD_Imp_08
            End Get
        End Property
        
        Public ReadOnly Property D_Cod_08Column() As DataColumn
            Get
                Return Me.dcD_Cod_08
            End Get
        End Property
        
        Public ReadOnly Property D_Imp_09Column() As DataColumn
            Get
                Return Me.dcD_Imp_09
            End Get
        End Property
        
        Public ReadOnly Property D_Cod_09Column() As DataColumn
            Get
                Return Me.dcD_Cod_09
            End Get
        End Property
        
        Public ReadOnly Property D_Imp_10Column() As DataColumn
            Get
                Return Me.dcD_Imp_10
            End Get
        End Property
        
        Public ReadOnly Property D_Cod_10Column() As DataColumn
            Get
                Return Me.dcD_Cod_10
            End Get
        End Property
        
        Public ReadOnly Property D_Imp_11Column() As DataColumn
            Get
                Return Me.dcD_Imp_11
            End Get
        End Property
        
        Public ReadOnly Property D_Cod_11Column() As DataColumn
            Get
                Return Me.dcD_Cod_11
            End Get
        End Property
        
        ''' <summary>
        ''' D_Plus_ runs from 11 to 15, five columns, the same range as A_Plus_ and B_Plus_.
        ''' </summary>
        Public ReadOnly Property D_Plus_11Column() As DataColumn
            Get
                Return Me.dcD_Plus_11
            End Get
        End Property
        
        Public ReadOnly Property D_Plus_12Column() As DataColumn
            Get
                Return Me.dcD_Plus_12
            End Get
        End Property
        
        Public ReadOnly Property D_Plus_13Column() As DataColumn
            Get
                Return Me.dcD_Plus_13
            End Get
        End Property
        
        Public ReadOnly Property D_Plus_14Column() As DataColumn
            Get
                Return Me.dcD_Plus_14
            End Get
        End Property
        
        Public ReadOnly Property D_Plus_15Column() As DataColumn
            Get
                Return Me.dcD_Plus_15
            End Get
        End Property
        
        ''' <summary>
        ''' As in block A, Calc_D_07 precedes the one-column row D_07_11. Row NN of block D has NN -
        ''' 6 columns, with the second index running from 11 to NN + 4.
        ''' </summary>
        Public ReadOnly Property Calc_D_07Column() As DataColumn
            Get
                Return Me.dcCalc_D_07
            End Get
        End Property
        
        Public ReadOnly Property D_07_11Column() As DataColumn
            Get
                Return Me.dcD_07_11
            End Get
        End Property
        
        Public ReadOnly Property Calc_D_08Column() As DataColumn
            Get
                Return Me.dcCalc_D_08
            End Get
        End Property
        
        Public ReadOnly Property D_08_11Column() As DataColumn
            Get
                Return Me.dcD_08_11
            End Get
        End Property
        
        Public ReadOnly Property D_08_12Column() As DataColumn
            Get
                Return Me.dcD_08_12
            End Get
        End Property
        
        ''' <summary>
        ''' For NN = 09 the row is D_09_11 to D_09_13, three columns.
        ''' </summary>
        Public ReadOnly Property Calc_D_09Column() As DataColumn
            Get
                Return Me.dcCalc_D_09
            End Get
        End Property
        
        Public ReadOnly Property D_09_11Column() As DataColumn
            Get
                Return Me.dcD_09_11
            End Get
        End Property
        
        Public ReadOnly Property D_09_12Column() As DataColumn
            Get
                Return Me.dcD_09_12
            End Get
        End Property
        
        Public ReadOnly Property D_09_13Column() As DataColumn
            Get
                Return Me.dcD_09_13
            End Get
        End Property
        
        ''' <summary>
        ''' For NN = 10 the row is D_10_11 to D_10_14, four columns.
        ''' </summary>
        Public ReadOnly Property Calc_D_10Column() As DataColumn
            Get
                Return Me.dcCalc_D_10
            End Get
        End Property
        
        Public ReadOnly Property D_10_11Column() As DataColumn
            Get
                Return Me.dcD_10_11
            End Get
        End Property
        
        Public ReadOnly Property D_10_12Column() As DataColumn
            Get
                Return Me.dcD_10_12
            End Get
        End Property
        
        Public ReadOnly Property D_10_13Column() As DataColumn
            Get
                Return Me.dcD_10_13
            End Get
        End Property
        
        Public ReadOnly Property D_10_14Column() As DataColumn
            Get
                Return Me.dcD_10_14
            End Get
        End Property
        
        ''' <summary>
        ''' For NN = 11 the row is D_11_11 to D_11_15, five columns. The D rows total 15 columns, as
        ''' in blocks A and B.
        ''' </summary>
        Public ReadOnly Property Calc_D_11Column() As DataColumn
            Get
                Return Me.dcCalc_D_11
            End Get
        End Property
        
        Public ReadOnly Property D_11_11Column() As DataColumn
            Get
                Return Me.dcD_11_11
            End Get
        End Property
        
        Public ReadOnly Property D_11_12Column() As DataColumn
            Get
                Return Me.dcD_11_12
            End Get
        End Property
        
        Public ReadOnly Property D_11_13Column() As DataColumn
            Get
                Return Me.dcD_11_13
            End Get
        End Property
        
        Public ReadOnly Property D_11_14Column() As DataColumn
            Get
                Return Me.dcD_11_14
            End Get
        End Property
        
        Public ReadOnly Property D_11_15Column() As DataColumn
            Get
                Return Me.dcD_11_15
            End Get
        End Property
        
        ''' <summary>
        ''' The only D_Tot_ accessor here, and the last accessor of the table. Among the D rows,
        ''' second index 11 appears in D_07_11, D_08_11, D_09_11, D_10_11 and D_11_11.
        ''' </summary>
        Public ReadOnly Property D_Tot_11Column() As DataColumn
            Get
                ' Returns the field unchanged, like every other getter. It yields Nothing if the
                ' field has not been assigned.
                Return Me.dcD_Tot_11
            End Get
        End Property
        
    End Class
    
End Class
