Partial Public Class ds740_012
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _740_012Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Public ReadOnly Property IIAccContrMin(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_012.IIAccContrMinColumn), Me.dt740_012.IIAccContrMinColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property IIAccDaVers() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_012.IIAccDaVersColumn), Me.dt740_012.IIAccDaVersColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(Me.dt740_012.IIAccDaVersColumn), value, Me.dt740_012.IIAccDaVersColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property IIAccDaVers(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_012.IIAccDaVersColumn), Me.dt740_012.IIAccDaVersColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property SostM37_IIAcc() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_012.SostM37_IIAccColumn), Me.dt740_012.SostM37_IIAccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(Me.dt740_012.SostM37_IIAccColumn), value, Me.dt740_012.SostM37_IIAccColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property SostM37_IIAcc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_012.SostM37_IIAccColumn), Me.dt740_012.SostM37_IIAccColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property SostMX_Nov() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_012.SostMX_NovColumn), Me.dt740_012.SostMX_NovColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(Me.dt740_012.SostMX_NovColumn), value, Me.dt740_012.SostMX_NovColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property SostMX_Nov(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_012.SostMX_NovColumn), Me.dt740_012.SostMX_NovColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property SostT116_2() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_012.SostT116_2Column), Me.dt740_012.SostT116_2Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(Me.dt740_012.SostT116_2Column), value, Me.dt740_012.SostT116_2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property SostT116_2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_012.SostT116_2Column), Me.dt740_012.SostT116_2Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property ImpSost23_Q92_6() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_012.ImpSost23_Q92_6Column), Me.dt740_012.ImpSost23_Q92_6Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(Me.dt740_012.ImpSost23_Q92_6Column), value, Me.dt740_012.ImpSost23_Q92_6Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpSost23_Q92_6(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_012.ImpSost23_Q92_6Column), Me.dt740_012.ImpSost23_Q92_6Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property ImpSost23_Q93_6() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_012.ImpSost23_Q93_6Column), Me.dt740_012.ImpSost23_Q93_6Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(Me.dt740_012.ImpSost23_Q93_6Column), value, Me.dt740_012.ImpSost23_Q93_6Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpSost23_Q93_6(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_012.ImpSost23_Q93_6Column), Me.dt740_012.ImpSost23_Q93_6Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property TotIIAcc() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_012.TotIIAccColumn), Me.dt740_012.TotIIAccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(Me.dt740_012.TotIIAccColumn), value, Me.dt740_012.TotIIAccColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TotIIAcc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_012.TotIIAccColumn), Me.dt740_012.TotIIAccColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property TotCreDimII() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_012.TotCreDimIIColumn), Me.dt740_012.TotCreDimIIColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(Me.dt740_012.TotCreDimIIColumn), value, Me.dt740_012.TotCreDimIIColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TotCreDimII(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_012.TotCreDimIIColumn), Me.dt740_012.TotCreDimIIColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property TotVersII() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_012.TotVersIIColumn), Me.dt740_012.TotVersIIColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(Me.dt740_012.TotVersIIColumn), value, Me.dt740_012.TotVersIIColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TotVersII(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_012.TotVersIIColumn), Me.dt740_012.TotVersIIColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property TotDovuto() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_012.TotDovutoColumn), Me.dt740_012.TotDovutoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(Me.dt740_012.TotDovutoColumn), value, Me.dt740_012.TotDovutoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TotDovuto(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_012.TotDovutoColumn), Me.dt740_012.TotDovutoColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property ImpSost22_Q14_5() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_012.ImpSost22_Q14_5Column), Me.dt740_012.ImpSost22_Q14_5Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(Me.dt740_012.ImpSost22_Q14_5Column), value, Me.dt740_012.ImpSost22_Q14_5Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpSost22_Q14_5(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_012.ImpSost22_Q14_5Column), Me.dt740_012.ImpSost22_Q14_5Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property ImpSost22_Tass_5() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_012.ImpSost22_Tass_5Column), Me.dt740_012.ImpSost22_Tass_5Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(Me.dt740_012.ImpSost22_Tass_5Column), value, Me.dt740_012.ImpSost22_Tass_5Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpSost22_Tass_5(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_012.ImpSost22_Tass_5Column), Me.dt740_012.ImpSost22_Tass_5Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property ImpSost23_Q14_4() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_012.ImpSost23_Q14_4Column), Me.dt740_012.ImpSost23_Q14_4Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(Me.dt740_012.ImpSost23_Q14_4Column), value, Me.dt740_012.ImpSost23_Q14_4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpSost23_Q14_4(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_012.ImpSost23_Q14_4Column), Me.dt740_012.ImpSost23_Q14_4Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property ImpSost23_Q14_5() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_012.ImpSost23_Q14_5Column), Me.dt740_012.ImpSost23_Q14_5Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(Me.dt740_012.ImpSost23_Q14_5Column), value, Me.dt740_012.ImpSost23_Q14_5Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpSost23_Q14_5(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_012.ImpSost23_Q14_5Column), Me.dt740_012.ImpSost23_Q14_5Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property ImpSost23_Tass_4() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_012.ImpSost23_Tass_4Column), Me.dt740_012.ImpSost23_Tass_4Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(Me.dt740_012.ImpSost23_Tass_4Column), value, Me.dt740_012.ImpSost23_Tass_4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpSost23_Tass_4(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_012.ImpSost23_Tass_4Column), Me.dt740_012.ImpSost23_Tass_4Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property ImpSost23_Tass_5() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_012.ImpSost23_Tass_5Column), Me.dt740_012.ImpSost23_Tass_5Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(Me.dt740_012.ImpSost23_Tass_5Column), value, Me.dt740_012.ImpSost23_Tass_5Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpSost23_Tass_5(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_012.ImpSost23_Tass_5Column), Me.dt740_012.ImpSost23_Tass_5Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property ImpSost24_Q14_3() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_012.ImpSost24_Q14_3Column), Me.dt740_012.ImpSost24_Q14_3Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(Me.dt740_012.ImpSost24_Q14_3Column), value, Me.dt740_012.ImpSost24_Q14_3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpSost24_Q14_3(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_012.ImpSost24_Q14_3Column), Me.dt740_012.ImpSost24_Q14_3Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property ImpSost24_Q14_4() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_012.ImpSost24_Q14_4Column), Me.dt740_012.ImpSost24_Q14_4Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(Me.dt740_012.ImpSost24_Q14_4Column), value, Me.dt740_012.ImpSost24_Q14_4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpSost24_Q14_4(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_012.ImpSost24_Q14_4Column), Me.dt740_012.ImpSost24_Q14_4Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property ImpSost24_Q14_5() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_012.ImpSost24_Q14_5Column), Me.dt740_012.ImpSost24_Q14_5Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(Me.dt740_012.ImpSost24_Q14_5Column), value, Me.dt740_012.ImpSost24_Q14_5Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpSost24_Q14_5(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_012.ImpSost24_Q14_5Column), Me.dt740_012.ImpSost24_Q14_5Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property ImpSost24_Q19_3() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_012.ImpSost24_Q19_3Column), Me.dt740_012.ImpSost24_Q19_3Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(Me.dt740_012.ImpSost24_Q19_3Column), value, Me.dt740_012.ImpSost24_Q19_3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpSost24_Q19_3(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_012.ImpSost24_Q19_3Column), Me.dt740_012.ImpSost24_Q19_3Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property ImpSost24_Q19_3_Rid() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_012.ImpSost24_Q19_3_RidColumn), Me.dt740_012.ImpSost24_Q19_3_RidColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(Me.dt740_012.ImpSost24_Q19_3_RidColumn), value, Me.dt740_012.ImpSost24_Q19_3_RidColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpSost24_Q19_3_Rid(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_012.ImpSost24_Q19_3_RidColumn), Me.dt740_012.ImpSost24_Q19_3_RidColumn.ColumnName, bolNegative)
            End Get
        End Property
    End Class

End Class
