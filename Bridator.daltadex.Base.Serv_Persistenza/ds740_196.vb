' Defines the schema of a strongly typed DataTable nested in a typed DataSet. InitClass creates
' each column with its .NET type, gives text columns a maximum length and appends the columns in a
' fixed order. It then registers a composite unique constraint, which also becomes the table's
' primary key. The read-only ...Column properties return the same DataColumn objects that
' InitClass stored in fields, so callers can index rows by column object rather than by name.
' Those properties only return what InitClass assigned, so InitClass has to run before any of them
' is relied on.
Imports System
Imports System.Data
Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Collections

Partial Public Class ds740_196
    Inherits DataSetBase

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class _740_196DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable


        ''' <summary>
        ''' Builds every column in the order it is added, and that order fixes each column's
        ''' ordinal: row(0) is FLAG, row(1) is DatVar, and so on. Positional access such as
        ''' ItemArray depends on this sequence, so inserting or moving a column shifts every later
        ''' ordinal. The unique constraint must stay last, because every column it names must
        ''' already belong to this table's Columns collection when it is added.
        ''' </summary>
        Private Sub InitClass()

            ' Passing Nothing as the expression makes this a plain stored column rather than a
            ' computed one. MappingType.Element makes it a child element when the DataSet is
            ' written to or read from XML. Every column in this method follows the same pattern.
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' MaxLength applies only to string columns. Assigning a longer value, such as a
            ' two-character string here, raises an ArgumentException when the row value is set
            ' instead of being truncated.
            dcFLAG.MaxLength = 1
            MyBase.Columns.Add(dcFLAG)

            dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' DatVar takes at most six characters and OraVar, on the next column, at most four. A
            ' value of exactly six characters passes here, while a seventh character makes the
            ' assignment throw.
            dcDatVar.MaxLength = 6
            MyBase.Columns.Add(dcDatVar)

            dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            MyBase.Columns.Add(dcOraVar)

            dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(dcFlagEdit)

            ' ChiavePadreDic, ChiavePadreCustom and ChiaveCustom are the three columns flagged
            ' "PK". With Sys_NumArc and Sys_Identity they form the composite key declared at the
            ' end of InitClass, so retyping or removing any of them also changes what that key
            ' compares.
            dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreDic.MaxLength = 4
' The "PK" entry is only metadata in the column's ExtendedProperties, and ADO.NET does not act on
' it. The uniqueness of these columns comes from the UniqueConstraint at the end of this method,
' not from this flag.
dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreDic)

            dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreCustom.MaxLength = 3
' Carries the same marker as the previous column. It is limited to three characters and is part of
' the composite key, so it cannot hold DBNull once the key is applied.
dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreCustom)

            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
' This is the last PK-flagged column. The three flagged columns appear in the key array in the
' order they are created here, which is also the order in which Rows.Find expects their values.
dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveCustom)

            ' Int16 holds -32768 to 32767. A value outside that range, such as 40000, raises an
            ' exception when assigned rather than wrapping to a negative number.
            dcCalcolo = New DataColumn("Calcolo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCalcolo)

            dcCodOnere = New DataColumn("CodOnere", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCodOnere)

            ' OnereDic is Decimal, so it keeps fractional amounts. OnereSpe on the next column is
            ' Int64 and stores only whole numbers, so the two columns of this pair cannot hold the
            ' same kinds of values.
            dcOnereDic = New DataColumn("OnereDic", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcOnereDic)

            ' A fractional value assigned here is converted to a whole number, so any part after
            ' the decimal point is not kept.
            dcOnereSpe = New DataColumn("OnereSpe", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcOnereSpe)

            dcAltriOneri = New DataColumn("AltriOneri", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcAltriOneri)

            dcAltriOneriSC = New DataColumn("AltriOneriSC", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcAltriOneriSC)

            dcDetr36RK = New DataColumn("Detr36RK", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcDetr36RK)

            ' BarCost is a single-character string, like FLAG and FlagEdit. An empty string is
            ' still a valid value and is distinct from DBNull.
            dcBarCost = New DataColumn("BarCost", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcBarCost.MaxLength = 1
            MyBase.Columns.Add(dcBarCost)

            dcCostRK = New DataColumn("CostRK", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCostRK)

            dcOneri41RK = New DataColumn("Oneri41RK", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcOneri41RK)

            dcOneri22RK = New DataColumn("Oneri22RK", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcOneri22RK)

            dcOneri23RK = New DataColumn("Oneri23RK", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcOneri23RK)

            dcOneri24RK = New DataColumn("Oneri24RK", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcOneri24RK)

            dcOneri26RK = New DataColumn("Oneri26RK", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcOneri26RK)

            dcOneri27RK = New DataColumn("Oneri27RK", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcOneri27RK)

            ' TotaleSpet and RettaFiglio are Int64 whole-number columns, while PercRettaFiglio
            ' after them is Decimal. A value such as 50.5 therefore keeps its fraction only in the
            ' Decimal column.
            dcTotaleSpet = New DataColumn("TotaleSpet", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotaleSpet)

            dcRettaFiglio = New DataColumn("RettaFiglio", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcRettaFiglio)

            dcPercRettaFiglio = New DataColumn("PercRettaFiglio", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcPercRettaFiglio)

            ' CodFisFiglio allows up to 16 characters and DatNasFiglio up to 8. Both are plain
            ' strings, so the column applies no format check beyond that length.
            dcCodFisFiglio = New DataColumn("CodFisFiglio", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodFisFiglio.MaxLength = 16
            MyBase.Columns.Add(dcCodFisFiglio)

            dcDatNasFiglio = New DataColumn("DatNasFiglio", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDatNasFiglio.MaxLength = 8
            MyBase.Columns.Add(dcDatNasFiglio)

            dcCopyTipo = New DataColumn("CopyTipo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCopyTipo.MaxLength = 1
            MyBase.Columns.Add(dcCopyTipo)

            dcSpeseInt = New DataColumn("SpeseInt", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcSpeseInt)

            dcAliSpeInt = New DataColumn("AliSpeInt", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcAliSpeInt)

            ' CalcEC18 is Int16, like the other columns whose names start or end with Calc, and
            ' holds small integers only.
            dcCalcEC18 = New DataColumn("CalcEC18", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCalcEC18)

            ' TotaleSpesa and Aliquota are the first of five parallel pairs, the others suffixed
            ' _2 to _5. Each pair has an Int64 TotaleSpesa column and a Decimal Aliquota column,
            ' and the pairs are added alternately. Code that walks them by suffix must keep all
            ' five pairs in step when one changes.
            dcTotaleSpesa = New DataColumn("TotaleSpesa", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotaleSpesa)

            dcAliquota = New DataColumn("Aliquota", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcAliquota)

            dcTotaleSpesa_2 = New DataColumn("TotaleSpesa_2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotaleSpesa_2)

            dcAliquota_2 = New DataColumn("Aliquota_2", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcAliquota_2)

            dcTotaleSpesa_3 = New DataColumn("TotaleSpesa_3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotaleSpesa_3)

            dcAliquota_3 = New DataColumn("Aliquota_3", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcAliquota_3)

            dcTotaleSpesa_4 = New DataColumn("TotaleSpesa_4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotaleSpesa_4)

            dcAliquota_4 = New DataColumn("Aliquota_4", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcAliquota_4)

            dcTotaleSpesa_5 = New DataColumn("TotaleSpesa_5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotaleSpesa_5)

            dcAliquota_5 = New DataColumn("Aliquota_5", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcAliquota_5)

            dcBar50 = New DataColumn("Bar50", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcBar50.MaxLength = 1
            MyBase.Columns.Add(dcBar50)

            dcDetr50RK = New DataColumn("Detr50RK", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcDetr50RK)

            ' P8RO opens a group whose columns from P8CalcTotInt to P8_Calc are repeated as a P8B
            ' group, with the same types in the same order. Keep the two groups aligned when
            ' either one changes.
            dcP8RO = New DataColumn("P8RO", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcP8RO)

            dcP8CalcTotInt = New DataColumn("P8CalcTotInt", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcP8CalcTotInt)

            dcP8NoAbPrinc = New DataColumn("P8NoAbPrinc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcP8NoAbPrinc.MaxLength = 1
            MyBase.Columns.Add(dcP8NoAbPrinc)

            dcP8CostoAcqImmo = New DataColumn("P8CostoAcqImmo", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcP8CostoAcqImmo)

            dcP8CapitaleMutuo = New DataColumn("P8CapitaleMutuo", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcP8CapitaleMutuo)

            dcP8InteressiPagati = New DataColumn("P8InteressiPagati", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcP8InteressiPagati)

            dcP8OneriAccessori = New DataColumn("P8OneriAccessori", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcP8OneriAccessori)

            dcP8MutuoContr = New DataColumn("P8MutuoContr", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcP8MutuoContr)

            dcP8Man = New DataColumn("P8Man", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcP8Man)

            dcP8Ali = New DataColumn("P8Ali", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcP8Ali)

            dcP8_Calc = New DataColumn("P8_Calc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcP8_Calc)

            ' Starts the P8B group, which mirrors P8CalcTotInt to P8_Calc column for column:
            ' Int16, one-character String, four Decimals, Int16, two Decimals, Int64.
            dcP8BCalcTotInt = New DataColumn("P8BCalcTotInt", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcP8BCalcTotInt)

            dcP8BNoAbPrinc = New DataColumn("P8BNoAbPrinc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcP8BNoAbPrinc.MaxLength = 1
            MyBase.Columns.Add(dcP8BNoAbPrinc)

            dcP8BCostoAcqImmo = New DataColumn("P8BCostoAcqImmo", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcP8BCostoAcqImmo)

            dcP8BCapitaleMutuo = New DataColumn("P8BCapitaleMutuo", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcP8BCapitaleMutuo)

            dcP8BInteressiPagati = New DataColumn("P8BInteressiPagati", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcP8BInteressiPagati)

            dcP8BOneriAccessori = New DataColumn("P8BOneriAccessori", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcP8BOneriAccessori)

            dcP8BMutuoContr = New DataColumn("P8BMutuoContr", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcP8BMutuoContr)

            dcP8BMan = New DataColumn("P8BMan", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcP8BMan)

            dcP8BAli = New DataColumn("P8BAli", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcP8BAli)

            dcP8B_Calc = New DataColumn("P8B_Calc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcP8B_Calc)

            ' P8_NumIns is added after both the P8 and P8B groups and has no P8B counterpart.
            dcP8_NumIns = New DataColumn("P8_NumIns", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcP8_NumIns)

            ' P9RK starts a P9 group. Unlike P10 and P10B below, this group has no CapRimb or
            ' CapNewMutuo column and no B counterpart, and its CalcP9 column comes before the
            ' amounts instead of after them.
            dcP9RK = New DataColumn("P9RK", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcP9RK)

            dcCalcP9 = New DataColumn("CalcP9", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCalcP9)

            dcP9IntPagati = New DataColumn("P9IntPagati", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcP9IntPagati)

            dcP9CapMuto = New DataColumn("P9CapMuto", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcP9CapMuto)

            dcP9SpRistr = New DataColumn("P9SpRistr", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcP9SpRistr)

            dcP9SpAnniPrec = New DataColumn("P9SpAnniPrec", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcP9SpAnniPrec)

            dcP9TotInt = New DataColumn("P9TotInt", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcP9TotInt)

            dcP9Oneri = New DataColumn("P9Oneri", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcP9Oneri)

            dcP9Ali = New DataColumn("P9Ali", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcP9Ali)

            ' The P10 group and the P10B group that follows share the same twelve columns in the
            ' same order: seven Decimal amounts, an Int16 Calc column, two Decimals and two Int64
            ' columns.
            dcP10IntPagati = New DataColumn("P10IntPagati", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcP10IntPagati)

            dcP10CapMuto = New DataColumn("P10CapMuto", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcP10CapMuto)

            dcP10SpRistr = New DataColumn("P10SpRistr", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcP10SpRistr)

            dcP10SpAnniPrec = New DataColumn("P10SpAnniPrec", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcP10SpAnniPrec)

            dcP10CapRimb = New DataColumn("P10CapRimb", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcP10CapRimb)

            dcP10CapNewMutuo = New DataColumn("P10CapNewMutuo", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcP10CapNewMutuo)

            dcP10Oneri = New DataColumn("P10Oneri", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcP10Oneri)

            dcCalcP10 = New DataColumn("CalcP10", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCalcP10)

            dcP10TotInt = New DataColumn("P10TotInt", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcP10TotInt)

            dcP10Ali = New DataColumn("P10Ali", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcP10Ali)

            dcP10Calc = New DataColumn("P10Calc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcP10Calc)

            dcP10Det = New DataColumn("P10Det", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcP10Det)

            ' Starts the P10B mirror. The Int16 column is named CalcP10B, with Calc first, while
            ' P10BCalc is the Int64 column, so the two names are easy to swap by mistake.
            dcP10BIntPagati = New DataColumn("P10BIntPagati", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcP10BIntPagati)

            dcP10BCapMuto = New DataColumn("P10BCapMuto", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcP10BCapMuto)

            dcP10BSpRistr = New DataColumn("P10BSpRistr", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcP10BSpRistr)

            dcP10BSpAnniPrec = New DataColumn("P10BSpAnniPrec", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcP10BSpAnniPrec)

            dcP10BCapRimb = New DataColumn("P10BCapRimb", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcP10BCapRimb)

            dcP10BCapNewMutuo = New DataColumn("P10BCapNewMutuo", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcP10BCapNewMutuo)

            dcP10BOneri = New DataColumn("P10BOneri", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcP10BOneri)

            dcCalcP10B = New DataColumn("CalcP10B", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCalcP10B)

            dcP10BTotInt = New DataColumn("P10BTotInt", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcP10BTotInt)

            dcP10BAli = New DataColumn("P10BAli", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcP10BAli)

            dcP10BCalc = New DataColumn("P10BCalc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcP10BCalc)

            dcP10BDet = New DataColumn("P10BDet", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcP10BDet)

            ' P10_NumIns, like P8_NumIns, is added once after its pair of groups.
            dcP10_NumIns = New DataColumn("P10_NumIns", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcP10_NumIns)

            dcP11RK = New DataColumn("P11RK", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcP11RK)

            ' P36, P38 and P39 each pair a Decimal Premi column with an Int64 ImportoDetr column,
            ' so the second column of each pair stores only whole numbers.
            dcP36PremiV = New DataColumn("P36PremiV", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcP36PremiV)

            dcP36ImportoDetr = New DataColumn("P36ImportoDetr", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcP36ImportoDetr)

            dcP38PremiD = New DataColumn("P38PremiD", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcP38PremiD)

            dcP38ImportoDetr = New DataColumn("P38ImportoDetr", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcP38ImportoDetr)

            dcP39PremiR = New DataColumn("P39PremiR", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcP39PremiR)

            dcP39ImportoDetr = New DataColumn("P39ImportoDetr", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcP39ImportoDetr)

            dcP14Spese = New DataColumn("P14Spese", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcP14Spese)

            dcP14Aliq = New DataColumn("P14Aliq", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcP14Aliq)

            dcP15Imp1 = New DataColumn("P15Imp1", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcP15Imp1)

            dcP15Perc1 = New DataColumn("P15Perc1", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcP15Perc1)

            dcP15Imp2 = New DataColumn("P15Imp2", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcP15Imp2)

            dcP15Perc2 = New DataColumn("P15Perc2", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcP15Perc2)

            ' OnereDic2041 and OnereSpe2041 repeat the Decimal/Int64 typing of OnereDic and
            ' OnereSpe near the top.
            dcOnereDic2041 = New DataColumn("OnereDic2041", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcOnereDic2041)

            dcOnereSpe2041 = New DataColumn("OnereSpe2041", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcOnereSpe2041)

            dcOneri2041RK = New DataColumn("Oneri2041RK", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcOneri2041RK)

            dcProvenienza = New DataColumn("Provenienza", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcProvenienza)

            ' ProCodFis is capped at 11 characters, shorter than the 16 allowed for CodFisFiglio,
            ' P12SpesaCFFiglio and P16CodFiscale. A 16-character value accepted in those columns
            ' is rejected here.
            dcProCodFis = New DataColumn("ProCodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcProCodFis.MaxLength = 11
            MyBase.Columns.Add(dcProCodFis)

            dcProStato = New DataColumn("ProStato", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcProStato)

            dcOneri20RK = New DataColumn("Oneri20RK", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcOneri20RK)

            dcOneri42DaSC = New DataColumn("Oneri42DaSC", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcOneri42DaSC)

            dcNumFam = New DataColumn("NumFam", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcNumFam)

            dcSpeMaxTeo = New DataColumn("SpeMaxTeo", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcSpeMaxTeo)

            dcCalcSpeMaxTeo = New DataColumn("CalcSpeMaxTeo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCalcSpeMaxTeo)

            dcP12SpesaFiglio = New DataColumn("P12SpesaFiglio", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcP12SpesaFiglio)

            dcP12Perc = New DataColumn("P12Perc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcP12Perc)

            dcP12SpesaCFFiglio = New DataColumn("P12SpesaCFFiglio", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcP12SpesaCFFiglio.MaxLength = 16
            MyBase.Columns.Add(dcP12SpesaCFFiglio)

            dcP16TotSpesa = New DataColumn("P16TotSpesa", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcP16TotSpesa)

            dcP16Perc = New DataColumn("P16Perc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcP16Perc)

            dcP16CodFiscale = New DataColumn("P16CodFiscale", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcP16CodFiscale.MaxLength = 16
            MyBase.Columns.Add(dcP16CodFiscale)

            dcP16DatNas = New DataColumn("P16DatNas", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcP16DatNas.MaxLength = 8
            MyBase.Columns.Add(dcP16DatNas)

            dcSpeAccoIrpef = New DataColumn("SpeAccoIrpef", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcSpeAccoIrpef)

            dcOneri71RO = New DataColumn("Oneri71RO", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcOneri71RO)

            dcOneri76RO = New DataColumn("Oneri76RO", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcOneri76RO)

            dcP40TotSpesa = New DataColumn("P40TotSpesa", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcP40TotSpesa)

            dcP40Perc = New DataColumn("P40Perc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcP40Perc)

            dcImportoxZoom = New DataColumn("ImportoxZoom", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcImportoxZoom)

            dcSpesaDetraibile = New DataColumn("SpesaDetraibile", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcSpesaDetraibile)

            ' Sys_NumArc is not PK-flagged, yet it is the fourth column of the composite key
            ' below. It therefore cannot hold DBNull once the key is in place, and at most three
            ' characters fit.
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(dcSys_NumArc)

            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' Set explicitly here, although making the column part of the primary key below would
            ' also disallow nulls.
            dcSys_Identity.AllowDBNull = False
            ' Each row added without an explicit value gets the next number: the first gets 1 (the
            ' seed), then 2, 3 and so on (step 1). A value that is supplied explicitly is kept as
            ' given.
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)

            ' Sys_NumDic has neither a default value nor auto-increment, so the caller must assign
            ' it before the row is added. Adding a row while it is still DBNull throws
            ' NoNullAllowedException.
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(dcSys_NumDic)

            ' The True argument makes this constraint the table's primary key over five columns,
            ' in this order: the three PK-flagged columns, then Sys_NumArc, then Sys_Identity. All
            ' five become non-nullable, and Rows.Find takes five values in this order. For
            ' example, two rows with identical values in the first four columns can coexist when
            ' their Sys_Identity values are 1 and 2. Adding a second row with identical values in
            ' all five columns throws a ConstraintException.
            Me.Constraints.Add(New UniqueConstraint("Uqc740_196", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))

        End Sub

        ''' <summary>
        ''' Each ...Column property below returns the DataColumn object InitClass created, which is
        ''' the same instance held in Columns and in the primary key. Indexing a row with it, as in
        ''' row(FLAGColumn), looks the value up by object rather than by the name string. A
        ''' misspelled name therefore cannot slip through at run time.
        ''' </summary>
        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                Return dcFLAG
            End Get
        End Property

        Public ReadOnly Property DatVarColumn() As DataColumn
            Get
                Return dcDatVar
            End Get
        End Property

        Public ReadOnly Property OraVarColumn() As DataColumn
            Get
                Return dcOraVar
            End Get
        End Property

        Public ReadOnly Property FlagEditColumn() As DataColumn
            Get
                Return dcFlagEdit
            End Get
        End Property

        ''' <summary>
        ''' Returns the first key column. Because the primary key holds this same instance,
        ''' comparing it with the entries of the table's PrimaryKey array matches by reference.
        ''' </summary>
        Public ReadOnly Property ChiavePadreDicColumn() As DataColumn
            Get
                Return dcChiavePadreDic
            End Get
        End Property

        Public ReadOnly Property ChiavePadreCustomColumn() As DataColumn
            Get
                Return dcChiavePadreCustom
            End Get
        End Property

        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return dcChiaveCustom
            End Get
        End Property

        ''' <summary>
        ''' Reading row(CalcoloColumn) yields a boxed Short when set, or DBNull.Value when the row
        ''' never received a value.
        ''' </summary>
        Public ReadOnly Property CalcoloColumn() As DataColumn
            Get
                Return dcCalcolo
            End Get
        End Property

        Public ReadOnly Property CodOnereColumn() As DataColumn
            Get
                Return dcCodOnere
            End Get
        End Property

        ''' <summary>
        ''' row(OnereDicColumn) gives DBNull.Value rather than 0 for a row where the value was never
        ''' set, so callers converting it must test for DBNull first.
        ''' </summary>
        Public ReadOnly Property OnereDicColumn() As DataColumn
            Get
                Return dcOnereDic
            End Get
        End Property

        Public ReadOnly Property OnereSpeColumn() As DataColumn
            Get
                Return dcOnereSpe
            End Get
        End Property

        Public ReadOnly Property AltriOneriColumn() As DataColumn
            Get
                Return dcAltriOneri
            End Get
        End Property

        Public ReadOnly Property AltriOneriSCColumn() As DataColumn
            Get
                Return dcAltriOneriSC
            End Get
        End Property

        Public ReadOnly Property Detr36RKColumn() As DataColumn
            Get
                Return dcDetr36RK
            End Get
        End Property

        Public ReadOnly Property BarCostColumn() As DataColumn
            Get
                Return dcBarCost
            End Get
        End Property

        Public ReadOnly Property CostRKColumn() As DataColumn
            Get
                Return dcCostRK
            End Get
        End Property

        Public ReadOnly Property Oneri41RKColumn() As DataColumn
            Get
                Return dcOneri41RK
            End Get
        End Property

        Public ReadOnly Property Oneri22RKColumn() As DataColumn
            Get
                Return dcOneri22RK
            End Get
        End Property

        Public ReadOnly Property Oneri23RKColumn() As DataColumn
            Get
                Return dcOneri23RK
            End Get
        End Property

        Public ReadOnly Property Oneri24RKColumn() As DataColumn
            Get
                Return dcOneri24RK
            End Get
        End Property

        Public ReadOnly Property Oneri26RKColumn() As DataColumn
            Get
                Return dcOneri26RK
            End Get
        End Property

        Public ReadOnly Property Oneri27RKColumn() As DataColumn
            Get
                Return dcOneri27RK
            End Get
        End Property

        Public ReadOnly Property TotaleSpetColumn() As DataColumn
            Get
                Return dcTotaleSpet
            End Get
        End Property

        ''' <summary>
        ''' RettaFiglio is Int64, so the value read through this column is a boxed Long, not a
        ''' Decimal like PercRettaFiglio.
        ''' </summary>
        Public ReadOnly Property RettaFiglioColumn() As DataColumn
            Get
                Return dcRettaFiglio
            End Get
        End Property

        Public ReadOnly Property PercRettaFiglioColumn() As DataColumn
            Get
                Return dcPercRettaFiglio
            End Get
        End Property

        ''' <summary>
        ''' Exposes the 16-character CodFisFiglio column, whose length limit is applied on every
        ''' assignment made through it.
        ''' </summary>
        Public ReadOnly Property CodFisFiglioColumn() As DataColumn
            Get
                Return dcCodFisFiglio
            End Get
        End Property

        Public ReadOnly Property DatNasFiglioColumn() As DataColumn
            Get
                Return dcDatNasFiglio
            End Get
        End Property

        ''' <summary>
        ''' CopyTipo is a single-character string column, like BarCost.
        ''' </summary>
        Public ReadOnly Property CopyTipoColumn() As DataColumn
            Get
                Return dcCopyTipo
            End Get
        End Property

        Public ReadOnly Property SpeseIntColumn() As DataColumn
            Get
                Return dcSpeseInt
            End Get
        End Property

        ''' <summary>
        ''' Like every accessor here, this one returns the column object itself rather than a copy.
        ''' Changes made through it, such as to Caption or DefaultValue, alter the table's own
        ''' schema.
        ''' </summary>
        Public ReadOnly Property AliSpeIntColumn() As DataColumn
            Get
                Return dcAliSpeInt
            End Get
        End Property

    End Class


End Class
