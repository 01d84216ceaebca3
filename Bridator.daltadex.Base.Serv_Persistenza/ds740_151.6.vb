' Exposes the columns of one 740_151 data row as typed properties. Reads go through the base
' helpers GetFieldShort, GetFieldlong and GetFieldString, and writes go through SetField; each
' call passes both the column taken from dt740_151 and that column's ColumnName. Code columns
' accept only the values listed in their setter. A rejected value shows a MsgBox and leaves the
' stored field as it was, with no exception raised to the caller. Each Long column has a
' read/write property and a read-only overload taking bolNegative, and the plain getter is that
' same call with bolNegative fixed at False.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_151
    Inherits DataSetBase

	Partial Public Class _740_151Row
		Inherits DataRowBase

	''' <summary>
	''' Code column paired with the amount in R5ContrSosp; its setter only allows 0 to 3. Nothing
	''' here ties the two columns together, so changing the code leaves the amount as it is.
	''' </summary>
	Public Property R5CodiceContrSosp As Short
		Get
			Return GetFieldShort(Me(dt740_151.R5CodiceContrSospColumn), dt740_151.R5CodiceContrSospColumn.ColumnName)
		End Get

		Set(value As Short)
			'' Controllo che il valore previsto dal tabellato esista altrimenti visualizzo il messaggio di errore
			If Not "0|1|2|3".Contains(value.ToString()) Then
				' The check searches the value's text inside "0|1|2|3", so it accepts exactly 0 to
				' 3. For example, 2 gives "2", which is found. 12 gives "12", which is not found
				' because the pipes separate the digits. -1 gives "-1", which is also rejected.
				MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R5CodiceContrSosp della tabella 740_151", value.ToString))
			Else
				' Only accepted values reach this write, so a rejected value keeps whatever the
				' row held before, including a database null.
				SetField(Me(dt740_151.R5CodiceContrSospColumn), value, dt740_151.R5CodiceContrSospColumn.ColumnName)
			End If
		End Set
	End Property
	''' <summary>
	''' Same as R5ContrSosp(False), since the parameterless getter hardcodes that flag.
	''' </summary>
	Public Property R5ContrSosp As Long
		Get
			Return GetFieldlong(Me(dt740_151.R5ContrSospColumn), dt740_151.R5ContrSospColumn.ColumnName, False)
		End Get

		Set(value As Long)
			SetField(Me(dt740_151.R5ContrSospColumn), value, dt740_151.R5ContrSospColumn.ColumnName)
		End Set
	End Property
	''' <summary>
	''' Read-only overload; whatever bolNegative changes is decided inside GetFieldlong. To assign,
	''' callers must use the parameterless property.
	''' </summary>
	Public ReadOnly Property R5ContrSosp(bolNegative As Boolean) As Long
		Get
			Return GetFieldlong(Me(dt740_151.R5ContrSospColumn), dt740_151.R5ContrSospColumn.ColumnName, bolNegative)
		End Get
	End Property
	''' <summary>
	''' Free-text column with no validation, so any string, including an empty one, is stored
	''' unchanged.
	''' </summary>
	Public Property R5BaseImp As String
		Get
			Return GetFieldString(Me(dt740_151.R5BaseImpColumn), dt740_151.R5BaseImpColumn.ColumnName)
		End Get

		Set(value As String)
			SetField(Me(dt740_151.R5BaseImpColumn), value, dt740_151.R5BaseImpColumn.ColumnName)
		End Set
	End Property
	''' <summary>
	''' Stored as given; the setter does not compare it with the other R5Red amounts or derive it
	''' from them.
	''' </summary>
	Public Property R5RedCPB As Long
		Get
			Return GetFieldlong(Me(dt740_151.R5RedCPBColumn), dt740_151.R5RedCPBColumn.ColumnName, False)
		End Get

		Set(value As Long)
			SetField(Me(dt740_151.R5RedCPBColumn), value, dt740_151.R5RedCPBColumn.ColumnName)
		End Set
	End Property
	''' <summary>
	''' Same read as R5RedCPB, except that the caller chooses bolNegative instead of the fixed
	''' False.
	''' </summary>
	Public ReadOnly Property R5RedCPB(bolNegative As Boolean) As Long
		Get
			Return GetFieldlong(Me(dt740_151.R5RedCPBColumn), dt740_151.R5RedCPBColumn.ColumnName, bolNegative)
		End Get
	End Property
	''' <summary>
	''' Plain Long column; the setter stores the value without range or sign checks.
	''' </summary>
	Public Property R5RedEffettivo As Long
		Get
			Return GetFieldlong(Me(dt740_151.R5RedEffettivoColumn), dt740_151.R5RedEffettivoColumn.ColumnName, False)
		End Get

		Set(value As Long)
			SetField(Me(dt740_151.R5RedEffettivoColumn), value, dt740_151.R5RedEffettivoColumn.ColumnName)
		End Set
	End Property
	Public ReadOnly Property R5RedEffettivo(bolNegative As Boolean) As Long
		Get
			Return GetFieldlong(Me(dt740_151.R5RedEffettivoColumn), dt740_151.R5RedEffettivoColumn.ColumnName, bolNegative)
		End Get
	End Property
	''' <summary>
	''' Independent Long column; no relation to R5RedCPB or R5RedEffettivo is enforced here.
	''' </summary>
	Public Property R5RedMisto As Long
		Get
			Return GetFieldlong(Me(dt740_151.R5RedMistoColumn), dt740_151.R5RedMistoColumn.ColumnName, False)
		End Get

		Set(value As Long)
			SetField(Me(dt740_151.R5RedMistoColumn), value, dt740_151.R5RedMistoColumn.ColumnName)
		End Set
	End Property
	Public ReadOnly Property R5RedMisto(bolNegative As Boolean) As Long
		Get
			Return GetFieldlong(Me(dt740_151.R5RedMistoColumn), dt740_151.R5RedMistoColumn.ColumnName, bolNegative)
		End Get
	End Property
	''' <summary>
	''' First of five numbered code columns sharing the list 0 to 8. Because of the substring test,
	''' 8 is accepted, but 9 and 18 are rejected.
	''' </summary>
	Public Property R5BCodiceReddito As Short
		Get
			Return GetFieldShort(Me(dt740_151.R5BCodiceRedditoColumn), dt740_151.R5BCodiceRedditoColumn.ColumnName)
		End Get

		Set(value As Short)
			'' Controllo che il valore previsto dal tabellato esista altrimenti visualizzo il messaggio di errore
			If Not "0|1|2|3|4|5|6|7|8".Contains(value.ToString()) Then
				MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R5BCodiceReddito della tabella 740_151", value.ToString))
			Else
				SetField(Me(dt740_151.R5BCodiceRedditoColumn), value, dt740_151.R5BCodiceRedditoColumn.ColumnName)
			End If
		End Set
	End Property
	''' <summary>
	''' Amount paired with R5BCodiceReddito. The setter does not look at the code, so a value can be
	''' stored whatever the code holds.
	''' </summary>
	Public Property R5BReddito As Long
		Get
			Return GetFieldlong(Me(dt740_151.R5BRedditoColumn), dt740_151.R5BRedditoColumn.ColumnName, False)
		End Get

		Set(value As Long)
			SetField(Me(dt740_151.R5BRedditoColumn), value, dt740_151.R5BRedditoColumn.ColumnName)
		End Set
	End Property
	Public ReadOnly Property R5BReddito(bolNegative As Boolean) As Long
		Get
			Return GetFieldlong(Me(dt740_151.R5BRedditoColumn), dt740_151.R5BRedditoColumn.ColumnName, bolNegative)
		End Get
	End Property
	''' <summary>
	''' Second code/amount pair; validation is identical to R5BCodiceReddito.
	''' </summary>
	Public Property R5BCodiceReddito_2 As Short
		Get
			Return GetFieldShort(Me(dt740_151.R5BCodiceReddito_2Column), dt740_151.R5BCodiceReddito_2Column.ColumnName)
		End Get

		Set(value As Short)
			'' Controllo che il valore previsto dal tabellato esista altrimenti visualizzo il messaggio di errore
			If Not "0|1|2|3|4|5|6|7|8".Contains(value.ToString()) Then
				MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R5BCodiceReddito_2 della tabella 740_151", value.ToString))
			Else
				SetField(Me(dt740_151.R5BCodiceReddito_2Column), value, dt740_151.R5BCodiceReddito_2Column.ColumnName)
			End If
		End Set
	End Property
	''' <summary>
	''' Amount for the second pair, written without checks.
	''' </summary>
	Public Property R5BReddito_2 As Long
		Get
			Return GetFieldlong(Me(dt740_151.R5BReddito_2Column), dt740_151.R5BReddito_2Column.ColumnName, False)
		End Get

		Set(value As Long)
			SetField(Me(dt740_151.R5BReddito_2Column), value, dt740_151.R5BReddito_2Column.ColumnName)
		End Set
	End Property
	Public ReadOnly Property R5BReddito_2(bolNegative As Boolean) As Long
		Get
			Return GetFieldlong(Me(dt740_151.R5BReddito_2Column), dt740_151.R5BReddito_2Column.ColumnName, bolNegative)
		End Get
	End Property
	''' <summary>
	''' Third code column, with the same 0 to 8 rule and the same MsgBox on rejection.
	''' </summary>
	Public Property R5BCodiceReddito_3 As Short
		Get
			Return GetFieldShort(Me(dt740_151.R5BCodiceReddito_3Column), dt740_151.R5BCodiceReddito_3Column.ColumnName)
		End Get

		Set(value As Short)
			'' Controllo che il valore previsto dal tabellato esista altrimenti visualizzo il messaggio di errore
			If Not "0|1|2|3|4|5|6|7|8".Contains(value.ToString()) Then
				MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R5BCodiceReddito_3 della tabella 740_151", value.ToString))
			Else
				SetField(Me(dt740_151.R5BCodiceReddito_3Column), value, dt740_151.R5BCodiceReddito_3Column.ColumnName)
			End If
		End Set
	End Property
	''' <summary>
	''' Amount for the third pair.
	''' </summary>
	Public Property R5BReddito_3 As Long
		Get
			Return GetFieldlong(Me(dt740_151.R5BReddito_3Column), dt740_151.R5BReddito_3Column.ColumnName, False)
		End Get

		Set(value As Long)
			SetField(Me(dt740_151.R5BReddito_3Column), value, dt740_151.R5BReddito_3Column.ColumnName)
		End Set
	End Property
	Public ReadOnly Property R5BReddito_3(bolNegative As Boolean) As Long
		Get
			Return GetFieldlong(Me(dt740_151.R5BReddito_3Column), dt740_151.R5BReddito_3Column.ColumnName, bolNegative)
		End Get
	End Property
	''' <summary>
	''' Fourth code column; a rejected value leaves the stored code unchanged.
	''' </summary>
	Public Property R5BCodiceReddito_4 As Short
		Get
			Return GetFieldShort(Me(dt740_151.R5BCodiceReddito_4Column), dt740_151.R5BCodiceReddito_4Column.ColumnName)
		End Get

		Set(value As Short)
			'' Controllo che il valore previsto dal tabellato esista altrimenti visualizzo il messaggio di errore
			If Not "0|1|2|3|4|5|6|7|8".Contains(value.ToString()) Then
				MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R5BCodiceReddito_4 della tabella 740_151", value.ToString))
			Else
				SetField(Me(dt740_151.R5BCodiceReddito_4Column), value, dt740_151.R5BCodiceReddito_4Column.ColumnName)
			End If
		End Set
	End Property
	''' <summary>
	''' Amount for the fourth pair.
	''' </summary>
	Public Property R5BReddito_4 As Long
		Get
			Return GetFieldlong(Me(dt740_151.R5BReddito_4Column), dt740_151.R5BReddito_4Column.ColumnName, False)
		End Get

		Set(value As Long)
			SetField(Me(dt740_151.R5BReddito_4Column), value, dt740_151.R5BReddito_4Column.ColumnName)
		End Set
	End Property
	Public ReadOnly Property R5BReddito_4(bolNegative As Boolean) As Long
		Get
			Return GetFieldlong(Me(dt740_151.R5BReddito_4Column), dt740_151.R5BReddito_4Column.ColumnName, bolNegative)
		End Get
	End Property
	''' <summary>
	''' Fifth and last numbered code column, using the same 0 to 8 list.
	''' </summary>
	Public Property R5BCodiceReddito_5 As Short
		Get
			Return GetFieldShort(Me(dt740_151.R5BCodiceReddito_5Column), dt740_151.R5BCodiceReddito_5Column.ColumnName)
		End Get

		Set(value As Short)
			'' Controllo che il valore previsto dal tabellato esista altrimenti visualizzo il messaggio di errore
			If Not "0|1|2|3|4|5|6|7|8".Contains(value.ToString()) Then
				MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R5BCodiceReddito_5 della tabella 740_151", value.ToString))
			Else
				SetField(Me(dt740_151.R5BCodiceReddito_5Column), value, dt740_151.R5BCodiceReddito_5Column.ColumnName)
			End If
		End Set
	End Property
	''' <summary>
	''' Amount for the fifth pair.
	''' </summary>
	Public Property R5BReddito_5 As Long
		Get
			Return GetFieldlong(Me(dt740_151.R5BReddito_5Column), dt740_151.R5BReddito_5Column.ColumnName, False)
		End Get

		Set(value As Long)
			SetField(Me(dt740_151.R5BReddito_5Column), value, dt740_151.R5BReddito_5Column.ColumnName)
		End Set
	End Property
	Public ReadOnly Property R5BReddito_5(bolNegative As Boolean) As Long
		Get
			Return GetFieldlong(Me(dt740_151.R5BReddito_5Column), dt740_151.R5BReddito_5Column.ColumnName, bolNegative)
		End Get
	End Property
	''' <summary>
	''' Separate column, not computed from the five R5BReddito amounts; it changes only when this
	''' setter is called.
	''' </summary>
	Public Property R5BRed As Long
		Get
			Return GetFieldlong(Me(dt740_151.R5BRedColumn), dt740_151.R5BRedColumn.ColumnName, False)
		End Get

		Set(value As Long)
			SetField(Me(dt740_151.R5BRedColumn), value, dt740_151.R5BRedColumn.ColumnName)
		End Set
	End Property
	Public ReadOnly Property R5BRed(bolNegative As Boolean) As Long
		Get
			Return GetFieldlong(Me(dt740_151.R5BRedColumn), dt740_151.R5BRedColumn.ColumnName, bolNegative)
		End Get
	End Property
	''' <summary>
	''' Start-of-period text; neither format nor order against R5BPerAl is checked.
	''' </summary>
	Public Property R5BPerDal As String
		Get
			Return GetFieldString(Me(dt740_151.R5BPerDalColumn), dt740_151.R5BPerDalColumn.ColumnName)
		End Get

		Set(value As String)
			SetField(Me(dt740_151.R5BPerDalColumn), value, dt740_151.R5BPerDalColumn.ColumnName)
		End Set
	End Property
	''' <summary>
	''' End-of-period text, stored as given even if it is empty.
	''' </summary>
	Public Property R5BPerAl As String
		Get
			Return GetFieldString(Me(dt740_151.R5BPerAlColumn), dt740_151.R5BPerAlColumn.ColumnName)
		End Get

		Set(value As String)
			SetField(Me(dt740_151.R5BPerAlColumn), value, dt740_151.R5BPerAlColumn.ColumnName)
		End Set
	End Property
	''' <summary>
	''' Text code column, read as a string and validated in the setter against a fixed list.
	''' </summary>
	Public Property R5BCodice As String
		Get
			Return GetFieldString(Me(dt740_151.R5BCodiceColumn), dt740_151.R5BCodiceColumn.ColumnName)
		End Get

		Set(value As String)
			'' Controllo che il valore previsto dal tabellato esista altrimenti visualizzo il messaggio di errore
			If value <> "" AndAlso Array.IndexOf(" |A|B|C".Split("|"c), value) < 0 Then
				' An empty string skips the lookup through AndAlso and is stored. Since VB
				' compares Nothing as equal to "", Nothing is stored too. Any other value must
				' exactly match one of the split items " ", "A", "B" or "C". So a single space is
				' allowed, while "a" or "AB" is rejected.
				MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R5BCodice della tabella 740_151", value))
			Else
				SetField(Me(dt740_151.R5BCodiceColumn), value, dt740_151.R5BCodiceColumn.ColumnName)
			End If
		End Set
	End Property
	''' <summary>
	''' Plain Long column; no relation to R5BVers is enforced here.
	''' </summary>
	Public Property R5BDov As Long
		Get
			Return GetFieldlong(Me(dt740_151.R5BDovColumn), dt740_151.R5BDovColumn.ColumnName, False)
		End Get

		Set(value As Long)
			SetField(Me(dt740_151.R5BDovColumn), value, dt740_151.R5BDovColumn.ColumnName)
		End Set
	End Property
	Public ReadOnly Property R5BDov(bolNegative As Boolean) As Long
		Get
			Return GetFieldlong(Me(dt740_151.R5BDovColumn), dt740_151.R5BDovColumn.ColumnName, bolNegative)
		End Get
	End Property
	''' <summary>
	''' Stored as given; the setter does not compare it with R5BDov.
	''' </summary>
	Public Property R5BVers As Long
		Get
			Return GetFieldlong(Me(dt740_151.R5BVersColumn), dt740_151.R5BVersColumn.ColumnName, False)
		End Get

		Set(value As Long)
			SetField(Me(dt740_151.R5BVersColumn), value, dt740_151.R5BVersColumn.ColumnName)
		End Set
	End Property
	Public ReadOnly Property R5BVers(bolNegative As Boolean) As Long
		Get
			Return GetFieldlong(Me(dt740_151.R5BVersColumn), dt740_151.R5BVersColumn.ColumnName, bolNegative)
		End Get
	End Property
	''' <summary>
	''' Uses the same 0 to 3 rule as R5CodiceContrSosp, so 3 is accepted and 4 is rejected.
	''' </summary>
	Public Property R5BCodiceContrSosp As Short
		Get
			Return GetFieldShort(Me(dt740_151.R5BCodiceContrSospColumn), dt740_151.R5BCodiceContrSospColumn.ColumnName)
		End Get

		Set(value As Short)
			'' Controllo che il valore previsto dal tabellato esista altrimenti visualizzo il messaggio di errore
			If Not "0|1|2|3".Contains(value.ToString()) Then
				MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R5BCodiceContrSosp della tabella 740_151", value.ToString))
			Else
				SetField(Me(dt740_151.R5BCodiceContrSospColumn), value, dt740_151.R5BCodiceContrSospColumn.ColumnName)
			End If
		End Set
	End Property
	''' <summary>
	''' Amount paired with R5BCodiceContrSosp and written without reference to the code.
	''' </summary>
	Public Property R5BContrSosp As Long
		Get
			Return GetFieldlong(Me(dt740_151.R5BContrSospColumn), dt740_151.R5BContrSospColumn.ColumnName, False)
		End Get

		Set(value As Long)
			SetField(Me(dt740_151.R5BContrSospColumn), value, dt740_151.R5BContrSospColumn.ColumnName)
		End Set
	End Property
	Public ReadOnly Property R5BContrSosp(bolNegative As Boolean) As Long
		Get
			' The last overload follows the same pattern: the plain property equals this call with
			' bolNegative set to False.
			Return GetFieldlong(Me(dt740_151.R5BContrSospColumn), dt740_151.R5BContrSospColumn.ColumnName, bolNegative)
		End Get
	End Property
	End Class

End Class
