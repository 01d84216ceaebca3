Option Strict Off
Option Explicit On

Partial Public Class ds740_154
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_154Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property C_10_11() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_154.C_10_11Column), Me.dt740_154.C_10_11Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_154.C_10_11Column), value, Me.dt740_154.C_10_11Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property C_10_11(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_154.C_10_11Column), Me.dt740_154.C_10_11Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property C_10_12() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_154.C_10_12Column), Me.dt740_154.C_10_12Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_154.C_10_12Column), value, Me.dt740_154.C_10_12Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property C_10_12(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_154.C_10_12Column), Me.dt740_154.C_10_12Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property C_10_13() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_154.C_10_13Column), Me.dt740_154.C_10_13Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_154.C_10_13Column), value, Me.dt740_154.C_10_13Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property C_10_13(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_154.C_10_13Column), Me.dt740_154.C_10_13Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property C_10_14() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_154.C_10_14Column), Me.dt740_154.C_10_14Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_154.C_10_14Column), value, Me.dt740_154.C_10_14Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property C_10_14(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_154.C_10_14Column), Me.dt740_154.C_10_14Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property C_11_11() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_154.C_11_11Column), Me.dt740_154.C_11_11Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_154.C_11_11Column), value, Me.dt740_154.C_11_11Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property C_11_11(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_154.C_11_11Column), Me.dt740_154.C_11_11Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property C_11_12() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_154.C_11_12Column), Me.dt740_154.C_11_12Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_154.C_11_12Column), value, Me.dt740_154.C_11_12Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property C_11_12(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_154.C_11_12Column), Me.dt740_154.C_11_12Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property C_11_13() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_154.C_11_13Column), Me.dt740_154.C_11_13Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_154.C_11_13Column), value, Me.dt740_154.C_11_13Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property C_11_13(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_154.C_11_13Column), Me.dt740_154.C_11_13Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property C_11_14() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_154.C_11_14Column), Me.dt740_154.C_11_14Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_154.C_11_14Column), value, Me.dt740_154.C_11_14Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property C_11_14(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_154.C_11_14Column), Me.dt740_154.C_11_14Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property C_11_15() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_154.C_11_15Column), Me.dt740_154.C_11_15Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_154.C_11_15Column), value, Me.dt740_154.C_11_15Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property C_11_15(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_154.C_11_15Column), Me.dt740_154.C_11_15Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property C_12_12() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_154.C_12_12Column), Me.dt740_154.C_12_12Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_154.C_12_12Column), value, Me.dt740_154.C_12_12Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property C_12_12(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_154.C_12_12Column), Me.dt740_154.C_12_12Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property C_12_13() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_154.C_12_13Column), Me.dt740_154.C_12_13Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_154.C_12_13Column), value, Me.dt740_154.C_12_13Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property C_12_13(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_154.C_12_13Column), Me.dt740_154.C_12_13Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property C_12_14() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_154.C_12_14Column), Me.dt740_154.C_12_14Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_154.C_12_14Column), value, Me.dt740_154.C_12_14Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property C_12_14(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_154.C_12_14Column), Me.dt740_154.C_12_14Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property C_12_15() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_154.C_12_15Column), Me.dt740_154.C_12_15Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_154.C_12_15Column), value, Me.dt740_154.C_12_15Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property C_12_15(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_154.C_12_15Column), Me.dt740_154.C_12_15Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property C_12_16() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_154.C_12_16Column), Me.dt740_154.C_12_16Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_154.C_12_16Column), value, Me.dt740_154.C_12_16Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property C_12_16(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_154.C_12_16Column), Me.dt740_154.C_12_16Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property C_Tot_11() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_154.C_Tot_11Column), Me.dt740_154.C_Tot_11Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_154.C_Tot_11Column), value, Me.dt740_154.C_Tot_11Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property C_Tot_11(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_154.C_Tot_11Column), Me.dt740_154.C_Tot_11Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property C_Tot_12() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_154.C_Tot_12Column), Me.dt740_154.C_Tot_12Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_154.C_Tot_12Column), value, Me.dt740_154.C_Tot_12Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property C_Tot_12(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_154.C_Tot_12Column), Me.dt740_154.C_Tot_12Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property C_Tot_13() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_154.C_Tot_13Column), Me.dt740_154.C_Tot_13Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_154.C_Tot_13Column), value, Me.dt740_154.C_Tot_13Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property C_Tot_13(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_154.C_Tot_13Column), Me.dt740_154.C_Tot_13Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property C_Tot_14() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_154.C_Tot_14Column), Me.dt740_154.C_Tot_14Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_154.C_Tot_14Column), value, Me.dt740_154.C_Tot_14Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property C_Tot_14(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_154.C_Tot_14Column), Me.dt740_154.C_Tot_14Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property C_Tot_15() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_154.C_Tot_15Column), Me.dt740_154.C_Tot_15Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_154.C_Tot_15Column), value, Me.dt740_154.C_Tot_15Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property C_Tot_15(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_154.C_Tot_15Column), Me.dt740_154.C_Tot_15Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property C_Tot_16() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_154.C_Tot_16Column), Me.dt740_154.C_Tot_16Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_154.C_Tot_16Column), value, Me.dt740_154.C_Tot_16Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property C_Tot_16(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_154.C_Tot_16Column), Me.dt740_154.C_Tot_16Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property C_Annota1() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_154.C_Annota1Column), Me.dt740_154.C_Annota1Column.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_154.C_Annota1Column), value, Me.dt740_154.C_Annota1Column.ColumnName)
            End Set
        End Property
        
        Public Property C_Annota2() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_154.C_Annota2Column), Me.dt740_154.C_Annota2Column.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_154.C_Annota2Column), value, Me.dt740_154.C_Annota2Column.ColumnName)
            End Set
        End Property
        
        Public Property Calc_D() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_154.Calc_DColumn), Me.dt740_154.Calc_DColumn.ColumnName)
            End Get
            Set
                If Not "0|1".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_D della tabella 740_154", value.ToString))
                Else
                                MyBase.SetField(Me(Me.dt740_154.Calc_DColumn), value, Me.dt740_154.Calc_DColumn.ColumnName)
                End If
            End Set
        End Property
        
        Public Property D_Imp_07() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_154.D_Imp_07Column), Me.dt740_154.D_Imp_07Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_154.D_Imp_07Column), value, Me.dt740_154.D_Imp_07Column.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
