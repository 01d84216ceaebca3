Partial Public Class ds740_006
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_006DataTable
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable
        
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
        
        Public ReadOnly Property ChiaveMovColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChiaveMov
            End Get
        End Property
        
        Public ReadOnly Property ProvenienzaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcProvenienza
            End Get
        End Property
        
        Public ReadOnly Property Calc_FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCalc_F
            End Get
        End Property
        
        Public ReadOnly Property UtileLordoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcUtileLordo
            End Get
        End Property
        
        Public ReadOnly Property PerditaLordoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcPerditaLordo
            End Get
        End Property
        
        Public ReadOnly Property UtileEsercColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcUtileEserc
            End Get
        End Property
        
        Public ReadOnly Property PerditaEsercColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcPerditaEserc
            End Get
        End Property
        
        Public ReadOnly Property IASColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcIAS
            End Get
        End Property
        
        Public ReadOnly Property RimColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRim
            End Get
        End Property
        
        Public ReadOnly Property OpeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcOpe
            End Get
        End Property
        
        Public ReadOnly Property Att1094Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcAtt1094
            End Get
        End Property
        
        Public ReadOnly Property QuotaImpresaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQuotaImpresa
            End Get
        End Property
        
        Public ReadOnly Property AzCongColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAzCong
            End Get
        End Property
        
        Public ReadOnly Property ImpFamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpFam
            End Get
        End Property
        
        Public ReadOnly Property RegContrSuccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRegContrSucc
            End Get
        End Property
        
        Public ReadOnly Property CompPos_AmmortUnicoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCompPos_AmmortUnico
            End Get
        End Property
        
        Public ReadOnly Property CompPos_RettifUnicoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCompPos_RettifUnico
            End Get
        End Property
        
        Public ReadOnly Property CompPos_AccantUnicoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCompPos_AccantUnico
            End Get
        End Property
        
        Public ReadOnly Property CompPos_TotUnicoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCompPos_TotUnico
            End Get
        End Property
        
        Public ReadOnly Property PlusvAut_c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcPlusvAut_c1
            End Get
        End Property
        
        Public ReadOnly Property PlusvAutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcPlusvAut
            End Get
        End Property
        
        Public ReadOnly Property ContrAutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcContrAut
            End Get
        End Property
        
        Public ReadOnly Property CompStraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCompStra
            End Get
        End Property
        
        Public ReadOnly Property TonnageTaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTonnageTax
            End Get
        End Property
        
        Public ReadOnly Property SocAgr1093Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcSocAgr1093
            End Get
        End Property
        
        Public ReadOnly Property SocAgr1094Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcSocAgr1094
            End Get
        End Property
        
        Public ReadOnly Property AgriturismoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAgriturismo
            End Get
        End Property
        
        Public ReadOnly Property RedDetAltroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRedDetAltro
            End Get
        End Property
        
        Public ReadOnly Property ReddTerreniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcReddTerreni
            End Get
        End Property
        
        Public ReadOnly Property ReddFabbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcReddFabb
            End Get
        End Property
        
        Public ReadOnly Property ReddAgriturismoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcReddAgriturismo
            End Get
        End Property
        
        Public ReadOnly Property ReddImmobiliTOTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcReddImmobiliTOT
            End Get
        End Property
        
        Public ReadOnly Property SpeImmobiliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSpeImmobili
            End Get
        End Property
        
        Public ReadOnly Property AdegParStudiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAdegParStudi
            End Get
        End Property
        
        Public ReadOnly Property RicAltroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRicAltro
            End Get
        End Property
        
        Public ReadOnly Property RicNoAnnotatiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRicNoAnnotati
            End Get
        End Property
        
        Public ReadOnly Property Rim92_92b_93_94Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcRim92_92b_93_94
            End Get
        End Property
        
        Public ReadOnly Property CompAmmNoCorrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCompAmmNoCorr
            End Get
        End Property
        
        Public ReadOnly Property IntArt_96_61Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcIntArt_96_61
            End Get
        End Property
        
        Public ReadOnly Property AltriIntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAltriInt
            End Get
        End Property
        
        Public ReadOnly Property IntTOTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcIntTOT
            End Get
        End Property
        
        Public ReadOnly Property ImpDiffEsPrecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpDiffEsPrec
            End Get
        End Property
        
        Public ReadOnly Property AltreImpIndColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAltreImpInd
            End Get
        End Property
        
        Public ReadOnly Property ImpIndedTOTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpIndedTOT
            End Get
        End Property
        
        Public ReadOnly Property OneriIndedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcOneriInded
            End Get
        End Property
        
        Public ReadOnly Property OneriDedReddColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcOneriDedRedd
            End Get
        End Property
        
        Public ReadOnly Property Oneri_c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcOneri_c1
            End Get
        End Property
        
        Public ReadOnly Property OneriAltroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcOneriAltro
            End Get
        End Property
        
        Public ReadOnly Property OneriTOTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcOneriTOT
            End Get
        End Property
        
        Public ReadOnly Property SpeseArt164Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcSpeseArt164
            End Get
        End Property
        
        Public ReadOnly Property MinusvNegColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcMinusvNeg
            End Get
        End Property
        
        Public ReadOnly Property AltreMinusvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAltreMinusv
            End Get
        End Property
        
        Public ReadOnly Property MinusvTOTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcMinusvTOT
            End Get
        End Property
        
        Public ReadOnly Property MinusvEsentiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcMinusvEsenti
            End Get
        End Property
        
        Public ReadOnly Property AmmNoDedBeniMatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAmmNoDedBeniMat
            End Get
        End Property
        
        Public ReadOnly Property AmmNoDedBeniNoMatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAmmNoDedBeniNoMat
            End Get
        End Property
        
        Public ReadOnly Property AmmNoDed102bisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAmmNoDed102bis
            End Get
        End Property
        
        Public ReadOnly Property AmmNoDed_c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcAmmNoDed_c1
            End Get
        End Property
        
        Public ReadOnly Property AmmNoDed104Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcAmmNoDed104
            End Get
        End Property
        
        Public ReadOnly Property AmmNoDedTOTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAmmNoDedTOT
            End Get
        End Property
        
        Public ReadOnly Property VariazExArt_c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVariazExArt_c1
            End Get
        End Property
        
        Public ReadOnly Property VariazExArt_c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVariazExArt_c2
            End Get
        End Property
        
        Public ReadOnly Property VariazExArt_c3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVariazExArt_c3
            End Get
        End Property
        
        Public ReadOnly Property VariazExArt_TOTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcVariazExArt_TOT
            End Get
        End Property
        
        Public ReadOnly Property AltreSpSostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAltreSpSost
            End Get
        End Property
        
        Public ReadOnly Property SpesePiuEsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSpesePiuEs
            End Get
        End Property
        
        Public ReadOnly Property CostiIndColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCostiInd
            End Get
        End Property
        
        Public ReadOnly Property AltreSpeseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAltreSpese
            End Get
        End Property
        
        Public ReadOnly Property SpeRappIndedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSpeRappInded
            End Get
        End Property
        
        Public ReadOnly Property SpeRappDed100Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcSpeRappDed100
            End Get
        End Property
        
        Public ReadOnly Property SpeDedParzialeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSpeDedParziale
            End Get
        End Property
        
        Public ReadOnly Property SpeDedParziale75Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcSpeDedParziale75
            End Get
        End Property
        
        Public ReadOnly Property RicGestCarattColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRicGestCaratt
            End Get
        End Property
        
        Public ReadOnly Property RapprLimDedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRapprLimDed
            End Get
        End Property
        
        Public ReadOnly Property SpeAlbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSpeAlb
            End Get
        End Property
        
        Public ReadOnly Property SpeseRapp_c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcSpeseRapp_c1
            End Get
        End Property
        
        Public ReadOnly Property SpeseRapp_c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcSpeseRapp_c2
            End Get
        End Property
        
        Public ReadOnly Property SpeseTOTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSpeseTOT
            End Get
        End Property
        
        Public ReadOnly Property SpManutenzioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSpManutenzione
            End Get
        End Property
        
        Public ReadOnly Property Art105_c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcArt105_c1
            End Get
        End Property
        
        Public ReadOnly Property Art106_c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcArt106_c2
            End Get
        End Property
        
        Public ReadOnly Property AltriAccSvalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAltriAccSval
            End Get
        End Property
        
        Public ReadOnly Property AccSvalTOTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAccSvalTOT
            End Get
        End Property
        
        Public ReadOnly Property SinistriAltroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSinistriAltro
            End Get
        End Property
        
        Public ReadOnly Property SinistriC3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcSinistriC3
            End Get
        End Property
        
        Public ReadOnly Property SinistriTOTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSinistriTOT
            End Get
        End Property
        
        Public ReadOnly Property SpEccQuotaDedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSpEccQuotaDed
            End Get
        End Property
        
        Public ReadOnly Property DiffCambiAumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDiffCambiAum
            End Get
        End Property
        
        Public ReadOnly Property P_RimanenzaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP_Rimanenza
            End Get
        End Property
        
        Public ReadOnly Property P_OpereColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP_Opere
            End Get
        End Property
        
        Public ReadOnly Property P_SedeManColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP_SedeMan
            End Get
        End Property
        
        Public ReadOnly Property P_SedeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP_Sede
            End Get
        End Property
        
        Public ReadOnly Property VarDivAumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDivAum
            End Get
        End Property
        
        Public ReadOnly Property SpeTrasfContabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSpeTrasfContab
            End Get
        End Property
        
        Public ReadOnly Property SpeTrasfArt95c4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcSpeTrasfArt95c4
            End Get
        End Property
        
        Public ReadOnly Property VarAumDaRTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumDaRT
            End Get
        End Property
        
        Public ReadOnly Property DaAltAProspettoLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDaAltAProspettoL
            End Get
        End Property
        
        Public ReadOnly Property CompPosDivAltriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCompPosDivAltri
            End Get
        End Property
        
        Public ReadOnly Property CompPosDivALTAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCompPosDivALTA
            End Get
        End Property
        
        Public ReadOnly Property VarAumCod01Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumCod01
            End Get
        End Property
        
        Public ReadOnly Property VarAumVal01Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumVal01
            End Get
        End Property
        
        Public ReadOnly Property VarAumCod03Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumCod03
            End Get
        End Property
        
        Public ReadOnly Property VarAumVal03Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumVal03
            End Get
        End Property
        
        Public ReadOnly Property VarAumCod04Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumCod04
            End Get
        End Property
        
        Public ReadOnly Property VarAumVal04Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumVal04
            End Get
        End Property
        
        Public ReadOnly Property VarAumCod05Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumCod05
            End Get
        End Property
        
        Public ReadOnly Property VarAumVal05Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumVal05
            End Get
        End Property
        
        Public ReadOnly Property VarAumCod06Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumCod06
            End Get
        End Property
        
        Public ReadOnly Property VarAumVal06Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumVal06
            End Get
        End Property
        
        Public ReadOnly Property VarAumCod07Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumCod07
            End Get
        End Property
        
        Public ReadOnly Property VarAumVal07Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumVal07
            End Get
        End Property
        
        Public ReadOnly Property VarAumCod09Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumCod09
            End Get
        End Property
        
        Public ReadOnly Property VarAumVal09Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumVal09
            End Get
        End Property
        
        Public ReadOnly Property VarAumCod10Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumCod10
            End Get
        End Property
        
        Public ReadOnly Property VarAumVal10Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumVal10
            End Get
        End Property
        
        Public ReadOnly Property VarAumCod13Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumCod13
            End Get
        End Property
        
        Public ReadOnly Property VarAumVal13Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumVal13
            End Get
        End Property
        
        Public ReadOnly Property VarAumCod15Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumCod15
            End Get
        End Property
        
        Public ReadOnly Property VarAumVal15Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumVal15
            End Get
        End Property
        
        Public ReadOnly Property VarAumCod17Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumCod17
            End Get
        End Property
        
        Public ReadOnly Property VarAumVal17Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumVal17
            End Get
        End Property
        
        Public ReadOnly Property VarAumCod18Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumCod18
            End Get
        End Property
        
        Public ReadOnly Property VarAumVal18Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumVal18
            End Get
        End Property
        
        Public ReadOnly Property VarAumCod29Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumCod29
            End Get
        End Property
        
        Public ReadOnly Property VarAumVal29Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumVal29
            End Get
        End Property
        
        Public ReadOnly Property VarAumCod30Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumCod30
            End Get
        End Property
        
        Public ReadOnly Property VarAumVal30Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumVal30
            End Get
        End Property
        
        Public ReadOnly Property VarAumCod33Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumCod33
            End Get
        End Property
        
        Public ReadOnly Property VarAumVal33Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumVal33
            End Get
        End Property
        
        Public ReadOnly Property VarAumCod34Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumCod34
            End Get
        End Property
        
        Public ReadOnly Property VarAumVal34Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumVal34
            End Get
        End Property
        
        Public ReadOnly Property VarAumCod35Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumCod35
            End Get
        End Property
        
        Public ReadOnly Property VarAumVal35Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumVal35
            End Get
        End Property
        
        Public ReadOnly Property VarAumCod39Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumCod39
            End Get
        End Property
        
        Public ReadOnly Property VarAumVal39Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumVal39
            End Get
        End Property
        
        Public ReadOnly Property VarAumCod41Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumCod41
            End Get
        End Property
        
        Public ReadOnly Property VarAumVal41Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumVal41
            End Get
        End Property
        
        Public ReadOnly Property VarAumCod43Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumCod43
            End Get
        End Property
        
        Public ReadOnly Property VarAumVal43Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumVal43
            End Get
        End Property
        
        Public ReadOnly Property VarAumCod44Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumCod44
            End Get
        End Property
        
        Public ReadOnly Property VarAumVal44Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumVal44
            End Get
        End Property
        
        Public ReadOnly Property VarAumCod45Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumCod45
            End Get
        End Property
        
        Public ReadOnly Property VarAumVal45Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumVal45
            End Get
        End Property
        
        Public ReadOnly Property VarAumCod46Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumCod46
            End Get
        End Property
        
        Public ReadOnly Property VarAumVal46Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumVal46
            End Get
        End Property
        
        Public ReadOnly Property VarAumCod47Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumCod47
            End Get
        End Property
        
        Public ReadOnly Property VarAumVal47Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumVal47
            End Get
        End Property
        
        Public ReadOnly Property VarAumCod53Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumCod53
            End Get
        End Property
        
        Public ReadOnly Property VarAumVal53Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumVal53
            End Get
        End Property
        
        Public ReadOnly Property VarAumCod54Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumCod54
            End Get
        End Property
        
        Public ReadOnly Property VarAumVal54Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumVal54
            End Get
        End Property
        
        Public ReadOnly Property VarAumCod56Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumCod56
            End Get
        End Property
        
        Public ReadOnly Property VarAumVal56Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumVal56
            End Get
        End Property
        
        Public ReadOnly Property VarAumCod57Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumCod57
            End Get
        End Property
        
        Public ReadOnly Property VarAumVal57Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumVal57
            End Get
        End Property
        
        Public ReadOnly Property VarAumCod58Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumCod58
            End Get
        End Property
        
        Public ReadOnly Property VarAumVal58Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumVal58
            End Get
        End Property
        
        Public ReadOnly Property VarAumCod59Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumCod59
            End Get
        End Property
        
        Public ReadOnly Property VarAumVal59Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumVal59
            End Get
        End Property
        
        Public ReadOnly Property VarAumCod62Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumCod62
            End Get
        End Property
        
        Public ReadOnly Property VarAumVal62Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumVal62
            End Get
        End Property
        
        Public ReadOnly Property VarAumCod63Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumCod63
            End Get
        End Property
        
        Public ReadOnly Property VarAumVal63Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumVal63
            End Get
        End Property
        
        Public ReadOnly Property VarAumCod66Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumCod66
            End Get
        End Property
        
        Public ReadOnly Property VarAumVal66Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumVal66
            End Get
        End Property
        
        Public ReadOnly Property VarAumCod67Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumCod67
            End Get
        End Property
        
        Public ReadOnly Property VarAumVal67Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumVal67
            End Get
        End Property
        
        Public ReadOnly Property VarAumCod68Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumCod68
            End Get
        End Property
        
        Public ReadOnly Property VarAumVal68Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumVal68
            End Get
        End Property
        
        Public ReadOnly Property VarAumCod69Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumCod69
            End Get
        End Property
        
        Public ReadOnly Property VarAumVal69Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumVal69
            End Get
        End Property
        
        Public ReadOnly Property VarAumCod70Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumCod70
            End Get
        End Property
        
        Public ReadOnly Property VarAumVal70Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumVal70
            End Get
        End Property
        
        Public ReadOnly Property VarAumCod71Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumCod71
            End Get
        End Property
        
        Public ReadOnly Property VarAumVal71Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumVal71
            End Get
        End Property
        
        Public ReadOnly Property VarAumCod99Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumCod99
            End Get
        End Property
        
        Public ReadOnly Property VarAumVal99Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumVal99
            End Get
        End Property
        
        Public ReadOnly Property AltreVarAumTOTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAltreVarAumTOT
            End Get
        End Property
        
        Public ReadOnly Property VarAumTOTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumTOT
            End Get
        End Property
        
        Public ReadOnly Property PlusvDim_c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcPlusvDim_c1
            End Get
        End Property
        
        Public ReadOnly Property PlusvDimColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcPlusvDim
            End Get
        End Property
        
        Public ReadOnly Property PerdMarittUnicoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcPerdMarittUnico
            End Get
        End Property
        
        Public ReadOnly Property UtiTraspUnicoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcUtiTraspUnico
            End Get
        End Property
        
        Public ReadOnly Property ProvImmNoStrumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcProvImmNoStrum
            End Get
        End Property
        
        Public ReadOnly Property Comp95c5_HColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcComp95c5_H
            End Get
        End Property
        
        Public ReadOnly Property Comp95c5_LColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcComp95c5_L
            End Get
        End Property
        
        Public ReadOnly Property UtiCompTOTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcUtiCompTOT
            End Get
        End Property
        
        Public ReadOnly Property Sval_106TOTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSval_106TOT
            End Get
        End Property
        
        Public ReadOnly Property RisSinistriAltroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRisSinistriAltro
            End Get
        End Property
        
        Public ReadOnly Property RisSinistriC3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcRisSinistriC3
            End Get
        End Property
        
        Public ReadOnly Property RisSinistriTOTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRisSinistriTOT
            End Get
        End Property
        
        Public ReadOnly Property SpesePiuEsDimColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSpesePiuEsDim
            End Get
        End Property
        
        Public ReadOnly Property AltreSpeseDimColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAltreSpeseDim
            End Get
        End Property
        
        Public ReadOnly Property QuoDedSpRapprColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQuoDedSpRappr
            End Get
        End Property
        
        Public ReadOnly Property SpeAlbDed75Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcSpeAlbDed75
            End Get
        End Property
        
        Public ReadOnly Property SpRapprDedC1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcSpRapprDedC1
            End Get
        End Property
        
        Public ReadOnly Property SpRapprDedC2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcSpRapprDedC2
            End Get
        End Property
        
        Public ReadOnly Property SpRapprDedC4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcSpRapprDedC4
            End Get
        End Property
        
        Public ReadOnly Property ProvNoCompUnicoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcProvNoCompUnico
            End Get
        End Property
        
        Public ReadOnly Property PlusvPartEs_UnicoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcPlusvPartEs_Unico
            End Get
        End Property
        
        Public ReadOnly Property DivEsclusi_UnicoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDivEsclusi_Unico
            End Get
        End Property
        
        Public ReadOnly Property RicAgriturismo_SPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRicAgriturismo_SP
            End Get
        End Property
        
        Public ReadOnly Property UtiPrivUnicoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcUtiPrivUnico
            End Get
        End Property
        
        Public ReadOnly Property IrapIndedAliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcIrapIndedAli
            End Get
        End Property
        
        Public ReadOnly Property IrapIndEsenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcIrapIndEsente
            End Get
        End Property
        
        Public ReadOnly Property BonusCapEsenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcBonusCapEsente
            End Get
        End Property
        
        Public ReadOnly Property PatentBox_c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcPatentBox_c2
            End Get
        End Property
        
        Public ReadOnly Property DocumentazioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDocumentazione
            End Get
        End Property
        
        Public ReadOnly Property EsNaviPescaC5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcEsNaviPescaC5
            End Get
        End Property
        
        Public ReadOnly Property NaviRegistroIntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNaviRegistroInt
            End Get
        End Property
        
        Public ReadOnly Property NaviCrocieraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNaviCrociera
            End Get
        End Property
        
        Public ReadOnly Property AttTrasfTerrStatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAttTrasfTerrStato
            End Get
        End Property
        
        Public ReadOnly Property ReddEsenteTOTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcReddEsenteTOT
            End Get
        End Property
        
        Public ReadOnly Property DiffCambiDimColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDiffCambiDim
            End Get
        End Property
        
        Public ReadOnly Property RimanOp_SP_ENCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRimanOp_SP_ENC
            End Get
        End Property
        
        Public ReadOnly Property RimanenzaSC_SPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRimanenzaSC_SP
            End Get
        End Property
        
        Public ReadOnly Property CompNegSC_SPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCompNegSC_SP
            End Get
        End Property
        
        Public ReadOnly Property CompNegTOTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCompNegTOT
            End Get
        End Property
        
        Public ReadOnly Property NumGGItaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumGGIta
            End Get
        End Property
        
        Public ReadOnly Property NumGGEstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumGGEst
            End Get
        End Property
        
        Public ReadOnly Property C06SpeseManColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC06SpeseMan
            End Get
        End Property
        
        Public ReadOnly Property C07AbPrincColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC07AbPrinc
            End Get
        End Property
        
        Public ReadOnly Property C08C1093Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC08C1093
            End Get
        End Property
        
        Public ReadOnly Property C08C1094Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC08C1094
            End Get
        End Property
        
        Public ReadOnly Property C9AttAgri_ENCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC9AttAgri_ENC
            End Get
        End Property
        
        Public ReadOnly Property C10CompNeg_PFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC10CompNeg_PF
            End Get
        End Property
        
        Public ReadOnly Property IrapVirtuale10Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcIrapVirtuale10
            End Get
        End Property
        
        Public ReadOnly Property DedCarbManColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDedCarbMan
            End Get
        End Property
        
        Public ReadOnly Property DedCarbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDedCarb
            End Get
        End Property
        
        Public ReadOnly Property VarDivSucc99Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDivSucc99
            End Get
        End Property
        
        Public ReadOnly Property EntiFin99Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcEntiFin99
            End Get
        End Property
        
        Public ReadOnly Property RecFiscBeniMat99Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcRecFiscBeniMat99
            End Get
        End Property
        
        Public ReadOnly Property RecFiscBeniNoMat99Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcRecFiscBeniNoMat99
            End Get
        End Property
        
        Public ReadOnly Property RecFiscBeniGrat99Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcRecFiscBeniGrat99
            End Get
        End Property
        
        Public ReadOnly Property CreImp99Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCreImp99
            End Get
        End Property
        
        Public ReadOnly Property NumGGCom99Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumGGCom99
            End Get
        End Property
        
        Public ReadOnly Property NumGGIta99Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumGGIta99
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod01Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod01
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal01Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal01
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod03Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod03
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal03Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal03
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod04Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod04
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal04Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal04
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod05Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod05
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal05Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal05
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod06Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod06
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal06Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal06
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod10Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod10
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal10Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal10
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod12Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod12
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal12Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal12
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod14Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod14
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal14Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal14
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod15Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod15
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal15Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal15
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod21Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod21
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal21Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal21
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod24Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod24
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal24Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal24
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod25Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod25
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal25Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal25
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod28Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod28
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal28Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal28
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod29Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod29
            End Get
        End Property
        
    End Class
    
End Class
