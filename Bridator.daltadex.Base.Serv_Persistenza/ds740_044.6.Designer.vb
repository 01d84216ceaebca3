Option Strict Off

Partial Public Class ds740_044
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_044Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        '''<summary>
        '''Represents the property NumGGEst ( Column: NumGGEst, Type: System.Int16 )
        '''</summary>
        Public Property NumGGEst() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_044.NumGGEstColumn), Me.dt740_044.NumGGEstColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_044.NumGGEstColumn), Value, Me.dt740_044.NumGGEstColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents the property SpeTrasCorr ( Column: SpeTrasCorr, Type: System.Decimal )
        '''</summary>
        Public Property SpeTrasCorr() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.SpeTrasCorrColumn), Me.dt740_044.SpeTrasCorrColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_044.SpeTrasCorrColumn), Value, Me.dt740_044.SpeTrasCorrColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SpeTrasCorr(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.SpeTrasCorrColumn), Me.dt740_044.SpeTrasCorrColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Represents the property FlagDedArt95c4 ( Column: FlagDedArt95c4, Type: System.Int16 )
        '''</summary>
        Public Property FlagDedArt95c4() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_044.FlagDedArt95c4Column), Me.dt740_044.FlagDedArt95c4Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_044.FlagDedArt95c4Column), Value, Me.dt740_044.FlagDedArt95c4Column.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents the property DedComplessiva ( Column: DedComplessiva, Type: System.Decimal )
        '''</summary>
        Public Property DedComplessiva() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.DedComplessivaColumn), Me.dt740_044.DedComplessivaColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_044.DedComplessivaColumn), Value, Me.dt740_044.DedComplessivaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property DedComplessiva(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.DedComplessivaColumn), Me.dt740_044.DedComplessivaColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Represents the property G15SpeLavDip ( Column: G15SpeLavDip, Type: System.Decimal )
        '''</summary>
        Public Property G15SpeLavDip() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.G15SpeLavDipColumn), Me.dt740_044.G15SpeLavDipColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_044.G15SpeLavDipColumn), Value, Me.dt740_044.G15SpeLavDipColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property G15SpeLavDip(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.G15SpeLavDipColumn), Me.dt740_044.G15SpeLavDipColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Represents the property G15DiCuiProf ( Column: G15DiCuiProf, Type: System.Decimal )
        '''</summary>
        Public Property G15DiCuiProf() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.G15DiCuiProfColumn), Me.dt740_044.G15DiCuiProfColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_044.G15DiCuiProfColumn), Value, Me.dt740_044.G15DiCuiProfColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property G15DiCuiProf(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.G15DiCuiProfColumn), Me.dt740_044.G15DiCuiProfColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Represents the property G15CoCoCo ( Column: G15CoCoCo, Type: System.Decimal )
        '''</summary>
        Public Property G15CoCoCo() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.G15CoCoCoColumn), Me.dt740_044.G15CoCoCoColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_044.G15CoCoCoColumn), Value, Me.dt740_044.G15CoCoCoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property G15CoCoCo(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.G15CoCoCoColumn), Me.dt740_044.G15CoCoCoColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Represents the property TotSpeseLavDip ( Column: TotSpeseLavDip, Type: System.Decimal )
        '''</summary>
        Public Property TotSpeseLavDip() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.TotSpeseLavDipColumn), Me.dt740_044.TotSpeseLavDipColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_044.TotSpeseLavDipColumn), Value, Me.dt740_044.TotSpeseLavDipColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotSpeseLavDip(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.TotSpeseLavDipColumn), Me.dt740_044.TotSpeseLavDipColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Represents the property UtiliAssociati ( Column: UtiliAssociati, Type: System.Decimal )
        '''</summary>
        Public Property UtiliAssociati() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.UtiliAssociatiColumn), Me.dt740_044.UtiliAssociatiColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_044.UtiliAssociatiColumn), Value, Me.dt740_044.UtiliAssociatiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property UtiliAssociati(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.UtiliAssociatiColumn), Me.dt740_044.UtiliAssociatiColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Represents the property QuoteAmmortamento ( Column: QuoteAmmortamento, Type: System.Decimal )
        '''</summary>
        Public Property QuoteAmmortamento() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.QuoteAmmortamentoColumn), Me.dt740_044.QuoteAmmortamentoColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_044.QuoteAmmortamentoColumn), Value, Me.dt740_044.QuoteAmmortamentoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property QuoteAmmortamento(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.QuoteAmmortamentoColumn), Me.dt740_044.QuoteAmmortamentoColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Represents the property AmmBeniMobili ( Column: AmmBeniMobili, Type: System.Decimal )
        '''</summary>
        Public Property AmmBeniMobili() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.AmmBeniMobiliColumn), Me.dt740_044.AmmBeniMobiliColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_044.AmmBeniMobiliColumn), Value, Me.dt740_044.AmmBeniMobiliColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AmmBeniMobili(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.AmmBeniMobiliColumn), Me.dt740_044.AmmBeniMobiliColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Represents the property BeniNoSupEuro516 ( Column: BeniNoSupEuro516, Type: System.Decimal )
        '''</summary>
        Public Property BeniNoSupEuro516() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.BeniNoSupEuro516Column), Me.dt740_044.BeniNoSupEuro516Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_044.BeniNoSupEuro516Column), Value, Me.dt740_044.BeniNoSupEuro516Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property BeniNoSupEuro516(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.BeniNoSupEuro516Column), Me.dt740_044.BeniNoSupEuro516Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Represents the property CanoniLocFinanziaria ( Column: CanoniLocFinanziaria, Type: System.Decimal )
        '''</summary>
        Public Property CanoniLocFinanziaria() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.CanoniLocFinanziariaColumn), Me.dt740_044.CanoniLocFinanziariaColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_044.CanoniLocFinanziariaColumn), Value, Me.dt740_044.CanoniLocFinanziariaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CanoniLocFinanziaria(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.CanoniLocFinanziariaColumn), Me.dt740_044.CanoniLocFinanziariaColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Represents the property CostiGodiTerzi ( Column: CostiGodiTerzi, Type: System.Decimal )
        '''</summary>
        Public Property CostiGodiTerzi() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.CostiGodiTerziColumn), Me.dt740_044.CostiGodiTerziColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_044.CostiGodiTerziColumn), Value, Me.dt740_044.CostiGodiTerziColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CostiGodiTerzi(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.CostiGodiTerziColumn), Me.dt740_044.CostiGodiTerziColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Represents the property CanoniImmobili ( Column: CanoniImmobili, Type: System.Decimal )
        '''</summary>
        Public Property CanoniImmobili() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.CanoniImmobiliColumn), Me.dt740_044.CanoniImmobiliColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_044.CanoniImmobiliColumn), Value, Me.dt740_044.CanoniImmobiliColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CanoniImmobili(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.CanoniImmobiliColumn), Me.dt740_044.CanoniImmobiliColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Represents the property BeniLocNoFin ( Column: BeniLocNoFin, Type: System.Decimal )
        '''</summary>
        Public Property BeniLocNoFin() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.BeniLocNoFinColumn), Me.dt740_044.BeniLocNoFinColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_044.BeniLocNoFinColumn), Value, Me.dt740_044.BeniLocNoFinColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property BeniLocNoFin(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.BeniLocNoFinColumn), Me.dt740_044.BeniLocNoFinColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Represents the property MinusvOrd ( Column: MinusvOrd, Type: System.Decimal )
        '''</summary>
        Public Property MinusvOrd() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.MinusvOrdColumn), Me.dt740_044.MinusvOrdColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_044.MinusvOrdColumn), Value, Me.dt740_044.MinusvOrdColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property MinusvOrd(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.MinusvOrdColumn), Me.dt740_044.MinusvOrdColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Represents the property MinusvCessPart ( Column: MinusvCessPart, Type: System.Decimal )
        '''</summary>
        Public Property MinusvCessPart() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.MinusvCessPartColumn), Me.dt740_044.MinusvCessPartColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_044.MinusvCessPartColumn), Value, Me.dt740_044.MinusvCessPartColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property MinusvCessPart(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.MinusvCessPartColumn), Me.dt740_044.MinusvCessPartColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Represents the property ImpTassDed ( Column: ImpTassDed, Type: System.Decimal )
        '''</summary>
        Public Property ImpTassDed() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.ImpTassDedColumn), Me.dt740_044.ImpTassDedColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_044.ImpTassDedColumn), Value, Me.dt740_044.ImpTassDedColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpTassDed(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.ImpTassDedColumn), Me.dt740_044.ImpTassDedColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Represents the property ContrQuotDed ( Column: ContrQuotDed, Type: System.Decimal )
        '''</summary>
        Public Property ContrQuotDed() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.ContrQuotDedColumn), Me.dt740_044.ContrQuotDedColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_044.ContrQuotDedColumn), Value, Me.dt740_044.ContrQuotDedColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ContrQuotDed(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.ContrQuotDedColumn), Me.dt740_044.ContrQuotDedColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Represents the property SpesePiuEs ( Column: SpesePiuEs, Type: System.Decimal )
        '''</summary>
        Public Property SpesePiuEs() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.SpesePiuEsColumn), Me.dt740_044.SpesePiuEsColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_044.SpesePiuEsColumn), Value, Me.dt740_044.SpesePiuEsColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SpesePiuEs(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.SpesePiuEsColumn), Me.dt740_044.SpesePiuEsColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Represents the property AltreSpPiuEsDed ( Column: AltreSpPiuEsDed, Type: System.Decimal )
        '''</summary>
        Public Property AltreSpPiuEsDed() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.AltreSpPiuEsDedColumn), Me.dt740_044.AltreSpPiuEsDedColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_044.AltreSpPiuEsDedColumn), Value, Me.dt740_044.AltreSpPiuEsDedColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AltreSpPiuEsDed(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.AltreSpPiuEsDedColumn), Me.dt740_044.AltreSpPiuEsDedColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Represents the property SpeRappDed100 ( Column: SpeRappDed100, Type: System.Decimal )
        '''</summary>
        Public Property SpeRappDed100() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.SpeRappDed100Column), Me.dt740_044.SpeRappDed100Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_044.SpeRappDed100Column), Value, Me.dt740_044.SpeRappDed100Column.ColumnName)
            End Set
        End Property

    End Class

End Class
