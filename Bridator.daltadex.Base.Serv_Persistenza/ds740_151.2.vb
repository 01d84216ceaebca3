Option Strict Off
Option Explicit On

Imports System
Imports System.Data


Partial Public Class ds740_151
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _740_151DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Builds the whole schema of the table: every column first, then the primary key. It
        ''' can run only once per instance. A second call adds column names that are already
        ''' present, so Columns.Add throws DuplicateNameException, and the constraint name
        ''' Uqc740_151 would clash as well.
        ''' </summary>
        Private Sub InitClass()
            ' Each column gets a Nothing expression, so it stores values rather than computing
            ' them. MappingType.Element makes WriteXml write it as a child element of the row.
            ' MaxLength applies to string columns only: a longer string throws
            ' ArgumentException on assignment instead of being truncated, here anything past
            ' one character.
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' FLAG is added first and so gets ordinal 0, and each later column's ordinal is its
            ' place in this sequence. Inserting a column anywhere but the very end shifts the
            ' ordinal of every column after it. Code that reads rows by position or through
            ' ItemArray then picks up the wrong values.
            dcFLAG.MaxLength = 1
            ' Columns.Add stores the very DataColumn object that dcFLAG refers to. A property
            ' changed later through dcFLAG, such as MaxLength, therefore takes effect on the
            ' table's column too. The same holds for every dc field paired with a Columns.Add in
            ' this method.
            Columns.Add(dcFLAG)
            ' DatVar and OraVar are plain strings capped at 6 and 4 characters. Only the
            ' length is checked here, not the content, and they also sort as text.
            dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' MaxLength sets only an upper bound. DatVar accepts "123456" and also "1" or any
            ' shorter text, and rejects "1234567". Nothing here pads short values, so a
            ' five-character and a six-character DatVar are compared and sorted as text of
            ' different lengths.
            dcDatVar.MaxLength = 6
            ' A new row holds DBNull.Value in DatVar until something is assigned, as it does in
            ' every column here that has no default value or auto-increment. CStr or DirectCast of
            ' that DBNull throws InvalidCastException, so code reading any of these columns tests
            ' IsNull or compares with DBNull.Value first.
            Columns.Add(dcDatVar)
            dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            ' Unset text stays DBNull rather than becoming an empty string. A Select filter such
            ' as "OraVar = ''" therefore does not match rows where OraVar was never set; those
            ' need "OraVar IS NULL". A filter meant to catch both cases needs both conditions
            ' joined with OR.
            Columns.Add(dcOraVar)
            dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            ' FlagEdit is a separate cell from FLAG with its own value, even though both hold one
            ' character. Neither column has an expression, so changing one never changes the
            ' other.
            Columns.Add(dcFlagEdit)
            ' ChiavePadre, ChiaveCustom and ChiaveMov are capped at 4, 3 and 4 characters. An
            ' over-long key value fails on assignment, before any uniqueness check is made.
            dcChiavePadre = New DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' ChiavePadre is first in the key's column order, so it is the first value Rows.Find
            ' expects. With CaseSensitive left at its default of False, "ab1" and "AB1" count as
            ' the same ChiavePadre for the uniqueness check and for Find. Two rows that differ
            ' only in letter case here therefore clash.
            dcChiavePadre.MaxLength = 4
            ' ADO.NET itself does not act on ExtendedProperties. The "PK" entry is only a
            ' marker for code that looks it up, and only the constraint at the end of this
            ' method enforces uniqueness. ExtendedProperties.Add throws if the same key is
            ' added twice to one column.
            dcChiavePadre.ExtendedProperties.Add("PK", True)
            ' The four-column key is checked when a row joins the table, and again whenever a key
            ' column of an attached row changes, or at EndEdit inside BeginEdit. Setting
            ' ChiavePadre so that two rows share all four key values throws ConstraintException at
            ' that point. If the DataSet's EnforceConstraints is False, the clash surfaces only
            ' when it is set back to True.
            Columns.Add(dcChiavePadre)
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' ChiaveCustom, capped at three characters, is the shortest key column. Uniqueness
            ' comes only from the four values together. Two rows with ChiavePadre "A",
            ' ChiaveCustom "X1" and ChiaveMov "M" are both accepted if their Sys_NumArc values are
            ' "1" and "2". A row repeating all four values of an existing one is rejected.
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiaveCustom)
            dcChiaveMov = New DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' ChiaveMov is third in key order, so a lookup reads Rows.Find(New Object() {padre,
            ' custom, mov, numArc}). Swapping the second and third values raises no error: Find
            ' returns Nothing, or whichever other row happens to match the swapped values.
            dcChiaveMov.MaxLength = 4
            dcChiaveMov.ExtendedProperties.Add("PK", True)
            ' Each DataColumn has its own ExtendedProperties collection. Adding the "PK" key to
            ' ChiaveMov, R1CodAzINPS and R1CodSede after ChiavePadre therefore does not clash
            ' across columns.
            Columns.Add(dcChiaveMov)
            dcR1CodAzINPS = New DataColumn("R1CodAzINPS", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcR1CodAzINPS.MaxLength = 10
            ' R1CodAzINPS carries the PK marker but is not in the UniqueConstraint at the end of
            ' this method. Two rows may share a value here, and the column still allows DBNull.
            ' Code that gathers the marked columns gets five of them, and only three of those are
            ' among the four columns the constraint enforces.
            dcR1CodAzINPS.ExtendedProperties.Add("PK", True)
            Columns.Add(dcR1CodAzINPS)
            ' Four characters, the same cap as CodSedeINPS and CodSedeINPSIII.
            dcR1CodSede = New DataColumn("R1CodSede", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' R1CodSede is the last column given the PK marker. Like R1CodAzINPS it stays nullable
            ' and may repeat across rows, since the constraint does not include it.
            dcR1CodSede.MaxLength = 4
            dcR1CodSede.ExtendedProperties.Add("PK", True)
            Columns.Add(dcR1CodSede)
            ' Int16 columns accept -32768 to 32767. A value such as 40000 is rejected on
            ' assignment rather than wrapped. Nothing in this schema narrows any Int16 column
            ' to a smaller set of values.
            dcNumProspetti = New DataColumn("NumProspetti", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' NumProspetti reads as DBNull.Value in a new row, not 0, and CShort on that value
            ' throws InvalidCastException. Code that expects a count of zero must store 0
            ' explicitly or check IsNull before reading.
            Columns.Add(dcNumProspetti)
            dcTipoIscritto = New DataColumn("TipoIscritto", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTipoIscritto)
            dcRiporto_R = New DataColumn("Riporto_R", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' A Select filter such as "Calc_R = 1" or "Calc_R <> 1" matches neither kind of row
            ' where Calc_R is DBNull, because a comparison with null is not true. Rows left unset
            ' therefore drop out of both sides of such a split, and only "Calc_R IS NULL" finds
            ' them.
            Columns.Add(dcRiporto_R)
            dcCalc_R = New DataColumn("Calc_R", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCalc_R)
            dcCateg = New DataColumn("Categ", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCateg)
            dcTitoNonAtti = New DataColumn("TitoNonAtti", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcTitoNonAtti.MaxLength = 1
            ' WriteXml writes no element for a cell holding DBNull, and ReadXml with this schema
            ' gives an absent element back as DBNull. An unset TitoNonAtti therefore stays
            ' distinguishable from any stored character through an XML round trip.
            Columns.Add(dcTitoNonAtti)
            dcR1SedeINPS = New DataColumn("R1SedeINPS", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcR1SedeINPS.MaxLength = 20
            ' MaxLength counts String.Length, that is UTF-16 characters rather than bytes.
            ' R1SedeINPS takes 20 characters whatever number of bytes they occupy once encoded in
            ' a file.
            Columns.Add(dcR1SedeINPS)
            dcR1Affitta = New DataColumn("R1Affitta", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR1Affitta)
            ' QuoPart is Decimal with no precision or scale set here, so fractional shares
            ' keep all their digits. Any rounding to cents happens outside this schema.
            dcQuoPart = New DataColumn("QuoPart", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' Compute("Sum(QuoPart)", filter) returns a Decimal and skips DBNull cells, so unset
            ' shares add nothing. When every matching cell is DBNull, the result is DBNull.Value
            ' itself, and a direct CDec of that result throws.
            Columns.Add(dcQuoPart)
            ' R1RedEffQuota is a one-character string as well, not an amount.
            dcR1RedEffQuota = New DataColumn("R1RedEffQuota", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcR1RedEffQuota.MaxLength = 1
            Columns.Add(dcR1RedEffQuota)
            ' R2CodiceINPS allows 17 characters, against 10 for R1CodAzINPS. Copying a long
            ' R2CodiceINPS into R1CodAzINPS throws on length.
            dcR2CodiceINPS = New DataColumn("R2CodiceINPS", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcR2CodiceINPS.MaxLength = 17
            ' R2CodiceINPS is text, so leading zeros are kept exactly as written. "00123" stays
            ' five characters and does not equal "123" in a filter or in a comparison between
            ' rows.
            Columns.Add(dcR2CodiceINPS)
            ' R2PerDal and R2PerAl are two-character strings, not numbers. Sorting or
            ' comparing them in Select or a DataView uses text order, so "9" comes after "10"
            ' unless values are written as "09".
            dcR2PerDal = New DataColumn("R2PerDal", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcR2PerDal.MaxLength = 2
            ' A range test such as "R2PerDal <= '06' AND R2PerAl >= '06'" picks the intended rows
            ' only when every stored value is two characters wide. A stored "6" compares greater
            ' than "06" and also greater than "10".
            Columns.Add(dcR2PerDal)
            dcR2PerAl = New DataColumn("R2PerAl", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcR2PerAl.MaxLength = 2
            Columns.Add(dcR2PerAl)
            dcR2NoAnz = New DataColumn("R2NoAnz", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcR2NoAnz.MaxLength = 1
            Columns.Add(dcR2NoAnz)
            dcR2Tipo = New DataColumn("R2Tipo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcR2Tipo.MaxLength = 1
            Columns.Add(dcR2Tipo)
            dcR2DecDal = New DataColumn("R2DecDal", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcR2DecDal.MaxLength = 2
            ' R2DecDal and R2DecAl repeat the two-character text of R2PerDal and R2PerAl. The same
            ' width rule applies to any comparison or sort that uses them.
            Columns.Add(dcR2DecDal)
            dcR2DecAl = New DataColumn("R2DecAl", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcR2DecAl.MaxLength = 2
            Columns.Add(dcR2DecAl)
            ' Int64 columns store whole numbers only. A fractional value is converted with
            ' round-half-to-even, so 10.5 is stored as 10 and 11.5 as 12. A value outside the
            ' Int64 range is rejected with an exception. Fractions survive only in the Decimal
            ' columns such as QuoPart, V_Rata1 or the Importo_Rata columns.
            dcR2Red = New DataColumn("R2Red", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Compute("Sum(R2Red)", filter) over these Int64 cells returns an Int64. Each stored
            ' value was already rounded when assigned, so such a sum can differ from the sum of
            ' the original fractional inputs by the rounding applied to each row.
            Columns.Add(dcR2Red)
            dcR2Quota = New DataColumn("R2Quota", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' R2Quota and R2Red are independent stored cells, and nothing in this schema ties one
            ' to the other. Changing R2Red leaves R2Quota exactly as it was.
            Columns.Add(dcR2Quota)
            dcR2RedCPB = New DataColumn("R2RedCPB", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR2RedCPB)
            dcR2RedMistaCPB = New DataColumn("R2RedMistaCPB", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR2RedMistaCPB)
            ' R2RedEffettivo is a one-character string, while R5RedEffettivo, R5BRedEffettivo
            ' and R5CRedEffettivo are Int64 amounts. Code moving values between these
            ' like-named columns has to convert.
            dcR2RedEffettivo = New DataColumn("R2RedEffettivo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcR2RedEffettivo.MaxLength = 1
            Columns.Add(dcR2RedEffettivo)
            dcContrVers_Flag = New DataColumn("ContrVers_Flag", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' ContrVers_Flag is Int16, while R2ContrVersSucc beside it is Int64. Copying from the
            ' flag to the amount always fits. Copying an amount above 32767 or below -32768 into
            ' the flag is rejected.
            Columns.Add(dcContrVers_Flag)
            dcR2ContrVersSucc = New DataColumn("R2ContrVersSucc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR2ContrVersSucc)
            dcR2ContrPrevNoF24 = New DataColumn("R2ContrPrevNoF24", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR2ContrPrevNoF24)
            dcR2CredAnnoPrec = New DataColumn("R2CredAnnoPrec", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR2CredAnnoPrec)
            dcR2CredAnnoPrecF24 = New DataColumn("R2CredAnnoPrecF24", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR2CredAnnoPrecF24)
            dcR2RedMin = New DataColumn("R2RedMin", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR2RedMin)
            dcR2IvsMin = New DataColumn("R2IvsMin", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR2IvsMin)
            dcCalcMat12 = New DataColumn("CalcMat12", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' CalcMat12, and CalcMat16 further down, are Int16 cells with no expression. They
            ' change only when code assigns them, never as a side effect of the amounts near them.
            Columns.Add(dcCalcMat12)
            dcR2AltCon = New DataColumn("R2AltCon", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR2AltCon)
            dcR2QuoAss = New DataColumn("R2QuoAss", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR2QuoAss)
            dcR2DebCred = New DataColumn("R2DebCred", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR2DebCred)
            dcR2Credito = New DataColumn("R2Credito", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR2Credito)
            dcR2CredRimboA = New DataColumn("R2CredRimboA", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR2CredRimboA)
            dcR2CredCompeA = New DataColumn("R2CredCompeA", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR2CredCompeA)
            dcR2ResRimborso = New DataColumn("R2ResRimborso", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR2ResRimborso)
            ' NewNumRataMin is a one-character string, so it holds at most one character.
            dcNewNumRataMin = New DataColumn("NewNumRataMin", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcNewNumRataMin.MaxLength = 1
            Columns.Add(dcNewNumRataMin)
            dcR2RedEccMin = New DataColumn("R2RedEccMin", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR2RedEccMin)
            dcR2IvsEcc = New DataColumn("R2IvsEcc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR2IvsEcc)
            dcCalcMat16 = New DataColumn("CalcMat16", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCalcMat16)
            dcR2MatAff = New DataColumn("R2MatAff", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR2MatAff)
            dcR2ScadSucc = New DataColumn("R2ScadSucc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR2ScadSucc)
            dcR2ContrCompNoF24 = New DataColumn("R2ContrCompNoF24", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR2ContrCompNoF24)
            dcR2ConMinDeb = New DataColumn("R2ConMinDeb", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR2ConMinDeb)
            dcR2ConMinCre = New DataColumn("R2ConMinCre", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR2ConMinCre)
            dcR2EccVers = New DataColumn("R2EccVers", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR2EccVers)
            dcR2Cre98 = New DataColumn("R2Cre98", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR2Cre98)
            dcR2CredRimbo = New DataColumn("R2CredRimbo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR2CredRimbo)
            dcR2CredCompe = New DataColumn("R2CredCompe", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR2CredCompe)
            dcR2EccResRimborso = New DataColumn("R2EccResRimborso", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR2EccResRimborso)
            dcR2CredF24 = New DataColumn("R2CredF24", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR2CredF24)
            ' Eight c1/c2 pairs, R1 to R8, all Int64, each with the C column before the T
            ' column. R3 and R7 also have DetPre and CredComp pairs further down with the same
            ' C/T split.
            dcR1c1DetC = New DataColumn("R1c1DetC", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' The DetC and DetT names follow one pattern, so code may build them as "R" & n &
            ' "c1DetC" for n from 1 to 8. Columns(name) returns Nothing for a name that does not
            ' exist, such as n = 9, while indexing a DataRow with that name throws
            ' ArgumentException.
            Columns.Add(dcR1c1DetC)
            dcR1c2DetT = New DataColumn("R1c2DetT", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR1c2DetT)
            dcR2c1DetC = New DataColumn("R2c1DetC", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR2c1DetC)
            dcR2c2DetT = New DataColumn("R2c2DetT", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR2c2DetT)
            dcR3c1DetC = New DataColumn("R3c1DetC", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR3c1DetC)
            dcR3c2DetT = New DataColumn("R3c2DetT", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR3c2DetT)
            dcR4c1DetC = New DataColumn("R4c1DetC", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR4c1DetC)
            dcR4c2DetT = New DataColumn("R4c2DetT", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR4c2DetT)
            dcR5c1DetC = New DataColumn("R5c1DetC", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR5c1DetC)
            dcR5c2DetT = New DataColumn("R5c2DetT", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR5c2DetT)
            dcR6c1DetC = New DataColumn("R6c1DetC", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR6c1DetC)
            dcR6c2DetT = New DataColumn("R6c2DetT", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR6c2DetT)
            dcR7c1DetC = New DataColumn("R7c1DetC", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR7c1DetC)
            dcR7c2DetT = New DataColumn("R7c2DetT", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR7c2DetT)
            dcR8c1DetC = New DataColumn("R8c1DetC", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR8c1DetC)
            dcR8c2DetT = New DataColumn("R8c2DetT", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' R8c2DetT is the last of the sixteen DetC/DetT columns. The R3 and R7 DetPre and
            ' CredComp pairs come much later, so their ordinals do not continue from here.
            Columns.Add(dcR8c2DetT)
            dcX6_EccVersIC = New DataColumn("X6_EccVersIC", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' X6_EccVersIC, TotaleEccedenza and the R4Tot columns are plain Int64 cells, none of
            ' them computed from the DetC or DetT columns. A value kept here does not change when
            ' those columns change unless code writes it again.
            Columns.Add(dcX6_EccVersIC)
            dcTotaleEccedenza = New DataColumn("TotaleEccedenza", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTotaleEccedenza)
            dcR4TotCred = New DataColumn("R4TotCred", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR4TotCred)
            dcR4EccVers = New DataColumn("R4EccVers", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR4EccVers)
            dcR4TotCredRimbo = New DataColumn("R4TotCredRimbo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR4TotCredRimbo)
            dcR4TotCredCompe = New DataColumn("R4TotCredCompe", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR4TotCredCompe)
            ' UtiCredI is Int16. UtiCredII and UtiCredIII further down use the same type.
            dcUtiCredI = New DataColumn("UtiCredI", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcUtiCredI)
            ' V_CodSog holds at most two characters.
            dcV_CodSog = New DataColumn("V_CodSog", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcV_CodSog.MaxLength = 2
            ' V_CodSog takes up to two characters. A one-character value such as "5" is stored as
            ' is and is a different string from "05" in filters and sorting.
            Columns.Add(dcV_CodSog)
            dcV_Dal = New DataColumn("V_Dal", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcV_Dal.MaxLength = 2
            ' V_Dal and V_Al are two-character text like R2PerDal, so the same width rule applies
            ' when they are compared or sorted.
            Columns.Add(dcV_Dal)
            dcV_Al = New DataColumn("V_Al", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcV_Al.MaxLength = 2
            Columns.Add(dcV_Al)
            dcV_Rata1 = New DataColumn("V_Rata1", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' V_Rata1 and V_Rata2 are Decimal and keep fractions, unlike the Int64 amounts above.
            ' Moving a value from here into an Int64 column rounds it, for example 12.5 becomes
            ' 12.
            Columns.Add(dcV_Rata1)
            dcV_Rata2 = New DataColumn("V_Rata2", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcV_Rata2)
            dcCalcolo_Rata = New DataColumn("Calcolo_Rata", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' Calcolo_Rata, CalcTot and CalcNumColl, like the other Calc columns in this table,
            ' are Int16 cells with no default. A new row leaves them DBNull until code sets them.
            Columns.Add(dcCalcolo_Rata)
            dcCalcTot = New DataColumn("CalcTot", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCalcTot)
            dcCalcNumColl = New DataColumn("CalcNumColl", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCalcNumColl)
            dcNumColl = New DataColumn("NumColl", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumColl)
            dcNumCollInf = New DataColumn("NumCollInf", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumCollInf)
            dcIvsMin = New DataColumn("IvsMin", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' IvsMin, Maternita and QuotaAsso are Decimal, while R2IvsMin above is Int64. A value
            ' copied from IvsMin into R2IvsMin loses its fraction through rounding, and copying it
            ' back returns only the whole number that was stored.
            Columns.Add(dcIvsMin)
            dcMaternita = New DataColumn("Maternita", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcMaternita)
            dcQuotaAsso = New DataColumn("QuotaAsso", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQuotaAsso)
            dcTotContrTit = New DataColumn("TotContrTit", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' TotContrTit, TotContrColl and TotContrMin are stored values with no expression, so
            ' nothing here keeps them in step with other columns. Code that changes a related
            ' column must write these again itself.
            Columns.Add(dcTotContrTit)
            dcTotContrColl = New DataColumn("TotContrColl", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTotContrColl)
            dcTotContrMin = New DataColumn("TotContrMin", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTotContrMin)
            dcTrasF24 = New DataColumn("TrasF24", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTrasF24)
            ' Versata_RataI is Int16 and sits between the Decimal amounts, so Importo_RataI to
            ' Importo_RataIV do not occupy consecutive ordinals.
            dcImporto_RataI = New DataColumn("Importo_RataI", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcImporto_RataI)
            dcVersata_RataI = New DataColumn("Versata_RataI", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' Versata_RataI holds a whole number within the Int16 range, while the Importo columns
            ' on either side of it are Decimal. Code looping over this stretch by ordinal meets a
            ' type change at this column.
            Columns.Add(dcVersata_RataI)
            dcImporto_RataII = New DataColumn("Importo_RataII", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcImporto_RataII)
            dcImporto_RataIII = New DataColumn("Importo_RataIII", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcImporto_RataIII)
            dcImporto_RataIV = New DataColumn("Importo_RataIV", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcImporto_RataIV)
            dcImpMinim_RataIV = New DataColumn("ImpMinim_RataIV", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcImpMinim_RataIV)
            ' CodSedeINPS and SedeINPS have the same limits as R1CodSede (4) and R1SedeINPS
            ' (20), so a value copied between them always fits. CodSedeINPSIII and SedeINPSIII
            ' repeat these lengths.
            dcCodSedeINPS = New DataColumn("CodSedeINPS", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodSedeINPS.MaxLength = 4
            Columns.Add(dcCodSedeINPS)
            dcSedeINPS = New DataColumn("SedeINPS", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSedeINPS.MaxLength = 20
            Columns.Add(dcSedeINPS)
            ' The R5 block runs from R5CodiceReddito through R5RedMisto: five
            ' CodiceReddito/Reddito pairs and twelve further columns, 22 in all. R5B and R5C
            ' repeat it with the same suffixes, types and lengths. Code that builds names from
            ' the R5, R5B or R5C prefix depends on the three blocks staying parallel.
            dcR5CodiceReddito = New DataColumn("R5CodiceReddito", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' Within each CodiceReddito/Reddito pair, the first column is Int16 and the second
            ' Int64. A code value above 32767 is rejected while the paired amount can go far
            ' higher, so loops over the pairs have to read them as two different types.
            Columns.Add(dcR5CodiceReddito)
            dcR5Reddito = New DataColumn("R5Reddito", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR5Reddito)
            ' Pairs two to five end in _2 to _5, but the first pair has no _1 suffix. A loop that
            ' builds "R5Reddito_" & i has to handle i = 1 separately as plain "R5Reddito".
            dcR5CodiceReddito_2 = New DataColumn("R5CodiceReddito_2", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR5CodiceReddito_2)
            dcR5Reddito_2 = New DataColumn("R5Reddito_2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR5Reddito_2)
            dcR5CodiceReddito_3 = New DataColumn("R5CodiceReddito_3", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR5CodiceReddito_3)
            dcR5Reddito_3 = New DataColumn("R5Reddito_3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR5Reddito_3)
            dcR5CodiceReddito_4 = New DataColumn("R5CodiceReddito_4", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR5CodiceReddito_4)
            dcR5Reddito_4 = New DataColumn("R5Reddito_4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR5Reddito_4)
            dcR5CodiceReddito_5 = New DataColumn("R5CodiceReddito_5", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR5CodiceReddito_5)
            dcR5Reddito_5 = New DataColumn("R5Reddito_5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR5Reddito_5)
            dcR5Red = New DataColumn("R5Red", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR5Red)
            ' R5PerDal and R5PerAl are two-character text like R2PerDal, so the same width rule
            ' governs sorting and range filters on them.
            dcR5PerDal = New DataColumn("R5PerDal", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcR5PerDal.MaxLength = 2
            Columns.Add(dcR5PerDal)
            dcR5PerAl = New DataColumn("R5PerAl", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcR5PerAl.MaxLength = 2
            Columns.Add(dcR5PerAl)
            ' R5Codice is a single-character string even though it sits among Int16 and Int64
            ' columns. It compares as text, so "5" is not equal to the number 5 in a filter
            ' written as "R5Codice = 5".
            dcR5Codice = New DataColumn("R5Codice", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcR5Codice.MaxLength = 1
            Columns.Add(dcR5Codice)
            dcR5Dov = New DataColumn("R5Dov", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR5Dov)
            dcR5Vers = New DataColumn("R5Vers", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR5Vers)
            dcR5CodiceContrSosp = New DataColumn("R5CodiceContrSosp", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' R5CodiceContrSosp and R5ContrSosp repeat the Int16 code / Int64 amount pairing of
            ' the CodiceReddito pairs, with the same range difference between the two.
            Columns.Add(dcR5CodiceContrSosp)
            dcR5ContrSosp = New DataColumn("R5ContrSosp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR5ContrSosp)
            ' R5BaseImp, like R5Codice, is a one-character string, unlike its Int64 neighbours
            ' in the block.
            dcR5BaseImp = New DataColumn("R5BaseImp", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcR5BaseImp.MaxLength = 1
            Columns.Add(dcR5BaseImp)
            dcR5RedCPB = New DataColumn("R5RedCPB", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR5RedCPB)
            dcR5RedEffettivo = New DataColumn("R5RedEffettivo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR5RedEffettivo)
            dcR5RedMisto = New DataColumn("R5RedMisto", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR5RedMisto)
            ' Mirrors the R5 block column for column, from R5BCodiceReddito through
            ' R5BRedMisto.
            dcR5BCodiceReddito = New DataColumn("R5BCodiceReddito", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' The R5B names are the R5 names with B inserted after R5, so "R5" & "B" & suffix
            ' yields each one. As in R5, the first CodiceReddito/Reddito pair has no _1 suffix.
            Columns.Add(dcR5BCodiceReddito)
            dcR5BReddito = New DataColumn("R5BReddito", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR5BReddito)
            dcR5BCodiceReddito_2 = New DataColumn("R5BCodiceReddito_2", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR5BCodiceReddito_2)
            dcR5BReddito_2 = New DataColumn("R5BReddito_2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR5BReddito_2)
            dcR5BCodiceReddito_3 = New DataColumn("R5BCodiceReddito_3", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR5BCodiceReddito_3)
            dcR5BReddito_3 = New DataColumn("R5BReddito_3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR5BReddito_3)
            dcR5BCodiceReddito_4 = New DataColumn("R5BCodiceReddito_4", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR5BCodiceReddito_4)
            dcR5BReddito_4 = New DataColumn("R5BReddito_4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR5BReddito_4)
            dcR5BCodiceReddito_5 = New DataColumn("R5BCodiceReddito_5", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR5BCodiceReddito_5)
            dcR5BReddito_5 = New DataColumn("R5BReddito_5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR5BReddito_5)
            dcR5BRed = New DataColumn("R5BRed", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR5BRed)
            dcR5BPerDal = New DataColumn("R5BPerDal", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcR5BPerDal.MaxLength = 2
            Columns.Add(dcR5BPerDal)
            dcR5BPerAl = New DataColumn("R5BPerAl", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcR5BPerAl.MaxLength = 2
            Columns.Add(dcR5BPerAl)
            dcR5BCodice = New DataColumn("R5BCodice", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcR5BCodice.MaxLength = 1
            Columns.Add(dcR5BCodice)
            dcR5BDov = New DataColumn("R5BDov", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR5BDov)
            dcR5BVers = New DataColumn("R5BVers", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR5BVers)
            dcR5BCodiceContrSosp = New DataColumn("R5BCodiceContrSosp", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR5BCodiceContrSosp)
            dcR5BContrSosp = New DataColumn("R5BContrSosp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR5BContrSosp)
            dcR5BBaseImp = New DataColumn("R5BBaseImp", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcR5BBaseImp.MaxLength = 1
            Columns.Add(dcR5BBaseImp)
            dcR5BRedCPB = New DataColumn("R5BRedCPB", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR5BRedCPB)
            dcR5BRedEffettivo = New DataColumn("R5BRedEffettivo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR5BRedEffettivo)
            dcR5BRedMisto = New DataColumn("R5BRedMisto", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR5BRedMisto)
            ' Mirrors the R5 block column for column, from R5CCodiceReddito through
            ' R5CRedMisto.
            dcR5CCodiceReddito = New DataColumn("R5CCodiceReddito", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' For R5C the inserted letter is C, which gives names such as R5CCodice and
            ' R5CCodiceReddito. These are separate columns from R5Codice and R5CodiceReddito even
            ' though the letters run together.
            Columns.Add(dcR5CCodiceReddito)
            dcR5CReddito = New DataColumn("R5CReddito", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR5CReddito)
            dcR5CCodiceReddito_2 = New DataColumn("R5CCodiceReddito_2", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR5CCodiceReddito_2)
            dcR5CReddito_2 = New DataColumn("R5CReddito_2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR5CReddito_2)
            dcR5CCodiceReddito_3 = New DataColumn("R5CCodiceReddito_3", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR5CCodiceReddito_3)
            dcR5CReddito_3 = New DataColumn("R5CReddito_3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR5CReddito_3)
            dcR5CCodiceReddito_4 = New DataColumn("R5CCodiceReddito_4", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR5CCodiceReddito_4)
            dcR5CReddito_4 = New DataColumn("R5CReddito_4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR5CReddito_4)
            dcR5CCodiceReddito_5 = New DataColumn("R5CCodiceReddito_5", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR5CCodiceReddito_5)
            dcR5CReddito_5 = New DataColumn("R5CReddito_5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR5CReddito_5)
            dcR5CRed = New DataColumn("R5CRed", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR5CRed)
            dcR5CPerDal = New DataColumn("R5CPerDal", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcR5CPerDal.MaxLength = 2
            Columns.Add(dcR5CPerDal)
            dcR5CPerAl = New DataColumn("R5CPerAl", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcR5CPerAl.MaxLength = 2
            Columns.Add(dcR5CPerAl)
            dcR5CCodice = New DataColumn("R5CCodice", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcR5CCodice.MaxLength = 1
            Columns.Add(dcR5CCodice)
            dcR5CDov = New DataColumn("R5CDov", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR5CDov)
            dcR5CVers = New DataColumn("R5CVers", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR5CVers)
            dcR5CCodiceContrSosp = New DataColumn("R5CCodiceContrSosp", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR5CCodiceContrSosp)
            dcR5CContrSosp = New DataColumn("R5CContrSosp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR5CContrSosp)
            dcR5CBaseImp = New DataColumn("R5CBaseImp", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcR5CBaseImp.MaxLength = 1
            Columns.Add(dcR5CBaseImp)
            dcR5CRedCPB = New DataColumn("R5CRedCPB", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR5CRedCPB)
            dcR5CRedEffettivo = New DataColumn("R5CRedEffettivo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR5CRedEffettivo)
            dcR5CRedMisto = New DataColumn("R5CRedMisto", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR5CRedMisto)
            dcR6c1 = New DataColumn("R6c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' R6c1 and R6c2 are separate from R6c1DetC and R6c2DetT further up. The names share a
            ' prefix, but the columns hold independent values.
            Columns.Add(dcR6c1)
            dcR6c2 = New DataColumn("R6c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR6c2)
            dcR7PerDal = New DataColumn("R7PerDal", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcR7PerDal.MaxLength = 2
            Columns.Add(dcR7PerDal)
            dcR7PerAl = New DataColumn("R7PerAl", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcR7PerAl.MaxLength = 2
            Columns.Add(dcR7PerAl)
            dcR7 = New DataColumn("R7", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR7)
            dcR8c1 = New DataColumn("R8c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' R8c1 to R8c4 and the two R8CredPrec columns are Int64 and independent of R8c1DetC
            ' and R8c2DetT.
            Columns.Add(dcR8c1)
            dcR8c2 = New DataColumn("R8c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR8c2)
            dcR8c3 = New DataColumn("R8c3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR8c3)
            dcR8c4 = New DataColumn("R8c4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR8c4)
            dcR8CredPrec = New DataColumn("R8CredPrec", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR8CredPrec)
            dcR8CredPrecF24 = New DataColumn("R8CredPrecF24", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR8CredPrecF24)
            dcR9c1 = New DataColumn("R9c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR9c1)
            dcR9c2 = New DataColumn("R9c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR9c2)
            dcR9c3 = New DataColumn("R9c3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR9c3)
            dcR9c4 = New DataColumn("R9c4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR9c4)
            ' R9c5 and R9c6 are six-character strings and R9c7 is one character, in the middle
            ' of an otherwise Int64 R9 row. A loop over R9c1 to R9c9 that treats every value
            ' as a number fails on these three.
            dcR9c5 = New DataColumn("R9c5", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcR9c5.MaxLength = 6
            Columns.Add(dcR9c5)
            dcR9c6 = New DataColumn("R9c6", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcR9c6.MaxLength = 6
            Columns.Add(dcR9c6)
            dcR9c7 = New DataColumn("R9c7", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcR9c7.MaxLength = 1
            Columns.Add(dcR9c7)
            dcR9c8 = New DataColumn("R9c8", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR9c8)
            dcR9c9 = New DataColumn("R9c9", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR9c9)
            dcR10 = New DataColumn("R10", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR10)
            dcR11c1 = New DataColumn("R11c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' R11 has an R11CredPrecRimb column with no R8 counterpart. Code that treats R8 and
            ' R11 alike by building names finds no R8CredPrecRimb: Columns returns Nothing, and a
            ' DataRow lookup throws.
            Columns.Add(dcR11c1)
            dcR11c2 = New DataColumn("R11c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR11c2)
            dcR11c3 = New DataColumn("R11c3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR11c3)
            dcR11CredPrec = New DataColumn("R11CredPrec", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR11CredPrec)
            dcR11CredPrecF24 = New DataColumn("R11CredPrecF24", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR11CredPrecF24)
            dcR11CredPrecRimb = New DataColumn("R11CredPrecRimb", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR11CredPrecRimb)
            dcImpSog = New DataColumn("ImpSog", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' ImpSog is Int64, while TotAcc and the rate columns after it are Decimal. Moving a
            ' fractional value into ImpSog rounds it to a whole number.
            Columns.Add(dcImpSog)
            dcTotAcc = New DataColumn("TotAcc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTotAcc)
            dcIRata = New DataColumn("IRata", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcIRata)
            dcIRata_Ver = New DataColumn("IRata_Ver", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcIRata_Ver)
            dcAccDal = New DataColumn("AccDal", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAccDal.MaxLength = 2
            ' AccDal and AccAl are two-character text, so comparing or sorting them follows the
            ' same width rule as R2PerDal.
            Columns.Add(dcAccDal)
            dcAccAl = New DataColumn("AccAl", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAccAl.MaxLength = 2
            Columns.Add(dcAccAl)
            dcIIRata = New DataColumn("IIRata", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcIIRata)
            dcIIRata_Ver = New DataColumn("IIRata_Ver", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcIIRata_Ver)
            ' NumIns_RR_Art is Int64, unlike the Int16 counters NumProspetti, NumColl and
            ' NumCollInf.
            dcNumIns_RR_Art = New DataColumn("NumIns_RR_Art", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumIns_RR_Art)
            dcTotaleDovuto = New DataColumn("TotaleDovuto", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTotaleDovuto)
            ' The Coll columns repeat IvsMin, Maternita, QuotaAsso and TotaleDovuto as Decimal,
            ' each with Coll appended. A name built as base & "Coll" finds each one.
            dcIvsMinColl = New DataColumn("IvsMinColl", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcIvsMinColl)
            dcMaternitaColl = New DataColumn("MaternitaColl", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcMaternitaColl)
            dcQuotaAssoColl = New DataColumn("QuotaAssoColl", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQuotaAssoColl)
            dcTotaleDovutoColl = New DataColumn("TotaleDovutoColl", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTotaleDovutoColl)
            dcCalcSezRate = New DataColumn("CalcSezRate", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCalcSezRate)
            dcIRataTit = New DataColumn("IRataTit", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' Positions one to four are written as Roman numerals inside the names, so code
            ' building IRataTit to IVRataTit, or IRataColl to IVRataColl, needs the strings "I",
            ' "II", "III" and "IV" rather than the numbers 1 to 4.
            Columns.Add(dcIRataTit)
            dcIIRataTit = New DataColumn("IIRataTit", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcIIRataTit)
            dcIIIRataTit = New DataColumn("IIIRataTit", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcIIIRataTit)
            dcIVRataTit = New DataColumn("IVRataTit", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcIVRataTit)
            dcTotaleContributo = New DataColumn("TotaleContributo", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTotaleContributo)
            dcIRataColl = New DataColumn("IRataColl", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcIRataColl)
            dcIIRataColl = New DataColumn("IIRataColl", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcIIRataColl)
            dcIIIRataColl = New DataColumn("IIIRataColl", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcIIIRataColl)
            dcIVRataColl = New DataColumn("IVRataColl", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcIVRataColl)
            dcTotContrTitDiCui = New DataColumn("TotContrTitDiCui", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTotContrTitDiCui)
            dcTotaleContrDiCui = New DataColumn("TotaleContrDiCui", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTotaleContrDiCui)
            dcIVRataTitReddMin = New DataColumn("IVRataTitReddMin", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcIVRataTitReddMin)
            dcIVRataCollReddMin = New DataColumn("IVRataCollReddMin", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcIVRataCollReddMin)
            dcCalF24Min = New DataColumn("CalF24Min", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' CalF24Min and CalF24Ecc are Int16 cells, while the CreF24 amounts that follow each
            ' of them are Int64. A value moved between the two kinds has to fit the narrower Int16
            ' range.
            Columns.Add(dcCalF24Min)
            ' CreF24MinPre/CreF24MinCor and CreF24EccPre/CreF24EccCor are Int64 amounts, each
            ' pair preceded by an Int16 CalF24 column. The Pre amounts gain Ut counterparts
            ' further down.
            dcCreF24MinPre = New DataColumn("CreF24MinPre", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCreF24MinPre)
            dcCreF24MinCor = New DataColumn("CreF24MinCor", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCreF24MinCor)
            dcCalF24Ecc = New DataColumn("CalF24Ecc", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCalF24Ecc)
            dcCreF24EccPre = New DataColumn("CreF24EccPre", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCreF24EccPre)
            dcCreF24EccCor = New DataColumn("CreF24EccCor", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCreF24EccCor)
            ' These DetPre pairs exist only for R3 and R7, not for the other rows of the
            ' DetC/DetT series.
            dcR3c1DetPreC = New DataColumn("R3c1DetPreC", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR3c1DetPreC)
            dcR3c2DetPreT = New DataColumn("R3c2DetPreT", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR3c2DetPreT)
            dcR7c1DetPreC = New DataColumn("R7c1DetPreC", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR7c1DetPreC)
            dcR7c2DetPreT = New DataColumn("R7c2DetPreT", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR7c2DetPreT)
            dcSoggIscritto = New DataColumn("SoggIscritto", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' SoggIscritto and SoggIscrittoSezII are Int16 with UtiCredII between them, so the two
            ' are not at neighbouring ordinals.
            Columns.Add(dcSoggIscritto)
            dcUtiCredII = New DataColumn("UtiCredII", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcUtiCredII)
            dcSoggIscrittoSezII = New DataColumn("SoggIscrittoSezII", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcSoggIscrittoSezII)
            dcCalcR2CredAnte = New DataColumn("CalcR2CredAnte", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' CalcR2CredAnte and CalcR2CredCompF24 are Int16 cells with no link to the Int64 R2
            ' credit columns. Setting one does not change the other.
            Columns.Add(dcCalcR2CredAnte)
            dcCalcR2CredCompF24 = New DataColumn("CalcR2CredCompF24", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCalcR2CredCompF24)
            ' CredComp pairs, again only for R3 and R7, keeping the c1 C then c2 T order.
            dcR3CredCompc1C = New DataColumn("R3CredCompc1C", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR3CredCompc1C)
            dcR3CredCompc2T = New DataColumn("R3CredCompc2T", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR3CredCompc2T)
            dcR7CredCompc1C = New DataColumn("R7CredCompc1C", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR7CredCompc1C)
            dcR7CredCompc2T = New DataColumn("R7CredCompc2T", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR7CredCompc2T)
            dcInsMan = New DataColumn("InsMan", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' InsMan is Int16, the same type as InsManIII further down, so values copy between
            ' them without conversion.
            Columns.Add(dcInsMan)
            ' TitoNonAtti_RM has the same one-character limit as TitoNonAtti.
            dcTitoNonAtti_RM = New DataColumn("TitoNonAtti_RM", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcTitoNonAtti_RM.MaxLength = 1
            Columns.Add(dcTitoNonAtti_RM)
            dcCreF24MinPreUt = New DataColumn("CreF24MinPreUt", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' CreF24MinPreUt and CreF24EccPreUt are Int64 like CreF24MinPre and CreF24EccPre, so a
            ' value moves between each pair without range loss.
            Columns.Add(dcCreF24MinPreUt)
            dcCreF24EccPreUt = New DataColumn("CreF24EccPreUt", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCreF24EccPreUt)
            dcCalcPerR2 = New DataColumn("CalcPerR2", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCalcPerR2)
            dcCalcTotContrColl = New DataColumn("CalcTotContrColl", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCalcTotContrColl)
            dcCalcTotContrib = New DataColumn("CalcTotContrib", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCalcTotContrib)
            dcImporto_TRataI = New DataColumn("Importo_TRataI", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' The eight Importo_TRata and Importo_CRata columns are Decimal and added back to
            ' back. Unlike Importo_RataI to IV, they occupy consecutive ordinals.
            Columns.Add(dcImporto_TRataI)
            dcImporto_TRataII = New DataColumn("Importo_TRataII", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcImporto_TRataII)
            dcImporto_TRataIII = New DataColumn("Importo_TRataIII", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcImporto_TRataIII)
            dcImporto_TRataIV = New DataColumn("Importo_TRataIV", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcImporto_TRataIV)
            dcImporto_CRataI = New DataColumn("Importo_CRataI", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcImporto_CRataI)
            dcImporto_CRataII = New DataColumn("Importo_CRataII", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcImporto_CRataII)
            dcImporto_CRataIII = New DataColumn("Importo_CRataIII", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcImporto_CRataIII)
            dcImporto_CRataIV = New DataColumn("Importo_CRataIV", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcImporto_CRataIV)
            ' R9c1Rip is Int16 while R9c1 is Int64, so the two cannot be assigned back and
            ' forth beyond the Int16 range.
            dcR9c1Rip = New DataColumn("R9c1Rip", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR9c1Rip)
            dcUtiCredIII = New DataColumn("UtiCredIII", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcUtiCredIII)
            dcCodSedeINPSIII = New DataColumn("CodSedeINPSIII", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodSedeINPSIII.MaxLength = 4
            Columns.Add(dcCodSedeINPSIII)
            dcSedeINPSIII = New DataColumn("SedeINPSIII", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSedeINPSIII.MaxLength = 20
            Columns.Add(dcSedeINPSIII)
            ' The III set repeats the Int64/Decimal types of ImpSog, TotAcc and the rate
            ' columns, so values copied between the two sets keep their type.
            dcCalcImpSogIII = New DataColumn("CalcImpSogIII", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' CalcImpSogIII is Int16 like the other Calc columns, while ImpSogIII right after it
            ' is Int64.
            Columns.Add(dcCalcImpSogIII)
            dcImpSogIII = New DataColumn("ImpSogIII", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcImpSogIII)
            dcTotAccIII = New DataColumn("TotAccIII", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTotAccIII)
            dcIRataIII = New DataColumn("IRataIII", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcIRataIII)
            dcIRata_VerIII = New DataColumn("IRata_VerIII", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcIRata_VerIII)
            dcIIRataIII = New DataColumn("IIRataIII", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcIIRataIII)
            dcIIRata_VerIII = New DataColumn("IIRata_VerIII", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcIIRata_VerIII)
            dcR9ReddSoggContr = New DataColumn("R9ReddSoggContr", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' R9ReddSoggContr is Int64, the same type as R9c1 to R9c4, and is added well after the
            ' R9 row.
            Columns.Add(dcR9ReddSoggContr)
            dcInsManIII = New DataColumn("InsManIII", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcInsManIII)
            ' NumIns_RR9 is Int64 like NumIns_RR_Art.
            dcNumIns_RR9 = New DataColumn("NumIns_RR9", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumIns_RR9)
            ' R9c8Flag is a separate Int16 column, not a part of the Int64 R9c8.
            dcR9c8Flag = New DataColumn("R9c8Flag", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR9c8Flag)
            dcR12c1 = New DataColumn("R12c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' R12c1 to R12c8 are all Int64, with no text column among them as there is in R9. A
            ' loop over c1 to c8 can read each R12 cell as Int64.
            Columns.Add(dcR12c1)
            dcR12c2 = New DataColumn("R12c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR12c2)
            dcR12c3 = New DataColumn("R12c3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR12c3)
            dcR12c4 = New DataColumn("R12c4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR12c4)
            dcR12c5 = New DataColumn("R12c5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR12c5)
            dcR12c6 = New DataColumn("R12c6", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR12c6)
            dcR12c7 = New DataColumn("R12c7", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR12c7)
            dcR12c8 = New DataColumn("R12c8", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' R12c8 is the last data column before the Sys columns. A new data column added after
            ' it, but before Sys_NumArc, keeps every ordinal above it unchanged except those of
            ' the three Sys columns.
            Columns.Add(dcR12c8)
            ' Sys_NumArc has no PK marker, yet it is the fourth column of the primary key.
            ' Once the constraint is added it is non-null, and a value longer than three
            ' characters is rejected.
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            ' Rows.Find needs Sys_NumArc as its fourth value. An array of three values throws
            ' ArgumentException, because the key has four columns.
            Columns.Add(dcSys_NumArc)
            ' The seed of 1 and step of 1 number the rows created in this instance 1, 2, 3 and
            ' so on. The counter belongs to this DataTable instance, so two separately filled
            ' instances can hand out the same numbers. Sys_Identity is not part of the unique
            ' key, so rows stay distinct through the four key columns, not through this value.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' AllowDBNull False is satisfied without caller action, because AutoIncrement
            ' supplies a value for each new row.
            dcSys_Identity.AllowDBNull = False
            ' A caller may still assign Sys_Identity explicitly. No constraint covers this column,
            ' so a repeated value is accepted without error.
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            ' AutoIncrementStep cannot be 0, and ADO.NET rejects a zero step with an exception. A
            ' negative step would count down from the seed instead of up.
            dcSys_Identity.AutoIncrementStep = 1
            ' Sys_NumArc, Sys_Identity and Sys_NumDic are added last, so they take the three
            ' highest ordinals.
            Columns.Add(dcSys_Identity)
            ' Sys_NumDic has AllowDBNull False but no default and no auto-increment. It must
            ' be set on every new row before the row is added to the table, otherwise Rows.Add
            ' throws NoNullAllowedException.
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' AllowDBNull is set while the column has no rows to check. Setting it to False later
            ' on a filled table throws DataException if any row already holds DBNull in
            ' Sys_NumDic.
            dcSys_NumDic.AllowDBNull = False
            ' Sys_NumDic is not among the constraint's columns, so the same value may appear on
            ' any number of rows.
            Columns.Add(dcSys_NumDic)
            ' Adding this constraint with isPrimaryKey True makes ChiavePadre, ChiaveCustom,
            ' ChiaveMov and Sys_NumArc the table's PrimaryKey, in that order. Rows.Find
            ' therefore takes its key values in that same sequence. It also sets AllowDBNull
            ' to False on all four, so a row with any of them null is rejected with
            ' NoNullAllowedException when it reaches the table.
            Constraints.Add(New UniqueConstraint("Uqc740_151", New DataColumn() {dcChiavePadre, dcChiaveCustom, dcChiaveMov, dcSys_NumArc}, True))
        End Sub
    End Class
End Class
