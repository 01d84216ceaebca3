' Builds the in-memory schema of the _740_155 table. InitClass creates every column, stores it in
' its dc field, gives each column a String, Short, Decimal or Integer type and caps the strings'
' length, then adds it to the table's column collection in a fixed order that sets its ordinal.
' Three string columns carry a PK extended property. The last step joins them with Sys_NumArc and
' the auto-numbered Sys_Identity into one unique primary-key constraint, so every column must
' exist before that step. Adding a column name that is already present throws, so the method can
' run only once per table instance.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_155
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _740_155DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase

        ''' <summary>
        ''' InitClass takes no arguments and returns nothing. Its only effects are on this table's
        ''' Columns and Constraints collections and on the dc fields it assigns, so after it
        ''' finishes each field refers to the column object that is actually in the table. A second
        ''' call on the same instance fails at the first Add, because a column named FLAG is already
        ''' present. That raises a DuplicateNameException after dcFLAG has been reassigned to a new
        ''' column that never joined the table, and before any later field is touched.
        ''' </summary>
        Private Sub InitClass()
            ' Each column is built with a null expression and MappingType.Element. That makes it a
            ' plain stored column: its value must be written by the caller rather than computed by
            ' the table, and when the data set is written as XML each non-null value appears as a
            ' child element of its row. The same four-argument form is used for every column in
            ' the method, and only the name and the type change.
            dcFLAG = New System.Data.DataColumn("FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
            ' MaxLength acts only on string columns. A value longer than one character, such as
            ' "AB", is rejected with an ArgumentException when it is assigned to the row, while a
            ' single character or a null is accepted. Columns given no MaxLength, such as all the
            ' Short and Decimal ones further down, keep the default of -1, which means no length
            ' check at all.
            dcFLAG.MaxLength = 1
            ' Adding through MyBase.Columns puts the column into this table's own collection and
            ' fixes its ordinal by position: FLAG is added first and gets ordinal 0, DatVar gets
            ' 1, OraVar 2, and so on. Any code that reads ItemArray or indexes columns by number
            ' depends on this order. Inserting, removing or moving a column shifts the ordinal of
            ' every column after it.
            MyBase.Columns.Add(dcFLAG)

            ' DatVar is typed as String, so the table checks only its length, six characters. Any
            ' six-character text is accepted without format checking, while a seven-character
            ' value throws on assignment.
            dcDatVar = New System.Data.DataColumn("DatVar", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDatVar.MaxLength = 6
            MyBase.Columns.Add(dcDatVar)

            ' OraVar follows the same rule with a four-character cap: "1234" fits and "12345" is
            ' rejected. Because the column is a string, sorts and comparisons on it in a DataView
            ' or Select are text comparisons, not numeric ones, so "900" sorts after "1000".
            dcOraVar = New System.Data.DataColumn("OraVar", GetType(String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            MyBase.Columns.Add(dcOraVar)

            ' FlagEdit has the same shape as FLAG, a one-character string with no other rule.
            ' Nothing in this method links the values of the two columns.
            dcFlagEdit = New System.Data.DataColumn("FlagEdit", GetType(String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(dcFlagEdit)

            ' ChiavePadreDic is the first of the three string columns marked as key parts. Its
            ' four-character cap is checked when a value is assigned, before any uniqueness check
            ' runs when the row is added, so an over-long value fails even if the key combination
            ' would have been unique.
            dcChiavePadreDic = New System.Data.DataColumn("ChiavePadreDic", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreDic.MaxLength = 4
            ' The PK entry goes into the column's ExtendedProperties, a plain key/value collection
            ' that the DataTable itself does not act on. Marking the column there does not by
            ' itself make it part of any key; only the constraint added at the end of the method
            ' does that. The property travels with the column's schema when that schema is written
            ' out as XML.
            dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreDic)

            ' ChiavePadreCustom is capped at three characters, against four for ChiavePadreDic, so
            ' a value such as "ABCD" that fits ChiavePadreDic is rejected here on assignment.
            dcChiavePadreCustom = New System.Data.DataColumn("ChiavePadreCustom", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreCustom.MaxLength = 3
            ' The PK marker is attached before the column is added to the table, so the column
            ' enters the collection already carrying it. The constraint at the end is built from
            ' the column objects themselves and does not read the marker.
            dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreCustom)

            ' ChiaveCustom is the third and last column that carries the PK marker. The marker
            ' sits on these three columns only, while the primary key set at the end of the method
            ' spans five columns, adding Sys_NumArc and Sys_Identity. As a result, the columns
            ' found by looking for the marker and the columns in Table.PrimaryKey are different
            ' sets.
            dcChiaveCustom = New System.Data.DataColumn("ChiaveCustom", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveCustom)

            ' TipoIns is the first Short column. Short is a 16-bit signed integer, so stored
            ' values range from -32768 to 32767, and an assignment outside that range, such as
            ' 40000, cannot be converted and throws instead of being truncated. No default value
            ' is set, so a new row leaves the column DBNull until something writes it.
            dcTipoIns = New System.Data.DataColumn("TipoIns", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTipoIns)

            ' From here the columns fall into lettered sections (A, B, C, D, E, F, G and I). Each
            ' section opens with a Short column named Calc plus the letter and closes with two
            ' sixty-character annotation strings. Calc_A sits at ordinal 8, right after the eight
            ' columns above. Section A, like B, G and I, holds five Short and five Decimal columns
            ' suffixed 07 to 11, five Decimal Plus columns suffixed 11 to 15, a stepped grid, five
            ' Tot columns and the two annotations, 43 columns in all.
            dcCalc_A = New System.Data.DataColumn("Calc_A", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCalc_A)

            ' The A_Calc columns are Short like Calc_A. None of them has a relation, expression or
            ' constraint here, so the table does not tie A_Calc_07 to A_Imp_07 or to Calc_A_07 in
            ' any way. Any agreement between these values has to come from the code that writes
            ' the rows.
            dcA_Calc_07 = New System.Data.DataColumn("A_Calc_07", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcA_Calc_07)

            dcA_Calc_08 = New System.Data.DataColumn("A_Calc_08", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcA_Calc_08)

            dcA_Calc_09 = New System.Data.DataColumn("A_Calc_09", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcA_Calc_09)

            dcA_Calc_10 = New System.Data.DataColumn("A_Calc_10", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcA_Calc_10)

            dcA_Calc_11 = New System.Data.DataColumn("A_Calc_11", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcA_Calc_11)

            ' The A_Imp columns use Decimal, which holds exact base-ten values up to 28 or 29
            ' significant digits, so 0.1 plus 0.2 stays exactly 0.3 instead of picking up binary
            ' rounding error. The column sets no scale, so the table keeps whatever number of
            ' decimal places is assigned.
            dcA_Imp_07 = New System.Data.DataColumn("A_Imp_07", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcA_Imp_07)

            dcA_Imp_08 = New System.Data.DataColumn("A_Imp_08", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcA_Imp_08)

            dcA_Imp_09 = New System.Data.DataColumn("A_Imp_09", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcA_Imp_09)

            dcA_Imp_10 = New System.Data.DataColumn("A_Imp_10", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcA_Imp_10)

            dcA_Imp_11 = New System.Data.DataColumn("A_Imp_11", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcA_Imp_11)

            ' A_Plus runs from suffix 11 to 15 while A_Imp runs from 07 to 11. The two suffix
            ' ranges share only 11, and nothing in the schema pairs a Plus column with an Imp
            ' column.
            dcA_Plus_11 = New System.Data.DataColumn("A_Plus_11", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcA_Plus_11)

            dcA_Plus_12 = New System.Data.DataColumn("A_Plus_12", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcA_Plus_12)

            dcA_Plus_13 = New System.Data.DataColumn("A_Plus_13", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcA_Plus_13)

            dcA_Plus_14 = New System.Data.DataColumn("A_Plus_14", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcA_Plus_14)

            dcA_Plus_15 = New System.Data.DataColumn("A_Plus_15", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcA_Plus_15)

            ' The stepped grid begins here. Each Calc_A_NN Short is followed by the Decimal
            ' columns A_NN_11 up to A_NN_(11 + NN − 7). Row 07 has only A_07_11; for row 10 the
            ' bound is 11 + 3 = 14, giving A_10_11 to A_10_14. Across rows 07 to 11 this adds 1 +
            ' 2 + 3 + 4 + 5 = 15 Decimal cells. Calc_A_07 lands at ordinal 24: 8 for Calc_A, plus
            ' 1, plus the five Calc, five Imp and five Plus columns.
            dcCalc_A_07 = New System.Data.DataColumn("Calc_A_07", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCalc_A_07)

            ' A_07_11 is the single cell of grid row 07. Headers and cells are added in
            ' interleaved order, so each cell's ordinal depends on how many cells the earlier rows
            ' have. Adding one more cell to row 07 would shift every ordinal from Calc_A_08 onward
            ' by one.
            dcA_07_11 = New System.Data.DataColumn("A_07_11", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcA_07_11)

            ' Row 08 of the grid has two cells, A_08_11 and A_08_12, which matches the upper
            ' suffix 11 + 8 − 7 = 12.
            dcCalc_A_08 = New System.Data.DataColumn("Calc_A_08", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCalc_A_08)

            dcA_08_11 = New System.Data.DataColumn("A_08_11", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcA_08_11)

            dcA_08_12 = New System.Data.DataColumn("A_08_12", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcA_08_12)

            dcCalc_A_09 = New System.Data.DataColumn("Calc_A_09", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCalc_A_09)

            dcA_09_11 = New System.Data.DataColumn("A_09_11", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcA_09_11)

            dcA_09_12 = New System.Data.DataColumn("A_09_12", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcA_09_12)

            dcA_09_13 = New System.Data.DataColumn("A_09_13", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcA_09_13)

            ' Row 10 has four cells, suffixes 11 to 14, with its Calc_A_10 header directly before
            ' them. The header-then-cells order holds for every row of section A's grid.
            dcCalc_A_10 = New System.Data.DataColumn("Calc_A_10", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCalc_A_10)

            dcA_10_11 = New System.Data.DataColumn("A_10_11", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcA_10_11)

            dcA_10_12 = New System.Data.DataColumn("A_10_12", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcA_10_12)

            dcA_10_13 = New System.Data.DataColumn("A_10_13", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcA_10_13)

            dcA_10_14 = New System.Data.DataColumn("A_10_14", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcA_10_14)

            ' Row 11 is the widest row of section A's grid, with five cells suffixed 11 to 15. The
            ' grid therefore ends at suffix 15, the same upper suffix as the Plus and Tot columns.
            dcCalc_A_11 = New System.Data.DataColumn("Calc_A_11", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCalc_A_11)

            dcA_11_11 = New System.Data.DataColumn("A_11_11", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcA_11_11)

            dcA_11_12 = New System.Data.DataColumn("A_11_12", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcA_11_12)

            dcA_11_13 = New System.Data.DataColumn("A_11_13", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcA_11_13)

            dcA_11_14 = New System.Data.DataColumn("A_11_14", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcA_11_14)

            dcA_11_15 = New System.Data.DataColumn("A_11_15", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcA_11_15)

            ' The A_Tot columns are ordinary stored Decimal columns with a null expression, so the
            ' table does not add up any grid row or column into them. Whatever total they hold is
            ' exactly what was assigned. For example, after A_09_12 is edited, A_Tot_12 keeps its
            ' old value until code writes a new one.
            dcA_Tot_11 = New System.Data.DataColumn("A_Tot_11", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcA_Tot_11)

            dcA_Tot_12 = New System.Data.DataColumn("A_Tot_12", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcA_Tot_12)

            dcA_Tot_13 = New System.Data.DataColumn("A_Tot_13", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcA_Tot_13)

            dcA_Tot_14 = New System.Data.DataColumn("A_Tot_14", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcA_Tot_14)

            dcA_Tot_15 = New System.Data.DataColumn("A_Tot_15", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcA_Tot_15)

            ' The annotation strings are capped at sixty characters. A sixty-one-character note
            ' throws on assignment rather than being cut short, so longer text must be shortened
            ' before it is written. Every section repeats this pair with the same cap.
            dcA_Annota1 = New System.Data.DataColumn("A_Annota1", GetType(String), Nothing, System.Data.MappingType.Element)
            dcA_Annota1.MaxLength = 60
            MyBase.Columns.Add(dcA_Annota1)

            dcA_Annota2 = New System.Data.DataColumn("A_Annota2", GetType(String), Nothing, System.Data.MappingType.Element)
            dcA_Annota2.MaxLength = 60
            MyBase.Columns.Add(dcA_Annota2)

            ' Section B repeats section A column for column with the letter B, so it has the same
            ' 43-column layout, the same grid rule and the same relative order. It starts at
            ' ordinal 51, exactly 43 after Calc_A. A change to the layout of one of these sections
            ' has to be written separately in the other.
            dcCalc_B = New System.Data.DataColumn("Calc_B", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCalc_B)

            dcB_Calc_07 = New System.Data.DataColumn("B_Calc_07", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcB_Calc_07)

            dcB_Calc_08 = New System.Data.DataColumn("B_Calc_08", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcB_Calc_08)

            dcB_Calc_09 = New System.Data.DataColumn("B_Calc_09", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcB_Calc_09)

            dcB_Calc_10 = New System.Data.DataColumn("B_Calc_10", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcB_Calc_10)

            dcB_Calc_11 = New System.Data.DataColumn("B_Calc_11", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcB_Calc_11)

            dcB_Imp_07 = New System.Data.DataColumn("B_Imp_07", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcB_Imp_07)

            dcB_Imp_08 = New System.Data.DataColumn("B_Imp_08", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcB_Imp_08)

            dcB_Imp_09 = New System.Data.DataColumn("B_Imp_09", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcB_Imp_09)

            dcB_Imp_10 = New System.Data.DataColumn("B_Imp_10", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcB_Imp_10)

            dcB_Imp_11 = New System.Data.DataColumn("B_Imp_11", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcB_Imp_11)

            dcB_Plus_11 = New System.Data.DataColumn("B_Plus_11", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcB_Plus_11)

            dcB_Plus_12 = New System.Data.DataColumn("B_Plus_12", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcB_Plus_12)

            dcB_Plus_13 = New System.Data.DataColumn("B_Plus_13", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcB_Plus_13)

            dcB_Plus_14 = New System.Data.DataColumn("B_Plus_14", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcB_Plus_14)

            dcB_Plus_15 = New System.Data.DataColumn("B_Plus_15", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcB_Plus_15)

            ' Section B's grid starts here. Calc_B_07 sits at ordinal 67, exactly 43 after
            ' Calc_A_07 at 24, and every later B column keeps that same offset from its A
            ' counterpart.
            dcCalc_B_07 = New System.Data.DataColumn("Calc_B_07", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCalc_B_07)

            dcB_07_11 = New System.Data.DataColumn("B_07_11", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcB_07_11)

            dcCalc_B_08 = New System.Data.DataColumn("Calc_B_08", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCalc_B_08)

            dcB_08_11 = New System.Data.DataColumn("B_08_11", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcB_08_11)

            dcB_08_12 = New System.Data.DataColumn("B_08_12", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcB_08_12)

            dcCalc_B_09 = New System.Data.DataColumn("Calc_B_09", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCalc_B_09)

            dcB_09_11 = New System.Data.DataColumn("B_09_11", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcB_09_11)

            dcB_09_12 = New System.Data.DataColumn("B_09_12", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcB_09_12)

            dcB_09_13 = New System.Data.DataColumn("B_09_13", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcB_09_13)

            dcCalc_B_10 = New System.Data.DataColumn("Calc_B_10", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCalc_B_10)

            dcB_10_11 = New System.Data.DataColumn("B_10_11", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcB_10_11)

            dcB_10_12 = New System.Data.DataColumn("B_10_12", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcB_10_12)

            dcB_10_13 = New System.Data.DataColumn("B_10_13", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcB_10_13)

            dcB_10_14 = New System.Data.DataColumn("B_10_14", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcB_10_14)

            dcCalc_B_11 = New System.Data.DataColumn("Calc_B_11", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCalc_B_11)

            dcB_11_11 = New System.Data.DataColumn("B_11_11", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcB_11_11)

            dcB_11_12 = New System.Data.DataColumn("B_11_12", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcB_11_12)

            dcB_11_13 = New System.Data.DataColumn("B_11_13", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcB_11_13)

            dcB_11_14 = New System.Data.DataColumn("B_11_14", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcB_11_14)

            dcB_11_15 = New System.Data.DataColumn("B_11_15", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcB_11_15)

            ' The B_Tot columns, like A_Tot, are stored values with no expression, so they do not
            ' follow changes to the B grid cells on their own.
            dcB_Tot_11 = New System.Data.DataColumn("B_Tot_11", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcB_Tot_11)

            dcB_Tot_12 = New System.Data.DataColumn("B_Tot_12", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcB_Tot_12)

            dcB_Tot_13 = New System.Data.DataColumn("B_Tot_13", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcB_Tot_13)

            dcB_Tot_14 = New System.Data.DataColumn("B_Tot_14", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcB_Tot_14)

            dcB_Tot_15 = New System.Data.DataColumn("B_Tot_15", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcB_Tot_15)

            dcB_Annota1 = New System.Data.DataColumn("B_Annota1", GetType(String), Nothing, System.Data.MappingType.Element)
            dcB_Annota1.MaxLength = 60
            MyBase.Columns.Add(dcB_Annota1)

            dcB_Annota2 = New System.Data.DataColumn("B_Annota2", GetType(String), Nothing, System.Data.MappingType.Element)
            dcB_Annota2.MaxLength = 60
            MyBase.Columns.Add(dcB_Annota2)

            ' Section C starts with Calc_C at ordinal 94 and differs from A and B. Its first
            ' suffixes begin at 06, its headers run to 12, and its grid, Plus and Tot columns
            ' extend to suffix 16. The layout is 1 header, 12 Short GG columns, 96 Decimal
            ' columns, 6 Calc_C headers, 6 Plus columns, 20 grid cells, 6 Tot columns and 2
            ' annotations, 149 columns in all.
            dcCalc_C = New System.Data.DataColumn("Calc_C", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCalc_C)

            ' The GG columns come in pairs, GGPeriodo then GGAnnoSol, for each suffix from 06 to
            ' 11. Six suffixes times two gives the twelve Short columns added before the first
            ' Decimal column of the section.
            dcC_GGPeriodo_06 = New System.Data.DataColumn("C_GGPeriodo_06", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC_GGPeriodo_06)

            dcC_GGAnnoSol_06 = New System.Data.DataColumn("C_GGAnnoSol_06", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC_GGAnnoSol_06)

            dcC_GGPeriodo_07 = New System.Data.DataColumn("C_GGPeriodo_07", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC_GGPeriodo_07)

            dcC_GGAnnoSol_07 = New System.Data.DataColumn("C_GGAnnoSol_07", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC_GGAnnoSol_07)

            dcC_GGPeriodo_08 = New System.Data.DataColumn("C_GGPeriodo_08", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC_GGPeriodo_08)

            dcC_GGAnnoSol_08 = New System.Data.DataColumn("C_GGAnnoSol_08", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC_GGAnnoSol_08)

            dcC_GGPeriodo_09 = New System.Data.DataColumn("C_GGPeriodo_09", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC_GGPeriodo_09)

            dcC_GGAnnoSol_09 = New System.Data.DataColumn("C_GGAnnoSol_09", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC_GGAnnoSol_09)

            dcC_GGPeriodo_10 = New System.Data.DataColumn("C_GGPeriodo_10", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC_GGPeriodo_10)

            dcC_GGAnnoSol_10 = New System.Data.DataColumn("C_GGAnnoSol_10", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC_GGAnnoSol_10)

            dcC_GGPeriodo_11 = New System.Data.DataColumn("C_GGPeriodo_11", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC_GGPeriodo_11)

            dcC_GGAnnoSol_11 = New System.Data.DataColumn("C_GGAnnoSol_11", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC_GGAnnoSol_11)

            ' The Decimal block that follows is a nested pattern. For each suffix from 06 to 11,
            ' and within it for each of the numbers 5, 11, 15 and 25, the four columns Cos, Spe,
            ' Ded and Res are added in that order. That gives 6 × 4 × 4 = 96 columns. For example,
            ' C_Res15_08 is the fourth column of the third group under suffix 08.
            dcC_Cos5_06 = New System.Data.DataColumn("C_Cos5_06", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC_Cos5_06)

            dcC_Spe5_06 = New System.Data.DataColumn("C_Spe5_06", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC_Spe5_06)

            dcC_Ded5_06 = New System.Data.DataColumn("C_Ded5_06", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC_Ded5_06)

            ' C_Res5_06 is stored like the others, with no expression, so the table does not
            ' derive it from C_Cos5_06, C_Spe5_06 or C_Ded5_06. Each of the four values is
            ' independent within the row.
            dcC_Res5_06 = New System.Data.DataColumn("C_Res5_06", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC_Res5_06)

            dcC_Cos11_06 = New System.Data.DataColumn("C_Cos11_06", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC_Cos11_06)

            dcC_Spe11_06 = New System.Data.DataColumn("C_Spe11_06", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC_Spe11_06)

            dcC_Ded11_06 = New System.Data.DataColumn("C_Ded11_06", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC_Ded11_06)

            dcC_Res11_06 = New System.Data.DataColumn("C_Res11_06", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC_Res11_06)

            dcC_Cos15_06 = New System.Data.DataColumn("C_Cos15_06", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC_Cos15_06)

            dcC_Spe15_06 = New System.Data.DataColumn("C_Spe15_06", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC_Spe15_06)

            dcC_Ded15_06 = New System.Data.DataColumn("C_Ded15_06", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC_Ded15_06)

            dcC_Res15_06 = New System.Data.DataColumn("C_Res15_06", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC_Res15_06)

            dcC_Cos25_06 = New System.Data.DataColumn("C_Cos25_06", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC_Cos25_06)

            dcC_Spe25_06 = New System.Data.DataColumn("C_Spe25_06", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC_Spe25_06)

            dcC_Ded25_06 = New System.Data.DataColumn("C_Ded25_06", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC_Ded25_06)

            dcC_Res25_06 = New System.Data.DataColumn("C_Res25_06", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC_Res25_06)

            ' Suffix 07 begins here and repeats the sixteen columns of suffix 06 in the same
            ' order. C_Cos5_07 therefore sits exactly sixteen ordinals after C_Cos5_06, and the
            ' same offset separates every later suffix in the block.
            dcC_Cos5_07 = New System.Data.DataColumn("C_Cos5_07", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC_Cos5_07)

            dcC_Spe5_07 = New System.Data.DataColumn("C_Spe5_07", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC_Spe5_07)

            dcC_Ded5_07 = New System.Data.DataColumn("C_Ded5_07", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC_Ded5_07)

            dcC_Res5_07 = New System.Data.DataColumn("C_Res5_07", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC_Res5_07)

            dcC_Cos11_07 = New System.Data.DataColumn("C_Cos11_07", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC_Cos11_07)

            dcC_Spe11_07 = New System.Data.DataColumn("C_Spe11_07", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC_Spe11_07)

            dcC_Ded11_07 = New System.Data.DataColumn("C_Ded11_07", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC_Ded11_07)

            dcC_Res11_07 = New System.Data.DataColumn("C_Res11_07", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC_Res11_07)

            dcC_Cos15_07 = New System.Data.DataColumn("C_Cos15_07", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC_Cos15_07)

            dcC_Spe15_07 = New System.Data.DataColumn("C_Spe15_07", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC_Spe15_07)

            dcC_Ded15_07 = New System.Data.DataColumn("C_Ded15_07", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC_Ded15_07)

            dcC_Res15_07 = New System.Data.DataColumn("C_Res15_07", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC_Res15_07)

            dcC_Cos25_07 = New System.Data.DataColumn("C_Cos25_07", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC_Cos25_07)

            dcC_Spe25_07 = New System.Data.DataColumn("C_Spe25_07", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC_Spe25_07)

            dcC_Ded25_07 = New System.Data.DataColumn("C_Ded25_07", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC_Ded25_07)

            dcC_Res25_07 = New System.Data.DataColumn("C_Res25_07", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC_Res25_07)

            dcC_Cos5_08 = New System.Data.DataColumn("C_Cos5_08", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC_Cos5_08)

            dcC_Spe5_08 = New System.Data.DataColumn("C_Spe5_08", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC_Spe5_08)

            dcC_Ded5_08 = New System.Data.DataColumn("C_Ded5_08", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC_Ded5_08)

            dcC_Res5_08 = New System.Data.DataColumn("C_Res5_08", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC_Res5_08)

            dcC_Cos11_08 = New System.Data.DataColumn("C_Cos11_08", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC_Cos11_08)

            dcC_Spe11_08 = New System.Data.DataColumn("C_Spe11_08", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC_Spe11_08)

            dcC_Ded11_08 = New System.Data.DataColumn("C_Ded11_08", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC_Ded11_08)

            dcC_Res11_08 = New System.Data.DataColumn("C_Res11_08", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC_Res11_08)

            dcC_Cos15_08 = New System.Data.DataColumn("C_Cos15_08", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC_Cos15_08)

            dcC_Spe15_08 = New System.Data.DataColumn("C_Spe15_08", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC_Spe15_08)

            dcC_Ded15_08 = New System.Data.DataColumn("C_Ded15_08", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC_Ded15_08)

            dcC_Res15_08 = New System.Data.DataColumn("C_Res15_08", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC_Res15_08)

            dcC_Cos25_08 = New System.Data.DataColumn("C_Cos25_08", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC_Cos25_08)

            dcC_Spe25_08 = New System.Data.DataColumn("C_Spe25_08", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC_Spe25_08)

            dcC_Ded25_08 = New System.Data.DataColumn("C_Ded25_08", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC_Ded25_08)

            dcC_Res25_08 = New System.Data.DataColumn("C_Res25_08", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC_Res25_08)

            dcC_Cos5_09 = New System.Data.DataColumn("C_Cos5_09", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC_Cos5_09)

            dcC_Spe5_09 = New System.Data.DataColumn("C_Spe5_09", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC_Spe5_09)

            dcC_Ded5_09 = New System.Data.DataColumn("C_Ded5_09", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC_Ded5_09)

            dcC_Res5_09 = New System.Data.DataColumn("C_Res5_09", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC_Res5_09)

            dcC_Cos11_09 = New System.Data.DataColumn("C_Cos11_09", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC_Cos11_09)

            dcC_Spe11_09 = New System.Data.DataColumn("C_Spe11_09", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC_Spe11_09)

            dcC_Ded11_09 = New System.Data.DataColumn("C_Ded11_09", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC_Ded11_09)

            dcC_Res11_09 = New System.Data.DataColumn("C_Res11_09", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC_Res11_09)

            dcC_Cos15_09 = New System.Data.DataColumn("C_Cos15_09", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC_Cos15_09)

            dcC_Spe15_09 = New System.Data.DataColumn("C_Spe15_09", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC_Spe15_09)

            dcC_Ded15_09 = New System.Data.DataColumn("C_Ded15_09", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC_Ded15_09)

            dcC_Res15_09 = New System.Data.DataColumn("C_Res15_09", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC_Res15_09)

            dcC_Cos25_09 = New System.Data.DataColumn("C_Cos25_09", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC_Cos25_09)

            dcC_Spe25_09 = New System.Data.DataColumn("C_Spe25_09", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC_Spe25_09)

            dcC_Ded25_09 = New System.Data.DataColumn("C_Ded25_09", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC_Ded25_09)

            dcC_Res25_09 = New System.Data.DataColumn("C_Res25_09", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC_Res25_09)

            dcC_Cos5_10 = New System.Data.DataColumn("C_Cos5_10", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC_Cos5_10)

            dcC_Spe5_10 = New System.Data.DataColumn("C_Spe5_10", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC_Spe5_10)

            dcC_Ded5_10 = New System.Data.DataColumn("C_Ded5_10", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC_Ded5_10)

            dcC_Res5_10 = New System.Data.DataColumn("C_Res5_10", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC_Res5_10)

            dcC_Cos11_10 = New System.Data.DataColumn("C_Cos11_10", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC_Cos11_10)

            dcC_Spe11_10 = New System.Data.DataColumn("C_Spe11_10", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC_Spe11_10)

            dcC_Ded11_10 = New System.Data.DataColumn("C_Ded11_10", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC_Ded11_10)

            dcC_Res11_10 = New System.Data.DataColumn("C_Res11_10", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC_Res11_10)

            dcC_Cos15_10 = New System.Data.DataColumn("C_Cos15_10", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC_Cos15_10)

            dcC_Spe15_10 = New System.Data.DataColumn("C_Spe15_10", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC_Spe15_10)

            dcC_Ded15_10 = New System.Data.DataColumn("C_Ded15_10", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC_Ded15_10)

            dcC_Res15_10 = New System.Data.DataColumn("C_Res15_10", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC_Res15_10)

            dcC_Cos25_10 = New System.Data.DataColumn("C_Cos25_10", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC_Cos25_10)

            dcC_Spe25_10 = New System.Data.DataColumn("C_Spe25_10", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC_Spe25_10)

            dcC_Ded25_10 = New System.Data.DataColumn("C_Ded25_10", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC_Ded25_10)

            dcC_Res25_10 = New System.Data.DataColumn("C_Res25_10", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC_Res25_10)

            ' Suffix 11 is the last of the block, and C_Res25_11 closes the 96 Decimal columns.
            ' The row headers that follow are added together, not interleaved with their grid rows
            ' as in section A.
            dcC_Cos5_11 = New System.Data.DataColumn("C_Cos5_11", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC_Cos5_11)

            dcC_Spe5_11 = New System.Data.DataColumn("C_Spe5_11", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC_Spe5_11)

            dcC_Ded5_11 = New System.Data.DataColumn("C_Ded5_11", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC_Ded5_11)

            dcC_Res5_11 = New System.Data.DataColumn("C_Res5_11", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC_Res5_11)

            dcC_Cos11_11 = New System.Data.DataColumn("C_Cos11_11", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC_Cos11_11)

            dcC_Spe11_11 = New System.Data.DataColumn("C_Spe11_11", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC_Spe11_11)

            dcC_Ded11_11 = New System.Data.DataColumn("C_Ded11_11", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC_Ded11_11)

            dcC_Res11_11 = New System.Data.DataColumn("C_Res11_11", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC_Res11_11)

            dcC_Cos15_11 = New System.Data.DataColumn("C_Cos15_11", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC_Cos15_11)

            dcC_Spe15_11 = New System.Data.DataColumn("C_Spe15_11", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC_Spe15_11)

            dcC_Ded15_11 = New System.Data.DataColumn("C_Ded15_11", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC_Ded15_11)

            dcC_Res15_11 = New System.Data.DataColumn("C_Res15_11", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC_Res15_11)

            dcC_Cos25_11 = New System.Data.DataColumn("C_Cos25_11", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC_Cos25_11)

            dcC_Spe25_11 = New System.Data.DataColumn("C_Spe25_11", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC_Spe25_11)

            dcC_Ded25_11 = New System.Data.DataColumn("C_Ded25_11", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC_Ded25_11)

            dcC_Res25_11 = New System.Data.DataColumn("C_Res25_11", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC_Res25_11)

            ' Section C has six Calc_C headers, 07 to 12, one more than the 07 to 11 headers of
            ' sections A and B. All six are added before any grid cell, so in this section the
            ' header for a row is not the column immediately before its cells.
            dcCalc_C_07 = New System.Data.DataColumn("Calc_C_07", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCalc_C_07)

            dcCalc_C_08 = New System.Data.DataColumn("Calc_C_08", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCalc_C_08)

            dcCalc_C_09 = New System.Data.DataColumn("Calc_C_09", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCalc_C_09)

            dcCalc_C_10 = New System.Data.DataColumn("Calc_C_10", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCalc_C_10)

            dcCalc_C_11 = New System.Data.DataColumn("Calc_C_11", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCalc_C_11)

            dcCalc_C_12 = New System.Data.DataColumn("Calc_C_12", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCalc_C_12)

            ' C_Plus has six columns, 11 to 16, matching the upper suffix of C_Tot and of the last
            ' grid row.
            dcC_Plus_11 = New System.Data.DataColumn("C_Plus_11", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC_Plus_11)

            dcC_Plus_12 = New System.Data.DataColumn("C_Plus_12", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC_Plus_12)

            dcC_Plus_13 = New System.Data.DataColumn("C_Plus_13", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC_Plus_13)

            dcC_Plus_14 = New System.Data.DataColumn("C_Plus_14", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC_Plus_14)

            dcC_Plus_15 = New System.Data.DataColumn("C_Plus_15", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC_Plus_15)

            dcC_Plus_16 = New System.Data.DataColumn("C_Plus_16", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC_Plus_16)

            ' Rows 07 to 11 of section C's grid follow the same rule as section A, upper suffix 11
            ' + NN − 7, giving 1, 2, 3, 4 and 5 cells.
            dcC_07_11 = New System.Data.DataColumn("C_07_11", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC_07_11)

            dcC_08_11 = New System.Data.DataColumn("C_08_11", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC_08_11)

            dcC_08_12 = New System.Data.DataColumn("C_08_12", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC_08_12)

            dcC_09_11 = New System.Data.DataColumn("C_09_11", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC_09_11)

            dcC_09_12 = New System.Data.DataColumn("C_09_12", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC_09_12)

            dcC_09_13 = New System.Data.DataColumn("C_09_13", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC_09_13)

            dcC_10_11 = New System.Data.DataColumn("C_10_11", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC_10_11)

            dcC_10_12 = New System.Data.DataColumn("C_10_12", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC_10_12)

            dcC_10_13 = New System.Data.DataColumn("C_10_13", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC_10_13)

            dcC_10_14 = New System.Data.DataColumn("C_10_14", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC_10_14)

            dcC_11_11 = New System.Data.DataColumn("C_11_11", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC_11_11)

            dcC_11_12 = New System.Data.DataColumn("C_11_12", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC_11_12)

            dcC_11_13 = New System.Data.DataColumn("C_11_13", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC_11_13)

            dcC_11_14 = New System.Data.DataColumn("C_11_14", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC_11_14)

            dcC_11_15 = New System.Data.DataColumn("C_11_15", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC_11_15)

            ' Row 12 follows a different rule. Its cells start at 12 rather than 11 and run to 16,
            ' five cells, where the earlier formula would give six cells from 11 to 16. The grid
            ' therefore holds 1 + 2 + 3 + 4 + 5 + 5 = 20 cells. No column named C_12_11 exists, so
            ' Columns("C_12_11") returns Nothing.
            dcC_12_12 = New System.Data.DataColumn("C_12_12", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC_12_12)

            dcC_12_13 = New System.Data.DataColumn("C_12_13", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC_12_13)

            dcC_12_14 = New System.Data.DataColumn("C_12_14", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC_12_14)

            dcC_12_15 = New System.Data.DataColumn("C_12_15", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC_12_15)

            dcC_12_16 = New System.Data.DataColumn("C_12_16", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC_12_16)

            ' C_Tot has six columns, 11 to 16, one more than the Tot columns of sections A and B.
            ' Like them, these are stored values, not sums computed by the table.
            dcC_Tot_11 = New System.Data.DataColumn("C_Tot_11", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC_Tot_11)

            dcC_Tot_12 = New System.Data.DataColumn("C_Tot_12", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC_Tot_12)

            dcC_Tot_13 = New System.Data.DataColumn("C_Tot_13", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC_Tot_13)

            dcC_Tot_14 = New System.Data.DataColumn("C_Tot_14", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC_Tot_14)

            dcC_Tot_15 = New System.Data.DataColumn("C_Tot_15", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC_Tot_15)

            dcC_Tot_16 = New System.Data.DataColumn("C_Tot_16", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC_Tot_16)

            dcC_Annota1 = New System.Data.DataColumn("C_Annota1", GetType(String), Nothing, System.Data.MappingType.Element)
            dcC_Annota1.MaxLength = 60
            MyBase.Columns.Add(dcC_Annota1)

            dcC_Annota2 = New System.Data.DataColumn("C_Annota2", GetType(String), Nothing, System.Data.MappingType.Element)
            dcC_Annota2.MaxLength = 60
            MyBase.Columns.Add(dcC_Annota2)

            ' Section D starts at ordinal 243, right after the 149 columns of C. Instead of
            ' separate Calc and Imp runs it interleaves pairs: for each suffix from 07 to 11, a
            ' Decimal D_Imp column is followed directly by a Short D_Cod column, so D_Imp_08 sits
            ' two ordinals after D_Imp_07. After the pairs it returns to section A's shape, with
            ' Plus 11 to 15, the stepped grid, Tot 11 to 15 and the annotations, 43 columns in
            ' all.
            dcCalc_D = New System.Data.DataColumn("Calc_D", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCalc_D)

            dcD_Imp_07 = New System.Data.DataColumn("D_Imp_07", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcD_Imp_07)

            ' The D_Cod columns are Short, so they hold whole numbers within the 16-bit range,
            ' while the Imp column beside each one is Decimal. A pair shares only its suffix; no
            ' relation between the two columns is defined.
            dcD_Cod_07 = New System.Data.DataColumn("D_Cod_07", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcD_Cod_07)

            dcD_Imp_08 = New System.Data.DataColumn("D_Imp_08", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcD_Imp_08)

            dcD_Cod_08 = New System.Data.DataColumn("D_Cod_08", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcD_Cod_08)

            dcD_Imp_09 = New System.Data.DataColumn("D_Imp_09", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcD_Imp_09)

            dcD_Cod_09 = New System.Data.DataColumn("D_Cod_09", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcD_Cod_09)

            dcD_Imp_10 = New System.Data.DataColumn("D_Imp_10", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcD_Imp_10)

            dcD_Cod_10 = New System.Data.DataColumn("D_Cod_10", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcD_Cod_10)

            dcD_Imp_11 = New System.Data.DataColumn("D_Imp_11", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcD_Imp_11)

            dcD_Cod_11 = New System.Data.DataColumn("D_Cod_11", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcD_Cod_11)

            dcD_Plus_11 = New System.Data.DataColumn("D_Plus_11", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcD_Plus_11)

            dcD_Plus_12 = New System.Data.DataColumn("D_Plus_12", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcD_Plus_12)

            dcD_Plus_13 = New System.Data.DataColumn("D_Plus_13", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcD_Plus_13)

            dcD_Plus_14 = New System.Data.DataColumn("D_Plus_14", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcD_Plus_14)

            dcD_Plus_15 = New System.Data.DataColumn("D_Plus_15", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcD_Plus_15)

            ' Section D's grid interleaves each Calc_D_NN header with its cells exactly as section
            ' A does, giving 15 cells over rows 07 to 11.
            dcCalc_D_07 = New System.Data.DataColumn("Calc_D_07", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCalc_D_07)

            dcD_07_11 = New System.Data.DataColumn("D_07_11", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcD_07_11)

            dcCalc_D_08 = New System.Data.DataColumn("Calc_D_08", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCalc_D_08)

            dcD_08_11 = New System.Data.DataColumn("D_08_11", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcD_08_11)

            dcD_08_12 = New System.Data.DataColumn("D_08_12", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcD_08_12)

            dcCalc_D_09 = New System.Data.DataColumn("Calc_D_09", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCalc_D_09)

            dcD_09_11 = New System.Data.DataColumn("D_09_11", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcD_09_11)

            dcD_09_12 = New System.Data.DataColumn("D_09_12", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcD_09_12)

            dcD_09_13 = New System.Data.DataColumn("D_09_13", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcD_09_13)

            dcCalc_D_10 = New System.Data.DataColumn("Calc_D_10", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCalc_D_10)

            dcD_10_11 = New System.Data.DataColumn("D_10_11", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcD_10_11)

            dcD_10_12 = New System.Data.DataColumn("D_10_12", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcD_10_12)

            dcD_10_13 = New System.Data.DataColumn("D_10_13", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcD_10_13)

            dcD_10_14 = New System.Data.DataColumn("D_10_14", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcD_10_14)

            dcCalc_D_11 = New System.Data.DataColumn("Calc_D_11", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCalc_D_11)

            dcD_11_11 = New System.Data.DataColumn("D_11_11", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcD_11_11)

            dcD_11_12 = New System.Data.DataColumn("D_11_12", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcD_11_12)

            dcD_11_13 = New System.Data.DataColumn("D_11_13", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcD_11_13)

            dcD_11_14 = New System.Data.DataColumn("D_11_14", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcD_11_14)

            dcD_11_15 = New System.Data.DataColumn("D_11_15", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcD_11_15)

            dcD_Tot_11 = New System.Data.DataColumn("D_Tot_11", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcD_Tot_11)

            dcD_Tot_12 = New System.Data.DataColumn("D_Tot_12", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcD_Tot_12)

            dcD_Tot_13 = New System.Data.DataColumn("D_Tot_13", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcD_Tot_13)

            dcD_Tot_14 = New System.Data.DataColumn("D_Tot_14", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcD_Tot_14)

            dcD_Tot_15 = New System.Data.DataColumn("D_Tot_15", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcD_Tot_15)

            dcD_Annota1 = New System.Data.DataColumn("D_Annota1", GetType(String), Nothing, System.Data.MappingType.Element)
            dcD_Annota1.MaxLength = 60
            MyBase.Columns.Add(dcD_Annota1)

            dcD_Annota2 = New System.Data.DataColumn("D_Annota2", GetType(String), Nothing, System.Data.MappingType.Element)
            dcD_Annota2.MaxLength = 60
            MyBase.Columns.Add(dcD_Annota2)

            ' Section E starts at ordinal 286 and adds unsuffixed Imp columns next to its Plus,
            ' grid and Tot columns. E_Plus_Imp precedes E_Plus_11 to 15, each grid row NN holds
            ' Calc_E_NN, then E_NN_Imp, then its stepped cells, and E_Tot_Imp precedes E_Tot_11 to
            ' 15. Counting the header and annotations, that is 1 + 6 + 10 + 15 + 6 + 2 = 40
            ' columns.
            dcCalc_E = New System.Data.DataColumn("Calc_E", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCalc_E)

            ' E_Plus_Imp has no numeric suffix, so it is outside the 11 to 15 run. Names built as
            ' "E_Plus_" & n for n from 11 to 15 never reach it; it has to be addressed by its own
            ' name.
            dcE_Plus_Imp = New System.Data.DataColumn("E_Plus_Imp", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_Plus_Imp)

            dcE_Plus_11 = New System.Data.DataColumn("E_Plus_11", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_Plus_11)

            dcE_Plus_12 = New System.Data.DataColumn("E_Plus_12", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_Plus_12)

            dcE_Plus_13 = New System.Data.DataColumn("E_Plus_13", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_Plus_13)

            dcE_Plus_14 = New System.Data.DataColumn("E_Plus_14", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_Plus_14)

            dcE_Plus_15 = New System.Data.DataColumn("E_Plus_15", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_Plus_15)

            dcCalc_E_07 = New System.Data.DataColumn("Calc_E_07", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCalc_E_07)

            ' E_07_Imp sits between the header Calc_E_07 and the cell E_07_11. Each grid row of
            ' section E therefore takes one ordinal more than the matching row of section A: row
            ' 07 uses three ordinals here (header, Imp, one cell) against two in section A.
            dcE_07_Imp = New System.Data.DataColumn("E_07_Imp", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_07_Imp)

            dcE_07_11 = New System.Data.DataColumn("E_07_11", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_07_11)

            dcCalc_E_08 = New System.Data.DataColumn("Calc_E_08", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCalc_E_08)

            dcE_08_Imp = New System.Data.DataColumn("E_08_Imp", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_08_Imp)

            dcE_08_11 = New System.Data.DataColumn("E_08_11", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_08_11)

            dcE_08_12 = New System.Data.DataColumn("E_08_12", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_08_12)

            dcCalc_E_09 = New System.Data.DataColumn("Calc_E_09", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCalc_E_09)

            dcE_09_Imp = New System.Data.DataColumn("E_09_Imp", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_09_Imp)

            dcE_09_11 = New System.Data.DataColumn("E_09_11", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_09_11)

            dcE_09_12 = New System.Data.DataColumn("E_09_12", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_09_12)

            dcE_09_13 = New System.Data.DataColumn("E_09_13", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_09_13)

            dcCalc_E_10 = New System.Data.DataColumn("Calc_E_10", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCalc_E_10)

            dcE_10_Imp = New System.Data.DataColumn("E_10_Imp", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_10_Imp)

            dcE_10_11 = New System.Data.DataColumn("E_10_11", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_10_11)

            dcE_10_12 = New System.Data.DataColumn("E_10_12", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_10_12)

            dcE_10_13 = New System.Data.DataColumn("E_10_13", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_10_13)

            dcE_10_14 = New System.Data.DataColumn("E_10_14", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_10_14)

            dcCalc_E_11 = New System.Data.DataColumn("Calc_E_11", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCalc_E_11)

            dcE_11_Imp = New System.Data.DataColumn("E_11_Imp", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_11_Imp)

            dcE_11_11 = New System.Data.DataColumn("E_11_11", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_11_11)

            dcE_11_12 = New System.Data.DataColumn("E_11_12", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_11_12)

            dcE_11_13 = New System.Data.DataColumn("E_11_13", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_11_13)

            dcE_11_14 = New System.Data.DataColumn("E_11_14", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_11_14)

            dcE_11_15 = New System.Data.DataColumn("E_11_15", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_11_15)

            ' E_Tot_Imp, like every Tot column, is a stored Decimal with no expression. The table
            ' does not compute it from E_Plus_Imp or from the E_NN_Imp columns.
            dcE_Tot_Imp = New System.Data.DataColumn("E_Tot_Imp", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_Tot_Imp)

            dcE_Tot_11 = New System.Data.DataColumn("E_Tot_11", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_Tot_11)

            dcE_Tot_12 = New System.Data.DataColumn("E_Tot_12", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_Tot_12)

            dcE_Tot_13 = New System.Data.DataColumn("E_Tot_13", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_Tot_13)

            dcE_Tot_14 = New System.Data.DataColumn("E_Tot_14", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_Tot_14)

            dcE_Tot_15 = New System.Data.DataColumn("E_Tot_15", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_Tot_15)

            dcE_Annota1 = New System.Data.DataColumn("E_Annota1", GetType(String), Nothing, System.Data.MappingType.Element)
            dcE_Annota1.MaxLength = 60
            MyBase.Columns.Add(dcE_Annota1)

            dcE_Annota2 = New System.Data.DataColumn("E_Annota2", GetType(String), Nothing, System.Data.MappingType.Element)
            dcE_Annota2.MaxLength = 60
            MyBase.Columns.Add(dcE_Annota2)

            ' Section F starts at ordinal 326 and is the shortest section. Besides the header and
            ' annotations it has four Plus columns, one grid row 07 with its header and three
            ' columns, and four Tot columns, giving 1 + 4 + 4 + 4 + 2 = 15 columns.
            dcCalc_F = New System.Data.DataColumn("Calc_F", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCalc_F)

            ' Section F's Plus run begins with two unsuffixed columns, F_Plus_Imp and F_Plus_Spe,
            ' followed by F_Plus_11 and F_Plus_12. The run stops at 12 rather than 15.
            dcF_Plus_Imp = New System.Data.DataColumn("F_Plus_Imp", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcF_Plus_Imp)

            dcF_Plus_Spe = New System.Data.DataColumn("F_Plus_Spe", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcF_Plus_Spe)

            dcF_Plus_11 = New System.Data.DataColumn("F_Plus_11", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcF_Plus_11)

            dcF_Plus_12 = New System.Data.DataColumn("F_Plus_12", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcF_Plus_12)

            ' Calc_F_07 is the only row header in section F's grid. Its row has one cell, F_07_11,
            ' which comes after the F_07_Imp and F_07_Spe columns.
            dcCalc_F_07 = New System.Data.DataColumn("Calc_F_07", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCalc_F_07)

            dcF_07_Imp = New System.Data.DataColumn("F_07_Imp", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcF_07_Imp)

            dcF_07_Spe = New System.Data.DataColumn("F_07_Spe", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcF_07_Spe)

            dcF_07_11 = New System.Data.DataColumn("F_07_11", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcF_07_11)

            ' The F_Tot columns follow the F_Plus columns in both order and suffixes (Imp, Spe,
            ' 11, 12). Like every other Tot column, they are plain stored values.
            dcF_Tot_Imp = New System.Data.DataColumn("F_Tot_Imp", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcF_Tot_Imp)

            dcF_Tot_Spe = New System.Data.DataColumn("F_Tot_Spe", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcF_Tot_Spe)

            dcF_Tot_11 = New System.Data.DataColumn("F_Tot_11", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcF_Tot_11)

            dcF_Tot_12 = New System.Data.DataColumn("F_Tot_12", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcF_Tot_12)

            dcF_Annota1 = New System.Data.DataColumn("F_Annota1", GetType(String), Nothing, System.Data.MappingType.Element)
            dcF_Annota1.MaxLength = 60
            MyBase.Columns.Add(dcF_Annota1)

            dcF_Annota2 = New System.Data.DataColumn("F_Annota2", GetType(String), Nothing, System.Data.MappingType.Element)
            dcF_Annota2.MaxLength = 60
            MyBase.Columns.Add(dcF_Annota2)

            ' Section G starts at ordinal 341 and repeats section A's 43-column layout with the
            ' letter G, including the interleaved 15-cell grid.
            dcCalc_G = New System.Data.DataColumn("Calc_G", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCalc_G)

            dcG_Calc_07 = New System.Data.DataColumn("G_Calc_07", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcG_Calc_07)

            dcG_Calc_08 = New System.Data.DataColumn("G_Calc_08", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcG_Calc_08)

            dcG_Calc_09 = New System.Data.DataColumn("G_Calc_09", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcG_Calc_09)

            dcG_Calc_10 = New System.Data.DataColumn("G_Calc_10", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcG_Calc_10)

            dcG_Calc_11 = New System.Data.DataColumn("G_Calc_11", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcG_Calc_11)

            dcG_Imp_07 = New System.Data.DataColumn("G_Imp_07", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcG_Imp_07)

            dcG_Imp_08 = New System.Data.DataColumn("G_Imp_08", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcG_Imp_08)

            dcG_Imp_09 = New System.Data.DataColumn("G_Imp_09", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcG_Imp_09)

            dcG_Imp_10 = New System.Data.DataColumn("G_Imp_10", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcG_Imp_10)

            dcG_Imp_11 = New System.Data.DataColumn("G_Imp_11", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcG_Imp_11)

            dcG_Plus_11 = New System.Data.DataColumn("G_Plus_11", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcG_Plus_11)

            dcG_Plus_12 = New System.Data.DataColumn("G_Plus_12", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcG_Plus_12)

            dcG_Plus_13 = New System.Data.DataColumn("G_Plus_13", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcG_Plus_13)

            dcG_Plus_14 = New System.Data.DataColumn("G_Plus_14", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcG_Plus_14)

            dcG_Plus_15 = New System.Data.DataColumn("G_Plus_15", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcG_Plus_15)

            dcCalc_G_07 = New System.Data.DataColumn("Calc_G_07", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCalc_G_07)

            dcG_07_11 = New System.Data.DataColumn("G_07_11", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcG_07_11)

            dcCalc_G_08 = New System.Data.DataColumn("Calc_G_08", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCalc_G_08)

            dcG_08_11 = New System.Data.DataColumn("G_08_11", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcG_08_11)

            dcG_08_12 = New System.Data.DataColumn("G_08_12", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcG_08_12)

            dcCalc_G_09 = New System.Data.DataColumn("Calc_G_09", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCalc_G_09)

            dcG_09_11 = New System.Data.DataColumn("G_09_11", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcG_09_11)

            dcG_09_12 = New System.Data.DataColumn("G_09_12", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcG_09_12)

            dcG_09_13 = New System.Data.DataColumn("G_09_13", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcG_09_13)

            dcCalc_G_10 = New System.Data.DataColumn("Calc_G_10", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCalc_G_10)

            dcG_10_11 = New System.Data.DataColumn("G_10_11", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcG_10_11)

            dcG_10_12 = New System.Data.DataColumn("G_10_12", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcG_10_12)

            dcG_10_13 = New System.Data.DataColumn("G_10_13", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcG_10_13)

            dcG_10_14 = New System.Data.DataColumn("G_10_14", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcG_10_14)

            dcCalc_G_11 = New System.Data.DataColumn("Calc_G_11", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCalc_G_11)

            dcG_11_11 = New System.Data.DataColumn("G_11_11", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcG_11_11)

            dcG_11_12 = New System.Data.DataColumn("G_11_12", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcG_11_12)

            dcG_11_13 = New System.Data.DataColumn("G_11_13", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcG_11_13)

            dcG_11_14 = New System.Data.DataColumn("G_11_14", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcG_11_14)

            dcG_11_15 = New System.Data.DataColumn("G_11_15", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcG_11_15)

            dcG_Tot_11 = New System.Data.DataColumn("G_Tot_11", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcG_Tot_11)

            dcG_Tot_12 = New System.Data.DataColumn("G_Tot_12", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcG_Tot_12)

            dcG_Tot_13 = New System.Data.DataColumn("G_Tot_13", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcG_Tot_13)

            dcG_Tot_14 = New System.Data.DataColumn("G_Tot_14", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcG_Tot_14)

            dcG_Tot_15 = New System.Data.DataColumn("G_Tot_15", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcG_Tot_15)

            dcG_Annota1 = New System.Data.DataColumn("G_Annota1", GetType(String), Nothing, System.Data.MappingType.Element)
            dcG_Annota1.MaxLength = 60
            MyBase.Columns.Add(dcG_Annota1)

            dcG_Annota2 = New System.Data.DataColumn("G_Annota2", GetType(String), Nothing, System.Data.MappingType.Element)
            dcG_Annota2.MaxLength = 60
            MyBase.Columns.Add(dcG_Annota2)

            dcCalc_I = New System.Data.DataColumn("Calc_I", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCalc_I)

            dcI_Calc_07 = New System.Data.DataColumn("I_Calc_07", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcI_Calc_07)

            dcI_Calc_08 = New System.Data.DataColumn("I_Calc_08", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcI_Calc_08)

            dcI_Calc_09 = New System.Data.DataColumn("I_Calc_09", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcI_Calc_09)

            dcI_Calc_10 = New System.Data.DataColumn("I_Calc_10", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcI_Calc_10)

            dcI_Calc_11 = New System.Data.DataColumn("I_Calc_11", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcI_Calc_11)

            dcI_Imp_07 = New System.Data.DataColumn("I_Imp_07", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcI_Imp_07)

            dcI_Imp_08 = New System.Data.DataColumn("I_Imp_08", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcI_Imp_08)

            dcI_Imp_09 = New System.Data.DataColumn("I_Imp_09", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcI_Imp_09)

            dcI_Imp_10 = New System.Data.DataColumn("I_Imp_10", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcI_Imp_10)

            dcI_Imp_11 = New System.Data.DataColumn("I_Imp_11", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcI_Imp_11)

            dcI_Plus_11 = New System.Data.DataColumn("I_Plus_11", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcI_Plus_11)

            dcI_Plus_12 = New System.Data.DataColumn("I_Plus_12", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcI_Plus_12)

            dcI_Plus_13 = New System.Data.DataColumn("I_Plus_13", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcI_Plus_13)

            dcI_Plus_14 = New System.Data.DataColumn("I_Plus_14", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcI_Plus_14)

            dcI_Plus_15 = New System.Data.DataColumn("I_Plus_15", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcI_Plus_15)

            ' Section I's grid keeps the header-then-cells order of section A. Calc_I_07 comes
            ' right after I_Plus_15, and each row's cells follow their header directly.
            dcCalc_I_07 = New System.Data.DataColumn("Calc_I_07", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCalc_I_07)

            dcI_07_11 = New System.Data.DataColumn("I_07_11", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcI_07_11)

            dcCalc_I_08 = New System.Data.DataColumn("Calc_I_08", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCalc_I_08)

            dcI_08_11 = New System.Data.DataColumn("I_08_11", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcI_08_11)

            dcI_08_12 = New System.Data.DataColumn("I_08_12", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcI_08_12)

            dcCalc_I_09 = New System.Data.DataColumn("Calc_I_09", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCalc_I_09)

            dcI_09_11 = New System.Data.DataColumn("I_09_11", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcI_09_11)

            dcI_09_12 = New System.Data.DataColumn("I_09_12", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcI_09_12)

            dcI_09_13 = New System.Data.DataColumn("I_09_13", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcI_09_13)

            dcCalc_I_10 = New System.Data.DataColumn("Calc_I_10", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCalc_I_10)

            dcI_10_11 = New System.Data.DataColumn("I_10_11", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcI_10_11)

            dcI_10_12 = New System.Data.DataColumn("I_10_12", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcI_10_12)

            dcI_10_13 = New System.Data.DataColumn("I_10_13", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcI_10_13)

            dcI_10_14 = New System.Data.DataColumn("I_10_14", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcI_10_14)

            dcCalc_I_11 = New System.Data.DataColumn("Calc_I_11", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCalc_I_11)

            dcI_11_11 = New System.Data.DataColumn("I_11_11", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcI_11_11)

            dcI_11_12 = New System.Data.DataColumn("I_11_12", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcI_11_12)

            dcI_11_13 = New System.Data.DataColumn("I_11_13", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcI_11_13)

            dcI_11_14 = New System.Data.DataColumn("I_11_14", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcI_11_14)

            dcI_11_15 = New System.Data.DataColumn("I_11_15", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcI_11_15)

            dcI_Tot_11 = New System.Data.DataColumn("I_Tot_11", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcI_Tot_11)

            dcI_Tot_12 = New System.Data.DataColumn("I_Tot_12", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcI_Tot_12)

            dcI_Tot_13 = New System.Data.DataColumn("I_Tot_13", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcI_Tot_13)

            dcI_Tot_14 = New System.Data.DataColumn("I_Tot_14", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcI_Tot_14)

            dcI_Tot_15 = New System.Data.DataColumn("I_Tot_15", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcI_Tot_15)

            dcI_Annota1 = New System.Data.DataColumn("I_Annota1", GetType(String), Nothing, System.Data.MappingType.Element)
            dcI_Annota1.MaxLength = 60
            MyBase.Columns.Add(dcI_Annota1)

            dcI_Annota2 = New System.Data.DataColumn("I_Annota2", GetType(String), Nothing, System.Data.MappingType.Element)
            dcI_Annota2.MaxLength = 60
            MyBase.Columns.Add(dcI_Annota2)

            ' Sys_NumArc is a three-character string at ordinal 427 and becomes the fourth column
            ' of the primary key. Unlike the three key strings near the top, it carries no PK
            ' extended property, yet once the constraint is added it can no longer hold DBNull.
            dcSys_NumArc = New System.Data.DataColumn("Sys_NumArc", GetType(String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(dcSys_NumArc)

            ' Sys_Identity is an Integer, the 32-bit type, not a Short, so its counter has room up
            ' to 2147483647 rather than 32767.
            dcSys_Identity = New System.Data.DataColumn("Sys_Identity", GetType(Integer), Nothing, System.Data.MappingType.Element)
            ' With AllowDBNull set to False, a row cannot be added while this column is empty.
            ' Because AutoIncrement is also on, the table itself gives each new row a value
            ' without the caller writing one.
            dcSys_Identity.AllowDBNull = False
            ' AutoIncrement makes the table place the next counter value in each row created from
            ' it. The value can still be overwritten by assignment, and whatever it holds when the
            ' row is added is what the key constraint checks.
            dcSys_Identity.AutoIncrement = True
            ' With seed 1 and step 1, the first row created in a fresh table gets 1, the next 2,
            ' the next 3. A row that is created and then never added still uses up its number, so
            ' the values in the table can have gaps. The counter belongs to this table instance,
            ' so another instance starts again from 1.
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            ' Two rows that share ChiavePadreDic, ChiavePadreCustom, ChiaveCustom and Sys_NumArc
            ' still satisfy the key, because Sys_Identity gives them distinct numbers such as 1
            ' and 2. Adding a row raises a ConstraintException only if Sys_Identity has been set
            ' explicitly to a number already used by a row with the same four other values,
            ' provided the data set enforces constraints.
            MyBase.Columns.Add(dcSys_Identity)

            ' Sys_NumDic is a required Integer with no AutoIncrement and no default value, so
            ' unlike Sys_Identity it has to be written explicitly. A row added while this column
            ' is still DBNull is rejected with a NoNullAllowedException.
            dcSys_NumDic = New System.Data.DataColumn("Sys_NumDic", GetType(Integer), Nothing, System.Data.MappingType.Element)
            dcSys_NumDic.AllowDBNull = False
            ' Sys_NumDic is added last, so with 430 columns in all its ordinal is 429,
            ' Sys_Identity's is 428 and Sys_NumArc's is 427.
            MyBase.Columns.Add(dcSys_NumDic)

            ' The unique constraint Uqc740_155 spans five columns in this order: ChiavePadreDic,
            ' ChiavePadreCustom, ChiaveCustom, Sys_NumArc and Sys_Identity. Passing True as the
            ' last argument makes it the table's primary key, so PrimaryKey is set to these
            ' columns and their AllowDBNull becomes False. Rows.Find then expects five values in
            ' exactly this order, for example New Object() {"0001", "ABC", "XYZ", "001", 1}. The
            ' constraint has to be added last, because all five columns must already belong to the
            ' table.
            MyBase.Constraints.Add(New System.Data.UniqueConstraint("Uqc740_155", New System.Data.DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))
        End Sub

    End Class

End Class
