Option Strict Off
Option Explicit On

Partial Public Class dsAnagrafica740
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_088Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property ChkLst_UtiPerPreYes() As String
            Get
                Dim o As Object = Me(Me.dt740_088.ChkLst_UtiPerPreYesColumn)
                Dim r As String = Me.GetFieldString(o, Me.dt740_088.ChkLst_UtiPerPreYesColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_088.ChkLst_UtiPerPreYesColumn), o) Then Me(Me.dt740_088.ChkLst_UtiPerPreYesColumn) = o
                Return r
            End Get
            Set
                Dim o As Object = Me(Me.dt740_088.ChkLst_UtiPerPreYesColumn)
                Me.SetField(Of String)(o, value, Me.dt740_088.ChkLst_UtiPerPreYesColumn.ColumnName)
                Me(Me.dt740_088.ChkLst_UtiPerPreYesColumn) = o
            End Set
        End Property
        
        Public Property ChkLst_UtiPerPreNo() As String
            Get
                Dim o As Object = Me(Me.dt740_088.ChkLst_UtiPerPreNoColumn)
                Dim r As String = Me.GetFieldString(o, Me.dt740_088.ChkLst_UtiPerPreNoColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_088.ChkLst_UtiPerPreNoColumn), o) Then Me(Me.dt740_088.ChkLst_UtiPerPreNoColumn) = o
                Return r
            End Get
            Set
                Dim o As Object = Me(Me.dt740_088.ChkLst_UtiPerPreNoColumn)
                Me.SetField(Of String)(o, value, Me.dt740_088.ChkLst_UtiPerPreNoColumn.ColumnName)
                Me(Me.dt740_088.ChkLst_UtiPerPreNoColumn) = o
            End Set
        End Property
        
        Public Property ChkLst_ContrPosYes() As String
            Get
                Dim o As Object = Me(Me.dt740_088.ChkLst_ContrPosYesColumn)
                Dim r As String = Me.GetFieldString(o, Me.dt740_088.ChkLst_ContrPosYesColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_088.ChkLst_ContrPosYesColumn), o) Then Me(Me.dt740_088.ChkLst_ContrPosYesColumn) = o
                Return r
            End Get
            Set
                Dim o As Object = Me(Me.dt740_088.ChkLst_ContrPosYesColumn)
                Me.SetField(Of String)(o, value, Me.dt740_088.ChkLst_ContrPosYesColumn.ColumnName)
                Me(Me.dt740_088.ChkLst_ContrPosYesColumn) = o
            End Set
        End Property
        
        Public Property ChkLst_ContrPosNo() As String
            Get
                Dim o As Object = Me(Me.dt740_088.ChkLst_ContrPosNoColumn)
                Dim r As String = Me.GetFieldString(o, Me.dt740_088.ChkLst_ContrPosNoColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_088.ChkLst_ContrPosNoColumn), o) Then Me(Me.dt740_088.ChkLst_ContrPosNoColumn) = o
                Return r
            End Get
            Set
                Dim o As Object = Me(Me.dt740_088.ChkLst_ContrPosNoColumn)
                Me.SetField(Of String)(o, value, Me.dt740_088.ChkLst_ContrPosNoColumn.ColumnName)
                Me(Me.dt740_088.ChkLst_ContrPosNoColumn) = o
            End Set
        End Property
        
        Public Property ChkLst_VistoConYes() As String
            Get
                Dim o As Object = Me(Me.dt740_088.ChkLst_VistoConYesColumn)
                Dim r As String = Me.GetFieldString(o, Me.dt740_088.ChkLst_VistoConYesColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_088.ChkLst_VistoConYesColumn), o) Then Me(Me.dt740_088.ChkLst_VistoConYesColumn) = o
                Return r
            End Get
            Set
                Dim o As Object = Me(Me.dt740_088.ChkLst_VistoConYesColumn)
                Me.SetField(Of String)(o, value, Me.dt740_088.ChkLst_VistoConYesColumn.ColumnName)
                Me(Me.dt740_088.ChkLst_VistoConYesColumn) = o
            End Set
        End Property
        
        Public Property ChkLst_VistoConNo() As String
            Get
                Dim o As Object = Me(Me.dt740_088.ChkLst_VistoConNoColumn)
                Dim r As String = Me.GetFieldString(o, Me.dt740_088.ChkLst_VistoConNoColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_088.ChkLst_VistoConNoColumn), o) Then Me(Me.dt740_088.ChkLst_VistoConNoColumn) = o
                Return r
            End Get
            Set
                Dim o As Object = Me(Me.dt740_088.ChkLst_VistoConNoColumn)
                Me.SetField(Of String)(o, value, Me.dt740_088.ChkLst_VistoConNoColumn.ColumnName)
                Me(Me.dt740_088.ChkLst_VistoConNoColumn) = o
            End Set
        End Property
        
        Public Property DatChkLst_Redd() As String
            Get
                Dim o As Object = Me(Me.dt740_088.DatChkLst_ReddColumn)
                Dim r As String = Me.GetFieldString(o, Me.dt740_088.DatChkLst_ReddColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_088.DatChkLst_ReddColumn), o) Then Me(Me.dt740_088.DatChkLst_ReddColumn) = o
                Return r
            End Get
            Set
                Dim o As Object = Me(Me.dt740_088.DatChkLst_ReddColumn)
                Me.SetField(Of String)(o, value, Me.dt740_088.DatChkLst_ReddColumn.ColumnName)
                Me(Me.dt740_088.DatChkLst_ReddColumn) = o
            End Set
        End Property
        
        Public Property FromPCH4() As String
            Get
                Dim o As Object = Me(Me.dt740_088.FromPCH4Column)
                Dim r As String = Me.GetFieldString(o, Me.dt740_088.FromPCH4Column.ColumnName)
                If Not Object.Equals(Me(Me.dt740_088.FromPCH4Column), o) Then Me(Me.dt740_088.FromPCH4Column) = o
                Return r
            End Get
            Set
                Dim o As Object = Me(Me.dt740_088.FromPCH4Column)
                Me.SetField(Of String)(o, value, Me.dt740_088.FromPCH4Column.ColumnName)
                Me(Me.dt740_088.FromPCH4Column) = o
            End Set
        End Property
        
        Public Property PresTardiva() As Short
            Get
                Dim o As Object = Me(Me.dt740_088.PresTardivaColumn)
                Dim r As Short = Me.GetFieldShort(o, Me.dt740_088.PresTardivaColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_088.PresTardivaColumn), o) Then Me(Me.dt740_088.PresTardivaColumn) = o
                Return r
            End Get
            Set
                If ("0|1|2".Contains(value.ToString)) Then
                    Dim o As Object = Me(Me.dt740_088.PresTardivaColumn)
                    Me.SetField(Of Short)(o, value, Me.dt740_088.PresTardivaColumn.ColumnName)
                    Me(Me.dt740_088.PresTardivaColumn) = o
                Else
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna PresTardiva della tabella 740_088", value.ToString))
                    
                End If
                
            End Set
        End Property
        
        Public Property DatVarRXdaF24() As String
            Get
                Dim o As Object = Me(Me.dt740_088.DatVarRXdaF24Column)
                Dim r As String = Me.GetFieldString(o, Me.dt740_088.DatVarRXdaF24Column.ColumnName)
                If Not Object.Equals(Me(Me.dt740_088.DatVarRXdaF24Column), o) Then Me(Me.dt740_088.DatVarRXdaF24Column) = o
                Return r
            End Get
            Set
                Dim o As Object = Me(Me.dt740_088.DatVarRXdaF24Column)
                Me.SetField(Of String)(o, value, Me.dt740_088.DatVarRXdaF24Column.ColumnName)
                Me(Me.dt740_088.DatVarRXdaF24Column) = o
            End Set
        End Property
        
        Public Property OraVarRXdaF24() As String
            Get
                Dim o As Object = Me(Me.dt740_088.OraVarRXdaF24Column)
                Dim r As String = Me.GetFieldString(o, Me.dt740_088.OraVarRXdaF24Column.ColumnName)
                If Not Object.Equals(Me(Me.dt740_088.OraVarRXdaF24Column), o) Then Me(Me.dt740_088.OraVarRXdaF24Column) = o
                Return r
            End Get
            Set
                Dim o As Object = Me(Me.dt740_088.OraVarRXdaF24Column)
                Me.SetField(Of String)(o, value, Me.dt740_088.OraVarRXdaF24Column.ColumnName)
                Me(Me.dt740_088.OraVarRXdaF24Column) = o
            End Set
        End Property
        
        Public Property StatoMessaggiDIRCAM() As Short
            Get
                Dim o As Object = Me(Me.dt740_088.StatoMessaggiDIRCAMColumn)
                Dim r As Short = Me.GetFieldShort(o, Me.dt740_088.StatoMessaggiDIRCAMColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_088.StatoMessaggiDIRCAMColumn), o) Then Me(Me.dt740_088.StatoMessaggiDIRCAMColumn) = o
                Return r
            End Get
            Set
                Dim o As Object = Me(Me.dt740_088.StatoMessaggiDIRCAMColumn)
                Me.SetField(Of Short)(o, value, Me.dt740_088.StatoMessaggiDIRCAMColumn.ColumnName)
                Me(Me.dt740_088.StatoMessaggiDIRCAMColumn) = o
            End Set
        End Property
        
        Public Property StatoMessaggiIMP() As Short
            Get
                Dim o As Object = Me(Me.dt740_088.StatoMessaggiIMPColumn)
                Dim r As Short = Me.GetFieldShort(o, Me.dt740_088.StatoMessaggiIMPColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_088.StatoMessaggiIMPColumn), o) Then Me(Me.dt740_088.StatoMessaggiIMPColumn) = o
                Return r
            End Get
            Set
                Dim o As Object = Me(Me.dt740_088.StatoMessaggiIMPColumn)
                Me.SetField(Of Short)(o, value, Me.dt740_088.StatoMessaggiIMPColumn.ColumnName)
                Me(Me.dt740_088.StatoMessaggiIMPColumn) = o
            End Set
        End Property
        
        Public Property StatoMessaggiANA() As Short
            Get
                Dim o As Object = Me(Me.dt740_088.StatoMessaggiANAColumn)
                Dim r As Short = Me.GetFieldShort(o, Me.dt740_088.StatoMessaggiANAColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_088.StatoMessaggiANAColumn), o) Then Me(Me.dt740_088.StatoMessaggiANAColumn) = o
                Return r
            End Get
            Set
                Dim o As Object = Me(Me.dt740_088.StatoMessaggiANAColumn)
                Me.SetField(Of Short)(o, value, Me.dt740_088.StatoMessaggiANAColumn.ColumnName)
                Me(Me.dt740_088.StatoMessaggiANAColumn) = o
            End Set
        End Property
        
        Public Property StatoMessaggiRA() As Short
            Get
                Dim o As Object = Me(Me.dt740_088.StatoMessaggiRAColumn)
                Dim r As Short = Me.GetFieldShort(o, Me.dt740_088.StatoMessaggiRAColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_088.StatoMessaggiRAColumn), o) Then Me(Me.dt740_088.StatoMessaggiRAColumn) = o
                Return r
            End Get
            Set
                Dim o As Object = Me(Me.dt740_088.StatoMessaggiRAColumn)
                Me.SetField(Of Short)(o, value, Me.dt740_088.StatoMessaggiRAColumn.ColumnName)
                Me(Me.dt740_088.StatoMessaggiRAColumn) = o
            End Set
        End Property
        
        Public Property StatoMessaggiRB() As Short
            Get
                Dim o As Object = Me(Me.dt740_088.StatoMessaggiRBColumn)
                Dim r As Short = Me.GetFieldShort(o, Me.dt740_088.StatoMessaggiRBColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_088.StatoMessaggiRBColumn), o) Then Me(Me.dt740_088.StatoMessaggiRBColumn) = o
                Return r
            End Get
            Set
                Dim o As Object = Me(Me.dt740_088.StatoMessaggiRBColumn)
                Me.SetField(Of Short)(o, value, Me.dt740_088.StatoMessaggiRBColumn.ColumnName)
                Me(Me.dt740_088.StatoMessaggiRBColumn) = o
            End Set
        End Property
        
        Public Property StatoMessaggiRC() As Short
            Get
                Dim o As Object = Me(Me.dt740_088.StatoMessaggiRCColumn)
                Dim r As Short = Me.GetFieldShort(o, Me.dt740_088.StatoMessaggiRCColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_088.StatoMessaggiRCColumn), o) Then Me(Me.dt740_088.StatoMessaggiRCColumn) = o
                Return r
            End Get
            Set
                Dim o As Object = Me(Me.dt740_088.StatoMessaggiRCColumn)
                Me.SetField(Of Short)(o, value, Me.dt740_088.StatoMessaggiRCColumn.ColumnName)
                Me(Me.dt740_088.StatoMessaggiRCColumn) = o
            End Set
        End Property
        
        Public Property StatoMessaggiRD() As Short
            Get
                Dim o As Object = Me(Me.dt740_088.StatoMessaggiRDColumn)
                Dim r As Short = Me.GetFieldShort(o, Me.dt740_088.StatoMessaggiRDColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_088.StatoMessaggiRDColumn), o) Then Me(Me.dt740_088.StatoMessaggiRDColumn) = o
                Return r
            End Get
            Set
                Dim o As Object = Me(Me.dt740_088.StatoMessaggiRDColumn)
                Me.SetField(Of Short)(o, value, Me.dt740_088.StatoMessaggiRDColumn.ColumnName)
                Me(Me.dt740_088.StatoMessaggiRDColumn) = o
            End Set
        End Property
        
        Public Property StatoMessaggiRE() As Short
            Get
                Dim o As Object = Me(Me.dt740_088.StatoMessaggiREColumn)
                Dim r As Short = Me.GetFieldShort(o, Me.dt740_088.StatoMessaggiREColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_088.StatoMessaggiREColumn), o) Then Me(Me.dt740_088.StatoMessaggiREColumn) = o
                Return r
            End Get
            Set
                Dim o As Object = Me(Me.dt740_088.StatoMessaggiREColumn)
                Me.SetField(Of Short)(o, value, Me.dt740_088.StatoMessaggiREColumn.ColumnName)
                Me(Me.dt740_088.StatoMessaggiREColumn) = o
            End Set
        End Property
        
        Public Property StatoMessaggiRF() As Short
            Get
                Dim o As Object = Me(Me.dt740_088.StatoMessaggiRFColumn)
                Dim r As Short = Me.GetFieldShort(o, Me.dt740_088.StatoMessaggiRFColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_088.StatoMessaggiRFColumn), o) Then Me(Me.dt740_088.StatoMessaggiRFColumn) = o
                Return r
            End Get
            Set
                Dim o As Object = Me(Me.dt740_088.StatoMessaggiRFColumn)
                Me.SetField(Of Short)(o, value, Me.dt740_088.StatoMessaggiRFColumn.ColumnName)
                Me(Me.dt740_088.StatoMessaggiRFColumn) = o
            End Set
        End Property
        
        Public Property StatoMessaggiRG() As Short
            Get
                Dim o As Object = Me(Me.dt740_088.StatoMessaggiRGColumn)
                Dim r As Short = Me.GetFieldShort(o, Me.dt740_088.StatoMessaggiRGColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_088.StatoMessaggiRGColumn), o) Then Me(Me.dt740_088.StatoMessaggiRGColumn) = o
                Return r
            End Get
            Set
                Dim o As Object = Me(Me.dt740_088.StatoMessaggiRGColumn)
                Me.SetField(Of Short)(o, value, Me.dt740_088.StatoMessaggiRGColumn.ColumnName)
                Me(Me.dt740_088.StatoMessaggiRGColumn) = o
            End Set
        End Property
        
        Public Property StatoMessaggiRH() As Short
            Get
                Dim o As Object = Me(Me.dt740_088.StatoMessaggiRHColumn)
                Dim r As Short = Me.GetFieldShort(o, Me.dt740_088.StatoMessaggiRHColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_088.StatoMessaggiRHColumn), o) Then Me(Me.dt740_088.StatoMessaggiRHColumn) = o
                Return r
            End Get
            Set
                Dim o As Object = Me(Me.dt740_088.StatoMessaggiRHColumn)
                Me.SetField(Of Short)(o, value, Me.dt740_088.StatoMessaggiRHColumn.ColumnName)
                Me(Me.dt740_088.StatoMessaggiRHColumn) = o
            End Set
        End Property
        
        Public Property StatoMessaggiRL() As Short
            Get
                Dim o As Object = Me(Me.dt740_088.StatoMessaggiRLColumn)
                Dim r As Short = Me.GetFieldShort(o, Me.dt740_088.StatoMessaggiRLColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_088.StatoMessaggiRLColumn), o) Then Me(Me.dt740_088.StatoMessaggiRLColumn) = o
                Return r
            End Get
            Set
                Dim o As Object = Me(Me.dt740_088.StatoMessaggiRLColumn)
                Me.SetField(Of Short)(o, value, Me.dt740_088.StatoMessaggiRLColumn.ColumnName)
                Me(Me.dt740_088.StatoMessaggiRLColumn) = o
            End Set
        End Property
        
        Public Property StatoMessaggiRM() As Short
            Get
                Dim o As Object = Me(Me.dt740_088.StatoMessaggiRMColumn)
                Dim r As Short = Me.GetFieldShort(o, Me.dt740_088.StatoMessaggiRMColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_088.StatoMessaggiRMColumn), o) Then Me(Me.dt740_088.StatoMessaggiRMColumn) = o
                Return r
            End Get
            Set
                Dim o As Object = Me(Me.dt740_088.StatoMessaggiRMColumn)
                Me.SetField(Of Short)(o, value, Me.dt740_088.StatoMessaggiRMColumn.ColumnName)
                Me(Me.dt740_088.StatoMessaggiRMColumn) = o
            End Set
        End Property
        
        Public Property StatoMessaggiRN() As Short
            Get
                Dim o As Object = Me(Me.dt740_088.StatoMessaggiRNColumn)
                Dim r As Short = Me.GetFieldShort(o, Me.dt740_088.StatoMessaggiRNColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_088.StatoMessaggiRNColumn), o) Then Me(Me.dt740_088.StatoMessaggiRNColumn) = o
                Return r
            End Get
            Set
                Dim o As Object = Me(Me.dt740_088.StatoMessaggiRNColumn)
                Me.SetField(Of Short)(o, value, Me.dt740_088.StatoMessaggiRNColumn.ColumnName)
                Me(Me.dt740_088.StatoMessaggiRNColumn) = o
            End Set
        End Property
        
        Public Property StatoMessaggiRP() As Short
            Get
                Dim o As Object = Me(Me.dt740_088.StatoMessaggiRPColumn)
                Dim r As Short = Me.GetFieldShort(o, Me.dt740_088.StatoMessaggiRPColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_088.StatoMessaggiRPColumn), o) Then Me(Me.dt740_088.StatoMessaggiRPColumn) = o
                Return r
            End Get
            Set
                Dim o As Object = Me(Me.dt740_088.StatoMessaggiRPColumn)
                Me.SetField(Of Short)(o, value, Me.dt740_088.StatoMessaggiRPColumn.ColumnName)
                Me(Me.dt740_088.StatoMessaggiRPColumn) = o
            End Set
        End Property
        
        Public Property StatoMessaggiRQ() As Short
            Get
                Dim o As Object = Me(Me.dt740_088.StatoMessaggiRQColumn)
                Dim r As Short = Me.GetFieldShort(o, Me.dt740_088.StatoMessaggiRQColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_088.StatoMessaggiRQColumn), o) Then Me(Me.dt740_088.StatoMessaggiRQColumn) = o
                Return r
            End Get
            Set
                Dim o As Object = Me(Me.dt740_088.StatoMessaggiRQColumn)
                Me.SetField(Of Short)(o, value, Me.dt740_088.StatoMessaggiRQColumn.ColumnName)
                Me(Me.dt740_088.StatoMessaggiRQColumn) = o
            End Set
        End Property
        
        Public Property StatoMessaggiRR() As Short
            Get
                Dim o As Object = Me(Me.dt740_088.StatoMessaggiRRColumn)
                Dim r As Short = Me.GetFieldShort(o, Me.dt740_088.StatoMessaggiRRColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_088.StatoMessaggiRRColumn), o) Then Me(Me.dt740_088.StatoMessaggiRRColumn) = o
                Return r
            End Get
            Set
                Dim o As Object = Me(Me.dt740_088.StatoMessaggiRRColumn)
                Me.SetField(Of Short)(o, value, Me.dt740_088.StatoMessaggiRRColumn.ColumnName)
                Me(Me.dt740_088.StatoMessaggiRRColumn) = o
            End Set
        End Property
        
        Public Property StatoMessaggiRT() As Short
            Get
                Dim o As Object = Me(Me.dt740_088.StatoMessaggiRTColumn)
                Dim r As Short = Me.GetFieldShort(o, Me.dt740_088.StatoMessaggiRTColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_088.StatoMessaggiRTColumn), o) Then Me(Me.dt740_088.StatoMessaggiRTColumn) = o
                Return r
            End Get
            Set
                Dim o As Object = Me(Me.dt740_088.StatoMessaggiRTColumn)
                Me.SetField(Of Short)(o, value, Me.dt740_088.StatoMessaggiRTColumn.ColumnName)
                Me(Me.dt740_088.StatoMessaggiRTColumn) = o
            End Set
        End Property
        
        Public Property StatoMessaggiRU() As Short
            Get
                Dim o As Object = Me(Me.dt740_088.StatoMessaggiRUColumn)
                Dim r As Short = Me.GetFieldShort(o, Me.dt740_088.StatoMessaggiRUColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_088.StatoMessaggiRUColumn), o) Then Me(Me.dt740_088.StatoMessaggiRUColumn) = o
                Return r
            End Get
            Set
                Dim o As Object = Me(Me.dt740_088.StatoMessaggiRUColumn)
                Me.SetField(Of Short)(o, value, Me.dt740_088.StatoMessaggiRUColumn.ColumnName)
                Me(Me.dt740_088.StatoMessaggiRUColumn) = o
            End Set
        End Property
        
        Public Property StatoMessaggiRW() As Short
            Get
                Dim o As Object = Me(Me.dt740_088.StatoMessaggiRWColumn)
                Dim r As Short = Me.GetFieldShort(o, Me.dt740_088.StatoMessaggiRWColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_088.StatoMessaggiRWColumn), o) Then Me(Me.dt740_088.StatoMessaggiRWColumn) = o
                Return r
            End Get
            Set
                Dim o As Object = Me(Me.dt740_088.StatoMessaggiRWColumn)
                Me.SetField(Of Short)(o, value, Me.dt740_088.StatoMessaggiRWColumn.ColumnName)
                Me(Me.dt740_088.StatoMessaggiRWColumn) = o
            End Set
        End Property
        
        Public Property StatoMessaggiRX() As Short
            Get
                Dim o As Object = Me(Me.dt740_088.StatoMessaggiRXColumn)
                Dim r As Short = Me.GetFieldShort(o, Me.dt740_088.StatoMessaggiRXColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_088.StatoMessaggiRXColumn), o) Then Me(Me.dt740_088.StatoMessaggiRXColumn) = o
                Return r
            End Get
            Set
                Dim o As Object = Me(Me.dt740_088.StatoMessaggiRXColumn)
                Me.SetField(Of Short)(o, value, Me.dt740_088.StatoMessaggiRXColumn.ColumnName)
                Me(Me.dt740_088.StatoMessaggiRXColumn) = o
            End Set
        End Property
        
        Public Property StatoMessaggiFAM() As Short
            Get
                Dim o As Object = Me(Me.dt740_088.StatoMessaggiFAMColumn)
                Dim r As Short = Me.GetFieldShort(o, Me.dt740_088.StatoMessaggiFAMColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_088.StatoMessaggiFAMColumn), o) Then Me(Me.dt740_088.StatoMessaggiFAMColumn) = o
                Return r
            End Get
            Set
                Dim o As Object = Me(Me.dt740_088.StatoMessaggiFAMColumn)
                Me.SetField(Of Short)(o, value, Me.dt740_088.StatoMessaggiFAMColumn.ColumnName)
                Me(Me.dt740_088.StatoMessaggiFAMColumn) = o
            End Set
        End Property
        
        Public Property StatoMessaggiRS() As Short
            Get
                Dim o As Object = Me(Me.dt740_088.StatoMessaggiRSColumn)
                Dim r As Short = Me.GetFieldShort(o, Me.dt740_088.StatoMessaggiRSColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_088.StatoMessaggiRSColumn), o) Then Me(Me.dt740_088.StatoMessaggiRSColumn) = o
                Return r
            End Get
            Set
                Dim o As Object = Me(Me.dt740_088.StatoMessaggiRSColumn)
                Me.SetField(Of Short)(o, value, Me.dt740_088.StatoMessaggiRSColumn.ColumnName)
                Me(Me.dt740_088.StatoMessaggiRSColumn) = o
            End Set
        End Property
        
    End Class
    
End Class
