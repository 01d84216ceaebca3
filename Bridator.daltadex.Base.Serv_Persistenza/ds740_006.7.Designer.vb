Partial Public Class ds740_006
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_006Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property VarDimVal12 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.VarDimVal12Column), Me.dt740_006.VarDimVal12Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_006.VarDimVal12Column), value, Me.dt740_006.VarDimVal12Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal12(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.VarDimVal12Column), Me.dt740_006.VarDimVal12Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod14 As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_006.VarDimCod14Column), Me.dt740_006.VarDimCod14Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_006.VarDimCod14Column), value, Me.dt740_006.VarDimCod14Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal14 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.VarDimVal14Column), Me.dt740_006.VarDimVal14Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_006.VarDimVal14Column), value, Me.dt740_006.VarDimVal14Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal14(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.VarDimVal14Column), Me.dt740_006.VarDimVal14Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod15 As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_006.VarDimCod15Column), Me.dt740_006.VarDimCod15Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_006.VarDimCod15Column), value, Me.dt740_006.VarDimCod15Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal15 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.VarDimVal15Column), Me.dt740_006.VarDimVal15Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_006.VarDimVal15Column), value, Me.dt740_006.VarDimVal15Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal15(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.VarDimVal15Column), Me.dt740_006.VarDimVal15Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod21 As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_006.VarDimCod21Column), Me.dt740_006.VarDimCod21Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_006.VarDimCod21Column), value, Me.dt740_006.VarDimCod21Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal21 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.VarDimVal21Column), Me.dt740_006.VarDimVal21Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_006.VarDimVal21Column), value, Me.dt740_006.VarDimVal21Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal21(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.VarDimVal21Column), Me.dt740_006.VarDimVal21Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod24 As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_006.VarDimCod24Column), Me.dt740_006.VarDimCod24Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_006.VarDimCod24Column), value, Me.dt740_006.VarDimCod24Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal24 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.VarDimVal24Column), Me.dt740_006.VarDimVal24Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_006.VarDimVal24Column), value, Me.dt740_006.VarDimVal24Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal24(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.VarDimVal24Column), Me.dt740_006.VarDimVal24Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod25 As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_006.VarDimCod25Column), Me.dt740_006.VarDimCod25Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_006.VarDimCod25Column), value, Me.dt740_006.VarDimCod25Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal25 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.VarDimVal25Column), Me.dt740_006.VarDimVal25Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_006.VarDimVal25Column), value, Me.dt740_006.VarDimVal25Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal25(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.VarDimVal25Column), Me.dt740_006.VarDimVal25Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod28 As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_006.VarDimCod28Column), Me.dt740_006.VarDimCod28Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_006.VarDimCod28Column), value, Me.dt740_006.VarDimCod28Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal28 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.VarDimVal28Column), Me.dt740_006.VarDimVal28Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_006.VarDimVal28Column), value, Me.dt740_006.VarDimVal28Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal28(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.VarDimVal28Column), Me.dt740_006.VarDimVal28Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod29 As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_006.VarDimCod29Column), Me.dt740_006.VarDimCod29Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_006.VarDimCod29Column), value, Me.dt740_006.VarDimCod29Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal29 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.VarDimVal29Column), Me.dt740_006.VarDimVal29Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_006.VarDimVal29Column), value, Me.dt740_006.VarDimVal29Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal29(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.VarDimVal29Column), Me.dt740_006.VarDimVal29Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod31 As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_006.VarDimCod31Column), Me.dt740_006.VarDimCod31Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_006.VarDimCod31Column), value, Me.dt740_006.VarDimCod31Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal31 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.VarDimVal31Column), Me.dt740_006.VarDimVal31Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_006.VarDimVal31Column), value, Me.dt740_006.VarDimVal31Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal31(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.VarDimVal31Column), Me.dt740_006.VarDimVal31Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod32 As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_006.VarDimCod32Column), Me.dt740_006.VarDimCod32Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_006.VarDimCod32Column), value, Me.dt740_006.VarDimCod32Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal32 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.VarDimVal32Column), Me.dt740_006.VarDimVal32Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_006.VarDimVal32Column), value, Me.dt740_006.VarDimVal32Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal32(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.VarDimVal32Column), Me.dt740_006.VarDimVal32Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod33 As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_006.VarDimCod33Column), Me.dt740_006.VarDimCod33Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_006.VarDimCod33Column), value, Me.dt740_006.VarDimCod33Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal33 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.VarDimVal33Column), Me.dt740_006.VarDimVal33Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_006.VarDimVal33Column), value, Me.dt740_006.VarDimVal33Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal33(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.VarDimVal33Column), Me.dt740_006.VarDimVal33Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod34 As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_006.VarDimCod34Column), Me.dt740_006.VarDimCod34Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_006.VarDimCod34Column), value, Me.dt740_006.VarDimCod34Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal34 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.VarDimVal34Column), Me.dt740_006.VarDimVal34Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_006.VarDimVal34Column), value, Me.dt740_006.VarDimVal34Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal34(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.VarDimVal34Column), Me.dt740_006.VarDimVal34Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod40 As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_006.VarDimCod40Column), Me.dt740_006.VarDimCod40Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_006.VarDimCod40Column), value, Me.dt740_006.VarDimCod40Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal40 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.VarDimVal40Column), Me.dt740_006.VarDimVal40Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_006.VarDimVal40Column), value, Me.dt740_006.VarDimVal40Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal40(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.VarDimVal40Column), Me.dt740_006.VarDimVal40Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod41 As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_006.VarDimCod41Column), Me.dt740_006.VarDimCod41Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_006.VarDimCod41Column), value, Me.dt740_006.VarDimCod41Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal41 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.VarDimVal41Column), Me.dt740_006.VarDimVal41Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_006.VarDimVal41Column), value, Me.dt740_006.VarDimVal41Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal41(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.VarDimVal41Column), Me.dt740_006.VarDimVal41Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod43 As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_006.VarDimCod43Column), Me.dt740_006.VarDimCod43Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_006.VarDimCod43Column), value, Me.dt740_006.VarDimCod43Column.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
