Partial Public Class ds740_088
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_088Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property ChkLst_UtiPerPreNo() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_UtiPerPreNoColumn), Me.dt740_088.ChkLst_UtiPerPreNoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.ChkLst_UtiPerPreNoColumn), value, Me.dt740_088.ChkLst_UtiPerPreNoColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_ContrPosYes() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_ContrPosYesColumn), Me.dt740_088.ChkLst_ContrPosYesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.ChkLst_ContrPosYesColumn), value, Me.dt740_088.ChkLst_ContrPosYesColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_ContrPosNo() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_ContrPosNoColumn), Me.dt740_088.ChkLst_ContrPosNoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.ChkLst_ContrPosNoColumn), value, Me.dt740_088.ChkLst_ContrPosNoColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_VistoConYes() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_VistoConYesColumn), Me.dt740_088.ChkLst_VistoConYesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.ChkLst_VistoConYesColumn), value, Me.dt740_088.ChkLst_VistoConYesColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_VistoConNo() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_VistoConNoColumn), Me.dt740_088.ChkLst_VistoConNoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.ChkLst_VistoConNoColumn), value, Me.dt740_088.ChkLst_VistoConNoColumn.ColumnName)
            End Set
        End Property
        
        Public Property DatChkLst_Redd() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.DatChkLst_ReddColumn), Me.dt740_088.DatChkLst_ReddColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.DatChkLst_ReddColumn), value, Me.dt740_088.DatChkLst_ReddColumn.ColumnName)
            End Set
        End Property
        
        Public Property FromPCH4() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.FromPCH4Column), Me.dt740_088.FromPCH4Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.FromPCH4Column), value, Me.dt740_088.FromPCH4Column.ColumnName)
            End Set
        End Property
        
        Public Property PresTardiva() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.PresTardivaColumn), Me.dt740_088.PresTardivaColumn.ColumnName)
            End Get
            Set
                If "0|1|2".Contains(value.ToString()) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna PresTardiva della tabella 740_088", value.ToString), MsgBoxStyle.OkOnly)
                Else
                    Me.SetField(Me(Me.dt740_088.PresTardivaColumn), value, Me.dt740_088.PresTardivaColumn.ColumnName)
                End If
            End Set
        End Property
        
        Public Property DatVarRXdaF24() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.DatVarRXdaF24Column), Me.dt740_088.DatVarRXdaF24Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.DatVarRXdaF24Column), value, Me.dt740_088.DatVarRXdaF24Column.ColumnName)
            End Set
        End Property
        
        Public Property OraVarRXdaF24() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.OraVarRXdaF24Column), Me.dt740_088.OraVarRXdaF24Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.OraVarRXdaF24Column), value, Me.dt740_088.OraVarRXdaF24Column.ColumnName)
            End Set
        End Property
        
        Public Property StatoMessaggiDIRCAM() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.StatoMessaggiDIRCAMColumn), Me.dt740_088.StatoMessaggiDIRCAMColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.StatoMessaggiDIRCAMColumn), value, Me.dt740_088.StatoMessaggiDIRCAMColumn.ColumnName)
            End Set
        End Property
        
        Public Property StatoMessaggiIMP() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.StatoMessaggiIMPColumn), Me.dt740_088.StatoMessaggiIMPColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.StatoMessaggiIMPColumn), value, Me.dt740_088.StatoMessaggiIMPColumn.ColumnName)
            End Set
        End Property
        
        Public Property StatoMessaggiANA() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.StatoMessaggiANAColumn), Me.dt740_088.StatoMessaggiANAColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.StatoMessaggiANAColumn), value, Me.dt740_088.StatoMessaggiANAColumn.ColumnName)
            End Set
        End Property
        
        Public Property StatoMessaggiRA() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.StatoMessaggiRAColumn), Me.dt740_088.StatoMessaggiRAColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.StatoMessaggiRAColumn), value, Me.dt740_088.StatoMessaggiRAColumn.ColumnName)
            End Set
        End Property
        
        Public Property StatoMessaggiRB() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.StatoMessaggiRBColumn), Me.dt740_088.StatoMessaggiRBColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.StatoMessaggiRBColumn), value, Me.dt740_088.StatoMessaggiRBColumn.ColumnName)
            End Set
        End Property
        
        Public Property StatoMessaggiRC() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.StatoMessaggiRCColumn), Me.dt740_088.StatoMessaggiRCColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.StatoMessaggiRCColumn), value, Me.dt740_088.StatoMessaggiRCColumn.ColumnName)
            End Set
        End Property
        
        Public Property StatoMessaggiRD() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.StatoMessaggiRDColumn), Me.dt740_088.StatoMessaggiRDColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.StatoMessaggiRDColumn), value, Me.dt740_088.StatoMessaggiRDColumn.ColumnName)
            End Set
        End Property
        
        Public Property StatoMessaggiRE() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.StatoMessaggiREColumn), Me.dt740_088.StatoMessaggiREColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.StatoMessaggiREColumn), value, Me.dt740_088.StatoMessaggiREColumn.ColumnName)
            End Set
        End Property
        
        Public Property StatoMessaggiRF() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.StatoMessaggiRFColumn), Me.dt740_088.StatoMessaggiRFColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.StatoMessaggiRFColumn), value, Me.dt740_088.StatoMessaggiRFColumn.ColumnName)
            End Set
        End Property
        
        Public Property StatoMessaggiRG() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.StatoMessaggiRGColumn), Me.dt740_088.StatoMessaggiRGColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.StatoMessaggiRGColumn), value, Me.dt740_088.StatoMessaggiRGColumn.ColumnName)
            End Set
        End Property
        
        Public Property StatoMessaggiRH() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.StatoMessaggiRHColumn), Me.dt740_088.StatoMessaggiRHColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.StatoMessaggiRHColumn), value, Me.dt740_088.StatoMessaggiRHColumn.ColumnName)
            End Set
        End Property
        
        Public Property StatoMessaggiRL() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.StatoMessaggiRLColumn), Me.dt740_088.StatoMessaggiRLColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.StatoMessaggiRLColumn), value, Me.dt740_088.StatoMessaggiRLColumn.ColumnName)
            End Set
        End Property
        
        Public Property StatoMessaggiRM() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.StatoMessaggiRMColumn), Me.dt740_088.StatoMessaggiRMColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.StatoMessaggiRMColumn), value, Me.dt740_088.StatoMessaggiRMColumn.ColumnName)
            End Set
        End Property
        
        Public Property StatoMessaggiRN() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.StatoMessaggiRNColumn), Me.dt740_088.StatoMessaggiRNColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.StatoMessaggiRNColumn), value, Me.dt740_088.StatoMessaggiRNColumn.ColumnName)
            End Set
        End Property
        
        Public Property StatoMessaggiRP() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.StatoMessaggiRPColumn), Me.dt740_088.StatoMessaggiRPColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.StatoMessaggiRPColumn), value, Me.dt740_088.StatoMessaggiRPColumn.ColumnName)
            End Set
        End Property
        
        Public Property StatoMessaggiRQ() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.StatoMessaggiRQColumn), Me.dt740_088.StatoMessaggiRQColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.StatoMessaggiRQColumn), value, Me.dt740_088.StatoMessaggiRQColumn.ColumnName)
            End Set
        End Property
        
        Public Property StatoMessaggiRR() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.StatoMessaggiRRColumn), Me.dt740_088.StatoMessaggiRRColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.StatoMessaggiRRColumn), value, Me.dt740_088.StatoMessaggiRRColumn.ColumnName)
            End Set
        End Property
        
        Public Property StatoMessaggiRT() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.StatoMessaggiRTColumn), Me.dt740_088.StatoMessaggiRTColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.StatoMessaggiRTColumn), value, Me.dt740_088.StatoMessaggiRTColumn.ColumnName)
            End Set
        End Property
        
        Public Property StatoMessaggiRU() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.StatoMessaggiRUColumn), Me.dt740_088.StatoMessaggiRUColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.StatoMessaggiRUColumn), value, Me.dt740_088.StatoMessaggiRUColumn.ColumnName)
            End Set
        End Property
        
        Public Property StatoMessaggiRW() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.StatoMessaggiRWColumn), Me.dt740_088.StatoMessaggiRWColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.StatoMessaggiRWColumn), value, Me.dt740_088.StatoMessaggiRWColumn.ColumnName)
            End Set
        End Property
        
        Public Property StatoMessaggiRX() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.StatoMessaggiRXColumn), Me.dt740_088.StatoMessaggiRXColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.StatoMessaggiRXColumn), value, Me.dt740_088.StatoMessaggiRXColumn.ColumnName)
            End Set
        End Property
        
        Public Property StatoMessaggiFAM() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.StatoMessaggiFAMColumn), Me.dt740_088.StatoMessaggiFAMColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.StatoMessaggiFAMColumn), value, Me.dt740_088.StatoMessaggiFAMColumn.ColumnName)
            End Set
        End Property
        
        Public Property StatoMessaggiRS() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.StatoMessaggiRSColumn), Me.dt740_088.StatoMessaggiRSColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.StatoMessaggiRSColumn), value, Me.dt740_088.StatoMessaggiRSColumn.ColumnName)
            End Set
        End Property
        
        Public Property StatoMessaggiIVS() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.StatoMessaggiIVSColumn), Me.dt740_088.StatoMessaggiIVSColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.StatoMessaggiIVSColumn), value, Me.dt740_088.StatoMessaggiIVSColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
