' Adds typed accessors to the _IMP_072Row row class of dsTraIMP_Dichiarazione, each reading or
' writing one column of the row's table dtIMP_072. Every accessor takes the column object from
' dtIMP_072 twice: once to index the row's Item, and once for its ColumnName. That value and name
' are then handed to the base helpers GetFieldlong, GetFieldDec, GetFieldShort, GetFieldString or
' SetField. Long and Decimal columns come in pairs: a read/write form that always passes False as
' the last helper argument, and a read-only overload that forwards the caller's bolNegative
' instead. The class keeps no state of its own beyond the row. Only the CP1_Aliquota setter
' validates its input before writing.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraIMP_Dichiarazione
	Inherits DataSetBase


	Partial Public Class _IMP_072Row
		Inherits DataRowBase

'-- CP0_RedditoConc - ReddCPB - Reddito che concorre alla formazione del reddito (redditi imponibili)
Public Property ReddCPB() As Long
			Get
				' The parameterless getter passes False as the last argument of GetFieldlong, so
				' ReddCPB returns exactly what ReddCPB(False) returns; the same pairing holds for
				' every Long and Decimal column in this class.
				Return GetFieldlong(Me.Item(Me.dtIMP_072.ReddCPBColumn), Me.dtIMP_072.ReddCPBColumn.ColumnName, False)
			End Get
			Set
				' SetField receives the row's current cell value, the new value and the column
				' name; no range or sign check is made here for any Long column, so zero and
				' negative values go straight to SetField.
				SetField(Me.Item(Me.dtIMP_072.ReddCPBColumn), Value, Me.dtIMP_072.ReddCPBColumn.ColumnName)
			End Set
		End Property


		''' <summary>
		''' VB overloads by parameter list, so this read-only form can share the name with the
		''' read/write ReddCPB() and lets a caller forward its own bolNegative to GetFieldlong
		''' instead of the fixed False.
		''' </summary>
		Public ReadOnly Property ReddCPB(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me.Item(Me.dtIMP_072.ReddCPBColumn), Me.dtIMP_072.ReddCPBColumn.ColumnName, bolNegative)
			End Get				
		End Property

'-- CP0_Importi2 - RedPartCPB - Riduzioni di perdite
Public ReadOnly Property RedPartCPB(ByVal bolNegative As Boolean) As Long
			Get
				' RedPartCPB exists only in this read-only, flag-taking form, so through this
				' class it can be read but not set, and every read must supply the bolNegative
				' argument.
				Return GetFieldlong(Me.Item(Me.dtIMP_072.RedPartCPBColumn), Me.dtIMP_072.RedPartCPBColumn.ColumnName, bolNegative)
			End Get				
		End Property

'-- CP0_RedditoConc - ReddCPB_A - Reddito che concorre alla formazione del reddito (redditi imponibili)
Public Property ReddCPB_A() As Long
			Get
				' ReddCPB_A repeats the ReddCPB pattern on its own column; no code here copies or
				' compares values between the two columns.
				Return GetFieldlong(Me.Item(Me.dtIMP_072.ReddCPB_AColumn), Me.dtIMP_072.ReddCPB_AColumn.ColumnName, False)
			End Get
			Set
				SetField(Me.Item(Me.dtIMP_072.ReddCPB_AColumn), Value, Me.dtIMP_072.ReddCPB_AColumn.ColumnName)
			End Set
		End Property


		Public ReadOnly Property ReddCPB_A(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me.Item(Me.dtIMP_072.ReddCPB_AColumn), Me.dtIMP_072.ReddCPB_AColumn.ColumnName, bolNegative)
			End Get				
		End Property

'-- CP0_Importi2 - PerdPartCPB - Perdite Dichiarate Separ.Trasparenza (art. 115, c. 1, lett. a) e b) TUIR) - Utilizzate
Public Property PerdPartCPB() As Long
			Get
				Return GetFieldlong(Me.Item(Me.dtIMP_072.PerdPartCPBColumn), Me.dtIMP_072.PerdPartCPBColumn.ColumnName, False)
			End Get
			Set
				SetField(Me.Item(Me.dtIMP_072.PerdPartCPBColumn), Value, Me.dtIMP_072.PerdPartCPBColumn.ColumnName)
			End Set
		End Property


		Public ReadOnly Property PerdPartCPB(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me.Item(Me.dtIMP_072.PerdPartCPBColumn), Me.dtIMP_072.PerdPartCPBColumn.ColumnName, bolNegative)
			End Get				
		End Property

'-- CP0_Importi2 - UtiPrivUnico_flag - Utilizzo della perdita generata nei periodi d'imposta precedenti al 2004 ai sensi dell'art. 8, comma 3 del D.L. 29/11/2008, n. 185 - convertito con modificazioni dalla L. 28/01/2009, n. 2
Public Property UtiPrivUnico_flag() As Short
			Get
				' UtiPrivUnico_flag is a Short column read through GetFieldShort, which takes no
				' flag argument, so unlike the Long columns it has no bolNegative overload.
				Return GetFieldShort(Me.Item(Me.dtIMP_072.UtiPrivUnico_flagColumn), Me.dtIMP_072.UtiPrivUnico_flagColumn.ColumnName)
			End Get
			Set
				SetField(Me.Item(Me.dtIMP_072.UtiPrivUnico_flagColumn), Value, Me.dtIMP_072.UtiPrivUnico_flagColumn.ColumnName)
			End Set
		End Property

'-- CP0_Importiaziendali - VarDimCod98 - Dimensione d'impresa 
Public Property VarDimCod98() As String
			Get
				' Each VarDimCod string column is read through GetFieldString and sits beside a
				' Long VarDimVal column with the same suffix (98, 66, 67, 82, 83); nothing here
				' checks that both halves of a pair are filled or cleared together.
				Return GetFieldString(Me.Item(Me.dtIMP_072.VarDimCod98Column), Me.dtIMP_072.VarDimCod98Column.ColumnName)
			End Get
			Set
				SetField(Me.Item(Me.dtIMP_072.VarDimCod98Column), Value, Me.dtIMP_072.VarDimCod98Column.ColumnName)
			End Set
		End Property

'-- CP0_Importiaziendali - VarDimVal98 - Valore (Utile o perdita)
Public Property VarDimVal98() As Long
			Get
				Return GetFieldlong(Me.Item(Me.dtIMP_072.VarDimVal98Column), Me.dtIMP_072.VarDimVal98Column.ColumnName, False)
			End Get
			Set
				SetField(Me.Item(Me.dtIMP_072.VarDimVal98Column), Value, Me.dtIMP_072.VarDimVal98Column.ColumnName)
			End Set
		End Property


		Public ReadOnly Property VarDimVal98(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me.Item(Me.dtIMP_072.VarDimVal98Column), Me.dtIMP_072.VarDimVal98Column.ColumnName, bolNegative)
			End Get				
		End Property

'-- CP0_Importiaziendali - FlagIrapCod98 - Esercizio delle attività agricole
Public Property FlagIrapCod98() As Long
			Get
				' FlagIrapCod98 is held as a Long and read through GetFieldlong like the amounts,
				' which is why it also gets a bolNegative overload.
				Return GetFieldlong(Me.Item(Me.dtIMP_072.FlagIrapCod98Column), Me.dtIMP_072.FlagIrapCod98Column.ColumnName, False)
			End Get
			Set
				SetField(Me.Item(Me.dtIMP_072.FlagIrapCod98Column), Value, Me.dtIMP_072.FlagIrapCod98Column.ColumnName)
			End Set
		End Property


		Public ReadOnly Property FlagIrapCod98(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me.Item(Me.dtIMP_072.FlagIrapCod98Column), Me.dtIMP_072.FlagIrapCod98Column.ColumnName, bolNegative)
			End Get				
		End Property

'-- CP0_Importiaziendali - VarDimCod66 - Dimensione d'impresa 
Public Property VarDimCod66() As String
			Get
				Return GetFieldString(Me.Item(Me.dtIMP_072.VarDimCod66Column), Me.dtIMP_072.VarDimCod66Column.ColumnName)
			End Get
			Set
				SetField(Me.Item(Me.dtIMP_072.VarDimCod66Column), Value, Me.dtIMP_072.VarDimCod66Column.ColumnName)
			End Set
		End Property

'-- CP0_Importiaziendali - VarDimVal66 - Valore (Utile o perdita)
Public Property VarDimVal66() As Long
			Get
				Return GetFieldlong(Me.Item(Me.dtIMP_072.VarDimVal66Column), Me.dtIMP_072.VarDimVal66Column.ColumnName, False)
			End Get
			Set
				SetField(Me.Item(Me.dtIMP_072.VarDimVal66Column), Value, Me.dtIMP_072.VarDimVal66Column.ColumnName)
			End Set
		End Property


		Public ReadOnly Property VarDimVal66(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me.Item(Me.dtIMP_072.VarDimVal66Column), Me.dtIMP_072.VarDimVal66Column.ColumnName, bolNegative)
			End Get				
		End Property

'-- CP0_Importiaziendali - VarDimCod67 - Dimensione d'impresa 
Public Property VarDimCod67() As String
			Get
				Return GetFieldString(Me.Item(Me.dtIMP_072.VarDimCod67Column), Me.dtIMP_072.VarDimCod67Column.ColumnName)
			End Get
			Set
				SetField(Me.Item(Me.dtIMP_072.VarDimCod67Column), Value, Me.dtIMP_072.VarDimCod67Column.ColumnName)
			End Set
		End Property

'-- CP0_Importiaziendali - VarDimVal67 - Valore (Utile o perdita)
Public Property VarDimVal67() As Long
			Get
				Return GetFieldlong(Me.Item(Me.dtIMP_072.VarDimVal67Column), Me.dtIMP_072.VarDimVal67Column.ColumnName, False)
			End Get
			Set
				SetField(Me.Item(Me.dtIMP_072.VarDimVal67Column), Value, Me.dtIMP_072.VarDimVal67Column.ColumnName)
			End Set
		End Property


		Public ReadOnly Property VarDimVal67(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me.Item(Me.dtIMP_072.VarDimVal67Column), Me.dtIMP_072.VarDimVal67Column.ColumnName, bolNegative)
			End Get				
		End Property

'-- CP0_Importiaziendali - VarDimCod82 - Dimensione d'impresa 
Public Property VarDimCod82() As String
			Get
				Return GetFieldString(Me.Item(Me.dtIMP_072.VarDimCod82Column), Me.dtIMP_072.VarDimCod82Column.ColumnName)
			End Get
			Set
				SetField(Me.Item(Me.dtIMP_072.VarDimCod82Column), Value, Me.dtIMP_072.VarDimCod82Column.ColumnName)
			End Set
		End Property

'-- CP0_Importiaziendali - VarDimVal82 - Valore (Utile o perdita)
Public Property VarDimVal82() As Long
			Get
				Return GetFieldlong(Me.Item(Me.dtIMP_072.VarDimVal82Column), Me.dtIMP_072.VarDimVal82Column.ColumnName, False)
			End Get
			Set
				SetField(Me.Item(Me.dtIMP_072.VarDimVal82Column), Value, Me.dtIMP_072.VarDimVal82Column.ColumnName)
			End Set
		End Property


		Public ReadOnly Property VarDimVal82(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me.Item(Me.dtIMP_072.VarDimVal82Column), Me.dtIMP_072.VarDimVal82Column.ColumnName, bolNegative)
			End Get				
		End Property

'-- CP0_Importiaziendali - VarDimCod83 - Dimensione d'impresa 
Public Property VarDimCod83() As String
			Get
				Return GetFieldString(Me.Item(Me.dtIMP_072.VarDimCod83Column), Me.dtIMP_072.VarDimCod83Column.ColumnName)
			End Get
			Set
				SetField(Me.Item(Me.dtIMP_072.VarDimCod83Column), Value, Me.dtIMP_072.VarDimCod83Column.ColumnName)
			End Set
		End Property

'-- CP0_Importiaziendali - VarDimVal83 - Valore (Utile o perdita)
Public Property VarDimVal83() As Long
			Get
				Return GetFieldlong(Me.Item(Me.dtIMP_072.VarDimVal83Column), Me.dtIMP_072.VarDimVal83Column.ColumnName, False)
			End Get
			Set
				SetField(Me.Item(Me.dtIMP_072.VarDimVal83Column), Value, Me.dtIMP_072.VarDimVal83Column.ColumnName)
			End Set
		End Property


		Public ReadOnly Property VarDimVal83(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me.Item(Me.dtIMP_072.VarDimVal83Column), Me.dtIMP_072.VarDimVal83Column.ColumnName, bolNegative)
			End Get				
		End Property

'-- CP1_RedditoMotiviBase - CP1_RedditoConc - Reddito di partecipazione al consolidato
Public Property CP1_RedditoConc() As Long
			Get
				' CP1_RedditoConc, CP1_RedditoAnteCPB and CP1_Imponibile are stored in separate
				' columns, and no property here derives one from another, so any relation between
				' them is not enforced by this class.
				Return GetFieldlong(Me.Item(Me.dtIMP_072.CP1_RedditoConcColumn), Me.dtIMP_072.CP1_RedditoConcColumn.ColumnName, False)
			End Get
			Set
				SetField(Me.Item(Me.dtIMP_072.CP1_RedditoConcColumn), Value, Me.dtIMP_072.CP1_RedditoConcColumn.ColumnName)
			End Set
		End Property


		Public ReadOnly Property CP1_RedditoConc(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me.Item(Me.dtIMP_072.CP1_RedditoConcColumn), Me.dtIMP_072.CP1_RedditoConcColumn.ColumnName, bolNegative)
			End Get				
		End Property

'-- CP1_RedditoMotiviBase - CP1_RedditoAnteCPB - Reddito in perdita, da consolidare, in presenza di soggetti non residenti o di uscite di soggetti 
Public Property CP1_RedditoAnteCPB() As Long
			Get
				Return GetFieldlong(Me.Item(Me.dtIMP_072.CP1_RedditoAnteCPBColumn), Me.dtIMP_072.CP1_RedditoAnteCPBColumn.ColumnName, False)
			End Get
			Set
				SetField(Me.Item(Me.dtIMP_072.CP1_RedditoAnteCPBColumn), Value, Me.dtIMP_072.CP1_RedditoAnteCPBColumn.ColumnName)
			End Set
		End Property


		Public ReadOnly Property CP1_RedditoAnteCPB(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me.Item(Me.dtIMP_072.CP1_RedditoAnteCPBColumn), Me.dtIMP_072.CP1_RedditoAnteCPBColumn.ColumnName, bolNegative)
			End Get				
		End Property

'-- CP1_RedditoMotiviBase - CP1_Imponibile - Reddito Imponibile
Public Property CP1_Imponibile() As Long
			Get
				Return GetFieldlong(Me.Item(Me.dtIMP_072.CP1_ImponibileColumn), Me.dtIMP_072.CP1_ImponibileColumn.ColumnName, False)
			End Get
			Set
				SetField(Me.Item(Me.dtIMP_072.CP1_ImponibileColumn), Value, Me.dtIMP_072.CP1_ImponibileColumn.ColumnName)
			End Set
		End Property


		Public ReadOnly Property CP1_Imponibile(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me.Item(Me.dtIMP_072.CP1_ImponibileColumn), Me.dtIMP_072.CP1_ImponibileColumn.ColumnName, bolNegative)
			End Get				
		End Property

'-- CP1_RedditoImponibile - CP1_IndiceISA - Indice ISA
Public Property CP1_IndiceISA() As Decimal
			Get
				' CP1_IndiceISA is a Decimal column read through GetFieldDec with the same fixed
				' False, so fractional values are returned as Decimal rather than through the Long
				' helper.
				Return GetFieldDec(Me.Item(Me.dtIMP_072.CP1_IndiceISAColumn), Me.dtIMP_072.CP1_IndiceISAColumn.ColumnName, False)
			End Get
			Set
				SetField(Me.Item(Me.dtIMP_072.CP1_IndiceISAColumn), Value, Me.dtIMP_072.CP1_IndiceISAColumn.ColumnName)
			End Set
		End Property


		Public ReadOnly Property CP1_IndiceISA(ByVal bolNegative As Boolean) As Decimal
			Get
				Return GetFieldDec(Me.Item(Me.dtIMP_072.CP1_IndiceISAColumn), Me.dtIMP_072.CP1_IndiceISAColumn.ColumnName, bolNegative)
			End Get				
		End Property

'-- CP1_RedditoImponibile - CP1_Aliquota - Aliquota
Public Property CP1_Aliquota_Flag() As Short
			Get
				' CP1_Aliquota_Flag is a Short column separate from CP1_Aliquota; its setter has
				' no combo check, so any Short value is passed to SetField.
				Return GetFieldShort(Me.Item(Me.dtIMP_072.CP1_Aliquota_FlagColumn), Me.dtIMP_072.CP1_Aliquota_FlagColumn.ColumnName)
			End Get
			Set
				SetField(Me.Item(Me.dtIMP_072.CP1_Aliquota_FlagColumn), Value, Me.dtIMP_072.CP1_Aliquota_FlagColumn.ColumnName)
			End Set
		End Property

	''' <summary>
	''' CP1_Aliquota is the only property in this class whose setter validates; the getter reads
	''' through GetFieldDec with False and checks nothing, so a value placed in the row by any other
	''' path is returned as it stands.
	''' </summary>
	Public Property CP1_Aliquota() As Decimal
		Get
				Return GetFieldDec(Me.Item(Me.dtIMP_072.CP1_AliquotaColumn), Me.dtIMP_072.CP1_AliquotaColumn.ColumnName, False)
			End Get
		Set
'--- ATTENZIONE - Possibilità di inserire solo valori previsti dalla combo associata alla colonna portata in inpur '
			If Not "0|1|2|3|4|5".Contains(Value.ToString("G29"))  Then
				' The check above compares text: the value, written without trailing zeros, must
				' appear inside "0|1|2|3|4|5". For example, 3 and 3.00D pass, while 7, 10 and
				' 3.5D are refused. On refusal a modal message box names the
				' value and no exception is raised, so the caller cannot tell the write was
				' skipped.
				MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CP1_Aliquota della tabella IMP_072", Value.ToString))
				' Exit Property leaves the setter before SetField runs, so the row keeps whatever
				' value it held before the call.
				Exit Property
			End If
			' Reached only when the text check passed: 0.00D formats as "0" and is stored, while
			' -1 formats as "-1", which does not occur in the list, and is refused; any fractional
			' value is refused whatever decimal separator the culture uses, since neither "." nor
			' "," appears in the list.
			SetField(Me.Item(Me.dtIMP_072.CP1_AliquotaColumn), Value, Me.dtIMP_072.CP1_AliquotaColumn.ColumnName)
		End Set
	End Property

		''' <summary>
		''' This read-only form applies no combo check because it only reads; it forwards
		''' bolNegative to GetFieldDec like the other Decimal overloads.
		''' </summary>
		Public ReadOnly Property CP1_Aliquota(ByVal bolNegative As Boolean) As Decimal
			Get
				Return GetFieldDec(Me.Item(Me.dtIMP_072.CP1_AliquotaColumn), Me.dtIMP_072.CP1_AliquotaColumn.ColumnName, bolNegative)
			End Get				
		End Property

'-- CP1_RedditoImponibile - CP1_Imposta - Imposta
Public Property CP1_Imposta() As Long
			Get
				' CP1_Imposta is stored on its own; nothing here computes it from CP1_Imponibile
				' or CP1_Aliquota, so changing either of those leaves the stored tax unchanged.
				Return GetFieldlong(Me.Item(Me.dtIMP_072.CP1_ImpostaColumn), Me.dtIMP_072.CP1_ImpostaColumn.ColumnName, False)
			End Get
			Set
				SetField(Me.Item(Me.dtIMP_072.CP1_ImpostaColumn), Value, Me.dtIMP_072.CP1_ImpostaColumn.ColumnName)
			End Set
		End Property


		Public ReadOnly Property CP1_Imposta(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me.Item(Me.dtIMP_072.CP1_ImpostaColumn), Me.dtIMP_072.CP1_ImpostaColumn.ColumnName, bolNegative)
			End Get				
		End Property

'-- CP3_Section - CP3_NumMod - Numero modulo
Public Property CP3_NumMod() As Short
			Get
				' CP3_NumMod and CP3_TotImp are plain accessors; no code here ties the module
				' number to the total or checks the number against any range.
				Return GetFieldShort(Me.Item(Me.dtIMP_072.CP3_NumModColumn), Me.dtIMP_072.CP3_NumModColumn.ColumnName)
			End Get
			Set
				SetField(Me.Item(Me.dtIMP_072.CP3_NumModColumn), Value, Me.dtIMP_072.CP3_NumModColumn.ColumnName)
			End Set
		End Property

'-- CP3_Section - CP3_TotImp - Totale importo 
Public Property CP3_TotImp() As Long
			Get
				Return GetFieldlong(Me.Item(Me.dtIMP_072.CP3_TotImpColumn), Me.dtIMP_072.CP3_TotImpColumn.ColumnName, False)
			End Get
			Set
				SetField(Me.Item(Me.dtIMP_072.CP3_TotImpColumn), Value, Me.dtIMP_072.CP3_TotImpColumn.ColumnName)
			End Set
		End Property


		Public ReadOnly Property CP3_TotImp(ByVal bolNegative As Boolean) As Long
			Get
				' Same call as the parameterless CP3_TotImp getter except that the caller's
				' bolNegative replaces the fixed False.
				Return GetFieldlong(Me.Item(Me.dtIMP_072.CP3_TotImpColumn), Me.dtIMP_072.CP3_TotImpColumn.ColumnName, bolNegative)
			End Get				
		End Property


	End Class

End Class
