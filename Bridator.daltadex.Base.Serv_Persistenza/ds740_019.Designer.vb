Partial Public Class ds740_019
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_019DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable
        
        Public ReadOnly Property FLAGColumn() As System.Data.DataColumn
            Get
                Return Me.dcFLAG
            End Get
        End Property
        
        Public ReadOnly Property DatVarColumn() As System.Data.DataColumn
            Get
                Return Me.dcDatVar
            End Get
        End Property
        
        Public ReadOnly Property OraVarColumn() As System.Data.DataColumn
            Get
                Return Me.dcOraVar
            End Get
        End Property
        
        Public ReadOnly Property FlagEditColumn() As System.Data.DataColumn
            Get
                Return Me.dcFlagEdit
            End Get
        End Property
        
        Public ReadOnly Property ChiavePadreColumn() As System.Data.DataColumn
            Get
                Return Me.dcChiavePadre
            End Get
        End Property
        
        Public ReadOnly Property ChiaveCustomColumn() As System.Data.DataColumn
            Get
                Return Me.dcChiaveCustom
            End Get
        End Property
        
        Public ReadOnly Property DicOrigColumn() As System.Data.DataColumn
            Get
                Return Me.dcDicOrig
            End Get
        End Property
        
        Public ReadOnly Property Calc_XColumn() As System.Data.DataColumn
            Get
                Return Me.dcCalc_X
            End Get
        End Property
        
        Public ReadOnly Property DatPreColumn() As System.Data.DataColumn
            Get
                Return Me.dcDatPre
            End Get
        End Property
        
        Public ReadOnly Property DataVerColumn() As System.Data.DataColumn
            Get
                Return Me.dcDataVer
            End Get
        End Property
        
        Public ReadOnly Property NumVerColumn() As System.Data.DataColumn
            Get
                Return Me.dcNumVer
            End Get
        End Property
        
        Public ReadOnly Property ContrPrevRavvColumn() As System.Data.DataColumn
            Get
                Return Me.dcContrPrevRavv
            End Get
        End Property
        
        Public ReadOnly Property IrpefColumn() As System.Data.DataColumn
            Get
                Return Me.dcIrpef
            End Get
        End Property
        
        Public ReadOnly Property AddRegColumn() As System.Data.DataColumn
            Get
                Return Me.dcAddReg
            End Get
        End Property
        
        Public ReadOnly Property AddComColumn() As System.Data.DataColumn
            Get
                Return Me.dcAddCom
            End Get
        End Property
        
        Public ReadOnly Property AddComRV17Column() As System.Data.DataColumn
            Get
                Return Me.dcAddComRV17
            End Get
        End Property
        
        Public ReadOnly Property Acc1IrpefColumn() As System.Data.DataColumn
            Get
                Return Me.dcAcc1Irpef
            End Get
        End Property
        
        Public ReadOnly Property SostB11Column() As System.Data.DataColumn
            Get
                Return Me.dcSostB11
            End Get
        End Property
        
        Public ReadOnly Property SostRCColumn() As System.Data.DataColumn
            Get
                Return Me.dcSostRC
            End Get
        End Property
        
        Public ReadOnly Property IAccDaVersColumn() As System.Data.DataColumn
            Get
                Return Me.dcIAccDaVers
            End Get
        End Property
        
        Public ReadOnly Property IvsReddMinColumn() As System.Data.DataColumn
            Get
                Return Me.dcIvsReddMin
            End Get
        End Property
        
        Public ReadOnly Property IvsReddMinColColumn() As System.Data.DataColumn
            Get
                Return Me.dcIvsReddMinCol
            End Get
        End Property
        
        Public ReadOnly Property SaldIvsColumn() As System.Data.DataColumn
            Get
                Return Me.dcSaldIvs
            End Get
        End Property
        
        Public ReadOnly Property IRatIvsColumn() As System.Data.DataColumn
            Get
                Return Me.dcIRatIvs
            End Get
        End Property
        
        Public ReadOnly Property SaldIvsCColumn() As System.Data.DataColumn
            Get
                Return Me.dcSaldIvsC
            End Get
        End Property
        
        Public ReadOnly Property IRatIvsCColumn() As System.Data.DataColumn
            Get
                Return Me.dcIRatIvsC
            End Get
        End Property
        
        Public ReadOnly Property SaldConColumn() As System.Data.DataColumn
            Get
                Return Me.dcSaldCon
            End Get
        End Property
        
        Public ReadOnly Property IRatConColumn() As System.Data.DataColumn
            Get
                Return Me.dcIRatCon
            End Get
        End Property
        
        Public ReadOnly Property SostLM46Column() As System.Data.DataColumn
            Get
                Return Me.dcSostLM46
            End Get
        End Property
        
        Public ReadOnly Property SostM12Column() As System.Data.DataColumn
            Get
                Return Me.dcSostM12
            End Get
        End Property
        
        Public ReadOnly Property SostM13Column() As System.Data.DataColumn
            Get
                Return Me.dcSostM13
            End Get
        End Property
        
        Public ReadOnly Property SostM16Column() As System.Data.DataColumn
            Get
                Return Me.dcSostM16
            End Get
        End Property
        
        Public ReadOnly Property SostM18Column() As System.Data.DataColumn
            Get
                Return Me.dcSostM18
            End Get
        End Property
        
        Public ReadOnly Property SostM24Column() As System.Data.DataColumn
            Get
                Return Me.dcSostM24
            End Get
        End Property
        
        Public ReadOnly Property SostM25Column() As System.Data.DataColumn
            Get
                Return Me.dcSostM25
            End Get
        End Property
        
        Public ReadOnly Property SostT10Column() As System.Data.DataColumn
            Get
                Return Me.dcSostT10
            End Get
        End Property
        
        Public ReadOnly Property SostT29Column() As System.Data.DataColumn
            Get
                Return Me.dcSostT29
            End Get
        End Property
        
        Public ReadOnly Property SostQ5Column() As System.Data.DataColumn
            Get
                Return Me.dcSostQ5
            End Get
        End Property
        
        Public ReadOnly Property SostQ14Column() As System.Data.DataColumn
            Get
                Return Me.dcSostQ14
            End Get
        End Property
        
        Public ReadOnly Property SostQ19Column() As System.Data.DataColumn
            Get
                Return Me.dcSostQ19
            End Get
        End Property
        
        Public ReadOnly Property PlusvTR5Column() As System.Data.DataColumn
            Get
                Return Me.dcPlusvTR5
            End Get
        End Property
        
        Public ReadOnly Property IAccRM_VIIIColumn() As System.Data.DataColumn
            Get
                Return Me.dcIAccRM_VIII
            End Get
        End Property
        
        Public ReadOnly Property Acc20_RMColumn() As System.Data.DataColumn
            Get
                Return Me.dcAcc20_RM
            End Get
        End Property
        
        Public ReadOnly Property Acc20_TRColumn() As System.Data.DataColumn
            Get
                Return Me.dcAcc20_TR
            End Get
        End Property
        
        Public ReadOnly Property Acc20Column() As System.Data.DataColumn
            Get
                Return Me.dcAcc20
            End Get
        End Property
        
        Public ReadOnly Property ImpostaMColumn() As System.Data.DataColumn
            Get
                Return Me.dcImpostaM
            End Get
        End Property
        
        Public ReadOnly Property ImpAddM29Column() As System.Data.DataColumn
            Get
                Return Me.dcImpAddM29
            End Get
        End Property
        
        Public ReadOnly Property ImpM30Column() As System.Data.DataColumn
            Get
                Return Me.dcImpM30
            End Get
        End Property
        
        Public ReadOnly Property SostW6Column() As System.Data.DataColumn
            Get
                Return Me.dcSostW6
            End Get
        End Property
        
        Public ReadOnly Property SostW6_IAccColumn() As System.Data.DataColumn
            Get
                Return Me.dcSostW6_IAcc
            End Get
        End Property
        
        Public ReadOnly Property SostW7Column() As System.Data.DataColumn
            Get
                Return Me.dcSostW7
            End Get
        End Property
        
        Public ReadOnly Property SostW7_IAccColumn() As System.Data.DataColumn
            Get
                Return Me.dcSostW7_IAcc
            End Get
        End Property
        
        Public ReadOnly Property DirCamPrincColumn() As System.Data.DataColumn
            Get
                Return Me.dcDirCamPrinc
            End Get
        End Property
        
        Public ReadOnly Property DirCamUniLocColumn() As System.Data.DataColumn
            Get
                Return Me.dcDirCamUniLoc
            End Get
        End Property
        
        Public ReadOnly Property DirCamTotColumn() As System.Data.DataColumn
            Get
                Return Me.dcDirCamTot
            End Get
        End Property
        
        Public ReadOnly Property IvaISAEColumn() As System.Data.DataColumn
            Get
                Return Me.dcIvaISAE
            End Get
        End Property
        
        Public ReadOnly Property IvaISAFColumn() As System.Data.DataColumn
            Get
                Return Me.dcIvaISAF
            End Get
        End Property
        
        Public ReadOnly Property IvaISAGColumn() As System.Data.DataColumn
            Get
                Return Me.dcIvaISAG
            End Get
        End Property
        
        Public ReadOnly Property IvaISAColumn() As System.Data.DataColumn
            Get
                Return Me.dcIvaISA
            End Get
        End Property
        
        Public ReadOnly Property SostQ49_SalColumn() As System.Data.DataColumn
            Get
                Return Me.dcSostQ49_Sal
            End Get
        End Property
        
        Public ReadOnly Property SostQ49_IAccColumn() As System.Data.DataColumn
            Get
                Return Me.dcSostQ49_IAcc
            End Get
        End Property
        
        Public ReadOnly Property IAccContrMinColumn() As System.Data.DataColumn
            Get
                Return Me.dcIAccContrMin
            End Get
        End Property
        
        Public ReadOnly Property TotSaldoColumn() As System.Data.DataColumn
            Get
                Return Me.dcTotSaldo
            End Get
        End Property
        
        Public ReadOnly Property Acc2IrpefColumn() As System.Data.DataColumn
            Get
                Return Me.dcAcc2Irpef
            End Get
        End Property
        
        Public ReadOnly Property Acc2RatIvsColumn() As System.Data.DataColumn
            Get
                Return Me.dcAcc2RatIvs
            End Get
        End Property
        
        Public ReadOnly Property Acc2RatIvsCColumn() As System.Data.DataColumn
            Get
                Return Me.dcAcc2RatIvsC
            End Get
        End Property
        
        Public ReadOnly Property Acc2RatConColumn() As System.Data.DataColumn
            Get
                Return Me.dcAcc2RatCon
            End Get
        End Property
        
        Public ReadOnly Property IIAccRM_VIIIColumn() As System.Data.DataColumn
            Get
                Return Me.dcIIAccRM_VIII
            End Get
        End Property
        
        Public ReadOnly Property IIAccRW6Column() As System.Data.DataColumn
            Get
                Return Me.dcIIAccRW6
            End Get
        End Property
        
        Public ReadOnly Property IIAccRW7Column() As System.Data.DataColumn
            Get
                Return Me.dcIIAccRW7
            End Get
        End Property
        
        Public ReadOnly Property IIAccTassaEticaColumn() As System.Data.DataColumn
            Get
                Return Me.dcIIAccTassaEtica
            End Get
        End Property
        
        Public ReadOnly Property IIAccContrMinColumn() As System.Data.DataColumn
            Get
                Return Me.dcIIAccContrMin
            End Get
        End Property
        
        Public ReadOnly Property IIAccDaVersColumn() As System.Data.DataColumn
            Get
                Return Me.dcIIAccDaVers
            End Get
        End Property
        
        Public ReadOnly Property TotIIAccColumn() As System.Data.DataColumn
            Get
                Return Me.dcTotIIAcc
            End Get
        End Property
        
        Public ReadOnly Property DirCamVersSedeColumn() As System.Data.DataColumn
            Get
                Return Me.dcDirCamVersSede
            End Get
        End Property
        
        Public ReadOnly Property I_IrpefColumn() As System.Data.DataColumn
            Get
                Return Me.dcI_Irpef
            End Get
        End Property
        
        Public ReadOnly Property I_AddRegColumn() As System.Data.DataColumn
            Get
                Return Me.dcI_AddReg
            End Get
        End Property
        
        Public ReadOnly Property I_AddComColumn() As System.Data.DataColumn
            Get
                Return Me.dcI_AddCom
            End Get
        End Property
        
        Public ReadOnly Property I_AddComRV17Column() As System.Data.DataColumn
            Get
                Return Me.dcI_AddComRV17
            End Get
        End Property
        
        Public ReadOnly Property I_Acc1IrpefColumn() As System.Data.DataColumn
            Get
                Return Me.dcI_Acc1Irpef
            End Get
        End Property
        
        Public ReadOnly Property I_SostB11Column() As System.Data.DataColumn
            Get
                Return Me.dcI_SostB11
            End Get
        End Property
        
        Public ReadOnly Property I_SostRCColumn() As System.Data.DataColumn
            Get
                Return Me.dcI_SostRC
            End Get
        End Property
        
        Public ReadOnly Property I_IAccDaVersColumn() As System.Data.DataColumn
            Get
                Return Me.dcI_IAccDaVers
            End Get
        End Property
        
        Public ReadOnly Property I_IvsReddMinColumn() As System.Data.DataColumn
            Get
                Return Me.dcI_IvsReddMin
            End Get
        End Property
        
        Public ReadOnly Property I_IvsReddMinColColumn() As System.Data.DataColumn
            Get
                Return Me.dcI_IvsReddMinCol
            End Get
        End Property
        
        Public ReadOnly Property I_SaldIvsColumn() As System.Data.DataColumn
            Get
                Return Me.dcI_SaldIvs
            End Get
        End Property
        
        Public ReadOnly Property I_IRatIvsColumn() As System.Data.DataColumn
            Get
                Return Me.dcI_IRatIvs
            End Get
        End Property
        
        Public ReadOnly Property I_SaldIvsCColumn() As System.Data.DataColumn
            Get
                Return Me.dcI_SaldIvsC
            End Get
        End Property
        
        Public ReadOnly Property I_IRatIvsCColumn() As System.Data.DataColumn
            Get
                Return Me.dcI_IRatIvsC
            End Get
        End Property
        
        Public ReadOnly Property I_SaldConColumn() As System.Data.DataColumn
            Get
                Return Me.dcI_SaldCon
            End Get
        End Property
        
        Public ReadOnly Property I_IRatConColumn() As System.Data.DataColumn
            Get
                Return Me.dcI_IRatCon
            End Get
        End Property
        
        Public ReadOnly Property I_SostLM46Column() As System.Data.DataColumn
            Get
                Return Me.dcI_SostLM46
            End Get
        End Property
        
        Public ReadOnly Property I_SostM12Column() As System.Data.DataColumn
            Get
                Return Me.dcI_SostM12
            End Get
        End Property
        
        Public ReadOnly Property I_SostM13Column() As System.Data.DataColumn
            Get
                Return Me.dcI_SostM13
            End Get
        End Property
        
        Public ReadOnly Property I_SostM16Column() As System.Data.DataColumn
            Get
                Return Me.dcI_SostM16
            End Get
        End Property
        
        Public ReadOnly Property I_SostM18Column() As System.Data.DataColumn
            Get
                Return Me.dcI_SostM18
            End Get
        End Property
        
        Public ReadOnly Property I_SostM24Column() As System.Data.DataColumn
            Get
                Return Me.dcI_SostM24
            End Get
        End Property
        
        Public ReadOnly Property I_SostM25Column() As System.Data.DataColumn
            Get
                Return Me.dcI_SostM25
            End Get
        End Property
        
        Public ReadOnly Property I_SostT10Column() As System.Data.DataColumn
            Get
                Return Me.dcI_SostT10
            End Get
        End Property
        
        Public ReadOnly Property I_SostT29Column() As System.Data.DataColumn
            Get
                Return Me.dcI_SostT29
            End Get
        End Property
        
        Public ReadOnly Property I_SostQ5Column() As System.Data.DataColumn
            Get
                Return Me.dcI_SostQ5
            End Get
        End Property
        
        Public ReadOnly Property I_SostQ14Column() As System.Data.DataColumn
            Get
                Return Me.dcI_SostQ14
            End Get
        End Property
        
        Public ReadOnly Property I_SostQ19Column() As System.Data.DataColumn
            Get
                Return Me.dcI_SostQ19
            End Get
        End Property
        
        Public ReadOnly Property I_PlusvTR5Column() As System.Data.DataColumn
            Get
                Return Me.dcI_PlusvTR5
            End Get
        End Property
        
        Public ReadOnly Property I_IAccRM_VIIIColumn() As System.Data.DataColumn
            Get
                Return Me.dcI_IAccRM_VIII
            End Get
        End Property
        
        Public ReadOnly Property I_Acc20_RMColumn() As System.Data.DataColumn
            Get
                Return Me.dcI_Acc20_RM
            End Get
        End Property
        
        Public ReadOnly Property I_Acc20_TRColumn() As System.Data.DataColumn
            Get
                Return Me.dcI_Acc20_TR
            End Get
        End Property
        
        Public ReadOnly Property I_Acc20Column() As System.Data.DataColumn
            Get
                Return Me.dcI_Acc20
            End Get
        End Property
        
        Public ReadOnly Property I_ImpostaMColumn() As System.Data.DataColumn
            Get
                Return Me.dcI_ImpostaM
            End Get
        End Property
        
        Public ReadOnly Property I_ImpAddM29Column() As System.Data.DataColumn
            Get
                Return Me.dcI_ImpAddM29
            End Get
        End Property
        
        Public ReadOnly Property I_ImpM30Column() As System.Data.DataColumn
            Get
                Return Me.dcI_ImpM30
            End Get
        End Property
        
        Public ReadOnly Property I_SostW6Column() As System.Data.DataColumn
            Get
                Return Me.dcI_SostW6
            End Get
        End Property
        
        Public ReadOnly Property I_SostW6_IAccColumn() As System.Data.DataColumn
            Get
                Return Me.dcI_SostW6_IAcc
            End Get
        End Property
        
        Public ReadOnly Property I_SostW7Column() As System.Data.DataColumn
            Get
                Return Me.dcI_SostW7
            End Get
        End Property
        
        Public ReadOnly Property I_SostW7_IAccColumn() As System.Data.DataColumn
            Get
                Return Me.dcI_SostW7_IAcc
            End Get
        End Property
        
        Public ReadOnly Property I_DirCamPrincColumn() As System.Data.DataColumn
            Get
                Return Me.dcI_DirCamPrinc
            End Get
        End Property
        
        Public ReadOnly Property I_DirCamUniLocColumn() As System.Data.DataColumn
            Get
                Return Me.dcI_DirCamUniLoc
            End Get
        End Property
        
        Public ReadOnly Property I_DirCamTotColumn() As System.Data.DataColumn
            Get
                Return Me.dcI_DirCamTot
            End Get
        End Property
        
        Public ReadOnly Property I_IvaISAEColumn() As System.Data.DataColumn
            Get
                Return Me.dcI_IvaISAE
            End Get
        End Property
        
        Public ReadOnly Property I_IvaISAFColumn() As System.Data.DataColumn
            Get
                Return Me.dcI_IvaISAF
            End Get
        End Property
        
        Public ReadOnly Property I_IvaISAGColumn() As System.Data.DataColumn
            Get
                Return Me.dcI_IvaISAG
            End Get
        End Property
        
        Public ReadOnly Property I_IvaISAColumn() As System.Data.DataColumn
            Get
                Return Me.dcI_IvaISA
            End Get
        End Property
        
        Public ReadOnly Property I_SostQ49_SalColumn() As System.Data.DataColumn
            Get
                Return Me.dcI_SostQ49_Sal
            End Get
        End Property
        
        Public ReadOnly Property I_SostQ49_IAccColumn() As System.Data.DataColumn
            Get
                Return Me.dcI_SostQ49_IAcc
            End Get
        End Property
        
        Public ReadOnly Property I_IAccContrMinColumn() As System.Data.DataColumn
            Get
                Return Me.dcI_IAccContrMin
            End Get
        End Property
        
        Public ReadOnly Property I_TotSaldoColumn() As System.Data.DataColumn
            Get
                Return Me.dcI_TotSaldo
            End Get
        End Property
        
        Public ReadOnly Property I_Acc2IrpefColumn() As System.Data.DataColumn
            Get
                Return Me.dcI_Acc2Irpef
            End Get
        End Property
        
        Public ReadOnly Property I_Acc2RatIvsColumn() As System.Data.DataColumn
            Get
                Return Me.dcI_Acc2RatIvs
            End Get
        End Property
        
        Public ReadOnly Property I_Acc2RatIvsCColumn() As System.Data.DataColumn
            Get
                Return Me.dcI_Acc2RatIvsC
            End Get
        End Property
        
        Public ReadOnly Property I_Acc2RatConColumn() As System.Data.DataColumn
            Get
                Return Me.dcI_Acc2RatCon
            End Get
        End Property
        
        Public ReadOnly Property I_IIAccRM_VIIIColumn() As System.Data.DataColumn
            Get
                Return Me.dcI_IIAccRM_VIII
            End Get
        End Property
        
        Public ReadOnly Property I_IIAccRW6Column() As System.Data.DataColumn
            Get
                Return Me.dcI_IIAccRW6
            End Get
        End Property
        
        Public ReadOnly Property I_IIAccRW7Column() As System.Data.DataColumn
            Get
                Return Me.dcI_IIAccRW7
            End Get
        End Property
        
        Public ReadOnly Property I_IIAccTassaEticaColumn() As System.Data.DataColumn
            Get
                Return Me.dcI_IIAccTassaEtica
            End Get
        End Property
        
        Public ReadOnly Property I_IIAccContrMinColumn() As System.Data.DataColumn
            Get
                Return Me.dcI_IIAccContrMin
            End Get
        End Property
        
        Public ReadOnly Property I_IIAccDaVersColumn() As System.Data.DataColumn
            Get
                Return Me.dcI_IIAccDaVers
            End Get
        End Property
        
        Public ReadOnly Property I_TotIIAccColumn() As System.Data.DataColumn
            Get
                Return Me.dcI_TotIIAcc
            End Get
        End Property
        
        Public ReadOnly Property I_DirCamVersSedeColumn() As System.Data.DataColumn
            Get
                Return Me.dcI_DirCamVersSede
            End Get
        End Property
        
        Public ReadOnly Property Irpef_CompColumn() As System.Data.DataColumn
            Get
                Return Me.dcIrpef_Comp
            End Get
        End Property
        
        Public ReadOnly Property AddReg_CompColumn() As System.Data.DataColumn
            Get
                Return Me.dcAddReg_Comp
            End Get
        End Property
        
        Public ReadOnly Property AddCom_CompColumn() As System.Data.DataColumn
            Get
                Return Me.dcAddCom_Comp
            End Get
        End Property
        
        Public ReadOnly Property SostB11_CompColumn() As System.Data.DataColumn
            Get
                Return Me.dcSostB11_Comp
            End Get
        End Property
        
        Public ReadOnly Property C_CompColumn() As System.Data.DataColumn
            Get
                Return Me.dcC_Comp
            End Get
        End Property
        
        Public ReadOnly Property CapEstM_CompColumn() As System.Data.DataColumn
            Get
                Return Me.dcCapEstM_Comp
            End Get
        End Property
        
        Public ReadOnly Property RivalTFRM_CompColumn() As System.Data.DataColumn
            Get
                Return Me.dcRivalTFRM_Comp
            End Get
        End Property
        
        Public ReadOnly Property AccTasSepM_CompColumn() As System.Data.DataColumn
            Get
                Return Me.dcAccTasSepM_Comp
            End Get
        End Property
        
        Public ReadOnly Property ImpValFisM_CompColumn() As System.Data.DataColumn
            Get
                Return Me.dcImpValFisM_Comp
            End Get
        End Property
        
        Public ReadOnly Property AddBonusM_CompColumn() As System.Data.DataColumn
            Get
                Return Me.dcAddBonusM_Comp
            End Get
        End Property
        
        Public ReadOnly Property MSez8_CompColumn() As System.Data.DataColumn
            Get
                Return Me.dcMSez8_Comp
            End Get
        End Property
        
        Public ReadOnly Property MSez11_CompColumn() As System.Data.DataColumn
            Get
                Return Me.dcMSez11_Comp
            End Get
        End Property
        
        Public ReadOnly Property ImpNolRM_CompColumn() As System.Data.DataColumn
            Get
                Return Me.dcImpNolRM_Comp
            End Get
        End Property
        
        Public ReadOnly Property T_CompColumn() As System.Data.DataColumn
            Get
                Return Me.dcT_Comp
            End Get
        End Property
        
        Public ReadOnly Property RW7_CompColumn() As System.Data.DataColumn
            Get
                Return Me.dcRW7_Comp
            End Get
        End Property
        
        Public ReadOnly Property RW6_CompColumn() As System.Data.DataColumn
            Get
                Return Me.dcRW6_Comp
            End Get
        End Property
        
        Public ReadOnly Property LM_CompColumn() As System.Data.DataColumn
            Get
                Return Me.dcLM_Comp
            End Get
        End Property
        
        Public ReadOnly Property QSez4_CompColumn() As System.Data.DataColumn
            Get
                Return Me.dcQSez4_Comp
            End Get
        End Property
        
        Public ReadOnly Property QSez3_CompColumn() As System.Data.DataColumn
            Get
                Return Me.dcQSez3_Comp
            End Get
        End Property
        
        Public ReadOnly Property Etica_CompColumn() As System.Data.DataColumn
            Get
                Return Me.dcEtica_Comp
            End Get
        End Property
        
        Public ReadOnly Property QSez22_CompColumn() As System.Data.DataColumn
            Get
                Return Me.dcQSez22_Comp
            End Get
        End Property
        
        Public ReadOnly Property EccIva_CompColumn() As System.Data.DataColumn
            Get
                Return Me.dcEccIva_Comp
            End Get
        End Property
        
        Public ReadOnly Property EccCotrPre_TribColumn() As System.Data.DataColumn
            Get
                Return Me.dcEccCotrPre_Trib
            End Get
        End Property
        
        Public ReadOnly Property EccCotrPre_CompColumn() As System.Data.DataColumn
            Get
                Return Me.dcEccCotrPre_Comp
            End Get
        End Property
        
        Public ReadOnly Property EccT_CompColumn() As System.Data.DataColumn
            Get
                Return Me.dcEccT_Comp
            End Get
        End Property
        
        Public ReadOnly Property I_Irpef_CompColumn() As System.Data.DataColumn
            Get
                Return Me.dcI_Irpef_Comp
            End Get
        End Property
        
        Public ReadOnly Property I_AddReg_CompColumn() As System.Data.DataColumn
            Get
                Return Me.dcI_AddReg_Comp
            End Get
        End Property
        
        Public ReadOnly Property I_AddCom_CompColumn() As System.Data.DataColumn
            Get
                Return Me.dcI_AddCom_Comp
            End Get
        End Property
        
        Public ReadOnly Property I_SostB11_CompColumn() As System.Data.DataColumn
            Get
                Return Me.dcI_SostB11_Comp
            End Get
        End Property
        
        Public ReadOnly Property I_C_CompColumn() As System.Data.DataColumn
            Get
                Return Me.dcI_C_Comp
            End Get
        End Property
        
        Public ReadOnly Property I_CapEstM_CompColumn() As System.Data.DataColumn
            Get
                Return Me.dcI_CapEstM_Comp
            End Get
        End Property
        
        Public ReadOnly Property I_RivalTFRM_CompColumn() As System.Data.DataColumn
            Get
                Return Me.dcI_RivalTFRM_Comp
            End Get
        End Property
        
        Public ReadOnly Property I_AccTasSepM_CompColumn() As System.Data.DataColumn
            Get
                Return Me.dcI_AccTasSepM_Comp
            End Get
        End Property
        
        Public ReadOnly Property I_ImpValFisM_CompColumn() As System.Data.DataColumn
            Get
                Return Me.dcI_ImpValFisM_Comp
            End Get
        End Property
        
        Public ReadOnly Property I_AddBonusM_CompColumn() As System.Data.DataColumn
            Get
                Return Me.dcI_AddBonusM_Comp
            End Get
        End Property
        
        Public ReadOnly Property I_MSez8_CompColumn() As System.Data.DataColumn
            Get
                Return Me.dcI_MSez8_Comp
            End Get
        End Property
        
        Public ReadOnly Property I_MSez11_CompColumn() As System.Data.DataColumn
            Get
                Return Me.dcI_MSez11_Comp
            End Get
        End Property
        
        Public ReadOnly Property I_ImpNolRM_CompColumn() As System.Data.DataColumn
            Get
                Return Me.dcI_ImpNolRM_Comp
            End Get
        End Property
        
        Public ReadOnly Property I_T_CompColumn() As System.Data.DataColumn
            Get
                Return Me.dcI_T_Comp
            End Get
        End Property
        
        Public ReadOnly Property I_RW7_CompColumn() As System.Data.DataColumn
            Get
                Return Me.dcI_RW7_Comp
            End Get
        End Property
        
        Public ReadOnly Property I_RW6_CompColumn() As System.Data.DataColumn
            Get
                Return Me.dcI_RW6_Comp
            End Get
        End Property
        
        Public ReadOnly Property I_LM_CompColumn() As System.Data.DataColumn
            Get
                Return Me.dcI_LM_Comp
            End Get
        End Property
        
        Public ReadOnly Property I_QSez4_CompColumn() As System.Data.DataColumn
            Get
                Return Me.dcI_QSez4_Comp
            End Get
        End Property
        
        Public ReadOnly Property I_QSez3_CompColumn() As System.Data.DataColumn
            Get
                Return Me.dcI_QSez3_Comp
            End Get
        End Property
        
        Public ReadOnly Property I_Etica_CompColumn() As System.Data.DataColumn
            Get
                Return Me.dcI_Etica_Comp
            End Get
        End Property
        
        Public ReadOnly Property I_QSez22_CompColumn() As System.Data.DataColumn
            Get
                Return Me.dcI_QSez22_Comp
            End Get
        End Property
        
        Public ReadOnly Property I_EccIva_CompColumn() As System.Data.DataColumn
            Get
                Return Me.dcI_EccIva_Comp
            End Get
        End Property
        
        Public ReadOnly Property I_EccCotrPre_TribColumn() As System.Data.DataColumn
            Get
                Return Me.dcI_EccCotrPre_Trib
            End Get
        End Property
        
        Public ReadOnly Property I_EccCotrPre_CompColumn() As System.Data.DataColumn
            Get
                Return Me.dcI_EccCotrPre_Comp
            End Get
        End Property
        
        Public ReadOnly Property I_EccT_CompColumn() As System.Data.DataColumn
            Get
                Return Me.dcI_EccT_Comp
            End Get
        End Property
        
        Public ReadOnly Property SostM_SezXVIIColumn() As System.Data.DataColumn
            Get
                Return Me.dcSostM_SezXVII
            End Get
        End Property
        
        Public ReadOnly Property SostM_SezXVII_IAccColumn() As System.Data.DataColumn
            Get
                Return Me.dcSostM_SezXVII_IAcc
            End Get
        End Property
        
        Public ReadOnly Property SostM_SezXVIIIColumn() As System.Data.DataColumn
            Get
                Return Me.dcSostM_SezXVIII
            End Get
        End Property
        
        Public ReadOnly Property SostM_SezXVII_IIAccColumn() As System.Data.DataColumn
            Get
                Return Me.dcSostM_SezXVII_IIAcc
            End Get
        End Property
        
        Public ReadOnly Property MSez17_CompColumn() As System.Data.DataColumn
            Get
                Return Me.dcMSez17_Comp
            End Get
        End Property
        
        Public ReadOnly Property I_SostM_SezXVIIColumn() As System.Data.DataColumn
            Get
                Return Me.dcI_SostM_SezXVII
            End Get
        End Property
        
        Public ReadOnly Property I_SostM_SezXVII_IAccColumn() As System.Data.DataColumn
            Get
                Return Me.dcI_SostM_SezXVII_IAcc
            End Get
        End Property
        
        Public ReadOnly Property I_SostM_SezXVIIIColumn() As System.Data.DataColumn
            Get
                Return Me.dcI_SostM_SezXVIII
            End Get
        End Property
        
        Public ReadOnly Property I_SostM_SezXVII_IIAcColumn() As System.Data.DataColumn
            Get
                Return Me.dcI_SostM_SezXVII_IIAc
            End Get
        End Property
        
        Public ReadOnly Property I_MSez17_CompColumn() As System.Data.DataColumn
            Get
                Return Me.dcI_MSez17_Comp
            End Get
        End Property
        
        Public ReadOnly Property SostT105_2Column() As System.Data.DataColumn
            Get
                Return Me.dcSostT105_2
            End Get
        End Property
        
        Public ReadOnly Property I_SostT105_2Column() As System.Data.DataColumn
            Get
                Return Me.dcI_SostT105_2
            End Get
        End Property
        
        Public ReadOnly Property SostMX_NovColumn() As System.Data.DataColumn
            Get
                Return Me.dcSostMX_Nov
            End Get
        End Property
        
        Public ReadOnly Property I_SostMX_NovColumn() As System.Data.DataColumn
            Get
                Return Me.dcI_SostMX_Nov
            End Get
        End Property
        
        Public ReadOnly Property SostRC16Column() As System.Data.DataColumn
            Get
                Return Me.dcSostRC16
            End Get
        End Property
        
        Public ReadOnly Property ContrLavAutSportColumn() As System.Data.DataColumn
            Get
                Return Me.dcContrLavAutSport
            End Get
        End Property
        
        Public ReadOnly Property IRatConRifSpoColumn() As System.Data.DataColumn
            Get
                Return Me.dcIRatConRifSpo
            End Get
        End Property
        
        Public ReadOnly Property SostLM46c2Column() As System.Data.DataColumn
            Get
                Return Me.dcSostLM46c2
            End Get
        End Property
        
        Public ReadOnly Property SostT39Column() As System.Data.DataColumn
            Get
                Return Me.dcSostT39
            End Get
        End Property
        
        Public ReadOnly Property SostT107_2Column() As System.Data.DataColumn
            Get
                Return Me.dcSostT107_2
            End Get
        End Property
        
        Public ReadOnly Property SostW8Column() As System.Data.DataColumn
            Get
                Return Me.dcSostW8
            End Get
        End Property
        
        Public ReadOnly Property SostW8_IAccColumn() As System.Data.DataColumn
            Get
                Return Me.dcSostW8_IAcc
            End Get
        End Property
        
        Public ReadOnly Property SostQ82Column() As System.Data.DataColumn
            Get
                Return Me.dcSostQ82
            End Get
        End Property
        
        Public ReadOnly Property SostQ98Column() As System.Data.DataColumn
            Get
                Return Me.dcSostQ98
            End Get
        End Property
        
        Public ReadOnly Property ImpSosAdegIniColumn() As System.Data.DataColumn
            Get
                Return Me.dcImpSosAdegIni
            End Get
        End Property
        
        Public ReadOnly Property ImpAdegIniIrpef_IColumn() As System.Data.DataColumn
            Get
                Return Me.dcImpAdegIniIrpef_I
            End Get
        End Property
        
        Public ReadOnly Property ImpAdegIniOmesse_IColumn() As System.Data.DataColumn
            Get
                Return Me.dcImpAdegIniOmesse_I
            End Get
        End Property
        
        Public ReadOnly Property Acc2RatConRifSpoColumn() As System.Data.DataColumn
            Get
                Return Me.dcAcc2RatConRifSpo
            End Get
        End Property
        
        Public ReadOnly Property IIAccRW8Column() As System.Data.DataColumn
            Get
                Return Me.dcIIAccRW8
            End Get
        End Property
        
        Public ReadOnly Property IIAccImpSosAdegIniColumn() As System.Data.DataColumn
            Get
                Return Me.dcIIAccImpSosAdegIni
            End Get
        End Property
        
        Public ReadOnly Property ImpAdegIniIrpef_IIColumn() As System.Data.DataColumn
            Get
                Return Me.dcImpAdegIniIrpef_II
            End Get
        End Property
        
        Public ReadOnly Property ImpAdegIniOmesse_IIColumn() As System.Data.DataColumn
            Get
                Return Me.dcImpAdegIniOmesse_II
            End Get
        End Property
        
        Public ReadOnly Property RC16_CompColumn() As System.Data.DataColumn
            Get
                Return Me.dcRC16_Comp
            End Get
        End Property
        
        Public ReadOnly Property I_SostRC16Column() As System.Data.DataColumn
            Get
                Return Me.dcI_SostRC16
            End Get
        End Property
        
        Public ReadOnly Property I_ContrLavAutSportColumn() As System.Data.DataColumn
            Get
                Return Me.dcI_ContrLavAutSport
            End Get
        End Property
        
        Public ReadOnly Property I_IRatConRifSpoColumn() As System.Data.DataColumn
            Get
                Return Me.dcI_IRatConRifSpo
            End Get
        End Property
        
        Public ReadOnly Property I_SostLM46c2Column() As System.Data.DataColumn
            Get
                Return Me.dcI_SostLM46c2
            End Get
        End Property
        
        Public ReadOnly Property I_SostT39Column() As System.Data.DataColumn
            Get
                Return Me.dcI_SostT39
            End Get
        End Property
        
        Public ReadOnly Property I_SostT107_2Column() As System.Data.DataColumn
            Get
                Return Me.dcI_SostT107_2
            End Get
        End Property
        
        Public ReadOnly Property I_SostW8Column() As System.Data.DataColumn
            Get
                Return Me.dcI_SostW8
            End Get
        End Property
        
        Public ReadOnly Property I_SostW8_IAccColumn() As System.Data.DataColumn
            Get
                Return Me.dcI_SostW8_IAcc
            End Get
        End Property
        
        Public ReadOnly Property I_SostQ82Column() As System.Data.DataColumn
            Get
                Return Me.dcI_SostQ82
            End Get
        End Property
        
        Public ReadOnly Property I_SostQ98Column() As System.Data.DataColumn
            Get
                Return Me.dcI_SostQ98
            End Get
        End Property
        
        Public ReadOnly Property I_ImpSosAdegIniColumn() As System.Data.DataColumn
            Get
                Return Me.dcI_ImpSosAdegIni
            End Get
        End Property
        
        Public ReadOnly Property I_ImpAdegIniIrpef_IColumn() As System.Data.DataColumn
            Get
                Return Me.dcI_ImpAdegIniIrpef_I
            End Get
        End Property
        
        Public ReadOnly Property I_ImpAdegIniOmesse_IColumn() As System.Data.DataColumn
            Get
                Return Me.dcI_ImpAdegIniOmesse_I
            End Get
        End Property
        
        Public ReadOnly Property I_Acc2RatConRifSpoColumn() As System.Data.DataColumn
            Get
                Return Me.dcI_Acc2RatConRifSpo
            End Get
        End Property
        
        Public ReadOnly Property I_IIAccRW8Column() As System.Data.DataColumn
            Get
                Return Me.dcI_IIAccRW8
            End Get
        End Property
        
        Public ReadOnly Property I_IIAccImpSosAdegIniColumn() As System.Data.DataColumn
            Get
                Return Me.dcI_IIAccImpSosAdegIni
            End Get
        End Property
        
        Public ReadOnly Property I_ImpAdegIniIrpef_IIColumn() As System.Data.DataColumn
            Get
                Return Me.dcI_ImpAdegIniIrpef_II
            End Get
        End Property
        
        Public ReadOnly Property I_ImpAdegIniOmesseIIColumn() As System.Data.DataColumn
            Get
                Return Me.dcI_ImpAdegIniOmesseII
            End Get
        End Property
        
        Public ReadOnly Property I_RC16_CompColumn() As System.Data.DataColumn
            Get
                Return Me.dcI_RC16_Comp
            End Get
        End Property
        
        Public ReadOnly Property MaggIrpefCPBColumn() As System.Data.DataColumn
            Get
                Return Me.dcMaggIrpefCPB
            End Get
        End Property
        
        Public ReadOnly Property MaggAccImpSostCPBColumn() As System.Data.DataColumn
            Get
                Return Me.dcMaggAccImpSostCPB
            End Get
        End Property
        
        Public ReadOnly Property I_MaggIrpefCPBColumn() As System.Data.DataColumn
            Get
                Return Me.dcI_MaggIrpefCPB
            End Get
        End Property
        
        Public ReadOnly Property I_MaggAccImpSostCPBColumn() As System.Data.DataColumn
            Get
                Return Me.dcI_MaggAccImpSostCPB
            End Get
        End Property
        
        Public ReadOnly Property Sys_NumArcColumn() As System.Data.DataColumn
            Get
                Return Me.dcSys_NumArc
            End Get
        End Property
        
        Public ReadOnly Property Sys_IdentityColumn() As System.Data.DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property
        
        Public ReadOnly Property Sys_NumDicColumn() As System.Data.DataColumn
            Get
                Return Me.dcSys_NumDic
            End Get
        End Property
        
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_019Row
            Get
                Return CType(Me.Rows(index),_740_019Row)
            End Get
        End Property
        
        Public Overrides Function Clone() As System.Data.DataTable
            Dim cln As _740_019DataTable = CType(MyBase.Clone,_740_019DataTable)
            cln.InitVars
            Return cln
        End Function
        
        Public Function New_740_019Row() As _740_019Row
            Return CType(Me.NewRow,_740_019Row)
        End Function
        
        Public Sub Remove_740_019Row(ByVal row As _740_019Row)
            Me.Rows.Remove(row)
        End Sub
        
        Public Sub Add_740_019Row(ByVal row As _740_019Row)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            Return New _740_019Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_019Row)
        End Function
        
        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String) As _740_019Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_NumArc}),_740_019Row)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class _740_019Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Private dt740_019 As _740_019DataTable
        
        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.dt740_019 = CType(Me.Table,_740_019DataTable)
        End Sub
        
    End Class
    
End Class
