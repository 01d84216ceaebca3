Option Strict Off
Option Explicit On

Partial Public Class ds740_119
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_119DataTable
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
        
        Public ReadOnly Property S1QuaRifColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS1QuaRif
            End Get
        End Property
        
        Public ReadOnly Property S2PlusvRat_c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS2PlusvRat_c1
            End Get
        End Property
        
        Public ReadOnly Property S2PlusvRat_c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS2PlusvRat_c2
            End Get
        End Property
        
        Public ReadOnly Property S3QuotaPlusv_c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS3QuotaPlusv_c1
            End Get
        End Property
        
        Public ReadOnly Property S3QuotaPlusv_c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS3QuotaPlusv_c2
            End Get
        End Property
        
        Public ReadOnly Property Filler01Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFiller01
            End Get
        End Property
        
        Public ReadOnly Property Filler02Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFiller02
            End Get
        End Property
        
        Public ReadOnly Property S6c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS6c1
            End Get
        End Property
        
        Public ReadOnly Property S6c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS6c2
            End Get
        End Property
        
        Public ReadOnly Property S6c3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS6c3
            End Get
        End Property
        
        Public ReadOnly Property S6c4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS6c4
            End Get
        End Property
        
        Public ReadOnly Property S6c5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS6c5
            End Get
        End Property
        
        Public ReadOnly Property S6c6Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS6c6
            End Get
        End Property
        
        Public ReadOnly Property S6c7Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS6c7
            End Get
        End Property
        
        Public ReadOnly Property S7c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS7c1
            End Get
        End Property
        
        Public ReadOnly Property S7c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS7c2
            End Get
        End Property
        
        Public ReadOnly Property S7c3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS7c3
            End Get
        End Property
        
        Public ReadOnly Property S7c4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS7c4
            End Get
        End Property
        
        Public ReadOnly Property S7c5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS7c5
            End Get
        End Property
        
        Public ReadOnly Property S7c6Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS7c6
            End Get
        End Property
        
        Public ReadOnly Property S7c7Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS7c7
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
        
        Public ReadOnly Property S8NoLimitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS8NoLimit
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
        
        Public ReadOnly Property S9NoLimitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS9NoLimit
            End Get
        End Property
        
        Public ReadOnly Property S10NoLimitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS10NoLimit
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
        
        Public ReadOnly Property S21_TrasparenzaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS21_Trasparenza
            End Get
        End Property
        
        Public ReadOnly Property S21_CodFisContColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS21_CodFisCont
            End Get
        End Property
        
        Public ReadOnly Property S21_Denom1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS21_Denom1
            End Get
        End Property
        
        Public ReadOnly Property S21_SoggNoResColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS21_SoggNoRes
            End Get
        End Property
        
        Public ReadOnly Property S21_R1_UtDistrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS21_R1_UtDistr
            End Get
        End Property
        
        Public ReadOnly Property S21_R2_SalIniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS21_R2_SalIni
            End Get
        End Property
        
        Public ReadOnly Property S21_R2_ImpApplColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS21_R2_ImpAppl
            End Get
        End Property
        
        Public ReadOnly Property S21_R2_Com6Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS21_R2_Com6
            End Get
        End Property
        
        Public ReadOnly Property S21_R2_Com7Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS21_R2_Com7
            End Get
        End Property
        
        Public ReadOnly Property S21_R2_SalFinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS21_R2_SalFin
            End Get
        End Property
        
        Public ReadOnly Property S22_TrasparenzaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS22_Trasparenza
            End Get
        End Property
        
        Public ReadOnly Property S22_CodFisContColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS22_CodFisCont
            End Get
        End Property
        
        Public ReadOnly Property S22_Denom1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS22_Denom1
            End Get
        End Property
        
        Public ReadOnly Property S22_SoggNoResColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS22_SoggNoRes
            End Get
        End Property
        
        Public ReadOnly Property S22_R1_UtDistrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS22_R1_UtDistr
            End Get
        End Property
        
        Public ReadOnly Property S22_R2_SalIniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS22_R2_SalIni
            End Get
        End Property
        
        Public ReadOnly Property S22_R2_ImpApplColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS22_R2_ImpAppl
            End Get
        End Property
        
        Public ReadOnly Property S22_R2_Com6Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS22_R2_Com6
            End Get
        End Property
        
        Public ReadOnly Property S22_R2_Com7Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS22_R2_Com7
            End Get
        End Property
        
        Public ReadOnly Property S22_R2_SalFinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS22_R2_SalFin
            End Get
        End Property
        
        Public ReadOnly Property S23c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS23c1
            End Get
        End Property
        
        Public ReadOnly Property S23c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS23c2
            End Get
        End Property
        
        Public ReadOnly Property S23c3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS23c3
            End Get
        End Property
        
        Public ReadOnly Property S23c4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS23c4
            End Get
        End Property
        
        Public ReadOnly Property S24c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS24c1
            End Get
        End Property
        
        Public ReadOnly Property S24c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS24c2
            End Get
        End Property
        
        Public ReadOnly Property S24c3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS24c3
            End Get
        End Property
        
        Public ReadOnly Property S24c4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS24c4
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
        
        Public ReadOnly Property S25_c4ImpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS25_c4Imp
            End Get
        End Property
        
        Public ReadOnly Property S26_c1NumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS26_c1Num
            End Get
        End Property
        
        Public ReadOnly Property S26_c2ImpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS26_c2Imp
            End Get
        End Property
        
        Public ReadOnly Property S26_c3NumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS26_c3Num
            End Get
        End Property
        
        Public ReadOnly Property S26_c4ImpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS26_c4Imp
            End Get
        End Property
        
        Public ReadOnly Property S28SpNewCostResiduoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS28SpNewCostResiduo
            End Get
        End Property
        
        Public ReadOnly Property S32PossessoDocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS32PossessoDoc
            End Get
        End Property
        
        Public ReadOnly Property S32CompPositiviColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS32CompPositivi
            End Get
        End Property
        
        Public ReadOnly Property S32CompNegativiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS32CompNegativi
            End Get
        End Property
        
        Public ReadOnly Property S33CodFisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS33CodFis
            End Get
        End Property
        
        Public ReadOnly Property S33RitenuteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS33Ritenute
            End Get
        End Property
        
        Public ReadOnly Property Filler03Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFiller03
            End Get
        End Property
        
        Public ReadOnly Property Filler04Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFiller04
            End Get
        End Property
        
        Public ReadOnly Property Filler05Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFiller05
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
        
        Public ReadOnly Property Filler08Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFiller08
            End Get
        End Property
        
        Public ReadOnly Property Filler09Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFiller09
            End Get
        End Property
        
        Public ReadOnly Property S37CodFisFiglioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS37CodFisFiglio
            End Get
        End Property
        
        Public ReadOnly Property S37RendAttrFiglioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS37RendAttrFiglio
            End Get
        End Property
        
        Public ReadOnly Property S37EccRiportataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS37EccRiportata
            End Get
        End Property
        
        Public ReadOnly Property S37RendTotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS37RendTot
            End Get
        End Property
        
        Public ReadOnly Property S37RendCedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS37RendCed
            End Get
        End Property
        
        Public ReadOnly Property S37ReddImprColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS37ReddImpr
            End Get
        End Property
        
        Public ReadOnly Property S37TotaleNozioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS37TotaleNozio
            End Get
        End Property
        
        Public ReadOnly Property S37NozionaleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS37Nozionale
            End Get
        End Property
        
        Public ReadOnly Property S37RendUtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS37RendUt
            End Get
        End Property
        
        Public ReadOnly Property S37EccRipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS37EccRip
            End Get
        End Property
        
        Public ReadOnly Property S37CodEstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS37CodEst
            End Get
        End Property
        
        Public ReadOnly Property Filler10Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFiller10
            End Get
        End Property
        
        Public ReadOnly Property Filler11Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFiller11
            End Get
        End Property
        
        Public ReadOnly Property Filler12Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFiller12
            End Get
        End Property
        
        Public ReadOnly Property Filler13Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFiller13
            End Get
        End Property
        
        Public ReadOnly Property Filler14Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFiller14
            End Get
        End Property
        
        Public ReadOnly Property Filler15Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFiller15
            End Get
        End Property
        
        Public ReadOnly Property Filler16Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFiller16
            End Get
        End Property
        
        Public ReadOnly Property Filler17Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFiller17
            End Get
        End Property
        
        Public ReadOnly Property Filler18Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFiller18
            End Get
        End Property
        
        Public ReadOnly Property Filler19Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFiller19
            End Get
        End Property
        
        Public ReadOnly Property Filler20Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFiller20
            End Get
        End Property
        
        Public ReadOnly Property S40TotRitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS40TotRit
            End Get
        End Property
        
        Public ReadOnly Property S41_AbbonamentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS41_Abbonamento
            End Get
        End Property
        
        Public ReadOnly Property S41_NumAbbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS41_NumAbb
            End Get
        End Property
        
        Public ReadOnly Property S41_ComColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS41_Com
            End Get
        End Property
        
        Public ReadOnly Property S41_ProColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS41_Pro
            End Get
        End Property
        
        Public ReadOnly Property S41_CodComColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS41_CodCom
            End Get
        End Property
        
        Public ReadOnly Property S41_FrazioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS41_Frazione
            End Get
        End Property
        
        Public ReadOnly Property S41_CapColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS41_Cap
            End Get
        End Property
        
        Public ReadOnly Property S41_CategColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS41_Categ
            End Get
        End Property
        
        Public ReadOnly Property S41_DataVerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS41_DataVer
            End Get
        End Property
        
        Public ReadOnly Property S42_AbbonamentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS42_Abbonamento
            End Get
        End Property
        
        Public ReadOnly Property S42_NumAbbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS42_NumAbb
            End Get
        End Property
        
        Public ReadOnly Property S42_ComColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS42_Com
            End Get
        End Property
        
        Public ReadOnly Property S42_ProColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS42_Pro
            End Get
        End Property
        
        Public ReadOnly Property S42_CodComColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS42_CodCom
            End Get
        End Property
        
        Public ReadOnly Property S42_FrazioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS42_Frazione
            End Get
        End Property
        
        Public ReadOnly Property S42_CapColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS42_Cap
            End Get
        End Property
        
        Public ReadOnly Property S42_CategColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS42_Categ
            End Get
        End Property
        
        Public ReadOnly Property S42_DataVerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS42_DataVer
            End Get
        End Property
        
        Public ReadOnly Property S48CR_AmmCompC1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS48CR_AmmCompC1
            End Get
        End Property
        
        Public ReadOnly Property S48CR_AmmCompC2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS48CR_AmmCompC2
            End Get
        End Property
        
        Public ReadOnly Property S49CR_PerditeC1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS49CR_PerditeC1
            End Get
        End Property
        
        Public ReadOnly Property S49CR_PerditeC2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS49CR_PerditeC2
            End Get
        End Property
        
        Public ReadOnly Property S50CR_DifferC1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS50CR_DifferC1
            End Get
        End Property
        
        Public ReadOnly Property S50CR_DifferC2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS50CR_DifferC2
            End Get
        End Property
        
        Public ReadOnly Property S51CR_SvalC1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS51CR_SvalC1
            End Get
        End Property
        
        Public ReadOnly Property S51CR_SvalC2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS51CR_SvalC2
            End Get
        End Property
        
        Public ReadOnly Property S52CR_RisFinC1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS52CR_RisFinC1
            End Get
        End Property
        
        Public ReadOnly Property S52CR_RisFinC2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS52CR_RisFinC2
            End Get
        End Property
        
        Public ReadOnly Property S53CR_ValoreC1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS53CR_ValoreC1
            End Get
        End Property
        
        Public ReadOnly Property S53CR_ValoreC2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS53CR_ValoreC2
            End Get
        End Property
        
        Public ReadOnly Property S97ImmImmatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS97ImmImmat
            End Get
        End Property
        
        Public ReadOnly Property S98_c1FdoAmmortColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS98_c1FdoAmmort
            End Get
        End Property
        
        Public ReadOnly Property S98_c2ImmMatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS98_c2ImmMat
            End Get
        End Property
        
        Public ReadOnly Property S99ImmFinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS99ImmFin
            End Get
        End Property
        
        Public ReadOnly Property S100RimanenzeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS100Rimanenze
            End Get
        End Property
        
        Public ReadOnly Property S101CrClientiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS101CrClienti
            End Get
        End Property
        
        Public ReadOnly Property S102AltriCredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS102AltriCred
            End Get
        End Property
        
        Public ReadOnly Property S103AttFinNoImmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS103AttFinNoImm
            End Get
        End Property
        
        Public ReadOnly Property S104DispLiqColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS104DispLiq
            End Get
        End Property
        
        Public ReadOnly Property S105RatRiscAttColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS105RatRiscAtt
            End Get
        End Property
        
        Public ReadOnly Property S106TotAttivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS106TotAttivo
            End Get
        End Property
        
        Public ReadOnly Property S107_c1PNInizColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS107_c1PNIniz
            End Get
        End Property
        
        Public ReadOnly Property S107_c2PNTotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS107_c2PNTot
            End Get
        End Property
        
        Public ReadOnly Property S108FdoRiscColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS108FdoRisc
            End Get
        End Property
        
        Public ReadOnly Property S109TFRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS109TFR
            End Get
        End Property
        
        Public ReadOnly Property S110DebEntro12Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS110DebEntro12
            End Get
        End Property
        
        Public ReadOnly Property S111DebOltre12Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS111DebOltre12
            End Get
        End Property
        
        Public ReadOnly Property S112DebForColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS112DebFor
            End Get
        End Property
        
        Public ReadOnly Property S113AltriDebColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS113AltriDeb
            End Get
        End Property
        
        Public ReadOnly Property S114RatRiscPassColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS114RatRiscPass
            End Get
        End Property
        
        Public ReadOnly Property S115TotPassivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS115TotPassivo
            End Get
        End Property
        
        Public ReadOnly Property S116RicColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS116Ric
            End Get
        End Property
        
        Public ReadOnly Property S117_c1CostiDipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS117_c1CostiDip
            End Get
        End Property
        
        Public ReadOnly Property S117_c2CostiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS117_c2Costi
            End Get
        End Property
        
        Public ReadOnly Property S118_c1NumAttiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS118_c1NumAtti
            End Get
        End Property
        
        Public ReadOnly Property S118_c2MinusvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS118_c2Minusv
            End Get
        End Property
        
        Public ReadOnly Property S119_c1NumAttiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS119_c1NumAtti
            End Get
        End Property
        
        Public ReadOnly Property S119_c2MinusvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS119_c2Minusv
            End Get
        End Property
        
        Public ReadOnly Property S119_c3NumAttiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS119_c3NumAtti
            End Get
        End Property
        
        Public ReadOnly Property S119_c4MinusvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS119_c4Minusv
            End Get
        End Property
        
        Public ReadOnly Property S119_c5DividColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS119_c5Divid
            End Get
        End Property
        
        Public ReadOnly Property S120VarCritValColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS120VarCritVal
            End Get
        End Property
        
        Public ReadOnly Property S136ComDocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS136ComDoc
            End Get
        End Property
        
        Public ReadOnly Property S140ConservColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS140Conserv
            End Get
        End Property
        
        Public ReadOnly Property S147OpzioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS147Opzione
            End Get
        End Property
        
        Public ReadOnly Property S147PossessoDocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS147PossessoDoc
            End Get
        End Property
        
        Public ReadOnly Property S280CodZFUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS280CodZFU
            End Get
        End Property
        
        Public ReadOnly Property S280PerImpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS280PerImp
            End Get
        End Property
        
        Public ReadOnly Property S280DipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS280Dip
            End Get
        End Property
        
        Public ReadOnly Property S280ReddZFUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS280ReddZFU
            End Get
        End Property
        
        Public ReadOnly Property S280ReddFruitoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS280ReddFruito
            End Get
        End Property
        
        Public ReadOnly Property S280CodFisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS280CodFis
            End Get
        End Property
        
        Public ReadOnly Property S280AmmAgevColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS280AmmAgev
            End Get
        End Property
        
        Public ReadOnly Property S280AmmUtAccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS280AmmUtAcc
            End Get
        End Property
        
        Public ReadOnly Property S280DifferenzaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS280Differenza
            End Get
        End Property
        
        Public ReadOnly Property S281CodZFUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS281CodZFU
            End Get
        End Property
        
        Public ReadOnly Property S281PerImpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS281PerImp
            End Get
        End Property
        
        Public ReadOnly Property S281DipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS281Dip
            End Get
        End Property
        
        Public ReadOnly Property S281ReddZFUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS281ReddZFU
            End Get
        End Property
        
        Public ReadOnly Property S281ReddFruitoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS281ReddFruito
            End Get
        End Property
        
        Public ReadOnly Property S281CodFisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS281CodFis
            End Get
        End Property
        
        Public ReadOnly Property S281AmmAgevColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS281AmmAgev
            End Get
        End Property
        
        Public ReadOnly Property S281AmmUtAccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS281AmmUtAcc
            End Get
        End Property
        
        Public ReadOnly Property S281DifferenzaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS281Differenza
            End Get
        End Property
        
        Public ReadOnly Property S282CodZFUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS282CodZFU
            End Get
        End Property
        
        Public ReadOnly Property S282PerImpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS282PerImp
            End Get
        End Property
        
        Public ReadOnly Property S282DipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS282Dip
            End Get
        End Property
        
        Public ReadOnly Property S282ReddZFUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS282ReddZFU
            End Get
        End Property
        
        Public ReadOnly Property S282ReddFruitoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS282ReddFruito
            End Get
        End Property
        
        Public ReadOnly Property S282CodFisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS282CodFis
            End Get
        End Property
        
        Public ReadOnly Property S282AmmAgevColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS282AmmAgev
            End Get
        End Property
        
        Public ReadOnly Property S282AmmUtAccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS282AmmUtAcc
            End Get
        End Property
        
        Public ReadOnly Property S282DifferenzaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS282Differenza
            End Get
        End Property
        
        Public ReadOnly Property S283CodZFUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS283CodZFU
            End Get
        End Property
        
        Public ReadOnly Property S283PerImpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS283PerImp
            End Get
        End Property
        
        Public ReadOnly Property S283DipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS283Dip
            End Get
        End Property
        
        Public ReadOnly Property S283ReddZFUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS283ReddZFU
            End Get
        End Property
        
        Public ReadOnly Property S283ReddFruitoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS283ReddFruito
            End Get
        End Property
        
        Public ReadOnly Property S283CodFisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS283CodFis
            End Get
        End Property
        
        Public ReadOnly Property S283AmmAgevColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS283AmmAgev
            End Get
        End Property
        
        Public ReadOnly Property S283AmmUtAccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS283AmmUtAcc
            End Get
        End Property
        
        Public ReadOnly Property S283DifferenzaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS283Differenza
            End Get
        End Property
        
        Public ReadOnly Property S284ReddEseRFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS284ReddEseRF
            End Get
        End Property
        
        Public ReadOnly Property S284ReddEseRGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS284ReddEseRG
            End Get
        End Property
        
        Public ReadOnly Property S284ReddEseREColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS284ReddEseRE
            End Get
        End Property
        
        Public ReadOnly Property S284ReddEseRHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS284ReddEseRH
            End Get
        End Property
        
        Public ReadOnly Property S284ReddEseAssProRHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS284ReddEseAssProRH
            End Get
        End Property
        
        Public ReadOnly Property S284ReddEseFruitoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS284ReddEseFruito
            End Get
        End Property
        
        Public ReadOnly Property S284TotAgevColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS284TotAgev
            End Get
        End Property
        
        Public ReadOnly Property S284PerdRFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS284PerdRF
            End Get
        End Property
        
        Public ReadOnly Property S284PerdRGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS284PerdRG
            End Get
        End Property
        
        Public ReadOnly Property S284PerdREColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS284PerdRE
            End Get
        End Property
        
        Public ReadOnly Property S284PerdRHOrdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS284PerdRHOrd
            End Get
        End Property
        
        Public ReadOnly Property S284PerdAssProRHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS284PerdAssProRH
            End Get
        End Property
        
        Public ReadOnly Property S284PerdPienaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS284PerdPiena
            End Get
        End Property
        
        Public ReadOnly Property S301Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS301
            End Get
        End Property
        
        Public ReadOnly Property S303Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS303
            End Get
        End Property
        
        Public ReadOnly Property S304Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS304
            End Get
        End Property
        
        Public ReadOnly Property S305Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS305
            End Get
        End Property
        
        Public ReadOnly Property S308Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS308
            End Get
        End Property
        
        Public ReadOnly Property S322Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS322
            End Get
        End Property
        
        Public ReadOnly Property S325Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS325
            End Get
        End Property
        
        Public ReadOnly Property S326Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS326
            End Get
        End Property
        
        Public ReadOnly Property S334Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS334
            End Get
        End Property
        
        Public ReadOnly Property S335Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS335
            End Get
        End Property
        
        Public ReadOnly Property S347StartUpN19Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS347StartUpN19
            End Get
        End Property
        
        Public ReadOnly Property S347StartUpN20Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS347StartUpN20
            End Get
        End Property
        
        Public ReadOnly Property S347StartUpN21Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS347StartUpN21
            End Get
        End Property
        
        Public ReadOnly Property S347SpeSanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS347SpeSan
            End Get
        End Property
        
        Public ReadOnly Property S347CasaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS347Casa
            End Get
        End Property
        
        Public ReadOnly Property S347OccupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS347Occup
            End Get
        End Property
        
        Public ReadOnly Property S347FondiPeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS347FondiPe
            End Get
        End Property
        
        Public ReadOnly Property S347MediazioniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS347Mediazioni
            End Get
        End Property
        
        Public ReadOnly Property S347ArbitratoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS347Arbitrato
            End Get
        End Property
        
        Public ReadOnly Property S347AbruzzoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS347Abruzzo
            End Get
        End Property
        
        Public ReadOnly Property S347CulturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS347Cultura
            End Get
        End Property
        
        Public ReadOnly Property S347ScuolaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS347Scuola
            End Get
        End Property
        
        Public ReadOnly Property S347VideoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS347Video
            End Get
        End Property
        
        Public ReadOnly Property S347DeduzPrecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS347DeduzPrec
            End Get
        End Property
        
        Public ReadOnly Property S347DeduzColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS347Deduz
            End Get
        End Property
        
        Public ReadOnly Property S347DedStartUpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS347DedStartUp
            End Get
        End Property
        
        Public ReadOnly Property S347SommeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS347Somme
            End Get
        End Property
        
        Public ReadOnly Property S347DeduzErogLibColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS347DeduzErogLib
            End Get
        End Property
        
        Public ReadOnly Property S347DeduzErogColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS347DeduzErog
            End Get
        End Property
        
        Public ReadOnly Property S347ErogSportColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS347ErogSport
            End Get
        End Property
        
        Public ReadOnly Property S347BonAmbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS347BonAmb
            End Get
        End Property
        
        Public ReadOnly Property S347RisAllColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS347RisAll
            End Get
        End Property
        
        Public ReadOnly Property S347DedErogLibColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS347DedErogLib
            End Get
        End Property
        
        Public ReadOnly Property S371CodFisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS371CodFis
            End Get
        End Property
        
        Public ReadOnly Property S371RedditoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS371Reddito
            End Get
        End Property
        
        Public ReadOnly Property S372CodFisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS372CodFis
            End Get
        End Property
        
        Public ReadOnly Property S372RedditoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS372Reddito
            End Get
        End Property
        
        Public ReadOnly Property S373CodFisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS373CodFis
            End Get
        End Property
        
        Public ReadOnly Property S373RedditoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS373Reddito
            End Get
        End Property
        
        Public ReadOnly Property S375Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS375
            End Get
        End Property
        
        Public ReadOnly Property S376Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS376
            End Get
        End Property
        
        Public ReadOnly Property S377Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS377
            End Get
        End Property
        
        Public ReadOnly Property S378Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS378
            End Get
        End Property
        
        Public ReadOnly Property S381Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS381
            End Get
        End Property
        
        Public ReadOnly Property S382Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS382
            End Get
        End Property
        
        Public ReadOnly Property S401CodAiutoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS401CodAiuto
            End Get
        End Property
    End Class
    
End Class
