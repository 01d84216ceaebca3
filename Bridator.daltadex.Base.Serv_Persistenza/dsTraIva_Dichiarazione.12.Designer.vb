Option Strict Off
Option Explicit On

Partial Public Class dsTraIva_Dichiarazione
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Public Partial Class _IVA_088Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property OraVarImpCaFi() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.OraVarImpCaFiColumn), Me.dtIVA_088.OraVarImpCaFiColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtIVA_088.OraVarImpCaFiColumn), value, Me.dtIVA_088.OraVarImpCaFiColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_ImpCaFiYes() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.ChkLst_ImpCaFiYesColumn), Me.dtIVA_088.ChkLst_ImpCaFiYesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtIVA_088.ChkLst_ImpCaFiYesColumn), value, Me.dtIVA_088.ChkLst_ImpCaFiYesColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_ImpCaFiNo() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.ChkLst_ImpCaFiNoColumn), Me.dtIVA_088.ChkLst_ImpCaFiNoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtIVA_088.ChkLst_ImpCaFiNoColumn), value, Me.dtIVA_088.ChkLst_ImpCaFiNoColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_ImpCaFiUnNec() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.ChkLst_ImpCaFiUnNecColumn), Me.dtIVA_088.ChkLst_ImpCaFiUnNecColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtIVA_088.ChkLst_ImpCaFiUnNecColumn), value, Me.dtIVA_088.ChkLst_ImpCaFiUnNecColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_SpecEnoYes() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.ChkLst_SpecEnoYesColumn), Me.dtIVA_088.ChkLst_SpecEnoYesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtIVA_088.ChkLst_SpecEnoYesColumn), value, Me.dtIVA_088.ChkLst_SpecEnoYesColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_SpecEnoNo() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.ChkLst_SpecEnoNoColumn), Me.dtIVA_088.ChkLst_SpecEnoNoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtIVA_088.ChkLst_SpecEnoNoColumn), value, Me.dtIVA_088.ChkLst_SpecEnoNoColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_SpecEnoUnNec() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.ChkLst_SpecEnoUnNecColumn), Me.dtIVA_088.ChkLst_SpecEnoUnNecColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtIVA_088.ChkLst_SpecEnoUnNecColumn), value, Me.dtIVA_088.ChkLst_SpecEnoUnNecColumn.ColumnName)
            End Set
        End Property
        
        Public Property DatVarISA() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.DatVarISAColumn), Me.dtIVA_088.DatVarISAColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtIVA_088.DatVarISAColumn), value, Me.dtIVA_088.DatVarISAColumn.ColumnName)
            End Set
        End Property
        
        Public Property OraVarISA() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.OraVarISAColumn), Me.dtIVA_088.OraVarISAColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtIVA_088.OraVarISAColumn), value, Me.dtIVA_088.OraVarISAColumn.ColumnName)
            End Set
        End Property
        
        Public Property RichQ() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.RichQColumn), Me.dtIVA_088.RichQColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtIVA_088.RichQColumn), value, Me.dtIVA_088.RichQColumn.ColumnName)
            End Set
        End Property
        
        Public Property CompQ() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.CompQColumn), Me.dtIVA_088.CompQColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtIVA_088.CompQColumn), value, Me.dtIVA_088.CompQColumn.ColumnName)
            End Set
        End Property
        
        Public Property Comp_VQ() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.Comp_VQColumn), Me.dtIVA_088.Comp_VQColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtIVA_088.Comp_VQColumn), value, Me.dtIVA_088.Comp_VQColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumVQ() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtIVA_088.NumVQColumn), Me.dtIVA_088.NumVQColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dtIVA_088.NumVQColumn), value, Me.dtIVA_088.NumVQColumn.ColumnName)
            End Set
        End Property
        
        Public Property StpQ() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.StpQColumn), Me.dtIVA_088.StpQColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtIVA_088.StpQColumn), value, Me.dtIVA_088.StpQColumn.ColumnName)
            End Set
        End Property
        
        Public Property StatoMessaggiVQ() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtIVA_088.StatoMessaggiVQColumn), Me.dtIVA_088.StatoMessaggiVQColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dtIVA_088.StatoMessaggiVQColumn), value, Me.dtIVA_088.StatoMessaggiVQColumn.ColumnName)
            End Set
        End Property
        
        Public Property FlagEsoneroVistoConf() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtIVA_088.FlagEsoneroVistoConfColumn), Me.dtIVA_088.FlagEsoneroVistoConfColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dtIVA_088.FlagEsoneroVistoConfColumn), value, Me.dtIVA_088.FlagEsoneroVistoConfColumn.ColumnName)
            End Set
        End Property
        
        Public Property EsoneroVistoConf() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.EsoneroVistoConfColumn), Me.dtIVA_088.EsoneroVistoConfColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtIVA_088.EsoneroVistoConfColumn), value, Me.dtIVA_088.EsoneroVistoConfColumn.ColumnName)
            End Set
        End Property
        
        Public Property SocIvaGruppo() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.SocIvaGruppoColumn), Me.dtIVA_088.SocIvaGruppoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtIVA_088.SocIvaGruppoColumn), value, Me.dtIVA_088.SocIvaGruppoColumn.ColumnName)
            End Set
        End Property
        
        Public Property IVATrasfSocIvaGruppo() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_088.IVATrasfSocIvaGruppoColumn), Me.dtIVA_088.IVATrasfSocIvaGruppoColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dtIVA_088.IVATrasfSocIvaGruppoColumn), value, Me.dtIVA_088.IVATrasfSocIvaGruppoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property IVATrasfSocIvaGruppo(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_088.IVATrasfSocIvaGruppoColumn), Me.dtIVA_088.IVATrasfSocIvaGruppoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property StatoMessaggiVP() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtIVA_088.StatoMessaggiVPColumn), Me.dtIVA_088.StatoMessaggiVPColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dtIVA_088.StatoMessaggiVPColumn), value, Me.dtIVA_088.StatoMessaggiVPColumn.ColumnName)
            End Set
        End Property
        
        Public Property DatVarCompVP() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.DatVarCompVPColumn), Me.dtIVA_088.DatVarCompVPColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtIVA_088.DatVarCompVPColumn), value, Me.dtIVA_088.DatVarCompVPColumn.ColumnName)
            End Set
        End Property
        
        Public Property OraVarCompVP() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.OraVarCompVPColumn), Me.dtIVA_088.OraVarCompVPColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtIVA_088.OraVarCompVPColumn), value, Me.dtIVA_088.OraVarCompVPColumn.ColumnName)
            End Set
        End Property
        
        Public Property ImpCasFiscEseguito() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.ImpCasFiscEseguitoColumn), Me.dtIVA_088.ImpCasFiscEseguitoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtIVA_088.ImpCasFiscEseguitoColumn), value, Me.dtIVA_088.ImpCasFiscEseguitoColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_SpecOleoYes() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.ChkLst_SpecOleoYesColumn), Me.dtIVA_088.ChkLst_SpecOleoYesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtIVA_088.ChkLst_SpecOleoYesColumn), value, Me.dtIVA_088.ChkLst_SpecOleoYesColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_SpecOleoNo() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.ChkLst_SpecOleoNoColumn), Me.dtIVA_088.ChkLst_SpecOleoNoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtIVA_088.ChkLst_SpecOleoNoColumn), value, Me.dtIVA_088.ChkLst_SpecOleoNoColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_SpecOleoUnNec() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.ChkLst_SpecOleoUnNecColumn), Me.dtIVA_088.ChkLst_SpecOleoUnNecColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtIVA_088.ChkLst_SpecOleoUnNecColumn), value, Me.dtIVA_088.ChkLst_SpecOleoUnNecColumn.ColumnName)
            End Set
        End Property
        
        Public Property ConsideraVersato() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtIVA_088.ConsideraVersatoColumn), Me.dtIVA_088.ConsideraVersatoColumn.ColumnName)
            End Get
            Set
                If "0|1".Contains(value.ToString()) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna ConsideraVersato della tabella IVA_088", value.ToString))
                    Return
                End If
                Me.SetField(Of Short)(Me(Me.dtIVA_088.ConsideraVersatoColumn), value, Me.dtIVA_088.ConsideraVersatoColumn.ColumnName)
            End Set
        End Property
        
        Public Property StatoArchModIva() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtIVA_088.StatoArchModIvaColumn), Me.dtIVA_088.StatoArchModIvaColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dtIVA_088.StatoArchModIvaColumn), value, Me.dtIVA_088.StatoArchModIvaColumn.ColumnName)
            End Set
        End Property
        
        Public Property StatoArchImpegno() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtIVA_088.StatoArchImpegnoColumn), Me.dtIVA_088.StatoArchImpegnoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dtIVA_088.StatoArchImpegnoColumn), value, Me.dtIVA_088.StatoArchImpegnoColumn.ColumnName)
            End Set
        End Property
        
        Public Property StatoArchModIva26PR() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtIVA_088.StatoArchModIva26PRColumn), Me.dtIVA_088.StatoArchModIva26PRColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dtIVA_088.StatoArchModIva26PRColumn), value, Me.dtIVA_088.StatoArchModIva26PRColumn.ColumnName)
            End Set
        End Property
        
        Public Property DatVarArch() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.DatVarArchColumn), Me.dtIVA_088.DatVarArchColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtIVA_088.DatVarArchColumn), value, Me.dtIVA_088.DatVarArchColumn.ColumnName)
            End Set
        End Property
        
        Public Property OraVarArch() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.OraVarArchColumn), Me.dtIVA_088.OraVarArchColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtIVA_088.OraVarArchColumn), value, Me.dtIVA_088.OraVarArchColumn.ColumnName)
            End Set
        End Property
        
        Public Property SiglaOpArch() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.SiglaOpArchColumn), Me.dtIVA_088.SiglaOpArchColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtIVA_088.SiglaOpArchColumn), value, Me.dtIVA_088.SiglaOpArchColumn.ColumnName)
            End Set
        End Property
    End Class
    
End Class
