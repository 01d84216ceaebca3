Option Strict Off
Option Explicit On

Partial Public Class ds740_073
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_073Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property RedImpSostCPB() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_073.RedImpSostCPBColumn), Me.dt740_073.RedImpSostCPBColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_073.RedImpSostCPBColumn), value, Me.dt740_073.RedImpSostCPBColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property RedImpSostCPB(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_073.RedImpSostCPBColumn), Me.dt740_073.RedImpSostCPBColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpSostCPB() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_073.ImpSostCPBColumn), Me.dt740_073.ImpSostCPBColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_073.ImpSostCPBColumn), value, Me.dt740_073.ImpSostCPBColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpSostCPB(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_073.ImpSostCPBColumn), Me.dt740_073.ImpSostCPBColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property RedEffettCPB() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_073.RedEffettCPBColumn), Me.dt740_073.RedEffettCPBColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_073.RedEffettCPBColumn), value, Me.dt740_073.RedEffettCPBColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property RedEffettCPB(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_073.RedEffettCPBColumn), Me.dt740_073.RedEffettCPBColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property SogliaCPB() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_073.SogliaCPBColumn), Me.dt740_073.SogliaCPBColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_073.SogliaCPBColumn), value, Me.dt740_073.SogliaCPBColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SogliaCPB(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_073.SogliaCPBColumn), Me.dt740_073.SogliaCPBColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property MaggAccCPB() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_073.MaggAccCPBColumn), Me.dt740_073.MaggAccCPBColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_073.MaggAccCPBColumn), value, Me.dt740_073.MaggAccCPBColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property MaggAccCPB(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_073.MaggAccCPBColumn), Me.dt740_073.MaggAccCPBColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property RedEffettCPB_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_073.RedEffettCPB_IresColumn), Me.dt740_073.RedEffettCPB_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_073.RedEffettCPB_IresColumn), value, Me.dt740_073.RedEffettCPB_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property RedEffettCPB_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_073.RedEffettCPB_IresColumn), Me.dt740_073.RedEffettCPB_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property RedImp_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_073.RedImp_IresColumn), Me.dt740_073.RedImp_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_073.RedImp_IresColumn), value, Me.dt740_073.RedImp_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property RedImp_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_073.RedImp_IresColumn), Me.dt740_073.RedImp_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property RedMin() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_073.RedMinColumn), Me.dt740_073.RedMinColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_073.RedMinColumn), value, Me.dt740_073.RedMinColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property RedMin(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_073.RedMinColumn), Me.dt740_073.RedMinColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property RedMin_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_073.RedMin_IresColumn), Me.dt740_073.RedMin_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_073.RedMin_IresColumn), value, Me.dt740_073.RedMin_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property RedMin_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_073.RedMin_IresColumn), Me.dt740_073.RedMin_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property PercTit() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_073.PercTitColumn), Me.dt740_073.PercTitColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_073.PercTitColumn), value, Me.dt740_073.PercTitColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PercTit(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_073.PercTitColumn), Me.dt740_073.PercTitColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TotQuoImp() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_073.TotQuoImpColumn), Me.dt740_073.TotQuoImpColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_073.TotQuoImpColumn), value, Me.dt740_073.TotQuoImpColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotQuoImp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_073.TotQuoImpColumn), Me.dt740_073.TotQuoImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TotReddEseZFU() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_073.TotReddEseZFUColumn), Me.dt740_073.TotReddEseZFUColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_073.TotReddEseZFUColumn), value, Me.dt740_073.TotReddEseZFUColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotReddEseZFU(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_073.TotReddEseZFUColumn), Me.dt740_073.TotReddEseZFUColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TotQuoRit() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_073.TotQuoRitColumn), Me.dt740_073.TotQuoRitColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_073.TotQuoRitColumn), value, Me.dt740_073.TotQuoRitColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotQuoRit(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_073.TotQuoRitColumn), Me.dt740_073.TotQuoRitColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TotQuoCre() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_073.TotQuoCreColumn), Me.dt740_073.TotQuoCreColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_073.TotQuoCreColumn), value, Me.dt740_073.TotQuoCreColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotQuoCre(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_073.TotQuoCreColumn), Me.dt740_073.TotQuoCreColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property UtiCreLim() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_073.UtiCreLimColumn), Me.dt740_073.UtiCreLimColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_073.UtiCreLimColumn), value, Me.dt740_073.UtiCreLimColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property UtiCreLim(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_073.UtiCreLimColumn), Me.dt740_073.UtiCreLimColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TotEccImp() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_073.TotEccImpColumn), Me.dt740_073.TotEccImpColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_073.TotEccImpColumn), value, Me.dt740_073.TotEccImpColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotEccImp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_073.TotEccImpColumn), Me.dt740_073.TotEccImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TotAccVers() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_073.TotAccVersColumn), Me.dt740_073.TotAccVersColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_073.TotAccVersColumn), value, Me.dt740_073.TotAccVersColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotAccVers(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_073.TotAccVersColumn), Me.dt740_073.TotAccVersColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TotQuoImp_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_073.TotQuoImp_IresColumn), Me.dt740_073.TotQuoImp_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_073.TotQuoImp_IresColumn), value, Me.dt740_073.TotQuoImp_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotQuoImp_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_073.TotQuoImp_IresColumn), Me.dt740_073.TotQuoImp_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TotQuoMin() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_073.TotQuoMinColumn), Me.dt740_073.TotQuoMinColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_073.TotQuoMinColumn), value, Me.dt740_073.TotQuoMinColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotQuoMin(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_073.TotQuoMinColumn), Me.dt740_073.TotQuoMinColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TotQuoMin_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_073.TotQuoMin_IresColumn), Me.dt740_073.TotQuoMin_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_073.TotQuoMin_IresColumn), value, Me.dt740_073.TotQuoMin_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotQuoMin_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_073.TotQuoMin_IresColumn), Me.dt740_073.TotQuoMin_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TotDiCuiNoUti() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_073.TotDiCuiNoUtiColumn), Me.dt740_073.TotDiCuiNoUtiColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_073.TotDiCuiNoUtiColumn), value, Me.dt740_073.TotDiCuiNoUtiColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotDiCuiNoUti(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_073.TotDiCuiNoUtiColumn), Me.dt740_073.TotDiCuiNoUtiColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TotACE() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_073.TotACEColumn), Me.dt740_073.TotACEColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_073.TotACEColumn), value, Me.dt740_073.TotACEColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotACE(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_073.TotACEColumn), Me.dt740_073.TotACEColumn.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class
