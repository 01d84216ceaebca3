Imports System
Imports System.Data
Imports System.Collections
Imports System.Math
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_030

    Inherits DataSetBase
    Partial Public Class _740_030DataTable

        Inherits DataTableBase
        Implements IEnumerable

        ''' <summary>
        ''' Builds the column schema in a fixed sequence. Each column's ordinal is its position in
        ''' that sequence, starting at 0 with FLAG, so inserting or moving a line here shifts the
        ''' ordinal of every later column. It must run only once per table instance: a second call
        ''' would add the same column names again, and Columns.Add would throw a
        ''' DuplicateNameException.
        ''' </summary>
        Private Sub InitClass()

            ' Every column here passes Nothing as the expression, so none is computed from other
            ' columns. MappingType.Element writes each one as a child element when the data is
            ' serialised as XML.
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' MaxLength limits only string values. Assigning a longer string throws an
            ' ArgumentException instead of truncating, so FLAG takes at most one character. The
            ' same rule holds for every string column below, with its limit set next to it.
            dcFLAG.MaxLength = 1
            ' Since FLAG is added first, code that reads a row by position, as row(0), reaches
            ' FLAG only while this line stays at the head of the method.
            Columns.Add(dcFLAG)
            ' DatVar and OraVar are plain strings, not DateTime columns, so ADO.NET checks only
            ' their length: any text of up to six and four characters is accepted.
            dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDatVar.MaxLength = 6
            ' With a limit of six, "123456" is stored and "1234567" is refused. The limit is only
            ' an upper bound, so an empty string or DBNull also passes.
            Columns.Add(dcDatVar)
            dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            ' OraVar takes ordinal 2, right after DatVar. A five-character value such as "12345"
            ' exceeds its limit of four and is refused.
            Columns.Add(dcOraVar)
            dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            ' FlagEdit, at ordinal 3, keeps the one-character limit of FLAG: "A" is stored and
            ' "AB" is refused.
            Columns.Add(dcFlagEdit)
            ' ChiavePadre is the first key column. It holds at most four characters and can never
            ' be DBNull once the primary key at the end of this method is set.
            dcChiavePadre = New DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadre.MaxLength = 4
            ' The "PK" entry is only metadata in ExtendedProperties and creates no key in ADO.NET.
            ' The key that is enforced is the constraint at the end of this method, which covers
            ' ChiavePadre, ChiaveCustom and Sys_NumArc.
            dcChiavePadre.ExtendedProperties.Add("PK", True)
            ' ChiavePadre takes ordinal 4, after FLAG, DatVar, OraVar and FlagEdit. The first key
            ' column is therefore not the first column of the table, and code reading the key by
            ' position must start from 4, not 0.
            Columns.Add(dcChiavePadre)
            ' ChiaveCustom is the second key column. It holds at most three characters and can
            ' never be DBNull once the primary key is set.
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            ' ChiaveCustom follows at ordinal 5, so the two columns marked "PK" sit side by side.
            ' The third key column, Sys_NumArc, is added near the end at ordinal 157, so the key
            ' columns are not contiguous.
            Columns.Add(dcChiaveCustom)
            ' Int16 columns such as this one hold codes and options in the range -32768 to 32767,
            ' and a value outside that range is rejected when assigned. Like every column without
            ' AllowDBNull False, a new row leaves it DBNull rather than zero.
            dcCalcolo = New DataColumn("Calcolo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' Calcolo, at ordinal 6, is the first of eight Int16 columns in this method. The
            ' others are Rivalsa, RiportoUti_RMRP, Riporto_RMRP, OpzDedIRAP, TipoCalcolo,
            ' Calc_RavvAcc and ApplicaTass_PFPrec, and each keeps the same range.
            Columns.Add(dcCalcolo)
            dcForzaQuadro = New DataColumn("ForzaQuadro", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcForzaQuadro.MaxLength = 1
            ' ForzaQuadro, at ordinal 7, is the last one-character column and shares the limit of
            ' FLAG and FlagEdit.
            Columns.Add(dcForzaQuadro)
            ' Int64 columns hold whole numbers only. A new row leaves them DBNull rather than
            ' zero, so readers must test for DBNull before converting a value or adding it to a
            ' total.
            dcN36 = New DataColumn("N36", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N36, at ordinal 8, is the first Int64 column. A value above
            ' 9,223,372,036,854,775,807 cannot be held by the type and is refused when assigned.
            Columns.Add(dcN36)
            dcN37 = New DataColumn("N37", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN37)
            ' Decimal columns keep fractional amounts. DataColumn enforces no scale and does no
            ' rounding, so any rounding to a fixed number of decimals must happen before the value
            ' is assigned. For example, 10.005 is stored exactly as given.
            dcIAcc = New DataColumn("IAcc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' IAcc, IIAcc, IAccF24 and IIAccF24 take ordinals 10 to 13 in that order. The same
            ' four names return with a prefix or suffix in the LC1_, _LM45, LibProf_ and LavAut_
            ' groups. All of these except LC1_ keep this order, so code that walks each group by
            ' offset must handle LC1_ apart.
            Columns.Add(dcIAcc)
            dcIIAcc = New DataColumn("IIAcc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' As Decimal, these columns keep a value such as 0.1 exactly, unlike Double, so adding
            ' ten such values read from them gives exactly 1.
            Columns.Add(dcIIAcc)
            dcIAccF24 = New DataColumn("IAccF24", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcIAccF24)
            dcIIAccF24 = New DataColumn("IIAccF24", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcIIAccF24)
            dcN38_CU = New DataColumn("N38_CU", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' N38_CU is Decimal while N36 and N37 beside it are Int64, so the three come back as
            ' different boxed types when read as Object. A boxed Int64 cannot be unboxed with
            ' DirectCast to Decimal, though CType converts it.
            Columns.Add(dcN38_CU)
            dcV4CodReg = New DataColumn("V4CodReg", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcV4CodReg.MaxLength = 2
            ' V4CodReg is the only column here limited to two characters: "AB" is stored and "ABC"
            ' is refused.
            Columns.Add(dcV4CodReg)
            dcV4Ecc = New DataColumn("V4Ecc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' V4Ecc and V5, at ordinals 16 and 17, are Int64, while the three V11 columns after
            ' them, at 18 to 20, are Decimal.
            Columns.Add(dcV4Ecc)
            dcV5 = New DataColumn("V5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcV5)
            dcV11DovutoDaPF = New DataColumn("V11DovutoDaPF", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcV11DovutoDaPF)
            dcV11VersatodaF24 = New DataColumn("V11VersatodaF24", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcV11VersatodaF24)
            dcV11_CU = New DataColumn("V11_CU", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcV11_CU)
            dcV12CodCom = New DataColumn("V12CodCom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcV12CodCom.MaxLength = 4
            ' V12CodCom, at ordinal 21, shares the four-character limit of ChiavePadre and OraVar:
            ' "A123" fits and "A1234" is refused.
            Columns.Add(dcV12CodCom)
            dcV12Ecc = New DataColumn("V12Ecc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcV12Ecc)
            dcV13 = New DataColumn("V13", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcV13)
            dcLC1_c4 = New DataColumn("LC1_c4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' The LC1_ group spans ordinals 24 to 30, with two Int64 columns followed by five
            ' Decimal columns ending with LC1_CU.
            Columns.Add(dcLC1_c4)
            dcLC1_c5 = New DataColumn("LC1_c5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcLC1_c5)
            dcLC1_IAcc = New DataColumn("LC1_IAcc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcLC1_IAcc)
            dcLC1_IAccF24 = New DataColumn("LC1_IAccF24", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' LC1_IAccF24 at 27 comes before LC1_IIAcc at 28, whereas at ordinals 11 and 12 IIAcc
            ' comes before IAccF24. This group alone departs from that order.
            Columns.Add(dcLC1_IAccF24)
            dcLC1_IIAcc = New DataColumn("LC1_IIAcc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcLC1_IIAcc)
            dcLC1_IIAccF24 = New DataColumn("LC1_IIAccF24", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcLC1_IIAccF24)
            dcLC1_CU = New DataColumn("LC1_CU", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcLC1_CU)
            dcLM43 = New DataColumn("LM43", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' LM43 and LM44, at ordinals 31 and 32, are Int64 and are followed by the four _LM45
            ' Decimal columns at 33 to 36.
            Columns.Add(dcLM43)
            dcLM44 = New DataColumn("LM44", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcLM44)
            dcIAcc_LM45 = New DataColumn("IAcc_LM45", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' These names carry the group label as a suffix, _LM45, where the LC1_ group puts it
            ' in front. Code that builds a name by joining a label to a base name must therefore
            ' put the label on the correct side for each group: IAcc_LM45, not LM45_IAcc.
            Columns.Add(dcIAcc_LM45)
            dcIIAcc_LM45 = New DataColumn("IIAcc_LM45", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcIIAcc_LM45)
            dcIAccF24_LM45 = New DataColumn("IAccF24_LM45", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcIAccF24_LM45)
            dcIIAccF24_LM45 = New DataColumn("IIAccF24_LM45", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcIIAccF24_LM45)
            dcQ49EccPrec = New DataColumn("Q49EccPrec", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q49, M18, M32, W6, W7 and W8 each add six columns in one shape, two Int64 columns
            ' then four Decimal columns. The groups start at ordinals 37, 43, 49, 55, 61 and 67.
            Columns.Add(dcQ49EccPrec)
            dcQ49EccF24 = New DataColumn("Q49EccF24", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ49EccF24)
            dcQ49IAccdovuto = New DataColumn("Q49IAccdovuto", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' Q49 spells its endings "dovuto" and "ver" in lower case, where M18 and M32 use "Dov"
            ' and "VerF24". The table's column indexer matches names case-insensitively when only
            ' one column fits, so case alone does not break a lookup, but a different spelling
            ' does.
            Columns.Add(dcQ49IAccdovuto)
            dcQ49IAccver = New DataColumn("Q49IAccver", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ49IAccver)
            dcQ49IIAccdovuto = New DataColumn("Q49IIAccdovuto", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ49IIAccdovuto)
            dcQ49IIAccver = New DataColumn("Q49IIAccver", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ49IIAccver)
            dcM18c2 = New DataColumn("M18c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcM18c2)
            dcM18c3 = New DataColumn("M18c3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcM18c3)
            dcM18IAccDov = New DataColumn("M18IAccDov", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcM18IAccDov)
            dcM18IAccVerF24 = New DataColumn("M18IAccVerF24", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcM18IAccVerF24)
            dcM18IIAccDov = New DataColumn("M18IIAccDov", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcM18IIAccDov)
            dcM18IIAccVerF24 = New DataColumn("M18IIAccVerF24", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcM18IIAccVerF24)
            dcM32c3 = New DataColumn("M32c3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' M32 starts with c3 and c4, where M18 starts with c2 and c3, so the numbers in these
            ' names differ between groups of the same shape.
            Columns.Add(dcM32c3)
            dcM32c4 = New DataColumn("M32c4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcM32c4)
            dcM32IAccDov = New DataColumn("M32IAccDov", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcM32IAccDov)
            dcM32IAccVerF24 = New DataColumn("M32IAccVerF24", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcM32IAccVerF24)
            dcM32IIAccDov = New DataColumn("M32IIAccDov", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcM32IIAccDov)
            dcM32IIAccVerF24 = New DataColumn("M32IIAccVerF24", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcM32IIAccVerF24)
            dcW6EccDicPre = New DataColumn("W6EccDicPre", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' W6, W7 and W8 use the same six endings, so only the prefix tells their columns
            ' apart.
            Columns.Add(dcW6EccDicPre)
            dcW6EccComF24 = New DataColumn("W6EccComF24", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcW6EccComF24)
            dcW6IAccDov = New DataColumn("W6IAccDov", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcW6IAccDov)
            dcW6IAccVerF24 = New DataColumn("W6IAccVerF24", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcW6IAccVerF24)
            dcW6IIAccDov = New DataColumn("W6IIAccDov", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcW6IIAccDov)
            dcW6IIAccVerF24 = New DataColumn("W6IIAccVerF24", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcW6IIAccVerF24)
            dcW7EccDicPre = New DataColumn("W7EccDicPre", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcW7EccDicPre)
            dcW7EccComF24 = New DataColumn("W7EccComF24", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcW7EccComF24)
            ' Each W group has six columns, so the counterpart of a column in the next group is
            ' six places on: W6IAccDov at 57, W7IAccDov at 63 and W8IAccDov at 69.
            dcW7IAccDov = New DataColumn("W7IAccDov", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcW7IAccDov)
            dcW7IAccVerF24 = New DataColumn("W7IAccVerF24", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcW7IAccVerF24)
            dcW7IIAccDov = New DataColumn("W7IIAccDov", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcW7IIAccDov)
            dcW7IIAccVerF24 = New DataColumn("W7IIAccVerF24", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcW7IIAccVerF24)
            dcW8EccDicPre = New DataColumn("W8EccDicPre", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcW8EccDicPre)
            dcW8EccComF24 = New DataColumn("W8EccComF24", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcW8EccComF24)
            dcW8IAccDov = New DataColumn("W8IAccDov", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcW8IAccDov)
            dcW8IAccVerF24 = New DataColumn("W8IAccVerF24", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcW8IAccVerF24)
            dcW8IIAccDov = New DataColumn("W8IIAccDov", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcW8IIAccDov)
            dcW8IIAccVerF24 = New DataColumn("W8IIAccVerF24", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcW8IIAccVerF24)
            dcX58EccDicPre = New DataColumn("X58EccDicPre", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' The X58 group breaks the six-column shape, with just two Int64 columns at 73 and 74.
            Columns.Add(dcX58EccDicPre)
            dcX58CreImpF24 = New DataColumn("X58CreImpF24", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcX58CreImpF24)
            dcLibProf_CrePrecRR = New DataColumn("LibProf_CrePrecRR", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' LibProf_ at 75 to 80 and LavAut_ at 81 to 86 each hold two Int64 columns, followed
            ' by the four Decimal names in the order used at ordinals 10 to 13.
            Columns.Add(dcLibProf_CrePrecRR)
            dcLibProf_CrePrecF24 = New DataColumn("LibProf_CrePrecF24", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcLibProf_CrePrecF24)
            dcLibProf_IAcc = New DataColumn("LibProf_IAcc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcLibProf_IAcc)
            dcLibProf_IIAcc = New DataColumn("LibProf_IIAcc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcLibProf_IIAcc)
            dcLibProf_IAccF24 = New DataColumn("LibProf_IAccF24", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcLibProf_IAccF24)
            dcLibProf_IIAccF24 = New DataColumn("LibProf_IIAccF24", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcLibProf_IIAccF24)
            dcLavAut_CrePrecRR = New DataColumn("LavAut_CrePrecRR", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcLavAut_CrePrecRR)
            dcLavAut_CrePrecF24 = New DataColumn("LavAut_CrePrecF24", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcLavAut_CrePrecF24)
            ' LavAut_ mirrors LibProf_ six places on, so LibProf_IAcc at 77 pairs with LavAut_IAcc
            ' at 83.
            dcLavAut_IAcc = New DataColumn("LavAut_IAcc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcLavAut_IAcc)
            dcLavAut_IIAcc = New DataColumn("LavAut_IIAcc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcLavAut_IIAcc)
            dcLavAut_IAccF24 = New DataColumn("LavAut_IAccF24", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcLavAut_IAccF24)
            dcLavAut_IIAccF24 = New DataColumn("LavAut_IIAccF24", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcLavAut_IIAccF24)
            dcContrIVSMin = New DataColumn("ContrIVSMin", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' ContrIVSMin, ContrIVSEcc and Contr10, at 87 to 89, are Decimal columns outside any
            ' six-column group.
            Columns.Add(dcContrIVSMin)
            dcContrIVSEcc = New DataColumn("ContrIVSEcc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcContrIVSEcc)
            dcContr10 = New DataColumn("Contr10", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcContr10)
            dcRivalsa = New DataColumn("Rivalsa", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcRivalsa)
            dcRiportoUti_RMRP = New DataColumn("RiportoUti_RMRP", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcRiportoUti_RMRP)
            dcCreIvsUti = New DataColumn("CreIvsUti", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' CreIvsUti at 92 is Int64 and sits between the Int16 columns at 91 and 93, while
            ' CreIvsF24 at 94 is Decimal. Ordinals 91 to 94 therefore return three different
            ' types.
            Columns.Add(dcCreIvsUti)
            dcRiporto_RMRP = New DataColumn("Riporto_RMRP", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcRiporto_RMRP)
            dcCreIvsF24 = New DataColumn("CreIvsF24", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCreIvsF24)
            dcSalIRAPRavv = New DataColumn("SalIRAPRavv", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcSalIRAPRavv)
            dcAccVerRavv = New DataColumn("AccVerRavv", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcAccVerRavv)
            dcOpzDedIRAP = New DataColumn("OpzDedIRAP", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' OpzDedIRAP at 97 is Int16 and follows two Int64 columns at 95 and 96.
            Columns.Add(dcOpzDedIRAP)
            dcCR7Res = New DataColumn("CR7Res", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' From CR7Res at 98 to CR31CompensazCod18 at 136, all 39 columns are Int64 with no
            ' Decimal among them, so this range holds whole numbers only.
            Columns.Add(dcCR7Res)
            dcCR7DiCui = New DataColumn("CR7DiCui", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCR7DiCui)
            dcCR9Res = New DataColumn("CR9Res", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCR9Res)
            dcCR9DiCui = New DataColumn("CR9DiCui", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCR9DiCui)
            dcCR10ResPrecDich = New DataColumn("CR10ResPrecDich", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCR10ResPrecDich)
            dcCR12ResPrec = New DataColumn("CR12ResPrec", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCR12ResPrec)
            dcCR12DiCuiF24 = New DataColumn("CR12DiCuiF24", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCR12DiCuiF24)
            dcCR13ResPrec = New DataColumn("CR13ResPrec", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCR13ResPrec)
            dcCR13DiCuiF24 = New DataColumn("CR13DiCuiF24", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCR13DiCuiF24)
            dcCR14Residuo = New DataColumn("CR14Residuo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' CR14 adds three columns, at 107 to 109, while every other CR group before CR31 adds
            ' one or two.
            Columns.Add(dcCR14Residuo)
            dcCR14IIRata = New DataColumn("CR14IIRata", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCR14IIRata)
            dcCR14RataCredito = New DataColumn("CR14RataCredito", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCR14RataCredito)
            dcCR15Residuo = New DataColumn("CR15Residuo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCR15Residuo)
            dcCR16DiCui = New DataColumn("CR16DiCui", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCR16DiCui)
            dcCR17Credito = New DataColumn("CR17Credito", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCR17Credito)
            dcCR17DiCui = New DataColumn("CR17DiCui", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCR17DiCui)
            dcCR30Prec = New DataColumn("CR30Prec", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCR30Prec)
            dcCR30DiCui = New DataColumn("CR30DiCui", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCR30DiCui)
            dcCR31Prec = New DataColumn("CR31Prec", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCR31Prec)
            dcCR31DiCui = New DataColumn("CR31DiCui", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCR31DiCui)
            dcCR31DiCuiCod10 = New DataColumn("CR31DiCuiCod10", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' The CR31 columns run from 116 to 136, making up twenty-one of the 39 columns in this
            ' Int64 run.
            Columns.Add(dcCR31DiCuiCod10)
            dcCR31AllSoc = New DataColumn("CR31AllSoc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCR31AllSoc)
            dcCR31DiCuiCod14 = New DataColumn("CR31DiCuiCod14", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCR31DiCuiCod14)
            dcCR31Sanificazione = New DataColumn("CR31Sanificazione", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCR31Sanificazione)
            dcCR31Depuratori = New DataColumn("CR31Depuratori", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCR31Depuratori)
            dcCR31BonificaRes = New DataColumn("CR31BonificaRes", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCR31BonificaRes)
            dcCR31AttFisAdat = New DataColumn("CR31AttFisAdat", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCR31AttFisAdat)
            dcCR31SisAcc = New DataColumn("CR31SisAcc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCR31SisAcc)
            dcCR31AcademyRes = New DataColumn("CR31AcademyRes", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCR31AcademyRes)
            dcCR31AcademyAltaRes = New DataColumn("CR31AcademyAltaRes", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCR31AcademyAltaRes)
            dcCR31BonificaRata = New DataColumn("CR31BonificaRata", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCR31BonificaRata)
            dcCR31AcademyRata = New DataColumn("CR31AcademyRata", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCR31AcademyRata)
            dcCR31AcademyAltaRata = New DataColumn("CR31AcademyAltaRata", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCR31AcademyAltaRata)
            dcCR31CrImpNeg = New DataColumn("CR31CrImpNeg", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCR31CrImpNeg)
            dcCR31CrImpNegDiCui = New DataColumn("CR31CrImpNegDiCui", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCR31CrImpNegDiCui)
            dcCR31CredImpConcil = New DataColumn("CR31CredImpConcil", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCR31CredImpConcil)
            dcCR31CompenzazCod16 = New DataColumn("CR31CompenzazCod16", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCR31CompenzazCod16)
            dcCR31CredImpContUni = New DataColumn("CR31CredImpContUni", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCR31CredImpContUni)
            dcCR31CompensazCod18 = New DataColumn("CR31CompensazCod18", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCR31CompensazCod18)
            dcEccPrecRT = New DataColumn("EccPrecRT", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' EccPrecRT, EccPrecVART and CompF24RT, at 137 to 139, are three more Int64 columns
            ' after the CR run.
            Columns.Add(dcEccPrecRT)
            dcEccPrecVART = New DataColumn("EccPrecVART", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcEccPrecVART)
            dcCompF24RT = New DataColumn("CompF24RT", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCompF24RT)
            dcTipoCalcolo = New DataColumn("TipoCalcolo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' TipoCalcolo and Calc_RavvAcc, at 140 and 141, are Int16 with the same range as
            ' Calcolo at 6.
            Columns.Add(dcTipoCalcolo)
            dcCalc_RavvAcc = New DataColumn("Calc_RavvAcc", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCalc_RavvAcc)
            dcIAccIrpef_Dov = New DataColumn("IAccIrpef_Dov", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcIAccIrpef_Dov)
            dcIIAccIrpef_Dov = New DataColumn("IIAccIrpef_Dov", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcIIAccIrpef_Dov)
            dcIAccIrpef_Prec = New DataColumn("IAccIrpef_Prec", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcIAccIrpef_Prec)
            dcIIAccIrpef_Prec = New DataColumn("IIAccIrpef_Prec", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcIIAccIrpef_Prec)
            dcIAccIrpef_Ric = New DataColumn("IAccIrpef_Ric", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcIAccIrpef_Ric)
            dcIIAccIrpef_Ric = New DataColumn("IIAccIrpef_Ric", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcIIAccIrpef_Ric)
            dcR_IAccIrpef_Prec = New DataColumn("R_IAccIrpef_Prec", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR_IAccIrpef_Prec)
            dcR_IIAccIrpef_Prec = New DataColumn("R_IIAccIrpef_Prec", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR_IIAccIrpef_Prec)
            dcLM63_PFAnnoPrec = New DataColumn("LM63_PFAnnoPrec", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' LM63_PFAnnoPrec and LM34_PFAnnoPrec, at 150 and 151, are Int64.
            Columns.Add(dcLM63_PFAnnoPrec)
            dcLM34_PFAnnoPrec = New DataColumn("LM34_PFAnnoPrec", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcLM34_PFAnnoPrec)
            dcApplicaTass_PFPrec = New DataColumn("ApplicaTass_PFPrec", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' ApplicaTass_PFPrec at 152 is the last of the eight Int16 columns.
            Columns.Add(dcApplicaTass_PFPrec)
            dcN38MaggAccCPB_Dov = New DataColumn("N38MaggAccCPB_Dov", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' The four MaggAccCPB columns at 153 to 156 are the last Decimal columns and close the
            ' data columns before the three Sys_ columns.
            Columns.Add(dcN38MaggAccCPB_Dov)
            dcN38MaggAccCPB_Ver = New DataColumn("N38MaggAccCPB_Ver", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN38MaggAccCPB_Ver)
            dcLM45MaggAccCPB_Dov = New DataColumn("LM45MaggAccCPB_Dov", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcLM45MaggAccCPB_Dov)
            dcLM45MaggAccCPB_Ver = New DataColumn("LM45MaggAccCPB_Ver", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcLM45MaggAccCPB_Ver)
            ' Sys_NumArc is the third column of the enforced key, although the "PK" extended
            ' property appears only on ChiavePadre and ChiaveCustom. It holds at most three
            ' characters and can never be DBNull once the primary key is set.
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            ' Added after 157 other columns, Sys_NumArc sits at ordinal 157, so inserting a column
            ' anywhere above moves it. Its place in the key comes from the column list in the
            ' constraint, not from its position.
            Columns.Add(dcSys_NumArc)
            ' Sys_Identity numbers rows 1, 2, 3 and so on within each table instance, independent
            ' of the key columns. It is outside the unique key, so it never prevents two rows with
            ' the same key triple. It only tells apart rows that already passed the key check.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' AutoIncrement fills this column when the row is created, so AllowDBNull False is
            ' satisfied without callers assigning a value.
            dcSys_Identity.AllowDBNull = False
            ' AutoIncrement gives out a number when a row is created, not when it is added, so a
            ' row that is created and then dropped still uses one. For example, creating three
            ' rows and adding only the third gives that row Sys_Identity 3.
            dcSys_Identity.AutoIncrement = True
            ' Without this line the seed would stay at its default of 0, and the first row created
            ' would get 0 rather than 1.
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            ' Sys_Identity takes ordinal 158, between the key column Sys_NumArc and Sys_NumDic.
            Columns.Add(dcSys_Identity)
            ' Sys_NumDic has AllowDBNull False but no DefaultValue, so every row needs a value
            ' assigned before it is added to the table. Otherwise adding the row throws a
            ' NoNullAllowedException while constraints are enforced. It is not part of the unique
            ' key, so several rows may share one value.
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_NumDic.AllowDBNull = False
            ' Sys_NumDic is added last, at ordinal 159, so the table has 160 columns. Int32 here
            ' is the same type as the Integer used for Sys_NumDic in ds740_027, so code reading
            ' either table gets the same type.
            Columns.Add(dcSys_NumDic)
            ' Passing True as isPrimaryKey makes ChiavePadre, ChiaveCustom and Sys_NumArc the
            ' table's PrimaryKey. ADO.NET then also sets AllowDBNull False on those three columns.
            ' While constraints are enforced, a row repeating an existing triple raises a
            ' ConstraintException. For example, after "A001"/"X01"/"001", a second
            ' "A001"/"X01"/"001" is refused, but "A001"/"X01"/"002" is accepted.
            Constraints.Add(New UniqueConstraint("Uqc740_030", New DataColumn() {dcChiavePadre, dcChiaveCustom, dcSys_NumArc}, True))

        End Sub

    End Class

End Class
