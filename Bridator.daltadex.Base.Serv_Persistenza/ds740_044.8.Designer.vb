Option Strict On

Partial Public Class ds740_044
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _740_044Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Public Property ConiugaleCPBc2() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_044.ConiugaleCPBc2Column), Me.dt740_044.ConiugaleCPBc2Column.ColumnName)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dt740_044.ConiugaleCPBc2Column), value,
                            Me.dt740_044.ConiugaleCPBc2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ConiugaleCPBc2(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_044.ConiugaleCPBc2Column), Me.dt740_044.ConiugaleCPBc2Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property ConiugaleCPBc3() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_044.ConiugaleCPBc3Column), Me.dt740_044.ConiugaleCPBc3Column.ColumnName)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dt740_044.ConiugaleCPBc3Column), value,
                            Me.dt740_044.ConiugaleCPBc3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ConiugaleCPBc3(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_044.ConiugaleCPBc3Column), Me.dt740_044.ConiugaleCPBc3Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property ConiugalePF() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_044.ConiugalePFColumn), Me.dt740_044.ConiugalePFColumn.ColumnName)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dt740_044.ConiugalePFColumn), value,
                            Me.dt740_044.ConiugalePFColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ConiugalePF(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_044.ConiugalePFColumn), Me.dt740_044.ConiugalePFColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property PlusvAziendaTit() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_044.PlusvAziendaTitColumn), Me.dt740_044.PlusvAziendaTitColumn.ColumnName)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dt740_044.PlusvAziendaTitColumn), value,
                            Me.dt740_044.PlusvAziendaTitColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PlusvAziendaTit(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_044.PlusvAziendaTitColumn), Me.dt740_044.PlusvAziendaTitColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Impatriati() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_044.ImpatriatiColumn),
                                            Me.dt740_044.ImpatriatiColumn.ColumnName)
            End Get
            Set(value As Short)
                If Not "0|1|2|4".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Impatriati della tabella {1}",
                                        value.ToString, "740_044"))
                Else
                    Me.SetField(Me(Me.dt740_044.ImpatriatiColumn), value,
                                Me.dt740_044.ImpatriatiColumn.ColumnName)
                End If
            End Set
        End Property
        Public Property ImprReddMin() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_044.ImprReddMinColumn), Me.dt740_044.ImprReddMinColumn.ColumnName)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dt740_044.ImprReddMinColumn), value,
                            Me.dt740_044.ImprReddMinColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImprReddMin(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_044.ImprReddMinColumn), Me.dt740_044.ImprReddMinColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property ImpPerdNoComp() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_044.ImpPerdNoCompColumn), Me.dt740_044.ImpPerdNoCompColumn.ColumnName)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dt740_044.ImpPerdNoCompColumn), value,
                            Me.dt740_044.ImpPerdNoCompColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpPerdNoComp(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_044.ImpPerdNoCompColumn), Me.dt740_044.ImpPerdNoCompColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property ReddEstero() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_044.ReddEsteroColumn), Me.dt740_044.ReddEsteroColumn.ColumnName)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dt740_044.ReddEsteroColumn), value,
                            Me.dt740_044.ReddEsteroColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ReddEstero(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_044.ReddEsteroColumn), Me.dt740_044.ReddEsteroColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property ReddEsodati() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_044.ReddEsodatiColumn), Me.dt740_044.ReddEsodatiColumn.ColumnName)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dt740_044.ReddEsodatiColumn), value,
                            Me.dt740_044.ReddEsodatiColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ReddEsodati(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_044.ReddEsodatiColumn), Me.dt740_044.ReddEsodatiColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property FlagPerdPiena() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_044.FlagPerdPienaColumn),
                                             Me.dt740_044.FlagPerdPienaColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(Me.dt740_044.FlagPerdPienaColumn), value,
                            Me.dt740_044.FlagPerdPienaColumn.ColumnName)
            End Set
        End Property
        Public Property ReddImprPF() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_044.ReddImprPFColumn), Me.dt740_044.ReddImprPFColumn.ColumnName)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dt740_044.ReddImprPFColumn), value,
                            Me.dt740_044.ReddImprPFColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ReddImprPF(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_044.ReddImprPFColumn), Me.dt740_044.ReddImprPFColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property PerditeAnno() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_044.PerditeAnnoColumn), Me.dt740_044.PerditeAnnoColumn.ColumnName)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dt740_044.PerditeAnnoColumn), value,
                            Me.dt740_044.PerditeAnnoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PerditeAnno(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_044.PerditeAnnoColumn), Me.dt740_044.PerditeAnnoColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property PerditeComp_c2() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_044.PerditeComp_c2Column), Me.dt740_044.PerditeComp_c2Column.ColumnName)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dt740_044.PerditeComp_c2Column), value,
                            Me.dt740_044.PerditeComp_c2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PerditeComp_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_044.PerditeComp_c2Column), Me.dt740_044.PerditeComp_c2Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property PerditeComp_c3() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_044.PerditeComp_c3Column), Me.dt740_044.PerditeComp_c3Column.ColumnName)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dt740_044.PerditeComp_c3Column), value,
                            Me.dt740_044.PerditeComp_c3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PerditeComp_c3(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_044.PerditeComp_c3Column), Me.dt740_044.PerditeComp_c3Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property PerditeComp_c4() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_044.PerditeComp_c4Column), Me.dt740_044.PerditeComp_c4Column.ColumnName)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dt740_044.PerditeComp_c4Column), value,
                            Me.dt740_044.PerditeComp_c4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PerditeComp_c4(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_044.PerditeComp_c4Column), Me.dt740_044.PerditeComp_c4Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Reddito_ENC_PF() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_044.Reddito_ENC_PFColumn), Me.dt740_044.Reddito_ENC_PFColumn.ColumnName)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dt740_044.Reddito_ENC_PFColumn), value,
                            Me.dt740_044.Reddito_ENC_PFColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Reddito_ENC_PF(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_044.Reddito_ENC_PFColumn), Me.dt740_044.Reddito_ENC_PFColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property RitNonUtil_Flag() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_044.RitNonUtil_FlagColumn),
                                            Me.dt740_044.RitNonUtil_FlagColumn.ColumnName)
            End Get
            Set(value As Short)
                If Not "0|1".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna RitNonUtil_Flag della tabella {1}",
                                        value.ToString, "740_044"))
                Else
                    Me.SetField(Me(Me.dt740_044.RitNonUtil_FlagColumn), value,
                                Me.dt740_044.RitNonUtil_FlagColumn.ColumnName)
                End If
            End Set
        End Property
        Public Property RitNonUtil() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_044.RitNonUtilColumn), Me.dt740_044.RitNonUtilColumn.ColumnName)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dt740_044.RitNonUtilColumn), value,
                            Me.dt740_044.RitNonUtilColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RitNonUtil(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_044.RitNonUtilColumn), Me.dt740_044.RitNonUtilColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Filler01() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_044.Filler01Column), Me.dt740_044.Filler01Column.ColumnName)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dt740_044.Filler01Column), value,
                            Me.dt740_044.Filler01Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Filler01(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_044.Filler01Column), Me.dt740_044.Filler01Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Filler02() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_044.Filler02Column), Me.dt740_044.Filler02Column.ColumnName)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dt740_044.Filler02Column), value,
                            Me.dt740_044.Filler02Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Filler02(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_044.Filler02Column), Me.dt740_044.Filler02Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property FlagCredACEInn() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_044.FlagCredACEInnColumn),
                                            Me.dt740_044.FlagCredACEInnColumn.ColumnName)
            End Get
            Set(value As Short)
                Me.SetField(Me(Me.dt740_044.FlagCredACEInnColumn), value,
                            Me.dt740_044.FlagCredACEInnColumn.ColumnName)
            End Set
        End Property
        Public Property CredACEInn() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_044.CredACEInnColumn), Me.dt740_044.CredACEInnColumn.ColumnName)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dt740_044.CredACEInnColumn), value,
                            Me.dt740_044.CredACEInnColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CredACEInn(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_044.CredACEInnColumn), Me.dt740_044.CredACEInnColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property CredACEInnDiCui() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_044.CredACEInnDiCuiColumn), Me.dt740_044.CredACEInnDiCuiColumn.ColumnName)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dt740_044.CredACEInnDiCuiColumn), value,
                            Me.dt740_044.CredACEInnDiCuiColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CredACEInnDiCui(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_044.CredACEInnDiCuiColumn), Me.dt740_044.CredACEInnDiCuiColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property RecuperoZES() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_044.RecuperoZESColumn), Me.dt740_044.RecuperoZESColumn.ColumnName)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dt740_044.RecuperoZESColumn), value,
                            Me.dt740_044.RecuperoZESColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RecuperoZES(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_044.RecuperoZESColumn), Me.dt740_044.RecuperoZESColumn.ColumnName, bolNegative)
            End Get
        End Property
    End Class

End Class
