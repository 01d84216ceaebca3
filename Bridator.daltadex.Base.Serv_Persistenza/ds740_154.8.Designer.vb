Option Strict Off
Option Explicit On

Partial Public Class ds740_154
	Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _740_154Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Public ReadOnly Property C_Cos15_07(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.C_Cos15_07Column), Me.dt740_154.C_Cos15_07Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C_Spe15_07() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.C_Spe15_07Column), Me.dt740_154.C_Spe15_07Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_154.C_Spe15_07Column), value, Me.dt740_154.C_Spe15_07Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C_Spe15_07(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.C_Spe15_07Column), Me.dt740_154.C_Spe15_07Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C_Ded15_07() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.C_Ded15_07Column), Me.dt740_154.C_Ded15_07Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_154.C_Ded15_07Column), value, Me.dt740_154.C_Ded15_07Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C_Ded15_07(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.C_Ded15_07Column), Me.dt740_154.C_Ded15_07Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C_Res15_07() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.C_Res15_07Column), Me.dt740_154.C_Res15_07Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_154.C_Res15_07Column), value, Me.dt740_154.C_Res15_07Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C_Res15_07(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.C_Res15_07Column), Me.dt740_154.C_Res15_07Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C_Cos25_07() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.C_Cos25_07Column), Me.dt740_154.C_Cos25_07Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_154.C_Cos25_07Column), value, Me.dt740_154.C_Cos25_07Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C_Cos25_07(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.C_Cos25_07Column), Me.dt740_154.C_Cos25_07Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C_Spe25_07() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.C_Spe25_07Column), Me.dt740_154.C_Spe25_07Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_154.C_Spe25_07Column), value, Me.dt740_154.C_Spe25_07Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C_Spe25_07(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.C_Spe25_07Column), Me.dt740_154.C_Spe25_07Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C_Ded25_07() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.C_Ded25_07Column), Me.dt740_154.C_Ded25_07Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_154.C_Ded25_07Column), value, Me.dt740_154.C_Ded25_07Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C_Ded25_07(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.C_Ded25_07Column), Me.dt740_154.C_Ded25_07Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C_Res25_07() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.C_Res25_07Column), Me.dt740_154.C_Res25_07Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_154.C_Res25_07Column), value, Me.dt740_154.C_Res25_07Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C_Res25_07(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.C_Res25_07Column), Me.dt740_154.C_Res25_07Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C_Cos5_08() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.C_Cos5_08Column), Me.dt740_154.C_Cos5_08Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_154.C_Cos5_08Column), value, Me.dt740_154.C_Cos5_08Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C_Cos5_08(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.C_Cos5_08Column), Me.dt740_154.C_Cos5_08Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C_Spe5_08() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.C_Spe5_08Column), Me.dt740_154.C_Spe5_08Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_154.C_Spe5_08Column), value, Me.dt740_154.C_Spe5_08Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C_Spe5_08(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.C_Spe5_08Column), Me.dt740_154.C_Spe5_08Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C_Ded5_08() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.C_Ded5_08Column), Me.dt740_154.C_Ded5_08Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_154.C_Ded5_08Column), value, Me.dt740_154.C_Ded5_08Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C_Ded5_08(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.C_Ded5_08Column), Me.dt740_154.C_Ded5_08Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C_Res5_08() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.C_Res5_08Column), Me.dt740_154.C_Res5_08Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_154.C_Res5_08Column), value, Me.dt740_154.C_Res5_08Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C_Res5_08(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.C_Res5_08Column), Me.dt740_154.C_Res5_08Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C_Cos11_08() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.C_Cos11_08Column), Me.dt740_154.C_Cos11_08Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_154.C_Cos11_08Column), value, Me.dt740_154.C_Cos11_08Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C_Cos11_08(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.C_Cos11_08Column), Me.dt740_154.C_Cos11_08Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C_Spe11_08() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.C_Spe11_08Column), Me.dt740_154.C_Spe11_08Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_154.C_Spe11_08Column), value, Me.dt740_154.C_Spe11_08Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C_Spe11_08(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.C_Spe11_08Column), Me.dt740_154.C_Spe11_08Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C_Ded11_08() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.C_Ded11_08Column), Me.dt740_154.C_Ded11_08Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_154.C_Ded11_08Column), value, Me.dt740_154.C_Ded11_08Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C_Ded11_08(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.C_Ded11_08Column), Me.dt740_154.C_Ded11_08Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C_Res11_08() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.C_Res11_08Column), Me.dt740_154.C_Res11_08Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_154.C_Res11_08Column), value, Me.dt740_154.C_Res11_08Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C_Res11_08(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.C_Res11_08Column), Me.dt740_154.C_Res11_08Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C_Cos15_08() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.C_Cos15_08Column), Me.dt740_154.C_Cos15_08Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_154.C_Cos15_08Column), value, Me.dt740_154.C_Cos15_08Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C_Cos15_08(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.C_Cos15_08Column), Me.dt740_154.C_Cos15_08Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C_Spe15_08() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.C_Spe15_08Column), Me.dt740_154.C_Spe15_08Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_154.C_Spe15_08Column), value, Me.dt740_154.C_Spe15_08Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C_Spe15_08(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.C_Spe15_08Column), Me.dt740_154.C_Spe15_08Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C_Ded15_08() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.C_Ded15_08Column), Me.dt740_154.C_Ded15_08Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_154.C_Ded15_08Column), value, Me.dt740_154.C_Ded15_08Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C_Ded15_08(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.C_Ded15_08Column), Me.dt740_154.C_Ded15_08Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C_Res15_08() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.C_Res15_08Column), Me.dt740_154.C_Res15_08Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_154.C_Res15_08Column), value, Me.dt740_154.C_Res15_08Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C_Res15_08(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.C_Res15_08Column), Me.dt740_154.C_Res15_08Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C_Cos25_08() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.C_Cos25_08Column), Me.dt740_154.C_Cos25_08Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_154.C_Cos25_08Column), value, Me.dt740_154.C_Cos25_08Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C_Cos25_08(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.C_Cos25_08Column), Me.dt740_154.C_Cos25_08Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C_Spe25_08() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.C_Spe25_08Column), Me.dt740_154.C_Spe25_08Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_154.C_Spe25_08Column), value, Me.dt740_154.C_Spe25_08Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C_Spe25_08(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.C_Spe25_08Column), Me.dt740_154.C_Spe25_08Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C_Ded25_08() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.C_Ded25_08Column), Me.dt740_154.C_Ded25_08Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_154.C_Ded25_08Column), value, Me.dt740_154.C_Ded25_08Column.ColumnName)
            End Set
        End Property

    End Class

End Class
