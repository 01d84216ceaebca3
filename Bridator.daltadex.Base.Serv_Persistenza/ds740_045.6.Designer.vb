Option Strict Off
Option Explicit On

Partial Public Class ds740_045
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_045Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property N4_Quota() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_045.N4_QuotaColumn), Me.dt740_045.N4_QuotaColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_045.N4_QuotaColumn), value, Me.dt740_045.N4_QuotaColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N4_Quota(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_045.N4_QuotaColumn), Me.dt740_045.N4_QuotaColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N4_QuotaPer() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_045.N4_QuotaPerColumn), Me.dt740_045.N4_QuotaPerColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_045.N4_QuotaPerColumn), value, Me.dt740_045.N4_QuotaPerColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N4_QuotaPer(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_045.N4_QuotaPerColumn), Me.dt740_045.N4_QuotaPerColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N4_GGPer() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_045.N4_GGPerColumn), Me.dt740_045.N4_GGPerColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_045.N4_GGPerColumn), value, Me.dt740_045.N4_GGPerColumn.ColumnName)
            End Set
        End Property
        
        Public Property N4_QuoImp() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_045.N4_QuoImpColumn), Me.dt740_045.N4_QuoImpColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_045.N4_QuoImpColumn), value, Me.dt740_045.N4_QuoImpColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N4_QuoImp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_045.N4_QuoImpColumn), Me.dt740_045.N4_QuoImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N4_ReddEseZFU() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_045.N4_ReddEseZFUColumn), Me.dt740_045.N4_ReddEseZFUColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_045.N4_ReddEseZFUColumn), value, Me.dt740_045.N4_ReddEseZFUColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N4_ReddEseZFU(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_045.N4_ReddEseZFUColumn), Me.dt740_045.N4_ReddEseZFUColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N4_QuoRit() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_045.N4_QuoRitColumn), Me.dt740_045.N4_QuoRitColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_045.N4_QuoRitColumn), value, Me.dt740_045.N4_QuoRitColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N4_QuoRit(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_045.N4_QuoRitColumn), Me.dt740_045.N4_QuoRitColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N4_QuoCre() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_045.N4_QuoCreColumn), Me.dt740_045.N4_QuoCreColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_045.N4_QuoCreColumn), value, Me.dt740_045.N4_QuoCreColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N4_QuoCre(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_045.N4_QuoCreColumn), Me.dt740_045.N4_QuoCreColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N4_UtiCreLim() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_045.N4_UtiCreLimColumn), Me.dt740_045.N4_UtiCreLimColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_045.N4_UtiCreLimColumn), value, Me.dt740_045.N4_UtiCreLimColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N4_UtiCreLim(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_045.N4_UtiCreLimColumn), Me.dt740_045.N4_UtiCreLimColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N4_EccImp() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_045.N4_EccImpColumn), Me.dt740_045.N4_EccImpColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_045.N4_EccImpColumn), value, Me.dt740_045.N4_EccImpColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N4_EccImp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_045.N4_EccImpColumn), Me.dt740_045.N4_EccImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N4_AccVers() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_045.N4_AccVersColumn), Me.dt740_045.N4_AccVersColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_045.N4_AccVersColumn), value, Me.dt740_045.N4_AccVersColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N4_AccVers(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_045.N4_AccVersColumn), Me.dt740_045.N4_AccVersColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N4_QuoImp_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_045.N4_QuoImp_IresColumn), Me.dt740_045.N4_QuoImp_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_045.N4_QuoImp_IresColumn), value, Me.dt740_045.N4_QuoImp_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N4_QuoImp_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_045.N4_QuoImp_IresColumn), Me.dt740_045.N4_QuoImp_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N4_QuoMin() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_045.N4_QuoMinColumn), Me.dt740_045.N4_QuoMinColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_045.N4_QuoMinColumn), value, Me.dt740_045.N4_QuoMinColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N4_QuoMin(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_045.N4_QuoMinColumn), Me.dt740_045.N4_QuoMinColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N4_QuoMin_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_045.N4_QuoMin_IresColumn), Me.dt740_045.N4_QuoMin_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_045.N4_QuoMin_IresColumn), value, Me.dt740_045.N4_QuoMin_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N4_QuoMin_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_045.N4_QuoMin_IresColumn), Me.dt740_045.N4_QuoMin_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N4_DiCuiNoUti() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_045.N4_DiCuiNoUtiColumn), Me.dt740_045.N4_DiCuiNoUtiColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_045.N4_DiCuiNoUtiColumn), value, Me.dt740_045.N4_DiCuiNoUtiColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N4_DiCuiNoUti(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_045.N4_DiCuiNoUtiColumn), Me.dt740_045.N4_DiCuiNoUtiColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N4_ACE() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_045.N4_ACEColumn), Me.dt740_045.N4_ACEColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_045.N4_ACEColumn), value, Me.dt740_045.N4_ACEColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N4_ACE(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_045.N4_ACEColumn), Me.dt740_045.N4_ACEColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N4_ImpContrEst() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_045.N4_ImpContrEstColumn), Me.dt740_045.N4_ImpContrEstColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_045.N4_ImpContrEstColumn), value, Me.dt740_045.N4_ImpContrEstColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N4_ImpContrEst(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_045.N4_ImpContrEstColumn), Me.dt740_045.N4_ImpContrEstColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N4_QuoRedImpSostCPB() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_045.N4_QuoRedImpSostCPBColumn), Me.dt740_045.N4_QuoRedImpSostCPBColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_045.N4_QuoRedImpSostCPBColumn), value, Me.dt740_045.N4_QuoRedImpSostCPBColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N4_QuoRedImpSostCPB(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_045.N4_QuoRedImpSostCPBColumn), Me.dt740_045.N4_QuoRedImpSostCPBColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N4_QuoImpSostCPB() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_045.N4_QuoImpSostCPBColumn), Me.dt740_045.N4_QuoImpSostCPBColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_045.N4_QuoImpSostCPBColumn), value, Me.dt740_045.N4_QuoImpSostCPBColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N4_QuoImpSostCPB(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_045.N4_QuoImpSostCPBColumn), Me.dt740_045.N4_QuoImpSostCPBColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N4_QuoRedEffettCPB() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_045.N4_QuoRedEffettCPBColumn), Me.dt740_045.N4_QuoRedEffettCPBColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_045.N4_QuoRedEffettCPBColumn), value, Me.dt740_045.N4_QuoRedEffettCPBColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N4_QuoRedEffettCPB(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_045.N4_QuoRedEffettCPBColumn), Me.dt740_045.N4_QuoRedEffettCPBColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N4_QuoSogliaCPB() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_045.N4_QuoSogliaCPBColumn), Me.dt740_045.N4_QuoSogliaCPBColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_045.N4_QuoSogliaCPBColumn), value, Me.dt740_045.N4_QuoSogliaCPBColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N4_QuoSogliaCPB(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_045.N4_QuoSogliaCPBColumn), Me.dt740_045.N4_QuoSogliaCPBColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N4_QuoMaggAccCPB() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_045.N4_QuoMaggAccCPBColumn), Me.dt740_045.N4_QuoMaggAccCPBColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_045.N4_QuoMaggAccCPBColumn), value, Me.dt740_045.N4_QuoMaggAccCPBColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N4_QuoMaggAccCPB(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_045.N4_QuoMaggAccCPBColumn), Me.dt740_045.N4_QuoMaggAccCPBColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N4_RedEffettCPB_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_045.N4_RedEffettCPB_IresColumn), Me.dt740_045.N4_RedEffettCPB_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_045.N4_RedEffettCPB_IresColumn), value, Me.dt740_045.N4_RedEffettCPB_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N4_RedEffettCPB_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_045.N4_RedEffettCPB_IresColumn), Me.dt740_045.N4_RedEffettCPB_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
    End Class
    
End Class
