Partial Public Class ds740_221
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _740_221DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase

        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Builds every column of the table in one pass, then adds the unique key. A column's
        ''' ordinal is its position in this sequence, so inserting, removing or moving an Add shifts
        ''' the ordinal of every later column. Code that reads rows by index rather than by name
        ''' then gets different data. Running this twice on the same table throws a
        ''' DuplicateNameException at the first Add, because every name is already in Columns. The
        ''' expression argument is Nothing for every column, so no value is computed from other
        ''' columns. MappingType.Element makes each column a child element when the table is written
        ''' as XML.
        ''' </summary>
        Private Sub InitClass()

            ' One-character text column. MaxLength counts characters, not bytes. A longer value is
            ' rejected with an ArgumentException rather than cut down, and nothing here trims or
            ' pads the value. The same holds for every string column with a MaxLength below: a
            ' two-character value in any one-character flag fails on assignment.
            dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
            ' MaxLength applies because the column's type is String, and it is checked on each
            ' assignment after the value has been turned into text. For example, the Integer 12 is
            ' stored as "12", which is two characters and is rejected, while 7 becomes "7" and is
            ' accepted. A schema written from the table carries the limit as a maxLength
            ' restriction, so a reader that validates against that schema refuses the same values.
            dcFLAG.MaxLength = 1
            ' FLAG is the first column this method adds, so the offsets in these comments count
            ' from it, with FLAG at offset 0. Columns.Add stores the same DataColumn object that
            ' dcFLAG holds. A property changed later through the field, such as MaxLength,
            ' therefore changes the live column and applies from the next assignment.
            Me.Columns.Add(dcFLAG)

            ' DatVar and OraVar allow 6 and 4 characters, while DataVarCU and OraVarCU further
            ' down allow 8 and 6. A value from the wider pair does not fit the narrower one
            ' without shortening. Both pairs are plain strings, so no date or time check happens
            ' here, and they compare as text.
            dcDatVar = New DataColumn("DatVar", GetType(String), Nothing, System.Data.MappingType.Element)
            ' The limit counts the characters of the stored text, so leading zeros are kept and
            ' each one counts toward the six. For example, the text "012345" fits exactly, while
            ' the Integer 1234567 becomes "1234567", seven characters, and is rejected.
            dcDatVar.MaxLength = 6
            Me.Columns.Add(dcDatVar)

            dcOraVar = New DataColumn("OraVar", GetType(String), Nothing, System.Data.MappingType.Element)
            ' Because OraVar is text, "930" and "0930" are different values. A text sort places
            ' "930" after both "0930" and "1000", because the comparison stops at the first
            ' character that differs. Ordering by this column is only meaningful if every value
            ' has the same width.
            dcOraVar.MaxLength = 4
            Me.Columns.Add(dcOraVar)

            ' FlagEdit is separate from FLAG. Both are one character and share no default.
            dcFlagEdit = New DataColumn("FlagEdit", GetType(String), Nothing, System.Data.MappingType.Element)
            ' The one-character limit counts UTF-16 code units, the same unit String.Length uses.
            ' A single character outside the Basic Multilingual Plane is stored as a surrogate
            ' pair, so its length is 2 and it is rejected just like a two-letter value.
            dcFlagEdit.MaxLength = 1
            ' FlagEdit is at offset 3 from FLAG, with DatVar and OraVar between them. A loop over
            ' ordinals meets two other columns between the two flags.
            Me.Columns.Add(dcFlagEdit)

            ' The "PK" extended property is only a marker in the column's ExtendedProperties. It
            ' does not put the column into the table's PrimaryKey, and it adds no uniqueness or
            ' null check. Twelve columns carry it, and only ChiavePadre, ChiaveCustom and
            ' ChiaveMov also belong to the unique key built at the end. Adding or removing the
            ' flag changes only what code reading ExtendedProperties sees. The key's width is 4 +
            ' 3 + 6 + 3 = 16 characters across ChiavePadre, ChiaveCustom, ChiaveMov and
            ' Sys_NumArc.
            dcChiavePadre = New DataColumn("ChiavePadre", GetType(String), Nothing, System.Data.MappingType.Element)
            ' A five-character value fails with an ArgumentException when the cell is assigned,
            ' before the row is compared with any other row. A length error and a duplicate-key
            ' error therefore appear at different moments. The length error comes when the cell is
            ' set. The duplicate-key error comes when the row is added, or when a key value
            ' changes on a row that is already in the table.
            dcChiavePadre.MaxLength = 4
            ' ExtendedProperties is a Hashtable-based collection, so calling Add a second time
            ' with "PK" on the same column throws an ArgumentException instead of replacing the
            ' value.
            dcChiavePadre.ExtendedProperties.Add("PK", True)
            ' ChiavePadre is at offset 4 from FLAG. Its values need not be unique on their own,
            ' because only the four-column combination is unique. For example, two rows with the
            ' same ChiavePadre, ChiaveCustom and Sys_NumArc but different ChiaveMov values are
            ' both accepted. A third row that repeats all four values of either one is rejected.
            Me.Columns.Add(dcChiavePadre)

            ' ChiaveCustom is three characters and part of both the "PK" flag set and the unique
            ' key.
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            ' The "PK" entry is stored under a String key with a boxed Boolean value.
            ' ExtendedProperties("PK") returns Object, so a caller that needs a Boolean has to
            ' convert it. On a column that never received the entry, the same lookup returns
            ' Nothing instead of throwing.
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            ' ChiaveCustom follows ChiavePadre directly, and ChiaveMov follows ChiaveCustom. The
            ' first three key columns therefore sit at offsets 4, 5 and 6 from FLAG. Sys_NumArc,
            ' the fourth key column, is added near the end, far from the other three.
            Me.Columns.Add(dcChiaveCustom)

            ' ChiaveMov is six characters and part of both the "PK" flag set and the unique key.
            dcChiaveMov = New DataColumn("ChiaveMov", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiaveMov.MaxLength = 6
            dcChiaveMov.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiaveMov)

            ' KeyRagSoc is the widest flagged column at 40 characters. The eleven flagged string
            ' columns add up to 4 + 3 + 6 + 40 + 22 + 5 + 4 + 3 + 3 + 2 + 12 = 104 characters,
            ' with TipoCert as the twelfth, numeric, part.
            dcKeyRagSoc = New DataColumn("KeyRagSoc", GetType(String), Nothing, System.Data.MappingType.Element)
            ' Values are kept exactly as given. Two rows whose KeyRagSoc differs only in letter
            ' case or trailing spaces hold different text. KeyRagSoc is not part of the unique
            ' key, so such rows never clash on this column.
            dcKeyRagSoc.MaxLength = 40
            dcKeyRagSoc.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcKeyRagSoc)

            ' KeyCodFis allows 22 characters, and CodFis allows only 16. Copying a KeyCodFis value
            ' longer than 16 characters into CodFis throws. CodFisEstR shares the 22-character
            ' width.
            dcKeyCodFis = New DataColumn("KeyCodFis", GetType(String), Nothing, System.Data.MappingType.Element)
            dcKeyCodFis.MaxLength = 22
            dcKeyCodFis.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcKeyCodFis)

            dcKeyPrgCom = New DataColumn("KeyPrgCom", GetType(String), Nothing, System.Data.MappingType.Element)
            ' KeyPrgCom holds up to five characters of text. A number assigned to it is converted
            ' to its digits, so 12345 fits and 123456 fails. Leading zeros survive only when the
            ' value is supplied as text: "00012" keeps all five characters, while the Integer 12
            ' becomes just "12".
            dcKeyPrgCom.MaxLength = 5
            dcKeyPrgCom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcKeyPrgCom)

            ' KeyAnno, LD466_Anno, LA2_Anno and LD519_AnnoApSucc are all four-character strings,
            ' so they sort and compare as text. Text order matches numeric order only while every
            ' value has the same number of digits.
            dcKeyAnno = New DataColumn("KeyAnno", GetType(String), Nothing, System.Data.MappingType.Element)
            ' Four characters is also the width of ChiavePadre, CodComNas, LD466_Anno, LA2_Anno
            ' and LD519_AnnoApSucc. A value copied among these columns never causes a length
            ' error, though nothing here copies or compares them.
            dcKeyAnno.MaxLength = 4
            dcKeyAnno.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcKeyAnno)

            ' CULavDipPrgForn and CULavAutPrgForn are flagged "PK" like the Key columns, but they
            ' are not in the unique key.
            dcCULavDipPrgForn = New DataColumn("CULavDipPrgForn", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCULavDipPrgForn.MaxLength = 3
            ' CULavDipPrgForn and CULavAutPrgForn have the same three-character width as
            ' ChiaveCustom. A value from either fits ChiaveCustom, and a ChiaveCustom value fits
            ' either of them, with no length error in either direction.
            dcCULavDipPrgForn.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcCULavDipPrgForn)

            dcCULavAutPrgForn = New DataColumn("CULavAutPrgForn", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCULavAutPrgForn.MaxLength = 3
            dcCULavAutPrgForn.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcCULavAutPrgForn)

            dcKeyCodCausPag = New DataColumn("KeyCodCausPag", GetType(String), Nothing, System.Data.MappingType.Element)
            dcKeyCodCausPag.MaxLength = 2
            ' KeyCodCausPag is at offset 13 from FLAG, directly before CodAna. At two characters
            ' it is the narrowest of the flagged string columns, so any longer value is refused,
            ' including a three-digit number converted to text.
            dcKeyCodCausPag.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcKeyCodCausPag)

            ' CodAna is twelve characters and flagged "PK", but it is not in the unique key.
            dcCodAna = New DataColumn("CodAna", GetType(String), Nothing, System.Data.MappingType.Element)
            ' A twelve-character CodAna value fits any wider string column, such as KeyCodFis at
            ' 22 or KeyRagSoc at 40. A CodAna value longer than five characters cannot be copied
            ' into KeyPrgCom, and one longer than four cannot be copied into KeyAnno, without an
            ' ArgumentException.
            dcCodAna.MaxLength = 12
            dcCodAna.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcCodAna)

            ' TipoCert is the only column flagged "PK" that is a Short rather than a string. Code
            ' joining the flagged columns as text has to convert it first. A Short holds -32768 to
            ' 32767, and a value outside that range is rejected on assignment.
            dcTipoCert = New DataColumn("TipoCert", GetType(Short), Nothing, System.Data.MappingType.Element)
            ' ExtendedProperties accepts any key and value whatever the column's type. That is why
            ' the same "PK" marker can sit on this Short column just as it does on the string
            ' columns before it.
            dcTipoCert.ExtendedProperties.Add("PK", True)
            ' With TipoCert, the twelve flagged columns form an unbroken run from offset 4 to
            ' offset 15. A loop over that range of ordinals meets every flagged column and no
            ' other. TipoCert has no MaxLength: the property stays at -1 on non-string columns, so
            ' code that sizes fields from MaxLength gets -1 here instead of a width.
            Me.Columns.Add(dcTipoCert)

            ' Calcolo and Provenienza are Shorts with no default, so they read as DBNull until
            ' set.
            dcCalcolo = New DataColumn("Calcolo", GetType(Short), Nothing, System.Data.MappingType.Element)
            ' Calcolo accepts DBNull, so a row can be added without ever setting it. Code that
            ' branches on its value has to handle the numbers and DBNull as separate cases. A
            ' Select filter such as "Calcolo = 0" does not match rows where the value is DBNull.
            Me.Columns.Add(dcCalcolo)

            dcProvenienza = New DataColumn("Provenienza", GetType(Short), Nothing, System.Data.MappingType.Element)
            ' Reading row("Provenienza") returns a boxed Short. CInt or CType converts it to
            ' Integer, but DirectCast to Integer throws an InvalidCastException, because unboxing
            ' needs the exact stored type. The same holds for every Short column in this table.
            Me.Columns.Add(dcProvenienza)

            dcAggImpTelem = New DataColumn("AggImpTelem", GetType(String), Nothing, System.Data.MappingType.Element)
            ' AggImpTelem is set on its own. No expression or constraint in this table reads it or
            ' derives it from another column.
            dcAggImpTelem.MaxLength = 1
            Me.Columns.Add(dcAggImpTelem)

            dcCodSede = New DataColumn("CodSede", GetType(String), Nothing, System.Data.MappingType.Element)
            ' CodSede has the same three-character width as ChiaveCustom, CodEst, CodEstR and
            ' Sys_NumArc. Values can be copied among these columns without a length error, though
            ' nothing here links their contents.
            dcCodSede.MaxLength = 3
            Me.Columns.Add(dcCodSede)

            ' CodFis allows 16 characters. CodFisR, CodFisSostSub, LD641_CodFis, F_CodFisC, the
            ' fifteen F_CodFis slots, LA71 to LA73 and CodFisAna have the same width, so values
            ' copy among them without a length error.
            dcCodFis = New DataColumn("CodFis", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCodFis.MaxLength = 16
            ' CodFis is at offset 20 from FLAG and starts a run of eight columns, CodFis through
            ' ProNas. The R group repeats these eight in the same order, and each R column sits
            ' exactly 26 positions after its counterpart. CodFisR is therefore at offset 46 and
            ' ProNasR at offset 53.
            Me.Columns.Add(dcCodFis)

            ' Cognome allows 60 characters and Nome 21. CognomeR and NomeR allow 24 and 20,
            ' CognomeAna and NomeAna 28 and 20. Copying a surname longer than 24 or 28 characters
            ' into the narrower columns throws instead of truncating.
            dcCognome = New DataColumn("Cognome", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCognome.MaxLength = 60
            Me.Columns.Add(dcCognome)

            dcNome = New DataColumn("Nome", GetType(String), Nothing, System.Data.MappingType.Element)
            ' A 21-character first name fits here but is one character too long for NomeR and
            ' NomeAna, whose limit is 20. Copying a name of exactly that length into either column
            ' throws.
            dcNome.MaxLength = 21
            Me.Columns.Add(dcNome)

            dcSesso = New DataColumn("Sesso", GetType(String), Nothing, System.Data.MappingType.Element)
            ' Sesso and SessoR are separate one-character columns at offsets 23 and 49. Nothing
            ' copies one into the other, and nothing limits the stored character beyond its
            ' length.
            dcSesso.MaxLength = 1
            Me.Columns.Add(dcSesso)

            ' DatNas is eight-character text, the same width as DatNasR, LD8_DatIni, LD9_DatFin,
            ' DatVer, DataVarCU and DataStaCU. No date validation happens at the column level.
            dcDatNas = New DataColumn("DatNas", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDatNas.MaxLength = 8
            ' DatNas keeps whatever eight-character layout the caller supplies. A sort or
            ' comparison on this column works character by character from the left. The result
            ' follows calendar order only if every stored value uses one fixed layout with its
            ' most significant part first.
            Me.Columns.Add(dcDatNas)

            ' CodComNas (4), ComNas (28) and ProNas (2) form a triple. Residence, the R birth data
            ' and the Prec and Corr groups use the same widths. The code column and the text
            ' columns are independent, and nothing here keeps them matching.
            dcCodComNas = New DataColumn("CodComNas", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCodComNas.MaxLength = 4
            Me.Columns.Add(dcCodComNas)

            dcComNas = New DataColumn("ComNas", GetType(String), Nothing, System.Data.MappingType.Element)
            ' ComNas has the same 28-character limit as ComRes, ComFisPrec, ComFisCorr and
            ' ComNasR, so a place name can be copied among these five columns without a length
            ' error.
            dcComNas.MaxLength = 28
            Me.Columns.Add(dcComNas)

            dcProNas = New DataColumn("ProNas", GetType(String), Nothing, System.Data.MappingType.Element)
            dcProNas.MaxLength = 2
            Me.Columns.Add(dcProNas)

            dcCategPart = New DataColumn("CategPart", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCategPart.MaxLength = 2
            Me.Columns.Add(dcCategPart)

            ' EvEcc is a Short that reads DBNull until set. In a Select or DataView filter, a
            ' comparison against DBNull never counts as true. Both "EvEcc = 0" and "EvEcc <> 0"
            ' therefore leave out rows where the value was never set.
            dcEvEcc = New DataColumn("EvEcc", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcEvEcc)

            dcCasiEsclPreComp = New DataColumn("CasiEsclPreComp", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCasiEsclPreComp.MaxLength = 1
            Me.Columns.Add(dcCasiEsclPreComp)

            dcCodEst = New DataColumn("CodEst", GetType(String), Nothing, System.Data.MappingType.Element)
            ' CodEst and CodEstR are three-character columns at offsets 31 and 58. They are
            ' independent: nothing keeps them equal or checks their values.
            dcCodEst.MaxLength = 3
            Me.Columns.Add(dcCodEst)

            dcCodFisSostSub = New DataColumn("CodFisSostSub", GetType(String), Nothing, System.Data.MappingType.Element)
            ' CodFisSostSub has the same 16-character limit as CodFis, so a value can be copied
            ' between them without a length error. It is added directly after CodEst, not next to
            ' CodFis.
            dcCodFisSostSub.MaxLength = 16
            Me.Columns.Add(dcCodFisSostSub)

            dcCodComRes = New DataColumn("CodComRes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCodComRes.MaxLength = 4
            Me.Columns.Add(dcCodComRes)

            dcComRes = New DataColumn("ComRes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcComRes.MaxLength = 28
            Me.Columns.Add(dcComRes)

            dcProRes = New DataColumn("ProRes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcProRes.MaxLength = 2
            Me.Columns.Add(dcProRes)

            dcIndRes = New DataColumn("IndRes", GetType(String), Nothing, System.Data.MappingType.Element)
            ' IndRes allows 30 characters, the same as LocResR and IndEstR, so a line of text fits
            ' any of the three equally.
            dcIndRes.MaxLength = 30
            Me.Columns.Add(dcIndRes)

            dcCapRes = New DataColumn("CapRes", GetType(String), Nothing, System.Data.MappingType.Element)
            ' CapRes is text, so leading zeros are kept. The text "01234" stores all five
            ' characters, while the Integer 1234 stores only "1234". With a limit of five, a
            ' longer value or one with a separator is refused.
            dcCapRes.MaxLength = 5
            Me.Columns.Add(dcCapRes)

            dcCodComFisPrec = New DataColumn("CodComFisPrec", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCodComFisPrec.MaxLength = 4
            Me.Columns.Add(dcCodComFisPrec)

            dcComFisPrec = New DataColumn("ComFisPrec", GetType(String), Nothing, System.Data.MappingType.Element)
            dcComFisPrec.MaxLength = 28
            Me.Columns.Add(dcComFisPrec)

            dcProFisPrec = New DataColumn("ProFisPrec", GetType(String), Nothing, System.Data.MappingType.Element)
            dcProFisPrec.MaxLength = 2
            Me.Columns.Add(dcProFisPrec)

            dcCodComFusionePrec = New DataColumn("CodComFusionePrec", GetType(String), Nothing, System.Data.MappingType.Element)
            ' CodComFusionePrec closes the Prec group of four columns. The Corr group repeats the
            ' same four in the same order, so each Corr column sits exactly four positions after
            ' its Prec counterpart. The two Fusione columns hold only a code, with no matching
            ' name or two-character column.
            dcCodComFusionePrec.MaxLength = 4
            Me.Columns.Add(dcCodComFusionePrec)

            dcCodComFisCorr = New DataColumn("CodComFisCorr", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCodComFisCorr.MaxLength = 4
            Me.Columns.Add(dcCodComFisCorr)

            dcComFisCorr = New DataColumn("ComFisCorr", GetType(String), Nothing, System.Data.MappingType.Element)
            dcComFisCorr.MaxLength = 28
            Me.Columns.Add(dcComFisCorr)

            dcProFisCorr = New DataColumn("ProFisCorr", GetType(String), Nothing, System.Data.MappingType.Element)
            dcProFisCorr.MaxLength = 2
            Me.Columns.Add(dcProFisCorr)

            dcCodComFusioneCorr = New DataColumn("CodComFusioneCorr", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCodComFusioneCorr.MaxLength = 4
            ' CodComFusioneCorr ends the Prec and Corr run of eight consecutive columns, offsets
            ' 38 to 45 from FLAG. The R group starts directly after it.
            Me.Columns.Add(dcCodComFusioneCorr)

            dcCodFisR = New DataColumn("CodFisR", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCodFisR.MaxLength = 16
            Me.Columns.Add(dcCodFisR)

            dcCognomeR = New DataColumn("CognomeR", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCognomeR.MaxLength = 24
            Me.Columns.Add(dcCognomeR)

            dcNomeR = New DataColumn("NomeR", GetType(String), Nothing, System.Data.MappingType.Element)
            dcNomeR.MaxLength = 20
            Me.Columns.Add(dcNomeR)

            dcSessoR = New DataColumn("SessoR", GetType(String), Nothing, System.Data.MappingType.Element)
            dcSessoR.MaxLength = 1
            Me.Columns.Add(dcSessoR)

            dcDatNasR = New DataColumn("DatNasR", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDatNasR.MaxLength = 8
            Me.Columns.Add(dcDatNasR)

            dcCodComNasR = New DataColumn("CodComNasR", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCodComNasR.MaxLength = 4
            Me.Columns.Add(dcCodComNasR)

            dcComNasR = New DataColumn("ComNasR", GetType(String), Nothing, System.Data.MappingType.Element)
            dcComNasR.MaxLength = 28
            Me.Columns.Add(dcComNasR)

            dcProNasR = New DataColumn("ProNasR", GetType(String), Nothing, System.Data.MappingType.Element)
            dcProNasR.MaxLength = 2
            Me.Columns.Add(dcProNasR)

            ' CodFisEstR allows 22 characters, wider than CodFis and CodFisR.
            dcCodFisEstR = New DataColumn("CodFisEstR", GetType(String), Nothing, System.Data.MappingType.Element)
            ' CodFisEstR follows the R birth data at offset 54. Its 22-character limit equals that
            ' of KeyCodFis, so a value can be copied between the two without a length error.
            dcCodFisEstR.MaxLength = 22
            Me.Columns.Add(dcCodFisEstR)

            dcLocResR = New DataColumn("LocResR", GetType(String), Nothing, System.Data.MappingType.Element)
            ' LocResR and IndEstR are two separate 30-character columns. Combined text longer than
            ' 30 characters must be split by the caller, because either column refuses it whole.
            dcLocResR.MaxLength = 30
            Me.Columns.Add(dcLocResR)

            dcIndEstR = New DataColumn("IndEstR", GetType(String), Nothing, System.Data.MappingType.Element)
            dcIndEstR.MaxLength = 30
            Me.Columns.Add(dcIndEstR)

            dcNonResSchumi = New DataColumn("NonResSchumi", GetType(String), Nothing, System.Data.MappingType.Element)
            ' NonResSchumi is set on its own. No expression here derives it from CodEstR,
            ' CodFisEstR or any residence column.
            dcNonResSchumi.MaxLength = 1
            Me.Columns.Add(dcNonResSchumi)

            dcCodEstR = New DataColumn("CodEstR", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCodEstR.MaxLength = 3
            Me.Columns.Add(dcCodEstR)

            ' Decimal columns get no precision or scale from DataColumn, so any rounding to a
            ' fixed number of decimals has to happen before assignment. Like every column without
            ' AllowDBNull = False, an amount that was never set reads as DBNull.Value, not zero.
            ' Converting it directly with CDec throws an InvalidCastException, so sums over these
            ' columns must test for DBNull first.
            dcLD1_RedTempoIndet = New DataColumn("LD1_RedTempoIndet", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            ' Decimal keeps the scale it is given, so 10.5 and 10.50 compare as equal but print
            ' and serialize as "10.5" and "10.50". XML output writes the number in the invariant
            ' culture, with a period as separator whatever the regional settings. While the cell
            ' is DBNull, XML output leaves out the element entirely.
            Me.Columns.Add(dcLD1_RedTempoIndet)

            dcLD2_RedTempoDet = New DataColumn("LD2_RedTempoDet", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD2_RedTempoDet)

            dcLD3_RedPens = New DataColumn("LD3_RedPens", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD3_RedPens)

            dcLD4_AltRedAss = New DataColumn("LD4_AltRedAss", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD4_AltRedAss)

            dcLD5_AssPerCon = New DataColumn("LD5_AssPerCon", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            ' LD1 to LD5 have two later sets with the same suffixes in the same order. LD761 to
            ' LD766 insert LD764_PensOrfani between LD763 and LD765. LD771 to LD775 have no such
            ' extra column. All three sets are separate columns, and nothing copies values among
            ' them.
            Me.Columns.Add(dcLD5_AssPerCon)

            ' Day counts are Shorts, so any value above 32767 is rejected on assignment. The same
            ' holds for LD7_GGPens, LD458_GiorniMar, LD461_GGPens and LD726_GiorniLavDip.
            dcLD6_GGLavDip = New DataColumn("LD6_GGLavDip", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD6_GGLavDip)

            dcLD7_GGPens = New DataColumn("LD7_GGPens", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD7_GGPens)

            dcLD8_DatIni = New DataColumn("LD8_DatIni", GetType(String), Nothing, System.Data.MappingType.Element)
            ' LD8_DatIni and LD9_DatFin are independent. Nothing checks that the end comes on or
            ' after the start. A text comparison between them is only meaningful when both use one
            ' fixed eight-character layout.
            dcLD8_DatIni.MaxLength = 8
            Me.Columns.Add(dcLD8_DatIni)

            dcLD9_DatFin = New DataColumn("LD9_DatFin", GetType(String), Nothing, System.Data.MappingType.Element)
            dcLD9_DatFin.MaxLength = 8
            Me.Columns.Add(dcLD9_DatFin)

            dcLD10_InForza3112 = New DataColumn("LD10_InForza3112", GetType(String), Nothing, System.Data.MappingType.Element)
            ' LD10_InForza3112 is set on its own. Nothing here derives it from LD8_DatIni or
            ' LD9_DatFin.
            dcLD10_InForza3112.MaxLength = 1
            Me.Columns.Add(dcLD10_InForza3112)

            ' LD11_PeriodiPart converts what it is given to a Short. The text "3" is stored as 3,
            ' while "three" is refused with an ArgumentException that names the column and the
            ' expected type.
            dcLD11_PeriodiPart = New DataColumn("LD11_PeriodiPart", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD11_PeriodiPart)

            ' Names jump from LD12 to LD21. The number in a name has no link to the column's
            ' ordinal.
            dcLD12_ReddErogFr = New DataColumn("LD12_ReddErogFr", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD12_ReddErogFr)

            dcLD21_Rit = New DataColumn("LD21_Rit", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            ' DataTable.Compute with "Sum(LD21_Rit)" skips rows where the cell is DBNull. It
            ' returns DBNull when no matching row holds a value, so the total needs the same
            ' DBNull test as a single cell before it is converted to Decimal.
            Me.Columns.Add(dcLD21_Rit)

            dcLD22_AddReg = New DataColumn("LD22_AddReg", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD22_AddReg)

            dcLD23_AddRegTrat = New DataColumn("LD23_AddRegTrat", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD23_AddRegTrat)

            dcLD24_AddRegRappCess = New DataColumn("LD24_AddRegRappCess", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD24_AddRegRappCess)

            dcLD25_AddComSalOld = New DataColumn("LD25_AddComSalOld", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD25_AddComSalOld)

            dcLD26_AddComAccPrec = New DataColumn("LD26_AddComAccPrec", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD26_AddComAccPrec)

            dcLD27_AddComSalPrec = New DataColumn("LD27_AddComSalPrec", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD27_AddComSalPrec)

            dcLD28_AddComRappCess = New DataColumn("LD28_AddComRappCess", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD28_AddComRappCess)

            dcLD29_AddComAccCorr = New DataColumn("LD29_AddComAccCorr", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD29_AddComAccCorr)

            dcLD30_RitSosp = New DataColumn("LD30_RitSosp", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD30_RitSosp)

            dcLD31_AddRegSosp = New DataColumn("LD31_AddRegSosp", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD31_AddRegSosp)

            dcLD32_AddRegSospTrat = New DataColumn("LD32_AddRegSospTrat", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD32_AddRegSospTrat)

            dcLD33_AddComSospAccP = New DataColumn("LD33_AddComSospAccP", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD33_AddComSospAccP)

            dcLD34_AddComSospSalP = New DataColumn("LD34_AddComSospSalP", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD34_AddComSospSalP)

            dcLD35_AddComSospTrS = New DataColumn("LD35_AddComSospTrS", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD35_AddComSospTrS)

            dcLD36_AddComSospTrA = New DataColumn("LD36_AddComSospTrA", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            ' LD21_Rit through LD36_AddComSospTrA are sixteen consecutive Decimal columns with no
            ' gap in the numbers. LD36_AddComSospTrA sits 15 positions after LD21_Rit, and a loop
            ' over that range of ordinals touches exactly these amounts.
            Me.Columns.Add(dcLD36_AddComSospTrA)

            dcVersAdd = New DataColumn("VersAdd", GetType(String), Nothing, System.Data.MappingType.Element)
            dcVersAdd.MaxLength = 1
            ' VersAdd is a one-character flag and DatVer is eight-character text. Nothing here
            ' requires DatVer to be set when VersAdd is set, or the reverse.
            Me.Columns.Add(dcVersAdd)

            dcDatVer = New DataColumn("DatVer", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDatVer.MaxLength = 8
            Me.Columns.Add(dcDatVer)

            dcLD51_Esito = New DataColumn("LD51_Esito", GetType(String), Nothing, System.Data.MappingType.Element)
            ' LD51_Esito is not checked against any list of values, so any single character is
            ' accepted.
            dcLD51_Esito.MaxLength = 1
            Me.Columns.Add(dcLD51_Esito)

            dcLD52_RichMinAcc = New DataColumn("LD52_RichMinAcc", GetType(String), Nothing, System.Data.MappingType.Element)
            ' LD52_RichMinAcc is the first of five one-character RichMinAcc columns. LD123, LD128,
            ' LD323 and LD328 have the same suffix and width, and each is set on its own.
            dcLD52_RichMinAcc.MaxLength = 1
            Me.Columns.Add(dcLD52_RichMinAcc)

            ' LD54_7304Int and LD55_7304Rett are Shorts, limited to -32768 to 32767.
            dcLD54_7304Int = New DataColumn("LD54_7304Int", GetType(Short), Nothing, System.Data.MappingType.Element)
            ' A Decimal assigned to LD54_7304Int or LD55_7304Rett is converted to a whole number,
            ' so any fractional part is not kept.
            Me.Columns.Add(dcLD54_7304Int)

            dcLD55_7304Rett = New DataColumn("LD55_7304Rett", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD55_7304Rett)

            ' LD61 to LD64, LD71 to LD74 with LD75_CodReg, LD81 to LD84 with LD85_CodCom, LD91 to
            ' LD94, and the pairs LD101/102 and LD111/112 form a block of amounts. The block from
            ' LD261 to LD312 repeats these names and types with numbers 200 higher. The two blocks
            ' are separate columns, so a change to one leaves the other as it was.
            dcLD61_ImpTratt = New DataColumn("LD61_ImpTratt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            ' LD61_ImpTratt opens a block of 22 columns, LD61 to LD112. The 23 columns LD121 to
            ' LD166 follow, and then the LD261 block repeats the first block column for column.
            ' Every column of the second block therefore sits exactly 45 positions after its
            ' counterpart; for example, LD275_CodReg is 45 positions after LD75_CodReg.
            Me.Columns.Add(dcLD61_ImpTratt)

            dcLD62_ImpRimb = New DataColumn("LD62_ImpRimb", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD62_ImpRimb)

            dcLD63_ImpNoTratt = New DataColumn("LD63_ImpNoTratt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD63_ImpNoTratt)

            dcLD64_ImpNoRimb = New DataColumn("LD64_ImpNoRimb", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD64_ImpNoRimb)

            dcLD71_ImpTratt = New DataColumn("LD71_ImpTratt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD71_ImpTratt)

            dcLD72_ImpRimb = New DataColumn("LD72_ImpRimb", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD72_ImpRimb)

            dcLD73_ImpNoTratt = New DataColumn("LD73_ImpNoTratt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD73_ImpNoTratt)

            dcLD74_ImpNoRimb = New DataColumn("LD74_ImpNoRimb", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD74_ImpNoRimb)

            ' LD75_CodReg is two characters, while LD85_CodCom is four. The same widths apply to
            ' LD275 and LD285 in the mirrored block.
            dcLD75_CodReg = New DataColumn("LD75_CodReg", GetType(String), Nothing, System.Data.MappingType.Element)
            dcLD75_CodReg.MaxLength = 2
            ' LD75_CodReg holds two characters and LD85_CodCom holds four. No expression ties the
            ' amounts around them to these codes, so changing a code leaves the amounts unchanged.
            Me.Columns.Add(dcLD75_CodReg)

            dcLD81_ImpTratt = New DataColumn("LD81_ImpTratt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD81_ImpTratt)

            dcLD82_ImpRimb = New DataColumn("LD82_ImpRimb", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD82_ImpRimb)

            dcLD83_ImpNoTratt = New DataColumn("LD83_ImpNoTratt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD83_ImpNoTratt)

            dcLD84_ImpNoRimb = New DataColumn("LD84_ImpNoRimb", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD84_ImpNoRimb)

            dcLD85_CodCom = New DataColumn("LD85_CodCom", GetType(String), Nothing, System.Data.MappingType.Element)
            dcLD85_CodCom.MaxLength = 4
            Me.Columns.Add(dcLD85_CodCom)

            dcLD91_ImpTratt = New DataColumn("LD91_ImpTratt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD91_ImpTratt)

            dcLD92_ImpRimb = New DataColumn("LD92_ImpRimb", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD92_ImpRimb)

            dcLD93_ImpNoTratt = New DataColumn("LD93_ImpNoTratt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD93_ImpNoTratt)

            dcLD94_ImpNoRimb = New DataColumn("LD94_ImpNoRimb", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD94_ImpNoRimb)

            dcLD101_ImpTratt = New DataColumn("LD101_ImpTratt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            ' LD101/LD102 and LD111/LD112 have only the ImpTratt and ImpNoTratt suffixes. They
            ' lack the ImpRimb and ImpNoRimb columns found in LD61 to LD94.
            Me.Columns.Add(dcLD101_ImpTratt)

            dcLD102_ImpNoTratt = New DataColumn("LD102_ImpNoTratt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD102_ImpNoTratt)

            dcLD111_ImpTratt = New DataColumn("LD111_ImpTratt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD111_ImpTratt)

            dcLD112_ImpNoTratt = New DataColumn("LD112_ImpNoTratt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD112_ImpNoTratt)

            ' LD121 to LD133 have a counterpart block LD321 to LD333 with numbers 200 higher and
            ' the same types, including the one-character RichMinAcc flags and the four-character
            ' CodCom.
            dcLD121_IAccTrat = New DataColumn("LD121_IAccTrat", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            ' LD121 to LD133 are eleven columns; LD129 and LD130 are absent. The LD321 block
            ' repeats them in the same order, so the same 45-position offset applies; for example,
            ' LD325_CodCom is 45 positions after LD125_CodCom.
            Me.Columns.Add(dcLD121_IAccTrat)

            dcLD122_IIAccTrat = New DataColumn("LD122_IIAccTrat", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD122_IIAccTrat)

            dcLD123_RichMinAcc = New DataColumn("LD123_RichMinAcc", GetType(String), Nothing, System.Data.MappingType.Element)
            dcLD123_RichMinAcc.MaxLength = 1
            Me.Columns.Add(dcLD123_RichMinAcc)

            dcLD124_AccAddCom = New DataColumn("LD124_AccAddCom", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD124_AccAddCom)

            dcLD125_CodCom = New DataColumn("LD125_CodCom", GetType(String), Nothing, System.Data.MappingType.Element)
            ' A loop that sums LD121 to LD133 by position meets three string columns, LD123, LD125
            ' and LD128. Their values are text, not Decimal.
            dcLD125_CodCom.MaxLength = 4
            Me.Columns.Add(dcLD125_CodCom)

            dcLD126_IAccCedSec = New DataColumn("LD126_IAccCedSec", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD126_IAccCedSec)

            dcLD127_IIAccCedSec = New DataColumn("LD127_IIAccCedSec", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD127_IIAccCedSec)

            dcLD128_RichMinAcc = New DataColumn("LD128_RichMinAcc", GetType(String), Nothing, System.Data.MappingType.Element)
            dcLD128_RichMinAcc.MaxLength = 1
            Me.Columns.Add(dcLD128_RichMinAcc)

            dcLD131_AccSosp = New DataColumn("LD131_AccSosp", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD131_AccSosp)

            dcLD132_AccAddComSosp = New DataColumn("LD132_AccAddComSosp", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD132_AccAddComSosp)

            dcLD133_AccCedSecSosp = New DataColumn("LD133_AccCedSecSosp", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD133_AccCedSecSosp)

            dcLD141_ImpErario = New DataColumn("LD141_ImpErario", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            ' LD141 to LD143 and LD151 to LD153 are two triples with the same suffixes in the same
            ' order: Erario, Regione and Comune. Each LD15x column sits three positions after its
            ' LD14x counterpart, and all six amounts are independent.
            Me.Columns.Add(dcLD141_ImpErario)

            dcLD142_ImpRegione = New DataColumn("LD142_ImpRegione", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD142_ImpRegione)

            dcLD143_ImpComune = New DataColumn("LD143_ImpComune", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD143_ImpComune)

            dcLD151_ImpErario = New DataColumn("LD151_ImpErario", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD151_ImpErario)

            dcLD152_ImpRegione = New DataColumn("LD152_ImpRegione", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD152_ImpRegione)

            dcLD153_ImpComune = New DataColumn("LD153_ImpComune", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD153_ImpComune)

            dcLD161_AssSaldoIrpef = New DataColumn("LD161_AssSaldoIrpef", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            ' LD161 to LD166 are six consecutive Decimals. LD165_ImpSost has the same suffix as
            ' LD576_ImpSost, LD596_ImpSost and TD617_ImpSost, but no expression relates any of
            ' them.
            Me.Columns.Add(dcLD161_AssSaldoIrpef)

            dcLD162_AssAddReg = New DataColumn("LD162_AssAddReg", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD162_AssAddReg)

            dcLD163_AssSalAddCom = New DataColumn("LD163_AssSalAddCom", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD163_AssSalAddCom)

            dcLD164_AssAccTassSep = New DataColumn("LD164_AssAccTassSep", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD164_AssAccTassSep)

            dcLD165_ImpSost = New DataColumn("LD165_ImpSost", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD165_ImpSost)

            dcLD166_CedSeccaLoc = New DataColumn("LD166_CedSeccaLoc", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD166_CedSeccaLoc)

            dcLD261_ImpTratt = New DataColumn("LD261_ImpTratt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            ' LD261_ImpTratt starts the second 22-column block, 45 positions after LD61_ImpTratt.
            ' The two blocks are not linked, so an amount has to be written to each block that
            ' needs it.
            Me.Columns.Add(dcLD261_ImpTratt)

            dcLD262_ImpRimb = New DataColumn("LD262_ImpRimb", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD262_ImpRimb)

            dcLD263_ImpNoTratt = New DataColumn("LD263_ImpNoTratt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD263_ImpNoTratt)

            dcLD264_ImpNoRimb = New DataColumn("LD264_ImpNoRimb", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD264_ImpNoRimb)

            dcLD271_ImpTratt = New DataColumn("LD271_ImpTratt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD271_ImpTratt)

            dcLD272_ImpRimb = New DataColumn("LD272_ImpRimb", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD272_ImpRimb)

            dcLD273_ImpNoTratt = New DataColumn("LD273_ImpNoTratt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD273_ImpNoTratt)

            dcLD274_ImpNoRimb = New DataColumn("LD274_ImpNoRimb", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD274_ImpNoRimb)

            dcLD275_CodReg = New DataColumn("LD275_CodReg", GetType(String), Nothing, System.Data.MappingType.Element)
            dcLD275_CodReg.MaxLength = 2
            Me.Columns.Add(dcLD275_CodReg)

            dcLD281_ImpTratt = New DataColumn("LD281_ImpTratt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD281_ImpTratt)

            dcLD282_ImpRimb = New DataColumn("LD282_ImpRimb", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD282_ImpRimb)

            dcLD283_ImpNoTratt = New DataColumn("LD283_ImpNoTratt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD283_ImpNoTratt)

            dcLD284_ImpNoRimb = New DataColumn("LD284_ImpNoRimb", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD284_ImpNoRimb)

            dcLD285_CodCom = New DataColumn("LD285_CodCom", GetType(String), Nothing, System.Data.MappingType.Element)
            dcLD285_CodCom.MaxLength = 4
            Me.Columns.Add(dcLD285_CodCom)

            dcLD291_ImpTratt = New DataColumn("LD291_ImpTratt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD291_ImpTratt)

            dcLD292_ImpRimb = New DataColumn("LD292_ImpRimb", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD292_ImpRimb)

            dcLD293_ImpNoTratt = New DataColumn("LD293_ImpNoTratt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD293_ImpNoTratt)

            dcLD294_ImpNoRimb = New DataColumn("LD294_ImpNoRimb", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD294_ImpNoRimb)

            dcLD301_ImpTratt = New DataColumn("LD301_ImpTratt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD301_ImpTratt)

            dcLD302_ImpNoTratt = New DataColumn("LD302_ImpNoTratt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD302_ImpNoTratt)

            dcLD311_ImpTratt = New DataColumn("LD311_ImpTratt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD311_ImpTratt)

            dcLD312_ImpNoTratt = New DataColumn("LD312_ImpNoTratt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD312_ImpNoTratt)

            ' LD321_IAccTrat is 45 positions after LD121_IAccTrat. The ten columns after it keep
            ' that offset through LD333_AccCedSecSosp.
            dcLD321_IAccTrat = New DataColumn("LD321_IAccTrat", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD321_IAccTrat)

            dcLD322_IIAccTrat = New DataColumn("LD322_IIAccTrat", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD322_IIAccTrat)

            dcLD323_RichMinAcc = New DataColumn("LD323_RichMinAcc", GetType(String), Nothing, System.Data.MappingType.Element)
            dcLD323_RichMinAcc.MaxLength = 1
            Me.Columns.Add(dcLD323_RichMinAcc)

            dcLD324_AccAddCom = New DataColumn("LD324_AccAddCom", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD324_AccAddCom)

            dcLD325_CodCom = New DataColumn("LD325_CodCom", GetType(String), Nothing, System.Data.MappingType.Element)
            dcLD325_CodCom.MaxLength = 4
            Me.Columns.Add(dcLD325_CodCom)

            dcLD326_IAccCedSec = New DataColumn("LD326_IAccCedSec", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD326_IAccCedSec)

            dcLD327_IIAccCedSec = New DataColumn("LD327_IIAccCedSec", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD327_IIAccCedSec)

            dcLD328_RichMinAcc = New DataColumn("LD328_RichMinAcc", GetType(String), Nothing, System.Data.MappingType.Element)
            dcLD328_RichMinAcc.MaxLength = 1
            Me.Columns.Add(dcLD328_RichMinAcc)

            dcLD331_AccSosp = New DataColumn("LD331_AccSosp", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD331_AccSosp)

            dcLD332_AccAddComSosp = New DataColumn("LD332_AccAddComSosp", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD332_AccAddComSosp)

            dcLD333_AccCedSecSosp = New DataColumn("LD333_AccCedSecSosp", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD333_AccCedSecSosp)

            ' LD361 to LD373 skip LD364 and LD368. There is no column under those numbers.
            dcLD361_ImpLorda = New DataColumn("LD361_ImpLorda", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            ' The eleven columns LD361 to LD373 come first, then CalcTotDetr, so LD374_TotDetr
            ' sits 12 positions after LD361_ImpLorda. All eleven are Decimal, so a loop over them
            ' can convert each non-null cell with CDec.
            Me.Columns.Add(dcLD361_ImpLorda)

            dcLD362_DetrCarFam = New DataColumn("LD362_DetrCarFam", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD362_DetrCarFam)

            dcLD363_DetrFamNum = New DataColumn("LD363_DetrFamNum", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD363_DetrFamNum)

            dcLD365_CredNoFamNum = New DataColumn("LD365_CredNoFamNum", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD365_CredNoFamNum)

            dcLD366_CredFamNumRec = New DataColumn("LD366_CredFamNumRec", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD366_CredFamNumRec)

            dcLD367_DetrLavDip = New DataColumn("LD367_DetrLavDip", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD367_DetrLavDip)

            dcLD369_DetrOneri = New DataColumn("LD369_DetrOneri", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD369_DetrOneri)

            dcLD370_DetrCanLoc = New DataColumn("LD370_DetrCanLoc", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD370_DetrCanLoc)

            dcLD371_CredCanLoc = New DataColumn("LD371_CredCanLoc", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD371_CredCanLoc)

            dcLD372_CredNoCanLoc = New DataColumn("LD372_CredNoCanLoc", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD372_CredNoCanLoc)

            dcLD373_CredCanLocRec = New DataColumn("LD373_CredCanLocRec", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD373_CredCanLocRec)

            ' CalcTotDetr is a Short added just before LD374_TotDetr. LD374_TotDetr is a stored
            ' value with no expression, so it does not follow later changes to LD361 through
            ' LD373. Whatever writes the parts also has to rewrite the total.
            dcCalcTotDetr = New DataColumn("CalcTotDetr", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCalcTotDetr)

            dcLD374_TotDetr = New DataColumn("LD374_TotDetr", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD374_TotDetr)

            dcLD375_ImpNetta = New DataColumn("LD375_ImpNetta", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            ' LD375_ImpNetta and LD376_CreImpEst are stored Decimals with no expression. Neither
            ' one changes when LD361_ImpLorda or LD374_TotDetr changes.
            Me.Columns.Add(dcLD375_ImpNetta)

            dcLD376_CreImpEst = New DataColumn("LD376_CreImpEst", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD376_CreImpEst)

            dcLD381_Util = New DataColumn("LD381_Util", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            ' LD381 to LD385 are five consecutive Decimals. LD383_CompErog and LD384_DetrFruita
            ' have the same suffixes as LD515_CompErog and LD516_DetrFruita further down, but the
            ' two pairs are separate columns with no expression between them.
            Me.Columns.Add(dcLD381_Util)

            dcLD382_Rimb = New DataColumn("LD382_Rimb", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD382_Rimb)

            dcLD383_CompErog = New DataColumn("LD383_CompErog", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD383_CompErog)

            dcLD384_DetrFruita = New DataColumn("LD384_DetrFruita", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD384_DetrFruita)

            dcLD385_DetrNonFruita = New DataColumn("LD385_DetrNonFruita", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD385_DetrNonFruita)

            ' LD390_CodTratt is a Short, unlike the Decimal amounts around it.
            dcLD390_CodTratt = New DataColumn("LD390_CodTratt", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD390_CodTratt)

            dcLD391_TrattErog = New DataColumn("LD391_TrattErog", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            ' LD391 to LD393 have the same suffixes, in the same order, as TD398_TrattErog,
            ' TD399_TrattNoErog and TD400_TrattRecup. Nothing here copies one set to the other or
            ' checks one against the other.
            Me.Columns.Add(dcLD391_TrattErog)

            dcLD392_TrattNoErog = New DataColumn("LD392_TrattNoErog", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD392_TrattNoErog)

            dcLD393_TrattRecup = New DataColumn("LD393_TrattRecup", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD393_TrattRecup)

            dcLD394_TrattDaRecup = New DataColumn("LD394_TrattDaRecup", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD394_TrattDaRecup)

            dcLD395_TrattRecupSuc = New DataColumn("LD395_TrattRecupSuc", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD395_TrattRecupSuc)

            dcLD421_Versati = New DataColumn("LD421_Versati", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            ' LD421 to LD423 are three separate Decimals, and no expression relates their values.
            Me.Columns.Add(dcLD421_Versati)

            dcLD422_Dedotti = New DataColumn("LD422_Dedotti", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD422_Dedotti)

            dcLD423_NoDedotti = New DataColumn("LD423_NoDedotti", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD423_NoDedotti)

            dcLD431_TotOneri = New DataColumn("LD431_TotOneri", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            ' LD431_TotOneri and, further down, LD440_TotOneriNo are stored values without an
            ' expression. They keep whatever was last written, whatever happens to the amounts
            ' around them.
            Me.Columns.Add(dcLD431_TotOneri)

            dcLD438_SomRestAnno = New DataColumn("LD438_SomRestAnno", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD438_SomRestAnno)

            dcLD439_ResAnnoPrec = New DataColumn("LD439_ResAnnoPrec", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD439_ResAnnoPrec)

            dcLD440_TotOneriNo = New DataColumn("LD440_TotOneriNo", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD440_TotOneriNo)

            dcLD441_ContrVerDed = New DataColumn("LD441_ContrVerDed", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD441_ContrVerDed)

            dcLD442_ContrVerNoDed = New DataColumn("LD442_ContrVerNoDed", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD442_ContrVerNoDed)

            dcLD444_AssSan = New DataColumn("LD444_AssSan", GetType(String), Nothing, System.Data.MappingType.Element)
            ' LD444_AssSan is a one-character flag among Decimal amounts. Its value is not tied to
            ' LD575_DiCuiAssSan, LD595_DiCuiAssSan or LD632_ContrAssSan, which share the AssSan
            ' suffix.
            dcLD444_AssSan.MaxLength = 1
            Me.Columns.Add(dcLD444_AssSan)

            dcLD455_RFTemIndet = New DataColumn("LD455_RFTemIndet", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD455_RFTemIndet)

            dcLD456_RFTemDet = New DataColumn("LD456_RFTemDet", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD456_RFTemDet)

            dcLD457_LDPensOrfNoCI = New DataColumn("LD457_LDPensOrfNoCI", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD457_LDPensOrfNoCI)

            ' LD458_GiorniMar and LD461_GGPens are Short day counts placed among Decimal amounts.
            ' A loop over the LD455 to LD461 run by position meets these two integer columns, and
            ' there is no LD460.
            dcLD458_GiorniMar = New DataColumn("LD458_GiorniMar", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD458_GiorniMar)

            dcLD459_AltriRed = New DataColumn("LD459_AltriRed", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD459_AltriRed)

            dcLD461_GGPens = New DataColumn("LD461_GGPens", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD461_GGPens)

            dcLD466_Anno = New DataColumn("LD466_Anno", GetType(String), Nothing, System.Data.MappingType.Element)
            dcLD466_Anno.MaxLength = 4
            Me.Columns.Add(dcLD466_Anno)

            dcLD467_Ecced = New DataColumn("LD467_Ecced", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            ' LD467 to LD471 are five consecutive Decimals. LD469_IrpefSost and
            ' LD470_IrpefTratSost are stored separately, and no expression derives one from the
            ' other.
            Me.Columns.Add(dcLD467_Ecced)

            dcLD468_Ritenute = New DataColumn("LD468_Ritenute", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD468_Ritenute)

            dcLD469_IrpefSost = New DataColumn("LD469_IrpefSost", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD469_IrpefSost)

            dcLD470_IrpefTratSost = New DataColumn("LD470_IrpefTratSost", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD470_IrpefTratSost)

            dcLD471_IrpefDip = New DataColumn("LD471_IrpefDip", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD471_IrpefDip)

            dcLD472_ApplMaggRit = New DataColumn("LD472_ApplMaggRit", GetType(String), Nothing, System.Data.MappingType.Element)
            ' LD472_ApplMaggRit and LD473_CasiPar are one-character flags that accept any single
            ' character. They sit between the LD471 and LD474 amounts.
            dcLD472_ApplMaggRit.MaxLength = 1
            Me.Columns.Add(dcLD472_ApplMaggRit)

            dcLD473_CasiPar = New DataColumn("LD473_CasiPar", GetType(String), Nothing, System.Data.MappingType.Element)
            dcLD473_CasiPar.MaxLength = 1
            Me.Columns.Add(dcLD473_CasiPar)

            ' LD474 and LD475 each prefix two columns: ErogNat and Benefit, BonCarb and
            ' FigliCarico. The full names differ, so no DuplicateNameException occurs, but the
            ' number alone does not identify a single column.
            dcLD474_ErogNat = New DataColumn("LD474_ErogNat", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD474_ErogNat)

            dcLD475_BonCarb = New DataColumn("LD475_BonCarb", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            ' The add order interleaves the two pairs: LD474_ErogNat, LD475_BonCarb,
            ' LD474_Benefit, LD475_FigliCarico. The two LD474 columns are two positions apart
            ' rather than adjacent, and so are the two LD475 columns.
            Me.Columns.Add(dcLD475_BonCarb)

            dcLD474_Benefit = New DataColumn("LD474_Benefit", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD474_Benefit)

            dcLD475_FigliCarico = New DataColumn("LD475_FigliCarico", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD475_FigliCarico)

            dcLD476_SomRestNetRit = New DataColumn("LD476_SomRestNetRit", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            ' LD476_SomRestNetRit has the same suffix as LA22_SomRestNetRit. The two are separate
            ' Decimals with independent values.
            Me.Columns.Add(dcLD476_SomRestNetRit)

            dcLD477_IndDisNASPI = New DataColumn("LD477_IndDisNASPI", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD477_IndDisNASPI)

            ' LD481 to LD483 are stored totals without an expression, so they keep whatever was
            ' last written, even when the amounts they summarize change.
            dcLD481_TotRedd = New DataColumn("LD481_TotRedd", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD481_TotRedd)

            dcLD482_TotRit = New DataColumn("LD482_TotRit", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD482_TotRit)

            dcLD483_TotRitSosp = New DataColumn("LD483_TotRitSosp", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD483_TotRitSosp)

            dcLD496_QuotaEs = New DataColumn("LD496_QuotaEs", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            ' LD496 to LD499 have the same suffixes, in the same order, as TD561 to TD564:
            ' QuotaEs, QuotaImp, Rit and AddReg. The sets are separate, with no expression between
            ' them.
            Me.Columns.Add(dcLD496_QuotaEs)

            dcLD497_QuotaImp = New DataColumn("LD497_QuotaImp", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD497_QuotaImp)

            dcLD498_Rit = New DataColumn("LD498_Rit", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD498_Rit)

            dcLD499_AddReg = New DataColumn("LD499_AddReg", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD499_AddReg)

            dcLD500_TotRitSosp = New DataColumn("LD500_TotRitSosp", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD500_TotRitSosp)

            dcLD501_TotAddRegSosp = New DataColumn("LD501_TotAddRegSosp", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD501_TotAddRegSosp)

            dcLD511_TotCompDet = New DataColumn("LD511_TotCompDet", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            ' LD511 to LD516 are six consecutive Decimals. The four Tot columns among them are
            ' stored values, not sums computed by the table.
            Me.Columns.Add(dcLD511_TotCompDet)

            dcLD512_TotCompNoD = New DataColumn("LD512_TotCompNoD", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD512_TotCompNoD)

            dcLD513_TotRitOp = New DataColumn("LD513_TotRitOp", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD513_TotRitOp)

            dcLD514_TotRitSosp = New DataColumn("LD514_TotRitSosp", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD514_TotRitSosp)

            dcLD515_CompErog = New DataColumn("LD515_CompErog", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD515_CompErog)

            dcLD516_DetrFruita = New DataColumn("LD516_DetrFruita", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD516_DetrFruita)

            dcLD519_AnnoApSucc = New DataColumn("LD519_AnnoApSucc", GetType(String), Nothing, System.Data.MappingType.Element)
            dcLD519_AnnoApSucc.MaxLength = 4
            Me.Columns.Add(dcLD519_AnnoApSucc)

            dcLD531_TotImpP1 = New DataColumn("LD531_TotImpP1", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            ' LD531 to LD535 carry P1 to P5 in their names in the same order as they are added, so
            ' LD535_TotImpP5 sits four positions after LD531_TotImpP1. All five are stored
            ' Decimals.
            Me.Columns.Add(dcLD531_TotImpP1)

            dcLD532_TotImpP2 = New DataColumn("LD532_TotImpP2", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD532_TotImpP2)

            dcLD533_TotImpP3 = New DataColumn("LD533_TotImpP3", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD533_TotImpP3)

            dcLD534_TotImpP4 = New DataColumn("LD534_TotImpP4", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD534_TotImpP4)

            dcLD535_TotImpP5 = New DataColumn("LD535_TotImpP5", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD535_TotImpP5)

            ' LD571 to LD582 and LD591 to LD602 hold the same twelve names and types, with numbers
            ' 20 apart. Each group is independent of the other.
            dcLD571_Codice = New DataColumn("LD571_Codice", GetType(Short), Nothing, System.Data.MappingType.Element)
            ' LD571_Codice opens a group of twelve columns, and LD591_Codice repeats the group
            ' right after it. Each column of the second group sits 12 positions after its
            ' counterpart; for example, LD602_DiCuiBonCarb is 12 positions after
            ' LD582_DiCuiBonCarb.
            Me.Columns.Add(dcLD571_Codice)

            dcLD572_PremiImpSos = New DataColumn("LD572_PremiImpSos", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD572_PremiImpSos)

            ' LD572, LD573 and LD576 to LD579 have the same suffixes as TD615 to TD620, which in
            ' turn share them with the TDTot columns. The three sets are separate Decimals, and no
            ' expression adds the LD values into the TD or TDTot columns.
            dcLD573_Benefit = New DataColumn("LD573_Benefit", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD573_Benefit)

            dcLD574_DiCuiPensComp = New DataColumn("LD574_DiCuiPensComp", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD574_DiCuiPensComp)

            dcLD575_DiCuiAssSan = New DataColumn("LD575_DiCuiAssSan", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD575_DiCuiAssSan)

            dcLD576_ImpSost = New DataColumn("LD576_ImpSost", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD576_ImpSost)

            dcLD577_ImpSostSos = New DataColumn("LD577_ImpSostSos", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD577_ImpSostSos)

            dcLD578_PremiTassOrd = New DataColumn("LD578_PremiTassOrd", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD578_PremiTassOrd)

            dcLD579_BenefitTuir = New DataColumn("LD579_BenefitTuir", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD579_BenefitTuir)

            dcLD580_DiCuiErogNat = New DataColumn("LD580_DiCuiErogNat", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD580_DiCuiErogNat)

            dcLD581_DiCuiLaurea = New DataColumn("LD581_DiCuiLaurea", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD581_DiCuiLaurea)

            dcLD582_DiCuiBonCarb = New DataColumn("LD582_DiCuiBonCarb", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD582_DiCuiBonCarb)

            dcLD591_Codice = New DataColumn("LD591_Codice", GetType(Short), Nothing, System.Data.MappingType.Element)
            ' LD591_Codice is a Short, like LD571_Codice. Nothing here requires the two codes to
            ' differ, so two groups with the same code are both accepted.
            Me.Columns.Add(dcLD591_Codice)

            dcLD592_PremiImpSos = New DataColumn("LD592_PremiImpSos", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD592_PremiImpSos)

            dcLD593_Benefit = New DataColumn("LD593_Benefit", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD593_Benefit)

            dcLD594_DiCuiPensComp = New DataColumn("LD594_DiCuiPensComp", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD594_DiCuiPensComp)

            dcLD595_DiCuiAssSan = New DataColumn("LD595_DiCuiAssSan", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD595_DiCuiAssSan)

            dcLD596_ImpSost = New DataColumn("LD596_ImpSost", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD596_ImpSost)

            dcLD597_ImpSostSos = New DataColumn("LD597_ImpSostSos", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD597_ImpSostSos)

            dcLD598_PremiTassOrd = New DataColumn("LD598_PremiTassOrd", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD598_PremiTassOrd)

            dcLD599_BenefitTuir = New DataColumn("LD599_BenefitTuir", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD599_BenefitTuir)

            dcLD600_DiCuiErogNat = New DataColumn("LD600_DiCuiErogNat", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD600_DiCuiErogNat)

            dcLD601_DiCuiLaurea = New DataColumn("LD601_DiCuiLaurea", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD601_DiCuiLaurea)

            dcLD602_DiCuiBonCarb = New DataColumn("LD602_DiCuiBonCarb", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD602_DiCuiBonCarb)

            dcLD611_SomImpSostOrd = New DataColumn("LD611_SomImpSostOrd", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            ' LD611 and LD612 are separate Decimals, and so are LD631 and LD632. None of them is
            ' computed from the LD57x or LD59x groups above.
            Me.Columns.Add(dcLD611_SomImpSostOrd)

            dcLD612_SomTasOrdSost = New DataColumn("LD612_SomTasOrdSost", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD612_SomTasOrdSost)

            dcLD631_ContrPensComp = New DataColumn("LD631_ContrPensComp", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD631_ContrPensComp)

            dcLD632_ContrAssSan = New DataColumn("LD632_ContrAssSan", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD632_ContrAssSan)

            dcLD641_CodFis = New DataColumn("LD641_CodFis", GetType(String), Nothing, System.Data.MappingType.Element)
            ' LD641_CodFis has the same 16-character width as CodFis, so a value can be copied
            ' between them without a length error. Nothing here checks whether the two match or
            ' differ.
            dcLD641_CodFis.MaxLength = 16
            Me.Columns.Add(dcLD641_CodFis)

            dcLD642_VedIstruz = New DataColumn("LD642_VedIstruz", GetType(String), Nothing, System.Data.MappingType.Element)
            dcLD642_VedIstruz.MaxLength = 1
            ' LD642_VedIstruz and LD643_CompNoCarFeC are one-character flags that accept any
            ' single character.
            Me.Columns.Add(dcLD642_VedIstruz)

            dcLD643_CompNoCarFeC = New DataColumn("LD643_CompNoCarFeC", GetType(String), Nothing, System.Data.MappingType.Element)
            dcLD643_CompNoCarFeC.MaxLength = 1
            Me.Columns.Add(dcLD643_CompNoCarFeC)

            ' F_CalcFam, F_CodFisC and F_NumMesC stand alone. Fifteen numbered slots of seven
            ' columns each follow: Parent (2 characters), CodFis (16), NumMes (Short), DetrazCalc
            ' (Decimal), FlagDetr (1), AffidaCalc (1) and NumMesMarMax (Short). That makes 15 × 7
            ' = 105 columns. They are added slot by slot in the same order, so F_Parent2 sits
            ' exactly 7 ordinals after F_Parent1. No slot 16 exists, and adding one means adding
            ' all seven names with that suffix.
            dcF_CalcFam = New DataColumn("F_CalcFam", GetType(Short), Nothing, System.Data.MappingType.Element)
            ' F_CalcFam, F_CodFisC and F_NumMesC take offsets 0 to 2, counted from F_CalcFam. The
            ' fifteen seven-column slots follow, so the family group spans 3 + 15 × 7 = 108
            ' consecutive columns, ending with F_NumMesMarMax15.
            Me.Columns.Add(dcF_CalcFam)

            dcF_CodFisC = New DataColumn("F_CodFisC", GetType(String), Nothing, System.Data.MappingType.Element)
            ' F_CodFisC has the 16-character width of CodFis and of every F_CodFis slot column, so
            ' a value can be copied among them without a length error.
            dcF_CodFisC.MaxLength = 16
            Me.Columns.Add(dcF_CodFisC)

            ' F_NumMesC and the NumMes and NumMesMarMax slot columns are Shorts with no range
            ' check beyond the Short limits.
            dcF_NumMesC = New DataColumn("F_NumMesC", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF_NumMesC)

            dcF_Parent1 = New DataColumn("F_Parent1", GetType(String), Nothing, System.Data.MappingType.Element)
            dcF_Parent1.MaxLength = 2
            ' The seven columns keep the same order in every slot: Parent at 0, CodFis at 1,
            ' NumMes at 2, DetrazCalc at 3, FlagDetr at 4, AffidaCalc at 5 and NumMesMarMax at 6.
            ' Counted from F_CalcFam, slot n's Parent sits at 3 + 7 × (n − 1). For slot 4 that is
            ' 3 + 21 = 24, so F_FlagDetr4 is at 24 + 4 = 28.
            Me.Columns.Add(dcF_Parent1)

            dcF_CodFis1 = New DataColumn("F_CodFis1", GetType(String), Nothing, System.Data.MappingType.Element)
            dcF_CodFis1.MaxLength = 16
            Me.Columns.Add(dcF_CodFis1)

            dcF_NumMes1 = New DataColumn("F_NumMes1", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF_NumMes1)

            dcF_DetrazCalc1 = New DataColumn("F_DetrazCalc1", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            ' F_DetrazCalc1 is the only Decimal in its slot; the slot also holds four strings and
            ' two Shorts. Summing the slot amounts means reading the Decimal at position 3 of each
            ' slot, F_DetrazCalc1 to F_DetrazCalc15, and treating DBNull in unused slots as no
            ' amount.
            Me.Columns.Add(dcF_DetrazCalc1)

            dcF_FlagDetr1 = New DataColumn("F_FlagDetr1", GetType(String), Nothing, System.Data.MappingType.Element)
            dcF_FlagDetr1.MaxLength = 1
            ' F_FlagDetr1 and F_AffidaCalc1 are separate one-character flags. Setting one never
            ' changes the other, and neither depends on whether F_CodFis1 is filled.
            Me.Columns.Add(dcF_FlagDetr1)

            dcF_AffidaCalc1 = New DataColumn("F_AffidaCalc1", GetType(String), Nothing, System.Data.MappingType.Element)
            dcF_AffidaCalc1.MaxLength = 1
            Me.Columns.Add(dcF_AffidaCalc1)

            dcF_NumMesMarMax1 = New DataColumn("F_NumMesMarMax1", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF_NumMesMarMax1)

            ' F_Parent2 is exactly 7 positions after F_Parent1, at offset 10 from F_CalcFam. Every
            ' other column of slot 2 keeps the same 7-position gap to its slot-1 counterpart.
            dcF_Parent2 = New DataColumn("F_Parent2", GetType(String), Nothing, System.Data.MappingType.Element)
            dcF_Parent2.MaxLength = 2
            Me.Columns.Add(dcF_Parent2)

            dcF_CodFis2 = New DataColumn("F_CodFis2", GetType(String), Nothing, System.Data.MappingType.Element)
            dcF_CodFis2.MaxLength = 16
            Me.Columns.Add(dcF_CodFis2)

            dcF_NumMes2 = New DataColumn("F_NumMes2", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF_NumMes2)

            dcF_DetrazCalc2 = New DataColumn("F_DetrazCalc2", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF_DetrazCalc2)

            dcF_FlagDetr2 = New DataColumn("F_FlagDetr2", GetType(String), Nothing, System.Data.MappingType.Element)
            dcF_FlagDetr2.MaxLength = 1
            Me.Columns.Add(dcF_FlagDetr2)

            dcF_AffidaCalc2 = New DataColumn("F_AffidaCalc2", GetType(String), Nothing, System.Data.MappingType.Element)
            dcF_AffidaCalc2.MaxLength = 1
            Me.Columns.Add(dcF_AffidaCalc2)

            dcF_NumMesMarMax2 = New DataColumn("F_NumMesMarMax2", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF_NumMesMarMax2)

            dcF_Parent3 = New DataColumn("F_Parent3", GetType(String), Nothing, System.Data.MappingType.Element)
            dcF_Parent3.MaxLength = 2
            Me.Columns.Add(dcF_Parent3)

            dcF_CodFis3 = New DataColumn("F_CodFis3", GetType(String), Nothing, System.Data.MappingType.Element)
            dcF_CodFis3.MaxLength = 16
            Me.Columns.Add(dcF_CodFis3)

            dcF_NumMes3 = New DataColumn("F_NumMes3", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF_NumMes3)

            dcF_DetrazCalc3 = New DataColumn("F_DetrazCalc3", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF_DetrazCalc3)

            dcF_FlagDetr3 = New DataColumn("F_FlagDetr3", GetType(String), Nothing, System.Data.MappingType.Element)
            dcF_FlagDetr3.MaxLength = 1
            Me.Columns.Add(dcF_FlagDetr3)

            dcF_AffidaCalc3 = New DataColumn("F_AffidaCalc3", GetType(String), Nothing, System.Data.MappingType.Element)
            dcF_AffidaCalc3.MaxLength = 1
            Me.Columns.Add(dcF_AffidaCalc3)

            dcF_NumMesMarMax3 = New DataColumn("F_NumMesMarMax3", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF_NumMesMarMax3)

            dcF_Parent4 = New DataColumn("F_Parent4", GetType(String), Nothing, System.Data.MappingType.Element)
            dcF_Parent4.MaxLength = 2
            Me.Columns.Add(dcF_Parent4)

            dcF_CodFis4 = New DataColumn("F_CodFis4", GetType(String), Nothing, System.Data.MappingType.Element)
            dcF_CodFis4.MaxLength = 16
            Me.Columns.Add(dcF_CodFis4)

            dcF_NumMes4 = New DataColumn("F_NumMes4", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF_NumMes4)

            dcF_DetrazCalc4 = New DataColumn("F_DetrazCalc4", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF_DetrazCalc4)

            dcF_FlagDetr4 = New DataColumn("F_FlagDetr4", GetType(String), Nothing, System.Data.MappingType.Element)
            dcF_FlagDetr4.MaxLength = 1
            Me.Columns.Add(dcF_FlagDetr4)

            dcF_AffidaCalc4 = New DataColumn("F_AffidaCalc4", GetType(String), Nothing, System.Data.MappingType.Element)
            dcF_AffidaCalc4.MaxLength = 1
            Me.Columns.Add(dcF_AffidaCalc4)

            dcF_NumMesMarMax4 = New DataColumn("F_NumMesMarMax4", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF_NumMesMarMax4)

            ' Slot 5 begins at offset 3 + 7 × 4 = 31 from F_CalcFam, so F_DetrazCalc5 sits at 34.
            dcF_Parent5 = New DataColumn("F_Parent5", GetType(String), Nothing, System.Data.MappingType.Element)
            dcF_Parent5.MaxLength = 2
            Me.Columns.Add(dcF_Parent5)

            dcF_CodFis5 = New DataColumn("F_CodFis5", GetType(String), Nothing, System.Data.MappingType.Element)
            dcF_CodFis5.MaxLength = 16
            Me.Columns.Add(dcF_CodFis5)

            dcF_NumMes5 = New DataColumn("F_NumMes5", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF_NumMes5)

            dcF_DetrazCalc5 = New DataColumn("F_DetrazCalc5", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF_DetrazCalc5)

            dcF_FlagDetr5 = New DataColumn("F_FlagDetr5", GetType(String), Nothing, System.Data.MappingType.Element)
            dcF_FlagDetr5.MaxLength = 1
            Me.Columns.Add(dcF_FlagDetr5)

            dcF_AffidaCalc5 = New DataColumn("F_AffidaCalc5", GetType(String), Nothing, System.Data.MappingType.Element)
            dcF_AffidaCalc5.MaxLength = 1
            Me.Columns.Add(dcF_AffidaCalc5)

            dcF_NumMesMarMax5 = New DataColumn("F_NumMesMarMax5", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF_NumMesMarMax5)

            dcF_Parent6 = New DataColumn("F_Parent6", GetType(String), Nothing, System.Data.MappingType.Element)
            dcF_Parent6.MaxLength = 2
            Me.Columns.Add(dcF_Parent6)

            dcF_CodFis6 = New DataColumn("F_CodFis6", GetType(String), Nothing, System.Data.MappingType.Element)
            dcF_CodFis6.MaxLength = 16
            Me.Columns.Add(dcF_CodFis6)

            dcF_NumMes6 = New DataColumn("F_NumMes6", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF_NumMes6)

            dcF_DetrazCalc6 = New DataColumn("F_DetrazCalc6", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF_DetrazCalc6)

            dcF_FlagDetr6 = New DataColumn("F_FlagDetr6", GetType(String), Nothing, System.Data.MappingType.Element)
            dcF_FlagDetr6.MaxLength = 1
            Me.Columns.Add(dcF_FlagDetr6)

            dcF_AffidaCalc6 = New DataColumn("F_AffidaCalc6", GetType(String), Nothing, System.Data.MappingType.Element)
            dcF_AffidaCalc6.MaxLength = 1
            Me.Columns.Add(dcF_AffidaCalc6)

            dcF_NumMesMarMax6 = New DataColumn("F_NumMesMarMax6", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF_NumMesMarMax6)

            dcF_Parent7 = New DataColumn("F_Parent7", GetType(String), Nothing, System.Data.MappingType.Element)
            dcF_Parent7.MaxLength = 2
            Me.Columns.Add(dcF_Parent7)

            dcF_CodFis7 = New DataColumn("F_CodFis7", GetType(String), Nothing, System.Data.MappingType.Element)
            dcF_CodFis7.MaxLength = 16
            Me.Columns.Add(dcF_CodFis7)

            dcF_NumMes7 = New DataColumn("F_NumMes7", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF_NumMes7)

            dcF_DetrazCalc7 = New DataColumn("F_DetrazCalc7", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF_DetrazCalc7)

            dcF_FlagDetr7 = New DataColumn("F_FlagDetr7", GetType(String), Nothing, System.Data.MappingType.Element)
            dcF_FlagDetr7.MaxLength = 1
            Me.Columns.Add(dcF_FlagDetr7)

            dcF_AffidaCalc7 = New DataColumn("F_AffidaCalc7", GetType(String), Nothing, System.Data.MappingType.Element)
            dcF_AffidaCalc7.MaxLength = 1
            Me.Columns.Add(dcF_AffidaCalc7)

            dcF_NumMesMarMax7 = New DataColumn("F_NumMesMarMax7", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF_NumMesMarMax7)

            dcF_Parent8 = New DataColumn("F_Parent8", GetType(String), Nothing, System.Data.MappingType.Element)
            dcF_Parent8.MaxLength = 2
            Me.Columns.Add(dcF_Parent8)

            dcF_CodFis8 = New DataColumn("F_CodFis8", GetType(String), Nothing, System.Data.MappingType.Element)
            dcF_CodFis8.MaxLength = 16
            Me.Columns.Add(dcF_CodFis8)

            dcF_NumMes8 = New DataColumn("F_NumMes8", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF_NumMes8)

            dcF_DetrazCalc8 = New DataColumn("F_DetrazCalc8", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF_DetrazCalc8)

            dcF_FlagDetr8 = New DataColumn("F_FlagDetr8", GetType(String), Nothing, System.Data.MappingType.Element)
            dcF_FlagDetr8.MaxLength = 1
            Me.Columns.Add(dcF_FlagDetr8)

            dcF_AffidaCalc8 = New DataColumn("F_AffidaCalc8", GetType(String), Nothing, System.Data.MappingType.Element)
            dcF_AffidaCalc8.MaxLength = 1
            Me.Columns.Add(dcF_AffidaCalc8)

            dcF_NumMesMarMax8 = New DataColumn("F_NumMesMarMax8", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF_NumMesMarMax8)

            dcF_Parent9 = New DataColumn("F_Parent9", GetType(String), Nothing, System.Data.MappingType.Element)
            dcF_Parent9.MaxLength = 2
            Me.Columns.Add(dcF_Parent9)

            dcF_CodFis9 = New DataColumn("F_CodFis9", GetType(String), Nothing, System.Data.MappingType.Element)
            dcF_CodFis9.MaxLength = 16
            Me.Columns.Add(dcF_CodFis9)

            dcF_NumMes9 = New DataColumn("F_NumMes9", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF_NumMes9)

            dcF_DetrazCalc9 = New DataColumn("F_DetrazCalc9", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF_DetrazCalc9)

            dcF_FlagDetr9 = New DataColumn("F_FlagDetr9", GetType(String), Nothing, System.Data.MappingType.Element)
            dcF_FlagDetr9.MaxLength = 1
            Me.Columns.Add(dcF_FlagDetr9)

            dcF_AffidaCalc9 = New DataColumn("F_AffidaCalc9", GetType(String), Nothing, System.Data.MappingType.Element)
            dcF_AffidaCalc9.MaxLength = 1
            Me.Columns.Add(dcF_AffidaCalc9)

            dcF_NumMesMarMax9 = New DataColumn("F_NumMesMarMax9", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF_NumMesMarMax9)

            ' Slot 10 begins at offset 3 + 7 × 9 = 66 from F_CalcFam. From here on the suffixes
            ' have two digits, so a prefix match on "F_Parent1" finds F_Parent1 and also
            ' F_Parent10 to F_Parent15.
            dcF_Parent10 = New DataColumn("F_Parent10", GetType(String), Nothing, System.Data.MappingType.Element)
            dcF_Parent10.MaxLength = 2
            Me.Columns.Add(dcF_Parent10)

            dcF_CodFis10 = New DataColumn("F_CodFis10", GetType(String), Nothing, System.Data.MappingType.Element)
            dcF_CodFis10.MaxLength = 16
            Me.Columns.Add(dcF_CodFis10)

            dcF_NumMes10 = New DataColumn("F_NumMes10", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF_NumMes10)

            dcF_DetrazCalc10 = New DataColumn("F_DetrazCalc10", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF_DetrazCalc10)

            dcF_FlagDetr10 = New DataColumn("F_FlagDetr10", GetType(String), Nothing, System.Data.MappingType.Element)
            dcF_FlagDetr10.MaxLength = 1
            Me.Columns.Add(dcF_FlagDetr10)

            dcF_AffidaCalc10 = New DataColumn("F_AffidaCalc10", GetType(String), Nothing, System.Data.MappingType.Element)
            dcF_AffidaCalc10.MaxLength = 1
            Me.Columns.Add(dcF_AffidaCalc10)

            dcF_NumMesMarMax10 = New DataColumn("F_NumMesMarMax10", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF_NumMesMarMax10)

            dcF_Parent11 = New DataColumn("F_Parent11", GetType(String), Nothing, System.Data.MappingType.Element)
            dcF_Parent11.MaxLength = 2
            Me.Columns.Add(dcF_Parent11)

            dcF_CodFis11 = New DataColumn("F_CodFis11", GetType(String), Nothing, System.Data.MappingType.Element)
            dcF_CodFis11.MaxLength = 16
            Me.Columns.Add(dcF_CodFis11)

            dcF_NumMes11 = New DataColumn("F_NumMes11", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF_NumMes11)

            dcF_DetrazCalc11 = New DataColumn("F_DetrazCalc11", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF_DetrazCalc11)

            dcF_FlagDetr11 = New DataColumn("F_FlagDetr11", GetType(String), Nothing, System.Data.MappingType.Element)
            dcF_FlagDetr11.MaxLength = 1
            Me.Columns.Add(dcF_FlagDetr11)

            dcF_AffidaCalc11 = New DataColumn("F_AffidaCalc11", GetType(String), Nothing, System.Data.MappingType.Element)
            dcF_AffidaCalc11.MaxLength = 1
            Me.Columns.Add(dcF_AffidaCalc11)

            dcF_NumMesMarMax11 = New DataColumn("F_NumMesMarMax11", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF_NumMesMarMax11)

            dcF_Parent12 = New DataColumn("F_Parent12", GetType(String), Nothing, System.Data.MappingType.Element)
            dcF_Parent12.MaxLength = 2
            Me.Columns.Add(dcF_Parent12)

            dcF_CodFis12 = New DataColumn("F_CodFis12", GetType(String), Nothing, System.Data.MappingType.Element)
            dcF_CodFis12.MaxLength = 16
            Me.Columns.Add(dcF_CodFis12)

            dcF_NumMes12 = New DataColumn("F_NumMes12", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF_NumMes12)

            dcF_DetrazCalc12 = New DataColumn("F_DetrazCalc12", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF_DetrazCalc12)

            dcF_FlagDetr12 = New DataColumn("F_FlagDetr12", GetType(String), Nothing, System.Data.MappingType.Element)
            dcF_FlagDetr12.MaxLength = 1
            Me.Columns.Add(dcF_FlagDetr12)

            dcF_AffidaCalc12 = New DataColumn("F_AffidaCalc12", GetType(String), Nothing, System.Data.MappingType.Element)
            dcF_AffidaCalc12.MaxLength = 1
            Me.Columns.Add(dcF_AffidaCalc12)

            dcF_NumMesMarMax12 = New DataColumn("F_NumMesMarMax12", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF_NumMesMarMax12)

            dcF_Parent13 = New DataColumn("F_Parent13", GetType(String), Nothing, System.Data.MappingType.Element)
            dcF_Parent13.MaxLength = 2
            Me.Columns.Add(dcF_Parent13)

            dcF_CodFis13 = New DataColumn("F_CodFis13", GetType(String), Nothing, System.Data.MappingType.Element)
            dcF_CodFis13.MaxLength = 16
            Me.Columns.Add(dcF_CodFis13)

            dcF_NumMes13 = New DataColumn("F_NumMes13", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF_NumMes13)

            dcF_DetrazCalc13 = New DataColumn("F_DetrazCalc13", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF_DetrazCalc13)

            dcF_FlagDetr13 = New DataColumn("F_FlagDetr13", GetType(String), Nothing, System.Data.MappingType.Element)
            dcF_FlagDetr13.MaxLength = 1
            Me.Columns.Add(dcF_FlagDetr13)

            dcF_AffidaCalc13 = New DataColumn("F_AffidaCalc13", GetType(String), Nothing, System.Data.MappingType.Element)
            dcF_AffidaCalc13.MaxLength = 1
            Me.Columns.Add(dcF_AffidaCalc13)

            dcF_NumMesMarMax13 = New DataColumn("F_NumMesMarMax13", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF_NumMesMarMax13)

            dcF_Parent14 = New DataColumn("F_Parent14", GetType(String), Nothing, System.Data.MappingType.Element)
            dcF_Parent14.MaxLength = 2
            Me.Columns.Add(dcF_Parent14)

            dcF_CodFis14 = New DataColumn("F_CodFis14", GetType(String), Nothing, System.Data.MappingType.Element)
            dcF_CodFis14.MaxLength = 16
            Me.Columns.Add(dcF_CodFis14)

            dcF_NumMes14 = New DataColumn("F_NumMes14", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF_NumMes14)

            dcF_DetrazCalc14 = New DataColumn("F_DetrazCalc14", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF_DetrazCalc14)

            dcF_FlagDetr14 = New DataColumn("F_FlagDetr14", GetType(String), Nothing, System.Data.MappingType.Element)
            dcF_FlagDetr14.MaxLength = 1
            Me.Columns.Add(dcF_FlagDetr14)

            dcF_AffidaCalc14 = New DataColumn("F_AffidaCalc14", GetType(String), Nothing, System.Data.MappingType.Element)
            dcF_AffidaCalc14.MaxLength = 1
            Me.Columns.Add(dcF_AffidaCalc14)

            dcF_NumMesMarMax14 = New DataColumn("F_NumMesMarMax14", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF_NumMesMarMax14)

            ' Slot 15 is the last one. It begins at offset 3 + 7 × 14 = 101 from F_CalcFam, its
            ' seven columns run to offset 107, and the next column added is A_CalcAnnota.
            dcF_Parent15 = New DataColumn("F_Parent15", GetType(String), Nothing, System.Data.MappingType.Element)
            dcF_Parent15.MaxLength = 2
            Me.Columns.Add(dcF_Parent15)

            dcF_CodFis15 = New DataColumn("F_CodFis15", GetType(String), Nothing, System.Data.MappingType.Element)
            dcF_CodFis15.MaxLength = 16
            Me.Columns.Add(dcF_CodFis15)

            dcF_NumMes15 = New DataColumn("F_NumMes15", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF_NumMes15)

            dcF_DetrazCalc15 = New DataColumn("F_DetrazCalc15", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF_DetrazCalc15)

            dcF_FlagDetr15 = New DataColumn("F_FlagDetr15", GetType(String), Nothing, System.Data.MappingType.Element)
            dcF_FlagDetr15.MaxLength = 1
            Me.Columns.Add(dcF_FlagDetr15)

            dcF_AffidaCalc15 = New DataColumn("F_AffidaCalc15", GetType(String), Nothing, System.Data.MappingType.Element)
            dcF_AffidaCalc15.MaxLength = 1
            Me.Columns.Add(dcF_AffidaCalc15)

            dcF_NumMesMarMax15 = New DataColumn("F_NumMesMarMax15", GetType(Short), Nothing, System.Data.MappingType.Element)
            ' Columns("F_Parent16") returns Nothing instead of throwing. A loop by name that runs
            ' past slot 15 gets Nothing and fails only when it uses the missing column.
            Me.Columns.Add(dcF_NumMesMarMax15)

            ' A_CalcAnnota is a Short with no default, so it reads as DBNull until set.
            dcA_CalcAnnota = New DataColumn("A_CalcAnnota", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcA_CalcAnnota)

            ' The add order here is LD761 to LD766, then LD721, LD723 and LD726, then LD771 to
            ' LD775. Ordinals follow this order, not the number in the name.
            dcLD761_RedTempoIndet = New DataColumn("LD761_RedTempoIndet", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            ' In this run, LD771 to LD773 sit nine positions after LD761 to LD763. LD774 and LD775
            ' sit only eight positions after LD765 and LD766, because LD764_PensOrfani has no
            ' counterpart in the LD77x set.
            Me.Columns.Add(dcLD761_RedTempoIndet)

            dcLD762_RedTempoDet = New DataColumn("LD762_RedTempoDet", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD762_RedTempoDet)

            dcLD763_RedPens = New DataColumn("LD763_RedPens", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD763_RedPens)

            dcLD764_PensOrfani = New DataColumn("LD764_PensOrfani", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD764_PensOrfani)

            dcLD765_AltRedAss = New DataColumn("LD765_AltRedAss", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD765_AltRedAss)

            dcLD766_AssPerCon = New DataColumn("LD766_AssPerCon", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD766_AssPerCon)

            dcLD721_ReddLavDip = New DataColumn("LD721_ReddLavDip", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            ' LD721_ReddLavDip and LD723_IndenNonErog are stored Decimals placed inside the LD76x
            ' and LD77x runs. Neither is computed from those amounts.
            Me.Columns.Add(dcLD721_ReddLavDip)

            dcLD723_IndenNonErog = New DataColumn("LD723_IndenNonErog", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD723_IndenNonErog)

            dcLD726_GiorniLavDip = New DataColumn("LD726_GiorniLavDip", GetType(Short), Nothing, System.Data.MappingType.Element)
            ' LD726_GiorniLavDip is a Short day count like LD6_GGLavDip. The two are separate, and
            ' nothing copies one into the other.
            Me.Columns.Add(dcLD726_GiorniLavDip)

            dcLD771_RedTempoIndet = New DataColumn("LD771_RedTempoIndet", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD771_RedTempoIndet)

            dcLD772_RedTempoDet = New DataColumn("LD772_RedTempoDet", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD772_RedTempoDet)

            dcLD773_RedPens = New DataColumn("LD773_RedPens", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD773_RedPens)

            dcLD774_AltRedAss = New DataColumn("LD774_AltRedAss", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD774_AltRedAss)

            dcLD775_AssPerCon = New DataColumn("LD775_AssPerCon", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD775_AssPerCon)

            ' LA_TipoCert is a Short like TipoCert, but it carries no "PK" flag and is not in the
            ' unique key.
            dcLA_TipoCert = New DataColumn("LA_TipoCert", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLA_TipoCert)

            ' LA1_CodCausPag has the same two-character width as KeyCodCausPag, so values can move
            ' between them without length errors.
            dcLA1_CodCausPag = New DataColumn("LA1_CodCausPag", GetType(String), Nothing, System.Data.MappingType.Element)
            dcLA1_CodCausPag.MaxLength = 2
            Me.Columns.Add(dcLA1_CodCausPag)

            dcLA2_Anno = New DataColumn("LA2_Anno", GetType(String), Nothing, System.Data.MappingType.Element)
            dcLA2_Anno.MaxLength = 4
            Me.Columns.Add(dcLA2_Anno)

            dcLA3_Anticipazione = New DataColumn("LA3_Anticipazione", GetType(String), Nothing, System.Data.MappingType.Element)
            ' LA3_Anticipazione is a one-character flag set independently of the LA amounts that
            ' follow.
            dcLA3_Anticipazione.MaxLength = 1
            Me.Columns.Add(dcLA3_Anticipazione)

            dcLA4_AmmLordo = New DataColumn("LA4_AmmLordo", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            ' No column is added for LA6 or LA7. LA8_ImponRit follows LA5_NoSogConv directly and
            ' sits two positions after LA4_AmmLordo.
            Me.Columns.Add(dcLA4_AmmLordo)

            dcLA5_NoSogConv = New DataColumn("LA5_NoSogConv", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLA5_NoSogConv)

            dcLA8_ImponRit = New DataColumn("LA8_ImponRit", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLA8_ImponRit)

            dcLA9_ImpRitAcc = New DataColumn("LA9_ImpRitAcc", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLA9_ImpRitAcc)

            dcLA10_ImpRitImp = New DataColumn("LA10_ImpRitImp", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLA10_ImpRitImp)

            dcLA11_RitSosp = New DataColumn("LA11_RitSosp", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLA11_RitSosp)

            dcLA12_AddRegAcc = New DataColumn("LA12_AddRegAcc", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            ' LA12 to LA17 have the same suffixes, in the same order, as TA57 to TA62: AddRegAcc,
            ' AddRegImp, AddRegSos, AddComAcc, AddComImp and AddComSos. Each set is separate, and
            ' no expression adds one into the other.
            Me.Columns.Add(dcLA12_AddRegAcc)

            dcLA13_AddRegImp = New DataColumn("LA13_AddRegImp", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLA13_AddRegImp)

            dcLA14_AddRegSos = New DataColumn("LA14_AddRegSos", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLA14_AddRegSos)

            dcLA15_AddComAcc = New DataColumn("LA15_AddComAcc", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLA15_AddComAcc)

            dcLA16_AddComImp = New DataColumn("LA16_AddComImp", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLA16_AddComImp)

            dcLA17_AddComSos = New DataColumn("LA17_AddComSos", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLA17_AddComSos)

            dcLA18_ImpAnnPre = New DataColumn("LA18_ImpAnnPre", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLA18_ImpAnnPre)

            dcLA19_RitOpAnnPre = New DataColumn("LA19_RitOpAnnPre", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLA19_RitOpAnnPre)

            dcLA20_SpeseRimb = New DataColumn("LA20_SpeseRimb", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLA20_SpeseRimb)

            dcLA21_RitenRimb = New DataColumn("LA21_RitenRimb", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLA21_RitenRimb)

            dcLA22_SomRestNetRit = New DataColumn("LA22_SomRestNetRit", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLA22_SomRestNetRit)

            dcLA41_SomPDataFall = New DataColumn("LA41_SomPDataFall", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            ' The LA numbers jump from LA22 to LA41, so LA41_SomPDataFall follows
            ' LA22_SomRestNetRit directly. LA41 and LA42 are stored Decimals like the rest of the
            ' LA group.
            Me.Columns.Add(dcLA41_SomPDataFall)

            dcLA42_SomCurFall = New DataColumn("LA42_SomCurFall", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLA42_SomCurFall)

            ' LA71, LA72 and LA73 each hold 16 characters, the same width as CodFis.
            dcLA71_CodFis = New DataColumn("LA71_CodFis", GetType(String), Nothing, System.Data.MappingType.Element)
            dcLA71_CodFis.MaxLength = 16
            Me.Columns.Add(dcLA71_CodFis)

            dcLA72_CodFis = New DataColumn("LA72_CodFis", GetType(String), Nothing, System.Data.MappingType.Element)
            dcLA72_CodFis.MaxLength = 16
            Me.Columns.Add(dcLA72_CodFis)

            dcLA73_CodFis = New DataColumn("LA73_CodFis", GetType(String), Nothing, System.Data.MappingType.Element)
            dcLA73_CodFis.MaxLength = 16
            Me.Columns.Add(dcLA73_CodFis)

            ' CalcTipoOp is a Short, while T_TipoOp is a single character. They are separate
            ' columns and nothing here links their values.
            dcCalcTipoOp = New DataColumn("CalcTipoOp", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCalcTipoOp)

            dcT_TipoOp = New DataColumn("T_TipoOp", GetType(String), Nothing, System.Data.MappingType.Element)
            dcT_TipoOp.MaxLength = 1
            Me.Columns.Add(dcT_TipoOp)

            ' The GiaScaTel flags are one character each, and T_CUGiaScaTel is independent of the
            ' three per-type flags.
            dcT_CULavDipGiaScaTel = New DataColumn("T_CULavDipGiaScaTel", GetType(String), Nothing, System.Data.MappingType.Element)
            ' The three per-type flags are added in the order LavDip, LavAut, LocBre. The
            ' protocol-number groups and the NumModCU columns further down use the same order of
            ' suffixes.
            dcT_CULavDipGiaScaTel.MaxLength = 1
            Me.Columns.Add(dcT_CULavDipGiaScaTel)

            dcT_CULavAutGiaScaTel = New DataColumn("T_CULavAutGiaScaTel", GetType(String), Nothing, System.Data.MappingType.Element)
            dcT_CULavAutGiaScaTel.MaxLength = 1
            Me.Columns.Add(dcT_CULavAutGiaScaTel)

            dcT_CULocBreGiaScaTel = New DataColumn("T_CULocBreGiaScaTel", GetType(String), Nothing, System.Data.MappingType.Element)
            dcT_CULocBreGiaScaTel.MaxLength = 1
            Me.Columns.Add(dcT_CULocBreGiaScaTel)

            dcT_CUGiaScaTel = New DataColumn("T_CUGiaScaTel", GetType(String), Nothing, System.Data.MappingType.Element)
            dcT_CUGiaScaTel.MaxLength = 1
            Me.Columns.Add(dcT_CUGiaScaTel)

            ' Each protocol number is split into a 17-character part and a 6-character part, 23
            ' characters in total. T_CUNumProtTel allows 24. The LA and LB pairs and the LavDip,
            ' LavAut and LocBre pairs below use the same 17 and 6 widths.
            dcT_CUNumProtTelLD1 = New DataColumn("T_CUNumProtTelLD1", GetType(String), Nothing, System.Data.MappingType.Element)
            dcT_CUNumProtTelLD1.MaxLength = 17
            Me.Columns.Add(dcT_CUNumProtTelLD1)

            dcT_CUNumProtTelLD2 = New DataColumn("T_CUNumProtTelLD2", GetType(String), Nothing, System.Data.MappingType.Element)
            dcT_CUNumProtTelLD2.MaxLength = 6
            Me.Columns.Add(dcT_CUNumProtTelLD2)

            dcT_CUNumProtTelLA1 = New DataColumn("T_CUNumProtTelLA1", GetType(String), Nothing, System.Data.MappingType.Element)
            dcT_CUNumProtTelLA1.MaxLength = 17
            Me.Columns.Add(dcT_CUNumProtTelLA1)

            dcT_CUNumProtTelLA2 = New DataColumn("T_CUNumProtTelLA2", GetType(String), Nothing, System.Data.MappingType.Element)
            dcT_CUNumProtTelLA2.MaxLength = 6
            Me.Columns.Add(dcT_CUNumProtTelLA2)

            dcT_CUNumProtTelLB1 = New DataColumn("T_CUNumProtTelLB1", GetType(String), Nothing, System.Data.MappingType.Element)
            dcT_CUNumProtTelLB1.MaxLength = 17
            Me.Columns.Add(dcT_CUNumProtTelLB1)

            dcT_CUNumProtTelLB2 = New DataColumn("T_CUNumProtTelLB2", GetType(String), Nothing, System.Data.MappingType.Element)
            dcT_CUNumProtTelLB2.MaxLength = 6
            Me.Columns.Add(dcT_CUNumProtTelLB2)

            ' T_CUNumProtTel is a separate column from the split pairs above. Nothing here keeps
            ' it consistent with them.
            dcT_CUNumProtTel = New DataColumn("T_CUNumProtTel", GetType(String), Nothing, System.Data.MappingType.Element)
            dcT_CUNumProtTel.MaxLength = 24
            Me.Columns.Add(dcT_CUNumProtTel)

            dcT_NumProtTelLavDip1 = New DataColumn("T_NumProtTelLavDip1", GetType(String), Nothing, System.Data.MappingType.Element)
            ' The LavDip, LavAut and LocBre groups each hold four columns in the same order: two
            ' protocol parts and two flags. Each LavAut column sits four positions after its
            ' LavDip counterpart, and each LocBre column four after its LavAut one.
            dcT_NumProtTelLavDip1.MaxLength = 17
            Me.Columns.Add(dcT_NumProtTelLavDip1)

            dcT_NumProtTelLavDip2 = New DataColumn("T_NumProtTelLavDip2", GetType(String), Nothing, System.Data.MappingType.Element)
            dcT_NumProtTelLavDip2.MaxLength = 6
            Me.Columns.Add(dcT_NumProtTelLavDip2)

            ' The CertNoAdE and CertScar flags, one pair per certificate type, are single
            ' characters with no default.
            dcT_CertNoAdELavDip = New DataColumn("T_CertNoAdELavDip", GetType(String), Nothing, System.Data.MappingType.Element)
            dcT_CertNoAdELavDip.MaxLength = 1
            Me.Columns.Add(dcT_CertNoAdELavDip)

            dcT_CertScarLavDip = New DataColumn("T_CertScarLavDip", GetType(String), Nothing, System.Data.MappingType.Element)
            dcT_CertScarLavDip.MaxLength = 1
            Me.Columns.Add(dcT_CertScarLavDip)

            dcT_NumProtTelLavAut1 = New DataColumn("T_NumProtTelLavAut1", GetType(String), Nothing, System.Data.MappingType.Element)
            dcT_NumProtTelLavAut1.MaxLength = 17
            Me.Columns.Add(dcT_NumProtTelLavAut1)

            dcT_NumProtTelLavAut2 = New DataColumn("T_NumProtTelLavAut2", GetType(String), Nothing, System.Data.MappingType.Element)
            dcT_NumProtTelLavAut2.MaxLength = 6
            Me.Columns.Add(dcT_NumProtTelLavAut2)

            dcT_CertNoAdELavAut = New DataColumn("T_CertNoAdELavAut", GetType(String), Nothing, System.Data.MappingType.Element)
            dcT_CertNoAdELavAut.MaxLength = 1
            Me.Columns.Add(dcT_CertNoAdELavAut)

            dcT_CertScarLavAut = New DataColumn("T_CertScarLavAut", GetType(String), Nothing, System.Data.MappingType.Element)
            dcT_CertScarLavAut.MaxLength = 1
            Me.Columns.Add(dcT_CertScarLavAut)

            dcT_NumProtTelLocBre1 = New DataColumn("T_NumProtTelLocBre1", GetType(String), Nothing, System.Data.MappingType.Element)
            dcT_NumProtTelLocBre1.MaxLength = 17
            Me.Columns.Add(dcT_NumProtTelLocBre1)

            dcT_NumProtTelLocBre2 = New DataColumn("T_NumProtTelLocBre2", GetType(String), Nothing, System.Data.MappingType.Element)
            dcT_NumProtTelLocBre2.MaxLength = 6
            Me.Columns.Add(dcT_NumProtTelLocBre2)

            dcT_CertNoAdELocBre = New DataColumn("T_CertNoAdELocBre", GetType(String), Nothing, System.Data.MappingType.Element)
            dcT_CertNoAdELocBre.MaxLength = 1
            Me.Columns.Add(dcT_CertNoAdELocBre)

            dcT_CertScarLocBre = New DataColumn("T_CertScarLocBre", GetType(String), Nothing, System.Data.MappingType.Element)
            dcT_CertScarLocBre.MaxLength = 1
            Me.Columns.Add(dcT_CertScarLocBre)

            ' EMail accepts up to 50 characters with no format check. A longer address throws on
            ' assignment.
            dcEMail = New DataColumn("EMail", GetType(String), Nothing, System.Data.MappingType.Element)
            dcEMail.MaxLength = 50
            Me.Columns.Add(dcEMail)

            ' NonInviareMail, MailInviataCU and MailInviataCUSint are separate one-character
            ' flags. Nothing here stops a row from having both "do not send" and "sent" values.
            dcNonInviareMail = New DataColumn("NonInviareMail", GetType(String), Nothing, System.Data.MappingType.Element)
            dcNonInviareMail.MaxLength = 1
            Me.Columns.Add(dcNonInviareMail)

            dcMailInviataCU = New DataColumn("MailInviataCU", GetType(String), Nothing, System.Data.MappingType.Element)
            dcMailInviataCU.MaxLength = 1
            Me.Columns.Add(dcMailInviataCU)

            dcMailInviataCUSint = New DataColumn("MailInviataCUSint", GetType(String), Nothing, System.Data.MappingType.Element)
            dcMailInviataCUSint.MaxLength = 1
            Me.Columns.Add(dcMailInviataCUSint)

            ' The NumModCU columns are Long, unlike the Short NumMod columns below. Adding a Long
            ' and a Short in Visual Basic yields a Long, while storing a Long back into a Short
            ' column is rejected once it exceeds 32767.
            dcNumModCULavDip = New DataColumn("NumModCULavDip", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' The three Sint columns repeat the LavDip, LavAut, LocBre order, so each one sits
            ' three positions after its base column. A value read back from these columns is a
            ' boxed Int64. DirectCast to Integer throws, while CInt converts it and throws an
            ' OverflowException above 2,147,483,647.
            Me.Columns.Add(dcNumModCULavDip)

            dcNumModCULavAut = New DataColumn("NumModCULavAut", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcNumModCULavAut)

            dcNumModCULocBre = New DataColumn("NumModCULocBre", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcNumModCULocBre)

            dcNumModCULavDipSint = New DataColumn("NumModCULavDipSint", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcNumModCULavDipSint)

            dcNumModCULavAutSint = New DataColumn("NumModCULavAutSint", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcNumModCULavAutSint)

            dcNumModCULocBreSint = New DataColumn("NumModCULocBreSint", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcNumModCULocBreSint)

            ' Stampata, StampataSint and StampataOrdSint are independent one-character flags.
            dcStampata = New DataColumn("Stampata", GetType(String), Nothing, System.Data.MappingType.Element)
            dcStampata.MaxLength = 1
            Me.Columns.Add(dcStampata)

            dcStampataSint = New DataColumn("StampataSint", GetType(String), Nothing, System.Data.MappingType.Element)
            dcStampataSint.MaxLength = 1
            Me.Columns.Add(dcStampataSint)

            dcStampataOrdSint = New DataColumn("StampataOrdSint", GetType(String), Nothing, System.Data.MappingType.Element)
            dcStampataOrdSint.MaxLength = 1
            Me.Columns.Add(dcStampataOrdSint)

            ' StaScheda is a one-character flag, independent of the Stampata flags.
            dcStaScheda = New DataColumn("StaScheda", GetType(String), Nothing, System.Data.MappingType.Element)
            dcStaScheda.MaxLength = 1
            Me.Columns.Add(dcStaScheda)

            ' DataVarCU, OraVarCU and SiglaOpVarCU allow 8, 6 and 10 characters. DataStaCU,
            ' OraStaCU and SiglaOpStaCU mirror the same widths.
            dcDataVarCU = New DataColumn("DataVarCU", GetType(String), Nothing, System.Data.MappingType.Element)
            ' DataVarCU, OraVarCU and SiglaOpVarCU are mirrored three positions later by
            ' DataStaCU, OraStaCU and SiglaOpStaCU. Setting one triple leaves the other unchanged.
            dcDataVarCU.MaxLength = 8
            Me.Columns.Add(dcDataVarCU)

            dcOraVarCU = New DataColumn("OraVarCU", GetType(String), Nothing, System.Data.MappingType.Element)
            dcOraVarCU.MaxLength = 6
            Me.Columns.Add(dcOraVarCU)

            dcSiglaOpVarCU = New DataColumn("SiglaOpVarCU", GetType(String), Nothing, System.Data.MappingType.Element)
            dcSiglaOpVarCU.MaxLength = 10
            Me.Columns.Add(dcSiglaOpVarCU)

            dcDataStaCU = New DataColumn("DataStaCU", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDataStaCU.MaxLength = 8
            Me.Columns.Add(dcDataStaCU)

            dcOraStaCU = New DataColumn("OraStaCU", GetType(String), Nothing, System.Data.MappingType.Element)
            dcOraStaCU.MaxLength = 6
            Me.Columns.Add(dcOraStaCU)

            dcSiglaOpStaCU = New DataColumn("SiglaOpStaCU", GetType(String), Nothing, System.Data.MappingType.Element)
            dcSiglaOpStaCU.MaxLength = 10
            Me.Columns.Add(dcSiglaOpStaCU)

            ' The NumMod columns are Shorts, capped at 32767. Their add order is not numeric: 036
            ' follows 058, and 043 follows 060. Iterating by ordinal does not give ascending
            ' numbers.
            dcNumMod049 = New DataColumn("NumMod049", GetType(Short), Nothing, System.Data.MappingType.Element)
            ' This run adds 35 NumMod columns. Several numbers in the range are absent, for
            ' example 050, 070, 074 and 075, so Columns("NumMod050") returns Nothing. Code that
            ' builds these names from a range of numbers has to expect gaps.
            Me.Columns.Add(dcNumMod049)

            dcNumMod051 = New DataColumn("NumMod051", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcNumMod051)

            dcNumMod052 = New DataColumn("NumMod052", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcNumMod052)

            dcNumMod053 = New DataColumn("NumMod053", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcNumMod053)

            dcNumMod054 = New DataColumn("NumMod054", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcNumMod054)

            ' NumMod054Sintetico directly follows NumMod054. Only four numbers have a Sintetico
            ' column, 054, 036, 060 and 072, and each Sintetico column sits one position after its
            ' base column.
            dcNumMod054Sintetico = New DataColumn("NumMod054Sintetico", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcNumMod054Sintetico)

            dcNumMod055 = New DataColumn("NumMod055", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcNumMod055)

            dcNumMod057 = New DataColumn("NumMod057", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcNumMod057)

            dcNumMod058 = New DataColumn("NumMod058", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcNumMod058)

            dcNumMod036 = New DataColumn("NumMod036", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcNumMod036)

            dcNumMod036Sintetico = New DataColumn("NumMod036Sintetico", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcNumMod036Sintetico)

            dcNumMod056 = New DataColumn("NumMod056", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcNumMod056)

            dcNumMod059 = New DataColumn("NumMod059", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcNumMod059)

            dcNumMod060 = New DataColumn("NumMod060", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcNumMod060)

            dcNumMod060Sintetico = New DataColumn("NumMod060Sintetico", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcNumMod060Sintetico)

            dcNumMod043 = New DataColumn("NumMod043", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcNumMod043)

            dcNumMod044 = New DataColumn("NumMod044", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcNumMod044)

            dcNumMod045 = New DataColumn("NumMod045", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcNumMod045)

            dcNumMod046 = New DataColumn("NumMod046", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcNumMod046)

            dcNumMod047 = New DataColumn("NumMod047", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcNumMod047)

            dcNumMod048 = New DataColumn("NumMod048", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcNumMod048)

            dcNumMod061 = New DataColumn("NumMod061", GetType(Short), Nothing, System.Data.MappingType.Element)
            ' NumMod061 to NumMod069 are nine consecutive columns with consecutive numbers, so
            ' NumMod069 sits eight positions after NumMod061. The sequence breaks again at 071,
            ' which follows 069 with no 070 between them.
            Me.Columns.Add(dcNumMod061)

            dcNumMod062 = New DataColumn("NumMod062", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcNumMod062)

            dcNumMod063 = New DataColumn("NumMod063", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcNumMod063)

            dcNumMod064 = New DataColumn("NumMod064", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcNumMod064)

            dcNumMod065 = New DataColumn("NumMod065", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcNumMod065)

            dcNumMod066 = New DataColumn("NumMod066", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcNumMod066)

            dcNumMod067 = New DataColumn("NumMod067", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcNumMod067)

            dcNumMod068 = New DataColumn("NumMod068", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcNumMod068)

            dcNumMod069 = New DataColumn("NumMod069", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcNumMod069)

            dcNumMod071 = New DataColumn("NumMod071", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcNumMod071)

            dcNumMod072 = New DataColumn("NumMod072", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcNumMod072)

            dcNumMod072Sintetico = New DataColumn("NumMod072Sintetico", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcNumMod072Sintetico)

            dcNumMod073 = New DataColumn("NumMod073", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcNumMod073)

            dcNumMod076 = New DataColumn("NumMod076", GetType(Short), Nothing, System.Data.MappingType.Element)
            ' NumMod076 is the last NumMod column. Like the others it is a Short that reads DBNull
            ' until set, so adding these counts up needs a DBNull test on each one.
            Me.Columns.Add(dcNumMod076)

            ' TD22Parz_LD544 and TD27Parz_LD546 are plain Decimals, with no expression tying them
            ' to LD or TD544 and TD546.
            dcTD22Parz_LD544 = New DataColumn("TD22Parz_LD544", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTD22Parz_LD544)

            dcTD27Parz_LD546 = New DataColumn("TD27Parz_LD546", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTD27Parz_LD546)

            dcTD_Importo = New DataColumn("TD_Importo", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            ' TD_Importo has no number in its name. No expression ties it to TDTot_Ammontare or to
            ' any numbered TD column.
            Me.Columns.Add(dcTD_Importo)

            dcTD379_RedProdEst = New DataColumn("TD379_RedProdEst", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTD379_RedProdEst)

            dcTD380_ImpEstDef = New DataColumn("TD380_ImpEstDef", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTD380_ImpEstDef)

            dcTD398_TrattErog = New DataColumn("TD398_TrattErog", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTD398_TrattErog)

            dcTD399_TrattNoErog = New DataColumn("TD399_TrattNoErog", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTD399_TrattNoErog)

            dcTD400_TrattRecup = New DataColumn("TD400_TrattRecup", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTD400_TrattRecup)

            dcTD412_ContrDed = New DataColumn("TD412_ContrDed", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            ' TD412_ContrDed and TD413_ContrNoDed are separate Decimals. TD416 to TD419 follow
            ' them, and there is no TD414 or TD415.
            Me.Columns.Add(dcTD412_ContrDed)

            dcTD413_ContrNoDed = New DataColumn("TD413_ContrNoDed", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTD413_ContrNoDed)

            dcTD416_VersAnno = New DataColumn("TD416_VersAnno", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTD416_VersAnno)

            dcTD417_ImpEcc = New DataColumn("TD417_ImpEcc", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTD417_ImpEcc)

            dcTD418_ImpTot = New DataColumn("TD418_ImpTot", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTD418_ImpTot)

            dcTD419_Differenziale = New DataColumn("TD419_Differenziale", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTD419_Differenziale)

            ' TDTot_Ammontare is a plain stored Decimal, not computed from other TD columns.
            dcTDTot_Ammontare = New DataColumn("TDTot_Ammontare", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTDTot_Ammontare)

            dcTD485_Redditi = New DataColumn("TD485_Redditi", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            ' TD485_Redditi, TD487_Rit and TD488_RitSosp skip TD486. They are stored Decimals with
            ' no link to LD481 to LD483.
            Me.Columns.Add(dcTD485_Redditi)

            dcTD487_Rit = New DataColumn("TD487_Rit", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTD487_Rit)

            dcTD488_RitSosp = New DataColumn("TD488_RitSosp", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTD488_RitSosp)

            dcTD524_Detr = New DataColumn("TD524_Detr", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTD524_Detr)

            dcTD543_Rit = New DataColumn("TD543_Rit", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            ' TD543 to TD550 are eight consecutive Decimals with no gap, so TD550_AddComSalSos
            ' sits seven positions after TD543_Rit.
            Me.Columns.Add(dcTD543_Rit)

            dcTD544_AddReg = New DataColumn("TD544_AddReg", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTD544_AddReg)

            dcTD545_AddComAccPrec = New DataColumn("TD545_AddComAccPrec", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTD545_AddComAccPrec)

            dcTD546_AddComSalPrec = New DataColumn("TD546_AddComSalPrec", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTD546_AddComSalPrec)

            dcTD547_RitSosp = New DataColumn("TD547_RitSosp", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTD547_RitSosp)

            dcTD548_AddRegSos = New DataColumn("TD548_AddRegSos", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTD548_AddRegSos)

            dcTD549_AddComAccSos = New DataColumn("TD549_AddComAccSos", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTD549_AddComAccSos)

            dcTD550_AddComSalSos = New DataColumn("TD550_AddComSalSos", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTD550_AddComSalSos)

            dcTD552_Amm = New DataColumn("TD552_Amm", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            ' TD561 to TD566 are six consecutive Decimals that follow TD552_Amm directly. There
            ' are no TD553 to TD560.
            Me.Columns.Add(dcTD552_Amm)

            dcTD561_QuotaEs = New DataColumn("TD561_QuotaEs", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTD561_QuotaEs)

            dcTD562_QuotaImp = New DataColumn("TD562_QuotaImp", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTD562_QuotaImp)

            dcTD563_Rit = New DataColumn("TD563_Rit", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTD563_Rit)

            dcTD564_AddReg = New DataColumn("TD564_AddReg", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTD564_AddReg)

            dcTD565_RitSosp = New DataColumn("TD565_RitSosp", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTD565_RitSosp)

            dcTD566_AddRegSos = New DataColumn("TD566_AddRegSos", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTD566_AddRegSos)

            dcTD615_PremiImpSos = New DataColumn("TD615_PremiImpSos", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            ' TD615 to TD620 are six consecutive Decimals. The six TDTot columns that follow
            ' repeat their suffixes in the same order, so each TDTot column sits six positions
            ' after its TD counterpart.
            Me.Columns.Add(dcTD615_PremiImpSos)

            dcTD616_Benefit = New DataColumn("TD616_Benefit", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTD616_Benefit)

            dcTD617_ImpSost = New DataColumn("TD617_ImpSost", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTD617_ImpSost)

            dcTD618_ImpSostSos = New DataColumn("TD618_ImpSostSos", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTD618_ImpSostSos)

            dcTD619_PremiTassOrd = New DataColumn("TD619_PremiTassOrd", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTD619_PremiTassOrd)

            dcTD620_BenefitTuir = New DataColumn("TD620_BenefitTuir", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTD620_BenefitTuir)

            ' TDTot_PremiImpSos through TDTot_BenefitTuir have names parallel to TD615 to TD620,
            ' but no expression ties them together. Each column holds only what was assigned to
            ' it.
            dcTDTot_PremiImpSos = New DataColumn("TDTot_PremiImpSos", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTDTot_PremiImpSos)

            dcTDTot_Benefit = New DataColumn("TDTot_Benefit", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTDTot_Benefit)

            dcTDTot_ImpSost = New DataColumn("TDTot_ImpSost", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTDTot_ImpSost)

            dcTDTot_ImpSostSos = New DataColumn("TDTot_ImpSostSos", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTDTot_ImpSostSos)

            dcTDTot_PremiTassOrd = New DataColumn("TDTot_PremiTassOrd", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTDTot_PremiTassOrd)

            dcTDTot_BenefitTuir = New DataColumn("TDTot_BenefitTuir", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTDTot_BenefitTuir)

            dcTD801_Ind = New DataColumn("TD801_Ind", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            ' TD801_Ind, TD804_RitOper and TD805_RitSosp are stored Decimals. The numbers skip
            ' TD802 and TD803, and nothing is added under them.
            Me.Columns.Add(dcTD801_Ind)

            dcTD804_RitOper = New DataColumn("TD804_RitOper", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTD804_RitOper)

            dcTD805_RitSosp = New DataColumn("TD805_RitSosp", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTD805_RitSosp)

            dcTD824_AmmErog = New DataColumn("TD824_AmmErog", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            ' From TD824 to TD886 the AmmErog and ErogPrec suffixes alternate in six pairs:
            ' TD824/TD828, TD830/TD832, TD849/TD851, TD869/TD871, TD876/TD878 and TD884/TD886.
            ' Each column is independent, and no expression relates an AmmErog column to its
            ' ErogPrec column.
            Me.Columns.Add(dcTD824_AmmErog)

            dcTD828_ErogPrec = New DataColumn("TD828_ErogPrec", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTD828_ErogPrec)

            dcTD830_AmmErog = New DataColumn("TD830_AmmErog", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTD830_AmmErog)

            dcTD832_ErogPrec = New DataColumn("TD832_ErogPrec", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTD832_ErogPrec)

            dcTD839_TFRMatur = New DataColumn("TD839_TFRMatur", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            ' TD839_TFRMatur and TD840_TFRErog have later columns with the same suffixes,
            ' TD861_TFRMatur and TD862_TFRErog. TD866_TFRErog uses the TFRErog suffix a third
            ' time. All of them are separate Decimals.
            Me.Columns.Add(dcTD839_TFRMatur)

            dcTD840_TFRErog = New DataColumn("TD840_TFRErog", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTD840_TFRErog)

            dcTD844_TFRErogPrec = New DataColumn("TD844_TFRErogPrec", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTD844_TFRErogPrec)

            dcTD846_TFRFondo = New DataColumn("TD846_TFRFondo", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            ' TD846_TFRFondo and TD868_TFRFondo share a suffix. TD848_RiduzFondo sits between
            ' TD846 and TD849 and is not derived from either TFRFondo column.
            Me.Columns.Add(dcTD846_TFRFondo)

            dcTD848_RiduzFondo = New DataColumn("TD848_RiduzFondo", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTD848_RiduzFondo)

            dcTD849_AmmErog = New DataColumn("TD849_AmmErog", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTD849_AmmErog)

            dcTD851_ErogPrec = New DataColumn("TD851_ErogPrec", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTD851_ErogPrec)

            dcTD861_TFRMatur = New DataColumn("TD861_TFRMatur", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTD861_TFRMatur)

            dcTD862_TFRErog = New DataColumn("TD862_TFRErog", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTD862_TFRErog)

            dcTD866_TFRErog = New DataColumn("TD866_TFRErog", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTD866_TFRErog)

            dcTD868_TFRFondo = New DataColumn("TD868_TFRFondo", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTD868_TFRFondo)

            dcTD869_AmmErog = New DataColumn("TD869_AmmErog", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTD869_AmmErog)

            dcTD871_ErogPrec = New DataColumn("TD871_ErogPrec", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTD871_ErogPrec)

            dcTD876_AmmErog = New DataColumn("TD876_AmmErog", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTD876_AmmErog)

            dcTD878_ErogPrec = New DataColumn("TD878_ErogPrec", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTD878_ErogPrec)

            dcTD882_TFRPens = New DataColumn("TD882_TFRPens", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTD882_TFRPens)

            dcTD884_AmmErog = New DataColumn("TD884_AmmErog", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTD884_AmmErog)

            dcTD886_ErogPrec = New DataColumn("TD886_ErogPrec", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTD886_ErogPrec)

            dcTD888_RedImp = New DataColumn("TD888_RedImp", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTD888_RedImp)

            dcTD890_RetrMed = New DataColumn("TD890_RetrMed", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTD890_RetrMed)

            dcTD892_ErogCess = New DataColumn("TD892_ErogCess", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTD892_ErogCess)

            dcTD893_TotImpon = New DataColumn("TD893_TotImpon", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            ' TD893_TotImpon and TD899_TotImpon share a suffix but are separate stored Decimals.
            ' Neither is the sum of the columns between them.
            Me.Columns.Add(dcTD893_TotImpon)

            dcTD894_RedRif = New DataColumn("TD894_RedRif", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTD894_RedRif)

            dcTD898_Rid = New DataColumn("TD898_Rid", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTD898_Rid)

            dcTD899_TotImpon = New DataColumn("TD899_TotImpon", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTD899_TotImpon)

            dcTD900_ImpCompl = New DataColumn("TD900_ImpCompl", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTD900_ImpCompl)

            dcTD901_DetrImp = New DataColumn("TD901_DetrImp", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTD901_DetrImp)

            dcTD902_Decreto = New DataColumn("TD902_Decreto", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            ' TD902 to TD911 are stored Decimals. TD905_RitOper and TD906_RitSosp repeat the
            ' suffixes of TD804 and TD805, and none of these columns is derived from another.
            Me.Columns.Add(dcTD902_Decreto)

            dcTD903_RitOperPrec = New DataColumn("TD903_RitOperPrec", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTD903_RitOperPrec)

            dcTD904_RitPrecSosp = New DataColumn("TD904_RitPrecSosp", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTD904_RitPrecSosp)

            dcTD905_RitOper = New DataColumn("TD905_RitOper", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTD905_RitOper)

            dcTD906_RitSosp = New DataColumn("TD906_RitSosp", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTD906_RitSosp)

            dcTD907_AnnoCorr = New DataColumn("TD907_AnnoCorr", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTD907_AnnoCorr)

            dcTD908_AnniPrec = New DataColumn("TD908_AnniPrec", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTD908_AnniPrec)

            dcTD909_Comp = New DataColumn("TD909_Comp", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTD909_Comp)

            dcTD910_RitPost = New DataColumn("TD910_RitPost", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTD910_RitPost)

            dcTD911_RivTFR = New DataColumn("TD911_RivTFR", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTD911_RivTFR)

            dcTD913_DetrAnno = New DataColumn("TD913_DetrAnno", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTD913_DetrAnno)

            dcTD920_ImpSostRivTFR = New DataColumn("TD920_ImpSostRivTFR", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            ' TD920_ImpSostRivTFR is the last TD column. Like TD911_RivTFR it is a stored Decimal,
            ' and no expression links the two.
            Me.Columns.Add(dcTD920_ImpSostRivTFR)

            ' The TI columns are Decimals and, like all amounts here, read as DBNull until set.
            dcTI4_ImpPrev = New DataColumn("TI4_ImpPrev", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTI4_ImpPrev)

            dcTI6_ConLavTrat = New DataColumn("TI6_ConLavTrat", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTI6_ConLavTrat)

            dcTI18_TotImp = New DataColumn("TI18_TotImp", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            ' Most TI columns come in Imp and Contr pairs: TI18/TI19, TI21/TI22, TI24/TI25,
            ' TI26/TI27, TI28/TI29, TI31/TI32 and TI34/TI35. Each pair is two separate columns
            ' with no expression between them.
            Me.Columns.Add(dcTI18_TotImp)

            dcTI19_TotContr = New DataColumn("TI19_TotContr", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTI19_TotContr)

            dcTI21_TotImpTFS = New DataColumn("TI21_TotImpTFS", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTI21_TotImpTFS)

            dcTI22_TotContrTFS = New DataColumn("TI22_TotContrTFS", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTI22_TotContrTFS)

            dcTI24_TotImpTFR = New DataColumn("TI24_TotImpTFR", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTI24_TotImpTFR)

            dcTI25_TotContrTFR = New DataColumn("TI25_TotContrTFR", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTI25_TotContrTFR)

            dcTI26_UltElImpTFR = New DataColumn("TI26_UltElImpTFR", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTI26_UltElImpTFR)

            dcTI27_UltElContrTFR = New DataColumn("TI27_UltElContrTFR", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTI27_UltElContrTFR)

            dcTI28_TotImpCas = New DataColumn("TI28_TotImpCas", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTI28_TotImpCas)

            dcTI29_TotContrCas = New DataColumn("TI29_TotContrCas", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTI29_TotContrCas)

            dcTI31_TotImp = New DataColumn("TI31_TotImp", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTI31_TotImp)

            dcTI32_TotContr = New DataColumn("TI32_TotContr", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTI32_TotContr)

            dcTI34_ImpENAM = New DataColumn("TI34_ImpENAM", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTI34_ImpENAM)

            dcTI35_TotContrENAM = New DataColumn("TI35_TotContrENAM", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTI35_TotContrENAM)

            dcTI47_ContTratt = New DataColumn("TI47_ContTratt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTI47_ContTratt)

            dcTI55_Reddito = New DataColumn("TI55_Reddito", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTI55_Reddito)

            dcTI60_ImpPrev = New DataColumn("TI60_ImpPrev", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            ' TI60_ImpPrev and TI62_ContrLavTratt resemble TI4_ImpPrev and TI6_ConLavTrat under
            ' higher numbers, but the names are not identical: TI6 ends in ConLavTrat and TI62 in
            ' ContrLavTratt. A lookup that swaps one number for the other has to use each exact
            ' name.
            Me.Columns.Add(dcTI60_ImpPrev)

            dcTI62_ContrLavTratt = New DataColumn("TI62_ContrLavTratt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTI62_ContrLavTratt)

            ' The TA columns are Decimals and, like all amounts here, read as DBNull until set.
            dcTA7_ImpNoSog = New DataColumn("TA7_ImpNoSog", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTA7_ImpNoSog)

            dcTA34_ContrPrevSogg = New DataColumn("TA34_ContrPrevSogg", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            ' TA34_ContrPrevSogg and TA35_ContrPrevPerc are separate Decimals. No expression
            ' relates them to TA7_ImpNoSog or TA53_Imponibile.
            Me.Columns.Add(dcTA34_ContrPrevSogg)

            dcTA35_ContrPrevPerc = New DataColumn("TA35_ContrPrevPerc", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTA35_ContrPrevPerc)

            dcTA53_Imponibile = New DataColumn("TA53_Imponibile", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTA53_Imponibile)

            dcTA54_RitTitAcc = New DataColumn("TA54_RitTitAcc", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTA54_RitTitAcc)

            dcTA55_RitTitImp = New DataColumn("TA55_RitTitImp", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTA55_RitTitImp)

            dcTA56_RitSosp = New DataColumn("TA56_RitSosp", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTA56_RitSosp)

            dcTA57_AddRegAcc = New DataColumn("TA57_AddRegAcc", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTA57_AddRegAcc)

            dcTA58_AddRegImp = New DataColumn("TA58_AddRegImp", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTA58_AddRegImp)

            dcTA59_AddRegSos = New DataColumn("TA59_AddRegSos", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTA59_AddRegSos)

            dcTA60_AddComAcc = New DataColumn("TA60_AddComAcc", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTA60_AddComAcc)

            dcTA61_AddComImp = New DataColumn("TA61_AddComImp", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTA61_AddComImp)

            dcTA62_AddComSos = New DataColumn("TA62_AddComSos", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTA62_AddComSos)

            dcTA102_SomErog = New DataColumn("TA102_SomErog", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            ' TA102/TA103, TA131/TA132 and TA133/TA134 are three pairs, each ending in a RitOper
            ' column. The pairs are independent, so a total across them has to read all three
            ' RitOper columns.
            Me.Columns.Add(dcTA102_SomErog)

            dcTA103_RitOper = New DataColumn("TA103_RitOper", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTA103_RitOper)

            dcTA131_SomCorr = New DataColumn("TA131_SomCorr", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTA131_SomCorr)

            dcTA132_RitOper = New DataColumn("TA132_RitOper", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTA132_RitOper)

            dcTA133_SomCorr = New DataColumn("TA133_SomCorr", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTA133_SomCorr)

            dcTA134_RitOper = New DataColumn("TA134_RitOper", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTA134_RitOper)

            ' TB19_ImpCorr and TB20_RitOper are Decimals that read as DBNull until set.
            dcTB19_ImpCorr = New DataColumn("TB19_ImpCorr", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTB19_ImpCorr)

            dcTB20_RitOper = New DataColumn("TB20_RitOper", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTB20_RitOper)

            ' CodFisAna, CognomeAna and NomeAna allow 16, 28 and 20 characters, narrower than
            ' Cognome and Nome above.
            dcCodFisAna = New DataColumn("CodFisAna", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCodFisAna.MaxLength = 16
            Me.Columns.Add(dcCodFisAna)

            dcCognomeAna = New DataColumn("CognomeAna", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCognomeAna.MaxLength = 28
            Me.Columns.Add(dcCognomeAna)

            dcNomeAna = New DataColumn("NomeAna", GetType(String), Nothing, System.Data.MappingType.Element)
            dcNomeAna.MaxLength = 20
            ' NomeAna has the 20-character width of NomeR, and CodFisAna the 16-character width of
            ' CodFis. The three Ana columns are stored independently of the main and R identity
            ' columns.
            Me.Columns.Add(dcNomeAna)

            ' The NumIns columns are added as 263, 264, 262, 265, 266, 261. Their ordinals follow
            ' that sequence, so looping over ordinals does not visit them in numeric order.
            dcNumIns263 = New DataColumn("NumIns263", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcNumIns263)

            dcNumIns264 = New DataColumn("NumIns264", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcNumIns264)

            dcNumIns262 = New DataColumn("NumIns262", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcNumIns262)

            dcNumIns265 = New DataColumn("NumIns265", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcNumIns265)

            dcNumIns266 = New DataColumn("NumIns266", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcNumIns266)

            dcNumIns261 = New DataColumn("NumIns261", GetType(Short), Nothing, System.Data.MappingType.Element)
            ' NumIns261 is added last of the six although it has the lowest number, so it sits
            ' five positions after NumIns263. Lookup by name is unaffected; only access by ordinal
            ' sees this order.
            Me.Columns.Add(dcNumIns261)

            ' StampataxZoom and ScaricataxZoom are one-character flags, separate from Stampata and
            ' the download flags above.
            dcStampataxZoom = New DataColumn("StampataxZoom", GetType(String), Nothing, System.Data.MappingType.Element)
            dcStampataxZoom.MaxLength = 1
            Me.Columns.Add(dcStampataxZoom)

            dcScaricataxZoom = New DataColumn("ScaricataxZoom", GetType(String), Nothing, System.Data.MappingType.Element)
            dcScaricataxZoom.MaxLength = 1
            Me.Columns.Add(dcScaricataxZoom)

            ' LD781 to LD786 are Decimals added before LD651, so their ordinals come first despite
            ' the higher numbers.
            dcLD781_RedSportDilInd = New DataColumn("LD781_RedSportDilInd", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            ' LD781 to LD783 end in Ind, and LD784 to LD786 repeat the same three stems ending in
            ' Det, in the same order. Each Det column sits three positions after its Ind
            ' counterpart.
            Me.Columns.Add(dcLD781_RedSportDilInd)

            dcLD782_RedDilUnderInd = New DataColumn("LD782_RedDilUnderInd", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD782_RedDilUnderInd)

            dcLD783_RedSportInd = New DataColumn("LD783_RedSportInd", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD783_RedSportInd)

            dcLD784_RedSportDilDet = New DataColumn("LD784_RedSportDilDet", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD784_RedSportDilDet)

            dcLD785_RedDilUnderDet = New DataColumn("LD785_RedDilUnderDet", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD785_RedDilUnderDet)

            dcLD786_RedSportDet = New DataColumn("LD786_RedSportDet", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD786_RedSportDet)

            ' LD651 to LD655 skip LD654, and as everywhere else the ordinal comes from this
            ' position, not from the number.
            dcLD651_RedSetTur = New DataColumn("LD651_RedSetTur", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD651_RedSetTur)

            dcLD652_ManceAssogSost = New DataColumn("LD652_ManceAssogSost", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD652_ManceAssogSost)

            dcLD653_ImpostaSost = New DataColumn("LD653_ImpostaSost", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            ' LD653_ImpostaSost is a stored Decimal. It is not computed from LD652_ManceAssogSost
            ' or LD651_RedSetTur, so a change to either leaves it unchanged.
            Me.Columns.Add(dcLD653_ImpostaSost)

            dcLD655_ManceAssogOrd = New DataColumn("LD655_ManceAssogOrd", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLD655_ManceAssogOrd)

            ' RipDati is a Short with no default.
            dcRipDati = New DataColumn("RipDati", GetType(Short), Nothing, System.Data.MappingType.Element)
            ' RipDati reads as DBNull until set. Code that tests it for a particular number has to
            ' treat DBNull as a separate case, since a Select filter that compares it with any
            ' number leaves such rows out.
            Me.Columns.Add(dcRipDati)

            ' Sys_NumArc is the fourth column of the unique key added right after the last Add,
            ' and it is the only one of the four without the "PK" extended property. The
            ' constraint can only be built once all four columns belong to this table, so it has
            ' to stay below the last Add. Its isPrimaryKey argument is True, so the key becomes
            ' the table's PrimaryKey and makes ChiavePadre, ChiaveCustom, ChiaveMov and Sys_NumArc
            ' non-nullable. While constraints are enforced, a second row with the same four values
            ' raises a ConstraintException. Rows.Find takes the four values in that order.
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(String), Nothing, System.Data.MappingType.Element)
            ' Uniqueness follows the table's CaseSensitive setting, which is False unless it is
            ' set on the table or its DataSet. Key values that differ only in letter case
            ' therefore count as duplicates; for example, "ab" and "AB" in Sys_NumArc, with the
            ' other three parts equal, clash. A value of four or more characters fails at
            ' assignment, before any key check.
            dcSys_NumArc.MaxLength = 3
            ' Sys_NumArc is added after all the data columns, far from the other three key
            ' columns. Reading the key by ordinal means four separate positions, not one
            ' continuous range.
            Me.Columns.Add(dcSys_NumArc)

            ' The table numbers new rows itself: with seed 1 and step 1, three rows added one
            ' after another get 1, 2 and 3. Sys_Identity is not part of the unique key, and
            ' AutoIncrement on its own enforces no uniqueness, so equal values are not rejected
            ' here. The column is an Integer, so the sequence cannot go past 2,147,483,647.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(Integer), Nothing, System.Data.MappingType.Element)
            ' AllowDBNull = False does not affect new rows here, because AutoIncrement fills the
            ' value when NewRow creates the row. It matters only when a caller assigns DBNull to
            ' the cell, which throws a NoNullAllowedException.
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            ' AutoIncrementStep must not be zero; setting it to 0 throws an ArgumentException.
            ' With seed 1 and step 1, the n-th generated value is 1 + (n − 1) × 1, so the fifth is
            ' 5. A step of 2 would give 1, 3, 5.
            dcSys_Identity.AutoIncrementStep = 1
            Me.Columns.Add(dcSys_Identity)

            ' Sys_NumDic rejects null but has no default value and no auto-increment, so its
            ' default stays DBNull. A row added without an explicit value fails with a
            ' NoNullAllowedException.
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(Integer), Nothing, System.Data.MappingType.Element)
            ' This null check and the unique key are both deferred while the owning DataSet has
            ' EnforceConstraints set to False, or while the table is between BeginLoadData and
            ' EndLoadData. When constraints are turned back on, any row that left Sys_NumDic null
            ' or repeats the key makes that step throw a ConstraintException.
            dcSys_NumDic.AllowDBNull = False
            ' Sys_NumDic is the last column added, so it has the highest ordinal. The unique key
            ' is built only after it has been added.
            Me.Columns.Add(dcSys_NumDic)


            'IndexedBy Key
            Me.Constraints.Add(New UniqueConstraint("Uqc740_221", New DataColumn() {Me.dcChiavePadre, Me.dcChiaveCustom, Me.dcChiaveMov, Me.dcSys_NumArc}, True))

        End Sub

    End Class

End Class
