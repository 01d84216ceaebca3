Partial Public Class dsAnagrafica740
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_088DataTable
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements Global.System.Collections.IEnumerable
        
        Public ReadOnly Property ChkLst_Altro09CodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_Altro09Cod
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro09DexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_Altro09Dex
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro09YesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_Altro09Yes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro09NoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_Altro09No
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro10CodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_Altro10Cod
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro10DexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_Altro10Dex
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro10YesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_Altro10Yes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro10NoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_Altro10No
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Tra750YesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_Tra750Yes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Tra750NoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_Tra750No
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Tra750UnNecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_Tra750UnNec
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_ITDelYesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_ITDelYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_ITDelNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_ITDelNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_ITDelUnNecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_ITDelUnNec
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_ImpDelYesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_ImpDelYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_ImpDelNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_ImpDelNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_ImpDelUnNecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_ImpDelUnNec
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_FirDelYesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_FirDelYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_FirDelNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_FirDelNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_FirDelUnNecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_FirDelUnNec
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_FirRifYesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_FirRifYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_FirRifNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_FirRifNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_FirRifUnNecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_FirRifUnNec
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_StaDelYesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_StaDelYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_StaDelNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_StaDelNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_StaDelUnNecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_StaDelUnNec
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_StaRifYesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_StaRifYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_StaRifNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_StaRifNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_StaRifUnNecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_StaRifUnNec
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_PosRifYesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_PosRifYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_PosRifNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_PosRifNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_PosRifUnNecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_PosRifUnNec
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_DelYesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_DelYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_DelNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_DelNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_DelUnNecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_DelUnNec
            End Get
        End Property
        
        Public ReadOnly Property BarISARHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcBarISARH
            End Get
        End Property
        
        Public ReadOnly Property DatVarF24Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcDatVarF24
            End Get
        End Property
        
        Public ReadOnly Property OraVarF24Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcOraVarF24
            End Get
        End Property
        
        Public ReadOnly Property RettPrimaPresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRettPrimaPres
            End Get
        End Property
        
        Public ReadOnly Property IntErroriContColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcIntErroriCont
            End Get
        End Property
        
        Public ReadOnly Property Var_DataF24Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVar_DataF24
            End Get
        End Property
        
        Public ReadOnly Property Var_OraF24Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVar_OraF24
            End Get
        End Property
        
        Public ReadOnly Property NoTrasfDaF24Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNoTrasfDaF24
            End Get
        End Property
        
        Public ReadOnly Property TrasfDaF24AvvenutoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTrasfDaF24Avvenuto
            End Get
        End Property
        
        Public ReadOnly Property CalcoloConvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCalcoloConv
            End Get
        End Property
        
        Public ReadOnly Property Dich_CSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDich_CS
            End Get
        End Property
        
        Public ReadOnly Property Archivio_CSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcArchivio_CS
            End Get
        End Property
        
        Public ReadOnly Property Rettificativa730Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcRettificativa730
            End Get
        End Property
        
        Public ReadOnly Property ProvConvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcProvConv
            End Get
        End Property
        
        Public ReadOnly Property DatVarConvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDatVarConv
            End Get
        End Property
        
        Public ReadOnly Property OraVarConvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcOraVarConv
            End Get
        End Property
        
        Public ReadOnly Property DatVarPagheColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDatVarPaghe
            End Get
        End Property
        
        Public ReadOnly Property OraVarPagheColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcOraVarPaghe
            End Get
        End Property
        
        Public ReadOnly Property PeriodoUtDalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcPeriodoUtDal
            End Get
        End Property
        
        Public ReadOnly Property PeriodoUtAlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcPeriodoUtAl
            End Get
        End Property
        
        Public ReadOnly Property ImprGiovMobColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcImprGiovMob
            End Get
        End Property
        
        Public ReadOnly Property InvioComTelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcInvioComTel
            End Get
        End Property
        
        Public ReadOnly Property RicezComTelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRicezComTel
            End Get
        End Property
        
        Public ReadOnly Property AssenzaStudiCompFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAssenzaStudiCompF
            End Get
        End Property
        
        Public ReadOnly Property AssenzaStudiCompGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAssenzaStudiCompG
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_TraImpCalcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_TraImpCalc
            End Get
        End Property
        
        Public ReadOnly Property CodFisIntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCodFisInt
            End Get
        End Property
        
        Public ReadOnly Property CognomeIntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCognomeInt
            End Get
        End Property
        
        Public ReadOnly Property NomeIntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNomeInt
            End Get
        End Property
        
        Public ReadOnly Property FirmaIntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcFirmaInt
            End Get
        End Property
        
        Public ReadOnly Property TitoloIntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTitoloInt
            End Get
        End Property
        
        Public ReadOnly Property Old_VersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcOld_Vers
            End Get
        End Property
        
        Public ReadOnly Property Old_FamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcOld_Fam
            End Get
        End Property
        
        Public ReadOnly Property Old_QuoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcOld_Quo
            End Get
        End Property
        
        Public ReadOnly Property Old_ACColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcOld_AC
            End Get
        End Property
        
        Public ReadOnly Property Old_AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcOld_A
            End Get
        End Property
        
        Public ReadOnly Property Old_BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcOld_B
            End Get
        End Property
        
        Public ReadOnly Property Old_CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcOld_C
            End Get
        End Property
        
        Public ReadOnly Property Old_DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcOld_D
            End Get
        End Property
        
        Public ReadOnly Property Old_EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcOld_E
            End Get
        End Property
        
        Public ReadOnly Property Old_FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcOld_F
            End Get
        End Property
        
        Public ReadOnly Property Old_GColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcOld_G
            End Get
        End Property
        
        Public ReadOnly Property Old_HColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcOld_H
            End Get
        End Property
        
        Public ReadOnly Property Old_LColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcOld_L
            End Get
        End Property
        
        Public ReadOnly Property Old_MColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcOld_M
            End Get
        End Property
        
        Public ReadOnly Property Old_NColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcOld_N
            End Get
        End Property
        
        Public ReadOnly Property Old_PColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcOld_P
            End Get
        End Property
        
        Public ReadOnly Property Old_QColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcOld_Q
            End Get
        End Property
        
        Public ReadOnly Property Old_RColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcOld_R
            End Get
        End Property
        
        Public ReadOnly Property Old_SColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcOld_S
            End Get
        End Property
        
        Public ReadOnly Property Old_TColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcOld_T
            End Get
        End Property
        
        Public ReadOnly Property Old_UColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcOld_U
            End Get
        End Property
        
        Public ReadOnly Property Old_WColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcOld_W
            End Get
        End Property
        
        Public ReadOnly Property Old_XColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcOld_X
            End Get
        End Property
        
        Public ReadOnly Property Old_IvsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcOld_Ivs
            End Get
        End Property
        
        Public ReadOnly Property Old_ConProColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcOld_ConPro
            End Get
        End Property
        
        Public ReadOnly Property Old_FCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcOld_FC
            End Get
        End Property
        
        Public ReadOnly Property Old_CEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcOld_CE
            End Get
        End Property
        
        Public ReadOnly Property Old_CompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcOld_Comp
            End Get
        End Property
        
        Public ReadOnly Property Old_LMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcOld_LM
            End Get
        End Property
        
        Public ReadOnly Property Old_AutocertiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcOld_Autocerti
            End Get
        End Property
        
        Public ReadOnly Property Old_VOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcOld_VO
            End Get
        End Property
        
        Public ReadOnly Property Old_DIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcOld_DI
            End Get
        End Property
        
        Public ReadOnly Property Old_xMilleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcOld_xMille
            End Get
        End Property
        
        Public ReadOnly Property Old_TRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcOld_TR
            End Get
        End Property
        
        Public ReadOnly Property Old_DirCamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcOld_DirCam
            End Get
        End Property
        
        Public ReadOnly Property Old_LCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcOld_LC
            End Get
        End Property
        
        Public ReadOnly Property Old_NRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcOld_NR
            End Get
        End Property
        
        Public ReadOnly Property CompECColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCompEC
            End Get
        End Property
        
        Public ReadOnly Property NumModErrContColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumModErrCont
            End Get
        End Property
        
        Public ReadOnly Property ImpTelemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpTelem
            End Get
        End Property
        
        Public ReadOnly Property DichStudiChiusaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDichStudiChiusa
            End Get
        End Property
        
        Public ReadOnly Property DichStudiAnamaliaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDichStudiAnamalia
            End Get
        End Property
        
        Public ReadOnly Property DichStudiStampataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDichStudiStampata
            End Get
        End Property
        
        Public ReadOnly Property Scelta2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcScelta2
            End Get
        End Property
        
        Public ReadOnly Property DescrScelta2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcDescrScelta2
            End Get
        End Property
        
        Public ReadOnly Property SceltaAnomalie2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcSceltaAnomalie2
            End Get
        End Property
        
        Public ReadOnly Property TipoPres2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTipoPres2
            End Get
        End Property
        
        Public ReadOnly Property NumProtTel1_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumProtTel1_2
            End Get
        End Property
        
        Public ReadOnly Property NumProtTel2_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumProtTel2_2
            End Get
        End Property
        
        Public ReadOnly Property GiaScar2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcGiaScar2
            End Get
        End Property
        
        Public ReadOnly Property DatPresenta2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcDatPresenta2
            End Get
        End Property
        
        Public ReadOnly Property DichOrdInt730Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcDichOrdInt730
            End Get
        End Property
        
        Public ReadOnly Property Calcolo_FRedditiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCalcolo_FRedditi
            End Get
        End Property
        
        Public ReadOnly Property Anomalia_2_5_8Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcAnomalia_2_5_8
            End Get
        End Property
        
        Public ReadOnly Property CodFisSosCUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCodFisSosCU
            End Get
        End Property
        
        Public ReadOnly Property RegimeForfettarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRegimeForfettario
            End Get
        End Property
        
        Public ReadOnly Property CodFisAssCulturale2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCodFisAssCulturale2
            End Get
        End Property
        
        Public ReadOnly Property CognomeAssCulturale2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCognomeAssCulturale2
            End Get
        End Property
        
        Public ReadOnly Property NomeAssCulturale2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNomeAssCulturale2
            End Get
        End Property
        
        Public ReadOnly Property CodFisSostVol5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCodFisSostVol5
            End Get
        End Property
        
        Public ReadOnly Property CodFisRicScienti5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCodFisRicScienti5
            End Get
        End Property
        
        Public ReadOnly Property CodFisRicSani5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCodFisRicSani5
            End Get
        End Property
        
        Public ReadOnly Property CodFisSostSport5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCodFisSostSport5
            End Get
        End Property
        
        Public ReadOnly Property AreeProtetteCFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAreeProtetteCF
            End Get
        End Property
        
        Public ReadOnly Property PartitoPolitico2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcPartitoPolitico2
            End Get
        End Property
        
        Public ReadOnly Property StabOrgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStabOrg
            End Get
        End Property
        
        Public ReadOnly Property DicCompilataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDicCompilata
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_TraIvaYesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_TraIvaYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_TraIvaNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_TraIvaNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_TraIvaUnNecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_TraIvaUnNec
            End Get
        End Property
        
        Public ReadOnly Property DatVarTraIvaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDatVarTraIva
            End Get
        End Property
        
        Public ReadOnly Property OraVarTraIvaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcOraVarTraIva
            End Get
        End Property
        
        Public ReadOnly Property DatVarTraCollColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDatVarTraColl
            End Get
        End Property
        
        Public ReadOnly Property OraVarTraCollColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcOraVarTraColl
            End Get
        End Property
        
        Public ReadOnly Property CodFisBenErratoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCodFisBenErrato
            End Get
        End Property
        
        Public ReadOnly Property InfedeleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcInfedele
            End Get
        End Property
        
        Public ReadOnly Property CollegamentoStudiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCollegamentoStudi
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_RegCSYesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_RegCSYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_RegCSNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_RegCSNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_RegCSUnNecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_RegCSUnNec
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiReddColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiRedd
            End Get
        End Property
        
        Public ReadOnly Property NoStudiCompGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNoStudiCompG
            End Get
        End Property
        
        Public ReadOnly Property NoStudiCompFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNoStudiCompF
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_LibriContYesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_LibriContYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_LibriContNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_LibriContNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_LibroGiorYesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_LibroGiorYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_LibroGiorNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_LibroGiorNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_RegBeniYesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_RegBeniYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_RegBeniNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_RegBeniNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_LibroInveYesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_LibroInveYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_LibroInveNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_LibroInveNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_ScritContYesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_ScritContYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_ScritContNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_ScritContNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_RegScrittYesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_RegScrittYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_RegScrittNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_RegScrittNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_RettFiscFYesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_RettFiscFYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_RettFiscFNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_RettFiscFNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_RettFiscGYesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_RettFiscGYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_RettFiscGNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_RettFiscGNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_DocDeduYesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_DocDeduYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_DocDeduNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_DocDeduNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_DocDetrYesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_DocDetrYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_DocDetrNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_DocDetrNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_DocCredYesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_DocCredYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_DocCredNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_DocCredNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_CredEmergYesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_CredEmergYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_CredEmergNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_CredEmergNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_CompAnnoYesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_CompAnnoYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_CompAnnoNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_CompAnnoNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_ConF24SalYesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_ConF24SalYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_ConF24SalNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_ConF24SalNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_ConF24AccYesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_ConF24AccYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_ConF24AccNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_ConF24AccNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_RitenSubYesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_RitenSubYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_RitenSubNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_RitenSubNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_CreImpIndYesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_CreImpIndYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_CreImpIndNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_CreImpIndNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_PerdPregYesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_PerdPregYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_PerdPregNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_PerdPregNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_UtiPerPreYesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_UtiPerPreYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_UtiPerPreNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_UtiPerPreNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_ContrPosYesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_ContrPosYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_ContrPosNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_ContrPosNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_VistoConYesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_VistoConYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_VistoConNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_VistoConNo
            End Get
        End Property
        
        Public ReadOnly Property DatChkLst_ReddColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDatChkLst_Redd
            End Get
        End Property
        
        Public ReadOnly Property FromPCH4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFromPCH4
            End Get
        End Property
        
        Public ReadOnly Property PresTardivaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcPresTardiva
            End Get
        End Property
        
        Public ReadOnly Property DatVarRXdaF24Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcDatVarRXdaF24
            End Get
        End Property
        
        Public ReadOnly Property OraVarRXdaF24Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcOraVarRXdaF24
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiDIRCAMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiDIRCAM
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiIMPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiIMP
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiANAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiANA
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiRAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiRA
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiRBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiRB
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiRCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiRC
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiRDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiRD
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiREColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiRE
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiRFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiRF
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiRGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiRG
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiRHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiRH
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiRLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiRL
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiRMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiRM
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiRNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiRN
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiRPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiRP
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiRQColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiRQ
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiRRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiRR
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiRTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiRT
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiRUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiRU
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiRWColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiRW
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiRXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiRX
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiFAMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiFAM
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiRSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiRS
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiIVSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiIVS
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiACColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiAC
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiFCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiFC
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiCONTRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiCONTR
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiIMPAGRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiIMPAGR
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiCEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiCE
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiTRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiTR
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiLMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiLM
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiACCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiACC
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiMILLEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiMILLE
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiNRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiNR
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiRVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiRV
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiCRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiCR
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiVERSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiVERS
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiRKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiRK
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiECColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiEC
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiDIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiDI
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiLCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiLC
            End Get
        End Property
        
        Public ReadOnly Property DatPresDichColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDatPresDich
            End Get
        End Property
        
        Public ReadOnly Property NumIns_RP90Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumIns_RP90
            End Get
        End Property
        
        Public ReadOnly Property RichCUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRichCU
            End Get
        End Property
        
        Public ReadOnly Property CompCUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCompCU
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_CasFisCUYesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_CasFisCUYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_CasFisCUNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_CasFisCUNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_CasFisCUUnNecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_CasFisCUUnNec
            End Get
        End Property
        
        Public ReadOnly Property DatVarCasFisCUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDatVarCasFisCU
            End Get
        End Property
        
        Public ReadOnly Property OraVarCasFisCUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcOraVarCasFisCU
            End Get
        End Property
        
        Public ReadOnly Property RigenerareDaCUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRigenerareDaCU
            End Get
        End Property
        
        Public ReadOnly Property DatVarImpCaFiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDatVarImpCaFi
            End Get
        End Property
        
    End Class
    
End Class
