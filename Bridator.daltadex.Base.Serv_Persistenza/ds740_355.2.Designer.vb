Partial Public Class ds740_355
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_355DataTable
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements Global.System.Collections.IEnumerable
        
        Public ReadOnly Property FLAGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcFLAG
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
        
        Public ReadOnly Property ChiaveMovColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChiaveMov
            End Get
        End Property
        
        Public ReadOnly Property F1CodifColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcF1Codif
            End Get
        End Property
        
        Public ReadOnly Property F1_CausaEsclStudiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcF1_CausaEsclStudi
            End Get
        End Property
        
        Public ReadOnly Property F2_ImpScritContColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcF2_ImpScritCont
            End Get
        End Property
        
        Public ReadOnly Property F4_UtileEsercColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcF4_UtileEserc
            End Get
        End Property
        
        Public ReadOnly Property F5_PerditaEsercColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcF5_PerditaEserc
            End Get
        End Property
        
        Public ReadOnly Property F6_CompPos_AmmortUniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcF6_CompPos_AmmortUni
            End Get
        End Property
        
        Public ReadOnly Property F6_CompPos_RettifUniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcF6_CompPos_RettifUni
            End Get
        End Property
        
        Public ReadOnly Property F6_CompPos_AccantUniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcF6_CompPos_AccantUni
            End Get
        End Property
        
        Public ReadOnly Property F6_CompPos_TotUnicoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcF6_CompPos_TotUnico
            End Get
        End Property
        
        Public ReadOnly Property F7_BarArtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcF7_BarArt
            End Get
        End Property
        
        Public ReadOnly Property F7_PlusvAut_c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF7_PlusvAut_c1
            End Get
        End Property
        
        Public ReadOnly Property F7_PlusvAutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcF7_PlusvAut
            End Get
        End Property
        
        Public ReadOnly Property F8_ContrAutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcF8_ContrAut
            End Get
        End Property
        
        Public ReadOnly Property F10_ReddImmobiliTOTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcF10_ReddImmobiliTOT
            End Get
        End Property
        
        Public ReadOnly Property F11_SpeImmobiliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcF11_SpeImmobili
            End Get
        End Property
        
        Public ReadOnly Property F12_AdegParStudiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcF12_AdegParStudi
            End Get
        End Property
        
        Public ReadOnly Property F12_RicNoAnnotatiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcF12_RicNoAnnotati
            End Get
        End Property
        
        Public ReadOnly Property F13_Rim92_92b_93_94Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF13_Rim92_92b_93_94
            End Get
        End Property
        
        Public ReadOnly Property F15_IntArt_96_61Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF15_IntArt_96_61
            End Get
        End Property
        
        Public ReadOnly Property F15_IntTOTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcF15_IntTOT
            End Get
        End Property
        
        Public ReadOnly Property F16_ImpIndedTOTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcF16_ImpIndedTOT
            End Get
        End Property
        
        Public ReadOnly Property F17_Oneri_c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF17_Oneri_c1
            End Get
        End Property
        
        Public ReadOnly Property F17_OneriTOTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcF17_OneriTOT
            End Get
        End Property
        
        Public ReadOnly Property F18_SpeseArt164Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF18_SpeseArt164
            End Get
        End Property
        
        Public ReadOnly Property F19_MinusvNegColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcF19_MinusvNeg
            End Get
        End Property
        
        Public ReadOnly Property F19_MinusvTOTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcF19_MinusvTOT
            End Get
        End Property
        
        Public ReadOnly Property F20_MinusvEsentiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcF20_MinusvEsenti
            End Get
        End Property
        
        Public ReadOnly Property F21_AmmNoDed_c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF21_AmmNoDed_c1
            End Get
        End Property
        
        Public ReadOnly Property F21_AmmNoDed104Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF21_AmmNoDed104
            End Get
        End Property
        
        Public ReadOnly Property F21_AmmNoDedTOTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcF21_AmmNoDedTOT
            End Get
        End Property
        
        Public ReadOnly Property F23_SpeseRapp_c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF23_SpeseRapp_c1
            End Get
        End Property
        
        Public ReadOnly Property F23_SpeseRapp_c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF23_SpeseRapp_c2
            End Get
        End Property
        
        Public ReadOnly Property F23_SpeseTOTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcF23_SpeseTOT
            End Get
        End Property
        
        Public ReadOnly Property F24_SpManutenzioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcF24_SpManutenzione
            End Get
        End Property
        
        Public ReadOnly Property F25_Art105_c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF25_Art105_c1
            End Get
        End Property
        
        Public ReadOnly Property F25_Art106_c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF25_Art106_c2
            End Get
        End Property
        
        Public ReadOnly Property F25_AccSvalTOTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcF25_AccSvalTOT
            End Get
        End Property
        
        Public ReadOnly Property F27_SpEccQuotaDedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcF27_SpEccQuotaDed
            End Get
        End Property
        
        Public ReadOnly Property F28_DiffCambiAumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcF28_DiffCambiAum
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumCod01Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF31_VarAumCod01
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumVal01Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF31_VarAumVal01
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumCod03Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF31_VarAumCod03
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumVal03Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF31_VarAumVal03
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumCod04Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF31_VarAumCod04
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumVal04Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF31_VarAumVal04
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumCod05Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF31_VarAumCod05
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumVal05Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF31_VarAumVal05
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumCod06Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF31_VarAumCod06
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumVal06Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF31_VarAumVal06
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumCod07Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF31_VarAumCod07
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumVal07Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF31_VarAumVal07
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumCod09Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF31_VarAumCod09
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumVal09Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF31_VarAumVal09
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumCod10Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF31_VarAumCod10
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumVal10Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF31_VarAumVal10
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumCod13Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF31_VarAumCod13
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumVal13Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF31_VarAumVal13
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumCod15Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF31_VarAumCod15
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumVal15Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF31_VarAumVal15
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumCod17Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF31_VarAumCod17
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumVal17Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF31_VarAumVal17
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumCod18Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF31_VarAumCod18
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumVal18Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF31_VarAumVal18
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumCod29Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF31_VarAumCod29
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumVal29Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF31_VarAumVal29
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumCod30Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF31_VarAumCod30
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumVal30Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF31_VarAumVal30
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumCod33Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF31_VarAumCod33
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumVal33Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF31_VarAumVal33
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumCod34Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF31_VarAumCod34
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumVal34Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF31_VarAumVal34
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumCod35Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF31_VarAumCod35
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumVal35Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF31_VarAumVal35
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumCod39Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF31_VarAumCod39
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumVal39Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF31_VarAumVal39
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumCod41Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF31_VarAumCod41
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumVal41Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF31_VarAumVal41
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumCod43Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF31_VarAumCod43
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumVal43Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF31_VarAumVal43
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumCod44Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF31_VarAumCod44
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumVal44Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF31_VarAumVal44
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumCod45Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF31_VarAumCod45
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumVal45Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF31_VarAumVal45
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumCod46Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF31_VarAumCod46
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumVal46Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF31_VarAumVal46
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumCod47Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF31_VarAumCod47
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumVal47Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF31_VarAumVal47
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumCod53Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF31_VarAumCod53
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumVal53Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF31_VarAumVal53
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumCod54Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF31_VarAumCod54
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumVal54Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF31_VarAumVal54
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumCod56Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF31_VarAumCod56
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumVal56Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF31_VarAumVal56
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumCod57Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF31_VarAumCod57
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumVal57Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF31_VarAumVal57
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumCod58Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF31_VarAumCod58
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumVal58Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF31_VarAumVal58
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumCod59Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF31_VarAumCod59
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumVal59Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF31_VarAumVal59
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumCod62Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF31_VarAumCod62
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumVal62Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF31_VarAumVal62
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumCod63Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF31_VarAumCod63
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumVal63Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF31_VarAumVal63
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumCod66Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF31_VarAumCod66
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumVal66Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF31_VarAumVal66
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumCod68Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF31_VarAumCod68
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumVal68Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF31_VarAumVal68
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumCod99Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF31_VarAumCod99
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumVal99Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF31_VarAumVal99
            End Get
        End Property
        
        Public ReadOnly Property F31_AltreVarAumTOTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcF31_AltreVarAumTOT
            End Get
        End Property
        
        Public ReadOnly Property F32_VarAumTOTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcF32_VarAumTOT
            End Get
        End Property
        
        Public ReadOnly Property F34_PlusvDim_c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF34_PlusvDim_c1
            End Get
        End Property
        
        Public ReadOnly Property F34_PlusvDimColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcF34_PlusvDim
            End Get
        End Property
        
        Public ReadOnly Property Filler03Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFiller03
            End Get
        End Property
        
        Public ReadOnly Property F36_UtiParColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcF36_UtiPar
            End Get
        End Property
        
        Public ReadOnly Property F38_UtiTraspUnicoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcF38_UtiTraspUnico
            End Get
        End Property
        
        Public ReadOnly Property F39_ProvImmNoStrumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcF39_ProvImmNoStrum
            End Get
        End Property
        
        Public ReadOnly Property F40_Util95c6Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF40_Util95c6
            End Get
        End Property
        
        Public ReadOnly Property F43_SpRapprDedC1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF43_SpRapprDedC1
            End Get
        End Property
        
        Public ReadOnly Property F43_SpRapprDedC2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF43_SpRapprDedC2
            End Get
        End Property
        
        Public ReadOnly Property F43_SpRapprDedC4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF43_SpRapprDedC4
            End Get
        End Property
        
        Public ReadOnly Property F44_ProvNoCompUnicoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcF44_ProvNoCompUnico
            End Get
        End Property
        
        Public ReadOnly Property F45_DiffCambiDimColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcF45_DiffCambiDim
            End Get
        End Property
        
        Public ReadOnly Property F46_PlusvPartEs_BlacColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcF46_PlusvPartEs_Blac
            End Get
        End Property
        
        Public ReadOnly Property F46_PlusvPartEs_UnicColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcF46_PlusvPartEs_Unic
            End Get
        End Property
        
        Public ReadOnly Property F47_DivEsclusi_BlackColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcF47_DivEsclusi_Black
            End Get
        End Property
        
        Public ReadOnly Property F47_DivEsclusi_UnicoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcF47_DivEsclusi_Unico
            End Get
        End Property
        
        Public ReadOnly Property F48_UtiPrivUnicoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcF48_UtiPrivUnico
            End Get
        End Property
        
        Public ReadOnly Property F50_BonusCapEsenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcF50_BonusCapEsente
            End Get
        End Property
        
        Public ReadOnly Property F50_PatentBox_c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF50_PatentBox_c2
            End Get
        End Property
        
        Public ReadOnly Property F50_DocumentazioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcF50_Documentazione
            End Get
        End Property
        
        Public ReadOnly Property F50_EsNaviPescaC5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF50_EsNaviPescaC5
            End Get
        End Property
        
        Public ReadOnly Property F50_NaviRegistroIntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcF50_NaviRegistroInt
            End Get
        End Property
        
        Public ReadOnly Property F50_NaviCrocieraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcF50_NaviCrociera
            End Get
        End Property
        
        Public ReadOnly Property F50_ReddEsenteTOTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcF50_ReddEsenteTOT
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimCod01Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF55_VarDimCod01
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimVal01Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF55_VarDimVal01
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimCod03Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF55_VarDimCod03
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimVal03Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF55_VarDimVal03
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimCod04Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF55_VarDimCod04
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimVal04Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF55_VarDimVal04
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimCod05Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF55_VarDimCod05
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimVal05Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF55_VarDimVal05
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimCod06Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF55_VarDimCod06
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimVal06Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF55_VarDimVal06
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimCod10Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF55_VarDimCod10
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimVal10Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF55_VarDimVal10
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimCod12Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF55_VarDimCod12
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimVal12Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF55_VarDimVal12
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimCod14Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF55_VarDimCod14
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimVal14Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF55_VarDimVal14
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimCod15Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF55_VarDimCod15
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimVal15Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF55_VarDimVal15
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimCod21Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF55_VarDimCod21
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimVal21Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF55_VarDimVal21
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimCod24Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF55_VarDimCod24
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimVal24Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF55_VarDimVal24
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimCod25Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF55_VarDimCod25
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimVal25Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF55_VarDimVal25
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimCod28Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF55_VarDimCod28
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimVal28Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF55_VarDimVal28
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimCod31Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF55_VarDimCod31
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimVal31Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF55_VarDimVal31
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimCod32Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF55_VarDimCod32
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimVal32Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF55_VarDimVal32
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimCod33Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF55_VarDimCod33
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimVal33Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF55_VarDimVal33
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimCod34Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF55_VarDimCod34
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimVal34Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF55_VarDimVal34
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimCod40Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF55_VarDimCod40
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimVal40Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF55_VarDimVal40
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimCod41Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF55_VarDimCod41
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimVal41Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF55_VarDimVal41
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimCod43Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF55_VarDimCod43
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimVal43Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF55_VarDimVal43
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimCod44Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF55_VarDimCod44
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimVal44Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF55_VarDimVal44
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimCod47Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF55_VarDimCod47
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimVal47Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF55_VarDimVal47
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimCod50Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF55_VarDimCod50
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimVal50Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF55_VarDimVal50
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimCod53Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF55_VarDimCod53
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimVal53Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF55_VarDimVal53
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimCod55Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF55_VarDimCod55
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimVal55Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF55_VarDimVal55
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimCod56Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF55_VarDimCod56
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimVal56Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF55_VarDimVal56
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimCod57Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF55_VarDimCod57
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimVal57Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF55_VarDimVal57
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimCod58Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF55_VarDimCod58
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimVal58Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF55_VarDimVal58
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimCod59Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF55_VarDimCod59
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimVal59Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF55_VarDimVal59
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimCod60Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF55_VarDimCod60
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimVal60Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF55_VarDimVal60
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimCod61Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF55_VarDimCod61
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimVal61Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF55_VarDimVal61
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimCod62Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF55_VarDimCod62
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimVal62Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF55_VarDimVal62
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimCod63Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF55_VarDimCod63
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimVal63Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF55_VarDimVal63
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimCod67Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF55_VarDimCod67
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimVal67Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF55_VarDimVal67
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimCod68Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF55_VarDimCod68
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimVal68Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF55_VarDimVal68
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimCod69Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF55_VarDimCod69
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimVal69Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF55_VarDimVal69
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimCod71Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF55_VarDimCod71
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimVal71Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF55_VarDimVal71
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimCod75Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF55_VarDimCod75
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimVal75Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF55_VarDimVal75
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimCod76Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF55_VarDimCod76
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimVal76Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF55_VarDimVal76
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimCod77Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF55_VarDimCod77
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimVal77Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF55_VarDimVal77
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimCod79Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF55_VarDimCod79
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimVal79Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF55_VarDimVal79
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimCod80Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF55_VarDimCod80
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimVal80Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF55_VarDimVal80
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
        
        Public ReadOnly Property F55_VarDimCod85Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF55_VarDimCod85
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimVal85Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF55_VarDimVal85
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimCod99Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF55_VarDimCod99
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimVal99Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF55_VarDimVal99
            End Get
        End Property
        
        Public ReadOnly Property F55_AltreVarDimTOTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcF55_AltreVarDimTOT
            End Get
        End Property
        
        Public ReadOnly Property F56_VarDimTOTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcF56_VarDimTOT
            End Get
        End Property
        
        Public ReadOnly Property F57_ImpatriatiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcF57_Impatriati
            End Get
        End Property
        
        Public ReadOnly Property F57_SommaAlgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcF57_SommaAlg
            End Get
        End Property
        
        Public ReadOnly Property F58_ReddPart_c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF58_ReddPart_c1
            End Get
        End Property
        
        Public ReadOnly Property F58_ReddPart_c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF58_ReddPart_c2
            End Get
        End Property
        
        Public ReadOnly Property F58_ReddPart_c3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF58_ReddPart_c3
            End Get
        End Property
        
        Public ReadOnly Property F58_ReddPart_TOTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcF58_ReddPart_TOT
            End Get
        End Property
        
        Public ReadOnly Property F59_PerdPart_c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF59_PerdPart_c1
            End Get
        End Property
        
        Public ReadOnly Property F59_PerdPart_c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF59_PerdPart_c2
            End Get
        End Property
        
        Public ReadOnly Property F59_PerdPart_TOTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcF59_PerdPart_TOT
            End Get
        End Property
        
        Public ReadOnly Property F60_PerditeNoCompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcF60_PerditeNoComp
            End Get
        End Property
        
        Public ReadOnly Property F60_ReddLordo_c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF60_ReddLordo_c2
            End Get
        End Property
        
        Public ReadOnly Property F61_ErogLib_c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF61_ErogLib_c2
            End Get
        End Property
        
        Public ReadOnly Property F62_ProvEse_c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF62_ProvEse_c2
            End Get
        End Property
    End Class
    
End Class
