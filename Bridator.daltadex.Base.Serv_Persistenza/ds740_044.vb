Option Strict Off
Option Explicit On

Partial Public Class ds740_044
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    ''' <summary>Where the RG quadro comes from: 2 from accounting.</summary>
    Public Enum Provenienza As Short
        ''' <summary>
        ''' Only one member is declared, so 2 is the only Provenienza value with a name here. The
        ''' enum's underlying type is Short, like the Int16 Provenienza column, so the number fits
        ''' that column as it is. The column does not check values against this enum and accepts any
        ''' other Short just as readily.
        ''' </summary>
        ftp = 2
    End Enum

    Partial Public Class _740_044DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Builds the full column set and the key of the table, in a fixed order. Each
        ''' Columns.Add appends a column, so ordinals follow this sequence: FLAG is 0, DatVar is
        ''' 1, and so on. Inserting a column in the middle shifts the ordinal of every column
        ''' after it, which changes any access by position or positional export. The method must
        ''' run only once per table instance: a second run fails at the first Add, because a
        ''' column named FLAG already exists. Every column is created with no expression and
        ''' MappingType.Element. All values are therefore stored rather than computed, and XML
        ''' written from the table emits each column as a child element rather than an
        ''' attribute.
        ''' </summary>
        Private Sub InitClass()

            ' FLAG holds at most one character; longer text is rejected with an exception
            ' rather than cut. The same applies to every String column with a MaxLength.
            dcFLAG = New System.Data.DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' The length check runs on each assignment of a non-null value. DBNull.Value has no
            ' length and passes it, so a one-character limit does not make the column required.
            ' The same is true of every other MaxLength in this method.
            dcFLAG.MaxLength = 1
            ' Adding the column ties this DataColumn object to this table, and the same object
            ' cannot then be added to a second table. Each table instance therefore needs its own
            ' freshly created column objects, built as they are here.
            Me.Columns.Add(dcFLAG)

            ' DatVar and OraVar are plain text, so a DataView sorted on them compares character by
            ' character. A shorter value sorts before a longer one that starts with it: "12" comes
            ' before "123". A useful order therefore depends on every writer producing values of
            ' the same width.
            dcDatVar = New System.Data.DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Text of up to 6 characters. Only the length is checked here, not the content or
            ' its format.
            dcDatVar.MaxLength = 6
            Me.Columns.Add(dcDatVar)

            ' OraVar is a separate column from DatVar, so a sort or filter that needs both must
            ' name both. A DataView sort string of "DatVar, OraVar" orders by DatVar first and
            ' uses OraVar only to break ties.
            dcOraVar = New System.Data.DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Text of up to 4 characters; nothing here checks the content.
            dcOraVar.MaxLength = 4
            Me.Columns.Add(dcOraVar)

            ' Like every column here without a default, FlagEdit holds DBNull.Value in a new row
            ' until something writes it, not an empty string. Code that tests the flag must treat
            ' DBNull apart from "" and from a space, because all three are different stored
            ' states.
            dcFlagEdit = New System.Data.DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            Me.Columns.Add(dcFlagEdit)

            ' ChiavePadre is the fifth column this method adds. Counting FLAG as 0, it sits at
            ' ordinal 4 and ChiaveCustom at 5. Positional readers of the key depend on those two
            ' slots.
            dcChiavePadre = New System.Data.DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' At most 4 characters. As a key column, a longer value is rejected on assignment
            ' rather than cut.
            dcChiavePadre.MaxLength = 4
            ' The "PK" entry is only metadata in ExtendedProperties; ADO.NET itself attaches
            ' no behaviour to it. The rule actually enforced is the unique constraint at the
            ' end of this method, which also includes Sys_NumArc, and Sys_NumArc carries no
            ' such entry. Code that lists key columns by reading this entry therefore finds
            ' ChiavePadre and ChiaveCustom only.
            dcChiavePadre.ExtendedProperties.Add("PK", True)
            ' Once the primary-key constraint at the end of the method is in place, the table's
            ' PrimaryKey lists ChiavePadre, ChiaveCustom and Sys_NumArc in that order. Rows.Find
            ' expects its three values in the same order, as in Find(New Object() {padre, custom,
            ' numArc}). Values passed in another order are matched against the wrong columns and
            ' usually find nothing.
            Me.Columns.Add(dcChiavePadre)

            ' AllowDBNull is left at its default here, but making a column part of a table's
            ' primary key switches AllowDBNull off in ADO.NET. After InitClass has run, a row with
            ' no ChiaveCustom, ChiavePadre or Sys_NumArc value cannot be added to Rows.
            dcChiaveCustom = New System.Data.DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' At most 3 characters, and part of the key like ChiavePadre.
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            ' ChiaveCustom allows 3 characters and ChiavePadre 4. A four-character value that is
            ' valid in ChiavePadre therefore cannot be moved into ChiaveCustom: the assignment
            ' throws instead of keeping the first three characters.
            Me.Columns.Add(dcChiaveCustom)

            ' Short columns take whole numbers from -32768 to 32767; anything outside that
            ' range raises an exception on assignment instead of wrapping around.
            dcProvenienza = New System.Data.DataColumn("Provenienza", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' The value read back from Provenienza is a boxed Short, not a Provenienza enum value.
            ' A TypeOf test against the enum type is therefore false even when the stored number
            ' is 2.
            Me.Columns.Add(dcProvenienza)

            ' ForzaQuadro and QuadroChiuso take one character each. A Boolean written here is
            ' first turned into its text, and True becomes the four-character "True", so the
            ' assignment fails. A flag meant as yes or no has to be written as a single character.
            dcForzaQuadro = New System.Data.DataColumn("ForzaQuadro", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcForzaQuadro.MaxLength = 1
            Me.Columns.Add(dcForzaQuadro)

            ' QuadroChiuso is stored apart from ForzaQuadro. The table has no rule that links the
            ' two or forbids any combination of their characters.
            dcQuadroChiuso = New System.Data.DataColumn("QuadroChiuso", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcQuadroChiuso.MaxLength = 1
            Me.Columns.Add(dcQuadroChiuso)

            ' Short, so whole numbers from -32768 to 32767 only; the same holds for
            ' CausaEsclStudi below.
            dcCalc_G = New System.Data.DataColumn("Calc_G", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' Calc_G is a Short number, unlike the one-character text flags before it. A Select
            ' filter on it uses a bare number, as in "Calc_G = 1", while the text flags use quoted
            ' text, as in "ForzaQuadro = '1'".
            Me.Columns.Add(dcCalc_G)

            ' G1Codif has the same 6-character limit as CodAteco, and G1DesAt the same 46 as
            ' DesAteco. A code and description that fit one pair always fit the other pair,
            ' although nothing in the table copies values between them.
            dcG1Codif = New System.Data.DataColumn("G1Codif", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcG1Codif.MaxLength = 6
            Me.Columns.Add(dcG1Codif)

            ' Up to 46 characters; longer descriptions must be shortened before assignment or
            ' the set fails.
            dcG1DesAt = New System.Data.DataColumn("G1DesAt", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcG1DesAt.MaxLength = 46
            Me.Columns.Add(dcG1DesAt)

            ' CausaEsclStudi stores a number, not text. Text such as "05" is converted on
            ' assignment and kept as 5, so the leading zero is gone when the value is read back.
            dcCausaEsclStudi = New System.Data.DataColumn("CausaEsclStudi", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCausaEsclStudi)

            ' IndAt allows 30 characters and ComAt only 28. A text of 29 or 30 characters fits
            ' IndAt but is refused by ComAt, because each column checks only its own limit.
            dcIndAt = New System.Data.DataColumn("IndAt", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcIndAt.MaxLength = 30
            Me.Columns.Add(dcIndAt)

            ' Four characters at most, kept as text so leading zeros survive.
            dcCodCom = New System.Data.DataColumn("CodCom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' CodCom, ComAt, CapAt and ProAt are independent columns. The table does not check
            ' that their values agree with one another.
            dcCodCom.MaxLength = 4
            Me.Columns.Add(dcCodCom)

            dcComAt = New System.Data.DataColumn("ComAt", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcComAt.MaxLength = 28
            Me.Columns.Add(dcComAt)

            ' Held as text rather than a number, so a value such as 00123 keeps its leading
            ' zeros, which a numeric column would drop. Five characters at most.
            dcCapAt = New System.Data.DataColumn("CapAt", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' A number assigned here is converted to its plain text without padding. The Integer
            ' 123 is stored as "123", a different value from "00123", and a later text comparison
            ' treats the two as unequal.
            dcCapAt.MaxLength = 5
            Me.Columns.Add(dcCapAt)

            ' Two characters at most.
            dcProAt = New System.Data.DataColumn("ProAt", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Two characters are kept exactly as given, in upper or lower case. Only the
            ' CaseSensitive setting decides whether filters and the key treat "ab" and "AB" as
            ' equal.
            dcProAt.MaxLength = 2
            Me.Columns.Add(dcProAt)

            ' CodAteco is text like G1Codif. A code assigned from a number loses any leading zero,
            ' so the number 12345 is stored as "12345", which differs from "012345".
            dcCodAteco = New System.Data.DataColumn("CodAteco", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodAteco.MaxLength = 6
            Me.Columns.Add(dcCodAteco)

            dcDesAteco = New System.Data.DataColumn("DesAteco", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDesAteco.MaxLength = 46
            Me.Columns.Add(dcDesAteco)

            ' Stored as text of at most 8 characters. The table checks only the length, so any
            ' 8 characters are accepted and no ordering or comparison as a date is possible
            ' without parsing.
            dcDatCessAtt = New System.Data.DataColumn("DatCessAtt", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' An empty string is a real value of length 0, distinct from DBNull.
            ' Select("DatCessAtt IS NULL") finds only rows where the column was never written or
            ' was set to DBNull, not rows holding "".
            dcDatCessAtt.MaxLength = 8
            Me.Columns.Add(dcDatCessAtt)

            ' RegForfSucc, NoDetrArt13c5, ImpFam, AzCong and BarArt accept any single character.
            ' The table has no list of allowed values for any of them.
            dcRegForfSucc = New System.Data.DataColumn("RegForfSucc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcRegForfSucc.MaxLength = 1
            Me.Columns.Add(dcRegForfSucc)

            dcNoDetrArt13c5 = New System.Data.DataColumn("NoDetrArt13c5", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcNoDetrArt13c5.MaxLength = 1
            Me.Columns.Add(dcNoDetrArt13c5)

            ' Short count; the same range of -32768 to 32767 applies, and nothing here forbids
            ' negative values.
            dcNumModImpFam = New System.Data.DataColumn("NumModImpFam", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' NumModImpFam is stored apart from ImpFam. The table neither requires ImpFam when the
            ' count is above 0 nor clears the count when ImpFam is empty.
            Me.Columns.Add(dcNumModImpFam)

            dcImpFam = New System.Data.DataColumn("ImpFam", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcImpFam.MaxLength = 1
            Me.Columns.Add(dcImpFam)

            dcAzCong = New System.Data.DataColumn("AzCong", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAzCong.MaxLength = 1
            Me.Columns.Add(dcAzCong)

            ' Unlike most amounts, this column is Decimal, so fractions are kept as given; no
            ' precision or scale is fixed here. Copying it into a Long column rounds it half
            ' to even, for example 50.5 to 50.
            dcQuotaImpresa = New System.Data.DataColumn("QuotaImpresa", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' Compute("Sum(QuotaImpresa)", "") on this column returns a Decimal and skips rows
            ' that hold DBNull. When every row holds DBNull, the result is DBNull rather than 0,
            ' so callers must test for it before using it as a number.
            Me.Columns.Add(dcQuotaImpresa)

            ' Amount columns of type Long hold whole numbers only. A value with a fraction
            ' assigned here is rounded half to even, not truncated: 1234.5 becomes 1234 and
            ' 1235.5 becomes 1236. Text that is not a whole number is rejected with an
            ' exception rather than stored.
            dcMaggIVATot = New System.Data.DataColumn("MaggIVATot", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' A new row holds DBNull here, not 0, because the column has no default value. Code
            ' that adds amounts taken from a row must map DBNull to 0 itself, or the arithmetic
            ' fails.
            Me.Columns.Add(dcMaggIVATot)

            ' MaggIVAPar is stored beside MaggIVATot with no rule between them. A partial amount
            ' larger than the total is accepted.
            dcMaggIVAPar = New System.Data.DataColumn("MaggIVAPar", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcMaggIVAPar)

            dcRicArt85_DedForf = New System.Data.DataColumn("RicArt85_DedForf", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRicArt85_DedForf)

            ' A Short flag among Long amounts; the amount columns next to it are not tied to
            ' its value by the table.
            dcRicArt85_FlagDed = New System.Data.DataColumn("RicArt85_FlagDed", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' When True is written through the row's indexer, the column's own conversion stores
            ' 1. In Visual Basic, CShort(True) is -1, so a value converted with CShort before
            ' assignment arrives as -1. The same flag can therefore hold 1 or -1 depending on the
            ' route taken. Readers that test for a fixed number must agree with whichever route
            ' the writers use.
            Me.Columns.Add(dcRicArt85_FlagDed)

            dcRicaviAggio = New System.Data.DataColumn("RicaviAggio", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' The Long range reaches about 9.2 quintillion in either direction, so the column does
            ' not limit ordinary amounts. A Visual Basic Long addition that goes past that range
            ' raises an OverflowException before any value reaches the row.
            Me.Columns.Add(dcRicaviAggio)

            dcBarArt = New System.Data.DataColumn("BarArt", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcBarArt.MaxLength = 1
            Me.Columns.Add(dcBarArt)

            ' The _c1 and _c2 suffixes only tell the two columns apart. The table does not relate
            ' either of them to RicArt85_DedForf, or to AltriRicArt85c1, whose name has no
            ' underscore before c1.
            dcRicArt85_c1 = New System.Data.DataColumn("RicArt85_c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRicArt85_c1)

            dcRicArt85_c2 = New System.Data.DataColumn("RicArt85_c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRicArt85_c2)

            ' DataSet.WriteXml writes no element for a column that holds DBNull. An amount never
            ' written in a row is therefore absent from the XML and comes back as DBNull, not 0,
            ' when the XML is read again.
            dcAltriRicavi = New System.Data.DataColumn("AltriRicavi", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAltriRicavi)

            ' Negative amounts are accepted in this column and in every other Long column of the
            ' table, because none of them has a constraint on its sign.
            dcPlusvCessPartecip = New System.Data.DataColumn("PlusvCessPartecip", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPlusvCessPartecip)

            dcAltriRicArt85c1 = New System.Data.DataColumn("AltriRicArt85c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAltriRicArt85c1)

            dcRicAltro = New System.Data.DataColumn("RicAltro", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRicAltro)

            dcAdegParStudi = New System.Data.DataColumn("AdegParStudi", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAdegParStudi)

            dcRicNoAnnotati = New System.Data.DataColumn("RicNoAnnotati", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRicNoAnnotati)

            ' The capital-gain columns are added in this order: PlusvAut_daAltA _c1/_c2,
            ' PlusvNoRateizz _c1/_c2, PlusvRamoAz_c1, then PlusvAut _c1/_c2. PlusvRamoAz has only
            ' a _c1 column, so a loop that builds a _c2 name for every prefix finds no
            ' PlusvRamoAz_c2.
            dcPlusvAut_daAltA_c1 = New System.Data.DataColumn("PlusvAut_daAltA_c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPlusvAut_daAltA_c1)

            dcPlusvAut_daAltA_c2 = New System.Data.DataColumn("PlusvAut_daAltA_c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPlusvAut_daAltA_c2)

            dcPlusvNoRateizz_c1 = New System.Data.DataColumn("PlusvNoRateizz_c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPlusvNoRateizz_c1)

            dcPlusvNoRateizz_c2 = New System.Data.DataColumn("PlusvNoRateizz_c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPlusvNoRateizz_c2)

            dcPlusvRamoAz_c1 = New System.Data.DataColumn("PlusvRamoAz_c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPlusvRamoAz_c1)

            dcPlusvAut_c1 = New System.Data.DataColumn("PlusvAut_c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPlusvAut_c1)

            dcPlusvAut_c2 = New System.Data.DataColumn("PlusvAut_c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPlusvAut_c2)

            ' ContrAut_daAltA, ContrNoRateizz and ContrAut follow the same prefixes as the Plusv
            ' columns before them. Each is a single Long column with no _c1/_c2 split, so code
            ' that expects the two-column pattern here finds neither suffix.
            dcContrAut_daAltA = New System.Data.DataColumn("ContrAut_daAltA", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcContrAut_daAltA)

            dcContrNoRateizz = New System.Data.DataColumn("ContrNoRateizz", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcContrNoRateizz)

            dcContrAut = New System.Data.DataColumn("ContrAut", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcContrAut)

            ' Terreni and Fabbricati are amounts. The Short columns FlagTerreni and
            ' FlagFabbricati, which share their names, are added near the end of the method, so
            ' positional code cannot assume a flag sits next to its amount.
            dcTerreni = New System.Data.DataColumn("Terreni", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTerreni)

            dcFabbricati = New System.Data.DataColumn("Fabbricati", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcFabbricati)

            ' CompPosDivAltriPF and CompPosDivAltAPF differ only in the middle of the name:
            ' AltriPF against AltAPF. They are two separate columns. The negative side repeats the
            ' pattern with CompNegDivAltriPF and CompNegDivAltAPF.
            dcCompPosDivAltriPF = New System.Data.DataColumn("CompPosDivAltriPF", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCompPosDivAltriPF)

            dcCompPosDivAltAPF = New System.Data.DataColumn("CompPosDivAltAPF", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCompPosDivAltAPF)

            ' Totals such as this one are plain stored columns, not expression columns. They
            ' do not follow changes to the columns they summarise: whoever writes a part must
            ' also write the total, or the two disagree. The same holds for TotAltriCompPos,
            ' TotCompPos, TotEsistIniziali, TotSpeseLavDip, TotCompNegPF, TotAltriCompNeg,
            ' TotCompNeg, the _TOT columns and the other Tot columns below.
            dcTotCompPosPF = New System.Data.DataColumn("TotCompPosPF", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotCompPosPF)

            ' Codes and amounts of this block are added as separate columns: each 2-character
            ' VarAumCodNN is followed by a Long column. For most numbers the amount column is
            ' VarAumValNN. Codes 03, 08, 09, 10 and 11 have no VarAumValNN; the column after
            ' each of them carries its own name, such as AlloggiSociali. Code that builds the
            ' amount column name from the code number must handle these cases.
            dcVarAumCod01 = New System.Data.DataColumn("VarAumCod01", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Numbering is not contiguous. VarAum codes 05, 07, 18, 19, 20 and 23 have no
            ' columns, and VarDim codes 01, 18, 24, 25, 32, 33, 35, 39, 40, 46, 48, 51 and 52
            ' have none. A loop over a numeric range must skip the missing numbers, or its
            ' lookups by name fail.
            dcVarAumCod01.MaxLength = 2
            ' Because the code column is text, assigning the number 1 stores "1", a different
            ' value from "01". A filter of VarAumCod01 = '01' does not match a row written that
            ' way, so writers must supply the two-character form themselves.
            Me.Columns.Add(dcVarAumCod01)

            ' A code does not require an amount, nor an amount a code. A row may hold VarAumCod01
            ' and leave VarAumVal01 as DBNull, and the table accepts it.
            dcVarAumVal01 = New System.Data.DataColumn("VarAumVal01", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarAumVal01)

            dcVarAumCod02 = New System.Data.DataColumn("VarAumCod02", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarAumCod02.MaxLength = 2
            Me.Columns.Add(dcVarAumCod02)

            dcVarAumVal02 = New System.Data.DataColumn("VarAumVal02", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarAumVal02)

            dcVarAumCod03 = New System.Data.DataColumn("VarAumCod03", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarAumCod03.MaxLength = 2
            Me.Columns.Add(dcVarAumCod03)

            ' AlloggiSociali is the amount slot of code 03 and follows VarAumCod03 directly. Code
            ' that reads the column after each code by ordinal reaches it. Code that builds the
            ' name VarAumVal03 does not.
            dcAlloggiSociali = New System.Data.DataColumn("AlloggiSociali", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAlloggiSociali)

            dcVarAumCod04 = New System.Data.DataColumn("VarAumCod04", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarAumCod04.MaxLength = 2
            Me.Columns.Add(dcVarAumCod04)

            dcVarAumVal04 = New System.Data.DataColumn("VarAumVal04", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarAumVal04)

            dcVarAumCod06 = New System.Data.DataColumn("VarAumCod06", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarAumCod06.MaxLength = 2
            Me.Columns.Add(dcVarAumCod06)

            dcVarAumVal06 = New System.Data.DataColumn("VarAumVal06", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarAumVal06)

            dcVarAumCod08 = New System.Data.DataColumn("VarAumCod08", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarAumCod08.MaxLength = 2
            Me.Columns.Add(dcVarAumCod08)

            ' UtiliSoggEstero, RedditoDaTrust, RecRetiImprese and PlusvResidenzaEstero fill the
            ' amount slots of codes 08, 09, 10 and 11, in that order. Each one is added right
            ' after its code column.
            dcUtiliSoggEstero = New System.Data.DataColumn("UtiliSoggEstero", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcUtiliSoggEstero)

            dcVarAumCod09 = New System.Data.DataColumn("VarAumCod09", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarAumCod09.MaxLength = 2
            Me.Columns.Add(dcVarAumCod09)

            dcRedditoDaTrust = New System.Data.DataColumn("RedditoDaTrust", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRedditoDaTrust)

            dcVarAumCod10 = New System.Data.DataColumn("VarAumCod10", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarAumCod10.MaxLength = 2
            Me.Columns.Add(dcVarAumCod10)

            dcRecRetiImprese = New System.Data.DataColumn("RecRetiImprese", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRecRetiImprese)

            dcVarAumCod11 = New System.Data.DataColumn("VarAumCod11", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarAumCod11.MaxLength = 2
            Me.Columns.Add(dcVarAumCod11)

            dcPlusvResidenzaEstero = New System.Data.DataColumn("PlusvResidenzaEstero", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPlusvResidenzaEstero)

            dcVarAumCod12 = New System.Data.DataColumn("VarAumCod12", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarAumCod12.MaxLength = 2
            Me.Columns.Add(dcVarAumCod12)

            dcVarAumVal12 = New System.Data.DataColumn("VarAumVal12", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarAumVal12)

            dcVarAumCod13 = New System.Data.DataColumn("VarAumCod13", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarAumCod13.MaxLength = 2
            Me.Columns.Add(dcVarAumCod13)

            dcVarAumVal13 = New System.Data.DataColumn("VarAumVal13", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarAumVal13)

            dcVarAumCod14 = New System.Data.DataColumn("VarAumCod14", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarAumCod14.MaxLength = 2
            Me.Columns.Add(dcVarAumCod14)

            dcVarAumVal14 = New System.Data.DataColumn("VarAumVal14", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarAumVal14)

            dcVarAumCod15 = New System.Data.DataColumn("VarAumCod15", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarAumCod15.MaxLength = 2
            Me.Columns.Add(dcVarAumCod15)

            dcVarAumVal15 = New System.Data.DataColumn("VarAumVal15", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarAumVal15)

            dcVarAumCod16 = New System.Data.DataColumn("VarAumCod16", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarAumCod16.MaxLength = 2
            Me.Columns.Add(dcVarAumCod16)

            dcVarAumVal16 = New System.Data.DataColumn("VarAumVal16", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarAumVal16)

            dcVarAumCod17 = New System.Data.DataColumn("VarAumCod17", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarAumCod17.MaxLength = 2
            Me.Columns.Add(dcVarAumCod17)

            dcVarAumVal17 = New System.Data.DataColumn("VarAumVal17", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarAumVal17)

            ' VarAumVal20 is added with no VarAumCod20 before it, so it follows VarAumVal17 and
            ' breaks the code-then-amount alternation. A lookup of VarAumVal20 by name succeeds,
            ' while VarAumCod20 finds nothing. Code that pairs each amount with the column just
            ' before it would wrongly give VarAumVal20 to VarAumVal17.
            dcVarAumVal20 = New System.Data.DataColumn("VarAumVal20", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarAumVal20)

            ' From VarAumCod21 the alternation of code and amount starts again. Codes 21, 22, 24,
            ' 25 and 26 each have a VarAumValNN column right after them.
            dcVarAumCod21 = New System.Data.DataColumn("VarAumCod21", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarAumCod21.MaxLength = 2
            Me.Columns.Add(dcVarAumCod21)

            dcVarAumVal21 = New System.Data.DataColumn("VarAumVal21", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarAumVal21)

            dcVarAumCod22 = New System.Data.DataColumn("VarAumCod22", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarAumCod22.MaxLength = 2
            Me.Columns.Add(dcVarAumCod22)

            dcVarAumVal22 = New System.Data.DataColumn("VarAumVal22", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarAumVal22)

            dcVarAumCod24 = New System.Data.DataColumn("VarAumCod24", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarAumCod24.MaxLength = 2
            Me.Columns.Add(dcVarAumCod24)

            dcVarAumVal24 = New System.Data.DataColumn("VarAumVal24", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarAumVal24)

            dcVarAumCod25 = New System.Data.DataColumn("VarAumCod25", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarAumCod25.MaxLength = 2
            Me.Columns.Add(dcVarAumCod25)

            dcVarAumVal25 = New System.Data.DataColumn("VarAumVal25", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarAumVal25)

            dcVarAumCod26 = New System.Data.DataColumn("VarAumCod26", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarAumCod26.MaxLength = 2
            Me.Columns.Add(dcVarAumCod26)

            dcVarAumVal26 = New System.Data.DataColumn("VarAumVal26", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarAumVal26)

            ' There is no VarAumVal99 in this table. The Long column added right after this
            ' code is AltriCompPosDivSucc. The negative block differs here: VarDimCod99 does
            ' have a VarDimVal99.
            dcVarAumCod99 = New System.Data.DataColumn("VarAumCod99", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarAumCod99.MaxLength = 2
            Me.Columns.Add(dcVarAumCod99)

            dcAltriCompPosDivSucc = New System.Data.DataColumn("AltriCompPosDivSucc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAltriCompPosDivSucc)

            dcTotAltriCompPos = New System.Data.DataColumn("TotAltriCompPos", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotAltriCompPos)

            dcTotCompPos = New System.Data.DataColumn("TotCompPos", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotCompPos)

            ' EsistInizialiArt92, Art93 and Art94 have matching RimFinaliArt92, Art93 and Art94
            ' columns much later in the method, in the same suffix order. The two groups are
            ' stored apart, and neither is filled from the other.
            dcEsistInizialiArt92 = New System.Data.DataColumn("EsistInizialiArt92", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcEsistInizialiArt92)

            dcEsistInizialiArt93 = New System.Data.DataColumn("EsistInizialiArt93", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcEsistInizialiArt93)

            dcEsistInizialiArt94 = New System.Data.DataColumn("EsistInizialiArt94", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcEsistInizialiArt94)

            dcTotEsistIniziali = New System.Data.DataColumn("TotEsistIniziali", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotEsistIniziali)

            ' CostiMatPrime and the three cost columns after it are independent Long values. Like
            ' the other amounts, each holds DBNull in a new row until it is written.
            dcCostiMatPrime = New System.Data.DataColumn("CostiMatPrime", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCostiMatPrime)

            dcCostiAggFisso = New System.Data.DataColumn("CostiAggFisso", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCostiAggFisso)

            dcCostiAggDistr = New System.Data.DataColumn("CostiAggDistr", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCostiAggDistr)

            dcCostiDistr = New System.Data.DataColumn("CostiDistr", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCostiDistr)

            dcAltreSpeseLavDip = New System.Data.DataColumn("AltreSpeseLavDip", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAltreSpeseLavDip)

            ' Day counts are Short, so they top out at 32767. A fractional count is rounded
            ' half to even on assignment.
            dcNumGGIta = New System.Data.DataColumn("NumGGIta", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcNumGGIta)

            dcNumGGEst = New System.Data.DataColumn("NumGGEst", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' NumGGIta and NumGGEst are separate Shorts, and their sum is neither stored nor
            ' checked here. Writing such a sum into a Short column fails once it passes 32767; for
            ' example, 20000 + 20000 = 40000 is refused.
            Me.Columns.Add(dcNumGGEst)

            ' SpeTrasCorr is a plain stored amount. The day counts before it and the deduction
            ' flag after it do not change it.
            dcSpeTrasCorr = New System.Data.DataColumn("SpeTrasCorr", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSpeTrasCorr)

            ' Short flag stored separately from DedComplessiva; the table does not clear or
            ' fill the amount when the flag changes.
            dcFlagDedArt95c4 = New System.Data.DataColumn("FlagDedArt95c4", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcFlagDedArt95c4)

            dcDedComplessiva = New System.Data.DataColumn("DedComplessiva", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcDedComplessiva)

            ' G15SpeLavDip, G15DiCuiProf and G15CoCoCo are three unrelated Long columns as far as
            ' the table goes. Nothing keeps G15DiCuiProf within G15SpeLavDip.
            dcG15SpeLavDip = New System.Data.DataColumn("G15SpeLavDip", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcG15SpeLavDip)

            dcG15DiCuiProf = New System.Data.DataColumn("G15DiCuiProf", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcG15DiCuiProf)

            dcG15CoCoCo = New System.Data.DataColumn("G15CoCoCo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcG15CoCoCo)

            dcTotSpeseLavDip = New System.Data.DataColumn("TotSpeseLavDip", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotSpeseLavDip)

            dcUtiliAssociati = New System.Data.DataColumn("UtiliAssociati", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcUtiliAssociati)

            ' QuoteAmmortamento and AmmBeniMobili are stored separately. A change to one is not
            ' reflected in the other.
            dcQuoteAmmortamento = New System.Data.DataColumn("QuoteAmmortamento", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcQuoteAmmortamento)

            dcAmmBeniMobili = New System.Data.DataColumn("AmmBeniMobili", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAmmBeniMobili)

            dcBeniNoSupEuro516 = New System.Data.DataColumn("BeniNoSupEuro516", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcBeniNoSupEuro516)

            ' CanoniLocFinanziaria, CostiGodiTerzi, CanoniImmobili and BeniLocNoFin are added in
            ' this order as independent Long columns. No sum of them is kept by the table.
            dcCanoniLocFinanziaria = New System.Data.DataColumn("CanoniLocFinanziaria", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCanoniLocFinanziaria)

            dcCostiGodiTerzi = New System.Data.DataColumn("CostiGodiTerzi", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCostiGodiTerzi)

            dcCanoniImmobili = New System.Data.DataColumn("CanoniImmobili", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCanoniImmobili)

            dcBeniLocNoFin = New System.Data.DataColumn("BeniLocNoFin", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcBeniLocNoFin)

            ' MinusvOrd and MinusvCessPart are separate amounts. MinusvCessPart on the cost side
            ' and PlusvCessPartecip on the revenue side are likewise separate, with no offset
            ' between them.
            dcMinusvOrd = New System.Data.DataColumn("MinusvOrd", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcMinusvOrd)

            dcMinusvCessPart = New System.Data.DataColumn("MinusvCessPart", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcMinusvCessPart)

            dcImpTassDed = New System.Data.DataColumn("ImpTassDed", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcImpTassDed)

            dcContrQuotDed = New System.Data.DataColumn("ContrQuotDed", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcContrQuotDed)

            dcSpesePiuEs = New System.Data.DataColumn("SpesePiuEs", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSpesePiuEs)

            dcAltreSpPiuEsDed = New System.Data.DataColumn("AltreSpPiuEsDed", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAltreSpPiuEsDed)

            ' SpeRappDed100, SpeDedParziale and SpeDedParziale75 are plain stored amounts. The
            ' table computes no ratio between them, so whatever is written to each is kept as it
            ' is.
            dcSpeRappDed100 = New System.Data.DataColumn("SpeRappDed100", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSpeRappDed100)

            dcSpeDedParziale = New System.Data.DataColumn("SpeDedParziale", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSpeDedParziale)

            dcSpeDedParziale75 = New System.Data.DataColumn("SpeDedParziale75", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSpeDedParziale75)

            dcRicGestCaratt = New System.Data.DataColumn("RicGestCaratt", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRicGestCaratt)

            dcRapprLimDed = New System.Data.DataColumn("RapprLimDed", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRapprLimDed)

            dcSpeseNewCostDed = New System.Data.DataColumn("SpeseNewCostDed", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSpeseNewCostDed)

            ' SpeAlbDed is stored apart from SpeAlb, and nothing keeps the deductible part at or
            ' below SpeAlb.
            dcSpeAlb = New System.Data.DataColumn("SpeAlb", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSpeAlb)

            dcSpeAlbDed = New System.Data.DataColumn("SpeAlbDed", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSpeAlbDed)

            dcSpBeniUsoProm = New System.Data.DataColumn("SpBeniUsoProm", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSpBeniUsoProm)

            dcAltreSpDedRicavi = New System.Data.DataColumn("AltreSpDedRicavi", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAltreSpDedRicavi)

            ' SpManutComp and SpManutDedEs are two independent Long values. The table does not
            ' derive either one from the other.
            dcSpManutComp = New System.Data.DataColumn("SpManutComp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSpManutComp)

            dcSpManutDedEs = New System.Data.DataColumn("SpManutDedEs", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSpManutDedEs)

            ' NumGGComAut is a Short like the other day counts, so values above 32767 are refused.
            ' It is stored apart from NumGGItaAut, added two columns later.
            dcNumGGComAut = New System.Data.DataColumn("NumGGComAut", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcNumGGComAut)

            ' FlagDedArt66c5 is a Short flag, and DedForfAut is added right after it as a separate
            ' Long. Setting the flag neither fills nor clears the amount.
            dcFlagDedArt66c5 = New System.Data.DataColumn("FlagDedArt66c5", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcFlagDedArt66c5)

            dcDedForfAut = New System.Data.DataColumn("DedForfAut", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcDedForfAut)

            dcNumGGItaAut = New System.Data.DataColumn("NumGGItaAut", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcNumGGItaAut)

            ' FlagDedRegione and DedAutoRegione are a Short flag and a Long amount, each stored on
            ' its own. The table keeps no link between them.
            dcFlagDedRegione = New System.Data.DataColumn("FlagDedRegione", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcFlagDedRegione)

            dcDedAutoRegione = New System.Data.DataColumn("DedAutoRegione", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcDedAutoRegione)

            ' NumAutoMoto is a Short count, while DedAutoMoto right after it is Decimal. A count
            ' read from one and multiplied into the other must be converted by the caller, because
            ' the table computes nothing between them.
            dcNumAutoMoto = New System.Data.DataColumn("NumAutoMoto", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcNumAutoMoto)

            ' DedAutoMoto is Decimal, unlike the Long deduction columns around it, so its
            ' fraction survives until it is copied into a Long column.
            dcDedAutoMoto = New System.Data.DataColumn("DedAutoMoto", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcDedAutoMoto)

            ' FlagUlterioreDed and UlterioreDed form another flag-and-amount pair with no link
            ' inside the table.
            dcFlagUlterioreDed = New System.Data.DataColumn("FlagUlterioreDed", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcFlagUlterioreDed)

            dcUlterioreDed = New System.Data.DataColumn("UlterioreDed", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcUlterioreDed)

            ' CompNegDivAltriPF and CompNegDivAltAPF mirror the positive pair added earlier.
            ' TotCompNegPF follows them as their stored total.
            dcCompNegDivAltriPF = New System.Data.DataColumn("CompNegDivAltriPF", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCompNegDivAltriPF)

            dcCompNegDivAltAPF = New System.Data.DataColumn("CompNegDivAltAPF", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCompNegDivAltAPF)

            dcTotCompNegPF = New System.Data.DataColumn("TotCompNegPF", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotCompNegPF)

            dcAltriCompNegDivSucc = New System.Data.DataColumn("AltriCompNegDivSucc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAltriCompNegDivSucc)

            ' SpPubblicita is a Long amount that stands alone between TotCompNegPF-related columns
            ' and the VarDim block. Its ordinal comes just before VarDimCod02.
            dcSpPubblicita = New System.Data.DataColumn("SpPubblicita", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSpPubblicita)

            ' Same layout as the VarAum block: a 2-character code followed by a Long amount.
            ' Codes 08, 14, 15 and 23 have no VarDimValNN. After VarDimCod08 comes TotSpeRapp.
            ' After VarDimCod14 come FlagIrapVirtuale10 and IrapVirtuale10. After VarDimCod15
            ' come FlagIrapPersDip and IrapDipendente. After VarDimCod23 comes ImuDed.
            dcVarDimCod02 = New System.Data.DataColumn("VarDimCod02", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod02.MaxLength = 2
            ' The same rule as in the positive block applies: assigning the number 2 stores "2",
            ' not "02". Writers must format the code to two characters themselves.
            Me.Columns.Add(dcVarDimCod02)

            dcVarDimVal02 = New System.Data.DataColumn("VarDimVal02", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal02)

            dcVarDimCod03 = New System.Data.DataColumn("VarDimCod03", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod03.MaxLength = 2
            Me.Columns.Add(dcVarDimCod03)

            dcVarDimVal03 = New System.Data.DataColumn("VarDimVal03", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal03)

            dcVarDimCod04 = New System.Data.DataColumn("VarDimCod04", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod04.MaxLength = 2
            Me.Columns.Add(dcVarDimCod04)

            dcVarDimVal04 = New System.Data.DataColumn("VarDimVal04", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal04)

            dcVarDimCod05 = New System.Data.DataColumn("VarDimCod05", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod05.MaxLength = 2
            Me.Columns.Add(dcVarDimCod05)

            dcVarDimVal05 = New System.Data.DataColumn("VarDimVal05", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal05)

            dcVarDimCod06 = New System.Data.DataColumn("VarDimCod06", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod06.MaxLength = 2
            Me.Columns.Add(dcVarDimCod06)

            dcVarDimVal06 = New System.Data.DataColumn("VarDimVal06", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal06)

            dcVarDimCod07 = New System.Data.DataColumn("VarDimCod07", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod07.MaxLength = 2
            Me.Columns.Add(dcVarDimCod07)

            dcVarDimVal07 = New System.Data.DataColumn("VarDimVal07", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal07)

            dcVarDimCod08 = New System.Data.DataColumn("VarDimCod08", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod08.MaxLength = 2
            Me.Columns.Add(dcVarDimCod08)

            ' TotSpeRapp fills the amount slot of VarDimCod08, but its name marks it as a total.
            ' Like the other totals, it holds whatever was last written to it.
            dcTotSpeRapp = New System.Data.DataColumn("TotSpeRapp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotSpeRapp)

            dcVarDimCod09 = New System.Data.DataColumn("VarDimCod09", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod09.MaxLength = 2
            Me.Columns.Add(dcVarDimCod09)

            dcVarDimVal09 = New System.Data.DataColumn("VarDimVal09", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal09)

            dcVarDimCod10 = New System.Data.DataColumn("VarDimCod10", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod10.MaxLength = 2
            Me.Columns.Add(dcVarDimCod10)

            dcVarDimVal10 = New System.Data.DataColumn("VarDimVal10", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal10)

            dcVarDimCod11 = New System.Data.DataColumn("VarDimCod11", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod11.MaxLength = 2
            Me.Columns.Add(dcVarDimCod11)

            dcVarDimVal11 = New System.Data.DataColumn("VarDimVal11", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal11)

            dcVarDimCod12 = New System.Data.DataColumn("VarDimCod12", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod12.MaxLength = 2
            Me.Columns.Add(dcVarDimCod12)

            dcVarDimVal12 = New System.Data.DataColumn("VarDimVal12", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal12)

            dcVarDimCod13 = New System.Data.DataColumn("VarDimCod13", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod13.MaxLength = 2
            Me.Columns.Add(dcVarDimCod13)

            dcVarDimVal13 = New System.Data.DataColumn("VarDimVal13", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal13)

            dcVarDimCod14 = New System.Data.DataColumn("VarDimCod14", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod14.MaxLength = 2
            Me.Columns.Add(dcVarDimCod14)

            ' The flag and amount added after VarDimCod14 are a Short and a Long stored
            ' separately. Setting the flag does not fill or clear the amount.
            dcFlagIrapVirtuale10 = New System.Data.DataColumn("FlagIrapVirtuale10", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcFlagIrapVirtuale10)

            dcIrapVirtuale10 = New System.Data.DataColumn("IrapVirtuale10", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcIrapVirtuale10)

            dcVarDimCod15 = New System.Data.DataColumn("VarDimCod15", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod15.MaxLength = 2
            Me.Columns.Add(dcVarDimCod15)

            ' Same arrangement as the previous flag: a Short flag followed by a separate Long
            ' amount, both after VarDimCod15.
            dcFlagIrapPersDip = New System.Data.DataColumn("FlagIrapPersDip", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcFlagIrapPersDip)

            dcIrapDipendente = New System.Data.DataColumn("IrapDipendente", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcIrapDipendente)

            dcVarDimCod16 = New System.Data.DataColumn("VarDimCod16", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod16.MaxLength = 2
            Me.Columns.Add(dcVarDimCod16)

            dcVarDimVal16 = New System.Data.DataColumn("VarDimVal16", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal16)

            dcVarDimCod17 = New System.Data.DataColumn("VarDimCod17", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod17.MaxLength = 2
            Me.Columns.Add(dcVarDimCod17)

            dcVarDimVal17 = New System.Data.DataColumn("VarDimVal17", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal17)

            dcVarDimCod19 = New System.Data.DataColumn("VarDimCod19", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod19.MaxLength = 2
            Me.Columns.Add(dcVarDimCod19)

            dcVarDimVal19 = New System.Data.DataColumn("VarDimVal19", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal19)

            dcVarDimCod20 = New System.Data.DataColumn("VarDimCod20", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod20.MaxLength = 2
            Me.Columns.Add(dcVarDimCod20)

            dcVarDimVal20 = New System.Data.DataColumn("VarDimVal20", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal20)

            dcVarDimCod21 = New System.Data.DataColumn("VarDimCod21", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod21.MaxLength = 2
            Me.Columns.Add(dcVarDimCod21)

            dcVarDimVal21 = New System.Data.DataColumn("VarDimVal21", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal21)

            dcVarDimCod22 = New System.Data.DataColumn("VarDimCod22", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod22.MaxLength = 2
            Me.Columns.Add(dcVarDimCod22)

            dcVarDimVal22 = New System.Data.DataColumn("VarDimVal22", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal22)

            dcVarDimCod23 = New System.Data.DataColumn("VarDimCod23", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod23.MaxLength = 2
            Me.Columns.Add(dcVarDimCod23)

            dcImuDed = New System.Data.DataColumn("ImuDed", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcImuDed)

            dcVarDimCod26 = New System.Data.DataColumn("VarDimCod26", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod26.MaxLength = 2
            Me.Columns.Add(dcVarDimCod26)

            dcVarDimVal26 = New System.Data.DataColumn("VarDimVal26", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal26)

            dcVarDimCod27 = New System.Data.DataColumn("VarDimCod27", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod27.MaxLength = 2
            Me.Columns.Add(dcVarDimCod27)

            dcVarDimVal27 = New System.Data.DataColumn("VarDimVal27", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal27)

            dcVarDimCod28 = New System.Data.DataColumn("VarDimCod28", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod28.MaxLength = 2
            Me.Columns.Add(dcVarDimCod28)

            dcVarDimVal28 = New System.Data.DataColumn("VarDimVal28", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal28)

            dcVarDimCod29 = New System.Data.DataColumn("VarDimCod29", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod29.MaxLength = 2
            Me.Columns.Add(dcVarDimCod29)

            dcVarDimVal29 = New System.Data.DataColumn("VarDimVal29", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal29)

            dcVarDimCod30 = New System.Data.DataColumn("VarDimCod30", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod30.MaxLength = 2
            Me.Columns.Add(dcVarDimCod30)

            dcVarDimVal30 = New System.Data.DataColumn("VarDimVal30", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal30)

            dcVarDimCod31 = New System.Data.DataColumn("VarDimCod31", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod31.MaxLength = 2
            Me.Columns.Add(dcVarDimCod31)

            dcVarDimVal31 = New System.Data.DataColumn("VarDimVal31", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal31)

            dcVarDimCod34 = New System.Data.DataColumn("VarDimCod34", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod34.MaxLength = 2
            Me.Columns.Add(dcVarDimCod34)

            dcVarDimVal34 = New System.Data.DataColumn("VarDimVal34", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal34)

            ' VarDimVal35 is added right after VarDimVal34, with no VarDimCod35 at all. A lookup
            ' of VarDimVal35 succeeds while VarDimCod35 fails, and code that pairs each amount
            ' with the column before it would give VarDimVal35 to VarDimVal34.
            dcVarDimVal35 = New System.Data.DataColumn("VarDimVal35", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal35)

            dcVarDimCod36 = New System.Data.DataColumn("VarDimCod36", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod36.MaxLength = 2
            Me.Columns.Add(dcVarDimCod36)

            dcVarDimVal36 = New System.Data.DataColumn("VarDimVal36", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal36)

            dcVarDimCod37 = New System.Data.DataColumn("VarDimCod37", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod37.MaxLength = 2
            Me.Columns.Add(dcVarDimCod37)

            dcVarDimVal37 = New System.Data.DataColumn("VarDimVal37", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal37)

            dcVarDimCod38 = New System.Data.DataColumn("VarDimCod38", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod38.MaxLength = 2
            Me.Columns.Add(dcVarDimCod38)

            dcVarDimVal38 = New System.Data.DataColumn("VarDimVal38", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal38)

            dcVarDimCod41 = New System.Data.DataColumn("VarDimCod41", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod41.MaxLength = 2
            Me.Columns.Add(dcVarDimCod41)

            dcVarDimVal41 = New System.Data.DataColumn("VarDimVal41", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal41)

            dcVarDimCod42 = New System.Data.DataColumn("VarDimCod42", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod42.MaxLength = 2
            Me.Columns.Add(dcVarDimCod42)

            dcVarDimVal42 = New System.Data.DataColumn("VarDimVal42", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal42)

            dcVarDimCod43 = New System.Data.DataColumn("VarDimCod43", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod43.MaxLength = 2
            Me.Columns.Add(dcVarDimCod43)

            dcVarDimVal43 = New System.Data.DataColumn("VarDimVal43", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal43)

            dcVarDimCod44 = New System.Data.DataColumn("VarDimCod44", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod44.MaxLength = 2
            Me.Columns.Add(dcVarDimCod44)

            dcVarDimVal44 = New System.Data.DataColumn("VarDimVal44", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal44)

            dcVarDimCod45 = New System.Data.DataColumn("VarDimCod45", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod45.MaxLength = 2
            Me.Columns.Add(dcVarDimCod45)

            dcVarDimVal45 = New System.Data.DataColumn("VarDimVal45", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal45)

            ' VarDimVal46 stands without a VarDimCod46 and follows VarDimVal45 directly. Code that
            ' assumes each amount is preceded by its own code misreads this slot, just as with
            ' VarDimVal35.
            dcVarDimVal46 = New System.Data.DataColumn("VarDimVal46", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal46)

            dcVarDimCod47 = New System.Data.DataColumn("VarDimCod47", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod47.MaxLength = 2
            Me.Columns.Add(dcVarDimCod47)

            dcVarDimVal47 = New System.Data.DataColumn("VarDimVal47", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal47)

            dcVarDimCod49 = New System.Data.DataColumn("VarDimCod49", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod49.MaxLength = 2
            Me.Columns.Add(dcVarDimCod49)

            dcVarDimVal49 = New System.Data.DataColumn("VarDimVal49", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal49)

            dcVarDimCod50 = New System.Data.DataColumn("VarDimCod50", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod50.MaxLength = 2
            Me.Columns.Add(dcVarDimCod50)

            dcVarDimVal50 = New System.Data.DataColumn("VarDimVal50", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal50)

            dcVarDimCod53 = New System.Data.DataColumn("VarDimCod53", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod53.MaxLength = 2
            Me.Columns.Add(dcVarDimCod53)

            dcVarDimVal53 = New System.Data.DataColumn("VarDimVal53", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal53)

            dcVarDimCod54 = New System.Data.DataColumn("VarDimCod54", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod54.MaxLength = 2
            Me.Columns.Add(dcVarDimCod54)

            dcVarDimVal54 = New System.Data.DataColumn("VarDimVal54", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal54)

            dcVarDimCod55 = New System.Data.DataColumn("VarDimCod55", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod55.MaxLength = 2
            Me.Columns.Add(dcVarDimCod55)

            dcVarDimVal55 = New System.Data.DataColumn("VarDimVal55", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal55)

            dcVarDimCod56 = New System.Data.DataColumn("VarDimCod56", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod56.MaxLength = 2
            Me.Columns.Add(dcVarDimCod56)

            dcVarDimVal56 = New System.Data.DataColumn("VarDimVal56", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal56)

            dcVarDimCod57 = New System.Data.DataColumn("VarDimCod57", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod57.MaxLength = 2
            Me.Columns.Add(dcVarDimCod57)

            dcVarDimVal57 = New System.Data.DataColumn("VarDimVal57", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal57)

            dcVarDimCod99 = New System.Data.DataColumn("VarDimCod99", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod99.MaxLength = 2
            Me.Columns.Add(dcVarDimCod99)

            dcVarDimVal99 = New System.Data.DataColumn("VarDimVal99", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal99)

            dcTotAltriCompNeg = New System.Data.DataColumn("TotAltriCompNeg", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotAltriCompNeg)

            ' BonusCap and the columns after it up to ReddAttTrasf are single Long amounts. None
            ' has a code column, so the VarDim pairing ends at VarDimVal99.
            dcBonusCap = New System.Data.DataColumn("BonusCap", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcBonusCap)

            ' Only a _c2 column exists for PatentBox. A name built as PatentBox_c1 finds no column
            ' in this table.
            dcPatentBox_c2 = New System.Data.DataColumn("PatentBox_c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPatentBox_c2)

            dcDocumentazione = New System.Data.DataColumn("Documentazione", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcDocumentazione)

            ' EsNaviPescaC3, NaviRegrInt and NaviCrociera are separate Long values. EsNaviPescaC3
            ' ends in an upper-case C3 with no underscore, unlike the _c1/_c2 names elsewhere.
            dcEsNaviPescaC3 = New System.Data.DataColumn("EsNaviPescaC3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcEsNaviPescaC3)

            dcNaviRegrInt = New System.Data.DataColumn("NaviRegrInt", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcNaviRegrInt)

            dcNaviCrociera = New System.Data.DataColumn("NaviCrociera", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcNaviCrociera)

            dcReddAttTrasf = New System.Data.DataColumn("ReddAttTrasf", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcReddAttTrasf)

            dcReddDetTOT = New System.Data.DataColumn("ReddDetTOT", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcReddDetTOT)

            dcTotCompNeg = New System.Data.DataColumn("TotCompNeg", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotCompNeg)

            ' Differenza is stored, not derived from TotCompPos and TotCompNeg. A change to either
            ' of those leaves Differenza as it was until it is written again.
            dcDifferenza = New System.Data.DataColumn("Differenza", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcDifferenza)

            dcReddPart_c1 = New System.Data.DataColumn("ReddPart_c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcReddPart_c1)

            dcReddPart_c2 = New System.Data.DataColumn("ReddPart_c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcReddPart_c2)

            dcReddPart_c3 = New System.Data.DataColumn("ReddPart_c3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcReddPart_c3)

            dcReddPart_c3a = New System.Data.DataColumn("ReddPart_c3a", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcReddPart_c3a)

            dcReddPart_c3b = New System.Data.DataColumn("ReddPart_c3b", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcReddPart_c3b)

            dcReddPart_c3c = New System.Data.DataColumn("ReddPart_c3c", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcReddPart_c3c)

            ' This column is Short although the ReddPart columns around it are Long. Values
            ' outside -32768 to 32767 are rejected with an exception, so 40000 cannot be
            ' stored here even though it fits next door.
            dcReddPart_c3d = New System.Data.DataColumn("ReddPart_c3d", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcReddPart_c3d)

            dcReddPart_TOT = New System.Data.DataColumn("ReddPart_TOT", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcReddPart_TOT)

            dcPerdPart_c1 = New System.Data.DataColumn("PerdPart_c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPerdPart_c1)

            dcPerdPart_c2 = New System.Data.DataColumn("PerdPart_c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPerdPart_c2)

            dcPerdPart_c2a = New System.Data.DataColumn("PerdPart_c2a", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPerdPart_c2a)

            dcPerdPart_TOT = New System.Data.DataColumn("PerdPart_TOT", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPerdPart_TOT)

            dcPerditeNoComp = New System.Data.DataColumn("PerditeNoComp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPerditeNoComp)

            ' ReddLordo_c2 is added before PerdNoCompIll here. In the _Ires block further down,
            ' PerdNoCompIll_Ires comes before ReddLordo_c2_Ires. Code that maps the two blocks by
            ' position therefore swaps these two values.
            dcReddLordo_c2 = New System.Data.DataColumn("ReddLordo_c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcReddLordo_c2)

            dcPerdNoCompIll = New System.Data.DataColumn("PerdNoCompIll", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPerdNoCompIll)

            ' ErogLib_c1 has no _Ires twin: only ErogLib_c2 is repeated with the suffix. Its Short
            ' flag, ErogLib_c2_Flag, is added much later among the cost columns.
            dcErogLib_c1 = New System.Data.DataColumn("ErogLib_c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcErogLib_c1)

            dcErogLib_c2 = New System.Data.DataColumn("ErogLib_c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcErogLib_c2)

            ' ProvEse_c1 has no _Ires twin either; only ProvEse_c2_Ires exists. A loop that adds
            ' _Ires to every name in this block must skip it.
            dcProvEse_c1 = New System.Data.DataColumn("ProvEse_c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcProvEse_c1)

            dcProvEse_c2 = New System.Data.DataColumn("ProvEse_c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcProvEse_c2)

            dcReddPerd_EncSpPf = New System.Data.DataColumn("ReddPerd_EncSpPf", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcReddPerd_EncSpPf)

            dcConReddMin = New System.Data.DataColumn("ConReddMin", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcConReddMin)

            dcConPerdNoComp = New System.Data.DataColumn("ConPerdNoComp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcConPerdNoComp)

            dcConPerdNoCompIll = New System.Data.DataColumn("ConPerdNoCompIll", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcConPerdNoCompIll)

            dcReddEffCPB = New System.Data.DataColumn("ReddEffCPB", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcReddEffCPB)

            ' SogliaMin has no _Ires twin. It is also unrelated in the table to CP7_SogliaCPB,
            ' which is added much later.
            dcSogliaMin = New System.Data.DataColumn("SogliaMin", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSogliaMin)

            dcConiugaleCPBc1 = New System.Data.DataColumn("ConiugaleCPBc1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcConiugaleCPBc1)

            dcConiugaleCPBc2 = New System.Data.DataColumn("ConiugaleCPBc2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcConiugaleCPBc2)

            dcConiugaleCPBc3 = New System.Data.DataColumn("ConiugaleCPBc3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcConiugaleCPBc3)

            dcConiugalePF = New System.Data.DataColumn("ConiugalePF", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcConiugalePF)

            ' PlusvAziendaTit, Impatriati and FlagPerdPiena have no _Ires counterparts. The _Ires
            ' block passes from ConiugalePF_Ires to ImprReddMin_Ires without them.
            dcPlusvAziendaTit = New System.Data.DataColumn("PlusvAziendaTit", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPlusvAziendaTit)

            ' Impatriati is Short, not Long like its neighbours. An amount-sized value such as
            ' 50000 is refused here even though it fits the columns on either side.
            dcImpatriati = New System.Data.DataColumn("Impatriati", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcImpatriati)

            dcImprReddMin = New System.Data.DataColumn("ImprReddMin", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcImprReddMin)

            dcImpPerdNoComp = New System.Data.DataColumn("ImpPerdNoComp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcImpPerdNoComp)

            dcReddEstero = New System.Data.DataColumn("ReddEstero", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcReddEstero)

            dcReddEsodati = New System.Data.DataColumn("ReddEsodati", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcReddEsodati)

            ' A 1-character String, unlike the Short Flag columns such as RitNonUtil_Flag; a
            ' value of two or more characters is rejected on assignment.
            dcFlagPerdPiena = New System.Data.DataColumn("FlagPerdPiena", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFlagPerdPiena.MaxLength = 1
            Me.Columns.Add(dcFlagPerdPiena)

            dcReddImprPF = New System.Data.DataColumn("ReddImprPF", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcReddImprPF)

            dcPerditeAnno = New System.Data.DataColumn("PerditeAnno", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPerditeAnno)

            ' The PerditeComp series starts at _c2; no PerditeComp_c1 column exists. A loop from 1
            ' must start at 2 or handle the failed lookup.
            dcPerditeComp_c2 = New System.Data.DataColumn("PerditeComp_c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPerditeComp_c2)

            dcPerditeComp_c3 = New System.Data.DataColumn("PerditeComp_c3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPerditeComp_c3)

            dcPerditeComp_c4 = New System.Data.DataColumn("PerditeComp_c4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPerditeComp_c4)

            dcReddito_ENC_PF = New System.Data.DataColumn("Reddito_ENC_PF", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcReddito_ENC_PF)

            ' The Flag columns typed Short hold numbers, while FLAG, FlagEdit and
            ' FlagPerdPiena are 1-character strings. The two kinds are not interchangeable:
            ' comparing a Short flag with the text "1" or a String flag with the number 1
            ' needs an explicit conversion.
            dcRitNonUtil_Flag = New System.Data.DataColumn("RitNonUtil_Flag", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRitNonUtil_Flag)

            ' RitNonUtil is the Long amount that goes with the Short RitNonUtil_Flag before it.
            ' Neither is filled or cleared when the other changes.
            dcRitNonUtil = New System.Data.DataColumn("RitNonUtil", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRitNonUtil)

            ' Long like the amounts around it; like every column here it holds whatever is
            ' written to it.
            dcFiller01 = New System.Data.DataColumn("Filler01", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcFiller01)

            dcFiller02 = New System.Data.DataColumn("Filler02", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcFiller02)

            ' The Short flag and the two Long amounts after it are independent stored values;
            ' the DiCui column is not checked against its total here.
            dcFlagCredACEInn = New System.Data.DataColumn("FlagCredACEInn", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcFlagCredACEInn)

            dcCredACEInn = New System.Data.DataColumn("CredACEInn", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCredACEInn)

            ' Not checked against CredACEInn by the table; a part larger than its total is
            ' stored without complaint.
            dcCredACEInnDiCui = New System.Data.DataColumn("CredACEInnDiCui", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCredACEInnDiCui)

            dcRecuperoZES = New System.Data.DataColumn("RecuperoZES", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRecuperoZES)

            ' As with the other DiCui columns, nothing in the table keeps this value within
            ' RecuperoZES.
            dcRecuperoZESDiCui = New System.Data.DataColumn("RecuperoZESDiCui", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRecuperoZESDiCui)

            dcImpSostCPB = New System.Data.DataColumn("ImpSostCPB", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcImpSostCPB)

            ' Stored independently of ImpSostCPB; no rule here ties the two.
            dcImpSostCPBDiCui = New System.Data.DataColumn("ImpSostCPBDiCui", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcImpSostCPBDiCui)

            ' ReddAgeZESDiCui, added next, is not kept within ReddAgeZES, in the same way as the
            ' other DiCui pairs.
            dcReddAgeZES = New System.Data.DataColumn("ReddAgeZES", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcReddAgeZES)

            dcReddAgeZESDiCui = New System.Data.DataColumn("ReddAgeZESDiCui", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcReddAgeZESDiCui)

            dcReddEsenteZFU = New System.Data.DataColumn("ReddEsenteZFU", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcReddEsenteZFU)

            ' A separate Long column; the table does not keep it at or below ReddEsenteZFU.
            dcReddZFUDicuiColl = New System.Data.DataColumn("ReddZFUDicuiColl", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcReddZFUDicuiColl)

            ' Situazione is a Short number, so a filter on it uses a bare number such as
            ' "Situazione = 2". Text like "2" assigned to it is converted to the number on the way
            ' in.
            dcSituazione = New System.Data.DataColumn("Situazione", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSituazione)

            ' The AV_ columns end in C1 and C2 with no underscore before the C. A lookup by name
            ' finds them regardless of letter case when no exact match exists, so AV_CreFondc1
            ' still reaches this column. AV_CreFond_C1, with an extra underscore, finds nothing.
            dcAV_CreFondC1 = New System.Data.DataColumn("AV_CreFondC1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAV_CreFondC1)

            dcAV_CreFondC2 = New System.Data.DataColumn("AV_CreFondC2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAV_CreFondC2)

            dcAV_CreEsteroC1 = New System.Data.DataColumn("AV_CreEsteroC1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAV_CreEsteroC1)

            dcAV_CreEsteroC2 = New System.Data.DataColumn("AV_CreEsteroC2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAV_CreEsteroC2)

            dcAV_CreAltriC1 = New System.Data.DataColumn("AV_CreAltriC1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAV_CreAltriC1)

            dcAV_CreAltriC2 = New System.Data.DataColumn("AV_CreAltriC2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAV_CreAltriC2)

            ' G35c5Man and G35c5 are two separate Long columns. The table keeps both values
            ' and does not copy one into the other.
            dcG35c5Man = New System.Data.DataColumn("G35c5Man", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcG35c5Man)

            dcG35c5 = New System.Data.DataColumn("G35c5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcG35c5)

            ' AV_RitC1/C2, AV_EccTrasC1/C2, AV_AccTrasC1/C2 and AV_ImpEstereC1/C2 continue the
            ' same C1-then-C2 pattern. Each is a separate Long value.
            dcAV_RitC1 = New System.Data.DataColumn("AV_RitC1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAV_RitC1)

            dcAV_RitC2 = New System.Data.DataColumn("AV_RitC2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAV_RitC2)

            dcAV_EccTrasC1 = New System.Data.DataColumn("AV_EccTrasC1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAV_EccTrasC1)

            dcAV_EccTrasC2 = New System.Data.DataColumn("AV_EccTrasC2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAV_EccTrasC2)

            dcAV_AccTrasC1 = New System.Data.DataColumn("AV_AccTrasC1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAV_AccTrasC1)

            dcAV_AccTrasC2 = New System.Data.DataColumn("AV_AccTrasC2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAV_AccTrasC2)

            dcAV_ImpEstereC1 = New System.Data.DataColumn("AV_ImpEstereC1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAV_ImpEstereC1)

            dcAV_ImpEstereC2 = New System.Data.DataColumn("AV_ImpEstereC2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAV_ImpEstereC2)

            ' A 1-character text value, so a second character is rejected rather than ignored.
            dcInsusRimanenze = New System.Data.DataColumn("InsusRimanenze", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcInsusRimanenze.MaxLength = 1
            Me.Columns.Add(dcInsusRimanenze)

            ' RimFinaliArt92, Art93 and Art94 follow the suffix order of the EsistIniziali
            ' columns. They are stored on their own, and no total of them exists among these
            ' columns.
            dcRimFinaliArt92 = New System.Data.DataColumn("RimFinaliArt92", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRimFinaliArt92)

            dcRimFinaliArt93 = New System.Data.DataColumn("RimFinaliArt93", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRimFinaliArt93)

            dcRimFinaliArt94 = New System.Data.DataColumn("RimFinaliArt94", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRimFinaliArt94)

            ' RimFinAggi uses the shorter RimFin prefix and has no Art suffix. A loop over
            ' RimFinaliArt names does not reach it.
            dcRimFinAggi = New System.Data.DataColumn("RimFinAggi", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRimFinAggi)

            ' DifferenzaIres joins Ires with no underscore, unlike DifferenzaRid_Ires and the
            ' _Ires block that follows. Names built by adding _Ires to Differenza therefore find
            ' nothing.
            dcDifferenzaIres = New System.Data.DataColumn("DifferenzaIres", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcDifferenzaIres)

            ' DedCarbIres and MaggCostoIres also have no underscore before Ires. They have no
            ' counterparts without the suffix in this table.
            dcDedCarbIres = New System.Data.DataColumn("DedCarbIres", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcDedCarbIres)

            dcMaggCostoIres = New System.Data.DataColumn("MaggCostoIres", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcMaggCostoIres)

            dcDifferenzaRid_Ires = New System.Data.DataColumn("DifferenzaRid_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcDifferenzaRid_Ires)

            ' From here the _Ires columns repeat names from the block that starts at
            ' ReddPart_c1, one for one, with a suffix. They are separate stored columns, so
            ' writing one block never updates the other. Not every name has a twin:
            ' ReddPart_c3d has none.
            dcReddPart_c1_Ires = New System.Data.DataColumn("ReddPart_c1_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' The _Ires block is added in its own order, which is not always the order of the
            ' first block. Matching the two blocks by ordinal is therefore unreliable, and
            ' matching by name needs the exceptions handled.
            Me.Columns.Add(dcReddPart_c1_Ires)

            dcReddPart_c2_Ires = New System.Data.DataColumn("ReddPart_c2_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcReddPart_c2_Ires)

            dcReddPart_c3_Ires = New System.Data.DataColumn("ReddPart_c3_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcReddPart_c3_Ires)

            dcReddPart_c3a_Ires = New System.Data.DataColumn("ReddPart_c3a_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcReddPart_c3a_Ires)

            dcReddPart_c3b_Ires = New System.Data.DataColumn("ReddPart_c3b_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcReddPart_c3b_Ires)

            dcReddPart_c3c_Ires = New System.Data.DataColumn("ReddPart_c3c_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcReddPart_c3c_Ires)

            dcReddPart_TOT_Ires = New System.Data.DataColumn("ReddPart_TOT_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcReddPart_TOT_Ires)

            dcPerdPart_c1_Ires = New System.Data.DataColumn("PerdPart_c1_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPerdPart_c1_Ires)

            dcPerdPart_c2_Ires = New System.Data.DataColumn("PerdPart_c2_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPerdPart_c2_Ires)

            dcPerdPart_c2a_Ires = New System.Data.DataColumn("PerdPart_c2a_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPerdPart_c2a_Ires)

            dcPerdPart_TOT_Ires = New System.Data.DataColumn("PerdPart_TOT_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPerdPart_TOT_Ires)

            ' PerditeNoComp_Ires, PerdNoCompIll_Ires and ReddLordo_c2_Ires come in this order. In
            ' the first block the order is PerditeNoComp, ReddLordo_c2, PerdNoCompIll.
            dcPerditeNoComp_Ires = New System.Data.DataColumn("PerditeNoComp_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPerditeNoComp_Ires)

            dcPerdNoCompIll_Ires = New System.Data.DataColumn("PerdNoCompIll_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPerdNoCompIll_Ires)

            dcReddLordo_c2_Ires = New System.Data.DataColumn("ReddLordo_c2_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcReddLordo_c2_Ires)

            ' Only the _c2 forms of ErogLib and ProvEse have _Ires twins, so these two follow one
            ' another directly with no _c1 columns between them.
            dcErogLib_c2_Ires = New System.Data.DataColumn("ErogLib_c2_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcErogLib_c2_Ires)

            dcProvEse_c2_Ires = New System.Data.DataColumn("ProvEse_c2_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcProvEse_c2_Ires)

            ' The spelling starts with RedPerd, whereas the matching column of the first block
            ' is ReddPerd_EncSpPf. Names built by adding _Ires to the first-block name do not
            ' match here.
            dcRedPerd_EncSpPf_Ires = New System.Data.DataColumn("RedPerd_EncSpPf_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRedPerd_EncSpPf_Ires)

            dcConReddMin_Ires = New System.Data.DataColumn("ConReddMin_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcConReddMin_Ires)

            dcConPerdNoComp_Ires = New System.Data.DataColumn("ConPerdNoComp_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcConPerdNoComp_Ires)

            ' Any code that reaches this column by name must use the exact spelling shown,
            ' which ends differently from the _Ires names around it. A lookup built by adding
            ' _Ires to ConPerdNoCompIll finds no column.
            dcConPerdNoCompIll_Ire = New System.Data.DataColumn("ConPerdNoCompIll_Ire", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcConPerdNoCompIll_Ire)

            dcReddEffCPB_Ires = New System.Data.DataColumn("ReddEffCPB_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcReddEffCPB_Ires)

            dcConiugaleCPBc1_Ires = New System.Data.DataColumn("ConiugaleCPBc1_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcConiugaleCPBc1_Ires)

            dcConiugaleCPBc2_Ires = New System.Data.DataColumn("ConiugaleCPBc2_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcConiugaleCPBc2_Ires)

            dcConiugaleCPBc3_Ires = New System.Data.DataColumn("ConiugaleCPBc3_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcConiugaleCPBc3_Ires)

            dcConiugalePF_Ires = New System.Data.DataColumn("ConiugalePF_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcConiugalePF_Ires)

            ' ImprReddMin_Ires through Reddito_ENC_PF_Ires follow the first-block order once more,
            ' leaving out Impatriati and FlagPerdPiena, which have no twins.
            dcImprReddMin_Ires = New System.Data.DataColumn("ImprReddMin_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcImprReddMin_Ires)

            dcImpPerdNoComp_Ires = New System.Data.DataColumn("ImpPerdNoComp_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcImpPerdNoComp_Ires)

            dcReddEstero_Ires = New System.Data.DataColumn("ReddEstero_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcReddEstero_Ires)

            dcReddEsodati_Ires = New System.Data.DataColumn("ReddEsodati_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcReddEsodati_Ires)

            dcReddImprPF_Ires = New System.Data.DataColumn("ReddImprPF_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcReddImprPF_Ires)

            dcPerditeAnno_Ires = New System.Data.DataColumn("PerditeAnno_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPerditeAnno_Ires)

            dcPerditeComp_c2_Ires = New System.Data.DataColumn("PerditeComp_c2_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPerditeComp_c2_Ires)

            dcPerditeComp_c3_Ires = New System.Data.DataColumn("PerditeComp_c3_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPerditeComp_c3_Ires)

            dcPerditeComp_c4_Ires = New System.Data.DataColumn("PerditeComp_c4_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPerditeComp_c4_Ires)

            dcReddito_ENC_PF_Ires = New System.Data.DataColumn("Reddito_ENC_PF_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcReddito_ENC_PF_Ires)

            ' Each _c1 / _c2 pair is two independent Long columns. No rule in the table makes
            ' one depend on the other.
            dcPlusvRat_c1 = New System.Data.DataColumn("PlusvRat_c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPlusvRat_c1)

            dcPlusvRat_c2 = New System.Data.DataColumn("PlusvRat_c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPlusvRat_c2)

            ' QuotaPlusv_c1 and QuotaPlusv_c2 are stored apart from the PlusvRat pair before them,
            ' and no share is computed from PlusvRat here.
            dcQuotaPlusv_c1 = New System.Data.DataColumn("QuotaPlusv_c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcQuotaPlusv_c1)

            dcQuotaPlusv_c2 = New System.Data.DataColumn("QuotaPlusv_c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcQuotaPlusv_c2)

            ' Counts like this one are Short, so at most 32767, and a negative number is not
            ' refused here.
            dcNumModUtiliEst = New System.Data.DataColumn("NumModUtiliEst", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcNumModUtiliEst)

            ' TotUtiliDistribuiti, TotCredRedditi and TotCredUtiliDist are stored totals. The
            ' NumModUtiliEst count before them does not limit or fill them.
            dcTotUtiliDistribuiti = New System.Data.DataColumn("TotUtiliDistribuiti", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotUtiliDistribuiti)

            dcTotCredRedditi = New System.Data.DataColumn("TotCredRedditi", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotCredRedditi)

            dcTotCredUtiliDist = New System.Data.DataColumn("TotCredUtiliDist", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotCredUtiliDist)

            ' NumModAccCeduto is a Short count with no link to TotAccontoCeduto, which follows it.
            ' Either may be written without the other.
            dcNumModAccCeduto = New System.Data.DataColumn("NumModAccCeduto", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcNumModAccCeduto)

            dcTotAccontoCeduto = New System.Data.DataColumn("TotAccontoCeduto", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotAccontoCeduto)

            ' SpNewCostResiduo, added three columns later, is stored rather than computed from
            ' SpNewCostEsPrec, SpNewCostEsCorr and SpNewCostImpDed. SpeseNewCostDed, added
            ' earlier, is another separate column.
            dcSpNewCostEsPrec = New System.Data.DataColumn("SpNewCostEsPrec", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSpNewCostEsPrec)

            dcSpNewCostEsCorr = New System.Data.DataColumn("SpNewCostEsCorr", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSpNewCostEsCorr)

            dcSpNewCostImpDed = New System.Data.DataColumn("SpNewCostImpDed", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSpNewCostImpDed)

            dcSpNewCostResiduo = New System.Data.DataColumn("SpNewCostResiduo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSpNewCostResiduo)

            ' IncrLavInterni, UtPerdLeaseBack and PlusvPartImp are independent Long amounts. Like
            ' every Long column here, they hold DBNull in a new row.
            dcIncrLavInterni = New System.Data.DataColumn("IncrLavInterni", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcIncrLavInterni)

            dcUtPerdLeaseBack = New System.Data.DataColumn("UtPerdLeaseBack", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcUtPerdLeaseBack)

            dcPlusvPartImp = New System.Data.DataColumn("PlusvPartImp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPlusvPartImp)

            ' AltriCompPos is a third column beside AltriCompPosDivSucc and TotAltriCompPos. All
            ' three are stored separately, so writing one leaves the other two as they were.
            dcAltriCompPos = New System.Data.DataColumn("AltriCompPos", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAltriCompPos)

            ' CompNoAff and CompNoAffNoAmm are separate values. The second is not kept within the
            ' first.
            dcCompNoAff = New System.Data.DataColumn("CompNoAff", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCompNoAff)

            dcCompNoAffNoAmm = New System.Data.DataColumn("CompNoAffNoAmm", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCompNoAffNoAmm)

            dcFondiPrev = New System.Data.DataColumn("FondiPrev", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcFondiPrev)

            ' AltreSpLavDip is a different column from AltreSpeseLavDip, added earlier in the
            ' cost lines. Both are Long and both stay in the table, so a name that picks the
            ' wrong one still compiles and runs.
            dcAltreSpLavDip = New System.Data.DataColumn("AltreSpLavDip", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAltreSpLavDip)

            dcManFabImmob = New System.Data.DataColumn("ManFabImmob", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcManFabImmob)

            ' SpAcqServizi and AltriCostiServ are stored on their own, and no services total is
            ' kept for them.
            dcSpAcqServizi = New System.Data.DataColumn("SpAcqServizi", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSpAcqServizi)

            dcAltriCostiServ = New System.Data.DataColumn("AltriCostiServ", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAltriCostiServ)

            ' CostiGodBeniTerzi and CostiGodiTerzi, added earlier, are separate columns; a
            ' value written to one is not seen through the other.
            dcCostiGodBeniTerzi = New System.Data.DataColumn("CostiGodBeniTerzi", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCostiGodBeniTerzi)

            dcContributiSoloLav = New System.Data.DataColumn("ContributiSoloLav", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcContributiSoloLav)

            ' AmmCostiPlur, AccOneriDiv, UtiPerdCambiDed and PerdCreditiDed are independent
            ' amounts, added in this order.
            dcAmmCostiPlur = New System.Data.DataColumn("AmmCostiPlur", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAmmCostiPlur)

            dcAccOneriDiv = New System.Data.DataColumn("AccOneriDiv", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAccOneriDiv)

            dcUtiPerdCambiDed = New System.Data.DataColumn("UtiPerdCambiDed", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcUtiPerdCambiDed)

            dcPerdCreditiDed = New System.Data.DataColumn("PerdCreditiDed", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPerdCreditiDed)

            dcRivGiornaliCanc = New System.Data.DataColumn("RivGiornaliCanc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRivGiornaliCanc)

            dcSpPromozionali = New System.Data.DataColumn("SpPromozionali", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSpPromozionali)

            dcCompNegTrasf = New System.Data.DataColumn("CompNegTrasf", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCompNegTrasf)

            dcMinConvProd = New System.Data.DataColumn("MinConvProd", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcMinConvProd)

            ' ImposteTasse and OneriDivGest are plain Long amounts with no relation in the table
            ' to the Ires or CP columns.
            dcImposteTasse = New System.Data.DataColumn("ImposteTasse", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcImposteTasse)

            dcOneriDivGest = New System.Data.DataColumn("OneriDivGest", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcOneriDivGest)

            ' AltriCompNeg mirrors AltriCompPos: it is stored apart from AltriCompNegDivSucc and
            ' TotAltriCompNeg, and none of the three updates another.
            dcAltriCompNeg = New System.Data.DataColumn("AltriCompNeg", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAltriCompNeg)

            ' ErogLib_c2_Flag is added far from ErogLib_c2 and ErogLib_c2_Ires. Code that expects
            ' a flag next to its amount will not find it there. The flag is a Short stored
            ' independently of both amounts.
            dcErogLib_c2_Flag = New System.Data.DataColumn("ErogLib_c2_Flag", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcErogLib_c2_Flag)

            ' These three columns are Decimal while the surrounding amounts are Long. A sum of
            ' them written into a Long total loses its fraction by half-to-even rounding:
            ' 10.25 plus 0.25 gives 10.5, which is stored as 10.
            dcRicVendPrest = New System.Data.DataColumn("RicVendPrest", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRicVendPrest)

            dcAltriRicProv = New System.Data.DataColumn("AltriRicProv", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' AltriRicProv is Decimal like RicVendPrest, so amounts with fractions such as 0.25
            ' are kept exactly until they are moved into a Long column.
            Me.Columns.Add(dcAltriRicProv)

            dcTotDettRicProv = New System.Data.DataColumn("TotDettRicProv", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' TotDettRicProv is stored, not the sum of RicVendPrest and AltriRicProv. Writers must
            ' set it themselves for it to match.
            Me.Columns.Add(dcTotDettRicProv)

            ' Short count; a value above 32767 is rejected on assignment.
            dcNumModZES = New System.Data.DataColumn("NumModZES", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcNumModZES)

            ' Short flags stored apart from the Terreni and Fabbricati amounts added earlier;
            ' changing one does not change the other.
            dcFlagTerreni = New System.Data.DataColumn("FlagTerreni", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcFlagTerreni)

            dcFlagFabbricati = New System.Data.DataColumn("FlagFabbricati", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcFlagFabbricati)

            ' RedditoCPB_25 and RedditoCPB25, added further down, are two distinct columns
            ' that differ only by the underscore. A mistyped name silently reaches the other
            ' one. Both hold text of up to 18 characters, not numbers, so nothing here checks
            ' that the content is numeric.
            dcRedditoCPB_25 = New System.Data.DataColumn("RedditoCPB_25", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcRedditoCPB_25.MaxLength = 18
            Me.Columns.Add(dcRedditoCPB_25)

            ' FlagReddLordo_c2 and FlagReddLordo_c2Ires are two separate Short columns; the
            ' second also differs in spelling from the _Ires names, having no underscore
            ' before Ires.
            dcFlagReddLordo_c2 = New System.Data.DataColumn("FlagReddLordo_c2", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcFlagReddLordo_c2)

            dcFlagReddLordo_c2Ires = New System.Data.DataColumn("FlagReddLordo_c2Ires", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcFlagReddLordo_c2Ires)

            ' One character at most; numbers are stored as their text, so 1 and "1" become the
            ' same stored value but 10 does not fit.
            dcAccettProposta = New System.Data.DataColumn("AccettProposta", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAccettProposta.MaxLength = 1
            Me.Columns.Add(dcAccettProposta)

            ' Decimal like the previous block, while the CP1 and CP7 amounts below are Long.
            ' Moving a value between them rounds it to a whole number.
            dcCP_ReddConc = New System.Data.DataColumn("CP_ReddConc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCP_ReddConc)

            dcCP_ReddAnteRett = New System.Data.DataColumn("CP_ReddAnteRett", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCP_ReddAnteRett)

            ' CP_TassReddConc is a Short number. TassReddConc_Calc and TassReddConc_Combo, added
            ' near the end, are two further Short columns with no link to it.
            dcCP_TassReddConc = New System.Data.DataColumn("CP_TassReddConc", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCP_TassReddConc)

            ' One character at most, like the other text flags; a longer value fails on
            ' assignment.
            dcSoggOutRegimeF = New System.Data.DataColumn("SoggOutRegimeF", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSoggOutRegimeF.MaxLength = 1
            Me.Columns.Add(dcSoggOutRegimeF)

            ' CP1_RedditoConc is Long while CP_ReddConc is Decimal, and their names differ in
            ' spelling. Copying a value from CP_ReddConc into this column rounds it half to even,
            ' for example 100.5 to 100.
            dcCP1_RedditoConc = New System.Data.DataColumn("CP1_RedditoConc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCP1_RedditoConc)

            dcCP1_RedditoAnteCPB = New System.Data.DataColumn("CP1_RedditoAnteCPB", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCP1_RedditoAnteCPB)

            ' CP1_Imponibile is stored, not computed from CP1_RedditoConc or CP1_RedditoAnteCPB.
            dcCP1_Imponibile = New System.Data.DataColumn("CP1_Imponibile", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCP1_Imponibile)

            ' Decimal, so fractional values are kept, unlike the Short and Long CP1 columns
            ' next to it.
            dcCP1_IndiceISA = New System.Data.DataColumn("CP1_IndiceISA", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCP1_IndiceISA)

            ' CP1_Aliquota_Flag is a Short stored apart from CP1_Aliquota. The table neither fills
            ' the rate nor clears it when the flag changes.
            dcCP1_Aliquota_Flag = New System.Data.DataColumn("CP1_Aliquota_Flag", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCP1_Aliquota_Flag)

            ' Short, so only whole numbers from -32768 to 32767 fit. A fractional value
            ' assigned here is rounded half to even, so 12.5 is stored as 12 and 13.5 as 14.
            dcCP1_Aliquota = New System.Data.DataColumn("CP1_Aliquota", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCP1_Aliquota)

            ' CP1_Imposta and CP1_Imposta31 are two separate Long amounts, and neither is derived
            ' from CP1_Imponibile and CP1_Aliquota inside the table.
            dcCP1_Imposta = New System.Data.DataColumn("CP1_Imposta", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCP1_Imposta)

            dcCP1_Imposta31 = New System.Data.DataColumn("CP1_Imposta31", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCP1_Imposta31)

            ' Short count, like the other NumMod columns, with the same range.
            dcCP3_NumMod = New System.Data.DataColumn("CP3_NumMod", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCP3_NumMod)

            ' CP3_TotImp is a stored total with no link to the CP3_NumMod count before it.
            dcCP3_TotImp = New System.Data.DataColumn("CP3_TotImp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCP3_TotImp)

            ' From here each CP6 amount column is preceded by a Short column whose name starts
            ' with CalcCP6 and repeats the rest of the name. Both are stored independently;
            ' the table does not tie the value of one to the other. The names are shortened in
            ' places: CalcCP6_SopravvAttiv pairs with CP6_SopravvAttive, and
            ' CalcCP6_SopravvPassi with CP6_SopravvPassive.
            dcCalcCP6_Plusvalenze = New System.Data.DataColumn("CalcCP6_Plusvalenze", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCalcCP6_Plusvalenze)

            dcCP6_Plusvalenze = New System.Data.DataColumn("CP6_Plusvalenze", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCP6_Plusvalenze)

            dcCalcCP6_SopravvAttiv = New System.Data.DataColumn("CalcCP6_SopravvAttiv", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCalcCP6_SopravvAttiv)

            dcCP6_SopravvAttive = New System.Data.DataColumn("CP6_SopravvAttive", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCP6_SopravvAttive)

            dcCalcCP6_ReddPart = New System.Data.DataColumn("CalcCP6_ReddPart", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCalcCP6_ReddPart)

            dcCP6_ReddPart = New System.Data.DataColumn("CP6_ReddPart", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCP6_ReddPart)

            dcCalcCP6_UtiliDistr = New System.Data.DataColumn("CalcCP6_UtiliDistr", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCalcCP6_UtiliDistr)

            dcCP6_UtiliDistr = New System.Data.DataColumn("CP6_UtiliDistr", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCP6_UtiliDistr)

            dcCalcCP6_Minusvalenze = New System.Data.DataColumn("CalcCP6_Minusvalenze", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCalcCP6_Minusvalenze)

            dcCP6_Minusvalenze = New System.Data.DataColumn("CP6_Minusvalenze", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCP6_Minusvalenze)

            dcCalcCP6_SopravvPassi = New System.Data.DataColumn("CalcCP6_SopravvPassi", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCalcCP6_SopravvPassi)

            dcCP6_SopravvPassive = New System.Data.DataColumn("CP6_SopravvPassive", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCP6_SopravvPassive)

            dcCalcCP6_PerdCred = New System.Data.DataColumn("CalcCP6_PerdCred", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCalcCP6_PerdCred)

            dcCP6_PerdCred = New System.Data.DataColumn("CP6_PerdCred", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCP6_PerdCred)

            dcCalcCP6_PerdPart = New System.Data.DataColumn("CalcCP6_PerdPart", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCalcCP6_PerdPart)

            dcCP6_PerdPart = New System.Data.DataColumn("CP6_PerdPart", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCP6_PerdPart)

            ' CP7_ReddConc and CP7_ReddConcRett are both stored Long columns; neither is
            ' derived from the other or from CP7_Variazioni inside the table.
            dcCP7_ReddConc = New System.Data.DataColumn("CP7_ReddConc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCP7_ReddConc)

            dcCP7_Variazioni = New System.Data.DataColumn("CP7_Variazioni", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCP7_Variazioni)

            ' CalcCP7_ReddMin pairs with CP7_ReddMin in the same way as the CalcCP6 columns pair
            ' with their amounts: a Short first, then a Long, each stored on its own.
            dcCalcCP7_ReddMin = New System.Data.DataColumn("CalcCP7_ReddMin", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCalcCP7_ReddMin)

            dcCP7_ReddMin = New System.Data.DataColumn("CP7_ReddMin", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCP7_ReddMin)

            ' CP7_SogliaCPB is a Long amount of its own, separate from SogliaMin added much
            ' earlier.
            dcCP7_SogliaCPB = New System.Data.DataColumn("CP7_SogliaCPB", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCP7_SogliaCPB)

            dcCP7_ReddConcRett = New System.Data.DataColumn("CP7_ReddConcRett", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCP7_ReddConcRett)

            dcCP7_PerdNoComp = New System.Data.DataColumn("CP7_PerdNoComp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCP7_PerdNoComp)

            ' CP11_Cessazione and CP11_Decadenza are Short numbers, while CP11_Anno after them is
            ' text. A filter uses a bare number for the first two and quoted text for CP11_Anno.
            dcCP11_Cessazione = New System.Data.DataColumn("CP11_Cessazione", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCP11_Cessazione)

            dcCP11_Decadenza = New System.Data.DataColumn("CP11_Decadenza", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCP11_Decadenza)

            ' A 4-character text field, not a number, so comparisons between values are by
            ' text and no range is checked here.
            dcCP11_Anno = New System.Data.DataColumn("CP11_Anno", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCP11_Anno.MaxLength = 4
            Me.Columns.Add(dcCP11_Anno)

            ' TotRettPlusv, TotRettSopravvAtt, TotRettMinusv, TotRettSopravvPass and
            ' TotRettPerdCred are stored values, not sums of the CP6 columns. No TotRett column
            ' exists for ReddPart, UtiliDistr or PerdPart.
            dcTotRettPlusv = New System.Data.DataColumn("TotRettPlusv", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotRettPlusv)

            dcTotRettSopravvAtt = New System.Data.DataColumn("TotRettSopravvAtt", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotRettSopravvAtt)

            dcTotRettMinusv = New System.Data.DataColumn("TotRettMinusv", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotRettMinusv)

            dcTotRettSopravvPass = New System.Data.DataColumn("TotRettSopravvPass", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotRettSopravvPass)

            dcTotRettPerdCred = New System.Data.DataColumn("TotRettPerdCred", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotRettPerdCred)

            ' Distinct from RedditoCPB_25 above, despite the near-identical name; the two
            ' values are stored and updated independently.
            dcRedditoCPB25 = New System.Data.DataColumn("RedditoCPB25", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcRedditoCPB25.MaxLength = 18
            Me.Columns.Add(dcRedditoCPB25)

            ' RedditoCPB_26 is a third text column of 18 characters beside RedditoCPB_25 and
            ' RedditoCPB25. All three are written and read independently.
            dcRedditoCPB_26 = New System.Data.DataColumn("RedditoCPB_26", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcRedditoCPB_26.MaxLength = 18
            Me.Columns.Add(dcRedditoCPB_26)

            ' Two separate Short columns with a common prefix; the table keeps both values and
            ' does not link one to the other.
            dcTassReddConc_Calc = New System.Data.DataColumn("TassReddConc_Calc", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTassReddConc_Calc)

            dcTassReddConc_Combo = New System.Data.DataColumn("TassReddConc_Combo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTassReddConc_Combo)

            ' P04Reddito is the last amount added before the system columns, so its ordinal is the
            ' highest among the business columns.
            dcP04Reddito = New System.Data.DataColumn("P04Reddito", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcP04Reddito)

            ' Sys_NumArc is the third key column and is at most 3 characters. Longer text is
            ' rejected on assignment rather than cut, so two different archive values can
            ' never be shortened into the same key.
            dcSys_NumArc = New System.Data.DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            ' Because the key spans three columns, the same ChiavePadre and ChiaveCustom may
            ' appear once for each distinct Sys_NumArc. For example, ("0001", "A", "001") and
            ' ("0001", "A", "002") can both be present, while a second ("0001", "A", "001") is
            ' refused. DataTable.Merge and LoadDataRow match incoming rows on these same three
            ' values.
            Me.Columns.Add(dcSys_NumArc)

            ' Sys_Identity is filled by the table itself, starting at 1 and rising by 1 for
            ' each new row of this table instance. Because of that, the not-null rule on it
            ' does not fail for rows left to the counter. Rows loaded with an explicit higher
            ' value move the counter past that value, so new rows do not restart at 1. Nothing
            ' here makes the column unique, and it is not part of the key at the end of this
            ' method, so explicitly assigned duplicates are accepted.
            dcSys_Identity = New System.Data.DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            ' NewRow already takes the next counter value, before the row is added. A row that is
            ' created and then discarded leaves a gap: if rows numbered 1 and 2 are created and
            ' only the second is added, the table holds Sys_Identity 2 with no 1.
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Me.Columns.Add(dcSys_Identity)

            ' Sys_NumDic may not be null and has no default value, so every new row must be
            ' given a value before it is added to Rows. Without one the add fails. It is not
            ' part of the uniqueness rule at the end of this method.
            dcSys_NumDic = New System.Data.DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_NumDic.AllowDBNull = False
            ' The not-null rule on Sys_NumDic is checked when the row is added to Rows, not while
            ' a detached row is being filled. Its fields may therefore be set in any order before
            ' Rows.Add, as long as Sys_NumDic has a value by then.
            Me.Columns.Add(dcSys_NumDic)

            ' The three columns together form the table's primary key, because the last
            ' argument marks the constraint as primary. A row that repeats an existing
            ' combination of ChiavePadre, ChiaveCustom and Sys_NumArc is rejected with a
            ' ConstraintException when it is added while constraints are enforced. If
            ' enforcement is off in the owning DataSet, the check is deferred until it is
            ' turned back on. Sys_NumDic and Sys_Identity are not part of the key, so two rows
            ' that differ only in those columns still collide. This line must stay after the
            ' three Columns.Add calls, since a constraint over a column that does not belong
            ' to this table is refused. A table holds only one primary-key constraint, and the
            ' name Uqc740_044 may appear only once in Constraints. Unless CaseSensitive is
            ' turned on for the table or its DataSet, key strings that differ only in letter
            ' case count as equal: "a1" and "A1" in ChiaveCustom collide.
            Me.Constraints.Add(New System.Data.UniqueConstraint("Uqc740_044", New System.Data.DataColumn() {dcChiavePadre, dcChiaveCustom, dcSys_NumArc}, True))
        End Sub 'InitClass

    End Class

End Class
