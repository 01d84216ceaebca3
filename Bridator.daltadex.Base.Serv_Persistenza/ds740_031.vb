Partial Public Class ds740_031
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _740_031DataTable

        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Columns are created and added in a fixed order, and each column's ordinal is its
        ''' position in that order. Inserting, removing or moving a column here shifts the
        ''' ordinal of every column after it. That matters to any access by index rather than by
        ''' name. Column names must be unique within the table, ignoring case, and a duplicate
        ''' name makes Columns.Add throw. Every column uses MappingType.Element, so each value
        ''' is written as its own child element when the data is serialized to XML.
        ''' </summary>
        Private Sub InitClass()
            ' MaxLength is enforced on string columns, so assigning a longer value throws
            ' rather than truncating. FLAG, FlagEdit and ForzaQuadro each take at most one
            ' character. An empty string is accepted and is distinct from DBNull.
            dcFLAG = New System.Data.DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' The limit counts characters, as String.Length does, so "A" fits and "AB" does not.
            ' It is set before Columns.Add, while the column belongs to no table and has no stored
            ' values to check it against.
            dcFLAG.MaxLength = 1
            ' Counting from an empty column set, FLAG is added first and gets ordinal 0. Each
            ' later Columns.Add call takes the next number: DatVar 1, OraVar 2, FlagEdit 3,
            ' ChiavePadre 4, ChiaveCustom 5, Calc_EC 6 and TipoInsSezI 7. Code that reads row(3)
            ' gets FlagEdit only while this order holds.
            Columns.Add(dcFLAG)

            ' DatVar and OraVar are plain strings of at most 6 and 4 characters, not DateTime
            ' values. The table performs no date or time validation, so any text within the
            ' length limit is accepted.
            dcDatVar = New System.Data.DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Six characters is the full allowance, so "123456" fits and "1234567" throws on
            ' assignment. A shorter value such as "12" is stored exactly as given, with no padding
            ' to six characters.
            dcDatVar.MaxLength = 6
            Columns.Add(dcDatVar)

            ' OraVar has its own limit of four characters, separate from DatVar's six. Nothing in
            ' the table ties one column's value to the other's, so a row may hold a DatVar with a
            ' null OraVar, or the reverse.
            dcOraVar = New System.Data.DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            Columns.Add(dcOraVar)

            ' FlagEdit and FLAG are independent columns with the same one-character limit. Setting
            ' one leaves the other as it was, which is DBNull on a fresh row.
            dcFlagEdit = New System.Data.DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            Columns.Add(dcFlagEdit)

            ' ChiavePadre holds at most 4 characters and ChiaveCustom at most 3. A longer key
            ' is rejected when assigned, not cut short, so callers must size keys before
            ' storing them.
            dcChiavePadre = New System.Data.DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Key values are compared using the table's CaseSensitive setting, which is False
            ' unless the table or its DataSet changes it. Two ChiavePadre values that differ only
            ' in letter case therefore count as equal for the primary key set at the end of this
            ' method.
            dcChiavePadre.MaxLength = 4
            ' The "PK" entry is only metadata in ExtendedProperties, and ADO.NET does not act
            ' on it by itself. The key the table actually enforces comes from the unique
            ' constraint at the end of this method.
            dcChiavePadre.ExtendedProperties.Add("PK", True)
            ' The PK entry is attached before the column joins the table and stays on the same
            ' DataColumn object, so ChiavePadreColumn.ExtendedProperties("PK") later returns the
            ' boxed True stored here.
            Columns.Add(dcChiavePadre)

            dcChiaveCustom = New System.Data.DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Three characters is tighter than the four allowed for ChiavePadre, so a value that
            ' fits one key column does not always fit the other. "ABCD" is accepted as ChiavePadre
            ' but throws when assigned to ChiaveCustom.
            dcChiaveCustom.MaxLength = 3
            ' As with ChiavePadre, this marks the column as key metadata only. Enforcement
            ' comes from the unique constraint below.
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            ' ChiaveCustom takes ordinal 5, directly after ChiavePadre. Key lookups, however,
            ' follow the order of the columns in the constraint rather than their ordinals.
            Columns.Add(dcChiaveCustom)

            ' Calc_EC and TipoInsSezI are Int16, so values must lie between -32768 and 32767.
            ' A value outside that range fails conversion when assigned. Both columns allow
            ' nulls and have no default.
            dcCalc_EC = New System.Data.DataColumn("Calc_EC", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' Calc_EC takes ordinal 6. A row made with NewRow holds DBNull here and Rows.Add
            ' accepts it that way, so a missing value only shows up when the field is read and
            ' converted.
            Columns.Add(dcCalc_EC)

            dcTipoInsSezI = New System.Data.DataColumn("TipoInsSezI", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' TipoInsSezI takes ordinal 7, the last column before the per-line amounts begin at 8.
            Columns.Add(dcTipoInsSezI)

            ' Each EC line from 1 to 18 gets five Int64 amounts, always added in the same
            ' order: EccPreg, Dec, ValCiv, ValFis, EccResidua. The amounts have no default and
            ' allow nulls. An amount never entered therefore reads as DBNull rather than zero,
            ' and callers must test for DBNull before converting. Int64 holds whole numbers
            ' only.
            dcEC1_EccPreg = New System.Data.DataColumn("EC1_EccPreg", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' The amounts start at ordinal 8, and each line takes five consecutive ordinals.
            ' Amount k of line n, with k from 0 for EccPreg to 4 for EccResidua, sits at 8 + 5 ×
            ' (n − 1) + k. EC1_EccPreg is therefore 8 and EC1_EccResidua is 12.
            Columns.Add(dcEC1_EccPreg)

            dcEC1_Dec = New System.Data.DataColumn("EC1_Dec", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Int64 reaches at most 9,223,372,036,854,775,807, so amounts far beyond what the
            ' Int16 columns could hold fit here. A value past that bound fails conversion when
            ' assigned.
            Columns.Add(dcEC1_Dec)

            dcEC1_ValCiv = New System.Data.DataColumn("EC1_ValCiv", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcEC1_ValCiv)

            dcEC1_ValFis = New System.Data.DataColumn("EC1_ValFis", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcEC1_ValFis)

            dcEC1_EccResidua = New System.Data.DataColumn("EC1_EccResidua", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcEC1_EccResidua)

            dcEC2_EccPreg = New System.Data.DataColumn("EC2_EccPreg", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcEC2_EccPreg)

            dcEC2_Dec = New System.Data.DataColumn("EC2_Dec", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcEC2_Dec)

            dcEC2_ValCiv = New System.Data.DataColumn("EC2_ValCiv", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcEC2_ValCiv)

            dcEC2_ValFis = New System.Data.DataColumn("EC2_ValFis", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcEC2_ValFis)

            dcEC2_EccResidua = New System.Data.DataColumn("EC2_EccResidua", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcEC2_EccResidua)

            dcEC3_EccPreg = New System.Data.DataColumn("EC3_EccPreg", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcEC3_EccPreg)

            dcEC3_Dec = New System.Data.DataColumn("EC3_Dec", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcEC3_Dec)

            dcEC3_ValCiv = New System.Data.DataColumn("EC3_ValCiv", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcEC3_ValCiv)

            dcEC3_ValFis = New System.Data.DataColumn("EC3_ValFis", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcEC3_ValFis)

            dcEC3_EccResidua = New System.Data.DataColumn("EC3_EccResidua", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcEC3_EccResidua)

            dcEC4_EccPreg = New System.Data.DataColumn("EC4_EccPreg", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcEC4_EccPreg)

            dcEC4_Dec = New System.Data.DataColumn("EC4_Dec", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcEC4_Dec)

            dcEC4_ValCiv = New System.Data.DataColumn("EC4_ValCiv", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcEC4_ValCiv)

            dcEC4_ValFis = New System.Data.DataColumn("EC4_ValFis", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcEC4_ValFis)

            dcEC4_EccResidua = New System.Data.DataColumn("EC4_EccResidua", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcEC4_EccResidua)

            dcEC5_EccPreg = New System.Data.DataColumn("EC5_EccPreg", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcEC5_EccPreg)

            dcEC5_Dec = New System.Data.DataColumn("EC5_Dec", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcEC5_Dec)

            dcEC5_ValCiv = New System.Data.DataColumn("EC5_ValCiv", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcEC5_ValCiv)

            dcEC5_ValFis = New System.Data.DataColumn("EC5_ValFis", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcEC5_ValFis)

            dcEC5_EccResidua = New System.Data.DataColumn("EC5_EccResidua", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcEC5_EccResidua)

            dcEC6_EccPreg = New System.Data.DataColumn("EC6_EccPreg", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcEC6_EccPreg)

            dcEC6_Dec = New System.Data.DataColumn("EC6_Dec", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcEC6_Dec)

            dcEC6_ValCiv = New System.Data.DataColumn("EC6_ValCiv", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcEC6_ValCiv)

            dcEC6_ValFis = New System.Data.DataColumn("EC6_ValFis", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcEC6_ValFis)

            dcEC6_EccResidua = New System.Data.DataColumn("EC6_EccResidua", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcEC6_EccResidua)

            dcEC7_EccPreg = New System.Data.DataColumn("EC7_EccPreg", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcEC7_EccPreg)

            dcEC7_Dec = New System.Data.DataColumn("EC7_Dec", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcEC7_Dec)

            dcEC7_ValCiv = New System.Data.DataColumn("EC7_ValCiv", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcEC7_ValCiv)

            dcEC7_ValFis = New System.Data.DataColumn("EC7_ValFis", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcEC7_ValFis)

            dcEC7_EccResidua = New System.Data.DataColumn("EC7_EccResidua", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcEC7_EccResidua)

            dcEC8_EccPreg = New System.Data.DataColumn("EC8_EccPreg", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcEC8_EccPreg)

            dcEC8_Dec = New System.Data.DataColumn("EC8_Dec", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcEC8_Dec)

            dcEC8_ValCiv = New System.Data.DataColumn("EC8_ValCiv", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcEC8_ValCiv)

            dcEC8_ValFis = New System.Data.DataColumn("EC8_ValFis", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcEC8_ValFis)

            dcEC8_EccResidua = New System.Data.DataColumn("EC8_EccResidua", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcEC8_EccResidua)

            dcEC9_EccPreg = New System.Data.DataColumn("EC9_EccPreg", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcEC9_EccPreg)

            dcEC9_Dec = New System.Data.DataColumn("EC9_Dec", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcEC9_Dec)

            dcEC9_ValCiv = New System.Data.DataColumn("EC9_ValCiv", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcEC9_ValCiv)

            dcEC9_ValFis = New System.Data.DataColumn("EC9_ValFis", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcEC9_ValFis)

            dcEC9_EccResidua = New System.Data.DataColumn("EC9_EccResidua", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcEC9_EccResidua)

            dcEC10_EccPreg = New System.Data.DataColumn("EC10_EccPreg", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcEC10_EccPreg)

            dcEC10_Dec = New System.Data.DataColumn("EC10_Dec", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcEC10_Dec)

            dcEC10_ValCiv = New System.Data.DataColumn("EC10_ValCiv", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcEC10_ValCiv)

            dcEC10_ValFis = New System.Data.DataColumn("EC10_ValFis", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcEC10_ValFis)

            dcEC10_EccResidua = New System.Data.DataColumn("EC10_EccResidua", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcEC10_EccResidua)

            dcEC11_EccPreg = New System.Data.DataColumn("EC11_EccPreg", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcEC11_EccPreg)

            dcEC11_Dec = New System.Data.DataColumn("EC11_Dec", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcEC11_Dec)

            dcEC11_ValCiv = New System.Data.DataColumn("EC11_ValCiv", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcEC11_ValCiv)

            dcEC11_ValFis = New System.Data.DataColumn("EC11_ValFis", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcEC11_ValFis)

            dcEC11_EccResidua = New System.Data.DataColumn("EC11_EccResidua", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcEC11_EccResidua)

            dcEC12_EccPreg = New System.Data.DataColumn("EC12_EccPreg", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcEC12_EccPreg)

            dcEC12_Dec = New System.Data.DataColumn("EC12_Dec", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcEC12_Dec)

            dcEC12_ValCiv = New System.Data.DataColumn("EC12_ValCiv", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcEC12_ValCiv)

            dcEC12_ValFis = New System.Data.DataColumn("EC12_ValFis", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcEC12_ValFis)

            dcEC12_EccResidua = New System.Data.DataColumn("EC12_EccResidua", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcEC12_EccResidua)

            dcEC13_EccPreg = New System.Data.DataColumn("EC13_EccPreg", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcEC13_EccPreg)

            dcEC13_Dec = New System.Data.DataColumn("EC13_Dec", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcEC13_Dec)

            dcEC13_ValCiv = New System.Data.DataColumn("EC13_ValCiv", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcEC13_ValCiv)

            dcEC13_ValFis = New System.Data.DataColumn("EC13_ValFis", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcEC13_ValFis)

            dcEC13_EccResidua = New System.Data.DataColumn("EC13_EccResidua", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcEC13_EccResidua)

            dcEC14_EccPreg = New System.Data.DataColumn("EC14_EccPreg", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcEC14_EccPreg)

            dcEC14_Dec = New System.Data.DataColumn("EC14_Dec", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcEC14_Dec)

            dcEC14_ValCiv = New System.Data.DataColumn("EC14_ValCiv", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcEC14_ValCiv)

            dcEC14_ValFis = New System.Data.DataColumn("EC14_ValFis", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcEC14_ValFis)

            dcEC14_EccResidua = New System.Data.DataColumn("EC14_EccResidua", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcEC14_EccResidua)

            dcEC15_EccPreg = New System.Data.DataColumn("EC15_EccPreg", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcEC15_EccPreg)

            dcEC15_Dec = New System.Data.DataColumn("EC15_Dec", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcEC15_Dec)

            dcEC15_ValCiv = New System.Data.DataColumn("EC15_ValCiv", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcEC15_ValCiv)

            dcEC15_ValFis = New System.Data.DataColumn("EC15_ValFis", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcEC15_ValFis)

            dcEC15_EccResidua = New System.Data.DataColumn("EC15_EccResidua", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcEC15_EccResidua)

            dcEC16_EccPreg = New System.Data.DataColumn("EC16_EccPreg", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcEC16_EccPreg)

            dcEC16_Dec = New System.Data.DataColumn("EC16_Dec", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcEC16_Dec)

            dcEC16_ValCiv = New System.Data.DataColumn("EC16_ValCiv", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcEC16_ValCiv)

            dcEC16_ValFis = New System.Data.DataColumn("EC16_ValFis", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcEC16_ValFis)

            dcEC16_EccResidua = New System.Data.DataColumn("EC16_EccResidua", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcEC16_EccResidua)

            dcEC17_EccPreg = New System.Data.DataColumn("EC17_EccPreg", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcEC17_EccPreg)

            dcEC17_Dec = New System.Data.DataColumn("EC17_Dec", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcEC17_Dec)

            dcEC17_ValCiv = New System.Data.DataColumn("EC17_ValCiv", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcEC17_ValCiv)

            dcEC17_ValFis = New System.Data.DataColumn("EC17_ValFis", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcEC17_ValFis)

            dcEC17_EccResidua = New System.Data.DataColumn("EC17_EccResidua", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcEC17_EccResidua)

            dcEC18_EccPreg = New System.Data.DataColumn("EC18_EccPreg", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcEC18_EccPreg)

            dcEC18_Dec = New System.Data.DataColumn("EC18_Dec", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcEC18_Dec)

            dcEC18_ValCiv = New System.Data.DataColumn("EC18_ValCiv", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcEC18_ValCiv)

            dcEC18_ValFis = New System.Data.DataColumn("EC18_ValFis", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcEC18_ValFis)

            dcEC18_EccResidua = New System.Data.DataColumn("EC18_EccResidua", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcEC18_EccResidua)

            dcEC8_Man = New System.Data.DataColumn("EC8_Man", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcEC8_Man)

            ' Like the line amounts, each Man column is a nullable Int64 with no default, so an
            ' unset value reads as DBNull rather than zero.
            dcEC9_Man = New System.Data.DataColumn("EC9_Man", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcEC9_Man)

            dcEC10_Man = New System.Data.DataColumn("EC10_Man", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcEC10_Man)

            dcEC11_Man = New System.Data.DataColumn("EC11_Man", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcEC11_Man)

            dcEC13_Man = New System.Data.DataColumn("EC13_Man", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcEC13_Man)

            dcEC14_Man = New System.Data.DataColumn("EC14_Man", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcEC14_Man)

            dcEC15_Man = New System.Data.DataColumn("EC15_Man", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcEC15_Man)

            dcEC16_Man = New System.Data.DataColumn("EC16_Man", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcEC16_Man)

            dcEC17_Man = New System.Data.DataColumn("EC17_Man", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' EC17_Man is the last Man column, at ordinal 106.
            Columns.Add(dcEC17_Man)

            dcEC1_Bar = New System.Data.DataColumn("EC1_Bar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Only the length is limited, so the table accepts any single character here and does
            ' not restrict which characters may appear.
            dcEC1_Bar.MaxLength = 1
            Columns.Add(dcEC1_Bar)

            dcEC2_Bar = New System.Data.DataColumn("EC2_Bar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcEC2_Bar.MaxLength = 1
            Columns.Add(dcEC2_Bar)

            dcEC3_Bar = New System.Data.DataColumn("EC3_Bar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcEC3_Bar.MaxLength = 1
            Columns.Add(dcEC3_Bar)

            dcEC4_Bar = New System.Data.DataColumn("EC4_Bar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcEC4_Bar.MaxLength = 1
            Columns.Add(dcEC4_Bar)

            dcEC5_Bar = New System.Data.DataColumn("EC5_Bar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcEC5_Bar.MaxLength = 1
            Columns.Add(dcEC5_Bar)

            dcEC6_Bar = New System.Data.DataColumn("EC6_Bar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcEC6_Bar.MaxLength = 1
            Columns.Add(dcEC6_Bar)

            dcEC8_Bar = New System.Data.DataColumn("EC8_Bar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcEC8_Bar.MaxLength = 1
            Columns.Add(dcEC8_Bar)

            dcEC9_Bar = New System.Data.DataColumn("EC9_Bar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcEC9_Bar.MaxLength = 1
            Columns.Add(dcEC9_Bar)

            dcEC10_Bar = New System.Data.DataColumn("EC10_Bar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcEC10_Bar.MaxLength = 1
            Columns.Add(dcEC10_Bar)

            dcEC11_Bar = New System.Data.DataColumn("EC11_Bar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcEC11_Bar.MaxLength = 1
            Columns.Add(dcEC11_Bar)

            dcEC13_Bar = New System.Data.DataColumn("EC13_Bar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcEC13_Bar.MaxLength = 1
            Columns.Add(dcEC13_Bar)

            dcEC14_Bar = New System.Data.DataColumn("EC14_Bar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcEC14_Bar.MaxLength = 1
            Columns.Add(dcEC14_Bar)

            dcEC15_Bar = New System.Data.DataColumn("EC15_Bar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcEC15_Bar.MaxLength = 1
            Columns.Add(dcEC15_Bar)

            dcEC16_Bar = New System.Data.DataColumn("EC16_Bar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcEC16_Bar.MaxLength = 1
            Columns.Add(dcEC16_Bar)

            ' EC17_Bar is the last Bar column, at ordinal 121.
            dcEC17_Bar = New System.Data.DataColumn("EC17_Bar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcEC17_Bar.MaxLength = 1
            Columns.Add(dcEC17_Bar)

            ' One character at most, the same limit as FLAG and FlagEdit.
            dcForzaQuadro = New System.Data.DataColumn("ForzaQuadro", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcForzaQuadro.MaxLength = 1
            ' ForzaQuadro is added at ordinal 122, after every EC column, and it is not part of
            ' the key.
            Columns.Add(dcForzaQuadro)

            ' At most 3 characters. Because this column belongs to the primary key set by the
            ' constraint below, it may not be null once that constraint is in place.
            dcSys_NumArc = New System.Data.DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' The three-character limit matches ChiaveCustom's. As with the other key columns, a
            ' longer value throws on assignment instead of being shortened into a value that might
            ' match another row's key.
            dcSys_NumArc.MaxLength = 3
            ' Sys_NumArc takes ordinal 123. The constraint below makes the primary key
            ' ChiavePadre, ChiaveCustom and Sys_NumArc in that order, so Rows.Find expects the
            ' three values in that order, as in Rows.Find(New Object() {padre, custom, numArc}),
            ' not in ordinal order.
            Columns.Add(dcSys_NumArc)

            ' Sys_Identity is not in the unique constraint this method adds, so the table does not
            ' stop two rows from holding the same value, for example when one is assigned by hand.
            dcSys_Identity = New System.Data.DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' Because auto-increment supplies a value for each new row, refusing nulls does
            ' not burden callers. It only rejects an explicit DBNull assigned to the column.
            dcSys_Identity.AllowDBNull = False
            ' Auto-increment fills Sys_Identity when a row is created with NewRow, so callers
            ' need not set it. With seed 1 and step 1, the first three new rows get 1, 2 and
            ' 3. The counter belongs to this table instance, so a freshly built table starts
            ' again from 1.
            dcSys_Identity.AutoIncrement = True
            ' The seed is the number given to the first new row. With a seed of 100 and the same
            ' step, rows would be numbered 100, 101 and 102.
            dcSys_Identity.AutoIncrementSeed = 1
            ' A row made with NewRow but never added to Rows still uses up its number, so the
            ' values seen in the table can have gaps, such as 1, 2 and 4 when the third new row
            ' was discarded.
            dcSys_Identity.AutoIncrementStep = 1
            ' Sys_Identity is added at ordinal 124, just before Sys_NumDic.
            Columns.Add(dcSys_Identity)

            ' Sys_NumDic is a plain Int32 with no auto-increment, so its value always comes
            ' from the caller.
            dcSys_NumDic = New System.Data.DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' No default value is set and nulls are refused. Every row must therefore get a
            ' Sys_NumDic value before it is added to the table. A row left unset fails on
            ' Rows.Add with a NoNullAllowedException.
            dcSys_NumDic.AllowDBNull = False
            ' Sys_NumDic is the last column added, at ordinal 125, so the table ends up with 126
            ' columns numbered 0 to 125. It is not part of the primary key, so several rows may
            ' share the same Sys_NumDic value.
            Columns.Add(dcSys_NumDic)

            ' The third argument makes this the table's primary key as well as a uniqueness
            ' rule. ChiavePadre, ChiaveCustom and Sys_NumArc together must differ on every
            ' row, and none of the three may be null. Adding a row that repeats an existing
            ' triple throws a ConstraintException instead of replacing the old row. The
            ' constraint must be added after all three columns are in Columns, because a
            ' constraint over a column the table does not own is refused. Its name must stay
            ' unique among this table's constraints, or adding it throws.
            Constraints.Add(New System.Data.UniqueConstraint("Uqc740_031", New System.Data.DataColumn() {dcChiavePadre, dcChiaveCustom, dcSys_NumArc}, True))
        End Sub 'InitClass

        ''' <summary>
        ''' Each accessor returns the DataColumn object built in InitClass, the same instance on
        ''' every call. Before InitClass has run, the field is Nothing. Using these accessors
        ''' instead of name strings means a renamed column breaks at compile time rather than at
        ''' run time.
        ''' </summary>
        Public ReadOnly Property FLAGColumn() As System.Data.DataColumn
            Get
                ' FLAGColumn gives the ordinal-0 column, so row(FLAGColumn) and row(0) read the
                ' same field only while FLAG stays first in InitClass. Passing the column object
                ' also skips the name lookup that row("FLAG") performs.
                Return dcFLAG
            End Get
        End Property 'FLAGColumn


        Public ReadOnly Property DatVarColumn() As System.Data.DataColumn
            Get
                ' DatVarColumn returns the ordinal-1 column, a string of up to six characters.
                Return dcDatVar
            End Get
        End Property 'DatVarColumn


        Public ReadOnly Property OraVarColumn() As System.Data.DataColumn
            Get
                ' OraVarColumn returns the ordinal-2 column, limited to four characters.
                Return dcOraVar
            End Get
        End Property 'OraVarColumn


        Public ReadOnly Property FlagEditColumn() As System.Data.DataColumn
            Get
                ' FlagEditColumn returns the ordinal-3 column. It is a different column from
                ' FLAGColumn even though both hold one character.
                Return dcFlagEdit
            End Get
        End Property 'FlagEditColumn


        Public ReadOnly Property ChiavePadreColumn() As System.Data.DataColumn
            Get
                ' ChiavePadreColumn is the first column of the primary key, so it sits at index 0
                ' of the table's PrimaryKey array although its ordinal is 4.
                Return dcChiavePadre
            End Get
        End Property 'ChiavePadreColumn


        Public ReadOnly Property ChiaveCustomColumn() As System.Data.DataColumn
            Get
                ' ChiaveCustomColumn is the second primary key column, at index 1 in PrimaryKey
                ' and ordinal 5. Sys_NumArc, the third, has ordinal 123.
                Return dcChiaveCustom
            End Get
        End Property 'ChiaveCustomColumn


        ''' <summary>
        ''' Calc_EC is Int16 and nullable, so callers reading it must handle DBNull.
        ''' </summary>
        Public ReadOnly Property Calc_ECColumn() As System.Data.DataColumn
            Get
                ' Calc_EC holds boxed Int16 values. Equals between a boxed Int16 and a boxed Int64
                ' of the same number returns False, so comparisons with the amount columns need a
                ' conversion first.
                Return dcCalc_EC
            End Get
        End Property 'Calc_ECColumn


        Public ReadOnly Property TipoInsSezIColumn() As System.Data.DataColumn
            Get
                ' TipoInsSezIColumn returns the other Int16 column, at ordinal 7.
                Return dcTipoInsSezI
            End Get
        End Property 'TipoInsSezIColumn


        ''' <summary>
        ''' The accessors for the EC line amounts follow the same per-line order as InitClass:
        ''' EccPreg, Dec, ValCiv, ValFis, EccResidua.
        ''' </summary>
        Public ReadOnly Property EC1_EccPregColumn() As System.Data.DataColumn
            Get
                ' EC1_EccPregColumn returns ordinal 8, the first amount column.
                Return dcEC1_EccPreg
            End Get
        End Property 'EC1_EccPregColumn


        Public ReadOnly Property EC1_DecColumn() As System.Data.DataColumn
            Get
                ' EC1_DecColumn returns ordinal 9, which is 8 + 0 + 1 by the per-line formula.
                Return dcEC1_Dec
            End Get
        End Property 'EC1_DecColumn


        Public ReadOnly Property EC1_ValCivColumn() As System.Data.DataColumn
            Get
                ' EC1_ValCivColumn returns ordinal 10.
                Return dcEC1_ValCiv
            End Get
        End Property 'EC1_ValCivColumn


        Public ReadOnly Property EC1_ValFisColumn() As System.Data.DataColumn
            Get
                ' EC1_ValFisColumn returns ordinal 11.
                Return dcEC1_ValFis
            End Get
        End Property 'EC1_ValFisColumn


        Public ReadOnly Property EC1_EccResiduaColumn() As System.Data.DataColumn
            Get
                Return dcEC1_EccResidua
            End Get
        End Property 'EC1_EccResiduaColumn


        Public ReadOnly Property EC2_EccPregColumn() As System.Data.DataColumn
            Get
                Return dcEC2_EccPreg
            End Get
        End Property 'EC2_EccPregColumn


        Public ReadOnly Property EC2_DecColumn() As System.Data.DataColumn
            Get
                Return dcEC2_Dec
            End Get
        End Property 'EC2_DecColumn


        Public ReadOnly Property EC2_ValCivColumn() As System.Data.DataColumn
            Get
                Return dcEC2_ValCiv
            End Get
        End Property 'EC2_ValCivColumn


        Public ReadOnly Property EC2_ValFisColumn() As System.Data.DataColumn
            Get
                ' EC2_ValFisColumn returns ordinal 16, which is 8 + 5 + 3.
                Return dcEC2_ValFis
            End Get
        End Property 'EC2_ValFisColumn


        Public ReadOnly Property EC2_EccResiduaColumn() As System.Data.DataColumn
            Get
                Return dcEC2_EccResidua
            End Get
        End Property 'EC2_EccResiduaColumn


        Public ReadOnly Property EC3_EccPregColumn() As System.Data.DataColumn
            Get
                Return dcEC3_EccPreg
            End Get
        End Property 'EC3_EccPregColumn


        Public ReadOnly Property EC3_DecColumn() As System.Data.DataColumn
            Get
                ' EC3_DecColumn returns ordinal 19.
                Return dcEC3_Dec
            End Get
        End Property 'EC3_DecColumn


        Public ReadOnly Property EC3_ValCivColumn() As System.Data.DataColumn
            Get
                Return dcEC3_ValCiv
            End Get
        End Property 'EC3_ValCivColumn


        Public ReadOnly Property EC3_ValFisColumn() As System.Data.DataColumn
            Get
                Return dcEC3_ValFis
            End Get
        End Property 'EC3_ValFisColumn


        Public ReadOnly Property EC3_EccResiduaColumn() As System.Data.DataColumn
            Get
                ' EC3_EccResiduaColumn returns ordinal 22.
                Return dcEC3_EccResidua
            End Get
        End Property 'EC3_EccResiduaColumn


        Public ReadOnly Property EC4_EccPregColumn() As System.Data.DataColumn
            Get
                Return dcEC4_EccPreg
            End Get
        End Property 'EC4_EccPregColumn


        Public ReadOnly Property EC4_DecColumn() As System.Data.DataColumn
            Get
                ' EC4_DecColumn returns ordinal 24, which is 8 + 15 + 1.
                Return dcEC4_Dec
            End Get
        End Property 'EC4_DecColumn


        Public ReadOnly Property EC4_ValCivColumn() As System.Data.DataColumn
            Get
                Return dcEC4_ValCiv
            End Get
        End Property 'EC4_ValCivColumn


        Public ReadOnly Property EC4_ValFisColumn() As System.Data.DataColumn
            Get
                Return dcEC4_ValFis
            End Get
        End Property 'EC4_ValFisColumn


        Public ReadOnly Property EC4_EccResiduaColumn() As System.Data.DataColumn
            Get
                ' EC4_EccResiduaColumn returns ordinal 27.
                Return dcEC4_EccResidua
            End Get
        End Property 'EC4_EccResiduaColumn


        Public ReadOnly Property EC5_EccPregColumn() As System.Data.DataColumn
            Get
                Return dcEC5_EccPreg
            End Get
        End Property 'EC5_EccPregColumn


        Public ReadOnly Property EC5_DecColumn() As System.Data.DataColumn
            Get
                Return dcEC5_Dec
            End Get
        End Property 'EC5_DecColumn


        Public ReadOnly Property EC5_ValCivColumn() As System.Data.DataColumn
            Get
                ' EC5_ValCivColumn returns ordinal 30, which is 8 + 20 + 2.
                Return dcEC5_ValCiv
            End Get
        End Property 'EC5_ValCivColumn


        Public ReadOnly Property EC5_ValFisColumn() As System.Data.DataColumn
            Get
                Return dcEC5_ValFis
            End Get
        End Property 'EC5_ValFisColumn


        Public ReadOnly Property EC5_EccResiduaColumn() As System.Data.DataColumn
            Get
                Return dcEC5_EccResidua
            End Get
        End Property 'EC5_EccResiduaColumn


        Public ReadOnly Property EC6_EccPregColumn() As System.Data.DataColumn
            Get
                ' EC6_EccPregColumn returns ordinal 33.
                Return dcEC6_EccPreg
            End Get
        End Property 'EC6_EccPregColumn


        Public ReadOnly Property EC6_DecColumn() As System.Data.DataColumn
            Get
                Return dcEC6_Dec
            End Get
        End Property 'EC6_DecColumn


        Public ReadOnly Property EC6_ValCivColumn() As System.Data.DataColumn
            Get
                Return dcEC6_ValCiv
            End Get
        End Property 'EC6_ValCivColumn


        Public ReadOnly Property EC6_ValFisColumn() As System.Data.DataColumn
            Get
                Return dcEC6_ValFis
            End Get
        End Property 'EC6_ValFisColumn


        Public ReadOnly Property EC6_EccResiduaColumn() As System.Data.DataColumn
            Get
                Return dcEC6_EccResidua
            End Get
        End Property 'EC6_EccResiduaColumn


        Public ReadOnly Property EC7_EccPregColumn() As System.Data.DataColumn
            Get
                Return dcEC7_EccPreg
            End Get
        End Property 'EC7_EccPregColumn


        Public ReadOnly Property EC7_DecColumn() As System.Data.DataColumn
            Get
                Return dcEC7_Dec
            End Get
        End Property 'EC7_DecColumn


        Public ReadOnly Property EC7_ValCivColumn() As System.Data.DataColumn
            Get
                Return dcEC7_ValCiv
            End Get
        End Property 'EC7_ValCivColumn


        Public ReadOnly Property EC7_ValFisColumn() As System.Data.DataColumn
            Get
                Return dcEC7_ValFis
            End Get
        End Property 'EC7_ValFisColumn


        Public ReadOnly Property EC7_EccResiduaColumn() As System.Data.DataColumn
            Get
                Return dcEC7_EccResidua
            End Get
        End Property 'EC7_EccResiduaColumn


        Public ReadOnly Property EC8_EccPregColumn() As System.Data.DataColumn
            Get
                Return dcEC8_EccPreg
            End Get
        End Property 'EC8_EccPregColumn


        Public ReadOnly Property EC8_DecColumn() As System.Data.DataColumn
            Get
                Return dcEC8_Dec
            End Get
        End Property 'EC8_DecColumn


        Public ReadOnly Property EC8_ValCivColumn() As System.Data.DataColumn
            Get
                Return dcEC8_ValCiv
            End Get
        End Property 'EC8_ValCivColumn


        Public ReadOnly Property EC8_ValFisColumn() As System.Data.DataColumn
            Get
                ' EC8_ValFisColumn returns ordinal 46.
                Return dcEC8_ValFis
            End Get
        End Property 'EC8_ValFisColumn


        Public ReadOnly Property EC8_EccResiduaColumn() As System.Data.DataColumn
            Get
                Return dcEC8_EccResidua
            End Get
        End Property 'EC8_EccResiduaColumn


        Public ReadOnly Property EC9_EccPregColumn() As System.Data.DataColumn
            Get
                ' EC9_EccPregColumn returns ordinal 48. EC9_Man is at 99 and EC9_Bar at 114.
                Return dcEC9_EccPreg
            End Get
        End Property 'EC9_EccPregColumn


        Public ReadOnly Property EC9_DecColumn() As System.Data.DataColumn
            Get
                Return dcEC9_Dec
            End Get
        End Property 'EC9_DecColumn


        Public ReadOnly Property EC9_ValCivColumn() As System.Data.DataColumn
            Get
                Return dcEC9_ValCiv
            End Get
        End Property 'EC9_ValCivColumn


        Public ReadOnly Property EC9_ValFisColumn() As System.Data.DataColumn
            Get
                Return dcEC9_ValFis
            End Get
        End Property 'EC9_ValFisColumn


        Public ReadOnly Property EC9_EccResiduaColumn() As System.Data.DataColumn
            Get
                Return dcEC9_EccResidua
            End Get
        End Property 'EC9_EccResiduaColumn


        Public ReadOnly Property EC10_EccPregColumn() As System.Data.DataColumn
            Get
                ' EC10_EccPregColumn returns ordinal 53.
                Return dcEC10_EccPreg
            End Get
        End Property 'EC10_EccPregColumn


        Public ReadOnly Property EC10_DecColumn() As System.Data.DataColumn
            Get
                Return dcEC10_Dec
            End Get
        End Property 'EC10_DecColumn


        Public ReadOnly Property EC10_ValCivColumn() As System.Data.DataColumn
            Get
                Return dcEC10_ValCiv
            End Get
        End Property 'EC10_ValCivColumn


        Public ReadOnly Property EC10_ValFisColumn() As System.Data.DataColumn
            Get
                Return dcEC10_ValFis
            End Get
        End Property 'EC10_ValFisColumn


        Public ReadOnly Property EC10_EccResiduaColumn() As System.Data.DataColumn
            Get
                ' EC10_EccResiduaColumn returns ordinal 57.
                Return dcEC10_EccResidua
            End Get
        End Property 'EC10_EccResiduaColumn


        Public ReadOnly Property EC11_EccPregColumn() As System.Data.DataColumn
            Get
                ' EC11_EccPregColumn returns ordinal 58.
                Return dcEC11_EccPreg
            End Get
        End Property 'EC11_EccPregColumn


        Public ReadOnly Property EC11_DecColumn() As System.Data.DataColumn
            Get
                Return dcEC11_Dec
            End Get
        End Property 'EC11_DecColumn


        Public ReadOnly Property EC11_ValCivColumn() As System.Data.DataColumn
            Get
                Return dcEC11_ValCiv
            End Get
        End Property 'EC11_ValCivColumn


        Public ReadOnly Property EC11_ValFisColumn() As System.Data.DataColumn
            Get
                Return dcEC11_ValFis
            End Get
        End Property 'EC11_ValFisColumn


        Public ReadOnly Property EC11_EccResiduaColumn() As System.Data.DataColumn
            Get
                Return dcEC11_EccResidua
            End Get
        End Property 'EC11_EccResiduaColumn


        Public ReadOnly Property EC12_EccPregColumn() As System.Data.DataColumn
            Get
                Return dcEC12_EccPreg
            End Get
        End Property 'EC12_EccPregColumn


        Public ReadOnly Property EC12_DecColumn() As System.Data.DataColumn
            Get
                Return dcEC12_Dec
            End Get
        End Property 'EC12_DecColumn


        Public ReadOnly Property EC12_ValCivColumn() As System.Data.DataColumn
            Get
                Return dcEC12_ValCiv
            End Get
        End Property 'EC12_ValCivColumn


        Public ReadOnly Property EC12_ValFisColumn() As System.Data.DataColumn
            Get
                Return dcEC12_ValFis
            End Get
        End Property 'EC12_ValFisColumn


        Public ReadOnly Property EC12_EccResiduaColumn() As System.Data.DataColumn
            Get
                ' EC12_EccResiduaColumn returns ordinal 67.
                Return dcEC12_EccResidua
            End Get
        End Property 'EC12_EccResiduaColumn


        Public ReadOnly Property EC13_EccPregColumn() As System.Data.DataColumn
            Get
                ' EC13_EccPregColumn returns ordinal 68. EC13_Man is at 102 and EC13_Bar at 117.
                Return dcEC13_EccPreg
            End Get
        End Property 'EC13_EccPregColumn


        Public ReadOnly Property EC13_DecColumn() As System.Data.DataColumn
            Get
                Return dcEC13_Dec
            End Get
        End Property 'EC13_DecColumn


        Public ReadOnly Property EC13_ValCivColumn() As System.Data.DataColumn
            Get
                Return dcEC13_ValCiv
            End Get
        End Property 'EC13_ValCivColumn


        Public ReadOnly Property EC13_ValFisColumn() As System.Data.DataColumn
            Get
                Return dcEC13_ValFis
            End Get
        End Property 'EC13_ValFisColumn


        Public ReadOnly Property EC13_EccResiduaColumn() As System.Data.DataColumn
            Get
                ' EC13_EccResiduaColumn returns ordinal 72.
                Return dcEC13_EccResidua
            End Get
        End Property 'EC13_EccResiduaColumn


        Public ReadOnly Property EC14_EccPregColumn() As System.Data.DataColumn
            Get
                ' EC14_EccPregColumn returns ordinal 73. EC14_Man is at 103 and EC14_Bar at 118.
                Return dcEC14_EccPreg
            End Get
        End Property 'EC14_EccPregColumn


        Public ReadOnly Property EC14_DecColumn() As System.Data.DataColumn
            Get
                ' EC14_DecColumn returns ordinal 74.
                Return dcEC14_Dec
            End Get
        End Property 'EC14_DecColumn


        Public ReadOnly Property EC14_ValCivColumn() As System.Data.DataColumn
            Get
                ' EC14_ValCivColumn returns ordinal 75, which is 8 + 65 + 2.
                Return dcEC14_ValCiv
            End Get
        End Property 'EC14_ValCivColumn


    End Class 'End Of Class _740_031DataTable


End Class 'End Of Partial Class ds740_031
