Partial Public Class ds740_223
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_223Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Private dt740_223 As _740_223DataTable
        
        Public Property ImpIrpefIIAcc() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.ImpIrpefIIAccColumn), Me.dt740_223.ImpIrpefIIAccColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_223.ImpIrpefIIAccColumn), value, Me.dt740_223.ImpIrpefIIAccColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpIrpefIIAcc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.ImpIrpefIIAccColumn), Me.dt740_223.ImpIrpefIIAccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpCedSeccaIAcc() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.ImpCedSeccaIAccColumn), Me.dt740_223.ImpCedSeccaIAccColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_223.ImpCedSeccaIAccColumn), value, Me.dt740_223.ImpCedSeccaIAccColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpCedSeccaIAcc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.ImpCedSeccaIAccColumn), Me.dt740_223.ImpCedSeccaIAccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpCedSeccaIIAcc() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.ImpCedSeccaIIAccColumn), Me.dt740_223.ImpCedSeccaIIAccColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_223.ImpCedSeccaIIAccColumn), value, Me.dt740_223.ImpCedSeccaIIAccColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpCedSeccaIIAcc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.ImpCedSeccaIIAccColumn), Me.dt740_223.ImpCedSeccaIIAccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpLMIAcc() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.ImpLMIAccColumn), Me.dt740_223.ImpLMIAccColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_223.ImpLMIAccColumn), value, Me.dt740_223.ImpLMIAccColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpLMIAcc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.ImpLMIAccColumn), Me.dt740_223.ImpLMIAccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpLMIIAcc() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.ImpLMIIAccColumn), Me.dt740_223.ImpLMIIAccColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_223.ImpLMIIAccColumn), value, Me.dt740_223.ImpLMIIAccColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpLMIIAcc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.ImpLMIIAccColumn), Me.dt740_223.ImpLMIIAccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpEticaIAcc() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.ImpEticaIAccColumn), Me.dt740_223.ImpEticaIAccColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_223.ImpEticaIAccColumn), value, Me.dt740_223.ImpEticaIAccColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpEticaIAcc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.ImpEticaIAccColumn), Me.dt740_223.ImpEticaIAccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpEticaIIAcc() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.ImpEticaIIAccColumn), Me.dt740_223.ImpEticaIIAccColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_223.ImpEticaIIAccColumn), value, Me.dt740_223.ImpEticaIIAccColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpEticaIIAcc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.ImpEticaIIAccColumn), Me.dt740_223.ImpEticaIIAccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpRMIAcc() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.ImpRMIAccColumn), Me.dt740_223.ImpRMIAccColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_223.ImpRMIAccColumn), value, Me.dt740_223.ImpRMIAccColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpRMIAcc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.ImpRMIAccColumn), Me.dt740_223.ImpRMIAccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpRMIIAcc() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.ImpRMIIAccColumn), Me.dt740_223.ImpRMIIAccColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_223.ImpRMIIAccColumn), value, Me.dt740_223.ImpRMIIAccColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpRMIIAcc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.ImpRMIIAccColumn), Me.dt740_223.ImpRMIIAccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpIVAFEIAcc() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.ImpIVAFEIAccColumn), Me.dt740_223.ImpIVAFEIAccColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_223.ImpIVAFEIAccColumn), value, Me.dt740_223.ImpIVAFEIAccColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpIVAFEIAcc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.ImpIVAFEIAccColumn), Me.dt740_223.ImpIVAFEIAccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpIVAFEIIAcc() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.ImpIVAFEIIAccColumn), Me.dt740_223.ImpIVAFEIIAccColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_223.ImpIVAFEIIAccColumn), value, Me.dt740_223.ImpIVAFEIIAccColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpIVAFEIIAcc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.ImpIVAFEIIAccColumn), Me.dt740_223.ImpIVAFEIIAccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpIVIEIAcc() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.ImpIVIEIAccColumn), Me.dt740_223.ImpIVIEIAccColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_223.ImpIVIEIAccColumn), value, Me.dt740_223.ImpIVIEIAccColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpIVIEIAcc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.ImpIVIEIAccColumn), Me.dt740_223.ImpIVIEIAccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpIVIEIIAcc() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.ImpIVIEIIAccColumn), Me.dt740_223.ImpIVIEIIAccColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_223.ImpIVIEIIAccColumn), value, Me.dt740_223.ImpIVIEIIAccColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpIVIEIIAcc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.ImpIVIEIIAccColumn), Me.dt740_223.ImpIVIEIIAccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N1_Da() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.N1_DaColumn), Me.dt740_223.N1_DaColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_223.N1_DaColumn), value, Me.dt740_223.N1_DaColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N1_Da(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.N1_DaColumn), Me.dt740_223.N1_DaColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N1_A() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.N1_AColumn), Me.dt740_223.N1_AColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_223.N1_AColumn), value, Me.dt740_223.N1_AColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N1_A(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.N1_AColumn), Me.dt740_223.N1_AColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N1_Minimo() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.N1_MinimoColumn), Me.dt740_223.N1_MinimoColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_223.N1_MinimoColumn), value, Me.dt740_223.N1_MinimoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N1_Minimo(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.N1_MinimoColumn), Me.dt740_223.N1_MinimoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N1_Massimo() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.N1_MassimoColumn), Me.dt740_223.N1_MassimoColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_223.N1_MassimoColumn), value, Me.dt740_223.N1_MassimoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N1_Massimo(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.N1_MassimoColumn), Me.dt740_223.N1_MassimoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N1_Perc() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.N1_PercColumn), Me.dt740_223.N1_PercColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_223.N1_PercColumn), value, Me.dt740_223.N1_PercColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N1_Perc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.N1_PercColumn), Me.dt740_223.N1_PercColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N2_Da() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.N2_DaColumn), Me.dt740_223.N2_DaColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_223.N2_DaColumn), value, Me.dt740_223.N2_DaColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N2_Da(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.N2_DaColumn), Me.dt740_223.N2_DaColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N2_A() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.N2_AColumn), Me.dt740_223.N2_AColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_223.N2_AColumn), value, Me.dt740_223.N2_AColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N2_A(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.N2_AColumn), Me.dt740_223.N2_AColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N2_Minimo() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.N2_MinimoColumn), Me.dt740_223.N2_MinimoColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_223.N2_MinimoColumn), value, Me.dt740_223.N2_MinimoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N2_Minimo(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.N2_MinimoColumn), Me.dt740_223.N2_MinimoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N2_Massimo() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.N2_MassimoColumn), Me.dt740_223.N2_MassimoColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_223.N2_MassimoColumn), value, Me.dt740_223.N2_MassimoColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
