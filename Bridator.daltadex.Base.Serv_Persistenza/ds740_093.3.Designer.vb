Partial Public Class ds740_093
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_093Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property ImpSost17 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_093.ImpSost17Column), Me.dt740_093.ImpSost17Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_093.ImpSost17Column), value, Me.dt740_093.ImpSost17Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpSost17(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_093.ImpSost17Column), Me.dt740_093.ImpSost17Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpSost As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_093.ImpSostColumn), Me.dt740_093.ImpSostColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_093.ImpSostColumn), value, Me.dt740_093.ImpSostColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpSost(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_093.ImpSostColumn), Me.dt740_093.ImpSostColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property CreRiv As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_093.CreRivColumn), Me.dt740_093.CreRivColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_093.CreRivColumn), value, Me.dt740_093.CreRivColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property CreRiv(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_093.CreRivColumn), Me.dt740_093.CreRivColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property CreImpRes As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_093.CreImpResColumn), Me.dt740_093.CreImpResColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_093.CreImpResColumn), value, Me.dt740_093.CreImpResColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property CreImpRes(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_093.CreImpResColumn), Me.dt740_093.CreImpResColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property CreImpF24 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_093.CreImpF24Column), Me.dt740_093.CreImpF24Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_093.CreImpF24Column), value, Me.dt740_093.CreImpF24Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property CreImpF24(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_093.CreImpF24Column), Me.dt740_093.CreImpF24Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property SezI_TotDiCuiIres As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_093.SezI_TotDiCuiIresColumn), Me.dt740_093.SezI_TotDiCuiIresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_093.SezI_TotDiCuiIresColumn), value, Me.dt740_093.SezI_TotDiCuiIresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SezI_TotDiCuiIres(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_093.SezI_TotDiCuiIresColumn), Me.dt740_093.SezI_TotDiCuiIresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property RU64850 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_093.RU64850Column), Me.dt740_093.RU64850Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_093.RU64850Column), value, Me.dt740_093.RU64850Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property RU64850(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_093.RU64850Column), Me.dt740_093.RU64850Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property CreImpResComp As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_093.CreImpResCompColumn), Me.dt740_093.CreImpResCompColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_093.CreImpResCompColumn), value, Me.dt740_093.CreImpResCompColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property CreImpResComp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_093.CreImpResCompColumn), Me.dt740_093.CreImpResCompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property CreUtiCompE3N5 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_093.CreUtiCompE3N5Column), Me.dt740_093.CreUtiCompE3N5Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_093.CreUtiCompE3N5Column), value, Me.dt740_093.CreUtiCompE3N5Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property CreUtiCompE3N5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_093.CreUtiCompE3N5Column), Me.dt740_093.CreUtiCompE3N5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property CreImpResCompE3N5 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_093.CreImpResCompE3N5Column), Me.dt740_093.CreImpResCompE3N5Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_093.CreImpResCompE3N5Column), value, Me.dt740_093.CreImpResCompE3N5Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property CreImpResCompE3N5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_093.CreImpResCompE3N5Column), Me.dt740_093.CreImpResCompE3N5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TotCreUtiF24Cod23 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_093.TotCreUtiF24Cod23Column), Me.dt740_093.TotCreUtiF24Cod23Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_093.TotCreUtiF24Cod23Column), value, Me.dt740_093.TotCreUtiF24Cod23Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotCreUtiF24Cod23(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_093.TotCreUtiF24Cod23Column), Me.dt740_093.TotCreUtiF24Cod23Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TotCreUtiF24ACCod23 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_093.TotCreUtiF24ACCod23Column), Me.dt740_093.TotCreUtiF24ACCod23Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_093.TotCreUtiF24ACCod23Column), value, Me.dt740_093.TotCreUtiF24ACCod23Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotCreUtiF24ACCod23(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_093.TotCreUtiF24ACCod23Column), Me.dt740_093.TotCreUtiF24ACCod23Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property U100c1 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_093.U100c1Column), Me.dt740_093.U100c1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_093.U100c1Column), value, Me.dt740_093.U100c1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property U100c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_093.U100c1Column), Me.dt740_093.U100c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property U100c1A As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_093.U100c1AColumn), Me.dt740_093.U100c1AColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_093.U100c1AColumn), value, Me.dt740_093.U100c1AColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property U100c1A(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_093.U100c1AColumn), Me.dt740_093.U100c1AColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property U100c1B As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_093.U100c1BColumn), Me.dt740_093.U100c1BColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_093.U100c1BColumn), value, Me.dt740_093.U100c1BColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property U100c1B(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_093.U100c1BColumn), Me.dt740_093.U100c1BColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property U100c2 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_093.U100c2Column), Me.dt740_093.U100c2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_093.U100c2Column), value, Me.dt740_093.U100c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property U100c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_093.U100c2Column), Me.dt740_093.U100c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property U100c2A As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_093.U100c2AColumn), Me.dt740_093.U100c2AColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_093.U100c2AColumn), value, Me.dt740_093.U100c2AColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property U100c2A(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_093.U100c2AColumn), Me.dt740_093.U100c2AColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property U100c3 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_093.U100c3Column), Me.dt740_093.U100c3Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_093.U100c3Column), value, Me.dt740_093.U100c3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property U100c3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_093.U100c3Column), Me.dt740_093.U100c3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property U100c3A As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_093.U100c3AColumn), Me.dt740_093.U100c3AColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_093.U100c3AColumn), value, Me.dt740_093.U100c3AColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property U100c3A(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_093.U100c3AColumn), Me.dt740_093.U100c3AColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property U100c4 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_093.U100c4Column), Me.dt740_093.U100c4Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_093.U100c4Column), value, Me.dt740_093.U100c4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property U100c4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_093.U100c4Column), Me.dt740_093.U100c4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property U100c5 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_093.U100c5Column), Me.dt740_093.U100c5Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_093.U100c5Column), value, Me.dt740_093.U100c5Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property U100c5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_093.U100c5Column), Me.dt740_093.U100c5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property U100c6 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_093.U100c6Column), Me.dt740_093.U100c6Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_093.U100c6Column), value, Me.dt740_093.U100c6Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property U100c6(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_093.U100c6Column), Me.dt740_093.U100c6Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property U100c7 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_093.U100c7Column), Me.dt740_093.U100c7Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_093.U100c7Column), value, Me.dt740_093.U100c7Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property IRESSaldo(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_093.IRESSaldoColumn), Me.dt740_093.IRESSaldoColumn.ColumnName, bolNegative)
            End Get
        End Property
    End Class
    
End Class
