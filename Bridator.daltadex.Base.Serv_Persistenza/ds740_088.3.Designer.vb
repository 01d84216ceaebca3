Option Strict Off
Option Explicit On

Partial Public Class ds740_088
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_088DataTable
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
        
        Public ReadOnly Property PronStaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcPronSta
            End Get
        End Property
        
        Public ReadOnly Property ForzaturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcForzatura
            End Get
        End Property
        
        Public ReadOnly Property PronScarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcPronScar
            End Get
        End Property
        
        Public ReadOnly Property GiaScarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcGiaScar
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
        
        Public ReadOnly Property CompIvaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCompIva
            End Get
        End Property
        
        Public ReadOnly Property CompVOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCompVO
            End Get
        End Property
        
        Public ReadOnly Property CalcISAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCalcISA
            End Get
        End Property
        
        Public ReadOnly Property ISAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcISA
            End Get
        End Property
        
        Public ReadOnly Property DaCalcolareColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDaCalcolare
            End Get
        End Property
        
        Public ReadOnly Property SituazPartColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSituazPart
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
        
        Public ReadOnly Property Var_DataPreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcVar_DataPre
            End Get
        End Property
        
        Public ReadOnly Property Var_OraPreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcVar_OraPre
            End Get
        End Property
        
        Public ReadOnly Property Var_SiglaOpPreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcVar_SiglaOpPre
            End Get
        End Property
        
        Public ReadOnly Property Var_Data_StudiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcVar_Data_Studi
            End Get
        End Property
        
        Public ReadOnly Property Var_Ora_StudiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcVar_Ora_Studi
            End Get
        End Property
        
        Public ReadOnly Property Var_SiglaOp_StudiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcVar_SiglaOp_Studi
            End Get
        End Property
        
        Public ReadOnly Property Var_Data_RedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcVar_Data_Red
            End Get
        End Property
        
        Public ReadOnly Property Var_Ora_RedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcVar_Ora_Red
            End Get
        End Property
        
        Public ReadOnly Property Var_SiglaOp_RedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcVar_SiglaOp_Red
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
        
        Public ReadOnly Property Data_StaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcData_Sta
            End Get
        End Property
        
        Public ReadOnly Property Ora_StaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcOra_Sta
            End Get
        End Property
        
        Public ReadOnly Property SiglaOp_StaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSiglaOp_Sta
            End Get
        End Property
        
        Public ReadOnly Property DatVarFornColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDatVarForn
            End Get
        End Property
        
        Public ReadOnly Property OraVarFornColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcOraVarForn
            End Get
        End Property
        
        Public ReadOnly Property SiglaOp_ScaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSiglaOp_Sca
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
        
        Public ReadOnly Property Var_DataImpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcVar_DataImp
            End Get
        End Property
        
        Public ReadOnly Property Var_OraImpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcVar_OraImp
            End Get
        End Property
        
        Public ReadOnly Property Var_DataSCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcVar_DataSC
            End Get
        End Property
        
        Public ReadOnly Property Var_OraSCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcVar_OraSC
            End Get
        End Property
        
        Public ReadOnly Property RichVersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRichVers
            End Get
        End Property
        
        Public ReadOnly Property RichEreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRichEre
            End Get
        End Property
        
        Public ReadOnly Property RichFamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRichFam
            End Get
        End Property
        
        Public ReadOnly Property RichQuoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRichQuo
            End Get
        End Property
        
        Public ReadOnly Property RichACColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRichAC
            End Get
        End Property
        
        Public ReadOnly Property RichAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRichA
            End Get
        End Property
        
        Public ReadOnly Property RichBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRichB
            End Get
        End Property
        
        Public ReadOnly Property RichCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRichC
            End Get
        End Property
        
        Public ReadOnly Property RichDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRichD
            End Get
        End Property
        
        Public ReadOnly Property RichEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRichE
            End Get
        End Property
        
        Public ReadOnly Property RichFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRichF
            End Get
        End Property
        
        Public ReadOnly Property RichGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRichG
            End Get
        End Property
        
        Public ReadOnly Property RichHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRichH
            End Get
        End Property
        
        Public ReadOnly Property RichLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRichL
            End Get
        End Property
        
        Public ReadOnly Property RichMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRichM
            End Get
        End Property
        
        Public ReadOnly Property RichNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRichN
            End Get
        End Property
        
        Public ReadOnly Property RichPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRichP
            End Get
        End Property
        
        Public ReadOnly Property RichQColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRichQ
            End Get
        End Property
        
        Public ReadOnly Property RichDIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRichDI
            End Get
        End Property
        
        Public ReadOnly Property RichRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRichR
            End Get
        End Property
        
        Public ReadOnly Property RichSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRichS
            End Get
        End Property
        
        Public ReadOnly Property RichTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRichT
            End Get
        End Property
        
        Public ReadOnly Property RichUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRichU
            End Get
        End Property
        
        Public ReadOnly Property RichWColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRichW
            End Get
        End Property
        
        Public ReadOnly Property RichXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRichX
            End Get
        End Property
        
        Public ReadOnly Property RichIvsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRichIvs
            End Get
        End Property
        
        Public ReadOnly Property RichConProColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRichConPro
            End Get
        End Property
        
        Public ReadOnly Property RichFCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRichFC
            End Get
        End Property
        
        Public ReadOnly Property RichCEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRichCE
            End Get
        End Property
        
        Public ReadOnly Property RichTRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRichTR
            End Get
        End Property
        
        Public ReadOnly Property RichCompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRichComp
            End Get
        End Property
        
        Public ReadOnly Property RichLMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRichLM
            End Get
        End Property
        
        Public ReadOnly Property RichAccontiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRichAcconti
            End Get
        End Property
        
        Public ReadOnly Property RichVOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRichVO
            End Get
        End Property
        
        Public ReadOnly Property RichxMilleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRichxMille
            End Get
        End Property
        
        Public ReadOnly Property RichLCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRichLC
            End Get
        End Property
        
        Public ReadOnly Property RichNRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRichNR
            End Get
        End Property
        
        Public ReadOnly Property RichDelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRichDel
            End Get
        End Property
        
        Public ReadOnly Property RichDirCamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRichDirCam
            End Get
        End Property
        
        Public ReadOnly Property CompVersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCompVers
            End Get
        End Property
        
        Public ReadOnly Property CompFamLMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCompFamLM
            End Get
        End Property
        
        Public ReadOnly Property CompFamFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCompFamF
            End Get
        End Property
        
        Public ReadOnly Property CompFamGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCompFamG
            End Get
        End Property
        
        Public ReadOnly Property CompFamDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCompFamD
            End Get
        End Property
        
        Public ReadOnly Property CompVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCompV
            End Get
        End Property
        
        Public ReadOnly Property CompEreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCompEre
            End Get
        End Property
        
        Public ReadOnly Property CompFamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCompFam
            End Get
        End Property
        
        Public ReadOnly Property CompQuoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCompQuo
            End Get
        End Property
        
        Public ReadOnly Property CompACColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCompAC
            End Get
        End Property
        
        Public ReadOnly Property CompAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCompA
            End Get
        End Property
        
        Public ReadOnly Property CompBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCompB
            End Get
        End Property
        
        Public ReadOnly Property CompCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCompC
            End Get
        End Property
        
        Public ReadOnly Property CompDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCompD
            End Get
        End Property
        
        Public ReadOnly Property CompEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCompE
            End Get
        End Property
        
        Public ReadOnly Property CompFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCompF
            End Get
        End Property
        
        Public ReadOnly Property CompGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCompG
            End Get
        End Property
        
        Public ReadOnly Property CompHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCompH
            End Get
        End Property
        
        Public ReadOnly Property CompLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCompL
            End Get
        End Property
        
        Public ReadOnly Property CompMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCompM
            End Get
        End Property
        
        Public ReadOnly Property CompNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCompN
            End Get
        End Property
        
        Public ReadOnly Property CompPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCompP
            End Get
        End Property
        
        Public ReadOnly Property CompQColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCompQ
            End Get
        End Property
        
        Public ReadOnly Property CompRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCompR
            End Get
        End Property
        
        Public ReadOnly Property CompSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCompS
            End Get
        End Property
        
        Public ReadOnly Property CompTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCompT
            End Get
        End Property
        
        Public ReadOnly Property CompUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCompU
            End Get
        End Property
        
        Public ReadOnly Property CompWColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCompW
            End Get
        End Property
        
        Public ReadOnly Property CompXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCompX
            End Get
        End Property
        
        Public ReadOnly Property CompIvsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCompIvs
            End Get
        End Property
        
        Public ReadOnly Property CompConProColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCompConPro
            End Get
        End Property
        
        Public ReadOnly Property CompFCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCompFC
            End Get
        End Property
        
        Public ReadOnly Property CompCRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCompCR
            End Get
        End Property
        
        Public ReadOnly Property CompDIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCompDI
            End Get
        End Property
        
        Public ReadOnly Property CompCEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCompCE
            End Get
        End Property
        
        Public ReadOnly Property CompTRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCompTR
            End Get
        End Property
        
        Public ReadOnly Property CompCompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCompComp
            End Get
        End Property
        
        Public ReadOnly Property CompLMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCompLM
            End Get
        End Property
        
        Public ReadOnly Property CompAccontiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCompAcconti
            End Get
        End Property
        
        Public ReadOnly Property CompAutocertiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCompAutocerti
            End Get
        End Property
        
        Public ReadOnly Property Comp_VOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcComp_VO
            End Get
        End Property
        
        Public ReadOnly Property CompxMilleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCompxMille
            End Get
        End Property
        
        Public ReadOnly Property CompLCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCompLC
            End Get
        End Property
        
        Public ReadOnly Property CompNRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCompNR
            End Get
        End Property
        
        Public ReadOnly Property CompDelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCompDel
            End Get
        End Property
        
        Public ReadOnly Property CompDirCamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCompDirCam
            End Get
        End Property
        
        Public ReadOnly Property CompA_FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCompA_F
            End Get
        End Property
        
        Public ReadOnly Property CompB_FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCompB_F
            End Get
        End Property
        
        Public ReadOnly Property CompC_FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCompC_F
            End Get
        End Property
        
        Public ReadOnly Property CompCR_FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCompCR_F
            End Get
        End Property
        
        Public ReadOnly Property CompD_FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCompD_F
            End Get
        End Property
        
        Public ReadOnly Property CompE_FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCompE_F
            End Get
        End Property
        
        Public ReadOnly Property CompF_FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCompF_F
            End Get
        End Property
        
        Public ReadOnly Property CompFC_FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCompFC_F
            End Get
        End Property
        
        Public ReadOnly Property CompCP_FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCompCP_F
            End Get
        End Property
        
        Public ReadOnly Property CompFam_FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCompFam_F
            End Get
        End Property
        
        Public ReadOnly Property CompG_FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCompG_F
            End Get
        End Property
        
        Public ReadOnly Property CompH_FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCompH_F
            End Get
        End Property
        
        Public ReadOnly Property CompL_FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCompL_F
            End Get
        End Property
        
        Public ReadOnly Property CompLC_FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCompLC_F
            End Get
        End Property
        
        Public ReadOnly Property CompM_FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCompM_F
            End Get
        End Property
        
        Public ReadOnly Property CompN_FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCompN_F
            End Get
        End Property
        
        Public ReadOnly Property CompNR_FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCompNR_F
            End Get
        End Property
        
        Public ReadOnly Property CompP_FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCompP_F
            End Get
        End Property
        
        Public ReadOnly Property CompQ_FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCompQ_F
            End Get
        End Property
        
        Public ReadOnly Property CompR_FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCompR_F
            End Get
        End Property
        
        Public ReadOnly Property CompS_FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCompS_F
            End Get
        End Property
        
        Public ReadOnly Property CompT_FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCompT_F
            End Get
        End Property
        
        Public ReadOnly Property CompU_FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCompU_F
            End Get
        End Property
        
        Public ReadOnly Property CompV_FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCompV_F
            End Get
        End Property
        
        Public ReadOnly Property CompW_FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCompW_F
            End Get
        End Property
        
        Public ReadOnly Property CompX_FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCompX_F
            End Get
        End Property
        
        Public ReadOnly Property CompCE_FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCompCE_F
            End Get
        End Property
        
        Public ReadOnly Property CompTR_FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCompTR_F
            End Get
        End Property
        
        Public ReadOnly Property CompLM_FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCompLM_F
            End Get
        End Property
        
        Public ReadOnly Property CompDI_FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCompDI_F
            End Get
        End Property
        
        Public ReadOnly Property NumIntSTSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumIntSTS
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
        
        Public ReadOnly Property M740ImpegnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcM740Impegno
            End Get
        End Property
        
        Public ReadOnly Property NumBaseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumBase
            End Get
        End Property
        
        Public ReadOnly Property NumTerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumTer
            End Get
        End Property
        
        Public ReadOnly Property NumFabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumFab
            End Get
        End Property
        
        Public ReadOnly Property NumCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumC
            End Get
        End Property
        
        Public ReadOnly Property NumeroRighiC4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumeroRighiC4
            End Get
        End Property
        
        Public ReadOnly Property NumFamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumFam
            End Get
        End Property
        
        Public ReadOnly Property NumPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumP
            End Get
        End Property
        
        Public ReadOnly Property NumVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumV
            End Get
        End Property
        
        Public ReadOnly Property NumCRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumCR
            End Get
        End Property
        
        Public ReadOnly Property NumDIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumDI
            End Get
        End Property
        
        Public ReadOnly Property NumCR_IV_AbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumCR_IV_Ab
            End Get
        End Property
        
        Public ReadOnly Property NumCR_IV_AltriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumCR_IV_Altri
            End Get
        End Property
        
        Public ReadOnly Property NumCR_VColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumCR_V
            End Get
        End Property
        
        Public ReadOnly Property NumCR_XIIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumCR_XII
            End Get
        End Property
        
        Public ReadOnly Property NumDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumD
            End Get
        End Property
        
        Public ReadOnly Property NumEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumE
            End Get
        End Property
        
        Public ReadOnly Property NumFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumF
            End Get
        End Property
        
        Public ReadOnly Property NumGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumG
            End Get
        End Property
        
        Public ReadOnly Property NumHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumH
            End Get
        End Property
        
        Public ReadOnly Property NumHSezIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumHSezI
            End Get
        End Property
        
        Public ReadOnly Property NumHSezIIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumHSezII
            End Get
        End Property
        
        Public ReadOnly Property NumLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumL
            End Get
        End Property
        
        Public ReadOnly Property NumL1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumL1
            End Get
        End Property
        
        Public ReadOnly Property NumL2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumL2
            End Get
        End Property
        
        Public ReadOnly Property NumL4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumL4
            End Get
        End Property
        
        Public ReadOnly Property NumL10Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumL10
            End Get
        End Property
        
        Public ReadOnly Property NumL14Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumL14
            End Get
        End Property
        
        Public ReadOnly Property NumL15Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumL15
            End Get
        End Property
        
        Public ReadOnly Property NumL16Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumL16
            End Get
        End Property
        
        Public ReadOnly Property NumL25Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumL25
            End Get
        End Property
        
        Public ReadOnly Property NumL26Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumL26
            End Get
        End Property
        
        Public ReadOnly Property NumL27Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumL27
            End Get
        End Property
        
        Public ReadOnly Property NumMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumM
            End Get
        End Property
        
        Public ReadOnly Property NumMSez_RM33Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumMSez_RM33
            End Get
        End Property
        
        Public ReadOnly Property NumMSez_RM61Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumMSez_RM61
            End Get
        End Property
        
        Public ReadOnly Property NumMSez_IIIBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumMSez_IIIB
            End Get
        End Property
        
        Public ReadOnly Property NumMSez_RM81Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumMSez_RM81
            End Get
        End Property
        
        Public ReadOnly Property NumMSez_RM82Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumMSez_RM82
            End Get
        End Property
        
        Public ReadOnly Property NumQColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumQ
            End Get
        End Property
        
        Public ReadOnly Property NumQSezIIIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumQSezIII
            End Get
        End Property
        
        Public ReadOnly Property NumRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumR
            End Get
        End Property
        
        Public ReadOnly Property NumSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumS
            End Get
        End Property
        
        Public ReadOnly Property NumS_DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumS_D
            End Get
        End Property
        
        Public ReadOnly Property NumS_EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumS_E
            End Get
        End Property
        
        Public ReadOnly Property NumS_FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumS_F
            End Get
        End Property
        
        Public ReadOnly Property NumS_GColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumS_G
            End Get
        End Property
        
        Public ReadOnly Property NumS_HColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumS_H
            End Get
        End Property
        
        Public ReadOnly Property NumS_F_RS23Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumS_F_RS23
            End Get
        End Property
        
        Public ReadOnly Property NumS_G_RS22Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumS_G_RS22
            End Get
        End Property
        
        Public ReadOnly Property NumS_H_RS23Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumS_H_RS23
            End Get
        End Property
        
        Public ReadOnly Property NumS_LM_RS23Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumS_LM_RS23
            End Get
        End Property
        
        Public ReadOnly Property NumS_LMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumS_LM
            End Get
        End Property
        
        Public ReadOnly Property NumS_LM_ObbInfoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumS_LM_ObbInfo
            End Get
        End Property
        
        Public ReadOnly Property NumS_D_PerdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumS_D_Perd
            End Get
        End Property
        
        Public ReadOnly Property NumS_E_PerdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumS_E_Perd
            End Get
        End Property
        
        Public ReadOnly Property NumS_F_PerdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumS_F_Perd
            End Get
        End Property
        
        Public ReadOnly Property NumS_G_PerdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumS_G_Perd
            End Get
        End Property
        
        Public ReadOnly Property NumS_H_PerdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumS_H_Perd
            End Get
        End Property
        
        Public ReadOnly Property NumS_LM_PerdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumS_LM_Perd
            End Get
        End Property
        
        Public ReadOnly Property NumS_E_QuaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumS_E_Qua
            End Get
        End Property
        
        Public ReadOnly Property NumS_F_QuaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumS_F_Qua
            End Get
        End Property
        
        Public ReadOnly Property NumS_G_QuaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumS_G_Qua
            End Get
        End Property
        
        Public ReadOnly Property NumS_LM_QuaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumS_LM_Qua
            End Get
        End Property
        
        Public ReadOnly Property NumS_F_TrasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumS_F_Tras
            End Get
        End Property
        
        Public ReadOnly Property NumS_G_TraspColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumS_G_Trasp
            End Get
        End Property
        
        Public ReadOnly Property NumS_D_AgrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumS_D_Agr
            End Get
        End Property
        
        Public ReadOnly Property NumS_F_AgrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumS_F_Agr
            End Get
        End Property
        
        Public ReadOnly Property NumS_G_AgrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumS_G_Agr
            End Get
        End Property
        
        Public ReadOnly Property NumS_LM_AgrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumS_LM_Agr
            End Get
        End Property
        
        Public ReadOnly Property NumS_ImpAgrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumS_ImpAgr
            End Get
        End Property
        
        Public ReadOnly Property NumS_RighiS33Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumS_RighiS33
            End Get
        End Property
        
        Public ReadOnly Property NumS_RighiS37Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumS_RighiS37
            End Get
        End Property
        
        Public ReadOnly Property NumS_RighiS280Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumS_RighiS280
            End Get
        End Property
        
        Public ReadOnly Property NumS_RighiS401Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumS_RighiS401
            End Get
        End Property
        
        Public ReadOnly Property NumS_RighiS402Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumS_RighiS402
            End Get
        End Property
        
        Public ReadOnly Property NumS_RighiRAIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumS_RighiRAI
            End Get
        End Property
        
        Public ReadOnly Property NumS_RighiObbInfoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumS_RighiObbInfo
            End Get
        End Property
        
        Public ReadOnly Property NumS_E_RSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumS_E_RS
            End Get
        End Property
        
        Public ReadOnly Property NumS_F_RSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumS_F_RS
            End Get
        End Property
        
        Public ReadOnly Property NumS_G_RSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumS_G_RS
            End Get
        End Property
        
        Public ReadOnly Property NumS_F_CFCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumS_F_CFC
            End Get
        End Property
        
        Public ReadOnly Property NumS_G_CFCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumS_G_CFC
            End Get
        End Property
        
        Public ReadOnly Property NumS_LM_CFCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumS_LM_CFC
            End Get
        End Property
        
        Public ReadOnly Property NumTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumT
            End Get
        End Property
        
        Public ReadOnly Property NumTSezIIIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumTSezIII
            End Get
        End Property
        
        Public ReadOnly Property NumUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumU
            End Get
        End Property
        
        Public ReadOnly Property NumUSezIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumUSezI
            End Get
        End Property
        
        Public ReadOnly Property NumUSezIIIAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumUSezIIIA
            End Get
        End Property
        
        Public ReadOnly Property NumUSezIIIBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumUSezIIIB
            End Get
        End Property
        
        Public ReadOnly Property NumUSezIIIC_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumUSezIIIC_3
            End Get
        End Property
        
        Public ReadOnly Property NumUSezIIIC_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumUSezIIIC_4
            End Get
        End Property
        
        Public ReadOnly Property NumUSezIIIC_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumUSezIIIC_5
            End Get
        End Property
        
        Public ReadOnly Property NumWColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumW
            End Get
        End Property
        
        Public ReadOnly Property NumACColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumAC
            End Get
        End Property
        
        Public ReadOnly Property NumFCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumFC
            End Get
        End Property
        
        Public ReadOnly Property NumCEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumCE
            End Get
        End Property
        
        Public ReadOnly Property NumCESezIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumCESezI
            End Get
        End Property
        
        Public ReadOnly Property NumCESezI_BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumCESezI_B
            End Get
        End Property
        
        Public ReadOnly Property NumCESezIIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumCESezII
            End Get
        End Property
        
        Public ReadOnly Property NumCESezII_BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumCESezII_B
            End Get
        End Property
        
        Public ReadOnly Property NumCESezII_CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumCESezII_C
            End Get
        End Property
        
        Public ReadOnly Property NumTRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumTR
            End Get
        End Property
        
        Public ReadOnly Property NumLMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumLM
            End Get
        End Property
        
        Public ReadOnly Property NumModFamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumModFam
            End Get
        End Property
        
        Public ReadOnly Property NumModPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumModP
            End Get
        End Property
        
        Public ReadOnly Property NumModLCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumModLC
            End Get
        End Property
        
        Public ReadOnly Property NumModNRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumModNR
            End Get
        End Property
        
        Public ReadOnly Property NumCPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumCP
            End Get
        End Property
        
        Public ReadOnly Property NumIns_FamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumIns_Fam
            End Get
        End Property
        
        Public ReadOnly Property NumIns_TerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumIns_Ter
            End Get
        End Property
        
        Public ReadOnly Property NumIns_FabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumIns_Fab
            End Get
        End Property
        
        Public ReadOnly Property NumRighiRAContColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumRighiRACont
            End Get
        End Property
        
        Public ReadOnly Property NumRighiRBContColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumRighiRBCont
            End Get
        End Property
        
        Public ReadOnly Property NumIns_PartColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumIns_Part
            End Get
        End Property
        
        Public ReadOnly Property NumIns_PartIIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumIns_PartII
            End Get
        End Property
        
        Public ReadOnly Property NumIns_RR_ArtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumIns_RR_Art
            End Get
        End Property
        
        Public ReadOnly Property NumIns_RR_ProfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumIns_RR_Prof
            End Get
        End Property
        
        Public ReadOnly Property NumIns_RWColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumIns_RW
            End Get
        End Property
        
        Public ReadOnly Property NumIns_TR2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumIns_TR2
            End Get
        End Property
        
        Public ReadOnly Property NumIns_TR5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumIns_TR5
            End Get
        End Property
        
        Public ReadOnly Property NumIns_TR6Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumIns_TR6
            End Get
        End Property
        
        Public ReadOnly Property NumIns_TR11Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumIns_TR11
            End Get
        End Property
        
        Public ReadOnly Property NumXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumX
            End Get
        End Property
        
        Public ReadOnly Property NumIVSCollabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumIVSCollab
            End Get
        End Property
        
    End Class
    
End Class
