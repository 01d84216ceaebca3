Partial Public Class ds740_154
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_154Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property Calc_D_10() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_154.Calc_D_10Column), Me.dt740_154.Calc_D_10Column.ColumnName)
            End Get
            Set
       If Not "0|1".Contains(Value.ToString) Then
      MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_D_10 della tabella 740_154", Value.ToString))
      Return
     End If
     Me.SetField(Me(Me.dt740_154.Calc_D_10Column), Value, Me.dt740_154.Calc_D_10Column.ColumnName)
            End Set
        End Property
        
        Public Property D_10_11() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.D_10_11Column), Me.dt740_154.D_10_11Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_154.D_10_11Column), Value, Me.dt740_154.D_10_11Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property D_10_11(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.D_10_11Column), Me.dt740_154.D_10_11Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property D_10_12() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.D_10_12Column), Me.dt740_154.D_10_12Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_154.D_10_12Column), Value, Me.dt740_154.D_10_12Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property D_10_12(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.D_10_12Column), Me.dt740_154.D_10_12Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property D_10_13() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.D_10_13Column), Me.dt740_154.D_10_13Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_154.D_10_13Column), Value, Me.dt740_154.D_10_13Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property D_10_13(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.D_10_13Column), Me.dt740_154.D_10_13Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property D_10_14() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.D_10_14Column), Me.dt740_154.D_10_14Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_154.D_10_14Column), Value, Me.dt740_154.D_10_14Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property D_10_14(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.D_10_14Column), Me.dt740_154.D_10_14Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Calc_D_11() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_154.Calc_D_11Column), Me.dt740_154.Calc_D_11Column.ColumnName)
            End Get
            Set
       If Not "0|1".Contains(Value.ToString) Then
      MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_D_11 della tabella 740_154", Value.ToString))
      Return
     End If
     Me.SetField(Me(Me.dt740_154.Calc_D_11Column), Value, Me.dt740_154.Calc_D_11Column.ColumnName)
            End Set
        End Property
        
        Public Property D_11_11() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.D_11_11Column), Me.dt740_154.D_11_11Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_154.D_11_11Column), Value, Me.dt740_154.D_11_11Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property D_11_11(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.D_11_11Column), Me.dt740_154.D_11_11Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property D_11_12() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.D_11_12Column), Me.dt740_154.D_11_12Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_154.D_11_12Column), Value, Me.dt740_154.D_11_12Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property D_11_12(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.D_11_12Column), Me.dt740_154.D_11_12Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property D_11_13() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.D_11_13Column), Me.dt740_154.D_11_13Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_154.D_11_13Column), Value, Me.dt740_154.D_11_13Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property D_11_13(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.D_11_13Column), Me.dt740_154.D_11_13Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property D_11_14() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.D_11_14Column), Me.dt740_154.D_11_14Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_154.D_11_14Column), Value, Me.dt740_154.D_11_14Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property D_11_14(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.D_11_14Column), Me.dt740_154.D_11_14Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property D_11_15() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.D_11_15Column), Me.dt740_154.D_11_15Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_154.D_11_15Column), Value, Me.dt740_154.D_11_15Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property D_11_15(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.D_11_15Column), Me.dt740_154.D_11_15Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property D_Tot_11() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.D_Tot_11Column), Me.dt740_154.D_Tot_11Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_154.D_Tot_11Column), Value, Me.dt740_154.D_Tot_11Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property D_Tot_11(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.D_Tot_11Column), Me.dt740_154.D_Tot_11Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property D_Tot_12() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.D_Tot_12Column), Me.dt740_154.D_Tot_12Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_154.D_Tot_12Column), Value, Me.dt740_154.D_Tot_12Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property D_Tot_12(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.D_Tot_12Column), Me.dt740_154.D_Tot_12Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property D_Tot_13() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.D_Tot_13Column), Me.dt740_154.D_Tot_13Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_154.D_Tot_13Column), Value, Me.dt740_154.D_Tot_13Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property D_Tot_13(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.D_Tot_13Column), Me.dt740_154.D_Tot_13Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property D_Tot_14() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.D_Tot_14Column), Me.dt740_154.D_Tot_14Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_154.D_Tot_14Column), Value, Me.dt740_154.D_Tot_14Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property D_Tot_14(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.D_Tot_14Column), Me.dt740_154.D_Tot_14Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property D_Tot_15() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.D_Tot_15Column), Me.dt740_154.D_Tot_15Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_154.D_Tot_15Column), Value, Me.dt740_154.D_Tot_15Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property D_Tot_15(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.D_Tot_15Column), Me.dt740_154.D_Tot_15Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property D_Annota1() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_154.D_Annota1Column), Me.dt740_154.D_Annota1Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_154.D_Annota1Column), Value, Me.dt740_154.D_Annota1Column.ColumnName)
            End Set
        End Property
        
        Public Property D_Annota2() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_154.D_Annota2Column), Me.dt740_154.D_Annota2Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_154.D_Annota2Column), Value, Me.dt740_154.D_Annota2Column.ColumnName)
            End Set
        End Property
        
        Public Property Calc_E() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_154.Calc_EColumn), Me.dt740_154.Calc_EColumn.ColumnName)
            End Get
            Set
       If Not "0|1".Contains(Value.ToString) Then
      MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_E della tabella 740_154", Value.ToString))
      Return
     End If
     Me.SetField(Me(Me.dt740_154.Calc_EColumn), Value, Me.dt740_154.Calc_EColumn.ColumnName)
            End Set
        End Property
        
        Public Property E_Plus_Imp() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.E_Plus_ImpColumn), Me.dt740_154.E_Plus_ImpColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_154.E_Plus_ImpColumn), Value, Me.dt740_154.E_Plus_ImpColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property E_Plus_Imp(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.E_Plus_ImpColumn), Me.dt740_154.E_Plus_ImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property E_Plus_11() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.E_Plus_11Column), Me.dt740_154.E_Plus_11Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_154.E_Plus_11Column), Value, Me.dt740_154.E_Plus_11Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property E_Plus_11(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.E_Plus_11Column), Me.dt740_154.E_Plus_11Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property E_Plus_12() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.E_Plus_12Column), Me.dt740_154.E_Plus_12Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_154.E_Plus_12Column), Value, Me.dt740_154.E_Plus_12Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property E_Plus_12(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.E_Plus_12Column), Me.dt740_154.E_Plus_12Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property E_Plus_13() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.E_Plus_13Column), Me.dt740_154.E_Plus_13Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_154.E_Plus_13Column), Value, Me.dt740_154.E_Plus_13Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property E_Plus_13(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.E_Plus_13Column), Me.dt740_154.E_Plus_13Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property E_Plus_14() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.E_Plus_14Column), Me.dt740_154.E_Plus_14Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_154.E_Plus_14Column), Value, Me.dt740_154.E_Plus_14Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property E_Plus_14(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.E_Plus_14Column), Me.dt740_154.E_Plus_14Column.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class
