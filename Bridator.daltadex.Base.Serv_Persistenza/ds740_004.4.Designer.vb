Option Strict Off
Option Explicit On

Partial Public Class ds740_004
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_004Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property SpeAlbDed() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.SpeAlbDedColumn), Me.dt740_004.SpeAlbDedColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_004.SpeAlbDedColumn), value, Me.dt740_004.SpeAlbDedColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SpeAlbDed(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.SpeAlbDedColumn), Me.dt740_004.SpeAlbDedColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property SpeRappAltA() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.SpeRappAltAColumn), Me.dt740_004.SpeRappAltAColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_004.SpeRappAltAColumn), value, Me.dt740_004.SpeRappAltAColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SpeRappAltA(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.SpeRappAltAColumn), Me.dt740_004.SpeRappAltAColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property DedAttAgrit() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.DedAttAgritColumn), Me.dt740_004.DedAttAgritColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_004.DedAttAgritColumn), value, Me.dt740_004.DedAttAgritColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property DedAttAgrit(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.DedAttAgritColumn), Me.dt740_004.DedAttAgritColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TotAltriCompNeg() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.TotAltriCompNegColumn), Me.dt740_004.TotAltriCompNegColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_004.TotAltriCompNegColumn), value, Me.dt740_004.TotAltriCompNegColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotAltriCompNeg(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.TotAltriCompNegColumn), Me.dt740_004.TotAltriCompNegColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TotCompNeg() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.TotCompNegColumn), Me.dt740_004.TotCompNegColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_004.TotCompNegColumn), value, Me.dt740_004.TotCompNegColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotCompNeg(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.TotCompNegColumn), Me.dt740_004.TotCompNegColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property BonusCap() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.BonusCapColumn), Me.dt740_004.BonusCapColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_004.BonusCapColumn), value, Me.dt740_004.BonusCapColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property BonusCap(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.BonusCapColumn), Me.dt740_004.BonusCapColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property RetiImprese() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.RetiImpreseColumn), Me.dt740_004.RetiImpreseColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_004.RetiImpreseColumn), value, Me.dt740_004.RetiImpreseColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property RetiImprese(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.RetiImpreseColumn), Me.dt740_004.RetiImpreseColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ReddDetTOT() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.ReddDetTOTColumn), Me.dt740_004.ReddDetTOTColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_004.ReddDetTOTColumn), value, Me.dt740_004.ReddDetTOTColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ReddDetTOT(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.ReddDetTOTColumn), Me.dt740_004.ReddDetTOTColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Differenza() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.DifferenzaColumn), Me.dt740_004.DifferenzaColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_004.DifferenzaColumn), value, Me.dt740_004.DifferenzaColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Differenza(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.DifferenzaColumn), Me.dt740_004.DifferenzaColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ReddPart_c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.ReddPart_c1Column), Me.dt740_004.ReddPart_c1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_004.ReddPart_c1Column), value, Me.dt740_004.ReddPart_c1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ReddPart_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.ReddPart_c1Column), Me.dt740_004.ReddPart_c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ReddPart_c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.ReddPart_c2Column), Me.dt740_004.ReddPart_c2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_004.ReddPart_c2Column), value, Me.dt740_004.ReddPart_c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ReddPart_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.ReddPart_c2Column), Me.dt740_004.ReddPart_c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ReddPart_c3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.ReddPart_c3Column), Me.dt740_004.ReddPart_c3Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_004.ReddPart_c3Column), value, Me.dt740_004.ReddPart_c3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ReddPart_c3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.ReddPart_c3Column), Me.dt740_004.ReddPart_c3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ReddPart_c3a() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.ReddPart_c3aColumn), Me.dt740_004.ReddPart_c3aColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_004.ReddPart_c3aColumn), value, Me.dt740_004.ReddPart_c3aColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ReddPart_c3a(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.ReddPart_c3aColumn), Me.dt740_004.ReddPart_c3aColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ReddPart_c3b() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.ReddPart_c3bColumn), Me.dt740_004.ReddPart_c3bColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_004.ReddPart_c3bColumn), value, Me.dt740_004.ReddPart_c3bColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ReddPart_c3b(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.ReddPart_c3bColumn), Me.dt740_004.ReddPart_c3bColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ReddPart_c3c() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.ReddPart_c3cColumn), Me.dt740_004.ReddPart_c3cColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_004.ReddPart_c3cColumn), value, Me.dt740_004.ReddPart_c3cColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ReddPart_c3c(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.ReddPart_c3cColumn), Me.dt740_004.ReddPart_c3cColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ReddPart_TOT() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.ReddPart_TOTColumn), Me.dt740_004.ReddPart_TOTColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_004.ReddPart_TOTColumn), value, Me.dt740_004.ReddPart_TOTColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ReddPart_TOT(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.ReddPart_TOTColumn), Me.dt740_004.ReddPart_TOTColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property PerdPart_c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.PerdPart_c1Column), Me.dt740_004.PerdPart_c1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_004.PerdPart_c1Column), value, Me.dt740_004.PerdPart_c1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PerdPart_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.PerdPart_c1Column), Me.dt740_004.PerdPart_c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property PerdPart_c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.PerdPart_c2Column), Me.dt740_004.PerdPart_c2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_004.PerdPart_c2Column), value, Me.dt740_004.PerdPart_c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PerdPart_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.PerdPart_c2Column), Me.dt740_004.PerdPart_c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property PerdPart_c2a() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.PerdPart_c2aColumn), Me.dt740_004.PerdPart_c2aColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_004.PerdPart_c2aColumn), value, Me.dt740_004.PerdPart_c2aColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PerdPart_c2a(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.PerdPart_c2aColumn), Me.dt740_004.PerdPart_c2aColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property PerdPart_TOT() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.PerdPart_TOTColumn), Me.dt740_004.PerdPart_TOTColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_004.PerdPart_TOTColumn), value, Me.dt740_004.PerdPart_TOTColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PerdPart_TOT(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.PerdPart_TOTColumn), Me.dt740_004.PerdPart_TOTColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property PerditeNoComp() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.PerditeNoCompColumn), Me.dt740_004.PerditeNoCompColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_004.PerditeNoCompColumn), value, Me.dt740_004.PerditeNoCompColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PerditeNoComp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.PerditeNoCompColumn), Me.dt740_004.PerditeNoCompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ReddLordo_c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.ReddLordo_c2Column), Me.dt740_004.ReddLordo_c2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_004.ReddLordo_c2Column), value, Me.dt740_004.ReddLordo_c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ReddLordo_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.ReddLordo_c2Column), Me.dt740_004.ReddLordo_c2Column.ColumnName, bolNegative)
            End Get
        End Property
    End Class
    
End Class
