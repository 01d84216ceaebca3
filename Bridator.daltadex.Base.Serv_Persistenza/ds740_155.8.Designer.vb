Option Strict On
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_155
    Inherits DataSetBase

    Partial Public Class _740_155Row
        Inherits DataRowBase

        Public Property Calc_D_10() As Short
            Get
                Return Me.GetFieldShort(Me(dt740_155.Calc_D_10Column), dt740_155.Calc_D_10Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                If Not "0|1".Contains(value.ToString) Then
                    MsgBox($"Il valore {value.ToString} non e' un valore ammesso nel combo associato alla colonna Calc_D_10 della tabella 740_155")
                Else
                    Me.SetField(Me(dt740_155.Calc_D_10Column), value, dt740_155.Calc_D_10Column.ColumnName)
                End If
            End Set
        End Property

        Public Property [D_10_11]() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_155.D_10_11Column), dt740_155.D_10_11Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(dt740_155.D_10_11Column), value, dt740_155.D_10_11Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property [D_10_11](ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_155.D_10_11Column), dt740_155.D_10_11Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property [D_10_12]() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_155.D_10_12Column), dt740_155.D_10_12Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(dt740_155.D_10_12Column), value, dt740_155.D_10_12Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property [D_10_12](ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_155.D_10_12Column), dt740_155.D_10_12Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property [D_10_13]() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_155.D_10_13Column), dt740_155.D_10_13Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(dt740_155.D_10_13Column), value, dt740_155.D_10_13Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property [D_10_13](ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_155.D_10_13Column), dt740_155.D_10_13Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property [D_10_14]() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_155.D_10_14Column), dt740_155.D_10_14Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(dt740_155.D_10_14Column), value, dt740_155.D_10_14Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property [D_10_14](ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_155.D_10_14Column), dt740_155.D_10_14Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Calc_D_11() As Short
            Get
                Return Me.GetFieldShort(Me(dt740_155.Calc_D_11Column), dt740_155.Calc_D_11Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                If Not "0|1".Contains(value.ToString) Then
                    MsgBox($"Il valore {value.ToString} non e' un valore ammesso nel combo associato alla colonna Calc_D_11 della tabella 740_155")
                Else
                    Me.SetField(Me(dt740_155.Calc_D_11Column), value, dt740_155.Calc_D_11Column.ColumnName)
                End If
            End Set
        End Property

        Public Property [D_11_11]() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_155.D_11_11Column), dt740_155.D_11_11Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(dt740_155.D_11_11Column), value, dt740_155.D_11_11Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property [D_11_11](ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_155.D_11_11Column), dt740_155.D_11_11Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property [D_11_12]() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_155.D_11_12Column), dt740_155.D_11_12Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(dt740_155.D_11_12Column), value, dt740_155.D_11_12Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property [D_11_12](ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_155.D_11_12Column), dt740_155.D_11_12Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property [D_11_13]() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_155.D_11_13Column), dt740_155.D_11_13Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(dt740_155.D_11_13Column), value, dt740_155.D_11_13Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property [D_11_13](ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_155.D_11_13Column), dt740_155.D_11_13Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property [D_11_14]() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_155.D_11_14Column), dt740_155.D_11_14Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(dt740_155.D_11_14Column), value, dt740_155.D_11_14Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property [D_11_14](ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_155.D_11_14Column), dt740_155.D_11_14Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property [D_11_15]() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_155.D_11_15Column), dt740_155.D_11_15Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(dt740_155.D_11_15Column), value, dt740_155.D_11_15Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property [D_11_15](ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_155.D_11_15Column), dt740_155.D_11_15Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property [D_Tot_11]() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_155.D_Tot_11Column), dt740_155.D_Tot_11Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(dt740_155.D_Tot_11Column), value, dt740_155.D_Tot_11Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property [D_Tot_11](ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_155.D_Tot_11Column), dt740_155.D_Tot_11Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property [D_Tot_12]() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_155.D_Tot_12Column), dt740_155.D_Tot_12Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(dt740_155.D_Tot_12Column), value, dt740_155.D_Tot_12Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property [D_Tot_12](ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_155.D_Tot_12Column), dt740_155.D_Tot_12Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property [D_Tot_13]() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_155.D_Tot_13Column), dt740_155.D_Tot_13Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(dt740_155.D_Tot_13Column), value, dt740_155.D_Tot_13Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property [D_Tot_13](ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_155.D_Tot_13Column), dt740_155.D_Tot_13Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property [D_Tot_14]() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_155.D_Tot_14Column), dt740_155.D_Tot_14Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(dt740_155.D_Tot_14Column), value, dt740_155.D_Tot_14Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property [D_Tot_14](ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_155.D_Tot_14Column), dt740_155.D_Tot_14Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property [D_Tot_15]() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_155.D_Tot_15Column), dt740_155.D_Tot_15Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(dt740_155.D_Tot_15Column), value, dt740_155.D_Tot_15Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property [D_Tot_15](ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_155.D_Tot_15Column), dt740_155.D_Tot_15Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property [D_Annota1]() As String
            Get
                Return Me.GetFieldString(Me(dt740_155.D_Annota1Column), dt740_155.D_Annota1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt740_155.D_Annota1Column), value, dt740_155.D_Annota1Column.ColumnName)
            End Set
        End Property

        Public Property [D_Annota2]() As String
            Get
                Return Me.GetFieldString(Me(dt740_155.D_Annota2Column), dt740_155.D_Annota2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt740_155.D_Annota2Column), value, dt740_155.D_Annota2Column.ColumnName)
            End Set
        End Property

        Public Property Calc_E() As Short
            Get
                Return Me.GetFieldShort(Me(dt740_155.Calc_EColumn), dt740_155.Calc_EColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                If Not "0|1".Contains(value.ToString) Then
                    MsgBox($"Il valore {value.ToString} non e' un valore ammesso nel combo associato alla colonna Calc_E della tabella 740_155")
                Else
                    Me.SetField(Me(dt740_155.Calc_EColumn), value, dt740_155.Calc_EColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property [E_Plus_Imp]() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_155.E_Plus_ImpColumn), dt740_155.E_Plus_ImpColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(dt740_155.E_Plus_ImpColumn), value, dt740_155.E_Plus_ImpColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property [E_Plus_Imp](ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_155.E_Plus_ImpColumn), dt740_155.E_Plus_ImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property [E_Plus_11]() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_155.E_Plus_11Column), dt740_155.E_Plus_11Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(dt740_155.E_Plus_11Column), value, dt740_155.E_Plus_11Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property [E_Plus_11](ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_155.E_Plus_11Column), dt740_155.E_Plus_11Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property [E_Plus_12]() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_155.E_Plus_12Column), dt740_155.E_Plus_12Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(dt740_155.E_Plus_12Column), value, dt740_155.E_Plus_12Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property [E_Plus_12](ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_155.E_Plus_12Column), dt740_155.E_Plus_12Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property [E_Plus_13]() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_155.E_Plus_13Column), dt740_155.E_Plus_13Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(dt740_155.E_Plus_13Column), value, dt740_155.E_Plus_13Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property [E_Plus_13](ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_155.E_Plus_13Column), dt740_155.E_Plus_13Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property [E_Plus_14]() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_155.E_Plus_14Column), dt740_155.E_Plus_14Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(dt740_155.E_Plus_14Column), value, dt740_155.E_Plus_14Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property [E_Plus_14](ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_155.E_Plus_14Column), dt740_155.E_Plus_14Column.ColumnName, bolNegative)
            End Get
        End Property


    End Class

End Class
