Partial Public Class ds740_012
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_012Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property X20Cred() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_012.X20CredColumn), Me.dt740_012.X20CredColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_012.X20CredColumn), value, Me.dt740_012.X20CredColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property X20Cred(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_012.X20CredColumn), Me.dt740_012.X20CredColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property X20Ecc() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_012.X20EccColumn), Me.dt740_012.X20EccColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_012.X20EccColumn), value, Me.dt740_012.X20EccColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property X20Ecc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_012.X20EccColumn), Me.dt740_012.X20EccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property X20Rimb() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_012.X20RimbColumn), Me.dt740_012.X20RimbColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_012.X20RimbColumn), value, Me.dt740_012.X20RimbColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property X20Rimb(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_012.X20RimbColumn), Me.dt740_012.X20RimbColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property X20Comp() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_012.X20CompColumn), Me.dt740_012.X20CompColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_012.X20CompColumn), value, Me.dt740_012.X20CompColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property X20Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_012.X20CompColumn), Me.dt740_012.X20CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property X20MaggCred() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_012.X20MaggCredColumn), Me.dt740_012.X20MaggCredColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_012.X20MaggCredColumn), value, Me.dt740_012.X20MaggCredColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property X20MaggCred(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_012.X20MaggCredColumn), Me.dt740_012.X20MaggCredColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property X20_DaRT() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_012.X20_DaRTColumn), Me.dt740_012.X20_DaRTColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_012.X20_DaRTColumn), value, Me.dt740_012.X20_DaRTColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property X20_DaRT(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_012.X20_DaRTColumn), Me.dt740_012.X20_DaRTColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property X21Debito() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_012.X21DebitoColumn), Me.dt740_012.X21DebitoColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_012.X21DebitoColumn), value, Me.dt740_012.X21DebitoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property X21Debito(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_012.X21DebitoColumn), Me.dt740_012.X21DebitoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property X21Cred() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_012.X21CredColumn), Me.dt740_012.X21CredColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_012.X21CredColumn), value, Me.dt740_012.X21CredColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property X21Cred(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_012.X21CredColumn), Me.dt740_012.X21CredColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property X21Ecc() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_012.X21EccColumn), Me.dt740_012.X21EccColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_012.X21EccColumn), value, Me.dt740_012.X21EccColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property X21Ecc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_012.X21EccColumn), Me.dt740_012.X21EccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property X21Rimb() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_012.X21RimbColumn), Me.dt740_012.X21RimbColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_012.X21RimbColumn), value, Me.dt740_012.X21RimbColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property X21Rimb(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_012.X21RimbColumn), Me.dt740_012.X21RimbColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property X21Comp() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_012.X21CompColumn), Me.dt740_012.X21CompColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_012.X21CompColumn), value, Me.dt740_012.X21CompColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property X21Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_012.X21CompColumn), Me.dt740_012.X21CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property X21_DaRT() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_012.X21_DaRTColumn), Me.dt740_012.X21_DaRTColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_012.X21_DaRTColumn), value, Me.dt740_012.X21_DaRTColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property X21_DaRT(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_012.X21_DaRTColumn), Me.dt740_012.X21_DaRTColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property X22Debito() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_012.X22DebitoColumn), Me.dt740_012.X22DebitoColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_012.X22DebitoColumn), value, Me.dt740_012.X22DebitoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property X22Debito(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_012.X22DebitoColumn), Me.dt740_012.X22DebitoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property X22Ecc() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_012.X22EccColumn), Me.dt740_012.X22EccColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_012.X22EccColumn), value, Me.dt740_012.X22EccColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property X22Ecc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_012.X22EccColumn), Me.dt740_012.X22EccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property X22Rimb() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_012.X22RimbColumn), Me.dt740_012.X22RimbColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_012.X22RimbColumn), value, Me.dt740_012.X22RimbColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property X22Rimb(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_012.X22RimbColumn), Me.dt740_012.X22RimbColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property X25Debito() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_012.X25DebitoColumn), Me.dt740_012.X25DebitoColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_012.X25DebitoColumn), value, Me.dt740_012.X25DebitoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property X25Debito(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_012.X25DebitoColumn), Me.dt740_012.X25DebitoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property X25Cred() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_012.X25CredColumn), Me.dt740_012.X25CredColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_012.X25CredColumn), value, Me.dt740_012.X25CredColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property X25Cred(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_012.X25CredColumn), Me.dt740_012.X25CredColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property X25Ecc() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_012.X25EccColumn), Me.dt740_012.X25EccColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_012.X25EccColumn), value, Me.dt740_012.X25EccColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property X25Ecc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_012.X25EccColumn), Me.dt740_012.X25EccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property X25Rimb() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_012.X25RimbColumn), Me.dt740_012.X25RimbColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_012.X25RimbColumn), value, Me.dt740_012.X25RimbColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property X25Rimb(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_012.X25RimbColumn), Me.dt740_012.X25RimbColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property X25Comp() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_012.X25CompColumn), Me.dt740_012.X25CompColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_012.X25CompColumn), value, Me.dt740_012.X25CompColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property X25Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_012.X25CompColumn), Me.dt740_012.X25CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property X25MaggCred() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_012.X25MaggCredColumn), Me.dt740_012.X25MaggCredColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_012.X25MaggCredColumn), value, Me.dt740_012.X25MaggCredColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property X25MaggCred(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_012.X25MaggCredColumn), Me.dt740_012.X25MaggCredColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property X25_DaRW() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_012.X25_DaRWColumn), Me.dt740_012.X25_DaRWColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_012.X25_DaRWColumn), value, Me.dt740_012.X25_DaRWColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property X25_DaRW(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_012.X25_DaRWColumn), Me.dt740_012.X25_DaRWColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property X26Debito() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_012.X26DebitoColumn), Me.dt740_012.X26DebitoColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_012.X26DebitoColumn), value, Me.dt740_012.X26DebitoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property X26Debito(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_012.X26DebitoColumn), Me.dt740_012.X26DebitoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class
