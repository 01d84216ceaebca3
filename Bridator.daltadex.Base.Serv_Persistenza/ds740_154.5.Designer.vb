Imports System.ComponentModel
Imports Bridator.Framework.Base.Serv_DefBase
Partial Public Class ds740_154
    Inherits DataSetBase


    Partial Public Class _740_154Row
        Inherits DataRowBase

        Public Property B_Imp_09 As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_154.B_Imp_09Column), Me.dt740_154.B_Imp_09Column.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Me(Me.dt740_154.B_Imp_09Column), value, Me.dt740_154.B_Imp_09Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property B_Imp_09(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_154.B_Imp_09Column), Me.dt740_154.B_Imp_09Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property B_Imp_10 As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_154.B_Imp_10Column), Me.dt740_154.B_Imp_10Column.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Me(Me.dt740_154.B_Imp_10Column), value, Me.dt740_154.B_Imp_10Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property B_Imp_10(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_154.B_Imp_10Column), Me.dt740_154.B_Imp_10Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property B_Imp_11 As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_154.B_Imp_11Column), Me.dt740_154.B_Imp_11Column.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Me(Me.dt740_154.B_Imp_11Column), value, Me.dt740_154.B_Imp_11Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property B_Imp_11(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_154.B_Imp_11Column), Me.dt740_154.B_Imp_11Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property B_Plus_11 As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_154.B_Plus_11Column), Me.dt740_154.B_Plus_11Column.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Me(Me.dt740_154.B_Plus_11Column), value, Me.dt740_154.B_Plus_11Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property B_Plus_11(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_154.B_Plus_11Column), Me.dt740_154.B_Plus_11Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property B_Plus_12 As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_154.B_Plus_12Column), Me.dt740_154.B_Plus_12Column.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Me(Me.dt740_154.B_Plus_12Column), value, Me.dt740_154.B_Plus_12Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property B_Plus_12(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_154.B_Plus_12Column), Me.dt740_154.B_Plus_12Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property B_Plus_13 As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_154.B_Plus_13Column), Me.dt740_154.B_Plus_13Column.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Me(Me.dt740_154.B_Plus_13Column), value, Me.dt740_154.B_Plus_13Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property B_Plus_13(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_154.B_Plus_13Column), Me.dt740_154.B_Plus_13Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property B_Plus_14 As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_154.B_Plus_14Column), Me.dt740_154.B_Plus_14Column.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Me(Me.dt740_154.B_Plus_14Column), value, Me.dt740_154.B_Plus_14Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property B_Plus_14(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_154.B_Plus_14Column), Me.dt740_154.B_Plus_14Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property B_Plus_15 As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_154.B_Plus_15Column), Me.dt740_154.B_Plus_15Column.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Me(Me.dt740_154.B_Plus_15Column), value, Me.dt740_154.B_Plus_15Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property B_Plus_15(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_154.B_Plus_15Column), Me.dt740_154.B_Plus_15Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Calc_B_07 As Short
            Get
                Return GetFieldShort(Me(Me.dt740_154.Calc_B_07Column), Me.dt740_154.Calc_B_07Column.ColumnName)
            End Get
            Set(value As Short)
                If Not "0|1".Contains(value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_B_07 della tabella 740_154", value.ToString()))
                Else
                    SetField(Me(Me.dt740_154.Calc_B_07Column), value, Me.dt740_154.Calc_B_07Column.ColumnName)
                End If
            End Set
        End Property

        Public Property B_07_11 As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_154.B_07_11Column), Me.dt740_154.B_07_11Column.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Me(Me.dt740_154.B_07_11Column), value, Me.dt740_154.B_07_11Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property B_07_11(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_154.B_07_11Column), Me.dt740_154.B_07_11Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Calc_B_08 As Short
            Get
                Return GetFieldShort(Me(Me.dt740_154.Calc_B_08Column), Me.dt740_154.Calc_B_08Column.ColumnName)
            End Get
            Set(value As Short)
                If Not "0|1".Contains(value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_B_08 della tabella 740_154", value.ToString()))
                Else
                    SetField(Me(Me.dt740_154.Calc_B_08Column), value, Me.dt740_154.Calc_B_08Column.ColumnName)
                End If
            End Set
        End Property

        Public Property B_08_11 As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_154.B_08_11Column), Me.dt740_154.B_08_11Column.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Me(Me.dt740_154.B_08_11Column), value, Me.dt740_154.B_08_11Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property B_08_11(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_154.B_08_11Column), Me.dt740_154.B_08_11Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property B_08_12 As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_154.B_08_12Column), Me.dt740_154.B_08_12Column.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Me(Me.dt740_154.B_08_12Column), value, Me.dt740_154.B_08_12Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property B_08_12(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_154.B_08_12Column), Me.dt740_154.B_08_12Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Calc_B_09 As Short
            Get
                Return GetFieldShort(Me(Me.dt740_154.Calc_B_09Column), Me.dt740_154.Calc_B_09Column.ColumnName)
            End Get
            Set(value As Short)
                If Not "0|1".Contains(value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_B_09 della tabella 740_154", value.ToString()))
                Else
                    SetField(Me(Me.dt740_154.Calc_B_09Column), value, Me.dt740_154.Calc_B_09Column.ColumnName)
                End If
            End Set
        End Property

        Public Property B_09_11 As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_154.B_09_11Column), Me.dt740_154.B_09_11Column.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Me(Me.dt740_154.B_09_11Column), value, Me.dt740_154.B_09_11Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property B_09_11(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_154.B_09_11Column), Me.dt740_154.B_09_11Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property B_09_12 As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_154.B_09_12Column), Me.dt740_154.B_09_12Column.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Me(Me.dt740_154.B_09_12Column), value, Me.dt740_154.B_09_12Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property B_09_12(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_154.B_09_12Column), Me.dt740_154.B_09_12Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property B_09_13 As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_154.B_09_13Column), Me.dt740_154.B_09_13Column.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Me(Me.dt740_154.B_09_13Column), value, Me.dt740_154.B_09_13Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property B_09_13(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_154.B_09_13Column), Me.dt740_154.B_09_13Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Calc_B_10 As Short
            Get
                Return GetFieldShort(Me(Me.dt740_154.Calc_B_10Column), Me.dt740_154.Calc_B_10Column.ColumnName)
            End Get
            Set(value As Short)
                If Not "0|1".Contains(value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_B_10 della tabella 740_154", value.ToString()))
                Else
                    SetField(Me(Me.dt740_154.Calc_B_10Column), value, Me.dt740_154.Calc_B_10Column.ColumnName)
                End If
            End Set
        End Property

        Public Property B_10_11 As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_154.B_10_11Column), Me.dt740_154.B_10_11Column.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Me(Me.dt740_154.B_10_11Column), value, Me.dt740_154.B_10_11Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property B_10_11(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_154.B_10_11Column), Me.dt740_154.B_10_11Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property B_10_12 As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_154.B_10_12Column), Me.dt740_154.B_10_12Column.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Me(Me.dt740_154.B_10_12Column), value, Me.dt740_154.B_10_12Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property B_10_12(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_154.B_10_12Column), Me.dt740_154.B_10_12Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property B_10_13 As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_154.B_10_13Column), Me.dt740_154.B_10_13Column.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Me(Me.dt740_154.B_10_13Column), value, Me.dt740_154.B_10_13Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property B_10_13(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_154.B_10_13Column), Me.dt740_154.B_10_13Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property B_10_14 As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_154.B_10_14Column), Me.dt740_154.B_10_14Column.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Me(Me.dt740_154.B_10_14Column), value, Me.dt740_154.B_10_14Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property B_10_14(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_154.B_10_14Column), Me.dt740_154.B_10_14Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Calc_B_11 As Short
            Get
                Return GetFieldShort(Me(Me.dt740_154.Calc_B_11Column), Me.dt740_154.Calc_B_11Column.ColumnName)
            End Get
            Set(value As Short)
                If Not "0|1".Contains(value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_B_11 della tabella 740_154", value.ToString()))
                Else
                    SetField(Me(Me.dt740_154.Calc_B_11Column), value, Me.dt740_154.Calc_B_11Column.ColumnName)
                End If
            End Set
        End Property

    End Class

End Class
