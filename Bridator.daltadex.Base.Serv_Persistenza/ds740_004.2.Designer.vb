Partial Public Class ds740_004
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_004DataTable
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
        
        Public ReadOnly Property UnicoStpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcUnicoStp
            End Get
        End Property
        
        Public ReadOnly Property Calc_GColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCalc_G
            End Get
        End Property
        
        Public ReadOnly Property CodifOldColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCodifOld
            End Get
        End Property
        
        Public ReadOnly Property CausaEsclParColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCausaEsclPar
            End Get
        End Property
        
        Public ReadOnly Property DatCessAttColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDatCessAtt
            End Get
        End Property
        
        Public ReadOnly Property BarArtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcBarArt
            End Get
        End Property
        
        Public ReadOnly Property SocAgricolaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSocAgricola
            End Get
        End Property
        
        Public ReadOnly Property Att1094Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcAtt1094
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
        
        Public ReadOnly Property QuotaImpresaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQuotaImpresa
            End Get
        End Property
        
        Public ReadOnly Property RegContrSuccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRegContrSucc
            End Get
        End Property
        
        Public ReadOnly Property NoDetrArt13c5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNoDetrArt13c5
            End Get
        End Property
        
        Public ReadOnly Property RicArt85_c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcRicArt85_c1
            End Get
        End Property
        
        Public ReadOnly Property RicArt85_DedForfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRicArt85_DedForf
            End Get
        End Property
        
        Public ReadOnly Property RicArt85_FlagDedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRicArt85_FlagDed
            End Get
        End Property
        
        Public ReadOnly Property RicArt85_AgritColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRicArt85_Agrit
            End Get
        End Property
        
        Public ReadOnly Property RicArt85_c1094Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcRicArt85_c1094
            End Get
        End Property
        
        Public ReadOnly Property RicArt85_c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcRicArt85_c2
            End Get
        End Property
        
        Public ReadOnly Property AltriRicaviColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAltriRicavi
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
        
        Public ReadOnly Property PlusvAut_daAltA_c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcPlusvAut_daAltA_c1
            End Get
        End Property
        
        Public ReadOnly Property PlusvAut_daAltA_c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcPlusvAut_daAltA_c2
            End Get
        End Property
        
        Public ReadOnly Property PlusvNoRateizz_c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcPlusvNoRateizz_c1
            End Get
        End Property
        
        Public ReadOnly Property PlusvRamoAz_c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcPlusvRamoAz_c1
            End Get
        End Property
        
        Public ReadOnly Property PlusvNoRateizz_c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcPlusvNoRateizz_c2
            End Get
        End Property
        
        Public ReadOnly Property PlusvAut_c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcPlusvAut_c1
            End Get
        End Property
        
        Public ReadOnly Property PlusvAut_c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcPlusvAut_c2
            End Get
        End Property
        
        Public ReadOnly Property ContrAut_daAltAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcContrAut_daAltA
            End Get
        End Property
        
        Public ReadOnly Property ContrNoRateizzColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcContrNoRateizz
            End Get
        End Property
        
        Public ReadOnly Property ContrAutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcContrAut
            End Get
        End Property
        
        Public ReadOnly Property TerreniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTerreni
            End Get
        End Property
        
        Public ReadOnly Property FabbricatiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcFabbricati
            End Get
        End Property
        
        Public ReadOnly Property CompPosDivAltriPFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCompPosDivAltriPF
            End Get
        End Property
        
        Public ReadOnly Property CompPosDivAltAPFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCompPosDivAltAPF
            End Get
        End Property
        
        Public ReadOnly Property TotCompPosPFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotCompPosPF
            End Get
        End Property
        
        Public ReadOnly Property TotAltriCompPosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotAltriCompPos
            End Get
        End Property
        
        Public ReadOnly Property ReddArt32Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcReddArt32
            End Get
        End Property
        
        Public ReadOnly Property TotCompPosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotCompPos
            End Get
        End Property
        
        Public ReadOnly Property EsistInizialiArt92Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcEsistInizialiArt92
            End Get
        End Property
        
        Public ReadOnly Property EsistInizialiArt93Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcEsistInizialiArt93
            End Get
        End Property
        
        Public ReadOnly Property EsistInizialiArt94Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcEsistInizialiArt94
            End Get
        End Property
        
        Public ReadOnly Property TotEsistInizialiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotEsistIniziali
            End Get
        End Property
        
        Public ReadOnly Property CostiMatPrimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCostiMatPrime
            End Get
        End Property
        
        Public ReadOnly Property AltreSpeseLavDipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAltreSpeseLavDip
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
        
        Public ReadOnly Property SpeTrasCorrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSpeTrasCorr
            End Get
        End Property
        
        Public ReadOnly Property DedComplessivaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDedComplessiva
            End Get
        End Property
        
        Public ReadOnly Property TotSpeseLavDipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotSpeseLavDip
            End Get
        End Property
        
        Public ReadOnly Property G15SpeLavDipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcG15SpeLavDip
            End Get
        End Property
        
        Public ReadOnly Property G15DiCuiProfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcG15DiCuiProf
            End Get
        End Property
        
        Public ReadOnly Property G15DiCuiTerziColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcG15DiCuiTerzi
            End Get
        End Property
        
        Public ReadOnly Property G15CoCoCoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcG15CoCoCo
            End Get
        End Property
        
        Public ReadOnly Property UtiliAssociatiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcUtiliAssociati
            End Get
        End Property
        
        Public ReadOnly Property QuoteAmmortamentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQuoteAmmortamento
            End Get
        End Property
        
        Public ReadOnly Property BeniNoSupEuro516Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcBeniNoSupEuro516
            End Get
        End Property
        
        Public ReadOnly Property CanoniLocFinanziariaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCanoniLocFinanziaria
            End Get
        End Property
        
        Public ReadOnly Property AltriCompNegDivSuccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAltriCompNegDivSucc
            End Get
        End Property
        
        Public ReadOnly Property SpesePiuEs_CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSpesePiuEs_C
            End Get
        End Property
        
        Public ReadOnly Property SpesePiuEs_DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSpesePiuEs_D
            End Get
        End Property
        
        Public ReadOnly Property SpesePiuEs_EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSpesePiuEs_E
            End Get
        End Property
        
        Public ReadOnly Property SpesePiuEs_GColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSpesePiuEs_G
            End Get
        End Property
        
        Public ReadOnly Property SpesePiuEsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSpesePiuEs
            End Get
        End Property
        
        Public ReadOnly Property NumGGComAutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumGGComAut
            End Get
        End Property
        
        Public ReadOnly Property NumGGItaAutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumGGItaAut
            End Get
        End Property
        
        Public ReadOnly Property DedForfAutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDedForfAut
            End Get
        End Property
        
        Public ReadOnly Property NumAutoMotoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumAutoMoto
            End Get
        End Property
        
        Public ReadOnly Property DedAutoMotoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDedAutoMoto
            End Get
        End Property
        
        Public ReadOnly Property UlterioreDedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcUlterioreDed
            End Get
        End Property
        
        Public ReadOnly Property SpBeniUsoPromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSpBeniUsoProm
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
        
        Public ReadOnly Property SpeseNewCostDedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSpeseNewCostDed
            End Get
        End Property
        
        Public ReadOnly Property SpeAlbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSpeAlb
            End Get
        End Property
        
        Public ReadOnly Property SpeAlbDedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSpeAlbDed
            End Get
        End Property
        
        Public ReadOnly Property SpeRappAltAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSpeRappAltA
            End Get
        End Property
        
        Public ReadOnly Property DedAttAgritColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDedAttAgrit
            End Get
        End Property
        
        Public ReadOnly Property TotAltriCompNegColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotAltriCompNeg
            End Get
        End Property
        
        Public ReadOnly Property TotCompNegColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotCompNeg
            End Get
        End Property
        
        Public ReadOnly Property BonusCapColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcBonusCap
            End Get
        End Property
        
        Public ReadOnly Property RetiImpreseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRetiImprese
            End Get
        End Property
        
        Public ReadOnly Property ReddDetTOTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcReddDetTOT
            End Get
        End Property
        
        Public ReadOnly Property DifferenzaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDifferenza
            End Get
        End Property
        
        Public ReadOnly Property ReddPart_c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcReddPart_c1
            End Get
        End Property
        
        Public ReadOnly Property ReddPart_c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcReddPart_c2
            End Get
        End Property
        
        Public ReadOnly Property ReddPart_c3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcReddPart_c3
            End Get
        End Property
        
        Public ReadOnly Property ReddPart_c3aColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcReddPart_c3a
            End Get
        End Property
        
        Public ReadOnly Property ReddPart_c3bColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcReddPart_c3b
            End Get
        End Property
        
        Public ReadOnly Property ReddPart_c3cColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcReddPart_c3c
            End Get
        End Property
        
        Public ReadOnly Property ReddPart_TOTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcReddPart_TOT
            End Get
        End Property
        
        Public ReadOnly Property PerdPart_c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcPerdPart_c1
            End Get
        End Property
        
        Public ReadOnly Property PerdPart_c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcPerdPart_c2
            End Get
        End Property
        
        Public ReadOnly Property PerdPart_c2aColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcPerdPart_c2a
            End Get
        End Property
        
        Public ReadOnly Property PerdPart_TOTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcPerdPart_TOT
            End Get
        End Property
        
        Public ReadOnly Property PerditeNoCompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcPerditeNoComp
            End Get
        End Property
        
        Public ReadOnly Property ReddLordo_c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcReddLordo_c2
            End Get
        End Property
        
        Public ReadOnly Property PerdNoCompIllColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcPerdNoCompIll
            End Get
        End Property
        
        Public ReadOnly Property ErogLib_c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcErogLib_c1
            End Get
        End Property
        
        Public ReadOnly Property ErogLib_c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcErogLib_c2
            End Get
        End Property
        
        Public ReadOnly Property ProvEse_c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcProvEse_c1
            End Get
        End Property
        
        Public ReadOnly Property ProvEse_c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcProvEse_c2
            End Get
        End Property
        
        Public ReadOnly Property PerdTrasfLimColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcPerdTrasfLim
            End Get
        End Property
        
        Public ReadOnly Property PerdTrasfPienaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcPerdTrasfPiena
            End Get
        End Property
        
        Public ReadOnly Property ACE_SPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcACE_SP
            End Get
        End Property
        
        Public ReadOnly Property ReddPerd_EncSpPfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcReddPerd_EncSpPf
            End Get
        End Property
        
        Public ReadOnly Property ImpSostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSost
            End Get
        End Property
        
        Public ReadOnly Property ConiugaleCPBc1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcConiugaleCPBc1
            End Get
        End Property
        
        Public ReadOnly Property ConiugaleCPBc2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcConiugaleCPBc2
            End Get
        End Property
        
        Public ReadOnly Property ConiugaleCPBc3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcConiugaleCPBc3
            End Get
        End Property
        
        Public ReadOnly Property ConiugalePFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcConiugalePF
            End Get
        End Property
        
        Public ReadOnly Property ReddImprPFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcReddImprPF
            End Get
        End Property
        
        Public ReadOnly Property PerditeComp_c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcPerditeComp_c1
            End Get
        End Property
        
        Public ReadOnly Property PerditeComp_c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcPerditeComp_c2
            End Get
        End Property
        
        Public ReadOnly Property PerditeComp_c3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcPerditeComp_c3
            End Get
        End Property
        
        Public ReadOnly Property PerditeComp_c4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcPerditeComp_c4
            End Get
        End Property
        
        Public ReadOnly Property Reddito_ENC_PFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcReddito_ENC_PF
            End Get
        End Property
        
        Public ReadOnly Property RitNonUtilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRitNonUtil
            End Get
        End Property
        
        Public ReadOnly Property RitNonUtil_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRitNonUtil_Flag
            End Get
        End Property
        
        Public ReadOnly Property RendACEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRendACE
            End Get
        End Property
        
        Public ReadOnly Property AV_CreFondC2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcAV_CreFondC2
            End Get
        End Property
        
        Public ReadOnly Property AV_CreEsteroC2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcAV_CreEsteroC2
            End Get
        End Property
        
        Public ReadOnly Property AV_CreAltriC2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcAV_CreAltriC2
            End Get
        End Property
        
        Public ReadOnly Property AV_RitC2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcAV_RitC2
            End Get
        End Property
        
        Public ReadOnly Property AV_EccTrasC2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcAV_EccTrasC2
            End Get
        End Property
        
        Public ReadOnly Property AV_AccTrasC2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcAV_AccTrasC2
            End Get
        End Property
        
        Public ReadOnly Property SituazioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSituazione
            End Get
        End Property
        
        Public ReadOnly Property ReddPart_c1_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcReddPart_c1_Ires
            End Get
        End Property
        
        Public ReadOnly Property ReddPart_c2_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcReddPart_c2_Ires
            End Get
        End Property
        
        Public ReadOnly Property PerdPart_c1_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcPerdPart_c1_Ires
            End Get
        End Property
        
        Public ReadOnly Property PerdPart_c2_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcPerdPart_c2_Ires
            End Get
        End Property
        
        Public ReadOnly Property PerdNoCompIll_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcPerdNoCompIll_Ires
            End Get
        End Property
        
        Public ReadOnly Property ErogLib_c1_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcErogLib_c1_Ires
            End Get
        End Property
        
        Public ReadOnly Property ProvEse_c1_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcProvEse_c1_Ires
            End Get
        End Property
        
        Public ReadOnly Property PerdTrasfLim_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcPerdTrasfLim_Ires
            End Get
        End Property
        
        Public ReadOnly Property PerdTrasfPiena_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcPerdTrasfPiena_Ires
            End Get
        End Property
        
        Public ReadOnly Property ACE_SP_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcACE_SP_Ires
            End Get
        End Property
        
        Public ReadOnly Property ConiugalePF_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcConiugalePF_Ires
            End Get
        End Property
        
        Public ReadOnly Property ReddImprPF_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcReddImprPF_Ires
            End Get
        End Property
        
        Public ReadOnly Property ConReddMin_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcConReddMin_Ires
            End Get
        End Property
        
        Public ReadOnly Property ImprReddMin_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcImprReddMin_Ires
            End Get
        End Property
        
        Public ReadOnly Property ConPerdNoComp_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcConPerdNoComp_Ires
            End Get
        End Property
        
        Public ReadOnly Property ImpPerdNoComp_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpPerdNoComp_Ires
            End Get
        End Property
        
        Public ReadOnly Property PerditePrec_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcPerditePrec_Ires
            End Get
        End Property
        
        Public ReadOnly Property CompNegDivAltriPFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCompNegDivAltriPF
            End Get
        End Property
        
        Public ReadOnly Property CompNegDivAltAPFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCompNegDivAltAPF
            End Get
        End Property
        
        Public ReadOnly Property TotCompNegPFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotCompNegPF
            End Get
        End Property
        
        Public ReadOnly Property DedAutotrasportatoriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDedAutotrasportatori
            End Get
        End Property
        
        Public ReadOnly Property FabbStrumImp_c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFabbStrumImp_c2
            End Get
        End Property
        
        Public ReadOnly Property FabbStrumImp_c4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFabbStrumImp_c4
            End Get
        End Property
        
        Public ReadOnly Property AltriFabbImp_c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcAltriFabbImp_c2
            End Get
        End Property
        
        Public ReadOnly Property AltriFabbImp_c4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcAltriFabbImp_c4
            End Get
        End Property
        
        Public ReadOnly Property ReddSocioIresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcReddSocioIres
            End Get
        End Property
        
        Public ReadOnly Property PerdSocioIresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcPerdSocioIres
            End Get
        End Property
        
        Public ReadOnly Property PossessoDocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcPossessoDoc
            End Get
        End Property
        
        Public ReadOnly Property TipoContrattoAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTipoContrattoA
            End Get
        End Property
        
        Public ReadOnly Property TipoContrattoBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTipoContrattoB
            End Get
        End Property
        
        Public ReadOnly Property TipoContrattoCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTipoContrattoC
            End Get
        End Property
        
        Public ReadOnly Property CompPositiviColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCompPositivi
            End Get
        End Property
        
        Public ReadOnly Property CompNegativiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCompNegativi
            End Get
        End Property
        
        Public ReadOnly Property FlagDedArt95c4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFlagDedArt95c4
            End Get
        End Property
        
        Public ReadOnly Property FlagDedArt66c5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFlagDedArt66c5
            End Get
        End Property
        
        Public ReadOnly Property NumModImpFamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumModImpFam
            End Get
        End Property
        
        Public ReadOnly Property IvaDovParColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcIvaDovPar
            End Get
        End Property
        
        Public ReadOnly Property G35c5ManColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcG35c5Man
            End Get
        End Property
        
        Public ReadOnly Property G35c5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG35c5
            End Get
        End Property
        
        Public ReadOnly Property CodImpSostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCodImpSost
            End Get
        End Property
        
        Public ReadOnly Property S2c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS2c1
            End Get
        End Property
        
        Public ReadOnly Property S2c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS2c2
            End Get
        End Property
        
        Public ReadOnly Property S2c3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS2c3
            End Get
        End Property
        
        Public ReadOnly Property S2c4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS2c4
            End Get
        End Property
        
        Public ReadOnly Property S3c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS3c1
            End Get
        End Property
        
        Public ReadOnly Property S3c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS3c2
            End Get
        End Property
        
        Public ReadOnly Property S3c3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS3c3
            End Get
        End Property
        
        Public ReadOnly Property S3c4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS3c4
            End Get
        End Property
        
        Public ReadOnly Property S4c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS4c1
            End Get
        End Property
        
        Public ReadOnly Property S4c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS4c2
            End Get
        End Property
        
        Public ReadOnly Property S4c3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS4c3
            End Get
        End Property
        
        Public ReadOnly Property S4c4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS4c4
            End Get
        End Property
        
        Public ReadOnly Property NumModSocAgrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumModSocAgr
            End Get
        End Property
        
        Public ReadOnly Property FlagUlterioreDedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcFlagUlterioreDed
            End Get
        End Property
        
        Public ReadOnly Property UnicoStpRSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcUnicoStpRS
            End Get
        End Property
        
        Public ReadOnly Property FlagIMUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcFlagIMU
            End Get
        End Property
        
        Public ReadOnly Property PerdTrasf_TOTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcPerdTrasf_TOT
            End Get
        End Property
        
        Public ReadOnly Property PerdTrasf_TOTIresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcPerdTrasf_TOTIres
            End Get
        End Property
        
        Public ReadOnly Property RendNozionaleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRendNozionale
            End Get
        End Property
        
        Public ReadOnly Property DedCarburantiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDedCarburanti
            End Get
        End Property
        
        Public ReadOnly Property DedAutoEntroComuneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDedAutoEntroComune
            End Get
        End Property
        
        Public ReadOnly Property FlagDedRegioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcFlagDedRegione
            End Get
        End Property
        
        Public ReadOnly Property DedAutoRegioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDedAutoRegione
            End Get
        End Property
        
        Public ReadOnly Property ReddEsenteZFUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcReddEsenteZFU
            End Get
        End Property
        
        Public ReadOnly Property ReddZFUDicuiCollColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcReddZFUDicuiColl
            End Get
        End Property
        
        Public ReadOnly Property RicaviRinnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRicaviRinno
            End Get
        End Property
        
        Public ReadOnly Property RegForfSuccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRegForfSucc
            End Get
        End Property
        
        Public ReadOnly Property RitBonificiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRitBonifici
            End Get
        End Property
        
        Public ReadOnly Property AV_ImposteEstereC1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcAV_ImposteEstereC1
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod01Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod01
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod02Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod02
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal02Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal02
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
        
        Public ReadOnly Property VarDimCod07Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod07
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal07Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal07
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod08Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod08
            End Get
        End Property
        
        Public ReadOnly Property TotSpeRappColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotSpeRapp
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod09Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod09
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal09Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal09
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
        
        Public ReadOnly Property VarDimCod11Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod11
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal11Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal11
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
        
        Public ReadOnly Property VarDimCod13Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod13
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal13Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal13
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod14Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod14
            End Get
        End Property
        
        Public ReadOnly Property IrapVirtuale10Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcIrapVirtuale10
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod15Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod15
            End Get
        End Property
        
        Public ReadOnly Property IrapDipendenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcIrapDipendente
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod16Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod16
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal16Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal16
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod17Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod17
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal17Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal17
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod19Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod19
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal19Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal19
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod20Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod20
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal20Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal20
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
        
        Public ReadOnly Property VarDimCod22Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod22
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal22Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal22
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod23Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod23
            End Get
        End Property
        
        Public ReadOnly Property ImuDedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcImuDed
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod26Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod26
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal26Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal26
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod27Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod27
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal27Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal27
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
        
        Public ReadOnly Property VarDimVal29Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal29
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod30Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod30
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal30Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal30
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod31Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod31
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal31Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal31
            End Get
        End Property
        
    End Class
    
End Class
