Partial Public Class ds740_088
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class _740_088DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Builds the whole column set of the table and then adds its composite key. Columns
        ''' receive ordinals in the order of the Add calls: FLAG is 0 and Sys_NumDic is the last.
        ''' Anything that reads rows by position, such as ItemArray or LoadDataRow, depends on this
        ''' order. Inserting a column in the middle shifts every column after it. The method must
        ''' run only once per table instance, because adding a column whose name already exists
        ''' throws DuplicateNameException. Every column allows DBNull except Sys_Identity,
        ''' Sys_NumDic and the three key columns.
        ''' </summary>
        Private Sub InitClass()
            ' Every column here uses MappingType.Element, so WriteXml writes each value as a child
            ' element of the row. A column holding DBNull is left out of the XML and reads back as
            ' DBNull. No column has an expression, so every value is stored rather than computed.
            Me.dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' MaxLength is enforced on string columns. Assigning a longer string throws
            ' ArgumentException, so "AB" cannot be stored here. The empty string passes and stays
            ' distinct from DBNull. Setting MaxLength after the table holds longer values also
            ' throws, which is one reason to set it before any rows exist.
            Me.dcFLAG.MaxLength = 1
            ' Columns.Add attaches dcFLAG to this table and gives it ordinal 0. A DataColumn
            ' object can belong to only one table at a time, so passing this same instance to
            ' another table's Columns.Add throws ArgumentException. A second table needs its own
            ' DataColumn built the same way, not a reference to this one.
            MyBase.Columns.Add(Me.dcFLAG)

            ' DatVar allows 6 characters and OraVar 4. That is narrower than the 8 and 6 used by
            ' the other Dat/Ora pairs in this table, so a value sized for those wider columns is
            ' rejected here with an ArgumentException.
            Me.dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' MaxLength compares the string's Length, which counts UTF-16 characters, not bytes.
            ' Six characters fit. A seventh character, even a trailing space, makes the assignment
            ' throw at once, before any constraint is looked at, so length errors surface at the
            ' point of assignment rather than at Rows.Add.
            Me.dcDatVar.MaxLength = 6
            ' DatVar is the second Add, so it takes ordinal 1. A hand-built ItemArray or a
            ' LoadDataRow value array must put its value in slot 1.
            MyBase.Columns.Add(Me.dcDatVar)

            ' This 4-character limit applies only to OraVar. Every other Ora column in the table
            ' allows 6.
            Me.dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Copying OraVarOmn, which allows 6, into this column throws whenever the source is
            ' longer than 4, for example any full 6-character value. Check Length, or cut the
            ' string, before assigning.
            Me.dcOraVar.MaxLength = 4
            ' OraVar takes ordinal 2, between DatVar and FlagEdit.
            MyBase.Columns.Add(Me.dcOraVar)

            ' FlagEdit is a one-character string. Nothing in the table ties its value to FLAG or
            ' to any other column.
            Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' With a limit of 1, the column holds either the empty string or a single character.
            ' Padding counts toward the length, so "S " with length 2 throws, and input read from
            ' fixed-width text must be trimmed before it is stored.
            Me.dcFlagEdit.MaxLength = 1
            ' FlagEdit takes ordinal 3. The field dcFlagEdit, like every dc field set in this
            ' method, is Nothing until its line here runs, so any member that reads these fields
            ' depends on InitClass having finished first.
            MyBase.Columns.Add(Me.dcFlagEdit)

            ' ChiavePadre is the first key column and takes at most 4 characters. After the key is
            ' added it can no longer be DBNull, but an empty string is accepted and counts as a
            ' distinct value.
            Me.dcChiavePadre = New DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' A ChiavePadre longer than 4 characters fails on assignment. Such a value is
            ' therefore rejected by length before the key constraint ever compares it with the
            ' other rows, and the error is an ArgumentException, not a ConstraintException.
            Me.dcChiavePadre.MaxLength = 4
            ' The "PK" entry is only an extended property; ADO.NET itself never reads it and
            ' enforces nothing from it. The enforced key is the constraint at the end of this
            ' method, and that key also includes Sys_NumArc, which has no such entry. So code that
            ' collects "PK" columns finds two, while uniqueness is checked on three.
            ' ExtendedProperties.Add throws if "PK" is already present on the column.
            Me.dcChiavePadre.ExtendedProperties.Add("PK", True)
            ' ChiavePadre takes ordinal 4. The key constraint at the end refers to this same
            ' DataColumn object, so it must already be in the collection when that constraint is
            ' built.
            MyBase.Columns.Add(Me.dcChiavePadre)

            ' ChiaveCustom is the second key column and takes at most 3 characters. It carries the
            ' same "PK" marker as ChiavePadre.
            Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' With widths 4, 3 and 3, a full key spreads at most 10 characters over its three
            ' columns, for example "ABCD", "EFG" and "001". Each part is checked against its own
            ' limit separately.
            Me.dcChiaveCustom.MaxLength = 3
            ' Extended properties are written to an XML schema as text. After a schema round trip
            ' this entry may come back as the string "True" rather than a Boolean, so comparisons
            ' against it should allow for either.
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
            ' ChiaveCustom takes ordinal 5, right after ChiavePadre. Sys_NumArc, the third key
            ' column, is added near the very end, so the key columns are not contiguous by
            ' position and cannot be read as one slice of ItemArray.
            MyBase.Columns.Add(Me.dcChiaveCustom)

            ' PronSta, PronScar and GiaScar are separate one-character columns. No constraint
            ' makes them agree with each other.
            Me.dcPronSta = New DataColumn("PronSta", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Like every column in this table except the two Sys Int32 columns, PronSta has no
            ' default value, so a newly created row holds DBNull here rather than an empty string.
            ' A test for "no value" must cover both DBNull and "".
            Me.dcPronSta.MaxLength = 1
            ' PronSta takes ordinal 6.
            MyBase.Columns.Add(Me.dcPronSta)

            ' Forzatura is the first Int16 column. A value of another type is converted on
            ' assignment. A value outside -32768 to 32767, for example 40000, or text that is not
            ' a number makes the assignment throw. An unset value is DBNull, not 0, so casting it
            ' directly to Short throws InvalidCastException.
            Me.dcForzatura = New DataColumn("Forzatura", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' Forzatura takes ordinal 7. Its MaxLength stays at the default of -1, because
            ' MaxLength limits only string columns; the Int16 range is the only bound on what it
            ' can hold.
            MyBase.Columns.Add(Me.dcForzatura)

            Me.dcPronScar = New DataColumn("PronScar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' PronScar has the same one-character width as PronSta, so a value copied between the
            ' two never fails on length.
            Me.dcPronScar.MaxLength = 1
            ' PronScar takes ordinal 8. Reading an unset value with CStr throws
            ' InvalidCastException on DBNull, so a reader should test IsNull on the row before
            ' converting.
            MyBase.Columns.Add(Me.dcPronScar)

            ' GiaScar has a twin, GiaScar2, near the end of the table. The two have the same width
            ' and are independent columns.
            Me.dcGiaScar = New DataColumn("GiaScar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcGiaScar.MaxLength = 1
            ' GiaScar takes ordinal 9. GiaScar2 is appended near the end of the table, so the two
            ' sit far apart by position even though their names and widths match.
            MyBase.Columns.Add(Me.dcGiaScar)

            ' DatVarOmn and OraVarOmn use the 8 and 6 character widths that nearly every later
            ' date and time pair in this table shares. Keep the two members of a pair in step if
            ' one width changes.
            Me.dcDatVarOmn = New DataColumn("DatVarOmn", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Eight characters fit and a ninth throws. Var_Data has the same width, so a value
            ' moves between the two columns without a length error.
            Me.dcDatVarOmn.MaxLength = 8
            ' DatVarOmn takes ordinal 10.
            MyBase.Columns.Add(Me.dcDatVarOmn)

            Me.dcOraVarOmn = New DataColumn("OraVarOmn", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' OraVarOmn allows six characters, two more than OraVar. A value from OraVar therefore
            ' always fits here, but a value copied the other way can throw.
            Me.dcOraVarOmn.MaxLength = 6
            ' OraVarOmn takes ordinal 11.
            MyBase.Columns.Add(Me.dcOraVarOmn)

            ' CompIva and CompVO sit before the main Comp block. CompVO is a different column from
            ' Comp_VO further down, because names differ by the underscore.
            Me.dcCompIva = New DataColumn("CompIva", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCompIva.MaxLength = 1
            ' CompIva takes ordinal 12, ahead of the main Comp block that starts at CompVers.
            MyBase.Columns.Add(Me.dcCompIva)

            Me.dcCompVO = New DataColumn("CompVO", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCompVO.MaxLength = 1
            ' CompVO takes ordinal 13, so ItemArray(13) reads it, while Comp_VO sits many
            ' positions later. Reading by position cannot confuse them, but reading by a mistyped
            ' name can.
            MyBase.Columns.Add(Me.dcCompVO)

            ' CalcISA is numeric (Int16) while ISA is a one-character string. The same stem does
            ' not mean the same type.
            Me.dcCalcISA = New DataColumn("CalcISA", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' CalcISA takes ordinal 14. Text such as "3" is converted to the number 3 on
            ' assignment, while "3a" throws because it cannot be parsed as a whole number.
            MyBase.Columns.Add(Me.dcCalcISA)

            Me.dcISA = New DataColumn("ISA", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' ISA allows one character. A two-character value such as "12" throws here, while
            ' CalcISA, just above, accepts 12 as a number.
            Me.dcISA.MaxLength = 1
            ' ISA takes ordinal 15.
            MyBase.Columns.Add(Me.dcISA)

            ' DaCalcolare is one character. It is independent of the numeric calculation columns
            ' such as CalcISA and Calcolo_Inte.
            Me.dcDaCalcolare = New DataColumn("DaCalcolare", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDaCalcolare.MaxLength = 1
            ' DaCalcolare takes ordinal 16.
            MyBase.Columns.Add(Me.dcDaCalcolare)

            ' SituazPart is the only two-character flag-like column in this part of the table. A
            ' third character is rejected.
            Me.dcSituazPart = New DataColumn("SituazPart", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSituazPart.MaxLength = 2
            ' SituazPart takes ordinal 17. It is the last column before the run of date, time and
            ' operator columns.
            MyBase.Columns.Add(Me.dcSituazPart)

            ' Var_Data, Var_Ora and Var_SiglaOp form the first date, time and operator triple,
            ' with widths 8, 6 and 10. The same shape repeats for Pre, Studi, Red, Ctrl and Sta.
            ' Nothing here makes the three members of a triple be set together.
            Me.dcVar_Data = New DataColumn("Var_Data", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' No column in this table has a DataType of DateTime, so date values live as plain
            ' strings. Sorting or comparing them in Select or a DataView follows string order, not
            ' calendar order, which agrees with calendar order only when every value uses the same
            ' fixed layout.
            Me.dcVar_Data.MaxLength = 8
            ' Var_Data takes ordinal 18.
            MyBase.Columns.Add(Me.dcVar_Data)

            Me.dcVar_Ora = New DataColumn("Var_Ora", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Var_Ora allows six characters, so six fit and seven throw. As a string, "9" and "09"
            ' are different values, and nothing pads a short value to full width.
            Me.dcVar_Ora.MaxLength = 6
            ' Var_Ora takes ordinal 19.
            MyBase.Columns.Add(Me.dcVar_Ora)

            ' Var_SiglaOp takes up to 10 characters, like every other SiglaOp column in the table.
            ' An 11-character operator code is rejected.
            Me.dcVar_SiglaOp = New DataColumn("Var_SiglaOp", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcVar_SiglaOp.MaxLength = 10
            ' Var_SiglaOp takes ordinal 20, closing the first triple.
            MyBase.Columns.Add(Me.dcVar_SiglaOp)

            ' The Pre triple repeats the Var_Data, Var_Ora and Var_SiglaOp widths exactly. Copying
            ' values between the two triples therefore never hits a length limit.
            Me.dcVar_DataPre = New DataColumn("Var_DataPre", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Beyond its length, nothing here checks the content of Var_DataPre. Any eight
            ' characters, letters included, are accepted, so validation of format must happen in
            ' the code that writes the value.
            Me.dcVar_DataPre.MaxLength = 8
            MyBase.Columns.Add(Me.dcVar_DataPre)

            Me.dcVar_OraPre = New DataColumn("Var_OraPre", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Var_OraPre allows six characters, the same as Var_Ora, so a time copied from the
            ' first triple fits exactly.
            Me.dcVar_OraPre.MaxLength = 6
            MyBase.Columns.Add(Me.dcVar_OraPre)

            Me.dcVar_SiglaOpPre = New DataColumn("Var_SiglaOpPre", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Var_SiglaOpPre allows ten characters, so any value already held in Var_SiglaOp fits
            ' here unchanged.
            Me.dcVar_SiglaOpPre.MaxLength = 10
            MyBase.Columns.Add(Me.dcVar_SiglaOpPre)

            ' The Studi triple has the same 8, 6 and 10 widths as the other triples.
            Me.dcVar_Data_Studi = New DataColumn("Var_Data_Studi", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' A filter such as Select("Var_Data_Studi IS NULL") finds only rows holding DBNull.
            ' Rows holding the empty string are not matched, so a filter for missing dates must
            ' test both conditions.
            Me.dcVar_Data_Studi.MaxLength = 8
            MyBase.Columns.Add(Me.dcVar_Data_Studi)

            Me.dcVar_Ora_Studi = New DataColumn("Var_Ora_Studi", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Var_Ora_Studi allows six characters. Joining an 8-character date and a 6-character
            ' time gives at most 14 characters, which is the longest combined value any of these
            ' pairs can produce.
            Me.dcVar_Ora_Studi.MaxLength = 6
            MyBase.Columns.Add(Me.dcVar_Ora_Studi)

            Me.dcVar_SiglaOp_Studi = New DataColumn("Var_SiglaOp_Studi", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Var_SiglaOp_Studi allows ten characters, the same as the other SiglaOp columns of
            ' the Var_ triples.
            Me.dcVar_SiglaOp_Studi.MaxLength = 10
            MyBase.Columns.Add(Me.dcVar_SiglaOp_Studi)

            ' The Red triple has the same 8, 6 and 10 widths as the other triples.
            Me.dcVar_Data_Red = New DataColumn("Var_Data_Red", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Var_Data_Red is the fourth 8-character date in the Var_ triples. Because the widths
            ' agree, a helper that copies one triple into another needs no per-column length
            ' checks.
            Me.dcVar_Data_Red.MaxLength = 8
            MyBase.Columns.Add(Me.dcVar_Data_Red)

            Me.dcVar_Ora_Red = New DataColumn("Var_Ora_Red", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Var_Ora_Red allows six characters, like every Ora column except OraVar.
            Me.dcVar_Ora_Red.MaxLength = 6
            MyBase.Columns.Add(Me.dcVar_Ora_Red)

            Me.dcVar_SiglaOp_Red = New DataColumn("Var_SiglaOp_Red", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Var_SiglaOp_Red allows ten characters and ends the Red triple.
            Me.dcVar_SiglaOp_Red.MaxLength = 10
            MyBase.Columns.Add(Me.dcVar_SiglaOp_Red)

            ' DatCtrl, OraCtrl and SiglaOpCtrl have the triple shape without the Var_ prefix. They
            ' must be looked up under these exact names.
            Me.dcDatCtrl = New DataColumn("DatCtrl", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' A lookup for "Var_DatCtrl" or "Var_Data_Ctrl" finds nothing. Columns(name) returns
            ' Nothing for an unknown name, while a DataRow indexer given that name throws
            ' ArgumentException, so the two ways of reading fail differently.
            Me.dcDatCtrl.MaxLength = 8
            MyBase.Columns.Add(Me.dcDatCtrl)

            Me.dcOraCtrl = New DataColumn("OraCtrl", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' OraCtrl allows six characters.
            Me.dcOraCtrl.MaxLength = 6
            MyBase.Columns.Add(Me.dcOraCtrl)

            Me.dcSiglaOpCtrl = New DataColumn("SiglaOpCtrl", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' SiglaOpCtrl allows ten characters, matching every other SiglaOp column in the table.
            Me.dcSiglaOpCtrl.MaxLength = 10
            MyBase.Columns.Add(Me.dcSiglaOpCtrl)

            ' Data_Sta, Ora_Sta and SiglaOp_Sta form another 8, 6 and 10 triple, this one with
            ' underscores in its names.
            Me.dcData_Sta = New DataColumn("Data_Sta", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' The name is Data_Sta, with no Var_ prefix and with the underscore before Sta. A name
            ' built from the Var_Data pattern, such as "Var_Data_Sta", finds no column.
            Me.dcData_Sta.MaxLength = 8
            MyBase.Columns.Add(Me.dcData_Sta)

            Me.dcOra_Sta = New DataColumn("Ora_Sta", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Ora_Sta allows six characters.
            Me.dcOra_Sta.MaxLength = 6
            MyBase.Columns.Add(Me.dcOra_Sta)

            Me.dcSiglaOp_Sta = New DataColumn("SiglaOp_Sta", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' SiglaOp_Sta allows ten characters and closes the Sta triple.
            Me.dcSiglaOp_Sta.MaxLength = 10
            MyBase.Columns.Add(Me.dcSiglaOp_Sta)

            ' DatVarForn and OraVarForn are a date and time pair. SiglaOp_Sca, which follows, is a
            ' separate 10-character operator column with no date or time of its own in this table.
            Me.dcDatVarForn = New DataColumn("DatVarForn", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' DatVarForn allows eight characters; its companion OraVarForn follows directly.
            Me.dcDatVarForn.MaxLength = 8
            MyBase.Columns.Add(Me.dcDatVarForn)

            Me.dcOraVarForn = New DataColumn("OraVarForn", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' OraVarForn allows six characters. DatVarFornTmp and OraVarFornTmp, added much later,
            ' have the same widths.
            Me.dcOraVarForn.MaxLength = 6
            MyBase.Columns.Add(Me.dcOraVarForn)

            Me.dcSiglaOp_Sca = New DataColumn("SiglaOp_Sca", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' SiglaOp_Sca puts the underscore before its suffix, like SiglaOp_Sta, while the Var_
            ' triples put it after the Var prefix. Lookups must follow each spelling as written.
            Me.dcSiglaOp_Sca.MaxLength = 10
            MyBase.Columns.Add(Me.dcSiglaOp_Sca)

            ' Contab, Imp and SC pairs carry only a date and a time, at widths 8 and 6. None of
            ' these three has an operator column.
            Me.dcVar_DataContab = New DataColumn("Var_DataContab", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' No operator column accompanies the Contab, Imp or SC pairs, so a copy routine
            ' written for the 8, 6 and 10 triples must skip its operator step for these three
            ' pairs.
            Me.dcVar_DataContab.MaxLength = 8
            MyBase.Columns.Add(Me.dcVar_DataContab)

            Me.dcVar_OraContab = New DataColumn("Var_OraContab", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Var_OraContab allows six characters.
            Me.dcVar_OraContab.MaxLength = 6
            MyBase.Columns.Add(Me.dcVar_OraContab)

            Me.dcVar_DataImp = New DataColumn("Var_DataImp", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Var_DataImp allows eight characters.
            Me.dcVar_DataImp.MaxLength = 8
            MyBase.Columns.Add(Me.dcVar_DataImp)

            Me.dcVar_OraImp = New DataColumn("Var_OraImp", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Var_OraImp allows six characters.
            Me.dcVar_OraImp.MaxLength = 6
            MyBase.Columns.Add(Me.dcVar_OraImp)

            Me.dcVar_DataSC = New DataColumn("Var_DataSC", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Var_DataSC allows eight characters.
            Me.dcVar_DataSC.MaxLength = 8
            MyBase.Columns.Add(Me.dcVar_DataSC)

            Me.dcVar_OraSC = New DataColumn("Var_OraSC", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Var_OraSC closes the run of date and time columns that began with Var_Data; the
            ' one-character Rich columns follow.
            Me.dcVar_OraSC.MaxLength = 6
            MyBase.Columns.Add(Me.dcVar_OraSC)

            ' RichVers opens the Rich block of one-character columns. The Comp block from CompVers
            ' uses mostly the same suffixes, but the two lists do not line up one to one. Comp has
            ' CR, V and Autocerti with no Rich counterpart, and RichVO matches both CompVO and
            ' Comp_VO by stem. Match the two sets by name, never by position.
            Me.dcRichVers = New DataColumn("RichVers", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Every Rich column allows exactly one character, so the empty string and a single
            ' character are the only non-null values they can hold.
            Me.dcRichVers.MaxLength = 1
            ' The Rich columns from RichVers to RichDirCam are added in one unbroken run, so their
            ' ordinals are consecutive. RichCU and RichIntCorr are the only Rich columns outside
            ' that run.
            MyBase.Columns.Add(Me.dcRichVers)

            Me.dcRichEre = New DataColumn("RichEre", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcRichEre.MaxLength = 1
            MyBase.Columns.Add(Me.dcRichEre)

            Me.dcRichFam = New DataColumn("RichFam", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcRichFam.MaxLength = 1
            MyBase.Columns.Add(Me.dcRichFam)

            Me.dcRichQuo = New DataColumn("RichQuo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcRichQuo.MaxLength = 1
            MyBase.Columns.Add(Me.dcRichQuo)

            Me.dcRichAC = New DataColumn("RichAC", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcRichAC.MaxLength = 1
            MyBase.Columns.Add(Me.dcRichAC)

            ' The single-letter Rich columns run A to X and skip the letters I, J, K, O, V and Y.
            ' Code building names such as "Rich" plus a letter must use only the letters present,
            ' or the lookup finds no column.
            Me.dcRichA = New DataColumn("RichA", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' RichA starts the single-letter run. A loop over "Rich" plus a letter should check
            ' that Columns(name) is not Nothing before using the result, since the run has gaps.
            Me.dcRichA.MaxLength = 1
            MyBase.Columns.Add(Me.dcRichA)

            Me.dcRichB = New DataColumn("RichB", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcRichB.MaxLength = 1
            MyBase.Columns.Add(Me.dcRichB)

            Me.dcRichC = New DataColumn("RichC", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcRichC.MaxLength = 1
            MyBase.Columns.Add(Me.dcRichC)

            Me.dcRichD = New DataColumn("RichD", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcRichD.MaxLength = 1
            MyBase.Columns.Add(Me.dcRichD)

            Me.dcRichE = New DataColumn("RichE", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcRichE.MaxLength = 1
            MyBase.Columns.Add(Me.dcRichE)

            Me.dcRichF = New DataColumn("RichF", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcRichF.MaxLength = 1
            MyBase.Columns.Add(Me.dcRichF)

            Me.dcRichG = New DataColumn("RichG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcRichG.MaxLength = 1
            MyBase.Columns.Add(Me.dcRichG)

            Me.dcRichH = New DataColumn("RichH", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcRichH.MaxLength = 1
            MyBase.Columns.Add(Me.dcRichH)

            Me.dcRichL = New DataColumn("RichL", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcRichL.MaxLength = 1
            MyBase.Columns.Add(Me.dcRichL)

            Me.dcRichM = New DataColumn("RichM", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcRichM.MaxLength = 1
            MyBase.Columns.Add(Me.dcRichM)

            Me.dcRichN = New DataColumn("RichN", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcRichN.MaxLength = 1
            MyBase.Columns.Add(Me.dcRichN)

            Me.dcRichP = New DataColumn("RichP", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcRichP.MaxLength = 1
            MyBase.Columns.Add(Me.dcRichP)

            Me.dcRichQ = New DataColumn("RichQ", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcRichQ.MaxLength = 1
            MyBase.Columns.Add(Me.dcRichQ)

            ' RichDI sits between RichQ and RichR. This breaks alphabetical order, so the column
            ' order here is not alphabetical.
            Me.dcRichDI = New DataColumn("RichDI", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' RichDI has two letters after the stem, so a loop that takes one letter per column
            ' never reaches it, even though it sits inside the single-letter run.
            Me.dcRichDI.MaxLength = 1
            MyBase.Columns.Add(Me.dcRichDI)

            Me.dcRichR = New DataColumn("RichR", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcRichR.MaxLength = 1
            MyBase.Columns.Add(Me.dcRichR)

            Me.dcRichS = New DataColumn("RichS", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcRichS.MaxLength = 1
            MyBase.Columns.Add(Me.dcRichS)

            Me.dcRichT = New DataColumn("RichT", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcRichT.MaxLength = 1
            MyBase.Columns.Add(Me.dcRichT)

            Me.dcRichU = New DataColumn("RichU", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcRichU.MaxLength = 1
            MyBase.Columns.Add(Me.dcRichU)

            Me.dcRichW = New DataColumn("RichW", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcRichW.MaxLength = 1
            MyBase.Columns.Add(Me.dcRichW)

            Me.dcRichX = New DataColumn("RichX", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcRichX.MaxLength = 1
            MyBase.Columns.Add(Me.dcRichX)

            ' RichIvs mixes case. Columns(name) falls back to a case-insensitive match when there
            ' is no exact one, so "RichIVS" also finds this column, but code comparing ColumnName
            ' strings with = must use the exact spelling.
            Me.dcRichIvs = New DataColumn("RichIvs", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcRichIvs.MaxLength = 1
            MyBase.Columns.Add(Me.dcRichIvs)

            Me.dcRichConPro = New DataColumn("RichConPro", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcRichConPro.MaxLength = 1
            MyBase.Columns.Add(Me.dcRichConPro)

            Me.dcRichFC = New DataColumn("RichFC", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcRichFC.MaxLength = 1
            MyBase.Columns.Add(Me.dcRichFC)

            Me.dcRichCE = New DataColumn("RichCE", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcRichCE.MaxLength = 1
            MyBase.Columns.Add(Me.dcRichCE)

            Me.dcRichTR = New DataColumn("RichTR", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcRichTR.MaxLength = 1
            MyBase.Columns.Add(Me.dcRichTR)

            ' RichComp belongs to the Rich run even though its name ends in Comp. It is not part
            ' of the Comp block that starts at CompVers.
            Me.dcRichComp = New DataColumn("RichComp", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcRichComp.MaxLength = 1
            MyBase.Columns.Add(Me.dcRichComp)

            ' RichLM allows one character; CompLM and Old_LM are its namesakes in the Comp and Old
            ' blocks.
            Me.dcRichLM = New DataColumn("RichLM", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcRichLM.MaxLength = 1
            MyBase.Columns.Add(Me.dcRichLM)

            ' RichAcconti, RichVO, RichxMille, RichLC, RichNR, RichDel and RichDirCam close the
            ' original Rich block. RichCU and RichIntCorr are added much later, so they have
            ' higher ordinals than the rest of the block.
            Me.dcRichAcconti = New DataColumn("RichAcconti", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcRichAcconti.MaxLength = 1
            MyBase.Columns.Add(Me.dcRichAcconti)

            Me.dcRichVO = New DataColumn("RichVO", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcRichVO.MaxLength = 1
            MyBase.Columns.Add(Me.dcRichVO)

            ' The lowercase x in RichxMille is part of the name. CompxMille and Old_xMille follow
            ' the same spelling.
            Me.dcRichxMille = New DataColumn("RichxMille", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' RichxMille allows one character, like its neighbours.
            Me.dcRichxMille.MaxLength = 1
            MyBase.Columns.Add(Me.dcRichxMille)

            Me.dcRichLC = New DataColumn("RichLC", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcRichLC.MaxLength = 1
            ' RichLC allows one character.
            MyBase.Columns.Add(Me.dcRichLC)

            Me.dcRichNR = New DataColumn("RichNR", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcRichNR.MaxLength = 1
            MyBase.Columns.Add(Me.dcRichNR)

            Me.dcRichDel = New DataColumn("RichDel", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcRichDel.MaxLength = 1
            ' RichDel allows one character. The Old block has no Del column, so a copy from Rich
            ' to Old has nowhere to put this value.
            MyBase.Columns.Add(Me.dcRichDel)

            Me.dcRichDirCam = New DataColumn("RichDirCam", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcRichDirCam.MaxLength = 1
            ' RichDirCam is the last column of the unbroken Rich run; CompVers is added directly
            ' after it.
            MyBase.Columns.Add(Me.dcRichDirCam)

            ' CompVers opens the Comp block. CompFamLM, CompFamF, CompFamG and CompFamD are extra
            ' columns with no Rich equivalents.
            Me.dcCompVers = New DataColumn("CompVers", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' CompVers starts the Comp run, which continues without a break to CompDirCam and then
            ' flows straight into the _F columns.
            Me.dcCompVers.MaxLength = 1
            MyBase.Columns.Add(Me.dcCompVers)

            Me.dcCompFamLM = New DataColumn("CompFamLM", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCompFamLM.MaxLength = 1
            ' CompFamLM allows one character.
            MyBase.Columns.Add(Me.dcCompFamLM)

            Me.dcCompFamF = New DataColumn("CompFamF", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCompFamF.MaxLength = 1
            MyBase.Columns.Add(Me.dcCompFamF)

            Me.dcCompFamG = New DataColumn("CompFamG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCompFamG.MaxLength = 1
            MyBase.Columns.Add(Me.dcCompFamG)

            Me.dcCompFamD = New DataColumn("CompFamD", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCompFamD.MaxLength = 1
            ' CompFamD allows one character and ends the four CompFam columns with a suffix
            ' letter.
            MyBase.Columns.Add(Me.dcCompFamD)

            ' CompV has no RichV partner, even though CompV_F exists later in the table.
            Me.dcCompV = New DataColumn("CompV", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCompV.MaxLength = 1
            MyBase.Columns.Add(Me.dcCompV)

            Me.dcCompEre = New DataColumn("CompEre", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCompEre.MaxLength = 1
            ' CompEre allows one character and matches RichEre by stem.
            MyBase.Columns.Add(Me.dcCompEre)

            Me.dcCompFam = New DataColumn("CompFam", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCompFam.MaxLength = 1
            MyBase.Columns.Add(Me.dcCompFam)

            Me.dcCompQuo = New DataColumn("CompQuo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCompQuo.MaxLength = 1
            ' CompQuo allows one character and matches RichQuo by stem.
            MyBase.Columns.Add(Me.dcCompQuo)

            Me.dcCompAC = New DataColumn("CompAC", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCompAC.MaxLength = 1
            MyBase.Columns.Add(Me.dcCompAC)

            ' CompA starts the single-letter Comp run, which skips the same letters as the Rich
            ' run: I, J, K, O, V and Y. CompV, added above, stands outside this run.
            Me.dcCompA = New DataColumn("CompA", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCompA.MaxLength = 1
            MyBase.Columns.Add(Me.dcCompA)

            Me.dcCompB = New DataColumn("CompB", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCompB.MaxLength = 1
            MyBase.Columns.Add(Me.dcCompB)

            Me.dcCompC = New DataColumn("CompC", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCompC.MaxLength = 1
            MyBase.Columns.Add(Me.dcCompC)

            Me.dcCompD = New DataColumn("CompD", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCompD.MaxLength = 1
            MyBase.Columns.Add(Me.dcCompD)

            Me.dcCompE = New DataColumn("CompE", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCompE.MaxLength = 1
            MyBase.Columns.Add(Me.dcCompE)

            Me.dcCompF = New DataColumn("CompF", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCompF.MaxLength = 1
            ' CompF allows one character.
            MyBase.Columns.Add(Me.dcCompF)

            Me.dcCompG = New DataColumn("CompG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCompG.MaxLength = 1
            MyBase.Columns.Add(Me.dcCompG)

            Me.dcCompH = New DataColumn("CompH", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCompH.MaxLength = 1
            MyBase.Columns.Add(Me.dcCompH)

            Me.dcCompL = New DataColumn("CompL", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCompL.MaxLength = 1
            MyBase.Columns.Add(Me.dcCompL)

            Me.dcCompM = New DataColumn("CompM", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCompM.MaxLength = 1
            MyBase.Columns.Add(Me.dcCompM)

            Me.dcCompN = New DataColumn("CompN", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCompN.MaxLength = 1
            MyBase.Columns.Add(Me.dcCompN)

            Me.dcCompP = New DataColumn("CompP", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCompP.MaxLength = 1
            MyBase.Columns.Add(Me.dcCompP)

            Me.dcCompQ = New DataColumn("CompQ", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCompQ.MaxLength = 1
            MyBase.Columns.Add(Me.dcCompQ)

            Me.dcCompR = New DataColumn("CompR", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCompR.MaxLength = 1
            MyBase.Columns.Add(Me.dcCompR)

            Me.dcCompS = New DataColumn("CompS", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCompS.MaxLength = 1
            MyBase.Columns.Add(Me.dcCompS)

            Me.dcCompT = New DataColumn("CompT", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCompT.MaxLength = 1
            MyBase.Columns.Add(Me.dcCompT)

            Me.dcCompU = New DataColumn("CompU", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCompU.MaxLength = 1
            MyBase.Columns.Add(Me.dcCompU)

            Me.dcCompW = New DataColumn("CompW", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCompW.MaxLength = 1
            MyBase.Columns.Add(Me.dcCompW)

            Me.dcCompX = New DataColumn("CompX", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCompX.MaxLength = 1
            ' CompX ends the single-letter Comp run.
            MyBase.Columns.Add(Me.dcCompX)

            Me.dcCompIvs = New DataColumn("CompIvs", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCompIvs.MaxLength = 1
            MyBase.Columns.Add(Me.dcCompIvs)

            Me.dcCompConPro = New DataColumn("CompConPro", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCompConPro.MaxLength = 1
            MyBase.Columns.Add(Me.dcCompConPro)

            Me.dcCompFC = New DataColumn("CompFC", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCompFC.MaxLength = 1
            MyBase.Columns.Add(Me.dcCompFC)

            ' CompCR is in the Comp block but has no RichCR.
            Me.dcCompCR = New DataColumn("CompCR", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' CompCR sits between CompFC and CompDI. In the Rich run, RichDI comes right after
            ' RichQ, so the two-letter columns are ordered differently in the two blocks.
            Me.dcCompCR.MaxLength = 1
            MyBase.Columns.Add(Me.dcCompCR)

            Me.dcCompDI = New DataColumn("CompDI", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCompDI.MaxLength = 1
            MyBase.Columns.Add(Me.dcCompDI)

            Me.dcCompCE = New DataColumn("CompCE", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCompCE.MaxLength = 1
            MyBase.Columns.Add(Me.dcCompCE)

            Me.dcCompTR = New DataColumn("CompTR", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCompTR.MaxLength = 1
            MyBase.Columns.Add(Me.dcCompTR)

            Me.dcCompComp = New DataColumn("CompComp", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCompComp.MaxLength = 1
            MyBase.Columns.Add(Me.dcCompComp)

            Me.dcCompLM = New DataColumn("CompLM", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCompLM.MaxLength = 1
            ' CompLM allows one character.
            MyBase.Columns.Add(Me.dcCompLM)

            Me.dcCompAcconti = New DataColumn("CompAcconti", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCompAcconti.MaxLength = 1
            ' CompAcconti allows one character and matches RichAcconti by stem.
            MyBase.Columns.Add(Me.dcCompAcconti)

            ' CompAutocerti has no Rich partner. Old_Autocerti is its counterpart in the Old
            ' block.
            Me.dcCompAutocerti = New DataColumn("CompAutocerti", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCompAutocerti.MaxLength = 1
            MyBase.Columns.Add(Me.dcCompAutocerti)

            ' Comp_VO and CompVO at the top of the table are two distinct columns. Writing to one
            ' leaves the other unchanged.
            Me.dcComp_VO = New DataColumn("Comp_VO", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_VO.MaxLength = 1
            MyBase.Columns.Add(Me.dcComp_VO)

            Me.dcCompxMille = New DataColumn("CompxMille", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' CompxMille keeps the lowercase x. Because Columns(name) falls back to a
            ' case-insensitive match, "CompXMille" still finds it, but an exact string comparison
            ' does not.
            Me.dcCompxMille.MaxLength = 1
            MyBase.Columns.Add(Me.dcCompxMille)

            Me.dcCompLC = New DataColumn("CompLC", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCompLC.MaxLength = 1
            MyBase.Columns.Add(Me.dcCompLC)

            Me.dcCompNR = New DataColumn("CompNR", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCompNR.MaxLength = 1
            ' CompNR allows one character.
            MyBase.Columns.Add(Me.dcCompNR)

            Me.dcCompDel = New DataColumn("CompDel", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCompDel.MaxLength = 1
            ' CompDel allows one character.
            MyBase.Columns.Add(Me.dcCompDel)

            Me.dcCompDirCam = New DataColumn("CompDirCam", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCompDirCam.MaxLength = 1
            ' CompDirCam ends the plain Comp run. The next Add starts the _F columns, so code that
            ' walks ordinals from CompVers must stop here by name, not by a fixed count.
            MyBase.Columns.Add(Me.dcCompDirCam)

            ' CompA_F opens the _F block. It covers A, B, C, CR, D, E, F, FC, CP, Fam, G, H, L,
            ' LC, M, N, NR, P, Q, R, S, T, U, V, W, X, CE, TR, LM and DI, in this order, which is
            ' not the order of the plain Comp columns. CompCP_F has no plain CompCP column.
            Me.dcCompA_F = New DataColumn("CompA_F", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Each _F column is a separate one-character column. Nothing copies CompA into CompA_F
            ' or back, so the two can hold different values.
            Me.dcCompA_F.MaxLength = 1
            MyBase.Columns.Add(Me.dcCompA_F)

            Me.dcCompB_F = New DataColumn("CompB_F", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCompB_F.MaxLength = 1
            ' CompB_F allows one character.
            MyBase.Columns.Add(Me.dcCompB_F)

            Me.dcCompC_F = New DataColumn("CompC_F", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCompC_F.MaxLength = 1
            MyBase.Columns.Add(Me.dcCompC_F)

            Me.dcCompCR_F = New DataColumn("CompCR_F", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCompCR_F.MaxLength = 1
            MyBase.Columns.Add(Me.dcCompCR_F)

            Me.dcCompD_F = New DataColumn("CompD_F", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCompD_F.MaxLength = 1
            MyBase.Columns.Add(Me.dcCompD_F)

            Me.dcCompE_F = New DataColumn("CompE_F", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCompE_F.MaxLength = 1
            MyBase.Columns.Add(Me.dcCompE_F)

            Me.dcCompF_F = New DataColumn("CompF_F", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCompF_F.MaxLength = 1
            ' CompF_F allows one character.
            MyBase.Columns.Add(Me.dcCompF_F)

            Me.dcCompFC_F = New DataColumn("CompFC_F", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCompFC_F.MaxLength = 1
            MyBase.Columns.Add(Me.dcCompFC_F)

            ' CompCP_F is the only _F column with no plain Comp column of the same stem.
            Me.dcCompCP_F = New DataColumn("CompCP_F", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCompCP_F.MaxLength = 1
            MyBase.Columns.Add(Me.dcCompCP_F)

            Me.dcCompFam_F = New DataColumn("CompFam_F", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' CompFam_F follows CompCP_F, while in the plain Comp run CompFam comes early, after
            ' CompEre. Mapping one run onto the other by position goes wrong here.
            Me.dcCompFam_F.MaxLength = 1
            MyBase.Columns.Add(Me.dcCompFam_F)

            Me.dcCompG_F = New DataColumn("CompG_F", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCompG_F.MaxLength = 1
            MyBase.Columns.Add(Me.dcCompG_F)

            Me.dcCompH_F = New DataColumn("CompH_F", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCompH_F.MaxLength = 1
            MyBase.Columns.Add(Me.dcCompH_F)

            Me.dcCompL_F = New DataColumn("CompL_F", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCompL_F.MaxLength = 1
            MyBase.Columns.Add(Me.dcCompL_F)

            Me.dcCompLC_F = New DataColumn("CompLC_F", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCompLC_F.MaxLength = 1
            ' CompLC_F allows one character.
            MyBase.Columns.Add(Me.dcCompLC_F)

            Me.dcCompM_F = New DataColumn("CompM_F", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCompM_F.MaxLength = 1
            MyBase.Columns.Add(Me.dcCompM_F)

            Me.dcCompN_F = New DataColumn("CompN_F", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCompN_F.MaxLength = 1
            MyBase.Columns.Add(Me.dcCompN_F)

            Me.dcCompNR_F = New DataColumn("CompNR_F", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCompNR_F.MaxLength = 1
            ' CompNR_F allows one character.
            MyBase.Columns.Add(Me.dcCompNR_F)

            Me.dcCompP_F = New DataColumn("CompP_F", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCompP_F.MaxLength = 1
            MyBase.Columns.Add(Me.dcCompP_F)

            Me.dcCompQ_F = New DataColumn("CompQ_F", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCompQ_F.MaxLength = 1
            MyBase.Columns.Add(Me.dcCompQ_F)

            Me.dcCompR_F = New DataColumn("CompR_F", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCompR_F.MaxLength = 1
            MyBase.Columns.Add(Me.dcCompR_F)

            Me.dcCompS_F = New DataColumn("CompS_F", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCompS_F.MaxLength = 1
            MyBase.Columns.Add(Me.dcCompS_F)

            Me.dcCompT_F = New DataColumn("CompT_F", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCompT_F.MaxLength = 1
            MyBase.Columns.Add(Me.dcCompT_F)

            Me.dcCompU_F = New DataColumn("CompU_F", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCompU_F.MaxLength = 1
            MyBase.Columns.Add(Me.dcCompU_F)

            ' CompV_F sits between CompU_F and CompW_F. The plain CompV sits before CompEre, so
            ' only the _F run places V in letter order.
            Me.dcCompV_F = New DataColumn("CompV_F", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCompV_F.MaxLength = 1
            MyBase.Columns.Add(Me.dcCompV_F)

            Me.dcCompW_F = New DataColumn("CompW_F", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCompW_F.MaxLength = 1
            MyBase.Columns.Add(Me.dcCompW_F)

            Me.dcCompX_F = New DataColumn("CompX_F", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCompX_F.MaxLength = 1
            MyBase.Columns.Add(Me.dcCompX_F)

            Me.dcCompCE_F = New DataColumn("CompCE_F", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCompCE_F.MaxLength = 1
            MyBase.Columns.Add(Me.dcCompCE_F)

            Me.dcCompTR_F = New DataColumn("CompTR_F", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCompTR_F.MaxLength = 1
            MyBase.Columns.Add(Me.dcCompTR_F)

            Me.dcCompLM_F = New DataColumn("CompLM_F", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCompLM_F.MaxLength = 1
            ' CompLM_F allows one character.
            MyBase.Columns.Add(Me.dcCompLM_F)

            Me.dcCompDI_F = New DataColumn("CompDI_F", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCompDI_F.MaxLength = 1
            ' CompDI_F closes the _F run. The next column, NumIntSTS, is Int16.
            MyBase.Columns.Add(Me.dcCompDI_F)

            ' NumIntSTS is an Int16, limited to -32768 to 32767, and is DBNull until set.
            Me.dcNumIntSTS = New DataColumn("NumIntSTS", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumIntSTS)

            ' TipoStampa is one character. DisplaySt, which follows, is 18 characters. The two are
            ' independent.
            Me.dcTipoStampa = New DataColumn("TipoStampa", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' TipoStampa allows one character. Code comparing values with = sees "A" and "a" as
            ' different, while Select filters follow the table's CaseSensitive setting.
            Me.dcTipoStampa.MaxLength = 1
            MyBase.Columns.Add(Me.dcTipoStampa)

            ' DisplaySt is the widest print-related text, at 18 characters. A 19-character value
            ' throws.
            Me.dcDisplaySt = New DataColumn("DisplaySt", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDisplaySt.MaxLength = 18
            MyBase.Columns.Add(Me.dcDisplaySt)

            ' M740Impegno is separate from M740Impegno5_8 further down. The two are not kept
            ' equal.
            Me.dcM740Impegno = New DataColumn("M740Impegno", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcM740Impegno.MaxLength = 1
            MyBase.Columns.Add(Me.dcM740Impegno)

            ' NumBase opens the Num block of counters. Most are Int16, so any count above 32767
            ' throws on assignment. An unset counter is DBNull, not 0, so sums or comparisons must
            ' treat DBNull before converting.
            Me.dcNumBase = New DataColumn("NumBase", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumBase)

            Me.dcNumTer = New DataColumn("NumTer", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' NumTer is Int16 and DBNull until set.
            MyBase.Columns.Add(Me.dcNumTer)

            Me.dcNumFab = New DataColumn("NumFab", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumFab)

            ' NumC accepts -32768 to 32767. A negative count is not rejected, because the column
            ' has no range check beyond its type.
            Me.dcNumC = New DataColumn("NumC", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumC)

            ' NumeroRighiC4 is spelled out in full, unlike the NumRighi columns further down. It
            ' needs its exact name for lookups.
            Me.dcNumeroRighiC4 = New DataColumn("NumeroRighiC4", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumeroRighiC4)

            Me.dcNumFam = New DataColumn("NumFam", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' NumFam is Int16, while NumIns_Fam further down is Int64, so the same suffix does not
            ' mean the same range.
            MyBase.Columns.Add(Me.dcNumFam)

            Me.dcNumP = New DataColumn("NumP", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumP)

            Me.dcNumV = New DataColumn("NumV", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' NumV is Int16.
            MyBase.Columns.Add(Me.dcNumV)

            Me.dcNumCR = New DataColumn("NumCR", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumCR)

            Me.dcNumDI = New DataColumn("NumDI", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' NumDI is Int16.
            MyBase.Columns.Add(Me.dcNumDI)

            ' NumCR_IV_Ab, NumCR_IV_Altri, NumCR_V and NumCR_XII are separate Int16 counters.
            ' Nothing makes them add up to NumCR.
            Me.dcNumCR_IV_Ab = New DataColumn("NumCR_IV_Ab", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' A lookup for "NumCRIVAb" finds nothing. Columns(name) forgives only differences of
            ' letter case, not missing underscores.
            MyBase.Columns.Add(Me.dcNumCR_IV_Ab)

            Me.dcNumCR_IV_Altri = New DataColumn("NumCR_IV_Altri", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumCR_IV_Altri)

            Me.dcNumCR_V = New DataColumn("NumCR_V", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumCR_V)

            Me.dcNumCR_XII = New DataColumn("NumCR_XII", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumCR_XII)

            Me.dcNumD = New DataColumn("NumD", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumD)

            Me.dcNumE = New DataColumn("NumE", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' NumE is Int16.
            MyBase.Columns.Add(Me.dcNumE)

            Me.dcNumF = New DataColumn("NumF", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumF)

            Me.dcNumG = New DataColumn("NumG", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumG)

            Me.dcNumH = New DataColumn("NumH", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' NumH is Int16 and independent of the two NumHSez counters after it.
            MyBase.Columns.Add(Me.dcNumH)

            ' NumHSezI and NumHSezII are independent of NumH. No column here is computed from the
            ' others.
            Me.dcNumHSezI = New DataColumn("NumHSezI", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumHSezI)

            Me.dcNumHSezII = New DataColumn("NumHSezII", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumHSezII)

            Me.dcNumL = New DataColumn("NumL", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' NumL is Int16; the numbered NumL counters follow directly.
            MyBase.Columns.Add(Me.dcNumL)

            ' NumL1 through NumL27 cover only 1, 2, 4, 10, 14, 15, 16, 25, 26 and 27. A name built
            ' for any other number finds no column.
            Me.dcNumL1 = New DataColumn("NumL1", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' Sorted as text, NumL10 comes before NumL2, so code that lists these columns by
            ' sorting their names should not expect numeric order.
            MyBase.Columns.Add(Me.dcNumL1)

            Me.dcNumL2 = New DataColumn("NumL2", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumL2)

            Me.dcNumL4 = New DataColumn("NumL4", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumL4)

            Me.dcNumL10 = New DataColumn("NumL10", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumL10)

            Me.dcNumL14 = New DataColumn("NumL14", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumL14)

            Me.dcNumL15 = New DataColumn("NumL15", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' NumL15 is Int16.
            MyBase.Columns.Add(Me.dcNumL15)

            Me.dcNumL16 = New DataColumn("NumL16", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumL16)

            Me.dcNumL25 = New DataColumn("NumL25", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumL25)

            Me.dcNumL26 = New DataColumn("NumL26", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumL26)

            Me.dcNumL27 = New DataColumn("NumL27", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' NumL27 is the last numbered L counter; NumM follows.
            MyBase.Columns.Add(Me.dcNumL27)

            Me.dcNumM = New DataColumn("NumM", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' NumM is Int16. Its section counters are split between the group just below and a
            ' second group much later.
            MyBase.Columns.Add(Me.dcNumM)

            ' The NumMSez_RM columns are split between this group (RM33, RM61, IIIB, RM81, RM82)
            ' and a second group after NumRighiCSezI (RM1 to RM91 and RM_Altri). Their ordinals
            ' are therefore not contiguous.
            Me.dcNumMSez_RM33 = New DataColumn("NumMSez_RM33", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumMSez_RM33)

            Me.dcNumMSez_RM61 = New DataColumn("NumMSez_RM61", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumMSez_RM61)

            Me.dcNumMSez_IIIB = New DataColumn("NumMSez_IIIB", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' NumMSez_IIIB has no RM in its name, unlike the RM counters on either side of it.
            MyBase.Columns.Add(Me.dcNumMSez_IIIB)

            Me.dcNumMSez_RM81 = New DataColumn("NumMSez_RM81", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumMSez_RM81)

            Me.dcNumMSez_RM82 = New DataColumn("NumMSez_RM82", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' NumMSez_RM82 ends the first RM group. The next group starts only after
            ' NumRighiCSezI, many positions later.
            MyBase.Columns.Add(Me.dcNumMSez_RM82)

            Me.dcNumQ = New DataColumn("NumQ", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumQ)

            Me.dcNumQSezIII = New DataColumn("NumQSezIII", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' NumQSezIII is independent of NumQ; nothing sums section counters into their letter
            ' total.
            MyBase.Columns.Add(Me.dcNumQSezIII)

            Me.dcNumR = New DataColumn("NumR", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumR)

            Me.dcNumS = New DataColumn("NumS", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' NumS is Int16 and separate from every NumS_ counter that follows.
            MyBase.Columns.Add(Me.dcNumS)

            ' The NumS_ counters are all Int16. Variants for the same letter, such as NumS_F,
            ' NumS_F_RS23, NumS_F_Perd, NumS_F_Qua, NumS_F_Tras, NumS_F_Agr, NumS_F_RS, NumS_F_CFC
            ' and NumS_F_ZES, are independent columns with no total enforced between them.
            Me.dcNumS_D = New DataColumn("NumS_D", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumS_D)

            Me.dcNumS_E = New DataColumn("NumS_E", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumS_E)

            Me.dcNumS_F = New DataColumn("NumS_F", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumS_F)

            Me.dcNumS_G = New DataColumn("NumS_G", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumS_G)

            Me.dcNumS_H = New DataColumn("NumS_H", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' NumS_H is Int16.
            MyBase.Columns.Add(Me.dcNumS_H)

            Me.dcNumS_F_RS23 = New DataColumn("NumS_F_RS23", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumS_F_RS23)

            ' NumS_G_RS22 uses 22 while its F, H and LM neighbours use 23, so a name built with
            ' one suffix for every letter misses it.
            Me.dcNumS_G_RS22 = New DataColumn("NumS_G_RS22", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumS_G_RS22)

            Me.dcNumS_H_RS23 = New DataColumn("NumS_H_RS23", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumS_H_RS23)

            Me.dcNumS_LM_RS23 = New DataColumn("NumS_LM_RS23", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumS_LM_RS23)

            Me.dcNumS_LM = New DataColumn("NumS_LM", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' NumS_LM is added after NumS_LM_RS23, not before it.
            MyBase.Columns.Add(Me.dcNumS_LM)

            Me.dcNumS_LM_ObbInfo = New DataColumn("NumS_LM_ObbInfo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumS_LM_ObbInfo)

            ' The _Perd counters cover D, E, F, G, H and LM, so a loop over these six stems finds
            ' every one of them.
            Me.dcNumS_D_Perd = New DataColumn("NumS_D_Perd", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumS_D_Perd)

            Me.dcNumS_E_Perd = New DataColumn("NumS_E_Perd", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' NumS_E_Perd is Int16.
            MyBase.Columns.Add(Me.dcNumS_E_Perd)

            Me.dcNumS_F_Perd = New DataColumn("NumS_F_Perd", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumS_F_Perd)

            Me.dcNumS_G_Perd = New DataColumn("NumS_G_Perd", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumS_G_Perd)

            Me.dcNumS_H_Perd = New DataColumn("NumS_H_Perd", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumS_H_Perd)

            Me.dcNumS_LM_Perd = New DataColumn("NumS_LM_Perd", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumS_LM_Perd)

            ' The _Qua counters cover only E, F, G and LM; there is no NumS_D_Qua or NumS_H_Qua.
            Me.dcNumS_E_Qua = New DataColumn("NumS_E_Qua", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumS_E_Qua)

            Me.dcNumS_F_Qua = New DataColumn("NumS_F_Qua", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumS_F_Qua)

            Me.dcNumS_G_Qua = New DataColumn("NumS_G_Qua", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' NumS_G_Qua is Int16.
            MyBase.Columns.Add(Me.dcNumS_G_Qua)

            Me.dcNumS_LM_Qua = New DataColumn("NumS_LM_Qua", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumS_LM_Qua)

            ' NumS_F_Tras and NumS_G_Trasp differ in spelling. A name built from one pattern
            ' misses the other.
            Me.dcNumS_F_Tras = New DataColumn("NumS_F_Tras", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumS_F_Tras)

            Me.dcNumS_G_Trasp = New DataColumn("NumS_G_Trasp", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumS_G_Trasp)

            ' The _Agr counters cover D, F, G and LM and skip E and H. NumS_ImpAgr, after them, is
            ' a separate counter.
            Me.dcNumS_D_Agr = New DataColumn("NumS_D_Agr", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumS_D_Agr)

            Me.dcNumS_F_Agr = New DataColumn("NumS_F_Agr", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumS_F_Agr)

            Me.dcNumS_G_Agr = New DataColumn("NumS_G_Agr", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumS_G_Agr)

            Me.dcNumS_LM_Agr = New DataColumn("NumS_LM_Agr", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' NumS_LM_Agr is Int16.
            MyBase.Columns.Add(Me.dcNumS_LM_Agr)

            Me.dcNumS_ImpAgr = New DataColumn("NumS_ImpAgr", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' NumS_ImpAgr is Int16.
            MyBase.Columns.Add(Me.dcNumS_ImpAgr)

            ' The NumS_Righi counters are Int16 like the rest. Later additions to this family
            ' (S490, PatentBox, S147, S37c20, S494) sit near the end of the table, not here.
            Me.dcNumS_RighiS33 = New DataColumn("NumS_RighiS33", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumS_RighiS33)

            Me.dcNumS_RighiS37 = New DataColumn("NumS_RighiS37", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumS_RighiS37)

            Me.dcNumS_RighiS280 = New DataColumn("NumS_RighiS280", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' NumS_RighiS280 is Int16.
            MyBase.Columns.Add(Me.dcNumS_RighiS280)

            Me.dcNumS_RighiS401 = New DataColumn("NumS_RighiS401", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumS_RighiS401)

            Me.dcNumS_RighiS402 = New DataColumn("NumS_RighiS402", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumS_RighiS402)

            ' NumS_RighiRAI is Int16.
            Me.dcNumS_RighiRAI = New DataColumn("NumS_RighiRAI", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumS_RighiRAI)

            Me.dcNumS_RighiObbInfo = New DataColumn("NumS_RighiObbInfo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumS_RighiObbInfo)

            ' The unnumbered _RS counters cover E, F and G, while the numbered RS23 and RS22
            ' counters cover F, G, H and LM. The two sets overlap only on F and G.
            Me.dcNumS_E_RS = New DataColumn("NumS_E_RS", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumS_E_RS)

            Me.dcNumS_F_RS = New DataColumn("NumS_F_RS", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumS_F_RS)

            ' NumS_G_RS is Int16.
            Me.dcNumS_G_RS = New DataColumn("NumS_G_RS", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumS_G_RS)

            ' The _CFC counters cover F, G and LM only.
            Me.dcNumS_F_CFC = New DataColumn("NumS_F_CFC", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumS_F_CFC)

            Me.dcNumS_G_CFC = New DataColumn("NumS_G_CFC", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumS_G_CFC)

            Me.dcNumS_LM_CFC = New DataColumn("NumS_LM_CFC", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumS_LM_CFC)

            Me.dcNumT = New DataColumn("NumT", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumT)

            ' NumTSezIII is Int16 and independent of NumT.
            Me.dcNumTSezIII = New DataColumn("NumTSezIII", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumTSezIII)

            Me.dcNumU = New DataColumn("NumU", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumU)

            Me.dcNumUSezI = New DataColumn("NumUSezI", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumUSezI)

            ' The NumUSez counters are SezI, SezIIIA, SezIIIB and three SezIIIC counters with _3,
            ' _4 and _5. There is no SezII counter for U.
            Me.dcNumUSezIIIA = New DataColumn("NumUSezIIIA", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumUSezIIIA)

            Me.dcNumUSezIIIB = New DataColumn("NumUSezIIIB", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' NumUSezIIIB is Int16.
            MyBase.Columns.Add(Me.dcNumUSezIIIB)

            ' NumUSezIIIC_3, _4 and _5 are three separate Int16 counters under the same section
            ' stem.
            Me.dcNumUSezIIIC_3 = New DataColumn("NumUSezIIIC_3", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumUSezIIIC_3)

            Me.dcNumUSezIIIC_4 = New DataColumn("NumUSezIIIC_4", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' NumUSezIIIC_4 is Int16.
            MyBase.Columns.Add(Me.dcNumUSezIIIC_4)

            Me.dcNumUSezIIIC_5 = New DataColumn("NumUSezIIIC_5", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumUSezIIIC_5)

            Me.dcNumW = New DataColumn("NumW", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumW)

            Me.dcNumAC = New DataColumn("NumAC", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' NumAC is Int16.
            MyBase.Columns.Add(Me.dcNumAC)

            Me.dcNumFC = New DataColumn("NumFC", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumFC)

            Me.dcNumCE = New DataColumn("NumCE", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' NumCE is Int16.
            MyBase.Columns.Add(Me.dcNumCE)

            Me.dcNumCESezI = New DataColumn("NumCESezI", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumCESezI)

            ' The NumCESez counters (SezI, SezI_B, SezII, SezII_B, SezII_C) are independent.
            ' Nothing ties them to NumCE.
            Me.dcNumCESezI_B = New DataColumn("NumCESezI_B", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumCESezI_B)

            Me.dcNumCESezII = New DataColumn("NumCESezII", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumCESezII)

            Me.dcNumCESezII_B = New DataColumn("NumCESezII_B", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumCESezII_B)

            Me.dcNumCESezII_C = New DataColumn("NumCESezII_C", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumCESezII_C)

            Me.dcNumTR = New DataColumn("NumTR", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' NumTR is Int16.
            MyBase.Columns.Add(Me.dcNumTR)

            Me.dcNumLM = New DataColumn("NumLM", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' NumLM ends this run of counters; the NumMod counters follow.
            MyBase.Columns.Add(Me.dcNumLM)

            ' The NumMod counters are Int16, the same as the plain Num counters.
            Me.dcNumModFam = New DataColumn("NumModFam", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumModFam)

            Me.dcNumModP = New DataColumn("NumModP", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' NumModP is Int16.
            MyBase.Columns.Add(Me.dcNumModP)

            Me.dcNumModLC = New DataColumn("NumModLC", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumModLC)

            Me.dcNumModNR = New DataColumn("NumModNR", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' NumModNR is Int16 and separate from NumModNRSezIII, added later.
            MyBase.Columns.Add(Me.dcNumModNR)

            ' NumCP is the plain counter for CP. Its four NumCP_R counters appear much later,
            ' after NumIns_RP83.
            Me.dcNumCP = New DataColumn("NumCP", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumCP)

            ' NumIns_Fam is the first Int64 column. Several NumIns counters use Int64 and others
            ' use Int16, so the safe range depends on the column. 40000 fits here but throws in an
            ' Int16 NumIns column such as NumIns_RP4.
            Me.dcNumIns_Fam = New DataColumn("NumIns_Fam", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumIns_Fam)

            Me.dcNumIns_Ter = New DataColumn("NumIns_Ter", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Int64 reaches 9223372036854775807, so any Int16 value copied into these counters
            ' fits. Copying back into an Int16 column throws once the value passes 32767, for
            ' example 40000.
            MyBase.Columns.Add(Me.dcNumIns_Ter)

            Me.dcNumIns_Fab = New DataColumn("NumIns_Fab", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' NumIns_Fab is Int64.
            MyBase.Columns.Add(Me.dcNumIns_Fab)

            ' NumRighiRACont and NumRighiRBCont are Int16, unlike the Int64 NumIns columns around
            ' them.
            Me.dcNumRighiRACont = New DataColumn("NumRighiRACont", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumRighiRACont)

            Me.dcNumRighiRBCont = New DataColumn("NumRighiRBCont", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumRighiRBCont)

            Me.dcNumIns_Part = New DataColumn("NumIns_Part", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumIns_Part)

            Me.dcNumIns_PartII = New DataColumn("NumIns_PartII", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' NumIns_PartII is Int64.
            MyBase.Columns.Add(Me.dcNumIns_PartII)

            Me.dcNumIns_RR_Art = New DataColumn("NumIns_RR_Art", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' NumIns_RR_Art is Int64.
            MyBase.Columns.Add(Me.dcNumIns_RR_Art)

            Me.dcNumIns_RR_Prof = New DataColumn("NumIns_RR_Prof", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumIns_RR_Prof)

            Me.dcNumIns_RW = New DataColumn("NumIns_RW", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumIns_RW)

            ' NumIns_TR2, TR5, TR6 and TR11 are the four Int64 TR counters. The numbers are part
            ' of the names, and no counters exist for the numbers between them.
            Me.dcNumIns_TR2 = New DataColumn("NumIns_TR2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumIns_TR2)

            Me.dcNumIns_TR5 = New DataColumn("NumIns_TR5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumIns_TR5)

            Me.dcNumIns_TR6 = New DataColumn("NumIns_TR6", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' NumIns_TR6 is Int64.
            MyBase.Columns.Add(Me.dcNumIns_TR6)

            Me.dcNumIns_TR11 = New DataColumn("NumIns_TR11", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumIns_TR11)

            ' NumX is separate from NumRighiXSezII and NumRighiXSezIV further down.
            Me.dcNumX = New DataColumn("NumX", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumX)

            Me.dcNumIVSCollab = New DataColumn("NumIVSCollab", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' NumIVSCollab is Int16, like NumX before it.
            MyBase.Columns.Add(Me.dcNumIVSCollab)

            ' NumRighiCSezI is Int16. Its companion NumRighiCSezII comes later, after the L and X
            ' row counters.
            Me.dcNumRighiCSezI = New DataColumn("NumRighiCSezI", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumRighiCSezI)

            ' The second RM group holds RM1, RM2, RM3, RM4, RM5, RM7, RM31, RM32, RM91 and
            ' RM_Altri. There is no RM6, so a loop from 1 to 7 must allow a missing column.
            Me.dcNumMSez_RM1 = New DataColumn("NumMSez_RM1", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumMSez_RM1)

            Me.dcNumMSez_RM2 = New DataColumn("NumMSez_RM2", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' NumMSez_RM2 is Int16.
            MyBase.Columns.Add(Me.dcNumMSez_RM2)

            Me.dcNumMSez_RM3 = New DataColumn("NumMSez_RM3", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumMSez_RM3)

            Me.dcNumMSez_RM4 = New DataColumn("NumMSez_RM4", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumMSez_RM4)

            Me.dcNumMSez_RM5 = New DataColumn("NumMSez_RM5", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumMSez_RM5)

            Me.dcNumMSez_RM7 = New DataColumn("NumMSez_RM7", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumMSez_RM7)

            Me.dcNumMSez_RM31 = New DataColumn("NumMSez_RM31", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumMSez_RM31)

            ' NumMSez_RM32 is Int16.
            Me.dcNumMSez_RM32 = New DataColumn("NumMSez_RM32", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumMSez_RM32)

            Me.dcNumMSez_RM91 = New DataColumn("NumMSez_RM91", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumMSez_RM91)

            ' NumMSez_RM_Altri ends the second RM group. Its suffix is not a number, so code that
            ' parses the number after RM must handle it separately.
            Me.dcNumMSez_RM_Altri = New DataColumn("NumMSez_RM_Altri", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumMSez_RM_Altri)

            ' NumRighiLSezIIA and NumRighiLSezIIB are separate Int16 counters. NumRighiLSezIII_IV
            ' joins two section numbers in one name with an underscore.
            Me.dcNumRighiLSezIIA = New DataColumn("NumRighiLSezIIA", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumRighiLSezIIA)

            Me.dcNumRighiLSezIIB = New DataColumn("NumRighiLSezIIB", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' NumRighiLSezIIB is Int16.
            MyBase.Columns.Add(Me.dcNumRighiLSezIIB)

            Me.dcNumRighiLSezIII_IV = New DataColumn("NumRighiLSezIII_IV", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' NumRighiLSezIII_IV is Int16.
            MyBase.Columns.Add(Me.dcNumRighiLSezIII_IV)

            Me.dcNumRighiXSezII = New DataColumn("NumRighiXSezII", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumRighiXSezII)

            Me.dcNumRighiXSezIV = New DataColumn("NumRighiXSezIV", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' NumRighiXSezIV is Int16.
            MyBase.Columns.Add(Me.dcNumRighiXSezIV)

            Me.dcNumRighiCSezII = New DataColumn("NumRighiCSezII", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumRighiCSezII)

            ' NumModNRSezIII is separate from NumModNR; nothing keeps the two related.
            Me.dcNumModNRSezIII = New DataColumn("NumModNRSezIII", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumModNRSezIII)

            ' NumIns_RP4 and NumIns_RP6 are Int16, while NumIns_Oneri just after is Int64. Check
            ' each column's type before assuming the wider range.
            Me.dcNumIns_RP4 = New DataColumn("NumIns_RP4", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumIns_RP4)

            Me.dcNumIns_RP6 = New DataColumn("NumIns_RP6", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' NumIns_RP6 is Int16.
            MyBase.Columns.Add(Me.dcNumIns_RP6)

            ' NumIns_Oneri is Int64. NumIns_Oneri_IV further down is Int16 despite the shared
            ' stem.
            Me.dcNumIns_Oneri = New DataColumn("NumIns_Oneri", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumIns_Oneri)

            ' NumIns_RP14, RP22 and RP26 return to Int16, so 40000 fits in NumIns_Oneri just above
            ' but throws here.
            Me.dcNumIns_RP14 = New DataColumn("NumIns_RP14", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumIns_RP14)

            Me.dcNumIns_RP22 = New DataColumn("NumIns_RP22", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' NumIns_RP22 is Int16.
            MyBase.Columns.Add(Me.dcNumIns_RP22)

            Me.dcNumIns_RP26 = New DataColumn("NumIns_RP26", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' NumIns_RP26 is Int16, the last of this short Int16 run.
            MyBase.Columns.Add(Me.dcNumIns_RP26)

            ' NumIns_RP32 to NumIns_RP59, together with Oneri_III and Oneri_IIIB, are Int64. The
            ' group from Oneri_IV to RP83 after them goes back to Int16.
            Me.dcNumIns_RP32 = New DataColumn("NumIns_RP32", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumIns_RP32)

            Me.dcNumIns_RP34 = New DataColumn("NumIns_RP34", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' NumIns_RP34 is Int64.
            MyBase.Columns.Add(Me.dcNumIns_RP34)

            Me.dcNumIns_Oneri_III = New DataColumn("NumIns_Oneri_III", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumIns_Oneri_III)

            Me.dcNumIns_Oneri_IIIB = New DataColumn("NumIns_Oneri_IIIB", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' NumIns_Oneri_IIIB is Int64.
            MyBase.Columns.Add(Me.dcNumIns_Oneri_IIIB)

            Me.dcNumIns_RP56 = New DataColumn("NumIns_RP56", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumIns_RP56)

            Me.dcNumIns_RP56C = New DataColumn("NumIns_RP56C", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' NumIns_RP56C is Int64 and separate from NumIns_RP56.
            MyBase.Columns.Add(Me.dcNumIns_RP56C)

            Me.dcNumIns_RP57 = New DataColumn("NumIns_RP57", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumIns_RP57)

            Me.dcNumIns_RP59 = New DataColumn("NumIns_RP59", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' NumIns_RP59 is the last Int64 of this run; the next column, NumIns_Oneri_IV, is
            ' Int16.
            MyBase.Columns.Add(Me.dcNumIns_RP59)

            ' NumIns_Oneri_IV and the RP71 to RP83 counters are Int16, limited to 32767.
            Me.dcNumIns_Oneri_IV = New DataColumn("NumIns_Oneri_IV", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumIns_Oneri_IV)

            Me.dcNumIns_RP71 = New DataColumn("NumIns_RP71", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' NumIns_RP71 is Int16.
            MyBase.Columns.Add(Me.dcNumIns_RP71)

            Me.dcNumIns_RP72 = New DataColumn("NumIns_RP72", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumIns_RP72)

            Me.dcNumIns_RP80 = New DataColumn("NumIns_RP80", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumIns_RP80)

            Me.dcNumIns_RP83 = New DataColumn("NumIns_RP83", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' NumIns_RP83 ends this Int16 RP run. NumIns_RP90, also Int16, is added much later.
            MyBase.Columns.Add(Me.dcNumIns_RP83)

            ' NumCP_RE, NumCP_RF, NumCP_RG and NumCP_RH are independent Int16 counters with no
            ' total enforced against NumCP.
            Me.dcNumCP_RE = New DataColumn("NumCP_RE", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumCP_RE)

            Me.dcNumCP_RF = New DataColumn("NumCP_RF", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' NumCP_RF is Int16.
            MyBase.Columns.Add(Me.dcNumCP_RF)

            Me.dcNumCP_RG = New DataColumn("NumCP_RG", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumCP_RG)

            Me.dcNumCP_RH = New DataColumn("NumCP_RH", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' NumCP_RH is the last of the four NumCP_R counters.
            MyBase.Columns.Add(Me.dcNumCP_RH)

            ' LasBase opens the Las block of one-character columns. LasDelega, LasRifiuto,
            ' LasDelegaSucc and LasRifiutoSucc belong to it by name but are added near the end, so
            ' ordinals are not contiguous.
            Me.dcLasBase = New DataColumn("LasBase", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcLasBase.MaxLength = 1
            ' LasBase starts a run of one-character Las columns that continues without a break to
            ' LasDettFabb, so their ordinals are consecutive.
            MyBase.Columns.Add(Me.dcLasBase)

            Me.dcLasAFam = New DataColumn("LasAFam", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcLasAFam.MaxLength = 1
            MyBase.Columns.Add(Me.dcLasAFam)

            Me.dcLasB = New DataColumn("LasB", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcLasB.MaxLength = 1
            ' LasB allows one character.
            MyBase.Columns.Add(Me.dcLasB)

            Me.dcLasN = New DataColumn("LasN", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcLasN.MaxLength = 1
            MyBase.Columns.Add(Me.dcLasN)

            Me.dcLasDI = New DataColumn("LasDI", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcLasDI.MaxLength = 1
            ' LasDI allows one character.
            MyBase.Columns.Add(Me.dcLasDI)

            Me.dcLasP = New DataColumn("LasP", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcLasP.MaxLength = 1
            MyBase.Columns.Add(Me.dcLasP)

            Me.dcLasCCR = New DataColumn("LasCCR", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcLasCCR.MaxLength = 1
            MyBase.Columns.Add(Me.dcLasCCR)

            ' LasX sits between LasCCR and LasD, so the letter columns in the Las run are not in
            ' alphabetical order.
            Me.dcLasX = New DataColumn("LasX", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcLasX.MaxLength = 1
            MyBase.Columns.Add(Me.dcLasX)

            Me.dcLasD = New DataColumn("LasD", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcLasD.MaxLength = 1
            MyBase.Columns.Add(Me.dcLasD)

            Me.dcLasE = New DataColumn("LasE", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcLasE.MaxLength = 1
            MyBase.Columns.Add(Me.dcLasE)

            Me.dcLasF = New DataColumn("LasF", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcLasF.MaxLength = 1
            ' LasF allows one character.
            MyBase.Columns.Add(Me.dcLasF)

            Me.dcLasFC = New DataColumn("LasFC", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcLasFC.MaxLength = 1
            MyBase.Columns.Add(Me.dcLasFC)

            Me.dcLasG = New DataColumn("LasG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcLasG.MaxLength = 1
            MyBase.Columns.Add(Me.dcLasG)

            Me.dcLasH = New DataColumn("LasH", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcLasH.MaxLength = 1
            MyBase.Columns.Add(Me.dcLasH)

            Me.dcLasL = New DataColumn("LasL", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcLasL.MaxLength = 1
            MyBase.Columns.Add(Me.dcLasL)

            Me.dcLasM = New DataColumn("LasM", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcLasM.MaxLength = 1
            MyBase.Columns.Add(Me.dcLasM)

            Me.dcLasQ = New DataColumn("LasQ", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcLasQ.MaxLength = 1
            ' LasQ allows one character.
            MyBase.Columns.Add(Me.dcLasQ)

            Me.dcLasR = New DataColumn("LasR", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcLasR.MaxLength = 1
            MyBase.Columns.Add(Me.dcLasR)

            Me.dcLasS = New DataColumn("LasS", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcLasS.MaxLength = 1
            MyBase.Columns.Add(Me.dcLasS)

            Me.dcLasT = New DataColumn("LasT", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcLasT.MaxLength = 1
            MyBase.Columns.Add(Me.dcLasT)

            Me.dcLasU = New DataColumn("LasU", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcLasU.MaxLength = 1
            MyBase.Columns.Add(Me.dcLasU)

            Me.dcLasW = New DataColumn("LasW", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcLasW.MaxLength = 1
            MyBase.Columns.Add(Me.dcLasW)

            Me.dcLasAC = New DataColumn("LasAC", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcLasAC.MaxLength = 1
            ' LasAC allows one character.
            MyBase.Columns.Add(Me.dcLasAC)

            Me.dcLasCE = New DataColumn("LasCE", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcLasCE.MaxLength = 1
            MyBase.Columns.Add(Me.dcLasCE)

            Me.dcLasTR = New DataColumn("LasTR", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcLasTR.MaxLength = 1
            MyBase.Columns.Add(Me.dcLasTR)

            Me.dcLasLM = New DataColumn("LasLM", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcLasLM.MaxLength = 1
            MyBase.Columns.Add(Me.dcLasLM)

            Me.dcLasNR = New DataColumn("LasNR", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcLasNR.MaxLength = 1
            ' LasNR allows one character.
            MyBase.Columns.Add(Me.dcLasNR)

            Me.dcLasVO = New DataColumn("LasVO", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcLasVO.MaxLength = 1
            MyBase.Columns.Add(Me.dcLasVO)

            Me.dcLasPerd = New DataColumn("LasPerd", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcLasPerd.MaxLength = 1
            ' LasPerd allows one character.
            MyBase.Columns.Add(Me.dcLasPerd)

            Me.dcLasUtiLM = New DataColumn("LasUtiLM", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcLasUtiLM.MaxLength = 1
            MyBase.Columns.Add(Me.dcLasUtiLM)

            Me.dcLasRiep = New DataColumn("LasRiep", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcLasRiep.MaxLength = 1
            MyBase.Columns.Add(Me.dcLasRiep)

            ' LasAutocerti and LasAutocertiFamil are separate flags; setting one does not set the
            ' other.
            Me.dcLasAutocerti = New DataColumn("LasAutocerti", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcLasAutocerti.MaxLength = 1
            MyBase.Columns.Add(Me.dcLasAutocerti)

            Me.dcLasAutocertiFamil = New DataColumn("LasAutocertiFamil", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcLasAutocertiFamil.MaxLength = 1
            MyBase.Columns.Add(Me.dcLasAutocertiFamil)

            Me.dcLasContrIVS = New DataColumn("LasContrIVS", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcLasContrIVS.MaxLength = 1
            ' LasContrIVS allows one character.
            MyBase.Columns.Add(Me.dcLasContrIVS)

            Me.dcLasStaUni = New DataColumn("LasStaUni", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcLasStaUni.MaxLength = 1
            MyBase.Columns.Add(Me.dcLasStaUni)

            ' The name Las_2_5_8 starts with a digit after the underscore. It is valid as a column
            ' name but must be quoted exactly as written.
            Me.dcLas_2_5_8 = New DataColumn("Las_2_5_8", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcLas_2_5_8.MaxLength = 1
            MyBase.Columns.Add(Me.dcLas_2_5_8)

            Me.dcLasRiepSint = New DataColumn("LasRiepSint", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcLasRiepSint.MaxLength = 1
            ' LasRiepSint allows one character and is separate from LasRiep.
            MyBase.Columns.Add(Me.dcLasRiepSint)

            Me.dcLasProConv = New DataColumn("LasProConv", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcLasProConv.MaxLength = 1
            MyBase.Columns.Add(Me.dcLasProConv)

            Me.dcLasDettFabb = New DataColumn("LasDettFabb", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcLasDettFabb.MaxLength = 1
            ' LasDettFabb ends the main Las run; the late Las columns are added near the end of
            ' the table.
            MyBase.Columns.Add(Me.dcLasDettFabb)

            ' InvioAvviso and RicezAvviso are separate flags. Nothing enforces an order between
            ' them, or that one implies the other.
            Me.dcInvioAvviso = New DataColumn("InvioAvviso", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcInvioAvviso.MaxLength = 1
            MyBase.Columns.Add(Me.dcInvioAvviso)

            Me.dcRicezAvviso = New DataColumn("RicezAvviso", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcRicezAvviso.MaxLength = 1
            ' RicezAvviso allows one character.
            MyBase.Columns.Add(Me.dcRicezAvviso)

            Me.dcVistoConf = New DataColumn("VistoConf", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcVistoConf.MaxLength = 1
            ' VistoConf allows one character and is separate from ChkLst_VistoConYes and
            ' ChkLst_VistoConNo.
            MyBase.Columns.Add(Me.dcVistoConf)

            Me.dcCerTrib = New DataColumn("CerTrib", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCerTrib.MaxLength = 1
            ' CerTrib allows one character.
            MyBase.Columns.Add(Me.dcCerTrib)

            Me.dcScritContab = New DataColumn("ScritContab", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcScritContab.MaxLength = 1
            ' ScritContab allows one character.
            MyBase.Columns.Add(Me.dcScritContab)

            ' DatPresenta has the common 8-character date width. DatPresenta2 and DatPresDich
            ' later in the table are separate columns of the same width.
            Me.dcDatPresenta = New DataColumn("DatPresenta", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' DatPresenta allows eight characters. DatPresenta2 has the same width, so a value
            ' moves between them without a length error.
            Me.dcDatPresenta.MaxLength = 8
            MyBase.Columns.Add(Me.dcDatPresenta)

            ' NumProtTel1 allows 17 characters and NumProtTel2 allows 6. The second-filing pair
            ' NumProtTel1_2 and NumProtTel2_2 uses the same widths, so a change to one pair's
            ' width should be made to the other as well.
            Me.dcNumProtTel1 = New DataColumn("NumProtTel1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Despite the Num prefix, NumProtTel1 is a string, so leading zeros are kept exactly
            ' as written. Converting the value to a number would drop them.
            Me.dcNumProtTel1.MaxLength = 17
            MyBase.Columns.Add(Me.dcNumProtTel1)

            ' NumProtTel2 allows six characters. Like NumProtTel1 it is text, not a counter.
            Me.dcNumProtTel2 = New DataColumn("NumProtTel2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcNumProtTel2.MaxLength = 6
            ' NumProtTel2 is added right after NumProtTel1, so the pair takes consecutive
            ' ordinals.
            MyBase.Columns.Add(Me.dcNumProtTel2)

            ' TipoPres is Int16, not a one-character string like most status columns. TipoPres2
            ' matches it.
            Me.dcTipoPres = New DataColumn("TipoPres", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcTipoPres)

            Me.dcDicErr = New DataColumn("DicErr", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDicErr.MaxLength = 1
            ' DicErr allows one character.
            MyBase.Columns.Add(Me.dcDicErr)

            ' Annotazioni keeps at most 20 characters. Longer notes throw on assignment rather
            ' than being cut.
            Me.dcAnnotazioni = New DataColumn("Annotazioni", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcAnnotazioni.MaxLength = 20
            MyBase.Columns.Add(Me.dcAnnotazioni)

            ' CalcCompRedditi is Int16 while CompRedditi is a one-character string. This is the
            ' same split of types as CalcISA and ISA.
            Me.dcCalcCompRedditi = New DataColumn("CalcCompRedditi", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCalcCompRedditi)

            Me.dcCompRedditi = New DataColumn("CompRedditi", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCompRedditi.MaxLength = 1
            ' CompRedditi allows one character.
            MyBase.Columns.Add(Me.dcCompRedditi)

            Me.dcStRicevuta = New DataColumn("StRicevuta", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcStRicevuta.MaxLength = 1
            ' StRicevuta allows one character.
            MyBase.Columns.Add(Me.dcStRicevuta)

            ' Messaggi is Int16 and EseguiMes is one character. The StatoMessaggi columns further
            ' down are a separate set.
            Me.dcMessaggi = New DataColumn("Messaggi", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcMessaggi)

            Me.dcEseguiMes = New DataColumn("EseguiMes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcEseguiMes.MaxLength = 1
            ' EseguiMes allows one character.
            MyBase.Columns.Add(Me.dcEseguiMes)

            ' GestF24 is Int16. It is independent of the F24 date and time columns added later.
            Me.dcGestF24 = New DataColumn("GestF24", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcGestF24)

            Me.dcDicErrRedditi = New DataColumn("DicErrRedditi", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDicErrRedditi.MaxLength = 1
            ' DicErrRedditi allows one character.
            MyBase.Columns.Add(Me.dcDicErrRedditi)

            Me.dcDicErrStudi = New DataColumn("DicErrStudi", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDicErrStudi.MaxLength = 1
            ' DicErrStudi allows one character.
            MyBase.Columns.Add(Me.dcDicErrStudi)

            ' DatVarRERFRG, OraVarRERFRG, DatVarGer and OraVarGer are date and time pairs at
            ' widths 8 and 6, with no operator column.
            Me.dcDatVarRERFRG = New DataColumn("DatVarRERFRG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVarRERFRG.MaxLength = 8
            MyBase.Columns.Add(Me.dcDatVarRERFRG)

            Me.dcOraVarRERFRG = New DataColumn("OraVarRERFRG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVarRERFRG.MaxLength = 6
            ' OraVarRERFRG allows six characters.
            MyBase.Columns.Add(Me.dcOraVarRERFRG)

            Me.dcDatVarGer = New DataColumn("DatVarGer", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVarGer.MaxLength = 8
            MyBase.Columns.Add(Me.dcDatVarGer)

            Me.dcOraVarGer = New DataColumn("OraVarGer", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVarGer.MaxLength = 6
            ' OraVarGer allows six characters.
            MyBase.Columns.Add(Me.dcOraVarGer)

            Me.dcRicalcola740 = New DataColumn("Ricalcola740", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcRicalcola740.MaxLength = 1
            ' Ricalcola740 allows one character.
            MyBase.Columns.Add(Me.dcRicalcola740)

            ' Calcolo_Inte and ForzaturaIrap_Int are Int16, so they hold numbers, not the
            ' one-character codes used by most flags here.
            Me.dcCalcolo_Inte = New DataColumn("Calcolo_Inte", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCalcolo_Inte)

            Me.dcBlackOut = New DataColumn("BlackOut", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcBlackOut.MaxLength = 1
            ' BlackOut allows one character.
            MyBase.Columns.Add(Me.dcBlackOut)

            ' ForzaturaIrap_Int is Int16, like Forzatura, so a value copied between the two needs
            ' no conversion and cannot overflow.
            Me.dcForzaturaIrap_Int = New DataColumn("ForzaturaIrap_Int", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcForzaturaIrap_Int)

            Me.dcNoPresDich = New DataColumn("NoPresDich", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcNoPresDich.MaxLength = 1
            ' NoPresDich allows one character.
            MyBase.Columns.Add(Me.dcNoPresDich)

            ' SceltaAnomalie8 and SceltaStato are Int16. SceltaAnomalie5 and SceltaAnomalie2
            ' further down follow the same type.
            Me.dcSceltaAnomalie8 = New DataColumn("SceltaAnomalie8", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcSceltaAnomalie8)

            ' SceltaStato is Int16 and separate from the one-character columns that follow it.
            Me.dcSceltaStato = New DataColumn("SceltaStato", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcSceltaStato)

            ' StatoTel through Inghilterra are separate one-character columns. Nothing in the
            ' table limits how many of them hold a value at the same time.
            Me.dcStatoTel = New DataColumn("StatoTel", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcStatoTel.MaxLength = 1
            ' StatoTel allows one character.
            MyBase.Columns.Add(Me.dcStatoTel)

            Me.dcCattolicaTel = New DataColumn("CattolicaTel", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCattolicaTel.MaxLength = 1
            MyBase.Columns.Add(Me.dcCattolicaTel)

            Me.dcAvventisteTel = New DataColumn("AvventisteTel", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcAvventisteTel.MaxLength = 1
            MyBase.Columns.Add(Me.dcAvventisteTel)

            Me.dcAssembleeTel = New DataColumn("AssembleeTel", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcAssembleeTel.MaxLength = 1
            MyBase.Columns.Add(Me.dcAssembleeTel)

            Me.dcValdeseTel = New DataColumn("ValdeseTel", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcValdeseTel.MaxLength = 1
            MyBase.Columns.Add(Me.dcValdeseTel)

            Me.dcEvangelica = New DataColumn("Evangelica", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcEvangelica.MaxLength = 1
            MyBase.Columns.Add(Me.dcEvangelica)

            Me.dcEbraica = New DataColumn("Ebraica", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcEbraica.MaxLength = 1
            MyBase.Columns.Add(Me.dcEbraica)

            Me.dcOrtodossa = New DataColumn("Ortodossa", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOrtodossa.MaxLength = 1
            MyBase.Columns.Add(Me.dcOrtodossa)

            Me.dcApostolica = New DataColumn("Apostolica", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcApostolica.MaxLength = 1
            MyBase.Columns.Add(Me.dcApostolica)

            Me.dcIstitutoBuddhista = New DataColumn("IstitutoBuddhista", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcIstitutoBuddhista.MaxLength = 1
            ' IstitutoBuddhista allows one character and is separate from Buddhista.
            MyBase.Columns.Add(Me.dcIstitutoBuddhista)

            Me.dcEvangelicaBattista = New DataColumn("EvangelicaBattista", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcEvangelicaBattista.MaxLength = 1
            MyBase.Columns.Add(Me.dcEvangelicaBattista)

            Me.dcBuddhista = New DataColumn("Buddhista", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcBuddhista.MaxLength = 1
            ' Buddhista allows one character.
            MyBase.Columns.Add(Me.dcBuddhista)

            Me.dcInduista = New DataColumn("Induista", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcInduista.MaxLength = 1
            MyBase.Columns.Add(Me.dcInduista)

            ' Inghilterra ends the run of one-character columns that began with StatoTel;
            ' SceltaAnomalie5 follows.
            Me.dcInghilterra = New DataColumn("Inghilterra", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcInghilterra.MaxLength = 1
            MyBase.Columns.Add(Me.dcInghilterra)

            ' SceltaAnomalie5 is Int16, matching SceltaAnomalie8 and SceltaAnomalie2.
            Me.dcSceltaAnomalie5 = New DataColumn("SceltaAnomalie5", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcSceltaAnomalie5)

            ' SostVol5, RicScienti5, RicSani5, sostAttBeni, SostSport5, AttComune5 and
            ' AreeProtette are one-character columns. Their related code columns, CodFisSostVol5
            ' and the others, are added much later, at 11 characters each.
            Me.dcSostVol5 = New DataColumn("SostVol5", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSostVol5.MaxLength = 1
            MyBase.Columns.Add(Me.dcSostVol5)

            Me.dcRicScienti5 = New DataColumn("RicScienti5", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcRicScienti5.MaxLength = 1
            ' RicScienti5 allows one character; its code column CodFisRicScienti5 allows 11.
            MyBase.Columns.Add(Me.dcRicScienti5)

            Me.dcRicSani5 = New DataColumn("RicSani5", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcRicSani5.MaxLength = 1
            ' RicSani5 allows one character; its code column CodFisRicSani5 allows 11.
            MyBase.Columns.Add(Me.dcRicSani5)

            ' sostAttBeni begins with a lowercase letter, unlike its neighbours. Keep the exact
            ' spelling when referring to it.
            Me.dcsostAttBeni = New DataColumn("sostAttBeni", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcsostAttBeni.MaxLength = 1
            MyBase.Columns.Add(Me.dcsostAttBeni)

            ' IndicazioneCF holds 11 characters, not the 16 of CodFisInt or CodFisSosCU. A
            ' 16-character value throws here.
            Me.dcIndicazioneCF = New DataColumn("IndicazioneCF", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcIndicazioneCF.MaxLength = 11
            MyBase.Columns.Add(Me.dcIndicazioneCF)

            Me.dcSostSport5 = New DataColumn("SostSport5", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSostSport5.MaxLength = 1
            ' SostSport5 allows one character; its code column CodFisSostSport5 allows 11.
            MyBase.Columns.Add(Me.dcSostSport5)

            Me.dcAttComune5 = New DataColumn("AttComune5", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcAttComune5.MaxLength = 1
            ' AttComune5 allows one character.
            MyBase.Columns.Add(Me.dcAttComune5)

            Me.dcAreeProtette = New DataColumn("AreeProtette", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcAreeProtette.MaxLength = 1
            ' AreeProtette allows one character; its code column AreeProtetteCF allows 11.
            MyBase.Columns.Add(Me.dcAreeProtette)

            ' M740Impegno5_8 is a different column from M740Impegno and is not synchronised with
            ' it.
            Me.dcM740Impegno5_8 = New DataColumn("M740Impegno5_8", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcM740Impegno5_8.MaxLength = 1
            MyBase.Columns.Add(Me.dcM740Impegno5_8)

            ' ChkLst_LettYes, ChkLst_LettNo and ChkLst_LettUnNec start the three-way checklist
            ' columns. Each answer is its own one-character column, and nothing here stops more
            ' than one of the three being set, or all three being empty.
            Me.dcChkLst_LettYes = New DataColumn("ChkLst_LettYes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_LettYes.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_LettYes)

            Me.dcChkLst_LettNo = New DataColumn("ChkLst_LettNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_LettNo.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_LettNo)

            Me.dcChkLst_LettUnNec = New DataColumn("ChkLst_LettUnNec", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_LettUnNec.MaxLength = 1
            ' Each full checklist item uses the suffixes Yes, No and UnNec in that order, so its
            ' columns take three consecutive ordinals and can be found by name from the item stem.
            MyBase.Columns.Add(Me.dcChkLst_LettUnNec)

            Me.dcChkLst_DocYes = New DataColumn("ChkLst_DocYes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_DocYes.MaxLength = 1
            ' ChkLst_DocYes allows one character.
            MyBase.Columns.Add(Me.dcChkLst_DocYes)

            Me.dcChkLst_DocNo = New DataColumn("ChkLst_DocNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_DocNo.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_DocNo)

            Me.dcChkLst_DocUnNec = New DataColumn("ChkLst_DocUnNec", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_DocUnNec.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_DocUnNec)

            Me.dcChkLst_ConvYes = New DataColumn("ChkLst_ConvYes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_ConvYes.MaxLength = 1
            ' ChkLst_ConvYes allows one character.
            MyBase.Columns.Add(Me.dcChkLst_ConvYes)

            Me.dcChkLst_ConvNo = New DataColumn("ChkLst_ConvNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_ConvNo.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_ConvNo)

            Me.dcChkLst_ConvUnNec = New DataColumn("ChkLst_ConvUnNec", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_ConvUnNec.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_ConvUnNec)

            Me.dcChkLst_AnagYes = New DataColumn("ChkLst_AnagYes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_AnagYes.MaxLength = 1
            ' ChkLst_AnagYes allows one character.
            MyBase.Columns.Add(Me.dcChkLst_AnagYes)

            Me.dcChkLst_AnagNo = New DataColumn("ChkLst_AnagNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_AnagNo.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_AnagNo)

            Me.dcChkLst_AnagUnNec = New DataColumn("ChkLst_AnagUnNec", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_AnagUnNec.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_AnagUnNec)

            Me.dcChkLst_RappYes = New DataColumn("ChkLst_RappYes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_RappYes.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_RappYes)

            Me.dcChkLst_RappNo = New DataColumn("ChkLst_RappNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_RappNo.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_RappNo)

            Me.dcChkLst_RappUnNec = New DataColumn("ChkLst_RappUnNec", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_RappUnNec.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_RappUnNec)

            Me.dcChkLst_ImpFamYes = New DataColumn("ChkLst_ImpFamYes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_ImpFamYes.MaxLength = 1
            ' ChkLst_ImpFamYes allows one character.
            MyBase.Columns.Add(Me.dcChkLst_ImpFamYes)

            Me.dcChkLst_ImpFamNo = New DataColumn("ChkLst_ImpFamNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_ImpFamNo.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_ImpFamNo)

            Me.dcChkLst_ImpFamUnNec = New DataColumn("ChkLst_ImpFamUnNec", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_ImpFamUnNec.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_ImpFamUnNec)

            Me.dcChkLst_AzConYes = New DataColumn("ChkLst_AzConYes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_AzConYes.MaxLength = 1
            ' ChkLst_AzConYes allows one character.
            MyBase.Columns.Add(Me.dcChkLst_AzConYes)

            Me.dcChkLst_AzConNo = New DataColumn("ChkLst_AzConNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_AzConNo.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_AzConNo)

            Me.dcChkLst_AzConUnNec = New DataColumn("ChkLst_AzConUnNec", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_AzConUnNec.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_AzConUnNec)

            Me.dcChkLst_PartYes = New DataColumn("ChkLst_PartYes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_PartYes.MaxLength = 1
            ' ChkLst_PartYes allows one character.
            MyBase.Columns.Add(Me.dcChkLst_PartYes)

            Me.dcChkLst_PartNo = New DataColumn("ChkLst_PartNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_PartNo.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_PartNo)

            Me.dcChkLst_PartUnNec = New DataColumn("ChkLst_PartUnNec", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_PartUnNec.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_PartUnNec)

            ' ChkLst_TraDaF24 differs from ChkLst_TraInF24 further down by one word. Both exist as
            ' separate triples.
            Me.dcChkLst_TraDaF24Yes = New DataColumn("ChkLst_TraDaF24Yes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_TraDaF24Yes.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_TraDaF24Yes)

            Me.dcChkLst_TraDaF24No = New DataColumn("ChkLst_TraDaF24No", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_TraDaF24No.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_TraDaF24No)

            Me.dcChkLst_TraDaF24UnNec = New DataColumn("ChkLst_TraDaF24UnNec", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_TraDaF24UnNec.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_TraDaF24UnNec)

            Me.dcChkLst_GetImmoYes = New DataColumn("ChkLst_GetImmoYes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_GetImmoYes.MaxLength = 1
            ' ChkLst_GetImmoYes allows one character.
            MyBase.Columns.Add(Me.dcChkLst_GetImmoYes)

            Me.dcChkLst_GetImmoNo = New DataColumn("ChkLst_GetImmoNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_GetImmoNo.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_GetImmoNo)

            Me.dcChkLst_GetImmoUnNec = New DataColumn("ChkLst_GetImmoUnNec", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_GetImmoUnNec.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_GetImmoUnNec)

            Me.dcChkLst_Tra760Yes = New DataColumn("ChkLst_Tra760Yes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Tra760Yes.MaxLength = 1
            ' ChkLst_Tra760Yes allows one character.
            MyBase.Columns.Add(Me.dcChkLst_Tra760Yes)

            Me.dcChkLst_Tra760No = New DataColumn("ChkLst_Tra760No", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Tra760No.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_Tra760No)

            Me.dcChkLst_Tra760UnNec = New DataColumn("ChkLst_Tra760UnNec", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Tra760UnNec.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_Tra760UnNec)

            Me.dcChkLst_TraImpYes = New DataColumn("ChkLst_TraImpYes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_TraImpYes.MaxLength = 1
            ' ChkLst_TraImpYes allows one character and is separate from the Int16
            ' ChkLst_TraImpCalc added later.
            MyBase.Columns.Add(Me.dcChkLst_TraImpYes)

            Me.dcChkLst_TraImpNo = New DataColumn("ChkLst_TraImpNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_TraImpNo.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_TraImpNo)

            Me.dcChkLst_TraImpUnNec = New DataColumn("ChkLst_TraImpUnNec", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_TraImpUnNec.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_TraImpUnNec)

            Me.dcChkLst_TraContYes = New DataColumn("ChkLst_TraContYes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_TraContYes.MaxLength = 1
            ' ChkLst_TraContYes allows one character.
            MyBase.Columns.Add(Me.dcChkLst_TraContYes)

            Me.dcChkLst_TraContNo = New DataColumn("ChkLst_TraContNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_TraContNo.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_TraContNo)

            Me.dcChkLst_TraContUnNec = New DataColumn("ChkLst_TraContUnNec", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_TraContUnNec.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_TraContUnNec)

            Me.dcChkLst_PagheYes = New DataColumn("ChkLst_PagheYes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_PagheYes.MaxLength = 1
            ' ChkLst_PagheYes allows one character.
            MyBase.Columns.Add(Me.dcChkLst_PagheYes)

            Me.dcChkLst_PagheNo = New DataColumn("ChkLst_PagheNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_PagheNo.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_PagheNo)

            Me.dcChkLst_PagheUnNec = New DataColumn("ChkLst_PagheUnNec", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_PagheUnNec.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_PagheUnNec)

            Me.dcChkLst_PercDetrYes = New DataColumn("ChkLst_PercDetrYes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_PercDetrYes.MaxLength = 1
            ' ChkLst_PercDetrYes allows one character.
            MyBase.Columns.Add(Me.dcChkLst_PercDetrYes)

            Me.dcChkLst_PercDetrNo = New DataColumn("ChkLst_PercDetrNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_PercDetrNo.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_PercDetrNo)

            Me.dcChkLst_PercDetrUnNec = New DataColumn("ChkLst_PercDetrUnNec", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_PercDetrUnNec.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_PercDetrUnNec)

            Me.dcChkLst_MinimiYes = New DataColumn("ChkLst_MinimiYes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_MinimiYes.MaxLength = 1
            ' ChkLst_MinimiYes allows one character.
            MyBase.Columns.Add(Me.dcChkLst_MinimiYes)

            Me.dcChkLst_MinimiNo = New DataColumn("ChkLst_MinimiNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_MinimiNo.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_MinimiNo)

            Me.dcChkLst_MinimiUnNec = New DataColumn("ChkLst_MinimiUnNec", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_MinimiUnNec.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_MinimiUnNec)

            ' The three ISA checklist columns are independent of CalcISA, ISA and the Decimal ISA
            ' columns at the end of the table.
            Me.dcChkLst_ISAYes = New DataColumn("ChkLst_ISAYes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_ISAYes.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_ISAYes)

            Me.dcChkLst_ISANo = New DataColumn("ChkLst_ISANo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_ISANo.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_ISANo)

            Me.dcChkLst_ISAUnNec = New DataColumn("ChkLst_ISAUnNec", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_ISAUnNec.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_ISAUnNec)

            Me.dcChkLst_Scelta85Yes = New DataColumn("ChkLst_Scelta85Yes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Scelta85Yes.MaxLength = 1
            ' ChkLst_Scelta85Yes allows one character.
            MyBase.Columns.Add(Me.dcChkLst_Scelta85Yes)

            Me.dcChkLst_Scelta85No = New DataColumn("ChkLst_Scelta85No", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Scelta85No.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_Scelta85No)

            Me.dcChkLst_Scelta85UnNec = New DataColumn("ChkLst_Scelta85UnNec", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Scelta85UnNec.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_Scelta85UnNec)

            Me.dcChkLst_AnomYes = New DataColumn("ChkLst_AnomYes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_AnomYes.MaxLength = 1
            ' ChkLst_AnomYes allows one character.
            MyBase.Columns.Add(Me.dcChkLst_AnomYes)

            Me.dcChkLst_AnomNo = New DataColumn("ChkLst_AnomNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_AnomNo.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_AnomNo)

            Me.dcChkLst_AnomUnNec = New DataColumn("ChkLst_AnomUnNec", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_AnomUnNec.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_AnomUnNec)

            Me.dcChkLst_CompYes = New DataColumn("ChkLst_CompYes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_CompYes.MaxLength = 1
            ' ChkLst_CompYes allows one character.
            MyBase.Columns.Add(Me.dcChkLst_CompYes)

            Me.dcChkLst_CompNo = New DataColumn("ChkLst_CompNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_CompNo.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_CompNo)

            Me.dcChkLst_CompUnNec = New DataColumn("ChkLst_CompUnNec", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_CompUnNec.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_CompUnNec)

            Me.dcChkLst_TraInF24Yes = New DataColumn("ChkLst_TraInF24Yes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_TraInF24Yes.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_TraInF24Yes)

            Me.dcChkLst_TraInF24No = New DataColumn("ChkLst_TraInF24No", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_TraInF24No.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_TraInF24No)

            Me.dcChkLst_TraInF24UnNec = New DataColumn("ChkLst_TraInF24UnNec", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_TraInF24UnNec.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_TraInF24UnNec)

            Me.dcChkLst_QuaVerYes = New DataColumn("ChkLst_QuaVerYes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_QuaVerYes.MaxLength = 1
            ' ChkLst_QuaVerYes allows one character.
            MyBase.Columns.Add(Me.dcChkLst_QuaVerYes)

            Me.dcChkLst_QuaVerNo = New DataColumn("ChkLst_QuaVerNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_QuaVerNo.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_QuaVerNo)

            Me.dcChkLst_QuaVerUnNec = New DataColumn("ChkLst_QuaVerUnNec", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_QuaVerUnNec.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_QuaVerUnNec)

            Me.dcChkLst_LettSalYes = New DataColumn("ChkLst_LettSalYes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_LettSalYes.MaxLength = 1
            ' ChkLst_LettSalYes allows one character and is separate from ChkLst_LettYes.
            MyBase.Columns.Add(Me.dcChkLst_LettSalYes)

            Me.dcChkLst_LettSalNo = New DataColumn("ChkLst_LettSalNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_LettSalNo.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_LettSalNo)

            Me.dcChkLst_LettSalUnNec = New DataColumn("ChkLst_LettSalUnNec", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_LettSalUnNec.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_LettSalUnNec)

            Me.dcChkLst_LettAccYes = New DataColumn("ChkLst_LettAccYes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_LettAccYes.MaxLength = 1
            ' ChkLst_LettAccYes allows one character.
            MyBase.Columns.Add(Me.dcChkLst_LettAccYes)

            Me.dcChkLst_LettAccNo = New DataColumn("ChkLst_LettAccNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_LettAccNo.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_LettAccNo)

            Me.dcChkLst_LettAccUnNec = New DataColumn("ChkLst_LettAccUnNec", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_LettAccUnNec.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_LettAccUnNec)

            Me.dcChkLst_ImpTelYes = New DataColumn("ChkLst_ImpTelYes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_ImpTelYes.MaxLength = 1
            ' ChkLst_ImpTelYes allows one character.
            MyBase.Columns.Add(Me.dcChkLst_ImpTelYes)

            Me.dcChkLst_ImpTelNo = New DataColumn("ChkLst_ImpTelNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_ImpTelNo.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_ImpTelNo)

            Me.dcChkLst_ImpTelUnNec = New DataColumn("ChkLst_ImpTelUnNec", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_ImpTelUnNec.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_ImpTelUnNec)

            Me.dcChkLst_AbLasYes = New DataColumn("ChkLst_AbLasYes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_AbLasYes.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_AbLasYes)

            Me.dcChkLst_AbLasNo = New DataColumn("ChkLst_AbLasNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_AbLasNo.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_AbLasNo)

            Me.dcChkLst_AbLasUnNec = New DataColumn("ChkLst_AbLasUnNec", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_AbLasUnNec.MaxLength = 1
            ' ChkLst_AbLasUnNec ends this run of three-way items. DatVarFornTmp and OraVarFornTmp
            ' interrupt the checklist before the FornTemp triple.
            MyBase.Columns.Add(Me.dcChkLst_AbLasUnNec)

            ' DatVarFornTmp and OraVarFornTmp are a second pair beside DatVarForn and OraVarForn.
            ' Each pair keeps its own values.
            Me.dcDatVarFornTmp = New DataColumn("DatVarFornTmp", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVarFornTmp.MaxLength = 8
            MyBase.Columns.Add(Me.dcDatVarFornTmp)

            Me.dcOraVarFornTmp = New DataColumn("OraVarFornTmp", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVarFornTmp.MaxLength = 6
            ' OraVarFornTmp allows six characters.
            MyBase.Columns.Add(Me.dcOraVarFornTmp)

            Me.dcChkLst_FornTempYes = New DataColumn("ChkLst_FornTempYes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_FornTempYes.MaxLength = 1
            ' ChkLst_FornTempYes allows one character.
            MyBase.Columns.Add(Me.dcChkLst_FornTempYes)

            Me.dcChkLst_FornTempNo = New DataColumn("ChkLst_FornTempNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_FornTempNo.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_FornTempNo)

            Me.dcChkLst_FornTempUnNec = New DataColumn("ChkLst_FornTempUnNec", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_FornTempUnNec.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_FornTempUnNec)

            Me.dcChkLst_FornYes = New DataColumn("ChkLst_FornYes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_FornYes.MaxLength = 1
            ' ChkLst_FornYes allows one character.
            MyBase.Columns.Add(Me.dcChkLst_FornYes)

            Me.dcChkLst_FornNo = New DataColumn("ChkLst_FornNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_FornNo.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_FornNo)

            Me.dcChkLst_FornUnNec = New DataColumn("ChkLst_FornUnNec", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_FornUnNec.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_FornUnNec)

            ' ChkLst_Altro01Cod to ChkLst_Altro10Cod are ten free slots, each a 3-character code
            ' and a 100-character description. Unlike the named checklist items, they have only
            ' Yes and No columns and no UnNec column. An eleventh slot does not exist.
            Me.dcChkLst_Altro01Cod = New DataColumn("ChkLst_Altro01Cod", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro01Cod.MaxLength = 3
            MyBase.Columns.Add(Me.dcChkLst_Altro01Cod)

            ' Dex accepts up to 100 characters, the longest text in the table. A 101-character
            ' description throws.
            Me.dcChkLst_Altro01Dex = New DataColumn("ChkLst_Altro01Dex", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro01Dex.MaxLength = 100
            MyBase.Columns.Add(Me.dcChkLst_Altro01Dex)

            ' Each Altro slot takes four consecutive ordinals, in the order Cod, Dex, Yes, No, so
            ' the ten slots span forty columns.
            Me.dcChkLst_Altro01Yes = New DataColumn("ChkLst_Altro01Yes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro01Yes.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_Altro01Yes)

            Me.dcChkLst_Altro01No = New DataColumn("ChkLst_Altro01No", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro01No.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_Altro01No)

            Me.dcChkLst_Altro02Cod = New DataColumn("ChkLst_Altro02Cod", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' ChkLst_Altro02Cod allows three characters.
            Me.dcChkLst_Altro02Cod.MaxLength = 3
            MyBase.Columns.Add(Me.dcChkLst_Altro02Cod)

            Me.dcChkLst_Altro02Dex = New DataColumn("ChkLst_Altro02Dex", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' ChkLst_Altro02Dex allows 100 characters.
            Me.dcChkLst_Altro02Dex.MaxLength = 100
            MyBase.Columns.Add(Me.dcChkLst_Altro02Dex)

            Me.dcChkLst_Altro02Yes = New DataColumn("ChkLst_Altro02Yes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro02Yes.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_Altro02Yes)

            Me.dcChkLst_Altro02No = New DataColumn("ChkLst_Altro02No", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro02No.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_Altro02No)

            Me.dcChkLst_Altro03Cod = New DataColumn("ChkLst_Altro03Cod", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro03Cod.MaxLength = 3
            MyBase.Columns.Add(Me.dcChkLst_Altro03Cod)

            Me.dcChkLst_Altro03Dex = New DataColumn("ChkLst_Altro03Dex", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro03Dex.MaxLength = 100
            MyBase.Columns.Add(Me.dcChkLst_Altro03Dex)

            Me.dcChkLst_Altro03Yes = New DataColumn("ChkLst_Altro03Yes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro03Yes.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_Altro03Yes)

            Me.dcChkLst_Altro03No = New DataColumn("ChkLst_Altro03No", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro03No.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_Altro03No)

            Me.dcChkLst_Altro04Cod = New DataColumn("ChkLst_Altro04Cod", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro04Cod.MaxLength = 3
            MyBase.Columns.Add(Me.dcChkLst_Altro04Cod)

            Me.dcChkLst_Altro04Dex = New DataColumn("ChkLst_Altro04Dex", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro04Dex.MaxLength = 100
            MyBase.Columns.Add(Me.dcChkLst_Altro04Dex)

            Me.dcChkLst_Altro04Yes = New DataColumn("ChkLst_Altro04Yes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro04Yes.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_Altro04Yes)

            Me.dcChkLst_Altro04No = New DataColumn("ChkLst_Altro04No", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro04No.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_Altro04No)

            Me.dcChkLst_Altro05Cod = New DataColumn("ChkLst_Altro05Cod", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro05Cod.MaxLength = 3
            MyBase.Columns.Add(Me.dcChkLst_Altro05Cod)

            Me.dcChkLst_Altro05Dex = New DataColumn("ChkLst_Altro05Dex", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro05Dex.MaxLength = 100
            MyBase.Columns.Add(Me.dcChkLst_Altro05Dex)

            Me.dcChkLst_Altro05Yes = New DataColumn("ChkLst_Altro05Yes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro05Yes.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_Altro05Yes)

            Me.dcChkLst_Altro05No = New DataColumn("ChkLst_Altro05No", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro05No.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_Altro05No)

            Me.dcChkLst_Altro06Cod = New DataColumn("ChkLst_Altro06Cod", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro06Cod.MaxLength = 3
            MyBase.Columns.Add(Me.dcChkLst_Altro06Cod)

            Me.dcChkLst_Altro06Dex = New DataColumn("ChkLst_Altro06Dex", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro06Dex.MaxLength = 100
            MyBase.Columns.Add(Me.dcChkLst_Altro06Dex)

            Me.dcChkLst_Altro06Yes = New DataColumn("ChkLst_Altro06Yes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro06Yes.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_Altro06Yes)

            Me.dcChkLst_Altro06No = New DataColumn("ChkLst_Altro06No", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro06No.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_Altro06No)

            Me.dcChkLst_Altro07Cod = New DataColumn("ChkLst_Altro07Cod", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro07Cod.MaxLength = 3
            MyBase.Columns.Add(Me.dcChkLst_Altro07Cod)

            Me.dcChkLst_Altro07Dex = New DataColumn("ChkLst_Altro07Dex", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro07Dex.MaxLength = 100
            MyBase.Columns.Add(Me.dcChkLst_Altro07Dex)

            Me.dcChkLst_Altro07Yes = New DataColumn("ChkLst_Altro07Yes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro07Yes.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_Altro07Yes)

            Me.dcChkLst_Altro07No = New DataColumn("ChkLst_Altro07No", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro07No.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_Altro07No)

            Me.dcChkLst_Altro08Cod = New DataColumn("ChkLst_Altro08Cod", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro08Cod.MaxLength = 3
            MyBase.Columns.Add(Me.dcChkLst_Altro08Cod)

            Me.dcChkLst_Altro08Dex = New DataColumn("ChkLst_Altro08Dex", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro08Dex.MaxLength = 100
            MyBase.Columns.Add(Me.dcChkLst_Altro08Dex)

            Me.dcChkLst_Altro08Yes = New DataColumn("ChkLst_Altro08Yes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro08Yes.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_Altro08Yes)

            Me.dcChkLst_Altro08No = New DataColumn("ChkLst_Altro08No", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro08No.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_Altro08No)

            Me.dcChkLst_Altro09Cod = New DataColumn("ChkLst_Altro09Cod", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro09Cod.MaxLength = 3
            MyBase.Columns.Add(Me.dcChkLst_Altro09Cod)

            Me.dcChkLst_Altro09Dex = New DataColumn("ChkLst_Altro09Dex", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro09Dex.MaxLength = 100
            MyBase.Columns.Add(Me.dcChkLst_Altro09Dex)

            Me.dcChkLst_Altro09Yes = New DataColumn("ChkLst_Altro09Yes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro09Yes.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_Altro09Yes)

            Me.dcChkLst_Altro09No = New DataColumn("ChkLst_Altro09No", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro09No.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_Altro09No)

            Me.dcChkLst_Altro10Cod = New DataColumn("ChkLst_Altro10Cod", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro10Cod.MaxLength = 3
            MyBase.Columns.Add(Me.dcChkLst_Altro10Cod)

            Me.dcChkLst_Altro10Dex = New DataColumn("ChkLst_Altro10Dex", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro10Dex.MaxLength = 100
            MyBase.Columns.Add(Me.dcChkLst_Altro10Dex)

            Me.dcChkLst_Altro10Yes = New DataColumn("ChkLst_Altro10Yes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro10Yes.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_Altro10Yes)

            Me.dcChkLst_Altro10No = New DataColumn("ChkLst_Altro10No", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro10No.MaxLength = 1
            ' ChkLst_Altro10No ends the tenth and last slot.
            MyBase.Columns.Add(Me.dcChkLst_Altro10No)

            ' The Tra750 triple follows the Altro slots, so its ordinals come after all ten of
            ' them.
            Me.dcChkLst_Tra750Yes = New DataColumn("ChkLst_Tra750Yes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Tra750Yes.MaxLength = 1
            ' ChkLst_Tra750Yes allows one character.
            MyBase.Columns.Add(Me.dcChkLst_Tra750Yes)

            Me.dcChkLst_Tra750No = New DataColumn("ChkLst_Tra750No", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Tra750No.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_Tra750No)

            Me.dcChkLst_Tra750UnNec = New DataColumn("ChkLst_Tra750UnNec", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Tra750UnNec.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_Tra750UnNec)

            Me.dcChkLst_ITDelYes = New DataColumn("ChkLst_ITDelYes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_ITDelYes.MaxLength = 1
            ' ChkLst_ITDelYes allows one character.
            MyBase.Columns.Add(Me.dcChkLst_ITDelYes)

            Me.dcChkLst_ITDelNo = New DataColumn("ChkLst_ITDelNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_ITDelNo.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_ITDelNo)

            Me.dcChkLst_ITDelUnNec = New DataColumn("ChkLst_ITDelUnNec", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_ITDelUnNec.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_ITDelUnNec)

            Me.dcChkLst_ImpDelYes = New DataColumn("ChkLst_ImpDelYes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_ImpDelYes.MaxLength = 1
            ' ChkLst_ImpDelYes allows one character.
            MyBase.Columns.Add(Me.dcChkLst_ImpDelYes)

            Me.dcChkLst_ImpDelNo = New DataColumn("ChkLst_ImpDelNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_ImpDelNo.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_ImpDelNo)

            Me.dcChkLst_ImpDelUnNec = New DataColumn("ChkLst_ImpDelUnNec", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_ImpDelUnNec.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_ImpDelUnNec)

            Me.dcChkLst_FirDelYes = New DataColumn("ChkLst_FirDelYes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_FirDelYes.MaxLength = 1
            ' ChkLst_FirDelYes allows one character.
            MyBase.Columns.Add(Me.dcChkLst_FirDelYes)

            Me.dcChkLst_FirDelNo = New DataColumn("ChkLst_FirDelNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_FirDelNo.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_FirDelNo)

            Me.dcChkLst_FirDelUnNec = New DataColumn("ChkLst_FirDelUnNec", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_FirDelUnNec.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_FirDelUnNec)

            Me.dcChkLst_FirRifYes = New DataColumn("ChkLst_FirRifYes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_FirRifYes.MaxLength = 1
            ' ChkLst_FirRifYes allows one character.
            MyBase.Columns.Add(Me.dcChkLst_FirRifYes)

            Me.dcChkLst_FirRifNo = New DataColumn("ChkLst_FirRifNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_FirRifNo.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_FirRifNo)

            Me.dcChkLst_FirRifUnNec = New DataColumn("ChkLst_FirRifUnNec", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_FirRifUnNec.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_FirRifUnNec)

            Me.dcChkLst_StaDelYes = New DataColumn("ChkLst_StaDelYes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_StaDelYes.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_StaDelYes)

            Me.dcChkLst_StaDelNo = New DataColumn("ChkLst_StaDelNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_StaDelNo.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_StaDelNo)

            Me.dcChkLst_StaDelUnNec = New DataColumn("ChkLst_StaDelUnNec", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_StaDelUnNec.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_StaDelUnNec)

            Me.dcChkLst_StaRifYes = New DataColumn("ChkLst_StaRifYes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_StaRifYes.MaxLength = 1
            ' ChkLst_StaRifYes allows one character.
            MyBase.Columns.Add(Me.dcChkLst_StaRifYes)

            Me.dcChkLst_StaRifNo = New DataColumn("ChkLst_StaRifNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_StaRifNo.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_StaRifNo)

            Me.dcChkLst_StaRifUnNec = New DataColumn("ChkLst_StaRifUnNec", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_StaRifUnNec.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_StaRifUnNec)

            Me.dcChkLst_PosRifYes = New DataColumn("ChkLst_PosRifYes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_PosRifYes.MaxLength = 1
            ' ChkLst_PosRifYes allows one character.
            MyBase.Columns.Add(Me.dcChkLst_PosRifYes)

            Me.dcChkLst_PosRifNo = New DataColumn("ChkLst_PosRifNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_PosRifNo.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_PosRifNo)

            Me.dcChkLst_PosRifUnNec = New DataColumn("ChkLst_PosRifUnNec", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_PosRifUnNec.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_PosRifUnNec)

            ' ChkLst_DelYes, No and UnNec form a plain Del item, separate from the ITDel, ImpDel,
            ' FirDel and StaDel items above.
            Me.dcChkLst_DelYes = New DataColumn("ChkLst_DelYes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_DelYes.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_DelYes)

            Me.dcChkLst_DelNo = New DataColumn("ChkLst_DelNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_DelNo.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_DelNo)

            Me.dcChkLst_DelUnNec = New DataColumn("ChkLst_DelUnNec", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_DelUnNec.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_DelUnNec)

            ' BarISARH is one character. It is independent of the other ISA columns.
            Me.dcBarISARH = New DataColumn("BarISARH", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcBarISARH.MaxLength = 1
            MyBase.Columns.Add(Me.dcBarISARH)

            ' DatVarF24 and OraVarF24 are separate from Var_DataF24 and Var_OraF24 just below.
            ' Both pairs have widths 8 and 6.
            Me.dcDatVarF24 = New DataColumn("DatVarF24", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVarF24.MaxLength = 8
            MyBase.Columns.Add(Me.dcDatVarF24)

            Me.dcOraVarF24 = New DataColumn("OraVarF24", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVarF24.MaxLength = 6
            ' OraVarF24 allows six characters.
            MyBase.Columns.Add(Me.dcOraVarF24)

            Me.dcRettPrimaPres = New DataColumn("RettPrimaPres", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcRettPrimaPres.MaxLength = 1
            ' RettPrimaPres allows one character.
            MyBase.Columns.Add(Me.dcRettPrimaPres)

            Me.dcIntErroriCont = New DataColumn("IntErroriCont", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcIntErroriCont.MaxLength = 1
            ' IntErroriCont allows one character.
            MyBase.Columns.Add(Me.dcIntErroriCont)

            ' Var_DataF24 and Var_OraF24 are a date and time pair with no operator column.
            Me.dcVar_DataF24 = New DataColumn("Var_DataF24", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcVar_DataF24.MaxLength = 8
            MyBase.Columns.Add(Me.dcVar_DataF24)

            Me.dcVar_OraF24 = New DataColumn("Var_OraF24", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcVar_OraF24.MaxLength = 6
            ' Var_OraF24 allows six characters.
            MyBase.Columns.Add(Me.dcVar_OraF24)

            ' NoTrasfDaF24 and TrasfDaF24Avvenuto are two separate flags. Nothing here prevents
            ' both being set.
            Me.dcNoTrasfDaF24 = New DataColumn("NoTrasfDaF24", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcNoTrasfDaF24.MaxLength = 1
            MyBase.Columns.Add(Me.dcNoTrasfDaF24)

            Me.dcTrasfDaF24Avvenuto = New DataColumn("TrasfDaF24Avvenuto", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcTrasfDaF24Avvenuto.MaxLength = 1
            ' TrasfDaF24Avvenuto allows one character.
            MyBase.Columns.Add(Me.dcTrasfDaF24Avvenuto)

            ' CalcoloConv and ProvConv are Int16, while DatVarConv and OraVarConv are 8 and 6
            ' character strings.
            Me.dcCalcoloConv = New DataColumn("CalcoloConv", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCalcoloConv)

            ' Dich_CS allows 4 characters and Archivio_CS allows 3.
            Me.dcDich_CS = New DataColumn("Dich_CS", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDich_CS.MaxLength = 4
            MyBase.Columns.Add(Me.dcDich_CS)

            ' Archivio_CS allows three characters, one fewer than Dich_CS, so a 4-character value
            ' copied from Dich_CS throws here.
            Me.dcArchivio_CS = New DataColumn("Archivio_CS", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcArchivio_CS.MaxLength = 3
            MyBase.Columns.Add(Me.dcArchivio_CS)

            ' Rettificativa730 is Int16. DichOrdInt730 and DichTrasf730 are one-character strings.
            Me.dcRettificativa730 = New DataColumn("Rettificativa730", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcRettificativa730)

            ' ProvConv is Int16, like CalcoloConv, though Dich_CS, Archivio_CS and
            ' Rettificativa730 sit between them.
            Me.dcProvConv = New DataColumn("ProvConv", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcProvConv)

            Me.dcDatVarConv = New DataColumn("DatVarConv", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVarConv.MaxLength = 8
            ' DatVarConv allows eight characters.
            MyBase.Columns.Add(Me.dcDatVarConv)

            Me.dcOraVarConv = New DataColumn("OraVarConv", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVarConv.MaxLength = 6
            ' OraVarConv allows six characters.
            MyBase.Columns.Add(Me.dcOraVarConv)

            Me.dcDatVarPaghe = New DataColumn("DatVarPaghe", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVarPaghe.MaxLength = 8
            ' DatVarPaghe allows eight characters.
            MyBase.Columns.Add(Me.dcDatVarPaghe)

            Me.dcOraVarPaghe = New DataColumn("OraVarPaghe", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVarPaghe.MaxLength = 6
            ' OraVarPaghe allows six characters.
            MyBase.Columns.Add(Me.dcOraVarPaghe)

            ' PeriodoUtDal and PeriodoUtAl each hold 6 characters. Nothing here checks that one
            ' comes before the other.
            Me.dcPeriodoUtDal = New DataColumn("PeriodoUtDal", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcPeriodoUtDal.MaxLength = 6
            MyBase.Columns.Add(Me.dcPeriodoUtDal)

            Me.dcPeriodoUtAl = New DataColumn("PeriodoUtAl", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Comparing PeriodoUtDal and PeriodoUtAl as strings orders them character by
            ' character. That agrees with numeric order only when both values have the same length
            ' and hold digits only.
            Me.dcPeriodoUtAl.MaxLength = 6
            MyBase.Columns.Add(Me.dcPeriodoUtAl)

            Me.dcImprGiovMob = New DataColumn("ImprGiovMob", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcImprGiovMob.MaxLength = 1
            ' ImprGiovMob allows one character.
            MyBase.Columns.Add(Me.dcImprGiovMob)

            Me.dcInvioComTel = New DataColumn("InvioComTel", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcInvioComTel.MaxLength = 1
            ' InvioComTel allows one character.
            MyBase.Columns.Add(Me.dcInvioComTel)

            Me.dcRicezComTel = New DataColumn("RicezComTel", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcRicezComTel.MaxLength = 1
            ' RicezComTel allows one character.
            MyBase.Columns.Add(Me.dcRicezComTel)

            ' AssenzaStudiCompF and AssenzaStudiCompG are separate from NoStudiCompF and
            ' NoStudiCompG further down. Each pair is independent.
            Me.dcAssenzaStudiCompF = New DataColumn("AssenzaStudiCompF", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcAssenzaStudiCompF.MaxLength = 1
            ' AssenzaStudiCompF allows one character.
            MyBase.Columns.Add(Me.dcAssenzaStudiCompF)

            Me.dcAssenzaStudiCompG = New DataColumn("AssenzaStudiCompG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcAssenzaStudiCompG.MaxLength = 1
            ' AssenzaStudiCompG allows one character.
            MyBase.Columns.Add(Me.dcAssenzaStudiCompG)

            ' ChkLst_TraImpCalc is Int16, unlike the one-character ChkLst columns around it.
            Me.dcChkLst_TraImpCalc = New DataColumn("ChkLst_TraImpCalc", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcChkLst_TraImpCalc)

            ' CodFisInt holds 16 characters, CognomeInt 60, NomeInt 20 and TitoloInt 8. FirmaInt
            ' is Int16, not a string.
            Me.dcCodFisInt = New DataColumn("CodFisInt", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' CodFisInt allows 16 characters, five more than IndicazioneCF, so a value copied from
            ' here to there can throw.
            Me.dcCodFisInt.MaxLength = 16
            MyBase.Columns.Add(Me.dcCodFisInt)

            Me.dcCognomeInt = New DataColumn("CognomeInt", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' CognomeInt allows 60 characters and NomeInt only 20, so a value that fits one of
            ' these columns may not fit the other.
            Me.dcCognomeInt.MaxLength = 60
            MyBase.Columns.Add(Me.dcCognomeInt)

            Me.dcNomeInt = New DataColumn("NomeInt", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' NomeInt allows 20 characters, the same as NomeAssCulturale2.
            Me.dcNomeInt.MaxLength = 20
            MyBase.Columns.Add(Me.dcNomeInt)

            ' FirmaInt is Int16, so it stores a number rather than text. Assigning a letter throws
            ' because it cannot be converted to a whole number.
            Me.dcFirmaInt = New DataColumn("FirmaInt", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcFirmaInt)

            Me.dcTitoloInt = New DataColumn("TitoloInt", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' TitoloInt allows eight characters and closes the group of columns whose names end in
            ' Int.
            Me.dcTitoloInt.MaxLength = 8
            MyBase.Columns.Add(Me.dcTitoloInt)

            ' Old_Vers opens the Old block. It is not a copy of the Rich list: it has no Ere,
            ' Acconti or Del, it adds Autocerti, and its order differs. Code copying between the
            ' two sets must go column by column by name.
            Me.dcOld_Vers = New DataColumn("Old_Vers", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOld_Vers.MaxLength = 1
            ' Old_Vers allows one character.
            MyBase.Columns.Add(Me.dcOld_Vers)

            Me.dcOld_Fam = New DataColumn("Old_Fam", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOld_Fam.MaxLength = 1
            ' Old_Fam allows one character.
            MyBase.Columns.Add(Me.dcOld_Fam)

            Me.dcOld_Quo = New DataColumn("Old_Quo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOld_Quo.MaxLength = 1
            MyBase.Columns.Add(Me.dcOld_Quo)

            Me.dcOld_AC = New DataColumn("Old_AC", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOld_AC.MaxLength = 1
            ' Old_AC allows one character.
            MyBase.Columns.Add(Me.dcOld_AC)

            Me.dcOld_A = New DataColumn("Old_A", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOld_A.MaxLength = 1
            ' Old_A allows one character and starts the single-letter Old run.
            MyBase.Columns.Add(Me.dcOld_A)

            Me.dcOld_B = New DataColumn("Old_B", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOld_B.MaxLength = 1
            MyBase.Columns.Add(Me.dcOld_B)

            Me.dcOld_C = New DataColumn("Old_C", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOld_C.MaxLength = 1
            MyBase.Columns.Add(Me.dcOld_C)

            Me.dcOld_D = New DataColumn("Old_D", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOld_D.MaxLength = 1
            MyBase.Columns.Add(Me.dcOld_D)

            Me.dcOld_E = New DataColumn("Old_E", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOld_E.MaxLength = 1
            MyBase.Columns.Add(Me.dcOld_E)

            Me.dcOld_F = New DataColumn("Old_F", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOld_F.MaxLength = 1
            MyBase.Columns.Add(Me.dcOld_F)

            Me.dcOld_G = New DataColumn("Old_G", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOld_G.MaxLength = 1
            MyBase.Columns.Add(Me.dcOld_G)

            Me.dcOld_H = New DataColumn("Old_H", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOld_H.MaxLength = 1
            MyBase.Columns.Add(Me.dcOld_H)

            Me.dcOld_L = New DataColumn("Old_L", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOld_L.MaxLength = 1
            MyBase.Columns.Add(Me.dcOld_L)

            Me.dcOld_M = New DataColumn("Old_M", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOld_M.MaxLength = 1
            MyBase.Columns.Add(Me.dcOld_M)

            Me.dcOld_N = New DataColumn("Old_N", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOld_N.MaxLength = 1
            MyBase.Columns.Add(Me.dcOld_N)

            Me.dcOld_P = New DataColumn("Old_P", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOld_P.MaxLength = 1
            MyBase.Columns.Add(Me.dcOld_P)

            Me.dcOld_Q = New DataColumn("Old_Q", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOld_Q.MaxLength = 1
            MyBase.Columns.Add(Me.dcOld_Q)

            Me.dcOld_R = New DataColumn("Old_R", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOld_R.MaxLength = 1
            MyBase.Columns.Add(Me.dcOld_R)

            Me.dcOld_S = New DataColumn("Old_S", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOld_S.MaxLength = 1
            MyBase.Columns.Add(Me.dcOld_S)

            Me.dcOld_T = New DataColumn("Old_T", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOld_T.MaxLength = 1
            MyBase.Columns.Add(Me.dcOld_T)

            Me.dcOld_U = New DataColumn("Old_U", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOld_U.MaxLength = 1
            MyBase.Columns.Add(Me.dcOld_U)

            Me.dcOld_W = New DataColumn("Old_W", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOld_W.MaxLength = 1
            MyBase.Columns.Add(Me.dcOld_W)

            Me.dcOld_X = New DataColumn("Old_X", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOld_X.MaxLength = 1
            ' Old_X is followed by Old_Ivs, Old_ConPro, Old_FC and Old_CE, the same order as in
            ' the Rich run. Old_Comp then comes next, where the Rich run has RichTR first.
            MyBase.Columns.Add(Me.dcOld_X)

            Me.dcOld_Ivs = New DataColumn("Old_Ivs", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOld_Ivs.MaxLength = 1
            MyBase.Columns.Add(Me.dcOld_Ivs)

            Me.dcOld_ConPro = New DataColumn("Old_ConPro", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOld_ConPro.MaxLength = 1
            MyBase.Columns.Add(Me.dcOld_ConPro)

            Me.dcOld_FC = New DataColumn("Old_FC", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOld_FC.MaxLength = 1
            MyBase.Columns.Add(Me.dcOld_FC)

            Me.dcOld_CE = New DataColumn("Old_CE", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOld_CE.MaxLength = 1
            MyBase.Columns.Add(Me.dcOld_CE)

            Me.dcOld_Comp = New DataColumn("Old_Comp", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOld_Comp.MaxLength = 1
            MyBase.Columns.Add(Me.dcOld_Comp)

            Me.dcOld_LM = New DataColumn("Old_LM", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOld_LM.MaxLength = 1
            MyBase.Columns.Add(Me.dcOld_LM)

            Me.dcOld_Autocerti = New DataColumn("Old_Autocerti", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOld_Autocerti.MaxLength = 1
            MyBase.Columns.Add(Me.dcOld_Autocerti)

            Me.dcOld_VO = New DataColumn("Old_VO", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOld_VO.MaxLength = 1
            ' Old_VO allows one character.
            MyBase.Columns.Add(Me.dcOld_VO)

            Me.dcOld_DI = New DataColumn("Old_DI", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOld_DI.MaxLength = 1
            ' Old_DI allows one character.
            MyBase.Columns.Add(Me.dcOld_DI)

            Me.dcOld_xMille = New DataColumn("Old_xMille", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOld_xMille.MaxLength = 1
            ' Old_xMille keeps the lowercase x, like RichxMille and CompxMille.
            MyBase.Columns.Add(Me.dcOld_xMille)

            Me.dcOld_TR = New DataColumn("Old_TR", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOld_TR.MaxLength = 1
            MyBase.Columns.Add(Me.dcOld_TR)

            Me.dcOld_DirCam = New DataColumn("Old_DirCam", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOld_DirCam.MaxLength = 1
            MyBase.Columns.Add(Me.dcOld_DirCam)

            Me.dcOld_LC = New DataColumn("Old_LC", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOld_LC.MaxLength = 1
            MyBase.Columns.Add(Me.dcOld_LC)

            Me.dcOld_NR = New DataColumn("Old_NR", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOld_NR.MaxLength = 1
            ' Old_NR ends the Old block.
            MyBase.Columns.Add(Me.dcOld_NR)

            ' CompEC is added after the Old block, far from the other Comp columns.
            Me.dcCompEC = New DataColumn("CompEC", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCompEC.MaxLength = 1
            MyBase.Columns.Add(Me.dcCompEC)

            ' NumModErrCont is Int16. IntErroriCont earlier in the table is a one-character
            ' string.
            Me.dcNumModErrCont = New DataColumn("NumModErrCont", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumModErrCont)

            Me.dcImpTelem = New DataColumn("ImpTelem", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcImpTelem.MaxLength = 1
            ' ImpTelem allows one character.
            MyBase.Columns.Add(Me.dcImpTelem)

            ' DichStudiChiusa, DichStudiAnamalia and DichStudiStampata are one-character flags.
            ' DichStudiAnamalia must be looked up under that exact spelling.
            Me.dcDichStudiChiusa = New DataColumn("DichStudiChiusa", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDichStudiChiusa.MaxLength = 1
            MyBase.Columns.Add(Me.dcDichStudiChiusa)

            Me.dcDichStudiAnamalia = New DataColumn("DichStudiAnamalia", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDichStudiAnamalia.MaxLength = 1
            MyBase.Columns.Add(Me.dcDichStudiAnamalia)

            Me.dcDichStudiStampata = New DataColumn("DichStudiStampata", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDichStudiStampata.MaxLength = 1
            ' DichStudiStampata allows one character.
            MyBase.Columns.Add(Me.dcDichStudiStampata)

            ' Scelta2 takes 3 characters and DescrScelta2 takes 50.
            Me.dcScelta2 = New DataColumn("Scelta2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcScelta2.MaxLength = 3
            MyBase.Columns.Add(Me.dcScelta2)

            Me.dcDescrScelta2 = New DataColumn("DescrScelta2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' DescrScelta2 allows 50 characters; a 51-character description throws instead of
            ' being cut.
            Me.dcDescrScelta2.MaxLength = 50
            MyBase.Columns.Add(Me.dcDescrScelta2)

            Me.dcSceltaAnomalie2 = New DataColumn("SceltaAnomalie2", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' SceltaAnomalie2 is Int16.
            MyBase.Columns.Add(Me.dcSceltaAnomalie2)

            ' TipoPres2 is Int16 like TipoPres; the two are not kept equal.
            Me.dcTipoPres2 = New DataColumn("TipoPres2", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcTipoPres2)

            ' NumProtTel1_2 and NumProtTel2_2 repeat the 17 and 6 character widths of NumProtTel1
            ' and NumProtTel2.
            Me.dcNumProtTel1_2 = New DataColumn("NumProtTel1_2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcNumProtTel1_2.MaxLength = 17
            MyBase.Columns.Add(Me.dcNumProtTel1_2)

            Me.dcNumProtTel2_2 = New DataColumn("NumProtTel2_2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcNumProtTel2_2.MaxLength = 6
            ' NumProtTel2_2 allows six characters and is text, like NumProtTel2.
            MyBase.Columns.Add(Me.dcNumProtTel2_2)

            Me.dcGiaScar2 = New DataColumn("GiaScar2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcGiaScar2.MaxLength = 1
            ' GiaScar2 allows one character.
            MyBase.Columns.Add(Me.dcGiaScar2)

            Me.dcDatPresenta2 = New DataColumn("DatPresenta2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatPresenta2.MaxLength = 8
            ' DatPresenta2 allows eight characters.
            MyBase.Columns.Add(Me.dcDatPresenta2)

            Me.dcDichOrdInt730 = New DataColumn("DichOrdInt730", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDichOrdInt730.MaxLength = 1
            ' DichOrdInt730 allows one character.
            MyBase.Columns.Add(Me.dcDichOrdInt730)

            ' Calcolo_FRedditi and Anomalia_2_5_8 are Int16. Las_2_5_8 is a one-character string
            ' despite the shared suffix.
            Me.dcCalcolo_FRedditi = New DataColumn("Calcolo_FRedditi", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCalcolo_FRedditi)

            Me.dcAnomalia_2_5_8 = New DataColumn("Anomalia_2_5_8", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' Anomalia_2_5_8 is Int16.
            MyBase.Columns.Add(Me.dcAnomalia_2_5_8)

            Me.dcCodFisSosCU = New DataColumn("CodFisSosCU", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' CodFisSosCU allows 16 characters, the same as CodFisInt and CodFisAssCulturale2.
            Me.dcCodFisSosCU.MaxLength = 16
            MyBase.Columns.Add(Me.dcCodFisSosCU)

            Me.dcRegimeForfettario = New DataColumn("RegimeForfettario", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcRegimeForfettario.MaxLength = 1
            ' RegimeForfettario allows one character.
            MyBase.Columns.Add(Me.dcRegimeForfettario)

            ' CodFisAssCulturale2 holds 16 characters and CognomeAssCulturale2 24. The latter is
            ' narrower than CognomeInt's 60, so a surname valid there can be rejected here.
            Me.dcCodFisAssCulturale2 = New DataColumn("CodFisAssCulturale2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodFisAssCulturale2.MaxLength = 16
            MyBase.Columns.Add(Me.dcCodFisAssCulturale2)

            Me.dcCognomeAssCulturale2 = New DataColumn("CognomeAssCulturale2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCognomeAssCulturale2.MaxLength = 24
            MyBase.Columns.Add(Me.dcCognomeAssCulturale2)

            Me.dcNomeAssCulturale2 = New DataColumn("NomeAssCulturale2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' NomeAssCulturale2 allows 20 characters, matching NomeInt.
            Me.dcNomeAssCulturale2.MaxLength = 20
            MyBase.Columns.Add(Me.dcNomeAssCulturale2)

            ' CodFisSostVol5, CodFisRicScienti5, CodFisRicSani5, CodFisSostSport5 and
            ' AreeProtetteCF hold 11 characters each, the same as IndicazioneCF.
            Me.dcCodFisSostVol5 = New DataColumn("CodFisSostVol5", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodFisSostVol5.MaxLength = 11
            MyBase.Columns.Add(Me.dcCodFisSostVol5)

            Me.dcCodFisRicScienti5 = New DataColumn("CodFisRicScienti5", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodFisRicScienti5.MaxLength = 11
            MyBase.Columns.Add(Me.dcCodFisRicScienti5)

            Me.dcCodFisRicSani5 = New DataColumn("CodFisRicSani5", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodFisRicSani5.MaxLength = 11
            MyBase.Columns.Add(Me.dcCodFisRicSani5)

            Me.dcCodFisSostSport5 = New DataColumn("CodFisSostSport5", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodFisSostSport5.MaxLength = 11
            MyBase.Columns.Add(Me.dcCodFisSostSport5)

            Me.dcAreeProtetteCF = New DataColumn("AreeProtetteCF", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcAreeProtetteCF.MaxLength = 11
            ' AreeProtetteCF puts CF at the end of its name, while the other 11-character codes
            ' start with CodFis. Lookups must use each name as written.
            MyBase.Columns.Add(Me.dcAreeProtetteCF)

            Me.dcPartitoPolitico2 = New DataColumn("PartitoPolitico2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcPartitoPolitico2.MaxLength = 1
            ' PartitoPolitico2 allows one character.
            MyBase.Columns.Add(Me.dcPartitoPolitico2)

            Me.dcStabOrg = New DataColumn("StabOrg", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcStabOrg.MaxLength = 1
            ' StabOrg allows one character.
            MyBase.Columns.Add(Me.dcStabOrg)

            Me.dcDicCompilata = New DataColumn("DicCompilata", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDicCompilata.MaxLength = 1
            ' DicCompilata allows one character.
            MyBase.Columns.Add(Me.dcDicCompilata)

            Me.dcChkLst_TraIvaYes = New DataColumn("ChkLst_TraIvaYes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_TraIvaYes.MaxLength = 1
            ' ChkLst_TraIvaYes allows one character.
            MyBase.Columns.Add(Me.dcChkLst_TraIvaYes)

            Me.dcChkLst_TraIvaNo = New DataColumn("ChkLst_TraIvaNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_TraIvaNo.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_TraIvaNo)

            Me.dcChkLst_TraIvaUnNec = New DataColumn("ChkLst_TraIvaUnNec", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_TraIvaUnNec.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_TraIvaUnNec)

            ' DatVarTraIva and OraVarTraIva follow the ChkLst_TraIva triple, but nothing ties the
            ' date pair to the checklist columns.
            Me.dcDatVarTraIva = New DataColumn("DatVarTraIva", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVarTraIva.MaxLength = 8
            MyBase.Columns.Add(Me.dcDatVarTraIva)

            Me.dcOraVarTraIva = New DataColumn("OraVarTraIva", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVarTraIva.MaxLength = 6
            ' OraVarTraIva allows six characters.
            MyBase.Columns.Add(Me.dcOraVarTraIva)

            Me.dcDatVarTraColl = New DataColumn("DatVarTraColl", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVarTraColl.MaxLength = 8
            MyBase.Columns.Add(Me.dcDatVarTraColl)

            Me.dcOraVarTraColl = New DataColumn("OraVarTraColl", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVarTraColl.MaxLength = 6
            ' OraVarTraColl allows six characters.
            MyBase.Columns.Add(Me.dcOraVarTraColl)

            ' CodFisBenErrato holds a single character, not a code of 11 or 16 characters.
            Me.dcCodFisBenErrato = New DataColumn("CodFisBenErrato", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodFisBenErrato.MaxLength = 1
            MyBase.Columns.Add(Me.dcCodFisBenErrato)

            ' Infedele is Int16.
            Me.dcInfedele = New DataColumn("Infedele", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' Infedele is Int16.
            MyBase.Columns.Add(Me.dcInfedele)

            Me.dcCollegamentoStudi = New DataColumn("CollegamentoStudi", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCollegamentoStudi.MaxLength = 1
            ' CollegamentoStudi allows one character.
            MyBase.Columns.Add(Me.dcCollegamentoStudi)

            Me.dcChkLst_RegCSYes = New DataColumn("ChkLst_RegCSYes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_RegCSYes.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_RegCSYes)

            Me.dcChkLst_RegCSNo = New DataColumn("ChkLst_RegCSNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_RegCSNo.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_RegCSNo)

            Me.dcChkLst_RegCSUnNec = New DataColumn("ChkLst_RegCSUnNec", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_RegCSUnNec.MaxLength = 1
            ' ChkLst_RegCSUnNec ends the RegCS triple.
            MyBase.Columns.Add(Me.dcChkLst_RegCSUnNec)

            ' StatoMessaggiRedd is Int16 and added here. The rest of the StatoMessaggi family
            ' comes later, so its ordinals are split.
            Me.dcStatoMessaggiRedd = New DataColumn("StatoMessaggiRedd", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcStatoMessaggiRedd)

            Me.dcNoStudiCompG = New DataColumn("NoStudiCompG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcNoStudiCompG.MaxLength = 1
            ' NoStudiCompG allows one character.
            MyBase.Columns.Add(Me.dcNoStudiCompG)

            Me.dcNoStudiCompF = New DataColumn("NoStudiCompF", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcNoStudiCompF.MaxLength = 1
            ' NoStudiCompF is added after NoStudiCompG, the reverse of the F then G order used by
            ' AssenzaStudiCompF and AssenzaStudiCompG.
            MyBase.Columns.Add(Me.dcNoStudiCompF)

            ' From ChkLst_LibriContYes to ChkLst_VistoConNo, each checklist item has only a Yes
            ' and a No column, with no UnNec.
            Me.dcChkLst_LibriContYes = New DataColumn("ChkLst_LibriContYes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_LibriContYes.MaxLength = 1
            ' In this two-way run each item takes two consecutive ordinals, Yes then No.
            MyBase.Columns.Add(Me.dcChkLst_LibriContYes)

            Me.dcChkLst_LibriContNo = New DataColumn("ChkLst_LibriContNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_LibriContNo.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_LibriContNo)

            Me.dcChkLst_LibroGiorYes = New DataColumn("ChkLst_LibroGiorYes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_LibroGiorYes.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_LibroGiorYes)

            Me.dcChkLst_LibroGiorNo = New DataColumn("ChkLst_LibroGiorNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_LibroGiorNo.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_LibroGiorNo)

            Me.dcChkLst_RegBeniYes = New DataColumn("ChkLst_RegBeniYes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_RegBeniYes.MaxLength = 1
            ' ChkLst_RegBeniYes allows one character.
            MyBase.Columns.Add(Me.dcChkLst_RegBeniYes)

            Me.dcChkLst_RegBeniNo = New DataColumn("ChkLst_RegBeniNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_RegBeniNo.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_RegBeniNo)

            Me.dcChkLst_LibroInveYes = New DataColumn("ChkLst_LibroInveYes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_LibroInveYes.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_LibroInveYes)

            Me.dcChkLst_LibroInveNo = New DataColumn("ChkLst_LibroInveNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_LibroInveNo.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_LibroInveNo)

            Me.dcChkLst_ScritContYes = New DataColumn("ChkLst_ScritContYes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_ScritContYes.MaxLength = 1
            ' ChkLst_ScritContYes allows one character.
            MyBase.Columns.Add(Me.dcChkLst_ScritContYes)

            Me.dcChkLst_ScritContNo = New DataColumn("ChkLst_ScritContNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_ScritContNo.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_ScritContNo)

            Me.dcChkLst_RegScrittYes = New DataColumn("ChkLst_RegScrittYes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_RegScrittYes.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_RegScrittYes)

            Me.dcChkLst_RegScrittNo = New DataColumn("ChkLst_RegScrittNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_RegScrittNo.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_RegScrittNo)

            Me.dcChkLst_RettFiscFYes = New DataColumn("ChkLst_RettFiscFYes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_RettFiscFYes.MaxLength = 1
            ' ChkLst_RettFiscFYes allows one character.
            MyBase.Columns.Add(Me.dcChkLst_RettFiscFYes)

            Me.dcChkLst_RettFiscFNo = New DataColumn("ChkLst_RettFiscFNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_RettFiscFNo.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_RettFiscFNo)

            Me.dcChkLst_RettFiscGYes = New DataColumn("ChkLst_RettFiscGYes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_RettFiscGYes.MaxLength = 1
            ' ChkLst_RettFiscGYes allows one character.
            MyBase.Columns.Add(Me.dcChkLst_RettFiscGYes)

            Me.dcChkLst_RettFiscGNo = New DataColumn("ChkLst_RettFiscGNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_RettFiscGNo.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_RettFiscGNo)

            Me.dcChkLst_DocDeduYes = New DataColumn("ChkLst_DocDeduYes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_DocDeduYes.MaxLength = 1
            ' ChkLst_DocDeduYes allows one character.
            MyBase.Columns.Add(Me.dcChkLst_DocDeduYes)

            Me.dcChkLst_DocDeduNo = New DataColumn("ChkLst_DocDeduNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_DocDeduNo.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_DocDeduNo)

            Me.dcChkLst_DocDetrYes = New DataColumn("ChkLst_DocDetrYes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_DocDetrYes.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_DocDetrYes)

            Me.dcChkLst_DocDetrNo = New DataColumn("ChkLst_DocDetrNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_DocDetrNo.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_DocDetrNo)

            Me.dcChkLst_DocCredYes = New DataColumn("ChkLst_DocCredYes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_DocCredYes.MaxLength = 1
            ' ChkLst_DocCredYes allows one character.
            MyBase.Columns.Add(Me.dcChkLst_DocCredYes)

            Me.dcChkLst_DocCredNo = New DataColumn("ChkLst_DocCredNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_DocCredNo.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_DocCredNo)

            Me.dcChkLst_CredEmergYes = New DataColumn("ChkLst_CredEmergYes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_CredEmergYes.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_CredEmergYes)

            Me.dcChkLst_CredEmergNo = New DataColumn("ChkLst_CredEmergNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_CredEmergNo.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_CredEmergNo)

            Me.dcChkLst_CompAnnoYes = New DataColumn("ChkLst_CompAnnoYes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_CompAnnoYes.MaxLength = 1
            ' ChkLst_CompAnnoYes allows one character.
            MyBase.Columns.Add(Me.dcChkLst_CompAnnoYes)

            Me.dcChkLst_CompAnnoNo = New DataColumn("ChkLst_CompAnnoNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_CompAnnoNo.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_CompAnnoNo)

            Me.dcChkLst_ConF24SalYes = New DataColumn("ChkLst_ConF24SalYes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_ConF24SalYes.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_ConF24SalYes)

            Me.dcChkLst_ConF24SalNo = New DataColumn("ChkLst_ConF24SalNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_ConF24SalNo.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_ConF24SalNo)

            Me.dcChkLst_ConF24AccYes = New DataColumn("ChkLst_ConF24AccYes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_ConF24AccYes.MaxLength = 1
            ' ChkLst_ConF24AccYes allows one character.
            MyBase.Columns.Add(Me.dcChkLst_ConF24AccYes)

            Me.dcChkLst_ConF24AccNo = New DataColumn("ChkLst_ConF24AccNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_ConF24AccNo.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_ConF24AccNo)

            Me.dcChkLst_RitenSubYes = New DataColumn("ChkLst_RitenSubYes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_RitenSubYes.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_RitenSubYes)

            Me.dcChkLst_RitenSubNo = New DataColumn("ChkLst_RitenSubNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_RitenSubNo.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_RitenSubNo)

            Me.dcChkLst_CreImpIndYes = New DataColumn("ChkLst_CreImpIndYes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_CreImpIndYes.MaxLength = 1
            ' ChkLst_CreImpIndYes allows one character.
            MyBase.Columns.Add(Me.dcChkLst_CreImpIndYes)

            Me.dcChkLst_CreImpIndNo = New DataColumn("ChkLst_CreImpIndNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_CreImpIndNo.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_CreImpIndNo)

            Me.dcChkLst_PerdPregYes = New DataColumn("ChkLst_PerdPregYes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_PerdPregYes.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_PerdPregYes)

            Me.dcChkLst_PerdPregNo = New DataColumn("ChkLst_PerdPregNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_PerdPregNo.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_PerdPregNo)

            Me.dcChkLst_UtiPerPreYes = New DataColumn("ChkLst_UtiPerPreYes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_UtiPerPreYes.MaxLength = 1
            ' ChkLst_UtiPerPreYes allows one character.
            MyBase.Columns.Add(Me.dcChkLst_UtiPerPreYes)

            Me.dcChkLst_UtiPerPreNo = New DataColumn("ChkLst_UtiPerPreNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_UtiPerPreNo.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_UtiPerPreNo)

            Me.dcChkLst_ContrPosYes = New DataColumn("ChkLst_ContrPosYes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_ContrPosYes.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_ContrPosYes)

            Me.dcChkLst_ContrPosNo = New DataColumn("ChkLst_ContrPosNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_ContrPosNo.MaxLength = 1
            ' ChkLst_ContrPosNo allows one character.
            MyBase.Columns.Add(Me.dcChkLst_ContrPosNo)

            Me.dcChkLst_VistoConYes = New DataColumn("ChkLst_VistoConYes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_VistoConYes.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_VistoConYes)

            Me.dcChkLst_VistoConNo = New DataColumn("ChkLst_VistoConNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_VistoConNo.MaxLength = 1
            ' ChkLst_VistoConNo ends the two-way checklist run.
            MyBase.Columns.Add(Me.dcChkLst_VistoConNo)

            ' DatChkLst_Redd is an 8-character date with no matching time column.
            Me.dcDatChkLst_Redd = New DataColumn("DatChkLst_Redd", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatChkLst_Redd.MaxLength = 8
            MyBase.Columns.Add(Me.dcDatChkLst_Redd)

            Me.dcFromPCH4 = New DataColumn("FromPCH4", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFromPCH4.MaxLength = 1
            ' FromPCH4 allows one character.
            MyBase.Columns.Add(Me.dcFromPCH4)

            ' PresTardiva is Int16, not a one-character flag.
            Me.dcPresTardiva = New DataColumn("PresTardiva", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcPresTardiva)

            Me.dcDatVarRXdaF24 = New DataColumn("DatVarRXdaF24", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' DatVarRXdaF24 mixes case inside its name. Columns(name) finds it under a different
            ' case only through its case-insensitive fallback, so an exact string comparison must
            ' use this spelling.
            Me.dcDatVarRXdaF24.MaxLength = 8
            MyBase.Columns.Add(Me.dcDatVarRXdaF24)

            Me.dcOraVarRXdaF24 = New DataColumn("OraVarRXdaF24", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVarRXdaF24.MaxLength = 6
            ' OraVarRXdaF24 allows six characters.
            MyBase.Columns.Add(Me.dcOraVarRXdaF24)

            ' StatoMessaggiDIRCAM to StatoMessaggiLC are Int16 status values, each DBNull until
            ' set. StatoMessaggiINTCORR is added separately later.
            Me.dcStatoMessaggiDIRCAM = New DataColumn("StatoMessaggiDIRCAM", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcStatoMessaggiDIRCAM)

            Me.dcStatoMessaggiIMP = New DataColumn("StatoMessaggiIMP", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' StatoMessaggiIMP is Int16.
            MyBase.Columns.Add(Me.dcStatoMessaggiIMP)

            Me.dcStatoMessaggiANA = New DataColumn("StatoMessaggiANA", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcStatoMessaggiANA)

            Me.dcStatoMessaggiRA = New DataColumn("StatoMessaggiRA", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' StatoMessaggiRA is Int16.
            MyBase.Columns.Add(Me.dcStatoMessaggiRA)

            Me.dcStatoMessaggiRB = New DataColumn("StatoMessaggiRB", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcStatoMessaggiRB)

            Me.dcStatoMessaggiRC = New DataColumn("StatoMessaggiRC", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcStatoMessaggiRC)

            Me.dcStatoMessaggiRD = New DataColumn("StatoMessaggiRD", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcStatoMessaggiRD)

            Me.dcStatoMessaggiRE = New DataColumn("StatoMessaggiRE", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcStatoMessaggiRE)

            Me.dcStatoMessaggiRF = New DataColumn("StatoMessaggiRF", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcStatoMessaggiRF)

            Me.dcStatoMessaggiRG = New DataColumn("StatoMessaggiRG", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcStatoMessaggiRG)

            Me.dcStatoMessaggiRH = New DataColumn("StatoMessaggiRH", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcStatoMessaggiRH)

            Me.dcStatoMessaggiRL = New DataColumn("StatoMessaggiRL", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' StatoMessaggiRL is Int16.
            MyBase.Columns.Add(Me.dcStatoMessaggiRL)

            Me.dcStatoMessaggiRM = New DataColumn("StatoMessaggiRM", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcStatoMessaggiRM)

            Me.dcStatoMessaggiRN = New DataColumn("StatoMessaggiRN", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcStatoMessaggiRN)

            Me.dcStatoMessaggiRP = New DataColumn("StatoMessaggiRP", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcStatoMessaggiRP)

            Me.dcStatoMessaggiRQ = New DataColumn("StatoMessaggiRQ", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcStatoMessaggiRQ)

            Me.dcStatoMessaggiRR = New DataColumn("StatoMessaggiRR", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcStatoMessaggiRR)

            Me.dcStatoMessaggiRT = New DataColumn("StatoMessaggiRT", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcStatoMessaggiRT)

            Me.dcStatoMessaggiRU = New DataColumn("StatoMessaggiRU", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcStatoMessaggiRU)

            Me.dcStatoMessaggiRW = New DataColumn("StatoMessaggiRW", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcStatoMessaggiRW)

            Me.dcStatoMessaggiRX = New DataColumn("StatoMessaggiRX", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcStatoMessaggiRX)

            Me.dcStatoMessaggiFAM = New DataColumn("StatoMessaggiFAM", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' StatoMessaggiFAM is Int16.
            MyBase.Columns.Add(Me.dcStatoMessaggiFAM)

            Me.dcStatoMessaggiRS = New DataColumn("StatoMessaggiRS", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcStatoMessaggiRS)

            Me.dcStatoMessaggiIVS = New DataColumn("StatoMessaggiIVS", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcStatoMessaggiIVS)

            Me.dcStatoMessaggiAC = New DataColumn("StatoMessaggiAC", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcStatoMessaggiAC)

            Me.dcStatoMessaggiFC = New DataColumn("StatoMessaggiFC", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcStatoMessaggiFC)

            Me.dcStatoMessaggiCONTR = New DataColumn("StatoMessaggiCONTR", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' StatoMessaggiCONTR is Int16.
            MyBase.Columns.Add(Me.dcStatoMessaggiCONTR)

            Me.dcStatoMessaggiIMPAGR = New DataColumn("StatoMessaggiIMPAGR", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcStatoMessaggiIMPAGR)

            Me.dcStatoMessaggiCE = New DataColumn("StatoMessaggiCE", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcStatoMessaggiCE)

            Me.dcStatoMessaggiTR = New DataColumn("StatoMessaggiTR", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcStatoMessaggiTR)

            Me.dcStatoMessaggiLM = New DataColumn("StatoMessaggiLM", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcStatoMessaggiLM)

            Me.dcStatoMessaggiACC = New DataColumn("StatoMessaggiACC", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcStatoMessaggiACC)

            Me.dcStatoMessaggiMILLE = New DataColumn("StatoMessaggiMILLE", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' StatoMessaggiMILLE is Int16.
            MyBase.Columns.Add(Me.dcStatoMessaggiMILLE)

            Me.dcStatoMessaggiNR = New DataColumn("StatoMessaggiNR", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcStatoMessaggiNR)

            Me.dcStatoMessaggiRV = New DataColumn("StatoMessaggiRV", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcStatoMessaggiRV)

            Me.dcStatoMessaggiCR = New DataColumn("StatoMessaggiCR", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcStatoMessaggiCR)

            Me.dcStatoMessaggiVERS = New DataColumn("StatoMessaggiVERS", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' StatoMessaggiVERS is Int16.
            MyBase.Columns.Add(Me.dcStatoMessaggiVERS)

            Me.dcStatoMessaggiRK = New DataColumn("StatoMessaggiRK", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcStatoMessaggiRK)

            Me.dcStatoMessaggiEC = New DataColumn("StatoMessaggiEC", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' StatoMessaggiEC is Int16.
            MyBase.Columns.Add(Me.dcStatoMessaggiEC)

            Me.dcStatoMessaggiDI = New DataColumn("StatoMessaggiDI", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcStatoMessaggiDI)

            Me.dcStatoMessaggiLC = New DataColumn("StatoMessaggiLC", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' StatoMessaggiLC ends this run. StatoMessaggiRedd came earlier and
            ' StatoMessaggiINTCORR comes later, so the family sits in three places by ordinal.
            MyBase.Columns.Add(Me.dcStatoMessaggiLC)

            ' DatPresDich is separate from DatPresenta and DatPresenta2, although all three share
            ' the 8-character width.
            Me.dcDatPresDich = New DataColumn("DatPresDich", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatPresDich.MaxLength = 8
            MyBase.Columns.Add(Me.dcDatPresDich)

            ' NumIns_RP90 is Int16 like the other late NumIns RP counters.
            Me.dcNumIns_RP90 = New DataColumn("NumIns_RP90", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumIns_RP90)

            ' RichCU and CompCU extend the Rich and Comp sets, but here, not in those blocks.
            Me.dcRichCU = New DataColumn("RichCU", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcRichCU.MaxLength = 1
            MyBase.Columns.Add(Me.dcRichCU)

            Me.dcCompCU = New DataColumn("CompCU", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' CompCU allows one character.
            Me.dcCompCU.MaxLength = 1
            MyBase.Columns.Add(Me.dcCompCU)

            Me.dcChkLst_CasFisCUYes = New DataColumn("ChkLst_CasFisCUYes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_CasFisCUYes.MaxLength = 1
            ' ChkLst_CasFisCU is a three-way item, and its date and time pair follows directly.
            MyBase.Columns.Add(Me.dcChkLst_CasFisCUYes)

            Me.dcChkLst_CasFisCUNo = New DataColumn("ChkLst_CasFisCUNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_CasFisCUNo.MaxLength = 1
            ' ChkLst_CasFisCUNo allows one character.
            MyBase.Columns.Add(Me.dcChkLst_CasFisCUNo)

            Me.dcChkLst_CasFisCUUnNec = New DataColumn("ChkLst_CasFisCUUnNec", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_CasFisCUUnNec.MaxLength = 1
            ' ChkLst_CasFisCUUnNec allows one character.
            MyBase.Columns.Add(Me.dcChkLst_CasFisCUUnNec)

            Me.dcDatVarCasFisCU = New DataColumn("DatVarCasFisCU", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVarCasFisCU.MaxLength = 8
            ' DatVarCasFisCU allows eight characters.
            MyBase.Columns.Add(Me.dcDatVarCasFisCU)

            Me.dcOraVarCasFisCU = New DataColumn("OraVarCasFisCU", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVarCasFisCU.MaxLength = 6
            ' OraVarCasFisCU allows six characters.
            MyBase.Columns.Add(Me.dcOraVarCasFisCU)

            ' RigenerareDaCU is one character and independent of the CasFisCU checklist and its
            ' dates.
            Me.dcRigenerareDaCU = New DataColumn("RigenerareDaCU", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcRigenerareDaCU.MaxLength = 1
            MyBase.Columns.Add(Me.dcRigenerareDaCU)

            Me.dcDatVarImpCaFi = New DataColumn("DatVarImpCaFi", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVarImpCaFi.MaxLength = 8
            ' DatVarImpCaFi allows eight characters.
            MyBase.Columns.Add(Me.dcDatVarImpCaFi)

            Me.dcOraVarImpCaFi = New DataColumn("OraVarImpCaFi", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVarImpCaFi.MaxLength = 6
            ' OraVarImpCaFi allows six characters.
            MyBase.Columns.Add(Me.dcOraVarImpCaFi)

            Me.dcChkLst_ImpCaFiYes = New DataColumn("ChkLst_ImpCaFiYes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_ImpCaFiYes.MaxLength = 1
            ' ChkLst_ImpCaFiYes allows one character.
            MyBase.Columns.Add(Me.dcChkLst_ImpCaFiYes)

            Me.dcChkLst_ImpCaFiNo = New DataColumn("ChkLst_ImpCaFiNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_ImpCaFiNo.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_ImpCaFiNo)

            Me.dcChkLst_ImpCaFiUnNec = New DataColumn("ChkLst_ImpCaFiUnNec", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_ImpCaFiUnNec.MaxLength = 1
            ' ChkLst_ImpCaFiUnNec allows one character.
            MyBase.Columns.Add(Me.dcChkLst_ImpCaFiUnNec)

            ' ImpCasFiscEseguito is one character. It is independent of the ImpCaFi checklist
            ' triple above.
            Me.dcImpCasFiscEseguito = New DataColumn("ImpCasFiscEseguito", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcImpCasFiscEseguito.MaxLength = 1
            MyBase.Columns.Add(Me.dcImpCasFiscEseguito)

            ' StatoMessaggiINTCORR, CompIntCorr and RichIntCorr are added together here, after the
            ' other StatoMessaggi, Comp and Rich columns.
            Me.dcStatoMessaggiINTCORR = New DataColumn("StatoMessaggiINTCORR", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcStatoMessaggiINTCORR)

            Me.dcCompIntCorr = New DataColumn("CompIntCorr", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCompIntCorr.MaxLength = 1
            ' CompIntCorr allows one character.
            MyBase.Columns.Add(Me.dcCompIntCorr)

            Me.dcRichIntCorr = New DataColumn("RichIntCorr", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcRichIntCorr.MaxLength = 1
            MyBase.Columns.Add(Me.dcRichIntCorr)

            ' ConsideraVersato is Int16.
            Me.dcConsideraVersato = New DataColumn("ConsideraVersato", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcConsideraVersato)

            ' DatVarAccRidPrev and OraVarAccRidPrev follow the usual 8 and 6 widths.
            Me.dcDatVarAccRidPrev = New DataColumn("DatVarAccRidPrev", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVarAccRidPrev.MaxLength = 8
            ' DatVarAccRidPrev allows eight characters.
            MyBase.Columns.Add(Me.dcDatVarAccRidPrev)

            Me.dcOraVarAccRidPrev = New DataColumn("OraVarAccRidPrev", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVarAccRidPrev.MaxLength = 6
            ' OraVarAccRidPrev allows six characters.
            MyBase.Columns.Add(Me.dcOraVarAccRidPrev)

            ' NumS_RighiS490 is Int16 and is the first late addition to the NumS_Righi counters.
            Me.dcNumS_RighiS490 = New DataColumn("NumS_RighiS490", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumS_RighiS490)

            ' PresVistoSuperBonus is one character.
            Me.dcPresVistoSuperBonus = New DataColumn("PresVistoSuperBonus", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcPresVistoSuperBonus.MaxLength = 1
            MyBase.Columns.Add(Me.dcPresVistoSuperBonus)

            ' FlagEsoneroVistoConf is Int16 while EsoneroVistoConf is a one-character string. The
            ' two share a stem but not a type, and nothing keeps them in agreement.
            Me.dcFlagEsoneroVistoConf = New DataColumn("FlagEsoneroVistoConf", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcFlagEsoneroVistoConf)

            Me.dcEsoneroVistoConf = New DataColumn("EsoneroVistoConf", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' EsoneroVistoConf allows one character.
            Me.dcEsoneroVistoConf.MaxLength = 1
            MyBase.Columns.Add(Me.dcEsoneroVistoConf)

            ' NumS_RighiPatentBox, NumS_RighiS147, NumS_RighiS37c20 and NumS_RighiS494 are late
            ' additions to the NumS_Righi counters, all Int16.
            Me.dcNumS_RighiPatentBox = New DataColumn("NumS_RighiPatentBox", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumS_RighiPatentBox)

            Me.dcNumS_RighiS147 = New DataColumn("NumS_RighiS147", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' NumS_RighiS147 is Int16.
            MyBase.Columns.Add(Me.dcNumS_RighiS147)

            ' DataAcc is an 8-character date with no time column.
            Me.dcDataAcc = New DataColumn("DataAcc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDataAcc.MaxLength = 8
            MyBase.Columns.Add(Me.dcDataAcc)

            Me.dcDatVarImpPDS = New DataColumn("DatVarImpPDS", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVarImpPDS.MaxLength = 8
            ' DatVarImpPDS allows eight characters.
            MyBase.Columns.Add(Me.dcDatVarImpPDS)

            Me.dcOraVarImpPDS = New DataColumn("OraVarImpPDS", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVarImpPDS.MaxLength = 6
            ' OraVarImpPDS allows six characters.
            MyBase.Columns.Add(Me.dcOraVarImpPDS)

            Me.dcChkLst_ImpPDSYes = New DataColumn("ChkLst_ImpPDSYes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_ImpPDSYes.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_ImpPDSYes)

            Me.dcChkLst_ImpPDSNo = New DataColumn("ChkLst_ImpPDSNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_ImpPDSNo.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_ImpPDSNo)

            Me.dcChkLst_ImpPDSUnNec = New DataColumn("ChkLst_ImpPDSUnNec", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_ImpPDSUnNec.MaxLength = 1
            ' ChkLst_ImpPDSUnNec allows one character.
            MyBase.Columns.Add(Me.dcChkLst_ImpPDSUnNec)

            ' ImpPDSEseguito is independent of the ImpPDS checklist triple above.
            Me.dcImpPDSEseguito = New DataColumn("ImpPDSEseguito", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcImpPDSEseguito.MaxLength = 1
            MyBase.Columns.Add(Me.dcImpPDSEseguito)

            Me.dcNumS_RighiS37c20 = New DataColumn("NumS_RighiS37c20", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' NumS_RighiS37c20 differs from NumS_RighiS37 only by its suffix; they are separate
            ' counters.
            MyBase.Columns.Add(Me.dcNumS_RighiS37c20)

            ' StatoArchModRedd, StatoArchImpRedd and StatoArchProsp are Int16. StatoArch258 and
            ' StatoArchImp258 further down use the same type.
            Me.dcStatoArchModRedd = New DataColumn("StatoArchModRedd", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcStatoArchModRedd)

            Me.dcStatoArchImpRedd = New DataColumn("StatoArchImpRedd", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' StatoArchImpRedd is Int16.
            MyBase.Columns.Add(Me.dcStatoArchImpRedd)

            Me.dcStatoArchProsp = New DataColumn("StatoArchProsp", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' StatoArchProsp is Int16.
            MyBase.Columns.Add(Me.dcStatoArchProsp)

            ' DatVarArch, OraVarArch and SiglaOpArch use the triple widths of 8, 6 and 10.
            Me.dcDatVarArch = New DataColumn("DatVarArch", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVarArch.MaxLength = 8
            MyBase.Columns.Add(Me.dcDatVarArch)

            Me.dcOraVarArch = New DataColumn("OraVarArch", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVarArch.MaxLength = 6
            ' OraVarArch allows six characters.
            MyBase.Columns.Add(Me.dcOraVarArch)

            Me.dcSiglaOpArch = New DataColumn("SiglaOpArch", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSiglaOpArch.MaxLength = 10
            ' SiglaOpArch allows ten characters.
            MyBase.Columns.Add(Me.dcSiglaOpArch)

            ' Pubblica and Notifica are independent one-character flags.
            Me.dcPubblica = New DataColumn("Pubblica", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcPubblica.MaxLength = 1
            MyBase.Columns.Add(Me.dcPubblica)

            Me.dcNotifica = New DataColumn("Notifica", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcNotifica.MaxLength = 1
            ' Notifica allows one character.
            MyBase.Columns.Add(Me.dcNotifica)

            ' NumS_F_ZES and NumS_G_ZES are Int16 counters added at the end, after the main NumS_F
            ' and NumS_G groups.
            Me.dcNumS_F_ZES = New DataColumn("NumS_F_ZES", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumS_F_ZES)

            Me.dcNumS_G_ZES = New DataColumn("NumS_G_ZES", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' NumS_G_ZES is Int16.
            MyBase.Columns.Add(Me.dcNumS_G_ZES)

            Me.dcStatoArch258 = New DataColumn("StatoArch258", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcStatoArch258)

            Me.dcStatoArchImp258 = New DataColumn("StatoArchImp258", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' StatoArchImp258 is Int16.
            MyBase.Columns.Add(Me.dcStatoArchImp258)

            Me.dcDichTrasf730 = New DataColumn("DichTrasf730", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDichTrasf730.MaxLength = 1
            ' DichTrasf730 allows one character.
            MyBase.Columns.Add(Me.dcDichTrasf730)

            Me.dcNumIns_RC16 = New DataColumn("NumIns_RC16", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' NumIns_RC16 is Int16, so a value above 32767 throws.
            MyBase.Columns.Add(Me.dcNumIns_RC16)

            Me.dcNumS_RighiS494 = New DataColumn("NumS_RighiS494", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' NumS_RighiS494 is Int16.
            MyBase.Columns.Add(Me.dcNumS_RighiS494)

            ' NumIns_RR_sezIII is Int64, while NumIns_RC16 and NumIns_RC17 around it are Int16.
            Me.dcNumIns_RR_sezIII = New DataColumn("NumIns_RR_sezIII", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumIns_RR_sezIII)

            ' NumTSezIX is Int16 and independent of NumT and NumTSezIII.
            Me.dcNumTSezIX = New DataColumn("NumTSezIX", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumTSezIX)

            ' IndiceISA and MediaIndISA are the only Decimal columns. The column sets no precision
            ' or scale, so the table stores whatever Decimal it is given. Nothing here computes
            ' MediaIndISA from IndiceISA.
            Me.dcIndiceISA = New DataColumn("IndiceISA", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcIndiceISA)

            Me.dcMediaIndISA = New DataColumn("MediaIndISA", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' MediaIndISA is Decimal, so a value such as 1.25 is stored exactly, without the
            ' binary rounding a Double column would bring.
            MyBase.Columns.Add(Me.dcMediaIndISA)

            Me.dcNumIns_RC17 = New DataColumn("NumIns_RC17", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' NumIns_RC17 is Int16, like NumIns_RC16.
            MyBase.Columns.Add(Me.dcNumIns_RC17)

            ' LasDelega, LasRifiuto, LasDelegaSucc and LasRifiutoSucc extend the Las block from
            ' here. They are not adjacent to LasBase.
            Me.dcLasDelega = New DataColumn("LasDelega", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcLasDelega.MaxLength = 1
            MyBase.Columns.Add(Me.dcLasDelega)

            Me.dcLasRifiuto = New DataColumn("LasRifiuto", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcLasRifiuto.MaxLength = 1
            MyBase.Columns.Add(Me.dcLasRifiuto)

            Me.dcLasDelegaSucc = New DataColumn("LasDelegaSucc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcLasDelegaSucc.MaxLength = 1
            MyBase.Columns.Add(Me.dcLasDelegaSucc)

            Me.dcLasRifiutoSucc = New DataColumn("LasRifiutoSucc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcLasRifiutoSucc.MaxLength = 1
            ' LasRifiutoSucc is the last of the late Las columns; the Sys columns follow.
            MyBase.Columns.Add(Me.dcLasRifiutoSucc)

            ' Sys_NumArc is the third key column, limited to 3 characters. Unlike ChiavePadre and
            ' ChiaveCustom it carries no "PK" extended property. It becomes part of the key and
            ' non-nullable only through the constraint added at the end.
            Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            ' Sys_NumArc is third from the end by ordinal, after every data column, so positional
            ' loaders must put the three Sys values last.
            MyBase.Columns.Add(Me.dcSys_NumArc)

            ' Sys_Identity is the only generated column. With seed 1 and step 1, the first row
            ' added without a value gets 1, the next gets 2, and so on. The counter belongs to
            ' this table instance only. If a row arrives with an explicit higher value, say 50,
            ' the next generated value continues after it. AutoIncrement does not make the column
            ' unique, and the column is not part of the key, so rows loaded with explicit values
            ' may repeat a number.
            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' A generated value fills this column in every new row, so this rule only fails when
            ' DBNull is assigned explicitly. That assignment throws NoNullAllowedException.
            Me.dcSys_Identity.AllowDBNull = False
            ' AutoIncrement requires an integer DataType. Here it is Int32, whose largest value is
            ' 2147483647.
            Me.dcSys_Identity.AutoIncrement = True
            ' A row created with NewRow takes its number at that moment, so a row that is created
            ' but never added still uses up a value and leaves a gap in the sequence.
            Me.dcSys_Identity.AutoIncrementSeed = 1
            ' AutoIncrementStep cannot be 0, and setting it to 0 throws. With a step of 1, three
            ' added rows get 1, 2 and 3.
            Me.dcSys_Identity.AutoIncrementStep = 1
            ' Sys_Identity takes the ordinal after Sys_NumArc and is the second to last column.
            MyBase.Columns.Add(Me.dcSys_Identity)

            ' Sys_NumDic has no default and no generator, but it refuses DBNull. Every row must
            ' receive a value before Rows.Add, or the add throws NoNullAllowedException. The
            ' column is not in the key, so any number of rows may share one value.
            Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' AllowDBNull is set before the column joins the table, when no rows exist, so no
            ' existing DBNull can make this setting fail.
            Me.dcSys_NumDic.AllowDBNull = False
            ' Sys_NumDic is the last column and the last Add; the key constraint that follows
            ' relies on every earlier Add having completed.
            MyBase.Columns.Add(Me.dcSys_NumDic)

            ' The three columns ChiavePadre, ChiaveCustom and Sys_NumArc, in that order, form the
            ' table's key. Passing True makes this constraint the primary key. From then on those
            ' three columns no longer accept DBNull, and Rows.Find expects its three values in
            ' this same order. Two rows with the same three values, for example ("A1", "B2",
            ' "001") twice, are rejected with a ConstraintException. Changing only Sys_NumArc to
            ' "002" makes the second row valid. String comparison for the key follows the
            ' CaseSensitive setting of the table or data set, which is False unless changed, so
            ' "ab1" and "AB1" count as the same value. The constraint comes after every
            ' Columns.Add because all the columns it names must already belong to the table. The
            ' name Uqc740_088 must be unique among the table's constraints, so adding it a second
            ' time throws.
            MyBase.Constraints.Add(New UniqueConstraint("Uqc740_088", New DataColumn() {Me.dcChiavePadre, Me.dcChiaveCustom, Me.dcSys_NumArc}, True))

        End Sub 'InitClass

    End Class


End Class
