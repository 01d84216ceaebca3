Option Strict Off
Option Explicit On

Partial Public Class ds740_410
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_410Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property O3Rev2() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_410.O3Rev2Column), Me.dt740_410.O3Rev2Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_410.O3Rev2Column), value, Me.dt740_410.O3Rev2Column.ColumnName)
            End Set
        End Property
        
        Public Property O3Opz3() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_410.O3Opz3Column), Me.dt740_410.O3Opz3Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_410.O3Opz3Column), value, Me.dt740_410.O3Opz3Column.ColumnName)
            End Set
        End Property
        
        Public Property O3Rev4() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_410.O3Rev4Column), Me.dt740_410.O3Rev4Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_410.O3Rev4Column), value, Me.dt740_410.O3Rev4Column.ColumnName)
            End Set
        End Property
        
        Public Property O3Opz5() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_410.O3Opz5Column), Me.dt740_410.O3Opz5Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_410.O3Opz5Column), value, Me.dt740_410.O3Opz5Column.ColumnName)
            End Set
        End Property
        
        Public Property O3Rev6() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_410.O3Rev6Column), Me.dt740_410.O3Rev6Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_410.O3Rev6Column), value, Me.dt740_410.O3Rev6Column.ColumnName)
            End Set
        End Property
        
        Public Property O4Opz1() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_410.O4Opz1Column), Me.dt740_410.O4Opz1Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_410.O4Opz1Column), value, Me.dt740_410.O4Opz1Column.ColumnName)
            End Set
        End Property
        
        Public Property O4Rev2() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_410.O4Rev2Column), Me.dt740_410.O4Rev2Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_410.O4Rev2Column), value, Me.dt740_410.O4Rev2Column.ColumnName)
            End Set
        End Property
        
        Public Property O5Opz1() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_410.O5Opz1Column), Me.dt740_410.O5Opz1Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_410.O5Opz1Column), value, Me.dt740_410.O5Opz1Column.ColumnName)
            End Set
        End Property
        
        Public Property O5Rev2() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_410.O5Rev2Column), Me.dt740_410.O5Rev2Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_410.O5Rev2Column), value, Me.dt740_410.O5Rev2Column.ColumnName)
            End Set
        End Property
        
        Public Property O6Opz1() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_410.O6Opz1Column), Me.dt740_410.O6Opz1Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_410.O6Opz1Column), value, Me.dt740_410.O6Opz1Column.ColumnName)
            End Set
        End Property
        
        Public Property O6Rev2() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_410.O6Rev2Column), Me.dt740_410.O6Rev2Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_410.O6Rev2Column), value, Me.dt740_410.O6Rev2Column.ColumnName)
            End Set
        End Property
        
        Public Property O7Opz1() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_410.O7Opz1Column), Me.dt740_410.O7Opz1Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_410.O7Opz1Column), value, Me.dt740_410.O7Opz1Column.ColumnName)
            End Set
        End Property
        
        Public Property O7Rev2() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_410.O7Rev2Column), Me.dt740_410.O7Rev2Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_410.O7Rev2Column), value, Me.dt740_410.O7Rev2Column.ColumnName)
            End Set
        End Property
        
        Public Property O8Opz1() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_410.O8Opz1Column), Me.dt740_410.O8Opz1Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_410.O8Opz1Column), value, Me.dt740_410.O8Opz1Column.ColumnName)
            End Set
        End Property
        
        Public Property O8Rev2() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_410.O8Rev2Column), Me.dt740_410.O8Rev2Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_410.O8Rev2Column), value, Me.dt740_410.O8Rev2Column.ColumnName)
            End Set
        End Property
        
        Public Property O9Opz1() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_410.O9Opz1Column), Me.dt740_410.O9Opz1Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_410.O9Opz1Column), value, Me.dt740_410.O9Opz1Column.ColumnName)
            End Set
        End Property
        
        Public Property O9Opz2() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_410.O9Opz2Column), Me.dt740_410.O9Opz2Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_410.O9Opz2Column), value, Me.dt740_410.O9Opz2Column.ColumnName)
            End Set
        End Property
        
        Public Property O9Opz3() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_410.O9Opz3Column), Me.dt740_410.O9Opz3Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_410.O9Opz3Column), value, Me.dt740_410.O9Opz3Column.ColumnName)
            End Set
        End Property
        
        Public Property O9Rev4() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_410.O9Rev4Column), Me.dt740_410.O9Rev4Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_410.O9Rev4Column), value, Me.dt740_410.O9Rev4Column.ColumnName)
            End Set
        End Property
        
        Public Property O9Rev5() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_410.O9Rev5Column), Me.dt740_410.O9Rev5Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_410.O9Rev5Column), value, Me.dt740_410.O9Rev5Column.ColumnName)
            End Set
        End Property
        
        Public Property O10OpzBe() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_410.O10OpzBeColumn), Me.dt740_410.O10OpzBeColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_410.O10OpzBeColumn), value, Me.dt740_410.O10OpzBeColumn.ColumnName)
            End Set
        End Property
        
        Public Property O10OpzDe() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_410.O10OpzDeColumn), Me.dt740_410.O10OpzDeColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_410.O10OpzDeColumn), value, Me.dt740_410.O10OpzDeColumn.ColumnName)
            End Set
        End Property
        
        Public Property O10OpzDk() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_410.O10OpzDkColumn), Me.dt740_410.O10OpzDkColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_410.O10OpzDkColumn), value, Me.dt740_410.O10OpzDkColumn.ColumnName)
            End Set
        End Property
        
        Public Property O10OpzEl() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_410.O10OpzElColumn), Me.dt740_410.O10OpzElColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_410.O10OpzElColumn), value, Me.dt740_410.O10OpzElColumn.ColumnName)
            End Set
        End Property
        
        Public Property O10OpzEs() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_410.O10OpzEsColumn), Me.dt740_410.O10OpzEsColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_410.O10OpzEsColumn), value, Me.dt740_410.O10OpzEsColumn.ColumnName)
            End Set
        End Property
        
        Public Property O10OpzFr() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_410.O10OpzFrColumn), Me.dt740_410.O10OpzFrColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_410.O10OpzFrColumn), value, Me.dt740_410.O10OpzFrColumn.ColumnName)
            End Set
        End Property
        
        Public Property O10OpzXi() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_410.O10OpzXiColumn), Me.dt740_410.O10OpzXiColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_410.O10OpzXiColumn), value, Me.dt740_410.O10OpzXiColumn.ColumnName)
            End Set
        End Property
        
        Public Property O10OpzIe() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_410.O10OpzIeColumn), Me.dt740_410.O10OpzIeColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_410.O10OpzIeColumn), value, Me.dt740_410.O10OpzIeColumn.ColumnName)
            End Set
        End Property
        
        Public Property O10OpzLu() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_410.O10OpzLuColumn), Me.dt740_410.O10OpzLuColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_410.O10OpzLuColumn), value, Me.dt740_410.O10OpzLuColumn.ColumnName)
            End Set
        End Property
        
        Public Property O10OpzNl() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_410.O10OpzNlColumn), Me.dt740_410.O10OpzNlColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_410.O10OpzNlColumn), value, Me.dt740_410.O10OpzNlColumn.ColumnName)
            End Set
        End Property
        
        Public Property O10OpzPt() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_410.O10OpzPtColumn), Me.dt740_410.O10OpzPtColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_410.O10OpzPtColumn), value, Me.dt740_410.O10OpzPtColumn.ColumnName)
            End Set
        End Property
        
        Public Property O10OpzSm() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_410.O10OpzSmColumn), Me.dt740_410.O10OpzSmColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_410.O10OpzSmColumn), value, Me.dt740_410.O10OpzSmColumn.ColumnName)
            End Set
        End Property
        
        Public Property O10OpzAt() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_410.O10OpzAtColumn), Me.dt740_410.O10OpzAtColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_410.O10OpzAtColumn), value, Me.dt740_410.O10OpzAtColumn.ColumnName)
            End Set
        End Property
        
        Public Property O10OpzFi() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_410.O10OpzFiColumn), Me.dt740_410.O10OpzFiColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_410.O10OpzFiColumn), value, Me.dt740_410.O10OpzFiColumn.ColumnName)
            End Set
        End Property
        
        Public Property O10OpzSe() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_410.O10OpzSeColumn), Me.dt740_410.O10OpzSeColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_410.O10OpzSeColumn), value, Me.dt740_410.O10OpzSeColumn.ColumnName)
            End Set
        End Property
        
        Public Property O10OpzCy() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_410.O10OpzCyColumn), Me.dt740_410.O10OpzCyColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_410.O10OpzCyColumn), value, Me.dt740_410.O10OpzCyColumn.ColumnName)
            End Set
        End Property
        
        Public Property O10OpzEe() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_410.O10OpzEeColumn), Me.dt740_410.O10OpzEeColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_410.O10OpzEeColumn), value, Me.dt740_410.O10OpzEeColumn.ColumnName)
            End Set
        End Property
    End Class
    
End Class
