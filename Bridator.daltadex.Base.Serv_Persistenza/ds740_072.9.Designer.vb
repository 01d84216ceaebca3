Option Strict Off
Option Explicit On

Partial Public Class ds740_072
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_072Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property Impatriati() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt740_072.ImpatriatiColumn), Me.dt740_072.ImpatriatiColumn.ColumnName)
            End Get
            Set
                If Not ("0|1|2|4".Contains(value.ToString)) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Impatriati della tabella 740_072", value.ToString))
                Else
                    Me.SetField(Me.Item(Me.dt740_072.ImpatriatiColumn), value, Me.dt740_072.ImpatriatiColumn.ColumnName)
                End If
            End Set
        End Property
        
        Public Property ReddPerd_EncSpPf() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_072.ReddPerd_EncSpPfColumn), Me.dt740_072.ReddPerd_EncSpPfColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_072.ReddPerd_EncSpPfColumn), value, Me.dt740_072.ReddPerd_EncSpPfColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ReddPerd_EncSpPf(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_072.ReddPerd_EncSpPfColumn), Me.dt740_072.ReddPerd_EncSpPfColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ConReddMin() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_072.ConReddMinColumn), Me.dt740_072.ConReddMinColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_072.ConReddMinColumn), value, Me.dt740_072.ConReddMinColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ConReddMin(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_072.ConReddMinColumn), Me.dt740_072.ConReddMinColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ConPerdNoComp() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_072.ConPerdNoCompColumn), Me.dt740_072.ConPerdNoCompColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_072.ConPerdNoCompColumn), value, Me.dt740_072.ConPerdNoCompColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ConPerdNoComp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_072.ConPerdNoCompColumn), Me.dt740_072.ConPerdNoCompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ConPerdNoComp_Ill() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_072.ConPerdNoComp_IllColumn), Me.dt740_072.ConPerdNoComp_IllColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_072.ConPerdNoComp_IllColumn), value, Me.dt740_072.ConPerdNoComp_IllColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ConPerdNoComp_Ill(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_072.ConPerdNoComp_IllColumn), Me.dt740_072.ConPerdNoComp_IllColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property RedEffettCPB() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_072.RedEffettCPBColumn), Me.dt740_072.RedEffettCPBColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_072.RedEffettCPBColumn), value, Me.dt740_072.RedEffettCPBColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property RedEffettCPB(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_072.RedEffettCPBColumn), Me.dt740_072.RedEffettCPBColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property SogliaMinCPB() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_072.SogliaMinCPBColumn), Me.dt740_072.SogliaMinCPBColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_072.SogliaMinCPBColumn), value, Me.dt740_072.SogliaMinCPBColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SogliaMinCPB(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_072.SogliaMinCPBColumn), Me.dt740_072.SogliaMinCPBColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ConiugaleReddEff() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_072.ConiugaleReddEffColumn), Me.dt740_072.ConiugaleReddEffColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_072.ConiugaleReddEffColumn), value, Me.dt740_072.ConiugaleReddEffColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ConiugaleReddEff(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_072.ConiugaleReddEffColumn), Me.dt740_072.ConiugaleReddEffColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ConiugaleSoglCPB() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_072.ConiugaleSoglCPBColumn), Me.dt740_072.ConiugaleSoglCPBColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_072.ConiugaleSoglCPBColumn), value, Me.dt740_072.ConiugaleSoglCPBColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ConiugaleSoglCPB(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_072.ConiugaleSoglCPBColumn), Me.dt740_072.ConiugaleSoglCPBColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ConiugalePerdCPB() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_072.ConiugalePerdCPBColumn), Me.dt740_072.ConiugalePerdCPBColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_072.ConiugalePerdCPBColumn), value, Me.dt740_072.ConiugalePerdCPBColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ConiugalePerdCPB(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_072.ConiugalePerdCPBColumn), Me.dt740_072.ConiugalePerdCPBColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ConiugalePF() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_072.ConiugalePFColumn), Me.dt740_072.ConiugalePFColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_072.ConiugalePFColumn), value, Me.dt740_072.ConiugalePFColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ConiugalePF(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_072.ConiugalePFColumn), Me.dt740_072.ConiugalePFColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property PlusvAziendaTit() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_072.PlusvAziendaTitColumn), Me.dt740_072.PlusvAziendaTitColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_072.PlusvAziendaTitColumn), value, Me.dt740_072.PlusvAziendaTitColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PlusvAziendaTit(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_072.PlusvAziendaTitColumn), Me.dt740_072.PlusvAziendaTitColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F49Bar() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_072.F49BarColumn), Me.dt740_072.F49BarColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_072.F49BarColumn), value, Me.dt740_072.F49BarColumn.ColumnName)
            End Set
        End Property
        
        Public Property F49DiCui() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_072.F49DiCuiColumn), Me.dt740_072.F49DiCuiColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_072.F49DiCuiColumn), value, Me.dt740_072.F49DiCuiColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F49DiCui(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_072.F49DiCuiColumn), Me.dt740_072.F49DiCuiColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImprReddMin() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_072.ImprReddMinColumn), Me.dt740_072.ImprReddMinColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_072.ImprReddMinColumn), value, Me.dt740_072.ImprReddMinColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImprReddMin(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_072.ImprReddMinColumn), Me.dt740_072.ImprReddMinColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpPerdNoComp() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_072.ImpPerdNoCompColumn), Me.dt740_072.ImpPerdNoCompColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_072.ImpPerdNoCompColumn), value, Me.dt740_072.ImpPerdNoCompColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpPerdNoComp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_072.ImpPerdNoCompColumn), Me.dt740_072.ImpPerdNoCompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpPerdNoComp_Ill() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_072.ImpPerdNoComp_IllColumn), Me.dt740_072.ImpPerdNoComp_IllColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_072.ImpPerdNoComp_IllColumn), value, Me.dt740_072.ImpPerdNoComp_IllColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpPerdNoComp_Ill(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_072.ImpPerdNoComp_IllColumn), Me.dt740_072.ImpPerdNoComp_IllColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ReddEstero() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_072.ReddEsteroColumn), Me.dt740_072.ReddEsteroColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_072.ReddEsteroColumn), value, Me.dt740_072.ReddEsteroColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ReddEstero(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_072.ReddEsteroColumn), Me.dt740_072.ReddEsteroColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ReddImpatriati() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_072.ReddImpatriatiColumn), Me.dt740_072.ReddImpatriatiColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_072.ReddImpatriatiColumn), value, Me.dt740_072.ReddImpatriatiColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ReddImpatriati(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_072.ReddImpatriatiColumn), Me.dt740_072.ReddImpatriatiColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ReddImprPF() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_072.ReddImprPFColumn), Me.dt740_072.ReddImprPFColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_072.ReddImprPFColumn), value, Me.dt740_072.ReddImprPFColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ReddImprPF(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_072.ReddImprPFColumn), Me.dt740_072.ReddImprPFColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property PerditeAnno() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_072.PerditeAnnoColumn), Me.dt740_072.PerditeAnnoColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_072.PerditeAnnoColumn), value, Me.dt740_072.PerditeAnnoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PerditeAnno(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_072.PerditeAnnoColumn), Me.dt740_072.PerditeAnnoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property PerditeComp_c2() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_072.PerditeComp_c2Column), Me.dt740_072.PerditeComp_c2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_072.PerditeComp_c2Column), value, Me.dt740_072.PerditeComp_c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PerditeComp_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_072.PerditeComp_c2Column), Me.dt740_072.PerditeComp_c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property PerditeComp_c3() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_072.PerditeComp_c3Column), Me.dt740_072.PerditeComp_c3Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_072.PerditeComp_c3Column), value, Me.dt740_072.PerditeComp_c3Column.ColumnName)
            End Set
        End Property
    End Class
    
End Class
