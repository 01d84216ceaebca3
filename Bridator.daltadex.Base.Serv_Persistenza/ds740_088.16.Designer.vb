Partial Public Class ds740_088
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_088Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property LasR() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.LasRColumn), Me.dt740_088.LasRColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.LasRColumn), value, Me.dt740_088.LasRColumn.ColumnName)
            End Set
        End Property
        
        Public Property LasS() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.LasSColumn), Me.dt740_088.LasSColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.LasSColumn), value, Me.dt740_088.LasSColumn.ColumnName)
            End Set
        End Property
        
        Public Property LasT() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.LasTColumn), Me.dt740_088.LasTColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.LasTColumn), value, Me.dt740_088.LasTColumn.ColumnName)
            End Set
        End Property
        
        Public Property LasU() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.LasUColumn), Me.dt740_088.LasUColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.LasUColumn), value, Me.dt740_088.LasUColumn.ColumnName)
            End Set
        End Property
        
        Public Property LasW() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.LasWColumn), Me.dt740_088.LasWColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.LasWColumn), value, Me.dt740_088.LasWColumn.ColumnName)
            End Set
        End Property
        
        Public Property LasAC() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.LasACColumn), Me.dt740_088.LasACColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.LasACColumn), value, Me.dt740_088.LasACColumn.ColumnName)
            End Set
        End Property
        
        Public Property LasCE() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.LasCEColumn), Me.dt740_088.LasCEColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.LasCEColumn), value, Me.dt740_088.LasCEColumn.ColumnName)
            End Set
        End Property
        
        Public Property LasTR() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.LasTRColumn), Me.dt740_088.LasTRColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.LasTRColumn), value, Me.dt740_088.LasTRColumn.ColumnName)
            End Set
        End Property
        
        Public Property LasLM() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.LasLMColumn), Me.dt740_088.LasLMColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.LasLMColumn), value, Me.dt740_088.LasLMColumn.ColumnName)
            End Set
        End Property
        
        Public Property LasNR() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.LasNRColumn), Me.dt740_088.LasNRColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.LasNRColumn), value, Me.dt740_088.LasNRColumn.ColumnName)
            End Set
        End Property
        
        Public Property LasVO() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.LasVOColumn), Me.dt740_088.LasVOColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.LasVOColumn), value, Me.dt740_088.LasVOColumn.ColumnName)
            End Set
        End Property
        
        Public Property LasPerd() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.LasPerdColumn), Me.dt740_088.LasPerdColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.LasPerdColumn), value, Me.dt740_088.LasPerdColumn.ColumnName)
            End Set
        End Property
        
        Public Property LasUtiLM() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.LasUtiLMColumn), Me.dt740_088.LasUtiLMColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.LasUtiLMColumn), value, Me.dt740_088.LasUtiLMColumn.ColumnName)
            End Set
        End Property
        
        Public Property LasRiep() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.LasRiepColumn), Me.dt740_088.LasRiepColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.LasRiepColumn), value, Me.dt740_088.LasRiepColumn.ColumnName)
            End Set
        End Property
        
        Public Property LasAutocerti() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.LasAutocertiColumn), Me.dt740_088.LasAutocertiColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.LasAutocertiColumn), value, Me.dt740_088.LasAutocertiColumn.ColumnName)
            End Set
        End Property
        
        Public Property LasAutocertiFamil() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.LasAutocertiFamilColumn), Me.dt740_088.LasAutocertiFamilColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.LasAutocertiFamilColumn), value, Me.dt740_088.LasAutocertiFamilColumn.ColumnName)
            End Set
        End Property
        
        Public Property LasContrIVS() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.LasContrIVSColumn), Me.dt740_088.LasContrIVSColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.LasContrIVSColumn), value, Me.dt740_088.LasContrIVSColumn.ColumnName)
            End Set
        End Property
        
        Public Property LasStaUni() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.LasStaUniColumn), Me.dt740_088.LasStaUniColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.LasStaUniColumn), value, Me.dt740_088.LasStaUniColumn.ColumnName)
            End Set
        End Property
        
        Public Property Las_2_5_8() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.Las_2_5_8Column), Me.dt740_088.Las_2_5_8Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.Las_2_5_8Column), value, Me.dt740_088.Las_2_5_8Column.ColumnName)
            End Set
        End Property
        
        Public Property LasRiepSint() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.LasRiepSintColumn), Me.dt740_088.LasRiepSintColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.LasRiepSintColumn), value, Me.dt740_088.LasRiepSintColumn.ColumnName)
            End Set
        End Property
        
        Public Property LasProConv() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.LasProConvColumn), Me.dt740_088.LasProConvColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.LasProConvColumn), value, Me.dt740_088.LasProConvColumn.ColumnName)
            End Set
        End Property
        
        Public Property LasDettFabb() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.LasDettFabbColumn), Me.dt740_088.LasDettFabbColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.LasDettFabbColumn), value, Me.dt740_088.LasDettFabbColumn.ColumnName)
            End Set
        End Property
        
        Public Property InvioAvviso() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.InvioAvvisoColumn), Me.dt740_088.InvioAvvisoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.InvioAvvisoColumn), value, Me.dt740_088.InvioAvvisoColumn.ColumnName)
            End Set
        End Property
        
        Public Property RicezAvviso() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.RicezAvvisoColumn), Me.dt740_088.RicezAvvisoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.RicezAvvisoColumn), value, Me.dt740_088.RicezAvvisoColumn.ColumnName)
            End Set
        End Property
        
        Public Property VistoConf() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.VistoConfColumn), Me.dt740_088.VistoConfColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.VistoConfColumn), value, Me.dt740_088.VistoConfColumn.ColumnName)
            End Set
        End Property
        
        Public Property CerTrib() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.CerTribColumn), Me.dt740_088.CerTribColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.CerTribColumn), value, Me.dt740_088.CerTribColumn.ColumnName)
            End Set
        End Property
        
        Public Property ScritContab() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ScritContabColumn), Me.dt740_088.ScritContabColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.ScritContabColumn), value, Me.dt740_088.ScritContabColumn.ColumnName)
            End Set
        End Property
        
        Public Property DatPresenta() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.DatPresentaColumn), Me.dt740_088.DatPresentaColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.DatPresentaColumn), value, Me.dt740_088.DatPresentaColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumProtTel1() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.NumProtTel1Column), Me.dt740_088.NumProtTel1Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.NumProtTel1Column), value, Me.dt740_088.NumProtTel1Column.ColumnName)
            End Set
        End Property
        
        Public Property NumProtTel2() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.NumProtTel2Column), Me.dt740_088.NumProtTel2Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.NumProtTel2Column), value, Me.dt740_088.NumProtTel2Column.ColumnName)
            End Set
        End Property
        
        Public Property TipoPres() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.TipoPresColumn), Me.dt740_088.TipoPresColumn.ColumnName)
            End Get
            Set
                If ("0|1|2|3|5").Contains(Value.ToString()) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipoPres della tabella 740_088", Value.ToString))
                    Exit Property
                End If
                Me.SetField(Of Short)(Me(Me.dt740_088.TipoPresColumn), value, Me.dt740_088.TipoPresColumn.ColumnName)
            End Set
        End Property
        
        Public Property DicErr() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.DicErrColumn), Me.dt740_088.DicErrColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.DicErrColumn), value, Me.dt740_088.DicErrColumn.ColumnName)
            End Set
        End Property
        
        Public Property Annotazioni() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.AnnotazioniColumn), Me.dt740_088.AnnotazioniColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.AnnotazioniColumn), value, Me.dt740_088.AnnotazioniColumn.ColumnName)
            End Set
        End Property
        
        Public Property CalcCompRedditi() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.CalcCompRedditiColumn), Me.dt740_088.CalcCompRedditiColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dt740_088.CalcCompRedditiColumn), value, Me.dt740_088.CalcCompRedditiColumn.ColumnName)
            End Set
        End Property
        
        Public Property CompRedditi() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.CompRedditiColumn), Me.dt740_088.CompRedditiColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.CompRedditiColumn), value, Me.dt740_088.CompRedditiColumn.ColumnName)
            End Set
        End Property
        
        Public Property StRicevuta() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.StRicevutaColumn), Me.dt740_088.StRicevutaColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.StRicevutaColumn), value, Me.dt740_088.StRicevutaColumn.ColumnName)
            End Set
        End Property
        
        Public Property Messaggi() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.MessaggiColumn), Me.dt740_088.MessaggiColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dt740_088.MessaggiColumn), value, Me.dt740_088.MessaggiColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
