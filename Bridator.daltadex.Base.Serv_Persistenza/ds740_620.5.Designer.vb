Partial Public Class ds740_620
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class _740_620DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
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
        
        Public ReadOnly Property ProvenienzaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcProvenienza
            End Get
        End Property
        
        Public ReadOnly Property Provenienza2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcProvenienza2
            End Get
        End Property
        
        Public ReadOnly Property ForzaQuadroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcForzaQuadro
            End Get
        End Property
        
        Public ReadOnly Property DatiModCUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDatiModCU
            End Get
        End Property
        
        Public ReadOnly Property Calc_CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCalc_C
            End Get
        End Property
        
        Public ReadOnly Property C_RienITColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_RienIT
            End Get
        End Property
        
        Public ReadOnly Property C1_CodPenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC1_CodPen
            End Get
        End Property
        
        Public ReadOnly Property C1_TfrAssenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC1_TfrAssente
            End Get
        End Property
        
        Public ReadOnly Property C1_AzzGGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC1_AzzGG
            End Get
        End Property
        
        Public ReadOnly Property C1_GGTotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC1_GGTot
            End Get
        End Property
        
        Public ReadOnly Property C1_ReddColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC1_Redd
            End Get
        End Property
        
        Public ReadOnly Property C1_ReddEsteriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC1_ReddEsteri
            End Get
        End Property
        
        Public ReadOnly Property C1_RitenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC1_Riten
            End Get
        End Property
        
        Public ReadOnly Property C1_RITAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC1_RITA
            End Get
        End Property
        
        Public ReadOnly Property C1_AddRegColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC1_AddReg
            End Get
        End Property
        
        Public ReadOnly Property C1_AccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC1_Acc
            End Get
        End Property
        
        Public ReadOnly Property C1_SaldoAddComColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC1_SaldoAddCom
            End Get
        End Property
        
        Public ReadOnly Property C1_AccCorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC1_AccCor
            End Get
        End Property
        
        Public ReadOnly Property C1_CodTra390Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC1_CodTra390
            End Get
        End Property
        
        Public ReadOnly Property C1_Tra391Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC1_Tra391
            End Get
        End Property
        
        Public ReadOnly Property C1_QuoReddEseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC1_QuoReddEse
            End Get
        End Property
        
        Public ReadOnly Property C1_Ese463Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC1_Ese463
            End Get
        End Property
        
        Public ReadOnly Property C1_RedLav721Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC1_RedLav721
            End Get
        End Property
        
        Public ReadOnly Property C1_Bonus723Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC1_Bonus723
            End Get
        End Property
        
        Public ReadOnly Property C1_GGBonus726Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC1_GGBonus726
            End Get
        End Property
        
        Public ReadOnly Property C1_DaCUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC1_DaCU
            End Get
        End Property
        
        Public ReadOnly Property C2_CodPenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC2_CodPen
            End Get
        End Property
        
        Public ReadOnly Property C2_TfrAssenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC2_TfrAssente
            End Get
        End Property
        
        Public ReadOnly Property C2_AzzGGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC2_AzzGG
            End Get
        End Property
        
        Public ReadOnly Property C2_GGTotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC2_GGTot
            End Get
        End Property
        
        Public ReadOnly Property C2_ReddColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC2_Redd
            End Get
        End Property
        
        Public ReadOnly Property C2_ReddEsteriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC2_ReddEsteri
            End Get
        End Property
        
        Public ReadOnly Property C2_RitenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC2_Riten
            End Get
        End Property
        
        Public ReadOnly Property C2_RITAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC2_RITA
            End Get
        End Property
        
        Public ReadOnly Property C2_AddRegColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC2_AddReg
            End Get
        End Property
        
        Public ReadOnly Property C2_AccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC2_Acc
            End Get
        End Property
        
        Public ReadOnly Property C2_SaldoAddComColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC2_SaldoAddCom
            End Get
        End Property
        
        Public ReadOnly Property C2_AccCorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC2_AccCor
            End Get
        End Property
        
        Public ReadOnly Property C2_CodTra390Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC2_CodTra390
            End Get
        End Property
        
        Public ReadOnly Property C2_Tra391Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC2_Tra391
            End Get
        End Property
        
        Public ReadOnly Property C2_QuoReddEseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC2_QuoReddEse
            End Get
        End Property
        
        Public ReadOnly Property C2_Ese463Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC2_Ese463
            End Get
        End Property
        
        Public ReadOnly Property C2_RedLav721Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC2_RedLav721
            End Get
        End Property
        
        Public ReadOnly Property C2_Bonus723Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC2_Bonus723
            End Get
        End Property
        
        Public ReadOnly Property C2_GGBonus726Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC2_GGBonus726
            End Get
        End Property
        
        Public ReadOnly Property C2_DaCUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC2_DaCU
            End Get
        End Property
        
        Public ReadOnly Property C3_CodPenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC3_CodPen
            End Get
        End Property
        
        Public ReadOnly Property C3_TfrAssenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC3_TfrAssente
            End Get
        End Property
        
        Public ReadOnly Property C3_AzzGGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC3_AzzGG
            End Get
        End Property
        
        Public ReadOnly Property C3_GGTotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC3_GGTot
            End Get
        End Property
        
        Public ReadOnly Property C3_ReddColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC3_Redd
            End Get
        End Property
        
        Public ReadOnly Property C3_ReddEsteriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC3_ReddEsteri
            End Get
        End Property
        
        Public ReadOnly Property C3_RitenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC3_Riten
            End Get
        End Property
        
        Public ReadOnly Property C3_RITAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC3_RITA
            End Get
        End Property
        
        Public ReadOnly Property C3_AddRegColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC3_AddReg
            End Get
        End Property
        
        Public ReadOnly Property C3_AccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC3_Acc
            End Get
        End Property
        
        Public ReadOnly Property C3_SaldoAddComColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC3_SaldoAddCom
            End Get
        End Property
        
        Public ReadOnly Property C3_AccCorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC3_AccCor
            End Get
        End Property
        
        Public ReadOnly Property C3_CodTra390Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC3_CodTra390
            End Get
        End Property
        
        Public ReadOnly Property C3_Tra391Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC3_Tra391
            End Get
        End Property
        
        Public ReadOnly Property C3_QuoReddEseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC3_QuoReddEse
            End Get
        End Property
        
        Public ReadOnly Property C3_Ese463Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC3_Ese463
            End Get
        End Property
        
        Public ReadOnly Property C3_RedLav721Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC3_RedLav721
            End Get
        End Property
        
        Public ReadOnly Property C3_Bonus723Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC3_Bonus723
            End Get
        End Property
        
        Public ReadOnly Property C3_GGBonus726Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC3_GGBonus726
            End Get
        End Property
        
        Public ReadOnly Property C3_DaCUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC3_DaCU
            End Get
        End Property
        
        Public ReadOnly Property NumInsUltRighiSezIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumInsUltRighiSezI
            End Get
        End Property
        
        Public ReadOnly Property C4_CodPremioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC4_CodPremio
            End Get
        End Property
        
        Public ReadOnly Property C4_TassazOrdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC4_TassazOrd
            End Get
        End Property
        
        Public ReadOnly Property C4_ImpostaSostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC4_ImpostaSost
            End Get
        End Property
        
        Public ReadOnly Property C4_RitenuteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC4_Ritenute
            End Get
        End Property
        
        Public ReadOnly Property C4_BenefitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC4_Benefit
            End Get
        End Property
        
        Public ReadOnly Property C4_BenefitTassOrdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC4_BenefitTassOrd
            End Get
        End Property
        
        Public ReadOnly Property C4_BarTassordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC4_BarTassord
            End Get
        End Property
        
        Public ReadOnly Property C4_BarImpostaSostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC4_BarImpostaSost
            End Get
        End Property
        
        Public ReadOnly Property C4_BarAssRequisitiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC4_BarAssRequisiti
            End Get
        End Property
        
        Public ReadOnly Property C4_SommeTassazOrdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC4_SommeTassazOrd
            End Get
        End Property
        
        Public ReadOnly Property C4_SommeImpostaSostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC4_SommeImpostaSost
            End Get
        End Property
        
        Public ReadOnly Property C4_DebitoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC4_Debito
            End Get
        End Property
        
        Public ReadOnly Property C4_EccedenzaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC4_Eccedenza
            End Get
        End Property
        
        Public ReadOnly Property C4_TotTassazOrdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC4_TotTassazOrd
            End Get
        End Property
        
        Public ReadOnly Property C4_TotImpostaSostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC4_TotImpostaSost
            End Get
        End Property
        
        Public ReadOnly Property C4_TotRitenuteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC4_TotRitenute
            End Get
        End Property
        
        Public ReadOnly Property C4_SomImpSostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC4_SomImpSost
            End Get
        End Property
        
        Public ReadOnly Property C4_TotBenefitCod1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC4_TotBenefitCod1
            End Get
        End Property
        
        Public ReadOnly Property C4_TotBenefitCod2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC4_TotBenefitCod2
            End Get
        End Property
        
        Public ReadOnly Property C4_BenefitOrdCod1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC4_BenefitOrdCod1
            End Get
        End Property
        
        Public ReadOnly Property C4_BenefitOrdCod2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC4_BenefitOrdCod2
            End Get
        End Property
        
        Public ReadOnly Property C4_TotPremioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC4_TotPremio
            End Get
        End Property
        
        Public ReadOnly Property NumInsUltRighiC4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumInsUltRighiC4
            End Get
        End Property
        
        Public ReadOnly Property R4_CodPenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR4_CodPen
            End Get
        End Property
        
        Public ReadOnly Property R4_TfrAssenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR4_TfrAssente
            End Get
        End Property
        
        Public ReadOnly Property R4_AzzGGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR4_AzzGG
            End Get
        End Property
        
        Public ReadOnly Property R4_GGTotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR4_GGTot
            End Get
        End Property
        
        Public ReadOnly Property R4_ReddColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR4_Redd
            End Get
        End Property
        
        Public ReadOnly Property R4_ReddEsteriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR4_ReddEsteri
            End Get
        End Property
        
        Public ReadOnly Property R4_RitenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR4_Riten
            End Get
        End Property
        
        Public ReadOnly Property R4_RITAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR4_RITA
            End Get
        End Property
        
        Public ReadOnly Property R4_AddRegColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR4_AddReg
            End Get
        End Property
        
        Public ReadOnly Property R4_AccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR4_Acc
            End Get
        End Property
        
        Public ReadOnly Property R4_SaldoAddComColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR4_SaldoAddCom
            End Get
        End Property
        
        Public ReadOnly Property R4_AccCorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR4_AccCor
            End Get
        End Property
        
        Public ReadOnly Property R4_CodTra390Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR4_CodTra390
            End Get
        End Property
        
        Public ReadOnly Property R4_Tra391Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR4_Tra391
            End Get
        End Property
        
        Public ReadOnly Property R4_QuoReddEseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR4_QuoReddEse
            End Get
        End Property
        
        Public ReadOnly Property R4_Ese463Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR4_Ese463
            End Get
        End Property
        
        Public ReadOnly Property R4_RedLav721Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR4_RedLav721
            End Get
        End Property
        
        Public ReadOnly Property R4_Bonus723Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR4_Bonus723
            End Get
        End Property
        
        Public ReadOnly Property R4_GGBonus726Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR4_GGBonus726
            End Get
        End Property
        
        Public ReadOnly Property R4_DaCUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR4_DaCU
            End Get
        End Property
        
        Public ReadOnly Property R5_CodPenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR5_CodPen
            End Get
        End Property
        
        Public ReadOnly Property R5_TfrAssenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR5_TfrAssente
            End Get
        End Property
        
        Public ReadOnly Property R5_AzzGGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR5_AzzGG
            End Get
        End Property
        
        Public ReadOnly Property R5_GGTotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR5_GGTot
            End Get
        End Property
        
        Public ReadOnly Property R5_ReddColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR5_Redd
            End Get
        End Property
        
        Public ReadOnly Property R5_ReddEsteriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR5_ReddEsteri
            End Get
        End Property
        
        Public ReadOnly Property R5_RitenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR5_Riten
            End Get
        End Property
        
        Public ReadOnly Property R5_RITAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR5_RITA
            End Get
        End Property
        
        Public ReadOnly Property R5_AddRegColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR5_AddReg
            End Get
        End Property
        
        Public ReadOnly Property R5_AccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR5_Acc
            End Get
        End Property
        
        Public ReadOnly Property R5_SaldoAddComColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR5_SaldoAddCom
            End Get
        End Property
        
        Public ReadOnly Property R5_AccCorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR5_AccCor
            End Get
        End Property
        
        Public ReadOnly Property R5_CodTra390Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR5_CodTra390
            End Get
        End Property
        
        Public ReadOnly Property R5_Tra391Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR5_Tra391
            End Get
        End Property
        
        Public ReadOnly Property R5_QuoReddEseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR5_QuoReddEse
            End Get
        End Property
        
        Public ReadOnly Property R5_Ese463Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR5_Ese463
            End Get
        End Property
        
        Public ReadOnly Property R5_RedLav721Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR5_RedLav721
            End Get
        End Property
        
        Public ReadOnly Property R5_Bonus723Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR5_Bonus723
            End Get
        End Property
        
        Public ReadOnly Property R5_GGBonus726Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR5_GGBonus726
            End Get
        End Property
        
        Public ReadOnly Property R5_DaCUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR5_DaCU
            End Get
        End Property
        
        Public ReadOnly Property R6_CodPenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR6_CodPen
            End Get
        End Property
        
        Public ReadOnly Property R6_TfrAssenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR6_TfrAssente
            End Get
        End Property
        
        Public ReadOnly Property R6_AzzGGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR6_AzzGG
            End Get
        End Property
        
        Public ReadOnly Property R6_GGTotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR6_GGTot
            End Get
        End Property
        
        Public ReadOnly Property R6_ReddColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR6_Redd
            End Get
        End Property
        
        Public ReadOnly Property R6_ReddEsteriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR6_ReddEsteri
            End Get
        End Property
        
        Public ReadOnly Property R6_RitenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR6_Riten
            End Get
        End Property
        
        Public ReadOnly Property R6_RITAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR6_RITA
            End Get
        End Property
        
        Public ReadOnly Property R6_AddRegColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR6_AddReg
            End Get
        End Property
        
        Public ReadOnly Property R6_AccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR6_Acc
            End Get
        End Property
        
        Public ReadOnly Property R6_SaldoAddComColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR6_SaldoAddCom
            End Get
        End Property
        
        Public ReadOnly Property R6_AccCorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR6_AccCor
            End Get
        End Property
        
        Public ReadOnly Property R6_CodTra390Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR6_CodTra390
            End Get
        End Property
        
        Public ReadOnly Property R6_Tra391Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR6_Tra391
            End Get
        End Property
        
        Public ReadOnly Property R6_QuoReddEseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR6_QuoReddEse
            End Get
        End Property
        
        Public ReadOnly Property R6_Ese463Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR6_Ese463
            End Get
        End Property
        
        Public ReadOnly Property R6_RedLav721Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR6_RedLav721
            End Get
        End Property
        
        Public ReadOnly Property R6_Bonus723Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR6_Bonus723
            End Get
        End Property
        
        Public ReadOnly Property R6_GGBonus726Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR6_GGBonus726
            End Get
        End Property
        
        Public ReadOnly Property R6_DaCUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR6_DaCU
            End Get
        End Property
        
        Public ReadOnly Property R7_CodPenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR7_CodPen
            End Get
        End Property
        
        Public ReadOnly Property R7_TfrAssenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR7_TfrAssente
            End Get
        End Property
        
        Public ReadOnly Property R7_AzzGGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR7_AzzGG
            End Get
        End Property
        
        Public ReadOnly Property R7_GGTotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR7_GGTot
            End Get
        End Property
        
        Public ReadOnly Property R7_ReddColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR7_Redd
            End Get
        End Property
        
        Public ReadOnly Property R7_ReddEsteriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR7_ReddEsteri
            End Get
        End Property
        
        Public ReadOnly Property R7_RitenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR7_Riten
            End Get
        End Property
        
        Public ReadOnly Property R7_RITAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR7_RITA
            End Get
        End Property
        
        Public ReadOnly Property R7_AddRegColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR7_AddReg
            End Get
        End Property
        
        Public ReadOnly Property R7_AccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR7_Acc
            End Get
        End Property
        
        Public ReadOnly Property R7_SaldoAddComColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR7_SaldoAddCom
            End Get
        End Property
        
        Public ReadOnly Property R7_AccCorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR7_AccCor
            End Get
        End Property
        
        Public ReadOnly Property R7_CodTra390Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR7_CodTra390
            End Get
        End Property
        
        Public ReadOnly Property R7_Tra391Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR7_Tra391
            End Get
        End Property
        
        Public ReadOnly Property R7_QuoReddEseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR7_QuoReddEse
            End Get
        End Property
        
        Public ReadOnly Property R7_Ese463Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR7_Ese463
            End Get
        End Property
        
        Public ReadOnly Property R7_RedLav721Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR7_RedLav721
            End Get
        End Property
        
        Public ReadOnly Property R7_Bonus723Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR7_Bonus723
            End Get
        End Property
        
        Public ReadOnly Property R7_GGBonus726Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR7_GGBonus726
            End Get
        End Property
        
        Public ReadOnly Property R7_DaCUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR7_DaCU
            End Get
        End Property
        
        Public ReadOnly Property R8_CodPenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR8_CodPen
            End Get
        End Property
        
        Public ReadOnly Property R8_TfrAssenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR8_TfrAssente
            End Get
        End Property
        
        Public ReadOnly Property R8_AzzGGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR8_AzzGG
            End Get
        End Property
        
        Public ReadOnly Property R8_GGTotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR8_GGTot
            End Get
        End Property
        
        Public ReadOnly Property R8_ReddColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR8_Redd
            End Get
        End Property
        
        Public ReadOnly Property R8_ReddEsteriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR8_ReddEsteri
            End Get
        End Property
        
        Public ReadOnly Property R8_RitenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR8_Riten
            End Get
        End Property
        
        Public ReadOnly Property R8_RITAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR8_RITA
            End Get
        End Property
        
        Public ReadOnly Property R8_AddRegColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR8_AddReg
            End Get
        End Property
        
        Public ReadOnly Property R8_AccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR8_Acc
            End Get
        End Property
        
        Public ReadOnly Property R8_SaldoAddComColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR8_SaldoAddCom
            End Get
        End Property
        
        Public ReadOnly Property R8_AccCorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR8_AccCor
            End Get
        End Property
        
        Public ReadOnly Property R8_CodTra390Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR8_CodTra390
            End Get
        End Property
        
        Public ReadOnly Property R8_Tra391Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR8_Tra391
            End Get
        End Property
        
        Public ReadOnly Property R8_QuoReddEseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR8_QuoReddEse
            End Get
        End Property
        
        Public ReadOnly Property R8_Ese463Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR8_Ese463
            End Get
        End Property
        
        Public ReadOnly Property R8_RedLav721Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR8_RedLav721
            End Get
        End Property
        
        Public ReadOnly Property R8_Bonus723Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR8_Bonus723
            End Get
        End Property
        
        Public ReadOnly Property R8_GGBonus726Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR8_GGBonus726
            End Get
        End Property
        
        Public ReadOnly Property R8_DaCUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR8_DaCU
            End Get
        End Property
        
        Public ReadOnly Property R9_CodPenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR9_CodPen
            End Get
        End Property
        
        Public ReadOnly Property R9_TfrAssenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR9_TfrAssente
            End Get
        End Property
        
        Public ReadOnly Property R9_AzzGGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR9_AzzGG
            End Get
        End Property
        
        Public ReadOnly Property R9_GGTotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR9_GGTot
            End Get
        End Property
        
        Public ReadOnly Property R9_ReddColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR9_Redd
            End Get
        End Property
        
        Public ReadOnly Property R9_ReddEsteriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR9_ReddEsteri
            End Get
        End Property
        
        Public ReadOnly Property R9_RitenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR9_Riten
            End Get
        End Property
        
        Public ReadOnly Property R9_RITAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR9_RITA
            End Get
        End Property
        
        Public ReadOnly Property R9_AddRegColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR9_AddReg
            End Get
        End Property
        
        Public ReadOnly Property R9_AccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR9_Acc
            End Get
        End Property
        
        Public ReadOnly Property R9_SaldoAddComColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR9_SaldoAddCom
            End Get
        End Property
        
        Public ReadOnly Property R9_AccCorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR9_AccCor
            End Get
        End Property
        
        Public ReadOnly Property R9_CodTra390Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR9_CodTra390
            End Get
        End Property
        
        Public ReadOnly Property R9_Tra391Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR9_Tra391
            End Get
        End Property
        
        Public ReadOnly Property R9_QuoReddEseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR9_QuoReddEse
            End Get
        End Property
        
        Public ReadOnly Property R9_Ese463Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR9_Ese463
            End Get
        End Property
        
        Public ReadOnly Property R9_RedLav721Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR9_RedLav721
            End Get
        End Property
        
        Public ReadOnly Property R9_Bonus723Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR9_Bonus723
            End Get
        End Property
        
        Public ReadOnly Property R9_GGBonus726Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR9_GGBonus726
            End Get
        End Property
        
        Public ReadOnly Property R9_DaCUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR9_DaCU
            End Get
        End Property
        
        Public ReadOnly Property R10_CodPenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR10_CodPen
            End Get
        End Property
        
        Public ReadOnly Property R10_TfrAssenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR10_TfrAssente
            End Get
        End Property
        
        Public ReadOnly Property R10_AzzGGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR10_AzzGG
            End Get
        End Property
        
        Public ReadOnly Property R10_GGTotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR10_GGTot
            End Get
        End Property
        
        Public ReadOnly Property R10_ReddColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR10_Redd
            End Get
        End Property
        
        Public ReadOnly Property R10_ReddEsteriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR10_ReddEsteri
            End Get
        End Property
        
        Public ReadOnly Property R10_RitenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR10_Riten
            End Get
        End Property
        
        Public ReadOnly Property R10_RITAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR10_RITA
            End Get
        End Property
        
        Public ReadOnly Property R10_AddRegColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR10_AddReg
            End Get
        End Property
        
        Public ReadOnly Property R10_AccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR10_Acc
            End Get
        End Property
        
        Public ReadOnly Property R10_SaldoAddComColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR10_SaldoAddCom
            End Get
        End Property
        
        Public ReadOnly Property R10_AccCorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR10_AccCor
            End Get
        End Property
        
        Public ReadOnly Property R10_CodTra390Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR10_CodTra390
            End Get
        End Property
        
        Public ReadOnly Property R10_Tra391Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR10_Tra391
            End Get
        End Property
        
        Public ReadOnly Property R10_QuoReddEseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR10_QuoReddEse
            End Get
        End Property
        
        Public ReadOnly Property R10_Ese463Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR10_Ese463
            End Get
        End Property
        
        Public ReadOnly Property R10_RedLav721Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR10_RedLav721
            End Get
        End Property
        
        Public ReadOnly Property R10_Bonus723Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR10_Bonus723
            End Get
        End Property
        
        Public ReadOnly Property R10_GGBonus726Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR10_GGBonus726
            End Get
        End Property
        
        Public ReadOnly Property R10_DaCUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR10_DaCU
            End Get
        End Property
        
        Public ReadOnly Property R11_CodPenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR11_CodPen
            End Get
        End Property
        
        Public ReadOnly Property R11_TfrAssenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR11_TfrAssente
            End Get
        End Property
        
        Public ReadOnly Property R11_AzzGGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR11_AzzGG
            End Get
        End Property
        
        Public ReadOnly Property R11_GGTotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR11_GGTot
            End Get
        End Property
        
        Public ReadOnly Property R11_ReddColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR11_Redd
            End Get
        End Property
        
        Public ReadOnly Property R11_ReddEsteriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR11_ReddEsteri
            End Get
        End Property
        
        Public ReadOnly Property R11_RitenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR11_Riten
            End Get
        End Property
        
        Public ReadOnly Property R11_RITAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR11_RITA
            End Get
        End Property
        
        Public ReadOnly Property R11_AddRegColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR11_AddReg
            End Get
        End Property
        
        Public ReadOnly Property R11_AccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR11_Acc
            End Get
        End Property
        
        Public ReadOnly Property R11_SaldoAddComColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR11_SaldoAddCom
            End Get
        End Property
        
        Public ReadOnly Property R11_AccCorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR11_AccCor
            End Get
        End Property
        
        Public ReadOnly Property R11_CodTra390Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR11_CodTra390
            End Get
        End Property
        
        Public ReadOnly Property R11_Tra391Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR11_Tra391
            End Get
        End Property
        
        Public ReadOnly Property R11_QuoReddEseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR11_QuoReddEse
            End Get
        End Property
        
        Public ReadOnly Property R11_Ese463Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR11_Ese463
            End Get
        End Property
        
        Public ReadOnly Property R11_RedLav721Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR11_RedLav721
            End Get
        End Property
        
        Public ReadOnly Property R11_Bonus723Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR11_Bonus723
            End Get
        End Property
        
        Public ReadOnly Property R11_GGBonus726Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR11_GGBonus726
            End Get
        End Property
        
        Public ReadOnly Property R11_DaCUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR11_DaCU
            End Get
        End Property
        
        Public ReadOnly Property R12_CodPenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR12_CodPen
            End Get
        End Property
        
        Public ReadOnly Property R12_TfrAssenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR12_TfrAssente
            End Get
        End Property
        
        Public ReadOnly Property R12_AzzGGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR12_AzzGG
            End Get
        End Property
        
        Public ReadOnly Property R12_GGTotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR12_GGTot
            End Get
        End Property
        
        Public ReadOnly Property R12_ReddColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR12_Redd
            End Get
        End Property
        
        Public ReadOnly Property R12_ReddEsteriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR12_ReddEsteri
            End Get
        End Property
        
        Public ReadOnly Property R12_RitenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR12_Riten
            End Get
        End Property
        
        Public ReadOnly Property R12_RITAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR12_RITA
            End Get
        End Property
        
        Public ReadOnly Property R12_AddRegColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR12_AddReg
            End Get
        End Property
        
        Public ReadOnly Property R12_AccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR12_Acc
            End Get
        End Property
        
    End Class
    
End Class
