Option Strict Off
Option Explicit On

Partial Public Class ds740_006
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_006Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property ReddPartCPB() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_006.ReddPartCPBColumn), Me.dt740_006.ReddPartCPBColumn.ColumnName)
            End Get
            Set
                If Not ("0|1|2|3".Contains(value.ToString())) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna ReddPartCPB della tabella 740_006",value.ToString()))
                Else
                    Me.SetField(Me(Me.dt740_006.ReddPartCPBColumn), value, Me.dt740_006.ReddPartCPBColumn.ColumnName)
                End If
            End Set
        End Property
        
        Public Property ReddPart_TOT() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.ReddPart_TOTColumn), Me.dt740_006.ReddPart_TOTColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_006.ReddPart_TOTColumn), value, Me.dt740_006.ReddPart_TOTColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ReddPart_TOT(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.ReddPart_TOTColumn), Me.dt740_006.ReddPart_TOTColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property PerdPart_c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.PerdPart_c1Column), Me.dt740_006.PerdPart_c1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_006.PerdPart_c1Column), value, Me.dt740_006.PerdPart_c1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PerdPart_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.PerdPart_c1Column), Me.dt740_006.PerdPart_c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property PerdPart_c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.PerdPart_c2Column), Me.dt740_006.PerdPart_c2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_006.PerdPart_c2Column), value, Me.dt740_006.PerdPart_c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PerdPart_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.PerdPart_c2Column), Me.dt740_006.PerdPart_c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property PerdPart_c2A() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.PerdPart_c2AColumn), Me.dt740_006.PerdPart_c2AColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_006.PerdPart_c2AColumn), value, Me.dt740_006.PerdPart_c2AColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PerdPart_c2A(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.PerdPart_c2AColumn), Me.dt740_006.PerdPart_c2AColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property PerdPart_TOT() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.PerdPart_TOTColumn), Me.dt740_006.PerdPart_TOTColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_006.PerdPart_TOTColumn), value, Me.dt740_006.PerdPart_TOTColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PerdPart_TOT(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.PerdPart_TOTColumn), Me.dt740_006.PerdPart_TOTColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property PerditeNoComp() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.PerditeNoCompColumn), Me.dt740_006.PerditeNoCompColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_006.PerditeNoCompColumn), value, Me.dt740_006.PerditeNoCompColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PerditeNoComp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.PerditeNoCompColumn), Me.dt740_006.PerditeNoCompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ReddLordo_c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.ReddLordo_c2Column), Me.dt740_006.ReddLordo_c2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_006.ReddLordo_c2Column), value, Me.dt740_006.ReddLordo_c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ReddLordo_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.ReddLordo_c2Column), Me.dt740_006.ReddLordo_c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ErogLib_c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.ErogLib_c1Column), Me.dt740_006.ErogLib_c1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_006.ErogLib_c1Column), value, Me.dt740_006.ErogLib_c1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ErogLib_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.ErogLib_c1Column), Me.dt740_006.ErogLib_c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ErogLib_c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.ErogLib_c2Column), Me.dt740_006.ErogLib_c2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_006.ErogLib_c2Column), value, Me.dt740_006.ErogLib_c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ErogLib_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.ErogLib_c2Column), Me.dt740_006.ErogLib_c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ProvEse_c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.ProvEse_c1Column), Me.dt740_006.ProvEse_c1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_006.ProvEse_c1Column), value, Me.dt740_006.ProvEse_c1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ProvEse_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.ProvEse_c1Column), Me.dt740_006.ProvEse_c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ProvEse_c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.ProvEse_c2Column), Me.dt740_006.ProvEse_c2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_006.ProvEse_c2Column), value, Me.dt740_006.ProvEse_c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ProvEse_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.ProvEse_c2Column), Me.dt740_006.ProvEse_c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Reddito() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.RedditoColumn), Me.dt740_006.RedditoColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_006.RedditoColumn), value, Me.dt740_006.RedditoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Reddito(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.RedditoColumn), Me.dt740_006.RedditoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property PerdTrasfLim() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.PerdTrasfLimColumn), Me.dt740_006.PerdTrasfLimColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_006.PerdTrasfLimColumn), value, Me.dt740_006.PerdTrasfLimColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PerdTrasfLim(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.PerdTrasfLimColumn), Me.dt740_006.PerdTrasfLimColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property PerdTrasfPiena() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.PerdTrasfPienaColumn), Me.dt740_006.PerdTrasfPienaColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_006.PerdTrasfPienaColumn), value, Me.dt740_006.PerdTrasfPienaColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PerdTrasfPiena(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.PerdTrasfPienaColumn), Me.dt740_006.PerdTrasfPienaColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ACE_SP() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.ACE_SPColumn), Me.dt740_006.ACE_SPColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_006.ACE_SPColumn), value, Me.dt740_006.ACE_SPColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ACE_SP(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.ACE_SPColumn), Me.dt740_006.ACE_SPColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ReddPerd_EncSpPf() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.ReddPerd_EncSpPfColumn), Me.dt740_006.ReddPerd_EncSpPfColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_006.ReddPerd_EncSpPfColumn), value, Me.dt740_006.ReddPerd_EncSpPfColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ReddPerd_EncSpPf(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.ReddPerd_EncSpPfColumn), Me.dt740_006.ReddPerd_EncSpPfColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ConiugaleReddEff() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.ConiugaleReddEffColumn), Me.dt740_006.ConiugaleReddEffColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_006.ConiugaleReddEffColumn), value, Me.dt740_006.ConiugaleReddEffColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ConiugaleReddEff(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.ConiugaleReddEffColumn), Me.dt740_006.ConiugaleReddEffColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ConiugaleSoglCPB() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.ConiugaleSoglCPBColumn), Me.dt740_006.ConiugaleSoglCPBColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_006.ConiugaleSoglCPBColumn), value, Me.dt740_006.ConiugaleSoglCPBColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ConiugaleSoglCPB(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.ConiugaleSoglCPBColumn), Me.dt740_006.ConiugaleSoglCPBColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ConiugalePerdCPB() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.ConiugalePerdCPBColumn), Me.dt740_006.ConiugalePerdCPBColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_006.ConiugalePerdCPBColumn), value, Me.dt740_006.ConiugalePerdCPBColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ConiugalePerdCPB(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.ConiugalePerdCPBColumn), Me.dt740_006.ConiugalePerdCPBColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ConiugalePF() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.ConiugalePFColumn), Me.dt740_006.ConiugalePFColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_006.ConiugalePFColumn), value, Me.dt740_006.ConiugalePFColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ConiugalePF(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.ConiugalePFColumn), Me.dt740_006.ConiugalePFColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ReddImpatriati() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.ReddImpatriatiColumn), Me.dt740_006.ReddImpatriatiColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_006.ReddImpatriatiColumn), value, Me.dt740_006.ReddImpatriatiColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ReddImpatriati(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.ReddImpatriatiColumn), Me.dt740_006.ReddImpatriatiColumn.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class
