Partial Public Class ds740_003
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _740_003DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements IEnumerable

        ''' <summary>
        ''' Builds the full column set of the table in one fixed order and then adds the key
        ''' constraint. Columns.Add appends, so each column's ordinal is its position here: 6 header
        ''' columns (0 to 5), 11 spouse columns (6 to 16), 15 slots of 17 columns each (17 to 271)
        ''' and 10 trailing columns (272 to 281), 282 in all. Anything that reads columns by
        ''' position depends on this order, and inserting a column shifts every later ordinal. The
        ''' string given to each DataColumn is the name used by DataRow lookups. Because of
        ''' MappingType.Element, it is also the XML element name on WriteXml and ReadXml, so
        ''' renaming one breaks both. Every column passes Nothing as its expression, so all values
        ''' are stored, never computed.
        ''' </summary>
        Private Sub InitClass()
            ' FLAG is added first and takes ordinal 0. The field dcFLAG and Columns("FLAG") refer
            ' to the same DataColumn object, so a property changed through one is seen through the
            ' other. Name lookup in Columns ignores case when only one column matches, so
            ' Columns("flag") also finds this column. The XML element still uses the exact casing
            ' given here.
            dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, MappingType.Element)
            ' MaxLength counts characters. Assigning a longer string to a String column throws an
            ' ArgumentException rather than truncating, so every value written must already fit;
            ' here that is one character. MaxLength is set only on String columns because ADO.NET
            ' rejects a non-negative MaxLength on any other type.
            dcFLAG.MaxLength = 1
            ' Columns.Add throws a DuplicateNameException when a column with the same name is
            ' already in the collection. InitClass can therefore run only once on a given table
            ' instance. A second call fails at this first Add, with dcFLAG already pointing at a
            ' new column that never joined the table.
            Columns.Add(dcFLAG)
            ' DatVar and OraVar are plain strings of at most 6 and 4 characters. Nothing at table
            ' level checks their content or format.
            dcDatVar = New DataColumn("DatVar", GetType(String), Nothing, MappingType.Element)
            ' DatVar takes ordinal 1. A six-character value is stored exactly as given, and a
            ' seven-character value throws on assignment.
            dcDatVar.MaxLength = 6
            Columns.Add(dcDatVar)
            ' OraVar takes ordinal 2. A value shorter than four characters is stored as it is;
            ' nothing pads it to the full length, so readers cannot assume exactly four
            ' characters.
            dcOraVar = New DataColumn("OraVar", GetType(String), Nothing, MappingType.Element)
            dcOraVar.MaxLength = 4
            Columns.Add(dcOraVar)
            ' FlagEdit, at ordinal 3, is a column separate from FLAG at ordinal 0, and writing one
            ' leaves the other unchanged.
            dcFlagEdit = New DataColumn("FlagEdit", GetType(String), Nothing, MappingType.Element)
            dcFlagEdit.MaxLength = 1
            Columns.Add(dcFlagEdit)
            ' ChiavePadre is the first part of the three-column key. It allows at most 4
            ' characters and becomes non-nullable once the constraint at the end of this method is
            ' added.
            dcChiavePadre = New DataColumn("ChiavePadre", GetType(String), Nothing, MappingType.Element)
            ' ChiavePadre sits at ordinal 4 and ChiaveCustom at 5, but the third key column,
            ' Sys_NumArc, is at ordinal 279. The key is therefore not a contiguous run of
            ' ordinals, and code that reads the key by position needs all three ordinals.
            dcChiavePadre.MaxLength = 4
            ' The "PK" entry is metadata only. ADO.NET carries ExtendedProperties along but does
            ' not act on them, so this entry neither makes the column a key nor forbids nulls. Key
            ' behaviour comes from the constraint at the end of this method, which also covers
            ' Sys_NumArc.
            dcChiavePadre.ExtendedProperties.Add("PK", True)
            ' ExtendedProperties is a PropertyCollection, which derives from Hashtable. Add throws
            ' an ArgumentException if the key already exists, so "PK" can be added to a given
            ' column only once; later code must assign through the indexer to change it.
            Columns.Add(dcChiavePadre)
            ' ChiaveCustom takes ordinal 5, the last header column. Together with ChiavePadre's 4
            ' characters, the two header key parts hold at most 7 characters between them.
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(String), Nothing, MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            ' This carries the same metadata-only marker as ChiavePadre. As the second key part,
            ' it is limited to 3 characters.
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            ' After this Add, Columns.Count is 6. That count is the ordinal the next column
            ' receives, which is why the spouse block starts at 6.
            Columns.Add(dcChiaveCustom)
            ' The spouse block starts here at ordinal 6. It has 11 columns, fewer than a numbered
            ' slot. It lacks Stampa, DetrazD, FlagDetr, Affidamento, NumMesManMarMax and
            ' NumMesMarMax. ParentC allows 1 character, whereas the numbered Parent columns allow
            ' 2.
            dcParentC = New DataColumn("ParentC", GetType(String), Nothing, MappingType.Element)
            ' Spouse ordinals are 6 plus the column's offset in the block, from ParentC at offset
            ' 0 (ordinal 6) to AffidoPreC at offset 10 (ordinal 16). For example, CodFisC at
            ' offset 7 lands on 13.
            dcParentC.MaxLength = 1
            Columns.Add(dcParentC)
            ' CognomeC (ordinal 7) and NomeC (ordinal 8) share the 15-character limit of
            ' Cognome{n} and Nome{n}. A name copied between the spouse block and any slot fits on
            ' either side.
            dcCognomeC = New DataColumn("CognomeC", GetType(String), Nothing, MappingType.Element)
            dcCognomeC.MaxLength = 15
            Columns.Add(dcCognomeC)
            ' NomeC is the third spouse column, offset 2. It holds the same position as Nome{n} in
            ' a slot, which is one of the few offsets the two layouts share; from DetrazC onward
            ' they diverge.
            dcNomeC = New DataColumn("NomeC", GetType(String), Nothing, MappingType.Element)
            dcNomeC.MaxLength = 15
            Columns.Add(dcNomeC)
            ' DetrazC is a Short, holding whole numbers from -32768 to 32767, while the numbered
            ' DetrazC1 to DetrazC15 and DetrazD1 to DetrazD15 are Decimal. Values outside that
            ' range fail to convert, and a fractional part written here is not kept as it would be
            ' in the numbered slots.
            dcDetrazC = New DataColumn("DetrazC", GetType(Short), Nothing, MappingType.Element)
            ' No column in this method sets DefaultValue. In a row from NewRow, this column and
            ' all others except the auto-incremented Sys_Identity therefore hold DBNull.Value, and
            ' casting the field straight to Short throws an InvalidCastException, so readers test
            ' for DBNull first. Copying DetrazC into a slot's DetrazC{n} always fits, because
            ' every Short value is a valid Decimal.
            Columns.Add(dcDetrazC)
            ' DatNasC and the numbered DatNas columns are 8-character strings, not DateTime. The
            ' table therefore neither validates them as dates nor sorts them as dates; comparison
            ' and sorting are textual.
            dcDatNasC = New DataColumn("DatNasC", GetType(String), Nothing, MappingType.Element)
            dcDatNasC.MaxLength = 8
            ' Eight characters is only the upper limit. A shorter string is accepted, so code
            ' reading DatNasC or any DatNas{n} must not assume a length of exactly 8.
            Columns.Add(dcDatNasC)
            ' The spouse's month column is named NumMesMan, not NumMesCMan, whereas the slots
            ' follow NumMes{n}Man. A lookup that builds names from the numbered pattern needs a
            ' separate case for this column.
            dcNumMesMan = New DataColumn("NumMesMan", GetType(Short), Nothing, MappingType.Element)
            ' The spouse month pair keeps the slot order, with the Man column first. NumMesMan and
            ' NumMesC take ordinals 11 and 12, matching offsets 8 and 9 in a slot, where
            ' NumMes{n}Man precedes NumMes{n}.
            Columns.Add(dcNumMesMan)
            ' Month counts are Short with no range check here. The table accepts 0, 13 or a
            ' negative value alike.
            dcNumMesC = New DataColumn("NumMesC", GetType(Short), Nothing, MappingType.Element)
            ' When NumMesC holds DBNull, WriteXml writes no NumMesC element for that row, and
            ' ReadXml then leaves the column DBNull rather than 0. A stored zero and an absent
            ' value therefore stay distinct across an XML round trip.
            Columns.Add(dcNumMesC)
            ' The tax code column allows up to 16 characters in every block. Shorter strings are
            ' accepted, and no format is checked here.
            dcCodFisC = New DataColumn("CodFisC", GetType(String), Nothing, MappingType.Element)
            ' CodFisC sits at ordinal 13, offset 7 in the spouse block, whereas CodFis{n} is at
            ' offset 10 in each slot. Stampa, DetrazD and FlagDetr come before it in a slot but
            ' not here. Code that maps a spouse column to a slot column by offset would land three
            ' columns off.
            dcCodFisC.MaxLength = 16
            Columns.Add(dcCodFisC)
            ' CodComC, at ordinal 14, has the same 4-character limit as CodCom{n}, so a value
            ' moves between the spouse block and a slot without exceeding either limit.
            dcCodComC = New DataColumn("CodComC", GetType(String), Nothing, MappingType.Element)
            dcCodComC.MaxLength = 4
            Columns.Add(dcCodComC)
            ' SessoC takes ordinal 15 and is one character long, like Sesso{n}.
            dcSessoC = New DataColumn("SessoC", GetType(String), Nothing, MappingType.Element)
            dcSessoC.MaxLength = 1
            Columns.Add(dcSessoC)
            ' AffidoPreC takes ordinal 16. After this Add, Columns.Count is 17, and that is the
            ' ordinal at which slot 1 starts.
            dcAffidoPreC = New DataColumn("AffidoPreC", GetType(String), Nothing, MappingType.Element)
            dcAffidoPreC.MaxLength = 1
            Columns.Add(dcAffidoPreC)
            ' Slot 1 begins here at ordinal 17. Each of the 15 slots repeats the same 17 columns
            ' in the same order, with the slot number in the name. Slot n therefore starts at
            ' ordinal 17 + 17 × (n − 1): slot 2 at 34, slot 15 at 255. Changing the layout of one
            ' slot without the others breaks that arithmetic for every later slot.
            dcParent1 = New DataColumn("Parent1", GetType(String), Nothing, MappingType.Element)
            ' The slot arithmetic reduces to 17 × n + k, where k is the column's offset inside the
            ' slot: 0 for Parent{n} up to 16 for NumMesMarMax{n}. For example, CodFis7 has offset
            ' 10, so 17 × 7 + 10 = 129.
            dcParent1.MaxLength = 2
            Columns.Add(dcParent1)
            dcCognome1 = New DataColumn("Cognome1", GetType(String), Nothing, MappingType.Element)
            dcCognome1.MaxLength = 15
            Columns.Add(dcCognome1)
            dcNome1 = New DataColumn("Nome1", GetType(String), Nothing, MappingType.Element)
            dcNome1.MaxLength = 15
            Columns.Add(dcNome1)
            ' Stampa1 has offset 3 and ordinal 20. Stampa{n} exists only in the slots, which is
            ' one reason slot offsets differ from spouse offsets.
            dcStampa1 = New DataColumn("Stampa1", GetType(String), Nothing, MappingType.Element)
            dcStampa1.MaxLength = 1
            Columns.Add(dcStampa1)
            ' DetrazD and DetrazC in the slots are Decimal with no precision or scale set. The
            ' table keeps whatever value is written, without rounding.
            dcDetrazD1 = New DataColumn("DetrazD1", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(dcDetrazD1)
            ' FlagDetr{n} at offset 5 sits between the two amounts, so they are not adjacent:
            ' DetrazD1 is at ordinal 21 and DetrazC1 at 23. Code that steps from one amount to the
            ' other by position must skip two ordinals, not one.
            dcFlagDetr1 = New DataColumn("FlagDetr1", GetType(String), Nothing, MappingType.Element)
            dcFlagDetr1.MaxLength = 1
            Columns.Add(dcFlagDetr1)
            ' DetrazC1 takes ordinal 23, offset 6. This is the same name stem as the spouse's
            ' DetrazC at ordinal 9, but it has a different type and sits at a different offset.
            dcDetrazC1 = New DataColumn("DetrazC1", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(dcDetrazC1)
            ' DatNas1 takes ordinal 24, offset 7, with the same 8-character limit as DatNasC.
            dcDatNas1 = New DataColumn("DatNas1", GetType(String), Nothing, MappingType.Element)
            dcDatNas1.MaxLength = 8
            Columns.Add(dcDatNas1)
            ' Each slot has two month pairs, NumMes{n}Man/NumMes{n} and
            ' NumMesManMarMax{n}/NumMesMarMax{n}, all Short. The table sets no relation between
            ' them, so nothing here keeps one value within the limits of another.
            dcNumMes1Man = New DataColumn("NumMes1Man", GetType(Short), Nothing, MappingType.Element)
            Columns.Add(dcNumMes1Man)
            ' NumMes1 takes ordinal 26, directly after NumMes1Man at 25. NumMes{n}Man and
            ' NumMes{n} are always adjacent in a slot.
            dcNumMes1 = New DataColumn("NumMes1", GetType(Short), Nothing, MappingType.Element)
            Columns.Add(dcNumMes1)
            ' CodFis1 takes ordinal 27, offset 10, and is followed by CodCom1 at 28 and Sesso1 at
            ' 29.
            dcCodFis1 = New DataColumn("CodFis1", GetType(String), Nothing, MappingType.Element)
            dcCodFis1.MaxLength = 16
            Columns.Add(dcCodFis1)
            dcCodCom1 = New DataColumn("CodCom1", GetType(String), Nothing, MappingType.Element)
            dcCodCom1.MaxLength = 4
            Columns.Add(dcCodCom1)
            dcSesso1 = New DataColumn("Sesso1", GetType(String), Nothing, MappingType.Element)
            dcSesso1.MaxLength = 1
            Columns.Add(dcSesso1)
            ' Affidamento{n} and AffidoPre{n} are separate one-character flags. The spouse block
            ' has only AffidoPreC.
            dcAffidamento1 = New DataColumn("Affidamento1", GetType(String), Nothing, MappingType.Element)
            dcAffidamento1.MaxLength = 1
            Columns.Add(dcAffidamento1)
            dcAffidoPre1 = New DataColumn("AffidoPre1", GetType(String), Nothing, MappingType.Element)
            dcAffidoPre1.MaxLength = 1
            Columns.Add(dcAffidoPre1)
            ' The last two offsets, 15 and 16, put NumMesManMarMax1 at 32 and NumMesMarMax1 at 33.
            ' That is 17 × 2 − 1, one below where slot 2 begins.
            dcNumMesManMarMax1 = New DataColumn("NumMesManMarMax1", GetType(Short), Nothing, MappingType.Element)
            Columns.Add(dcNumMesManMarMax1)
            dcNumMesMarMax1 = New DataColumn("NumMesMarMax1", GetType(Short), Nothing, MappingType.Element)
            Columns.Add(dcNumMesMarMax1)
            ' Slot 2 starts at ordinal 34. From here to slot 15, the blocks repeat slot 1 exactly
            ' apart from the number in each name.
            dcParent2 = New DataColumn("Parent2", GetType(String), Nothing, MappingType.Element)
            dcParent2.MaxLength = 2
            Columns.Add(dcParent2)
            dcCognome2 = New DataColumn("Cognome2", GetType(String), Nothing, MappingType.Element)
            dcCognome2.MaxLength = 15
            Columns.Add(dcCognome2)
            dcNome2 = New DataColumn("Nome2", GetType(String), Nothing, MappingType.Element)
            dcNome2.MaxLength = 15
            Columns.Add(dcNome2)
            dcStampa2 = New DataColumn("Stampa2", GetType(String), Nothing, MappingType.Element)
            dcStampa2.MaxLength = 1
            Columns.Add(dcStampa2)
            dcDetrazD2 = New DataColumn("DetrazD2", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(dcDetrazD2)
            dcFlagDetr2 = New DataColumn("FlagDetr2", GetType(String), Nothing, MappingType.Element)
            dcFlagDetr2.MaxLength = 1
            Columns.Add(dcFlagDetr2)
            dcDetrazC2 = New DataColumn("DetrazC2", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(dcDetrazC2)
            dcDatNas2 = New DataColumn("DatNas2", GetType(String), Nothing, MappingType.Element)
            dcDatNas2.MaxLength = 8
            Columns.Add(dcDatNas2)
            dcNumMes2Man = New DataColumn("NumMes2Man", GetType(Short), Nothing, MappingType.Element)
            Columns.Add(dcNumMes2Man)
            dcNumMes2 = New DataColumn("NumMes2", GetType(Short), Nothing, MappingType.Element)
            Columns.Add(dcNumMes2)
            dcCodFis2 = New DataColumn("CodFis2", GetType(String), Nothing, MappingType.Element)
            dcCodFis2.MaxLength = 16
            Columns.Add(dcCodFis2)
            dcCodCom2 = New DataColumn("CodCom2", GetType(String), Nothing, MappingType.Element)
            dcCodCom2.MaxLength = 4
            Columns.Add(dcCodCom2)
            dcSesso2 = New DataColumn("Sesso2", GetType(String), Nothing, MappingType.Element)
            dcSesso2.MaxLength = 1
            Columns.Add(dcSesso2)
            dcAffidamento2 = New DataColumn("Affidamento2", GetType(String), Nothing, MappingType.Element)
            dcAffidamento2.MaxLength = 1
            Columns.Add(dcAffidamento2)
            dcAffidoPre2 = New DataColumn("AffidoPre2", GetType(String), Nothing, MappingType.Element)
            dcAffidoPre2.MaxLength = 1
            Columns.Add(dcAffidoPre2)
            dcNumMesManMarMax2 = New DataColumn("NumMesManMarMax2", GetType(Short), Nothing, MappingType.Element)
            Columns.Add(dcNumMesManMarMax2)
            dcNumMesMarMax2 = New DataColumn("NumMesMarMax2", GetType(Short), Nothing, MappingType.Element)
            Columns.Add(dcNumMesMarMax2)
            ' Slot 3 starts at ordinal 51 (17 × 3). As an example, Sesso3 has offset 12 and lands
            ' on 51 + 12 = 63.
            dcParent3 = New DataColumn("Parent3", GetType(String), Nothing, MappingType.Element)
            dcParent3.MaxLength = 2
            Columns.Add(dcParent3)
            dcCognome3 = New DataColumn("Cognome3", GetType(String), Nothing, MappingType.Element)
            dcCognome3.MaxLength = 15
            Columns.Add(dcCognome3)
            dcNome3 = New DataColumn("Nome3", GetType(String), Nothing, MappingType.Element)
            dcNome3.MaxLength = 15
            Columns.Add(dcNome3)
            dcStampa3 = New DataColumn("Stampa3", GetType(String), Nothing, MappingType.Element)
            dcStampa3.MaxLength = 1
            Columns.Add(dcStampa3)
            dcDetrazD3 = New DataColumn("DetrazD3", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(dcDetrazD3)
            dcFlagDetr3 = New DataColumn("FlagDetr3", GetType(String), Nothing, MappingType.Element)
            dcFlagDetr3.MaxLength = 1
            Columns.Add(dcFlagDetr3)
            dcDetrazC3 = New DataColumn("DetrazC3", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(dcDetrazC3)
            dcDatNas3 = New DataColumn("DatNas3", GetType(String), Nothing, MappingType.Element)
            dcDatNas3.MaxLength = 8
            Columns.Add(dcDatNas3)
            dcNumMes3Man = New DataColumn("NumMes3Man", GetType(Short), Nothing, MappingType.Element)
            Columns.Add(dcNumMes3Man)
            dcNumMes3 = New DataColumn("NumMes3", GetType(Short), Nothing, MappingType.Element)
            Columns.Add(dcNumMes3)
            dcCodFis3 = New DataColumn("CodFis3", GetType(String), Nothing, MappingType.Element)
            dcCodFis3.MaxLength = 16
            Columns.Add(dcCodFis3)
            dcCodCom3 = New DataColumn("CodCom3", GetType(String), Nothing, MappingType.Element)
            dcCodCom3.MaxLength = 4
            Columns.Add(dcCodCom3)
            dcSesso3 = New DataColumn("Sesso3", GetType(String), Nothing, MappingType.Element)
            dcSesso3.MaxLength = 1
            Columns.Add(dcSesso3)
            dcAffidamento3 = New DataColumn("Affidamento3", GetType(String), Nothing, MappingType.Element)
            dcAffidamento3.MaxLength = 1
            Columns.Add(dcAffidamento3)
            dcAffidoPre3 = New DataColumn("AffidoPre3", GetType(String), Nothing, MappingType.Element)
            dcAffidoPre3.MaxLength = 1
            Columns.Add(dcAffidoPre3)
            dcNumMesManMarMax3 = New DataColumn("NumMesManMarMax3", GetType(Short), Nothing, MappingType.Element)
            Columns.Add(dcNumMesManMarMax3)
            dcNumMesMarMax3 = New DataColumn("NumMesMarMax3", GetType(Short), Nothing, MappingType.Element)
            Columns.Add(dcNumMesMarMax3)
            ' Slot 4 starts at ordinal 68. DetrazD4, offset 4, therefore sits at 72.
            dcParent4 = New DataColumn("Parent4", GetType(String), Nothing, MappingType.Element)
            dcParent4.MaxLength = 2
            Columns.Add(dcParent4)
            dcCognome4 = New DataColumn("Cognome4", GetType(String), Nothing, MappingType.Element)
            dcCognome4.MaxLength = 15
            Columns.Add(dcCognome4)
            dcNome4 = New DataColumn("Nome4", GetType(String), Nothing, MappingType.Element)
            dcNome4.MaxLength = 15
            Columns.Add(dcNome4)
            dcStampa4 = New DataColumn("Stampa4", GetType(String), Nothing, MappingType.Element)
            dcStampa4.MaxLength = 1
            Columns.Add(dcStampa4)
            dcDetrazD4 = New DataColumn("DetrazD4", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(dcDetrazD4)
            dcFlagDetr4 = New DataColumn("FlagDetr4", GetType(String), Nothing, MappingType.Element)
            dcFlagDetr4.MaxLength = 1
            Columns.Add(dcFlagDetr4)
            dcDetrazC4 = New DataColumn("DetrazC4", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(dcDetrazC4)
            dcDatNas4 = New DataColumn("DatNas4", GetType(String), Nothing, MappingType.Element)
            dcDatNas4.MaxLength = 8
            Columns.Add(dcDatNas4)
            dcNumMes4Man = New DataColumn("NumMes4Man", GetType(Short), Nothing, MappingType.Element)
            Columns.Add(dcNumMes4Man)
            dcNumMes4 = New DataColumn("NumMes4", GetType(Short), Nothing, MappingType.Element)
            Columns.Add(dcNumMes4)
            dcCodFis4 = New DataColumn("CodFis4", GetType(String), Nothing, MappingType.Element)
            dcCodFis4.MaxLength = 16
            Columns.Add(dcCodFis4)
            dcCodCom4 = New DataColumn("CodCom4", GetType(String), Nothing, MappingType.Element)
            dcCodCom4.MaxLength = 4
            Columns.Add(dcCodCom4)
            dcSesso4 = New DataColumn("Sesso4", GetType(String), Nothing, MappingType.Element)
            dcSesso4.MaxLength = 1
            Columns.Add(dcSesso4)
            dcAffidamento4 = New DataColumn("Affidamento4", GetType(String), Nothing, MappingType.Element)
            dcAffidamento4.MaxLength = 1
            Columns.Add(dcAffidamento4)
            dcAffidoPre4 = New DataColumn("AffidoPre4", GetType(String), Nothing, MappingType.Element)
            dcAffidoPre4.MaxLength = 1
            Columns.Add(dcAffidoPre4)
            dcNumMesManMarMax4 = New DataColumn("NumMesManMarMax4", GetType(Short), Nothing, MappingType.Element)
            Columns.Add(dcNumMesManMarMax4)
            dcNumMesMarMax4 = New DataColumn("NumMesMarMax4", GetType(Short), Nothing, MappingType.Element)
            Columns.Add(dcNumMesMarMax4)
            ' Slot 5 starts at ordinal 85. Its last column, NumMesMarMax5 at offset 16, is at 101,
            ' directly before slot 6 begins at 102.
            dcParent5 = New DataColumn("Parent5", GetType(String), Nothing, MappingType.Element)
            dcParent5.MaxLength = 2
            Columns.Add(dcParent5)
            dcCognome5 = New DataColumn("Cognome5", GetType(String), Nothing, MappingType.Element)
            dcCognome5.MaxLength = 15
            Columns.Add(dcCognome5)
            dcNome5 = New DataColumn("Nome5", GetType(String), Nothing, MappingType.Element)
            dcNome5.MaxLength = 15
            Columns.Add(dcNome5)
            dcStampa5 = New DataColumn("Stampa5", GetType(String), Nothing, MappingType.Element)
            dcStampa5.MaxLength = 1
            Columns.Add(dcStampa5)
            dcDetrazD5 = New DataColumn("DetrazD5", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(dcDetrazD5)
            dcFlagDetr5 = New DataColumn("FlagDetr5", GetType(String), Nothing, MappingType.Element)
            dcFlagDetr5.MaxLength = 1
            Columns.Add(dcFlagDetr5)
            dcDetrazC5 = New DataColumn("DetrazC5", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(dcDetrazC5)
            dcDatNas5 = New DataColumn("DatNas5", GetType(String), Nothing, MappingType.Element)
            dcDatNas5.MaxLength = 8
            Columns.Add(dcDatNas5)
            dcNumMes5Man = New DataColumn("NumMes5Man", GetType(Short), Nothing, MappingType.Element)
            Columns.Add(dcNumMes5Man)
            dcNumMes5 = New DataColumn("NumMes5", GetType(Short), Nothing, MappingType.Element)
            Columns.Add(dcNumMes5)
            dcCodFis5 = New DataColumn("CodFis5", GetType(String), Nothing, MappingType.Element)
            dcCodFis5.MaxLength = 16
            Columns.Add(dcCodFis5)
            dcCodCom5 = New DataColumn("CodCom5", GetType(String), Nothing, MappingType.Element)
            dcCodCom5.MaxLength = 4
            Columns.Add(dcCodCom5)
            dcSesso5 = New DataColumn("Sesso5", GetType(String), Nothing, MappingType.Element)
            dcSesso5.MaxLength = 1
            Columns.Add(dcSesso5)
            dcAffidamento5 = New DataColumn("Affidamento5", GetType(String), Nothing, MappingType.Element)
            dcAffidamento5.MaxLength = 1
            Columns.Add(dcAffidamento5)
            dcAffidoPre5 = New DataColumn("AffidoPre5", GetType(String), Nothing, MappingType.Element)
            dcAffidoPre5.MaxLength = 1
            Columns.Add(dcAffidoPre5)
            dcNumMesManMarMax5 = New DataColumn("NumMesManMarMax5", GetType(Short), Nothing, MappingType.Element)
            Columns.Add(dcNumMesManMarMax5)
            dcNumMesMarMax5 = New DataColumn("NumMesMarMax5", GetType(Short), Nothing, MappingType.Element)
            Columns.Add(dcNumMesMarMax5)
            ' Slot 6 starts at ordinal 102. DatNas6, offset 7, sits at 109.
            dcParent6 = New DataColumn("Parent6", GetType(String), Nothing, MappingType.Element)
            dcParent6.MaxLength = 2
            Columns.Add(dcParent6)
            dcCognome6 = New DataColumn("Cognome6", GetType(String), Nothing, MappingType.Element)
            dcCognome6.MaxLength = 15
            Columns.Add(dcCognome6)
            dcNome6 = New DataColumn("Nome6", GetType(String), Nothing, MappingType.Element)
            dcNome6.MaxLength = 15
            Columns.Add(dcNome6)
            dcStampa6 = New DataColumn("Stampa6", GetType(String), Nothing, MappingType.Element)
            dcStampa6.MaxLength = 1
            Columns.Add(dcStampa6)
            dcDetrazD6 = New DataColumn("DetrazD6", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(dcDetrazD6)
            dcFlagDetr6 = New DataColumn("FlagDetr6", GetType(String), Nothing, MappingType.Element)
            dcFlagDetr6.MaxLength = 1
            Columns.Add(dcFlagDetr6)
            dcDetrazC6 = New DataColumn("DetrazC6", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(dcDetrazC6)
            dcDatNas6 = New DataColumn("DatNas6", GetType(String), Nothing, MappingType.Element)
            dcDatNas6.MaxLength = 8
            Columns.Add(dcDatNas6)
            dcNumMes6Man = New DataColumn("NumMes6Man", GetType(Short), Nothing, MappingType.Element)
            Columns.Add(dcNumMes6Man)
            dcNumMes6 = New DataColumn("NumMes6", GetType(Short), Nothing, MappingType.Element)
            Columns.Add(dcNumMes6)
            dcCodFis6 = New DataColumn("CodFis6", GetType(String), Nothing, MappingType.Element)
            dcCodFis6.MaxLength = 16
            Columns.Add(dcCodFis6)
            dcCodCom6 = New DataColumn("CodCom6", GetType(String), Nothing, MappingType.Element)
            dcCodCom6.MaxLength = 4
            Columns.Add(dcCodCom6)
            dcSesso6 = New DataColumn("Sesso6", GetType(String), Nothing, MappingType.Element)
            dcSesso6.MaxLength = 1
            Columns.Add(dcSesso6)
            dcAffidamento6 = New DataColumn("Affidamento6", GetType(String), Nothing, MappingType.Element)
            dcAffidamento6.MaxLength = 1
            Columns.Add(dcAffidamento6)
            dcAffidoPre6 = New DataColumn("AffidoPre6", GetType(String), Nothing, MappingType.Element)
            dcAffidoPre6.MaxLength = 1
            Columns.Add(dcAffidoPre6)
            dcNumMesManMarMax6 = New DataColumn("NumMesManMarMax6", GetType(Short), Nothing, MappingType.Element)
            Columns.Add(dcNumMesManMarMax6)
            dcNumMesMarMax6 = New DataColumn("NumMesMarMax6", GetType(Short), Nothing, MappingType.Element)
            Columns.Add(dcNumMesMarMax6)
            ' Slot 7 starts at ordinal 119. Affidamento7, offset 13, sits at 132.
            dcParent7 = New DataColumn("Parent7", GetType(String), Nothing, MappingType.Element)
            dcParent7.MaxLength = 2
            Columns.Add(dcParent7)
            dcCognome7 = New DataColumn("Cognome7", GetType(String), Nothing, MappingType.Element)
            dcCognome7.MaxLength = 15
            Columns.Add(dcCognome7)
            dcNome7 = New DataColumn("Nome7", GetType(String), Nothing, MappingType.Element)
            dcNome7.MaxLength = 15
            Columns.Add(dcNome7)
            dcStampa7 = New DataColumn("Stampa7", GetType(String), Nothing, MappingType.Element)
            dcStampa7.MaxLength = 1
            Columns.Add(dcStampa7)
            dcDetrazD7 = New DataColumn("DetrazD7", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(dcDetrazD7)
            dcFlagDetr7 = New DataColumn("FlagDetr7", GetType(String), Nothing, MappingType.Element)
            dcFlagDetr7.MaxLength = 1
            Columns.Add(dcFlagDetr7)
            dcDetrazC7 = New DataColumn("DetrazC7", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(dcDetrazC7)
            dcDatNas7 = New DataColumn("DatNas7", GetType(String), Nothing, MappingType.Element)
            dcDatNas7.MaxLength = 8
            Columns.Add(dcDatNas7)
            dcNumMes7Man = New DataColumn("NumMes7Man", GetType(Short), Nothing, MappingType.Element)
            Columns.Add(dcNumMes7Man)
            dcNumMes7 = New DataColumn("NumMes7", GetType(Short), Nothing, MappingType.Element)
            Columns.Add(dcNumMes7)
            dcCodFis7 = New DataColumn("CodFis7", GetType(String), Nothing, MappingType.Element)
            dcCodFis7.MaxLength = 16
            Columns.Add(dcCodFis7)
            dcCodCom7 = New DataColumn("CodCom7", GetType(String), Nothing, MappingType.Element)
            dcCodCom7.MaxLength = 4
            Columns.Add(dcCodCom7)
            dcSesso7 = New DataColumn("Sesso7", GetType(String), Nothing, MappingType.Element)
            dcSesso7.MaxLength = 1
            Columns.Add(dcSesso7)
            dcAffidamento7 = New DataColumn("Affidamento7", GetType(String), Nothing, MappingType.Element)
            dcAffidamento7.MaxLength = 1
            Columns.Add(dcAffidamento7)
            dcAffidoPre7 = New DataColumn("AffidoPre7", GetType(String), Nothing, MappingType.Element)
            dcAffidoPre7.MaxLength = 1
            Columns.Add(dcAffidoPre7)
            dcNumMesManMarMax7 = New DataColumn("NumMesManMarMax7", GetType(Short), Nothing, MappingType.Element)
            Columns.Add(dcNumMesManMarMax7)
            dcNumMesMarMax7 = New DataColumn("NumMesMarMax7", GetType(Short), Nothing, MappingType.Element)
            Columns.Add(dcNumMesMarMax7)
            ' Slot 8 starts at ordinal 136. NumMes8Man, offset 8, sits at 144.
            dcParent8 = New DataColumn("Parent8", GetType(String), Nothing, MappingType.Element)
            dcParent8.MaxLength = 2
            Columns.Add(dcParent8)
            dcCognome8 = New DataColumn("Cognome8", GetType(String), Nothing, MappingType.Element)
            dcCognome8.MaxLength = 15
            Columns.Add(dcCognome8)
            dcNome8 = New DataColumn("Nome8", GetType(String), Nothing, MappingType.Element)
            dcNome8.MaxLength = 15
            Columns.Add(dcNome8)
            dcStampa8 = New DataColumn("Stampa8", GetType(String), Nothing, MappingType.Element)
            dcStampa8.MaxLength = 1
            Columns.Add(dcStampa8)
            dcDetrazD8 = New DataColumn("DetrazD8", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(dcDetrazD8)
            dcFlagDetr8 = New DataColumn("FlagDetr8", GetType(String), Nothing, MappingType.Element)
            dcFlagDetr8.MaxLength = 1
            Columns.Add(dcFlagDetr8)
            dcDetrazC8 = New DataColumn("DetrazC8", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(dcDetrazC8)
            dcDatNas8 = New DataColumn("DatNas8", GetType(String), Nothing, MappingType.Element)
            dcDatNas8.MaxLength = 8
            Columns.Add(dcDatNas8)
            dcNumMes8Man = New DataColumn("NumMes8Man", GetType(Short), Nothing, MappingType.Element)
            Columns.Add(dcNumMes8Man)
            dcNumMes8 = New DataColumn("NumMes8", GetType(Short), Nothing, MappingType.Element)
            Columns.Add(dcNumMes8)
            dcCodFis8 = New DataColumn("CodFis8", GetType(String), Nothing, MappingType.Element)
            dcCodFis8.MaxLength = 16
            Columns.Add(dcCodFis8)
            dcCodCom8 = New DataColumn("CodCom8", GetType(String), Nothing, MappingType.Element)
            dcCodCom8.MaxLength = 4
            Columns.Add(dcCodCom8)
            dcSesso8 = New DataColumn("Sesso8", GetType(String), Nothing, MappingType.Element)
            dcSesso8.MaxLength = 1
            Columns.Add(dcSesso8)
            dcAffidamento8 = New DataColumn("Affidamento8", GetType(String), Nothing, MappingType.Element)
            dcAffidamento8.MaxLength = 1
            Columns.Add(dcAffidamento8)
            dcAffidoPre8 = New DataColumn("AffidoPre8", GetType(String), Nothing, MappingType.Element)
            dcAffidoPre8.MaxLength = 1
            Columns.Add(dcAffidoPre8)
            dcNumMesManMarMax8 = New DataColumn("NumMesManMarMax8", GetType(Short), Nothing, MappingType.Element)
            Columns.Add(dcNumMesManMarMax8)
            dcNumMesMarMax8 = New DataColumn("NumMesMarMax8", GetType(Short), Nothing, MappingType.Element)
            Columns.Add(dcNumMesMarMax8)
            ' Slot 9 starts at ordinal 153. Nome9, offset 2, sits at 155.
            dcParent9 = New DataColumn("Parent9", GetType(String), Nothing, MappingType.Element)
            dcParent9.MaxLength = 2
            Columns.Add(dcParent9)
            dcCognome9 = New DataColumn("Cognome9", GetType(String), Nothing, MappingType.Element)
            dcCognome9.MaxLength = 15
            Columns.Add(dcCognome9)
            dcNome9 = New DataColumn("Nome9", GetType(String), Nothing, MappingType.Element)
            dcNome9.MaxLength = 15
            Columns.Add(dcNome9)
            dcStampa9 = New DataColumn("Stampa9", GetType(String), Nothing, MappingType.Element)
            dcStampa9.MaxLength = 1
            Columns.Add(dcStampa9)
            dcDetrazD9 = New DataColumn("DetrazD9", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(dcDetrazD9)
            dcFlagDetr9 = New DataColumn("FlagDetr9", GetType(String), Nothing, MappingType.Element)
            dcFlagDetr9.MaxLength = 1
            Columns.Add(dcFlagDetr9)
            dcDetrazC9 = New DataColumn("DetrazC9", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(dcDetrazC9)
            dcDatNas9 = New DataColumn("DatNas9", GetType(String), Nothing, MappingType.Element)
            dcDatNas9.MaxLength = 8
            Columns.Add(dcDatNas9)
            dcNumMes9Man = New DataColumn("NumMes9Man", GetType(Short), Nothing, MappingType.Element)
            Columns.Add(dcNumMes9Man)
            dcNumMes9 = New DataColumn("NumMes9", GetType(Short), Nothing, MappingType.Element)
            Columns.Add(dcNumMes9)
            dcCodFis9 = New DataColumn("CodFis9", GetType(String), Nothing, MappingType.Element)
            dcCodFis9.MaxLength = 16
            Columns.Add(dcCodFis9)
            dcCodCom9 = New DataColumn("CodCom9", GetType(String), Nothing, MappingType.Element)
            dcCodCom9.MaxLength = 4
            Columns.Add(dcCodCom9)
            dcSesso9 = New DataColumn("Sesso9", GetType(String), Nothing, MappingType.Element)
            dcSesso9.MaxLength = 1
            Columns.Add(dcSesso9)
            dcAffidamento9 = New DataColumn("Affidamento9", GetType(String), Nothing, MappingType.Element)
            dcAffidamento9.MaxLength = 1
            Columns.Add(dcAffidamento9)
            dcAffidoPre9 = New DataColumn("AffidoPre9", GetType(String), Nothing, MappingType.Element)
            dcAffidoPre9.MaxLength = 1
            Columns.Add(dcAffidoPre9)
            dcNumMesManMarMax9 = New DataColumn("NumMesManMarMax9", GetType(Short), Nothing, MappingType.Element)
            Columns.Add(dcNumMesManMarMax9)
            dcNumMesMarMax9 = New DataColumn("NumMesMarMax9", GetType(Short), Nothing, MappingType.Element)
            Columns.Add(dcNumMesMarMax9)
            ' Slot 10 starts at ordinal 170. The mapping also works in reverse for ordinals 17 to
            ' 271: the slot is the ordinal integer-divided by 17, and the offset is the remainder.
            ' For 174 that gives slot 10, offset 4, which is DetrazD10.
            dcParent10 = New DataColumn("Parent10", GetType(String), Nothing, MappingType.Element)
            dcParent10.MaxLength = 2
            Columns.Add(dcParent10)
            dcCognome10 = New DataColumn("Cognome10", GetType(String), Nothing, MappingType.Element)
            dcCognome10.MaxLength = 15
            Columns.Add(dcCognome10)
            dcNome10 = New DataColumn("Nome10", GetType(String), Nothing, MappingType.Element)
            dcNome10.MaxLength = 15
            Columns.Add(dcNome10)
            dcStampa10 = New DataColumn("Stampa10", GetType(String), Nothing, MappingType.Element)
            dcStampa10.MaxLength = 1
            Columns.Add(dcStampa10)
            dcDetrazD10 = New DataColumn("DetrazD10", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(dcDetrazD10)
            dcFlagDetr10 = New DataColumn("FlagDetr10", GetType(String), Nothing, MappingType.Element)
            dcFlagDetr10.MaxLength = 1
            Columns.Add(dcFlagDetr10)
            dcDetrazC10 = New DataColumn("DetrazC10", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(dcDetrazC10)
            dcDatNas10 = New DataColumn("DatNas10", GetType(String), Nothing, MappingType.Element)
            dcDatNas10.MaxLength = 8
            Columns.Add(dcDatNas10)
            dcNumMes10Man = New DataColumn("NumMes10Man", GetType(Short), Nothing, MappingType.Element)
            Columns.Add(dcNumMes10Man)
            dcNumMes10 = New DataColumn("NumMes10", GetType(Short), Nothing, MappingType.Element)
            Columns.Add(dcNumMes10)
            dcCodFis10 = New DataColumn("CodFis10", GetType(String), Nothing, MappingType.Element)
            dcCodFis10.MaxLength = 16
            Columns.Add(dcCodFis10)
            dcCodCom10 = New DataColumn("CodCom10", GetType(String), Nothing, MappingType.Element)
            dcCodCom10.MaxLength = 4
            Columns.Add(dcCodCom10)
            dcSesso10 = New DataColumn("Sesso10", GetType(String), Nothing, MappingType.Element)
            dcSesso10.MaxLength = 1
            Columns.Add(dcSesso10)
            dcAffidamento10 = New DataColumn("Affidamento10", GetType(String), Nothing, MappingType.Element)
            dcAffidamento10.MaxLength = 1
            Columns.Add(dcAffidamento10)
            dcAffidoPre10 = New DataColumn("AffidoPre10", GetType(String), Nothing, MappingType.Element)
            dcAffidoPre10.MaxLength = 1
            Columns.Add(dcAffidoPre10)
            dcNumMesManMarMax10 = New DataColumn("NumMesManMarMax10", GetType(Short), Nothing, MappingType.Element)
            Columns.Add(dcNumMesManMarMax10)
            dcNumMesMarMax10 = New DataColumn("NumMesMarMax10", GetType(Short), Nothing, MappingType.Element)
            Columns.Add(dcNumMesMarMax10)
            ' Slot 11 starts at ordinal 187. Reversing ordinal 200 gives 200 \ 17 = 11 and 200 Mod
            ' 17 = 13, which is Affidamento11.
            dcParent11 = New DataColumn("Parent11", GetType(String), Nothing, MappingType.Element)
            dcParent11.MaxLength = 2
            Columns.Add(dcParent11)
            dcCognome11 = New DataColumn("Cognome11", GetType(String), Nothing, MappingType.Element)
            dcCognome11.MaxLength = 15
            Columns.Add(dcCognome11)
            dcNome11 = New DataColumn("Nome11", GetType(String), Nothing, MappingType.Element)
            dcNome11.MaxLength = 15
            Columns.Add(dcNome11)
            dcStampa11 = New DataColumn("Stampa11", GetType(String), Nothing, MappingType.Element)
            dcStampa11.MaxLength = 1
            Columns.Add(dcStampa11)
            dcDetrazD11 = New DataColumn("DetrazD11", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(dcDetrazD11)
            dcFlagDetr11 = New DataColumn("FlagDetr11", GetType(String), Nothing, MappingType.Element)
            dcFlagDetr11.MaxLength = 1
            Columns.Add(dcFlagDetr11)
            dcDetrazC11 = New DataColumn("DetrazC11", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(dcDetrazC11)
            dcDatNas11 = New DataColumn("DatNas11", GetType(String), Nothing, MappingType.Element)
            dcDatNas11.MaxLength = 8
            Columns.Add(dcDatNas11)
            dcNumMes11Man = New DataColumn("NumMes11Man", GetType(Short), Nothing, MappingType.Element)
            Columns.Add(dcNumMes11Man)
            dcNumMes11 = New DataColumn("NumMes11", GetType(Short), Nothing, MappingType.Element)
            Columns.Add(dcNumMes11)
            dcCodFis11 = New DataColumn("CodFis11", GetType(String), Nothing, MappingType.Element)
            dcCodFis11.MaxLength = 16
            Columns.Add(dcCodFis11)
            dcCodCom11 = New DataColumn("CodCom11", GetType(String), Nothing, MappingType.Element)
            dcCodCom11.MaxLength = 4
            Columns.Add(dcCodCom11)
            dcSesso11 = New DataColumn("Sesso11", GetType(String), Nothing, MappingType.Element)
            dcSesso11.MaxLength = 1
            Columns.Add(dcSesso11)
            dcAffidamento11 = New DataColumn("Affidamento11", GetType(String), Nothing, MappingType.Element)
            dcAffidamento11.MaxLength = 1
            Columns.Add(dcAffidamento11)
            dcAffidoPre11 = New DataColumn("AffidoPre11", GetType(String), Nothing, MappingType.Element)
            dcAffidoPre11.MaxLength = 1
            Columns.Add(dcAffidoPre11)
            dcNumMesManMarMax11 = New DataColumn("NumMesManMarMax11", GetType(Short), Nothing, MappingType.Element)
            Columns.Add(dcNumMesManMarMax11)
            dcNumMesMarMax11 = New DataColumn("NumMesMarMax11", GetType(Short), Nothing, MappingType.Element)
            Columns.Add(dcNumMesMarMax11)
            ' Slot 12 starts at ordinal 204. CodCom12, offset 11, sits at 215.
            dcParent12 = New DataColumn("Parent12", GetType(String), Nothing, MappingType.Element)
            dcParent12.MaxLength = 2
            Columns.Add(dcParent12)
            dcCognome12 = New DataColumn("Cognome12", GetType(String), Nothing, MappingType.Element)
            dcCognome12.MaxLength = 15
            Columns.Add(dcCognome12)
            dcNome12 = New DataColumn("Nome12", GetType(String), Nothing, MappingType.Element)
            dcNome12.MaxLength = 15
            Columns.Add(dcNome12)
            dcStampa12 = New DataColumn("Stampa12", GetType(String), Nothing, MappingType.Element)
            dcStampa12.MaxLength = 1
            Columns.Add(dcStampa12)
            dcDetrazD12 = New DataColumn("DetrazD12", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(dcDetrazD12)
            dcFlagDetr12 = New DataColumn("FlagDetr12", GetType(String), Nothing, MappingType.Element)
            dcFlagDetr12.MaxLength = 1
            Columns.Add(dcFlagDetr12)
            dcDetrazC12 = New DataColumn("DetrazC12", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(dcDetrazC12)
            dcDatNas12 = New DataColumn("DatNas12", GetType(String), Nothing, MappingType.Element)
            dcDatNas12.MaxLength = 8
            Columns.Add(dcDatNas12)
            dcNumMes12Man = New DataColumn("NumMes12Man", GetType(Short), Nothing, MappingType.Element)
            Columns.Add(dcNumMes12Man)
            dcNumMes12 = New DataColumn("NumMes12", GetType(Short), Nothing, MappingType.Element)
            Columns.Add(dcNumMes12)
            dcCodFis12 = New DataColumn("CodFis12", GetType(String), Nothing, MappingType.Element)
            dcCodFis12.MaxLength = 16
            Columns.Add(dcCodFis12)
            dcCodCom12 = New DataColumn("CodCom12", GetType(String), Nothing, MappingType.Element)
            dcCodCom12.MaxLength = 4
            Columns.Add(dcCodCom12)
            dcSesso12 = New DataColumn("Sesso12", GetType(String), Nothing, MappingType.Element)
            dcSesso12.MaxLength = 1
            Columns.Add(dcSesso12)
            dcAffidamento12 = New DataColumn("Affidamento12", GetType(String), Nothing, MappingType.Element)
            dcAffidamento12.MaxLength = 1
            Columns.Add(dcAffidamento12)
            dcAffidoPre12 = New DataColumn("AffidoPre12", GetType(String), Nothing, MappingType.Element)
            dcAffidoPre12.MaxLength = 1
            Columns.Add(dcAffidoPre12)
            dcNumMesManMarMax12 = New DataColumn("NumMesManMarMax12", GetType(Short), Nothing, MappingType.Element)
            Columns.Add(dcNumMesManMarMax12)
            dcNumMesMarMax12 = New DataColumn("NumMesMarMax12", GetType(Short), Nothing, MappingType.Element)
            Columns.Add(dcNumMesMarMax12)
            ' Slot 13 starts at ordinal 221. FlagDetr13, offset 5, sits at 226.
            dcParent13 = New DataColumn("Parent13", GetType(String), Nothing, MappingType.Element)
            dcParent13.MaxLength = 2
            Columns.Add(dcParent13)
            dcCognome13 = New DataColumn("Cognome13", GetType(String), Nothing, MappingType.Element)
            dcCognome13.MaxLength = 15
            Columns.Add(dcCognome13)
            dcNome13 = New DataColumn("Nome13", GetType(String), Nothing, MappingType.Element)
            dcNome13.MaxLength = 15
            Columns.Add(dcNome13)
            dcStampa13 = New DataColumn("Stampa13", GetType(String), Nothing, MappingType.Element)
            dcStampa13.MaxLength = 1
            Columns.Add(dcStampa13)
            dcDetrazD13 = New DataColumn("DetrazD13", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(dcDetrazD13)
            dcFlagDetr13 = New DataColumn("FlagDetr13", GetType(String), Nothing, MappingType.Element)
            dcFlagDetr13.MaxLength = 1
            Columns.Add(dcFlagDetr13)
            dcDetrazC13 = New DataColumn("DetrazC13", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(dcDetrazC13)
            dcDatNas13 = New DataColumn("DatNas13", GetType(String), Nothing, MappingType.Element)
            dcDatNas13.MaxLength = 8
            Columns.Add(dcDatNas13)
            dcNumMes13Man = New DataColumn("NumMes13Man", GetType(Short), Nothing, MappingType.Element)
            Columns.Add(dcNumMes13Man)
            dcNumMes13 = New DataColumn("NumMes13", GetType(Short), Nothing, MappingType.Element)
            Columns.Add(dcNumMes13)
            dcCodFis13 = New DataColumn("CodFis13", GetType(String), Nothing, MappingType.Element)
            dcCodFis13.MaxLength = 16
            Columns.Add(dcCodFis13)
            dcCodCom13 = New DataColumn("CodCom13", GetType(String), Nothing, MappingType.Element)
            dcCodCom13.MaxLength = 4
            Columns.Add(dcCodCom13)
            dcSesso13 = New DataColumn("Sesso13", GetType(String), Nothing, MappingType.Element)
            dcSesso13.MaxLength = 1
            Columns.Add(dcSesso13)
            dcAffidamento13 = New DataColumn("Affidamento13", GetType(String), Nothing, MappingType.Element)
            dcAffidamento13.MaxLength = 1
            Columns.Add(dcAffidamento13)
            dcAffidoPre13 = New DataColumn("AffidoPre13", GetType(String), Nothing, MappingType.Element)
            dcAffidoPre13.MaxLength = 1
            Columns.Add(dcAffidoPre13)
            dcNumMesManMarMax13 = New DataColumn("NumMesManMarMax13", GetType(Short), Nothing, MappingType.Element)
            Columns.Add(dcNumMesManMarMax13)
            dcNumMesMarMax13 = New DataColumn("NumMesMarMax13", GetType(Short), Nothing, MappingType.Element)
            Columns.Add(dcNumMesMarMax13)
            ' Slot 14 starts at ordinal 238. Reversing 254 gives slot 14 with offset 16, which is
            ' NumMesMarMax14, the column just before slot 15 at 255. Ordinals below 17 or above
            ' 271 give a quotient of 0 or 16; neither is a slot, so reverse mapping must check the
            ' range first.
            dcParent14 = New DataColumn("Parent14", GetType(String), Nothing, MappingType.Element)
            dcParent14.MaxLength = 2
            Columns.Add(dcParent14)
            dcCognome14 = New DataColumn("Cognome14", GetType(String), Nothing, MappingType.Element)
            dcCognome14.MaxLength = 15
            Columns.Add(dcCognome14)
            dcNome14 = New DataColumn("Nome14", GetType(String), Nothing, MappingType.Element)
            dcNome14.MaxLength = 15
            Columns.Add(dcNome14)
            dcStampa14 = New DataColumn("Stampa14", GetType(String), Nothing, MappingType.Element)
            dcStampa14.MaxLength = 1
            Columns.Add(dcStampa14)
            dcDetrazD14 = New DataColumn("DetrazD14", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(dcDetrazD14)
            dcFlagDetr14 = New DataColumn("FlagDetr14", GetType(String), Nothing, MappingType.Element)
            dcFlagDetr14.MaxLength = 1
            Columns.Add(dcFlagDetr14)
            dcDetrazC14 = New DataColumn("DetrazC14", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(dcDetrazC14)
            dcDatNas14 = New DataColumn("DatNas14", GetType(String), Nothing, MappingType.Element)
            dcDatNas14.MaxLength = 8
            Columns.Add(dcDatNas14)
            dcNumMes14Man = New DataColumn("NumMes14Man", GetType(Short), Nothing, MappingType.Element)
            Columns.Add(dcNumMes14Man)
            dcNumMes14 = New DataColumn("NumMes14", GetType(Short), Nothing, MappingType.Element)
            Columns.Add(dcNumMes14)
            dcCodFis14 = New DataColumn("CodFis14", GetType(String), Nothing, MappingType.Element)
            dcCodFis14.MaxLength = 16
            Columns.Add(dcCodFis14)
            dcCodCom14 = New DataColumn("CodCom14", GetType(String), Nothing, MappingType.Element)
            dcCodCom14.MaxLength = 4
            Columns.Add(dcCodCom14)
            dcSesso14 = New DataColumn("Sesso14", GetType(String), Nothing, MappingType.Element)
            dcSesso14.MaxLength = 1
            Columns.Add(dcSesso14)
            dcAffidamento14 = New DataColumn("Affidamento14", GetType(String), Nothing, MappingType.Element)
            dcAffidamento14.MaxLength = 1
            Columns.Add(dcAffidamento14)
            dcAffidoPre14 = New DataColumn("AffidoPre14", GetType(String), Nothing, MappingType.Element)
            dcAffidoPre14.MaxLength = 1
            Columns.Add(dcAffidoPre14)
            dcNumMesManMarMax14 = New DataColumn("NumMesManMarMax14", GetType(Short), Nothing, MappingType.Element)
            Columns.Add(dcNumMesManMarMax14)
            dcNumMesMarMax14 = New DataColumn("NumMesMarMax14", GetType(Short), Nothing, MappingType.Element)
            Columns.Add(dcNumMesMarMax14)
            ' The last slot starts here at ordinal 255 and ends at 271. This method fixes the
            ' limit at 15 slots; there is no column for a sixteenth dependant.
            dcParent15 = New DataColumn("Parent15", GetType(String), Nothing, MappingType.Element)
            dcParent15.MaxLength = 2
            Columns.Add(dcParent15)
            dcCognome15 = New DataColumn("Cognome15", GetType(String), Nothing, MappingType.Element)
            dcCognome15.MaxLength = 15
            Columns.Add(dcCognome15)
            dcNome15 = New DataColumn("Nome15", GetType(String), Nothing, MappingType.Element)
            dcNome15.MaxLength = 15
            Columns.Add(dcNome15)
            dcStampa15 = New DataColumn("Stampa15", GetType(String), Nothing, MappingType.Element)
            dcStampa15.MaxLength = 1
            Columns.Add(dcStampa15)
            ' DetrazD15 sits at 255 + 4 = 259. It is the last Decimal amount pair in the table
            ' together with DetrazC15 at 261.
            dcDetrazD15 = New DataColumn("DetrazD15", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(dcDetrazD15)
            dcFlagDetr15 = New DataColumn("FlagDetr15", GetType(String), Nothing, MappingType.Element)
            dcFlagDetr15.MaxLength = 1
            Columns.Add(dcFlagDetr15)
            dcDetrazC15 = New DataColumn("DetrazC15", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(dcDetrazC15)
            dcDatNas15 = New DataColumn("DatNas15", GetType(String), Nothing, MappingType.Element)
            dcDatNas15.MaxLength = 8
            Columns.Add(dcDatNas15)
            dcNumMes15Man = New DataColumn("NumMes15Man", GetType(Short), Nothing, MappingType.Element)
            Columns.Add(dcNumMes15Man)
            dcNumMes15 = New DataColumn("NumMes15", GetType(Short), Nothing, MappingType.Element)
            Columns.Add(dcNumMes15)
            dcCodFis15 = New DataColumn("CodFis15", GetType(String), Nothing, MappingType.Element)
            dcCodFis15.MaxLength = 16
            Columns.Add(dcCodFis15)
            dcCodCom15 = New DataColumn("CodCom15", GetType(String), Nothing, MappingType.Element)
            dcCodCom15.MaxLength = 4
            Columns.Add(dcCodCom15)
            dcSesso15 = New DataColumn("Sesso15", GetType(String), Nothing, MappingType.Element)
            dcSesso15.MaxLength = 1
            Columns.Add(dcSesso15)
            dcAffidamento15 = New DataColumn("Affidamento15", GetType(String), Nothing, MappingType.Element)
            dcAffidamento15.MaxLength = 1
            Columns.Add(dcAffidamento15)
            dcAffidoPre15 = New DataColumn("AffidoPre15", GetType(String), Nothing, MappingType.Element)
            dcAffidoPre15.MaxLength = 1
            Columns.Add(dcAffidoPre15)
            dcNumMesManMarMax15 = New DataColumn("NumMesManMarMax15", GetType(Short), Nothing, MappingType.Element)
            Columns.Add(dcNumMesManMarMax15)
            dcNumMesMarMax15 = New DataColumn("NumMesMarMax15", GetType(Short), Nothing, MappingType.Element)
            ' NumMesMarMax15 takes ordinal 271 (17 × 16 − 1), the last slot column. After this
            ' Add, Columns.Count is 272.
            Columns.Add(dcNumMesMarMax15)
            ' The trailing columns start here at ordinal 272, after all 15 slots. A slot or slot
            ' column inserted above would move every one of them.
            dcTempoNoConiu = New DataColumn("TempoNoConiu", GetType(String), Nothing, MappingType.Element)
            ' TempoNoConiu takes ordinal 272, which equals 17 × 16. This is why a reverse slot
            ' mapping applied here would wrongly report a sixteenth slot.
            dcTempoNoConiu.MaxLength = 1
            Columns.Add(dcTempoNoConiu)
            ' CalTab takes ordinal 273 and is a Short like the month columns, with no range check
            ' at table level.
            dcCalTab = New DataColumn("CalTab", GetType(Short), Nothing, MappingType.Element)
            Columns.Add(dcCalTab)
            ' FlagNumFigliAffido is a Short, whereas FLAG, FlagEdit and the FlagDetr columns are
            ' one-character strings. It takes numbers, not characters.
            dcFlagNumFigliAffido = New DataColumn("FlagNumFigliAffido", GetType(Short), Nothing, MappingType.Element)
            ' FlagNumFigliAffido takes ordinal 274.
            Columns.Add(dcFlagNumFigliAffido)
            ' NumFigliAffido and NumFigliAffidoNew are two independent Short columns. The table
            ' does not derive one from the other.
            dcNumFigliAffido = New DataColumn("NumFigliAffido", GetType(Short), Nothing, MappingType.Element)
            ' NumFigliAffido takes ordinal 275, while NumFigliAffidoNew is at 278. Three columns
            ' sit between them, so the two are not adjacent by position.
            Columns.Add(dcNumFigliAffido)
            ' NoStampaSonDic takes ordinal 276 and is a one-character string, unlike the Short
            ' columns on either side of it.
            dcNoStampaSonDic = New DataColumn("NoStampaSonDic", GetType(String), Nothing, MappingType.Element)
            dcNoStampaSonDic.MaxLength = 1
            Columns.Add(dcNoStampaSonDic)
            ' DatiRipDaCU takes ordinal 277 and is a Short, so it accepts numbers rather than
            ' characters.
            dcDatiRipDaCU = New DataColumn("DatiRipDaCU", GetType(Short), Nothing, MappingType.Element)
            Columns.Add(dcDatiRipDaCU)
            dcNumFigliAffidoNew = New DataColumn("NumFigliAffidoNew", GetType(Short), Nothing, MappingType.Element)
            ' NumFigliAffidoNew takes ordinal 278, the last column before the three system
            ' columns.
            Columns.Add(dcNumFigliAffidoNew)
            ' Sys_NumArc is the third part of the key. It allows at most 3 characters and, after
            ' the constraint below, can no longer be null.
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(String), Nothing, MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            ' Sys_NumArc takes ordinal 279, so the key's three columns are at ordinals 4, 5 and
            ' 279.
            Columns.Add(dcSys_NumArc)
            ' Sys_Identity takes ordinal 280 and is an Integer. Its generated values can therefore
            ' rise to 2,147,483,647 within one table instance.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(Integer), Nothing, MappingType.Element)
            ' For new rows this is always satisfied because the auto-increment fills the value. It
            ' only matters when a value is written explicitly, and then DBNull is refused.
            dcSys_Identity.AllowDBNull = False
            ' Each row added to this table instance receives the next counter value without the
            ' caller setting it. With seed 1 and step 1, the first three rows get 1, 2 and 3. The
            ' counter belongs to the table instance, so two separate instances both start at 1 and
            ' their values can repeat across instances. Sys_Identity is not part of the key
            ' constraint, so the table itself does not reject two rows holding the same value
            ' written explicitly.
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            ' ReadOnly is left False on this column, so a caller can overwrite a generated value
            ' with one of its own. The AllowDBNull rule then still refuses DBNull.
            Columns.Add(dcSys_Identity)
            ' This column has no default and no auto-increment. The caller must set Sys_NumDic
            ' before the row is added, otherwise Rows.Add throws a NoNullAllowedException. It is
            ' not part of the key constraint, so rows with equal keys but different Sys_NumDic
            ' values still collide.
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(Integer), Nothing, MappingType.Element)
            dcSys_NumDic.AllowDBNull = False
            ' Sys_NumDic takes ordinal 281, the last column, leaving Columns.Count at 282 before
            ' the constraint is added.
            Columns.Add(dcSys_NumDic)

            ' Passing True as the last argument makes this the table's primary key as well as a
            ' unique constraint. ADO.NET then sets AllowDBNull to False on ChiavePadre,
            ' ChiaveCustom and Sys_NumArc, so a row missing any of the three is refused when it is
            ' added. While EnforceConstraints is on, adding a row whose three values match an
            ' existing row throws a ConstraintException. String comparison follows the table's
            ' CaseSensitive setting, so under the default case-insensitive comparison "ab1" and
            ' "AB1" in the same key position collide. Sys_NumArc is part of the key even though it
            ' carries no "PK" extended property. Without it in this array, rows with equal parent
            ' and custom keys under different archive numbers would collide. The constraint has to
            ' come after all three columns are in Columns. A table allows only one primary-key
            ' constraint, so adding a second one with True throws.
            Constraints.Add(New UniqueConstraint("Uqc740_003", New DataColumn() {dcChiavePadre, dcChiaveCustom, dcSys_NumArc}, True))

        End Sub

    End Class


End Class
