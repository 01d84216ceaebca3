Partial Public Class ds740_072
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _740_072DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        Public ReadOnly Property Totale_DiffColumn() As DataColumn
            Get
                Return Me.dcTotale_Diff
            End Get
        End Property

        Public ReadOnly Property ErogLib_c2_FlagColumn() As DataColumn
            Get
                Return Me.dcErogLib_c2_Flag
            End Get
        End Property

        Public ReadOnly Property RicVendPrestColumn() As DataColumn
            Get
                Return Me.dcRicVendPrest
            End Get
        End Property

        Public ReadOnly Property AltriRicProvColumn() As DataColumn
            Get
                Return Me.dcAltriRicProv
            End Get
        End Property

        Public ReadOnly Property TotDettRicProvColumn() As DataColumn
            Get
                Return Me.dcTotDettRicProv
            End Get
        End Property

        Public ReadOnly Property SvalCredEsPrec_BilColumn() As DataColumn
            Get
                Return Me.dcSvalCredEsPrec_Bil
            End Get
        End Property

        Public ReadOnly Property SvalCredEsPrec_FisColumn() As DataColumn
            Get
                Return Me.dcSvalCredEsPrec_Fis
            End Get
        End Property

        Public ReadOnly Property SvalCredEsPrec_DiffColumn() As DataColumn
            Get
                Return Me.dcSvalCredEsPrec_Diff
            End Get
        End Property

        Public ReadOnly Property AccIndVarCred_DiffColumn() As DataColumn
            Get
                Return Me.dcAccIndVarCred_Diff
            End Get
        End Property

        Public ReadOnly Property PlusvDedCessAzColumn() As DataColumn
            Get
                Return Me.dcPlusvDedCessAz
            End Get
        End Property

        Public ReadOnly Property NumModZESColumn() As DataColumn
            Get
                Return Me.dcNumModZES
            End Get
        End Property

        Public ReadOnly Property RedditoCPB_25Column() As DataColumn
            Get
                Return Me.dcRedditoCPB_25
            End Get
        End Property

        Public ReadOnly Property FlagReddLordo_c2Column() As DataColumn
            Get
                Return Me.dcFlagReddLordo_c2
            End Get
        End Property

        Public ReadOnly Property FlagReddLordo_c2IresColumn() As DataColumn
            Get
                Return Me.dcFlagReddLordo_c2Ires
            End Get
        End Property

        Public ReadOnly Property AccettPropostaColumn() As DataColumn
            Get
                Return Me.dcAccettProposta
            End Get
        End Property

        Public ReadOnly Property TassReddConc_CalcColumn() As DataColumn
            Get
                Return Me.dcTassReddConc_Calc
            End Get
        End Property

        Public ReadOnly Property TassReddConc_ComboColumn() As DataColumn
            Get
                Return Me.dcTassReddConc_Combo
            End Get
        End Property

        Public ReadOnly Property P04RedditoColumn() As DataColumn
            Get
                Return Me.dcP04Reddito
            End Get
        End Property

        Public ReadOnly Property CP_ReddConcColumn() As DataColumn
            Get
                Return Me.dcCP_ReddConc
            End Get
        End Property

        Public ReadOnly Property CP_ReddAnteRettColumn() As DataColumn
            Get
                Return Me.dcCP_ReddAnteRett
            End Get
        End Property

        Public ReadOnly Property CP_TassReddConcColumn() As DataColumn
            Get
                Return Me.dcCP_TassReddConc
            End Get
        End Property

        Public ReadOnly Property SoggOutRegimeFColumn() As DataColumn
            Get
                Return Me.dcSoggOutRegimeF
            End Get
        End Property

        Public ReadOnly Property CP1_ReddConcColumn() As DataColumn
            Get
                Return Me.dcCP1_ReddConc
            End Get
        End Property

        Public ReadOnly Property CP1_ReddAnteCPBColumn() As DataColumn
            Get
                Return Me.dcCP1_ReddAnteCPB
            End Get
        End Property

        Public ReadOnly Property CP1_ImponibileColumn() As DataColumn
            Get
                Return Me.dcCP1_Imponibile
            End Get
        End Property

        Public ReadOnly Property CP1_IndiceISAColumn() As DataColumn
            Get
                Return Me.dcCP1_IndiceISA
            End Get
        End Property

        Public ReadOnly Property CP1_Aliquota_FlagColumn() As DataColumn
            Get
                Return Me.dcCP1_Aliquota_Flag
            End Get
        End Property

        Public ReadOnly Property CP1_AliquotaColumn() As DataColumn
            Get
                Return Me.dcCP1_Aliquota
            End Get
        End Property

        Public ReadOnly Property CP1_ImpostaColumn() As DataColumn
            Get
                Return Me.dcCP1_Imposta
            End Get
        End Property

        Public ReadOnly Property CP1_Imposta31Column() As DataColumn
            Get
                Return Me.dcCP1_Imposta31
            End Get
        End Property

        Public ReadOnly Property NumModImpSostColumn() As DataColumn
            Get
                Return Me.dcNumModImpSost
            End Get
        End Property

        Public ReadOnly Property TotImpostaColumn() As DataColumn
            Get
                Return Me.dcTotImposta
            End Get
        End Property

        Public ReadOnly Property CalcCP6_PlusvColumn() As DataColumn
            Get
                Return Me.dcCalcCP6_Plusv
            End Get
        End Property

        Public ReadOnly Property CP6_PlusvColumn() As DataColumn
            Get
                Return Me.dcCP6_Plusv
            End Get
        End Property

        Public ReadOnly Property CalcCP6_SopAttiveColumn() As DataColumn
            Get
                Return Me.dcCalcCP6_SopAttive
            End Get
        End Property

        Public ReadOnly Property CP6_SopAttiveColumn() As DataColumn
            Get
                Return Me.dcCP6_SopAttive
            End Get
        End Property

        Public ReadOnly Property CalcCP6_ReddPartecColumn() As DataColumn
            Get
                Return Me.dcCalcCP6_ReddPartec
            End Get
        End Property

        Public ReadOnly Property CP6_ReddPartecColumn() As DataColumn
            Get
                Return Me.dcCP6_ReddPartec
            End Get
        End Property

        Public ReadOnly Property CalcCP6_UtiliDistrColumn() As DataColumn
            Get
                Return Me.dcCalcCP6_UtiliDistr
            End Get
        End Property

        Public ReadOnly Property CP6_UtiliDistrColumn() As DataColumn
            Get
                Return Me.dcCP6_UtiliDistr
            End Get
        End Property

        Public ReadOnly Property CalcCP6_MinusColumn() As DataColumn
            Get
                Return Me.dcCalcCP6_Minus
            End Get
        End Property

        Public ReadOnly Property CP6_MinusColumn() As DataColumn
            Get
                Return Me.dcCP6_Minus
            End Get
        End Property

        Public ReadOnly Property CalcCP6_SopPassiveColumn() As DataColumn
            Get
                Return Me.dcCalcCP6_SopPassive
            End Get
        End Property

        Public ReadOnly Property CP6_SopPassiveColumn() As DataColumn
            Get
                Return Me.dcCP6_SopPassive
            End Get
        End Property

        Public ReadOnly Property CalcCP6_PerdCredColumn() As DataColumn
            Get
                Return Me.dcCalcCP6_PerdCred
            End Get
        End Property

        Public ReadOnly Property CP6_PerdCredColumn() As DataColumn
            Get
                Return Me.dcCP6_PerdCred
            End Get
        End Property

        Public ReadOnly Property CalcCP6_PerdPartecColumn() As DataColumn
            Get
                Return Me.dcCalcCP6_PerdPartec
            End Get
        End Property

        Public ReadOnly Property CP6_PerdPartecColumn() As DataColumn
            Get
                Return Me.dcCP6_PerdPartec
            End Get
        End Property

        Public ReadOnly Property CP7_ReddConcColumn() As DataColumn
            Get
                Return Me.dcCP7_ReddConc
            End Get
        End Property

        Public ReadOnly Property CP7_VariazColumn() As DataColumn
            Get
                Return Me.dcCP7_Variaz
            End Get
        End Property

        Public ReadOnly Property CalcCP7_ReddMinColumn() As DataColumn
            Get
                Return Me.dcCalcCP7_ReddMin
            End Get
        End Property

        Public ReadOnly Property CP7_ReddMinColumn() As DataColumn
            Get
                Return Me.dcCP7_ReddMin
            End Get
        End Property

        Public ReadOnly Property CP7_SogliaCPBColumn() As DataColumn
            Get
                Return Me.dcCP7_SogliaCPB
            End Get
        End Property

        Public ReadOnly Property CP7_ReddConcRettColumn() As DataColumn
            Get
                Return Me.dcCP7_ReddConcRett
            End Get
        End Property

        Public ReadOnly Property CP7_PerdNoCompColumn() As DataColumn
            Get
                Return Me.dcCP7_PerdNoComp
            End Get
        End Property

        Public ReadOnly Property CP11_CessazioneColumn() As DataColumn
            Get
                Return Me.dcCP11_Cessazione
            End Get
        End Property

        Public ReadOnly Property CP11_DecadenzaColumn() As DataColumn
            Get
                Return Me.dcCP11_Decadenza
            End Get
        End Property

        Public ReadOnly Property CP11_AnnoColumn() As DataColumn
            Get
                Return Me.dcCP11_Anno
            End Get
        End Property

        Public ReadOnly Property TotRettPlusvColumn() As DataColumn
            Get
                Return Me.dcTotRettPlusv
            End Get
        End Property

        Public ReadOnly Property TotRettSopravvAttColumn() As DataColumn
            Get
                Return Me.dcTotRettSopravvAtt
            End Get
        End Property

        Public ReadOnly Property TotRettMinusvColumn() As DataColumn
            Get
                Return Me.dcTotRettMinusv
            End Get
        End Property

        Public ReadOnly Property TotRettSopravvPassColumn() As DataColumn
            Get
                Return Me.dcTotRettSopravvPass
            End Get
        End Property

        Public ReadOnly Property TotRettPerdCredColumn() As DataColumn
            Get
                Return Me.dcTotRettPerdCred
            End Get
        End Property

        Public ReadOnly Property RedditoCPB25Column() As DataColumn
            Get
                Return Me.dcRedditoCPB25
            End Get
        End Property

        Public ReadOnly Property RedditoCPB_26Column() As DataColumn
            Get
                Return Me.dcRedditoCPB_26
            End Get
        End Property

        Public ReadOnly Property Sys_NumArcColumn() As DataColumn
            Get
                Return Me.dcSys_NumArc
            End Get
        End Property

        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property

        Public ReadOnly Property Sys_NumDicColumn() As DataColumn
            Get
                Return Me.dcSys_NumDic
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public Overloads ReadOnly Property Item(ByVal index As Integer) As _740_072Row
            Get
                Return DirectCast(Me.Rows(index), _740_072Row)
            End Get
        End Property

        Public Overrides Function Clone() As DataTable
            Dim dt As _740_072DataTable = DirectCast(MyBase.Clone, _740_072DataTable)
            dt.InitVars()

            Return dt
        End Function

        Public Function New_740_072Row() As _740_072Row
            Return DirectCast(Me.NewRow, _740_072Row)
        End Function

        Public Sub Remove_740_072Row(ByVal row As _740_072Row)
            Me.Rows.Remove(row)
        End Sub

        Public Sub Add_740_072Row(ByVal row As _740_072Row)
            Me.Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _740_072Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_072Row)
        End Function

        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String) As _740_072Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_NumArc}), _740_072Row)
        End Function

    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class _740_072Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        Dim dt740_072 As _740_072DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.dt740_072 = DirectCast(Me.Table, _740_072DataTable)
        End Sub

        Public Property FLAG() As String
            Get
                Return GetFieldString(Me(Me.dt740_072.FLAGColumn), Me.dt740_072.FLAGColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt740_072.FLAGColumn), value, Me.dt740_072.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return GetFieldString(Me(Me.dt740_072.DatVarColumn), Me.dt740_072.DatVarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt740_072.DatVarColumn), value, Me.dt740_072.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return GetFieldString(Me(Me.dt740_072.OraVarColumn), Me.dt740_072.OraVarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt740_072.OraVarColumn), value, Me.dt740_072.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Me(Me.dt740_072.FlagEditColumn), Me.dt740_072.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt740_072.FlagEditColumn), value, Me.dt740_072.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadre() As String
            Get
                Return GetFieldString(Me(Me.dt740_072.ChiavePadreColumn), Me.dt740_072.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt740_072.ChiavePadreColumn), value, Me.dt740_072.ChiavePadreColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(Me(Me.dt740_072.ChiaveCustomColumn), Me.dt740_072.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt740_072.ChiaveCustomColumn), value, Me.dt740_072.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property Provenienza() As Short
            Get
                Return GetFieldShort(Me(Me.dt740_072.ProvenienzaColumn), Me.dt740_072.ProvenienzaColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(Me.dt740_072.ProvenienzaColumn), value, Me.dt740_072.ProvenienzaColumn.ColumnName)
            End Set
        End Property

        Public Property ForzaQuadro() As String
            Get
                Return GetFieldString(Me(Me.dt740_072.ForzaQuadroColumn), Me.dt740_072.ForzaQuadroColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt740_072.ForzaQuadroColumn), value, Me.dt740_072.ForzaQuadroColumn.ColumnName)
            End Set
        End Property

        Public Property QuadroChiuso() As String
            Get
                Return GetFieldString(Me(Me.dt740_072.QuadroChiusoColumn), Me.dt740_072.QuadroChiusoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt740_072.QuadroChiusoColumn), value, Me.dt740_072.QuadroChiusoColumn.ColumnName)
            End Set
        End Property

        Public Property Calc_F() As Short
            Get
                Return GetFieldShort(Me(Me.dt740_072.Calc_FColumn), Me.dt740_072.Calc_FColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                If Not "0|1".Contains(value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_F della tabella 740_072", value.ToString))
                Else
                    SetField(Me(Me.dt740_072.Calc_FColumn), value, Me.dt740_072.Calc_FColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property F1Codif() As String
            Get
                Return GetFieldString(Me(Me.dt740_072.F1CodifColumn), Me.dt740_072.F1CodifColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt740_072.F1CodifColumn), value, Me.dt740_072.F1CodifColumn.ColumnName)
            End Set
        End Property

        Public Property F1DesAt() As String
            Get
                Return GetFieldString(Me(Me.dt740_072.F1DesAtColumn), Me.dt740_072.F1DesAtColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt740_072.F1DesAtColumn), value, Me.dt740_072.F1DesAtColumn.ColumnName)
            End Set
        End Property

        Public Property CausaEsclStudi() As Short
            Get
                Return GetFieldShort(Me(Me.dt740_072.CausaEsclStudiColumn), Me.dt740_072.CausaEsclStudiColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                If Not "0|1|2|3|4|5|6|7|14".Contains(value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CausaEsclStudi della tabella 740_072", value.ToString))
                Else
                    SetField(Me(Me.dt740_072.CausaEsclStudiColumn), value, Me.dt740_072.CausaEsclStudiColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property IndAt() As String
            Get
                Return GetFieldString(Me(Me.dt740_072.IndAtColumn), Me.dt740_072.IndAtColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt740_072.IndAtColumn), value, Me.dt740_072.IndAtColumn.ColumnName)
            End Set
        End Property

        Public Property CodCom() As String
            Get
                Return GetFieldString(Me(Me.dt740_072.CodComColumn), Me.dt740_072.CodComColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt740_072.CodComColumn), value, Me.dt740_072.CodComColumn.ColumnName)
            End Set
        End Property

        Public Property ComAt() As String
            Get
                Return GetFieldString(Me(Me.dt740_072.ComAtColumn), Me.dt740_072.ComAtColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt740_072.ComAtColumn), value, Me.dt740_072.ComAtColumn.ColumnName)
            End Set
        End Property

        Public Property CapAt() As String
            Get
                Return GetFieldString(Me(Me.dt740_072.CapAtColumn), Me.dt740_072.CapAtColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt740_072.CapAtColumn), value, Me.dt740_072.CapAtColumn.ColumnName)
            End Set
        End Property

        Public Property ProAt() As String
            Get
                Return GetFieldString(Me(Me.dt740_072.ProAtColumn), Me.dt740_072.ProAtColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt740_072.ProAtColumn), value, Me.dt740_072.ProAtColumn.ColumnName)
            End Set
        End Property

        Public Property CodAteco() As String
            Get
                Return GetFieldString(Me(Me.dt740_072.CodAtecoColumn), Me.dt740_072.CodAtecoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt740_072.CodAtecoColumn), value, Me.dt740_072.CodAtecoColumn.ColumnName)
            End Set
        End Property

        Public Property DesAteco() As String
            Get
                Return GetFieldString(Me(Me.dt740_072.DesAtecoColumn), Me.dt740_072.DesAtecoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt740_072.DesAtecoColumn), value, Me.dt740_072.DesAtecoColumn.ColumnName)
            End Set
        End Property

        Public Property DatCessAtt() As String
            Get
                Return GetFieldString(Me(Me.dt740_072.DatCessAttColumn), Me.dt740_072.DatCessAttColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt740_072.DatCessAttColumn), value, Me.dt740_072.DatCessAttColumn.ColumnName)
            End Set
        End Property

        Public Property ImpScritCont() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_072.ImpScritContColumn), Me.dt740_072.ImpScritContColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt740_072.ImpScritContColumn), value, Me.dt740_072.ImpScritContColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpScritCont(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_072.ImpScritContColumn), Me.dt740_072.ImpScritContColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property NumModImpFam() As Short
            Get
                Return GetFieldShort(Me(Me.dt740_072.NumModImpFamColumn), Me.dt740_072.NumModImpFamColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(Me.dt740_072.NumModImpFamColumn), value, Me.dt740_072.NumModImpFamColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
