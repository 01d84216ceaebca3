Partial Public Class ds740_217
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_217DataTable
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' Builds the whole schema in a fixed order. Each Columns.Add gives the column the next
        ''' ordinal, so inserting, moving or removing a line shifts the index of every later column.
        ''' That breaks any code that reads rows by position, such as ItemArray. Every dc field is
        ''' assigned only here.
        ''' </summary>
        Private Sub InitClass()
            ' MappingType.Element writes each column as its own child element when the DataSet is
            ' serialized to XML, so these column names are also the element names. MaxLength is
            ' checked on assignment: a FLAG value longer than one character raises an
            ' ArgumentException instead of being truncated.
            dcFLAG = New Global.System.Data.DataColumn("FLAG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' MaxLength is set before the column joins the table, so no stored value has to be
            ' checked against it yet. The limit counts the characters of the string: "Y" and an
            ' empty string are accepted, while "YN" is refused. DBNull.Value is not a string, so
            ' the limit never stops a row from leaving FLAG unset.
            dcFLAG.MaxLength = 1
            ' This is the first column the method adds, so on a table that starts with no columns
            ' it gets ordinal 0. A DataColumnCollection refuses a second column with a name it
            ' already holds. Running InitClass a second time on the same table therefore fails
            ' here with a DuplicateNameException, before any later column is touched. A DataColumn
            ' object can also belong to only one table, so dcFLAG cannot be added to another table
            ' while it is still attached to this one.
            MyBase.Columns.Add(dcFLAG)
            ' DatVar accepts at most 6 characters and OraVar at most 4. Longer strings are
            ' rejected with an ArgumentException, so values must already fit before they are
            ' assigned.
            dcDatVar = New Global.System.Data.DataColumn("DatVar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' A six-character value such as "123456" is stored as it is. "1234567" has seven
            ' characters, so the assignment throws, and the row keeps whatever DatVar held before.
            dcDatVar.MaxLength = 6
            ' DatVar lands directly after FLAG, so on a table that starts with no columns its
            ' ordinal is 1.
            MyBase.Columns.Add(dcDatVar)
            ' OraVar is built the same way as DatVar. The two are independent string columns, and
            ' nothing in the schema requires that they be set together or checks one against the
            ' other.
            dcOraVar = New Global.System.Data.DataColumn("OraVar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' A four-character value such as "1230" fits. A five-character one such as "12:30"
            ' does not, so a separator would have to be left out for the value to be stored.
            dcOraVar.MaxLength = 4
            ' OraVar follows DatVar, which makes it ordinal 2 when counting from an empty table.
            MyBase.Columns.Add(dcOraVar)
            ' Same one-character limit as FLAG.
            dcFlagEdit = New Global.System.Data.DataColumn("FlagEdit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' FLAG and FlagEdit carry the same one-character limit. A value copied from either
            ' column into the other therefore always passes the length check.
            dcFlagEdit.MaxLength = 1
            ' FlagEdit closes the four leading text columns, at ordinal 3 from an empty start.
            ' ChiavePadre, added next, is the fifth column.
            MyBase.Columns.Add(dcFlagEdit)
            ' ChiavePadre is limited to 3 characters. Because of the primary key set at the end,
            ' it is also the key that Rows.Find searches on.
            dcChiavePadre = New Global.System.Data.DataColumn("ChiavePadre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' Three characters cap the key: "A1" and "ABC" can both be stored, but "ABCD" is
            ' rejected at assignment, before any uniqueness check runs. Duplicate keys are
            ' compared according to the table's CaseSensitive setting. When that setting is False,
            ' "abc" and "ABC" count as the same key.
            dcChiavePadre.MaxLength = 3
            ' The "PK" entry is only metadata for code that reads ExtendedProperties and enforces
            ' nothing by itself. Uniqueness comes from the Uqc740_217 constraint added at the end
            ' of InitClass, so the two can drift apart if one is changed without the other.
            dcChiavePadre.ExtendedProperties.Add("PK", true)
            ' The ExtendedProperties entry belongs to this DataColumn object. It is therefore
            ' already present when the column joins the table, and still present later when the
            ' same object becomes the primary key column. From an empty start ChiavePadre sits at
            ' ordinal 4, between the four flag and time strings and the Decimal block.
            MyBase.Columns.Add(dcChiavePadre)
            ' All rates, limits and amounts from here on are Decimal, so percentages and currency
            ' amounts keep exact base-10 values with no binary rounding. None of them sets
            ' AllowDBNull or DefaultValue. A new row therefore holds DBNull.Value in each of them
            ' until it is assigned, and a read must check for DBNull before converting.
            dcDetraz = New Global.System.Data.DataColumn("Detraz", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            ' Detraz opens the long run of Decimal columns, at ordinal 5 from an empty start. A
            ' value of another type is converted on assignment. A value that cannot become a
            ' Decimal, such as a non-numeric string, raises an ArgumentException and leaves the
            ' cell unchanged. Converting a cell that is still DBNull with CDec fails with an
            ' InvalidCastException.
            MyBase.Columns.Add(dcDetraz)
            dcAliEroLib = New Global.System.Data.DataColumn("AliEroLib", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            ' Decimal covers magnitudes up to about 7.9 × 10^28 with 28 to 29 significant digits.
            ' A rate such as 0.19 or an amount such as 1234567.89 is therefore kept digit for
            ' digit. Arithmetic on these values that goes past that range raises an
            ' OverflowException rather than wrapping around.
            MyBase.Columns.Add(dcAliEroLib)
            dcAliEroSpe = New Global.System.Data.DataColumn("AliEroSpe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(dcAliEroSpe)
            dcAliEroMus = New Global.System.Data.DataColumn("AliEroMus", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(dcAliEroMus)
            dcAliEroCos = New Global.System.Data.DataColumn("AliEroCos", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(dcAliEroCos)
            dcE_LimDetMed = New Global.System.Data.DataColumn("E_LimDetMed", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_LimDetMed)
            dcE_ImpDetSanNon = New Global.System.Data.DataColumn("E_ImpDetSanNon", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_ImpDetSanNon)
            dcE_ImpMaxVei = New Global.System.Data.DataColumn("E_ImpMaxVei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_ImpMaxVei)
            dcE_LimSpeVet = New Global.System.Data.DataColumn("E_LimSpeVet", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_LimSpeVet)
            dcE_ImpSpeVet = New Global.System.Data.DataColumn("E_ImpSpeVet", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_ImpSpeVet)
            dcE_ImpMaxPas = New Global.System.Data.DataColumn("E_ImpMaxPas", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_ImpMaxPas)
            dcE_ImpMaxAlt = New Global.System.Data.DataColumn("E_ImpMaxAlt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_ImpMaxAlt)
            dcE_ImpIntPas = New Global.System.Data.DataColumn("E_ImpIntPas", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_ImpIntPas)
            dcE_ImpMaxCos = New Global.System.Data.DataColumn("E_ImpMaxCos", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_ImpMaxCos)
            dcE_LimErogLib = New Global.System.Data.DataColumn("E_LimErogLib", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_LimErogLib)
            dcE_ImpErogLib = New Global.System.Data.DataColumn("E_ImpErogLib", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_ImpErogLib)
            dcE_ImpMaxOnlus = New Global.System.Data.DataColumn("E_ImpMaxOnlus", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_ImpMaxOnlus)
            dcE_ImpAssSpo = New Global.System.Data.DataColumn("E_ImpAssSpo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_ImpAssSpo)
            dcE_ImpMaxSocc = New Global.System.Data.DataColumn("E_ImpMaxSocc", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_ImpMaxSocc)
            dcE_ImpMaxFun = New Global.System.Data.DataColumn("E_ImpMaxFun", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_ImpMaxFun)
            dcE_LimRat = New Global.System.Data.DataColumn("E_LimRat", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_LimRat)
            dcAliPaeSvi = New Global.System.Data.DataColumn("AliPaeSvi", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(dcAliPaeSvi)
            dcE_MaxServDom = New Global.System.Data.DataColumn("E_MaxServDom", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_MaxServDom)
            dcE_MaxSSN = New Global.System.Data.DataColumn("E_MaxSSN", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_MaxSSN)
            dcE_MaxPrevCom = New Global.System.Data.DataColumn("E_MaxPrevCom", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_MaxPrevCom)
            dcAliqDetr2000 = New Global.System.Data.DataColumn("AliqDetr2000", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(dcAliqDetr2000)
            dcAliqDetr2013 = New Global.System.Data.DataColumn("AliqDetr2013", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(dcAliqDetr2013)
            dcE_ImpDetr_2 = New Global.System.Data.DataColumn("E_ImpDetr_2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_ImpDetr_2)
            dcE_ImpDetEdi = New Global.System.Data.DataColumn("E_ImpDetEdi", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_ImpDetEdi)
            dcAliqDetrColRic = New Global.System.Data.DataColumn("AliqDetrColRic", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(dcAliqDetrColRic)
            dcAliqDetrColRicBonus = New Global.System.Data.DataColumn("AliqDetrColRicBonus", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(dcAliqDetrColRicBonus)
            dcE_ImpColRic = New Global.System.Data.DataColumn("E_ImpColRic", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_ImpColRic)
            dcAliqDetrArredo = New Global.System.Data.DataColumn("AliqDetrArredo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(dcAliqDetrArredo)
            dcE_ImpArredo = New Global.System.Data.DataColumn("E_ImpArredo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            ' Counting from Detraz, E_ImpArredo is the 34th Decimal column. From an empty start,
            ' Detraz is ordinal 5 and E_ImpArredo is ordinal 38.
            MyBase.Columns.Add(dcE_ImpArredo)
            ' The Loc1, Loc2, Dip1, Dip2, Inqui1 and Inqui2 groups each add three columns in the
            ' same ImpoIni, ImpoFin, Detraz order. Within each group the ordinals are therefore
            ' consecutive.
            dcLoc1_E_ImpoIni = New Global.System.Data.DataColumn("Loc1_E_ImpoIni", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            ' Loc1_E_ImpoIni directly follows E_ImpArredo. From an empty start, the Loc1 triple
            ' therefore holds ordinals 39, 40 and 41, Loc2 holds 42 to 44, Dip1 holds 45 to 47 and
            ' Dip2 holds 48 to 50. Any code that stepped through a group by adding 0, 1 and 2 to
            ' the ImpoIni ordinal would depend on this exact layout.
            MyBase.Columns.Add(dcLoc1_E_ImpoIni)
            dcLoc1_E_ImpoFin = New Global.System.Data.DataColumn("Loc1_E_ImpoFin", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(dcLoc1_E_ImpoFin)
            dcLoc1_E_Detraz = New Global.System.Data.DataColumn("Loc1_E_Detraz", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(dcLoc1_E_Detraz)
            dcLoc2_E_ImpoIni = New Global.System.Data.DataColumn("Loc2_E_ImpoIni", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(dcLoc2_E_ImpoIni)
            dcLoc2_E_ImpoFin = New Global.System.Data.DataColumn("Loc2_E_ImpoFin", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(dcLoc2_E_ImpoFin)
            dcLoc2_E_Detraz = New Global.System.Data.DataColumn("Loc2_E_Detraz", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(dcLoc2_E_Detraz)
            dcDip1_E_ImpoIni = New Global.System.Data.DataColumn("Dip1_E_ImpoIni", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(dcDip1_E_ImpoIni)
            dcDip1_E_ImpoFin = New Global.System.Data.DataColumn("Dip1_E_ImpoFin", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(dcDip1_E_ImpoFin)
            dcDip1_E_Detraz = New Global.System.Data.DataColumn("Dip1_E_Detraz", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(dcDip1_E_Detraz)
            dcDip2_E_ImpoIni = New Global.System.Data.DataColumn("Dip2_E_ImpoIni", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(dcDip2_E_ImpoIni)
            dcDip2_E_ImpoFin = New Global.System.Data.DataColumn("Dip2_E_ImpoFin", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(dcDip2_E_ImpoFin)
            dcDip2_E_Detraz = New Global.System.Data.DataColumn("Dip2_E_Detraz", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            ' Dip2_E_Detraz ends the four back-to-back triples. AliErogLib, added next, belongs to
            ' none of them.
            MyBase.Columns.Add(dcDip2_E_Detraz)
            dcAliErogLib = New Global.System.Data.DataColumn("AliErogLib", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            ' AliErogLib starts a run of nineteen single columns that ends with One55ClimacNew.
            ' From an empty start these take ordinals 51 to 69.
            MyBase.Columns.Add(dcAliErogLib)
            dcE_MaxErogLib = New Global.System.Data.DataColumn("E_MaxErogLib", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_MaxErogLib)
            dcE_SpeAsiliNido = New Global.System.Data.DataColumn("E_SpeAsiliNido", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_SpeAsiliNido)
            dcE_EroLibReligio = New Global.System.Data.DataColumn("E_EroLibReligio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_EroLibReligio)
            dcE_LimAssPers = New Global.System.Data.DataColumn("E_LimAssPers", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_LimAssPers)
            dcE_ImpMaxAssPers = New Global.System.Data.DataColumn("E_ImpMaxAssPers", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_ImpMaxAssPers)
            dcE_ImpMaxAttiSpo = New Global.System.Data.DataColumn("E_ImpMaxAttiSpo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_ImpMaxAttiSpo)
            dcE_ImpMaxIntImmo = New Global.System.Data.DataColumn("E_ImpMaxIntImmo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_ImpMaxIntImmo)
            dcE_ImpMaxStuUni = New Global.System.Data.DataColumn("E_ImpMaxStuUni", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_ImpMaxStuUni)
            dcOne55Detra = New Global.System.Data.DataColumn("One55Detra", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            ' Only the ten columns from One55Detra to One55ClimacNew are contiguous.
            ' One55IncSup25, One55MiglPrestEne and the One55Sisma1 to One55MaggSisma run are added
            ' much later, so the One55 columns cannot be addressed as one ordinal range.
            MyBase.Columns.Add(dcOne55Detra)
            dcOne55Riqua = New Global.System.Data.DataColumn("One55Riqua", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(dcOne55Riqua)
            dcOne55Invo = New Global.System.Data.DataColumn("One55Invo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(dcOne55Invo)
            dcOne55Solari = New Global.System.Data.DataColumn("One55Solari", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(dcOne55Solari)
            dcOne55Clima = New Global.System.Data.DataColumn("One55Clima", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(dcOne55Clima)
            dcOne55DetracNew = New Global.System.Data.DataColumn("One55DetracNew", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(dcOne55DetracNew)
            dcOne55RiquacNew = New Global.System.Data.DataColumn("One55RiquacNew", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(dcOne55RiquacNew)
            dcOne55InvocNew = New Global.System.Data.DataColumn("One55InvocNew", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(dcOne55InvocNew)
            dcOne55SolaricNew = New Global.System.Data.DataColumn("One55SolaricNew", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(dcOne55SolaricNew)
            dcOne55ClimacNew = New Global.System.Data.DataColumn("One55ClimacNew", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(dcOne55ClimacNew)
            dcInqui1_E_ImpoIni = New Global.System.Data.DataColumn("Inqui1_E_ImpoIni", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            ' The Inqui1 and Inqui2 triples follow the same ImpoIni, ImpoFin, Detraz layout as Loc
            ' and Dip. They come after the One55 block, at ordinals 70 to 75 from an empty start,
            ' so they are not contiguous with the Loc1 to Dip2 groups at 39 to 50.
            MyBase.Columns.Add(dcInqui1_E_ImpoIni)
            dcInqui1_E_ImpoFin = New Global.System.Data.DataColumn("Inqui1_E_ImpoFin", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(dcInqui1_E_ImpoFin)
            dcInqui1_E_Detraz = New Global.System.Data.DataColumn("Inqui1_E_Detraz", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(dcInqui1_E_Detraz)
            dcInqui2_E_ImpoIni = New Global.System.Data.DataColumn("Inqui2_E_ImpoIni", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(dcInqui2_E_ImpoIni)
            dcInqui2_E_ImpoFin = New Global.System.Data.DataColumn("Inqui2_E_ImpoFin", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(dcInqui2_E_ImpoFin)
            dcInqui2_E_Detraz = New Global.System.Data.DataColumn("Inqui2_E_Detraz", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(dcInqui2_E_Detraz)
            dcFiller01 = New Global.System.Data.DataColumn("Filler01", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            ' Filler01, Filler02 and Filler03 are ordinary Decimal columns, at ordinals 76 to 78
            ' from an empty start. Like the rest, they start out as DBNull, and each one counts in
            ' the position of every column added after it.
            MyBase.Columns.Add(dcFiller01)
            dcFiller02 = New Global.System.Data.DataColumn("Filler02", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(dcFiller02)
            dcFiller03 = New Global.System.Data.DataColumn("Filler03", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(dcFiller03)
            dcE_LimSanPrec = New Global.System.Data.DataColumn("E_LimSanPrec", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            ' E_LimSanPrec begins the last run of single Decimal columns. There are 67 of them,
            ' from ordinal 79 to ordinal 145 when counting from an empty start.
            MyBase.Columns.Add(dcE_LimSanPrec)
            dcE_MaxEroReligio = New Global.System.Data.DataColumn("E_MaxEroReligio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_MaxEroReligio)
            dcE_ImtPassImm = New Global.System.Data.DataColumn("E_ImtPassImm", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_ImtPassImm)
            dcAliRegVin_2 = New Global.System.Data.DataColumn("AliRegVin_2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(dcAliRegVin_2)
            dcE_ImpMaxVinc_2 = New Global.System.Data.DataColumn("E_ImpMaxVinc_2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_ImpMaxVinc_2)
            dcE_MaxLavPrimaOcc_1 = New Global.System.Data.DataColumn("E_MaxLavPrimaOcc_1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_MaxLavPrimaOcc_1)
            dcE_ImpMaxCalPubbl = New Global.System.Data.DataColumn("E_ImpMaxCalPubbl", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_ImpMaxCalPubbl)
            dcAli6162 = New Global.System.Data.DataColumn("Ali6162", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(dcAli6162)
            dcAliqSisma = New Global.System.Data.DataColumn("AliqSisma", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(dcAliqSisma)
            dcE_ImpSisma = New Global.System.Data.DataColumn("E_ImpSisma", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_ImpSisma)
            dcE_ImpStartupInn = New Global.System.Data.DataColumn("E_ImpStartupInn", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_ImpStartupInn)
            dcE_ImpMantCani = New Global.System.Data.DataColumn("E_ImpMantCani", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_ImpMantCani)
            dcE_DonaOspe = New Global.System.Data.DataColumn("E_DonaOspe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_DonaOspe)
            dcE_ImpAssVita = New Global.System.Data.DataColumn("E_ImpAssVita", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_ImpAssVita)
            dcE_ImpAssRischio = New Global.System.Data.DataColumn("E_ImpAssRischio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            ' E_ImpAssRischio and E_ImpAssRischio39, added further down, are two separate columns.
            ' A value written to one is never reflected in the other.
            MyBase.Columns.Add(dcE_ImpAssRischio)
            dcAliFondoPen = New Global.System.Data.DataColumn("AliFondoPen", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(dcAliFondoPen)
            dcE_MaxFondoPen = New Global.System.Data.DataColumn("E_MaxFondoPen", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_MaxFondoPen)
            dcE_AliTerGiovani = New Global.System.Data.DataColumn("E_AliTerGiovani", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_AliTerGiovani)
            dcE_ImpTerGiovani = New Global.System.Data.DataColumn("E_ImpTerGiovani", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_ImpTerGiovani)
            dcE_LimiteEttaro = New Global.System.Data.DataColumn("E_LimiteEttaro", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_LimiteEttaro)
            dcE_LimiteAnnuo = New Global.System.Data.DataColumn("E_LimiteAnnuo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_LimiteAnnuo)
            dcE_SpeIstruzione = New Global.System.Data.DataColumn("E_SpeIstruzione", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_SpeIstruzione)
            dcE_PerStartupInn = New Global.System.Data.DataColumn("E_PerStartupInn", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_PerStartupInn)
            dcScheSolari = New Global.System.Data.DataColumn("ScheSolari", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(dcScheSolari)
            dcClimaInvBio = New Global.System.Data.DataColumn("ClimaInvBio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(dcClimaInvBio)
            dcE_LimCanone35 = New Global.System.Data.DataColumn("E_LimCanone35", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_LimCanone35)
            dcE_LimCanone = New Global.System.Data.DataColumn("E_LimCanone", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            ' E_LimCanone35 and E_LimCanone are added as an adjacent pair, as are E_LimRiscatto35
            ' and E_LimRiscatto below. Each pair takes two consecutive ordinals, 104 and 105 and
            ' then 106 and 107 from an empty start.
            MyBase.Columns.Add(dcE_LimCanone)
            dcE_LimRiscatto35 = New Global.System.Data.DataColumn("E_LimRiscatto35", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_LimRiscatto35)
            dcE_LimRiscatto = New Global.System.Data.DataColumn("E_LimRiscatto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_LimRiscatto)
            dcE_ImpAssRischio39 = New Global.System.Data.DataColumn("E_ImpAssRischio39", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_ImpAssRischio39)
            dcAliTrust = New Global.System.Data.DataColumn("AliTrust", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(dcAliTrust)
            dcE_MaxEroTrust = New Global.System.Data.DataColumn("E_MaxEroTrust", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_MaxEroTrust)
            dcE_MaxAssSan = New Global.System.Data.DataColumn("E_MaxAssSan", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_MaxAssSan)
            dcAliqDetrArredoGiov = New Global.System.Data.DataColumn("AliqDetrArredoGiov", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(dcAliqDetrArredoGiov)
            dcE_ImpArredoGiov = New Global.System.Data.DataColumn("E_ImpArredoGiov", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_ImpArredoGiov)
            dcAliqDetrIvaEnergia = New Global.System.Data.DataColumn("AliqDetrIvaEnergia", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(dcAliqDetrIvaEnergia)
            dcOne55IncSup25 = New Global.System.Data.DataColumn("One55IncSup25", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(dcOne55IncSup25)
            dcOne55MiglPrestEne = New Global.System.Data.DataColumn("One55MiglPrestEne", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(dcOne55MiglPrestEne)
            dcAliqDetrCod6 = New Global.System.Data.DataColumn("AliqDetrCod6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(dcAliqDetrCod6)
            dcAliqDetrCod8_10 = New Global.System.Data.DataColumn("AliqDetrCod8_10", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(dcAliqDetrCod8_10)
            dcAliqDetrCod7 = New Global.System.Data.DataColumn("AliqDetrCod7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(dcAliqDetrCod7)
            dcAliqDetrCod9_11 = New Global.System.Data.DataColumn("AliqDetrCod9_11", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(dcAliqDetrCod9_11)
            dcAliqDetrCod15 = New Global.System.Data.DataColumn("AliqDetrCod15", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(dcAliqDetrCod15)
            dcAliqDetrCod1611718 = New Global.System.Data.DataColumn("AliqDetrCod1611718", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(dcAliqDetrCod1611718)
            dcP_SpeseAbbPub = New Global.System.Data.DataColumn("P_SpeseAbbPub", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(dcP_SpeseAbbPub)
            dcP_ErogOnulsAli = New Global.System.Data.DataColumn("P_ErogOnulsAli", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(dcP_ErogOnulsAli)
            dcP_ErogOnuls = New Global.System.Data.DataColumn("P_ErogOnuls", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(dcP_ErogOnuls)
            dcP_ErogLibCOVID = New Global.System.Data.DataColumn("P_ErogLibCOVID", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(dcP_ErogLibCOVID)
            dcP_ErogVolonAli = New Global.System.Data.DataColumn("P_ErogVolonAli", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(dcP_ErogVolonAli)
            dcP_ErogVolon = New Global.System.Data.DataColumn("P_ErogVolon", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(dcP_ErogVolon)
            dcAliErogONLUS = New Global.System.Data.DataColumn("AliErogONLUS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(dcAliErogONLUS)
            dcP_DetBonusVerde = New Global.System.Data.DataColumn("P_DetBonusVerde", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(dcP_DetBonusVerde)
            dcP_ImpSpeVerde = New Global.System.Data.DataColumn("P_ImpSpeVerde", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(dcP_ImpSpeVerde)
            dcP_MaxSisma110 = New Global.System.Data.DataColumn("P_MaxSisma110", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(dcP_MaxSisma110)
            dcOne55Sisma1 = New Global.System.Data.DataColumn("One55Sisma1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(dcOne55Sisma1)
            dcOne55Sisma2 = New Global.System.Data.DataColumn("One55Sisma2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(dcOne55Sisma2)
            dcOne55Interventi = New Global.System.Data.DataColumn("One55Interventi", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(dcOne55Interventi)
            dcOne55Facciate = New Global.System.Data.DataColumn("One55Facciate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(dcOne55Facciate)
            dcOne55MaggSisma = New Global.System.Data.DataColumn("One55MaggSisma", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(dcOne55MaggSisma)
            dcScheSolariNew = New Global.System.Data.DataColumn("ScheSolariNew", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            ' ScheSolariNew and ClimaInvBioNew are columns distinct from ScheSolari and
            ' ClimaInvBio, which were added earlier at ordinals 102 and 103 from an empty start.
            ' Setting one pair leaves the other pair untouched.
            MyBase.Columns.Add(dcScheSolariNew)
            dcClimaInvBioNew = New Global.System.Data.DataColumn("ClimaInvBioNew", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(dcClimaInvBioNew)
            dcSpeseInfissi = New Global.System.Data.DataColumn("SpeseInfissi", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(dcSpeseInfissi)
            dcSpeseCaldaieCond = New Global.System.Data.DataColumn("SpeseCaldaieCond", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(dcSpeseCaldaieCond)
            dcP_LimSpeAFAM = New Global.System.Data.DataColumn("P_LimSpeAFAM", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(dcP_LimSpeAFAM)
            dcP_ImpMaxAFAM = New Global.System.Data.DataColumn("P_ImpMaxAFAM", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(dcP_ImpMaxAFAM)
            dcP_ImpInfRic = New Global.System.Data.DataColumn("P_ImpInfRic", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(dcP_ImpInfRic)
            dcP_ImpArredoR1 = New Global.System.Data.DataColumn("P_ImpArredoR1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            ' P_ImpArredoR1 is the last Decimal column, at ordinal 145 from an empty start. That
            ' makes 141 Decimal columns in all, from ordinal 5 to ordinal 145.
            MyBase.Columns.Add(dcP_ImpArredoR1)
            ' Sys_Identity is the only Integer column and the only one here that can never hold
            ' DBNull.
            dcSys_Identity = New Global.System.Data.DataColumn("Sys_Identity", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            ' Declared non-nullable, but AutoIncrement fills the value on every new row, so
            ' callers do not have to supply it.
            dcSys_Identity.AllowDBNull = false
            ' With seed 1 and step 1, the first row created in this table gets 1, the next 2, then
            ' 3. Numbers are not reused: after deleting the row numbered 2, the next new row still
            ' gets 4. The counter belongs to this DataTable instance, so two tables created
            ' separately both start at 1.
            dcSys_Identity.AutoIncrement = true
            ' The property's default seed is 0. Setting it to 1 means the first generated value is
            ' 1 rather than 0.
            dcSys_Identity.AutoIncrementSeed = 1
            ' A step of 1 matches the property's default. With it, each generated value is one
            ' more than the value handed out just before it.
            dcSys_Identity.AutoIncrementStep = 1
            ' Because it is added last, Sys_Identity follows the 141 Decimal columns and, from an
            ' empty start, is ordinal 146 of 147. Its value is handed out when a row is created
            ' with NewRow. A row that is created but never added to Rows still uses up its number
            ' and leaves a gap.
            MyBase.Columns.Add(dcSys_Identity)
            ' Passing true as the last argument makes this constraint the table's primary key.
            ' That sets ChiavePadre to reject DBNull, and a second row with the same ChiavePadre
            ' raises a ConstraintException while EnforceConstraints is on. The constraint has to
            ' be added after dcChiavePadre is in the table, because a constraint can only name
            ' columns that already belong to it.
            MyBase.Constraints.Add(New Global.System.Data.UniqueConstraint("Uqc740_217", New Global.System.Data.DataColumn() {dcChiavePadre}, true))
        End Sub
        
        ''' <summary>
        ''' Returns the column object created in InitClass. It is Nothing if read before InitClass
        ''' has run, because the field is assigned only there.
        ''' </summary>
        Public ReadOnly Property FLAGColumn() As Global.System.Data.DataColumn
            Get
                ' Indexing a row with this DataColumn object, as in row(table.FLAGColumn), reaches
                ' the cell directly instead of looking the column up by name. The same object
                ' exposes a MaxLength of 1, which lets a caller check a value before assigning it.
                Return dcFLAG
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the live dcDatVar object in the same way FLAGColumn returns dcFLAG. The property
        ''' returns a reference to the field, so a change made through it, for example to MaxLength,
        ''' takes effect for every row of this table.
        ''' </summary>
        Public ReadOnly Property DatVarColumn() As Global.System.Data.DataColumn
            Get
                ' MaxLength read through this object gives 6, matching the limit InitClass sets.
                Return dcDatVar
            End Get
        End Property
        
        ''' <summary>
        ''' Exposes the four-character OraVar column. Its Ordinal property reports the position
        ''' InitClass gave it, which is 2 when the table started with no columns.
        ''' </summary>
        Public ReadOnly Property OraVarColumn() As Global.System.Data.DataColumn
            Get
                ' Returns the same object on every call, so comparing two results with Is gives
                ' True.
                Return dcOraVar
            End Get
        End Property
        
        ''' <summary>
        ''' Follows the same pattern as the three accessors above: no work beyond returning the
        ''' field that InitClass filled. FlagEditColumn.MaxLength reads 1, the same as
        ''' FLAGColumn.MaxLength.
        ''' </summary>
        Public ReadOnly Property FlagEditColumn() As Global.System.Data.DataColumn
            Get
                Return dcFlagEdit
            End Get
        End Property
        
    End Class
    
End Class
