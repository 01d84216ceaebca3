Option Strict Off
Option Explicit On

Partial Public Class ds740_086
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_086Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property C_FraRP() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_086.C_FraRPColumn), Me.dt740_086.C_FraRPColumn.ColumnName, false)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_086.C_FraRPColumn), value, Me.dt740_086.C_FraRPColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property C_FraRP(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_086.C_FraRPColumn), Me.dt740_086.C_FraRPColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property C_FraRR_Art() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_086.C_FraRR_ArtColumn), Me.dt740_086.C_FraRR_ArtColumn.ColumnName, false)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_086.C_FraRR_ArtColumn), value, Me.dt740_086.C_FraRR_ArtColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property C_FraRR_Art(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_086.C_FraRR_ArtColumn), Me.dt740_086.C_FraRR_ArtColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property C_FraRR_Prof() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_086.C_FraRR_ProfColumn), Me.dt740_086.C_FraRR_ProfColumn.ColumnName, false)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_086.C_FraRR_ProfColumn), value, Me.dt740_086.C_FraRR_ProfColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property C_FraRR_Prof(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_086.C_FraRR_ProfColumn), Me.dt740_086.C_FraRR_ProfColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property C_FraRW() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_086.C_FraRWColumn), Me.dt740_086.C_FraRWColumn.ColumnName, false)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_086.C_FraRWColumn), value, Me.dt740_086.C_FraRWColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property C_FraRW(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_086.C_FraRWColumn), Me.dt740_086.C_FraRWColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property C_Totale() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_086.C_TotaleColumn), Me.dt740_086.C_TotaleColumn.ColumnName, false)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_086.C_TotaleColumn), value, Me.dt740_086.C_TotaleColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property C_Totale(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_086.C_TotaleColumn), Me.dt740_086.C_TotaleColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property D_Fam() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_086.D_FamColumn), Me.dt740_086.D_FamColumn.ColumnName, false)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_086.D_FamColumn), value, Me.dt740_086.D_FamColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property D_Fam(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_086.D_FamColumn), Me.dt740_086.D_FamColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property D_RA() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_086.D_RAColumn), Me.dt740_086.D_RAColumn.ColumnName, false)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_086.D_RAColumn), value, Me.dt740_086.D_RAColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property D_RA(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_086.D_RAColumn), Me.dt740_086.D_RAColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property D_RB() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_086.D_RBColumn), Me.dt740_086.D_RBColumn.ColumnName, false)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_086.D_RBColumn), value, Me.dt740_086.D_RBColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property D_RB(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_086.D_RBColumn), Me.dt740_086.D_RBColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property D_RC() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_086.D_RCColumn), Me.dt740_086.D_RCColumn.ColumnName, false)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_086.D_RCColumn), value, Me.dt740_086.D_RCColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property D_RC(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_086.D_RCColumn), Me.dt740_086.D_RCColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property D_RP() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_086.D_RPColumn), Me.dt740_086.D_RPColumn.ColumnName, false)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_086.D_RPColumn), value, Me.dt740_086.D_RPColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property D_RP(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_086.D_RPColumn), Me.dt740_086.D_RPColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property D_RV() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_086.D_RVColumn), Me.dt740_086.D_RVColumn.ColumnName, false)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_086.D_RVColumn), value, Me.dt740_086.D_RVColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property D_RV(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_086.D_RVColumn), Me.dt740_086.D_RVColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property D_CR() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_086.D_CRColumn), Me.dt740_086.D_CRColumn.ColumnName, false)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_086.D_CRColumn), value, Me.dt740_086.D_CRColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property D_CR(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_086.D_CRColumn), Me.dt740_086.D_CRColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property D_RX() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_086.D_RXColumn), Me.dt740_086.D_RXColumn.ColumnName, false)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_086.D_RXColumn), value, Me.dt740_086.D_RXColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property D_RX(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_086.D_RXColumn), Me.dt740_086.D_RXColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property D_RD() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_086.D_RDColumn), Me.dt740_086.D_RDColumn.ColumnName, false)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_086.D_RDColumn), value, Me.dt740_086.D_RDColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property D_RD(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_086.D_RDColumn), Me.dt740_086.D_RDColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property D_RE() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_086.D_REColumn), Me.dt740_086.D_REColumn.ColumnName, false)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_086.D_REColumn), value, Me.dt740_086.D_REColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property D_RE(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_086.D_REColumn), Me.dt740_086.D_REColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property D_RF() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_086.D_RFColumn), Me.dt740_086.D_RFColumn.ColumnName, false)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_086.D_RFColumn), value, Me.dt740_086.D_RFColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property D_RF(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_086.D_RFColumn), Me.dt740_086.D_RFColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property D_RG() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_086.D_RGColumn), Me.dt740_086.D_RGColumn.ColumnName, false)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_086.D_RGColumn), value, Me.dt740_086.D_RGColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property D_RG(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_086.D_RGColumn), Me.dt740_086.D_RGColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property D_RH() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_086.D_RHColumn), Me.dt740_086.D_RHColumn.ColumnName, false)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_086.D_RHColumn), value, Me.dt740_086.D_RHColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property D_RH(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_086.D_RHColumn), Me.dt740_086.D_RHColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property D_CE() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_086.D_CEColumn), Me.dt740_086.D_CEColumn.ColumnName, false)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_086.D_CEColumn), value, Me.dt740_086.D_CEColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property D_CE(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_086.D_CEColumn), Me.dt740_086.D_CEColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property D_TR() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_086.D_TRColumn), Me.dt740_086.D_TRColumn.ColumnName, false)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_086.D_TRColumn), value, Me.dt740_086.D_TRColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property D_TR(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_086.D_TRColumn), Me.dt740_086.D_TRColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property D_RL() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_086.D_RLColumn), Me.dt740_086.D_RLColumn.ColumnName, false)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_086.D_RLColumn), value, Me.dt740_086.D_RLColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property D_RL(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_086.D_RLColumn), Me.dt740_086.D_RLColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property D_RM() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_086.D_RMColumn), Me.dt740_086.D_RMColumn.ColumnName, false)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_086.D_RMColumn), value, Me.dt740_086.D_RMColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property D_RM(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_086.D_RMColumn), Me.dt740_086.D_RMColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property D_RQ() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_086.D_RQColumn), Me.dt740_086.D_RQColumn.ColumnName, false)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_086.D_RQColumn), value, Me.dt740_086.D_RQColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property D_RQ(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_086.D_RQColumn), Me.dt740_086.D_RQColumn.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class
