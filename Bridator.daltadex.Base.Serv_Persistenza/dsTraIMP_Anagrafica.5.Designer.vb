Partial Public Class dsTraIMP_Anagrafica
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class _IMP_088DataTable
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements Global.System.Collections.IEnumerable
        
        Public ReadOnly Property FLAGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcFLAG
            End Get
        End Property
        
        Public ReadOnly Property DatVarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDatVar
            End Get
        End Property
        
        Public ReadOnly Property OraVarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcOraVar
            End Get
        End Property
        
        Public ReadOnly Property FlagEditColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcFlagEdit
            End Get
        End Property
        
        Public ReadOnly Property ChiavePadreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChiavePadre
            End Get
        End Property
        
        Public ReadOnly Property ChiaveCustomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChiaveCustom
            End Get
        End Property
        
        Public ReadOnly Property Var_DataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcVar_Data
            End Get
        End Property
        
        Public ReadOnly Property Var_OraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcVar_Ora
            End Get
        End Property
        
        Public ReadOnly Property Var_SiglaOpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcVar_SiglaOp
            End Get
        End Property
        
        Public ReadOnly Property DatCtrlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDatCtrl
            End Get
        End Property
        
        Public ReadOnly Property OraCtrlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcOraCtrl
            End Get
        End Property
        
        Public ReadOnly Property SiglaOpCtrlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSiglaOpCtrl
            End Get
        End Property
        
        Public ReadOnly Property PronStaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcPronSta
            End Get
        End Property
        
        Public ReadOnly Property DaCalcolareColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDaCalcolare
            End Get
        End Property
        
        Public ReadOnly Property R_PlusPatrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR_PlusPatr
            End Get
        End Property
        
        Public ReadOnly Property R_LeaseBackColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR_LeaseBack
            End Get
        End Property
        
        Public ReadOnly Property R_SoprAttColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR_SoprAtt
            End Get
        End Property
        
        Public ReadOnly Property R_SpeEsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR_SpeEs
            End Get
        End Property
        
        Public ReadOnly Property R_SpeStuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR_SpeStu
            End Get
        End Property
        
        Public ReadOnly Property R_ManutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR_Manut
            End Get
        End Property
        
        Public ReadOnly Property R_ContrLibColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR_ContrLib
            End Get
        End Property
        
        Public ReadOnly Property R_CompAmmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR_CompAmm
            End Get
        End Property
        
        Public ReadOnly Property R_CompAmmCorrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR_CompAmmCorr
            End Get
        End Property
        
        Public ReadOnly Property R_ImpNoPagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR_ImpNoPag
            End Get
        End Property
        
        Public ReadOnly Property R_ImpCompFutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR_ImpCompFut
            End Get
        End Property
        
        Public ReadOnly Property R_QuiescenzaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR_Quiescenza
            End Get
        End Property
        
        Public ReadOnly Property R_CompNegColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR_CompNeg
            End Get
        End Property
        
        Public ReadOnly Property R_RicGenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR_RicGen
            End Get
        End Property
        
        Public ReadOnly Property R_AmmAntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR_AmmAnt
            End Get
        End Property
        
        Public ReadOnly Property R_UtPerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR_UtPer
            End Get
        End Property
        
        Public ReadOnly Property R_PerdFisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR_PerdFis
            End Get
        End Property
        
        Public ReadOnly Property R_RiepFinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR_RiepFin
            End Get
        End Property
        
        Public ReadOnly Property R_SocNoOpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR_SocNoOp
            End Get
        End Property
        
        Public ReadOnly Property R_RivCivColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR_RivCiv
            End Get
        End Property
        
        Public ReadOnly Property R_FGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR_FG
            End Get
        End Property
        
        Public ReadOnly Property R_IrapUniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR_IrapUni
            End Get
        End Property
        
        Public ReadOnly Property R_ACEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR_ACE
            End Get
        End Property
        
        Public ReadOnly Property R_AltroRSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR_AltroRS
            End Get
        End Property
        
        Public ReadOnly Property C_PlusPatrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_PlusPatr
            End Get
        End Property
        
        Public ReadOnly Property C_LeaseBackColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_LeaseBack
            End Get
        End Property
        
        Public ReadOnly Property C_SoprAttColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_SoprAtt
            End Get
        End Property
        
        Public ReadOnly Property C_SpeEsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_SpeEs
            End Get
        End Property
        
        Public ReadOnly Property C_SpeStuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_SpeStu
            End Get
        End Property
        
        Public ReadOnly Property C_ManutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_Manut
            End Get
        End Property
        
        Public ReadOnly Property C_ContrLibColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_ContrLib
            End Get
        End Property
        
        Public ReadOnly Property C_CompAmmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_CompAmm
            End Get
        End Property
        
        Public ReadOnly Property C_CompAmmCorrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_CompAmmCorr
            End Get
        End Property
        
        Public ReadOnly Property C_ImpNoPagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_ImpNoPag
            End Get
        End Property
        
        Public ReadOnly Property C_ImpCompFutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_ImpCompFut
            End Get
        End Property
        
        Public ReadOnly Property C_QuiescenzaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_Quiescenza
            End Get
        End Property
        
        Public ReadOnly Property C_CompNegColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_CompNeg
            End Get
        End Property
        
        Public ReadOnly Property C_RicGenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_RicGen
            End Get
        End Property
        
        Public ReadOnly Property C_AmmAntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_AmmAnt
            End Get
        End Property
        
        Public ReadOnly Property C_UtPerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_UtPer
            End Get
        End Property
        
        Public ReadOnly Property C_PerdFisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_PerdFis
            End Get
        End Property
        
        Public ReadOnly Property C_RiepFinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_RiepFin
            End Get
        End Property
        
        Public ReadOnly Property C_SocNoOpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_SocNoOp
            End Get
        End Property
        
        Public ReadOnly Property C_RivCivColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_RivCiv
            End Get
        End Property
        
        Public ReadOnly Property C_FGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_FG
            End Get
        End Property
        
        Public ReadOnly Property C_IrapUniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_IrapUni
            End Get
        End Property
        
        Public ReadOnly Property C_ACEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_ACE
            End Get
        End Property
        
        Public ReadOnly Property C_AltroRSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_AltroRS
            End Get
        End Property
        
        Public ReadOnly Property TipoStampaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTipoStampa
            End Get
        End Property
        
        Public ReadOnly Property DisplayStColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDisplaySt
            End Get
        End Property
        
        Public ReadOnly Property MessaggiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcMessaggi
            End Get
        End Property
        
        Public ReadOnly Property EseguiMesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcEseguiMes
            End Get
        End Property
        
        Public ReadOnly Property CodTabRacc_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCodTabRacc_Ires
            End Get
        End Property
        
        Public ReadOnly Property CodTabRacc_IrapColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCodTabRacc_Irap
            End Get
        End Property
        
        Public ReadOnly Property BlackOutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcBlackOut
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_ExpSc1NYesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_ExpSc1NYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_ExpSc1NNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_ExpSc1NNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_ExpSc1NUnNecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_ExpSc1NUnNec
            End Get
        End Property
        
        Public ReadOnly Property Var_DataExpSc1NColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcVar_DataExpSc1N
            End Get
        End Property
        
        Public ReadOnly Property Var_OraExpSc1NColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcVar_OraExpSc1N
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_OpzFroYesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_OpzFroYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_OpzFroNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_OpzFroNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_OpzFroUnNecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_OpzFroUnNec
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_SocNoOpYesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_SocNoOpYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_SocNoOpNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_SocNoOpNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_SocNoOpUnNecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_SocNoOpUnNec
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_IntPassYesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_IntPassYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_IntPassNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_IntPassNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_IntPassUnNecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_IntPassUnNec
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_ImpCorrYesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_ImpCorrYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_ImpCorrNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_ImpCorrNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_ImpCorrUnNecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_ImpCorrUnNec
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_PerditeYesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_PerditeYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_PerditeNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_PerditeNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_PerditeUnNecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_PerditeUnNec
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_SimIrapYesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_SimIrapYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_SimIrapNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_SimIrapNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_SimIrapUnNecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_SimIrapUnNec
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_DebCreVYesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_DebCreVYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_DebCreVNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_DebCreVNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_DebCreVUnNecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_DebCreVUnNec
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_VerQuaVYesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_VerQuaVYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_VerQuaVNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_VerQuaVNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_VerQuaVUnNecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_VerQuaVUnNec
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_ConvYesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_ConvYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_ConvNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_ConvNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_ConvUnNecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_ConvUnNec
            End Get
        End Property
        
        Public ReadOnly Property DatVarConvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDatVarConv
            End Get
        End Property
        
        Public ReadOnly Property OraVarConvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcOraVarConv
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_AnagYesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_AnagYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_AnagNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_AnagNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_AnagUnNecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_AnagUnNec
            End Get
        End Property
        
        Public ReadOnly Property DatVarOmnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDatVarOmn
            End Get
        End Property
        
        Public ReadOnly Property OraVarOmnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcOraVarOmn
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_TraVerYesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_TraVerYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_TraVerNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_TraVerNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_TraVerUnNecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_TraVerUnNec
            End Get
        End Property
        
        Public ReadOnly Property Var_DataF24Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVar_DataF24
            End Get
        End Property
        
        Public ReadOnly Property Var_OraF24Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVar_OraF24
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_TraContYesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_TraContYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_TraContNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_TraContNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_TraContUnNecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_TraContUnNec
            End Get
        End Property
        
        Public ReadOnly Property Var_DataContabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcVar_DataContab
            End Get
        End Property
        
        Public ReadOnly Property Var_OraContabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcVar_OraContab
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_TraPagheYesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_TraPagheYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_TraPagheNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_TraPagheNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_TraPagheUnNecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_TraPagheUnNec
            End Get
        End Property
        
        Public ReadOnly Property Var_DataPagheColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcVar_DataPaghe
            End Get
        End Property
        
        Public ReadOnly Property Var_OraPagheColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcVar_OraPaghe
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_TraUniYesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_TraUniYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_TraUniNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_TraUniNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_TraUniUnNecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_TraUniUnNec
            End Get
        End Property
        
        Public ReadOnly Property Var_DataUnicoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcVar_DataUnico
            End Get
        End Property
        
        Public ReadOnly Property Var_OraUnicoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcVar_OraUnico
            End Get
        End Property
        
        Public ReadOnly Property Var_DataIrapColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcVar_DataIrap
            End Get
        End Property
        
        Public ReadOnly Property Var_OraIrapColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcVar_OraIrap
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro01CodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_Altro01Cod
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro01DexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_Altro01Dex
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro01YesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_Altro01Yes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro01NoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_Altro01No
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro02CodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_Altro02Cod
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro02DexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_Altro02Dex
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro02YesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_Altro02Yes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro02NoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_Altro02No
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro03CodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_Altro03Cod
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro03DexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_Altro03Dex
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro03YesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_Altro03Yes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro03NoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_Altro03No
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro04CodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_Altro04Cod
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro04DexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_Altro04Dex
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro04YesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_Altro04Yes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro04NoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_Altro04No
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro05CodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_Altro05Cod
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro05DexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_Altro05Dex
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro05YesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_Altro05Yes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro05NoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_Altro05No
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro06CodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_Altro06Cod
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro06DexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_Altro06Dex
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro06YesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_Altro06Yes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro06NoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_Altro06No
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro07CodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_Altro07Cod
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro07DexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_Altro07Dex
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro07YesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_Altro07Yes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro07NoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_Altro07No
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro08CodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_Altro08Cod
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro08DexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_Altro08Dex
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro08YesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_Altro08Yes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro08NoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_Altro08No
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro09CodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_Altro09Cod
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro09DexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_Altro09Dex
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro09YesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_Altro09Yes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro09NoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_Altro09No
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro10CodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_Altro10Cod
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro10DexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_Altro10Dex
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro10YesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_Altro10Yes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro10NoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_Altro10No
            End Get
        End Property
        
        Public ReadOnly Property TrasfDaF24AvvenutoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTrasfDaF24Avvenuto
            End Get
        End Property
        
        Public ReadOnly Property NoTrasfDaF24Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNoTrasfDaF24
            End Get
        End Property
        
        Public ReadOnly Property TRAS_CONVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTRAS_CONV
            End Get
        End Property
        
        Public ReadOnly Property TRAS_740Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTRAS_740
            End Get
        End Property
        
        Public ReadOnly Property TRAS_750Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTRAS_750
            End Get
        End Property
        
        Public ReadOnly Property TRAS_760Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTRAS_760
            End Get
        End Property
        
        Public ReadOnly Property TRAS_F24Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTRAS_F24
            End Get
        End Property
        
        Public ReadOnly Property TRAS_BILColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTRAS_BIL
            End Get
        End Property
        
        Public ReadOnly Property TRAS_IVAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTRAS_IVA
            End Get
        End Property
        
        Public ReadOnly Property TRAS_IMPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTRAS_IMP
            End Get
        End Property
        
        Public ReadOnly Property TRAS_STSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTRAS_STS
            End Get
        End Property
        
        Public ReadOnly Property TRAS_CTBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTRAS_CTB
            End Get
        End Property
        
        Public ReadOnly Property TRAS_ANAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTRAS_ANA
            End Get
        End Property
        
        Public ReadOnly Property TRAS_IMMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTRAS_IMM
            End Get
        End Property
        
        Public ReadOnly Property PeriodoUtDalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcPeriodoUtDal
            End Get
        End Property
        
        Public ReadOnly Property PeriodoUtAlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcPeriodoUtAl
            End Get
        End Property
        
        Public ReadOnly Property SoloUnicoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSoloUnico
            End Get
        End Property
        
        Public ReadOnly Property C_OldImpostazioniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_OldImpostazioni
            End Get
        End Property
        
        Public ReadOnly Property C_OldAnagraficaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_OldAnagrafica
            End Get
        End Property
        
        Public ReadOnly Property C_OldPlusPatrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_OldPlusPatr
            End Get
        End Property
        
        Public ReadOnly Property C_OldSoprAttColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_OldSoprAtt
            End Get
        End Property
        
        Public ReadOnly Property C_OldSpeEsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_OldSpeEs
            End Get
        End Property
        
        Public ReadOnly Property C_OldSpeStuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_OldSpeStu
            End Get
        End Property
        
        Public ReadOnly Property C_OldManutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_OldManut
            End Get
        End Property
        
        Public ReadOnly Property C_OldContrLibColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_OldContrLib
            End Get
        End Property
        
        Public ReadOnly Property C_OldCompAmmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_OldCompAmm
            End Get
        End Property
        
        Public ReadOnly Property C_OldCompAmmCorrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_OldCompAmmCorr
            End Get
        End Property
        
        Public ReadOnly Property C_OldImpNoPagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_OldImpNoPag
            End Get
        End Property
        
        Public ReadOnly Property C_OldImpCompFutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_OldImpCompFut
            End Get
        End Property
        
        Public ReadOnly Property C_OldQuiescenzaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_OldQuiescenza
            End Get
        End Property
        
        Public ReadOnly Property C_OldCompNegColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_OldCompNeg
            End Get
        End Property
        
        Public ReadOnly Property C_OldLeaseBackColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_OldLeaseBack
            End Get
        End Property
        
        Public ReadOnly Property C_OldRicGenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_OldRicGen
            End Get
        End Property
        
        Public ReadOnly Property C_OldUtPerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_OldUtPer
            End Get
        End Property
        
        Public ReadOnly Property C_OldAmmAntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_OldAmmAnt
            End Get
        End Property
        
        Public ReadOnly Property C_OldPerdFisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_OldPerdFis
            End Get
        End Property
        
        Public ReadOnly Property C_OldRivCivColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_OldRivCiv
            End Get
        End Property
        
        Public ReadOnly Property C_OldSocNoOpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_OldSocNoOp
            End Get
        End Property
        
        Public ReadOnly Property C_OldIntPassColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_OldIntPass
            End Get
        End Property
        
        Public ReadOnly Property C_OldFGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_OldFG
            End Get
        End Property
        
        Public ReadOnly Property C_OldAltroRSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_OldAltroRS
            End Get
        End Property
        
        Public ReadOnly Property C_OldIrapUniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_OldIrapUni
            End Get
        End Property
        
        Public ReadOnly Property C_OldRiepFinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_OldRiepFin
            End Get
        End Property
        
        Public ReadOnly Property Filler01Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFiller01
            End Get
        End Property
        
        Public ReadOnly Property Filler02Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFiller02
            End Get
        End Property
        
        Public ReadOnly Property Filler03Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFiller03
            End Get
        End Property
        
        Public ReadOnly Property Filler04Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFiller04
            End Get
        End Property
        
        Public ReadOnly Property Filler05Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFiller05
            End Get
        End Property
        
        Public ReadOnly Property Filler06Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFiller06
            End Get
        End Property
        
        Public ReadOnly Property Filler07Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFiller07
            End Get
        End Property
        
        Public ReadOnly Property Filler08Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFiller08
            End Get
        End Property
        
        Public ReadOnly Property Filler09Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFiller09
            End Get
        End Property
        
        Public ReadOnly Property Filler10Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFiller10
            End Get
        End Property
        
        Public ReadOnly Property Filler11Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFiller11
            End Get
        End Property
        
        Public ReadOnly Property Filler12Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFiller12
            End Get
        End Property
        
        Public ReadOnly Property RiepStpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRiepStp
            End Get
        End Property
        
        Public ReadOnly Property UnicoStpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcUnicoStp
            End Get
        End Property
        
        Public ReadOnly Property Filler13Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFiller13
            End Get
        End Property
        
        Public ReadOnly Property R_TerreniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR_Terreni
            End Get
        End Property
        
        Public ReadOnly Property R_FabbricatiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR_Fabbricati
            End Get
        End Property
        
        Public ReadOnly Property C_TerreniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_Terreni
            End Get
        End Property
        
        Public ReadOnly Property C_FabbricatiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_Fabbricati
            End Get
        End Property
        
        Public ReadOnly Property C_OldTerreniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_OldTerreni
            End Get
        End Property
        
        Public ReadOnly Property C_OldFabbricatiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_OldFabbricati
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_GetImmoYesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_GetImmoYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_GetImmoNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_GetImmoNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_GetImmoUnNecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_GetImmoUnNec
            End Get
        End Property
        
        Public ReadOnly Property Filler14Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFiller14
            End Get
        End Property
        
        Public ReadOnly Property Filler15Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFiller15
            End Get
        End Property
        
        Public ReadOnly Property Filler16Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFiller16
            End Get
        End Property
        
        Public ReadOnly Property Filler17Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFiller17
            End Get
        End Property
        
        Public ReadOnly Property R_QuaTRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR_QuaTR
            End Get
        End Property
        
        Public ReadOnly Property R_QuaRKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR_QuaRK
            End Get
        End Property
        
        Public ReadOnly Property R_QuaRUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR_QuaRU
            End Get
        End Property
        
        Public ReadOnly Property R_QuaCEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR_QuaCE
            End Get
        End Property
        
        Public ReadOnly Property R_QuaRHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR_QuaRH
            End Get
        End Property
        
        Public ReadOnly Property R_QuaRLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR_QuaRL
            End Get
        End Property
        
        Public ReadOnly Property R_QuaRTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR_QuaRT
            End Get
        End Property
        
        Public ReadOnly Property R_QuaRJColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR_QuaRJ
            End Get
        End Property
        
        Public ReadOnly Property C_QuaTRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_QuaTR
            End Get
        End Property
        
        Public ReadOnly Property C_QuaRKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_QuaRK
            End Get
        End Property
        
        Public ReadOnly Property C_QuaRUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_QuaRU
            End Get
        End Property
        
        Public ReadOnly Property C_QuaCEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_QuaCE
            End Get
        End Property
        
    End Class
    
End Class
