Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_109
    Inherits DataSetBase
    
    Partial Public Class _740_109Row
        Inherits DataRowBase
        
        Public Property T102c4() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T102c4Column), Me.dt740_109.T102c4Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_109.T102c4Column), value, Me.dt740_109.T102c4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property T102c4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T102c4Column), Me.dt740_109.T102c4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property T102c5() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T102c5Column), Me.dt740_109.T102c5Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_109.T102c5Column), value, Me.dt740_109.T102c5Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property T102c5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T102c5Column), Me.dt740_109.T102c5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property T103c1_Ecc_Ins() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T103c1_Ecc_InsColumn), Me.dt740_109.T103c1_Ecc_InsColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_109.T103c1_Ecc_InsColumn), value, Me.dt740_109.T103c1_Ecc_InsColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property T103c1_Ecc_Ins(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T103c1_Ecc_InsColumn), Me.dt740_109.T103c1_Ecc_InsColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property T103c2_Ecc_Ins() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T103c2_Ecc_InsColumn), Me.dt740_109.T103c2_Ecc_InsColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_109.T103c2_Ecc_InsColumn), value, Me.dt740_109.T103c2_Ecc_InsColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property T103c2_Ecc_Ins(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T103c2_Ecc_InsColumn), Me.dt740_109.T103c2_Ecc_InsColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property T103c3_Ecc_Ins() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T103c3_Ecc_InsColumn), Me.dt740_109.T103c3_Ecc_InsColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_109.T103c3_Ecc_InsColumn), value, Me.dt740_109.T103c3_Ecc_InsColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property T103c3_Ecc_Ins(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T103c3_Ecc_InsColumn), Me.dt740_109.T103c3_Ecc_InsColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property T103c4_Ecc_Ins() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T103c4_Ecc_InsColumn), Me.dt740_109.T103c4_Ecc_InsColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_109.T103c4_Ecc_InsColumn), value, Me.dt740_109.T103c4_Ecc_InsColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property T103c4_Ecc_Ins(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T103c4_Ecc_InsColumn), Me.dt740_109.T103c4_Ecc_InsColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property T103c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T103c1Column), Me.dt740_109.T103c1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_109.T103c1Column), value, Me.dt740_109.T103c1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property T103c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T103c1Column), Me.dt740_109.T103c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property T103c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T103c2Column), Me.dt740_109.T103c2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_109.T103c2Column), value, Me.dt740_109.T103c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property T103c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T103c2Column), Me.dt740_109.T103c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property T103c3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T103c3Column), Me.dt740_109.T103c3Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_109.T103c3Column), value, Me.dt740_109.T103c3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property T103c3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T103c3Column), Me.dt740_109.T103c3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property T103c4() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T103c4Column), Me.dt740_109.T103c4Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_109.T103c4Column), value, Me.dt740_109.T103c4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property T103c4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T103c4Column), Me.dt740_109.T103c4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property T103c5() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T103c5Column), Me.dt740_109.T103c5Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_109.T103c5Column), value, Me.dt740_109.T103c5Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property T103c5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T103c5Column), Me.dt740_109.T103c5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property T104c1_Ecc_Ins() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T104c1_Ecc_InsColumn), Me.dt740_109.T104c1_Ecc_InsColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_109.T104c1_Ecc_InsColumn), value, Me.dt740_109.T104c1_Ecc_InsColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property T104c1_Ecc_Ins(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T104c1_Ecc_InsColumn), Me.dt740_109.T104c1_Ecc_InsColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property T104c2_Ecc_Ins() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T104c2_Ecc_InsColumn), Me.dt740_109.T104c2_Ecc_InsColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_109.T104c2_Ecc_InsColumn), value, Me.dt740_109.T104c2_Ecc_InsColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property T104c2_Ecc_Ins(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T104c2_Ecc_InsColumn), Me.dt740_109.T104c2_Ecc_InsColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property T104c3_Ecc_Ins() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T104c3_Ecc_InsColumn), Me.dt740_109.T104c3_Ecc_InsColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_109.T104c3_Ecc_InsColumn), value, Me.dt740_109.T104c3_Ecc_InsColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property T104c3_Ecc_Ins(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T104c3_Ecc_InsColumn), Me.dt740_109.T104c3_Ecc_InsColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property T104c4_Ecc_Ins() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T104c4_Ecc_InsColumn), Me.dt740_109.T104c4_Ecc_InsColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_109.T104c4_Ecc_InsColumn), value, Me.dt740_109.T104c4_Ecc_InsColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property T104c4_Ecc_Ins(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T104c4_Ecc_InsColumn), Me.dt740_109.T104c4_Ecc_InsColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property T104c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T104c1Column), Me.dt740_109.T104c1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_109.T104c1Column), value, Me.dt740_109.T104c1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property T104c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T104c1Column), Me.dt740_109.T104c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property T104c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T104c2Column), Me.dt740_109.T104c2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_109.T104c2Column), value, Me.dt740_109.T104c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property T104c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T104c2Column), Me.dt740_109.T104c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property T104c3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T104c3Column), Me.dt740_109.T104c3Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_109.T104c3Column), value, Me.dt740_109.T104c3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property T104c3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T104c3Column), Me.dt740_109.T104c3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property T104c4() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T104c4Column), Me.dt740_109.T104c4Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_109.T104c4Column), value, Me.dt740_109.T104c4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property T104c4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T104c4Column), Me.dt740_109.T104c4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property T104c5() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T104c5Column), Me.dt740_109.T104c5Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_109.T104c5Column), value, Me.dt740_109.T104c5Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property T104c5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T104c5Column), Me.dt740_109.T104c5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property T105c1_Ecc_Ins() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T105c1_Ecc_InsColumn), Me.dt740_109.T105c1_Ecc_InsColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_109.T105c1_Ecc_InsColumn), value, Me.dt740_109.T105c1_Ecc_InsColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property T105c1_Ecc_Ins(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T105c1_Ecc_InsColumn), Me.dt740_109.T105c1_Ecc_InsColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property T105c2_Ecc_Ins() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T105c2_Ecc_InsColumn), Me.dt740_109.T105c2_Ecc_InsColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_109.T105c2_Ecc_InsColumn), value, Me.dt740_109.T105c2_Ecc_InsColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property T105c2_Ecc_Ins(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T105c2_Ecc_InsColumn), Me.dt740_109.T105c2_Ecc_InsColumn.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class
