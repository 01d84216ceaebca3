Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_035
    Inherits DataSetBase

    Partial Public Class _740_035Row
        Inherits DataRowBase

        Public Overloads ReadOnly Property S97ImmImmat(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_035.S97ImmImmatColumn), Me.dt740_035.S97ImmImmatColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S98_c1FdoAmmort() As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_035.S98_c1FdoAmmortColumn), Me.dt740_035.S98_c1FdoAmmortColumn.ColumnName, False)
            End Get
            Set(value As Int64)
                SetField(Of Int64)(Me(Me.dt740_035.S98_c1FdoAmmortColumn), value, Me.dt740_035.S98_c1FdoAmmortColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S98_c1FdoAmmort(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_035.S98_c1FdoAmmortColumn), Me.dt740_035.S98_c1FdoAmmortColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S98_c2ImmMat() As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_035.S98_c2ImmMatColumn), Me.dt740_035.S98_c2ImmMatColumn.ColumnName, False)
            End Get
            Set(value As Int64)
                SetField(Of Int64)(Me(Me.dt740_035.S98_c2ImmMatColumn), value, Me.dt740_035.S98_c2ImmMatColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S98_c2ImmMat(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_035.S98_c2ImmMatColumn), Me.dt740_035.S98_c2ImmMatColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S99ImmFin() As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_035.S99ImmFinColumn), Me.dt740_035.S99ImmFinColumn.ColumnName, False)
            End Get
            Set(value As Int64)
                SetField(Of Int64)(Me(Me.dt740_035.S99ImmFinColumn), value, Me.dt740_035.S99ImmFinColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S99ImmFin(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_035.S99ImmFinColumn), Me.dt740_035.S99ImmFinColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S100Rimanenze() As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_035.S100RimanenzeColumn), Me.dt740_035.S100RimanenzeColumn.ColumnName, False)
            End Get
            Set(value As Int64)
                SetField(Of Int64)(Me(Me.dt740_035.S100RimanenzeColumn), value, Me.dt740_035.S100RimanenzeColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S100Rimanenze(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_035.S100RimanenzeColumn), Me.dt740_035.S100RimanenzeColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S101CrClienti() As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_035.S101CrClientiColumn), Me.dt740_035.S101CrClientiColumn.ColumnName, False)
            End Get
            Set(value As Int64)
                SetField(Of Int64)(Me(Me.dt740_035.S101CrClientiColumn), value, Me.dt740_035.S101CrClientiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S101CrClienti(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_035.S101CrClientiColumn), Me.dt740_035.S101CrClientiColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S102AltriCred() As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_035.S102AltriCredColumn), Me.dt740_035.S102AltriCredColumn.ColumnName, False)
            End Get
            Set(value As Int64)
                SetField(Of Int64)(Me(Me.dt740_035.S102AltriCredColumn), value, Me.dt740_035.S102AltriCredColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S102AltriCred(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_035.S102AltriCredColumn), Me.dt740_035.S102AltriCredColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S103AttFinNoImm() As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_035.S103AttFinNoImmColumn), Me.dt740_035.S103AttFinNoImmColumn.ColumnName, False)
            End Get
            Set(value As Int64)
                SetField(Of Int64)(Me(Me.dt740_035.S103AttFinNoImmColumn), value, Me.dt740_035.S103AttFinNoImmColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S103AttFinNoImm(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_035.S103AttFinNoImmColumn), Me.dt740_035.S103AttFinNoImmColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S104DispLiq() As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_035.S104DispLiqColumn), Me.dt740_035.S104DispLiqColumn.ColumnName, False)
            End Get
            Set(value As Int64)
                SetField(Of Int64)(Me(Me.dt740_035.S104DispLiqColumn), value, Me.dt740_035.S104DispLiqColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S104DispLiq(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_035.S104DispLiqColumn), Me.dt740_035.S104DispLiqColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S105RatRiscAtt() As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_035.S105RatRiscAttColumn), Me.dt740_035.S105RatRiscAttColumn.ColumnName, False)
            End Get
            Set(value As Int64)
                SetField(Of Int64)(Me(Me.dt740_035.S105RatRiscAttColumn), value, Me.dt740_035.S105RatRiscAttColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S105RatRiscAtt(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_035.S105RatRiscAttColumn), Me.dt740_035.S105RatRiscAttColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S106TotAttivo_Flag() As Int16
            Get
                Return GetFieldShort(Me(Me.dt740_035.S106TotAttivo_FlagColumn), Me.dt740_035.S106TotAttivo_FlagColumn.ColumnName)
            End Get
            Set(value As Int16)
                SetField(Of Int16)(Me(Me.dt740_035.S106TotAttivo_FlagColumn), value, Me.dt740_035.S106TotAttivo_FlagColumn.ColumnName)
            End Set
        End Property

        Public Property S106TotAttivo() As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_035.S106TotAttivoColumn), Me.dt740_035.S106TotAttivoColumn.ColumnName, False)
            End Get
            Set(value As Int64)
                SetField(Of Int64)(Me(Me.dt740_035.S106TotAttivoColumn), value, Me.dt740_035.S106TotAttivoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S106TotAttivo(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_035.S106TotAttivoColumn), Me.dt740_035.S106TotAttivoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property PNDaContab() As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_035.PNDaContabColumn), Me.dt740_035.PNDaContabColumn.ColumnName, False)
            End Get
            Set(value As Int64)
                SetField(Of Int64)(Me(Me.dt740_035.PNDaContabColumn), value, Me.dt740_035.PNDaContabColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PNDaContab(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_035.PNDaContabColumn), Me.dt740_035.PNDaContabColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property DiffArrotondamento() As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_035.DiffArrotondamentoColumn), Me.dt740_035.DiffArrotondamentoColumn.ColumnName, False)
            End Get
            Set(value As Int64)
                SetField(Of Int64)(Me(Me.dt740_035.DiffArrotondamentoColumn), value, Me.dt740_035.DiffArrotondamentoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property DiffArrotondamento(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_035.DiffArrotondamentoColumn), Me.dt740_035.DiffArrotondamentoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S107_c1PNIniz() As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_035.S107_c1PNInizColumn), Me.dt740_035.S107_c1PNInizColumn.ColumnName, False)
            End Get
            Set(value As Int64)
                SetField(Of Int64)(Me(Me.dt740_035.S107_c1PNInizColumn), value, Me.dt740_035.S107_c1PNInizColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S107_c1PNIniz(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_035.S107_c1PNInizColumn), Me.dt740_035.S107_c1PNInizColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S107_c2PNTot() As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_035.S107_c2PNTotColumn), Me.dt740_035.S107_c2PNTotColumn.ColumnName, False)
            End Get
            Set(value As Int64)
                SetField(Of Int64)(Me(Me.dt740_035.S107_c2PNTotColumn), value, Me.dt740_035.S107_c2PNTotColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S107_c2PNTot(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_035.S107_c2PNTotColumn), Me.dt740_035.S107_c2PNTotColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S108FdoRisc() As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_035.S108FdoRiscColumn), Me.dt740_035.S108FdoRiscColumn.ColumnName, False)
            End Get
            Set(value As Int64)
                SetField(Of Int64)(Me(Me.dt740_035.S108FdoRiscColumn), value, Me.dt740_035.S108FdoRiscColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S108FdoRisc(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_035.S108FdoRiscColumn), Me.dt740_035.S108FdoRiscColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S109TFR() As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_035.S109TFRColumn), Me.dt740_035.S109TFRColumn.ColumnName, False)
            End Get
            Set(value As Int64)
                SetField(Of Int64)(Me(Me.dt740_035.S109TFRColumn), value, Me.dt740_035.S109TFRColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S109TFR(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_035.S109TFRColumn), Me.dt740_035.S109TFRColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S110DebEntro12() As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_035.S110DebEntro12Column), Me.dt740_035.S110DebEntro12Column.ColumnName, False)
            End Get
            Set(value As Int64)
                SetField(Of Int64)(Me(Me.dt740_035.S110DebEntro12Column), value, Me.dt740_035.S110DebEntro12Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S110DebEntro12(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_035.S110DebEntro12Column), Me.dt740_035.S110DebEntro12Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S111DebOltre12() As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_035.S111DebOltre12Column), Me.dt740_035.S111DebOltre12Column.ColumnName, False)
            End Get
            Set(value As Int64)
                SetField(Of Int64)(Me(Me.dt740_035.S111DebOltre12Column), value, Me.dt740_035.S111DebOltre12Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S111DebOltre12(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_035.S111DebOltre12Column), Me.dt740_035.S111DebOltre12Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S112DebFor() As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_035.S112DebForColumn), Me.dt740_035.S112DebForColumn.ColumnName, False)
            End Get
            Set(value As Int64)
                SetField(Of Int64)(Me(Me.dt740_035.S112DebForColumn), value, Me.dt740_035.S112DebForColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S112DebFor(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_035.S112DebForColumn), Me.dt740_035.S112DebForColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S113AltriDeb() As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_035.S113AltriDebColumn), Me.dt740_035.S113AltriDebColumn.ColumnName, False)
            End Get
            Set(value As Int64)
                SetField(Of Int64)(Me(Me.dt740_035.S113AltriDebColumn), value, Me.dt740_035.S113AltriDebColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S113AltriDeb(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_035.S113AltriDebColumn), Me.dt740_035.S113AltriDebColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S114RatRiscPass() As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_035.S114RatRiscPassColumn), Me.dt740_035.S114RatRiscPassColumn.ColumnName, False)
            End Get
            Set(value As Int64)
                SetField(Of Int64)(Me(Me.dt740_035.S114RatRiscPassColumn), value, Me.dt740_035.S114RatRiscPassColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S114RatRiscPass(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_035.S114RatRiscPassColumn), Me.dt740_035.S114RatRiscPassColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
