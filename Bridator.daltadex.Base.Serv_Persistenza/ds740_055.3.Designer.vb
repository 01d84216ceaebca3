Option Strict Off
Option Explicit On

Partial Public Class ds740_055
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_055Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Overloads ReadOnly Property LM40_c14_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_055.LM40_c14_AccColumn), Me.dt740_055.LM40_c14_AccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property LM40_c16_Acc() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_055.LM40_c16_AccColumn), Me.dt740_055.LM40_c16_AccColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_055.LM40_c16_AccColumn), value, Me.dt740_055.LM40_c16_AccColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property LM40_c16_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_055.LM40_c16_AccColumn), Me.dt740_055.LM40_c16_AccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property LM40_c17_Acc() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_055.LM40_c17_AccColumn), Me.dt740_055.LM40_c17_AccColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_055.LM40_c17_AccColumn), value, Me.dt740_055.LM40_c17_AccColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property LM40_c17_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_055.LM40_c17_AccColumn), Me.dt740_055.LM40_c17_AccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property LM40_c40_Acc() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_055.LM40_c40_AccColumn), Me.dt740_055.LM40_c40_AccColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_055.LM40_c40_AccColumn), value, Me.dt740_055.LM40_c40_AccColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property LM40_c40_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_055.LM40_c40_AccColumn), Me.dt740_055.LM40_c40_AccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property S37_c10_Acc() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_055.S37_c10_AccColumn), Me.dt740_055.S37_c10_AccColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_055.S37_c10_AccColumn), value, Me.dt740_055.S37_c10_AccColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property S37_c10_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_055.S37_c10_AccColumn), Me.dt740_055.S37_c10_AccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property H_S37_Acc() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_055.H_S37_AccColumn), Me.dt740_055.H_S37_AccColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_055.H_S37_AccColumn), value, Me.dt740_055.H_S37_AccColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property H_S37_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_055.H_S37_AccColumn), Me.dt740_055.H_S37_AccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property RedEsIA_Acc() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_055.RedEsIA_AccColumn), Me.dt740_055.RedEsIA_AccColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_055.RedEsIA_AccColumn), value, Me.dt740_055.RedEsIA_AccColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property RedEsIA_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_055.RedEsIA_AccColumn), Me.dt740_055.RedEsIA_AccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property PerEsIA_Acc() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_055.PerEsIA_AccColumn), Me.dt740_055.PerEsIA_AccColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_055.PerEsIA_AccColumn), value, Me.dt740_055.PerEsIA_AccColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property PerEsIA_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_055.PerEsIA_AccColumn), Me.dt740_055.PerEsIA_AccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property ProventiM35_Acc() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_055.ProventiM35_AccColumn), Me.dt740_055.ProventiM35_AccColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_055.ProventiM35_AccColumn), value, Me.dt740_055.ProventiM35_AccColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property ProventiM35_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_055.ProventiM35_AccColumn), Me.dt740_055.ProventiM35_AccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property SpeseM35_Acc() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_055.SpeseM35_AccColumn), Me.dt740_055.SpeseM35_AccColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_055.SpeseM35_AccColumn), value, Me.dt740_055.SpeseM35_AccColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property SpeseM35_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_055.SpeseM35_AccColumn), Me.dt740_055.SpeseM35_AccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property N15_Acc() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_055.N15_AccColumn), Me.dt740_055.N15_AccColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_055.N15_AccColumn), value, Me.dt740_055.N15_AccColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property N15_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_055.N15_AccColumn), Me.dt740_055.N15_AccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property N21RP80_Acc() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_055.N21RP80_AccColumn), Me.dt740_055.N21RP80_AccColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_055.N21RP80_AccColumn), value, Me.dt740_055.N21RP80_AccColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property N21RP80_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_055.N21RP80_AccColumn), Me.dt740_055.N21RP80_AccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property N21Detrazione_Acc() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_055.N21Detrazione_AccColumn), Me.dt740_055.N21Detrazione_AccColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_055.N21Detrazione_AccColumn), value, Me.dt740_055.N21Detrazione_AccColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property N21Detrazione_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_055.N21Detrazione_AccColumn), Me.dt740_055.N21Detrazione_AccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property N13Ripc2_Acc() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_055.N13Ripc2_AccColumn), Me.dt740_055.N13Ripc2_AccColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_055.N13Ripc2_AccColumn), value, Me.dt740_055.N13Ripc2_AccColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property N13Ripc2_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_055.N13Ripc2_AccColumn), Me.dt740_055.N13Ripc2_AccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property N13Ripc3_Acc() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_055.N13Ripc3_AccColumn), Me.dt740_055.N13Ripc3_AccColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_055.N13Ripc3_AccColumn), value, Me.dt740_055.N13Ripc3_AccColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property N13Ripc3_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_055.N13Ripc3_AccColumn), Me.dt740_055.N13Ripc3_AccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property N13Ripc4_Acc() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_055.N13Ripc4_AccColumn), Me.dt740_055.N13Ripc4_AccColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_055.N13Ripc4_AccColumn), value, Me.dt740_055.N13Ripc4_AccColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property N13Ripc4_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_055.N13Ripc4_AccColumn), Me.dt740_055.N13Ripc4_AccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property N13Ripc5_Acc() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_055.N13Ripc5_AccColumn), Me.dt740_055.N13Ripc5_AccColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_055.N13Ripc5_AccColumn), value, Me.dt740_055.N13Ripc5_AccColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property N13Ripc5_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_055.N13Ripc5_AccColumn), Me.dt740_055.N13Ripc5_AccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property N13Ripc6_Acc() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_055.N13Ripc6_AccColumn), Me.dt740_055.N13Ripc6_AccColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_055.N13Ripc6_AccColumn), value, Me.dt740_055.N13Ripc6_AccColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property N13Ripc6_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_055.N13Ripc6_AccColumn), Me.dt740_055.N13Ripc6_AccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property N13Ripc7_Acc() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_055.N13Ripc7_AccColumn), Me.dt740_055.N13Ripc7_AccColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_055.N13Ripc7_AccColumn), value, Me.dt740_055.N13Ripc7_AccColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property N13Ripc7_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_055.N13Ripc7_AccColumn), Me.dt740_055.N13Ripc7_AccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property N13Ripc8_Acc() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_055.N13Ripc8_AccColumn), Me.dt740_055.N13Ripc8_AccColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_055.N13Ripc8_AccColumn), value, Me.dt740_055.N13Ripc8_AccColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property N13Ripc8_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_055.N13Ripc8_AccColumn), Me.dt740_055.N13Ripc8_AccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property ProventiRH_Acc() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_055.ProventiRH_AccColumn), Me.dt740_055.ProventiRH_AccColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_055.ProventiRH_AccColumn), value, Me.dt740_055.ProventiRH_AccColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property ProventiRH_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_055.ProventiRH_AccColumn), Me.dt740_055.ProventiRH_AccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property ProventiTot_Acc() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_055.ProventiTot_AccColumn), Me.dt740_055.ProventiTot_AccColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_055.ProventiTot_AccColumn), value, Me.dt740_055.ProventiTot_AccColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property ProventiTot_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_055.ProventiTot_AccColumn), Me.dt740_055.ProventiTot_AccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N20c1_Acc() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_055.N20c1_AccColumn), Me.dt740_055.N20c1_AccColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_055.N20c1_AccColumn), value, Me.dt740_055.N20c1_AccColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
