Option Strict Off
Option Explicit On

Partial Public Class ds740_097
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_097DataTable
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
        
        Public ReadOnly Property ChiaveMovColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChiaveMov
            End Get
        End Property
        
        Public ReadOnly Property TipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTipo
            End Get
        End Property
        
        Public ReadOnly Property KeyDescrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcKeyDescr
            End Get
        End Property
        
        Public ReadOnly Property U1c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcU1c2
            End Get
        End Property
        
        Public ReadOnly Property CalcoloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCalcolo
            End Get
        End Property
        
        Public ReadOnly Property U1DesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcU1Des
            End Get
        End Property
        
        Public ReadOnly Property U2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcU2
            End Get
        End Property
        
        Public ReadOnly Property CalU3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCalU3
            End Get
        End Property
        
        Public ReadOnly Property U3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcU3
            End Get
        End Property
        
        Public ReadOnly Property U5DiCuiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcU5DiCui
            End Get
        End Property
        
        Public ReadOnly Property U5DiCui2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcU5DiCui2
            End Get
        End Property
        
        Public ReadOnly Property U5DiCuiB2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcU5DiCuiB2
            End Get
        End Property
        
        Public ReadOnly Property U5DiCuiC2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcU5DiCuiC2
            End Get
        End Property
        
        Public ReadOnly Property U5DiCuiD2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcU5DiCuiD2
            End Get
        End Property
        
        Public ReadOnly Property U5DiCuiE2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcU5DiCuiE2
            End Get
        End Property
        
        Public ReadOnly Property U5DiCuiF2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcU5DiCuiF2
            End Get
        End Property
        
        Public ReadOnly Property CalU5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCalU5
            End Get
        End Property
        
        Public ReadOnly Property U5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcU5
            End Get
        End Property
        
        Public ReadOnly Property CalU6Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCalU6
            End Get
        End Property
        
        Public ReadOnly Property U6Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcU6
            End Get
        End Property
        
        Public ReadOnly Property U6PrecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcU6Prec
            End Get
        End Property
        
        Public ReadOnly Property U7RitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcU7Rit
            End Get
        End Property
        
        Public ReadOnly Property U7IvaPerAccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcU7IvaPerAcc
            End Get
        End Property
        
        Public ReadOnly Property U7IvaSalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcU7IvaSal
            End Get
        End Property
        
        Public ReadOnly Property U7IresAccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcU7IresAcc
            End Get
        End Property
        
        Public ReadOnly Property U7IresSalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcU7IresSal
            End Get
        End Property
        
        Public ReadOnly Property U7ImpSostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcU7ImpSost
            End Get
        End Property
        
        Public ReadOnly Property U7IrapColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcU7Irap
            End Get
        End Property
        
        Public ReadOnly Property U7PrecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcU7Prec
            End Get
        End Property
        
        Public ReadOnly Property U8Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcU8
            End Get
        End Property
        
        Public ReadOnly Property U8PrecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcU8Prec
            End Get
        End Property
        
        Public ReadOnly Property U9c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcU9c1
            End Get
        End Property
        
        Public ReadOnly Property U9c3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcU9c3
            End Get
        End Property
        
        Public ReadOnly Property U9PrecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcU9Prec
            End Get
        End Property
        
        Public ReadOnly Property U10Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcU10
            End Get
        End Property
        
        Public ReadOnly Property U10PrecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcU10Prec
            End Get
        End Property
        
        Public ReadOnly Property U11Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcU11
            End Get
        End Property
        
        Public ReadOnly Property U11PrecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcU11Prec
            End Get
        End Property
        
        Public ReadOnly Property RettCreditoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRettCredito
            End Get
        End Property
        
        Public ReadOnly Property U12Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcU12
            End Get
        End Property
        
        Public ReadOnly Property U12daF24Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcU12daF24
            End Get
        End Property
        
        Public ReadOnly Property S11DiCuiIresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS11DiCuiIres
            End Get
        End Property
        
        Public ReadOnly Property U12NoF24Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcU12NoF24
            End Get
        End Property
        
        Public ReadOnly Property NoTrasfF24Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNoTrasfF24
            End Get
        End Property
        
        Public ReadOnly Property U17DiCuic1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcU17DiCuic1
            End Get
        End Property
        
        Public ReadOnly Property U17DiCuic2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcU17DiCuic2
            End Get
        End Property
        
        Public ReadOnly Property U17DiCuic3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcU17DiCuic3
            End Get
        End Property
        
        Public ReadOnly Property U17DiCuic4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcU17DiCuic4
            End Get
        End Property
        
        Public ReadOnly Property U17DiCuic5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcU17DiCuic5
            End Get
        End Property
        
        Public ReadOnly Property U17DiCuic6Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcU17DiCuic6
            End Get
        End Property
        
        Public ReadOnly Property U17DiCuic7Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcU17DiCuic7
            End Get
        End Property
        
        Public ReadOnly Property U17DiCuic8Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcU17DiCuic8
            End Get
        End Property
        
        Public ReadOnly Property U17DiCuic9Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcU17DiCuic9
            End Get
        End Property
        
        Public ReadOnly Property U17DiCuic10Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcU17DiCuic10
            End Get
        End Property
        
        Public ReadOnly Property U17DiCuic11Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcU17DiCuic11
            End Get
        End Property
        
        Public ReadOnly Property S10_1_ResF24Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS10_1_ResF24
            End Get
        End Property
        
        Public ReadOnly Property TrasfF24_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTrasfF24_1
            End Get
        End Property
        
        Public ReadOnly Property TrasfF24_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTrasfF24_2
            End Get
        End Property
        
        Public ReadOnly Property TrasfF24_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTrasfF24_3
            End Get
        End Property
        
        Public ReadOnly Property DiCuiRegIstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDiCuiRegIst
            End Get
        End Property
        
        Public ReadOnly Property DiCui2007AutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDiCui2007Aut
            End Get
        End Property
        
        Public ReadOnly Property DiCui2007IstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDiCui2007Ist
            End Get
        End Property
        
        Public ReadOnly Property ContrCO2_50Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcContrCO2_50
            End Get
        End Property
        
        Public ReadOnly Property ContrCO2_95Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcContrCO2_95
            End Get
        End Property
        
        Public ReadOnly Property ContrCO2_120Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcContrCO2_120
            End Get
        End Property
        
        Public ReadOnly Property CreA9IColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCreA9I
            End Get
        End Property
        
        Public ReadOnly Property CreA9IIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCreA9II
            End Get
        End Property
        
        Public ReadOnly Property CreA9IIIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCreA9III
            End Get
        End Property
        
        Public ReadOnly Property CreA3IColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCreA3I
            End Get
        End Property
        
        Public ReadOnly Property CreA3IIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCreA3II
            End Get
        End Property
        
        Public ReadOnly Property CreA3IIIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCreA3III
            End Get
        End Property
        
        Public ReadOnly Property AnnoPersAltQuaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAnnoPersAltQua
            End Get
        End Property
        
        Public ReadOnly Property AnnoSosCosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAnnoSosCos
            End Get
        End Property
        
        Public ReadOnly Property TrasfF24_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTrasfF24_4
            End Get
        End Property
        
        Public ReadOnly Property AnnoPresIstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAnnoPresIst
            End Get
        End Property
        
        Public ReadOnly Property AnnoInvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAnnoInv
            End Get
        End Property
        
        Public ReadOnly Property CalCreA9IColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCalCreA9I
            End Get
        End Property
        
        Public ReadOnly Property CalCreA9IIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCalCreA9II
            End Get
        End Property
        
        Public ReadOnly Property CalCreA9IIIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCalCreA9III
            End Get
        End Property
        
        Public ReadOnly Property CalCreA3IColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCalCreA3I
            End Get
        End Property
        
        Public ReadOnly Property CalCreA3IIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCalCreA3II
            End Get
        End Property
        
        Public ReadOnly Property CalCreA3IIIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCalCreA3III
            End Get
        End Property
        
        Public ReadOnly Property AnnoCompC2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcAnnoCompC2
            End Get
        End Property
        
        Public ReadOnly Property TotCreCorrA3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotCreCorrA3
            End Get
        End Property
        
        Public ReadOnly Property TotCrePrecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotCrePrec
            End Get
        End Property
        
        Public ReadOnly Property TrasfF24_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTrasfF24_5
            End Get
        End Property
        
        Public ReadOnly Property AnnoCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAnnoC
            End Get
        End Property
        
        Public ReadOnly Property TrasfF24_6Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTrasfF24_6
            End Get
        End Property
        
        Public ReadOnly Property D150EuroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcD150Euro
            End Get
        End Property
        
        Public ReadOnly Property AnnoCosD1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcAnnoCosD1
            End Get
        End Property
        
        Public ReadOnly Property AnnoSpeC8Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcAnnoSpeC8
            End Get
        End Property
        
        Public ReadOnly Property AnnoSosSpeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAnnoSosSpe
            End Get
        End Property
        
        Public ReadOnly Property TrasfF24_7Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTrasfF24_7
            End Get
        End Property
        
        Public ReadOnly Property AnnoInv62Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcAnnoInv62
            End Get
        End Property
        
        Public ReadOnly Property AnnoRicCreImpE9Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcAnnoRicCreImpE9
            End Get
        End Property
        
        Public ReadOnly Property AnnoRifCreD8Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcAnnoRifCreD8
            End Get
        End Property
        
        Public ReadOnly Property CredCedIntBancDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCredCedIntBancD
            End Get
        End Property
        
        Public ReadOnly Property U12DiCuiArt1D3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcU12DiCuiArt1D3
            End Get
        End Property
        
        Public ReadOnly Property CredCedIntBancD3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCredCedIntBancD3
            End Get
        End Property
        
        Public ReadOnly Property AnnoRifCreD3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcAnnoRifCreD3
            End Get
        End Property
        
        Public ReadOnly Property AnnoErogLibColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAnnoErogLib
            End Get
        End Property
        
        Public ReadOnly Property PerIniUtCredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcPerIniUtCred
            End Get
        End Property
        
        Public ReadOnly Property AnnoConcE4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcAnnoConcE4
            End Get
        End Property
        
        Public ReadOnly Property CreC7IColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCreC7I
            End Get
        End Property
        
        Public ReadOnly Property CreC7IIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCreC7II
            End Get
        End Property
        
        Public ReadOnly Property CreC7IIIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCreC7III
            End Get
        End Property
        
        Public ReadOnly Property CalCreC7IColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCalCreC7I
            End Get
        End Property
        
        Public ReadOnly Property CalCreC7IIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCalCreC7II
            End Get
        End Property
        
        Public ReadOnly Property CalCreC7IIIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCalCreC7III
            End Get
        End Property
        
        Public ReadOnly Property TrasfF24_8Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTrasfF24_8
            End Get
        End Property
        
        Public ReadOnly Property AnnoInvA9Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcAnnoInvA9
            End Get
        End Property
        
        Public ReadOnly Property AnnoCosE3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcAnnoCosE3
            End Get
        End Property
        
        Public ReadOnly Property TotCreCorrF2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotCreCorrF2
            End Get
        End Property
        
        Public ReadOnly Property TotCreCorrDiCuiF2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotCreCorrDiCuiF2
            End Get
        End Property
        
        Public ReadOnly Property CalCreF2IColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCalCreF2I
            End Get
        End Property
        
        Public ReadOnly Property CalCreF2IIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCalCreF2II
            End Get
        End Property
        
        Public ReadOnly Property CalCreF2IIIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCalCreF2III
            End Get
        End Property
        
        Public ReadOnly Property CreF2IColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCreF2I
            End Get
        End Property
        
        Public ReadOnly Property CreF2IIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCreF2II
            End Get
        End Property
        
        Public ReadOnly Property CreF2IIIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCreF2III
            End Get
        End Property
        
        Public ReadOnly Property TotCrePrecF2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotCrePrecF2
            End Get
        End Property
        
        Public ReadOnly Property CredAnnCorrF21Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCredAnnCorrF21
            End Get
        End Property
        
        Public ReadOnly Property CredAnnCorrF22Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCredAnnCorrF22
            End Get
        End Property
        
        Public ReadOnly Property CredAnnCorrF23Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCredAnnCorrF23
            End Get
        End Property
        
        Public ReadOnly Property AnnoErogLibF2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcAnnoErogLibF2
            End Get
        End Property
        
        Public ReadOnly Property AnnoConcG6Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcAnnoConcG6
            End Get
        End Property
        
        Public ReadOnly Property AnnoConcG1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcAnnoConcG1
            End Get
        End Property
        
        Public ReadOnly Property AnnoSosSpeF9Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcAnnoSosSpeF9
            End Get
        End Property
        
        Public ReadOnly Property TrasfF24_9Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTrasfF24_9
            End Get
        End Property
        
        Public ReadOnly Property AnnoH4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcAnnoH4
            End Get
        End Property
        
        Public ReadOnly Property RataIH4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcRataIH4
            End Get
        End Property
        
        Public ReadOnly Property RataIIH4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcRataIIH4
            End Get
        End Property
        
        Public ReadOnly Property RataIIIH4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcRataIIIH4
            End Get
        End Property
        
        Public ReadOnly Property RataIVH4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcRataIVH4
            End Get
        End Property
        
        Public ReadOnly Property RataVH4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcRataVH4
            End Get
        End Property
        
        Public ReadOnly Property Anno3HColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAnno3H
            End Get
        End Property
        
        Public ReadOnly Property RataI3HColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRataI3H
            End Get
        End Property
        
        Public ReadOnly Property RataII3HColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRataII3H
            End Get
        End Property
        
        Public ReadOnly Property RataIII3HColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRataIII3H
            End Get
        End Property
        
        Public ReadOnly Property RataIV3HColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRataIV3H
            End Get
        End Property
        
        Public ReadOnly Property RataV3HColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRataV3H
            End Get
        End Property
        
        Public ReadOnly Property AnnoH8Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcAnnoH8
            End Get
        End Property
        
        Public ReadOnly Property DiCuiCredH8Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcDiCuiCredH8
            End Get
        End Property
        
        Public ReadOnly Property DiCuiCredH9Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcDiCuiCredH9
            End Get
        End Property
        
        Public ReadOnly Property AnnoI1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcAnnoI1
            End Get
        End Property
        
        Public ReadOnly Property DiCuiCredI1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcDiCuiCredI1
            End Get
        End Property
        
        Public ReadOnly Property DiCuiCredI6Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcDiCuiCredI6
            End Get
        End Property
        
        Public ReadOnly Property DiCuiCredI7Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcDiCuiCredI7
            End Get
        End Property
        
        Public ReadOnly Property AnnoI8Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcAnnoI8
            End Get
        End Property
        
        Public ReadOnly Property TotCreCorrL1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotCreCorrL1
            End Get
        End Property
        
        Public ReadOnly Property FlagRataITecnL1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFlagRataITecnL1
            End Get
        End Property
        
        Public ReadOnly Property RataITecnL1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcRataITecnL1
            End Get
        End Property
        
        Public ReadOnly Property FlagRataIITecnL1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFlagRataIITecnL1
            End Get
        End Property
        
        Public ReadOnly Property RataIITecnL1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcRataIITecnL1
            End Get
        End Property
        
        Public ReadOnly Property FlagRataIIITecnL1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFlagRataIIITecnL1
            End Get
        End Property
        
        Public ReadOnly Property RataIIITecnL1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcRataIIITecnL1
            End Get
        End Property
        
        Public ReadOnly Property AnnoL1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcAnnoL1
            End Get
        End Property
        
        Public ReadOnly Property NumRateL3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumRateL3
            End Get
        End Property
        
        Public ReadOnly Property RataIL3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcRataIL3
            End Get
        End Property
        
        Public ReadOnly Property RataIIL3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcRataIIL3
            End Get
        End Property
        
        Public ReadOnly Property RataIIIL3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcRataIIIL3
            End Get
        End Property
        
        Public ReadOnly Property AnnoL3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcAnnoL3
            End Get
        End Property
        
        Public ReadOnly Property U7LMAccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcU7LMAcc
            End Get
        End Property
        
        Public ReadOnly Property U7LMSalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcU7LMSal
            End Get
        End Property
        
        Public ReadOnly Property TrasfF24_10Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTrasfF24_10
            End Get
        End Property
        
        Public ReadOnly Property AnnoM2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcAnnoM2
            End Get
        End Property
        
        Public ReadOnly Property AnnoM4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcAnnoM4
            End Get
        End Property
        
        Public ReadOnly Property FlagRataIH4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFlagRataIH4
            End Get
        End Property
        
        Public ReadOnly Property FlagRataIIH4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFlagRataIIH4
            End Get
        End Property
        
        Public ReadOnly Property FlagRataIIIH4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFlagRataIIIH4
            End Get
        End Property
        
        Public ReadOnly Property FlagRataIVH4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFlagRataIVH4
            End Get
        End Property
        
        Public ReadOnly Property FlagRataVH4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFlagRataVH4
            End Get
        End Property
        
        Public ReadOnly Property TotCreCorrH4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotCreCorrH4
            End Get
        End Property
        
        Public ReadOnly Property FlagRataIL3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFlagRataIL3
            End Get
        End Property
        
        Public ReadOnly Property FlagRataIIL3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFlagRataIIL3
            End Get
        End Property
        
        Public ReadOnly Property FlagRataIIIL3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFlagRataIIIL3
            End Get
        End Property
        
        Public ReadOnly Property TotCreCorrL3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotCreCorrL3
            End Get
        End Property
        
        Public ReadOnly Property FlagRataI3HColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcFlagRataI3H
            End Get
        End Property
        
        Public ReadOnly Property FlagRataII3HColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcFlagRataII3H
            End Get
        End Property
        
        Public ReadOnly Property FlagRataIII3HColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcFlagRataIII3H
            End Get
        End Property
        
        Public ReadOnly Property TotCreCorr3HColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotCreCorr3H
            End Get
        End Property
        
        Public ReadOnly Property DiCuiCredG6Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcDiCuiCredG6
            End Get
        End Property
        
        Public ReadOnly Property AnnoVendG6Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcAnnoVendG6
            End Get
        End Property
        
        Public ReadOnly Property AnnoI9Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcAnnoI9
            End Get
        End Property
        
        Public ReadOnly Property AnnoI2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcAnnoI2
            End Get
        End Property
        
        Public ReadOnly Property DatPresDichI2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcDatPresDichI2
            End Get
        End Property
        
        Public ReadOnly Property AnnoM5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcAnnoM5
            End Get
        End Property
        
        Public ReadOnly Property RataIM5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcRataIM5
            End Get
        End Property
        
        Public ReadOnly Property RataIIM5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcRataIIM5
            End Get
        End Property
        
        Public ReadOnly Property RataIIIM5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcRataIIIM5
            End Get
        End Property
        
        Public ReadOnly Property CredSpettL3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCredSpettL3
            End Get
        End Property
        
        Public ReadOnly Property AnnoPrecL3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcAnnoPrecL3
            End Get
        End Property
        
        Public ReadOnly Property NumRate3LColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumRate3L
            End Get
        End Property
        
        Public ReadOnly Property RataI3LColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRataI3L
            End Get
        End Property
        
        Public ReadOnly Property RataII3LColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRataII3L
            End Get
        End Property
        
        Public ReadOnly Property RataIII3LColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRataIII3L
            End Get
        End Property
        
        Public ReadOnly Property Anno3LColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAnno3L
            End Get
        End Property
        
        Public ReadOnly Property FlagRataI3LColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcFlagRataI3L
            End Get
        End Property
        
        Public ReadOnly Property FlagRataII3LColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcFlagRataII3L
            End Get
        End Property
        
        Public ReadOnly Property FlagRataIII3LColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcFlagRataIII3L
            End Get
        End Property
        
        Public ReadOnly Property TotCreCorr3LColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotCreCorr3L
            End Get
        End Property
        
        Public ReadOnly Property AnnoH3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcAnnoH3
            End Get
        End Property
        
        Public ReadOnly Property CreGenH3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCreGenH3
            End Get
        End Property
        
        Public ReadOnly Property CreFebH3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCreFebH3
            End Get
        End Property
        
        Public ReadOnly Property CreMarH3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCreMarH3
            End Get
        End Property
        
        Public ReadOnly Property CreAprH3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCreAprH3
            End Get
        End Property
        
        Public ReadOnly Property CreMagH3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCreMagH3
            End Get
        End Property
        
        Public ReadOnly Property CreGiuH3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCreGiuH3
            End Get
        End Property
        
        Public ReadOnly Property CreLugH3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCreLugH3
            End Get
        End Property
        
        Public ReadOnly Property CreAgoH3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCreAgoH3
            End Get
        End Property
        
        Public ReadOnly Property CreSetH3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCreSetH3
            End Get
        End Property
        
        Public ReadOnly Property CreOttH3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCreOttH3
            End Get
        End Property
        
        Public ReadOnly Property CreNovH3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCreNovH3
            End Get
        End Property
        
        Public ReadOnly Property CreDicH3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCreDicH3
            End Get
        End Property
        
        Public ReadOnly Property ImpDaPDSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpDaPDS
            End Get
        End Property
        
        Public ReadOnly Property AnnoM9Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcAnnoM9
            End Get
        End Property
        
        Public ReadOnly Property AnnoP8Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcAnnoP8
            End Get
        End Property
        
        Public ReadOnly Property CreP8IColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCreP8I
            End Get
        End Property
        
        Public ReadOnly Property CreP8IIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCreP8II
            End Get
        End Property
        
        Public ReadOnly Property CreP8IIIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCreP8III
            End Get
        End Property
        
        Public ReadOnly Property TrasfF24_11Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTrasfF24_11
            End Get
        End Property
        
        Public ReadOnly Property AnnoL7Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcAnnoL7
            End Get
        End Property
        
        Public ReadOnly Property AnnoO4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcAnnoO4
            End Get
        End Property
        
        Public ReadOnly Property AnnoN3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcAnnoN3
            End Get
        End Property
        
        Public ReadOnly Property AnnoG8Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcAnnoG8
            End Get
        End Property
        
        Public ReadOnly Property TrimSolRif23Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTrimSolRif23
            End Get
        End Property
        
        Public ReadOnly Property AnnoRicCre23Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcAnnoRicCre23
            End Get
        End Property
        
        Public ReadOnly Property PerIniUtCredS9Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcPerIniUtCredS9
            End Get
        End Property
        
        Public ReadOnly Property AnnoS9Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcAnnoS9
            End Get
        End Property
        
        Public ReadOnly Property DiCuiCredT2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcDiCuiCredT2
            End Get
        End Property
        
        Public ReadOnly Property AnnoT2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcAnnoT2
            End Get
        End Property
        
        Public ReadOnly Property TotCreCorrC4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotCreCorrC4
            End Get
        End Property
        
        Public ReadOnly Property TrasfF24_12Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTrasfF24_12
            End Get
        End Property
        
        Public ReadOnly Property AnnoN9Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcAnnoN9
            End Get
        End Property
        
        Public ReadOnly Property RataIF6Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcRataIF6
            End Get
        End Property
        
        Public ReadOnly Property RataIIF6Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcRataIIF6
            End Get
        End Property
        
        Public ReadOnly Property RataIIIF6Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcRataIIIF6
            End Get
        End Property
        
        Public ReadOnly Property FlagRataIF6Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFlagRataIF6
            End Get
        End Property
        
        Public ReadOnly Property FlagRataIIF6Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFlagRataIIF6
            End Get
        End Property
        
        Public ReadOnly Property FlagRataIIIF6Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFlagRataIIIF6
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
        
        Public ReadOnly Property DatRicCom78Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcDatRicCom78
            End Get
        End Property
        
        Public ReadOnly Property AnnoN8Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcAnnoN8
            End Get
        End Property
        
        Public ReadOnly Property AnnoEffEroLibColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAnnoEffEroLib
            End Get
        End Property
        
        Public ReadOnly Property AnnoT6Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcAnnoT6
            End Get
        End Property
        
        Public ReadOnly Property PerIniUtCredT6Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcPerIniUtCredT6
            End Get
        End Property
        
        Public ReadOnly Property AnnoT8Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcAnnoT8
            End Get
        End Property
        
        Public ReadOnly Property PerIniUtCredT8Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcPerIniUtCredT8
            End Get
        End Property
        
        Public ReadOnly Property AnnoU2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcAnnoU2
            End Get
        End Property
        
        Public ReadOnly Property AnnoSosU5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcAnnoSosU5
            End Get
        End Property
        
        Public ReadOnly Property AnnoEffEroLibG5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcAnnoEffEroLibG5
            End Get
        End Property
        
        Public ReadOnly Property CalCreG5IColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCalCreG5I
            End Get
        End Property
        
        Public ReadOnly Property CreG5IColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCreG5I
            End Get
        End Property
        
        Public ReadOnly Property CalCreG5IIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCalCreG5II
            End Get
        End Property
        
        Public ReadOnly Property CreG5IIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCreG5II
            End Get
        End Property
        
        Public ReadOnly Property CalCreG5IIIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCalCreG5III
            End Get
        End Property
        
        Public ReadOnly Property CreG5IIIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCreG5III
            End Get
        End Property
        
        Public ReadOnly Property AnnoT1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcAnnoT1
            End Get
        End Property
        
        Public ReadOnly Property TrasfF24_13Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTrasfF24_13
            End Get
        End Property
        
        Public ReadOnly Property Sys_NumArcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSys_NumArc
            End Get
        End Property
        
        Public ReadOnly Property Sys_IdentityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property
        
        Public ReadOnly Property Sys_NumDicColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSys_NumDic
            End Get
        End Property
        
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_097Row
            Get
                Return CType(Me.Rows(index),_740_097Row)
            End Get
        End Property
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As _740_097DataTable = CType(MyBase.Clone,_740_097DataTable)
            cln.InitVars
            Return cln
        End Function
        
        Public Function New_740_097Row() As _740_097Row
            Return CType(Me.NewRow,_740_097Row)
        End Function
        
        Public Sub Remove_740_097Row(ByVal row As _740_097Row)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
End Class
