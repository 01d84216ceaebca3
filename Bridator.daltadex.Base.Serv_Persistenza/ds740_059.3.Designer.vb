Option Strict Off
Option Explicit On

Partial Public Class ds740_059
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_059DataTable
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
        
        Public ReadOnly Property Calc_IfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCalc_If
            End Get
        End Property
        
        Public ReadOnly Property PassaHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcPassaH
            End Get
        End Property
        
        Public ReadOnly Property CodifNewColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCodifNew
            End Get
        End Property
        
        Public ReadOnly Property RedImpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRedImp
            End Get
        End Property
        
        Public ReadOnly Property RitenuteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRitenute
            End Get
        End Property
        
        Public ReadOnly Property CredDivColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCredDiv
            End Get
        End Property
        
        Public ReadOnly Property CreLimColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCreLim
            End Get
        End Property
        
        Public ReadOnly Property EccImpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcEccImp
            End Get
        End Property
        
        Public ReadOnly Property AccVersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAccVers
            End Get
        End Property
        
        Public ReadOnly Property ImpContrEstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpContrEst
            End Get
        End Property
        
        Public ReadOnly Property RedImp_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRedImp_Ires
            End Get
        End Property
        
        Public ReadOnly Property RedMinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRedMin
            End Get
        End Property
        
        Public ReadOnly Property RedMin_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRedMin_Ires
            End Get
        End Property
        
        Public ReadOnly Property PercTitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcPercTit
            End Get
        End Property
        
        Public ReadOnly Property TotQuoImpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotQuoImp
            End Get
        End Property
        
        Public ReadOnly Property TotReddEseZFUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotReddEseZFU
            End Get
        End Property
        
        Public ReadOnly Property TotQuoRitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotQuoRit
            End Get
        End Property
        
        Public ReadOnly Property TotQuoCreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotQuoCre
            End Get
        End Property
        
        Public ReadOnly Property UtiCreLimColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcUtiCreLim
            End Get
        End Property
        
        Public ReadOnly Property TotEccImpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotEccImp
            End Get
        End Property
        
        Public ReadOnly Property TotAccVersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotAccVers
            End Get
        End Property
        
        Public ReadOnly Property TotQuoImp_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotQuoImp_Ires
            End Get
        End Property
        
        Public ReadOnly Property TotQuoMinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotQuoMin
            End Get
        End Property
        
        Public ReadOnly Property TotQuoMin_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotQuoMin_Ires
            End Get
        End Property
        
        Public ReadOnly Property TotDiCuiNoUtiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotDiCuiNoUti
            End Get
        End Property
        
        Public ReadOnly Property TotACEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotACE
            End Get
        End Property
        
        Public ReadOnly Property TotImpContrEstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotImpContrEst
            End Get
        End Property
        
        Public ReadOnly Property N1_CodAnaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN1_CodAna
            End Get
        End Property
        
        Public ReadOnly Property N1_DatVarAnaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN1_DatVarAna
            End Get
        End Property
        
        Public ReadOnly Property N1_OraVarAnaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN1_OraVarAna
            End Get
        End Property
        
        Public ReadOnly Property N1_DatVarCarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN1_DatVarCar
            End Get
        End Property
        
        Public ReadOnly Property N1_OraVarCarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN1_OraVarCar
            End Get
        End Property
        
        Public ReadOnly Property N1_CodFisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN1_CodFis
            End Get
        End Property
        
        Public ReadOnly Property N1_CognomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN1_Cognome
            End Get
        End Property
        
        Public ReadOnly Property N1_NomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN1_Nome
            End Get
        End Property
        
        Public ReadOnly Property N1_TelefonoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN1_Telefono
            End Get
        End Property
        
        Public ReadOnly Property N1_CodComNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN1_CodComN
            End Get
        End Property
        
        Public ReadOnly Property N1_ComNasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN1_ComNas
            End Get
        End Property
        
        Public ReadOnly Property N1_ProNasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN1_ProNas
            End Get
        End Property
        
        Public ReadOnly Property N1_DatNasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN1_DatNas
            End Get
        End Property
        
        Public ReadOnly Property N1_SessoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN1_Sesso
            End Get
        End Property
        
        Public ReadOnly Property N1_CodComRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN1_CodComR
            End Get
        End Property
        
        Public ReadOnly Property N1_ComResColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN1_ComRes
            End Get
        End Property
        
        Public ReadOnly Property N1_ProResColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN1_ProRes
            End Get
        End Property
        
        Public ReadOnly Property N1_IndResColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN1_IndRes
            End Get
        End Property
        
        Public ReadOnly Property N1_CapResColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN1_CapRes
            End Get
        End Property
        
        Public ReadOnly Property N1_CodComDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN1_CodComD
            End Get
        End Property
        
        Public ReadOnly Property N1_ComDomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN1_ComDom
            End Get
        End Property
        
        Public ReadOnly Property N1_ProDomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN1_ProDom
            End Get
        End Property
        
        Public ReadOnly Property N1_IndDomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN1_IndDom
            End Get
        End Property
        
        Public ReadOnly Property N1_CapDomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN1_CapDom
            End Get
        End Property
        
        Public ReadOnly Property N1_QuotaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN1_Quota
            End Get
        End Property
        
        Public ReadOnly Property N1_QuotaPerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN1_QuotaPer
            End Get
        End Property
        
        Public ReadOnly Property N1_GGPerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN1_GGPer
            End Get
        End Property
        
        Public ReadOnly Property N1_QuoImpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN1_QuoImp
            End Get
        End Property
        
        Public ReadOnly Property N1_ReddEseZFUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN1_ReddEseZFU
            End Get
        End Property
        
        Public ReadOnly Property N1_QuoRitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN1_QuoRit
            End Get
        End Property
        
        Public ReadOnly Property N1_QuoCreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN1_QuoCre
            End Get
        End Property
        
        Public ReadOnly Property N1_UtiCreLimColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN1_UtiCreLim
            End Get
        End Property
        
        Public ReadOnly Property N1_EccImpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN1_EccImp
            End Get
        End Property
        
        Public ReadOnly Property N1_AccVersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN1_AccVers
            End Get
        End Property
        
        Public ReadOnly Property N1_QuoImp_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN1_QuoImp_Ires
            End Get
        End Property
        
        Public ReadOnly Property N1_QuoMinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN1_QuoMin
            End Get
        End Property
        
        Public ReadOnly Property N1_QuoMin_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN1_QuoMin_Ires
            End Get
        End Property
        
        Public ReadOnly Property N1_DiCuiNoUtiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN1_DiCuiNoUti
            End Get
        End Property
        
        Public ReadOnly Property N1_ACEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN1_ACE
            End Get
        End Property
        
        Public ReadOnly Property N1_ImpContrEstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN1_ImpContrEst
            End Get
        End Property
        
        Public ReadOnly Property N2_CodAnaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN2_CodAna
            End Get
        End Property
        
        Public ReadOnly Property N2_DatVarAnaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN2_DatVarAna
            End Get
        End Property
        
        Public ReadOnly Property N2_OraVarAnaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN2_OraVarAna
            End Get
        End Property
        
        Public ReadOnly Property N2_DatVarCarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN2_DatVarCar
            End Get
        End Property
        
        Public ReadOnly Property N2_OraVarCarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN2_OraVarCar
            End Get
        End Property
        
        Public ReadOnly Property N2_CodFisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN2_CodFis
            End Get
        End Property
        
        Public ReadOnly Property N2_CognomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN2_Cognome
            End Get
        End Property
        
        Public ReadOnly Property N2_NomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN2_Nome
            End Get
        End Property
        
        Public ReadOnly Property N2_TelefonoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN2_Telefono
            End Get
        End Property
        
        Public ReadOnly Property N2_CodComNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN2_CodComN
            End Get
        End Property
        
        Public ReadOnly Property N2_ComNasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN2_ComNas
            End Get
        End Property
        
        Public ReadOnly Property N2_ProNasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN2_ProNas
            End Get
        End Property
        
        Public ReadOnly Property N2_DatNasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN2_DatNas
            End Get
        End Property
        
        Public ReadOnly Property N2_SessoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN2_Sesso
            End Get
        End Property
        
        Public ReadOnly Property N2_CodComRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN2_CodComR
            End Get
        End Property
        
        Public ReadOnly Property N2_ComResColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN2_ComRes
            End Get
        End Property
        
        Public ReadOnly Property N2_ProResColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN2_ProRes
            End Get
        End Property
        
        Public ReadOnly Property N2_IndResColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN2_IndRes
            End Get
        End Property
        
        Public ReadOnly Property N2_CapResColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN2_CapRes
            End Get
        End Property
        
        Public ReadOnly Property N2_CodComDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN2_CodComD
            End Get
        End Property
        
        Public ReadOnly Property N2_ComDomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN2_ComDom
            End Get
        End Property
        
        Public ReadOnly Property N2_ProDomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN2_ProDom
            End Get
        End Property
        
        Public ReadOnly Property N2_IndDomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN2_IndDom
            End Get
        End Property
        
        Public ReadOnly Property N2_CapDomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN2_CapDom
            End Get
        End Property
        
        Public ReadOnly Property N2_QuotaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN2_Quota
            End Get
        End Property
        
        Public ReadOnly Property N2_QuotaPerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN2_QuotaPer
            End Get
        End Property
        
        Public ReadOnly Property N2_GGPerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN2_GGPer
            End Get
        End Property
        
        Public ReadOnly Property N2_QuoImpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN2_QuoImp
            End Get
        End Property
        
        Public ReadOnly Property N2_ReddEseZFUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN2_ReddEseZFU
            End Get
        End Property
        
        Public ReadOnly Property N2_QuoRitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN2_QuoRit
            End Get
        End Property
        
        Public ReadOnly Property N2_QuoCreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN2_QuoCre
            End Get
        End Property
        
        Public ReadOnly Property N2_UtiCreLimColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN2_UtiCreLim
            End Get
        End Property
        
        Public ReadOnly Property N2_EccImpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN2_EccImp
            End Get
        End Property
        
        Public ReadOnly Property N2_AccVersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN2_AccVers
            End Get
        End Property
        
        Public ReadOnly Property N2_QuoImp_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN2_QuoImp_Ires
            End Get
        End Property
        
        Public ReadOnly Property N2_QuoMinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN2_QuoMin
            End Get
        End Property
        
        Public ReadOnly Property N2_QuoMin_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN2_QuoMin_Ires
            End Get
        End Property
        
        Public ReadOnly Property N2_DiCuiNoUtiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN2_DiCuiNoUti
            End Get
        End Property
        
        Public ReadOnly Property N2_ACEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN2_ACE
            End Get
        End Property
        
        Public ReadOnly Property N2_ImpContrEstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN2_ImpContrEst
            End Get
        End Property
        
        Public ReadOnly Property N3_CodAnaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN3_CodAna
            End Get
        End Property
        
        Public ReadOnly Property N3_DatVarAnaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN3_DatVarAna
            End Get
        End Property
        
        Public ReadOnly Property N3_OraVarAnaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN3_OraVarAna
            End Get
        End Property
        
        Public ReadOnly Property N3_DatVarCarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN3_DatVarCar
            End Get
        End Property
        
        Public ReadOnly Property N3_OraVarCarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN3_OraVarCar
            End Get
        End Property
        
        Public ReadOnly Property N3_CodFisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN3_CodFis
            End Get
        End Property
        
        Public ReadOnly Property N3_CognomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN3_Cognome
            End Get
        End Property
        
        Public ReadOnly Property N3_NomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN3_Nome
            End Get
        End Property
        
        Public ReadOnly Property N3_TelefonoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN3_Telefono
            End Get
        End Property
        
        Public ReadOnly Property N3_CodComNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN3_CodComN
            End Get
        End Property
        
        Public ReadOnly Property N3_ComNasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN3_ComNas
            End Get
        End Property
        
        Public ReadOnly Property N3_ProNasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN3_ProNas
            End Get
        End Property
        
        Public ReadOnly Property N3_DatNasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN3_DatNas
            End Get
        End Property
        
        Public ReadOnly Property N3_SessoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN3_Sesso
            End Get
        End Property
        
        Public ReadOnly Property N3_CodComRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN3_CodComR
            End Get
        End Property
        
        Public ReadOnly Property N3_ComResColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN3_ComRes
            End Get
        End Property
        
        Public ReadOnly Property N3_ProResColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN3_ProRes
            End Get
        End Property
        
        Public ReadOnly Property N3_IndResColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN3_IndRes
            End Get
        End Property
        
        Public ReadOnly Property N3_CapResColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN3_CapRes
            End Get
        End Property
        
        Public ReadOnly Property N3_CodComDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN3_CodComD
            End Get
        End Property
        
        Public ReadOnly Property N3_ComDomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN3_ComDom
            End Get
        End Property
        
        Public ReadOnly Property N3_ProDomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN3_ProDom
            End Get
        End Property
        
        Public ReadOnly Property N3_IndDomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN3_IndDom
            End Get
        End Property
        
        Public ReadOnly Property N3_CapDomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN3_CapDom
            End Get
        End Property
        
        Public ReadOnly Property N3_QuotaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN3_Quota
            End Get
        End Property
        
        Public ReadOnly Property N3_QuotaPerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN3_QuotaPer
            End Get
        End Property
        
        Public ReadOnly Property N3_GGPerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN3_GGPer
            End Get
        End Property
        
        Public ReadOnly Property N3_QuoImpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN3_QuoImp
            End Get
        End Property
        
        Public ReadOnly Property N3_ReddEseZFUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN3_ReddEseZFU
            End Get
        End Property
        
        Public ReadOnly Property N3_QuoRitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN3_QuoRit
            End Get
        End Property
        
        Public ReadOnly Property N3_QuoCreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN3_QuoCre
            End Get
        End Property
        
        Public ReadOnly Property N3_UtiCreLimColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN3_UtiCreLim
            End Get
        End Property
        
        Public ReadOnly Property N3_EccImpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN3_EccImp
            End Get
        End Property
        
        Public ReadOnly Property N3_AccVersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN3_AccVers
            End Get
        End Property
        
        Public ReadOnly Property N3_QuoImp_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN3_QuoImp_Ires
            End Get
        End Property
        
        Public ReadOnly Property N3_QuoMinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN3_QuoMin
            End Get
        End Property
        
        Public ReadOnly Property N3_QuoMin_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN3_QuoMin_Ires
            End Get
        End Property
        
        Public ReadOnly Property N3_DiCuiNoUtiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN3_DiCuiNoUti
            End Get
        End Property
        
        Public ReadOnly Property N3_ACEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN3_ACE
            End Get
        End Property
        
        Public ReadOnly Property N3_ImpContrEstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN3_ImpContrEst
            End Get
        End Property
        
        Public ReadOnly Property N4_CodAnaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN4_CodAna
            End Get
        End Property
        
        Public ReadOnly Property N4_DatVarAnaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN4_DatVarAna
            End Get
        End Property
        
        Public ReadOnly Property N4_OraVarAnaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN4_OraVarAna
            End Get
        End Property
        
        Public ReadOnly Property N4_DatVarCarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN4_DatVarCar
            End Get
        End Property
        
        Public ReadOnly Property N4_OraVarCarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN4_OraVarCar
            End Get
        End Property
        
        Public ReadOnly Property N4_CodFisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN4_CodFis
            End Get
        End Property
        
        Public ReadOnly Property N4_CognomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN4_Cognome
            End Get
        End Property
        
        Public ReadOnly Property N4_NomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN4_Nome
            End Get
        End Property
        
        Public ReadOnly Property N4_TelefonoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN4_Telefono
            End Get
        End Property
        
        Public ReadOnly Property N4_CodComNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN4_CodComN
            End Get
        End Property
        
        Public ReadOnly Property N4_ComNasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN4_ComNas
            End Get
        End Property
        
        Public ReadOnly Property N4_ProNasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN4_ProNas
            End Get
        End Property
        
        Public ReadOnly Property N4_DatNasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN4_DatNas
            End Get
        End Property
        
        Public ReadOnly Property N4_SessoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN4_Sesso
            End Get
        End Property
        
        Public ReadOnly Property N4_CodComRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN4_CodComR
            End Get
        End Property
        
        Public ReadOnly Property N4_ComResColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN4_ComRes
            End Get
        End Property
        
        Public ReadOnly Property N4_ProResColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN4_ProRes
            End Get
        End Property
        
        Public ReadOnly Property N4_IndResColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN4_IndRes
            End Get
        End Property
        
        Public ReadOnly Property N4_CapResColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN4_CapRes
            End Get
        End Property
        
        Public ReadOnly Property N4_CodComDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN4_CodComD
            End Get
        End Property
        
        Public ReadOnly Property N4_ComDomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN4_ComDom
            End Get
        End Property
        
        Public ReadOnly Property N4_ProDomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN4_ProDom
            End Get
        End Property
        
        Public ReadOnly Property N4_IndDomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN4_IndDom
            End Get
        End Property
        
        Public ReadOnly Property N4_CapDomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN4_CapDom
            End Get
        End Property
        
        Public ReadOnly Property N4_QuotaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN4_Quota
            End Get
        End Property
        
        Public ReadOnly Property N4_QuotaPerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN4_QuotaPer
            End Get
        End Property
        
        Public ReadOnly Property N4_GGPerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN4_GGPer
            End Get
        End Property
        
        Public ReadOnly Property N4_QuoImpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN4_QuoImp
            End Get
        End Property
        
        Public ReadOnly Property N4_ReddEseZFUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN4_ReddEseZFU
            End Get
        End Property
        
        Public ReadOnly Property N4_QuoRitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN4_QuoRit
            End Get
        End Property
        
        Public ReadOnly Property N4_QuoCreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN4_QuoCre
            End Get
        End Property
        
        Public ReadOnly Property N4_UtiCreLimColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN4_UtiCreLim
            End Get
        End Property
        
        Public ReadOnly Property N4_EccImpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN4_EccImp
            End Get
        End Property
        
        Public ReadOnly Property N4_AccVersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN4_AccVers
            End Get
        End Property
        
        Public ReadOnly Property N4_QuoImp_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN4_QuoImp_Ires
            End Get
        End Property
        
        Public ReadOnly Property N4_QuoMinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN4_QuoMin
            End Get
        End Property
        
        Public ReadOnly Property N4_QuoMin_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN4_QuoMin_Ires
            End Get
        End Property
        
        Public ReadOnly Property N4_DiCuiNoUtiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN4_DiCuiNoUti
            End Get
        End Property
        
        Public ReadOnly Property N4_ACEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN4_ACE
            End Get
        End Property
        
        Public ReadOnly Property N4_ImpContrEstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN4_ImpContrEst
            End Get
        End Property
        
        Public ReadOnly Property N5_CodAnaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN5_CodAna
            End Get
        End Property
        
        Public ReadOnly Property N5_DatVarAnaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN5_DatVarAna
            End Get
        End Property
        
        Public ReadOnly Property N5_OraVarAnaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN5_OraVarAna
            End Get
        End Property
        
        Public ReadOnly Property N5_DatVarCarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN5_DatVarCar
            End Get
        End Property
        
        Public ReadOnly Property N5_OraVarCarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN5_OraVarCar
            End Get
        End Property
        
        Public ReadOnly Property N5_CodFisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN5_CodFis
            End Get
        End Property
        
        Public ReadOnly Property N5_CognomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN5_Cognome
            End Get
        End Property
        
        Public ReadOnly Property N5_NomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN5_Nome
            End Get
        End Property
        
        Public ReadOnly Property N5_TelefonoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN5_Telefono
            End Get
        End Property
        
        Public ReadOnly Property N5_CodComNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN5_CodComN
            End Get
        End Property
        
        Public ReadOnly Property N5_ComNasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN5_ComNas
            End Get
        End Property
        
        Public ReadOnly Property N5_ProNasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN5_ProNas
            End Get
        End Property
        
        Public ReadOnly Property N5_DatNasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN5_DatNas
            End Get
        End Property
        
        Public ReadOnly Property N5_SessoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN5_Sesso
            End Get
        End Property
        
        Public ReadOnly Property N5_CodComRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN5_CodComR
            End Get
        End Property
        
        Public ReadOnly Property N5_ComResColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN5_ComRes
            End Get
        End Property
        
        Public ReadOnly Property N5_ProResColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN5_ProRes
            End Get
        End Property
        
        Public ReadOnly Property N5_IndResColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN5_IndRes
            End Get
        End Property
        
        Public ReadOnly Property N5_CapResColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN5_CapRes
            End Get
        End Property
        
        Public ReadOnly Property N5_CodComDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN5_CodComD
            End Get
        End Property
        
        Public ReadOnly Property N5_ComDomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN5_ComDom
            End Get
        End Property
        
        Public ReadOnly Property N5_ProDomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN5_ProDom
            End Get
        End Property
        
        Public ReadOnly Property N5_IndDomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN5_IndDom
            End Get
        End Property
        
        Public ReadOnly Property N5_CapDomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN5_CapDom
            End Get
        End Property
        
        Public ReadOnly Property N5_QuotaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN5_Quota
            End Get
        End Property
        
        Public ReadOnly Property N5_QuotaPerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN5_QuotaPer
            End Get
        End Property
        
        Public ReadOnly Property N5_GGPerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN5_GGPer
            End Get
        End Property
        
        Public ReadOnly Property N5_QuoImpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN5_QuoImp
            End Get
        End Property
        
        Public ReadOnly Property N5_ReddEseZFUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN5_ReddEseZFU
            End Get
        End Property
        
        Public ReadOnly Property N5_QuoRitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN5_QuoRit
            End Get
        End Property
        
        Public ReadOnly Property N5_QuoCreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN5_QuoCre
            End Get
        End Property
        
        Public ReadOnly Property N5_UtiCreLimColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN5_UtiCreLim
            End Get
        End Property
        
        Public ReadOnly Property N5_EccImpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN5_EccImp
            End Get
        End Property
        
        Public ReadOnly Property N5_AccVersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN5_AccVers
            End Get
        End Property
        
        Public ReadOnly Property N5_QuoImp_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN5_QuoImp_Ires
            End Get
        End Property
        
        Public ReadOnly Property N5_QuoMinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN5_QuoMin
            End Get
        End Property
        
        Public ReadOnly Property N5_QuoMin_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN5_QuoMin_Ires
            End Get
        End Property
        
        Public ReadOnly Property N5_DiCuiNoUtiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN5_DiCuiNoUti
            End Get
        End Property
        
        Public ReadOnly Property N5_ACEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN5_ACE
            End Get
        End Property
        
        Public ReadOnly Property N5_ImpContrEstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN5_ImpContrEst
            End Get
        End Property
        
        Public ReadOnly Property N6_CodAnaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN6_CodAna
            End Get
        End Property
        
        Public ReadOnly Property N6_DatVarAnaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN6_DatVarAna
            End Get
        End Property
        
        Public ReadOnly Property N6_OraVarAnaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN6_OraVarAna
            End Get
        End Property
        
        Public ReadOnly Property N6_DatVarCarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN6_DatVarCar
            End Get
        End Property
        
        Public ReadOnly Property N6_OraVarCarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN6_OraVarCar
            End Get
        End Property
        
        Public ReadOnly Property N6_CodFisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN6_CodFis
            End Get
        End Property
        
        Public ReadOnly Property N6_CognomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN6_Cognome
            End Get
        End Property
        
        Public ReadOnly Property N6_NomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN6_Nome
            End Get
        End Property
        
        Public ReadOnly Property N6_TelefonoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN6_Telefono
            End Get
        End Property
        
        Public ReadOnly Property N6_CodComNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN6_CodComN
            End Get
        End Property
        
        Public ReadOnly Property N6_ComNasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN6_ComNas
            End Get
        End Property
        
        Public ReadOnly Property N6_ProNasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN6_ProNas
            End Get
        End Property
        
        Public ReadOnly Property N6_DatNasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN6_DatNas
            End Get
        End Property
        
        Public ReadOnly Property N6_SessoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN6_Sesso
            End Get
        End Property
        
        Public ReadOnly Property N6_CodComRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN6_CodComR
            End Get
        End Property
        
        Public ReadOnly Property N6_ComResColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN6_ComRes
            End Get
        End Property
        
        Public ReadOnly Property N6_ProResColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN6_ProRes
            End Get
        End Property
        
        Public ReadOnly Property N6_IndResColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN6_IndRes
            End Get
        End Property
        
        Public ReadOnly Property N6_CapResColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN6_CapRes
            End Get
        End Property
        
        Public ReadOnly Property N6_CodComDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN6_CodComD
            End Get
        End Property
        
        Public ReadOnly Property N6_ComDomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN6_ComDom
            End Get
        End Property
        
        Public ReadOnly Property N6_ProDomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN6_ProDom
            End Get
        End Property
        
        Public ReadOnly Property N6_IndDomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN6_IndDom
            End Get
        End Property
        
        Public ReadOnly Property N6_CapDomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN6_CapDom
            End Get
        End Property
        
        Public ReadOnly Property N6_QuotaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN6_Quota
            End Get
        End Property
        
        Public ReadOnly Property N6_QuotaPerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN6_QuotaPer
            End Get
        End Property
        
        Public ReadOnly Property N6_GGPerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN6_GGPer
            End Get
        End Property
        
        Public ReadOnly Property N6_QuoImpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN6_QuoImp
            End Get
        End Property
        
        Public ReadOnly Property N6_ReddEseZFUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN6_ReddEseZFU
            End Get
        End Property
        
        Public ReadOnly Property N6_QuoRitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN6_QuoRit
            End Get
        End Property
        
        Public ReadOnly Property N6_QuoCreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN6_QuoCre
            End Get
        End Property
        
        Public ReadOnly Property N6_UtiCreLimColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN6_UtiCreLim
            End Get
        End Property
        
    End Class
    
End Class
