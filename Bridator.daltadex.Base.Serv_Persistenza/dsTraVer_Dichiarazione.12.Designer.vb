Partial Public Class dsTraVer_Dichiarazione
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _F24_014Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Public Property SezioneSemp07() As String
            Get
                Return GetFieldString(Me(Me.dtF24_014.SezioneSemp07Column), Me.dtF24_014.SezioneSemp07Column.ColumnName)
            End Get
            Set
                SetField(Me(Me.dtF24_014.SezioneSemp07Column), value, Me.dtF24_014.SezioneSemp07Column.ColumnName)
            End Set
        End Property

        Public Property TributoSemp07() As String
            Get
                Return GetFieldString(Me(Me.dtF24_014.TributoSemp07Column), Me.dtF24_014.TributoSemp07Column.ColumnName)
            End Get
            Set
                SetField(Me(Me.dtF24_014.TributoSemp07Column), value, Me.dtF24_014.TributoSemp07Column.ColumnName)
            End Set
        End Property

        Public Property EnteSemp07() As String
            Get
                Return GetFieldString(Me(Me.dtF24_014.EnteSemp07Column), Me.dtF24_014.EnteSemp07Column.ColumnName)
            End Get
            Set
                SetField(Me(Me.dtF24_014.EnteSemp07Column), value, Me.dtF24_014.EnteSemp07Column.ColumnName)
            End Set
        End Property

        Public Property RavvSemp07() As String
            Get
                Return GetFieldString(Me(Me.dtF24_014.RavvSemp07Column), Me.dtF24_014.RavvSemp07Column.ColumnName)
            End Get
            Set
                SetField(Me(Me.dtF24_014.RavvSemp07Column), value, Me.dtF24_014.RavvSemp07Column.ColumnName)
            End Set
        End Property

        Public Property ImmVarSemp07() As String
            Get
                Return GetFieldString(Me(Me.dtF24_014.ImmVarSemp07Column), Me.dtF24_014.ImmVarSemp07Column.ColumnName)
            End Get
            Set
                SetField(Me(Me.dtF24_014.ImmVarSemp07Column), value, Me.dtF24_014.ImmVarSemp07Column.ColumnName)
            End Set
        End Property

        Public Property AccSemp07() As String
            Get
                Return GetFieldString(Me(Me.dtF24_014.AccSemp07Column), Me.dtF24_014.AccSemp07Column.ColumnName)
            End Get
            Set
                SetField(Me(Me.dtF24_014.AccSemp07Column), value, Me.dtF24_014.AccSemp07Column.ColumnName)
            End Set
        End Property

        Public Property SalSemp07() As String
            Get
                Return GetFieldString(Me(Me.dtF24_014.SalSemp07Column), Me.dtF24_014.SalSemp07Column.ColumnName)
            End Get
            Set
                SetField(Me(Me.dtF24_014.SalSemp07Column), value, Me.dtF24_014.SalSemp07Column.ColumnName)
            End Set
        End Property

        Public Property NumImmSemp07() As Short
            Get
                Return GetFieldShort(Me(Me.dtF24_014.NumImmSemp07Column), Me.dtF24_014.NumImmSemp07Column.ColumnName)
            End Get
            Set
                SetField(Me(Me.dtF24_014.NumImmSemp07Column), value, Me.dtF24_014.NumImmSemp07Column.ColumnName)
            End Set
        End Property

        Public Property RateazSemp07() As String
            Get
                Return GetFieldString(Me(Me.dtF24_014.RateazSemp07Column), Me.dtF24_014.RateazSemp07Column.ColumnName)
            End Get
            Set
                SetField(Me(Me.dtF24_014.RateazSemp07Column), value, Me.dtF24_014.RateazSemp07Column.ColumnName)
            End Set
        End Property

        Public Property AnnoRifSemp07() As String
            Get
                Return GetFieldString(Me(Me.dtF24_014.AnnoRifSemp07Column), Me.dtF24_014.AnnoRifSemp07Column.ColumnName)
            End Get
            Set
                SetField(Me(Me.dtF24_014.AnnoRifSemp07Column), value, Me.dtF24_014.AnnoRifSemp07Column.ColumnName)
            End Set
        End Property

        Public Property DetrazSemp07() As Decimal
            Get
                Return GetFieldDec(Me(Me.dtF24_014.DetrazSemp07Column), Me.dtF24_014.DetrazSemp07Column.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dtF24_014.DetrazSemp07Column), value, Me.dtF24_014.DetrazSemp07Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property DetrazSemp07(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dtF24_014.DetrazSemp07Column), Me.dtF24_014.DetrazSemp07Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property DebitoSemp07() As Decimal
            Get
                Return GetFieldDec(Me(Me.dtF24_014.DebitoSemp07Column), Me.dtF24_014.DebitoSemp07Column.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dtF24_014.DebitoSemp07Column), value, Me.dtF24_014.DebitoSemp07Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property DebitoSemp07(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dtF24_014.DebitoSemp07Column), Me.dtF24_014.DebitoSemp07Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CreditoSemp07() As Decimal
            Get
                Return GetFieldDec(Me(Me.dtF24_014.CreditoSemp07Column), Me.dtF24_014.CreditoSemp07Column.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dtF24_014.CreditoSemp07Column), value, Me.dtF24_014.CreditoSemp07Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CreditoSemp07(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dtF24_014.CreditoSemp07Column), Me.dtF24_014.CreditoSemp07Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property SezioneSemp08() As String
            Get
                Return GetFieldString(Me(Me.dtF24_014.SezioneSemp08Column), Me.dtF24_014.SezioneSemp08Column.ColumnName)
            End Get
            Set
                SetField(Me(Me.dtF24_014.SezioneSemp08Column), value, Me.dtF24_014.SezioneSemp08Column.ColumnName)
            End Set
        End Property

        Public Property TributoSemp08() As String
            Get
                Return GetFieldString(Me(Me.dtF24_014.TributoSemp08Column), Me.dtF24_014.TributoSemp08Column.ColumnName)
            End Get
            Set
                SetField(Me(Me.dtF24_014.TributoSemp08Column), value, Me.dtF24_014.TributoSemp08Column.ColumnName)
            End Set
        End Property

        Public Property EnteSemp08() As String
            Get
                Return GetFieldString(Me(Me.dtF24_014.EnteSemp08Column), Me.dtF24_014.EnteSemp08Column.ColumnName)
            End Get
            Set
                SetField(Me(Me.dtF24_014.EnteSemp08Column), value, Me.dtF24_014.EnteSemp08Column.ColumnName)
            End Set
        End Property

        Public Property RavvSemp08() As String
            Get
                Return GetFieldString(Me(Me.dtF24_014.RavvSemp08Column), Me.dtF24_014.RavvSemp08Column.ColumnName)
            End Get
            Set
                SetField(Me(Me.dtF24_014.RavvSemp08Column), value, Me.dtF24_014.RavvSemp08Column.ColumnName)
            End Set
        End Property

        Public Property ImmVarSemp08() As String
            Get
                Return GetFieldString(Me(Me.dtF24_014.ImmVarSemp08Column), Me.dtF24_014.ImmVarSemp08Column.ColumnName)
            End Get
            Set
                SetField(Me(Me.dtF24_014.ImmVarSemp08Column), value, Me.dtF24_014.ImmVarSemp08Column.ColumnName)
            End Set
        End Property

        Public Property AccSemp08() As String
            Get
                Return GetFieldString(Me(Me.dtF24_014.AccSemp08Column), Me.dtF24_014.AccSemp08Column.ColumnName)
            End Get
            Set
                SetField(Me(Me.dtF24_014.AccSemp08Column), value, Me.dtF24_014.AccSemp08Column.ColumnName)
            End Set
        End Property

        Public Property SalSemp08() As String
            Get
                Return GetFieldString(Me(Me.dtF24_014.SalSemp08Column), Me.dtF24_014.SalSemp08Column.ColumnName)
            End Get
            Set
                SetField(Me(Me.dtF24_014.SalSemp08Column), value, Me.dtF24_014.SalSemp08Column.ColumnName)
            End Set
        End Property

        Public Property NumImmSemp08() As Short
            Get
                Return GetFieldShort(Me(Me.dtF24_014.NumImmSemp08Column), Me.dtF24_014.NumImmSemp08Column.ColumnName)
            End Get
            Set
                SetField(Me(Me.dtF24_014.NumImmSemp08Column), value, Me.dtF24_014.NumImmSemp08Column.ColumnName)
            End Set
        End Property

        Public Property RateazSemp08() As String
            Get
                Return GetFieldString(Me(Me.dtF24_014.RateazSemp08Column), Me.dtF24_014.RateazSemp08Column.ColumnName)
            End Get
            Set
                SetField(Me(Me.dtF24_014.RateazSemp08Column), value, Me.dtF24_014.RateazSemp08Column.ColumnName)
            End Set
        End Property

        Public Property AnnoRifSemp08() As String
            Get
                Return GetFieldString(Me(Me.dtF24_014.AnnoRifSemp08Column), Me.dtF24_014.AnnoRifSemp08Column.ColumnName)
            End Get
            Set
                SetField(Me(Me.dtF24_014.AnnoRifSemp08Column), value, Me.dtF24_014.AnnoRifSemp08Column.ColumnName)
            End Set
        End Property

        Public Property DetrazSemp08() As Decimal
            Get
                Return GetFieldDec(Me(Me.dtF24_014.DetrazSemp08Column), Me.dtF24_014.DetrazSemp08Column.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dtF24_014.DetrazSemp08Column), value, Me.dtF24_014.DetrazSemp08Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property DetrazSemp08(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dtF24_014.DetrazSemp08Column), Me.dtF24_014.DetrazSemp08Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property DebitoSemp08() As Decimal
            Get
                Return GetFieldDec(Me(Me.dtF24_014.DebitoSemp08Column), Me.dtF24_014.DebitoSemp08Column.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dtF24_014.DebitoSemp08Column), value, Me.dtF24_014.DebitoSemp08Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property DebitoSemp08(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dtF24_014.DebitoSemp08Column), Me.dtF24_014.DebitoSemp08Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CreditoSemp08() As Decimal
            Get
                Return GetFieldDec(Me(Me.dtF24_014.CreditoSemp08Column), Me.dtF24_014.CreditoSemp08Column.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dtF24_014.CreditoSemp08Column), value, Me.dtF24_014.CreditoSemp08Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CreditoSemp08(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dtF24_014.CreditoSemp08Column), Me.dtF24_014.CreditoSemp08Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property SezioneSemp09() As String
            Get
                Return GetFieldString(Me(Me.dtF24_014.SezioneSemp09Column), Me.dtF24_014.SezioneSemp09Column.ColumnName)
            End Get
            Set
                SetField(Me(Me.dtF24_014.SezioneSemp09Column), value, Me.dtF24_014.SezioneSemp09Column.ColumnName)
            End Set
        End Property

        Public Property TributoSemp09() As String
            Get
                Return GetFieldString(Me(Me.dtF24_014.TributoSemp09Column), Me.dtF24_014.TributoSemp09Column.ColumnName)
            End Get
            Set
                SetField(Me(Me.dtF24_014.TributoSemp09Column), value, Me.dtF24_014.TributoSemp09Column.ColumnName)
            End Set
        End Property

        Public Property EnteSemp09() As String
            Get
                Return GetFieldString(Me(Me.dtF24_014.EnteSemp09Column), Me.dtF24_014.EnteSemp09Column.ColumnName)
            End Get
            Set
                SetField(Me(Me.dtF24_014.EnteSemp09Column), value, Me.dtF24_014.EnteSemp09Column.ColumnName)
            End Set
        End Property

        Public Property RavvSemp09() As String
            Get
                Return GetFieldString(Me(Me.dtF24_014.RavvSemp09Column), Me.dtF24_014.RavvSemp09Column.ColumnName)
            End Get
            Set
                SetField(Me(Me.dtF24_014.RavvSemp09Column), value, Me.dtF24_014.RavvSemp09Column.ColumnName)
            End Set
        End Property

        Public Property ImmVarSemp09() As String
            Get
                Return GetFieldString(Me(Me.dtF24_014.ImmVarSemp09Column), Me.dtF24_014.ImmVarSemp09Column.ColumnName)
            End Get
            Set
                SetField(Me(Me.dtF24_014.ImmVarSemp09Column), value, Me.dtF24_014.ImmVarSemp09Column.ColumnName)
            End Set
        End Property

        Public Property AccSemp09() As String
            Get
                Return GetFieldString(Me(Me.dtF24_014.AccSemp09Column), Me.dtF24_014.AccSemp09Column.ColumnName)
            End Get
            Set
                SetField(Me(Me.dtF24_014.AccSemp09Column), value, Me.dtF24_014.AccSemp09Column.ColumnName)
            End Set
        End Property

    End Class

End Class
