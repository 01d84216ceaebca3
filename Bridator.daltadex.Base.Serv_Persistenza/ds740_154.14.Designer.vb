Option Strict Off
Option Explicit On

Partial Public Class ds740_154
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_154Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property F_Tot_12() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.F_Tot_12Column), Me.dt740_154.F_Tot_12Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_154.F_Tot_12Column), value, Me.dt740_154.F_Tot_12Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F_Tot_12(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.F_Tot_12Column), Me.dt740_154.F_Tot_12Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F_Annota1() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_154.F_Annota1Column), Me.dt740_154.F_Annota1Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_154.F_Annota1Column), value, Me.dt740_154.F_Annota1Column.ColumnName)
            End Set
        End Property
        
        Public Property F_Annota2() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_154.F_Annota2Column), Me.dt740_154.F_Annota2Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_154.F_Annota2Column), value, Me.dt740_154.F_Annota2Column.ColumnName)
            End Set
        End Property
        
        Public Property Calc_G() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_154.Calc_GColumn), Me.dt740_154.Calc_GColumn.ColumnName)
            End Get
            Set
                If ("0|1".Contains(value.ToString) = False) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_G della tabella 740_154", value.ToString))
                    Return
                End If
                Me.SetField(Me(Me.dt740_154.Calc_GColumn), value, Me.dt740_154.Calc_GColumn.ColumnName)
            End Set
        End Property
        
        Public Property G_Calc_07() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_154.G_Calc_07Column), Me.dt740_154.G_Calc_07Column.ColumnName)
            End Get
            Set
                If ("0|1|2|3|4".Contains(value.ToString) = False) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna G_Calc_07 della tabella 740_154", value.ToString))
                    Return
                End If
                Me.SetField(Me(Me.dt740_154.G_Calc_07Column), value, Me.dt740_154.G_Calc_07Column.ColumnName)
            End Set
        End Property
        
        Public Property G_Calc_08() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_154.G_Calc_08Column), Me.dt740_154.G_Calc_08Column.ColumnName)
            End Get
            Set
                If ("0|1|2|3|4".Contains(value.ToString) = False) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna G_Calc_08 della tabella 740_154", value.ToString))
                    Return
                End If
                Me.SetField(Me(Me.dt740_154.G_Calc_08Column), value, Me.dt740_154.G_Calc_08Column.ColumnName)
            End Set
        End Property
        
        Public Property G_Calc_09() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_154.G_Calc_09Column), Me.dt740_154.G_Calc_09Column.ColumnName)
            End Get
            Set
                If ("0|1|2|3|4".Contains(value.ToString) = False) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna G_Calc_09 della tabella 740_154", value.ToString))
                    Return
                End If
                Me.SetField(Me(Me.dt740_154.G_Calc_09Column), value, Me.dt740_154.G_Calc_09Column.ColumnName)
            End Set
        End Property
        
        Public Property G_Calc_10() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_154.G_Calc_10Column), Me.dt740_154.G_Calc_10Column.ColumnName)
            End Get
            Set
                If ("0|1|2|3|4".Contains(value.ToString) = False) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna G_Calc_10 della tabella 740_154", value.ToString))
                    Return
                End If
                Me.SetField(Me(Me.dt740_154.G_Calc_10Column), value, Me.dt740_154.G_Calc_10Column.ColumnName)
            End Set
        End Property
        
        Public Property G_Calc_11() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_154.G_Calc_11Column), Me.dt740_154.G_Calc_11Column.ColumnName)
            End Get
            Set
                If ("0|1|2|3|4".Contains(value.ToString) = False) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna G_Calc_11 della tabella 740_154", value.ToString))
                    Return
                End If
                Me.SetField(Me(Me.dt740_154.G_Calc_11Column), value, Me.dt740_154.G_Calc_11Column.ColumnName)
            End Set
        End Property
        
        Public Property G_Imp_07() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.G_Imp_07Column), Me.dt740_154.G_Imp_07Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_154.G_Imp_07Column), value, Me.dt740_154.G_Imp_07Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G_Imp_07(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.G_Imp_07Column), Me.dt740_154.G_Imp_07Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G_Imp_08() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.G_Imp_08Column), Me.dt740_154.G_Imp_08Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_154.G_Imp_08Column), value, Me.dt740_154.G_Imp_08Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G_Imp_08(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.G_Imp_08Column), Me.dt740_154.G_Imp_08Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G_Imp_09() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.G_Imp_09Column), Me.dt740_154.G_Imp_09Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_154.G_Imp_09Column), value, Me.dt740_154.G_Imp_09Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G_Imp_09(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.G_Imp_09Column), Me.dt740_154.G_Imp_09Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G_Imp_10() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.G_Imp_10Column), Me.dt740_154.G_Imp_10Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_154.G_Imp_10Column), value, Me.dt740_154.G_Imp_10Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G_Imp_10(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.G_Imp_10Column), Me.dt740_154.G_Imp_10Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G_Imp_11() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.G_Imp_11Column), Me.dt740_154.G_Imp_11Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_154.G_Imp_11Column), value, Me.dt740_154.G_Imp_11Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G_Imp_11(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.G_Imp_11Column), Me.dt740_154.G_Imp_11Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G_Plus_11() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.G_Plus_11Column), Me.dt740_154.G_Plus_11Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_154.G_Plus_11Column), value, Me.dt740_154.G_Plus_11Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G_Plus_11(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.G_Plus_11Column), Me.dt740_154.G_Plus_11Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G_Plus_12() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.G_Plus_12Column), Me.dt740_154.G_Plus_12Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_154.G_Plus_12Column), value, Me.dt740_154.G_Plus_12Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G_Plus_12(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.G_Plus_12Column), Me.dt740_154.G_Plus_12Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G_Plus_13() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.G_Plus_13Column), Me.dt740_154.G_Plus_13Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_154.G_Plus_13Column), value, Me.dt740_154.G_Plus_13Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G_Plus_13(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.G_Plus_13Column), Me.dt740_154.G_Plus_13Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G_Plus_14() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.G_Plus_14Column), Me.dt740_154.G_Plus_14Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_154.G_Plus_14Column), value, Me.dt740_154.G_Plus_14Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G_Plus_14(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.G_Plus_14Column), Me.dt740_154.G_Plus_14Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G_Plus_15() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.G_Plus_15Column), Me.dt740_154.G_Plus_15Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_154.G_Plus_15Column), value, Me.dt740_154.G_Plus_15Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G_Plus_15(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.G_Plus_15Column), Me.dt740_154.G_Plus_15Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Calc_G_07() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_154.Calc_G_07Column), Me.dt740_154.Calc_G_07Column.ColumnName)
            End Get
            Set
                If ("0|1".Contains(value.ToString) = False) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_G_07 della tabella 740_154", value.ToString))
                    Return
                End If
                Me.SetField(Me(Me.dt740_154.Calc_G_07Column), value, Me.dt740_154.Calc_G_07Column.ColumnName)
            End Set
        End Property
        
        Public Property G_07_11() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.G_07_11Column), Me.dt740_154.G_07_11Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_154.G_07_11Column), value, Me.dt740_154.G_07_11Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G_07_11(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.G_07_11Column), Me.dt740_154.G_07_11Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Calc_G_08() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_154.Calc_G_08Column), Me.dt740_154.Calc_G_08Column.ColumnName)
            End Get
            Set
                If ("0|1".Contains(value.ToString) = False) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_G_08 della tabella 740_154", value.ToString))
                    Return
                End If
                Me.SetField(Me(Me.dt740_154.Calc_G_08Column), value, Me.dt740_154.Calc_G_08Column.ColumnName)
            End Set
        End Property
        
        Public Property G_08_11() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.G_08_11Column), Me.dt740_154.G_08_11Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_154.G_08_11Column), value, Me.dt740_154.G_08_11Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G_08_11(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.G_08_11Column), Me.dt740_154.G_08_11Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G_08_12() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.G_08_12Column), Me.dt740_154.G_08_12Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_154.G_08_12Column), value, Me.dt740_154.G_08_12Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G_08_12(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.G_08_12Column), Me.dt740_154.G_08_12Column.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class
