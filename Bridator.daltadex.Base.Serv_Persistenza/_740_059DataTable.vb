Option Strict Off
Option Explicit On

Imports System.Data.SqlTypes

Partial Public Class ds740_059
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_059DataTable
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' Builds the whole column set in one pass. It adds 34 header columns (ordinals 0 to 33),
        ''' then six partner blocks of 40 columns each (34 to 273). PerPart, ACE, ReddEseZFU and the
        ''' three system columns follow, for 280 columns in all. Ordinals follow the order of the
        ''' Add calls, so inserting or moving a column shifts every later ordinal, and code that
        ''' reads by position depends on this order. Column names must be unique in a table, so
        ''' running this twice on the same instance fails with DuplicateNameException at the first
        ''' repeated name. Every column passes Nothing as its expression, so none is computed.
        ''' MappingType.Element writes each one as a child element in XML output.
        ''' </summary>
        Private Sub InitClass()
            ' MaxLength is enforced on string columns when a value is set. A longer string raises
            ' ArgumentException instead of being cut short. FLAG, FlagEdit and PassaH therefore
            ' take a single character at most.
            Me.dcFLAG = New System.Data.DataColumn("FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
            ' The limit is set before the column joins the table, so it already applies to the
            ' first row. For a String column it counts characters, so "AB" is rejected while "A",
            ' an empty string or DBNull is accepted.
            Me.dcFLAG.MaxLength = 1
            ' Add appends the column at the end of Columns, so FLAG takes ordinal 0. The field
            ' dcFLAG and the collection entry are the same object, so a later change made through
            ' the field, such as a new MaxLength, also applies to the table's column.
            MyBase.Columns.Add(Me.dcFLAG)
            ' DatVar allows six characters and OraVar four. The per-partner DatVarAna and
            ' DatVarCar allow eight, and OraVarAna and OraVarCar allow six. A value that fits a
            ' partner column can be rejected here. All of them are text, so sorting and comparing
            ' them works character by character, not by time.
            Me.dcDatVar = New System.Data.DataColumn("DatVar", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVar.MaxLength = 6
            ' DatVar takes ordinal 1 and OraVar ordinal 2, directly after FLAG. Every later header
            ' column gets its ordinal from its place in this sequence of Add calls, not from its
            ' name.
            MyBase.Columns.Add(Me.dcDatVar)
            Me.dcOraVar = New System.Data.DataColumn("OraVar", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            ' OraVar is at ordinal 2. No check here ties DatVar and OraVar together, so one can be
            ' set while the other stays DBNull.
            MyBase.Columns.Add(Me.dcOraVar)
            Me.dcFlagEdit = New System.Data.DataColumn("FlagEdit", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            ' FlagEdit takes ordinal 3. The three key columns that follow therefore land at
            ' ordinals 4, 5 and 6. The fourth key column, Sys_NumArc, sits far away at ordinal
            ' 277, so the key columns are not adjacent in the table.
            MyBase.Columns.Add(Me.dcFlagEdit)
            ' ChiavePadreDic allows four characters and ChiavePadreCustom and ChiaveCustom three
            ' each. A longer value raises when it is set, before any uniqueness check runs.
            Me.dcChiavePadreDic = New System.Data.DataColumn("ChiavePadreDic", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreDic.MaxLength = 4
            ' The "PK" extended property is metadata only. ADO.NET does not act on it, and it does
            ' not enforce uniqueness; the constraint at the end does. Code that reads
            ' ExtendedProperties finds it on ChiavePadreDic, ChiavePadreCustom and ChiaveCustom
            ' only.
            Me.dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            ' ChiavePadreDic takes ordinal 4. It is also the first of the four values passed to
            ' Rows.Find. That position comes from the array in the constraint, not from the
            ' column's ordinal.
            MyBase.Columns.Add(Me.dcChiavePadreDic)
            Me.dcChiavePadreCustom = New System.Data.DataColumn("ChiavePadreCustom", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreCustom.MaxLength = 3
            Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            ' ChiavePadreCustom takes ordinal 5 and is the second key value. Its three-character
            ' limit is one shorter than the four allowed for ChiavePadreDic, so the two key parts
            ' cannot simply exchange values.
            MyBase.Columns.Add(Me.dcChiavePadreCustom)
            Me.dcChiaveCustom = New System.Data.DataColumn("ChiaveCustom", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
            ' ChiaveCustom takes ordinal 6 and is the third key value. The four key limits add up
            ' to 4 + 3 + 3 + 3 = 13 characters, the longest combined key a row can carry.
            MyBase.Columns.Add(Me.dcChiaveCustom)
            ' Calc_If is Short, so it holds whole numbers from -32768 to 32767 only.
            Me.dcCalc_If = New System.Data.DataColumn("Calc_If", GetType(Short), Nothing, System.Data.MappingType.Element)
            ' Calc_If takes ordinal 7. A value outside the Short range, such as 40000, is rejected
            ' with an exception when it is stored; it does not wrap to a negative number.
            MyBase.Columns.Add(Me.dcCalc_If)
            Me.dcPassaH = New System.Data.DataColumn("PassaH", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcPassaH.MaxLength = 1
            ' PassaH takes ordinal 8. Like FLAG and FlagEdit it accepts DBNull, so a new row holds
            ' DBNull here until something sets it.
            MyBase.Columns.Add(Me.dcPassaH)
            ' CodifNew allows up to six characters. It is not part of the unique key.
            Me.dcCodifNew = New System.Data.DataColumn("CodifNew", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCodifNew.MaxLength = 6
            ' CodifNew takes ordinal 9. It is the last text column in the header; ordinals 10 to
            ' 33 are all numeric.
            MyBase.Columns.Add(Me.dcCodifNew)
            ' From here through TotImpContrEst, PercTit excepted, the amounts are Long. They hold
            ' whole numbers only and cannot keep a fractional part.
            Me.dcRedImp = New System.Data.DataColumn("RedImp", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' RedImp takes ordinal 10 and is the first Long column. Long is a 64-bit integer with
            ' a largest value of 9,223,372,036,854,775,807. Overflow is therefore only a concern
            ' when code adds up very large amounts.
            MyBase.Columns.Add(Me.dcRedImp)
            Me.dcRitenute = New System.Data.DataColumn("Ritenute", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' Ritenute takes ordinal 11. A new row leaves it DBNull, so reading it with CLng or a
            ' direct cast before it is set raises InvalidCastException.
            MyBase.Columns.Add(Me.dcRitenute)
            Me.dcCredDiv = New System.Data.DataColumn("CredDiv", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' CredDiv takes ordinal 12. It has no same-named column in the partner blocks, so it
            ' falls outside the Tot-to-partner correspondence described further down.
            MyBase.Columns.Add(Me.dcCredDiv)
            Me.dcCreLim = New System.Data.DataColumn("CreLim", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' CreLim takes ordinal 13. Its partner-level counterpart is named UtiCreLim, not
            ' CreLim, so a lookup that builds "N1_" plus "CreLim" finds no column.
            MyBase.Columns.Add(Me.dcCreLim)
            ' EccImp, AccVers and ImpContrEst (ordinals 14, 15, 16) are separate columns from
            ' TotEccImp, TotAccVers and TotImpContrEst (26, 27, 33). Both sets exist side by side,
            ' and only the Tot prefix tells them apart.
            Me.dcEccImp = New System.Data.DataColumn("EccImp", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcEccImp)
            Me.dcAccVers = New System.Data.DataColumn("AccVers", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcAccVers)
            Me.dcImpContrEst = New System.Data.DataColumn("ImpContrEst", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' ImpContrEst takes ordinal 16. N1_ImpContrEst to N6_ImpContrEst share its exact
            ' suffix, but the ordinals 16 and 33 alone do not show which header column those
            ' partner columns pair with.
            MyBase.Columns.Add(Me.dcImpContrEst)
            Me.dcRedImp_Ires = New System.Data.DataColumn("RedImp_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' RedImp_Ires, RedMin and RedMin_Ires take ordinals 17, 18 and 19. None of the three
            ' has a same-named column in the partner blocks. Those blocks use QuoImp_Ires, QuoMin
            ' and QuoMin_Ires instead.
            MyBase.Columns.Add(Me.dcRedImp_Ires)
            Me.dcRedMin = New System.Data.DataColumn("RedMin", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcRedMin)
            Me.dcRedMin_Ires = New System.Data.DataColumn("RedMin_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' RedMin_Ires takes ordinal 19, one before PercTit. Its name differs from RedMin only
            ' by the suffix, so a name lookup must use the full text to get the right column.
            MyBase.Columns.Add(Me.dcRedMin_Ires)
            ' PercTit is Decimal, unlike the Long amounts around it, so it keeps a fraction such
            ' as 33.33. No precision or scale limit is set on it here.
            Me.dcPercTit = New System.Data.DataColumn("PercTit", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            ' PercTit takes ordinal 20. It is the last header column before the Tot group, which
            ' fills ordinals 21 to 33.
            MyBase.Columns.Add(Me.dcPercTit)
            ' The Tot columns are plain stored values, not expressions. They do not follow changes
            ' to the N1 to N6 columns with the same suffix on their own. Whatever keeps them in
            ' step has to write both sides.
            Me.dcTotQuoImp = New System.Data.DataColumn("TotQuoImp", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' TotQuoImp takes ordinal 21, which is i = 0 in the header-to-partner mapping. It
            ' pairs with offset 27 in each block, so N1_QuoImp sits at 34 + 27 = 61.
            MyBase.Columns.Add(Me.dcTotQuoImp)
            Me.dcTotReddEseZFU = New System.Data.DataColumn("TotReddEseZFU", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' TotReddEseZFU takes ordinal 22 and pairs with offset 28. The same suffix appears in
            ' N1 to N6 at 62, 102, 142, 182, 222 and 262. A separate ReddEseZFU column without a
            ' prefix sits at 276.
            MyBase.Columns.Add(Me.dcTotReddEseZFU)
            Me.dcTotQuoRit = New System.Data.DataColumn("TotQuoRit", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' TotQuoRit takes ordinal 23. A partner column left unset is DBNull, so any code that
            ' totals the six partner values must treat DBNull on its own before adding.
            MyBase.Columns.Add(Me.dcTotQuoRit)
            Me.dcTotQuoCre = New System.Data.DataColumn("TotQuoCre", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' TotQuoCre takes ordinal 24 (i = 3) and pairs with offset 30. N5_QuoCre therefore
            ' sits at 194 + 30 = 224.
            MyBase.Columns.Add(Me.dcTotQuoCre)
            ' UtiCreLim has no Tot prefix, unlike the header columns around it, yet it pairs with
            ' N1_UtiCreLim to N6_UtiCreLim. A name built as "Tot" plus the partner suffix does not
            ' find it.
            Me.dcUtiCreLim = New System.Data.DataColumn("UtiCreLim", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' UtiCreLim takes ordinal 25 (i = 4) and pairs with offset 31. That puts N1_UtiCreLim
            ' at 65 and N6_UtiCreLim at 234 + 31 = 265.
            MyBase.Columns.Add(Me.dcUtiCreLim)
            Me.dcTotEccImp = New System.Data.DataColumn("TotEccImp", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' TotEccImp takes ordinal 26 (i = 5) and pairs with offset 32, so N2_EccImp is at 74 +
            ' 32 = 106. The untotalled EccImp at ordinal 14 lies outside this mapping.
            MyBase.Columns.Add(Me.dcTotEccImp)
            Me.dcTotAccVers = New System.Data.DataColumn("TotAccVers", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcTotAccVers)
            Me.dcTotQuoImp_Ires = New System.Data.DataColumn("TotQuoImp_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' TotQuoImp_Ires takes ordinal 28 (i = 7) and pairs with offset 34, so N3_QuoImp_Ires
            ' is at 114 + 34 = 148.
            MyBase.Columns.Add(Me.dcTotQuoImp_Ires)
            Me.dcTotQuoMin = New System.Data.DataColumn("TotQuoMin", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcTotQuoMin)
            Me.dcTotQuoMin_Ires = New System.Data.DataColumn("TotQuoMin_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' TotQuoMin_Ires takes ordinal 30 (i = 9) and pairs with offset 36, so N4_QuoMin_Ires
            ' is at 154 + 36 = 190.
            MyBase.Columns.Add(Me.dcTotQuoMin_Ires)
            Me.dcTotDiCuiNoUti = New System.Data.DataColumn("TotDiCuiNoUti", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcTotDiCuiNoUti)
            Me.dcTotACE = New System.Data.DataColumn("TotACE", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' TotACE takes ordinal 32 and pairs with offset 38: N1_ACE to N6_ACE sit at 72, 112,
            ' 152, 192, 232 and 272. The unprefixed ACE column comes later, at 275.
            MyBase.Columns.Add(Me.dcTotACE)
            Me.dcTotImpContrEst = New System.Data.DataColumn("TotImpContrEst", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' TotImpContrEst is the 34th header column, at ordinal 33. The next Add therefore
            ' starts partner block 1 at ordinal 34.
            MyBase.Columns.Add(Me.dcTotImpContrEst)
            ' This is partner block 1. All six blocks hold the same 40 names after the prefix, in
            ' the same order, with the same types and lengths; only the prefix N1 to N6 differs.
            ' Block k starts at ordinal 34 + 40 * (k - 1), giving 34, 74, 114, 154, 194 and 234. A
            ' column keeps its offset inside every block. CodFis has offset 5, so N3_CodFis sits
            ' at 34 + 80 + 5 = 119. A column added to one block only would break this spacing for
            ' every later block.
            Me.dcN1_CodAna = New System.Data.DataColumn("N1_CodAna", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN1_CodAna.MaxLength = 12
            ' N1_CodAna takes ordinal 34, offset 0 of block 1. Any ordinal from 34 to 273 can be
            ' mapped back to its column: block = (ordinal - 34) \ 40 + 1 and offset = (ordinal -
            ' 34) Mod 40. For example, ordinal 200 gives block 5, offset 6, which is N5_Cognome.
            MyBase.Columns.Add(Me.dcN1_CodAna)
            ' Each partner has two separate date and time pairs, DatVarAna/OraVarAna and
            ' DatVarCar/OraVarCar. All four are stored as text, with lengths 8 and 6.
            Me.dcN1_DatVarAna = New System.Data.DataColumn("N1_DatVarAna", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN1_DatVarAna.MaxLength = 8
            ' N1_DatVarAna and N1_OraVarAna take ordinals 35 and 36, offsets 1 and 2. Being text,
            ' an eight-character date compares in character order, which matches date order only
            ' if every value uses the same fixed-width layout.
            MyBase.Columns.Add(Me.dcN1_DatVarAna)
            Me.dcN1_OraVarAna = New System.Data.DataColumn("N1_OraVarAna", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN1_OraVarAna.MaxLength = 6
            MyBase.Columns.Add(Me.dcN1_OraVarAna)
            Me.dcN1_DatVarCar = New System.Data.DataColumn("N1_DatVarCar", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN1_DatVarCar.MaxLength = 8
            MyBase.Columns.Add(Me.dcN1_DatVarCar)
            Me.dcN1_OraVarCar = New System.Data.DataColumn("N1_OraVarCar", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN1_OraVarCar.MaxLength = 6
            ' N1_DatVarCar and N1_OraVarCar take ordinals 37 and 38, offsets 3 and 4. They are
            ' independent of the Ana pair, so updating one pair leaves the other unchanged.
            MyBase.Columns.Add(Me.dcN1_OraVarCar)
            ' CodFis is text limited to 16 characters. Only its length is checked here, not its
            ' content.
            Me.dcN1_CodFis = New System.Data.DataColumn("N1_CodFis", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN1_CodFis.MaxLength = 16
            ' N1_CodFis takes ordinal 39, offset 5. It is not part of the table's unique key, so
            ' two partners, or two rows, may hold the same value without any constraint error.
            MyBase.Columns.Add(Me.dcN1_CodFis)
            ' Cognome allows 20 characters and Nome 15. Values from a longer source must fit
            ' before assignment, since an overlong one raises instead of being truncated.
            Me.dcN1_Cognome = New System.Data.DataColumn("N1_Cognome", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN1_Cognome.MaxLength = 20
            MyBase.Columns.Add(Me.dcN1_Cognome)
            Me.dcN1_Nome = New System.Data.DataColumn("N1_Nome", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN1_Nome.MaxLength = 15
            ' N1_Cognome and N1_Nome take ordinals 40 and 41, offsets 6 and 7. Both accept DBNull
            ' and an empty string, and the table treats the two as different values.
            MyBase.Columns.Add(Me.dcN1_Nome)
            ' Telefono is a 14-character string, so leading zeros and separators survive as
            ' entered.
            Me.dcN1_Telefono = New System.Data.DataColumn("N1_Telefono", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN1_Telefono.MaxLength = 14
            ' N1_Telefono takes ordinal 42, offset 8. Its limit counts every character, so spaces
            ' and separators use up part of the 14.
            MyBase.Columns.Add(Me.dcN1_Telefono)
            ' CodComN, ComNas and ProNas have lengths 4, 20 and 2. The same three lengths repeat
            ' for the R group (CodComR, ComRes, ProRes) and the D group (CodComD, ComDom, ProDom)
            ' below.
            Me.dcN1_CodComN = New System.Data.DataColumn("N1_CodComN", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN1_CodComN.MaxLength = 4
            MyBase.Columns.Add(Me.dcN1_CodComN)
            Me.dcN1_ComNas = New System.Data.DataColumn("N1_ComNas", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN1_ComNas.MaxLength = 20
            MyBase.Columns.Add(Me.dcN1_ComNas)
            Me.dcN1_ProNas = New System.Data.DataColumn("N1_ProNas", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN1_ProNas.MaxLength = 2
            ' N1_CodComN, N1_ComNas and N1_ProNas take ordinals 43, 44 and 45, offsets 9 to 11.
            ' Nothing here checks that the three agree with one another.
            MyBase.Columns.Add(Me.dcN1_ProNas)
            ' DatNas is eight characters of text. No date parsing or range check applies to it
            ' here.
            Me.dcN1_DatNas = New System.Data.DataColumn("N1_DatNas", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN1_DatNas.MaxLength = 8
            ' N1_DatNas takes ordinal 46, offset 12. Its limit of eight matches DatVarAna and
            ' DatVarCar, so a value that fits one of these columns fits the others too.
            MyBase.Columns.Add(Me.dcN1_DatNas)
            ' Sesso holds a single character at most. Any longer value raises when it is set.
            Me.dcN1_Sesso = New System.Data.DataColumn("N1_Sesso", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN1_Sesso.MaxLength = 1
            ' N1_Sesso takes ordinal 47, offset 13. It is the last column of the birth group; the
            ' residence group starts at the next offset.
            MyBase.Columns.Add(Me.dcN1_Sesso)
            Me.dcN1_CodComR = New System.Data.DataColumn("N1_CodComR", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN1_CodComR.MaxLength = 4
            MyBase.Columns.Add(Me.dcN1_CodComR)
            Me.dcN1_ComRes = New System.Data.DataColumn("N1_ComRes", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN1_ComRes.MaxLength = 20
            MyBase.Columns.Add(Me.dcN1_ComRes)
            Me.dcN1_ProRes = New System.Data.DataColumn("N1_ProRes", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN1_ProRes.MaxLength = 2
            ' The residence group N1_CodComR, N1_ComRes and N1_ProRes takes ordinals 48 to 50,
            ' offsets 14 to 16. The group continues with IndRes and CapRes at 51 and 52.
            MyBase.Columns.Add(Me.dcN1_ProRes)
            ' IndRes and IndDom allow 30 characters each, the longest text fields in a partner
            ' block.
            Me.dcN1_IndRes = New System.Data.DataColumn("N1_IndRes", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN1_IndRes.MaxLength = 30
            MyBase.Columns.Add(Me.dcN1_IndRes)
            ' CapRes is a five-character string, so a value such as 00100 keeps its leading zeros;
            ' a numeric column would store it as 100. CapDom follows the same rule.
            Me.dcN1_CapRes = New System.Data.DataColumn("N1_CapRes", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN1_CapRes.MaxLength = 5
            ' N1_CapRes is at ordinal 52, offset 18, closing the residence group. The domicile
            ' group at offsets 19 to 23 has the same five lengths (4, 20, 2, 30, 5) in the same
            ' order. Copying residence to domicile therefore maps offset n to n + 5 with no risk
            ' of a length error.
            MyBase.Columns.Add(Me.dcN1_CapRes)
            Me.dcN1_CodComD = New System.Data.DataColumn("N1_CodComD", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN1_CodComD.MaxLength = 4
            MyBase.Columns.Add(Me.dcN1_CodComD)
            Me.dcN1_ComDom = New System.Data.DataColumn("N1_ComDom", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN1_ComDom.MaxLength = 20
            MyBase.Columns.Add(Me.dcN1_ComDom)
            Me.dcN1_ProDom = New System.Data.DataColumn("N1_ProDom", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN1_ProDom.MaxLength = 2
            MyBase.Columns.Add(Me.dcN1_ProDom)
            Me.dcN1_IndDom = New System.Data.DataColumn("N1_IndDom", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN1_IndDom.MaxLength = 30
            MyBase.Columns.Add(Me.dcN1_IndDom)
            Me.dcN1_CapDom = New System.Data.DataColumn("N1_CapDom", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN1_CapDom.MaxLength = 5
            ' N1_CodComD to N1_CapDom take ordinals 53 to 57, the domicile group. N1_CapDom at 57
            ' is the last text column of block 1; everything from offset 24 on is numeric.
            MyBase.Columns.Add(Me.dcN1_CapDom)
            ' Quota and QuotaPer are Decimal and keep fractions. GGPer and the amounts after it
            ' are whole-number types. No check here ties Quota across the six partners to any
            ' total.
            Me.dcN1_Quota = New System.Data.DataColumn("N1_Quota", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            ' N1_Quota takes ordinal 58, offset 24. Decimal keeps up to 28 or 29 significant
            ' digits, so a share such as one third is stored as 0.3333333333333333333333333333 if
            ' the caller passes it that way.
            MyBase.Columns.Add(Me.dcN1_Quota)
            Me.dcN1_QuotaPer = New System.Data.DataColumn("N1_QuotaPer", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            ' N1_QuotaPer takes ordinal 59, offset 25. It is a Decimal column separate from Quota,
            ' and no expression links the two.
            MyBase.Columns.Add(Me.dcN1_QuotaPer)
            ' GGPer is Short, so each partner's value cannot exceed 32767.
            Me.dcN1_GGPer = New System.Data.DataColumn("N1_GGPer", GetType(Short), Nothing, System.Data.MappingType.Element)
            ' N1_GGPer takes ordinal 60, offset 26. A value above 32767 is rejected with an
            ' exception when it is stored, not cut down to fit.
            MyBase.Columns.Add(Me.dcN1_GGPer)
            ' These 13 Long amounts, QuoImp through ImpContrEst, follow the same order as the 13
            ' header columns TotQuoImp through TotImpContrEst at ordinals 21 to 33. Header ordinal
            ' 21 + i matches partner offset 27 + i. TotQuoRit is at 23 (i = 2), so N2_QuoRit is at
            ' 74 + 27 + 2 = 103.
            Me.dcN1_QuoImp = New System.Data.DataColumn("N1_QuoImp", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' N1_QuoImp takes ordinal 61, offset 27, the first of the 13 Long amounts. Block 1's
            ' amounts run from 61 to 73.
            MyBase.Columns.Add(Me.dcN1_QuoImp)
            Me.dcN1_ReddEseZFU = New System.Data.DataColumn("N1_ReddEseZFU", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN1_ReddEseZFU)
            Me.dcN1_QuoRit = New System.Data.DataColumn("N1_QuoRit", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN1_QuoRit)
            Me.dcN1_QuoCre = New System.Data.DataColumn("N1_QuoCre", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN1_QuoCre)
            Me.dcN1_UtiCreLim = New System.Data.DataColumn("N1_UtiCreLim", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' N1_UtiCreLim takes ordinal 65, offset 31. It is the partner-side counterpart of the
            ' unprefixed header column UtiCreLim at 25.
            MyBase.Columns.Add(Me.dcN1_UtiCreLim)
            Me.dcN1_EccImp = New System.Data.DataColumn("N1_EccImp", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN1_EccImp)
            Me.dcN1_AccVers = New System.Data.DataColumn("N1_AccVers", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN1_AccVers)
            Me.dcN1_QuoImp_Ires = New System.Data.DataColumn("N1_QuoImp_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' N1_QuoImp_Ires takes ordinal 68, offset 34. Its header counterpart is TotQuoImp_Ires
            ' at 28, not RedImp_Ires at 17.
            MyBase.Columns.Add(Me.dcN1_QuoImp_Ires)
            Me.dcN1_QuoMin = New System.Data.DataColumn("N1_QuoMin", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN1_QuoMin)
            Me.dcN1_QuoMin_Ires = New System.Data.DataColumn("N1_QuoMin_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN1_QuoMin_Ires)
            Me.dcN1_DiCuiNoUti = New System.Data.DataColumn("N1_DiCuiNoUti", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN1_DiCuiNoUti)
            Me.dcN1_ACE = New System.Data.DataColumn("N1_ACE", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' N1_ACE takes ordinal 72, offset 38, and pairs with TotACE at 32. It is a different
            ' column from the unprefixed ACE at 275.
            MyBase.Columns.Add(Me.dcN1_ACE)
            Me.dcN1_ImpContrEst = New System.Data.DataColumn("N1_ImpContrEst", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' N1_ImpContrEst takes ordinal 73, offset 39, and is the last column of block 1. The
            ' next Add, N2_CodAna, therefore gets 74.
            MyBase.Columns.Add(Me.dcN1_ImpContrEst)
            ' Partner block 2 starts at ordinal 74, with the same 40-column layout as block 1.
            Me.dcN2_CodAna = New System.Data.DataColumn("N2_CodAna", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN2_CodAna.MaxLength = 12
            ' N2_CodAna takes ordinal 74. Block 2 offsets add to 74, so N2_CodFis is at 79 and
            ' N2_Cognome at 80.
            MyBase.Columns.Add(Me.dcN2_CodAna)
            Me.dcN2_DatVarAna = New System.Data.DataColumn("N2_DatVarAna", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN2_DatVarAna.MaxLength = 8
            MyBase.Columns.Add(Me.dcN2_DatVarAna)
            Me.dcN2_OraVarAna = New System.Data.DataColumn("N2_OraVarAna", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN2_OraVarAna.MaxLength = 6
            MyBase.Columns.Add(Me.dcN2_OraVarAna)
            Me.dcN2_DatVarCar = New System.Data.DataColumn("N2_DatVarCar", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN2_DatVarCar.MaxLength = 8
            MyBase.Columns.Add(Me.dcN2_DatVarCar)
            Me.dcN2_OraVarCar = New System.Data.DataColumn("N2_OraVarCar", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN2_OraVarCar.MaxLength = 6
            MyBase.Columns.Add(Me.dcN2_OraVarCar)
            Me.dcN2_CodFis = New System.Data.DataColumn("N2_CodFis", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN2_CodFis.MaxLength = 16
            ' N2_CodFis is at 74 + 5 = 79. It is subject to the same 16-character limit as in
            ' every other block, and again only the length is checked.
            MyBase.Columns.Add(Me.dcN2_CodFis)
            Me.dcN2_Cognome = New System.Data.DataColumn("N2_Cognome", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN2_Cognome.MaxLength = 20
            MyBase.Columns.Add(Me.dcN2_Cognome)
            Me.dcN2_Nome = New System.Data.DataColumn("N2_Nome", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN2_Nome.MaxLength = 15
            MyBase.Columns.Add(Me.dcN2_Nome)
            Me.dcN2_Telefono = New System.Data.DataColumn("N2_Telefono", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN2_Telefono.MaxLength = 14
            MyBase.Columns.Add(Me.dcN2_Telefono)
            Me.dcN2_CodComN = New System.Data.DataColumn("N2_CodComN", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN2_CodComN.MaxLength = 4
            MyBase.Columns.Add(Me.dcN2_CodComN)
            Me.dcN2_ComNas = New System.Data.DataColumn("N2_ComNas", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN2_ComNas.MaxLength = 20
            MyBase.Columns.Add(Me.dcN2_ComNas)
            Me.dcN2_ProNas = New System.Data.DataColumn("N2_ProNas", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN2_ProNas.MaxLength = 2
            ' N2_ComNas and N2_ProNas land at 84 and 85, offsets 10 and 11 of block 2.
            MyBase.Columns.Add(Me.dcN2_ProNas)
            Me.dcN2_DatNas = New System.Data.DataColumn("N2_DatNas", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN2_DatNas.MaxLength = 8
            MyBase.Columns.Add(Me.dcN2_DatNas)
            Me.dcN2_Sesso = New System.Data.DataColumn("N2_Sesso", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN2_Sesso.MaxLength = 1
            MyBase.Columns.Add(Me.dcN2_Sesso)
            Me.dcN2_CodComR = New System.Data.DataColumn("N2_CodComR", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN2_CodComR.MaxLength = 4
            MyBase.Columns.Add(Me.dcN2_CodComR)
            Me.dcN2_ComRes = New System.Data.DataColumn("N2_ComRes", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN2_ComRes.MaxLength = 20
            MyBase.Columns.Add(Me.dcN2_ComRes)
            Me.dcN2_ProRes = New System.Data.DataColumn("N2_ProRes", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN2_ProRes.MaxLength = 2
            MyBase.Columns.Add(Me.dcN2_ProRes)
            Me.dcN2_IndRes = New System.Data.DataColumn("N2_IndRes", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN2_IndRes.MaxLength = 30
            MyBase.Columns.Add(Me.dcN2_IndRes)
            Me.dcN2_CapRes = New System.Data.DataColumn("N2_CapRes", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN2_CapRes.MaxLength = 5
            ' N2_CapRes is at 74 + 18 = 92, and its domicile twin N2_CapDom is five ordinals
            ' later, at 97.
            MyBase.Columns.Add(Me.dcN2_CapRes)
            Me.dcN2_CodComD = New System.Data.DataColumn("N2_CodComD", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN2_CodComD.MaxLength = 4
            MyBase.Columns.Add(Me.dcN2_CodComD)
            Me.dcN2_ComDom = New System.Data.DataColumn("N2_ComDom", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN2_ComDom.MaxLength = 20
            MyBase.Columns.Add(Me.dcN2_ComDom)
            Me.dcN2_ProDom = New System.Data.DataColumn("N2_ProDom", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN2_ProDom.MaxLength = 2
            MyBase.Columns.Add(Me.dcN2_ProDom)
            Me.dcN2_IndDom = New System.Data.DataColumn("N2_IndDom", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN2_IndDom.MaxLength = 30
            MyBase.Columns.Add(Me.dcN2_IndDom)
            Me.dcN2_CapDom = New System.Data.DataColumn("N2_CapDom", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN2_CapDom.MaxLength = 5
            MyBase.Columns.Add(Me.dcN2_CapDom)
            Me.dcN2_Quota = New System.Data.DataColumn("N2_Quota", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            ' N2_Quota is at 74 + 24 = 98, followed by N2_QuotaPer at 99 and N2_GGPer at 100.
            MyBase.Columns.Add(Me.dcN2_Quota)
            Me.dcN2_QuotaPer = New System.Data.DataColumn("N2_QuotaPer", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN2_QuotaPer)
            Me.dcN2_GGPer = New System.Data.DataColumn("N2_GGPer", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN2_GGPer)
            Me.dcN2_QuoImp = New System.Data.DataColumn("N2_QuoImp", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' N2_QuoImp is at 74 + 27 = 101, the first Long amount of block 2. Block 2's amounts
            ' run from 101 to 113.
            MyBase.Columns.Add(Me.dcN2_QuoImp)
            Me.dcN2_ReddEseZFU = New System.Data.DataColumn("N2_ReddEseZFU", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN2_ReddEseZFU)
            Me.dcN2_QuoRit = New System.Data.DataColumn("N2_QuoRit", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN2_QuoRit)
            Me.dcN2_QuoCre = New System.Data.DataColumn("N2_QuoCre", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN2_QuoCre)
            Me.dcN2_UtiCreLim = New System.Data.DataColumn("N2_UtiCreLim", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN2_UtiCreLim)
            Me.dcN2_EccImp = New System.Data.DataColumn("N2_EccImp", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN2_EccImp)
            Me.dcN2_AccVers = New System.Data.DataColumn("N2_AccVers", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN2_AccVers)
            Me.dcN2_QuoImp_Ires = New System.Data.DataColumn("N2_QuoImp_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN2_QuoImp_Ires)
            Me.dcN2_QuoMin = New System.Data.DataColumn("N2_QuoMin", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN2_QuoMin)
            Me.dcN2_QuoMin_Ires = New System.Data.DataColumn("N2_QuoMin_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN2_QuoMin_Ires)
            Me.dcN2_DiCuiNoUti = New System.Data.DataColumn("N2_DiCuiNoUti", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN2_DiCuiNoUti)
            Me.dcN2_ACE = New System.Data.DataColumn("N2_ACE", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN2_ACE)
            Me.dcN2_ImpContrEst = New System.Data.DataColumn("N2_ImpContrEst", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' N2_ImpContrEst is at 74 + 39 = 113, the last column of block 2. N3_CodAna follows at
            ' 114.
            MyBase.Columns.Add(Me.dcN2_ImpContrEst)
            ' Partner block 3 starts at ordinal 114, with the same 40-column layout as block 1.
            Me.dcN3_CodAna = New System.Data.DataColumn("N3_CodAna", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN3_CodAna.MaxLength = 12
            ' N3_CodAna takes ordinal 114. Within block 3, N3_Cognome is at 120 and N3_Nome at
            ' 121.
            MyBase.Columns.Add(Me.dcN3_CodAna)
            Me.dcN3_DatVarAna = New System.Data.DataColumn("N3_DatVarAna", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN3_DatVarAna.MaxLength = 8
            MyBase.Columns.Add(Me.dcN3_DatVarAna)
            Me.dcN3_OraVarAna = New System.Data.DataColumn("N3_OraVarAna", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN3_OraVarAna.MaxLength = 6
            MyBase.Columns.Add(Me.dcN3_OraVarAna)
            Me.dcN3_DatVarCar = New System.Data.DataColumn("N3_DatVarCar", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN3_DatVarCar.MaxLength = 8
            MyBase.Columns.Add(Me.dcN3_DatVarCar)
            Me.dcN3_OraVarCar = New System.Data.DataColumn("N3_OraVarCar", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN3_OraVarCar.MaxLength = 6
            MyBase.Columns.Add(Me.dcN3_OraVarCar)
            Me.dcN3_CodFis = New System.Data.DataColumn("N3_CodFis", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN3_CodFis.MaxLength = 16
            MyBase.Columns.Add(Me.dcN3_CodFis)
            Me.dcN3_Cognome = New System.Data.DataColumn("N3_Cognome", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN3_Cognome.MaxLength = 20
            MyBase.Columns.Add(Me.dcN3_Cognome)
            Me.dcN3_Nome = New System.Data.DataColumn("N3_Nome", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN3_Nome.MaxLength = 15
            MyBase.Columns.Add(Me.dcN3_Nome)
            Me.dcN3_Telefono = New System.Data.DataColumn("N3_Telefono", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN3_Telefono.MaxLength = 14
            MyBase.Columns.Add(Me.dcN3_Telefono)
            Me.dcN3_CodComN = New System.Data.DataColumn("N3_CodComN", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN3_CodComN.MaxLength = 4
            MyBase.Columns.Add(Me.dcN3_CodComN)
            Me.dcN3_ComNas = New System.Data.DataColumn("N3_ComNas", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN3_ComNas.MaxLength = 20
            MyBase.Columns.Add(Me.dcN3_ComNas)
            Me.dcN3_ProNas = New System.Data.DataColumn("N3_ProNas", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN3_ProNas.MaxLength = 2
            MyBase.Columns.Add(Me.dcN3_ProNas)
            Me.dcN3_DatNas = New System.Data.DataColumn("N3_DatNas", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN3_DatNas.MaxLength = 8
            ' N3_DatNas is at 114 + 12 = 126 and N3_Sesso at 127.
            MyBase.Columns.Add(Me.dcN3_DatNas)
            Me.dcN3_Sesso = New System.Data.DataColumn("N3_Sesso", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN3_Sesso.MaxLength = 1
            MyBase.Columns.Add(Me.dcN3_Sesso)
            Me.dcN3_CodComR = New System.Data.DataColumn("N3_CodComR", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN3_CodComR.MaxLength = 4
            MyBase.Columns.Add(Me.dcN3_CodComR)
            Me.dcN3_ComRes = New System.Data.DataColumn("N3_ComRes", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN3_ComRes.MaxLength = 20
            MyBase.Columns.Add(Me.dcN3_ComRes)
            Me.dcN3_ProRes = New System.Data.DataColumn("N3_ProRes", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN3_ProRes.MaxLength = 2
            MyBase.Columns.Add(Me.dcN3_ProRes)
            Me.dcN3_IndRes = New System.Data.DataColumn("N3_IndRes", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN3_IndRes.MaxLength = 30
            MyBase.Columns.Add(Me.dcN3_IndRes)
            Me.dcN3_CapRes = New System.Data.DataColumn("N3_CapRes", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN3_CapRes.MaxLength = 5
            MyBase.Columns.Add(Me.dcN3_CapRes)
            Me.dcN3_CodComD = New System.Data.DataColumn("N3_CodComD", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN3_CodComD.MaxLength = 4
            MyBase.Columns.Add(Me.dcN3_CodComD)
            Me.dcN3_ComDom = New System.Data.DataColumn("N3_ComDom", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN3_ComDom.MaxLength = 20
            MyBase.Columns.Add(Me.dcN3_ComDom)
            Me.dcN3_ProDom = New System.Data.DataColumn("N3_ProDom", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN3_ProDom.MaxLength = 2
            MyBase.Columns.Add(Me.dcN3_ProDom)
            Me.dcN3_IndDom = New System.Data.DataColumn("N3_IndDom", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN3_IndDom.MaxLength = 30
            MyBase.Columns.Add(Me.dcN3_IndDom)
            Me.dcN3_CapDom = New System.Data.DataColumn("N3_CapDom", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN3_CapDom.MaxLength = 5
            MyBase.Columns.Add(Me.dcN3_CapDom)
            Me.dcN3_Quota = New System.Data.DataColumn("N3_Quota", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            ' N3_Quota is at 114 + 24 = 138. N3_GGPer follows two places later, at 140.
            MyBase.Columns.Add(Me.dcN3_Quota)
            Me.dcN3_QuotaPer = New System.Data.DataColumn("N3_QuotaPer", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN3_QuotaPer)
            Me.dcN3_GGPer = New System.Data.DataColumn("N3_GGPer", GetType(Short), Nothing, System.Data.MappingType.Element)
            ' N3_GGPer is at 140, offset 26, and holds a Short like the same column in every other
            ' block.
            MyBase.Columns.Add(Me.dcN3_GGPer)
            Me.dcN3_QuoImp = New System.Data.DataColumn("N3_QuoImp", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN3_QuoImp)
            Me.dcN3_ReddEseZFU = New System.Data.DataColumn("N3_ReddEseZFU", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN3_ReddEseZFU)
            Me.dcN3_QuoRit = New System.Data.DataColumn("N3_QuoRit", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN3_QuoRit)
            Me.dcN3_QuoCre = New System.Data.DataColumn("N3_QuoCre", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN3_QuoCre)
            Me.dcN3_UtiCreLim = New System.Data.DataColumn("N3_UtiCreLim", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' N3_UtiCreLim is at 114 + 31 = 145, the third of the six partner columns paired with
            ' UtiCreLim at 25.
            MyBase.Columns.Add(Me.dcN3_UtiCreLim)
            Me.dcN3_EccImp = New System.Data.DataColumn("N3_EccImp", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN3_EccImp)
            Me.dcN3_AccVers = New System.Data.DataColumn("N3_AccVers", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN3_AccVers)
            Me.dcN3_QuoImp_Ires = New System.Data.DataColumn("N3_QuoImp_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN3_QuoImp_Ires)
            Me.dcN3_QuoMin = New System.Data.DataColumn("N3_QuoMin", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN3_QuoMin)
            Me.dcN3_QuoMin_Ires = New System.Data.DataColumn("N3_QuoMin_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN3_QuoMin_Ires)
            Me.dcN3_DiCuiNoUti = New System.Data.DataColumn("N3_DiCuiNoUti", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN3_DiCuiNoUti)
            Me.dcN3_ACE = New System.Data.DataColumn("N3_ACE", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN3_ACE)
            Me.dcN3_ImpContrEst = New System.Data.DataColumn("N3_ImpContrEst", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' N3_ImpContrEst is at 114 + 39 = 153, the last column of block 3. N4_CodAna follows
            ' at 154.
            MyBase.Columns.Add(Me.dcN3_ImpContrEst)
            ' Partner block 4 starts at ordinal 154, with the same 40-column layout as block 1.
            Me.dcN4_CodAna = New System.Data.DataColumn("N4_CodAna", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN4_CodAna.MaxLength = 12
            ' N4_CodAna takes ordinal 154. Within block 4, N4_CodFis is at 159.
            MyBase.Columns.Add(Me.dcN4_CodAna)
            Me.dcN4_DatVarAna = New System.Data.DataColumn("N4_DatVarAna", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN4_DatVarAna.MaxLength = 8
            MyBase.Columns.Add(Me.dcN4_DatVarAna)
            Me.dcN4_OraVarAna = New System.Data.DataColumn("N4_OraVarAna", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN4_OraVarAna.MaxLength = 6
            MyBase.Columns.Add(Me.dcN4_OraVarAna)
            Me.dcN4_DatVarCar = New System.Data.DataColumn("N4_DatVarCar", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN4_DatVarCar.MaxLength = 8
            MyBase.Columns.Add(Me.dcN4_DatVarCar)
            Me.dcN4_OraVarCar = New System.Data.DataColumn("N4_OraVarCar", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN4_OraVarCar.MaxLength = 6
            MyBase.Columns.Add(Me.dcN4_OraVarCar)
            Me.dcN4_CodFis = New System.Data.DataColumn("N4_CodFis", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN4_CodFis.MaxLength = 16
            MyBase.Columns.Add(Me.dcN4_CodFis)
            Me.dcN4_Cognome = New System.Data.DataColumn("N4_Cognome", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN4_Cognome.MaxLength = 20
            MyBase.Columns.Add(Me.dcN4_Cognome)
            Me.dcN4_Nome = New System.Data.DataColumn("N4_Nome", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN4_Nome.MaxLength = 15
            MyBase.Columns.Add(Me.dcN4_Nome)
            Me.dcN4_Telefono = New System.Data.DataColumn("N4_Telefono", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN4_Telefono.MaxLength = 14
            MyBase.Columns.Add(Me.dcN4_Telefono)
            Me.dcN4_CodComN = New System.Data.DataColumn("N4_CodComN", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN4_CodComN.MaxLength = 4
            MyBase.Columns.Add(Me.dcN4_CodComN)
            Me.dcN4_ComNas = New System.Data.DataColumn("N4_ComNas", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN4_ComNas.MaxLength = 20
            MyBase.Columns.Add(Me.dcN4_ComNas)
            Me.dcN4_ProNas = New System.Data.DataColumn("N4_ProNas", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN4_ProNas.MaxLength = 2
            MyBase.Columns.Add(Me.dcN4_ProNas)
            Me.dcN4_DatNas = New System.Data.DataColumn("N4_DatNas", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN4_DatNas.MaxLength = 8
            MyBase.Columns.Add(Me.dcN4_DatNas)
            Me.dcN4_Sesso = New System.Data.DataColumn("N4_Sesso", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN4_Sesso.MaxLength = 1
            MyBase.Columns.Add(Me.dcN4_Sesso)
            Me.dcN4_CodComR = New System.Data.DataColumn("N4_CodComR", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN4_CodComR.MaxLength = 4
            MyBase.Columns.Add(Me.dcN4_CodComR)
            Me.dcN4_ComRes = New System.Data.DataColumn("N4_ComRes", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN4_ComRes.MaxLength = 20
            MyBase.Columns.Add(Me.dcN4_ComRes)
            Me.dcN4_ProRes = New System.Data.DataColumn("N4_ProRes", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN4_ProRes.MaxLength = 2
            MyBase.Columns.Add(Me.dcN4_ProRes)
            Me.dcN4_IndRes = New System.Data.DataColumn("N4_IndRes", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN4_IndRes.MaxLength = 30
            MyBase.Columns.Add(Me.dcN4_IndRes)
            Me.dcN4_CapRes = New System.Data.DataColumn("N4_CapRes", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN4_CapRes.MaxLength = 5
            ' N4_CapRes is at 154 + 18 = 172 and N4_CapDom at 177.
            MyBase.Columns.Add(Me.dcN4_CapRes)
            Me.dcN4_CodComD = New System.Data.DataColumn("N4_CodComD", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN4_CodComD.MaxLength = 4
            MyBase.Columns.Add(Me.dcN4_CodComD)
            Me.dcN4_ComDom = New System.Data.DataColumn("N4_ComDom", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN4_ComDom.MaxLength = 20
            MyBase.Columns.Add(Me.dcN4_ComDom)
            Me.dcN4_ProDom = New System.Data.DataColumn("N4_ProDom", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN4_ProDom.MaxLength = 2
            MyBase.Columns.Add(Me.dcN4_ProDom)
            Me.dcN4_IndDom = New System.Data.DataColumn("N4_IndDom", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN4_IndDom.MaxLength = 30
            MyBase.Columns.Add(Me.dcN4_IndDom)
            Me.dcN4_CapDom = New System.Data.DataColumn("N4_CapDom", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN4_CapDom.MaxLength = 5
            MyBase.Columns.Add(Me.dcN4_CapDom)
            Me.dcN4_Quota = New System.Data.DataColumn("N4_Quota", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            ' N4_Quota is at 154 + 24 = 178. N4_QuotaPer follows at 179 and N4_GGPer at 180.
            MyBase.Columns.Add(Me.dcN4_Quota)
            Me.dcN4_QuotaPer = New System.Data.DataColumn("N4_QuotaPer", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN4_QuotaPer)
            Me.dcN4_GGPer = New System.Data.DataColumn("N4_GGPer", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN4_GGPer)
            Me.dcN4_QuoImp = New System.Data.DataColumn("N4_QuoImp", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' N4_QuoImp is at 154 + 27 = 181. Block 4's Long amounts run from 181 to 193.
            MyBase.Columns.Add(Me.dcN4_QuoImp)
            Me.dcN4_ReddEseZFU = New System.Data.DataColumn("N4_ReddEseZFU", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN4_ReddEseZFU)
            Me.dcN4_QuoRit = New System.Data.DataColumn("N4_QuoRit", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN4_QuoRit)
            Me.dcN4_QuoCre = New System.Data.DataColumn("N4_QuoCre", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN4_QuoCre)
            Me.dcN4_UtiCreLim = New System.Data.DataColumn("N4_UtiCreLim", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN4_UtiCreLim)
            Me.dcN4_EccImp = New System.Data.DataColumn("N4_EccImp", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN4_EccImp)
            Me.dcN4_AccVers = New System.Data.DataColumn("N4_AccVers", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN4_AccVers)
            Me.dcN4_QuoImp_Ires = New System.Data.DataColumn("N4_QuoImp_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN4_QuoImp_Ires)
            Me.dcN4_QuoMin = New System.Data.DataColumn("N4_QuoMin", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN4_QuoMin)
            Me.dcN4_QuoMin_Ires = New System.Data.DataColumn("N4_QuoMin_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN4_QuoMin_Ires)
            Me.dcN4_DiCuiNoUti = New System.Data.DataColumn("N4_DiCuiNoUti", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN4_DiCuiNoUti)
            Me.dcN4_ACE = New System.Data.DataColumn("N4_ACE", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' N4_ACE is at 154 + 38 = 192, the fourth of the six partner columns paired with
            ' TotACE.
            MyBase.Columns.Add(Me.dcN4_ACE)
            Me.dcN4_ImpContrEst = New System.Data.DataColumn("N4_ImpContrEst", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' N4_ImpContrEst is at 193, the last column of block 4. N5_CodAna follows at 194.
            MyBase.Columns.Add(Me.dcN4_ImpContrEst)
            ' Partner block 5 starts at ordinal 194, with the same 40-column layout as block 1.
            Me.dcN5_CodAna = New System.Data.DataColumn("N5_CodAna", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN5_CodAna.MaxLength = 12
            ' N5_CodAna takes ordinal 194. Within block 5, N5_CodFis is at 199 and N5_Cognome at
            ' 200.
            MyBase.Columns.Add(Me.dcN5_CodAna)
            Me.dcN5_DatVarAna = New System.Data.DataColumn("N5_DatVarAna", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN5_DatVarAna.MaxLength = 8
            MyBase.Columns.Add(Me.dcN5_DatVarAna)
            Me.dcN5_OraVarAna = New System.Data.DataColumn("N5_OraVarAna", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN5_OraVarAna.MaxLength = 6
            MyBase.Columns.Add(Me.dcN5_OraVarAna)
            Me.dcN5_DatVarCar = New System.Data.DataColumn("N5_DatVarCar", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN5_DatVarCar.MaxLength = 8
            MyBase.Columns.Add(Me.dcN5_DatVarCar)
            Me.dcN5_OraVarCar = New System.Data.DataColumn("N5_OraVarCar", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN5_OraVarCar.MaxLength = 6
            MyBase.Columns.Add(Me.dcN5_OraVarCar)
            Me.dcN5_CodFis = New System.Data.DataColumn("N5_CodFis", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN5_CodFis.MaxLength = 16
            MyBase.Columns.Add(Me.dcN5_CodFis)
            Me.dcN5_Cognome = New System.Data.DataColumn("N5_Cognome", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN5_Cognome.MaxLength = 20
            MyBase.Columns.Add(Me.dcN5_Cognome)
            Me.dcN5_Nome = New System.Data.DataColumn("N5_Nome", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN5_Nome.MaxLength = 15
            MyBase.Columns.Add(Me.dcN5_Nome)
            Me.dcN5_Telefono = New System.Data.DataColumn("N5_Telefono", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN5_Telefono.MaxLength = 14
            MyBase.Columns.Add(Me.dcN5_Telefono)
            Me.dcN5_CodComN = New System.Data.DataColumn("N5_CodComN", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN5_CodComN.MaxLength = 4
            MyBase.Columns.Add(Me.dcN5_CodComN)
            Me.dcN5_ComNas = New System.Data.DataColumn("N5_ComNas", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN5_ComNas.MaxLength = 20
            MyBase.Columns.Add(Me.dcN5_ComNas)
            Me.dcN5_ProNas = New System.Data.DataColumn("N5_ProNas", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN5_ProNas.MaxLength = 2
            MyBase.Columns.Add(Me.dcN5_ProNas)
            Me.dcN5_DatNas = New System.Data.DataColumn("N5_DatNas", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN5_DatNas.MaxLength = 8
            MyBase.Columns.Add(Me.dcN5_DatNas)
            Me.dcN5_Sesso = New System.Data.DataColumn("N5_Sesso", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN5_Sesso.MaxLength = 1
            MyBase.Columns.Add(Me.dcN5_Sesso)
            Me.dcN5_CodComR = New System.Data.DataColumn("N5_CodComR", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN5_CodComR.MaxLength = 4
            MyBase.Columns.Add(Me.dcN5_CodComR)
            Me.dcN5_ComRes = New System.Data.DataColumn("N5_ComRes", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN5_ComRes.MaxLength = 20
            MyBase.Columns.Add(Me.dcN5_ComRes)
            Me.dcN5_ProRes = New System.Data.DataColumn("N5_ProRes", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN5_ProRes.MaxLength = 2
            MyBase.Columns.Add(Me.dcN5_ProRes)
            Me.dcN5_IndRes = New System.Data.DataColumn("N5_IndRes", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN5_IndRes.MaxLength = 30
            MyBase.Columns.Add(Me.dcN5_IndRes)
            Me.dcN5_CapRes = New System.Data.DataColumn("N5_CapRes", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN5_CapRes.MaxLength = 5
            ' N5_CapRes is at 194 + 18 = 212 and N5_CapDom at 217.
            MyBase.Columns.Add(Me.dcN5_CapRes)
            Me.dcN5_CodComD = New System.Data.DataColumn("N5_CodComD", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN5_CodComD.MaxLength = 4
            MyBase.Columns.Add(Me.dcN5_CodComD)
            Me.dcN5_ComDom = New System.Data.DataColumn("N5_ComDom", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN5_ComDom.MaxLength = 20
            MyBase.Columns.Add(Me.dcN5_ComDom)
            Me.dcN5_ProDom = New System.Data.DataColumn("N5_ProDom", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN5_ProDom.MaxLength = 2
            MyBase.Columns.Add(Me.dcN5_ProDom)
            Me.dcN5_IndDom = New System.Data.DataColumn("N5_IndDom", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN5_IndDom.MaxLength = 30
            MyBase.Columns.Add(Me.dcN5_IndDom)
            Me.dcN5_CapDom = New System.Data.DataColumn("N5_CapDom", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN5_CapDom.MaxLength = 5
            MyBase.Columns.Add(Me.dcN5_CapDom)
            Me.dcN5_Quota = New System.Data.DataColumn("N5_Quota", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN5_Quota)
            Me.dcN5_QuotaPer = New System.Data.DataColumn("N5_QuotaPer", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            ' N5_QuotaPer is at 194 + 25 = 219, between N5_Quota at 218 and N5_GGPer at 220.
            MyBase.Columns.Add(Me.dcN5_QuotaPer)
            Me.dcN5_GGPer = New System.Data.DataColumn("N5_GGPer", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN5_GGPer)
            Me.dcN5_QuoImp = New System.Data.DataColumn("N5_QuoImp", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN5_QuoImp)
            Me.dcN5_ReddEseZFU = New System.Data.DataColumn("N5_ReddEseZFU", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' N5_ReddEseZFU is at 194 + 28 = 222, the fifth of the six partner columns paired with
            ' TotReddEseZFU.
            MyBase.Columns.Add(Me.dcN5_ReddEseZFU)
            Me.dcN5_QuoRit = New System.Data.DataColumn("N5_QuoRit", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN5_QuoRit)
            Me.dcN5_QuoCre = New System.Data.DataColumn("N5_QuoCre", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN5_QuoCre)
            Me.dcN5_UtiCreLim = New System.Data.DataColumn("N5_UtiCreLim", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN5_UtiCreLim)
            Me.dcN5_EccImp = New System.Data.DataColumn("N5_EccImp", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN5_EccImp)
            Me.dcN5_AccVers = New System.Data.DataColumn("N5_AccVers", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN5_AccVers)
            Me.dcN5_QuoImp_Ires = New System.Data.DataColumn("N5_QuoImp_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN5_QuoImp_Ires)
            Me.dcN5_QuoMin = New System.Data.DataColumn("N5_QuoMin", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN5_QuoMin)
            Me.dcN5_QuoMin_Ires = New System.Data.DataColumn("N5_QuoMin_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN5_QuoMin_Ires)
            Me.dcN5_DiCuiNoUti = New System.Data.DataColumn("N5_DiCuiNoUti", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN5_DiCuiNoUti)
            Me.dcN5_ACE = New System.Data.DataColumn("N5_ACE", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN5_ACE)
            Me.dcN5_ImpContrEst = New System.Data.DataColumn("N5_ImpContrEst", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' N5_ImpContrEst is at 194 + 39 = 233, the last column of block 5. N6_CodAna follows
            ' at 234.
            MyBase.Columns.Add(Me.dcN5_ImpContrEst)
            ' Partner block 6 starts at ordinal 234 and is the last block; no N7 columns exist, so
            ' a seventh partner has nowhere to go in this table.
            Me.dcN6_CodAna = New System.Data.DataColumn("N6_CodAna", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN6_CodAna.MaxLength = 12
            ' N6_CodAna takes ordinal 234. Within block 6, N6_CodFis is at 239.
            MyBase.Columns.Add(Me.dcN6_CodAna)
            Me.dcN6_DatVarAna = New System.Data.DataColumn("N6_DatVarAna", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN6_DatVarAna.MaxLength = 8
            MyBase.Columns.Add(Me.dcN6_DatVarAna)
            Me.dcN6_OraVarAna = New System.Data.DataColumn("N6_OraVarAna", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN6_OraVarAna.MaxLength = 6
            MyBase.Columns.Add(Me.dcN6_OraVarAna)
            Me.dcN6_DatVarCar = New System.Data.DataColumn("N6_DatVarCar", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN6_DatVarCar.MaxLength = 8
            MyBase.Columns.Add(Me.dcN6_DatVarCar)
            Me.dcN6_OraVarCar = New System.Data.DataColumn("N6_OraVarCar", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN6_OraVarCar.MaxLength = 6
            MyBase.Columns.Add(Me.dcN6_OraVarCar)
            Me.dcN6_CodFis = New System.Data.DataColumn("N6_CodFis", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN6_CodFis.MaxLength = 16
            MyBase.Columns.Add(Me.dcN6_CodFis)
            Me.dcN6_Cognome = New System.Data.DataColumn("N6_Cognome", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN6_Cognome.MaxLength = 20
            MyBase.Columns.Add(Me.dcN6_Cognome)
            Me.dcN6_Nome = New System.Data.DataColumn("N6_Nome", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN6_Nome.MaxLength = 15
            MyBase.Columns.Add(Me.dcN6_Nome)
            Me.dcN6_Telefono = New System.Data.DataColumn("N6_Telefono", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN6_Telefono.MaxLength = 14
            MyBase.Columns.Add(Me.dcN6_Telefono)
            Me.dcN6_CodComN = New System.Data.DataColumn("N6_CodComN", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN6_CodComN.MaxLength = 4
            MyBase.Columns.Add(Me.dcN6_CodComN)
            Me.dcN6_ComNas = New System.Data.DataColumn("N6_ComNas", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN6_ComNas.MaxLength = 20
            MyBase.Columns.Add(Me.dcN6_ComNas)
            Me.dcN6_ProNas = New System.Data.DataColumn("N6_ProNas", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN6_ProNas.MaxLength = 2
            MyBase.Columns.Add(Me.dcN6_ProNas)
            Me.dcN6_DatNas = New System.Data.DataColumn("N6_DatNas", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN6_DatNas.MaxLength = 8
            MyBase.Columns.Add(Me.dcN6_DatNas)
            Me.dcN6_Sesso = New System.Data.DataColumn("N6_Sesso", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN6_Sesso.MaxLength = 1
            ' N6_Sesso is at 234 + 13 = 247 and N6_CodComR at 248.
            MyBase.Columns.Add(Me.dcN6_Sesso)
            Me.dcN6_CodComR = New System.Data.DataColumn("N6_CodComR", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN6_CodComR.MaxLength = 4
            MyBase.Columns.Add(Me.dcN6_CodComR)
            Me.dcN6_ComRes = New System.Data.DataColumn("N6_ComRes", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN6_ComRes.MaxLength = 20
            MyBase.Columns.Add(Me.dcN6_ComRes)
            Me.dcN6_ProRes = New System.Data.DataColumn("N6_ProRes", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN6_ProRes.MaxLength = 2
            MyBase.Columns.Add(Me.dcN6_ProRes)
            Me.dcN6_IndRes = New System.Data.DataColumn("N6_IndRes", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN6_IndRes.MaxLength = 30
            MyBase.Columns.Add(Me.dcN6_IndRes)
            Me.dcN6_CapRes = New System.Data.DataColumn("N6_CapRes", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN6_CapRes.MaxLength = 5
            MyBase.Columns.Add(Me.dcN6_CapRes)
            Me.dcN6_CodComD = New System.Data.DataColumn("N6_CodComD", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN6_CodComD.MaxLength = 4
            MyBase.Columns.Add(Me.dcN6_CodComD)
            Me.dcN6_ComDom = New System.Data.DataColumn("N6_ComDom", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN6_ComDom.MaxLength = 20
            MyBase.Columns.Add(Me.dcN6_ComDom)
            Me.dcN6_ProDom = New System.Data.DataColumn("N6_ProDom", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN6_ProDom.MaxLength = 2
            MyBase.Columns.Add(Me.dcN6_ProDom)
            Me.dcN6_IndDom = New System.Data.DataColumn("N6_IndDom", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN6_IndDom.MaxLength = 30
            MyBase.Columns.Add(Me.dcN6_IndDom)
            Me.dcN6_CapDom = New System.Data.DataColumn("N6_CapDom", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcN6_CapDom.MaxLength = 5
            MyBase.Columns.Add(Me.dcN6_CapDom)
            Me.dcN6_Quota = New System.Data.DataColumn("N6_Quota", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            ' N6_Quota is at 234 + 24 = 258, the last of the six Quota columns. Nothing in this
            ' table stores or checks their sum.
            MyBase.Columns.Add(Me.dcN6_Quota)
            Me.dcN6_QuotaPer = New System.Data.DataColumn("N6_QuotaPer", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN6_QuotaPer)
            Me.dcN6_GGPer = New System.Data.DataColumn("N6_GGPer", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN6_GGPer)
            Me.dcN6_QuoImp = New System.Data.DataColumn("N6_QuoImp", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN6_QuoImp)
            Me.dcN6_ReddEseZFU = New System.Data.DataColumn("N6_ReddEseZFU", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN6_ReddEseZFU)
            Me.dcN6_QuoRit = New System.Data.DataColumn("N6_QuoRit", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN6_QuoRit)
            Me.dcN6_QuoCre = New System.Data.DataColumn("N6_QuoCre", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN6_QuoCre)
            Me.dcN6_UtiCreLim = New System.Data.DataColumn("N6_UtiCreLim", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' N6_UtiCreLim is at 234 + 31 = 265, the last of the six columns paired with
            ' UtiCreLim.
            MyBase.Columns.Add(Me.dcN6_UtiCreLim)
            Me.dcN6_EccImp = New System.Data.DataColumn("N6_EccImp", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN6_EccImp)
            Me.dcN6_AccVers = New System.Data.DataColumn("N6_AccVers", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN6_AccVers)
            Me.dcN6_QuoImp_Ires = New System.Data.DataColumn("N6_QuoImp_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN6_QuoImp_Ires)
            Me.dcN6_QuoMin = New System.Data.DataColumn("N6_QuoMin", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN6_QuoMin)
            Me.dcN6_QuoMin_Ires = New System.Data.DataColumn("N6_QuoMin_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN6_QuoMin_Ires)
            Me.dcN6_DiCuiNoUti = New System.Data.DataColumn("N6_DiCuiNoUti", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN6_DiCuiNoUti)
            Me.dcN6_ACE = New System.Data.DataColumn("N6_ACE", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN6_ACE)
            Me.dcN6_ImpContrEst = New System.Data.DataColumn("N6_ImpContrEst", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' N6_ImpContrEst is at 234 + 39 = 273, the last partner column in the table. Every
            ' later Add lands beyond the partner range, starting at 274.
            MyBase.Columns.Add(Me.dcN6_ImpContrEst)
            ' PerPart, ACE and ReddEseZFU come after all six partner blocks, at ordinals 274, 275
            ' and 276, not beside the other header columns. ACE and ReddEseZFU share their names
            ' with the partner suffixes and differ from TotACE and TotReddEseZFU only by the
            ' missing prefix. PerPart is Decimal and keeps a fractional part. ACE and ReddEseZFU
            ' are Long and take whole numbers only.
            Me.dcPerPart = New System.Data.DataColumn("PerPart", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            ' PerPart is Decimal with no precision limit, so a value such as 12.5 keeps its
            ' fractional part.
            MyBase.Columns.Add(Me.dcPerPart)
            Me.dcACE = New System.Data.DataColumn("ACE", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcACE)
            Me.dcReddEseZFU = New System.Data.DataColumn("ReddEseZFU", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' ReddEseZFU is at 276. The same suffix appears eight times in the table:
            ' TotReddEseZFU at 22, this column, and the partner columns at 62, 102, 142, 182, 222
            ' and 262. Each is a separate stored value.
            MyBase.Columns.Add(Me.dcReddEseZFU)
            ' Sys_NumArc is the fourth key column and holds at most three characters. Unlike the
            ' other three key columns it carries no "PK" extended property. It joins the key only
            ' through the constraint at the end of this method.
            Me.dcSys_NumArc = New System.Data.DataColumn("Sys_NumArc", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            ' Sys_NumArc takes ordinal 277. It accepts DBNull like the other text columns, so
            ' whether a row can leave it empty depends on the key constraint added at the end of
            ' this method.
            MyBase.Columns.Add(Me.dcSys_NumArc)
            ' Sys_Identity is numbered by this in-memory table alone. The counter starts at 1 and
            ' rises by 1, so three new rows get 1, 2 and 3. It only moves forward: after deleting
            ' row 2, the next new row gets 4, not 2, so gaps are normal. The counter fills the
            ' value on every new row, which is what lets AllowDBNull be False here without callers
            ' setting it. Being Integer, it cannot go past 2,147,483,647.
            Me.dcSys_Identity = New System.Data.DataColumn("Sys_Identity", GetType(Integer), Nothing, System.Data.MappingType.Element)
            ' AllowDBNull is switched off while the table still holds no rows. Doing it on a
            ' column that already contains DBNull would raise an exception instead.
            Me.dcSys_Identity.AllowDBNull = False
            Me.dcSys_Identity.AutoIncrement = True
            ' The default seed for an auto-increment column is 0. Without this line the first new
            ' row would be numbered 0 rather than 1.
            Me.dcSys_Identity.AutoIncrementSeed = 1
            ' A step of 1 is also the default. A step of 2, for example, would number new rows 1,
            ' 3, 5.
            Me.dcSys_Identity.AutoIncrementStep = 1
            ' Sys_Identity takes ordinal 278. Its values come from this table's own counter, and
            ' no other column depends on them.
            MyBase.Columns.Add(Me.dcSys_Identity)
            ' Sys_NumDic also rejects DBNull, but it has no auto-increment and no default value. A
            ' row must have it set before it is added to the table, or Rows.Add raises
            ' NoNullAllowedException. It is not part of the unique key.
            Me.dcSys_NumDic = New System.Data.DataColumn("Sys_NumDic", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumDic.AllowDBNull = False
            ' Sys_NumDic takes ordinal 279 and is the 280th and last column. The key constraint
            ' that follows refers to the column fields directly, so all four key columns must
            ' already be created and added by this point.
            MyBase.Columns.Add(Me.dcSys_NumDic)
            ' This closing step turns the four columns into one unique constraint with the
            ' primary-key flag set. The combination ChiavePadreDic + ChiavePadreCustom +
            ' ChiaveCustom + Sys_NumArc must differ on every row. The array order is also the
            ' order in which Rows.Find expects its four key values. It has to run after all four
            ' columns are in Columns; a constraint over a column the table does not hold makes the
            ' Add call throw. Sys_Identity and Sys_NumDic are outside the key, so two rows that
            ' differ only in those still collide. A breach raises ConstraintException when a row
            ' is added or a key value changes while constraints are enforced; between
            ' BeginLoadData and EndLoadData the check waits until EndLoadData. String key parts
            ' are compared under the table's CaseSensitive setting, which ADO.NET leaves false
            ' unless it is set, so keys that differ only in letter case count as duplicates. The
            ' name Uqc740_059 must stay unique within Constraints, and a table takes only one
            ' primary key.
            MyBase.Constraints.Add(New System.Data.UniqueConstraint("Uqc740_059", New System.Data.DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcSys_NumArc}, True))
        End Sub
        
    End Class
    
End Class
