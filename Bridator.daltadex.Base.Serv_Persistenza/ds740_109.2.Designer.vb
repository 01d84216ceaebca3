Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_109
    Inherits DataSetBase
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class _740_109DataTable
        Inherits DataTableBase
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
        
        Public ReadOnly Property Calc_TColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCalc_T
            End Get
        End Property
        
        Public ReadOnly Property ForzaQuadroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcForzaQuadro
            End Get
        End Property
        
        Public ReadOnly Property T1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcT1
            End Get
        End Property
        
        Public ReadOnly Property T1c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcT1c2
            End Get
        End Property
        
        Public ReadOnly Property T2CostoRidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcT2CostoRid
            End Get
        End Property
        
        Public ReadOnly Property T2CostoAffColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcT2CostoAff
            End Get
        End Property
        
        Public ReadOnly Property T2c3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcT2c3
            End Get
        End Property
        
        Public ReadOnly Property T2c4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcT2c4
            End Get
        End Property
        
        Public ReadOnly Property T2TotCorrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcT2TotCorr
            End Get
        End Property
        
        Public ReadOnly Property T2TotPlusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcT2TotPlus
            End Get
        End Property
        
        Public ReadOnly Property T2TotMinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcT2TotMin
            End Get
        End Property
        
        Public ReadOnly Property NumModT2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumModT2
            End Get
        End Property
        
        Public ReadOnly Property T3SezICalcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcT3SezICalc
            End Get
        End Property
        
        Public ReadOnly Property T3SezIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcT3SezI
            End Get
        End Property
        
        Public ReadOnly Property T3SezIICalcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcT3SezIICalc
            End Get
        End Property
        
        Public ReadOnly Property T3SezIIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcT3SezII
            End Get
        End Property
        
        Public ReadOnly Property T3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcT3
            End Get
        End Property
        
        Public ReadOnly Property T4DiCuiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcT4DiCui
            End Get
        End Property
        
        Public ReadOnly Property T4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcT4
            End Get
        End Property
        
        Public ReadOnly Property T5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcT5
            End Get
        End Property
        
        Public ReadOnly Property T6Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcT6
            End Get
        End Property
        
        Public ReadOnly Property T11c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcT11c1
            End Get
        End Property
        
        Public ReadOnly Property T11c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcT11c2
            End Get
        End Property
        
        Public ReadOnly Property T12CostoAffColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcT12CostoAff
            End Get
        End Property
        
        Public ReadOnly Property T12BarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcT12Bar
            End Get
        End Property
        
        Public ReadOnly Property T12c3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcT12c3
            End Get
        End Property
        
        Public ReadOnly Property T12c4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcT12c4
            End Get
        End Property
        
        Public ReadOnly Property T12TotCorrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcT12TotCorr
            End Get
        End Property
        
        Public ReadOnly Property T12TotPlusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcT12TotPlus
            End Get
        End Property
        
        Public ReadOnly Property T12TotMinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcT12TotMin
            End Get
        End Property
        
        Public ReadOnly Property NumModT12Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumModT12
            End Get
        End Property
        
        Public ReadOnly Property T13SezICalcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcT13SezICalc
            End Get
        End Property
        
        Public ReadOnly Property T13SezIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcT13SezI
            End Get
        End Property
        
        Public ReadOnly Property T13SezIICalcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcT13SezIICalc
            End Get
        End Property
        
        Public ReadOnly Property T13SezIIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcT13SezII
            End Get
        End Property
        
        Public ReadOnly Property T13Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcT13
            End Get
        End Property
        
        Public ReadOnly Property T14DiCuiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcT14DiCui
            End Get
        End Property
        
        Public ReadOnly Property T14Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcT14
            End Get
        End Property
        
        Public ReadOnly Property T15Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcT15
            End Get
        End Property
        
        Public ReadOnly Property T16Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcT16
            End Get
        End Property
        
        Public ReadOnly Property T21c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcT21c1
            End Get
        End Property
        
        Public ReadOnly Property T21c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcT21c2
            End Get
        End Property
        
        Public ReadOnly Property T22c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcT22c1
            End Get
        End Property
        
        Public ReadOnly Property T22c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcT22c2
            End Get
        End Property
        
        Public ReadOnly Property T22TotCorrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcT22TotCorr
            End Get
        End Property
        
        Public ReadOnly Property T22TotPlusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcT22TotPlus
            End Get
        End Property
        
        Public ReadOnly Property NumModT22Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumModT22
            End Get
        End Property
        
        Public ReadOnly Property T23CalcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcT23Calc
            End Get
        End Property
        
        Public ReadOnly Property T23c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcT23c1
            End Get
        End Property
        
        Public ReadOnly Property T23c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcT23c2
            End Get
        End Property
        
        Public ReadOnly Property T24c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcT24c1
            End Get
        End Property
        
        Public ReadOnly Property T24c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcT24c2
            End Get
        End Property
        
        Public ReadOnly Property T25c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcT25c1
            End Get
        End Property
        
        Public ReadOnly Property T25c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcT25c2
            End Get
        End Property
        
        Public ReadOnly Property T25TotCorrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcT25TotCorr
            End Get
        End Property
        
        Public ReadOnly Property T25TotPlusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcT25TotPlus
            End Get
        End Property
        
        Public ReadOnly Property NumModT25Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumModT25
            End Get
        End Property
        
        Public ReadOnly Property T26CalcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcT26Calc
            End Get
        End Property
        
        Public ReadOnly Property T26c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcT26c1
            End Get
        End Property
        
        Public ReadOnly Property T26c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcT26c2
            End Get
        End Property
        
        Public ReadOnly Property T27c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcT27c1
            End Get
        End Property
        
        Public ReadOnly Property T27c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcT27c2
            End Get
        End Property
        
        Public ReadOnly Property T28c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcT28c1
            End Get
        End Property
        
        Public ReadOnly Property T28c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcT28c2
            End Get
        End Property
        
        Public ReadOnly Property T28TotCorrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcT28TotCorr
            End Get
        End Property
        
        Public ReadOnly Property T28TotPlusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcT28TotPlus
            End Get
        End Property
        
        Public ReadOnly Property NumModT28Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumModT28
            End Get
        End Property
        
        Public ReadOnly Property T29CalcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcT29Calc
            End Get
        End Property
        
        Public ReadOnly Property T29c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcT29c1
            End Get
        End Property
        
        Public ReadOnly Property T29c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcT29c2
            End Get
        End Property
        
        Public ReadOnly Property T30Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcT30
            End Get
        End Property
        
        Public ReadOnly Property T31c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcT31c1
            End Get
        End Property
        
        Public ReadOnly Property T31c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcT31c2
            End Get
        End Property
        
        Public ReadOnly Property T32c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcT32c1
            End Get
        End Property
        
        Public ReadOnly Property T32c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcT32c2
            End Get
        End Property
        
        Public ReadOnly Property T32TotCorrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcT32TotCorr
            End Get
        End Property
        
        Public ReadOnly Property T32TotPlusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcT32TotPlus
            End Get
        End Property
        
        Public ReadOnly Property NumModT32Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumModT32
            End Get
        End Property
        
        Public ReadOnly Property T33c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcT33c1
            End Get
        End Property
        
        Public ReadOnly Property T33c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcT33c2
            End Get
        End Property
        
        Public ReadOnly Property T34CalcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcT34Calc
            End Get
        End Property
        
        Public ReadOnly Property T34Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcT34
            End Get
        End Property
        
        Public ReadOnly Property T35Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcT35
            End Get
        End Property
        
        Public ReadOnly Property T41c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcT41c1
            End Get
        End Property
        
        Public ReadOnly Property T41c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcT41c2
            End Get
        End Property
        
        Public ReadOnly Property T41Ac1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcT41Ac1
            End Get
        End Property
        
        Public ReadOnly Property T41Ac2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcT41Ac2
            End Get
        End Property
        
        Public ReadOnly Property T42c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcT42c1
            End Get
        End Property
        
        Public ReadOnly Property T42c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcT42c2
            End Get
        End Property
        
        Public ReadOnly Property T42TotCorrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcT42TotCorr
            End Get
        End Property
        
        Public ReadOnly Property T42TotPlusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcT42TotPlus
            End Get
        End Property
        
        Public ReadOnly Property NumModT42Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumModT42
            End Get
        End Property
        
        Public ReadOnly Property T43CalcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcT43Calc
            End Get
        End Property
        
        Public ReadOnly Property T43Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcT43
            End Get
        End Property
        
        Public ReadOnly Property T44DiCuiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcT44DiCui
            End Get
        End Property
        
        Public ReadOnly Property T44Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcT44
            End Get
        End Property
        
        Public ReadOnly Property T45Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcT45
            End Get
        End Property
        
        Public ReadOnly Property T51c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcT51c1
            End Get
        End Property
        
        Public ReadOnly Property T51c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcT51c2
            End Get
        End Property
        
        Public ReadOnly Property T52c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcT52c1
            End Get
        End Property
        
        Public ReadOnly Property T52c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcT52c2
            End Get
        End Property
        
        Public ReadOnly Property T53c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcT53c1
            End Get
        End Property
        
        Public ReadOnly Property T53c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcT53c2
            End Get
        End Property
        
        Public ReadOnly Property T54c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcT54c1
            End Get
        End Property
        
        Public ReadOnly Property T54c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcT54c2
            End Get
        End Property
        
        Public ReadOnly Property T55c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcT55c1
            End Get
        End Property
        
        Public ReadOnly Property T55c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcT55c2
            End Get
        End Property
        
        Public ReadOnly Property T56c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcT56c1
            End Get
        End Property
        
        Public ReadOnly Property T56c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcT56c2
            End Get
        End Property
        
        Public ReadOnly Property T57c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcT57c1
            End Get
        End Property
        
        Public ReadOnly Property T57c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcT57c2
            End Get
        End Property
        
        Public ReadOnly Property T61c1CalcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcT61c1Calc
            End Get
        End Property
        
        Public ReadOnly Property T61c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcT61c1
            End Get
        End Property
        
        Public ReadOnly Property T61c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcT61c2
            End Get
        End Property
        
        Public ReadOnly Property T62Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcT62
            End Get
        End Property
        
        Public ReadOnly Property T63Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcT63
            End Get
        End Property
        
        Public ReadOnly Property T64Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcT64
            End Get
        End Property
        
        Public ReadOnly Property T71c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcT71c1
            End Get
        End Property
        
        Public ReadOnly Property T71c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcT71c2
            End Get
        End Property
        
        Public ReadOnly Property T71c3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcT71c3
            End Get
        End Property
        
        Public ReadOnly Property T72Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcT72
            End Get
        End Property
        
        Public ReadOnly Property T73Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcT73
            End Get
        End Property
        
        Public ReadOnly Property T74Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcT74
            End Get
        End Property
        
        Public ReadOnly Property T81c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcT81c1
            End Get
        End Property
        
        Public ReadOnly Property T81c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcT81c2
            End Get
        End Property
        
        Public ReadOnly Property T81c3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcT81c3
            End Get
        End Property
        
        Public ReadOnly Property T82c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcT82c1
            End Get
        End Property
        
        Public ReadOnly Property T82c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcT82c2
            End Get
        End Property
        
        Public ReadOnly Property T82c3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcT82c3
            End Get
        End Property
        
        Public ReadOnly Property T86Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcT86
            End Get
        End Property
        
        Public ReadOnly Property T88Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcT88
            End Get
        End Property
        
        Public ReadOnly Property T89Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcT89
            End Get
        End Property
        
        Public ReadOnly Property T90Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcT90
            End Get
        End Property
        
        Public ReadOnly Property Calc_T_MinusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCalc_T_Minus
            End Get
        End Property
        
        Public ReadOnly Property T101c1_Ecc_InsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcT101c1_Ecc_Ins
            End Get
        End Property
        
        Public ReadOnly Property T101c2_Ecc_InsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcT101c2_Ecc_Ins
            End Get
        End Property
        
        Public ReadOnly Property T101c3_Ecc_InsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcT101c3_Ecc_Ins
            End Get
        End Property
        
        Public ReadOnly Property T101c4_Ecc_InsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcT101c4_Ecc_Ins
            End Get
        End Property
        
        Public ReadOnly Property T101c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcT101c1
            End Get
        End Property
        
        Public ReadOnly Property T101c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcT101c2
            End Get
        End Property
        
        Public ReadOnly Property T101c3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcT101c3
            End Get
        End Property
        
        Public ReadOnly Property T101c4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcT101c4
            End Get
        End Property
        
        Public ReadOnly Property T101c5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcT101c5
            End Get
        End Property
        
        Public ReadOnly Property T102c1_Ecc_InsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcT102c1_Ecc_Ins
            End Get
        End Property
        
        Public ReadOnly Property T102c2_Ecc_InsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcT102c2_Ecc_Ins
            End Get
        End Property
        
        Public ReadOnly Property T102c3_Ecc_InsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcT102c3_Ecc_Ins
            End Get
        End Property
        
        Public ReadOnly Property T102c4_Ecc_InsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcT102c4_Ecc_Ins
            End Get
        End Property
        
        Public ReadOnly Property T102c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcT102c1
            End Get
        End Property
        
        Public ReadOnly Property T102c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcT102c2
            End Get
        End Property
        
        Public ReadOnly Property T102c3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcT102c3
            End Get
        End Property
        
        Public ReadOnly Property T102c4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcT102c4
            End Get
        End Property
        
        Public ReadOnly Property T102c5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcT102c5
            End Get
        End Property
        
        Public ReadOnly Property T103c1_Ecc_InsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcT103c1_Ecc_Ins
            End Get
        End Property
        
        Public ReadOnly Property T103c2_Ecc_InsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcT103c2_Ecc_Ins
            End Get
        End Property
        
        Public ReadOnly Property T103c3_Ecc_InsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcT103c3_Ecc_Ins
            End Get
        End Property
        
        Public ReadOnly Property T103c4_Ecc_InsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcT103c4_Ecc_Ins
            End Get
        End Property
        
        Public ReadOnly Property T103c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcT103c1
            End Get
        End Property
        
        Public ReadOnly Property T103c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcT103c2
            End Get
        End Property
        
        Public ReadOnly Property T103c3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcT103c3
            End Get
        End Property
        
        Public ReadOnly Property T103c4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcT103c4
            End Get
        End Property
        
        Public ReadOnly Property T103c5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcT103c5
            End Get
        End Property
        
        Public ReadOnly Property T104c1_Ecc_InsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcT104c1_Ecc_Ins
            End Get
        End Property
        
        Public ReadOnly Property T104c2_Ecc_InsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcT104c2_Ecc_Ins
            End Get
        End Property
        
        Public ReadOnly Property T104c3_Ecc_InsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcT104c3_Ecc_Ins
            End Get
        End Property
        
        Public ReadOnly Property T104c4_Ecc_InsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcT104c4_Ecc_Ins
            End Get
        End Property
        
        Public ReadOnly Property T104c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcT104c1
            End Get
        End Property
        
        Public ReadOnly Property T104c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcT104c2
            End Get
        End Property
        
        Public ReadOnly Property T104c3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcT104c3
            End Get
        End Property
        
        Public ReadOnly Property T104c4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcT104c4
            End Get
        End Property
        
        Public ReadOnly Property T104c5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcT104c5
            End Get
        End Property
        
        Public ReadOnly Property T105c1_Ecc_InsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcT105c1_Ecc_Ins
            End Get
        End Property
        
        Public ReadOnly Property T105c2_Ecc_InsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcT105c2_Ecc_Ins
            End Get
        End Property
        
        Public ReadOnly Property T105c3_Ecc_InsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcT105c3_Ecc_Ins
            End Get
        End Property
        
        Public ReadOnly Property T105c4_Ecc_InsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcT105c4_Ecc_Ins
            End Get
        End Property
        
        Public ReadOnly Property T105c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcT105c1
            End Get
        End Property
        
        Public ReadOnly Property T105c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcT105c2
            End Get
        End Property
        
        Public ReadOnly Property T105c3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcT105c3
            End Get
        End Property
        
        Public ReadOnly Property T105c4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcT105c4
            End Get
        End Property
        
        Public ReadOnly Property T105c5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcT105c5
            End Get
        End Property
        
        Public ReadOnly Property CredCompF24Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCredCompF24
            End Get
        End Property
        
        Public ReadOnly Property T111c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcT111c1
            End Get
        End Property
        
        Public ReadOnly Property T111c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcT111c2
            End Get
        End Property
        
        Public ReadOnly Property T111c3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcT111c3
            End Get
        End Property
        
        Public ReadOnly Property T112c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcT112c1
            End Get
        End Property
        
        Public ReadOnly Property T112c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcT112c2
            End Get
        End Property
        
        Public ReadOnly Property T112c3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcT112c3
            End Get
        End Property
        
        Public ReadOnly Property T113Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcT113
            End Get
        End Property
        
        Public ReadOnly Property T113TrustColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcT113Trust
            End Get
        End Property
        
        Public ReadOnly Property NumModPartRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumModPartR
            End Get
        End Property
        
        Public ReadOnly Property RataI_NovColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRataI_Nov
            End Get
        End Property
        
        Public ReadOnly Property RataII_NovColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRataII_Nov
            End Get
        End Property
        
        Public ReadOnly Property RataIII_NovColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRataIII_Nov
            End Get
        End Property
        
        Public ReadOnly Property Annota1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcAnnota1
            End Get
        End Property
        
        Public ReadOnly Property Annota2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcAnnota2
            End Get
        End Property
        
        Public ReadOnly Property Annota3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcAnnota3
            End Get
        End Property
        
        Public ReadOnly Property Annota4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcAnnota4
            End Get
        End Property
        
        Public ReadOnly Property Annota5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcAnnota5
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
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_109Row
            Get
                Return CType(Me.Rows(index),_740_109Row)
            End Get
        End Property
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As _740_109DataTable = CType(MyBase.Clone,_740_109DataTable)
            cln.InitVars
            Return cln
        End Function
        
        Public Function New_740_109Row() As _740_109Row
            Return CType(Me.NewRow,_740_109Row)
        End Function
        
        Public Sub Remove_740_109Row(ByVal row As _740_109Row)
            Me.Rows.Remove(row)
        End Sub
        
        Public Sub Add_740_109Row(ByVal row As _740_109Row)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New _740_109Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(_740_109Row)
        End Function
        
        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String) As _740_109Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_NumArc}),_740_109Row)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class _740_109Row
        Inherits DataRowBase
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.dt740_109 = CType(Me.Table,_740_109DataTable)
        End Sub
        
        Public Property FLAG() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_109.FLAGColumn), Me.dt740_109.FLAGColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_109.FLAGColumn), value, Me.dt740_109.FLAGColumn.ColumnName)
            End Set
        End Property
        
        Public Property DatVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_109.DatVarColumn), Me.dt740_109.DatVarColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_109.DatVarColumn), value, Me.dt740_109.DatVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_109.OraVarColumn), Me.dt740_109.OraVarColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_109.OraVarColumn), value, Me.dt740_109.OraVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_109.FlagEditColumn), Me.dt740_109.FlagEditColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_109.FlagEditColumn), value, Me.dt740_109.FlagEditColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiavePadre() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_109.ChiavePadreColumn), Me.dt740_109.ChiavePadreColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_109.ChiavePadreColumn), value, Me.dt740_109.ChiavePadreColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiaveCustom() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_109.ChiaveCustomColumn), Me.dt740_109.ChiaveCustomColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_109.ChiaveCustomColumn), value, Me.dt740_109.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        
        Public Property Calc_T() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_109.Calc_TColumn), Me.dt740_109.Calc_TColumn.ColumnName)
            End Get
            Set
                If Not ("0|1".Contains(value.ToString) ) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_T della tabella 740_109", value.ToString))
                Else
                    Me.SetField(Me(Me.dt740_109.Calc_TColumn), value, Me.dt740_109.Calc_TColumn.ColumnName)
                End If
            End Set
        End Property
        
        Public Property ForzaQuadro() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_109.ForzaQuadroColumn), Me.dt740_109.ForzaQuadroColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_109.ForzaQuadroColumn), value, Me.dt740_109.ForzaQuadroColumn.ColumnName)
            End Set
        End Property
        
        Public Property T1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T1Column), Me.dt740_109.T1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_109.T1Column), value, Me.dt740_109.T1Column.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
