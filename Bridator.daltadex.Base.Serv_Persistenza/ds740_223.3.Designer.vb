Partial Public Class ds740_223
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_223Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        '''<summary>
        '''Properties Referring To N2_Massimo processing Nullable property real values additional implementation for bolNegative
        '''</summary>
        Public ReadOnly Property [N2_Massimo](ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.N2_MassimoColumn), Me.dt740_223.N2_MassimoColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Properties Referring To N2_Perc
        '''</summary>
        Public Property [N2_Perc]() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.N2_PercColumn), Me.dt740_223.N2_PercColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_223.N2_PercColumn), value, Me.dt740_223.N2_PercColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Properties Referring To N2_Perc processing Nullable property real values additional implementation for bolNegative
        '''</summary>
        Public ReadOnly Property [N2_Perc](ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.N2_PercColumn), Me.dt740_223.N2_PercColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Properties Referring To N3_Da
        '''</summary>
        Public Property [N3_Da]() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.N3_DaColumn), Me.dt740_223.N3_DaColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_223.N3_DaColumn), value, Me.dt740_223.N3_DaColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Properties Referring To N3_Da processing Nullable property real values additional implementation for bolNegative
        '''</summary>
        Public ReadOnly Property [N3_Da](ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.N3_DaColumn), Me.dt740_223.N3_DaColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Properties Referring To N3_A
        '''</summary>
        Public Property [N3_A]() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.N3_AColumn), Me.dt740_223.N3_AColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_223.N3_AColumn), value, Me.dt740_223.N3_AColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Properties Referring To N3_A processing Nullable property real values additional implementation for bolNegative
        '''</summary>
        Public ReadOnly Property [N3_A](ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.N3_AColumn), Me.dt740_223.N3_AColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Properties Referring To N3_Minimo
        '''</summary>
        Public Property [N3_Minimo]() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.N3_MinimoColumn), Me.dt740_223.N3_MinimoColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_223.N3_MinimoColumn), value, Me.dt740_223.N3_MinimoColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Properties Referring To N3_Minimo processing Nullable property real values additional implementation for bolNegative
        '''</summary>
        Public ReadOnly Property [N3_Minimo](ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.N3_MinimoColumn), Me.dt740_223.N3_MinimoColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Properties Referring To N3_Massimo
        '''</summary>
        Public Property [N3_Massimo]() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.N3_MassimoColumn), Me.dt740_223.N3_MassimoColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_223.N3_MassimoColumn), value, Me.dt740_223.N3_MassimoColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Properties Referring To N3_Massimo processing Nullable property real values additional implementation for bolNegative
        '''</summary>
        Public ReadOnly Property [N3_Massimo](ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.N3_MassimoColumn), Me.dt740_223.N3_MassimoColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Properties Referring To N3_Perc
        '''</summary>
        Public Property [N3_Perc]() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.N3_PercColumn), Me.dt740_223.N3_PercColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_223.N3_PercColumn), value, Me.dt740_223.N3_PercColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Properties Referring To N3_Perc processing Nullable property real values additional implementation for bolNegative
        '''</summary>
        Public ReadOnly Property [N3_Perc](ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.N3_PercColumn), Me.dt740_223.N3_PercColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Properties Referring To N4_Da
        '''</summary>
        Public Property [N4_Da]() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.N4_DaColumn), Me.dt740_223.N4_DaColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_223.N4_DaColumn), value, Me.dt740_223.N4_DaColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Properties Referring To N4_Da processing Nullable property real values additional implementation for bolNegative
        '''</summary>
        Public ReadOnly Property [N4_Da](ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.N4_DaColumn), Me.dt740_223.N4_DaColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Properties Referring To N4_A
        '''</summary>
        Public Property [N4_A]() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.N4_AColumn), Me.dt740_223.N4_AColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_223.N4_AColumn), value, Me.dt740_223.N4_AColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Properties Referring To N4_A processing Nullable property real values additional implementation for bolNegative
        '''</summary>
        Public ReadOnly Property [N4_A](ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.N4_AColumn), Me.dt740_223.N4_AColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Properties Referring To N4_Minimo
        '''</summary>
        Public Property [N4_Minimo]() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.N4_MinimoColumn), Me.dt740_223.N4_MinimoColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_223.N4_MinimoColumn), value, Me.dt740_223.N4_MinimoColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Properties Referring To N4_Minimo processing Nullable property real values additional implementation for bolNegative
        '''</summary>
        Public ReadOnly Property [N4_Minimo](ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.N4_MinimoColumn), Me.dt740_223.N4_MinimoColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Properties Referring To N4_Massimo
        '''</summary>
        Public Property [N4_Massimo]() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.N4_MassimoColumn), Me.dt740_223.N4_MassimoColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_223.N4_MassimoColumn), value, Me.dt740_223.N4_MassimoColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Properties Referring To N4_Massimo processing Nullable property real values additional implementation for bolNegative
        '''</summary>
        Public ReadOnly Property [N4_Massimo](ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.N4_MassimoColumn), Me.dt740_223.N4_MassimoColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Properties Referring To N4_Perc
        '''</summary>
        Public Property [N4_Perc]() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.N4_PercColumn), Me.dt740_223.N4_PercColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_223.N4_PercColumn), value, Me.dt740_223.N4_PercColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Properties Referring To N4_Perc processing Nullable property real values additional implementation for bolNegative
        '''</summary>
        Public ReadOnly Property [N4_Perc](ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.N4_PercColumn), Me.dt740_223.N4_PercColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Properties Referring To N5_Da
        '''</summary>
        Public Property [N5_Da]() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.N5_DaColumn), Me.dt740_223.N5_DaColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_223.N5_DaColumn), value, Me.dt740_223.N5_DaColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Properties Referring To N5_Da processing Nullable property real values additional implementation for bolNegative
        '''</summary>
        Public ReadOnly Property [N5_Da](ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.N5_DaColumn), Me.dt740_223.N5_DaColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Properties Referring To N5_A
        '''</summary>
        Public Property [N5_A]() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.N5_AColumn), Me.dt740_223.N5_AColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_223.N5_AColumn), value, Me.dt740_223.N5_AColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Properties Referring To N5_A processing Nullable property real values additional implementation for bolNegative
        '''</summary>
        Public ReadOnly Property [N5_A](ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.N5_AColumn), Me.dt740_223.N5_AColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Properties Referring To N5_Minimo
        '''</summary>
        Public Property [N5_Minimo]() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.N5_MinimoColumn), Me.dt740_223.N5_MinimoColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_223.N5_MinimoColumn), value, Me.dt740_223.N5_MinimoColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Properties Referring To N5_Minimo processing Nullable property real values additional implementation for bolNegative
        '''</summary>
        Public ReadOnly Property [N5_Minimo](ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.N5_MinimoColumn), Me.dt740_223.N5_MinimoColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Properties Referring To N5_Massimo
        '''</summary>
        Public Property [N5_Massimo]() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.N5_MassimoColumn), Me.dt740_223.N5_MassimoColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_223.N5_MassimoColumn), value, Me.dt740_223.N5_MassimoColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Properties Referring To N5_Massimo processing Nullable property real values additional implementation for bolNegative
        '''</summary>
        Public ReadOnly Property [N5_Massimo](ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.N5_MassimoColumn), Me.dt740_223.N5_MassimoColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Properties Referring To N5_Perc
        '''</summary>
        Public Property [N5_Perc]() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.N5_PercColumn), Me.dt740_223.N5_PercColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_223.N5_PercColumn), value, Me.dt740_223.N5_PercColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Properties Referring To N5_Perc processing Nullable property real values additional implementation for bolNegative
        '''</summary>
        Public ReadOnly Property [N5_Perc](ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.N5_PercColumn), Me.dt740_223.N5_PercColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Properties Referring To N6_Da
        '''</summary>
        Public Property [N6_Da]() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.N6_DaColumn), Me.dt740_223.N6_DaColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_223.N6_DaColumn), value, Me.dt740_223.N6_DaColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Properties Referring To N6_Da processing Nullable property real values additional implementation for bolNegative
        '''</summary>
        Public ReadOnly Property [N6_Da](ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.N6_DaColumn), Me.dt740_223.N6_DaColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Properties Referring To N6_A
        '''</summary>
        Public Property [N6_A]() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.N6_AColumn), Me.dt740_223.N6_AColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_223.N6_AColumn), value, Me.dt740_223.N6_AColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Properties Referring To N6_A processing Nullable property real values additional implementation for bolNegative
        '''</summary>
        Public ReadOnly Property [N6_A](ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.N6_AColumn), Me.dt740_223.N6_AColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Properties Referring To N6_Minimo
        '''</summary>
        Public Property [N6_Minimo]() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.N6_MinimoColumn), Me.dt740_223.N6_MinimoColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_223.N6_MinimoColumn), value, Me.dt740_223.N6_MinimoColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Properties Referring To N6_Minimo processing Nullable property real values additional implementation for bolNegative
        '''</summary>
        Public ReadOnly Property [N6_Minimo](ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.N6_MinimoColumn), Me.dt740_223.N6_MinimoColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Properties Referring To N6_Massimo
        '''</summary>
        Public Property [N6_Massimo]() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.N6_MassimoColumn), Me.dt740_223.N6_MassimoColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_223.N6_MassimoColumn), value, Me.dt740_223.N6_MassimoColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Properties Referring To N6_Massimo processing Nullable property real values additional implementation for bolNegative
        '''</summary>
        Public ReadOnly Property [N6_Massimo](ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.N6_MassimoColumn), Me.dt740_223.N6_MassimoColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Properties Referring To N6_Perc
        '''</summary>
        Public Property [N6_Perc]() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.N6_PercColumn), Me.dt740_223.N6_PercColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_223.N6_PercColumn), value, Me.dt740_223.N6_PercColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Properties Referring To N6_Perc processing Nullable property real values additional implementation for bolNegative
        '''</summary>
        Public ReadOnly Property [N6_Perc](ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.N6_PercColumn), Me.dt740_223.N6_PercColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Properties Referring To Mov_Fam
        '''</summary>
        Public Property [Mov_Fam]() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.Mov_FamColumn), Me.dt740_223.Mov_FamColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_223.Mov_FamColumn), value, Me.dt740_223.Mov_FamColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Properties Referring To Mov_Fam processing Nullable property real values additional implementation for bolNegative
        '''</summary>
        Public ReadOnly Property [Mov_Fam](ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.Mov_FamColumn), Me.dt740_223.Mov_FamColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
