Partial Public Class ds740_154
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_154Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public ReadOnly Property C_Ded25_08(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_154.C_Ded25_08Column), Me.dt740_154.C_Ded25_08Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property C_Res25_08() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_154.C_Res25_08Column), Me.dt740_154.C_Res25_08Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_154.C_Res25_08Column), value, Me.dt740_154.C_Res25_08Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property C_Res25_08(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_154.C_Res25_08Column), Me.dt740_154.C_Res25_08Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property C_Cos5_09() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_154.C_Cos5_09Column), Me.dt740_154.C_Cos5_09Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_154.C_Cos5_09Column), value, Me.dt740_154.C_Cos5_09Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property C_Cos5_09(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_154.C_Cos5_09Column), Me.dt740_154.C_Cos5_09Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property C_Spe5_09() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_154.C_Spe5_09Column), Me.dt740_154.C_Spe5_09Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_154.C_Spe5_09Column), value, Me.dt740_154.C_Spe5_09Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property C_Spe5_09(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_154.C_Spe5_09Column), Me.dt740_154.C_Spe5_09Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property C_Ded5_09() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_154.C_Ded5_09Column), Me.dt740_154.C_Ded5_09Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_154.C_Ded5_09Column), value, Me.dt740_154.C_Ded5_09Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property C_Ded5_09(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_154.C_Ded5_09Column), Me.dt740_154.C_Ded5_09Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property C_Res5_09() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_154.C_Res5_09Column), Me.dt740_154.C_Res5_09Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_154.C_Res5_09Column), value, Me.dt740_154.C_Res5_09Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property C_Res5_09(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_154.C_Res5_09Column), Me.dt740_154.C_Res5_09Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property C_Cos11_09() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_154.C_Cos11_09Column), Me.dt740_154.C_Cos11_09Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_154.C_Cos11_09Column), value, Me.dt740_154.C_Cos11_09Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property C_Cos11_09(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_154.C_Cos11_09Column), Me.dt740_154.C_Cos11_09Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property C_Spe11_09() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_154.C_Spe11_09Column), Me.dt740_154.C_Spe11_09Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_154.C_Spe11_09Column), value, Me.dt740_154.C_Spe11_09Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property C_Spe11_09(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_154.C_Spe11_09Column), Me.dt740_154.C_Spe11_09Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property C_Ded11_09() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_154.C_Ded11_09Column), Me.dt740_154.C_Ded11_09Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_154.C_Ded11_09Column), value, Me.dt740_154.C_Ded11_09Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property C_Ded11_09(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_154.C_Ded11_09Column), Me.dt740_154.C_Ded11_09Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property C_Res11_09() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_154.C_Res11_09Column), Me.dt740_154.C_Res11_09Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_154.C_Res11_09Column), value, Me.dt740_154.C_Res11_09Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property C_Res11_09(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_154.C_Res11_09Column), Me.dt740_154.C_Res11_09Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property C_Cos15_09() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_154.C_Cos15_09Column), Me.dt740_154.C_Cos15_09Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_154.C_Cos15_09Column), value, Me.dt740_154.C_Cos15_09Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property C_Cos15_09(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_154.C_Cos15_09Column), Me.dt740_154.C_Cos15_09Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property C_Spe15_09() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_154.C_Spe15_09Column), Me.dt740_154.C_Spe15_09Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_154.C_Spe15_09Column), value, Me.dt740_154.C_Spe15_09Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property C_Spe15_09(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_154.C_Spe15_09Column), Me.dt740_154.C_Spe15_09Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property C_Ded15_09() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_154.C_Ded15_09Column), Me.dt740_154.C_Ded15_09Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_154.C_Ded15_09Column), value, Me.dt740_154.C_Ded15_09Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property C_Ded15_09(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_154.C_Ded15_09Column), Me.dt740_154.C_Ded15_09Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property C_Res15_09() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_154.C_Res15_09Column), Me.dt740_154.C_Res15_09Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_154.C_Res15_09Column), value, Me.dt740_154.C_Res15_09Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property C_Res15_09(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_154.C_Res15_09Column), Me.dt740_154.C_Res15_09Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property C_Cos25_09() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_154.C_Cos25_09Column), Me.dt740_154.C_Cos25_09Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_154.C_Cos25_09Column), value, Me.dt740_154.C_Cos25_09Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property C_Cos25_09(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_154.C_Cos25_09Column), Me.dt740_154.C_Cos25_09Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property C_Spe25_09() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_154.C_Spe25_09Column), Me.dt740_154.C_Spe25_09Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_154.C_Spe25_09Column), value, Me.dt740_154.C_Spe25_09Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property C_Spe25_09(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_154.C_Spe25_09Column), Me.dt740_154.C_Spe25_09Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property C_Ded25_09() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_154.C_Ded25_09Column), Me.dt740_154.C_Ded25_09Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_154.C_Ded25_09Column), value, Me.dt740_154.C_Ded25_09Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property C_Ded25_09(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_154.C_Ded25_09Column), Me.dt740_154.C_Ded25_09Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property C_Res25_09() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_154.C_Res25_09Column), Me.dt740_154.C_Res25_09Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_154.C_Res25_09Column), value, Me.dt740_154.C_Res25_09Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property C_Res25_09(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_154.C_Res25_09Column), Me.dt740_154.C_Res25_09Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property C_Cos5_10() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_154.C_Cos5_10Column), Me.dt740_154.C_Cos5_10Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_154.C_Cos5_10Column), value, Me.dt740_154.C_Cos5_10Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property C_Cos5_10(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_154.C_Cos5_10Column), Me.dt740_154.C_Cos5_10Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property C_Spe5_10() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_154.C_Spe5_10Column), Me.dt740_154.C_Spe5_10Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_154.C_Spe5_10Column), value, Me.dt740_154.C_Spe5_10Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property C_Spe5_10(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_154.C_Spe5_10Column), Me.dt740_154.C_Spe5_10Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property C_Ded5_10() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_154.C_Ded5_10Column), Me.dt740_154.C_Ded5_10Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_154.C_Ded5_10Column), value, Me.dt740_154.C_Ded5_10Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property C_Ded5_10(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_154.C_Ded5_10Column), Me.dt740_154.C_Ded5_10Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property C_Res5_10() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_154.C_Res5_10Column), Me.dt740_154.C_Res5_10Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_154.C_Res5_10Column), value, Me.dt740_154.C_Res5_10Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property C_Res5_10(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_154.C_Res5_10Column), Me.dt740_154.C_Res5_10Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property C_Cos11_10() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_154.C_Cos11_10Column), Me.dt740_154.C_Cos11_10Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_154.C_Cos11_10Column), value, Me.dt740_154.C_Cos11_10Column.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
