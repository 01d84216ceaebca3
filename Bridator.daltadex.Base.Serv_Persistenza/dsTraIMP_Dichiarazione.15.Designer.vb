Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraIMP_Dichiarazione
	Inherits DataSetBase
	
    Partial Public Class _IMP_088Row
        Inherits DataRowBase

		Public Property StatoMessaggiCAC() As Short
			Get
                Return GetFieldShort(Me(dtIMP_088.StatoMessaggiCACColumn), dtIMP_088.StatoMessaggiCACColumn.ColumnName)
            End Get
            Set(value As Short)
                SetField(Me(dtIMP_088.StatoMessaggiCACColumn), value, dtIMP_088.StatoMessaggiCACColumn.ColumnName)
            End Set
		End Property
		
		Public Property StatoMessaggiINP() As Short
			Get
                Return GetFieldShort(Me(dtIMP_088.StatoMessaggiINPColumn), dtIMP_088.StatoMessaggiINPColumn.ColumnName)
            End Get
            Set(value As Short)
                SetField(Me(dtIMP_088.StatoMessaggiINPColumn), value, dtIMP_088.StatoMessaggiINPColumn.ColumnName)
            End Set
		End Property
		
		Public Property StatoMessaggiICF() As Short
			Get
                Return GetFieldShort(Me(dtIMP_088.StatoMessaggiICFColumn), dtIMP_088.StatoMessaggiICFColumn.ColumnName)
            End Get
            Set(value As Short)
                SetField(Me(dtIMP_088.StatoMessaggiICFColumn), value, dtIMP_088.StatoMessaggiICFColumn.ColumnName)
            End Set
		End Property
		
		Public Property StatoMessaggiQUI() As Short
			Get
                Return GetFieldShort(Me(dtIMP_088.StatoMessaggiQUIColumn), dtIMP_088.StatoMessaggiQUIColumn.ColumnName)
            End Get
            Set(value As Short)
                SetField(Me(dtIMP_088.StatoMessaggiQUIColumn), value, dtIMP_088.StatoMessaggiQUIColumn.ColumnName)
            End Set
		End Property		
		
		Public Property StatoMessaggiCN() As Short
			Get
                Return GetFieldShort(Me(dtIMP_088.StatoMessaggiCNColumn), dtIMP_088.StatoMessaggiCNColumn.ColumnName)
            End Get
            Set(value As Short)
                SetField(Me(dtIMP_088.StatoMessaggiCNColumn), value, dtIMP_088.StatoMessaggiCNColumn.ColumnName)
            End Set
		End Property
		
		Public Property StatoMessaggiGEN() As Short
			Get
                Return GetFieldShort(Me(dtIMP_088.StatoMessaggiGENColumn), dtIMP_088.StatoMessaggiGENColumn.ColumnName)
            End Get
            Set(value As Short)
                SetField(Me(dtIMP_088.StatoMessaggiGENColumn), value, dtIMP_088.StatoMessaggiGENColumn.ColumnName)
            End Set
		End Property
		
		Public Property StatoMessaggiUTP() As Short
			Get
                Return GetFieldShort(Me(dtIMP_088.StatoMessaggiUTPColumn), dtIMP_088.StatoMessaggiUTPColumn.ColumnName)
            End Get
            Set(value As Short)
                SetField(Me(dtIMP_088.StatoMessaggiUTPColumn), value, dtIMP_088.StatoMessaggiUTPColumn.ColumnName)
            End Set
		End Property
		
		Public Property StatoMessaggiPER() As Short
			Get
                Return GetFieldShort(Me(dtIMP_088.StatoMessaggiPERColumn), dtIMP_088.StatoMessaggiPERColumn.ColumnName)
            End Get
            Set(value As Short)
                SetField(Me(dtIMP_088.StatoMessaggiPERColumn), value, dtIMP_088.StatoMessaggiPERColumn.ColumnName)
            End Set
		End Property
		
		Public Property StatoMessaggiSOC() As Short
			Get
                Return GetFieldShort(Me(dtIMP_088.StatoMessaggiSOCColumn), dtIMP_088.StatoMessaggiSOCColumn.ColumnName)
            End Get
            Set(value As Short)
                SetField(Me(dtIMP_088.StatoMessaggiSOCColumn), value, dtIMP_088.StatoMessaggiSOCColumn.ColumnName)
            End Set
		End Property
		
		Public Property StatoMessaggiRS() As Short
			Get
                Return GetFieldShort(Me(dtIMP_088.StatoMessaggiRSColumn), dtIMP_088.StatoMessaggiRSColumn.ColumnName)
            End Get
            Set(value As Short)
                SetField(Me(dtIMP_088.StatoMessaggiRSColumn), value, dtIMP_088.StatoMessaggiRSColumn.ColumnName)
            End Set
		End Property
		
		Public Property StatoMessaggiRIE() As Short
			Get
                Return GetFieldShort(Me(dtIMP_088.StatoMessaggiRIEColumn), dtIMP_088.StatoMessaggiRIEColumn.ColumnName)
            End Get
            Set(value As Short)
                SetField(Me(dtIMP_088.StatoMessaggiRIEColumn), value, dtIMP_088.StatoMessaggiRIEColumn.ColumnName)
            End Set
		End Property
		
		Public Property StatoMessaggiRIV() As Short
			Get
                Return GetFieldShort(Me(dtIMP_088.StatoMessaggiRIVColumn), dtIMP_088.StatoMessaggiRIVColumn.ColumnName)
            End Get
            Set(value As Short)
                SetField(Me(dtIMP_088.StatoMessaggiRIVColumn), value, dtIMP_088.StatoMessaggiRIVColumn.ColumnName)
            End Set
		End Property
		
		Public Property StatoMessaggiCE() As Short
			Get
                Return GetFieldShort(Me(dtIMP_088.StatoMessaggiCEColumn), dtIMP_088.StatoMessaggiCEColumn.ColumnName)
            End Get
            Set(value As Short)
                SetField(Me(dtIMP_088.StatoMessaggiCEColumn), value, dtIMP_088.StatoMessaggiCEColumn.ColumnName)
            End Set
		End Property
		
		Public Property StatoMessaggiRL() As Short
			Get
                Return GetFieldShort(Me(dtIMP_088.StatoMessaggiRLColumn), dtIMP_088.StatoMessaggiRLColumn.ColumnName)
            End Get
            Set(value As Short)
                SetField(Me(dtIMP_088.StatoMessaggiRLColumn), value, dtIMP_088.StatoMessaggiRLColumn.ColumnName)
            End Set
		End Property
		
		Public Property StatoMessaggiIRA() As Short
			Get
                Return GetFieldShort(Me(dtIMP_088.StatoMessaggiIRAColumn), dtIMP_088.StatoMessaggiIRAColumn.ColumnName)
            End Get
            Set(value As Short)
                SetField(Me(dtIMP_088.StatoMessaggiIRAColumn), value, dtIMP_088.StatoMessaggiIRAColumn.ColumnName)
            End Set
		End Property
		
		Public Property StatoMessaggiRK() As Short
			Get
                Return GetFieldShort(Me(dtIMP_088.StatoMessaggiRKColumn), dtIMP_088.StatoMessaggiRKColumn.ColumnName)
            End Get
            Set(value As Short)
                SetField(Me(dtIMP_088.StatoMessaggiRKColumn), value, dtIMP_088.StatoMessaggiRKColumn.ColumnName)
            End Set
		End Property
		
		Public Property StatoMessaggiRJ() As Short
			Get
                Return GetFieldShort(Me(dtIMP_088.StatoMessaggiRJColumn), dtIMP_088.StatoMessaggiRJColumn.ColumnName)
            End Get
            Set(value As Short)
                SetField(Me(dtIMP_088.StatoMessaggiRJColumn), value, dtIMP_088.StatoMessaggiRJColumn.ColumnName)
            End Set
		End Property
		
		Public Property StatoMessaggiTR() As Short
			Get
                Return GetFieldShort(Me(dtIMP_088.StatoMessaggiTRColumn), dtIMP_088.StatoMessaggiTRColumn.ColumnName)
            End Get
            Set(value As Short)
                SetField(Me(dtIMP_088.StatoMessaggiTRColumn), value, dtIMP_088.StatoMessaggiTRColumn.ColumnName)
            End Set
		End Property
		
		Public Property StatoMessaggiRU() As Short
			Get
                Return GetFieldShort(Me(dtIMP_088.StatoMessaggiRUColumn), dtIMP_088.StatoMessaggiRUColumn.ColumnName)
            End Get
            Set(value As Short)
                SetField(Me(dtIMP_088.StatoMessaggiRUColumn), value, dtIMP_088.StatoMessaggiRUColumn.ColumnName)
            End Set
		End Property
		
		Public Property StatoMessaggiRH() As Short
			Get
                Return GetFieldShort(Me(dtIMP_088.StatoMessaggiRHColumn), dtIMP_088.StatoMessaggiRHColumn.ColumnName)
            End Get
            Set(value As Short)
                SetField(Me(dtIMP_088.StatoMessaggiRHColumn), value, dtIMP_088.StatoMessaggiRHColumn.ColumnName)
            End Set
		End Property
		
		Public Property StatoMessaggiRT() As Short
			Get
                Return GetFieldShort(Me(dtIMP_088.StatoMessaggiRTColumn), dtIMP_088.StatoMessaggiRTColumn.ColumnName)
            End Get
            Set(value As Short)
                SetField(Me(dtIMP_088.StatoMessaggiRTColumn), value, dtIMP_088.StatoMessaggiRTColumn.ColumnName)
            End Set
		End Property
		
		Public Property StatoMessaggiACE() As Short
			Get
                Return GetFieldShort(Me(dtIMP_088.StatoMessaggiACEColumn), dtIMP_088.StatoMessaggiACEColumn.ColumnName)
            End Get
            Set(value As Short)
                SetField(Me(dtIMP_088.StatoMessaggiACEColumn), value, dtIMP_088.StatoMessaggiACEColumn.ColumnName)
            End Set
		End Property
		Public Property DatVarImpCaFi() As String
            Get
                Return GetFieldString(Me(dtIMP_088.DatVarImpCaFiColumn), dtIMP_088.DatVarImpCaFiColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dtIMP_088.DatVarImpCaFiColumn), value, dtIMP_088.DatVarImpCaFiColumn.ColumnName)
            End Set
        End Property
        Public Property OraVarImpCaFi() As String
            Get
                Return GetFieldString(Me(dtIMP_088.OraVarImpCaFiColumn), dtIMP_088.OraVarImpCaFiColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dtIMP_088.OraVarImpCaFiColumn), value, dtIMP_088.OraVarImpCaFiColumn.ColumnName)
            End Set
        End Property
        Public Property ChkLst_ImpCaFiYes() As String
            Get
                Return GetFieldString(Me(dtIMP_088.ChkLst_ImpCaFiYesColumn), dtIMP_088.ChkLst_ImpCaFiYesColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dtIMP_088.ChkLst_ImpCaFiYesColumn), value, dtIMP_088.ChkLst_ImpCaFiYesColumn.ColumnName)
            End Set
        End Property
        Public Property ChkLst_ImpCaFiNo() As String
            Get
                Return GetFieldString(Me(dtIMP_088.ChkLst_ImpCaFiNoColumn), dtIMP_088.ChkLst_ImpCaFiNoColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dtIMP_088.ChkLst_ImpCaFiNoColumn), value, dtIMP_088.ChkLst_ImpCaFiNoColumn.ColumnName)
            End Set
        End Property
        Public Property ChkLst_ImpCaFiUnNec() As String
            Get
                Return GetFieldString(Me(dtIMP_088.ChkLst_ImpCaFiUnNecColumn), dtIMP_088.ChkLst_ImpCaFiUnNecColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dtIMP_088.ChkLst_ImpCaFiUnNecColumn), value, dtIMP_088.ChkLst_ImpCaFiUnNecColumn.ColumnName)
            End Set
        End Property
        Public Property ImpCasFiscEseguito() As String
            Get
                Return GetFieldString(Me(dtIMP_088.ImpCasFiscEseguitoColumn), dtIMP_088.ImpCasFiscEseguitoColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dtIMP_088.ImpCasFiscEseguitoColumn), value, dtIMP_088.ImpCasFiscEseguitoColumn.ColumnName)
            End Set
        End Property
        Public Property DichDaRedditi() As String
            Get
                Return GetFieldString(Me(dtIMP_088.DichDaRedditiColumn), dtIMP_088.DichDaRedditiColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dtIMP_088.DichDaRedditiColumn), value, dtIMP_088.DichDaRedditiColumn.ColumnName)
            End Set
        End Property
        Public Property ConsideraVersato() As Short
            Get
                Return GetFieldShort(Me(dtIMP_088.ConsideraVersatoColumn), dtIMP_088.ConsideraVersatoColumn.ColumnName)
            End Get
            Set(value As Short)
                If Not "0|1".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna ConsideraVersato della tabella IMP_088", value.ToString))
                    Exit Property
                End If
                SetField(Me(dtIMP_088.ConsideraVersatoColumn), value, dtIMP_088.ConsideraVersatoColumn.ColumnName)
            End Set
        End Property
        Public Property TipoBilancio() As Short
            Get
                Return GetFieldShort(Me(dtIMP_088.TipoBilancioColumn), dtIMP_088.TipoBilancioColumn.ColumnName)
            End Get
            Set(value As Short)
                SetField(Me(dtIMP_088.TipoBilancioColumn), value, dtIMP_088.TipoBilancioColumn.ColumnName)
            End Set
        End Property
        Public Property Sys_NumArc() As String
            Get
                Return GetFieldString(Me(dtIMP_088.Sys_NumArcColumn), dtIMP_088.Sys_NumArcColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dtIMP_088.Sys_NumArcColumn), value, dtIMP_088.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        Public Property Sys_Identity() As Integer
            Get
                Return GetFieldInt(Me(dtIMP_088.Sys_IdentityColumn), dtIMP_088.Sys_IdentityColumn.ColumnName)
            End Get
            Set(value As Integer)
                SetField(Me(dtIMP_088.Sys_IdentityColumn), value, dtIMP_088.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        Public Property Sys_NumDic() As Integer
            Get
                Return GetFieldInt(Me(dtIMP_088.Sys_NumDicColumn), dtIMP_088.Sys_NumDicColumn.ColumnName)
            End Get
            Set(value As Integer)
                SetField(Me(dtIMP_088.Sys_NumDicColumn), value, dtIMP_088.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
    End Class
End Class
