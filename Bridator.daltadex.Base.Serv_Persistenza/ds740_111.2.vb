' Defines the column layout of one data table nested in a dataset class. InitClass creates every
' column of _740_111DataTable, gives each a .NET type (and, for strings, a character limit), and
' appends them to the table in a fixed order. It then adds one constraint that makes four of those
' columns a composite primary key, so the table rejects a second row with the same key and
' supports Rows.Find on it. The nested table derives from the framework's DataTableBase and
' declares IEnumerable, so callers can walk it with For Each. InitClass runs once per table
' instance, before rows are added, because a second call fails on the first repeated column name.
Partial Public Class ds740_111
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _740_111DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable


        ''' <summary>
        ''' Builds the whole schema in one pass: each column is created, limited and appended with
        ''' Columns.Add, so the order of statements here is the order of the table's columns, and
        ''' their ordinals for any code that reads by index. It adds 303 columns and then the key
        ''' constraint. The constraint has to follow the Add calls, because a constraint may only
        ''' name columns that already belong to the table. A second call on the same instance throws
        ''' DuplicateNameException at the first Add, since a column named FLAG would already be
        ''' present.
        ''' </summary>
        Private Sub InitClass()

            ' Every column uses the four-argument DataColumn constructor. A Nothing expression
            ' makes it an ordinary stored column rather than a computed one. MappingType.Element
            ' makes WriteXml emit the value as a child element of the row and ReadXml expect it
            ' there, so changing the mapping of any column changes the XML shape seen by whatever
            ' reads or writes this dataset as XML.
            Me.dcFLAG = New System.Data.DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' MaxLength counts characters of the String value, not bytes, and is checked when a
            ' value is assigned. Writing "A" is accepted; writing "AB" raises an ArgumentException
            ' instead of being cut to one character. Columns without an explicit MaxLength keep
            ' the default of -1, which means no limit.
            Me.dcFLAG.MaxLength = 1
            ' FLAG is the first column this method adds and every later Add goes after it, so
            ' inserting a new column anywhere but at the end shifts the position of all columns
            ' that follow.
            Me.Columns.Add(Me.dcFLAG)
            ' DatVar and OraVar are plain strings of at most 6 and 4 characters. The table does no
            ' parsing, so any text within the limit is stored as given, and any format rule
            ' belongs to the code that writes them. The per-set counterparts further down
            ' (N1_DatVarAna and the like) allow 8 and 6 characters, so copying a value from those
            ' into these columns needs a length check first.
            Me.dcDatVar = New System.Data.DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVar.MaxLength = 6
            Me.Columns.Add(Me.dcDatVar)
            Me.dcOraVar = New System.Data.DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            Me.Columns.Add(Me.dcOraVar)
            ' FlagEdit takes a single character, like FLAG. The table checks only the length, not
            ' which character is written, so any accepted set of values is a rule of the calling
            ' code.
            Me.dcFlagEdit = New System.Data.DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            Me.Columns.Add(Me.dcFlagEdit)
            ' ChiavePadreDic, ChiavePadreCustom and ChiaveCustom are created in this order and are
            ' the first three members of the composite key built at the end of the method. The
            ' array passed to that constraint, not the order of the Add calls, fixes the order in
            ' which Rows.Find expects its key values.
            Me.dcChiavePadreDic = New System.Data.DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreDic.MaxLength = 4
            ' The "PK" entry goes into the column's ExtendedProperties bag, which is plain
            ' metadata. DataTable attaches no behaviour to it, so uniqueness is enforced by the
            ' constraint added after the last column, not by this flag. ExtendedProperties.Add
            ' throws on a repeated key, which cannot happen here because the column was created
            ' two lines above.
            Me.dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcChiavePadreDic)
            ' ChiavePadreCustom allows three characters, while ChiavePadreDic allows four. A key
            ' value longer than its column's limit fails at assignment, before the uniqueness
            ' check on the whole key ever runs.
            Me.dcChiavePadreCustom = New System.Data.DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreCustom.MaxLength = 3
            ' This column carries the same PK tag. Of the four key columns, only Sys_NumArc, added
            ' near the end, has no such tag, so code that gathers key columns by reading this
            ' property finds three of them rather than four.
            Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcChiavePadreCustom)
            ' Nothing in this block changes AllowDBNull, yet once the primary key is set this
            ' column, like the other key columns, stops accepting DBNull. A row therefore needs
            ' all four key values filled before it can be added to the table.
            Me.dcChiaveCustom = New System.Data.DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcChiaveCustom)
            ' Calc_If is stored as Int16, so it holds whole numbers from -32768 to 32767. A value
            ' such as 40000 cannot be converted, and the assignment raises an exception rather
            ' than wrapping around. No MaxLength is set because that property applies only to
            ' string columns.
            Me.dcCalc_If = New System.Data.DataColumn("Calc_If", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCalc_If)
            ' CodifNew is a six-character string with no key role; like most columns here it keeps
            ' AllowDBNull at its default of True, so a new row holds DBNull in it until written.
            Me.dcCodifNew = New System.Data.DataColumn("CodifNew", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodifNew.MaxLength = 6
            Me.Columns.Add(Me.dcCodifNew)
            ' From here most numeric columns are Int64, holding whole numbers in a range of
            ' roughly ±9.2 × 10^18. Values are converted to Int64 on assignment, so a fractional
            ' amount does not keep its fraction. A new row starts with DBNull in each of them, and
            ' converting that DBNull straight to Long raises InvalidCastException, so readers need
            ' an IsNull check first.
            Me.dcRedImp = New System.Data.DataColumn("RedImp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcRedImp)
            Me.dcRitenute = New System.Data.DataColumn("Ritenute", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcRitenute)
            Me.dcCredDiv = New System.Data.DataColumn("CredDiv", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCredDiv)
            Me.dcCreLim = New System.Data.DataColumn("CreLim", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCreLim)
            Me.dcEccImp = New System.Data.DataColumn("EccImp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcEccImp)
            Me.dcAccVers = New System.Data.DataColumn("AccVers", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcAccVers)
            Me.dcImpContrEst = New System.Data.DataColumn("ImpContrEst", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcImpContrEst)
            ' RedImp_Ires and RedMin_Ires are separate columns beside RedImp and RedMin. The table
            ' keeps no link between a column and its _Ires partner, so when one changes the other
            ' is updated only if the writing code does it.
            Me.dcRedImp_Ires = New System.Data.DataColumn("RedImp_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcRedImp_Ires)
            Me.dcRedMin = New System.Data.DataColumn("RedMin", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcRedMin)
            Me.dcRedMin_Ires = New System.Data.DataColumn("RedMin_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcRedMin_Ires)
            ' PercTit is Decimal, so it keeps fractional values in exact base-10 form, with up to
            ' 28–29 significant digits. No precision or scale limit is set on the column, so
            ' rounding to a fixed number of places is left to the code that writes it.
            Me.dcPercTit = New System.Data.DataColumn("PercTit", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPercTit)
            ' The Tot-prefixed columns are plain stored columns: their expression argument is
            ' Nothing, so the table derives none of them from the N1–N6 columns below. Any
            ' agreement between a Tot value and the per-set values exists only if the code filling
            ' the row maintains it.
            Me.dcTotQuoImp = New System.Data.DataColumn("TotQuoImp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcTotQuoImp)
            Me.dcTotReddEseZFU = New System.Data.DataColumn("TotReddEseZFU", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcTotReddEseZFU)
            Me.dcTotQuoRit = New System.Data.DataColumn("TotQuoRit", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcTotQuoRit)
            Me.dcTotQuoCre = New System.Data.DataColumn("TotQuoCre", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcTotQuoCre)
            ' This column sits in the run of Tot-prefixed columns but has no prefix itself. Code
            ' that builds column names by adding "Tot" to a per-set suffix would look for
            ' TotUtiCreLim and not find it; the name to use is UtiCreLim.
            Me.dcUtiCreLim = New System.Data.DataColumn("UtiCreLim", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcUtiCreLim)
            Me.dcTotEccImp = New System.Data.DataColumn("TotEccImp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcTotEccImp)
            Me.dcTotAccVers = New System.Data.DataColumn("TotAccVers", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcTotAccVers)
            Me.dcTotQuoImp_Ires = New System.Data.DataColumn("TotQuoImp_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcTotQuoImp_Ires)
            Me.dcTotQuoMin = New System.Data.DataColumn("TotQuoMin", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcTotQuoMin)
            Me.dcTotQuoMin_Ires = New System.Data.DataColumn("TotQuoMin_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcTotQuoMin_Ires)
            Me.dcTotDiCuiNoUti = New System.Data.DataColumn("TotDiCuiNoUti", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcTotDiCuiNoUti)
            Me.dcTotACE = New System.Data.DataColumn("TotACE", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcTotACE)
            Me.dcTotImpContrEst = New System.Data.DataColumn("TotImpContrEst", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' TotImpContrEst ends the run of 13 columns that starts at TotQuoImp, and it is the
            ' 33rd column this method adds. The first repeated per-set block begins right after
            ' it.
            Me.Columns.Add(Me.dcTotImpContrEst)
            ' This is the start of the N1 block: 40 columns, the 34th through the 73rd added. N2
            ' to N6 repeat exactly the same suffixes, types and limits in the same order, so a
            ' change to one block's definition needs the same change in all six to keep them
            ' interchangeable. For example, code reading "N" & i & "_CodFis" for i = 1 to 6 relies
            ' on that.
            Me.dcN1_CodAna = New System.Data.DataColumn("N1_CodAna", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN1_CodAna.MaxLength = 12
            Me.Columns.Add(Me.dcN1_CodAna)
            ' N1_DatVarAna/N1_OraVarAna and N1_DatVarCar/N1_OraVarCar form two pairs with limits
            ' of 8 and 6 characters, wider than DatVar (6) and OraVar (4) at the top of the table.
            ' Like those, they are stored as unparsed strings.
            Me.dcN1_DatVarAna = New System.Data.DataColumn("N1_DatVarAna", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN1_DatVarAna.MaxLength = 8
            Me.Columns.Add(Me.dcN1_DatVarAna)
            Me.dcN1_OraVarAna = New System.Data.DataColumn("N1_OraVarAna", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN1_OraVarAna.MaxLength = 6
            Me.Columns.Add(Me.dcN1_OraVarAna)
            Me.dcN1_DatVarCar = New System.Data.DataColumn("N1_DatVarCar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN1_DatVarCar.MaxLength = 8
            Me.Columns.Add(Me.dcN1_DatVarCar)
            Me.dcN1_OraVarCar = New System.Data.DataColumn("N1_OraVarCar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN1_OraVarCar.MaxLength = 6
            Me.Columns.Add(Me.dcN1_OraVarCar)
            ' N1_CodFis accepts up to 16 characters. A 16-character value is stored; a
            ' 17-character one raises ArgumentException at assignment and leaves the previous
            ' value in place.
            Me.dcN1_CodFis = New System.Data.DataColumn("N1_CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN1_CodFis.MaxLength = 16
            Me.Columns.Add(Me.dcN1_CodFis)
            ' N1_Cognome (20), N1_Nome (15) and N1_Telefono (14) are length-limited only. The
            ' table does no trimming, so trailing spaces count toward the limit, and a value
            ' padded beyond it is rejected, not shortened.
            Me.dcN1_Cognome = New System.Data.DataColumn("N1_Cognome", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN1_Cognome.MaxLength = 20
            Me.Columns.Add(Me.dcN1_Cognome)
            Me.dcN1_Nome = New System.Data.DataColumn("N1_Nome", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN1_Nome.MaxLength = 15
            Me.Columns.Add(Me.dcN1_Nome)
            Me.dcN1_Telefono = New System.Data.DataColumn("N1_Telefono", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN1_Telefono.MaxLength = 14
            Me.Columns.Add(Me.dcN1_Telefono)
            ' Three location groups follow a shared pattern, marked by the suffixes N, Res/R and
            ' Dom/D. Each group has a CodCom column of 4 characters, a Com column of 20 and a Pro
            ' column of 2. The Res and Dom groups also carry an Ind column of 30 and a Cap column
            ' of 5.
            Me.dcN1_CodComN = New System.Data.DataColumn("N1_CodComN", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN1_CodComN.MaxLength = 4
            Me.Columns.Add(Me.dcN1_CodComN)
            Me.dcN1_ComNas = New System.Data.DataColumn("N1_ComNas", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN1_ComNas.MaxLength = 20
            Me.Columns.Add(Me.dcN1_ComNas)
            Me.dcN1_ProNas = New System.Data.DataColumn("N1_ProNas", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN1_ProNas.MaxLength = 2
            Me.Columns.Add(Me.dcN1_ProNas)
            ' N1_DatNas is a string limited to 8 characters, not a DateTime column. The table
            ' therefore accepts any text of 8 characters or fewer, and ordering or comparing these
            ' values sorts them as text, character by character.
            Me.dcN1_DatNas = New System.Data.DataColumn("N1_DatNas", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN1_DatNas.MaxLength = 8
            Me.Columns.Add(Me.dcN1_DatNas)
            ' N1_Sesso holds one character. The table does not limit which characters are allowed,
            ' so any allowed set of codes is a rule enforced elsewhere.
            Me.dcN1_Sesso = New System.Data.DataColumn("N1_Sesso", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN1_Sesso.MaxLength = 1
            Me.Columns.Add(Me.dcN1_Sesso)
            Me.dcN1_CodComR = New System.Data.DataColumn("N1_CodComR", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN1_CodComR.MaxLength = 4
            Me.Columns.Add(Me.dcN1_CodComR)
            Me.dcN1_ComRes = New System.Data.DataColumn("N1_ComRes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN1_ComRes.MaxLength = 20
            Me.Columns.Add(Me.dcN1_ComRes)
            Me.dcN1_ProRes = New System.Data.DataColumn("N1_ProRes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN1_ProRes.MaxLength = 2
            Me.Columns.Add(Me.dcN1_ProRes)
            ' N1_IndRes is the widest string of the block at 30 characters. N1_CapRes, at 5, is
            ' stored as text, so leading zeros are kept exactly as written.
            Me.dcN1_IndRes = New System.Data.DataColumn("N1_IndRes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN1_IndRes.MaxLength = 30
            Me.Columns.Add(Me.dcN1_IndRes)
            Me.dcN1_CapRes = New System.Data.DataColumn("N1_CapRes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN1_CapRes.MaxLength = 5
            Me.Columns.Add(Me.dcN1_CapRes)
            Me.dcN1_CodComD = New System.Data.DataColumn("N1_CodComD", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN1_CodComD.MaxLength = 4
            Me.Columns.Add(Me.dcN1_CodComD)
            Me.dcN1_ComDom = New System.Data.DataColumn("N1_ComDom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN1_ComDom.MaxLength = 20
            Me.Columns.Add(Me.dcN1_ComDom)
            Me.dcN1_ProDom = New System.Data.DataColumn("N1_ProDom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN1_ProDom.MaxLength = 2
            Me.Columns.Add(Me.dcN1_ProDom)
            Me.dcN1_IndDom = New System.Data.DataColumn("N1_IndDom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN1_IndDom.MaxLength = 30
            Me.Columns.Add(Me.dcN1_IndDom)
            Me.dcN1_CapDom = New System.Data.DataColumn("N1_CapDom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN1_CapDom.MaxLength = 5
            Me.Columns.Add(Me.dcN1_CapDom)
            ' N1_Quota and N1_QuotaPer are Decimal and keep fractions exactly; they are the only
            ' fractional columns of the block. N1_GGPer, two lines below, is Int16, so it takes
            ' whole numbers only, up to 32767.
            Me.dcN1_Quota = New System.Data.DataColumn("N1_Quota", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN1_Quota)
            Me.dcN1_QuotaPer = New System.Data.DataColumn("N1_QuotaPer", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN1_QuotaPer)
            Me.dcN1_GGPer = New System.Data.DataColumn("N1_GGPer", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN1_GGPer)
            ' From N1_QuoImp to N1_ImpContrEst, the Int64 columns mostly share a suffix with an
            ' unprefixed or Tot-prefixed column at the top of the table (QuoImp with TotQuoImp,
            ' EccImp with EccImp and TotEccImp). No expression ties them together, so totals stay
            ' consistent only through the writing code.
            Me.dcN1_QuoImp = New System.Data.DataColumn("N1_QuoImp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN1_QuoImp)
            Me.dcN1_ReddEseZFU = New System.Data.DataColumn("N1_ReddEseZFU", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN1_ReddEseZFU)
            Me.dcN1_QuoRit = New System.Data.DataColumn("N1_QuoRit", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN1_QuoRit)
            Me.dcN1_QuoCre = New System.Data.DataColumn("N1_QuoCre", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN1_QuoCre)
            Me.dcN1_UtiCreLim = New System.Data.DataColumn("N1_UtiCreLim", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN1_UtiCreLim)
            Me.dcN1_EccImp = New System.Data.DataColumn("N1_EccImp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN1_EccImp)
            Me.dcN1_AccVers = New System.Data.DataColumn("N1_AccVers", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN1_AccVers)
            Me.dcN1_QuoImp_Ires = New System.Data.DataColumn("N1_QuoImp_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN1_QuoImp_Ires)
            Me.dcN1_QuoMin = New System.Data.DataColumn("N1_QuoMin", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN1_QuoMin)
            Me.dcN1_QuoMin_Ires = New System.Data.DataColumn("N1_QuoMin_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN1_QuoMin_Ires)
            Me.dcN1_DiCuiNoUti = New System.Data.DataColumn("N1_DiCuiNoUti", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN1_DiCuiNoUti)
            Me.dcN1_ACE = New System.Data.DataColumn("N1_ACE", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN1_ACE)
            ' N1_ImpContrEst is the 73rd column added and closes the N1 block. Three more N1
            ' columns (ReddAgeZES, CredACEInn, RecAgeZES) are added only after all six blocks, so
            ' the N1 columns are not contiguous.
            Me.dcN1_ImpContrEst = New System.Data.DataColumn("N1_ImpContrEst", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN1_ImpContrEst)
            ' The N2 block starts here as the 74th column added. It is a copy of the N1 block with
            ' the prefix changed, so the same limits apply: for example, N2_CodAna allows 12
            ' characters.
            Me.dcN2_CodAna = New System.Data.DataColumn("N2_CodAna", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN2_CodAna.MaxLength = 12
            Me.Columns.Add(Me.dcN2_CodAna)
            Me.dcN2_DatVarAna = New System.Data.DataColumn("N2_DatVarAna", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN2_DatVarAna.MaxLength = 8
            Me.Columns.Add(Me.dcN2_DatVarAna)
            Me.dcN2_OraVarAna = New System.Data.DataColumn("N2_OraVarAna", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN2_OraVarAna.MaxLength = 6
            Me.Columns.Add(Me.dcN2_OraVarAna)
            Me.dcN2_DatVarCar = New System.Data.DataColumn("N2_DatVarCar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN2_DatVarCar.MaxLength = 8
            Me.Columns.Add(Me.dcN2_DatVarCar)
            Me.dcN2_OraVarCar = New System.Data.DataColumn("N2_OraVarCar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN2_OraVarCar.MaxLength = 6
            Me.Columns.Add(Me.dcN2_OraVarCar)
            Me.dcN2_CodFis = New System.Data.DataColumn("N2_CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN2_CodFis.MaxLength = 16
            Me.Columns.Add(Me.dcN2_CodFis)
            Me.dcN2_Cognome = New System.Data.DataColumn("N2_Cognome", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN2_Cognome.MaxLength = 20
            Me.Columns.Add(Me.dcN2_Cognome)
            Me.dcN2_Nome = New System.Data.DataColumn("N2_Nome", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN2_Nome.MaxLength = 15
            Me.Columns.Add(Me.dcN2_Nome)
            Me.dcN2_Telefono = New System.Data.DataColumn("N2_Telefono", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN2_Telefono.MaxLength = 14
            Me.Columns.Add(Me.dcN2_Telefono)
            Me.dcN2_CodComN = New System.Data.DataColumn("N2_CodComN", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN2_CodComN.MaxLength = 4
            Me.Columns.Add(Me.dcN2_CodComN)
            Me.dcN2_ComNas = New System.Data.DataColumn("N2_ComNas", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN2_ComNas.MaxLength = 20
            Me.Columns.Add(Me.dcN2_ComNas)
            Me.dcN2_ProNas = New System.Data.DataColumn("N2_ProNas", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN2_ProNas.MaxLength = 2
            Me.Columns.Add(Me.dcN2_ProNas)
            ' N2_DatNas mirrors N1_DatNas: an 8-character string with no date check. Code that
            ' fills several sets in a loop can treat N1 to N6 alike only while their definitions
            ' stay in step.
            Me.dcN2_DatNas = New System.Data.DataColumn("N2_DatNas", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN2_DatNas.MaxLength = 8
            Me.Columns.Add(Me.dcN2_DatNas)
            Me.dcN2_Sesso = New System.Data.DataColumn("N2_Sesso", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN2_Sesso.MaxLength = 1
            Me.Columns.Add(Me.dcN2_Sesso)
            Me.dcN2_CodComR = New System.Data.DataColumn("N2_CodComR", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN2_CodComR.MaxLength = 4
            Me.Columns.Add(Me.dcN2_CodComR)
            Me.dcN2_ComRes = New System.Data.DataColumn("N2_ComRes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN2_ComRes.MaxLength = 20
            Me.Columns.Add(Me.dcN2_ComRes)
            Me.dcN2_ProRes = New System.Data.DataColumn("N2_ProRes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN2_ProRes.MaxLength = 2
            Me.Columns.Add(Me.dcN2_ProRes)
            Me.dcN2_IndRes = New System.Data.DataColumn("N2_IndRes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN2_IndRes.MaxLength = 30
            Me.Columns.Add(Me.dcN2_IndRes)
            Me.dcN2_CapRes = New System.Data.DataColumn("N2_CapRes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN2_CapRes.MaxLength = 5
            Me.Columns.Add(Me.dcN2_CapRes)
            Me.dcN2_CodComD = New System.Data.DataColumn("N2_CodComD", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN2_CodComD.MaxLength = 4
            Me.Columns.Add(Me.dcN2_CodComD)
            Me.dcN2_ComDom = New System.Data.DataColumn("N2_ComDom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN2_ComDom.MaxLength = 20
            Me.Columns.Add(Me.dcN2_ComDom)
            Me.dcN2_ProDom = New System.Data.DataColumn("N2_ProDom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN2_ProDom.MaxLength = 2
            Me.Columns.Add(Me.dcN2_ProDom)
            Me.dcN2_IndDom = New System.Data.DataColumn("N2_IndDom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN2_IndDom.MaxLength = 30
            Me.Columns.Add(Me.dcN2_IndDom)
            Me.dcN2_CapDom = New System.Data.DataColumn("N2_CapDom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN2_CapDom.MaxLength = 5
            Me.Columns.Add(Me.dcN2_CapDom)
            ' N2_Quota and N2_QuotaPer are Decimal, as in N1. Because no precision or scale is
            ' fixed on these columns, a value such as 33.3333333333 is kept with all its digits
            ' until the writing code rounds it.
            Me.dcN2_Quota = New System.Data.DataColumn("N2_Quota", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN2_Quota)
            Me.dcN2_QuotaPer = New System.Data.DataColumn("N2_QuotaPer", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN2_QuotaPer)
            Me.dcN2_GGPer = New System.Data.DataColumn("N2_GGPer", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN2_GGPer)
            Me.dcN2_QuoImp = New System.Data.DataColumn("N2_QuoImp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN2_QuoImp)
            Me.dcN2_ReddEseZFU = New System.Data.DataColumn("N2_ReddEseZFU", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN2_ReddEseZFU)
            Me.dcN2_QuoRit = New System.Data.DataColumn("N2_QuoRit", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN2_QuoRit)
            Me.dcN2_QuoCre = New System.Data.DataColumn("N2_QuoCre", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN2_QuoCre)
            Me.dcN2_UtiCreLim = New System.Data.DataColumn("N2_UtiCreLim", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN2_UtiCreLim)
            Me.dcN2_EccImp = New System.Data.DataColumn("N2_EccImp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN2_EccImp)
            Me.dcN2_AccVers = New System.Data.DataColumn("N2_AccVers", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN2_AccVers)
            Me.dcN2_QuoImp_Ires = New System.Data.DataColumn("N2_QuoImp_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN2_QuoImp_Ires)
            Me.dcN2_QuoMin = New System.Data.DataColumn("N2_QuoMin", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN2_QuoMin)
            Me.dcN2_QuoMin_Ires = New System.Data.DataColumn("N2_QuoMin_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN2_QuoMin_Ires)
            Me.dcN2_DiCuiNoUti = New System.Data.DataColumn("N2_DiCuiNoUti", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN2_DiCuiNoUti)
            Me.dcN2_ACE = New System.Data.DataColumn("N2_ACE", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN2_ACE)
            ' N2_ImpContrEst is the 113th column added and the last of the N2 block.
            Me.dcN2_ImpContrEst = New System.Data.DataColumn("N2_ImpContrEst", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN2_ImpContrEst)
            ' The N3 block starts here as the 114th column added, with the same 40-column layout
            ' as N1 and N2.
            Me.dcN3_CodAna = New System.Data.DataColumn("N3_CodAna", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN3_CodAna.MaxLength = 12
            Me.Columns.Add(Me.dcN3_CodAna)
            Me.dcN3_DatVarAna = New System.Data.DataColumn("N3_DatVarAna", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN3_DatVarAna.MaxLength = 8
            Me.Columns.Add(Me.dcN3_DatVarAna)
            Me.dcN3_OraVarAna = New System.Data.DataColumn("N3_OraVarAna", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN3_OraVarAna.MaxLength = 6
            Me.Columns.Add(Me.dcN3_OraVarAna)
            Me.dcN3_DatVarCar = New System.Data.DataColumn("N3_DatVarCar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN3_DatVarCar.MaxLength = 8
            Me.Columns.Add(Me.dcN3_DatVarCar)
            Me.dcN3_OraVarCar = New System.Data.DataColumn("N3_OraVarCar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN3_OraVarCar.MaxLength = 6
            Me.Columns.Add(Me.dcN3_OraVarCar)
            Me.dcN3_CodFis = New System.Data.DataColumn("N3_CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN3_CodFis.MaxLength = 16
            Me.Columns.Add(Me.dcN3_CodFis)
            Me.dcN3_Cognome = New System.Data.DataColumn("N3_Cognome", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN3_Cognome.MaxLength = 20
            Me.Columns.Add(Me.dcN3_Cognome)
            Me.dcN3_Nome = New System.Data.DataColumn("N3_Nome", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN3_Nome.MaxLength = 15
            Me.Columns.Add(Me.dcN3_Nome)
            Me.dcN3_Telefono = New System.Data.DataColumn("N3_Telefono", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN3_Telefono.MaxLength = 14
            Me.Columns.Add(Me.dcN3_Telefono)
            Me.dcN3_CodComN = New System.Data.DataColumn("N3_CodComN", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN3_CodComN.MaxLength = 4
            Me.Columns.Add(Me.dcN3_CodComN)
            Me.dcN3_ComNas = New System.Data.DataColumn("N3_ComNas", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN3_ComNas.MaxLength = 20
            Me.Columns.Add(Me.dcN3_ComNas)
            Me.dcN3_ProNas = New System.Data.DataColumn("N3_ProNas", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN3_ProNas.MaxLength = 2
            Me.Columns.Add(Me.dcN3_ProNas)
            Me.dcN3_DatNas = New System.Data.DataColumn("N3_DatNas", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN3_DatNas.MaxLength = 8
            Me.Columns.Add(Me.dcN3_DatNas)
            ' N3_Sesso, like every string column outside the key, keeps AllowDBNull at True. An
            ' unset value is DBNull, which is different from an empty string, and the two are
            ' stored and serialized differently.
            Me.dcN3_Sesso = New System.Data.DataColumn("N3_Sesso", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN3_Sesso.MaxLength = 1
            Me.Columns.Add(Me.dcN3_Sesso)
            Me.dcN3_CodComR = New System.Data.DataColumn("N3_CodComR", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN3_CodComR.MaxLength = 4
            Me.Columns.Add(Me.dcN3_CodComR)
            Me.dcN3_ComRes = New System.Data.DataColumn("N3_ComRes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN3_ComRes.MaxLength = 20
            Me.Columns.Add(Me.dcN3_ComRes)
            Me.dcN3_ProRes = New System.Data.DataColumn("N3_ProRes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN3_ProRes.MaxLength = 2
            Me.Columns.Add(Me.dcN3_ProRes)
            Me.dcN3_IndRes = New System.Data.DataColumn("N3_IndRes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN3_IndRes.MaxLength = 30
            Me.Columns.Add(Me.dcN3_IndRes)
            Me.dcN3_CapRes = New System.Data.DataColumn("N3_CapRes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN3_CapRes.MaxLength = 5
            Me.Columns.Add(Me.dcN3_CapRes)
            Me.dcN3_CodComD = New System.Data.DataColumn("N3_CodComD", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN3_CodComD.MaxLength = 4
            Me.Columns.Add(Me.dcN3_CodComD)
            Me.dcN3_ComDom = New System.Data.DataColumn("N3_ComDom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN3_ComDom.MaxLength = 20
            Me.Columns.Add(Me.dcN3_ComDom)
            Me.dcN3_ProDom = New System.Data.DataColumn("N3_ProDom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN3_ProDom.MaxLength = 2
            Me.Columns.Add(Me.dcN3_ProDom)
            Me.dcN3_IndDom = New System.Data.DataColumn("N3_IndDom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN3_IndDom.MaxLength = 30
            Me.Columns.Add(Me.dcN3_IndDom)
            Me.dcN3_CapDom = New System.Data.DataColumn("N3_CapDom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN3_CapDom.MaxLength = 5
            Me.Columns.Add(Me.dcN3_CapDom)
            Me.dcN3_Quota = New System.Data.DataColumn("N3_Quota", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN3_Quota)
            Me.dcN3_QuotaPer = New System.Data.DataColumn("N3_QuotaPer", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN3_QuotaPer)
            ' N3_GGPer is Int16, as in every set. A value outside -32768 to 32767 raises an
            ' exception on assignment instead of being stored.
            Me.dcN3_GGPer = New System.Data.DataColumn("N3_GGPer", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN3_GGPer)
            Me.dcN3_QuoImp = New System.Data.DataColumn("N3_QuoImp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN3_QuoImp)
            Me.dcN3_ReddEseZFU = New System.Data.DataColumn("N3_ReddEseZFU", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN3_ReddEseZFU)
            Me.dcN3_QuoRit = New System.Data.DataColumn("N3_QuoRit", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN3_QuoRit)
            Me.dcN3_QuoCre = New System.Data.DataColumn("N3_QuoCre", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN3_QuoCre)
            Me.dcN3_UtiCreLim = New System.Data.DataColumn("N3_UtiCreLim", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN3_UtiCreLim)
            Me.dcN3_EccImp = New System.Data.DataColumn("N3_EccImp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN3_EccImp)
            Me.dcN3_AccVers = New System.Data.DataColumn("N3_AccVers", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN3_AccVers)
            Me.dcN3_QuoImp_Ires = New System.Data.DataColumn("N3_QuoImp_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN3_QuoImp_Ires)
            Me.dcN3_QuoMin = New System.Data.DataColumn("N3_QuoMin", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN3_QuoMin)
            Me.dcN3_QuoMin_Ires = New System.Data.DataColumn("N3_QuoMin_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN3_QuoMin_Ires)
            Me.dcN3_DiCuiNoUti = New System.Data.DataColumn("N3_DiCuiNoUti", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN3_DiCuiNoUti)
            Me.dcN3_ACE = New System.Data.DataColumn("N3_ACE", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN3_ACE)
            ' N3_ImpContrEst is the 153rd column added and closes the N3 block.
            Me.dcN3_ImpContrEst = New System.Data.DataColumn("N3_ImpContrEst", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN3_ImpContrEst)
            ' The N4 block starts here as the 154th column added, again a copy of the N1 layout.
            Me.dcN4_CodAna = New System.Data.DataColumn("N4_CodAna", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN4_CodAna.MaxLength = 12
            Me.Columns.Add(Me.dcN4_CodAna)
            Me.dcN4_DatVarAna = New System.Data.DataColumn("N4_DatVarAna", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN4_DatVarAna.MaxLength = 8
            Me.Columns.Add(Me.dcN4_DatVarAna)
            Me.dcN4_OraVarAna = New System.Data.DataColumn("N4_OraVarAna", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN4_OraVarAna.MaxLength = 6
            Me.Columns.Add(Me.dcN4_OraVarAna)
            Me.dcN4_DatVarCar = New System.Data.DataColumn("N4_DatVarCar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN4_DatVarCar.MaxLength = 8
            Me.Columns.Add(Me.dcN4_DatVarCar)
            Me.dcN4_OraVarCar = New System.Data.DataColumn("N4_OraVarCar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN4_OraVarCar.MaxLength = 6
            Me.Columns.Add(Me.dcN4_OraVarCar)
            Me.dcN4_CodFis = New System.Data.DataColumn("N4_CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN4_CodFis.MaxLength = 16
            Me.Columns.Add(Me.dcN4_CodFis)
            Me.dcN4_Cognome = New System.Data.DataColumn("N4_Cognome", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN4_Cognome.MaxLength = 20
            Me.Columns.Add(Me.dcN4_Cognome)
            Me.dcN4_Nome = New System.Data.DataColumn("N4_Nome", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN4_Nome.MaxLength = 15
            Me.Columns.Add(Me.dcN4_Nome)
            Me.dcN4_Telefono = New System.Data.DataColumn("N4_Telefono", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN4_Telefono.MaxLength = 14
            Me.Columns.Add(Me.dcN4_Telefono)
            Me.dcN4_CodComN = New System.Data.DataColumn("N4_CodComN", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN4_CodComN.MaxLength = 4
            Me.Columns.Add(Me.dcN4_CodComN)
            Me.dcN4_ComNas = New System.Data.DataColumn("N4_ComNas", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN4_ComNas.MaxLength = 20
            Me.Columns.Add(Me.dcN4_ComNas)
            Me.dcN4_ProNas = New System.Data.DataColumn("N4_ProNas", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN4_ProNas.MaxLength = 2
            Me.Columns.Add(Me.dcN4_ProNas)
            ' N4_DatNas keeps the 8-character limit of the other sets. Lengths are checked per
            ' column, so a value that fits one set's DatNas fits every other set's too.
            Me.dcN4_DatNas = New System.Data.DataColumn("N4_DatNas", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN4_DatNas.MaxLength = 8
            Me.Columns.Add(Me.dcN4_DatNas)
            Me.dcN4_Sesso = New System.Data.DataColumn("N4_Sesso", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN4_Sesso.MaxLength = 1
            Me.Columns.Add(Me.dcN4_Sesso)
            Me.dcN4_CodComR = New System.Data.DataColumn("N4_CodComR", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN4_CodComR.MaxLength = 4
            Me.Columns.Add(Me.dcN4_CodComR)
            Me.dcN4_ComRes = New System.Data.DataColumn("N4_ComRes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN4_ComRes.MaxLength = 20
            Me.Columns.Add(Me.dcN4_ComRes)
            Me.dcN4_ProRes = New System.Data.DataColumn("N4_ProRes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN4_ProRes.MaxLength = 2
            Me.Columns.Add(Me.dcN4_ProRes)
            Me.dcN4_IndRes = New System.Data.DataColumn("N4_IndRes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN4_IndRes.MaxLength = 30
            Me.Columns.Add(Me.dcN4_IndRes)
            Me.dcN4_CapRes = New System.Data.DataColumn("N4_CapRes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN4_CapRes.MaxLength = 5
            Me.Columns.Add(Me.dcN4_CapRes)
            Me.dcN4_CodComD = New System.Data.DataColumn("N4_CodComD", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN4_CodComD.MaxLength = 4
            Me.Columns.Add(Me.dcN4_CodComD)
            Me.dcN4_ComDom = New System.Data.DataColumn("N4_ComDom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN4_ComDom.MaxLength = 20
            Me.Columns.Add(Me.dcN4_ComDom)
            Me.dcN4_ProDom = New System.Data.DataColumn("N4_ProDom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN4_ProDom.MaxLength = 2
            Me.Columns.Add(Me.dcN4_ProDom)
            Me.dcN4_IndDom = New System.Data.DataColumn("N4_IndDom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN4_IndDom.MaxLength = 30
            Me.Columns.Add(Me.dcN4_IndDom)
            Me.dcN4_CapDom = New System.Data.DataColumn("N4_CapDom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN4_CapDom.MaxLength = 5
            Me.Columns.Add(Me.dcN4_CapDom)
            Me.dcN4_Quota = New System.Data.DataColumn("N4_Quota", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN4_Quota)
            Me.dcN4_QuotaPer = New System.Data.DataColumn("N4_QuotaPer", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN4_QuotaPer)
            Me.dcN4_GGPer = New System.Data.DataColumn("N4_GGPer", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN4_GGPer)
            ' N4_QuoImp and the following N4 amounts are Int64 with no default value. A new row
            ' holds DBNull in them until written, and that counts as absent, not zero, for any
            ' code that sums across sets.
            Me.dcN4_QuoImp = New System.Data.DataColumn("N4_QuoImp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN4_QuoImp)
            Me.dcN4_ReddEseZFU = New System.Data.DataColumn("N4_ReddEseZFU", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN4_ReddEseZFU)
            Me.dcN4_QuoRit = New System.Data.DataColumn("N4_QuoRit", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN4_QuoRit)
            Me.dcN4_QuoCre = New System.Data.DataColumn("N4_QuoCre", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN4_QuoCre)
            Me.dcN4_UtiCreLim = New System.Data.DataColumn("N4_UtiCreLim", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN4_UtiCreLim)
            Me.dcN4_EccImp = New System.Data.DataColumn("N4_EccImp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN4_EccImp)
            Me.dcN4_AccVers = New System.Data.DataColumn("N4_AccVers", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN4_AccVers)
            Me.dcN4_QuoImp_Ires = New System.Data.DataColumn("N4_QuoImp_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN4_QuoImp_Ires)
            Me.dcN4_QuoMin = New System.Data.DataColumn("N4_QuoMin", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN4_QuoMin)
            Me.dcN4_QuoMin_Ires = New System.Data.DataColumn("N4_QuoMin_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN4_QuoMin_Ires)
            Me.dcN4_DiCuiNoUti = New System.Data.DataColumn("N4_DiCuiNoUti", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN4_DiCuiNoUti)
            Me.dcN4_ACE = New System.Data.DataColumn("N4_ACE", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN4_ACE)
            ' N4_ImpContrEst is the 193rd column added and closes the N4 block.
            Me.dcN4_ImpContrEst = New System.Data.DataColumn("N4_ImpContrEst", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN4_ImpContrEst)
            ' The N5 block starts here as the 194th column added, with the same layout as the
            ' blocks before it.
            Me.dcN5_CodAna = New System.Data.DataColumn("N5_CodAna", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN5_CodAna.MaxLength = 12
            Me.Columns.Add(Me.dcN5_CodAna)
            Me.dcN5_DatVarAna = New System.Data.DataColumn("N5_DatVarAna", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN5_DatVarAna.MaxLength = 8
            Me.Columns.Add(Me.dcN5_DatVarAna)
            Me.dcN5_OraVarAna = New System.Data.DataColumn("N5_OraVarAna", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN5_OraVarAna.MaxLength = 6
            Me.Columns.Add(Me.dcN5_OraVarAna)
            Me.dcN5_DatVarCar = New System.Data.DataColumn("N5_DatVarCar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN5_DatVarCar.MaxLength = 8
            Me.Columns.Add(Me.dcN5_DatVarCar)
            Me.dcN5_OraVarCar = New System.Data.DataColumn("N5_OraVarCar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN5_OraVarCar.MaxLength = 6
            Me.Columns.Add(Me.dcN5_OraVarCar)
            Me.dcN5_CodFis = New System.Data.DataColumn("N5_CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN5_CodFis.MaxLength = 16
            Me.Columns.Add(Me.dcN5_CodFis)
            Me.dcN5_Cognome = New System.Data.DataColumn("N5_Cognome", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN5_Cognome.MaxLength = 20
            Me.Columns.Add(Me.dcN5_Cognome)
            Me.dcN5_Nome = New System.Data.DataColumn("N5_Nome", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN5_Nome.MaxLength = 15
            Me.Columns.Add(Me.dcN5_Nome)
            Me.dcN5_Telefono = New System.Data.DataColumn("N5_Telefono", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN5_Telefono.MaxLength = 14
            Me.Columns.Add(Me.dcN5_Telefono)
            Me.dcN5_CodComN = New System.Data.DataColumn("N5_CodComN", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN5_CodComN.MaxLength = 4
            Me.Columns.Add(Me.dcN5_CodComN)
            Me.dcN5_ComNas = New System.Data.DataColumn("N5_ComNas", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN5_ComNas.MaxLength = 20
            Me.Columns.Add(Me.dcN5_ComNas)
            Me.dcN5_ProNas = New System.Data.DataColumn("N5_ProNas", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN5_ProNas.MaxLength = 2
            Me.Columns.Add(Me.dcN5_ProNas)
            Me.dcN5_DatNas = New System.Data.DataColumn("N5_DatNas", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN5_DatNas.MaxLength = 8
            Me.Columns.Add(Me.dcN5_DatNas)
            ' N5_Sesso, like all N5 columns, uses MappingType.Element, so in XML written from this
            ' table each set's fields appear as separate child elements named with their N5_
            ' prefix.
            Me.dcN5_Sesso = New System.Data.DataColumn("N5_Sesso", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN5_Sesso.MaxLength = 1
            Me.Columns.Add(Me.dcN5_Sesso)
            Me.dcN5_CodComR = New System.Data.DataColumn("N5_CodComR", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN5_CodComR.MaxLength = 4
            Me.Columns.Add(Me.dcN5_CodComR)
            Me.dcN5_ComRes = New System.Data.DataColumn("N5_ComRes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN5_ComRes.MaxLength = 20
            Me.Columns.Add(Me.dcN5_ComRes)
            Me.dcN5_ProRes = New System.Data.DataColumn("N5_ProRes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN5_ProRes.MaxLength = 2
            Me.Columns.Add(Me.dcN5_ProRes)
            Me.dcN5_IndRes = New System.Data.DataColumn("N5_IndRes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN5_IndRes.MaxLength = 30
            Me.Columns.Add(Me.dcN5_IndRes)
            Me.dcN5_CapRes = New System.Data.DataColumn("N5_CapRes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN5_CapRes.MaxLength = 5
            Me.Columns.Add(Me.dcN5_CapRes)
            Me.dcN5_CodComD = New System.Data.DataColumn("N5_CodComD", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN5_CodComD.MaxLength = 4
            Me.Columns.Add(Me.dcN5_CodComD)
            Me.dcN5_ComDom = New System.Data.DataColumn("N5_ComDom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN5_ComDom.MaxLength = 20
            Me.Columns.Add(Me.dcN5_ComDom)
            Me.dcN5_ProDom = New System.Data.DataColumn("N5_ProDom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN5_ProDom.MaxLength = 2
            Me.Columns.Add(Me.dcN5_ProDom)
            Me.dcN5_IndDom = New System.Data.DataColumn("N5_IndDom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN5_IndDom.MaxLength = 30
            Me.Columns.Add(Me.dcN5_IndDom)
            Me.dcN5_CapDom = New System.Data.DataColumn("N5_CapDom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN5_CapDom.MaxLength = 5
            Me.Columns.Add(Me.dcN5_CapDom)
            Me.dcN5_Quota = New System.Data.DataColumn("N5_Quota", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN5_Quota)
            Me.dcN5_QuotaPer = New System.Data.DataColumn("N5_QuotaPer", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN5_QuotaPer)
            ' N5_GGPer follows the Int16 pattern of the other sets. Code copying it from a wider
            ' integer must check the range first, or the assignment fails.
            Me.dcN5_GGPer = New System.Data.DataColumn("N5_GGPer", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN5_GGPer)
            Me.dcN5_QuoImp = New System.Data.DataColumn("N5_QuoImp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN5_QuoImp)
            Me.dcN5_ReddEseZFU = New System.Data.DataColumn("N5_ReddEseZFU", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN5_ReddEseZFU)
            Me.dcN5_QuoRit = New System.Data.DataColumn("N5_QuoRit", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN5_QuoRit)
            Me.dcN5_QuoCre = New System.Data.DataColumn("N5_QuoCre", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN5_QuoCre)
            Me.dcN5_UtiCreLim = New System.Data.DataColumn("N5_UtiCreLim", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN5_UtiCreLim)
            Me.dcN5_EccImp = New System.Data.DataColumn("N5_EccImp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN5_EccImp)
            Me.dcN5_AccVers = New System.Data.DataColumn("N5_AccVers", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN5_AccVers)
            Me.dcN5_QuoImp_Ires = New System.Data.DataColumn("N5_QuoImp_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN5_QuoImp_Ires)
            Me.dcN5_QuoMin = New System.Data.DataColumn("N5_QuoMin", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN5_QuoMin)
            Me.dcN5_QuoMin_Ires = New System.Data.DataColumn("N5_QuoMin_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN5_QuoMin_Ires)
            Me.dcN5_DiCuiNoUti = New System.Data.DataColumn("N5_DiCuiNoUti", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN5_DiCuiNoUti)
            Me.dcN5_ACE = New System.Data.DataColumn("N5_ACE", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN5_ACE)
            ' N5_ImpContrEst is the 233rd column added and closes the N5 block.
            Me.dcN5_ImpContrEst = New System.Data.DataColumn("N5_ImpContrEst", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN5_ImpContrEst)
            ' The N6 block starts here as the 234th column added. It is the last of the six
            ' repeated blocks, so any per-set column that exists for N1 through N5 also appears in
            ' this block.
            Me.dcN6_CodAna = New System.Data.DataColumn("N6_CodAna", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN6_CodAna.MaxLength = 12
            Me.Columns.Add(Me.dcN6_CodAna)
            Me.dcN6_DatVarAna = New System.Data.DataColumn("N6_DatVarAna", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN6_DatVarAna.MaxLength = 8
            Me.Columns.Add(Me.dcN6_DatVarAna)
            Me.dcN6_OraVarAna = New System.Data.DataColumn("N6_OraVarAna", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN6_OraVarAna.MaxLength = 6
            Me.Columns.Add(Me.dcN6_OraVarAna)
            Me.dcN6_DatVarCar = New System.Data.DataColumn("N6_DatVarCar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN6_DatVarCar.MaxLength = 8
            Me.Columns.Add(Me.dcN6_DatVarCar)
            Me.dcN6_OraVarCar = New System.Data.DataColumn("N6_OraVarCar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN6_OraVarCar.MaxLength = 6
            Me.Columns.Add(Me.dcN6_OraVarCar)
            Me.dcN6_CodFis = New System.Data.DataColumn("N6_CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN6_CodFis.MaxLength = 16
            Me.Columns.Add(Me.dcN6_CodFis)
            Me.dcN6_Cognome = New System.Data.DataColumn("N6_Cognome", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN6_Cognome.MaxLength = 20
            Me.Columns.Add(Me.dcN6_Cognome)
            Me.dcN6_Nome = New System.Data.DataColumn("N6_Nome", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN6_Nome.MaxLength = 15
            Me.Columns.Add(Me.dcN6_Nome)
            Me.dcN6_Telefono = New System.Data.DataColumn("N6_Telefono", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN6_Telefono.MaxLength = 14
            Me.Columns.Add(Me.dcN6_Telefono)
            Me.dcN6_CodComN = New System.Data.DataColumn("N6_CodComN", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN6_CodComN.MaxLength = 4
            Me.Columns.Add(Me.dcN6_CodComN)
            Me.dcN6_ComNas = New System.Data.DataColumn("N6_ComNas", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN6_ComNas.MaxLength = 20
            Me.Columns.Add(Me.dcN6_ComNas)
            Me.dcN6_ProNas = New System.Data.DataColumn("N6_ProNas", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN6_ProNas.MaxLength = 2
            Me.Columns.Add(Me.dcN6_ProNas)
            Me.dcN6_DatNas = New System.Data.DataColumn("N6_DatNas", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN6_DatNas.MaxLength = 8
            Me.Columns.Add(Me.dcN6_DatNas)
            Me.dcN6_Sesso = New System.Data.DataColumn("N6_Sesso", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN6_Sesso.MaxLength = 1
            Me.Columns.Add(Me.dcN6_Sesso)
            Me.dcN6_CodComR = New System.Data.DataColumn("N6_CodComR", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN6_CodComR.MaxLength = 4
            Me.Columns.Add(Me.dcN6_CodComR)
            Me.dcN6_ComRes = New System.Data.DataColumn("N6_ComRes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN6_ComRes.MaxLength = 20
            Me.Columns.Add(Me.dcN6_ComRes)
            Me.dcN6_ProRes = New System.Data.DataColumn("N6_ProRes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN6_ProRes.MaxLength = 2
            Me.Columns.Add(Me.dcN6_ProRes)
            Me.dcN6_IndRes = New System.Data.DataColumn("N6_IndRes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN6_IndRes.MaxLength = 30
            Me.Columns.Add(Me.dcN6_IndRes)
            ' N6_CapRes is a 5-character string, like its counterparts in the other sets, so a
            ' postal-style value is stored as text with its leading zeros kept.
            Me.dcN6_CapRes = New System.Data.DataColumn("N6_CapRes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN6_CapRes.MaxLength = 5
            Me.Columns.Add(Me.dcN6_CapRes)
            Me.dcN6_CodComD = New System.Data.DataColumn("N6_CodComD", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN6_CodComD.MaxLength = 4
            Me.Columns.Add(Me.dcN6_CodComD)
            Me.dcN6_ComDom = New System.Data.DataColumn("N6_ComDom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN6_ComDom.MaxLength = 20
            Me.Columns.Add(Me.dcN6_ComDom)
            Me.dcN6_ProDom = New System.Data.DataColumn("N6_ProDom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN6_ProDom.MaxLength = 2
            Me.Columns.Add(Me.dcN6_ProDom)
            Me.dcN6_IndDom = New System.Data.DataColumn("N6_IndDom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN6_IndDom.MaxLength = 30
            Me.Columns.Add(Me.dcN6_IndDom)
            Me.dcN6_CapDom = New System.Data.DataColumn("N6_CapDom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN6_CapDom.MaxLength = 5
            Me.Columns.Add(Me.dcN6_CapDom)
            Me.dcN6_Quota = New System.Data.DataColumn("N6_Quota", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN6_Quota)
            Me.dcN6_QuotaPer = New System.Data.DataColumn("N6_QuotaPer", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN6_QuotaPer)
            Me.dcN6_GGPer = New System.Data.DataColumn("N6_GGPer", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN6_GGPer)
            Me.dcN6_QuoImp = New System.Data.DataColumn("N6_QuoImp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN6_QuoImp)
            Me.dcN6_ReddEseZFU = New System.Data.DataColumn("N6_ReddEseZFU", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN6_ReddEseZFU)
            Me.dcN6_QuoRit = New System.Data.DataColumn("N6_QuoRit", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN6_QuoRit)
            Me.dcN6_QuoCre = New System.Data.DataColumn("N6_QuoCre", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN6_QuoCre)
            Me.dcN6_UtiCreLim = New System.Data.DataColumn("N6_UtiCreLim", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN6_UtiCreLim)
            Me.dcN6_EccImp = New System.Data.DataColumn("N6_EccImp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN6_EccImp)
            Me.dcN6_AccVers = New System.Data.DataColumn("N6_AccVers", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN6_AccVers)
            Me.dcN6_QuoImp_Ires = New System.Data.DataColumn("N6_QuoImp_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN6_QuoImp_Ires)
            Me.dcN6_QuoMin = New System.Data.DataColumn("N6_QuoMin", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN6_QuoMin)
            Me.dcN6_QuoMin_Ires = New System.Data.DataColumn("N6_QuoMin_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN6_QuoMin_Ires)
            Me.dcN6_DiCuiNoUti = New System.Data.DataColumn("N6_DiCuiNoUti", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN6_DiCuiNoUti)
            Me.dcN6_ACE = New System.Data.DataColumn("N6_ACE", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN6_ACE)
            ' N6_ImpContrEst is the 273rd column added and ends the last repeated block. Every
            ' column added after this point is appended at the end, which leaves the ordinals of
            ' all 273 columns before it unchanged.
            Me.dcN6_ImpContrEst = New System.Data.DataColumn("N6_ImpContrEst", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN6_ImpContrEst)
            ' PerPart is Decimal, the only fractional column outside PercTit and the per-set Quota
            ' columns. It is the 274th column added and opens the run of 27 columns that follows
            ' the six blocks.
            Me.dcPerPart = New System.Data.DataColumn("PerPart", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPerPart)
            ' ACE and ReddEseZFU exist without a prefix alongside their Tot- and N-prefixed
            ' versions. Because column lookup is by exact name, ACE, TotACE and N1_ACE are three
            ' separate values with no link between them.
            Me.dcACE = New System.Data.DataColumn("ACE", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcACE)
            Me.dcReddEseZFU = New System.Data.DataColumn("ReddEseZFU", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcReddEseZFU)
            ' ReddAgeZES is added as a group of eight: an unprefixed column, a Tot-prefixed one
            ' and one for each of N1 to N6. These are all Int64 with no limits, and they sit here,
            ' not inside the per-set blocks, so each set's ReddAgeZES lies outside its block's
            ' 40-column range.
            Me.dcReddAgeZES = New System.Data.DataColumn("ReddAgeZES", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcReddAgeZES)
            Me.dcTotReddAgeZES = New System.Data.DataColumn("TotReddAgeZES", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcTotReddAgeZES)
            Me.dcN1_ReddAgeZES = New System.Data.DataColumn("N1_ReddAgeZES", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN1_ReddAgeZES)
            Me.dcN2_ReddAgeZES = New System.Data.DataColumn("N2_ReddAgeZES", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN2_ReddAgeZES)
            Me.dcN3_ReddAgeZES = New System.Data.DataColumn("N3_ReddAgeZES", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN3_ReddAgeZES)
            Me.dcN4_ReddAgeZES = New System.Data.DataColumn("N4_ReddAgeZES", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN4_ReddAgeZES)
            Me.dcN5_ReddAgeZES = New System.Data.DataColumn("N5_ReddAgeZES", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN5_ReddAgeZES)
            Me.dcN6_ReddAgeZES = New System.Data.DataColumn("N6_ReddAgeZES", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN6_ReddAgeZES)
            ' CredACEInn repeats the same eight-column pattern as ReddAgeZES: unprefixed,
            ' Tot-prefixed, then N1 to N6 in order. Code that walks sets by name finds
            ' N1_CredACEInn through N6_CredACEInn here rather than in the per-set blocks.
            Me.dcCredACEInn = New System.Data.DataColumn("CredACEInn", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCredACEInn)
            Me.dcTotCredACEInn = New System.Data.DataColumn("TotCredACEInn", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcTotCredACEInn)
            Me.dcN1_CredACEInn = New System.Data.DataColumn("N1_CredACEInn", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN1_CredACEInn)
            Me.dcN2_CredACEInn = New System.Data.DataColumn("N2_CredACEInn", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN2_CredACEInn)
            Me.dcN3_CredACEInn = New System.Data.DataColumn("N3_CredACEInn", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN3_CredACEInn)
            Me.dcN4_CredACEInn = New System.Data.DataColumn("N4_CredACEInn", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN4_CredACEInn)
            Me.dcN5_CredACEInn = New System.Data.DataColumn("N5_CredACEInn", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN5_CredACEInn)
            Me.dcN6_CredACEInn = New System.Data.DataColumn("N6_CredACEInn", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN6_CredACEInn)
            ' RecAgeZES is the third eight-column group in this pattern and finishes the per-set
            ' columns. With it, each of N1 to N6 has 43 columns: 40 in its block and three added
            ' here.
            Me.dcRecAgeZES = New System.Data.DataColumn("RecAgeZES", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcRecAgeZES)
            Me.dcTotRecAgeZES = New System.Data.DataColumn("TotRecAgeZES", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcTotRecAgeZES)
            Me.dcN1_RecAgeZES = New System.Data.DataColumn("N1_RecAgeZES", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN1_RecAgeZES)
            Me.dcN2_RecAgeZES = New System.Data.DataColumn("N2_RecAgeZES", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN2_RecAgeZES)
            Me.dcN3_RecAgeZES = New System.Data.DataColumn("N3_RecAgeZES", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN3_RecAgeZES)
            Me.dcN4_RecAgeZES = New System.Data.DataColumn("N4_RecAgeZES", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN4_RecAgeZES)
            Me.dcN5_RecAgeZES = New System.Data.DataColumn("N5_RecAgeZES", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN5_RecAgeZES)
            Me.dcN6_RecAgeZES = New System.Data.DataColumn("N6_RecAgeZES", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN6_RecAgeZES)
            ' Sys_NumArc is the 301st column added and the fourth member of the composite key,
            ' even though it carries no PK tag. Its limit is 3 characters, and once the key is set
            ' it no longer accepts DBNull.
            Me.dcSys_NumArc = New System.Data.DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            Me.Columns.Add(Me.dcSys_NumArc)
            ' Sys_Identity is an Int32 that never accepts DBNull. It is not part of the key, so
            ' uniqueness of rows is judged by the four key columns, not by this number.
            Me.dcSys_Identity = New System.Data.DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = False
            ' With AutoIncrement, a seed of 1 and a step of 1, rows created in this table get 1,
            ' 2, 3 and so on in this column without the caller setting it. This is how the column
            ' meets AllowDBNull = False for new rows.
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            Me.Columns.Add(Me.dcSys_Identity)
            ' Sys_NumDic is the 303rd and last column added. It never accepts DBNull and has no
            ' default value or AutoIncrement, so a row must have it set before Rows.Add; otherwise
            ' the add raises NoNullAllowedException.
            Me.dcSys_NumDic = New System.Data.DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumDic.AllowDBNull = False
            Me.Columns.Add(Me.dcSys_NumDic)

            ' The third argument, True, marks the constraint as the primary key: PrimaryKey
            ' becomes ChiavePadreDic, ChiavePadreCustom, ChiaveCustom and Sys_NumArc in that
            ' order, and each of them gets AllowDBNull = False. With EnforceConstraints on, adding
            ' a row whose four values match an existing row raises ConstraintException. Strings
            ' are compared according to the table's CaseSensitive setting, which is False by
            ' default, so under that setting "ab1" and "AB1" count as equal. Rows.Find(New
            ' Object() {dic, padreCustom, custom, numArc}) finds a row by these values, passed in
            ' this order.
            Constraints.Add(New System.Data.UniqueConstraint("Uqc740_111", New System.Data.DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcSys_NumArc}, True))

        End Sub

    End Class

End Class
