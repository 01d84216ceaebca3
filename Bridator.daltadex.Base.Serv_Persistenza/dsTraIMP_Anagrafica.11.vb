' Gives the _IMP_088Row class of the dsTraIMP_Anagrafica dataset a typed property for each of a
' set of dtIMP_088 columns: a family of Int16 StatoMessaggi fields, several String fields, two
' more Int16 fields and three Sys_ fields. Every getter reads the row's own cell through the
' Me(column) indexer and passes that value, with the column name, to a DataRowBase helper chosen
' by type: GetFieldShort, GetFieldString or GetFieldInt. Every setter passes the cell, the new
' value and the column name to SetField. Only ConsideraVersato checks what it writes, and the
' others hand any value of their type to SetField unchecked. The properties share no state beyond
' the row itself, so they can be called in any order.
Imports Bridator.Framework.Base.Serv_DefBase
Partial Public Class dsTraIMP_Anagrafica
    Inherits DataSetBase
#Region " Typed DataRow "
	
	Partial Public Class _IMP_088Row
        Inherits DataRowBase

		''' <summary>
		''' First of the StatoMessaggi properties; all of them down to StatoMessaggiACE repeat this
		''' exact shape and differ only in the dtIMP_088 column they point at, so a new status
		''' column is added by copying one block and changing the column reference in all four
		''' places.
		''' </summary>
		Public Property StatoMessaggiCAC() As Int16
			Get
				' Me(column) yields the raw cell as Object, and GetFieldShort receives it together
				' with the column name and returns the Int16 given back to the caller; any
				' conversion of the raw value happens inside that helper, not here.
				Return Me.GetFieldShort(Me(dtIMP_088.StatoMessaggiCACColumn), dtIMP_088.StatoMessaggiCACColumn.ColumnName)
			End Get
			Set (ByVal value As Int16)
				' The current cell value goes in before the new value, so SetField has both the
				' old and new contents plus the column name; no range check is done on this side,
				' and any Int16 from -32768 to 32767 is forwarded.
				Me.SetField(Me(dtIMP_088.StatoMessaggiCACColumn), value, dtIMP_088.StatoMessaggiCACColumn.ColumnName)
			End Set
		End Property
		
		''' <summary>
		''' The column is reached through a member of dtIMP_088 rather than a string literal, both
		''' for the indexer and for ColumnName, so renaming that member breaks compilation instead
		''' of failing at run time.
		''' </summary>
		Public Property StatoMessaggiINP() As Int16
			Get
				Return Me.GetFieldShort(Me(dtIMP_088.StatoMessaggiINPColumn), dtIMP_088.StatoMessaggiINPColumn.ColumnName)
			End Get
			Set (ByVal value As Int16)
				Me.SetField(Me(dtIMP_088.StatoMessaggiINPColumn), value, dtIMP_088.StatoMessaggiINPColumn.ColumnName)
			End Set
		End Property
		
		Public Property StatoMessaggiICF() As Int16
			Get
				Return Me.GetFieldShort(Me(dtIMP_088.StatoMessaggiICFColumn), dtIMP_088.StatoMessaggiICFColumn.ColumnName)
			End Get
			Set (ByVal value As Int16)
				Me.SetField(Me(dtIMP_088.StatoMessaggiICFColumn), value, dtIMP_088.StatoMessaggiICFColumn.ColumnName)
			End Set
		End Property
		
		Public Property StatoMessaggiQUI() As Int16
			Get
				Return Me.GetFieldShort(Me(dtIMP_088.StatoMessaggiQUIColumn), dtIMP_088.StatoMessaggiQUIColumn.ColumnName)
			End Get
			Set (ByVal value As Int16)
				Me.SetField(Me(dtIMP_088.StatoMessaggiQUIColumn), value, dtIMP_088.StatoMessaggiQUIColumn.ColumnName)
			End Set
		End Property
		
		Public Property StatoMessaggiCN() As Int16
			Get
				Return Me.GetFieldShort(Me(dtIMP_088.StatoMessaggiCNColumn), dtIMP_088.StatoMessaggiCNColumn.ColumnName)
			End Get
			Set (ByVal value As Int16)
				Me.SetField(Me(dtIMP_088.StatoMessaggiCNColumn), value, dtIMP_088.StatoMessaggiCNColumn.ColumnName)
			End Set
		End Property
		
		''' <summary>
		''' Same read and write path as StatoMessaggiCAC; keep getter and setter on the same column
		''' when editing, since a mismatch would read one column and write another without any
		''' error.
		''' </summary>
		Public Property StatoMessaggiGEN() As Int16
			Get
				Return Me.GetFieldShort(Me(dtIMP_088.StatoMessaggiGENColumn), dtIMP_088.StatoMessaggiGENColumn.ColumnName)
			End Get
			Set (ByVal value As Int16)
				Me.SetField(Me(dtIMP_088.StatoMessaggiGENColumn), value, dtIMP_088.StatoMessaggiGENColumn.ColumnName)
			End Set
		End Property
		
		Public Property StatoMessaggiUTP() As Int16
			Get
				Return Me.GetFieldShort(Me(dtIMP_088.StatoMessaggiUTPColumn), dtIMP_088.StatoMessaggiUTPColumn.ColumnName)
			End Get
			Set (ByVal value As Int16)
				Me.SetField(Me(dtIMP_088.StatoMessaggiUTPColumn), value, dtIMP_088.StatoMessaggiUTPColumn.ColumnName)
			End Set
		End Property
		
		Public Property StatoMessaggiPER() As Int16
			Get
				Return Me.GetFieldShort(Me(dtIMP_088.StatoMessaggiPERColumn), dtIMP_088.StatoMessaggiPERColumn.ColumnName)
			End Get
			Set (ByVal value As Int16)
				Me.SetField(Me(dtIMP_088.StatoMessaggiPERColumn), value, dtIMP_088.StatoMessaggiPERColumn.ColumnName)
			End Set
		End Property
		
		Public Property StatoMessaggiSOC() As Int16
			Get
				Return Me.GetFieldShort(Me(dtIMP_088.StatoMessaggiSOCColumn), dtIMP_088.StatoMessaggiSOCColumn.ColumnName)
			End Get
			Set (ByVal value As Int16)
				Me.SetField(Me(dtIMP_088.StatoMessaggiSOCColumn), value, dtIMP_088.StatoMessaggiSOCColumn.ColumnName)
			End Set
		End Property
		
		Public Property StatoMessaggiRS() As Int16
			Get
				Return Me.GetFieldShort(Me(dtIMP_088.StatoMessaggiRSColumn), dtIMP_088.StatoMessaggiRSColumn.ColumnName)
			End Get
			Set (ByVal value As Int16)
				Me.SetField(Me(dtIMP_088.StatoMessaggiRSColumn), value, dtIMP_088.StatoMessaggiRSColumn.ColumnName)
			End Set
		End Property
		
		Public Property StatoMessaggiRIE() As Int16
			Get
				Return Me.GetFieldShort(Me(dtIMP_088.StatoMessaggiRIEColumn), dtIMP_088.StatoMessaggiRIEColumn.ColumnName)
			End Get
			Set (ByVal value As Int16)
				Me.SetField(Me(dtIMP_088.StatoMessaggiRIEColumn), value, dtIMP_088.StatoMessaggiRIEColumn.ColumnName)
			End Set
		End Property
		
		Public Property StatoMessaggiRIV() As Int16
			Get
				Return Me.GetFieldShort(Me(dtIMP_088.StatoMessaggiRIVColumn), dtIMP_088.StatoMessaggiRIVColumn.ColumnName)
			End Get
			Set (ByVal value As Int16)
				Me.SetField(Me(dtIMP_088.StatoMessaggiRIVColumn), value, dtIMP_088.StatoMessaggiRIVColumn.ColumnName)
			End Set
		End Property
		
		''' <summary>
		''' Plain Int16 status like the ones above; nothing in this class links its value to any
		''' other StatoMessaggi column.
		''' </summary>
		Public Property StatoMessaggiCE() As Int16
			Get
				Return Me.GetFieldShort(Me(dtIMP_088.StatoMessaggiCEColumn), dtIMP_088.StatoMessaggiCEColumn.ColumnName)
			End Get
			Set (ByVal value As Int16)
				Me.SetField(Me(dtIMP_088.StatoMessaggiCEColumn), value, dtIMP_088.StatoMessaggiCEColumn.ColumnName)
			End Set
		End Property
		
		Public Property StatoMessaggiRL() As Int16
			Get
				Return Me.GetFieldShort(Me(dtIMP_088.StatoMessaggiRLColumn), dtIMP_088.StatoMessaggiRLColumn.ColumnName)
			End Get
			Set (ByVal value As Int16)
				Me.SetField(Me(dtIMP_088.StatoMessaggiRLColumn), value, dtIMP_088.StatoMessaggiRLColumn.ColumnName)
			End Set
		End Property
		
		Public Property StatoMessaggiIRA() As Int16
			Get
				Return Me.GetFieldShort(Me(dtIMP_088.StatoMessaggiIRAColumn), dtIMP_088.StatoMessaggiIRAColumn.ColumnName)
			End Get
			Set (ByVal value As Int16)
				Me.SetField(Me(dtIMP_088.StatoMessaggiIRAColumn), value, dtIMP_088.StatoMessaggiIRAColumn.ColumnName)
			End Set
		End Property
		
		Public Property StatoMessaggiRK() As Int16
			Get
				Return Me.GetFieldShort(Me(dtIMP_088.StatoMessaggiRKColumn), dtIMP_088.StatoMessaggiRKColumn.ColumnName)
			End Get
			Set (ByVal value As Int16)
				Me.SetField(Me(dtIMP_088.StatoMessaggiRKColumn), value, dtIMP_088.StatoMessaggiRKColumn.ColumnName)
			End Set
		End Property
		
		Public Property StatoMessaggiRJ() As Int16
			Get
				Return Me.GetFieldShort(Me(dtIMP_088.StatoMessaggiRJColumn), dtIMP_088.StatoMessaggiRJColumn.ColumnName)
			End Get
			Set (ByVal value As Int16)
				Me.SetField(Me(dtIMP_088.StatoMessaggiRJColumn), value, dtIMP_088.StatoMessaggiRJColumn.ColumnName)
			End Set
		End Property
		
		Public Property StatoMessaggiTR() As Int16
			Get
				Return Me.GetFieldShort(Me(dtIMP_088.StatoMessaggiTRColumn), dtIMP_088.StatoMessaggiTRColumn.ColumnName)
			End Get
			Set (ByVal value As Int16)
				Me.SetField(Me(dtIMP_088.StatoMessaggiTRColumn), value, dtIMP_088.StatoMessaggiTRColumn.ColumnName)
			End Set
		End Property
		
		Public Property StatoMessaggiRU() As Int16
			Get
				Return Me.GetFieldShort(Me(dtIMP_088.StatoMessaggiRUColumn), dtIMP_088.StatoMessaggiRUColumn.ColumnName)
			End Get
			Set (ByVal value As Int16)
				Me.SetField(Me(dtIMP_088.StatoMessaggiRUColumn), value, dtIMP_088.StatoMessaggiRUColumn.ColumnName)
			End Set
		End Property
		
		Public Property StatoMessaggiRH() As Int16
			Get
				Return Me.GetFieldShort(Me(dtIMP_088.StatoMessaggiRHColumn), dtIMP_088.StatoMessaggiRHColumn.ColumnName)
			End Get
			Set (ByVal value As Int16)
				Me.SetField(Me(dtIMP_088.StatoMessaggiRHColumn), value, dtIMP_088.StatoMessaggiRHColumn.ColumnName)
			End Set
		End Property
		
		Public Property StatoMessaggiRT() As Int16
			Get
				Return Me.GetFieldShort(Me(dtIMP_088.StatoMessaggiRTColumn), dtIMP_088.StatoMessaggiRTColumn.ColumnName)
			End Get
			Set (ByVal value As Int16)
				Me.SetField(Me(dtIMP_088.StatoMessaggiRTColumn), value, dtIMP_088.StatoMessaggiRTColumn.ColumnName)
			End Set
		End Property
		
		''' <summary>
		''' Last of the StatoMessaggi family; the String-typed properties that follow switch the
		''' getter to GetFieldString but keep the same SetField call.
		''' </summary>
		Public Property StatoMessaggiACE() As Int16
			Get
				Return Me.GetFieldShort(Me(dtIMP_088.StatoMessaggiACEColumn), dtIMP_088.StatoMessaggiACEColumn.ColumnName)
			End Get
			Set (ByVal value As Int16)
				Me.SetField(Me(dtIMP_088.StatoMessaggiACEColumn), value, dtIMP_088.StatoMessaggiACEColumn.ColumnName)
			End Set
		End Property
		
		''' <summary>
		''' Stored and returned as a String; no date parsing or format check happens here, so
		''' whatever text a caller assigns is what later reads return.
		''' </summary>
		Public Property DatVarImpCaFi() As String
			Get
				Return Me.GetFieldString(Me(dtIMP_088.DatVarImpCaFiColumn), dtIMP_088.DatVarImpCaFiColumn.ColumnName)
			End Get
			Set (ByVal value As String)
				Me.SetField(Me(dtIMP_088.DatVarImpCaFiColumn), value, dtIMP_088.DatVarImpCaFiColumn.ColumnName)
			End Set
		End Property
		
		''' <summary>
		''' Also plain text with no time parsing; this class does not tie it to DatVarImpCaFi, so
		''' each must be set on its own.
		''' </summary>
		Public Property OraVarImpCaFi() As String
			Get
				Return Me.GetFieldString(Me(dtIMP_088.OraVarImpCaFiColumn), dtIMP_088.OraVarImpCaFiColumn.ColumnName)
			End Get
			Set (ByVal value As String)
				Me.SetField(Me(dtIMP_088.OraVarImpCaFiColumn), value, dtIMP_088.OraVarImpCaFiColumn.ColumnName)
			End Set
		End Property
		
		''' <summary>
		''' One of three separate String columns in the ChkLst_ImpCaFi group; nothing in this class
		''' keeps Yes, No and UnNec consistent with each other, so a caller can set more than one of
		''' them.
		''' </summary>
		Public Property ChkLst_ImpCaFiYes() As String
			Get
				Return Me.GetFieldString(Me(dtIMP_088.ChkLst_ImpCaFiYesColumn), dtIMP_088.ChkLst_ImpCaFiYesColumn.ColumnName)
			End Get
			Set (ByVal value As String)
				Me.SetField(Me(dtIMP_088.ChkLst_ImpCaFiYesColumn), value, dtIMP_088.ChkLst_ImpCaFiYesColumn.ColumnName)
			End Set
		End Property
		
		Public Property ChkLst_ImpCaFiNo() As String
			Get
				Return Me.GetFieldString(Me(dtIMP_088.ChkLst_ImpCaFiNoColumn), dtIMP_088.ChkLst_ImpCaFiNoColumn.ColumnName)
			End Get
			Set (ByVal value As String)
				Me.SetField(Me(dtIMP_088.ChkLst_ImpCaFiNoColumn), value, dtIMP_088.ChkLst_ImpCaFiNoColumn.ColumnName)
			End Set
		End Property
		
		Public Property ChkLst_ImpCaFiUnNec() As String
			Get
				Return Me.GetFieldString(Me(dtIMP_088.ChkLst_ImpCaFiUnNecColumn), dtIMP_088.ChkLst_ImpCaFiUnNecColumn.ColumnName)
			End Get
			Set (ByVal value As String)
				Me.SetField(Me(dtIMP_088.ChkLst_ImpCaFiUnNecColumn), value, dtIMP_088.ChkLst_ImpCaFiUnNecColumn.ColumnName)
			End Set
		End Property
		
		''' <summary>
		''' Plain String pass-through with no check on the text written.
		''' </summary>
		Public Property ImpCasFiscEseguito() As String
			Get
				Return Me.GetFieldString(Me(dtIMP_088.ImpCasFiscEseguitoColumn), dtIMP_088.ImpCasFiscEseguitoColumn.ColumnName)
			End Get
			Set (ByVal value As String)
				Me.SetField(Me(dtIMP_088.ImpCasFiscEseguitoColumn), value, dtIMP_088.ImpCasFiscEseguitoColumn.ColumnName)
			End Set
		End Property
		
		''' <summary>
		''' Same String read and write path as the fields above.
		''' </summary>
		Public Property DichDaRedditi() As String
			Get
				Return Me.GetFieldString(Me(dtIMP_088.DichDaRedditiColumn), dtIMP_088.DichDaRedditiColumn.ColumnName)
			End Get
			Set (ByVal value As String)
				Me.SetField(Me(dtIMP_088.DichDaRedditiColumn), value, dtIMP_088.DichDaRedditiColumn.ColumnName)
			End Set
		End Property
		
		''' <summary>
		''' Only property in this class whose setter filters values; its getter is unchanged and
		''' returns whatever Int16 the column already holds.
		''' </summary>
		Public Property ConsideraVersato() As Int16
			Get
				Return Me.GetFieldShort(Me(dtIMP_088.ConsideraVersatoColumn), dtIMP_088.ConsideraVersatoColumn.ColumnName)
			End Get
			Set (ByVal value As Int16)
				' The test is a substring check on the decimal text of value: 0 gives "0" and 1
				' gives "1", both found in "0|1"; 10 gives "10" and -1 gives "-1", neither found.
				' No Int16 prints as "|" or "0|", so only 0 and 1 reach SetField.
				If "0|1".Contains(value.ToString) Then
					Me.SetField(Me(dtIMP_088.ConsideraVersatoColumn), value, dtIMP_088.ConsideraVersatoColumn.ColumnName)
				Else
					' A rejected value raises no exception: the user sees a modal message naming
					' the value and the column, the cell keeps its previous contents, and the
					' caller carries on as if the assignment had finished.
					MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna ConsideraVersato della tabella IMP_088", value.ToString))
				End If
			End Set
		End Property
		
		''' <summary>
		''' Unlike ConsideraVersato, this Int16 setter has no allowed-value check, so any Int16 is
		''' passed to SetField.
		''' </summary>
		Public Property TipoBilancio() As Int16
			Get
				Return Me.GetFieldShort(Me(dtIMP_088.TipoBilancioColumn), dtIMP_088.TipoBilancioColumn.ColumnName)
			End Get
			Set (ByVal value As Int16)
				Me.SetField(Me(dtIMP_088.TipoBilancioColumn), value, dtIMP_088.TipoBilancioColumn.ColumnName)
			End Set
		End Property
		
		''' <summary>
		''' First of the Sys_ fields; kept as a String and handled exactly like the other String
		''' properties.
		''' </summary>
		Public Property Sys_NumArc() As String
			Get
				Return Me.GetFieldString(Me(dtIMP_088.Sys_NumArcColumn), dtIMP_088.Sys_NumArcColumn.ColumnName)
			End Get
			Set (ByVal value As String)
				Me.SetField(Me(dtIMP_088.Sys_NumArcColumn), value, dtIMP_088.Sys_NumArcColumn.ColumnName)
			End Set
		End Property
		
		''' <summary>
		''' Read through GetFieldInt because the column is Int32; the setter passes any Int32 to
		''' SetField, so this class does nothing to stop a caller from changing it.
		''' </summary>
		Public Property Sys_Identity() As Int32
			Get
				Return Me.GetFieldInt(Me(dtIMP_088.Sys_IdentityColumn), dtIMP_088.Sys_IdentityColumn.ColumnName)
			End Get
			Set (ByVal value As Int32)
				Me.SetField(Me(dtIMP_088.Sys_IdentityColumn), value, dtIMP_088.Sys_IdentityColumn.ColumnName)
			End Set
		End Property
		
		''' <summary>
		''' Int32 like Sys_Identity, using the same GetFieldInt and SetField path with no check on
		''' the value.
		''' </summary>
		Public Property Sys_NumDic() As Int32
			Get
				Return Me.GetFieldInt(Me(dtIMP_088.Sys_NumDicColumn), dtIMP_088.Sys_NumDicColumn.ColumnName)
			End Get
			Set (ByVal value As Int32)
				Me.SetField(Me(dtIMP_088.Sys_NumDicColumn), value, dtIMP_088.Sys_NumDicColumn.ColumnName)
			End Set
		End Property
		
	End Class
	
#End Region
	
End Class
