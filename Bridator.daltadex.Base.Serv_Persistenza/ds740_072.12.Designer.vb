Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_072
    Inherits DataSetBase
    Partial Public Class _740_072Row
        Inherits DataRowBase

        Public ReadOnly Property AccIndVarCred_Diff(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_072.AccIndVarCred_DiffColumn), Me.dt740_072.AccIndVarCred_DiffColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property PlusvDedCessAz() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_072.PlusvDedCessAzColumn), Me.dt740_072.PlusvDedCessAzColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Of Long)(Me.Item(Me.dt740_072.PlusvDedCessAzColumn), value, Me.dt740_072.PlusvDedCessAzColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PlusvDedCessAz(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_072.PlusvDedCessAzColumn), Me.dt740_072.PlusvDedCessAzColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property NumModZES() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt740_072.NumModZESColumn), Me.dt740_072.NumModZESColumn.ColumnName)
            End Get
            Set(value As Short)
                Me.SetField(Of Short)(Me.Item(Me.dt740_072.NumModZESColumn), value, Me.dt740_072.NumModZESColumn.ColumnName)
            End Set
        End Property

        Public Property RedditoCPB_25() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_072.RedditoCPB_25Column), Me.dt740_072.RedditoCPB_25Column.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Of String)(Me.Item(Me.dt740_072.RedditoCPB_25Column), value, Me.dt740_072.RedditoCPB_25Column.ColumnName)
            End Set
        End Property

        Public Property FlagReddLordo_c2() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt740_072.FlagReddLordo_c2Column), Me.dt740_072.FlagReddLordo_c2Column.ColumnName)
            End Get
            Set(value As Short)
                Me.SetField(Of Short)(Me.Item(Me.dt740_072.FlagReddLordo_c2Column), value, Me.dt740_072.FlagReddLordo_c2Column.ColumnName)
            End Set
        End Property

        Public Property FlagReddLordo_c2Ires() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt740_072.FlagReddLordo_c2IresColumn), Me.dt740_072.FlagReddLordo_c2IresColumn.ColumnName)
            End Get
            Set(value As Short)
                Me.SetField(Of Short)(Me.Item(Me.dt740_072.FlagReddLordo_c2IresColumn), value, Me.dt740_072.FlagReddLordo_c2IresColumn.ColumnName)
            End Set
        End Property

        Public Property AccettProposta() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_072.AccettPropostaColumn), Me.dt740_072.AccettPropostaColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Of String)(Me.Item(Me.dt740_072.AccettPropostaColumn), value, Me.dt740_072.AccettPropostaColumn.ColumnName)
            End Set
        End Property

        Public Property TassReddConc_Calc() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt740_072.TassReddConc_CalcColumn), Me.dt740_072.TassReddConc_CalcColumn.ColumnName)
            End Get
            Set(value As Short)
                Me.SetField(Of Short)(Me.Item(Me.dt740_072.TassReddConc_CalcColumn), value, Me.dt740_072.TassReddConc_CalcColumn.ColumnName)
            End Set
        End Property

        Public Property TassReddConc_Combo() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt740_072.TassReddConc_ComboColumn), Me.dt740_072.TassReddConc_ComboColumn.ColumnName)
            End Get
            Set(value As Short)
                If Not "0|1|2".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TassReddConc_Combo della tabella 740_072", value.ToString))
                Else
                    Me.SetField(Of Short)(Me.Item(Me.dt740_072.TassReddConc_ComboColumn), value, Me.dt740_072.TassReddConc_ComboColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property P04Reddito() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_072.P04RedditoColumn), Me.dt740_072.P04RedditoColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Of Long)(Me.Item(Me.dt740_072.P04RedditoColumn), value, Me.dt740_072.P04RedditoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P04Reddito(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_072.P04RedditoColumn), Me.dt740_072.P04RedditoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CP_ReddConc() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_072.CP_ReddConcColumn), Me.dt740_072.CP_ReddConcColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                Me.SetField(Of Decimal)(Me.Item(Me.dt740_072.CP_ReddConcColumn), value, Me.dt740_072.CP_ReddConcColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CP_ReddConc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_072.CP_ReddConcColumn), Me.dt740_072.CP_ReddConcColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CP_ReddAnteRett() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_072.CP_ReddAnteRettColumn), Me.dt740_072.CP_ReddAnteRettColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                Me.SetField(Of Decimal)(Me.Item(Me.dt740_072.CP_ReddAnteRettColumn), value, Me.dt740_072.CP_ReddAnteRettColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CP_ReddAnteRett(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_072.CP_ReddAnteRettColumn), Me.dt740_072.CP_ReddAnteRettColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CP_TassReddConc() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt740_072.CP_TassReddConcColumn), Me.dt740_072.CP_TassReddConcColumn.ColumnName)
            End Get
            Set(value As Short)
                If Not "0|1|2".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CP_TassReddConc della tabella 740_072", value.ToString))
                Else
                    Me.SetField(Of Short)(Me.Item(Me.dt740_072.CP_TassReddConcColumn), value, Me.dt740_072.CP_TassReddConcColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property SoggOutRegimeF() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_072.SoggOutRegimeFColumn), Me.dt740_072.SoggOutRegimeFColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Of String)(Me.Item(Me.dt740_072.SoggOutRegimeFColumn), value, Me.dt740_072.SoggOutRegimeFColumn.ColumnName)
            End Set
        End Property

        Public Property CP1_ReddConc() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_072.CP1_ReddConcColumn), Me.dt740_072.CP1_ReddConcColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Of Long)(Me.Item(Me.dt740_072.CP1_ReddConcColumn), value, Me.dt740_072.CP1_ReddConcColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CP1_ReddConc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_072.CP1_ReddConcColumn), Me.dt740_072.CP1_ReddConcColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CP1_ReddAnteCPB() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_072.CP1_ReddAnteCPBColumn), Me.dt740_072.CP1_ReddAnteCPBColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Of Long)(Me.Item(Me.dt740_072.CP1_ReddAnteCPBColumn), value, Me.dt740_072.CP1_ReddAnteCPBColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CP1_ReddAnteCPB(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_072.CP1_ReddAnteCPBColumn), Me.dt740_072.CP1_ReddAnteCPBColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CP1_Imponibile() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_072.CP1_ImponibileColumn), Me.dt740_072.CP1_ImponibileColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Of Long)(Me.Item(Me.dt740_072.CP1_ImponibileColumn), value, Me.dt740_072.CP1_ImponibileColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CP1_Imponibile(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_072.CP1_ImponibileColumn), Me.dt740_072.CP1_ImponibileColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CP1_IndiceISA() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_072.CP1_IndiceISAColumn), Me.dt740_072.CP1_IndiceISAColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                Me.SetField(Of Decimal)(Me.Item(Me.dt740_072.CP1_IndiceISAColumn), value, Me.dt740_072.CP1_IndiceISAColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CP1_IndiceISA(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_072.CP1_IndiceISAColumn), Me.dt740_072.CP1_IndiceISAColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CP1_Aliquota_Flag() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt740_072.CP1_Aliquota_FlagColumn), Me.dt740_072.CP1_Aliquota_FlagColumn.ColumnName)
            End Get
            Set(value As Short)
                Me.SetField(Of Short)(Me.Item(Me.dt740_072.CP1_Aliquota_FlagColumn), value, Me.dt740_072.CP1_Aliquota_FlagColumn.ColumnName)
            End Set
        End Property

        Public Property CP1_Aliquota() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt740_072.CP1_AliquotaColumn), Me.dt740_072.CP1_AliquotaColumn.ColumnName)
            End Get
            Set(value As Short)
                If Not "0|1|2|3|4|5".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CP1_Aliquota della tabella 740_072", value.ToString))
                Else
                    Me.SetField(Of Short)(Me.Item(Me.dt740_072.CP1_AliquotaColumn), value, Me.dt740_072.CP1_AliquotaColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property CP1_Imposta() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_072.CP1_ImpostaColumn), Me.dt740_072.CP1_ImpostaColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Of Long)(Me.Item(Me.dt740_072.CP1_ImpostaColumn), value, Me.dt740_072.CP1_ImpostaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CP1_Imposta(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_072.CP1_ImpostaColumn), Me.dt740_072.CP1_ImpostaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CP1_Imposta31() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_072.CP1_Imposta31Column), Me.dt740_072.CP1_Imposta31Column.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Of Long)(Me.Item(Me.dt740_072.CP1_Imposta31Column), value, Me.dt740_072.CP1_Imposta31Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CP1_Imposta31(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_072.CP1_Imposta31Column), Me.dt740_072.CP1_Imposta31Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property NumModImpSost() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt740_072.NumModImpSostColumn), Me.dt740_072.NumModImpSostColumn.ColumnName)
            End Get
            Set(value As Short)
                Me.SetField(Of Short)(Me.Item(Me.dt740_072.NumModImpSostColumn), value, Me.dt740_072.NumModImpSostColumn.ColumnName)
            End Set
        End Property

        Public Property TotImposta() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_072.TotImpostaColumn), Me.dt740_072.TotImpostaColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Of Long)(Me.Item(Me.dt740_072.TotImpostaColumn), value, Me.dt740_072.TotImpostaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotImposta(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_072.TotImpostaColumn), Me.dt740_072.TotImpostaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CalcCP6_Plusv() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt740_072.CalcCP6_PlusvColumn), Me.dt740_072.CalcCP6_PlusvColumn.ColumnName)
            End Get
            Set(value As Short)
                Me.SetField(Of Short)(Me.Item(Me.dt740_072.CalcCP6_PlusvColumn), value, Me.dt740_072.CalcCP6_PlusvColumn.ColumnName)
            End Set
        End Property

        Public Property CP6_Plusv() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_072.CP6_PlusvColumn), Me.dt740_072.CP6_PlusvColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Of Long)(Me.Item(Me.dt740_072.CP6_PlusvColumn), value, Me.dt740_072.CP6_PlusvColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CP6_Plusv(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_072.CP6_PlusvColumn), Me.dt740_072.CP6_PlusvColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CalcCP6_SopAttive() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt740_072.CalcCP6_SopAttiveColumn), Me.dt740_072.CalcCP6_SopAttiveColumn.ColumnName)
            End Get
            Set(value As Short)
                Me.SetField(Of Short)(Me.Item(Me.dt740_072.CalcCP6_SopAttiveColumn), value, Me.dt740_072.CalcCP6_SopAttiveColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
