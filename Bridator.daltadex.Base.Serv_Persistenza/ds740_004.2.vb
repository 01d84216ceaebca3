Option Strict Off
Option Explicit On

Imports System
Imports System.Data


Partial Public Class ds740_004
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase


    Partial Public Class _740_004DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Builds the whole schema: all columns in a fixed order, then the unique constraint over
        ''' the key. Column names must be unique, because Columns.Add raises DuplicateNameException
        ''' for a repeat. Only string columns get a MaxLength; numeric columns rely on their type's
        ''' range.
        ''' </summary>
        Private Sub InitClass()
            ' The order of Columns.Add calls sets each column's Ordinal. Inserting, moving or
            ' removing a column shifts the position of every later column in ItemArray and in any
            ' access by index. Every column passes Nothing as its expression, so each value is
            ' stored exactly as set and never computed. MappingType.Element makes WriteXml write
            ' each value as a child element of the row.
            Me.dcFLAG = New System.Data.DataColumn("FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
            ' Assigning a string longer than MaxLength raises an ArgumentException instead of
            ' truncating the value. This holds for every string column in the table. Shorter
            ' strings, down to one character, are accepted.
            Me.dcFLAG.MaxLength = 1
            ' Once added, dcFLAG belongs to this table, and adding the same DataColumn object to a
            ' second table raises an ArgumentException. Another table needs its own column
            ' objects. FLAG gets ordinal 0 when the table starts with no columns. With the default
            ' CaseSensitive of False, Select("FLAG = 's'") also matches a stored "S".
            Me.Columns.Add(dcFLAG)

            ' DatVar, OraVar and DatCessAtt are plain strings of up to 6, 4 and 8 characters. The
            ' table checks neither their format nor their content, only their length.
            Me.dcDatVar = New System.Data.DataColumn("DatVar", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVar.MaxLength = 6
            ' DatVar is text, so sorting or comparing on it orders characters, not numbers: "9"
            ' sorts after "10". Values written at one fixed width with leading zeros do sort in
            ' numeric order.
            Me.Columns.Add(dcDatVar)

            Me.dcOraVar = New System.Data.DataColumn("OraVar", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            ' With a table that starts empty, DatVar is at ordinal 1 and OraVar at 2. Code that
            ' reads ItemArray(1) and ItemArray(2) gets these two strings in that order, and moving
            ' either Add changes what those indexes return.
            Me.Columns.Add(dcOraVar)

            Me.dcFlagEdit = New System.Data.DataColumn("FlagEdit", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            ' FlagEdit is a separate one-character string from FLAG, and nothing in the schema
            ' keeps the two in step. In Select filters, string columns such as this one take
            ' quoted literals, as in Select("FlagEdit = 'X'"). Short and Long columns take bare
            ' numbers, as in Select("Calc_G = 2").
            Me.Columns.Add(dcFlagEdit)

            ' ChiavePadre is the first value Rows.Find expects, and it holds at most 4 characters.
            Me.dcChiavePadre = New System.Data.DataColumn("ChiavePadre", GetType(String), Nothing, System.Data.MappingType.Element)
            ' MaxLength is set before Columns.Add, so the four-character limit is already in force
            ' for the first row the table receives.
            Me.dcChiavePadre.MaxLength = 4
            ' The "PK" extended property is metadata only and changes no DataTable behaviour by
            ' itself. Uniqueness is enforced by Uqc740_004 at the end of this method, and that
            ' constraint also covers Sys_NumArc, which carries no "PK" property. A column list
            ' built from this property therefore holds three columns, while the constraint checks
            ' four.
            Me.dcChiavePadre.ExtendedProperties.Add("PK", True)
            ' ChiavePadre lands at ordinal 4 when the table starts empty, and ChiaveCustom and
            ' ChiaveMov follow at 5 and 6. Sys_NumArc, the fourth key column, is added near the
            ' end at ordinal 371, so the key columns are not contiguous in ItemArray.
            Me.Columns.Add(dcChiavePadre)

            ' ChiaveCustom is the second key value, at most 3 characters.
            Me.dcChiaveCustom = New System.Data.DataColumn("ChiaveCustom", GetType(String), Nothing, System.Data.MappingType.Element)
            ' The MaxLength values on the three key strings (4, 3 and 4), plus the 3 on
            ' Sys_NumArc, cap a full key at 14 characters in total.
            Me.dcChiaveCustom.MaxLength = 3
            ' Code that reads ExtendedProperties("PK") finds True on this column and Nothing on
            ' columns without the entry, such as FLAG. WriteXmlSchema writes extended properties
            ' into the schema as msprop attributes, so the marker survives a schema round trip.
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiaveCustom)

            ' ChiaveMov is the third key value, at most 4 characters.
            Me.dcChiaveMov = New System.Data.DataColumn("ChiaveMov", GetType(String), Nothing, System.Data.MappingType.Element)
            ' ChiaveMov has the same four-character limit as ChiavePadre, but each column checks
            ' its own values independently.
            Me.dcChiaveMov.MaxLength = 4
            Me.dcChiaveMov.ExtendedProperties.Add("PK", True)
            ' After this Add, the three columns marked "PK" are in place. The unique constraint
            ' over them and Sys_NumArc is added only at the very end of InitClass.
            Me.Columns.Add(dcChiaveMov)

            ' Short columns hold -32,768 to 32,767. A value such as 40000 is rejected on
            ' assignment rather than wrapped.
            Me.dcProvenienza = New System.Data.DataColumn("Provenienza", GetType(Short), Nothing, System.Data.MappingType.Element)
            ' Provenienza is the first Short column. A string such as "7" is converted to 7 on
            ' assignment, while "x" fails conversion with an ArgumentException and the cell keeps
            ' its previous value.
            Me.Columns.Add(dcProvenienza)

            Me.dcUnicoStp = New System.Data.DataColumn("UnicoStp", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcUnicoStp.MaxLength = 1
            ' UnicoStp, at ordinal 8 when the table starts empty, is a one-character string placed
            ' between the Short columns Provenienza and Calc_G. Reading consecutive ordinals
            ' therefore switches types from one column to the next.
            Me.Columns.Add(dcUnicoStp)

            Me.dcCalc_G = New System.Data.DataColumn("Calc_G", GetType(Short), Nothing, System.Data.MappingType.Element)
            ' Calc_G is a Short and, like every numeric column here, has no default value. A new
            ' row holds DBNull in it until something writes a number.
            Me.Columns.Add(dcCalc_G)

            Me.dcCodifOld = New System.Data.DataColumn("CodifOld", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCodifOld.MaxLength = 5
            ' CodifOld takes up to five characters, the only five-character limit in this table.
            Me.Columns.Add(dcCodifOld)

            Me.dcCausaEsclPar = New System.Data.DataColumn("CausaEsclPar", GetType(Short), Nothing, System.Data.MappingType.Element)
            ' CausaEsclPar is a Short, so a code written as text must be numeric: "12" is stored
            ' as 12, and "A" is rejected.
            Me.Columns.Add(dcCausaEsclPar)

            Me.dcDatCessAtt = New System.Data.DataColumn("DatCessAtt", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcDatCessAtt.MaxLength = 8
            ' DatCessAtt allows eight characters, two more than DatVar. The table keeps no rule
            ' linking their contents.
            Me.Columns.Add(dcDatCessAtt)

            ' BarArt, SocAgricola, Att1094, AzCong and ImpFam are five consecutive one-character
            ' strings, at ordinals 13 to 17 when the table starts empty. Each accepts a single
            ' character or DBNull.
            Me.dcBarArt = New System.Data.DataColumn("BarArt", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcBarArt.MaxLength = 1
            Me.Columns.Add(dcBarArt)

            Me.dcSocAgricola = New System.Data.DataColumn("SocAgricola", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcSocAgricola.MaxLength = 1
            Me.Columns.Add(dcSocAgricola)

            Me.dcAtt1094 = New System.Data.DataColumn("Att1094", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcAtt1094.MaxLength = 1
            Me.Columns.Add(dcAtt1094)

            Me.dcAzCong = New System.Data.DataColumn("AzCong", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcAzCong.MaxLength = 1
            Me.Columns.Add(dcAzCong)

            Me.dcImpFam = New System.Data.DataColumn("ImpFam", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcImpFam.MaxLength = 1
            ' ImpFam, a one-character string, is independent of NumModImpFam, a Short column added
            ' much later at ordinal 175. The schema does not relate them.
            Me.Columns.Add(dcImpFam)

            ' QuotaImpresa is Decimal, so fractional values are kept here, unlike the Long amount
            ' columns that follow.
            Me.dcQuotaImpresa = New System.Data.DataColumn("QuotaImpresa", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            ' Compute("Sum(QuotaImpresa)", "") over this column yields a Decimal, so fractions
            ' such as 0.25 stay in the total. The same aggregate over a Long column works on whole
            ' numbers only.
            Me.Columns.Add(dcQuotaImpresa)

            Me.dcRegContrSucc = New System.Data.DataColumn("RegContrSucc", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRegContrSucc.MaxLength = 1
            ' RegContrSucc, like RegForfSucc added much later at ordinal 206, is a one-character
            ' string. The two are stored independently.
            Me.Columns.Add(dcRegContrSucc)

            Me.dcNoDetrArt13c5 = New System.Data.DataColumn("NoDetrArt13c5", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcNoDetrArt13c5.MaxLength = 1
            ' NoDetrArt13c5, at ordinal 20, closes the run of short strings and Decimal values
            ' before the Long amounts that start at RicArt85_c1.
            Me.Columns.Add(dcNoDetrArt13c5)

            ' Long amount columns such as this one keep whole numbers only, so a value with a
            ' fractional part cannot be stored as is. DBNull is allowed and differs from zero. A
            ' direct cast of a null cell fails, and Compute skips nulls when it sums.
            Me.dcRicArt85_c1 = New System.Data.DataColumn("RicArt85_c1", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' A Double or Decimal written here is converted with round-half-to-even and raises no
            ' error: 12.5 becomes 12, 13.5 becomes 14, and 12.7 becomes 13.
            Me.Columns.Add(dcRicArt85_c1)

            Me.dcRicArt85_DedForf = New System.Data.DataColumn("RicArt85_DedForf", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' RicArt85_DedForf sits at ordinal 22, between RicArt85_c1 and the Short
            ' RicArt85_FlagDed.
            Me.Columns.Add(dcRicArt85_DedForf)

            ' RicArt85_FlagDed is a Short, not a one-character string like FLAG or UnicoStp, so
            ' assigning a letter here fails conversion. Flag columns in this table mix both types,
            ' so check the column type before writing.
            Me.dcRicArt85_FlagDed = New System.Data.DataColumn("RicArt85_FlagDed", GetType(Short), Nothing, System.Data.MappingType.Element)
            ' Ordinals 21 to 26 hold the RicArt85 columns, all Long except RicArt85_FlagDed at 23.
            ' A loop doing DirectCast(row(i), Long) over that range raises InvalidCastException at
            ' 23, while CLng converts the boxed Short without complaint.
            Me.Columns.Add(dcRicArt85_FlagDed)

            Me.dcRicArt85_Agrit = New System.Data.DataColumn("RicArt85_Agrit", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRicArt85_Agrit)

            Me.dcRicArt85_c1094 = New System.Data.DataColumn("RicArt85_c1094", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRicArt85_c1094)

            Me.dcRicArt85_c2 = New System.Data.DataColumn("RicArt85_c2", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' RicArt85_c2 closes the RicArt85 group. The c1 and c2 columns are not adjacent,
            ' because DedForf, FlagDed, Agrit and c1094 sit between them.
            Me.Columns.Add(dcRicArt85_c2)

            Me.dcAltriRicavi = New System.Data.DataColumn("AltriRicavi", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' AltriRicavi, AdegParStudi, RicAltro and RicNoAnnotati are plain Long amounts at
            ' ordinals 27 to 30. None is computed from the others.
            Me.Columns.Add(dcAltriRicavi)

            Me.dcAdegParStudi = New System.Data.DataColumn("AdegParStudi", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAdegParStudi)

            Me.dcRicAltro = New System.Data.DataColumn("RicAltro", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRicAltro)

            Me.dcRicNoAnnotati = New System.Data.DataColumn("RicNoAnnotati", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRicNoAnnotati)

            Me.dcPlusvAut_daAltA_c1 = New System.Data.DataColumn("PlusvAut_daAltA_c1", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' PlusvAut_daAltA_c1 and _c2 are adjacent, but the PlusvNoRateizz pair is split: _c1
            ' is at ordinal 33, PlusvRamoAz_c1 at 34 and _c2 at 35. Code that assumes each _c2
            ' directly follows its _c1 by ordinal gets PlusvRamoAz_c1 instead.
            Me.Columns.Add(dcPlusvAut_daAltA_c1)

            Me.dcPlusvAut_daAltA_c2 = New System.Data.DataColumn("PlusvAut_daAltA_c2", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPlusvAut_daAltA_c2)

            Me.dcPlusvNoRateizz_c1 = New System.Data.DataColumn("PlusvNoRateizz_c1", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPlusvNoRateizz_c1)

            Me.dcPlusvRamoAz_c1 = New System.Data.DataColumn("PlusvRamoAz_c1", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' PlusvRamoAz_c1 has no _c2 partner anywhere in the table, so
            ' Columns("PlusvRamoAz_c2") returns Nothing.
            Me.Columns.Add(dcPlusvRamoAz_c1)

            Me.dcPlusvNoRateizz_c2 = New System.Data.DataColumn("PlusvNoRateizz_c2", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPlusvNoRateizz_c2)

            Me.dcPlusvAut_c1 = New System.Data.DataColumn("PlusvAut_c1", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPlusvAut_c1)

            Me.dcPlusvAut_c2 = New System.Data.DataColumn("PlusvAut_c2", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' PlusvAut_c1 and PlusvAut_c2 are separate from the PlusvAut_daAltA pair above. Four
            ' Long columns carry the PlusvAut prefix, and a prefix match picks up all of them.
            Me.Columns.Add(dcPlusvAut_c2)

            Me.dcContrAut_daAltA = New System.Data.DataColumn("ContrAut_daAltA", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcContrAut_daAltA)

            Me.dcContrNoRateizz = New System.Data.DataColumn("ContrNoRateizz", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcContrNoRateizz)

            Me.dcContrAut = New System.Data.DataColumn("ContrAut", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' ContrAut_daAltA, ContrNoRateizz and ContrAut share parts of the Plusv naming but
            ' have no _c1/_c2 split.
            Me.Columns.Add(dcContrAut)

            Me.dcTerreni = New System.Data.DataColumn("Terreni", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' Long accepts any whole number from -9,223,372,036,854,775,808 to
            ' 9,223,372,036,854,775,807, so the amount columns never meet the Short limits that
            ' apply to the count and flag columns.
            Me.Columns.Add(dcTerreni)

            Me.dcFabbricati = New System.Data.DataColumn("Fabbricati", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcFabbricati)

            Me.dcCompPosDivAltriPF = New System.Data.DataColumn("CompPosDivAltriPF", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCompPosDivAltriPF)

            Me.dcCompPosDivAltAPF = New System.Data.DataColumn("CompPosDivAltAPF", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' CompPosDivAltAPF is followed at ordinal 45 by TotCompPosPF. The similarly named
            ' CompNegDivAltriPF and CompNegDivAltAPF come much later, at 157 and 158.
            Me.Columns.Add(dcCompPosDivAltAPF)

            ' TotCompPosPF, like the other columns named Tot..., has no expression. The table
            ' never recomputes it from the columns above. Whatever writes the parts must also
            ' write the total, or the two drift apart.
            Me.dcTotCompPosPF = New System.Data.DataColumn("TotCompPosPF", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotCompPosPF)

            Me.dcTotAltriCompPos = New System.Data.DataColumn("TotAltriCompPos", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' TotAltriCompPos at ordinal 46 is written independently of the amounts before it. A
            ' row can hold a value here while every one of those amounts is DBNull.
            Me.Columns.Add(dcTotAltriCompPos)

            Me.dcReddArt32 = New System.Data.DataColumn("ReddArt32", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' ReddArt32 sits between the two totals at ordinal 47, so TotCompPos at 48 is not
            ' adjacent to TotAltriCompPos at 46.
            Me.Columns.Add(dcReddArt32)

            ' TotCompPos is a stored value as well. Nothing in the schema links it to
            ' TotCompPosPF, TotAltriCompPos or ReddArt32.
            Me.dcTotCompPos = New System.Data.DataColumn("TotCompPos", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotCompPos)

            Me.dcEsistInizialiArt92 = New System.Data.DataColumn("EsistInizialiArt92", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcEsistInizialiArt92)

            Me.dcEsistInizialiArt93 = New System.Data.DataColumn("EsistInizialiArt93", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcEsistInizialiArt93)

            Me.dcEsistInizialiArt94 = New System.Data.DataColumn("EsistInizialiArt94", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' EsistInizialiArt92 to Art94 fill ordinals 49 to 51, with the stored TotEsistIniziali
            ' at 52. Nothing rejects a total of 0 beside parts of 10, 20 and 30.
            Me.Columns.Add(dcEsistInizialiArt94)

            Me.dcTotEsistIniziali = New System.Data.DataColumn("TotEsistIniziali", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotEsistIniziali)

            Me.dcCostiMatPrime = New System.Data.DataColumn("CostiMatPrime", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCostiMatPrime)

            Me.dcAltreSpeseLavDip = New System.Data.DataColumn("AltreSpeseLavDip", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' AltreSpeseLavDip, TotSpeseLavDip at ordinal 59 and G15SpeLavDip at 60 share part of
            ' a name, but as far as the schema goes they are three unrelated stored Long values.
            Me.Columns.Add(dcAltreSpeseLavDip)

            ' NumGGIta and NumGGEst are Short, so any value above 32,767 is rejected.
            Me.dcNumGGIta = New System.Data.DataColumn("NumGGIta", GetType(Short), Nothing, System.Data.MappingType.Element)
            ' A count such as 365 fits easily. Negative values down to -32,768 are accepted too,
            ' because the column sets no lower bound of zero.
            Me.Columns.Add(dcNumGGIta)

            Me.dcNumGGEst = New System.Data.DataColumn("NumGGEst", GetType(Short), Nothing, System.Data.MappingType.Element)
            ' NumGGEst is separate from NumGGIta. The table does not check their sum against any
            ' limit, and each is bounded only by the Short range.
            Me.Columns.Add(dcNumGGEst)

            Me.dcSpeTrasCorr = New System.Data.DataColumn("SpeTrasCorr", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' SpeTrasCorr, DedComplessiva and TotSpeseLavDip are Long amounts at ordinals 57 to
            ' 59. WriteXml leaves out cells that hold DBNull, so a row with these unset produces
            ' no elements for them.
            Me.Columns.Add(dcSpeTrasCorr)

            Me.dcDedComplessiva = New System.Data.DataColumn("DedComplessiva", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcDedComplessiva)

            Me.dcTotSpeseLavDip = New System.Data.DataColumn("TotSpeseLavDip", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotSpeseLavDip)

            Me.dcG15SpeLavDip = New System.Data.DataColumn("G15SpeLavDip", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' The four G15 columns, ordinals 60 to 63, are Long amounts. G15DiCuiProf and
            ' G15DiCuiTerzi are not checked against G15SpeLavDip, so a part larger than the whole
            ' is stored as given.
            Me.Columns.Add(dcG15SpeLavDip)

            Me.dcG15DiCuiProf = New System.Data.DataColumn("G15DiCuiProf", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcG15DiCuiProf)

            Me.dcG15DiCuiTerzi = New System.Data.DataColumn("G15DiCuiTerzi", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcG15DiCuiTerzi)

            Me.dcG15CoCoCo = New System.Data.DataColumn("G15CoCoCo", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcG15CoCoCo)

            Me.dcUtiliAssociati = New System.Data.DataColumn("UtiliAssociati", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcUtiliAssociati)

            Me.dcQuoteAmmortamento = New System.Data.DataColumn("QuoteAmmortamento", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcQuoteAmmortamento)

            Me.dcBeniNoSupEuro516 = New System.Data.DataColumn("BeniNoSupEuro516", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' BeniNoSupEuro516 is a Long amount. The digits are part of the name only, and the
            ' column enforces no limit beyond the Long range.
            Me.Columns.Add(dcBeniNoSupEuro516)

            Me.dcCanoniLocFinanziaria = New System.Data.DataColumn("CanoniLocFinanziaria", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCanoniLocFinanziaria)

            Me.dcAltriCompNegDivSucc = New System.Data.DataColumn("AltriCompNegDivSucc", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' AltriCompNegDivSucc at ordinal 68 has a similarly named AltriCompPosDivSucc far away
            ' at ordinal 300, after the VarDim block.
            Me.Columns.Add(dcAltriCompNegDivSucc)

            ' The four SpesePiuEs_ columns are Decimal, while SpesePiuEs below is Long. A
            ' fractional value copied from these columns into SpesePiuEs cannot keep its fraction.
            Me.dcSpesePiuEs_C = New System.Data.DataColumn("SpesePiuEs_C", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            ' Copying SpesePiuEs_C = 2.5 into SpesePiuEs stores 2, and 3.5 stores 4, because the
            ' Long column rounds half to even. No exception marks the lost fraction.
            Me.Columns.Add(dcSpesePiuEs_C)

            Me.dcSpesePiuEs_D = New System.Data.DataColumn("SpesePiuEs_D", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSpesePiuEs_D)

            Me.dcSpesePiuEs_E = New System.Data.DataColumn("SpesePiuEs_E", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            ' The four Decimal columns take the suffixes C, D, E and G. There is no SpesePiuEs_F,
            ' so Columns("SpesePiuEs_F") returns Nothing, and a loop over letters C to G has to
            ' skip F.
            Me.Columns.Add(dcSpesePiuEs_E)

            Me.dcSpesePiuEs_G = New System.Data.DataColumn("SpesePiuEs_G", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSpesePiuEs_G)

            Me.dcSpesePiuEs = New System.Data.DataColumn("SpesePiuEs", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' SpesePiuEs at ordinal 73 directly follows its four Decimal namesakes at 69 to 72.
            Me.Columns.Add(dcSpesePiuEs)

            ' NumGGComAut and NumGGItaAut share the Short range of -32,768 to 32,767.
            Me.dcNumGGComAut = New System.Data.DataColumn("NumGGComAut", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcNumGGComAut)

            Me.dcNumGGItaAut = New System.Data.DataColumn("NumGGItaAut", GetType(Short), Nothing, System.Data.MappingType.Element)
            ' NumGGItaAut matches NumGGIta at ordinal 55 by name only. It is stored separately at
            ' 75 and can differ freely.
            Me.Columns.Add(dcNumGGItaAut)

            Me.dcDedForfAut = New System.Data.DataColumn("DedForfAut", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcDedForfAut)

            Me.dcNumAutoMoto = New System.Data.DataColumn("NumAutoMoto", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcNumAutoMoto)

            ' DedAutoMoto is Decimal, while NumAutoMoto above is Short and DedForfAut is Long.
            ' Moving values between these three columns crosses types.
            Me.dcDedAutoMoto = New System.Data.DataColumn("DedAutoMoto", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcDedAutoMoto)

            ' UlterioreDed is a Long amount. Its companion FlagUlterioreDed, added further down,
            ' is a separate Short, and the schema does not tie the two together.
            Me.dcUlterioreDed = New System.Data.DataColumn("UlterioreDed", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcUlterioreDed)

            Me.dcSpBeniUsoProm = New System.Data.DataColumn("SpBeniUsoProm", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' SpBeniUsoProm opens a run of Long amounts at ordinals 80 to 90, ending with
            ' DedAttAgrit just before TotAltriCompNeg.
            Me.Columns.Add(dcSpBeniUsoProm)

            Me.dcSpeRappDed100 = New System.Data.DataColumn("SpeRappDed100", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSpeRappDed100)

            Me.dcSpeDedParziale = New System.Data.DataColumn("SpeDedParziale", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' SpeDedParziale and SpeDedParziale75 are two independent columns. The 75 is part of
            ' the name only, and no value is derived from the first column.
            Me.Columns.Add(dcSpeDedParziale)

            Me.dcSpeDedParziale75 = New System.Data.DataColumn("SpeDedParziale75", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSpeDedParziale75)

            Me.dcRicGestCaratt = New System.Data.DataColumn("RicGestCaratt", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRicGestCaratt)

            Me.dcRapprLimDed = New System.Data.DataColumn("RapprLimDed", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRapprLimDed)

            Me.dcSpeseNewCostDed = New System.Data.DataColumn("SpeseNewCostDed", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSpeseNewCostDed)

            Me.dcSpeAlb = New System.Data.DataColumn("SpeAlb", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSpeAlb)

            Me.dcSpeAlbDed = New System.Data.DataColumn("SpeAlbDed", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' SpeAlb and SpeAlbDed are stored side by side at ordinals 87 and 88. Nothing keeps
            ' SpeAlbDed at or below SpeAlb.
            Me.Columns.Add(dcSpeAlbDed)

            Me.dcSpeRappAltA = New System.Data.DataColumn("SpeRappAltA", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSpeRappAltA)

            Me.dcDedAttAgrit = New System.Data.DataColumn("DedAttAgrit", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcDedAttAgrit)

            Me.dcTotAltriCompNeg = New System.Data.DataColumn("TotAltriCompNeg", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' TotAltriCompNeg at 91 and TotCompNeg at 92 share their naming with TotAltriCompPos
            ' at 46 and TotCompPos at 48, but each of the four is written on its own.
            Me.Columns.Add(dcTotAltriCompNeg)

            Me.dcTotCompNeg = New System.Data.DataColumn("TotCompNeg", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotCompNeg)

            Me.dcBonusCap = New System.Data.DataColumn("BonusCap", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' BonusCap and RetiImprese are Long amounts. RetiImprese is distinct from
            ' RecRetiImprese in the VarAum block at ordinal 317.
            Me.Columns.Add(dcBonusCap)

            Me.dcRetiImprese = New System.Data.DataColumn("RetiImprese", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRetiImprese)

            Me.dcReddDetTOT = New System.Data.DataColumn("ReddDetTOT", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' ReddDetTOT ends in upper-case TOT, like ReddPart_TOT and PerdPart_TOT.
            ' DataColumnCollection lookups fall back to a case-insensitive match when only one
            ' name fits, so Columns("reddDetTot") still finds it.
            Me.Columns.Add(dcReddDetTOT)

            Me.dcDifferenza = New System.Data.DataColumn("Differenza", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' No column in this table limits the sign of a value: Differenza, like every Long
            ' amount, accepts -500 as readily as 500. Any sign handling, such as the bolNegative
            ' switch on the row accessors, happens in code, not in the schema.
            Me.Columns.Add(dcDifferenza)

            Me.dcReddPart_c1 = New System.Data.DataColumn("ReddPart_c1", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' ReddPart_c1 to ReddPart_c3c and ReddPart_TOT occupy ordinals 97 to 103. c3 has the
            ' sub-columns c3a, c3b and c3c, each stored on its own.
            Me.Columns.Add(dcReddPart_c1)

            Me.dcReddPart_c2 = New System.Data.DataColumn("ReddPart_c2", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcReddPart_c2)

            Me.dcReddPart_c3 = New System.Data.DataColumn("ReddPart_c3", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcReddPart_c3)

            Me.dcReddPart_c3a = New System.Data.DataColumn("ReddPart_c3a", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcReddPart_c3a)

            Me.dcReddPart_c3b = New System.Data.DataColumn("ReddPart_c3b", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcReddPart_c3b)

            Me.dcReddPart_c3c = New System.Data.DataColumn("ReddPart_c3c", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcReddPart_c3c)

            Me.dcReddPart_TOT = New System.Data.DataColumn("ReddPart_TOT", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' ReddPart_TOT at 103 is stored like the other totals. A row with c1 = 100, c2 = 50
            ' and ReddPart_TOT = 0 is accepted without complaint.
            Me.Columns.Add(dcReddPart_TOT)

            Me.dcPerdPart_c1 = New System.Data.DataColumn("PerdPart_c1", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' PerdPart_c1, c2, c2a and PerdPart_TOT occupy ordinals 104 to 107. Unlike ReddPart
            ' there is no c3, and c2a is the only sub-column.
            Me.Columns.Add(dcPerdPart_c1)

            Me.dcPerdPart_c2 = New System.Data.DataColumn("PerdPart_c2", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPerdPart_c2)

            Me.dcPerdPart_c2a = New System.Data.DataColumn("PerdPart_c2a", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPerdPart_c2a)

            Me.dcPerdPart_TOT = New System.Data.DataColumn("PerdPart_TOT", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPerdPart_TOT)

            Me.dcPerditeNoComp = New System.Data.DataColumn("PerditeNoComp", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' PerditeNoComp at 108 is distinct from PerdNoCompIll at 110 and from the _Ires
            ' columns ConPerdNoComp_Ires and ImpPerdNoComp_Ires.
            Me.Columns.Add(dcPerditeNoComp)

            Me.dcReddLordo_c2 = New System.Data.DataColumn("ReddLordo_c2", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcReddLordo_c2)

            Me.dcPerdNoCompIll = New System.Data.DataColumn("PerdNoCompIll", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPerdNoCompIll)

            Me.dcErogLib_c1 = New System.Data.DataColumn("ErogLib_c1", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' ErogLib_c1 and ErogLib_c2 at ordinals 111 and 112 are Long. The Short
            ' ErogLib_c2_Flag and the Long ErogLib_c1_Ires are separate columns elsewhere in the
            ' list.
            Me.Columns.Add(dcErogLib_c1)

            Me.dcErogLib_c2 = New System.Data.DataColumn("ErogLib_c2", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcErogLib_c2)

            Me.dcProvEse_c1 = New System.Data.DataColumn("ProvEse_c1", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' ProvEse_c1 has an _Ires twin at ordinal 146, and ProvEse_c2 has none.
            Me.Columns.Add(dcProvEse_c1)

            Me.dcProvEse_c2 = New System.Data.DataColumn("ProvEse_c2", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcProvEse_c2)

            Me.dcPerdTrasfLim = New System.Data.DataColumn("PerdTrasfLim", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' PerdTrasfLim and PerdTrasfPiena have _Ires twins at 147 and 148. The total
            ' PerdTrasf_TOT appears much later, at 196.
            Me.Columns.Add(dcPerdTrasfLim)

            Me.dcPerdTrasfPiena = New System.Data.DataColumn("PerdTrasfPiena", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPerdTrasfPiena)

            Me.dcACE_SP = New System.Data.DataColumn("ACE_SP", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' ACE_SP at 117 and ACE_SP_Ires at 149 are separate Long cells. RendACE at 132 is a
            ' further independent column.
            Me.Columns.Add(dcACE_SP)

            Me.dcReddPerd_EncSpPf = New System.Data.DataColumn("ReddPerd_EncSpPf", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcReddPerd_EncSpPf)

            Me.dcImpSost = New System.Data.DataColumn("ImpSost", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' ImpSost is a Long amount, while CodImpSost, added later at ordinal 179, is a Short.
            ' The schema keeps no tie between them.
            Me.Columns.Add(dcImpSost)

            Me.dcConiugaleCPBc1 = New System.Data.DataColumn("ConiugaleCPBc1", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' ConiugaleCPBc1 to c3 and ConiugalePF occupy ordinals 120 to 123. Only ConiugalePF
            ' has an _Ires twin, at 150.
            Me.Columns.Add(dcConiugaleCPBc1)

            Me.dcConiugaleCPBc2 = New System.Data.DataColumn("ConiugaleCPBc2", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcConiugaleCPBc2)

            Me.dcConiugaleCPBc3 = New System.Data.DataColumn("ConiugaleCPBc3", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcConiugaleCPBc3)

            Me.dcConiugalePF = New System.Data.DataColumn("ConiugalePF", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcConiugalePF)

            Me.dcReddImprPF = New System.Data.DataColumn("ReddImprPF", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' ReddImprPF at 124 has its twin ReddImprPF_Ires at 151, and the two are written
            ' independently.
            Me.Columns.Add(dcReddImprPF)

            Me.dcPerditeComp_c1 = New System.Data.DataColumn("PerditeComp_c1", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' PerditeComp_c1 to c4 fill ordinals 125 to 128: four adjacent Long columns with no
            ' total column of their own.
            Me.Columns.Add(dcPerditeComp_c1)

            Me.dcPerditeComp_c2 = New System.Data.DataColumn("PerditeComp_c2", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPerditeComp_c2)

            Me.dcPerditeComp_c3 = New System.Data.DataColumn("PerditeComp_c3", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPerditeComp_c3)

            Me.dcPerditeComp_c4 = New System.Data.DataColumn("PerditeComp_c4", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPerditeComp_c4)

            Me.dcReddito_ENC_PF = New System.Data.DataColumn("Reddito_ENC_PF", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' Reddito_ENC_PF is spelled with internal underscores, unlike ReddPerd_EncSpPf at 118.
            ' A lookup needs the exact letters, though not the exact case.
            Me.Columns.Add(dcReddito_ENC_PF)

            Me.dcRitNonUtil = New System.Data.DataColumn("RitNonUtil", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRitNonUtil)

            ' RitNonUtil_Flag is a Short stored beside the Long RitNonUtil. Either can be null on
            ' its own, because the schema does not tie them together.
            Me.dcRitNonUtil_Flag = New System.Data.DataColumn("RitNonUtil_Flag", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRitNonUtil_Flag)

            Me.dcRendACE = New System.Data.DataColumn("RendACE", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRendACE)

            Me.dcAV_CreFondC2 = New System.Data.DataColumn("AV_CreFondC2", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' The AV_ columns ending in C2 fill ordinals 133 to 138. AV_ImposteEstereC1 and
            ' AV_ImpEstereC2 share the prefix but sit at 208 and 343.
            Me.Columns.Add(dcAV_CreFondC2)

            Me.dcAV_CreEsteroC2 = New System.Data.DataColumn("AV_CreEsteroC2", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAV_CreEsteroC2)

            Me.dcAV_CreAltriC2 = New System.Data.DataColumn("AV_CreAltriC2", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAV_CreAltriC2)

            Me.dcAV_RitC2 = New System.Data.DataColumn("AV_RitC2", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAV_RitC2)

            Me.dcAV_EccTrasC2 = New System.Data.DataColumn("AV_EccTrasC2", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAV_EccTrasC2)

            Me.dcAV_AccTrasC2 = New System.Data.DataColumn("AV_AccTrasC2", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAV_AccTrasC2)

            Me.dcSituazione = New System.Data.DataColumn("Situazione", GetType(Short), Nothing, System.Data.MappingType.Element)
            ' Situazione is a Short at ordinal 139, the last column before the _Ires block.
            Me.Columns.Add(dcSituazione)

            ' The _Ires columns are stored separately from their namesakes, such as ReddPart_c1
            ' and ReddPart_c1_Ires. Nothing here copies one into the other or checks that they
            ' agree.
            Me.dcReddPart_c1_Ires = New System.Data.DataColumn("ReddPart_c1_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcReddPart_c1_Ires)

            Me.dcReddPart_c2_Ires = New System.Data.DataColumn("ReddPart_c2_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcReddPart_c2_Ires)

            Me.dcPerdPart_c1_Ires = New System.Data.DataColumn("PerdPart_c1_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' The _Ires block runs from ordinal 140 (ReddPart_c1_Ires) to 156 (PerditePrec_Ires):
            ' seventeen adjacent Long columns.
            Me.Columns.Add(dcPerdPart_c1_Ires)

            Me.dcPerdPart_c2_Ires = New System.Data.DataColumn("PerdPart_c2_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPerdPart_c2_Ires)

            Me.dcPerdNoCompIll_Ires = New System.Data.DataColumn("PerdNoCompIll_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPerdNoCompIll_Ires)

            Me.dcErogLib_c1_Ires = New System.Data.DataColumn("ErogLib_c1_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcErogLib_c1_Ires)

            Me.dcProvEse_c1_Ires = New System.Data.DataColumn("ProvEse_c1_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcProvEse_c1_Ires)

            Me.dcPerdTrasfLim_Ires = New System.Data.DataColumn("PerdTrasfLim_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPerdTrasfLim_Ires)

            Me.dcPerdTrasfPiena_Ires = New System.Data.DataColumn("PerdTrasfPiena_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPerdTrasfPiena_Ires)

            Me.dcACE_SP_Ires = New System.Data.DataColumn("ACE_SP_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcACE_SP_Ires)

            Me.dcConiugalePF_Ires = New System.Data.DataColumn("ConiugalePF_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcConiugalePF_Ires)

            Me.dcReddImprPF_Ires = New System.Data.DataColumn("ReddImprPF_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcReddImprPF_Ires)

            Me.dcConReddMin_Ires = New System.Data.DataColumn("ConReddMin_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' ConReddMin_Ires, ImprReddMin_Ires, ConPerdNoComp_Ires, ImpPerdNoComp_Ires and
            ' PerditePrec_Ires have no column of the same name without the suffix, so stripping
            ' "_Ires" from them yields names that Columns.Contains rejects.
            Me.Columns.Add(dcConReddMin_Ires)

            Me.dcImprReddMin_Ires = New System.Data.DataColumn("ImprReddMin_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcImprReddMin_Ires)

            Me.dcConPerdNoComp_Ires = New System.Data.DataColumn("ConPerdNoComp_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcConPerdNoComp_Ires)

            Me.dcImpPerdNoComp_Ires = New System.Data.DataColumn("ImpPerdNoComp_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcImpPerdNoComp_Ires)

            Me.dcPerditePrec_Ires = New System.Data.DataColumn("PerditePrec_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPerditePrec_Ires)

            Me.dcCompNegDivAltriPF = New System.Data.DataColumn("CompNegDivAltriPF", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' CompNegDivAltriPF, CompNegDivAltAPF and TotCompNegPF at 157 to 159 follow the same
            ' layout as the CompPos trio at 43 to 45, including a stored total that nothing
            ' recomputes.
            Me.Columns.Add(dcCompNegDivAltriPF)

            Me.dcCompNegDivAltAPF = New System.Data.DataColumn("CompNegDivAltAPF", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCompNegDivAltAPF)

            Me.dcTotCompNegPF = New System.Data.DataColumn("TotCompNegPF", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotCompNegPF)

            Me.dcDedAutotrasportatori = New System.Data.DataColumn("DedAutotrasportatori", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcDedAutotrasportatori)

            Me.dcFabbStrumImp_c2 = New System.Data.DataColumn("FabbStrumImp_c2", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' FabbStrumImp and AltriFabbImp each have only _c2 and _c4 columns, so
            ' Columns("FabbStrumImp_c3") returns Nothing.
            Me.Columns.Add(dcFabbStrumImp_c2)

            Me.dcFabbStrumImp_c4 = New System.Data.DataColumn("FabbStrumImp_c4", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcFabbStrumImp_c4)

            Me.dcAltriFabbImp_c2 = New System.Data.DataColumn("AltriFabbImp_c2", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAltriFabbImp_c2)

            Me.dcAltriFabbImp_c4 = New System.Data.DataColumn("AltriFabbImp_c4", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAltriFabbImp_c4)

            Me.dcReddSocioIres = New System.Data.DataColumn("ReddSocioIres", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' ReddSocioIres and PerdSocioIres end in Ires with no underscore. A filter on names
            ' ending in "_Ires" passes over them, as it does PerdTrasf_TOTIres.
            Me.Columns.Add(dcReddSocioIres)

            Me.dcPerdSocioIres = New System.Data.DataColumn("PerdSocioIres", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPerdSocioIres)

            ' PossessoDoc and TipoContrattoA to C are one-character strings. A second character
            ' raises an ArgumentException.
            Me.dcPossessoDoc = New System.Data.DataColumn("PossessoDoc", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcPossessoDoc.MaxLength = 1
            Me.Columns.Add(dcPossessoDoc)

            Me.dcTipoContrattoA = New System.Data.DataColumn("TipoContrattoA", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcTipoContrattoA.MaxLength = 1
            Me.Columns.Add(dcTipoContrattoA)

            Me.dcTipoContrattoB = New System.Data.DataColumn("TipoContrattoB", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcTipoContrattoB.MaxLength = 1
            Me.Columns.Add(dcTipoContrattoB)

            Me.dcTipoContrattoC = New System.Data.DataColumn("TipoContrattoC", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcTipoContrattoC.MaxLength = 1
            Me.Columns.Add(dcTipoContrattoC)

            Me.dcCompPositivi = New System.Data.DataColumn("CompPositivi", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' CompPositivi and CompNegativi at 171 and 172 are stored without any link to the
            ' TotCompPos or TotCompNeg columns.
            Me.Columns.Add(dcCompPositivi)

            Me.dcCompNegativi = New System.Data.DataColumn("CompNegativi", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCompNegativi)

            ' FlagDedArt95c4 and FlagDedArt66c5 are Short, not one-character strings.
            Me.dcFlagDedArt95c4 = New System.Data.DataColumn("FlagDedArt95c4", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcFlagDedArt95c4)

            Me.dcFlagDedArt66c5 = New System.Data.DataColumn("FlagDedArt66c5", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcFlagDedArt66c5)

            Me.dcNumModImpFam = New System.Data.DataColumn("NumModImpFam", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcNumModImpFam)

            Me.dcIvaDovPar = New System.Data.DataColumn("IvaDovPar", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcIvaDovPar)

            Me.dcG35c5Man = New System.Data.DataColumn("G35c5Man", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' G35c5Man and G35c5 are two separate Long cells at 177 and 178. The table has no rule
            ' that one overrides or equals the other.
            Me.Columns.Add(dcG35c5Man)

            Me.dcG35c5 = New System.Data.DataColumn("G35c5", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcG35c5)

            Me.dcCodImpSost = New System.Data.DataColumn("CodImpSost", GetType(Short), Nothing, System.Data.MappingType.Element)
            ' CodImpSost is a Short at ordinal 179, directly before the S2c1 to S4c4 block.
            Me.Columns.Add(dcCodImpSost)

            ' The S2 to S4 block is added row by row (S2c1 to S2c4, then S3, then S4), so ordinals
            ' follow that order. All twelve are Long.
            Me.dcS2c1 = New System.Data.DataColumn("S2c1", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS2c1)

            Me.dcS2c2 = New System.Data.DataColumn("S2c2", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' The S block is three rows of four. The cell for row r and column c sits at ordinal
            ' 180 + (r - 2) * 4 + (c - 1) when the table starts empty, so S3c2 is at 185 and S4c4
            ' at 191.
            Me.Columns.Add(dcS2c2)

            Me.dcS2c3 = New System.Data.DataColumn("S2c3", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS2c3)

            Me.dcS2c4 = New System.Data.DataColumn("S2c4", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS2c4)

            Me.dcS3c1 = New System.Data.DataColumn("S3c1", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS3c1)

            Me.dcS3c2 = New System.Data.DataColumn("S3c2", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS3c2)

            Me.dcS3c3 = New System.Data.DataColumn("S3c3", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS3c3)

            Me.dcS3c4 = New System.Data.DataColumn("S3c4", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS3c4)

            Me.dcS4c1 = New System.Data.DataColumn("S4c1", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS4c1)

            Me.dcS4c2 = New System.Data.DataColumn("S4c2", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS4c2)

            Me.dcS4c3 = New System.Data.DataColumn("S4c3", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS4c3)

            Me.dcS4c4 = New System.Data.DataColumn("S4c4", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' S4c4 at 191 ends the block. There is no S1 or S5 row, so Columns("S1c1") returns
            ' Nothing.
            Me.Columns.Add(dcS4c4)

            Me.dcNumModSocAgr = New System.Data.DataColumn("NumModSocAgr", GetType(Short), Nothing, System.Data.MappingType.Element)
            ' NumModSocAgr is a Short, unrelated in the schema to the one-character SocAgricola
            ' string at ordinal 14.
            Me.Columns.Add(dcNumModSocAgr)

            Me.dcFlagUlterioreDed = New System.Data.DataColumn("FlagUlterioreDed", GetType(Short), Nothing, System.Data.MappingType.Element)
            ' FlagUlterioreDed at 193 is a Short. UlterioreDed at 79 can be set without it, and
            ' either may stay DBNull while the other holds a value.
            Me.Columns.Add(dcFlagUlterioreDed)

            ' UnicoStpRS is a one-character string like UnicoStp. The two are independent columns.
            Me.dcUnicoStpRS = New System.Data.DataColumn("UnicoStpRS", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcUnicoStpRS.MaxLength = 1
            Me.Columns.Add(dcUnicoStpRS)

            ' FlagIMU is a Short, unlike the one-character string flags.
            Me.dcFlagIMU = New System.Data.DataColumn("FlagIMU", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcFlagIMU)

            Me.dcPerdTrasf_TOT = New System.Data.DataColumn("PerdTrasf_TOT", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' PerdTrasf_TOT and PerdTrasf_TOTIres at 196 and 197 are stored totals. Nothing adds
            ' PerdTrasfLim and PerdTrasfPiena into them.
            Me.Columns.Add(dcPerdTrasf_TOT)

            Me.dcPerdTrasf_TOTIres = New System.Data.DataColumn("PerdTrasf_TOTIres", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPerdTrasf_TOTIres)

            Me.dcRendNozionale = New System.Data.DataColumn("RendNozionale", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRendNozionale)

            Me.dcDedCarburanti = New System.Data.DataColumn("DedCarburanti", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' DedCarburanti at 199 and DeduzioneCarburanti at 346 are two distinct columns with no
            ' link. Writing one leaves the other unchanged.
            Me.Columns.Add(dcDedCarburanti)

            Me.dcDedAutoEntroComune = New System.Data.DataColumn("DedAutoEntroComune", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcDedAutoEntroComune)

            ' FlagDedRegione is a Short. DedAutoRegione just below is a Long amount, and the
            ' schema does not link the two.
            Me.dcFlagDedRegione = New System.Data.DataColumn("FlagDedRegione", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcFlagDedRegione)

            Me.dcDedAutoRegione = New System.Data.DataColumn("DedAutoRegione", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcDedAutoRegione)

            Me.dcReddEsenteZFU = New System.Data.DataColumn("ReddEsenteZFU", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' ReddEsenteZFU and ReddZFUDicuiColl at 203 and 204 are separate Long values. A part
            ' greater than the whole is not rejected.
            Me.Columns.Add(dcReddEsenteZFU)

            Me.dcReddZFUDicuiColl = New System.Data.DataColumn("ReddZFUDicuiColl", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcReddZFUDicuiColl)

            Me.dcRicaviRinno = New System.Data.DataColumn("RicaviRinno", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRicaviRinno)

            Me.dcRegForfSucc = New System.Data.DataColumn("RegForfSucc", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRegForfSucc.MaxLength = 1
            Me.Columns.Add(dcRegForfSucc)

            ' RitBonifici is one of the few Decimal amount columns, so fractional values survive
            ' here.
            Me.dcRitBonifici = New System.Data.DataColumn("RitBonifici", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRitBonifici)

            Me.dcAV_ImposteEstereC1 = New System.Data.DataColumn("AV_ImposteEstereC1", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' AV_ImposteEstereC1 at 208 comes just before the VarDim block, which starts at
            ' ordinal 209 with VarDimCod01.
            Me.Columns.Add(dcAV_ImposteEstereC1)

            ' VarDimCod01 has no VarDimVal01 beside it. The VarDimCod numbers run from 01 to 57
            ' with gaps, then jump to 99. Several codes (08, 14, 15, 23) are followed by a
            ' differently named column instead of a VarDimValNN. Columns("VarDimVal18") returns
            ' Nothing, so a loop that builds names from numbers must check that each column exists
            ' before using it.
            Me.dcVarDimCod01 = New System.Data.DataColumn("VarDimCod01", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod01.MaxLength = 2
            ' Each VarDimCodNN is a string of at most two characters. "5" and "05" are both
            ' accepted and stay distinct values when compared, while "105" is rejected. As text, a
            ' code keeps its leading zero through WriteXml and ReadXml.
            Me.Columns.Add(dcVarDimCod01)

            Me.dcVarDimCod02 = New System.Data.DataColumn("VarDimCod02", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod02.MaxLength = 2
            Me.Columns.Add(dcVarDimCod02)

            ' Where a VarDimValNN exists, it sits directly after its VarDimCodNN, so Ordinal + 1
            ' reaches the value for a pair that is present. For code 08, the same step lands on
            ' TotSpeRapp, so a lookup by name is the way to tell the cases apart.
            Me.dcVarDimVal02 = New System.Data.DataColumn("VarDimVal02", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal02)

            Me.dcVarDimCod03 = New System.Data.DataColumn("VarDimCod03", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod03.MaxLength = 2
            Me.Columns.Add(dcVarDimCod03)

            Me.dcVarDimVal03 = New System.Data.DataColumn("VarDimVal03", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' In all, 46 VarDimCod columns and 41 VarDimVal columns are added, along with four
            ' other amounts inside the block: 91 columns from ordinal 209 to 299.
            Me.Columns.Add(dcVarDimVal03)

            Me.dcVarDimCod04 = New System.Data.DataColumn("VarDimCod04", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod04.MaxLength = 2
            Me.Columns.Add(dcVarDimCod04)

            Me.dcVarDimVal04 = New System.Data.DataColumn("VarDimVal04", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal04)

            Me.dcVarDimCod05 = New System.Data.DataColumn("VarDimCod05", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod05.MaxLength = 2
            Me.Columns.Add(dcVarDimCod05)

            Me.dcVarDimVal05 = New System.Data.DataColumn("VarDimVal05", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal05)

            Me.dcVarDimCod06 = New System.Data.DataColumn("VarDimCod06", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod06.MaxLength = 2
            Me.Columns.Add(dcVarDimCod06)

            Me.dcVarDimVal06 = New System.Data.DataColumn("VarDimVal06", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal06)

            Me.dcVarDimCod07 = New System.Data.DataColumn("VarDimCod07", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod07.MaxLength = 2
            Me.Columns.Add(dcVarDimCod07)

            Me.dcVarDimVal07 = New System.Data.DataColumn("VarDimVal07", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal07)

            Me.dcVarDimCod08 = New System.Data.DataColumn("VarDimCod08", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod08.MaxLength = 2
            Me.Columns.Add(dcVarDimCod08)

            ' TotSpeRapp sits right after VarDimCod08, where the pattern would put a VarDimVal08
            ' column.
            Me.dcTotSpeRapp = New System.Data.DataColumn("TotSpeRapp", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' Columns.Contains("VarDimVal08") returns False, which lets a loop tell this gap apart
            ' from a pair that is present.
            Me.Columns.Add(dcTotSpeRapp)

            Me.dcVarDimCod09 = New System.Data.DataColumn("VarDimCod09", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod09.MaxLength = 2
            Me.Columns.Add(dcVarDimCod09)

            Me.dcVarDimVal09 = New System.Data.DataColumn("VarDimVal09", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal09)

            Me.dcVarDimCod10 = New System.Data.DataColumn("VarDimCod10", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod10.MaxLength = 2
            Me.Columns.Add(dcVarDimCod10)

            Me.dcVarDimVal10 = New System.Data.DataColumn("VarDimVal10", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal10)

            Me.dcVarDimCod11 = New System.Data.DataColumn("VarDimCod11", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod11.MaxLength = 2
            Me.Columns.Add(dcVarDimCod11)

            Me.dcVarDimVal11 = New System.Data.DataColumn("VarDimVal11", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal11)

            Me.dcVarDimCod12 = New System.Data.DataColumn("VarDimCod12", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod12.MaxLength = 2
            Me.Columns.Add(dcVarDimCod12)

            Me.dcVarDimVal12 = New System.Data.DataColumn("VarDimVal12", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal12)

            Me.dcVarDimCod13 = New System.Data.DataColumn("VarDimCod13", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod13.MaxLength = 2
            Me.Columns.Add(dcVarDimCod13)

            Me.dcVarDimVal13 = New System.Data.DataColumn("VarDimVal13", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' VarDimVal13 at 233 is the last regular value column before IrapVirtuale10 and
            ' IrapDipendente break the pattern at codes 14 and 15.
            Me.Columns.Add(dcVarDimVal13)

            Me.dcVarDimCod14 = New System.Data.DataColumn("VarDimCod14", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod14.MaxLength = 2
            Me.Columns.Add(dcVarDimCod14)

            ' IrapVirtuale10 sits right after VarDimCod14, in place of a VarDimVal14 column.
            Me.dcIrapVirtuale10 = New System.Data.DataColumn("IrapVirtuale10", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcIrapVirtuale10)

            Me.dcVarDimCod15 = New System.Data.DataColumn("VarDimCod15", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod15.MaxLength = 2
            Me.Columns.Add(dcVarDimCod15)

            ' IrapDipendente sits right after VarDimCod15, in place of a VarDimVal15 column.
            Me.dcIrapDipendente = New System.Data.DataColumn("IrapDipendente", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcIrapDipendente)

            Me.dcVarDimCod16 = New System.Data.DataColumn("VarDimCod16", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod16.MaxLength = 2
            Me.Columns.Add(dcVarDimCod16)

            Me.dcVarDimVal16 = New System.Data.DataColumn("VarDimVal16", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' VarDimVal16 at ordinal 239 resumes the regular code and value pairing.
            Me.Columns.Add(dcVarDimVal16)

            Me.dcVarDimCod17 = New System.Data.DataColumn("VarDimCod17", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod17.MaxLength = 2
            Me.Columns.Add(dcVarDimCod17)

            Me.dcVarDimVal17 = New System.Data.DataColumn("VarDimVal17", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal17)

            ' The numbering goes from VarDimCod17 to VarDimCod19, with no 18.
            Me.dcVarDimCod19 = New System.Data.DataColumn("VarDimCod19", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod19.MaxLength = 2
            Me.Columns.Add(dcVarDimCod19)

            Me.dcVarDimVal19 = New System.Data.DataColumn("VarDimVal19", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' A loop over 1 to 57 that builds "VarDimCod" & n.ToString("00") finds no column for n
            ' = 18, nor for 24, 25, 32, 33, 35, 39, 40, 46, 48, 51 and 52. Columns.Contains
            ' returns False for each of those names.
            Me.Columns.Add(dcVarDimVal19)

            Me.dcVarDimCod20 = New System.Data.DataColumn("VarDimCod20", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod20.MaxLength = 2
            Me.Columns.Add(dcVarDimCod20)

            Me.dcVarDimVal20 = New System.Data.DataColumn("VarDimVal20", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal20)

            Me.dcVarDimCod21 = New System.Data.DataColumn("VarDimCod21", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod21.MaxLength = 2
            Me.Columns.Add(dcVarDimCod21)

            Me.dcVarDimVal21 = New System.Data.DataColumn("VarDimVal21", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal21)

            Me.dcVarDimCod22 = New System.Data.DataColumn("VarDimCod22", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod22.MaxLength = 2
            Me.Columns.Add(dcVarDimCod22)

            Me.dcVarDimVal22 = New System.Data.DataColumn("VarDimVal22", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal22)

            Me.dcVarDimCod23 = New System.Data.DataColumn("VarDimCod23", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod23.MaxLength = 2
            Me.Columns.Add(dcVarDimCod23)

            ' ImuDed follows VarDimCod23, in place of a VarDimVal23 column. The numbering then
            ' jumps to 26.
            Me.dcImuDed = New System.Data.DataColumn("ImuDed", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcImuDed)

            Me.dcVarDimCod26 = New System.Data.DataColumn("VarDimCod26", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod26.MaxLength = 2
            Me.Columns.Add(dcVarDimCod26)

            Me.dcVarDimVal26 = New System.Data.DataColumn("VarDimVal26", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' VarDimVal26 at ordinal 253 completes the first pair after ImuDed at 251 and
            ' VarDimCod26 at 252.
            Me.Columns.Add(dcVarDimVal26)

            Me.dcVarDimCod27 = New System.Data.DataColumn("VarDimCod27", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod27.MaxLength = 2
            Me.Columns.Add(dcVarDimCod27)

            Me.dcVarDimVal27 = New System.Data.DataColumn("VarDimVal27", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal27)

            Me.dcVarDimCod28 = New System.Data.DataColumn("VarDimCod28", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod28.MaxLength = 2
            Me.Columns.Add(dcVarDimCod28)

            Me.dcVarDimVal28 = New System.Data.DataColumn("VarDimVal28", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' VarDimVal28 and VarDimVal29 are ordinary Long cells at 257 and 259. The single
            ' VarDimVal28_29_Ires at ordinal 362 is stored apart from both.
            Me.Columns.Add(dcVarDimVal28)

            Me.dcVarDimCod29 = New System.Data.DataColumn("VarDimCod29", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod29.MaxLength = 2
            Me.Columns.Add(dcVarDimCod29)

            Me.dcVarDimVal29 = New System.Data.DataColumn("VarDimVal29", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal29)

            Me.dcVarDimCod30 = New System.Data.DataColumn("VarDimCod30", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod30.MaxLength = 2
            Me.Columns.Add(dcVarDimCod30)

            Me.dcVarDimVal30 = New System.Data.DataColumn("VarDimVal30", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal30)

            Me.dcVarDimCod31 = New System.Data.DataColumn("VarDimCod31", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod31.MaxLength = 2
            Me.Columns.Add(dcVarDimCod31)

            Me.dcVarDimVal31 = New System.Data.DataColumn("VarDimVal31", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal31)

            ' The numbering goes from 31 to 34 and then to 36, with no 32, 33 or 35.
            Me.dcVarDimCod34 = New System.Data.DataColumn("VarDimCod34", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod34.MaxLength = 2
            Me.Columns.Add(dcVarDimCod34)

            Me.dcVarDimVal34 = New System.Data.DataColumn("VarDimVal34", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal34)

            Me.dcVarDimCod36 = New System.Data.DataColumn("VarDimCod36", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod36.MaxLength = 2
            Me.Columns.Add(dcVarDimCod36)

            Me.dcVarDimVal36 = New System.Data.DataColumn("VarDimVal36", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal36)

            Me.dcVarDimCod37 = New System.Data.DataColumn("VarDimCod37", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod37.MaxLength = 2
            Me.Columns.Add(dcVarDimCod37)

            Me.dcVarDimVal37 = New System.Data.DataColumn("VarDimVal37", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal37)

            Me.dcVarDimCod38 = New System.Data.DataColumn("VarDimCod38", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod38.MaxLength = 2
            Me.Columns.Add(dcVarDimCod38)

            Me.dcVarDimVal38 = New System.Data.DataColumn("VarDimVal38", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal38)

            ' The numbering goes from 38 to 41.
            Me.dcVarDimCod41 = New System.Data.DataColumn("VarDimCod41", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod41.MaxLength = 2
            Me.Columns.Add(dcVarDimCod41)

            Me.dcVarDimVal41 = New System.Data.DataColumn("VarDimVal41", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' VarDimCod41 to VarDimVal45 form an unbroken run of five pairs at ordinals 272 to
            ' 281.
            Me.Columns.Add(dcVarDimVal41)

            Me.dcVarDimCod42 = New System.Data.DataColumn("VarDimCod42", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod42.MaxLength = 2
            Me.Columns.Add(dcVarDimCod42)

            Me.dcVarDimVal42 = New System.Data.DataColumn("VarDimVal42", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal42)

            Me.dcVarDimCod43 = New System.Data.DataColumn("VarDimCod43", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod43.MaxLength = 2
            Me.Columns.Add(dcVarDimCod43)

            Me.dcVarDimVal43 = New System.Data.DataColumn("VarDimVal43", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal43)

            Me.dcVarDimCod44 = New System.Data.DataColumn("VarDimCod44", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod44.MaxLength = 2
            Me.Columns.Add(dcVarDimCod44)

            Me.dcVarDimVal44 = New System.Data.DataColumn("VarDimVal44", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal44)

            Me.dcVarDimCod45 = New System.Data.DataColumn("VarDimCod45", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod45.MaxLength = 2
            Me.Columns.Add(dcVarDimCod45)

            Me.dcVarDimVal45 = New System.Data.DataColumn("VarDimVal45", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal45)

            ' The numbering goes from 45 to 47 and then to 49.
            Me.dcVarDimCod47 = New System.Data.DataColumn("VarDimCod47", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod47.MaxLength = 2
            Me.Columns.Add(dcVarDimCod47)

            Me.dcVarDimVal47 = New System.Data.DataColumn("VarDimVal47", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal47)

            Me.dcVarDimCod49 = New System.Data.DataColumn("VarDimCod49", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod49.MaxLength = 2
            Me.Columns.Add(dcVarDimCod49)

            Me.dcVarDimVal49 = New System.Data.DataColumn("VarDimVal49", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal49)

            Me.dcVarDimCod50 = New System.Data.DataColumn("VarDimCod50", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod50.MaxLength = 2
            Me.Columns.Add(dcVarDimCod50)

            Me.dcVarDimVal50 = New System.Data.DataColumn("VarDimVal50", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal50)

            ' The numbering goes from 50 to 53.
            Me.dcVarDimCod53 = New System.Data.DataColumn("VarDimCod53", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod53.MaxLength = 2
            Me.Columns.Add(dcVarDimCod53)

            Me.dcVarDimVal53 = New System.Data.DataColumn("VarDimVal53", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal53)

            Me.dcVarDimCod54 = New System.Data.DataColumn("VarDimCod54", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod54.MaxLength = 2
            Me.Columns.Add(dcVarDimCod54)

            Me.dcVarDimVal54 = New System.Data.DataColumn("VarDimVal54", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal54)

            Me.dcVarDimCod55 = New System.Data.DataColumn("VarDimCod55", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod55.MaxLength = 2
            Me.Columns.Add(dcVarDimCod55)

            Me.dcVarDimVal55 = New System.Data.DataColumn("VarDimVal55", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal55)

            Me.dcVarDimCod56 = New System.Data.DataColumn("VarDimCod56", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod56.MaxLength = 2
            Me.Columns.Add(dcVarDimCod56)

            Me.dcVarDimVal56 = New System.Data.DataColumn("VarDimVal56", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal56)

            Me.dcVarDimCod57 = New System.Data.DataColumn("VarDimCod57", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod57.MaxLength = 2
            Me.Columns.Add(dcVarDimCod57)

            Me.dcVarDimVal57 = New System.Data.DataColumn("VarDimVal57", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' VarDimVal57 at 297 is the last numbered value before the jump to 99.
            Me.Columns.Add(dcVarDimVal57)

            ' After 57 the numbering jumps to 99, which has both a code and a value column.
            Me.dcVarDimCod99 = New System.Data.DataColumn("VarDimCod99", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod99.MaxLength = 2
            Me.Columns.Add(dcVarDimCod99)

            Me.dcVarDimVal99 = New System.Data.DataColumn("VarDimVal99", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' VarDimVal99 at ordinal 299 closes the VarDim block.
            Me.Columns.Add(dcVarDimVal99)

            Me.dcAltriCompPosDivSucc = New System.Data.DataColumn("AltriCompPosDivSucc", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' AltriCompPosDivSucc at 300 sits between the VarDim and VarAum blocks, far from the
            ' similarly named AltriCompNegDivSucc at 68.
            Me.Columns.Add(dcAltriCompPosDivSucc)

            ' VarAumFlag01 is the only flag in the VarAum group. It is a Short, so a one-character
            ' letter cannot be stored in it.
            Me.dcVarAumFlag01 = New System.Data.DataColumn("VarAumFlag01", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarAumFlag01)

            ' The VarAumCod numbers present are 01 to 04, 06, 08 to 17, 21, 22, 24 to 26 and 99.
            ' Codes 03, 08, 09, 10, 11 and 99 have no VarAumValNN column. Loops over this group
            ' must test each name before using it.
            Me.dcVarAumCod01 = New System.Data.DataColumn("VarAumCod01", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVarAumCod01.MaxLength = 2
            ' VarAumCod01 at 302 opens the VarAum block, which ends with VarAumCod99 at 342. The
            ' block holds 21 code columns, 15 value columns and five other amounts.
            Me.Columns.Add(dcVarAumCod01)

            Me.dcVarAumVal01 = New System.Data.DataColumn("VarAumVal01", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' As in VarDim, each VarAumValNN that exists directly follows its code: VarAumCod02 at
            ' 304 pairs with VarAumVal02 at 305.
            Me.Columns.Add(dcVarAumVal01)

            Me.dcVarAumCod02 = New System.Data.DataColumn("VarAumCod02", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVarAumCod02.MaxLength = 2
            Me.Columns.Add(dcVarAumCod02)

            Me.dcVarAumVal02 = New System.Data.DataColumn("VarAumVal02", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarAumVal02)

            Me.dcVarAumCod03 = New System.Data.DataColumn("VarAumCod03", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVarAumCod03.MaxLength = 2
            Me.Columns.Add(dcVarAumCod03)

            ' AlloggiSociali sits right after VarAumCod03, where the pattern would put a
            ' VarAumVal03 column.
            Me.dcAlloggiSociali = New System.Data.DataColumn("AlloggiSociali", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAlloggiSociali)

            Me.dcVarAumCod04 = New System.Data.DataColumn("VarAumCod04", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVarAumCod04.MaxLength = 2
            Me.Columns.Add(dcVarAumCod04)

            Me.dcVarAumVal04 = New System.Data.DataColumn("VarAumVal04", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarAumVal04)

            Me.dcVarAumCod06 = New System.Data.DataColumn("VarAumCod06", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVarAumCod06.MaxLength = 2
            ' There is no VarAumCod05 or VarAumCod07. The numbering goes from 04 to 06 and then to
            ' 08.
            Me.Columns.Add(dcVarAumCod06)

            Me.dcVarAumVal06 = New System.Data.DataColumn("VarAumVal06", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarAumVal06)

            Me.dcVarAumCod08 = New System.Data.DataColumn("VarAumCod08", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVarAumCod08.MaxLength = 2
            Me.Columns.Add(dcVarAumCod08)

            ' From VarAumCod08 to VarAumCod11, each code is followed by a named amount column
            ' rather than a VarAumValNN column: UtiliSoggEstero, RedditoDaTrust, RecRetiImprese
            ' and PlusvResidenzaEstero.
            Me.dcUtiliSoggEstero = New System.Data.DataColumn("UtiliSoggEstero", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcUtiliSoggEstero)

            Me.dcVarAumCod09 = New System.Data.DataColumn("VarAumCod09", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVarAumCod09.MaxLength = 2
            Me.Columns.Add(dcVarAumCod09)

            Me.dcRedditoDaTrust = New System.Data.DataColumn("RedditoDaTrust", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' RedditoDaTrust follows VarAumCod09 at ordinal 315. Only the column order places it
            ' beside that code.
            Me.Columns.Add(dcRedditoDaTrust)

            Me.dcVarAumCod10 = New System.Data.DataColumn("VarAumCod10", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVarAumCod10.MaxLength = 2
            Me.Columns.Add(dcVarAumCod10)

            Me.dcRecRetiImprese = New System.Data.DataColumn("RecRetiImprese", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRecRetiImprese)

            Me.dcVarAumCod11 = New System.Data.DataColumn("VarAumCod11", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVarAumCod11.MaxLength = 2
            Me.Columns.Add(dcVarAumCod11)

            Me.dcPlusvResidenzaEstero = New System.Data.DataColumn("PlusvResidenzaEstero", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' PlusvResidenzaEstero at 319 is the last differently named column inside VarAum. From
            ' VarAumCod12 onward, the regular value columns return.
            Me.Columns.Add(dcPlusvResidenzaEstero)

            Me.dcVarAumCod12 = New System.Data.DataColumn("VarAumCod12", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVarAumCod12.MaxLength = 2
            Me.Columns.Add(dcVarAumCod12)

            Me.dcVarAumVal12 = New System.Data.DataColumn("VarAumVal12", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarAumVal12)

            Me.dcVarAumCod13 = New System.Data.DataColumn("VarAumCod13", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVarAumCod13.MaxLength = 2
            Me.Columns.Add(dcVarAumCod13)

            Me.dcVarAumVal13 = New System.Data.DataColumn("VarAumVal13", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarAumVal13)

            Me.dcVarAumCod14 = New System.Data.DataColumn("VarAumCod14", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVarAumCod14.MaxLength = 2
            Me.Columns.Add(dcVarAumCod14)

            Me.dcVarAumVal14 = New System.Data.DataColumn("VarAumVal14", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarAumVal14)

            Me.dcVarAumCod15 = New System.Data.DataColumn("VarAumCod15", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVarAumCod15.MaxLength = 2
            Me.Columns.Add(dcVarAumCod15)

            Me.dcVarAumVal15 = New System.Data.DataColumn("VarAumVal15", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarAumVal15)

            Me.dcVarAumCod16 = New System.Data.DataColumn("VarAumCod16", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVarAumCod16.MaxLength = 2
            Me.Columns.Add(dcVarAumCod16)

            Me.dcVarAumVal16 = New System.Data.DataColumn("VarAumVal16", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarAumVal16)

            Me.dcVarAumCod17 = New System.Data.DataColumn("VarAumCod17", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVarAumCod17.MaxLength = 2
            Me.Columns.Add(dcVarAumCod17)

            Me.dcVarAumVal17 = New System.Data.DataColumn("VarAumVal17", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' After VarAumVal17 the numbering jumps to 21, skipping 18 to 20. Later, 23 is absent
            ' between 22 and 24.
            Me.Columns.Add(dcVarAumVal17)

            Me.dcVarAumCod21 = New System.Data.DataColumn("VarAumCod21", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVarAumCod21.MaxLength = 2
            Me.Columns.Add(dcVarAumCod21)

            Me.dcVarAumVal21 = New System.Data.DataColumn("VarAumVal21", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarAumVal21)

            Me.dcVarAumCod22 = New System.Data.DataColumn("VarAumCod22", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVarAumCod22.MaxLength = 2
            Me.Columns.Add(dcVarAumCod22)

            Me.dcVarAumVal22 = New System.Data.DataColumn("VarAumVal22", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarAumVal22)

            Me.dcVarAumCod24 = New System.Data.DataColumn("VarAumCod24", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVarAumCod24.MaxLength = 2
            Me.Columns.Add(dcVarAumCod24)

            Me.dcVarAumVal24 = New System.Data.DataColumn("VarAumVal24", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarAumVal24)

            Me.dcVarAumCod25 = New System.Data.DataColumn("VarAumCod25", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVarAumCod25.MaxLength = 2
            Me.Columns.Add(dcVarAumCod25)

            Me.dcVarAumVal25 = New System.Data.DataColumn("VarAumVal25", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarAumVal25)

            Me.dcVarAumCod26 = New System.Data.DataColumn("VarAumCod26", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVarAumCod26.MaxLength = 2
            Me.Columns.Add(dcVarAumCod26)

            Me.dcVarAumVal26 = New System.Data.DataColumn("VarAumVal26", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarAumVal26)

            ' VarAumCod99 has no VarAumVal99. The column added next, AV_ImpEstereC2, does not
            ' follow the VarAum naming.
            Me.dcVarAumCod99 = New System.Data.DataColumn("VarAumCod99", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVarAumCod99.MaxLength = 2
            Me.Columns.Add(dcVarAumCod99)

            Me.dcAV_ImpEstereC2 = New System.Data.DataColumn("AV_ImpEstereC2", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' AV_ImpEstereC2 at 343 is spelled differently from AV_ImposteEstereC1 at 208 (Imp
            ' versus Imposte), so a search on a shared substring has to allow for both spellings.
            Me.Columns.Add(dcAV_ImpEstereC2)

            Me.dcAltreSpPiuEsDed = New System.Data.DataColumn("AltreSpPiuEsDed", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAltreSpPiuEsDed)

            Me.dcAltreSpDedRicavi = New System.Data.DataColumn("AltreSpDedRicavi", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' AltreSpPiuEsDed and AltreSpDedRicavi are Long amounts, independent of the SpesePiuEs
            ' columns at 69 to 73.
            Me.Columns.Add(dcAltreSpDedRicavi)

            Me.dcDeduzioneCarburanti = New System.Data.DataColumn("DeduzioneCarburanti", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcDeduzioneCarburanti)

            ' G41_Art167 is a Short, so a letter cannot be stored in it.
            Me.dcG41_Art167 = New System.Data.DataColumn("G41_Art167", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcG41_Art167)

            ' G41_CodIdEst allows up to 20 characters, the longest string column in the table.
            ' G41_CodEst below allows 3.
            Me.dcG41_CodIdEst = New System.Data.DataColumn("G41_CodIdEst", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcG41_CodIdEst.MaxLength = 20
            Me.Columns.Add(dcG41_CodIdEst)

            Me.dcG41_CodEst = New System.Data.DataColumn("G41_CodEst", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcG41_CodEst.MaxLength = 3
            ' G41_CodEst takes three characters. The 20-character G41_CodIdEst just before it is
            ' checked separately, and either may be left DBNull.
            Me.Columns.Add(dcG41_CodEst)

            ' The G41_Periodo columns are added from 5 down to 1, so their ordinals run opposite
            ' to their numbers. G41_Periodo5 comes before G41_Periodo1 in ItemArray.
            Me.dcG41_Periodo5 = New System.Data.DataColumn("G41_Periodo5", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcG41_Periodo5)

            Me.dcG41_Periodo4 = New System.Data.DataColumn("G41_Periodo4", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcG41_Periodo4)

            Me.dcG41_Periodo3 = New System.Data.DataColumn("G41_Periodo3", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcG41_Periodo3)

            Me.dcG41_Periodo2 = New System.Data.DataColumn("G41_Periodo2", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcG41_Periodo2)

            Me.dcG41_Periodo1 = New System.Data.DataColumn("G41_Periodo1", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' With a table that starts empty, G41_Periodo5 is at ordinal 350 and G41_Periodo1 at
            ' 354, so period n sits at ordinal 355 - n.
            Me.Columns.Add(dcG41_Periodo1)

            ' G41_PerdNetta, G41_ReddImp and G41_PerdNettaRes are stored values with no
            ' expression. The table does not derive them from the G41_Periodo columns.
            Me.dcG41_PerdNetta = New System.Data.DataColumn("G41_PerdNetta", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcG41_PerdNetta)

            Me.dcG41_ReddImp = New System.Data.DataColumn("G41_ReddImp", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcG41_ReddImp)

            Me.dcG41_PerdNettaRes = New System.Data.DataColumn("G41_PerdNettaRes", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcG41_PerdNettaRes)

            Me.dcSpManutComp = New System.Data.DataColumn("SpManutComp", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' SpManutComp and SpManutDedEs at 358 and 359 are separate Long values, and no check
            ' relates one to the other.
            Me.Columns.Add(dcSpManutComp)

            Me.dcSpManutDedEs = New System.Data.DataColumn("SpManutDedEs", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSpManutDedEs)

            Me.dcPatentBox_c2 = New System.Data.DataColumn("PatentBox_c2", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' PatentBox_c2 has no _c1 column in the table.
            Me.Columns.Add(dcPatentBox_c2)

            Me.dcDocumentazione = New System.Data.DataColumn("Documentazione", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' Documentazione is a Long column despite its name, so text cannot be stored in it:
            ' "abc" fails conversion.
            Me.Columns.Add(dcDocumentazione)

            ' VarDimVal28_29_Ires is one column, separate from VarDimVal28 and VarDimVal29. It
            ' does not fit the VarDimValNN pattern, so a lookup that builds names from a number
            ' never reaches it.
            Me.dcVarDimVal28_29_Ires = New System.Data.DataColumn("VarDimVal28_29_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal28_29_Ires)

            Me.dcEsNaviPescaC3 = New System.Data.DataColumn("EsNaviPescaC3", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' EsNaviPescaC3, NaviRegrInt and, further on, NaviCrociera are three separate Long
            ' amounts. A row property named NaviCrociera returns a Long, matching this last
            ' column's type.
            Me.Columns.Add(dcEsNaviPescaC3)

            Me.dcNaviRegrInt = New System.Data.DataColumn("NaviRegrInt", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcNaviRegrInt)

            Me.dcReddEstero = New System.Data.DataColumn("ReddEstero", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' ReddEstero at 365 and ReddEstero_Ires at 366 are adjacent, unlike the other _Ires
            ' twins, which sit in the block from 140 to 156.
            Me.Columns.Add(dcReddEstero)

            Me.dcReddEstero_Ires = New System.Data.DataColumn("ReddEstero_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcReddEstero_Ires)

            Me.dcReddEsodati = New System.Data.DataColumn("ReddEsodati", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' ReddEsodati, NaviCrociera and ReddAttTrasf at 367 to 369 are Long, matching the Long
            ' type returned by the row properties of the same names.
            Me.Columns.Add(dcReddEsodati)

            Me.dcNaviCrociera = New System.Data.DataColumn("NaviCrociera", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcNaviCrociera)

            Me.dcReddAttTrasf = New System.Data.DataColumn("ReddAttTrasf", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcReddAttTrasf)

            ' ErogLib_c2_Flag is a Short, kept apart from the Long ErogLib_c2 added earlier in the
            ' list.
            Me.dcErogLib_c2_Flag = New System.Data.DataColumn("ErogLib_c2_Flag", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcErogLib_c2_Flag)

            ' Sys_NumArc holds up to 3 characters and is the fourth column of Uqc740_004. Rows
            ' that differ only here are distinct keys.
            Me.dcSys_NumArc = New System.Data.DataColumn("Sys_NumArc", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            ' The three-character limit applies to Sys_NumArc on its own, so a value such as
            ' "0001" is rejected with an ArgumentException.
            Me.Columns.Add(dcSys_NumArc)

            ' The DataTable numbers Sys_Identity itself, starting at 1 and rising by 1 within each
            ' table instance. The numbers come from this table, not from a database. The column is
            ' not part of Uqc740_004, so a value written over the generated one may repeat without
            ' any error. Integer caps the column at 2,147,483,647.
            Me.dcSys_Identity = New System.Data.DataColumn("Sys_Identity", GetType(Integer), Nothing, System.Data.MappingType.Element)
            ' With AutoIncrement on, a new row always gets a value here. The not-null rule only
            ' matters when DBNull is assigned explicitly, and that assignment is rejected.
            Me.dcSys_Identity.AllowDBNull = False
            Me.dcSys_Identity.AutoIncrement = True
            ' The first row gets Sys_Identity 1, the second 2, and so on within this table
            ' instance.
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            ' AutoIncrement supplies the value when the row is created, so reading Sys_Identity on
            ' a row from NewRow returns a number even before Rows.Add.
            Me.Columns.Add(dcSys_Identity)

            ' Sys_NumDic is required but has no default value. Every row must get a value before
            ' Rows.Add, or a NoNullAllowedException is raised. It is outside the unique key, so
            ' two rows with different Sys_NumDic still collide when their four key columns match.
            Me.dcSys_NumDic = New System.Data.DataColumn("Sys_NumDic", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumDic.AllowDBNull = False
            ' Sys_NumDic at ordinal 373 is the last column added. With a table that starts empty,
            ' it ends up with 374 columns.
            Me.Columns.Add(dcSys_NumDic)

            ' The last argument True makes these four columns the table's primary key. Adding the
            ' constraint fails if the table already has one. Rows.Find then expects four values in
            ' this order: ChiavePadre, ChiaveCustom, ChiaveMov, Sys_NumArc. For example, Find(New
            ' Object() {"0001", "ABC", "0002", "001"}). Key columns become non-nullable. A second
            ' row with the same four values raises a ConstraintException while constraints are
            ' enforced. So ("0001", "ABC", "0002", "001") and ("0001", "ABC", "0002", "002") can
            ' live side by side, but repeating either one is rejected. Sys_NumDic and Sys_Identity
            ' take no part in this check. This line has to stay after the Columns.Add of all four
            ' columns, because a constraint can only refer to columns already in this table. With
            ' the DataTable default CaseSensitive = False, key strings that differ only in letter
            ' case count as the same key.
            Me.Constraints.Add(New System.Data.UniqueConstraint("Uqc740_004", New System.Data.DataColumn() {Me.dcChiavePadre, Me.dcChiaveCustom, Me.dcChiaveMov, Me.dcSys_NumArc}, True))
        End Sub

    End Class

End Class
