Option Strict Off
Option Explicit On

Partial Public Class ds740_035
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_035DataTable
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
        
        Public ReadOnly Property Calc_SColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCalc_S
            End Get
        End Property
        
        Public ReadOnly Property ForzaQuadroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcForzaQuadro
            End Get
        End Property
        
        Public ReadOnly Property Calc_PerdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCalc_Perd
            End Get
        End Property
        
        Public ReadOnly Property S8Ecc1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS8Ecc1
            End Get
        End Property
        
        Public ReadOnly Property S8Ecc2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS8Ecc2
            End Get
        End Property
        
        Public ReadOnly Property S8Ecc3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS8Ecc3
            End Get
        End Property
        
        Public ReadOnly Property S8Ecc4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS8Ecc4
            End Get
        End Property
        
        Public ReadOnly Property S8Ecc5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS8Ecc5
            End Get
        End Property
        
        Public ReadOnly Property S8NoLimitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS8NoLimit
            End Get
        End Property
        
        Public ReadOnly Property S9Ecc1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS9Ecc1
            End Get
        End Property
        
        Public ReadOnly Property S9Ecc2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS9Ecc2
            End Get
        End Property
        
        Public ReadOnly Property S9Ecc3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS9Ecc3
            End Get
        End Property
        
        Public ReadOnly Property S9Ecc4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS9Ecc4
            End Get
        End Property
        
        Public ReadOnly Property S9Ecc5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS9Ecc5
            End Get
        End Property
        
        Public ReadOnly Property S9NoLimitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS9NoLimit
            End Get
        End Property
        
        Public ReadOnly Property LM50_Ecc1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM50_Ecc1
            End Get
        End Property
        
        Public ReadOnly Property LM50_Ecc2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM50_Ecc2
            End Get
        End Property
        
        Public ReadOnly Property LM50_Ecc3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM50_Ecc3
            End Get
        End Property
        
        Public ReadOnly Property LM50_Ecc4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM50_Ecc4
            End Get
        End Property
        
        Public ReadOnly Property LM50_Ecc5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM50_Ecc5
            End Get
        End Property
        
        Public ReadOnly Property LM50_Ecc6Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM50_Ecc6
            End Get
        End Property
        
        Public ReadOnly Property LM51c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM51c1
            End Get
        End Property
        
        Public ReadOnly Property LM51c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM51c2
            End Get
        End Property
        
        Public ReadOnly Property PerdIllColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcPerdIll
            End Get
        End Property
        
        Public ReadOnly Property UtiPerd_LMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcUtiPerd_LM
            End Get
        End Property
        
        Public ReadOnly Property PerdAnnoLM_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcPerdAnnoLM_1
            End Get
        End Property
        
        Public ReadOnly Property PerdAnnoLM_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcPerdAnnoLM_2
            End Get
        End Property
        
        Public ReadOnly Property PerdAnnoLM_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcPerdAnnoLM_3
            End Get
        End Property
        
        Public ReadOnly Property PerdAnnoLM_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcPerdAnnoLM_4
            End Get
        End Property
        
        Public ReadOnly Property PerdAnnoLM_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcPerdAnnoLM_5
            End Get
        End Property
        
        Public ReadOnly Property PerdIllLMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcPerdIllLM
            End Get
        End Property
        
        Public ReadOnly Property LavAutS8_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcLavAutS8_1
            End Get
        End Property
        
        Public ReadOnly Property LavAutS8_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcLavAutS8_2
            End Get
        End Property
        
        Public ReadOnly Property LavAutS8_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcLavAutS8_3
            End Get
        End Property
        
        Public ReadOnly Property LavAutS8_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcLavAutS8_4
            End Get
        End Property
        
        Public ReadOnly Property LavAutS8_NoLimitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLavAutS8_NoLimit
            End Get
        End Property
        
        Public ReadOnly Property ReddLM_LavAutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcReddLM_LavAut
            End Get
        End Property
        
        Public ReadOnly Property ReddLM36_LavAutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcReddLM36_LavAut
            End Get
        End Property
        
        Public ReadOnly Property ReddRE_LavAutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcReddRE_LavAut
            End Get
        End Property
        
        Public ReadOnly Property ReddRH_LavAutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcReddRH_LavAut
            End Get
        End Property
        
        Public ReadOnly Property ReddEse_REColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcReddEse_RE
            End Get
        End Property
        
        Public ReadOnly Property ReddEseC5_REColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcReddEseC5_RE
            End Get
        End Property
        
        Public ReadOnly Property PerdLM_LavAutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcPerdLM_LavAut
            End Get
        End Property
        
        Public ReadOnly Property LMAut_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcLMAut_1
            End Get
        End Property
        
        Public ReadOnly Property S8_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS8_1
            End Get
        End Property
        
        Public ReadOnly Property PerdIllAut_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcPerdIllAut_1
            End Get
        End Property
        
        Public ReadOnly Property S8Ill_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS8Ill_1
            End Get
        End Property
        
        Public ReadOnly Property TotPerditeAut_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotPerditeAut_1
            End Get
        End Property
        
        Public ReadOnly Property LMAut_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcLMAut_2
            End Get
        End Property
        
        Public ReadOnly Property S8_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS8_2
            End Get
        End Property
        
        Public ReadOnly Property PerdIllAut_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcPerdIllAut_2
            End Get
        End Property
        
        Public ReadOnly Property S8Ill_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS8Ill_2
            End Get
        End Property
        
        Public ReadOnly Property TotPerditeAut_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotPerditeAut_2
            End Get
        End Property
        
        Public ReadOnly Property LMAut_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcLMAut_3
            End Get
        End Property
        
        Public ReadOnly Property S8_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS8_3
            End Get
        End Property
        
        Public ReadOnly Property PerdIllAut_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcPerdIllAut_3
            End Get
        End Property
        
        Public ReadOnly Property S8Ill_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS8Ill_3
            End Get
        End Property
        
        Public ReadOnly Property TotPerditeAut_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotPerditeAut_3
            End Get
        End Property
        
        Public ReadOnly Property LMAut_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcLMAut_4
            End Get
        End Property
        
        Public ReadOnly Property S8_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS8_4
            End Get
        End Property
        
        Public ReadOnly Property PerdIllAut_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcPerdIllAut_4
            End Get
        End Property
        
        Public ReadOnly Property S8Ill_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS8Ill_4
            End Get
        End Property
        
        Public ReadOnly Property TotPerditeAut_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotPerditeAut_4
            End Get
        End Property
        
        Public ReadOnly Property LMAut_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcLMAut_5
            End Get
        End Property
        
        Public ReadOnly Property S8_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS8_5
            End Get
        End Property
        
        Public ReadOnly Property PerdIllAut_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcPerdIllAut_5
            End Get
        End Property
        
        Public ReadOnly Property S8Ill_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS8Ill_5
            End Get
        End Property
        
        Public ReadOnly Property TotPerditeAut_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotPerditeAut_5
            End Get
        End Property
        
        Public ReadOnly Property S10NoLimitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS10NoLimit
            End Get
        End Property
        
        Public ReadOnly Property S11LimitataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS11Limitata
            End Get
        End Property
        
        Public ReadOnly Property S11PienaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS11Piena
            End Get
        End Property
        
        Public ReadOnly Property LimitRSOrdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLimitRSOrd
            End Get
        End Property
        
        Public ReadOnly Property NoLimitRSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNoLimitRS
            End Get
        End Property
        
        Public ReadOnly Property UtiPerdImpr_LMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcUtiPerdImpr_LM
            End Get
        End Property
        
        Public ReadOnly Property PerdImprLM_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcPerdImprLM_1
            End Get
        End Property
        
        Public ReadOnly Property PerdImprLM_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcPerdImprLM_2
            End Get
        End Property
        
        Public ReadOnly Property PerdImprLM_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcPerdImprLM_3
            End Get
        End Property
        
        Public ReadOnly Property PerdImprLM_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcPerdImprLM_4
            End Get
        End Property
        
        Public ReadOnly Property PerdImprLM_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcPerdImprLM_5
            End Get
        End Property
        
        Public ReadOnly Property PerdImprIllLMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcPerdImprIllLM
            End Get
        End Property
        
        Public ReadOnly Property ImpresaS9_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpresaS9_1
            End Get
        End Property
        
        Public ReadOnly Property ImpresaS9_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpresaS9_2
            End Get
        End Property
        
        Public ReadOnly Property ImpresaS9_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpresaS9_3
            End Get
        End Property
        
        Public ReadOnly Property ImpresaS9_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpresaS9_4
            End Get
        End Property
        
        Public ReadOnly Property ImpresaS9_NoLimitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpresaS9_NoLimit
            End Get
        End Property
        
        Public ReadOnly Property NoLimitFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNoLimitF
            End Get
        End Property
        
        Public ReadOnly Property NoLimitGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNoLimitG
            End Get
        End Property
        
        Public ReadOnly Property NoLimitHContOrdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNoLimitHContOrd
            End Get
        End Property
        
        Public ReadOnly Property NoLimitS284c14Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNoLimitS284c14
            End Get
        End Property
        
        Public ReadOnly Property PerdPartRHContOrdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcPerdPartRHContOrd
            End Get
        End Property
        
        Public ReadOnly Property PerdLM_ImprColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcPerdLM_Impr
            End Get
        End Property
        
        Public ReadOnly Property ReddLM_ImprColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcReddLM_Impr
            End Get
        End Property
        
        Public ReadOnly Property ReddLM36_ImprColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcReddLM36_Impr
            End Get
        End Property
        
        Public ReadOnly Property ReddRF_ImprColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcReddRF_Impr
            End Get
        End Property
        
        Public ReadOnly Property ReddRH_ImprColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcReddRH_Impr
            End Get
        End Property
        
        Public ReadOnly Property ReddRD_ImprColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcReddRD_Impr
            End Get
        End Property
        
        Public ReadOnly Property ReddRG_ImprColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcReddRG_Impr
            End Get
        End Property
        
        Public ReadOnly Property ReddParMin_RFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcReddParMin_RF
            End Get
        End Property
        
        Public ReadOnly Property ReddParMin_RHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcReddParMin_RH
            End Get
        End Property
        
        Public ReadOnly Property ReddParMin_RGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcReddParMin_RG
            End Get
        End Property
        
        Public ReadOnly Property ReddEse_RFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcReddEse_RF
            End Get
        End Property
        
        Public ReadOnly Property ReddEse_RHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcReddEse_RH
            End Get
        End Property
        
        Public ReadOnly Property ReddEse_RGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcReddEse_RG
            End Get
        End Property
        
        Public ReadOnly Property F_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF_1
            End Get
        End Property
        
        Public ReadOnly Property G_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG_1
            End Get
        End Property
        
        Public ReadOnly Property HContOrd_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcHContOrd_1
            End Get
        End Property
        
        Public ReadOnly Property S284c8_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS284c8_1
            End Get
        End Property
        
        Public ReadOnly Property S284c9_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS284c9_1
            End Get
        End Property
        
        Public ReadOnly Property S284c11_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS284c11_1
            End Get
        End Property
        
        Public ReadOnly Property LM_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM_1
            End Get
        End Property
        
        Public ReadOnly Property Misura80_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcMisura80_1
            End Get
        End Property
        
        Public ReadOnly Property S9_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS9_1
            End Get
        End Property
        
        Public ReadOnly Property PerdIll_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcPerdIll_1
            End Get
        End Property
        
        Public ReadOnly Property S9Ill_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS9Ill_1
            End Get
        End Property
        
        Public ReadOnly Property TotPerdite_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotPerdite_1
            End Get
        End Property
        
        Public ReadOnly Property HContOrd_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcHContOrd_2
            End Get
        End Property
        
        Public ReadOnly Property S284c11_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS284c11_2
            End Get
        End Property
        
        Public ReadOnly Property LM_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM_2
            End Get
        End Property
        
        Public ReadOnly Property Misura80_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcMisura80_2
            End Get
        End Property
        
        Public ReadOnly Property S9_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS9_2
            End Get
        End Property
        
        Public ReadOnly Property PerdIll_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcPerdIll_2
            End Get
        End Property
        
        Public ReadOnly Property S9Ill_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS9Ill_2
            End Get
        End Property
        
        Public ReadOnly Property TotPerdite_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotPerdite_2
            End Get
        End Property
        
        Public ReadOnly Property HContOrd_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcHContOrd_3
            End Get
        End Property
        
        Public ReadOnly Property S284c11_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS284c11_3
            End Get
        End Property
        
        Public ReadOnly Property LM_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM_3
            End Get
        End Property
        
        Public ReadOnly Property Misura80_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcMisura80_3
            End Get
        End Property
        
        Public ReadOnly Property S9_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS9_3
            End Get
        End Property
        
        Public ReadOnly Property PerdIll_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcPerdIll_3
            End Get
        End Property
        
        Public ReadOnly Property S9Ill_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS9Ill_3
            End Get
        End Property
        
        Public ReadOnly Property TotPerdite_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotPerdite_3
            End Get
        End Property
        
        Public ReadOnly Property F_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF_4
            End Get
        End Property
        
        Public ReadOnly Property G_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG_4
            End Get
        End Property
        
        Public ReadOnly Property S284c8_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS284c8_4
            End Get
        End Property
        
        Public ReadOnly Property S284c9_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS284c9_4
            End Get
        End Property
        
        Public ReadOnly Property LM_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM_4
            End Get
        End Property
        
        Public ReadOnly Property Misura80_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcMisura80_4
            End Get
        End Property
        
        Public ReadOnly Property S9_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS9_4
            End Get
        End Property
        
        Public ReadOnly Property PerdIll_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcPerdIll_4
            End Get
        End Property
        
        Public ReadOnly Property S9Ill_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS9Ill_4
            End Get
        End Property
        
        Public ReadOnly Property TotPerdite_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotPerdite_4
            End Get
        End Property
        
        Public ReadOnly Property F_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF_5
            End Get
        End Property
        
        Public ReadOnly Property G_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG_5
            End Get
        End Property
        
        Public ReadOnly Property HContOrd_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcHContOrd_5
            End Get
        End Property
        
        Public ReadOnly Property S284c8_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS284c8_5
            End Get
        End Property
        
        Public ReadOnly Property S284c9_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS284c9_5
            End Get
        End Property
        
        Public ReadOnly Property S284c11_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS284c11_5
            End Get
        End Property
        
        Public ReadOnly Property LM_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM_5
            End Get
        End Property
        
        Public ReadOnly Property Misura80_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcMisura80_5
            End Get
        End Property
        
        Public ReadOnly Property S9_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS9_5
            End Get
        End Property
        
        Public ReadOnly Property PerdIll_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcPerdIll_5
            End Get
        End Property
        
        Public ReadOnly Property S9Ill_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS9Ill_5
            End Get
        End Property
        
        Public ReadOnly Property TotPerdite_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotPerdite_5
            End Get
        End Property
        
        Public ReadOnly Property LM_6Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM_6
            End Get
        End Property
        
        Public ReadOnly Property Misura80_6Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcMisura80_6
            End Get
        End Property
        
        Public ReadOnly Property S9_6Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS9_6
            End Get
        End Property
        
        Public ReadOnly Property PerdIll_6Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcPerdIll_6
            End Get
        End Property
        
        Public ReadOnly Property S9Ill_6Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS9Ill_6
            End Get
        End Property
        
        Public ReadOnly Property TotPerdite_6Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotPerdite_6
            End Get
        End Property
        
        Public ReadOnly Property S12c3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS12c3
            End Get
        End Property
        
        Public ReadOnly Property S12c4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS12c4
            End Get
        End Property
        
        Public ReadOnly Property S13c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS13c1
            End Get
        End Property
        
        Public ReadOnly Property S13c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS13c2
            End Get
        End Property
        
        Public ReadOnly Property Calc_Perd_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCalc_Perd_Ires
            End Get
        End Property
        
        Public ReadOnly Property ReddLM_LavAut_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcReddLM_LavAut_Ires
            End Get
        End Property
        
        Public ReadOnly Property ReddLM36_LavAut_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcReddLM36_LavAut_Ires
            End Get
        End Property
        
        Public ReadOnly Property ReddRE_LavAut_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcReddRE_LavAut_Ires
            End Get
        End Property
        
        Public ReadOnly Property ReddRH_LavAut_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcReddRH_LavAut_Ires
            End Get
        End Property
        
        Public ReadOnly Property LMAut_1_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLMAut_1_Ires
            End Get
        End Property
        
        Public ReadOnly Property S8_1_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS8_1_Ires
            End Get
        End Property
        
        Public ReadOnly Property PerdIllAut_1_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcPerdIllAut_1_Ires
            End Get
        End Property
        
        Public ReadOnly Property S8Ill_1_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS8Ill_1_Ires
            End Get
        End Property
        
        Public ReadOnly Property TotPerdAut_1_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotPerdAut_1_Ires
            End Get
        End Property
        
        Public ReadOnly Property LMAut_2_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLMAut_2_Ires
            End Get
        End Property
        
        Public ReadOnly Property S8_2_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS8_2_Ires
            End Get
        End Property
        
        Public ReadOnly Property PerdIllAut_2_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcPerdIllAut_2_Ires
            End Get
        End Property
        
        Public ReadOnly Property S8Ill_2_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS8Ill_2_Ires
            End Get
        End Property
        
        Public ReadOnly Property TotPerdAut_2_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotPerdAut_2_Ires
            End Get
        End Property
        
        Public ReadOnly Property LMAut_3_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLMAut_3_Ires
            End Get
        End Property
        
        Public ReadOnly Property S8_3_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS8_3_Ires
            End Get
        End Property
        
        Public ReadOnly Property PerdIllAut_3_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcPerdIllAut_3_Ires
            End Get
        End Property
        
        Public ReadOnly Property S8Ill_3_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS8Ill_3_Ires
            End Get
        End Property
        
        Public ReadOnly Property TotPerdAut_3_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotPerdAut_3_Ires
            End Get
        End Property
        
        Public ReadOnly Property LMAut_4_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLMAut_4_Ires
            End Get
        End Property
        
        Public ReadOnly Property S8_4_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS8_4_Ires
            End Get
        End Property
        
        Public ReadOnly Property PerdIllAut_4_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcPerdIllAut_4_Ires
            End Get
        End Property
        
        Public ReadOnly Property S8Ill_4_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS8Ill_4_Ires
            End Get
        End Property
        
        Public ReadOnly Property TotPerdAut_4_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotPerdAut_4_Ires
            End Get
        End Property
        
        Public ReadOnly Property PerdPartRH_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcPerdPartRH_Ires
            End Get
        End Property
        
        Public ReadOnly Property ReddLM_Impr_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcReddLM_Impr_Ires
            End Get
        End Property
        
        Public ReadOnly Property ReddLM36_Impr_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcReddLM36_Impr_Ires
            End Get
        End Property
        
        Public ReadOnly Property ReddRF_Impr_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcReddRF_Impr_Ires
            End Get
        End Property
        
        Public ReadOnly Property ReddRH_Impr_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcReddRH_Impr_Ires
            End Get
        End Property
        
        Public ReadOnly Property ReddRD_Impr_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcReddRD_Impr_Ires
            End Get
        End Property
        
        Public ReadOnly Property ReddRG_Impr_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcReddRG_Impr_Ires
            End Get
        End Property
        
        Public ReadOnly Property ReddParMin_RF_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcReddParMin_RF_Ires
            End Get
        End Property
        
        Public ReadOnly Property ReddParMin_RH_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcReddParMin_RH_Ires
            End Get
        End Property
        
        Public ReadOnly Property ReddParMin_RG_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcReddParMin_RG_Ires
            End Get
        End Property
        
        Public ReadOnly Property F_1_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcF_1_Ires
            End Get
        End Property
        
        Public ReadOnly Property G_1_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcG_1_Ires
            End Get
        End Property
        
        Public ReadOnly Property HContOrd_1_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcHContOrd_1_Ires
            End Get
        End Property
        
        Public ReadOnly Property S284c8_1_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS284c8_1_Ires
            End Get
        End Property
        
        Public ReadOnly Property S284c9_1_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS284c9_1_Ires
            End Get
        End Property
        
        Public ReadOnly Property S284c11_1_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS284c11_1_Ires
            End Get
        End Property
        
        Public ReadOnly Property LM_1_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM_1_Ires
            End Get
        End Property
        
        Public ReadOnly Property Misura80_1_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcMisura80_1_Ires
            End Get
        End Property
        
        Public ReadOnly Property S9_1_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS9_1_Ires
            End Get
        End Property
        
        Public ReadOnly Property PerdIll_1_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcPerdIll_1_Ires
            End Get
        End Property
        
        Public ReadOnly Property S9Ill_1_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS9Ill_1_Ires
            End Get
        End Property
        
        Public ReadOnly Property TotPerdite_1_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotPerdite_1_Ires
            End Get
        End Property
        
        Public ReadOnly Property HContOrd_2_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcHContOrd_2_Ires
            End Get
        End Property
        
        Public ReadOnly Property S284c11_2_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS284c11_2_Ires
            End Get
        End Property
        
        Public ReadOnly Property LM_2_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM_2_Ires
            End Get
        End Property
        
        Public ReadOnly Property Misura80_2_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcMisura80_2_Ires
            End Get
        End Property
        
        Public ReadOnly Property S9_2_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS9_2_Ires
            End Get
        End Property
        
        Public ReadOnly Property PerdIll_2_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcPerdIll_2_Ires
            End Get
        End Property
        
        Public ReadOnly Property S9Ill_2_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS9Ill_2_Ires
            End Get
        End Property
        
        Public ReadOnly Property TotPerdite_2_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotPerdite_2_Ires
            End Get
        End Property
        
        Public ReadOnly Property HContOrd_3_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcHContOrd_3_Ires
            End Get
        End Property
        
        Public ReadOnly Property S284c11_3_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS284c11_3_Ires
            End Get
        End Property
        
        Public ReadOnly Property LM_3_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM_3_Ires
            End Get
        End Property
        
        Public ReadOnly Property Misura80_3_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcMisura80_3_Ires
            End Get
        End Property
        
        Public ReadOnly Property S9_3_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS9_3_Ires
            End Get
        End Property
        
        Public ReadOnly Property PerdIll_3_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcPerdIll_3_Ires
            End Get
        End Property
        
        Public ReadOnly Property S9Ill_3_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS9Ill_3_Ires
            End Get
        End Property
        
        Public ReadOnly Property TotPerdite_3_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotPerdite_3_Ires
            End Get
        End Property
        
        Public ReadOnly Property F_4_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcF_4_Ires
            End Get
        End Property
        
        Public ReadOnly Property G_4_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcG_4_Ires
            End Get
        End Property
        
        Public ReadOnly Property S284c8_4_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS284c8_4_Ires
            End Get
        End Property
        
        Public ReadOnly Property S284c9_4_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS284c9_4_Ires
            End Get
        End Property
        
        Public ReadOnly Property LM_4_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM_4_Ires
            End Get
        End Property
        
        Public ReadOnly Property Misura80_4_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcMisura80_4_Ires
            End Get
        End Property
        
        Public ReadOnly Property S9_4_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS9_4_Ires
            End Get
        End Property
        
        Public ReadOnly Property PerdIll_4_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcPerdIll_4_Ires
            End Get
        End Property
        
        Public ReadOnly Property S9Ill_4_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS9Ill_4_Ires
            End Get
        End Property
        
        Public ReadOnly Property TotPerdite_4_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotPerdite_4_Ires
            End Get
        End Property
        
        Public ReadOnly Property F_5_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcF_5_Ires
            End Get
        End Property
        
        Public ReadOnly Property G_5_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcG_5_Ires
            End Get
        End Property
        
        Public ReadOnly Property HContOrd_5_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcHContOrd_5_Ires
            End Get
        End Property
        
        Public ReadOnly Property S284c8_5_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS284c8_5_Ires
            End Get
        End Property
        
        Public ReadOnly Property S284c9_5_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS284c9_5_Ires
            End Get
        End Property
        
        Public ReadOnly Property S284c11_5_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS284c11_5_Ires
            End Get
        End Property
        
        Public ReadOnly Property LM_5_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM_5_Ires
            End Get
        End Property
        
        Public ReadOnly Property Misura80_5_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcMisura80_5_Ires
            End Get
        End Property
        
        Public ReadOnly Property S9_5_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS9_5_Ires
            End Get
        End Property
        
        Public ReadOnly Property PerdIll_5_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcPerdIll_5_Ires
            End Get
        End Property
        
        Public ReadOnly Property S9Ill_5_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS9Ill_5_Ires
            End Get
        End Property
        
        Public ReadOnly Property TotPerdite_5_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotPerdite_5_Ires
            End Get
        End Property
        
        Public ReadOnly Property LM_6_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM_6_Ires
            End Get
        End Property
        
        Public ReadOnly Property Misura80_6_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcMisura80_6_Ires
            End Get
        End Property
        
        Public ReadOnly Property S9_6_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS9_6_Ires
            End Get
        End Property
        
        Public ReadOnly Property PerdIll_6_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcPerdIll_6_Ires
            End Get
        End Property
        
        Public ReadOnly Property S9Ill_6_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS9Ill_6_Ires
            End Get
        End Property
        
        Public ReadOnly Property TotPerdite_6_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotPerdite_6_Ires
            End Get
        End Property
        
        Public ReadOnly Property S25_c1NumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS25_c1Num
            End Get
        End Property
        
        Public ReadOnly Property S25_c2ImpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS25_c2Imp
            End Get
        End Property
        
        Public ReadOnly Property S25_c3NumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS25_c3Num
            End Get
        End Property
    End Class
    
End Class
