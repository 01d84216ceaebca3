Option Strict Off
Option Explicit On

Partial Public Class ds740_044
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_044Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property PerditeNoComp_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.PerditeNoComp_IresColumn), Me.dt740_044.PerditeNoComp_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_044.PerditeNoComp_IresColumn), value, Me.dt740_044.PerditeNoComp_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PerditeNoComp_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.PerditeNoComp_IresColumn), Me.dt740_044.PerditeNoComp_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property PerdNoCompIll_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.PerdNoCompIll_IresColumn), Me.dt740_044.PerdNoCompIll_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_044.PerdNoCompIll_IresColumn), value, Me.dt740_044.PerdNoCompIll_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PerdNoCompIll_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.PerdNoCompIll_IresColumn), Me.dt740_044.PerdNoCompIll_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ReddLordo_c2_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.ReddLordo_c2_IresColumn), Me.dt740_044.ReddLordo_c2_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_044.ReddLordo_c2_IresColumn), value, Me.dt740_044.ReddLordo_c2_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ReddLordo_c2_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.ReddLordo_c2_IresColumn), Me.dt740_044.ReddLordo_c2_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ErogLib_c2_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.ErogLib_c2_IresColumn), Me.dt740_044.ErogLib_c2_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_044.ErogLib_c2_IresColumn), value, Me.dt740_044.ErogLib_c2_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ErogLib_c2_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.ErogLib_c2_IresColumn), Me.dt740_044.ErogLib_c2_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ProvEse_c2_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.ProvEse_c2_IresColumn), Me.dt740_044.ProvEse_c2_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_044.ProvEse_c2_IresColumn), value, Me.dt740_044.ProvEse_c2_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ProvEse_c2_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.ProvEse_c2_IresColumn), Me.dt740_044.ProvEse_c2_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property RedPerd_EncSpPf_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.RedPerd_EncSpPf_IresColumn), Me.dt740_044.RedPerd_EncSpPf_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_044.RedPerd_EncSpPf_IresColumn), value, Me.dt740_044.RedPerd_EncSpPf_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property RedPerd_EncSpPf_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.RedPerd_EncSpPf_IresColumn), Me.dt740_044.RedPerd_EncSpPf_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ConReddMin_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.ConReddMin_IresColumn), Me.dt740_044.ConReddMin_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_044.ConReddMin_IresColumn), value, Me.dt740_044.ConReddMin_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ConReddMin_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.ConReddMin_IresColumn), Me.dt740_044.ConReddMin_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ConPerdNoComp_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.ConPerdNoComp_IresColumn), Me.dt740_044.ConPerdNoComp_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_044.ConPerdNoComp_IresColumn), value, Me.dt740_044.ConPerdNoComp_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ConPerdNoComp_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.ConPerdNoComp_IresColumn), Me.dt740_044.ConPerdNoComp_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ConPerdNoCompIll_Ire() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.ConPerdNoCompIll_IreColumn), Me.dt740_044.ConPerdNoCompIll_IreColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_044.ConPerdNoCompIll_IreColumn), value, Me.dt740_044.ConPerdNoCompIll_IreColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ConPerdNoCompIll_Ire(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.ConPerdNoCompIll_IreColumn), Me.dt740_044.ConPerdNoCompIll_IreColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ReddEffCPB_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.ReddEffCPB_IresColumn), Me.dt740_044.ReddEffCPB_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_044.ReddEffCPB_IresColumn), value, Me.dt740_044.ReddEffCPB_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ReddEffCPB_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.ReddEffCPB_IresColumn), Me.dt740_044.ReddEffCPB_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ConiugaleCPBc1_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.ConiugaleCPBc1_IresColumn), Me.dt740_044.ConiugaleCPBc1_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_044.ConiugaleCPBc1_IresColumn), value, Me.dt740_044.ConiugaleCPBc1_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ConiugaleCPBc1_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.ConiugaleCPBc1_IresColumn), Me.dt740_044.ConiugaleCPBc1_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ConiugaleCPBc2_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.ConiugaleCPBc2_IresColumn), Me.dt740_044.ConiugaleCPBc2_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_044.ConiugaleCPBc2_IresColumn), value, Me.dt740_044.ConiugaleCPBc2_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ConiugaleCPBc2_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.ConiugaleCPBc2_IresColumn), Me.dt740_044.ConiugaleCPBc2_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ConiugaleCPBc3_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.ConiugaleCPBc3_IresColumn), Me.dt740_044.ConiugaleCPBc3_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_044.ConiugaleCPBc3_IresColumn), value, Me.dt740_044.ConiugaleCPBc3_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ConiugaleCPBc3_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.ConiugaleCPBc3_IresColumn), Me.dt740_044.ConiugaleCPBc3_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ConiugalePF_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.ConiugalePF_IresColumn), Me.dt740_044.ConiugalePF_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_044.ConiugalePF_IresColumn), value, Me.dt740_044.ConiugalePF_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ConiugalePF_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.ConiugalePF_IresColumn), Me.dt740_044.ConiugalePF_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImprReddMin_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.ImprReddMin_IresColumn), Me.dt740_044.ImprReddMin_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_044.ImprReddMin_IresColumn), value, Me.dt740_044.ImprReddMin_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImprReddMin_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.ImprReddMin_IresColumn), Me.dt740_044.ImprReddMin_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpPerdNoComp_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.ImpPerdNoComp_IresColumn), Me.dt740_044.ImpPerdNoComp_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_044.ImpPerdNoComp_IresColumn), value, Me.dt740_044.ImpPerdNoComp_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpPerdNoComp_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.ImpPerdNoComp_IresColumn), Me.dt740_044.ImpPerdNoComp_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ReddEstero_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.ReddEstero_IresColumn), Me.dt740_044.ReddEstero_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_044.ReddEstero_IresColumn), value, Me.dt740_044.ReddEstero_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ReddEstero_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.ReddEstero_IresColumn), Me.dt740_044.ReddEstero_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ReddEsodati_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.ReddEsodati_IresColumn), Me.dt740_044.ReddEsodati_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_044.ReddEsodati_IresColumn), value, Me.dt740_044.ReddEsodati_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ReddEsodati_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.ReddEsodati_IresColumn), Me.dt740_044.ReddEsodati_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ReddImprPF_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.ReddImprPF_IresColumn), Me.dt740_044.ReddImprPF_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_044.ReddImprPF_IresColumn), value, Me.dt740_044.ReddImprPF_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ReddImprPF_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.ReddImprPF_IresColumn), Me.dt740_044.ReddImprPF_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property PerditeAnno_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.PerditeAnno_IresColumn), Me.dt740_044.PerditeAnno_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_044.PerditeAnno_IresColumn), value, Me.dt740_044.PerditeAnno_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PerditeAnno_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.PerditeAnno_IresColumn), Me.dt740_044.PerditeAnno_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property PerditeComp_c2_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.PerditeComp_c2_IresColumn), Me.dt740_044.PerditeComp_c2_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_044.PerditeComp_c2_IresColumn), value, Me.dt740_044.PerditeComp_c2_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PerditeComp_c2_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.PerditeComp_c2_IresColumn), Me.dt740_044.PerditeComp_c2_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class
