Imports System.Data
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_097
    Inherits DataSetBase

#Region "Class Propertys"
    Partial Public Class _740_097DataTable
        Inherits DataTableBase
        Implements IEnumerable

        ''' <summary>
        ''' Builds every column of the table and then the unique key. Columns get their ordinal
        ''' index in the order they are added, so inserting or moving a column shifts the index of
        ''' every later column; anything that reads columns by position depends on this order.
        ''' Column names must be unique within the table, so running this a second time on the same
        ''' table throws DuplicateNameException at the first Columns.Add.
        ''' </summary>
        Private Sub InitClass()
            ' Every column is built the same way. Passing Nothing as the expression makes it a
            ' plain stored value rather than a computed one. MappingType.Element makes WriteXml
            ' write it as a child element of the row.
            dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
            ' MaxLength applies only to string columns. Assigning a longer value throws
            ' ArgumentException at the moment of assignment, not at save. For example, "AB" cannot
            ' go into FLAG, while "A" or an empty string can.
            dcFLAG.MaxLength = 1
            ' Columns.Add gives dcFLAG to this table, so dcFLAG.Table now points here and FLAG
            ' takes the first position of those this method adds. The same DataColumn object
            ' cannot also be added to another table; that throws ArgumentException. If rows
            ' already existed, each would read DBNull in FLAG, because no DefaultValue is set.
            Columns.Add(dcFLAG)
            ' DatVar and OraVar are kept as text of at most 6 and 4 characters. Nothing here
            ' checks their format, only their length.
            dcDatVar = New DataColumn("DatVar", GetType(String), Nothing, System.Data.MappingType.Element)
            ' The limit counts the characters of the string, so "123456" fits and "1234567" is
            ' refused when assigned. DBNull is still accepted, because DatVar keeps the default
            ' AllowDBNull of True. Only the five key columns and the two Integer Sys columns lose
            ' it.
            dcDatVar.MaxLength = 6
            ' Counting FLAG as position 0, DatVar lands at 1, OraVar at 2 and FlagEdit at 3. Code
            ' that reads cells as row(1) instead of row("DatVar") depends on this exact sequence,
            ' and row(1) matches DatVar only when FLAG is column 0.
            Columns.Add(dcDatVar)
            dcOraVar = New DataColumn("OraVar", GetType(String), Nothing, System.Data.MappingType.Element)
            ' Because the value is text, leading zeros survive: "0012" is stored and read back as
            ' "0012", whereas a numeric column would keep 12. A 5-character value such as "00120"
            ' throws on assignment.
            dcOraVar.MaxLength = 4
            Columns.Add(dcOraVar)
            dcFlagEdit = New DataColumn("FlagEdit", GetType(String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            ' FlagEdit has the same one-character limit as FLAG but is an independent column.
            ' Nothing in the table ties a value in one to a value in the other, and either can be
            ' DBNull while the other is set.
            Columns.Add(dcFlagEdit)
            dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(String), Nothing, System.Data.MappingType.Element)
            ' As the first key column, ChiavePadreDic supplies the first value to Rows.Find. No
            ' stored value can exceed 4 characters, so a 5-character search value finds nothing,
            ' while assigning that same value to the column throws.
            dcChiavePadreDic.MaxLength = 4
            ' The "PK" entry in ExtendedProperties is only a marker stored on the column. ADO.NET
            ' itself ignores it. It does not set the table's PrimaryKey or AllowDBNull. The
            ' table's actual key is the constraint added at the end of this method.
            dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            ' ExtendedProperties belongs to the column object, so the marker stays with
            ' dcChiavePadreDic wherever the column goes. Adding the "PK" key a second time to the
            ' same column throws ArgumentException, because the collection does not accept a key
            ' twice.
            Columns.Add(dcChiavePadreDic)
            dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(String), Nothing, System.Data.MappingType.Element)
            ' ChiavePadreCustom allows 3 characters, one fewer than ChiavePadreDic, so a value
            ' that fits one key column does not always fit the next. For example, "ABCD" fits
            ' ChiavePadreDic but throws when assigned here.
            dcChiavePadreCustom.MaxLength = 3
            dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiavePadreCustom)
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(String), Nothing, System.Data.MappingType.Element)
            ' The constraint compares each key column only with the same column in other rows. A
            ' row with ChiavePadreCustom "AB1" and ChiaveCustom "XY2", and another with the two
            ' values swapped, are different keys and can coexist.
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiaveCustom)
            dcChiaveMov = New DataColumn("ChiaveMov", GetType(String), Nothing, System.Data.MappingType.Element)
            ' ChiaveMov is the fourth key value. Together the five key columns allow at most 4 + 3
            ' + 3 + 4 + 3 = 17 characters of key text per row.
            dcChiaveMov.MaxLength = 4
            dcChiaveMov.ExtendedProperties.Add("PK", True)
            ' Counting FLAG as 0, the four Chiave columns sit at positions 4 to 7. Sys_NumArc, the
            ' fifth key column, is added after every data column, so the key is not one contiguous
            ' run of positions.
            Columns.Add(dcChiaveMov)
            ' Tipo, KeyDescr and U1c2 carry the same "PK" marker but are not in Uqc740_097. Two
            ' rows that match on the four Chiave columns and Sys_NumArc are rejected as duplicates
            ' even if they differ here.
            dcTipo = New DataColumn("Tipo", GetType(String), Nothing, System.Data.MappingType.Element)
            ' Despite its "PK" marker, Tipo keeps AllowDBNull True, because only the constraint at
            ' the end changes nullability. A row can therefore be added with Tipo left as DBNull,
            ' while the four Chiave columns and Sys_NumArc must be set.
            dcTipo.MaxLength = 2
            dcTipo.ExtendedProperties.Add("PK", True)
            Columns.Add(dcTipo)
            dcKeyDescr = New DataColumn("KeyDescr", GetType(String), Nothing, System.Data.MappingType.Element)
            ' KeyDescr and U1Des share the largest limit in this table, 60 characters. Every other
            ' string column here allows at most 8.
            dcKeyDescr.MaxLength = 60
            dcKeyDescr.ExtendedProperties.Add("PK", True)
            Columns.Add(dcKeyDescr)
            ' U1c2 is a Short, so it holds -32768 to 32767. No MaxLength is set because it has no
            ' effect on non-string columns.
            dcU1c2 = New DataColumn("U1c2", GetType(Short), Nothing, System.Data.MappingType.Element)
            ' Every marked column stores the same Boolean True under "PK". Reading the marker
            ' tells only that it is present. It carries no position within a key and does not set
            ' these columns apart from the four Chiave columns.
            dcU1c2.ExtendedProperties.Add("PK", True)
            Columns.Add(dcU1c2)
            ' The Short columns that are not counts or rates hold small integers only. A value
            ' above 32767 fails on assignment rather than wrapping.
            dcCalcolo = New DataColumn("Calcolo", GetType(Short), Nothing, System.Data.MappingType.Element)
            ' A new row holds DBNull in Calcolo until something assigns it, since no DefaultValue
            ' is set. Reading row("Calcolo") then returns DBNull.Value, and converting that with
            ' CShort throws InvalidCastException, so readers must test for DBNull first.
            Columns.Add(dcCalcolo)
            dcU1Des = New DataColumn("U1Des", GetType(String), Nothing, System.Data.MappingType.Element)
            dcU1Des.MaxLength = 60
            ' A 61-character description throws ArgumentException on assignment. Text from a
            ' longer source has to be cut to 60 characters before it is stored here.
            Columns.Add(dcU1Des)
            ' The Long amount columns hold whole numbers only, unlike the Decimal columns such as
            ' CreA9I further down. A fractional amount belongs in a Decimal column.
            dcU2 = New DataColumn("U2", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' U2 is the first Long column and accepts whole values up to
            ' 9,223,372,036,854,775,807. So 40000 fits here, but it throws when assigned to a
            ' Short column such as CalU3, whose ceiling is 32767.
            Columns.Add(dcU2)
            dcCalU3 = New DataColumn("CalU3", GetType(Short), Nothing, System.Data.MappingType.Element)
            ' Short and Long columns alternate in this stretch: U2 is Long, CalU3 Short and U3
            ' Long. Code that copies cells by position must convert each one by its own column's
            ' type, not by its neighbour's.
            Columns.Add(dcCalU3)
            dcU3 = New DataColumn("U3", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcU3)
            dcU5DiCui = New DataColumn("U5DiCui", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' U5DiCui begins a run of seven Long columns, U5DiCui to U5DiCuiF2, at positions 16 to
            ' 22 counting FLAG as 0. None of them has an expression, so U5, added two places after
            ' U5DiCuiF2, holds only what code assigns to it.
            Columns.Add(dcU5DiCui)
            dcU5DiCui2 = New DataColumn("U5DiCui2", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcU5DiCui2)
            dcU5DiCuiB2 = New DataColumn("U5DiCuiB2", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcU5DiCuiB2)
            dcU5DiCuiC2 = New DataColumn("U5DiCuiC2", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcU5DiCuiC2)
            dcU5DiCuiD2 = New DataColumn("U5DiCuiD2", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcU5DiCuiD2)
            dcU5DiCuiE2 = New DataColumn("U5DiCuiE2", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcU5DiCuiE2)
            dcU5DiCuiF2 = New DataColumn("U5DiCuiF2", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcU5DiCuiF2)
            dcCalU5 = New DataColumn("CalU5", GetType(Short), Nothing, System.Data.MappingType.Element)
            ' CalU5 comes right before U5, as CalU3 comes before U3 and CalU6 before U6. Each pair
            ' is two independent stored columns, a Short and a Long, with nothing in the table
            ' linking them.
            Columns.Add(dcCalU5)
            dcU5 = New DataColumn("U5", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcU5)
            dcCalU6 = New DataColumn("CalU6", GetType(Short), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCalU6)
            dcU6 = New DataColumn("U6", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' U6 and U6Prec are separate stored values, so changing U6 leaves U6Prec untouched.
            ' The same holds for U7Prec, U8Prec, U9Prec, U10Prec and U11Prec further down, each
            ' paired only by name with its amount columns.
            Columns.Add(dcU6)
            dcU6Prec = New DataColumn("U6Prec", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcU6Prec)
            dcU7Rit = New DataColumn("U7Rit", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcU7Rit)
            dcU7IvaPerAcc = New DataColumn("U7IvaPerAcc", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcU7IvaPerAcc)
            dcU7IvaSal = New DataColumn("U7IvaSal", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' U7Rit to U7Irap, together with U7Prec, give eight Long columns at positions 28 to 35
            ' counting FLAG as 0. Each starts as DBNull, which is not zero, so code that adds them
            ' must handle DBNull before summing.
            Columns.Add(dcU7IvaSal)
            dcU7IresAcc = New DataColumn("U7IresAcc", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcU7IresAcc)
            dcU7IresSal = New DataColumn("U7IresSal", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcU7IresSal)
            dcU7ImpSost = New DataColumn("U7ImpSost", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcU7ImpSost)
            dcU7Irap = New DataColumn("U7Irap", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcU7Irap)
            dcU7Prec = New DataColumn("U7Prec", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcU7Prec)
            dcU8 = New DataColumn("U8", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' U8 and U8Prec sit at positions 36 and 37 counting FLAG as 0, directly after the U7
            ' run.
            Columns.Add(dcU8)
            dcU8Prec = New DataColumn("U8Prec", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcU8Prec)
            dcU9c1 = New DataColumn("U9c1", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' U9 has U9c1 at 38 and U9c3 at 39 counting FLAG as 0, then U9Prec at 40, and no U9c2
            ' column at all. Columns("U9c2") therefore returns Nothing, and row("U9c2") throws
            ' ArgumentException.
            Columns.Add(dcU9c1)
            dcU9c3 = New DataColumn("U9c3", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcU9c3)
            dcU9Prec = New DataColumn("U9Prec", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcU9Prec)
            dcU10 = New DataColumn("U10", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' U10, U10Prec, U11 and U11Prec take positions 41 to 44 counting FLAG as 0. Each is an
            ' amount followed by its Prec column.
            Columns.Add(dcU10)
            dcU10Prec = New DataColumn("U10Prec", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcU10Prec)
            dcU11 = New DataColumn("U11", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcU11)
            dcU11Prec = New DataColumn("U11Prec", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcU11Prec)
            ' RettCredito and NoTrasfF24 are single-character strings, with the same one-character
            ' limit as FLAG and FlagEdit.
            dcRettCredito = New DataColumn("RettCredito", GetType(String), Nothing, System.Data.MappingType.Element)
            dcRettCredito.MaxLength = 1
            ' RettCredito, at position 45 counting FLAG as 0, is the only string column between
            ' U1Des and NoTrasfF24. Every other column in that span is Short or Long.
            Columns.Add(dcRettCredito)
            dcU12 = New DataColumn("U12", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcU12)
            ' U12daF24 and U12NoF24 are separate Long columns. Nothing in this table keeps them
            ' consistent with U12; any such rule has to be kept by the code that fills them.
            dcU12daF24 = New DataColumn("U12daF24", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcU12daF24)
            dcS11DiCuiIres = New DataColumn("S11DiCuiIres", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' S11DiCuiIres is added between U12daF24 and U12NoF24, so the three U12 amounts sit at
            ' positions 46, 47 and 49 counting FLAG as 0, not as one contiguous run.
            Columns.Add(dcS11DiCuiIres)
            dcU12NoF24 = New DataColumn("U12NoF24", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcU12NoF24)
            dcNoTrasfF24 = New DataColumn("NoTrasfF24", GetType(String), Nothing, System.Data.MappingType.Element)
            dcNoTrasfF24.MaxLength = 1
            ' NoTrasfF24 holds one character of text, while the TrasfF24_n columns hold Long
            ' amounts. A value such as "X" fits here but fails on assignment to a TrasfF24_n
            ' column, because it cannot be converted to Long.
            Columns.Add(dcNoTrasfF24)
            dcU17DiCuic1 = New DataColumn("U17DiCuic1", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' U17DiCuic1 to U17DiCuic11 are eleven Long columns at positions 51 to 61 counting
            ' FLAG as 0. Their numbers exist only in the names, and no column refers to another.
            Columns.Add(dcU17DiCuic1)
            dcU17DiCuic2 = New DataColumn("U17DiCuic2", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcU17DiCuic2)
            dcU17DiCuic3 = New DataColumn("U17DiCuic3", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcU17DiCuic3)
            dcU17DiCuic4 = New DataColumn("U17DiCuic4", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcU17DiCuic4)
            dcU17DiCuic5 = New DataColumn("U17DiCuic5", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcU17DiCuic5)
            dcU17DiCuic6 = New DataColumn("U17DiCuic6", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcU17DiCuic6)
            dcU17DiCuic7 = New DataColumn("U17DiCuic7", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcU17DiCuic7)
            dcU17DiCuic8 = New DataColumn("U17DiCuic8", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcU17DiCuic8)
            dcU17DiCuic9 = New DataColumn("U17DiCuic9", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcU17DiCuic9)
            dcU17DiCuic10 = New DataColumn("U17DiCuic10", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcU17DiCuic10)
            dcU17DiCuic11 = New DataColumn("U17DiCuic11", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcU17DiCuic11)
            ' The TrasfF24_n columns are numbered 1 to 13 but are not added in a single run. Their
            ' ordinals are scattered through the column list, so position gives no hint of their
            ' number.
            dcS10_1_ResF24 = New DataColumn("S10_1_ResF24", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcS10_1_ResF24)
            dcTrasfF24_1 = New DataColumn("TrasfF24_1", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' TrasfF24_1 to TrasfF24_3 take positions 63 to 65 counting FLAG as 0, while
            ' TrasfF24_4 lands at 80, fifteen places later. A loop over TrasfF24_n must find each
            ' column by name, for example "TrasfF24_" & n.
            Columns.Add(dcTrasfF24_1)
            dcTrasfF24_2 = New DataColumn("TrasfF24_2", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTrasfF24_2)
            dcTrasfF24_3 = New DataColumn("TrasfF24_3", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTrasfF24_3)
            dcDiCuiRegIst = New DataColumn("DiCuiRegIst", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcDiCuiRegIst)
            dcDiCui2007Aut = New DataColumn("DiCui2007Aut", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcDiCui2007Aut)
            dcDiCui2007Ist = New DataColumn("DiCui2007Ist", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcDiCui2007Ist)
            dcContrCO2_50 = New DataColumn("ContrCO2_50", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' The numbers 50, 95 and 120 in ContrCO2_50, ContrCO2_95 and ContrCO2_120 are part of
            ' the names only. The table sets no range on any of these three Long columns.
            Columns.Add(dcContrCO2_50)
            dcContrCO2_95 = New DataColumn("ContrCO2_95", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcContrCO2_95)
            dcContrCO2_120 = New DataColumn("ContrCO2_120", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcContrCO2_120)
            ' CreA9I to CreA3III are Decimal, so they keep fractional amounts exactly. Mixing them
            ' with the Long columns needs an explicit conversion.
            dcCreA9I = New DataColumn("CreA9I", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            ' A Decimal keeps the scale of the value assigned, so 10.50 is stored and read back as
            ' 10.50, not 10.5. CreA9I to CreA3III sit at positions 72 to 77 counting FLAG as 0.
            Columns.Add(dcCreA9I)
            dcCreA9II = New DataColumn("CreA9II", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCreA9II)
            dcCreA9III = New DataColumn("CreA9III", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCreA9III)
            dcCreA3I = New DataColumn("CreA3I", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCreA3I)
            dcCreA3II = New DataColumn("CreA3II", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCreA3II)
            dcCreA3III = New DataColumn("CreA3III", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCreA3III)
            ' Years are stored as 4-character strings, not numbers. A year must be parsed before
            ' arithmetic. An empty string is a different value from DBNull for any code that tests
            ' for a missing year.
            dcAnnoPersAltQua = New DataColumn("AnnoPersAltQua", GetType(String), Nothing, System.Data.MappingType.Element)
            dcAnnoPersAltQua.MaxLength = 4
            ' AnnoPersAltQua, at position 78 counting FLAG as 0, is the first of many 4-character
            ' text columns. Letters fit as well as digits, so text such as "abcd" is accepted here
            ' and then fails when parsed as a number.
            Columns.Add(dcAnnoPersAltQua)
            dcAnnoSosCos = New DataColumn("AnnoSosCos", GetType(String), Nothing, System.Data.MappingType.Element)
            dcAnnoSosCos.MaxLength = 4
            Columns.Add(dcAnnoSosCos)
            dcTrasfF24_4 = New DataColumn("TrasfF24_4", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' TrasfF24_4 sits at position 80 counting FLAG as 0, between AnnoSosCos and
            ' AnnoPresIst.
            Columns.Add(dcTrasfF24_4)
            dcAnnoPresIst = New DataColumn("AnnoPresIst", GetType(String), Nothing, System.Data.MappingType.Element)
            dcAnnoPresIst.MaxLength = 4
            Columns.Add(dcAnnoPresIst)
            dcAnnoInv = New DataColumn("AnnoInv", GetType(String), Nothing, System.Data.MappingType.Element)
            dcAnnoInv.MaxLength = 4
            Columns.Add(dcAnnoInv)
            ' The CalCre columns are Short and sit apart from the Decimal Cre columns they are
            ' named after. Nothing in this table links a CalCre value to its Cre value.
            dcCalCreA9I = New DataColumn("CalCreA9I", GetType(Short), Nothing, System.Data.MappingType.Element)
            ' CalCreA9I to CalCreA3III take positions 83 to 88 counting FLAG as 0, each eleven
            ' places after the Cre column with the same suffix, such as CreA9I at 72. The C7, F2
            ' and G5 groups below use other layouts, so that offset holds for these six only.
            Columns.Add(dcCalCreA9I)
            dcCalCreA9II = New DataColumn("CalCreA9II", GetType(Short), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCalCreA9II)
            dcCalCreA9III = New DataColumn("CalCreA9III", GetType(Short), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCalCreA9III)
            dcCalCreA3I = New DataColumn("CalCreA3I", GetType(Short), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCalCreA3I)
            dcCalCreA3II = New DataColumn("CalCreA3II", GetType(Short), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCalCreA3II)
            dcCalCreA3III = New DataColumn("CalCreA3III", GetType(Short), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCalCreA3III)
            dcAnnoCompC2 = New DataColumn("AnnoCompC2", GetType(String), Nothing, System.Data.MappingType.Element)
            dcAnnoCompC2.MaxLength = 4
            Columns.Add(dcAnnoCompC2)
            dcTotCreCorrA3 = New DataColumn("TotCreCorrA3", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' TotCreCorrA3 and TotCrePrec are Long, while the CreA columns are Decimal. A Decimal
            ' such as 1234.5 assigned to either does not keep its .5, because a Long column stores
            ' whole numbers only.
            Columns.Add(dcTotCreCorrA3)
            dcTotCrePrec = New DataColumn("TotCrePrec", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTotCrePrec)
            dcTrasfF24_5 = New DataColumn("TrasfF24_5", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' TrasfF24_5 and TrasfF24_6 fall at positions 92 and 94 counting FLAG as 0, with AnnoC
            ' between them.
            Columns.Add(dcTrasfF24_5)
            dcAnnoC = New DataColumn("AnnoC", GetType(String), Nothing, System.Data.MappingType.Element)
            dcAnnoC.MaxLength = 4
            Columns.Add(dcAnnoC)
            dcTrasfF24_6 = New DataColumn("TrasfF24_6", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTrasfF24_6)
            dcD150Euro = New DataColumn("D150Euro", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' Like the other Long columns, D150Euro accepts any whole value, zero and negatives
            ' included. No column in this table sets a minimum or maximum beyond its type and, for
            ' text, its MaxLength.
            Columns.Add(dcD150Euro)
            dcAnnoCosD1 = New DataColumn("AnnoCosD1", GetType(String), Nothing, System.Data.MappingType.Element)
            dcAnnoCosD1.MaxLength = 4
            Columns.Add(dcAnnoCosD1)
            dcAnnoSpeC8 = New DataColumn("AnnoSpeC8", GetType(String), Nothing, System.Data.MappingType.Element)
            dcAnnoSpeC8.MaxLength = 4
            Columns.Add(dcAnnoSpeC8)
            dcAnnoSosSpe = New DataColumn("AnnoSosSpe", GetType(String), Nothing, System.Data.MappingType.Element)
            dcAnnoSosSpe.MaxLength = 4
            Columns.Add(dcAnnoSosSpe)
            dcTrasfF24_7 = New DataColumn("TrasfF24_7", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTrasfF24_7)
            dcAnnoInv62 = New DataColumn("AnnoInv62", GetType(String), Nothing, System.Data.MappingType.Element)
            dcAnnoInv62.MaxLength = 4
            Columns.Add(dcAnnoInv62)
            dcAnnoRicCreImpE9 = New DataColumn("AnnoRicCreImpE9", GetType(String), Nothing, System.Data.MappingType.Element)
            dcAnnoRicCreImpE9.MaxLength = 4
            Columns.Add(dcAnnoRicCreImpE9)
            dcAnnoRifCreD8 = New DataColumn("AnnoRifCreD8", GetType(String), Nothing, System.Data.MappingType.Element)
            dcAnnoRifCreD8.MaxLength = 4
            Columns.Add(dcAnnoRifCreD8)
            dcCredCedIntBancD = New DataColumn("CredCedIntBancD", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCredCedIntBancD)
            dcU12DiCuiArt1D3 = New DataColumn("U12DiCuiArt1D3", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' U12DiCuiArt1D3 shares the U12 prefix but is added long after U12, U12daF24 and
            ' U12NoF24. Lookups by name are unaffected, but code that expects the U12 columns
            ' together by position is not.
            Columns.Add(dcU12DiCuiArt1D3)
            dcCredCedIntBancD3 = New DataColumn("CredCedIntBancD3", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCredCedIntBancD3)
            dcAnnoRifCreD3 = New DataColumn("AnnoRifCreD3", GetType(String), Nothing, System.Data.MappingType.Element)
            dcAnnoRifCreD3.MaxLength = 4
            Columns.Add(dcAnnoRifCreD3)
            dcAnnoErogLib = New DataColumn("AnnoErogLib", GetType(String), Nothing, System.Data.MappingType.Element)
            dcAnnoErogLib.MaxLength = 4
            Columns.Add(dcAnnoErogLib)
            ' PerIniUtCred allows 6 characters where the Anno columns allow 4. A 4-character value
            ' fits, but so does a longer one.
            dcPerIniUtCred = New DataColumn("PerIniUtCred", GetType(String), Nothing, System.Data.MappingType.Element)
            dcPerIniUtCred.MaxLength = 6
            Columns.Add(dcPerIniUtCred)
            dcAnnoConcE4 = New DataColumn("AnnoConcE4", GetType(String), Nothing, System.Data.MappingType.Element)
            dcAnnoConcE4.MaxLength = 4
            Columns.Add(dcAnnoConcE4)
            ' In the C7 group the three CreC7 amounts come first and the three CalCreC7 columns
            ' follow. CreC7I and CalCreC7I are therefore three positions apart, not eleven as in
            ' the A9 and A3 groups.
            dcCreC7I = New DataColumn("CreC7I", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCreC7I)
            dcCreC7II = New DataColumn("CreC7II", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCreC7II)
            dcCreC7III = New DataColumn("CreC7III", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCreC7III)
            dcCalCreC7I = New DataColumn("CalCreC7I", GetType(Short), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCalCreC7I)
            dcCalCreC7II = New DataColumn("CalCreC7II", GetType(Short), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCalCreC7II)
            dcCalCreC7III = New DataColumn("CalCreC7III", GetType(Short), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCalCreC7III)
            dcTrasfF24_8 = New DataColumn("TrasfF24_8", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTrasfF24_8)
            dcAnnoInvA9 = New DataColumn("AnnoInvA9", GetType(String), Nothing, System.Data.MappingType.Element)
            dcAnnoInvA9.MaxLength = 4
            Columns.Add(dcAnnoInvA9)
            dcAnnoCosE3 = New DataColumn("AnnoCosE3", GetType(String), Nothing, System.Data.MappingType.Element)
            dcAnnoCosE3.MaxLength = 4
            Columns.Add(dcAnnoCosE3)
            dcTotCreCorrF2 = New DataColumn("TotCreCorrF2", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTotCreCorrF2)
            dcTotCreCorrDiCuiF2 = New DataColumn("TotCreCorrDiCuiF2", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTotCreCorrDiCuiF2)
            ' The F2 group reverses the C7 order: the three CalCreF2 columns are added before the
            ' three CreF2 amounts, so CalCreF2I comes three positions ahead of CreF2I.
            dcCalCreF2I = New DataColumn("CalCreF2I", GetType(Short), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCalCreF2I)
            dcCalCreF2II = New DataColumn("CalCreF2II", GetType(Short), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCalCreF2II)
            dcCalCreF2III = New DataColumn("CalCreF2III", GetType(Short), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCalCreF2III)
            dcCreF2I = New DataColumn("CreF2I", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCreF2I)
            dcCreF2II = New DataColumn("CreF2II", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCreF2II)
            dcCreF2III = New DataColumn("CreF2III", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCreF2III)
            dcTotCrePrecF2 = New DataColumn("TotCrePrecF2", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTotCrePrecF2)
            ' CredAnnCorrF21 to CredAnnCorrF23 are three separate Long columns. The trailing digit
            ' exists only in the name.
            dcCredAnnCorrF21 = New DataColumn("CredAnnCorrF21", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCredAnnCorrF21)
            dcCredAnnCorrF22 = New DataColumn("CredAnnCorrF22", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCredAnnCorrF22)
            dcCredAnnCorrF23 = New DataColumn("CredAnnCorrF23", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCredAnnCorrF23)
            dcAnnoErogLibF2 = New DataColumn("AnnoErogLibF2", GetType(String), Nothing, System.Data.MappingType.Element)
            dcAnnoErogLibF2.MaxLength = 4
            Columns.Add(dcAnnoErogLibF2)
            dcAnnoConcG6 = New DataColumn("AnnoConcG6", GetType(String), Nothing, System.Data.MappingType.Element)
            dcAnnoConcG6.MaxLength = 4
            Columns.Add(dcAnnoConcG6)
            dcAnnoConcG1 = New DataColumn("AnnoConcG1", GetType(String), Nothing, System.Data.MappingType.Element)
            dcAnnoConcG1.MaxLength = 4
            Columns.Add(dcAnnoConcG1)
            dcAnnoSosSpeF9 = New DataColumn("AnnoSosSpeF9", GetType(String), Nothing, System.Data.MappingType.Element)
            dcAnnoSosSpeF9.MaxLength = 4
            Columns.Add(dcAnnoSosSpeF9)
            dcTrasfF24_9 = New DataColumn("TrasfF24_9", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTrasfF24_9)
            dcAnnoH4 = New DataColumn("AnnoH4", GetType(String), Nothing, System.Data.MappingType.Element)
            dcAnnoH4.MaxLength = 4
            Columns.Add(dcAnnoH4)
            ' The Rata columns are Long, and so hold whole amounts. The FlagRata columns added
            ' later are separate Short columns, not part of these.
            dcRataIH4 = New DataColumn("RataIH4", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcRataIH4)
            dcRataIIH4 = New DataColumn("RataIIH4", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcRataIIH4)
            dcRataIIIH4 = New DataColumn("RataIIIH4", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcRataIIIH4)
            dcRataIVH4 = New DataColumn("RataIVH4", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcRataIVH4)
            dcRataVH4 = New DataColumn("RataVH4", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcRataVH4)
            dcAnno3H = New DataColumn("Anno3H", GetType(String), Nothing, System.Data.MappingType.Element)
            dcAnno3H.MaxLength = 4
            Columns.Add(dcAnno3H)
            ' The 3H group has five Rata columns, but only FlagRataI3H to FlagRataIII3H are added
            ' later. There is no FlagRataIV3H or FlagRataV3H column, so Columns("FlagRataIV3H")
            ' returns Nothing.
            dcRataI3H = New DataColumn("RataI3H", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcRataI3H)
            dcRataII3H = New DataColumn("RataII3H", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcRataII3H)
            dcRataIII3H = New DataColumn("RataIII3H", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcRataIII3H)
            dcRataIV3H = New DataColumn("RataIV3H", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcRataIV3H)
            dcRataV3H = New DataColumn("RataV3H", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcRataV3H)
            dcAnnoH8 = New DataColumn("AnnoH8", GetType(String), Nothing, System.Data.MappingType.Element)
            dcAnnoH8.MaxLength = 4
            Columns.Add(dcAnnoH8)
            dcDiCuiCredH8 = New DataColumn("DiCuiCredH8", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' DiCuiCredH8 and DiCuiCredH9 are independent Long columns. Nothing set here makes one
            ' a part or a total of the other.
            Columns.Add(dcDiCuiCredH8)
            dcDiCuiCredH9 = New DataColumn("DiCuiCredH9", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcDiCuiCredH9)
            dcAnnoI1 = New DataColumn("AnnoI1", GetType(String), Nothing, System.Data.MappingType.Element)
            dcAnnoI1.MaxLength = 4
            Columns.Add(dcAnnoI1)
            dcDiCuiCredI1 = New DataColumn("DiCuiCredI1", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcDiCuiCredI1)
            dcDiCuiCredI6 = New DataColumn("DiCuiCredI6", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcDiCuiCredI6)
            dcDiCuiCredI7 = New DataColumn("DiCuiCredI7", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcDiCuiCredI7)
            dcAnnoI8 = New DataColumn("AnnoI8", GetType(String), Nothing, System.Data.MappingType.Element)
            dcAnnoI8.MaxLength = 4
            Columns.Add(dcAnnoI8)
            dcTotCreCorrL1 = New DataColumn("TotCreCorrL1", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTotCreCorrL1)
            ' Here each FlagRata column comes right before its Rata column. For the H4, L3, 3H and
            ' 3L groups further down the flags are added after all the amounts. Code that walks
            ' columns by index must not assume one layout for all groups.
            dcFlagRataITecnL1 = New DataColumn("FlagRataITecnL1", GetType(Short), Nothing, System.Data.MappingType.Element)
            ' Nothing limits a FlagRata column to 0 and 1. Any Short value, such as 5 or -1, is
            ' accepted and stored unchanged, so code testing a flag must compare with the exact
            ' value it expects.
            Columns.Add(dcFlagRataITecnL1)
            dcRataITecnL1 = New DataColumn("RataITecnL1", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcRataITecnL1)
            dcFlagRataIITecnL1 = New DataColumn("FlagRataIITecnL1", GetType(Short), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcFlagRataIITecnL1)
            dcRataIITecnL1 = New DataColumn("RataIITecnL1", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcRataIITecnL1)
            dcFlagRataIIITecnL1 = New DataColumn("FlagRataIIITecnL1", GetType(Short), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcFlagRataIIITecnL1)
            dcRataIIITecnL1 = New DataColumn("RataIIITecnL1", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcRataIIITecnL1)
            dcAnnoL1 = New DataColumn("AnnoL1", GetType(String), Nothing, System.Data.MappingType.Element)
            dcAnnoL1.MaxLength = 4
            Columns.Add(dcAnnoL1)
            ' NumRateL3 is a Short stored on its own. Nothing here limits it to the three RataIL3
            ' to RataIIIL3 columns that follow.
            dcNumRateL3 = New DataColumn("NumRateL3", GetType(Short), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumRateL3)
            dcRataIL3 = New DataColumn("RataIL3", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcRataIL3)
            dcRataIIL3 = New DataColumn("RataIIL3", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcRataIIL3)
            dcRataIIIL3 = New DataColumn("RataIIIL3", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcRataIIIL3)
            dcAnnoL3 = New DataColumn("AnnoL3", GetType(String), Nothing, System.Data.MappingType.Element)
            dcAnnoL3.MaxLength = 4
            Columns.Add(dcAnnoL3)
            dcU7LMAcc = New DataColumn("U7LMAcc", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcU7LMAcc)
            dcU7LMSal = New DataColumn("U7LMSal", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcU7LMSal)
            dcTrasfF24_10 = New DataColumn("TrasfF24_10", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTrasfF24_10)
            dcAnnoM2 = New DataColumn("AnnoM2", GetType(String), Nothing, System.Data.MappingType.Element)
            dcAnnoM2.MaxLength = 4
            Columns.Add(dcAnnoM2)
            dcAnnoM4 = New DataColumn("AnnoM4", GetType(String), Nothing, System.Data.MappingType.Element)
            dcAnnoM4.MaxLength = 4
            Columns.Add(dcAnnoM4)
            dcFlagRataIH4 = New DataColumn("FlagRataIH4", GetType(Short), Nothing, System.Data.MappingType.Element)
            ' The five H4 flags are added in a row, then TotCreCorrH4 closes the group. The L3, 3H
            ' and 3L groups below repeat this flags-then-total layout.
            Columns.Add(dcFlagRataIH4)
            dcFlagRataIIH4 = New DataColumn("FlagRataIIH4", GetType(Short), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcFlagRataIIH4)
            dcFlagRataIIIH4 = New DataColumn("FlagRataIIIH4", GetType(Short), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcFlagRataIIIH4)
            dcFlagRataIVH4 = New DataColumn("FlagRataIVH4", GetType(Short), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcFlagRataIVH4)
            dcFlagRataVH4 = New DataColumn("FlagRataVH4", GetType(Short), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcFlagRataVH4)
            dcTotCreCorrH4 = New DataColumn("TotCreCorrH4", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' TotCreCorrH4 is a stored Long with no expression, so it changes only when code
            ' assigns it. Editing RataIH4 to RataVH4 does not update it.
            Columns.Add(dcTotCreCorrH4)
            dcFlagRataIL3 = New DataColumn("FlagRataIL3", GetType(Short), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcFlagRataIL3)
            dcFlagRataIIL3 = New DataColumn("FlagRataIIL3", GetType(Short), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcFlagRataIIL3)
            dcFlagRataIIIL3 = New DataColumn("FlagRataIIIL3", GetType(Short), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcFlagRataIIIL3)
            dcTotCreCorrL3 = New DataColumn("TotCreCorrL3", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTotCreCorrL3)
            dcFlagRataI3H = New DataColumn("FlagRataI3H", GetType(Short), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcFlagRataI3H)
            dcFlagRataII3H = New DataColumn("FlagRataII3H", GetType(Short), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcFlagRataII3H)
            dcFlagRataIII3H = New DataColumn("FlagRataIII3H", GetType(Short), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcFlagRataIII3H)
            dcTotCreCorr3H = New DataColumn("TotCreCorr3H", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTotCreCorr3H)
            dcDiCuiCredG6 = New DataColumn("DiCuiCredG6", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcDiCuiCredG6)
            dcAnnoVendG6 = New DataColumn("AnnoVendG6", GetType(String), Nothing, System.Data.MappingType.Element)
            dcAnnoVendG6.MaxLength = 4
            Columns.Add(dcAnnoVendG6)
            dcAnnoI9 = New DataColumn("AnnoI9", GetType(String), Nothing, System.Data.MappingType.Element)
            dcAnnoI9.MaxLength = 4
            Columns.Add(dcAnnoI9)
            dcAnnoI2 = New DataColumn("AnnoI2", GetType(String), Nothing, System.Data.MappingType.Element)
            dcAnnoI2.MaxLength = 4
            Columns.Add(dcAnnoI2)
            ' DatPresDichI2 and DatRicCom78 allow 8 characters, unlike DatVar with 6. Only the
            ' length is enforced, not a date format.
            dcDatPresDichI2 = New DataColumn("DatPresDichI2", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDatPresDichI2.MaxLength = 8
            Columns.Add(dcDatPresDichI2)
            dcAnnoM5 = New DataColumn("AnnoM5", GetType(String), Nothing, System.Data.MappingType.Element)
            dcAnnoM5.MaxLength = 4
            Columns.Add(dcAnnoM5)
            ' The M5 group has three Rata amounts and no FlagRata or TotCreCorr column of its own
            ' in this table.
            dcRataIM5 = New DataColumn("RataIM5", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcRataIM5)
            dcRataIIM5 = New DataColumn("RataIIM5", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcRataIIM5)
            dcRataIIIM5 = New DataColumn("RataIIIM5", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcRataIIIM5)
            dcCredSpettL3 = New DataColumn("CredSpettL3", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCredSpettL3)
            dcAnnoPrecL3 = New DataColumn("AnnoPrecL3", GetType(String), Nothing, System.Data.MappingType.Element)
            dcAnnoPrecL3.MaxLength = 4
            Columns.Add(dcAnnoPrecL3)
            ' NumRate3L and NumRateL3 differ only in the order of "3" and "L" in their names. They
            ' are still distinct Short columns holding distinct values, just as RataIL3 and
            ' RataI3L are distinct.
            dcNumRate3L = New DataColumn("NumRate3L", GetType(Short), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumRate3L)
            dcRataI3L = New DataColumn("RataI3L", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcRataI3L)
            dcRataII3L = New DataColumn("RataII3L", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcRataII3L)
            dcRataIII3L = New DataColumn("RataIII3L", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcRataIII3L)
            dcAnno3L = New DataColumn("Anno3L", GetType(String), Nothing, System.Data.MappingType.Element)
            dcAnno3L.MaxLength = 4
            Columns.Add(dcAnno3L)
            dcFlagRataI3L = New DataColumn("FlagRataI3L", GetType(Short), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcFlagRataI3L)
            dcFlagRataII3L = New DataColumn("FlagRataII3L", GetType(Short), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcFlagRataII3L)
            dcFlagRataIII3L = New DataColumn("FlagRataIII3L", GetType(Short), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcFlagRataIII3L)
            dcTotCreCorr3L = New DataColumn("TotCreCorr3L", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTotCreCorr3L)
            dcAnnoH3 = New DataColumn("AnnoH3", GetType(String), Nothing, System.Data.MappingType.Element)
            dcAnnoH3.MaxLength = 4
            Columns.Add(dcAnnoH3)
            ' The twelve CreGenH3 to CreDicH3 columns are separate Long columns. Any total over
            ' them is not computed by the table, because none of these columns has an expression.
            dcCreGenH3 = New DataColumn("CreGenH3", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' CreGenH3 starts twelve consecutive Long columns, and CreDicH3 sits eleven places
            ' after it. Positional code over the run therefore covers exactly twelve cells
            ' starting at CreGenH3.
            Columns.Add(dcCreGenH3)
            dcCreFebH3 = New DataColumn("CreFebH3", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCreFebH3)
            dcCreMarH3 = New DataColumn("CreMarH3", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCreMarH3)
            dcCreAprH3 = New DataColumn("CreAprH3", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCreAprH3)
            dcCreMagH3 = New DataColumn("CreMagH3", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCreMagH3)
            dcCreGiuH3 = New DataColumn("CreGiuH3", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCreGiuH3)
            dcCreLugH3 = New DataColumn("CreLugH3", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCreLugH3)
            dcCreAgoH3 = New DataColumn("CreAgoH3", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCreAgoH3)
            dcCreSetH3 = New DataColumn("CreSetH3", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCreSetH3)
            dcCreOttH3 = New DataColumn("CreOttH3", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCreOttH3)
            dcCreNovH3 = New DataColumn("CreNovH3", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCreNovH3)
            dcCreDicH3 = New DataColumn("CreDicH3", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCreDicH3)
            ' ImpDaPDS is Short, unlike the twelve Long CreH3 columns just before it. So 50000
            ' fits in CreDicH3 but throws when assigned here.
            dcImpDaPDS = New DataColumn("ImpDaPDS", GetType(Short), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcImpDaPDS)
            dcAnnoM9 = New DataColumn("AnnoM9", GetType(String), Nothing, System.Data.MappingType.Element)
            dcAnnoM9.MaxLength = 4
            Columns.Add(dcAnnoM9)
            dcAnnoP8 = New DataColumn("AnnoP8", GetType(String), Nothing, System.Data.MappingType.Element)
            dcAnnoP8.MaxLength = 4
            Columns.Add(dcAnnoP8)
            ' The P8 group has three Decimal Cre columns and no CalCre columns in this table,
            ' unlike the A9, A3, C7, F2 and G5 groups.
            dcCreP8I = New DataColumn("CreP8I", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCreP8I)
            dcCreP8II = New DataColumn("CreP8II", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCreP8II)
            dcCreP8III = New DataColumn("CreP8III", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCreP8III)
            dcTrasfF24_11 = New DataColumn("TrasfF24_11", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTrasfF24_11)
            dcAnnoL7 = New DataColumn("AnnoL7", GetType(String), Nothing, System.Data.MappingType.Element)
            dcAnnoL7.MaxLength = 4
            Columns.Add(dcAnnoL7)
            dcAnnoO4 = New DataColumn("AnnoO4", GetType(String), Nothing, System.Data.MappingType.Element)
            dcAnnoO4.MaxLength = 4
            Columns.Add(dcAnnoO4)
            dcAnnoN3 = New DataColumn("AnnoN3", GetType(String), Nothing, System.Data.MappingType.Element)
            dcAnnoN3.MaxLength = 4
            Columns.Add(dcAnnoN3)
            dcAnnoG8 = New DataColumn("AnnoG8", GetType(String), Nothing, System.Data.MappingType.Element)
            dcAnnoG8.MaxLength = 4
            Columns.Add(dcAnnoG8)
            ' TrimSolRif23 is a Short, and the 23 in its name sets no limit on its value. Any
            ' whole value from -32768 to 32767 is accepted.
            dcTrimSolRif23 = New DataColumn("TrimSolRif23", GetType(Short), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTrimSolRif23)
            dcAnnoRicCre23 = New DataColumn("AnnoRicCre23", GetType(String), Nothing, System.Data.MappingType.Element)
            dcAnnoRicCre23.MaxLength = 4
            Columns.Add(dcAnnoRicCre23)
            ' PerIniUtCredS9, PerIniUtCredT6 and PerIniUtCredT8 share the 6-character limit of
            ' PerIniUtCred. So "123456" fits each of them and "1234567" throws on assignment.
            dcPerIniUtCredS9 = New DataColumn("PerIniUtCredS9", GetType(String), Nothing, System.Data.MappingType.Element)
            dcPerIniUtCredS9.MaxLength = 6
            Columns.Add(dcPerIniUtCredS9)
            dcAnnoS9 = New DataColumn("AnnoS9", GetType(String), Nothing, System.Data.MappingType.Element)
            dcAnnoS9.MaxLength = 4
            Columns.Add(dcAnnoS9)
            dcDiCuiCredT2 = New DataColumn("DiCuiCredT2", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcDiCuiCredT2)
            dcAnnoT2 = New DataColumn("AnnoT2", GetType(String), Nothing, System.Data.MappingType.Element)
            dcAnnoT2.MaxLength = 4
            Columns.Add(dcAnnoT2)
            dcTotCreCorrC4 = New DataColumn("TotCreCorrC4", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTotCreCorrC4)
            dcTrasfF24_12 = New DataColumn("TrasfF24_12", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTrasfF24_12)
            dcAnnoN9 = New DataColumn("AnnoN9", GetType(String), Nothing, System.Data.MappingType.Element)
            dcAnnoN9.MaxLength = 4
            Columns.Add(dcAnnoN9)
            ' RataIF6 to RataIIIF6 are Decimal, while every other Rata column in this table is
            ' Long. Amounts copied between them may carry fractions that a Long column cannot
            ' hold.
            dcRataIF6 = New DataColumn("RataIF6", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcRataIF6)
            dcRataIIF6 = New DataColumn("RataIIF6", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcRataIIF6)
            dcRataIIIF6 = New DataColumn("RataIIIF6", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcRataIIIF6)
            ' F6 adds its three flags straight after its three Decimal amounts, with no TotCreCorr
            ' column following.
            dcFlagRataIF6 = New DataColumn("FlagRataIF6", GetType(Short), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcFlagRataIF6)
            dcFlagRataIIF6 = New DataColumn("FlagRataIIF6", GetType(Short), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcFlagRataIIF6)
            dcFlagRataIIIF6 = New DataColumn("FlagRataIIIF6", GetType(Short), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcFlagRataIIIF6)
            ' Filler01 and Filler02 are ordinary Long columns. They still take ordinal positions,
            ' so removing them shifts every column after them.
            dcFiller01 = New DataColumn("Filler01", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcFiller01)
            dcFiller02 = New DataColumn("Filler02", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcFiller02)
            dcDatRicCom78 = New DataColumn("DatRicCom78", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDatRicCom78.MaxLength = 8
            Columns.Add(dcDatRicCom78)
            dcAnnoN8 = New DataColumn("AnnoN8", GetType(String), Nothing, System.Data.MappingType.Element)
            dcAnnoN8.MaxLength = 4
            Columns.Add(dcAnnoN8)
            dcAnnoEffEroLib = New DataColumn("AnnoEffEroLib", GetType(String), Nothing, System.Data.MappingType.Element)
            dcAnnoEffEroLib.MaxLength = 4
            Columns.Add(dcAnnoEffEroLib)
            dcAnnoT6 = New DataColumn("AnnoT6", GetType(String), Nothing, System.Data.MappingType.Element)
            dcAnnoT6.MaxLength = 4
            Columns.Add(dcAnnoT6)
            dcPerIniUtCredT6 = New DataColumn("PerIniUtCredT6", GetType(String), Nothing, System.Data.MappingType.Element)
            dcPerIniUtCredT6.MaxLength = 6
            Columns.Add(dcPerIniUtCredT6)
            dcAnnoT8 = New DataColumn("AnnoT8", GetType(String), Nothing, System.Data.MappingType.Element)
            dcAnnoT8.MaxLength = 4
            Columns.Add(dcAnnoT8)
            dcPerIniUtCredT8 = New DataColumn("PerIniUtCredT8", GetType(String), Nothing, System.Data.MappingType.Element)
            dcPerIniUtCredT8.MaxLength = 6
            Columns.Add(dcPerIniUtCredT8)
            dcAnnoU2 = New DataColumn("AnnoU2", GetType(String), Nothing, System.Data.MappingType.Element)
            dcAnnoU2.MaxLength = 4
            Columns.Add(dcAnnoU2)
            dcAnnoSosU5 = New DataColumn("AnnoSosU5", GetType(String), Nothing, System.Data.MappingType.Element)
            dcAnnoSosU5.MaxLength = 4
            Columns.Add(dcAnnoSosU5)
            dcAnnoEffEroLibG5 = New DataColumn("AnnoEffEroLibG5", GetType(String), Nothing, System.Data.MappingType.Element)
            dcAnnoEffEroLibG5.MaxLength = 4
            Columns.Add(dcAnnoEffEroLibG5)
            ' G5 interleaves its columns: each Short CalCre column comes directly before its
            ' Decimal Cre amount. So CalCreG5I, CreG5I, CalCreG5II, CreG5II and the rest alternate
            ' in type one after another.
            dcCalCreG5I = New DataColumn("CalCreG5I", GetType(Short), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCalCreG5I)
            dcCreG5I = New DataColumn("CreG5I", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCreG5I)
            dcCalCreG5II = New DataColumn("CalCreG5II", GetType(Short), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCalCreG5II)
            dcCreG5II = New DataColumn("CreG5II", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCreG5II)
            dcCalCreG5III = New DataColumn("CalCreG5III", GetType(Short), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCalCreG5III)
            dcCreG5III = New DataColumn("CreG5III", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCreG5III)
            dcAnnoT1 = New DataColumn("AnnoT1", GetType(String), Nothing, System.Data.MappingType.Element)
            dcAnnoT1.MaxLength = 4
            Columns.Add(dcAnnoT1)
            ' TrasfF24_13 is the last of the thirteen TrasfF24 columns and the last data column
            ' before the Sys columns.
            dcTrasfF24_13 = New DataColumn("TrasfF24_13", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTrasfF24_13)
            ' Sys_NumArc is part of the table key at the end of this method. That makes it
            ' non-nullable and limited to 3 characters, so every row must carry it.
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(String), Nothing, System.Data.MappingType.Element)
            ' Because Sys_NumArc is the fifth key value, rows identical in the four Chiave columns
            ' can coexist when they differ here, for example with "001" and "002". The same
            ' four-column combination may appear once per Sys_NumArc value.
            dcSys_NumArc.MaxLength = 3
            Columns.Add(dcSys_NumArc)
            ' Sys_Identity is numbered locally by the table. With seed 1 and step 1 the first row
            ' gets 1, the next 2, and so on. Deleting rows does not hand out their numbers again.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(Integer), Nothing, System.Data.MappingType.Element)
            ' AllowDBNull False together with AutoIncrement means every new row gets a value
            ' without the caller setting one. Being an Integer, it tops out at 2,147,483,647.
            dcSys_Identity.AllowDBNull = False
            ' Sys_Identity is not part of Uqc740_097, so the constraint does not check its values
            ' for uniqueness. Rows loaded with explicit identity values can repeat one.
            dcSys_Identity.AutoIncrement = True
            ' NewRow draws the next value as soon as a row is created, even if that row is never
            ' added. Gaps such as 1, 2, 4 in Sys_Identity are therefore normal.
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Columns.Add(dcSys_Identity)
            ' Sys_NumDic has no default and no AutoIncrement. Adding a row without setting it
            ' throws NoNullAllowedException.
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(Integer), Nothing, System.Data.MappingType.Element)
            ' Sys_NumDic is not part of Uqc740_097, so many rows may carry the same Sys_NumDic
            ' value. Only its presence is required, not its uniqueness.
            dcSys_NumDic.AllowDBNull = False
            Columns.Add(dcSys_NumDic)
            ' This must come after all five columns are added, because a constraint can only use
            ' columns already in this table. Passing True makes these five columns the table's
            ' PrimaryKey. ADO.NET then sets AllowDBNull False on each of them, so ChiavePadreDic,
            ' ChiavePadreCustom, ChiaveCustom, ChiaveMov and Sys_NumArc must all be set on every
            ' row. Rows.Find takes the key values in this order. Duplicates are checked on the
            ' combined five values when a row is added or changed, unless the data set's
            ' EnforceConstraints is False. Strings are compared using the table's CaseSensitive
            ' and Locale settings. If rows that break the rule are already present when it is
            ' added, adding it throws. A second constraint with the name Uqc740_097 throws
            ' DuplicateNameException.
            Constraints.Add(New System.Data.UniqueConstraint("Uqc740_097", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcChiaveMov, dcSys_NumArc}, True))
        End Sub

    End Class
#End Region

End Class
