Option Strict Off
Option Explicit On

Partial Public Class ds740_119
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_119Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property S7c10() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_119.S7c10Column),Me.dt740_119.S7c10Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_119.S7c10Column), value, Me.dt740_119.S7c10Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S7c10(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_119.S7c10Column),Me.dt740_119.S7c10Column.ColumnName,bolNegative)
            End Get
        End Property
        
        Public Property S7c10A() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_119.S7c10AColumn),Me.dt740_119.S7c10AColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_119.S7c10AColumn), value, Me.dt740_119.S7c10AColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S7c10A(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_119.S7c10AColumn),Me.dt740_119.S7c10AColumn.ColumnName,bolNegative)
            End Get
        End Property
        
        Public Property S7c11() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_119.S7c11Column),Me.dt740_119.S7c11Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_119.S7c11Column), value, Me.dt740_119.S7c11Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S7c11(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_119.S7c11Column),Me.dt740_119.S7c11Column.ColumnName,bolNegative)
            End Get
        End Property
        
        Public Property S7c12() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_119.S7c12Column),Me.dt740_119.S7c12Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_119.S7c12Column), value, Me.dt740_119.S7c12Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S7c12(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_119.S7c12Column),Me.dt740_119.S7c12Column.ColumnName,bolNegative)
            End Get
        End Property
        
        Public Property S533CodIde_c1() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_119.S533CodIde_c1Column),Me.dt740_119.S533CodIde_c1Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_119.S533CodIde_c1Column), value, Me.dt740_119.S533CodIde_c1Column.ColumnName)
            End Set
        End Property
        
        Public Property S533CodIde_c2() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_119.S533CodIde_c2Column),Me.dt740_119.S533CodIde_c2Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_119.S533CodIde_c2Column), value, Me.dt740_119.S533CodIde_c2Column.ColumnName)
            End Set
        End Property
        
        Public Property S533CodIde_c3() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_119.S533CodIde_c3Column),Me.dt740_119.S533CodIde_c3Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_119.S533CodIde_c3Column), value, Me.dt740_119.S533CodIde_c3Column.ColumnName)
            End Set
        End Property
        
        Public Property S533CodIde_c4() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_119.S533CodIde_c4Column),Me.dt740_119.S533CodIde_c4Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_119.S533CodIde_c4Column), value, Me.dt740_119.S533CodIde_c4Column.ColumnName)
            End Set
        End Property
        
        Public Property S533CodIde_c5() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_119.S533CodIde_c5Column),Me.dt740_119.S533CodIde_c5Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_119.S533CodIde_c5Column), value, Me.dt740_119.S533CodIde_c5Column.ColumnName)
            End Set
        End Property
        
        Public Property S533CodIde_c6() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_119.S533CodIde_c6Column),Me.dt740_119.S533CodIde_c6Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_119.S533CodIde_c6Column), value, Me.dt740_119.S533CodIde_c6Column.ColumnName)
            End Set
        End Property
        
        Public Property S550TipoBeni() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_119.S550TipoBeniColumn),Me.dt740_119.S550TipoBeniColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_119.S550TipoBeniColumn), value, Me.dt740_119.S550TipoBeniColumn.ColumnName)
            End Set
        End Property
        
        Public Property S550Causa() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_119.S550CausaColumn),Me.dt740_119.S550CausaColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_119.S550CausaColumn), value, Me.dt740_119.S550CausaColumn.ColumnName)
            End Set
        End Property
        
        Public Property S550ValPrec() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_119.S550ValPrecColumn),Me.dt740_119.S550ValPrecColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_119.S550ValPrecColumn), value, Me.dt740_119.S550ValPrecColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S550ValPrec(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_119.S550ValPrecColumn),Me.dt740_119.S550ValPrecColumn.ColumnName,bolNegative)
            End Get
        End Property
        
        Public Property S550ContValIni() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_119.S550ContValIniColumn),Me.dt740_119.S550ContValIniColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_119.S550ContValIniColumn), value, Me.dt740_119.S550ContValIniColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S550ContValIni(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_119.S550ContValIniColumn),Me.dt740_119.S550ContValIniColumn.ColumnName,bolNegative)
            End Get
        End Property
        
        Public Property S550ContIncr() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_119.S550ContIncrColumn),Me.dt740_119.S550ContIncrColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_119.S550ContIncrColumn), value, Me.dt740_119.S550ContIncrColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S550ContIncr(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_119.S550ContIncrColumn),Me.dt740_119.S550ContIncrColumn.ColumnName,bolNegative)
            End Get
        End Property
        
        Public Property S550ContDecr() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_119.S550ContDecrColumn),Me.dt740_119.S550ContDecrColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_119.S550ContDecrColumn), value, Me.dt740_119.S550ContDecrColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S550ContDecr(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_119.S550ContDecrColumn),Me.dt740_119.S550ContDecrColumn.ColumnName,bolNegative)
            End Get
        End Property
        
        Public Property S550ContValFin() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_119.S550ContValFinColumn),Me.dt740_119.S550ContValFinColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_119.S550ContValFinColumn), value, Me.dt740_119.S550ContValFinColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S550ContValFin(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_119.S550ContValFinColumn),Me.dt740_119.S550ContValFinColumn.ColumnName,bolNegative)
            End Get
        End Property
        
        Public Property S550ContValRealizzo() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_119.S550ContValRealizzoColumn),Me.dt740_119.S550ContValRealizzoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_119.S550ContValRealizzoColumn), value, Me.dt740_119.S550ContValRealizzoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S550ContValRealizzo(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_119.S550ContValRealizzoColumn),Me.dt740_119.S550ContValRealizzoColumn.ColumnName,bolNegative)
            End Get
        End Property
        
        Public Property S550FiscValIni() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_119.S550FiscValIniColumn),Me.dt740_119.S550FiscValIniColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_119.S550FiscValIniColumn), value, Me.dt740_119.S550FiscValIniColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S550FiscValIni(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_119.S550FiscValIniColumn),Me.dt740_119.S550FiscValIniColumn.ColumnName,bolNegative)
            End Get
        End Property
        
        Public Property S550FiscIncr() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_119.S550FiscIncrColumn),Me.dt740_119.S550FiscIncrColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_119.S550FiscIncrColumn), value, Me.dt740_119.S550FiscIncrColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S550FiscIncr(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_119.S550FiscIncrColumn),Me.dt740_119.S550FiscIncrColumn.ColumnName,bolNegative)
            End Get
        End Property
        
        Public Property S550FiscDecr() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_119.S550FiscDecrColumn),Me.dt740_119.S550FiscDecrColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_119.S550FiscDecrColumn), value, Me.dt740_119.S550FiscDecrColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S550FiscDecr(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_119.S550FiscDecrColumn),Me.dt740_119.S550FiscDecrColumn.ColumnName,bolNegative)
            End Get
        End Property
        
        Public Property S550FiscValFin() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_119.S550FiscValFinColumn),Me.dt740_119.S550FiscValFinColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_119.S550FiscValFinColumn), value, Me.dt740_119.S550FiscValFinColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S550FiscValFin(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_119.S550FiscValFinColumn),Me.dt740_119.S550FiscValFinColumn.ColumnName,bolNegative)
            End Get
        End Property
        
        Public Property S551TipoBeni() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_119.S551TipoBeniColumn),Me.dt740_119.S551TipoBeniColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_119.S551TipoBeniColumn), value, Me.dt740_119.S551TipoBeniColumn.ColumnName)
            End Set
        End Property
        
        Public Property S551Causa() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_119.S551CausaColumn),Me.dt740_119.S551CausaColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_119.S551CausaColumn), value, Me.dt740_119.S551CausaColumn.ColumnName)
            End Set
        End Property
        
        Public Property S551ValPrec() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_119.S551ValPrecColumn),Me.dt740_119.S551ValPrecColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_119.S551ValPrecColumn), value, Me.dt740_119.S551ValPrecColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S551ValPrec(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_119.S551ValPrecColumn),Me.dt740_119.S551ValPrecColumn.ColumnName,bolNegative)
            End Get
        End Property
        
        Public Property S551ContValIni() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_119.S551ContValIniColumn),Me.dt740_119.S551ContValIniColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_119.S551ContValIniColumn), value, Me.dt740_119.S551ContValIniColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S551ContValIni(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_119.S551ContValIniColumn),Me.dt740_119.S551ContValIniColumn.ColumnName,bolNegative)
            End Get
        End Property
        
        Public Overloads Property S551ContIncr() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_119.S551ContIncrColumn),Me.dt740_119.S551ContIncrColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_119.S551ContIncrColumn), value, Me.dt740_119.S551ContIncrColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
