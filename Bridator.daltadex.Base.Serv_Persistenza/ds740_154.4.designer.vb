Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_154
    Inherits DataSetBase

    Partial Public Class _740_154Row
        Inherits DataRowBase

        Public Property A_10_12() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.A_10_12Column), Me.dt740_154.A_10_12Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_154.A_10_12Column), value, Me.dt740_154.A_10_12Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property A_10_12(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.A_10_12Column), Me.dt740_154.A_10_12Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property A_10_13() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.A_10_13Column), Me.dt740_154.A_10_13Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_154.A_10_13Column), value, Me.dt740_154.A_10_13Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property A_10_13(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.A_10_13Column), Me.dt740_154.A_10_13Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property A_10_14() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.A_10_14Column), Me.dt740_154.A_10_14Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_154.A_10_14Column), value, Me.dt740_154.A_10_14Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property A_10_14(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.A_10_14Column), Me.dt740_154.A_10_14Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Calc_A_11() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_154.Calc_A_11Column), Me.dt740_154.Calc_A_11Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                If Not ("0|1").Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_A_11 della tabella 740_154", value.ToString))
                    Exit Property
                End If
                Me.SetField(Me(Me.dt740_154.Calc_A_11Column), value, Me.dt740_154.Calc_A_11Column.ColumnName)
            End Set
        End Property

        Public Property A_11_11() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.A_11_11Column), Me.dt740_154.A_11_11Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_154.A_11_11Column), value, Me.dt740_154.A_11_11Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property A_11_11(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.A_11_11Column), Me.dt740_154.A_11_11Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property A_11_12() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.A_11_12Column), Me.dt740_154.A_11_12Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_154.A_11_12Column), value, Me.dt740_154.A_11_12Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property A_11_12(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.A_11_12Column), Me.dt740_154.A_11_12Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property A_11_13() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.A_11_13Column), Me.dt740_154.A_11_13Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_154.A_11_13Column), value, Me.dt740_154.A_11_13Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property A_11_13(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.A_11_13Column), Me.dt740_154.A_11_13Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property A_11_14() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.A_11_14Column), Me.dt740_154.A_11_14Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_154.A_11_14Column), value, Me.dt740_154.A_11_14Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property A_11_14(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.A_11_14Column), Me.dt740_154.A_11_14Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property A_11_15() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.A_11_15Column), Me.dt740_154.A_11_15Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_154.A_11_15Column), value, Me.dt740_154.A_11_15Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property A_11_15(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.A_11_15Column), Me.dt740_154.A_11_15Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property A_Tot_11() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.A_Tot_11Column), Me.dt740_154.A_Tot_11Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_154.A_Tot_11Column), value, Me.dt740_154.A_Tot_11Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property A_Tot_11(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.A_Tot_11Column), Me.dt740_154.A_Tot_11Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property A_Tot_12() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.A_Tot_12Column), Me.dt740_154.A_Tot_12Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_154.A_Tot_12Column), value, Me.dt740_154.A_Tot_12Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property A_Tot_12(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.A_Tot_12Column), Me.dt740_154.A_Tot_12Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property A_Tot_13() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.A_Tot_13Column), Me.dt740_154.A_Tot_13Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_154.A_Tot_13Column), value, Me.dt740_154.A_Tot_13Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property A_Tot_13(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.A_Tot_13Column), Me.dt740_154.A_Tot_13Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property A_Tot_14() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.A_Tot_14Column), Me.dt740_154.A_Tot_14Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_154.A_Tot_14Column), value, Me.dt740_154.A_Tot_14Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property A_Tot_14(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.A_Tot_14Column), Me.dt740_154.A_Tot_14Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property A_Tot_15() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.A_Tot_15Column), Me.dt740_154.A_Tot_15Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_154.A_Tot_15Column), value, Me.dt740_154.A_Tot_15Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property A_Tot_15(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.A_Tot_15Column), Me.dt740_154.A_Tot_15Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property A_Annota1() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_154.A_Annota1Column), Me.dt740_154.A_Annota1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt740_154.A_Annota1Column), value, Me.dt740_154.A_Annota1Column.ColumnName)
            End Set
        End Property

        Public Property A_Annota2() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_154.A_Annota2Column), Me.dt740_154.A_Annota2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt740_154.A_Annota2Column), value, Me.dt740_154.A_Annota2Column.ColumnName)
            End Set
        End Property

        Public Property Calc_B() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_154.Calc_BColumn), Me.dt740_154.Calc_BColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                If Not ("0|1").Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_B della tabella 740_154", value.ToString))
                    Exit Property
                End If
                Me.SetField(Me(Me.dt740_154.Calc_BColumn), value, Me.dt740_154.Calc_BColumn.ColumnName)
            End Set
        End Property

        Public Property B_Calc_07() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_154.B_Calc_07Column), Me.dt740_154.B_Calc_07Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                If Not ("0|1|2|3|4").Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna B_Calc_07 della tabella 740_154", value.ToString))
                    Exit Property
                End If
                Me.SetField(Me(Me.dt740_154.B_Calc_07Column), value, Me.dt740_154.B_Calc_07Column.ColumnName)
            End Set
        End Property

        Public Property B_Calc_08() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_154.B_Calc_08Column), Me.dt740_154.B_Calc_08Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                If Not ("0|1|2|3|4").Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna B_Calc_08 della tabella 740_154", value.ToString))
                    Exit Property
                End If
                Me.SetField(Me(Me.dt740_154.B_Calc_08Column), value, Me.dt740_154.B_Calc_08Column.ColumnName)
            End Set
        End Property

        Public Property B_Calc_09() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_154.B_Calc_09Column), Me.dt740_154.B_Calc_09Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                If Not ("0|1|2|3|4").Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna B_Calc_09 della tabella 740_154", value.ToString))
                    Exit Property
                End If
                Me.SetField(Me(Me.dt740_154.B_Calc_09Column), value, Me.dt740_154.B_Calc_09Column.ColumnName)
            End Set
        End Property

        Public Property B_Calc_10() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_154.B_Calc_10Column), Me.dt740_154.B_Calc_10Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                If Not ("0|1|2|3|4").Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna B_Calc_10 della tabella 740_154", value.ToString))
                    Exit Property
                End If
                Me.SetField(Me(Me.dt740_154.B_Calc_10Column), value, Me.dt740_154.B_Calc_10Column.ColumnName)
            End Set
        End Property

        Public Property B_Calc_11() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_154.B_Calc_11Column), Me.dt740_154.B_Calc_11Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                If Not ("0|1|2|3|4").Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna B_Calc_11 della tabella 740_154", value.ToString))
                    Exit Property
                End If
                Me.SetField(Me(Me.dt740_154.B_Calc_11Column), value, Me.dt740_154.B_Calc_11Column.ColumnName)
            End Set
        End Property

        Public Property B_Imp_07() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.B_Imp_07Column), Me.dt740_154.B_Imp_07Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_154.B_Imp_07Column), value, Me.dt740_154.B_Imp_07Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property B_Imp_07(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.B_Imp_07Column), Me.dt740_154.B_Imp_07Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property B_Imp_08() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.B_Imp_08Column), Me.dt740_154.B_Imp_08Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_154.B_Imp_08Column), value, Me.dt740_154.B_Imp_08Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property B_Imp_08(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.B_Imp_08Column), Me.dt740_154.B_Imp_08Column.ColumnName, bolNegative)
            End Get
        End Property

    End Class
End Class
