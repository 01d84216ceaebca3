Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_155
    Inherits DataSetBase

    Partial Public Class _740_155Row
        Inherits DataRowBase

        Public Overloads Property E_11_13() As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.E_11_13Column), dt740_155.E_11_13Column.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dt740_155.E_11_13Column), value, dt740_155.E_11_13Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property E_11_13(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.E_11_13Column), dt740_155.E_11_13Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property E_11_14() As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.E_11_14Column), dt740_155.E_11_14Column.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dt740_155.E_11_14Column), value, dt740_155.E_11_14Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property E_11_14(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.E_11_14Column), dt740_155.E_11_14Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property E_11_15() As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.E_11_15Column), dt740_155.E_11_15Column.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dt740_155.E_11_15Column), value, dt740_155.E_11_15Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property E_11_15(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.E_11_15Column), dt740_155.E_11_15Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property E_Tot_Imp() As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.E_Tot_ImpColumn), dt740_155.E_Tot_ImpColumn.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dt740_155.E_Tot_ImpColumn), value, dt740_155.E_Tot_ImpColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property E_Tot_Imp(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.E_Tot_ImpColumn), dt740_155.E_Tot_ImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property E_Tot_11() As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.E_Tot_11Column), dt740_155.E_Tot_11Column.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dt740_155.E_Tot_11Column), value, dt740_155.E_Tot_11Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property E_Tot_11(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.E_Tot_11Column), dt740_155.E_Tot_11Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property E_Tot_12() As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.E_Tot_12Column), dt740_155.E_Tot_12Column.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dt740_155.E_Tot_12Column), value, dt740_155.E_Tot_12Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property E_Tot_12(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.E_Tot_12Column), dt740_155.E_Tot_12Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property E_Tot_13() As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.E_Tot_13Column), dt740_155.E_Tot_13Column.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dt740_155.E_Tot_13Column), value, dt740_155.E_Tot_13Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property E_Tot_13(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.E_Tot_13Column), dt740_155.E_Tot_13Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property E_Tot_14() As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.E_Tot_14Column), dt740_155.E_Tot_14Column.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dt740_155.E_Tot_14Column), value, dt740_155.E_Tot_14Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property E_Tot_14(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.E_Tot_14Column), dt740_155.E_Tot_14Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property E_Tot_15() As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.E_Tot_15Column), dt740_155.E_Tot_15Column.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dt740_155.E_Tot_15Column), value, dt740_155.E_Tot_15Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property E_Tot_15(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.E_Tot_15Column), dt740_155.E_Tot_15Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E_Annota1() As String
            Get
                Return GetFieldString(Me(dt740_155.E_Annota1Column), dt740_155.E_Annota1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt740_155.E_Annota1Column), value, dt740_155.E_Annota1Column.ColumnName)
            End Set
        End Property
        Public Property E_Annota2() As String
            Get
                Return GetFieldString(Me(dt740_155.E_Annota2Column), dt740_155.E_Annota2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt740_155.E_Annota2Column), value, dt740_155.E_Annota2Column.ColumnName)
            End Set
        End Property
        Public Property Calc_F() As Int16
            Get
                Return GetFieldShort(Me(dt740_155.Calc_FColumn), dt740_155.Calc_FColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                If "0|1".Contains(value.ToString) Then
                    SetField(Me(dt740_155.Calc_FColumn), value, dt740_155.Calc_FColumn.ColumnName)
                Else
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_F della tabella 740_155", value.ToString))
                End If
            End Set
        End Property

        Public Overloads Property F_Plus_Imp() As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.F_Plus_ImpColumn), dt740_155.F_Plus_ImpColumn.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dt740_155.F_Plus_ImpColumn), value, dt740_155.F_Plus_ImpColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property F_Plus_Imp(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.F_Plus_ImpColumn), dt740_155.F_Plus_ImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property F_Plus_Spe() As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.F_Plus_SpeColumn), dt740_155.F_Plus_SpeColumn.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dt740_155.F_Plus_SpeColumn), value, dt740_155.F_Plus_SpeColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property F_Plus_Spe(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.F_Plus_SpeColumn), dt740_155.F_Plus_SpeColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property F_Plus_11() As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.F_Plus_11Column), dt740_155.F_Plus_11Column.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dt740_155.F_Plus_11Column), value, dt740_155.F_Plus_11Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property F_Plus_11(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.F_Plus_11Column), dt740_155.F_Plus_11Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property F_Plus_12() As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.F_Plus_12Column), dt740_155.F_Plus_12Column.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dt740_155.F_Plus_12Column), value, dt740_155.F_Plus_12Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property F_Plus_12(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.F_Plus_12Column), dt740_155.F_Plus_12Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Calc_F_07() As Int16
            Get
                Return GetFieldShort(Me(dt740_155.Calc_F_07Column), dt740_155.Calc_F_07Column.ColumnName)
            End Get
            Set(ByVal value As Int16)
                If "0|1".Contains(value.ToString) Then
                    SetField(Me(dt740_155.Calc_F_07Column), value, dt740_155.Calc_F_07Column.ColumnName)
                Else
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_F_07 della tabella 740_155", value.ToString))
                End If
            End Set
        End Property

        Public Overloads Property F_07_Imp() As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.F_07_ImpColumn), dt740_155.F_07_ImpColumn.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dt740_155.F_07_ImpColumn), value, dt740_155.F_07_ImpColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property F_07_Imp(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.F_07_ImpColumn), dt740_155.F_07_ImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property F_07_Spe() As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.F_07_SpeColumn), dt740_155.F_07_SpeColumn.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dt740_155.F_07_SpeColumn), value, dt740_155.F_07_SpeColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property F_07_Spe(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.F_07_SpeColumn), dt740_155.F_07_SpeColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property F_07_11() As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.F_07_11Column), dt740_155.F_07_11Column.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dt740_155.F_07_11Column), value, dt740_155.F_07_11Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property F_07_11(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.F_07_11Column), dt740_155.F_07_11Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property F_Tot_Imp() As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.F_Tot_ImpColumn), dt740_155.F_Tot_ImpColumn.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dt740_155.F_Tot_ImpColumn), value, dt740_155.F_Tot_ImpColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property F_Tot_Imp(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.F_Tot_ImpColumn), dt740_155.F_Tot_ImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property F_Tot_Spe() As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.F_Tot_SpeColumn), dt740_155.F_Tot_SpeColumn.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dt740_155.F_Tot_SpeColumn), value, dt740_155.F_Tot_SpeColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property F_Tot_Spe(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.F_Tot_SpeColumn), dt740_155.F_Tot_SpeColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property F_Tot_11() As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.F_Tot_11Column), dt740_155.F_Tot_11Column.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dt740_155.F_Tot_11Column), value, dt740_155.F_Tot_11Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property F_Tot_11(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.F_Tot_11Column), dt740_155.F_Tot_11Column.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
