Option Strict Off
Option Explicit On

Partial Public Class ds740_154
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _740_154Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Public ReadOnly Property C_Ded5_06(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_154.C_Ded5_06Column), dt740_154.C_Ded5_06Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C_Res5_06() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_154.C_Res5_06Column), dt740_154.C_Res5_06Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(dt740_154.C_Res5_06Column), value, dt740_154.C_Res5_06Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C_Res5_06(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_154.C_Res5_06Column), dt740_154.C_Res5_06Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C_Cos11_06() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_154.C_Cos11_06Column), dt740_154.C_Cos11_06Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(dt740_154.C_Cos11_06Column), value, dt740_154.C_Cos11_06Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C_Cos11_06(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_154.C_Cos11_06Column), dt740_154.C_Cos11_06Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C_Spe11_06() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_154.C_Spe11_06Column), dt740_154.C_Spe11_06Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(dt740_154.C_Spe11_06Column), value, dt740_154.C_Spe11_06Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C_Spe11_06(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_154.C_Spe11_06Column), dt740_154.C_Spe11_06Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C_Ded11_06() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_154.C_Ded11_06Column), dt740_154.C_Ded11_06Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(dt740_154.C_Ded11_06Column), value, dt740_154.C_Ded11_06Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C_Ded11_06(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_154.C_Ded11_06Column), dt740_154.C_Ded11_06Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C_Res11_06() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_154.C_Res11_06Column), dt740_154.C_Res11_06Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(dt740_154.C_Res11_06Column), value, dt740_154.C_Res11_06Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C_Res11_06(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_154.C_Res11_06Column), dt740_154.C_Res11_06Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C_Cos15_06() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_154.C_Cos15_06Column), dt740_154.C_Cos15_06Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(dt740_154.C_Cos15_06Column), value, dt740_154.C_Cos15_06Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C_Cos15_06(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_154.C_Cos15_06Column), dt740_154.C_Cos15_06Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C_Spe15_06() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_154.C_Spe15_06Column), dt740_154.C_Spe15_06Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(dt740_154.C_Spe15_06Column), value, dt740_154.C_Spe15_06Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C_Spe15_06(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_154.C_Spe15_06Column), dt740_154.C_Spe15_06Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C_Ded15_06() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_154.C_Ded15_06Column), dt740_154.C_Ded15_06Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(dt740_154.C_Ded15_06Column), value, dt740_154.C_Ded15_06Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C_Ded15_06(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_154.C_Ded15_06Column), dt740_154.C_Ded15_06Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C_Res15_06() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_154.C_Res15_06Column), dt740_154.C_Res15_06Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(dt740_154.C_Res15_06Column), value, dt740_154.C_Res15_06Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C_Res15_06(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_154.C_Res15_06Column), dt740_154.C_Res15_06Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C_Cos25_06() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_154.C_Cos25_06Column), dt740_154.C_Cos25_06Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(dt740_154.C_Cos25_06Column), value, dt740_154.C_Cos25_06Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C_Cos25_06(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_154.C_Cos25_06Column), dt740_154.C_Cos25_06Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C_Spe25_06() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_154.C_Spe25_06Column), dt740_154.C_Spe25_06Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(dt740_154.C_Spe25_06Column), value, dt740_154.C_Spe25_06Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C_Spe25_06(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_154.C_Spe25_06Column), dt740_154.C_Spe25_06Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C_Ded25_06() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_154.C_Ded25_06Column), dt740_154.C_Ded25_06Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(dt740_154.C_Ded25_06Column), value, dt740_154.C_Ded25_06Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C_Ded25_06(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_154.C_Ded25_06Column), dt740_154.C_Ded25_06Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C_Res25_06() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_154.C_Res25_06Column), dt740_154.C_Res25_06Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(dt740_154.C_Res25_06Column), value, dt740_154.C_Res25_06Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C_Res25_06(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_154.C_Res25_06Column), dt740_154.C_Res25_06Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C_Cos5_07() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_154.C_Cos5_07Column), dt740_154.C_Cos5_07Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(dt740_154.C_Cos5_07Column), value, dt740_154.C_Cos5_07Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C_Cos5_07(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_154.C_Cos5_07Column), dt740_154.C_Cos5_07Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C_Spe5_07() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_154.C_Spe5_07Column), dt740_154.C_Spe5_07Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(dt740_154.C_Spe5_07Column), value, dt740_154.C_Spe5_07Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C_Spe5_07(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_154.C_Spe5_07Column), dt740_154.C_Spe5_07Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C_Ded5_07() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_154.C_Ded5_07Column), dt740_154.C_Ded5_07Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(dt740_154.C_Ded5_07Column), value, dt740_154.C_Ded5_07Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C_Ded5_07(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_154.C_Ded5_07Column), dt740_154.C_Ded5_07Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C_Res5_07() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_154.C_Res5_07Column), dt740_154.C_Res5_07Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(dt740_154.C_Res5_07Column), value, dt740_154.C_Res5_07Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C_Res5_07(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_154.C_Res5_07Column), dt740_154.C_Res5_07Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C_Cos11_07() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_154.C_Cos11_07Column), dt740_154.C_Cos11_07Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(dt740_154.C_Cos11_07Column), value, dt740_154.C_Cos11_07Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C_Cos11_07(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_154.C_Cos11_07Column), dt740_154.C_Cos11_07Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C_Spe11_07() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_154.C_Spe11_07Column), dt740_154.C_Spe11_07Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(dt740_154.C_Spe11_07Column), value, dt740_154.C_Spe11_07Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C_Spe11_07(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_154.C_Spe11_07Column), dt740_154.C_Spe11_07Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C_Ded11_07() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_154.C_Ded11_07Column), dt740_154.C_Ded11_07Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(dt740_154.C_Ded11_07Column), value, dt740_154.C_Ded11_07Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C_Ded11_07(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_154.C_Ded11_07Column), dt740_154.C_Ded11_07Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C_Res11_07() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_154.C_Res11_07Column), dt740_154.C_Res11_07Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(dt740_154.C_Res11_07Column), value, dt740_154.C_Res11_07Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C_Res11_07(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_154.C_Res11_07Column), dt740_154.C_Res11_07Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C_Cos15_07() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_154.C_Cos15_07Column), dt740_154.C_Cos15_07Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(dt740_154.C_Cos15_07Column), value, dt740_154.C_Cos15_07Column.ColumnName)
            End Set
        End Property

    End Class

End Class
