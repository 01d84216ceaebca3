Partial Public Class ds740_044
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _740_044DataTable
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

        Public ReadOnly Property ProvenienzaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcProvenienza
            End Get
        End Property

        Public ReadOnly Property ForzaQuadroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcForzaQuadro
            End Get
        End Property

        Public ReadOnly Property QuadroChiusoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQuadroChiuso
            End Get
        End Property

        Public ReadOnly Property Calc_GColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCalc_G
            End Get
        End Property

        Public ReadOnly Property G1CodifColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcG1Codif
            End Get
        End Property

        Public ReadOnly Property G1DesAtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcG1DesAt
            End Get
        End Property

        Public ReadOnly Property CausaEsclStudiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCausaEsclStudi
            End Get
        End Property

        Public ReadOnly Property IndAtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcIndAt
            End Get
        End Property

        Public ReadOnly Property CodComColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCodCom
            End Get
        End Property

        Public ReadOnly Property ComAtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcComAt
            End Get
        End Property

        Public ReadOnly Property CapAtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCapAt
            End Get
        End Property

        Public ReadOnly Property ProAtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcProAt
            End Get
        End Property

        Public ReadOnly Property CodAtecoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCodAteco
            End Get
        End Property

        Public ReadOnly Property DesAtecoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDesAteco
            End Get
        End Property

        Public ReadOnly Property DatCessAttColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDatCessAtt
            End Get
        End Property

        Public ReadOnly Property RegForfSuccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRegForfSucc
            End Get
        End Property

        Public ReadOnly Property NoDetrArt13c5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNoDetrArt13c5
            End Get
        End Property

        Public ReadOnly Property NumModImpFamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumModImpFam
            End Get
        End Property

        Public ReadOnly Property ImpFamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpFam
            End Get
        End Property

        Public ReadOnly Property AzCongColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAzCong
            End Get
        End Property

        Public ReadOnly Property QuotaImpresaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQuotaImpresa
            End Get
        End Property

        Public ReadOnly Property MaggIVATotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcMaggIVATot
            End Get
        End Property

        Public ReadOnly Property MaggIVAParColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcMaggIVAPar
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

        Public ReadOnly Property RicaviAggioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRicaviAggio
            End Get
        End Property

        Public ReadOnly Property BarArtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcBarArt
            End Get
        End Property

        Public ReadOnly Property RicArt85_c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcRicArt85_c1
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

        Public ReadOnly Property PlusvCessPartecipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcPlusvCessPartecip
            End Get
        End Property

        Public ReadOnly Property AltriRicArt85c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcAltriRicArt85c1
            End Get
        End Property

        Public ReadOnly Property RicAltroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRicAltro
            End Get
        End Property

        Public ReadOnly Property AdegParStudiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAdegParStudi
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

        Public ReadOnly Property PlusvNoRateizz_c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcPlusvNoRateizz_c2
            End Get
        End Property

        Public ReadOnly Property PlusvRamoAz_c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcPlusvRamoAz_c1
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

        Public ReadOnly Property VarAumCod02Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumCod02
            End Get
        End Property

        Public ReadOnly Property VarAumVal02Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumVal02
            End Get
        End Property

        Public ReadOnly Property VarAumCod03Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumCod03
            End Get
        End Property

        Public ReadOnly Property AlloggiSocialiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAlloggiSociali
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

        Public ReadOnly Property VarAumCod08Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumCod08
            End Get
        End Property

        Public ReadOnly Property UtiliSoggEsteroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcUtiliSoggEstero
            End Get
        End Property

        Public ReadOnly Property VarAumCod09Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumCod09
            End Get
        End Property

        Public ReadOnly Property RedditoDaTrustColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRedditoDaTrust
            End Get
        End Property

        Public ReadOnly Property VarAumCod10Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumCod10
            End Get
        End Property

        Public ReadOnly Property RecRetiImpreseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRecRetiImprese
            End Get
        End Property

        Public ReadOnly Property VarAumCod11Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumCod11
            End Get
        End Property

        Public ReadOnly Property PlusvResidenzaEsteroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcPlusvResidenzaEstero
            End Get
        End Property

        Public ReadOnly Property VarAumCod12Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumCod12
            End Get
        End Property

        Public ReadOnly Property VarAumVal12Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumVal12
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

        Public ReadOnly Property VarAumCod14Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumCod14
            End Get
        End Property

        Public ReadOnly Property VarAumVal14Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumVal14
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

        Public ReadOnly Property VarAumCod16Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumCod16
            End Get
        End Property

        Public ReadOnly Property VarAumVal16Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumVal16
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

        Public ReadOnly Property VarAumVal20Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumVal20
            End Get
        End Property

        Public ReadOnly Property VarAumCod21Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumCod21
            End Get
        End Property

        Public ReadOnly Property VarAumVal21Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumVal21
            End Get
        End Property

        Public ReadOnly Property VarAumCod22Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumCod22
            End Get
        End Property

        Public ReadOnly Property VarAumVal22Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumVal22
            End Get
        End Property

        Public ReadOnly Property VarAumCod24Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumCod24
            End Get
        End Property

        Public ReadOnly Property VarAumVal24Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumVal24
            End Get
        End Property

        Public ReadOnly Property VarAumCod25Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumCod25
            End Get
        End Property

        Public ReadOnly Property VarAumVal25Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumVal25
            End Get
        End Property

        Public ReadOnly Property VarAumCod26Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumCod26
            End Get
        End Property

        Public ReadOnly Property VarAumVal26Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumVal26
            End Get
        End Property

        Public ReadOnly Property VarAumCod99Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumCod99
            End Get
        End Property

        Public ReadOnly Property AltriCompPosDivSuccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAltriCompPosDivSucc
            End Get
        End Property

        Public ReadOnly Property TotAltriCompPosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotAltriCompPos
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

        Public ReadOnly Property CostiAggFissoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCostiAggFisso
            End Get
        End Property

        Public ReadOnly Property CostiAggDistrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCostiAggDistr
            End Get
        End Property

        Public ReadOnly Property CostiDistrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCostiDistr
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

        Public ReadOnly Property FlagDedArt95c4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFlagDedArt95c4
            End Get
        End Property

        Public ReadOnly Property DedComplessivaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDedComplessiva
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

        Public ReadOnly Property G15CoCoCoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcG15CoCoCo
            End Get
        End Property

        Public ReadOnly Property TotSpeseLavDipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotSpeseLavDip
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

        Public ReadOnly Property AmmBeniMobiliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAmmBeniMobili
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

        Public ReadOnly Property CostiGodiTerziColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCostiGodiTerzi
            End Get
        End Property

        Public ReadOnly Property CanoniImmobiliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCanoniImmobili
            End Get
        End Property

        Public ReadOnly Property BeniLocNoFinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcBeniLocNoFin
            End Get
        End Property

        Public ReadOnly Property MinusvOrdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcMinusvOrd
            End Get
        End Property

        Public ReadOnly Property MinusvCessPartColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcMinusvCessPart
            End Get
        End Property

        Public ReadOnly Property ImpTassDedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpTassDed
            End Get
        End Property

        Public ReadOnly Property ContrQuotDedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcContrQuotDed
            End Get
        End Property

        Public ReadOnly Property SpesePiuEsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSpesePiuEs
            End Get
        End Property

        Public ReadOnly Property AltreSpPiuEsDedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAltreSpPiuEsDed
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

        Public ReadOnly Property SpBeniUsoPromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSpBeniUsoProm
            End Get
        End Property

        Public ReadOnly Property AltreSpDedRicaviColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAltreSpDedRicavi
            End Get
        End Property

        Public ReadOnly Property SpManutCompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSpManutComp
            End Get
        End Property

        Public ReadOnly Property SpManutDedEsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSpManutDedEs
            End Get
        End Property

        Public ReadOnly Property NumGGComAutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumGGComAut
            End Get
        End Property

        Public ReadOnly Property FlagDedArt66c5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFlagDedArt66c5
            End Get
        End Property

        Public ReadOnly Property DedForfAutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDedForfAut
            End Get
        End Property

        Public ReadOnly Property NumGGItaAutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumGGItaAut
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

        Public ReadOnly Property FlagUlterioreDedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcFlagUlterioreDed
            End Get
        End Property

        Public ReadOnly Property UlterioreDedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcUlterioreDed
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

        Public ReadOnly Property AltriCompNegDivSuccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAltriCompNegDivSucc
            End Get
        End Property

        Public ReadOnly Property SpPubblicitaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSpPubblicita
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

        Public ReadOnly Property FlagIrapVirtuale10Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFlagIrapVirtuale10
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

        Public ReadOnly Property FlagIrapPersDipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcFlagIrapPersDip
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

        Public ReadOnly Property VarDimCod34Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod34
            End Get
        End Property

        Public ReadOnly Property VarDimVal34Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal34
            End Get
        End Property

        Public ReadOnly Property VarDimVal35Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal35
            End Get
        End Property

        Public ReadOnly Property VarDimCod36Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod36
            End Get
        End Property

        Public ReadOnly Property VarDimVal36Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal36
            End Get
        End Property

        Public ReadOnly Property VarDimCod37Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod37
            End Get
        End Property

        Public ReadOnly Property VarDimVal37Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal37
            End Get
        End Property

        Public ReadOnly Property VarDimCod38Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod38
            End Get
        End Property

        Public ReadOnly Property VarDimVal38Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal38
            End Get
        End Property

        Public ReadOnly Property VarDimCod41Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod41
            End Get
        End Property

        Public ReadOnly Property VarDimVal41Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal41
            End Get
        End Property

        Public ReadOnly Property VarDimCod42Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod42
            End Get
        End Property

        Public ReadOnly Property VarDimVal42Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal42
            End Get
        End Property

        Public ReadOnly Property VarDimCod43Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod43
            End Get
        End Property

        Public ReadOnly Property VarDimVal43Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal43
            End Get
        End Property

        Public ReadOnly Property VarDimCod44Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod44
            End Get
        End Property

        Public ReadOnly Property VarDimVal44Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal44
            End Get
        End Property

        Public ReadOnly Property VarDimCod45Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod45
            End Get
        End Property

        Public ReadOnly Property VarDimVal45Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal45
            End Get
        End Property

        Public ReadOnly Property VarDimVal46Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal46
            End Get
        End Property

        Public ReadOnly Property VarDimCod47Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod47
            End Get
        End Property

        Public ReadOnly Property VarDimVal47Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal47
            End Get
        End Property

        Public ReadOnly Property VarDimCod49Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod49
            End Get
        End Property

        Public ReadOnly Property VarDimVal49Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal49
            End Get
        End Property

        Public ReadOnly Property VarDimCod50Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod50
            End Get
        End Property

        Public ReadOnly Property VarDimVal50Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal50
            End Get
        End Property

        Public ReadOnly Property VarDimCod53Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod53
            End Get
        End Property

        Public ReadOnly Property VarDimVal53Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal53
            End Get
        End Property

        Public ReadOnly Property VarDimCod54Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod54
            End Get
        End Property

        Public ReadOnly Property VarDimVal54Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal54
            End Get
        End Property

        Public ReadOnly Property VarDimCod55Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod55
            End Get
        End Property

        Public ReadOnly Property VarDimVal55Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal55
            End Get
        End Property

        Public ReadOnly Property VarDimCod56Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod56
            End Get
        End Property

        Public ReadOnly Property VarDimVal56Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal56
            End Get
        End Property

        Public ReadOnly Property VarDimCod57Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod57
            End Get
        End Property

        Public ReadOnly Property VarDimVal57Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal57
            End Get
        End Property

        Public ReadOnly Property VarDimCod99Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod99
            End Get
        End Property

        Public ReadOnly Property VarDimVal99Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal99
            End Get
        End Property

        Public ReadOnly Property TotAltriCompNegColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotAltriCompNeg
            End Get
        End Property

        Public ReadOnly Property BonusCapColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcBonusCap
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

        Public ReadOnly Property EsNaviPescaC3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcEsNaviPescaC3
            End Get
        End Property

        Public ReadOnly Property NaviRegrIntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNaviRegrInt
            End Get
        End Property

        Public ReadOnly Property NaviCrocieraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNaviCrociera
            End Get
        End Property

        Public ReadOnly Property ReddAttTrasfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcReddAttTrasf
            End Get
        End Property

        Public ReadOnly Property ReddDetTOTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcReddDetTOT
            End Get
        End Property

        Public ReadOnly Property TotCompNegColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotCompNeg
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

        Public ReadOnly Property ReddPart_c3dColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcReddPart_c3d
            End Get
        End Property

    End Class

End Class
