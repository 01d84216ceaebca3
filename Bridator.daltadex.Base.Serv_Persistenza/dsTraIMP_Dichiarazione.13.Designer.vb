Partial Public Class dsTraIMP_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _IMP_088DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable
        
        Private Sub InitClass()
            Me.dcFLAG = New System.Data.DataColumn("FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcFLAG.MaxLength = 1
            MyBase.Columns.Add(Me.dcFLAG)
            Me.dcDatVar = New System.Data.DataColumn("DatVar", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVar.MaxLength = 6
            MyBase.Columns.Add(Me.dcDatVar)
            Me.dcOraVar = New System.Data.DataColumn("OraVar", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            MyBase.Columns.Add(Me.dcOraVar)
            Me.dcFlagEdit = New System.Data.DataColumn("FlagEdit", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(Me.dcFlagEdit)
            Me.dcChiavePadre = New System.Data.DataColumn("ChiavePadre", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadre.MaxLength = 6
            Me.dcChiavePadre.ExtendedProperties.Add("PK", true)
            MyBase.Columns.Add(Me.dcChiavePadre)
            Me.dcChiaveCustom = New System.Data.DataColumn("ChiaveCustom", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", true)
            MyBase.Columns.Add(Me.dcChiaveCustom)
            Me.dcVar_Data = New System.Data.DataColumn("Var_Data", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVar_Data.MaxLength = 8
            MyBase.Columns.Add(Me.dcVar_Data)
            Me.dcVar_Ora = New System.Data.DataColumn("Var_Ora", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVar_Ora.MaxLength = 6
            MyBase.Columns.Add(Me.dcVar_Ora)
            Me.dcVar_SiglaOp = New System.Data.DataColumn("Var_SiglaOp", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVar_SiglaOp.MaxLength = 10
            MyBase.Columns.Add(Me.dcVar_SiglaOp)
            Me.dcDatCtrl = New System.Data.DataColumn("DatCtrl", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcDatCtrl.MaxLength = 8
            MyBase.Columns.Add(Me.dcDatCtrl)
            Me.dcOraCtrl = New System.Data.DataColumn("OraCtrl", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcOraCtrl.MaxLength = 6
            MyBase.Columns.Add(Me.dcOraCtrl)
            Me.dcSiglaOpCtrl = New System.Data.DataColumn("SiglaOpCtrl", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcSiglaOpCtrl.MaxLength = 10
            MyBase.Columns.Add(Me.dcSiglaOpCtrl)
            Me.dcPronSta = New System.Data.DataColumn("PronSta", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcPronSta.MaxLength = 1
            MyBase.Columns.Add(Me.dcPronSta)
            Me.dcDaCalcolare = New System.Data.DataColumn("DaCalcolare", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcDaCalcolare.MaxLength = 1
            MyBase.Columns.Add(Me.dcDaCalcolare)
            Me.dcR_PlusPatr = New System.Data.DataColumn("R_PlusPatr", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcR_PlusPatr.MaxLength = 1
            MyBase.Columns.Add(Me.dcR_PlusPatr)
            Me.dcR_LeaseBack = New System.Data.DataColumn("R_LeaseBack", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcR_LeaseBack.MaxLength = 1
            MyBase.Columns.Add(Me.dcR_LeaseBack)
            Me.dcR_SoprAtt = New System.Data.DataColumn("R_SoprAtt", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcR_SoprAtt.MaxLength = 1
            MyBase.Columns.Add(Me.dcR_SoprAtt)
            Me.dcR_SpeEs = New System.Data.DataColumn("R_SpeEs", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcR_SpeEs.MaxLength = 1
            MyBase.Columns.Add(Me.dcR_SpeEs)
            Me.dcR_SpeStu = New System.Data.DataColumn("R_SpeStu", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcR_SpeStu.MaxLength = 1
            MyBase.Columns.Add(Me.dcR_SpeStu)
            Me.dcR_Manut = New System.Data.DataColumn("R_Manut", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcR_Manut.MaxLength = 1
            MyBase.Columns.Add(Me.dcR_Manut)
            Me.dcR_ContrLib = New System.Data.DataColumn("R_ContrLib", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcR_ContrLib.MaxLength = 1
            MyBase.Columns.Add(Me.dcR_ContrLib)
            Me.dcR_CompAmm = New System.Data.DataColumn("R_CompAmm", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcR_CompAmm.MaxLength = 1
            MyBase.Columns.Add(Me.dcR_CompAmm)
            Me.dcR_CompAmmCorr = New System.Data.DataColumn("R_CompAmmCorr", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcR_CompAmmCorr.MaxLength = 1
            MyBase.Columns.Add(Me.dcR_CompAmmCorr)
            Me.dcR_ImpNoPag = New System.Data.DataColumn("R_ImpNoPag", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcR_ImpNoPag.MaxLength = 1
            MyBase.Columns.Add(Me.dcR_ImpNoPag)
            Me.dcR_ImpCompFut = New System.Data.DataColumn("R_ImpCompFut", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcR_ImpCompFut.MaxLength = 1
            MyBase.Columns.Add(Me.dcR_ImpCompFut)
            Me.dcR_Quiescenza = New System.Data.DataColumn("R_Quiescenza", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcR_Quiescenza.MaxLength = 1
            MyBase.Columns.Add(Me.dcR_Quiescenza)
            Me.dcR_CompNeg = New System.Data.DataColumn("R_CompNeg", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcR_CompNeg.MaxLength = 1
            MyBase.Columns.Add(Me.dcR_CompNeg)
            Me.dcR_RicGen = New System.Data.DataColumn("R_RicGen", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcR_RicGen.MaxLength = 1
            MyBase.Columns.Add(Me.dcR_RicGen)
            Me.dcR_AmmAnt = New System.Data.DataColumn("R_AmmAnt", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcR_AmmAnt.MaxLength = 1
            MyBase.Columns.Add(Me.dcR_AmmAnt)
            Me.dcR_UtPer = New System.Data.DataColumn("R_UtPer", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcR_UtPer.MaxLength = 1
            MyBase.Columns.Add(Me.dcR_UtPer)
            Me.dcR_PerdFis = New System.Data.DataColumn("R_PerdFis", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcR_PerdFis.MaxLength = 1
            MyBase.Columns.Add(Me.dcR_PerdFis)
            Me.dcR_RiepFin = New System.Data.DataColumn("R_RiepFin", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcR_RiepFin.MaxLength = 1
            MyBase.Columns.Add(Me.dcR_RiepFin)
            Me.dcR_SocNoOp = New System.Data.DataColumn("R_SocNoOp", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcR_SocNoOp.MaxLength = 1
            MyBase.Columns.Add(Me.dcR_SocNoOp)
            Me.dcR_RivCiv = New System.Data.DataColumn("R_RivCiv", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcR_RivCiv.MaxLength = 1
            MyBase.Columns.Add(Me.dcR_RivCiv)
            Me.dcR_FG = New System.Data.DataColumn("R_FG", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcR_FG.MaxLength = 1
            MyBase.Columns.Add(Me.dcR_FG)
            Me.dcR_IrapUni = New System.Data.DataColumn("R_IrapUni", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcR_IrapUni.MaxLength = 1
            MyBase.Columns.Add(Me.dcR_IrapUni)
            Me.dcR_ACE = New System.Data.DataColumn("R_ACE", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcR_ACE.MaxLength = 1
            MyBase.Columns.Add(Me.dcR_ACE)
            Me.dcR_AltroRS = New System.Data.DataColumn("R_AltroRS", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcR_AltroRS.MaxLength = 1
            MyBase.Columns.Add(Me.dcR_AltroRS)
            Me.dcC_PlusPatr = New System.Data.DataColumn("C_PlusPatr", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcC_PlusPatr.MaxLength = 1
            MyBase.Columns.Add(Me.dcC_PlusPatr)
            Me.dcC_LeaseBack = New System.Data.DataColumn("C_LeaseBack", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcC_LeaseBack.MaxLength = 1
            MyBase.Columns.Add(Me.dcC_LeaseBack)
            Me.dcC_SoprAtt = New System.Data.DataColumn("C_SoprAtt", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcC_SoprAtt.MaxLength = 1
            MyBase.Columns.Add(Me.dcC_SoprAtt)
            Me.dcC_SpeEs = New System.Data.DataColumn("C_SpeEs", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcC_SpeEs.MaxLength = 1
            MyBase.Columns.Add(Me.dcC_SpeEs)
            Me.dcC_SpeStu = New System.Data.DataColumn("C_SpeStu", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcC_SpeStu.MaxLength = 1
            MyBase.Columns.Add(Me.dcC_SpeStu)
            Me.dcC_Manut = New System.Data.DataColumn("C_Manut", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcC_Manut.MaxLength = 1
            MyBase.Columns.Add(Me.dcC_Manut)
            Me.dcC_ContrLib = New System.Data.DataColumn("C_ContrLib", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcC_ContrLib.MaxLength = 1
            MyBase.Columns.Add(Me.dcC_ContrLib)
            Me.dcC_CompAmm = New System.Data.DataColumn("C_CompAmm", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcC_CompAmm.MaxLength = 1
            MyBase.Columns.Add(Me.dcC_CompAmm)
            Me.dcC_CompAmmCorr = New System.Data.DataColumn("C_CompAmmCorr", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcC_CompAmmCorr.MaxLength = 1
            MyBase.Columns.Add(Me.dcC_CompAmmCorr)
            Me.dcC_ImpNoPag = New System.Data.DataColumn("C_ImpNoPag", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcC_ImpNoPag.MaxLength = 1
            MyBase.Columns.Add(Me.dcC_ImpNoPag)
            Me.dcC_ImpCompFut = New System.Data.DataColumn("C_ImpCompFut", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcC_ImpCompFut.MaxLength = 1
            MyBase.Columns.Add(Me.dcC_ImpCompFut)
            Me.dcC_Quiescenza = New System.Data.DataColumn("C_Quiescenza", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcC_Quiescenza.MaxLength = 1
            MyBase.Columns.Add(Me.dcC_Quiescenza)
            Me.dcC_CompNeg = New System.Data.DataColumn("C_CompNeg", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcC_CompNeg.MaxLength = 1
            MyBase.Columns.Add(Me.dcC_CompNeg)
            Me.dcC_RicGen = New System.Data.DataColumn("C_RicGen", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcC_RicGen.MaxLength = 1
            MyBase.Columns.Add(Me.dcC_RicGen)
            Me.dcC_AmmAnt = New System.Data.DataColumn("C_AmmAnt", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcC_AmmAnt.MaxLength = 1
            MyBase.Columns.Add(Me.dcC_AmmAnt)
            Me.dcC_UtPer = New System.Data.DataColumn("C_UtPer", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcC_UtPer.MaxLength = 1
            MyBase.Columns.Add(Me.dcC_UtPer)
            Me.dcC_PerdFis = New System.Data.DataColumn("C_PerdFis", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcC_PerdFis.MaxLength = 1
            MyBase.Columns.Add(Me.dcC_PerdFis)
            Me.dcC_RiepFin = New System.Data.DataColumn("C_RiepFin", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcC_RiepFin.MaxLength = 1
            MyBase.Columns.Add(Me.dcC_RiepFin)
            Me.dcC_SocNoOp = New System.Data.DataColumn("C_SocNoOp", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcC_SocNoOp.MaxLength = 1
            MyBase.Columns.Add(Me.dcC_SocNoOp)
            Me.dcC_RivCiv = New System.Data.DataColumn("C_RivCiv", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcC_RivCiv.MaxLength = 1
            MyBase.Columns.Add(Me.dcC_RivCiv)
            Me.dcC_FG = New System.Data.DataColumn("C_FG", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcC_FG.MaxLength = 1
            MyBase.Columns.Add(Me.dcC_FG)
            Me.dcC_IrapUni = New System.Data.DataColumn("C_IrapUni", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcC_IrapUni.MaxLength = 1
            MyBase.Columns.Add(Me.dcC_IrapUni)
            Me.dcC_ACE = New System.Data.DataColumn("C_ACE", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcC_ACE.MaxLength = 1
            MyBase.Columns.Add(Me.dcC_ACE)
            Me.dcC_AltroRS = New System.Data.DataColumn("C_AltroRS", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcC_AltroRS.MaxLength = 1
            MyBase.Columns.Add(Me.dcC_AltroRS)
            Me.dcTipoStampa = New System.Data.DataColumn("TipoStampa", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcTipoStampa.MaxLength = 1
            MyBase.Columns.Add(Me.dcTipoStampa)
            Me.dcDisplaySt = New System.Data.DataColumn("DisplaySt", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcDisplaySt.MaxLength = 18
            MyBase.Columns.Add(Me.dcDisplaySt)
            Me.dcMessaggi = New System.Data.DataColumn("Messaggi", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcMessaggi)
            Me.dcEseguiMes = New System.Data.DataColumn("EseguiMes", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcEseguiMes.MaxLength = 1
            MyBase.Columns.Add(Me.dcEseguiMes)
            Me.dcCodTabRacc_Ires = New System.Data.DataColumn("CodTabRacc_Ires", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCodTabRacc_Ires.MaxLength = 3
            MyBase.Columns.Add(Me.dcCodTabRacc_Ires)
            Me.dcCodTabRacc_Irap = New System.Data.DataColumn("CodTabRacc_Irap", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCodTabRacc_Irap.MaxLength = 3
            MyBase.Columns.Add(Me.dcCodTabRacc_Irap)
            Me.dcBlackOut = New System.Data.DataColumn("BlackOut", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcBlackOut.MaxLength = 1
            MyBase.Columns.Add(Me.dcBlackOut)
            Me.dcChkLst_ExpSc1NYes = New System.Data.DataColumn("ChkLst_ExpSc1NYes", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_ExpSc1NYes.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_ExpSc1NYes)
            Me.dcChkLst_ExpSc1NNo = New System.Data.DataColumn("ChkLst_ExpSc1NNo", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_ExpSc1NNo.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_ExpSc1NNo)
            Me.dcChkLst_ExpSc1NUnNec = New System.Data.DataColumn("ChkLst_ExpSc1NUnNec", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_ExpSc1NUnNec.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_ExpSc1NUnNec)
            Me.dcVar_DataExpSc1N = New System.Data.DataColumn("Var_DataExpSc1N", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVar_DataExpSc1N.MaxLength = 8
            MyBase.Columns.Add(Me.dcVar_DataExpSc1N)
            Me.dcVar_OraExpSc1N = New System.Data.DataColumn("Var_OraExpSc1N", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVar_OraExpSc1N.MaxLength = 6
            MyBase.Columns.Add(Me.dcVar_OraExpSc1N)
            Me.dcChkLst_OpzFroYes = New System.Data.DataColumn("ChkLst_OpzFroYes", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_OpzFroYes.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_OpzFroYes)
            Me.dcChkLst_OpzFroNo = New System.Data.DataColumn("ChkLst_OpzFroNo", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_OpzFroNo.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_OpzFroNo)
            Me.dcChkLst_OpzFroUnNec = New System.Data.DataColumn("ChkLst_OpzFroUnNec", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_OpzFroUnNec.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_OpzFroUnNec)
            Me.dcChkLst_SocNoOpYes = New System.Data.DataColumn("ChkLst_SocNoOpYes", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_SocNoOpYes.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_SocNoOpYes)
            Me.dcChkLst_SocNoOpNo = New System.Data.DataColumn("ChkLst_SocNoOpNo", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_SocNoOpNo.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_SocNoOpNo)
            Me.dcChkLst_SocNoOpUnNec = New System.Data.DataColumn("ChkLst_SocNoOpUnNec", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_SocNoOpUnNec.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_SocNoOpUnNec)
            Me.dcChkLst_IntPassYes = New System.Data.DataColumn("ChkLst_IntPassYes", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_IntPassYes.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_IntPassYes)
            Me.dcChkLst_IntPassNo = New System.Data.DataColumn("ChkLst_IntPassNo", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_IntPassNo.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_IntPassNo)
            Me.dcChkLst_IntPassUnNec = New System.Data.DataColumn("ChkLst_IntPassUnNec", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_IntPassUnNec.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_IntPassUnNec)
            Me.dcChkLst_ImpCorrYes = New System.Data.DataColumn("ChkLst_ImpCorrYes", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_ImpCorrYes.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_ImpCorrYes)
            Me.dcChkLst_ImpCorrNo = New System.Data.DataColumn("ChkLst_ImpCorrNo", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_ImpCorrNo.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_ImpCorrNo)
            Me.dcChkLst_ImpCorrUnNec = New System.Data.DataColumn("ChkLst_ImpCorrUnNec", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_ImpCorrUnNec.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_ImpCorrUnNec)
            Me.dcChkLst_PerditeYes = New System.Data.DataColumn("ChkLst_PerditeYes", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_PerditeYes.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_PerditeYes)
            Me.dcChkLst_PerditeNo = New System.Data.DataColumn("ChkLst_PerditeNo", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_PerditeNo.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_PerditeNo)
            Me.dcChkLst_PerditeUnNec = New System.Data.DataColumn("ChkLst_PerditeUnNec", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_PerditeUnNec.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_PerditeUnNec)
            Me.dcChkLst_SimIrapYes = New System.Data.DataColumn("ChkLst_SimIrapYes", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_SimIrapYes.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_SimIrapYes)
            Me.dcChkLst_SimIrapNo = New System.Data.DataColumn("ChkLst_SimIrapNo", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_SimIrapNo.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_SimIrapNo)
            Me.dcChkLst_SimIrapUnNec = New System.Data.DataColumn("ChkLst_SimIrapUnNec", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_SimIrapUnNec.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_SimIrapUnNec)
            Me.dcChkLst_DebCreVYes = New System.Data.DataColumn("ChkLst_DebCreVYes", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_DebCreVYes.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_DebCreVYes)
            Me.dcChkLst_DebCreVNo = New System.Data.DataColumn("ChkLst_DebCreVNo", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_DebCreVNo.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_DebCreVNo)
            Me.dcChkLst_DebCreVUnNec = New System.Data.DataColumn("ChkLst_DebCreVUnNec", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_DebCreVUnNec.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_DebCreVUnNec)
            Me.dcChkLst_VerQuaVYes = New System.Data.DataColumn("ChkLst_VerQuaVYes", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_VerQuaVYes.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_VerQuaVYes)
            Me.dcChkLst_VerQuaVNo = New System.Data.DataColumn("ChkLst_VerQuaVNo", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_VerQuaVNo.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_VerQuaVNo)
            Me.dcChkLst_VerQuaVUnNec = New System.Data.DataColumn("ChkLst_VerQuaVUnNec", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_VerQuaVUnNec.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_VerQuaVUnNec)
            Me.dcChkLst_ConvYes = New System.Data.DataColumn("ChkLst_ConvYes", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_ConvYes.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_ConvYes)
            Me.dcChkLst_ConvNo = New System.Data.DataColumn("ChkLst_ConvNo", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_ConvNo.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_ConvNo)
            Me.dcChkLst_ConvUnNec = New System.Data.DataColumn("ChkLst_ConvUnNec", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_ConvUnNec.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_ConvUnNec)
            Me.dcDatVarConv = New System.Data.DataColumn("DatVarConv", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVarConv.MaxLength = 8
            MyBase.Columns.Add(Me.dcDatVarConv)
            Me.dcOraVarConv = New System.Data.DataColumn("OraVarConv", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVarConv.MaxLength = 6
            MyBase.Columns.Add(Me.dcOraVarConv)
            Me.dcChkLst_AnagYes = New System.Data.DataColumn("ChkLst_AnagYes", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_AnagYes.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_AnagYes)
            Me.dcChkLst_AnagNo = New System.Data.DataColumn("ChkLst_AnagNo", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_AnagNo.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_AnagNo)
            Me.dcChkLst_AnagUnNec = New System.Data.DataColumn("ChkLst_AnagUnNec", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_AnagUnNec.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_AnagUnNec)
            Me.dcDatVarOmn = New System.Data.DataColumn("DatVarOmn", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVarOmn.MaxLength = 8
            MyBase.Columns.Add(Me.dcDatVarOmn)
            Me.dcOraVarOmn = New System.Data.DataColumn("OraVarOmn", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVarOmn.MaxLength = 6
            MyBase.Columns.Add(Me.dcOraVarOmn)
            Me.dcChkLst_TraVerYes = New System.Data.DataColumn("ChkLst_TraVerYes", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_TraVerYes.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_TraVerYes)
            Me.dcChkLst_TraVerNo = New System.Data.DataColumn("ChkLst_TraVerNo", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_TraVerNo.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_TraVerNo)
            Me.dcChkLst_TraVerUnNec = New System.Data.DataColumn("ChkLst_TraVerUnNec", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_TraVerUnNec.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_TraVerUnNec)
            Me.dcVar_DataF24 = New System.Data.DataColumn("Var_DataF24", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVar_DataF24.MaxLength = 8
            MyBase.Columns.Add(Me.dcVar_DataF24)
            Me.dcVar_OraF24 = New System.Data.DataColumn("Var_OraF24", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVar_OraF24.MaxLength = 6
            MyBase.Columns.Add(Me.dcVar_OraF24)
            Me.dcChkLst_TraContYes = New System.Data.DataColumn("ChkLst_TraContYes", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_TraContYes.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_TraContYes)
            Me.dcChkLst_TraContNo = New System.Data.DataColumn("ChkLst_TraContNo", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_TraContNo.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_TraContNo)
            Me.dcChkLst_TraContUnNec = New System.Data.DataColumn("ChkLst_TraContUnNec", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_TraContUnNec.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_TraContUnNec)
            Me.dcVar_DataContab = New System.Data.DataColumn("Var_DataContab", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVar_DataContab.MaxLength = 8
            MyBase.Columns.Add(Me.dcVar_DataContab)
            Me.dcVar_OraContab = New System.Data.DataColumn("Var_OraContab", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVar_OraContab.MaxLength = 6
            MyBase.Columns.Add(Me.dcVar_OraContab)
            Me.dcChkLst_TraPagheYes = New System.Data.DataColumn("ChkLst_TraPagheYes", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_TraPagheYes.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_TraPagheYes)
            Me.dcChkLst_TraPagheNo = New System.Data.DataColumn("ChkLst_TraPagheNo", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_TraPagheNo.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_TraPagheNo)
            Me.dcChkLst_TraPagheUnNec = New System.Data.DataColumn("ChkLst_TraPagheUnNec", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_TraPagheUnNec.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_TraPagheUnNec)
            Me.dcVar_DataPaghe = New System.Data.DataColumn("Var_DataPaghe", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVar_DataPaghe.MaxLength = 8
            MyBase.Columns.Add(Me.dcVar_DataPaghe)
            Me.dcVar_OraPaghe = New System.Data.DataColumn("Var_OraPaghe", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVar_OraPaghe.MaxLength = 6
            MyBase.Columns.Add(Me.dcVar_OraPaghe)
            Me.dcChkLst_TraUniYes = New System.Data.DataColumn("ChkLst_TraUniYes", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_TraUniYes.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_TraUniYes)
            Me.dcChkLst_TraUniNo = New System.Data.DataColumn("ChkLst_TraUniNo", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_TraUniNo.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_TraUniNo)
            Me.dcChkLst_TraUniUnNec = New System.Data.DataColumn("ChkLst_TraUniUnNec", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_TraUniUnNec.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_TraUniUnNec)
            Me.dcVar_DataUnico = New System.Data.DataColumn("Var_DataUnico", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVar_DataUnico.MaxLength = 8
            MyBase.Columns.Add(Me.dcVar_DataUnico)
            Me.dcVar_OraUnico = New System.Data.DataColumn("Var_OraUnico", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVar_OraUnico.MaxLength = 6
            MyBase.Columns.Add(Me.dcVar_OraUnico)
            Me.dcVar_DataIrap = New System.Data.DataColumn("Var_DataIrap", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVar_DataIrap.MaxLength = 8
            MyBase.Columns.Add(Me.dcVar_DataIrap)
            Me.dcVar_OraIrap = New System.Data.DataColumn("Var_OraIrap", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVar_OraIrap.MaxLength = 6
            MyBase.Columns.Add(Me.dcVar_OraIrap)
            Me.dcChkLst_Altro01Cod = New System.Data.DataColumn("ChkLst_Altro01Cod", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro01Cod.MaxLength = 3
            MyBase.Columns.Add(Me.dcChkLst_Altro01Cod)
            Me.dcChkLst_Altro01Dex = New System.Data.DataColumn("ChkLst_Altro01Dex", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro01Dex.MaxLength = 100
            MyBase.Columns.Add(Me.dcChkLst_Altro01Dex)
            Me.dcChkLst_Altro01Yes = New System.Data.DataColumn("ChkLst_Altro01Yes", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro01Yes.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_Altro01Yes)
            Me.dcChkLst_Altro01No = New System.Data.DataColumn("ChkLst_Altro01No", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro01No.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_Altro01No)
            Me.dcChkLst_Altro02Cod = New System.Data.DataColumn("ChkLst_Altro02Cod", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro02Cod.MaxLength = 3
            MyBase.Columns.Add(Me.dcChkLst_Altro02Cod)
            Me.dcChkLst_Altro02Dex = New System.Data.DataColumn("ChkLst_Altro02Dex", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro02Dex.MaxLength = 100
            MyBase.Columns.Add(Me.dcChkLst_Altro02Dex)
            Me.dcChkLst_Altro02Yes = New System.Data.DataColumn("ChkLst_Altro02Yes", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro02Yes.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_Altro02Yes)
            Me.dcChkLst_Altro02No = New System.Data.DataColumn("ChkLst_Altro02No", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro02No.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_Altro02No)
            Me.dcChkLst_Altro03Cod = New System.Data.DataColumn("ChkLst_Altro03Cod", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro03Cod.MaxLength = 3
            MyBase.Columns.Add(Me.dcChkLst_Altro03Cod)
            Me.dcChkLst_Altro03Dex = New System.Data.DataColumn("ChkLst_Altro03Dex", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro03Dex.MaxLength = 100
            MyBase.Columns.Add(Me.dcChkLst_Altro03Dex)
            Me.dcChkLst_Altro03Yes = New System.Data.DataColumn("ChkLst_Altro03Yes", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro03Yes.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_Altro03Yes)
            Me.dcChkLst_Altro03No = New System.Data.DataColumn("ChkLst_Altro03No", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro03No.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_Altro03No)
            Me.dcChkLst_Altro04Cod = New System.Data.DataColumn("ChkLst_Altro04Cod", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro04Cod.MaxLength = 3
            MyBase.Columns.Add(Me.dcChkLst_Altro04Cod)
            Me.dcChkLst_Altro04Dex = New System.Data.DataColumn("ChkLst_Altro04Dex", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro04Dex.MaxLength = 100
            MyBase.Columns.Add(Me.dcChkLst_Altro04Dex)
            Me.dcChkLst_Altro04Yes = New System.Data.DataColumn("ChkLst_Altro04Yes", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro04Yes.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_Altro04Yes)
            Me.dcChkLst_Altro04No = New System.Data.DataColumn("ChkLst_Altro04No", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro04No.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_Altro04No)
            Me.dcChkLst_Altro05Cod = New System.Data.DataColumn("ChkLst_Altro05Cod", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro05Cod.MaxLength = 3
            MyBase.Columns.Add(Me.dcChkLst_Altro05Cod)
            Me.dcChkLst_Altro05Dex = New System.Data.DataColumn("ChkLst_Altro05Dex", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro05Dex.MaxLength = 100
            MyBase.Columns.Add(Me.dcChkLst_Altro05Dex)
            Me.dcChkLst_Altro05Yes = New System.Data.DataColumn("ChkLst_Altro05Yes", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro05Yes.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_Altro05Yes)
            Me.dcChkLst_Altro05No = New System.Data.DataColumn("ChkLst_Altro05No", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro05No.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_Altro05No)
            Me.dcChkLst_Altro06Cod = New System.Data.DataColumn("ChkLst_Altro06Cod", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro06Cod.MaxLength = 3
            MyBase.Columns.Add(Me.dcChkLst_Altro06Cod)
            Me.dcChkLst_Altro06Dex = New System.Data.DataColumn("ChkLst_Altro06Dex", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro06Dex.MaxLength = 100
            MyBase.Columns.Add(Me.dcChkLst_Altro06Dex)
            Me.dcChkLst_Altro06Yes = New System.Data.DataColumn("ChkLst_Altro06Yes", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro06Yes.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_Altro06Yes)
            Me.dcChkLst_Altro06No = New System.Data.DataColumn("ChkLst_Altro06No", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro06No.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_Altro06No)
            Me.dcChkLst_Altro07Cod = New System.Data.DataColumn("ChkLst_Altro07Cod", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro07Cod.MaxLength = 3
            MyBase.Columns.Add(Me.dcChkLst_Altro07Cod)
            Me.dcChkLst_Altro07Dex = New System.Data.DataColumn("ChkLst_Altro07Dex", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro07Dex.MaxLength = 100
            MyBase.Columns.Add(Me.dcChkLst_Altro07Dex)
            Me.dcChkLst_Altro07Yes = New System.Data.DataColumn("ChkLst_Altro07Yes", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro07Yes.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_Altro07Yes)
            Me.dcChkLst_Altro07No = New System.Data.DataColumn("ChkLst_Altro07No", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro07No.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_Altro07No)
            Me.dcChkLst_Altro08Cod = New System.Data.DataColumn("ChkLst_Altro08Cod", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro08Cod.MaxLength = 3
            MyBase.Columns.Add(Me.dcChkLst_Altro08Cod)
            Me.dcChkLst_Altro08Dex = New System.Data.DataColumn("ChkLst_Altro08Dex", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro08Dex.MaxLength = 100
            MyBase.Columns.Add(Me.dcChkLst_Altro08Dex)
            Me.dcChkLst_Altro08Yes = New System.Data.DataColumn("ChkLst_Altro08Yes", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro08Yes.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_Altro08Yes)
            Me.dcChkLst_Altro08No = New System.Data.DataColumn("ChkLst_Altro08No", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro08No.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_Altro08No)
            Me.dcChkLst_Altro09Cod = New System.Data.DataColumn("ChkLst_Altro09Cod", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro09Cod.MaxLength = 3
            MyBase.Columns.Add(Me.dcChkLst_Altro09Cod)
            Me.dcChkLst_Altro09Dex = New System.Data.DataColumn("ChkLst_Altro09Dex", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro09Dex.MaxLength = 100
            MyBase.Columns.Add(Me.dcChkLst_Altro09Dex)
            Me.dcChkLst_Altro09Yes = New System.Data.DataColumn("ChkLst_Altro09Yes", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro09Yes.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_Altro09Yes)
            Me.dcChkLst_Altro09No = New System.Data.DataColumn("ChkLst_Altro09No", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro09No.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_Altro09No)
            Me.dcChkLst_Altro10Cod = New System.Data.DataColumn("ChkLst_Altro10Cod", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro10Cod.MaxLength = 3
            MyBase.Columns.Add(Me.dcChkLst_Altro10Cod)
            Me.dcChkLst_Altro10Dex = New System.Data.DataColumn("ChkLst_Altro10Dex", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro10Dex.MaxLength = 100
            MyBase.Columns.Add(Me.dcChkLst_Altro10Dex)
            Me.dcChkLst_Altro10Yes = New System.Data.DataColumn("ChkLst_Altro10Yes", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro10Yes.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_Altro10Yes)
            Me.dcChkLst_Altro10No = New System.Data.DataColumn("ChkLst_Altro10No", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro10No.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_Altro10No)
            Me.dcTrasfDaF24Avvenuto = New System.Data.DataColumn("TrasfDaF24Avvenuto", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcTrasfDaF24Avvenuto.MaxLength = 1
            MyBase.Columns.Add(Me.dcTrasfDaF24Avvenuto)
            Me.dcNoTrasfDaF24 = New System.Data.DataColumn("NoTrasfDaF24", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcNoTrasfDaF24.MaxLength = 1
            MyBase.Columns.Add(Me.dcNoTrasfDaF24)
            Me.dcTRAS_CONV = New System.Data.DataColumn("TRAS_CONV", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcTRAS_CONV.MaxLength = 1
            MyBase.Columns.Add(Me.dcTRAS_CONV)
            Me.dcTRAS_740 = New System.Data.DataColumn("TRAS_740", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcTRAS_740.MaxLength = 1
            MyBase.Columns.Add(Me.dcTRAS_740)
            Me.dcTRAS_750 = New System.Data.DataColumn("TRAS_750", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcTRAS_750.MaxLength = 1
            MyBase.Columns.Add(Me.dcTRAS_750)
            Me.dcTRAS_760 = New System.Data.DataColumn("TRAS_760", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcTRAS_760.MaxLength = 1
            MyBase.Columns.Add(Me.dcTRAS_760)
            Me.dcTRAS_F24 = New System.Data.DataColumn("TRAS_F24", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcTRAS_F24.MaxLength = 1
            MyBase.Columns.Add(Me.dcTRAS_F24)
            Me.dcTRAS_BIL = New System.Data.DataColumn("TRAS_BIL", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcTRAS_BIL.MaxLength = 1
            MyBase.Columns.Add(Me.dcTRAS_BIL)
            Me.dcTRAS_IVA = New System.Data.DataColumn("TRAS_IVA", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcTRAS_IVA.MaxLength = 1
            MyBase.Columns.Add(Me.dcTRAS_IVA)
            Me.dcTRAS_IMP = New System.Data.DataColumn("TRAS_IMP", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcTRAS_IMP.MaxLength = 1
            MyBase.Columns.Add(Me.dcTRAS_IMP)
            Me.dcTRAS_STS = New System.Data.DataColumn("TRAS_STS", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcTRAS_STS.MaxLength = 1
            MyBase.Columns.Add(Me.dcTRAS_STS)
            Me.dcTRAS_CTB = New System.Data.DataColumn("TRAS_CTB", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcTRAS_CTB.MaxLength = 1
            MyBase.Columns.Add(Me.dcTRAS_CTB)
            Me.dcTRAS_ANA = New System.Data.DataColumn("TRAS_ANA", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcTRAS_ANA.MaxLength = 1
            MyBase.Columns.Add(Me.dcTRAS_ANA)
            Me.dcTRAS_IMM = New System.Data.DataColumn("TRAS_IMM", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcTRAS_IMM.MaxLength = 1
            MyBase.Columns.Add(Me.dcTRAS_IMM)
            Me.dcPeriodoUtDal = New System.Data.DataColumn("PeriodoUtDal", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcPeriodoUtDal.MaxLength = 6
            MyBase.Columns.Add(Me.dcPeriodoUtDal)
            Me.dcPeriodoUtAl = New System.Data.DataColumn("PeriodoUtAl", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcPeriodoUtAl.MaxLength = 6
            MyBase.Columns.Add(Me.dcPeriodoUtAl)
            Me.dcSoloUnico = New System.Data.DataColumn("SoloUnico", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcSoloUnico.MaxLength = 1
            MyBase.Columns.Add(Me.dcSoloUnico)
            Me.dcC_OldImpostazioni = New System.Data.DataColumn("C_OldImpostazioni", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcC_OldImpostazioni.MaxLength = 1
            MyBase.Columns.Add(Me.dcC_OldImpostazioni)
            Me.dcC_OldAnagrafica = New System.Data.DataColumn("C_OldAnagrafica", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcC_OldAnagrafica.MaxLength = 1
            MyBase.Columns.Add(Me.dcC_OldAnagrafica)
            Me.dcC_OldPlusPatr = New System.Data.DataColumn("C_OldPlusPatr", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcC_OldPlusPatr.MaxLength = 1
            MyBase.Columns.Add(Me.dcC_OldPlusPatr)
            Me.dcC_OldSoprAtt = New System.Data.DataColumn("C_OldSoprAtt", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcC_OldSoprAtt.MaxLength = 1
            MyBase.Columns.Add(Me.dcC_OldSoprAtt)
            Me.dcC_OldSpeEs = New System.Data.DataColumn("C_OldSpeEs", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcC_OldSpeEs.MaxLength = 1
            MyBase.Columns.Add(Me.dcC_OldSpeEs)
            Me.dcC_OldSpeStu = New System.Data.DataColumn("C_OldSpeStu", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcC_OldSpeStu.MaxLength = 1
            MyBase.Columns.Add(Me.dcC_OldSpeStu)
            Me.dcC_OldManut = New System.Data.DataColumn("C_OldManut", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcC_OldManut.MaxLength = 1
            MyBase.Columns.Add(Me.dcC_OldManut)
            Me.dcC_OldContrLib = New System.Data.DataColumn("C_OldContrLib", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcC_OldContrLib.MaxLength = 1
            MyBase.Columns.Add(Me.dcC_OldContrLib)
            Me.dcC_OldCompAmm = New System.Data.DataColumn("C_OldCompAmm", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcC_OldCompAmm.MaxLength = 1
            MyBase.Columns.Add(Me.dcC_OldCompAmm)
            Me.dcC_OldCompAmmCorr = New System.Data.DataColumn("C_OldCompAmmCorr", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcC_OldCompAmmCorr.MaxLength = 1
            MyBase.Columns.Add(Me.dcC_OldCompAmmCorr)
            Me.dcC_OldImpNoPag = New System.Data.DataColumn("C_OldImpNoPag", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcC_OldImpNoPag.MaxLength = 1
            MyBase.Columns.Add(Me.dcC_OldImpNoPag)
            Me.dcC_OldImpCompFut = New System.Data.DataColumn("C_OldImpCompFut", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcC_OldImpCompFut.MaxLength = 1
            MyBase.Columns.Add(Me.dcC_OldImpCompFut)
            Me.dcC_OldQuiescenza = New System.Data.DataColumn("C_OldQuiescenza", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcC_OldQuiescenza.MaxLength = 1
            MyBase.Columns.Add(Me.dcC_OldQuiescenza)
            Me.dcC_OldCompNeg = New System.Data.DataColumn("C_OldCompNeg", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcC_OldCompNeg.MaxLength = 1
            MyBase.Columns.Add(Me.dcC_OldCompNeg)
            Me.dcC_OldLeaseBack = New System.Data.DataColumn("C_OldLeaseBack", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcC_OldLeaseBack.MaxLength = 1
            MyBase.Columns.Add(Me.dcC_OldLeaseBack)
            Me.dcC_OldRicGen = New System.Data.DataColumn("C_OldRicGen", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcC_OldRicGen.MaxLength = 1
            MyBase.Columns.Add(Me.dcC_OldRicGen)
            Me.dcC_OldUtPer = New System.Data.DataColumn("C_OldUtPer", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcC_OldUtPer.MaxLength = 1
            MyBase.Columns.Add(Me.dcC_OldUtPer)
            Me.dcC_OldAmmAnt = New System.Data.DataColumn("C_OldAmmAnt", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcC_OldAmmAnt.MaxLength = 1
            MyBase.Columns.Add(Me.dcC_OldAmmAnt)
            Me.dcC_OldPerdFis = New System.Data.DataColumn("C_OldPerdFis", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcC_OldPerdFis.MaxLength = 1
            MyBase.Columns.Add(Me.dcC_OldPerdFis)
            Me.dcC_OldRivCiv = New System.Data.DataColumn("C_OldRivCiv", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcC_OldRivCiv.MaxLength = 1
            MyBase.Columns.Add(Me.dcC_OldRivCiv)
            Me.dcC_OldSocNoOp = New System.Data.DataColumn("C_OldSocNoOp", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcC_OldSocNoOp.MaxLength = 1
            MyBase.Columns.Add(Me.dcC_OldSocNoOp)
            Me.dcC_OldIntPass = New System.Data.DataColumn("C_OldIntPass", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcC_OldIntPass.MaxLength = 1
            MyBase.Columns.Add(Me.dcC_OldIntPass)
            Me.dcC_OldFG = New System.Data.DataColumn("C_OldFG", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcC_OldFG.MaxLength = 1
            MyBase.Columns.Add(Me.dcC_OldFG)
            Me.dcC_OldAltroRS = New System.Data.DataColumn("C_OldAltroRS", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcC_OldAltroRS.MaxLength = 1
            MyBase.Columns.Add(Me.dcC_OldAltroRS)
            Me.dcC_OldIrapUni = New System.Data.DataColumn("C_OldIrapUni", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcC_OldIrapUni.MaxLength = 1
            MyBase.Columns.Add(Me.dcC_OldIrapUni)
            Me.dcC_OldRiepFin = New System.Data.DataColumn("C_OldRiepFin", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcC_OldRiepFin.MaxLength = 1
            MyBase.Columns.Add(Me.dcC_OldRiepFin)
            Me.dcFiller01 = New System.Data.DataColumn("Filler01", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcFiller01)
            Me.dcFiller02 = New System.Data.DataColumn("Filler02", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcFiller02)
            Me.dcFiller03 = New System.Data.DataColumn("Filler03", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcFiller03)
            Me.dcFiller04 = New System.Data.DataColumn("Filler04", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcFiller04.MaxLength = 1
            MyBase.Columns.Add(Me.dcFiller04)
            Me.dcFiller05 = New System.Data.DataColumn("Filler05", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcFiller05.MaxLength = 1
            MyBase.Columns.Add(Me.dcFiller05)
            Me.dcFiller06 = New System.Data.DataColumn("Filler06", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcFiller06.MaxLength = 1
            MyBase.Columns.Add(Me.dcFiller06)
            Me.dcFiller07 = New System.Data.DataColumn("Filler07", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcFiller07.MaxLength = 1
            MyBase.Columns.Add(Me.dcFiller07)
            Me.dcFiller08 = New System.Data.DataColumn("Filler08", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcFiller08.MaxLength = 1
            MyBase.Columns.Add(Me.dcFiller08)
            Me.dcFiller09 = New System.Data.DataColumn("Filler09", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcFiller09.MaxLength = 1
            MyBase.Columns.Add(Me.dcFiller09)
            Me.dcFiller10 = New System.Data.DataColumn("Filler10", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcFiller10.MaxLength = 1
            MyBase.Columns.Add(Me.dcFiller10)
            Me.dcFiller11 = New System.Data.DataColumn("Filler11", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcFiller11.MaxLength = 1
            MyBase.Columns.Add(Me.dcFiller11)
            Me.dcFiller12 = New System.Data.DataColumn("Filler12", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcFiller12.MaxLength = 1
            MyBase.Columns.Add(Me.dcFiller12)
            Me.dcRiepStp = New System.Data.DataColumn("RiepStp", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRiepStp.MaxLength = 1
            MyBase.Columns.Add(Me.dcRiepStp)
            Me.dcUnicoStp = New System.Data.DataColumn("UnicoStp", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcUnicoStp.MaxLength = 1
            MyBase.Columns.Add(Me.dcUnicoStp)
            Me.dcFiller13 = New System.Data.DataColumn("Filler13", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcFiller13.MaxLength = 1
            MyBase.Columns.Add(Me.dcFiller13)
            Me.dcR_Terreni = New System.Data.DataColumn("R_Terreni", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcR_Terreni.MaxLength = 1
            MyBase.Columns.Add(Me.dcR_Terreni)
            Me.dcR_Fabbricati = New System.Data.DataColumn("R_Fabbricati", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcR_Fabbricati.MaxLength = 1
            MyBase.Columns.Add(Me.dcR_Fabbricati)
            Me.dcC_Terreni = New System.Data.DataColumn("C_Terreni", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcC_Terreni.MaxLength = 1
            MyBase.Columns.Add(Me.dcC_Terreni)
            Me.dcC_Fabbricati = New System.Data.DataColumn("C_Fabbricati", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcC_Fabbricati.MaxLength = 1
            MyBase.Columns.Add(Me.dcC_Fabbricati)
            Me.dcC_OldTerreni = New System.Data.DataColumn("C_OldTerreni", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcC_OldTerreni.MaxLength = 1
            MyBase.Columns.Add(Me.dcC_OldTerreni)
            Me.dcC_OldFabbricati = New System.Data.DataColumn("C_OldFabbricati", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcC_OldFabbricati.MaxLength = 1
            MyBase.Columns.Add(Me.dcC_OldFabbricati)
            Me.dcChkLst_GetImmoYes = New System.Data.DataColumn("ChkLst_GetImmoYes", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_GetImmoYes.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_GetImmoYes)
            Me.dcChkLst_GetImmoNo = New System.Data.DataColumn("ChkLst_GetImmoNo", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_GetImmoNo.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_GetImmoNo)
            Me.dcChkLst_GetImmoUnNec = New System.Data.DataColumn("ChkLst_GetImmoUnNec", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_GetImmoUnNec.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_GetImmoUnNec)
            Me.dcFiller14 = New System.Data.DataColumn("Filler14", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcFiller14)
            Me.dcFiller15 = New System.Data.DataColumn("Filler15", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcFiller15)
            Me.dcFiller16 = New System.Data.DataColumn("Filler16", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcFiller16.MaxLength = 1
            MyBase.Columns.Add(Me.dcFiller16)
            Me.dcFiller17 = New System.Data.DataColumn("Filler17", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcFiller17.MaxLength = 1
            MyBase.Columns.Add(Me.dcFiller17)
            Me.dcR_QuaTR = New System.Data.DataColumn("R_QuaTR", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcR_QuaTR.MaxLength = 1
            MyBase.Columns.Add(Me.dcR_QuaTR)
            Me.dcR_QuaRK = New System.Data.DataColumn("R_QuaRK", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcR_QuaRK.MaxLength = 1
            MyBase.Columns.Add(Me.dcR_QuaRK)
            Me.dcR_QuaRU = New System.Data.DataColumn("R_QuaRU", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcR_QuaRU.MaxLength = 1
            MyBase.Columns.Add(Me.dcR_QuaRU)
            Me.dcR_QuaCE = New System.Data.DataColumn("R_QuaCE", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcR_QuaCE.MaxLength = 1
            MyBase.Columns.Add(Me.dcR_QuaCE)
            Me.dcR_QuaRH = New System.Data.DataColumn("R_QuaRH", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcR_QuaRH.MaxLength = 1
            MyBase.Columns.Add(Me.dcR_QuaRH)
            Me.dcR_QuaRL = New System.Data.DataColumn("R_QuaRL", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcR_QuaRL.MaxLength = 1
            MyBase.Columns.Add(Me.dcR_QuaRL)
            Me.dcR_QuaRT = New System.Data.DataColumn("R_QuaRT", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcR_QuaRT.MaxLength = 1
            MyBase.Columns.Add(Me.dcR_QuaRT)
            Me.dcR_QuaRJ = New System.Data.DataColumn("R_QuaRJ", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcR_QuaRJ.MaxLength = 1
            MyBase.Columns.Add(Me.dcR_QuaRJ)
            Me.dcC_QuaTR = New System.Data.DataColumn("C_QuaTR", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcC_QuaTR.MaxLength = 1
            MyBase.Columns.Add(Me.dcC_QuaTR)
            Me.dcC_QuaRK = New System.Data.DataColumn("C_QuaRK", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcC_QuaRK.MaxLength = 1
            MyBase.Columns.Add(Me.dcC_QuaRK)
            Me.dcC_QuaRU = New System.Data.DataColumn("C_QuaRU", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcC_QuaRU.MaxLength = 1
            MyBase.Columns.Add(Me.dcC_QuaRU)
            Me.dcC_QuaCE = New System.Data.DataColumn("C_QuaCE", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcC_QuaCE.MaxLength = 1
            MyBase.Columns.Add(Me.dcC_QuaCE)
            Me.dcC_QuaRH = New System.Data.DataColumn("C_QuaRH", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcC_QuaRH.MaxLength = 1
            MyBase.Columns.Add(Me.dcC_QuaRH)
            Me.dcC_QuaRL = New System.Data.DataColumn("C_QuaRL", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcC_QuaRL.MaxLength = 1
            MyBase.Columns.Add(Me.dcC_QuaRL)
            Me.dcC_QuaRT = New System.Data.DataColumn("C_QuaRT", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcC_QuaRT.MaxLength = 1
            MyBase.Columns.Add(Me.dcC_QuaRT)
            Me.dcC_QuaRJ = New System.Data.DataColumn("C_QuaRJ", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcC_QuaRJ.MaxLength = 1
            MyBase.Columns.Add(Me.dcC_QuaRJ)
            Me.dcFiller18 = New System.Data.DataColumn("Filler18", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcFiller18.MaxLength = 1
            MyBase.Columns.Add(Me.dcFiller18)
            Me.dcFiller19 = New System.Data.DataColumn("Filler19", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcFiller19.MaxLength = 1
            MyBase.Columns.Add(Me.dcFiller19)
            Me.dcFiller20 = New System.Data.DataColumn("Filler20", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcFiller20.MaxLength = 1
            MyBase.Columns.Add(Me.dcFiller20)
            Me.dcFiller21 = New System.Data.DataColumn("Filler21", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcFiller21.MaxLength = 1
            MyBase.Columns.Add(Me.dcFiller21)
            Me.dcFiller22 = New System.Data.DataColumn("Filler22", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcFiller22.MaxLength = 1
            MyBase.Columns.Add(Me.dcFiller22)
            Me.dcFiller23 = New System.Data.DataColumn("Filler23", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcFiller23.MaxLength = 1
            MyBase.Columns.Add(Me.dcFiller23)
            Me.dcFiller24 = New System.Data.DataColumn("Filler24", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcFiller24)
            Me.dcFiller25 = New System.Data.DataColumn("Filler25", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcFiller25)
            Me.dcFiller26 = New System.Data.DataColumn("Filler26", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcFiller26)
            Me.dcChkLst_PartYes = New System.Data.DataColumn("ChkLst_PartYes", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_PartYes.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_PartYes)
            Me.dcChkLst_PartNo = New System.Data.DataColumn("ChkLst_PartNo", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_PartNo.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_PartNo)
            Me.dcChkLst_PartUnNec = New System.Data.DataColumn("ChkLst_PartUnNec", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_PartUnNec.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_PartUnNec)
            Me.dcStatoMessaggiRedd = New System.Data.DataColumn("StatoMessaggiRedd", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcStatoMessaggiRedd)
            Me.dcChkLst_BilChiusYes = New System.Data.DataColumn("ChkLst_BilChiusYes", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_BilChiusYes.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_BilChiusYes)
            Me.dcChkLst_BilChiusNo = New System.Data.DataColumn("ChkLst_BilChiusNo", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_BilChiusNo.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_BilChiusNo)
            Me.dcChkLst_BilChiusUnNec = New System.Data.DataColumn("ChkLst_BilChiusUnNec", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_BilChiusUnNec.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_BilChiusUnNec)
            Me.dcVar_DataBilChius = New System.Data.DataColumn("Var_DataBilChius", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVar_DataBilChius.MaxLength = 8
            MyBase.Columns.Add(Me.dcVar_DataBilChius)
            Me.dcVar_OraBilChius = New System.Data.DataColumn("Var_OraBilChius", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVar_OraBilChius.MaxLength = 6
            MyBase.Columns.Add(Me.dcVar_OraBilChius)
            Me.dcDatImpCorr = New System.Data.DataColumn("DatImpCorr", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcDatImpCorr.MaxLength = 8
            MyBase.Columns.Add(Me.dcDatImpCorr)
            Me.dcOraImpCorr = New System.Data.DataColumn("OraImpCorr", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcOraImpCorr.MaxLength = 6
            MyBase.Columns.Add(Me.dcOraImpCorr)
            Me.dcSiglaOpImpCorr = New System.Data.DataColumn("SiglaOpImpCorr", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcSiglaOpImpCorr.MaxLength = 10
            MyBase.Columns.Add(Me.dcSiglaOpImpCorr)
            Me.dcC_OldQuaTR = New System.Data.DataColumn("C_OldQuaTR", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcC_OldQuaTR.MaxLength = 1
            MyBase.Columns.Add(Me.dcC_OldQuaTR)
            Me.dcC_OldQuaRK = New System.Data.DataColumn("C_OldQuaRK", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcC_OldQuaRK.MaxLength = 1
            MyBase.Columns.Add(Me.dcC_OldQuaRK)
            Me.dcC_OldQuaRU = New System.Data.DataColumn("C_OldQuaRU", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcC_OldQuaRU.MaxLength = 1
            MyBase.Columns.Add(Me.dcC_OldQuaRU)
            Me.dcC_OldQuaCE = New System.Data.DataColumn("C_OldQuaCE", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcC_OldQuaCE.MaxLength = 1
            MyBase.Columns.Add(Me.dcC_OldQuaCE)
            Me.dcC_OldQuaRH = New System.Data.DataColumn("C_OldQuaRH", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcC_OldQuaRH.MaxLength = 1
            MyBase.Columns.Add(Me.dcC_OldQuaRH)
            Me.dcC_OldQuaRL = New System.Data.DataColumn("C_OldQuaRL", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcC_OldQuaRL.MaxLength = 1
            MyBase.Columns.Add(Me.dcC_OldQuaRL)
            Me.dcC_OldQuaRT = New System.Data.DataColumn("C_OldQuaRT", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcC_OldQuaRT.MaxLength = 1
            MyBase.Columns.Add(Me.dcC_OldQuaRT)
            Me.dcC_OldQuaRJ = New System.Data.DataColumn("C_OldQuaRJ", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcC_OldQuaRJ.MaxLength = 1
            MyBase.Columns.Add(Me.dcC_OldQuaRJ)
            Me.dcStatoMessaggiIMP = New System.Data.DataColumn("StatoMessaggiIMP", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcStatoMessaggiIMP)
            Me.dcStatoMessaggiANA = New System.Data.DataColumn("StatoMessaggiANA", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcStatoMessaggiANA)
            Me.dcStatoMessaggiTER = New System.Data.DataColumn("StatoMessaggiTER", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcStatoMessaggiTER)
            Me.dcStatoMessaggiFAB = New System.Data.DataColumn("StatoMessaggiFAB", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcStatoMessaggiFAB)
            Me.dcStatoMessaggiFG = New System.Data.DataColumn("StatoMessaggiFG", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcStatoMessaggiFG)
            Me.dcStatoMessaggiPLU = New System.Data.DataColumn("StatoMessaggiPLU", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcStatoMessaggiPLU)
            Me.dcStatoMessaggiSOP = New System.Data.DataColumn("StatoMessaggiSOP", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcStatoMessaggiSOP)
            Me.dcStatoMessaggiSPE = New System.Data.DataColumn("StatoMessaggiSPE", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcStatoMessaggiSPE)
            Me.dcStatoMessaggiSPP = New System.Data.DataColumn("StatoMessaggiSPP", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcStatoMessaggiSPP)
            Me.dcStatoMessaggiSPS = New System.Data.DataColumn("StatoMessaggiSPS", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcStatoMessaggiSPS)
            Me.dcStatoMessaggiMAN = New System.Data.DataColumn("StatoMessaggiMAN", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcStatoMessaggiMAN)
            Me.dcStatoMessaggiCON = New System.Data.DataColumn("StatoMessaggiCON", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcStatoMessaggiCON)
            Me.dcStatoMessaggiLEA = New System.Data.DataColumn("StatoMessaggiLEA", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcStatoMessaggiLEA)
            Me.dcStatoMessaggiCA = New System.Data.DataColumn("StatoMessaggiCA", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcStatoMessaggiCA)
            Me.dcStatoMessaggiCAC = New System.Data.DataColumn("StatoMessaggiCAC", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcStatoMessaggiCAC)
            Me.dcStatoMessaggiINP = New System.Data.DataColumn("StatoMessaggiINP", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcStatoMessaggiINP)
            Me.dcStatoMessaggiICF = New System.Data.DataColumn("StatoMessaggiICF", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcStatoMessaggiICF)
            Me.dcStatoMessaggiQUI = New System.Data.DataColumn("StatoMessaggiQUI", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcStatoMessaggiQUI)
            Me.dcStatoMessaggiCN = New System.Data.DataColumn("StatoMessaggiCN", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcStatoMessaggiCN)
            Me.dcStatoMessaggiGEN = New System.Data.DataColumn("StatoMessaggiGEN", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcStatoMessaggiGEN)
            Me.dcStatoMessaggiUTP = New System.Data.DataColumn("StatoMessaggiUTP", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcStatoMessaggiUTP)
            Me.dcStatoMessaggiPER = New System.Data.DataColumn("StatoMessaggiPER", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcStatoMessaggiPER)
            Me.dcStatoMessaggiSOC = New System.Data.DataColumn("StatoMessaggiSOC", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcStatoMessaggiSOC)
            Me.dcStatoMessaggiRS = New System.Data.DataColumn("StatoMessaggiRS", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcStatoMessaggiRS)
            Me.dcStatoMessaggiRIE = New System.Data.DataColumn("StatoMessaggiRIE", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcStatoMessaggiRIE)
            Me.dcStatoMessaggiRIV = New System.Data.DataColumn("StatoMessaggiRIV", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcStatoMessaggiRIV)
            Me.dcStatoMessaggiCE = New System.Data.DataColumn("StatoMessaggiCE", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcStatoMessaggiCE)
            Me.dcStatoMessaggiRL = New System.Data.DataColumn("StatoMessaggiRL", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcStatoMessaggiRL)
            Me.dcStatoMessaggiIRA = New System.Data.DataColumn("StatoMessaggiIRA", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcStatoMessaggiIRA)
            Me.dcStatoMessaggiRK = New System.Data.DataColumn("StatoMessaggiRK", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcStatoMessaggiRK)
            Me.dcStatoMessaggiRJ = New System.Data.DataColumn("StatoMessaggiRJ", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcStatoMessaggiRJ)
            Me.dcStatoMessaggiTR = New System.Data.DataColumn("StatoMessaggiTR", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcStatoMessaggiTR)
            Me.dcStatoMessaggiRU = New System.Data.DataColumn("StatoMessaggiRU", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcStatoMessaggiRU)
            Me.dcStatoMessaggiRH = New System.Data.DataColumn("StatoMessaggiRH", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcStatoMessaggiRH)
            Me.dcStatoMessaggiRT = New System.Data.DataColumn("StatoMessaggiRT", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcStatoMessaggiRT)
            Me.dcStatoMessaggiACE = New System.Data.DataColumn("StatoMessaggiACE", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcStatoMessaggiACE)
            Me.dcDatVarImpCaFi = New System.Data.DataColumn("DatVarImpCaFi", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVarImpCaFi.MaxLength = 8
            MyBase.Columns.Add(Me.dcDatVarImpCaFi)
            Me.dcOraVarImpCaFi = New System.Data.DataColumn("OraVarImpCaFi", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVarImpCaFi.MaxLength = 6
            MyBase.Columns.Add(Me.dcOraVarImpCaFi)
            Me.dcChkLst_ImpCaFiYes = New System.Data.DataColumn("ChkLst_ImpCaFiYes", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_ImpCaFiYes.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_ImpCaFiYes)
            Me.dcChkLst_ImpCaFiNo = New System.Data.DataColumn("ChkLst_ImpCaFiNo", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_ImpCaFiNo.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_ImpCaFiNo)
            Me.dcChkLst_ImpCaFiUnNec = New System.Data.DataColumn("ChkLst_ImpCaFiUnNec", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_ImpCaFiUnNec.MaxLength = 1
            MyBase.Columns.Add(Me.dcChkLst_ImpCaFiUnNec)
            Me.dcImpCasFiscEseguito = New System.Data.DataColumn("ImpCasFiscEseguito", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcImpCasFiscEseguito.MaxLength = 1
            MyBase.Columns.Add(Me.dcImpCasFiscEseguito)
            Me.dcDichDaRedditi = New System.Data.DataColumn("DichDaRedditi", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcDichDaRedditi.MaxLength = 1
            MyBase.Columns.Add(Me.dcDichDaRedditi)
            Me.dcConsideraVersato = New System.Data.DataColumn("ConsideraVersato", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcConsideraVersato)
            Me.dcTipoBilancio = New System.Data.DataColumn("TipoBilancio", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcTipoBilancio)
            Me.dcSys_NumArc = New System.Data.DataColumn("Sys_NumArc", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 5
            MyBase.Columns.Add(Me.dcSys_NumArc)
            Me.dcSys_Identity = New System.Data.DataColumn("Sys_Identity", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = false
            Me.dcSys_Identity.AutoIncrement = true
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(Me.dcSys_Identity)
            Me.dcSys_NumDic = New System.Data.DataColumn("Sys_NumDic", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumDic.AllowDBNull = false
            MyBase.Columns.Add(Me.dcSys_NumDic)
            Me.Constraints.Add(New System.Data.UniqueConstraint("UqcIMP_088", New System.Data.DataColumn() {Me.dcChiavePadre, Me.dcChiaveCustom, Me.dcSys_NumArc}, true))
        End Sub
        
    End Class
    
End Class
