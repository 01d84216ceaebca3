Partial Public Class ds740_620
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_620DataTable
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable
        
        Public ReadOnly Property R12_SaldoAddComColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR12_SaldoAddCom
            End Get
        End Property
        
        Public ReadOnly Property R12_AccCorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR12_AccCor
            End Get
        End Property
        
        Public ReadOnly Property R12_CodTra390Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR12_CodTra390
            End Get
        End Property
        
        Public ReadOnly Property R12_Tra391Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR12_Tra391
            End Get
        End Property
        
        Public ReadOnly Property R12_QuoReddEseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR12_QuoReddEse
            End Get
        End Property
        
        Public ReadOnly Property R12_Ese463Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR12_Ese463
            End Get
        End Property
        
        Public ReadOnly Property R12_RedLav721Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR12_RedLav721
            End Get
        End Property
        
        Public ReadOnly Property R12_Bonus723Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR12_Bonus723
            End Get
        End Property
        
        Public ReadOnly Property R12_GGBonus726Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR12_GGBonus726
            End Get
        End Property
        
        Public ReadOnly Property R12_DaCUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR12_DaCU
            End Get
        End Property
        
        Public ReadOnly Property C5_DiCuiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC5_DiCui
            End Get
        End Property
        
        Public ReadOnly Property C5_ReddFrontColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC5_ReddFront
            End Get
        End Property
        
        Public ReadOnly Property C5_CampItaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC5_CampIta
            End Get
        End Property
        
        Public ReadOnly Property C5_EsePensColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC5_EsePens
            End Get
        End Property
        
        Public ReadOnly Property C5_GGTotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC5_GGTot
            End Get
        End Property
        
        Public ReadOnly Property C5_TotReddColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC5_TotRedd
            End Get
        End Property
        
        Public ReadOnly Property C5_TotRitenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC5_TotRiten
            End Get
        End Property
        
        Public ReadOnly Property C5_CItaLavIndColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC5_CItaLavInd
            End Get
        End Property
        
        Public ReadOnly Property C5_CItaLavDetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC5_CItaLavDet
            End Get
        End Property
        
        Public ReadOnly Property C5_CItaPensioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC5_CItaPensione
            End Get
        End Property
        
        Public ReadOnly Property C5_CItaPensioneOrfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC5_CItaPensioneOrf
            End Get
        End Property
        
        Public ReadOnly Property C5_TotAddRegColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC5_TotAddReg
            End Get
        End Property
        
        Public ReadOnly Property C5_TotAccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC5_TotAcc
            End Get
        End Property
        
        Public ReadOnly Property C5_TotSaldoAddComColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC5_TotSaldoAddCom
            End Get
        End Property
        
        Public ReadOnly Property C5_TotAccCorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC5_TotAccCor
            End Get
        End Property
        
        Public ReadOnly Property C5_RITAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC5_RITA
            End Get
        End Property
        
        Public ReadOnly Property C5_Tra391Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC5_Tra391
            End Get
        End Property
        
        Public ReadOnly Property C5_TotQuoReddEseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC5_TotQuoReddEse
            End Get
        End Property
        
        Public ReadOnly Property C5_TotEse463Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC5_TotEse463
            End Get
        End Property
        
        Public ReadOnly Property C5_RedLav721Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC5_RedLav721
            End Get
        End Property
        
        Public ReadOnly Property C5_Bonus723Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC5_Bonus723
            End Get
        End Property
        
        Public ReadOnly Property C5_GGBonus726Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC5_GGBonus726
            End Get
        End Property
        
        Public ReadOnly Property C6_GiorniDipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC6_GiorniDip
            End Get
        End Property
        
        Public ReadOnly Property C6_GiorniPensColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC6_GiorniPens
            End Get
        End Property
        
        Public ReadOnly Property DatiModCU_IIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDatiModCU_II
            End Get
        End Property
        
        Public ReadOnly Property C7_AssConColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC7_AssCon
            End Get
        End Property
        
        Public ReadOnly Property C7_ReddColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC7_Redd
            End Get
        End Property
        
        Public ReadOnly Property C7_AltriDatiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC7_AltriDati
            End Get
        End Property
        
        Public ReadOnly Property C7_RitenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC7_Riten
            End Get
        End Property
        
        Public ReadOnly Property C7_AddRegColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC7_AddReg
            End Get
        End Property
        
        Public ReadOnly Property C7_AccontoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC7_Acconto
            End Get
        End Property
        
        Public ReadOnly Property C7_SaldoAddComColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC7_SaldoAddCom
            End Get
        End Property
        
        Public ReadOnly Property C7_AccontoCorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC7_AccontoCor
            End Get
        End Property
        
        Public ReadOnly Property C8_AssConColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC8_AssCon
            End Get
        End Property
        
        Public ReadOnly Property C8_ReddColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC8_Redd
            End Get
        End Property
        
        Public ReadOnly Property C8_AltriDatiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC8_AltriDati
            End Get
        End Property
        
        Public ReadOnly Property C8_RitenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC8_Riten
            End Get
        End Property
        
        Public ReadOnly Property C8_AddRegColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC8_AddReg
            End Get
        End Property
        
        Public ReadOnly Property C8_AccontoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC8_Acconto
            End Get
        End Property
        
        Public ReadOnly Property C8_SaldoAddComColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC8_SaldoAddCom
            End Get
        End Property
        
        Public ReadOnly Property C8_AccontoCorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC8_AccontoCor
            End Get
        End Property
        
        Public ReadOnly Property C8B_AssConColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC8B_AssCon
            End Get
        End Property
        
        Public ReadOnly Property C8B_ReddColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC8B_Redd
            End Get
        End Property
        
        Public ReadOnly Property C8B_AltriDatiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC8B_AltriDati
            End Get
        End Property
        
        Public ReadOnly Property C8B_RitenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC8B_Riten
            End Get
        End Property
        
        Public ReadOnly Property C8B_AddRegColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC8B_AddReg
            End Get
        End Property
        
        Public ReadOnly Property C8B_AccontoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC8B_Acconto
            End Get
        End Property
        
        Public ReadOnly Property C8B_SaldoAddComColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC8B_SaldoAddCom
            End Get
        End Property
        
        Public ReadOnly Property C8B_AccontoCorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC8B_AccontoCor
            End Get
        End Property
        
        Public ReadOnly Property C8C_AssConColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC8C_AssCon
            End Get
        End Property
        
        Public ReadOnly Property C8C_ReddColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC8C_Redd
            End Get
        End Property
        
        Public ReadOnly Property C8C_AltriDatiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC8C_AltriDati
            End Get
        End Property
        
        Public ReadOnly Property C8C_RitenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC8C_Riten
            End Get
        End Property
        
        Public ReadOnly Property C8C_AddRegColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC8C_AddReg
            End Get
        End Property
        
        Public ReadOnly Property C8C_AccontoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC8C_Acconto
            End Get
        End Property
        
        Public ReadOnly Property C8C_SaldoAddComColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC8C_SaldoAddCom
            End Get
        End Property
        
        Public ReadOnly Property C8C_AccontoCorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC8C_AccontoCor
            End Get
        End Property
        
        Public ReadOnly Property C9_TotReddColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC9_TotRedd
            End Get
        End Property
        
        Public ReadOnly Property C9_TotCItaAssConColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC9_TotCItaAssCon
            End Get
        End Property
        
        Public ReadOnly Property C9_TotCItaReddLavColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC9_TotCItaReddLav
            End Get
        End Property
        
        Public ReadOnly Property C9_TotRitenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC9_TotRiten
            End Get
        End Property
        
        Public ReadOnly Property C9_TotAddRegColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC9_TotAddReg
            End Get
        End Property
        
        Public ReadOnly Property C9_TotAccontoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC9_TotAcconto
            End Get
        End Property
        
        Public ReadOnly Property C9_TotSaldoAddComColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC9_TotSaldoAddCom
            End Get
        End Property
        
        Public ReadOnly Property C9_TotAccontoCorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC9_TotAccontoCor
            End Get
        End Property
        
        Public ReadOnly Property C10_RITAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC10_RITA
            End Get
        End Property
        
        Public ReadOnly Property C10Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC10
            End Get
        End Property
        
        Public ReadOnly Property RitIrpefColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRitIrpef
            End Get
        End Property
        
        Public ReadOnly Property RitAccOldColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRitAccOld
            End Get
        End Property
        
        Public ReadOnly Property RitSaldoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRitSaldo
            End Get
        End Property
        
        Public ReadOnly Property RitAccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRitAcc
            End Get
        End Property
        
        Public ReadOnly Property C11Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC11
            End Get
        End Property
        
        Public ReadOnly Property C12Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC12
            End Get
        End Property
        
        Public ReadOnly Property C14QuoReddEseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC14QuoReddEse
            End Get
        End Property
        
        Public ReadOnly Property C14_CodTra390Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC14_CodTra390
            End Get
        End Property
        
        Public ReadOnly Property C14_Tra391Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC14_Tra391
            End Get
        End Property
        
        Public ReadOnly Property C14_Ese463Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC14_Ese463
            End Get
        End Property
        
        Public ReadOnly Property C14_RedLav721Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC14_RedLav721
            End Get
        End Property
        
        Public ReadOnly Property C14_Bonus723Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC14_Bonus723
            End Get
        End Property
        
        Public ReadOnly Property C14_BarRestitBonusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC14_BarRestitBonus
            End Get
        End Property
        
        Public ReadOnly Property C14_GGBonus726Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC14_GGBonus726
            End Get
        End Property
        
        Public ReadOnly Property C15_TassOrdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC15_TassOrd
            End Get
        End Property
        
        Public ReadOnly Property C15_NoTassOrdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC15_NoTassOrd
            End Get
        End Property
        
        Public ReadOnly Property C15_TassSepColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC15_TassSep
            End Get
        End Property
        
        Public ReadOnly Property R13_CodPenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR13_CodPen
            End Get
        End Property
        
        Public ReadOnly Property R13_TfrAssenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR13_TfrAssente
            End Get
        End Property
        
        Public ReadOnly Property R13_AzzGGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR13_AzzGG
            End Get
        End Property
        
        Public ReadOnly Property R13_GGTotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR13_GGTot
            End Get
        End Property
        
        Public ReadOnly Property R13_ReddColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR13_Redd
            End Get
        End Property
        
        Public ReadOnly Property R13_ReddEsteriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR13_ReddEsteri
            End Get
        End Property
        
        Public ReadOnly Property R13_RitenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR13_Riten
            End Get
        End Property
        
        Public ReadOnly Property R13_RITAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR13_RITA
            End Get
        End Property
        
        Public ReadOnly Property R13_AddRegColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR13_AddReg
            End Get
        End Property
        
        Public ReadOnly Property R13_AccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR13_Acc
            End Get
        End Property
        
        Public ReadOnly Property R13_SaldoAddComColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR13_SaldoAddCom
            End Get
        End Property
        
        Public ReadOnly Property R13_AccCorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR13_AccCor
            End Get
        End Property
        
        Public ReadOnly Property R13_CodTra390Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR13_CodTra390
            End Get
        End Property
        
        Public ReadOnly Property R13_Tra391Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR13_Tra391
            End Get
        End Property
        
        Public ReadOnly Property R13_QuoReddEseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR13_QuoReddEse
            End Get
        End Property
        
        Public ReadOnly Property R13_Ese463Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR13_Ese463
            End Get
        End Property
        
        Public ReadOnly Property R13_RedLav721Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR13_RedLav721
            End Get
        End Property
        
        Public ReadOnly Property R13_Bonus723Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR13_Bonus723
            End Get
        End Property
        
        Public ReadOnly Property R13_GGBonus726Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR13_GGBonus726
            End Get
        End Property
        
        Public ReadOnly Property R13_DaCUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR13_DaCU
            End Get
        End Property
        
        Public ReadOnly Property R14_CodPenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR14_CodPen
            End Get
        End Property
        
        Public ReadOnly Property R14_TfrAssenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR14_TfrAssente
            End Get
        End Property
        
        Public ReadOnly Property R14_AzzGGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR14_AzzGG
            End Get
        End Property
        
        Public ReadOnly Property R14_GGTotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR14_GGTot
            End Get
        End Property
        
        Public ReadOnly Property R14_ReddColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR14_Redd
            End Get
        End Property
        
        Public ReadOnly Property R14_ReddEsteriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR14_ReddEsteri
            End Get
        End Property
        
        Public ReadOnly Property R14_RitenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR14_Riten
            End Get
        End Property
        
        Public ReadOnly Property R14_RITAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR14_RITA
            End Get
        End Property
        
        Public ReadOnly Property R14_AddRegColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR14_AddReg
            End Get
        End Property
        
        Public ReadOnly Property R14_AccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR14_Acc
            End Get
        End Property
        
        Public ReadOnly Property R14_SaldoAddComColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR14_SaldoAddCom
            End Get
        End Property
        
        Public ReadOnly Property R14_AccCorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR14_AccCor
            End Get
        End Property
        
        Public ReadOnly Property R14_CodTra390Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR14_CodTra390
            End Get
        End Property
        
        Public ReadOnly Property R14_Tra391Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR14_Tra391
            End Get
        End Property
        
        Public ReadOnly Property R14_QuoReddEseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR14_QuoReddEse
            End Get
        End Property
        
        Public ReadOnly Property R14_Ese463Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR14_Ese463
            End Get
        End Property
        
        Public ReadOnly Property R14_RedLav721Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR14_RedLav721
            End Get
        End Property
        
        Public ReadOnly Property R14_Bonus723Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR14_Bonus723
            End Get
        End Property
        
        Public ReadOnly Property R14_GGBonus726Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR14_GGBonus726
            End Get
        End Property
        
        Public ReadOnly Property R14_DaCUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR14_DaCU
            End Get
        End Property
        
        Public ReadOnly Property R15_CodPenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR15_CodPen
            End Get
        End Property
        
        Public ReadOnly Property R15_TfrAssenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR15_TfrAssente
            End Get
        End Property
        
        Public ReadOnly Property R15_AzzGGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR15_AzzGG
            End Get
        End Property
        
        Public ReadOnly Property R15_GGTotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR15_GGTot
            End Get
        End Property
        
        Public ReadOnly Property R15_ReddColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR15_Redd
            End Get
        End Property
        
        Public ReadOnly Property R15_ReddEsteriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR15_ReddEsteri
            End Get
        End Property
        
        Public ReadOnly Property R15_RitenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR15_Riten
            End Get
        End Property
        
        Public ReadOnly Property R15_RITAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR15_RITA
            End Get
        End Property
        
        Public ReadOnly Property R15_AddRegColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR15_AddReg
            End Get
        End Property
        
        Public ReadOnly Property R15_AccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR15_Acc
            End Get
        End Property
        
        Public ReadOnly Property R15_SaldoAddComColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR15_SaldoAddCom
            End Get
        End Property
        
        Public ReadOnly Property R15_AccCorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR15_AccCor
            End Get
        End Property
        
        Public ReadOnly Property R15_CodTra390Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR15_CodTra390
            End Get
        End Property
        
        Public ReadOnly Property R15_Tra391Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR15_Tra391
            End Get
        End Property
        
        Public ReadOnly Property R15_QuoReddEseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR15_QuoReddEse
            End Get
        End Property
        
        Public ReadOnly Property R15_Ese463Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR15_Ese463
            End Get
        End Property
        
        Public ReadOnly Property R15_RedLav721Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR15_RedLav721
            End Get
        End Property
        
        Public ReadOnly Property R15_Bonus723Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR15_Bonus723
            End Get
        End Property
        
        Public ReadOnly Property R15_GGBonus726Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR15_GGBonus726
            End Get
        End Property
        
        Public ReadOnly Property R15_DaCUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR15_DaCU
            End Get
        End Property
        
        Public ReadOnly Property R16_CodPenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR16_CodPen
            End Get
        End Property
        
        Public ReadOnly Property R16_TfrAssenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR16_TfrAssente
            End Get
        End Property
        
        Public ReadOnly Property R16_AzzGGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR16_AzzGG
            End Get
        End Property
        
        Public ReadOnly Property R16_GGTotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR16_GGTot
            End Get
        End Property
        
        Public ReadOnly Property R16_ReddColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR16_Redd
            End Get
        End Property
        
        Public ReadOnly Property R16_ReddEsteriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR16_ReddEsteri
            End Get
        End Property
        
        Public ReadOnly Property R16_RitenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR16_Riten
            End Get
        End Property
        
        Public ReadOnly Property R16_RITAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR16_RITA
            End Get
        End Property
        
        Public ReadOnly Property R16_AddRegColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR16_AddReg
            End Get
        End Property
        
        Public ReadOnly Property R16_AccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR16_Acc
            End Get
        End Property
        
        Public ReadOnly Property R16_SaldoAddComColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR16_SaldoAddCom
            End Get
        End Property
        
        Public ReadOnly Property R16_AccCorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR16_AccCor
            End Get
        End Property
        
        Public ReadOnly Property R16_CodTra390Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR16_CodTra390
            End Get
        End Property
        
        Public ReadOnly Property R16_Tra391Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR16_Tra391
            End Get
        End Property
        
        Public ReadOnly Property R16_QuoReddEseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR16_QuoReddEse
            End Get
        End Property
        
        Public ReadOnly Property R16_Ese463Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR16_Ese463
            End Get
        End Property
        
        Public ReadOnly Property R16_RedLav721Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR16_RedLav721
            End Get
        End Property
        
        Public ReadOnly Property R16_Bonus723Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR16_Bonus723
            End Get
        End Property
        
        Public ReadOnly Property R16_GGBonus726Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR16_GGBonus726
            End Get
        End Property
        
        Public ReadOnly Property R16_DaCUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR16_DaCU
            End Get
        End Property
        
        Public ReadOnly Property R17_CodPenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR17_CodPen
            End Get
        End Property
        
        Public ReadOnly Property R17_TfrAssenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR17_TfrAssente
            End Get
        End Property
        
        Public ReadOnly Property R17_AzzGGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR17_AzzGG
            End Get
        End Property
        
        Public ReadOnly Property R17_GGTotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR17_GGTot
            End Get
        End Property
        
        Public ReadOnly Property R17_ReddColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR17_Redd
            End Get
        End Property
        
        Public ReadOnly Property R17_ReddEsteriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR17_ReddEsteri
            End Get
        End Property
        
        Public ReadOnly Property R17_RitenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR17_Riten
            End Get
        End Property
        
        Public ReadOnly Property R17_RITAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR17_RITA
            End Get
        End Property
        
        Public ReadOnly Property R17_AddRegColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR17_AddReg
            End Get
        End Property
        
        Public ReadOnly Property R17_AccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR17_Acc
            End Get
        End Property
        
        Public ReadOnly Property R17_SaldoAddComColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR17_SaldoAddCom
            End Get
        End Property
        
        Public ReadOnly Property R17_AccCorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR17_AccCor
            End Get
        End Property
        
        Public ReadOnly Property R17_CodTra390Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR17_CodTra390
            End Get
        End Property
        
        Public ReadOnly Property R17_Tra391Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR17_Tra391
            End Get
        End Property
        
        Public ReadOnly Property R17_QuoReddEseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR17_QuoReddEse
            End Get
        End Property
        
        Public ReadOnly Property R17_Ese463Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR17_Ese463
            End Get
        End Property
        
        Public ReadOnly Property R17_RedLav721Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR17_RedLav721
            End Get
        End Property
        
        Public ReadOnly Property R17_Bonus723Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR17_Bonus723
            End Get
        End Property
        
        Public ReadOnly Property R17_GGBonus726Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR17_GGBonus726
            End Get
        End Property
        
        Public ReadOnly Property R17_DaCUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR17_DaCU
            End Get
        End Property
        
        Public ReadOnly Property R18_CodPenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR18_CodPen
            End Get
        End Property
        
        Public ReadOnly Property R18_TfrAssenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR18_TfrAssente
            End Get
        End Property
        
        Public ReadOnly Property R18_AzzGGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR18_AzzGG
            End Get
        End Property
        
        Public ReadOnly Property R18_GGTotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR18_GGTot
            End Get
        End Property
        
        Public ReadOnly Property R18_ReddColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR18_Redd
            End Get
        End Property
        
        Public ReadOnly Property R18_ReddEsteriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR18_ReddEsteri
            End Get
        End Property
        
        Public ReadOnly Property R18_RitenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR18_Riten
            End Get
        End Property
        
        Public ReadOnly Property R18_RITAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR18_RITA
            End Get
        End Property
        
        Public ReadOnly Property R18_AddRegColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR18_AddReg
            End Get
        End Property
        
        Public ReadOnly Property R18_AccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR18_Acc
            End Get
        End Property
        
        Public ReadOnly Property R18_SaldoAddComColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR18_SaldoAddCom
            End Get
        End Property
        
        Public ReadOnly Property R18_AccCorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR18_AccCor
            End Get
        End Property
        
        Public ReadOnly Property R18_CodTra390Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR18_CodTra390
            End Get
        End Property
        
        Public ReadOnly Property R18_Tra391Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR18_Tra391
            End Get
        End Property
        
        Public ReadOnly Property R18_QuoReddEseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR18_QuoReddEse
            End Get
        End Property
        
        Public ReadOnly Property R18_Ese463Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR18_Ese463
            End Get
        End Property
        
        Public ReadOnly Property R18_RedLav721Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR18_RedLav721
            End Get
        End Property
        
        Public ReadOnly Property R18_Bonus723Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR18_Bonus723
            End Get
        End Property
        
        Public ReadOnly Property R18_GGBonus726Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR18_GGBonus726
            End Get
        End Property
        
        Public ReadOnly Property R18_DaCUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR18_DaCU
            End Get
        End Property
        
        Public ReadOnly Property R19_CodPenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR19_CodPen
            End Get
        End Property
        
        Public ReadOnly Property R19_TfrAssenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR19_TfrAssente
            End Get
        End Property
        
        Public ReadOnly Property R19_AzzGGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR19_AzzGG
            End Get
        End Property
        
        Public ReadOnly Property R19_GGTotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR19_GGTot
            End Get
        End Property
        
        Public ReadOnly Property R19_ReddColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR19_Redd
            End Get
        End Property
        
        Public ReadOnly Property R19_ReddEsteriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR19_ReddEsteri
            End Get
        End Property
        
        Public ReadOnly Property R19_RitenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR19_Riten
            End Get
        End Property
        
        Public ReadOnly Property R19_RITAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR19_RITA
            End Get
        End Property
        
        Public ReadOnly Property R19_AddRegColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR19_AddReg
            End Get
        End Property
        
        Public ReadOnly Property R19_AccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR19_Acc
            End Get
        End Property
        
        Public ReadOnly Property R19_SaldoAddComColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR19_SaldoAddCom
            End Get
        End Property
        
        Public ReadOnly Property R19_AccCorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR19_AccCor
            End Get
        End Property
        
        Public ReadOnly Property R19_CodTra390Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR19_CodTra390
            End Get
        End Property
        
        Public ReadOnly Property R19_Tra391Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR19_Tra391
            End Get
        End Property
        
        Public ReadOnly Property R19_QuoReddEseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR19_QuoReddEse
            End Get
        End Property
        
        Public ReadOnly Property R19_Ese463Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR19_Ese463
            End Get
        End Property
        
        Public ReadOnly Property R19_RedLav721Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR19_RedLav721
            End Get
        End Property
        
        Public ReadOnly Property R19_Bonus723Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR19_Bonus723
            End Get
        End Property
        
        Public ReadOnly Property R19_GGBonus726Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR19_GGBonus726
            End Get
        End Property
        
        Public ReadOnly Property R19_DaCUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR19_DaCU
            End Get
        End Property
        
        Public ReadOnly Property R20_CodPenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR20_CodPen
            End Get
        End Property
        
        Public ReadOnly Property R20_TfrAssenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR20_TfrAssente
            End Get
        End Property
        
        Public ReadOnly Property R20_AzzGGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR20_AzzGG
            End Get
        End Property
        
        Public ReadOnly Property R20_GGTotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR20_GGTot
            End Get
        End Property
        
        Public ReadOnly Property R20_ReddColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR20_Redd
            End Get
        End Property
        
        Public ReadOnly Property R20_ReddEsteriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR20_ReddEsteri
            End Get
        End Property
        
        Public ReadOnly Property R20_RitenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR20_Riten
            End Get
        End Property
        
        Public ReadOnly Property R20_RITAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR20_RITA
            End Get
        End Property
        
        Public ReadOnly Property R20_AddRegColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR20_AddReg
            End Get
        End Property
        
        Public ReadOnly Property R20_AccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR20_Acc
            End Get
        End Property
        
        Public ReadOnly Property R20_SaldoAddComColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR20_SaldoAddCom
            End Get
        End Property
        
        Public ReadOnly Property R20_AccCorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR20_AccCor
            End Get
        End Property
        
        Public ReadOnly Property R20_CodTra390Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR20_CodTra390
            End Get
        End Property
        
        Public ReadOnly Property R20_Tra391Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR20_Tra391
            End Get
        End Property
        
        Public ReadOnly Property R20_QuoReddEseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR20_QuoReddEse
            End Get
        End Property
        
        Public ReadOnly Property R20_Ese463Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR20_Ese463
            End Get
        End Property
        
        Public ReadOnly Property R20_RedLav721Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR20_RedLav721
            End Get
        End Property
        
        Public ReadOnly Property R20_Bonus723Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR20_Bonus723
            End Get
        End Property
        
        Public ReadOnly Property R20_GGBonus726Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR20_GGBonus726
            End Get
        End Property
        
        Public ReadOnly Property R20_DaCUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR20_DaCU
            End Get
        End Property
        
        Public ReadOnly Property R21_CodPenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR21_CodPen
            End Get
        End Property
        
        Public ReadOnly Property R21_TfrAssenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR21_TfrAssente
            End Get
        End Property
        
        Public ReadOnly Property R21_AzzGGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR21_AzzGG
            End Get
        End Property
        
        Public ReadOnly Property R21_GGTotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR21_GGTot
            End Get
        End Property
        
        Public ReadOnly Property R21_ReddColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR21_Redd
            End Get
        End Property
        
        Public ReadOnly Property R21_ReddEsteriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR21_ReddEsteri
            End Get
        End Property
        
        Public ReadOnly Property R21_RitenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR21_Riten
            End Get
        End Property
        
        Public ReadOnly Property R21_RITAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR21_RITA
            End Get
        End Property
        
        Public ReadOnly Property R21_AddRegColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR21_AddReg
            End Get
        End Property
        
        Public ReadOnly Property R21_AccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR21_Acc
            End Get
        End Property
        
        Public ReadOnly Property R21_SaldoAddComColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR21_SaldoAddCom
            End Get
        End Property
        
    End Class
    
End Class
