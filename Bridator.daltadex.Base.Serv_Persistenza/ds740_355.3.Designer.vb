Partial Public Class ds740_355
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_355Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Private dt740_355 As _740_355DataTable
        
        Public Overloads Property F50_ReddEsenteTOT() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_355.F50_ReddEsenteTOTColumn), Me.dt740_355.F50_ReddEsenteTOTColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_355.F50_ReddEsenteTOTColumn), value, Me.dt740_355.F50_ReddEsenteTOTColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property F50_ReddEsenteTOT(ByVal bolNegative As Boolean) As Long
            Get
            Return MyBase.GetFieldlong(Me(Me.dt740_355.F50_ReddEsenteTOTColumn), Me.dt740_355.F50_ReddEsenteTOTColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F55_VarDimCod01() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_355.F55_VarDimCod01Column), dt740_355.F55_VarDimCod01Column.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(dt740_355.F55_VarDimCod01Column), value, dt740_355.F55_VarDimCod01Column.ColumnName)
            End Set
        End Property
        
        Public Overloads Property F55_VarDimVal01() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_355.F55_VarDimVal01Column), Me.dt740_355.F55_VarDimVal01Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_355.F55_VarDimVal01Column), value, Me.dt740_355.F55_VarDimVal01Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property F55_VarDimVal01(ByVal bolNegative As Boolean) As Long
            Get
            Return MyBase.GetFieldlong(Me(Me.dt740_355.F55_VarDimVal01Column), Me.dt740_355.F55_VarDimVal01Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F55_VarDimCod03() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_355.F55_VarDimCod03Column), dt740_355.F55_VarDimCod03Column.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(dt740_355.F55_VarDimCod03Column), value, dt740_355.F55_VarDimCod03Column.ColumnName)
            End Set
        End Property
        
        Public Overloads Property F55_VarDimVal03() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_355.F55_VarDimVal03Column), Me.dt740_355.F55_VarDimVal03Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_355.F55_VarDimVal03Column), value, Me.dt740_355.F55_VarDimVal03Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property F55_VarDimVal03(ByVal bolNegative As Boolean) As Long
            Get
            Return MyBase.GetFieldlong(Me(Me.dt740_355.F55_VarDimVal03Column), Me.dt740_355.F55_VarDimVal03Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F55_VarDimCod04() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_355.F55_VarDimCod04Column), dt740_355.F55_VarDimCod04Column.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(dt740_355.F55_VarDimCod04Column), value, dt740_355.F55_VarDimCod04Column.ColumnName)
            End Set
        End Property
        
        Public Overloads Property F55_VarDimVal04() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_355.F55_VarDimVal04Column), Me.dt740_355.F55_VarDimVal04Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_355.F55_VarDimVal04Column), value, Me.dt740_355.F55_VarDimVal04Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property F55_VarDimVal04(ByVal bolNegative As Boolean) As Long
            Get
            Return MyBase.GetFieldlong(Me(Me.dt740_355.F55_VarDimVal04Column), Me.dt740_355.F55_VarDimVal04Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F55_VarDimCod05() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_355.F55_VarDimCod05Column), dt740_355.F55_VarDimCod05Column.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(dt740_355.F55_VarDimCod05Column), value, dt740_355.F55_VarDimCod05Column.ColumnName)
            End Set
        End Property
        
        Public Overloads Property F55_VarDimVal05() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_355.F55_VarDimVal05Column), Me.dt740_355.F55_VarDimVal05Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_355.F55_VarDimVal05Column), value, Me.dt740_355.F55_VarDimVal05Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property F55_VarDimVal05(ByVal bolNegative As Boolean) As Long
            Get
            Return MyBase.GetFieldlong(Me(Me.dt740_355.F55_VarDimVal05Column), Me.dt740_355.F55_VarDimVal05Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F55_VarDimCod06() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_355.F55_VarDimCod06Column), dt740_355.F55_VarDimCod06Column.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(dt740_355.F55_VarDimCod06Column), value, dt740_355.F55_VarDimCod06Column.ColumnName)
            End Set
        End Property
        
        Public Overloads Property F55_VarDimVal06() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_355.F55_VarDimVal06Column), Me.dt740_355.F55_VarDimVal06Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_355.F55_VarDimVal06Column), value, Me.dt740_355.F55_VarDimVal06Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property F55_VarDimVal06(ByVal bolNegative As Boolean) As Long
            Get
            Return MyBase.GetFieldlong(Me(Me.dt740_355.F55_VarDimVal06Column), Me.dt740_355.F55_VarDimVal06Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F55_VarDimCod10() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_355.F55_VarDimCod10Column), dt740_355.F55_VarDimCod10Column.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(dt740_355.F55_VarDimCod10Column), value, dt740_355.F55_VarDimCod10Column.ColumnName)
            End Set
        End Property
        
        Public Overloads Property F55_VarDimVal10() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_355.F55_VarDimVal10Column), Me.dt740_355.F55_VarDimVal10Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_355.F55_VarDimVal10Column), value, Me.dt740_355.F55_VarDimVal10Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property F55_VarDimVal10(ByVal bolNegative As Boolean) As Long
            Get
            Return MyBase.GetFieldlong(Me(Me.dt740_355.F55_VarDimVal10Column), Me.dt740_355.F55_VarDimVal10Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F55_VarDimCod12() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_355.F55_VarDimCod12Column), dt740_355.F55_VarDimCod12Column.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(dt740_355.F55_VarDimCod12Column), value, dt740_355.F55_VarDimCod12Column.ColumnName)
            End Set
        End Property
        
        Public Overloads Property F55_VarDimVal12() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_355.F55_VarDimVal12Column), Me.dt740_355.F55_VarDimVal12Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_355.F55_VarDimVal12Column), value, Me.dt740_355.F55_VarDimVal12Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property F55_VarDimVal12(ByVal bolNegative As Boolean) As Long
            Get
            Return MyBase.GetFieldlong(Me(Me.dt740_355.F55_VarDimVal12Column), Me.dt740_355.F55_VarDimVal12Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F55_VarDimCod14() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_355.F55_VarDimCod14Column), dt740_355.F55_VarDimCod14Column.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(dt740_355.F55_VarDimCod14Column), value, dt740_355.F55_VarDimCod14Column.ColumnName)
            End Set
        End Property
        
        Public Overloads Property F55_VarDimVal14() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_355.F55_VarDimVal14Column), Me.dt740_355.F55_VarDimVal14Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_355.F55_VarDimVal14Column), value, Me.dt740_355.F55_VarDimVal14Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property F55_VarDimVal14(ByVal bolNegative As Boolean) As Long
            Get
            Return MyBase.GetFieldlong(Me(Me.dt740_355.F55_VarDimVal14Column), Me.dt740_355.F55_VarDimVal14Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F55_VarDimCod15() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_355.F55_VarDimCod15Column), dt740_355.F55_VarDimCod15Column.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(dt740_355.F55_VarDimCod15Column), value, dt740_355.F55_VarDimCod15Column.ColumnName)
            End Set
        End Property
        
        Public Overloads Property F55_VarDimVal15() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_355.F55_VarDimVal15Column), Me.dt740_355.F55_VarDimVal15Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_355.F55_VarDimVal15Column), value, Me.dt740_355.F55_VarDimVal15Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property F55_VarDimVal15(ByVal bolNegative As Boolean) As Long
            Get
            Return MyBase.GetFieldlong(Me(Me.dt740_355.F55_VarDimVal15Column), Me.dt740_355.F55_VarDimVal15Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F55_VarDimCod21() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_355.F55_VarDimCod21Column), dt740_355.F55_VarDimCod21Column.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(dt740_355.F55_VarDimCod21Column), value, dt740_355.F55_VarDimCod21Column.ColumnName)
            End Set
        End Property
        
        Public Overloads Property F55_VarDimVal21() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_355.F55_VarDimVal21Column), Me.dt740_355.F55_VarDimVal21Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_355.F55_VarDimVal21Column), value, Me.dt740_355.F55_VarDimVal21Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property F55_VarDimVal21(ByVal bolNegative As Boolean) As Long
            Get
            Return MyBase.GetFieldlong(Me(Me.dt740_355.F55_VarDimVal21Column), Me.dt740_355.F55_VarDimVal21Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F55_VarDimCod24() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_355.F55_VarDimCod24Column), dt740_355.F55_VarDimCod24Column.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(dt740_355.F55_VarDimCod24Column), value, dt740_355.F55_VarDimCod24Column.ColumnName)
            End Set
        End Property
        
        Public Overloads Property F55_VarDimVal24() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_355.F55_VarDimVal24Column), Me.dt740_355.F55_VarDimVal24Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_355.F55_VarDimVal24Column), value, Me.dt740_355.F55_VarDimVal24Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property F55_VarDimVal24(ByVal bolNegative As Boolean) As Long
            Get
            Return MyBase.GetFieldlong(Me(Me.dt740_355.F55_VarDimVal24Column), Me.dt740_355.F55_VarDimVal24Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F55_VarDimCod25() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_355.F55_VarDimCod25Column), dt740_355.F55_VarDimCod25Column.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(dt740_355.F55_VarDimCod25Column), value, dt740_355.F55_VarDimCod25Column.ColumnName)
            End Set
        End Property
        
        Public Overloads Property F55_VarDimVal25() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_355.F55_VarDimVal25Column), Me.dt740_355.F55_VarDimVal25Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_355.F55_VarDimVal25Column), value, Me.dt740_355.F55_VarDimVal25Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property F55_VarDimVal25(ByVal bolNegative As Boolean) As Long
            Get
            Return MyBase.GetFieldlong(Me(Me.dt740_355.F55_VarDimVal25Column), Me.dt740_355.F55_VarDimVal25Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F55_VarDimCod28() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_355.F55_VarDimCod28Column), dt740_355.F55_VarDimCod28Column.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(dt740_355.F55_VarDimCod28Column), value, dt740_355.F55_VarDimCod28Column.ColumnName)
            End Set
        End Property
        
        Public Property F55_VarDimVal28() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_355.F55_VarDimVal28Column), Me.dt740_355.F55_VarDimVal28Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_355.F55_VarDimVal28Column), value, Me.dt740_355.F55_VarDimVal28Column.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
