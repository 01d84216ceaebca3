Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraIMP_Anagrafica
  Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

  Partial Public Class _IMP_088DataTable
    Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
    Implements System.Collections.IEnumerable

#Region " Scrittura ""codice"" di inizializzazione "

    ''' <summary>
    ''' Builds the whole column set and the unique key of this table in one pass. It runs once per
    ''' table instance: a second call would add columns whose names already exist, and Columns.Add
    ''' throws a DuplicateNameException for those. Ordinals follow the order of the Columns.Add
    ''' calls. Inserting or moving a column shifts the ordinal of every column after it, so any
    ''' code that reads by index would read a different column.
    ''' </summary>
    Private Sub InitClass()

      ' Every column gets a Nothing expression, so all values are stored rather than computed.
      ' MappingType.Element writes each column as a child element when the DataSet is serialized
      ' to XML. Each dc field is assigned before Columns.Add, so the field and Columns refer to
      ' the same DataColumn object.
      dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, MappingType.Element)
      ' MaxLength on a String column is checked on assignment. A longer value throws an
      ' ArgumentException and is not truncated, so a one-character column accepts at most one
      ' character.
      dcFLAG.MaxLength = 1
      ' Columns.Add ties dcFLAG to this table, and a DataColumn can belong to only one table, so
      ' the same object cannot be added to a second table while it is still in this one. If
      ' Columns is empty when InitClass starts, FLAG takes ordinal 0, and each later Add takes the
      ' next free ordinal in the order written below.
      Columns.Add(dcFLAG)
      ' DatVar holds 6 characters and OraVar holds 4. The other date and time pairs in this
      ' table hold 8 and 6. A value sized for those other pairs, for example an 8-character
      ' Var_Data value, is rejected here.
      dcDatVar = New DataColumn("DatVar", GetType(String), Nothing, MappingType.Element)
      ' Example of the length check: a six-character value such as "ABCDEF" is stored in DatVar,
      ' while "ABCDEFG" throws on assignment.
      dcDatVar.MaxLength = 6
      ' DatVar is added right after FLAG, so code that reads items by position finds it one slot
      ' after FLAG, and inserting any column between them would move it.
      Columns.Add(dcDatVar)
      ' OraVar is tied to DatVar only by name and position. Either column can hold a value while
      ' the other is DBNull, and the table never compares the two.
      dcOraVar = New DataColumn("OraVar", GetType(String), Nothing, MappingType.Element)
      dcOraVar.MaxLength = 4
      Columns.Add(dcOraVar)
      ' FlagEdit and FLAG are distinct columns with independent values. Setting one leaves the
      ' other as it was, and both start as DBNull in a new row.
      dcFlagEdit = New DataColumn("FlagEdit", GetType(String), Nothing, MappingType.Element)
      dcFlagEdit.MaxLength = 1
      Columns.Add(dcFlagEdit)
      ' ChiavePadre holds at most 6 characters and ChiaveCustom at most 3. Together with
      ' Sys_NumArc they form the unique key, so an over-long key value fails on assignment
      ' before uniqueness is ever checked.
      dcChiavePadre = New DataColumn("ChiavePadre", GetType(String), Nothing, MappingType.Element)
      ' ChiavePadre is the first of the three key columns, so it is also the first value the
      ' primary key expects when rows are searched by key.
      dcChiavePadre.MaxLength = 6
      ' The "PK" extended property is only metadata for code that reads ExtendedProperties, and
      ' ADO.NET does not enforce it. Only ChiavePadre and ChiaveCustom carry it. Sys_NumArc
      ' joins the key only through the constraint at the end of this method, so code that looks
      ' for "PK" will find two key columns, not three.
      dcChiavePadre.ExtendedProperties.Add("PK", True)
      ' The constraint at the end lists the dcChiavePadre object itself, not its name, so renaming
      ' this column later keeps it in the key.
      Columns.Add(dcChiavePadre)
      ' ChiaveCustom is the second key column and sits right after ChiavePadre, unlike Sys_NumArc,
      ' the third key column, which is added near the end of the table.
      dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(String), Nothing, MappingType.Element)
      dcChiaveCustom.MaxLength = 3
      ' ExtendedProperties is a hashtable-style collection. The value comes back as a boxed
      ' Boolean True, and calling Add again with "PK" on the same column would throw because the
      ' key already exists.
      dcChiaveCustom.ExtendedProperties.Add("PK", True)
      Columns.Add(dcChiaveCustom)
      ' Var_Data and Var_Ora, like most date and time pairs below, hold 8 and 6 characters. The
      ' pairs are independent columns, and the table does not check their content or keep them
      ' in step with each other.
      dcVar_Data = New DataColumn("Var_Data", GetType(String), Nothing, MappingType.Element)
      dcVar_Data.MaxLength = 8
      ' Only the length is checked. "ABCDEFGH" fits Var_Data just as well as any other
      ' eight-character text, because nothing here parses the content.
      Columns.Add(dcVar_Data)
      dcVar_Ora = New DataColumn("Var_Ora", GetType(String), Nothing, MappingType.Element)
      dcVar_Ora.MaxLength = 6
      ' Var_Data, Var_Ora and Var_SiglaOp occupy three consecutive ordinals. Code that copies them
      ' as a block by position relies on that order.
      Columns.Add(dcVar_Ora)
      ' The three SiglaOp columns (Var_SiglaOp, SiglaOpCtrl, SiglaOpImpCorr) all allow 10
      ' characters.
      dcVar_SiglaOp = New DataColumn("Var_SiglaOp", GetType(String), Nothing, MappingType.Element)
      ' Var_SiglaOp, SiglaOpCtrl and SiglaOpImpCorr each end a block of three, and each block uses
      ' the same 8, 6 and 10 lengths. A value that fits one block therefore fits the matching
      ' column of the others.
      dcVar_SiglaOp.MaxLength = 10
      Columns.Add(dcVar_SiglaOp)
      ' DatCtrl starts the Ctrl block directly after Var_SiglaOp. The table does not require the
      ' Ctrl values to be set together with the Var_ values, or after them.
      dcDatCtrl = New DataColumn("DatCtrl", GetType(String), Nothing, MappingType.Element)
      dcDatCtrl.MaxLength = 8
      Columns.Add(dcDatCtrl)
      dcOraCtrl = New DataColumn("OraCtrl", GetType(String), Nothing, MappingType.Element)
      dcOraCtrl.MaxLength = 6
      Columns.Add(dcOraCtrl)
      dcSiglaOpCtrl = New DataColumn("SiglaOpCtrl", GetType(String), Nothing, MappingType.Element)
      dcSiglaOpCtrl.MaxLength = 10
      ' SiglaOpCtrl is the last of the leading date, time and operator columns. From PronSta on,
      ' most columns are one-character flags.
      Columns.Add(dcSiglaOpCtrl)
      ' PronSta, DaCalcolare and the flags that follow are one-character strings that allow
      ' DBNull. An unset flag stays DBNull, not an empty string.
      dcPronSta = New DataColumn("PronSta", GetType(String), Nothing, MappingType.Element)
      dcPronSta.MaxLength = 1
      ' Reading an unset flag with CStr or DirectCast to String fails with an InvalidCastException
      ' on DBNull. Callers must check IsNull, or compare with DBNull.Value, before converting.
      Columns.Add(dcPronSta)
      dcDaCalcolare = New DataColumn("DaCalcolare", GetType(String), Nothing, MappingType.Element)
      dcDaCalcolare.MaxLength = 1
      ' DaCalcolare takes a single character like PronSta. A two-character value such as "AB"
      ' throws on assignment instead of being cut to "A".
      Columns.Add(dcDaCalcolare)
      dcR_PlusPatr = New DataColumn("R_PlusPatr", GetType(String), Nothing, MappingType.Element)
      dcR_PlusPatr.MaxLength = 1
      ' R_PlusPatr opens a run of 24 consecutive one-character R_ columns that ends at R_AltroRS.
      ' The C_ run below has the same 24 suffixes, so each C_ column sits exactly 24 ordinals
      ' after the R_ column with the same suffix.
      Columns.Add(dcR_PlusPatr)
      dcR_LeaseBack = New DataColumn("R_LeaseBack", GetType(String), Nothing, MappingType.Element)
      dcR_LeaseBack.MaxLength = 1
      ' Example of the fixed offset: R_LeaseBack is second in the R_ run and C_LeaseBack is second
      ' in the C_ run, so C_LeaseBack is 24 ordinals after R_LeaseBack.
      Columns.Add(dcR_LeaseBack)
      dcR_SoprAtt = New DataColumn("R_SoprAtt", GetType(String), Nothing, MappingType.Element)
      dcR_SoprAtt.MaxLength = 1
      Columns.Add(dcR_SoprAtt)
      dcR_SpeEs = New DataColumn("R_SpeEs", GetType(String), Nothing, MappingType.Element)
      dcR_SpeEs.MaxLength = 1
      Columns.Add(dcR_SpeEs)
      dcR_SpeStu = New DataColumn("R_SpeStu", GetType(String), Nothing, MappingType.Element)
      dcR_SpeStu.MaxLength = 1
      Columns.Add(dcR_SpeStu)
      dcR_Manut = New DataColumn("R_Manut", GetType(String), Nothing, MappingType.Element)
      dcR_Manut.MaxLength = 1
      ' Each R_ flag is independent. Setting R_Manut does not set C_Manut or C_OldManut, so
      ' keeping the groups in step is left to the code that writes them.
      Columns.Add(dcR_Manut)
      dcR_ContrLib = New DataColumn("R_ContrLib", GetType(String), Nothing, MappingType.Element)
      dcR_ContrLib.MaxLength = 1
      Columns.Add(dcR_ContrLib)
      dcR_CompAmm = New DataColumn("R_CompAmm", GetType(String), Nothing, MappingType.Element)
      dcR_CompAmm.MaxLength = 1
      Columns.Add(dcR_CompAmm)
      dcR_CompAmmCorr = New DataColumn("R_CompAmmCorr", GetType(String), Nothing, MappingType.Element)
      dcR_CompAmmCorr.MaxLength = 1
      Columns.Add(dcR_CompAmmCorr)
      dcR_ImpNoPag = New DataColumn("R_ImpNoPag", GetType(String), Nothing, MappingType.Element)
      dcR_ImpNoPag.MaxLength = 1
      Columns.Add(dcR_ImpNoPag)
      dcR_ImpCompFut = New DataColumn("R_ImpCompFut", GetType(String), Nothing, MappingType.Element)
      dcR_ImpCompFut.MaxLength = 1
      Columns.Add(dcR_ImpCompFut)
      dcR_Quiescenza = New DataColumn("R_Quiescenza", GetType(String), Nothing, MappingType.Element)
      dcR_Quiescenza.MaxLength = 1
      Columns.Add(dcR_Quiescenza)
      dcR_CompNeg = New DataColumn("R_CompNeg", GetType(String), Nothing, MappingType.Element)
      dcR_CompNeg.MaxLength = 1
      Columns.Add(dcR_CompNeg)
      dcR_RicGen = New DataColumn("R_RicGen", GetType(String), Nothing, MappingType.Element)
      dcR_RicGen.MaxLength = 1
      Columns.Add(dcR_RicGen)
      dcR_AmmAnt = New DataColumn("R_AmmAnt", GetType(String), Nothing, MappingType.Element)
      dcR_AmmAnt.MaxLength = 1
      ' In the R_ run, R_AmmAnt comes before R_UtPer. The C_Old run lists the same two suffixes
      ' the other way round.
      Columns.Add(dcR_AmmAnt)
      dcR_UtPer = New DataColumn("R_UtPer", GetType(String), Nothing, MappingType.Element)
      dcR_UtPer.MaxLength = 1
      Columns.Add(dcR_UtPer)
      dcR_PerdFis = New DataColumn("R_PerdFis", GetType(String), Nothing, MappingType.Element)
      dcR_PerdFis.MaxLength = 1
      Columns.Add(dcR_PerdFis)
      dcR_RiepFin = New DataColumn("R_RiepFin", GetType(String), Nothing, MappingType.Element)
      dcR_RiepFin.MaxLength = 1
      Columns.Add(dcR_RiepFin)
      dcR_SocNoOp = New DataColumn("R_SocNoOp", GetType(String), Nothing, MappingType.Element)
      dcR_SocNoOp.MaxLength = 1
      Columns.Add(dcR_SocNoOp)
      dcR_RivCiv = New DataColumn("R_RivCiv", GetType(String), Nothing, MappingType.Element)
      dcR_RivCiv.MaxLength = 1
      Columns.Add(dcR_RivCiv)
      dcR_FG = New DataColumn("R_FG", GetType(String), Nothing, MappingType.Element)
      dcR_FG.MaxLength = 1
      ' R_FG is the only R_ name with a two-letter suffix, so a loop that builds names as "R_" &
      ' suffix must pass exactly "FG".
      Columns.Add(dcR_FG)
      dcR_IrapUni = New DataColumn("R_IrapUni", GetType(String), Nothing, MappingType.Element)
      dcR_IrapUni.MaxLength = 1
      Columns.Add(dcR_IrapUni)
      dcR_ACE = New DataColumn("R_ACE", GetType(String), Nothing, MappingType.Element)
      dcR_ACE.MaxLength = 1
      ' R_ACE has a C_ partner but no C_Old partner. Columns("C_OldACE") returns Nothing, and
      ' row("C_OldACE") throws an ArgumentException, so a loop driven by suffixes over all three
      ' groups must handle ACE on its own.
      Columns.Add(dcR_ACE)
      dcR_AltroRS = New DataColumn("R_AltroRS", GetType(String), Nothing, MappingType.Element)
      dcR_AltroRS.MaxLength = 1
      ' R_AltroRS closes the R_ run, and the very next Add is C_PlusPatr. That adjacency is what
      ' keeps the 24-ordinal gap between R_ and C_ partners exact.
      Columns.Add(dcR_AltroRS)
      ' The C_ group repeats the names of the R_ group above, in the same order, one character
      ' each. Column names are looked up case-insensitively, but R_ and C_ names stay distinct
      ' because of their prefixes.
      dcC_PlusPatr = New DataColumn("C_PlusPatr", GetType(String), Nothing, MappingType.Element)
      dcC_PlusPatr.MaxLength = 1
      ' Example: if R_PlusPatr has ordinal n, then R_AltroRS has n + 23, C_PlusPatr has n + 24 and
      ' C_AltroRS has n + 47, the last of the 48 R_ and C_ columns in this stretch.
      Columns.Add(dcC_PlusPatr)
      dcC_LeaseBack = New DataColumn("C_LeaseBack", GetType(String), Nothing, MappingType.Element)
      dcC_LeaseBack.MaxLength = 1
      Columns.Add(dcC_LeaseBack)
      dcC_SoprAtt = New DataColumn("C_SoprAtt", GetType(String), Nothing, MappingType.Element)
      dcC_SoprAtt.MaxLength = 1
      Columns.Add(dcC_SoprAtt)
      dcC_SpeEs = New DataColumn("C_SpeEs", GetType(String), Nothing, MappingType.Element)
      dcC_SpeEs.MaxLength = 1
      Columns.Add(dcC_SpeEs)
      dcC_SpeStu = New DataColumn("C_SpeStu", GetType(String), Nothing, MappingType.Element)
      dcC_SpeStu.MaxLength = 1
      Columns.Add(dcC_SpeStu)
      dcC_Manut = New DataColumn("C_Manut", GetType(String), Nothing, MappingType.Element)
      dcC_Manut.MaxLength = 1
      Columns.Add(dcC_Manut)
      dcC_ContrLib = New DataColumn("C_ContrLib", GetType(String), Nothing, MappingType.Element)
      dcC_ContrLib.MaxLength = 1
      Columns.Add(dcC_ContrLib)
      dcC_CompAmm = New DataColumn("C_CompAmm", GetType(String), Nothing, MappingType.Element)
      dcC_CompAmm.MaxLength = 1
      Columns.Add(dcC_CompAmm)
      dcC_CompAmmCorr = New DataColumn("C_CompAmmCorr", GetType(String), Nothing, MappingType.Element)
      dcC_CompAmmCorr.MaxLength = 1
      Columns.Add(dcC_CompAmmCorr)
      dcC_ImpNoPag = New DataColumn("C_ImpNoPag", GetType(String), Nothing, MappingType.Element)
      dcC_ImpNoPag.MaxLength = 1
      Columns.Add(dcC_ImpNoPag)
      dcC_ImpCompFut = New DataColumn("C_ImpCompFut", GetType(String), Nothing, MappingType.Element)
      dcC_ImpCompFut.MaxLength = 1
      Columns.Add(dcC_ImpCompFut)
      dcC_Quiescenza = New DataColumn("C_Quiescenza", GetType(String), Nothing, MappingType.Element)
      dcC_Quiescenza.MaxLength = 1
      Columns.Add(dcC_Quiescenza)
      dcC_CompNeg = New DataColumn("C_CompNeg", GetType(String), Nothing, MappingType.Element)
      dcC_CompNeg.MaxLength = 1
      Columns.Add(dcC_CompNeg)
      dcC_RicGen = New DataColumn("C_RicGen", GetType(String), Nothing, MappingType.Element)
      dcC_RicGen.MaxLength = 1
      Columns.Add(dcC_RicGen)
      dcC_AmmAnt = New DataColumn("C_AmmAnt", GetType(String), Nothing, MappingType.Element)
      dcC_AmmAnt.MaxLength = 1
      Columns.Add(dcC_AmmAnt)
      dcC_UtPer = New DataColumn("C_UtPer", GetType(String), Nothing, MappingType.Element)
      dcC_UtPer.MaxLength = 1
      Columns.Add(dcC_UtPer)
      dcC_PerdFis = New DataColumn("C_PerdFis", GetType(String), Nothing, MappingType.Element)
      dcC_PerdFis.MaxLength = 1
      Columns.Add(dcC_PerdFis)
      dcC_RiepFin = New DataColumn("C_RiepFin", GetType(String), Nothing, MappingType.Element)
      dcC_RiepFin.MaxLength = 1
      Columns.Add(dcC_RiepFin)
      dcC_SocNoOp = New DataColumn("C_SocNoOp", GetType(String), Nothing, MappingType.Element)
      dcC_SocNoOp.MaxLength = 1
      Columns.Add(dcC_SocNoOp)
      dcC_RivCiv = New DataColumn("C_RivCiv", GetType(String), Nothing, MappingType.Element)
      dcC_RivCiv.MaxLength = 1
      Columns.Add(dcC_RivCiv)
      dcC_FG = New DataColumn("C_FG", GetType(String), Nothing, MappingType.Element)
      dcC_FG.MaxLength = 1
      Columns.Add(dcC_FG)
      dcC_IrapUni = New DataColumn("C_IrapUni", GetType(String), Nothing, MappingType.Element)
      dcC_IrapUni.MaxLength = 1
      Columns.Add(dcC_IrapUni)
      dcC_ACE = New DataColumn("C_ACE", GetType(String), Nothing, MappingType.Element)
      dcC_ACE.MaxLength = 1
      Columns.Add(dcC_ACE)
      dcC_AltroRS = New DataColumn("C_AltroRS", GetType(String), Nothing, MappingType.Element)
      dcC_AltroRS.MaxLength = 1
      ' C_AltroRS ends the C_ run. TipoStampa and DisplaySt follow, so walking forward by ordinal
      ' past this point leaves the paired flag groups.
      Columns.Add(dcC_AltroRS)
      dcTipoStampa = New DataColumn("TipoStampa", GetType(String), Nothing, MappingType.Element)
      dcTipoStampa.MaxLength = 1
      ' TipoStampa takes a single character, while DisplaySt next to it allows 18.
      Columns.Add(dcTipoStampa)
      dcDisplaySt = New DataColumn("DisplaySt", GetType(String), Nothing, MappingType.Element)
      ' DisplaySt is the only 18-character column. Longer text throws on assignment.
      dcDisplaySt.MaxLength = 18
      ' Example: "ABCDEFGHIJKLMNOPQR" has exactly 18 characters and is stored in DisplaySt, while
      ' adding a 19th character makes the assignment throw.
      Columns.Add(dcDisplaySt)
      ' Short columns get no MaxLength. Setting MaxLength on a column that is not a string type
      ' throws, so MaxLength must not be copied onto the numeric columns. Values must fit in
      ' Int16 (-32768 to 32767), and a larger number fails to convert on assignment. AllowDBNull
      ' keeps its default of True, so DBNull is allowed here.
      dcMessaggi = New DataColumn("Messaggi", GetType(Short), Nothing, MappingType.Element)
      ' Messaggi converts what it is given to Int16. The number 12 and the string "12" are both
      ' stored as 12, while 40000 or "X" is rejected with an exception. Reading an unset value
      ' with CShort throws an InvalidCastException on DBNull, so check IsNull first.
      Columns.Add(dcMessaggi)
      dcEseguiMes = New DataColumn("EseguiMes", GetType(String), Nothing, MappingType.Element)
      dcEseguiMes.MaxLength = 1
      ' EseguiMes is a one-character String beside the Short Messaggi. The table does not link
      ' their values, and copying a value between them requires a change of type.
      Columns.Add(dcEseguiMes)
      ' Both CodTabRacc columns allow 3 characters, the same as ChiaveCustom and the Altro Cod
      ' columns.
      dcCodTabRacc_Ires = New DataColumn("CodTabRacc_Ires", GetType(String), Nothing, MappingType.Element)
      dcCodTabRacc_Ires.MaxLength = 3
      ' The Ires and Irap codes are stored separately with the same 3-character limit. The table
      ' does not require both to be set, or to differ.
      Columns.Add(dcCodTabRacc_Ires)
      dcCodTabRacc_Irap = New DataColumn("CodTabRacc_Irap", GetType(String), Nothing, MappingType.Element)
      dcCodTabRacc_Irap.MaxLength = 3
      Columns.Add(dcCodTabRacc_Irap)
      dcBlackOut = New DataColumn("BlackOut", GetType(String), Nothing, MappingType.Element)
      dcBlackOut.MaxLength = 1
      ' BlackOut is another independent one-character flag with no default, so a new row holds
      ' DBNull here until it is set.
      Columns.Add(dcBlackOut)
      ' Each checklist item uses three separate one-character columns: Yes, No and UnNec. This
      ' table places no constraint between them, so any combination of the three can be stored.
      dcChkLst_ExpSc1NYes = New DataColumn("ChkLst_ExpSc1NYes", GetType(String), Nothing, MappingType.Element)
      dcChkLst_ExpSc1NYes.MaxLength = 1
      ' In every triple, Yes comes first, then No, then UnNec. The No column is therefore one
      ' ordinal after Yes and UnNec two.
      Columns.Add(dcChkLst_ExpSc1NYes)
      dcChkLst_ExpSc1NNo = New DataColumn("ChkLst_ExpSc1NNo", GetType(String), Nothing, MappingType.Element)
      dcChkLst_ExpSc1NNo.MaxLength = 1
      Columns.Add(dcChkLst_ExpSc1NNo)
      dcChkLst_ExpSc1NUnNec = New DataColumn("ChkLst_ExpSc1NUnNec", GetType(String), Nothing, MappingType.Element)
      dcChkLst_ExpSc1NUnNec.MaxLength = 1
      ' Example: Yes "X", No "X" and UnNec DBNull are stored together without error. A rule that
      ' only one of the three may be set is not enforced by this table.
      Columns.Add(dcChkLst_ExpSc1NUnNec)
      dcVar_DataExpSc1N = New DataColumn("Var_DataExpSc1N", GetType(String), Nothing, MappingType.Element)
      dcVar_DataExpSc1N.MaxLength = 8
      ' The ExpSc1N triple is followed directly by its own 8 and 6 date and time pair, which
      ' shares its suffix. Many later triples have no such pair.
      Columns.Add(dcVar_DataExpSc1N)
      dcVar_OraExpSc1N = New DataColumn("Var_OraExpSc1N", GetType(String), Nothing, MappingType.Element)
      dcVar_OraExpSc1N.MaxLength = 6
      Columns.Add(dcVar_OraExpSc1N)
      ' OpzFro begins eight bare triples in a row: OpzFro, SocNoOp, IntPass, ImpCorr, Perdite,
      ' SimIrap, DebCreV and VerQuaV. No date or time columns lie between them, so these 24
      ' columns sit at consecutive ordinals.
      dcChkLst_OpzFroYes = New DataColumn("ChkLst_OpzFroYes", GetType(String), Nothing, MappingType.Element)
      dcChkLst_OpzFroYes.MaxLength = 1
      Columns.Add(dcChkLst_OpzFroYes)
      dcChkLst_OpzFroNo = New DataColumn("ChkLst_OpzFroNo", GetType(String), Nothing, MappingType.Element)
      dcChkLst_OpzFroNo.MaxLength = 1
      Columns.Add(dcChkLst_OpzFroNo)
      dcChkLst_OpzFroUnNec = New DataColumn("ChkLst_OpzFroUnNec", GetType(String), Nothing, MappingType.Element)
      dcChkLst_OpzFroUnNec.MaxLength = 1
      Columns.Add(dcChkLst_OpzFroUnNec)
      dcChkLst_SocNoOpYes = New DataColumn("ChkLst_SocNoOpYes", GetType(String), Nothing, MappingType.Element)
      dcChkLst_SocNoOpYes.MaxLength = 1
      ' ChkLst_SocNoOp, R_SocNoOp, C_SocNoOp and C_OldSocNoOp share a suffix but are separate
      ' columns, and the table copies nothing between them.
      Columns.Add(dcChkLst_SocNoOpYes)
      dcChkLst_SocNoOpNo = New DataColumn("ChkLst_SocNoOpNo", GetType(String), Nothing, MappingType.Element)
      dcChkLst_SocNoOpNo.MaxLength = 1
      Columns.Add(dcChkLst_SocNoOpNo)
      dcChkLst_SocNoOpUnNec = New DataColumn("ChkLst_SocNoOpUnNec", GetType(String), Nothing, MappingType.Element)
      dcChkLst_SocNoOpUnNec.MaxLength = 1
      Columns.Add(dcChkLst_SocNoOpUnNec)
      dcChkLst_IntPassYes = New DataColumn("ChkLst_IntPassYes", GetType(String), Nothing, MappingType.Element)
      dcChkLst_IntPassYes.MaxLength = 1
      ' IntPass appears here and in C_OldIntPass, but there is no R_IntPass or C_IntPass, so a
      ' lookup of those names finds no column.
      Columns.Add(dcChkLst_IntPassYes)
      dcChkLst_IntPassNo = New DataColumn("ChkLst_IntPassNo", GetType(String), Nothing, MappingType.Element)
      dcChkLst_IntPassNo.MaxLength = 1
      Columns.Add(dcChkLst_IntPassNo)
      dcChkLst_IntPassUnNec = New DataColumn("ChkLst_IntPassUnNec", GetType(String), Nothing, MappingType.Element)
      dcChkLst_IntPassUnNec.MaxLength = 1
      Columns.Add(dcChkLst_IntPassUnNec)
      dcChkLst_ImpCorrYes = New DataColumn("ChkLst_ImpCorrYes", GetType(String), Nothing, MappingType.Element)
      dcChkLst_ImpCorrYes.MaxLength = 1
      ' The ChkLst_ImpCorr triple is far from the DatImpCorr, OraImpCorr and SiglaOpImpCorr block
      ' near the end. The two share only a suffix.
      Columns.Add(dcChkLst_ImpCorrYes)
      dcChkLst_ImpCorrNo = New DataColumn("ChkLst_ImpCorrNo", GetType(String), Nothing, MappingType.Element)
      dcChkLst_ImpCorrNo.MaxLength = 1
      Columns.Add(dcChkLst_ImpCorrNo)
      dcChkLst_ImpCorrUnNec = New DataColumn("ChkLst_ImpCorrUnNec", GetType(String), Nothing, MappingType.Element)
      dcChkLst_ImpCorrUnNec.MaxLength = 1
      Columns.Add(dcChkLst_ImpCorrUnNec)
      dcChkLst_PerditeYes = New DataColumn("ChkLst_PerditeYes", GetType(String), Nothing, MappingType.Element)
      dcChkLst_PerditeYes.MaxLength = 1
      Columns.Add(dcChkLst_PerditeYes)
      dcChkLst_PerditeNo = New DataColumn("ChkLst_PerditeNo", GetType(String), Nothing, MappingType.Element)
      dcChkLst_PerditeNo.MaxLength = 1
      Columns.Add(dcChkLst_PerditeNo)
      dcChkLst_PerditeUnNec = New DataColumn("ChkLst_PerditeUnNec", GetType(String), Nothing, MappingType.Element)
      dcChkLst_PerditeUnNec.MaxLength = 1
      Columns.Add(dcChkLst_PerditeUnNec)
      dcChkLst_SimIrapYes = New DataColumn("ChkLst_SimIrapYes", GetType(String), Nothing, MappingType.Element)
      dcChkLst_SimIrapYes.MaxLength = 1
      ' SimIrap has no date and time pair right after it. The Var_DataIrap and Var_OraIrap pair is
      ' added much later, after the Unico pair.
      Columns.Add(dcChkLst_SimIrapYes)
      dcChkLst_SimIrapNo = New DataColumn("ChkLst_SimIrapNo", GetType(String), Nothing, MappingType.Element)
      dcChkLst_SimIrapNo.MaxLength = 1
      Columns.Add(dcChkLst_SimIrapNo)
      dcChkLst_SimIrapUnNec = New DataColumn("ChkLst_SimIrapUnNec", GetType(String), Nothing, MappingType.Element)
      dcChkLst_SimIrapUnNec.MaxLength = 1
      Columns.Add(dcChkLst_SimIrapUnNec)
      dcChkLst_DebCreVYes = New DataColumn("ChkLst_DebCreVYes", GetType(String), Nothing, MappingType.Element)
      dcChkLst_DebCreVYes.MaxLength = 1
      Columns.Add(dcChkLst_DebCreVYes)
      dcChkLst_DebCreVNo = New DataColumn("ChkLst_DebCreVNo", GetType(String), Nothing, MappingType.Element)
      dcChkLst_DebCreVNo.MaxLength = 1
      Columns.Add(dcChkLst_DebCreVNo)
      dcChkLst_DebCreVUnNec = New DataColumn("ChkLst_DebCreVUnNec", GetType(String), Nothing, MappingType.Element)
      dcChkLst_DebCreVUnNec.MaxLength = 1
      Columns.Add(dcChkLst_DebCreVUnNec)
      dcChkLst_VerQuaVYes = New DataColumn("ChkLst_VerQuaVYes", GetType(String), Nothing, MappingType.Element)
      dcChkLst_VerQuaVYes.MaxLength = 1
      Columns.Add(dcChkLst_VerQuaVYes)
      dcChkLst_VerQuaVNo = New DataColumn("ChkLst_VerQuaVNo", GetType(String), Nothing, MappingType.Element)
      dcChkLst_VerQuaVNo.MaxLength = 1
      Columns.Add(dcChkLst_VerQuaVNo)
      dcChkLst_VerQuaVUnNec = New DataColumn("ChkLst_VerQuaVUnNec", GetType(String), Nothing, MappingType.Element)
      dcChkLst_VerQuaVUnNec.MaxLength = 1
      Columns.Add(dcChkLst_VerQuaVUnNec)
      dcChkLst_ConvYes = New DataColumn("ChkLst_ConvYes", GetType(String), Nothing, MappingType.Element)
      dcChkLst_ConvYes.MaxLength = 1
      ' The Conv triple ends the run of bare triples and is followed by its own date and time
      ' pair.
      Columns.Add(dcChkLst_ConvYes)
      dcChkLst_ConvNo = New DataColumn("ChkLst_ConvNo", GetType(String), Nothing, MappingType.Element)
      dcChkLst_ConvNo.MaxLength = 1
      Columns.Add(dcChkLst_ConvNo)
      dcChkLst_ConvUnNec = New DataColumn("ChkLst_ConvUnNec", GetType(String), Nothing, MappingType.Element)
      dcChkLst_ConvUnNec.MaxLength = 1
      Columns.Add(dcChkLst_ConvUnNec)
      dcDatVarConv = New DataColumn("DatVarConv", GetType(String), Nothing, MappingType.Element)
      dcDatVarConv.MaxLength = 8
      ' The pair after Conv is named DatVarConv and OraVarConv, not Var_DataConv and Var_OraConv,
      ' so Columns("Var_DataConv") returns Nothing. Code that builds pair names from a suffix has
      ' to know both spellings.
      Columns.Add(dcDatVarConv)
      dcOraVarConv = New DataColumn("OraVarConv", GetType(String), Nothing, MappingType.Element)
      dcOraVarConv.MaxLength = 6
      Columns.Add(dcOraVarConv)
      dcChkLst_AnagYes = New DataColumn("ChkLst_AnagYes", GetType(String), Nothing, MappingType.Element)
      dcChkLst_AnagYes.MaxLength = 1
      ' The pair that follows the Anag triple carries the suffix Omn, not Anag, so only its
      ' position links it to this triple.
      Columns.Add(dcChkLst_AnagYes)
      dcChkLst_AnagNo = New DataColumn("ChkLst_AnagNo", GetType(String), Nothing, MappingType.Element)
      dcChkLst_AnagNo.MaxLength = 1
      Columns.Add(dcChkLst_AnagNo)
      dcChkLst_AnagUnNec = New DataColumn("ChkLst_AnagUnNec", GetType(String), Nothing, MappingType.Element)
      dcChkLst_AnagUnNec.MaxLength = 1
      Columns.Add(dcChkLst_AnagUnNec)
      dcDatVarOmn = New DataColumn("DatVarOmn", GetType(String), Nothing, MappingType.Element)
      dcDatVarOmn.MaxLength = 8
      ' DatVarOmn uses the DatVar spelling like DatVarConv but allows 8 characters, whereas the
      ' first DatVar column near FLAG allows only 6.
      Columns.Add(dcDatVarOmn)
      dcOraVarOmn = New DataColumn("OraVarOmn", GetType(String), Nothing, MappingType.Element)
      dcOraVarOmn.MaxLength = 6
      Columns.Add(dcOraVarOmn)
      dcChkLst_TraVerYes = New DataColumn("ChkLst_TraVerYes", GetType(String), Nothing, MappingType.Element)
      dcChkLst_TraVerYes.MaxLength = 1
      ' From TraVer on, each Tra triple is followed by one 8 and 6 pair, but the suffixes differ:
      ' TraVer pairs with F24, TraCont with Contab, TraPaghe with Paghe and TraUni with Unico.
      Columns.Add(dcChkLst_TraVerYes)
      dcChkLst_TraVerNo = New DataColumn("ChkLst_TraVerNo", GetType(String), Nothing, MappingType.Element)
      dcChkLst_TraVerNo.MaxLength = 1
      Columns.Add(dcChkLst_TraVerNo)
      dcChkLst_TraVerUnNec = New DataColumn("ChkLst_TraVerUnNec", GetType(String), Nothing, MappingType.Element)
      dcChkLst_TraVerUnNec.MaxLength = 1
      Columns.Add(dcChkLst_TraVerUnNec)
      dcVar_DataF24 = New DataColumn("Var_DataF24", GetType(String), Nothing, MappingType.Element)
      dcVar_DataF24.MaxLength = 8
      ' Example of the shape: if ChkLst_TraVerYes has ordinal k, the No and UnNec columns take k +
      ' 1 and k + 2, so Var_DataF24 is k + 3 and Var_OraF24 is k + 4.
      Columns.Add(dcVar_DataF24)
      dcVar_OraF24 = New DataColumn("Var_OraF24", GetType(String), Nothing, MappingType.Element)
      dcVar_OraF24.MaxLength = 6
      Columns.Add(dcVar_OraF24)
      dcChkLst_TraContYes = New DataColumn("ChkLst_TraContYes", GetType(String), Nothing, MappingType.Element)
      dcChkLst_TraContYes.MaxLength = 1
      Columns.Add(dcChkLst_TraContYes)
      dcChkLst_TraContNo = New DataColumn("ChkLst_TraContNo", GetType(String), Nothing, MappingType.Element)
      dcChkLst_TraContNo.MaxLength = 1
      Columns.Add(dcChkLst_TraContNo)
      dcChkLst_TraContUnNec = New DataColumn("ChkLst_TraContUnNec", GetType(String), Nothing, MappingType.Element)
      dcChkLst_TraContUnNec.MaxLength = 1
      Columns.Add(dcChkLst_TraContUnNec)
      dcVar_DataContab = New DataColumn("Var_DataContab", GetType(String), Nothing, MappingType.Element)
      dcVar_DataContab.MaxLength = 8
      ' Var_DataContab keeps the Var_Data spelling, so within the Tra blocks only the suffix after
      ' Var_Data and Var_Ora changes.
      Columns.Add(dcVar_DataContab)
      dcVar_OraContab = New DataColumn("Var_OraContab", GetType(String), Nothing, MappingType.Element)
      dcVar_OraContab.MaxLength = 6
      Columns.Add(dcVar_OraContab)
      dcChkLst_TraPagheYes = New DataColumn("ChkLst_TraPagheYes", GetType(String), Nothing, MappingType.Element)
      dcChkLst_TraPagheYes.MaxLength = 1
      Columns.Add(dcChkLst_TraPagheYes)
      dcChkLst_TraPagheNo = New DataColumn("ChkLst_TraPagheNo", GetType(String), Nothing, MappingType.Element)
      dcChkLst_TraPagheNo.MaxLength = 1
      Columns.Add(dcChkLst_TraPagheNo)
      dcChkLst_TraPagheUnNec = New DataColumn("ChkLst_TraPagheUnNec", GetType(String), Nothing, MappingType.Element)
      dcChkLst_TraPagheUnNec.MaxLength = 1
      Columns.Add(dcChkLst_TraPagheUnNec)
      dcVar_DataPaghe = New DataColumn("Var_DataPaghe", GetType(String), Nothing, MappingType.Element)
      dcVar_DataPaghe.MaxLength = 8
      ' Paghe is the one Tra block whose pair suffix equals the triple suffix once the Tra prefix
      ' is dropped.
      Columns.Add(dcVar_DataPaghe)
      dcVar_OraPaghe = New DataColumn("Var_OraPaghe", GetType(String), Nothing, MappingType.Element)
      dcVar_OraPaghe.MaxLength = 6
      Columns.Add(dcVar_OraPaghe)
      dcChkLst_TraUniYes = New DataColumn("ChkLst_TraUniYes", GetType(String), Nothing, MappingType.Element)
      dcChkLst_TraUniYes.MaxLength = 1
      Columns.Add(dcChkLst_TraUniYes)
      dcChkLst_TraUniNo = New DataColumn("ChkLst_TraUniNo", GetType(String), Nothing, MappingType.Element)
      dcChkLst_TraUniNo.MaxLength = 1
      Columns.Add(dcChkLst_TraUniNo)
      dcChkLst_TraUniUnNec = New DataColumn("ChkLst_TraUniUnNec", GetType(String), Nothing, MappingType.Element)
      dcChkLst_TraUniUnNec.MaxLength = 1
      Columns.Add(dcChkLst_TraUniUnNec)
      dcVar_DataUnico = New DataColumn("Var_DataUnico", GetType(String), Nothing, MappingType.Element)
      dcVar_DataUnico.MaxLength = 8
      Columns.Add(dcVar_DataUnico)
      dcVar_OraUnico = New DataColumn("Var_OraUnico", GetType(String), Nothing, MappingType.Element)
      dcVar_OraUnico.MaxLength = 6
      ' Var_OraUnico closes the last Tra block. The Irap pair that follows has no checklist triple
      ' directly in front of it.
      Columns.Add(dcVar_OraUnico)
      dcVar_DataIrap = New DataColumn("Var_DataIrap", GetType(String), Nothing, MappingType.Element)
      dcVar_DataIrap.MaxLength = 8
      Columns.Add(dcVar_DataIrap)
      dcVar_OraIrap = New DataColumn("Var_OraIrap", GetType(String), Nothing, MappingType.Element)
      dcVar_OraIrap.MaxLength = 6
      ' Var_OraIrap ends the run of checklist dates, and the Altro block begins with the next Add.
      Columns.Add(dcVar_OraIrap)
      ' Altro01 to Altro10 each repeat the same four columns: a 3-character Cod, a 100-character
      ' Dex, Yes and No. Unlike the other checklist items, they have no UnNec column.
      dcChkLst_Altro01Cod = New DataColumn("ChkLst_Altro01Cod", GetType(String), Nothing, MappingType.Element)
      ' Each Altro item takes four consecutive ordinals: Cod, Dex, Yes, No. Item N's Cod is
      ' therefore 4 × (N − 1) places after ChkLst_Altro01Cod. For example, Altro03Cod is 8 places
      ' after it, Altro10Cod 36 and Altro10No 39, the last of 40 columns.
      dcChkLst_Altro01Cod.MaxLength = 3
      Columns.Add(dcChkLst_Altro01Cod)
      dcChkLst_Altro01Dex = New DataColumn("ChkLst_Altro01Dex", GetType(String), Nothing, MappingType.Element)
      ' Dex is the longest column in the table at 100 characters. Every other String column here
      ' is 18 characters or fewer.
      dcChkLst_Altro01Dex.MaxLength = 100
      Columns.Add(dcChkLst_Altro01Dex)
      dcChkLst_Altro01Yes = New DataColumn("ChkLst_Altro01Yes", GetType(String), Nothing, MappingType.Element)
      dcChkLst_Altro01Yes.MaxLength = 1
      ' With only Yes and No, an Altro item can show neither by leaving both DBNull, or both by
      ' setting both, and the table forbids neither.
      Columns.Add(dcChkLst_Altro01Yes)
      dcChkLst_Altro01No = New DataColumn("ChkLst_Altro01No", GetType(String), Nothing, MappingType.Element)
      dcChkLst_Altro01No.MaxLength = 1
      Columns.Add(dcChkLst_Altro01No)
      ' Altro02 to Altro10 repeat Altro01 exactly, lengths included. Changing a length for one
      ' item leaves the other nine blocks as they were.
      dcChkLst_Altro02Cod = New DataColumn("ChkLst_Altro02Cod", GetType(String), Nothing, MappingType.Element)
      dcChkLst_Altro02Cod.MaxLength = 3
      Columns.Add(dcChkLst_Altro02Cod)
      dcChkLst_Altro02Dex = New DataColumn("ChkLst_Altro02Dex", GetType(String), Nothing, MappingType.Element)
      dcChkLst_Altro02Dex.MaxLength = 100
      Columns.Add(dcChkLst_Altro02Dex)
      dcChkLst_Altro02Yes = New DataColumn("ChkLst_Altro02Yes", GetType(String), Nothing, MappingType.Element)
      dcChkLst_Altro02Yes.MaxLength = 1
      Columns.Add(dcChkLst_Altro02Yes)
      dcChkLst_Altro02No = New DataColumn("ChkLst_Altro02No", GetType(String), Nothing, MappingType.Element)
      dcChkLst_Altro02No.MaxLength = 1
      Columns.Add(dcChkLst_Altro02No)
      dcChkLst_Altro03Cod = New DataColumn("ChkLst_Altro03Cod", GetType(String), Nothing, MappingType.Element)
      dcChkLst_Altro03Cod.MaxLength = 3
      Columns.Add(dcChkLst_Altro03Cod)
      dcChkLst_Altro03Dex = New DataColumn("ChkLst_Altro03Dex", GetType(String), Nothing, MappingType.Element)
      dcChkLst_Altro03Dex.MaxLength = 100
      Columns.Add(dcChkLst_Altro03Dex)
      dcChkLst_Altro03Yes = New DataColumn("ChkLst_Altro03Yes", GetType(String), Nothing, MappingType.Element)
      dcChkLst_Altro03Yes.MaxLength = 1
      Columns.Add(dcChkLst_Altro03Yes)
      dcChkLst_Altro03No = New DataColumn("ChkLst_Altro03No", GetType(String), Nothing, MappingType.Element)
      dcChkLst_Altro03No.MaxLength = 1
      Columns.Add(dcChkLst_Altro03No)
      dcChkLst_Altro04Cod = New DataColumn("ChkLst_Altro04Cod", GetType(String), Nothing, MappingType.Element)
      dcChkLst_Altro04Cod.MaxLength = 3
      Columns.Add(dcChkLst_Altro04Cod)
      dcChkLst_Altro04Dex = New DataColumn("ChkLst_Altro04Dex", GetType(String), Nothing, MappingType.Element)
      dcChkLst_Altro04Dex.MaxLength = 100
      Columns.Add(dcChkLst_Altro04Dex)
      dcChkLst_Altro04Yes = New DataColumn("ChkLst_Altro04Yes", GetType(String), Nothing, MappingType.Element)
      dcChkLst_Altro04Yes.MaxLength = 1
      Columns.Add(dcChkLst_Altro04Yes)
      dcChkLst_Altro04No = New DataColumn("ChkLst_Altro04No", GetType(String), Nothing, MappingType.Element)
      dcChkLst_Altro04No.MaxLength = 1
      Columns.Add(dcChkLst_Altro04No)
      dcChkLst_Altro05Cod = New DataColumn("ChkLst_Altro05Cod", GetType(String), Nothing, MappingType.Element)
      dcChkLst_Altro05Cod.MaxLength = 3
      Columns.Add(dcChkLst_Altro05Cod)
      dcChkLst_Altro05Dex = New DataColumn("ChkLst_Altro05Dex", GetType(String), Nothing, MappingType.Element)
      dcChkLst_Altro05Dex.MaxLength = 100
      Columns.Add(dcChkLst_Altro05Dex)
      dcChkLst_Altro05Yes = New DataColumn("ChkLst_Altro05Yes", GetType(String), Nothing, MappingType.Element)
      dcChkLst_Altro05Yes.MaxLength = 1
      Columns.Add(dcChkLst_Altro05Yes)
      dcChkLst_Altro05No = New DataColumn("ChkLst_Altro05No", GetType(String), Nothing, MappingType.Element)
      dcChkLst_Altro05No.MaxLength = 1
      Columns.Add(dcChkLst_Altro05No)
      dcChkLst_Altro06Cod = New DataColumn("ChkLst_Altro06Cod", GetType(String), Nothing, MappingType.Element)
      dcChkLst_Altro06Cod.MaxLength = 3
      Columns.Add(dcChkLst_Altro06Cod)
      dcChkLst_Altro06Dex = New DataColumn("ChkLst_Altro06Dex", GetType(String), Nothing, MappingType.Element)
      dcChkLst_Altro06Dex.MaxLength = 100
      Columns.Add(dcChkLst_Altro06Dex)
      dcChkLst_Altro06Yes = New DataColumn("ChkLst_Altro06Yes", GetType(String), Nothing, MappingType.Element)
      dcChkLst_Altro06Yes.MaxLength = 1
      Columns.Add(dcChkLst_Altro06Yes)
      dcChkLst_Altro06No = New DataColumn("ChkLst_Altro06No", GetType(String), Nothing, MappingType.Element)
      dcChkLst_Altro06No.MaxLength = 1
      Columns.Add(dcChkLst_Altro06No)
      dcChkLst_Altro07Cod = New DataColumn("ChkLst_Altro07Cod", GetType(String), Nothing, MappingType.Element)
      dcChkLst_Altro07Cod.MaxLength = 3
      Columns.Add(dcChkLst_Altro07Cod)
      dcChkLst_Altro07Dex = New DataColumn("ChkLst_Altro07Dex", GetType(String), Nothing, MappingType.Element)
      dcChkLst_Altro07Dex.MaxLength = 100
      Columns.Add(dcChkLst_Altro07Dex)
      dcChkLst_Altro07Yes = New DataColumn("ChkLst_Altro07Yes", GetType(String), Nothing, MappingType.Element)
      dcChkLst_Altro07Yes.MaxLength = 1
      Columns.Add(dcChkLst_Altro07Yes)
      dcChkLst_Altro07No = New DataColumn("ChkLst_Altro07No", GetType(String), Nothing, MappingType.Element)
      dcChkLst_Altro07No.MaxLength = 1
      Columns.Add(dcChkLst_Altro07No)
      dcChkLst_Altro08Cod = New DataColumn("ChkLst_Altro08Cod", GetType(String), Nothing, MappingType.Element)
      dcChkLst_Altro08Cod.MaxLength = 3
      Columns.Add(dcChkLst_Altro08Cod)
      dcChkLst_Altro08Dex = New DataColumn("ChkLst_Altro08Dex", GetType(String), Nothing, MappingType.Element)
      dcChkLst_Altro08Dex.MaxLength = 100
      Columns.Add(dcChkLst_Altro08Dex)
      dcChkLst_Altro08Yes = New DataColumn("ChkLst_Altro08Yes", GetType(String), Nothing, MappingType.Element)
      dcChkLst_Altro08Yes.MaxLength = 1
      Columns.Add(dcChkLst_Altro08Yes)
      dcChkLst_Altro08No = New DataColumn("ChkLst_Altro08No", GetType(String), Nothing, MappingType.Element)
      dcChkLst_Altro08No.MaxLength = 1
      Columns.Add(dcChkLst_Altro08No)
      dcChkLst_Altro09Cod = New DataColumn("ChkLst_Altro09Cod", GetType(String), Nothing, MappingType.Element)
      dcChkLst_Altro09Cod.MaxLength = 3
      Columns.Add(dcChkLst_Altro09Cod)
      dcChkLst_Altro09Dex = New DataColumn("ChkLst_Altro09Dex", GetType(String), Nothing, MappingType.Element)
      dcChkLst_Altro09Dex.MaxLength = 100
      Columns.Add(dcChkLst_Altro09Dex)
      dcChkLst_Altro09Yes = New DataColumn("ChkLst_Altro09Yes", GetType(String), Nothing, MappingType.Element)
      dcChkLst_Altro09Yes.MaxLength = 1
      Columns.Add(dcChkLst_Altro09Yes)
      dcChkLst_Altro09No = New DataColumn("ChkLst_Altro09No", GetType(String), Nothing, MappingType.Element)
      dcChkLst_Altro09No.MaxLength = 1
      Columns.Add(dcChkLst_Altro09No)
      dcChkLst_Altro10Cod = New DataColumn("ChkLst_Altro10Cod", GetType(String), Nothing, MappingType.Element)
      dcChkLst_Altro10Cod.MaxLength = 3
      Columns.Add(dcChkLst_Altro10Cod)
      dcChkLst_Altro10Dex = New DataColumn("ChkLst_Altro10Dex", GetType(String), Nothing, MappingType.Element)
      dcChkLst_Altro10Dex.MaxLength = 100
      Columns.Add(dcChkLst_Altro10Dex)
      dcChkLst_Altro10Yes = New DataColumn("ChkLst_Altro10Yes", GetType(String), Nothing, MappingType.Element)
      dcChkLst_Altro10Yes.MaxLength = 1
      Columns.Add(dcChkLst_Altro10Yes)
      dcChkLst_Altro10No = New DataColumn("ChkLst_Altro10No", GetType(String), Nothing, MappingType.Element)
      dcChkLst_Altro10No.MaxLength = 1
      ' Altro10No closes the 40-column Altro block. An eleventh item added here would shift the
      ' ordinal of every column from TrasfDaF24Avvenuto on.
      Columns.Add(dcChkLst_Altro10No)
      ' TrasfDaF24Avvenuto and NoTrasfDaF24 are independent one-character columns. The table
      ' does not keep them consistent with each other or with TRAS_F24.
      dcTrasfDaF24Avvenuto = New DataColumn("TrasfDaF24Avvenuto", GetType(String), Nothing, MappingType.Element)
      dcTrasfDaF24Avvenuto.MaxLength = 1
      ' TrasfDaF24Avvenuto and NoTrasfDaF24 can both hold a value in the same row, and both can be
      ' DBNull.
      Columns.Add(dcTrasfDaF24Avvenuto)
      dcNoTrasfDaF24 = New DataColumn("NoTrasfDaF24", GetType(String), Nothing, MappingType.Element)
      dcNoTrasfDaF24.MaxLength = 1
      Columns.Add(dcNoTrasfDaF24)
      ' Each TRAS_ column is a separate one-character value. Nothing here groups them, and any
      ' subset can be set.
      dcTRAS_CONV = New DataColumn("TRAS_CONV", GetType(String), Nothing, MappingType.Element)
      dcTRAS_CONV.MaxLength = 1
      ' The TRAS_ run holds twelve one-character columns, from TRAS_CONV to TRAS_IMM, at
      ' consecutive ordinals.
      Columns.Add(dcTRAS_CONV)
      dcTRAS_740 = New DataColumn("TRAS_740", GetType(String), Nothing, MappingType.Element)
      dcTRAS_740.MaxLength = 1
      Columns.Add(dcTRAS_740)
      dcTRAS_750 = New DataColumn("TRAS_750", GetType(String), Nothing, MappingType.Element)
      dcTRAS_750.MaxLength = 1
      Columns.Add(dcTRAS_750)
      dcTRAS_760 = New DataColumn("TRAS_760", GetType(String), Nothing, MappingType.Element)
      dcTRAS_760.MaxLength = 1
      Columns.Add(dcTRAS_760)
      dcTRAS_F24 = New DataColumn("TRAS_F24", GetType(String), Nothing, MappingType.Element)
      dcTRAS_F24.MaxLength = 1
      ' TRAS_F24 is fifth in the TRAS_ run, four ordinals after TRAS_CONV.
      Columns.Add(dcTRAS_F24)
      dcTRAS_BIL = New DataColumn("TRAS_BIL", GetType(String), Nothing, MappingType.Element)
      dcTRAS_BIL.MaxLength = 1
      Columns.Add(dcTRAS_BIL)
      dcTRAS_IVA = New DataColumn("TRAS_IVA", GetType(String), Nothing, MappingType.Element)
      dcTRAS_IVA.MaxLength = 1
      Columns.Add(dcTRAS_IVA)
      dcTRAS_IMP = New DataColumn("TRAS_IMP", GetType(String), Nothing, MappingType.Element)
      dcTRAS_IMP.MaxLength = 1
      ' TRAS_IMP and TRAS_IMM differ only in their last letter. A name lookup that gets that
      ' letter wrong reaches the other column without any error.
      Columns.Add(dcTRAS_IMP)
      dcTRAS_STS = New DataColumn("TRAS_STS", GetType(String), Nothing, MappingType.Element)
      dcTRAS_STS.MaxLength = 1
      Columns.Add(dcTRAS_STS)
      dcTRAS_CTB = New DataColumn("TRAS_CTB", GetType(String), Nothing, MappingType.Element)
      dcTRAS_CTB.MaxLength = 1
      Columns.Add(dcTRAS_CTB)
      dcTRAS_ANA = New DataColumn("TRAS_ANA", GetType(String), Nothing, MappingType.Element)
      dcTRAS_ANA.MaxLength = 1
      Columns.Add(dcTRAS_ANA)
      dcTRAS_IMM = New DataColumn("TRAS_IMM", GetType(String), Nothing, MappingType.Element)
      dcTRAS_IMM.MaxLength = 1
      Columns.Add(dcTRAS_IMM)
      ' PeriodoUtDal and PeriodoUtAl are 6-character strings with no check that one precedes the
      ' other.
      dcPeriodoUtDal = New DataColumn("PeriodoUtDal", GetType(String), Nothing, MappingType.Element)
      dcPeriodoUtDal.MaxLength = 6
      ' PeriodoUtDal and PeriodoUtAl allow 6 characters like DatVar, not 8 like the Var_Data
      ' columns.
      Columns.Add(dcPeriodoUtDal)
      dcPeriodoUtAl = New DataColumn("PeriodoUtAl", GetType(String), Nothing, MappingType.Element)
      dcPeriodoUtAl.MaxLength = 6
      ' Example: PeriodoUtAl can stay DBNull while PeriodoUtDal holds a value, since neither
      ' column disallows DBNull.
      Columns.Add(dcPeriodoUtAl)
      dcSoloUnico = New DataColumn("SoloUnico", GetType(String), Nothing, MappingType.Element)
      dcSoloUnico.MaxLength = 1
      ' SoloUnico is an independent one-character flag and is the last column before the C_Old
      ' run.
      Columns.Add(dcSoloUnico)
      ' The C_Old group does not list its names in the same order as the C_ and R_ groups.
      ' For example, LeaseBack comes second under R_ and C_ but later under C_Old. C_Old also
      ' includes names absent from R_ and C_, such as Impostazioni, Anagrafica and IntPass, and
      ' lacks ACE. A mapping by position between these groups would pair the wrong columns.
      dcC_OldImpostazioni = New DataColumn("C_OldImpostazioni", GetType(String), Nothing, MappingType.Element)
      dcC_OldImpostazioni.MaxLength = 1
      ' The C_Old run holds 26 columns: the 23 R_ suffixes other than ACE, plus Impostazioni,
      ' Anagrafica and IntPass. Impostazioni and Anagrafica open the run, and IntPass comes after
      ' SocNoOp.
      Columns.Add(dcC_OldImpostazioni)
      dcC_OldAnagrafica = New DataColumn("C_OldAnagrafica", GetType(String), Nothing, MappingType.Element)
      dcC_OldAnagrafica.MaxLength = 1
      Columns.Add(dcC_OldAnagrafica)
      dcC_OldPlusPatr = New DataColumn("C_OldPlusPatr", GetType(String), Nothing, MappingType.Element)
      dcC_OldPlusPatr.MaxLength = 1
      Columns.Add(dcC_OldPlusPatr)
      dcC_OldSoprAtt = New DataColumn("C_OldSoprAtt", GetType(String), Nothing, MappingType.Element)
      dcC_OldSoprAtt.MaxLength = 1
      Columns.Add(dcC_OldSoprAtt)
      dcC_OldSpeEs = New DataColumn("C_OldSpeEs", GetType(String), Nothing, MappingType.Element)
      dcC_OldSpeEs.MaxLength = 1
      Columns.Add(dcC_OldSpeEs)
      dcC_OldSpeStu = New DataColumn("C_OldSpeStu", GetType(String), Nothing, MappingType.Element)
      dcC_OldSpeStu.MaxLength = 1
      Columns.Add(dcC_OldSpeStu)
      dcC_OldManut = New DataColumn("C_OldManut", GetType(String), Nothing, MappingType.Element)
      dcC_OldManut.MaxLength = 1
      Columns.Add(dcC_OldManut)
      dcC_OldContrLib = New DataColumn("C_OldContrLib", GetType(String), Nothing, MappingType.Element)
      dcC_OldContrLib.MaxLength = 1
      Columns.Add(dcC_OldContrLib)
      dcC_OldCompAmm = New DataColumn("C_OldCompAmm", GetType(String), Nothing, MappingType.Element)
      dcC_OldCompAmm.MaxLength = 1
      Columns.Add(dcC_OldCompAmm)
      dcC_OldCompAmmCorr = New DataColumn("C_OldCompAmmCorr", GetType(String), Nothing, MappingType.Element)
      dcC_OldCompAmmCorr.MaxLength = 1
      Columns.Add(dcC_OldCompAmmCorr)
      dcC_OldImpNoPag = New DataColumn("C_OldImpNoPag", GetType(String), Nothing, MappingType.Element)
      dcC_OldImpNoPag.MaxLength = 1
      Columns.Add(dcC_OldImpNoPag)
      dcC_OldImpCompFut = New DataColumn("C_OldImpCompFut", GetType(String), Nothing, MappingType.Element)
      dcC_OldImpCompFut.MaxLength = 1
      Columns.Add(dcC_OldImpCompFut)
      dcC_OldQuiescenza = New DataColumn("C_OldQuiescenza", GetType(String), Nothing, MappingType.Element)
      dcC_OldQuiescenza.MaxLength = 1
      Columns.Add(dcC_OldQuiescenza)
      dcC_OldCompNeg = New DataColumn("C_OldCompNeg", GetType(String), Nothing, MappingType.Element)
      dcC_OldCompNeg.MaxLength = 1
      Columns.Add(dcC_OldCompNeg)
      dcC_OldLeaseBack = New DataColumn("C_OldLeaseBack", GetType(String), Nothing, MappingType.Element)
      dcC_OldLeaseBack.MaxLength = 1
      ' LeaseBack is 15th in C_Old, just after CompNeg, but second in R_ and C_. No single offset
      ' maps a C_ column to its C_Old partner.
      Columns.Add(dcC_OldLeaseBack)
      dcC_OldRicGen = New DataColumn("C_OldRicGen", GetType(String), Nothing, MappingType.Element)
      dcC_OldRicGen.MaxLength = 1
      Columns.Add(dcC_OldRicGen)
      dcC_OldUtPer = New DataColumn("C_OldUtPer", GetType(String), Nothing, MappingType.Element)
      dcC_OldUtPer.MaxLength = 1
      ' C_OldUtPer comes before C_OldAmmAnt, the reverse of their order in the R_ and C_ runs.
      Columns.Add(dcC_OldUtPer)
      dcC_OldAmmAnt = New DataColumn("C_OldAmmAnt", GetType(String), Nothing, MappingType.Element)
      dcC_OldAmmAnt.MaxLength = 1
      Columns.Add(dcC_OldAmmAnt)
      dcC_OldPerdFis = New DataColumn("C_OldPerdFis", GetType(String), Nothing, MappingType.Element)
      dcC_OldPerdFis.MaxLength = 1
      Columns.Add(dcC_OldPerdFis)
      dcC_OldRivCiv = New DataColumn("C_OldRivCiv", GetType(String), Nothing, MappingType.Element)
      dcC_OldRivCiv.MaxLength = 1
      Columns.Add(dcC_OldRivCiv)
      dcC_OldSocNoOp = New DataColumn("C_OldSocNoOp", GetType(String), Nothing, MappingType.Element)
      dcC_OldSocNoOp.MaxLength = 1
      Columns.Add(dcC_OldSocNoOp)
      ' C_OldIntPass has no R_ or C_ partner, so a loop that starts from the R_ names never
      ' reaches it.
      dcC_OldIntPass = New DataColumn("C_OldIntPass", GetType(String), Nothing, MappingType.Element)
      dcC_OldIntPass.MaxLength = 1
      Columns.Add(dcC_OldIntPass)
      dcC_OldFG = New DataColumn("C_OldFG", GetType(String), Nothing, MappingType.Element)
      dcC_OldFG.MaxLength = 1
      Columns.Add(dcC_OldFG)
      dcC_OldAltroRS = New DataColumn("C_OldAltroRS", GetType(String), Nothing, MappingType.Element)
      dcC_OldAltroRS.MaxLength = 1
      Columns.Add(dcC_OldAltroRS)
      dcC_OldIrapUni = New DataColumn("C_OldIrapUni", GetType(String), Nothing, MappingType.Element)
      dcC_OldIrapUni.MaxLength = 1
      Columns.Add(dcC_OldIrapUni)
      dcC_OldRiepFin = New DataColumn("C_OldRiepFin", GetType(String), Nothing, MappingType.Element)
      dcC_OldRiepFin.MaxLength = 1
      ' C_OldRiepFin ends the C_Old run. RiepFin is 18th in the R_ run but last here.
      Columns.Add(dcC_OldRiepFin)
      ' The Filler columns are not all the same type. Filler01 to Filler03, 14, 15 and 24 to 26
      ' are Short. Filler04 to Filler13 and 16 to 23 are String of length 1. Values copied into
      ' them must match each column's own type.
      dcFiller01 = New DataColumn("Filler01", GetType(Short), Nothing, MappingType.Element)
      ' Filler01 to Filler03 are nullable Short columns with no MaxLength. They reject a
      ' one-character text value that the String Fillers from Filler04 on accept.
      Columns.Add(dcFiller01)
      dcFiller02 = New DataColumn("Filler02", GetType(Short), Nothing, MappingType.Element)
      Columns.Add(dcFiller02)
      dcFiller03 = New DataColumn("Filler03", GetType(Short), Nothing, MappingType.Element)
      Columns.Add(dcFiller03)
      dcFiller04 = New DataColumn("Filler04", GetType(String), Nothing, MappingType.Element)
      dcFiller04.MaxLength = 1
      ' Filler04 is the first String Filler. A value such as "X" fits here but would be rejected
      ' by Filler03, one ordinal earlier.
      Columns.Add(dcFiller04)
      dcFiller05 = New DataColumn("Filler05", GetType(String), Nothing, MappingType.Element)
      dcFiller05.MaxLength = 1
      Columns.Add(dcFiller05)
      dcFiller06 = New DataColumn("Filler06", GetType(String), Nothing, MappingType.Element)
      dcFiller06.MaxLength = 1
      Columns.Add(dcFiller06)
      dcFiller07 = New DataColumn("Filler07", GetType(String), Nothing, MappingType.Element)
      dcFiller07.MaxLength = 1
      Columns.Add(dcFiller07)
      dcFiller08 = New DataColumn("Filler08", GetType(String), Nothing, MappingType.Element)
      dcFiller08.MaxLength = 1
      Columns.Add(dcFiller08)
      dcFiller09 = New DataColumn("Filler09", GetType(String), Nothing, MappingType.Element)
      dcFiller09.MaxLength = 1
      Columns.Add(dcFiller09)
      dcFiller10 = New DataColumn("Filler10", GetType(String), Nothing, MappingType.Element)
      dcFiller10.MaxLength = 1
      Columns.Add(dcFiller10)
      dcFiller11 = New DataColumn("Filler11", GetType(String), Nothing, MappingType.Element)
      dcFiller11.MaxLength = 1
      Columns.Add(dcFiller11)
      dcFiller12 = New DataColumn("Filler12", GetType(String), Nothing, MappingType.Element)
      dcFiller12.MaxLength = 1
      Columns.Add(dcFiller12)
      dcRiepStp = New DataColumn("RiepStp", GetType(String), Nothing, MappingType.Element)
      dcRiepStp.MaxLength = 1
      ' Filler names and ordinals drift apart here. RiepStp and UnicoStp sit between Filler12 and
      ' Filler13, so Filler13 is three ordinals after Filler12, not one.
      Columns.Add(dcRiepStp)
      dcUnicoStp = New DataColumn("UnicoStp", GetType(String), Nothing, MappingType.Element)
      dcUnicoStp.MaxLength = 1
      Columns.Add(dcUnicoStp)
      dcFiller13 = New DataColumn("Filler13", GetType(String), Nothing, MappingType.Element)
      dcFiller13.MaxLength = 1
      Columns.Add(dcFiller13)
      dcR_Terreni = New DataColumn("R_Terreni", GetType(String), Nothing, MappingType.Element)
      dcR_Terreni.MaxLength = 1
      ' R_Terreni and R_Fabbricati lie outside the 24-column R_ run, so the 24-ordinal gap does
      ' not apply to them. C_Terreni sits two ordinals after R_Terreni, and C_OldTerreni four.
      Columns.Add(dcR_Terreni)
      dcR_Fabbricati = New DataColumn("R_Fabbricati", GetType(String), Nothing, MappingType.Element)
      dcR_Fabbricati.MaxLength = 1
      Columns.Add(dcR_Fabbricati)
      dcC_Terreni = New DataColumn("C_Terreni", GetType(String), Nothing, MappingType.Element)
      dcC_Terreni.MaxLength = 1
      Columns.Add(dcC_Terreni)
      dcC_Fabbricati = New DataColumn("C_Fabbricati", GetType(String), Nothing, MappingType.Element)
      dcC_Fabbricati.MaxLength = 1
      Columns.Add(dcC_Fabbricati)
      dcC_OldTerreni = New DataColumn("C_OldTerreni", GetType(String), Nothing, MappingType.Element)
      dcC_OldTerreni.MaxLength = 1
      Columns.Add(dcC_OldTerreni)
      dcC_OldFabbricati = New DataColumn("C_OldFabbricati", GetType(String), Nothing, MappingType.Element)
      dcC_OldFabbricati.MaxLength = 1
      ' C_OldFabbricati ends the six Terreni and Fabbricati columns. The GetImmo triple follows
      ' with no date and time pair.
      Columns.Add(dcC_OldFabbricati)
      dcChkLst_GetImmoYes = New DataColumn("ChkLst_GetImmoYes", GetType(String), Nothing, MappingType.Element)
      dcChkLst_GetImmoYes.MaxLength = 1
      Columns.Add(dcChkLst_GetImmoYes)
      dcChkLst_GetImmoNo = New DataColumn("ChkLst_GetImmoNo", GetType(String), Nothing, MappingType.Element)
      dcChkLst_GetImmoNo.MaxLength = 1
      Columns.Add(dcChkLst_GetImmoNo)
      dcChkLst_GetImmoUnNec = New DataColumn("ChkLst_GetImmoUnNec", GetType(String), Nothing, MappingType.Element)
      dcChkLst_GetImmoUnNec.MaxLength = 1
      Columns.Add(dcChkLst_GetImmoUnNec)
      dcFiller14 = New DataColumn("Filler14", GetType(Short), Nothing, MappingType.Element)
      ' Filler14 and Filler15 are Short again and sit between the GetImmo triple and the String
      ' columns Filler16 and Filler17.
      Columns.Add(dcFiller14)
      dcFiller15 = New DataColumn("Filler15", GetType(Short), Nothing, MappingType.Element)
      Columns.Add(dcFiller15)
      dcFiller16 = New DataColumn("Filler16", GetType(String), Nothing, MappingType.Element)
      dcFiller16.MaxLength = 1
      Columns.Add(dcFiller16)
      dcFiller17 = New DataColumn("Filler17", GetType(String), Nothing, MappingType.Element)
      dcFiller17.MaxLength = 1
      Columns.Add(dcFiller17)
      ' R_Qua and C_Qua repeat the same eight suffixes (TR, RK, RU, CE, RH, RL, RT, RJ) in the
      ' same order. C_OldQua below follows that order too.
      dcR_QuaTR = New DataColumn("R_QuaTR", GetType(String), Nothing, MappingType.Element)
      dcR_QuaTR.MaxLength = 1
      ' R_Qua and C_Qua hold eight columns each and follow each other directly, so each C_Qua
      ' column is exactly 8 ordinals after the R_Qua column with the same suffix. For example,
      ' C_QuaRJ is 8 after R_QuaRJ.
      Columns.Add(dcR_QuaTR)
      dcR_QuaRK = New DataColumn("R_QuaRK", GetType(String), Nothing, MappingType.Element)
      dcR_QuaRK.MaxLength = 1
      Columns.Add(dcR_QuaRK)
      dcR_QuaRU = New DataColumn("R_QuaRU", GetType(String), Nothing, MappingType.Element)
      dcR_QuaRU.MaxLength = 1
      Columns.Add(dcR_QuaRU)
      dcR_QuaCE = New DataColumn("R_QuaCE", GetType(String), Nothing, MappingType.Element)
      dcR_QuaCE.MaxLength = 1
      Columns.Add(dcR_QuaCE)
      dcR_QuaRH = New DataColumn("R_QuaRH", GetType(String), Nothing, MappingType.Element)
      dcR_QuaRH.MaxLength = 1
      Columns.Add(dcR_QuaRH)
      dcR_QuaRL = New DataColumn("R_QuaRL", GetType(String), Nothing, MappingType.Element)
      dcR_QuaRL.MaxLength = 1
      Columns.Add(dcR_QuaRL)
      dcR_QuaRT = New DataColumn("R_QuaRT", GetType(String), Nothing, MappingType.Element)
      dcR_QuaRT.MaxLength = 1
      Columns.Add(dcR_QuaRT)
      dcR_QuaRJ = New DataColumn("R_QuaRJ", GetType(String), Nothing, MappingType.Element)
      dcR_QuaRJ.MaxLength = 1
      Columns.Add(dcR_QuaRJ)
      dcC_QuaTR = New DataColumn("C_QuaTR", GetType(String), Nothing, MappingType.Element)
      dcC_QuaTR.MaxLength = 1
      Columns.Add(dcC_QuaTR)
      dcC_QuaRK = New DataColumn("C_QuaRK", GetType(String), Nothing, MappingType.Element)
      dcC_QuaRK.MaxLength = 1
      Columns.Add(dcC_QuaRK)
      dcC_QuaRU = New DataColumn("C_QuaRU", GetType(String), Nothing, MappingType.Element)
      dcC_QuaRU.MaxLength = 1
      Columns.Add(dcC_QuaRU)
      dcC_QuaCE = New DataColumn("C_QuaCE", GetType(String), Nothing, MappingType.Element)
      dcC_QuaCE.MaxLength = 1
      Columns.Add(dcC_QuaCE)
      dcC_QuaRH = New DataColumn("C_QuaRH", GetType(String), Nothing, MappingType.Element)
      dcC_QuaRH.MaxLength = 1
      Columns.Add(dcC_QuaRH)
      dcC_QuaRL = New DataColumn("C_QuaRL", GetType(String), Nothing, MappingType.Element)
      dcC_QuaRL.MaxLength = 1
      Columns.Add(dcC_QuaRL)
      dcC_QuaRT = New DataColumn("C_QuaRT", GetType(String), Nothing, MappingType.Element)
      dcC_QuaRT.MaxLength = 1
      Columns.Add(dcC_QuaRT)
      dcC_QuaRJ = New DataColumn("C_QuaRJ", GetType(String), Nothing, MappingType.Element)
      dcC_QuaRJ.MaxLength = 1
      Columns.Add(dcC_QuaRJ)
      ' Filler18 to Filler23 follow C_QuaRJ as six String columns. Filler24 to Filler26 after them
      ' are Short, so the type changes partway through this run of Filler names.
      dcFiller18 = New DataColumn("Filler18", GetType(String), Nothing, MappingType.Element)
      dcFiller18.MaxLength = 1
      Columns.Add(dcFiller18)
      dcFiller19 = New DataColumn("Filler19", GetType(String), Nothing, MappingType.Element)
      dcFiller19.MaxLength = 1
      Columns.Add(dcFiller19)
      dcFiller20 = New DataColumn("Filler20", GetType(String), Nothing, MappingType.Element)
      dcFiller20.MaxLength = 1
      Columns.Add(dcFiller20)
      dcFiller21 = New DataColumn("Filler21", GetType(String), Nothing, MappingType.Element)
      dcFiller21.MaxLength = 1
      Columns.Add(dcFiller21)
      dcFiller22 = New DataColumn("Filler22", GetType(String), Nothing, MappingType.Element)
      dcFiller22.MaxLength = 1
      Columns.Add(dcFiller22)
      dcFiller23 = New DataColumn("Filler23", GetType(String), Nothing, MappingType.Element)
      dcFiller23.MaxLength = 1
      Columns.Add(dcFiller23)
      dcFiller24 = New DataColumn("Filler24", GetType(Short), Nothing, MappingType.Element)
      ' Like Filler01 to Filler03, Filler24 to Filler26 take only values convertible to Int16 and
      ' reject text.
      Columns.Add(dcFiller24)
      dcFiller25 = New DataColumn("Filler25", GetType(Short), Nothing, MappingType.Element)
      Columns.Add(dcFiller25)
      dcFiller26 = New DataColumn("Filler26", GetType(Short), Nothing, MappingType.Element)
      Columns.Add(dcFiller26)
      dcChkLst_PartYes = New DataColumn("ChkLst_PartYes", GetType(String), Nothing, MappingType.Element)
      dcChkLst_PartYes.MaxLength = 1
      ' The Part triple has no date and time pair of its own, while the BilChius triple below
      ' does.
      Columns.Add(dcChkLst_PartYes)
      dcChkLst_PartNo = New DataColumn("ChkLst_PartNo", GetType(String), Nothing, MappingType.Element)
      dcChkLst_PartNo.MaxLength = 1
      Columns.Add(dcChkLst_PartNo)
      dcChkLst_PartUnNec = New DataColumn("ChkLst_PartUnNec", GetType(String), Nothing, MappingType.Element)
      dcChkLst_PartUnNec.MaxLength = 1
      Columns.Add(dcChkLst_PartUnNec)
      ' StatoMessaggiRedd is a nullable Short like Messaggi. An unset state stays DBNull rather
      ' than 0.
      dcStatoMessaggiRedd = New DataColumn("StatoMessaggiRedd", GetType(Short), Nothing, MappingType.Element)
      Columns.Add(dcStatoMessaggiRedd)
      dcChkLst_BilChiusYes = New DataColumn("ChkLst_BilChiusYes", GetType(String), Nothing, MappingType.Element)
      dcChkLst_BilChiusYes.MaxLength = 1
      Columns.Add(dcChkLst_BilChiusYes)
      dcChkLst_BilChiusNo = New DataColumn("ChkLst_BilChiusNo", GetType(String), Nothing, MappingType.Element)
      dcChkLst_BilChiusNo.MaxLength = 1
      Columns.Add(dcChkLst_BilChiusNo)
      dcChkLst_BilChiusUnNec = New DataColumn("ChkLst_BilChiusUnNec", GetType(String), Nothing, MappingType.Element)
      dcChkLst_BilChiusUnNec.MaxLength = 1
      Columns.Add(dcChkLst_BilChiusUnNec)
      ' Var_DataBilChius and Var_OraBilChius follow the BilChius triple and share its suffix, the
      ' same shape as the ExpSc1N block.
      dcVar_DataBilChius = New DataColumn("Var_DataBilChius", GetType(String), Nothing, MappingType.Element)
      dcVar_DataBilChius.MaxLength = 8
      Columns.Add(dcVar_DataBilChius)
      dcVar_OraBilChius = New DataColumn("Var_OraBilChius", GetType(String), Nothing, MappingType.Element)
      dcVar_OraBilChius.MaxLength = 6
      Columns.Add(dcVar_OraBilChius)
      ' DatImpCorr, OraImpCorr and SiglaOpImpCorr use the same lengths (8, 6 and 10) as the
      ' DatCtrl, OraCtrl and SiglaOpCtrl group above.
      dcDatImpCorr = New DataColumn("DatImpCorr", GetType(String), Nothing, MappingType.Element)
      dcDatImpCorr.MaxLength = 8
      ' DatImpCorr starts the third date, time and operator block, after the Var_ and Ctrl blocks.
      ' The three blocks are set independently of one another.
      Columns.Add(dcDatImpCorr)
      dcOraImpCorr = New DataColumn("OraImpCorr", GetType(String), Nothing, MappingType.Element)
      dcOraImpCorr.MaxLength = 6
      Columns.Add(dcOraImpCorr)
      dcSiglaOpImpCorr = New DataColumn("SiglaOpImpCorr", GetType(String), Nothing, MappingType.Element)
      dcSiglaOpImpCorr.MaxLength = 10
      Columns.Add(dcSiglaOpImpCorr)
      ' These eight columns follow the same suffix order as R_Qua and C_Qua above.
      dcC_OldQuaTR = New DataColumn("C_OldQuaTR", GetType(String), Nothing, MappingType.Element)
      dcC_OldQuaTR.MaxLength = 1
      ' C_OldQua does not follow C_Qua directly. Between C_QuaRJ and C_OldQuaTR lie 21 columns:
      ' Filler18 to Filler26, the Part triple, StatoMessaggiRedd, the BilChius triple and pair,
      ' and the ImpCorr block. Each C_OldQua column is therefore 29 ordinals after its C_Qua
      ' partner.
      Columns.Add(dcC_OldQuaTR)
      dcC_OldQuaRK = New DataColumn("C_OldQuaRK", GetType(String), Nothing, MappingType.Element)
      dcC_OldQuaRK.MaxLength = 1
      Columns.Add(dcC_OldQuaRK)
      dcC_OldQuaRU = New DataColumn("C_OldQuaRU", GetType(String), Nothing, MappingType.Element)
      dcC_OldQuaRU.MaxLength = 1
      Columns.Add(dcC_OldQuaRU)
      dcC_OldQuaCE = New DataColumn("C_OldQuaCE", GetType(String), Nothing, MappingType.Element)
      dcC_OldQuaCE.MaxLength = 1
      Columns.Add(dcC_OldQuaCE)
      dcC_OldQuaRH = New DataColumn("C_OldQuaRH", GetType(String), Nothing, MappingType.Element)
      dcC_OldQuaRH.MaxLength = 1
      Columns.Add(dcC_OldQuaRH)
      dcC_OldQuaRL = New DataColumn("C_OldQuaRL", GetType(String), Nothing, MappingType.Element)
      dcC_OldQuaRL.MaxLength = 1
      Columns.Add(dcC_OldQuaRL)
      dcC_OldQuaRT = New DataColumn("C_OldQuaRT", GetType(String), Nothing, MappingType.Element)
      dcC_OldQuaRT.MaxLength = 1
      Columns.Add(dcC_OldQuaRT)
      dcC_OldQuaRJ = New DataColumn("C_OldQuaRJ", GetType(String), Nothing, MappingType.Element)
      dcC_OldQuaRJ.MaxLength = 1
      Columns.Add(dcC_OldQuaRJ)
      ' The StatoMessaggi columns are all nullable Short, one per suffix. Code that iterates
      ' them by name must use these exact suffixes, and some suffixes are shorter than others
      ' (FG, CA, CN, RS).
      dcStatoMessaggiIMP = New DataColumn("StatoMessaggiIMP", GetType(Short), Nothing, MappingType.Element)
      ' This run holds 36 StatoMessaggi columns, from IMP to ACE. StatoMessaggiRedd, added
      ' earlier, lies outside the run, yet a name test such as StartsWith("StatoMessaggi") also
      ' matches it and finds 37 columns.
      Columns.Add(dcStatoMessaggiIMP)
      dcStatoMessaggiANA = New DataColumn("StatoMessaggiANA", GetType(Short), Nothing, MappingType.Element)
      Columns.Add(dcStatoMessaggiANA)
      dcStatoMessaggiTER = New DataColumn("StatoMessaggiTER", GetType(Short), Nothing, MappingType.Element)
      Columns.Add(dcStatoMessaggiTER)
      dcStatoMessaggiFAB = New DataColumn("StatoMessaggiFAB", GetType(Short), Nothing, MappingType.Element)
      Columns.Add(dcStatoMessaggiFAB)
      dcStatoMessaggiFG = New DataColumn("StatoMessaggiFG", GetType(Short), Nothing, MappingType.Element)
      Columns.Add(dcStatoMessaggiFG)
      dcStatoMessaggiPLU = New DataColumn("StatoMessaggiPLU", GetType(Short), Nothing, MappingType.Element)
      Columns.Add(dcStatoMessaggiPLU)
      dcStatoMessaggiSOP = New DataColumn("StatoMessaggiSOP", GetType(Short), Nothing, MappingType.Element)
      Columns.Add(dcStatoMessaggiSOP)
      dcStatoMessaggiSPE = New DataColumn("StatoMessaggiSPE", GetType(Short), Nothing, MappingType.Element)
      Columns.Add(dcStatoMessaggiSPE)
      dcStatoMessaggiSPP = New DataColumn("StatoMessaggiSPP", GetType(Short), Nothing, MappingType.Element)
      Columns.Add(dcStatoMessaggiSPP)
      dcStatoMessaggiSPS = New DataColumn("StatoMessaggiSPS", GetType(Short), Nothing, MappingType.Element)
      Columns.Add(dcStatoMessaggiSPS)
      dcStatoMessaggiMAN = New DataColumn("StatoMessaggiMAN", GetType(Short), Nothing, MappingType.Element)
      Columns.Add(dcStatoMessaggiMAN)
      dcStatoMessaggiCON = New DataColumn("StatoMessaggiCON", GetType(Short), Nothing, MappingType.Element)
      Columns.Add(dcStatoMessaggiCON)
      dcStatoMessaggiLEA = New DataColumn("StatoMessaggiLEA", GetType(Short), Nothing, MappingType.Element)
      Columns.Add(dcStatoMessaggiLEA)
      dcStatoMessaggiCA = New DataColumn("StatoMessaggiCA", GetType(Short), Nothing, MappingType.Element)
      ' StatoMessaggiCA and StatoMessaggiCAC are distinct columns. A prefix test for
      ' "StatoMessaggiCA" matches both, so only the exact name picks one of them.
      Columns.Add(dcStatoMessaggiCA)
      dcStatoMessaggiCAC = New DataColumn("StatoMessaggiCAC", GetType(Short), Nothing, MappingType.Element)
      Columns.Add(dcStatoMessaggiCAC)
      dcStatoMessaggiINP = New DataColumn("StatoMessaggiINP", GetType(Short), Nothing, MappingType.Element)
      Columns.Add(dcStatoMessaggiINP)
      dcStatoMessaggiICF = New DataColumn("StatoMessaggiICF", GetType(Short), Nothing, MappingType.Element)
      Columns.Add(dcStatoMessaggiICF)
      dcStatoMessaggiQUI = New DataColumn("StatoMessaggiQUI", GetType(Short), Nothing, MappingType.Element)
      Columns.Add(dcStatoMessaggiQUI)
      dcStatoMessaggiCN = New DataColumn("StatoMessaggiCN", GetType(Short), Nothing, MappingType.Element)
      Columns.Add(dcStatoMessaggiCN)
      dcStatoMessaggiGEN = New DataColumn("StatoMessaggiGEN", GetType(Short), Nothing, MappingType.Element)
      Columns.Add(dcStatoMessaggiGEN)
      dcStatoMessaggiUTP = New DataColumn("StatoMessaggiUTP", GetType(Short), Nothing, MappingType.Element)
      Columns.Add(dcStatoMessaggiUTP)
      dcStatoMessaggiPER = New DataColumn("StatoMessaggiPER", GetType(Short), Nothing, MappingType.Element)
      Columns.Add(dcStatoMessaggiPER)
      dcStatoMessaggiSOC = New DataColumn("StatoMessaggiSOC", GetType(Short), Nothing, MappingType.Element)
      Columns.Add(dcStatoMessaggiSOC)
      dcStatoMessaggiRS = New DataColumn("StatoMessaggiRS", GetType(Short), Nothing, MappingType.Element)
      Columns.Add(dcStatoMessaggiRS)
      dcStatoMessaggiRIE = New DataColumn("StatoMessaggiRIE", GetType(Short), Nothing, MappingType.Element)
      Columns.Add(dcStatoMessaggiRIE)
      dcStatoMessaggiRIV = New DataColumn("StatoMessaggiRIV", GetType(Short), Nothing, MappingType.Element)
      Columns.Add(dcStatoMessaggiRIV)
      ' From here the eight Qua suffixes appear as CE, RL, RK, RJ, TR, RU, RH, RT, with IRA
      ' between RL and RK. R_Qua uses the order TR, RK, RU, CE, RH, RL, RT, RJ, so pairing the two
      ' runs by position pairs the wrong columns.
      dcStatoMessaggiCE = New DataColumn("StatoMessaggiCE", GetType(Short), Nothing, MappingType.Element)
      Columns.Add(dcStatoMessaggiCE)
      dcStatoMessaggiRL = New DataColumn("StatoMessaggiRL", GetType(Short), Nothing, MappingType.Element)
      Columns.Add(dcStatoMessaggiRL)
      dcStatoMessaggiIRA = New DataColumn("StatoMessaggiIRA", GetType(Short), Nothing, MappingType.Element)
      Columns.Add(dcStatoMessaggiIRA)
      dcStatoMessaggiRK = New DataColumn("StatoMessaggiRK", GetType(Short), Nothing, MappingType.Element)
      Columns.Add(dcStatoMessaggiRK)
      dcStatoMessaggiRJ = New DataColumn("StatoMessaggiRJ", GetType(Short), Nothing, MappingType.Element)
      Columns.Add(dcStatoMessaggiRJ)
      dcStatoMessaggiTR = New DataColumn("StatoMessaggiTR", GetType(Short), Nothing, MappingType.Element)
      Columns.Add(dcStatoMessaggiTR)
      dcStatoMessaggiRU = New DataColumn("StatoMessaggiRU", GetType(Short), Nothing, MappingType.Element)
      Columns.Add(dcStatoMessaggiRU)
      dcStatoMessaggiRH = New DataColumn("StatoMessaggiRH", GetType(Short), Nothing, MappingType.Element)
      Columns.Add(dcStatoMessaggiRH)
      dcStatoMessaggiRT = New DataColumn("StatoMessaggiRT", GetType(Short), Nothing, MappingType.Element)
      Columns.Add(dcStatoMessaggiRT)
      dcStatoMessaggiACE = New DataColumn("StatoMessaggiACE", GetType(Short), Nothing, MappingType.Element)
      ' StatoMessaggiACE ends the run. ACE has an R_, a C_ and a StatoMessaggi column, but no
      ' C_Old column.
      Columns.Add(dcStatoMessaggiACE)
      dcDatVarImpCaFi = New DataColumn("DatVarImpCaFi", GetType(String), Nothing, MappingType.Element)
      dcDatVarImpCaFi.MaxLength = 8
      ' Here the date and time pair comes before its ImpCaFi triple, the reverse of the ExpSc1N
      ' and BilChius blocks, so code that expects a pair right after a triple misses it. Like the
      ' Conv and Omn pairs, it uses the DatVar and OraVar spelling.
      Columns.Add(dcDatVarImpCaFi)
      dcOraVarImpCaFi = New DataColumn("OraVarImpCaFi", GetType(String), Nothing, MappingType.Element)
      dcOraVarImpCaFi.MaxLength = 6
      Columns.Add(dcOraVarImpCaFi)
      dcChkLst_ImpCaFiYes = New DataColumn("ChkLst_ImpCaFiYes", GetType(String), Nothing, MappingType.Element)
      dcChkLst_ImpCaFiYes.MaxLength = 1
      Columns.Add(dcChkLst_ImpCaFiYes)
      dcChkLst_ImpCaFiNo = New DataColumn("ChkLst_ImpCaFiNo", GetType(String), Nothing, MappingType.Element)
      dcChkLst_ImpCaFiNo.MaxLength = 1
      Columns.Add(dcChkLst_ImpCaFiNo)
      dcChkLst_ImpCaFiUnNec = New DataColumn("ChkLst_ImpCaFiUnNec", GetType(String), Nothing, MappingType.Element)
      dcChkLst_ImpCaFiUnNec.MaxLength = 1
      Columns.Add(dcChkLst_ImpCaFiUnNec)
      dcImpCasFiscEseguito = New DataColumn("ImpCasFiscEseguito", GetType(String), Nothing, MappingType.Element)
      dcImpCasFiscEseguito.MaxLength = 1
      ' ImpCasFiscEseguito spells its suffix differently from the ImpCaFi columns, so a lookup
      ' built from "ImpCaFi" does not find it.
      Columns.Add(dcImpCasFiscEseguito)
      dcDichDaRedditi = New DataColumn("DichDaRedditi", GetType(String), Nothing, MappingType.Element)
      dcDichDaRedditi.MaxLength = 1
      ' DichDaRedditi is an independent one-character flag with no default, and it is the last
      ' String flag before the two Short columns.
      Columns.Add(dcDichDaRedditi)
      ' ConsideraVersato and TipoBilancio are Short, not one-character strings like most flag
      ' columns here. They take numbers, not text codes.
      dcConsideraVersato = New DataColumn("ConsideraVersato", GetType(Short), Nothing, MappingType.Element)
      ' Example: 1 or 0 can be stored in ConsideraVersato, while a text value such as "X" cannot
      ' be converted to Short and is rejected. A new row leaves both ConsideraVersato and
      ' TipoBilancio as DBNull.
      Columns.Add(dcConsideraVersato)
      dcTipoBilancio = New DataColumn("TipoBilancio", GetType(Short), Nothing, MappingType.Element)
      Columns.Add(dcTipoBilancio)
      ' Sys_NumArc holds up to 5 characters and belongs to the unique key. Because the
      ' primary-key constraint makes it non-null, every row needs a value before Rows.Add.
      dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(String), Nothing, MappingType.Element)
      dcSys_NumArc.MaxLength = 5
      ' With the primary key in place, Rows.Find takes the three key values in constraint order,
      ' for example Rows.Find(New Object() {padre, custom, numArc}). Passing them in another order
      ' compares each value with the wrong column.
      Columns.Add(dcSys_NumArc)
      ' Sys_Identity is numbered locally from 1 in steps of 1, so a table's first new row gets
      ' 1, the next 2, and so on. When loaded rows carry a higher value, ADO.NET continues
      ' numbering after the highest one. The column is Integer, so numbering cannot go past
      ' 2,147,483,647. AllowDBNull False causes no trouble for new rows here, because
      ' auto-increment always fills the value. This column is not part of the unique key below.
      dcSys_Identity = New DataColumn("Sys_Identity", GetType(Integer), Nothing, MappingType.Element)
      ' Nothing in this method makes Sys_Identity unique. A value assigned to it explicitly is
      ' stored as given, so two rows can hold the same Sys_Identity when their key columns differ.
      dcSys_Identity.AllowDBNull = False
      dcSys_Identity.AutoIncrement = True
      dcSys_Identity.AutoIncrementSeed = 1
      dcSys_Identity.AutoIncrementStep = 1
      Columns.Add(dcSys_Identity)
      ' Sys_NumDic disallows DBNull and has no default or auto-increment. A row that reaches
      ' Rows.Add without a value here fails with a NoNullAllowedException.
      dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(Integer), Nothing, MappingType.Element)
      dcSys_NumDic.AllowDBNull = False
      ' Sys_NumDic is an Integer outside the key, so two rows may share a Sys_NumDic when their
      ' ChiavePadre, ChiaveCustom and Sys_NumArc values differ. It has the same Integer range as
      ' Sys_Identity.
      Columns.Add(dcSys_NumDic)
      ' Adding this constraint with isPrimaryKey True makes ChiavePadre, ChiaveCustom and
      ' Sys_NumArc the table's primary key. ADO.NET then marks those three columns as not
      ' allowing DBNull, so each of them needs a value before a row is added. It must come after
      ' all three Columns.Add calls, because a constraint can only use columns already in this
      ' table. Rows.Add, and every later change to a key column, throws a ConstraintException
      ' when the three values together repeat an existing row. String matching here follows the
      ' table's CaseSensitive setting. Adding a second constraint named "UqcIMP_088", or a
      ' second primary key, throws.
      Constraints.Add(New UniqueConstraint("UqcIMP_088", New DataColumn() {dcChiavePadre, dcChiaveCustom, dcSys_NumArc}, True))

    End Sub

#End Region

  End Class
End Class
