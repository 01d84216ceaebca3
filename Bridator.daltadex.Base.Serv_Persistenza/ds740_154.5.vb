' Gives the 740_154 table's row typed access to its columns, on top of the DataRowBase parent.
' Getters read through GetFieldDec or GetFieldShort and setters write through SetField, always
' passing the cell's current value, the column object and its name. Each Decimal column has two
' accessors: a read-write property whose getter passes False as the last GetFieldDec argument, and
' a read-only overload that passes the caller's bolNegative flag instead. The Short columns named
' Calc_E_ accept only 0 or 1; any other value shows a message box and the cell stays unchanged.
' Columns are grouped by number: each Calc_E_ flag is followed by an _Imp amount and a run of
' numbered amounts.
Option Strict Off
Option Explicit On

Partial Public Class ds740_154
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
	
    Partial Public Class _740_154Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
		
        ''' <summary>
        ''' Stand-alone Decimal column with no Calc_E_ flag of its own. Because the getter passes
        ''' False, reading E_Plus_15 returns the same as reading E_Plus_15(False).
        ''' </summary>
        Public Property E_Plus_15 As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_154.E_Plus_15Column), dt740_154.E_Plus_15Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' SetField gets the current cell value first, then the new value and the column
                ' name, so it has both old and new values in hand when it writes.
                Me.SetField(Me(dt740_154.E_Plus_15Column), Value, dt740_154.E_Plus_15Column.ColumnName)
            End Set
        End Property
		
        ''' <summary>
        ''' Read-only overload that lets the caller choose the bolNegative flag passed to
        ''' GetFieldDec. It has no setter, so every write to this column goes through the
        ''' parameterless property.
        ''' </summary>
        Public ReadOnly Property E_Plus_15(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_154.E_Plus_15Column), dt740_154.E_Plus_15Column.ColumnName, bolNegative)
            End Get
        End Property
		
        ''' <summary>
        ''' Flag for the E_07 group, read through GetFieldShort. That method takes no bolNegative
        ''' argument, so this column has no overload.
        ''' </summary>
        Public Property Calc_E_07 As Short
            Get
                Return Me.GetFieldShort(Me(dt740_154.Calc_E_07Column), dt740_154.Calc_E_07Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' The check is a substring search in the text "0|1". For 0 the text "0" is found
                ' and for 1 the text "1" is found. For 2 the text "2" is not found, and for -1 or
                ' 10 the texts "-1" and "10" are not found either. In effect only 0 and 1 pass.
                If Not ("0|1").Contains(Value.ToString) Then
                    ' A rejected value is reported in a modal message box naming the column and
                    ' table. The setter then returns without raising an error and without writing,
                    ' so the next read still gives the old value.
                    MsgBox(("Il valore " & Value.ToString & " non e' un valore ammesso nel combo associato alla colonna Calc_E_07 della tabella 740_154"))
                Else
                    ' Only reached for 0 or 1, so the stored flag stays inside the range the combo
                    ' accepts.
                    Me.SetField(Me(dt740_154.Calc_E_07Column), Value, dt740_154.Calc_E_07Column.ColumnName)
                End If
            End Set
        End Property
		
        ''' <summary>
        ''' Amount column of the E_07 group. Like every Decimal accessor in this row, the plain
        ''' getter passes False and the overload below passes bolNegative through.
        ''' </summary>
        Public Property E_07_Imp As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_154.E_07_ImpColumn), dt740_154.E_07_ImpColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(dt740_154.E_07_ImpColumn), Value, dt740_154.E_07_ImpColumn.ColumnName)
            End Set
        End Property
		
        ''' <summary>
        ''' The plain getter of E_07_Imp gives the same result as this overload called with False.
        ''' </summary>
        Public ReadOnly Property E_07_Imp(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_154.E_07_ImpColumn), dt740_154.E_07_ImpColumn.ColumnName, bolNegative)
            End Get
        End Property
		
        ''' <summary>
        ''' Second amount of the E_07 group, which holds the flag, an _Imp amount and this single
        ''' numbered column.
        ''' </summary>
        Public Property E_07_11 As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_154.E_07_11Column), dt740_154.E_07_11Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(dt740_154.E_07_11Column), Value, dt740_154.E_07_11Column.ColumnName)
            End Set
        End Property
		
        Public ReadOnly Property E_07_11(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_154.E_07_11Column), dt740_154.E_07_11Column.ColumnName, bolNegative)
            End Get
        End Property
		
        ''' <summary>
        ''' Same 0-or-1 rule as Calc_E_07. The message text is written out separately in each
        ''' setter, so copying this block for another column means editing both the column
        ''' references and the column name inside the message.
        ''' </summary>
        Public Property Calc_E_08 As Short
            Get
                Return Me.GetFieldShort(Me(dt740_154.Calc_E_08Column), dt740_154.Calc_E_08Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Same substring test on "0|1": 0 and 1 pass, while values such as 2, -1 or 10
                ' fall through to the message.
                If Not ("0|1").Contains(Value.ToString) Then
                    MsgBox(("Il valore " & Value.ToString & " non e' un valore ammesso nel combo associato alla colonna Calc_E_08 della tabella 740_154"))
                Else
                    Me.SetField(Me(dt740_154.Calc_E_08Column), Value, dt740_154.Calc_E_08Column.ColumnName)
                End If
            End Set
        End Property
		
        ''' <summary>
        ''' Amount column of the E_08 group, with the usual plain getter plus bolNegative overload
        ''' pair.
        ''' </summary>
        Public Property E_08_Imp As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_154.E_08_ImpColumn), dt740_154.E_08_ImpColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(dt740_154.E_08_ImpColumn), Value, dt740_154.E_08_ImpColumn.ColumnName)
            End Set
        End Property
		
        Public ReadOnly Property E_08_Imp(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_154.E_08_ImpColumn), dt740_154.E_08_ImpColumn.ColumnName, bolNegative)
            End Get
        End Property
		
        ''' <summary>
        ''' First numbered amount of the E_08 group. The E_08 group holds two numbered columns, 11
        ''' and 12.
        ''' </summary>
        Public Property E_08_11 As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_154.E_08_11Column), dt740_154.E_08_11Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(dt740_154.E_08_11Column), Value, dt740_154.E_08_11Column.ColumnName)
            End Set
        End Property
		
        Public ReadOnly Property E_08_11(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_154.E_08_11Column), dt740_154.E_08_11Column.ColumnName, bolNegative)
            End Get
        End Property
		
        ''' <summary>
        ''' Last numbered column of the E_08 group. Its getter and setter follow the same
        ''' GetFieldDec and SetField pattern as the others.
        ''' </summary>
        Public Property E_08_12 As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_154.E_08_12Column), dt740_154.E_08_12Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(dt740_154.E_08_12Column), Value, dt740_154.E_08_12Column.ColumnName)
            End Set
        End Property
		
        Public ReadOnly Property E_08_12(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_154.E_08_12Column), dt740_154.E_08_12Column.ColumnName, bolNegative)
            End Get
        End Property
		
        ''' <summary>
        ''' Flag for the E_09 group. The setter validates with the same "0|1" substring test, and
        ''' the message names Calc_E_09.
        ''' </summary>
        Public Property Calc_E_09 As Short
            Get
                Return Me.GetFieldShort(Me(dt740_154.Calc_E_09Column), dt740_154.Calc_E_09Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Only 0 and 1 produce text found inside "0|1", so any other Short reaches the
                ' message box.
                If Not ("0|1").Contains(Value.ToString) Then
                    MsgBox(("Il valore " & Value.ToString & " non e' un valore ammesso nel combo associato alla colonna Calc_E_09 della tabella 740_154"))
                Else
                    Me.SetField(Me(dt740_154.Calc_E_09Column), Value, dt740_154.Calc_E_09Column.ColumnName)
                End If
            End Set
        End Property
		
        ''' <summary>
        ''' Amount column of the E_09 group, followed by three numbered amounts, 11 to 13.
        ''' </summary>
        Public Property E_09_Imp As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_154.E_09_ImpColumn), dt740_154.E_09_ImpColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(dt740_154.E_09_ImpColumn), Value, dt740_154.E_09_ImpColumn.ColumnName)
            End Set
        End Property
		
        Public ReadOnly Property E_09_Imp(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_154.E_09_ImpColumn), dt740_154.E_09_ImpColumn.ColumnName, bolNegative)
            End Get
        End Property
		
        ''' <summary>
        ''' First numbered amount of the E_09 group. Reading it without an argument is equivalent to
        ''' E_09_11(False).
        ''' </summary>
        Public Property E_09_11 As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_154.E_09_11Column), dt740_154.E_09_11Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(dt740_154.E_09_11Column), Value, dt740_154.E_09_11Column.ColumnName)
            End Set
        End Property
		
        Public ReadOnly Property E_09_11(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_154.E_09_11Column), dt740_154.E_09_11Column.ColumnName, bolNegative)
            End Get
        End Property
		
        ''' <summary>
        ''' Middle numbered amount of the E_09 group.
        ''' </summary>
        Public Property E_09_12 As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_154.E_09_12Column), dt740_154.E_09_12Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(dt740_154.E_09_12Column), Value, dt740_154.E_09_12Column.ColumnName)
            End Set
        End Property
		
        Public ReadOnly Property E_09_12(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_154.E_09_12Column), dt740_154.E_09_12Column.ColumnName, bolNegative)
            End Get
        End Property
		
        ''' <summary>
        ''' Last column of the E_09 group. The group ends here, and the next block starts the E_10
        ''' group with its own flag.
        ''' </summary>
        Public Property E_09_13 As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_154.E_09_13Column), dt740_154.E_09_13Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(dt740_154.E_09_13Column), Value, dt740_154.E_09_13Column.ColumnName)
            End Set
        End Property
		
        Public ReadOnly Property E_09_13(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_154.E_09_13Column), dt740_154.E_09_13Column.ColumnName, bolNegative)
            End Get
        End Property
		
        ''' <summary>
        ''' Flag for the E_10 group, which is the largest group in this row: a flag, an _Imp amount
        ''' and four numbered amounts, 11 to 14.
        ''' </summary>
        Public Property Calc_E_10 As Short
            Get
                Return Me.GetFieldShort(Me(dt740_154.Calc_E_10Column), dt740_154.Calc_E_10Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Same substring test as the other flags, so 0 and 1 pass and a value like 10 does
                ' not, because "10" is not contained in "0|1".
                If Not ("0|1").Contains(Value.ToString) Then
                    MsgBox(("Il valore " & Value.ToString & " non e' un valore ammesso nel combo associato alla colonna Calc_E_10 della tabella 740_154"))
                Else
                    Me.SetField(Me(dt740_154.Calc_E_10Column), Value, dt740_154.Calc_E_10Column.ColumnName)
                End If
            End Set
        End Property
		
        ''' <summary>
        ''' Amount column of the E_10 group.
        ''' </summary>
        Public Property E_10_Imp As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_154.E_10_ImpColumn), dt740_154.E_10_ImpColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(dt740_154.E_10_ImpColumn), Value, dt740_154.E_10_ImpColumn.ColumnName)
            End Set
        End Property
		
        Public ReadOnly Property E_10_Imp(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_154.E_10_ImpColumn), dt740_154.E_10_ImpColumn.ColumnName, bolNegative)
            End Get
        End Property
		
        ''' <summary>
        ''' First numbered amount of the E_10 group.
        ''' </summary>
        Public Property E_10_11 As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_154.E_10_11Column), dt740_154.E_10_11Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(dt740_154.E_10_11Column), Value, dt740_154.E_10_11Column.ColumnName)
            End Set
        End Property
		
        Public ReadOnly Property E_10_11(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_154.E_10_11Column), dt740_154.E_10_11Column.ColumnName, bolNegative)
            End Get
        End Property
		
        ''' <summary>
        ''' Second numbered amount of the E_10 group.
        ''' </summary>
        Public Property E_10_12 As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_154.E_10_12Column), dt740_154.E_10_12Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(dt740_154.E_10_12Column), Value, dt740_154.E_10_12Column.ColumnName)
            End Set
        End Property
		
        Public ReadOnly Property E_10_12(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_154.E_10_12Column), dt740_154.E_10_12Column.ColumnName, bolNegative)
            End Get
        End Property
		
        ''' <summary>
        ''' Third numbered amount of the E_10 group.
        ''' </summary>
        Public Property E_10_13 As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_154.E_10_13Column), dt740_154.E_10_13Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(dt740_154.E_10_13Column), Value, dt740_154.E_10_13Column.ColumnName)
            End Set
        End Property
		
        Public ReadOnly Property E_10_13(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_154.E_10_13Column), dt740_154.E_10_13Column.ColumnName, bolNegative)
            End Get
        End Property
		
        ''' <summary>
        ''' Last numbered amount of the E_10 group. Adding a column to this group would need a new
        ''' column object on dt740_154 as well as a new accessor pair here.
        ''' </summary>
        Public Property E_10_14 As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_154.E_10_14Column), dt740_154.E_10_14Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(dt740_154.E_10_14Column), Value, dt740_154.E_10_14Column.ColumnName)
            End Set
        End Property
		
        ''' <summary>
        ''' The overload only reads, so a bolNegative-specific value is never written back to the
        ''' cell.
        ''' </summary>
        Public ReadOnly Property E_10_14(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_154.E_10_14Column), dt740_154.E_10_14Column.ColumnName, bolNegative)
            End Get
        End Property
		
        ''' <summary>
        ''' Flag for the E_11 group. On rejection, the message box names Calc_E_11 and the cell is
        ''' left untouched.
        ''' </summary>
        Public Property Calc_E_11 As Short
            Get
                Return Me.GetFieldShort(Me(dt740_154.Calc_E_11Column), dt740_154.Calc_E_11Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Any value whose text is not a substring of "0|1", which in practice means
                ' anything except 0 and 1, is rejected here.
                If Not ("0|1").Contains(Value.ToString) Then
                    MsgBox(("Il valore " & Value.ToString & " non e' un valore ammesso nel combo associato alla colonna Calc_E_11 della tabella 740_154"))
                Else
                    Me.SetField(Me(dt740_154.Calc_E_11Column), Value, dt740_154.Calc_E_11Column.ColumnName)
                End If
            End Set
        End Property
		
        ''' <summary>
        ''' Amount column of the E_11 group, followed by numbered amounts 11 and 12.
        ''' </summary>
        Public Property E_11_Imp As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_154.E_11_ImpColumn), dt740_154.E_11_ImpColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(dt740_154.E_11_ImpColumn), Value, dt740_154.E_11_ImpColumn.ColumnName)
            End Set
        End Property
		
        Public ReadOnly Property E_11_Imp(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_154.E_11_ImpColumn), dt740_154.E_11_ImpColumn.ColumnName, bolNegative)
            End Get
        End Property
		
        ''' <summary>
        ''' First numbered amount of the E_11 group.
        ''' </summary>
        Public Property E_11_11 As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_154.E_11_11Column), dt740_154.E_11_11Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(dt740_154.E_11_11Column), Value, dt740_154.E_11_11Column.ColumnName)
            End Set
        End Property
		
        Public ReadOnly Property E_11_11(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_154.E_11_11Column), dt740_154.E_11_11Column.ColumnName, bolNegative)
            End Get
        End Property
		
        ''' <summary>
        ''' Last numbered amount of the E_11 group and the last column exposed by this row.
        ''' </summary>
        Public Property E_11_12 As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_154.E_11_12Column), dt740_154.E_11_12Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(dt740_154.E_11_12Column), Value, dt740_154.E_11_12Column.ColumnName)
            End Set
        End Property
		
        ''' <summary>
        ''' Final bolNegative overload. As with every other pair, its result matches the plain
        ''' getter whenever bolNegative is False.
        ''' </summary>
        Public ReadOnly Property E_11_12(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_154.E_11_12Column), dt740_154.E_11_12Column.ColumnName, bolNegative)
            End Get
        End Property
		
    End Class
	
End Class
