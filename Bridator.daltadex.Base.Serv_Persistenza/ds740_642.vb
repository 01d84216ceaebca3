Imports System
Imports System.Data


Partial Public Class ds740_642
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _740_642DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase    'System.Data.DataTable


#Region "Inizializza Oggetti"

		' =========================================================================
        ' Initialize class
		'
        Private Sub InitClass()
            '
            Me.dcFLAG = New System.Data.DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Each column name must be unique within the table: Columns.Add raises
            ' DuplicateNameException for a name already present, and the comparison ignores case.
            ' String columns get a MaxLength, and assigning a longer value raises an
            ' ArgumentException instead of truncating, so FLAG takes one character and "AB" is
            ' refused. MappingType.Element writes each column as a child element when the DataSet
            ' is saved as XML.
            Me.dcFLAG.MaxLength = 1
            ' FLAG is the first column added. If the column collection is empty when InitClass
            ' starts, FLAG takes ordinal 0 and each later column takes the next ordinal, ending
            ' with L24c4 at 255, for 256 columns in all. The dcFLAG field and the table's
            ' collection then refer to the same DataColumn object, so a write through the field
            ' and one through Columns("FLAG") reach the same column. Columns.Add refuses a
            ' DataColumn that already belongs to another table with ArgumentException, which is
            ' why each column here is created new just before it is added.
            Me.Columns.Add(Me.dcFLAG)
            '
            Me.dcDatVar = New System.Data.DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' DatVar holds at most six characters, and a seventh is rejected on assignment rather
            ' than cut off.
            Me.dcDatVar.MaxLength = 6
            ' DatVar is typed as String, so the table sorts and filters it as text under its
            ' Locale, not as a number. A DataView sorted on DatVar compares character by
            ' character, so among values of unequal length "9" sorts after "100000". Filter
            ' expressions must put its values in single quotes, as in DatVar = '123456', and
            ' leading zeros stay exactly as written.
            Me.Columns.Add(Me.dcDatVar)
            '
            Me.dcOraVar = New System.Data.DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' OraVar holds at most four characters, and longer values are rejected in the same way
            ' as for DatVar.
            Me.dcOraVar.MaxLength = 4
            ' OraVar takes ordinal 2, right after DatVar at 1. The two are independent text
            ' columns, so ordering rows by both needs a sort string such as "DatVar, OraVar".
            ' There DatVar decides the order first, and OraVar only breaks ties between rows with
            ' equal DatVar values.
            Me.Columns.Add(Me.dcOraVar)
            '
            Me.dcFlagEdit = New System.Data.DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' FlagEdit gets the same one-character limit as FLAG. String comparisons in Select and
            ' DataView filters follow the table's CaseSensitive setting, just as key comparisons
            ' do. Under the default, a filter FlagEdit = 'x' therefore also returns rows holding
            ' "X".
            Me.dcFlagEdit.MaxLength = 1
            ' FlagEdit has no DefaultValue, so it holds DBNull in a new row until it is assigned.
            ' A filter such as FlagEdit = 'X' does not match those rows, so finding them takes a
            ' separate condition such as FlagEdit IS NULL.
            Me.Columns.Add(Me.dcFlagEdit)
            '
            Me.dcChiavePadre = New System.Data.DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' ChiavePadre is limited to 4 characters, and a longer value is refused on assignment,
            ' before any uniqueness check. Key comparisons on the string key columns follow the
            ' table's CaseSensitive setting. ADO.NET leaves that setting False unless it is set,
            ' and under that default "ab" and "AB" count as the same key.
            Me.dcChiavePadre.MaxLength = 4
            ' The "PK" entry is only a marker stored in the column's ExtendedProperties, and
            ' ADO.NET does not act on it. The real key is the UniqueConstraint added at the end of
            ' this method with isPrimaryKey True. That constraint makes ChiavePadre, ChiaveCustom
            ' and Sys_NumArc the table's PrimaryKey and sets AllowDBNull to False on all three, so
            ' a row missing any of them is refused when it is added.
            Me.dcChiavePadre.ExtendedProperties.Add("PK", True)
            ' ChiavePadre sits at ordinal 4, while the third key column, Sys_NumArc, is added near
            ' the end at 251. Key membership does not depend on position. The PrimaryKey array
            ' follows the column order given to the constraint, so PrimaryKey(0) is ChiavePadre
            ' and PrimaryKey(2) is Sys_NumArc. Once the constraint is in place, Columns.Remove on
            ' ChiavePadre raises ArgumentException, so the constraint has to be removed from
            ' Constraints before the column can go.
            Me.Columns.Add(Me.dcChiavePadre)
            '
            Me.dcChiaveCustom = New System.Data.DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' ChiaveCustom takes at most three characters, so a full key spans at most 4 + 3 + 3 =
            ' 10 characters across ChiavePadre, ChiaveCustom and Sys_NumArc. Rows.Find expects the
            ' three values in constraint order, for example Rows.Find(New Object() {"0001", "A01",
            ' "001"}). Passing only two values raises ArgumentException, because the key has three
            ' columns.
            Me.dcChiaveCustom.MaxLength = 3
            ' ChiaveCustom does not need to be unique on its own; only the triple
            ' ChiavePadre+ChiaveCustom+Sys_NumArc must be. For example, ("0001","A01","001") and
            ' ("0002","A01","001") can both be stored, but adding a second ("0001","A01","001")
            ' raises ConstraintException. While the owning DataSet has EnforceConstraints set to
            ' False the check is skipped, and it runs over all rows once enforcement is turned
            ' back on.
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
            ' DataTable.Merge and LoadDataRow find existing rows through this three-column primary
            ' key. An incoming row with the same ChiavePadre, ChiaveCustom and Sys_NumArc updates
            ' the matching row, and a new combination adds a row. Changing any of the three on an
            ' existing row is checked against the other rows when the change is committed, at once
            ' outside BeginEdit or at EndEdit inside it, and a clash raises ConstraintException.
            Me.Columns.Add(Me.dcChiaveCustom)
            '
            Me.dcProvenienza = New System.Data.DataColumn("Provenienza", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' Numeric columns get no MaxLength, because their limit is the range of the CLR type.
            ' An Int16 column such as Provenienza accepts -32768 to 32767, and assigning a value
            ' outside that range raises an exception instead of wrapping around.
            Me.Columns.Add(Me.dcProvenienza)
            '
            Me.dcForzaQuadro = New System.Data.DataColumn("ForzaQuadro", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' ForzaQuadro, at ordinal 7, is a third one-character text column besides FLAG and
            ' FlagEdit. Nothing limits which character goes in: any single character of either
            ' case is accepted, because the table's only constraint is the key uniqueness added at
            ' the end.
            Me.dcForzaQuadro.MaxLength = 1
            Me.Columns.Add(Me.dcForzaQuadro)
            '
            Me.dcDatiModCU = New System.Data.DataColumn("DatiModCU", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' DatiModCU at ordinal 8, like Provenienza at 6, is an Int16 code with no list of
            ' allowed values, so 0, 1 and -5 are all stored. Assigned values are converted to
            ' Int16. The string "3" is stored as 3, while "x" cannot be converted and raises
            ' ArgumentException naming the column and the expected type.
            Me.Columns.Add(Me.dcDatiModCU)
            '
            Me.dcCalc_L = New System.Data.DataColumn("Calc_L", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' Numeric columns here, like this one, have no DefaultValue and leave AllowDBNull
            ' True. An unset value therefore stays DBNull rather than 0, and readers have to treat
            ' DBNull separately from zero.
            Me.Columns.Add(Me.dcCalc_L)
            '
            Me.dcL1Tipo = New System.Data.DataColumn("L1Tipo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' L1Tipo opens the first of eight four-column blocks, L1 followed by L1B to L1H.
            ' Counting from FLAG at 0, they fill ordinals 10 through 41. Inserting or removing a
            ' column in any of these blocks shifts the ordinal of every column added after it,
            ' including the key column Sys_NumArc and the Sys_ columns near the end.
            Me.Columns.Add(Me.dcL1Tipo)
            '
            Me.dcL1Uti = New System.Data.DataColumn("L1Uti", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Amount columns are Int64 with no decimal scale, so they store whole numbers only.
            ' Their upper limit is 9,223,372,036,854,775,807, far above the 32767 ceiling of the
            ' Int16 columns used for Tipo, flag and AltriDati fields.
            Me.Columns.Add(Me.dcL1Uti)
            '
            Me.dcL1Red = New System.Data.DataColumn("L1Red", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' L1Red, like the other Int64 columns here, is a Long in Visual Basic. Reading it with
            ' CInt succeeds only up to 2,147,483,647 and raises OverflowException above that, so
            ' these values belong in Long variables. A DBNull value makes CLng raise
            ' InvalidCastException, so row.IsNull("L1Red") has to be checked before converting.
            Me.Columns.Add(Me.dcL1Red)
            '
            Me.dcL1Rit = New System.Data.DataColumn("L1Rit", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Totals over a column can be taken with Compute, as in Compute("Sum(L1Rit)", "L1Tipo
            ' = 1"). Sum skips rows that hold DBNull in the column, and when every matching row is
            ' DBNull the result is DBNull rather than 0. A caller that converts the result
            ' directly must test for DBNull first.
            Me.Columns.Add(Me.dcL1Rit)
            '
            Me.dcL1BTipo = New System.Data.DataColumn("L1BTipo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' L1B through L1H repeat the L1 shape of Tipo, Uti, Red and Rit, with only the block
            ' letter changed. Each block is declared on its own, so changing one leaves the others
            ' untouched.
            Me.Columns.Add(Me.dcL1BTipo)
            '
            Me.dcL1BUti = New System.Data.DataColumn("L1BUti", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL1BUti)
            '
            Me.dcL1BRed = New System.Data.DataColumn("L1BRed", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL1BRed)
            '
            Me.dcL1BRit = New System.Data.DataColumn("L1BRit", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Names in these blocks are built as "L1", then a block letter, then Tipo, Uti, Red or
            ' Rit, so "L1" & "B" & "Rit" finds this column for any letter from B to H. The first
            ' block has no letter: its members are L1Tipo, L1Uti, L1Red and L1Rit. "L1ARit"
            ' matches nothing, and Columns returns Nothing for it.
            Me.Columns.Add(Me.dcL1BRit)
            '
            Me.dcL1CTipo = New System.Data.DataColumn("L1CTipo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL1CTipo)
            '
            Me.dcL1CUti = New System.Data.DataColumn("L1CUti", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL1CUti)
            '
            Me.dcL1CRed = New System.Data.DataColumn("L1CRed", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL1CRed)
            '
            Me.dcL1CRit = New System.Data.DataColumn("L1CRit", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL1CRit)
            '
            Me.dcL1DTipo = New System.Data.DataColumn("L1DTipo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL1DTipo)
            '
            Me.dcL1DUti = New System.Data.DataColumn("L1DUti", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL1DUti)
            '
            Me.dcL1DRed = New System.Data.DataColumn("L1DRed", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL1DRed)
            '
            Me.dcL1DRit = New System.Data.DataColumn("L1DRit", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL1DRit)
            '
            Me.dcL1ETipo = New System.Data.DataColumn("L1ETipo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' Int64 is signed, and nothing in the table checks signs or compares the Uti, Red and
            ' Rit columns of a block with one another. A value such as -100 is stored as given,
            ' and a Rit larger than its Red is accepted.
            Me.Columns.Add(Me.dcL1ETipo)
            '
            Me.dcL1EUti = New System.Data.DataColumn("L1EUti", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL1EUti)
            '
            Me.dcL1ERed = New System.Data.DataColumn("L1ERed", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL1ERed)
            '
            Me.dcL1ERit = New System.Data.DataColumn("L1ERit", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL1ERit)
            '
            Me.dcL1FTipo = New System.Data.DataColumn("L1FTipo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL1FTipo)
            '
            Me.dcL1FUti = New System.Data.DataColumn("L1FUti", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL1FUti)
            '
            Me.dcL1FRed = New System.Data.DataColumn("L1FRed", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL1FRed)
            '
            Me.dcL1FRit = New System.Data.DataColumn("L1FRit", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL1FRit)
            '
            Me.dcL1GTipo = New System.Data.DataColumn("L1GTipo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL1GTipo)
            '
            Me.dcL1GUti = New System.Data.DataColumn("L1GUti", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL1GUti)
            '
            Me.dcL1GRed = New System.Data.DataColumn("L1GRed", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL1GRed)
            '
            Me.dcL1GRit = New System.Data.DataColumn("L1GRit", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL1GRit)
            '
            Me.dcL1HTipo = New System.Data.DataColumn("L1HTipo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL1HTipo)
            '
            Me.dcL1HUti = New System.Data.DataColumn("L1HUti", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL1HUti)
            '
            Me.dcL1HRed = New System.Data.DataColumn("L1HRed", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL1HRed)
            '
            Me.dcL1HRit = New System.Data.DataColumn("L1HRit", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' L1HRit closes the L1 family at ordinal 41, so 4 × 8 = 32 columns lie between Calc_L
            ' at 9 and L2Tipo at 42. A block's first column is at 10 + 4 × k, with k from 0 for L1
            ' to 7 for L1H. For example, L1ETipo, with k = 4, is at 26.
            Me.Columns.Add(Me.dcL1HRit)
            '
            Me.dcL2Tipo = New System.Data.DataColumn("L2Tipo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' L2Tipo opens eight three-column blocks, L2 followed by L2B to L2H, at ordinals 42
            ' through 65. A block's Tipo column sits at 42 + 3 × k, so L2DTipo, with k = 3, is at
            ' 51.
            Me.Columns.Add(Me.dcL2Tipo)
            '
            Me.dcL2Red = New System.Data.DataColumn("L2Red", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Unlike the L1 blocks, the L2 to L2H blocks have Tipo, Red and Rit but no Uti column.
            ' A name built as "L2" plus a letter plus "Uti" matches nothing here, and looking up a
            ' missing name through Columns returns Nothing.
            Me.Columns.Add(Me.dcL2Red)
            '
            Me.dcL2Rit = New System.Data.DataColumn("L2Rit", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Each L2 block holds one Int16 Tipo and two Int64 columns, so the L2 family has 8
            ' Int16 and 16 Int64 columns. Red and Rit use the same suffixes as in the L1 blocks.
            ' As a result, "L1" & letter & "Red" and "L2" & letter & "Red" both resolve for no
            ' letter and for any letter from B to H.
            Me.Columns.Add(Me.dcL2Rit)
            '
            Me.dcL2BTipo = New System.Data.DataColumn("L2BTipo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL2BTipo)
            '
            Me.dcL2BRed = New System.Data.DataColumn("L2BRed", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL2BRed)
            '
            Me.dcL2BRit = New System.Data.DataColumn("L2BRit", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL2BRit)
            '
            Me.dcL2CTipo = New System.Data.DataColumn("L2CTipo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL2CTipo)
            '
            Me.dcL2CRed = New System.Data.DataColumn("L2CRed", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL2CRed)
            '
            Me.dcL2CRit = New System.Data.DataColumn("L2CRit", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL2CRit)
            '
            Me.dcL2DTipo = New System.Data.DataColumn("L2DTipo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL2DTipo)
            '
            Me.dcL2DRed = New System.Data.DataColumn("L2DRed", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL2DRed)
            '
            Me.dcL2DRit = New System.Data.DataColumn("L2DRit", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL2DRit)
            '
            Me.dcL2ETipo = New System.Data.DataColumn("L2ETipo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL2ETipo)
            '
            Me.dcL2ERed = New System.Data.DataColumn("L2ERed", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL2ERed)
            '
            Me.dcL2ERit = New System.Data.DataColumn("L2ERit", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL2ERit)
            '
            Me.dcL2FTipo = New System.Data.DataColumn("L2FTipo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL2FTipo)
            '
            Me.dcL2FRed = New System.Data.DataColumn("L2FRed", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL2FRed)
            '
            Me.dcL2FRit = New System.Data.DataColumn("L2FRit", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL2FRit)
            '
            Me.dcL2GTipo = New System.Data.DataColumn("L2GTipo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL2GTipo)
            '
            Me.dcL2GRed = New System.Data.DataColumn("L2GRed", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL2GRed)
            '
            Me.dcL2GRit = New System.Data.DataColumn("L2GRit", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL2GRit)
            '
            Me.dcL2HTipo = New System.Data.DataColumn("L2HTipo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL2HTipo)
            '
            Me.dcL2HRed = New System.Data.DataColumn("L2HRed", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL2HRed)
            '
            Me.dcL2HRit = New System.Data.DataColumn("L2HRit", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL2HRit)
            '
            Me.dcSoggContPrev = New System.Data.DataColumn("SoggContPrev", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' SoggContPrev, at ordinal 66, is an Int16 like the L15 SoggPrev columns but is
            ' spelled differently. Columns("SoggPrev") therefore returns the L15 column and never
            ' this one, because name lookup matches whole names, not prefixes or parts of names.
            Me.Columns.Add(Me.dcSoggContPrev)
            '
            Me.dcL3TotRed = New System.Data.DataColumn("L3TotRed", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' The third constructor argument is Nothing, which means this column has no
            ' Expression. L3TotRed, like the other Tot columns in this table, is a plain stored
            ' value that the table never recalculates when other columns change, so it keeps
            ' whatever was last written.
            Me.Columns.Add(Me.dcL3TotRed)
            '
            Me.dcL3TotRit = New System.Data.DataColumn("L3TotRit", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' The L3 pair holds only the Red and Rit kinds, the two that the L2 blocks also carry;
            ' no L3 column has Uti or Tipo. Both are Int64 and may be DBNull on their own, so a
            ' reader has to check each one before combining them.
            Me.Columns.Add(Me.dcL3TotRit)
            '
            Me.dcNumMod_IB = New System.Data.DataColumn("NumMod_IB", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' NumMod_IB sits at ordinal 69, between the L3 pair and the L4 group, with no prefix
            ' tying it to either. It is a plain Int16 with no default, so it stays DBNull until it
            ' is set.
            Me.Columns.Add(Me.dcNumMod_IB)
            '
            Me.dcL4Red = New System.Data.DataColumn("L4Red", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' L4Red opens a group of eight Int64 columns, L4Red through L4ImpEst, at ordinals 70
            ' to 77. Unlike the L1 and L2 blocks, the L4 group has no Int16 Tipo column and no
            ' repeated suffix pattern, so each of its columns must be addressed by its full name.
            Me.Columns.Add(Me.dcL4Red)
            '
            Me.dcL4CreFoCom = New System.Data.DataColumn("L4CreFoCom", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL4CreFoCom)
            '
            Me.dcL4CreEst = New System.Data.DataColumn("L4CreEst", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL4CreEst)
            '
            Me.dcL4Rit = New System.Data.DataColumn("L4Rit", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL4Rit)
            '
            Me.dcL4Ecc = New System.Data.DataColumn("L4Ecc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL4Ecc)
            '
            Me.dcL4AltriCre = New System.Data.DataColumn("L4AltriCre", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL4AltriCre)
            '
            Me.dcL4Acc = New System.Data.DataColumn("L4Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL4Acc)
            '
            Me.dcL4ImpEst = New System.Data.DataColumn("L4ImpEst", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL4ImpEst)
            '
            Me.dcL5Red = New System.Data.DataColumn("L5Red", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' L5 to L9 each contribute a Red and Spe pair of Int64 columns. L6 adds RedBis and
            ' SpeBis as well, so it has four columns against two each for L5, L7, L8 and L9. That
            ' puts L5Red at 78 and L9Spe at 89.
            Me.Columns.Add(Me.dcL5Red)
            '
            Me.dcL5Spe = New System.Data.DataColumn("L5Spe", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL5Spe)
            '
            Me.dcL6Red = New System.Data.DataColumn("L6Red", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL6Red)
            '
            Me.dcL6Spe = New System.Data.DataColumn("L6Spe", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL6Spe)
            '
            Me.dcL6RedBis = New System.Data.DataColumn("L6RedBis", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' L6RedBis and L6SpeBis, at 82 and 83, are separate columns and not versions of L6Red
            ' and L6Spe. Writing one leaves the others as they were, and RejectChanges restores
            ' each of them from its own original value.
            Me.Columns.Add(Me.dcL6RedBis)
            '
            Me.dcL6SpeBis = New System.Data.DataColumn("L6SpeBis", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL6SpeBis)
            '
            Me.dcL7Red = New System.Data.DataColumn("L7Red", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL7Red)
            '
            Me.dcL7Spe = New System.Data.DataColumn("L7Spe", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL7Spe)
            '
            Me.dcL8Red = New System.Data.DataColumn("L8Red", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL8Red)
            '
            Me.dcL8Spe = New System.Data.DataColumn("L8Spe", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL8Spe)
            '
            Me.dcL9Red = New System.Data.DataColumn("L9Red", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL9Red)
            '
            Me.dcL9Spe = New System.Data.DataColumn("L9Spe", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL9Spe)
            '
            Me.dcL10Red = New System.Data.DataColumn("L10Red", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL10Red)
            '
            Me.dcL10Spe = New System.Data.DataColumn("L10Spe", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL10Spe)
            '
            Me.dcL10CS = New System.Data.DataColumn("L10CS", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' L10CS is the only Int16 column whose name starts with L10. The columns around it are
            ' Int64, and L10CodiceCIN is text. Its neighbours L10RedCS and L10SpeCS share its CS
            ' suffix, but a large amount written to L10CS instead of one of them fails only when
            ' it lies outside -32768 to 32767.
            Me.Columns.Add(Me.dcL10CS)
            '
            Me.dcL10RedCS = New System.Data.DataColumn("L10RedCS", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL10RedCS)
            '
            Me.dcL10SpeCS = New System.Data.DataColumn("L10SpeCS", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL10SpeCS)
            '
            Me.dcL10CodiceCIN = New System.Data.DataColumn("L10CodiceCIN", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' L10CodiceCIN is the only text column among the L10 fields, and values longer than 18
            ' characters are refused on assignment.
            Me.dcL10CodiceCIN.MaxLength = 18
            ' Because L10CodiceCIN is text, it keeps characters exactly as written: "000123" stays
            ' "000123", where an Int64 column would hold 123. It sits at ordinal 95, inside the
            ' L10 group that runs from L10Red at 90 to L10TotSpese at 99.
            Me.Columns.Add(Me.dcL10CodiceCIN)
            '
            Me.dcL10LocCS = New System.Data.DataColumn("L10LocCS", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL10LocCS)
            '
            Me.dcL10LocCSc7 = New System.Data.DataColumn("L10LocCSc7", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL10LocCSc7)
            '
            Me.dcL10TotRedditi = New System.Data.DataColumn("L10TotRedditi", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL10TotRedditi)
            '
            Me.dcL10TotSpese = New System.Data.DataColumn("L10TotSpese", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL10TotSpese)
            '
            Me.dcNumIns_L10 = New System.Data.DataColumn("NumIns_L10", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' NumIns_L10 has L10 at the end of its name, so a search for names starting with "L10"
            ' misses it, even though it follows the L10 group at ordinal 100. Like NumMod_IB, it
            ' is an Int16 with no default.
            Me.Columns.Add(Me.dcNumIns_L10)
            '
            Me.dcL11Red = New System.Data.DataColumn("L11Red", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL11Red)
            '
            Me.dcL12Redc1_DivSucc = New System.Data.DataColumn("L12Redc1_DivSucc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' L12Redc1_DivSucc and L12Redc1_QuoSoc are added before L12Redc1 itself, at ordinals
            ' 102 and 103 against 104. The three are stored independently, so setting the two
            ' prefixed columns leaves L12Redc1 as it was, and L12Redc1 can hold a value while they
            ' are DBNull.
            Me.Columns.Add(Me.dcL12Redc1_DivSucc)
            '
            Me.dcL12Redc1_QuoSoc = New System.Data.DataColumn("L12Redc1_QuoSoc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL12Redc1_QuoSoc)
            '
            Me.dcL12Redc1 = New System.Data.DataColumn("L12Redc1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL12Redc1)
            '
            Me.dcL12Redc2 = New System.Data.DataColumn("L12Redc2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL12Redc2)
            '
            Me.dcL12Redc3 = New System.Data.DataColumn("L12Redc3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL12Redc3)
            '
            Me.dcL13Punto4CU_L = New System.Data.DataColumn("L13Punto4CU_L", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' The Punto4CU_ part recurs with a different suffix in each family. L13 has L and L1,
            ' L14 and L14B have V1, the L15 blocks have M, M2 and O, the L16 blocks have M1 and
            ' O1, L25 and L25B have B, and L27 and L27B have C and D. A name built for one family
            ' therefore does not carry over to another.
            Me.Columns.Add(Me.dcL13Punto4CU_L)
            '
            Me.dcL13Punto4CU_L1 = New System.Data.DataColumn("L13Punto4CU_L1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL13Punto4CU_L1)
            '
            Me.dcL13Red = New System.Data.DataColumn("L13Red", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL13Red)
            '
            Me.dcL13RedBis = New System.Data.DataColumn("L13RedBis", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Bis spellings vary by family. L6, L13 and the L15 and L16 blocks use RedBis. L14,
            ' L14B, L25, L25B, L27 and L27B use a bare Bis, as in L14Bis and L27BBis. Only L6 also
            ' has SpeBis. Names built from a suffix must use each family's own form.
            Me.Columns.Add(Me.dcL13RedBis)
            '
            Me.dcL14Punto4CU_V1 = New System.Data.DataColumn("L14Punto4CU_V1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL14Punto4CU_V1)
            '
            Me.dcL14AltriDati = New System.Data.DataColumn("L14AltriDati", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' L14AltriDati is one of 16 AltriDati columns, all Int16, found in L14, L14B, L15 to
            ' L15D, L16, L16B, L25, L25B, L26 to L26D, L27 and L27B. Each block has its own, so
            ' setting one leaves the other blocks' AltriDati DBNull.
            Me.Columns.Add(Me.dcL14AltriDati)
            '
            Me.dcL14Red = New System.Data.DataColumn("L14Red", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL14Red)
            '
            Me.dcL14Bis = New System.Data.DataColumn("L14Bis", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL14Bis)
            '
            Me.dcL14Spe = New System.Data.DataColumn("L14Spe", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL14Spe)
            '
            Me.dcL14BPunto4CU_V1 = New System.Data.DataColumn("L14BPunto4CU_V1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' L14B repeats the five L14 columns in the same order: Punto4CU_V1, AltriDati, Red,
            ' Bis and Spe. L14 fills ordinals 111 to 115 and L14B fills 116 to 120, so each L14B
            ' member sits exactly five ordinals after its L14 counterpart.
            Me.Columns.Add(Me.dcL14BPunto4CU_V1)
            '
            Me.dcL14BAltriDati = New System.Data.DataColumn("L14BAltriDati", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL14BAltriDati)
            '
            Me.dcL14BRed = New System.Data.DataColumn("L14BRed", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL14BRed)
            '
            Me.dcL14BBis = New System.Data.DataColumn("L14BBis", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL14BBis)
            '
            Me.dcL14BSpe = New System.Data.DataColumn("L14BSpe", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL14BSpe)
            '
            Me.dcL15Punto4CU_M = New System.Data.DataColumn("L15Punto4CU_M", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' L15, L15B, L15C and L15D each hold the same ten columns in the same order:
            ' Punto4CU_M, Punto4CU_M2, Punto4CU_O, AltriComp, SoggPrev, CalcRed, AltriDati, Red,
            ' RedBis and Spe. The first block carries no letter, so its members are L15Red,
            ' SoggPrev and CalcL15Red rather than names with an A. Each block is declared
            ' separately, so a column added to one block does not appear in the others.
            Me.Columns.Add(Me.dcL15Punto4CU_M)
            '
            Me.dcL15Punto4CU_M2 = New System.Data.DataColumn("L15Punto4CU_M2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' The four L15 blocks fill ordinals 121 to 160, ten per block, so a given member sits
            ' at its L15 position plus 10 × k, with k from 0 to 3. L15Red is at 128, L15BRed at
            ' 138, L15CRed at 148 and L15DRed at 158.
            Me.Columns.Add(Me.dcL15Punto4CU_M2)
            '
            Me.dcL15Punto4CU_O = New System.Data.DataColumn("L15Punto4CU_O", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL15Punto4CU_O)
            '
            Me.dcL15AltriComp = New System.Data.DataColumn("L15AltriComp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL15AltriComp)
            '
            Me.dcSoggPrev = New System.Data.DataColumn("SoggPrev", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcSoggPrev)
            '
            Me.dcCalcL15Red = New System.Data.DataColumn("CalcL15Red", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' CalcL15Red is one of nine Int16 columns whose names start with Calc, and their
            ' spellings differ. Calc_L, Calc_L_IIB and Calc_L_III use underscores, the L15 ones
            ' put the block letter inside the name, as in CalcL15BRed, and the L27 ones put it at
            ' the end, as in CalcL27B.
            Me.Columns.Add(Me.dcCalcL15Red)
            '
            Me.dcL15AltriDati = New System.Data.DataColumn("L15AltriDati", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL15AltriDati)
            '
            Me.dcL15Red = New System.Data.DataColumn("L15Red", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL15Red)
            '
            Me.dcL15RedBis = New System.Data.DataColumn("L15RedBis", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL15RedBis)
            '
            Me.dcL15Spe = New System.Data.DataColumn("L15Spe", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL15Spe)
            '
            Me.dcL15BPunto4CU_M = New System.Data.DataColumn("L15BPunto4CU_M", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL15BPunto4CU_M)
            '
            Me.dcL15BPunto4CU_M2 = New System.Data.DataColumn("L15BPunto4CU_M2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL15BPunto4CU_M2)
            '
            Me.dcL15BPunto4CU_O = New System.Data.DataColumn("L15BPunto4CU_O", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL15BPunto4CU_O)
            '
            Me.dcL15BAltriComp = New System.Data.DataColumn("L15BAltriComp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL15BAltriComp)
            '
            Me.dcSoggPrevB = New System.Data.DataColumn("SoggPrevB", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' SoggPrevB and its siblings SoggPrev, SoggPrevC and SoggPrevD carry no L15 prefix at
            ' all. A name built from "L15" plus a letter does not reach them, so each block's
            ' member has to be named exactly as declared.
            Me.Columns.Add(Me.dcSoggPrevB)
            '
            Me.dcCalcL15BRed = New System.Data.DataColumn("CalcL15BRed", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCalcL15BRed)
            '
            Me.dcL15BAltriDati = New System.Data.DataColumn("L15BAltriDati", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL15BAltriDati)
            '
            Me.dcL15BRed = New System.Data.DataColumn("L15BRed", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL15BRed)
            '
            Me.dcL15BRedBis = New System.Data.DataColumn("L15BRedBis", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL15BRedBis)
            '
            Me.dcL15BSpe = New System.Data.DataColumn("L15BSpe", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL15BSpe)
            '
            Me.dcL15CPunto4CU_M = New System.Data.DataColumn("L15CPunto4CU_M", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL15CPunto4CU_M)
            '
            Me.dcL15CPunto4CU_M2 = New System.Data.DataColumn("L15CPunto4CU_M2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL15CPunto4CU_M2)
            '
            Me.dcL15CPunto4CU_O = New System.Data.DataColumn("L15CPunto4CU_O", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL15CPunto4CU_O)
            '
            Me.dcL15CAltriComp = New System.Data.DataColumn("L15CAltriComp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL15CAltriComp)
            '
            Me.dcSoggPrevC = New System.Data.DataColumn("SoggPrevC", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcSoggPrevC)
            '
            Me.dcCalcL15CRed = New System.Data.DataColumn("CalcL15CRed", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCalcL15CRed)
            '
            Me.dcL15CAltriDati = New System.Data.DataColumn("L15CAltriDati", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL15CAltriDati)
            '
            Me.dcL15CRed = New System.Data.DataColumn("L15CRed", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL15CRed)
            '
            Me.dcL15CRedBis = New System.Data.DataColumn("L15CRedBis", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL15CRedBis)
            '
            Me.dcL15CSpe = New System.Data.DataColumn("L15CSpe", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL15CSpe)
            '
            Me.dcL15DPunto4CU_M = New System.Data.DataColumn("L15DPunto4CU_M", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL15DPunto4CU_M)
            '
            Me.dcL15DPunto4CU_M2 = New System.Data.DataColumn("L15DPunto4CU_M2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL15DPunto4CU_M2)
            '
            Me.dcL15DPunto4CU_O = New System.Data.DataColumn("L15DPunto4CU_O", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL15DPunto4CU_O)
            '
            Me.dcL15DAltriComp = New System.Data.DataColumn("L15DAltriComp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL15DAltriComp)
            '
            Me.dcSoggPrevD = New System.Data.DataColumn("SoggPrevD", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcSoggPrevD)
            '
            Me.dcCalcL15DRed = New System.Data.DataColumn("CalcL15DRed", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCalcL15DRed)
            '
            Me.dcL15DAltriDati = New System.Data.DataColumn("L15DAltriDati", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL15DAltriDati)
            '
            Me.dcL15DRed = New System.Data.DataColumn("L15DRed", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL15DRed)
            '
            Me.dcL15DRedBis = New System.Data.DataColumn("L15DRedBis", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL15DRedBis)
            '
            Me.dcL15DSpe = New System.Data.DataColumn("L15DSpe", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL15DSpe)
            '
            Me.dcL16Punto4CU_M1 = New System.Data.DataColumn("L16Punto4CU_M1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' The two L16 blocks have six columns each, against ten in each L15 block. They have
            ' no M2, AltriComp, SoggPrev or Calc member, and their Punto4CU_ suffixes are M1 and
            ' O1 rather than M and O. L16 sits at ordinals 161 to 166 and L16B at 167 to 172.
            Me.Columns.Add(Me.dcL16Punto4CU_M1)
            '
            Me.dcL16Punto4CU_O1 = New System.Data.DataColumn("L16Punto4CU_O1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL16Punto4CU_O1)
            '
            Me.dcL16AltriDati = New System.Data.DataColumn("L16AltriDati", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL16AltriDati)
            '
            Me.dcL16Red = New System.Data.DataColumn("L16Red", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL16Red)
            '
            Me.dcL16RedBis = New System.Data.DataColumn("L16RedBis", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL16RedBis)
            '
            Me.dcL16Spe = New System.Data.DataColumn("L16Spe", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL16Spe)
            '
            Me.dcL16BPunto4CU_M1 = New System.Data.DataColumn("L16BPunto4CU_M1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL16BPunto4CU_M1)
            '
            Me.dcL16BPunto4CU_O1 = New System.Data.DataColumn("L16BPunto4CU_O1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL16BPunto4CU_O1)
            '
            Me.dcL16BAltriDati = New System.Data.DataColumn("L16BAltriDati", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL16BAltriDati)
            '
            Me.dcL16BRed = New System.Data.DataColumn("L16BRed", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL16BRed)
            '
            Me.dcL16BRedBis = New System.Data.DataColumn("L16BRedBis", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL16BRedBis)
            '
            Me.dcL16BSpe = New System.Data.DataColumn("L16BSpe", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL16BSpe)
            '
            Me.dcL17Red = New System.Data.DataColumn("L17Red", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' L17 and L18 are Red and Spe pairs at ordinals 173 to 176. L19, which follows, has
            ' only Red, at 177, so a name built as "L19Spe" matches nothing and Columns returns
            ' Nothing for it.
            Me.Columns.Add(Me.dcL17Red)
            '
            Me.dcL17Spe = New System.Data.DataColumn("L17Spe", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL17Spe)
            '
            Me.dcL18Red = New System.Data.DataColumn("L18Red", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL18Red)
            '
            Me.dcL18Spe = New System.Data.DataColumn("L18Spe", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL18Spe)
            '
            Me.dcL19Red = New System.Data.DataColumn("L19Red", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL19Red)
            '
            Me.dcL20CURitenute = New System.Data.DataColumn("L20CURitenute", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' L20CURitenute, L20AltreRit and L20Red have the same layout as L33CURitenute,
            ' L33AltreRit and L33 further on, except that the third L33 member is named just
            ' "L33". The two groups sit at 178 to 180 and 244 to 246, and the table links neither
            ' group's columns to each other.
            Me.Columns.Add(Me.dcL20CURitenute)
            '
            Me.dcL20AltreRit = New System.Data.DataColumn("L20AltreRit", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL20AltreRit)
            '
            Me.dcL20Red = New System.Data.DataColumn("L20Red", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL20Red)
            '
            Me.dcCalc_L_IIB = New System.Data.DataColumn("Calc_L_IIB", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' Calc_L_IIB, at ordinal 181, sits between L20 and L21. Calc_L_III, at 191, sits
            ' between QuotaCampione and L25. Like Calc_L at 9, both are Int16 with no default.
            Me.Columns.Add(Me.dcCalc_L_IIB)
            '
            Me.dcL21Red = New System.Data.DataColumn("L21Red", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL21Red)
            '
            Me.dcL21RedCampione = New System.Data.DataColumn("L21RedCampione", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' L21RedCampione is one of three column names containing "Campione", together with
            ' QuotaCampione and TotRedCampione. A search for names containing "Campione" finds
            ' those three, but not L28SportProCamp or L29SportDilCamp, which end in "Camp".
            Me.Columns.Add(Me.dcL21RedCampione)
            '
            Me.dcL22Red = New System.Data.DataColumn("L22Red", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL22Red)
            '
            Me.dcL22Spe = New System.Data.DataColumn("L22Spe", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL22Spe)
            '
            Me.dcL23Red = New System.Data.DataColumn("L23Red", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL23Red)
            '
            Me.dcL23Spe = New System.Data.DataColumn("L23Spe", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL23Spe)
            '
            Me.dcL24Redc1 = New System.Data.DataColumn("L24Redc1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' L24 is split. L24Redc1 and L24Redc3 are added here at 188 and 189, while L24c2 and
            ' L24c4 come after the Sys_ columns at 254 and 255. The names differ too: only the
            ' odd-numbered pair carries "Red", so "L24Redc2" matches nothing.
            Me.Columns.Add(Me.dcL24Redc1)
            '
            Me.dcL24Redc3 = New System.Data.DataColumn("L24Redc3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL24Redc3)
            '
            Me.dcQuotaCampione = New System.Data.DataColumn("QuotaCampione", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcQuotaCampione)
            '
            Me.dcCalc_L_III = New System.Data.DataColumn("Calc_L_III", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCalc_L_III)
            '
            Me.dcL25Punto4CU_B = New System.Data.DataColumn("L25Punto4CU_B", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL25Punto4CU_B)
            '
            Me.dcL25AltriDati = New System.Data.DataColumn("L25AltriDati", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL25AltriDati)
            '
            Me.dcL25 = New System.Data.DataColumn("L25", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' The amount column here is named exactly like its block, "L25", alongside
            ' L25Punto4CU_B, L25AltriDati and L25Bis. L25B follows the same pattern, so the string
            ' "L25B" is both a prefix and the name of a column. L26, L26B to L26D, L27 and L27B
            ' are named the same way.
            Me.Columns.Add(Me.dcL25)
            '
            Me.dcL25Bis = New System.Data.DataColumn("L25Bis", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL25Bis)
            '
            Me.dcL25BPunto4CU_B = New System.Data.DataColumn("L25BPunto4CU_B", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL25BPunto4CU_B)
            '
            Me.dcL25BAltriDati = New System.Data.DataColumn("L25BAltriDati", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL25BAltriDati)
            '
            Me.dcL25B = New System.Data.DataColumn("L25B", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL25B)
            '
            Me.dcL25BBis = New System.Data.DataColumn("L25BBis", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL25BBis)
            '
            Me.dcL26_SoggPrev = New System.Data.DataColumn("L26_SoggPrev", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' In the L26 to L26D blocks, as in L27, L27B and L29, SoggPrev is joined to the prefix
            ' with an underscore, for example L26_SoggPrev. The L15 blocks use SoggPrevB with no
            ' underscore instead. Lookups by name ignore case but not underscores, so names must
            ' be spelled exactly as declared.
            Me.Columns.Add(Me.dcL26_SoggPrev)
            '
            Me.dcL26AltriDati = New System.Data.DataColumn("L26AltriDati", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL26AltriDati)
            '
            Me.dcL26TipoComp = New System.Data.DataColumn("L26TipoComp", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' L26TipoComp is one of four Int16 TipoComp columns, one per L26 block. The L1 and L2
            ' blocks use Tipo instead, so a name built with the suffix "Tipo" for an L26 block
            ' returns Nothing.
            Me.Columns.Add(Me.dcL26TipoComp)
            '
            Me.dcL26 = New System.Data.DataColumn("L26", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Each of the four L26 blocks has four columns: _SoggPrev, AltriDati, TipoComp and the
            ' amount named after the block. Together they fill ordinals 200 to 215, so block k's
            ' amount sits at 203 + 4 × k; L26C, with k = 2, is at 211.
            Me.Columns.Add(Me.dcL26)
            '
            Me.dcL26B_SoggPrev = New System.Data.DataColumn("L26B_SoggPrev", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL26B_SoggPrev)
            '
            Me.dcL26BAltriDati = New System.Data.DataColumn("L26BAltriDati", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL26BAltriDati)
            '
            Me.dcL26BTipoComp = New System.Data.DataColumn("L26BTipoComp", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL26BTipoComp)
            '
            Me.dcL26B = New System.Data.DataColumn("L26B", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL26B)
            '
            Me.dcL26C_SoggPrev = New System.Data.DataColumn("L26C_SoggPrev", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL26C_SoggPrev)
            '
            Me.dcL26CAltriDati = New System.Data.DataColumn("L26CAltriDati", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL26CAltriDati)
            '
            Me.dcL26CTipoComp = New System.Data.DataColumn("L26CTipoComp", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL26CTipoComp)
            '
            Me.dcL26C = New System.Data.DataColumn("L26C", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL26C)
            '
            Me.dcL26D_SoggPrev = New System.Data.DataColumn("L26D_SoggPrev", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL26D_SoggPrev)
            '
            Me.dcL26DAltriDati = New System.Data.DataColumn("L26DAltriDati", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL26DAltriDati)
            '
            Me.dcL26DTipoComp = New System.Data.DataColumn("L26DTipoComp", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL26DTipoComp)
            '
            Me.dcL26D = New System.Data.DataColumn("L26D", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL26D)
            '
            Me.dcL26_ReddCassPrev = New System.Data.DataColumn("L26_ReddCassPrev", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' L26_ReddCassPrev is Int16, while ReddAltreCasse next to it is Int64. Values in
            ' L26_ReddCassPrev are therefore limited to the Int16 range.
            Me.Columns.Add(Me.dcL26_ReddCassPrev)
            '
            Me.dcReddAltreCasse = New System.Data.DataColumn("ReddAltreCasse", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' ReddAltreCasse, at ordinal 217, has no L26 prefix, although it directly follows
            ' L26_ReddCassPrev at 216. Code that gathers L26 columns by name prefix misses it.
            Me.Columns.Add(Me.dcReddAltreCasse)
            '
            Me.dcL27Punto4CU_C = New System.Data.DataColumn("L27Punto4CU_C", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL27Punto4CU_C)
            '
            Me.dcL27Punto4CU_D = New System.Data.DataColumn("L27Punto4CU_D", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL27Punto4CU_D)
            '
            Me.dcL27_SoggPrev = New System.Data.DataColumn("L27_SoggPrev", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL27_SoggPrev)
            '
            Me.dcL27AltriDati = New System.Data.DataColumn("L27AltriDati", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL27AltriDati)
            '
            Me.dcCalcL27 = New System.Data.DataColumn("CalcL27", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' CalcL27 is an Int16 in the middle of the L27 block. L27 has seven columns at 218 to
            ' 224: Punto4CU_C, Punto4CU_D, L27_SoggPrev, AltriDati, CalcL27, L27 and L27Bis. L27B
            ' repeats them at 225 to 231, with L27B_SoggPrev and CalcL27B in the same positions.
            Me.Columns.Add(Me.dcCalcL27)
            '
            Me.dcL27 = New System.Data.DataColumn("L27", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL27)
            '
            Me.dcL27Bis = New System.Data.DataColumn("L27Bis", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL27Bis)
            '
            Me.dcL27BPunto4CU_C = New System.Data.DataColumn("L27BPunto4CU_C", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL27BPunto4CU_C)
            '
            Me.dcL27BPunto4CU_D = New System.Data.DataColumn("L27BPunto4CU_D", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL27BPunto4CU_D)
            '
            Me.dcL27B_SoggPrev = New System.Data.DataColumn("L27B_SoggPrev", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL27B_SoggPrev)
            '
            Me.dcL27BAltriDati = New System.Data.DataColumn("L27BAltriDati", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL27BAltriDati)
            '
            Me.dcCalcL27B = New System.Data.DataColumn("CalcL27B", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCalcL27B)
            '
            Me.dcL27B = New System.Data.DataColumn("L27B", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL27B)
            '
            Me.dcL27BBis = New System.Data.DataColumn("L27BBis", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL27BBis)
            '
            Me.dcL28SportProCamp = New System.Data.DataColumn("L28SportProCamp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' L28 has two Int64 columns, SportProCamp and SportPro. L29 has the matching
            ' SportDilCamp and SportDil, plus an Int16 L29_SoggPrev that L28 lacks. The Camp and
            ' non-Camp columns are stored separately, and neither is derived from the other.
            Me.Columns.Add(Me.dcL28SportProCamp)
            '
            Me.dcL28SportPro = New System.Data.DataColumn("L28SportPro", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL28SportPro)
            '
            Me.dcL29_SoggPrev = New System.Data.DataColumn("L29_SoggPrev", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL29_SoggPrev)
            '
            Me.dcL29SportDilCamp = New System.Data.DataColumn("L29SportDilCamp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL29SportDilCamp)
            '
            Me.dcL29SportDil = New System.Data.DataColumn("L29SportDil", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL29SportDil)
            '
            Me.dcL30 = New System.Data.DataColumn("L30", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL30)
            '
            Me.dcL31_Eta = New System.Data.DataColumn("L31_Eta", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' L31_Eta is an Int16 with an underscore, while the four L31 columns after it are
            ' Int64. L31Ded1_40 is a name of its own, not a variant derived from L31Ded1. In
            ' Select filters, names made of letters, digits and underscores, such as L31Ded1_40,
            ' can be written without brackets.
            Me.Columns.Add(Me.dcL31_Eta)
            '
            Me.dcL31Ded1 = New System.Data.DataColumn("L31Ded1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL31Ded1)
            '
            Me.dcL31Ded1_40 = New System.Data.DataColumn("L31Ded1_40", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL31Ded1_40)
            '
            Me.dcL31Ded2 = New System.Data.DataColumn("L31Ded2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL31Ded2)
            '
            Me.dcL31 = New System.Data.DataColumn("L31", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL31)
            '
            Me.dcL32 = New System.Data.DataColumn("L32", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' L30, at 237, and L32, at 243, are single Int64 columns named only by their line,
            ' like L25 and L26. The five L31 columns lie between them at 238 to 242.
            Me.Columns.Add(Me.dcL32)
            '
            Me.dcL33CURitenute = New System.Data.DataColumn("L33CURitenute", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL33CURitenute)
            '
            Me.dcL33AltreRit = New System.Data.DataColumn("L33AltreRit", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL33AltreRit)
            '
            Me.dcL33 = New System.Data.DataColumn("L33", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL33)
            '
            Me.dcL34c1 = New System.Data.DataColumn("L34c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL34c1)
            '
            Me.dcL34c2 = New System.Data.DataColumn("L34c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcL34c2)
            '
            Me.dcL34c3 = New System.Data.DataColumn("L34c3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' The L34 columns are numbered c1 to c3 without "Red", like L24c2 and L24c4, while L12
            ' and the odd L24 pair use "Redc". TotRedCampione follows at 250 as the last column
            ' before Sys_NumArc.
            Me.Columns.Add(Me.dcL34c3)
            '
            Me.dcTotRedCampione = New System.Data.DataColumn("TotRedCampione", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcTotRedCampione)
            '
            Me.dcSys_NumArc = New System.Data.DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Sys_NumArc has no "PK" marker, yet it is the third column of the unique constraint
            ' below. Removing or renaming it therefore breaks the constraint as well as this
            ' column. As a key column it cannot be null, and with a MaxLength of 3 it accepts
            ' "001" but refuses "0001".
            Me.dcSys_NumArc.MaxLength = 3
            ' Sys_NumArc takes ordinal 251, so the three key columns sit at 4, 5 and 251. After it
            ' come Sys_Identity at 252 and Sys_NumDic at 253, and then the two L24 columns at 254
            ' and 255.
            Me.Columns.Add(Me.dcSys_NumArc)
            '
            Me.dcSys_Identity = New System.Data.DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' The table fills Sys_Identity itself: with seed 1 and step 1, new rows get 1, 2, 3
            ' and so on in the order they are created. Rows made through NewRow receive a value
            ' this way, which satisfies AllowDBNull False. The column is not part of the key and
            ' has no unique constraint, so values written explicitly are not checked for
            ' duplicates.
            Me.dcSys_Identity.AllowDBNull = False
            ' AutoIncrement needs an integer type, and Int32 satisfies it. NewRow takes the next
            ' value when the row is created, even if that row is never added. A discarded row
            ' therefore leaves a gap: if NewRow is called twice on an empty table and only the
            ' second row is added, the table holds Sys_Identity 2 and no row numbered 1.
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            ' AutoIncrementStep refuses 0 with ArgumentException. A negative step counts downward
            ' from the seed, so a seed of -1 with a step of -1 would give -1, -2, -3 in place of
            ' the 1, 2, 3 produced here.
            Me.dcSys_Identity.AutoIncrementStep = 1
            ' Sys_Identity joins the table at ordinal 252 with its counter already set up, so on
            ' an empty table the first NewRow gets 1. Its values are Int32, so reading them into
            ' an Integer with CInt is enough, unlike the Int64 amount columns, which need Long.
            Me.Columns.Add(Me.dcSys_Identity)
            '
            Me.dcSys_NumDic = New System.Data.DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' Sys_NumDic has no default and no auto-increment, so it stays DBNull until it is set,
            ' and adding a row before assigning it raises NoNullAllowedException. It is not part
            ' of the key, so two rows with different Sys_NumDic values but the same
            ' ChiavePadre+ChiaveCustom+Sys_NumArc still collide.
            Me.dcSys_NumDic.AllowDBNull = False
            ' Sys_NumDic, at ordinal 253, is Int32, a wider type than the Int16 columns NumMod_IB
            ' and NumIns_L10, so it accepts values up to 2,147,483,647. AllowDBNull is set before
            ' the column is added, so the rule applies as soon as the column joins the table. A
            ' row made with NewRow is refused by Rows.Add until Sys_NumDic and the three key
            ' columns are set, while Sys_Identity fills itself.
            Me.Columns.Add(Me.dcSys_NumDic)
            '
            Me.dcL24c2 = New System.Data.DataColumn("L24c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' L24c2 and L24c4 are added after the Sys_ columns, so their ordinals come last
            ' instead of next to L24Redc1 and L24Redc3. A column's position follows the order of
            ' the Add calls. Moving these lines would shift the ordinal of every column after the
            ' new spot, which matters to anything that reads columns by index.
            Me.Columns.Add(Me.dcL24c2)
            '
            Me.dcL24c4 = New System.Data.DataColumn("L24c4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' The unique constraint that follows must stay after the Columns.Add calls for
            ' ChiavePadre, ChiaveCustom and Sys_NumArc, because it is built from those column
            ' objects and they must already belong to this table. A table can have only one
            ' constraint marked as primary key, so a second UniqueConstraint created with
            ' isPrimaryKey True would be rejected.
            Me.Columns.Add(Me.dcL24c4)
            '
            ' vincolo UNIQUE dei Figli su ChiavePadre+ChiaveCustom+Sys_NumArc
            Me.Constraints.Add(New System.Data.UniqueConstraint("Uqc740_642", New Data.DataColumn() {Me.dcChiavePadre, Me.dcChiaveCustom, Me.dcSys_NumArc}, True))


        End Sub
#End Region

    End Class

End Class
