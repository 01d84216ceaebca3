Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_004
    Inherits DataSetBase
    
    Partial Public Class _740_004Row
        Inherits DataRowBase
        
        Private dt740_004 As _740_004DataTable
        
        Public Property QuoteAmmortamento() As Long
            Get
                Return GetFieldlong(Me(dt740_004.QuoteAmmortamentoColumn), dt740_004.QuoteAmmortamentoColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(dt740_004.QuoteAmmortamentoColumn), value, dt740_004.QuoteAmmortamentoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property QuoteAmmortamento(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_004.QuoteAmmortamentoColumn), dt740_004.QuoteAmmortamentoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property BeniNoSupEuro516() As Long
            Get
                Return GetFieldlong(Me(dt740_004.BeniNoSupEuro516Column), dt740_004.BeniNoSupEuro516Column.ColumnName, False)
            End Get
            Set
                SetField(Me(dt740_004.BeniNoSupEuro516Column), value, dt740_004.BeniNoSupEuro516Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property BeniNoSupEuro516(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_004.BeniNoSupEuro516Column), dt740_004.BeniNoSupEuro516Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property CanoniLocFinanziaria() As Long
            Get
                Return GetFieldlong(Me(dt740_004.CanoniLocFinanziariaColumn), dt740_004.CanoniLocFinanziariaColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(dt740_004.CanoniLocFinanziariaColumn), value, dt740_004.CanoniLocFinanziariaColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property CanoniLocFinanziaria(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_004.CanoniLocFinanziariaColumn), dt740_004.CanoniLocFinanziariaColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property AltriCompNegDivSucc() As Long
            Get
                Return GetFieldlong(Me(dt740_004.AltriCompNegDivSuccColumn), dt740_004.AltriCompNegDivSuccColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(dt740_004.AltriCompNegDivSuccColumn), value, dt740_004.AltriCompNegDivSuccColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AltriCompNegDivSucc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_004.AltriCompNegDivSuccColumn), dt740_004.AltriCompNegDivSuccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property SpesePiuEs_C() As Decimal
            Get
                Return GetFieldDec(Me(dt740_004.SpesePiuEs_CColumn), dt740_004.SpesePiuEs_CColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(dt740_004.SpesePiuEs_CColumn), value, dt740_004.SpesePiuEs_CColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SpesePiuEs_C(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_004.SpesePiuEs_CColumn), dt740_004.SpesePiuEs_CColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property SpesePiuEs_D() As Decimal
            Get
                Return GetFieldDec(Me(dt740_004.SpesePiuEs_DColumn), dt740_004.SpesePiuEs_DColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(dt740_004.SpesePiuEs_DColumn), value, dt740_004.SpesePiuEs_DColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SpesePiuEs_D(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_004.SpesePiuEs_DColumn), dt740_004.SpesePiuEs_DColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property SpesePiuEs_E() As Decimal
            Get
                Return GetFieldDec(Me(dt740_004.SpesePiuEs_EColumn), dt740_004.SpesePiuEs_EColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(dt740_004.SpesePiuEs_EColumn), value, dt740_004.SpesePiuEs_EColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SpesePiuEs_E(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_004.SpesePiuEs_EColumn), dt740_004.SpesePiuEs_EColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property SpesePiuEs_G() As Decimal
            Get
                Return GetFieldDec(Me(dt740_004.SpesePiuEs_GColumn), dt740_004.SpesePiuEs_GColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(dt740_004.SpesePiuEs_GColumn), value, dt740_004.SpesePiuEs_GColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SpesePiuEs_G(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_004.SpesePiuEs_GColumn), dt740_004.SpesePiuEs_GColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property SpesePiuEs() As Long
            Get
                Return GetFieldlong(Me(dt740_004.SpesePiuEsColumn), dt740_004.SpesePiuEsColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(dt740_004.SpesePiuEsColumn), value, dt740_004.SpesePiuEsColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SpesePiuEs(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_004.SpesePiuEsColumn), dt740_004.SpesePiuEsColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NumGGComAut() As Short
            Get
                Return GetFieldShort(Me(dt740_004.NumGGComAutColumn), dt740_004.NumGGComAutColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt740_004.NumGGComAutColumn), value, dt740_004.NumGGComAutColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumGGItaAut() As Short
            Get
                Return GetFieldShort(Me(dt740_004.NumGGItaAutColumn), dt740_004.NumGGItaAutColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt740_004.NumGGItaAutColumn), value, dt740_004.NumGGItaAutColumn.ColumnName)
            End Set
        End Property
        
        Public Property DedForfAut() As Long
            Get
                Return GetFieldlong(Me(dt740_004.DedForfAutColumn), dt740_004.DedForfAutColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(dt740_004.DedForfAutColumn), value, dt740_004.DedForfAutColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property DedForfAut(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_004.DedForfAutColumn), dt740_004.DedForfAutColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NumAutoMoto() As Short
            Get
                Return GetFieldShort(Me(dt740_004.NumAutoMotoColumn), dt740_004.NumAutoMotoColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt740_004.NumAutoMotoColumn), value, dt740_004.NumAutoMotoColumn.ColumnName)
            End Set
        End Property
        
        Public Property DedAutoMoto() As Decimal
            Get
                Return GetFieldDec(Me(dt740_004.DedAutoMotoColumn), dt740_004.DedAutoMotoColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(dt740_004.DedAutoMotoColumn), value, dt740_004.DedAutoMotoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property DedAutoMoto(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_004.DedAutoMotoColumn), dt740_004.DedAutoMotoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property UlterioreDed() As Long
            Get
                Return GetFieldlong(Me(dt740_004.UlterioreDedColumn), dt740_004.UlterioreDedColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(dt740_004.UlterioreDedColumn), value, dt740_004.UlterioreDedColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property UlterioreDed(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_004.UlterioreDedColumn), dt740_004.UlterioreDedColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property SpBeniUsoProm() As Long
            Get
                Return GetFieldlong(Me(dt740_004.SpBeniUsoPromColumn), dt740_004.SpBeniUsoPromColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(dt740_004.SpBeniUsoPromColumn), value, dt740_004.SpBeniUsoPromColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SpBeniUsoProm(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_004.SpBeniUsoPromColumn), dt740_004.SpBeniUsoPromColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property SpeRappDed100() As Long
            Get
                Return GetFieldlong(Me(dt740_004.SpeRappDed100Column), dt740_004.SpeRappDed100Column.ColumnName, False)
            End Get
            Set
                SetField(Me(dt740_004.SpeRappDed100Column), value, dt740_004.SpeRappDed100Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SpeRappDed100(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_004.SpeRappDed100Column), dt740_004.SpeRappDed100Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property SpeDedParziale() As Long
            Get
                Return GetFieldlong(Me(dt740_004.SpeDedParzialeColumn), dt740_004.SpeDedParzialeColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(dt740_004.SpeDedParzialeColumn), value, dt740_004.SpeDedParzialeColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SpeDedParziale(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_004.SpeDedParzialeColumn), dt740_004.SpeDedParzialeColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property SpeDedParziale75() As Long
            Get
                Return GetFieldlong(Me(dt740_004.SpeDedParziale75Column), dt740_004.SpeDedParziale75Column.ColumnName, False)
            End Get
            Set
                SetField(Me(dt740_004.SpeDedParziale75Column), value, dt740_004.SpeDedParziale75Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SpeDedParziale75(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_004.SpeDedParziale75Column), dt740_004.SpeDedParziale75Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property RicGestCaratt() As Long
            Get
                Return GetFieldlong(Me(dt740_004.RicGestCarattColumn), dt740_004.RicGestCarattColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(dt740_004.RicGestCarattColumn), value, dt740_004.RicGestCarattColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property RicGestCaratt(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_004.RicGestCarattColumn), dt740_004.RicGestCarattColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property RapprLimDed() As Long
            Get
                Return GetFieldlong(Me(dt740_004.RapprLimDedColumn), dt740_004.RapprLimDedColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(dt740_004.RapprLimDedColumn), value, dt740_004.RapprLimDedColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property RapprLimDed(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_004.RapprLimDedColumn), dt740_004.RapprLimDedColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property SpeseNewCostDed() As Long
            Get
                Return GetFieldlong(Me(dt740_004.SpeseNewCostDedColumn), dt740_004.SpeseNewCostDedColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(dt740_004.SpeseNewCostDedColumn), value, dt740_004.SpeseNewCostDedColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SpeseNewCostDed(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_004.SpeseNewCostDedColumn), dt740_004.SpeseNewCostDedColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property SpeAlb() As Long
            Get
                Return GetFieldlong(Me(dt740_004.SpeAlbColumn), dt740_004.SpeAlbColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(dt740_004.SpeAlbColumn), value, dt740_004.SpeAlbColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SpeAlb(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_004.SpeAlbColumn), dt740_004.SpeAlbColumn.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class
