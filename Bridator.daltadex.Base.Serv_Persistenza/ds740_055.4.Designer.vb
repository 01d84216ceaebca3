Partial Public Class ds740_055
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _740_055Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Public ReadOnly Property N20c1_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_055.N20c1_AccColumn), Me.dt740_055.N20c1_AccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N20c2_Acc() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_055.N20c2_AccColumn), Me.dt740_055.N20c2_AccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dt740_055.N20c2_AccColumn), value, Me.dt740_055.N20c2_AccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N20c2_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_055.N20c2_AccColumn), Me.dt740_055.N20c2_AccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N30c1_Acc() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_055.N30c1_AccColumn), Me.dt740_055.N30c1_AccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dt740_055.N30c1_AccColumn), value, Me.dt740_055.N30c1_AccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N30c1_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_055.N30c1_AccColumn), Me.dt740_055.N30c1_AccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N30c2_Acc() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_055.N30c2_AccColumn), Me.dt740_055.N30c2_AccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dt740_055.N30c2_AccColumn), value, Me.dt740_055.N30c2_AccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N30c2_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_055.N30c2_AccColumn), Me.dt740_055.N30c2_AccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N30c3_Acc() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_055.N30c3_AccColumn), Me.dt740_055.N30c3_AccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dt740_055.N30c3_AccColumn), value, Me.dt740_055.N30c3_AccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N30c3_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_055.N30c3_AccColumn), Me.dt740_055.N30c3_AccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property HImpQuoRedTer_Acc() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_055.HImpQuoRedTer_AccColumn), Me.dt740_055.HImpQuoRedTer_AccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dt740_055.HImpQuoRedTer_AccColumn), value, Me.dt740_055.HImpQuoRedTer_AccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property HImpQuoRedTer_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_055.HImpQuoRedTer_AccColumn), Me.dt740_055.HImpQuoRedTer_AccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N18c1_Acc() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_055.N18c1_AccColumn), Me.dt740_055.N18c1_AccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dt740_055.N18c1_AccColumn), value, Me.dt740_055.N18c1_AccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N18c1_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_055.N18c1_AccColumn), Me.dt740_055.N18c1_AccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N18c2_Acc() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_055.N18c2_AccColumn), Me.dt740_055.N18c2_AccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dt740_055.N18c2_AccColumn), value, Me.dt740_055.N18c2_AccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N18c2_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_055.N18c2_AccColumn), Me.dt740_055.N18c2_AccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N19c1_Acc() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_055.N19c1_AccColumn), Me.dt740_055.N19c1_AccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dt740_055.N19c1_AccColumn), value, Me.dt740_055.N19c1_AccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N19c1_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_055.N19c1_AccColumn), Me.dt740_055.N19c1_AccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N19c2_Acc() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_055.N19c2_AccColumn), Me.dt740_055.N19c2_AccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dt740_055.N19c2_AccColumn), value, Me.dt740_055.N19c2_AccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N19c2_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_055.N19c2_AccColumn), Me.dt740_055.N19c2_AccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N30c5_Acc() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_055.N30c5_AccColumn), Me.dt740_055.N30c5_AccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dt740_055.N30c5_AccColumn), value, Me.dt740_055.N30c5_AccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N30c5_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_055.N30c5_AccColumn), Me.dt740_055.N30c5_AccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N30c6_Acc() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_055.N30c6_AccColumn), Me.dt740_055.N30c6_AccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dt740_055.N30c6_AccColumn), value, Me.dt740_055.N30c6_AccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N30c6_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_055.N30c6_AccColumn), Me.dt740_055.N30c6_AccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N30c7_Acc() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_055.N30c7_AccColumn), Me.dt740_055.N30c7_AccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dt740_055.N30c7_AccColumn), value, Me.dt740_055.N30c7_AccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N30c7_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_055.N30c7_AccColumn), Me.dt740_055.N30c7_AccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N30CredUt_Acc() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_055.N30CredUt_AccColumn), Me.dt740_055.N30CredUt_AccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dt740_055.N30CredUt_AccColumn), value, Me.dt740_055.N30CredUt_AccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N30CredUt_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_055.N30CredUt_AccColumn), Me.dt740_055.N30CredUt_AccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N13_Acc() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_055.N13_AccColumn), Me.dt740_055.N13_AccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dt740_055.N13_AccColumn), value, Me.dt740_055.N13_AccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N13_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_055.N13_AccColumn), Me.dt740_055.N13_AccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N47c43_Acc() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_055.N47c43_AccColumn), Me.dt740_055.N47c43_AccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dt740_055.N47c43_AccColumn), value, Me.dt740_055.N47c43_AccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N47c43_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_055.N47c43_AccColumn), Me.dt740_055.N47c43_AccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N47c44_Acc() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_055.N47c44_AccColumn), Me.dt740_055.N47c44_AccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dt740_055.N47c44_AccColumn), value, Me.dt740_055.N47c44_AccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N47c44_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_055.N47c44_AccColumn), Me.dt740_055.N47c44_AccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N47c45_Acc() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_055.N47c45_AccColumn), Me.dt740_055.N47c45_AccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dt740_055.N47c45_AccColumn), value, Me.dt740_055.N47c45_AccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N47c45_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_055.N47c45_AccColumn), Me.dt740_055.N47c45_AccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N47c46_Acc() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_055.N47c46_AccColumn), Me.dt740_055.N47c46_AccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dt740_055.N47c46_AccColumn), value, Me.dt740_055.N47c46_AccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N47c46_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_055.N47c46_AccColumn), Me.dt740_055.N47c46_AccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N47c47_Acc() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_055.N47c47_AccColumn), Me.dt740_055.N47c47_AccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dt740_055.N47c47_AccColumn), value, Me.dt740_055.N47c47_AccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N47c47_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_055.N47c47_AccColumn), Me.dt740_055.N47c47_AccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N32FondiOrd_Acc_Flag() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt740_055.N32FondiOrd_Acc_FlagColumn), Me.dt740_055.N32FondiOrd_Acc_FlagColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me.Item(Me.dt740_055.N32FondiOrd_Acc_FlagColumn), value, Me.dt740_055.N32FondiOrd_Acc_FlagColumn.ColumnName)
            End Set
        End Property

        Public Property N1Agev_Ires() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_055.N1Agev_IresColumn), Me.dt740_055.N1Agev_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dt740_055.N1Agev_IresColumn), value, Me.dt740_055.N1Agev_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N1Agev_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_055.N1Agev_IresColumn), Me.dt740_055.N1Agev_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N5_RS37_Ires() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_055.N5_RS37_IresColumn), Me.dt740_055.N5_RS37_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dt740_055.N5_RS37_IresColumn), value, Me.dt740_055.N5_RS37_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N5_RS37_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_055.N5_RS37_IresColumn), Me.dt740_055.N5_RS37_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
