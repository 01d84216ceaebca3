Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_620
    Inherits DataSetBase

	Partial Public Class _740_620Row
        Inherits DataRowBase

		''' <summary>
		''' The String fields skip any code-list check, and the value goes to SetField exactly as
		''' passed.
		''' </summary>
		Public Property R6_DaCU() As String
			Get
				' A null cell is turned into a String by GetFieldString, and this getter adds no
				' conversion of its own.
				Return Me.GetFieldString(Me(Me.dt740_620.R6_DaCUColumn),  Me.dt740_620.R6_DaCUColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				' The lowercase value here is the setter's Value parameter, because VB names are
				' case-insensitive. Of String is given explicitly, which only fixes the type
				' SetField would otherwise infer from a String argument.
				Me.SetField(Of String)(Me(Me.dt740_620.R6_DaCUColumn), value,  Me.dt740_620.R6_DaCUColumn.ColumnName)
			End Set
		End Property
		
		Public Property R7_CodPen() As Short
			Get
				' The getter returns the stored code unchecked, so a 5 placed in the row other
				' than through this setter still comes back as 5.
				Return Me.GetFieldShort(Me(Me.dt740_620.R7_CodPenColumn), Me.dt740_620.R7_CodPenColumn.ColumnName)
			End Get
			Set(ByVal Value As Short)
				
				' The check is a substring search on the pipe-joined list. A Short's text never
				' contains a pipe, so only the single listed digits can match: 7 passes, while 5,
				' 12 and -1 are refused. Adding a code means extending this string and the
				' R8_CodPen copy as well.
				If Not "0|1|2|3|4|7|8|9".Contains(Value.ToString()) Then
					' The message is built with Value.ToString, so assigning 6 shows "6". The same
					' conversion has already run once in the Contains test above.
					Dim msg as string = String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R7_CodPen della tabella 740_620", Value.ToString())
					' A refused value shows a modal message box and returns without calling
					' SetField, so the column keeps its previous value. No exception is raised, so
					' the caller can only detect the refusal by reading the property back. The
					' column name in the message is literal text and must be updated if the column
					' is renamed.
					MsgBox(msg)
					Exit Property
				End If
				
				' Only values whose text was found get here. For example, 9 becomes "9", which
				' occurs in the list, and is stored.
				Me.SetField(Of Short)(Me(Me.dt740_620.R7_CodPenColumn), Value, Me.dt740_620.R7_CodPenColumn.ColumnName)
			End Set
		End Property
		
		Public Property R7_TfrAssente() As Short
			Get
				' The 0, 1, 2 list applies only on assignment. Reading returns the cell as
				' GetFieldShort converts it.
				Return Me.GetFieldShort(Me(Me.dt740_620.R7_TfrAssenteColumn), Me.dt740_620.R7_TfrAssenteColumn.ColumnName)
			End Get
			Set(ByVal Value As Short)
				
				' Only 0, 1 and 2 pass here. R8_TfrAssente repeats the same list, so the two must
				' stay in step.
				If Not "0|1|2".Contains(Value.ToString()) Then
					Dim msg as string = String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R7_TfrAssente della tabella 740_620", Value.ToString())
					MsgBox(msg)
					' Exit Property ends the setter as soon as the dialog closes, so the SetField
					' call below never runs for a refused value such as 3.
					Exit Property
				End If
				
				' A value of 1 passes the test and is written, and this is the setter's only write
				' to a column.
				Me.SetField(Of Short)(Me(Me.dt740_620.R7_TfrAssenteColumn), Value, Me.dt740_620.R7_TfrAssenteColumn.ColumnName)
			End Set
		End Property
		
		Public Property R7_AzzGG() As String
			Get
				Return Me.GetFieldString(Me(Me.dt740_620.R7_AzzGGColumn),  Me.dt740_620.R7_AzzGGColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				' R7_AzzGG and R7_GGTot are separate columns, and setting one never reads or
				' changes the other.
				Me.SetField(Of String)(Me(Me.dt740_620.R7_AzzGGColumn), value,  Me.dt740_620.R7_AzzGGColumn.ColumnName)
			End Set
		End Property
		
		Public Property R7_GGTot() As Short
			Get
				Return Me.GetFieldShort(Me(Me.dt740_620.R7_GGTotColumn), Me.dt740_620.R7_GGTotColumn.ColumnName)
			End Get
			Set(ByVal Value As Short)
				' Day counts are stored as given, with no range or code check in this setter.
				Me.SetField(Of Short)(Me(Me.dt740_620.R7_GGTotColumn), Value, Me.dt740_620.R7_GGTotColumn.ColumnName)
			End Set
		End Property
		
		Public Property R7_Redd() As Long
			Get
				' This getter calls GetFieldlong with two arguments and no bolNegative, unlike the
				' C4 and R4 getters, which pass False explicitly. R7_Redd and R7_Redd(False) agree
				' only if GetFieldlong's two-argument form behaves as bolNegative False.
				Return Me.GetFieldlong(Me(Me.dt740_620.R7_ReddColumn), Me.dt740_620.R7_ReddColumn.ColumnName)
			End Get
			Set(ByVal Value As Long)
				' Of Long is written out, although SetField would infer the same type from a Long
				' argument. The cell's current value is read through the indexer first, as in
				' every setter here.
				Me.SetField(Of Long)(Me(Me.dt740_620.R7_ReddColumn), Value, Me.dt740_620.R7_ReddColumn.ColumnName)
			End Set
		End Property
		
		''' <summary>
		''' This read-only overload reads the same column as the plain R7_Redd. Its only difference
		''' is that it passes bolNegative on to GetFieldlong. The other Long fields follow the same
		''' pattern.
		''' </summary>
		Public ReadOnly Property R7_Redd(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt740_620.R7_ReddColumn), Me.dt740_620.R7_ReddColumn.ColumnName , bolNegative)
			End Get
		End Property
		
		Public Property R7_ReddEsteri() As Short
			Get
				Return Me.GetFieldShort(Me(Me.dt740_620.R7_ReddEsteriColumn), Me.dt740_620.R7_ReddEsteriColumn.ColumnName)
			End Get
			Set(ByVal Value As Short)
				
				' Code 4 is missing from this list, so setting 4 is refused even though 3 and 5
				' are allowed. The list is 0, 1, 2, 3, 5 and 6.
				If Not "0|1|2|3|5|6".Contains(Value.ToString()) Then
					' Assigning 4 produces "4", which the Contains test does not find in
					' "0|1|2|3|5|6", so this message is built and shown.
					Dim msg as string = String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R7_ReddEsteri della tabella 740_620", Value.ToString())
					MsgBox(msg)
					Exit Property
				End If
				
				' For 5 or 6 the text is found and the value is stored. -1 gives "-1", which is
				' not found, so it never reaches this line.
				Me.SetField(Of Short)(Me(Me.dt740_620.R7_ReddEsteriColumn), Value, Me.dt740_620.R7_ReddEsteriColumn.ColumnName)
			End Set
		End Property
		
		Public Property R7_Riten() As Long
			Get
				' Every plain Long getter in the R7 and R8 groups uses this same two-argument
				' call, so whatever GetFieldlong does with two arguments applies to all of them
				' alike.
				Return Me.GetFieldlong(Me(Me.dt740_620.R7_RitenColumn), Me.dt740_620.R7_RitenColumn.ColumnName)
			End Get
			Set(ByVal Value As Long)
				Me.SetField(Of Long)(Me(Me.dt740_620.R7_RitenColumn), Value, Me.dt740_620.R7_RitenColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property R7_Riten(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt740_620.R7_RitenColumn), Me.dt740_620.R7_RitenColumn.ColumnName , bolNegative)
			End Get
		End Property
		
		Public Property R7_RITA() As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt740_620.R7_RITAColumn), Me.dt740_620.R7_RITAColumn.ColumnName)
			End Get
			Set(ByVal Value As Long)
				' R7_RITA writes only its own column, and R7_Riten is neither read nor adjusted.
				Me.SetField(Of Long)(Me(Me.dt740_620.R7_RITAColumn), Value, Me.dt740_620.R7_RITAColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property R7_RITA(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt740_620.R7_RITAColumn), Me.dt740_620.R7_RITAColumn.ColumnName , bolNegative)
			End Get
		End Property
		
		Public Property R7_AddReg() As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt740_620.R7_AddRegColumn), Me.dt740_620.R7_AddRegColumn.ColumnName)
			End Get
			Set(ByVal Value As Long)
				Me.SetField(Of Long)(Me(Me.dt740_620.R7_AddRegColumn), Value, Me.dt740_620.R7_AddRegColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property R7_AddReg(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt740_620.R7_AddRegColumn), Me.dt740_620.R7_AddRegColumn.ColumnName , bolNegative)
			End Get
		End Property
		
		Public Property R7_Acc() As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt740_620.R7_AccColumn), Me.dt740_620.R7_AccColumn.ColumnName)
			End Get
			Set(ByVal Value As Long)
				' R7_Acc and R7_AccCor are distinct columns with their own accessors, so writing
				' one leaves the other unchanged.
				Me.SetField(Of Long)(Me(Me.dt740_620.R7_AccColumn), Value, Me.dt740_620.R7_AccColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property R7_Acc(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt740_620.R7_AccColumn), Me.dt740_620.R7_AccColumn.ColumnName , bolNegative)
			End Get
		End Property
		
		Public Property R7_SaldoAddCom() As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt740_620.R7_SaldoAddComColumn), Me.dt740_620.R7_SaldoAddComColumn.ColumnName)
			End Get
			Set(ByVal Value As Long)
				' R7_SaldoAddCom is stored as assigned, and nothing here derives it from R7_AddReg
				' or R7_Acc.
				Me.SetField(Of Long)(Me(Me.dt740_620.R7_SaldoAddComColumn), Value, Me.dt740_620.R7_SaldoAddComColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property R7_SaldoAddCom(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt740_620.R7_SaldoAddComColumn), Me.dt740_620.R7_SaldoAddComColumn.ColumnName , bolNegative)
			End Get
		End Property
		
		Public Property R7_AccCor() As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt740_620.R7_AccCorColumn), Me.dt740_620.R7_AccCorColumn.ColumnName)
			End Get
			Set(ByVal Value As Long)
				Me.SetField(Of Long)(Me(Me.dt740_620.R7_AccCorColumn), Value, Me.dt740_620.R7_AccCorColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property R7_AccCor(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt740_620.R7_AccCorColumn), Me.dt740_620.R7_AccCorColumn.ColumnName , bolNegative)
			End Get
		End Property
		
		Public Property R7_CodTra390() As Short
			Get
				' The stored code is returned as GetFieldShort produces it. Because the setter
				' below accepts any Short, this field can hold values that the list-checked fields
				' would refuse, such as 5 or -1.
				Return Me.GetFieldShort(Me(Me.dt740_620.R7_CodTra390Column), Me.dt740_620.R7_CodTra390Column.ColumnName)
			End Get
			Set(ByVal Value As Short)
				' Unlike the other code fields, this setter has no allowed list. Any Short value
				' is stored as given.
				Me.SetField(Of Short)(Me(Me.dt740_620.R7_CodTra390Column), Value, Me.dt740_620.R7_CodTra390Column.ColumnName)
			End Set
		End Property
		
		Public Property R7_Tra391() As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt740_620.R7_Tra391Column), Me.dt740_620.R7_Tra391Column.ColumnName)
			End Get
			Set(ByVal Value As Long)
				' R7_Tra391 is stored independently of R7_CodTra390, and the setter does not look
				' at that code before writing the amount.
				Me.SetField(Of Long)(Me(Me.dt740_620.R7_Tra391Column), Value, Me.dt740_620.R7_Tra391Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property R7_Tra391(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt740_620.R7_Tra391Column), Me.dt740_620.R7_Tra391Column.ColumnName , bolNegative)
			End Get
		End Property
		
		Public Property R7_QuoReddEse() As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt740_620.R7_QuoReddEseColumn), Me.dt740_620.R7_QuoReddEseColumn.ColumnName)
			End Get
			Set(ByVal Value As Long)
				' The value is written as given, and this setter compares it with no other amount
				' in the row, R7_Redd included.
				Me.SetField(Of Long)(Me(Me.dt740_620.R7_QuoReddEseColumn), Value, Me.dt740_620.R7_QuoReddEseColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property R7_QuoReddEse(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt740_620.R7_QuoReddEseColumn), Me.dt740_620.R7_QuoReddEseColumn.ColumnName , bolNegative)
			End Get
		End Property
		
		Public Property R7_Ese463() As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt740_620.R7_Ese463Column), Me.dt740_620.R7_Ese463Column.ColumnName)
			End Get
			Set(ByVal Value As Long)
				Me.SetField(Of Long)(Me(Me.dt740_620.R7_Ese463Column), Value, Me.dt740_620.R7_Ese463Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property R7_Ese463(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt740_620.R7_Ese463Column), Me.dt740_620.R7_Ese463Column.ColumnName , bolNegative)
			End Get
		End Property
		
		Public Property R7_RedLav721() As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt740_620.R7_RedLav721Column), Me.dt740_620.R7_RedLav721Column.ColumnName)
			End Get
			Set(ByVal Value As Long)
				Me.SetField(Of Long)(Me(Me.dt740_620.R7_RedLav721Column), Value, Me.dt740_620.R7_RedLav721Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property R7_RedLav721(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt740_620.R7_RedLav721Column), Me.dt740_620.R7_RedLav721Column.ColumnName , bolNegative)
			End Get
		End Property
		
		Public Property R7_Bonus723() As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt740_620.R7_Bonus723Column), Me.dt740_620.R7_Bonus723Column.ColumnName)
			End Get
			Set(ByVal Value As Long)
				' R7_Bonus723 and R7_GGBonus726 are separate columns, so storing an amount here
				' neither requires nor sets a day count.
				Me.SetField(Of Long)(Me(Me.dt740_620.R7_Bonus723Column), Value, Me.dt740_620.R7_Bonus723Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property R7_Bonus723(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt740_620.R7_Bonus723Column), Me.dt740_620.R7_Bonus723Column.ColumnName , bolNegative)
			End Get
		End Property
		
		Public Property R7_GGBonus726() As Short
			Get
				Return Me.GetFieldShort(Me(Me.dt740_620.R7_GGBonus726Column), Me.dt740_620.R7_GGBonus726Column.ColumnName)
			End Get
			Set(ByVal Value As Short)
				' As with R7_GGTot, any Short day count is stored without a range check.
				Me.SetField(Of Short)(Me(Me.dt740_620.R7_GGBonus726Column), Value, Me.dt740_620.R7_GGBonus726Column.ColumnName)
			End Set
		End Property
		
		Public Property R7_DaCU() As String
			Get
				' R7_DaCU reads its own column rather than R6_DaCU, so the two can hold different
				' text.
				Return Me.GetFieldString(Me(Me.dt740_620.R7_DaCUColumn),  Me.dt740_620.R7_DaCUColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Of String)(Me(Me.dt740_620.R7_DaCUColumn), value,  Me.dt740_620.R7_DaCUColumn.ColumnName)
			End Set
		End Property
		
		Public Property R8_CodPen() As Short
			Get
				' Like the R7 code getters, this one returns the cell without applying the 0, 1,
				' 2, 3, 4, 7, 8, 9 list.
				Return Me.GetFieldShort(Me(Me.dt740_620.R8_CodPenColumn), Me.dt740_620.R8_CodPenColumn.ColumnName)
			End Get
			Set(ByVal Value As Short)
				
				' This list is a copy of the R7_CodPen list, so a change to either one must be
				' made to both.
				If Not "0|1|2|3|4|7|8|9".Contains(Value.ToString()) Then
					Dim msg as string = String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R8_CodPen della tabella 740_620", Value.ToString())
					MsgBox(msg)
					' Exit Property skips the SetField call below. For 5 the test fails and the
					' column keeps its old code.
					Exit Property
				End If
				
				' This line is reached for any listed code. For example, 0 passes because its text
				' "0" is found at the start of the list.
				Me.SetField(Of Short)(Me(Me.dt740_620.R8_CodPenColumn), Value, Me.dt740_620.R8_CodPenColumn.ColumnName)
			End Set
		End Property
		
		Public Property R8_TfrAssente() As Short
			Get
				Return Me.GetFieldShort(Me(Me.dt740_620.R8_TfrAssenteColumn), Me.dt740_620.R8_TfrAssenteColumn.ColumnName)
			End Get
			Set(ByVal Value As Short)
				
				' This is the same list as R7_TfrAssente and must change together with it.
				If Not "0|1|2".Contains(Value.ToString()) Then
					' The text names R8_TfrAssente, so the user can tell this refusal apart from
					' the identical R7_TfrAssente check.
					Dim msg as string = String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R8_TfrAssente della tabella 740_620", Value.ToString())
					MsgBox(msg)
					Exit Property
				End If
				
				' For 2, the text is found in "0|1|2" and the value is written. Any other Short
				' stops at Exit Property above.
				Me.SetField(Of Short)(Me(Me.dt740_620.R8_TfrAssenteColumn), Value, Me.dt740_620.R8_TfrAssenteColumn.ColumnName)
			End Set
		End Property
		
		Public Property R8_AzzGG() As String
			Get
				Return Me.GetFieldString(Me(Me.dt740_620.R8_AzzGGColumn),  Me.dt740_620.R8_AzzGGColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				' The string goes to SetField unchanged, and R8_GGTot is not consulted.
				Me.SetField(Of String)(Me(Me.dt740_620.R8_AzzGGColumn), value,  Me.dt740_620.R8_AzzGGColumn.ColumnName)
			End Set
		End Property
		
		Public Property R8_GGTot() As Short
			Get
				Return Me.GetFieldShort(Me(Me.dt740_620.R8_GGTotColumn), Me.dt740_620.R8_GGTotColumn.ColumnName)
			End Get
			Set(ByVal Value As Short)
				' Any Short, including negatives, is stored for the day count, with no check
				' against R8_AzzGG.
				Me.SetField(Of Short)(Me(Me.dt740_620.R8_GGTotColumn), Value, Me.dt740_620.R8_GGTotColumn.ColumnName)
			End Set
		End Property
		
		Public Property R8_Redd() As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt740_620.R8_ReddColumn), Me.dt740_620.R8_ReddColumn.ColumnName)
			End Get
			Set(ByVal Value As Long)
				' R8_Redd is written only to its own cell, and the R7 amounts above are not read
				' or changed.
				Me.SetField(Of Long)(Me(Me.dt740_620.R8_ReddColumn), Value, Me.dt740_620.R8_ReddColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property R8_Redd(ByVal bolNegative As Boolean) As Long
			Get
				' R8_Redd(True) reads the same cell as the plain getter but forwards the flag,
				' whereas the plain getter passes no bolNegative at all.
				Return Me.GetFieldlong(Me(Me.dt740_620.R8_ReddColumn), Me.dt740_620.R8_ReddColumn.ColumnName , bolNegative)
			End Get
		End Property
		
    End Class
    
End Class
