Partial Public Class ds740_119
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_119Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Overloads ReadOnly Property S551ContIncr(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_119.S551ContIncrColumn), Me.dt740_119.S551ContIncrColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property S551ContDecr() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_119.S551ContDecrColumn), Me.dt740_119.S551ContDecrColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(Me.dt740_119.S551ContDecrColumn), value, Me.dt740_119.S551ContDecrColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property S551ContDecr(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_119.S551ContDecrColumn), Me.dt740_119.S551ContDecrColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property S551ContValFin() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_119.S551ContValFinColumn), Me.dt740_119.S551ContValFinColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(Me.dt740_119.S551ContValFinColumn), value, Me.dt740_119.S551ContValFinColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property S551ContValFin(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_119.S551ContValFinColumn), Me.dt740_119.S551ContValFinColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property S551ContValRealizzo() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_119.S551ContValRealizzoColumn), Me.dt740_119.S551ContValRealizzoColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(Me.dt740_119.S551ContValRealizzoColumn), value, Me.dt740_119.S551ContValRealizzoColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property S551ContValRealizzo(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_119.S551ContValRealizzoColumn), Me.dt740_119.S551ContValRealizzoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property S551FiscValIni() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_119.S551FiscValIniColumn), Me.dt740_119.S551FiscValIniColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(Me.dt740_119.S551FiscValIniColumn), value, Me.dt740_119.S551FiscValIniColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property S551FiscValIni(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_119.S551FiscValIniColumn), Me.dt740_119.S551FiscValIniColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property S551FiscIncr() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_119.S551FiscIncrColumn), Me.dt740_119.S551FiscIncrColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(Me.dt740_119.S551FiscIncrColumn), value, Me.dt740_119.S551FiscIncrColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property S551FiscIncr(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_119.S551FiscIncrColumn), Me.dt740_119.S551FiscIncrColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property S551FiscDecr() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_119.S551FiscDecrColumn), Me.dt740_119.S551FiscDecrColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(Me.dt740_119.S551FiscDecrColumn), value, Me.dt740_119.S551FiscDecrColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property S551FiscDecr(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_119.S551FiscDecrColumn), Me.dt740_119.S551FiscDecrColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property S551FiscValFin() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_119.S551FiscValFinColumn), Me.dt740_119.S551FiscValFinColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(Me.dt740_119.S551FiscValFinColumn), value, Me.dt740_119.S551FiscValFinColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property S551FiscValFin(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_119.S551FiscValFinColumn), Me.dt740_119.S551FiscValFinColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property S552TipoBeni() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_119.S552TipoBeniColumn), Me.dt740_119.S552TipoBeniColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Of String)(Me(Me.dt740_119.S552TipoBeniColumn), value, Me.dt740_119.S552TipoBeniColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads Property S552Causa() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_119.S552CausaColumn), Me.dt740_119.S552CausaColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Of String)(Me(Me.dt740_119.S552CausaColumn), value, Me.dt740_119.S552CausaColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads Property S552ValPrec() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_119.S552ValPrecColumn), Me.dt740_119.S552ValPrecColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(Me.dt740_119.S552ValPrecColumn), value, Me.dt740_119.S552ValPrecColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property S552ValPrec(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_119.S552ValPrecColumn), Me.dt740_119.S552ValPrecColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property S552ContValIni() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_119.S552ContValIniColumn), Me.dt740_119.S552ContValIniColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(Me.dt740_119.S552ContValIniColumn), value, Me.dt740_119.S552ContValIniColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property S552ContValIni(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_119.S552ContValIniColumn), Me.dt740_119.S552ContValIniColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property S552ContIncr() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_119.S552ContIncrColumn), Me.dt740_119.S552ContIncrColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(Me.dt740_119.S552ContIncrColumn), value, Me.dt740_119.S552ContIncrColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property S552ContIncr(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_119.S552ContIncrColumn), Me.dt740_119.S552ContIncrColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property S552ContDecr() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_119.S552ContDecrColumn), Me.dt740_119.S552ContDecrColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(Me.dt740_119.S552ContDecrColumn), value, Me.dt740_119.S552ContDecrColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property S552ContDecr(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_119.S552ContDecrColumn), Me.dt740_119.S552ContDecrColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property S552ContValFin() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_119.S552ContValFinColumn), Me.dt740_119.S552ContValFinColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(Me.dt740_119.S552ContValFinColumn), value, Me.dt740_119.S552ContValFinColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property S552ContValFin(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_119.S552ContValFinColumn), Me.dt740_119.S552ContValFinColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property S552ContValRealizzo() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_119.S552ContValRealizzoColumn), Me.dt740_119.S552ContValRealizzoColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(Me.dt740_119.S552ContValRealizzoColumn), value, Me.dt740_119.S552ContValRealizzoColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property S552ContValRealizzo(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_119.S552ContValRealizzoColumn), Me.dt740_119.S552ContValRealizzoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property S552FiscValIni() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_119.S552FiscValIniColumn), Me.dt740_119.S552FiscValIniColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(Me.dt740_119.S552FiscValIniColumn), value, Me.dt740_119.S552FiscValIniColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property S552FiscValIni(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_119.S552FiscValIniColumn), Me.dt740_119.S552FiscValIniColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property S552FiscIncr() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_119.S552FiscIncrColumn), Me.dt740_119.S552FiscIncrColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(Me.dt740_119.S552FiscIncrColumn), value, Me.dt740_119.S552FiscIncrColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property S552FiscIncr(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_119.S552FiscIncrColumn), Me.dt740_119.S552FiscIncrColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property S552FiscDecr() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_119.S552FiscDecrColumn), Me.dt740_119.S552FiscDecrColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(Me.dt740_119.S552FiscDecrColumn), value, Me.dt740_119.S552FiscDecrColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property S552FiscDecr(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_119.S552FiscDecrColumn), Me.dt740_119.S552FiscDecrColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property S552FiscValFin() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_119.S552FiscValFinColumn), Me.dt740_119.S552FiscValFinColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(Me.dt740_119.S552FiscValFinColumn), value, Me.dt740_119.S552FiscValFinColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property S552FiscValFin(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_119.S552FiscValFinColumn), Me.dt740_119.S552FiscValFinColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property S553TipoBeni() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_119.S553TipoBeniColumn), Me.dt740_119.S553TipoBeniColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Of String)(Me(Me.dt740_119.S553TipoBeniColumn), value, Me.dt740_119.S553TipoBeniColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads Property S553Causa() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_119.S553CausaColumn), Me.dt740_119.S553CausaColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Of String)(Me(Me.dt740_119.S553CausaColumn), value, Me.dt740_119.S553CausaColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads Property S553ValPrec() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_119.S553ValPrecColumn), Me.dt740_119.S553ValPrecColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(Me.dt740_119.S553ValPrecColumn), value, Me.dt740_119.S553ValPrecColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property S553ValPrec(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_119.S553ValPrecColumn), Me.dt740_119.S553ValPrecColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property S553ContValIni() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_119.S553ContValIniColumn), Me.dt740_119.S553ContValIniColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(Me.dt740_119.S553ContValIniColumn), value, Me.dt740_119.S553ContValIniColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property S553ContValIni(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_119.S553ContValIniColumn), Me.dt740_119.S553ContValIniColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property S553ContIncr() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_119.S553ContIncrColumn), Me.dt740_119.S553ContIncrColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(Me.dt740_119.S553ContIncrColumn), value, Me.dt740_119.S553ContIncrColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
