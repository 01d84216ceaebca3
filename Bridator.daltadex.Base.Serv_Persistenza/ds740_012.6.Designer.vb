Option Explicit On
Option Strict On

Partial Public Class ds740_012
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
  
    Partial Public Class _740_012Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property SostQ5 As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.SostQ5Column), Me.dt740_012.SostQ5Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_012.SostQ5Column), value, Me.dt740_012.SostQ5Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SostQ5(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.SostQ5Column), Me.dt740_012.SostQ5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property SostQ14 As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.SostQ14Column), Me.dt740_012.SostQ14Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_012.SostQ14Column), value, Me.dt740_012.SostQ14Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SostQ14(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.SostQ14Column), Me.dt740_012.SostQ14Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property PlusvTR5 As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.PlusvTR5Column), Me.dt740_012.PlusvTR5Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_012.PlusvTR5Column), value, Me.dt740_012.PlusvTR5Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PlusvTR5(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.PlusvTR5Column), Me.dt740_012.PlusvTR5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property IAccRM_IIC As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.IAccRM_IICColumn), Me.dt740_012.IAccRM_IICColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_012.IAccRM_IICColumn), value, Me.dt740_012.IAccRM_IICColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property IAccRM_IIC(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.IAccRM_IICColumn), Me.dt740_012.IAccRM_IICColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property SostCPBCP1 As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.SostCPBCP1Column), Me.dt740_012.SostCPBCP1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_012.SostCPBCP1Column), value, Me.dt740_012.SostCPBCP1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SostCPBCP1(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.SostCPBCP1Column), Me.dt740_012.SostCPBCP1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property SostCPBCP3 As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.SostCPBCP3Column), Me.dt740_012.SostCPBCP3Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_012.SostCPBCP3Column), value, Me.dt740_012.SostCPBCP3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SostCPBCP3(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.SostCPBCP3Column), Me.dt740_012.SostCPBCP3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property SostCPBTot As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.SostCPBTotColumn), Me.dt740_012.SostCPBTotColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_012.SostCPBTotColumn), value, Me.dt740_012.SostCPBTotColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SostCPBTot(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.SostCPBTotColumn), Me.dt740_012.SostCPBTotColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property SostForfCPBTot As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.SostForfCPBTotColumn), Me.dt740_012.SostForfCPBTotColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_012.SostForfCPBTotColumn), value, Me.dt740_012.SostForfCPBTotColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SostForfCPBTot(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.SostForfCPBTotColumn), Me.dt740_012.SostForfCPBTotColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Acc20_RM As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.Acc20_RMColumn), Me.dt740_012.Acc20_RMColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_012.Acc20_RMColumn), value, Me.dt740_012.Acc20_RMColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Acc20_RM(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.Acc20_RMColumn), Me.dt740_012.Acc20_RMColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Acc20_TR As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.Acc20_TRColumn), Me.dt740_012.Acc20_TRColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_012.Acc20_TRColumn), value, Me.dt740_012.Acc20_TRColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Acc20_TR(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.Acc20_TRColumn), Me.dt740_012.Acc20_TRColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Acc20 As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.Acc20Column), Me.dt740_012.Acc20Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_012.Acc20Column), value, Me.dt740_012.Acc20Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Acc20(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.Acc20Column), Me.dt740_012.Acc20Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpostaM As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.ImpostaMColumn), Me.dt740_012.ImpostaMColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_012.ImpostaMColumn), value, Me.dt740_012.ImpostaMColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpostaM(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.ImpostaMColumn), Me.dt740_012.ImpostaMColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpostaAddM As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.ImpostaAddMColumn), Me.dt740_012.ImpostaAddMColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_012.ImpostaAddMColumn), value, Me.dt740_012.ImpostaAddMColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpostaAddM(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.ImpostaAddMColumn), Me.dt740_012.ImpostaAddMColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpM35 As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.ImpM35Column), Me.dt740_012.ImpM35Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_012.ImpM35Column), value, Me.dt740_012.ImpM35Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpM35(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.ImpM35Column), Me.dt740_012.ImpM35Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpFrontalieriSviM As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.ImpFrontalieriSviMColumn), Me.dt740_012.ImpFrontalieriSviMColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_012.ImpFrontalieriSviMColumn), value, Me.dt740_012.ImpFrontalieriSviMColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpFrontalieriSviM(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.ImpFrontalieriSviMColumn), Me.dt740_012.ImpFrontalieriSviMColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpM63 As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.ImpM63Column), Me.dt740_012.ImpM63Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_012.ImpM63Column), value, Me.dt740_012.ImpM63Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpM63(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.ImpM63Column), Me.dt740_012.ImpM63Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property SostW6 As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.SostW6Column), Me.dt740_012.SostW6Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_012.SostW6Column), value, Me.dt740_012.SostW6Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SostW6(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.SostW6Column), Me.dt740_012.SostW6Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property SostW6_IAcc As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.SostW6_IAccColumn), Me.dt740_012.SostW6_IAccColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_012.SostW6_IAccColumn), value, Me.dt740_012.SostW6_IAccColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SostW6_IAcc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.SostW6_IAccColumn), Me.dt740_012.SostW6_IAccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property SostW7 As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.SostW7Column), Me.dt740_012.SostW7Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_012.SostW7Column), value, Me.dt740_012.SostW7Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SostW7(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.SostW7Column), Me.dt740_012.SostW7Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property SostW7_IAcc As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.SostW7_IAccColumn), Me.dt740_012.SostW7_IAccColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_012.SostW7_IAccColumn), value, Me.dt740_012.SostW7_IAccColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SostW7_IAcc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.SostW7_IAccColumn), Me.dt740_012.SostW7_IAccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property SostW8 As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.SostW8Column), Me.dt740_012.SostW8Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_012.SostW8Column), value, Me.dt740_012.SostW8Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SostW8(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.SostW8Column), Me.dt740_012.SostW8Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property SostW8_IAcc As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.SostW8_IAccColumn), Me.dt740_012.SostW8_IAccColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_012.SostW8_IAccColumn), value, Me.dt740_012.SostW8_IAccColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SostW8_IAcc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.SostW8_IAccColumn), Me.dt740_012.SostW8_IAccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class
