Imports System.Xml.Serialization
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsAnagrafica740
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _740_088DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements IEnumerable

#Region " Column Locals "

#End Region

        ''' <summary>
        ''' Builds the whole schema of this table: creates every column, fixes its type and width,
        ''' adds it to Columns, and then adds the composite primary-key constraint.
        ''' </summary>
        Private Sub InitClass()

            ' Each column is built with Nothing as its expression, so it holds stored values
            ' rather than computed ones. MappingType.Element makes WriteXml and the generated
            ' schema write the column as a child element named after the column name.
            dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
            ' MaxLength counts characters of the string, not bytes. Assigning a longer value
            ' throws ArgumentException, and the value is not truncated. With a limit of 1, "S" is
            ' accepted and "SI" is rejected.
            dcFLAG.MaxLength = 1
            ' The order of Columns.Add calls fixes each column's ordinal. FLAG is added first, so
            ' DatVar is one place after it and ChiavePadre four places after it. Inserting,
            ' removing or moving any Add call shifts the ordinal of every column added later. Any
            ' access by position, or any positional load of values, then reads the wrong column.
            Columns.Add(dcFLAG)
            ' DatVar and OraVar are narrower (6 and 4) than the other date/time pairs in this
            ' table, which use 8 and 6. A value copied from one of the wider columns, such as
            ' Var_Data or Var_Ora, can exceed these limits and be rejected with ArgumentException.
            dcDatVar = New DataColumn("DatVar", GetType(String), Nothing, System.Data.MappingType.Element)
            ' The limit is checked at the moment a value is stored, so a 7-character string fails
            ' on the assignment itself, not later when the data is written out. DBNull has no
            ' length and is accepted whatever MaxLength is. Because MaxLength is set before
            ' Columns.Add, there are no stored rows to check at this point.
            dcDatVar.MaxLength = 6
            ' Column names must be unique in the collection. A second Add with exactly the name
            ' DatVar would throw DuplicateNameException here. InitClass would then stop partway,
            ' with only the earlier columns in place and no primary key.
            Columns.Add(dcDatVar)
            ' OraVar is the time half of the DatVar pair. Nothing ties the two together, so a row
            ' can hold a DatVar value while OraVar is still DBNull, or the reverse.
            dcOraVar = New DataColumn("OraVar", GetType(String), Nothing, System.Data.MappingType.Element)
            ' With a limit of 4, "1234" is stored and "12345" is rejected. A value from any of the
            ' 6-character Ora* columns further down therefore fits here only when it is four
            ' characters or shorter.
            dcOraVar.MaxLength = 4
            Columns.Add(dcOraVar)
            ' FlagEdit, like FLAG, is a one-character string. It accepts DBNull, because
            ' AllowDBNull is left at its default of True.
            dcFlagEdit = New DataColumn("FlagEdit", GetType(String), Nothing, System.Data.MappingType.Element)
            ' An empty string has length 0 and passes the limit, but it is a different value from
            ' DBNull. Code that tests whether FlagEdit is unset has to treat both "" and DBNull as
            ' unset if both can occur.
            dcFlagEdit.MaxLength = 1
            Columns.Add(dcFlagEdit)

            ' ChiavePadre is the first column of the primary key built at the end of InitClass.
            ' Its limit of 4 characters applies to every key value stored. When the key constraint
            ' is added, this column also stops accepting DBNull.
            dcChiavePadre = New DataColumn("ChiavePadre", GetType(String), Nothing, System.Data.MappingType.Element)
            ' With a limit of 4, the key value "ABCD" is accepted. "ABCDE" is rejected by this
            ' length check before the key constraint is ever consulted.
            dcChiavePadre.MaxLength = 4
            ' The "PK" entry is only a tag in ExtendedProperties. ADO.NET does not enforce
            ' anything because of it; uniqueness comes solely from the UniqueConstraint at the end
            ' of InitClass. ExtendedProperties.Add throws if the key is already present on this
            ' column instance.
            dcChiavePadre.ExtendedProperties.Add("PK", True)
            ' The column enters Columns before any key exists. UniqueConstraint accepts only
            ' columns that already belong to this table. For that reason, the constraint at the
            ' end of InitClass can be built only after ChiavePadre, ChiaveCustom and Sys_NumArc
            ' have all been added.
            Columns.Add(dcChiavePadre)

            ' ChiaveCustom is the second key column and carries the same "PK" tag as ChiavePadre.
            ' Its width of 3 limits every key value in this position.
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(String), Nothing, System.Data.MappingType.Element)
            ' With a limit of 3, "ABC" fits and "ABCD" does not. A 4-character ChiavePadre value
            ' therefore cannot be copied into ChiaveCustom.
            dcChiaveCustom.MaxLength = 3
            ' The tag's value is the Boolean True. Reading the "PK" entry on a column that has no
            ' such entry, such as Sys_NumArc, gives Nothing rather than a stored False. In Visual
            ' Basic, CBool(Nothing) is False, so a CBool test treats an untagged column as not
            ' tagged.
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            ' ChiaveCustom takes the ordinal right after ChiavePadre. The order of key values for
            ' Rows.Find comes from the array passed to the constraint, not from these ordinals.
            ' Moving this Add call would shift positions but not the order of key values.
            Columns.Add(dcChiaveCustom)
            ' From here on the one-character columns accept DBNull. A row that never sets them
            ' holds DBNull, not an empty string. Reading them with a plain CStr or DirectCast on
            ' DBNull throws, so check IsDBNull or use the row's null test first.
            dcPronSta = New DataColumn("PronSta", GetType(String), Nothing, System.Data.MappingType.Element)
            dcPronSta.MaxLength = 1
            Columns.Add(dcPronSta)
            ' Forzatura is the first Int16 column. MaxLength is not set, because it applies only
            ' to string columns. Values must fit -32768 to 32767. Assigning 40000 fails with
            ' ArgumentException ("Couldn't store ... Expected type is Int16") instead of wrapping.
            dcForzatura = New DataColumn("Forzatura", GetType(Int16), Nothing, System.Data.MappingType.Element)
            ' A stored Int16 comes back boxed as a Short. DirectCast(row("Forzatura"), Short)
            ' succeeds. DirectCast(row("Forzatura"), Integer) throws InvalidCastException because
            ' the box holds a Short; CInt converts instead.
            Columns.Add(dcForzatura)
            dcPronScar = New DataColumn("PronScar", GetType(String), Nothing, System.Data.MappingType.Element)
            dcPronScar.MaxLength = 1
            ' PronScar and GiaScar are independent one-character columns. Neither is updated when
            ' the other changes.
            Columns.Add(dcPronScar)
            dcGiaScar = New DataColumn("GiaScar", GetType(String), Nothing, System.Data.MappingType.Element)
            dcGiaScar.MaxLength = 1
            Columns.Add(dcGiaScar)
            ' DatVarOmn and OraVarOmn use the 8/6 widths shared by most date/time pairs in this
            ' table. This differs from DatVar/OraVar above.
            dcDatVarOmn = New DataColumn("DatVarOmn", GetType(String), Nothing, System.Data.MappingType.Element)
            ' Copying in the other direction, from DatVar (6) into DatVarOmn (8), always fits,
            ' because every value DatVar can hold is at most six characters long. Only copies from
            ' the wider columns into DatVar or OraVar can fail.
            dcDatVarOmn.MaxLength = 8
            Columns.Add(dcDatVarOmn)
            dcOraVarOmn = New DataColumn("OraVarOmn", GetType(String), Nothing, System.Data.MappingType.Element)
            dcOraVarOmn.MaxLength = 6
            Columns.Add(dcOraVarOmn)
            dcCompIva = New DataColumn("CompIva", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCompIva.MaxLength = 1
            ' CompIva and CompVO are added here, well before the Comp* block that starts at
            ' CompVers, so an ordinal range over that block does not include them.
            Columns.Add(dcCompIva)
            dcCompVO = New DataColumn("CompVO", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCompVO.MaxLength = 1
            Columns.Add(dcCompVO)
            ' CalcISA is Int16, but ISA right after it is a one-character string. The two columns
            ' do not share a type, and nothing in this table keeps their values in agreement.
            dcCalcISA = New DataColumn("CalcISA", GetType(Int16), Nothing, System.Data.MappingType.Element)
            ' CalcISA, like every Int16 column in this table, has no DefaultValue. A new row
            ' therefore starts with DBNull here, not 0, and arithmetic on the value needs a null
            ' check first.
            Columns.Add(dcCalcISA)
            dcISA = New DataColumn("ISA", GetType(String), Nothing, System.Data.MappingType.Element)
            dcISA.MaxLength = 1
            Columns.Add(dcISA)
            dcDaCalcolare = New DataColumn("DaCalcolare", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDaCalcolare.MaxLength = 1
            Columns.Add(dcDaCalcolare)
            ' SituazPart allows two characters, unlike the one-character flags around it. A
            ' two-character value fits here but would be rejected by any of the neighbouring flag
            ' columns.
            dcSituazPart = New DataColumn("SituazPart", GetType(String), Nothing, System.Data.MappingType.Element)
            ' A two-character code such as "12" is stored, while "123" is rejected.
            dcSituazPart.MaxLength = 2
            Columns.Add(dcSituazPart)
            ' The Var_Data, Var_Ora and Var_SiglaOp triple repeats below with the suffixes Pre,
            ' Studi and Red, and as DatCtrl/OraCtrl/SiglaOpCtrl and Data_Sta/Ora_Sta/SiglaOp_Sta.
            ' All of them use widths 8, 6 and 10. Because the widths match, a value valid in one
            ' triple always fits the matching column of another. Changing one triple's widths
            ' alone breaks that.
            dcVar_Data = New DataColumn("Var_Data", GetType(String), Nothing, System.Data.MappingType.Element)
            dcVar_Data.MaxLength = 8
            ' Within each triple the date is added first, then the time, then the operator. The
            ' three columns of a triple therefore always have consecutive ordinals in that order.
            Columns.Add(dcVar_Data)
            dcVar_Ora = New DataColumn("Var_Ora", GetType(String), Nothing, System.Data.MappingType.Element)
            dcVar_Ora.MaxLength = 6
            Columns.Add(dcVar_Ora)
            ' The operator code is limited to 10 characters. An 11-character code is rejected with
            ' ArgumentException instead of being cut.
            dcVar_SiglaOp = New DataColumn("Var_SiglaOp", GetType(String), Nothing, System.Data.MappingType.Element)
            dcVar_SiglaOp.MaxLength = 10
            Columns.Add(dcVar_SiglaOp)
            dcVar_DataPre = New DataColumn("Var_DataPre", GetType(String), Nothing, System.Data.MappingType.Element)
            ' The Pre triple is spelled Var_DataPre, Var_OraPre and Var_SiglaOpPre, with no
            ' underscore before the suffix. The Studi and Red triples do put an underscore there,
            ' as in Var_Data_Studi and Var_Data_Red. A name built as "Var_Data_" & "Pre" finds no
            ' column.
            dcVar_DataPre.MaxLength = 8
            Columns.Add(dcVar_DataPre)
            dcVar_OraPre = New DataColumn("Var_OraPre", GetType(String), Nothing, System.Data.MappingType.Element)
            dcVar_OraPre.MaxLength = 6
            Columns.Add(dcVar_OraPre)
            dcVar_SiglaOpPre = New DataColumn("Var_SiglaOpPre", GetType(String), Nothing, System.Data.MappingType.Element)
            dcVar_SiglaOpPre.MaxLength = 10
            Columns.Add(dcVar_SiglaOpPre)
            dcVar_Data_Studi = New DataColumn("Var_Data_Studi", GetType(String), Nothing, System.Data.MappingType.Element)
            ' Var_Data_Studi is exactly three ordinals after Var_DataPre, because each triple adds
            ' three columns in a row, and Var_Data_Red is three further on. Inserting any Add call
            ' between them breaks that spacing.
            dcVar_Data_Studi.MaxLength = 8
            Columns.Add(dcVar_Data_Studi)
            dcVar_Ora_Studi = New DataColumn("Var_Ora_Studi", GetType(String), Nothing, System.Data.MappingType.Element)
            dcVar_Ora_Studi.MaxLength = 6
            Columns.Add(dcVar_Ora_Studi)
            dcVar_SiglaOp_Studi = New DataColumn("Var_SiglaOp_Studi", GetType(String), Nothing, System.Data.MappingType.Element)
            dcVar_SiglaOp_Studi.MaxLength = 10
            Columns.Add(dcVar_SiglaOp_Studi)
            dcVar_Data_Red = New DataColumn("Var_Data_Red", GetType(String), Nothing, System.Data.MappingType.Element)
            dcVar_Data_Red.MaxLength = 8
            Columns.Add(dcVar_Data_Red)
            dcVar_Ora_Red = New DataColumn("Var_Ora_Red", GetType(String), Nothing, System.Data.MappingType.Element)
            dcVar_Ora_Red.MaxLength = 6
            Columns.Add(dcVar_Ora_Red)
            dcVar_SiglaOp_Red = New DataColumn("Var_SiglaOp_Red", GetType(String), Nothing, System.Data.MappingType.Element)
            dcVar_SiglaOp_Red.MaxLength = 10
            Columns.Add(dcVar_SiglaOp_Red)
            ' The Ctrl triple keeps the 8/6/10 widths of the Var_* triples even though its names
            ' follow a different pattern.
            dcDatCtrl = New DataColumn("DatCtrl", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDatCtrl.MaxLength = 8
            Columns.Add(dcDatCtrl)
            dcOraCtrl = New DataColumn("OraCtrl", GetType(String), Nothing, System.Data.MappingType.Element)
            dcOraCtrl.MaxLength = 6
            Columns.Add(dcOraCtrl)
            dcSiglaOpCtrl = New DataColumn("SiglaOpCtrl", GetType(String), Nothing, System.Data.MappingType.Element)
            dcSiglaOpCtrl.MaxLength = 10
            Columns.Add(dcSiglaOpCtrl)
            dcData_Sta = New DataColumn("Data_Sta", GetType(String), Nothing, System.Data.MappingType.Element)
            ' Data_Sta, Ora_Sta and SiglaOp_Sta have no Var_ prefix and use an underscore before
            ' Sta. This is a third naming form next to the Var_*Pre and Var_*_Studi ones, so only
            ' the exact names reach these columns.
            dcData_Sta.MaxLength = 8
            Columns.Add(dcData_Sta)
            dcOra_Sta = New DataColumn("Ora_Sta", GetType(String), Nothing, System.Data.MappingType.Element)
            dcOra_Sta.MaxLength = 6
            Columns.Add(dcOra_Sta)
            dcSiglaOp_Sta = New DataColumn("SiglaOp_Sta", GetType(String), Nothing, System.Data.MappingType.Element)
            dcSiglaOp_Sta.MaxLength = 10
            Columns.Add(dcSiglaOp_Sta)
            ' DatVarForn and OraVarForn are a date/time pair with no operator column of their own.
            ' SiglaOp_Sca, which follows, has the usual operator width of 10.
            dcDatVarForn = New DataColumn("DatVarForn", GetType(String), Nothing, System.Data.MappingType.Element)
            ' DatVarForn and OraVarForn have the same 8/6 widths as DatVarFornTmp and
            ' OraVarFornTmp further down. No code in this table copies values between the two
            ' pairs.
            dcDatVarForn.MaxLength = 8
            Columns.Add(dcDatVarForn)
            dcOraVarForn = New DataColumn("OraVarForn", GetType(String), Nothing, System.Data.MappingType.Element)
            dcOraVarForn.MaxLength = 6
            Columns.Add(dcOraVarForn)
            dcSiglaOp_Sca = New DataColumn("SiglaOp_Sca", GetType(String), Nothing, System.Data.MappingType.Element)
            ' The 10-character limit matches every Var_SiglaOp* column, so an operator code that
            ' fits any of them also fits SiglaOp_Sca.
            dcSiglaOp_Sca.MaxLength = 10
            Columns.Add(dcSiglaOp_Sca)
            ' The Contab, Imp and SC pairs below carry only the 8/6 date and time, with no
            ' operator code column.
            dcVar_DataContab = New DataColumn("Var_DataContab", GetType(String), Nothing, System.Data.MappingType.Element)
            ' Var_DataContab and Var_OraContab put the suffix straight after Data and Ora, like
            ' the Pre triple. This differs from the _Studi and _Red forms, which have an
            ' underscore before the suffix.
            dcVar_DataContab.MaxLength = 8
            Columns.Add(dcVar_DataContab)
            dcVar_OraContab = New DataColumn("Var_OraContab", GetType(String), Nothing, System.Data.MappingType.Element)
            dcVar_OraContab.MaxLength = 6
            Columns.Add(dcVar_OraContab)
            dcVar_DataImp = New DataColumn("Var_DataImp", GetType(String), Nothing, System.Data.MappingType.Element)
            dcVar_DataImp.MaxLength = 8
            Columns.Add(dcVar_DataImp)
            dcVar_OraImp = New DataColumn("Var_OraImp", GetType(String), Nothing, System.Data.MappingType.Element)
            dcVar_OraImp.MaxLength = 6
            Columns.Add(dcVar_OraImp)
            dcVar_DataSC = New DataColumn("Var_DataSC", GetType(String), Nothing, System.Data.MappingType.Element)
            dcVar_DataSC.MaxLength = 8
            Columns.Add(dcVar_DataSC)
            dcVar_OraSC = New DataColumn("Var_OraSC", GetType(String), Nothing, System.Data.MappingType.Element)
            dcVar_OraSC.MaxLength = 6
            Columns.Add(dcVar_OraSC)
            ' The Rich* block holds one one-character string per letter or section suffix. The
            ' Comp* block that follows uses many of the same suffixes. Their ordinals are
            ' contiguous only as long as no other column is inserted between these Add calls.
            dcRichVers = New DataColumn("RichVers", GetType(String), Nothing, System.Data.MappingType.Element)
            ' RichVers opens the Rich* block. Each Rich column is a separate one-character value,
            ' and nothing in this table ties a Rich column to the Comp column with the same
            ' suffix.
            dcRichVers.MaxLength = 1
            Columns.Add(dcRichVers)
            dcRichEre = New DataColumn("RichEre", GetType(String), Nothing, System.Data.MappingType.Element)
            dcRichEre.MaxLength = 1
            Columns.Add(dcRichEre)
            dcRichFam = New DataColumn("RichFam", GetType(String), Nothing, System.Data.MappingType.Element)
            dcRichFam.MaxLength = 1
            Columns.Add(dcRichFam)
            dcRichQuo = New DataColumn("RichQuo", GetType(String), Nothing, System.Data.MappingType.Element)
            dcRichQuo.MaxLength = 1
            Columns.Add(dcRichQuo)
            dcRichAC = New DataColumn("RichAC", GetType(String), Nothing, System.Data.MappingType.Element)
            dcRichAC.MaxLength = 1
            Columns.Add(dcRichAC)
            ' The single-letter Rich columns skip some letters: there is no RichI, RichJ, RichK,
            ' RichO or RichV. Code that loops over letters to build names would look up columns
            ' that do not exist. Columns("RichI") returns Nothing, and row("RichI") throws
            ' ArgumentException.
            dcRichA = New DataColumn("RichA", GetType(String), Nothing, System.Data.MappingType.Element)
            dcRichA.MaxLength = 1
            Columns.Add(dcRichA)
            dcRichB = New DataColumn("RichB", GetType(String), Nothing, System.Data.MappingType.Element)
            dcRichB.MaxLength = 1
            Columns.Add(dcRichB)
            dcRichC = New DataColumn("RichC", GetType(String), Nothing, System.Data.MappingType.Element)
            dcRichC.MaxLength = 1
            Columns.Add(dcRichC)
            dcRichD = New DataColumn("RichD", GetType(String), Nothing, System.Data.MappingType.Element)
            dcRichD.MaxLength = 1
            Columns.Add(dcRichD)
            dcRichE = New DataColumn("RichE", GetType(String), Nothing, System.Data.MappingType.Element)
            dcRichE.MaxLength = 1
            Columns.Add(dcRichE)
            dcRichF = New DataColumn("RichF", GetType(String), Nothing, System.Data.MappingType.Element)
            dcRichF.MaxLength = 1
            Columns.Add(dcRichF)
            dcRichG = New DataColumn("RichG", GetType(String), Nothing, System.Data.MappingType.Element)
            dcRichG.MaxLength = 1
            Columns.Add(dcRichG)
            dcRichH = New DataColumn("RichH", GetType(String), Nothing, System.Data.MappingType.Element)
            dcRichH.MaxLength = 1
            Columns.Add(dcRichH)
            dcRichL = New DataColumn("RichL", GetType(String), Nothing, System.Data.MappingType.Element)
            dcRichL.MaxLength = 1
            Columns.Add(dcRichL)
            dcRichM = New DataColumn("RichM", GetType(String), Nothing, System.Data.MappingType.Element)
            dcRichM.MaxLength = 1
            Columns.Add(dcRichM)
            dcRichN = New DataColumn("RichN", GetType(String), Nothing, System.Data.MappingType.Element)
            dcRichN.MaxLength = 1
            Columns.Add(dcRichN)
            dcRichP = New DataColumn("RichP", GetType(String), Nothing, System.Data.MappingType.Element)
            dcRichP.MaxLength = 1
            Columns.Add(dcRichP)
            dcRichQ = New DataColumn("RichQ", GetType(String), Nothing, System.Data.MappingType.Element)
            dcRichQ.MaxLength = 1
            Columns.Add(dcRichQ)
            ' RichDI is placed between RichQ and RichR, not in letter order. The ordinal order is
            ' the Add order, not alphabetical.
            dcRichDI = New DataColumn("RichDI", GetType(String), Nothing, System.Data.MappingType.Element)
            dcRichDI.MaxLength = 1
            Columns.Add(dcRichDI)
            dcRichR = New DataColumn("RichR", GetType(String), Nothing, System.Data.MappingType.Element)
            dcRichR.MaxLength = 1
            Columns.Add(dcRichR)
            dcRichS = New DataColumn("RichS", GetType(String), Nothing, System.Data.MappingType.Element)
            dcRichS.MaxLength = 1
            Columns.Add(dcRichS)
            dcRichT = New DataColumn("RichT", GetType(String), Nothing, System.Data.MappingType.Element)
            dcRichT.MaxLength = 1
            Columns.Add(dcRichT)
            dcRichU = New DataColumn("RichU", GetType(String), Nothing, System.Data.MappingType.Element)
            dcRichU.MaxLength = 1
            Columns.Add(dcRichU)
            dcRichW = New DataColumn("RichW", GetType(String), Nothing, System.Data.MappingType.Element)
            dcRichW.MaxLength = 1
            Columns.Add(dcRichW)
            dcRichX = New DataColumn("RichX", GetType(String), Nothing, System.Data.MappingType.Element)
            dcRichX.MaxLength = 1
            Columns.Add(dcRichX)
            ' RichIvs is spelled with lower-case "vs", while StatoMessaggiIVS further down uses
            ' capitals. Name lookup ignores that difference, but written XML keeps the spelling
            ' given here.
            dcRichIvs = New DataColumn("RichIvs", GetType(String), Nothing, System.Data.MappingType.Element)
            dcRichIvs.MaxLength = 1
            Columns.Add(dcRichIvs)
            dcRichConPro = New DataColumn("RichConPro", GetType(String), Nothing, System.Data.MappingType.Element)
            dcRichConPro.MaxLength = 1
            Columns.Add(dcRichConPro)
            dcRichFC = New DataColumn("RichFC", GetType(String), Nothing, System.Data.MappingType.Element)
            dcRichFC.MaxLength = 1
            Columns.Add(dcRichFC)
            dcRichCE = New DataColumn("RichCE", GetType(String), Nothing, System.Data.MappingType.Element)
            dcRichCE.MaxLength = 1
            Columns.Add(dcRichCE)
            dcRichTR = New DataColumn("RichTR", GetType(String), Nothing, System.Data.MappingType.Element)
            dcRichTR.MaxLength = 1
            Columns.Add(dcRichTR)
            dcRichComp = New DataColumn("RichComp", GetType(String), Nothing, System.Data.MappingType.Element)
            dcRichComp.MaxLength = 1
            Columns.Add(dcRichComp)
            dcRichLM = New DataColumn("RichLM", GetType(String), Nothing, System.Data.MappingType.Element)
            dcRichLM.MaxLength = 1
            Columns.Add(dcRichLM)
            dcRichAcconti = New DataColumn("RichAcconti", GetType(String), Nothing, System.Data.MappingType.Element)
            dcRichAcconti.MaxLength = 1
            Columns.Add(dcRichAcconti)
            dcRichVO = New DataColumn("RichVO", GetType(String), Nothing, System.Data.MappingType.Element)
            dcRichVO.MaxLength = 1
            Columns.Add(dcRichVO)
            dcRichxMille = New DataColumn("RichxMille", GetType(String), Nothing, System.Data.MappingType.Element)
            dcRichxMille.MaxLength = 1
            Columns.Add(dcRichxMille)
            dcRichLC = New DataColumn("RichLC", GetType(String), Nothing, System.Data.MappingType.Element)
            dcRichLC.MaxLength = 1
            Columns.Add(dcRichLC)
            dcRichNR = New DataColumn("RichNR", GetType(String), Nothing, System.Data.MappingType.Element)
            dcRichNR.MaxLength = 1
            Columns.Add(dcRichNR)
            dcRichDel = New DataColumn("RichDel", GetType(String), Nothing, System.Data.MappingType.Element)
            dcRichDel.MaxLength = 1
            Columns.Add(dcRichDel)
            ' RichDirCam is the last column of the contiguous Rich* run. The next Add starts the
            ' Comp* block, so the two blocks are adjacent with no separating column.
            dcRichDirCam = New DataColumn("RichDirCam", GetType(String), Nothing, System.Data.MappingType.Element)
            dcRichDirCam.MaxLength = 1
            Columns.Add(dcRichDirCam)
            ' The Comp* block repeats the pattern of the Rich* block, with some extra suffixes
            ' (FamLM, FamF, FamG, FamD, V, CR, Autocerti). The suffix sets of the two blocks are
            ' not identical, so pairing them by position would mismatch columns.
            dcCompVers = New DataColumn("CompVers", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCompVers.MaxLength = 1
            Columns.Add(dcCompVers)
            dcCompFamLM = New DataColumn("CompFamLM", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCompFamLM.MaxLength = 1
            Columns.Add(dcCompFamLM)
            dcCompFamF = New DataColumn("CompFamF", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCompFamF.MaxLength = 1
            Columns.Add(dcCompFamF)
            dcCompFamG = New DataColumn("CompFamG", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCompFamG.MaxLength = 1
            Columns.Add(dcCompFamG)
            dcCompFamD = New DataColumn("CompFamD", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCompFamD.MaxLength = 1
            Columns.Add(dcCompFamD)
            ' CompV has no RichV counterpart in the Rich* block. A lookup of "Rich" & "V" for this
            ' suffix finds nothing.
            dcCompV = New DataColumn("CompV", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCompV.MaxLength = 1
            Columns.Add(dcCompV)
            dcCompEre = New DataColumn("CompEre", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCompEre.MaxLength = 1
            Columns.Add(dcCompEre)
            dcCompFam = New DataColumn("CompFam", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCompFam.MaxLength = 1
            Columns.Add(dcCompFam)
            dcCompQuo = New DataColumn("CompQuo", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCompQuo.MaxLength = 1
            Columns.Add(dcCompQuo)
            dcCompAC = New DataColumn("CompAC", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCompAC.MaxLength = 1
            Columns.Add(dcCompAC)
            dcCompA = New DataColumn("CompA", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCompA.MaxLength = 1
            Columns.Add(dcCompA)
            dcCompB = New DataColumn("CompB", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCompB.MaxLength = 1
            Columns.Add(dcCompB)
            dcCompC = New DataColumn("CompC", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCompC.MaxLength = 1
            Columns.Add(dcCompC)
            dcCompD = New DataColumn("CompD", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCompD.MaxLength = 1
            Columns.Add(dcCompD)
            dcCompE = New DataColumn("CompE", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCompE.MaxLength = 1
            Columns.Add(dcCompE)
            dcCompF = New DataColumn("CompF", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCompF.MaxLength = 1
            Columns.Add(dcCompF)
            dcCompG = New DataColumn("CompG", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCompG.MaxLength = 1
            Columns.Add(dcCompG)
            dcCompH = New DataColumn("CompH", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCompH.MaxLength = 1
            Columns.Add(dcCompH)
            dcCompL = New DataColumn("CompL", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCompL.MaxLength = 1
            Columns.Add(dcCompL)
            dcCompM = New DataColumn("CompM", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCompM.MaxLength = 1
            Columns.Add(dcCompM)
            dcCompN = New DataColumn("CompN", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCompN.MaxLength = 1
            Columns.Add(dcCompN)
            dcCompP = New DataColumn("CompP", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCompP.MaxLength = 1
            Columns.Add(dcCompP)
            dcCompQ = New DataColumn("CompQ", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCompQ.MaxLength = 1
            Columns.Add(dcCompQ)
            dcCompR = New DataColumn("CompR", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCompR.MaxLength = 1
            Columns.Add(dcCompR)
            dcCompS = New DataColumn("CompS", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCompS.MaxLength = 1
            Columns.Add(dcCompS)
            dcCompT = New DataColumn("CompT", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCompT.MaxLength = 1
            Columns.Add(dcCompT)
            dcCompU = New DataColumn("CompU", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCompU.MaxLength = 1
            Columns.Add(dcCompU)
            dcCompW = New DataColumn("CompW", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCompW.MaxLength = 1
            Columns.Add(dcCompW)
            dcCompX = New DataColumn("CompX", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCompX.MaxLength = 1
            Columns.Add(dcCompX)
            dcCompIvs = New DataColumn("CompIvs", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCompIvs.MaxLength = 1
            Columns.Add(dcCompIvs)
            dcCompConPro = New DataColumn("CompConPro", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCompConPro.MaxLength = 1
            Columns.Add(dcCompConPro)
            dcCompFC = New DataColumn("CompFC", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCompFC.MaxLength = 1
            Columns.Add(dcCompFC)
            ' CompCR has no RichCR counterpart either. In the Comp* run, CR sits between FC and
            ' DI, while in the Rich* run DI falls between Q and R, so the two runs differ in both
            ' content and order.
            dcCompCR = New DataColumn("CompCR", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCompCR.MaxLength = 1
            Columns.Add(dcCompCR)
            dcCompDI = New DataColumn("CompDI", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCompDI.MaxLength = 1
            Columns.Add(dcCompDI)
            dcCompCE = New DataColumn("CompCE", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCompCE.MaxLength = 1
            Columns.Add(dcCompCE)
            dcCompTR = New DataColumn("CompTR", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCompTR.MaxLength = 1
            Columns.Add(dcCompTR)
            dcCompComp = New DataColumn("CompComp", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCompComp.MaxLength = 1
            Columns.Add(dcCompComp)
            dcCompLM = New DataColumn("CompLM", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCompLM.MaxLength = 1
            Columns.Add(dcCompLM)
            dcCompAcconti = New DataColumn("CompAcconti", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCompAcconti.MaxLength = 1
            Columns.Add(dcCompAcconti)
            dcCompAutocerti = New DataColumn("CompAutocerti", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCompAutocerti.MaxLength = 1
            ' CompAutocerti sits between CompAcconti and Comp_VO. The Rich* run has no Autocerti
            ' column at all.
            Columns.Add(dcCompAutocerti)
            ' Comp_VO has an underscore, unlike CompVO added earlier. These are two separate
            ' columns with distinct names. A lookup by one name never reaches the other.
            dcComp_VO = New DataColumn("Comp_VO", GetType(String), Nothing, System.Data.MappingType.Element)
            dcComp_VO.MaxLength = 1
            Columns.Add(dcComp_VO)
            dcCompxMille = New DataColumn("CompxMille", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCompxMille.MaxLength = 1
            Columns.Add(dcCompxMille)
            dcCompLC = New DataColumn("CompLC", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCompLC.MaxLength = 1
            Columns.Add(dcCompLC)
            dcCompNR = New DataColumn("CompNR", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCompNR.MaxLength = 1
            Columns.Add(dcCompNR)
            ' CompDel and CompDirCam close the contiguous Comp* run. CompEC, CompCU and
            ' CompIntCorr are added much later and lie outside it.
            dcCompDel = New DataColumn("CompDel", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCompDel.MaxLength = 1
            Columns.Add(dcCompDel)
            dcCompDirCam = New DataColumn("CompDirCam", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCompDirCam.MaxLength = 1
            Columns.Add(dcCompDirCam)
            ' The *_F block repeats many Comp suffixes with an "_F" ending, in its own order (CR_F
            ' after C_F, LC_F after L_F). Index these columns by name, not by their offset from
            ' the Comp* block.
            dcCompA_F = New DataColumn("CompA_F", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCompA_F.MaxLength = 1
            Columns.Add(dcCompA_F)
            dcCompB_F = New DataColumn("CompB_F", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCompB_F.MaxLength = 1
            Columns.Add(dcCompB_F)
            dcCompC_F = New DataColumn("CompC_F", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCompC_F.MaxLength = 1
            Columns.Add(dcCompC_F)
            dcCompCR_F = New DataColumn("CompCR_F", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCompCR_F.MaxLength = 1
            Columns.Add(dcCompCR_F)
            dcCompD_F = New DataColumn("CompD_F", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCompD_F.MaxLength = 1
            Columns.Add(dcCompD_F)
            dcCompE_F = New DataColumn("CompE_F", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCompE_F.MaxLength = 1
            Columns.Add(dcCompE_F)
            dcCompF_F = New DataColumn("CompF_F", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCompF_F.MaxLength = 1
            Columns.Add(dcCompF_F)
            dcCompFC_F = New DataColumn("CompFC_F", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCompFC_F.MaxLength = 1
            Columns.Add(dcCompFC_F)
            ' CompCP_F has no matching CompCP column in the Comp* block, where the nearest name is
            ' CompConPro. A name built by removing "_F" from it finds no column.
            dcCompCP_F = New DataColumn("CompCP_F", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCompCP_F.MaxLength = 1
            Columns.Add(dcCompCP_F)
            ' CompFam_F matches CompFam by name. CompFamLM, CompFamF, CompFamG and CompFamD have
            ' no _F forms.
            dcCompFam_F = New DataColumn("CompFam_F", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCompFam_F.MaxLength = 1
            Columns.Add(dcCompFam_F)
            dcCompG_F = New DataColumn("CompG_F", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCompG_F.MaxLength = 1
            Columns.Add(dcCompG_F)
            dcCompH_F = New DataColumn("CompH_F", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCompH_F.MaxLength = 1
            Columns.Add(dcCompH_F)
            dcCompL_F = New DataColumn("CompL_F", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCompL_F.MaxLength = 1
            Columns.Add(dcCompL_F)
            dcCompLC_F = New DataColumn("CompLC_F", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCompLC_F.MaxLength = 1
            Columns.Add(dcCompLC_F)
            dcCompM_F = New DataColumn("CompM_F", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCompM_F.MaxLength = 1
            Columns.Add(dcCompM_F)
            dcCompN_F = New DataColumn("CompN_F", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCompN_F.MaxLength = 1
            Columns.Add(dcCompN_F)
            dcCompNR_F = New DataColumn("CompNR_F", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCompNR_F.MaxLength = 1
            Columns.Add(dcCompNR_F)
            dcCompP_F = New DataColumn("CompP_F", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCompP_F.MaxLength = 1
            Columns.Add(dcCompP_F)
            dcCompQ_F = New DataColumn("CompQ_F", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCompQ_F.MaxLength = 1
            Columns.Add(dcCompQ_F)
            dcCompR_F = New DataColumn("CompR_F", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCompR_F.MaxLength = 1
            Columns.Add(dcCompR_F)
            dcCompS_F = New DataColumn("CompS_F", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCompS_F.MaxLength = 1
            Columns.Add(dcCompS_F)
            dcCompT_F = New DataColumn("CompT_F", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCompT_F.MaxLength = 1
            Columns.Add(dcCompT_F)
            dcCompU_F = New DataColumn("CompU_F", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCompU_F.MaxLength = 1
            Columns.Add(dcCompU_F)
            ' CompV_F matches CompV, one of the Comp suffixes that the Rich* block lacks.
            dcCompV_F = New DataColumn("CompV_F", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCompV_F.MaxLength = 1
            Columns.Add(dcCompV_F)
            dcCompW_F = New DataColumn("CompW_F", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCompW_F.MaxLength = 1
            Columns.Add(dcCompW_F)
            dcCompX_F = New DataColumn("CompX_F", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCompX_F.MaxLength = 1
            Columns.Add(dcCompX_F)
            ' CompCE_F, CompTR_F, CompLM_F and CompDI_F come after CompX_F, outside the letter
            ' order used by the rest of the _F block.
            dcCompCE_F = New DataColumn("CompCE_F", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCompCE_F.MaxLength = 1
            Columns.Add(dcCompCE_F)
            dcCompTR_F = New DataColumn("CompTR_F", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCompTR_F.MaxLength = 1
            Columns.Add(dcCompTR_F)
            dcCompLM_F = New DataColumn("CompLM_F", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCompLM_F.MaxLength = 1
            Columns.Add(dcCompLM_F)
            dcCompDI_F = New DataColumn("CompDI_F", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCompDI_F.MaxLength = 1
            Columns.Add(dcCompDI_F)
            ' NumIntSTS is Int16 and accepts DBNull, so an unset count reads as DBNull, not zero.
            dcNumIntSTS = New DataColumn("NumIntSTS", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumIntSTS)
            dcTipoStampa = New DataColumn("TipoStampa", GetType(String), Nothing, System.Data.MappingType.Element)
            dcTipoStampa.MaxLength = 1
            Columns.Add(dcTipoStampa)
            ' DisplaySt allows 18 characters, far wider than the flags around it.
            dcDisplaySt = New DataColumn("DisplaySt", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDisplaySt.MaxLength = 18
            Columns.Add(dcDisplaySt)
            dcM740Impegno = New DataColumn("M740Impegno", GetType(String), Nothing, System.Data.MappingType.Element)
            ' M740Impegno and M740Impegno5_8, further down, are separate one-character columns.
            ' Writing one leaves the other unchanged.
            dcM740Impegno.MaxLength = 1
            Columns.Add(dcM740Impegno)
            ' From NumBase onward most Num* columns are Int16 counts that accept DBNull. An unset
            ' count is DBNull, not 0, so sum or compare these only after a null check. Any count
            ' above 32767 cannot be stored in these columns.
            dcNumBase = New DataColumn("NumBase", GetType(Int16), Nothing, System.Data.MappingType.Element)
            ' In Visual Basic, adding two Short values gives a Short. With the usual overflow
            ' checking, NumBase + NumTer read as Short therefore throws OverflowException once the
            ' total passes 32767, for example 20000 + 20000. Widen to Integer before summing.
            Columns.Add(dcNumBase)
            dcNumTer = New DataColumn("NumTer", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumTer)
            dcNumFab = New DataColumn("NumFab", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumFab)
            dcNumC = New DataColumn("NumC", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumC)
            ' NumeroRighiC4 breaks the short NumX naming of its neighbours but has the same Int16
            ' type and the same null rules.
            dcNumeroRighiC4 = New DataColumn("NumeroRighiC4", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumeroRighiC4)
            dcNumFam = New DataColumn("NumFam", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumFam)
            dcNumP = New DataColumn("NumP", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumP)
            dcNumV = New DataColumn("NumV", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumV)
            dcNumCR = New DataColumn("NumCR", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumCR)
            dcNumDI = New DataColumn("NumDI", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumDI)
            dcNumCR_IV_Ab = New DataColumn("NumCR_IV_Ab", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumCR_IV_Ab)
            dcNumCR_IV_Altri = New DataColumn("NumCR_IV_Altri", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumCR_IV_Altri)
            dcNumCR_V = New DataColumn("NumCR_V", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumCR_V)
            dcNumCR_XII = New DataColumn("NumCR_XII", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumCR_XII)
            dcNumD = New DataColumn("NumD", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumD)
            dcNumE = New DataColumn("NumE", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumE)
            dcNumF = New DataColumn("NumF", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumF)
            dcNumG = New DataColumn("NumG", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumG)
            dcNumH = New DataColumn("NumH", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumH)
            ' NumH, NumHSezI and NumHSezII are three separate counts. No expression makes NumH the
            ' sum of the two section counts, so they can disagree.
            dcNumHSezI = New DataColumn("NumHSezI", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumHSezI)
            dcNumHSezII = New DataColumn("NumHSezII", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumHSezII)
            dcNumL = New DataColumn("NumL", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumL)
            ' The NumL suffixes are 1, 2, 4, 10, 14, 15, 16, 25, 26 and 27 only. A loop from 1 to
            ' 27 that builds "NumL" & n reaches names such as NumL3 that do not exist, and
            ' row("NumL3") throws ArgumentException.
            dcNumL1 = New DataColumn("NumL1", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumL1)
            dcNumL2 = New DataColumn("NumL2", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumL2)
            dcNumL4 = New DataColumn("NumL4", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumL4)
            dcNumL10 = New DataColumn("NumL10", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumL10)
            dcNumL14 = New DataColumn("NumL14", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumL14)
            dcNumL15 = New DataColumn("NumL15", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumL15)
            dcNumL16 = New DataColumn("NumL16", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumL16)
            dcNumL25 = New DataColumn("NumL25", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumL25)
            dcNumL26 = New DataColumn("NumL26", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumL26)
            dcNumL27 = New DataColumn("NumL27", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumL27)
            dcNumM = New DataColumn("NumM", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumM)
            ' The NumMSez_RM* columns are split. RM33 to RM82 are added here, while RM1 to RM91
            ' and RM_Altri come further down, after NumIVSCollab. The full set is therefore not
            ' one contiguous ordinal range.
            dcNumMSez_RM33 = New DataColumn("NumMSez_RM33", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumMSez_RM33)
            dcNumMSez_RM61 = New DataColumn("NumMSez_RM61", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumMSez_RM61)
            ' NumMSez_IIIB sits inside the RM run but is not an RM column. Code that matches names
            ' by the "NumMSez_RM" prefix skips it.
            dcNumMSez_IIIB = New DataColumn("NumMSez_IIIB", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumMSez_IIIB)
            dcNumMSez_RM81 = New DataColumn("NumMSez_RM81", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumMSez_RM81)
            dcNumMSez_RM82 = New DataColumn("NumMSez_RM82", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumMSez_RM82)
            dcNumQ = New DataColumn("NumQ", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumQ)
            ' NumQ and NumQSezIII are separate counts with no link between them.
            dcNumQSezIII = New DataColumn("NumQSezIII", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumQSezIII)
            dcNumR = New DataColumn("NumR", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumR)
            dcNumS = New DataColumn("NumS", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumS)
            dcNumS_D = New DataColumn("NumS_D", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumS_D)
            dcNumS_E = New DataColumn("NumS_E", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumS_E)
            dcNumS_F = New DataColumn("NumS_F", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumS_F)
            dcNumS_G = New DataColumn("NumS_G", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumS_G)
            dcNumS_H = New DataColumn("NumS_H", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumS_H)
            ' The NumS_* columns with suffixes such as _RS23, _Perd, _Qua, _Agr, _RS and _CFC are
            ' separate Int16 counts. No expression or constraint in this table ties any of them to
            ' NumS or to each other. Keeping totals consistent is up to the code that writes them.
            dcNumS_F_RS23 = New DataColumn("NumS_F_RS23", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumS_F_RS23)
            dcNumS_G_RS22 = New DataColumn("NumS_G_RS22", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumS_G_RS22)
            dcNumS_H_RS23 = New DataColumn("NumS_H_RS23", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumS_H_RS23)
            dcNumS_LM_RS23 = New DataColumn("NumS_LM_RS23", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumS_LM_RS23)
            ' NumS_LM is added after the four *_RS23 and *_RS22 columns, not next to NumS_H. The
            ' NumS_ letter counts therefore do not form one contiguous ordinal range.
            dcNumS_LM = New DataColumn("NumS_LM", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumS_LM)
            ' NumS_LM_ObbInfo and NumS_RighiObbInfo further down are different columns, and only
            ' the exact name reaches each.
            dcNumS_LM_ObbInfo = New DataColumn("NumS_LM_ObbInfo", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumS_LM_ObbInfo)
            ' The _Perd suffix exists for D, E, F, G, H and LM. _Qua exists only for E, F, G and
            ' LM, and _Agr only for D, F, G and LM. A loop that applies every suffix to every
            ' letter looks up names that do not exist, such as NumS_D_Qua or NumS_H_Agr.
            dcNumS_D_Perd = New DataColumn("NumS_D_Perd", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumS_D_Perd)
            dcNumS_E_Perd = New DataColumn("NumS_E_Perd", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumS_E_Perd)
            dcNumS_F_Perd = New DataColumn("NumS_F_Perd", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumS_F_Perd)
            dcNumS_G_Perd = New DataColumn("NumS_G_Perd", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumS_G_Perd)
            dcNumS_H_Perd = New DataColumn("NumS_H_Perd", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumS_H_Perd)
            dcNumS_LM_Perd = New DataColumn("NumS_LM_Perd", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumS_LM_Perd)
            dcNumS_E_Qua = New DataColumn("NumS_E_Qua", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumS_E_Qua)
            dcNumS_F_Qua = New DataColumn("NumS_F_Qua", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumS_F_Qua)
            dcNumS_G_Qua = New DataColumn("NumS_G_Qua", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumS_G_Qua)
            dcNumS_LM_Qua = New DataColumn("NumS_LM_Qua", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumS_LM_Qua)
            ' NumS_F_Tras and NumS_G_Trasp have different suffix spellings. A lookup built by
            ' pasting the same suffix onto both letters finds only one of them.
            dcNumS_F_Tras = New DataColumn("NumS_F_Tras", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumS_F_Tras)
            dcNumS_G_Trasp = New DataColumn("NumS_G_Trasp", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumS_G_Trasp)
            dcNumS_D_Agr = New DataColumn("NumS_D_Agr", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumS_D_Agr)
            dcNumS_F_Agr = New DataColumn("NumS_F_Agr", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumS_F_Agr)
            dcNumS_G_Agr = New DataColumn("NumS_G_Agr", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumS_G_Agr)
            dcNumS_LM_Agr = New DataColumn("NumS_LM_Agr", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumS_LM_Agr)
            ' NumS_ImpAgr is a separate count from the per-letter _Agr columns just before it. Its
            ' value is not derived from them.
            dcNumS_ImpAgr = New DataColumn("NumS_ImpAgr", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumS_ImpAgr)
            ' The NumS_Righi* suffixes S33, S37, S280, S401 and S402 are not a numeric range.
            ' S37c20, S490, S494, S147 and PatentBox are added much later, outside this run.
            dcNumS_RighiS33 = New DataColumn("NumS_RighiS33", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumS_RighiS33)
            dcNumS_RighiS37 = New DataColumn("NumS_RighiS37", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumS_RighiS37)
            dcNumS_RighiS280 = New DataColumn("NumS_RighiS280", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumS_RighiS280)
            dcNumS_RighiS401 = New DataColumn("NumS_RighiS401", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumS_RighiS401)
            dcNumS_RighiS402 = New DataColumn("NumS_RighiS402", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumS_RighiS402)
            dcNumS_RighiRAI = New DataColumn("NumS_RighiRAI", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumS_RighiRAI)
            dcNumS_RighiObbInfo = New DataColumn("NumS_RighiObbInfo", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumS_RighiObbInfo)
            ' NumS_E_RS, NumS_F_RS and NumS_G_RS are distinct from NumS_F_RS23, NumS_G_RS22 and
            ' NumS_H_RS23 above. The digits are part of the name, not an index into a set.
            dcNumS_E_RS = New DataColumn("NumS_E_RS", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumS_E_RS)
            dcNumS_F_RS = New DataColumn("NumS_F_RS", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumS_F_RS)
            dcNumS_G_RS = New DataColumn("NumS_G_RS", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumS_G_RS)
            ' The _CFC columns exist for F, G and LM only, so there is no NumS_D_CFC, NumS_E_CFC
            ' or NumS_H_CFC.
            dcNumS_F_CFC = New DataColumn("NumS_F_CFC", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumS_F_CFC)
            dcNumS_G_CFC = New DataColumn("NumS_G_CFC", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumS_G_CFC)
            dcNumS_LM_CFC = New DataColumn("NumS_LM_CFC", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumS_LM_CFC)
            dcNumT = New DataColumn("NumT", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumT)
            ' NumTSezIII here and NumTSezIX, added near the end of InitClass, are separate counts
            ' with ordinals far apart.
            dcNumTSezIII = New DataColumn("NumTSezIII", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumTSezIII)
            dcNumU = New DataColumn("NumU", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumU)
            ' The NumU section counts (SezI, SezIIIA, SezIIIB and SezIIIC_3 to _5) are independent
            ' of NumU. Nothing here requires them to add up to it.
            dcNumUSezI = New DataColumn("NumUSezI", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumUSezI)
            dcNumUSezIIIA = New DataColumn("NumUSezIIIA", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumUSezIIIA)
            dcNumUSezIIIB = New DataColumn("NumUSezIIIB", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumUSezIIIB)
            dcNumUSezIIIC_3 = New DataColumn("NumUSezIIIC_3", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumUSezIIIC_3)
            dcNumUSezIIIC_4 = New DataColumn("NumUSezIIIC_4", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumUSezIIIC_4)
            dcNumUSezIIIC_5 = New DataColumn("NumUSezIIIC_5", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumUSezIIIC_5)
            dcNumW = New DataColumn("NumW", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumW)
            dcNumAC = New DataColumn("NumAC", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumAC)
            dcNumFC = New DataColumn("NumFC", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumFC)
            dcNumCE = New DataColumn("NumCE", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumCE)
            ' NumCE and its section counts follow the same rule. They are separate Int16 columns,
            ' each DBNull until written, with no total kept among them.
            dcNumCESezI = New DataColumn("NumCESezI", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumCESezI)
            dcNumCESezI_B = New DataColumn("NumCESezI_B", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumCESezI_B)
            dcNumCESezII = New DataColumn("NumCESezII", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumCESezII)
            dcNumCESezII_B = New DataColumn("NumCESezII_B", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumCESezII_B)
            dcNumCESezII_C = New DataColumn("NumCESezII_C", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumCESezII_C)
            dcNumTR = New DataColumn("NumTR", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumTR)
            dcNumLM = New DataColumn("NumLM", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumLM)
            ' NumModNRSezIII and NumModErrCont are added elsewhere in InitClass. They do not share
            ' the ordinal range of the NumMod* counts that start here.
            dcNumModFam = New DataColumn("NumModFam", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumModFam)
            dcNumModP = New DataColumn("NumModP", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumModP)
            dcNumModLC = New DataColumn("NumModLC", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumModLC)
            dcNumModNR = New DataColumn("NumModNR", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumModNR)
            ' NumCP and the NumCP_R* counts added after the NumIns_RP* columns are separate
            ' columns. NumCP is not computed as their total.
            dcNumCP = New DataColumn("NumCP", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumCP)
            ' NumIns_Fam, NumIns_Ter and NumIns_Fab are Int64, unlike the Int16 counts around
            ' them. The stored box holds a Long, so DirectCast(row("NumIns_Fam"), Short) or
            ' DirectCast(..., Integer) throws InvalidCastException. Read it as Long or convert
            ' with CLng/CInt.
            dcNumIns_Fam = New DataColumn("NumIns_Fam", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumIns_Fam)
            dcNumIns_Ter = New DataColumn("NumIns_Ter", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumIns_Ter)
            dcNumIns_Fab = New DataColumn("NumIns_Fab", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumIns_Fab)
            ' NumRighiRACont and NumRighiRBCont return to Int16 between two groups of Int64
            ' NumIns_* columns. Check each column's type here instead of assuming the whole run
            ' shares one.
            dcNumRighiRACont = New DataColumn("NumRighiRACont", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumRighiRACont)
            dcNumRighiRBCont = New DataColumn("NumRighiRBCont", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumRighiRBCont)
            ' NumIns_Part through NumIns_TR11 are all Int64. Copying one of them into an Int16
            ' column fails once the value exceeds 32767. For example, 50000 fits here but not in
            ' NumX below.
            dcNumIns_Part = New DataColumn("NumIns_Part", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumIns_Part)
            dcNumIns_PartII = New DataColumn("NumIns_PartII", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumIns_PartII)
            dcNumIns_RR_Art = New DataColumn("NumIns_RR_Art", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumIns_RR_Art)
            dcNumIns_RR_Prof = New DataColumn("NumIns_RR_Prof", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumIns_RR_Prof)
            dcNumIns_RW = New DataColumn("NumIns_RW", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumIns_RW)
            ' Only TR2, TR5, TR6 and TR11 exist among the NumIns_TR* columns, so NumIns_TR3 or
            ' NumIns_TR7 finds no column.
            dcNumIns_TR2 = New DataColumn("NumIns_TR2", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumIns_TR2)
            dcNumIns_TR5 = New DataColumn("NumIns_TR5", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumIns_TR5)
            dcNumIns_TR6 = New DataColumn("NumIns_TR6", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumIns_TR6)
            dcNumIns_TR11 = New DataColumn("NumIns_TR11", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumIns_TR11)
            ' NumX, NumIVSCollab and the counts that follow are Int16 again.
            dcNumX = New DataColumn("NumX", GetType(Int16), Nothing, System.Data.MappingType.Element)
            ' NumX is a separate count from NumRighiXSezII and NumRighiXSezIV, added further down.
            Columns.Add(dcNumX)
            dcNumIVSCollab = New DataColumn("NumIVSCollab", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumIVSCollab)
            ' NumRighiCSezI and NumRighiCSezII are separated by the second NumMSez_RM* run and by
            ' other columns, so they are not adjacent by ordinal.
            dcNumRighiCSezI = New DataColumn("NumRighiCSezI", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumRighiCSezI)
            ' These NumMSez_RM* columns continue the set started with NumMSez_RM33. Together the
            ' two runs cover RM1, RM2, RM3, RM4, RM5, RM7, RM31, RM32, RM33, RM61, RM81, RM82,
            ' RM91 and RM_Altri, plus IIIB, in two separate ordinal ranges.
            dcNumMSez_RM1 = New DataColumn("NumMSez_RM1", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumMSez_RM1)
            dcNumMSez_RM2 = New DataColumn("NumMSez_RM2", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumMSez_RM2)
            dcNumMSez_RM3 = New DataColumn("NumMSez_RM3", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumMSez_RM3)
            dcNumMSez_RM4 = New DataColumn("NumMSez_RM4", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumMSez_RM4)
            dcNumMSez_RM5 = New DataColumn("NumMSez_RM5", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumMSez_RM5)
            dcNumMSez_RM7 = New DataColumn("NumMSez_RM7", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumMSez_RM7)
            dcNumMSez_RM31 = New DataColumn("NumMSez_RM31", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumMSez_RM31)
            dcNumMSez_RM32 = New DataColumn("NumMSez_RM32", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumMSez_RM32)
            dcNumMSez_RM91 = New DataColumn("NumMSez_RM91", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumMSez_RM91)
            dcNumMSez_RM_Altri = New DataColumn("NumMSez_RM_Altri", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumMSez_RM_Altri)
            ' The three NumRighiLSez* counts are separate from the NumL* counts earlier. Their
            ' names share only the letter L.
            dcNumRighiLSezIIA = New DataColumn("NumRighiLSezIIA", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumRighiLSezIIA)
            dcNumRighiLSezIIB = New DataColumn("NumRighiLSezIIB", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumRighiLSezIIB)
            dcNumRighiLSezIII_IV = New DataColumn("NumRighiLSezIII_IV", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumRighiLSezIII_IV)
            dcNumRighiXSezII = New DataColumn("NumRighiXSezII", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumRighiXSezII)
            dcNumRighiXSezIV = New DataColumn("NumRighiXSezIV", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumRighiXSezIV)
            dcNumRighiCSezII = New DataColumn("NumRighiCSezII", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumRighiCSezII)
            ' NumModNRSezIII is separate from NumModNR, which was added much earlier in the
            ' NumMod* run.
            dcNumModNRSezIII = New DataColumn("NumModNRSezIII", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumModNRSezIII)
            ' NumIns_RP4 and NumIns_RP6 are Int16, while NumIns_Oneri just after them is Int64.
            ' The NumIns_ prefix does not fix the type; each column's type has to be checked on
            ' its own.
            dcNumIns_RP4 = New DataColumn("NumIns_RP4", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumIns_RP4)
            dcNumIns_RP6 = New DataColumn("NumIns_RP6", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumIns_RP6)
            ' NumIns_Oneri is Int64. Its neighbours NumIns_RP14, RP22 and RP26 are Int16, so
            ' values moved between them are limited to the Int16 range.
            dcNumIns_Oneri = New DataColumn("NumIns_Oneri", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumIns_Oneri)
            dcNumIns_RP14 = New DataColumn("NumIns_RP14", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumIns_RP14)
            dcNumIns_RP22 = New DataColumn("NumIns_RP22", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumIns_RP22)
            dcNumIns_RP26 = New DataColumn("NumIns_RP26", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumIns_RP26)
            ' NumIns_RP32 through NumIns_RP59, including the Oneri_III and Oneri_IIIB columns, are
            ' Int64.
            dcNumIns_RP32 = New DataColumn("NumIns_RP32", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumIns_RP32)
            dcNumIns_RP34 = New DataColumn("NumIns_RP34", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumIns_RP34)
            dcNumIns_Oneri_III = New DataColumn("NumIns_Oneri_III", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumIns_Oneri_III)
            dcNumIns_Oneri_IIIB = New DataColumn("NumIns_Oneri_IIIB", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumIns_Oneri_IIIB)
            dcNumIns_RP56 = New DataColumn("NumIns_RP56", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumIns_RP56)
            dcNumIns_RP56C = New DataColumn("NumIns_RP56C", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumIns_RP56C)
            dcNumIns_RP57 = New DataColumn("NumIns_RP57", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumIns_RP57)
            dcNumIns_RP59 = New DataColumn("NumIns_RP59", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumIns_RP59)
            ' NumIns_Oneri_IV is Int16 although NumIns_Oneri_III just before it is Int64. A value
            ' above 32767 moved from the III columns into this one is rejected.
            dcNumIns_Oneri_IV = New DataColumn("NumIns_Oneri_IV", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumIns_Oneri_IV)
            ' NumIns_RP71 to NumIns_RP83 are Int16, like NumIns_Oneri_IV before them. Each is
            ' limited to 32767.
            dcNumIns_RP71 = New DataColumn("NumIns_RP71", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumIns_RP71)
            dcNumIns_RP72 = New DataColumn("NumIns_RP72", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumIns_RP72)
            dcNumIns_RP80 = New DataColumn("NumIns_RP80", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumIns_RP80)
            dcNumIns_RP83 = New DataColumn("NumIns_RP83", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumIns_RP83)
            ' The NumCP_R* counts are Int16, like NumCP. Their suffixes RE, RF, RG and RH are
            ' separate columns with no rule linking them to NumCP.
            dcNumCP_RE = New DataColumn("NumCP_RE", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumCP_RE)
            dcNumCP_RF = New DataColumn("NumCP_RF", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumCP_RF)
            dcNumCP_RG = New DataColumn("NumCP_RG", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumCP_RG)
            dcNumCP_RH = New DataColumn("NumCP_RH", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumCP_RH)

            ' LasBase opens the first Las* run. Many Las suffixes match Rich*, Comp* and Old_
            ' suffixes, but no rule or expression copies a value between those blocks.
            dcLasBase = New DataColumn("LasBase", GetType(String), Nothing, System.Data.MappingType.Element)
            dcLasBase.MaxLength = 1
            Columns.Add(dcLasBase)
            ' There is no LasA and no LasC; the nearest names are LasAFam and LasCCR. Building
            ' "Las" & letter for A or C finds no column.
            dcLasAFam = New DataColumn("LasAFam", GetType(String), Nothing, System.Data.MappingType.Element)
            dcLasAFam.MaxLength = 1
            Columns.Add(dcLasAFam)
            ' LasB and LasN come before LasD in the Add order, so ordinals in this block do not
            ' follow letter order.
            dcLasB = New DataColumn("LasB", GetType(String), Nothing, System.Data.MappingType.Element)
            dcLasB.MaxLength = 1
            Columns.Add(dcLasB)
            dcLasN = New DataColumn("LasN", GetType(String), Nothing, System.Data.MappingType.Element)
            dcLasN.MaxLength = 1
            Columns.Add(dcLasN)
            dcLasDI = New DataColumn("LasDI", GetType(String), Nothing, System.Data.MappingType.Element)
            dcLasDI.MaxLength = 1
            Columns.Add(dcLasDI)
            dcLasP = New DataColumn("LasP", GetType(String), Nothing, System.Data.MappingType.Element)
            dcLasP.MaxLength = 1
            Columns.Add(dcLasP)
            dcLasCCR = New DataColumn("LasCCR", GetType(String), Nothing, System.Data.MappingType.Element)
            dcLasCCR.MaxLength = 1
            Columns.Add(dcLasCCR)
            dcLasX = New DataColumn("LasX", GetType(String), Nothing, System.Data.MappingType.Element)
            dcLasX.MaxLength = 1
            Columns.Add(dcLasX)
            dcLasD = New DataColumn("LasD", GetType(String), Nothing, System.Data.MappingType.Element)
            dcLasD.MaxLength = 1
            Columns.Add(dcLasD)
            dcLasE = New DataColumn("LasE", GetType(String), Nothing, System.Data.MappingType.Element)
            dcLasE.MaxLength = 1
            Columns.Add(dcLasE)
            dcLasF = New DataColumn("LasF", GetType(String), Nothing, System.Data.MappingType.Element)
            dcLasF.MaxLength = 1
            Columns.Add(dcLasF)
            dcLasFC = New DataColumn("LasFC", GetType(String), Nothing, System.Data.MappingType.Element)
            dcLasFC.MaxLength = 1
            Columns.Add(dcLasFC)
            dcLasG = New DataColumn("LasG", GetType(String), Nothing, System.Data.MappingType.Element)
            dcLasG.MaxLength = 1
            Columns.Add(dcLasG)
            dcLasH = New DataColumn("LasH", GetType(String), Nothing, System.Data.MappingType.Element)
            dcLasH.MaxLength = 1
            Columns.Add(dcLasH)
            dcLasL = New DataColumn("LasL", GetType(String), Nothing, System.Data.MappingType.Element)
            dcLasL.MaxLength = 1
            Columns.Add(dcLasL)
            dcLasM = New DataColumn("LasM", GetType(String), Nothing, System.Data.MappingType.Element)
            dcLasM.MaxLength = 1
            Columns.Add(dcLasM)
            dcLasQ = New DataColumn("LasQ", GetType(String), Nothing, System.Data.MappingType.Element)
            dcLasQ.MaxLength = 1
            Columns.Add(dcLasQ)
            dcLasR = New DataColumn("LasR", GetType(String), Nothing, System.Data.MappingType.Element)
            dcLasR.MaxLength = 1
            Columns.Add(dcLasR)
            dcLasS = New DataColumn("LasS", GetType(String), Nothing, System.Data.MappingType.Element)
            dcLasS.MaxLength = 1
            Columns.Add(dcLasS)
            dcLasT = New DataColumn("LasT", GetType(String), Nothing, System.Data.MappingType.Element)
            dcLasT.MaxLength = 1
            Columns.Add(dcLasT)
            dcLasU = New DataColumn("LasU", GetType(String), Nothing, System.Data.MappingType.Element)
            dcLasU.MaxLength = 1
            Columns.Add(dcLasU)
            dcLasW = New DataColumn("LasW", GetType(String), Nothing, System.Data.MappingType.Element)
            dcLasW.MaxLength = 1
            Columns.Add(dcLasW)
            ' LasAC, LasCE, LasTR, LasLM, LasNR and LasVO follow the single-letter flags and are
            ' one-character flags like them.
            dcLasAC = New DataColumn("LasAC", GetType(String), Nothing, System.Data.MappingType.Element)
            dcLasAC.MaxLength = 1
            Columns.Add(dcLasAC)
            dcLasCE = New DataColumn("LasCE", GetType(String), Nothing, System.Data.MappingType.Element)
            dcLasCE.MaxLength = 1
            Columns.Add(dcLasCE)
            dcLasTR = New DataColumn("LasTR", GetType(String), Nothing, System.Data.MappingType.Element)
            dcLasTR.MaxLength = 1
            Columns.Add(dcLasTR)
            dcLasLM = New DataColumn("LasLM", GetType(String), Nothing, System.Data.MappingType.Element)
            dcLasLM.MaxLength = 1
            Columns.Add(dcLasLM)
            dcLasNR = New DataColumn("LasNR", GetType(String), Nothing, System.Data.MappingType.Element)
            dcLasNR.MaxLength = 1
            Columns.Add(dcLasNR)
            dcLasVO = New DataColumn("LasVO", GetType(String), Nothing, System.Data.MappingType.Element)
            dcLasVO.MaxLength = 1
            Columns.Add(dcLasVO)
            ' LasPerd, LasUtiLM and LasRiep have no counterparts in the Rich* or Comp* blocks.
            dcLasPerd = New DataColumn("LasPerd", GetType(String), Nothing, System.Data.MappingType.Element)
            dcLasPerd.MaxLength = 1
            Columns.Add(dcLasPerd)
            dcLasUtiLM = New DataColumn("LasUtiLM", GetType(String), Nothing, System.Data.MappingType.Element)
            dcLasUtiLM.MaxLength = 1
            Columns.Add(dcLasUtiLM)
            dcLasRiep = New DataColumn("LasRiep", GetType(String), Nothing, System.Data.MappingType.Element)
            dcLasRiep.MaxLength = 1
            Columns.Add(dcLasRiep)
            ' LasAutocerti and LasAutocertiFamil are two separate columns. Because one name is a
            ' prefix of the other, a prefix match on "LasAutocerti" returns both.
            dcLasAutocerti = New DataColumn("LasAutocerti", GetType(String), Nothing, System.Data.MappingType.Element)
            dcLasAutocerti.MaxLength = 1
            Columns.Add(dcLasAutocerti)
            dcLasAutocertiFamil = New DataColumn("LasAutocertiFamil", GetType(String), Nothing, System.Data.MappingType.Element)
            dcLasAutocertiFamil.MaxLength = 1
            Columns.Add(dcLasAutocertiFamil)
            dcLasContrIVS = New DataColumn("LasContrIVS", GetType(String), Nothing, System.Data.MappingType.Element)
            dcLasContrIVS.MaxLength = 1
            Columns.Add(dcLasContrIVS)
            dcLasStaUni = New DataColumn("LasStaUni", GetType(String), Nothing, System.Data.MappingType.Element)
            dcLasStaUni.MaxLength = 1
            Columns.Add(dcLasStaUni)
            ' Las_2_5_8 starts with an underscore after "Las", unlike LasRiep or LasStaUni. Name
            ' lookups must use that exact spelling.
            dcLas_2_5_8 = New DataColumn("Las_2_5_8", GetType(String), Nothing, System.Data.MappingType.Element)
            dcLas_2_5_8.MaxLength = 1
            Columns.Add(dcLas_2_5_8)
            dcLasRiepSint = New DataColumn("LasRiepSint", GetType(String), Nothing, System.Data.MappingType.Element)
            ' LasRiepSint is separate from LasRiep, and a prefix match on "LasRiep" returns both.
            dcLasRiepSint.MaxLength = 1
            Columns.Add(dcLasRiepSint)
            dcLasProConv = New DataColumn("LasProConv", GetType(String), Nothing, System.Data.MappingType.Element)
            dcLasProConv.MaxLength = 1
            Columns.Add(dcLasProConv)
            ' LasDettFabb closes the first run of Las* columns. LasDelega, LasRifiuto,
            ' LasDelegaSucc and LasRifiutoSucc are added near the end of InitClass, so all Las*
            ' columns do not share one ordinal range.
            dcLasDettFabb = New DataColumn("LasDettFabb", GetType(String), Nothing, System.Data.MappingType.Element)
            dcLasDettFabb.MaxLength = 1
            Columns.Add(dcLasDettFabb)
            ' InvioAvviso and RicezAvviso are two independent one-character columns. Nothing in
            ' this table makes one depend on the other.
            dcInvioAvviso = New DataColumn("InvioAvviso", GetType(String), Nothing, System.Data.MappingType.Element)
            dcInvioAvviso.MaxLength = 1
            Columns.Add(dcInvioAvviso)
            dcRicezAvviso = New DataColumn("RicezAvviso", GetType(String), Nothing, System.Data.MappingType.Element)
            dcRicezAvviso.MaxLength = 1
            Columns.Add(dcRicezAvviso)
            ' VistoConf is independent of EsoneroVistoConf and FlagEsoneroVistoConf, added near
            ' the end, and of the ChkLst_VistoCon pair.
            dcVistoConf = New DataColumn("VistoConf", GetType(String), Nothing, System.Data.MappingType.Element)
            dcVistoConf.MaxLength = 1
            Columns.Add(dcVistoConf)
            dcCerTrib = New DataColumn("CerTrib", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCerTrib.MaxLength = 1
            Columns.Add(dcCerTrib)
            ' ScritContab is a one-character flag separate from the ChkLst_ScritCont Yes/No pair
            ' added later.
            dcScritContab = New DataColumn("ScritContab", GetType(String), Nothing, System.Data.MappingType.Element)
            dcScritContab.MaxLength = 1
            Columns.Add(dcScritContab)
            ' DatPresenta uses the 8-character date width. DatPresenta2 further down has the same
            ' width, so a value copies between them without hitting MaxLength.
            dcDatPresenta = New DataColumn("DatPresenta", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDatPresenta.MaxLength = 8
            Columns.Add(dcDatPresenta)
            ' NumProtTel1 allows 17 characters and NumProtTel2 allows 6. NumProtTel1_2 and
            ' NumProtTel2_2 further down repeat exactly these widths, so values move between each
            ' pair without exceeding MaxLength. Widening one side alone breaks that.
            dcNumProtTel1 = New DataColumn("NumProtTel1", GetType(String), Nothing, System.Data.MappingType.Element)
            dcNumProtTel1.MaxLength = 17
            Columns.Add(dcNumProtTel1)
            dcNumProtTel2 = New DataColumn("NumProtTel2", GetType(String), Nothing, System.Data.MappingType.Element)
            ' With a limit of 6, a 7-character value is rejected here even though it would fit
            ' NumProtTel1, which allows 17.
            dcNumProtTel2.MaxLength = 6
            Columns.Add(dcNumProtTel2)
            ' TipoPres is Int16, not a one-character string like most status columns nearby.
            ' TipoPres2 repeats that type.
            dcTipoPres = New DataColumn("TipoPres", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTipoPres)
            dcDicErr = New DataColumn("DicErr", GetType(String), Nothing, System.Data.MappingType.Element)
            ' DicErr, DicErrRedditi and DicErrStudi are three independent flags. Setting DicErr
            ' does not set or clear the other two.
            dcDicErr.MaxLength = 1
            Columns.Add(dcDicErr)
            ' Annotazioni holds at most 20 characters. A longer text is rejected with
            ' ArgumentException, not truncated.
            dcAnnotazioni = New DataColumn("Annotazioni", GetType(String), Nothing, System.Data.MappingType.Element)
            dcAnnotazioni.MaxLength = 20
            Columns.Add(dcAnnotazioni)
            ' CalcCompRedditi is Int16, while CompRedditi right after it is a one-character
            ' string. They are separate columns with separate types.
            dcCalcCompRedditi = New DataColumn("CalcCompRedditi", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCalcCompRedditi)
            dcCompRedditi = New DataColumn("CompRedditi", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCompRedditi.MaxLength = 1
            Columns.Add(dcCompRedditi)
            dcStRicevuta = New DataColumn("StRicevuta", GetType(String), Nothing, System.Data.MappingType.Element)
            dcStRicevuta.MaxLength = 1
            Columns.Add(dcStRicevuta)
            ' Messaggi is Int16, but EseguiMes after it is a string. GestF24 returns to Int16.
            ' Check each type before reading.
            dcMessaggi = New DataColumn("Messaggi", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcMessaggi)
            dcEseguiMes = New DataColumn("EseguiMes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcEseguiMes.MaxLength = 1
            Columns.Add(dcEseguiMes)
            ' GestF24 is Int16, so writing a one-character string such as "S" to it fails the type
            ' conversion with ArgumentException instead of being stored.
            dcGestF24 = New DataColumn("GestF24", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcGestF24)
            dcDicErrRedditi = New DataColumn("DicErrRedditi", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDicErrRedditi.MaxLength = 1
            Columns.Add(dcDicErrRedditi)
            dcDicErrStudi = New DataColumn("DicErrStudi", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDicErrStudi.MaxLength = 1
            Columns.Add(dcDicErrStudi)
            ' DatVarRERFRG/OraVarRERFRG and DatVarGer/OraVarGer follow the 8/6 date/time widths.
            dcDatVarRERFRG = New DataColumn("DatVarRERFRG", GetType(String), Nothing, System.Data.MappingType.Element)
            ' DatVarRERFRG and DatVarGer are separate date columns. Nothing here updates one when
            ' the other changes.
            dcDatVarRERFRG.MaxLength = 8
            Columns.Add(dcDatVarRERFRG)
            dcOraVarRERFRG = New DataColumn("OraVarRERFRG", GetType(String), Nothing, System.Data.MappingType.Element)
            dcOraVarRERFRG.MaxLength = 6
            Columns.Add(dcOraVarRERFRG)
            dcDatVarGer = New DataColumn("DatVarGer", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDatVarGer.MaxLength = 8
            Columns.Add(dcDatVarGer)
            dcOraVarGer = New DataColumn("OraVarGer", GetType(String), Nothing, System.Data.MappingType.Element)
            dcOraVarGer.MaxLength = 6
            Columns.Add(dcOraVarGer)
            dcRicalcola740 = New DataColumn("Ricalcola740", GetType(String), Nothing, System.Data.MappingType.Element)
            dcRicalcola740.MaxLength = 1
            Columns.Add(dcRicalcola740)
            ' Calcolo_Inte and ForzaturaIrap_Int are Int16. BlackOut, between them, is a
            ' one-character string.
            dcCalcolo_Inte = New DataColumn("Calcolo_Inte", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCalcolo_Inte)
            dcBlackOut = New DataColumn("BlackOut", GetType(String), Nothing, System.Data.MappingType.Element)
            dcBlackOut.MaxLength = 1
            Columns.Add(dcBlackOut)
            dcForzaturaIrap_Int = New DataColumn("ForzaturaIrap_Int", GetType(Int16), Nothing, System.Data.MappingType.Element)
            ' ForzaturaIrap_Int is a separate Int16 from Forzatura near the top, and neither is
            ' derived from the other.
            Columns.Add(dcForzaturaIrap_Int)
            dcNoPresDich = New DataColumn("NoPresDich", GetType(String), Nothing, System.Data.MappingType.Element)
            dcNoPresDich.MaxLength = 1
            Columns.Add(dcNoPresDich)
            ' SceltaAnomalie8 and SceltaStato are Int16. The one-character columns that follow are
            ' independent of them; no constraint links a choice to the flag columns.
            dcSceltaAnomalie8 = New DataColumn("SceltaAnomalie8", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcSceltaAnomalie8)
            dcSceltaStato = New DataColumn("SceltaStato", GetType(Int16), Nothing, System.Data.MappingType.Element)
            ' SceltaStato is Int16, while StatoTel right after it is a one-character string. The
            ' two names share only "Stato".
            Columns.Add(dcSceltaStato)
            ' Each column from StatoTel to Inghilterra is its own one-character flag. This table
            ' does not limit how many of them may be set at once. Any rule of that kind must be
            ' kept by the code that writes them.
            dcStatoTel = New DataColumn("StatoTel", GetType(String), Nothing, System.Data.MappingType.Element)
            dcStatoTel.MaxLength = 1
            Columns.Add(dcStatoTel)
            dcCattolicaTel = New DataColumn("CattolicaTel", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCattolicaTel.MaxLength = 1
            Columns.Add(dcCattolicaTel)
            dcAvventisteTel = New DataColumn("AvventisteTel", GetType(String), Nothing, System.Data.MappingType.Element)
            dcAvventisteTel.MaxLength = 1
            Columns.Add(dcAvventisteTel)
            dcAssembleeTel = New DataColumn("AssembleeTel", GetType(String), Nothing, System.Data.MappingType.Element)
            dcAssembleeTel.MaxLength = 1
            Columns.Add(dcAssembleeTel)
            dcValdeseTel = New DataColumn("ValdeseTel", GetType(String), Nothing, System.Data.MappingType.Element)
            dcValdeseTel.MaxLength = 1
            Columns.Add(dcValdeseTel)
            dcEvangelica = New DataColumn("Evangelica", GetType(String), Nothing, System.Data.MappingType.Element)
            dcEvangelica.MaxLength = 1
            Columns.Add(dcEvangelica)
            dcEbraica = New DataColumn("Ebraica", GetType(String), Nothing, System.Data.MappingType.Element)
            dcEbraica.MaxLength = 1
            Columns.Add(dcEbraica)
            dcOrtodossa = New DataColumn("Ortodossa", GetType(String), Nothing, System.Data.MappingType.Element)
            dcOrtodossa.MaxLength = 1
            Columns.Add(dcOrtodossa)
            dcApostolica = New DataColumn("Apostolica", GetType(String), Nothing, System.Data.MappingType.Element)
            dcApostolica.MaxLength = 1
            Columns.Add(dcApostolica)
            ' IstitutoBuddhista and Buddhista are separate flags, as are Evangelica and
            ' EvangelicaBattista. A prefix match on "Evangelica" returns both of those.
            dcIstitutoBuddhista = New DataColumn("IstitutoBuddhista", GetType(String), Nothing, System.Data.MappingType.Element)
            dcIstitutoBuddhista.MaxLength = 1
            Columns.Add(dcIstitutoBuddhista)
            dcEvangelicaBattista = New DataColumn("EvangelicaBattista", GetType(String), Nothing, System.Data.MappingType.Element)
            dcEvangelicaBattista.MaxLength = 1
            Columns.Add(dcEvangelicaBattista)
            dcBuddhista = New DataColumn("Buddhista", GetType(String), Nothing, System.Data.MappingType.Element)
            dcBuddhista.MaxLength = 1
            Columns.Add(dcBuddhista)
            dcInduista = New DataColumn("Induista", GetType(String), Nothing, System.Data.MappingType.Element)
            dcInduista.MaxLength = 1
            Columns.Add(dcInduista)
            ' Inghilterra is the last column of this flag run. SceltaAnomalie5, right after it, is
            ' Int16 again.
            dcInghilterra = New DataColumn("Inghilterra", GetType(String), Nothing, System.Data.MappingType.Element)
            dcInghilterra.MaxLength = 1
            Columns.Add(dcInghilterra)
            ' SceltaAnomalie5 is Int16, like SceltaAnomalie8 and SceltaAnomalie2 elsewhere. All
            ' three accept DBNull when unset.
            dcSceltaAnomalie5 = New DataColumn("SceltaAnomalie5", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcSceltaAnomalie5)
            dcSostVol5 = New DataColumn("SostVol5", GetType(String), Nothing, System.Data.MappingType.Element)
            ' SostVol5 and CodFisSostVol5, added much later, are separate columns. Setting the
            ' flag does not fill or check the 11-character code.
            dcSostVol5.MaxLength = 1
            Columns.Add(dcSostVol5)
            dcRicScienti5 = New DataColumn("RicScienti5", GetType(String), Nothing, System.Data.MappingType.Element)
            ' RicScienti5 and RicSani5 pair by name with CodFisRicScienti5 and CodFisRicSani5,
            ' which come much later in the Add order. No rule links flag and code.
            dcRicScienti5.MaxLength = 1
            Columns.Add(dcRicScienti5)
            dcRicSani5 = New DataColumn("RicSani5", GetType(String), Nothing, System.Data.MappingType.Element)
            dcRicSani5.MaxLength = 1
            Columns.Add(dcRicSani5)
            ' sostAttBeni begins with a lower-case letter. Column name lookups in a
            ' DataColumnCollection ignore case when no other name differs only by case, so
            ' row("SostAttBeni") still finds it. The XML element name keeps the lower-case
            ' spelling.
            dcsostAttBeni = New DataColumn("sostAttBeni", GetType(String), Nothing, System.Data.MappingType.Element)
            dcsostAttBeni.MaxLength = 1
            Columns.Add(dcsostAttBeni)
            ' IndicazioneCF allows 11 characters. This is the same width as CodFisSostVol5,
            ' CodFisRicScienti5, CodFisRicSani5, CodFisSostSport5 and AreeProtetteCF, but narrower
            ' than the 16-character CodFisInt, CodFisSosCU and CodFisAssCulturale2. A 16-character
            ' value fits those but is rejected here.
            dcIndicazioneCF = New DataColumn("IndicazioneCF", GetType(String), Nothing, System.Data.MappingType.Element)
            dcIndicazioneCF.MaxLength = 11
            Columns.Add(dcIndicazioneCF)
            dcSostSport5 = New DataColumn("SostSport5", GetType(String), Nothing, System.Data.MappingType.Element)
            ' SostSport5 pairs by name with CodFisSostSport5. AttComune5, next, has no CodFis
            ' column of its own.
            dcSostSport5.MaxLength = 1
            Columns.Add(dcSostSport5)
            dcAttComune5 = New DataColumn("AttComune5", GetType(String), Nothing, System.Data.MappingType.Element)
            dcAttComune5.MaxLength = 1
            Columns.Add(dcAttComune5)
            dcAreeProtette = New DataColumn("AreeProtette", GetType(String), Nothing, System.Data.MappingType.Element)
            ' AreeProtette is the one-character flag. AreeProtetteCF, added later, holds the
            ' 11-character code, and neither column updates the other.
            dcAreeProtette.MaxLength = 1
            Columns.Add(dcAreeProtette)
            dcM740Impegno5_8 = New DataColumn("M740Impegno5_8", GetType(String), Nothing, System.Data.MappingType.Element)
            dcM740Impegno5_8.MaxLength = 1
            Columns.Add(dcM740Impegno5_8)
            ' From here the checklist uses three one-character columns per item: Yes, No and
            ' UnNec. Nothing in this table stops more than one of the three being set, or all
            ' three being left DBNull. Exclusivity, if wanted, must be kept by the code that
            ' writes them.
            dcChkLst_LettYes = New DataColumn("ChkLst_LettYes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_LettYes.MaxLength = 1
            Columns.Add(dcChkLst_LettYes)
            dcChkLst_LettNo = New DataColumn("ChkLst_LettNo", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_LettNo.MaxLength = 1
            Columns.Add(dcChkLst_LettNo)
            dcChkLst_LettUnNec = New DataColumn("ChkLst_LettUnNec", GetType(String), Nothing, System.Data.MappingType.Element)
            ' The columns of each triple are added in the order Yes, No, UnNec. For any
            ' three-column item, No is one ordinal after Yes and UnNec two after.
            dcChkLst_LettUnNec.MaxLength = 1
            Columns.Add(dcChkLst_LettUnNec)
            dcChkLst_DocYes = New DataColumn("ChkLst_DocYes", GetType(String), Nothing, System.Data.MappingType.Element)
            ' The Doc triple starts three ordinals after the Lett triple, and each three-column
            ' item after it is three further on. The spacing holds only until a two-column item or
            ' another column breaks the run.
            dcChkLst_DocYes.MaxLength = 1
            Columns.Add(dcChkLst_DocYes)
            dcChkLst_DocNo = New DataColumn("ChkLst_DocNo", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_DocNo.MaxLength = 1
            Columns.Add(dcChkLst_DocNo)
            dcChkLst_DocUnNec = New DataColumn("ChkLst_DocUnNec", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_DocUnNec.MaxLength = 1
            Columns.Add(dcChkLst_DocUnNec)
            dcChkLst_ConvYes = New DataColumn("ChkLst_ConvYes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_ConvYes.MaxLength = 1
            Columns.Add(dcChkLst_ConvYes)
            dcChkLst_ConvNo = New DataColumn("ChkLst_ConvNo", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_ConvNo.MaxLength = 1
            Columns.Add(dcChkLst_ConvNo)
            dcChkLst_ConvUnNec = New DataColumn("ChkLst_ConvUnNec", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_ConvUnNec.MaxLength = 1
            Columns.Add(dcChkLst_ConvUnNec)
            dcChkLst_AnagYes = New DataColumn("ChkLst_AnagYes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_AnagYes.MaxLength = 1
            Columns.Add(dcChkLst_AnagYes)
            dcChkLst_AnagNo = New DataColumn("ChkLst_AnagNo", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_AnagNo.MaxLength = 1
            Columns.Add(dcChkLst_AnagNo)
            dcChkLst_AnagUnNec = New DataColumn("ChkLst_AnagUnNec", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_AnagUnNec.MaxLength = 1
            Columns.Add(dcChkLst_AnagUnNec)
            dcChkLst_RappYes = New DataColumn("ChkLst_RappYes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_RappYes.MaxLength = 1
            Columns.Add(dcChkLst_RappYes)
            dcChkLst_RappNo = New DataColumn("ChkLst_RappNo", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_RappNo.MaxLength = 1
            Columns.Add(dcChkLst_RappNo)
            dcChkLst_RappUnNec = New DataColumn("ChkLst_RappUnNec", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_RappUnNec.MaxLength = 1
            Columns.Add(dcChkLst_RappUnNec)
            ' The ImpFam item here has no constraint linking it to CompFam, RichFam or NumFam.
            dcChkLst_ImpFamYes = New DataColumn("ChkLst_ImpFamYes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_ImpFamYes.MaxLength = 1
            Columns.Add(dcChkLst_ImpFamYes)
            dcChkLst_ImpFamNo = New DataColumn("ChkLst_ImpFamNo", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_ImpFamNo.MaxLength = 1
            Columns.Add(dcChkLst_ImpFamNo)
            dcChkLst_ImpFamUnNec = New DataColumn("ChkLst_ImpFamUnNec", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_ImpFamUnNec.MaxLength = 1
            Columns.Add(dcChkLst_ImpFamUnNec)
            dcChkLst_AzConYes = New DataColumn("ChkLst_AzConYes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_AzConYes.MaxLength = 1
            Columns.Add(dcChkLst_AzConYes)
            dcChkLst_AzConNo = New DataColumn("ChkLst_AzConNo", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_AzConNo.MaxLength = 1
            Columns.Add(dcChkLst_AzConNo)
            dcChkLst_AzConUnNec = New DataColumn("ChkLst_AzConUnNec", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_AzConUnNec.MaxLength = 1
            Columns.Add(dcChkLst_AzConUnNec)
            dcChkLst_PartYes = New DataColumn("ChkLst_PartYes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_PartYes.MaxLength = 1
            Columns.Add(dcChkLst_PartYes)
            dcChkLst_PartNo = New DataColumn("ChkLst_PartNo", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_PartNo.MaxLength = 1
            Columns.Add(dcChkLst_PartNo)
            dcChkLst_PartUnNec = New DataColumn("ChkLst_PartUnNec", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_PartUnNec.MaxLength = 1
            Columns.Add(dcChkLst_PartUnNec)
            ' The TraDaF24 triple is distinct from the TraInF24 triple further down. The names
            ' differ by one syllable, so name-based lookups must be exact.
            dcChkLst_TraDaF24Yes = New DataColumn("ChkLst_TraDaF24Yes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_TraDaF24Yes.MaxLength = 1
            Columns.Add(dcChkLst_TraDaF24Yes)
            dcChkLst_TraDaF24No = New DataColumn("ChkLst_TraDaF24No", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_TraDaF24No.MaxLength = 1
            Columns.Add(dcChkLst_TraDaF24No)
            dcChkLst_TraDaF24UnNec = New DataColumn("ChkLst_TraDaF24UnNec", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_TraDaF24UnNec.MaxLength = 1
            Columns.Add(dcChkLst_TraDaF24UnNec)
            dcChkLst_GetImmoYes = New DataColumn("ChkLst_GetImmoYes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_GetImmoYes.MaxLength = 1
            Columns.Add(dcChkLst_GetImmoYes)
            dcChkLst_GetImmoNo = New DataColumn("ChkLst_GetImmoNo", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_GetImmoNo.MaxLength = 1
            Columns.Add(dcChkLst_GetImmoNo)
            dcChkLst_GetImmoUnNec = New DataColumn("ChkLst_GetImmoUnNec", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_GetImmoUnNec.MaxLength = 1
            Columns.Add(dcChkLst_GetImmoUnNec)
            ' Tra760 and Tra750 are separate items. The Tra750 triple is added after the Altro
            ' slots, far from this one.
            dcChkLst_Tra760Yes = New DataColumn("ChkLst_Tra760Yes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_Tra760Yes.MaxLength = 1
            Columns.Add(dcChkLst_Tra760Yes)
            dcChkLst_Tra760No = New DataColumn("ChkLst_Tra760No", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_Tra760No.MaxLength = 1
            Columns.Add(dcChkLst_Tra760No)
            dcChkLst_Tra760UnNec = New DataColumn("ChkLst_Tra760UnNec", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_Tra760UnNec.MaxLength = 1
            Columns.Add(dcChkLst_Tra760UnNec)
            ' The TraImp triple holds one-character strings, while ChkLst_TraImpCalc, added much
            ' later, is Int16.
            dcChkLst_TraImpYes = New DataColumn("ChkLst_TraImpYes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_TraImpYes.MaxLength = 1
            Columns.Add(dcChkLst_TraImpYes)
            dcChkLst_TraImpNo = New DataColumn("ChkLst_TraImpNo", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_TraImpNo.MaxLength = 1
            Columns.Add(dcChkLst_TraImpNo)
            dcChkLst_TraImpUnNec = New DataColumn("ChkLst_TraImpUnNec", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_TraImpUnNec.MaxLength = 1
            Columns.Add(dcChkLst_TraImpUnNec)
            dcChkLst_TraContYes = New DataColumn("ChkLst_TraContYes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_TraContYes.MaxLength = 1
            Columns.Add(dcChkLst_TraContYes)
            dcChkLst_TraContNo = New DataColumn("ChkLst_TraContNo", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_TraContNo.MaxLength = 1
            Columns.Add(dcChkLst_TraContNo)
            dcChkLst_TraContUnNec = New DataColumn("ChkLst_TraContUnNec", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_TraContUnNec.MaxLength = 1
            Columns.Add(dcChkLst_TraContUnNec)
            ' The Paghe triple and the DatVarPaghe/OraVarPaghe pair added later are independent.
            ' Nothing here sets the date when an answer is written.
            dcChkLst_PagheYes = New DataColumn("ChkLst_PagheYes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_PagheYes.MaxLength = 1
            Columns.Add(dcChkLst_PagheYes)
            dcChkLst_PagheNo = New DataColumn("ChkLst_PagheNo", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_PagheNo.MaxLength = 1
            Columns.Add(dcChkLst_PagheNo)
            dcChkLst_PagheUnNec = New DataColumn("ChkLst_PagheUnNec", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_PagheUnNec.MaxLength = 1
            Columns.Add(dcChkLst_PagheUnNec)
            dcChkLst_PercDetrYes = New DataColumn("ChkLst_PercDetrYes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_PercDetrYes.MaxLength = 1
            Columns.Add(dcChkLst_PercDetrYes)
            dcChkLst_PercDetrNo = New DataColumn("ChkLst_PercDetrNo", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_PercDetrNo.MaxLength = 1
            Columns.Add(dcChkLst_PercDetrNo)
            dcChkLst_PercDetrUnNec = New DataColumn("ChkLst_PercDetrUnNec", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_PercDetrUnNec.MaxLength = 1
            Columns.Add(dcChkLst_PercDetrUnNec)
            dcChkLst_MinimiYes = New DataColumn("ChkLst_MinimiYes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_MinimiYes.MaxLength = 1
            Columns.Add(dcChkLst_MinimiYes)
            dcChkLst_MinimiNo = New DataColumn("ChkLst_MinimiNo", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_MinimiNo.MaxLength = 1
            Columns.Add(dcChkLst_MinimiNo)
            dcChkLst_MinimiUnNec = New DataColumn("ChkLst_MinimiUnNec", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_MinimiUnNec.MaxLength = 1
            Columns.Add(dcChkLst_MinimiUnNec)
            ' The ISA triple is separate from the ISA flag and the CalcISA count near the top of
            ' the table, and from IndiceISA and MediaIndISA near the end.
            dcChkLst_ISAYes = New DataColumn("ChkLst_ISAYes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_ISAYes.MaxLength = 1
            Columns.Add(dcChkLst_ISAYes)
            dcChkLst_ISANo = New DataColumn("ChkLst_ISANo", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_ISANo.MaxLength = 1
            Columns.Add(dcChkLst_ISANo)
            dcChkLst_ISAUnNec = New DataColumn("ChkLst_ISAUnNec", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_ISAUnNec.MaxLength = 1
            Columns.Add(dcChkLst_ISAUnNec)
            ' The Scelta85 triple is separate from the SceltaAnomalie* Int16 columns. They hold
            ' different types and nothing links them.
            dcChkLst_Scelta85Yes = New DataColumn("ChkLst_Scelta85Yes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_Scelta85Yes.MaxLength = 1
            Columns.Add(dcChkLst_Scelta85Yes)
            dcChkLst_Scelta85No = New DataColumn("ChkLst_Scelta85No", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_Scelta85No.MaxLength = 1
            Columns.Add(dcChkLst_Scelta85No)
            dcChkLst_Scelta85UnNec = New DataColumn("ChkLst_Scelta85UnNec", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_Scelta85UnNec.MaxLength = 1
            Columns.Add(dcChkLst_Scelta85UnNec)
            ' The Anom triple is independent of the SceltaAnomalie* Int16 columns,
            ' DichStudiAnamalia and Anomalia_2_5_8.
            dcChkLst_AnomYes = New DataColumn("ChkLst_AnomYes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_AnomYes.MaxLength = 1
            Columns.Add(dcChkLst_AnomYes)
            dcChkLst_AnomNo = New DataColumn("ChkLst_AnomNo", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_AnomNo.MaxLength = 1
            Columns.Add(dcChkLst_AnomNo)
            dcChkLst_AnomUnNec = New DataColumn("ChkLst_AnomUnNec", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_AnomUnNec.MaxLength = 1
            Columns.Add(dcChkLst_AnomUnNec)
            ' The ChkLst_Comp item is unrelated to the Comp* flag block and to ChkLst_CompAnno
            ' added later. A prefix match on "ChkLst_Comp" returns both items.
            dcChkLst_CompYes = New DataColumn("ChkLst_CompYes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_CompYes.MaxLength = 1
            Columns.Add(dcChkLst_CompYes)
            dcChkLst_CompNo = New DataColumn("ChkLst_CompNo", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_CompNo.MaxLength = 1
            Columns.Add(dcChkLst_CompNo)
            dcChkLst_CompUnNec = New DataColumn("ChkLst_CompUnNec", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_CompUnNec.MaxLength = 1
            Columns.Add(dcChkLst_CompUnNec)
            dcChkLst_TraInF24Yes = New DataColumn("ChkLst_TraInF24Yes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_TraInF24Yes.MaxLength = 1
            Columns.Add(dcChkLst_TraInF24Yes)
            dcChkLst_TraInF24No = New DataColumn("ChkLst_TraInF24No", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_TraInF24No.MaxLength = 1
            Columns.Add(dcChkLst_TraInF24No)
            dcChkLst_TraInF24UnNec = New DataColumn("ChkLst_TraInF24UnNec", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_TraInF24UnNec.MaxLength = 1
            Columns.Add(dcChkLst_TraInF24UnNec)
            dcChkLst_QuaVerYes = New DataColumn("ChkLst_QuaVerYes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_QuaVerYes.MaxLength = 1
            Columns.Add(dcChkLst_QuaVerYes)
            dcChkLst_QuaVerNo = New DataColumn("ChkLst_QuaVerNo", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_QuaVerNo.MaxLength = 1
            Columns.Add(dcChkLst_QuaVerNo)
            dcChkLst_QuaVerUnNec = New DataColumn("ChkLst_QuaVerUnNec", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_QuaVerUnNec.MaxLength = 1
            Columns.Add(dcChkLst_QuaVerUnNec)
            ' ChkLst_LettSal and ChkLst_ConF24Sal, added later, are separate items, and nothing
            ' links their answers.
            dcChkLst_LettSalYes = New DataColumn("ChkLst_LettSalYes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_LettSalYes.MaxLength = 1
            Columns.Add(dcChkLst_LettSalYes)
            dcChkLst_LettSalNo = New DataColumn("ChkLst_LettSalNo", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_LettSalNo.MaxLength = 1
            Columns.Add(dcChkLst_LettSalNo)
            dcChkLst_LettSalUnNec = New DataColumn("ChkLst_LettSalUnNec", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_LettSalUnNec.MaxLength = 1
            Columns.Add(dcChkLst_LettSalUnNec)
            dcChkLst_LettAccYes = New DataColumn("ChkLst_LettAccYes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_LettAccYes.MaxLength = 1
            Columns.Add(dcChkLst_LettAccYes)
            dcChkLst_LettAccNo = New DataColumn("ChkLst_LettAccNo", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_LettAccNo.MaxLength = 1
            Columns.Add(dcChkLst_LettAccNo)
            dcChkLst_LettAccUnNec = New DataColumn("ChkLst_LettAccUnNec", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_LettAccUnNec.MaxLength = 1
            Columns.Add(dcChkLst_LettAccUnNec)
            ' The ImpTel triple is separate from the ImpTelem flag added later in this table.
            dcChkLst_ImpTelYes = New DataColumn("ChkLst_ImpTelYes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_ImpTelYes.MaxLength = 1
            Columns.Add(dcChkLst_ImpTelYes)
            dcChkLst_ImpTelNo = New DataColumn("ChkLst_ImpTelNo", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_ImpTelNo.MaxLength = 1
            Columns.Add(dcChkLst_ImpTelNo)
            dcChkLst_ImpTelUnNec = New DataColumn("ChkLst_ImpTelUnNec", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_ImpTelUnNec.MaxLength = 1
            Columns.Add(dcChkLst_ImpTelUnNec)
            ' The AbLas triple ends the first run of checklist triples. DatVarFornTmp and
            ' OraVarFornTmp follow before the checklist resumes, so the checklist columns are not
            ' one contiguous ordinal range.
            dcChkLst_AbLasYes = New DataColumn("ChkLst_AbLasYes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_AbLasYes.MaxLength = 1
            Columns.Add(dcChkLst_AbLasYes)
            dcChkLst_AbLasNo = New DataColumn("ChkLst_AbLasNo", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_AbLasNo.MaxLength = 1
            Columns.Add(dcChkLst_AbLasNo)
            dcChkLst_AbLasUnNec = New DataColumn("ChkLst_AbLasUnNec", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_AbLasUnNec.MaxLength = 1
            Columns.Add(dcChkLst_AbLasUnNec)
            ' DatVarFornTmp and OraVarFornTmp use the 8/6 widths of DatVarForn and OraVarForn, so
            ' a value copies between the two pairs without exceeding MaxLength.
            dcDatVarFornTmp = New DataColumn("DatVarFornTmp", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDatVarFornTmp.MaxLength = 8
            Columns.Add(dcDatVarFornTmp)
            dcOraVarFornTmp = New DataColumn("OraVarFornTmp", GetType(String), Nothing, System.Data.MappingType.Element)
            dcOraVarFornTmp.MaxLength = 6
            Columns.Add(dcOraVarFornTmp)
            ' The FornTemp and Forn triples are separate items with their own Yes/No/UnNec
            ' columns.
            dcChkLst_FornTempYes = New DataColumn("ChkLst_FornTempYes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_FornTempYes.MaxLength = 1
            Columns.Add(dcChkLst_FornTempYes)
            dcChkLst_FornTempNo = New DataColumn("ChkLst_FornTempNo", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_FornTempNo.MaxLength = 1
            Columns.Add(dcChkLst_FornTempNo)
            dcChkLst_FornTempUnNec = New DataColumn("ChkLst_FornTempUnNec", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_FornTempUnNec.MaxLength = 1
            Columns.Add(dcChkLst_FornTempUnNec)
            dcChkLst_FornYes = New DataColumn("ChkLst_FornYes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_FornYes.MaxLength = 1
            Columns.Add(dcChkLst_FornYes)
            dcChkLst_FornNo = New DataColumn("ChkLst_FornNo", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_FornNo.MaxLength = 1
            Columns.Add(dcChkLst_FornNo)
            dcChkLst_FornUnNec = New DataColumn("ChkLst_FornUnNec", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_FornUnNec.MaxLength = 1
            Columns.Add(dcChkLst_FornUnNec)
            ' The ten Altro slots, 01 to 10, each have a 3-character Cod, a 100-character Dex, and
            ' only Yes and No columns, with no UnNec. Code that loops over checklist items
            ' expecting three answer columns per item would look up an UnNec name that does not
            ' exist here.
            dcChkLst_Altro01Cod = New DataColumn("ChkLst_Altro01Cod", GetType(String), Nothing, System.Data.MappingType.Element)
            ' A Cod value of "123" fits, while "1234" is rejected.
            dcChkLst_Altro01Cod.MaxLength = 3
            Columns.Add(dcChkLst_Altro01Cod)
            dcChkLst_Altro01Dex = New DataColumn("ChkLst_Altro01Dex", GetType(String), Nothing, System.Data.MappingType.Element)
            ' Dex allows 100 characters. Longer text is rejected with ArgumentException, not cut.
            dcChkLst_Altro01Dex.MaxLength = 100
            Columns.Add(dcChkLst_Altro01Dex)
            ' Altro01Yes and Altro01No are the only answer columns for the slot, and nothing
            ' prevents both from holding a value.
            dcChkLst_Altro01Yes = New DataColumn("ChkLst_Altro01Yes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_Altro01Yes.MaxLength = 1
            Columns.Add(dcChkLst_Altro01Yes)
            dcChkLst_Altro01No = New DataColumn("ChkLst_Altro01No", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_Altro01No.MaxLength = 1
            Columns.Add(dcChkLst_Altro01No)
            ' Each Altro slot adds the same four columns in the order Cod, Dex, Yes, No.
            ' Altro02Cod is therefore four ordinals after Altro01Cod, and Altro10Cod is thirty-six
            ' after it.
            dcChkLst_Altro02Cod = New DataColumn("ChkLst_Altro02Cod", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_Altro02Cod.MaxLength = 3
            Columns.Add(dcChkLst_Altro02Cod)
            dcChkLst_Altro02Dex = New DataColumn("ChkLst_Altro02Dex", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_Altro02Dex.MaxLength = 100
            Columns.Add(dcChkLst_Altro02Dex)
            dcChkLst_Altro02Yes = New DataColumn("ChkLst_Altro02Yes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_Altro02Yes.MaxLength = 1
            Columns.Add(dcChkLst_Altro02Yes)
            dcChkLst_Altro02No = New DataColumn("ChkLst_Altro02No", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_Altro02No.MaxLength = 1
            Columns.Add(dcChkLst_Altro02No)
            dcChkLst_Altro03Cod = New DataColumn("ChkLst_Altro03Cod", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_Altro03Cod.MaxLength = 3
            Columns.Add(dcChkLst_Altro03Cod)
            dcChkLst_Altro03Dex = New DataColumn("ChkLst_Altro03Dex", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_Altro03Dex.MaxLength = 100
            Columns.Add(dcChkLst_Altro03Dex)
            dcChkLst_Altro03Yes = New DataColumn("ChkLst_Altro03Yes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_Altro03Yes.MaxLength = 1
            Columns.Add(dcChkLst_Altro03Yes)
            dcChkLst_Altro03No = New DataColumn("ChkLst_Altro03No", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_Altro03No.MaxLength = 1
            Columns.Add(dcChkLst_Altro03No)
            dcChkLst_Altro04Cod = New DataColumn("ChkLst_Altro04Cod", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_Altro04Cod.MaxLength = 3
            Columns.Add(dcChkLst_Altro04Cod)
            dcChkLst_Altro04Dex = New DataColumn("ChkLst_Altro04Dex", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_Altro04Dex.MaxLength = 100
            Columns.Add(dcChkLst_Altro04Dex)
            dcChkLst_Altro04Yes = New DataColumn("ChkLst_Altro04Yes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_Altro04Yes.MaxLength = 1
            Columns.Add(dcChkLst_Altro04Yes)
            dcChkLst_Altro04No = New DataColumn("ChkLst_Altro04No", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_Altro04No.MaxLength = 1
            Columns.Add(dcChkLst_Altro04No)
            dcChkLst_Altro05Cod = New DataColumn("ChkLst_Altro05Cod", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_Altro05Cod.MaxLength = 3
            Columns.Add(dcChkLst_Altro05Cod)
            dcChkLst_Altro05Dex = New DataColumn("ChkLst_Altro05Dex", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_Altro05Dex.MaxLength = 100
            Columns.Add(dcChkLst_Altro05Dex)
            dcChkLst_Altro05Yes = New DataColumn("ChkLst_Altro05Yes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_Altro05Yes.MaxLength = 1
            Columns.Add(dcChkLst_Altro05Yes)
            dcChkLst_Altro05No = New DataColumn("ChkLst_Altro05No", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_Altro05No.MaxLength = 1
            Columns.Add(dcChkLst_Altro05No)
            dcChkLst_Altro06Cod = New DataColumn("ChkLst_Altro06Cod", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_Altro06Cod.MaxLength = 3
            Columns.Add(dcChkLst_Altro06Cod)
            dcChkLst_Altro06Dex = New DataColumn("ChkLst_Altro06Dex", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_Altro06Dex.MaxLength = 100
            Columns.Add(dcChkLst_Altro06Dex)
            dcChkLst_Altro06Yes = New DataColumn("ChkLst_Altro06Yes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_Altro06Yes.MaxLength = 1
            Columns.Add(dcChkLst_Altro06Yes)
            dcChkLst_Altro06No = New DataColumn("ChkLst_Altro06No", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_Altro06No.MaxLength = 1
            Columns.Add(dcChkLst_Altro06No)
            dcChkLst_Altro07Cod = New DataColumn("ChkLst_Altro07Cod", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_Altro07Cod.MaxLength = 3
            Columns.Add(dcChkLst_Altro07Cod)
            dcChkLst_Altro07Dex = New DataColumn("ChkLst_Altro07Dex", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_Altro07Dex.MaxLength = 100
            Columns.Add(dcChkLst_Altro07Dex)
            dcChkLst_Altro07Yes = New DataColumn("ChkLst_Altro07Yes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_Altro07Yes.MaxLength = 1
            Columns.Add(dcChkLst_Altro07Yes)
            dcChkLst_Altro07No = New DataColumn("ChkLst_Altro07No", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_Altro07No.MaxLength = 1
            Columns.Add(dcChkLst_Altro07No)
            dcChkLst_Altro08Cod = New DataColumn("ChkLst_Altro08Cod", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_Altro08Cod.MaxLength = 3
            Columns.Add(dcChkLst_Altro08Cod)
            dcChkLst_Altro08Dex = New DataColumn("ChkLst_Altro08Dex", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_Altro08Dex.MaxLength = 100
            Columns.Add(dcChkLst_Altro08Dex)
            dcChkLst_Altro08Yes = New DataColumn("ChkLst_Altro08Yes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_Altro08Yes.MaxLength = 1
            Columns.Add(dcChkLst_Altro08Yes)
            dcChkLst_Altro08No = New DataColumn("ChkLst_Altro08No", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_Altro08No.MaxLength = 1
            Columns.Add(dcChkLst_Altro08No)
            dcChkLst_Altro09Cod = New DataColumn("ChkLst_Altro09Cod", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_Altro09Cod.MaxLength = 3
            Columns.Add(dcChkLst_Altro09Cod)
            dcChkLst_Altro09Dex = New DataColumn("ChkLst_Altro09Dex", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_Altro09Dex.MaxLength = 100
            Columns.Add(dcChkLst_Altro09Dex)
            dcChkLst_Altro09Yes = New DataColumn("ChkLst_Altro09Yes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_Altro09Yes.MaxLength = 1
            Columns.Add(dcChkLst_Altro09Yes)
            dcChkLst_Altro09No = New DataColumn("ChkLst_Altro09No", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_Altro09No.MaxLength = 1
            Columns.Add(dcChkLst_Altro09No)
            dcChkLst_Altro10Cod = New DataColumn("ChkLst_Altro10Cod", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_Altro10Cod.MaxLength = 3
            Columns.Add(dcChkLst_Altro10Cod)
            dcChkLst_Altro10Dex = New DataColumn("ChkLst_Altro10Dex", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_Altro10Dex.MaxLength = 100
            Columns.Add(dcChkLst_Altro10Dex)
            dcChkLst_Altro10Yes = New DataColumn("ChkLst_Altro10Yes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_Altro10Yes.MaxLength = 1
            Columns.Add(dcChkLst_Altro10Yes)
            dcChkLst_Altro10No = New DataColumn("ChkLst_Altro10No", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_Altro10No.MaxLength = 1
            Columns.Add(dcChkLst_Altro10No)
            ' Tra750 returns to the three-column Yes/No/UnNec form after the Altro slots.
            dcChkLst_Tra750Yes = New DataColumn("ChkLst_Tra750Yes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_Tra750Yes.MaxLength = 1
            Columns.Add(dcChkLst_Tra750Yes)
            dcChkLst_Tra750No = New DataColumn("ChkLst_Tra750No", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_Tra750No.MaxLength = 1
            Columns.Add(dcChkLst_Tra750No)
            dcChkLst_Tra750UnNec = New DataColumn("ChkLst_Tra750UnNec", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_Tra750UnNec.MaxLength = 1
            Columns.Add(dcChkLst_Tra750UnNec)
            ' The ITDel, ImpDel, FirDel, FirRif, StaDel, StaRif, PosRif and Del triples follow the
            ' same rule. This table allows any combination of their three answers.
            dcChkLst_ITDelYes = New DataColumn("ChkLst_ITDelYes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_ITDelYes.MaxLength = 1
            Columns.Add(dcChkLst_ITDelYes)
            dcChkLst_ITDelNo = New DataColumn("ChkLst_ITDelNo", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_ITDelNo.MaxLength = 1
            Columns.Add(dcChkLst_ITDelNo)
            dcChkLst_ITDelUnNec = New DataColumn("ChkLst_ITDelUnNec", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_ITDelUnNec.MaxLength = 1
            Columns.Add(dcChkLst_ITDelUnNec)
            dcChkLst_ImpDelYes = New DataColumn("ChkLst_ImpDelYes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_ImpDelYes.MaxLength = 1
            Columns.Add(dcChkLst_ImpDelYes)
            dcChkLst_ImpDelNo = New DataColumn("ChkLst_ImpDelNo", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_ImpDelNo.MaxLength = 1
            Columns.Add(dcChkLst_ImpDelNo)
            dcChkLst_ImpDelUnNec = New DataColumn("ChkLst_ImpDelUnNec", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_ImpDelUnNec.MaxLength = 1
            Columns.Add(dcChkLst_ImpDelUnNec)
            dcChkLst_FirDelYes = New DataColumn("ChkLst_FirDelYes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_FirDelYes.MaxLength = 1
            Columns.Add(dcChkLst_FirDelYes)
            dcChkLst_FirDelNo = New DataColumn("ChkLst_FirDelNo", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_FirDelNo.MaxLength = 1
            Columns.Add(dcChkLst_FirDelNo)
            dcChkLst_FirDelUnNec = New DataColumn("ChkLst_FirDelUnNec", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_FirDelUnNec.MaxLength = 1
            Columns.Add(dcChkLst_FirDelUnNec)
            dcChkLst_FirRifYes = New DataColumn("ChkLst_FirRifYes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_FirRifYes.MaxLength = 1
            Columns.Add(dcChkLst_FirRifYes)
            dcChkLst_FirRifNo = New DataColumn("ChkLst_FirRifNo", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_FirRifNo.MaxLength = 1
            Columns.Add(dcChkLst_FirRifNo)
            dcChkLst_FirRifUnNec = New DataColumn("ChkLst_FirRifUnNec", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_FirRifUnNec.MaxLength = 1
            Columns.Add(dcChkLst_FirRifUnNec)
            dcChkLst_StaDelYes = New DataColumn("ChkLst_StaDelYes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_StaDelYes.MaxLength = 1
            Columns.Add(dcChkLst_StaDelYes)
            dcChkLst_StaDelNo = New DataColumn("ChkLst_StaDelNo", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_StaDelNo.MaxLength = 1
            Columns.Add(dcChkLst_StaDelNo)
            dcChkLst_StaDelUnNec = New DataColumn("ChkLst_StaDelUnNec", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_StaDelUnNec.MaxLength = 1
            Columns.Add(dcChkLst_StaDelUnNec)
            dcChkLst_StaRifYes = New DataColumn("ChkLst_StaRifYes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_StaRifYes.MaxLength = 1
            Columns.Add(dcChkLst_StaRifYes)
            dcChkLst_StaRifNo = New DataColumn("ChkLst_StaRifNo", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_StaRifNo.MaxLength = 1
            Columns.Add(dcChkLst_StaRifNo)
            dcChkLst_StaRifUnNec = New DataColumn("ChkLst_StaRifUnNec", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_StaRifUnNec.MaxLength = 1
            Columns.Add(dcChkLst_StaRifUnNec)
            dcChkLst_PosRifYes = New DataColumn("ChkLst_PosRifYes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_PosRifYes.MaxLength = 1
            Columns.Add(dcChkLst_PosRifYes)
            dcChkLst_PosRifNo = New DataColumn("ChkLst_PosRifNo", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_PosRifNo.MaxLength = 1
            Columns.Add(dcChkLst_PosRifNo)
            dcChkLst_PosRifUnNec = New DataColumn("ChkLst_PosRifUnNec", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_PosRifUnNec.MaxLength = 1
            Columns.Add(dcChkLst_PosRifUnNec)
            ' ChkLst_Del is separate from the LasDelega flags and from the RichDel and CompDel
            ' columns.
            dcChkLst_DelYes = New DataColumn("ChkLst_DelYes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_DelYes.MaxLength = 1
            Columns.Add(dcChkLst_DelYes)
            dcChkLst_DelNo = New DataColumn("ChkLst_DelNo", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_DelNo.MaxLength = 1
            Columns.Add(dcChkLst_DelNo)
            dcChkLst_DelUnNec = New DataColumn("ChkLst_DelUnNec", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_DelUnNec.MaxLength = 1
            Columns.Add(dcChkLst_DelUnNec)
            ' BarISARH is a single one-character flag, not part of a checklist triple.
            dcBarISARH = New DataColumn("BarISARH", GetType(String), Nothing, System.Data.MappingType.Element)
            dcBarISARH.MaxLength = 1
            Columns.Add(dcBarISARH)
            ' DatVarF24/OraVarF24 and Var_DataF24/Var_OraF24 are two separate date/time pairs with
            ' the same 8/6 widths. Writing to one pair leaves the other unchanged.
            dcDatVarF24 = New DataColumn("DatVarF24", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDatVarF24.MaxLength = 8
            Columns.Add(dcDatVarF24)
            dcOraVarF24 = New DataColumn("OraVarF24", GetType(String), Nothing, System.Data.MappingType.Element)
            dcOraVarF24.MaxLength = 6
            Columns.Add(dcOraVarF24)
            dcRettPrimaPres = New DataColumn("RettPrimaPres", GetType(String), Nothing, System.Data.MappingType.Element)
            ' RettPrimaPres and Rettificativa730, added later, are separate columns: this one is a
            ' one-character string and the other is Int16.
            dcRettPrimaPres.MaxLength = 1
            Columns.Add(dcRettPrimaPres)
            dcIntErroriCont = New DataColumn("IntErroriCont", GetType(String), Nothing, System.Data.MappingType.Element)
            ' IntErroriCont is a one-character flag. NumModErrCont, added later, is an Int16 count
            ' with no link to it.
            dcIntErroriCont.MaxLength = 1
            Columns.Add(dcIntErroriCont)
            dcVar_DataF24 = New DataColumn("Var_DataF24", GetType(String), Nothing, System.Data.MappingType.Element)
            ' Var_DataF24 and Var_OraF24 follow the Var_ form with no underscore before the
            ' suffix, like Var_DataPre.
            dcVar_DataF24.MaxLength = 8
            Columns.Add(dcVar_DataF24)
            dcVar_OraF24 = New DataColumn("Var_OraF24", GetType(String), Nothing, System.Data.MappingType.Element)
            dcVar_OraF24.MaxLength = 6
            Columns.Add(dcVar_OraF24)
            ' NoTrasfDaF24 and TrasfDaF24Avvenuto are independent one-character columns. Nothing
            ' here prevents both being set.
            dcNoTrasfDaF24 = New DataColumn("NoTrasfDaF24", GetType(String), Nothing, System.Data.MappingType.Element)
            dcNoTrasfDaF24.MaxLength = 1
            Columns.Add(dcNoTrasfDaF24)
            dcTrasfDaF24Avvenuto = New DataColumn("TrasfDaF24Avvenuto", GetType(String), Nothing, System.Data.MappingType.Element)
            dcTrasfDaF24Avvenuto.MaxLength = 1
            Columns.Add(dcTrasfDaF24Avvenuto)
            ' CalcoloConv is Int16. DatVarConv/OraVarConv and ProvConv are separate columns, and
            ' no expression ties them to it.
            dcCalcoloConv = New DataColumn("CalcoloConv", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCalcoloConv)
            ' Dich_CS allows 4 characters and Archivio_CS allows 3, the same widths as ChiavePadre
            ' and Sys_NumArc. A value taken from either key column therefore fits here. Changing
            ' the key widths without these would let a key value exceed MaxLength here.
            dcDich_CS = New DataColumn("Dich_CS", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDich_CS.MaxLength = 4
            Columns.Add(dcDich_CS)
            dcArchivio_CS = New DataColumn("Archivio_CS", GetType(String), Nothing, System.Data.MappingType.Element)
            dcArchivio_CS.MaxLength = 3
            Columns.Add(dcArchivio_CS)
            ' Rettificativa730 and ProvConv are Int16 and accept DBNull when unset.
            dcRettificativa730 = New DataColumn("Rettificativa730", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcRettificativa730)
            dcProvConv = New DataColumn("ProvConv", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcProvConv)
            dcDatVarConv = New DataColumn("DatVarConv", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDatVarConv.MaxLength = 8
            Columns.Add(dcDatVarConv)
            dcOraVarConv = New DataColumn("OraVarConv", GetType(String), Nothing, System.Data.MappingType.Element)
            dcOraVarConv.MaxLength = 6
            Columns.Add(dcOraVarConv)
            dcDatVarPaghe = New DataColumn("DatVarPaghe", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDatVarPaghe.MaxLength = 8
            Columns.Add(dcDatVarPaghe)
            dcOraVarPaghe = New DataColumn("OraVarPaghe", GetType(String), Nothing, System.Data.MappingType.Element)
            dcOraVarPaghe.MaxLength = 6
            Columns.Add(dcOraVarPaghe)
            ' PeriodoUtDal and PeriodoUtAl each allow 6 characters, narrower than the 8-character
            ' date columns. An 8-character date string is rejected here.
            dcPeriodoUtDal = New DataColumn("PeriodoUtDal", GetType(String), Nothing, System.Data.MappingType.Element)
            dcPeriodoUtDal.MaxLength = 6
            Columns.Add(dcPeriodoUtDal)
            dcPeriodoUtAl = New DataColumn("PeriodoUtAl", GetType(String), Nothing, System.Data.MappingType.Element)
            dcPeriodoUtAl.MaxLength = 6
            Columns.Add(dcPeriodoUtAl)
            dcImprGiovMob = New DataColumn("ImprGiovMob", GetType(String), Nothing, System.Data.MappingType.Element)
            dcImprGiovMob.MaxLength = 1
            Columns.Add(dcImprGiovMob)
            dcInvioComTel = New DataColumn("InvioComTel", GetType(String), Nothing, System.Data.MappingType.Element)
            ' InvioComTel and RicezComTel are separate from InvioAvviso and RicezAvviso, and all
            ' four flags are set independently.
            dcInvioComTel.MaxLength = 1
            Columns.Add(dcInvioComTel)
            dcRicezComTel = New DataColumn("RicezComTel", GetType(String), Nothing, System.Data.MappingType.Element)
            dcRicezComTel.MaxLength = 1
            Columns.Add(dcRicezComTel)
            dcAssenzaStudiCompF = New DataColumn("AssenzaStudiCompF", GetType(String), Nothing, System.Data.MappingType.Element)
            dcAssenzaStudiCompF.MaxLength = 1
            Columns.Add(dcAssenzaStudiCompF)
            dcAssenzaStudiCompG = New DataColumn("AssenzaStudiCompG", GetType(String), Nothing, System.Data.MappingType.Element)
            dcAssenzaStudiCompG.MaxLength = 1
            Columns.Add(dcAssenzaStudiCompG)
            ' ChkLst_TraImpCalc is Int16, unlike every other ChkLst_ column, which is a
            ' one-character string. Reading it as String with DirectCast throws
            ' InvalidCastException.
            dcChkLst_TraImpCalc = New DataColumn("ChkLst_TraImpCalc", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcChkLst_TraImpCalc)
            ' CodFisInt allows 16 characters, CognomeInt 60 and NomeInt 20. These widths differ
            ' from the AssCulturale2 columns further down, where the surname limit is 24.
            dcCodFisInt = New DataColumn("CodFisInt", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCodFisInt.MaxLength = 16
            Columns.Add(dcCodFisInt)
            dcCognomeInt = New DataColumn("CognomeInt", GetType(String), Nothing, System.Data.MappingType.Element)
            ' With a limit of 60, a 61-character surname is rejected.
            dcCognomeInt.MaxLength = 60
            Columns.Add(dcCognomeInt)
            dcNomeInt = New DataColumn("NomeInt", GetType(String), Nothing, System.Data.MappingType.Element)
            ' NomeInt and NomeAssCulturale2 both allow 20 characters, so a given name copies
            ' between them without hitting MaxLength. The surname columns do not share this
            ' property.
            dcNomeInt.MaxLength = 20
            Columns.Add(dcNomeInt)
            ' FirmaInt is Int16 although TitoloInt, right after it, is an 8-character string.
            dcFirmaInt = New DataColumn("FirmaInt", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcFirmaInt)
            dcTitoloInt = New DataColumn("TitoloInt", GetType(String), Nothing, System.Data.MappingType.Element)
            dcTitoloInt.MaxLength = 8
            Columns.Add(dcTitoloInt)
            dcOld_Vers = New DataColumn("Old_Vers", GetType(String), Nothing, System.Data.MappingType.Element)
            ' The Old_ columns use an underscore after the prefix and cover fewer suffixes than
            ' Rich*: there is no Old_Ere, Old_Acconti or Old_Del. Building "Old_" & suffix from
            ' the Rich* list reaches names that do not exist for those three.
            dcOld_Vers.MaxLength = 1
            Columns.Add(dcOld_Vers)
            dcOld_Fam = New DataColumn("Old_Fam", GetType(String), Nothing, System.Data.MappingType.Element)
            dcOld_Fam.MaxLength = 1
            Columns.Add(dcOld_Fam)
            dcOld_Quo = New DataColumn("Old_Quo", GetType(String), Nothing, System.Data.MappingType.Element)
            dcOld_Quo.MaxLength = 1
            Columns.Add(dcOld_Quo)
            dcOld_AC = New DataColumn("Old_AC", GetType(String), Nothing, System.Data.MappingType.Element)
            dcOld_AC.MaxLength = 1
            Columns.Add(dcOld_AC)
            dcOld_A = New DataColumn("Old_A", GetType(String), Nothing, System.Data.MappingType.Element)
            dcOld_A.MaxLength = 1
            Columns.Add(dcOld_A)
            dcOld_B = New DataColumn("Old_B", GetType(String), Nothing, System.Data.MappingType.Element)
            dcOld_B.MaxLength = 1
            Columns.Add(dcOld_B)
            dcOld_C = New DataColumn("Old_C", GetType(String), Nothing, System.Data.MappingType.Element)
            dcOld_C.MaxLength = 1
            Columns.Add(dcOld_C)
            dcOld_D = New DataColumn("Old_D", GetType(String), Nothing, System.Data.MappingType.Element)
            dcOld_D.MaxLength = 1
            Columns.Add(dcOld_D)
            dcOld_E = New DataColumn("Old_E", GetType(String), Nothing, System.Data.MappingType.Element)
            dcOld_E.MaxLength = 1
            Columns.Add(dcOld_E)
            dcOld_F = New DataColumn("Old_F", GetType(String), Nothing, System.Data.MappingType.Element)
            dcOld_F.MaxLength = 1
            Columns.Add(dcOld_F)
            dcOld_G = New DataColumn("Old_G", GetType(String), Nothing, System.Data.MappingType.Element)
            dcOld_G.MaxLength = 1
            Columns.Add(dcOld_G)
            dcOld_H = New DataColumn("Old_H", GetType(String), Nothing, System.Data.MappingType.Element)
            dcOld_H.MaxLength = 1
            Columns.Add(dcOld_H)
            dcOld_L = New DataColumn("Old_L", GetType(String), Nothing, System.Data.MappingType.Element)
            dcOld_L.MaxLength = 1
            Columns.Add(dcOld_L)
            dcOld_M = New DataColumn("Old_M", GetType(String), Nothing, System.Data.MappingType.Element)
            dcOld_M.MaxLength = 1
            Columns.Add(dcOld_M)
            dcOld_N = New DataColumn("Old_N", GetType(String), Nothing, System.Data.MappingType.Element)
            dcOld_N.MaxLength = 1
            Columns.Add(dcOld_N)
            dcOld_P = New DataColumn("Old_P", GetType(String), Nothing, System.Data.MappingType.Element)
            dcOld_P.MaxLength = 1
            Columns.Add(dcOld_P)
            dcOld_Q = New DataColumn("Old_Q", GetType(String), Nothing, System.Data.MappingType.Element)
            dcOld_Q.MaxLength = 1
            Columns.Add(dcOld_Q)
            dcOld_R = New DataColumn("Old_R", GetType(String), Nothing, System.Data.MappingType.Element)
            dcOld_R.MaxLength = 1
            Columns.Add(dcOld_R)
            dcOld_S = New DataColumn("Old_S", GetType(String), Nothing, System.Data.MappingType.Element)
            dcOld_S.MaxLength = 1
            Columns.Add(dcOld_S)
            dcOld_T = New DataColumn("Old_T", GetType(String), Nothing, System.Data.MappingType.Element)
            dcOld_T.MaxLength = 1
            Columns.Add(dcOld_T)
            dcOld_U = New DataColumn("Old_U", GetType(String), Nothing, System.Data.MappingType.Element)
            dcOld_U.MaxLength = 1
            Columns.Add(dcOld_U)
            dcOld_W = New DataColumn("Old_W", GetType(String), Nothing, System.Data.MappingType.Element)
            dcOld_W.MaxLength = 1
            Columns.Add(dcOld_W)
            dcOld_X = New DataColumn("Old_X", GetType(String), Nothing, System.Data.MappingType.Element)
            dcOld_X.MaxLength = 1
            Columns.Add(dcOld_X)
            dcOld_Ivs = New DataColumn("Old_Ivs", GetType(String), Nothing, System.Data.MappingType.Element)
            dcOld_Ivs.MaxLength = 1
            Columns.Add(dcOld_Ivs)
            dcOld_ConPro = New DataColumn("Old_ConPro", GetType(String), Nothing, System.Data.MappingType.Element)
            dcOld_ConPro.MaxLength = 1
            Columns.Add(dcOld_ConPro)
            dcOld_FC = New DataColumn("Old_FC", GetType(String), Nothing, System.Data.MappingType.Element)
            dcOld_FC.MaxLength = 1
            Columns.Add(dcOld_FC)
            dcOld_CE = New DataColumn("Old_CE", GetType(String), Nothing, System.Data.MappingType.Element)
            dcOld_CE.MaxLength = 1
            Columns.Add(dcOld_CE)
            ' Old_Comp matches RichComp and CompComp by name, but no rule copies values among
            ' them.
            dcOld_Comp = New DataColumn("Old_Comp", GetType(String), Nothing, System.Data.MappingType.Element)
            dcOld_Comp.MaxLength = 1
            Columns.Add(dcOld_Comp)
            dcOld_LM = New DataColumn("Old_LM", GetType(String), Nothing, System.Data.MappingType.Element)
            dcOld_LM.MaxLength = 1
            Columns.Add(dcOld_LM)
            ' Old_Autocerti has a Comp counterpart, CompAutocerti, but no Rich one.
            dcOld_Autocerti = New DataColumn("Old_Autocerti", GetType(String), Nothing, System.Data.MappingType.Element)
            dcOld_Autocerti.MaxLength = 1
            Columns.Add(dcOld_Autocerti)
            dcOld_VO = New DataColumn("Old_VO", GetType(String), Nothing, System.Data.MappingType.Element)
            dcOld_VO.MaxLength = 1
            Columns.Add(dcOld_VO)
            dcOld_DI = New DataColumn("Old_DI", GetType(String), Nothing, System.Data.MappingType.Element)
            dcOld_DI.MaxLength = 1
            Columns.Add(dcOld_DI)
            dcOld_xMille = New DataColumn("Old_xMille", GetType(String), Nothing, System.Data.MappingType.Element)
            dcOld_xMille.MaxLength = 1
            Columns.Add(dcOld_xMille)
            dcOld_TR = New DataColumn("Old_TR", GetType(String), Nothing, System.Data.MappingType.Element)
            dcOld_TR.MaxLength = 1
            Columns.Add(dcOld_TR)
            dcOld_DirCam = New DataColumn("Old_DirCam", GetType(String), Nothing, System.Data.MappingType.Element)
            dcOld_DirCam.MaxLength = 1
            Columns.Add(dcOld_DirCam)
            dcOld_LC = New DataColumn("Old_LC", GetType(String), Nothing, System.Data.MappingType.Element)
            dcOld_LC.MaxLength = 1
            Columns.Add(dcOld_LC)
            ' Old_NR closes the Old_ run, and CompEC follows directly.
            dcOld_NR = New DataColumn("Old_NR", GetType(String), Nothing, System.Data.MappingType.Element)
            dcOld_NR.MaxLength = 1
            Columns.Add(dcOld_NR)
            ' CompEC is added here, away from the Comp* block. A range of ordinals over that block
            ' does not include it.
            dcCompEC = New DataColumn("CompEC", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCompEC.MaxLength = 1
            Columns.Add(dcCompEC)
            ' NumModErrCont is Int16. ImpTelem after it is a one-character string.
            dcNumModErrCont = New DataColumn("NumModErrCont", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumModErrCont)
            dcImpTelem = New DataColumn("ImpTelem", GetType(String), Nothing, System.Data.MappingType.Element)
            dcImpTelem.MaxLength = 1
            Columns.Add(dcImpTelem)
            dcDichStudiChiusa = New DataColumn("DichStudiChiusa", GetType(String), Nothing, System.Data.MappingType.Element)
            ' The three DichStudi* flags are independent one-character columns. Setting
            ' DichStudiChiusa does not change DichStudiStampata.
            dcDichStudiChiusa.MaxLength = 1
            Columns.Add(dcDichStudiChiusa)
            ' The column name is spelled "DichStudiAnamalia". A lookup with any other spelling
            ' finds no column.
            dcDichStudiAnamalia = New DataColumn("DichStudiAnamalia", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDichStudiAnamalia.MaxLength = 1
            Columns.Add(dcDichStudiAnamalia)
            dcDichStudiStampata = New DataColumn("DichStudiStampata", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDichStudiStampata.MaxLength = 1
            Columns.Add(dcDichStudiStampata)
            ' Scelta2 holds up to 3 characters and DescrScelta2 up to 50. SceltaAnomalie2 after
            ' them is Int16.
            dcScelta2 = New DataColumn("Scelta2", GetType(String), Nothing, System.Data.MappingType.Element)
            dcScelta2.MaxLength = 3
            Columns.Add(dcScelta2)
            dcDescrScelta2 = New DataColumn("DescrScelta2", GetType(String), Nothing, System.Data.MappingType.Element)
            ' With a limit of 50, a 51-character description is rejected, while Scelta2 itself
            ' allows only 3 characters.
            dcDescrScelta2.MaxLength = 50
            Columns.Add(dcDescrScelta2)
            dcSceltaAnomalie2 = New DataColumn("SceltaAnomalie2", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcSceltaAnomalie2)
            ' TipoPres2, NumProtTel1_2, NumProtTel2_2, GiaScar2 and DatPresenta2 repeat the types
            ' and widths of TipoPres, NumProtTel1, NumProtTel2, GiaScar and DatPresenta. Any value
            ' valid in the first set fits the second.
            dcTipoPres2 = New DataColumn("TipoPres2", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTipoPres2)
            dcNumProtTel1_2 = New DataColumn("NumProtTel1_2", GetType(String), Nothing, System.Data.MappingType.Element)
            dcNumProtTel1_2.MaxLength = 17
            Columns.Add(dcNumProtTel1_2)
            dcNumProtTel2_2 = New DataColumn("NumProtTel2_2", GetType(String), Nothing, System.Data.MappingType.Element)
            dcNumProtTel2_2.MaxLength = 6
            Columns.Add(dcNumProtTel2_2)
            dcGiaScar2 = New DataColumn("GiaScar2", GetType(String), Nothing, System.Data.MappingType.Element)
            dcGiaScar2.MaxLength = 1
            Columns.Add(dcGiaScar2)
            dcDatPresenta2 = New DataColumn("DatPresenta2", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDatPresenta2.MaxLength = 8
            Columns.Add(dcDatPresenta2)
            dcDichOrdInt730 = New DataColumn("DichOrdInt730", GetType(String), Nothing, System.Data.MappingType.Element)
            ' DichOrdInt730 and DichTrasf730, added later, are separate flags.
            dcDichOrdInt730.MaxLength = 1
            Columns.Add(dcDichOrdInt730)
            ' Calcolo_FRedditi and Anomalia_2_5_8 are Int16. Anomalia_2_5_8 is separate from the
            ' one-character Las_2_5_8 column.
            dcCalcolo_FRedditi = New DataColumn("Calcolo_FRedditi", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCalcolo_FRedditi)
            dcAnomalia_2_5_8 = New DataColumn("Anomalia_2_5_8", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcAnomalia_2_5_8)
            ' CodFisSosCU allows 16 characters, the same as CodFisInt.
            dcCodFisSosCU = New DataColumn("CodFisSosCU", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCodFisSosCU.MaxLength = 16
            Columns.Add(dcCodFisSosCU)
            dcRegimeForfettario = New DataColumn("RegimeForfettario", GetType(String), Nothing, System.Data.MappingType.Element)
            dcRegimeForfettario.MaxLength = 1
            Columns.Add(dcRegimeForfettario)
            ' CodFisAssCulturale2 allows 16 characters, CognomeAssCulturale2 24 and
            ' NomeAssCulturale2 20. A surname that fits CognomeInt (60) can be too long here. For
            ' example, a 30-character surname is accepted there and rejected here.
            dcCodFisAssCulturale2 = New DataColumn("CodFisAssCulturale2", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCodFisAssCulturale2.MaxLength = 16
            Columns.Add(dcCodFisAssCulturale2)
            dcCognomeAssCulturale2 = New DataColumn("CognomeAssCulturale2", GetType(String), Nothing, System.Data.MappingType.Element)
            ' With a limit of 24, a 25-character surname is rejected.
            dcCognomeAssCulturale2.MaxLength = 24
            Columns.Add(dcCognomeAssCulturale2)
            dcNomeAssCulturale2 = New DataColumn("NomeAssCulturale2", GetType(String), Nothing, System.Data.MappingType.Element)
            dcNomeAssCulturale2.MaxLength = 20
            Columns.Add(dcNomeAssCulturale2)
            ' The four CodFis*5 columns allow 11 characters. A 16-character value that fits
            ' CodFisInt is rejected here with ArgumentException.
            dcCodFisSostVol5 = New DataColumn("CodFisSostVol5", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCodFisSostVol5.MaxLength = 11
            Columns.Add(dcCodFisSostVol5)
            dcCodFisRicScienti5 = New DataColumn("CodFisRicScienti5", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCodFisRicScienti5.MaxLength = 11
            Columns.Add(dcCodFisRicScienti5)
            dcCodFisRicSani5 = New DataColumn("CodFisRicSani5", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCodFisRicSani5.MaxLength = 11
            Columns.Add(dcCodFisRicSani5)
            dcCodFisSostSport5 = New DataColumn("CodFisSostSport5", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCodFisSostSport5.MaxLength = 11
            Columns.Add(dcCodFisSostSport5)
            ' AreeProtetteCF shares the 11-character width with the CodFis*5 columns and
            ' IndicazioneCF.
            dcAreeProtetteCF = New DataColumn("AreeProtetteCF", GetType(String), Nothing, System.Data.MappingType.Element)
            dcAreeProtetteCF.MaxLength = 11
            Columns.Add(dcAreeProtetteCF)
            dcPartitoPolitico2 = New DataColumn("PartitoPolitico2", GetType(String), Nothing, System.Data.MappingType.Element)
            dcPartitoPolitico2.MaxLength = 1
            Columns.Add(dcPartitoPolitico2)
            dcStabOrg = New DataColumn("StabOrg", GetType(String), Nothing, System.Data.MappingType.Element)
            dcStabOrg.MaxLength = 1
            Columns.Add(dcStabOrg)
            dcDicCompilata = New DataColumn("DicCompilata", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDicCompilata.MaxLength = 1
            Columns.Add(dcDicCompilata)
            ' TraIva returns to the three-column checklist form. DatVarTraIva/OraVarTraIva and
            ' DatVarTraColl/OraVarTraColl that follow are 8/6 date/time pairs.
            dcChkLst_TraIvaYes = New DataColumn("ChkLst_TraIvaYes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_TraIvaYes.MaxLength = 1
            Columns.Add(dcChkLst_TraIvaYes)
            dcChkLst_TraIvaNo = New DataColumn("ChkLst_TraIvaNo", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_TraIvaNo.MaxLength = 1
            Columns.Add(dcChkLst_TraIvaNo)
            dcChkLst_TraIvaUnNec = New DataColumn("ChkLst_TraIvaUnNec", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_TraIvaUnNec.MaxLength = 1
            Columns.Add(dcChkLst_TraIvaUnNec)
            dcDatVarTraIva = New DataColumn("DatVarTraIva", GetType(String), Nothing, System.Data.MappingType.Element)
            ' DatVarTraIva/OraVarTraIva and DatVarTraColl/OraVarTraColl are separate pairs.
            ' Writing one pair does not touch the other.
            dcDatVarTraIva.MaxLength = 8
            Columns.Add(dcDatVarTraIva)
            dcOraVarTraIva = New DataColumn("OraVarTraIva", GetType(String), Nothing, System.Data.MappingType.Element)
            dcOraVarTraIva.MaxLength = 6
            Columns.Add(dcOraVarTraIva)
            dcDatVarTraColl = New DataColumn("DatVarTraColl", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDatVarTraColl.MaxLength = 8
            Columns.Add(dcDatVarTraColl)
            dcOraVarTraColl = New DataColumn("OraVarTraColl", GetType(String), Nothing, System.Data.MappingType.Element)
            dcOraVarTraColl.MaxLength = 6
            Columns.Add(dcOraVarTraColl)
            ' CodFisBenErrato is a one-character flag, not a code: its MaxLength is 1, unlike the
            ' 11- and 16-character CodFis* columns.
            dcCodFisBenErrato = New DataColumn("CodFisBenErrato", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCodFisBenErrato.MaxLength = 1
            Columns.Add(dcCodFisBenErrato)
            ' Infedele is Int16 and accepts DBNull.
            dcInfedele = New DataColumn("Infedele", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcInfedele)
            dcCollegamentoStudi = New DataColumn("CollegamentoStudi", GetType(String), Nothing, System.Data.MappingType.Element)
            ' CollegamentoStudi is separate from the Var_*_Studi columns and from DicErrStudi.
            dcCollegamentoStudi.MaxLength = 1
            Columns.Add(dcCollegamentoStudi)
            dcChkLst_RegCSYes = New DataColumn("ChkLst_RegCSYes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_RegCSYes.MaxLength = 1
            Columns.Add(dcChkLst_RegCSYes)
            dcChkLst_RegCSNo = New DataColumn("ChkLst_RegCSNo", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_RegCSNo.MaxLength = 1
            Columns.Add(dcChkLst_RegCSNo)
            dcChkLst_RegCSUnNec = New DataColumn("ChkLst_RegCSUnNec", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_RegCSUnNec.MaxLength = 1
            Columns.Add(dcChkLst_RegCSUnNec)
            ' StatoMessaggiRedd is Int16 and sits apart from the StatoMessaggi* block further
            ' down.
            dcStatoMessaggiRedd = New DataColumn("StatoMessaggiRedd", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcStatoMessaggiRedd)
            ' NoStudiCompG and NoStudiCompF are added in G-then-F order. AssenzaStudiCompF and
            ' AssenzaStudiCompG earlier are added in F-then-G order. Positional pairing between
            ' the two sets would swap them.
            dcNoStudiCompG = New DataColumn("NoStudiCompG", GetType(String), Nothing, System.Data.MappingType.Element)
            dcNoStudiCompG.MaxLength = 1
            Columns.Add(dcNoStudiCompG)
            dcNoStudiCompF = New DataColumn("NoStudiCompF", GetType(String), Nothing, System.Data.MappingType.Element)
            dcNoStudiCompF.MaxLength = 1
            Columns.Add(dcNoStudiCompF)
            ' From LibriCont to VistoCon, each checklist item has only Yes and No columns, with no
            ' UnNec. Code that expects three answer columns per item must treat this run
            ' separately.
            dcChkLst_LibriContYes = New DataColumn("ChkLst_LibriContYes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_LibriContYes.MaxLength = 1
            Columns.Add(dcChkLst_LibriContYes)
            dcChkLst_LibriContNo = New DataColumn("ChkLst_LibriContNo", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_LibriContNo.MaxLength = 1
            Columns.Add(dcChkLst_LibriContNo)
            dcChkLst_LibroGiorYes = New DataColumn("ChkLst_LibroGiorYes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_LibroGiorYes.MaxLength = 1
            Columns.Add(dcChkLst_LibroGiorYes)
            dcChkLst_LibroGiorNo = New DataColumn("ChkLst_LibroGiorNo", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_LibroGiorNo.MaxLength = 1
            Columns.Add(dcChkLst_LibroGiorNo)
            dcChkLst_RegBeniYes = New DataColumn("ChkLst_RegBeniYes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_RegBeniYes.MaxLength = 1
            Columns.Add(dcChkLst_RegBeniYes)
            dcChkLst_RegBeniNo = New DataColumn("ChkLst_RegBeniNo", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_RegBeniNo.MaxLength = 1
            Columns.Add(dcChkLst_RegBeniNo)
            dcChkLst_LibroInveYes = New DataColumn("ChkLst_LibroInveYes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_LibroInveYes.MaxLength = 1
            Columns.Add(dcChkLst_LibroInveYes)
            dcChkLst_LibroInveNo = New DataColumn("ChkLst_LibroInveNo", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_LibroInveNo.MaxLength = 1
            Columns.Add(dcChkLst_LibroInveNo)
            dcChkLst_ScritContYes = New DataColumn("ChkLst_ScritContYes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_ScritContYes.MaxLength = 1
            Columns.Add(dcChkLst_ScritContYes)
            dcChkLst_ScritContNo = New DataColumn("ChkLst_ScritContNo", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_ScritContNo.MaxLength = 1
            Columns.Add(dcChkLst_ScritContNo)
            dcChkLst_RegScrittYes = New DataColumn("ChkLst_RegScrittYes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_RegScrittYes.MaxLength = 1
            Columns.Add(dcChkLst_RegScrittYes)
            dcChkLst_RegScrittNo = New DataColumn("ChkLst_RegScrittNo", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_RegScrittNo.MaxLength = 1
            Columns.Add(dcChkLst_RegScrittNo)
            ' ChkLst_RettFiscF and ChkLst_RettFiscG are two items, each with Yes and No. The
            ' letter is part of the name, not a separate column.
            dcChkLst_RettFiscFYes = New DataColumn("ChkLst_RettFiscFYes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_RettFiscFYes.MaxLength = 1
            Columns.Add(dcChkLst_RettFiscFYes)
            dcChkLst_RettFiscFNo = New DataColumn("ChkLst_RettFiscFNo", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_RettFiscFNo.MaxLength = 1
            Columns.Add(dcChkLst_RettFiscFNo)
            dcChkLst_RettFiscGYes = New DataColumn("ChkLst_RettFiscGYes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_RettFiscGYes.MaxLength = 1
            Columns.Add(dcChkLst_RettFiscGYes)
            dcChkLst_RettFiscGNo = New DataColumn("ChkLst_RettFiscGNo", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_RettFiscGNo.MaxLength = 1
            Columns.Add(dcChkLst_RettFiscGNo)
            ' The DocDedu, DocDetr and DocCred items each have only Yes and No. They are separate
            ' from the three-column ChkLst_Doc item earlier.
            dcChkLst_DocDeduYes = New DataColumn("ChkLst_DocDeduYes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_DocDeduYes.MaxLength = 1
            Columns.Add(dcChkLst_DocDeduYes)
            dcChkLst_DocDeduNo = New DataColumn("ChkLst_DocDeduNo", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_DocDeduNo.MaxLength = 1
            Columns.Add(dcChkLst_DocDeduNo)
            dcChkLst_DocDetrYes = New DataColumn("ChkLst_DocDetrYes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_DocDetrYes.MaxLength = 1
            Columns.Add(dcChkLst_DocDetrYes)
            dcChkLst_DocDetrNo = New DataColumn("ChkLst_DocDetrNo", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_DocDetrNo.MaxLength = 1
            Columns.Add(dcChkLst_DocDetrNo)
            dcChkLst_DocCredYes = New DataColumn("ChkLst_DocCredYes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_DocCredYes.MaxLength = 1
            Columns.Add(dcChkLst_DocCredYes)
            dcChkLst_DocCredNo = New DataColumn("ChkLst_DocCredNo", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_DocCredNo.MaxLength = 1
            Columns.Add(dcChkLst_DocCredNo)
            dcChkLst_CredEmergYes = New DataColumn("ChkLst_CredEmergYes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_CredEmergYes.MaxLength = 1
            Columns.Add(dcChkLst_CredEmergYes)
            dcChkLst_CredEmergNo = New DataColumn("ChkLst_CredEmergNo", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_CredEmergNo.MaxLength = 1
            Columns.Add(dcChkLst_CredEmergNo)
            dcChkLst_CompAnnoYes = New DataColumn("ChkLst_CompAnnoYes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_CompAnnoYes.MaxLength = 1
            Columns.Add(dcChkLst_CompAnnoYes)
            dcChkLst_CompAnnoNo = New DataColumn("ChkLst_CompAnnoNo", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_CompAnnoNo.MaxLength = 1
            Columns.Add(dcChkLst_CompAnnoNo)
            ' ConF24Sal and ConF24Acc are separate items with their own Yes and No columns.
            dcChkLst_ConF24SalYes = New DataColumn("ChkLst_ConF24SalYes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_ConF24SalYes.MaxLength = 1
            Columns.Add(dcChkLst_ConF24SalYes)
            dcChkLst_ConF24SalNo = New DataColumn("ChkLst_ConF24SalNo", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_ConF24SalNo.MaxLength = 1
            Columns.Add(dcChkLst_ConF24SalNo)
            dcChkLst_ConF24AccYes = New DataColumn("ChkLst_ConF24AccYes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_ConF24AccYes.MaxLength = 1
            Columns.Add(dcChkLst_ConF24AccYes)
            dcChkLst_ConF24AccNo = New DataColumn("ChkLst_ConF24AccNo", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_ConF24AccNo.MaxLength = 1
            Columns.Add(dcChkLst_ConF24AccNo)
            dcChkLst_RitenSubYes = New DataColumn("ChkLst_RitenSubYes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_RitenSubYes.MaxLength = 1
            Columns.Add(dcChkLst_RitenSubYes)
            dcChkLst_RitenSubNo = New DataColumn("ChkLst_RitenSubNo", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_RitenSubNo.MaxLength = 1
            Columns.Add(dcChkLst_RitenSubNo)
            dcChkLst_CreImpIndYes = New DataColumn("ChkLst_CreImpIndYes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_CreImpIndYes.MaxLength = 1
            Columns.Add(dcChkLst_CreImpIndYes)
            dcChkLst_CreImpIndNo = New DataColumn("ChkLst_CreImpIndNo", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_CreImpIndNo.MaxLength = 1
            Columns.Add(dcChkLst_CreImpIndNo)
            dcChkLst_PerdPregYes = New DataColumn("ChkLst_PerdPregYes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_PerdPregYes.MaxLength = 1
            Columns.Add(dcChkLst_PerdPregYes)
            dcChkLst_PerdPregNo = New DataColumn("ChkLst_PerdPregNo", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_PerdPregNo.MaxLength = 1
            Columns.Add(dcChkLst_PerdPregNo)
            dcChkLst_UtiPerPreYes = New DataColumn("ChkLst_UtiPerPreYes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_UtiPerPreYes.MaxLength = 1
            Columns.Add(dcChkLst_UtiPerPreYes)
            dcChkLst_UtiPerPreNo = New DataColumn("ChkLst_UtiPerPreNo", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_UtiPerPreNo.MaxLength = 1
            Columns.Add(dcChkLst_UtiPerPreNo)
            dcChkLst_ContrPosYes = New DataColumn("ChkLst_ContrPosYes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_ContrPosYes.MaxLength = 1
            Columns.Add(dcChkLst_ContrPosYes)
            dcChkLst_ContrPosNo = New DataColumn("ChkLst_ContrPosNo", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_ContrPosNo.MaxLength = 1
            Columns.Add(dcChkLst_ContrPosNo)
            ' The VistoCon pair ends the two-column run, and DatChkLst_Redd follows.
            dcChkLst_VistoConYes = New DataColumn("ChkLst_VistoConYes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_VistoConYes.MaxLength = 1
            Columns.Add(dcChkLst_VistoConYes)
            dcChkLst_VistoConNo = New DataColumn("ChkLst_VistoConNo", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_VistoConNo.MaxLength = 1
            Columns.Add(dcChkLst_VistoConNo)
            ' DatChkLst_Redd is an 8-character date with no time column alongside it.
            dcDatChkLst_Redd = New DataColumn("DatChkLst_Redd", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDatChkLst_Redd.MaxLength = 8
            Columns.Add(dcDatChkLst_Redd)
            ' FromPCH4 is a one-character flag. PresTardiva after it is Int16.
            dcFromPCH4 = New DataColumn("FromPCH4", GetType(String), Nothing, System.Data.MappingType.Element)
            dcFromPCH4.MaxLength = 1
            Columns.Add(dcFromPCH4)
            dcPresTardiva = New DataColumn("PresTardiva", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcPresTardiva)
            ' DatVarRXdaF24/OraVarRXdaF24 use the 8/6 widths and are separate from the other F24
            ' date/time pairs.
            dcDatVarRXdaF24 = New DataColumn("DatVarRXdaF24", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDatVarRXdaF24.MaxLength = 8
            Columns.Add(dcDatVarRXdaF24)
            dcOraVarRXdaF24 = New DataColumn("OraVarRXdaF24", GetType(String), Nothing, System.Data.MappingType.Element)
            dcOraVarRXdaF24.MaxLength = 6
            Columns.Add(dcOraVarRXdaF24)
            ' Each StatoMessaggi* column is an independent Int16 that accepts DBNull. Their
            ' suffixes are not in strict letter order (FAM and RS sit between RX and IVS), so look
            ' them up by name.
            dcStatoMessaggiDIRCAM = New DataColumn("StatoMessaggiDIRCAM", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcStatoMessaggiDIRCAM)
            ' StatoMessaggiIMP and StatoMessaggiIMPAGR are different columns. A prefix match on
            ' "StatoMessaggiIMP" returns both.
            dcStatoMessaggiIMP = New DataColumn("StatoMessaggiIMP", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcStatoMessaggiIMP)
            dcStatoMessaggiANA = New DataColumn("StatoMessaggiANA", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcStatoMessaggiANA)
            ' The R-letter suffixes here run from RA to RX without RI, RJ, RK, RO, RS or RV. RS is
            ' added after FAM, and RK and RV come later still. StatoMessaggiRI, RJ and RO do not
            ' exist at all.
            dcStatoMessaggiRA = New DataColumn("StatoMessaggiRA", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcStatoMessaggiRA)
            dcStatoMessaggiRB = New DataColumn("StatoMessaggiRB", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcStatoMessaggiRB)
            dcStatoMessaggiRC = New DataColumn("StatoMessaggiRC", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcStatoMessaggiRC)
            dcStatoMessaggiRD = New DataColumn("StatoMessaggiRD", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcStatoMessaggiRD)
            dcStatoMessaggiRE = New DataColumn("StatoMessaggiRE", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcStatoMessaggiRE)
            dcStatoMessaggiRF = New DataColumn("StatoMessaggiRF", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcStatoMessaggiRF)
            dcStatoMessaggiRG = New DataColumn("StatoMessaggiRG", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcStatoMessaggiRG)
            dcStatoMessaggiRH = New DataColumn("StatoMessaggiRH", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcStatoMessaggiRH)
            dcStatoMessaggiRL = New DataColumn("StatoMessaggiRL", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcStatoMessaggiRL)
            dcStatoMessaggiRM = New DataColumn("StatoMessaggiRM", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcStatoMessaggiRM)
            dcStatoMessaggiRN = New DataColumn("StatoMessaggiRN", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcStatoMessaggiRN)
            dcStatoMessaggiRP = New DataColumn("StatoMessaggiRP", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcStatoMessaggiRP)
            dcStatoMessaggiRQ = New DataColumn("StatoMessaggiRQ", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcStatoMessaggiRQ)
            dcStatoMessaggiRR = New DataColumn("StatoMessaggiRR", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcStatoMessaggiRR)
            dcStatoMessaggiRT = New DataColumn("StatoMessaggiRT", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcStatoMessaggiRT)
            dcStatoMessaggiRU = New DataColumn("StatoMessaggiRU", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcStatoMessaggiRU)
            dcStatoMessaggiRW = New DataColumn("StatoMessaggiRW", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcStatoMessaggiRW)
            dcStatoMessaggiRX = New DataColumn("StatoMessaggiRX", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcStatoMessaggiRX)
            dcStatoMessaggiFAM = New DataColumn("StatoMessaggiFAM", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcStatoMessaggiFAM)
            dcStatoMessaggiRS = New DataColumn("StatoMessaggiRS", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcStatoMessaggiRS)
            dcStatoMessaggiIVS = New DataColumn("StatoMessaggiIVS", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcStatoMessaggiIVS)
            dcStatoMessaggiAC = New DataColumn("StatoMessaggiAC", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcStatoMessaggiAC)
            dcStatoMessaggiFC = New DataColumn("StatoMessaggiFC", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcStatoMessaggiFC)
            dcStatoMessaggiCONTR = New DataColumn("StatoMessaggiCONTR", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcStatoMessaggiCONTR)
            dcStatoMessaggiIMPAGR = New DataColumn("StatoMessaggiIMPAGR", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcStatoMessaggiIMPAGR)
            dcStatoMessaggiCE = New DataColumn("StatoMessaggiCE", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcStatoMessaggiCE)
            dcStatoMessaggiTR = New DataColumn("StatoMessaggiTR", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcStatoMessaggiTR)
            dcStatoMessaggiLM = New DataColumn("StatoMessaggiLM", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcStatoMessaggiLM)
            ' StatoMessaggiACC and StatoMessaggiAC are different columns, and only the exact name
            ' reaches each.
            dcStatoMessaggiACC = New DataColumn("StatoMessaggiACC", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcStatoMessaggiACC)
            dcStatoMessaggiMILLE = New DataColumn("StatoMessaggiMILLE", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcStatoMessaggiMILLE)
            dcStatoMessaggiNR = New DataColumn("StatoMessaggiNR", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcStatoMessaggiNR)
            dcStatoMessaggiRV = New DataColumn("StatoMessaggiRV", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcStatoMessaggiRV)
            dcStatoMessaggiCR = New DataColumn("StatoMessaggiCR", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcStatoMessaggiCR)
            dcStatoMessaggiVERS = New DataColumn("StatoMessaggiVERS", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcStatoMessaggiVERS)
            ' RK and RV are added near the end of the run, so the ordinal order does not follow
            ' letter order.
            dcStatoMessaggiRK = New DataColumn("StatoMessaggiRK", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcStatoMessaggiRK)
            dcStatoMessaggiEC = New DataColumn("StatoMessaggiEC", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcStatoMessaggiEC)
            dcStatoMessaggiDI = New DataColumn("StatoMessaggiDI", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcStatoMessaggiDI)
            ' StatoMessaggiLC closes the main run. StatoMessaggiRedd earlier and
            ' StatoMessaggiINTCORR later lie outside it.
            dcStatoMessaggiLC = New DataColumn("StatoMessaggiLC", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcStatoMessaggiLC)
            ' DatPresDich is an 8-character date, separate from DatPresenta and DatPresenta2.
            dcDatPresDich = New DataColumn("DatPresDich", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDatPresDich.MaxLength = 8
            Columns.Add(dcDatPresDich)
            ' NumIns_RP90 is Int16, unlike several Int64 NumIns_RP* columns added earlier.
            dcNumIns_RP90 = New DataColumn("NumIns_RP90", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumIns_RP90)
            ' RichCU and CompCU are added here, far from the Rich* and Comp* blocks. Ordinal
            ' ranges over those blocks leave them out.
            dcRichCU = New DataColumn("RichCU", GetType(String), Nothing, System.Data.MappingType.Element)
            dcRichCU.MaxLength = 1
            Columns.Add(dcRichCU)
            dcCompCU = New DataColumn("CompCU", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCompCU.MaxLength = 1
            Columns.Add(dcCompCU)
            ' CasFisCU uses the three-column checklist form. DatVarCasFisCU and OraVarCasFisCU
            ' follow with the 8/6 widths.
            dcChkLst_CasFisCUYes = New DataColumn("ChkLst_CasFisCUYes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_CasFisCUYes.MaxLength = 1
            Columns.Add(dcChkLst_CasFisCUYes)
            dcChkLst_CasFisCUNo = New DataColumn("ChkLst_CasFisCUNo", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_CasFisCUNo.MaxLength = 1
            Columns.Add(dcChkLst_CasFisCUNo)
            dcChkLst_CasFisCUUnNec = New DataColumn("ChkLst_CasFisCUUnNec", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_CasFisCUUnNec.MaxLength = 1
            Columns.Add(dcChkLst_CasFisCUUnNec)
            dcDatVarCasFisCU = New DataColumn("DatVarCasFisCU", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDatVarCasFisCU.MaxLength = 8
            Columns.Add(dcDatVarCasFisCU)
            dcOraVarCasFisCU = New DataColumn("OraVarCasFisCU", GetType(String), Nothing, System.Data.MappingType.Element)
            dcOraVarCasFisCU.MaxLength = 6
            Columns.Add(dcOraVarCasFisCU)
            dcRigenerareDaCU = New DataColumn("RigenerareDaCU", GetType(String), Nothing, System.Data.MappingType.Element)
            dcRigenerareDaCU.MaxLength = 1
            Columns.Add(dcRigenerareDaCU)
            ' DatVarImpCaFi/OraVarImpCaFi and the ImpCaFi triple are separate columns from
            ' ImpCasFiscEseguito. Nothing in this table updates one when another changes.
            dcDatVarImpCaFi = New DataColumn("DatVarImpCaFi", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDatVarImpCaFi.MaxLength = 8
            Columns.Add(dcDatVarImpCaFi)
            dcOraVarImpCaFi = New DataColumn("OraVarImpCaFi", GetType(String), Nothing, System.Data.MappingType.Element)
            dcOraVarImpCaFi.MaxLength = 6
            Columns.Add(dcOraVarImpCaFi)
            dcChkLst_ImpCaFiYes = New DataColumn("ChkLst_ImpCaFiYes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_ImpCaFiYes.MaxLength = 1
            Columns.Add(dcChkLst_ImpCaFiYes)
            dcChkLst_ImpCaFiNo = New DataColumn("ChkLst_ImpCaFiNo", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_ImpCaFiNo.MaxLength = 1
            Columns.Add(dcChkLst_ImpCaFiNo)
            dcChkLst_ImpCaFiUnNec = New DataColumn("ChkLst_ImpCaFiUnNec", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_ImpCaFiUnNec.MaxLength = 1
            Columns.Add(dcChkLst_ImpCaFiUnNec)
            dcImpCasFiscEseguito = New DataColumn("ImpCasFiscEseguito", GetType(String), Nothing, System.Data.MappingType.Element)
            dcImpCasFiscEseguito.MaxLength = 1
            Columns.Add(dcImpCasFiscEseguito)
            ' StatoMessaggiINTCORR is Int16 and lies outside the main StatoMessaggi* range.
            ' CompIntCorr and RichIntCorr are one-character strings added here, apart from their
            ' blocks.
            dcStatoMessaggiINTCORR = New DataColumn("StatoMessaggiINTCORR", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcStatoMessaggiINTCORR)
            dcCompIntCorr = New DataColumn("CompIntCorr", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCompIntCorr.MaxLength = 1
            Columns.Add(dcCompIntCorr)
            dcRichIntCorr = New DataColumn("RichIntCorr", GetType(String), Nothing, System.Data.MappingType.Element)
            dcRichIntCorr.MaxLength = 1
            Columns.Add(dcRichIntCorr)
            ' ConsideraVersato is Int16 and accepts DBNull.
            dcConsideraVersato = New DataColumn("ConsideraVersato", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcConsideraVersato)
            dcDatVarAccRidPrev = New DataColumn("DatVarAccRidPrev", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDatVarAccRidPrev.MaxLength = 8
            Columns.Add(dcDatVarAccRidPrev)
            dcOraVarAccRidPrev = New DataColumn("OraVarAccRidPrev", GetType(String), Nothing, System.Data.MappingType.Element)
            dcOraVarAccRidPrev.MaxLength = 6
            Columns.Add(dcOraVarAccRidPrev)
            ' NumS_RighiS490 is added apart from the other NumS_Righi* counts, so it is outside
            ' their ordinal range.
            dcNumS_RighiS490 = New DataColumn("NumS_RighiS490", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumS_RighiS490)
            dcPresVistoSuperBonus = New DataColumn("PresVistoSuperBonus", GetType(String), Nothing, System.Data.MappingType.Element)
            dcPresVistoSuperBonus.MaxLength = 1
            Columns.Add(dcPresVistoSuperBonus)
            ' FlagEsoneroVistoConf is Int16, while EsoneroVistoConf right after it is a
            ' one-character string. No constraint keeps the two in agreement.
            dcFlagEsoneroVistoConf = New DataColumn("FlagEsoneroVistoConf", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcFlagEsoneroVistoConf)
            dcEsoneroVistoConf = New DataColumn("EsoneroVistoConf", GetType(String), Nothing, System.Data.MappingType.Element)
            dcEsoneroVistoConf.MaxLength = 1
            Columns.Add(dcEsoneroVistoConf)
            ' NumS_RighiPatentBox and NumS_RighiS147 are Int16 counts added late, outside the
            ' earlier NumS_* run.
            dcNumS_RighiPatentBox = New DataColumn("NumS_RighiPatentBox", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumS_RighiPatentBox)
            dcNumS_RighiS147 = New DataColumn("NumS_RighiS147", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumS_RighiS147)
            ' DataAcc is an 8-character date with no time companion.
            dcDataAcc = New DataColumn("DataAcc", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDataAcc.MaxLength = 8
            Columns.Add(dcDataAcc)
            ' DatVarImpPDS/OraVarImpPDS, the ImpPDS triple and ImpPDSEseguito are independent
            ' columns. Setting one does not change the others.
            dcDatVarImpPDS = New DataColumn("DatVarImpPDS", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDatVarImpPDS.MaxLength = 8
            Columns.Add(dcDatVarImpPDS)
            dcOraVarImpPDS = New DataColumn("OraVarImpPDS", GetType(String), Nothing, System.Data.MappingType.Element)
            dcOraVarImpPDS.MaxLength = 6
            Columns.Add(dcOraVarImpPDS)
            dcChkLst_ImpPDSYes = New DataColumn("ChkLst_ImpPDSYes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_ImpPDSYes.MaxLength = 1
            Columns.Add(dcChkLst_ImpPDSYes)
            dcChkLst_ImpPDSNo = New DataColumn("ChkLst_ImpPDSNo", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_ImpPDSNo.MaxLength = 1
            Columns.Add(dcChkLst_ImpPDSNo)
            dcChkLst_ImpPDSUnNec = New DataColumn("ChkLst_ImpPDSUnNec", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_ImpPDSUnNec.MaxLength = 1
            Columns.Add(dcChkLst_ImpPDSUnNec)
            dcImpPDSEseguito = New DataColumn("ImpPDSEseguito", GetType(String), Nothing, System.Data.MappingType.Element)
            dcImpPDSEseguito.MaxLength = 1
            Columns.Add(dcImpPDSEseguito)
            ' NumS_RighiS37c20 is separate from NumS_RighiS37. The names differ only by the "c20"
            ' suffix.
            dcNumS_RighiS37c20 = New DataColumn("NumS_RighiS37c20", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumS_RighiS37c20)
            ' StatoArchModRedd, StatoArchImpRedd and StatoArchProsp are Int16 and accept DBNull.
            ' DatVarArch, OraVarArch and SiglaOpArch follow with the same 8/6/10 widths as the
            ' Var_* triples, so values copy between them without exceeding MaxLength.
            dcStatoArchModRedd = New DataColumn("StatoArchModRedd", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcStatoArchModRedd)
            dcStatoArchImpRedd = New DataColumn("StatoArchImpRedd", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcStatoArchImpRedd)
            dcStatoArchProsp = New DataColumn("StatoArchProsp", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcStatoArchProsp)
            dcDatVarArch = New DataColumn("DatVarArch", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDatVarArch.MaxLength = 8
            Columns.Add(dcDatVarArch)
            dcOraVarArch = New DataColumn("OraVarArch", GetType(String), Nothing, System.Data.MappingType.Element)
            dcOraVarArch.MaxLength = 6
            Columns.Add(dcOraVarArch)
            dcSiglaOpArch = New DataColumn("SiglaOpArch", GetType(String), Nothing, System.Data.MappingType.Element)
            dcSiglaOpArch.MaxLength = 10
            Columns.Add(dcSiglaOpArch)
            ' Pubblica and Notifica are independent one-character flags.
            dcPubblica = New DataColumn("Pubblica", GetType(String), Nothing, System.Data.MappingType.Element)
            dcPubblica.MaxLength = 1
            Columns.Add(dcPubblica)
            dcNotifica = New DataColumn("Notifica", GetType(String), Nothing, System.Data.MappingType.Element)
            dcNotifica.MaxLength = 1
            Columns.Add(dcNotifica)
            ' NumS_F_ZES and NumS_G_ZES have no LM form, unlike several earlier NumS_ suffixes.
            dcNumS_F_ZES = New DataColumn("NumS_F_ZES", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumS_F_ZES)
            dcNumS_G_ZES = New DataColumn("NumS_G_ZES", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumS_G_ZES)
            ' StatoArch258 and StatoArchImp258 are Int16. They are separate from the StatoArch*
            ' columns above.
            dcStatoArch258 = New DataColumn("StatoArch258", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcStatoArch258)
            dcStatoArchImp258 = New DataColumn("StatoArchImp258", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcStatoArchImp258)
            dcDichTrasf730 = New DataColumn("DichTrasf730", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDichTrasf730.MaxLength = 1
            Columns.Add(dcDichTrasf730)
            ' NumIns_RC16 and NumIns_RC17 are Int16, while NumIns_RR_sezIII between them is Int64.
            ' The NumIns_ prefix still says nothing about the type.
            dcNumIns_RC16 = New DataColumn("NumIns_RC16", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumIns_RC16)
            dcNumS_RighiS494 = New DataColumn("NumS_RighiS494", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumS_RighiS494)
            ' NumIns_RR_sezIII is Int64 with a lower-case "sez", unlike the "Sez" used in other
            ' names. Lookups ignore the case difference, but the XML element name keeps this
            ' spelling.
            dcNumIns_RR_sezIII = New DataColumn("NumIns_RR_sezIII", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumIns_RR_sezIII)
            dcNumTSezIX = New DataColumn("NumTSezIX", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumTSezIX)
            ' IndiceISA and MediaIndISA are Decimal, so values are stored exactly in base ten,
            ' with no binary rounding of fractions. A Double assigned here is converted to
            ' Decimal. The column itself sets no precision or scale limit.
            dcIndiceISA = New DataColumn("IndiceISA", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcIndiceISA)
            ' Decimal values come back boxed as Decimal. DirectCast(row("MediaIndISA"), Double)
            ' throws InvalidCastException, while CDbl converts. Nothing here computes MediaIndISA
            ' from IndiceISA.
            dcMediaIndISA = New DataColumn("MediaIndISA", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcMediaIndISA)
            dcNumIns_RC17 = New DataColumn("NumIns_RC17", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumIns_RC17)
            ' LasDelega, LasRifiuto, LasDelegaSucc and LasRifiutoSucc are one-character flags
            ' added apart from the other Las* columns. They are independent, and nothing here
            ' stops LasDelega and LasRifiuto both being set.
            dcLasDelega = New DataColumn("LasDelega", GetType(String), Nothing, System.Data.MappingType.Element)
            dcLasDelega.MaxLength = 1
            Columns.Add(dcLasDelega)
            dcLasRifiuto = New DataColumn("LasRifiuto", GetType(String), Nothing, System.Data.MappingType.Element)
            dcLasRifiuto.MaxLength = 1
            Columns.Add(dcLasRifiuto)
            dcLasDelegaSucc = New DataColumn("LasDelegaSucc", GetType(String), Nothing, System.Data.MappingType.Element)
            dcLasDelegaSucc.MaxLength = 1
            Columns.Add(dcLasDelegaSucc)
            dcLasRifiutoSucc = New DataColumn("LasRifiutoSucc", GetType(String), Nothing, System.Data.MappingType.Element)
            dcLasRifiutoSucc.MaxLength = 1
            Columns.Add(dcLasRifiutoSucc)
            ' Sys_NumArc is the third column of the primary key and is limited to 3 characters.
            ' Unlike ChiavePadre and ChiaveCustom, it carries no "PK" tag in ExtendedProperties,
            ' yet it is just as much part of the key. The tag is not a reliable list of key
            ' columns; the constraint at the end of InitClass is.
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            ' This is the last of the three key columns to enter Columns, so the key constraint
            ' can be built only after this line. Once the key is in place, Rows.Add of a row whose
            ' three key values match an existing row throws ConstraintException. With the default
            ' CaseSensitive setting of False, values that differ only in case count as equal, so
            ' ("AB","X","001") and ("ab","x","001") collide.
            Columns.Add(dcSys_NumArc)

            ' Sys_Identity is filled by the table itself, so AllowDBNull = False does not require
            ' callers to set it. It is not part of the unique key below, so the table's own
            ' constraint does not reject two rows with the same identity value.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(Integer), Nothing, System.Data.MappingType.Element)
            ' AllowDBNull is False, so clearing the value with DBNull on an existing row throws
            ' NoNullAllowedException.
            dcSys_Identity.AllowDBNull = False
            ' AutoIncrement numbers rows within this in-memory table only. Values are handed out
            ' as rows are created for this table, and numbers are never reused. With seed 1 and
            ' step 1, three new rows get 1, 2 and 3. If the row with 2 is deleted, the next new
            ' row still gets 4.
            dcSys_Identity.AutoIncrement = True
            ' The seed and step together fix the sequence 1, 2, 3, .... A step of 2 would give 1,
            ' 3, 5. A negative step would count down from the seed.
            dcSys_Identity.AutoIncrementSeed = 1
            ' AutoIncrementStep does not accept 0. Setting it to 0 throws ArgumentException, so
            ' the step must stay non-zero.
            dcSys_Identity.AutoIncrementStep = 1
            ' Columns.Add for the identity comes after all the data columns, so it takes an
            ' ordinal after Sys_NumArc. Moving it earlier shifts every later ordinal.
            Columns.Add(dcSys_Identity)

            ' Sys_NumDic must hold a value, has no default and is not auto-numbered. Adding a row
            ' to the table without setting it throws NoNullAllowedException. Every caller that
            ' creates rows must assign it first.
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(Integer), Nothing, System.Data.MappingType.Element)
            ' Sys_NumDic is an Integer and is not part of the key. Two rows can share the same
            ' value, and any Integer, including 0 or a negative number, is accepted.
            dcSys_NumDic.AllowDBNull = False
            ' Sys_NumDic is the last column added. The constraint that follows uses only
            ' ChiavePadre, ChiaveCustom and Sys_NumArc and depends on none of this column's
            ' settings.
            Columns.Add(dcSys_NumDic)
            ' The last argument True makes this constraint the table's primary key over
            ' ChiavePadre, ChiaveCustom and Sys_NumArc, in that order. As a result, those three
            ' columns no longer accept DBNull, even though they were created nullable. Rows.Find
            ' then takes the three key values in the same order: Rows.Find(New Object() {padre,
            ' custom, numArc}).
            Constraints.Add(New UniqueConstraint("Uqc740_088", New DataColumn() {dcChiavePadre, dcChiaveCustom, dcSys_NumArc}, True))

        End Sub

    End Class

End Class
