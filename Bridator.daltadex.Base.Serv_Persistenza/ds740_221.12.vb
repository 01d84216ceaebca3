' Exposes one row of the 740_221 table as typed properties, arranged in groups that repeat for
' each trailing index: a relationship code, a code string, a month count, a calculated decimal, a
' flag, another string and a second month count. Each getter reads the cell with Me(column) and
' passes that cell and the column's name to the base-class GetField helper for the property's type
' (GetFieldString, GetFieldShort or GetFieldDec). Each setter passes the new value, the cell and
' the column name to SetField in the same way. Column objects come from dt740_221, so getter and
' setter always address the same column. In the code shown, only the F_Parent setters do more than
' this: they check the value against a fixed list of codes and show a message box instead of
' writing when it does not match.
Partial Public Class ds740_221
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
	

	Partial Public Class _740_221Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        ''' <summary>
        ''' The getter and the setter share one dt740_221 column object, so renaming or retyping the
        ''' column means changing both accessors together.
        ''' </summary>
        Public Property F_AffidaCalc4() As String
            Get
				Return GetFieldString(Me(dt740_221.F_AffidaCalc4Column), dt740_221.F_AffidaCalc4Column.ColumnName)
			End Get
            Set
				SetField(Me(dt740_221.F_AffidaCalc4Column), value, dt740_221.F_AffidaCalc4Column.ColumnName)
			End Set
        End Property
        ''' <summary>
        ''' Because the property is typed Short, reads go through GetFieldShort and writes carry
        ''' only values from -32768 to 32767, so a count above 32767 cannot be stored through this
        ''' property.
        ''' </summary>
        Public Property F_NumMesMarMax4() As Short
            Get
				Return GetFieldShort(Me(dt740_221.F_NumMesMarMax4Column), dt740_221.F_NumMesMarMax4Column.ColumnName)
			End Get
            Set
				SetField(Me(dt740_221.F_NumMesMarMax4Column), value, dt740_221.F_NumMesMarMax4Column.ColumnName)
			End Set
        End Property
        Public Property F_Parent5() As String
            Get
				Return GetFieldString(Me(dt740_221.F_Parent5Column), dt740_221.F_Parent5Column.ColumnName)
			End Get
            Set
				' Relationship codes are two characters wide, and single-letter codes carry a
				' trailing space, so "F " and "FD" are distinct entries. The check compares the
				' value with each entry of the pipe-joined list; an empty string is also accepted.
				' Nothing skips the test like an empty string and is stored, so assigning it
				' clears the column without showing the message.
				If value <> "" AndAlso Array.IndexOf(("  |F |A |FD|F1|1D").Split("|"c), value) < 0 Then
					' When a code is rejected, the message includes the raw value and the setter
					' returns normally without calling SetField. The column keeps its previous
					' content, and the caller gets no exception or return value to show the write
					' was refused.
					MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna F_Parent5 della tabella 740_221", value.ToString))
				Else
					' This branch runs for an empty value or for an exact match. Array.IndexOf
					' compares whole strings with case, so "F" without its trailing space and "f "
					' both fail and are not stored.
					SetField(Me(dt740_221.F_Parent5Column), value, dt740_221.F_Parent5Column.ColumnName)
				End If
			End Set
        End Property
        Public Property F_CodFis5() As String
            Get
				Return GetFieldString(Me(dt740_221.F_CodFis5Column), dt740_221.F_CodFis5Column.ColumnName)
			End Get
            Set
				SetField(Me(dt740_221.F_CodFis5Column), value, dt740_221.F_CodFis5Column.ColumnName)
			End Set
        End Property
        ''' <summary>
        ''' The month count uses the same Short path as F_NumMesMarMax4, and its values are never
        ''' checked against a range here.
        ''' </summary>
        Public Property F_NumMes5() As Short
            Get
				Return GetFieldShort(Me(dt740_221.F_NumMes5Column), dt740_221.F_NumMes5Column.ColumnName)
			End Get
            Set
				SetField(Me(dt740_221.F_NumMes5Column), value, dt740_221.F_NumMes5Column.ColumnName)
			End Set
        End Property
        Public Property F_DetrazCalc5() As Decimal
            Get
				' The parameterless getter fixes the third GetFieldDec argument at False and reads
				' the same column as the indexed overload below, so F_DetrazCalc5 and
				' F_DetrazCalc5(False) return the same value.
				Return GetFieldDec(Me(dt740_221.F_DetrazCalc5Column), dt740_221.F_DetrazCalc5Column.ColumnName, False)
			End Get
            Set
				SetField(Me(dt740_221.F_DetrazCalc5Column), value, dt740_221.F_DetrazCalc5Column.ColumnName)
			End Set
        End Property
        ''' <summary>
        ''' This read-only overload passes the caller's bolNegative to GetFieldDec in place of the
        ''' fixed False. Writes still go through the parameterless F_DetrazCalc5.
        ''' </summary>
        Public ReadOnly Property F_DetrazCalc5(ByVal bolNegative As Boolean) As Decimal
            Get
				Return GetFieldDec(Me(dt740_221.F_DetrazCalc5Column), dt740_221.F_DetrazCalc5Column.ColumnName, bolNegative)
			End Get
        End Property
        Public Property F_FlagDetr5() As String
            Get
				Return GetFieldString(Me(dt740_221.F_FlagDetr5Column), dt740_221.F_FlagDetr5Column.ColumnName)
			End Get
            Set
				SetField(Me(dt740_221.F_FlagDetr5Column), value, dt740_221.F_FlagDetr5Column.ColumnName)
			End Set
        End Property
        Public Property F_AffidaCalc5() As String
            Get
				Return GetFieldString(Me(dt740_221.F_AffidaCalc5Column), dt740_221.F_AffidaCalc5Column.ColumnName)
			End Get
            Set
				SetField(Me(dt740_221.F_AffidaCalc5Column), value, dt740_221.F_AffidaCalc5Column.ColumnName)
			End Set
        End Property
        Public Property F_NumMesMarMax5() As Short
            Get
				Return GetFieldShort(Me(dt740_221.F_NumMesMarMax5Column), dt740_221.F_NumMesMarMax5Column.ColumnName)
			End Get
            Set
				SetField(Me(dt740_221.F_NumMesMarMax5Column), value, dt740_221.F_NumMesMarMax5Column.ColumnName)
			End Set
        End Property
        Public Property F_Parent6() As String
            Get
				Return GetFieldString(Me(dt740_221.F_Parent6Column), dt740_221.F_Parent6Column.ColumnName)
			End Get
            Set
				' The list is the same six entries as in F_Parent5, including the two-space entry.
				' The literal is repeated in every Parent setter, so adding or removing a code
				' means editing each copy.
				If value <> "" AndAlso Array.IndexOf(("  |F |A |FD|F1|1D").Split("|"c), value) < 0 Then
					' The message names F_Parent6, so the user can tell which of the indexed
					' relationship columns refused the value.
					MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna F_Parent6 della tabella 740_221", value.ToString))
				Else
					SetField(Me(dt740_221.F_Parent6Column), value, dt740_221.F_Parent6Column.ColumnName)
				End If
			End Set
        End Property
        Public Property F_CodFis6() As String
            Get
				Return GetFieldString(Me(dt740_221.F_CodFis6Column), dt740_221.F_CodFis6Column.ColumnName)
			End Get
            Set
				SetField(Me(dt740_221.F_CodFis6Column), value, dt740_221.F_CodFis6Column.ColumnName)
			End Set
        End Property
        Public Property F_NumMes6() As Short
            Get
				Return GetFieldShort(Me(dt740_221.F_NumMes6Column), dt740_221.F_NumMes6Column.ColumnName)
			End Get
            Set
				SetField(Me(dt740_221.F_NumMes6Column), value, dt740_221.F_NumMes6Column.ColumnName)
			End Set
        End Property
        Public Property F_DetrazCalc6() As Decimal
            Get
				Return GetFieldDec(Me(dt740_221.F_DetrazCalc6Column), dt740_221.F_DetrazCalc6Column.ColumnName, False)
			End Get
            Set
				SetField(Me(dt740_221.F_DetrazCalc6Column), value, dt740_221.F_DetrazCalc6Column.ColumnName)
			End Set
        End Property
        ''' <summary>
        ''' This overload pairs with F_DetrazCalc6 in the same way as the index-5 pair: same column,
        ''' with the flag forwarded to GetFieldDec instead of the fixed False.
        ''' </summary>
        Public ReadOnly Property F_DetrazCalc6(ByVal bolNegative As Boolean) As Decimal
            Get
				Return GetFieldDec(Me(dt740_221.F_DetrazCalc6Column), dt740_221.F_DetrazCalc6Column.ColumnName, bolNegative)
			End Get
        End Property
        Public Property F_FlagDetr6() As String
            Get
				Return GetFieldString(Me(dt740_221.F_FlagDetr6Column), dt740_221.F_FlagDetr6Column.ColumnName)
			End Get
            Set
				SetField(Me(dt740_221.F_FlagDetr6Column), value, dt740_221.F_FlagDetr6Column.ColumnName)
			End Set
        End Property
        Public Property F_AffidaCalc6() As String
            Get
				Return GetFieldString(Me(dt740_221.F_AffidaCalc6Column), dt740_221.F_AffidaCalc6Column.ColumnName)
			End Get
            Set
				SetField(Me(dt740_221.F_AffidaCalc6Column), value, dt740_221.F_AffidaCalc6Column.ColumnName)
			End Set
        End Property
        Public Property F_NumMesMarMax6() As Short
            Get
				Return GetFieldShort(Me(dt740_221.F_NumMesMarMax6Column), dt740_221.F_NumMesMarMax6Column.ColumnName)
			End Get
            Set
				SetField(Me(dt740_221.F_NumMesMarMax6Column), value, dt740_221.F_NumMesMarMax6Column.ColumnName)
			End Set
        End Property
        Public Property F_Parent7() As String
            Get
				Return GetFieldString(Me(dt740_221.F_Parent7Column), dt740_221.F_Parent7Column.ColumnName)
			End Get
            Set
				' Split builds a new array on every assignment, and the test matches F_Parent5's.
				' For example, "A " is stored, while "A" shows the message and leaves the column
				' unchanged.
				If value <> "" AndAlso Array.IndexOf(("  |F |A |FD|F1|1D").Split("|"c), value) < 0 Then
					MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna F_Parent7 della tabella 740_221", value.ToString))
				Else
					SetField(Me(dt740_221.F_Parent7Column), value, dt740_221.F_Parent7Column.ColumnName)
				End If
			End Set
        End Property
        Public Property F_CodFis7() As String
            Get
				Return GetFieldString(Me(dt740_221.F_CodFis7Column), dt740_221.F_CodFis7Column.ColumnName)
			End Get
            Set
				SetField(Me(dt740_221.F_CodFis7Column), value, dt740_221.F_CodFis7Column.ColumnName)
			End Set
        End Property
        Public Property F_NumMes7() As Short
            Get
				Return GetFieldShort(Me(dt740_221.F_NumMes7Column), dt740_221.F_NumMes7Column.ColumnName)
			End Get
            Set
				SetField(Me(dt740_221.F_NumMes7Column), value, dt740_221.F_NumMes7Column.ColumnName)
			End Set
        End Property
        Public Property F_DetrazCalc7() As Decimal
            Get
				Return GetFieldDec(Me(dt740_221.F_DetrazCalc7Column), dt740_221.F_DetrazCalc7Column.ColumnName, False)
			End Get
            Set
				SetField(Me(dt740_221.F_DetrazCalc7Column), value, dt740_221.F_DetrazCalc7Column.ColumnName)
			End Set
        End Property
        ''' <summary>
        ''' This read-only overload is for index 7 and forwards bolNegative. The parameterless
        ''' F_DetrazCalc7 above is equivalent to passing False here.
        ''' </summary>
        Public ReadOnly Property F_DetrazCalc7(ByVal bolNegative As Boolean) As Decimal
            Get
				Return GetFieldDec(Me(dt740_221.F_DetrazCalc7Column), dt740_221.F_DetrazCalc7Column.ColumnName, bolNegative)
			End Get
        End Property
        Public Property F_FlagDetr7() As String
            Get
				Return GetFieldString(Me(dt740_221.F_FlagDetr7Column), dt740_221.F_FlagDetr7Column.ColumnName)
			End Get
            Set
				SetField(Me(dt740_221.F_FlagDetr7Column), value, dt740_221.F_FlagDetr7Column.ColumnName)
			End Set
        End Property
        Public Property F_AffidaCalc7() As String
            Get
				Return GetFieldString(Me(dt740_221.F_AffidaCalc7Column), dt740_221.F_AffidaCalc7Column.ColumnName)
			End Get
            Set
				SetField(Me(dt740_221.F_AffidaCalc7Column), value, dt740_221.F_AffidaCalc7Column.ColumnName)
			End Set
        End Property
        Public Property F_NumMesMarMax7() As Short
            Get
				Return GetFieldShort(Me(dt740_221.F_NumMesMarMax7Column), dt740_221.F_NumMesMarMax7Column.ColumnName)
			End Get
            Set
				SetField(Me(dt740_221.F_NumMesMarMax7Column), value, dt740_221.F_NumMesMarMax7Column.ColumnName)
			End Set
        End Property
        Public Property F_Parent8() As String
            Get
				Return GetFieldString(Me(dt740_221.F_Parent8Column), dt740_221.F_Parent8Column.ColumnName)
			End Get
            Set
				' A value of two spaces passes the non-empty test and then matches the first list
				' entry at index 0. It is therefore stored as it is, not treated like an empty
				' string.
				If value <> "" AndAlso Array.IndexOf(("  |F |A |FD|F1|1D").Split("|"c), value) < 0 Then
					MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna F_Parent8 della tabella 740_221", value.ToString))
				Else
					SetField(Me(dt740_221.F_Parent8Column), value, dt740_221.F_Parent8Column.ColumnName)
				End If
			End Set
        End Property
        Public Property F_CodFis8() As String
            Get
				Return GetFieldString(Me(dt740_221.F_CodFis8Column), dt740_221.F_CodFis8Column.ColumnName)
			End Get
            Set
				SetField(Me(dt740_221.F_CodFis8Column), value, dt740_221.F_CodFis8Column.ColumnName)
			End Set
        End Property
        Public Property F_NumMes8() As Short
            Get
				Return GetFieldShort(Me(dt740_221.F_NumMes8Column), dt740_221.F_NumMes8Column.ColumnName)
			End Get
            Set
				SetField(Me(dt740_221.F_NumMes8Column), value, dt740_221.F_NumMes8Column.ColumnName)
			End Set
        End Property
        Public Property F_DetrazCalc8() As Decimal
            Get
				Return GetFieldDec(Me(dt740_221.F_DetrazCalc8Column), dt740_221.F_DetrazCalc8Column.ColumnName, False)
			End Get
            Set
				SetField(Me(dt740_221.F_DetrazCalc8Column), value, dt740_221.F_DetrazCalc8Column.ColumnName)
			End Set
        End Property
        ''' <summary>
        ''' The index-8 overload reads the same column as F_DetrazCalc8 and forwards bolNegative
        ''' unchanged to GetFieldDec.
        ''' </summary>
        Public ReadOnly Property F_DetrazCalc8(ByVal bolNegative As Boolean) As Decimal
            Get
				Return GetFieldDec(Me(dt740_221.F_DetrazCalc8Column), dt740_221.F_DetrazCalc8Column.ColumnName, bolNegative)
			End Get
        End Property
        Public Property F_FlagDetr8() As String
            Get
				Return GetFieldString(Me(dt740_221.F_FlagDetr8Column), dt740_221.F_FlagDetr8Column.ColumnName)
			End Get
            Set
				SetField(Me(dt740_221.F_FlagDetr8Column), value, dt740_221.F_FlagDetr8Column.ColumnName)
			End Set
        End Property
        Public Property F_AffidaCalc8() As String
            Get
				Return GetFieldString(Me(dt740_221.F_AffidaCalc8Column), dt740_221.F_AffidaCalc8Column.ColumnName)
			End Get
            Set
				SetField(Me(dt740_221.F_AffidaCalc8Column), value, dt740_221.F_AffidaCalc8Column.ColumnName)
			End Set
        End Property
        Public Property F_NumMesMarMax8() As Short
            Get
				Return GetFieldShort(Me(dt740_221.F_NumMesMarMax8Column), dt740_221.F_NumMesMarMax8Column.ColumnName)
			End Get
            Set
				SetField(Me(dt740_221.F_NumMesMarMax8Column), value, dt740_221.F_NumMesMarMax8Column.ColumnName)
			End Set
        End Property
        Public Property F_Parent9() As String
            Get
				Return GetFieldString(Me(dt740_221.F_Parent9Column), dt740_221.F_Parent9Column.ColumnName)
			End Get
            Set
				' This is the same check as the other Parent setters. "1D" and "F1" are accepted
				' at list positions 5 and 4, while "D1" is not in the list and is rejected.
				If value <> "" AndAlso Array.IndexOf(("  |F |A |FD|F1|1D").Split("|"c), value) < 0 Then
					MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna F_Parent9 della tabella 740_221", value.ToString))
				Else
					' SetField runs only after the check passes, so F_Parent9 holds either an
					' empty string or one of the listed codes, unless it is written by some route
					' other than this setter.
					SetField(Me(dt740_221.F_Parent9Column), value, dt740_221.F_Parent9Column.ColumnName)
				End If
			End Set
        End Property
	End Class
End Class
