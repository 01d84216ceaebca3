Option Strict Off
Option Explicit On

Partial Public Class ds740_012
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_012Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property ImpSost23_Q93_5() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.ImpSost23_Q93_5Column), Me.dt740_012.ImpSost23_Q93_5Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_012.ImpSost23_Q93_5Column), value, Me.dt740_012.ImpSost23_Q93_5Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpSost23_Q93_5(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.ImpSost23_Q93_5Column), Me.dt740_012.ImpSost23_Q93_5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpSost23_Q14_3() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.ImpSost23_Q14_3Column), Me.dt740_012.ImpSost23_Q14_3Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_012.ImpSost23_Q14_3Column), value, Me.dt740_012.ImpSost23_Q14_3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpSost23_Q14_3(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.ImpSost23_Q14_3Column), Me.dt740_012.ImpSost23_Q14_3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpSost23_Q19_3() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.ImpSost23_Q19_3Column), Me.dt740_012.ImpSost23_Q19_3Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_012.ImpSost23_Q19_3Column), value, Me.dt740_012.ImpSost23_Q19_3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpSost23_Q19_3(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.ImpSost23_Q19_3Column), Me.dt740_012.ImpSost23_Q19_3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpSost24_Q14_2() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.ImpSost24_Q14_2Column), Me.dt740_012.ImpSost24_Q14_2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_012.ImpSost24_Q14_2Column), value, Me.dt740_012.ImpSost24_Q14_2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpSost24_Q14_2(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.ImpSost24_Q14_2Column), Me.dt740_012.ImpSost24_Q14_2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpSost24_Q19_2() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.ImpSost24_Q19_2Column), Me.dt740_012.ImpSost24_Q19_2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_012.ImpSost24_Q19_2Column), value, Me.dt740_012.ImpSost24_Q19_2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpSost24_Q19_2(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.ImpSost24_Q19_2Column), Me.dt740_012.ImpSost24_Q19_2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpSost24_TR5_2() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.ImpSost24_TR5_2Column), Me.dt740_012.ImpSost24_TR5_2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_012.ImpSost24_TR5_2Column), value, Me.dt740_012.ImpSost24_TR5_2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpSost24_TR5_2(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.ImpSost24_TR5_2Column), Me.dt740_012.ImpSost24_TR5_2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpSost24_T105_3() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.ImpSost24_T105_3Column), Me.dt740_012.ImpSost24_T105_3Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_012.ImpSost24_T105_3Column), value, Me.dt740_012.ImpSost24_T105_3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpSost24_T105_3(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.ImpSost24_T105_3Column), Me.dt740_012.ImpSost24_T105_3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpSost24_Cripto_3() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.ImpSost24_Cripto_3Column), Me.dt740_012.ImpSost24_Cripto_3Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_012.ImpSost24_Cripto_3Column), value, Me.dt740_012.ImpSost24_Cripto_3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpSost24_Cripto_3(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.ImpSost24_Cripto_3Column), Me.dt740_012.ImpSost24_Cripto_3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpSost24_M_SezX_3() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.ImpSost24_M_SezX_3Column), Me.dt740_012.ImpSost24_M_SezX_3Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_012.ImpSost24_M_SezX_3Column), value, Me.dt740_012.ImpSost24_M_SezX_3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpSost24_M_SezX_3(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.ImpSost24_M_SezX_3Column), Me.dt740_012.ImpSost24_M_SezX_3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TotSaldo() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.TotSaldoColumn), Me.dt740_012.TotSaldoColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_012.TotSaldoColumn), value, Me.dt740_012.TotSaldoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotSaldo(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.TotSaldoColumn), Me.dt740_012.TotSaldoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TotCreDimI() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.TotCreDimIColumn), Me.dt740_012.TotCreDimIColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_012.TotCreDimIColumn), value, Me.dt740_012.TotCreDimIColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotCreDimI(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.TotCreDimIColumn), Me.dt740_012.TotCreDimIColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TotVersI() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.TotVersIColumn), Me.dt740_012.TotVersIColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_012.TotVersIColumn), value, Me.dt740_012.TotVersIColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotVersI(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.TotVersIColumn), Me.dt740_012.TotVersIColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Acc2Irpef() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.Acc2IrpefColumn), Me.dt740_012.Acc2IrpefColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_012.Acc2IrpefColumn), value, Me.dt740_012.Acc2IrpefColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Acc2Irpef(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.Acc2IrpefColumn), Me.dt740_012.Acc2IrpefColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Acc2RatIvs() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.Acc2RatIvsColumn), Me.dt740_012.Acc2RatIvsColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_012.Acc2RatIvsColumn), value, Me.dt740_012.Acc2RatIvsColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Acc2RatIvs(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.Acc2RatIvsColumn), Me.dt740_012.Acc2RatIvsColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Acc2RatIvsC() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.Acc2RatIvsCColumn), Me.dt740_012.Acc2RatIvsCColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_012.Acc2RatIvsCColumn), value, Me.dt740_012.Acc2RatIvsCColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Acc2RatIvsC(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.Acc2RatIvsCColumn), Me.dt740_012.Acc2RatIvsCColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Acc2RatCon() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.Acc2RatConColumn), Me.dt740_012.Acc2RatConColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_012.Acc2RatConColumn), value, Me.dt740_012.Acc2RatConColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Acc2RatCon(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.Acc2RatConColumn), Me.dt740_012.Acc2RatConColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property IIAccRM_IIC() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.IIAccRM_IICColumn), Me.dt740_012.IIAccRM_IICColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_012.IIAccRM_IICColumn), value, Me.dt740_012.IIAccRM_IICColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property IIAccRM_IIC(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.IIAccRM_IICColumn), Me.dt740_012.IIAccRM_IICColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property IIAccRW6() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.IIAccRW6Column), Me.dt740_012.IIAccRW6Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_012.IIAccRW6Column), value, Me.dt740_012.IIAccRW6Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property IIAccRW6(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.IIAccRW6Column), Me.dt740_012.IIAccRW6Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property IIAccRW7() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.IIAccRW7Column), Me.dt740_012.IIAccRW7Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_012.IIAccRW7Column), value, Me.dt740_012.IIAccRW7Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property IIAccRW7(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.IIAccRW7Column), Me.dt740_012.IIAccRW7Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property IIAccRW8() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.IIAccRW8Column), Me.dt740_012.IIAccRW8Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_012.IIAccRW8Column), value, Me.dt740_012.IIAccRW8Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property IIAccRW8(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.IIAccRW8Column), Me.dt740_012.IIAccRW8Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property IIAccTassaEtica() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.IIAccTassaEticaColumn), Me.dt740_012.IIAccTassaEticaColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_012.IIAccTassaEticaColumn), value, Me.dt740_012.IIAccTassaEticaColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property IIAccTassaEtica(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.IIAccTassaEticaColumn), Me.dt740_012.IIAccTassaEticaColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property IIAccContrMin() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.IIAccContrMinColumn), Me.dt740_012.IIAccContrMinColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_012.IIAccContrMinColumn), value, Me.dt740_012.IIAccContrMinColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
