Partial Public Class dsTraVer_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _F24_014Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property AnnoRifSemp04() As String
            Get
                Return Me.GetFieldString(Me(dtF24_014.AnnoRifSemp04Column), dtF24_014.AnnoRifSemp04Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(dtF24_014.AnnoRifSemp04Column), Value, dtF24_014.AnnoRifSemp04Column.ColumnName)
            End Set
        End Property
        
        Public Property DetrazSemp04() As Decimal
            Get
                Return Me.GetFieldDec(Me(dtF24_014.DetrazSemp04Column), dtF24_014.DetrazSemp04Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(dtF24_014.DetrazSemp04Column), Value, dtF24_014.DetrazSemp04Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property DetrazSemp04(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dtF24_014.DetrazSemp04Column), dtF24_014.DetrazSemp04Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property DebitoSemp04() As Decimal
            Get
                Return Me.GetFieldDec(Me(dtF24_014.DebitoSemp04Column), dtF24_014.DebitoSemp04Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(dtF24_014.DebitoSemp04Column), Value, dtF24_014.DebitoSemp04Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property DebitoSemp04(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dtF24_014.DebitoSemp04Column), dtF24_014.DebitoSemp04Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property CreditoSemp04() As Decimal
            Get
                Return Me.GetFieldDec(Me(dtF24_014.CreditoSemp04Column), dtF24_014.CreditoSemp04Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(dtF24_014.CreditoSemp04Column), Value, dtF24_014.CreditoSemp04Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property CreditoSemp04(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dtF24_014.CreditoSemp04Column), dtF24_014.CreditoSemp04Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property SezioneSemp05() As String
            Get
                Return Me.GetFieldString(Me(dtF24_014.SezioneSemp05Column), dtF24_014.SezioneSemp05Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(dtF24_014.SezioneSemp05Column), Value, dtF24_014.SezioneSemp05Column.ColumnName)
            End Set
        End Property
        
        Public Property TributoSemp05() As String
            Get
                Return Me.GetFieldString(Me(dtF24_014.TributoSemp05Column), dtF24_014.TributoSemp05Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(dtF24_014.TributoSemp05Column), Value, dtF24_014.TributoSemp05Column.ColumnName)
            End Set
        End Property
        
        Public Property EnteSemp05() As String
            Get
                Return Me.GetFieldString(Me(dtF24_014.EnteSemp05Column), dtF24_014.EnteSemp05Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(dtF24_014.EnteSemp05Column), Value, dtF24_014.EnteSemp05Column.ColumnName)
            End Set
        End Property
        
        Public Property RavvSemp05() As String
            Get
                Return Me.GetFieldString(Me(dtF24_014.RavvSemp05Column), dtF24_014.RavvSemp05Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(dtF24_014.RavvSemp05Column), Value, dtF24_014.RavvSemp05Column.ColumnName)
            End Set
        End Property
        
        Public Property ImmVarSemp05() As String
            Get
                Return Me.GetFieldString(Me(dtF24_014.ImmVarSemp05Column), dtF24_014.ImmVarSemp05Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(dtF24_014.ImmVarSemp05Column), Value, dtF24_014.ImmVarSemp05Column.ColumnName)
            End Set
        End Property
        
        Public Property AccSemp05() As String
            Get
                Return Me.GetFieldString(Me(dtF24_014.AccSemp05Column), dtF24_014.AccSemp05Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(dtF24_014.AccSemp05Column), Value, dtF24_014.AccSemp05Column.ColumnName)
            End Set
        End Property
        
        Public Property SalSemp05() As String
            Get
                Return Me.GetFieldString(Me(dtF24_014.SalSemp05Column), dtF24_014.SalSemp05Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(dtF24_014.SalSemp05Column), Value, dtF24_014.SalSemp05Column.ColumnName)
            End Set
        End Property
        
        Public Property NumImmSemp05() As Short
            Get
                Return Me.GetFieldShort(Me(dtF24_014.NumImmSemp05Column), dtF24_014.NumImmSemp05Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(dtF24_014.NumImmSemp05Column), Value, dtF24_014.NumImmSemp05Column.ColumnName)
            End Set
        End Property
        
        Public Property RateazSemp05() As String
            Get
                Return Me.GetFieldString(Me(dtF24_014.RateazSemp05Column), dtF24_014.RateazSemp05Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(dtF24_014.RateazSemp05Column), Value, dtF24_014.RateazSemp05Column.ColumnName)
            End Set
        End Property
        
        Public Property AnnoRifSemp05() As String
            Get
                Return Me.GetFieldString(Me(dtF24_014.AnnoRifSemp05Column), dtF24_014.AnnoRifSemp05Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(dtF24_014.AnnoRifSemp05Column), Value, dtF24_014.AnnoRifSemp05Column.ColumnName)
            End Set
        End Property
        
        Public Property DetrazSemp05() As Decimal
            Get
                Return Me.GetFieldDec(Me(dtF24_014.DetrazSemp05Column), dtF24_014.DetrazSemp05Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(dtF24_014.DetrazSemp05Column), Value, dtF24_014.DetrazSemp05Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property DetrazSemp05(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dtF24_014.DetrazSemp05Column), dtF24_014.DetrazSemp05Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property DebitoSemp05() As Decimal
            Get
                Return Me.GetFieldDec(Me(dtF24_014.DebitoSemp05Column), dtF24_014.DebitoSemp05Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(dtF24_014.DebitoSemp05Column), Value, dtF24_014.DebitoSemp05Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property DebitoSemp05(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dtF24_014.DebitoSemp05Column), dtF24_014.DebitoSemp05Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property CreditoSemp05() As Decimal
            Get
                Return Me.GetFieldDec(Me(dtF24_014.CreditoSemp05Column), dtF24_014.CreditoSemp05Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(dtF24_014.CreditoSemp05Column), Value, dtF24_014.CreditoSemp05Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property CreditoSemp05(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dtF24_014.CreditoSemp05Column), dtF24_014.CreditoSemp05Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property SezioneSemp06() As String
            Get
                Return Me.GetFieldString(Me(dtF24_014.SezioneSemp06Column), dtF24_014.SezioneSemp06Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(dtF24_014.SezioneSemp06Column), Value, dtF24_014.SezioneSemp06Column.ColumnName)
            End Set
        End Property
        
        Public Property TributoSemp06() As String
            Get
                Return Me.GetFieldString(Me(dtF24_014.TributoSemp06Column), dtF24_014.TributoSemp06Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(dtF24_014.TributoSemp06Column), Value, dtF24_014.TributoSemp06Column.ColumnName)
            End Set
        End Property
        
        Public Property EnteSemp06() As String
            Get
                Return Me.GetFieldString(Me(dtF24_014.EnteSemp06Column), dtF24_014.EnteSemp06Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(dtF24_014.EnteSemp06Column), Value, dtF24_014.EnteSemp06Column.ColumnName)
            End Set
        End Property
        
        Public Property RavvSemp06() As String
            Get
                Return Me.GetFieldString(Me(dtF24_014.RavvSemp06Column), dtF24_014.RavvSemp06Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(dtF24_014.RavvSemp06Column), Value, dtF24_014.RavvSemp06Column.ColumnName)
            End Set
        End Property
        
        Public Property ImmVarSemp06() As String
            Get
                Return Me.GetFieldString(Me(dtF24_014.ImmVarSemp06Column), dtF24_014.ImmVarSemp06Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(dtF24_014.ImmVarSemp06Column), Value, dtF24_014.ImmVarSemp06Column.ColumnName)
            End Set
        End Property
        
        Public Property AccSemp06() As String
            Get
                Return Me.GetFieldString(Me(dtF24_014.AccSemp06Column), dtF24_014.AccSemp06Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(dtF24_014.AccSemp06Column), Value, dtF24_014.AccSemp06Column.ColumnName)
            End Set
        End Property
        
        Public Property SalSemp06() As String
            Get
                Return Me.GetFieldString(Me(dtF24_014.SalSemp06Column), dtF24_014.SalSemp06Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(dtF24_014.SalSemp06Column), Value, dtF24_014.SalSemp06Column.ColumnName)
            End Set
        End Property
        
        Public Property NumImmSemp06() As Short
            Get
                Return Me.GetFieldShort(Me(dtF24_014.NumImmSemp06Column), dtF24_014.NumImmSemp06Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(dtF24_014.NumImmSemp06Column), Value, dtF24_014.NumImmSemp06Column.ColumnName)
            End Set
        End Property
        
        Public Property RateazSemp06() As String
            Get
                Return Me.GetFieldString(Me(dtF24_014.RateazSemp06Column), dtF24_014.RateazSemp06Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(dtF24_014.RateazSemp06Column), Value, dtF24_014.RateazSemp06Column.ColumnName)
            End Set
        End Property
        
        Public Property AnnoRifSemp06() As String
            Get
                Return Me.GetFieldString(Me(dtF24_014.AnnoRifSemp06Column), dtF24_014.AnnoRifSemp06Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(dtF24_014.AnnoRifSemp06Column), Value, dtF24_014.AnnoRifSemp06Column.ColumnName)
            End Set
        End Property
        
        Public Property DetrazSemp06() As Decimal
            Get
                Return Me.GetFieldDec(Me(dtF24_014.DetrazSemp06Column), dtF24_014.DetrazSemp06Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(dtF24_014.DetrazSemp06Column), Value, dtF24_014.DetrazSemp06Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property DetrazSemp06(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dtF24_014.DetrazSemp06Column), dtF24_014.DetrazSemp06Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property DebitoSemp06() As Decimal
            Get
                Return Me.GetFieldDec(Me(dtF24_014.DebitoSemp06Column), dtF24_014.DebitoSemp06Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(dtF24_014.DebitoSemp06Column), Value, dtF24_014.DebitoSemp06Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property DebitoSemp06(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dtF24_014.DebitoSemp06Column), dtF24_014.DebitoSemp06Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property CreditoSemp06() As Decimal
            Get
                Return Me.GetFieldDec(Me(dtF24_014.CreditoSemp06Column), dtF24_014.CreditoSemp06Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(dtF24_014.CreditoSemp06Column), Value, dtF24_014.CreditoSemp06Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property CreditoSemp06(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dtF24_014.CreditoSemp06Column), dtF24_014.CreditoSemp06Column.ColumnName, bolNegative)
            End Get
        End Property
    End Class
    
End Class
