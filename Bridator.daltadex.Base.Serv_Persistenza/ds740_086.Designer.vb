Partial Public Class ds740_086
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_086Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Private dt740_086 As _740_086DataTable
        
        Public Property A_NumTotQuaComp() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_086.A_NumTotQuaCompColumn), Me.dt740_086.A_NumTotQuaCompColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_086.A_NumTotQuaCompColumn), value, Me.dt740_086.A_NumTotQuaCompColumn.ColumnName)
            End Set
        End Property
        
        Public Property A_Tariffa() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_086.A_TariffaColumn), Me.dt740_086.A_TariffaColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_086.A_TariffaColumn), value, Me.dt740_086.A_TariffaColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property A_Tariffa(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_086.A_TariffaColumn), Me.dt740_086.A_TariffaColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property A_Compenso() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_086.A_CompensoColumn), Me.dt740_086.A_CompensoColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_086.A_CompensoColumn), value, Me.dt740_086.A_CompensoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property A_Compenso(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_086.A_CompensoColumn), Me.dt740_086.A_CompensoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property A_BarQuoImmCS() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_086.A_BarQuoImmCSColumn), Me.dt740_086.A_BarQuoImmCSColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_086.A_BarQuoImmCSColumn), value, Me.dt740_086.A_BarQuoImmCSColumn.ColumnName)
            End Set
        End Property
        
        Public Property A_ImpQuoImmCS() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_086.A_ImpQuoImmCSColumn), Me.dt740_086.A_ImpQuoImmCSColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_086.A_ImpQuoImmCSColumn), value, Me.dt740_086.A_ImpQuoImmCSColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property A_ImpQuoImmCS(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_086.A_ImpQuoImmCSColumn), Me.dt740_086.A_ImpQuoImmCSColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property A_ImpQuoStudi() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_086.A_ImpQuoStudiColumn), Me.dt740_086.A_ImpQuoStudiColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_086.A_ImpQuoStudiColumn), value, Me.dt740_086.A_ImpQuoStudiColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property A_ImpQuoStudi(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_086.A_ImpQuoStudiColumn), Me.dt740_086.A_ImpQuoStudiColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property A_Scelta2() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_086.A_Scelta2Column), Me.dt740_086.A_Scelta2Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_086.A_Scelta2Column), value, Me.dt740_086.A_Scelta2Column.ColumnName)
            End Set
        End Property
        
        Public Property A_Scelta5() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_086.A_Scelta5Column), Me.dt740_086.A_Scelta5Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_086.A_Scelta5Column), value, Me.dt740_086.A_Scelta5Column.ColumnName)
            End Set
        End Property
        
        Public Property A_Scelta8() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_086.A_Scelta8Column), Me.dt740_086.A_Scelta8Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_086.A_Scelta8Column), value, Me.dt740_086.A_Scelta8Column.ColumnName)
            End Set
        End Property
        
        Public Property A_CompensoScelta258() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_086.A_CompensoScelta258Column), Me.dt740_086.A_CompensoScelta258Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_086.A_CompensoScelta258Column), value, Me.dt740_086.A_CompensoScelta258Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property A_CompensoScelta258(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_086.A_CompensoScelta258Column), Me.dt740_086.A_CompensoScelta258Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property A_ImpQuoInvioDicRed() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_086.A_ImpQuoInvioDicRedColumn), Me.dt740_086.A_ImpQuoInvioDicRedColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_086.A_ImpQuoInvioDicRedColumn), value, Me.dt740_086.A_ImpQuoInvioDicRedColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property A_ImpQuoInvioDicRed(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_086.A_ImpQuoInvioDicRedColumn), Me.dt740_086.A_ImpQuoInvioDicRedColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property A_ImpQuoLM() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_086.A_ImpQuoLMColumn), Me.dt740_086.A_ImpQuoLMColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_086.A_ImpQuoLMColumn), value, Me.dt740_086.A_ImpQuoLMColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property A_ImpQuoLM(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_086.A_ImpQuoLMColumn), Me.dt740_086.A_ImpQuoLMColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property A_ImpQuoRF() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_086.A_ImpQuoRFColumn), Me.dt740_086.A_ImpQuoRFColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_086.A_ImpQuoRFColumn), value, Me.dt740_086.A_ImpQuoRFColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property A_ImpQuoRF(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_086.A_ImpQuoRFColumn), Me.dt740_086.A_ImpQuoRFColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property A_IrpefIAcc() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_086.A_IrpefIAccColumn), Me.dt740_086.A_IrpefIAccColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_086.A_IrpefIAccColumn), value, Me.dt740_086.A_IrpefIAccColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property A_IrpefIAcc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_086.A_IrpefIAccColumn), Me.dt740_086.A_IrpefIAccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property A_IrpefIIAcc() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_086.A_IrpefIIAccColumn), Me.dt740_086.A_IrpefIIAccColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_086.A_IrpefIIAccColumn), value, Me.dt740_086.A_IrpefIIAccColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property A_IrpefIIAcc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_086.A_IrpefIIAccColumn), Me.dt740_086.A_IrpefIIAccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property A_CedSeccaIAcc() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_086.A_CedSeccaIAccColumn), Me.dt740_086.A_CedSeccaIAccColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_086.A_CedSeccaIAccColumn), value, Me.dt740_086.A_CedSeccaIAccColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property A_CedSeccaIAcc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_086.A_CedSeccaIAccColumn), Me.dt740_086.A_CedSeccaIAccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property A_CedSeccaIIAcc() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_086.A_CedSeccaIIAccColumn), Me.dt740_086.A_CedSeccaIIAccColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_086.A_CedSeccaIIAccColumn), value, Me.dt740_086.A_CedSeccaIIAccColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property A_CedSeccaIIAcc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_086.A_CedSeccaIIAccColumn), Me.dt740_086.A_CedSeccaIIAccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property A_LMIAcc() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_086.A_LMIAccColumn), Me.dt740_086.A_LMIAccColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_086.A_LMIAccColumn), value, Me.dt740_086.A_LMIAccColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property A_LMIAcc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_086.A_LMIAccColumn), Me.dt740_086.A_LMIAccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property A_LMIIAcc() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_086.A_LMIIAccColumn), Me.dt740_086.A_LMIIAccColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_086.A_LMIIAccColumn), value, Me.dt740_086.A_LMIIAccColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property A_LMIIAcc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_086.A_LMIIAccColumn), Me.dt740_086.A_LMIIAccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property A_EticaIAcc() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_086.A_EticaIAccColumn), Me.dt740_086.A_EticaIAccColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_086.A_EticaIAccColumn), value, Me.dt740_086.A_EticaIAccColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property A_EticaIAcc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_086.A_EticaIAccColumn), Me.dt740_086.A_EticaIAccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property A_EticaIIAcc() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_086.A_EticaIIAccColumn), Me.dt740_086.A_EticaIIAccColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_086.A_EticaIIAccColumn), value, Me.dt740_086.A_EticaIIAccColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property A_EticaIIAcc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_086.A_EticaIIAccColumn), Me.dt740_086.A_EticaIIAccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property A_RMIAcc() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_086.A_RMIAccColumn), Me.dt740_086.A_RMIAccColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_086.A_RMIAccColumn), value, Me.dt740_086.A_RMIAccColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property A_RMIAcc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_086.A_RMIAccColumn), Me.dt740_086.A_RMIAccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property A_RMIIAcc() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_086.A_RMIIAccColumn), Me.dt740_086.A_RMIIAccColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_086.A_RMIIAccColumn), value, Me.dt740_086.A_RMIIAccColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property A_RMIIAcc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_086.A_RMIIAccColumn), Me.dt740_086.A_RMIIAccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property A_RMXVII_IAcc() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_086.A_RMXVII_IAccColumn), Me.dt740_086.A_RMXVII_IAccColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_086.A_RMXVII_IAccColumn), value, Me.dt740_086.A_RMXVII_IAccColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
