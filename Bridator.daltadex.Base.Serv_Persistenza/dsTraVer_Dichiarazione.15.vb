Partial Public Class dsTraVer_Dichiarazione
    Inherits Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _F24_005DataTable
        Inherits Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

#Region " Ausiliari "

        ''' <summary>
        ''' Builds every column of the table and then the unique constraint, in that order. The
        ''' constraint references columns, including Sys_Identity, that must already be in Columns
        ''' when it is added, so it has to stay after the last column block. This runs while the
        ''' table is empty, so no existing row can fail any MaxLength, null or uniqueness rule set
        ''' here.
        ''' </summary>
        Private Sub InitClass()

            '
            ' FLAG
            '
            Me.dcFLAG = New System.Data.DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' MaxLength on a string column is enforced by ADO.NET when a value is stored: a longer
            ' string raises an ArgumentException rather than being truncated. With MaxLength 1,
            ' "S" is accepted and "SI" is rejected. The same rule applies to every string column
            ' below, each with its own limit.
            Me.dcFLAG.MaxLength = 1
            ' Column ordinals follow the order of these Add calls. Inserting, removing or moving a
            ' block shifts the index of every later column, so any access by position changes with
            ' it. Adding a column whose name is already in the collection throws a
            ' DuplicateNameException.
            Me.Columns.Add(Me.dcFLAG)

            '
            ' DatVar
            '
            Me.dcDatVar = New System.Data.DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' DatVar holds up to six characters, so "123456" is stored and "1234567" is rejected.
            ' Nothing checks that the characters are digits, and any six-character text is
            ' accepted.
            Me.dcDatVar.MaxLength = 6
            ' No DefaultValue is set, so a new row holds DBNull here until it is assigned. The
            ' same holds for every column below except the key columns and Sys_NumDic. Reading
            ' DBNull through a direct cast such as CStr or CInt raises InvalidCastException, so
            ' readers test IsNull first.
            Me.Columns.Add(Me.dcDatVar)

            '
            ' OldOraVar
            '
            Me.dcOldOraVar = New System.Data.DataColumn("OldOraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' OldOraVar allows four characters, while OraVar further down allows six. Copying a
            ' full six-character OraVar value into this column is rejected, not cut short.
            Me.dcOldOraVar.MaxLength = 4
            ' The third Add, so OldOraVar sits at ordinal 2 after FLAG (0) and DatVar (1).
            Me.Columns.Add(Me.dcOldOraVar)

            '
            ' FlagEdit
            '
            Me.dcFlagEdit = New System.Data.DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' MaxLength only caps the length. An empty string "" is accepted and is a different
            ' value from DBNull, so a test for IsNull does not catch it.
            Me.dcFlagEdit.MaxLength = 1
            Me.Columns.Add(Me.dcFlagEdit)

            '
            ' ChiavePadre
            '
            Me.dcChiavePadre = New System.Data.DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' ChiavePadre is the first column of the four-column unique key, so it is also the
            ' first value in any key array passed to Rows.Find.
            Me.dcChiavePadre.MaxLength = 4
            ' ADO.NET itself gives no meaning to this "PK" extended property. It does not make the
            ' column unique and does not forbid DBNull. Uniqueness comes only from the
            ' UniqueConstraint at the end, whose columns are not the ones flagged "PK".
            Me.dcChiavePadre.ExtendedProperties.Add("PK", True)
            ' Ordinal 4. Nothing in this block sets AllowDBNull. Once the constraint at the end is
            ' added as the table's primary key, the table sets AllowDBNull to False on each key
            ' column, and ChiavePadre then refuses DBNull.
            Me.Columns.Add(Me.dcChiavePadre)

            '
            ' KeyAuto
            '
            Me.dcKeyAuto = New System.Data.DataColumn("KeyAuto", GetType(Integer), Nothing, System.Data.MappingType.Element)
            ' KeyAuto is flagged "PK" but has no AutoIncrement, so the table never generates its
            ' value. A new row holds DBNull here until the caller sets it.
            Me.dcKeyAuto.ExtendedProperties.Add("PK", True)
            ' KeyAuto is a 32-bit Integer, from -2147483648 to 2147483647. Despite its "PK" flag
            ' it is not among the four columns of the unique constraint, so two rows may hold the
            ' same KeyAuto.
            Me.Columns.Add(Me.dcKeyAuto)

            '
            ' DataRif
            '
            Me.dcDataRif = New System.Data.DataColumn("DataRif", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' DataRif and NumVer are both flagged "PK" and are both plain strings. Values are
            ' compared as text, so any zero padding must be consistent.
            Me.dcDataRif.MaxLength = 6
            ' Extended properties are kept on the DataColumn object and are written into the XML
            ' schema when the DataSet's schema is saved. Code reading this flag finds it through
            ' ExtendedProperties("PK"), with the Boolean True stored as an Object.
            Me.dcDataRif.ExtendedProperties.Add("PK", True)
            ' Ordinal 6. DataRif is compared as text in Select, sorting and Find alike, so
            ' "123456" and "012345" sort by their first differing character, not by any numeric
            ' value.
            Me.Columns.Add(Me.dcDataRif)

            '
            ' NumVer
            '
            Me.dcNumVer = New System.Data.DataColumn("NumVer", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Because NumVer is text and not a number, "1" and "01" are different values, and
            ' sorting is alphabetical. With MaxLength 2, "10" fits and "100" is rejected.
            Me.dcNumVer.MaxLength = 2
            ' NumVer carries the flag, but the table's real key does not include it. Two rows that
            ' differ only in NumVer are still checked only on ChiavePadre, Sys_NumArc, Sys_Storico
            ' and Sys_Identity.
            Me.dcNumVer.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcNumVer)

            '
            ' CodTrib
            '
            Me.dcCodTrib = New System.Data.DataColumn("CodTrib", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' CodTrib holds at most four characters, the same limit as the other tax-code columns
            ' such as CodTribDiv, CodTribSanDiv and CodTribInt.
            Me.dcCodTrib.MaxLength = 4
            Me.dcCodTrib.ExtendedProperties.Add("PK", True)
            ' CodTrib is a string column, so a sort on it is alphabetical, and a value with a
            ' leading space differs from the same value without one.
            Me.Columns.Add(Me.dcCodTrib)

            '
            ' NumOrdine
            '
            Me.dcNumOrdine = New System.Data.DataColumn("NumOrdine", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Two-character text column. In a sort on NumOrdine, "10" comes before "9", because
            ' the first characters "1" and "9" are compared first. Values with a fixed two-digit
            ' width, such as "09", avoid this.
            Me.dcNumOrdine.MaxLength = 2
            Me.dcNumOrdine.ExtendedProperties.Add("PK", True)
            ' NumOrdine and NumOrdCol, added later, share the two-character limit. Only NumOrdine
            ' carries the "PK" flag.
            Me.Columns.Add(Me.dcNumOrdine)

            '
            ' CodReg
            '
            Me.dcCodReg = New System.Data.DataColumn("CodReg", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' CodReg holds at most two characters.
            Me.dcCodReg.MaxLength = 2
            Me.dcCodReg.ExtendedProperties.Add("PK", True)
            ' Ordinal 10, counting from FLAG at 0.
            Me.Columns.Add(Me.dcCodReg)

            '
            ' CodInps
            '
            Me.dcCodInps = New System.Data.DataColumn("CodInps", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' CodInps is the longest of the "PK"-flagged codes, at 17 characters. Any value up to
            ' that length is accepted, and a longer one is rejected when stored.
            Me.dcCodInps.MaxLength = 17
            ' The flag here is the same Boolean True as on every other flagged column. It has no
            ' effect on how CodInps values are stored or compared.
            Me.dcCodInps.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcCodInps)

            '
            ' CodSede
            '
            Me.dcCodSede = New System.Data.DataColumn("CodSede", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' CodSede allows four characters and has no "PK" flag, unlike CodInps just before it.
            Me.dcCodSede.MaxLength = 4
            Me.Columns.Add(Me.dcCodSede)

            '
            ' CodPrg
            '
            Me.dcCodPrg = New System.Data.DataColumn("CodPrg", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' CodPrg is three characters, shorter than most other flagged codes, which are two,
            ' four, six, nine or seventeen characters long.
            Me.dcCodPrg.MaxLength = 3
            Me.dcCodPrg.ExtendedProperties.Add("PK", True)
            ' Ordinal 13. TipoVer follows at 14, so code that reads columns by position depends on
            ' this block keeping its place.
            Me.Columns.Add(Me.dcCodPrg)

            '
            ' TipoVer
            '
            Me.dcTipoVer = New System.Data.DataColumn("TipoVer", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' Int16 columns accept values from -32768 to 32767. A value outside that range cannot
            ' be converted and is rejected when assigned to the row. The same range holds for
            ' every Int16 column below, including Rata, TotRate and the GiorniDiv columns.
            Me.Columns.Add(Me.dcTipoVer)

            '
            ' PerIns
            '
            Me.dcPerIns = New System.Data.DataColumn("PerIns", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' PerIns is a four-character string.
            Me.dcPerIns.MaxLength = 4
            ' Ordinal 15.
            Me.Columns.Add(Me.dcPerIns)

            '
            ' Filler014
            '
            Me.dcFiller014 = New System.Data.DataColumn("Filler014", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Filler014 and Filler015 are Int64, while other filler columns in this table are
            ' Int16, Decimal or String. Each column's declared type has to be kept if blocks are
            ' reordered or copied.
            Me.Columns.Add(Me.dcFiller014)

            '
            ' Filler015
            '
            Me.dcFiller015 = New System.Data.DataColumn("Filler015", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Int64 ranges from -9223372036854775808 to 9223372036854775807, so Filler015 accepts
            ' values far beyond the Int16 and Integer columns. Narrowing a value read from here to
            ' Short or Integer can overflow.
            Me.Columns.Add(Me.dcFiller015)

            '
            ' Rata
            '
            Me.dcRata = New System.Data.DataColumn("Rata", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' Rata is numeric (Int16) while other "PK"-flagged columns are strings. Code that
            ' builds a lookup from the flagged columns has to handle both types.
            Me.dcRata.ExtendedProperties.Add("PK", True)
            ' Because Rata is Int16, a sort on it is numeric and 9 comes before 10. The
            ' two-character string columns sort "10" before "9".
            Me.Columns.Add(Me.dcRata)

            '
            ' TotRate
            '
            Me.dcTotRate = New System.Data.DataColumn("TotRate", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' TotRate is stored on its own. The table does not check that Rata is at most TotRate,
            ' so a row with Rata 5 and TotRate 3 is accepted.
            Me.Columns.Add(Me.dcTotRate)

            '
            ' DebNoComp
            '
            Me.dcDebNoComp = New System.Data.DataColumn("DebNoComp", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' DebNoComp holds one character or DBNull.
            Me.dcDebNoComp.MaxLength = 1
            Me.Columns.Add(Me.dcDebNoComp)

            '
            ' DataRifRat
            '
            Me.dcDataRifRat = New System.Data.DataColumn("DataRifRat", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' DataRifRat and NumVerRat mirror the lengths of DataRif (6) and NumVer (2). A value
            ' that fits one also fits the other.
            Me.dcDataRifRat.MaxLength = 6
            ' Only the length is shared with DataRif. No relation between the two is enforced, so
            ' a row may hold different values in DataRif and DataRifRat.
            Me.dcDataRifRat.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcDataRifRat)

            '
            ' NumVerRat
            '
            Me.dcNumVerRat = New System.Data.DataColumn("NumVerRat", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' NumVerRat holds up to two characters, as text.
            Me.dcNumVerRat.MaxLength = 2
            Me.dcNumVerRat.ExtendedProperties.Add("PK", True)
            ' Ordinal 22, counting the Adds from FLAG at 0.
            Me.Columns.Add(Me.dcNumVerRat)

            '
            ' IniPer
            '
            Me.dcIniPer = New System.Data.DataColumn("IniPer", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' IniPer and FinPer allow 7 characters, while IniPerImp and FinPerImp below allow 8. A
            ' value copied from the longer pair can exceed this limit and be rejected.
            Me.dcIniPer.MaxLength = 7
            ' IniPer and FinPer are separate strings, and the table does not require one to come
            ' before the other.
            Me.Columns.Add(Me.dcIniPer)

            '
            ' FinPer
            '
            Me.dcFinPer = New System.Data.DataColumn("FinPer", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' FinPer allows seven characters, the same as IniPer.
            Me.dcFinPer.MaxLength = 7
            Me.Columns.Add(Me.dcFinPer)

            '
            ' Annota
            '
            Me.dcAnnota = New System.Data.DataColumn("Annota", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Annota allows up to 70 characters. A 70-character note is stored whole, and a
            ' 71-character one raises the MaxLength error instead of being shortened.
            Me.dcAnnota.MaxLength = 70
            Me.Columns.Add(Me.dcAnnota)

            '
            ' TipoTrib
            '
            Me.dcTipoTrib = New System.Data.DataColumn("TipoTrib", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' TipoTrib is a two-character string, while TipoVer and TipoVerDiv are Int16. The
            ' three cannot be compared directly without a conversion.
            Me.dcTipoTrib.MaxLength = 2
            Me.Columns.Add(Me.dcTipoTrib)

            '
            ' Filler2
            '
            Me.dcFiller2 = New System.Data.DataColumn("Filler2", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' Filler2 is Int16 and stores whole numbers only.
            Me.Columns.Add(Me.dcFiller2)

            '
            ' CodEnte
            '
            Me.dcCodEnte = New System.Data.DataColumn("CodEnte", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' CodEnte holds two characters, while CodEnteAcc further down holds one. A
            ' two-character CodEnte value cannot be copied there.
            Me.dcCodEnte.MaxLength = 2
            Me.dcCodEnte.ExtendedProperties.Add("PK", True)
            ' CodEnte is a flagged string column with a fixed two-character cap.
            Me.Columns.Add(Me.dcCodEnte)

            '
            ' Filler
            '
            Me.dcFiller = New System.Data.DataColumn("Filler", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' "Filler" and "Filler2" are distinct column names, and each is an Int16 column of its
            ' own.
            Me.Columns.Add(Me.dcFiller)

            '
            ' SedeIna
            '
            Me.dcSedeIna = New System.Data.DataColumn("SedeIna", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' SedeIna allows five characters. This differs from SedeEnp (two), SedeTAAEnp (four)
            ' and the 40-character SedeInps and SedeInail.
            Me.dcSedeIna.MaxLength = 5
            Me.Columns.Add(Me.dcSedeIna)

            '
            ' Pos1Ina
            '
            Me.dcPos1Ina = New System.Data.DataColumn("Pos1Ina", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Pos1Ina allows eight characters and Pos2Ina two. Each column enforces its own limit.
            Me.dcPos1Ina.MaxLength = 8
            Me.Columns.Add(Me.dcPos1Ina)

            '
            ' Pos2Ina
            '
            Me.dcPos2Ina = New System.Data.DataColumn("Pos2Ina", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcPos2Ina.MaxLength = 2
            Me.Columns.Add(Me.dcPos2Ina)

            '
            ' NumIna
            '
            Me.dcNumIna = New System.Data.DataColumn("NumIna", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' NumIna holds up to six characters and carries the "PK" flag.
            Me.dcNumIna.MaxLength = 6
            Me.dcNumIna.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcNumIna)

            '
            ' CodEnp
            '
            Me.dcCodEnp = New System.Data.DataColumn("CodEnp", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' CodEnp holds up to four characters and carries the "PK" flag.
            Me.dcCodEnp.MaxLength = 4
            Me.dcCodEnp.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcCodEnp)

            '
            ' SedeEnp
            '
            Me.dcSedeEnp = New System.Data.DataColumn("SedeEnp", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' SedeEnp holds only two characters, half the width of SedeTAAEnp.
            Me.dcSedeEnp.MaxLength = 2
            Me.Columns.Add(Me.dcSedeEnp)

            '
            ' CodPosEnp
            '
            Me.dcCodPosEnp = New System.Data.DataColumn("CodPosEnp", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' CodPosEnp allows nine characters, so "123456789" fits and a tenth character is
            ' rejected.
            Me.dcCodPosEnp.MaxLength = 9
            Me.dcCodPosEnp.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcCodPosEnp)

            '
            ' E_ImpDov
            '
            Me.dcE_ImpDov = New System.Data.DataColumn("E_ImpDov", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' Decimal columns here declare no precision or scale. The DataTable stores whatever
            ' System.Decimal value is assigned, and no rounding is applied at this level.
            Me.Columns.Add(Me.dcE_ImpDov)

            '
            ' E_ImpVer
            '
            Me.dcE_ImpVer = New System.Data.DataColumn("E_ImpVer", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' E_ImpVer and E_ImpDov are independent stored amounts. No expression ties them
            ' together, so the table accepts any pair of values, including a paid amount larger
            ' than the amount due.
            Me.Columns.Add(Me.dcE_ImpVer)

            '
            ' IniPerImp
            '
            Me.dcIniPerImp = New System.Data.DataColumn("IniPerImp", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Eight characters here, against seven in IniPer and FinPer.
            Me.dcIniPerImp.MaxLength = 8
            ' IniPerImp and FinPerImp allow eight characters.
            Me.Columns.Add(Me.dcIniPerImp)

            '
            ' FinPerImp
            '
            Me.dcFinPerImp = New System.Data.DataColumn("FinPerImp", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFinPerImp.MaxLength = 8
            ' No check keeps FinPerImp at or after IniPerImp. They are plain strings.
            Me.Columns.Add(Me.dcFinPerImp)

            '
            ' Calc_Matr
            '
            Me.dcCalc_Matr = New System.Data.DataColumn("Calc_Matr", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' Calc_Matr is an Int16 column.
            Me.Columns.Add(Me.dcCalc_Matr)

            '
            ' NumOrdCol
            '
            Me.dcNumOrdCol = New System.Data.DataColumn("NumOrdCol", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' NumOrdCol is a two-character string without the "PK" flag.
            Me.dcNumOrdCol.MaxLength = 2
            Me.Columns.Add(Me.dcNumOrdCol)

            '
            ' RataInps
            '
            Me.dcRataInps = New System.Data.DataColumn("RataInps", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' RataInps is a one-character string, unlike Rata, RataDiv, PrRata and RataSpe, which
            ' are Int16. Any comparison between them needs an explicit conversion.
            Me.dcRataInps.MaxLength = 1
            Me.Columns.Add(Me.dcRataInps)

            '
            ' FlagVers
            '
            Me.dcFlagVers = New System.Data.DataColumn("FlagVers", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' FlagVers is a numeric flag (Int16), unlike the many one-character string flags in
            ' this table. Here 0 and DBNull are different states.
            Me.Columns.Add(Me.dcFlagVers)

            '
            ' FlagUni
            '
            Me.dcFlagUni = New System.Data.DataColumn("FlagUni", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' FlagUni is also Int16, so it holds numbers rather than letters.
            Me.Columns.Add(Me.dcFlagUni)

            '
            ' CodTribDiv
            '
            Me.dcCodTribDiv = New System.Data.DataColumn("CodTribDiv", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' CodTribDiv holds four characters, matching CodTrib.
            Me.dcCodTribDiv.MaxLength = 4
            Me.dcCodTribDiv.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcCodTribDiv)

            '
            ' TipoVerDiv
            '
            Me.dcTipoVerDiv = New System.Data.DataColumn("TipoVerDiv", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' TipoVerDiv is an Int16 column flagged "PK". Unlike the string key columns it has no
            ' MaxLength, so only the Int16 range limits it.
            Me.dcTipoVerDiv.ExtendedProperties.Add("PK", True)
            ' TipoVerDiv is Int16 and has the "PK" flag, but it is not in the unique constraint.
            Me.Columns.Add(Me.dcTipoVerDiv)

            '
            ' ImpDovDiv
            '
            Me.dcImpDovDiv = New System.Data.DataColumn("ImpDovDiv", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' ImpDovDiv is Decimal, so values keep their exact decimal digits, such as 10.25,
            ' without the binary rounding of Double.
            Me.Columns.Add(Me.dcImpDovDiv)

            '
            ' MaggDiv
            '
            Me.dcMaggDiv = New System.Data.DataColumn("MaggDiv", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcMaggDiv)

            '
            ' ImpMagDiv
            '
            Me.dcImpMagDiv = New System.Data.DataColumn("ImpMagDiv", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' ImpMagDiv is stored independently of MaggDiv and ImpDovDiv, and no formula links
            ' them in this table.
            Me.Columns.Add(Me.dcImpMagDiv)

            '
            ' TotDiv
            '
            Me.dcTotDiv = New System.Data.DataColumn("TotDiv", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' The expression argument of the constructor is Nothing, so TotDiv is a stored column,
            ' not a computed one. The table never keeps it equal to any sum of the other Div
            ' amounts, and whoever fills the row sets it.
            Me.Columns.Add(Me.dcTotDiv)

            '
            ' Filler001
            '
            Me.dcFiller001 = New System.Data.DataColumn("Filler001", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' Filler001 is Decimal, while Filler002 next to it is Int16.
            Me.Columns.Add(Me.dcFiller001)

            '
            ' Filler002
            '
            Me.dcFiller002 = New System.Data.DataColumn("Filler002", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcFiller002)

            '
            ' TotIntDiv
            '
            Me.dcTotIntDiv = New System.Data.DataColumn("TotIntDiv", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' TotIntDiv is a stored Decimal, set by the caller like TotDiv.
            Me.Columns.Add(Me.dcTotIntDiv)

            '
            ' TotDovDiv
            '
            Me.dcTotDovDiv = New System.Data.DataColumn("TotDovDiv", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcTotDovDiv)

            '
            ' SanzDiv
            '
            Me.dcSanzDiv = New System.Data.DataColumn("SanzDiv", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' SanzDiv is Decimal, while SanzRav further down is Int16. Amounts with cents fit only
            ' in the former.
            Me.Columns.Add(Me.dcSanzDiv)

            '
            ' TotSanDiv
            '
            Me.dcTotSanDiv = New System.Data.DataColumn("TotSanDiv", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' TotSanDiv is a stored Decimal with no expression.
            Me.Columns.Add(Me.dcTotSanDiv)

            '
            ' CodTribSanDiv
            '
            Me.dcCodTribSanDiv = New System.Data.DataColumn("CodTribSanDiv", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' CodTribSanDiv holds four characters and carries the "PK" flag.
            Me.dcCodTribSanDiv.MaxLength = 4
            Me.dcCodTribSanDiv.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcCodTribSanDiv)

            '
            ' CodUffDiv
            '
            Me.dcCodUffDiv = New System.Data.DataColumn("CodUffDiv", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' CodUffDiv holds three characters.
            Me.dcCodUffDiv.MaxLength = 3
            Me.Columns.Add(Me.dcCodUffDiv)

            '
            ' CodAttoDiv
            '
            Me.dcCodAttoDiv = New System.Data.DataColumn("CodAttoDiv", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' CodAttoDiv allows 11 characters, the same limit as the Note column further down.
            Me.dcCodAttoDiv.MaxLength = 11
            ' CodAttoDiv holds up to 11 characters. An empty string is also accepted.
            Me.Columns.Add(Me.dcCodAttoDiv)

            '
            ' MMIns
            '
            Me.dcMMIns = New System.Data.DataColumn("MMIns", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' MMIns is a two-character string, so month-like values such as "01" and "1" are
            ' different.
            Me.dcMMIns.MaxLength = 2
            Me.Columns.Add(Me.dcMMIns)

            '
            ' RipAltri
            '
            Me.dcRipAltri = New System.Data.DataColumn("RipAltri", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' RipAltri is an Int16 column.
            Me.Columns.Add(Me.dcRipAltri)

            '
            ' Filler004
            '
            Me.dcFiller004 = New System.Data.DataColumn("Filler004", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Filler004 is Int64, like Filler014 and Filler015.
            Me.Columns.Add(Me.dcFiller004)

            '
            ' Filler003
            '
            Me.dcFiller003 = New System.Data.DataColumn("Filler003", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' Column positions follow the Add calls, not the numbers in the names, so Filler004
            ' gets a lower ordinal than Filler003.
            Me.Columns.Add(Me.dcFiller003)

            '
            ' PerVerIni
            '
            Me.dcPerVerIni = New System.Data.DataColumn("PerVerIni", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' PerVerIni holds six characters.
            Me.dcPerVerIni.MaxLength = 6
            Me.Columns.Add(Me.dcPerVerIni)

            '
            ' NumVerIni
            '
            Me.dcNumVerIni = New System.Data.DataColumn("NumVerIni", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' NumVerIni has the same two-character width as NumVer and NumVerRat, without the "PK"
            ' flag.
            Me.dcNumVerIni.MaxLength = 2
            Me.Columns.Add(Me.dcNumVerIni)

            '
            ' IntRat
            '
            Me.dcIntRat = New System.Data.DataColumn("IntRat", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' IntRat is a stored Decimal.
            Me.Columns.Add(Me.dcIntRat)

            '
            ' TotIntRat
            '
            Me.dcTotIntRat = New System.Data.DataColumn("TotIntRat", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' TotIntRat is stored on its own, and no expression ties it to IntRat.
            Me.Columns.Add(Me.dcTotIntRat)

            '
            ' SanzRav
            '
            Me.dcSanzRav = New System.Data.DataColumn("SanzRav", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' SanzRav is Int16 and holds whole numbers only, unlike the Decimal SanzDiv.
            Me.Columns.Add(Me.dcSanzRav)

            '
            ' TotCompDiv
            '
            Me.dcTotCompDiv = New System.Data.DataColumn("TotCompDiv", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' TotCompDiv is a stored Decimal.
            Me.Columns.Add(Me.dcTotCompDiv)

            '
            ' TotComp
            '
            Me.dcTotComp = New System.Data.DataColumn("TotComp", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' TotComp is a stored Decimal.
            Me.Columns.Add(Me.dcTotComp)

            '
            ' TotMagg
            '
            Me.dcTotMagg = New System.Data.DataColumn("TotMagg", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' TotMagg is a stored Decimal, independent of MaggDiv and ImpMagDiv.
            Me.Columns.Add(Me.dcTotMagg)

            '
            ' IntDiv2021
            '
            Me.dcIntDiv2021 = New System.Data.DataColumn("IntDiv2021", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' The yearly IntDiv columns are not added in year order: 2021 comes before 2014.
            ' Ordinal positions reflect the Add order only.
            Me.Columns.Add(Me.dcIntDiv2021)

            '
            ' GiorniDiv2021
            '
            Me.dcGiorniDiv2021 = New System.Data.DataColumn("GiorniDiv2021", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' GiorniDiv2021 is a day count held as Int16, capped at 32767.
            Me.Columns.Add(Me.dcGiorniDiv2021)

            '
            ' Filler008
            '
            Me.dcFiller008 = New System.Data.DataColumn("Filler008", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' Filler008 is Decimal, and Filler009 next to it is Int16.
            Me.Columns.Add(Me.dcFiller008)

            '
            ' Filler009
            '
            Me.dcFiller009 = New System.Data.DataColumn("Filler009", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcFiller009)

            '
            ' CodCom
            '
            Me.dcCodCom = New System.Data.DataColumn("CodCom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' CodCom holds four characters, the same as CodComAdd further down.
            Me.dcCodCom.MaxLength = 4
            Me.Columns.Add(Me.dcCodCom)

            '
            ' Ravvedimento
            '
            Me.dcRavvedimento = New System.Data.DataColumn("Ravvedimento", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Ravvedimento is a one-character flag.
            Me.dcRavvedimento.MaxLength = 1
            Me.Columns.Add(Me.dcRavvedimento)

            '
            ' NumImmVar
            '
            Me.dcNumImmVar = New System.Data.DataColumn("NumImmVar", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' NumImmVar is an Int16 column.
            Me.Columns.Add(Me.dcNumImmVar)

            '
            ' BarImmVar
            '
            Me.dcBarImmVar = New System.Data.DataColumn("BarImmVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' BarImmVar is a one-character flag.
            Me.dcBarImmVar.MaxLength = 1
            Me.Columns.Add(Me.dcBarImmVar)

            '
            ' ImpDetrIci
            '
            Me.dcImpDetrIci = New System.Data.DataColumn("ImpDetrIci", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' ImpDetrIci is a stored Decimal.
            Me.Columns.Add(Me.dcImpDetrIci)

            '
            ' Filler010
            '
            Me.dcFiller010 = New System.Data.DataColumn("Filler010", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcFiller010)

            '
            ' Filler011
            '
            Me.dcFiller011 = New System.Data.DataColumn("Filler011", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcFiller011)

            '
            ' CodTribInt
            '
            Me.dcCodTribInt = New System.Data.DataColumn("CodTribInt", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' CodTribInt holds four characters and carries the "PK" flag.
            Me.dcCodTribInt.MaxLength = 4
            Me.dcCodTribInt.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcCodTribInt)

            '
            ' DatIntIni
            '
            Me.dcDatIntIni = New System.Data.DataColumn("DatIntIni", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' DatIntIni holds eight characters.
            Me.dcDatIntIni.MaxLength = 8
            Me.Columns.Add(Me.dcDatIntIni)

            '
            ' DatIntFin
            '
            Me.dcDatIntFin = New System.Data.DataColumn("DatIntFin", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' DatIntFin and DatIntIni are unrelated strings to the table, so a row may hold an end
            ' earlier than its start.
            Me.dcDatIntFin.MaxLength = 8
            Me.Columns.Add(Me.dcDatIntFin)

            '
            ' Filler005
            '
            Me.dcFiller005 = New System.Data.DataColumn("Filler005", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Filler005 is a one-character string, unlike the numeric fillers around it.
            Me.dcFiller005.MaxLength = 1
            Me.Columns.Add(Me.dcFiller005)

            '
            ' KeyAutoOrg
            '
            Me.dcKeyAutoOrg = New System.Data.DataColumn("KeyAutoOrg", GetType(Integer), Nothing, System.Data.MappingType.Element)
            ' KeyAutoOrg and KeyAutoRavv are Integer columns with no AutoIncrement, so their
            ' values always come from the caller. Only KeyAutoRavv carries the "PK" flag.
            Me.Columns.Add(Me.dcKeyAutoOrg)

            '
            ' KeyAutoRavv
            '
            Me.dcKeyAutoRavv = New System.Data.DataColumn("KeyAutoRavv", GetType(Integer), Nothing, System.Data.MappingType.Element)
            ' KeyAutoRavv is an Integer flagged "PK" with no AutoIncrement.
            Me.dcKeyAutoRavv.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcKeyAutoRavv)

            '
            ' EseguitoRavv
            '
            Me.dcEseguitoRavv = New System.Data.DataColumn("EseguitoRavv", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' EseguitoRavv is a one-character flag, with EseguitoRavvZero as its counterpart
            ' further down.
            Me.dcEseguitoRavv.MaxLength = 1
            Me.Columns.Add(Me.dcEseguitoRavv)

            '
            ' PerRavv
            '
            Me.dcPerRavv = New System.Data.DataColumn("PerRavv", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' PerRavv holds six characters, matching PerRavvZero and PerSanInt.
            Me.dcPerRavv.MaxLength = 6
            Me.Columns.Add(Me.dcPerRavv)

            '
            ' OraVar
            '
            Me.dcOraVar = New System.Data.DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' OraVar allows six characters against four in OldOraVar.
            Me.dcOraVar.MaxLength = 6
            Me.Columns.Add(Me.dcOraVar)

            '
            ' CodEnteAcc
            '
            Me.dcCodEnteAcc = New System.Data.DataColumn("CodEnteAcc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' CodEnteAcc holds a single character, half the width of CodEnte.
            Me.dcCodEnteAcc.MaxLength = 1
            Me.Columns.Add(Me.dcCodEnteAcc)

            '
            ' SigProv
            '
            Me.dcSigProv = New System.Data.DataColumn("SigProv", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' SigProv holds two characters.
            Me.dcSigProv.MaxLength = 2
            Me.Columns.Add(Me.dcSigProv)

            '
            ' CodID
            '
            Me.dcCodID = New System.Data.DataColumn("CodID", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' CodID allows 14 characters, so a 15-character value is rejected.
            Me.dcCodID.MaxLength = 14
            Me.Columns.Add(Me.dcCodID)

            '
            ' CodComAdd
            '
            Me.dcCodComAdd = New System.Data.DataColumn("CodComAdd", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' CodComAdd holds four characters, the same as CodCom.
            Me.dcCodComAdd.MaxLength = 4
            Me.Columns.Add(Me.dcCodComAdd)

            '
            ' RataDiv
            '
            Me.dcRataDiv = New System.Data.DataColumn("RataDiv", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' RataDiv is an Int16 column.
            Me.Columns.Add(Me.dcRataDiv)

            '
            ' EseguitaGen
            '
            Me.dcEseguitaGen = New System.Data.DataColumn("EseguitaGen", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' EseguitaGen is a one-character flag.
            Me.dcEseguitaGen.MaxLength = 1
            Me.Columns.Add(Me.dcEseguitaGen)

            '
            ' TipoRavv
            '
            Me.dcTipoRavv = New System.Data.DataColumn("TipoRavv", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' TipoRavv is an Int16 column.
            Me.Columns.Add(Me.dcTipoRavv)

            '
            ' Filler012
            '
            Me.dcFiller012 = New System.Data.DataColumn("Filler012", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' Filler012 is Decimal, and filler013 next to it is Int16.
            Me.Columns.Add(Me.dcFiller012)

            '
            ' filler013
            '
            Me.dcfiller013 = New System.Data.DataColumn("filler013", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' The column is named "filler013" in lower case. With MappingType.Element, XML written
            ' from the DataSet uses this exact spelling as the element name. Since XML is
            ' case-sensitive, renaming it to "Filler013" would change the serialized element and
            ' stop older XML from mapping back to this column.
            Me.Columns.Add(Me.dcfiller013)

            '
            ' ImpComDiv
            '
            Me.dcImpComDiv = New System.Data.DataColumn("ImpComDiv", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' ImpComDiv is a stored Decimal.
            Me.Columns.Add(Me.dcImpComDiv)

            '
            ' MMIntDiv
            '
            Me.dcMMIntDiv = New System.Data.DataColumn("MMIntDiv", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' MMIntDiv is a two-character string.
            Me.dcMMIntDiv.MaxLength = 2
            Me.Columns.Add(Me.dcMMIntDiv)

            '
            ' MMSanDiv
            '
            Me.dcMMSanDiv = New System.Data.DataColumn("MMSanDiv", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' MMSanDiv matches MMIntDiv in width.
            Me.dcMMSanDiv.MaxLength = 2
            Me.Columns.Add(Me.dcMMSanDiv)

            '
            ' RavSanInt
            '
            Me.dcRavSanInt = New System.Data.DataColumn("RavSanInt", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' RavSanInt here and RavvSanInt further down are two separate columns with separate
            ' values.
            Me.dcRavSanInt.MaxLength = 1
            ' RavSanInt holds one character.
            Me.Columns.Add(Me.dcRavSanInt)

            '
            ' ImpVersato
            '
            Me.dcImpVersato = New System.Data.DataColumn("ImpVersato", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' ImpVersato is a stored Decimal.
            Me.Columns.Add(Me.dcImpVersato)

            '
            ' SanzF23
            '
            Me.dcSanzF23 = New System.Data.DataColumn("SanzF23", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' SanzF23 is a one-character flag.
            Me.dcSanzF23.MaxLength = 1
            Me.Columns.Add(Me.dcSanzF23)

            '
            ' DebNoVers
            '
            Me.dcDebNoVers = New System.Data.DataColumn("DebNoVers", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' DebNoVers is a one-character flag.
            Me.dcDebNoVers.MaxLength = 1
            Me.Columns.Add(Me.dcDebNoVers)

            '
            ' FILLER019
            '
            Me.dcFILLER019 = New System.Data.DataColumn("FILLER019", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' FILLER019 is spelled in capitals, so XML written with MappingType.Element uses
            ' "FILLER019" as the element name. Filler columns in this table mix three spellings:
            ' Filler, FILLER and filler.
            Me.Columns.Add(Me.dcFILLER019)

            '
            ' FILLER020
            '
            Me.dcFILLER020 = New System.Data.DataColumn("FILLER020", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' FILLER020 is an Int16 column.
            Me.Columns.Add(Me.dcFILLER020)

            '
            ' TrasProc
            '
            Me.dcTrasProc = New System.Data.DataColumn("TrasProc", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' TrasProc is Int16, while TrasProcAnno below is a four-character string.
            Me.Columns.Add(Me.dcTrasProc)

            '
            ' TrasArc
            '
            Me.dcTrasArc = New System.Data.DataColumn("TrasArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' TrasArc holds three characters.
            Me.dcTrasArc.MaxLength = 3
            Me.Columns.Add(Me.dcTrasArc)

            '
            ' TrasDicOld
            '
            Me.dcTrasDicOld = New System.Data.DataColumn("TrasDicOld", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' TrasDicOld allows four characters, while TrasDic further down allows six. A TrasDic
            ' value longer than four characters does not fit here.
            Me.dcTrasDicOld.MaxLength = 4
            Me.Columns.Add(Me.dcTrasDicOld)

            '
            ' TrasProcAnno
            '
            Me.dcTrasProcAnno = New System.Data.DataColumn("TrasProcAnno", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' TrasProcAnno is a four-character string.
            Me.dcTrasProcAnno.MaxLength = 4
            Me.Columns.Add(Me.dcTrasProcAnno)

            '
            ' SedeTAAEnp
            '
            Me.dcSedeTAAEnp = New System.Data.DataColumn("SedeTAAEnp", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' SedeTAAEnp holds four characters.
            Me.dcSedeTAAEnp.MaxLength = 4
            Me.Columns.Add(Me.dcSedeTAAEnp)

            '
            ' Regione
            '
            Me.dcRegione = New System.Data.DataColumn("Regione", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Regione, SedeInps and SedeInail allow 40 characters, far more than the short code
            ' columns around them.
            Me.dcRegione.MaxLength = 40
            ' Regione holds up to 40 characters.
            Me.Columns.Add(Me.dcRegione)

            '
            ' SedeInps
            '
            Me.dcSedeInps = New System.Data.DataColumn("SedeInps", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' SedeInps allows 40 characters, while SedeIna earlier allows only 5. The two hold
            ' values of very different width.
            Me.dcSedeInps.MaxLength = 40
            Me.Columns.Add(Me.dcSedeInps)

            '
            ' SedeInail
            '
            Me.dcSedeInail = New System.Data.DataColumn("SedeInail", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' SedeInail shares the 40-character limit of Regione and SedeInps.
            Me.dcSedeInail.MaxLength = 40
            Me.Columns.Add(Me.dcSedeInail)

            '
            ' RavvNoComp
            '
            Me.dcRavvNoComp = New System.Data.DataColumn("RavvNoComp", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' RavvNoComp is a one-character flag.
            Me.dcRavvNoComp.MaxLength = 1
            Me.Columns.Add(Me.dcRavvNoComp)

            '
            ' Filler021
            '
            Me.dcFiller021 = New System.Data.DataColumn("Filler021", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' Filler021 is Decimal, and Filler022 next to it is Int16.
            Me.Columns.Add(Me.dcFiller021)

            '
            ' Filler022
            '
            Me.dcFiller022 = New System.Data.DataColumn("Filler022", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcFiller022)

            '
            ' TrasCI
            '
            Me.dcTrasCI = New System.Data.DataColumn("TrasCI", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' TrasCI is a one-character flag.
            Me.dcTrasCI.MaxLength = 1
            Me.Columns.Add(Me.dcTrasCI)

            '
            ' Filler024
            '
            Me.dcFiller024 = New System.Data.DataColumn("Filler024", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' Filler024 is Decimal, and Filler025 next to it is Int16.
            Me.Columns.Add(Me.dcFiller024)

            '
            ' Filler025
            '
            Me.dcFiller025 = New System.Data.DataColumn("Filler025", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcFiller025)

            '
            ' NumRataAcc
            '
            Me.dcNumRataAcc = New System.Data.DataColumn("NumRataAcc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' NumRataAcc is a two-character string.
            Me.dcNumRataAcc.MaxLength = 2
            Me.Columns.Add(Me.dcNumRataAcc)

            '
            ' TotRateAcc
            '
            Me.dcTotRateAcc = New System.Data.DataColumn("TotRateAcc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' NumRataAcc and TotRateAcc are two-character strings, whereas Rata and TotRate are
            ' Int16. Comparing an instalment from one pair with the other needs an explicit
            ' conversion, and "02" and "2" compare unequal as text.
            Me.dcTotRateAcc.MaxLength = 2
            ' TotRateAcc is a two-character string, like NumRataAcc.
            Me.Columns.Add(Me.dcTotRateAcc)

            '
            ' IdOperazione
            '
            Me.dcIdOperazione = New System.Data.DataColumn("IdOperazione", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' IdOperazione allows 18 characters, so an identifier of 19 characters is rejected
            ' when stored.
            Me.dcIdOperazione.MaxLength = 18
            Me.Columns.Add(Me.dcIdOperazione)

            '
            ' TotRateDiv
            '
            Me.dcTotRateDiv = New System.Data.DataColumn("TotRateDiv", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' TotRateDiv is Int16, like TotRate.
            Me.Columns.Add(Me.dcTotRateDiv)

            '
            ' TrasIIAccRid
            '
            Me.dcTrasIIAccRid = New System.Data.DataColumn("TrasIIAccRid", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' TrasIIAccRid is a one-character flag.
            Me.dcTrasIIAccRid.MaxLength = 1
            Me.Columns.Add(Me.dcTrasIIAccRid)

            '
            ' FILLER016
            '
            Me.dcFILLER016 = New System.Data.DataColumn("FILLER016", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' FILLER016 is a one-character string, while FILLER019 is Decimal and FILLER020 is
            ' Int16. The filler type cannot be guessed from the name.
            Me.dcFILLER016.MaxLength = 1
            Me.Columns.Add(Me.dcFILLER016)

            '
            ' IntDiv2014
            '
            Me.dcIntDiv2014 = New System.Data.DataColumn("IntDiv2014", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' IntDiv2014 is a stored Decimal.
            Me.Columns.Add(Me.dcIntDiv2014)

            '
            ' GiorniDiv2014
            '
            Me.dcGiorniDiv2014 = New System.Data.DataColumn("GiorniDiv2014", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' GiorniDiv2014 is an Int16 day count.
            Me.Columns.Add(Me.dcGiorniDiv2014)

            '
            ' FILLER017
            '
            Me.dcFILLER017 = New System.Data.DataColumn("FILLER017", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' FILLER017 is a one-character string.
            Me.dcFILLER017.MaxLength = 1
            Me.Columns.Add(Me.dcFILLER017)

            '
            ' FILLER018
            '
            Me.dcFILLER018 = New System.Data.DataColumn("FILLER018", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' FILLER018 is a one-character string.
            Me.dcFILLER018.MaxLength = 1
            Me.Columns.Add(Me.dcFILLER018)

            '
            ' DebCompPA
            '
            Me.dcDebCompPA = New System.Data.DataColumn("DebCompPA", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' DebCompPA is a one-character flag.
            Me.dcDebCompPA.MaxLength = 1
            Me.Columns.Add(Me.dcDebCompPA)

            '
            ' TrasAccontoTASI
            '
            Me.dcTrasAccontoTASI = New System.Data.DataColumn("TrasAccontoTASI", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' TrasAccontoTASI is a one-character flag.
            Me.dcTrasAccontoTASI.MaxLength = 1
            Me.Columns.Add(Me.dcTrasAccontoTASI)

            '
            ' TrasIMUTerDecreto
            '
            Me.dcTrasIMUTerDecreto = New System.Data.DataColumn("TrasIMUTerDecreto", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' TrasIMUTerDecreto is a one-character flag.
            Me.dcTrasIMUTerDecreto.MaxLength = 1
            Me.Columns.Add(Me.dcTrasIMUTerDecreto)

            '
            ' IntDiv2015
            '
            Me.dcIntDiv2015 = New System.Data.DataColumn("IntDiv2015", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' IntDiv2015 is a stored Decimal.
            Me.Columns.Add(Me.dcIntDiv2015)

            '
            ' GiorniDiv2015
            '
            Me.dcGiorniDiv2015 = New System.Data.DataColumn("GiorniDiv2015", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' GiorniDiv2015 is an Int16 day count.
            Me.Columns.Add(Me.dcGiorniDiv2015)

            '
            ' DatRavv
            '
            Me.dcDatRavv = New System.Data.DataColumn("DatRavv", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' DatRavv holds eight characters.
            Me.dcDatRavv.MaxLength = 8
            Me.Columns.Add(Me.dcDatRavv)

            '
            ' RavvPVC
            '
            Me.dcRavvPVC = New System.Data.DataColumn("RavvPVC", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' RavvPVC is a one-character flag.
            Me.dcRavvPVC.MaxLength = 1
            Me.Columns.Add(Me.dcRavvPVC)

            '
            ' TrasAccoIMIIMIS
            '
            Me.dcTrasAccoIMIIMIS = New System.Data.DataColumn("TrasAccoIMIIMIS", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' TrasAccoIMIIMIS is a one-character flag, with TrasAccoIMIIMIS21 as a separate column
            ' further down.
            Me.dcTrasAccoIMIIMIS.MaxLength = 1
            Me.Columns.Add(Me.dcTrasAccoIMIIMIS)

            '
            ' IntDiv2016
            '
            Me.dcIntDiv2016 = New System.Data.DataColumn("IntDiv2016", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' IntDiv2016 is a stored Decimal.
            Me.Columns.Add(Me.dcIntDiv2016)

            '
            ' GiorniDiv2016
            '
            Me.dcGiorniDiv2016 = New System.Data.DataColumn("GiorniDiv2016", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' GiorniDiv2016 is an Int16 day count.
            Me.Columns.Add(Me.dcGiorniDiv2016)

            '
            ' CodiceZFU
            '
            Me.dcCodiceZFU = New System.Data.DataColumn("CodiceZFU", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' CodiceZFU holds two characters.
            Me.dcCodiceZFU.MaxLength = 2
            Me.Columns.Add(Me.dcCodiceZFU)

            '
            ' NumPerZFU
            '
            Me.dcNumPerZFU = New System.Data.DataColumn("NumPerZFU", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' NumPerZFU holds two characters.
            Me.dcNumPerZFU.MaxLength = 2
            Me.Columns.Add(Me.dcNumPerZFU)

            '
            ' CodFisZFU
            '
            Me.dcCodFisZFU = New System.Data.DataColumn("CodFisZFU", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' CodFisZFU and CodFisCoob below both allow 16 characters. A 17-character value is
            ' rejected when stored.
            Me.dcCodFisZFU.MaxLength = 16
            ' CodFisZFU holds up to 16 characters.
            Me.Columns.Add(Me.dcCodFisZFU)

            '
            ' DataVersamento
            '
            Me.dcDataVersamento = New System.Data.DataColumn("DataVersamento", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' DataVersamento holds eight characters.
            Me.dcDataVersamento.MaxLength = 8
            Me.Columns.Add(Me.dcDataVersamento)

            '
            ' QuadroZFUIrpef
            '
            Me.dcQuadroZFUIrpef = New System.Data.DataColumn("QuadroZFUIrpef", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' QuadroZFUIrpef is a one-character flag.
            Me.dcQuadroZFUIrpef.MaxLength = 1
            Me.Columns.Add(Me.dcQuadroZFUIrpef)

            '
            ' QuadroZFUIrap
            '
            Me.dcQuadroZFUIrap = New System.Data.DataColumn("QuadroZFUIrap", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' QuadroZFUIrap is a one-character flag.
            Me.dcQuadroZFUIrap.MaxLength = 1
            Me.Columns.Add(Me.dcQuadroZFUIrap)

            '
            ' IntDiv2017
            '
            Me.dcIntDiv2017 = New System.Data.DataColumn("IntDiv2017", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' IntDiv2017 is a stored Decimal.
            Me.Columns.Add(Me.dcIntDiv2017)

            '
            ' GiorniDiv2017
            '
            Me.dcGiorniDiv2017 = New System.Data.DataColumn("GiorniDiv2017", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' GiorniDiv2017 is an Int16 day count.
            Me.Columns.Add(Me.dcGiorniDiv2017)

            '
            ' AnnoConsDeb
            '
            Me.dcAnnoConsDeb = New System.Data.DataColumn("AnnoConsDeb", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' AnnoConsDeb is a four-character string, while TrimConsDeb next to it is Int16. Code
            ' that reads both as numbers converts only the first.
            Me.dcAnnoConsDeb.MaxLength = 4
            Me.Columns.Add(Me.dcAnnoConsDeb)

            '
            ' TrimConsDeb
            '
            Me.dcTrimConsDeb = New System.Data.DataColumn("TrimConsDeb", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' TrimConsDeb is an Int16 column.
            Me.Columns.Add(Me.dcTrimConsDeb)

            '
            ' RataGenerata
            '
            Me.dcRataGenerata = New System.Data.DataColumn("RataGenerata", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' RataGenerata is capped at one character, like RataGenerataSP added near the end.
            Me.dcRataGenerata.MaxLength = 1
            ' RataGenerata, DebitoRavv and Frozen are single-character flags. Any one-character
            ' string is accepted, because no list of allowed values is enforced here.
            Me.Columns.Add(Me.dcRataGenerata)

            '
            ' DebitoRavv
            '
            Me.dcDebitoRavv = New System.Data.DataColumn("DebitoRavv", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' DebitoRavv is capped at one character.
            Me.dcDebitoRavv.MaxLength = 1
            Me.Columns.Add(Me.dcDebitoRavv)

            '
            ' Frozen
            '
            Me.dcFrozen = New System.Data.DataColumn("Frozen", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Frozen is capped at one character.
            Me.dcFrozen.MaxLength = 1
            Me.Columns.Add(Me.dcFrozen)

            '
            ' DatPreInt
            '
            Me.dcDatPreInt = New System.Data.DataColumn("DatPreInt", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' DatPreInt holds eight characters.
            Me.dcDatPreInt.MaxLength = 8
            Me.Columns.Add(Me.dcDatPreInt)

            '
            ' TrasDic
            '
            Me.dcTrasDic = New System.Data.DataColumn("TrasDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' TrasDic allows six characters against four in TrasDicOld.
            Me.dcTrasDic.MaxLength = 6
            Me.Columns.Add(Me.dcTrasDic)

            '
            ' EseguitoRavvZero
            '
            Me.dcEseguitoRavvZero = New System.Data.DataColumn("EseguitoRavvZero", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' EseguitoRavvZero is a one-character flag.
            Me.dcEseguitoRavvZero.MaxLength = 1
            Me.Columns.Add(Me.dcEseguitoRavvZero)

            '
            ' PerRavvZero
            '
            Me.dcPerRavvZero = New System.Data.DataColumn("PerRavvZero", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' PerRavvZero has the same six-character width as PerRavv, so values can be copied
            ' between them without exceeding MaxLength.
            Me.dcPerRavvZero.MaxLength = 6
            Me.Columns.Add(Me.dcPerRavvZero)

            '
            ' IntDiv2018
            '
            Me.dcIntDiv2018 = New System.Data.DataColumn("IntDiv2018", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' IntDiv2018 is a stored Decimal.
            Me.Columns.Add(Me.dcIntDiv2018)

            '
            ' GiorniDiv2018
            '
            Me.dcGiorniDiv2018 = New System.Data.DataColumn("GiorniDiv2018", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' GiorniDiv2018 is an Int16 day count.
            Me.Columns.Add(Me.dcGiorniDiv2018)

            '
            ' E_ImpDovLiqP
            '
            Me.dcE_ImpDovLiqP = New System.Data.DataColumn("E_ImpDovLiqP", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' E_ImpDovLiqP is a stored Decimal, independent of E_ImpDov.
            Me.Columns.Add(Me.dcE_ImpDovLiqP)

            '
            ' MetodoCalcIva
            '
            Me.dcMetodoCalcIva = New System.Data.DataColumn("MetodoCalcIva", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' MetodoCalcIva is an Int16 column.
            Me.Columns.Add(Me.dcMetodoCalcIva)

            '
            ' IntDiv2019
            '
            Me.dcIntDiv2019 = New System.Data.DataColumn("IntDiv2019", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' IntDiv2019 is a stored Decimal.
            Me.Columns.Add(Me.dcIntDiv2019)

            '
            ' GiorniDiv2019
            '
            Me.dcGiorniDiv2019 = New System.Data.DataColumn("GiorniDiv2019", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' GiorniDiv2019 is an Int16 day count.
            Me.Columns.Add(Me.dcGiorniDiv2019)

            '
            ' E_ImpDaVer
            '
            Me.dcE_ImpDaVer = New System.Data.DataColumn("E_ImpDaVer", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' E_ImpDaVer is a stored Decimal.
            Me.Columns.Add(Me.dcE_ImpDaVer)

            '
            ' NoRataProroga
            '
            Me.dcNoRataProroga = New System.Data.DataColumn("NoRataProroga", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' NoRataProroga is a one-character flag.
            Me.dcNoRataProroga.MaxLength = 1
            Me.Columns.Add(Me.dcNoRataProroga)

            '
            ' PrRata
            '
            Me.dcPrRata = New System.Data.DataColumn("PrRata", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' PrRata and PrTotRate are Int16, like Rata and TotRate. No ordering between them is
            ' enforced here.
            Me.Columns.Add(Me.dcPrRata)

            '
            ' PrTotRate
            '
            Me.dcPrTotRate = New System.Data.DataColumn("PrTotRate", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' PrTotRate is an Int16 column.
            Me.Columns.Add(Me.dcPrTotRate)

            '
            ' Filler023
            '
            Me.dcFiller023 = New System.Data.DataColumn("Filler023", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Filler023 is a one-character string.
            Me.dcFiller023.MaxLength = 1
            Me.Columns.Add(Me.dcFiller023)

            '
            ' RavvSanInt
            '
            Me.dcRavvSanInt = New System.Data.DataColumn("RavvSanInt", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' RavvSanInt holds one character.
            Me.dcRavvSanInt.MaxLength = 1
            Me.Columns.Add(Me.dcRavvSanInt)

            '
            ' PerSanInt
            '
            Me.dcPerSanInt = New System.Data.DataColumn("PerSanInt", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' PerSanInt holds six characters.
            Me.dcPerSanInt.MaxLength = 6
            Me.Columns.Add(Me.dcPerSanInt)

            '
            ' IntDiv2020
            '
            Me.dcIntDiv2020 = New System.Data.DataColumn("IntDiv2020", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' IntDiv2020 is a stored Decimal.
            Me.Columns.Add(Me.dcIntDiv2020)

            '
            ' GiorniDiv2020
            '
            Me.dcGiorniDiv2020 = New System.Data.DataColumn("GiorniDiv2020", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' GiorniDiv2020 is an Int16 day count.
            Me.Columns.Add(Me.dcGiorniDiv2020)

            '
            ' DebNo770
            '
            Me.dcDebNo770 = New System.Data.DataColumn("DebNo770", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' DebNo770 is a one-character flag.
            Me.dcDebNo770.MaxLength = 1
            Me.Columns.Add(Me.dcDebNo770)

            '
            ' Note
            '
            Me.dcNote = New System.Data.DataColumn("Note", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' With MaxLength 11, the Note column holds at most 11 characters, unlike Annota, which
            ' allows 70.
            Me.dcNote.MaxLength = 11
            ' The column named "Note" is an ordinary string column, and its name has no special
            ' meaning to the DataTable.
            Me.Columns.Add(Me.dcNote)

            '
            ' IVACovid6099
            '
            Me.dcIVACovid6099 = New System.Data.DataColumn("IVACovid6099", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' IVACovid6099 is a one-character flag.
            Me.dcIVACovid6099.MaxLength = 1
            Me.Columns.Add(Me.dcIVACovid6099)

            '
            ' TrasAccoIMUPror
            '
            Me.dcTrasAccoIMUPror = New System.Data.DataColumn("TrasAccoIMUPror", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' TrasAccoIMUPror is a one-character flag.
            Me.dcTrasAccoIMUPror.MaxLength = 1
            Me.Columns.Add(Me.dcTrasAccoIMUPror)

            '
            ' RateCovid2020
            '
            Me.dcRateCovid2020 = New System.Data.DataColumn("RateCovid2020", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' RateCovid2020 is a one-character string.
            Me.dcRateCovid2020.MaxLength = 1
            Me.Columns.Add(Me.dcRateCovid2020)

            '
            ' CodTribPrecCOVID
            '
            Me.dcCodTribPrecCOVID = New System.Data.DataColumn("CodTribPrecCOVID", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' CodTribPrecCOVID holds four characters.
            Me.dcCodTribPrecCOVID.MaxLength = 4
            ' CodTribPrecCOVID joins the other four-character tax-code columns (CodTrib,
            ' CodTribDiv, CodTribSanDiv, CodTribInt) that carry the "PK" flag.
            Me.dcCodTribPrecCOVID.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcCodTribPrecCOVID)

            '
            ' RegoCOVID
            '
            Me.dcRegoCOVID = New System.Data.DataColumn("RegoCOVID", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' RegoCOVID is a one-character flag.
            Me.dcRegoCOVID.MaxLength = 1
            Me.Columns.Add(Me.dcRegoCOVID)

            '
            ' RegoCOVIDIIAcc
            '
            Me.dcRegoCOVIDIIAcc = New System.Data.DataColumn("RegoCOVIDIIAcc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' RegoCOVIDIIAcc is a one-character flag.
            Me.dcRegoCOVIDIIAcc.MaxLength = 1
            Me.Columns.Add(Me.dcRegoCOVIDIIAcc)

            '
            ' COVIDRistoriBis
            '
            Me.dcCOVIDRistoriBis = New System.Data.DataColumn("COVIDRistoriBis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' COVIDRistoriBis is a one-character flag.
            Me.dcCOVIDRistoriBis.MaxLength = 1
            Me.Columns.Add(Me.dcCOVIDRistoriBis)

            '
            ' Filler030
            '
            Me.dcFiller030 = New System.Data.DataColumn("Filler030", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Filler030 is a one-character string.
            Me.dcFiller030.MaxLength = 1
            Me.Columns.Add(Me.dcFiller030)

            '
            ' ConguaglioIMU
            '
            Me.dcConguaglioIMU = New System.Data.DataColumn("ConguaglioIMU", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' ConguaglioIMU is a one-character flag.
            Me.dcConguaglioIMU.MaxLength = 1
            Me.Columns.Add(Me.dcConguaglioIMU)

            '
            ' Nota770COVID
            '
            Me.dcNota770COVID = New System.Data.DataColumn("Nota770COVID", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' Nota770COVID is Int16, although its name resembles the one-character string flags
            ' nearby.
            Me.Columns.Add(Me.dcNota770COVID)

            '
            ' TrasAccoIMUPror21
            '
            Me.dcTrasAccoIMUPror21 = New System.Data.DataColumn("TrasAccoIMUPror21", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' TrasAccoIMUPror21 is a column separate from TrasAccoIMUPror, and each holds its own
            ' one-character value.
            Me.dcTrasAccoIMUPror21.MaxLength = 1
            Me.Columns.Add(Me.dcTrasAccoIMUPror21)

            '
            ' TrasAccoIMIIMIS21
            '
            Me.dcTrasAccoIMIIMIS21 = New System.Data.DataColumn("TrasAccoIMIIMIS21", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' TrasAccoIMIIMIS21 is likewise independent of TrasAccoIMIIMIS.
            Me.dcTrasAccoIMIIMIS21.MaxLength = 1
            Me.Columns.Add(Me.dcTrasAccoIMIIMIS21)

            '
            ' Tras760EPDeb
            '
            Me.dcTras760EPDeb = New System.Data.DataColumn("Tras760EPDeb", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Tras760EPDeb is a one-character flag.
            Me.dcTras760EPDeb.MaxLength = 1
            Me.Columns.Add(Me.dcTras760EPDeb)

            '
            ' COVID1RataIVS
            '
            Me.dcCOVID1RataIVS = New System.Data.DataColumn("COVID1RataIVS", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' COVID1RataIVS is a one-character flag.
            Me.dcCOVID1RataIVS.MaxLength = 1
            Me.Columns.Add(Me.dcCOVID1RataIVS)

            '
            ' SospCovid
            '
            Me.dcSospCovid = New System.Data.DataColumn("SospCovid", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' SospCovid is a one-character flag, and the amount ImportoSospeso is held separately
            ' below. The table does not tie one to the other.
            Me.dcSospCovid.MaxLength = 1
            Me.Columns.Add(Me.dcSospCovid)

            '
            ' ImportoSospeso
            '
            Me.dcImportoSospeso = New System.Data.DataColumn("ImportoSospeso", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' ImportoSospeso is a stored Decimal.
            Me.Columns.Add(Me.dcImportoSospeso)

            '
            ' IntDiv2022
            '
            Me.dcIntDiv2022 = New System.Data.DataColumn("IntDiv2022", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' IntDiv2022 is a stored Decimal.
            Me.Columns.Add(Me.dcIntDiv2022)

            '
            ' GiorniDiv2022
            '
            Me.dcGiorniDiv2022 = New System.Data.DataColumn("GiorniDiv2022", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' GiorniDiv2022 is an Int16 day count.
            Me.Columns.Add(Me.dcGiorniDiv2022)

            '
            ' FlagVersNoRedd
            '
            Me.dcFlagVersNoRedd = New System.Data.DataColumn("FlagVersNoRedd", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' FlagVersNoRedd is Int16, like FlagVers and FlagUni.
            Me.Columns.Add(Me.dcFlagVersNoRedd)

            '
            ' Sys_NumArc
            '
            Me.dcSys_NumArc = New System.Data.DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Sys_NumArc is the second value of the key. A lookup with Rows.Find takes an array in
            ' the constraint's column order: ChiavePadre, Sys_NumArc, Sys_Storico, Sys_Identity.
            Me.dcSys_NumArc.MaxLength = 3
            ' Sys_NumArc is one of the four columns in the unique constraint, even though it is
            ' not flagged "PK". Its three-character limit applies to every row.
            Me.Columns.Add(Me.dcSys_NumArc)

            '
            ' Sys_Storico
            '
            Me.dcSys_Storico = New System.Data.DataColumn("Sys_Storico", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' String comparisons in the key check, Find and Select follow the table's
            ' CaseSensitive setting. Whether "a" and "A" in Sys_Storico count as the same value
            ' depends on that setting.
            Me.dcSys_Storico.MaxLength = 1
            ' Sys_Storico holds a single character and is part of the unique constraint. Two rows
            ' that agree on ChiavePadre and Sys_NumArc but differ here count as distinct.
            Me.dcSys_Storico.ExtendedProperties.Add("PK", True)
            ' After the primary-key constraint is added, Sys_Storico also refuses DBNull, like
            ' ChiavePadre and Sys_NumArc.
            Me.Columns.Add(Me.dcSys_Storico)

            '
            ' Sys_Identity
            '
            Me.dcSys_Identity = New System.Data.DataColumn("Sys_Identity", GetType(Integer), Nothing, System.Data.MappingType.Element)
            ' Sys_Identity may never hold DBNull. AutoIncrement fills it for every row created
            ' through the table, so callers do not normally set it.
            Me.dcSys_Identity.AllowDBNull = False
            ' The counter belongs to this table instance: the first new row gets 1, the next 2,
            ' then 3. Because Sys_Identity is the last column of the unique key, new rows sharing
            ' ChiavePadre, Sys_NumArc and Sys_Storico still differ by this value.
            Me.dcSys_Identity.AutoIncrement() = True
            ' Seed 1 and step 1 give the sequence 1, 2, 3 for new rows. A loaded row that carries
            ' an explicit Sys_Identity equal to another row's, together with the same other three
            ' key values, breaks the unique constraint and raises a ConstraintException.
            Me.dcSys_Identity.AutoIncrementSeed() = 1
            ' NewRow assigns the next counter value when the row is created. A row built but never
            ' added to Rows still uses up a number, so the stored sequence can have gaps such as
            ' 1, 2, 4.
            Me.dcSys_Identity.AutoIncrementStep() = 1
            ' The column must be in Columns before the constraint names it. Adding the constraint
            ' first would fail, because the column would not belong to this table.
            Me.Columns.Add(Me.dcSys_Identity)

            '
            ' Sys_NumDic
            '
            Me.dcSys_NumDic = New System.Data.DataColumn("Sys_NumDic", GetType(Integer), Nothing, System.Data.MappingType.Element)
            ' Sys_NumDic has no default value and does not accept DBNull. A row has to receive a
            ' value here before it is added to Rows, or the add fails with a
            ' NoNullAllowedException.
            Me.dcSys_NumDic.AllowDBNull = False
            ' Sys_NumDic is not part of the unique key, so any number of rows may share the same
            ' Sys_NumDic value.
            Me.Columns.Add(Me.dcSys_NumDic)

            '
            ' IntDiv2023
            '
            Me.dcIntDiv2023 = New System.Data.DataColumn("IntDiv2023", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' IntDiv2023 is a stored Decimal.
            Me.Columns.Add(Me.dcIntDiv2023)

            '
            ' GiorniDiv2023
            '
            Me.dcGiorniDiv2023 = New System.Data.DataColumn("GiorniDiv2023", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' The 2023, 2024 and 2025 interest and day columns follow the same Decimal / Int16
            ' pattern as the earlier years.
            Me.Columns.Add(Me.dcGiorniDiv2023)

            '
            ' RataSpe
            '
            Me.dcRataSpe = New System.Data.DataColumn("RataSpe", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' RataSpe is an Int16 column.
            Me.Columns.Add(Me.dcRataSpe)

            '
            ' TotRateSpe
            '
            Me.dcTotRateSpe = New System.Data.DataColumn("TotRateSpe", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' TotRateSpe is Int16, like RataSpe, and the table does not check the two against each
            ' other.
            Me.Columns.Add(Me.dcTotRateSpe)

            '
            ' RataGenerataSP
            '
            Me.dcRataGenerataSP = New System.Data.DataColumn("RataGenerataSP", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' RataGenerataSP is a one-character flag.
            Me.dcRataGenerataSP.MaxLength = 1
            Me.Columns.Add(Me.dcRataGenerataSP)

            '
            ' RavvSpeciale
            '
            Me.dcRavvSpeciale = New System.Data.DataColumn("RavvSpeciale", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' RavvSpeciale is a one-character flag.
            Me.dcRavvSpeciale.MaxLength = 1
            Me.Columns.Add(Me.dcRavvSpeciale)

            '
            ' ImpVers770
            '
            Me.dcImpVers770 = New System.Data.DataColumn("ImpVers770", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' ImpVers770 is a stored Decimal.
            Me.Columns.Add(Me.dcImpVers770)

            '
            ' IntDiv2024
            '
            Me.dcIntDiv2024 = New System.Data.DataColumn("IntDiv2024", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' IntDiv2024 is a stored Decimal.
            Me.Columns.Add(Me.dcIntDiv2024)

            '
            ' GiorniDiv2024
            '
            Me.dcGiorniDiv2024 = New System.Data.DataColumn("GiorniDiv2024", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' GiorniDiv2024 is an Int16 day count.
            Me.Columns.Add(Me.dcGiorniDiv2024)

            '
            ' RavvNewAtto
            '
            Me.dcRavvNewAtto = New System.Data.DataColumn("RavvNewAtto", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' RavvNewAtto, RavvNewPrima and RavvNewDopo are three separate one-character flags,
            ' and the table allows any combination of their values.
            Me.dcRavvNewAtto.MaxLength = 1
            Me.Columns.Add(Me.dcRavvNewAtto)

            '
            ' RavvNewPrima
            '
            Me.dcRavvNewPrima = New System.Data.DataColumn("RavvNewPrima", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcRavvNewPrima.MaxLength = 1
            Me.Columns.Add(Me.dcRavvNewPrima)

            '
            ' RavvNewDopo
            '
            Me.dcRavvNewDopo = New System.Data.DataColumn("RavvNewDopo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcRavvNewDopo.MaxLength = 1
            Me.Columns.Add(Me.dcRavvNewDopo)

            '
            ' RataRavv2018_2019
            '
            Me.dcRataRavv2018_2019 = New System.Data.DataColumn("RataRavv2018_2019", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' RataRavv2018_2019 is a one-character string.
            Me.dcRataRavv2018_2019.MaxLength = 1
            Me.Columns.Add(Me.dcRataRavv2018_2019)

            '
            ' RataRavvS2018_2019
            '
            Me.dcRataRavvS2018_2019 = New System.Data.DataColumn("RataRavvS2018_2019", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' RataRavvS2018_2019 is a separate one-character column from RataRavv2018_2019.
            Me.dcRataRavvS2018_2019.MaxLength = 1
            Me.Columns.Add(Me.dcRataRavvS2018_2019)

            '
            ' IntDiv2025
            '
            Me.dcIntDiv2025 = New System.Data.DataColumn("IntDiv2025", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' IntDiv2025 is a stored Decimal.
            Me.Columns.Add(Me.dcIntDiv2025)

            '
            ' GiorniDiv2025
            '
            Me.dcGiorniDiv2025 = New System.Data.DataColumn("GiorniDiv2025", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' GiorniDiv2025 is an Int16 day count.
            Me.Columns.Add(Me.dcGiorniDiv2025)

            '
            ' CodFisCoob
            '
            Me.dcCodFisCoob = New System.Data.DataColumn("CodFisCoob", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' CodFisCoob has the same 16-character limit as CodFisZFU, so a value fitting one fits
            ' the other.
            Me.dcCodFisCoob.MaxLength = 16
            ' CodFisCoob is a plain string column with a 16-character cap and no "PK" flag.
            Me.Columns.Add(Me.dcCodFisCoob)

            '
            ' CodIdCood
            '
            Me.dcCodIdCood = New System.Data.DataColumn("CodIdCood", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' This is the last column, and the constraint that follows must come after it. The
            ' constraint makes ChiavePadre, Sys_NumArc, Sys_Storico and Sys_Identity unique
            ' together, and its True argument marks it as the table's primary key, so a second
            ' primary-key constraint would be rejected. Rows are compared on all four values at
            ' once: two rows with the same ChiavePadre, Sys_NumArc and Sys_Storico are allowed
            ' only if their Sys_Identity differs.
            Me.Columns.Add(Me.dcCodIdCood)

            ' Constraints
            Me.Constraints.Add(New System.Data.UniqueConstraint("UqcF24_005", New System.Data.DataColumn() {Me.dcChiavePadre, Me.dcSys_NumArc, Me.dcSys_Storico, Me.dcSys_Identity}, True))
        End Sub

#End Region

    End Class

End Class
