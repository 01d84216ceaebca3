Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_045
    Inherits DataSetBase

    Partial Public Class _740_045DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

#Region "Class Property Declarations"

        ''' <summary>
        ''' Builds the whole schema of the table: 351 columns in a fixed order, then one four-column
        ''' primary key. Every column passes Nothing as its expression, so every value is stored and
        ''' none is computed. No total is recalculated when a partner share changes, and nothing
        ''' here checks that the shares add up to a total. The order of the Columns.Add calls sets
        ''' each column's ordinal, so any code that reads rows by index depends on it. Inserting a
        ''' column in the middle shifts the ordinal of every later column. Run this once per table
        ''' instance. A second run would add names that already exist, and Columns.Add throws
        ''' DuplicateNameException on that.
        ''' </summary>
        Private Sub InitClass()

            ' .....................FLAG...................................
            dcFLAG = _
              New System.Data.DataColumn("FLAG" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' MaxLength is enforced on every assignment, including rows filled from a data source.
            ' A longer string throws ArgumentException; it is never truncated. Shorter strings are
            ' stored as given, with no padding. MaxLength only applies to string columns: setting
            ' it on an Int64, Int16 or Decimal column would throw. This is why the numeric columns
            ' below have no MaxLength line.
            dcFLAG.MaxLength = 1
            ' Columns.Add gives FLAG ordinal 0, and each later Add takes the next number. The
            ' ordinals given below therefore count FLAG as 0. If the collection already held
            ' columns when this method began, every ordinal moves by the same amount and the gaps
            ' between them stay the same. After the Add, the dcFLAG field and Columns("FLAG") are
            ' the same object, so a change made through either one shows in both.
            Columns.Add(dcFLAG)


            ' .....................DatVar...................................
            dcDatVar = _
              New System.Data.DataColumn("DatVar" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' This column allows 6 characters, while the per-partner DatVarAna and DatVarCar
            ' columns allow 8. A value copied from those into this column throws if it is 7 or 8
            ' characters long.
            dcDatVar.MaxLength = 6
            ' DatVar takes ordinal 1. A number assigned here is turned into text before the length
            ' is checked. The Integer 123456 becomes "123456" and fits, while 1234567 gives seven
            ' characters and throws.
            Columns.Add(dcDatVar)


            ' .....................OraVar...................................
            dcOraVar = _
              New System.Data.DataColumn("OraVar" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' This column allows 4 characters, while the per-partner OraVarAna and OraVarCar
            ' columns allow 6. A value copied between them throws ArgumentException if it is 5 or
            ' 6 characters long.
            dcOraVar.MaxLength = 4
            ' OraVar takes ordinal 2. Leading zeros are kept only when the value arrives as text:
            ' "0930" is stored as four characters, but the Integer 930 becomes the three
            ' characters "930".
            Columns.Add(dcOraVar)


            ' .....................FlagEdit...................................
            dcFlagEdit = _
              New System.Data.DataColumn("FlagEdit" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' One character, like FLAG. Any longer value is rejected, not cut.
            dcFlagEdit.MaxLength = 1
            ' FlagEdit takes ordinal 3. An empty string has length 0, so it passes MaxLength, and
            ' it is a different value from DBNull. IsNull returns False for a row holding "" and
            ' True for a row where the column was never set.
            Columns.Add(dcFlagEdit)


            ' ..................... ChiavePadreDic ...............
            dcChiavePadreDic = _
              New System.Data.DataColumn("ChiavePadreDic" _
                                , GetType(System.String) _
                                , Nothing _
                                , System.Data.MappingType.Element)
            ' First key column, at most 4 characters. Its non-null rule comes from the primary
            ' key, not from AllowDBNull on this line.
            dcChiavePadreDic.MaxLength = 4
            ' Adds a primary key
            dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            ' The "PK" entry is a free-form item in ExtendedProperties, and ADO.NET does not
            ' enforce it. The key that is actually enforced is the constraint at the end of this
            ' method, and it also includes Sys_NumArc, which carries no "PK" entry. Code that
            ' rebuilds the key from the "PK" flags alone would find three columns, not four.
            ' ExtendedProperties.Add throws if "PK" is already present on the same column, which
            ' cannot happen here because the column is created just above.
            Columns.Add(dcChiavePadreDic)

            ' ..................... ChiavePadreCustom ...............
            dcChiavePadreCustom = _
              New System.Data.DataColumn("ChiavePadreCustom" _
                                , GetType(System.String) _
                                , Nothing _
                                , System.Data.MappingType.Element)
            ' Second key column, at most 3 characters. It has the same "PK" marker and the same
            ' non-null rule as ChiavePadreDic.
            dcChiavePadreCustom.MaxLength = 3
            ' Adds a primary key
            dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            ' ChiavePadreCustom takes ordinal 5, between ChiavePadreDic at 4 and ChiaveCustom at
            ' 6. The fourth key column, Sys_NumArc, is added much later at ordinal 348, so the key
            ' is not one contiguous run of ordinals.
            Columns.Add(dcChiavePadreCustom)


            ' ..................... ChiaveCustom ...............
            dcChiaveCustom = _
              New System.Data.DataColumn("ChiaveCustom" _
                                , GetType(System.String) _
                                , Nothing _
                                , System.Data.MappingType.Element)
            ' Third key column, at most 3 characters. It is third in the constraint's column
            ' array, which fixes its position in Rows.Find calls.
            dcChiaveCustom.MaxLength = 3
            ' Adds a primary key
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            ' ChiaveCustom takes ordinal 6. Uniqueness is checked on all four key columns
            ' together, so rows may repeat this value as long as another key value differs. For
            ' example, ("A","B","C","1") and ("A","B","C","2") can both be stored.
            Columns.Add(dcChiaveCustom)


            ' ..................... Calc_If ...............
            dcCalc_If = _
              New System.Data.DataColumn("Calc_If" _
                                        , GetType(System.Int16) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Int16 holds values from -32768 to 32767. Assigning a value outside that range throws
            ' ArgumentException, because the conversion overflows.
            Columns.Add(dcCalc_If)


            ' ..................... CodifNew ...............
            dcCodifNew = _
              New System.Data.DataColumn("CodifNew" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' At most 6 characters.
            dcCodifNew.MaxLength = 6
            ' CodifNew takes ordinal 8, right after Calc_If at 7. Trailing spaces count toward the
            ' 6-character limit, so "ABC" padded to a width of 7 throws even though only three
            ' characters are visible.
            Columns.Add(dcCodifNew)


            ' ..................... RedImp ...............
            dcRedImp = _
              New System.Data.DataColumn("RedImp" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' The amount columns are Int64 and hold whole numbers only. A Decimal or Double
            ' assigned here is converted through IConvertible, which rounds half to even: 1234.5
            ' is stored as 1234 and 1235.5 as 1236. No error is raised, so fractions are lost
            ' without notice. Like every column without AllowDBNull = False, it starts as DBNull,
            ' not 0, so arithmetic on it must handle DBNull.
            Columns.Add(dcRedImp)


            ' ..................... Ritenute ...............
            dcRitenute = _
              New System.Data.DataColumn("Ritenute" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Ritenute takes ordinal 10. An unset value is DBNull.Value, and CLng(row("Ritenute"))
            ' throws InvalidCastException on it. Check IsNull first, or use a default, before
            ' converting.
            Columns.Add(dcRitenute)


            ' ..................... CredDiv ...............
            dcCredDiv = _
              New System.Data.DataColumn("CredDiv" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' CredDiv takes ordinal 11. Int64 goes up to 9,223,372,036,854,775,807. A Decimal
            ' above that, or one that rounds past it, throws on assignment; it does not wrap
            ' around.
            Columns.Add(dcCredDiv)


            ' ..................... CreLim ...............
            dcCreLim = _
              New System.Data.DataColumn("CreLim" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' CreLim takes ordinal 12. A String such as "1500" assigned here is parsed into the
            ' Int64 1500. Text that does not parse as a whole number, such as "abc", makes the
            ' assignment throw.
            Columns.Add(dcCreLim)


            ' ..................... EccImp ...............
            dcEccImp = _
              New System.Data.DataColumn("EccImp" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' EccImp takes ordinal 13. Its total TotEccImp is at 31, and the partner shares are at
            ' 77, 123, 169, 215, 261 and 307. None of those is computed from this value, and this
            ' value is not computed from them.
            Columns.Add(dcEccImp)


            ' ..................... AccVers ...............
            dcAccVers = _
              New System.Data.DataColumn("AccVers" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' AccVers takes ordinal 14. Its total TotAccVers is at 32, and each partner's AccVers
            ' is 46 places further per block: 78 for N1 up to 308 for N6.
            Columns.Add(dcAccVers)


            ' ..................... ImpContrEst ...............
            dcImpContrEst = _
              New System.Data.DataColumn("ImpContrEst" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' ImpContrEst takes ordinal 15. Here the total and shares keep the company name
            ' unchanged, with no "Quo" added: TotImpContrEst is at 38 and N1_ImpContrEst at 84.
            Columns.Add(dcImpContrEst)


            ' ..................... RedImpSostCPB ...............
            dcRedImpSostCPB = _
              New System.Data.DataColumn("RedImpSostCPB" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' RedImpSostCPB takes ordinal 16. Its total and shares insert "Quo" after the prefix:
            ' TotQuoRedImpSostCPB is at 39 and N1_QuoRedImpSostCPB at 85.
            Columns.Add(dcRedImpSostCPB)


            ' ..................... ImpSostCPB ...............
            dcImpSostCPB = _
              New System.Data.DataColumn("ImpSostCPB" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' ImpSostCPB takes ordinal 17. Its total is TotQuoImpSostCPB at 40, and partner 1's
            ' share is N1_QuoImpSostCPB at 86.
            Columns.Add(dcImpSostCPB)


            ' ..................... RedEffettCPB ...............
            dcRedEffettCPB = _
              New System.Data.DataColumn("RedEffettCPB" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' RedEffettCPB takes ordinal 18. Its total is TotQuoRedEffettCPB at 41, and
            ' N1_QuoRedEffettCPB is at 87. RedEffettCPB_Ires at 21 is a separate column with its
            ' own total.
            Columns.Add(dcRedEffettCPB)


            ' ..................... SogliaCPB ...............
            dcSogliaCPB = _
              New System.Data.DataColumn("SogliaCPB" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' SogliaCPB takes ordinal 19. Its total is TotQuoSogliaCPB at 42, and the shares run
            ' from N1_QuoSogliaCPB at 88 to N6_QuoSogliaCPB at 318.
            Columns.Add(dcSogliaCPB)


            ' ..................... MaggAccCPB ...............
            dcMaggAccCPB = _
              New System.Data.DataColumn("MaggAccCPB" _
                                        , GetType(System.Decimal) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Decimal, unlike the Int64 amounts around it, so a fractional value is kept as
            ' assigned instead of being rounded. The matching TotQuoMaggAccCPB and
            ' Nk_QuoMaggAccCPB columns are Decimal for the same reason.
            Columns.Add(dcMaggAccCPB)


            ' ..................... RedEffettCPB_Ires ...............
            dcRedEffettCPB_Ires = _
              New System.Data.DataColumn("RedEffettCPB_Ires" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' RedEffettCPB_Ires takes ordinal 21. Its total TotRedEffettCPB_Ires is at 44 and
            ' N1_RedEffettCPB_Ires at 90. Nothing keeps it in step with RedEffettCPB at 18.
            Columns.Add(dcRedEffettCPB_Ires)


            ' ..................... RedImp_Ires ...............
            dcRedImp_Ires = _
              New System.Data.DataColumn("RedImp_Ires" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' RedImp_Ires takes ordinal 22. It is stored separately from RedImp at 9, and setting
            ' either one leaves the other unchanged.
            Columns.Add(dcRedImp_Ires)


            ' ..................... RedMin ...............
            dcRedMin = _
              New System.Data.DataColumn("RedMin" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' RedMin takes ordinal 23. Visual Basic checks Int64 arithmetic for overflow, so
            ' adding two stored values whose sum passes Int64.MaxValue throws OverflowException
            ' instead of giving a negative result.
            Columns.Add(dcRedMin)


            ' ..................... RedMin_Ires ...............
            dcRedMin_Ires = _
              New System.Data.DataColumn("RedMin_Ires" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' RedMin_Ires takes ordinal 24. It is the last Int64 company amount before PercTit at
            ' 25, and the totals block starts at 26.
            Columns.Add(dcRedMin_Ires)


            ' ..................... PercTit ...............
            dcPercTit = _
              New System.Data.DataColumn("PercTit" _
                                        , GetType(System.Decimal) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Decimal with no range check. Values such as 150 or -5 are accepted as they are.
            Columns.Add(dcPercTit)


            ' ..................... TotQuoImp ...............
            dcTotQuoImp = _
              New System.Data.DataColumn("TotQuoImp" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' First of the 19 total columns. This block runs from TotQuoImp to
            ' TotRedEffettCPB_Ires, and each total has a per-partner counterpart in every Nk
            ' block, in the same order. The names do not follow a single pattern. TotQuoImp pairs
            ' with Nk_QuoImp, but TotReddEseZFU pairs with Nk_ReddEseZFU, TotACE with Nk_ACE,
            ' UtiCreLim with Nk_UtiCreLim, and TotRedEffettCPB_Ires with Nk_RedEffettCPB_Ires.
            ' Matching totals to shares by adding or removing a "Quo" prefix would miss some
            ' pairs.
            Columns.Add(dcTotQuoImp)


            ' ..................... TotReddEseZFU ...............
            dcTotReddEseZFU = _
              New System.Data.DataColumn("TotReddEseZFU" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' TotReddEseZFU takes ordinal 27. Partner k's share is at 27 + 46k, starting with
            ' N1_ReddEseZFU at 73. The company value ReddEseZFU is added much later at 323 and
            ' does not follow this arithmetic.
            Columns.Add(dcTotReddEseZFU)


            ' ..................... TotQuoRit ...............
            dcTotQuoRit = _
              New System.Data.DataColumn("TotQuoRit" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' TotQuoRit takes ordinal 28. Each total's share for partner k is at the total's
            ' ordinal plus 46 times k, for example N1_QuoRit at 74 and N4_QuoRit at 212.
            Columns.Add(dcTotQuoRit)


            ' ..................... TotQuoCre ...............
            dcTotQuoCre = _
              New System.Data.DataColumn("TotQuoCre" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' TotQuoCre takes ordinal 29. By the same rule of 46 per partner, N6_QuoCre is at 29 +
            ' 276 = 305.
            Columns.Add(dcTotQuoCre)


            ' ..................... UtiCreLim ...............
            dcUtiCreLim = _
              New System.Data.DataColumn("UtiCreLim" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' This column has no Tot prefix, but it sits in the totals block between TotQuoCre and
            ' TotEccImp. Its partner counterpart is Nk_UtiCreLim.
            Columns.Add(dcUtiCreLim)


            ' ..................... TotEccImp ...............
            dcTotEccImp = _
              New System.Data.DataColumn("TotEccImp" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' TotEccImp takes ordinal 31. It is stored, not computed. After shares of 100, 200 and
            ' 300 are loaded, this column stays DBNull until something assigns 600 to it.
            Columns.Add(dcTotEccImp)


            ' ..................... TotAccVers ...............
            dcTotAccVers = _
              New System.Data.DataColumn("TotAccVers" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' TotAccVers takes ordinal 32. row.Field(Of Long?)("TotAccVers") returns Nothing while
            ' the value is DBNull, while Field(Of Long) throws InvalidCastException.
            Columns.Add(dcTotAccVers)


            ' ..................... TotQuoImp_Ires ...............
            dcTotQuoImp_Ires = _
              New System.Data.DataColumn("TotQuoImp_Ires" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' TotQuoImp_Ires takes ordinal 33. Its first share N1_QuoImp_Ires is at 79 and its
            ' last, N6_QuoImp_Ires, at 309.
            Columns.Add(dcTotQuoImp_Ires)


            ' ..................... TotQuoMin ...............
            dcTotQuoMin = _
              New System.Data.DataColumn("TotQuoMin" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' TotQuoMin takes ordinal 34. N5_QuoMin is at 34 + 230 = 264.
            Columns.Add(dcTotQuoMin)


            ' ..................... TotQuoMin_Ires ...............
            dcTotQuoMin_Ires = _
              New System.Data.DataColumn("TotQuoMin_Ires" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' TotQuoMin_Ires takes ordinal 35. N3_QuoMin_Ires is at 35 + 138 = 173.
            Columns.Add(dcTotQuoMin_Ires)


            ' ..................... TotDiCuiNoUti ...............
            dcTotDiCuiNoUti = _
              New System.Data.DataColumn("TotDiCuiNoUti" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' TotDiCuiNoUti takes ordinal 36. Partner shares are at 82, 128, 174, 220, 266 and
            ' 312, each 46 after the one before.
            Columns.Add(dcTotDiCuiNoUti)


            ' ..................... TotACE ...............
            dcTotACE = _
              New System.Data.DataColumn("TotACE" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' TotACE takes ordinal 37. N1_ACE is at 83, but the company ACE is at 322, after every
            ' partner block, so only the shares follow the plus-46 rule.
            Columns.Add(dcTotACE)


            ' ..................... TotImpContrEst ...............
            dcTotImpContrEst = _
              New System.Data.DataColumn("TotImpContrEst" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' TotImpContrEst takes ordinal 38. N6_ImpContrEst is at 38 + 276 = 314.
            Columns.Add(dcTotImpContrEst)


            ' ..................... TotQuoRedImpSostCPB ...............
            dcTotQuoRedImpSostCPB = _
              New System.Data.DataColumn("TotQuoRedImpSostCPB" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' TotQuoRedImpSostCPB takes ordinal 39. N2_QuoRedImpSostCPB is at 39 + 92 = 131.
            Columns.Add(dcTotQuoRedImpSostCPB)


            ' ..................... TotQuoImpSostCPB ...............
            dcTotQuoImpSostCPB = _
              New System.Data.DataColumn("TotQuoImpSostCPB" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' TotQuoImpSostCPB takes ordinal 40. N4_QuoImpSostCPB is at 40 + 184 = 224.
            Columns.Add(dcTotQuoImpSostCPB)


            ' ..................... TotQuoRedEffettCPB ...............
            dcTotQuoRedEffettCPB = _
              New System.Data.DataColumn("TotQuoRedEffettCPB" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' TotQuoRedEffettCPB takes ordinal 41. N5_QuoRedEffettCPB is at 41 + 230 = 271.
            Columns.Add(dcTotQuoRedEffettCPB)


            ' ..................... TotQuoSogliaCPB ...............
            dcTotQuoSogliaCPB = _
              New System.Data.DataColumn("TotQuoSogliaCPB" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' TotQuoSogliaCPB takes ordinal 42. N6_QuoSogliaCPB is at 42 + 276 = 318.
            Columns.Add(dcTotQuoSogliaCPB)


            ' ..................... TotQuoMaggAccCPB ...............
            dcTotQuoMaggAccCPB = _
              New System.Data.DataColumn("TotQuoMaggAccCPB" _
                                        , GetType(System.Decimal) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' The only Decimal in the totals block. Sums of the Decimal partner shares keep their
            ' fractions here, while every other total is whole-number Int64.
            Columns.Add(dcTotQuoMaggAccCPB)


            ' ..................... TotRedEffettCPB_Ires ...............
            dcTotRedEffettCPB_Ires = _
              New System.Data.DataColumn("TotRedEffettCPB_Ires" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Last of the 19 totals. Adding a total here without also adding its share to all six
            ' partner blocks breaks the one-to-one layout between totals and partner amounts.
            Columns.Add(dcTotRedEffettCPB_Ires)


            ' ..................... N1_CodAna ...............
            dcN1_CodAna = _
              New System.Data.DataColumn("N1_CodAna" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Start of partner block 1. Each partner block has exactly 46 columns in this order:
            ' 24 strings for identity, birth, residence and domicile, then Quota and QuotaPer as
            ' Decimal, GGPer as Int16, and 19 Int64 or Decimal amounts. Because every block has
            ' the same width, N2_CodAna is 46 ordinals after N1_CodAna and N6_CodAna is 230 after
            ' it. Blocks 2 to 6 repeat the same names with the prefix changed and the same
            ' MaxLength values. Changing a width in one block and not in the others would let the
            ' same value fit for one partner and throw for another.
            dcN1_CodAna.MaxLength = 12
            ' N1_CodAna takes ordinal 45. Codes are compared as text in Select, Sort and DataView.
            ' So "100" sorts before "99", and a stored "0042" does not match a filter of N1_CodAna
            ' = '42'.
            Columns.Add(dcN1_CodAna)


            ' ..................... N1_DatVarAna ...............
            dcN1_DatVarAna = _
              New System.Data.DataColumn("N1_DatVarAna" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Stored as a string of at most 8 characters, not as a date. Sorting and comparing
            ' these values is textual, and nothing here checks that the content is a valid date.
            dcN1_DatVarAna.MaxLength = 8
            ' N1_DatVarAna takes ordinal 46. The string columns have no totals. Each block repeats
            ' them 46 columns apart, so N2_DatVarAna is at 92.
            Columns.Add(dcN1_DatVarAna)


            ' ..................... N1_OraVarAna ...............
            dcN1_OraVarAna = _
              New System.Data.DataColumn("N1_OraVarAna" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Time stored as a string of at most 6 characters. It is wider than the table-level
            ' OraVar, which allows 4.
            dcN1_OraVarAna.MaxLength = 6
            ' N1_OraVarAna takes ordinal 47, next to N1_DatVarAna at 46, just as N1_OraVarCar at
            ' 49 follows N1_DatVarCar at 48. Only their positions tie these pairs together.
            Columns.Add(dcN1_OraVarAna)


            ' ..................... N1_DatVarCar ...............
            dcN1_DatVarCar = _
              New System.Data.DataColumn("N1_DatVarCar" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Same 8-character width as N1_DatVarAna. A 9-character value throws when assigned.
            dcN1_DatVarCar.MaxLength = 8
            ' N1_DatVarCar takes ordinal 48.
            Columns.Add(dcN1_DatVarCar)


            ' ..................... N1_OraVarCar ...............
            dcN1_OraVarCar = _
              New System.Data.DataColumn("N1_OraVarCar" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Six characters, two more than the table-level OraVar. "123456" fits here but throws
            ' if copied into OraVar.
            dcN1_OraVarCar.MaxLength = 6
            ' N1_OraVarCar takes ordinal 49.
            Columns.Add(dcN1_OraVarCar)


            ' ..................... N1_CodFis ...............
            dcN1_CodFis = _
              New System.Data.DataColumn("N1_CodFis" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' At most 16 characters. Only the length is checked here; a shorter value is accepted
            ' as given.
            dcN1_CodFis.MaxLength = 16
            ' N1_CodFis takes ordinal 50. A 16-character value fits exactly and a 17-character one
            ' throws. The length counts UTF-16 code units, so one character outside the Basic
            ' Multilingual Plane uses two of the 16.
            Columns.Add(dcN1_CodFis)


            ' ..................... N1_Cognome ...............
            dcN1_Cognome = _
              New System.Data.DataColumn("N1_Cognome" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Surname limited to 20 characters. A longer name throws on assignment, so callers
            ' must shorten it themselves.
            dcN1_Cognome.MaxLength = 20
            ' N1_Cognome takes ordinal 51. Partner k's surname is at 51 + 46(k-1), so partner 5's
            ' is at 235.
            Columns.Add(dcN1_Cognome)


            ' ..................... N1_Nome ...............
            dcN1_Nome = _
              New System.Data.DataColumn("N1_Nome" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' First name limited to 15 characters, with the same rejection rule as the surname.
            dcN1_Nome.MaxLength = 15
            ' N1_Nome takes ordinal 52. Surrounding spaces count toward the 15-character limit: "
            ' ABC " is five characters, not three.
            Columns.Add(dcN1_Nome)


            ' ..................... N1_Telefono ...............
            dcN1_Telefono = _
              New System.Data.DataColumn("N1_Telefono" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Stored as a string, so leading zeros and symbols are kept exactly as entered. At
            ' most 14 characters.
            dcN1_Telefono.MaxLength = 14
            ' N1_Telefono takes ordinal 53, the last of the nine identity columns that begin at
            ' N1_CodAna. The birth place group starts next.
            Columns.Add(dcN1_Telefono)


            ' ..................... N1_CodComN ...............
            dcN1_CodComN = _
              New System.Data.DataColumn("N1_CodComN" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' The three place groups (birth, residence, domicile) each use the same widths: a
            ' 4-character code, a 20-character name and a 2-character field. Residence and
            ' domicile also have a 30-character street field and a 5-character field.
            dcN1_CodComN.MaxLength = 4
            ' N1_CodComN takes ordinal 54 and opens the birth group, which runs to N1_Sesso at 58.
            Columns.Add(dcN1_CodComN)


            ' ..................... N1_ComNas ...............
            dcN1_ComNas = _
              New System.Data.DataColumn("N1_ComNas" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Twenty characters, the same width as the surname. A 21-character value throws; it is
            ' not shortened.
            dcN1_ComNas.MaxLength = 20
            ' N1_ComNas takes ordinal 55.
            Columns.Add(dcN1_ComNas)


            ' ..................... N1_ProNas ...............
            dcN1_ProNas = _
              New System.Data.DataColumn("N1_ProNas" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Exactly two characters fit: "AB" is accepted and "ABC" throws. A single letter is
            ' stored as one character, with no padding.
            dcN1_ProNas.MaxLength = 2
            ' N1_ProNas takes ordinal 56.
            Columns.Add(dcN1_ProNas)


            ' ..................... N1_DatNas ...............
            dcN1_DatNas = _
              New System.Data.DataColumn("N1_DatNas" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' At most 8 characters, stored as text like the other date fields in this block.
            dcN1_DatNas.MaxLength = 8
            ' N1_DatNas takes ordinal 57. Its 8-character width matches N1_DatVarAna and
            ' N1_DatVarCar, so an 8-character text from either fits here.
            Columns.Add(dcN1_DatNas)


            ' ..................... N1_Sesso ...............
            dcN1_Sesso = _
              New System.Data.DataColumn("N1_Sesso" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' One character at most.
            dcN1_Sesso.MaxLength = 1
            ' N1_Sesso takes ordinal 58, the last column of the birth group. The residence group
            ' starts at 59.
            Columns.Add(dcN1_Sesso)


            ' ..................... N1_CodComR ...............
            dcN1_CodComR = _
              New System.Data.DataColumn("N1_CodComR" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Four characters, the same width as the birth code at 54 and the domicile code at 64.
            ' A code that fits one of the three fits the other two.
            dcN1_CodComR.MaxLength = 4
            ' N1_CodComR takes ordinal 59 and opens the residence group, which ends with N1_CapRes
            ' at 63.
            Columns.Add(dcN1_CodComR)


            ' ..................... N1_ComRes ...............
            dcN1_ComRes = _
              New System.Data.DataColumn("N1_ComRes" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Twenty characters, like N1_ComNas and N1_ComDom.
            dcN1_ComRes.MaxLength = 20
            ' N1_ComRes takes ordinal 60.
            Columns.Add(dcN1_ComRes)


            ' ..................... N1_ProRes ...............
            dcN1_ProRes = _
              New System.Data.DataColumn("N1_ProRes" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Two characters, the same as N1_ProNas and N1_ProDom.
            dcN1_ProRes.MaxLength = 2
            ' N1_ProRes takes ordinal 61.
            Columns.Add(dcN1_ProRes)


            ' ..................... N1_IndRes ...............
            dcN1_IndRes = _
              New System.Data.DataColumn("N1_IndRes" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Thirty characters, which together with N1_IndDom is the widest limit in the partner
            ' block. The 31st character makes the assignment throw.
            dcN1_IndRes.MaxLength = 30
            ' N1_IndRes takes ordinal 62.
            Columns.Add(dcN1_IndRes)


            ' ..................... N1_CapRes ...............
            dcN1_CapRes = _
              New System.Data.DataColumn("N1_CapRes" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' A string, so a value with leading zeros keeps them. As a number they would be lost.
            ' At most 5 characters.
            dcN1_CapRes.MaxLength = 5
            ' N1_CapRes takes ordinal 63. A number assigned here becomes text first, so the
            ' Integer 123 is stored as "123", three characters with no zeros added.
            Columns.Add(dcN1_CapRes)


            ' ..................... N1_CodComD ...............
            dcN1_CodComD = _
              New System.Data.DataColumn("N1_CodComD" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Four characters, the same as N1_CodComN and N1_CodComR.
            dcN1_CodComD.MaxLength = 4
            ' N1_CodComD takes ordinal 64 and opens the domicile group, which ends with N1_CapDom
            ' at 68.
            Columns.Add(dcN1_CodComD)


            ' ..................... N1_ComDom ...............
            dcN1_ComDom = _
              New System.Data.DataColumn("N1_ComDom" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Twenty characters, matching the birth and residence names.
            dcN1_ComDom.MaxLength = 20
            ' N1_ComDom takes ordinal 65.
            Columns.Add(dcN1_ComDom)


            ' ..................... N1_ProDom ...............
            dcN1_ProDom = _
              New System.Data.DataColumn("N1_ProDom" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Two characters, like the other two-character fields of the birth and residence
            ' groups.
            dcN1_ProDom.MaxLength = 2
            ' N1_ProDom takes ordinal 66.
            Columns.Add(dcN1_ProDom)


            ' ..................... N1_IndDom ...............
            dcN1_IndDom = _
              New System.Data.DataColumn("N1_IndDom" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Thirty characters, the same as N1_IndRes, so a residence street value always fits
            ' here.
            dcN1_IndDom.MaxLength = 30
            ' N1_IndDom takes ordinal 67.
            Columns.Add(dcN1_IndDom)


            ' ..................... N1_CapDom ...............
            dcN1_CapDom = _
              New System.Data.DataColumn("N1_CapDom" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Five characters, like N1_CapRes. "123456" throws here.
            dcN1_CapDom.MaxLength = 5
            ' N1_CapDom takes ordinal 68, the last of the 24 string columns. Their limits add up
            ' to 262 characters per partner.
            Columns.Add(dcN1_CapDom)


            ' ..................... N1_Quota ...............
            dcN1_Quota = _
              New System.Data.DataColumn("N1_Quota" _
                                        , GetType(System.Decimal) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Decimal with no range check. Nothing here requires the six partners' Quota values to
            ' add up to any particular amount.
            Columns.Add(dcN1_Quota)


            ' ..................... N1_QuotaPer ...............
            dcN1_QuotaPer = _
              New System.Data.DataColumn("N1_QuotaPer" _
                                        , GetType(System.Decimal) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Decimal, stored independently of Quota. Neither value is derived from the other
            ' here.
            Columns.Add(dcN1_QuotaPer)


            ' ..................... N1_GGPer ...............
            dcN1_GGPer = _
              New System.Data.DataColumn("N1_GGPer" _
                                        , GetType(System.Int16) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Int16, with the same limits as Calc_If: -32768 to 32767, and values outside that
            ' range throw ArgumentException.
            Columns.Add(dcN1_GGPer)


            ' ..................... N1_QuoImp ...............
            dcN1_QuoImp = _
              New System.Data.DataColumn("N1_QuoImp" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' The partner's share of the company amount. Nothing links it to TotQuoImp. If
            ' TotQuoImp holds 1000 and three partners each store 333, the row keeps 999 across the
            ' shares and 1000 as the total, with no error.
            Columns.Add(dcN1_QuoImp)


            ' ..................... N1_ReddEseZFU ...............
            dcN1_ReddEseZFU = _
              New System.Data.DataColumn("N1_ReddEseZFU" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' N1_ReddEseZFU takes ordinal 73, which is TotReddEseZFU at 27 plus 46.
            Columns.Add(dcN1_ReddEseZFU)


            ' ..................... N1_QuoRit ...............
            dcN1_QuoRit = _
              New System.Data.DataColumn("N1_QuoRit" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' N1_QuoRit takes ordinal 74. In Select filters such as "N1_QuoRit > 1000" the
            ' comparison is numeric, because the column is Int64, so 999 is less than 1000.
            Columns.Add(dcN1_QuoRit)


            ' ..................... N1_QuoCre ...............
            dcN1_QuoCre = _
              New System.Data.DataColumn("N1_QuoCre" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' N1_QuoCre takes ordinal 75, which is TotQuoCre at 29 plus 46.
            Columns.Add(dcN1_QuoCre)


            ' ..................... N1_UtiCreLim ...............
            dcN1_UtiCreLim = _
              New System.Data.DataColumn("N1_UtiCreLim" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' N1_UtiCreLim takes ordinal 76, which is UtiCreLim at 30 plus 46. The pairing holds
            ' by position even though the total has no Tot prefix.
            Columns.Add(dcN1_UtiCreLim)


            ' ..................... N1_EccImp ...............
            dcN1_EccImp = _
              New System.Data.DataColumn("N1_EccImp" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' N1_EccImp takes ordinal 77. Negative values are accepted as stored, because no sign
            ' check is set on any amount column.
            Columns.Add(dcN1_EccImp)


            ' ..................... N1_AccVers ...............
            dcN1_AccVers = _
              New System.Data.DataColumn("N1_AccVers" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' N1_AccVers takes ordinal 78.
            Columns.Add(dcN1_AccVers)


            ' ..................... N1_QuoImp_Ires ...............
            dcN1_QuoImp_Ires = _
              New System.Data.DataColumn("N1_QuoImp_Ires" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' N1_QuoImp_Ires takes ordinal 79, which is TotQuoImp_Ires at 33 plus 46.
            Columns.Add(dcN1_QuoImp_Ires)


            ' ..................... N1_QuoMin ...............
            dcN1_QuoMin = _
              New System.Data.DataColumn("N1_QuoMin" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' N1_QuoMin takes ordinal 80.
            Columns.Add(dcN1_QuoMin)


            ' ..................... N1_QuoMin_Ires ...............
            dcN1_QuoMin_Ires = _
              New System.Data.DataColumn("N1_QuoMin_Ires" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' N1_QuoMin_Ires takes ordinal 81.
            Columns.Add(dcN1_QuoMin_Ires)


            ' ..................... N1_DiCuiNoUti ...............
            dcN1_DiCuiNoUti = _
              New System.Data.DataColumn("N1_DiCuiNoUti" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' N1_DiCuiNoUti takes ordinal 82, which is TotDiCuiNoUti at 36 plus 46.
            Columns.Add(dcN1_DiCuiNoUti)


            ' ..................... N1_ACE ...............
            dcN1_ACE = _
              New System.Data.DataColumn("N1_ACE" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' N1_ACE takes ordinal 83. The company ACE at 322 and TotACE at 37 are stored
            ' separately from it.
            Columns.Add(dcN1_ACE)


            ' ..................... N1_ImpContrEst ...............
            dcN1_ImpContrEst = _
              New System.Data.DataColumn("N1_ImpContrEst" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' N1_ImpContrEst takes ordinal 84.
            Columns.Add(dcN1_ImpContrEst)


            ' ..................... N1_QuoRedImpSostCPB ...............
            dcN1_QuoRedImpSostCPB = _
              New System.Data.DataColumn("N1_QuoRedImpSostCPB" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' N1_QuoRedImpSostCPB takes ordinal 85.
            Columns.Add(dcN1_QuoRedImpSostCPB)


            ' ..................... N1_QuoImpSostCPB ...............
            dcN1_QuoImpSostCPB = _
              New System.Data.DataColumn("N1_QuoImpSostCPB" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' N1_QuoImpSostCPB takes ordinal 86.
            Columns.Add(dcN1_QuoImpSostCPB)


            ' ..................... N1_QuoRedEffettCPB ...............
            dcN1_QuoRedEffettCPB = _
              New System.Data.DataColumn("N1_QuoRedEffettCPB" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' N1_QuoRedEffettCPB takes ordinal 87.
            Columns.Add(dcN1_QuoRedEffettCPB)


            ' ..................... N1_QuoSogliaCPB ...............
            dcN1_QuoSogliaCPB = _
              New System.Data.DataColumn("N1_QuoSogliaCPB" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' N1_QuoSogliaCPB takes ordinal 88. The Decimal N1_QuoMaggAccCPB follows at 89 and
            ' N1_RedEffettCPB_Ires at 90, which ends the block.
            Columns.Add(dcN1_QuoSogliaCPB)


            ' ..................... N1_QuoMaggAccCPB ...............
            dcN1_QuoMaggAccCPB = _
              New System.Data.DataColumn("N1_QuoMaggAccCPB" _
                                        , GetType(System.Decimal) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Decimal, like MaggAccCPB and TotQuoMaggAccCPB, so the partner's share keeps its
            ' fraction. All other per-partner amounts are Int64 and are rounded on assignment.
            Columns.Add(dcN1_QuoMaggAccCPB)


            ' ..................... N1_RedEffettCPB_Ires ...............
            dcN1_RedEffettCPB_Ires = _
              New System.Data.DataColumn("N1_RedEffettCPB_Ires" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Last column of partner block 1. The next block must start with N2_CodAna so that
            ' every block stays 46 columns wide.
            Columns.Add(dcN1_RedEffettCPB_Ires)


            ' ..................... N2_CodAna ...............
            dcN2_CodAna = _
              New System.Data.DataColumn("N2_CodAna" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Start of partner block 2, 46 ordinals after N1_CodAna. It must mirror block 1 field
            ' for field, with the same types and widths.
            dcN2_CodAna.MaxLength = 12
            ' N2_CodAna takes ordinal 91. Reading row(91) gets partner 2's code only while every
            ' Add before this one keeps its place.
            Columns.Add(dcN2_CodAna)


            ' ..................... N2_DatVarAna ...............
            dcN2_DatVarAna = _
              New System.Data.DataColumn("N2_DatVarAna" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Eight characters, as in block 1.
            dcN2_DatVarAna.MaxLength = 8
            ' N2_DatVarAna takes ordinal 92, N1_DatVarAna at 46 plus 46.
            Columns.Add(dcN2_DatVarAna)


            ' ..................... N2_OraVarAna ...............
            dcN2_OraVarAna = _
              New System.Data.DataColumn("N2_OraVarAna" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Six characters, as for N1_OraVarAna.
            dcN2_OraVarAna.MaxLength = 6
            ' N2_OraVarAna takes ordinal 93.
            Columns.Add(dcN2_OraVarAna)


            ' ..................... N2_DatVarCar ...............
            dcN2_DatVarCar = _
              New System.Data.DataColumn("N2_DatVarCar" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Eight characters, equal to N2_DatVarAna, so the two date texts share the same limit.
            dcN2_DatVarCar.MaxLength = 8
            ' N2_DatVarCar takes ordinal 94.
            Columns.Add(dcN2_DatVarCar)


            ' ..................... N2_OraVarCar ...............
            dcN2_OraVarCar = _
              New System.Data.DataColumn("N2_OraVarCar" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Six characters, like N2_OraVarAna.
            dcN2_OraVarCar.MaxLength = 6
            ' N2_OraVarCar takes ordinal 95.
            Columns.Add(dcN2_OraVarCar)


            ' ..................... N2_CodFis ...............
            dcN2_CodFis = _
              New System.Data.DataColumn("N2_CodFis" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Sixteen characters, as for N1_CodFis. A 17-character value throws for partner 2 just
            ' as it does for partner 1.
            dcN2_CodFis.MaxLength = 16
            ' N2_CodFis takes ordinal 96.
            Columns.Add(dcN2_CodFis)


            ' ..................... N2_Cognome ...............
            dcN2_Cognome = _
              New System.Data.DataColumn("N2_Cognome" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Twenty characters, matching N1_Cognome.
            dcN2_Cognome.MaxLength = 20
            ' N2_Cognome takes ordinal 97, N1_Cognome at 51 plus 46.
            Columns.Add(dcN2_Cognome)


            ' ..................... N2_Nome ...............
            dcN2_Nome = _
              New System.Data.DataColumn("N2_Nome" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Fifteen characters, matching N1_Nome.
            dcN2_Nome.MaxLength = 15
            ' N2_Nome takes ordinal 98.
            Columns.Add(dcN2_Nome)


            ' ..................... N2_Telefono ...............
            dcN2_Telefono = _
              New System.Data.DataColumn("N2_Telefono" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Fourteen characters. A 15-character value throws here.
            dcN2_Telefono.MaxLength = 14
            ' N2_Telefono takes ordinal 99. Values are text, so "+39 ..." style symbols and spaces
            ' count toward the 14.
            Columns.Add(dcN2_Telefono)


            ' ..................... N2_CodComN ...............
            dcN2_CodComN = _
              New System.Data.DataColumn("N2_CodComN" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Four characters, the same as the other place codes.
            dcN2_CodComN.MaxLength = 4
            ' N2_CodComN takes ordinal 100 and opens partner 2's birth group.
            Columns.Add(dcN2_CodComN)


            ' ..................... N2_ComNas ...............
            dcN2_ComNas = _
              New System.Data.DataColumn("N2_ComNas" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Twenty characters.
            dcN2_ComNas.MaxLength = 20
            ' N2_ComNas takes ordinal 101.
            Columns.Add(dcN2_ComNas)


            ' ..................... N2_ProNas ...............
            dcN2_ProNas = _
              New System.Data.DataColumn("N2_ProNas" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Two characters.
            dcN2_ProNas.MaxLength = 2
            ' N2_ProNas takes ordinal 102.
            Columns.Add(dcN2_ProNas)


            ' ..................... N2_DatNas ...............
            dcN2_DatNas = _
              New System.Data.DataColumn("N2_DatNas" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Eight characters, as for N1_DatNas.
            dcN2_DatNas.MaxLength = 8
            ' N2_DatNas takes ordinal 103. An unset value is DBNull, not an empty string, so a
            ' test for "" does not find rows where it was never set.
            Columns.Add(dcN2_DatNas)


            ' ..................... N2_Sesso ...............
            dcN2_Sesso = _
              New System.Data.DataColumn("N2_Sesso" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' One character, like N1_Sesso.
            dcN2_Sesso.MaxLength = 1
            ' N2_Sesso takes ordinal 104.
            Columns.Add(dcN2_Sesso)


            ' ..................... N2_CodComR ...............
            dcN2_CodComR = _
              New System.Data.DataColumn("N2_CodComR" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Four characters.
            dcN2_CodComR.MaxLength = 4
            ' N2_CodComR takes ordinal 105 and opens the residence group.
            Columns.Add(dcN2_CodComR)


            ' ..................... N2_ComRes ...............
            dcN2_ComRes = _
              New System.Data.DataColumn("N2_ComRes" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Twenty characters.
            dcN2_ComRes.MaxLength = 20
            ' N2_ComRes takes ordinal 106.
            Columns.Add(dcN2_ComRes)


            ' ..................... N2_ProRes ...............
            dcN2_ProRes = _
              New System.Data.DataColumn("N2_ProRes" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Two characters.
            dcN2_ProRes.MaxLength = 2
            ' N2_ProRes takes ordinal 107.
            Columns.Add(dcN2_ProRes)


            ' ..................... N2_IndRes ...............
            dcN2_IndRes = _
              New System.Data.DataColumn("N2_IndRes" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Thirty characters.
            dcN2_IndRes.MaxLength = 30
            ' N2_IndRes takes ordinal 108.
            Columns.Add(dcN2_IndRes)


            ' ..................... N2_CapRes ...............
            dcN2_CapRes = _
              New System.Data.DataColumn("N2_CapRes" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Five characters.
            dcN2_CapRes.MaxLength = 5
            ' N2_CapRes takes ordinal 109. "012345" is six characters and throws, even though the
            ' Integer 12345 would fit as "12345".
            Columns.Add(dcN2_CapRes)


            ' ..................... N2_CodComD ...............
            dcN2_CodComD = _
              New System.Data.DataColumn("N2_CodComD" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Four characters.
            dcN2_CodComD.MaxLength = 4
            ' N2_CodComD takes ordinal 110 and opens the domicile group.
            Columns.Add(dcN2_CodComD)


            ' ..................... N2_ComDom ...............
            dcN2_ComDom = _
              New System.Data.DataColumn("N2_ComDom" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Twenty characters.
            dcN2_ComDom.MaxLength = 20
            ' N2_ComDom takes ordinal 111.
            Columns.Add(dcN2_ComDom)


            ' ..................... N2_ProDom ...............
            dcN2_ProDom = _
              New System.Data.DataColumn("N2_ProDom" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Two characters.
            dcN2_ProDom.MaxLength = 2
            ' N2_ProDom takes ordinal 112.
            Columns.Add(dcN2_ProDom)


            ' ..................... N2_IndDom ...............
            dcN2_IndDom = _
              New System.Data.DataColumn("N2_IndDom" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Thirty characters.
            dcN2_IndDom.MaxLength = 30
            ' N2_IndDom takes ordinal 113.
            Columns.Add(dcN2_IndDom)


            ' ..................... N2_CapDom ...............
            dcN2_CapDom = _
              New System.Data.DataColumn("N2_CapDom" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Five characters.
            dcN2_CapDom.MaxLength = 5
            ' N2_CapDom takes ordinal 114, the last string column of partner 2.
            Columns.Add(dcN2_CapDom)


            ' ..................... N2_Quota ...............
            dcN2_Quota = _
              New System.Data.DataColumn("N2_Quota" _
                                        , GetType(System.Decimal) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' N2_Quota takes ordinal 115, N1_Quota at 69 plus 46. It is Decimal, so a value such
            ' as 33.3333 keeps all four decimal places.
            Columns.Add(dcN2_Quota)


            ' ..................... N2_QuotaPer ...............
            dcN2_QuotaPer = _
              New System.Data.DataColumn("N2_QuotaPer" _
                                        , GetType(System.Decimal) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' N2_QuotaPer takes ordinal 116. It is stored separately from N2_Quota, and assigning
            ' one does not change the other.
            Columns.Add(dcN2_QuotaPer)


            ' ..................... N2_GGPer ...............
            dcN2_GGPer = _
              New System.Data.DataColumn("N2_GGPer" _
                                        , GetType(System.Int16) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' N2_GGPer takes ordinal 117. As an Int16, 366 fits and 40000 throws.
            Columns.Add(dcN2_GGPer)


            ' ..................... N2_QuoImp ...............
            dcN2_QuoImp = _
              New System.Data.DataColumn("N2_QuoImp" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' N2_QuoImp takes ordinal 118, which is TotQuoImp at 26 plus 92.
            Columns.Add(dcN2_QuoImp)


            ' ..................... N2_ReddEseZFU ...............
            dcN2_ReddEseZFU = _
              New System.Data.DataColumn("N2_ReddEseZFU" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' N2_ReddEseZFU takes ordinal 119, TotReddEseZFU at 27 plus 92.
            Columns.Add(dcN2_ReddEseZFU)


            ' ..................... N2_QuoRit ...............
            dcN2_QuoRit = _
              New System.Data.DataColumn("N2_QuoRit" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' N2_QuoRit takes ordinal 120.
            Columns.Add(dcN2_QuoRit)


            ' ..................... N2_QuoCre ...............
            dcN2_QuoCre = _
              New System.Data.DataColumn("N2_QuoCre" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' N2_QuoCre takes ordinal 121.
            Columns.Add(dcN2_QuoCre)


            ' ..................... N2_UtiCreLim ...............
            dcN2_UtiCreLim = _
              New System.Data.DataColumn("N2_UtiCreLim" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' N2_UtiCreLim takes ordinal 122, UtiCreLim at 30 plus 92.
            Columns.Add(dcN2_UtiCreLim)


            ' ..................... N2_EccImp ...............
            dcN2_EccImp = _
              New System.Data.DataColumn("N2_EccImp" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' N2_EccImp takes ordinal 123. Compute("Sum(N2_EccImp)", "") adds this column across
            ' rows and skips rows where it is DBNull.
            Columns.Add(dcN2_EccImp)


            ' ..................... N2_AccVers ...............
            dcN2_AccVers = _
              New System.Data.DataColumn("N2_AccVers" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' N2_AccVers takes ordinal 124.
            Columns.Add(dcN2_AccVers)


            ' ..................... N2_QuoImp_Ires ...............
            dcN2_QuoImp_Ires = _
              New System.Data.DataColumn("N2_QuoImp_Ires" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' N2_QuoImp_Ires takes ordinal 125.
            Columns.Add(dcN2_QuoImp_Ires)


            ' ..................... N2_QuoMin ...............
            dcN2_QuoMin = _
              New System.Data.DataColumn("N2_QuoMin" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' N2_QuoMin takes ordinal 126.
            Columns.Add(dcN2_QuoMin)


            ' ..................... N2_QuoMin_Ires ...............
            dcN2_QuoMin_Ires = _
              New System.Data.DataColumn("N2_QuoMin_Ires" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' N2_QuoMin_Ires takes ordinal 127.
            Columns.Add(dcN2_QuoMin_Ires)


            ' ..................... N2_DiCuiNoUti ...............
            dcN2_DiCuiNoUti = _
              New System.Data.DataColumn("N2_DiCuiNoUti" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' N2_DiCuiNoUti takes ordinal 128.
            Columns.Add(dcN2_DiCuiNoUti)


            ' ..................... N2_ACE ...............
            dcN2_ACE = _
              New System.Data.DataColumn("N2_ACE" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' N2_ACE takes ordinal 129, TotACE at 37 plus 92.
            Columns.Add(dcN2_ACE)


            ' ..................... N2_ImpContrEst ...............
            dcN2_ImpContrEst = _
              New System.Data.DataColumn("N2_ImpContrEst" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' N2_ImpContrEst takes ordinal 130.
            Columns.Add(dcN2_ImpContrEst)


            ' ..................... N2_QuoRedImpSostCPB ...............
            dcN2_QuoRedImpSostCPB = _
              New System.Data.DataColumn("N2_QuoRedImpSostCPB" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' N2_QuoRedImpSostCPB takes ordinal 131.
            Columns.Add(dcN2_QuoRedImpSostCPB)


            ' ..................... N2_QuoImpSostCPB ...............
            dcN2_QuoImpSostCPB = _
              New System.Data.DataColumn("N2_QuoImpSostCPB" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' N2_QuoImpSostCPB takes ordinal 132.
            Columns.Add(dcN2_QuoImpSostCPB)


            ' ..................... N2_QuoRedEffettCPB ...............
            dcN2_QuoRedEffettCPB = _
              New System.Data.DataColumn("N2_QuoRedEffettCPB" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' N2_QuoRedEffettCPB takes ordinal 133.
            Columns.Add(dcN2_QuoRedEffettCPB)


            ' ..................... N2_QuoSogliaCPB ...............
            dcN2_QuoSogliaCPB = _
              New System.Data.DataColumn("N2_QuoSogliaCPB" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' N2_QuoSogliaCPB takes ordinal 134.
            Columns.Add(dcN2_QuoSogliaCPB)


            ' ..................... N2_QuoMaggAccCPB ...............
            dcN2_QuoMaggAccCPB = _
              New System.Data.DataColumn("N2_QuoMaggAccCPB" _
                                        , GetType(System.Decimal) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' N2_QuoMaggAccCPB takes ordinal 135. It is the one Decimal amount in partner 2's
            ' block, so a value like 12.75 is stored without rounding.
            Columns.Add(dcN2_QuoMaggAccCPB)


            ' ..................... N2_RedEffettCPB_Ires ...............
            dcN2_RedEffettCPB_Ires = _
              New System.Data.DataColumn("N2_RedEffettCPB_Ires" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Last column of partner block 2.
            Columns.Add(dcN2_RedEffettCPB_Ires)


            ' ..................... N3_CodAna ...............
            dcN3_CodAna = _
              New System.Data.DataColumn("N3_CodAna" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Start of partner block 3, 92 ordinals after N1_CodAna. Same layout as block 1.
            dcN3_CodAna.MaxLength = 12
            ' N3_CodAna takes ordinal 137. Its 12-character limit matches the other five CodAna
            ' columns.
            Columns.Add(dcN3_CodAna)


            ' ..................... N3_DatVarAna ...............
            dcN3_DatVarAna = _
              New System.Data.DataColumn("N3_DatVarAna" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Eight characters.
            dcN3_DatVarAna.MaxLength = 8
            ' N3_DatVarAna takes ordinal 138.
            Columns.Add(dcN3_DatVarAna)


            ' ..................... N3_OraVarAna ...............
            dcN3_OraVarAna = _
              New System.Data.DataColumn("N3_OraVarAna" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Six characters.
            dcN3_OraVarAna.MaxLength = 6
            ' N3_OraVarAna takes ordinal 139.
            Columns.Add(dcN3_OraVarAna)


            ' ..................... N3_DatVarCar ...............
            dcN3_DatVarCar = _
              New System.Data.DataColumn("N3_DatVarCar" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Eight characters.
            dcN3_DatVarCar.MaxLength = 8
            ' N3_DatVarCar takes ordinal 140.
            Columns.Add(dcN3_DatVarCar)


            ' ..................... N3_OraVarCar ...............
            dcN3_OraVarCar = _
              New System.Data.DataColumn("N3_OraVarCar" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Six characters.
            dcN3_OraVarCar.MaxLength = 6
            ' N3_OraVarCar takes ordinal 141.
            Columns.Add(dcN3_OraVarCar)


            ' ..................... N3_CodFis ...............
            dcN3_CodFis = _
              New System.Data.DataColumn("N3_CodFis" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Sixteen characters.
            dcN3_CodFis.MaxLength = 16
            ' N3_CodFis takes ordinal 142, N1_CodFis at 50 plus 92.
            Columns.Add(dcN3_CodFis)


            ' ..................... N3_Cognome ...............
            dcN3_Cognome = _
              New System.Data.DataColumn("N3_Cognome" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Twenty characters.
            dcN3_Cognome.MaxLength = 20
            ' N3_Cognome takes ordinal 143.
            Columns.Add(dcN3_Cognome)


            ' ..................... N3_Nome ...............
            dcN3_Nome = _
              New System.Data.DataColumn("N3_Nome" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Fifteen characters.
            dcN3_Nome.MaxLength = 15
            ' N3_Nome takes ordinal 144.
            Columns.Add(dcN3_Nome)


            ' ..................... N3_Telefono ...............
            dcN3_Telefono = _
              New System.Data.DataColumn("N3_Telefono" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Fourteen characters.
            dcN3_Telefono.MaxLength = 14
            ' N3_Telefono takes ordinal 145.
            Columns.Add(dcN3_Telefono)


            ' ..................... N3_CodComN ...............
            dcN3_CodComN = _
              New System.Data.DataColumn("N3_CodComN" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Four characters.
            dcN3_CodComN.MaxLength = 4
            ' N3_CodComN takes ordinal 146 and opens partner 3's birth group.
            Columns.Add(dcN3_CodComN)


            ' ..................... N3_ComNas ...............
            dcN3_ComNas = _
              New System.Data.DataColumn("N3_ComNas" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Twenty characters.
            dcN3_ComNas.MaxLength = 20
            ' N3_ComNas takes ordinal 147.
            Columns.Add(dcN3_ComNas)


            ' ..................... N3_ProNas ...............
            dcN3_ProNas = _
              New System.Data.DataColumn("N3_ProNas" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Two characters.
            dcN3_ProNas.MaxLength = 2
            ' N3_ProNas takes ordinal 148.
            Columns.Add(dcN3_ProNas)


            ' ..................... N3_DatNas ...............
            dcN3_DatNas = _
              New System.Data.DataColumn("N3_DatNas" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Eight characters.
            dcN3_DatNas.MaxLength = 8
            ' N3_DatNas takes ordinal 149.
            Columns.Add(dcN3_DatNas)


            ' ..................... N3_Sesso ...............
            dcN3_Sesso = _
              New System.Data.DataColumn("N3_Sesso" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' One character. Any value of two or more characters throws.
            dcN3_Sesso.MaxLength = 1
            ' N3_Sesso takes ordinal 150.
            Columns.Add(dcN3_Sesso)


            ' ..................... N3_CodComR ...............
            dcN3_CodComR = _
              New System.Data.DataColumn("N3_CodComR" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Four characters.
            dcN3_CodComR.MaxLength = 4
            ' N3_CodComR takes ordinal 151.
            Columns.Add(dcN3_CodComR)


            ' ..................... N3_ComRes ...............
            dcN3_ComRes = _
              New System.Data.DataColumn("N3_ComRes" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Twenty characters.
            dcN3_ComRes.MaxLength = 20
            ' N3_ComRes takes ordinal 152.
            Columns.Add(dcN3_ComRes)


            ' ..................... N3_ProRes ...............
            dcN3_ProRes = _
              New System.Data.DataColumn("N3_ProRes" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Two characters.
            dcN3_ProRes.MaxLength = 2
            ' N3_ProRes takes ordinal 153.
            Columns.Add(dcN3_ProRes)


            ' ..................... N3_IndRes ...............
            dcN3_IndRes = _
              New System.Data.DataColumn("N3_IndRes" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Thirty characters.
            dcN3_IndRes.MaxLength = 30
            ' N3_IndRes takes ordinal 154.
            Columns.Add(dcN3_IndRes)


            ' ..................... N3_CapRes ...............
            dcN3_CapRes = _
              New System.Data.DataColumn("N3_CapRes" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Five characters.
            dcN3_CapRes.MaxLength = 5
            ' N3_CapRes takes ordinal 155.
            Columns.Add(dcN3_CapRes)


            ' ..................... N3_CodComD ...............
            dcN3_CodComD = _
              New System.Data.DataColumn("N3_CodComD" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Four characters.
            dcN3_CodComD.MaxLength = 4
            ' N3_CodComD takes ordinal 156.
            Columns.Add(dcN3_CodComD)


            ' ..................... N3_ComDom ...............
            dcN3_ComDom = _
              New System.Data.DataColumn("N3_ComDom" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Twenty characters.
            dcN3_ComDom.MaxLength = 20
            ' N3_ComDom takes ordinal 157.
            Columns.Add(dcN3_ComDom)


            ' ..................... N3_ProDom ...............
            dcN3_ProDom = _
              New System.Data.DataColumn("N3_ProDom" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Two characters.
            dcN3_ProDom.MaxLength = 2
            ' N3_ProDom takes ordinal 158.
            Columns.Add(dcN3_ProDom)


            ' ..................... N3_IndDom ...............
            dcN3_IndDom = _
              New System.Data.DataColumn("N3_IndDom" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Thirty characters.
            dcN3_IndDom.MaxLength = 30
            ' N3_IndDom takes ordinal 159.
            Columns.Add(dcN3_IndDom)


            ' ..................... N3_CapDom ...............
            dcN3_CapDom = _
              New System.Data.DataColumn("N3_CapDom" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Five characters.
            dcN3_CapDom.MaxLength = 5
            ' N3_CapDom takes ordinal 160, the last string column of partner 3.
            Columns.Add(dcN3_CapDom)


            ' ..................... N3_Quota ...............
            dcN3_Quota = _
              New System.Data.DataColumn("N3_Quota" _
                                        , GetType(System.Decimal) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' N3_Quota takes ordinal 161. Nothing compares it with N1_Quota or N2_Quota, so the
            ' three may hold any combination.
            Columns.Add(dcN3_Quota)


            ' ..................... N3_QuotaPer ...............
            dcN3_QuotaPer = _
              New System.Data.DataColumn("N3_QuotaPer" _
                                        , GetType(System.Decimal) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' N3_QuotaPer takes ordinal 162.
            Columns.Add(dcN3_QuotaPer)


            ' ..................... N3_GGPer ...............
            dcN3_GGPer = _
              New System.Data.DataColumn("N3_GGPer" _
                                        , GetType(System.Int16) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' N3_GGPer takes ordinal 163. A negative value such as -1 is within Int16 range and is
            ' stored.
            Columns.Add(dcN3_GGPer)


            ' ..................... N3_QuoImp ...............
            dcN3_QuoImp = _
              New System.Data.DataColumn("N3_QuoImp" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' N3_QuoImp takes ordinal 164, TotQuoImp at 26 plus 138.
            Columns.Add(dcN3_QuoImp)


            ' ..................... N3_ReddEseZFU ...............
            dcN3_ReddEseZFU = _
              New System.Data.DataColumn("N3_ReddEseZFU" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' N3_ReddEseZFU takes ordinal 165.
            Columns.Add(dcN3_ReddEseZFU)


            ' ..................... N3_QuoRit ...............
            dcN3_QuoRit = _
              New System.Data.DataColumn("N3_QuoRit" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' N3_QuoRit takes ordinal 166.
            Columns.Add(dcN3_QuoRit)


            ' ..................... N3_QuoCre ...............
            dcN3_QuoCre = _
              New System.Data.DataColumn("N3_QuoCre" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' N3_QuoCre takes ordinal 167.
            Columns.Add(dcN3_QuoCre)


            ' ..................... N3_UtiCreLim ...............
            dcN3_UtiCreLim = _
              New System.Data.DataColumn("N3_UtiCreLim" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' N3_UtiCreLim takes ordinal 168.
            Columns.Add(dcN3_UtiCreLim)


            ' ..................... N3_EccImp ...............
            dcN3_EccImp = _
              New System.Data.DataColumn("N3_EccImp" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' N3_EccImp takes ordinal 169.
            Columns.Add(dcN3_EccImp)


            ' ..................... N3_AccVers ...............
            dcN3_AccVers = _
              New System.Data.DataColumn("N3_AccVers" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' N3_AccVers takes ordinal 170, TotAccVers at 32 plus 138.
            Columns.Add(dcN3_AccVers)


            ' ..................... N3_QuoImp_Ires ...............
            dcN3_QuoImp_Ires = _
              New System.Data.DataColumn("N3_QuoImp_Ires" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' N3_QuoImp_Ires takes ordinal 171.
            Columns.Add(dcN3_QuoImp_Ires)


            ' ..................... N3_QuoMin ...............
            dcN3_QuoMin = _
              New System.Data.DataColumn("N3_QuoMin" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' N3_QuoMin takes ordinal 172.
            Columns.Add(dcN3_QuoMin)


            ' ..................... N3_QuoMin_Ires ...............
            dcN3_QuoMin_Ires = _
              New System.Data.DataColumn("N3_QuoMin_Ires" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' N3_QuoMin_Ires takes ordinal 173.
            Columns.Add(dcN3_QuoMin_Ires)


            ' ..................... N3_DiCuiNoUti ...............
            dcN3_DiCuiNoUti = _
              New System.Data.DataColumn("N3_DiCuiNoUti" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' N3_DiCuiNoUti takes ordinal 174.
            Columns.Add(dcN3_DiCuiNoUti)


            ' ..................... N3_ACE ...............
            dcN3_ACE = _
              New System.Data.DataColumn("N3_ACE" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' N3_ACE takes ordinal 175.
            Columns.Add(dcN3_ACE)


            ' ..................... N3_ImpContrEst ...............
            dcN3_ImpContrEst = _
              New System.Data.DataColumn("N3_ImpContrEst" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' N3_ImpContrEst takes ordinal 176.
            Columns.Add(dcN3_ImpContrEst)


            ' ..................... N3_QuoRedImpSostCPB ...............
            dcN3_QuoRedImpSostCPB = _
              New System.Data.DataColumn("N3_QuoRedImpSostCPB" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' N3_QuoRedImpSostCPB takes ordinal 177.
            Columns.Add(dcN3_QuoRedImpSostCPB)


            ' ..................... N3_QuoImpSostCPB ...............
            dcN3_QuoImpSostCPB = _
              New System.Data.DataColumn("N3_QuoImpSostCPB" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' N3_QuoImpSostCPB takes ordinal 178.
            Columns.Add(dcN3_QuoImpSostCPB)


            ' ..................... N3_QuoRedEffettCPB ...............
            dcN3_QuoRedEffettCPB = _
              New System.Data.DataColumn("N3_QuoRedEffettCPB" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' N3_QuoRedEffettCPB takes ordinal 179.
            Columns.Add(dcN3_QuoRedEffettCPB)


            ' ..................... N3_QuoSogliaCPB ...............
            dcN3_QuoSogliaCPB = _
              New System.Data.DataColumn("N3_QuoSogliaCPB" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' N3_QuoSogliaCPB takes ordinal 180.
            Columns.Add(dcN3_QuoSogliaCPB)


            ' ..................... N3_QuoMaggAccCPB ...............
            dcN3_QuoMaggAccCPB = _
              New System.Data.DataColumn("N3_QuoMaggAccCPB" _
                                        , GetType(System.Decimal) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' N3_QuoMaggAccCPB takes ordinal 181. It is Decimal like the matching columns of the
            ' other partners.
            Columns.Add(dcN3_QuoMaggAccCPB)


            ' ..................... N3_RedEffettCPB_Ires ...............
            dcN3_RedEffettCPB_Ires = _
              New System.Data.DataColumn("N3_RedEffettCPB_Ires" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Last column of partner block 3.
            Columns.Add(dcN3_RedEffettCPB_Ires)


            ' ..................... N4_CodAna ...............
            dcN4_CodAna = _
              New System.Data.DataColumn("N4_CodAna" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Start of partner block 4, 138 ordinals after N1_CodAna. Same layout as block 1.
            dcN4_CodAna.MaxLength = 12
            ' N4_CodAna takes ordinal 183. A 13-character code throws for partner 4 just as it
            ' does for the others.
            Columns.Add(dcN4_CodAna)


            ' ..................... N4_DatVarAna ...............
            dcN4_DatVarAna = _
              New System.Data.DataColumn("N4_DatVarAna" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Eight characters.
            dcN4_DatVarAna.MaxLength = 8
            ' N4_DatVarAna takes ordinal 184.
            Columns.Add(dcN4_DatVarAna)


            ' ..................... N4_OraVarAna ...............
            dcN4_OraVarAna = _
              New System.Data.DataColumn("N4_OraVarAna" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Six characters.
            dcN4_OraVarAna.MaxLength = 6
            ' N4_OraVarAna takes ordinal 185.
            Columns.Add(dcN4_OraVarAna)


            ' ..................... N4_DatVarCar ...............
            dcN4_DatVarCar = _
              New System.Data.DataColumn("N4_DatVarCar" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Eight characters.
            dcN4_DatVarCar.MaxLength = 8
            ' N4_DatVarCar takes ordinal 186.
            Columns.Add(dcN4_DatVarCar)


            ' ..................... N4_OraVarCar ...............
            dcN4_OraVarCar = _
              New System.Data.DataColumn("N4_OraVarCar" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Six characters.
            dcN4_OraVarCar.MaxLength = 6
            ' N4_OraVarCar takes ordinal 187.
            Columns.Add(dcN4_OraVarCar)


            ' ..................... N4_CodFis ...............
            dcN4_CodFis = _
              New System.Data.DataColumn("N4_CodFis" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Sixteen characters.
            dcN4_CodFis.MaxLength = 16
            ' N4_CodFis takes ordinal 188.
            Columns.Add(dcN4_CodFis)


            ' ..................... N4_Cognome ...............
            dcN4_Cognome = _
              New System.Data.DataColumn("N4_Cognome" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Twenty characters.
            dcN4_Cognome.MaxLength = 20
            ' N4_Cognome takes ordinal 189, N1_Cognome at 51 plus 138.
            Columns.Add(dcN4_Cognome)


            ' ..................... N4_Nome ...............
            dcN4_Nome = _
              New System.Data.DataColumn("N4_Nome" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Fifteen characters.
            dcN4_Nome.MaxLength = 15
            ' N4_Nome takes ordinal 190.
            Columns.Add(dcN4_Nome)


            ' ..................... N4_Telefono ...............
            dcN4_Telefono = _
              New System.Data.DataColumn("N4_Telefono" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Fourteen characters.
            dcN4_Telefono.MaxLength = 14
            ' N4_Telefono takes ordinal 191.
            Columns.Add(dcN4_Telefono)


            ' ..................... N4_CodComN ...............
            dcN4_CodComN = _
              New System.Data.DataColumn("N4_CodComN" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Four characters.
            dcN4_CodComN.MaxLength = 4
            ' N4_CodComN takes ordinal 192.
            Columns.Add(dcN4_CodComN)


            ' ..................... N4_ComNas ...............
            dcN4_ComNas = _
              New System.Data.DataColumn("N4_ComNas" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Twenty characters.
            dcN4_ComNas.MaxLength = 20
            ' N4_ComNas takes ordinal 193.
            Columns.Add(dcN4_ComNas)


            ' ..................... N4_ProNas ...............
            dcN4_ProNas = _
              New System.Data.DataColumn("N4_ProNas" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Two characters.
            dcN4_ProNas.MaxLength = 2
            ' N4_ProNas takes ordinal 194.
            Columns.Add(dcN4_ProNas)


            ' ..................... N4_DatNas ...............
            dcN4_DatNas = _
              New System.Data.DataColumn("N4_DatNas" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Eight characters.
            dcN4_DatNas.MaxLength = 8
            ' N4_DatNas takes ordinal 195.
            Columns.Add(dcN4_DatNas)


            ' ..................... N4_Sesso ...............
            dcN4_Sesso = _
              New System.Data.DataColumn("N4_Sesso" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' One character.
            dcN4_Sesso.MaxLength = 1
            ' N4_Sesso takes ordinal 196.
            Columns.Add(dcN4_Sesso)


            ' ..................... N4_CodComR ...............
            dcN4_CodComR = _
              New System.Data.DataColumn("N4_CodComR" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Four characters.
            dcN4_CodComR.MaxLength = 4
            ' N4_CodComR takes ordinal 197.
            Columns.Add(dcN4_CodComR)


            ' ..................... N4_ComRes ...............
            dcN4_ComRes = _
              New System.Data.DataColumn("N4_ComRes" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Twenty characters.
            dcN4_ComRes.MaxLength = 20
            ' N4_ComRes takes ordinal 198.
            Columns.Add(dcN4_ComRes)


            ' ..................... N4_ProRes ...............
            dcN4_ProRes = _
              New System.Data.DataColumn("N4_ProRes" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Two characters.
            dcN4_ProRes.MaxLength = 2
            ' N4_ProRes takes ordinal 199.
            Columns.Add(dcN4_ProRes)


            ' ..................... N4_IndRes ...............
            dcN4_IndRes = _
              New System.Data.DataColumn("N4_IndRes" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Thirty characters.
            dcN4_IndRes.MaxLength = 30
            ' N4_IndRes takes ordinal 200.
            Columns.Add(dcN4_IndRes)


            ' ..................... N4_CapRes ...............
            dcN4_CapRes = _
              New System.Data.DataColumn("N4_CapRes" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Five characters.
            dcN4_CapRes.MaxLength = 5
            ' N4_CapRes takes ordinal 201.
            Columns.Add(dcN4_CapRes)


            ' ..................... N4_CodComD ...............
            dcN4_CodComD = _
              New System.Data.DataColumn("N4_CodComD" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Four characters.
            dcN4_CodComD.MaxLength = 4
            ' N4_CodComD takes ordinal 202.
            Columns.Add(dcN4_CodComD)


            ' ..................... N4_ComDom ...............
            dcN4_ComDom = _
              New System.Data.DataColumn("N4_ComDom" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Twenty characters.
            dcN4_ComDom.MaxLength = 20
            ' N4_ComDom takes ordinal 203.
            Columns.Add(dcN4_ComDom)


            ' ..................... N4_ProDom ...............
            dcN4_ProDom = _
              New System.Data.DataColumn("N4_ProDom" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Two characters.
            dcN4_ProDom.MaxLength = 2
            ' N4_ProDom takes ordinal 204.
            Columns.Add(dcN4_ProDom)


            ' ..................... N4_IndDom ...............
            dcN4_IndDom = _
              New System.Data.DataColumn("N4_IndDom" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Thirty characters.
            dcN4_IndDom.MaxLength = 30
            ' N4_IndDom takes ordinal 205.
            Columns.Add(dcN4_IndDom)


            ' ..................... N4_CapDom ...............
            dcN4_CapDom = _
              New System.Data.DataColumn("N4_CapDom" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Five characters.
            dcN4_CapDom.MaxLength = 5
            ' N4_CapDom takes ordinal 206, the last string column of partner 4.
            Columns.Add(dcN4_CapDom)


            ' ..................... N4_Quota ...............
            dcN4_Quota = _
              New System.Data.DataColumn("N4_Quota" _
                                        , GetType(System.Decimal) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' N4_Quota takes ordinal 207, N1_Quota at 69 plus 138.
            Columns.Add(dcN4_Quota)


            ' ..................... N4_QuotaPer ...............
            dcN4_QuotaPer = _
              New System.Data.DataColumn("N4_QuotaPer" _
                                        , GetType(System.Decimal) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' N4_QuotaPer takes ordinal 208.
            Columns.Add(dcN4_QuotaPer)


            ' ..................... N4_GGPer ...............
            dcN4_GGPer = _
              New System.Data.DataColumn("N4_GGPer" _
                                        , GetType(System.Int16) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' N4_GGPer takes ordinal 209.
            Columns.Add(dcN4_GGPer)


            ' ..................... N4_QuoImp ...............
            dcN4_QuoImp = _
              New System.Data.DataColumn("N4_QuoImp" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' N4_QuoImp takes ordinal 210, TotQuoImp at 26 plus 184.
            Columns.Add(dcN4_QuoImp)


            ' ..................... N4_ReddEseZFU ...............
            dcN4_ReddEseZFU = _
              New System.Data.DataColumn("N4_ReddEseZFU" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' N4_ReddEseZFU takes ordinal 211.
            Columns.Add(dcN4_ReddEseZFU)


            ' ..................... N4_QuoRit ...............
            dcN4_QuoRit = _
              New System.Data.DataColumn("N4_QuoRit" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' N4_QuoRit takes ordinal 212.
            Columns.Add(dcN4_QuoRit)


            ' ..................... N4_QuoCre ...............
            dcN4_QuoCre = _
              New System.Data.DataColumn("N4_QuoCre" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' N4_QuoCre takes ordinal 213.
            Columns.Add(dcN4_QuoCre)


            ' ..................... N4_UtiCreLim ...............
            dcN4_UtiCreLim = _
              New System.Data.DataColumn("N4_UtiCreLim" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' N4_UtiCreLim takes ordinal 214.
            Columns.Add(dcN4_UtiCreLim)


            ' ..................... N4_EccImp ...............
            dcN4_EccImp = _
              New System.Data.DataColumn("N4_EccImp" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' N4_EccImp takes ordinal 215.
            Columns.Add(dcN4_EccImp)


            ' ..................... N4_AccVers ...............
            dcN4_AccVers = _
              New System.Data.DataColumn("N4_AccVers" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' N4_AccVers takes ordinal 216.
            Columns.Add(dcN4_AccVers)


            ' ..................... N4_QuoImp_Ires ...............
            dcN4_QuoImp_Ires = _
              New System.Data.DataColumn("N4_QuoImp_Ires" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' N4_QuoImp_Ires takes ordinal 217.
            Columns.Add(dcN4_QuoImp_Ires)


            ' ..................... N4_QuoMin ...............
            dcN4_QuoMin = _
              New System.Data.DataColumn("N4_QuoMin" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' N4_QuoMin takes ordinal 218.
            Columns.Add(dcN4_QuoMin)


            ' ..................... N4_QuoMin_Ires ...............
            dcN4_QuoMin_Ires = _
              New System.Data.DataColumn("N4_QuoMin_Ires" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' N4_QuoMin_Ires takes ordinal 219.
            Columns.Add(dcN4_QuoMin_Ires)


            ' ..................... N4_DiCuiNoUti ...............
            dcN4_DiCuiNoUti = _
              New System.Data.DataColumn("N4_DiCuiNoUti" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' N4_DiCuiNoUti takes ordinal 220.
            Columns.Add(dcN4_DiCuiNoUti)


            ' ..................... N4_ACE ...............
            dcN4_ACE = _
              New System.Data.DataColumn("N4_ACE" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' N4_ACE takes ordinal 221, TotACE at 37 plus 184.
            Columns.Add(dcN4_ACE)


            ' ..................... N4_ImpContrEst ...............
            dcN4_ImpContrEst = _
              New System.Data.DataColumn("N4_ImpContrEst" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' N4_ImpContrEst takes ordinal 222.
            Columns.Add(dcN4_ImpContrEst)


            ' ..................... N4_QuoRedImpSostCPB ...............
            dcN4_QuoRedImpSostCPB = _
              New System.Data.DataColumn("N4_QuoRedImpSostCPB" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' N4_QuoRedImpSostCPB takes ordinal 223.
            Columns.Add(dcN4_QuoRedImpSostCPB)


            ' ..................... N4_QuoImpSostCPB ...............
            dcN4_QuoImpSostCPB = _
              New System.Data.DataColumn("N4_QuoImpSostCPB" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' N4_QuoImpSostCPB takes ordinal 224.
            Columns.Add(dcN4_QuoImpSostCPB)


            ' ..................... N4_QuoRedEffettCPB ...............
            dcN4_QuoRedEffettCPB = _
              New System.Data.DataColumn("N4_QuoRedEffettCPB" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' N4_QuoRedEffettCPB takes ordinal 225.
            Columns.Add(dcN4_QuoRedEffettCPB)


            ' ..................... N4_QuoSogliaCPB ...............
            dcN4_QuoSogliaCPB = _
              New System.Data.DataColumn("N4_QuoSogliaCPB" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' N4_QuoSogliaCPB takes ordinal 226.
            Columns.Add(dcN4_QuoSogliaCPB)


            ' ..................... N4_QuoMaggAccCPB ...............
            dcN4_QuoMaggAccCPB = _
              New System.Data.DataColumn("N4_QuoMaggAccCPB" _
                                        , GetType(System.Decimal) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' N4_QuoMaggAccCPB takes ordinal 227, TotQuoMaggAccCPB at 43 plus 184.
            Columns.Add(dcN4_QuoMaggAccCPB)


            ' ..................... N4_RedEffettCPB_Ires ...............
            dcN4_RedEffettCPB_Ires = _
              New System.Data.DataColumn("N4_RedEffettCPB_Ires" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Last column of partner block 4.
            Columns.Add(dcN4_RedEffettCPB_Ires)


            ' ..................... N5_CodAna ...............
            dcN5_CodAna = _
              New System.Data.DataColumn("N5_CodAna" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Start of partner block 5, 184 ordinals after N1_CodAna. Same layout as block 1.
            dcN5_CodAna.MaxLength = 12
            ' N5_CodAna takes ordinal 229.
            Columns.Add(dcN5_CodAna)


            ' ..................... N5_DatVarAna ...............
            dcN5_DatVarAna = _
              New System.Data.DataColumn("N5_DatVarAna" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Eight characters.
            dcN5_DatVarAna.MaxLength = 8
            ' N5_DatVarAna takes ordinal 230.
            Columns.Add(dcN5_DatVarAna)


            ' ..................... N5_OraVarAna ...............
            dcN5_OraVarAna = _
              New System.Data.DataColumn("N5_OraVarAna" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Six characters.
            dcN5_OraVarAna.MaxLength = 6
            ' N5_OraVarAna takes ordinal 231.
            Columns.Add(dcN5_OraVarAna)


            ' ..................... N5_DatVarCar ...............
            dcN5_DatVarCar = _
              New System.Data.DataColumn("N5_DatVarCar" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Eight characters.
            dcN5_DatVarCar.MaxLength = 8
            ' N5_DatVarCar takes ordinal 232.
            Columns.Add(dcN5_DatVarCar)


            ' ..................... N5_OraVarCar ...............
            dcN5_OraVarCar = _
              New System.Data.DataColumn("N5_OraVarCar" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Six characters.
            dcN5_OraVarCar.MaxLength = 6
            ' N5_OraVarCar takes ordinal 233.
            Columns.Add(dcN5_OraVarCar)


            ' ..................... N5_CodFis ...............
            dcN5_CodFis = _
              New System.Data.DataColumn("N5_CodFis" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Sixteen characters.
            dcN5_CodFis.MaxLength = 16
            ' N5_CodFis takes ordinal 234.
            Columns.Add(dcN5_CodFis)


            ' ..................... N5_Cognome ...............
            dcN5_Cognome = _
              New System.Data.DataColumn("N5_Cognome" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Twenty characters.
            dcN5_Cognome.MaxLength = 20
            ' N5_Cognome takes ordinal 235.
            Columns.Add(dcN5_Cognome)


            ' ..................... N5_Nome ...............
            dcN5_Nome = _
              New System.Data.DataColumn("N5_Nome" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Fifteen characters.
            dcN5_Nome.MaxLength = 15
            ' N5_Nome takes ordinal 236.
            Columns.Add(dcN5_Nome)


            ' ..................... N5_Telefono ...............
            dcN5_Telefono = _
              New System.Data.DataColumn("N5_Telefono" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Fourteen characters.
            dcN5_Telefono.MaxLength = 14
            ' N5_Telefono takes ordinal 237.
            Columns.Add(dcN5_Telefono)


            ' ..................... N5_CodComN ...............
            dcN5_CodComN = _
              New System.Data.DataColumn("N5_CodComN" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Four characters.
            dcN5_CodComN.MaxLength = 4
            ' N5_CodComN takes ordinal 238.
            Columns.Add(dcN5_CodComN)


            ' ..................... N5_ComNas ...............
            dcN5_ComNas = _
              New System.Data.DataColumn("N5_ComNas" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Twenty characters.
            dcN5_ComNas.MaxLength = 20
            ' N5_ComNas takes ordinal 239.
            Columns.Add(dcN5_ComNas)


            ' ..................... N5_ProNas ...............
            dcN5_ProNas = _
              New System.Data.DataColumn("N5_ProNas" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Two characters.
            dcN5_ProNas.MaxLength = 2
            ' N5_ProNas takes ordinal 240.
            Columns.Add(dcN5_ProNas)


            ' ..................... N5_DatNas ...............
            dcN5_DatNas = _
              New System.Data.DataColumn("N5_DatNas" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Eight characters.
            dcN5_DatNas.MaxLength = 8
            ' N5_DatNas takes ordinal 241.
            Columns.Add(dcN5_DatNas)


            ' ..................... N5_Sesso ...............
            dcN5_Sesso = _
              New System.Data.DataColumn("N5_Sesso" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' One character.
            dcN5_Sesso.MaxLength = 1
            ' N5_Sesso takes ordinal 242.
            Columns.Add(dcN5_Sesso)


            ' ..................... N5_CodComR ...............
            dcN5_CodComR = _
              New System.Data.DataColumn("N5_CodComR" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Four characters.
            dcN5_CodComR.MaxLength = 4
            ' N5_CodComR takes ordinal 243.
            Columns.Add(dcN5_CodComR)


            ' ..................... N5_ComRes ...............
            dcN5_ComRes = _
              New System.Data.DataColumn("N5_ComRes" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Twenty characters.
            dcN5_ComRes.MaxLength = 20
            ' N5_ComRes takes ordinal 244.
            Columns.Add(dcN5_ComRes)


            ' ..................... N5_ProRes ...............
            dcN5_ProRes = _
              New System.Data.DataColumn("N5_ProRes" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Two characters.
            dcN5_ProRes.MaxLength = 2
            ' N5_ProRes takes ordinal 245.
            Columns.Add(dcN5_ProRes)


            ' ..................... N5_IndRes ...............
            dcN5_IndRes = _
              New System.Data.DataColumn("N5_IndRes" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Thirty characters.
            dcN5_IndRes.MaxLength = 30
            ' N5_IndRes takes ordinal 246.
            Columns.Add(dcN5_IndRes)


            ' ..................... N5_CapRes ...............
            dcN5_CapRes = _
              New System.Data.DataColumn("N5_CapRes" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Five characters.
            dcN5_CapRes.MaxLength = 5
            ' N5_CapRes takes ordinal 247.
            Columns.Add(dcN5_CapRes)


            ' ..................... N5_CodComD ...............
            dcN5_CodComD = _
              New System.Data.DataColumn("N5_CodComD" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Four characters.
            dcN5_CodComD.MaxLength = 4
            ' N5_CodComD takes ordinal 248.
            Columns.Add(dcN5_CodComD)


            ' ..................... N5_ComDom ...............
            dcN5_ComDom = _
              New System.Data.DataColumn("N5_ComDom" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Twenty characters.
            dcN5_ComDom.MaxLength = 20
            ' N5_ComDom takes ordinal 249.
            Columns.Add(dcN5_ComDom)


            ' ..................... N5_ProDom ...............
            dcN5_ProDom = _
              New System.Data.DataColumn("N5_ProDom" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Two characters.
            dcN5_ProDom.MaxLength = 2
            ' N5_ProDom takes ordinal 250.
            Columns.Add(dcN5_ProDom)


            ' ..................... N5_IndDom ...............
            dcN5_IndDom = _
              New System.Data.DataColumn("N5_IndDom" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Thirty characters.
            dcN5_IndDom.MaxLength = 30
            ' N5_IndDom takes ordinal 251.
            Columns.Add(dcN5_IndDom)


            ' ..................... N5_CapDom ...............
            dcN5_CapDom = _
              New System.Data.DataColumn("N5_CapDom" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Five characters.
            dcN5_CapDom.MaxLength = 5
            ' N5_CapDom takes ordinal 252, the last string column of partner 5.
            Columns.Add(dcN5_CapDom)


            ' ..................... N5_Quota ...............
            dcN5_Quota = _
              New System.Data.DataColumn("N5_Quota" _
                                        , GetType(System.Decimal) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' N5_Quota takes ordinal 253.
            Columns.Add(dcN5_Quota)


            ' ..................... N5_QuotaPer ...............
            dcN5_QuotaPer = _
              New System.Data.DataColumn("N5_QuotaPer" _
                                        , GetType(System.Decimal) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' N5_QuotaPer takes ordinal 254.
            Columns.Add(dcN5_QuotaPer)


            ' ..................... N5_GGPer ...............
            dcN5_GGPer = _
              New System.Data.DataColumn("N5_GGPer" _
                                        , GetType(System.Int16) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' N5_GGPer takes ordinal 255. The value 32767 is the largest that fits, and 32768
            ' throws.
            Columns.Add(dcN5_GGPer)


            ' ..................... N5_QuoImp ...............
            dcN5_QuoImp = _
              New System.Data.DataColumn("N5_QuoImp" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' N5_QuoImp takes ordinal 256, TotQuoImp at 26 plus 230.
            Columns.Add(dcN5_QuoImp)


            ' ..................... N5_ReddEseZFU ...............
            dcN5_ReddEseZFU = _
              New System.Data.DataColumn("N5_ReddEseZFU" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' N5_ReddEseZFU takes ordinal 257.
            Columns.Add(dcN5_ReddEseZFU)


            ' ..................... N5_QuoRit ...............
            dcN5_QuoRit = _
              New System.Data.DataColumn("N5_QuoRit" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' N5_QuoRit takes ordinal 258.
            Columns.Add(dcN5_QuoRit)


            ' ..................... N5_QuoCre ...............
            dcN5_QuoCre = _
              New System.Data.DataColumn("N5_QuoCre" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' N5_QuoCre takes ordinal 259.
            Columns.Add(dcN5_QuoCre)


            ' ..................... N5_UtiCreLim ...............
            dcN5_UtiCreLim = _
              New System.Data.DataColumn("N5_UtiCreLim" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' N5_UtiCreLim takes ordinal 260.
            Columns.Add(dcN5_UtiCreLim)


            ' ..................... N5_EccImp ...............
            dcN5_EccImp = _
              New System.Data.DataColumn("N5_EccImp" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' N5_EccImp takes ordinal 261.
            Columns.Add(dcN5_EccImp)


            ' ..................... N5_AccVers ...............
            dcN5_AccVers = _
              New System.Data.DataColumn("N5_AccVers" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' N5_AccVers takes ordinal 262.
            Columns.Add(dcN5_AccVers)


            ' ..................... N5_QuoImp_Ires ...............
            dcN5_QuoImp_Ires = _
              New System.Data.DataColumn("N5_QuoImp_Ires" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' N5_QuoImp_Ires takes ordinal 263.
            Columns.Add(dcN5_QuoImp_Ires)


            ' ..................... N5_QuoMin ...............
            dcN5_QuoMin = _
              New System.Data.DataColumn("N5_QuoMin" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' N5_QuoMin takes ordinal 264.
            Columns.Add(dcN5_QuoMin)


            ' ..................... N5_QuoMin_Ires ...............
            dcN5_QuoMin_Ires = _
              New System.Data.DataColumn("N5_QuoMin_Ires" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' N5_QuoMin_Ires takes ordinal 265.
            Columns.Add(dcN5_QuoMin_Ires)


            ' ..................... N5_DiCuiNoUti ...............
            dcN5_DiCuiNoUti = _
              New System.Data.DataColumn("N5_DiCuiNoUti" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' N5_DiCuiNoUti takes ordinal 266.
            Columns.Add(dcN5_DiCuiNoUti)


            ' ..................... N5_ACE ...............
            dcN5_ACE = _
              New System.Data.DataColumn("N5_ACE" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' N5_ACE takes ordinal 267.
            Columns.Add(dcN5_ACE)


            ' ..................... N5_ImpContrEst ...............
            dcN5_ImpContrEst = _
              New System.Data.DataColumn("N5_ImpContrEst" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' N5_ImpContrEst takes ordinal 268.
            Columns.Add(dcN5_ImpContrEst)


            ' ..................... N5_QuoRedImpSostCPB ...............
            dcN5_QuoRedImpSostCPB = _
              New System.Data.DataColumn("N5_QuoRedImpSostCPB" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' N5_QuoRedImpSostCPB takes ordinal 269.
            Columns.Add(dcN5_QuoRedImpSostCPB)


            ' ..................... N5_QuoImpSostCPB ...............
            dcN5_QuoImpSostCPB = _
              New System.Data.DataColumn("N5_QuoImpSostCPB" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' N5_QuoImpSostCPB takes ordinal 270.
            Columns.Add(dcN5_QuoImpSostCPB)


            ' ..................... N5_QuoRedEffettCPB ...............
            dcN5_QuoRedEffettCPB = _
              New System.Data.DataColumn("N5_QuoRedEffettCPB" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' N5_QuoRedEffettCPB takes ordinal 271.
            Columns.Add(dcN5_QuoRedEffettCPB)


            ' ..................... N5_QuoSogliaCPB ...............
            dcN5_QuoSogliaCPB = _
              New System.Data.DataColumn("N5_QuoSogliaCPB" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' N5_QuoSogliaCPB takes ordinal 272.
            Columns.Add(dcN5_QuoSogliaCPB)


            ' ..................... N5_QuoMaggAccCPB ...............
            dcN5_QuoMaggAccCPB = _
              New System.Data.DataColumn("N5_QuoMaggAccCPB" _
                                        , GetType(System.Decimal) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' N5_QuoMaggAccCPB takes ordinal 273.
            Columns.Add(dcN5_QuoMaggAccCPB)


            ' ..................... N5_RedEffettCPB_Ires ...............
            dcN5_RedEffettCPB_Ires = _
              New System.Data.DataColumn("N5_RedEffettCPB_Ires" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Last column of partner block 5.
            Columns.Add(dcN5_RedEffettCPB_Ires)


            ' ..................... N6_CodAna ...............
            dcN6_CodAna = _
              New System.Data.DataColumn("N6_CodAna" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Start of partner block 6, 230 ordinals after N1_CodAna. This is the last partner
            ' block; the table has no columns for a seventh partner.
            dcN6_CodAna.MaxLength = 12
            ' N6_CodAna takes ordinal 275.
            Columns.Add(dcN6_CodAna)


            ' ..................... N6_DatVarAna ...............
            dcN6_DatVarAna = _
              New System.Data.DataColumn("N6_DatVarAna" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Eight characters.
            dcN6_DatVarAna.MaxLength = 8
            ' N6_DatVarAna takes ordinal 276.
            Columns.Add(dcN6_DatVarAna)


            ' ..................... N6_OraVarAna ...............
            dcN6_OraVarAna = _
              New System.Data.DataColumn("N6_OraVarAna" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Six characters.
            dcN6_OraVarAna.MaxLength = 6
            ' N6_OraVarAna takes ordinal 277.
            Columns.Add(dcN6_OraVarAna)


            ' ..................... N6_DatVarCar ...............
            dcN6_DatVarCar = _
              New System.Data.DataColumn("N6_DatVarCar" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Eight characters.
            dcN6_DatVarCar.MaxLength = 8
            ' N6_DatVarCar takes ordinal 278.
            Columns.Add(dcN6_DatVarCar)


            ' ..................... N6_OraVarCar ...............
            dcN6_OraVarCar = _
              New System.Data.DataColumn("N6_OraVarCar" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Six characters.
            dcN6_OraVarCar.MaxLength = 6
            ' N6_OraVarCar takes ordinal 279.
            Columns.Add(dcN6_OraVarCar)


            ' ..................... N6_CodFis ...............
            dcN6_CodFis = _
              New System.Data.DataColumn("N6_CodFis" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Sixteen characters.
            dcN6_CodFis.MaxLength = 16
            ' N6_CodFis takes ordinal 280.
            Columns.Add(dcN6_CodFis)


            ' ..................... N6_Cognome ...............
            dcN6_Cognome = _
              New System.Data.DataColumn("N6_Cognome" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Twenty characters.
            dcN6_Cognome.MaxLength = 20
            ' N6_Cognome takes ordinal 281, N1_Cognome at 51 plus 230.
            Columns.Add(dcN6_Cognome)


            ' ..................... N6_Nome ...............
            dcN6_Nome = _
              New System.Data.DataColumn("N6_Nome" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Fifteen characters.
            dcN6_Nome.MaxLength = 15
            ' N6_Nome takes ordinal 282.
            Columns.Add(dcN6_Nome)


            ' ..................... N6_Telefono ...............
            dcN6_Telefono = _
              New System.Data.DataColumn("N6_Telefono" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Fourteen characters.
            dcN6_Telefono.MaxLength = 14
            ' N6_Telefono takes ordinal 283.
            Columns.Add(dcN6_Telefono)


            ' ..................... N6_CodComN ...............
            dcN6_CodComN = _
              New System.Data.DataColumn("N6_CodComN" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Four characters.
            dcN6_CodComN.MaxLength = 4
            ' N6_CodComN takes ordinal 284.
            Columns.Add(dcN6_CodComN)


            ' ..................... N6_ComNas ...............
            dcN6_ComNas = _
              New System.Data.DataColumn("N6_ComNas" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Twenty characters.
            dcN6_ComNas.MaxLength = 20
            ' N6_ComNas takes ordinal 285.
            Columns.Add(dcN6_ComNas)


            ' ..................... N6_ProNas ...............
            dcN6_ProNas = _
              New System.Data.DataColumn("N6_ProNas" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Two characters.
            dcN6_ProNas.MaxLength = 2
            ' N6_ProNas takes ordinal 286.
            Columns.Add(dcN6_ProNas)


            ' ..................... N6_DatNas ...............
            dcN6_DatNas = _
              New System.Data.DataColumn("N6_DatNas" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Eight characters.
            dcN6_DatNas.MaxLength = 8
            ' N6_DatNas takes ordinal 287.
            Columns.Add(dcN6_DatNas)


            ' ..................... N6_Sesso ...............
            dcN6_Sesso = _
              New System.Data.DataColumn("N6_Sesso" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' One character.
            dcN6_Sesso.MaxLength = 1
            ' N6_Sesso takes ordinal 288.
            Columns.Add(dcN6_Sesso)


            ' ..................... N6_CodComR ...............
            dcN6_CodComR = _
              New System.Data.DataColumn("N6_CodComR" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Four characters.
            dcN6_CodComR.MaxLength = 4
            ' N6_CodComR takes ordinal 289.
            Columns.Add(dcN6_CodComR)


            ' ..................... N6_ComRes ...............
            dcN6_ComRes = _
              New System.Data.DataColumn("N6_ComRes" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Twenty characters.
            dcN6_ComRes.MaxLength = 20
            ' N6_ComRes takes ordinal 290.
            Columns.Add(dcN6_ComRes)


            ' ..................... N6_ProRes ...............
            dcN6_ProRes = _
              New System.Data.DataColumn("N6_ProRes" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Two characters.
            dcN6_ProRes.MaxLength = 2
            ' N6_ProRes takes ordinal 291.
            Columns.Add(dcN6_ProRes)


            ' ..................... N6_IndRes ...............
            dcN6_IndRes = _
              New System.Data.DataColumn("N6_IndRes" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Thirty characters.
            dcN6_IndRes.MaxLength = 30
            ' N6_IndRes takes ordinal 292.
            Columns.Add(dcN6_IndRes)


            ' ..................... N6_CapRes ...............
            dcN6_CapRes = _
              New System.Data.DataColumn("N6_CapRes" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Five characters.
            dcN6_CapRes.MaxLength = 5
            ' N6_CapRes takes ordinal 293.
            Columns.Add(dcN6_CapRes)


            ' ..................... N6_CodComD ...............
            dcN6_CodComD = _
              New System.Data.DataColumn("N6_CodComD" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Four characters.
            dcN6_CodComD.MaxLength = 4
            ' N6_CodComD takes ordinal 294.
            Columns.Add(dcN6_CodComD)


            ' ..................... N6_ComDom ...............
            dcN6_ComDom = _
              New System.Data.DataColumn("N6_ComDom" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Twenty characters.
            dcN6_ComDom.MaxLength = 20
            ' N6_ComDom takes ordinal 295.
            Columns.Add(dcN6_ComDom)


            ' ..................... N6_ProDom ...............
            dcN6_ProDom = _
              New System.Data.DataColumn("N6_ProDom" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Two characters.
            dcN6_ProDom.MaxLength = 2
            ' N6_ProDom takes ordinal 296.
            Columns.Add(dcN6_ProDom)


            ' ..................... N6_IndDom ...............
            dcN6_IndDom = _
              New System.Data.DataColumn("N6_IndDom" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Thirty characters.
            dcN6_IndDom.MaxLength = 30
            ' N6_IndDom takes ordinal 297.
            Columns.Add(dcN6_IndDom)


            ' ..................... N6_CapDom ...............
            dcN6_CapDom = _
              New System.Data.DataColumn("N6_CapDom" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Five characters, the last MaxLength set in the six partner blocks.
            dcN6_CapDom.MaxLength = 5
            ' N6_CapDom takes ordinal 298, the last of the 144 string columns across the six
            ' partners.
            Columns.Add(dcN6_CapDom)


            ' ..................... N6_Quota ...............
            dcN6_Quota = _
              New System.Data.DataColumn("N6_Quota" _
                                        , GetType(System.Decimal) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' N6_Quota takes ordinal 299, N1_Quota at 69 plus 230.
            Columns.Add(dcN6_Quota)


            ' ..................... N6_QuotaPer ...............
            dcN6_QuotaPer = _
              New System.Data.DataColumn("N6_QuotaPer" _
                                        , GetType(System.Decimal) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' N6_QuotaPer takes ordinal 300.
            Columns.Add(dcN6_QuotaPer)


            ' ..................... N6_GGPer ...............
            dcN6_GGPer = _
              New System.Data.DataColumn("N6_GGPer" _
                                        , GetType(System.Int16) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' N6_GGPer takes ordinal 301, the last of the six Int16 GGPer columns.
            Columns.Add(dcN6_GGPer)


            ' ..................... N6_QuoImp ...............
            dcN6_QuoImp = _
              New System.Data.DataColumn("N6_QuoImp" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' N6_QuoImp takes ordinal 302, TotQuoImp at 26 plus 276.
            Columns.Add(dcN6_QuoImp)


            ' ..................... N6_ReddEseZFU ...............
            dcN6_ReddEseZFU = _
              New System.Data.DataColumn("N6_ReddEseZFU" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' N6_ReddEseZFU takes ordinal 303.
            Columns.Add(dcN6_ReddEseZFU)


            ' ..................... N6_QuoRit ...............
            dcN6_QuoRit = _
              New System.Data.DataColumn("N6_QuoRit" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' N6_QuoRit takes ordinal 304.
            Columns.Add(dcN6_QuoRit)


            ' ..................... N6_QuoCre ...............
            dcN6_QuoCre = _
              New System.Data.DataColumn("N6_QuoCre" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' N6_QuoCre takes ordinal 305.
            Columns.Add(dcN6_QuoCre)


            ' ..................... N6_UtiCreLim ...............
            dcN6_UtiCreLim = _
              New System.Data.DataColumn("N6_UtiCreLim" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' N6_UtiCreLim takes ordinal 306.
            Columns.Add(dcN6_UtiCreLim)


            ' ..................... N6_EccImp ...............
            dcN6_EccImp = _
              New System.Data.DataColumn("N6_EccImp" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' N6_EccImp takes ordinal 307.
            Columns.Add(dcN6_EccImp)


            ' ..................... N6_AccVers ...............
            dcN6_AccVers = _
              New System.Data.DataColumn("N6_AccVers" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' N6_AccVers takes ordinal 308.
            Columns.Add(dcN6_AccVers)


            ' ..................... N6_QuoImp_Ires ...............
            dcN6_QuoImp_Ires = _
              New System.Data.DataColumn("N6_QuoImp_Ires" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' N6_QuoImp_Ires takes ordinal 309.
            Columns.Add(dcN6_QuoImp_Ires)


            ' ..................... N6_QuoMin ...............
            dcN6_QuoMin = _
              New System.Data.DataColumn("N6_QuoMin" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' N6_QuoMin takes ordinal 310.
            Columns.Add(dcN6_QuoMin)


            ' ..................... N6_QuoMin_Ires ...............
            dcN6_QuoMin_Ires = _
              New System.Data.DataColumn("N6_QuoMin_Ires" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' N6_QuoMin_Ires takes ordinal 311.
            Columns.Add(dcN6_QuoMin_Ires)


            ' ..................... N6_DiCuiNoUti ...............
            dcN6_DiCuiNoUti = _
              New System.Data.DataColumn("N6_DiCuiNoUti" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' N6_DiCuiNoUti takes ordinal 312.
            Columns.Add(dcN6_DiCuiNoUti)


            ' ..................... N6_ACE ...............
            dcN6_ACE = _
              New System.Data.DataColumn("N6_ACE" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' N6_ACE takes ordinal 313.
            Columns.Add(dcN6_ACE)


            ' ..................... N6_ImpContrEst ...............
            dcN6_ImpContrEst = _
              New System.Data.DataColumn("N6_ImpContrEst" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' N6_ImpContrEst takes ordinal 314.
            Columns.Add(dcN6_ImpContrEst)


            ' ..................... N6_QuoRedImpSostCPB ...............
            dcN6_QuoRedImpSostCPB = _
              New System.Data.DataColumn("N6_QuoRedImpSostCPB" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' N6_QuoRedImpSostCPB takes ordinal 315.
            Columns.Add(dcN6_QuoRedImpSostCPB)


            ' ..................... N6_QuoImpSostCPB ...............
            dcN6_QuoImpSostCPB = _
              New System.Data.DataColumn("N6_QuoImpSostCPB" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' N6_QuoImpSostCPB takes ordinal 316.
            Columns.Add(dcN6_QuoImpSostCPB)


            ' ..................... N6_QuoRedEffettCPB ...............
            dcN6_QuoRedEffettCPB = _
              New System.Data.DataColumn("N6_QuoRedEffettCPB" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' N6_QuoRedEffettCPB takes ordinal 317.
            Columns.Add(dcN6_QuoRedEffettCPB)


            ' ..................... N6_QuoSogliaCPB ...............
            dcN6_QuoSogliaCPB = _
              New System.Data.DataColumn("N6_QuoSogliaCPB" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' N6_QuoSogliaCPB takes ordinal 318.
            Columns.Add(dcN6_QuoSogliaCPB)


            ' ..................... N6_QuoMaggAccCPB ...............
            dcN6_QuoMaggAccCPB = _
              New System.Data.DataColumn("N6_QuoMaggAccCPB" _
                                        , GetType(System.Decimal) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' N6_QuoMaggAccCPB takes ordinal 319. N6_RedEffettCPB_Ires follows at 320, which
            ' closes the last block.
            Columns.Add(dcN6_QuoMaggAccCPB)


            ' ..................... N6_RedEffettCPB_Ires ...............
            dcN6_RedEffettCPB_Ires = _
              New System.Data.DataColumn("N6_RedEffettCPB_Ires" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' End of the six 46-column partner blocks. The columns added after this point follow a
            ' different layout.
            Columns.Add(dcN6_RedEffettCPB_Ires)

            ' ..................... PerPart ...............
            dcPerPart = _
              New System.Data.DataColumn("PerPart" _
                                        , GetType(System.Decimal) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Decimal, added after the partner blocks, so its ordinal comes after every partner
            ' column.
            Columns.Add(dcPerPart)

            ' ..................... ACE ...............
            dcACE = _
              New System.Data.DataColumn("ACE" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' The company-level ACE is added here, far from TotACE in the totals block and from
            ' Nk_ACE inside each partner block. Code that walks a company amount, its total and
            ' its shares by ordinal would not find them next to each other.
            Columns.Add(dcACE)

            ' ..................... ReddEseZFU ...............
            dcReddEseZFU = _
              New System.Data.DataColumn("ReddEseZFU" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Added after the partner blocks, away from TotReddEseZFU and the Nk_ReddEseZFU
            ' shares, which sit in the earlier groups.
            Columns.Add(dcReddEseZFU)

            ' ..................... ReddAgeZES ...............
            dcReddAgeZES = _
              New System.Data.DataColumn("ReddAgeZES" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' From here on, each amount uses a grouped layout: the company value, then its total,
            ' then the six partner shares N1 to N6, all next to each other. This is unlike the
            ' earlier amounts, whose shares are spread across the 46-column partner blocks. Code
            ' that reads a partner's values by walking its block will not reach ReddAgeZES,
            ' CredACEInn or RecAgeZES.
            Columns.Add(dcReddAgeZES)

            ' ..................... TotReddAgeZES ...............
            dcTotReddAgeZES = _
              New System.Data.DataColumn("TotReddAgeZES" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Total for the ReddAgeZES group. Like the other totals, it is stored and not
            ' recomputed from N1_ReddAgeZES to N6_ReddAgeZES.
            Columns.Add(dcTotReddAgeZES)

            ' ..................... N1_ReddAgeZES ...............
            dcN1_ReddAgeZES = _
              New System.Data.DataColumn("N1_ReddAgeZES" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Partner 1's share for this group is kept here and not in partner block 1. Shares 2
            ' to 6 follow in order.
            Columns.Add(dcN1_ReddAgeZES)

            ' ..................... N2_ReddAgeZES ...............
            dcN2_ReddAgeZES = _
              New System.Data.DataColumn("N2_ReddAgeZES" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' N2_ReddAgeZES takes ordinal 327. In the grouped sets, partner k's share is at the
            ' company ordinal plus 1 plus k: 324 + 1 + 2 = 327.
            Columns.Add(dcN2_ReddAgeZES)

            ' ..................... N3_ReddAgeZES ...............
            dcN3_ReddAgeZES = _
              New System.Data.DataColumn("N3_ReddAgeZES" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' N3_ReddAgeZES takes ordinal 328, which is 324 + 1 + 3.
            Columns.Add(dcN3_ReddAgeZES)

            ' ..................... N4_ReddAgeZES ...............
            dcN4_ReddAgeZES = _
              New System.Data.DataColumn("N4_ReddAgeZES" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' N4_ReddAgeZES takes ordinal 329.
            Columns.Add(dcN4_ReddAgeZES)

            ' ..................... N5_ReddAgeZES ...............
            dcN5_ReddAgeZES = _
              New System.Data.DataColumn("N5_ReddAgeZES" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' N5_ReddAgeZES takes ordinal 330. N6_ReddAgeZES follows at 331, and then CredACEInn
            ' at 332.
            Columns.Add(dcN5_ReddAgeZES)

            ' ..................... N6_ReddAgeZES ...............
            dcN6_ReddAgeZES = _
              New System.Data.DataColumn("N6_ReddAgeZES" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Last share of the ReddAgeZES group. Adding a seventh partner would need a new column
            ' here, as well as in the other two grouped sets and a full 46-column block.
            Columns.Add(dcN6_ReddAgeZES)

            ' ..................... CredACEInn ...............
            dcCredACEInn = _
              New System.Data.DataColumn("CredACEInn" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Second grouped set, laid out like ReddAgeZES: the company value, the total, then
            ' shares N1 to N6.
            Columns.Add(dcCredACEInn)

            ' ..................... TotCredACEInn ...............
            dcTotCredACEInn = _
              New System.Data.DataColumn("TotCredACEInn" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Total for the CredACEInn group, stored like the other totals. The table does not
            ' compute it from N1_CredACEInn to N6_CredACEInn.
            Columns.Add(dcTotCredACEInn)

            ' ..................... N1_CredACEInn ...............
            dcN1_CredACEInn = _
              New System.Data.DataColumn("N1_CredACEInn" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' N1_CredACEInn takes ordinal 334, which is CredACEInn at 332 plus 1 plus 1.
            Columns.Add(dcN1_CredACEInn)

            ' ..................... N2_CredACEInn ...............
            dcN2_CredACEInn = _
              New System.Data.DataColumn("N2_CredACEInn" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' N2_CredACEInn takes ordinal 335.
            Columns.Add(dcN2_CredACEInn)

            ' ..................... N3_CredACEInn ...............
            dcN3_CredACEInn = _
              New System.Data.DataColumn("N3_CredACEInn" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' N3_CredACEInn takes ordinal 336.
            Columns.Add(dcN3_CredACEInn)

            ' ..................... N4_CredACEInn ...............
            dcN4_CredACEInn = _
              New System.Data.DataColumn("N4_CredACEInn" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' N4_CredACEInn takes ordinal 337.
            Columns.Add(dcN4_CredACEInn)

            ' ..................... N5_CredACEInn ...............
            dcN5_CredACEInn = _
              New System.Data.DataColumn("N5_CredACEInn" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' N5_CredACEInn takes ordinal 338, which is 332 + 1 + 5.
            Columns.Add(dcN5_CredACEInn)

            ' ..................... N6_CredACEInn ...............
            dcN6_CredACEInn = _
              New System.Data.DataColumn("N6_CredACEInn" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Last share of the CredACEInn group.
            Columns.Add(dcN6_CredACEInn)

            ' ..................... RecAgeZES ...............
            dcRecAgeZES = _
              New System.Data.DataColumn("RecAgeZES" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Third grouped set, with the same company, total and six-share layout as the two
            ' before it.
            Columns.Add(dcRecAgeZES)

            ' ..................... TotRecAgeZES ...............
            dcTotRecAgeZES = _
              New System.Data.DataColumn("TotRecAgeZES" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Total for the RecAgeZES group, stored and not recomputed from its six shares.
            Columns.Add(dcTotRecAgeZES)

            ' ..................... N1_RecAgeZES ...............
            dcN1_RecAgeZES = _
              New System.Data.DataColumn("N1_RecAgeZES" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' N1_RecAgeZES takes ordinal 342, which is RecAgeZES at 340 plus 2.
            Columns.Add(dcN1_RecAgeZES)

            ' ..................... N2_RecAgeZES ...............
            dcN2_RecAgeZES = _
              New System.Data.DataColumn("N2_RecAgeZES" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' N2_RecAgeZES takes ordinal 343.
            Columns.Add(dcN2_RecAgeZES)

            ' ..................... N3_RecAgeZES ...............
            dcN3_RecAgeZES = _
              New System.Data.DataColumn("N3_RecAgeZES" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' N3_RecAgeZES takes ordinal 344.
            Columns.Add(dcN3_RecAgeZES)

            ' ..................... N4_RecAgeZES ...............
            dcN4_RecAgeZES = _
              New System.Data.DataColumn("N4_RecAgeZES" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' N4_RecAgeZES takes ordinal 345.
            Columns.Add(dcN4_RecAgeZES)

            ' ..................... N5_RecAgeZES ...............
            dcN5_RecAgeZES = _
              New System.Data.DataColumn("N5_RecAgeZES" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' N5_RecAgeZES takes ordinal 346. N6_RecAgeZES follows at 347, the last business
            ' column.
            Columns.Add(dcN5_RecAgeZES)

            ' ..................... N6_RecAgeZES ...............
            dcN6_RecAgeZES = _
              New System.Data.DataColumn("N6_RecAgeZES" _
                                        , GetType(System.Int64) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Last share column. The three system columns that follow come after all business
            ' data.
            Columns.Add(dcN6_RecAgeZES)

            ' ..................... Sys_NumArc ...............
            dcSys_NumArc = _
              New System.Data.DataColumn("Sys_NumArc" _
                                        , GetType(System.String) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' Fourth key column, at most 3 characters. It is part of the primary key even though
            ' it has no "PK" extended property, so it cannot hold DBNull once the constraint is
            ' added.
            dcSys_NumArc.MaxLength = 3
            ' Sys_NumArc takes ordinal 348, far from the other key columns at 4, 5 and 6. A
            ' 4-character value such as "1234" throws as soon as it is assigned, before the key is
            ' checked for uniqueness. The four key widths add up to 13 characters.
            Columns.Add(dcSys_NumArc)

            ' ..................... Sys_Identity ...............
            dcSys_Identity = _
              New System.Data.DataColumn("Sys_Identity" _
                                        , GetType(System.Int32) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' AllowDBNull False together with AutoIncrement: rows added without a value get one
            ' generated, so this rule only fails for a row where DBNull is assigned explicitly.
            dcSys_Identity.AllowDBNull = False
            ' A value is drawn when NewRow creates a row, so a row that is created and never added
            ' still uses its number. Rows that are loaded with their own values move the counter
            ' past the highest one, so after 1 to 5 are loaded the next new row gets 6.
            dcSys_Identity.AutoIncrement = True
            ' The first row added to an empty table instance gets 1, the next 2, then 3. The
            ' counter belongs to this table instance and is not shared with other instances or
            ' with any database.
            dcSys_Identity.AutoIncrementSeed = 1
            ' With seed 1 and step 1 the values run 1, 2, 3. Gaps appear only from discarded rows
            ' or from values loaded by hand. The step cannot be set to 0, and a negative step
            ' would count downward.
            dcSys_Identity.AutoIncrementStep = 1
            ' AutoIncrement does not make the column unique, and this column is not part of the
            ' primary key. No constraint here rejects a repeated value assigned by hand or loaded
            ' from elsewhere.
            Columns.Add(dcSys_Identity)

            ' ..................... Sys_NumDic ...............
            dcSys_NumDic = _
              New System.Data.DataColumn("Sys_NumDic" _
                                        , GetType(System.Int32) _
                                        , Nothing _
                                        , System.Data.MappingType.Element)
            ' This column has no default value and does not allow DBNull. Every row must set
            ' Sys_NumDic before Rows.Add, or the add throws NoNullAllowedException. Int32, so
            ' values outside the Int32 range throw ArgumentException.
            dcSys_NumDic.AllowDBNull = False
            ' Sys_NumDic takes ordinal 350, the last column, so Columns.Count is 351 when the
            ' collection starts empty. Unlike Sys_Identity it has no counter, so callers must
            ' supply the value.
            Columns.Add(dcSys_NumDic)


            ' This constraint comes last because it can only be built once all four columns belong
            ' to this table; earlier it would throw. The True argument makes it the primary key,
            ' so Rows.Find takes four values in this array order (ChiavePadreDic,
            ' ChiavePadreCustom, ChiaveCustom, Sys_NumArc), whatever their ordinals. Duplicates
            ' are rejected on Rows.Add while the DataSet's EnforceConstraints is True. When it is
            ' False, they raise ConstraintException once it is set back to True. String keys
            ' compare by the table's CaseSensitive setting, so with it False, "ab" and "AB" count
            ' as the same key.
            Constraints.Add(New System.Data.UniqueConstraint("Uqc740_045", New System.Data.DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc}, True))

        End Sub



#End Region

    End Class

End Class
