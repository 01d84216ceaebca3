Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_015
    Inherits DataSetBase
    
    Partial Public Class _740_015Row
        Inherits DataRowBase
        
        Public Property E3Corr() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_015.E3CorrColumn), Me.dt740_015.E3CorrColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_015.E3CorrColumn), value, Me.dt740_015.E3CorrColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property E3Corr(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_015.E3CorrColumn), Me.dt740_015.E3CorrColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property E3() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_015.E3Column), Me.dt740_015.E3Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_015.E3Column), value, Me.dt740_015.E3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property E3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_015.E3Column), Me.dt740_015.E3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property E4() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_015.E4Column), Me.dt740_015.E4Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_015.E4Column), value, Me.dt740_015.E4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property E4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_015.E4Column), Me.dt740_015.E4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property E5Altro() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_015.E5AltroColumn), Me.dt740_015.E5AltroColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_015.E5AltroColumn), value, Me.dt740_015.E5AltroColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property E5Altro(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_015.E5AltroColumn), Me.dt740_015.E5AltroColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property E5DiCuiPar() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_015.E5DiCuiParColumn), Me.dt740_015.E5DiCuiParColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_015.E5DiCuiParColumn), value, Me.dt740_015.E5DiCuiParColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property E5DiCuiPar(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_015.E5DiCuiParColumn), Me.dt740_015.E5DiCuiParColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property E5() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_015.E5Column), Me.dt740_015.E5Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_015.E5Column), value, Me.dt740_015.E5Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property E5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_015.E5Column), Me.dt740_015.E5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property E6() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_015.E6Column), Me.dt740_015.E6Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_015.E6Column), value, Me.dt740_015.E6Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property E6(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_015.E6Column), Me.dt740_015.E6Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property E7QuoteAmm() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_015.E7QuoteAmmColumn), Me.dt740_015.E7QuoteAmmColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_015.E7QuoteAmmColumn), value, Me.dt740_015.E7QuoteAmmColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property E7QuoteAmm(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_015.E7QuoteAmmColumn), Me.dt740_015.E7QuoteAmmColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property E7c1() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_015.E7c1Column), Me.dt740_015.E7c1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_015.E7c1Column), value, Me.dt740_015.E7c1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property E7c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_015.E7c1Column), Me.dt740_015.E7c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property E7() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_015.E7Column), Me.dt740_015.E7Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_015.E7Column), value, Me.dt740_015.E7Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property E7(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_015.E7Column), Me.dt740_015.E7Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property E8Oneri() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_015.E8OneriColumn), Me.dt740_015.E8OneriColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_015.E8OneriColumn), value, Me.dt740_015.E8OneriColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property E8Oneri(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_015.E8OneriColumn), Me.dt740_015.E8OneriColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property E8c1() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_015.E8c1Column), Me.dt740_015.E8c1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_015.E8c1Column), value, Me.dt740_015.E8c1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property E8c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_015.E8c1Column), Me.dt740_015.E8c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property E8() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_015.E8Column), Me.dt740_015.E8Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_015.E8Column), value, Me.dt740_015.E8Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property E8(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_015.E8Column), Me.dt740_015.E8Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property E9() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_015.E9Column), Me.dt740_015.E9Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_015.E9Column), value, Me.dt740_015.E9Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property E9(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_015.E9Column), Me.dt740_015.E9Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property E10AltreSpe() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_015.E10AltreSpeColumn), Me.dt740_015.E10AltreSpeColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_015.E10AltreSpeColumn), value, Me.dt740_015.E10AltreSpeColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property E10AltreSpe(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_015.E10AltreSpeColumn), Me.dt740_015.E10AltreSpeColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property E10SpManDed() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_015.E10SpManDedColumn), Me.dt740_015.E10SpManDedColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_015.E10SpManDedColumn), value, Me.dt740_015.E10SpManDedColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property E10SpManDed(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_015.E10SpManDedColumn), Me.dt740_015.E10SpManDedColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property E10DiCuiBeni() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_015.E10DiCuiBeniColumn), Me.dt740_015.E10DiCuiBeniColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_015.E10DiCuiBeniColumn), value, Me.dt740_015.E10DiCuiBeniColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property E10DiCuiBeni(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_015.E10DiCuiBeniColumn), Me.dt740_015.E10DiCuiBeniColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property E10() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_015.E10Column), Me.dt740_015.E10Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_015.E10Column), value, Me.dt740_015.E10Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property E10(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_015.E10Column), Me.dt740_015.E10Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property E10AQuoAmm1() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_015.E10AQuoAmm1Column), Me.dt740_015.E10AQuoAmm1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_015.E10AQuoAmm1Column), value, Me.dt740_015.E10AQuoAmm1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property E10AQuoAmm1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_015.E10AQuoAmm1Column), Me.dt740_015.E10AQuoAmm1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property E10AQuoAmm2() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_015.E10AQuoAmm2Column), Me.dt740_015.E10AQuoAmm2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_015.E10AQuoAmm2Column), value, Me.dt740_015.E10AQuoAmm2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property E10AQuoAmm2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_015.E10AQuoAmm2Column), Me.dt740_015.E10AQuoAmm2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property E10A() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_015.E10AColumn), Me.dt740_015.E10AColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_015.E10AColumn), value, Me.dt740_015.E10AColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property E10A(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_015.E10AColumn), Me.dt740_015.E10AColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property E11AltreSpese() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_015.E11AltreSpeseColumn), Me.dt740_015.E11AltreSpeseColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_015.E11AltreSpeseColumn), value, Me.dt740_015.E11AltreSpeseColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property E11AltreSpese(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_015.E11AltreSpeseColumn), Me.dt740_015.E11AltreSpeseColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property E11CoCoCo() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_015.E11CoCoCoColumn), Me.dt740_015.E11CoCoCoColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_015.E11CoCoCoColumn), value, Me.dt740_015.E11CoCoCoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property E11CoCoCo(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_015.E11CoCoCoColumn), Me.dt740_015.E11CoCoCoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class
