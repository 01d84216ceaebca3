Imports System
Imports System.Data

Partial Public Class dsAnagrafica740
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_088DataTable
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable
        
        Public ReadOnly Property NumRighiCSezIColumn() As DataColumn
            Get
                Return Me.dcNumRighiCSezI
            End Get
        End Property
        
        Public ReadOnly Property NumMSez_RM1Column() As DataColumn
            Get
                Return Me.dcNumMSez_RM1
            End Get
        End Property
        
        Public ReadOnly Property NumMSez_RM2Column() As DataColumn
            Get
                Return Me.dcNumMSez_RM2
            End Get
        End Property
        
        Public ReadOnly Property NumMSez_RM3Column() As DataColumn
            Get
                Return Me.dcNumMSez_RM3
            End Get
        End Property
        
        Public ReadOnly Property NumMSez_RM4Column() As DataColumn
            Get
                Return Me.dcNumMSez_RM4
            End Get
        End Property
        
        Public ReadOnly Property NumMSez_RM5Column() As DataColumn
            Get
                Return Me.dcNumMSez_RM5
            End Get
        End Property
        
        Public ReadOnly Property NumMSez_RM7Column() As DataColumn
            Get
                Return Me.dcNumMSez_RM7
            End Get
        End Property
        
        Public ReadOnly Property NumMSez_RM31Column() As DataColumn
            Get
                Return Me.dcNumMSez_RM31
            End Get
        End Property
        
        Public ReadOnly Property NumMSez_RM32Column() As DataColumn
            Get
                Return Me.dcNumMSez_RM32
            End Get
        End Property
        
        Public ReadOnly Property NumMSez_RM91Column() As DataColumn
            Get
                Return Me.dcNumMSez_RM91
            End Get
        End Property
        
        Public ReadOnly Property NumMSez_RM_AltriColumn() As DataColumn
            Get
                Return Me.dcNumMSez_RM_Altri
            End Get
        End Property
        
        Public ReadOnly Property NumRighiLSezIIAColumn() As DataColumn
            Get
                Return Me.dcNumRighiLSezIIA
            End Get
        End Property
        
        Public ReadOnly Property NumRighiLSezIIBColumn() As DataColumn
            Get
                Return Me.dcNumRighiLSezIIB
            End Get
        End Property
        
        Public ReadOnly Property NumRighiLSezIII_IVColumn() As DataColumn
            Get
                Return Me.dcNumRighiLSezIII_IV
            End Get
        End Property
        
        Public ReadOnly Property NumRighiXSezIIColumn() As DataColumn
            Get
                Return Me.dcNumRighiXSezII
            End Get
        End Property
        
        Public ReadOnly Property NumRighiXSezIVColumn() As DataColumn
            Get
                Return Me.dcNumRighiXSezIV
            End Get
        End Property
        
        Public ReadOnly Property NumRighiCSezIIColumn() As DataColumn
            Get
                Return Me.dcNumRighiCSezII
            End Get
        End Property
        
        Public ReadOnly Property NumModNRSezIIIColumn() As DataColumn
            Get
                Return Me.dcNumModNRSezIII
            End Get
        End Property
        
        Public ReadOnly Property NumIns_RP4Column() As DataColumn
            Get
                Return Me.dcNumIns_RP4
            End Get
        End Property
        
        Public ReadOnly Property NumIns_RP6Column() As DataColumn
            Get
                Return Me.dcNumIns_RP6
            End Get
        End Property
        
        Public ReadOnly Property NumIns_OneriColumn() As DataColumn
            Get
                Return Me.dcNumIns_Oneri
            End Get
        End Property
        
        Public ReadOnly Property NumIns_RP14Column() As DataColumn
            Get
                Return Me.dcNumIns_RP14
            End Get
        End Property
        
        Public ReadOnly Property NumIns_RP22Column() As DataColumn
            Get
                Return Me.dcNumIns_RP22
            End Get
        End Property
        
        Public ReadOnly Property NumIns_RP26Column() As DataColumn
            Get
                Return Me.dcNumIns_RP26
            End Get
        End Property
        
        Public ReadOnly Property NumIns_RP32Column() As DataColumn
            Get
                Return Me.dcNumIns_RP32
            End Get
        End Property
        
        Public ReadOnly Property NumIns_RP34Column() As DataColumn
            Get
                Return Me.dcNumIns_RP34
            End Get
        End Property
        
        Public ReadOnly Property NumIns_Oneri_IIIColumn() As DataColumn
            Get
                Return Me.dcNumIns_Oneri_III
            End Get
        End Property
        
        Public ReadOnly Property NumIns_Oneri_IIIBColumn() As DataColumn
            Get
                Return Me.dcNumIns_Oneri_IIIB
            End Get
        End Property
        
        Public ReadOnly Property NumIns_RP56Column() As DataColumn
            Get
                Return Me.dcNumIns_RP56
            End Get
        End Property
        
        Public ReadOnly Property NumIns_RP56CColumn() As DataColumn
            Get
                Return Me.dcNumIns_RP56C
            End Get
        End Property
        
        Public ReadOnly Property NumIns_RP57Column() As DataColumn
            Get
                Return Me.dcNumIns_RP57
            End Get
        End Property
        
        Public ReadOnly Property NumIns_RP59Column() As DataColumn
            Get
                Return Me.dcNumIns_RP59
            End Get
        End Property
        
        Public ReadOnly Property NumIns_Oneri_IVColumn() As DataColumn
            Get
                Return Me.dcNumIns_Oneri_IV
            End Get
        End Property
        
        Public ReadOnly Property NumIns_RP71Column() As DataColumn
            Get
                Return Me.dcNumIns_RP71
            End Get
        End Property
        
        Public ReadOnly Property NumIns_RP72Column() As DataColumn
            Get
                Return Me.dcNumIns_RP72
            End Get
        End Property
        
        Public ReadOnly Property NumIns_RP80Column() As DataColumn
            Get
                Return Me.dcNumIns_RP80
            End Get
        End Property
        
        Public ReadOnly Property NumIns_RP83Column() As DataColumn
            Get
                Return Me.dcNumIns_RP83
            End Get
        End Property
        
        Public ReadOnly Property NumCP_REColumn() As DataColumn
            Get
                Return Me.dcNumCP_RE
            End Get
        End Property
        
        Public ReadOnly Property NumCP_RFColumn() As DataColumn
            Get
                Return Me.dcNumCP_RF
            End Get
        End Property
        
        Public ReadOnly Property NumCP_RGColumn() As DataColumn
            Get
                Return Me.dcNumCP_RG
            End Get
        End Property
        
        Public ReadOnly Property NumCP_RHColumn() As DataColumn
            Get
                Return Me.dcNumCP_RH
            End Get
        End Property
        
        Public ReadOnly Property LasBaseColumn() As DataColumn
            Get
                Return Me.dcLasBase
            End Get
        End Property
        
        Public ReadOnly Property LasAFamColumn() As DataColumn
            Get
                Return Me.dcLasAFam
            End Get
        End Property
        
        Public ReadOnly Property LasBColumn() As DataColumn
            Get
                Return Me.dcLasB
            End Get
        End Property
        
        Public ReadOnly Property LasNColumn() As DataColumn
            Get
                Return Me.dcLasN
            End Get
        End Property
        
        Public ReadOnly Property LasDIColumn() As DataColumn
            Get
                Return Me.dcLasDI
            End Get
        End Property
        
        Public ReadOnly Property LasPColumn() As DataColumn
            Get
                Return Me.dcLasP
            End Get
        End Property
        
        Public ReadOnly Property LasCCRColumn() As DataColumn
            Get
                Return Me.dcLasCCR
            End Get
        End Property
        
        Public ReadOnly Property LasXColumn() As DataColumn
            Get
                Return Me.dcLasX
            End Get
        End Property
        
        Public ReadOnly Property LasDColumn() As DataColumn
            Get
                Return Me.dcLasD
            End Get
        End Property
        
        Public ReadOnly Property LasEColumn() As DataColumn
            Get
                Return Me.dcLasE
            End Get
        End Property
        
        Public ReadOnly Property LasFColumn() As DataColumn
            Get
                Return Me.dcLasF
            End Get
        End Property
        
        Public ReadOnly Property LasFCColumn() As DataColumn
            Get
                Return Me.dcLasFC
            End Get
        End Property
        
        Public ReadOnly Property LasGColumn() As DataColumn
            Get
                Return Me.dcLasG
            End Get
        End Property
        
        Public ReadOnly Property LasHColumn() As DataColumn
            Get
                Return Me.dcLasH
            End Get
        End Property
        
        Public ReadOnly Property LasLColumn() As DataColumn
            Get
                Return Me.dcLasL
            End Get
        End Property
        
        Public ReadOnly Property LasMColumn() As DataColumn
            Get
                Return Me.dcLasM
            End Get
        End Property
        
        Public ReadOnly Property LasQColumn() As DataColumn
            Get
                Return Me.dcLasQ
            End Get
        End Property
        
        Public ReadOnly Property LasRColumn() As DataColumn
            Get
                Return Me.dcLasR
            End Get
        End Property
        
        Public ReadOnly Property LasSColumn() As DataColumn
            Get
                Return Me.dcLasS
            End Get
        End Property
        
        Public ReadOnly Property LasTColumn() As DataColumn
            Get
                Return Me.dcLasT
            End Get
        End Property
        
        Public ReadOnly Property LasUColumn() As DataColumn
            Get
                Return Me.dcLasU
            End Get
        End Property
        
        Public ReadOnly Property LasWColumn() As DataColumn
            Get
                Return Me.dcLasW
            End Get
        End Property
        
        Public ReadOnly Property LasACColumn() As DataColumn
            Get
                Return Me.dcLasAC
            End Get
        End Property
        
        Public ReadOnly Property LasCEColumn() As DataColumn
            Get
                Return Me.dcLasCE
            End Get
        End Property
        
        Public ReadOnly Property LasTRColumn() As DataColumn
            Get
                Return Me.dcLasTR
            End Get
        End Property
        
        Public ReadOnly Property LasLMColumn() As DataColumn
            Get
                Return Me.dcLasLM
            End Get
        End Property
        
        Public ReadOnly Property LasNRColumn() As DataColumn
            Get
                Return Me.dcLasNR
            End Get
        End Property
        
        Public ReadOnly Property LasVOColumn() As DataColumn
            Get
                Return Me.dcLasVO
            End Get
        End Property
        
        Public ReadOnly Property LasPerdColumn() As DataColumn
            Get
                Return Me.dcLasPerd
            End Get
        End Property
        
        Public ReadOnly Property LasUtiLMColumn() As DataColumn
            Get
                Return Me.dcLasUtiLM
            End Get
        End Property
        
        Public ReadOnly Property LasRiepColumn() As DataColumn
            Get
                Return Me.dcLasRiep
            End Get
        End Property
        
        Public ReadOnly Property LasAutocertiColumn() As DataColumn
            Get
                Return Me.dcLasAutocerti
            End Get
        End Property
        
        Public ReadOnly Property LasAutocertiFamilColumn() As DataColumn
            Get
                Return Me.dcLasAutocertiFamil
            End Get
        End Property
        
        Public ReadOnly Property LasContrIVSColumn() As DataColumn
            Get
                Return Me.dcLasContrIVS
            End Get
        End Property
        
        Public ReadOnly Property LasStaUniColumn() As DataColumn
            Get
                Return Me.dcLasStaUni
            End Get
        End Property
        
        Public ReadOnly Property Las_2_5_8Column() As DataColumn
            Get
                Return Me.dcLas_2_5_8
            End Get
        End Property
        
        Public ReadOnly Property LasRiepSintColumn() As DataColumn
            Get
                Return Me.dcLasRiepSint
            End Get
        End Property
        
        Public ReadOnly Property LasProConvColumn() As DataColumn
            Get
                Return Me.dcLasProConv
            End Get
        End Property
        
        Public ReadOnly Property LasDettFabbColumn() As DataColumn
            Get
                Return Me.dcLasDettFabb
            End Get
        End Property
        
        Public ReadOnly Property InvioAvvisoColumn() As DataColumn
            Get
                Return Me.dcInvioAvviso
            End Get
        End Property
        
        Public ReadOnly Property RicezAvvisoColumn() As DataColumn
            Get
                Return Me.dcRicezAvviso
            End Get
        End Property
        
        Public ReadOnly Property VistoConfColumn() As DataColumn
            Get
                Return Me.dcVistoConf
            End Get
        End Property
        
        Public ReadOnly Property CerTribColumn() As DataColumn
            Get
                Return Me.dcCerTrib
            End Get
        End Property
        
        Public ReadOnly Property ScritContabColumn() As DataColumn
            Get
                Return Me.dcScritContab
            End Get
        End Property
        
        Public ReadOnly Property DatPresentaColumn() As DataColumn
            Get
                Return Me.dcDatPresenta
            End Get
        End Property
        
        Public ReadOnly Property NumProtTel1Column() As DataColumn
            Get
                Return Me.dcNumProtTel1
            End Get
        End Property
        
        Public ReadOnly Property NumProtTel2Column() As DataColumn
            Get
                Return Me.dcNumProtTel2
            End Get
        End Property
        
        Public ReadOnly Property TipoPresColumn() As DataColumn
            Get
                Return Me.dcTipoPres
            End Get
        End Property
        
        Public ReadOnly Property DicErrColumn() As DataColumn
            Get
                Return Me.dcDicErr
            End Get
        End Property
        
        Public ReadOnly Property AnnotazioniColumn() As DataColumn
            Get
                Return Me.dcAnnotazioni
            End Get
        End Property
        
        Public ReadOnly Property CalcCompRedditiColumn() As DataColumn
            Get
                Return Me.dcCalcCompRedditi
            End Get
        End Property
        
        Public ReadOnly Property CompRedditiColumn() As DataColumn
            Get
                Return Me.dcCompRedditi
            End Get
        End Property
        
        Public ReadOnly Property StRicevutaColumn() As DataColumn
            Get
                Return Me.dcStRicevuta
            End Get
        End Property
        
        Public ReadOnly Property MessaggiColumn() As DataColumn
            Get
                Return Me.dcMessaggi
            End Get
        End Property
        
        Public ReadOnly Property EseguiMesColumn() As DataColumn
            Get
                Return Me.dcEseguiMes
            End Get
        End Property
        
        Public ReadOnly Property GestF24Column() As DataColumn
            Get
                Return Me.dcGestF24
            End Get
        End Property
        
        Public ReadOnly Property DicErrRedditiColumn() As DataColumn
            Get
                Return Me.dcDicErrRedditi
            End Get
        End Property
        
        Public ReadOnly Property DicErrStudiColumn() As DataColumn
            Get
                Return Me.dcDicErrStudi
            End Get
        End Property
        
        Public ReadOnly Property DatVarRERFRGColumn() As DataColumn
            Get
                Return Me.dcDatVarRERFRG
            End Get
        End Property
        
        Public ReadOnly Property OraVarRERFRGColumn() As DataColumn
            Get
                Return Me.dcOraVarRERFRG
            End Get
        End Property
        
        Public ReadOnly Property DatVarGerColumn() As DataColumn
            Get
                Return Me.dcDatVarGer
            End Get
        End Property
        
        Public ReadOnly Property OraVarGerColumn() As DataColumn
            Get
                Return Me.dcOraVarGer
            End Get
        End Property
        
        Public ReadOnly Property Ricalcola740Column() As DataColumn
            Get
                Return Me.dcRicalcola740
            End Get
        End Property
        
        Public ReadOnly Property Calcolo_InteColumn() As DataColumn
            Get
                Return Me.dcCalcolo_Inte
            End Get
        End Property
        
        Public ReadOnly Property BlackOutColumn() As DataColumn
            Get
                Return Me.dcBlackOut
            End Get
        End Property
        
        Public ReadOnly Property ForzaturaIrap_IntColumn() As DataColumn
            Get
                Return Me.dcForzaturaIrap_Int
            End Get
        End Property
        
        Public ReadOnly Property NoPresDichColumn() As DataColumn
            Get
                Return Me.dcNoPresDich
            End Get
        End Property
        
        Public ReadOnly Property SceltaAnomalie8Column() As DataColumn
            Get
                Return Me.dcSceltaAnomalie8
            End Get
        End Property
        
        Public ReadOnly Property SceltaStatoColumn() As DataColumn
            Get
                Return Me.dcSceltaStato
            End Get
        End Property
        
        Public ReadOnly Property StatoTelColumn() As DataColumn
            Get
                Return Me.dcStatoTel
            End Get
        End Property
        
        Public ReadOnly Property CattolicaTelColumn() As DataColumn
            Get
                Return Me.dcCattolicaTel
            End Get
        End Property
        
        Public ReadOnly Property AvventisteTelColumn() As DataColumn
            Get
                Return Me.dcAvventisteTel
            End Get
        End Property
        
        Public ReadOnly Property AssembleeTelColumn() As DataColumn
            Get
                Return Me.dcAssembleeTel
            End Get
        End Property
        
        Public ReadOnly Property ValdeseTelColumn() As DataColumn
            Get
                Return Me.dcValdeseTel
            End Get
        End Property
        
        Public ReadOnly Property EvangelicaColumn() As DataColumn
            Get
                Return Me.dcEvangelica
            End Get
        End Property
        
        Public ReadOnly Property EbraicaColumn() As DataColumn
            Get
                Return Me.dcEbraica
            End Get
        End Property
        
        Public ReadOnly Property OrtodossaColumn() As DataColumn
            Get
                Return Me.dcOrtodossa
            End Get
        End Property
        
        Public ReadOnly Property ApostolicaColumn() As DataColumn
            Get
                Return Me.dcApostolica
            End Get
        End Property
        
        Public ReadOnly Property IstitutoBuddhistaColumn() As DataColumn
            Get
                Return Me.dcIstitutoBuddhista
            End Get
        End Property
        
        Public ReadOnly Property EvangelicaBattistaColumn() As DataColumn
            Get
                Return Me.dcEvangelicaBattista
            End Get
        End Property
        
        Public ReadOnly Property BuddhistaColumn() As DataColumn
            Get
                Return Me.dcBuddhista
            End Get
        End Property
        
        Public ReadOnly Property InduistaColumn() As DataColumn
            Get
                Return Me.dcInduista
            End Get
        End Property
        
        Public ReadOnly Property InghilterraColumn() As DataColumn
            Get
                Return Me.dcInghilterra
            End Get
        End Property
        
        Public ReadOnly Property SceltaAnomalie5Column() As DataColumn
            Get
                Return Me.dcSceltaAnomalie5
            End Get
        End Property
        
        Public ReadOnly Property SostVol5Column() As DataColumn
            Get
                Return Me.dcSostVol5
            End Get
        End Property
        
        Public ReadOnly Property RicScienti5Column() As DataColumn
            Get
                Return Me.dcRicScienti5
            End Get
        End Property
        
        Public ReadOnly Property RicSani5Column() As DataColumn
            Get
                Return Me.dcRicSani5
            End Get
        End Property
        
        Public ReadOnly Property sostAttBeniColumn() As DataColumn
            Get
                Return Me.dcsostAttBeni
            End Get
        End Property
        
        Public ReadOnly Property IndicazioneCFColumn() As DataColumn
            Get
                Return Me.dcIndicazioneCF
            End Get
        End Property
        
        Public ReadOnly Property SostSport5Column() As DataColumn
            Get
                Return Me.dcSostSport5
            End Get
        End Property
        
        Public ReadOnly Property AttComune5Column() As DataColumn
            Get
                Return Me.dcAttComune5
            End Get
        End Property
        
        Public ReadOnly Property AreeProtetteColumn() As DataColumn
            Get
                Return Me.dcAreeProtette
            End Get
        End Property
        
        Public ReadOnly Property M740Impegno5_8Column() As DataColumn
            Get
                Return Me.dcM740Impegno5_8
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_LettYesColumn() As DataColumn
            Get
                Return Me.dcChkLst_LettYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_LettNoColumn() As DataColumn
            Get
                Return Me.dcChkLst_LettNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_LettUnNecColumn() As DataColumn
            Get
                Return Me.dcChkLst_LettUnNec
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_DocYesColumn() As DataColumn
            Get
                Return Me.dcChkLst_DocYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_DocNoColumn() As DataColumn
            Get
                Return Me.dcChkLst_DocNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_DocUnNecColumn() As DataColumn
            Get
                Return Me.dcChkLst_DocUnNec
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_ConvYesColumn() As DataColumn
            Get
                Return Me.dcChkLst_ConvYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_ConvNoColumn() As DataColumn
            Get
                Return Me.dcChkLst_ConvNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_ConvUnNecColumn() As DataColumn
            Get
                Return Me.dcChkLst_ConvUnNec
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_AnagYesColumn() As DataColumn
            Get
                Return Me.dcChkLst_AnagYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_AnagNoColumn() As DataColumn
            Get
                Return Me.dcChkLst_AnagNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_AnagUnNecColumn() As DataColumn
            Get
                Return Me.dcChkLst_AnagUnNec
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_RappYesColumn() As DataColumn
            Get
                Return Me.dcChkLst_RappYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_RappNoColumn() As DataColumn
            Get
                Return Me.dcChkLst_RappNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_RappUnNecColumn() As DataColumn
            Get
                Return Me.dcChkLst_RappUnNec
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_ImpFamYesColumn() As DataColumn
            Get
                Return Me.dcChkLst_ImpFamYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_ImpFamNoColumn() As DataColumn
            Get
                Return Me.dcChkLst_ImpFamNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_ImpFamUnNecColumn() As DataColumn
            Get
                Return Me.dcChkLst_ImpFamUnNec
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_AzConYesColumn() As DataColumn
            Get
                Return Me.dcChkLst_AzConYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_AzConNoColumn() As DataColumn
            Get
                Return Me.dcChkLst_AzConNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_AzConUnNecColumn() As DataColumn
            Get
                Return Me.dcChkLst_AzConUnNec
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_PartYesColumn() As DataColumn
            Get
                Return Me.dcChkLst_PartYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_PartNoColumn() As DataColumn
            Get
                Return Me.dcChkLst_PartNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_PartUnNecColumn() As DataColumn
            Get
                Return Me.dcChkLst_PartUnNec
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_TraDaF24YesColumn() As DataColumn
            Get
                Return Me.dcChkLst_TraDaF24Yes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_TraDaF24NoColumn() As DataColumn
            Get
                Return Me.dcChkLst_TraDaF24No
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_TraDaF24UnNecColumn() As DataColumn
            Get
                Return Me.dcChkLst_TraDaF24UnNec
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_GetImmoYesColumn() As DataColumn
            Get
                Return Me.dcChkLst_GetImmoYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_GetImmoNoColumn() As DataColumn
            Get
                Return Me.dcChkLst_GetImmoNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_GetImmoUnNecColumn() As DataColumn
            Get
                Return Me.dcChkLst_GetImmoUnNec
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Tra760YesColumn() As DataColumn
            Get
                Return Me.dcChkLst_Tra760Yes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Tra760NoColumn() As DataColumn
            Get
                Return Me.dcChkLst_Tra760No
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Tra760UnNecColumn() As DataColumn
            Get
                Return Me.dcChkLst_Tra760UnNec
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_TraImpYesColumn() As DataColumn
            Get
                Return Me.dcChkLst_TraImpYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_TraImpNoColumn() As DataColumn
            Get
                Return Me.dcChkLst_TraImpNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_TraImpUnNecColumn() As DataColumn
            Get
                Return Me.dcChkLst_TraImpUnNec
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_TraContYesColumn() As DataColumn
            Get
                Return Me.dcChkLst_TraContYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_TraContNoColumn() As DataColumn
            Get
                Return Me.dcChkLst_TraContNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_TraContUnNecColumn() As DataColumn
            Get
                Return Me.dcChkLst_TraContUnNec
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_PagheYesColumn() As DataColumn
            Get
                Return Me.dcChkLst_PagheYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_PagheNoColumn() As DataColumn
            Get
                Return Me.dcChkLst_PagheNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_PagheUnNecColumn() As DataColumn
            Get
                Return Me.dcChkLst_PagheUnNec
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_PercDetrYesColumn() As DataColumn
            Get
                Return Me.dcChkLst_PercDetrYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_PercDetrNoColumn() As DataColumn
            Get
                Return Me.dcChkLst_PercDetrNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_PercDetrUnNecColumn() As DataColumn
            Get
                Return Me.dcChkLst_PercDetrUnNec
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_MinimiYesColumn() As DataColumn
            Get
                Return Me.dcChkLst_MinimiYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_MinimiNoColumn() As DataColumn
            Get
                Return Me.dcChkLst_MinimiNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_MinimiUnNecColumn() As DataColumn
            Get
                Return Me.dcChkLst_MinimiUnNec
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_ISAYesColumn() As DataColumn
            Get
                Return Me.dcChkLst_ISAYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_ISANoColumn() As DataColumn
            Get
                Return Me.dcChkLst_ISANo
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_ISAUnNecColumn() As DataColumn
            Get
                Return Me.dcChkLst_ISAUnNec
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Scelta85YesColumn() As DataColumn
            Get
                Return Me.dcChkLst_Scelta85Yes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Scelta85NoColumn() As DataColumn
            Get
                Return Me.dcChkLst_Scelta85No
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Scelta85UnNecColumn() As DataColumn
            Get
                Return Me.dcChkLst_Scelta85UnNec
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_AnomYesColumn() As DataColumn
            Get
                Return Me.dcChkLst_AnomYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_AnomNoColumn() As DataColumn
            Get
                Return Me.dcChkLst_AnomNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_AnomUnNecColumn() As DataColumn
            Get
                Return Me.dcChkLst_AnomUnNec
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_CompYesColumn() As DataColumn
            Get
                Return Me.dcChkLst_CompYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_CompNoColumn() As DataColumn
            Get
                Return Me.dcChkLst_CompNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_CompUnNecColumn() As DataColumn
            Get
                Return Me.dcChkLst_CompUnNec
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_TraInF24YesColumn() As DataColumn
            Get
                Return Me.dcChkLst_TraInF24Yes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_TraInF24NoColumn() As DataColumn
            Get
                Return Me.dcChkLst_TraInF24No
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_TraInF24UnNecColumn() As DataColumn
            Get
                Return Me.dcChkLst_TraInF24UnNec
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_QuaVerYesColumn() As DataColumn
            Get
                Return Me.dcChkLst_QuaVerYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_QuaVerNoColumn() As DataColumn
            Get
                Return Me.dcChkLst_QuaVerNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_QuaVerUnNecColumn() As DataColumn
            Get
                Return Me.dcChkLst_QuaVerUnNec
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_LettSalYesColumn() As DataColumn
            Get
                Return Me.dcChkLst_LettSalYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_LettSalNoColumn() As DataColumn
            Get
                Return Me.dcChkLst_LettSalNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_LettSalUnNecColumn() As DataColumn
            Get
                Return Me.dcChkLst_LettSalUnNec
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_LettAccYesColumn() As DataColumn
            Get
                Return Me.dcChkLst_LettAccYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_LettAccNoColumn() As DataColumn
            Get
                Return Me.dcChkLst_LettAccNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_LettAccUnNecColumn() As DataColumn
            Get
                Return Me.dcChkLst_LettAccUnNec
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_ImpTelYesColumn() As DataColumn
            Get
                Return Me.dcChkLst_ImpTelYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_ImpTelNoColumn() As DataColumn
            Get
                Return Me.dcChkLst_ImpTelNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_ImpTelUnNecColumn() As DataColumn
            Get
                Return Me.dcChkLst_ImpTelUnNec
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_AbLasYesColumn() As DataColumn
            Get
                Return Me.dcChkLst_AbLasYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_AbLasNoColumn() As DataColumn
            Get
                Return Me.dcChkLst_AbLasNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_AbLasUnNecColumn() As DataColumn
            Get
                Return Me.dcChkLst_AbLasUnNec
            End Get
        End Property
        
        Public ReadOnly Property DatVarFornTmpColumn() As DataColumn
            Get
                Return Me.dcDatVarFornTmp
            End Get
        End Property
        
        Public ReadOnly Property OraVarFornTmpColumn() As DataColumn
            Get
                Return Me.dcOraVarFornTmp
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_FornTempYesColumn() As DataColumn
            Get
                Return Me.dcChkLst_FornTempYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_FornTempNoColumn() As DataColumn
            Get
                Return Me.dcChkLst_FornTempNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_FornTempUnNecColumn() As DataColumn
            Get
                Return Me.dcChkLst_FornTempUnNec
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_FornYesColumn() As DataColumn
            Get
                Return Me.dcChkLst_FornYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_FornNoColumn() As DataColumn
            Get
                Return Me.dcChkLst_FornNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_FornUnNecColumn() As DataColumn
            Get
                Return Me.dcChkLst_FornUnNec
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro01CodColumn() As DataColumn
            Get
                Return Me.dcChkLst_Altro01Cod
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro01DexColumn() As DataColumn
            Get
                Return Me.dcChkLst_Altro01Dex
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro01YesColumn() As DataColumn
            Get
                Return Me.dcChkLst_Altro01Yes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro01NoColumn() As DataColumn
            Get
                Return Me.dcChkLst_Altro01No
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro02CodColumn() As DataColumn
            Get
                Return Me.dcChkLst_Altro02Cod
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro02DexColumn() As DataColumn
            Get
                Return Me.dcChkLst_Altro02Dex
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro02YesColumn() As DataColumn
            Get
                Return Me.dcChkLst_Altro02Yes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro02NoColumn() As DataColumn
            Get
                Return Me.dcChkLst_Altro02No
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro03CodColumn() As DataColumn
            Get
                Return Me.dcChkLst_Altro03Cod
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro03DexColumn() As DataColumn
            Get
                Return Me.dcChkLst_Altro03Dex
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro03YesColumn() As DataColumn
            Get
                Return Me.dcChkLst_Altro03Yes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro03NoColumn() As DataColumn
            Get
                Return Me.dcChkLst_Altro03No
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro04CodColumn() As DataColumn
            Get
                Return Me.dcChkLst_Altro04Cod
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro04DexColumn() As DataColumn
            Get
                Return Me.dcChkLst_Altro04Dex
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro04YesColumn() As DataColumn
            Get
                Return Me.dcChkLst_Altro04Yes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro04NoColumn() As DataColumn
            Get
                Return Me.dcChkLst_Altro04No
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro05CodColumn() As DataColumn
            Get
                Return Me.dcChkLst_Altro05Cod
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro05DexColumn() As DataColumn
            Get
                Return Me.dcChkLst_Altro05Dex
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro05YesColumn() As DataColumn
            Get
                Return Me.dcChkLst_Altro05Yes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro05NoColumn() As DataColumn
            Get
                Return Me.dcChkLst_Altro05No
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro06CodColumn() As DataColumn
            Get
                Return Me.dcChkLst_Altro06Cod
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro06DexColumn() As DataColumn
            Get
                Return Me.dcChkLst_Altro06Dex
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro06YesColumn() As DataColumn
            Get
                Return Me.dcChkLst_Altro06Yes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro06NoColumn() As DataColumn
            Get
                Return Me.dcChkLst_Altro06No
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro07CodColumn() As DataColumn
            Get
                Return Me.dcChkLst_Altro07Cod
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro07DexColumn() As DataColumn
            Get
                Return Me.dcChkLst_Altro07Dex
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro07YesColumn() As DataColumn
            Get
                Return Me.dcChkLst_Altro07Yes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro07NoColumn() As DataColumn
            Get
                Return Me.dcChkLst_Altro07No
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro08CodColumn() As DataColumn
            Get
                Return Me.dcChkLst_Altro08Cod
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro08DexColumn() As DataColumn
            Get
                Return Me.dcChkLst_Altro08Dex
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro08YesColumn() As DataColumn
            Get
                Return Me.dcChkLst_Altro08Yes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro08NoColumn() As DataColumn
            Get
                Return Me.dcChkLst_Altro08No
            End Get
        End Property
    End Class
End Class
