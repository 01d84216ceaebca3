Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class ds740_086
    Inherits DataSetBase

    Partial Public Class _740_086Row
        Inherits DataRowBase

        Public Property C_Num_RH() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_086.C_Num_RHColumn), Me.dt740_086.C_Num_RHColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_086.C_Num_RHColumn), Value, Me.dt740_086.C_Num_RHColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C_Num_RH(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_086.C_Num_RHColumn), Me.dt740_086.C_Num_RHColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C_ImpRH() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_086.C_ImpRHColumn), Me.dt740_086.C_ImpRHColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_086.C_ImpRHColumn), Value, Me.dt740_086.C_ImpRHColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C_ImpRH(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_086.C_ImpRHColumn), Me.dt740_086.C_ImpRHColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C_Num_RL() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_086.C_Num_RLColumn), Me.dt740_086.C_Num_RLColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_086.C_Num_RLColumn), Value, Me.dt740_086.C_Num_RLColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C_Num_RL(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_086.C_Num_RLColumn), Me.dt740_086.C_Num_RLColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C_ImpRL() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_086.C_ImpRLColumn), Me.dt740_086.C_ImpRLColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_086.C_ImpRLColumn), Value, Me.dt740_086.C_ImpRLColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C_ImpRL(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_086.C_ImpRLColumn), Me.dt740_086.C_ImpRLColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C_Num_RM() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_086.C_Num_RMColumn), Me.dt740_086.C_Num_RMColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_086.C_Num_RMColumn), Value, Me.dt740_086.C_Num_RMColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C_Num_RM(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_086.C_Num_RMColumn), Me.dt740_086.C_Num_RMColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C_ImpRM() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_086.C_ImpRMColumn), Me.dt740_086.C_ImpRMColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_086.C_ImpRMColumn), Value, Me.dt740_086.C_ImpRMColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C_ImpRM(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_086.C_ImpRMColumn), Me.dt740_086.C_ImpRMColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C_Num_RP() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_086.C_Num_RPColumn), Me.dt740_086.C_Num_RPColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_086.C_Num_RPColumn), Value, Me.dt740_086.C_Num_RPColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C_Num_RP(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_086.C_Num_RPColumn), Me.dt740_086.C_Num_RPColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C_ImpRP() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_086.C_ImpRPColumn), Me.dt740_086.C_ImpRPColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_086.C_ImpRPColumn), Value, Me.dt740_086.C_ImpRPColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C_ImpRP(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_086.C_ImpRPColumn), Me.dt740_086.C_ImpRPColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C_Num_RR_Art() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_086.C_Num_RR_ArtColumn), Me.dt740_086.C_Num_RR_ArtColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_086.C_Num_RR_ArtColumn), Value, Me.dt740_086.C_Num_RR_ArtColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C_Num_RR_Art(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_086.C_Num_RR_ArtColumn), Me.dt740_086.C_Num_RR_ArtColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C_ImpRR_Art() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_086.C_ImpRR_ArtColumn), Me.dt740_086.C_ImpRR_ArtColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_086.C_ImpRR_ArtColumn), Value, Me.dt740_086.C_ImpRR_ArtColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C_ImpRR_Art(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_086.C_ImpRR_ArtColumn), Me.dt740_086.C_ImpRR_ArtColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C_Num_RR_Prof() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_086.C_Num_RR_ProfColumn), Me.dt740_086.C_Num_RR_ProfColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_086.C_Num_RR_ProfColumn), Value, Me.dt740_086.C_Num_RR_ProfColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C_Num_RR_Prof(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_086.C_Num_RR_ProfColumn), Me.dt740_086.C_Num_RR_ProfColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C_ImpRR_Prof() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_086.C_ImpRR_ProfColumn), Me.dt740_086.C_ImpRR_ProfColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_086.C_ImpRR_ProfColumn), Value, Me.dt740_086.C_ImpRR_ProfColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C_ImpRR_Prof(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_086.C_ImpRR_ProfColumn), Me.dt740_086.C_ImpRR_ProfColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C_Num_RW() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_086.C_Num_RWColumn), Me.dt740_086.C_Num_RWColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_086.C_Num_RWColumn), Value, Me.dt740_086.C_Num_RWColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C_Num_RW(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_086.C_Num_RWColumn), Me.dt740_086.C_Num_RWColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C_ImpRW() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_086.C_ImpRWColumn), Me.dt740_086.C_ImpRWColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_086.C_ImpRWColumn), Value, Me.dt740_086.C_ImpRWColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C_ImpRW(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_086.C_ImpRWColumn), Me.dt740_086.C_ImpRWColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C_FraFam() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_086.C_FraFamColumn), Me.dt740_086.C_FraFamColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_086.C_FraFamColumn), Value, Me.dt740_086.C_FraFamColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C_FraFam(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_086.C_FraFamColumn), Me.dt740_086.C_FraFamColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C_FraTer() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_086.C_FraTerColumn), Me.dt740_086.C_FraTerColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_086.C_FraTerColumn), Value, Me.dt740_086.C_FraTerColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C_FraTer(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_086.C_FraTerColumn), Me.dt740_086.C_FraTerColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C_FraFab() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_086.C_FraFabColumn), Me.dt740_086.C_FraFabColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_086.C_FraFabColumn), Value, Me.dt740_086.C_FraFabColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C_FraFab(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_086.C_FraFabColumn), Me.dt740_086.C_FraFabColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C_FraRC() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_086.C_FraRCColumn), Me.dt740_086.C_FraRCColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_086.C_FraRCColumn), Value, Me.dt740_086.C_FraRCColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C_FraRC(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_086.C_FraRCColumn), Me.dt740_086.C_FraRCColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C_FraCR() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_086.C_FraCRColumn), Me.dt740_086.C_FraCRColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_086.C_FraCRColumn), Value, Me.dt740_086.C_FraCRColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C_FraCR(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_086.C_FraCRColumn), Me.dt740_086.C_FraCRColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C_FraRH() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_086.C_FraRHColumn), Me.dt740_086.C_FraRHColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_086.C_FraRHColumn), Value, Me.dt740_086.C_FraRHColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C_FraRH(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_086.C_FraRHColumn), Me.dt740_086.C_FraRHColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C_FraRL() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_086.C_FraRLColumn), Me.dt740_086.C_FraRLColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_086.C_FraRLColumn), Value, Me.dt740_086.C_FraRLColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C_FraRL(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_086.C_FraRLColumn), Me.dt740_086.C_FraRLColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C_FraRM() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_086.C_FraRMColumn), Me.dt740_086.C_FraRMColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_086.C_FraRMColumn), Value, Me.dt740_086.C_FraRMColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C_FraRM(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_086.C_FraRMColumn), Me.dt740_086.C_FraRMColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
