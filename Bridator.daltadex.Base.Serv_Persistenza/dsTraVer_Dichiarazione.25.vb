Imports System
Imports System.Data
Imports System.Data.SqlTypes
Imports System.Xml.Serialization
Imports System.Collections
Imports System.Runtime.CompilerServices

Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class dsTraVer_Dichiarazione
    Inherits DataSetBase

    Partial Public Class _F24_014DataTable
        Inherits DataTableBase
        Implements IEnumerable

        ''' <summary>
        ''' Builds the table's full schema in one pass: every column in a fixed order, then the
        ''' unique constraint. It must run only once per table instance. A second run would add a
        ''' column named FLAG again, and DataColumnCollection.Add throws DuplicateNameException for
        ''' a name already present. Each dc field refers to a column only after this has run.
        ''' </summary>
        Private Sub InitClass()

            ' Columns take ordinals in the order they are added, FLAG at 0 and Notifica last.
            ' Inserting, removing or moving a column here shifts the ordinal of every later
            ' column, so code that reads by index has to change with it. Appending after Notifica
            ' leaves existing ordinals as they are. The Nothing argument means no Expression, so
            ' every column holds stored values. MappingType.Element makes WriteXml write each
            ' column as a child element of the row.
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' MaxLength applies to string columns only. Assigning a longer value raises
            ' ArgumentException instead of truncating, so here a two-character string fails.
            ' Columns of other types keep the default of -1, meaning no length limit.
            dcFLAG.MaxLength = 1
            ' Ordinals given in the comments below count FLAG as 0, so row(0) reads this column. A
            ' new row holds DBNull in every string column. MaxLength is checked only when a string
            ' is stored, so DBNull and an empty string both pass here while a two-character value
            ' is refused.
            MyBase.Columns.Add(dcFLAG)

            ' DatVar allows 6 characters while DatVer and DatVarArch allow 8, so a value that fits
            ' those two can be rejected here.
            dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' DatVar sits at ordinal 1 and accepts strings of 0 to 6 characters. A value taken
            ' from DatVer or DatVarArch has to be checked by the caller first, because a seven- or
            ' eight-character string raises ArgumentException here.
            dcDatVar.MaxLength = 6
            ' Columns.Add binds the column object to this table. Adding the same DataColumn object
            ' to a second table throws ArgumentException, so each table instance builds its own
            ' set of columns in this method.
            MyBase.Columns.Add(dcDatVar)

            ' OldOraVar allows 4 characters and OraVar 6, so an OraVar value longer than 4 cannot
            ' be copied here.
            dcOldOraVar = New DataColumn("OldOraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' OldOraVar sits at ordinal 2, while OraVar is added much later at ordinal 210. Code
            ' that copies one into the other by position has to use both numbers, since the two
            ' are not adjacent.
            dcOldOraVar.MaxLength = 4
            MyBase.Columns.Add(dcOldOraVar)

            ' FlagEdit, at ordinal 3, is one of many single-character string columns here. Any one
            ' character fits, letter or digit, and the column itself does not limit which
            ' characters are allowed.
            dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(dcFlagEdit)

            ' ChiavePadre is the first column of the unique constraint and the first value
            ' Rows.Find expects. Unless CaseSensitive is set True on the table or its data set,
            ' string values in the constraint are compared without regard to case. Values that
            ' differ only in letter case then collide.
            dcChiavePadre = New DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' ChiavePadre sits at ordinal 4 and holds up to 4 characters. The unique constraint
            ' added at the end of this method makes it part of the primary key, and for a
            ' multi-column key ADO.NET sets AllowDBNull to False on each key column. Every row
            ' therefore needs a ChiavePadre value before Rows.Add, even though nothing in this
            ' block sets AllowDBNull.
            dcChiavePadre.MaxLength = 4
            ' The "PK" entry is metadata in ExtendedProperties only. DataTable does not read it,
            ' so it neither sets PrimaryKey nor enforces uniqueness. Thirteen columns carry it.
            ' The unique constraint at the end takes only ChiavePadre and Sys_Storico from that
            ' set, and adds Sys_NumArc and Sys_Identity, which carry no marker. Two rows that
            ' agree on all thirteen marked values are still accepted when their Sys_Identity
            ' differs. Adding the same key twice to one column's ExtendedProperties throws.
            dcChiavePadre.ExtendedProperties.Add("PK", True)
            ' Merge and LoadDataRow match incoming rows to existing ones through the primary key.
            ' ChiavePadre takes part in that matching, while DataRif, NumVer and the other marked
            ' columns outside the constraint do not, despite their marker.
            MyBase.Columns.Add(dcChiavePadre)

            ' DataRif sits at ordinal 5. It carries the marker but is outside the enforced key, so
            ' two rows that share the same DataRif and differ in Sys_Identity are both accepted
            ' without error.
            dcDataRif = New DataColumn("DataRif", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDataRif.MaxLength = 6
            dcDataRif.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcDataRif)

            ' NumVer is a string key, not a number. "1" and "01" are different values, and sorting
            ' by this column is a text sort that puts "10" before "9".
            dcNumVer = New DataColumn("NumVer", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' NumVer sits at ordinal 6 and accepts 0 to 2 characters. "99" fits, while "100"
            ' raises ArgumentException.
            dcNumVer.MaxLength = 2
            dcNumVer.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcNumVer)

            ' InsMan at ordinal 7 and Stampato at ordinal 8 are single-character strings like FLAG
            ' and FlagEdit. Each takes one character or stays DBNull.
            dcInsMan = New DataColumn("InsMan", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcInsMan.MaxLength = 1
            MyBase.Columns.Add(dcInsMan)

            dcStampato = New DataColumn("Stampato", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcStampato.MaxLength = 1
            MyBase.Columns.Add(dcStampato)

            ' ModVer is Int16, range -32,768 to 32,767. A larger value such as 40,000 raises an
            ' error on assignment instead of wrapping.
            dcModVer = New DataColumn("ModVer", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' ModVer sits at ordinal 9 and starts as DBNull, like every value-type column in this
            ' table. Reading it with CShort before checking IsNull throws InvalidCastException,
            ' because DBNull does not convert to a number.
            MyBase.Columns.Add(dcModVer)

            ' CodAbi and CodCab carry the key marker with 5 characters each. AbiRif, CabRif and
            ' CodCabAdd further down have the same size but no marker.
            dcCodAbi = New DataColumn("CodAbi", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' CodAbi at ordinal 10 and CodCab at ordinal 11 hold up to 5 characters each, so a
            ' six-character code raises ArgumentException in either. As strings they keep leading
            ' zeros, so "01234" and "1234" are different values.
            dcCodAbi.MaxLength = 5
            dcCodAbi.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcCodAbi)

            ' CodCab follows CodAbi directly at ordinal 11. Like every marked column outside the
            ' enforced constraint, it neither rejects duplicates nor refuses DBNull.
            dcCodCab = New DataColumn("CodCab", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodCab.MaxLength = 5
            dcCodCab.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcCodCab)

            ' AnnImpNoSol sits at ordinal 12 and is the last single column before the first
            ' repeated group. TribERA1 follows at ordinal 13.
            dcAnnImpNoSol = New DataColumn("AnnImpNoSol", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAnnImpNoSol.MaxLength = 1
            MyBase.Columns.Add(dcAnnImpNoSol)

            ' Six slots follow, numbered 1 to 6, each with five columns in the same order and
            ' sizes: TribERA 4, RatERA 4, PerERA 6, then DebERA and CreERA as Decimal. That makes
            ' 30 columns up to CreERA6. A new slot would keep the same pattern so all slots stay
            ' alike in the schema.
            dcTribERA1 = New DataColumn("TribERA1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' ERA slot n starts at ordinal 13 + 5 × (n − 1), so TribERA1 is 13, TribERA2 is 18 and
            ' TribERA6 is 38. By name, a slot's column can be built as "TribERA" & n, because
            ' these suffixes have a single digit.
            dcTribERA1.MaxLength = 4
            MyBase.Columns.Add(dcTribERA1)

            ' RatERA1 sits at ordinal 14 and has the same 4-character limit as TribERA1, so a
            ' value moves between the two without hitting MaxLength.
            dcRatERA1 = New DataColumn("RatERA1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcRatERA1.MaxLength = 4
            MyBase.Columns.Add(dcRatERA1)

            ' PerERA1 sits at ordinal 15, two past the start of its slot, and that offset of two
            ' holds in every ERA slot. A value of 0 to 6 characters is accepted.
            dcPerERA1 = New DataColumn("PerERA1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcPerERA1.MaxLength = 6
            MyBase.Columns.Add(dcPerERA1)

            ' Decimal columns have no length or scale limit in the table, start as DBNull and
            ' accept negative values. Nothing here stops a debit and a credit in the same slot
            ' from both being set.
            dcDebERA1 = New DataColumn("DebERA1", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' DebERA1 sits at ordinal 16 and CreERA1 at 17. Reading either with CDec while it
            ' holds DBNull throws InvalidCastException, so callers check IsNull first.
            MyBase.Columns.Add(dcDebERA1)

            ' Both amounts start as DBNull, so an unused slot and a slot holding 0 are different
            ' states. IsNull returns True for the first and False for the second, and code that
            ' treats them alike has to do so on purpose.
            dcCreERA1 = New DataColumn("CreERA1", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCreERA1)

            ' Slot 2 repeats slot 1 exactly; slots 3 to 6 below do the same.
            dcTribERA2 = New DataColumn("TribERA2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' TribERA2 opens slot 2 at ordinal 18, exactly five past TribERA1, and keeps the same
            ' 4-character limit.
            dcTribERA2.MaxLength = 4
            MyBase.Columns.Add(dcTribERA2)

            dcRatERA2 = New DataColumn("RatERA2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcRatERA2.MaxLength = 4
            MyBase.Columns.Add(dcRatERA2)

            dcPerERA2 = New DataColumn("PerERA2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcPerERA2.MaxLength = 6
            MyBase.Columns.Add(dcPerERA2)

            ' DebERA2 and CreERA2 take ordinals 21 and 22, four and five past TribERA2, the same
            ' offsets as in slot 1.
            dcDebERA2 = New DataColumn("DebERA2", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcDebERA2)

            dcCreERA2 = New DataColumn("CreERA2", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCreERA2)

            ' Slot 3 runs from TribERA3 at ordinal 23 to CreERA3 at ordinal 27.
            dcTribERA3 = New DataColumn("TribERA3", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcTribERA3.MaxLength = 4
            MyBase.Columns.Add(dcTribERA3)

            dcRatERA3 = New DataColumn("RatERA3", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcRatERA3.MaxLength = 4
            MyBase.Columns.Add(dcRatERA3)

            dcPerERA3 = New DataColumn("PerERA3", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcPerERA3.MaxLength = 6
            MyBase.Columns.Add(dcPerERA3)

            dcDebERA3 = New DataColumn("DebERA3", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcDebERA3)

            dcCreERA3 = New DataColumn("CreERA3", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCreERA3)

            ' Slot 4 runs from TribERA4 at ordinal 28 to CreERA4 at ordinal 32.
            dcTribERA4 = New DataColumn("TribERA4", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcTribERA4.MaxLength = 4
            MyBase.Columns.Add(dcTribERA4)

            dcRatERA4 = New DataColumn("RatERA4", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcRatERA4.MaxLength = 4
            MyBase.Columns.Add(dcRatERA4)

            dcPerERA4 = New DataColumn("PerERA4", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcPerERA4.MaxLength = 6
            MyBase.Columns.Add(dcPerERA4)

            dcDebERA4 = New DataColumn("DebERA4", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcDebERA4)

            dcCreERA4 = New DataColumn("CreERA4", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCreERA4)

            ' Slot 5 runs from TribERA5 at ordinal 33 to CreERA5 at ordinal 37.
            dcTribERA5 = New DataColumn("TribERA5", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcTribERA5.MaxLength = 4
            MyBase.Columns.Add(dcTribERA5)

            dcRatERA5 = New DataColumn("RatERA5", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcRatERA5.MaxLength = 4
            MyBase.Columns.Add(dcRatERA5)

            dcPerERA5 = New DataColumn("PerERA5", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcPerERA5.MaxLength = 6
            MyBase.Columns.Add(dcPerERA5)

            dcDebERA5 = New DataColumn("DebERA5", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcDebERA5)

            dcCreERA5 = New DataColumn("CreERA5", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCreERA5)

            ' Slot 6 is the last ERA slot and covers ordinals 38 to 42, so TotaleA follows at 43.
            ' A loop over these slots stops at 6. Columns("TribERA7") returns Nothing because no
            ' such column is added.
            dcTribERA6 = New DataColumn("TribERA6", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcTribERA6.MaxLength = 4
            MyBase.Columns.Add(dcTribERA6)

            dcRatERA6 = New DataColumn("RatERA6", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcRatERA6.MaxLength = 4
            MyBase.Columns.Add(dcRatERA6)

            dcPerERA6 = New DataColumn("PerERA6", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcPerERA6.MaxLength = 6
            MyBase.Columns.Add(dcPerERA6)

            dcDebERA6 = New DataColumn("DebERA6", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcDebERA6)

            dcCreERA6 = New DataColumn("CreERA6", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCreERA6)

            ' TotaleA and TotaleB are plain stored columns with no Expression. The table does not
            ' derive them from the six ERA slots, so changing a slot amount leaves the total as it
            ' was until code sets it.
            dcTotaleA = New DataColumn("TotaleA", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' TotaleA sits at ordinal 43 and TotaleB at 44. If DebERA1 is 100 and DebERA2 is 50,
            ' TotaleA still holds whatever was last stored, DBNull on a new row, until code writes
            ' 150 into it.
            MyBase.Columns.Add(dcTotaleA)

            dcTotaleB = New DataColumn("TotaleB", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotaleB)

            ' The sign is kept as a one-character string, separate from SaldoAB. The table does
            ' not link the two, and SaldoAB can still hold a negative Decimal.
            dcSegnoAB = New DataColumn("SegnoAB", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' SegnoAB sits at ordinal 45 and accepts any one character. The column itself does not
            ' limit it to sign characters.
            dcSegnoAB.MaxLength = 1
            MyBase.Columns.Add(dcSegnoAB)

            ' SaldoAB at ordinal 46 is the last column of the AB block, and CodUff follows at
            ' ordinal 47.
            dcSaldoAB = New DataColumn("SaldoAB", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcSaldoAB)

            ' CodUff (3) and CodAtto (11) match CodUffACC and CodAttoACC in size, so values can
            ' move between the two pairs without hitting MaxLength.
            dcCodUff = New DataColumn("CodUff", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' CodUff sits at ordinal 47 and accepts up to 3 characters. A four-character value
            ' raises ArgumentException.
            dcCodUff.MaxLength = 3
            MyBase.Columns.Add(dcCodUff)

            ' CodAtto sits at ordinal 48 and accepts up to 11 characters, the widest string limit
            ' among the columns added so far.
            dcCodAtto = New DataColumn("CodAtto", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodAtto.MaxLength = 11
            MyBase.Columns.Add(dcCodAtto)

            ' Four slots of seven columns follow, suffixed 1 to 4: Sede 4, Causale 4, Matri 17,
            ' PerIni 7, PerFin 7, then Deb and Cre as Decimal. PerIni and PerFin allow 7
            ' characters, one more than PerERA and PerSZ, so a value copied from here into those
            ' can fail.
            dcSede1 = New DataColumn("Sede1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Sede slot n starts at ordinal 49 + 7 × (n − 1), so Sede1 is 49, Sede2 is 56, Sede3
            ' is 63 and Sede4 is 70. Sede holds up to 4 characters, and the step of seven differs
            ' from the five used by the ERA slots.
            dcSede1.MaxLength = 4
            MyBase.Columns.Add(dcSede1)

            ' Causale1 sits at ordinal 50 with a 4-character limit, the same size as Sede1.
            dcCausale1 = New DataColumn("Causale1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCausale1.MaxLength = 4
            MyBase.Columns.Add(dcCausale1)

            ' Matri allows 17 characters, the widest field in these slots.
            dcMatri1 = New DataColumn("Matri1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Matri1 sits at ordinal 51. A value of 17 characters is accepted, while 18 raises
            ' ArgumentException.
            dcMatri1.MaxLength = 17
            MyBase.Columns.Add(dcMatri1)

            ' PerIni1 sits at ordinal 52 and PerFin1 at ordinal 53. These are two independent
            ' strings. The table does not compare them, so a PerFin1 that comes before PerIni1 in
            ' text order is accepted.
            dcPerIni1 = New DataColumn("PerIni1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcPerIni1.MaxLength = 7
            MyBase.Columns.Add(dcPerIni1)

            dcPerFin1 = New DataColumn("PerFin1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcPerFin1.MaxLength = 7
            MyBase.Columns.Add(dcPerFin1)

            ' Deb1 at ordinal 54 and Cre1 at ordinal 55 close slot 1, so Sede2 begins at 56.
            dcDeb1 = New DataColumn("Deb1", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcDeb1)

            dcCre1 = New DataColumn("Cre1", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCre1)

            ' Slot 2 repeats the layout of slot 1; slots 3 and 4 follow in the same way.
            dcSede2 = New DataColumn("Sede2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Sede2 sits at ordinal 56, seven past Sede1, and keeps the 4-character limit.
            dcSede2.MaxLength = 4
            MyBase.Columns.Add(dcSede2)

            dcCausale2 = New DataColumn("Causale2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCausale2.MaxLength = 4
            MyBase.Columns.Add(dcCausale2)

            ' Matri2 sits at ordinal 58, at the same offset of two within its slot as Matri1, and
            ' again allows 17 characters.
            dcMatri2 = New DataColumn("Matri2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcMatri2.MaxLength = 17
            MyBase.Columns.Add(dcMatri2)

            dcPerIni2 = New DataColumn("PerIni2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcPerIni2.MaxLength = 7
            MyBase.Columns.Add(dcPerIni2)

            dcPerFin2 = New DataColumn("PerFin2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcPerFin2.MaxLength = 7
            MyBase.Columns.Add(dcPerFin2)

            ' Deb2 and Cre2 take ordinals 61 and 62, the last two places of slot 2.
            dcDeb2 = New DataColumn("Deb2", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcDeb2)

            dcCre2 = New DataColumn("Cre2", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCre2)

            ' Slot 3 runs from Sede3 at ordinal 63 to Cre3 at ordinal 69.
            dcSede3 = New DataColumn("Sede3", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSede3.MaxLength = 4
            MyBase.Columns.Add(dcSede3)

            dcCausale3 = New DataColumn("Causale3", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCausale3.MaxLength = 4
            MyBase.Columns.Add(dcCausale3)

            dcMatri3 = New DataColumn("Matri3", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcMatri3.MaxLength = 17
            MyBase.Columns.Add(dcMatri3)

            dcPerIni3 = New DataColumn("PerIni3", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcPerIni3.MaxLength = 7
            MyBase.Columns.Add(dcPerIni3)

            dcPerFin3 = New DataColumn("PerFin3", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcPerFin3.MaxLength = 7
            MyBase.Columns.Add(dcPerFin3)

            dcDeb3 = New DataColumn("Deb3", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcDeb3)

            dcCre3 = New DataColumn("Cre3", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCre3)

            ' Slot 4 runs from Sede4 at ordinal 70 to Cre4 at ordinal 76 and is the last Sede
            ' slot. TotaleC follows at 77, and Columns("Sede5") returns Nothing.
            dcSede4 = New DataColumn("Sede4", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSede4.MaxLength = 4
            MyBase.Columns.Add(dcSede4)

            dcCausale4 = New DataColumn("Causale4", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCausale4.MaxLength = 4
            MyBase.Columns.Add(dcCausale4)

            dcMatri4 = New DataColumn("Matri4", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcMatri4.MaxLength = 17
            MyBase.Columns.Add(dcMatri4)

            dcPerIni4 = New DataColumn("PerIni4", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcPerIni4.MaxLength = 7
            MyBase.Columns.Add(dcPerIni4)

            dcPerFin4 = New DataColumn("PerFin4", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcPerFin4.MaxLength = 7
            MyBase.Columns.Add(dcPerFin4)

            dcDeb4 = New DataColumn("Deb4", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcDeb4)

            dcCre4 = New DataColumn("Cre4", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCre4)

            ' Like TotaleA and TotaleB, these totals and SaldoCD are stored, not computed from the
            ' four slots above.
            dcTotaleC = New DataColumn("TotaleC", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' TotaleC sits at ordinal 77 and TotaleD at 78. They are the CD counterparts of
            ' TotaleA and TotaleB at 43 and 44, and they start as DBNull in the same way.
            MyBase.Columns.Add(dcTotaleC)

            dcTotaleD = New DataColumn("TotaleD", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotaleD)

            ' SegnoCD at ordinal 79 and SaldoCD at ordinal 80 mirror SegnoAB and SaldoAB at 45 and
            ' 46. Each block keeps four columns in the order total, total, sign, balance.
            dcSegnoCD = New DataColumn("SegnoCD", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSegnoCD.MaxLength = 1
            MyBase.Columns.Add(dcSegnoCD)

            dcSaldoCD = New DataColumn("SaldoCD", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcSaldoCD)

            ' Four slots of six columns follow, suffixed 1 to 4: RegSZ 2, TribSZ 4, RatSZ 4, PerSZ
            ' 6, then DebSZ and CreSZ as Decimal.
            dcRegSZ1 = New DataColumn("RegSZ1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' SZ slot n, for n from 1 to 4, starts at ordinal 81 + 6 × (n − 1), so RegSZ1 is 81,
            ' RegSZ2 is 87, RegSZ3 is 93 and RegSZ4 is 99. RegSZ holds 0 to 2 characters, so a
            ' three-character value raises ArgumentException.
            dcRegSZ1.MaxLength = 2
            MyBase.Columns.Add(dcRegSZ1)

            ' TribSZ1 sits at ordinal 82 and holds 4 characters, like TribERA1, so a value copies
            ' between the two without a length error.
            dcTribSZ1 = New DataColumn("TribSZ1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcTribSZ1.MaxLength = 4
            MyBase.Columns.Add(dcTribSZ1)

            dcRatSZ1 = New DataColumn("RatSZ1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcRatSZ1.MaxLength = 4
            MyBase.Columns.Add(dcRatSZ1)

            ' PerSZ1 sits at ordinal 84, and DebSZ1 at 85 and CreSZ1 at 86 close the slot.
            dcPerSZ1 = New DataColumn("PerSZ1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcPerSZ1.MaxLength = 6
            MyBase.Columns.Add(dcPerSZ1)

            dcDebSZ1 = New DataColumn("DebSZ1", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcDebSZ1)

            dcCreSZ1 = New DataColumn("CreSZ1", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCreSZ1)

            ' RegSZ2 opens slot 2 at ordinal 87, six past RegSZ1.
            dcRegSZ2 = New DataColumn("RegSZ2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcRegSZ2.MaxLength = 2
            MyBase.Columns.Add(dcRegSZ2)

            dcTribSZ2 = New DataColumn("TribSZ2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcTribSZ2.MaxLength = 4
            MyBase.Columns.Add(dcTribSZ2)

            dcRatSZ2 = New DataColumn("RatSZ2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcRatSZ2.MaxLength = 4
            MyBase.Columns.Add(dcRatSZ2)

            dcPerSZ2 = New DataColumn("PerSZ2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcPerSZ2.MaxLength = 6
            MyBase.Columns.Add(dcPerSZ2)

            dcDebSZ2 = New DataColumn("DebSZ2", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcDebSZ2)

            dcCreSZ2 = New DataColumn("CreSZ2", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCreSZ2)

            ' Slot 3 covers ordinals 93 to 98.
            dcRegSZ3 = New DataColumn("RegSZ3", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcRegSZ3.MaxLength = 2
            MyBase.Columns.Add(dcRegSZ3)

            dcTribSZ3 = New DataColumn("TribSZ3", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcTribSZ3.MaxLength = 4
            MyBase.Columns.Add(dcTribSZ3)

            dcRatSZ3 = New DataColumn("RatSZ3", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcRatSZ3.MaxLength = 4
            MyBase.Columns.Add(dcRatSZ3)

            dcPerSZ3 = New DataColumn("PerSZ3", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcPerSZ3.MaxLength = 6
            MyBase.Columns.Add(dcPerSZ3)

            dcDebSZ3 = New DataColumn("DebSZ3", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcDebSZ3)

            dcCreSZ3 = New DataColumn("CreSZ3", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCreSZ3)

            ' Slot 4 covers ordinals 99 to 104 and is the last slot that has a RegSZ column.
            dcRegSZ4 = New DataColumn("RegSZ4", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcRegSZ4.MaxLength = 2
            MyBase.Columns.Add(dcRegSZ4)

            dcTribSZ4 = New DataColumn("TribSZ4", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcTribSZ4.MaxLength = 4
            MyBase.Columns.Add(dcTribSZ4)

            dcRatSZ4 = New DataColumn("RatSZ4", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcRatSZ4.MaxLength = 4
            MyBase.Columns.Add(dcRatSZ4)

            dcPerSZ4 = New DataColumn("PerSZ4", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcPerSZ4.MaxLength = 6
            MyBase.Columns.Add(dcPerSZ4)

            dcDebSZ4 = New DataColumn("DebSZ4", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcDebSZ4)

            dcCreSZ4 = New DataColumn("CreSZ4", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCreSZ4)

            ' TotaleE, TotaleF and SaldoEF are stored values that nothing links to slots 1 to 4
            ' above.
            dcTotaleE = New DataColumn("TotaleE", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' TotaleE sits at ordinal 105 and TotaleF at 106, right after the four RegSZ slots.
            MyBase.Columns.Add(dcTotaleE)

            dcTotaleF = New DataColumn("TotaleF", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotaleF)

            ' SegnoEF at ordinal 107 and SaldoEF at ordinal 108 end the EF block, so EnteSZ5
            ' starts at 109.
            dcSegnoEF = New DataColumn("SegnoEF", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSegnoEF.MaxLength = 1
            MyBase.Columns.Add(dcSegnoEF)

            dcSaldoEF = New DataColumn("SaldoEF", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcSaldoEF)

            ' Slots 5 to 8 continue the SZ numbering but not its layout. Each starts with EnteSZ
            ' of 4 characters where slots 1 to 4 have RegSZ of 2. Each also adds four
            ' one-character flags and an Int16 NumImmSZ, for eleven columns per slot. Looking up
            ' RegSZ5 or EnteSZ1 by name returns Nothing, because neither column exists.
            dcEnteSZ5 = New DataColumn("EnteSZ5", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' SZ slot n, for n from 5 to 8, starts at ordinal 109 + 11 × (n − 5), so EnteSZ5 is
            ' 109, EnteSZ6 is 120, EnteSZ7 is 131 and EnteSZ8 is 142. The six-column step used for
            ' slots 1 to 4 gives wrong positions here, so code that walks all eight slots by
            ' ordinal needs two formulas.
            dcEnteSZ5.MaxLength = 4
            MyBase.Columns.Add(dcEnteSZ5)

            ' TribSZ5 sits at ordinal 110 with the same 4-character limit as TribSZ1 to TribSZ4,
            ' so this field lines up in size across all eight SZ slots.
            dcTribSZ5 = New DataColumn("TribSZ5", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcTribSZ5.MaxLength = 4
            MyBase.Columns.Add(dcTribSZ5)

            dcRatSZ5 = New DataColumn("RatSZ5", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcRatSZ5.MaxLength = 4
            MyBase.Columns.Add(dcRatSZ5)

            ' PerSZ5 sits at ordinal 112 and keeps 6 characters, the same as PerSZ1 to PerSZ4.
            dcPerSZ5 = New DataColumn("PerSZ5", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcPerSZ5.MaxLength = 6
            MyBase.Columns.Add(dcPerSZ5)

            ' DebSZ5 and CreSZ5 take ordinals 113 and 114. That is offsets 4 and 5 from the slot
            ' start, the same as DebSZ1 and CreSZ1 in the first group, so these two fields keep
            ' their offset despite the different slot length.
            dcDebSZ5 = New DataColumn("DebSZ5", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcDebSZ5)

            dcCreSZ5 = New DataColumn("CreSZ5", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCreSZ5)

            ' RavvSZ5, ImmVarSZ5, AccSZ5 and SalSZ5 are separate one-character flags. The table
            ' sets no rule on how many of them may be filled at once.
            dcRavvSZ5 = New DataColumn("RavvSZ5", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' RavvSZ5 sits at ordinal 115 and is the first of the four flags, which fill ordinals
            ' 115 to 118.
            dcRavvSZ5.MaxLength = 1
            MyBase.Columns.Add(dcRavvSZ5)

            dcImmVarSZ5 = New DataColumn("ImmVarSZ5", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcImmVarSZ5.MaxLength = 1
            MyBase.Columns.Add(dcImmVarSZ5)

            dcAccSZ5 = New DataColumn("AccSZ5", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAccSZ5.MaxLength = 1
            MyBase.Columns.Add(dcAccSZ5)

            dcSalSZ5 = New DataColumn("SalSZ5", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSalSZ5.MaxLength = 1
            MyBase.Columns.Add(dcSalSZ5)

            ' NumImmSZ5 is Int16, so a value above 32,767 raises an error on assignment.
            dcNumImmSZ5 = New DataColumn("NumImmSZ5", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' NumImmSZ5 sits at ordinal 119 and closes slot 5, so EnteSZ6 starts at 120.
            MyBase.Columns.Add(dcNumImmSZ5)

            ' Slot 6 repeats the eleven columns of slot 5; slots 7 and 8 follow in the same way.
            dcEnteSZ6 = New DataColumn("EnteSZ6", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' EnteSZ6 sits at ordinal 120, eleven past EnteSZ5, and keeps the 4-character limit.
            dcEnteSZ6.MaxLength = 4
            MyBase.Columns.Add(dcEnteSZ6)

            dcTribSZ6 = New DataColumn("TribSZ6", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcTribSZ6.MaxLength = 4
            MyBase.Columns.Add(dcTribSZ6)

            dcRatSZ6 = New DataColumn("RatSZ6", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcRatSZ6.MaxLength = 4
            MyBase.Columns.Add(dcRatSZ6)

            dcPerSZ6 = New DataColumn("PerSZ6", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcPerSZ6.MaxLength = 6
            MyBase.Columns.Add(dcPerSZ6)

            dcDebSZ6 = New DataColumn("DebSZ6", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcDebSZ6)

            dcCreSZ6 = New DataColumn("CreSZ6", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCreSZ6)

            dcRavvSZ6 = New DataColumn("RavvSZ6", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcRavvSZ6.MaxLength = 1
            MyBase.Columns.Add(dcRavvSZ6)

            dcImmVarSZ6 = New DataColumn("ImmVarSZ6", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcImmVarSZ6.MaxLength = 1
            MyBase.Columns.Add(dcImmVarSZ6)

            dcAccSZ6 = New DataColumn("AccSZ6", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAccSZ6.MaxLength = 1
            MyBase.Columns.Add(dcAccSZ6)

            dcSalSZ6 = New DataColumn("SalSZ6", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSalSZ6.MaxLength = 1
            MyBase.Columns.Add(dcSalSZ6)

            dcNumImmSZ6 = New DataColumn("NumImmSZ6", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcNumImmSZ6)

            ' Slot 7 runs from EnteSZ7 at ordinal 131 to NumImmSZ7 at 141.
            dcEnteSZ7 = New DataColumn("EnteSZ7", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcEnteSZ7.MaxLength = 4
            MyBase.Columns.Add(dcEnteSZ7)

            dcTribSZ7 = New DataColumn("TribSZ7", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcTribSZ7.MaxLength = 4
            MyBase.Columns.Add(dcTribSZ7)

            dcRatSZ7 = New DataColumn("RatSZ7", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcRatSZ7.MaxLength = 4
            MyBase.Columns.Add(dcRatSZ7)

            dcPerSZ7 = New DataColumn("PerSZ7", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcPerSZ7.MaxLength = 6
            MyBase.Columns.Add(dcPerSZ7)

            dcDebSZ7 = New DataColumn("DebSZ7", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcDebSZ7)

            dcCreSZ7 = New DataColumn("CreSZ7", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCreSZ7)

            dcRavvSZ7 = New DataColumn("RavvSZ7", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcRavvSZ7.MaxLength = 1
            MyBase.Columns.Add(dcRavvSZ7)

            dcImmVarSZ7 = New DataColumn("ImmVarSZ7", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcImmVarSZ7.MaxLength = 1
            MyBase.Columns.Add(dcImmVarSZ7)

            dcAccSZ7 = New DataColumn("AccSZ7", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAccSZ7.MaxLength = 1
            MyBase.Columns.Add(dcAccSZ7)

            dcSalSZ7 = New DataColumn("SalSZ7", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSalSZ7.MaxLength = 1
            MyBase.Columns.Add(dcSalSZ7)

            dcNumImmSZ7 = New DataColumn("NumImmSZ7", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcNumImmSZ7)

            ' Slot 8 is the last SZ slot and runs from EnteSZ8 at ordinal 142 to NumImmSZ8 at 152.
            ' Columns("EnteSZ9") returns Nothing.
            dcEnteSZ8 = New DataColumn("EnteSZ8", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcEnteSZ8.MaxLength = 4
            MyBase.Columns.Add(dcEnteSZ8)

            dcTribSZ8 = New DataColumn("TribSZ8", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcTribSZ8.MaxLength = 4
            MyBase.Columns.Add(dcTribSZ8)

            dcRatSZ8 = New DataColumn("RatSZ8", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcRatSZ8.MaxLength = 4
            MyBase.Columns.Add(dcRatSZ8)

            dcPerSZ8 = New DataColumn("PerSZ8", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcPerSZ8.MaxLength = 6
            MyBase.Columns.Add(dcPerSZ8)

            dcDebSZ8 = New DataColumn("DebSZ8", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcDebSZ8)

            dcCreSZ8 = New DataColumn("CreSZ8", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCreSZ8)

            dcRavvSZ8 = New DataColumn("RavvSZ8", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcRavvSZ8.MaxLength = 1
            MyBase.Columns.Add(dcRavvSZ8)

            dcImmVarSZ8 = New DataColumn("ImmVarSZ8", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcImmVarSZ8.MaxLength = 1
            MyBase.Columns.Add(dcImmVarSZ8)

            dcAccSZ8 = New DataColumn("AccSZ8", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAccSZ8.MaxLength = 1
            MyBase.Columns.Add(dcAccSZ8)

            dcSalSZ8 = New DataColumn("SalSZ8", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSalSZ8.MaxLength = 1
            MyBase.Columns.Add(dcSalSZ8)

            dcNumImmSZ8 = New DataColumn("NumImmSZ8", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' NumImmSZ8 at ordinal 152 closes the eighth slot, and DetrAbPri follows at 153.
            MyBase.Columns.Add(dcNumImmSZ8)

            ' DetrAbPri is a single Decimal for the whole group, not one per slot.
            dcDetrAbPri = New DataColumn("DetrAbPri", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' DetrAbPri sits at ordinal 153, between NumImmSZ8 and TotaleG at 154. It therefore
            ' belongs to no slot by position either.
            MyBase.Columns.Add(dcDetrAbPri)

            ' TotaleG, TotaleH and SaldoGH are stored values, not computed from slots 5 to 8 or
            ' from DetrAbPri.
            dcTotaleG = New DataColumn("TotaleG", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' TotaleG sits at ordinal 154 and TotaleH at 155.
            MyBase.Columns.Add(dcTotaleG)

            dcTotaleH = New DataColumn("TotaleH", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotaleH)

            ' SegnoGH at ordinal 156 and SaldoGH at ordinal 157 end the GH block, in the same
            ' total, total, sign, balance order as the blocks before it.
            dcSegnoGH = New DataColumn("SegnoGH", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSegnoGH.MaxLength = 1
            MyBase.Columns.Add(dcSegnoGH)

            dcSaldoGH = New DataColumn("SaldoGH", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcSaldoGH)

            ' Three slots of six columns follow, suffixed 1 to 3: SedeINA 5, PosINA 10, NumINA 6,
            ' CausINA 2, then DebINA and CreINA as Decimal. SedeINA allows 5 characters where
            ' Sede1 to Sede4 allow 4.
            dcSedeINA1 = New DataColumn("SedeINA1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' INA slot n starts at ordinal 158 + 6 × (n − 1), so SedeINA1 is 158, SedeINA2 is 164
            ' and SedeINA3 is 170.
            dcSedeINA1.MaxLength = 5
            MyBase.Columns.Add(dcSedeINA1)

            dcPosINA1 = New DataColumn("PosINA1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' PosINA1 sits at ordinal 159 and accepts up to 10 characters. An 11-character value
            ' raises ArgumentException.
            dcPosINA1.MaxLength = 10
            MyBase.Columns.Add(dcPosINA1)

            ' NumINA1 is a string of up to 6 characters, so leading zeros are kept and it compares
            ' as text.
            dcNumINA1 = New DataColumn("NumINA1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcNumINA1.MaxLength = 6
            MyBase.Columns.Add(dcNumINA1)

            ' CausINA1 sits at ordinal 161 and takes 2 characters, fewer than the 4 of Causale1 to
            ' Causale4. A three- or four-character Causale value cannot be stored here.
            dcCausINA1 = New DataColumn("CausINA1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCausINA1.MaxLength = 2
            MyBase.Columns.Add(dcCausINA1)

            ' DebINA1 and CreINA1 take ordinals 162 and 163 and close slot 1.
            dcDebINA1 = New DataColumn("DebINA1", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcDebINA1)

            dcCreINA1 = New DataColumn("CreINA1", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCreINA1)

            ' INA slot 2 covers ordinals 164 to 169.
            dcSedeINA2 = New DataColumn("SedeINA2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSedeINA2.MaxLength = 5
            MyBase.Columns.Add(dcSedeINA2)

            dcPosINA2 = New DataColumn("PosINA2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcPosINA2.MaxLength = 10
            MyBase.Columns.Add(dcPosINA2)

            dcNumINA2 = New DataColumn("NumINA2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcNumINA2.MaxLength = 6
            MyBase.Columns.Add(dcNumINA2)

            dcCausINA2 = New DataColumn("CausINA2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCausINA2.MaxLength = 2
            MyBase.Columns.Add(dcCausINA2)

            dcDebINA2 = New DataColumn("DebINA2", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcDebINA2)

            dcCreINA2 = New DataColumn("CreINA2", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCreINA2)

            ' Slot 3 is the last INA slot and covers ordinals 170 to 175.
            dcSedeINA3 = New DataColumn("SedeINA3", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSedeINA3.MaxLength = 5
            MyBase.Columns.Add(dcSedeINA3)

            dcPosINA3 = New DataColumn("PosINA3", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcPosINA3.MaxLength = 10
            MyBase.Columns.Add(dcPosINA3)

            dcNumINA3 = New DataColumn("NumINA3", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcNumINA3.MaxLength = 6
            MyBase.Columns.Add(dcNumINA3)

            dcCausINA3 = New DataColumn("CausINA3", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCausINA3.MaxLength = 2
            MyBase.Columns.Add(dcCausINA3)

            dcDebINA3 = New DataColumn("DebINA3", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcDebINA3)

            dcCreINA3 = New DataColumn("CreINA3", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCreINA3)

            ' TotaleI, TotaleL and SaldoIL are stored values that nothing here ties to the three
            ' INA slots.
            dcTotaleI = New DataColumn("TotaleI", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' TotaleI sits at ordinal 176 and TotaleL at 177.
            MyBase.Columns.Add(dcTotaleI)

            dcTotaleL = New DataColumn("TotaleL", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotaleL)

            ' SegnoIL at ordinal 178 and SaldoIL at ordinal 179 close the IL block, and EnteENP
            ' follows at 180.
            dcSegnoIL = New DataColumn("SegnoIL", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSegnoIL.MaxLength = 1
            MyBase.Columns.Add(dcSegnoIL)

            dcSaldoIL = New DataColumn("SaldoIL", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcSaldoIL)

            ' EnteENP is a single column shared by both ENP slots below, so the two slots cannot
            ' hold different EnteENP values within one row.
            dcEnteENP = New DataColumn("EnteENP", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' EnteENP sits at ordinal 180, ahead of both ENP slots rather than inside either. It
            ' holds up to 4 characters, the same as EnteSZ5 to EnteSZ8.
            dcEnteENP.MaxLength = 4
            MyBase.Columns.Add(dcEnteENP)

            ' Two slots of seven columns follow, suffixed 1 and 2: SedeENP 2, CausENP 4, PosENP 9,
            ' PerIniENP 7, PerFinENP 7, then DebENP and CreENP as Decimal. SedeENP allows only 2
            ' characters, fewer than Sede1 (4) and SedeINA1 (5), so values cannot be copied across
            ' without a length check.
            dcSedeENP1 = New DataColumn("SedeENP1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' ENP slot n starts at ordinal 181 + 7 × (n − 1), so SedeENP1 is 181 and SedeENP2 is
            ' 188.
            dcSedeENP1.MaxLength = 2
            MyBase.Columns.Add(dcSedeENP1)

            dcCausENP1 = New DataColumn("CausENP1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCausENP1.MaxLength = 4
            MyBase.Columns.Add(dcCausENP1)

            ' PosENP1 sits at ordinal 183 and takes 9 characters, one fewer than PosINA1. A
            ' ten-character PosINA value raises ArgumentException here.
            dcPosENP1 = New DataColumn("PosENP1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcPosENP1.MaxLength = 9
            MyBase.Columns.Add(dcPosENP1)

            ' PerIniENP1 at ordinal 184 and PerFinENP1 at ordinal 185 have 7 characters, like
            ' PerIni1 and PerFin1, so values move between those pairs without a length error.
            dcPerIniENP1 = New DataColumn("PerIniENP1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcPerIniENP1.MaxLength = 7
            MyBase.Columns.Add(dcPerIniENP1)

            dcPerFinENP1 = New DataColumn("PerFinENP1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcPerFinENP1.MaxLength = 7
            MyBase.Columns.Add(dcPerFinENP1)

            ' DebENP1 and CreENP1 take ordinals 186 and 187 and close slot 1.
            dcDebENP1 = New DataColumn("DebENP1", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcDebENP1)

            dcCreENP1 = New DataColumn("CreENP1", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCreENP1)

            ' ENP slot 2 covers ordinals 188 to 194.
            dcSedeENP2 = New DataColumn("SedeENP2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSedeENP2.MaxLength = 2
            MyBase.Columns.Add(dcSedeENP2)

            dcCausENP2 = New DataColumn("CausENP2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCausENP2.MaxLength = 4
            MyBase.Columns.Add(dcCausENP2)

            dcPosENP2 = New DataColumn("PosENP2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcPosENP2.MaxLength = 9
            MyBase.Columns.Add(dcPosENP2)

            dcPerIniENP2 = New DataColumn("PerIniENP2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcPerIniENP2.MaxLength = 7
            MyBase.Columns.Add(dcPerIniENP2)

            dcPerFinENP2 = New DataColumn("PerFinENP2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcPerFinENP2.MaxLength = 7
            MyBase.Columns.Add(dcPerFinENP2)

            dcDebENP2 = New DataColumn("DebENP2", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcDebENP2)

            dcCreENP2 = New DataColumn("CreENP2", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCreENP2)

            ' TotaleM, TotaleN and SaldoMN are stored values, not derived from the two ENP slots.
            dcTotaleM = New DataColumn("TotaleM", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' TotaleM sits at ordinal 195 and TotaleN at 196.
            MyBase.Columns.Add(dcTotaleM)

            dcTotaleN = New DataColumn("TotaleN", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotaleN)

            ' SegnoMN at ordinal 197 and SaldoMN at ordinal 198 close the MN block.
            dcSegnoMN = New DataColumn("SegnoMN", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSegnoMN.MaxLength = 1
            MyBase.Columns.Add(dcSegnoMN)

            dcSaldoMN = New DataColumn("SaldoMN", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcSaldoMN)

            ' Filler01 sits at ordinal 199 and is a single-character string. The other Filler
            ' columns start much later, from Filler02 at 273, and use several different types.
            dcFiller01 = New DataColumn("Filler01", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFiller01.MaxLength = 1
            MyBase.Columns.Add(dcFiller01)

            ' Saldo is a stored Decimal. The table does not compute it from SaldoAB, SaldoCD,
            ' SaldoEF, SaldoGH, SaldoIL, SaldoMN or SaldoO.
            dcSaldo = New DataColumn("Saldo", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' Saldo sits at ordinal 200, right after Filler01.
            MyBase.Columns.Add(dcSaldo)

            ' Zero is a one-character string column, not a number, so comparisons on it are text
            ' comparisons.
            dcZero = New DataColumn("Zero", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Zero at ordinal 201 and GiaScar at ordinal 202 are single-character strings.
            dcZero.MaxLength = 1
            MyBase.Columns.Add(dcZero)

            dcGiaScar = New DataColumn("GiaScar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcGiaScar.MaxLength = 1
            MyBase.Columns.Add(dcGiaScar)

            ' Cc allows 12 characters and carries the key marker, which the table itself does not
            ' enforce.
            dcCc = New DataColumn("Cc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Cc sits at ordinal 203. It accepts 0 to 12 characters, and 13 raise
            ' ArgumentException.
            dcCc.MaxLength = 12
            dcCc.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcCc)

            ' NumFornitura sits at ordinal 204, allows 6 characters and carries the marker. Two
            ' rows may still share a value here.
            dcNumFornitura = New DataColumn("NumFornitura", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcNumFornitura.MaxLength = 6
            dcNumFornitura.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcNumFornitura)

            ' TipoTel sits at ordinal 205. It is Int16 like TipoMod at 211 but carries no marker.
            dcTipoTel = New DataColumn("TipoTel", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTipoTel)

            ' CodCIN sits at ordinal 206. It is one of two key-marked columns limited to a single
            ' character, the other being Sys_Storico.
            dcCodCIN = New DataColumn("CodCIN", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodCIN.MaxLength = 1
            dcCodCIN.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcCodCIN)

            ' DatVer allows 8 characters, two more than DataRif and DatVar.
            dcDatVer = New DataColumn("DatVer", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' DatVer sits at ordinal 207, and an eight-character value fits here as well as in
            ' DatVarArch at 464.
            dcDatVer.MaxLength = 8
            dcDatVer.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcDatVer)

            ' KeyRagSoc is the widest key-marked column at 40 characters. A longer value throws on
            ' assignment instead of being cut.
            dcKeyRagSoc = New DataColumn("KeyRagSoc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' KeyRagSoc sits at ordinal 208 and accepts 0 to 40 characters.
            dcKeyRagSoc.MaxLength = 40
            dcKeyRagSoc.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcKeyRagSoc)

            ' CodiceFornitore sits at ordinal 209 and accepts up to 3 characters, the same as
            ' CodUff and CodUffACC.
            dcCodiceFornitore = New DataColumn("CodiceFornitore", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodiceFornitore.MaxLength = 3
            MyBase.Columns.Add(dcCodiceFornitore)

            ' OraVar sits at ordinal 210 and allows 6 characters, like OraVarArch at 465.
            dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 6
            MyBase.Columns.Add(dcOraVar)

            ' TipoMod and KeyAutoDoc are the only key-marked columns that are not strings. As
            ' Int16, TipoMod holds -32,768 to 32,767.
            dcTipoMod = New DataColumn("TipoMod", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' TipoMod sits at ordinal 211 and starts as DBNull like the other Int16 columns. Its
            ' marker does not make it required.
            dcTipoMod.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcTipoMod)

            ' Seven slots of seven columns follow, suffixed 1 to 7: EnteACC 2, ProvACC 2, TribACC
            ' 4, CidIDACC 14, MeseACC 2, AnnoACC 4, and DebACC as Decimal. Unlike the other
            ' groups, these slots have a debit column and no credit column.
            dcEnteACC1 = New DataColumn("EnteACC1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' ACC slot n starts at ordinal 212 + 7 × (n − 1), so EnteACC1 is 212, EnteACC4 is 233
            ' and EnteACC7 is 254. EnteACC holds 2 characters, half of EnteSZ5 and EnteENP.
            dcEnteACC1.MaxLength = 2
            MyBase.Columns.Add(dcEnteACC1)

            ' ProvACC1 sits at ordinal 213 and holds 2 characters, like Prov at ordinal 269.
            dcProvACC1 = New DataColumn("ProvACC1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcProvACC1.MaxLength = 2
            MyBase.Columns.Add(dcProvACC1)

            ' TribACC1 sits at ordinal 214 and has the same 4-character size as TribERA and
            ' TribSZ.
            dcTribACC1 = New DataColumn("TribACC1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcTribACC1.MaxLength = 4
            MyBase.Columns.Add(dcTribACC1)

            ' CidIDACC1 sits at ordinal 215 and holds up to 14 characters. A 15-character value
            ' raises ArgumentException.
            dcCidIDACC1 = New DataColumn("CidIDACC1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCidIDACC1.MaxLength = 14
            MyBase.Columns.Add(dcCidIDACC1)

            ' MeseACC and AnnoACC are separate strings of 2 and 4 characters. The table checks
            ' only their length, so any two characters fit MeseACC.
            dcMeseACC1 = New DataColumn("MeseACC1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcMeseACC1.MaxLength = 2
            MyBase.Columns.Add(dcMeseACC1)

            ' AnnoACC1 sits at ordinal 217 and allows 4 characters, the same as AnnoRifSemp01.
            dcAnnoACC1 = New DataColumn("AnnoACC1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAnnoACC1.MaxLength = 4
            MyBase.Columns.Add(dcAnnoACC1)

            ' DebACC1 sits at ordinal 218 and closes slot 1, so EnteACC2 follows at 219.
            dcDebACC1 = New DataColumn("DebACC1", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcDebACC1)

            ' Slot 2 repeats slot 1; slots 3 to 7 follow in the same way.
            dcEnteACC2 = New DataColumn("EnteACC2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' ACC slot 2 covers ordinals 219 to 225.
            dcEnteACC2.MaxLength = 2
            MyBase.Columns.Add(dcEnteACC2)

            dcProvACC2 = New DataColumn("ProvACC2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcProvACC2.MaxLength = 2
            MyBase.Columns.Add(dcProvACC2)

            dcTribACC2 = New DataColumn("TribACC2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcTribACC2.MaxLength = 4
            MyBase.Columns.Add(dcTribACC2)

            dcCidIDACC2 = New DataColumn("CidIDACC2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCidIDACC2.MaxLength = 14
            MyBase.Columns.Add(dcCidIDACC2)

            dcMeseACC2 = New DataColumn("MeseACC2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcMeseACC2.MaxLength = 2
            MyBase.Columns.Add(dcMeseACC2)

            dcAnnoACC2 = New DataColumn("AnnoACC2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAnnoACC2.MaxLength = 4
            MyBase.Columns.Add(dcAnnoACC2)

            dcDebACC2 = New DataColumn("DebACC2", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcDebACC2)

            dcEnteACC3 = New DataColumn("EnteACC3", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' ACC slot 3 covers ordinals 226 to 232.
            dcEnteACC3.MaxLength = 2
            MyBase.Columns.Add(dcEnteACC3)

            dcProvACC3 = New DataColumn("ProvACC3", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcProvACC3.MaxLength = 2
            MyBase.Columns.Add(dcProvACC3)

            dcTribACC3 = New DataColumn("TribACC3", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcTribACC3.MaxLength = 4
            MyBase.Columns.Add(dcTribACC3)

            dcCidIDACC3 = New DataColumn("CidIDACC3", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCidIDACC3.MaxLength = 14
            MyBase.Columns.Add(dcCidIDACC3)

            dcMeseACC3 = New DataColumn("MeseACC3", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcMeseACC3.MaxLength = 2
            MyBase.Columns.Add(dcMeseACC3)

            dcAnnoACC3 = New DataColumn("AnnoACC3", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAnnoACC3.MaxLength = 4
            MyBase.Columns.Add(dcAnnoACC3)

            dcDebACC3 = New DataColumn("DebACC3", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcDebACC3)

            dcEnteACC4 = New DataColumn("EnteACC4", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' ACC slot 4 covers ordinals 233 to 239.
            dcEnteACC4.MaxLength = 2
            MyBase.Columns.Add(dcEnteACC4)

            dcProvACC4 = New DataColumn("ProvACC4", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcProvACC4.MaxLength = 2
            MyBase.Columns.Add(dcProvACC4)

            dcTribACC4 = New DataColumn("TribACC4", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcTribACC4.MaxLength = 4
            MyBase.Columns.Add(dcTribACC4)

            dcCidIDACC4 = New DataColumn("CidIDACC4", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCidIDACC4.MaxLength = 14
            MyBase.Columns.Add(dcCidIDACC4)

            dcMeseACC4 = New DataColumn("MeseACC4", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcMeseACC4.MaxLength = 2
            MyBase.Columns.Add(dcMeseACC4)

            dcAnnoACC4 = New DataColumn("AnnoACC4", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAnnoACC4.MaxLength = 4
            MyBase.Columns.Add(dcAnnoACC4)

            dcDebACC4 = New DataColumn("DebACC4", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcDebACC4)

            dcEnteACC5 = New DataColumn("EnteACC5", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' ACC slot 5 covers ordinals 240 to 246.
            dcEnteACC5.MaxLength = 2
            MyBase.Columns.Add(dcEnteACC5)

            dcProvACC5 = New DataColumn("ProvACC5", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcProvACC5.MaxLength = 2
            MyBase.Columns.Add(dcProvACC5)

            dcTribACC5 = New DataColumn("TribACC5", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcTribACC5.MaxLength = 4
            MyBase.Columns.Add(dcTribACC5)

            dcCidIDACC5 = New DataColumn("CidIDACC5", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCidIDACC5.MaxLength = 14
            MyBase.Columns.Add(dcCidIDACC5)

            dcMeseACC5 = New DataColumn("MeseACC5", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcMeseACC5.MaxLength = 2
            MyBase.Columns.Add(dcMeseACC5)

            dcAnnoACC5 = New DataColumn("AnnoACC5", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAnnoACC5.MaxLength = 4
            MyBase.Columns.Add(dcAnnoACC5)

            dcDebACC5 = New DataColumn("DebACC5", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcDebACC5)

            dcEnteACC6 = New DataColumn("EnteACC6", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' ACC slot 6 covers ordinals 247 to 253.
            dcEnteACC6.MaxLength = 2
            MyBase.Columns.Add(dcEnteACC6)

            dcProvACC6 = New DataColumn("ProvACC6", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcProvACC6.MaxLength = 2
            MyBase.Columns.Add(dcProvACC6)

            dcTribACC6 = New DataColumn("TribACC6", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcTribACC6.MaxLength = 4
            MyBase.Columns.Add(dcTribACC6)

            dcCidIDACC6 = New DataColumn("CidIDACC6", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCidIDACC6.MaxLength = 14
            MyBase.Columns.Add(dcCidIDACC6)

            dcMeseACC6 = New DataColumn("MeseACC6", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcMeseACC6.MaxLength = 2
            MyBase.Columns.Add(dcMeseACC6)

            dcAnnoACC6 = New DataColumn("AnnoACC6", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAnnoACC6.MaxLength = 4
            MyBase.Columns.Add(dcAnnoACC6)

            dcDebACC6 = New DataColumn("DebACC6", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcDebACC6)

            dcEnteACC7 = New DataColumn("EnteACC7", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Slot 7 is the last ACC slot and covers ordinals 254 to 260.
            dcEnteACC7.MaxLength = 2
            MyBase.Columns.Add(dcEnteACC7)

            dcProvACC7 = New DataColumn("ProvACC7", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcProvACC7.MaxLength = 2
            MyBase.Columns.Add(dcProvACC7)

            dcTribACC7 = New DataColumn("TribACC7", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcTribACC7.MaxLength = 4
            MyBase.Columns.Add(dcTribACC7)

            dcCidIDACC7 = New DataColumn("CidIDACC7", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCidIDACC7.MaxLength = 14
            MyBase.Columns.Add(dcCidIDACC7)

            dcMeseACC7 = New DataColumn("MeseACC7", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcMeseACC7.MaxLength = 2
            MyBase.Columns.Add(dcMeseACC7)

            dcAnnoACC7 = New DataColumn("AnnoACC7", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAnnoACC7.MaxLength = 4
            MyBase.Columns.Add(dcAnnoACC7)

            dcDebACC7 = New DataColumn("DebACC7", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcDebACC7)

            ' The ACC group has one stored total and one stored balance, with no second total or
            ' sign column as the other groups have. Neither is derived from the seven DebACC
            ' values.
            dcTotaleO = New DataColumn("TotaleO", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' TotaleO sits at ordinal 261 and SaldoO at 262.
            MyBase.Columns.Add(dcTotaleO)

            dcSaldoO = New DataColumn("SaldoO", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcSaldoO)

            dcAbiRif = New DataColumn("AbiRif", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' AbiRif at ordinal 263 and CabRif at ordinal 264 hold 5 characters each. They are the
            ' same size as CodAbi and CodCab at 10 and 11, so values copy between the pairs
            ' without length errors.
            dcAbiRif.MaxLength = 5
            MyBase.Columns.Add(dcAbiRif)

            dcCabRif = New DataColumn("CabRif", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCabRif.MaxLength = 5
            MyBase.Columns.Add(dcCabRif)

            ' CodSia and CodSiaVeic both allow 5 characters.
            dcCodSia = New DataColumn("CodSia", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' CodSia sits at ordinal 265 and CodSiaVeic at 266.
            dcCodSia.MaxLength = 5
            MyBase.Columns.Add(dcCodSia)

            dcCodSiaVeic = New DataColumn("CodSiaVeic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodSiaVeic.MaxLength = 5
            MyBase.Columns.Add(dcCodSiaVeic)

            dcBanca = New DataColumn("Banca", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Banca sits at ordinal 267 with up to 30 characters, and Agenzia at 268 with up to
            ' 20. A longer string raises ArgumentException in either.
            dcBanca.MaxLength = 30
            MyBase.Columns.Add(dcBanca)

            dcAgenzia = New DataColumn("Agenzia", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAgenzia.MaxLength = 20
            MyBase.Columns.Add(dcAgenzia)

            dcProv = New DataColumn("Prov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Prov sits at ordinal 269 and takes 2 characters.
            dcProv.MaxLength = 2
            MyBase.Columns.Add(dcProv)

            ' Anomalie is Int16, not a string, so it holds whole numbers from -32,768 to 32,767.
            dcAnomalie = New DataColumn("Anomalie", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' Anomalie sits at ordinal 270 and starts as DBNull, not 0. IsNull tells a row with no
            ' value apart from a row holding 0.
            MyBase.Columns.Add(dcAnomalie)

            dcPaeseIBAN = New DataColumn("PaeseIBAN", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' PaeseIBAN at ordinal 271 and CodCont at ordinal 272 take 2 characters each.
            dcPaeseIBAN.MaxLength = 2
            MyBase.Columns.Add(dcPaeseIBAN)

            dcCodCont = New DataColumn("CodCont", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodCont.MaxLength = 2
            MyBase.Columns.Add(dcCodCont)

            ' The Filler columns share a prefix but not a type. Filler02 is a 10-character string,
            ' Filler03 a single character, Filler04 Int16, Filler05 to Filler07 Decimal and
            ' Filler08 Int64. A value moved between them has to fit the target type: 40,000 fits
            ' Filler08 but overflows Filler04.
            dcFiller02 = New DataColumn("Filler02", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Filler02 sits at ordinal 273 and accepts up to 10 characters.
            dcFiller02.MaxLength = 10
            MyBase.Columns.Add(dcFiller02)

            dcFiller03 = New DataColumn("Filler03", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Filler03 sits at ordinal 274 and is a single-character string.
            dcFiller03.MaxLength = 1
            MyBase.Columns.Add(dcFiller03)

            dcFiller04 = New DataColumn("Filler04", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' Filler04 sits at ordinal 275 and is Int16, so it holds 32,767 but not 32,768.
            MyBase.Columns.Add(dcFiller04)

            dcFiller05 = New DataColumn("Filler05", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' Filler05 to Filler07 take ordinals 276 to 278, all Decimal.
            MyBase.Columns.Add(dcFiller05)

            dcFiller06 = New DataColumn("Filler06", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcFiller06)

            dcFiller07 = New DataColumn("Filler07", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcFiller07)

            ' Filler08, Filler10 and Filler12 are Int64, while Filler09 and Filler11 between them
            ' are Decimal.
            dcFiller08 = New DataColumn("Filler08", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Filler08 sits at ordinal 279 and is Int64, which reaches 9,223,372,036,854,775,807.
            MyBase.Columns.Add(dcFiller08)

            dcFiller09 = New DataColumn("Filler09", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' Filler09 sits at ordinal 280 and is Decimal. A whole number such as 40,000 fits here
            ' as well as in Filler08.
            MyBase.Columns.Add(dcFiller09)

            dcFiller10 = New DataColumn("Filler10", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Filler10 sits at ordinal 281 and is Int64 like Filler08.
            MyBase.Columns.Add(dcFiller10)

            dcFiller11 = New DataColumn("Filler11", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcFiller11)

            dcFiller12 = New DataColumn("Filler12", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Filler12 sits at ordinal 283 and is the last Int64 filler. Filler13 and Filler14 at
            ' 284 and 285 are Decimal.
            MyBase.Columns.Add(dcFiller12)

            dcFiller13 = New DataColumn("Filler13", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcFiller13)

            dcFiller14 = New DataColumn("Filler14", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcFiller14)

            ' Filler15 is Int16 like Filler04. Filler16 and Filler17 are Decimal, and Filler18 and
            ' Filler19 are one-character strings.
            dcFiller15 = New DataColumn("Filler15", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' Filler15 sits at ordinal 286 and has the same range as Filler04.
            MyBase.Columns.Add(dcFiller15)

            dcFiller16 = New DataColumn("Filler16", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcFiller16)

            dcFiller17 = New DataColumn("Filler17", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcFiller17)

            dcFiller18 = New DataColumn("Filler18", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Filler18 at ordinal 289 and Filler19 at 290 are the last fillers before VerOrig at
            ' 291. Filler20 comes much later, at 445.
            dcFiller18.MaxLength = 1
            MyBase.Columns.Add(dcFiller18)

            dcFiller19 = New DataColumn("Filler19", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFiller19.MaxLength = 1
            MyBase.Columns.Add(dcFiller19)

            ' VerOrig and Rigenerato are one-character flags. DaVerOrig further down is a separate
            ' 8-character string.
            dcVerOrig = New DataColumn("VerOrig", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' VerOrig sits at ordinal 291 and Rigenerato at 292, one character each.
            dcVerOrig.MaxLength = 1
            MyBase.Columns.Add(dcVerOrig)

            dcRigenerato = New DataColumn("Rigenerato", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcRigenerato.MaxLength = 1
            MyBase.Columns.Add(dcRigenerato)

            ' SedeTAA1 and SedeTAA2 allow 4 characters each, the same as Sede1 to Sede4.
            dcSedeTAA1 = New DataColumn("SedeTAA1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' SedeTAA1 sits at ordinal 293 and SedeTAA2 at 294.
            dcSedeTAA1.MaxLength = 4
            MyBase.Columns.Add(dcSedeTAA1)

            dcSedeTAA2 = New DataColumn("SedeTAA2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSedeTAA2.MaxLength = 4
            MyBase.Columns.Add(dcSedeTAA2)

            dcMailInviataModF24 = New DataColumn("MailInviataModF24", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' MailInviataModF24 at ordinal 295 and VerChiuso at ordinal 296 are single-character
            ' strings.
            dcMailInviataModF24.MaxLength = 1
            MyBase.Columns.Add(dcMailInviataModF24)

            dcVerChiuso = New DataColumn("VerChiuso", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVerChiuso.MaxLength = 1
            MyBase.Columns.Add(dcVerChiuso)

            ' Same sizes as CodUff and CodAtto: 3 and 11 characters.
            dcCodUffACC = New DataColumn("CodUffACC", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' CodUffACC sits at ordinal 297 and CodAttoACC at 298, the two places just before
            ' RateazACC1.
            dcCodUffACC.MaxLength = 3
            MyBase.Columns.Add(dcCodUffACC)

            dcCodAttoACC = New DataColumn("CodAttoACC", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodAttoACC.MaxLength = 11
            MyBase.Columns.Add(dcCodAttoACC)

            ' RateazACC1 to RateazACC7 go with the seven ACC slots but are added here, after
            ' VerChiuso and far from their slots. A slot's columns are therefore not contiguous by
            ' ordinal. Reading a slot as a run of ordinals starting at EnteACC never reaches its
            ' RateazACC.
            dcRateazACC1 = New DataColumn("RateazACC1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' RateazACCn sits at ordinal 298 + n, so RateazACC1 is 299 and RateazACC7 is 305. A
            ' slot's own columns start at 212 + 7 × (n − 1), so the gap for slot 1 is 87 places.
            ' Each holds 4 characters, like RateazSemp01.
            dcRateazACC1.MaxLength = 4
            MyBase.Columns.Add(dcRateazACC1)

            dcRateazACC2 = New DataColumn("RateazACC2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcRateazACC2.MaxLength = 4
            MyBase.Columns.Add(dcRateazACC2)

            dcRateazACC3 = New DataColumn("RateazACC3", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcRateazACC3.MaxLength = 4
            MyBase.Columns.Add(dcRateazACC3)

            dcRateazACC4 = New DataColumn("RateazACC4", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcRateazACC4.MaxLength = 4
            MyBase.Columns.Add(dcRateazACC4)

            dcRateazACC5 = New DataColumn("RateazACC5", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcRateazACC5.MaxLength = 4
            MyBase.Columns.Add(dcRateazACC5)

            dcRateazACC6 = New DataColumn("RateazACC6", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcRateazACC6.MaxLength = 4
            MyBase.Columns.Add(dcRateazACC6)

            dcRateazACC7 = New DataColumn("RateazACC7", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' RateazACC7 at ordinal 305 is the last of the run, and DaVerOrig follows at 306.
            dcRateazACC7.MaxLength = 4
            MyBase.Columns.Add(dcRateazACC7)

            ' DaVerOrig holds up to 8 characters and is separate from the one-character VerOrig.
            dcDaVerOrig = New DataColumn("DaVerOrig", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' DaVerOrig sits at ordinal 306.
            dcDaVerOrig.MaxLength = 8
            MyBase.Columns.Add(dcDaVerOrig)

            ' IdOperazione and IdOperazioneSemp allow 18 characters each.
            dcIdOperazione = New DataColumn("IdOperazione", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' IdOperazione sits at ordinal 307 and IdOperazioneSemp at 308. A 19-character
            ' identifier raises ArgumentException in either.
            dcIdOperazione.MaxLength = 18
            MyBase.Columns.Add(dcIdOperazione)

            dcIdOperazioneSemp = New DataColumn("IdOperazioneSemp", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcIdOperazioneSemp.MaxLength = 18
            MyBase.Columns.Add(dcIdOperazioneSemp)

            ' Ten slots of twelve columns follow, with two-digit suffixes 01 to 10 instead of the
            ' single digits of the other groups. Each slot has SezioneSemp 2, TributoSemp 4,
            ' EnteSemp 4, four one-character flags, NumImmSemp as Int16, RateazSemp 4, AnnoRifSemp
            ' 4, then DetrazSemp, DebitoSemp and CreditoSemp as Decimal. A name built as
            ' "TributoSemp" & 1 finds no column; the suffix must be written as "01".
            dcSezioneSemp01 = New DataColumn("SezioneSemp01", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Each Semp slot spans thirteen ordinals, with SezioneSemp01 to CreditoSemp01 at 309
            ' to 321. Slot NN therefore starts at 309 + 13 × (NN − 1), so SezioneSemp02 is at 322
            ' and SezioneSemp10 at 426. SezioneSemp holds 2 characters, like RegSZ.
            dcSezioneSemp01.MaxLength = 2
            MyBase.Columns.Add(dcSezioneSemp01)

            dcTributoSemp01 = New DataColumn("TributoSemp01", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' TributoSemp01 sits at ordinal 310 and has 4 characters, the size of TribERA, TribSZ
            ' and TribACC.
            dcTributoSemp01.MaxLength = 4
            MyBase.Columns.Add(dcTributoSemp01)

            dcEnteSemp01 = New DataColumn("EnteSemp01", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' EnteSemp01 sits at ordinal 311 and holds 4 characters, like EnteSZ5 and EnteENP,
            ' twice the size of EnteACC1.
            dcEnteSemp01.MaxLength = 4
            MyBase.Columns.Add(dcEnteSemp01)

            ' RavvSemp, ImmVarSemp, AccSemp and SalSemp match the flags of SZ slots 5 to 8, one
            ' character each.
            dcRavvSemp01 = New DataColumn("RavvSemp01", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' RavvSemp01 to SalSemp01 fill ordinals 312 to 315.
            dcRavvSemp01.MaxLength = 1
            MyBase.Columns.Add(dcRavvSemp01)

            dcImmVarSemp01 = New DataColumn("ImmVarSemp01", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcImmVarSemp01.MaxLength = 1
            MyBase.Columns.Add(dcImmVarSemp01)

            dcAccSemp01 = New DataColumn("AccSemp01", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAccSemp01.MaxLength = 1
            MyBase.Columns.Add(dcAccSemp01)

            dcSalSemp01 = New DataColumn("SalSemp01", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSalSemp01.MaxLength = 1
            MyBase.Columns.Add(dcSalSemp01)

            ' NumImmSemp01 is Int16, like NumImmSZ5 to NumImmSZ8.
            dcNumImmSemp01 = New DataColumn("NumImmSemp01", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' NumImmSemp01 sits at ordinal 316 and, like the other Int16 columns, starts as
            ' DBNull.
            MyBase.Columns.Add(dcNumImmSemp01)

            dcRateazSemp01 = New DataColumn("RateazSemp01", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' RateazSemp01 sits at ordinal 317 and holds 4 characters, the same as RateazACC1 to
            ' RateazACC7.
            dcRateazSemp01.MaxLength = 4
            MyBase.Columns.Add(dcRateazSemp01)

            ' AnnoRifSemp01 is a 4-character string, so its values are stored and sorted as text.
            dcAnnoRifSemp01 = New DataColumn("AnnoRifSemp01", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAnnoRifSemp01.MaxLength = 4
            MyBase.Columns.Add(dcAnnoRifSemp01)

            ' Each simplified slot has three Decimal amounts, one more than the debit and credit
            ' pair of the other groups.
            dcDetrazSemp01 = New DataColumn("DetrazSemp01", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' DetrazSemp01 at ordinal 319, DebitoSemp01 at 320 and CreditoSemp01 at 321 close slot
            ' 01.
            MyBase.Columns.Add(dcDetrazSemp01)

            dcDebitoSemp01 = New DataColumn("DebitoSemp01", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcDebitoSemp01)

            dcCreditoSemp01 = New DataColumn("CreditoSemp01", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCreditoSemp01)

            ' Slot 02 repeats the twelve columns of slot 01; slots 03 to 10 follow in the same
            ' way.
            dcSezioneSemp02 = New DataColumn("SezioneSemp02", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Slot 02 runs from ordinal 322 to 334, with DebitoSemp02 at 333.
            dcSezioneSemp02.MaxLength = 2
            MyBase.Columns.Add(dcSezioneSemp02)

            dcTributoSemp02 = New DataColumn("TributoSemp02", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcTributoSemp02.MaxLength = 4
            MyBase.Columns.Add(dcTributoSemp02)

            dcEnteSemp02 = New DataColumn("EnteSemp02", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcEnteSemp02.MaxLength = 4
            MyBase.Columns.Add(dcEnteSemp02)

            dcRavvSemp02 = New DataColumn("RavvSemp02", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcRavvSemp02.MaxLength = 1
            MyBase.Columns.Add(dcRavvSemp02)

            dcImmVarSemp02 = New DataColumn("ImmVarSemp02", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcImmVarSemp02.MaxLength = 1
            MyBase.Columns.Add(dcImmVarSemp02)

            dcAccSemp02 = New DataColumn("AccSemp02", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAccSemp02.MaxLength = 1
            MyBase.Columns.Add(dcAccSemp02)

            dcSalSemp02 = New DataColumn("SalSemp02", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSalSemp02.MaxLength = 1
            MyBase.Columns.Add(dcSalSemp02)

            dcNumImmSemp02 = New DataColumn("NumImmSemp02", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcNumImmSemp02)

            dcRateazSemp02 = New DataColumn("RateazSemp02", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcRateazSemp02.MaxLength = 4
            MyBase.Columns.Add(dcRateazSemp02)

            dcAnnoRifSemp02 = New DataColumn("AnnoRifSemp02", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAnnoRifSemp02.MaxLength = 4
            MyBase.Columns.Add(dcAnnoRifSemp02)

            dcDetrazSemp02 = New DataColumn("DetrazSemp02", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcDetrazSemp02)

            dcDebitoSemp02 = New DataColumn("DebitoSemp02", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcDebitoSemp02)

            dcCreditoSemp02 = New DataColumn("CreditoSemp02", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCreditoSemp02)

            dcSezioneSemp03 = New DataColumn("SezioneSemp03", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Slot 03 runs from ordinal 335 to 347.
            dcSezioneSemp03.MaxLength = 2
            MyBase.Columns.Add(dcSezioneSemp03)

            dcTributoSemp03 = New DataColumn("TributoSemp03", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcTributoSemp03.MaxLength = 4
            MyBase.Columns.Add(dcTributoSemp03)

            dcEnteSemp03 = New DataColumn("EnteSemp03", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcEnteSemp03.MaxLength = 4
            MyBase.Columns.Add(dcEnteSemp03)

            dcRavvSemp03 = New DataColumn("RavvSemp03", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcRavvSemp03.MaxLength = 1
            MyBase.Columns.Add(dcRavvSemp03)

            dcImmVarSemp03 = New DataColumn("ImmVarSemp03", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcImmVarSemp03.MaxLength = 1
            MyBase.Columns.Add(dcImmVarSemp03)

            dcAccSemp03 = New DataColumn("AccSemp03", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAccSemp03.MaxLength = 1
            MyBase.Columns.Add(dcAccSemp03)

            dcSalSemp03 = New DataColumn("SalSemp03", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSalSemp03.MaxLength = 1
            MyBase.Columns.Add(dcSalSemp03)

            dcNumImmSemp03 = New DataColumn("NumImmSemp03", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcNumImmSemp03)

            dcRateazSemp03 = New DataColumn("RateazSemp03", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcRateazSemp03.MaxLength = 4
            MyBase.Columns.Add(dcRateazSemp03)

            dcAnnoRifSemp03 = New DataColumn("AnnoRifSemp03", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAnnoRifSemp03.MaxLength = 4
            MyBase.Columns.Add(dcAnnoRifSemp03)

            dcDetrazSemp03 = New DataColumn("DetrazSemp03", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcDetrazSemp03)

            dcDebitoSemp03 = New DataColumn("DebitoSemp03", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcDebitoSemp03)

            dcCreditoSemp03 = New DataColumn("CreditoSemp03", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCreditoSemp03)

            dcSezioneSemp04 = New DataColumn("SezioneSemp04", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Slot 04 runs from ordinal 348 to 360.
            dcSezioneSemp04.MaxLength = 2
            MyBase.Columns.Add(dcSezioneSemp04)

            dcTributoSemp04 = New DataColumn("TributoSemp04", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcTributoSemp04.MaxLength = 4
            MyBase.Columns.Add(dcTributoSemp04)

            dcEnteSemp04 = New DataColumn("EnteSemp04", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcEnteSemp04.MaxLength = 4
            MyBase.Columns.Add(dcEnteSemp04)

            dcRavvSemp04 = New DataColumn("RavvSemp04", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcRavvSemp04.MaxLength = 1
            MyBase.Columns.Add(dcRavvSemp04)

            dcImmVarSemp04 = New DataColumn("ImmVarSemp04", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcImmVarSemp04.MaxLength = 1
            MyBase.Columns.Add(dcImmVarSemp04)

            dcAccSemp04 = New DataColumn("AccSemp04", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAccSemp04.MaxLength = 1
            MyBase.Columns.Add(dcAccSemp04)

            dcSalSemp04 = New DataColumn("SalSemp04", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSalSemp04.MaxLength = 1
            MyBase.Columns.Add(dcSalSemp04)

            dcNumImmSemp04 = New DataColumn("NumImmSemp04", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcNumImmSemp04)

            dcRateazSemp04 = New DataColumn("RateazSemp04", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcRateazSemp04.MaxLength = 4
            MyBase.Columns.Add(dcRateazSemp04)

            dcAnnoRifSemp04 = New DataColumn("AnnoRifSemp04", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAnnoRifSemp04.MaxLength = 4
            MyBase.Columns.Add(dcAnnoRifSemp04)

            dcDetrazSemp04 = New DataColumn("DetrazSemp04", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcDetrazSemp04)

            dcDebitoSemp04 = New DataColumn("DebitoSemp04", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcDebitoSemp04)

            dcCreditoSemp04 = New DataColumn("CreditoSemp04", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCreditoSemp04)

            dcSezioneSemp05 = New DataColumn("SezioneSemp05", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Slot 05 runs from ordinal 361 to 373, with DebitoSemp05 at 372.
            dcSezioneSemp05.MaxLength = 2
            MyBase.Columns.Add(dcSezioneSemp05)

            dcTributoSemp05 = New DataColumn("TributoSemp05", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcTributoSemp05.MaxLength = 4
            MyBase.Columns.Add(dcTributoSemp05)

            dcEnteSemp05 = New DataColumn("EnteSemp05", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcEnteSemp05.MaxLength = 4
            MyBase.Columns.Add(dcEnteSemp05)

            dcRavvSemp05 = New DataColumn("RavvSemp05", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcRavvSemp05.MaxLength = 1
            MyBase.Columns.Add(dcRavvSemp05)

            dcImmVarSemp05 = New DataColumn("ImmVarSemp05", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcImmVarSemp05.MaxLength = 1
            MyBase.Columns.Add(dcImmVarSemp05)

            dcAccSemp05 = New DataColumn("AccSemp05", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAccSemp05.MaxLength = 1
            MyBase.Columns.Add(dcAccSemp05)

            dcSalSemp05 = New DataColumn("SalSemp05", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSalSemp05.MaxLength = 1
            MyBase.Columns.Add(dcSalSemp05)

            dcNumImmSemp05 = New DataColumn("NumImmSemp05", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcNumImmSemp05)

            dcRateazSemp05 = New DataColumn("RateazSemp05", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcRateazSemp05.MaxLength = 4
            MyBase.Columns.Add(dcRateazSemp05)

            dcAnnoRifSemp05 = New DataColumn("AnnoRifSemp05", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAnnoRifSemp05.MaxLength = 4
            MyBase.Columns.Add(dcAnnoRifSemp05)

            dcDetrazSemp05 = New DataColumn("DetrazSemp05", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcDetrazSemp05)

            dcDebitoSemp05 = New DataColumn("DebitoSemp05", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcDebitoSemp05)

            dcCreditoSemp05 = New DataColumn("CreditoSemp05", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCreditoSemp05)

            dcSezioneSemp06 = New DataColumn("SezioneSemp06", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Slot 06 runs from ordinal 374 to 386.
            dcSezioneSemp06.MaxLength = 2
            MyBase.Columns.Add(dcSezioneSemp06)

            dcTributoSemp06 = New DataColumn("TributoSemp06", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcTributoSemp06.MaxLength = 4
            MyBase.Columns.Add(dcTributoSemp06)

            dcEnteSemp06 = New DataColumn("EnteSemp06", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcEnteSemp06.MaxLength = 4
            MyBase.Columns.Add(dcEnteSemp06)

            dcRavvSemp06 = New DataColumn("RavvSemp06", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcRavvSemp06.MaxLength = 1
            MyBase.Columns.Add(dcRavvSemp06)

            dcImmVarSemp06 = New DataColumn("ImmVarSemp06", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcImmVarSemp06.MaxLength = 1
            MyBase.Columns.Add(dcImmVarSemp06)

            dcAccSemp06 = New DataColumn("AccSemp06", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAccSemp06.MaxLength = 1
            MyBase.Columns.Add(dcAccSemp06)

            dcSalSemp06 = New DataColumn("SalSemp06", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSalSemp06.MaxLength = 1
            MyBase.Columns.Add(dcSalSemp06)

            dcNumImmSemp06 = New DataColumn("NumImmSemp06", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcNumImmSemp06)

            dcRateazSemp06 = New DataColumn("RateazSemp06", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcRateazSemp06.MaxLength = 4
            MyBase.Columns.Add(dcRateazSemp06)

            dcAnnoRifSemp06 = New DataColumn("AnnoRifSemp06", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAnnoRifSemp06.MaxLength = 4
            MyBase.Columns.Add(dcAnnoRifSemp06)

            dcDetrazSemp06 = New DataColumn("DetrazSemp06", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcDetrazSemp06)

            dcDebitoSemp06 = New DataColumn("DebitoSemp06", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcDebitoSemp06)

            dcCreditoSemp06 = New DataColumn("CreditoSemp06", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCreditoSemp06)

            dcSezioneSemp07 = New DataColumn("SezioneSemp07", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Slot 07 runs from ordinal 387 to 399.
            dcSezioneSemp07.MaxLength = 2
            MyBase.Columns.Add(dcSezioneSemp07)

            dcTributoSemp07 = New DataColumn("TributoSemp07", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcTributoSemp07.MaxLength = 4
            MyBase.Columns.Add(dcTributoSemp07)

            dcEnteSemp07 = New DataColumn("EnteSemp07", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcEnteSemp07.MaxLength = 4
            MyBase.Columns.Add(dcEnteSemp07)

            dcRavvSemp07 = New DataColumn("RavvSemp07", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcRavvSemp07.MaxLength = 1
            MyBase.Columns.Add(dcRavvSemp07)

            dcImmVarSemp07 = New DataColumn("ImmVarSemp07", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcImmVarSemp07.MaxLength = 1
            MyBase.Columns.Add(dcImmVarSemp07)

            dcAccSemp07 = New DataColumn("AccSemp07", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAccSemp07.MaxLength = 1
            MyBase.Columns.Add(dcAccSemp07)

            dcSalSemp07 = New DataColumn("SalSemp07", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSalSemp07.MaxLength = 1
            MyBase.Columns.Add(dcSalSemp07)

            dcNumImmSemp07 = New DataColumn("NumImmSemp07", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcNumImmSemp07)

            dcRateazSemp07 = New DataColumn("RateazSemp07", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcRateazSemp07.MaxLength = 4
            MyBase.Columns.Add(dcRateazSemp07)

            dcAnnoRifSemp07 = New DataColumn("AnnoRifSemp07", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAnnoRifSemp07.MaxLength = 4
            MyBase.Columns.Add(dcAnnoRifSemp07)

            dcDetrazSemp07 = New DataColumn("DetrazSemp07", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcDetrazSemp07)

            dcDebitoSemp07 = New DataColumn("DebitoSemp07", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcDebitoSemp07)

            dcCreditoSemp07 = New DataColumn("CreditoSemp07", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCreditoSemp07)

            dcSezioneSemp08 = New DataColumn("SezioneSemp08", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Slot 08 runs from ordinal 400 to 412.
            dcSezioneSemp08.MaxLength = 2
            MyBase.Columns.Add(dcSezioneSemp08)

            dcTributoSemp08 = New DataColumn("TributoSemp08", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcTributoSemp08.MaxLength = 4
            MyBase.Columns.Add(dcTributoSemp08)

            dcEnteSemp08 = New DataColumn("EnteSemp08", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcEnteSemp08.MaxLength = 4
            MyBase.Columns.Add(dcEnteSemp08)

            dcRavvSemp08 = New DataColumn("RavvSemp08", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcRavvSemp08.MaxLength = 1
            MyBase.Columns.Add(dcRavvSemp08)

            dcImmVarSemp08 = New DataColumn("ImmVarSemp08", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcImmVarSemp08.MaxLength = 1
            MyBase.Columns.Add(dcImmVarSemp08)

            dcAccSemp08 = New DataColumn("AccSemp08", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAccSemp08.MaxLength = 1
            MyBase.Columns.Add(dcAccSemp08)

            dcSalSemp08 = New DataColumn("SalSemp08", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSalSemp08.MaxLength = 1
            MyBase.Columns.Add(dcSalSemp08)

            dcNumImmSemp08 = New DataColumn("NumImmSemp08", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcNumImmSemp08)

            dcRateazSemp08 = New DataColumn("RateazSemp08", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcRateazSemp08.MaxLength = 4
            MyBase.Columns.Add(dcRateazSemp08)

            dcAnnoRifSemp08 = New DataColumn("AnnoRifSemp08", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAnnoRifSemp08.MaxLength = 4
            MyBase.Columns.Add(dcAnnoRifSemp08)

            dcDetrazSemp08 = New DataColumn("DetrazSemp08", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcDetrazSemp08)

            dcDebitoSemp08 = New DataColumn("DebitoSemp08", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcDebitoSemp08)

            dcCreditoSemp08 = New DataColumn("CreditoSemp08", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCreditoSemp08)

            dcSezioneSemp09 = New DataColumn("SezioneSemp09", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Slot 09 runs from ordinal 413 to 425.
            dcSezioneSemp09.MaxLength = 2
            MyBase.Columns.Add(dcSezioneSemp09)

            dcTributoSemp09 = New DataColumn("TributoSemp09", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcTributoSemp09.MaxLength = 4
            MyBase.Columns.Add(dcTributoSemp09)

            dcEnteSemp09 = New DataColumn("EnteSemp09", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcEnteSemp09.MaxLength = 4
            MyBase.Columns.Add(dcEnteSemp09)

            dcRavvSemp09 = New DataColumn("RavvSemp09", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcRavvSemp09.MaxLength = 1
            MyBase.Columns.Add(dcRavvSemp09)

            dcImmVarSemp09 = New DataColumn("ImmVarSemp09", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcImmVarSemp09.MaxLength = 1
            MyBase.Columns.Add(dcImmVarSemp09)

            dcAccSemp09 = New DataColumn("AccSemp09", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAccSemp09.MaxLength = 1
            MyBase.Columns.Add(dcAccSemp09)

            dcSalSemp09 = New DataColumn("SalSemp09", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSalSemp09.MaxLength = 1
            MyBase.Columns.Add(dcSalSemp09)

            dcNumImmSemp09 = New DataColumn("NumImmSemp09", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcNumImmSemp09)

            dcRateazSemp09 = New DataColumn("RateazSemp09", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcRateazSemp09.MaxLength = 4
            MyBase.Columns.Add(dcRateazSemp09)

            dcAnnoRifSemp09 = New DataColumn("AnnoRifSemp09", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAnnoRifSemp09.MaxLength = 4
            MyBase.Columns.Add(dcAnnoRifSemp09)

            dcDetrazSemp09 = New DataColumn("DetrazSemp09", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcDetrazSemp09)

            dcDebitoSemp09 = New DataColumn("DebitoSemp09", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcDebitoSemp09)

            dcCreditoSemp09 = New DataColumn("CreditoSemp09", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCreditoSemp09)

            ' Slot 10 is the last, and its suffix "10" has the same width as "01" to "09".
            dcSezioneSemp10 = New DataColumn("SezioneSemp10", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Slot 10 is the last Semp slot and runs from ordinal 426 to 438.
            ' Columns("SezioneSemp11") returns Nothing.
            dcSezioneSemp10.MaxLength = 2
            MyBase.Columns.Add(dcSezioneSemp10)

            dcTributoSemp10 = New DataColumn("TributoSemp10", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcTributoSemp10.MaxLength = 4
            MyBase.Columns.Add(dcTributoSemp10)

            dcEnteSemp10 = New DataColumn("EnteSemp10", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcEnteSemp10.MaxLength = 4
            MyBase.Columns.Add(dcEnteSemp10)

            dcRavvSemp10 = New DataColumn("RavvSemp10", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcRavvSemp10.MaxLength = 1
            MyBase.Columns.Add(dcRavvSemp10)

            dcImmVarSemp10 = New DataColumn("ImmVarSemp10", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcImmVarSemp10.MaxLength = 1
            MyBase.Columns.Add(dcImmVarSemp10)

            dcAccSemp10 = New DataColumn("AccSemp10", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAccSemp10.MaxLength = 1
            MyBase.Columns.Add(dcAccSemp10)

            dcSalSemp10 = New DataColumn("SalSemp10", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSalSemp10.MaxLength = 1
            MyBase.Columns.Add(dcSalSemp10)

            dcNumImmSemp10 = New DataColumn("NumImmSemp10", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcNumImmSemp10)

            dcRateazSemp10 = New DataColumn("RateazSemp10", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcRateazSemp10.MaxLength = 4
            MyBase.Columns.Add(dcRateazSemp10)

            dcAnnoRifSemp10 = New DataColumn("AnnoRifSemp10", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAnnoRifSemp10.MaxLength = 4
            MyBase.Columns.Add(dcAnnoRifSemp10)

            dcDetrazSemp10 = New DataColumn("DetrazSemp10", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcDetrazSemp10)

            dcDebitoSemp10 = New DataColumn("DebitoSemp10", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcDebitoSemp10)

            dcCreditoSemp10 = New DataColumn("CreditoSemp10", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCreditoSemp10)

            ' NumCerPA1 to NumCerPA6 are six separate string columns of 16 characters each.
            dcNumCerPA1 = New DataColumn("NumCerPA1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' NumCerPA1 to NumCerPA6 take ordinals 439 to 444. A 17-character value raises
            ' ArgumentException in any of them.
            dcNumCerPA1.MaxLength = 16
            MyBase.Columns.Add(dcNumCerPA1)

            dcNumCerPA2 = New DataColumn("NumCerPA2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcNumCerPA2.MaxLength = 16
            MyBase.Columns.Add(dcNumCerPA2)

            dcNumCerPA3 = New DataColumn("NumCerPA3", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcNumCerPA3.MaxLength = 16
            MyBase.Columns.Add(dcNumCerPA3)

            dcNumCerPA4 = New DataColumn("NumCerPA4", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcNumCerPA4.MaxLength = 16
            MyBase.Columns.Add(dcNumCerPA4)

            dcNumCerPA5 = New DataColumn("NumCerPA5", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcNumCerPA5.MaxLength = 16
            MyBase.Columns.Add(dcNumCerPA5)

            dcNumCerPA6 = New DataColumn("NumCerPA6", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcNumCerPA6.MaxLength = 16
            MyBase.Columns.Add(dcNumCerPA6)

            dcFiller20 = New DataColumn("Filler20", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Filler20 sits at ordinal 445 and is a single-character string, like Filler01,
            ' Filler03, Filler18 and Filler19.
            dcFiller20.MaxLength = 1
            MyBase.Columns.Add(dcFiller20)

            dcRataGenerata = New DataColumn("RataGenerata", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' RataGenerata sits at ordinal 446 and is a single-character string.
            dcRataGenerata.MaxLength = 1
            MyBase.Columns.Add(dcRataGenerata)

            ' CodFisCoob is a 16-character string, while CodIdCood is Int16.
            dcCodFisCoob = New DataColumn("CodFisCoob", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' CodFisCoob sits at ordinal 447 and CodIdCood at 448.
            dcCodFisCoob.MaxLength = 16
            MyBase.Columns.Add(dcCodFisCoob)

            dcCodIdCood = New DataColumn("CodIdCood", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCodIdCood)

            ' StatoTelDich sits at ordinal 449 and is Int16, the same type as StatoOTPModF24 at
            ' 453 and StatoArch at 463.
            dcStatoTelDich = New DataColumn("StatoTelDich", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcStatoTelDich)

            dcCodCabAdd = New DataColumn("CodCabAdd", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' CodCabAdd sits at ordinal 450 and holds 5 characters, like CodCab, but carries no
            ' marker.
            dcCodCabAdd.MaxLength = 5
            MyBase.Columns.Add(dcCodCabAdd)

            ' RataRelativaA sits at ordinal 451 and is Int16, so values run from -32,768 to
            ' 32,767.
            dcRataRelativaA = New DataColumn("RataRelativaA", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcRataRelativaA)

            ' CodiceIBAN holds at most 27 characters, and a longer value raises ArgumentException
            ' on assignment. PaeseIBAN and CodCont above are separate columns, not derived from
            ' it.
            dcCodiceIBAN = New DataColumn("CodiceIBAN", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodiceIBAN.MaxLength = 27
            MyBase.Columns.Add(dcCodiceIBAN)

            ' StatoOTPModF24 sits at ordinal 453, right after CodiceIBAN at 452.
            dcStatoOTPModF24 = New DataColumn("StatoOTPModF24", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcStatoOTPModF24)

            dcVersato = New DataColumn("Versato", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Versato sits at ordinal 454 and Sospeso at 455, one character each.
            dcVersato.MaxLength = 1
            MyBase.Columns.Add(dcVersato)

            dcSospeso = New DataColumn("Sospeso", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSospeso.MaxLength = 1
            MyBase.Columns.Add(dcSospeso)

            ' SospesoFinoA allows 8 characters. The table does not check it against Sospeso.
            dcSospesoFinoA = New DataColumn("SospesoFinoA", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSospesoFinoA.MaxLength = 8
            MyBase.Columns.Add(dcSospesoFinoA)

            dcNoRipIBAN = New DataColumn("NoRipIBAN", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' NoRipIBAN sits at ordinal 457 and is the last column before the Sys_ block, which
            ' starts at 458.
            dcNoRipIBAN.MaxLength = 1
            MyBase.Columns.Add(dcNoRipIBAN)

            ' Sys_NumArc is part of the unique constraint without carrying the "PK" marker. As a
            ' three-character string, "1" and "001" are different values for the constraint.
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Sys_NumArc sits at ordinal 458. The primary key added at the end sets its
            ' AllowDBNull to False, so Rows.Add refuses a row without it and raises
            ' NoNullAllowedException.
            dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(dcSys_NumArc)

            ' Sys_Storico is both key-marked and in the unique constraint. With MaxLength 1, a
            ' longer string throws on assignment.
            dcSys_Storico = New DataColumn("Sys_Storico", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Sys_Storico sits at ordinal 459 and becomes non-nullable through the primary key in
            ' the same way, so every row needs a one-character value here.
            dcSys_Storico.MaxLength = 1
            dcSys_Storico.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcSys_Storico)

            ' Sys_Identity is the column that keeps new rows apart in the unique constraint. The
            ' other three constraint columns can repeat freely, and AutoIncrement gives each added
            ' row a fresh number without the caller setting one. The numbers come from this
            ' in-memory table, not from any store, so they start over in every new instance of the
            ' table.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' AllowDBNull False goes with AutoIncrement here. An added row always gets a number,
            ' and setting it back to DBNull afterwards throws NoNullAllowedException.
            dcSys_Identity.AllowDBNull = False
            ' With seed 1 and step 1, three rows added to an empty table get 1, 2 and 3. When rows
            ' already hold a larger value, for example 5 after a load, the next added row
            ' continues at 6 rather than reusing a number that would clash in the unique
            ' constraint.
            dcSys_Identity.AutoIncrement = True
            ' AutoIncrementSeed defaults to 0, so without this setting the first row added to an
            ' empty table would get 0 instead of 1.
            dcSys_Identity.AutoIncrementSeed = 1
            ' The step decides the gap between numbers. With a step of 2 instead of 1, three rows
            ' added to an empty table would get 1, 3 and 5.
            dcSys_Identity.AutoIncrementStep = 1
            ' Sys_Identity sits at ordinal 460. As Int32, the highest number it can hold is
            ' 2,147,483,647.
            MyBase.Columns.Add(dcSys_Identity)

            ' Sys_NumDic has no default and no auto-increment, yet rejects DBNull. Every row must
            ' have it set before Rows.Add, or adding the row throws NoNullAllowedException. As
            ' Int32 it accepts values up to 2,147,483,647.
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' Sys_NumDic sits at ordinal 461. It is required by this explicit setting, while the
            ' three nullable key columns above become required only through the primary key.
            dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(dcSys_NumDic)

            ' KeyAutoDoc carries the "PK" marker but, unlike Sys_Identity, is neither
            ' auto-incremented nor required. It stays DBNull unless the caller sets it, and the
            ' table accepts duplicates in it.
            dcKeyAutoDoc = New DataColumn("KeyAutoDoc", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' KeyAutoDoc sits at ordinal 462 and is Int32, while TipoMod, the other numeric marked
            ' column, is Int16.
            dcKeyAutoDoc.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcKeyAutoDoc)

            ' StatoArch is Int16. DatVarArch (8), OraVarArch (6) and SiglaOpArch (10) follow as
            ' strings.
            dcStatoArch = New DataColumn("StatoArch", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' StatoArch sits at ordinal 463 and starts as DBNull.
            MyBase.Columns.Add(dcStatoArch)

            dcDatVarArch = New DataColumn("DatVarArch", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' DatVarArch sits at ordinal 464 and allows 8 characters, so any DatVer value fits
            ' here. DatVar, with 6, cannot take every DatVarArch value.
            dcDatVarArch.MaxLength = 8
            MyBase.Columns.Add(dcDatVarArch)

            dcOraVarArch = New DataColumn("OraVarArch", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' OraVarArch sits at ordinal 465 and matches the 6 characters of OraVar.
            dcOraVarArch.MaxLength = 6
            MyBase.Columns.Add(dcOraVarArch)

            dcSiglaOpArch = New DataColumn("SiglaOpArch", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' SiglaOpArch sits at ordinal 466 and accepts up to 10 characters.
            dcSiglaOpArch.MaxLength = 10
            MyBase.Columns.Add(dcSiglaOpArch)

            ' Pubblica and Notifica are the last columns, so a column added after Notifica keeps
            ' every existing ordinal unchanged.
            dcPubblica = New DataColumn("Pubblica", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Pubblica sits at ordinal 467 and Notifica at 468, for 469 columns added by this
            ' method in all.
            dcPubblica.MaxLength = 1
            MyBase.Columns.Add(dcPubblica)

            dcNotifica = New DataColumn("Notifica", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcNotifica.MaxLength = 1
            MyBase.Columns.Add(dcNotifica)

            ' These four columns are the only uniqueness rule the table enforces. Passing True
            ' makes them the table's PrimaryKey, so Rows.Find takes four values in this order:
            ' ChiavePadre, Sys_NumArc, Sys_Storico, Sys_Identity. Adding or editing a row so that
            ' all four values match another row raises ConstraintException while constraints are
            ' enforced. A table holds one primary key only, so a second constraint added with True
            ' would throw. The constraint can only name columns already in Columns, which is why
            ' it is the last step.
            MyBase.Constraints.Add(New UniqueConstraint("UqcF24_014", New DataColumn() {dcChiavePadre, dcSys_NumArc, dcSys_Storico, dcSys_Identity}, True))

        End Sub

    End Class

End Class
