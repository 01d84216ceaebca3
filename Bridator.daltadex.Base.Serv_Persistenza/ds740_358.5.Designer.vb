Option Strict Off
Option Explicit On

Partial Public Class ds740_358
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_358Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public ReadOnly Property G24_TotCompNeg(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G24_TotCompNegColumn), Me.dt740_358.G24_TotCompNegColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G25_Differenza() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G25_DifferenzaColumn), Me.dt740_358.G25_DifferenzaColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_358.G25_DifferenzaColumn), value, Me.dt740_358.G25_DifferenzaColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G25_Differenza(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G25_DifferenzaColumn), Me.dt740_358.G25_DifferenzaColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G26_ReddPart_c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G26_ReddPart_c1Column), Me.dt740_358.G26_ReddPart_c1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_358.G26_ReddPart_c1Column), value, Me.dt740_358.G26_ReddPart_c1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G26_ReddPart_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G26_ReddPart_c1Column), Me.dt740_358.G26_ReddPart_c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G26_ReddPart_c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G26_ReddPart_c2Column), Me.dt740_358.G26_ReddPart_c2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_358.G26_ReddPart_c2Column), value, Me.dt740_358.G26_ReddPart_c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G26_ReddPart_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G26_ReddPart_c2Column), Me.dt740_358.G26_ReddPart_c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G26_ReddPart_c3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G26_ReddPart_c3Column), Me.dt740_358.G26_ReddPart_c3Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_358.G26_ReddPart_c3Column), value, Me.dt740_358.G26_ReddPart_c3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G26_ReddPart_c3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G26_ReddPart_c3Column), Me.dt740_358.G26_ReddPart_c3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G26_ReddPart_TOT() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G26_ReddPart_TOTColumn), Me.dt740_358.G26_ReddPart_TOTColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_358.G26_ReddPart_TOTColumn), value, Me.dt740_358.G26_ReddPart_TOTColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G26_ReddPart_TOT(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G26_ReddPart_TOTColumn), Me.dt740_358.G26_ReddPart_TOTColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G27_PerdPart_c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G27_PerdPart_c1Column), Me.dt740_358.G27_PerdPart_c1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_358.G27_PerdPart_c1Column), value, Me.dt740_358.G27_PerdPart_c1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G27_PerdPart_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G27_PerdPart_c1Column), Me.dt740_358.G27_PerdPart_c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G27_PerdPart_c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G27_PerdPart_c2Column), Me.dt740_358.G27_PerdPart_c2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_358.G27_PerdPart_c2Column), value, Me.dt740_358.G27_PerdPart_c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G27_PerdPart_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G27_PerdPart_c2Column), Me.dt740_358.G27_PerdPart_c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G27_PerdPart_TOT() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G27_PerdPart_TOTColumn), Me.dt740_358.G27_PerdPart_TOTColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_358.G27_PerdPart_TOTColumn), value, Me.dt740_358.G27_PerdPart_TOTColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G27_PerdPart_TOT(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G27_PerdPart_TOTColumn), Me.dt740_358.G27_PerdPart_TOTColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G28_PerditeNoComp() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G28_PerditeNoCompColumn), Me.dt740_358.G28_PerditeNoCompColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_358.G28_PerditeNoCompColumn), value, Me.dt740_358.G28_PerditeNoCompColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G28_PerditeNoComp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G28_PerditeNoCompColumn), Me.dt740_358.G28_PerditeNoCompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G28_ReddLordo_c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G28_ReddLordo_c2Column), Me.dt740_358.G28_ReddLordo_c2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_358.G28_ReddLordo_c2Column), value, Me.dt740_358.G28_ReddLordo_c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G28_ReddLordo_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G28_ReddLordo_c2Column), Me.dt740_358.G28_ReddLordo_c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G29_ErogLib_c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G29_ErogLib_c2Column), Me.dt740_358.G29_ErogLib_c2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_358.G29_ErogLib_c2Column), value, Me.dt740_358.G29_ErogLib_c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G29_ErogLib_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G29_ErogLib_c2Column), Me.dt740_358.G29_ErogLib_c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G30_ProvEse_c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G30_ProvEse_c2Column), Me.dt740_358.G30_ProvEse_c2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_358.G30_ProvEse_c2Column), value, Me.dt740_358.G30_ProvEse_c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G30_ProvEse_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G30_ProvEse_c2Column), Me.dt740_358.G30_ProvEse_c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G31_ReddPerd_EncSpPf() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G31_ReddPerd_EncSpPfColumn), Me.dt740_358.G31_ReddPerd_EncSpPfColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_358.G31_ReddPerd_EncSpPfColumn), value, Me.dt740_358.G31_ReddPerd_EncSpPfColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G31_ReddPerd_EncSpPf(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G31_ReddPerd_EncSpPfColumn), Me.dt740_358.G31_ReddPerd_EncSpPfColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G33_ConiugalePF() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G33_ConiugalePFColumn), Me.dt740_358.G33_ConiugalePFColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_358.G33_ConiugalePFColumn), value, Me.dt740_358.G33_ConiugalePFColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G33_ConiugalePF(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G33_ConiugalePFColumn), Me.dt740_358.G33_ConiugalePFColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G34_ReddEstero() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G34_ReddEsteroColumn), Me.dt740_358.G34_ReddEsteroColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_358.G34_ReddEsteroColumn), value, Me.dt740_358.G34_ReddEsteroColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G34_ReddEstero(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G34_ReddEsteroColumn), Me.dt740_358.G34_ReddEsteroColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G34_ReddImprPF() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G34_ReddImprPFColumn), Me.dt740_358.G34_ReddImprPFColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_358.G34_ReddImprPFColumn), value, Me.dt740_358.G34_ReddImprPFColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G34_ReddImprPF(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G34_ReddImprPFColumn), Me.dt740_358.G34_ReddImprPFColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G35_PerditeComp_c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G35_PerditeComp_c2Column), Me.dt740_358.G35_PerditeComp_c2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_358.G35_PerditeComp_c2Column), value, Me.dt740_358.G35_PerditeComp_c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G35_PerditeComp_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G35_PerditeComp_c2Column), Me.dt740_358.G35_PerditeComp_c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G35_PerditeComp_c3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G35_PerditeComp_c3Column), Me.dt740_358.G35_PerditeComp_c3Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_358.G35_PerditeComp_c3Column), value, Me.dt740_358.G35_PerditeComp_c3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G35_PerditeComp_c3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G35_PerditeComp_c3Column), Me.dt740_358.G35_PerditeComp_c3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G35_PerditeComp_c4() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G35_PerditeComp_c4Column), Me.dt740_358.G35_PerditeComp_c4Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_358.G35_PerditeComp_c4Column), value, Me.dt740_358.G35_PerditeComp_c4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G35_PerditeComp_c4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G35_PerditeComp_c4Column), Me.dt740_358.G35_PerditeComp_c4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G36_Reddito_ENC_PF() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G36_Reddito_ENC_PFColumn), Me.dt740_358.G36_Reddito_ENC_PFColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_358.G36_Reddito_ENC_PFColumn), value, Me.dt740_358.G36_Reddito_ENC_PFColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G36_Reddito_ENC_PF(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G36_Reddito_ENC_PFColumn), Me.dt740_358.G36_Reddito_ENC_PFColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G37_Situazione() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_358.G37_SituazioneColumn), Me.dt740_358.G37_SituazioneColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_358.G37_SituazioneColumn), value, Me.dt740_358.G37_SituazioneColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
