Option Strict Off
Option Explicit On

Partial Public Class dsAnagrafica740
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _740_001Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Private dt740_001 As _740_001DataTable

        Public Property PrgTipoDichRed() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_001.PrgTipoDichRedColumn), Me.dt740_001.PrgTipoDichRedColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dt740_001.PrgTipoDichRedColumn), Value, Me.dt740_001.PrgTipoDichRedColumn.ColumnName)
            End Set
        End Property

        Public Property ReddIrap() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_001.ReddIrapColumn), Me.dt740_001.ReddIrapColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dt740_001.ReddIrapColumn), Value, Me.dt740_001.ReddIrapColumn.ColumnName)
            End Set
        End Property

        Public Property PrgTipoDichIrap() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_001.PrgTipoDichIrapColumn), Me.dt740_001.PrgTipoDichIrapColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dt740_001.PrgTipoDichIrapColumn), Value, Me.dt740_001.PrgTipoDichIrapColumn.ColumnName)
            End Set
        End Property

        Public Property TipoDichSemp770() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_001.TipoDichSemp770Column), Me.dt740_001.TipoDichSemp770Column.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dt740_001.TipoDichSemp770Column), Value, Me.dt740_001.TipoDichSemp770Column.ColumnName)
            End Set
        End Property

        Public Property CorrIntParz770() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_001.CorrIntParz770Column), Me.dt740_001.CorrIntParz770Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_001.CorrIntParz770Column), Value, Me.dt740_001.CorrIntParz770Column.ColumnName)
            End Set
        End Property

        Public Property TipoDichCNM() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_001.TipoDichCNMColumn), Me.dt740_001.TipoDichCNMColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dt740_001.TipoDichCNMColumn), Value, Me.dt740_001.TipoDichCNMColumn.ColumnName)
            End Set
        End Property

        Public Property ImpDal() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_001.ImpDalColumn), Me.dt740_001.ImpDalColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_001.ImpDalColumn), Value, Me.dt740_001.ImpDalColumn.ColumnName)
            End Set
        End Property

        Public Property ImpAl() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_001.ImpAlColumn), Me.dt740_001.ImpAlColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_001.ImpAlColumn), Value, Me.dt740_001.ImpAlColumn.ColumnName)
            End Set
        End Property

        Public Property Simulazione() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_001.SimulazioneColumn), Me.dt740_001.SimulazioneColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_001.SimulazioneColumn), Value, Me.dt740_001.SimulazioneColumn.ColumnName)
            End Set
        End Property

        Public Property PrgTipoDichCNM() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_001.PrgTipoDichCNMColumn), Me.dt740_001.PrgTipoDichCNMColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dt740_001.PrgTipoDichCNMColumn), Value, Me.dt740_001.PrgTipoDichCNMColumn.ColumnName)
            End Set
        End Property

        Public Property PrgForn2() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_001.PrgForn2Column), Me.dt740_001.PrgForn2Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_001.PrgForn2Column), Value, Me.dt740_001.PrgForn2Column.ColumnName)
            End Set
        End Property

        Public Property KEYCAF_852() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_001.KEYCAF_852Column), Me.dt740_001.KEYCAF_852Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_001.KEYCAF_852Column), Value, Me.dt740_001.KEYCAF_852Column.ColumnName)
            End Set
        End Property

        Public Property SatoLiq() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_001.SatoLiqColumn), Me.dt740_001.SatoLiqColumn.ColumnName)
            End Get
            Set
                If Value <> "" AndAlso Array.IndexOf(" |1|2|3|4|5|6".Split("|"c), Value) < 0 Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna SatoLiq della tabella 740_001", Value.ToString))
                    Exit Property
                End If
                Me.SetField(Of String)(Me(Me.dt740_001.SatoLiqColumn), Value, Me.dt740_001.SatoLiqColumn.ColumnName)
            End Set
        End Property

        Public Property VariazioneCodFis() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_001.VariazioneCodFisColumn), Me.dt740_001.VariazioneCodFisColumn.ColumnName)
            End Get
            Set
                If Not ("0|1".Contains(Value.ToString)) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna VariazioneCodFis della tabella 740_001", Value.ToString))
                    Exit Property
                End If
                Me.SetField(Of Short)(Me(Me.dt740_001.VariazioneCodFisColumn), Value, Me.dt740_001.VariazioneCodFisColumn.ColumnName)
            End Set
        End Property

        Public Property CodFis() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_001.CodFisColumn), Me.dt740_001.CodFisColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_001.CodFisColumn), Value, Me.dt740_001.CodFisColumn.ColumnName)
            End Set
        End Property

        Public Property ParIva() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_001.ParIvaColumn), Me.dt740_001.ParIvaColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_001.ParIvaColumn), Value, Me.dt740_001.ParIvaColumn.ColumnName)
            End Set
        End Property

        Public Property Cognome() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_001.CognomeColumn), Me.dt740_001.CognomeColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_001.CognomeColumn), Value, Me.dt740_001.CognomeColumn.ColumnName)
            End Set
        End Property

        Public Property Nome() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_001.NomeColumn), Me.dt740_001.NomeColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_001.NomeColumn), Value, Me.dt740_001.NomeColumn.ColumnName)
            End Set
        End Property

        Public Property Sesso() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_001.SessoColumn), Me.dt740_001.SessoColumn.ColumnName)
            End Get
            Set
                If Value <> "" AndAlso Array.IndexOf(" |M|F".Split("|"c), Value) < 0 Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Sesso della tabella 740_001", Value.ToString))
                    Exit Property
                End If
                Me.SetField(Of String)(Me(Me.dt740_001.SessoColumn), Value, Me.dt740_001.SessoColumn.ColumnName)
            End Set
        End Property

        Public Property DatNas() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_001.DatNasColumn), Me.dt740_001.DatNasColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_001.DatNasColumn), Value, Me.dt740_001.DatNasColumn.ColumnName)
            End Set
        End Property

        Public Property CodCom() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_001.CodComColumn), Me.dt740_001.CodComColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_001.CodComColumn), Value, Me.dt740_001.CodComColumn.ColumnName)
            End Set
        End Property

        Public Property ComNas() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_001.ComNasColumn), Me.dt740_001.ComNasColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_001.ComNasColumn), Value, Me.dt740_001.ComNasColumn.ColumnName)
            End Set
        End Property

        Public Property ProNas() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_001.ProNasColumn), Me.dt740_001.ProNasColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_001.ProNasColumn), Value, Me.dt740_001.ProNasColumn.ColumnName)
            End Set
        End Property

        Public Property ComRes() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_001.ComResColumn), Me.dt740_001.ComResColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_001.ComResColumn), Value, Me.dt740_001.ComResColumn.ColumnName)
            End Set
        End Property

        Public Property ProRes() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_001.ProResColumn), Me.dt740_001.ProResColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_001.ProResColumn), Value, Me.dt740_001.ProResColumn.ColumnName)
            End Set
        End Property

        Public Property CapRes() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_001.CapResColumn), Me.dt740_001.CapResColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_001.CapResColumn), Value, Me.dt740_001.CapResColumn.ColumnName)
            End Set
        End Property

        Public Property TipoRes() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_001.TipoResColumn), Me.dt740_001.TipoResColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_001.TipoResColumn), Value, Me.dt740_001.TipoResColumn.ColumnName)
            End Set
        End Property

        Public Property IndRes() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_001.IndResColumn), Me.dt740_001.IndResColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_001.IndResColumn), Value, Me.dt740_001.IndResColumn.ColumnName)
            End Set
        End Property

        Public Property NumCivRes() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_001.NumCivResColumn), Me.dt740_001.NumCivResColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_001.NumCivResColumn), Value, Me.dt740_001.NumCivResColumn.ColumnName)
            End Set
        End Property

        Public Property FrazRes() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_001.FrazResColumn), Me.dt740_001.FrazResColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_001.FrazResColumn), Value, Me.dt740_001.FrazResColumn.ColumnName)
            End Set
        End Property

        Public Property DatVarRes() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_001.DatVarResColumn), Me.dt740_001.DatVarResColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_001.DatVarResColumn), Value, Me.dt740_001.DatVarResColumn.ColumnName)
            End Set
        End Property

        Public Property VarCiv() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_001.VarCivColumn), Me.dt740_001.VarCivColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_001.VarCivColumn), Value, Me.dt740_001.VarCivColumn.ColumnName)
            End Set
        End Property

        Public Property StaCiv() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_001.StaCivColumn), Me.dt740_001.StaCivColumn.ColumnName)
            End Get
            Set
                If Value <> "" AndAlso Array.IndexOf(" |1|2|3|4|5|6|7|8".Split("|"c), Value) < 0 Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna StaCiv della tabella 740_001", Value.ToString))
                    Exit Property
                End If
                Me.SetField(Of String)(Me(Me.dt740_001.StaCivColumn), Value, Me.dt740_001.StaCivColumn.ColumnName)
            End Set
        End Property

        Public Property AccEred() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_001.AccEredColumn), Me.dt740_001.AccEredColumn.ColumnName)
            End Get
            Set
                If Value <> "" AndAlso Array.IndexOf(" |1|2".Split("|"c), Value) < 0 Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna AccEred della tabella 740_001", Value.ToString))
                    Exit Property
                End If
                Me.SetField(Of String)(Me(Me.dt740_001.AccEredColumn), Value, Me.dt740_001.AccEredColumn.ColumnName)
            End Set
        End Property

        Public Property LiqVol() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_001.LiqVolColumn), Me.dt740_001.LiqVolColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_001.LiqVolColumn), Value, Me.dt740_001.LiqVolColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
