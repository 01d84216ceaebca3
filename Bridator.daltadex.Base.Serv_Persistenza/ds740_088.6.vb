' Gives each row of the 740_088 table typed properties, one per column, so callers read and write
' fields through named members. Every getter uses the column object that dt740_088 exposes to
' fetch the row's raw item, then passes that item and the column's name to a base-class helper,
' which returns it as a String or a Short. Every setter hands the new value and the same column
' name to the base SetField. Three Short properties, SceltaAnomalie2, TipoPres2 and
' Calcolo_FRedditi, first check the value against a fixed list; an unlisted value shows a message
' box and leaves the field unchanged. The row type sits inside a partial dataset class, so other
' declarations of that class can add to it.
Partial Public Class ds740_088
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase


#Region " Strongly Typed Declarations "


	Partial Public Class _740_088Row
		Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

		''' <summary>
		''' The Old_ properties from here to Old_NR share one shape: the getter reads the item
		''' through GetFieldString and the setter writes through SetField. Only the column changes
		''' from one to the next, so a new String column can be added by copying any of them and
		''' changing the column references in all four places.
		''' </summary>
		Public Property Old_S() As String
			Get
				' The getter returns GetFieldString's result as it is, so what a null or
				' database-null item turns into is decided in the base helper, not in this class.
				Return MyBase.GetFieldString(MyBase.Item(dt740_088.Old_SColumn), dt740_088.Old_SColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				' There is no check on the incoming text, so any string goes straight to SetField.
				' Compare the checked Short setters near the end of the class.
				MyBase.SetField(MyBase.Item(dt740_088.Old_SColumn), Value, dt740_088.Old_SColumn.ColumnName)
			End Set
		End Property

		Public Property Old_T() As String
			Get
				Return MyBase.GetFieldString(MyBase.Item(dt740_088.Old_TColumn), dt740_088.Old_TColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				MyBase.SetField(MyBase.Item(dt740_088.Old_TColumn), Value, dt740_088.Old_TColumn.ColumnName)
			End Set
		End Property

		Public Property Old_U() As String
			Get
				Return MyBase.GetFieldString(MyBase.Item(dt740_088.Old_UColumn), dt740_088.Old_UColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				MyBase.SetField(MyBase.Item(dt740_088.Old_UColumn), Value, dt740_088.Old_UColumn.ColumnName)
			End Set
		End Property

		Public Property Old_W() As String
			Get
				Return MyBase.GetFieldString(MyBase.Item(dt740_088.Old_WColumn), dt740_088.Old_WColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				MyBase.SetField(MyBase.Item(dt740_088.Old_WColumn), Value, dt740_088.Old_WColumn.ColumnName)
			End Set
		End Property

		Public Property Old_X() As String
			Get
				Return MyBase.GetFieldString(MyBase.Item(dt740_088.Old_XColumn), dt740_088.Old_XColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				MyBase.SetField(MyBase.Item(dt740_088.Old_XColumn), Value, dt740_088.Old_XColumn.ColumnName)
			End Set
		End Property

		Public Property Old_Ivs() As String
			Get
				Return MyBase.GetFieldString(MyBase.Item(dt740_088.Old_IvsColumn), dt740_088.Old_IvsColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				MyBase.SetField(MyBase.Item(dt740_088.Old_IvsColumn), Value, dt740_088.Old_IvsColumn.ColumnName)
			End Set
		End Property

		Public Property Old_ConPro() As String
			Get
				Return MyBase.GetFieldString(MyBase.Item(dt740_088.Old_ConProColumn), dt740_088.Old_ConProColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				MyBase.SetField(MyBase.Item(dt740_088.Old_ConProColumn), Value, dt740_088.Old_ConProColumn.ColumnName)
			End Set
		End Property

		Public Property Old_FC() As String
			Get
				Return MyBase.GetFieldString(MyBase.Item(dt740_088.Old_FCColumn), dt740_088.Old_FCColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				MyBase.SetField(MyBase.Item(dt740_088.Old_FCColumn), Value, dt740_088.Old_FCColumn.ColumnName)
			End Set
		End Property

		Public Property Old_CE() As String
			Get
				Return MyBase.GetFieldString(MyBase.Item(dt740_088.Old_CEColumn), dt740_088.Old_CEColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				MyBase.SetField(MyBase.Item(dt740_088.Old_CEColumn), Value, dt740_088.Old_CEColumn.ColumnName)
			End Set
		End Property

		Public Property Old_Comp() As String
			Get
				Return MyBase.GetFieldString(MyBase.Item(dt740_088.Old_CompColumn), dt740_088.Old_CompColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				MyBase.SetField(MyBase.Item(dt740_088.Old_CompColumn), Value, dt740_088.Old_CompColumn.ColumnName)
			End Set
		End Property

		Public Property Old_LM() As String
			Get
				Return MyBase.GetFieldString(MyBase.Item(dt740_088.Old_LMColumn), dt740_088.Old_LMColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				MyBase.SetField(MyBase.Item(dt740_088.Old_LMColumn), Value, dt740_088.Old_LMColumn.ColumnName)
			End Set
		End Property

		Public Property Old_Autocerti() As String
			Get
				Return MyBase.GetFieldString(MyBase.Item(dt740_088.Old_AutocertiColumn), dt740_088.Old_AutocertiColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				MyBase.SetField(MyBase.Item(dt740_088.Old_AutocertiColumn), Value, dt740_088.Old_AutocertiColumn.ColumnName)
			End Set
		End Property

		Public Property Old_VO() As String
			Get
				Return MyBase.GetFieldString(MyBase.Item(dt740_088.Old_VOColumn), dt740_088.Old_VOColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				MyBase.SetField(MyBase.Item(dt740_088.Old_VOColumn), Value, dt740_088.Old_VOColumn.ColumnName)
			End Set
		End Property

		Public Property Old_DI() As String
			Get
				Return MyBase.GetFieldString(MyBase.Item(dt740_088.Old_DIColumn), dt740_088.Old_DIColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				MyBase.SetField(MyBase.Item(dt740_088.Old_DIColumn), Value, dt740_088.Old_DIColumn.ColumnName)
			End Set
		End Property

		Public Property Old_xMille() As String
			Get
				Return MyBase.GetFieldString(MyBase.Item(dt740_088.Old_xMilleColumn), dt740_088.Old_xMilleColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				MyBase.SetField(MyBase.Item(dt740_088.Old_xMilleColumn), Value, dt740_088.Old_xMilleColumn.ColumnName)
			End Set
		End Property

		Public Property Old_TR() As String
			Get
				Return MyBase.GetFieldString(MyBase.Item(dt740_088.Old_TRColumn), dt740_088.Old_TRColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				MyBase.SetField(MyBase.Item(dt740_088.Old_TRColumn), Value, dt740_088.Old_TRColumn.ColumnName)
			End Set
		End Property

		Public Property Old_DirCam() As String
			Get
				Return MyBase.GetFieldString(MyBase.Item(dt740_088.Old_DirCamColumn), dt740_088.Old_DirCamColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				MyBase.SetField(MyBase.Item(dt740_088.Old_DirCamColumn), Value, dt740_088.Old_DirCamColumn.ColumnName)
			End Set
		End Property

		Public Property Old_LC() As String
			Get
				Return MyBase.GetFieldString(MyBase.Item(dt740_088.Old_LCColumn), dt740_088.Old_LCColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				MyBase.SetField(MyBase.Item(dt740_088.Old_LCColumn), Value, dt740_088.Old_LCColumn.ColumnName)
			End Set
		End Property

		Public Property Old_NR() As String
			Get
				Return MyBase.GetFieldString(MyBase.Item(dt740_088.Old_NRColumn), dt740_088.Old_NRColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				MyBase.SetField(MyBase.Item(dt740_088.Old_NRColumn), Value, dt740_088.Old_NRColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' CompEC is the first column after the Old_ group and uses the same unchecked String read
		''' and write.
		''' </summary>
		Public Property CompEC() As String
			Get
				Return MyBase.GetFieldString(MyBase.Item(dt740_088.CompECColumn), dt740_088.CompECColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				MyBase.SetField(MyBase.Item(dt740_088.CompECColumn), Value, dt740_088.CompECColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' NumModErrCont is typed Short. Reads go through GetFieldShort instead of GetFieldString,
		''' so the base class converts the stored item to a Short. Writes pass the Short to the same
		''' SetField that the String properties use.
		''' </summary>
		Public Property NumModErrCont() As Short
			Get
				Return MyBase.GetFieldShort(MyBase.Item(dt740_088.NumModErrContColumn), dt740_088.NumModErrContColumn.ColumnName)
			End Get
			Set(ByVal Value As Short)
				' This setter checks nothing, unlike those of SceltaAnomalie2, TipoPres2 and
				' Calcolo_FRedditi, so any value in the Short range is stored.
				MyBase.SetField(MyBase.Item(dt740_088.NumModErrContColumn), Value, dt740_088.NumModErrContColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' ImpTelem stores whatever string it is given; this class checks neither its length nor
		''' its content.
		''' </summary>
		Public Property ImpTelem() As String
			Get
				Return MyBase.GetFieldString(MyBase.Item(dt740_088.ImpTelemColumn), dt740_088.ImpTelemColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				MyBase.SetField(MyBase.Item(dt740_088.ImpTelemColumn), Value, dt740_088.ImpTelemColumn.ColumnName)
			End Set
		End Property

		Public Property DichStudiChiusa() As String
			Get
				Return MyBase.GetFieldString(MyBase.Item(dt740_088.DichStudiChiusaColumn), dt740_088.DichStudiChiusaColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				MyBase.SetField(MyBase.Item(dt740_088.DichStudiChiusaColumn), Value, dt740_088.DichStudiChiusaColumn.ColumnName)
			End Set
		End Property

		Public Property DichStudiAnamalia() As String
			Get
				Return MyBase.GetFieldString(MyBase.Item(dt740_088.DichStudiAnamaliaColumn), dt740_088.DichStudiAnamaliaColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				MyBase.SetField(MyBase.Item(dt740_088.DichStudiAnamaliaColumn), Value, dt740_088.DichStudiAnamaliaColumn.ColumnName)
			End Set
		End Property

		Public Property DichStudiStampata() As String
			Get
				Return MyBase.GetFieldString(MyBase.Item(dt740_088.DichStudiStampataColumn), dt740_088.DichStudiStampataColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				MyBase.SetField(MyBase.Item(dt740_088.DichStudiStampataColumn), Value, dt740_088.DichStudiStampataColumn.ColumnName)
			End Set
		End Property

		Public Property Scelta2() As String
			Get
				Return MyBase.GetFieldString(MyBase.Item(dt740_088.Scelta2Column), dt740_088.Scelta2Column.ColumnName)
			End Get
			Set(ByVal Value As String)
				MyBase.SetField(MyBase.Item(dt740_088.Scelta2Column), Value, dt740_088.Scelta2Column.ColumnName)
			End Set
		End Property

		Public Property DescrScelta2() As String
			Get
				Return MyBase.GetFieldString(MyBase.Item(dt740_088.DescrScelta2Column), dt740_088.DescrScelta2Column.ColumnName)
			End Get
			Set(ByVal Value As String)
				MyBase.SetField(MyBase.Item(dt740_088.DescrScelta2Column), Value, dt740_088.DescrScelta2Column.ColumnName)
			End Set
		End Property

		''' <summary>
		''' Reads are not checked; only the setter limits which values reach the row.
		''' </summary>
		Public Property SceltaAnomalie2() As Short
			Get
				Return MyBase.GetFieldShort(MyBase.Item(dt740_088.SceltaAnomalie2Column), dt740_088.SceltaAnomalie2Column.ColumnName)
			End Get
			Set(ByVal Value As Short)
				' The check turns the Short into text and looks for it as a substring of the
				' pipe-separated list. A Short's text holds only digits and an optional minus
				' sign, and the list's single digits are separated by pipes, so exactly 0 to 4
				' match. For Value = 3 the text "3" is found and the field is written, while 5, 12
				' and -1 are not found.
				If Not "0|1|2|3|4".Contains(Value.ToString) Then
					' A rejected value raises no exception. The user sees a message naming the
					' value, the column and the table, and the setter returns with the field still
					' holding its previous value. A caller therefore cannot tell from the call
					' alone that nothing was stored.
					MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna SceltaAnomalie2 della tabella 740_088", Value.ToString))
				Else
					' This line runs only for a listed value and writes the same way as the
					' unchecked properties do.
					MyBase.SetField(MyBase.Item(dt740_088.SceltaAnomalie2Column), Value, dt740_088.SceltaAnomalie2Column.ColumnName)
				End If
			End Set
		End Property

		Public Property TipoPres2() As Short
			Get
				Return MyBase.GetFieldShort(MyBase.Item(dt740_088.TipoPres2Column), dt740_088.TipoPres2Column.ColumnName)
			End Get
			Set(ByVal Value As Short)
				' This is the same substring test with a shorter list: 0 to 3 pass, so 4 is
				' refused here although SceltaAnomalie2 accepts it.
				If Not "0|1|2|3".Contains(Value.ToString) Then
					MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipoPres2 della tabella 740_088", Value.ToString))
				Else
					MyBase.SetField(MyBase.Item(dt740_088.TipoPres2Column), Value, dt740_088.TipoPres2Column.ColumnName)
				End If
			End Set
		End Property

		''' <summary>
		''' NumProtTel1_2 and NumProtTel2_2 are plain String columns with no format check when
		''' reading or writing.
		''' </summary>
		Public Property NumProtTel1_2() As String
			Get
				Return MyBase.GetFieldString(MyBase.Item(dt740_088.NumProtTel1_2Column), dt740_088.NumProtTel1_2Column.ColumnName)
			End Get
			Set(ByVal Value As String)
				MyBase.SetField(MyBase.Item(dt740_088.NumProtTel1_2Column), Value, dt740_088.NumProtTel1_2Column.ColumnName)
			End Set
		End Property

		Public Property NumProtTel2_2() As String
			Get
				Return MyBase.GetFieldString(MyBase.Item(dt740_088.NumProtTel2_2Column), dt740_088.NumProtTel2_2Column.ColumnName)
			End Get
			Set(ByVal Value As String)
				MyBase.SetField(MyBase.Item(dt740_088.NumProtTel2_2Column), Value, dt740_088.NumProtTel2_2Column.ColumnName)
			End Set
		End Property

		Public Property GiaScar2() As String
			Get
				Return MyBase.GetFieldString(MyBase.Item(dt740_088.GiaScar2Column), dt740_088.GiaScar2Column.ColumnName)
			End Get
			Set(ByVal Value As String)
				MyBase.SetField(MyBase.Item(dt740_088.GiaScar2Column), Value, dt740_088.GiaScar2Column.ColumnName)
			End Set
		End Property

		''' <summary>
		''' DatPresenta2 is held as a String, not a date; the property neither parses nor formats
		''' the text.
		''' </summary>
		Public Property DatPresenta2() As String
			Get
				Return MyBase.GetFieldString(MyBase.Item(dt740_088.DatPresenta2Column), dt740_088.DatPresenta2Column.ColumnName)
			End Get
			Set(ByVal Value As String)
				MyBase.SetField(MyBase.Item(dt740_088.DatPresenta2Column), Value, dt740_088.DatPresenta2Column.ColumnName)
			End Set
		End Property

		Public Property DichOrdInt730() As String
			Get
				Return MyBase.GetFieldString(MyBase.Item(dt740_088.DichOrdInt730Column), dt740_088.DichOrdInt730Column.ColumnName)
			End Get
			Set(ByVal Value As String)
				MyBase.SetField(MyBase.Item(dt740_088.DichOrdInt730Column), Value, dt740_088.DichOrdInt730Column.ColumnName)
			End Set
		End Property

		''' <summary>
		''' Calcolo_FRedditi behaves as a two-state value, since only 0 and 1 get through the
		''' setter's check.
		''' </summary>
		Public Property Calcolo_FRedditi() As Short
			Get
				Return MyBase.GetFieldShort(MyBase.Item(dt740_088.Calcolo_FRedditiColumn), dt740_088.Calcolo_FRedditiColumn.ColumnName)
			End Get
			Set(ByVal Value As Short)
				' With the list "0|1", Value = 1 gives "1", which is found, so the field is
				' written. Value = 10 gives "10", which does not occur in the list, so it is
				' refused even though it begins with an accepted digit.
				If Not "0|1".Contains(Value.ToString) Then
					' As in the other checked setters, a refusal only shows a message, and the
					' earlier value stays in the row.
					MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calcolo_FRedditi della tabella 740_088", Value.ToString))
				Else
					' The write happens only after the check has passed, so this column can never
					' receive a value other than 0 or 1 through this property.
					MyBase.SetField(MyBase.Item(dt740_088.Calcolo_FRedditiColumn), Value, dt740_088.Calcolo_FRedditiColumn.ColumnName)
				End If
			End Set
		End Property

	End Class

#End Region

End Class
