Partial Public Class dsTraIva_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _IVA_088DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        Public ReadOnly Property FLAGColumn() As System.Data.DataColumn
            Get
                Return dcFLAG
            End Get
        End Property

        Public ReadOnly Property DatVarColumn() As System.Data.DataColumn
            Get
                Return dcDatVar
            End Get
        End Property

        Public ReadOnly Property OraVarColumn() As System.Data.DataColumn
            Get
                Return dcOraVar
            End Get
        End Property

        Public ReadOnly Property FlagEditColumn() As System.Data.DataColumn
            Get
                Return dcFlagEdit
            End Get
        End Property

        Public ReadOnly Property ChiavePadreColumn() As System.Data.DataColumn
            Get
                Return dcChiavePadre
            End Get
        End Property

        Public ReadOnly Property ChiaveCustomColumn() As System.Data.DataColumn
            Get
                Return dcChiaveCustom
            End Get
        End Property

        Public ReadOnly Property Var_DataColumn() As System.Data.DataColumn
            Get
                Return dcVar_Data
            End Get
        End Property

        Public ReadOnly Property Var_OraColumn() As System.Data.DataColumn
            Get
                Return dcVar_Ora
            End Get
        End Property

        Public ReadOnly Property Var_SiglaOpColumn() As System.Data.DataColumn
            Get
                Return dcVar_SiglaOp
            End Get
        End Property

        Public ReadOnly Property CalcoloColumn() As System.Data.DataColumn
            Get
                Return dcCalcolo
            End Get
        End Property

        Public ReadOnly Property PronStaColumn() As System.Data.DataColumn
            Get
                Return dcPronSta
            End Get
        End Property

        Public ReadOnly Property MessaggiColumn() As System.Data.DataColumn
            Get
                Return dcMessaggi
            End Get
        End Property

        Public ReadOnly Property EseguiMesColumn() As System.Data.DataColumn
            Get
                Return dcEseguiMes
            End Get
        End Property

        Public ReadOnly Property DaCalcolareColumn() As System.Data.DataColumn
            Get
                Return dcDaCalcolare
            End Get
        End Property

        Public ReadOnly Property RichAColumn() As System.Data.DataColumn
            Get
                Return dcRichA
            End Get
        End Property

        Public ReadOnly Property RichA_S3AColumn() As System.Data.DataColumn
            Get
                Return dcRichA_S3A
            End Get
        End Property

        Public ReadOnly Property RichCColumn() As System.Data.DataColumn
            Get
                Return dcRichC
            End Get
        End Property

        Public ReadOnly Property RichDColumn() As System.Data.DataColumn
            Get
                Return dcRichD
            End Get
        End Property

        Public ReadOnly Property RichEColumn() As System.Data.DataColumn
            Get
                Return dcRichE
            End Get
        End Property

        Public ReadOnly Property RichFColumn() As System.Data.DataColumn
            Get
                Return dcRichF
            End Get
        End Property

        Public ReadOnly Property RichF_S1Column() As System.Data.DataColumn
            Get
                Return dcRichF_S1
            End Get
        End Property

        Public ReadOnly Property RichF_S2Column() As System.Data.DataColumn
            Get
                Return dcRichF_S2
            End Get
        End Property

        Public ReadOnly Property RichF_S6Column() As System.Data.DataColumn
            Get
                Return dcRichF_S6
            End Get
        End Property

        Public ReadOnly Property RichHColumn() As System.Data.DataColumn
            Get
                Return dcRichH
            End Get
        End Property

        Public ReadOnly Property RichJColumn() As System.Data.DataColumn
            Get
                Return dcRichJ
            End Get
        End Property

        Public ReadOnly Property RichKColumn() As System.Data.DataColumn
            Get
                Return dcRichK
            End Get
        End Property

        Public ReadOnly Property RichVMColumn() As System.Data.DataColumn
            Get
                Return dcRichVM
            End Get
        End Property

        Public ReadOnly Property RichVNColumn() As System.Data.DataColumn
            Get
                Return dcRichVN
            End Get
        End Property

        Public ReadOnly Property RichLColumn() As System.Data.DataColumn
            Get
                Return dcRichL
            End Get
        End Property

        Public ReadOnly Property RichOColumn() As System.Data.DataColumn
            Get
                Return dcRichO
            End Get
        End Property

        Public ReadOnly Property RichSColumn() As System.Data.DataColumn
            Get
                Return dcRichS
            End Get
        End Property

        Public ReadOnly Property RichVColumn() As System.Data.DataColumn
            Get
                Return dcRichV
            End Get
        End Property

        Public ReadOnly Property RichWColumn() As System.Data.DataColumn
            Get
                Return dcRichW
            End Get
        End Property

        Public ReadOnly Property RichCompColumn() As System.Data.DataColumn
            Get
                Return dcRichComp
            End Get
        End Property

        Public ReadOnly Property RichTColumn() As System.Data.DataColumn
            Get
                Return dcRichT
            End Get
        End Property

        Public ReadOnly Property RichVGColumn() As System.Data.DataColumn
            Get
                Return dcRichVG
            End Get
        End Property

        Public ReadOnly Property RichPColumn() As System.Data.DataColumn
            Get
                Return dcRichP
            End Get
        End Property

        Public ReadOnly Property CompAColumn() As System.Data.DataColumn
            Get
                Return dcCompA
            End Get
        End Property

        Public ReadOnly Property CompA_S3AColumn() As System.Data.DataColumn
            Get
                Return dcCompA_S3A
            End Get
        End Property

        Public ReadOnly Property CompCColumn() As System.Data.DataColumn
            Get
                Return dcCompC
            End Get
        End Property

        Public ReadOnly Property CompDColumn() As System.Data.DataColumn
            Get
                Return dcCompD
            End Get
        End Property

        Public ReadOnly Property CompEColumn() As System.Data.DataColumn
            Get
                Return dcCompE
            End Get
        End Property

        Public ReadOnly Property CompFColumn() As System.Data.DataColumn
            Get
                Return dcCompF
            End Get
        End Property

        Public ReadOnly Property CompF_S1Column() As System.Data.DataColumn
            Get
                Return dcCompF_S1
            End Get
        End Property

        Public ReadOnly Property CompF_S2Column() As System.Data.DataColumn
            Get
                Return dcCompF_S2
            End Get
        End Property

        Public ReadOnly Property CompF_S6Column() As System.Data.DataColumn
            Get
                Return dcCompF_S6
            End Get
        End Property

        Public ReadOnly Property CompHColumn() As System.Data.DataColumn
            Get
                Return dcCompH
            End Get
        End Property

        Public ReadOnly Property CompJColumn() As System.Data.DataColumn
            Get
                Return dcCompJ
            End Get
        End Property

        Public ReadOnly Property CompKColumn() As System.Data.DataColumn
            Get
                Return dcCompK
            End Get
        End Property

        Public ReadOnly Property CompVMColumn() As System.Data.DataColumn
            Get
                Return dcCompVM
            End Get
        End Property

        Public ReadOnly Property CompVNColumn() As System.Data.DataColumn
            Get
                Return dcCompVN
            End Get
        End Property

        Public ReadOnly Property CompLColumn() As System.Data.DataColumn
            Get
                Return dcCompL
            End Get
        End Property

        Public ReadOnly Property CompOColumn() As System.Data.DataColumn
            Get
                Return dcCompO
            End Get
        End Property

        Public ReadOnly Property CompSColumn() As System.Data.DataColumn
            Get
                Return dcCompS
            End Get
        End Property

        Public ReadOnly Property CompVColumn() As System.Data.DataColumn
            Get
                Return dcCompV
            End Get
        End Property

        Public ReadOnly Property CompWColumn() As System.Data.DataColumn
            Get
                Return dcCompW
            End Get
        End Property

        Public ReadOnly Property CompCompColumn() As System.Data.DataColumn
            Get
                Return dcCompComp
            End Get
        End Property

        Public ReadOnly Property CompTColumn() As System.Data.DataColumn
            Get
                Return dcCompT
            End Get
        End Property

        Public ReadOnly Property CompVGColumn() As System.Data.DataColumn
            Get
                Return dcCompVG
            End Get
        End Property

        Public ReadOnly Property CompPColumn() As System.Data.DataColumn
            Get
                Return dcCompP
            End Get
        End Property

        Public ReadOnly Property Comp_VAColumn() As System.Data.DataColumn
            Get
                Return dcComp_VA
            End Get
        End Property

        Public ReadOnly Property Comp_VCColumn() As System.Data.DataColumn
            Get
                Return dcComp_VC
            End Get
        End Property

        Public ReadOnly Property Comp_VDColumn() As System.Data.DataColumn
            Get
                Return dcComp_VD
            End Get
        End Property

        Public ReadOnly Property Comp_VEColumn() As System.Data.DataColumn
            Get
                Return dcComp_VE
            End Get
        End Property

        Public ReadOnly Property Comp_VFColumn() As System.Data.DataColumn
            Get
                Return dcComp_VF
            End Get
        End Property

        Public ReadOnly Property Comp_VGColumn() As System.Data.DataColumn
            Get
                Return dcComp_VG
            End Get
        End Property

        Public ReadOnly Property Comp_VHColumn() As System.Data.DataColumn
            Get
                Return dcComp_VH
            End Get
        End Property

        Public ReadOnly Property Comp_VJColumn() As System.Data.DataColumn
            Get
                Return dcComp_VJ
            End Get
        End Property

        Public ReadOnly Property Comp_VKColumn() As System.Data.DataColumn
            Get
                Return dcComp_VK
            End Get
        End Property

        Public ReadOnly Property Comp_VNColumn() As System.Data.DataColumn
            Get
                Return dcComp_VN
            End Get
        End Property

        Public ReadOnly Property Comp_VLColumn() As System.Data.DataColumn
            Get
                Return dcComp_VL
            End Get
        End Property

        Public ReadOnly Property Comp_VMColumn() As System.Data.DataColumn
            Get
                Return dcComp_VM
            End Get
        End Property

        Public ReadOnly Property Comp_VOColumn() As System.Data.DataColumn
            Get
                Return dcComp_VO
            End Get
        End Property

        Public ReadOnly Property Comp_VRColumn() As System.Data.DataColumn
            Get
                Return dcComp_VR
            End Get
        End Property

        Public ReadOnly Property Comp_VSColumn() As System.Data.DataColumn
            Get
                Return dcComp_VS
            End Get
        End Property

        Public ReadOnly Property Comp_VVColumn() As System.Data.DataColumn
            Get
                Return dcComp_VV
            End Get
        End Property

        Public ReadOnly Property Comp_VWColumn() As System.Data.DataColumn
            Get
                Return dcComp_VW
            End Get
        End Property

        Public ReadOnly Property Comp_VYColumn() As System.Data.DataColumn
            Get
                Return dcComp_VY
            End Get
        End Property

        Public ReadOnly Property Comp_VZColumn() As System.Data.DataColumn
            Get
                Return dcComp_VZ
            End Get
        End Property

        Public ReadOnly Property Comp_VXColumn() As System.Data.DataColumn
            Get
                Return dcComp_VX
            End Get
        End Property

        Public ReadOnly Property Comp_VTColumn() As System.Data.DataColumn
            Get
                Return dcComp_VT
            End Get
        End Property

        Public ReadOnly Property Comp_VPColumn() As System.Data.DataColumn
            Get
                Return dcComp_VP
            End Get
        End Property

        Public ReadOnly Property CompA_IntColumn() As System.Data.DataColumn
            Get
                Return dcCompA_Int
            End Get
        End Property

        Public ReadOnly Property CompE_IntColumn() As System.Data.DataColumn
            Get
                Return dcCompE_Int
            End Get
        End Property

        Public ReadOnly Property CompF_IntColumn() As System.Data.DataColumn
            Get
                Return dcCompF_Int
            End Get
        End Property

        Public ReadOnly Property CompK_IntColumn() As System.Data.DataColumn
            Get
                Return dcCompK_Int
            End Get
        End Property

        Public ReadOnly Property TotModIvaColumn() As System.Data.DataColumn
            Get
                Return dcTotModIva
            End Get
        End Property

        Public ReadOnly Property NumPrivacyColumn() As System.Data.DataColumn
            Get
                Return dcNumPrivacy
            End Get
        End Property

        Public ReadOnly Property Num26PRColumn() As System.Data.DataColumn
            Get
                Return dcNum26PR
            End Get
        End Property

        Public ReadOnly Property NumDistSColumn() As System.Data.DataColumn
            Get
                Return dcNumDistS
            End Get
        End Property

        Public ReadOnly Property NumATotColumn() As System.Data.DataColumn
            Get
                Return dcNumATot
            End Get
        End Property

        Public ReadOnly Property NumD1Column() As System.Data.DataColumn
            Get
                Return dcNumD1
            End Get
        End Property

        Public ReadOnly Property NumD2Column() As System.Data.DataColumn
            Get
                Return dcNumD2
            End Get
        End Property

        Public ReadOnly Property NumDTotColumn() As System.Data.DataColumn
            Get
                Return dcNumDTot
            End Get
        End Property

        Public ReadOnly Property NumProFColumn() As System.Data.DataColumn
            Get
                Return dcNumProF
            End Get
        End Property

        Public ReadOnly Property NumModBaseColumn() As System.Data.DataColumn
            Get
                Return dcNumModBase
            End Get
        End Property

        Public ReadOnly Property NumModAggColumn() As System.Data.DataColumn
            Get
                Return dcNumModAgg
            End Get
        End Property

        Public ReadOnly Property NumNColumn() As System.Data.DataColumn
            Get
                Return dcNumN
            End Get
        End Property

        Public ReadOnly Property NumVG_1Column() As System.Data.DataColumn
            Get
                Return dcNumVG_1
            End Get
        End Property

        Public ReadOnly Property NumVG_2Column() As System.Data.DataColumn
            Get
                Return dcNumVG_2
            End Get
        End Property

        Public ReadOnly Property NumVGColumn() As System.Data.DataColumn
            Get
                Return dcNumVG
            End Get
        End Property

        Public ReadOnly Property NumVPColumn() As System.Data.DataColumn
            Get
                Return dcNumVP
            End Get
        End Property

        Public ReadOnly Property VarRegimeColumn() As System.Data.DataColumn
            Get
                Return dcVarRegime
            End Get
        End Property

        Public ReadOnly Property VersTrimMenColumn() As System.Data.DataColumn
            Get
                Return dcVersTrimMen
            End Get
        End Property

        Public ReadOnly Property RicalcoloColumn() As System.Data.DataColumn
            Get
                Return dcRicalcolo
            End Get
        End Property

        Public ReadOnly Property TipoStampaColumn() As System.Data.DataColumn
            Get
                Return dcTipoStampa
            End Get
        End Property

        Public ReadOnly Property DisplayStColumn() As System.Data.DataColumn
            Get
                Return dcDisplaySt
            End Get
        End Property

        Public ReadOnly Property DatVarOmnColumn() As System.Data.DataColumn
            Get
                Return dcDatVarOmn
            End Get
        End Property

        Public ReadOnly Property VistoConfColumn() As System.Data.DataColumn
            Get
                Return dcVistoConf
            End Get
        End Property

        Public ReadOnly Property DichPrincColumn() As System.Data.DataColumn
            Get
                Return dcDichPrinc
            End Get
        End Property

        Public ReadOnly Property DichColl1Column() As System.Data.DataColumn
            Get
                Return dcDichColl1
            End Get
        End Property

        Public ReadOnly Property DichColl2Column() As System.Data.DataColumn
            Get
                Return dcDichColl2
            End Get
        End Property

        Public ReadOnly Property DichColl3Column() As System.Data.DataColumn
            Get
                Return dcDichColl3
            End Get
        End Property

        Public ReadOnly Property DichColl4Column() As System.Data.DataColumn
            Get
                Return dcDichColl4
            End Get
        End Property

        Public ReadOnly Property DichColl5Column() As System.Data.DataColumn
            Get
                Return dcDichColl5
            End Get
        End Property

        Public ReadOnly Property DichColl6Column() As System.Data.DataColumn
            Get
                Return dcDichColl6
            End Get
        End Property

        Public ReadOnly Property DichColl7Column() As System.Data.DataColumn
            Get
                Return dcDichColl7
            End Get
        End Property

        Public ReadOnly Property DichColl8Column() As System.Data.DataColumn
            Get
                Return dcDichColl8
            End Get
        End Property

        Public ReadOnly Property DichColl9Column() As System.Data.DataColumn
            Get
                Return dcDichColl9
            End Get
        End Property

        Public ReadOnly Property DichColl10Column() As System.Data.DataColumn
            Get
                Return dcDichColl10
            End Get
        End Property

        Public ReadOnly Property DichColl11Column() As System.Data.DataColumn
            Get
                Return dcDichColl11
            End Get
        End Property

        Public ReadOnly Property DichColl12Column() As System.Data.DataColumn
            Get
                Return dcDichColl12
            End Get
        End Property

        Public ReadOnly Property DichColl13Column() As System.Data.DataColumn
            Get
                Return dcDichColl13
            End Get
        End Property

        Public ReadOnly Property DichColl14Column() As System.Data.DataColumn
            Get
                Return dcDichColl14
            End Get
        End Property

        Public ReadOnly Property DichColl15Column() As System.Data.DataColumn
            Get
                Return dcDichColl15
            End Get
        End Property

        Public ReadOnly Property DichColl16Column() As System.Data.DataColumn
            Get
                Return dcDichColl16
            End Get
        End Property

        Public ReadOnly Property DichColl17Column() As System.Data.DataColumn
            Get
                Return dcDichColl17
            End Get
        End Property

        Public ReadOnly Property DichColl18Column() As System.Data.DataColumn
            Get
                Return dcDichColl18
            End Get
        End Property

        Public ReadOnly Property DichColl19Column() As System.Data.DataColumn
            Get
                Return dcDichColl19
            End Get
        End Property

        Public ReadOnly Property DichColl20Column() As System.Data.DataColumn
            Get
                Return dcDichColl20
            End Get
        End Property

        Public ReadOnly Property DicGiaTrasColumn() As System.Data.DataColumn
            Get
                Return dcDicGiaTras
            End Get
        End Property

        Public ReadOnly Property ProtTelColumn() As System.Data.DataColumn
            Get
                Return dcProtTel
            End Get
        End Property

        Public ReadOnly Property ProgrTelColumn() As System.Data.DataColumn
            Get
                Return dcProgrTel
            End Get
        End Property

        Public ReadOnly Property ProtAnnColumn() As System.Data.DataColumn
            Get
                Return dcProtAnn
            End Get
        End Property

        Public ReadOnly Property ProgrAnnColumn() As System.Data.DataColumn
            Get
                Return dcProgrAnn
            End Get
        End Property

        Public ReadOnly Property DicErrColumn() As System.Data.DataColumn
            Get
                Return dcDicErr
            End Get
        End Property

        Public ReadOnly Property TipoPredColumn() As System.Data.DataColumn
            Get
                Return dcTipoPred
            End Get
        End Property

        Public ReadOnly Property Prosp26PRColumn() As System.Data.DataColumn
            Get
                Return dcProsp26PR
            End Get
        End Property

        Public ReadOnly Property NumQuaInterColumn() As System.Data.DataColumn
            Get
                Return dcNumQuaInter
            End Get
        End Property

        Public ReadOnly Property CertifTribColumn() As System.Data.DataColumn
            Get
                Return dcCertifTrib
            End Get
        End Property

        Public ReadOnly Property GestF24Column() As System.Data.DataColumn
            Get
                Return dcGestF24
            End Get
        End Property

        Public ReadOnly Property DatVarVAColumn() As System.Data.DataColumn
            Get
                Return dcDatVarVA
            End Get
        End Property

        Public ReadOnly Property OraVarVAColumn() As System.Data.DataColumn
            Get
                Return dcOraVarVA
            End Get
        End Property

        Public ReadOnly Property OraVarOmnColumn() As System.Data.DataColumn
            Get
                Return dcOraVarOmn
            End Get
        End Property

        Public ReadOnly Property Var_DataContabColumn() As System.Data.DataColumn
            Get
                Return dcVar_DataContab
            End Get
        End Property

        Public ReadOnly Property Var_OraContabColumn() As System.Data.DataColumn
            Get
                Return dcVar_OraContab
            End Get
        End Property

        Public ReadOnly Property AvvTelIntColumn() As System.Data.DataColumn
            Get
                Return dcAvvTelInt
            End Get
        End Property

        Public ReadOnly Property RicAvvTelColumn() As System.Data.DataColumn
            Get
                Return dcRicAvvTel
            End Get
        End Property

        Public ReadOnly Property BlackOutColumn() As System.Data.DataColumn
            Get
                Return dcBlackOut
            End Get
        End Property

        Public ReadOnly Property AvvAltTelIntColumn() As System.Data.DataColumn
            Get
                Return dcAvvAltTelInt
            End Get
        End Property

        Public ReadOnly Property RicAltAvvTelColumn() As System.Data.DataColumn
            Get
                Return dcRicAltAvvTel
            End Get
        End Property

        Public ReadOnly Property ChkLst_LettYesColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_LettYes
            End Get
        End Property

        Public ReadOnly Property ChkLst_LettNoColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_LettNo
            End Get
        End Property

        Public ReadOnly Property ChkLst_LettUnNecColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_LettUnNec
            End Get
        End Property

        Public ReadOnly Property ChkLst_DocYesColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_DocYes
            End Get
        End Property

        Public ReadOnly Property ChkLst_DocNoColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_DocNo
            End Get
        End Property

        Public ReadOnly Property ChkLst_DocUnNecColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_DocUnNec
            End Get
        End Property

        Public ReadOnly Property ChkLst_ConvYesColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_ConvYes
            End Get
        End Property

        Public ReadOnly Property ChkLst_ConvNoColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_ConvNo
            End Get
        End Property

        Public ReadOnly Property ChkLst_ConvUnNecColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_ConvUnNec
            End Get
        End Property

        Public ReadOnly Property ChkLst_AnagYesColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_AnagYes
            End Get
        End Property

        Public ReadOnly Property ChkLst_AnagNoColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_AnagNo
            End Get
        End Property

        Public ReadOnly Property ChkLst_AnagUnNecColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_AnagUnNec
            End Get
        End Property

        Public ReadOnly Property ChkLst_RappYesColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_RappYes
            End Get
        End Property

        Public ReadOnly Property ChkLst_RappNoColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_RappNo
            End Get
        End Property

        Public ReadOnly Property ChkLst_RappUnNecColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_RappUnNec
            End Get
        End Property

        Public ReadOnly Property ChkLst_TraDaF24YesColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_TraDaF24Yes
            End Get
        End Property

        Public ReadOnly Property ChkLst_TraDaF24NoColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_TraDaF24No
            End Get
        End Property

        Public ReadOnly Property ChkLst_TraDaF24UnNecColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_TraDaF24UnNec
            End Get
        End Property

        Public ReadOnly Property ChkLst_TraContYesColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_TraContYes
            End Get
        End Property

        Public ReadOnly Property ChkLst_TraContNoColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_TraContNo
            End Get
        End Property

        Public ReadOnly Property ChkLst_TraContUnNecColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_TraContUnNec
            End Get
        End Property

        Public ReadOnly Property ChkLst_TraAntiYesColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_TraAntiYes
            End Get
        End Property

        Public ReadOnly Property ChkLst_TraAntiNoColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_TraAntiNo
            End Get
        End Property

        Public ReadOnly Property ChkLst_TraAntiUnNecColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_TraAntiUnNec
            End Get
        End Property

        Public ReadOnly Property ChkLst_CompVOYesColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_CompVOYes
            End Get
        End Property

        Public ReadOnly Property ChkLst_CompVONoColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_CompVONo
            End Get
        End Property

        Public ReadOnly Property ChkLst_CompVOUnNecColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_CompVOUnNec
            End Get
        End Property

        Public ReadOnly Property ChkLst_ISAYesColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_ISAYes
            End Get
        End Property

        Public ReadOnly Property ChkLst_ISANoColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_ISANo
            End Get
        End Property

        Public ReadOnly Property ChkLst_ISAUnNecColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_ISAUnNec
            End Get
        End Property

        Public ReadOnly Property ChkLst_FattYesColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_FattYes
            End Get
        End Property

        Public ReadOnly Property ChkLst_FattNoColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_FattNo
            End Get
        End Property

        Public ReadOnly Property ChkLst_FattUnNecColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_FattUnNec
            End Get
        End Property

        Public ReadOnly Property ChkLst_AnomYesColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_AnomYes
            End Get
        End Property

        Public ReadOnly Property ChkLst_AnomNoColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_AnomNo
            End Get
        End Property

        Public ReadOnly Property ChkLst_AnomUnNecColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_AnomUnNec
            End Get
        End Property

        Public ReadOnly Property ChkLst_ContSepYesColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_ContSepYes
            End Get
        End Property

        Public ReadOnly Property ChkLst_ContSepNoColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_ContSepNo
            End Get
        End Property

        Public ReadOnly Property ChkLst_ContSepUnNecColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_ContSepUnNec
            End Get
        End Property

        Public ReadOnly Property ChkLst_ViaggiYesColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_ViaggiYes
            End Get
        End Property

        Public ReadOnly Property ChkLst_ViaggiNoColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_ViaggiNo
            End Get
        End Property

        Public ReadOnly Property ChkLst_ViaggiUnNecColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_ViaggiUnNec
            End Get
        End Property

        Public ReadOnly Property ChkLst_BeniUsYesColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_BeniUsYes
            End Get
        End Property

        Public ReadOnly Property ChkLst_BeniUsNoColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_BeniUsNo
            End Get
        End Property

        Public ReadOnly Property ChkLst_BeniUsUnNecColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_BeniUsUnNec
            End Get
        End Property

        Public ReadOnly Property ChkLst_OpEseYesColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_OpEseYes
            End Get
        End Property

        Public ReadOnly Property ChkLst_OpEseNoColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_OpEseNo
            End Get
        End Property

        Public ReadOnly Property ChkLst_OpEseUnNecColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_OpEseUnNec
            End Get
        End Property

        Public ReadOnly Property ChkLst_AttAgrYesColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_AttAgrYes
            End Get
        End Property

        Public ReadOnly Property ChkLst_AttAgrNoColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_AttAgrNo
            End Get
        End Property

        Public ReadOnly Property ChkLst_AttAgrUnNecColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_AttAgrUnNec
            End Get
        End Property

        Public ReadOnly Property ChkLst_AssAgrYesColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_AssAgrYes
            End Get
        End Property

        Public ReadOnly Property ChkLst_AssAgrNoColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_AssAgrNo
            End Get
        End Property

        Public ReadOnly Property ChkLst_AssAgrUnNecColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_AssAgrUnNec
            End Get
        End Property

        Public ReadOnly Property ChkLst_RegAgeYesColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_RegAgeYes
            End Get
        End Property

        Public ReadOnly Property ChkLst_RegAgeNoColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_RegAgeNo
            End Get
        End Property

        Public ReadOnly Property ChkLst_RegAgeUnNecColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_RegAgeUnNec
            End Get
        End Property

        Public ReadOnly Property ChkLst_AgrConYesColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_AgrConYes
            End Get
        End Property

        Public ReadOnly Property ChkLst_AgrConNoColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_AgrConNo
            End Get
        End Property

        Public ReadOnly Property ChkLst_AgrConUnNecColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_AgrConUnNec
            End Get
        End Property

        Public ReadOnly Property ChkLst_SpecAgrYesColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_SpecAgrYes
            End Get
        End Property

        Public ReadOnly Property ChkLst_SpecAgrNoColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_SpecAgrNo
            End Get
        End Property

        Public ReadOnly Property ChkLst_SpecAgrUnNecColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_SpecAgrUnNec
            End Get
        End Property

        Public ReadOnly Property ChkLst_OccasYesColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_OccasYes
            End Get
        End Property

        Public ReadOnly Property ChkLst_OccasNoColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_OccasNo
            End Get
        End Property

        Public ReadOnly Property ChkLst_OccasUnNecColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_OccasUnNec
            End Get
        End Property

        Public ReadOnly Property ChkLst_VF54YesColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_VF54Yes
            End Get
        End Property

        Public ReadOnly Property ChkLst_VF54NoColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_VF54No
            End Get
        End Property

        Public ReadOnly Property ChkLst_VF54UnNecColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_VF54UnNec
            End Get
        End Property

        Public ReadOnly Property ChkLst_TrasfYesColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_TrasfYes
            End Get
        End Property

        Public ReadOnly Property ChkLst_TrasfNoColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_TrasfNo
            End Get
        End Property

        Public ReadOnly Property ChkLst_TrasfUnNecColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_TrasfUnNec
            End Get
        End Property

        Public ReadOnly Property ChkLst_RicTrasfYesColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_RicTrasfYes
            End Get
        End Property

        Public ReadOnly Property ChkLst_RicTrasfNoColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_RicTrasfNo
            End Get
        End Property

        Public ReadOnly Property ChkLst_RicTrasfUnNecColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_RicTrasfUnNec
            End Get
        End Property

        Public ReadOnly Property ChkLst_CompYesColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_CompYes
            End Get
        End Property

        Public ReadOnly Property ChkLst_CompNoColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_CompNo
            End Get
        End Property

        Public ReadOnly Property ChkLst_CompUnNecColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_CompUnNec
            End Get
        End Property

        Public ReadOnly Property ChkLst_TraInF24YesColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_TraInF24Yes
            End Get
        End Property

        Public ReadOnly Property ChkLst_TraInF24NoColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_TraInF24No
            End Get
        End Property

        Public ReadOnly Property ChkLst_TraInF24UnNecColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_TraInF24UnNec
            End Get
        End Property

        Public ReadOnly Property ChkLst_LettSalYesColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_LettSalYes
            End Get
        End Property

        Public ReadOnly Property ChkLst_LettSalNoColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_LettSalNo
            End Get
        End Property

        Public ReadOnly Property ChkLst_LettSalUnNecColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_LettSalUnNec
            End Get
        End Property

        Public ReadOnly Property ChkLst_ImpTelYesColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_ImpTelYes
            End Get
        End Property

        Public ReadOnly Property ChkLst_ImpTelNoColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_ImpTelNo
            End Get
        End Property

        Public ReadOnly Property ChkLst_ImpTelUnNecColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_ImpTelUnNec
            End Get
        End Property

        Public ReadOnly Property ChkLst_AbLasYesColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_AbLasYes
            End Get
        End Property

        Public ReadOnly Property ChkLst_AbLasNoColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_AbLasNo
            End Get
        End Property

        Public ReadOnly Property ChkLst_AbLasUnNecColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_AbLasUnNec
            End Get
        End Property

        Public ReadOnly Property ChkLst_VIYesColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_VIYes
            End Get
        End Property

        Public ReadOnly Property ChkLst_VINoColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_VINo
            End Get
        End Property

        Public ReadOnly Property ChkLst_VINecColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_VINec
            End Get
        End Property

        Public ReadOnly Property DatVarFornTmpColumn() As System.Data.DataColumn
            Get
                Return dcDatVarFornTmp
            End Get
        End Property

        Public ReadOnly Property OraVarFornTmpColumn() As System.Data.DataColumn
            Get
                Return dcOraVarFornTmp
            End Get
        End Property

        Public ReadOnly Property ChkLst_FornTempYesColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_FornTempYes
            End Get
        End Property

        Public ReadOnly Property ChkLst_FornTempNoColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_FornTempNo
            End Get
        End Property

        Public ReadOnly Property ChkLst_FornTempUnNecColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_FornTempUnNec
            End Get
        End Property

        Public ReadOnly Property ChkLst_FornYesColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_FornYes
            End Get
        End Property

        Public ReadOnly Property ChkLst_FornNoColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_FornNo
            End Get
        End Property

        Public ReadOnly Property ChkLst_FornUnNecColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_FornUnNec
            End Get
        End Property

        Public ReadOnly Property ChkLst_Altro01CodColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_Altro01Cod
            End Get
        End Property

        Public ReadOnly Property ChkLst_Altro01DexColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_Altro01Dex
            End Get
        End Property

        Public ReadOnly Property ChkLst_Altro01YesColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_Altro01Yes
            End Get
        End Property

        Public ReadOnly Property ChkLst_Altro01NoColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_Altro01No
            End Get
        End Property

        Public ReadOnly Property ChkLst_Altro02CodColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_Altro02Cod
            End Get
        End Property

        Public ReadOnly Property ChkLst_Altro02DexColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_Altro02Dex
            End Get
        End Property

        Public ReadOnly Property ChkLst_Altro02YesColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_Altro02Yes
            End Get
        End Property

        Public ReadOnly Property ChkLst_Altro02NoColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_Altro02No
            End Get
        End Property

        Public ReadOnly Property ChkLst_Altro03CodColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_Altro03Cod
            End Get
        End Property

        Public ReadOnly Property ChkLst_Altro03DexColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_Altro03Dex
            End Get
        End Property

        Public ReadOnly Property ChkLst_Altro03YesColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_Altro03Yes
            End Get
        End Property
    End Class

End Class
