' Builds the column schema of the _F24_088 table nested in dsTraVer_Dichiarazione. InitClass
' creates each DataColumn, keeps it in a field with the same name and a dc prefix, sets its width
' or null and increment rules, and appends it to Columns. Ordinals therefore follow the order of
' the statements, not any numeric suffix in the names. Most columns are fixed-width Strings whose
' MaxLength is checked on assignment; the rest are Int16, Int32 or Decimal and limited only by
' their type. One UniqueConstraint, flagged as primary key over ChiavePadre, ChiaveCustom,
' Sys_NumArc and Sys_Storico, comes last because it can refer only to columns already in the
' table.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraVer_Dichiarazione
    Inherits DataSetBase
    
    Partial Public Class _F24_088DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' Builds the whole schema in one pass. For each column it constructs a DataColumn with no
        ''' expression and element mapping, stores it in its field, applies width, key marker or
        ''' null and increment rules, then appends it to Columns. Columns.Add raises
        ''' DuplicateNameException for a name already present, so a second run on the same table
        ''' fails at the very first Add. By then dcFLAG has already been pointed at a new, detached
        ''' column. The method therefore belongs to the one-time setup of each new table instance.
        ''' </summary>
        Private Sub InitClass()
            ' The third argument, Nothing, means the column stores whatever is written to it
            ' rather than computing it from an expression. MappingType.Element makes XML written
            ' from the dataset carry the value as a child element named FLAG. The name string is
            ' the key for name-based row access and for reading XML back, so renaming it means XML
            ' or code that uses the old name no longer reaches this column.
            Me.dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, MappingType.Element)
            ' MaxLength is checked when a value is assigned. A one-character limit accepts "Y" or
            ' an empty string, but assigning "YN" raises an ArgumentException; the value is not
            ' truncated. DBNull is still accepted, because AllowDBNull keeps its default of True
            ' on this column.
            Me.dcFLAG.MaxLength = 1
            ' Column ordinals follow the order of the Add calls, so FLAG is ordinal 0 and DatVar
            ' is ordinal 1. Inserting a column anywhere above shifts the ordinal of every later
            ' column for code that reads rows by index.
            Me.Columns.Add(Me.dcFLAG)
            ' DatVar is held as a String of width 6, so the table checks only its length. It does
            ' no parsing or range check on the characters, and the table itself accepts any six
            ' characters.
            Me.dcDatVar = New DataColumn("DatVar", GetType(String), Nothing, MappingType.Element)
            Me.dcDatVar.MaxLength = 6
            Me.Columns.Add(Me.dcDatVar)
            Me.dcOldOraVar = New DataColumn("OldOraVar", GetType(String), Nothing, MappingType.Element)
            Me.dcOldOraVar.MaxLength = 4
            Me.Columns.Add(Me.dcOldOraVar)
            Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(String), Nothing, MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            Me.Columns.Add(Me.dcFlagEdit)
            ' ChiavePadre is the first of the four columns that later form the table's primary
            ' key. At width 4 it accepts "0001" but rejects "00001". The key role does not come
            ' from this statement; it comes from the UniqueConstraint added at the end of the
            ' method.
            Me.dcChiavePadre = New DataColumn("ChiavePadre", GetType(String), Nothing, MappingType.Element)
            Me.dcChiavePadre.MaxLength = 4
            ' ExtendedProperties is a plain property bag that the DataTable itself does not act
            ' on, so the "PK" entry with value True changes nothing in how the table behaves. It
            ' is metadata for code that inspects the columns. Adding the same key twice to one
            ' column's bag raises an ArgumentException, because the bag rejects duplicate keys.
            Me.dcChiavePadre.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcChiavePadre)
            ' ChiaveCustom, width 3, is the second key column and carries the same "PK" marker.
            ' Three columns carry this marker: ChiavePadre, ChiaveCustom and Sys_Storico.
            ' Sys_NumArc is also in the final constraint but has no marker, so code that finds key
            ' columns through the marker and code that reads the table's PrimaryKey see different
            ' sets.
            Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(String), Nothing, MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcChiaveCustom)
            ' Var_Data is eight characters wide while DatVar above is six. They are independent
            ' columns, and nothing in the schema keeps their contents in step, so code that writes
            ' one and expects the other to match has to write both.
            Me.dcVar_Data = New DataColumn("Var_Data", GetType(String), Nothing, MappingType.Element)
            Me.dcVar_Data.MaxLength = 8
            Me.Columns.Add(Me.dcVar_Data)
            Me.dcOldVar_Ora = New DataColumn("OldVar_Ora", GetType(String), Nothing, MappingType.Element)
            Me.dcOldVar_Ora.MaxLength = 4
            Me.Columns.Add(Me.dcOldVar_Ora)
            ' Filler001 is a four-character String. The Filler columns in this table differ in
            ' both width and type, so each one must be written according to its own definition
            ' rather than assuming one common shape.
            Me.dcFiller001 = New DataColumn("Filler001", GetType(String), Nothing, MappingType.Element)
            Me.dcFiller001.MaxLength = 4
            Me.Columns.Add(Me.dcFiller001)
            Me.dcPronSta = New DataColumn("PronSta", GetType(String), Nothing, MappingType.Element)
            Me.dcPronSta.MaxLength = 1
            Me.Columns.Add(Me.dcPronSta)
            ' Forzatura is the first Int16 column. MaxLength is not set because it applies only to
            ' String columns. The only limit is the Int16 range of -32768 to 32767, so storing
            ' 40000 fails conversion and raises an exception, as does text that cannot convert to
            ' a number.
            Me.dcForzatura = New DataColumn("Forzatura", GetType(Int16), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcForzatura)
            Me.dcAggOmnibus = New DataColumn("AggOmnibus", GetType(String), Nothing, MappingType.Element)
            Me.dcAggOmnibus.MaxLength = 1
            Me.Columns.Add(Me.dcAggOmnibus)
            ' Filler01 through Filler09 are nine one-character String columns at consecutive
            ' ordinals. Each accepts a single character, an empty string or DBNull.
            Me.dcFiller01 = New DataColumn("Filler01", GetType(String), Nothing, MappingType.Element)
            Me.dcFiller01.MaxLength = 1
            Me.Columns.Add(Me.dcFiller01)
            Me.dcFiller02 = New DataColumn("Filler02", GetType(String), Nothing, MappingType.Element)
            Me.dcFiller02.MaxLength = 1
            Me.Columns.Add(Me.dcFiller02)
            Me.dcFiller03 = New DataColumn("Filler03", GetType(String), Nothing, MappingType.Element)
            Me.dcFiller03.MaxLength = 1
            Me.Columns.Add(Me.dcFiller03)
            Me.dcFiller04 = New DataColumn("Filler04", GetType(String), Nothing, MappingType.Element)
            Me.dcFiller04.MaxLength = 1
            Me.Columns.Add(Me.dcFiller04)
            Me.dcFiller05 = New DataColumn("Filler05", GetType(String), Nothing, MappingType.Element)
            Me.dcFiller05.MaxLength = 1
            Me.Columns.Add(Me.dcFiller05)
            Me.dcFiller06 = New DataColumn("Filler06", GetType(String), Nothing, MappingType.Element)
            Me.dcFiller06.MaxLength = 1
            Me.Columns.Add(Me.dcFiller06)
            Me.dcFiller07 = New DataColumn("Filler07", GetType(String), Nothing, MappingType.Element)
            Me.dcFiller07.MaxLength = 1
            Me.Columns.Add(Me.dcFiller07)
            Me.dcFiller08 = New DataColumn("Filler08", GetType(String), Nothing, MappingType.Element)
            Me.dcFiller08.MaxLength = 1
            Me.Columns.Add(Me.dcFiller08)
            Me.dcFiller09 = New DataColumn("Filler09", GetType(String), Nothing, MappingType.Element)
            Me.dcFiller09.MaxLength = 1
            Me.Columns.Add(Me.dcFiller09)
            ' TipoStampa is a one-character String, while TipoF24, TipoCons and TipoCalcolo
            ' further down are Int16. Columns that share the Tipo prefix do not share a type, so
            ' each writer must supply the type its column expects.
            Me.dcTipoStampa = New DataColumn("TipoStampa", GetType(String), Nothing, MappingType.Element)
            Me.dcTipoStampa.MaxLength = 1
            Me.Columns.Add(Me.dcTipoStampa)
            ' DisplaySt allows 18 characters. Among the String columns only Banca at 30,
            ' CodiceIBAN at 27 and Agenzia at 20 are wider.
            Me.dcDisplaySt = New DataColumn("DisplaySt", GetType(String), Nothing, MappingType.Element)
            Me.dcDisplaySt.MaxLength = 18
            Me.Columns.Add(Me.dcDisplaySt)
            ' Like the other Int16 columns, ModVer has no width limit, no default value and allows
            ' DBNull. A newly created row therefore holds DBNull here, not zero, until something
            ' assigns it.
            Me.dcModVer = New DataColumn("ModVer", GetType(Int16), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcModVer)
            ' CodAbi and CodCab are five-character strings, the same width as AbiRif, CabRif and
            ' CodCabAdd further down. Values can be copied among these five columns without
            ' tripping the length check.
            Me.dcCodAbi = New DataColumn("CodAbi", GetType(String), Nothing, MappingType.Element)
            Me.dcCodAbi.MaxLength = 5
            Me.Columns.Add(Me.dcCodAbi)
            Me.dcCodCab = New DataColumn("CodCab", GetType(String), Nothing, MappingType.Element)
            Me.dcCodCab.MaxLength = 5
            Me.Columns.Add(Me.dcCodCab)
            Me.dcCodAzINPS = New DataColumn("CodAzINPS", GetType(String), Nothing, MappingType.Element)
            Me.dcCodAzINPS.MaxLength = 8
            Me.Columns.Add(Me.dcCodAzINPS)
            Me.dcCodSede = New DataColumn("CodSede", GetType(String), Nothing, MappingType.Element)
            Me.dcCodSede.MaxLength = 4
            Me.Columns.Add(Me.dcCodSede)
            Me.dcSedeIna = New DataColumn("SedeIna", GetType(String), Nothing, MappingType.Element)
            Me.dcSedeIna.MaxLength = 5
            Me.Columns.Add(Me.dcSedeIna)
            Me.dcPos1Ina = New DataColumn("Pos1Ina", GetType(String), Nothing, MappingType.Element)
            Me.dcPos1Ina.MaxLength = 8
            Me.Columns.Add(Me.dcPos1Ina)
            Me.dcPos2Ina = New DataColumn("Pos2Ina", GetType(String), Nothing, MappingType.Element)
            Me.dcPos2Ina.MaxLength = 2
            Me.Columns.Add(Me.dcPos2Ina)
            ' The column named just Filler is distinct from FillerSim and the numbered Filler
            ' columns. Column names must be unique in the collection, so adding another column
            ' called Filler would raise DuplicateNameException.
            Me.dcFiller = New DataColumn("Filler", GetType(String), Nothing, MappingType.Element)
            Me.dcFiller.MaxLength = 6
            Me.Columns.Add(Me.dcFiller)
            Me.dcMatrInps = New DataColumn("MatrInps", GetType(String), Nothing, MappingType.Element)
            Me.dcMatrInps.MaxLength = 10
            Me.Columns.Add(Me.dcMatrInps)
            Me.dcFiliale = New DataColumn("Filiale", GetType(String), Nothing, MappingType.Element)
            Me.dcFiliale.MaxLength = 17
            Me.Columns.Add(Me.dcFiliale)
            Me.dcFillerSim = New DataColumn("FillerSim", GetType(String), Nothing, MappingType.Element)
            Me.dcFillerSim.MaxLength = 1
            Me.Columns.Add(Me.dcFillerSim)
            Me.dcRicalc = New DataColumn("Ricalc", GetType(String), Nothing, MappingType.Element)
            Me.dcRicalc.MaxLength = 1
            Me.Columns.Add(Me.dcRicalc)
            ' NoMessag is Int16, not a one-character String like FLAG. Writing the string "1"
            ' still works because it is converted to the number 1. A non-numeric character such as
            ' "S" raises a conversion exception instead of being stored.
            Me.dcNoMessag = New DataColumn("NoMessag", GetType(Int16), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcNoMessag)
            ' PerCorr and PerUltimo are both six-character strings. The table stores them without
            ' relating one to the other, so no ordering between their values is checked here.
            Me.dcPerCorr = New DataColumn("PerCorr", GetType(String), Nothing, MappingType.Element)
            Me.dcPerCorr.MaxLength = 6
            Me.Columns.Add(Me.dcPerCorr)
            ' Filler138 sits between PerCorr and PerUltimo even though its suffix is the highest
            ' of any Filler column. Position comes only from the order of these Add calls, so the
            ' numeric suffixes say nothing about ordinals.
            Me.dcFiller138 = New DataColumn("Filler138", GetType(Int16), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcFiller138)
            Me.dcPerUltimo = New DataColumn("PerUltimo", GetType(String), Nothing, MappingType.Element)
            Me.dcPerUltimo.MaxLength = 6
            Me.Columns.Add(Me.dcPerUltimo)
            Me.dcFlagVarPer = New DataColumn("FlagVarPer", GetType(String), Nothing, MappingType.Element)
            Me.dcFlagVarPer.MaxLength = 1
            Me.Columns.Add(Me.dcFlagVarPer)
            ' Filler068 (6 characters), Filler069 (2) and the Int16 Filler070 start a repeating
            ' shape: a six-character String, a two-character String, then one or more Int16
            ' columns. The same shape recurs at Filler071 to Filler073, Filler084 to Filler088,
            ' Filler089 to Filler093, and later at Filler122 to Filler126, Filler129 to Filler132
            ' and Filler133 to Filler136.
            Me.dcFiller068 = New DataColumn("Filler068", GetType(String), Nothing, MappingType.Element)
            Me.dcFiller068.MaxLength = 6
            Me.Columns.Add(Me.dcFiller068)
            Me.dcFiller069 = New DataColumn("Filler069", GetType(String), Nothing, MappingType.Element)
            Me.dcFiller069.MaxLength = 2
            Me.Columns.Add(Me.dcFiller069)
            Me.dcFiller070 = New DataColumn("Filler070", GetType(Int16), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcFiller070)
            ' NumGG and Magg continue the Int16 run that Filler070 begins. NumGGIva, MaggIva and
            ' FlagVarIva repeat the pattern after Filler073, so the two groups line up column for
            ' column except for the extra FlagVarIva.
            Me.dcNumGG = New DataColumn("NumGG", GetType(Int16), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcNumGG)
            Me.dcMagg = New DataColumn("Magg", GetType(Int16), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcMagg)
            Me.dcFiller071 = New DataColumn("Filler071", GetType(String), Nothing, MappingType.Element)
            Me.dcFiller071.MaxLength = 6
            Me.Columns.Add(Me.dcFiller071)
            Me.dcFiller072 = New DataColumn("Filler072", GetType(String), Nothing, MappingType.Element)
            Me.dcFiller072.MaxLength = 2
            Me.Columns.Add(Me.dcFiller072)
            Me.dcFiller073 = New DataColumn("Filler073", GetType(Int16), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcFiller073)
            Me.dcNumGGIva = New DataColumn("NumGGIva", GetType(Int16), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcNumGGIva)
            Me.dcMaggIva = New DataColumn("MaggIva", GetType(Int16), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcMaggIva)
            ' FlagVarIva is Int16 while FlagVarPer above is a one-character String, so the same
            ' assignment can succeed on one and fail on the other. Writing "S" is stored in
            ' FlagVarPer but raises a conversion exception on FlagVarIva. FlagVarUni and
            ' FlagVarRav are Int16 as well.
            Me.dcFlagVarIva = New DataColumn("FlagVarIva", GetType(Int16), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcFlagVarIva)
            Me.dcFiller074 = New DataColumn("Filler074", GetType(String), Nothing, MappingType.Element)
            Me.dcFiller074.MaxLength = 1
            Me.Columns.Add(Me.dcFiller074)
            Me.dcFiller075 = New DataColumn("Filler075", GetType(Int16), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcFiller075)
            Me.dcFiller076 = New DataColumn("Filler076", GetType(Int16), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcFiller076)
            Me.dcFiller084 = New DataColumn("Filler084", GetType(String), Nothing, MappingType.Element)
            Me.dcFiller084.MaxLength = 6
            Me.Columns.Add(Me.dcFiller084)
            Me.dcFiller085 = New DataColumn("Filler085", GetType(String), Nothing, MappingType.Element)
            Me.dcFiller085.MaxLength = 2
            Me.Columns.Add(Me.dcFiller085)
            Me.dcFiller086 = New DataColumn("Filler086", GetType(Int16), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcFiller086)
            Me.dcFiller087 = New DataColumn("Filler087", GetType(Int16), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcFiller087)
            Me.dcFiller088 = New DataColumn("Filler088", GetType(Int16), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcFiller088)
            Me.dcFiller089 = New DataColumn("Filler089", GetType(String), Nothing, MappingType.Element)
            Me.dcFiller089.MaxLength = 6
            Me.Columns.Add(Me.dcFiller089)
            Me.dcFiller090 = New DataColumn("Filler090", GetType(String), Nothing, MappingType.Element)
            Me.dcFiller090.MaxLength = 2
            Me.Columns.Add(Me.dcFiller090)
            Me.dcFiller091 = New DataColumn("Filler091", GetType(Int16), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcFiller091)
            Me.dcFiller092 = New DataColumn("Filler092", GetType(Int16), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcFiller092)
            Me.dcFiller093 = New DataColumn("Filler093", GetType(Int16), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcFiller093)
            Me.dcFlagVarUni = New DataColumn("FlagVarUni", GetType(Int16), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcFlagVarUni)
            Me.dcFiller094 = New DataColumn("Filler094", GetType(String), Nothing, MappingType.Element)
            Me.dcFiller094.MaxLength = 1
            Me.Columns.Add(Me.dcFiller094)
            ' Filler097 to Filler100 form two six-then-two String pairs, and Filler106 follows
            ' them. Filler095 and Filler096 come after Filler106 and are Int16, another place
            ' where suffix order and column order differ.
            Me.dcFiller097 = New DataColumn("Filler097", GetType(String), Nothing, MappingType.Element)
            Me.dcFiller097.MaxLength = 6
            Me.Columns.Add(Me.dcFiller097)
            Me.dcFiller098 = New DataColumn("Filler098", GetType(String), Nothing, MappingType.Element)
            Me.dcFiller098.MaxLength = 2
            Me.Columns.Add(Me.dcFiller098)
            Me.dcFiller099 = New DataColumn("Filler099", GetType(String), Nothing, MappingType.Element)
            Me.dcFiller099.MaxLength = 6
            Me.Columns.Add(Me.dcFiller099)
            Me.dcFiller100 = New DataColumn("Filler100", GetType(String), Nothing, MappingType.Element)
            Me.dcFiller100.MaxLength = 2
            Me.Columns.Add(Me.dcFiller100)
            Me.dcFiller106 = New DataColumn("Filler106", GetType(String), Nothing, MappingType.Element)
            Me.dcFiller106.MaxLength = 1
            Me.Columns.Add(Me.dcFiller106)
            Me.dcFiller095 = New DataColumn("Filler095", GetType(Int16), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcFiller095)
            Me.dcFiller096 = New DataColumn("Filler096", GetType(Int16), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcFiller096)
            Me.dcFiller101 = New DataColumn("Filler101", GetType(String), Nothing, MappingType.Element)
            Me.dcFiller101.MaxLength = 6
            Me.Columns.Add(Me.dcFiller101)
            ' From Filler024 on, most columns are one-character strings. Filler025 to Filler036
            ' and Filler038 to Filler049 are single characters, broken only by the four-character
            ' Filler037, and Filler024 itself is four wide.
            Me.dcFiller024 = New DataColumn("Filler024", GetType(String), Nothing, MappingType.Element)
            Me.dcFiller024.MaxLength = 4
            Me.Columns.Add(Me.dcFiller024)
            Me.dcFiller025 = New DataColumn("Filler025", GetType(String), Nothing, MappingType.Element)
            Me.dcFiller025.MaxLength = 1
            Me.Columns.Add(Me.dcFiller025)
            Me.dcFiller026 = New DataColumn("Filler026", GetType(String), Nothing, MappingType.Element)
            Me.dcFiller026.MaxLength = 1
            Me.Columns.Add(Me.dcFiller026)
            Me.dcFiller027 = New DataColumn("Filler027", GetType(String), Nothing, MappingType.Element)
            Me.dcFiller027.MaxLength = 1
            Me.Columns.Add(Me.dcFiller027)
            Me.dcFiller028 = New DataColumn("Filler028", GetType(String), Nothing, MappingType.Element)
            Me.dcFiller028.MaxLength = 1
            Me.Columns.Add(Me.dcFiller028)
            Me.dcFiller029 = New DataColumn("Filler029", GetType(String), Nothing, MappingType.Element)
            Me.dcFiller029.MaxLength = 1
            Me.Columns.Add(Me.dcFiller029)
            Me.dcFiller030 = New DataColumn("Filler030", GetType(String), Nothing, MappingType.Element)
            Me.dcFiller030.MaxLength = 1
            Me.Columns.Add(Me.dcFiller030)
            Me.dcFiller031 = New DataColumn("Filler031", GetType(String), Nothing, MappingType.Element)
            Me.dcFiller031.MaxLength = 1
            Me.Columns.Add(Me.dcFiller031)
            Me.dcFiller032 = New DataColumn("Filler032", GetType(String), Nothing, MappingType.Element)
            Me.dcFiller032.MaxLength = 1
            Me.Columns.Add(Me.dcFiller032)
            Me.dcFiller033 = New DataColumn("Filler033", GetType(String), Nothing, MappingType.Element)
            Me.dcFiller033.MaxLength = 1
            Me.Columns.Add(Me.dcFiller033)
            Me.dcFiller034 = New DataColumn("Filler034", GetType(String), Nothing, MappingType.Element)
            Me.dcFiller034.MaxLength = 1
            Me.Columns.Add(Me.dcFiller034)
            Me.dcFiller035 = New DataColumn("Filler035", GetType(String), Nothing, MappingType.Element)
            Me.dcFiller035.MaxLength = 1
            Me.Columns.Add(Me.dcFiller035)
            Me.dcFiller036 = New DataColumn("Filler036", GetType(String), Nothing, MappingType.Element)
            Me.dcFiller036.MaxLength = 1
            Me.Columns.Add(Me.dcFiller036)
            Me.dcFiller037 = New DataColumn("Filler037", GetType(String), Nothing, MappingType.Element)
            Me.dcFiller037.MaxLength = 4
            Me.Columns.Add(Me.dcFiller037)
            Me.dcFiller038 = New DataColumn("Filler038", GetType(String), Nothing, MappingType.Element)
            Me.dcFiller038.MaxLength = 1
            Me.Columns.Add(Me.dcFiller038)
            Me.dcFiller039 = New DataColumn("Filler039", GetType(String), Nothing, MappingType.Element)
            Me.dcFiller039.MaxLength = 1
            Me.Columns.Add(Me.dcFiller039)
            Me.dcFiller040 = New DataColumn("Filler040", GetType(String), Nothing, MappingType.Element)
            Me.dcFiller040.MaxLength = 1
            Me.Columns.Add(Me.dcFiller040)
            Me.dcFiller041 = New DataColumn("Filler041", GetType(String), Nothing, MappingType.Element)
            Me.dcFiller041.MaxLength = 1
            Me.Columns.Add(Me.dcFiller041)
            Me.dcFiller042 = New DataColumn("Filler042", GetType(String), Nothing, MappingType.Element)
            Me.dcFiller042.MaxLength = 1
            Me.Columns.Add(Me.dcFiller042)
            Me.dcFiller043 = New DataColumn("Filler043", GetType(String), Nothing, MappingType.Element)
            Me.dcFiller043.MaxLength = 1
            Me.Columns.Add(Me.dcFiller043)
            Me.dcFiller044 = New DataColumn("Filler044", GetType(String), Nothing, MappingType.Element)
            Me.dcFiller044.MaxLength = 1
            Me.Columns.Add(Me.dcFiller044)
            Me.dcFiller045 = New DataColumn("Filler045", GetType(String), Nothing, MappingType.Element)
            Me.dcFiller045.MaxLength = 1
            Me.Columns.Add(Me.dcFiller045)
            Me.dcFiller046 = New DataColumn("Filler046", GetType(String), Nothing, MappingType.Element)
            Me.dcFiller046.MaxLength = 1
            Me.Columns.Add(Me.dcFiller046)
            Me.dcFiller047 = New DataColumn("Filler047", GetType(String), Nothing, MappingType.Element)
            Me.dcFiller047.MaxLength = 1
            Me.Columns.Add(Me.dcFiller047)
            Me.dcFiller048 = New DataColumn("Filler048", GetType(String), Nothing, MappingType.Element)
            Me.dcFiller048.MaxLength = 1
            Me.Columns.Add(Me.dcFiller048)
            Me.dcFiller049 = New DataColumn("Filler049", GetType(String), Nothing, MappingType.Element)
            Me.dcFiller049.MaxLength = 1
            Me.Columns.Add(Me.dcFiller049)
            Me.dcDataRifF24 = New DataColumn("DataRifF24", GetType(String), Nothing, MappingType.Element)
            Me.dcDataRifF24.MaxLength = 6
            Me.Columns.Add(Me.dcDataRifF24)
            ' TipoF24 is Int16 while DataRifF24 just above is a six-character String. Nothing in
            ' the schema links their values.
            Me.dcTipoF24 = New DataColumn("TipoF24", GetType(Int16), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcTipoF24)
            Me.dcFlagVarRav = New DataColumn("FlagVarRav", GetType(Int16), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcFlagVarRav)
            ' BloccaRateUni, BloccaRateUni2001 and BloccaRateIvaNoUni are three independent
            ' one-character String columns. Each accepts DBNull, an empty string or one character,
            ' and no constraint ties any of them to the others.
            Me.dcBloccaRateUni = New DataColumn("BloccaRateUni", GetType(String), Nothing, MappingType.Element)
            Me.dcBloccaRateUni.MaxLength = 1
            Me.Columns.Add(Me.dcBloccaRateUni)
            Me.dcBloccaRateUni2001 = New DataColumn("BloccaRateUni2001", GetType(String), Nothing, MappingType.Element)
            Me.dcBloccaRateUni2001.MaxLength = 1
            Me.Columns.Add(Me.dcBloccaRateUni2001)
            Me.dcBloccaRateIvaNoUni = New DataColumn("BloccaRateIvaNoUni", GetType(String), Nothing, MappingType.Element)
            Me.dcBloccaRateIvaNoUni.MaxLength = 1
            Me.Columns.Add(Me.dcBloccaRateIvaNoUni)
            ' PerVersDaRic here and PerVersDaRicFin much further down are both six characters
            ' wide, so a value taken from one always fits the other.
            Me.dcPerVersDaRic = New DataColumn("PerVersDaRic", GetType(String), Nothing, MappingType.Element)
            Me.dcPerVersDaRic.MaxLength = 6
            Me.Columns.Add(Me.dcPerVersDaRic)
            ' Filler050 (4 characters) followed by Filler051 to Filler062 (1 character each)
            ' repeats the shape of Filler037 to Filler049. Both blocks are one four-character
            ' column followed by twelve one-character columns.
            Me.dcFiller050 = New DataColumn("Filler050", GetType(String), Nothing, MappingType.Element)
            Me.dcFiller050.MaxLength = 4
            Me.Columns.Add(Me.dcFiller050)
            Me.dcFiller051 = New DataColumn("Filler051", GetType(String), Nothing, MappingType.Element)
            Me.dcFiller051.MaxLength = 1
            Me.Columns.Add(Me.dcFiller051)
            Me.dcFiller052 = New DataColumn("Filler052", GetType(String), Nothing, MappingType.Element)
            Me.dcFiller052.MaxLength = 1
            Me.Columns.Add(Me.dcFiller052)
            Me.dcFiller053 = New DataColumn("Filler053", GetType(String), Nothing, MappingType.Element)
            Me.dcFiller053.MaxLength = 1
            Me.Columns.Add(Me.dcFiller053)
            Me.dcFiller054 = New DataColumn("Filler054", GetType(String), Nothing, MappingType.Element)
            Me.dcFiller054.MaxLength = 1
            Me.Columns.Add(Me.dcFiller054)
            Me.dcFiller055 = New DataColumn("Filler055", GetType(String), Nothing, MappingType.Element)
            Me.dcFiller055.MaxLength = 1
            Me.Columns.Add(Me.dcFiller055)
            Me.dcFiller056 = New DataColumn("Filler056", GetType(String), Nothing, MappingType.Element)
            Me.dcFiller056.MaxLength = 1
            Me.Columns.Add(Me.dcFiller056)
            Me.dcFiller057 = New DataColumn("Filler057", GetType(String), Nothing, MappingType.Element)
            Me.dcFiller057.MaxLength = 1
            Me.Columns.Add(Me.dcFiller057)
            Me.dcFiller058 = New DataColumn("Filler058", GetType(String), Nothing, MappingType.Element)
            Me.dcFiller058.MaxLength = 1
            Me.Columns.Add(Me.dcFiller058)
            Me.dcFiller059 = New DataColumn("Filler059", GetType(String), Nothing, MappingType.Element)
            Me.dcFiller059.MaxLength = 1
            Me.Columns.Add(Me.dcFiller059)
            Me.dcFiller060 = New DataColumn("Filler060", GetType(String), Nothing, MappingType.Element)
            Me.dcFiller060.MaxLength = 1
            Me.Columns.Add(Me.dcFiller060)
            Me.dcFiller061 = New DataColumn("Filler061", GetType(String), Nothing, MappingType.Element)
            Me.dcFiller061.MaxLength = 1
            Me.Columns.Add(Me.dcFiller061)
            Me.dcFiller062 = New DataColumn("Filler062", GetType(String), Nothing, MappingType.Element)
            Me.dcFiller062.MaxLength = 1
            Me.Columns.Add(Me.dcFiller062)
            ' Filler102 to Filler105 are four consecutive Int16 columns, directly followed by
            ' TipoCons, which is also Int16. That gives five adjacent numeric ordinals in a region
            ' otherwise made of strings.
            Me.dcFiller102 = New DataColumn("Filler102", GetType(Int16), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcFiller102)
            Me.dcFiller103 = New DataColumn("Filler103", GetType(Int16), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcFiller103)
            Me.dcFiller104 = New DataColumn("Filler104", GetType(Int16), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcFiller104)
            Me.dcFiller105 = New DataColumn("Filler105", GetType(Int16), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcFiller105)
            Me.dcTipoCons = New DataColumn("TipoCons", GetType(Int16), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcTipoCons)
            Me.dcNumCc = New DataColumn("NumCc", GetType(String), Nothing, MappingType.Element)
            Me.dcNumCc.MaxLength = 12
            Me.Columns.Add(Me.dcNumCc)
            Me.dcFiller023 = New DataColumn("Filler023", GetType(String), Nothing, MappingType.Element)
            Me.dcFiller023.MaxLength = 6
            Me.Columns.Add(Me.dcFiller023)
            ' CodiceFornitore and CodiceFornitoreZERO, added much later, are both three characters
            ' wide. A value can be copied from one to the other without tripping the length check.
            Me.dcCodiceFornitore = New DataColumn("CodiceFornitore", GetType(String), Nothing, MappingType.Element)
            Me.dcCodiceFornitore.MaxLength = 3
            Me.Columns.Add(Me.dcCodiceFornitore)
            ' CodFisIntestatario holds at most 16 characters. A 17-character string raises an
            ' ArgumentException on assignment, and shorter strings are stored as written, without
            ' padding to 16.
            Me.dcCodFisIntestatario = New DataColumn("CodFisIntestatario", GetType(String), Nothing, MappingType.Element)
            Me.dcCodFisIntestatario.MaxLength = 16
            Me.Columns.Add(Me.dcCodFisIntestatario)
            ' DataRifCon (6) and NumVerCon (2), then DataRifConN and NumVerConN with the same
            ' widths, then the one-character VarCon, form a five-column group. The Cnc columns
            ' after DatVarOmn repeat the shape exactly. In the Ici9 columns below, it appears
            ' twice, with the one-character Var column first instead of last.
            Me.dcDataRifCon = New DataColumn("DataRifCon", GetType(String), Nothing, MappingType.Element)
            Me.dcDataRifCon.MaxLength = 6
            Me.Columns.Add(Me.dcDataRifCon)
            Me.dcNumVerCon = New DataColumn("NumVerCon", GetType(String), Nothing, MappingType.Element)
            Me.dcNumVerCon.MaxLength = 2
            Me.Columns.Add(Me.dcNumVerCon)
            Me.dcDataRifConN = New DataColumn("DataRifConN", GetType(String), Nothing, MappingType.Element)
            Me.dcDataRifConN.MaxLength = 6
            Me.Columns.Add(Me.dcDataRifConN)
            Me.dcNumVerConN = New DataColumn("NumVerConN", GetType(String), Nothing, MappingType.Element)
            Me.dcNumVerConN.MaxLength = 2
            Me.Columns.Add(Me.dcNumVerConN)
            Me.dcVarCon = New DataColumn("VarCon", GetType(String), Nothing, MappingType.Element)
            Me.dcVarCon.MaxLength = 1
            Me.Columns.Add(Me.dcVarCon)
            ' DatVarOmn (8 characters) shares a stem with OraVarOmn (6) further down, as DatVarPar
            ' (8) does with OraVarPar (6) near the end. Each of these is an independent String
            ' column with its own length check.
            Me.dcDatVarOmn = New DataColumn("DatVarOmn", GetType(String), Nothing, MappingType.Element)
            Me.dcDatVarOmn.MaxLength = 8
            Me.Columns.Add(Me.dcDatVarOmn)
            Me.dcDataRifCnc = New DataColumn("DataRifCnc", GetType(String), Nothing, MappingType.Element)
            Me.dcDataRifCnc.MaxLength = 6
            Me.Columns.Add(Me.dcDataRifCnc)
            Me.dcNumVerCnc = New DataColumn("NumVerCnc", GetType(String), Nothing, MappingType.Element)
            Me.dcNumVerCnc.MaxLength = 2
            Me.Columns.Add(Me.dcNumVerCnc)
            Me.dcDataRifCncN = New DataColumn("DataRifCncN", GetType(String), Nothing, MappingType.Element)
            Me.dcDataRifCncN.MaxLength = 6
            Me.Columns.Add(Me.dcDataRifCncN)
            Me.dcNumVerCncN = New DataColumn("NumVerCncN", GetType(String), Nothing, MappingType.Element)
            Me.dcNumVerCncN.MaxLength = 2
            Me.Columns.Add(Me.dcNumVerCncN)
            Me.dcVarCnc = New DataColumn("VarCnc", GetType(String), Nothing, MappingType.Element)
            Me.dcVarCnc.MaxLength = 1
            Me.Columns.Add(Me.dcVarCnc)
            Me.dcVar_SiglaOp = New DataColumn("Var_SiglaOp", GetType(String), Nothing, MappingType.Element)
            Me.dcVar_SiglaOp.MaxLength = 10
            Me.Columns.Add(Me.dcVar_SiglaOp)
            Me.dcCodCIN = New DataColumn("CodCIN", GetType(String), Nothing, MappingType.Element)
            Me.dcCodCIN.MaxLength = 1
            Me.Columns.Add(Me.dcCodCIN)
            Me.dcCodSedeDM10 = New DataColumn("CodSedeDM10", GetType(String), Nothing, MappingType.Element)
            Me.dcCodSedeDM10.MaxLength = 4
            Me.Columns.Add(Me.dcCodSedeDM10)
            Me.dcFiller067 = New DataColumn("Filler067", GetType(String), Nothing, MappingType.Element)
            Me.dcFiller067.MaxLength = 1
            Me.Columns.Add(Me.dcFiller067)
            Me.dcCodCabAdd = New DataColumn("CodCabAdd", GetType(String), Nothing, MappingType.Element)
            Me.dcCodCabAdd.MaxLength = 5
            Me.Columns.Add(Me.dcCodCabAdd)
            Me.dcFiller080 = New DataColumn("Filler080", GetType(String), Nothing, MappingType.Element)
            Me.dcFiller080.MaxLength = 1
            Me.Columns.Add(Me.dcFiller080)
            Me.dcFiller081 = New DataColumn("Filler081", GetType(String), Nothing, MappingType.Element)
            Me.dcFiller081.MaxLength = 1
            Me.Columns.Add(Me.dcFiller081)
            ' CodSia and CodSiaVeic have width 5, as do AbiRif and CabRif that follow. All four
            ' reject a sixth character on assignment.
            Me.dcCodSia = New DataColumn("CodSia", GetType(String), Nothing, MappingType.Element)
            Me.dcCodSia.MaxLength = 5
            Me.Columns.Add(Me.dcCodSia)
            Me.dcCodSiaVeic = New DataColumn("CodSiaVeic", GetType(String), Nothing, MappingType.Element)
            Me.dcCodSiaVeic.MaxLength = 5
            Me.Columns.Add(Me.dcCodSiaVeic)
            Me.dcAbiRif = New DataColumn("AbiRif", GetType(String), Nothing, MappingType.Element)
            Me.dcAbiRif.MaxLength = 5
            Me.Columns.Add(Me.dcAbiRif)
            Me.dcCabRif = New DataColumn("CabRif", GetType(String), Nothing, MappingType.Element)
            Me.dcCabRif.MaxLength = 5
            Me.Columns.Add(Me.dcCabRif)
            ' The Ici9 block begins here and runs to NumSalVerIciN9. It has two one-character
            ' columns, then an Acc half and a Sal half. Each half is a one-character Var column
            ' followed by two pairs of a six-character and a two-character column.
            Me.dcTraSErrorICI9 = New DataColumn("TraSErrorICI9", GetType(String), Nothing, MappingType.Element)
            Me.dcTraSErrorICI9.MaxLength = 1
            Me.Columns.Add(Me.dcTraSErrorICI9)
            Me.dcTraAErrorICI9 = New DataColumn("TraAErrorICI9", GetType(String), Nothing, MappingType.Element)
            Me.dcTraAErrorICI9.MaxLength = 1
            Me.Columns.Add(Me.dcTraAErrorICI9)
            Me.dcVarAccIci9 = New DataColumn("VarAccIci9", GetType(String), Nothing, MappingType.Element)
            Me.dcVarAccIci9.MaxLength = 1
            Me.Columns.Add(Me.dcVarAccIci9)
            Me.dcDatAccRifIci9 = New DataColumn("DatAccRifIci9", GetType(String), Nothing, MappingType.Element)
            Me.dcDatAccRifIci9.MaxLength = 6
            Me.Columns.Add(Me.dcDatAccRifIci9)
            Me.dcNumAccVerIci9 = New DataColumn("NumAccVerIci9", GetType(String), Nothing, MappingType.Element)
            Me.dcNumAccVerIci9.MaxLength = 2
            Me.Columns.Add(Me.dcNumAccVerIci9)
            Me.dcDatAccRifIciN9 = New DataColumn("DatAccRifIciN9", GetType(String), Nothing, MappingType.Element)
            Me.dcDatAccRifIciN9.MaxLength = 6
            Me.Columns.Add(Me.dcDatAccRifIciN9)
            Me.dcNumAccVerIciN9 = New DataColumn("NumAccVerIciN9", GetType(String), Nothing, MappingType.Element)
            Me.dcNumAccVerIciN9.MaxLength = 2
            Me.Columns.Add(Me.dcNumAccVerIciN9)
            ' VarSalIci9 begins the Sal half, which matches the Acc half column for column in type
            ' and width. Each half has five columns, so every Sal column sits exactly five
            ' ordinals after its Acc counterpart; for example, VarSalIci9 is five after
            ' VarAccIci9.
            Me.dcVarSalIci9 = New DataColumn("VarSalIci9", GetType(String), Nothing, MappingType.Element)
            Me.dcVarSalIci9.MaxLength = 1
            Me.Columns.Add(Me.dcVarSalIci9)
            Me.dcDatSalRifIci9 = New DataColumn("DatSalRifIci9", GetType(String), Nothing, MappingType.Element)
            Me.dcDatSalRifIci9.MaxLength = 6
            Me.Columns.Add(Me.dcDatSalRifIci9)
            Me.dcNumSalVerIci9 = New DataColumn("NumSalVerIci9", GetType(String), Nothing, MappingType.Element)
            Me.dcNumSalVerIci9.MaxLength = 2
            Me.Columns.Add(Me.dcNumSalVerIci9)
            Me.dcDatSalRifIciN9 = New DataColumn("DatSalRifIciN9", GetType(String), Nothing, MappingType.Element)
            Me.dcDatSalRifIciN9.MaxLength = 6
            Me.Columns.Add(Me.dcDatSalRifIciN9)
            Me.dcNumSalVerIciN9 = New DataColumn("NumSalVerIciN9", GetType(String), Nothing, MappingType.Element)
            Me.dcNumSalVerIciN9.MaxLength = 2
            Me.Columns.Add(Me.dcNumSalVerIciN9)
            Me.dcOraVarOmn = New DataColumn("OraVarOmn", GetType(String), Nothing, MappingType.Element)
            Me.dcOraVarOmn.MaxLength = 6
            Me.Columns.Add(Me.dcOraVarOmn)
            Me.dcTipoCalcolo = New DataColumn("TipoCalcolo", GetType(Int16), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcTipoCalcolo)
            ' DataRiaCr with VarRiac, and DataRicPer with VarRic, are each a six-character column
            ' followed by a one-character one. Their two-character partners NVerRiaCr and
            ' NVerRicPer are added later, after PerIniUtil, so the related columns are not
            ' adjacent in ordinal order.
            Me.dcDataRiaCr = New DataColumn("DataRiaCr", GetType(String), Nothing, MappingType.Element)
            Me.dcDataRiaCr.MaxLength = 6
            Me.Columns.Add(Me.dcDataRiaCr)
            Me.dcVarRiac = New DataColumn("VarRiac", GetType(String), Nothing, MappingType.Element)
            Me.dcVarRiac.MaxLength = 1
            Me.Columns.Add(Me.dcVarRiac)
            Me.dcDataRicPer = New DataColumn("DataRicPer", GetType(String), Nothing, MappingType.Element)
            Me.dcDataRicPer.MaxLength = 6
            Me.Columns.Add(Me.dcDataRicPer)
            Me.dcVarRic = New DataColumn("VarRic", GetType(String), Nothing, MappingType.Element)
            Me.dcVarRic.MaxLength = 1
            Me.Columns.Add(Me.dcVarRic)
            ' OraVar and Var_Ora are six wide, while OldOraVar and OldVar_Ora near the start are
            ' four wide. Moving a value from a six-wide column into a four-wide one succeeds only
            ' if it has at most four characters; a six-character value raises the length
            ' exception.
            Me.dcOraVar = New DataColumn("OraVar", GetType(String), Nothing, MappingType.Element)
            Me.dcOraVar.MaxLength = 6
            Me.Columns.Add(Me.dcOraVar)
            Me.dcVar_Ora = New DataColumn("Var_Ora", GetType(String), Nothing, MappingType.Element)
            Me.dcVar_Ora.MaxLength = 6
            Me.Columns.Add(Me.dcVar_Ora)
            Me.dcFiller065 = New DataColumn("Filler065", GetType(String), Nothing, MappingType.Element)
            Me.dcFiller065.MaxLength = 8
            Me.Columns.Add(Me.dcFiller065)
            Me.dcFiller066 = New DataColumn("Filler066", GetType(String), Nothing, MappingType.Element)
            Me.dcFiller066.MaxLength = 4
            Me.Columns.Add(Me.dcFiller066)
            Me.dcPerIniUtil = New DataColumn("PerIniUtil", GetType(String), Nothing, MappingType.Element)
            Me.dcPerIniUtil.MaxLength = 6
            Me.Columns.Add(Me.dcPerIniUtil)
            Me.dcNVerRiaCr = New DataColumn("NVerRiaCr", GetType(String), Nothing, MappingType.Element)
            Me.dcNVerRiaCr.MaxLength = 2
            Me.Columns.Add(Me.dcNVerRiaCr)
            Me.dcNVerRicPer = New DataColumn("NVerRicPer", GetType(String), Nothing, MappingType.Element)
            Me.dcNVerRicPer.MaxLength = 2
            Me.Columns.Add(Me.dcNVerRicPer)
            ' Filler006 to Filler021 mix widths of 1, 2, 6, 8 and 4, in the six-then-two and
            ' eight-then-four pairings seen elsewhere. Filler082 with Filler083, then Filler077
            ' with Filler078, add two more eight-then-four pairs right after.
            Me.dcFiller006 = New DataColumn("Filler006", GetType(String), Nothing, MappingType.Element)
            Me.dcFiller006.MaxLength = 1
            Me.Columns.Add(Me.dcFiller006)
            Me.dcFiller007 = New DataColumn("Filler007", GetType(String), Nothing, MappingType.Element)
            Me.dcFiller007.MaxLength = 1
            Me.Columns.Add(Me.dcFiller007)
            Me.dcFiller008 = New DataColumn("Filler008", GetType(String), Nothing, MappingType.Element)
            Me.dcFiller008.MaxLength = 1
            Me.Columns.Add(Me.dcFiller008)
            Me.dcFiller009 = New DataColumn("Filler009", GetType(String), Nothing, MappingType.Element)
            Me.dcFiller009.MaxLength = 6
            Me.Columns.Add(Me.dcFiller009)
            Me.dcFiller010 = New DataColumn("Filler010", GetType(String), Nothing, MappingType.Element)
            Me.dcFiller010.MaxLength = 2
            Me.Columns.Add(Me.dcFiller010)
            Me.dcFiller011 = New DataColumn("Filler011", GetType(String), Nothing, MappingType.Element)
            Me.dcFiller011.MaxLength = 6
            Me.Columns.Add(Me.dcFiller011)
            Me.dcFiller012 = New DataColumn("Filler012", GetType(String), Nothing, MappingType.Element)
            Me.dcFiller012.MaxLength = 2
            Me.Columns.Add(Me.dcFiller012)
            Me.dcFiller013 = New DataColumn("Filler013", GetType(String), Nothing, MappingType.Element)
            Me.dcFiller013.MaxLength = 1
            Me.Columns.Add(Me.dcFiller013)
            Me.dcFiller014 = New DataColumn("Filler014", GetType(String), Nothing, MappingType.Element)
            Me.dcFiller014.MaxLength = 6
            Me.Columns.Add(Me.dcFiller014)
            Me.dcFiller015 = New DataColumn("Filler015", GetType(String), Nothing, MappingType.Element)
            Me.dcFiller015.MaxLength = 2
            Me.Columns.Add(Me.dcFiller015)
            Me.dcFiller016 = New DataColumn("Filler016", GetType(String), Nothing, MappingType.Element)
            Me.dcFiller016.MaxLength = 6
            Me.Columns.Add(Me.dcFiller016)
            Me.dcFiller017 = New DataColumn("Filler017", GetType(String), Nothing, MappingType.Element)
            Me.dcFiller017.MaxLength = 2
            Me.Columns.Add(Me.dcFiller017)
            Me.dcFiller018 = New DataColumn("Filler018", GetType(String), Nothing, MappingType.Element)
            Me.dcFiller018.MaxLength = 8
            Me.Columns.Add(Me.dcFiller018)
            Me.dcFiller019 = New DataColumn("Filler019", GetType(String), Nothing, MappingType.Element)
            Me.dcFiller019.MaxLength = 4
            Me.Columns.Add(Me.dcFiller019)
            Me.dcFiller020 = New DataColumn("Filler020", GetType(String), Nothing, MappingType.Element)
            Me.dcFiller020.MaxLength = 8
            Me.Columns.Add(Me.dcFiller020)
            Me.dcFiller021 = New DataColumn("Filler021", GetType(String), Nothing, MappingType.Element)
            Me.dcFiller021.MaxLength = 4
            Me.Columns.Add(Me.dcFiller021)
            Me.dcFiller082 = New DataColumn("Filler082", GetType(String), Nothing, MappingType.Element)
            Me.dcFiller082.MaxLength = 8
            Me.Columns.Add(Me.dcFiller082)
            Me.dcFiller083 = New DataColumn("Filler083", GetType(String), Nothing, MappingType.Element)
            Me.dcFiller083.MaxLength = 4
            Me.Columns.Add(Me.dcFiller083)
            Me.dcFiller077 = New DataColumn("Filler077", GetType(String), Nothing, MappingType.Element)
            Me.dcFiller077.MaxLength = 8
            Me.Columns.Add(Me.dcFiller077)
            Me.dcFiller078 = New DataColumn("Filler078", GetType(String), Nothing, MappingType.Element)
            Me.dcFiller078.MaxLength = 4
            Me.Columns.Add(Me.dcFiller078)
            ' DataRifRav (6) and NumVerRav (2) have the same six-then-two shape as the other
            ' reference pairs. They sit far from FlagVarRav, the Int16 column that shares the Rav
            ' stem near TipoF24.
            Me.dcDataRifRav = New DataColumn("DataRifRav", GetType(String), Nothing, MappingType.Element)
            Me.dcDataRifRav.MaxLength = 6
            Me.Columns.Add(Me.dcDataRifRav)
            Me.dcNumVerRav = New DataColumn("NumVerRav", GetType(String), Nothing, MappingType.Element)
            Me.dcNumVerRav.MaxLength = 2
            Me.Columns.Add(Me.dcNumVerRav)
            ' Banca is the widest String column at 30 characters, and Agenzia follows at 20.
            ' Assigning a 31-character value to Banca raises an ArgumentException; the table does
            ' not shorten text to fit.
            Me.dcBanca = New DataColumn("Banca", GetType(String), Nothing, MappingType.Element)
            Me.dcBanca.MaxLength = 30
            Me.Columns.Add(Me.dcBanca)
            Me.dcAgenzia = New DataColumn("Agenzia", GetType(String), Nothing, MappingType.Element)
            Me.dcAgenzia.MaxLength = 20
            Me.Columns.Add(Me.dcAgenzia)
            Me.dcProv = New DataColumn("Prov", GetType(String), Nothing, MappingType.Element)
            Me.dcProv.MaxLength = 2
            Me.Columns.Add(Me.dcProv)
            ' UtilCred is Int16 and sits between the two-character Prov and PaeseIBAN columns.
            ' Code that walks this region of ordinals cannot assume every column is a String.
            Me.dcUtilCred = New DataColumn("UtilCred", GetType(Int16), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcUtilCred)
            Me.dcPaeseIBAN = New DataColumn("PaeseIBAN", GetType(String), Nothing, MappingType.Element)
            Me.dcPaeseIBAN.MaxLength = 2
            Me.Columns.Add(Me.dcPaeseIBAN)
            Me.dcCodCont = New DataColumn("CodCont", GetType(String), Nothing, MappingType.Element)
            Me.dcCodCont.MaxLength = 2
            Me.Columns.Add(Me.dcCodCont)
            Me.dcFiller063 = New DataColumn("Filler063", GetType(String), Nothing, MappingType.Element)
            Me.dcFiller063.MaxLength = 4
            Me.Columns.Add(Me.dcFiller063)
            Me.dcFiller064 = New DataColumn("Filler064", GetType(String), Nothing, MappingType.Element)
            Me.dcFiller064.MaxLength = 1
            Me.Columns.Add(Me.dcFiller064)
            Me.dcPerVersDaRicFin = New DataColumn("PerVersDaRicFin", GetType(String), Nothing, MappingType.Element)
            Me.dcPerVersDaRicFin.MaxLength = 6
            Me.Columns.Add(Me.dcPerVersDaRicFin)
            Me.dcFiller002 = New DataColumn("Filler002", GetType(String), Nothing, MappingType.Element)
            Me.dcFiller002.MaxLength = 6
            Me.Columns.Add(Me.dcFiller002)
            Me.dcFiller003 = New DataColumn("Filler003", GetType(String), Nothing, MappingType.Element)
            Me.dcFiller003.MaxLength = 1
            Me.Columns.Add(Me.dcFiller003)
            ' Filler110 to Filler137 repeat the same building blocks several times in the order
            ' written: one-character strings, six-then-two String pairs and runs of Int16 columns.
            ' Filler107, Filler004, Filler005 and the Int16 Filler022 then close this stretch.
            Me.dcFiller110 = New DataColumn("Filler110", GetType(String), Nothing, MappingType.Element)
            Me.dcFiller110.MaxLength = 1
            Me.Columns.Add(Me.dcFiller110)
            Me.dcFiller111 = New DataColumn("Filler111", GetType(String), Nothing, MappingType.Element)
            Me.dcFiller111.MaxLength = 6
            Me.Columns.Add(Me.dcFiller111)
            Me.dcFiller112 = New DataColumn("Filler112", GetType(String), Nothing, MappingType.Element)
            Me.dcFiller112.MaxLength = 2
            Me.Columns.Add(Me.dcFiller112)
            Me.dcFiller113 = New DataColumn("Filler113", GetType(String), Nothing, MappingType.Element)
            Me.dcFiller113.MaxLength = 6
            Me.Columns.Add(Me.dcFiller113)
            Me.dcFiller114 = New DataColumn("Filler114", GetType(String), Nothing, MappingType.Element)
            Me.dcFiller114.MaxLength = 2
            Me.Columns.Add(Me.dcFiller114)
            Me.dcFiller115 = New DataColumn("Filler115", GetType(String), Nothing, MappingType.Element)
            Me.dcFiller115.MaxLength = 1
            Me.Columns.Add(Me.dcFiller115)
            Me.dcFiller116 = New DataColumn("Filler116", GetType(String), Nothing, MappingType.Element)
            Me.dcFiller116.MaxLength = 1
            Me.Columns.Add(Me.dcFiller116)
            Me.dcFiller117 = New DataColumn("Filler117", GetType(String), Nothing, MappingType.Element)
            Me.dcFiller117.MaxLength = 6
            Me.Columns.Add(Me.dcFiller117)
            Me.dcFiller118 = New DataColumn("Filler118", GetType(String), Nothing, MappingType.Element)
            Me.dcFiller118.MaxLength = 2
            Me.Columns.Add(Me.dcFiller118)
            ' Filler119 to Filler121 are three Int16 columns. DBNull is both allowed and the
            ' default, so a row created without touching them holds DBNull rather than zero, and
            ' code that reads them as numbers must handle that case.
            Me.dcFiller119 = New DataColumn("Filler119", GetType(Int16), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcFiller119)
            Me.dcFiller120 = New DataColumn("Filler120", GetType(Int16), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcFiller120)
            Me.dcFiller121 = New DataColumn("Filler121", GetType(Int16), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcFiller121)
            Me.dcFiller122 = New DataColumn("Filler122", GetType(String), Nothing, MappingType.Element)
            Me.dcFiller122.MaxLength = 6
            Me.Columns.Add(Me.dcFiller122)
            Me.dcFiller123 = New DataColumn("Filler123", GetType(String), Nothing, MappingType.Element)
            Me.dcFiller123.MaxLength = 2
            Me.Columns.Add(Me.dcFiller123)
            Me.dcFiller124 = New DataColumn("Filler124", GetType(Int16), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcFiller124)
            Me.dcFiller125 = New DataColumn("Filler125", GetType(Int16), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcFiller125)
            Me.dcFiller126 = New DataColumn("Filler126", GetType(Int16), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcFiller126)
            Me.dcFiller127 = New DataColumn("Filler127", GetType(String), Nothing, MappingType.Element)
            Me.dcFiller127.MaxLength = 1
            Me.Columns.Add(Me.dcFiller127)
            Me.dcFiller128 = New DataColumn("Filler128", GetType(String), Nothing, MappingType.Element)
            Me.dcFiller128.MaxLength = 1
            Me.Columns.Add(Me.dcFiller128)
            Me.dcFiller129 = New DataColumn("Filler129", GetType(String), Nothing, MappingType.Element)
            Me.dcFiller129.MaxLength = 6
            Me.Columns.Add(Me.dcFiller129)
            Me.dcFiller130 = New DataColumn("Filler130", GetType(String), Nothing, MappingType.Element)
            Me.dcFiller130.MaxLength = 2
            Me.Columns.Add(Me.dcFiller130)
            Me.dcFiller131 = New DataColumn("Filler131", GetType(Int16), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcFiller131)
            Me.dcFiller132 = New DataColumn("Filler132", GetType(Int16), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcFiller132)
            Me.dcFiller133 = New DataColumn("Filler133", GetType(String), Nothing, MappingType.Element)
            Me.dcFiller133.MaxLength = 6
            Me.Columns.Add(Me.dcFiller133)
            Me.dcFiller134 = New DataColumn("Filler134", GetType(String), Nothing, MappingType.Element)
            Me.dcFiller134.MaxLength = 2
            Me.Columns.Add(Me.dcFiller134)
            Me.dcFiller135 = New DataColumn("Filler135", GetType(Int16), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcFiller135)
            Me.dcFiller136 = New DataColumn("Filler136", GetType(Int16), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcFiller136)
            Me.dcFiller137 = New DataColumn("Filler137", GetType(String), Nothing, MappingType.Element)
            Me.dcFiller137.MaxLength = 1
            Me.Columns.Add(Me.dcFiller137)
            Me.dcFiller107 = New DataColumn("Filler107", GetType(String), Nothing, MappingType.Element)
            Me.dcFiller107.MaxLength = 6
            Me.Columns.Add(Me.dcFiller107)
            Me.dcFiller004 = New DataColumn("Filler004", GetType(String), Nothing, MappingType.Element)
            Me.dcFiller004.MaxLength = 6
            Me.Columns.Add(Me.dcFiller004)
            Me.dcFiller005 = New DataColumn("Filler005", GetType(String), Nothing, MappingType.Element)
            Me.dcFiller005.MaxLength = 1
            Me.Columns.Add(Me.dcFiller005)
            Me.dcFiller022 = New DataColumn("Filler022", GetType(Int16), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcFiller022)
            Me.dcDatVarPar = New DataColumn("DatVarPar", GetType(String), Nothing, MappingType.Element)
            Me.dcDatVarPar.MaxLength = 8
            Me.Columns.Add(Me.dcDatVarPar)
            Me.dcOraVarPar = New DataColumn("OraVarPar", GetType(String), Nothing, MappingType.Element)
            Me.dcOraVarPar.MaxLength = 6
            Me.Columns.Add(Me.dcOraVarPar)
            Me.dcMatCIPAG = New DataColumn("MatCIPAG", GetType(String), Nothing, MappingType.Element)
            Me.dcMatCIPAG.MaxLength = 7
            Me.Columns.Add(Me.dcMatCIPAG)
            Me.dcCodComp = New DataColumn("CodComp", GetType(String), Nothing, MappingType.Element)
            Me.dcCodComp.MaxLength = 10
            Me.Columns.Add(Me.dcCodComp)
            Me.dcProCCIAA = New DataColumn("ProCCIAA", GetType(String), Nothing, MappingType.Element)
            Me.dcProCCIAA.MaxLength = 2
            Me.Columns.Add(Me.dcProCCIAA)
            ' TipoConsZERO and TipoCons1000 are Int16, like TipoCons. They are separate stored
            ' values with no expression tying them to TipoCons, so each must be set on its own.
            Me.dcTipoConsZERO = New DataColumn("TipoConsZERO", GetType(Int16), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcTipoConsZERO)
            Me.dcTipoCons1000 = New DataColumn("TipoCons1000", GetType(Int16), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcTipoCons1000)
            Me.dcDatFinVal = New DataColumn("DatFinVal", GetType(String), Nothing, MappingType.Element)
            Me.dcDatFinVal.MaxLength = 8
            Me.Columns.Add(Me.dcDatFinVal)
            Me.dcMailInviataVers = New DataColumn("MailInviataVers", GetType(String), Nothing, MappingType.Element)
            Me.dcMailInviataVers.MaxLength = 1
            Me.Columns.Add(Me.dcMailInviataVers)
            Me.dcMailInviataVersNew = New DataColumn("MailInviataVersNew", GetType(String), Nothing, MappingType.Element)
            Me.dcMailInviataVersNew.MaxLength = 1
            Me.Columns.Add(Me.dcMailInviataVersNew)
            Me.dcF24Sempl = New DataColumn("F24Sempl", GetType(Int16), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcF24Sempl)
            Me.dcCodiceFornitoreZERO = New DataColumn("CodiceFornitoreZERO", GetType(String), Nothing, MappingType.Element)
            Me.dcCodiceFornitoreZERO.MaxLength = 3
            Me.Columns.Add(Me.dcCodiceFornitoreZERO)
            ' Predefinito is a one-character String with no uniqueness rule, so any number of rows
            ' may hold the same value in it. The table does not enforce a single row per value.
            Me.dcPredefinito = New DataColumn("Predefinito", GetType(String), Nothing, MappingType.Element)
            Me.dcPredefinito.MaxLength = 1
            Me.Columns.Add(Me.dcPredefinito)
            Me.dcUnicoAddebito = New DataColumn("UnicoAddebito", GetType(Int16), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcUnicoAddebito)
            ' CodiceIBAN accepts up to 27 characters. Only length is checked, so spaces count
            ' toward the 27, and a value with separators can exceed the limit where the same
            ' characters without them would fit.
            Me.dcCodiceIBAN = New DataColumn("CodiceIBAN", GetType(String), Nothing, MappingType.Element)
            Me.dcCodiceIBAN.MaxLength = 27
            Me.Columns.Add(Me.dcCodiceIBAN)
            ' BarCod2, BarCod4, BarCod5, BarCod6, BarCod6_2, BarCod7, BarCod8 and BarCod9 are
            ' eight consecutive one-character String columns. Each accepts DBNull, an empty string
            ' or one character.
            Me.dcBarCod2 = New DataColumn("BarCod2", GetType(String), Nothing, MappingType.Element)
            Me.dcBarCod2.MaxLength = 1
            Me.Columns.Add(Me.dcBarCod2)
            Me.dcBarCod4 = New DataColumn("BarCod4", GetType(String), Nothing, MappingType.Element)
            Me.dcBarCod4.MaxLength = 1
            Me.Columns.Add(Me.dcBarCod4)
            Me.dcBarCod5 = New DataColumn("BarCod5", GetType(String), Nothing, MappingType.Element)
            Me.dcBarCod5.MaxLength = 1
            Me.Columns.Add(Me.dcBarCod5)
            Me.dcBarCod6 = New DataColumn("BarCod6", GetType(String), Nothing, MappingType.Element)
            Me.dcBarCod6.MaxLength = 1
            Me.Columns.Add(Me.dcBarCod6)
            Me.dcBarCod6_2 = New DataColumn("BarCod6_2", GetType(String), Nothing, MappingType.Element)
            Me.dcBarCod6_2.MaxLength = 1
            Me.Columns.Add(Me.dcBarCod6_2)
            Me.dcBarCod7 = New DataColumn("BarCod7", GetType(String), Nothing, MappingType.Element)
            Me.dcBarCod7.MaxLength = 1
            Me.Columns.Add(Me.dcBarCod7)
            Me.dcBarCod8 = New DataColumn("BarCod8", GetType(String), Nothing, MappingType.Element)
            Me.dcBarCod8.MaxLength = 1
            Me.Columns.Add(Me.dcBarCod8)
            Me.dcBarCod9 = New DataColumn("BarCod9", GetType(String), Nothing, MappingType.Element)
            Me.dcBarCod9.MaxLength = 1
            Me.Columns.Add(Me.dcBarCod9)
            ' Sys_NumArc, width 3, has no "PK" extended property, yet it is the third column of
            ' the primary-key constraint at the end. It therefore becomes non-nullable and part of
            ' the uniqueness check, like the marked columns.
            Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(String), Nothing, MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            Me.Columns.Add(Me.dcSys_NumArc)
            ' Sys_Storico, one character wide, is the fourth and last key column. Rows that are
            ' equal in the other three key columns can coexist only if they differ here.
            Me.dcSys_Storico = New DataColumn("Sys_Storico", GetType(String), Nothing, MappingType.Element)
            Me.dcSys_Storico.MaxLength = 1
            Me.dcSys_Storico.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcSys_Storico)
            ' Sys_Identity is Int32 and generated per new row of this table. It is not in the
            ' unique constraint, so distinct identity values do not keep two rows with the same
            ' key columns from conflicting.
            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(Int32), Nothing, MappingType.Element)
            ' AllowDBNull set to False means a row cannot be added with DBNull in this column.
            ' Because AutoIncrement fills it, new rows normally arrive with a value already
            ' present.
            Me.dcSys_Identity.AllowDBNull = False
            ' With AutoIncrement on, seed 1 and step 1, the first three rows created from this
            ' table receive 1, 2 and 3. Seed and step are set before the column joins the table.
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            Me.Columns.Add(Me.dcSys_Identity)
            ' Sys_NumDic is Int32 with AllowDBNull False but no AutoIncrement or DefaultValue, so
            ' its default stays DBNull. Each row must have Sys_NumDic assigned before Rows.Add;
            ' otherwise the add raises NoNullAllowedException.
            Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(Int32), Nothing, MappingType.Element)
            Me.dcSys_NumDic.AllowDBNull = False
            Me.Columns.Add(Me.dcSys_NumDic)
            ' AER_DatScaricamento is an eight-character String. Like the other date-named columns
            ' it is length-checked only, with no parsing of its content.
            Me.dcAER_DatScaricamento = New DataColumn("AER_DatScaricamento", GetType(String), Nothing, MappingType.Element)
            Me.dcAER_DatScaricamento.MaxLength = 8
            Me.Columns.Add(Me.dcAER_DatScaricamento)
            ' AER_TotRuoli is the only Decimal column, so it holds amounts such as 1234.56
            ' exactly, without binary rounding. It has no MaxLength, and its precision and range
            ' are those of the .NET Decimal type.
            Me.dcAER_TotRuoli = New DataColumn("AER_TotRuoli", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcAER_TotRuoli)
            ' ProRit770 is the last column added, so its ordinal is Columns.Count minus one. A
            ' column appended after it leaves every existing ordinal unchanged, unlike one
            ' inserted earlier in this method.
            Me.dcProRit770 = New DataColumn("ProRit770", GetType(Int16), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcProRit770)
            ' This statement must follow every Add, because a constraint can only name columns
            ' that already belong to this table. Passing True makes it the table's PrimaryKey,
            ' which sets AllowDBNull to False on all four columns and makes Rows.Find take values
            ' in this order. Example: adding two rows with "0001", "001", "001", "0" raises
            ' ConstraintException on the second, while changing its Sys_Storico to "1" lets it in.
            ' The name UqcF24_088 must also be unique among this table's constraints.
            Me.Constraints.Add(New UniqueConstraint("UqcF24_088", New DataColumn() {Me.dcChiavePadre, Me.dcChiaveCustom, Me.dcSys_NumArc, Me.dcSys_Storico}, True))
        End Sub
        
    End Class
    
End Class
