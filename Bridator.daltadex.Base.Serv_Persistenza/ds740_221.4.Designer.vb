Option Strict Off
Option Explicit On

Partial Public Class ds740_221
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_221DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable
        
        Public ReadOnly Property LD574_DiCuiPensCompColumn() As DataColumn
            Get
                Return Me.dcLD574_DiCuiPensComp
            End Get
        End Property
        
        Public ReadOnly Property LD575_DiCuiAssSanColumn() As DataColumn
            Get
                Return Me.dcLD575_DiCuiAssSan
            End Get
        End Property
        
        Public ReadOnly Property LD576_ImpSostColumn() As DataColumn
            Get
                Return Me.dcLD576_ImpSost
            End Get
        End Property
        
        Public ReadOnly Property LD577_ImpSostSosColumn() As DataColumn
            Get
                Return Me.dcLD577_ImpSostSos
            End Get
        End Property
        
        Public ReadOnly Property LD578_PremiTassOrdColumn() As DataColumn
            Get
                Return Me.dcLD578_PremiTassOrd
            End Get
        End Property
        
        Public ReadOnly Property LD579_BenefitTuirColumn() As DataColumn
            Get
                Return Me.dcLD579_BenefitTuir
            End Get
        End Property
        
        Public ReadOnly Property LD580_DiCuiErogNatColumn() As DataColumn
            Get
                Return Me.dcLD580_DiCuiErogNat
            End Get
        End Property
        
        Public ReadOnly Property LD581_DiCuiLaureaColumn() As DataColumn
            Get
                Return Me.dcLD581_DiCuiLaurea
            End Get
        End Property
        
        Public ReadOnly Property LD582_DiCuiBonCarbColumn() As DataColumn
            Get
                Return Me.dcLD582_DiCuiBonCarb
            End Get
        End Property
        
        Public ReadOnly Property LD591_CodiceColumn() As DataColumn
            Get
                Return Me.dcLD591_Codice
            End Get
        End Property
        
        Public ReadOnly Property LD592_PremiImpSosColumn() As DataColumn
            Get
                Return Me.dcLD592_PremiImpSos
            End Get
        End Property
        
        Public ReadOnly Property LD593_BenefitColumn() As DataColumn
            Get
                Return Me.dcLD593_Benefit
            End Get
        End Property
        
        Public ReadOnly Property LD594_DiCuiPensCompColumn() As DataColumn
            Get
                Return Me.dcLD594_DiCuiPensComp
            End Get
        End Property
        
        Public ReadOnly Property LD595_DiCuiAssSanColumn() As DataColumn
            Get
                Return Me.dcLD595_DiCuiAssSan
            End Get
        End Property
        
        Public ReadOnly Property LD596_ImpSostColumn() As DataColumn
            Get
                Return Me.dcLD596_ImpSost
            End Get
        End Property
        
        Public ReadOnly Property LD597_ImpSostSosColumn() As DataColumn
            Get
                Return Me.dcLD597_ImpSostSos
            End Get
        End Property
        
        Public ReadOnly Property LD598_PremiTassOrdColumn() As DataColumn
            Get
                Return Me.dcLD598_PremiTassOrd
            End Get
        End Property
        
        Public ReadOnly Property LD599_BenefitTuirColumn() As DataColumn
            Get
                Return Me.dcLD599_BenefitTuir
            End Get
        End Property
        
        Public ReadOnly Property LD600_DiCuiErogNatColumn() As DataColumn
            Get
                Return Me.dcLD600_DiCuiErogNat
            End Get
        End Property
        
        Public ReadOnly Property LD601_DiCuiLaureaColumn() As DataColumn
            Get
                Return Me.dcLD601_DiCuiLaurea
            End Get
        End Property
        
        Public ReadOnly Property LD602_DiCuiBonCarbColumn() As DataColumn
            Get
                Return Me.dcLD602_DiCuiBonCarb
            End Get
        End Property
        
        Public ReadOnly Property LD611_SomImpSostOrdColumn() As DataColumn
            Get
                Return Me.dcLD611_SomImpSostOrd
            End Get
        End Property
        
        Public ReadOnly Property LD612_SomTasOrdSostColumn() As DataColumn
            Get
                Return Me.dcLD612_SomTasOrdSost
            End Get
        End Property
        
        Public ReadOnly Property LD631_ContrPensCompColumn() As DataColumn
            Get
                Return Me.dcLD631_ContrPensComp
            End Get
        End Property
        
        Public ReadOnly Property LD632_ContrAssSanColumn() As DataColumn
            Get
                Return Me.dcLD632_ContrAssSan
            End Get
        End Property
        
        Public ReadOnly Property LD641_CodFisColumn() As DataColumn
            Get
                Return Me.dcLD641_CodFis
            End Get
        End Property
        
        Public ReadOnly Property LD642_VedIstruzColumn() As DataColumn
            Get
                Return Me.dcLD642_VedIstruz
            End Get
        End Property
        
        Public ReadOnly Property LD643_CompNoCarFeCColumn() As DataColumn
            Get
                Return Me.dcLD643_CompNoCarFeC
            End Get
        End Property
        
        Public ReadOnly Property F_CalcFamColumn() As DataColumn
            Get
                Return Me.dcF_CalcFam
            End Get
        End Property
        
        Public ReadOnly Property F_CodFisCColumn() As DataColumn
            Get
                Return Me.dcF_CodFisC
            End Get
        End Property
        
        Public ReadOnly Property F_NumMesCColumn() As DataColumn
            Get
                Return Me.dcF_NumMesC
            End Get
        End Property
        
        Public ReadOnly Property F_Parent1Column() As DataColumn
            Get
                Return Me.dcF_Parent1
            End Get
        End Property
        
        Public ReadOnly Property F_CodFis1Column() As DataColumn
            Get
                Return Me.dcF_CodFis1
            End Get
        End Property
        
        Public ReadOnly Property F_NumMes1Column() As DataColumn
            Get
                Return Me.dcF_NumMes1
            End Get
        End Property
        
        Public ReadOnly Property F_DetrazCalc1Column() As DataColumn
            Get
                Return Me.dcF_DetrazCalc1
            End Get
        End Property
        
        Public ReadOnly Property F_FlagDetr1Column() As DataColumn
            Get
                Return Me.dcF_FlagDetr1
            End Get
        End Property
        
        Public ReadOnly Property F_AffidaCalc1Column() As DataColumn
            Get
                Return Me.dcF_AffidaCalc1
            End Get
        End Property
        
        Public ReadOnly Property F_NumMesMarMax1Column() As DataColumn
            Get
                Return Me.dcF_NumMesMarMax1
            End Get
        End Property
        
        Public ReadOnly Property F_Parent2Column() As DataColumn
            Get
                Return Me.dcF_Parent2
            End Get
        End Property
        
        Public ReadOnly Property F_CodFis2Column() As DataColumn
            Get
                Return Me.dcF_CodFis2
            End Get
        End Property
        
        Public ReadOnly Property F_NumMes2Column() As DataColumn
            Get
                Return Me.dcF_NumMes2
            End Get
        End Property
        
        Public ReadOnly Property F_DetrazCalc2Column() As DataColumn
            Get
                Return Me.dcF_DetrazCalc2
            End Get
        End Property
        
        Public ReadOnly Property F_FlagDetr2Column() As DataColumn
            Get
                Return Me.dcF_FlagDetr2
            End Get
        End Property
        
        Public ReadOnly Property F_AffidaCalc2Column() As DataColumn
            Get
                Return Me.dcF_AffidaCalc2
            End Get
        End Property
        
        Public ReadOnly Property F_NumMesMarMax2Column() As DataColumn
            Get
                Return Me.dcF_NumMesMarMax2
            End Get
        End Property
        
        Public ReadOnly Property F_Parent3Column() As DataColumn
            Get
                Return Me.dcF_Parent3
            End Get
        End Property
        
        Public ReadOnly Property F_CodFis3Column() As DataColumn
            Get
                Return Me.dcF_CodFis3
            End Get
        End Property
        
        Public ReadOnly Property F_NumMes3Column() As DataColumn
            Get
                Return Me.dcF_NumMes3
            End Get
        End Property
        
        Public ReadOnly Property F_DetrazCalc3Column() As DataColumn
            Get
                Return Me.dcF_DetrazCalc3
            End Get
        End Property
        
        Public ReadOnly Property F_FlagDetr3Column() As DataColumn
            Get
                Return Me.dcF_FlagDetr3
            End Get
        End Property
        
        Public ReadOnly Property F_AffidaCalc3Column() As DataColumn
            Get
                Return Me.dcF_AffidaCalc3
            End Get
        End Property
        
        Public ReadOnly Property F_NumMesMarMax3Column() As DataColumn
            Get
                Return Me.dcF_NumMesMarMax3
            End Get
        End Property
        
        Public ReadOnly Property F_Parent4Column() As DataColumn
            Get
                Return Me.dcF_Parent4
            End Get
        End Property
        
        Public ReadOnly Property F_CodFis4Column() As DataColumn
            Get
                Return Me.dcF_CodFis4
            End Get
        End Property
        
        Public ReadOnly Property F_NumMes4Column() As DataColumn
            Get
                Return Me.dcF_NumMes4
            End Get
        End Property
        
        Public ReadOnly Property F_DetrazCalc4Column() As DataColumn
            Get
                Return Me.dcF_DetrazCalc4
            End Get
        End Property
        
        Public ReadOnly Property F_FlagDetr4Column() As DataColumn
            Get
                Return Me.dcF_FlagDetr4
            End Get
        End Property
        
        Public ReadOnly Property F_AffidaCalc4Column() As DataColumn
            Get
                Return Me.dcF_AffidaCalc4
            End Get
        End Property
        
        Public ReadOnly Property F_NumMesMarMax4Column() As DataColumn
            Get
                Return Me.dcF_NumMesMarMax4
            End Get
        End Property
        
        Public ReadOnly Property F_Parent5Column() As DataColumn
            Get
                Return Me.dcF_Parent5
            End Get
        End Property
        
        Public ReadOnly Property F_CodFis5Column() As DataColumn
            Get
                Return Me.dcF_CodFis5
            End Get
        End Property
        
        Public ReadOnly Property F_NumMes5Column() As DataColumn
            Get
                Return Me.dcF_NumMes5
            End Get
        End Property
        
        Public ReadOnly Property F_DetrazCalc5Column() As DataColumn
            Get
                Return Me.dcF_DetrazCalc5
            End Get
        End Property
        
        Public ReadOnly Property F_FlagDetr5Column() As DataColumn
            Get
                Return Me.dcF_FlagDetr5
            End Get
        End Property
        
        Public ReadOnly Property F_AffidaCalc5Column() As DataColumn
            Get
                Return Me.dcF_AffidaCalc5
            End Get
        End Property
        
        Public ReadOnly Property F_NumMesMarMax5Column() As DataColumn
            Get
                Return Me.dcF_NumMesMarMax5
            End Get
        End Property
        
        Public ReadOnly Property F_Parent6Column() As DataColumn
            Get
                Return Me.dcF_Parent6
            End Get
        End Property
        
        Public ReadOnly Property F_CodFis6Column() As DataColumn
            Get
                Return Me.dcF_CodFis6
            End Get
        End Property
        
        Public ReadOnly Property F_NumMes6Column() As DataColumn
            Get
                Return Me.dcF_NumMes6
            End Get
        End Property
        
        Public ReadOnly Property F_DetrazCalc6Column() As DataColumn
            Get
                Return Me.dcF_DetrazCalc6
            End Get
        End Property
        
        Public ReadOnly Property F_FlagDetr6Column() As DataColumn
            Get
                Return Me.dcF_FlagDetr6
            End Get
        End Property
        
        Public ReadOnly Property F_AffidaCalc6Column() As DataColumn
            Get
                Return Me.dcF_AffidaCalc6
            End Get
        End Property
        
        Public ReadOnly Property F_NumMesMarMax6Column() As DataColumn
            Get
                Return Me.dcF_NumMesMarMax6
            End Get
        End Property
        
        Public ReadOnly Property F_Parent7Column() As DataColumn
            Get
                Return Me.dcF_Parent7
            End Get
        End Property
        
        Public ReadOnly Property F_CodFis7Column() As DataColumn
            Get
                Return Me.dcF_CodFis7
            End Get
        End Property
        
        Public ReadOnly Property F_NumMes7Column() As DataColumn
            Get
                Return Me.dcF_NumMes7
            End Get
        End Property
        
        Public ReadOnly Property F_DetrazCalc7Column() As DataColumn
            Get
                Return Me.dcF_DetrazCalc7
            End Get
        End Property
        
        Public ReadOnly Property F_FlagDetr7Column() As DataColumn
            Get
                Return Me.dcF_FlagDetr7
            End Get
        End Property
        
        Public ReadOnly Property F_AffidaCalc7Column() As DataColumn
            Get
                Return Me.dcF_AffidaCalc7
            End Get
        End Property
        
        Public ReadOnly Property F_NumMesMarMax7Column() As DataColumn
            Get
                Return Me.dcF_NumMesMarMax7
            End Get
        End Property
        
        Public ReadOnly Property F_Parent8Column() As DataColumn
            Get
                Return Me.dcF_Parent8
            End Get
        End Property
        
        Public ReadOnly Property F_CodFis8Column() As DataColumn
            Get
                Return Me.dcF_CodFis8
            End Get
        End Property
        
        Public ReadOnly Property F_NumMes8Column() As DataColumn
            Get
                Return Me.dcF_NumMes8
            End Get
        End Property
        
        Public ReadOnly Property F_DetrazCalc8Column() As DataColumn
            Get
                Return Me.dcF_DetrazCalc8
            End Get
        End Property
        
        Public ReadOnly Property F_FlagDetr8Column() As DataColumn
            Get
                Return Me.dcF_FlagDetr8
            End Get
        End Property
        
        Public ReadOnly Property F_AffidaCalc8Column() As DataColumn
            Get
                Return Me.dcF_AffidaCalc8
            End Get
        End Property
        
        Public ReadOnly Property F_NumMesMarMax8Column() As DataColumn
            Get
                Return Me.dcF_NumMesMarMax8
            End Get
        End Property
        
        Public ReadOnly Property F_Parent9Column() As DataColumn
            Get
                Return Me.dcF_Parent9
            End Get
        End Property
        
        Public ReadOnly Property F_CodFis9Column() As DataColumn
            Get
                Return Me.dcF_CodFis9
            End Get
        End Property
        
        Public ReadOnly Property F_NumMes9Column() As DataColumn
            Get
                Return Me.dcF_NumMes9
            End Get
        End Property
        
        Public ReadOnly Property F_DetrazCalc9Column() As DataColumn
            Get
                Return Me.dcF_DetrazCalc9
            End Get
        End Property
        
        Public ReadOnly Property F_FlagDetr9Column() As DataColumn
            Get
                Return Me.dcF_FlagDetr9
            End Get
        End Property
        
        Public ReadOnly Property F_AffidaCalc9Column() As DataColumn
            Get
                Return Me.dcF_AffidaCalc9
            End Get
        End Property
        
        Public ReadOnly Property F_NumMesMarMax9Column() As DataColumn
            Get
                Return Me.dcF_NumMesMarMax9
            End Get
        End Property
        
        Public ReadOnly Property F_Parent10Column() As DataColumn
            Get
                Return Me.dcF_Parent10
            End Get
        End Property
        
        Public ReadOnly Property F_CodFis10Column() As DataColumn
            Get
                Return Me.dcF_CodFis10
            End Get
        End Property
        
        Public ReadOnly Property F_NumMes10Column() As DataColumn
            Get
                Return Me.dcF_NumMes10
            End Get
        End Property
        
        Public ReadOnly Property F_DetrazCalc10Column() As DataColumn
            Get
                Return Me.dcF_DetrazCalc10
            End Get
        End Property
        
        Public ReadOnly Property F_FlagDetr10Column() As DataColumn
            Get
                Return Me.dcF_FlagDetr10
            End Get
        End Property
        
        Public ReadOnly Property F_AffidaCalc10Column() As DataColumn
            Get
                Return Me.dcF_AffidaCalc10
            End Get
        End Property
        
        Public ReadOnly Property F_NumMesMarMax10Column() As DataColumn
            Get
                Return Me.dcF_NumMesMarMax10
            End Get
        End Property
        
        Public ReadOnly Property F_Parent11Column() As DataColumn
            Get
                Return Me.dcF_Parent11
            End Get
        End Property
        
        Public ReadOnly Property F_CodFis11Column() As DataColumn
            Get
                Return Me.dcF_CodFis11
            End Get
        End Property
        
        Public ReadOnly Property F_NumMes11Column() As DataColumn
            Get
                Return Me.dcF_NumMes11
            End Get
        End Property
        
        Public ReadOnly Property F_DetrazCalc11Column() As DataColumn
            Get
                Return Me.dcF_DetrazCalc11
            End Get
        End Property
        
        Public ReadOnly Property F_FlagDetr11Column() As DataColumn
            Get
                Return Me.dcF_FlagDetr11
            End Get
        End Property
        
        Public ReadOnly Property F_AffidaCalc11Column() As DataColumn
            Get
                Return Me.dcF_AffidaCalc11
            End Get
        End Property
        
        Public ReadOnly Property F_NumMesMarMax11Column() As DataColumn
            Get
                Return Me.dcF_NumMesMarMax11
            End Get
        End Property
        
        Public ReadOnly Property F_Parent12Column() As DataColumn
            Get
                Return Me.dcF_Parent12
            End Get
        End Property
        
        Public ReadOnly Property F_CodFis12Column() As DataColumn
            Get
                Return Me.dcF_CodFis12
            End Get
        End Property
        
        Public ReadOnly Property F_NumMes12Column() As DataColumn
            Get
                Return Me.dcF_NumMes12
            End Get
        End Property
        
        Public ReadOnly Property F_DetrazCalc12Column() As DataColumn
            Get
                Return Me.dcF_DetrazCalc12
            End Get
        End Property
        
        Public ReadOnly Property F_FlagDetr12Column() As DataColumn
            Get
                Return Me.dcF_FlagDetr12
            End Get
        End Property
        
        Public ReadOnly Property F_AffidaCalc12Column() As DataColumn
            Get
                Return Me.dcF_AffidaCalc12
            End Get
        End Property
        
        Public ReadOnly Property F_NumMesMarMax12Column() As DataColumn
            Get
                Return Me.dcF_NumMesMarMax12
            End Get
        End Property
        
        Public ReadOnly Property F_Parent13Column() As DataColumn
            Get
                Return Me.dcF_Parent13
            End Get
        End Property
        
        Public ReadOnly Property F_CodFis13Column() As DataColumn
            Get
                Return Me.dcF_CodFis13
            End Get
        End Property
        
        Public ReadOnly Property F_NumMes13Column() As DataColumn
            Get
                Return Me.dcF_NumMes13
            End Get
        End Property
        
        Public ReadOnly Property F_DetrazCalc13Column() As DataColumn
            Get
                Return Me.dcF_DetrazCalc13
            End Get
        End Property
        
        Public ReadOnly Property F_FlagDetr13Column() As DataColumn
            Get
                Return Me.dcF_FlagDetr13
            End Get
        End Property
        
        Public ReadOnly Property F_AffidaCalc13Column() As DataColumn
            Get
                Return Me.dcF_AffidaCalc13
            End Get
        End Property
        
        Public ReadOnly Property F_NumMesMarMax13Column() As DataColumn
            Get
                Return Me.dcF_NumMesMarMax13
            End Get
        End Property
        
        Public ReadOnly Property F_Parent14Column() As DataColumn
            Get
                Return Me.dcF_Parent14
            End Get
        End Property
        
        Public ReadOnly Property F_CodFis14Column() As DataColumn
            Get
                Return Me.dcF_CodFis14
            End Get
        End Property
        
        Public ReadOnly Property F_NumMes14Column() As DataColumn
            Get
                Return Me.dcF_NumMes14
            End Get
        End Property
        
        Public ReadOnly Property F_DetrazCalc14Column() As DataColumn
            Get
                Return Me.dcF_DetrazCalc14
            End Get
        End Property
        
        Public ReadOnly Property F_FlagDetr14Column() As DataColumn
            Get
                Return Me.dcF_FlagDetr14
            End Get
        End Property
        
        Public ReadOnly Property F_AffidaCalc14Column() As DataColumn
            Get
                Return Me.dcF_AffidaCalc14
            End Get
        End Property
        
        Public ReadOnly Property F_NumMesMarMax14Column() As DataColumn
            Get
                Return Me.dcF_NumMesMarMax14
            End Get
        End Property
        
        Public ReadOnly Property F_Parent15Column() As DataColumn
            Get
                Return Me.dcF_Parent15
            End Get
        End Property
        
        Public ReadOnly Property F_CodFis15Column() As DataColumn
            Get
                Return Me.dcF_CodFis15
            End Get
        End Property
        
        Public ReadOnly Property F_NumMes15Column() As DataColumn
            Get
                Return Me.dcF_NumMes15
            End Get
        End Property
        
        Public ReadOnly Property F_DetrazCalc15Column() As DataColumn
            Get
                Return Me.dcF_DetrazCalc15
            End Get
        End Property
        
        Public ReadOnly Property F_FlagDetr15Column() As DataColumn
            Get
                Return Me.dcF_FlagDetr15
            End Get
        End Property
        
        Public ReadOnly Property F_AffidaCalc15Column() As DataColumn
            Get
                Return Me.dcF_AffidaCalc15
            End Get
        End Property
        
        Public ReadOnly Property F_NumMesMarMax15Column() As DataColumn
            Get
                Return Me.dcF_NumMesMarMax15
            End Get
        End Property
        
        Public ReadOnly Property A_CalcAnnotaColumn() As DataColumn
            Get
                Return Me.dcA_CalcAnnota
            End Get
        End Property
        
        Public ReadOnly Property LD761_RedTempoIndetColumn() As DataColumn
            Get
                Return Me.dcLD761_RedTempoIndet
            End Get
        End Property
        
        Public ReadOnly Property LD762_RedTempoDetColumn() As DataColumn
            Get
                Return Me.dcLD762_RedTempoDet
            End Get
        End Property
        
        Public ReadOnly Property LD763_RedPensColumn() As DataColumn
            Get
                Return Me.dcLD763_RedPens
            End Get
        End Property
        
        Public ReadOnly Property LD764_PensOrfaniColumn() As DataColumn
            Get
                Return Me.dcLD764_PensOrfani
            End Get
        End Property
        
        Public ReadOnly Property LD765_AltRedAssColumn() As DataColumn
            Get
                Return Me.dcLD765_AltRedAss
            End Get
        End Property
        
        Public ReadOnly Property LD766_AssPerConColumn() As DataColumn
            Get
                Return Me.dcLD766_AssPerCon
            End Get
        End Property
        
        Public ReadOnly Property LD721_ReddLavDipColumn() As DataColumn
            Get
                Return Me.dcLD721_ReddLavDip
            End Get
        End Property
        
        Public ReadOnly Property LD723_IndenNonErogColumn() As DataColumn
            Get
                Return Me.dcLD723_IndenNonErog
            End Get
        End Property
        
        Public ReadOnly Property LD726_GiorniLavDipColumn() As DataColumn
            Get
                Return Me.dcLD726_GiorniLavDip
            End Get
        End Property
        
        Public ReadOnly Property LD771_RedTempoIndetColumn() As DataColumn
            Get
                Return Me.dcLD771_RedTempoIndet
            End Get
        End Property
        
        Public ReadOnly Property LD772_RedTempoDetColumn() As DataColumn
            Get
                Return Me.dcLD772_RedTempoDet
            End Get
        End Property
        
        Public ReadOnly Property LD773_RedPensColumn() As DataColumn
            Get
                Return Me.dcLD773_RedPens
            End Get
        End Property
        
        Public ReadOnly Property LD774_AltRedAssColumn() As DataColumn
            Get
                Return Me.dcLD774_AltRedAss
            End Get
        End Property
        
        Public ReadOnly Property LD775_AssPerConColumn() As DataColumn
            Get
                Return Me.dcLD775_AssPerCon
            End Get
        End Property
        
        Public ReadOnly Property LA_TipoCertColumn() As DataColumn
            Get
                Return Me.dcLA_TipoCert
            End Get
        End Property
        
        Public ReadOnly Property LA1_CodCausPagColumn() As DataColumn
            Get
                Return Me.dcLA1_CodCausPag
            End Get
        End Property
        
        Public ReadOnly Property LA2_AnnoColumn() As DataColumn
            Get
                Return Me.dcLA2_Anno
            End Get
        End Property
        
        Public ReadOnly Property LA3_AnticipazioneColumn() As DataColumn
            Get
                Return Me.dcLA3_Anticipazione
            End Get
        End Property
        
        Public ReadOnly Property LA4_AmmLordoColumn() As DataColumn
            Get
                Return Me.dcLA4_AmmLordo
            End Get
        End Property
        
        Public ReadOnly Property LA5_NoSogConvColumn() As DataColumn
            Get
                Return Me.dcLA5_NoSogConv
            End Get
        End Property
        
        Public ReadOnly Property LA8_ImponRitColumn() As DataColumn
            Get
                Return Me.dcLA8_ImponRit
            End Get
        End Property
        
        Public ReadOnly Property LA9_ImpRitAccColumn() As DataColumn
            Get
                Return Me.dcLA9_ImpRitAcc
            End Get
        End Property
        
        Public ReadOnly Property LA10_ImpRitImpColumn() As DataColumn
            Get
                Return Me.dcLA10_ImpRitImp
            End Get
        End Property
        
        Public ReadOnly Property LA11_RitSospColumn() As DataColumn
            Get
                Return Me.dcLA11_RitSosp
            End Get
        End Property
        
        Public ReadOnly Property LA12_AddRegAccColumn() As DataColumn
            Get
                Return Me.dcLA12_AddRegAcc
            End Get
        End Property
        
        Public ReadOnly Property LA13_AddRegImpColumn() As DataColumn
            Get
                Return Me.dcLA13_AddRegImp
            End Get
        End Property
        
        Public ReadOnly Property LA14_AddRegSosColumn() As DataColumn
            Get
                Return Me.dcLA14_AddRegSos
            End Get
        End Property
        
        Public ReadOnly Property LA15_AddComAccColumn() As DataColumn
            Get
                Return Me.dcLA15_AddComAcc
            End Get
        End Property
        
        Public ReadOnly Property LA16_AddComImpColumn() As DataColumn
            Get
                Return Me.dcLA16_AddComImp
            End Get
        End Property
        
        Public ReadOnly Property LA17_AddComSosColumn() As DataColumn
            Get
                Return Me.dcLA17_AddComSos
            End Get
        End Property
        
        Public ReadOnly Property LA18_ImpAnnPreColumn() As DataColumn
            Get
                Return Me.dcLA18_ImpAnnPre
            End Get
        End Property
        
        Public ReadOnly Property LA19_RitOpAnnPreColumn() As DataColumn
            Get
                Return Me.dcLA19_RitOpAnnPre
            End Get
        End Property
        
        Public ReadOnly Property LA20_SpeseRimbColumn() As DataColumn
            Get
                Return Me.dcLA20_SpeseRimb
            End Get
        End Property
        
        Public ReadOnly Property LA21_RitenRimbColumn() As DataColumn
            Get
                Return Me.dcLA21_RitenRimb
            End Get
        End Property
        
        Public ReadOnly Property LA22_SomRestNetRitColumn() As DataColumn
            Get
                Return Me.dcLA22_SomRestNetRit
            End Get
        End Property
        
        Public ReadOnly Property LA41_SomPDataFallColumn() As DataColumn
            Get
                Return Me.dcLA41_SomPDataFall
            End Get
        End Property
        
        Public ReadOnly Property LA42_SomCurFallColumn() As DataColumn
            Get
                Return Me.dcLA42_SomCurFall
            End Get
        End Property
        
        Public ReadOnly Property LA71_CodFisColumn() As DataColumn
            Get
                Return Me.dcLA71_CodFis
            End Get
        End Property
        
        Public ReadOnly Property LA72_CodFisColumn() As DataColumn
            Get
                Return Me.dcLA72_CodFis
            End Get
        End Property
        
        Public ReadOnly Property LA73_CodFisColumn() As DataColumn
            Get
                Return Me.dcLA73_CodFis
            End Get
        End Property
        
        Public ReadOnly Property CalcTipoOpColumn() As DataColumn
            Get
                Return Me.dcCalcTipoOp
            End Get
        End Property
        
        Public ReadOnly Property T_TipoOpColumn() As DataColumn
            Get
                Return Me.dcT_TipoOp
            End Get
        End Property
        
        Public ReadOnly Property T_CULavDipGiaScaTelColumn() As DataColumn
            Get
                Return Me.dcT_CULavDipGiaScaTel
            End Get
        End Property
        
        Public ReadOnly Property T_CULavAutGiaScaTelColumn() As DataColumn
            Get
                Return Me.dcT_CULavAutGiaScaTel
            End Get
        End Property
        
        Public ReadOnly Property T_CULocBreGiaScaTelColumn() As DataColumn
            Get
                Return Me.dcT_CULocBreGiaScaTel
            End Get
        End Property
        
        Public ReadOnly Property T_CUGiaScaTelColumn() As DataColumn
            Get
                Return Me.dcT_CUGiaScaTel
            End Get
        End Property
        
        Public ReadOnly Property T_CUNumProtTelLD1Column() As DataColumn
            Get
                Return Me.dcT_CUNumProtTelLD1
            End Get
        End Property
        
        Public ReadOnly Property T_CUNumProtTelLD2Column() As DataColumn
            Get
                Return Me.dcT_CUNumProtTelLD2
            End Get
        End Property
        
        Public ReadOnly Property T_CUNumProtTelLA1Column() As DataColumn
            Get
                Return Me.dcT_CUNumProtTelLA1
            End Get
        End Property
        
        Public ReadOnly Property T_CUNumProtTelLA2Column() As DataColumn
            Get
                Return Me.dcT_CUNumProtTelLA2
            End Get
        End Property
        
        Public ReadOnly Property T_CUNumProtTelLB1Column() As DataColumn
            Get
                Return Me.dcT_CUNumProtTelLB1
            End Get
        End Property
        
        Public ReadOnly Property T_CUNumProtTelLB2Column() As DataColumn
            Get
                Return Me.dcT_CUNumProtTelLB2
            End Get
        End Property
        
        Public ReadOnly Property T_CUNumProtTelColumn() As DataColumn
            Get
                Return Me.dcT_CUNumProtTel
            End Get
        End Property
        
        Public ReadOnly Property T_NumProtTelLavDip1Column() As DataColumn
            Get
                Return Me.dcT_NumProtTelLavDip1
            End Get
        End Property
        
        Public ReadOnly Property T_NumProtTelLavDip2Column() As DataColumn
            Get
                Return Me.dcT_NumProtTelLavDip2
            End Get
        End Property
        
        Public ReadOnly Property T_CertNoAdELavDipColumn() As DataColumn
            Get
                Return Me.dcT_CertNoAdELavDip
            End Get
        End Property
        
        Public ReadOnly Property T_CertScarLavDipColumn() As DataColumn
            Get
                Return Me.dcT_CertScarLavDip
            End Get
        End Property
        
        Public ReadOnly Property T_NumProtTelLavAut1Column() As DataColumn
            Get
                Return Me.dcT_NumProtTelLavAut1
            End Get
        End Property
        
        Public ReadOnly Property T_NumProtTelLavAut2Column() As DataColumn
            Get
                Return Me.dcT_NumProtTelLavAut2
            End Get
        End Property
        
        Public ReadOnly Property T_CertNoAdELavAutColumn() As DataColumn
            Get
                Return Me.dcT_CertNoAdELavAut
            End Get
        End Property
        
        Public ReadOnly Property T_CertScarLavAutColumn() As DataColumn
            Get
                Return Me.dcT_CertScarLavAut
            End Get
        End Property
        
        Public ReadOnly Property T_NumProtTelLocBre1Column() As DataColumn
            Get
                Return Me.dcT_NumProtTelLocBre1
            End Get
        End Property
        
        Public ReadOnly Property T_NumProtTelLocBre2Column() As DataColumn
            Get
                Return Me.dcT_NumProtTelLocBre2
            End Get
        End Property
        
        Public ReadOnly Property T_CertNoAdELocBreColumn() As DataColumn
            Get
                Return Me.dcT_CertNoAdELocBre
            End Get
        End Property
        
        Public ReadOnly Property T_CertScarLocBreColumn() As DataColumn
            Get
                Return Me.dcT_CertScarLocBre
            End Get
        End Property
        
        Public ReadOnly Property EMailColumn() As DataColumn
            Get
                Return Me.dcEMail
            End Get
        End Property
        
        Public ReadOnly Property NonInviareMailColumn() As DataColumn
            Get
                Return Me.dcNonInviareMail
            End Get
        End Property
        
        Public ReadOnly Property MailInviataCUColumn() As DataColumn
            Get
                Return Me.dcMailInviataCU
            End Get
        End Property
        
        Public ReadOnly Property MailInviataCUSintColumn() As DataColumn
            Get
                Return Me.dcMailInviataCUSint
            End Get
        End Property
        
        Public ReadOnly Property NumModCULavDipColumn() As DataColumn
            Get
                Return Me.dcNumModCULavDip
            End Get
        End Property
        
        Public ReadOnly Property NumModCULavAutColumn() As DataColumn
            Get
                Return Me.dcNumModCULavAut
            End Get
        End Property
        
        Public ReadOnly Property NumModCULocBreColumn() As DataColumn
            Get
                Return Me.dcNumModCULocBre
            End Get
        End Property
        
        Public ReadOnly Property NumModCULavDipSintColumn() As DataColumn
            Get
                Return Me.dcNumModCULavDipSint
            End Get
        End Property
        
        Public ReadOnly Property NumModCULavAutSintColumn() As DataColumn
            Get
                Return Me.dcNumModCULavAutSint
            End Get
        End Property
        
        Public ReadOnly Property NumModCULocBreSintColumn() As DataColumn
            Get
                Return Me.dcNumModCULocBreSint
            End Get
        End Property
        
        Public ReadOnly Property StampataColumn() As DataColumn
            Get
                Return Me.dcStampata
            End Get
        End Property
        
        Public ReadOnly Property StampataSintColumn() As DataColumn
            Get
                Return Me.dcStampataSint
            End Get
        End Property
        
        Public ReadOnly Property StampataOrdSintColumn() As DataColumn
            Get
                Return Me.dcStampataOrdSint
            End Get
        End Property
        
        Public ReadOnly Property StaSchedaColumn() As DataColumn
            Get
                Return Me.dcStaScheda
            End Get
        End Property
        
        Public ReadOnly Property DataVarCUColumn() As DataColumn
            Get
                Return Me.dcDataVarCU
            End Get
        End Property
        
        Public ReadOnly Property OraVarCUColumn() As DataColumn
            Get
                Return Me.dcOraVarCU
            End Get
        End Property
        
        Public ReadOnly Property SiglaOpVarCUColumn() As DataColumn
            Get
                Return Me.dcSiglaOpVarCU
            End Get
        End Property
        
        Public ReadOnly Property DataStaCUColumn() As DataColumn
            Get
                Return Me.dcDataStaCU
            End Get
        End Property
        
        Public ReadOnly Property OraStaCUColumn() As DataColumn
            Get
                Return Me.dcOraStaCU
            End Get
        End Property
        
        Public ReadOnly Property SiglaOpStaCUColumn() As DataColumn
            Get
                Return Me.dcSiglaOpStaCU
            End Get
        End Property
        
        Public ReadOnly Property NumMod049Column() As DataColumn
            Get
                Return Me.dcNumMod049
            End Get
        End Property
        
        Public ReadOnly Property NumMod051Column() As DataColumn
            Get
                Return Me.dcNumMod051
            End Get
        End Property
        
        Public ReadOnly Property NumMod052Column() As DataColumn
            Get
                Return Me.dcNumMod052
            End Get
        End Property
        
        Public ReadOnly Property NumMod053Column() As DataColumn
            Get
                Return Me.dcNumMod053
            End Get
        End Property
        
        Public ReadOnly Property NumMod054Column() As DataColumn
            Get
                Return Me.dcNumMod054
            End Get
        End Property
        
        Public ReadOnly Property NumMod054SinteticoColumn() As DataColumn
            Get
                Return Me.dcNumMod054Sintetico
            End Get
        End Property
        
        Public ReadOnly Property NumMod055Column() As DataColumn
            Get
                Return Me.dcNumMod055
            End Get
        End Property
        
        Public ReadOnly Property NumMod057Column() As DataColumn
            Get
                Return Me.dcNumMod057
            End Get
        End Property
        
        Public ReadOnly Property NumMod058Column() As DataColumn
            Get
                Return Me.dcNumMod058
            End Get
        End Property
        
        Public ReadOnly Property NumMod036Column() As DataColumn
            Get
                Return Me.dcNumMod036
            End Get
        End Property
        
        Public ReadOnly Property NumMod036SinteticoColumn() As DataColumn
            Get
                Return Me.dcNumMod036Sintetico
            End Get
        End Property
        
        Public ReadOnly Property NumMod056Column() As DataColumn
            Get
                Return Me.dcNumMod056
            End Get
        End Property
        
        Public ReadOnly Property NumMod059Column() As DataColumn
            Get
                Return Me.dcNumMod059
            End Get
        End Property
        
        Public ReadOnly Property NumMod060Column() As DataColumn
            Get
                Return Me.dcNumMod060
            End Get
        End Property
        
        Public ReadOnly Property NumMod060SinteticoColumn() As DataColumn
            Get
                Return Me.dcNumMod060Sintetico
            End Get
        End Property
        
        Public ReadOnly Property NumMod043Column() As DataColumn
            Get
                Return Me.dcNumMod043
            End Get
        End Property
        
        Public ReadOnly Property NumMod044Column() As DataColumn
            Get
                Return Me.dcNumMod044
            End Get
        End Property
        
        Public ReadOnly Property NumMod045Column() As DataColumn
            Get
                Return Me.dcNumMod045
            End Get
        End Property
        
        Public ReadOnly Property NumMod046Column() As DataColumn
            Get
                Return Me.dcNumMod046
            End Get
        End Property
        
        Public ReadOnly Property NumMod047Column() As DataColumn
            Get
                Return Me.dcNumMod047
            End Get
        End Property
        
        Public ReadOnly Property NumMod048Column() As DataColumn
            Get
                Return Me.dcNumMod048
            End Get
        End Property
        
        Public ReadOnly Property NumMod061Column() As DataColumn
            Get
                Return Me.dcNumMod061
            End Get
        End Property
        
        Public ReadOnly Property NumMod062Column() As DataColumn
            Get
                Return Me.dcNumMod062
            End Get
        End Property
        
        Public ReadOnly Property NumMod063Column() As DataColumn
            Get
                Return Me.dcNumMod063
            End Get
        End Property
        
        Public ReadOnly Property NumMod064Column() As DataColumn
            Get
                Return Me.dcNumMod064
            End Get
        End Property
        
        Public ReadOnly Property NumMod065Column() As DataColumn
            Get
                Return Me.dcNumMod065
            End Get
        End Property
        
        Public ReadOnly Property NumMod066Column() As DataColumn
            Get
                Return Me.dcNumMod066
            End Get
        End Property
        
        Public ReadOnly Property NumMod067Column() As DataColumn
            Get
                Return Me.dcNumMod067
            End Get
        End Property
        
        Public ReadOnly Property NumMod068Column() As DataColumn
            Get
                Return Me.dcNumMod068
            End Get
        End Property
        
        Public ReadOnly Property NumMod069Column() As DataColumn
            Get
                Return Me.dcNumMod069
            End Get
        End Property
        
        Public ReadOnly Property NumMod071Column() As DataColumn
            Get
                Return Me.dcNumMod071
            End Get
        End Property
        
        Public ReadOnly Property NumMod072Column() As DataColumn
            Get
                Return Me.dcNumMod072
            End Get
        End Property
        
        Public ReadOnly Property NumMod072SinteticoColumn() As DataColumn
            Get
                Return Me.dcNumMod072Sintetico
            End Get
        End Property
        
    End Class
    
End Class
