Option Strict Off
Option Explicit On

Partial Public Class ds740_155
	Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
	
	Partial Public Class _740_155Row
		Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
		
		Public Property Calc_I_10() As Short
			Get
				Return Me.GetFieldShort(Me(Me.dt740_155.Calc_I_10Column), Me.dt740_155.Calc_I_10Column.ColumnName)
			End Get
			Set
				If Not "0|1".Contains(value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_I_10 della tabella 740_155", value.ToString()))
				Else
					Me.SetField(Me(Me.dt740_155.Calc_I_10Column), value, Me.dt740_155.Calc_I_10Column.ColumnName)
				End If
			End Set
		End Property
		
		Public Property I_10_11() As Decimal
			Get
				Return Me.GetFieldDec(Me(Me.dt740_155.I_10_11Column), Me.dt740_155.I_10_11Column.ColumnName, False)
			End Get
			Set
				Me.SetField(Me(Me.dt740_155.I_10_11Column), Value, Me.dt740_155.I_10_11Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property I_10_11(ByVal bolNegative As Boolean) As Decimal
			Get
				Return Me.GetFieldDec(Me(Me.dt740_155.I_10_11Column), Me.dt740_155.I_10_11Column.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property I_10_12() As Decimal
			Get
				Return Me.GetFieldDec(Me(Me.dt740_155.I_10_12Column), Me.dt740_155.I_10_12Column.ColumnName, False)
			End Get
			Set
				Me.SetField(Me(Me.dt740_155.I_10_12Column), Value, Me.dt740_155.I_10_12Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property I_10_12(ByVal bolNegative As Boolean) As Decimal
			Get
				Return Me.GetFieldDec(Me(Me.dt740_155.I_10_12Column), Me.dt740_155.I_10_12Column.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property I_10_13() As Decimal
			Get
				Return Me.GetFieldDec(Me(Me.dt740_155.I_10_13Column), Me.dt740_155.I_10_13Column.ColumnName, False)
			End Get
			Set
				Me.SetField(Me(Me.dt740_155.I_10_13Column), Value, Me.dt740_155.I_10_13Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property I_10_13(ByVal bolNegative As Boolean) As Decimal
			Get
				Return Me.GetFieldDec(Me(Me.dt740_155.I_10_13Column), Me.dt740_155.I_10_13Column.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property I_10_14() As Decimal
			Get
				Return Me.GetFieldDec(Me(Me.dt740_155.I_10_14Column), Me.dt740_155.I_10_14Column.ColumnName, False)
			End Get
			Set
				Me.SetField(Me(Me.dt740_155.I_10_14Column), Value, Me.dt740_155.I_10_14Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property I_10_14(ByVal bolNegative As Boolean) As Decimal
			Get
				Return Me.GetFieldDec(Me(Me.dt740_155.I_10_14Column), Me.dt740_155.I_10_14Column.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property Calc_I_11() As Short
			Get
				Return Me.GetFieldShort(Me(Me.dt740_155.Calc_I_11Column), Me.dt740_155.Calc_I_11Column.ColumnName)
			End Get
			Set
				If Not "0|1".Contains(value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_I_11 della tabella 740_155", value.ToString()))
				Else
					Me.SetField(Me(Me.dt740_155.Calc_I_11Column), value, Me.dt740_155.Calc_I_11Column.ColumnName)
				End If
			End Set
		End Property
		
		Public Property I_11_11() As Decimal
			Get
				Return Me.GetFieldDec(Me(Me.dt740_155.I_11_11Column), Me.dt740_155.I_11_11Column.ColumnName, False)
			End Get
			Set
				Me.SetField(Me(Me.dt740_155.I_11_11Column), Value, Me.dt740_155.I_11_11Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property I_11_11(ByVal bolNegative As Boolean) As Decimal
			Get
				Return Me.GetFieldDec(Me(Me.dt740_155.I_11_11Column), Me.dt740_155.I_11_11Column.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property I_11_12() As Decimal
			Get
				Return Me.GetFieldDec(Me(Me.dt740_155.I_11_12Column), Me.dt740_155.I_11_12Column.ColumnName, False)
			End Get
			Set
				Me.SetField(Me(Me.dt740_155.I_11_12Column), Value, Me.dt740_155.I_11_12Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property I_11_12(ByVal bolNegative As Boolean) As Decimal
			Get
				Return Me.GetFieldDec(Me(Me.dt740_155.I_11_12Column), Me.dt740_155.I_11_12Column.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property I_11_13() As Decimal
			Get
				Return Me.GetFieldDec(Me(Me.dt740_155.I_11_13Column), Me.dt740_155.I_11_13Column.ColumnName, False)
			End Get
			Set
				Me.SetField(Me(Me.dt740_155.I_11_13Column), Value, Me.dt740_155.I_11_13Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property I_11_13(ByVal bolNegative As Boolean) As Decimal
			Get
				Return Me.GetFieldDec(Me(Me.dt740_155.I_11_13Column), Me.dt740_155.I_11_13Column.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property I_11_14() As Decimal
			Get
				Return Me.GetFieldDec(Me(Me.dt740_155.I_11_14Column), Me.dt740_155.I_11_14Column.ColumnName, False)
			End Get
			Set
				Me.SetField(Me(Me.dt740_155.I_11_14Column), Value, Me.dt740_155.I_11_14Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property I_11_14(ByVal bolNegative As Boolean) As Decimal
			Get
				Return Me.GetFieldDec(Me(Me.dt740_155.I_11_14Column), Me.dt740_155.I_11_14Column.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property I_11_15() As Decimal
			Get
				Return Me.GetFieldDec(Me(Me.dt740_155.I_11_15Column), Me.dt740_155.I_11_15Column.ColumnName, False)
			End Get
			Set
				Me.SetField(Me(Me.dt740_155.I_11_15Column), Value, Me.dt740_155.I_11_15Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property I_11_15(ByVal bolNegative As Boolean) As Decimal
			Get
				Return Me.GetFieldDec(Me(Me.dt740_155.I_11_15Column), Me.dt740_155.I_11_15Column.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property I_Tot_11() As Decimal
			Get
				Return Me.GetFieldDec(Me(Me.dt740_155.I_Tot_11Column), Me.dt740_155.I_Tot_11Column.ColumnName, False)
			End Get
			Set
				Me.SetField(Me(Me.dt740_155.I_Tot_11Column), Value, Me.dt740_155.I_Tot_11Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property I_Tot_11(ByVal bolNegative As Boolean) As Decimal
			Get
				Return Me.GetFieldDec(Me(Me.dt740_155.I_Tot_11Column), Me.dt740_155.I_Tot_11Column.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property I_Tot_12() As Decimal
			Get
				Return Me.GetFieldDec(Me(Me.dt740_155.I_Tot_12Column), Me.dt740_155.I_Tot_12Column.ColumnName, False)
			End Get
			Set
				Me.SetField(Me(Me.dt740_155.I_Tot_12Column), Value, Me.dt740_155.I_Tot_12Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property I_Tot_12(ByVal bolNegative As Boolean) As Decimal
			Get
				Return Me.GetFieldDec(Me(Me.dt740_155.I_Tot_12Column), Me.dt740_155.I_Tot_12Column.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property I_Tot_13() As Decimal
			Get
				Return Me.GetFieldDec(Me(Me.dt740_155.I_Tot_13Column), Me.dt740_155.I_Tot_13Column.ColumnName, False)
			End Get
			Set
				Me.SetField(Me(Me.dt740_155.I_Tot_13Column), Value, Me.dt740_155.I_Tot_13Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property I_Tot_13(ByVal bolNegative As Boolean) As Decimal
			Get
				Return Me.GetFieldDec(Me(Me.dt740_155.I_Tot_13Column), Me.dt740_155.I_Tot_13Column.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property I_Tot_14() As Decimal
			Get
				Return Me.GetFieldDec(Me(Me.dt740_155.I_Tot_14Column), Me.dt740_155.I_Tot_14Column.ColumnName, False)
			End Get
			Set
				Me.SetField(Me(Me.dt740_155.I_Tot_14Column), Value, Me.dt740_155.I_Tot_14Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property I_Tot_14(ByVal bolNegative As Boolean) As Decimal
			Get
				Return Me.GetFieldDec(Me(Me.dt740_155.I_Tot_14Column), Me.dt740_155.I_Tot_14Column.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property I_Tot_15() As Decimal
			Get
				Return Me.GetFieldDec(Me(Me.dt740_155.I_Tot_15Column), Me.dt740_155.I_Tot_15Column.ColumnName, False)
			End Get
			Set
				Me.SetField(Me(Me.dt740_155.I_Tot_15Column), Value, Me.dt740_155.I_Tot_15Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property I_Tot_15(ByVal bolNegative As Boolean) As Decimal
			Get
				Return Me.GetFieldDec(Me(Me.dt740_155.I_Tot_15Column), Me.dt740_155.I_Tot_15Column.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property I_Annota1() As String
			Get
				Return Me.GetFieldString(Me(Me.dt740_155.I_Annota1Column), Me.dt740_155.I_Annota1Column.ColumnName)
			End Get
			Set
				Me.SetField(Me(Me.dt740_155.I_Annota1Column), Value, Me.dt740_155.I_Annota1Column.ColumnName)
			End Set
		End Property
		
		Public Property I_Annota2() As String
			Get
				Return Me.GetFieldString(Me(Me.dt740_155.I_Annota2Column), Me.dt740_155.I_Annota2Column.ColumnName)
			End Get
			Set
				Me.SetField(Me(Me.dt740_155.I_Annota2Column), Value, Me.dt740_155.I_Annota2Column.ColumnName)
			End Set
		End Property
		
		Public Property Sys_NumArc() As String
			Get
				Return Me.GetFieldString(Me(Me.dt740_155.Sys_NumArcColumn), Me.dt740_155.Sys_NumArcColumn.ColumnName)
			End Get
			Set
				Me.SetField(Me(Me.dt740_155.Sys_NumArcColumn), Value, Me.dt740_155.Sys_NumArcColumn.ColumnName)
			End Set
		End Property
		
		Public Property Sys_Identity() As Integer
			Get
				Return Me.GetFieldInt(Me(Me.dt740_155.Sys_IdentityColumn), Me.dt740_155.Sys_IdentityColumn.ColumnName)
			End Get
			Set
				Me.SetField(Me(Me.dt740_155.Sys_IdentityColumn), Value, Me.dt740_155.Sys_IdentityColumn.ColumnName)
			End Set
		End Property
		
		Public Property Sys_NumDic() As Integer
			Get
				Return Me.GetFieldInt(Me(Me.dt740_155.Sys_NumDicColumn), Me.dt740_155.Sys_NumDicColumn.ColumnName)
			End Get
			Set
				Me.SetField(Me(Me.dt740_155.Sys_NumDicColumn), Value, Me.dt740_155.Sys_NumDicColumn.ColumnName)
			End Set
		End Property
	End Class
End Class
