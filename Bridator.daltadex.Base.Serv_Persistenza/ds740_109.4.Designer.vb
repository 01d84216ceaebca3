Partial Public Class ds740_109
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_109Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property T82c2 As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_109.T82c2Column), Me.dt740_109.T82c2Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_109.T82c2Column), value, Me.dt740_109.T82c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property T82c2(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_109.T82c2Column), Me.dt740_109.T82c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property T82c3 As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_109.T82c3Column), Me.dt740_109.T82c3Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_109.T82c3Column), value, Me.dt740_109.T82c3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property T82c3(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_109.T82c3Column), Me.dt740_109.T82c3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property T86 As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_109.T86Column), Me.dt740_109.T86Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_109.T86Column), value, Me.dt740_109.T86Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property T86(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_109.T86Column), Me.dt740_109.T86Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property T88 As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_109.T88Column), Me.dt740_109.T88Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_109.T88Column), value, Me.dt740_109.T88Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property T88(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_109.T88Column), Me.dt740_109.T88Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property T89 As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_109.T89Column), Me.dt740_109.T89Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_109.T89Column), value, Me.dt740_109.T89Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property T89(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_109.T89Column), Me.dt740_109.T89Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property T90 As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_109.T90Column), Me.dt740_109.T90Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_109.T90Column), value, Me.dt740_109.T90Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property T90(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_109.T90Column), Me.dt740_109.T90Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Calc_T_Minus As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(Me.dt740_109.Calc_T_MinusColumn), Me.dt740_109.Calc_T_MinusColumn.ColumnName)
            End Get
            Set
                Dim sTmp$ = value.ToString
                If "0|1".Contains(sTmp) Then
                    MyBase.SetField(MyBase.Item(Me.dt740_109.Calc_T_MinusColumn), value, Me.dt740_109.Calc_T_MinusColumn.ColumnName)
                Else
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_T_Minus della tabella 740_109", sTmp))
                End If
            End Set
        End Property
        
        Public Property T101c1_Ecc_Ins As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_109.T101c1_Ecc_InsColumn), Me.dt740_109.T101c1_Ecc_InsColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_109.T101c1_Ecc_InsColumn), value, Me.dt740_109.T101c1_Ecc_InsColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property T101c1_Ecc_Ins(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_109.T101c1_Ecc_InsColumn), Me.dt740_109.T101c1_Ecc_InsColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property T101c2_Ecc_Ins As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_109.T101c2_Ecc_InsColumn), Me.dt740_109.T101c2_Ecc_InsColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_109.T101c2_Ecc_InsColumn), value, Me.dt740_109.T101c2_Ecc_InsColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property T101c2_Ecc_Ins(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_109.T101c2_Ecc_InsColumn), Me.dt740_109.T101c2_Ecc_InsColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property T101c3_Ecc_Ins As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_109.T101c3_Ecc_InsColumn), Me.dt740_109.T101c3_Ecc_InsColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_109.T101c3_Ecc_InsColumn), value, Me.dt740_109.T101c3_Ecc_InsColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property T101c3_Ecc_Ins(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_109.T101c3_Ecc_InsColumn), Me.dt740_109.T101c3_Ecc_InsColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property T101c4_Ecc_Ins As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_109.T101c4_Ecc_InsColumn), Me.dt740_109.T101c4_Ecc_InsColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_109.T101c4_Ecc_InsColumn), value, Me.dt740_109.T101c4_Ecc_InsColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property T101c4_Ecc_Ins(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_109.T101c4_Ecc_InsColumn), Me.dt740_109.T101c4_Ecc_InsColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property T101c1 As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_109.T101c1Column), Me.dt740_109.T101c1Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_109.T101c1Column), value, Me.dt740_109.T101c1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property T101c1(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_109.T101c1Column), Me.dt740_109.T101c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property T101c2 As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_109.T101c2Column), Me.dt740_109.T101c2Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_109.T101c2Column), value, Me.dt740_109.T101c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property T101c2(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_109.T101c2Column), Me.dt740_109.T101c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property T101c3 As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_109.T101c3Column), Me.dt740_109.T101c3Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_109.T101c3Column), value, Me.dt740_109.T101c3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property T101c3(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_109.T101c3Column), Me.dt740_109.T101c3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property T101c4 As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_109.T101c4Column), Me.dt740_109.T101c4Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_109.T101c4Column), value, Me.dt740_109.T101c4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property T101c4(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_109.T101c4Column), Me.dt740_109.T101c4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property T101c5 As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_109.T101c5Column), Me.dt740_109.T101c5Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_109.T101c5Column), value, Me.dt740_109.T101c5Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property T101c5(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_109.T101c5Column), Me.dt740_109.T101c5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property T102c1_Ecc_Ins As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_109.T102c1_Ecc_InsColumn), Me.dt740_109.T102c1_Ecc_InsColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_109.T102c1_Ecc_InsColumn), value, Me.dt740_109.T102c1_Ecc_InsColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property T102c1_Ecc_Ins(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_109.T102c1_Ecc_InsColumn), Me.dt740_109.T102c1_Ecc_InsColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property T102c2_Ecc_Ins As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_109.T102c2_Ecc_InsColumn), Me.dt740_109.T102c2_Ecc_InsColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_109.T102c2_Ecc_InsColumn), value, Me.dt740_109.T102c2_Ecc_InsColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property T102c2_Ecc_Ins(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_109.T102c2_Ecc_InsColumn), Me.dt740_109.T102c2_Ecc_InsColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property T102c3_Ecc_Ins As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_109.T102c3_Ecc_InsColumn), Me.dt740_109.T102c3_Ecc_InsColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_109.T102c3_Ecc_InsColumn), value, Me.dt740_109.T102c3_Ecc_InsColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property T102c3_Ecc_Ins(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_109.T102c3_Ecc_InsColumn), Me.dt740_109.T102c3_Ecc_InsColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property T102c4_Ecc_Ins As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_109.T102c4_Ecc_InsColumn), Me.dt740_109.T102c4_Ecc_InsColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_109.T102c4_Ecc_InsColumn), value, Me.dt740_109.T102c4_Ecc_InsColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property T102c4_Ecc_Ins(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_109.T102c4_Ecc_InsColumn), Me.dt740_109.T102c4_Ecc_InsColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property T102c1 As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_109.T102c1Column), Me.dt740_109.T102c1Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_109.T102c1Column), value, Me.dt740_109.T102c1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property T102c1(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_109.T102c1Column), Me.dt740_109.T102c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property T102c2 As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_109.T102c2Column), Me.dt740_109.T102c2Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_109.T102c2Column), value, Me.dt740_109.T102c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property T102c2(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_109.T102c2Column), Me.dt740_109.T102c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property T102c3 As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_109.T102c3Column), Me.dt740_109.T102c3Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_109.T102c3Column), value, Me.dt740_109.T102c3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property T102c3(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_109.T102c3Column), Me.dt740_109.T102c3Column.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class
