Option Strict Off
Option Explicit On

Partial Public Class dsTraVer_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _F24_014Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property RavvSemp02() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_014.RavvSemp02Column), Me.dtF24_014.RavvSemp02Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtF24_014.RavvSemp02Column), Value, Me.dtF24_014.RavvSemp02Column.ColumnName)
            End Set
        End Property
        
        Public Property ImmVarSemp02() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_014.ImmVarSemp02Column), Me.dtF24_014.ImmVarSemp02Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtF24_014.ImmVarSemp02Column), Value, Me.dtF24_014.ImmVarSemp02Column.ColumnName)
            End Set
        End Property
        
        Public Property AccSemp02() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_014.AccSemp02Column), Me.dtF24_014.AccSemp02Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtF24_014.AccSemp02Column), Value, Me.dtF24_014.AccSemp02Column.ColumnName)
            End Set
        End Property
        
        Public Property SalSemp02() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_014.SalSemp02Column), Me.dtF24_014.SalSemp02Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtF24_014.SalSemp02Column), Value, Me.dtF24_014.SalSemp02Column.ColumnName)
            End Set
        End Property
        
        Public Property NumImmSemp02() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtF24_014.NumImmSemp02Column), Me.dtF24_014.NumImmSemp02Column.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dtF24_014.NumImmSemp02Column), Value, Me.dtF24_014.NumImmSemp02Column.ColumnName)
            End Set
        End Property
        
        Public Property RateazSemp02() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_014.RateazSemp02Column), Me.dtF24_014.RateazSemp02Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtF24_014.RateazSemp02Column), Value, Me.dtF24_014.RateazSemp02Column.ColumnName)
            End Set
        End Property
        
        Public Property AnnoRifSemp02() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_014.AnnoRifSemp02Column), Me.dtF24_014.AnnoRifSemp02Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtF24_014.AnnoRifSemp02Column), Value, Me.dtF24_014.AnnoRifSemp02Column.ColumnName)
            End Set
        End Property
        
        Public Property DetrazSemp02() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtF24_014.DetrazSemp02Column), Me.dtF24_014.DetrazSemp02Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dtF24_014.DetrazSemp02Column), Value, Me.dtF24_014.DetrazSemp02Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property DetrazSemp02(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtF24_014.DetrazSemp02Column), Me.dtF24_014.DetrazSemp02Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property DebitoSemp02() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtF24_014.DebitoSemp02Column), Me.dtF24_014.DebitoSemp02Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dtF24_014.DebitoSemp02Column), Value, Me.dtF24_014.DebitoSemp02Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property DebitoSemp02(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtF24_014.DebitoSemp02Column), Me.dtF24_014.DebitoSemp02Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property CreditoSemp02() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtF24_014.CreditoSemp02Column), Me.dtF24_014.CreditoSemp02Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dtF24_014.CreditoSemp02Column), Value, Me.dtF24_014.CreditoSemp02Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property CreditoSemp02(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtF24_014.CreditoSemp02Column), Me.dtF24_014.CreditoSemp02Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property SezioneSemp03() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_014.SezioneSemp03Column), Me.dtF24_014.SezioneSemp03Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtF24_014.SezioneSemp03Column), Value, Me.dtF24_014.SezioneSemp03Column.ColumnName)
            End Set
        End Property
        
        Public Property TributoSemp03() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_014.TributoSemp03Column), Me.dtF24_014.TributoSemp03Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtF24_014.TributoSemp03Column), Value, Me.dtF24_014.TributoSemp03Column.ColumnName)
            End Set
        End Property
        
        Public Property EnteSemp03() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_014.EnteSemp03Column), Me.dtF24_014.EnteSemp03Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtF24_014.EnteSemp03Column), Value, Me.dtF24_014.EnteSemp03Column.ColumnName)
            End Set
        End Property
        
        Public Property RavvSemp03() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_014.RavvSemp03Column), Me.dtF24_014.RavvSemp03Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtF24_014.RavvSemp03Column), Value, Me.dtF24_014.RavvSemp03Column.ColumnName)
            End Set
        End Property
        
        Public Property ImmVarSemp03() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_014.ImmVarSemp03Column), Me.dtF24_014.ImmVarSemp03Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtF24_014.ImmVarSemp03Column), Value, Me.dtF24_014.ImmVarSemp03Column.ColumnName)
            End Set
        End Property
        
        Public Property AccSemp03() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_014.AccSemp03Column), Me.dtF24_014.AccSemp03Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtF24_014.AccSemp03Column), Value, Me.dtF24_014.AccSemp03Column.ColumnName)
            End Set
        End Property
        
        Public Property SalSemp03() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_014.SalSemp03Column), Me.dtF24_014.SalSemp03Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtF24_014.SalSemp03Column), Value, Me.dtF24_014.SalSemp03Column.ColumnName)
            End Set
        End Property
        
        Public Property NumImmSemp03() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtF24_014.NumImmSemp03Column), Me.dtF24_014.NumImmSemp03Column.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dtF24_014.NumImmSemp03Column), Value, Me.dtF24_014.NumImmSemp03Column.ColumnName)
            End Set
        End Property
        
        Public Property RateazSemp03() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_014.RateazSemp03Column), Me.dtF24_014.RateazSemp03Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtF24_014.RateazSemp03Column), Value, Me.dtF24_014.RateazSemp03Column.ColumnName)
            End Set
        End Property
        
        Public Property AnnoRifSemp03() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_014.AnnoRifSemp03Column), Me.dtF24_014.AnnoRifSemp03Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtF24_014.AnnoRifSemp03Column), Value, Me.dtF24_014.AnnoRifSemp03Column.ColumnName)
            End Set
        End Property
        
        Public Property DetrazSemp03() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtF24_014.DetrazSemp03Column), Me.dtF24_014.DetrazSemp03Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dtF24_014.DetrazSemp03Column), Value, Me.dtF24_014.DetrazSemp03Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property DetrazSemp03(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtF24_014.DetrazSemp03Column), Me.dtF24_014.DetrazSemp03Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property DebitoSemp03() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtF24_014.DebitoSemp03Column), Me.dtF24_014.DebitoSemp03Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dtF24_014.DebitoSemp03Column), Value, Me.dtF24_014.DebitoSemp03Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property DebitoSemp03(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtF24_014.DebitoSemp03Column), Me.dtF24_014.DebitoSemp03Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property CreditoSemp03() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtF24_014.CreditoSemp03Column), Me.dtF24_014.CreditoSemp03Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dtF24_014.CreditoSemp03Column), Value, Me.dtF24_014.CreditoSemp03Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property CreditoSemp03(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtF24_014.CreditoSemp03Column), Me.dtF24_014.CreditoSemp03Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property SezioneSemp04() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_014.SezioneSemp04Column), Me.dtF24_014.SezioneSemp04Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtF24_014.SezioneSemp04Column), Value, Me.dtF24_014.SezioneSemp04Column.ColumnName)
            End Set
        End Property
        
        Public Property TributoSemp04() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_014.TributoSemp04Column), Me.dtF24_014.TributoSemp04Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtF24_014.TributoSemp04Column), Value, Me.dtF24_014.TributoSemp04Column.ColumnName)
            End Set
        End Property
        
        Public Property EnteSemp04() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_014.EnteSemp04Column), Me.dtF24_014.EnteSemp04Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtF24_014.EnteSemp04Column), Value, Me.dtF24_014.EnteSemp04Column.ColumnName)
            End Set
        End Property
        
        Public Property RavvSemp04() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_014.RavvSemp04Column), Me.dtF24_014.RavvSemp04Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtF24_014.RavvSemp04Column), Value, Me.dtF24_014.RavvSemp04Column.ColumnName)
            End Set
        End Property
        
        Public Property ImmVarSemp04() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_014.ImmVarSemp04Column), Me.dtF24_014.ImmVarSemp04Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtF24_014.ImmVarSemp04Column), Value, Me.dtF24_014.ImmVarSemp04Column.ColumnName)
            End Set
        End Property
        
        Public Property AccSemp04() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_014.AccSemp04Column), Me.dtF24_014.AccSemp04Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtF24_014.AccSemp04Column), Value, Me.dtF24_014.AccSemp04Column.ColumnName)
            End Set
        End Property
        
        Public Property SalSemp04() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_014.SalSemp04Column), Me.dtF24_014.SalSemp04Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtF24_014.SalSemp04Column), Value, Me.dtF24_014.SalSemp04Column.ColumnName)
            End Set
        End Property
        
        Public Property NumImmSemp04() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtF24_014.NumImmSemp04Column), Me.dtF24_014.NumImmSemp04Column.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dtF24_014.NumImmSemp04Column), Value, Me.dtF24_014.NumImmSemp04Column.ColumnName)
            End Set
        End Property
        
        Public Property RateazSemp04() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_014.RateazSemp04Column), Me.dtF24_014.RateazSemp04Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtF24_014.RateazSemp04Column), Value, Me.dtF24_014.RateazSemp04Column.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
