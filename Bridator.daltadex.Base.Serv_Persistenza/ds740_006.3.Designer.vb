Partial Public Class ds740_006
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_006DataTable
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements Global.System.Collections.IEnumerable
        
        Public ReadOnly Property VarDimVal29Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal29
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
        
        Public ReadOnly Property VarDimCod32Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod32
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal32Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal32
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod33Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod33
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal33Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal33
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
        
        Public ReadOnly Property VarDimCod40Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod40
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal40Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal40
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
        
        Public ReadOnly Property VarDimCod58Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod58
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal58Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal58
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod59Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod59
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal59Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal59
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod60Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod60
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal60Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal60
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod61Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod61
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal61Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal61
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod62Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod62
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal62Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal62
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod63Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod63
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal63Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal63
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod66Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod66
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal66Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal66
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod67Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod67
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal67Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal67
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod68Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod68
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal68Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal68
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod69Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod69
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal69Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal69
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod71Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod71
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal71Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal71
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod75Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod75
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal75Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal75
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod76Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod76
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal76Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal76
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod77Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod77
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal77Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal77
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod79Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod79
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal79Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal79
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod80Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod80
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal80Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal80
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod82Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod82
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal82Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal82
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod83Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod83
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal83Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal83
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod85Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod85
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal85Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal85
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod86Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod86
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal86Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal86
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod89Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod89
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal89Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal89
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod91Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod91
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal91Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal91
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod92Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod92
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal92Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal92
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod93Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod93
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal93Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal93
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod94Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod94
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal94Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal94
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod98Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod98
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal98Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal98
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
        
        Public ReadOnly Property AltreVarDimTOTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAltreVarDimTOT
            End Get
        End Property
        
        Public ReadOnly Property VarDimTOTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimTOT
            End Get
        End Property
        
        Public ReadOnly Property SommaAlgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSommaAlg
            End Get
        End Property
        
        Public ReadOnly Property S100_c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS100_c2
            End Get
        End Property
        
        Public ReadOnly Property S100_c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS100_c1
            End Get
        End Property
        
        Public ReadOnly Property ReddPart_c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcReddPart_c1
            End Get
        End Property
        
        Public ReadOnly Property RedPartAltroMinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRedPartAltroMin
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
        
        Public ReadOnly Property ReddPart_c3AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcReddPart_c3A
            End Get
        End Property
        
        Public ReadOnly Property ReddPart_c3BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcReddPart_c3B
            End Get
        End Property
        
        Public ReadOnly Property ReddPart_c3CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcReddPart_c3C
            End Get
        End Property
        
        Public ReadOnly Property ReddPartCPBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcReddPartCPB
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
        
        Public ReadOnly Property PerdPart_c2AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcPerdPart_c2A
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
        
        Public ReadOnly Property RedditoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcReddito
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
        
        Public ReadOnly Property ConiugaleReddEffColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcConiugaleReddEff
            End Get
        End Property
        
        Public ReadOnly Property ConiugaleSoglCPBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcConiugaleSoglCPB
            End Get
        End Property
        
        Public ReadOnly Property ConiugalePerdCPBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcConiugalePerdCPB
            End Get
        End Property
        
        Public ReadOnly Property ConiugalePFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcConiugalePF
            End Get
        End Property
        
        Public ReadOnly Property ReddImpatriatiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcReddImpatriati
            End Get
        End Property
        
        Public ReadOnly Property ReddImprPFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcReddImprPF
            End Get
        End Property
        
        Public ReadOnly Property ConReddMinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcConReddMin
            End Get
        End Property
        
        Public ReadOnly Property ImprReddMinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcImprReddMin
            End Get
        End Property
        
        Public ReadOnly Property ConPerdNoCompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcConPerdNoComp
            End Get
        End Property
        
        Public ReadOnly Property ImpPerdNoCompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpPerdNoComp
            End Get
        End Property
        
        Public ReadOnly Property ReddTrustPNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcReddTrustPN
            End Get
        End Property
        
        Public ReadOnly Property RitNonUtilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRitNonUtil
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
        
        Public ReadOnly Property AV_EccTrasTrustColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAV_EccTrasTrust
            End Get
        End Property
        
        Public ReadOnly Property ErogLib_c1IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcErogLib_c1Ires
            End Get
        End Property
        
        Public ReadOnly Property ProvEse_c1IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcProvEse_c1Ires
            End Get
        End Property
        
        Public ReadOnly Property PerdTrasfLimIresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcPerdTrasfLimIres
            End Get
        End Property
        
        Public ReadOnly Property PerdTrasfPienaIresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcPerdTrasfPienaIres
            End Get
        End Property
        
        Public ReadOnly Property ACE_SPIresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcACE_SPIres
            End Get
        End Property
        
        Public ReadOnly Property ConiugalePFIresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcConiugalePFIres
            End Get
        End Property
        
        Public ReadOnly Property ReddImpatriatiIresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcReddImpatriatiIres
            End Get
        End Property
        
        Public ReadOnly Property ReddImprPFIresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcReddImprPFIres
            End Get
        End Property
        
        Public ReadOnly Property ConReddMinIresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcConReddMinIres
            End Get
        End Property
        
        Public ReadOnly Property ImprReddMinIresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcImprReddMinIres
            End Get
        End Property
        
        Public ReadOnly Property ConPerdNoCompIresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcConPerdNoCompIres
            End Get
        End Property
        
        Public ReadOnly Property ImpPerdNoCompIresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpPerdNoCompIres
            End Get
        End Property
        
        Public ReadOnly Property PerditePrecIresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcPerditePrecIres
            End Get
        End Property
        
        Public ReadOnly Property ProvenienzaBilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcProvenienzaBil
            End Get
        End Property
        
        Public ReadOnly Property BILANCI_Ric85Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcBILANCI_Ric85
            End Get
        End Property
        
        Public ReadOnly Property BILANCI_RicColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcBILANCI_Ric
            End Get
        End Property
        
        Public ReadOnly Property BILANCI_CostiDipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcBILANCI_CostiDip
            End Get
        End Property
        
        Public ReadOnly Property BILANCI_CostiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcBILANCI_Costi
            End Get
        End Property
        
        Public ReadOnly Property BILANCI_ImmImmatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcBILANCI_ImmImmat
            End Get
        End Property
        
        Public ReadOnly Property BILANCI_FdoAmmortColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcBILANCI_FdoAmmort
            End Get
        End Property
        
        Public ReadOnly Property BILANCI_ImmMatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcBILANCI_ImmMat
            End Get
        End Property
        
        Public ReadOnly Property BILANCI_ImmFinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcBILANCI_ImmFin
            End Get
        End Property
        
        Public ReadOnly Property BILANCI_RimanenzeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcBILANCI_Rimanenze
            End Get
        End Property
        
        Public ReadOnly Property BILANCI_CrClientiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcBILANCI_CrClienti
            End Get
        End Property
        
        Public ReadOnly Property BILANCI_AltriCredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcBILANCI_AltriCred
            End Get
        End Property
        
        Public ReadOnly Property BILANCI_AttFinNoImmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcBILANCI_AttFinNoImm
            End Get
        End Property
        
        Public ReadOnly Property BILANCI_DispLiqColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcBILANCI_DispLiq
            End Get
        End Property
        
        Public ReadOnly Property BILANCI_RatRiscAttColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcBILANCI_RatRiscAtt
            End Get
        End Property
        
        Public ReadOnly Property TotAttivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotAttivo
            End Get
        End Property
        
        Public ReadOnly Property BILANCI_PN_InizColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcBILANCI_PN_Iniz
            End Get
        End Property
        
        Public ReadOnly Property BILANCI_PNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcBILANCI_PN
            End Get
        End Property
        
        Public ReadOnly Property BILANCI_FdoRiscColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcBILANCI_FdoRisc
            End Get
        End Property
        
        Public ReadOnly Property BILANCI_TFRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcBILANCI_TFR
            End Get
        End Property
        
        Public ReadOnly Property BILANCI_DebEntro12Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcBILANCI_DebEntro12
            End Get
        End Property
        
        Public ReadOnly Property BILANCI_DebOltre12Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcBILANCI_DebOltre12
            End Get
        End Property
        
        Public ReadOnly Property BILANCI_DebForColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcBILANCI_DebFor
            End Get
        End Property
        
        Public ReadOnly Property BILANCI_AltriDebColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcBILANCI_AltriDeb
            End Get
        End Property
        
        Public ReadOnly Property BILANCI_RatRiscPassColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcBILANCI_RatRiscPass
            End Get
        End Property
        
        Public ReadOnly Property TotPassivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotPassivo
            End Get
        End Property
        
        Public ReadOnly Property QuadraturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQuadratura
            End Get
        End Property
        
        Public ReadOnly Property F118_c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF118_c1
            End Get
        End Property
        
        Public ReadOnly Property F118_c1_DaRVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcF118_c1_DaRV
            End Get
        End Property
        
        Public ReadOnly Property F118_c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF118_c2
            End Get
        End Property
        
        Public ReadOnly Property F118_c2_DaRVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcF118_c2_DaRV
            End Get
        End Property
        
        Public ReadOnly Property F120_NoConsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcF120_NoCons
            End Get
        End Property
        
        Public ReadOnly Property F120_c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF120_c1
            End Get
        End Property
        
        Public ReadOnly Property F121_NoTrasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcF121_NoTras
            End Get
        End Property
        
        Public ReadOnly Property F121_TrasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcF121_Tras
            End Get
        End Property
        
        Public ReadOnly Property UnicoStpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcUnicoStp
            End Get
        End Property
        
        Public ReadOnly Property C10AltriCompNeg_PFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC10AltriCompNeg_PF
            End Get
        End Property
        
        Public ReadOnly Property Dim_RidSommaAlgCoopColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDim_RidSommaAlgCoop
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
        
        Public ReadOnly Property AgevTerrTipo_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcAgevTerrTipo_1
            End Get
        End Property
        
        Public ReadOnly Property AgevTerrStato_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcAgevTerrStato_1
            End Get
        End Property
        
        Public ReadOnly Property AgevTerrAnnDecor_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcAgevTerrAnnDecor_1
            End Get
        End Property
        
        Public ReadOnly Property AgevTerrAnnRich_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcAgevTerrAnnRich_1
            End Get
        End Property
        
        Public ReadOnly Property AgevTerrPr_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcAgevTerrPr_1
            End Get
        End Property
        
        Public ReadOnly Property AgevTerrTipo_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcAgevTerrTipo_2
            End Get
        End Property
        
        Public ReadOnly Property AgevTerrStato_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcAgevTerrStato_2
            End Get
        End Property
        
        Public ReadOnly Property AgevTerrAnnDecor_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcAgevTerrAnnDecor_2
            End Get
        End Property
        
        Public ReadOnly Property AgevTerrAnnRich_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcAgevTerrAnnRich_2
            End Get
        End Property
        
        Public ReadOnly Property AgevTerrPr_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcAgevTerrPr_2
            End Get
        End Property
        
        Public ReadOnly Property AgevTerrTipo_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcAgevTerrTipo_3
            End Get
        End Property
        
        Public ReadOnly Property AgevTerrStato_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcAgevTerrStato_3
            End Get
        End Property
        
        Public ReadOnly Property AgevTerrAnnDecor_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcAgevTerrAnnDecor_3
            End Get
        End Property
        
        Public ReadOnly Property AgevTerrAnnRich_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcAgevTerrAnnRich_3
            End Get
        End Property
        
        Public ReadOnly Property AgevTerrPr_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcAgevTerrPr_3
            End Get
        End Property
        
        Public ReadOnly Property AgevTerrTotRedditoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAgevTerrTotReddito
            End Get
        End Property
        
        Public ReadOnly Property RicProv_S24Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcRicProv_S24
            End Get
        End Property
        
        Public ReadOnly Property RicProvAttIst_S25Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcRicProvAttIst_S25
            End Get
        End Property
        
        Public ReadOnly Property SpeseCompNeg_S26Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcSpeseCompNeg_S26
            End Get
        End Property
        
        Public ReadOnly Property RisAnteTrasf_S44Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcRisAnteTrasf_S44
            End Get
        End Property
        
        Public ReadOnly Property RisDivCopPerd_S45Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcRisDivCopPerd_S45
            End Get
        End Property
        
        Public ReadOnly Property RisSenzaOrigine_S46Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcRisSenzaOrigine_S46
            End Get
        End Property
        
        Public ReadOnly Property RisConOrigine_S47Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcRisConOrigine_S47
            End Get
        End Property
        
        Public ReadOnly Property NumModAccCedutoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumModAccCeduto
            End Get
        End Property
        
        Public ReadOnly Property TotAccontoCedutoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotAccontoCeduto
            End Get
        End Property
        
        Public ReadOnly Property SpNewCostEsPrecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSpNewCostEsPrec
            End Get
        End Property
        
        Public ReadOnly Property SpNewCostEsCorrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSpNewCostEsCorr
            End Get
        End Property
        
        Public ReadOnly Property SpNewCostImpDedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSpNewCostImpDed
            End Get
        End Property
        
        Public ReadOnly Property SpNewCostResiduoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSpNewCostResiduo
            End Get
        End Property
        
        Public ReadOnly Property NumModUtiliEstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumModUtiliEst
            End Get
        End Property
        
        Public ReadOnly Property TotUtiliDistribuitiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotUtiliDistribuiti
            End Get
        End Property
        
        Public ReadOnly Property TotCredRedditiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotCredRedditi
            End Get
        End Property
        
        Public ReadOnly Property TotCredReddPNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotCredReddPN
            End Get
        End Property
        
        Public ReadOnly Property TotCredUtiliDistColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotCredUtiliDist
            End Get
        End Property
        
        Public ReadOnly Property TotCredUtiliPNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotCredUtiliPN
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
        
        Public ReadOnly Property PerdNoCompPNIresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcPerdNoCompPNIres
            End Get
        End Property
        
        Public ReadOnly Property AvegTerrReddito_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcAvegTerrReddito_1
            End Get
        End Property
        
        Public ReadOnly Property AvegTerrReddito_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcAvegTerrReddito_2
            End Get
        End Property
        
        Public ReadOnly Property AvegTerrReddito_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcAvegTerrReddito_3
            End Get
        End Property
        
        Public ReadOnly Property ReddPartAltroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcReddPartAltro
            End Get
        End Property
        
        Public ReadOnly Property TotOnPasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotOnPas
            End Get
        End Property
        
        Public ReadOnly Property TotRicCompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotRicComp
            End Get
        End Property
        
        Public ReadOnly Property TotRicNoTasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotRicNoTas
            End Get
        End Property
        
        Public ReadOnly Property RappDedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRappDed
            End Get
        End Property
        
        Public ReadOnly Property TotOnPasDedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotOnPasDed
            End Get
        End Property
        
        Public ReadOnly Property TotOnPasIndColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotOnPasInd
            End Get
        End Property
        
        Public ReadOnly Property FlagCod03Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFlagCod03
            End Get
        End Property
        
        Public ReadOnly Property RipToQ29Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcRipToQ29
            End Get
        End Property
        
        Public ReadOnly Property RipToQ30Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcRipToQ30
            End Get
        End Property
        
        Public ReadOnly Property RipToQ31Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcRipToQ31
            End Get
        End Property
        
        Public ReadOnly Property FlagExArt118e123Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFlagExArt118e123
            End Get
        End Property
        
        Public ReadOnly Property FlagArt96Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFlagArt96
            End Get
        End Property
        
        Public ReadOnly Property FabbStrumNum_c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFabbStrumNum_c1
            End Get
        End Property
        
        Public ReadOnly Property FabbStrumNum_c3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFabbStrumNum_c3
            End Get
        End Property
        
        Public ReadOnly Property AltriFabbNum_c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcAltriFabbNum_c1
            End Get
        End Property
        
        Public ReadOnly Property AltriFabbNum_c3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcAltriFabbNum_c3
            End Get
        End Property
        
        Public ReadOnly Property DatCessAttColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDatCessAtt
            End Get
        End Property
        
        Public ReadOnly Property F49DiCuiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcF49DiCui
            End Get
        End Property
        
        Public ReadOnly Property F49BarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcF49Bar
            End Get
        End Property
        
        Public ReadOnly Property F52c5ManColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcF52c5Man
            End Get
        End Property
        
        Public ReadOnly Property F52c5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF52c5
            End Get
        End Property
        
        Public ReadOnly Property NumModImpFamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumModImpFam
            End Get
        End Property
        
        Public ReadOnly Property RitNoUtil_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRitNoUtil_Flag
            End Get
        End Property
        
        Public ReadOnly Property PerdNoCompIlliImprColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcPerdNoCompIlliImpr
            End Get
        End Property
        
        Public ReadOnly Property IASImmobili_c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcIASImmobili_c1
            End Get
        End Property
        
        Public ReadOnly Property IASImmobili_c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcIASImmobili_c2
            End Get
        End Property
        
        Public ReadOnly Property IASAttiImmat_c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcIASAttiImmat_c1
            End Get
        End Property
        
    End Class
    
End Class
