Partial Public Class ds740_109
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase


    Partial Public Class _740_109DataTable
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' Builds the whole schema of the table. Each column is created, kept in its dc field and
        ''' added to Columns, and the composite key is added last. Ordinal positions follow the
        ''' order of the Add calls, so inserting a column in the middle shifts the ordinal of every
        ''' column after it. Column names must be unique within the table; adding a duplicate name
        ''' throws DuplicateNameException. Apart from the key columns, Sys_Identity and Sys_NumDic,
        ''' every column accepts DBNull and has DBNull as its default. An amount never entered
        ''' therefore reads as DBNull, not zero, and readers have to test for it.
        ''' </summary>
        Private Sub InitClass()
            ' MappingType.Element writes the column as a child element, not an attribute, when the
            ' table is serialized to XML. MaxLength applies only to String columns. Assigning a
            ' longer value throws ArgumentException instead of truncating, so "AB" cannot be
            ' stored here.
            Me.dcFLAG = New Global.System.Data.DataColumn("FLAG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' With a limit of one character, "X" fits and "XY" does not; an empty string is still
            ' accepted, because its length of 0 is within the cap.
            Me.dcFLAG.MaxLength = 1
            ' Columns.Add makes this table the column's owner, and FLAG, as the first column
            ' added, gets ordinal 0. Adding the same DataColumn instance again, to this table or
            ' another, throws ArgumentException.
            MyBase.Columns.Add(Me.dcFLAG)

            ' Capped at six characters; a seven-character string is refused, not cut.
            Me.dcDatVar = New Global.System.Data.DataColumn("DatVar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' Any string of length 0 to 6 is stored exactly as given; no padding is applied, so
            ' "12" stays two characters long.
            Me.dcDatVar.MaxLength = 6
            ' DatVar takes ordinal 1, directly after FLAG.
            MyBase.Columns.Add(Me.dcDatVar)

            ' Capped at four characters; a longer string is refused, not cut.
            Me.dcOraVar = New Global.System.Data.DataColumn("OraVar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' Only the length is checked on this String column, not its content, so "ab" is as
            ' valid here as four digits.
            Me.dcOraVar.MaxLength = 4
            ' OraVar takes ordinal 2.
            MyBase.Columns.Add(Me.dcOraVar)

            ' One character at most, the same limit as FLAG.
            Me.dcFlagEdit = New Global.System.Data.DataColumn("FlagEdit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            ' FlagEdit takes ordinal 3, the last of the four non-key columns placed before the
            ' key.
            MyBase.Columns.Add(Me.dcFlagEdit)

            ' First key column, at most four characters. Being in the primary key makes it
            ' non-nullable.
            Me.dcChiavePadre = New Global.System.Data.DataColumn("ChiavePadre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' ChiavePadre compares as a string and does no numeric normalisation, so "0001" and
            ' "1" are different key values.
            Me.dcChiavePadre.MaxLength = 4
            ' "PK" is only an entry in ExtendedProperties, which ADO.NET keeps but never acts on.
            ' The key is enforced solely by the unique constraint at the end of this method. Only
            ' ChiavePadre and ChiaveCustom carry this entry; Sys_NumArc, the third key column,
            ' does not. Code that reads the entry therefore sees two key columns where the
            ' constraint has three.
            Me.dcChiavePadre.ExtendedProperties.Add("PK", True)
            ' ChiavePadre takes ordinal 4. FLAG, DatVar, OraVar and FlagEdit come before it, so
            ' the key columns are not at the start of the column list.
            MyBase.Columns.Add(Me.dcChiavePadre)

            ' Second key column, at most three characters, so "1234" is refused.
            Me.dcChiaveCustom = New Global.System.Data.DataColumn("ChiaveCustom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            ' ExtendedProperties is a hashtable-based collection, so adding "PK" a second time to
            ' the same column throws ArgumentException; each key column must be given the entry
            ' only once.
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
            ' ChiaveCustom takes ordinal 5, right after ChiavePadre.
            MyBase.Columns.Add(Me.dcChiaveCustom)

            ' Columns with Calc in the name are Short, so they range from -32768 to 32767. A value
            ' outside that range fails conversion, and the assignment throws.
            Me.dcCalc_T = New Global.System.Data.DataColumn("Calc_T", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            ' The expression argument is Nothing, so Calc_T is a stored column, not a computed
            ' one: it holds whatever code writes, and ADO.NET derives nothing for it. Assigning
            ' the string "7" stores 7, while "x" throws ArgumentException.
            MyBase.Columns.Add(Me.dcCalc_T)

            ' One character at most; a longer string throws on assignment.
            Me.dcForzaQuadro = New Global.System.Data.DataColumn("ForzaQuadro", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' DBNull and an empty string are different values in this column and compare as
            ' unequal, so a test for one does not catch the other.
            Me.dcForzaQuadro.MaxLength = 1
            MyBase.Columns.Add(Me.dcForzaQuadro)

            ' Amount columns are Long (Int64), so they hold whole numbers only, up to about 9.2 ×
            ' 10^18 in either direction.
            Me.dcT1 = New Global.System.Data.DataColumn("T1", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            ' A Double written straight into this Int64 cell is converted by rounding half to
            ' even, so 12.5 stores 12 and 13.5 stores 14; only whole numbers are kept.
            MyBase.Columns.Add(Me.dcT1)

            ' T1 and T1c2 are separate cells. No column in this table has an expression, so
            ' nothing in the schema ties one value to another.
            Me.dcT1c2 = New Global.System.Data.DataColumn("T1c2", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT1c2)

            ' One-character String, although the neighbouring T2 columns are Long amounts.
            Me.dcT2CostoRid = New Global.System.Data.DataColumn("T2CostoRid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcT2CostoRid.MaxLength = 1
            ' T2CostoRid is still nullable like the other String columns, so an unset value reads
            ' as DBNull, not as an empty string.
            MyBase.Columns.Add(Me.dcT2CostoRid)

            ' Like T2CostoRid, this is a one-character String, so "1" and "S" are both storable
            ' and no numeric check is made.
            Me.dcT2CostoAff = New Global.System.Data.DataColumn("T2CostoAff", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcT2CostoAff.MaxLength = 1
            MyBase.Columns.Add(Me.dcT2CostoAff)

            ' Code that adds T2c3 and T2c4 straight from the cells has to handle DBNull first,
            ' because DBNull does not convert to 0 by itself.
            Me.dcT2c3 = New Global.System.Data.DataColumn("T2c3", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT2c3)

            Me.dcT2c4 = New Global.System.Data.DataColumn("T2c4", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT2c4)

            ' T2TotCorr is a stored Long like any other amount; writing T2c3 or T2c4 does not
            ' update it, because it has no expression.
            Me.dcT2TotCorr = New Global.System.Data.DataColumn("T2TotCorr", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT2TotCorr)

            ' Being signed Int64, these total columns accept a negative value such as -500 as
            ' readily as a positive one; the schema imposes no sign rule.
            Me.dcT2TotPlus = New Global.System.Data.DataColumn("T2TotPlus", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT2TotPlus)

            ' T2TotMin is the only "TotMin" column created in the T2 block, and it is stored
            ' independently of T2TotPlus.
            Me.dcT2TotMin = New Global.System.Data.DataColumn("T2TotMin", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT2TotMin)

            ' The NumMod columns are Short like the Calc flags, not Long like the amounts around
            ' them, so they stop at 32767.
            Me.dcNumModT2 = New Global.System.Data.DataColumn("NumModT2", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumModT2)

            ' Nothing restricts a Short Calc column to 0 or 1; any value from -32768 to 32767 is
            ' accepted.
            Me.dcT3SezICalc = New Global.System.Data.DataColumn("T3SezICalc", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT3SezICalc)

            ' In ordinal order the T3 block alternates Short and Long columns: T3SezICalc, T3SezI,
            ' T3SezIICalc, T3SezII, then the single T3.
            Me.dcT3SezI = New Global.System.Data.DataColumn("T3SezI", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT3SezI)

            Me.dcT3SezIICalc = New Global.System.Data.DataColumn("T3SezIICalc", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT3SezIICalc)

            Me.dcT3SezII = New Global.System.Data.DataColumn("T3SezII", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT3SezII)

            ' T3 is stored, not summed, so it does not change when T3SezI or T3SezII is written.
            Me.dcT3 = New Global.System.Data.DataColumn("T3", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT3)

            ' T4DiCui and T4 are separate Long cells. The schema places no check between them, so
            ' T4DiCui can hold a value larger than T4.
            Me.dcT4DiCui = New Global.System.Data.DataColumn("T4DiCui", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT4DiCui)

            Me.dcT4 = New Global.System.Data.DataColumn("T4", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT4)

            ' T5 and T6 close the first block of columns; the next block starts at T11c1.
            Me.dcT5 = New Global.System.Data.DataColumn("T5", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT5)

            Me.dcT6 = New Global.System.Data.DataColumn("T6", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT6)

            ' From T11c1 to T16, the layout follows T1 to T6 with the numbers raised by ten. The
            ' first pair is named T11c1 and T11c2 rather than matching T1 and T1c2, and the two
            ' T12 columns after it differ in type from T2CostoRid and T2CostoAff.
            Me.dcT11c1 = New Global.System.Data.DataColumn("T11c1", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT11c1)

            Me.dcT11c2 = New Global.System.Data.DataColumn("T11c2", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT11c2)

            ' T12CostoAff is Short, while T2CostoAff is a one-character String. Values moved
            ' between them change type, and a non-numeric character cannot be stored in this
            ' column.
            Me.dcT12CostoAff = New Global.System.Data.DataColumn("T12CostoAff", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT12CostoAff)

            ' One character at most, stored as String, unlike the Short T12CostoAff just before
            ' it.
            Me.dcT12Bar = New Global.System.Data.DataColumn("T12Bar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcT12Bar.MaxLength = 1
            MyBase.Columns.Add(Me.dcT12Bar)

            ' From T12c3 onward, the T12 block matches the T2 block column for column: c3, c4,
            ' TotCorr, TotPlus, TotMin, then NumModT12.
            Me.dcT12c3 = New Global.System.Data.DataColumn("T12c3", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT12c3)

            Me.dcT12c4 = New Global.System.Data.DataColumn("T12c4", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT12c4)

            Me.dcT12TotCorr = New Global.System.Data.DataColumn("T12TotCorr", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT12TotCorr)

            Me.dcT12TotPlus = New Global.System.Data.DataColumn("T12TotPlus", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT12TotPlus)

            Me.dcT12TotMin = New Global.System.Data.DataColumn("T12TotMin", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT12TotMin)

            ' NumModT12 is Short like NumModT2, so 40000 cannot be stored in it.
            Me.dcNumModT12 = New Global.System.Data.DataColumn("NumModT12", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumModT12)

            ' The T13 block repeats the alternating Short and Long layout of the T3 block.
            Me.dcT13SezICalc = New Global.System.Data.DataColumn("T13SezICalc", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT13SezICalc)

            Me.dcT13SezI = New Global.System.Data.DataColumn("T13SezI", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT13SezI)

            Me.dcT13SezIICalc = New Global.System.Data.DataColumn("T13SezIICalc", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT13SezIICalc)

            Me.dcT13SezII = New Global.System.Data.DataColumn("T13SezII", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT13SezII)

            Me.dcT13 = New Global.System.Data.DataColumn("T13", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT13)

            ' T14DiCui and T14, like T4DiCui and T4, are independent stored Long columns.
            Me.dcT14DiCui = New Global.System.Data.DataColumn("T14DiCui", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT14DiCui)

            Me.dcT14 = New Global.System.Data.DataColumn("T14", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT14)

            ' T15 and T16 end the second block; T21c1 comes next.
            Me.dcT15 = New Global.System.Data.DataColumn("T15", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT15)

            Me.dcT16 = New Global.System.Data.DataColumn("T16", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT16)

            ' From T21c1 to T35, no String column appears: each column is Long except the NumMod
            ' and Calc columns, which are Short.
            Me.dcT21c1 = New Global.System.Data.DataColumn("T21c1", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT21c1)

            Me.dcT21c2 = New Global.System.Data.DataColumn("T21c2", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT21c2)

            Me.dcT22c1 = New Global.System.Data.DataColumn("T22c1", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT22c1)

            Me.dcT22c2 = New Global.System.Data.DataColumn("T22c2", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT22c2)

            ' The T22 group has TotCorr and TotPlus but no TotMin, unlike the T2 and T12 groups.
            Me.dcT22TotCorr = New Global.System.Data.DataColumn("T22TotCorr", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT22TotCorr)

            Me.dcT22TotPlus = New Global.System.Data.DataColumn("T22TotPlus", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT22TotPlus)

            ' NumModT22 sits between T22TotPlus and T23Calc, so two Short columns in a row occupy
            ' these ordinals.
            Me.dcNumModT22 = New Global.System.Data.DataColumn("NumModT22", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumModT22)

            ' T23Calc comes before T23c1, T23c2 and the T24 pair; T26Calc and T29Calc precede
            ' their own columns in the same way.
            Me.dcT23Calc = New Global.System.Data.DataColumn("T23Calc", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT23Calc)

            Me.dcT23c1 = New Global.System.Data.DataColumn("T23c1", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT23c1)

            Me.dcT23c2 = New Global.System.Data.DataColumn("T23c2", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT23c2)

            Me.dcT24c1 = New Global.System.Data.DataColumn("T24c1", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT24c1)

            Me.dcT24c2 = New Global.System.Data.DataColumn("T24c2", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT24c2)

            Me.dcT25c1 = New Global.System.Data.DataColumn("T25c1", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT25c1)

            Me.dcT25c2 = New Global.System.Data.DataColumn("T25c2", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT25c2)

            ' T25 repeats the T22 pattern of TotCorr and TotPlus with no TotMin, followed by
            ' NumModT25.
            Me.dcT25TotCorr = New Global.System.Data.DataColumn("T25TotCorr", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT25TotCorr)

            Me.dcT25TotPlus = New Global.System.Data.DataColumn("T25TotPlus", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT25TotPlus)

            Me.dcNumModT25 = New Global.System.Data.DataColumn("NumModT25", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumModT25)

            ' T26Calc is stored and not computed, like every Calc column here, so it keeps any
            ' value written to it.
            Me.dcT26Calc = New Global.System.Data.DataColumn("T26Calc", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT26Calc)

            Me.dcT26c1 = New Global.System.Data.DataColumn("T26c1", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT26c1)

            Me.dcT26c2 = New Global.System.Data.DataColumn("T26c2", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT26c2)

            Me.dcT27c1 = New Global.System.Data.DataColumn("T27c1", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT27c1)

            Me.dcT27c2 = New Global.System.Data.DataColumn("T27c2", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT27c2)

            Me.dcT28c1 = New Global.System.Data.DataColumn("T28c1", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT28c1)

            Me.dcT28c2 = New Global.System.Data.DataColumn("T28c2", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT28c2)

            ' The T28 totals follow the same TotCorr and TotPlus pattern as T22 and T25.
            Me.dcT28TotCorr = New Global.System.Data.DataColumn("T28TotCorr", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT28TotCorr)

            Me.dcT28TotPlus = New Global.System.Data.DataColumn("T28TotPlus", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT28TotPlus)

            Me.dcNumModT28 = New Global.System.Data.DataColumn("NumModT28", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumModT28)

            Me.dcT29Calc = New Global.System.Data.DataColumn("T29Calc", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT29Calc)

            Me.dcT29c1 = New Global.System.Data.DataColumn("T29c1", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT29c1)

            Me.dcT29c2 = New Global.System.Data.DataColumn("T29c2", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT29c2)

            ' T30 is a single Long column between the T29 pair and the T31 pair.
            Me.dcT30 = New Global.System.Data.DataColumn("T30", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT30)

            Me.dcT31c1 = New Global.System.Data.DataColumn("T31c1", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT31c1)

            Me.dcT31c2 = New Global.System.Data.DataColumn("T31c2", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT31c2)

            Me.dcT32c1 = New Global.System.Data.DataColumn("T32c1", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT32c1)

            Me.dcT32c2 = New Global.System.Data.DataColumn("T32c2", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT32c2)

            ' T32TotCorr and T32TotPlus, followed by NumModT32, end the last group of totals in
            ' this block.
            Me.dcT32TotCorr = New Global.System.Data.DataColumn("T32TotCorr", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT32TotCorr)

            Me.dcT32TotPlus = New Global.System.Data.DataColumn("T32TotPlus", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT32TotPlus)

            Me.dcNumModT32 = New Global.System.Data.DataColumn("NumModT32", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumModT32)

            ' T33c1 and T33c2 follow NumModT32 with no Calc column in front of them, unlike T23,
            ' T26 and T29.
            Me.dcT33c1 = New Global.System.Data.DataColumn("T33c1", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT33c1)

            Me.dcT33c2 = New Global.System.Data.DataColumn("T33c2", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT33c2)

            ' T34Calc precedes the single column T34 rather than a c1/c2 pair.
            Me.dcT34Calc = New Global.System.Data.DataColumn("T34Calc", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT34Calc)

            Me.dcT34 = New Global.System.Data.DataColumn("T34", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT34)

            ' T35 closes the block that began at T21c1.
            Me.dcT35 = New Global.System.Data.DataColumn("T35", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT35)

            ' The T41 group has four columns: T41c1 and T41c2, then T41Ac1 and T41Ac2, all Long
            ' and each stored separately.
            Me.dcT41c1 = New Global.System.Data.DataColumn("T41c1", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT41c1)

            Me.dcT41c2 = New Global.System.Data.DataColumn("T41c2", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT41c2)

            Me.dcT41Ac1 = New Global.System.Data.DataColumn("T41Ac1", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT41Ac1)

            Me.dcT41Ac2 = New Global.System.Data.DataColumn("T41Ac2", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT41Ac2)

            Me.dcT42c1 = New Global.System.Data.DataColumn("T42c1", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT42c1)

            Me.dcT42c2 = New Global.System.Data.DataColumn("T42c2", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT42c2)

            ' The T42 totals repeat the TotCorr and TotPlus pattern, then NumModT42, with no
            ' TotMin.
            Me.dcT42TotCorr = New Global.System.Data.DataColumn("T42TotCorr", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT42TotCorr)

            Me.dcT42TotPlus = New Global.System.Data.DataColumn("T42TotPlus", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT42TotPlus)

            Me.dcNumModT42 = New Global.System.Data.DataColumn("NumModT42", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumModT42)

            ' T43Calc is Short, while T43 right after it is Long, the same arrangement as T34Calc
            ' and T34.
            Me.dcT43Calc = New Global.System.Data.DataColumn("T43Calc", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT43Calc)

            Me.dcT43 = New Global.System.Data.DataColumn("T43", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT43)

            ' T44DiCui and T44 repeat the DiCui pairing seen at T4 and T14.
            Me.dcT44DiCui = New Global.System.Data.DataColumn("T44DiCui", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT44DiCui)

            Me.dcT44 = New Global.System.Data.DataColumn("T44", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT44)

            Me.dcT45 = New Global.System.Data.DataColumn("T45", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT45)

            ' The fourteen columns T51c1 to T57c2 come in c1/c2 pairs, all Long. T54c1 to T57c2
            ' among them are read and written through the row's Long properties using GetFieldlong
            ' and SetField.
            Me.dcT51c1 = New Global.System.Data.DataColumn("T51c1", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT51c1)

            Me.dcT51c2 = New Global.System.Data.DataColumn("T51c2", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT51c2)

            Me.dcT52c1 = New Global.System.Data.DataColumn("T52c1", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT52c1)

            Me.dcT52c2 = New Global.System.Data.DataColumn("T52c2", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT52c2)

            Me.dcT53c1 = New Global.System.Data.DataColumn("T53c1", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT53c1)

            Me.dcT53c2 = New Global.System.Data.DataColumn("T53c2", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT53c2)

            ' The row's T54c1 property resolves its cell through this column object, so this
            ' column must keep its Long type for GetFieldlong to receive an Int64 or DBNull.
            Me.dcT54c1 = New Global.System.Data.DataColumn("T54c1", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT54c1)

            Me.dcT54c2 = New Global.System.Data.DataColumn("T54c2", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT54c2)

            Me.dcT55c1 = New Global.System.Data.DataColumn("T55c1", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT55c1)

            Me.dcT55c2 = New Global.System.Data.DataColumn("T55c2", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT55c2)

            Me.dcT56c1 = New Global.System.Data.DataColumn("T56c1", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT56c1)

            Me.dcT56c2 = New Global.System.Data.DataColumn("T56c2", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT56c2)

            Me.dcT57c1 = New Global.System.Data.DataColumn("T57c1", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT57c1)

            Me.dcT57c2 = New Global.System.Data.DataColumn("T57c2", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT57c2)

            ' T61c1Calc is Short and sits just before the Long T61c1; the row reads the first with
            ' GetFieldShort and the second with GetFieldlong.
            Me.dcT61c1Calc = New Global.System.Data.DataColumn("T61c1Calc", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT61c1Calc)

            Me.dcT61c1 = New Global.System.Data.DataColumn("T61c1", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT61c1)

            Me.dcT61c2 = New Global.System.Data.DataColumn("T61c2", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT61c2)

            ' T62, T63 and T64 are single Long columns without suffixes, placed after T61c2.
            Me.dcT62 = New Global.System.Data.DataColumn("T62", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT62)

            Me.dcT63 = New Global.System.Data.DataColumn("T63", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT63)

            Me.dcT64 = New Global.System.Data.DataColumn("T64", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT64)

            ' T71, T81 and T82 are groups of three, c1 to c3, in place of the pairs used
            ' elsewhere.
            Me.dcT71c1 = New Global.System.Data.DataColumn("T71c1", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT71c1)

            Me.dcT71c2 = New Global.System.Data.DataColumn("T71c2", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT71c2)

            Me.dcT71c3 = New Global.System.Data.DataColumn("T71c3", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT71c3)

            Me.dcT72 = New Global.System.Data.DataColumn("T72", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT72)

            Me.dcT73 = New Global.System.Data.DataColumn("T73", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT73)

            Me.dcT74 = New Global.System.Data.DataColumn("T74", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT74)

            ' T81c1 to T81c3 and T82c1 to T82c3 are six separate Long cells with no expression
            ' linking them.
            Me.dcT81c1 = New Global.System.Data.DataColumn("T81c1", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT81c1)

            Me.dcT81c2 = New Global.System.Data.DataColumn("T81c2", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT81c2)

            Me.dcT81c3 = New Global.System.Data.DataColumn("T81c3", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT81c3)

            Me.dcT82c1 = New Global.System.Data.DataColumn("T82c1", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT82c1)

            Me.dcT82c2 = New Global.System.Data.DataColumn("T82c2", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT82c2)

            Me.dcT82c3 = New Global.System.Data.DataColumn("T82c3", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT82c3)

            ' The numbering runs T86, T88, T89, T90, so code that builds names as "T" & n cannot
            ' assume every number exists; Columns("T87") returns Nothing.
            Me.dcT86 = New Global.System.Data.DataColumn("T86", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT86)

            Me.dcT88 = New Global.System.Data.DataColumn("T88", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT88)

            Me.dcT89 = New Global.System.Data.DataColumn("T89", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT89)

            Me.dcT90 = New Global.System.Data.DataColumn("T90", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT90)

            ' Short, the same type and range as Calc_T.
            Me.dcCalc_T_Minus = New Global.System.Data.DataColumn("Calc_T_Minus", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            ' Calc_T_Minus is added after T90, far from Calc_T, which sits at ordinal 6.
            MyBase.Columns.Add(Me.dcCalc_T_Minus)

            ' The _Ecc_Ins columns are stored apart from T101c1 to T101c4 that follow. Writing one
            ' never changes the other, and T101c5 has no _Ecc_Ins counterpart. The T102 to T105
            ' groups repeat the same layout.
            Me.dcT101c1_Ecc_Ins = New Global.System.Data.DataColumn("T101c1_Ecc_Ins", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT101c1_Ecc_Ins)

            Me.dcT101c2_Ecc_Ins = New Global.System.Data.DataColumn("T101c2_Ecc_Ins", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT101c2_Ecc_Ins)

            Me.dcT101c3_Ecc_Ins = New Global.System.Data.DataColumn("T101c3_Ecc_Ins", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT101c3_Ecc_Ins)

            Me.dcT101c4_Ecc_Ins = New Global.System.Data.DataColumn("T101c4_Ecc_Ins", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT101c4_Ecc_Ins)

            ' Each T101 to T105 group spans nine consecutive ordinals: four _Ecc_Ins columns, then
            ' the five plain columns c1 to c5.
            Me.dcT101c1 = New Global.System.Data.DataColumn("T101c1", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT101c1)

            Me.dcT101c2 = New Global.System.Data.DataColumn("T101c2", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT101c2)

            Me.dcT101c3 = New Global.System.Data.DataColumn("T101c3", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT101c3)

            Me.dcT101c4 = New Global.System.Data.DataColumn("T101c4", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT101c4)

            Me.dcT101c5 = New Global.System.Data.DataColumn("T101c5", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT101c5)

            ' The T102 group starts right after T101c5. With nine columns per group, the five
            ' groups from T101 to T105 take 45 ordinals in all.
            Me.dcT102c1_Ecc_Ins = New Global.System.Data.DataColumn("T102c1_Ecc_Ins", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT102c1_Ecc_Ins)

            Me.dcT102c2_Ecc_Ins = New Global.System.Data.DataColumn("T102c2_Ecc_Ins", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT102c2_Ecc_Ins)

            Me.dcT102c3_Ecc_Ins = New Global.System.Data.DataColumn("T102c3_Ecc_Ins", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT102c3_Ecc_Ins)

            Me.dcT102c4_Ecc_Ins = New Global.System.Data.DataColumn("T102c4_Ecc_Ins", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT102c4_Ecc_Ins)

            Me.dcT102c1 = New Global.System.Data.DataColumn("T102c1", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT102c1)

            Me.dcT102c2 = New Global.System.Data.DataColumn("T102c2", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT102c2)

            Me.dcT102c3 = New Global.System.Data.DataColumn("T102c3", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT102c3)

            Me.dcT102c4 = New Global.System.Data.DataColumn("T102c4", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT102c4)

            Me.dcT102c5 = New Global.System.Data.DataColumn("T102c5", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT102c5)

            ' The T103 group keeps the same order of four _Ecc_Ins columns followed by c1 to c5.
            Me.dcT103c1_Ecc_Ins = New Global.System.Data.DataColumn("T103c1_Ecc_Ins", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT103c1_Ecc_Ins)

            Me.dcT103c2_Ecc_Ins = New Global.System.Data.DataColumn("T103c2_Ecc_Ins", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT103c2_Ecc_Ins)

            Me.dcT103c3_Ecc_Ins = New Global.System.Data.DataColumn("T103c3_Ecc_Ins", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT103c3_Ecc_Ins)

            Me.dcT103c4_Ecc_Ins = New Global.System.Data.DataColumn("T103c4_Ecc_Ins", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT103c4_Ecc_Ins)

            Me.dcT103c1 = New Global.System.Data.DataColumn("T103c1", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT103c1)

            Me.dcT103c2 = New Global.System.Data.DataColumn("T103c2", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT103c2)

            Me.dcT103c3 = New Global.System.Data.DataColumn("T103c3", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT103c3)

            Me.dcT103c4 = New Global.System.Data.DataColumn("T103c4", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT103c4)

            Me.dcT103c5 = New Global.System.Data.DataColumn("T103c5", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT103c5)

            ' In the T104 group, as in the others, the c5 column has no _Ecc_Ins partner.
            Me.dcT104c1_Ecc_Ins = New Global.System.Data.DataColumn("T104c1_Ecc_Ins", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT104c1_Ecc_Ins)

            Me.dcT104c2_Ecc_Ins = New Global.System.Data.DataColumn("T104c2_Ecc_Ins", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT104c2_Ecc_Ins)

            Me.dcT104c3_Ecc_Ins = New Global.System.Data.DataColumn("T104c3_Ecc_Ins", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT104c3_Ecc_Ins)

            Me.dcT104c4_Ecc_Ins = New Global.System.Data.DataColumn("T104c4_Ecc_Ins", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT104c4_Ecc_Ins)

            Me.dcT104c1 = New Global.System.Data.DataColumn("T104c1", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT104c1)

            Me.dcT104c2 = New Global.System.Data.DataColumn("T104c2", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT104c2)

            Me.dcT104c3 = New Global.System.Data.DataColumn("T104c3", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT104c3)

            Me.dcT104c4 = New Global.System.Data.DataColumn("T104c4", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT104c4)

            Me.dcT104c5 = New Global.System.Data.DataColumn("T104c5", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT104c5)

            ' T105 is the last of the five nine-column groups; CredCompF24 follows it.
            Me.dcT105c1_Ecc_Ins = New Global.System.Data.DataColumn("T105c1_Ecc_Ins", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT105c1_Ecc_Ins)

            Me.dcT105c2_Ecc_Ins = New Global.System.Data.DataColumn("T105c2_Ecc_Ins", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT105c2_Ecc_Ins)

            Me.dcT105c3_Ecc_Ins = New Global.System.Data.DataColumn("T105c3_Ecc_Ins", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT105c3_Ecc_Ins)

            Me.dcT105c4_Ecc_Ins = New Global.System.Data.DataColumn("T105c4_Ecc_Ins", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT105c4_Ecc_Ins)

            Me.dcT105c1 = New Global.System.Data.DataColumn("T105c1", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT105c1)

            Me.dcT105c2 = New Global.System.Data.DataColumn("T105c2", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT105c2)

            Me.dcT105c3 = New Global.System.Data.DataColumn("T105c3", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT105c3)

            Me.dcT105c4 = New Global.System.Data.DataColumn("T105c4", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT105c4)

            Me.dcT105c5 = New Global.System.Data.DataColumn("T105c5", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT105c5)

            ' Long like the other amounts, so it takes whole numbers only.
            Me.dcCredCompF24 = New Global.System.Data.DataColumn("CredCompF24", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            ' CredCompF24 is stored on its own and is not computed from any T10x column.
            MyBase.Columns.Add(Me.dcCredCompF24)

            ' T111 and T112 are three-column groups, c1 to c3, like T71 and T81.
            Me.dcT111c1 = New Global.System.Data.DataColumn("T111c1", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT111c1)

            Me.dcT111c2 = New Global.System.Data.DataColumn("T111c2", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT111c2)

            Me.dcT111c3 = New Global.System.Data.DataColumn("T111c3", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT111c3)

            Me.dcT112c1 = New Global.System.Data.DataColumn("T112c1", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT112c1)

            Me.dcT112c2 = New Global.System.Data.DataColumn("T112c2", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT112c2)

            Me.dcT112c3 = New Global.System.Data.DataColumn("T112c3", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT112c3)

            ' T113 and T113Trust are separate Long columns; writing one leaves the other
            ' unchanged.
            Me.dcT113 = New Global.System.Data.DataColumn("T113", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT113)

            Me.dcT113Trust = New Global.System.Data.DataColumn("T113Trust", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT113Trust)

            ' Short, like the other NumMod columns.
            Me.dcNumModPartR = New Global.System.Data.DataColumn("NumModPartR", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            ' NumModPartR is the last Short column added; the three Rata columns after it are
            ' Decimal.
            MyBase.Columns.Add(Me.dcNumModPartR)

            ' The Rata columns are Decimal, unlike the Long amounts, so a value such as 100.50
            ' keeps its fraction here.
            Me.dcRataI_Nov = New Global.System.Data.DataColumn("RataI_Nov", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcRataI_Nov)

            ' Decimal keeps the scale it is given, so 100.50 and 100.5 compare as equal but can
            ' print differently, "100.50" against "100.5".
            Me.dcRataII_Nov = New Global.System.Data.DataColumn("RataII_Nov", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcRataII_Nov)

            ' RataIII_Nov, like the other Rata columns, has no precision or scale limit set here;
            ' any Decimal value is stored as given.
            Me.dcRataIII_Nov = New Global.System.Data.DataColumn("RataIII_Nov", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcRataIII_Nov)

            ' Free-text notes of at most 60 characters each; a 61-character string is refused when
            ' set.
            Me.dcAnnota1 = New Global.System.Data.DataColumn("Annota1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcAnnota1.MaxLength = 60
            MyBase.Columns.Add(Me.dcAnnota1)

            Me.dcAnnota2 = New Global.System.Data.DataColumn("Annota2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' Each of Annota1 to Annota5 has its own 60-character limit, and nothing here carries
            ' text that overflows Annota1 over into Annota2.
            Me.dcAnnota2.MaxLength = 60
            MyBase.Columns.Add(Me.dcAnnota2)

            Me.dcAnnota3 = New Global.System.Data.DataColumn("Annota3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' An empty string and DBNull stay distinct in these note columns; a note that was
            ' cleared to "" does not read as DBNull.
            Me.dcAnnota3.MaxLength = 60
            MyBase.Columns.Add(Me.dcAnnota3)

            Me.dcAnnota4 = New Global.System.Data.DataColumn("Annota4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcAnnota4.MaxLength = 60
            MyBase.Columns.Add(Me.dcAnnota4)

            Me.dcAnnota5 = New Global.System.Data.DataColumn("Annota5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' Annota5 is the last note column; the system columns follow it.
            Me.dcAnnota5.MaxLength = 60
            MyBase.Columns.Add(Me.dcAnnota5)

            ' Sys_NumArc is the third column of the composite key, capped at three characters like
            ' ChiaveCustom. Because it is a key column it cannot be left null, even though nothing
            ' here sets AllowDBNull.
            Me.dcSys_NumArc = New Global.System.Data.DataColumn("Sys_NumArc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            ' Sys_NumArc takes its place in the ordinal order here, but its role in the key comes
            ' only from the constraint added at the end of InitClass.
            MyBase.Columns.Add(Me.dcSys_NumArc)

            ' Sys_Identity is filled by the table itself. With seed 1 and step 1, the first new
            ' row gets 1, the next 2, then 3. AutoIncrement does not make values unique, and this
            ' column is not part of the key below. A value set by hand or loaded with the data can
            ' therefore repeat one already in the table without any error.
            Me.dcSys_Identity = New Global.System.Data.DataColumn("Sys_Identity", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            ' The non-null rule only matters when code clears the value, because auto-increment
            ' assigns one as soon as the row is created.
            Me.dcSys_Identity.AllowDBNull = False
            ' AutoIncrementStep may not be zero; ADO.NET refuses that value, so changing the step
            ' to 0 throws here.
            Me.dcSys_Identity.AutoIncrement = True
            ' The seed is 1, not 0, so no row created by the table ever gets 0.
            Me.dcSys_Identity.AutoIncrementSeed = 1
            ' When a row is loaded or set with a Sys_Identity above the counter, the counter moves
            ' past it, so after a row with 10 the next generated value is 11.
            Me.dcSys_Identity.AutoIncrementStep = 1
            ' An AutoIncrement column cannot also carry an expression; because the expression
            ' argument here is Nothing, the combination is accepted.
            MyBase.Columns.Add(Me.dcSys_Identity)

            ' Sys_NumDic has no default value and no auto-increment, yet it cannot be null. Every
            ' row needs it set before Rows.Add, or ADO.NET throws NoNullAllowedException.
            Me.dcSys_NumDic = New Global.System.Data.DataColumn("Sys_NumDic", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            ' The column is Integer (Int32), so a value such as 3000000000 is out of range and is
            ' refused on assignment.
            Me.dcSys_NumDic.AllowDBNull = False
            ' Sys_NumDic is the last column added; the constraint that follows adds no columns, so
            ' Sys_NumDic's ordinal is Columns.Count - 1.
            MyBase.Columns.Add(Me.dcSys_NumDic)

            ' The last argument, True, makes this the table's primary key, so ADO.NET also makes
            ' ChiavePadre, ChiaveCustom and Sys_NumArc non-nullable, although their own setup
            ' leaves AllowDBNull alone. A row whose three values all equal those of an existing
            ' row is rejected with ConstraintException. For example, a second row with "0001",
            ' "001" and "001" fails, while the same row with Sys_NumArc "002" is accepted. String
            ' comparison follows the table's CaseSensitive setting. The order of the array is also
            ' the order of the values Rows.Find expects, so reordering it changes every lookup by
            ' key. This call must stay after the three Columns.Add calls, because a constraint can
            ' only name columns that already belong to this table. While the owning DataSet has
            ' EnforceConstraints off, duplicates are not checked; they throw when it is switched
            ' back on.
            MyBase.Constraints.Add(New Global.System.Data.UniqueConstraint("Uqc740_109", New Global.System.Data.DataColumn() {Me.dcChiavePadre, Me.dcChiaveCustom, Me.dcSys_NumArc}, True))
        End Sub

    End Class


End Class
