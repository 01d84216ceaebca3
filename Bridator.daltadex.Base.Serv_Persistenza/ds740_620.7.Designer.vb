Option Strict Off
Option Explicit On

Partial Public Class ds740_620
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_620DataTable
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements Global.System.Collections.IEnumerable
        
        Public ReadOnly Property R21_AccCorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR21_AccCor
            End Get
        End Property
        
        Public ReadOnly Property R21_CodTra390Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR21_CodTra390
            End Get
        End Property
        
        Public ReadOnly Property R21_Tra391Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR21_Tra391
            End Get
        End Property
        
        Public ReadOnly Property R21_QuoReddEseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR21_QuoReddEse
            End Get
        End Property
        
        Public ReadOnly Property R21_Ese463Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR21_Ese463
            End Get
        End Property
        
        Public ReadOnly Property R21_RedLav721Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR21_RedLav721
            End Get
        End Property
        
        Public ReadOnly Property R21_Bonus723Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR21_Bonus723
            End Get
        End Property
        
        Public ReadOnly Property R21_GGBonus726Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR21_GGBonus726
            End Get
        End Property
        
        Public ReadOnly Property R21_DaCUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR21_DaCU
            End Get
        End Property
        
        Public ReadOnly Property R22_CodPenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR22_CodPen
            End Get
        End Property
        
        Public ReadOnly Property R22_TfrAssenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR22_TfrAssente
            End Get
        End Property
        
        Public ReadOnly Property R22_AzzGGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR22_AzzGG
            End Get
        End Property
        
        Public ReadOnly Property R22_GGTotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR22_GGTot
            End Get
        End Property
        
        Public ReadOnly Property R22_ReddColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR22_Redd
            End Get
        End Property
        
        Public ReadOnly Property R22_ReddEsteriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR22_ReddEsteri
            End Get
        End Property
        
        Public ReadOnly Property R22_RitenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR22_Riten
            End Get
        End Property
        
        Public ReadOnly Property R22_RITAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR22_RITA
            End Get
        End Property
        
        Public ReadOnly Property R22_AddRegColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR22_AddReg
            End Get
        End Property
        
        Public ReadOnly Property R22_AccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR22_Acc
            End Get
        End Property
        
        Public ReadOnly Property R22_SaldoAddComColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR22_SaldoAddCom
            End Get
        End Property
        
        Public ReadOnly Property R22_AccCorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR22_AccCor
            End Get
        End Property
        
        Public ReadOnly Property R22_CodTra390Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR22_CodTra390
            End Get
        End Property
        
        Public ReadOnly Property R22_Tra391Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR22_Tra391
            End Get
        End Property
        
        Public ReadOnly Property R22_QuoReddEseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR22_QuoReddEse
            End Get
        End Property
        
        Public ReadOnly Property R22_Ese463Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR22_Ese463
            End Get
        End Property
        
        Public ReadOnly Property R22_RedLav721Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR22_RedLav721
            End Get
        End Property
        
        Public ReadOnly Property R22_Bonus723Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR22_Bonus723
            End Get
        End Property
        
        Public ReadOnly Property R22_GGBonus726Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR22_GGBonus726
            End Get
        End Property
        
        Public ReadOnly Property R22_DaCUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR22_DaCU
            End Get
        End Property
        
        Public ReadOnly Property R23_CodPenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR23_CodPen
            End Get
        End Property
        
        Public ReadOnly Property R23_TfrAssenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR23_TfrAssente
            End Get
        End Property
        
        Public ReadOnly Property R23_AzzGGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR23_AzzGG
            End Get
        End Property
        
        Public ReadOnly Property R23_GGTotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR23_GGTot
            End Get
        End Property
        
        Public ReadOnly Property R23_ReddColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR23_Redd
            End Get
        End Property
        
        Public ReadOnly Property R23_ReddEsteriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR23_ReddEsteri
            End Get
        End Property
        
        Public ReadOnly Property R23_RitenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR23_Riten
            End Get
        End Property
        
        Public ReadOnly Property R23_RITAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR23_RITA
            End Get
        End Property
        
        Public ReadOnly Property R23_AddRegColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR23_AddReg
            End Get
        End Property
        
        Public ReadOnly Property R23_AccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR23_Acc
            End Get
        End Property
        
        Public ReadOnly Property R23_SaldoAddComColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR23_SaldoAddCom
            End Get
        End Property
        
        Public ReadOnly Property R23_AccCorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR23_AccCor
            End Get
        End Property
        
        Public ReadOnly Property R23_CodTra390Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR23_CodTra390
            End Get
        End Property
        
        Public ReadOnly Property R23_Tra391Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR23_Tra391
            End Get
        End Property
        
        Public ReadOnly Property R23_QuoReddEseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR23_QuoReddEse
            End Get
        End Property
        
        Public ReadOnly Property R23_Ese463Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR23_Ese463
            End Get
        End Property
        
        Public ReadOnly Property R23_RedLav721Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR23_RedLav721
            End Get
        End Property
        
        Public ReadOnly Property R23_Bonus723Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR23_Bonus723
            End Get
        End Property
        
        Public ReadOnly Property R23_GGBonus726Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR23_GGBonus726
            End Get
        End Property
        
        Public ReadOnly Property R23_DaCUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR23_DaCU
            End Get
        End Property
        
        Public ReadOnly Property R24_CodPenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR24_CodPen
            End Get
        End Property
        
        Public ReadOnly Property R24_TfrAssenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR24_TfrAssente
            End Get
        End Property
        
        Public ReadOnly Property R24_AzzGGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR24_AzzGG
            End Get
        End Property
        
        Public ReadOnly Property R24_GGTotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR24_GGTot
            End Get
        End Property
        
        Public ReadOnly Property R24_ReddColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR24_Redd
            End Get
        End Property
        
        Public ReadOnly Property R24_ReddEsteriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR24_ReddEsteri
            End Get
        End Property
        
        Public ReadOnly Property R24_RitenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR24_Riten
            End Get
        End Property
        
        Public ReadOnly Property R24_RITAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR24_RITA
            End Get
        End Property
        
        Public ReadOnly Property R24_AddRegColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR24_AddReg
            End Get
        End Property
        
        Public ReadOnly Property R24_AccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR24_Acc
            End Get
        End Property
        
        Public ReadOnly Property R24_SaldoAddComColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR24_SaldoAddCom
            End Get
        End Property
        
        Public ReadOnly Property R24_AccCorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR24_AccCor
            End Get
        End Property
        
        Public ReadOnly Property R24_CodTra390Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR24_CodTra390
            End Get
        End Property
        
        Public ReadOnly Property R24_Tra391Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR24_Tra391
            End Get
        End Property
        
        Public ReadOnly Property R24_QuoReddEseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR24_QuoReddEse
            End Get
        End Property
        
        Public ReadOnly Property R24_Ese463Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR24_Ese463
            End Get
        End Property
        
        Public ReadOnly Property R24_RedLav721Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR24_RedLav721
            End Get
        End Property
        
        Public ReadOnly Property R24_Bonus723Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR24_Bonus723
            End Get
        End Property
        
        Public ReadOnly Property R24_GGBonus726Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR24_GGBonus726
            End Get
        End Property
        
        Public ReadOnly Property R24_DaCUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR24_DaCU
            End Get
        End Property
        
        Public ReadOnly Property R25_CodPenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR25_CodPen
            End Get
        End Property
        
        Public ReadOnly Property R25_TfrAssenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR25_TfrAssente
            End Get
        End Property
        
        Public ReadOnly Property R25_AzzGGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR25_AzzGG
            End Get
        End Property
        
        Public ReadOnly Property R25_GGTotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR25_GGTot
            End Get
        End Property
        
        Public ReadOnly Property R25_ReddColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR25_Redd
            End Get
        End Property
        
        Public ReadOnly Property R25_ReddEsteriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR25_ReddEsteri
            End Get
        End Property
        
        Public ReadOnly Property R25_RitenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR25_Riten
            End Get
        End Property
        
        Public ReadOnly Property R25_RITAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR25_RITA
            End Get
        End Property
        
        Public ReadOnly Property R25_AddRegColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR25_AddReg
            End Get
        End Property
        
        Public ReadOnly Property R25_AccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR25_Acc
            End Get
        End Property
        
        Public ReadOnly Property R25_SaldoAddComColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR25_SaldoAddCom
            End Get
        End Property
        
        Public ReadOnly Property R25_AccCorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR25_AccCor
            End Get
        End Property
        
        Public ReadOnly Property R25_CodTra390Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR25_CodTra390
            End Get
        End Property
        
        Public ReadOnly Property R25_Tra391Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR25_Tra391
            End Get
        End Property
        
        Public ReadOnly Property R25_QuoReddEseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR25_QuoReddEse
            End Get
        End Property
        
        Public ReadOnly Property R25_Ese463Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR25_Ese463
            End Get
        End Property
        
        Public ReadOnly Property R25_RedLav721Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR25_RedLav721
            End Get
        End Property
        
        Public ReadOnly Property R25_Bonus723Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR25_Bonus723
            End Get
        End Property
        
        Public ReadOnly Property R25_GGBonus726Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR25_GGBonus726
            End Get
        End Property
        
        Public ReadOnly Property R25_DaCUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR25_DaCU
            End Get
        End Property
        
        Public ReadOnly Property R26_CodPenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR26_CodPen
            End Get
        End Property
        
        Public ReadOnly Property R26_TfrAssenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR26_TfrAssente
            End Get
        End Property
        
        Public ReadOnly Property R26_AzzGGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR26_AzzGG
            End Get
        End Property
        
        Public ReadOnly Property R26_GGTotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR26_GGTot
            End Get
        End Property
        
        Public ReadOnly Property R26_ReddColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR26_Redd
            End Get
        End Property
        
        Public ReadOnly Property R26_ReddEsteriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR26_ReddEsteri
            End Get
        End Property
        
        Public ReadOnly Property R26_RitenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR26_Riten
            End Get
        End Property
        
        Public ReadOnly Property R26_RITAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR26_RITA
            End Get
        End Property
        
        Public ReadOnly Property R26_AddRegColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR26_AddReg
            End Get
        End Property
        
        Public ReadOnly Property R26_AccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR26_Acc
            End Get
        End Property
        
        Public ReadOnly Property R26_SaldoAddComColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR26_SaldoAddCom
            End Get
        End Property
        
        Public ReadOnly Property R26_AccCorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR26_AccCor
            End Get
        End Property
        
        Public ReadOnly Property R26_CodTra390Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR26_CodTra390
            End Get
        End Property
        
        Public ReadOnly Property R26_Tra391Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR26_Tra391
            End Get
        End Property
        
        Public ReadOnly Property R26_QuoReddEseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR26_QuoReddEse
            End Get
        End Property
        
        Public ReadOnly Property R26_Ese463Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR26_Ese463
            End Get
        End Property
        
        Public ReadOnly Property R26_RedLav721Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR26_RedLav721
            End Get
        End Property
        
        Public ReadOnly Property R26_Bonus723Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR26_Bonus723
            End Get
        End Property
        
        Public ReadOnly Property R26_GGBonus726Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR26_GGBonus726
            End Get
        End Property
        
        Public ReadOnly Property R26_DaCUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR26_DaCU
            End Get
        End Property
        
        Public ReadOnly Property R27_CodPenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR27_CodPen
            End Get
        End Property
        
        Public ReadOnly Property R27_TfrAssenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR27_TfrAssente
            End Get
        End Property
        
        Public ReadOnly Property R27_AzzGGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR27_AzzGG
            End Get
        End Property
        
        Public ReadOnly Property R27_GGTotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR27_GGTot
            End Get
        End Property
        
        Public ReadOnly Property R27_ReddColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR27_Redd
            End Get
        End Property
        
        Public ReadOnly Property R27_ReddEsteriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR27_ReddEsteri
            End Get
        End Property
        
        Public ReadOnly Property R27_RitenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR27_Riten
            End Get
        End Property
        
        Public ReadOnly Property R27_RITAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR27_RITA
            End Get
        End Property
        
        Public ReadOnly Property R27_AddRegColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR27_AddReg
            End Get
        End Property
        
        Public ReadOnly Property R27_AccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR27_Acc
            End Get
        End Property
        
        Public ReadOnly Property R27_SaldoAddComColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR27_SaldoAddCom
            End Get
        End Property
        
        Public ReadOnly Property R27_AccCorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR27_AccCor
            End Get
        End Property
        
        Public ReadOnly Property R27_CodTra390Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR27_CodTra390
            End Get
        End Property
        
        Public ReadOnly Property R27_Tra391Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR27_Tra391
            End Get
        End Property
        
        Public ReadOnly Property R27_QuoReddEseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR27_QuoReddEse
            End Get
        End Property
        
        Public ReadOnly Property R27_Ese463Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR27_Ese463
            End Get
        End Property
        
        Public ReadOnly Property R27_RedLav721Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR27_RedLav721
            End Get
        End Property
        
        Public ReadOnly Property R27_Bonus723Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR27_Bonus723
            End Get
        End Property
        
        Public ReadOnly Property R27_GGBonus726Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR27_GGBonus726
            End Get
        End Property
        
        Public ReadOnly Property R27_DaCUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR27_DaCU
            End Get
        End Property
        
        Public ReadOnly Property R28_CodPenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR28_CodPen
            End Get
        End Property
        
        Public ReadOnly Property R28_TfrAssenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR28_TfrAssente
            End Get
        End Property
        
        Public ReadOnly Property R28_AzzGGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR28_AzzGG
            End Get
        End Property
        
        Public ReadOnly Property R28_GGTotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR28_GGTot
            End Get
        End Property
        
        Public ReadOnly Property R28_ReddColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR28_Redd
            End Get
        End Property
        
        Public ReadOnly Property R28_ReddEsteriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR28_ReddEsteri
            End Get
        End Property
        
        Public ReadOnly Property R28_RitenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR28_Riten
            End Get
        End Property
        
        Public ReadOnly Property R28_RITAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR28_RITA
            End Get
        End Property
        
        Public ReadOnly Property R28_AddRegColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR28_AddReg
            End Get
        End Property
        
        Public ReadOnly Property R28_AccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR28_Acc
            End Get
        End Property
        
        Public ReadOnly Property R28_SaldoAddComColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR28_SaldoAddCom
            End Get
        End Property
        
        Public ReadOnly Property R28_AccCorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR28_AccCor
            End Get
        End Property
        
        Public ReadOnly Property R28_CodTra390Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR28_CodTra390
            End Get
        End Property
        
        Public ReadOnly Property R28_Tra391Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR28_Tra391
            End Get
        End Property
        
        Public ReadOnly Property R28_QuoReddEseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR28_QuoReddEse
            End Get
        End Property
        
        Public ReadOnly Property R28_Ese463Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR28_Ese463
            End Get
        End Property
        
        Public ReadOnly Property R28_RedLav721Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR28_RedLav721
            End Get
        End Property
        
        Public ReadOnly Property R28_Bonus723Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR28_Bonus723
            End Get
        End Property
        
        Public ReadOnly Property R28_GGBonus726Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR28_GGBonus726
            End Get
        End Property
        
        Public ReadOnly Property R28_DaCUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR28_DaCU
            End Get
        End Property
        
        Public ReadOnly Property R29_CodPenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR29_CodPen
            End Get
        End Property
        
        Public ReadOnly Property R29_TfrAssenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR29_TfrAssente
            End Get
        End Property
        
        Public ReadOnly Property R29_AzzGGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR29_AzzGG
            End Get
        End Property
        
        Public ReadOnly Property R29_GGTotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR29_GGTot
            End Get
        End Property
        
        Public ReadOnly Property R29_ReddColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR29_Redd
            End Get
        End Property
        
        Public ReadOnly Property R29_ReddEsteriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR29_ReddEsteri
            End Get
        End Property
        
        Public ReadOnly Property R29_RitenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR29_Riten
            End Get
        End Property
        
        Public ReadOnly Property R29_RITAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR29_RITA
            End Get
        End Property
        
        Public ReadOnly Property R29_AddRegColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR29_AddReg
            End Get
        End Property
        
        Public ReadOnly Property R29_AccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR29_Acc
            End Get
        End Property
        
        Public ReadOnly Property R29_SaldoAddComColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR29_SaldoAddCom
            End Get
        End Property
        
        Public ReadOnly Property R29_AccCorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR29_AccCor
            End Get
        End Property
        
        Public ReadOnly Property R29_CodTra390Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR29_CodTra390
            End Get
        End Property
        
        Public ReadOnly Property R29_Tra391Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR29_Tra391
            End Get
        End Property
        
        Public ReadOnly Property R29_QuoReddEseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR29_QuoReddEse
            End Get
        End Property
        
        Public ReadOnly Property R29_Ese463Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR29_Ese463
            End Get
        End Property
        
        Public ReadOnly Property R29_RedLav721Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR29_RedLav721
            End Get
        End Property
        
        Public ReadOnly Property R29_Bonus723Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR29_Bonus723
            End Get
        End Property
        
        Public ReadOnly Property R29_GGBonus726Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR29_GGBonus726
            End Get
        End Property
        
        Public ReadOnly Property R29_DaCUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR29_DaCU
            End Get
        End Property
        
        Public ReadOnly Property R30_CodPenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR30_CodPen
            End Get
        End Property
        
        Public ReadOnly Property R30_TfrAssenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR30_TfrAssente
            End Get
        End Property
        
        Public ReadOnly Property R30_AzzGGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR30_AzzGG
            End Get
        End Property
        
        Public ReadOnly Property R30_GGTotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR30_GGTot
            End Get
        End Property
        
        Public ReadOnly Property R30_ReddColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR30_Redd
            End Get
        End Property
        
        Public ReadOnly Property R30_ReddEsteriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR30_ReddEsteri
            End Get
        End Property
        
        Public ReadOnly Property R30_RitenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR30_Riten
            End Get
        End Property
        
        Public ReadOnly Property R30_RITAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR30_RITA
            End Get
        End Property
        
        Public ReadOnly Property R30_AddRegColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR30_AddReg
            End Get
        End Property
        
        Public ReadOnly Property R30_AccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR30_Acc
            End Get
        End Property
        
        Public ReadOnly Property R30_SaldoAddComColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR30_SaldoAddCom
            End Get
        End Property
        
        Public ReadOnly Property R30_AccCorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR30_AccCor
            End Get
        End Property
        
        Public ReadOnly Property R30_CodTra390Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR30_CodTra390
            End Get
        End Property
        
        Public ReadOnly Property R30_Tra391Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR30_Tra391
            End Get
        End Property
        
        Public ReadOnly Property R30_QuoReddEseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR30_QuoReddEse
            End Get
        End Property
        
        Public ReadOnly Property R30_Ese463Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR30_Ese463
            End Get
        End Property
        
        Public ReadOnly Property R30_RedLav721Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR30_RedLav721
            End Get
        End Property
        
        Public ReadOnly Property R30_Bonus723Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR30_Bonus723
            End Get
        End Property
        
        Public ReadOnly Property R30_GGBonus726Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR30_GGBonus726
            End Get
        End Property
        
        Public ReadOnly Property R30_DaCUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR30_DaCU
            End Get
        End Property
        
        Public ReadOnly Property C16ReddSettTurColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC16ReddSettTur
            End Get
        End Property
        
        Public ReadOnly Property C16TassOrdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC16TassOrd
            End Get
        End Property
        
        Public ReadOnly Property C16ImpSostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC16ImpSost
            End Get
        End Property
        
        Public ReadOnly Property C16RitImpSostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC16RitImpSost
            End Get
        End Property
        
        Public ReadOnly Property C16ImpSostDebColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC16ImpSostDeb
            End Get
        End Property
        
        Public ReadOnly Property C16_BarTassordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC16_BarTassord
            End Get
        End Property
        
        Public ReadOnly Property C16_BarTasssostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC16_BarTasssost
            End Get
        End Property
        
        Public ReadOnly Property C16_BarAssReqColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC16_BarAssReq
            End Get
        End Property
        
        Public ReadOnly Property C16SommeAssTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC16SommeAssTO
            End Get
        End Property
        
        Public ReadOnly Property C16ImpSosDebColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC16ImpSosDeb
            End Get
        End Property
        
        Public ReadOnly Property C16EccImpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC16EccImp
            End Get
        End Property
        
        Public ReadOnly Property NumInsUltRighiC16Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumInsUltRighiC16
            End Get
        End Property
        
        Public ReadOnly Property C5_LavSportColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC5_LavSport
            End Get
        End Property
        
        Public ReadOnly Property C16TotReddSettTurColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC16TotReddSettTur
            End Get
        End Property
        
        Public ReadOnly Property C16TotTassOrdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC16TotTassOrd
            End Get
        End Property
        
        Public ReadOnly Property C16TotImpSostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC16TotImpSost
            End Get
        End Property
        
        Public ReadOnly Property C16TotRitImpSostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC16TotRitImpSost
            End Get
        End Property
        
        Public ReadOnly Property NumInsUltRighiC17Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumInsUltRighiC17
            End Get
        End Property
        
        Public ReadOnly Property C17MaggReddImpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC17MaggReddImp
            End Get
        End Property
        
        Public ReadOnly Property C17RiduzReddImpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC17RiduzReddImp
            End Get
        End Property
        
        Public ReadOnly Property C17TotBenefBaseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC17TotBenefBase
            End Get
        End Property
        
        Public ReadOnly Property C17TotBenefInfMilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC17TotBenefInfMil
            End Get
        End Property
        
        Public ReadOnly Property C17TotBenefSupMilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC17TotBenefSupMil
            End Get
        End Property
        
        Public ReadOnly Property C17TotFiglCarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC17TotFiglCar
            End Get
        End Property
        
        Public ReadOnly Property C17TotFiglCarInf2MilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC17TotFiglCarInf2Mil
            End Get
        End Property
        
        Public ReadOnly Property ReddLavSportColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcReddLavSport
            End Get
        End Property
        
        Public ReadOnly Property BaseImpSostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcBaseImpSost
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
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_620Row
            Get
                Return CType(Me.Rows(index),_740_620Row)
            End Get
        End Property
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As _740_620DataTable = CType(MyBase.Clone,_740_620DataTable)
            cln.InitVars
            Return cln
        End Function
        
        Public Function New_740_620Row() As _740_620Row
            Return CType(Me.NewRow,_740_620Row)
        End Function
        
        Public Sub Remove_740_620Row(ByVal row As _740_620Row)
            Me.Rows.Remove(row)
        End Sub
        
        Public Sub Add_740_620Row(ByVal row As _740_620Row)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New _740_620Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(_740_620Row)
        End Function
        
        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String) As _740_620Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_NumArc}),_740_620Row)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class _740_620Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Private dt740_620 As _740_620DataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.dt740_620 = CType(Me.Table,_740_620DataTable)
        End Sub
        
        Public Property FLAG() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_620.FLAGColumn), Me.dt740_620.FLAGColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Of String)(MyBase.Item(Me.dt740_620.FLAGColumn), Value, Me.dt740_620.FLAGColumn.ColumnName)
            End Set
        End Property
        
        Public Property DatVar() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_620.DatVarColumn), Me.dt740_620.DatVarColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Of String)(MyBase.Item(Me.dt740_620.DatVarColumn), Value, Me.dt740_620.DatVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property OraVar() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_620.OraVarColumn), Me.dt740_620.OraVarColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Of String)(MyBase.Item(Me.dt740_620.OraVarColumn), Value, Me.dt740_620.OraVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property FlagEdit() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_620.FlagEditColumn), Me.dt740_620.FlagEditColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Of String)(MyBase.Item(Me.dt740_620.FlagEditColumn), Value, Me.dt740_620.FlagEditColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
