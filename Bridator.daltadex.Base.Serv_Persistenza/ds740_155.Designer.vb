Option Strict Off
Option Explicit On

Partial Public Class ds740_155
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_155DataTable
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
        
        Public ReadOnly Property ChiavePadreDicColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChiavePadreDic
            End Get
        End Property
        
        Public ReadOnly Property ChiavePadreCustomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChiavePadreCustom
            End Get
        End Property
        
        Public ReadOnly Property ChiaveCustomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChiaveCustom
            End Get
        End Property
        
        Public ReadOnly Property TipoInsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTipoIns
            End Get
        End Property
        
        Public ReadOnly Property Calc_AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCalc_A
            End Get
        End Property
        
        Public ReadOnly Property A_Calc_07Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcA_Calc_07
            End Get
        End Property
        
        Public ReadOnly Property A_Calc_08Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcA_Calc_08
            End Get
        End Property
        
        Public ReadOnly Property A_Calc_09Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcA_Calc_09
            End Get
        End Property
        
        Public ReadOnly Property A_Calc_10Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcA_Calc_10
            End Get
        End Property
        
        Public ReadOnly Property A_Calc_11Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcA_Calc_11
            End Get
        End Property
        
        Public ReadOnly Property A_Imp_07Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcA_Imp_07
            End Get
        End Property
        
        Public ReadOnly Property A_Imp_08Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcA_Imp_08
            End Get
        End Property
        
        Public ReadOnly Property A_Imp_09Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcA_Imp_09
            End Get
        End Property
        
        Public ReadOnly Property A_Imp_10Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcA_Imp_10
            End Get
        End Property
        
        Public ReadOnly Property A_Imp_11Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcA_Imp_11
            End Get
        End Property
        
        Public ReadOnly Property A_Plus_11Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcA_Plus_11
            End Get
        End Property
        
        Public ReadOnly Property A_Plus_12Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcA_Plus_12
            End Get
        End Property
        
        Public ReadOnly Property A_Plus_13Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcA_Plus_13
            End Get
        End Property
        
        Public ReadOnly Property A_Plus_14Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcA_Plus_14
            End Get
        End Property
        
        Public ReadOnly Property A_Plus_15Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcA_Plus_15
            End Get
        End Property
        
        Public ReadOnly Property Calc_A_07Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCalc_A_07
            End Get
        End Property
        
        Public ReadOnly Property A_07_11Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcA_07_11
            End Get
        End Property
        
        Public ReadOnly Property Calc_A_08Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCalc_A_08
            End Get
        End Property
        
        Public ReadOnly Property A_08_11Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcA_08_11
            End Get
        End Property
        
        Public ReadOnly Property A_08_12Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcA_08_12
            End Get
        End Property
        
        Public ReadOnly Property Calc_A_09Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCalc_A_09
            End Get
        End Property
        
        Public ReadOnly Property A_09_11Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcA_09_11
            End Get
        End Property
        
        Public ReadOnly Property A_09_12Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcA_09_12
            End Get
        End Property
        
        Public ReadOnly Property A_09_13Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcA_09_13
            End Get
        End Property
        
        Public ReadOnly Property Calc_A_10Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCalc_A_10
            End Get
        End Property
        
        Public ReadOnly Property A_10_11Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcA_10_11
            End Get
        End Property
        
        Public ReadOnly Property A_10_12Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcA_10_12
            End Get
        End Property
        
        Public ReadOnly Property A_10_13Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcA_10_13
            End Get
        End Property
        
        Public ReadOnly Property A_10_14Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcA_10_14
            End Get
        End Property
        
        Public ReadOnly Property Calc_A_11Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCalc_A_11
            End Get
        End Property
        
        Public ReadOnly Property A_11_11Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcA_11_11
            End Get
        End Property
        
        Public ReadOnly Property A_11_12Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcA_11_12
            End Get
        End Property
        
        Public ReadOnly Property A_11_13Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcA_11_13
            End Get
        End Property
        
        Public ReadOnly Property A_11_14Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcA_11_14
            End Get
        End Property
        
        Public ReadOnly Property A_11_15Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcA_11_15
            End Get
        End Property
        
        Public ReadOnly Property A_Tot_11Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcA_Tot_11
            End Get
        End Property
        
        Public ReadOnly Property A_Tot_12Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcA_Tot_12
            End Get
        End Property
        
        Public ReadOnly Property A_Tot_13Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcA_Tot_13
            End Get
        End Property
        
        Public ReadOnly Property A_Tot_14Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcA_Tot_14
            End Get
        End Property
        
        Public ReadOnly Property A_Tot_15Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcA_Tot_15
            End Get
        End Property
        
        Public ReadOnly Property A_Annota1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcA_Annota1
            End Get
        End Property
        
        Public ReadOnly Property A_Annota2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcA_Annota2
            End Get
        End Property
        
        Public ReadOnly Property Calc_BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCalc_B
            End Get
        End Property
        
        Public ReadOnly Property B_Calc_07Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcB_Calc_07
            End Get
        End Property
        
        Public ReadOnly Property B_Calc_08Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcB_Calc_08
            End Get
        End Property
        
        Public ReadOnly Property B_Calc_09Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcB_Calc_09
            End Get
        End Property
        
        Public ReadOnly Property B_Calc_10Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcB_Calc_10
            End Get
        End Property
        
        Public ReadOnly Property B_Calc_11Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcB_Calc_11
            End Get
        End Property
        
        Public ReadOnly Property B_Imp_07Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcB_Imp_07
            End Get
        End Property
        
        Public ReadOnly Property B_Imp_08Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcB_Imp_08
            End Get
        End Property
        
        Public ReadOnly Property B_Imp_09Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcB_Imp_09
            End Get
        End Property
        
        Public ReadOnly Property B_Imp_10Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcB_Imp_10
            End Get
        End Property
        
        Public ReadOnly Property B_Imp_11Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcB_Imp_11
            End Get
        End Property
        
        Public ReadOnly Property B_Plus_11Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcB_Plus_11
            End Get
        End Property
        
        Public ReadOnly Property B_Plus_12Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcB_Plus_12
            End Get
        End Property
        
        Public ReadOnly Property B_Plus_13Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcB_Plus_13
            End Get
        End Property
        
        Public ReadOnly Property B_Plus_14Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcB_Plus_14
            End Get
        End Property
        
        Public ReadOnly Property B_Plus_15Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcB_Plus_15
            End Get
        End Property
        
        Public ReadOnly Property Calc_B_07Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCalc_B_07
            End Get
        End Property
        
        Public ReadOnly Property B_07_11Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcB_07_11
            End Get
        End Property
        
        Public ReadOnly Property Calc_B_08Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCalc_B_08
            End Get
        End Property
        
        Public ReadOnly Property B_08_11Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcB_08_11
            End Get
        End Property
        
        Public ReadOnly Property B_08_12Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcB_08_12
            End Get
        End Property
        
        Public ReadOnly Property Calc_B_09Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCalc_B_09
            End Get
        End Property
        
        Public ReadOnly Property B_09_11Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcB_09_11
            End Get
        End Property
        
        Public ReadOnly Property B_09_12Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcB_09_12
            End Get
        End Property
        
        Public ReadOnly Property B_09_13Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcB_09_13
            End Get
        End Property
        
        Public ReadOnly Property Calc_B_10Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCalc_B_10
            End Get
        End Property
        
        Public ReadOnly Property B_10_11Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcB_10_11
            End Get
        End Property
        
        Public ReadOnly Property B_10_12Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcB_10_12
            End Get
        End Property
        
        Public ReadOnly Property B_10_13Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcB_10_13
            End Get
        End Property
        
        Public ReadOnly Property B_10_14Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcB_10_14
            End Get
        End Property
        
        Public ReadOnly Property Calc_B_11Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCalc_B_11
            End Get
        End Property
        
        Public ReadOnly Property B_11_11Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcB_11_11
            End Get
        End Property
        
        Public ReadOnly Property B_11_12Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcB_11_12
            End Get
        End Property
        
        Public ReadOnly Property B_11_13Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcB_11_13
            End Get
        End Property
        
        Public ReadOnly Property B_11_14Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcB_11_14
            End Get
        End Property
        
        Public ReadOnly Property B_11_15Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcB_11_15
            End Get
        End Property
        
        Public ReadOnly Property B_Tot_11Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcB_Tot_11
            End Get
        End Property
        
        Public ReadOnly Property B_Tot_12Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcB_Tot_12
            End Get
        End Property
        
        Public ReadOnly Property B_Tot_13Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcB_Tot_13
            End Get
        End Property
        
        Public ReadOnly Property B_Tot_14Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcB_Tot_14
            End Get
        End Property
        
        Public ReadOnly Property B_Tot_15Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcB_Tot_15
            End Get
        End Property
        
        Public ReadOnly Property B_Annota1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcB_Annota1
            End Get
        End Property
        
        Public ReadOnly Property B_Annota2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcB_Annota2
            End Get
        End Property
        
        Public ReadOnly Property Calc_CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCalc_C
            End Get
        End Property
        
        Public ReadOnly Property C_GGPeriodo_06Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_GGPeriodo_06
            End Get
        End Property
        
        Public ReadOnly Property C_GGAnnoSol_06Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_GGAnnoSol_06
            End Get
        End Property
        
        Public ReadOnly Property C_GGPeriodo_07Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_GGPeriodo_07
            End Get
        End Property
        
        Public ReadOnly Property C_GGAnnoSol_07Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_GGAnnoSol_07
            End Get
        End Property
        
        Public ReadOnly Property C_GGPeriodo_08Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_GGPeriodo_08
            End Get
        End Property
        
        Public ReadOnly Property C_GGAnnoSol_08Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_GGAnnoSol_08
            End Get
        End Property
        
        Public ReadOnly Property C_GGPeriodo_09Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_GGPeriodo_09
            End Get
        End Property
        
        Public ReadOnly Property C_GGAnnoSol_09Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_GGAnnoSol_09
            End Get
        End Property
        
        Public ReadOnly Property C_GGPeriodo_10Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_GGPeriodo_10
            End Get
        End Property
        
        Public ReadOnly Property C_GGAnnoSol_10Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_GGAnnoSol_10
            End Get
        End Property
        
        Public ReadOnly Property C_GGPeriodo_11Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_GGPeriodo_11
            End Get
        End Property
        
        Public ReadOnly Property C_GGAnnoSol_11Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_GGAnnoSol_11
            End Get
        End Property
        
        Public ReadOnly Property C_Cos5_06Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_Cos5_06
            End Get
        End Property
        
        Public ReadOnly Property C_Spe5_06Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_Spe5_06
            End Get
        End Property
        
        Public ReadOnly Property C_Ded5_06Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_Ded5_06
            End Get
        End Property
        
        Public ReadOnly Property C_Res5_06Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_Res5_06
            End Get
        End Property
        
        Public ReadOnly Property C_Cos11_06Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_Cos11_06
            End Get
        End Property
        
        Public ReadOnly Property C_Spe11_06Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_Spe11_06
            End Get
        End Property
        
        Public ReadOnly Property C_Ded11_06Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_Ded11_06
            End Get
        End Property
        
        Public ReadOnly Property C_Res11_06Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_Res11_06
            End Get
        End Property
        
        Public ReadOnly Property C_Cos15_06Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_Cos15_06
            End Get
        End Property
        
        Public ReadOnly Property C_Spe15_06Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_Spe15_06
            End Get
        End Property
        
        Public ReadOnly Property C_Ded15_06Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_Ded15_06
            End Get
        End Property
        
        Public ReadOnly Property C_Res15_06Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_Res15_06
            End Get
        End Property
        
        Public ReadOnly Property C_Cos25_06Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_Cos25_06
            End Get
        End Property
        
        Public ReadOnly Property C_Spe25_06Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_Spe25_06
            End Get
        End Property
        
        Public ReadOnly Property C_Ded25_06Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_Ded25_06
            End Get
        End Property
        
        Public ReadOnly Property C_Res25_06Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_Res25_06
            End Get
        End Property
        
        Public ReadOnly Property C_Cos5_07Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_Cos5_07
            End Get
        End Property
        
        Public ReadOnly Property C_Spe5_07Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_Spe5_07
            End Get
        End Property
        
        Public ReadOnly Property C_Ded5_07Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_Ded5_07
            End Get
        End Property
        
        Public ReadOnly Property C_Res5_07Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_Res5_07
            End Get
        End Property
        
        Public ReadOnly Property C_Cos11_07Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_Cos11_07
            End Get
        End Property
        
        Public ReadOnly Property C_Spe11_07Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_Spe11_07
            End Get
        End Property
        
        Public ReadOnly Property C_Ded11_07Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_Ded11_07
            End Get
        End Property
        
        Public ReadOnly Property C_Res11_07Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_Res11_07
            End Get
        End Property
        
        Public ReadOnly Property C_Cos15_07Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_Cos15_07
            End Get
        End Property
        
        Public ReadOnly Property C_Spe15_07Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_Spe15_07
            End Get
        End Property
        
        Public ReadOnly Property C_Ded15_07Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_Ded15_07
            End Get
        End Property
        
        Public ReadOnly Property C_Res15_07Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_Res15_07
            End Get
        End Property
        
        Public ReadOnly Property C_Cos25_07Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_Cos25_07
            End Get
        End Property
        
        Public ReadOnly Property C_Spe25_07Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_Spe25_07
            End Get
        End Property
        
        Public ReadOnly Property C_Ded25_07Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_Ded25_07
            End Get
        End Property
        
        Public ReadOnly Property C_Res25_07Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_Res25_07
            End Get
        End Property
        
        Public ReadOnly Property C_Cos5_08Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_Cos5_08
            End Get
        End Property
        
        Public ReadOnly Property C_Spe5_08Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_Spe5_08
            End Get
        End Property
        
        Public ReadOnly Property C_Ded5_08Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_Ded5_08
            End Get
        End Property
        
        Public ReadOnly Property C_Res5_08Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_Res5_08
            End Get
        End Property
        
        Public ReadOnly Property C_Cos11_08Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_Cos11_08
            End Get
        End Property
        
        Public ReadOnly Property C_Spe11_08Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_Spe11_08
            End Get
        End Property
        
        Public ReadOnly Property C_Ded11_08Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_Ded11_08
            End Get
        End Property
        
        Public ReadOnly Property C_Res11_08Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_Res11_08
            End Get
        End Property
        
        Public ReadOnly Property C_Cos15_08Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_Cos15_08
            End Get
        End Property
        
        Public ReadOnly Property C_Spe15_08Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_Spe15_08
            End Get
        End Property
        
        Public ReadOnly Property C_Ded15_08Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_Ded15_08
            End Get
        End Property
        
        Public ReadOnly Property C_Res15_08Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_Res15_08
            End Get
        End Property
        
        Public ReadOnly Property C_Cos25_08Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_Cos25_08
            End Get
        End Property
        
        Public ReadOnly Property C_Spe25_08Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_Spe25_08
            End Get
        End Property
        
        Public ReadOnly Property C_Ded25_08Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_Ded25_08
            End Get
        End Property
        
        Public ReadOnly Property C_Res25_08Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_Res25_08
            End Get
        End Property
        
        Public ReadOnly Property C_Cos5_09Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_Cos5_09
            End Get
        End Property
        
        Public ReadOnly Property C_Spe5_09Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_Spe5_09
            End Get
        End Property
        
        Public ReadOnly Property C_Ded5_09Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_Ded5_09
            End Get
        End Property
        
        Public ReadOnly Property C_Res5_09Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_Res5_09
            End Get
        End Property
        
        Public ReadOnly Property C_Cos11_09Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_Cos11_09
            End Get
        End Property
        
        Public ReadOnly Property C_Spe11_09Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_Spe11_09
            End Get
        End Property
        
        Public ReadOnly Property C_Ded11_09Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_Ded11_09
            End Get
        End Property
        
        Public ReadOnly Property C_Res11_09Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_Res11_09
            End Get
        End Property
        
        Public ReadOnly Property C_Cos15_09Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_Cos15_09
            End Get
        End Property
        
        Public ReadOnly Property C_Spe15_09Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_Spe15_09
            End Get
        End Property
        
        Public ReadOnly Property C_Ded15_09Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_Ded15_09
            End Get
        End Property
        
        Public ReadOnly Property C_Res15_09Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_Res15_09
            End Get
        End Property
        
        Public ReadOnly Property C_Cos25_09Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_Cos25_09
            End Get
        End Property
        
        Public ReadOnly Property C_Spe25_09Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_Spe25_09
            End Get
        End Property
        
        Public ReadOnly Property C_Ded25_09Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_Ded25_09
            End Get
        End Property
        
        Public ReadOnly Property C_Res25_09Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_Res25_09
            End Get
        End Property
        
        Public ReadOnly Property C_Cos5_10Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_Cos5_10
            End Get
        End Property
        
        Public ReadOnly Property C_Spe5_10Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_Spe5_10
            End Get
        End Property
        
        Public ReadOnly Property C_Ded5_10Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_Ded5_10
            End Get
        End Property
        
        Public ReadOnly Property C_Res5_10Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_Res5_10
            End Get
        End Property
        
        Public ReadOnly Property C_Cos11_10Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_Cos11_10
            End Get
        End Property
        
        Public ReadOnly Property C_Spe11_10Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_Spe11_10
            End Get
        End Property
        
        Public ReadOnly Property C_Ded11_10Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_Ded11_10
            End Get
        End Property
        
        Public ReadOnly Property C_Res11_10Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_Res11_10
            End Get
        End Property
        
        Public ReadOnly Property C_Cos15_10Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_Cos15_10
            End Get
        End Property
        
        Public ReadOnly Property C_Spe15_10Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_Spe15_10
            End Get
        End Property
        
        Public ReadOnly Property C_Ded15_10Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_Ded15_10
            End Get
        End Property
        
        Public ReadOnly Property C_Res15_10Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_Res15_10
            End Get
        End Property
        
        Public ReadOnly Property C_Cos25_10Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_Cos25_10
            End Get
        End Property
        
        Public ReadOnly Property C_Spe25_10Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_Spe25_10
            End Get
        End Property
        
        Public ReadOnly Property C_Ded25_10Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_Ded25_10
            End Get
        End Property
        
        Public ReadOnly Property C_Res25_10Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_Res25_10
            End Get
        End Property
        
        Public ReadOnly Property C_Cos5_11Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_Cos5_11
            End Get
        End Property
        
        Public ReadOnly Property C_Spe5_11Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_Spe5_11
            End Get
        End Property
        
        Public ReadOnly Property C_Ded5_11Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_Ded5_11
            End Get
        End Property
        
        Public ReadOnly Property C_Res5_11Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_Res5_11
            End Get
        End Property
        
        Public ReadOnly Property C_Cos11_11Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_Cos11_11
            End Get
        End Property
        
        Public ReadOnly Property C_Spe11_11Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_Spe11_11
            End Get
        End Property
        
        Public ReadOnly Property C_Ded11_11Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_Ded11_11
            End Get
        End Property
        
        Public ReadOnly Property C_Res11_11Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_Res11_11
            End Get
        End Property
        
        Public ReadOnly Property C_Cos15_11Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_Cos15_11
            End Get
        End Property
        
        Public ReadOnly Property C_Spe15_11Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_Spe15_11
            End Get
        End Property
        
        Public ReadOnly Property C_Ded15_11Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_Ded15_11
            End Get
        End Property
        
        Public ReadOnly Property C_Res15_11Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_Res15_11
            End Get
        End Property
        
        Public ReadOnly Property C_Cos25_11Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_Cos25_11
            End Get
        End Property
        
        Public ReadOnly Property C_Spe25_11Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_Spe25_11
            End Get
        End Property
        
        Public ReadOnly Property C_Ded25_11Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_Ded25_11
            End Get
        End Property
        
        Public ReadOnly Property C_Res25_11Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_Res25_11
            End Get
        End Property
        
        Public ReadOnly Property Calc_C_07Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCalc_C_07
            End Get
        End Property
        
        Public ReadOnly Property Calc_C_08Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCalc_C_08
            End Get
        End Property
        
        Public ReadOnly Property Calc_C_09Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCalc_C_09
            End Get
        End Property
        
        Public ReadOnly Property Calc_C_10Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCalc_C_10
            End Get
        End Property
        
        Public ReadOnly Property Calc_C_11Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCalc_C_11
            End Get
        End Property
        
        Public ReadOnly Property Calc_C_12Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCalc_C_12
            End Get
        End Property
        
        Public ReadOnly Property C_Plus_11Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_Plus_11
            End Get
        End Property
        
        Public ReadOnly Property C_Plus_12Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_Plus_12
            End Get
        End Property
        
        Public ReadOnly Property C_Plus_13Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_Plus_13
            End Get
        End Property
        
        Public ReadOnly Property C_Plus_14Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_Plus_14
            End Get
        End Property
        
        Public ReadOnly Property C_Plus_15Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_Plus_15
            End Get
        End Property
        
        Public ReadOnly Property C_Plus_16Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_Plus_16
            End Get
        End Property
        
        Public ReadOnly Property C_07_11Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_07_11
            End Get
        End Property
        
        Public ReadOnly Property C_08_11Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_08_11
            End Get
        End Property
        
        Public ReadOnly Property C_08_12Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_08_12
            End Get
        End Property
        
        Public ReadOnly Property C_09_11Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_09_11
            End Get
        End Property
        
        Public ReadOnly Property C_09_12Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_09_12
            End Get
        End Property
        
        Public ReadOnly Property C_09_13Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_09_13
            End Get
        End Property
        
        Public ReadOnly Property C_10_11Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_10_11
            End Get
        End Property
        
        Public ReadOnly Property C_10_12Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_10_12
            End Get
        End Property
        
        Public ReadOnly Property C_10_13Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_10_13
            End Get
        End Property
        
        Public ReadOnly Property C_10_14Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_10_14
            End Get
        End Property
        
        Public ReadOnly Property C_11_11Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_11_11
            End Get
        End Property
        
        Public ReadOnly Property C_11_12Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_11_12
            End Get
        End Property
        
        Public ReadOnly Property C_11_13Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_11_13
            End Get
        End Property
        
        Public ReadOnly Property C_11_14Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_11_14
            End Get
        End Property
        
        Public ReadOnly Property C_11_15Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_11_15
            End Get
        End Property
        
        Public ReadOnly Property C_12_12Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_12_12
            End Get
        End Property
        
        Public ReadOnly Property C_12_13Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_12_13
            End Get
        End Property
        
        Public ReadOnly Property C_12_14Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_12_14
            End Get
        End Property
        
        Public ReadOnly Property C_12_15Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_12_15
            End Get
        End Property
        
        Public ReadOnly Property C_12_16Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_12_16
            End Get
        End Property
        
        Public ReadOnly Property C_Tot_11Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_Tot_11
            End Get
        End Property
        
        Public ReadOnly Property C_Tot_12Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_Tot_12
            End Get
        End Property
        
        Public ReadOnly Property C_Tot_13Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_Tot_13
            End Get
        End Property
        
        Public ReadOnly Property C_Tot_14Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_Tot_14
            End Get
        End Property
        
        Public ReadOnly Property C_Tot_15Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_Tot_15
            End Get
        End Property
        
        Public ReadOnly Property C_Tot_16Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_Tot_16
            End Get
        End Property
        
        Public ReadOnly Property C_Annota1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_Annota1
            End Get
        End Property
        
        Public ReadOnly Property C_Annota2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_Annota2
            End Get
        End Property
        
        Public ReadOnly Property Calc_DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCalc_D
            End Get
        End Property
        
        Public ReadOnly Property D_Imp_07Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcD_Imp_07
            End Get
        End Property
        
        Public ReadOnly Property D_Cod_07Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcD_Cod_07
            End Get
        End Property
        
        Public ReadOnly Property D_Imp_08Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcD_Imp_08
            End Get
        End Property
        
        Public ReadOnly Property D_Cod_08Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcD_Cod_08
            End Get
        End Property
        
        Public ReadOnly Property D_Imp_09Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcD_Imp_09
            End Get
        End Property
        
        Public ReadOnly Property D_Cod_09Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcD_Cod_09
            End Get
        End Property
        
        Public ReadOnly Property D_Imp_10Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcD_Imp_10
            End Get
        End Property
        
        Public ReadOnly Property D_Cod_10Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcD_Cod_10
            End Get
        End Property
        
        Public ReadOnly Property D_Imp_11Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcD_Imp_11
            End Get
        End Property
        
        Public ReadOnly Property D_Cod_11Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcD_Cod_11
            End Get
        End Property
        
        Public ReadOnly Property D_Plus_11Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcD_Plus_11
            End Get
        End Property
        
        Public ReadOnly Property D_Plus_12Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcD_Plus_12
            End Get
        End Property
        
        Public ReadOnly Property D_Plus_13Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcD_Plus_13
            End Get
        End Property
        
        Public ReadOnly Property D_Plus_14Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcD_Plus_14
            End Get
        End Property
        
        Public ReadOnly Property D_Plus_15Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcD_Plus_15
            End Get
        End Property
        
        Public ReadOnly Property Calc_D_07Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCalc_D_07
            End Get
        End Property
        
        Public ReadOnly Property D_07_11Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcD_07_11
            End Get
        End Property
        
        Public ReadOnly Property Calc_D_08Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCalc_D_08
            End Get
        End Property
        
        Public ReadOnly Property D_08_11Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcD_08_11
            End Get
        End Property
        
        Public ReadOnly Property D_08_12Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcD_08_12
            End Get
        End Property
        
        Public ReadOnly Property Calc_D_09Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCalc_D_09
            End Get
        End Property
        
        Public ReadOnly Property D_09_11Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcD_09_11
            End Get
        End Property
        
        Public ReadOnly Property D_09_12Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcD_09_12
            End Get
        End Property
        
        Public ReadOnly Property D_09_13Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcD_09_13
            End Get
        End Property
        
        Public ReadOnly Property Calc_D_10Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCalc_D_10
            End Get
        End Property
        
        Public ReadOnly Property D_10_11Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcD_10_11
            End Get
        End Property
        
        Public ReadOnly Property D_10_12Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcD_10_12
            End Get
        End Property
        
        Public ReadOnly Property D_10_13Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcD_10_13
            End Get
        End Property
        
        Public ReadOnly Property D_10_14Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcD_10_14
            End Get
        End Property
        
        Public ReadOnly Property Calc_D_11Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCalc_D_11
            End Get
        End Property
        
        Public ReadOnly Property D_11_11Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcD_11_11
            End Get
        End Property
        
        Public ReadOnly Property D_11_12Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcD_11_12
            End Get
        End Property
        
        Public ReadOnly Property D_11_13Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcD_11_13
            End Get
        End Property
        
        Public ReadOnly Property D_11_14Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcD_11_14
            End Get
        End Property
        
        Public ReadOnly Property D_11_15Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcD_11_15
            End Get
        End Property
        
        Public ReadOnly Property D_Tot_11Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcD_Tot_11
            End Get
        End Property
        
    End Class
    
End Class
