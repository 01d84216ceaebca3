' Defines the columns and key of the nested strongly typed table _740_072DataTable. InitClass
' creates one DataColumn per field, gives it a CLR type and, for strings, a MaxLength, and appends
' it to Columns; the order of the Add calls fixes each column's ordinal. The dc-prefixed fields it
' fills are the handles the table's other members use to reach columns, so they hold Nothing until
' InitClass has run. No column gets an expression or default, so totals, differences and flags
' hold exactly what code or loaded data writes. A closing primary-key constraint over ChiavePadre,
' ChiaveCustom and Sys_NumArc governs row identity and Rows.Find.
Partial Public Class ds740_072
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class _740_072DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' Builds the whole column set and the key in one pass, and must run once per table
        ''' instance before any row is added. A second call would try to add a column named FLAG
        ''' again, and DataColumnCollection.Add rejects a duplicate name with a
        ''' DuplicateNameException, leaving the table half rebuilt. The steps repeat one pattern:
        ''' create the column, set its limits or markers, then add it. The constraint comes last
        ''' because a UniqueConstraint can only refer to columns that already belong to this table.
        ''' </summary>
        Private Sub InitClass()
            ' Each column uses the four-argument constructor. The first argument is the name used
            ' by Columns lookups, by DataRow indexers that take a name, and in XML output. The
            ' second is the storage type. The third is Nothing for the expression, so the value is
            ' stored rather than computed. The last is MappingType.Element, so DataSet.WriteXml
            ' writes the value as a child element of the row rather than as an attribute. FLAG is
            ' added first, so it has ordinal 0.
            Me.dcFLAG = New System.Data.DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' MaxLength counts characters. Assigning "A" succeeds, but a two-character string
            ' makes the DataRow setter raise an exception, so callers must shorten or check values
            ' before writing. DBNull is still accepted because AllowDBNull keeps its default of
            ' True for this column.
            Me.dcFLAG.MaxLength = 1
            ' Add attaches the column to this table and places it at the next free ordinal. A
            ' DataColumn can belong to only one table at a time, which is why each column here is
            ' a new instance. Moving an Add line shifts the ordinal of every later column, which
            ' affects any code that reads ItemArray or reaches columns by index.
            Me.Columns.Add(Me.dcFLAG)
            ' DatVar is a plain string of at most six characters, and OraVar just below is limited
            ' to four, so the table does no date or time parsing. Any text within the length is
            ' accepted, and sorting or comparing these columns uses string ordering. That ordering
            ' matches chronological order only if the stored format makes the two agree.
            Me.dcDatVar = New System.Data.DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVar.MaxLength = 6
            Me.Columns.Add(Me.dcDatVar)
            Me.dcOraVar = New System.Data.DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            Me.Columns.Add(Me.dcOraVar)
            ' FlagEdit, like FLAG, is a one-character string rather than a Boolean or an Int16.
            ' Its allowed values are whatever single characters the writing code chooses; the
            ' table checks only the length and allows DBNull.
            Me.dcFlagEdit = New System.Data.DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            Me.Columns.Add(Me.dcFlagEdit)
            ' ChiavePadre is the first of the three columns the closing constraint makes into the
            ' primary key. Rows.Find expects key values in constraint order, so ChiavePadre comes
            ' first. Until that constraint is added at the end of this method, the column still
            ' accepts DBNull. Setting the primary key then turns AllowDBNull off for ChiavePadre
            ' and for the other two key columns.
            Me.dcChiavePadre = New System.Data.DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadre.MaxLength = 4
            ' The "PK" entry is only a key and value pair in the column's ExtendedProperties
            ' collection, and ADO.NET attaches no behaviour to it. Uniqueness comes from the
            ' constraint at the end of this method, not from this marker. The collection is keyed,
            ' so adding "PK" a second time to the same column throws. Sys_NumArc, the third key
            ' column, gets no such entry, so code that finds key columns by reading this property
            ' sees only ChiavePadre and ChiaveCustom.
            Me.dcChiavePadre.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcChiavePadre)
            ' ChiaveCustom is the second key part and holds at most three characters. Two rows may
            ' share a ChiavePadre value as long as ChiaveCustom or Sys_NumArc differs. For
            ' example, ("A1","001","001") and ("A1","002","001") can both be stored, but a second
            ' ("A1","001","001") cannot.
            Me.dcChiaveCustom = New System.Data.DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcChiaveCustom)
            ' Provenienza is the first numeric column. Int16 holds whole numbers from -32768 to
            ' 32767. A value outside that range, or text that does not convert to a number, is
            ' rejected with an exception when assigned. No MaxLength is set because that limit
            ' applies only to string columns.
            Me.dcProvenienza = New System.Data.DataColumn("Provenienza", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcProvenienza)
            ' ForzaQuadro and QuadroChiuso, added just below, are separate one-character strings.
            ' No constraint links them, so any pair of values can be stored, including DBNull in
            ' both.
            Me.dcForzaQuadro = New System.Data.DataColumn("ForzaQuadro", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcForzaQuadro.MaxLength = 1
            Me.Columns.Add(Me.dcForzaQuadro)
            Me.dcQuadroChiuso = New System.Data.DataColumn("QuadroChiuso", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcQuadroChiuso.MaxLength = 1
            Me.Columns.Add(Me.dcQuadroChiuso)
            ' Calc_F is an Int16, unlike the string flags FLAG and FlagEdit, so code that tests it
            ' must compare numbers. Assigning the text "1" is converted to the number 1, but a
            ' non-numeric character fails conversion and raises an exception.
            Me.dcCalc_F = New System.Data.DataColumn("Calc_F", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCalc_F)
            ' F1Codif and F1DesAt, added next, have lengths six and 46, the same as CodAteco and
            ' DesAteco further down. The table keeps the two pairs as independent stored columns
            ' and has no expression copying one into the other. Any code that keeps them in step
            ' must do so itself.
            Me.dcF1Codif = New System.Data.DataColumn("F1Codif", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcF1Codif.MaxLength = 6
            Me.Columns.Add(Me.dcF1Codif)
            Me.dcF1DesAt = New System.Data.DataColumn("F1DesAt", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcF1DesAt.MaxLength = 46
            Me.Columns.Add(Me.dcF1DesAt)
            ' CausaEsclStudi is an Int16, so it holds a small whole number but no text. DBNull is
            ' allowed and is distinct from zero, so code that treats "not set" differently from 0
            ' must test IsNull before comparing values.
            Me.dcCausaEsclStudi = New System.Data.DataColumn("CausaEsclStudi", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCausaEsclStudi)
            ' IndAt, CodCom, ComAt, CapAt and ProAt are string columns with limits of 30, 4, 28, 5
            ' and 2 characters. The table checks only the length of each, so cutting or padding
            ' values to fit is the job of the code that writes them.
            Me.dcIndAt = New System.Data.DataColumn("IndAt", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcIndAt.MaxLength = 30
            Me.Columns.Add(Me.dcIndAt)
            Me.dcCodCom = New System.Data.DataColumn("CodCom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodCom.MaxLength = 4
            Me.Columns.Add(Me.dcCodCom)
            Me.dcComAt = New System.Data.DataColumn("ComAt", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcComAt.MaxLength = 28
            Me.Columns.Add(Me.dcComAt)
            ' CapAt is stored as a five-character string rather than a number. Leading zeros and
            ' any other characters are kept exactly as written, and no numeric range applies.
            Me.dcCapAt = New System.Data.DataColumn("CapAt", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCapAt.MaxLength = 5
            Me.Columns.Add(Me.dcCapAt)
            Me.dcProAt = New System.Data.DataColumn("ProAt", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcProAt.MaxLength = 2
            Me.Columns.Add(Me.dcProAt)
            Me.dcCodAteco = New System.Data.DataColumn("CodAteco", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodAteco.MaxLength = 6
            Me.Columns.Add(Me.dcCodAteco)
            Me.dcDesAteco = New System.Data.DataColumn("DesAteco", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDesAteco.MaxLength = 46
            Me.Columns.Add(Me.dcDesAteco)
            ' DatCessAtt is an eight-character string, not a DateTime. The table accepts any text
            ' of eight characters or fewer and leaves checking the format to the code that fills
            ' it.
            Me.dcDatCessAtt = New System.Data.DataColumn("DatCessAtt", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatCessAtt.MaxLength = 8
            Me.Columns.Add(Me.dcDatCessAtt)
            ' ImpScritCont begins a long run of Int64 columns. Int64 holds only whole numbers,
            ' from about minus to plus 9.2 quintillion, so amounts stored here have no fractional
            ' part. Callers whose source values carry decimals decide how to round them before
            ' assigning.
            Me.dcImpScritCont = New System.Data.DataColumn("ImpScritCont", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcImpScritCont)
            ' NumModImpFam is an Int16 count, while ImpFam just below is a one-character string.
            ' No constraint ties them together, so a count can be stored while ImpFam is DBNull,
            ' and the reverse.
            Me.dcNumModImpFam = New System.Data.DataColumn("NumModImpFam", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcNumModImpFam)
            Me.dcImpFam = New System.Data.DataColumn("ImpFam", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcImpFam.MaxLength = 1
            Me.Columns.Add(Me.dcImpFam)
            Me.dcAzCong = New System.Data.DataColumn("AzCong", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcAzCong.MaxLength = 1
            Me.Columns.Add(Me.dcAzCong)
            ' QuotaImpresa is one of the few Decimal columns, so unlike the Int64 amounts around
            ' it, it keeps fractional digits exactly; for example, 33.33 is stored as written. No
            ' range is enforced, so any bound has to be checked by the caller.
            Me.dcQuotaImpresa = New System.Data.DataColumn("QuotaImpresa", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcQuotaImpresa)
            Me.dcNumModACE = New System.Data.DataColumn("NumModACE", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcNumModACE)
            Me.dcRegForfSucc = New System.Data.DataColumn("RegForfSucc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcRegForfSucc.MaxLength = 1
            Me.Columns.Add(Me.dcRegForfSucc)
            ' MaggIVATot and MaggIVAPar are separate Int64 values. Neither is derived from the
            ' other, and the table enforces no ordering or relation between them.
            Me.dcMaggIVATot = New System.Data.DataColumn("MaggIVATot", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcMaggIVATot)
            Me.dcMaggIVAPar = New System.Data.DataColumn("MaggIVAPar", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcMaggIVAPar)
            ' UtileEserc and PerditaEserc sit side by side as two Int64 columns rather than one
            ' signed value. No rule here keeps either of them zero or DBNull when the other is
            ' set, so both can hold values in the same row.
            Me.dcUtileEserc = New System.Data.DataColumn("UtileEserc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcUtileEserc)
            Me.dcPerditaEserc = New System.Data.DataColumn("PerditaEserc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPerditaEserc)
            ' The four CompPos_ columns end with CompPos_TotUnico, but no column here is an
            ' expression column, so that total is not computed from the three before it. If 100,
            ' 50 and 25 are stored in the first three, CompPos_TotUnico still holds only what code
            ' last wrote, whether or not that is 175.
            Me.dcCompPos_AmmortUnico = New System.Data.DataColumn("CompPos_AmmortUnico", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCompPos_AmmortUnico)
            Me.dcCompPos_RettifUnico = New System.Data.DataColumn("CompPos_RettifUnico", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCompPos_RettifUnico)
            Me.dcCompPos_AccantUnico = New System.Data.DataColumn("CompPos_AccantUnico", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCompPos_AccantUnico)
            Me.dcCompPos_TotUnico = New System.Data.DataColumn("CompPos_TotUnico", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCompPos_TotUnico)
            ' PlusvAut_c1 and PlusvAut show a naming pattern that recurs throughout the table: a
            ' stem with a suffix such as _c1 or _c2, next to the bare stem or a TOT column. Each
            ' is an independent stored Int64, and the suffix creates no relation the table knows
            ' about.
            Me.dcPlusvAut_c1 = New System.Data.DataColumn("PlusvAut_c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPlusvAut_c1)
            Me.dcPlusvAut = New System.Data.DataColumn("PlusvAut", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPlusvAut)
            Me.dcContrAut = New System.Data.DataColumn("ContrAut", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcContrAut)
            Me.dcReddTerreni = New System.Data.DataColumn("ReddTerreni", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcReddTerreni)
            Me.dcReddFabb = New System.Data.DataColumn("ReddFabb", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcReddFabb)
            ' TerrFabbr_Flag sits between ReddFabb and ReddImmobiliTOT. Columns named with Flag in
            ' this table are typed Int16 rather than Boolean, so they can hold values other than 0
            ' and 1. A test must compare numbers rather than read the value as True or False.
            Me.dcTerrFabbr_Flag = New System.Data.DataColumn("TerrFabbr_Flag", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcTerrFabbr_Flag)
            Me.dcReddImmobiliTOT = New System.Data.DataColumn("ReddImmobiliTOT", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcReddImmobiliTOT)
            Me.dcSpeImmobili = New System.Data.DataColumn("SpeImmobili", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcSpeImmobili)
            Me.dcRicAltro = New System.Data.DataColumn("RicAltro", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcRicAltro)
            Me.dcAdegParStudi = New System.Data.DataColumn("AdegParStudi", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcAdegParStudi)
            Me.dcRicNoAnnotati = New System.Data.DataColumn("RicNoAnnotati", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcRicNoAnnotati)
            ' Rim92_92b_93_94 starts with a letter and contains only letters, digits and
            ' underscores, so it can appear in DataColumn expressions and DataView RowFilter
            ' strings without brackets.
            Me.dcRim92_92b_93_94 = New System.Data.DataColumn("Rim92_92b_93_94", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcRim92_92b_93_94)
            Me.dcAltriInt = New System.Data.DataColumn("AltriInt", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcAltriInt)
            ' BarArt is a single one-character string among Int64 amounts. Assigning a number such
            ' as 1 is converted to the text "1", while any value whose text is longer than one
            ' character is rejected by MaxLength.
            Me.dcBarArt = New System.Data.DataColumn("BarArt", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcBarArt.MaxLength = 1
            Me.Columns.Add(Me.dcBarArt)
            ' TotOnPas is followed three columns later by TotOnPasDed and TotOnPasInd. None is
            ' computed from the others, so whether the two parts add up to TotOnPas depends
            ' entirely on the code that fills the row.
            Me.dcTotOnPas = New System.Data.DataColumn("TotOnPas", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcTotOnPas)
            Me.dcTotRicComp = New System.Data.DataColumn("TotRicComp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcTotRicComp)
            Me.dcTotRicNoTas = New System.Data.DataColumn("TotRicNoTas", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcTotRicNoTas)
            ' RappDed is Decimal, unlike the Int64 columns on either side, so a value such as
            ' 0.4567 keeps its digits. In Visual Basic, multiplying it by a value read from an
            ' Int64 column gives a Decimal. That result has to be converted explicitly before it
            ' is stored back into an Int64 column here.
            Me.dcRappDed = New System.Data.DataColumn("RappDed", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcRappDed)
            Me.dcTotOnPasDed = New System.Data.DataColumn("TotOnPasDed", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcTotOnPasDed)
            Me.dcTotOnPasInd = New System.Data.DataColumn("TotOnPasInd", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcTotOnPasInd)
            Me.dcIntArt_96_61 = New System.Data.DataColumn("IntArt_96_61", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIntArt_96_61)
            Me.dcIntTOT = New System.Data.DataColumn("IntTOT", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIntTOT)
            Me.dcImpIndedTOT = New System.Data.DataColumn("ImpIndedTOT", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcImpIndedTOT)
            ' OneriInded, OneriDedRedd, OneriAltro and Oneri_c1 come before OneriTOT. No
            ' expression connects them, so changing one part in a row leaves OneriTOT unchanged
            ' until code writes it again.
            Me.dcOneriInded = New System.Data.DataColumn("OneriInded", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcOneriInded)
            Me.dcOneriDedRedd = New System.Data.DataColumn("OneriDedRedd", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcOneriDedRedd)
            Me.dcOneriAltro = New System.Data.DataColumn("OneriAltro", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcOneriAltro)
            Me.dcOneri_c1 = New System.Data.DataColumn("Oneri_c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcOneri_c1)
            Me.dcOneriTOT = New System.Data.DataColumn("OneriTOT", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcOneriTOT)
            Me.dcSpeseArt164 = New System.Data.DataColumn("SpeseArt164", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcSpeseArt164)
            ' AltreMinusv, MinusvNeg, MinusvTOT and MinusvEsenti are signed Int64 columns. No
            ' column here restricts sign, so a negative amount can be stored in any of them,
            ' whatever its name suggests.
            Me.dcAltreMinusv = New System.Data.DataColumn("AltreMinusv", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcAltreMinusv)
            Me.dcMinusvNeg = New System.Data.DataColumn("MinusvNeg", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcMinusvNeg)
            Me.dcMinusvTOT = New System.Data.DataColumn("MinusvTOT", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcMinusvTOT)
            Me.dcMinusvEsenti = New System.Data.DataColumn("MinusvEsenti", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcMinusvEsenti)
            Me.dcAmmNoDedBeniMat = New System.Data.DataColumn("AmmNoDedBeniMat", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcAmmNoDedBeniMat)
            ' The digits in names such as BeniInf516Euro, SpeDedParziale75 and SpeseArt164 are
            ' part of the name only. No value limit or factor is derived from them, and each
            ' column accepts any Int64.
            Me.dcBeniInf516Euro = New System.Data.DataColumn("BeniInf516Euro", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcBeniInf516Euro)
            Me.dcAmmNoDedBeniNoMat = New System.Data.DataColumn("AmmNoDedBeniNoMat", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcAmmNoDedBeniNoMat)
            Me.dcAmmNoDed_c1 = New System.Data.DataColumn("AmmNoDed_c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcAmmNoDed_c1)
            Me.dcAmmNoDed104 = New System.Data.DataColumn("AmmNoDed104", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcAmmNoDed104)
            Me.dcAltriAmmoInded = New System.Data.DataColumn("AltriAmmoInded", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcAltriAmmoInded)
            ' FlagAmmInded is an Int16 placed just before AmmNoDedTOT. Like the other flag
            ' columns, it does not change how the total beside it is stored: AmmNoDedTOT keeps
            ' whatever value is written, whatever the flag holds.
            Me.dcFlagAmmInded = New System.Data.DataColumn("FlagAmmInded", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcFlagAmmInded)
            Me.dcAmmNoDedTOT = New System.Data.DataColumn("AmmNoDedTOT", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcAmmNoDedTOT)
            Me.dcSpeDedParziale = New System.Data.DataColumn("SpeDedParziale", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcSpeDedParziale)
            Me.dcSpeDedParziale75 = New System.Data.DataColumn("SpeDedParziale75", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcSpeDedParziale75)
            Me.dcSpeAlb = New System.Data.DataColumn("SpeAlb", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcSpeAlb)
            Me.dcSpeRappInded = New System.Data.DataColumn("SpeRappInded", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcSpeRappInded)
            Me.dcSpeRappDed100 = New System.Data.DataColumn("SpeRappDed100", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcSpeRappDed100)
            Me.dcSpeseNewCost = New System.Data.DataColumn("SpeseNewCost", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcSpeseNewCost)
            Me.dcRicGestCaratt = New System.Data.DataColumn("RicGestCaratt", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcRicGestCaratt)
            Me.dcRapprLimDed = New System.Data.DataColumn("RapprLimDed", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcRapprLimDed)
            Me.dcSpesePiuEs = New System.Data.DataColumn("SpesePiuEs", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcSpesePiuEs)
            Me.dcCostiInd = New System.Data.DataColumn("CostiInd", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCostiInd)
            Me.dcAltreSpSost = New System.Data.DataColumn("AltreSpSost", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcAltreSpSost)
            Me.dcAltreSpese = New System.Data.DataColumn("AltreSpese", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcAltreSpese)
            ' SpeseRapp_c1 and SpeseRapp_c2 come right before SpeseTOT. The _c1 and _c2 suffixes
            ' here follow the same stem-plus-suffix naming seen elsewhere, and again nothing sums
            ' them.
            Me.dcSpeseRapp_c1 = New System.Data.DataColumn("SpeseRapp_c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcSpeseRapp_c1)
            Me.dcSpeseRapp_c2 = New System.Data.DataColumn("SpeseRapp_c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcSpeseRapp_c2)
            Me.dcSpeseTOT = New System.Data.DataColumn("SpeseTOT", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcSpeseTOT)
            Me.dcSpManutenzione = New System.Data.DataColumn("SpManutenzione", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcSpManutenzione)
            Me.dcAltriAccSval = New System.Data.DataColumn("AltriAccSval", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcAltriAccSval)
            Me.dcArt105_c1 = New System.Data.DataColumn("Art105_c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcArt105_c1)
            ' Art106_c2_Flag is added before Art106_c2, so the flag has the lower ordinal. Code
            ' that walks columns in order meets the flag before the amount it sits beside. The
            ' same flag-first order recurs in several later groups.
            Me.dcArt106_c2_Flag = New System.Data.DataColumn("Art106_c2_Flag", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcArt106_c2_Flag)
            Me.dcArt106_c2 = New System.Data.DataColumn("Art106_c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcArt106_c2)
            Me.dcAccSvalTOT = New System.Data.DataColumn("AccSvalTOT", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcAccSvalTOT)
            Me.dcSpEccQuotaDed = New System.Data.DataColumn("SpEccQuotaDed", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcSpEccQuotaDed)
            ' DiffCambiAum has a counterpart named DiffCambiDim much further down. The two are
            ' unrelated as far as the table is concerned and are far apart in ordinal order, so
            ' code handling both must look each up by name.
            Me.dcDiffCambiAum = New System.Data.DataColumn("DiffCambiAum", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcDiffCambiAum)
            Me.dcCompPosDivAltri = New System.Data.DataColumn("CompPosDivAltri", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCompPosDivAltri)
            Me.dcCompPosDivALTA = New System.Data.DataColumn("CompPosDivALTA", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCompPosDivALTA)
            Me.dcVarDivAum = New System.Data.DataColumn("VarDivAum", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcVarDivAum)
            ' QuoLeaseBk_03 is separated from QuoLeaseBk_04, which is added much later in the
            ' method. Their numeric suffixes do not reflect adjacent ordinals.
            Me.dcQuoLeaseBk_03 = New System.Data.DataColumn("QuoLeaseBk_03", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcQuoLeaseBk_03)
            Me.dcQuoPlusvCess = New System.Data.DataColumn("QuoPlusvCess", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcQuoPlusvCess)
            Me.dcAltriEsPrec = New System.Data.DataColumn("AltriEsPrec", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcAltriEsPrec)
            Me.dcSpeTrasfContab = New System.Data.DataColumn("SpeTrasfContab", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcSpeTrasfContab)
            Me.dcSpeTrasfArt95c4 = New System.Data.DataColumn("SpeTrasfArt95c4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcSpeTrasfArt95c4)
            ' VarAumCod01 begins the series of paired columns: a two-character string VarAumCodNN
            ' followed by an Int64 VarAumValNN with the same suffix. The table does not check that
            ' the text stored in a Cod column matches its suffix, and no constraint requires a
            ' value when a code is present, or the reverse.
            Me.dcVarAumCod01 = New System.Data.DataColumn("VarAumCod01", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcVarAumCod01.MaxLength = 2
            Me.Columns.Add(Me.dcVarAumCod01)
            Me.dcVarAumVal01 = New System.Data.DataColumn("VarAumVal01", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcVarAumVal01)
            ' The suffixes are not contiguous: after 01 comes 03, then 04 to 07, 09, 10, 13 and so
            ' on. Code that builds names by counting upward must allow for gaps.
            ' Columns("VarAumCod02") returns Nothing instead of raising an error, so a missing
            ' check leads to a NullReferenceException later.
            Me.dcVarAumCod03 = New System.Data.DataColumn("VarAumCod03", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcVarAumCod03.MaxLength = 2
            Me.Columns.Add(Me.dcVarAumCod03)
            Me.dcVarAumVal03 = New System.Data.DataColumn("VarAumVal03", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcVarAumVal03)
            Me.dcVarAumCod04 = New System.Data.DataColumn("VarAumCod04", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcVarAumCod04.MaxLength = 2
            Me.Columns.Add(Me.dcVarAumCod04)
            Me.dcVarAumVal04 = New System.Data.DataColumn("VarAumVal04", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcVarAumVal04)
            Me.dcVarAumCod05 = New System.Data.DataColumn("VarAumCod05", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcVarAumCod05.MaxLength = 2
            Me.Columns.Add(Me.dcVarAumCod05)
            Me.dcVarAumVal05 = New System.Data.DataColumn("VarAumVal05", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcVarAumVal05)
            Me.dcVarAumCod06 = New System.Data.DataColumn("VarAumCod06", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcVarAumCod06.MaxLength = 2
            Me.Columns.Add(Me.dcVarAumCod06)
            Me.dcVarAumVal06 = New System.Data.DataColumn("VarAumVal06", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcVarAumVal06)
            Me.dcVarAumCod07 = New System.Data.DataColumn("VarAumCod07", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcVarAumCod07.MaxLength = 2
            Me.Columns.Add(Me.dcVarAumCod07)
            Me.dcVarAumVal07 = New System.Data.DataColumn("VarAumVal07", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcVarAumVal07)
            Me.dcVarAumCod09 = New System.Data.DataColumn("VarAumCod09", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcVarAumCod09.MaxLength = 2
            Me.Columns.Add(Me.dcVarAumCod09)
            Me.dcVarAumVal09 = New System.Data.DataColumn("VarAumVal09", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcVarAumVal09)
            Me.dcVarAumCod10 = New System.Data.DataColumn("VarAumCod10", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcVarAumCod10.MaxLength = 2
            Me.Columns.Add(Me.dcVarAumCod10)
            Me.dcVarAumVal10 = New System.Data.DataColumn("VarAumVal10", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcVarAumVal10)
            Me.dcVarAumCod13 = New System.Data.DataColumn("VarAumCod13", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcVarAumCod13.MaxLength = 2
            Me.Columns.Add(Me.dcVarAumCod13)
            Me.dcVarAumVal13 = New System.Data.DataColumn("VarAumVal13", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcVarAumVal13)
            Me.dcVarAumCod15 = New System.Data.DataColumn("VarAumCod15", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcVarAumCod15.MaxLength = 2
            Me.Columns.Add(Me.dcVarAumCod15)
            Me.dcVarAumVal15 = New System.Data.DataColumn("VarAumVal15", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcVarAumVal15)
            Me.dcVarAumCod17 = New System.Data.DataColumn("VarAumCod17", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcVarAumCod17.MaxLength = 2
            Me.Columns.Add(Me.dcVarAumCod17)
            Me.dcVarAumVal17 = New System.Data.DataColumn("VarAumVal17", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcVarAumVal17)
            Me.dcVarAumCod18 = New System.Data.DataColumn("VarAumCod18", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcVarAumCod18.MaxLength = 2
            Me.Columns.Add(Me.dcVarAumCod18)
            Me.dcVarAumVal18 = New System.Data.DataColumn("VarAumVal18", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcVarAumVal18)
            ' VarAumVal29 has a separately stored companion, VarAumVal29_Ires, added near the end
            ' of the method. Writing one does not update the other.
            Me.dcVarAumCod29 = New System.Data.DataColumn("VarAumCod29", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcVarAumCod29.MaxLength = 2
            Me.Columns.Add(Me.dcVarAumCod29)
            Me.dcVarAumVal29 = New System.Data.DataColumn("VarAumVal29", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcVarAumVal29)
            Me.dcVarAumCod30 = New System.Data.DataColumn("VarAumCod30", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcVarAumCod30.MaxLength = 2
            Me.Columns.Add(Me.dcVarAumCod30)
            Me.dcVarAumVal30 = New System.Data.DataColumn("VarAumVal30", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcVarAumVal30)
            Me.dcVarAumCod33 = New System.Data.DataColumn("VarAumCod33", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcVarAumCod33.MaxLength = 2
            Me.Columns.Add(Me.dcVarAumCod33)
            Me.dcVarAumVal33 = New System.Data.DataColumn("VarAumVal33", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcVarAumVal33)
            Me.dcVarAumCod34 = New System.Data.DataColumn("VarAumCod34", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcVarAumCod34.MaxLength = 2
            Me.Columns.Add(Me.dcVarAumCod34)
            Me.dcVarAumVal34 = New System.Data.DataColumn("VarAumVal34", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcVarAumVal34)
            Me.dcVarAumCod35 = New System.Data.DataColumn("VarAumCod35", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcVarAumCod35.MaxLength = 2
            Me.Columns.Add(Me.dcVarAumCod35)
            Me.dcVarAumVal35 = New System.Data.DataColumn("VarAumVal35", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcVarAumVal35)
            Me.dcVarAumCod39 = New System.Data.DataColumn("VarAumCod39", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcVarAumCod39.MaxLength = 2
            Me.Columns.Add(Me.dcVarAumCod39)
            Me.dcVarAumVal39 = New System.Data.DataColumn("VarAumVal39", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcVarAumVal39)
            Me.dcVarAumCod41 = New System.Data.DataColumn("VarAumCod41", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcVarAumCod41.MaxLength = 2
            Me.Columns.Add(Me.dcVarAumCod41)
            Me.dcVarAumVal41 = New System.Data.DataColumn("VarAumVal41", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcVarAumVal41)
            Me.dcVarAumCod43 = New System.Data.DataColumn("VarAumCod43", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcVarAumCod43.MaxLength = 2
            Me.Columns.Add(Me.dcVarAumCod43)
            Me.dcVarAumVal43 = New System.Data.DataColumn("VarAumVal43", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcVarAumVal43)
            Me.dcVarAumCod44 = New System.Data.DataColumn("VarAumCod44", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcVarAumCod44.MaxLength = 2
            Me.Columns.Add(Me.dcVarAumCod44)
            Me.dcVarAumVal44 = New System.Data.DataColumn("VarAumVal44", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcVarAumVal44)
            Me.dcVarAumCod45 = New System.Data.DataColumn("VarAumCod45", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcVarAumCod45.MaxLength = 2
            Me.Columns.Add(Me.dcVarAumCod45)
            ' FlagVarAumVal45 is inserted between VarAumCod45 and VarAumVal45, breaking the strict
            ' code-then-value alternation. Code that reads the series in pairs by ordinal would
            ' pair the flag with the code and shift every following pair by one. Looking columns
            ' up by name avoids this.
            Me.dcFlagVarAumVal45 = New System.Data.DataColumn("FlagVarAumVal45", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcFlagVarAumVal45)
            Me.dcVarAumVal45 = New System.Data.DataColumn("VarAumVal45", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcVarAumVal45)
            Me.dcVarAumCod46 = New System.Data.DataColumn("VarAumCod46", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcVarAumCod46.MaxLength = 2
            Me.Columns.Add(Me.dcVarAumCod46)
            Me.dcVarAumVal46 = New System.Data.DataColumn("VarAumVal46", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcVarAumVal46)
            Me.dcVarAumCod47 = New System.Data.DataColumn("VarAumCod47", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcVarAumCod47.MaxLength = 2
            Me.Columns.Add(Me.dcVarAumCod47)
            Me.dcVarAumVal47 = New System.Data.DataColumn("VarAumVal47", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcVarAumVal47)
            Me.dcVarAumCod53 = New System.Data.DataColumn("VarAumCod53", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcVarAumCod53.MaxLength = 2
            Me.Columns.Add(Me.dcVarAumCod53)
            Me.dcVarAumVal53 = New System.Data.DataColumn("VarAumVal53", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcVarAumVal53)
            Me.dcVarAumCod54 = New System.Data.DataColumn("VarAumCod54", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcVarAumCod54.MaxLength = 2
            Me.Columns.Add(Me.dcVarAumCod54)
            Me.dcVarAumVal54 = New System.Data.DataColumn("VarAumVal54", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcVarAumVal54)
            Me.dcVarAumCod56 = New System.Data.DataColumn("VarAumCod56", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcVarAumCod56.MaxLength = 2
            Me.Columns.Add(Me.dcVarAumCod56)
            Me.dcVarAumVal56 = New System.Data.DataColumn("VarAumVal56", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcVarAumVal56)
            Me.dcVarAumCod57 = New System.Data.DataColumn("VarAumCod57", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcVarAumCod57.MaxLength = 2
            Me.Columns.Add(Me.dcVarAumCod57)
            Me.dcVarAumVal57 = New System.Data.DataColumn("VarAumVal57", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcVarAumVal57)
            Me.dcVarAumCod58 = New System.Data.DataColumn("VarAumCod58", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcVarAumCod58.MaxLength = 2
            Me.Columns.Add(Me.dcVarAumCod58)
            Me.dcVarAumVal58 = New System.Data.DataColumn("VarAumVal58", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcVarAumVal58)
            Me.dcVarAumCod59 = New System.Data.DataColumn("VarAumCod59", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcVarAumCod59.MaxLength = 2
            Me.Columns.Add(Me.dcVarAumCod59)
            Me.dcVarAumVal59 = New System.Data.DataColumn("VarAumVal59", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcVarAumVal59)
            Me.dcVarAumCod62 = New System.Data.DataColumn("VarAumCod62", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcVarAumCod62.MaxLength = 2
            Me.Columns.Add(Me.dcVarAumCod62)
            Me.dcVarAumVal62 = New System.Data.DataColumn("VarAumVal62", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcVarAumVal62)
            Me.dcVarAumCod63 = New System.Data.DataColumn("VarAumCod63", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcVarAumCod63.MaxLength = 2
            Me.Columns.Add(Me.dcVarAumCod63)
            Me.dcVarAumVal63 = New System.Data.DataColumn("VarAumVal63", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcVarAumVal63)
            Me.dcVarAumCod66 = New System.Data.DataColumn("VarAumCod66", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcVarAumCod66.MaxLength = 2
            Me.Columns.Add(Me.dcVarAumCod66)
            Me.dcVarAumVal66 = New System.Data.DataColumn("VarAumVal66", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcVarAumVal66)
            Me.dcVarAumCod67 = New System.Data.DataColumn("VarAumCod67", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcVarAumCod67.MaxLength = 2
            Me.Columns.Add(Me.dcVarAumCod67)
            Me.dcVarAumVal67 = New System.Data.DataColumn("VarAumVal67", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcVarAumVal67)
            Me.dcVarAumCod68 = New System.Data.DataColumn("VarAumCod68", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcVarAumCod68.MaxLength = 2
            Me.Columns.Add(Me.dcVarAumCod68)
            Me.dcVarAumVal68 = New System.Data.DataColumn("VarAumVal68", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcVarAumVal68)
            Me.dcVarAumCod69 = New System.Data.DataColumn("VarAumCod69", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcVarAumCod69.MaxLength = 2
            Me.Columns.Add(Me.dcVarAumCod69)
            Me.dcVarAumVal69 = New System.Data.DataColumn("VarAumVal69", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcVarAumVal69)
            Me.dcVarAumCod70 = New System.Data.DataColumn("VarAumCod70", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcVarAumCod70.MaxLength = 2
            Me.Columns.Add(Me.dcVarAumCod70)
            Me.dcVarAumVal70 = New System.Data.DataColumn("VarAumVal70", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcVarAumVal70)
            Me.dcVarAumCod71 = New System.Data.DataColumn("VarAumCod71", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcVarAumCod71.MaxLength = 2
            Me.Columns.Add(Me.dcVarAumCod71)
            Me.dcVarAumVal71 = New System.Data.DataColumn("VarAumVal71", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcVarAumVal71)
            ' VarAumCod99 and VarAumVal99 end the series. The two columns added next,
            ' AltreVarAumTOT and VarAumTOT, are stored totals that are not computed from the
            ' values above them.
            Me.dcVarAumCod99 = New System.Data.DataColumn("VarAumCod99", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcVarAumCod99.MaxLength = 2
            Me.Columns.Add(Me.dcVarAumCod99)
            Me.dcVarAumVal99 = New System.Data.DataColumn("VarAumVal99", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcVarAumVal99)
            Me.dcAltreVarAumTOT = New System.Data.DataColumn("AltreVarAumTOT", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcAltreVarAumTOT)
            Me.dcVarAumTOT = New System.Data.DataColumn("VarAumTOT", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcVarAumTOT)
            ' PlusvDim_c1 and PlusvDim mirror the earlier PlusvAut_c1 and PlusvAut in naming. They
            ' are separate columns, far apart in ordinal order, with no link between them.
            Me.dcPlusvDim_c1 = New System.Data.DataColumn("PlusvDim_c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPlusvDim_c1)
            Me.dcPlusvDim = New System.Data.DataColumn("PlusvDim", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPlusvDim)
            Me.dcUtiPar = New System.Data.DataColumn("UtiPar", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcUtiPar)
            Me.dcUtiTraspUnico = New System.Data.DataColumn("UtiTraspUnico", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcUtiTraspUnico)
            Me.dcProvImmNoStrum = New System.Data.DataColumn("ProvImmNoStrum", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcProvImmNoStrum)
            Me.dcUtil95c6 = New System.Data.DataColumn("Util95c6", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcUtil95c6)
            Me.dcQuoDedSpRappr = New System.Data.DataColumn("QuoDedSpRappr", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcQuoDedSpRappr)
            Me.dcSpeNewCostDed = New System.Data.DataColumn("SpeNewCostDed", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcSpeNewCostDed)
            Me.dcSpeAlbDed75 = New System.Data.DataColumn("SpeAlbDed75", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcSpeAlbDed75)
            Me.dcSpesePiuEsDim = New System.Data.DataColumn("SpesePiuEsDim", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcSpesePiuEsDim)
            Me.dcAltreSpeseDim = New System.Data.DataColumn("AltreSpeseDim", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcAltreSpeseDim)
            Me.dcSpRapprDedC1 = New System.Data.DataColumn("SpRapprDedC1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcSpRapprDedC1)
            Me.dcSpRapprDedC2 = New System.Data.DataColumn("SpRapprDedC2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcSpRapprDedC2)
            Me.dcSpRapprDedC4 = New System.Data.DataColumn("SpRapprDedC4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcSpRapprDedC4)
            ' ProvNoCompAltro, ProvNoCompDaRQ and ProvNoCompUnico are three independent Int64
            ' columns. ProvNoComp_Ires, added much later, is a fourth separate column that shares
            ' the stem.
            Me.dcProvNoCompAltro = New System.Data.DataColumn("ProvNoCompAltro", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcProvNoCompAltro)
            Me.dcProvNoCompDaRQ = New System.Data.DataColumn("ProvNoCompDaRQ", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcProvNoCompDaRQ)
            Me.dcProvNoCompUnico = New System.Data.DataColumn("ProvNoCompUnico", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcProvNoCompUnico)
            Me.dcDiffCambiDim = New System.Data.DataColumn("DiffCambiDim", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcDiffCambiDim)
            Me.dcPlusvPartEs_DivSucc = New System.Data.DataColumn("PlusvPartEs_DivSucc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPlusvPartEs_DivSucc)
            Me.dcPlusvPartEs_BlackLis = New System.Data.DataColumn("PlusvPartEs_BlackLis", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPlusvPartEs_BlackLis)
            Me.dcPlusvPartEs_Unico = New System.Data.DataColumn("PlusvPartEs_Unico", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPlusvPartEs_Unico)
            Me.dcDivIncassati = New System.Data.DataColumn("DivIncassati", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcDivIncassati)
            Me.dcDivEsclusi_DivSucc = New System.Data.DataColumn("DivEsclusi_DivSucc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcDivEsclusi_DivSucc)
            ' DivInc_BlackList, DivEscl_BlackList and DivEsclusi_BlackList are distinct columns
            ' whose names differ by a few letters. Column lookup by name ignores case but not
            ' spelling, so the exact name decides which value is read.
            Me.dcDivInc_BlackList = New System.Data.DataColumn("DivInc_BlackList", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcDivInc_BlackList)
            Me.dcDivEscl_BlackList = New System.Data.DataColumn("DivEscl_BlackList", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcDivEscl_BlackList)
            Me.dcDivEsclusi_BlackList = New System.Data.DataColumn("DivEsclusi_BlackList", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcDivEsclusi_BlackList)
            Me.dcDivEsclusi_Unico = New System.Data.DataColumn("DivEsclusi_Unico", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcDivEsclusi_Unico)
            Me.dcUtiPrivUnico = New System.Data.DataColumn("UtiPrivUnico", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcUtiPrivUnico)
            Me.dcBonusCapEsente = New System.Data.DataColumn("BonusCapEsente", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcBonusCapEsente)
            Me.dcPatentBox_c2 = New System.Data.DataColumn("PatentBox_c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPatentBox_c2)
            Me.dcDocumentazione = New System.Data.DataColumn("Documentazione", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcDocumentazione)
            Me.dcEsNaviPescaC5 = New System.Data.DataColumn("EsNaviPescaC5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcEsNaviPescaC5)
            Me.dcNaviRegistroInt = New System.Data.DataColumn("NaviRegistroInt", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcNaviRegistroInt)
            Me.dcNaviCrociera = New System.Data.DataColumn("NaviCrociera", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcNaviCrociera)
            Me.dcAttTrasfTerrStato = New System.Data.DataColumn("AttTrasfTerrStato", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcAttTrasfTerrStato)
            Me.dcReddEsenteTOT = New System.Data.DataColumn("ReddEsenteTOT", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcReddEsenteTOT)
            ' NumGGIta and NumGGEst are Int16, so each can hold at most 32767. Storing a larger
            ' count raises an exception on assignment instead of wrapping around.
            Me.dcNumGGIta = New System.Data.DataColumn("NumGGIta", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcNumGGIta)
            Me.dcNumGGEst = New System.Data.DataColumn("NumGGEst", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcNumGGEst)
            Me.dcC06SpeseMan = New System.Data.DataColumn("C06SpeseMan", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcC06SpeseMan)
            Me.dcC10AltriCompNeg_PF = New System.Data.DataColumn("C10AltriCompNeg_PF", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcC10AltriCompNeg_PF)
            Me.dcC10CompNeg_PF = New System.Data.DataColumn("C10CompNeg_PF", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcC10CompNeg_PF)
            ' BILANCI_Ric85 is written in upper case, but DataColumnCollection finds it
            ' case-insensitively when no other name differs from it only by case, so
            ' Columns("bilanci_ric85") returns the same column. XML output still uses the exact
            ' casing given here.
            Me.dcBILANCI_Ric85 = New System.Data.DataColumn("BILANCI_Ric85", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcBILANCI_Ric85)
            Me.dcDedCarb = New System.Data.DataColumn("DedCarb", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcDedCarb)
            Me.dcImuVersata = New System.Data.DataColumn("ImuVersata", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcImuVersata)
            ' NumGGCom99 and NumGGIta99, added a few lines apart, are Int16 like the other NumGG
            ' columns. The 99 suffix is only part of the name and sets no limit.
            Me.dcNumGGCom99 = New System.Data.DataColumn("NumGGCom99", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcNumGGCom99)
            ' FlagDedArt66c5 and FlagDedRegione are Int16 flags placed before DedForfAut and
            ' DedAutoRegione respectively. Each amount column is stored independently of its flag.
            Me.dcFlagDedArt66c5 = New System.Data.DataColumn("FlagDedArt66c5", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcFlagDedArt66c5)
            Me.dcDedForfAut = New System.Data.DataColumn("DedForfAut", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcDedForfAut)
            Me.dcNumGGIta99 = New System.Data.DataColumn("NumGGIta99", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcNumGGIta99)
            Me.dcFlagDedRegione = New System.Data.DataColumn("FlagDedRegione", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcFlagDedRegione)
            Me.dcDedAutoRegione = New System.Data.DataColumn("DedAutoRegione", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcDedAutoRegione)
            Me.dcVarDivSucc99 = New System.Data.DataColumn("VarDivSucc99", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcVarDivSucc99)
            Me.dcCreImp99 = New System.Data.DataColumn("CreImp99", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCreImp99)
            Me.dcImpIndirEsPrec = New System.Data.DataColumn("ImpIndirEsPrec", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcImpIndirEsPrec)
            Me.dcCostiEsPrec = New System.Data.DataColumn("CostiEsPrec", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCostiEsPrec)
            ' QuoLeaseBk_04 is added here, far from QuoLeaseBk_03, so the two have distant
            ' ordinals even though their names suggest a pair.
            Me.dcQuoLeaseBk_04 = New System.Data.DataColumn("QuoLeaseBk_04", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcQuoLeaseBk_04)
            ' VarDimCod01 opens a second code-and-value series built like the VarAum one: a
            ' two-character string code followed by an Int64 value with the same suffix. Its
            ' suffixes are also non-contiguous and differ from those of the VarAum series.
            Me.dcVarDimCod01 = New System.Data.DataColumn("VarDimCod01", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod01.MaxLength = 2
            Me.Columns.Add(Me.dcVarDimCod01)
            Me.dcVarDimVal01 = New System.Data.DataColumn("VarDimVal01", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcVarDimVal01)
            Me.dcVarDimCod03 = New System.Data.DataColumn("VarDimCod03", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod03.MaxLength = 2
            Me.Columns.Add(Me.dcVarDimCod03)
            ' FlagCod03 sits between VarDimCod03 and VarDimVal03, so this series breaks strict
            ' alternation right at its second entry. Any pairwise reading by ordinal goes out of
            ' step from here on.
            Me.dcFlagCod03 = New System.Data.DataColumn("FlagCod03", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcFlagCod03)
            Me.dcVarDimVal03 = New System.Data.DataColumn("VarDimVal03", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcVarDimVal03)
            Me.dcVarDimCod04 = New System.Data.DataColumn("VarDimCod04", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod04.MaxLength = 2
            Me.Columns.Add(Me.dcVarDimCod04)
            Me.dcVarDimVal04 = New System.Data.DataColumn("VarDimVal04", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcVarDimVal04)
            Me.dcVarDimCod05 = New System.Data.DataColumn("VarDimCod05", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod05.MaxLength = 2
            Me.Columns.Add(Me.dcVarDimCod05)
            Me.dcVarDimVal05 = New System.Data.DataColumn("VarDimVal05", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcVarDimVal05)
            Me.dcVarDimCod06 = New System.Data.DataColumn("VarDimCod06", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod06.MaxLength = 2
            Me.Columns.Add(Me.dcVarDimCod06)
            Me.dcVarDimVal06 = New System.Data.DataColumn("VarDimVal06", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcVarDimVal06)
            Me.dcVarDimCod10 = New System.Data.DataColumn("VarDimCod10", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod10.MaxLength = 2
            Me.Columns.Add(Me.dcVarDimCod10)
            Me.dcVarDimVal10 = New System.Data.DataColumn("VarDimVal10", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcVarDimVal10)
            Me.dcVarDimCod12 = New System.Data.DataColumn("VarDimCod12", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod12.MaxLength = 2
            Me.Columns.Add(Me.dcVarDimCod12)
            ' FlagIrapVirtuale10 is placed between VarDimCod12 and VarDimVal12, not next to
            ' VarDimCod10. A column's position does not follow the number in its name, so lookups
            ' by name are the reliable way to reach it.
            Me.dcFlagIrapVirtuale10 = New System.Data.DataColumn("FlagIrapVirtuale10", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcFlagIrapVirtuale10)
            Me.dcVarDimVal12 = New System.Data.DataColumn("VarDimVal12", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcVarDimVal12)
            Me.dcVarDimCod14 = New System.Data.DataColumn("VarDimCod14", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod14.MaxLength = 2
            Me.Columns.Add(Me.dcVarDimCod14)
            Me.dcVarDimVal14 = New System.Data.DataColumn("VarDimVal14", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcVarDimVal14)
            Me.dcVarDimCod15 = New System.Data.DataColumn("VarDimCod15", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod15.MaxLength = 2
            Me.Columns.Add(Me.dcVarDimCod15)
            Me.dcVarDimVal15 = New System.Data.DataColumn("VarDimVal15", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcVarDimVal15)
            Me.dcVarDimCod21 = New System.Data.DataColumn("VarDimCod21", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod21.MaxLength = 2
            Me.Columns.Add(Me.dcVarDimCod21)
            Me.dcVarDimVal21 = New System.Data.DataColumn("VarDimVal21", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcVarDimVal21)
            Me.dcVarDimCod24 = New System.Data.DataColumn("VarDimCod24", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod24.MaxLength = 2
            Me.Columns.Add(Me.dcVarDimCod24)
            Me.dcVarDimVal24 = New System.Data.DataColumn("VarDimVal24", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcVarDimVal24)
            Me.dcVarDimCod25 = New System.Data.DataColumn("VarDimCod25", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod25.MaxLength = 2
            Me.Columns.Add(Me.dcVarDimCod25)
            Me.dcVarDimVal25 = New System.Data.DataColumn("VarDimVal25", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcVarDimVal25)
            Me.dcVarDimCod28 = New System.Data.DataColumn("VarDimCod28", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod28.MaxLength = 2
            Me.Columns.Add(Me.dcVarDimCod28)
            Me.dcVarDimVal28 = New System.Data.DataColumn("VarDimVal28", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcVarDimVal28)
            Me.dcVarDimCod29 = New System.Data.DataColumn("VarDimCod29", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod29.MaxLength = 2
            Me.Columns.Add(Me.dcVarDimCod29)
            Me.dcVarDimVal29 = New System.Data.DataColumn("VarDimVal29", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcVarDimVal29)
            Me.dcVarDimCod31 = New System.Data.DataColumn("VarDimCod31", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod31.MaxLength = 2
            Me.Columns.Add(Me.dcVarDimCod31)
            Me.dcVarDimVal31 = New System.Data.DataColumn("VarDimVal31", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcVarDimVal31)
            Me.dcVarDimCod32 = New System.Data.DataColumn("VarDimCod32", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod32.MaxLength = 2
            Me.Columns.Add(Me.dcVarDimCod32)
            Me.dcVarDimVal32 = New System.Data.DataColumn("VarDimVal32", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcVarDimVal32)
            Me.dcVarDimCod33 = New System.Data.DataColumn("VarDimCod33", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod33.MaxLength = 2
            Me.Columns.Add(Me.dcVarDimCod33)
            ' FlagIrapCod33 lies between VarDimCod33 and VarDimVal33, another Int16 flag inside a
            ' code-and-value pair.
            Me.dcFlagIrapCod33 = New System.Data.DataColumn("FlagIrapCod33", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcFlagIrapCod33)
            Me.dcVarDimVal33 = New System.Data.DataColumn("VarDimVal33", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcVarDimVal33)
            Me.dcVarDimCod34 = New System.Data.DataColumn("VarDimCod34", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod34.MaxLength = 2
            Me.Columns.Add(Me.dcVarDimCod34)
            Me.dcVarDimVal34 = New System.Data.DataColumn("VarDimVal34", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcVarDimVal34)
            Me.dcVarDimCod40 = New System.Data.DataColumn("VarDimCod40", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod40.MaxLength = 2
            Me.Columns.Add(Me.dcVarDimCod40)
            Me.dcVarDimVal40 = New System.Data.DataColumn("VarDimVal40", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcVarDimVal40)
            Me.dcVarDimCod41 = New System.Data.DataColumn("VarDimCod41", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod41.MaxLength = 2
            Me.Columns.Add(Me.dcVarDimCod41)
            ' FlagVarDimVal41 lies between VarDimCod41 and VarDimVal41, matching the position of
            ' FlagVarAumVal45 in the earlier series.
            Me.dcFlagVarDimVal41 = New System.Data.DataColumn("FlagVarDimVal41", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcFlagVarDimVal41)
            Me.dcVarDimVal41 = New System.Data.DataColumn("VarDimVal41", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcVarDimVal41)
            Me.dcVarDimCod43 = New System.Data.DataColumn("VarDimCod43", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod43.MaxLength = 2
            Me.Columns.Add(Me.dcVarDimCod43)
            Me.dcVarDimVal43 = New System.Data.DataColumn("VarDimVal43", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcVarDimVal43)
            Me.dcVarDimCod44 = New System.Data.DataColumn("VarDimCod44", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod44.MaxLength = 2
            Me.Columns.Add(Me.dcVarDimCod44)
            Me.dcVarDimVal44 = New System.Data.DataColumn("VarDimVal44", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcVarDimVal44)
            Me.dcVarDimCod47 = New System.Data.DataColumn("VarDimCod47", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod47.MaxLength = 2
            Me.Columns.Add(Me.dcVarDimCod47)
            Me.dcVarDimVal47 = New System.Data.DataColumn("VarDimVal47", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcVarDimVal47)
            Me.dcVarDimCod50 = New System.Data.DataColumn("VarDimCod50", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod50.MaxLength = 2
            Me.Columns.Add(Me.dcVarDimCod50)
            Me.dcVarDimVal50 = New System.Data.DataColumn("VarDimVal50", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcVarDimVal50)
            Me.dcVarDimCod53 = New System.Data.DataColumn("VarDimCod53", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod53.MaxLength = 2
            Me.Columns.Add(Me.dcVarDimCod53)
            Me.dcVarDimVal53 = New System.Data.DataColumn("VarDimVal53", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcVarDimVal53)
            Me.dcVarDimCod55 = New System.Data.DataColumn("VarDimCod55", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod55.MaxLength = 2
            Me.Columns.Add(Me.dcVarDimCod55)
            Me.dcVarDimVal55 = New System.Data.DataColumn("VarDimVal55", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcVarDimVal55)
            Me.dcVarDimCod56 = New System.Data.DataColumn("VarDimCod56", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod56.MaxLength = 2
            Me.Columns.Add(Me.dcVarDimCod56)
            Me.dcVarDimVal56 = New System.Data.DataColumn("VarDimVal56", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcVarDimVal56)
            Me.dcVarDimCod57 = New System.Data.DataColumn("VarDimCod57", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod57.MaxLength = 2
            Me.Columns.Add(Me.dcVarDimCod57)
            Me.dcVarDimVal57 = New System.Data.DataColumn("VarDimVal57", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcVarDimVal57)
            Me.dcVarDimCod58 = New System.Data.DataColumn("VarDimCod58", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod58.MaxLength = 2
            Me.Columns.Add(Me.dcVarDimCod58)
            Me.dcVarDimVal58 = New System.Data.DataColumn("VarDimVal58", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcVarDimVal58)
            Me.dcVarDimCod59 = New System.Data.DataColumn("VarDimCod59", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod59.MaxLength = 2
            Me.Columns.Add(Me.dcVarDimCod59)
            Me.dcVarDimVal59 = New System.Data.DataColumn("VarDimVal59", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcVarDimVal59)
            Me.dcVarDimCod60 = New System.Data.DataColumn("VarDimCod60", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod60.MaxLength = 2
            Me.Columns.Add(Me.dcVarDimCod60)
            Me.dcVarDimVal60 = New System.Data.DataColumn("VarDimVal60", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcVarDimVal60)
            Me.dcVarDimCod61 = New System.Data.DataColumn("VarDimCod61", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod61.MaxLength = 2
            Me.Columns.Add(Me.dcVarDimCod61)
            Me.dcVarDimVal61 = New System.Data.DataColumn("VarDimVal61", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcVarDimVal61)
            Me.dcVarDimCod62 = New System.Data.DataColumn("VarDimCod62", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod62.MaxLength = 2
            Me.Columns.Add(Me.dcVarDimCod62)
            Me.dcVarDimVal62 = New System.Data.DataColumn("VarDimVal62", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcVarDimVal62)
            Me.dcVarDimCod63 = New System.Data.DataColumn("VarDimCod63", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod63.MaxLength = 2
            Me.Columns.Add(Me.dcVarDimCod63)
            Me.dcVarDimVal63 = New System.Data.DataColumn("VarDimVal63", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcVarDimVal63)
            Me.dcVarDimCod66 = New System.Data.DataColumn("VarDimCod66", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod66.MaxLength = 2
            Me.Columns.Add(Me.dcVarDimCod66)
            Me.dcVarDimVal66 = New System.Data.DataColumn("VarDimVal66", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcVarDimVal66)
            Me.dcVarDimCod67 = New System.Data.DataColumn("VarDimCod67", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod67.MaxLength = 2
            Me.Columns.Add(Me.dcVarDimCod67)
            Me.dcVarDimVal67 = New System.Data.DataColumn("VarDimVal67", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcVarDimVal67)
            Me.dcVarDimCod68 = New System.Data.DataColumn("VarDimCod68", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod68.MaxLength = 2
            Me.Columns.Add(Me.dcVarDimCod68)
            Me.dcVarDimVal68 = New System.Data.DataColumn("VarDimVal68", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcVarDimVal68)
            Me.dcVarDimCod69 = New System.Data.DataColumn("VarDimCod69", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod69.MaxLength = 2
            Me.Columns.Add(Me.dcVarDimCod69)
            Me.dcVarDimVal69 = New System.Data.DataColumn("VarDimVal69", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcVarDimVal69)
            Me.dcVarDimCod71 = New System.Data.DataColumn("VarDimCod71", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod71.MaxLength = 2
            Me.Columns.Add(Me.dcVarDimCod71)
            Me.dcVarDimVal71 = New System.Data.DataColumn("VarDimVal71", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcVarDimVal71)
            Me.dcVarDimCod75 = New System.Data.DataColumn("VarDimCod75", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod75.MaxLength = 2
            Me.Columns.Add(Me.dcVarDimCod75)
            Me.dcVarDimVal75 = New System.Data.DataColumn("VarDimVal75", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcVarDimVal75)
            Me.dcVarDimCod76 = New System.Data.DataColumn("VarDimCod76", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod76.MaxLength = 2
            Me.Columns.Add(Me.dcVarDimCod76)
            Me.dcVarDimVal76 = New System.Data.DataColumn("VarDimVal76", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcVarDimVal76)
            Me.dcVarDimCod77 = New System.Data.DataColumn("VarDimCod77", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod77.MaxLength = 2
            Me.Columns.Add(Me.dcVarDimCod77)
            Me.dcVarDimVal77 = New System.Data.DataColumn("VarDimVal77", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcVarDimVal77)
            Me.dcVarDimCod79 = New System.Data.DataColumn("VarDimCod79", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod79.MaxLength = 2
            Me.Columns.Add(Me.dcVarDimCod79)
            Me.dcVarDimVal79 = New System.Data.DataColumn("VarDimVal79", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcVarDimVal79)
            Me.dcVarDimCod80 = New System.Data.DataColumn("VarDimCod80", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod80.MaxLength = 2
            Me.Columns.Add(Me.dcVarDimCod80)
            Me.dcVarDimVal80 = New System.Data.DataColumn("VarDimVal80", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcVarDimVal80)
            ' VarDimVal81 is added without a VarDimCod81 beside it, so this value column stands
            ' alone between the 80 and 82 pairs. Code that derives a value column name from a code
            ' column name will not reach it.
            Me.dcVarDimVal81 = New System.Data.DataColumn("VarDimVal81", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcVarDimVal81)
            Me.dcVarDimCod82 = New System.Data.DataColumn("VarDimCod82", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod82.MaxLength = 2
            Me.Columns.Add(Me.dcVarDimCod82)
            Me.dcVarDimVal82 = New System.Data.DataColumn("VarDimVal82", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcVarDimVal82)
            Me.dcVarDimCod83 = New System.Data.DataColumn("VarDimCod83", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod83.MaxLength = 2
            Me.Columns.Add(Me.dcVarDimCod83)
            Me.dcVarDimVal83 = New System.Data.DataColumn("VarDimVal83", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcVarDimVal83)
            Me.dcVarDimCod85 = New System.Data.DataColumn("VarDimCod85", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod85.MaxLength = 2
            Me.Columns.Add(Me.dcVarDimCod85)
            Me.dcVarDimVal85 = New System.Data.DataColumn("VarDimVal85", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcVarDimVal85)
            Me.dcVarDimCod86 = New System.Data.DataColumn("VarDimCod86", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod86.MaxLength = 2
            Me.Columns.Add(Me.dcVarDimCod86)
            Me.dcVarDimVal86 = New System.Data.DataColumn("VarDimVal86", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcVarDimVal86)
            Me.dcVarDimCod89 = New System.Data.DataColumn("VarDimCod89", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod89.MaxLength = 2
            Me.Columns.Add(Me.dcVarDimCod89)
            Me.dcVarDimVal89 = New System.Data.DataColumn("VarDimVal89", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcVarDimVal89)
            Me.dcVarDimCod91 = New System.Data.DataColumn("VarDimCod91", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod91.MaxLength = 2
            Me.Columns.Add(Me.dcVarDimCod91)
            Me.dcVarDimVal91 = New System.Data.DataColumn("VarDimVal91", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcVarDimVal91)
            Me.dcVarDimCod92 = New System.Data.DataColumn("VarDimCod92", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod92.MaxLength = 2
            Me.Columns.Add(Me.dcVarDimCod92)
            Me.dcVarDimVal92 = New System.Data.DataColumn("VarDimVal92", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcVarDimVal92)
            Me.dcVarDimCod93 = New System.Data.DataColumn("VarDimCod93", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod93.MaxLength = 2
            Me.Columns.Add(Me.dcVarDimCod93)
            Me.dcVarDimVal93 = New System.Data.DataColumn("VarDimVal93", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcVarDimVal93)
            Me.dcVarDimCod94 = New System.Data.DataColumn("VarDimCod94", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod94.MaxLength = 2
            Me.Columns.Add(Me.dcVarDimCod94)
            Me.dcVarDimVal94 = New System.Data.DataColumn("VarDimVal94", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcVarDimVal94)
            Me.dcVarDimCod98 = New System.Data.DataColumn("VarDimCod98", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod98.MaxLength = 2
            Me.Columns.Add(Me.dcVarDimCod98)
            Me.dcVarDimVal98 = New System.Data.DataColumn("VarDimVal98", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcVarDimVal98)
            Me.dcVarDimCod99 = New System.Data.DataColumn("VarDimCod99", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod99.MaxLength = 2
            Me.Columns.Add(Me.dcVarDimCod99)
            Me.dcVarDimVal99 = New System.Data.DataColumn("VarDimVal99", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcVarDimVal99)
            ' AltreVarDimTOT and VarDimTOT close the second series as stored Int64 totals. As with
            ' VarAumTOT, their contents come only from code writing them.
            Me.dcAltreVarDimTOT = New System.Data.DataColumn("AltreVarDimTOT", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcAltreVarDimTOT)
            Me.dcVarDimTOT = New System.Data.DataColumn("VarDimTOT", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcVarDimTOT)
            ' SommaAlg has later relatives SommaAlg_Rid and SommaAlgIres. The table stores all
            ' three separately, and none is computed from another.
            Me.dcSommaAlg = New System.Data.DataColumn("SommaAlg", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcSommaAlg)
            Me.dcReddPart_c1 = New System.Data.DataColumn("ReddPart_c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcReddPart_c1)
            Me.dcReddPart_c2 = New System.Data.DataColumn("ReddPart_c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcReddPart_c2)
            Me.dcReddPart_c3 = New System.Data.DataColumn("ReddPart_c3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcReddPart_c3)
            Me.dcReddPart_c3A = New System.Data.DataColumn("ReddPart_c3A", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcReddPart_c3A)
            Me.dcReddPart_c3B = New System.Data.DataColumn("ReddPart_c3B", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcReddPart_c3B)
            Me.dcReddPart_c3C = New System.Data.DataColumn("ReddPart_c3C", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcReddPart_c3C)
            ' ReddPartCPB is an Int16 placed between ReddPart_c3C and ReddPart_TOT. Code that sums
            ' the ReddPart columns by ordinal range would include this flag-like value, so such
            ' sums should pick columns by name.
            Me.dcReddPartCPB = New System.Data.DataColumn("ReddPartCPB", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcReddPartCPB)
            Me.dcReddPart_TOT = New System.Data.DataColumn("ReddPart_TOT", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcReddPart_TOT)
            Me.dcPerdPart_c1 = New System.Data.DataColumn("PerdPart_c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPerdPart_c1)
            Me.dcPerdPart_c2 = New System.Data.DataColumn("PerdPart_c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPerdPart_c2)
            Me.dcPerdPart_c2A = New System.Data.DataColumn("PerdPart_c2A", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPerdPart_c2A)
            Me.dcPerdPart_TOT = New System.Data.DataColumn("PerdPart_TOT", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPerdPart_TOT)
            Me.dcPerditeNoComp = New System.Data.DataColumn("PerditeNoComp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPerditeNoComp)
            ' ReddLordo_c2 gets a companion flag, FlagReddLordo_c2, only near the end of the
            ' method. The flag's ordinal is therefore far from the value's, unlike the flag-first
            ' groups elsewhere.
            Me.dcReddLordo_c2 = New System.Data.DataColumn("ReddLordo_c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcReddLordo_c2)
            Me.dcPerditeNoCompIlli = New System.Data.DataColumn("PerditeNoCompIlli", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPerditeNoCompIlli)
            Me.dcErogLib_c1 = New System.Data.DataColumn("ErogLib_c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErogLib_c1)
            ' ErogLib_c2 likewise has its flag, ErogLib_c2_Flag, added much later. The value
            ' column can be set or read without the flag existing beside it in ordinal order.
            Me.dcErogLib_c2 = New System.Data.DataColumn("ErogLib_c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErogLib_c2)
            Me.dcProvEse_c1 = New System.Data.DataColumn("ProvEse_c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcProvEse_c1)
            Me.dcProvEse_c2 = New System.Data.DataColumn("ProvEse_c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcProvEse_c2)
            ' Impatriati is an Int16, while ReddImpatriati, added further down, is an Int64. The
            ' similar names carry different types, so a value valid for one may not fit the other.
            Me.dcImpatriati = New System.Data.DataColumn("Impatriati", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcImpatriati)
            Me.dcReddPerd_EncSpPf = New System.Data.DataColumn("ReddPerd_EncSpPf", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcReddPerd_EncSpPf)
            Me.dcConReddMin = New System.Data.DataColumn("ConReddMin", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcConReddMin)
            Me.dcConPerdNoComp = New System.Data.DataColumn("ConPerdNoComp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcConPerdNoComp)
            Me.dcConPerdNoComp_Ill = New System.Data.DataColumn("ConPerdNoComp_Ill", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcConPerdNoComp_Ill)
            Me.dcRedEffettCPB = New System.Data.DataColumn("RedEffettCPB", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcRedEffettCPB)
            Me.dcSogliaMinCPB = New System.Data.DataColumn("SogliaMinCPB", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcSogliaMinCPB)
            ' ConiugaleReddEff, ConiugaleSoglCPB, ConiugalePerdCPB and ConiugalePF form a group of
            ' four Int64 columns. Each has a same-stem column ending in Ires later in the method,
            ' which is stored separately.
            Me.dcConiugaleReddEff = New System.Data.DataColumn("ConiugaleReddEff", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcConiugaleReddEff)
            Me.dcConiugaleSoglCPB = New System.Data.DataColumn("ConiugaleSoglCPB", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcConiugaleSoglCPB)
            Me.dcConiugalePerdCPB = New System.Data.DataColumn("ConiugalePerdCPB", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcConiugalePerdCPB)
            Me.dcConiugalePF = New System.Data.DataColumn("ConiugalePF", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcConiugalePF)
            Me.dcPlusvAziendaTit = New System.Data.DataColumn("PlusvAziendaTit", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPlusvAziendaTit)
            ' F49Bar is a one-character string and F49DiCui beside it an Int64. As with the other
            ' string and number pairs, no constraint ties their values together.
            Me.dcF49Bar = New System.Data.DataColumn("F49Bar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcF49Bar.MaxLength = 1
            Me.Columns.Add(Me.dcF49Bar)
            Me.dcF49DiCui = New System.Data.DataColumn("F49DiCui", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcF49DiCui)
            Me.dcImprReddMin = New System.Data.DataColumn("ImprReddMin", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcImprReddMin)
            Me.dcImpPerdNoComp = New System.Data.DataColumn("ImpPerdNoComp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcImpPerdNoComp)
            Me.dcImpPerdNoComp_Ill = New System.Data.DataColumn("ImpPerdNoComp_Ill", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcImpPerdNoComp_Ill)
            Me.dcReddEstero = New System.Data.DataColumn("ReddEstero", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcReddEstero)
            Me.dcReddImpatriati = New System.Data.DataColumn("ReddImpatriati", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcReddImpatriati)
            Me.dcReddImprPF = New System.Data.DataColumn("ReddImprPF", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcReddImprPF)
            Me.dcPerditeAnno = New System.Data.DataColumn("PerditeAnno", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPerditeAnno)
            Me.dcPerditeComp_c2 = New System.Data.DataColumn("PerditeComp_c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPerditeComp_c2)
            Me.dcPerditeComp_c3 = New System.Data.DataColumn("PerditeComp_c3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPerditeComp_c3)
            Me.dcPerditeComp_c4 = New System.Data.DataColumn("PerditeComp_c4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPerditeComp_c4)
            Me.dcReddito_ENC_PF = New System.Data.DataColumn("Reddito_ENC_PF", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcReddito_ENC_PF)
            ' RitNoUtil_Flag and RitNonUtil are spelled differently apart from the suffix, so a
            ' name built by removing "_Flag" from the flag's name does not find the value column.
            Me.dcRitNoUtil_Flag = New System.Data.DataColumn("RitNoUtil_Flag", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcRitNoUtil_Flag)
            Me.dcRitNonUtil = New System.Data.DataColumn("RitNonUtil", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcRitNonUtil)
            ' Filler01 and Filler02 are ordinary Int64 columns. They are stored, serialized and
            ' counted in ordinals exactly like the others, so removing them would shift every
            ' later ordinal.
            Me.dcFiller01 = New System.Data.DataColumn("Filler01", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcFiller01)
            Me.dcFiller02 = New System.Data.DataColumn("Filler02", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcFiller02)
            ' FlagCredACEInn precedes CredACEInn and CredACEInnDiCui. This begins a run of value
            ' and DiCui column pairs, each stored independently, with no check that a DiCui value
            ' stays below its partner.
            Me.dcFlagCredACEInn = New System.Data.DataColumn("FlagCredACEInn", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcFlagCredACEInn)
            Me.dcCredACEInn = New System.Data.DataColumn("CredACEInn", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCredACEInn)
            Me.dcCredACEInnDiCui = New System.Data.DataColumn("CredACEInnDiCui", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCredACEInnDiCui)
            Me.dcRecuperoZES = New System.Data.DataColumn("RecuperoZES", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcRecuperoZES)
            Me.dcRecuperoZESDiCui = New System.Data.DataColumn("RecuperoZESDiCui", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcRecuperoZESDiCui)
            Me.dcImpSostCPB = New System.Data.DataColumn("ImpSostCPB", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcImpSostCPB)
            Me.dcImpSostCPBDiCui = New System.Data.DataColumn("ImpSostCPBDiCui", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcImpSostCPBDiCui)
            Me.dcReddAgeZES = New System.Data.DataColumn("ReddAgeZES", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcReddAgeZES)
            Me.dcReddAgeZESDiCui = New System.Data.DataColumn("ReddAgeZESDiCui", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcReddAgeZESDiCui)
            Me.dcReddEsenteZFU = New System.Data.DataColumn("ReddEsenteZFU", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcReddEsenteZFU)
            Me.dcReddZFUDicuiColl = New System.Data.DataColumn("ReddZFUDicuiColl", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcReddZFUDicuiColl)
            ' Situazione is an Int16. Its allowed values are not limited by the table beyond the
            ' Int16 range.
            Me.dcSituazione = New System.Data.DataColumn("Situazione", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcSituazione)
            ' The AV_ columns come in C1 and C2 pairs of Int64 values. F52c5Man and F52c5, added a
            ' few lines down, are inserted between the fondo/estero/altri pairs and the ritenute
            ' pairs, so the AV_ group is not contiguous by ordinal.
            Me.dcAV_CreFondC1 = New System.Data.DataColumn("AV_CreFondC1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcAV_CreFondC1)
            Me.dcAV_CreFondC2 = New System.Data.DataColumn("AV_CreFondC2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcAV_CreFondC2)
            Me.dcAV_CreEsteroC1 = New System.Data.DataColumn("AV_CreEsteroC1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcAV_CreEsteroC1)
            Me.dcAV_CreEsteroC2 = New System.Data.DataColumn("AV_CreEsteroC2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcAV_CreEsteroC2)
            Me.dcAV_CreAltriC1 = New System.Data.DataColumn("AV_CreAltriC1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcAV_CreAltriC1)
            Me.dcAV_CreAltriC2 = New System.Data.DataColumn("AV_CreAltriC2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcAV_CreAltriC2)
            Me.dcF52c5Man = New System.Data.DataColumn("F52c5Man", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcF52c5Man)
            Me.dcF52c5 = New System.Data.DataColumn("F52c5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcF52c5)
            Me.dcAV_RitC1 = New System.Data.DataColumn("AV_RitC1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcAV_RitC1)
            Me.dcAV_RitC2 = New System.Data.DataColumn("AV_RitC2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcAV_RitC2)
            Me.dcAV_EccTrasC1 = New System.Data.DataColumn("AV_EccTrasC1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcAV_EccTrasC1)
            Me.dcAV_EccTrasC2 = New System.Data.DataColumn("AV_EccTrasC2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcAV_EccTrasC2)
            Me.dcAV_AccTrasC1 = New System.Data.DataColumn("AV_AccTrasC1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcAV_AccTrasC1)
            Me.dcAV_AccTrasC2 = New System.Data.DataColumn("AV_AccTrasC2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcAV_AccTrasC2)
            Me.dcAV_ImpEstereC1 = New System.Data.DataColumn("AV_ImpEstereC1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcAV_ImpEstereC1)
            Me.dcAV_ImpEstereC2 = New System.Data.DataColumn("AV_ImpEstereC2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcAV_ImpEstereC2)
            Me.dcSommaAlg_Rid = New System.Data.DataColumn("SommaAlg_Rid", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcSommaAlg_Rid)
            ' VarDim28_Ires and VarAumVal29_Ires use different name patterns from their
            ' counterparts VarDimVal28 and VarAumVal29. The suffix alone does not link the
            ' mirrored columns to their originals.
            Me.dcVarDim28_Ires = New System.Data.DataColumn("VarDim28_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcVarDim28_Ires)
            Me.dcVarAumVal29_Ires = New System.Data.DataColumn("VarAumVal29_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcVarAumVal29_Ires)
            Me.dcProvNoComp_Ires = New System.Data.DataColumn("ProvNoComp_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcProvNoComp_Ires)
            ' VarDimValDeduzNewAss is a single Int64 outside the numbered VarDim series. Code
            ' walking that series by suffix will not include it.
            Me.dcVarDimValDeduzNewAss = New System.Data.DataColumn("VarDimValDeduzNewAss", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcVarDimValDeduzNewAss)
            Me.dcSommaAlgIres = New System.Data.DataColumn("SommaAlgIres", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcSommaAlgIres)
            ' The columns from here through Reddito_ENC_PFIres repeat earlier stems with an Ires
            ' ending. Names are not formed by simply appending Ires: ConPerdNoComp_Ill becomes
            ' ConPNoComp_I_Ires, and PerditeNoCompIlli has PerdNoCompIlliIres. Any mapping between
            ' the two sets must be written out name by name.
            Me.dcReddPart_c1Ires = New System.Data.DataColumn("ReddPart_c1Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcReddPart_c1Ires)
            Me.dcReddPart_c2Ires = New System.Data.DataColumn("ReddPart_c2Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcReddPart_c2Ires)
            Me.dcReddPart_c3Ires = New System.Data.DataColumn("ReddPart_c3Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcReddPart_c3Ires)
            Me.dcReddPart_c3AIres = New System.Data.DataColumn("ReddPart_c3AIres", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcReddPart_c3AIres)
            Me.dcReddPart_c3BIres = New System.Data.DataColumn("ReddPart_c3BIres", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcReddPart_c3BIres)
            Me.dcReddPart_c3CIres = New System.Data.DataColumn("ReddPart_c3CIres", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcReddPart_c3CIres)
            Me.dcReddPart_TOTIres = New System.Data.DataColumn("ReddPart_TOTIres", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcReddPart_TOTIres)
            Me.dcPerdPart_c1Ires = New System.Data.DataColumn("PerdPart_c1Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPerdPart_c1Ires)
            Me.dcPerdPart_c2Ires = New System.Data.DataColumn("PerdPart_c2Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPerdPart_c2Ires)
            Me.dcPerdPart_c2AIres = New System.Data.DataColumn("PerdPart_c2AIres", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPerdPart_c2AIres)
            Me.dcPerdPart_TOTIres = New System.Data.DataColumn("PerdPart_TOTIres", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPerdPart_TOTIres)
            Me.dcPerditeNoCompIres = New System.Data.DataColumn("PerditeNoCompIres", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPerditeNoCompIres)
            Me.dcPerdNoCompIlliIres = New System.Data.DataColumn("PerdNoCompIlliIres", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPerdNoCompIlliIres)
            Me.dcReddLordo_c2Ires = New System.Data.DataColumn("ReddLordo_c2Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcReddLordo_c2Ires)
            Me.dcErogLib_c2Ires = New System.Data.DataColumn("ErogLib_c2Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErogLib_c2Ires)
            Me.dcProvEse_c2Ires = New System.Data.DataColumn("ProvEse_c2Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcProvEse_c2Ires)
            Me.dcReddPerd_EncSpPfIres = New System.Data.DataColumn("ReddPerd_EncSpPfIres", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcReddPerd_EncSpPfIres)
            Me.dcPlusvAzTit_Ires = New System.Data.DataColumn("PlusvAzTit_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPlusvAzTit_Ires)
            Me.dcConReddMinIres = New System.Data.DataColumn("ConReddMinIres", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcConReddMinIres)
            Me.dcConPerdNoCompIres = New System.Data.DataColumn("ConPerdNoCompIres", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcConPerdNoCompIres)
            Me.dcConPNoComp_I_Ires = New System.Data.DataColumn("ConPNoComp_I_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcConPNoComp_I_Ires)
            Me.dcConRedEffettCPBIres = New System.Data.DataColumn("ConRedEffettCPBIres", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcConRedEffettCPBIres)
            Me.dcConiugaleReddEffIres = New System.Data.DataColumn("ConiugaleReddEffIres", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcConiugaleReddEffIres)
            Me.dcConiugaleSoglCPBIres = New System.Data.DataColumn("ConiugaleSoglCPBIres", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcConiugaleSoglCPBIres)
            Me.dcConiugalePerdCPBIres = New System.Data.DataColumn("ConiugalePerdCPBIres", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcConiugalePerdCPBIres)
            Me.dcConiugalePFIres = New System.Data.DataColumn("ConiugalePFIres", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcConiugalePFIres)
            Me.dcImprReddMinIres = New System.Data.DataColumn("ImprReddMinIres", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcImprReddMinIres)
            Me.dcImpPerdNoCompIres = New System.Data.DataColumn("ImpPerdNoCompIres", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcImpPerdNoCompIres)
            ' PerdNoCompIlliImpr sits among the Ires columns but has no Ires ending. Code that
            ' selects this group by that ending would leave it out.
            Me.dcPerdNoCompIlliImpr = New System.Data.DataColumn("PerdNoCompIlliImpr", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPerdNoCompIlliImpr)
            Me.dcImpPNoCom_I_Ires = New System.Data.DataColumn("ImpPNoCom_I_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcImpPNoCom_I_Ires)
            Me.dcReddEstero_Ires = New System.Data.DataColumn("ReddEstero_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcReddEstero_Ires)
            Me.dcReddImpatriatiIres = New System.Data.DataColumn("ReddImpatriatiIres", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcReddImpatriatiIres)
            Me.dcReddImprPFIres = New System.Data.DataColumn("ReddImprPFIres", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcReddImprPFIres)
            Me.dcPerditeAnnoIres = New System.Data.DataColumn("PerditeAnnoIres", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPerditeAnnoIres)
            Me.dcPerditeComp_c2Ires = New System.Data.DataColumn("PerditeComp_c2Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPerditeComp_c2Ires)
            Me.dcPerditeComp_c3Ires = New System.Data.DataColumn("PerditeComp_c3Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPerditeComp_c3Ires)
            Me.dcPerditeComp_c4Ires = New System.Data.DataColumn("PerditeComp_c4Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPerditeComp_c4Ires)
            Me.dcReddito_ENC_PFIres = New System.Data.DataColumn("Reddito_ENC_PFIres", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcReddito_ENC_PFIres)
            Me.dcPlusvRat_c1 = New System.Data.DataColumn("PlusvRat_c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPlusvRat_c1)
            Me.dcPlusvRat_c2 = New System.Data.DataColumn("PlusvRat_c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPlusvRat_c2)
            Me.dcQuotaPlusv_c1 = New System.Data.DataColumn("QuotaPlusv_c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcQuotaPlusv_c1)
            Me.dcQuotaPlusv_c2 = New System.Data.DataColumn("QuotaPlusv_c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcQuotaPlusv_c2)
            ' NumModUtiliEst is an Int16 count before TotUtiliDistribuiti, TotCredRedditi and
            ' TotCredUtiliDist. The totals are not derived from the count or from any other
            ' column.
            Me.dcNumModUtiliEst = New System.Data.DataColumn("NumModUtiliEst", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcNumModUtiliEst)
            Me.dcTotUtiliDistribuiti = New System.Data.DataColumn("TotUtiliDistribuiti", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcTotUtiliDistribuiti)
            Me.dcTotCredRedditi = New System.Data.DataColumn("TotCredRedditi", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcTotCredRedditi)
            Me.dcTotCredUtiliDist = New System.Data.DataColumn("TotCredUtiliDist", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcTotCredUtiliDist)
            Me.dcNumModAccCeduto = New System.Data.DataColumn("NumModAccCeduto", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcNumModAccCeduto)
            Me.dcTotAccontoCeduto = New System.Data.DataColumn("TotAccontoCeduto", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcTotAccontoCeduto)
            ' SpNewCostEsPrec, SpNewCostEsCorr, SpNewCostImpDed and SpNewCostResiduo are
            ' independent Int64 columns. A residual value is not computed from the others here:
            ' with 300 and 200 stored in the first two and 100 in ImpDed, SpNewCostResiduo holds
            ' only what code assigns.
            Me.dcSpNewCostEsPrec = New System.Data.DataColumn("SpNewCostEsPrec", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcSpNewCostEsPrec)
            Me.dcSpNewCostEsCorr = New System.Data.DataColumn("SpNewCostEsCorr", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcSpNewCostEsCorr)
            Me.dcSpNewCostImpDed = New System.Data.DataColumn("SpNewCostImpDed", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcSpNewCostImpDed)
            Me.dcSpNewCostResiduo = New System.Data.DataColumn("SpNewCostResiduo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcSpNewCostResiduo)
            Me.dcCR_AmmCompC1 = New System.Data.DataColumn("CR_AmmCompC1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCR_AmmCompC1)
            Me.dcCR_AmmCompC2 = New System.Data.DataColumn("CR_AmmCompC2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCR_AmmCompC2)
            ' The CR_ group mixes Int16 flag columns and Int64 values, with each flag added just
            ' before its value. The flag names differ in case: CR_PerditeC1_Flag versus
            ' CR_SvalC2_flag. Lookups by name still work because they ignore case, but the field
            ' names differ in the same way.
            Me.dcCR_PerditeC1_Flag = New System.Data.DataColumn("CR_PerditeC1_Flag", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCR_PerditeC1_Flag)
            Me.dcCR_PerditeC1 = New System.Data.DataColumn("CR_PerditeC1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCR_PerditeC1)
            Me.dcCR_PerditeC2_Flag = New System.Data.DataColumn("CR_PerditeC2_Flag", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCR_PerditeC2_Flag)
            Me.dcCR_PerditeC2 = New System.Data.DataColumn("CR_PerditeC2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCR_PerditeC2)
            Me.dcCR_DifferC1 = New System.Data.DataColumn("CR_DifferC1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCR_DifferC1)
            Me.dcCR_DifferC2 = New System.Data.DataColumn("CR_DifferC2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCR_DifferC2)
            Me.dcCR_SvalC1 = New System.Data.DataColumn("CR_SvalC1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCR_SvalC1)
            Me.dcCR_SvalC2_flag = New System.Data.DataColumn("CR_SvalC2_flag", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCR_SvalC2_flag)
            Me.dcCR_SvalC2 = New System.Data.DataColumn("CR_SvalC2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCR_SvalC2)
            Me.dcCR_RivCreC1 = New System.Data.DataColumn("CR_RivCreC1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCR_RivCreC1)
            Me.dcCR_RisFinC1 = New System.Data.DataColumn("CR_RisFinC1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCR_RisFinC1)
            Me.dcCR_RisFinC2_flag = New System.Data.DataColumn("CR_RisFinC2_flag", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCR_RisFinC2_flag)
            Me.dcCR_RisFinC2 = New System.Data.DataColumn("CR_RisFinC2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCR_RisFinC2)
            Me.dcCR_ValoreC1 = New System.Data.DataColumn("CR_ValoreC1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCR_ValoreC1)
            Me.dcCR_ValoreC2_Flag = New System.Data.DataColumn("CR_ValoreC2_Flag", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCR_ValoreC2_Flag)
            Me.dcCR_ValoreC2 = New System.Data.DataColumn("CR_ValoreC2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCR_ValoreC2)
            ' Columns ending in _Bil, _Fis and _Diff form triples, and Totale_Diff follows them.
            ' The differences are stored, not computed: with SvalCred_Bil 100 and SvalCred_Fis 80,
            ' SvalCred_Diff is not set to 20 by the table. It keeps whatever code writes.
            Me.dcPerditaCrediti_Bil = New System.Data.DataColumn("PerditaCrediti_Bil", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPerditaCrediti_Bil)
            Me.dcPerditaCrediti_Fis = New System.Data.DataColumn("PerditaCrediti_Fis", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPerditaCrediti_Fis)
            Me.dcUtilFondo_Bil = New System.Data.DataColumn("UtilFondo_Bil", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcUtilFondo_Bil)
            Me.dcPerdNoRil_Bil = New System.Data.DataColumn("PerdNoRil_Bil", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPerdNoRil_Bil)
            Me.dcPerdNoRil_Fis = New System.Data.DataColumn("PerdNoRil_Fis", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPerdNoRil_Fis)
            Me.dcPerditaDed_Bil = New System.Data.DataColumn("PerditaDed_Bil", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPerditaDed_Bil)
            Me.dcPerditaDed_Fis = New System.Data.DataColumn("PerditaDed_Fis", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPerditaDed_Fis)
            Me.dcPerditaDed_Diff = New System.Data.DataColumn("PerditaDed_Diff", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPerditaDed_Diff)
            Me.dcSvalCred_Bil = New System.Data.DataColumn("SvalCred_Bil", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcSvalCred_Bil)
            Me.dcSvalCred_Fis = New System.Data.DataColumn("SvalCred_Fis", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcSvalCred_Fis)
            Me.dcSvalCred_Diff = New System.Data.DataColumn("SvalCred_Diff", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcSvalCred_Diff)
            Me.dcSvalCredFin_Bil = New System.Data.DataColumn("SvalCredFin_Bil", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcSvalCredFin_Bil)
            Me.dcSvalCredFin_Fis = New System.Data.DataColumn("SvalCredFin_Fis", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcSvalCredFin_Fis)
            Me.dcSvalCredFin_Diff = New System.Data.DataColumn("SvalCredFin_Diff", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcSvalCredFin_Diff)
            Me.dcTotale_Diff = New System.Data.DataColumn("Totale_Diff", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcTotale_Diff)
            Me.dcErogLib_c2_Flag = New System.Data.DataColumn("ErogLib_c2_Flag", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErogLib_c2_Flag)
            ' RicVendPrest, AltriRicProv and TotDettRicProv are Decimal rather than Int64, so
            ' fractional amounts survive. Copying them into the Int64 columns elsewhere requires
            ' an explicit conversion and a decision on rounding.
            Me.dcRicVendPrest = New System.Data.DataColumn("RicVendPrest", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcRicVendPrest)
            Me.dcAltriRicProv = New System.Data.DataColumn("AltriRicProv", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcAltriRicProv)
            Me.dcTotDettRicProv = New System.Data.DataColumn("TotDettRicProv", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcTotDettRicProv)
            Me.dcSvalCredEsPrec_Bil = New System.Data.DataColumn("SvalCredEsPrec_Bil", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcSvalCredEsPrec_Bil)
            Me.dcSvalCredEsPrec_Fis = New System.Data.DataColumn("SvalCredEsPrec_Fis", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcSvalCredEsPrec_Fis)
            Me.dcSvalCredEsPrec_Diff = New System.Data.DataColumn("SvalCredEsPrec_Diff", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcSvalCredEsPrec_Diff)
            Me.dcAccIndVarCred_Diff = New System.Data.DataColumn("AccIndVarCred_Diff", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcAccIndVarCred_Diff)
            Me.dcPlusvDedCessAz = New System.Data.DataColumn("PlusvDedCessAz", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPlusvDedCessAz)
            ' NumModZES is an Int16 count added far from the ZES amount columns earlier in the
            ' method.
            Me.dcNumModZES = New System.Data.DataColumn("NumModZES", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcNumModZES)
            ' RedditoCPB_25 is an 18-character string, not a number, so the table accepts text and
            ' does no numeric check. Values longer than 18 characters are rejected on assignment.
            Me.dcRedditoCPB_25 = New System.Data.DataColumn("RedditoCPB_25", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcRedditoCPB_25.MaxLength = 18
            Me.Columns.Add(Me.dcRedditoCPB_25)
            ' FlagReddLordo_c2 and FlagReddLordo_c2Ires are Int16 flags appended here, far from
            ' the ReddLordo_c2 and ReddLordo_c2Ires columns they are named after.
            Me.dcFlagReddLordo_c2 = New System.Data.DataColumn("FlagReddLordo_c2", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcFlagReddLordo_c2)
            Me.dcFlagReddLordo_c2Ires = New System.Data.DataColumn("FlagReddLordo_c2Ires", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcFlagReddLordo_c2Ires)
            ' AccettProposta is a one-character string rather than a Boolean, so its values are
            ' whatever single characters the code writing it uses.
            Me.dcAccettProposta = New System.Data.DataColumn("AccettProposta", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcAccettProposta.MaxLength = 1
            Me.Columns.Add(Me.dcAccettProposta)
            ' TassReddConc_Calc and TassReddConc_Combo are separate Int16 columns. Storing a value
            ' in one does not change the other.
            Me.dcTassReddConc_Calc = New System.Data.DataColumn("TassReddConc_Calc", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcTassReddConc_Calc)
            Me.dcTassReddConc_Combo = New System.Data.DataColumn("TassReddConc_Combo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcTassReddConc_Combo)
            Me.dcP04Reddito = New System.Data.DataColumn("P04Reddito", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcP04Reddito)
            ' CP_ReddConc and CP_ReddAnteRett are Decimal, while the CP1_ columns that follow are
            ' mostly Int64. Moving values between the two groups needs explicit conversion.
            Me.dcCP_ReddConc = New System.Data.DataColumn("CP_ReddConc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCP_ReddConc)
            Me.dcCP_ReddAnteRett = New System.Data.DataColumn("CP_ReddAnteRett", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCP_ReddAnteRett)
            Me.dcCP_TassReddConc = New System.Data.DataColumn("CP_TassReddConc", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCP_TassReddConc)
            Me.dcSoggOutRegimeF = New System.Data.DataColumn("SoggOutRegimeF", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSoggOutRegimeF.MaxLength = 1
            Me.Columns.Add(Me.dcSoggOutRegimeF)
            Me.dcCP1_ReddConc = New System.Data.DataColumn("CP1_ReddConc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCP1_ReddConc)
            Me.dcCP1_ReddAnteCPB = New System.Data.DataColumn("CP1_ReddAnteCPB", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCP1_ReddAnteCPB)
            Me.dcCP1_Imponibile = New System.Data.DataColumn("CP1_Imponibile", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCP1_Imponibile)
            ' CP1_IndiceISA is Decimal and keeps fractional digits. CP1_Aliquota, two columns
            ' later, is Int16 and stores whole numbers only, so a fractional value cannot be
            ' stored there exactly.
            Me.dcCP1_IndiceISA = New System.Data.DataColumn("CP1_IndiceISA", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCP1_IndiceISA)
            Me.dcCP1_Aliquota_Flag = New System.Data.DataColumn("CP1_Aliquota_Flag", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCP1_Aliquota_Flag)
            Me.dcCP1_Aliquota = New System.Data.DataColumn("CP1_Aliquota", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCP1_Aliquota)
            Me.dcCP1_Imposta = New System.Data.DataColumn("CP1_Imposta", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCP1_Imposta)
            Me.dcCP1_Imposta31 = New System.Data.DataColumn("CP1_Imposta31", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCP1_Imposta31)
            ' NumModImpSost is an Int16 count stored next to TotImposta. The total is not computed
            ' from the count or from the CP1_ columns above.
            Me.dcNumModImpSost = New System.Data.DataColumn("NumModImpSost", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcNumModImpSost)
            Me.dcTotImposta = New System.Data.DataColumn("TotImposta", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcTotImposta)
            ' The CP6 block pairs an Int16 CalcCP6_ column with an Int64 CP6_ value of the same
            ' stem, with the Calc column added first each time. Code that reads the block two
            ' columns at a time relies on this strict alternation, which holds through
            ' CP6_PerdPartec.
            Me.dcCalcCP6_Plusv = New System.Data.DataColumn("CalcCP6_Plusv", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCalcCP6_Plusv)
            Me.dcCP6_Plusv = New System.Data.DataColumn("CP6_Plusv", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCP6_Plusv)
            Me.dcCalcCP6_SopAttive = New System.Data.DataColumn("CalcCP6_SopAttive", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCalcCP6_SopAttive)
            Me.dcCP6_SopAttive = New System.Data.DataColumn("CP6_SopAttive", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCP6_SopAttive)
            Me.dcCalcCP6_ReddPartec = New System.Data.DataColumn("CalcCP6_ReddPartec", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCalcCP6_ReddPartec)
            Me.dcCP6_ReddPartec = New System.Data.DataColumn("CP6_ReddPartec", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCP6_ReddPartec)
            Me.dcCalcCP6_UtiliDistr = New System.Data.DataColumn("CalcCP6_UtiliDistr", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCalcCP6_UtiliDistr)
            Me.dcCP6_UtiliDistr = New System.Data.DataColumn("CP6_UtiliDistr", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCP6_UtiliDistr)
            Me.dcCalcCP6_Minus = New System.Data.DataColumn("CalcCP6_Minus", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCalcCP6_Minus)
            Me.dcCP6_Minus = New System.Data.DataColumn("CP6_Minus", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCP6_Minus)
            Me.dcCalcCP6_SopPassive = New System.Data.DataColumn("CalcCP6_SopPassive", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCalcCP6_SopPassive)
            Me.dcCP6_SopPassive = New System.Data.DataColumn("CP6_SopPassive", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCP6_SopPassive)
            Me.dcCalcCP6_PerdCred = New System.Data.DataColumn("CalcCP6_PerdCred", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCalcCP6_PerdCred)
            Me.dcCP6_PerdCred = New System.Data.DataColumn("CP6_PerdCred", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCP6_PerdCred)
            Me.dcCalcCP6_PerdPartec = New System.Data.DataColumn("CalcCP6_PerdPartec", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCalcCP6_PerdPartec)
            Me.dcCP6_PerdPartec = New System.Data.DataColumn("CP6_PerdPartec", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCP6_PerdPartec)
            ' CP7_ReddConc and CP7_Variaz have no Calc column, while CP7_ReddMin does. The CP7
            ' group does not follow the CP6 alternation, so positional pairing stops here.
            Me.dcCP7_ReddConc = New System.Data.DataColumn("CP7_ReddConc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCP7_ReddConc)
            Me.dcCP7_Variaz = New System.Data.DataColumn("CP7_Variaz", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCP7_Variaz)
            Me.dcCalcCP7_ReddMin = New System.Data.DataColumn("CalcCP7_ReddMin", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCalcCP7_ReddMin)
            Me.dcCP7_ReddMin = New System.Data.DataColumn("CP7_ReddMin", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCP7_ReddMin)
            Me.dcCP7_SogliaCPB = New System.Data.DataColumn("CP7_SogliaCPB", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCP7_SogliaCPB)
            Me.dcCP7_ReddConcRett = New System.Data.DataColumn("CP7_ReddConcRett", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCP7_ReddConcRett)
            Me.dcCP7_PerdNoComp = New System.Data.DataColumn("CP7_PerdNoComp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCP7_PerdNoComp)
            ' CP11_Cessazione and CP11_Decadenza are Int16, while CP11_Anno, added just after, is
            ' a four-character string. Year values are kept as text and not checked as numbers.
            Me.dcCP11_Cessazione = New System.Data.DataColumn("CP11_Cessazione", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCP11_Cessazione)
            Me.dcCP11_Decadenza = New System.Data.DataColumn("CP11_Decadenza", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCP11_Decadenza)
            Me.dcCP11_Anno = New System.Data.DataColumn("CP11_Anno", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCP11_Anno.MaxLength = 4
            Me.Columns.Add(Me.dcCP11_Anno)
            ' The five TotRett columns are stored Int64 totals with no expression linking them to
            ' the CP6 values above.
            Me.dcTotRettPlusv = New System.Data.DataColumn("TotRettPlusv", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcTotRettPlusv)
            Me.dcTotRettSopravvAtt = New System.Data.DataColumn("TotRettSopravvAtt", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcTotRettSopravvAtt)
            Me.dcTotRettMinusv = New System.Data.DataColumn("TotRettMinusv", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcTotRettMinusv)
            Me.dcTotRettSopravvPass = New System.Data.DataColumn("TotRettSopravvPass", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcTotRettSopravvPass)
            Me.dcTotRettPerdCred = New System.Data.DataColumn("TotRettPerdCred", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcTotRettPerdCred)
            ' RedditoCPB25 differs from RedditoCPB_25 only by the underscore. Name lookup ignores
            ' case but not underscores, so the two are distinct columns that can hold different
            ' values. RedditoCPB_26, added just after, is a third 18-character string.
            Me.dcRedditoCPB25 = New System.Data.DataColumn("RedditoCPB25", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcRedditoCPB25.MaxLength = 18
            Me.Columns.Add(Me.dcRedditoCPB25)
            Me.dcRedditoCPB_26 = New System.Data.DataColumn("RedditoCPB_26", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcRedditoCPB_26.MaxLength = 18
            Me.Columns.Add(Me.dcRedditoCPB_26)
            ' Sys_NumArc is a three-character string and the third primary key column. Because it
            ' gets no "PK" extended property, code that reads that marker to find the key misses
            ' it. The constraint still includes it, so it cannot be DBNull once the constraint is
            ' added.
            Me.dcSys_NumArc = New System.Data.DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            Me.Columns.Add(Me.dcSys_NumArc)
            ' Sys_Identity is generated by the DataTable. With AutoIncrementSeed 1 and
            ' AutoIncrementStep 1, the first new row added gets 1, the second 2, the third 3.
            ' AllowDBNull is False, but the generated value fills the column, so callers need not
            ' set it. It is not part of the primary key, so equal Sys_Identity values are not what
            ' the key rejects.
            Me.dcSys_Identity = New System.Data.DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = false
            Me.dcSys_Identity.AutoIncrement = true
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            Me.Columns.Add(Me.dcSys_Identity)
            ' Sys_NumDic disallows DBNull but has no default value or auto-increment. A new row
            ' whose Sys_NumDic is left unset is refused with a NoNullAllowedException when added
            ' to the table, so callers must assign it before Rows.Add.
            Me.dcSys_NumDic = New System.Data.DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumDic.AllowDBNull = false
            Me.Columns.Add(Me.dcSys_NumDic)
            ' The UniqueConstraint named Uqc740_072, with isPrimaryKey True, becomes the table's
            ' PrimaryKey over ChiavePadre, ChiaveCustom and Sys_NumArc, in that order. Adding a
            ' row whose triple matches an existing one raises a ConstraintException. Rows.Find
            ' takes the three values in this order. How string keys compare depends on the table's
            ' CaseSensitive setting: when it is False, "a1" and "A1" count as the same key. The
            ' table has no rows when the constraint is added, so adding it cannot fail on existing
            ' data.
            Me.Constraints.Add(New System.Data.UniqueConstraint("Uqc740_072", New System.Data.DataColumn() {Me.dcChiavePadre, Me.dcChiaveCustom, Me.dcSys_NumArc}, true))
        End Sub
        
    End Class
    
End Class
