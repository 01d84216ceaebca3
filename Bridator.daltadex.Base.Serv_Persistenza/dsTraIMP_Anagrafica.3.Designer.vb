Option Strict On
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraIMP_Anagrafica
    Inherits DataSetBase
    
    <System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class _IMP_088DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable
        
        Private dcFLAG As DataColumn
        
        Private dcDatVar As DataColumn
        
        Private dcOraVar As DataColumn
        
        Private dcFlagEdit As DataColumn
        
        Private dcChiavePadre As DataColumn
        
        Private dcChiaveCustom As DataColumn
        
        Private dcVar_Data As DataColumn
        
        Private dcVar_Ora As DataColumn
        
        Private dcVar_SiglaOp As DataColumn
        
        Private dcDatCtrl As DataColumn
        
        Private dcOraCtrl As DataColumn
        
        Private dcSiglaOpCtrl As DataColumn
        
        Private dcPronSta As DataColumn
        
        Private dcDaCalcolare As DataColumn
        
        Private dcR_PlusPatr As DataColumn
        
        Private dcR_LeaseBack As DataColumn
        
        Private dcR_SoprAtt As DataColumn
        
        Private dcR_SpeEs As DataColumn
        
        Private dcR_SpeStu As DataColumn
        
        Private dcR_Manut As DataColumn
        
        Private dcR_ContrLib As DataColumn
        
        Private dcR_CompAmm As DataColumn
        
        Private dcR_CompAmmCorr As DataColumn
        
        Private dcR_ImpNoPag As DataColumn
        
        Private dcR_ImpCompFut As DataColumn
        
        Private dcR_Quiescenza As DataColumn
        
        Private dcR_CompNeg As DataColumn
        
        Private dcR_RicGen As DataColumn
        
        Private dcR_AmmAnt As DataColumn
        
        Private dcR_UtPer As DataColumn
        
        Private dcR_PerdFis As DataColumn
        
        Private dcR_RiepFin As DataColumn
        
        Private dcR_SocNoOp As DataColumn
        
        Private dcR_RivCiv As DataColumn
        
        Private dcR_FG As DataColumn
        
        Private dcR_IrapUni As DataColumn
        
        Private dcR_ACE As DataColumn
        
        Private dcR_AltroRS As DataColumn
        
        Private dcC_PlusPatr As DataColumn
        
        Private dcC_LeaseBack As DataColumn
        
        Private dcC_SoprAtt As DataColumn
        
        Private dcC_SpeEs As DataColumn
        
        Private dcC_SpeStu As DataColumn
        
        Private dcC_Manut As DataColumn
        
        Private dcC_ContrLib As DataColumn
        
        Private dcC_CompAmm As DataColumn
        
        Private dcC_CompAmmCorr As DataColumn
        
        Private dcC_ImpNoPag As DataColumn
        
        Private dcC_ImpCompFut As DataColumn
        
        Private dcC_Quiescenza As DataColumn
        
        Private dcC_CompNeg As DataColumn
        
        Private dcC_RicGen As DataColumn
        
        Private dcC_AmmAnt As DataColumn
        
        Private dcC_UtPer As DataColumn
        
        Private dcC_PerdFis As DataColumn
        
        Private dcC_RiepFin As DataColumn
        
        Private dcC_SocNoOp As DataColumn
        
        Private dcC_RivCiv As DataColumn
        
        Private dcC_FG As DataColumn
        
        Private dcC_IrapUni As DataColumn
        
        Private dcC_ACE As DataColumn
        
        Private dcC_AltroRS As DataColumn
        
        Private dcTipoStampa As DataColumn
        
        Private dcDisplaySt As DataColumn
        
        Private dcMessaggi As DataColumn
        
        Private dcEseguiMes As DataColumn
        
        Private dcCodTabRacc_Ires As DataColumn
        
        Private dcCodTabRacc_Irap As DataColumn
        
        Private dcBlackOut As DataColumn
        
        Private dcChkLst_ExpSc1NYes As DataColumn
        
        Private dcChkLst_ExpSc1NNo As DataColumn
        
        Private dcChkLst_ExpSc1NUnNec As DataColumn
        
        Private dcVar_DataExpSc1N As DataColumn
        
        Private dcVar_OraExpSc1N As DataColumn
        
        Private dcChkLst_OpzFroYes As DataColumn
        
        Private dcChkLst_OpzFroNo As DataColumn
        
        Private dcChkLst_OpzFroUnNec As DataColumn
        
        Private dcChkLst_SocNoOpYes As DataColumn
        
        Private dcChkLst_SocNoOpNo As DataColumn
        
        Private dcChkLst_SocNoOpUnNec As DataColumn
        
        Private dcChkLst_IntPassYes As DataColumn
        
        Private dcChkLst_IntPassNo As DataColumn
        
        Private dcChkLst_IntPassUnNec As DataColumn
        
        Private dcChkLst_ImpCorrYes As DataColumn
        
        Private dcChkLst_ImpCorrNo As DataColumn
        
        Private dcChkLst_ImpCorrUnNec As DataColumn
        
        Private dcChkLst_PerditeYes As DataColumn
        
        Private dcChkLst_PerditeNo As DataColumn
        
        Private dcChkLst_PerditeUnNec As DataColumn
        
        Private dcChkLst_SimIrapYes As DataColumn
        
        Private dcChkLst_SimIrapNo As DataColumn
        
        Private dcChkLst_SimIrapUnNec As DataColumn
        
        Private dcChkLst_DebCreVYes As DataColumn
        
        Private dcChkLst_DebCreVNo As DataColumn
        
        Private dcChkLst_DebCreVUnNec As DataColumn
        
        Private dcChkLst_VerQuaVYes As DataColumn
        
        Private dcChkLst_VerQuaVNo As DataColumn
        
        Private dcChkLst_VerQuaVUnNec As DataColumn
        
        Private dcChkLst_ConvYes As DataColumn
        
        Private dcChkLst_ConvNo As DataColumn
        
        Private dcChkLst_ConvUnNec As DataColumn
        
        Private dcDatVarConv As DataColumn
        
        Private dcOraVarConv As DataColumn
        
        Private dcChkLst_AnagYes As DataColumn
        
        Private dcChkLst_AnagNo As DataColumn
        
        Private dcChkLst_AnagUnNec As DataColumn
        
        Private dcDatVarOmn As DataColumn
        
        Private dcOraVarOmn As DataColumn
        
        Private dcChkLst_TraVerYes As DataColumn
        
        Private dcChkLst_TraVerNo As DataColumn
        
        Private dcChkLst_TraVerUnNec As DataColumn
        
        Private dcVar_DataF24 As DataColumn
        
        Private dcVar_OraF24 As DataColumn
        
        Private dcChkLst_TraContYes As DataColumn
        
        Private dcChkLst_TraContNo As DataColumn
        
        Private dcChkLst_TraContUnNec As DataColumn
        
        Private dcVar_DataContab As DataColumn
        
        Private dcVar_OraContab As DataColumn
        
        Private dcChkLst_TraPagheYes As DataColumn
        
        Private dcChkLst_TraPagheNo As DataColumn
        
        Private dcChkLst_TraPagheUnNec As DataColumn
        
        Private dcVar_DataPaghe As DataColumn
        
        Private dcVar_OraPaghe As DataColumn
        
        Private dcChkLst_TraUniYes As DataColumn
        
        Private dcChkLst_TraUniNo As DataColumn
        
        Private dcChkLst_TraUniUnNec As DataColumn
        
        Private dcVar_DataUnico As DataColumn
        
        Private dcVar_OraUnico As DataColumn
        
        Private dcVar_DataIrap As DataColumn
        
        Private dcVar_OraIrap As DataColumn
        
        Private dcChkLst_Altro01Cod As DataColumn
        
        Private dcChkLst_Altro01Dex As DataColumn
        
        Private dcChkLst_Altro01Yes As DataColumn
        
        Private dcChkLst_Altro01No As DataColumn
        
        Private dcChkLst_Altro02Cod As DataColumn
        
        Private dcChkLst_Altro02Dex As DataColumn
        
        Private dcChkLst_Altro02Yes As DataColumn
        
        Private dcChkLst_Altro02No As DataColumn
        
        Private dcChkLst_Altro03Cod As DataColumn
        
        Private dcChkLst_Altro03Dex As DataColumn
        
        Private dcChkLst_Altro03Yes As DataColumn
        
        Private dcChkLst_Altro03No As DataColumn
        
        Private dcChkLst_Altro04Cod As DataColumn
        
        Private dcChkLst_Altro04Dex As DataColumn
        
        Private dcChkLst_Altro04Yes As DataColumn
        
        Private dcChkLst_Altro04No As DataColumn
        
        Private dcChkLst_Altro05Cod As DataColumn
        
        Private dcChkLst_Altro05Dex As DataColumn
        
        Private dcChkLst_Altro05Yes As DataColumn
        
        Private dcChkLst_Altro05No As DataColumn
        
        Private dcChkLst_Altro06Cod As DataColumn
        
        Private dcChkLst_Altro06Dex As DataColumn
        
        Private dcChkLst_Altro06Yes As DataColumn
        
        Private dcChkLst_Altro06No As DataColumn
        
        Private dcChkLst_Altro07Cod As DataColumn
        
        Private dcChkLst_Altro07Dex As DataColumn
        
        Private dcChkLst_Altro07Yes As DataColumn
        
        Private dcChkLst_Altro07No As DataColumn
        
        Private dcChkLst_Altro08Cod As DataColumn
        
        Private dcChkLst_Altro08Dex As DataColumn
        
        Private dcChkLst_Altro08Yes As DataColumn
        
        Private dcChkLst_Altro08No As DataColumn
        
        Private dcChkLst_Altro09Cod As DataColumn
        
        Private dcChkLst_Altro09Dex As DataColumn
        
        Private dcChkLst_Altro09Yes As DataColumn
        
        Private dcChkLst_Altro09No As DataColumn
        
        Private dcChkLst_Altro10Cod As DataColumn
        
        Private dcChkLst_Altro10Dex As DataColumn
        
        Private dcChkLst_Altro10Yes As DataColumn
        
        Private dcChkLst_Altro10No As DataColumn
        
        Private dcTrasfDaF24Avvenuto As DataColumn
        
        Private dcNoTrasfDaF24 As DataColumn
        
        Private dcTRAS_CONV As DataColumn
        
        Private dcTRAS_740 As DataColumn
        
        Private dcTRAS_750 As DataColumn
        
        Private dcTRAS_760 As DataColumn
        
        Private dcTRAS_F24 As DataColumn
        
        Private dcTRAS_BIL As DataColumn
        
        Private dcTRAS_IVA As DataColumn
        
        Private dcTRAS_IMP As DataColumn
        
        Private dcTRAS_STS As DataColumn
        
        Private dcTRAS_CTB As DataColumn
        
        Private dcTRAS_ANA As DataColumn
        
        Private dcTRAS_IMM As DataColumn
        
        Private dcPeriodoUtDal As DataColumn
        
        Private dcPeriodoUtAl As DataColumn
        
        Private dcSoloUnico As DataColumn
        
        Private dcC_OldImpostazioni As DataColumn
        
        Private dcC_OldAnagrafica As DataColumn
        
        Private dcC_OldPlusPatr As DataColumn
        
        Private dcC_OldSoprAtt As DataColumn
        
        Private dcC_OldSpeEs As DataColumn
        
        Private dcC_OldSpeStu As DataColumn
        
        Private dcC_OldManut As DataColumn
        
        Private dcC_OldContrLib As DataColumn
        
        Private dcC_OldCompAmm As DataColumn
        
        Private dcC_OldCompAmmCorr As DataColumn
        
        Private dcC_OldImpNoPag As DataColumn
        
        Private dcC_OldImpCompFut As DataColumn
        
        Private dcC_OldQuiescenza As DataColumn
        
        Private dcC_OldCompNeg As DataColumn
        
        Private dcC_OldLeaseBack As DataColumn
        
        Private dcC_OldRicGen As DataColumn
        
        Private dcC_OldUtPer As DataColumn
        
        Private dcC_OldAmmAnt As DataColumn
        
        Private dcC_OldPerdFis As DataColumn
        
        Private dcC_OldRivCiv As DataColumn
        
        Private dcC_OldSocNoOp As DataColumn
        
        Private dcC_OldIntPass As DataColumn
        
        Private dcC_OldFG As DataColumn
        
        Private dcC_OldAltroRS As DataColumn
        
        Private dcC_OldIrapUni As DataColumn
        
        Private dcC_OldRiepFin As DataColumn
        
        Private dcFiller01 As DataColumn
        
        Private dcFiller02 As DataColumn
        
        Private dcFiller03 As DataColumn
        
        Private dcFiller04 As DataColumn
        
        Private dcFiller05 As DataColumn
        
        Private dcFiller06 As DataColumn
        
        Private dcFiller07 As DataColumn
        
        Private dcFiller08 As DataColumn
        
        Private dcFiller09 As DataColumn
        
        Private dcFiller10 As DataColumn
        
        Private dcFiller11 As DataColumn
        
        Private dcFiller12 As DataColumn
        
        Private dcRiepStp As DataColumn
        
        Private dcUnicoStp As DataColumn
        
        Private dcFiller13 As DataColumn
        
        Private dcR_Terreni As DataColumn
        
        Private dcR_Fabbricati As DataColumn
        
        Private dcC_Terreni As DataColumn
        
        Private dcC_Fabbricati As DataColumn
        
        Private dcC_OldTerreni As DataColumn
        
        Private dcC_OldFabbricati As DataColumn
        
        Private dcChkLst_GetImmoYes As DataColumn
        
        Private dcChkLst_GetImmoNo As DataColumn
        
        Private dcChkLst_GetImmoUnNec As DataColumn
        
        Private dcFiller14 As DataColumn
        
        Private dcFiller15 As DataColumn
        
        Private dcFiller16 As DataColumn
        
        Private dcFiller17 As DataColumn
        
        Private dcR_QuaTR As DataColumn
        
        Private dcR_QuaRK As DataColumn
        
        Private dcR_QuaRU As DataColumn
        
        Private dcR_QuaCE As DataColumn
        
        Private dcR_QuaRH As DataColumn
        
        Private dcR_QuaRL As DataColumn
        
        Private dcR_QuaRT As DataColumn
        
        Private dcR_QuaRJ As DataColumn
        
        Private dcC_QuaTR As DataColumn
        
        Private dcC_QuaRK As DataColumn
        
        Private dcC_QuaRU As DataColumn
        
        Private dcC_QuaCE As DataColumn
        
        Private dcC_QuaRH As DataColumn
        
        Private dcC_QuaRL As DataColumn
        
        Private dcC_QuaRT As DataColumn
        
        Private dcC_QuaRJ As DataColumn
        
        Private dcFiller18 As DataColumn
        
        Private dcFiller19 As DataColumn
        
        Private dcFiller20 As DataColumn
        
        Private dcFiller21 As DataColumn
        
        Private dcFiller22 As DataColumn
        
        Private dcFiller23 As DataColumn
        
        Private dcFiller24 As DataColumn
        
        Private dcFiller25 As DataColumn
        
        Private dcFiller26 As DataColumn
        
        Private dcChkLst_PartYes As DataColumn
        
        Private dcChkLst_PartNo As DataColumn
        
        Private dcChkLst_PartUnNec As DataColumn
        
        Private dcStatoMessaggiRedd As DataColumn
        
        Private dcChkLst_BilChiusYes As DataColumn
        
        Private dcChkLst_BilChiusNo As DataColumn
        
        Private dcChkLst_BilChiusUnNec As DataColumn
        
        Private dcVar_DataBilChius As DataColumn
        
        Private dcVar_OraBilChius As DataColumn
        
        Private dcDatImpCorr As DataColumn
        
        Private dcOraImpCorr As DataColumn
        
        Private dcSiglaOpImpCorr As DataColumn
        
        Private dcC_OldQuaTR As DataColumn
        
        Private dcC_OldQuaRK As DataColumn
        
        Private dcC_OldQuaRU As DataColumn
        
        Private dcC_OldQuaCE As DataColumn
        
        Private dcC_OldQuaRH As DataColumn
        
        Private dcC_OldQuaRL As DataColumn
        
        Private dcC_OldQuaRT As DataColumn
        
        Private dcC_OldQuaRJ As DataColumn
        
        Private dcStatoMessaggiIMP As DataColumn
        
        Private dcStatoMessaggiANA As DataColumn
        
        Private dcStatoMessaggiTER As DataColumn
        
        Private dcStatoMessaggiFAB As DataColumn
        
        Private dcStatoMessaggiFG As DataColumn
        
        Private dcStatoMessaggiPLU As DataColumn
        
        Private dcStatoMessaggiSOP As DataColumn
        
        Private dcStatoMessaggiSPE As DataColumn
        
        Private dcStatoMessaggiSPP As DataColumn
        
        Private dcStatoMessaggiSPS As DataColumn
        
        Private dcStatoMessaggiMAN As DataColumn
        
        Private dcStatoMessaggiCON As DataColumn
        
        Private dcStatoMessaggiLEA As DataColumn
        
        Private dcStatoMessaggiCA As DataColumn
        
        Private dcStatoMessaggiCAC As DataColumn
        
        Private dcStatoMessaggiINP As DataColumn
        
        Private dcStatoMessaggiICF As DataColumn
        
        Private dcStatoMessaggiQUI As DataColumn
        
        Private dcStatoMessaggiCN As DataColumn
        
        Private dcStatoMessaggiGEN As DataColumn
        
        Private dcStatoMessaggiUTP As DataColumn
        
        Private dcStatoMessaggiPER As DataColumn
        
        Private dcStatoMessaggiSOC As DataColumn
        
        Private dcStatoMessaggiRS As DataColumn
        
        Private dcStatoMessaggiRIE As DataColumn
        
        Private dcStatoMessaggiRIV As DataColumn
        
        Private dcStatoMessaggiCE As DataColumn
        
        Private dcStatoMessaggiRL As DataColumn
        
        Private dcStatoMessaggiIRA As DataColumn
        
        Private dcStatoMessaggiRK As DataColumn
        
        Private dcStatoMessaggiRJ As DataColumn
        
        Private dcStatoMessaggiTR As DataColumn
        
        Private dcStatoMessaggiRU As DataColumn
        
        Private dcStatoMessaggiRH As DataColumn
        
        Private dcStatoMessaggiRT As DataColumn
        
        Private dcStatoMessaggiACE As DataColumn
        
        Private dcDatVarImpCaFi As DataColumn
        
        Private dcOraVarImpCaFi As DataColumn
        
        Private dcChkLst_ImpCaFiYes As DataColumn
        
        Private dcChkLst_ImpCaFiNo As DataColumn
        
        Private dcChkLst_ImpCaFiUnNec As DataColumn
        
        Private dcImpCasFiscEseguito As DataColumn
        
        Private dcDichDaRedditi As DataColumn
        
        Private dcConsideraVersato As DataColumn
        
        Private dcTipoBilancio As DataColumn
        
        Private dcSys_NumArc As DataColumn
        
        Private dcSys_Identity As DataColumn
        
        Private dcSys_NumDic As DataColumn
        
        Friend Sub New()
            MyBase.New("IMP_088")
            Call Me.InitClass
            Me.NomeDatabase = "BNSTUDIO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 1
            Me.ProgramNs = "daltadex"
        End Sub
        
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = "BNSTUDIO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 1
            Me.ProgramNs = "daltadex"
        End Sub
        
    End Class
    
End Class
