Partial Public Class ds740_088
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_088DataTable
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements Global.System.Collections.IEnumerable
        
        Public ReadOnly Property NumRighiCSezIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumRighiCSezI
            End Get
        End Property
        
        Public ReadOnly Property NumMSez_RM1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumMSez_RM1
            End Get
        End Property
        
        Public ReadOnly Property NumMSez_RM2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumMSez_RM2
            End Get
        End Property
        
        Public ReadOnly Property NumMSez_RM3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumMSez_RM3
            End Get
        End Property
        
        Public ReadOnly Property NumMSez_RM4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumMSez_RM4
            End Get
        End Property
        
        Public ReadOnly Property NumMSez_RM5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumMSez_RM5
            End Get
        End Property
        
        Public ReadOnly Property NumMSez_RM7Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumMSez_RM7
            End Get
        End Property
        
        Public ReadOnly Property NumMSez_RM31Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumMSez_RM31
            End Get
        End Property
        
        Public ReadOnly Property NumMSez_RM32Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumMSez_RM32
            End Get
        End Property
        
        Public ReadOnly Property NumMSez_RM91Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumMSez_RM91
            End Get
        End Property
        
        Public ReadOnly Property NumMSez_RM_AltriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumMSez_RM_Altri
            End Get
        End Property
        
        Public ReadOnly Property NumRighiLSezIIAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumRighiLSezIIA
            End Get
        End Property
        
        Public ReadOnly Property NumRighiLSezIIBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumRighiLSezIIB
            End Get
        End Property
        
        Public ReadOnly Property NumRighiLSezIII_IVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumRighiLSezIII_IV
            End Get
        End Property
        
        Public ReadOnly Property NumRighiXSezIIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumRighiXSezII
            End Get
        End Property
        
        Public ReadOnly Property NumRighiXSezIVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumRighiXSezIV
            End Get
        End Property
        
        Public ReadOnly Property NumRighiCSezIIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumRighiCSezII
            End Get
        End Property
        
        Public ReadOnly Property NumModNRSezIIIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumModNRSezIII
            End Get
        End Property
        
        Public ReadOnly Property NumIns_RP4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumIns_RP4
            End Get
        End Property
        
        Public ReadOnly Property NumIns_RP6Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumIns_RP6
            End Get
        End Property
        
        Public ReadOnly Property NumIns_OneriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumIns_Oneri
            End Get
        End Property
        
        Public ReadOnly Property NumIns_RP14Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumIns_RP14
            End Get
        End Property
        
        Public ReadOnly Property NumIns_RP22Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumIns_RP22
            End Get
        End Property
        
        Public ReadOnly Property NumIns_RP26Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumIns_RP26
            End Get
        End Property
        
        Public ReadOnly Property NumIns_RP32Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumIns_RP32
            End Get
        End Property
        
        Public ReadOnly Property NumIns_RP34Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumIns_RP34
            End Get
        End Property
        
        Public ReadOnly Property NumIns_Oneri_IIIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumIns_Oneri_III
            End Get
        End Property
        
        Public ReadOnly Property NumIns_Oneri_IIIBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumIns_Oneri_IIIB
            End Get
        End Property
        
        Public ReadOnly Property NumIns_RP56Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumIns_RP56
            End Get
        End Property
        
        Public ReadOnly Property NumIns_RP56CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumIns_RP56C
            End Get
        End Property
        
        Public ReadOnly Property NumIns_RP57Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumIns_RP57
            End Get
        End Property
        
        Public ReadOnly Property NumIns_RP59Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumIns_RP59
            End Get
        End Property
        
        Public ReadOnly Property NumIns_Oneri_IVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumIns_Oneri_IV
            End Get
        End Property
        
        Public ReadOnly Property NumIns_RP71Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumIns_RP71
            End Get
        End Property
        
        Public ReadOnly Property NumIns_RP72Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumIns_RP72
            End Get
        End Property
        
        Public ReadOnly Property NumIns_RP80Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumIns_RP80
            End Get
        End Property
        
        Public ReadOnly Property NumIns_RP83Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumIns_RP83
            End Get
        End Property
        
        Public ReadOnly Property NumCP_REColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumCP_RE
            End Get
        End Property
        
        Public ReadOnly Property NumCP_RFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumCP_RF
            End Get
        End Property
        
        Public ReadOnly Property NumCP_RGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumCP_RG
            End Get
        End Property
        
        Public ReadOnly Property NumCP_RHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumCP_RH
            End Get
        End Property
        
        Public ReadOnly Property LasBaseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLasBase
            End Get
        End Property
        
        Public ReadOnly Property LasAFamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLasAFam
            End Get
        End Property
        
        Public ReadOnly Property LasBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLasB
            End Get
        End Property
        
        Public ReadOnly Property LasNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLasN
            End Get
        End Property
        
        Public ReadOnly Property LasDIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLasDI
            End Get
        End Property
        
        Public ReadOnly Property LasPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLasP
            End Get
        End Property
        
        Public ReadOnly Property LasCCRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLasCCR
            End Get
        End Property
        
        Public ReadOnly Property LasXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLasX
            End Get
        End Property
        
        Public ReadOnly Property LasDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLasD
            End Get
        End Property
        
        Public ReadOnly Property LasEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLasE
            End Get
        End Property
        
        Public ReadOnly Property LasFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLasF
            End Get
        End Property
        
        Public ReadOnly Property LasFCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLasFC
            End Get
        End Property
        
        Public ReadOnly Property LasGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLasG
            End Get
        End Property
        
        Public ReadOnly Property LasHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLasH
            End Get
        End Property
        
        Public ReadOnly Property LasLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLasL
            End Get
        End Property
        
        Public ReadOnly Property LasMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLasM
            End Get
        End Property
        
        Public ReadOnly Property LasQColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLasQ
            End Get
        End Property
        
        Public ReadOnly Property LasRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLasR
            End Get
        End Property
        
        Public ReadOnly Property LasSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLasS
            End Get
        End Property
        
        Public ReadOnly Property LasTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLasT
            End Get
        End Property
        
        Public ReadOnly Property LasUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLasU
            End Get
        End Property
        
        Public ReadOnly Property LasWColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLasW
            End Get
        End Property
        
        Public ReadOnly Property LasACColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLasAC
            End Get
        End Property
        
        Public ReadOnly Property LasCEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLasCE
            End Get
        End Property
        
        Public ReadOnly Property LasTRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLasTR
            End Get
        End Property
        
        Public ReadOnly Property LasLMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLasLM
            End Get
        End Property
        
        Public ReadOnly Property LasNRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLasNR
            End Get
        End Property
        
        Public ReadOnly Property LasVOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLasVO
            End Get
        End Property
        
        Public ReadOnly Property LasPerdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLasPerd
            End Get
        End Property
        
        Public ReadOnly Property LasUtiLMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLasUtiLM
            End Get
        End Property
        
        Public ReadOnly Property LasRiepColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLasRiep
            End Get
        End Property
        
        Public ReadOnly Property LasAutocertiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLasAutocerti
            End Get
        End Property
        
        Public ReadOnly Property LasAutocertiFamilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLasAutocertiFamil
            End Get
        End Property
        
        Public ReadOnly Property LasContrIVSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLasContrIVS
            End Get
        End Property
        
        Public ReadOnly Property LasStaUniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLasStaUni
            End Get
        End Property
        
        Public ReadOnly Property Las_2_5_8Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcLas_2_5_8
            End Get
        End Property
        
        Public ReadOnly Property LasRiepSintColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLasRiepSint
            End Get
        End Property
        
        Public ReadOnly Property LasProConvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLasProConv
            End Get
        End Property
        
        Public ReadOnly Property LasDettFabbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLasDettFabb
            End Get
        End Property
        
        Public ReadOnly Property InvioAvvisoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcInvioAvviso
            End Get
        End Property
        
        Public ReadOnly Property RicezAvvisoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRicezAvviso
            End Get
        End Property
        
        Public ReadOnly Property VistoConfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcVistoConf
            End Get
        End Property
        
        Public ReadOnly Property CerTribColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCerTrib
            End Get
        End Property
        
        Public ReadOnly Property ScritContabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcScritContab
            End Get
        End Property
        
        Public ReadOnly Property DatPresentaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDatPresenta
            End Get
        End Property
        
        Public ReadOnly Property NumProtTel1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumProtTel1
            End Get
        End Property
        
        Public ReadOnly Property NumProtTel2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumProtTel2
            End Get
        End Property
        
        Public ReadOnly Property TipoPresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTipoPres
            End Get
        End Property
        
        Public ReadOnly Property DicErrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDicErr
            End Get
        End Property
        
        Public ReadOnly Property AnnotazioniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAnnotazioni
            End Get
        End Property
        
        Public ReadOnly Property CalcCompRedditiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCalcCompRedditi
            End Get
        End Property
        
        Public ReadOnly Property CompRedditiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCompRedditi
            End Get
        End Property
        
        Public ReadOnly Property StRicevutaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStRicevuta
            End Get
        End Property
        
        Public ReadOnly Property MessaggiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcMessaggi
            End Get
        End Property
        
        Public ReadOnly Property EseguiMesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcEseguiMes
            End Get
        End Property
        
        Public ReadOnly Property GestF24Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcGestF24
            End Get
        End Property
        
        Public ReadOnly Property DicErrRedditiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDicErrRedditi
            End Get
        End Property
        
        Public ReadOnly Property DicErrStudiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDicErrStudi
            End Get
        End Property
        
        Public ReadOnly Property DatVarRERFRGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDatVarRERFRG
            End Get
        End Property
        
        Public ReadOnly Property OraVarRERFRGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcOraVarRERFRG
            End Get
        End Property
        
        Public ReadOnly Property DatVarGerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDatVarGer
            End Get
        End Property
        
        Public ReadOnly Property OraVarGerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcOraVarGer
            End Get
        End Property
        
        Public ReadOnly Property Ricalcola740Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcRicalcola740
            End Get
        End Property
        
        Public ReadOnly Property Calcolo_InteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCalcolo_Inte
            End Get
        End Property
        
        Public ReadOnly Property BlackOutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcBlackOut
            End Get
        End Property
        
        Public ReadOnly Property ForzaturaIrap_IntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcForzaturaIrap_Int
            End Get
        End Property
        
        Public ReadOnly Property NoPresDichColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNoPresDich
            End Get
        End Property
        
        Public ReadOnly Property SceltaAnomalie8Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcSceltaAnomalie8
            End Get
        End Property
        
        Public ReadOnly Property SceltaStatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSceltaStato
            End Get
        End Property
        
        Public ReadOnly Property StatoTelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoTel
            End Get
        End Property
        
        Public ReadOnly Property CattolicaTelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCattolicaTel
            End Get
        End Property
        
        Public ReadOnly Property AvventisteTelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAvventisteTel
            End Get
        End Property
        
        Public ReadOnly Property AssembleeTelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAssembleeTel
            End Get
        End Property
        
        Public ReadOnly Property ValdeseTelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcValdeseTel
            End Get
        End Property
        
        Public ReadOnly Property EvangelicaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcEvangelica
            End Get
        End Property
        
        Public ReadOnly Property EbraicaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcEbraica
            End Get
        End Property
        
        Public ReadOnly Property OrtodossaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcOrtodossa
            End Get
        End Property
        
        Public ReadOnly Property ApostolicaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcApostolica
            End Get
        End Property
        
        Public ReadOnly Property IstitutoBuddhistaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcIstitutoBuddhista
            End Get
        End Property
        
        Public ReadOnly Property EvangelicaBattistaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcEvangelicaBattista
            End Get
        End Property
        
        Public ReadOnly Property BuddhistaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcBuddhista
            End Get
        End Property
        
        Public ReadOnly Property InduistaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcInduista
            End Get
        End Property
        
        Public ReadOnly Property InghilterraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcInghilterra
            End Get
        End Property
        
        Public ReadOnly Property SceltaAnomalie5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcSceltaAnomalie5
            End Get
        End Property
        
        Public ReadOnly Property SostVol5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcSostVol5
            End Get
        End Property
        
        Public ReadOnly Property RicScienti5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcRicScienti5
            End Get
        End Property
        
        Public ReadOnly Property RicSani5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcRicSani5
            End Get
        End Property
        
        Public ReadOnly Property sostAttBeniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcsostAttBeni
            End Get
        End Property
        
        Public ReadOnly Property IndicazioneCFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcIndicazioneCF
            End Get
        End Property
        
        Public ReadOnly Property SostSport5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcSostSport5
            End Get
        End Property
        
        Public ReadOnly Property AttComune5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcAttComune5
            End Get
        End Property
        
        Public ReadOnly Property AreeProtetteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAreeProtette
            End Get
        End Property
        
        Public ReadOnly Property M740Impegno5_8Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcM740Impegno5_8
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_LettYesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_LettYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_LettNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_LettNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_LettUnNecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_LettUnNec
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_DocYesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_DocYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_DocNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_DocNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_DocUnNecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_DocUnNec
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_ConvYesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_ConvYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_ConvNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_ConvNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_ConvUnNecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_ConvUnNec
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_AnagYesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_AnagYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_AnagNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_AnagNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_AnagUnNecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_AnagUnNec
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_RappYesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_RappYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_RappNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_RappNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_RappUnNecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_RappUnNec
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_ImpFamYesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_ImpFamYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_ImpFamNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_ImpFamNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_ImpFamUnNecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_ImpFamUnNec
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_AzConYesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_AzConYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_AzConNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_AzConNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_AzConUnNecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_AzConUnNec
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_PartYesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_PartYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_PartNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_PartNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_PartUnNecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_PartUnNec
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_TraDaF24YesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_TraDaF24Yes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_TraDaF24NoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_TraDaF24No
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_TraDaF24UnNecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_TraDaF24UnNec
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_GetImmoYesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_GetImmoYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_GetImmoNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_GetImmoNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_GetImmoUnNecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_GetImmoUnNec
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Tra760YesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_Tra760Yes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Tra760NoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_Tra760No
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Tra760UnNecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_Tra760UnNec
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_TraImpYesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_TraImpYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_TraImpNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_TraImpNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_TraImpUnNecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_TraImpUnNec
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_TraContYesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_TraContYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_TraContNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_TraContNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_TraContUnNecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_TraContUnNec
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_PagheYesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_PagheYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_PagheNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_PagheNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_PagheUnNecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_PagheUnNec
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_PercDetrYesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_PercDetrYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_PercDetrNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_PercDetrNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_PercDetrUnNecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_PercDetrUnNec
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_MinimiYesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_MinimiYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_MinimiNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_MinimiNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_MinimiUnNecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_MinimiUnNec
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_ISAYesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_ISAYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_ISANoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_ISANo
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_ISAUnNecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_ISAUnNec
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Scelta85YesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_Scelta85Yes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Scelta85NoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_Scelta85No
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Scelta85UnNecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_Scelta85UnNec
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_AnomYesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_AnomYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_AnomNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_AnomNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_AnomUnNecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_AnomUnNec
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_CompYesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_CompYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_CompNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_CompNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_CompUnNecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_CompUnNec
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_TraInF24YesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_TraInF24Yes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_TraInF24NoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_TraInF24No
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_TraInF24UnNecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_TraInF24UnNec
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_QuaVerYesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_QuaVerYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_QuaVerNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_QuaVerNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_QuaVerUnNecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_QuaVerUnNec
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_LettSalYesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_LettSalYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_LettSalNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_LettSalNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_LettSalUnNecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_LettSalUnNec
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_LettAccYesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_LettAccYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_LettAccNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_LettAccNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_LettAccUnNecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_LettAccUnNec
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_ImpTelYesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_ImpTelYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_ImpTelNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_ImpTelNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_ImpTelUnNecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_ImpTelUnNec
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_AbLasYesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_AbLasYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_AbLasNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_AbLasNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_AbLasUnNecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_AbLasUnNec
            End Get
        End Property
        
        Public ReadOnly Property DatVarFornTmpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDatVarFornTmp
            End Get
        End Property
        
        Public ReadOnly Property OraVarFornTmpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcOraVarFornTmp
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_FornTempYesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_FornTempYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_FornTempNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_FornTempNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_FornTempUnNecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_FornTempUnNec
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_FornYesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_FornYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_FornNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_FornNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_FornUnNecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_FornUnNec
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro01CodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_Altro01Cod
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro01DexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_Altro01Dex
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro01YesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_Altro01Yes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro01NoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_Altro01No
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro02CodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_Altro02Cod
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro02DexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_Altro02Dex
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro02YesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_Altro02Yes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro02NoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_Altro02No
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro03CodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_Altro03Cod
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro03DexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_Altro03Dex
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro03YesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_Altro03Yes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro03NoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_Altro03No
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro04CodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_Altro04Cod
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro04DexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_Altro04Dex
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro04YesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_Altro04Yes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro04NoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_Altro04No
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro05CodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_Altro05Cod
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro05DexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_Altro05Dex
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro05YesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_Altro05Yes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro05NoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_Altro05No
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro06CodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_Altro06Cod
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro06DexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_Altro06Dex
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro06YesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_Altro06Yes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro06NoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_Altro06No
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro07CodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_Altro07Cod
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro07DexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_Altro07Dex
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro07YesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_Altro07Yes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro07NoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_Altro07No
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro08CodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_Altro08Cod
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro08DexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_Altro08Dex
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro08YesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_Altro08Yes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro08NoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_Altro08No
            End Get
        End Property
    End Class
    
End Class
