Partial Public Class ds740_072
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_072Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property VarAumVal06() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_072.VarAumVal06Column), dt740_072.VarAumVal06Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(dt740_072.VarAumVal06Column), value, dt740_072.VarAumVal06Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarAumVal06(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_072.VarAumVal06Column), dt740_072.VarAumVal06Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarAumCod07() As String
            Get
                Return Me.GetFieldString(Me.Item(dt740_072.VarAumCod07Column), dt740_072.VarAumCod07Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(dt740_072.VarAumCod07Column), value, dt740_072.VarAumCod07Column.ColumnName)
            End Set
        End Property
        
        Public Property VarAumVal07() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_072.VarAumVal07Column), dt740_072.VarAumVal07Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(dt740_072.VarAumVal07Column), value, dt740_072.VarAumVal07Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarAumVal07(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_072.VarAumVal07Column), dt740_072.VarAumVal07Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarAumCod09() As String
            Get
                Return Me.GetFieldString(Me.Item(dt740_072.VarAumCod09Column), dt740_072.VarAumCod09Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(dt740_072.VarAumCod09Column), value, dt740_072.VarAumCod09Column.ColumnName)
            End Set
        End Property
        
        Public Property VarAumVal09() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_072.VarAumVal09Column), dt740_072.VarAumVal09Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(dt740_072.VarAumVal09Column), value, dt740_072.VarAumVal09Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarAumVal09(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_072.VarAumVal09Column), dt740_072.VarAumVal09Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarAumCod10() As String
            Get
                Return Me.GetFieldString(Me.Item(dt740_072.VarAumCod10Column), dt740_072.VarAumCod10Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(dt740_072.VarAumCod10Column), value, dt740_072.VarAumCod10Column.ColumnName)
            End Set
        End Property
        
        Public Property VarAumVal10() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_072.VarAumVal10Column), dt740_072.VarAumVal10Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(dt740_072.VarAumVal10Column), value, dt740_072.VarAumVal10Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarAumVal10(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_072.VarAumVal10Column), dt740_072.VarAumVal10Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarAumCod13() As String
            Get
                Return Me.GetFieldString(Me.Item(dt740_072.VarAumCod13Column), dt740_072.VarAumCod13Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(dt740_072.VarAumCod13Column), value, dt740_072.VarAumCod13Column.ColumnName)
            End Set
        End Property
        
        Public Property VarAumVal13() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_072.VarAumVal13Column), dt740_072.VarAumVal13Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(dt740_072.VarAumVal13Column), value, dt740_072.VarAumVal13Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarAumVal13(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_072.VarAumVal13Column), dt740_072.VarAumVal13Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarAumCod15() As String
            Get
                Return Me.GetFieldString(Me.Item(dt740_072.VarAumCod15Column), dt740_072.VarAumCod15Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(dt740_072.VarAumCod15Column), value, dt740_072.VarAumCod15Column.ColumnName)
            End Set
        End Property
        
        Public Property VarAumVal15() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_072.VarAumVal15Column), dt740_072.VarAumVal15Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(dt740_072.VarAumVal15Column), value, dt740_072.VarAumVal15Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarAumVal15(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_072.VarAumVal15Column), dt740_072.VarAumVal15Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarAumCod17() As String
            Get
                Return Me.GetFieldString(Me.Item(dt740_072.VarAumCod17Column), dt740_072.VarAumCod17Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(dt740_072.VarAumCod17Column), value, dt740_072.VarAumCod17Column.ColumnName)
            End Set
        End Property
        
        Public Property VarAumVal17() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_072.VarAumVal17Column), dt740_072.VarAumVal17Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(dt740_072.VarAumVal17Column), value, dt740_072.VarAumVal17Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarAumVal17(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_072.VarAumVal17Column), dt740_072.VarAumVal17Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarAumCod18() As String
            Get
                Return Me.GetFieldString(Me.Item(dt740_072.VarAumCod18Column), dt740_072.VarAumCod18Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(dt740_072.VarAumCod18Column), value, dt740_072.VarAumCod18Column.ColumnName)
            End Set
        End Property
        
        Public Property VarAumVal18() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_072.VarAumVal18Column), dt740_072.VarAumVal18Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(dt740_072.VarAumVal18Column), value, dt740_072.VarAumVal18Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarAumVal18(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_072.VarAumVal18Column), dt740_072.VarAumVal18Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarAumCod29() As String
            Get
                Return Me.GetFieldString(Me.Item(dt740_072.VarAumCod29Column), dt740_072.VarAumCod29Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(dt740_072.VarAumCod29Column), value, dt740_072.VarAumCod29Column.ColumnName)
            End Set
        End Property
        
        Public Property VarAumVal29() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_072.VarAumVal29Column), dt740_072.VarAumVal29Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(dt740_072.VarAumVal29Column), value, dt740_072.VarAumVal29Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarAumVal29(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_072.VarAumVal29Column), dt740_072.VarAumVal29Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarAumCod30() As String
            Get
                Return Me.GetFieldString(Me.Item(dt740_072.VarAumCod30Column), dt740_072.VarAumCod30Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(dt740_072.VarAumCod30Column), value, dt740_072.VarAumCod30Column.ColumnName)
            End Set
        End Property
        
        Public Property VarAumVal30() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_072.VarAumVal30Column), dt740_072.VarAumVal30Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(dt740_072.VarAumVal30Column), value, dt740_072.VarAumVal30Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarAumVal30(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_072.VarAumVal30Column), dt740_072.VarAumVal30Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarAumCod33() As String
            Get
                Return Me.GetFieldString(Me.Item(dt740_072.VarAumCod33Column), dt740_072.VarAumCod33Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(dt740_072.VarAumCod33Column), value, dt740_072.VarAumCod33Column.ColumnName)
            End Set
        End Property
        
        Public Property VarAumVal33() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_072.VarAumVal33Column), dt740_072.VarAumVal33Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(dt740_072.VarAumVal33Column), value, dt740_072.VarAumVal33Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarAumVal33(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_072.VarAumVal33Column), dt740_072.VarAumVal33Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarAumCod34() As String
            Get
                Return Me.GetFieldString(Me.Item(dt740_072.VarAumCod34Column), dt740_072.VarAumCod34Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(dt740_072.VarAumCod34Column), value, dt740_072.VarAumCod34Column.ColumnName)
            End Set
        End Property
        
        Public Property VarAumVal34() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_072.VarAumVal34Column), dt740_072.VarAumVal34Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(dt740_072.VarAumVal34Column), value, dt740_072.VarAumVal34Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarAumVal34(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_072.VarAumVal34Column), dt740_072.VarAumVal34Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarAumCod35() As String
            Get
                Return Me.GetFieldString(Me.Item(dt740_072.VarAumCod35Column), dt740_072.VarAumCod35Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(dt740_072.VarAumCod35Column), value, dt740_072.VarAumCod35Column.ColumnName)
            End Set
        End Property
        
        Public Property VarAumVal35() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_072.VarAumVal35Column), dt740_072.VarAumVal35Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(dt740_072.VarAumVal35Column), value, dt740_072.VarAumVal35Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarAumVal35(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_072.VarAumVal35Column), dt740_072.VarAumVal35Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarAumCod39() As String
            Get
                Return Me.GetFieldString(Me.Item(dt740_072.VarAumCod39Column), dt740_072.VarAumCod39Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(dt740_072.VarAumCod39Column), value, dt740_072.VarAumCod39Column.ColumnName)
            End Set
        End Property
        
        Public Property VarAumVal39() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_072.VarAumVal39Column), dt740_072.VarAumVal39Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(dt740_072.VarAumVal39Column), value, dt740_072.VarAumVal39Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarAumVal39(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_072.VarAumVal39Column), dt740_072.VarAumVal39Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarAumCod41() As String
            Get
                Return Me.GetFieldString(Me.Item(dt740_072.VarAumCod41Column), dt740_072.VarAumCod41Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(dt740_072.VarAumCod41Column), value, dt740_072.VarAumCod41Column.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
