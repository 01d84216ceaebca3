Partial Public Class ds740_059
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_059Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Private dt740_059 As _740_059DataTable
        
        Public Property N1_ComDom() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_059.N1_ComDomColumn), Me.dt740_059.N1_ComDomColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me.dt740_059.N1_ComDomColumn, value, Me.dt740_059.N1_ComDomColumn.ColumnName)
            End Set
        End Property
        
        Public Property N1_ProDom() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_059.N1_ProDomColumn), Me.dt740_059.N1_ProDomColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me.dt740_059.N1_ProDomColumn, value, Me.dt740_059.N1_ProDomColumn.ColumnName)
            End Set
        End Property
        
        Public Property N1_IndDom() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_059.N1_IndDomColumn), Me.dt740_059.N1_IndDomColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me.dt740_059.N1_IndDomColumn, value, Me.dt740_059.N1_IndDomColumn.ColumnName)
            End Set
        End Property
        
        Public Property N1_CapDom() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_059.N1_CapDomColumn), Me.dt740_059.N1_CapDomColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me.dt740_059.N1_CapDomColumn, value, Me.dt740_059.N1_CapDomColumn.ColumnName)
            End Set
        End Property
        
        Public Property N1_Quota() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_059.N1_QuotaColumn), Me.dt740_059.N1_QuotaColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me.dt740_059.N1_QuotaColumn, value, Me.dt740_059.N1_QuotaColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N1_Quota(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_059.N1_QuotaColumn), Me.dt740_059.N1_QuotaColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N1_QuotaPer() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_059.N1_QuotaPerColumn), Me.dt740_059.N1_QuotaPerColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me.dt740_059.N1_QuotaPerColumn, value, Me.dt740_059.N1_QuotaPerColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N1_QuotaPer(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_059.N1_QuotaPerColumn), Me.dt740_059.N1_QuotaPerColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N1_GGPer() As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(Me.dt740_059.N1_GGPerColumn), Me.dt740_059.N1_GGPerColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me.dt740_059.N1_GGPerColumn, value, Me.dt740_059.N1_GGPerColumn.ColumnName)
            End Set
        End Property
        
        Public Property N1_QuoImp() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_059.N1_QuoImpColumn), Me.dt740_059.N1_QuoImpColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me.dt740_059.N1_QuoImpColumn, value, Me.dt740_059.N1_QuoImpColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N1_QuoImp(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_059.N1_QuoImpColumn), Me.dt740_059.N1_QuoImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N1_ReddEseZFU() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_059.N1_ReddEseZFUColumn), Me.dt740_059.N1_ReddEseZFUColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me.dt740_059.N1_ReddEseZFUColumn, value, Me.dt740_059.N1_ReddEseZFUColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N1_ReddEseZFU(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_059.N1_ReddEseZFUColumn), Me.dt740_059.N1_ReddEseZFUColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N1_QuoRit() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_059.N1_QuoRitColumn), Me.dt740_059.N1_QuoRitColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me.dt740_059.N1_QuoRitColumn, value, Me.dt740_059.N1_QuoRitColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N1_QuoRit(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_059.N1_QuoRitColumn), Me.dt740_059.N1_QuoRitColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N1_QuoCre() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_059.N1_QuoCreColumn), Me.dt740_059.N1_QuoCreColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me.dt740_059.N1_QuoCreColumn, value, Me.dt740_059.N1_QuoCreColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N1_QuoCre(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_059.N1_QuoCreColumn), Me.dt740_059.N1_QuoCreColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N1_UtiCreLim() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_059.N1_UtiCreLimColumn), Me.dt740_059.N1_UtiCreLimColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me.dt740_059.N1_UtiCreLimColumn, value, Me.dt740_059.N1_UtiCreLimColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N1_UtiCreLim(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_059.N1_UtiCreLimColumn), Me.dt740_059.N1_UtiCreLimColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N1_EccImp() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_059.N1_EccImpColumn), Me.dt740_059.N1_EccImpColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me.dt740_059.N1_EccImpColumn, value, Me.dt740_059.N1_EccImpColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N1_EccImp(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_059.N1_EccImpColumn), Me.dt740_059.N1_EccImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N1_AccVers() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_059.N1_AccVersColumn), Me.dt740_059.N1_AccVersColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me.dt740_059.N1_AccVersColumn, value, Me.dt740_059.N1_AccVersColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N1_AccVers(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_059.N1_AccVersColumn), Me.dt740_059.N1_AccVersColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N1_QuoImp_Ires() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_059.N1_QuoImp_IresColumn), Me.dt740_059.N1_QuoImp_IresColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me.dt740_059.N1_QuoImp_IresColumn, value, Me.dt740_059.N1_QuoImp_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N1_QuoImp_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_059.N1_QuoImp_IresColumn), Me.dt740_059.N1_QuoImp_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N1_QuoMin() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_059.N1_QuoMinColumn), Me.dt740_059.N1_QuoMinColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me.dt740_059.N1_QuoMinColumn, value, Me.dt740_059.N1_QuoMinColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N1_QuoMin(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_059.N1_QuoMinColumn), Me.dt740_059.N1_QuoMinColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N1_QuoMin_Ires() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_059.N1_QuoMin_IresColumn), Me.dt740_059.N1_QuoMin_IresColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me.dt740_059.N1_QuoMin_IresColumn, value, Me.dt740_059.N1_QuoMin_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N1_QuoMin_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_059.N1_QuoMin_IresColumn), Me.dt740_059.N1_QuoMin_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N1_DiCuiNoUti() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_059.N1_DiCuiNoUtiColumn), Me.dt740_059.N1_DiCuiNoUtiColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me.dt740_059.N1_DiCuiNoUtiColumn, value, Me.dt740_059.N1_DiCuiNoUtiColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N1_DiCuiNoUti(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_059.N1_DiCuiNoUtiColumn), Me.dt740_059.N1_DiCuiNoUtiColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N1_ACE() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_059.N1_ACEColumn), Me.dt740_059.N1_ACEColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me.dt740_059.N1_ACEColumn, value, Me.dt740_059.N1_ACEColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N1_ACE(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_059.N1_ACEColumn), Me.dt740_059.N1_ACEColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N1_ImpContrEst() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_059.N1_ImpContrEstColumn), Me.dt740_059.N1_ImpContrEstColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me.dt740_059.N1_ImpContrEstColumn, value, Me.dt740_059.N1_ImpContrEstColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N1_ImpContrEst(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_059.N1_ImpContrEstColumn), Me.dt740_059.N1_ImpContrEstColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N2_CodAna() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_059.N2_CodAnaColumn), Me.dt740_059.N2_CodAnaColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me.dt740_059.N2_CodAnaColumn, value, Me.dt740_059.N2_CodAnaColumn.ColumnName)
            End Set
        End Property
        
        Public Property N2_DatVarAna() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_059.N2_DatVarAnaColumn), Me.dt740_059.N2_DatVarAnaColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me.dt740_059.N2_DatVarAnaColumn, value, Me.dt740_059.N2_DatVarAnaColumn.ColumnName)
            End Set
        End Property
        
        Public Property N2_OraVarAna() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_059.N2_OraVarAnaColumn), Me.dt740_059.N2_OraVarAnaColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me.dt740_059.N2_OraVarAnaColumn, value, Me.dt740_059.N2_OraVarAnaColumn.ColumnName)
            End Set
        End Property
        
        Public Property N2_DatVarCar() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_059.N2_DatVarCarColumn), Me.dt740_059.N2_DatVarCarColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me.dt740_059.N2_DatVarCarColumn, value, Me.dt740_059.N2_DatVarCarColumn.ColumnName)
            End Set
        End Property
        
        Public Property N2_OraVarCar() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_059.N2_OraVarCarColumn), Me.dt740_059.N2_OraVarCarColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me.dt740_059.N2_OraVarCarColumn, value, Me.dt740_059.N2_OraVarCarColumn.ColumnName)
            End Set
        End Property
        
        Public Property N2_CodFis() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_059.N2_CodFisColumn), Me.dt740_059.N2_CodFisColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me.dt740_059.N2_CodFisColumn, value, Me.dt740_059.N2_CodFisColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
