Partial Public Class ds740_155
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_155Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property I_Calc_08() As Short
            Get
                I_Calc_08 = Me.GetFieldShort(Me(dt740_155.I_Calc_08Column), dt740_155.I_Calc_08Column.ColumnName)
            End Get
            Set(value As Short)
                If "0|1|2|3|4".Contains(value.ToString) Then
                    Me.SetField(Me(dt740_155.I_Calc_08Column), value, dt740_155.I_Calc_08Column.ColumnName)
                Else
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna I_Calc_08 della tabella 740_155", value.ToString))
                End If
            End Set
        End Property
        
        Public Property I_Calc_09() As Short
            Get
                I_Calc_09 = Me.GetFieldShort(Me(dt740_155.I_Calc_09Column), dt740_155.I_Calc_09Column.ColumnName)
            End Get
            Set(value As Short)
                If "0|1|2|3|4".Contains(value.ToString) Then
                    Me.SetField(Me(dt740_155.I_Calc_09Column), value, dt740_155.I_Calc_09Column.ColumnName)
                Else
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna I_Calc_09 della tabella 740_155", value.ToString))
                End If
            End Set
        End Property
        
        Public Property I_Calc_10() As Short
            Get
                I_Calc_10 = Me.GetFieldShort(Me(dt740_155.I_Calc_10Column), dt740_155.I_Calc_10Column.ColumnName)
            End Get
            Set(value As Short)
                If "0|1|2|3|4".Contains(value.ToString) Then
                    Me.SetField(Me(dt740_155.I_Calc_10Column), value, dt740_155.I_Calc_10Column.ColumnName)
                Else
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna I_Calc_10 della tabella 740_155", value.ToString))
                End If
            End Set
        End Property
        
        Public Property I_Calc_11() As Short
            Get
                I_Calc_11 = Me.GetFieldShort(Me(dt740_155.I_Calc_11Column), dt740_155.I_Calc_11Column.ColumnName)
            End Get
            Set(value As Short)
                If "0|1|2|3|4".Contains(value.ToString) Then
                    Me.SetField(Me(dt740_155.I_Calc_11Column), value, dt740_155.I_Calc_11Column.ColumnName)
                Else
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna I_Calc_11 della tabella 740_155", value.ToString))
                End If
            End Set
        End Property
        
        Public Property I_Imp_07() As Decimal
            Get
                I_Imp_07 = Me.GetFieldDec(Me(dt740_155.I_Imp_07Column), dt740_155.I_Imp_07Column.ColumnName, False)
            End Get
            Set(value As Decimal)
                Me.SetField(Me(dt740_155.I_Imp_07Column), value, dt740_155.I_Imp_07Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_Imp_07(ByVal bolNegative As Boolean) As Decimal
            Get
                I_Imp_07 = Me.GetFieldDec(Me(dt740_155.I_Imp_07Column), dt740_155.I_Imp_07Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I_Imp_08() As Decimal
            Get
                I_Imp_08 = Me.GetFieldDec(Me(dt740_155.I_Imp_08Column), dt740_155.I_Imp_08Column.ColumnName, False)
            End Get
            Set(value As Decimal)
                Me.SetField(Me(dt740_155.I_Imp_08Column), value, dt740_155.I_Imp_08Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_Imp_08(ByVal bolNegative As Boolean) As Decimal
            Get
                I_Imp_08 = Me.GetFieldDec(Me(dt740_155.I_Imp_08Column), dt740_155.I_Imp_08Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I_Imp_09() As Decimal
            Get
                I_Imp_09 = Me.GetFieldDec(Me(dt740_155.I_Imp_09Column), dt740_155.I_Imp_09Column.ColumnName, False)
            End Get
            Set(value As Decimal)
                Me.SetField(Me(dt740_155.I_Imp_09Column), value, dt740_155.I_Imp_09Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_Imp_09(ByVal bolNegative As Boolean) As Decimal
            Get
                I_Imp_09 = Me.GetFieldDec(Me(dt740_155.I_Imp_09Column), dt740_155.I_Imp_09Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I_Imp_10() As Decimal
            Get
                I_Imp_10 = Me.GetFieldDec(Me(dt740_155.I_Imp_10Column), dt740_155.I_Imp_10Column.ColumnName, False)
            End Get
            Set(value As Decimal)
                Me.SetField(Me(dt740_155.I_Imp_10Column), value, dt740_155.I_Imp_10Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_Imp_10(ByVal bolNegative As Boolean) As Decimal
            Get
                I_Imp_10 = Me.GetFieldDec(Me(dt740_155.I_Imp_10Column), dt740_155.I_Imp_10Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I_Imp_11() As Decimal
            Get
                I_Imp_11 = Me.GetFieldDec(Me(dt740_155.I_Imp_11Column), dt740_155.I_Imp_11Column.ColumnName, False)
            End Get
            Set(value As Decimal)
                Me.SetField(Me(dt740_155.I_Imp_11Column), value, dt740_155.I_Imp_11Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_Imp_11(ByVal bolNegative As Boolean) As Decimal
            Get
                I_Imp_11 = Me.GetFieldDec(Me(dt740_155.I_Imp_11Column), dt740_155.I_Imp_11Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I_Plus_11() As Decimal
            Get
                I_Plus_11 = Me.GetFieldDec(Me(dt740_155.I_Plus_11Column), dt740_155.I_Plus_11Column.ColumnName, False)
            End Get
            Set(value As Decimal)
                Me.SetField(Me(dt740_155.I_Plus_11Column), value, dt740_155.I_Plus_11Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_Plus_11(ByVal bolNegative As Boolean) As Decimal
            Get
                I_Plus_11 = Me.GetFieldDec(Me(dt740_155.I_Plus_11Column), dt740_155.I_Plus_11Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I_Plus_12() As Decimal
            Get
                I_Plus_12 = Me.GetFieldDec(Me(dt740_155.I_Plus_12Column), dt740_155.I_Plus_12Column.ColumnName, False)
            End Get
            Set(value As Decimal)
                Me.SetField(Me(dt740_155.I_Plus_12Column), value, dt740_155.I_Plus_12Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_Plus_12(ByVal bolNegative As Boolean) As Decimal
            Get
                I_Plus_12 = Me.GetFieldDec(Me(dt740_155.I_Plus_12Column), dt740_155.I_Plus_12Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I_Plus_13() As Decimal
            Get
                I_Plus_13 = Me.GetFieldDec(Me(dt740_155.I_Plus_13Column), dt740_155.I_Plus_13Column.ColumnName, False)
            End Get
            Set(value As Decimal)
                Me.SetField(Me(dt740_155.I_Plus_13Column), value, dt740_155.I_Plus_13Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_Plus_13(ByVal bolNegative As Boolean) As Decimal
            Get
                I_Plus_13 = Me.GetFieldDec(Me(dt740_155.I_Plus_13Column), dt740_155.I_Plus_13Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I_Plus_14() As Decimal
            Get
                I_Plus_14 = Me.GetFieldDec(Me(dt740_155.I_Plus_14Column), dt740_155.I_Plus_14Column.ColumnName, False)
            End Get
            Set(value As Decimal)
                Me.SetField(Me(dt740_155.I_Plus_14Column), value, dt740_155.I_Plus_14Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_Plus_14(ByVal bolNegative As Boolean) As Decimal
            Get
                I_Plus_14 = Me.GetFieldDec(Me(dt740_155.I_Plus_14Column), dt740_155.I_Plus_14Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I_Plus_15() As Decimal
            Get
                I_Plus_15 = Me.GetFieldDec(Me(dt740_155.I_Plus_15Column), dt740_155.I_Plus_15Column.ColumnName, False)
            End Get
            Set(value As Decimal)
                Me.SetField(Me(dt740_155.I_Plus_15Column), value, dt740_155.I_Plus_15Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_Plus_15(ByVal bolNegative As Boolean) As Decimal
            Get
                I_Plus_15 = Me.GetFieldDec(Me(dt740_155.I_Plus_15Column), dt740_155.I_Plus_15Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Calc_I_07() As Short
            Get
                Calc_I_07 = Me.GetFieldShort(Me(dt740_155.Calc_I_07Column), dt740_155.Calc_I_07Column.ColumnName)
            End Get
            Set(value As Short)
                If "0|1".Contains(value.ToString) Then
                    Me.SetField(Me(dt740_155.Calc_I_07Column), value, dt740_155.Calc_I_07Column.ColumnName)
                Else
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_I_07 della tabella 740_155", value.ToString))
                End If
            End Set
        End Property
        
        Public Property I_07_11() As Decimal
            Get
                I_07_11 = Me.GetFieldDec(Me(dt740_155.I_07_11Column), dt740_155.I_07_11Column.ColumnName, False)
            End Get
            Set(value As Decimal)
                Me.SetField(Me(dt740_155.I_07_11Column), value, dt740_155.I_07_11Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_07_11(ByVal bolNegative As Boolean) As Decimal
            Get
                I_07_11 = Me.GetFieldDec(Me(dt740_155.I_07_11Column), dt740_155.I_07_11Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Calc_I_08() As Short
            Get
                Calc_I_08 = Me.GetFieldShort(Me(dt740_155.Calc_I_08Column), dt740_155.Calc_I_08Column.ColumnName)
            End Get
            Set(value As Short)
                If "0|1".Contains(value.ToString) Then
                    Me.SetField(Me(dt740_155.Calc_I_08Column), value, dt740_155.Calc_I_08Column.ColumnName)
                Else
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_I_08 della tabella 740_155", value.ToString))
                End If
            End Set
        End Property
        
        Public Property I_08_11() As Decimal
            Get
                I_08_11 = Me.GetFieldDec(Me(dt740_155.I_08_11Column), dt740_155.I_08_11Column.ColumnName, False)
            End Get
            Set(value As Decimal)
                Me.SetField(Me(dt740_155.I_08_11Column), value, dt740_155.I_08_11Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_08_11(ByVal bolNegative As Boolean) As Decimal
            Get
                I_08_11 = Me.GetFieldDec(Me(dt740_155.I_08_11Column), dt740_155.I_08_11Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I_08_12() As Decimal
            Get
                I_08_12 = Me.GetFieldDec(Me(dt740_155.I_08_12Column), dt740_155.I_08_12Column.ColumnName, False)
            End Get
            Set(value As Decimal)
                Me.SetField(Me(dt740_155.I_08_12Column), value, dt740_155.I_08_12Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_08_12(ByVal bolNegative As Boolean) As Decimal
            Get
                I_08_12 = Me.GetFieldDec(Me(dt740_155.I_08_12Column), dt740_155.I_08_12Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Calc_I_09() As Short
            Get
                Calc_I_09 = Me.GetFieldShort(Me(dt740_155.Calc_I_09Column), dt740_155.Calc_I_09Column.ColumnName)
            End Get
            Set(value As Short)
                If "0|1".Contains(value.ToString) Then
                    Me.SetField(Me(dt740_155.Calc_I_09Column), value, dt740_155.Calc_I_09Column.ColumnName)
                Else
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_I_09 della tabella 740_155", value.ToString))
                End If
            End Set
        End Property
        
        Public Property I_09_11() As Decimal
            Get
                I_09_11 = Me.GetFieldDec(Me(dt740_155.I_09_11Column), dt740_155.I_09_11Column.ColumnName, False)
            End Get
            Set(value As Decimal)
                Me.SetField(Me(dt740_155.I_09_11Column), value, dt740_155.I_09_11Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_09_11(ByVal bolNegative As Boolean) As Decimal
            Get
                I_09_11 = Me.GetFieldDec(Me(dt740_155.I_09_11Column), dt740_155.I_09_11Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I_09_12() As Decimal
            Get
                I_09_12 = Me.GetFieldDec(Me(dt740_155.I_09_12Column), dt740_155.I_09_12Column.ColumnName, False)
            End Get
            Set(value As Decimal)
                Me.SetField(Me(dt740_155.I_09_12Column), value, dt740_155.I_09_12Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_09_12(ByVal bolNegative As Boolean) As Decimal
            Get
                I_09_12 = Me.GetFieldDec(Me(dt740_155.I_09_12Column), dt740_155.I_09_12Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I_09_13() As Decimal
            Get
                I_09_13 = Me.GetFieldDec(Me(dt740_155.I_09_13Column), dt740_155.I_09_13Column.ColumnName, False)
            End Get
            Set(value As Decimal)
                Me.SetField(Me(dt740_155.I_09_13Column), value, dt740_155.I_09_13Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_09_13(ByVal bolNegative As Boolean) As Decimal
            Get
                I_09_13 = Me.GetFieldDec(Me(dt740_155.I_09_13Column), dt740_155.I_09_13Column.ColumnName, bolNegative)
            End Get
        End Property

    End Class
    
End Class
