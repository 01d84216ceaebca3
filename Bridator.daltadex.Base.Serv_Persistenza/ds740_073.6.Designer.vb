Option Strict Off
Option Explicit On

Partial Public Class ds740_073
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_073Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property N1_Quota() As Decimal
            Get
                Dim obja as Object = Me(Me.dt740_073.N1_QuotaColumn)
                Dim aV as Decimal = GetFieldDec(objA, Me.dt740_073.N1_QuotaColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_073.N1_QuotaColumn), objA) Then Me(Me.dt740_073.N1_QuotaColumn) = objA
                Return aV
            End Get
            Set
                Dim objA as Object = Me(Me.dt740_073.N1_QuotaColumn)
                SetField(objA, value, Me.dt740_073.N1_QuotaColumn.ColumnName)
                Me(Me.dt740_073.N1_QuotaColumn) = objA
            End Set
        End Property
        
        Public ReadOnly Property N1_Quota(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim obja as Object = Me(Me.dt740_073.N1_QuotaColumn)
                Dim aV as Decimal = GetFieldDec(objA, Me.dt740_073.N1_QuotaColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_073.N1_QuotaColumn), objA) Then Me(Me.dt740_073.N1_QuotaColumn) = objA
                Return aV
            End Get
        End Property
        
        Public Property N1_QuotaPer() As Decimal
            Get
                Dim obja as Object = Me(Me.dt740_073.N1_QuotaPerColumn)
                Dim aV as Decimal = GetFieldDec(objA, Me.dt740_073.N1_QuotaPerColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_073.N1_QuotaPerColumn), objA) Then Me(Me.dt740_073.N1_QuotaPerColumn) = objA
                Return aV
            End Get
            Set
                Dim objA as Object = Me(Me.dt740_073.N1_QuotaPerColumn)
                SetField(objA, value, Me.dt740_073.N1_QuotaPerColumn.ColumnName)
                Me(Me.dt740_073.N1_QuotaPerColumn) = objA
            End Set
        End Property
        
        Public ReadOnly Property N1_QuotaPer(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim obja as Object = Me(Me.dt740_073.N1_QuotaPerColumn)
                Dim aV as Decimal = GetFieldDec(objA, Me.dt740_073.N1_QuotaPerColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_073.N1_QuotaPerColumn), objA) Then Me(Me.dt740_073.N1_QuotaPerColumn) = objA
                Return aV
            End Get
        End Property
        
        Public Property N1_GGPer() As Short
            Get
                Dim obja as Object = Me(Me.dt740_073.N1_GGPerColumn)
                Dim aV as Int16 = GetFieldShort(objA, Me.dt740_073.N1_GGPerColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_073.N1_GGPerColumn), objA) Then Me(Me.dt740_073.N1_GGPerColumn) = objA
                Return aV
            End Get
            Set
                Dim objA as Object = Me(Me.dt740_073.N1_GGPerColumn)
                SetField(objA, value, Me.dt740_073.N1_GGPerColumn.ColumnName)
                Me(Me.dt740_073.N1_GGPerColumn) = objA
            End Set
        End Property
        
        Public Property N1_QuoImp() As Long
            Get
                Dim obja as Object = Me(Me.dt740_073.N1_QuoImpColumn)
                Dim aV as Int64 = GetFieldlong(objA, Me.dt740_073.N1_QuoImpColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_073.N1_QuoImpColumn), objA) Then Me(Me.dt740_073.N1_QuoImpColumn) = objA
                Return aV
            End Get
            Set
                Dim objA as Object = Me(Me.dt740_073.N1_QuoImpColumn)
                SetField(objA, value, Me.dt740_073.N1_QuoImpColumn.ColumnName)
                Me(Me.dt740_073.N1_QuoImpColumn) = objA
            End Set
        End Property
        
        Public ReadOnly Property N1_QuoImp(ByVal bolNegative As Boolean) As Long
            Get
                Dim obja as Object = Me(Me.dt740_073.N1_QuoImpColumn)
                Dim aV as Int64 = GetFieldlong(objA, Me.dt740_073.N1_QuoImpColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_073.N1_QuoImpColumn), objA) Then Me(Me.dt740_073.N1_QuoImpColumn) = objA
                Return aV
            End Get
        End Property
        
        Public Property N1_ReddEseZFU() As Long
            Get
                Dim obja as Object = Me(Me.dt740_073.N1_ReddEseZFUColumn)
                Dim aV as Int64 = GetFieldlong(objA, Me.dt740_073.N1_ReddEseZFUColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_073.N1_ReddEseZFUColumn), objA) Then Me(Me.dt740_073.N1_ReddEseZFUColumn) = objA
                Return aV
            End Get
            Set
                Dim objA as Object = Me(Me.dt740_073.N1_ReddEseZFUColumn)
                SetField(objA, value, Me.dt740_073.N1_ReddEseZFUColumn.ColumnName)
                Me(Me.dt740_073.N1_ReddEseZFUColumn) = objA
            End Set
        End Property
        
        Public ReadOnly Property N1_ReddEseZFU(ByVal bolNegative As Boolean) As Long
            Get
                Dim obja as Object = Me(Me.dt740_073.N1_ReddEseZFUColumn)
                Dim aV as Int64 = GetFieldlong(objA, Me.dt740_073.N1_ReddEseZFUColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_073.N1_ReddEseZFUColumn), objA) Then Me(Me.dt740_073.N1_ReddEseZFUColumn) = objA
                Return aV
            End Get
        End Property
        
        Public Property N1_QuoRit() As Long
            Get
                Dim obja as Object = Me(Me.dt740_073.N1_QuoRitColumn)
                Dim aV as Int64 = GetFieldlong(objA, Me.dt740_073.N1_QuoRitColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_073.N1_QuoRitColumn), objA) Then Me(Me.dt740_073.N1_QuoRitColumn) = objA
                Return aV
            End Get
            Set
                Dim objA as Object = Me(Me.dt740_073.N1_QuoRitColumn)
                SetField(objA, value, Me.dt740_073.N1_QuoRitColumn.ColumnName)
                Me(Me.dt740_073.N1_QuoRitColumn) = objA
            End Set
        End Property
        
        Public ReadOnly Property N1_QuoRit(ByVal bolNegative As Boolean) As Long
            Get
                Dim obja as Object = Me(Me.dt740_073.N1_QuoRitColumn)
                Dim aV as Int64 = GetFieldlong(objA, Me.dt740_073.N1_QuoRitColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_073.N1_QuoRitColumn), objA) Then Me(Me.dt740_073.N1_QuoRitColumn) = objA
                Return aV
            End Get
        End Property
        
        Public Property N1_QuoCre() As Long
            Get
                Dim obja as Object = Me(Me.dt740_073.N1_QuoCreColumn)
                Dim aV as Int64 = GetFieldlong(objA, Me.dt740_073.N1_QuoCreColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_073.N1_QuoCreColumn), objA) Then Me(Me.dt740_073.N1_QuoCreColumn) = objA
                Return aV
            End Get
            Set
                Dim objA as Object = Me(Me.dt740_073.N1_QuoCreColumn)
                SetField(objA, value, Me.dt740_073.N1_QuoCreColumn.ColumnName)
                Me(Me.dt740_073.N1_QuoCreColumn) = objA
            End Set
        End Property
        
        Public ReadOnly Property N1_QuoCre(ByVal bolNegative As Boolean) As Long
            Get
                Dim obja as Object = Me(Me.dt740_073.N1_QuoCreColumn)
                Dim aV as Int64 = GetFieldlong(objA, Me.dt740_073.N1_QuoCreColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_073.N1_QuoCreColumn), objA) Then Me(Me.dt740_073.N1_QuoCreColumn) = objA
                Return aV
            End Get
        End Property
        
        Public Property N1_UtiCreLim() As Long
            Get
                Dim obja as Object = Me(Me.dt740_073.N1_UtiCreLimColumn)
                Dim aV as Int64 = GetFieldlong(objA, Me.dt740_073.N1_UtiCreLimColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_073.N1_UtiCreLimColumn), objA) Then Me(Me.dt740_073.N1_UtiCreLimColumn) = objA
                Return aV
            End Get
            Set
                Dim objA as Object = Me(Me.dt740_073.N1_UtiCreLimColumn)
                SetField(objA, value, Me.dt740_073.N1_UtiCreLimColumn.ColumnName)
                Me(Me.dt740_073.N1_UtiCreLimColumn) = objA
            End Set
        End Property
        
        Public ReadOnly Property N1_UtiCreLim(ByVal bolNegative As Boolean) As Long
            Get
                Dim obja as Object = Me(Me.dt740_073.N1_UtiCreLimColumn)
                Dim aV as Int64 = GetFieldlong(objA, Me.dt740_073.N1_UtiCreLimColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_073.N1_UtiCreLimColumn), objA) Then Me(Me.dt740_073.N1_UtiCreLimColumn) = objA
                Return aV
            End Get
        End Property
        
        Public Property N1_EccImp() As Long
            Get
                Dim obja as Object = Me(Me.dt740_073.N1_EccImpColumn)
                Dim aV as Int64 = GetFieldlong(objA, Me.dt740_073.N1_EccImpColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_073.N1_EccImpColumn), objA) Then Me(Me.dt740_073.N1_EccImpColumn) = objA
                Return aV
            End Get
            Set
                Dim objA as Object = Me(Me.dt740_073.N1_EccImpColumn)
                SetField(objA, value, Me.dt740_073.N1_EccImpColumn.ColumnName)
                Me(Me.dt740_073.N1_EccImpColumn) = objA
            End Set
        End Property
        
        Public ReadOnly Property N1_EccImp(ByVal bolNegative As Boolean) As Long
            Get
                Dim obja as Object = Me(Me.dt740_073.N1_EccImpColumn)
                Dim aV as Int64 = GetFieldlong(objA, Me.dt740_073.N1_EccImpColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_073.N1_EccImpColumn), objA) Then Me(Me.dt740_073.N1_EccImpColumn) = objA
                Return aV
            End Get
        End Property
        
        Public Property N1_AccVers() As Long
            Get
                Dim obja as Object = Me(Me.dt740_073.N1_AccVersColumn)
                Dim aV as Int64 = GetFieldlong(objA, Me.dt740_073.N1_AccVersColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_073.N1_AccVersColumn), objA) Then Me(Me.dt740_073.N1_AccVersColumn) = objA
                Return aV
            End Get
            Set
                Dim objA as Object = Me(Me.dt740_073.N1_AccVersColumn)
                SetField(objA, value, Me.dt740_073.N1_AccVersColumn.ColumnName)
                Me(Me.dt740_073.N1_AccVersColumn) = objA
            End Set
        End Property
        
        Public ReadOnly Property N1_AccVers(ByVal bolNegative As Boolean) As Long
            Get
                Dim obja as Object = Me(Me.dt740_073.N1_AccVersColumn)
                Dim aV as Int64 = GetFieldlong(objA, Me.dt740_073.N1_AccVersColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_073.N1_AccVersColumn), objA) Then Me(Me.dt740_073.N1_AccVersColumn) = objA
                Return aV
            End Get
        End Property
        
        Public Property N1_QuoImp_Ires() As Long
            Get
                Dim obja as Object = Me(Me.dt740_073.N1_QuoImp_IresColumn)
                Dim aV as Int64 = GetFieldlong(objA, Me.dt740_073.N1_QuoImp_IresColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_073.N1_QuoImp_IresColumn), objA) Then Me(Me.dt740_073.N1_QuoImp_IresColumn) = objA
                Return aV
            End Get
            Set
                Dim objA as Object = Me(Me.dt740_073.N1_QuoImp_IresColumn)
                SetField(objA, value, Me.dt740_073.N1_QuoImp_IresColumn.ColumnName)
                Me(Me.dt740_073.N1_QuoImp_IresColumn) = objA
            End Set
        End Property
        
        Public ReadOnly Property N1_QuoImp_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Dim obja as Object = Me(Me.dt740_073.N1_QuoImp_IresColumn)
                Dim aV as Int64 = GetFieldlong(objA, Me.dt740_073.N1_QuoImp_IresColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_073.N1_QuoImp_IresColumn), objA) Then Me(Me.dt740_073.N1_QuoImp_IresColumn) = objA
                Return aV
            End Get
        End Property
        
        Public Property N1_QuoMin() As Long
            Get
                Dim obja as Object = Me(Me.dt740_073.N1_QuoMinColumn)
                Dim aV as Int64 = GetFieldlong(objA, Me.dt740_073.N1_QuoMinColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_073.N1_QuoMinColumn), objA) Then Me(Me.dt740_073.N1_QuoMinColumn) = objA
                Return aV
            End Get
            Set
                Dim objA as Object = Me(Me.dt740_073.N1_QuoMinColumn)
                SetField(objA, value, Me.dt740_073.N1_QuoMinColumn.ColumnName)
                Me(Me.dt740_073.N1_QuoMinColumn) = objA
            End Set
        End Property
        
        Public ReadOnly Property N1_QuoMin(ByVal bolNegative As Boolean) As Long
            Get
                Dim obja as Object = Me(Me.dt740_073.N1_QuoMinColumn)
                Dim aV as Int64 = GetFieldlong(objA, Me.dt740_073.N1_QuoMinColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_073.N1_QuoMinColumn), objA) Then Me(Me.dt740_073.N1_QuoMinColumn) = objA
                Return aV
            End Get
        End Property
        
        Public Property N1_QuoMin_Ires() As Long
            Get
                Dim obja as Object = Me(Me.dt740_073.N1_QuoMin_IresColumn)
                Dim aV as Int64 = GetFieldlong(objA, Me.dt740_073.N1_QuoMin_IresColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_073.N1_QuoMin_IresColumn), objA) Then Me(Me.dt740_073.N1_QuoMin_IresColumn) = objA
                Return aV
            End Get
            Set
                Dim objA as Object = Me(Me.dt740_073.N1_QuoMin_IresColumn)
                SetField(objA, value, Me.dt740_073.N1_QuoMin_IresColumn.ColumnName)
                Me(Me.dt740_073.N1_QuoMin_IresColumn) = objA
            End Set
        End Property
        
        Public ReadOnly Property N1_QuoMin_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Dim obja as Object = Me(Me.dt740_073.N1_QuoMin_IresColumn)
                Dim aV as Int64 = GetFieldlong(objA, Me.dt740_073.N1_QuoMin_IresColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_073.N1_QuoMin_IresColumn), objA) Then Me(Me.dt740_073.N1_QuoMin_IresColumn) = objA
                Return aV
            End Get
        End Property
        
        Public Property N1_DiCuiNoUti() As Long
            Get
                Dim obja as Object = Me(Me.dt740_073.N1_DiCuiNoUtiColumn)
                Dim aV as Int64 = GetFieldlong(objA, Me.dt740_073.N1_DiCuiNoUtiColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_073.N1_DiCuiNoUtiColumn), objA) Then Me(Me.dt740_073.N1_DiCuiNoUtiColumn) = objA
                Return aV
            End Get
            Set
                Dim objA as Object = Me(Me.dt740_073.N1_DiCuiNoUtiColumn)
                SetField(objA, value, Me.dt740_073.N1_DiCuiNoUtiColumn.ColumnName)
                Me(Me.dt740_073.N1_DiCuiNoUtiColumn) = objA
            End Set
        End Property
        
        Public ReadOnly Property N1_DiCuiNoUti(ByVal bolNegative As Boolean) As Long
            Get
                Dim obja as Object = Me(Me.dt740_073.N1_DiCuiNoUtiColumn)
                Dim aV as Int64 = GetFieldlong(objA, Me.dt740_073.N1_DiCuiNoUtiColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_073.N1_DiCuiNoUtiColumn), objA) Then Me(Me.dt740_073.N1_DiCuiNoUtiColumn) = objA
                Return aV
            End Get
        End Property
        
        Public Property N1_ACE() As Long
            Get
                Dim obja as Object = Me(Me.dt740_073.N1_ACEColumn)
                Dim aV as Int64 = GetFieldlong(objA, Me.dt740_073.N1_ACEColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_073.N1_ACEColumn), objA) Then Me(Me.dt740_073.N1_ACEColumn) = objA
                Return aV
            End Get
            Set
                Dim objA as Object = Me(Me.dt740_073.N1_ACEColumn)
                SetField(objA, value, Me.dt740_073.N1_ACEColumn.ColumnName)
                Me(Me.dt740_073.N1_ACEColumn) = objA
            End Set
        End Property
        
        Public ReadOnly Property N1_ACE(ByVal bolNegative As Boolean) As Long
            Get
                Dim obja as Object = Me(Me.dt740_073.N1_ACEColumn)
                Dim aV as Int64 = GetFieldlong(objA, Me.dt740_073.N1_ACEColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_073.N1_ACEColumn), objA) Then Me(Me.dt740_073.N1_ACEColumn) = objA
                Return aV
            End Get
        End Property
        
        Public Property N1_ImpContrEst() As Long
            Get
                Dim obja as Object = Me(Me.dt740_073.N1_ImpContrEstColumn)
                Dim aV as Int64 = GetFieldlong(objA, Me.dt740_073.N1_ImpContrEstColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_073.N1_ImpContrEstColumn), objA) Then Me(Me.dt740_073.N1_ImpContrEstColumn) = objA
                Return aV
            End Get
            Set
                Dim objA as Object = Me(Me.dt740_073.N1_ImpContrEstColumn)
                SetField(objA, value, Me.dt740_073.N1_ImpContrEstColumn.ColumnName)
                Me(Me.dt740_073.N1_ImpContrEstColumn) = objA
            End Set
        End Property
        
        Public ReadOnly Property N1_ImpContrEst(ByVal bolNegative As Boolean) As Long
            Get
                Dim obja as Object = Me(Me.dt740_073.N1_ImpContrEstColumn)
                Dim aV as Int64 = GetFieldlong(objA, Me.dt740_073.N1_ImpContrEstColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_073.N1_ImpContrEstColumn), objA) Then Me(Me.dt740_073.N1_ImpContrEstColumn) = objA
                Return aV
            End Get
        End Property
        
        Public Property N1_QuoRedImpSostCPB() As Long
            Get
                Dim obja as Object = Me(Me.dt740_073.N1_QuoRedImpSostCPBColumn)
                Dim aV as Int64 = GetFieldlong(objA, Me.dt740_073.N1_QuoRedImpSostCPBColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_073.N1_QuoRedImpSostCPBColumn), objA) Then Me(Me.dt740_073.N1_QuoRedImpSostCPBColumn) = objA
                Return aV
            End Get
            Set
                Dim objA as Object = Me(Me.dt740_073.N1_QuoRedImpSostCPBColumn)
                SetField(objA, value, Me.dt740_073.N1_QuoRedImpSostCPBColumn.ColumnName)
                Me(Me.dt740_073.N1_QuoRedImpSostCPBColumn) = objA
            End Set
        End Property
        
        Public ReadOnly Property N1_QuoRedImpSostCPB(ByVal bolNegative As Boolean) As Long
            Get
                Dim obja as Object = Me(Me.dt740_073.N1_QuoRedImpSostCPBColumn)
                Dim aV as Int64 = GetFieldlong(objA, Me.dt740_073.N1_QuoRedImpSostCPBColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_073.N1_QuoRedImpSostCPBColumn), objA) Then Me(Me.dt740_073.N1_QuoRedImpSostCPBColumn) = objA
                Return aV
            End Get
        End Property
        
        Public Property N1_QuoImpSostCPB() As Long
            Get
                Dim obja as Object = Me(Me.dt740_073.N1_QuoImpSostCPBColumn)
                Dim aV as Int64 = GetFieldlong(objA, Me.dt740_073.N1_QuoImpSostCPBColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_073.N1_QuoImpSostCPBColumn), objA) Then Me(Me.dt740_073.N1_QuoImpSostCPBColumn) = objA
                Return aV
            End Get
            Set
                Dim objA as Object = Me(Me.dt740_073.N1_QuoImpSostCPBColumn)
                SetField(objA, value, Me.dt740_073.N1_QuoImpSostCPBColumn.ColumnName)
                Me(Me.dt740_073.N1_QuoImpSostCPBColumn) = objA
            End Set
        End Property
        
        Public ReadOnly Property N1_QuoImpSostCPB(ByVal bolNegative As Boolean) As Long
            Get
                Dim obja as Object = Me(Me.dt740_073.N1_QuoImpSostCPBColumn)
                Dim aV as Int64 = GetFieldlong(objA, Me.dt740_073.N1_QuoImpSostCPBColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_073.N1_QuoImpSostCPBColumn), objA) Then Me(Me.dt740_073.N1_QuoImpSostCPBColumn) = objA
                Return aV
            End Get
        End Property
        
        Public Property N1_QuoRedEffettCPB() As Long
            Get
                Dim obja as Object = Me(Me.dt740_073.N1_QuoRedEffettCPBColumn)
                Dim aV as Int64 = GetFieldlong(objA, Me.dt740_073.N1_QuoRedEffettCPBColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_073.N1_QuoRedEffettCPBColumn), objA) Then Me(Me.dt740_073.N1_QuoRedEffettCPBColumn) = objA
                Return aV
            End Get
            Set
                Dim objA as Object = Me(Me.dt740_073.N1_QuoRedEffettCPBColumn)
                SetField(objA, value, Me.dt740_073.N1_QuoRedEffettCPBColumn.ColumnName)
                Me(Me.dt740_073.N1_QuoRedEffettCPBColumn) = objA
            End Set
        End Property
        
        Public ReadOnly Property N1_QuoRedEffettCPB(ByVal bolNegative As Boolean) As Long
            Get
                Dim obja as Object = Me(Me.dt740_073.N1_QuoRedEffettCPBColumn)
                Dim aV as Int64 = GetFieldlong(objA, Me.dt740_073.N1_QuoRedEffettCPBColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_073.N1_QuoRedEffettCPBColumn), objA) Then Me(Me.dt740_073.N1_QuoRedEffettCPBColumn) = objA
                Return aV
            End Get
        End Property
        
        Public Property N1_QuoSogliaCPB() As Long
            Get
                Dim obja as Object = Me(Me.dt740_073.N1_QuoSogliaCPBColumn)
                Dim aV as Int64 = GetFieldlong(objA, Me.dt740_073.N1_QuoSogliaCPBColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_073.N1_QuoSogliaCPBColumn), objA) Then Me(Me.dt740_073.N1_QuoSogliaCPBColumn) = objA
                Return aV
            End Get
            Set
                Dim objA as Object = Me(Me.dt740_073.N1_QuoSogliaCPBColumn)
                SetField(objA, value, Me.dt740_073.N1_QuoSogliaCPBColumn.ColumnName)
                Me(Me.dt740_073.N1_QuoSogliaCPBColumn) = objA
            End Set
        End Property
        
        Public ReadOnly Property N1_QuoSogliaCPB(ByVal bolNegative As Boolean) As Long
            Get
                Dim obja as Object = Me(Me.dt740_073.N1_QuoSogliaCPBColumn)
                Dim aV as Int64 = GetFieldlong(objA, Me.dt740_073.N1_QuoSogliaCPBColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_073.N1_QuoSogliaCPBColumn), objA) Then Me(Me.dt740_073.N1_QuoSogliaCPBColumn) = objA
                Return aV
            End Get
        End Property
        
        Public Property N1_QuoMaggAccCPB() As Decimal
            Get
                Dim obja as Object = Me(Me.dt740_073.N1_QuoMaggAccCPBColumn)
                Dim aV as Decimal = GetFieldDec(objA, Me.dt740_073.N1_QuoMaggAccCPBColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_073.N1_QuoMaggAccCPBColumn), objA) Then Me(Me.dt740_073.N1_QuoMaggAccCPBColumn) = objA
                Return aV
            End Get
            Set
                Dim objA as Object = Me(Me.dt740_073.N1_QuoMaggAccCPBColumn)
                SetField(objA, value, Me.dt740_073.N1_QuoMaggAccCPBColumn.ColumnName)
                Me(Me.dt740_073.N1_QuoMaggAccCPBColumn) = objA
            End Set
        End Property
        
        Public ReadOnly Property N1_QuoMaggAccCPB(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim obja as Object = Me(Me.dt740_073.N1_QuoMaggAccCPBColumn)
                Dim aV as Decimal = GetFieldDec(objA, Me.dt740_073.N1_QuoMaggAccCPBColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_073.N1_QuoMaggAccCPBColumn), objA) Then Me(Me.dt740_073.N1_QuoMaggAccCPBColumn) = objA
                Return aV
            End Get
        End Property
        
        Public Property N1_RedEffettCPB_Ires() As Long
            Get
                Dim obja as Object = Me(Me.dt740_073.N1_RedEffettCPB_IresColumn)
                Dim aV as Int64 = GetFieldlong(objA, Me.dt740_073.N1_RedEffettCPB_IresColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_073.N1_RedEffettCPB_IresColumn), objA) Then Me(Me.dt740_073.N1_RedEffettCPB_IresColumn) = objA
                Return aV
            End Get
            Set
                Dim objA as Object = Me(Me.dt740_073.N1_RedEffettCPB_IresColumn)
                SetField(objA, value, Me.dt740_073.N1_RedEffettCPB_IresColumn.ColumnName)
                Me(Me.dt740_073.N1_RedEffettCPB_IresColumn) = objA
            End Set
        End Property
        
        Public ReadOnly Property N1_RedEffettCPB_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Dim obja as Object = Me(Me.dt740_073.N1_RedEffettCPB_IresColumn)
                Dim aV as Int64 = GetFieldlong(objA, Me.dt740_073.N1_RedEffettCPB_IresColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_073.N1_RedEffettCPB_IresColumn), objA) Then Me(Me.dt740_073.N1_RedEffettCPB_IresColumn) = objA
                Return aV
            End Get
        End Property
        
    End Class
    
End Class
