Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_020
    Inherits DataSetBase
    
    Partial Public Class _740_020DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable
        
        Public ReadOnly Property R21_AccCorColumn() As DataColumn
            Get
                Return Me.dcR21_AccCor
            End Get
        End Property
        
        Public ReadOnly Property R21_CodTra390Column() As DataColumn
            Get
                Return Me.dcR21_CodTra390
            End Get
        End Property
        
        Public ReadOnly Property R21_Tra391Column() As DataColumn
            Get
                Return Me.dcR21_Tra391
            End Get
        End Property
        
        Public ReadOnly Property R21_QuoReddEseColumn() As DataColumn
            Get
                Return Me.dcR21_QuoReddEse
            End Get
        End Property
        
        Public ReadOnly Property R21_Ese463Column() As DataColumn
            Get
                Return Me.dcR21_Ese463
            End Get
        End Property
        
        Public ReadOnly Property R21_RedLav721Column() As DataColumn
            Get
                Return Me.dcR21_RedLav721
            End Get
        End Property
        
        Public ReadOnly Property R21_Bonus723Column() As DataColumn
            Get
                Return Me.dcR21_Bonus723
            End Get
        End Property
        
        Public ReadOnly Property R21_GGBonus726Column() As DataColumn
            Get
                Return Me.dcR21_GGBonus726
            End Get
        End Property
        
        Public ReadOnly Property R21_DaCUColumn() As DataColumn
            Get
                Return Me.dcR21_DaCU
            End Get
        End Property
        
        Public ReadOnly Property R22_CodPenColumn() As DataColumn
            Get
                Return Me.dcR22_CodPen
            End Get
        End Property
        
        Public ReadOnly Property R22_TfrAssenteColumn() As DataColumn
            Get
                Return Me.dcR22_TfrAssente
            End Get
        End Property
        
        Public ReadOnly Property R22_AzzGGColumn() As DataColumn
            Get
                Return Me.dcR22_AzzGG
            End Get
        End Property
        
        Public ReadOnly Property R22_GGTotColumn() As DataColumn
            Get
                Return Me.dcR22_GGTot
            End Get
        End Property
        
        Public ReadOnly Property R22_ReddColumn() As DataColumn
            Get
                Return Me.dcR22_Redd
            End Get
        End Property
        
        Public ReadOnly Property R22_ReddEsteriColumn() As DataColumn
            Get
                Return Me.dcR22_ReddEsteri
            End Get
        End Property
        
        Public ReadOnly Property R22_RitenColumn() As DataColumn
            Get
                Return Me.dcR22_Riten
            End Get
        End Property
        
        Public ReadOnly Property R22_RITAColumn() As DataColumn
            Get
                Return Me.dcR22_RITA
            End Get
        End Property
        
        Public ReadOnly Property R22_AddRegColumn() As DataColumn
            Get
                Return Me.dcR22_AddReg
            End Get
        End Property
        
        Public ReadOnly Property R22_AccColumn() As DataColumn
            Get
                Return Me.dcR22_Acc
            End Get
        End Property
        
        Public ReadOnly Property R22_SaldoAddComColumn() As DataColumn
            Get
                Return Me.dcR22_SaldoAddCom
            End Get
        End Property
        
        Public ReadOnly Property R22_AccCorColumn() As DataColumn
            Get
                Return Me.dcR22_AccCor
            End Get
        End Property
        
        Public ReadOnly Property R22_CodTra390Column() As DataColumn
            Get
                Return Me.dcR22_CodTra390
            End Get
        End Property
        
        Public ReadOnly Property R22_Tra391Column() As DataColumn
            Get
                Return Me.dcR22_Tra391
            End Get
        End Property
        
        Public ReadOnly Property R22_QuoReddEseColumn() As DataColumn
            Get
                Return Me.dcR22_QuoReddEse
            End Get
        End Property
        
        Public ReadOnly Property R22_Ese463Column() As DataColumn
            Get
                Return Me.dcR22_Ese463
            End Get
        End Property
        
        Public ReadOnly Property R22_RedLav721Column() As DataColumn
            Get
                Return Me.dcR22_RedLav721
            End Get
        End Property
        
        Public ReadOnly Property R22_Bonus723Column() As DataColumn
            Get
                Return Me.dcR22_Bonus723
            End Get
        End Property
        
        Public ReadOnly Property R22_GGBonus726Column() As DataColumn
            Get
                Return Me.dcR22_GGBonus726
            End Get
        End Property
        
        Public ReadOnly Property R22_DaCUColumn() As DataColumn
            Get
                Return Me.dcR22_DaCU
            End Get
        End Property
        
        Public ReadOnly Property R23_CodPenColumn() As DataColumn
            Get
                Return Me.dcR23_CodPen
            End Get
        End Property
        
        Public ReadOnly Property R23_TfrAssenteColumn() As DataColumn
            Get
                Return Me.dcR23_TfrAssente
            End Get
        End Property
        
        Public ReadOnly Property R23_AzzGGColumn() As DataColumn
            Get
                Return Me.dcR23_AzzGG
            End Get
        End Property
        
        Public ReadOnly Property R23_GGTotColumn() As DataColumn
            Get
                Return Me.dcR23_GGTot
            End Get
        End Property
        
        Public ReadOnly Property R23_ReddColumn() As DataColumn
            Get
                Return Me.dcR23_Redd
            End Get
        End Property
        
        Public ReadOnly Property R23_ReddEsteriColumn() As DataColumn
            Get
                Return Me.dcR23_ReddEsteri
            End Get
        End Property
        
        Public ReadOnly Property R23_RitenColumn() As DataColumn
            Get
                Return Me.dcR23_Riten
            End Get
        End Property
        
        Public ReadOnly Property R23_RITAColumn() As DataColumn
            Get
                Return Me.dcR23_RITA
            End Get
        End Property
        
        Public ReadOnly Property R23_AddRegColumn() As DataColumn
            Get
                Return Me.dcR23_AddReg
            End Get
        End Property
        
        Public ReadOnly Property R23_AccColumn() As DataColumn
            Get
                Return Me.dcR23_Acc
            End Get
        End Property
        
        Public ReadOnly Property R23_SaldoAddComColumn() As DataColumn
            Get
                Return Me.dcR23_SaldoAddCom
            End Get
        End Property
        
        Public ReadOnly Property R23_AccCorColumn() As DataColumn
            Get
                Return Me.dcR23_AccCor
            End Get
        End Property
        
        Public ReadOnly Property R23_CodTra390Column() As DataColumn
            Get
                Return Me.dcR23_CodTra390
            End Get
        End Property
        
        Public ReadOnly Property R23_Tra391Column() As DataColumn
            Get
                Return Me.dcR23_Tra391
            End Get
        End Property
        
        Public ReadOnly Property R23_QuoReddEseColumn() As DataColumn
            Get
                Return Me.dcR23_QuoReddEse
            End Get
        End Property
        
        Public ReadOnly Property R23_Ese463Column() As DataColumn
            Get
                Return Me.dcR23_Ese463
            End Get
        End Property
        
        Public ReadOnly Property R23_RedLav721Column() As DataColumn
            Get
                Return Me.dcR23_RedLav721
            End Get
        End Property
        
        Public ReadOnly Property R23_Bonus723Column() As DataColumn
            Get
                Return Me.dcR23_Bonus723
            End Get
        End Property
        
        Public ReadOnly Property R23_GGBonus726Column() As DataColumn
            Get
                Return Me.dcR23_GGBonus726
            End Get
        End Property
        
        Public ReadOnly Property R23_DaCUColumn() As DataColumn
            Get
                Return Me.dcR23_DaCU
            End Get
        End Property
        
        Public ReadOnly Property R24_CodPenColumn() As DataColumn
            Get
                Return Me.dcR24_CodPen
            End Get
        End Property
        
        Public ReadOnly Property R24_TfrAssenteColumn() As DataColumn
            Get
                Return Me.dcR24_TfrAssente
            End Get
        End Property
        
        Public ReadOnly Property R24_AzzGGColumn() As DataColumn
            Get
                Return Me.dcR24_AzzGG
            End Get
        End Property
        
        Public ReadOnly Property R24_GGTotColumn() As DataColumn
            Get
                Return Me.dcR24_GGTot
            End Get
        End Property
        
        Public ReadOnly Property R24_ReddColumn() As DataColumn
            Get
                Return Me.dcR24_Redd
            End Get
        End Property
        
        Public ReadOnly Property R24_ReddEsteriColumn() As DataColumn
            Get
                Return Me.dcR24_ReddEsteri
            End Get
        End Property
        
        Public ReadOnly Property R24_RitenColumn() As DataColumn
            Get
                Return Me.dcR24_Riten
            End Get
        End Property
        
        Public ReadOnly Property R24_RITAColumn() As DataColumn
            Get
                Return Me.dcR24_RITA
            End Get
        End Property
        
        Public ReadOnly Property R24_AddRegColumn() As DataColumn
            Get
                Return Me.dcR24_AddReg
            End Get
        End Property
        
        Public ReadOnly Property R24_AccColumn() As DataColumn
            Get
                Return Me.dcR24_Acc
            End Get
        End Property
        
        Public ReadOnly Property R24_SaldoAddComColumn() As DataColumn
            Get
                Return Me.dcR24_SaldoAddCom
            End Get
        End Property
        
        Public ReadOnly Property R24_AccCorColumn() As DataColumn
            Get
                Return Me.dcR24_AccCor
            End Get
        End Property
        
        Public ReadOnly Property R24_CodTra390Column() As DataColumn
            Get
                Return Me.dcR24_CodTra390
            End Get
        End Property
        
        Public ReadOnly Property R24_Tra391Column() As DataColumn
            Get
                Return Me.dcR24_Tra391
            End Get
        End Property
        
        Public ReadOnly Property R24_QuoReddEseColumn() As DataColumn
            Get
                Return Me.dcR24_QuoReddEse
            End Get
        End Property
        
        Public ReadOnly Property R24_Ese463Column() As DataColumn
            Get
                Return Me.dcR24_Ese463
            End Get
        End Property
        
        Public ReadOnly Property R24_RedLav721Column() As DataColumn
            Get
                Return Me.dcR24_RedLav721
            End Get
        End Property
        
        Public ReadOnly Property R24_Bonus723Column() As DataColumn
            Get
                Return Me.dcR24_Bonus723
            End Get
        End Property
        
        Public ReadOnly Property R24_GGBonus726Column() As DataColumn
            Get
                Return Me.dcR24_GGBonus726
            End Get
        End Property
        
        Public ReadOnly Property R24_DaCUColumn() As DataColumn
            Get
                Return Me.dcR24_DaCU
            End Get
        End Property
        
        Public ReadOnly Property R25_CodPenColumn() As DataColumn
            Get
                Return Me.dcR25_CodPen
            End Get
        End Property
        
        Public ReadOnly Property R25_TfrAssenteColumn() As DataColumn
            Get
                Return Me.dcR25_TfrAssente
            End Get
        End Property
        
        Public ReadOnly Property R25_AzzGGColumn() As DataColumn
            Get
                Return Me.dcR25_AzzGG
            End Get
        End Property
        
        Public ReadOnly Property R25_GGTotColumn() As DataColumn
            Get
                Return Me.dcR25_GGTot
            End Get
        End Property
        
        Public ReadOnly Property R25_ReddColumn() As DataColumn
            Get
                Return Me.dcR25_Redd
            End Get
        End Property
        
        Public ReadOnly Property R25_ReddEsteriColumn() As DataColumn
            Get
                Return Me.dcR25_ReddEsteri
            End Get
        End Property
        
        Public ReadOnly Property R25_RitenColumn() As DataColumn
            Get
                Return Me.dcR25_Riten
            End Get
        End Property
        
        Public ReadOnly Property R25_RITAColumn() As DataColumn
            Get
                Return Me.dcR25_RITA
            End Get
        End Property
        
        Public ReadOnly Property R25_AddRegColumn() As DataColumn
            Get
                Return Me.dcR25_AddReg
            End Get
        End Property
        
        Public ReadOnly Property R25_AccColumn() As DataColumn
            Get
                Return Me.dcR25_Acc
            End Get
        End Property
        
        Public ReadOnly Property R25_SaldoAddComColumn() As DataColumn
            Get
                Return Me.dcR25_SaldoAddCom
            End Get
        End Property
        
        Public ReadOnly Property R25_AccCorColumn() As DataColumn
            Get
                Return Me.dcR25_AccCor
            End Get
        End Property
        
        Public ReadOnly Property R25_CodTra390Column() As DataColumn
            Get
                Return Me.dcR25_CodTra390
            End Get
        End Property
        
        Public ReadOnly Property R25_Tra391Column() As DataColumn
            Get
                Return Me.dcR25_Tra391
            End Get
        End Property
        
        Public ReadOnly Property R25_QuoReddEseColumn() As DataColumn
            Get
                Return Me.dcR25_QuoReddEse
            End Get
        End Property
        
        Public ReadOnly Property R25_Ese463Column() As DataColumn
            Get
                Return Me.dcR25_Ese463
            End Get
        End Property
        
        Public ReadOnly Property R25_RedLav721Column() As DataColumn
            Get
                Return Me.dcR25_RedLav721
            End Get
        End Property
        
        Public ReadOnly Property R25_Bonus723Column() As DataColumn
            Get
                Return Me.dcR25_Bonus723
            End Get
        End Property
        
        Public ReadOnly Property R25_GGBonus726Column() As DataColumn
            Get
                Return Me.dcR25_GGBonus726
            End Get
        End Property
        
        Public ReadOnly Property R25_DaCUColumn() As DataColumn
            Get
                Return Me.dcR25_DaCU
            End Get
        End Property
        
        Public ReadOnly Property R26_CodPenColumn() As DataColumn
            Get
                Return Me.dcR26_CodPen
            End Get
        End Property
        
        Public ReadOnly Property R26_TfrAssenteColumn() As DataColumn
            Get
                Return Me.dcR26_TfrAssente
            End Get
        End Property
        
        Public ReadOnly Property R26_AzzGGColumn() As DataColumn
            Get
                Return Me.dcR26_AzzGG
            End Get
        End Property
        
        Public ReadOnly Property R26_GGTotColumn() As DataColumn
            Get
                Return Me.dcR26_GGTot
            End Get
        End Property
        
        Public ReadOnly Property R26_ReddColumn() As DataColumn
            Get
                Return Me.dcR26_Redd
            End Get
        End Property
        
        Public ReadOnly Property R26_ReddEsteriColumn() As DataColumn
            Get
                Return Me.dcR26_ReddEsteri
            End Get
        End Property
        
        Public ReadOnly Property R26_RitenColumn() As DataColumn
            Get
                Return Me.dcR26_Riten
            End Get
        End Property
        
        Public ReadOnly Property R26_RITAColumn() As DataColumn
            Get
                Return Me.dcR26_RITA
            End Get
        End Property
        
        Public ReadOnly Property R26_AddRegColumn() As DataColumn
            Get
                Return Me.dcR26_AddReg
            End Get
        End Property
        
        Public ReadOnly Property R26_AccColumn() As DataColumn
            Get
                Return Me.dcR26_Acc
            End Get
        End Property
        
        Public ReadOnly Property R26_SaldoAddComColumn() As DataColumn
            Get
                Return Me.dcR26_SaldoAddCom
            End Get
        End Property
        
        Public ReadOnly Property R26_AccCorColumn() As DataColumn
            Get
                Return Me.dcR26_AccCor
            End Get
        End Property
        
        Public ReadOnly Property R26_CodTra390Column() As DataColumn
            Get
                Return Me.dcR26_CodTra390
            End Get
        End Property
        
        Public ReadOnly Property R26_Tra391Column() As DataColumn
            Get
                Return Me.dcR26_Tra391
            End Get
        End Property
        
        Public ReadOnly Property R26_QuoReddEseColumn() As DataColumn
            Get
                Return Me.dcR26_QuoReddEse
            End Get
        End Property
        
        Public ReadOnly Property R26_Ese463Column() As DataColumn
            Get
                Return Me.dcR26_Ese463
            End Get
        End Property
        
        Public ReadOnly Property R26_RedLav721Column() As DataColumn
            Get
                Return Me.dcR26_RedLav721
            End Get
        End Property
        
        Public ReadOnly Property R26_Bonus723Column() As DataColumn
            Get
                Return Me.dcR26_Bonus723
            End Get
        End Property
        
        Public ReadOnly Property R26_GGBonus726Column() As DataColumn
            Get
                Return Me.dcR26_GGBonus726
            End Get
        End Property
        
        Public ReadOnly Property R26_DaCUColumn() As DataColumn
            Get
                Return Me.dcR26_DaCU
            End Get
        End Property
        
        Public ReadOnly Property R27_CodPenColumn() As DataColumn
            Get
                Return Me.dcR27_CodPen
            End Get
        End Property
        
        Public ReadOnly Property R27_TfrAssenteColumn() As DataColumn
            Get
                Return Me.dcR27_TfrAssente
            End Get
        End Property
        
        Public ReadOnly Property R27_AzzGGColumn() As DataColumn
            Get
                Return Me.dcR27_AzzGG
            End Get
        End Property
        
        Public ReadOnly Property R27_GGTotColumn() As DataColumn
            Get
                Return Me.dcR27_GGTot
            End Get
        End Property
        
        Public ReadOnly Property R27_ReddColumn() As DataColumn
            Get
                Return Me.dcR27_Redd
            End Get
        End Property
        
        Public ReadOnly Property R27_ReddEsteriColumn() As DataColumn
            Get
                Return Me.dcR27_ReddEsteri
            End Get
        End Property
        
        Public ReadOnly Property R27_RitenColumn() As DataColumn
            Get
                Return Me.dcR27_Riten
            End Get
        End Property
        
        Public ReadOnly Property R27_RITAColumn() As DataColumn
            Get
                Return Me.dcR27_RITA
            End Get
        End Property
        
        Public ReadOnly Property R27_AddRegColumn() As DataColumn
            Get
                Return Me.dcR27_AddReg
            End Get
        End Property
        
        Public ReadOnly Property R27_AccColumn() As DataColumn
            Get
                Return Me.dcR27_Acc
            End Get
        End Property
        
        Public ReadOnly Property R27_SaldoAddComColumn() As DataColumn
            Get
                Return Me.dcR27_SaldoAddCom
            End Get
        End Property
        
        Public ReadOnly Property R27_AccCorColumn() As DataColumn
            Get
                Return Me.dcR27_AccCor
            End Get
        End Property
        
        Public ReadOnly Property R27_CodTra390Column() As DataColumn
            Get
                Return Me.dcR27_CodTra390
            End Get
        End Property
        
        Public ReadOnly Property R27_Tra391Column() As DataColumn
            Get
                Return Me.dcR27_Tra391
            End Get
        End Property
        
        Public ReadOnly Property R27_QuoReddEseColumn() As DataColumn
            Get
                Return Me.dcR27_QuoReddEse
            End Get
        End Property
        
        Public ReadOnly Property R27_Ese463Column() As DataColumn
            Get
                Return Me.dcR27_Ese463
            End Get
        End Property
        
        Public ReadOnly Property R27_RedLav721Column() As DataColumn
            Get
                Return Me.dcR27_RedLav721
            End Get
        End Property
        
        Public ReadOnly Property R27_Bonus723Column() As DataColumn
            Get
                Return Me.dcR27_Bonus723
            End Get
        End Property
        
        Public ReadOnly Property R27_GGBonus726Column() As DataColumn
            Get
                Return Me.dcR27_GGBonus726
            End Get
        End Property
        
        Public ReadOnly Property R27_DaCUColumn() As DataColumn
            Get
                Return Me.dcR27_DaCU
            End Get
        End Property
        
        Public ReadOnly Property R28_CodPenColumn() As DataColumn
            Get
                Return Me.dcR28_CodPen
            End Get
        End Property
        
        Public ReadOnly Property R28_TfrAssenteColumn() As DataColumn
            Get
                Return Me.dcR28_TfrAssente
            End Get
        End Property
        
        Public ReadOnly Property R28_AzzGGColumn() As DataColumn
            Get
                Return Me.dcR28_AzzGG
            End Get
        End Property
        
        Public ReadOnly Property R28_GGTotColumn() As DataColumn
            Get
                Return Me.dcR28_GGTot
            End Get
        End Property
        
        Public ReadOnly Property R28_ReddColumn() As DataColumn
            Get
                Return Me.dcR28_Redd
            End Get
        End Property
        
        Public ReadOnly Property R28_ReddEsteriColumn() As DataColumn
            Get
                Return Me.dcR28_ReddEsteri
            End Get
        End Property
        
        Public ReadOnly Property R28_RitenColumn() As DataColumn
            Get
                Return Me.dcR28_Riten
            End Get
        End Property
        
        Public ReadOnly Property R28_RITAColumn() As DataColumn
            Get
                Return Me.dcR28_RITA
            End Get
        End Property
        
        Public ReadOnly Property R28_AddRegColumn() As DataColumn
            Get
                Return Me.dcR28_AddReg
            End Get
        End Property
        
        Public ReadOnly Property R28_AccColumn() As DataColumn
            Get
                Return Me.dcR28_Acc
            End Get
        End Property
        
        Public ReadOnly Property R28_SaldoAddComColumn() As DataColumn
            Get
                Return Me.dcR28_SaldoAddCom
            End Get
        End Property
        
        Public ReadOnly Property R28_AccCorColumn() As DataColumn
            Get
                Return Me.dcR28_AccCor
            End Get
        End Property
        
        Public ReadOnly Property R28_CodTra390Column() As DataColumn
            Get
                Return Me.dcR28_CodTra390
            End Get
        End Property
        
        Public ReadOnly Property R28_Tra391Column() As DataColumn
            Get
                Return Me.dcR28_Tra391
            End Get
        End Property
        
        Public ReadOnly Property R28_QuoReddEseColumn() As DataColumn
            Get
                Return Me.dcR28_QuoReddEse
            End Get
        End Property
        
        Public ReadOnly Property R28_Ese463Column() As DataColumn
            Get
                Return Me.dcR28_Ese463
            End Get
        End Property
        
        Public ReadOnly Property R28_RedLav721Column() As DataColumn
            Get
                Return Me.dcR28_RedLav721
            End Get
        End Property
        
        Public ReadOnly Property R28_Bonus723Column() As DataColumn
            Get
                Return Me.dcR28_Bonus723
            End Get
        End Property
        
        Public ReadOnly Property R28_GGBonus726Column() As DataColumn
            Get
                Return Me.dcR28_GGBonus726
            End Get
        End Property
        
        Public ReadOnly Property R28_DaCUColumn() As DataColumn
            Get
                Return Me.dcR28_DaCU
            End Get
        End Property
        
        Public ReadOnly Property R29_CodPenColumn() As DataColumn
            Get
                Return Me.dcR29_CodPen
            End Get
        End Property
        
        Public ReadOnly Property R29_TfrAssenteColumn() As DataColumn
            Get
                Return Me.dcR29_TfrAssente
            End Get
        End Property
        
        Public ReadOnly Property R29_AzzGGColumn() As DataColumn
            Get
                Return Me.dcR29_AzzGG
            End Get
        End Property
        
        Public ReadOnly Property R29_GGTotColumn() As DataColumn
            Get
                Return Me.dcR29_GGTot
            End Get
        End Property
        
        Public ReadOnly Property R29_ReddColumn() As DataColumn
            Get
                Return Me.dcR29_Redd
            End Get
        End Property
        
        Public ReadOnly Property R29_ReddEsteriColumn() As DataColumn
            Get
                Return Me.dcR29_ReddEsteri
            End Get
        End Property
        
        Public ReadOnly Property R29_RitenColumn() As DataColumn
            Get
                Return Me.dcR29_Riten
            End Get
        End Property
        
        Public ReadOnly Property R29_RITAColumn() As DataColumn
            Get
                Return Me.dcR29_RITA
            End Get
        End Property
        
        Public ReadOnly Property R29_AddRegColumn() As DataColumn
            Get
                Return Me.dcR29_AddReg
            End Get
        End Property
        
        Public ReadOnly Property R29_AccColumn() As DataColumn
            Get
                Return Me.dcR29_Acc
            End Get
        End Property
        
        Public ReadOnly Property R29_SaldoAddComColumn() As DataColumn
            Get
                Return Me.dcR29_SaldoAddCom
            End Get
        End Property
        
        Public ReadOnly Property R29_AccCorColumn() As DataColumn
            Get
                Return Me.dcR29_AccCor
            End Get
        End Property
        
        Public ReadOnly Property R29_CodTra390Column() As DataColumn
            Get
                Return Me.dcR29_CodTra390
            End Get
        End Property
        
        Public ReadOnly Property R29_Tra391Column() As DataColumn
            Get
                Return Me.dcR29_Tra391
            End Get
        End Property
        
        Public ReadOnly Property R29_QuoReddEseColumn() As DataColumn
            Get
                Return Me.dcR29_QuoReddEse
            End Get
        End Property
        
        Public ReadOnly Property R29_Ese463Column() As DataColumn
            Get
                Return Me.dcR29_Ese463
            End Get
        End Property
        
        Public ReadOnly Property R29_RedLav721Column() As DataColumn
            Get
                Return Me.dcR29_RedLav721
            End Get
        End Property
        
        Public ReadOnly Property R29_Bonus723Column() As DataColumn
            Get
                Return Me.dcR29_Bonus723
            End Get
        End Property
        
        Public ReadOnly Property R29_GGBonus726Column() As DataColumn
            Get
                Return Me.dcR29_GGBonus726
            End Get
        End Property
        
        Public ReadOnly Property R29_DaCUColumn() As DataColumn
            Get
                Return Me.dcR29_DaCU
            End Get
        End Property
        
        Public ReadOnly Property R30_CodPenColumn() As DataColumn
            Get
                Return Me.dcR30_CodPen
            End Get
        End Property
        
        Public ReadOnly Property R30_TfrAssenteColumn() As DataColumn
            Get
                Return Me.dcR30_TfrAssente
            End Get
        End Property
        
        Public ReadOnly Property R30_AzzGGColumn() As DataColumn
            Get
                Return Me.dcR30_AzzGG
            End Get
        End Property
        
        Public ReadOnly Property R30_GGTotColumn() As DataColumn
            Get
                Return Me.dcR30_GGTot
            End Get
        End Property
        
        Public ReadOnly Property R30_ReddColumn() As DataColumn
            Get
                Return Me.dcR30_Redd
            End Get
        End Property
        
        Public ReadOnly Property R30_ReddEsteriColumn() As DataColumn
            Get
                Return Me.dcR30_ReddEsteri
            End Get
        End Property
        
        Public ReadOnly Property R30_RitenColumn() As DataColumn
            Get
                Return Me.dcR30_Riten
            End Get
        End Property
        
        Public ReadOnly Property R30_RITAColumn() As DataColumn
            Get
                Return Me.dcR30_RITA
            End Get
        End Property
        
        Public ReadOnly Property R30_AddRegColumn() As DataColumn
            Get
                Return Me.dcR30_AddReg
            End Get
        End Property
        
        Public ReadOnly Property R30_AccColumn() As DataColumn
            Get
                Return Me.dcR30_Acc
            End Get
        End Property
        
        Public ReadOnly Property R30_SaldoAddComColumn() As DataColumn
            Get
                Return Me.dcR30_SaldoAddCom
            End Get
        End Property
        
        Public ReadOnly Property R30_AccCorColumn() As DataColumn
            Get
                Return Me.dcR30_AccCor
            End Get
        End Property
        
        Public ReadOnly Property R30_CodTra390Column() As DataColumn
            Get
                Return Me.dcR30_CodTra390
            End Get
        End Property
        
        Public ReadOnly Property R30_Tra391Column() As DataColumn
            Get
                Return Me.dcR30_Tra391
            End Get
        End Property
        
        Public ReadOnly Property R30_QuoReddEseColumn() As DataColumn
            Get
                Return Me.dcR30_QuoReddEse
            End Get
        End Property
        
        Public ReadOnly Property R30_Ese463Column() As DataColumn
            Get
                Return Me.dcR30_Ese463
            End Get
        End Property
        
        Public ReadOnly Property R30_RedLav721Column() As DataColumn
            Get
                Return Me.dcR30_RedLav721
            End Get
        End Property
        
        Public ReadOnly Property R30_Bonus723Column() As DataColumn
            Get
                Return Me.dcR30_Bonus723
            End Get
        End Property
        
        Public ReadOnly Property R30_GGBonus726Column() As DataColumn
            Get
                Return Me.dcR30_GGBonus726
            End Get
        End Property
        
        Public ReadOnly Property R30_DaCUColumn() As DataColumn
            Get
                Return Me.dcR30_DaCU
            End Get
        End Property
        
        Public ReadOnly Property C16ReddSettTurColumn() As DataColumn
            Get
                Return Me.dcC16ReddSettTur
            End Get
        End Property
        
        Public ReadOnly Property C16TassOrdColumn() As DataColumn
            Get
                Return Me.dcC16TassOrd
            End Get
        End Property
        
        Public ReadOnly Property C16ImpSostColumn() As DataColumn
            Get
                Return Me.dcC16ImpSost
            End Get
        End Property
        
        Public ReadOnly Property C16RitImpSostColumn() As DataColumn
            Get
                Return Me.dcC16RitImpSost
            End Get
        End Property
        
        Public ReadOnly Property C16ImpSostDebColumn() As DataColumn
            Get
                Return Me.dcC16ImpSostDeb
            End Get
        End Property
        
        Public ReadOnly Property C16_BarTassordColumn() As DataColumn
            Get
                Return Me.dcC16_BarTassord
            End Get
        End Property
        
        Public ReadOnly Property C16_BarTasssostColumn() As DataColumn
            Get
                Return Me.dcC16_BarTasssost
            End Get
        End Property
        
        Public ReadOnly Property C16_BarAssReqColumn() As DataColumn
            Get
                Return Me.dcC16_BarAssReq
            End Get
        End Property
        
        Public ReadOnly Property C16SommeAssTOColumn() As DataColumn
            Get
                Return Me.dcC16SommeAssTO
            End Get
        End Property
        
        Public ReadOnly Property C16ImpSosDebColumn() As DataColumn
            Get
                Return Me.dcC16ImpSosDeb
            End Get
        End Property
        
        Public ReadOnly Property C16EccImpColumn() As DataColumn
            Get
                Return Me.dcC16EccImp
            End Get
        End Property
        
        Public ReadOnly Property NumInsUltRighiC16Column() As DataColumn
            Get
                Return Me.dcNumInsUltRighiC16
            End Get
        End Property
        
        Public ReadOnly Property C5_LavSportColumn() As DataColumn
            Get
                Return Me.dcC5_LavSport
            End Get
        End Property
        
        Public ReadOnly Property C16TotReddSettTurColumn() As DataColumn
            Get
                Return Me.dcC16TotReddSettTur
            End Get
        End Property
        
        Public ReadOnly Property C16TotTassOrdColumn() As DataColumn
            Get
                Return Me.dcC16TotTassOrd
            End Get
        End Property
        
        Public ReadOnly Property C16TotImpSostColumn() As DataColumn
            Get
                Return Me.dcC16TotImpSost
            End Get
        End Property
        
        Public ReadOnly Property C16TotRitImpSostColumn() As DataColumn
            Get
                Return Me.dcC16TotRitImpSost
            End Get
        End Property
        
        Public ReadOnly Property NumInsUltRighiC17Column() As DataColumn
            Get
                Return Me.dcNumInsUltRighiC17
            End Get
        End Property
        
        Public ReadOnly Property C17MaggReddImpColumn() As DataColumn
            Get
                Return Me.dcC17MaggReddImp
            End Get
        End Property
        
        Public ReadOnly Property C17RiduzReddImpColumn() As DataColumn
            Get
                Return Me.dcC17RiduzReddImp
            End Get
        End Property
        
        Public ReadOnly Property C17TotBenefBaseColumn() As DataColumn
            Get
                Return Me.dcC17TotBenefBase
            End Get
        End Property
        
        Public ReadOnly Property C17TotBenefInfMilColumn() As DataColumn
            Get
                Return Me.dcC17TotBenefInfMil
            End Get
        End Property
        
        Public ReadOnly Property C17TotBenefSupMilColumn() As DataColumn
            Get
                Return Me.dcC17TotBenefSupMil
            End Get
        End Property
        
        Public ReadOnly Property C17TotFiglCarColumn() As DataColumn
            Get
                Return Me.dcC17TotFiglCar
            End Get
        End Property
        
        Public ReadOnly Property C17TotFiglCarInf2MilColumn() As DataColumn
            Get
                Return Me.dcC17TotFiglCarInf2Mil
            End Get
        End Property
        
        Public ReadOnly Property ReddLavSportColumn() As DataColumn
            Get
                Return Me.dcReddLavSport
            End Get
        End Property
        
        Public ReadOnly Property BaseImpSostColumn() As DataColumn
            Get
                Return Me.dcBaseImpSost
            End Get
        End Property
        
        Public ReadOnly Property Sys_NumArcColumn() As DataColumn
            Get
                Return Me.dcSys_NumArc
            End Get
        End Property
        
        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property
        
        Public ReadOnly Property Sys_NumDicColumn() As DataColumn
            Get
                Return Me.dcSys_NumDic
            End Get
        End Property
        
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_020Row
            Get
                Return CType(Me.Rows(index),_740_020Row)
            End Get
        End Property
        
        Public Overrides Function Clone() As DataTable
            Dim cln As _740_020DataTable = CType(MyBase.Clone,_740_020DataTable)
            cln.InitVars
            Return cln
        End Function
        
        Public Function New_740_020Row() As _740_020Row
            Return CType(Me.NewRow,_740_020Row)
        End Function
        
        Public Sub Remove_740_020Row(ByVal row As _740_020Row)
            Me.Rows.Remove(row)
        End Sub
        
        Public Sub Add_740_020Row(ByVal row As _740_020Row)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _740_020Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_020Row)
        End Function
        
        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String) As _740_020Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_NumArc}),_740_020Row)
        End Function
    End Class
    
    <System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class _740_020Row
        Inherits DataRowBase
        
        Private dt740_020 As _740_020DataTable
        
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.dt740_020 = CType(Me.Table,_740_020DataTable)
        End Sub
        
        '''<summary>
        ''' Campo FLAG
        '''</summary>
        Public Property FLAG() As String
            Get
                Return Me.GetFieldString(Me(dt740_020.FLAGColumn), dt740_020.FLAGColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt740_020.FLAGColumn), value, dt740_020.FLAGColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        ''' Campo DatVar
        '''</summary>
        Public Property DatVar() As String
            Get
                Return Me.GetFieldString(Me(dt740_020.DatVarColumn), dt740_020.DatVarColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt740_020.DatVarColumn), value, dt740_020.DatVarColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        ''' Campo OraVar
        '''</summary>
        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(Me(dt740_020.OraVarColumn), dt740_020.OraVarColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt740_020.OraVarColumn), value, dt740_020.OraVarColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        ''' Campo FlagEdit
        '''</summary>
        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString(Me(dt740_020.FlagEditColumn), dt740_020.FlagEditColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt740_020.FlagEditColumn), value, dt740_020.FlagEditColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
