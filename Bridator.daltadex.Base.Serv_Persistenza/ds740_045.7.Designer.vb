Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class ds740_045
    Inherits DataSetBase
    
    Partial Public Class _740_045Row
        Inherits DataRowBase
        
        Public Property N6_ImpContrEst() As Long
            Get
                Return MyBase.GetFieldLong(Me(Me.dt740_045.N6_ImpContrEstColumn), Me.dt740_045.N6_ImpContrEstColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(Me.dt740_045.N6_ImpContrEstColumn), value, Me.dt740_045.N6_ImpContrEstColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N6_ImpContrEst(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldLong(Me(Me.dt740_045.N6_ImpContrEstColumn), Me.dt740_045.N6_ImpContrEstColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N6_QuoRedImpSostCPB() As Long
            Get
                Return MyBase.GetFieldLong(Me(Me.dt740_045.N6_QuoRedImpSostCPBColumn), Me.dt740_045.N6_QuoRedImpSostCPBColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(Me.dt740_045.N6_QuoRedImpSostCPBColumn), value, Me.dt740_045.N6_QuoRedImpSostCPBColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N6_QuoRedImpSostCPB(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldLong(Me(Me.dt740_045.N6_QuoRedImpSostCPBColumn), Me.dt740_045.N6_QuoRedImpSostCPBColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N6_QuoImpSostCPB() As Long
            Get
                Return MyBase.GetFieldLong(Me(Me.dt740_045.N6_QuoImpSostCPBColumn), Me.dt740_045.N6_QuoImpSostCPBColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(Me.dt740_045.N6_QuoImpSostCPBColumn), value, Me.dt740_045.N6_QuoImpSostCPBColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N6_QuoImpSostCPB(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldLong(Me(Me.dt740_045.N6_QuoImpSostCPBColumn), Me.dt740_045.N6_QuoImpSostCPBColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N6_QuoRedEffettCPB() As Long
            Get
                Return MyBase.GetFieldLong(Me(Me.dt740_045.N6_QuoRedEffettCPBColumn), Me.dt740_045.N6_QuoRedEffettCPBColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(Me.dt740_045.N6_QuoRedEffettCPBColumn), value, Me.dt740_045.N6_QuoRedEffettCPBColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N6_QuoRedEffettCPB(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldLong(Me(Me.dt740_045.N6_QuoRedEffettCPBColumn), Me.dt740_045.N6_QuoRedEffettCPBColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N6_QuoSogliaCPB() As Long
            Get
                Return MyBase.GetFieldLong(Me(Me.dt740_045.N6_QuoSogliaCPBColumn), Me.dt740_045.N6_QuoSogliaCPBColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(Me.dt740_045.N6_QuoSogliaCPBColumn), value, Me.dt740_045.N6_QuoSogliaCPBColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N6_QuoSogliaCPB(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldLong(Me(Me.dt740_045.N6_QuoSogliaCPBColumn), Me.dt740_045.N6_QuoSogliaCPBColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N6_QuoMaggAccCPB() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_045.N6_QuoMaggAccCPBColumn), Me.dt740_045.N6_QuoMaggAccCPBColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Decimal)(Me(Me.dt740_045.N6_QuoMaggAccCPBColumn), value, Me.dt740_045.N6_QuoMaggAccCPBColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N6_QuoMaggAccCPB(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_045.N6_QuoMaggAccCPBColumn), Me.dt740_045.N6_QuoMaggAccCPBColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N6_RedEffettCPB_Ires() As Long
            Get
                Return MyBase.GetFieldLong(Me(Me.dt740_045.N6_RedEffettCPB_IresColumn), Me.dt740_045.N6_RedEffettCPB_IresColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(Me.dt740_045.N6_RedEffettCPB_IresColumn), value, Me.dt740_045.N6_RedEffettCPB_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N6_RedEffettCPB_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldLong(Me(Me.dt740_045.N6_RedEffettCPB_IresColumn), Me.dt740_045.N6_RedEffettCPB_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property PerPart() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_045.PerPartColumn), Me.dt740_045.PerPartColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Decimal)(Me(Me.dt740_045.PerPartColumn), value, Me.dt740_045.PerPartColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PerPart(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_045.PerPartColumn), Me.dt740_045.PerPartColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ACE() As Long
            Get
                Return MyBase.GetFieldLong(Me(Me.dt740_045.ACEColumn), Me.dt740_045.ACEColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(Me.dt740_045.ACEColumn), value, Me.dt740_045.ACEColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ACE(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldLong(Me(Me.dt740_045.ACEColumn), Me.dt740_045.ACEColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ReddEseZFU() As Long
            Get
                Return MyBase.GetFieldLong(Me(Me.dt740_045.ReddEseZFUColumn), Me.dt740_045.ReddEseZFUColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(Me.dt740_045.ReddEseZFUColumn), value, Me.dt740_045.ReddEseZFUColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ReddEseZFU(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldLong(Me(Me.dt740_045.ReddEseZFUColumn), Me.dt740_045.ReddEseZFUColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ReddAgeZES() As Long
            Get
                Return MyBase.GetFieldLong(Me(Me.dt740_045.ReddAgeZESColumn), Me.dt740_045.ReddAgeZESColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(Me.dt740_045.ReddAgeZESColumn), value, Me.dt740_045.ReddAgeZESColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ReddAgeZES(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldLong(Me(Me.dt740_045.ReddAgeZESColumn), Me.dt740_045.ReddAgeZESColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TotReddAgeZES() As Long
            Get
                Return MyBase.GetFieldLong(Me(Me.dt740_045.TotReddAgeZESColumn), Me.dt740_045.TotReddAgeZESColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(Me.dt740_045.TotReddAgeZESColumn), value, Me.dt740_045.TotReddAgeZESColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotReddAgeZES(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldLong(Me(Me.dt740_045.TotReddAgeZESColumn), Me.dt740_045.TotReddAgeZESColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N1_ReddAgeZES() As Long
            Get
                Return MyBase.GetFieldLong(Me(Me.dt740_045.N1_ReddAgeZESColumn), Me.dt740_045.N1_ReddAgeZESColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(Me.dt740_045.N1_ReddAgeZESColumn), value, Me.dt740_045.N1_ReddAgeZESColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N1_ReddAgeZES(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldLong(Me(Me.dt740_045.N1_ReddAgeZESColumn), Me.dt740_045.N1_ReddAgeZESColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N2_ReddAgeZES() As Long
            Get
                Return MyBase.GetFieldLong(Me(Me.dt740_045.N2_ReddAgeZESColumn), Me.dt740_045.N2_ReddAgeZESColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(Me.dt740_045.N2_ReddAgeZESColumn), value, Me.dt740_045.N2_ReddAgeZESColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N2_ReddAgeZES(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldLong(Me(Me.dt740_045.N2_ReddAgeZESColumn), Me.dt740_045.N2_ReddAgeZESColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N3_ReddAgeZES() As Long
            Get
                Return MyBase.GetFieldLong(Me(Me.dt740_045.N3_ReddAgeZESColumn), Me.dt740_045.N3_ReddAgeZESColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(Me.dt740_045.N3_ReddAgeZESColumn), value, Me.dt740_045.N3_ReddAgeZESColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N3_ReddAgeZES(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldLong(Me(Me.dt740_045.N3_ReddAgeZESColumn), Me.dt740_045.N3_ReddAgeZESColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N4_ReddAgeZES() As Long
            Get
                Return MyBase.GetFieldLong(Me(Me.dt740_045.N4_ReddAgeZESColumn), Me.dt740_045.N4_ReddAgeZESColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(Me.dt740_045.N4_ReddAgeZESColumn), value, Me.dt740_045.N4_ReddAgeZESColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N4_ReddAgeZES(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldLong(Me(Me.dt740_045.N4_ReddAgeZESColumn), Me.dt740_045.N4_ReddAgeZESColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N5_ReddAgeZES() As Long
            Get
                Return MyBase.GetFieldLong(Me(Me.dt740_045.N5_ReddAgeZESColumn), Me.dt740_045.N5_ReddAgeZESColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(Me.dt740_045.N5_ReddAgeZESColumn), value, Me.dt740_045.N5_ReddAgeZESColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N5_ReddAgeZES(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldLong(Me(Me.dt740_045.N5_ReddAgeZESColumn), Me.dt740_045.N5_ReddAgeZESColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N6_ReddAgeZES() As Long
            Get
                Return MyBase.GetFieldLong(Me(Me.dt740_045.N6_ReddAgeZESColumn), Me.dt740_045.N6_ReddAgeZESColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(Me.dt740_045.N6_ReddAgeZESColumn), value, Me.dt740_045.N6_ReddAgeZESColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N6_ReddAgeZES(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldLong(Me(Me.dt740_045.N6_ReddAgeZESColumn), Me.dt740_045.N6_ReddAgeZESColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property CredACEInn() As Long
            Get
                Return MyBase.GetFieldLong(Me(Me.dt740_045.CredACEInnColumn), Me.dt740_045.CredACEInnColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(Me.dt740_045.CredACEInnColumn), value, Me.dt740_045.CredACEInnColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property CredACEInn(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldLong(Me(Me.dt740_045.CredACEInnColumn), Me.dt740_045.CredACEInnColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TotCredACEInn() As Long
            Get
                Return MyBase.GetFieldLong(Me(Me.dt740_045.TotCredACEInnColumn), Me.dt740_045.TotCredACEInnColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(Me.dt740_045.TotCredACEInnColumn), value, Me.dt740_045.TotCredACEInnColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotCredACEInn(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldLong(Me(Me.dt740_045.TotCredACEInnColumn), Me.dt740_045.TotCredACEInnColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N1_CredACEInn() As Long
            Get
                Return MyBase.GetFieldLong(Me(Me.dt740_045.N1_CredACEInnColumn), Me.dt740_045.N1_CredACEInnColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(Me.dt740_045.N1_CredACEInnColumn), value, Me.dt740_045.N1_CredACEInnColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N1_CredACEInn(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldLong(Me(Me.dt740_045.N1_CredACEInnColumn), Me.dt740_045.N1_CredACEInnColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N2_CredACEInn() As Long
            Get
                Return MyBase.GetFieldLong(Me(Me.dt740_045.N2_CredACEInnColumn), Me.dt740_045.N2_CredACEInnColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(Me.dt740_045.N2_CredACEInnColumn), value, Me.dt740_045.N2_CredACEInnColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
