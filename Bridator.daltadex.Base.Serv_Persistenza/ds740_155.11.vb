Partial Public Class ds740_155
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _740_155Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Flag column limited to the choices of its combo. Only the setter enforces them; the
        ''' getter returns whatever GetFieldShort reads.
        ''' </summary>
        Public Property Calc_G_09 As Short
            Get
                ' The getter takes no flag, unlike the Decimal getters. It hands GetFieldShort the
                ' row's current value, found by indexing the row with the column object, together
                ' with that column's name.
                Return GetFieldShort(Me(dt740_155.Calc_G_09Column), dt740_155.Calc_G_09Column.ColumnName)
            End Get
            Set(value As Short)
                ' The check is a substring search on the pipe-separated list, not a parse. It
                ' still admits only 0 and 1, because a Short's text never contains a pipe: 10 or
                ' -1 is not found in "0|1".
                If Not "0|1".Contains(value.ToString) Then
                    ' A rejected value is reported with a message box and then dropped. The setter
                    ' returns without raising an error, so the column keeps its previous value and
                    ' the caller is not told.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_G_09 della tabella 740_155",
                                         value.ToString))
                    ' Removing this Return would let control fall through to SetField, and the
                    ' refused value would be stored right after the message was shown.
                    Return
                End If
                ' Reached only for an allowed value, so this column never receives anything
                ' outside the combo choices through this setter.
                SetField(Of Short)(Me(dt740_155.Calc_G_09Column), value, dt740_155.Calc_G_09Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Amount column. The setter stores any Decimal, with no range or sign check.
        ''' </summary>
        Public Property G_09_11 As Decimal
            Get
                ' This getter is the same read as G_09_11(False). A caller that needs the other
                ' behaviour of GetFieldDec must use the indexed overload, because this form has no
                ' way to pass True.
                Return GetFieldDec(Me(dt740_155.G_09_11Column), dt740_155.G_09_11Column.ColumnName, False)
            End Get
            Set(value As Decimal)
                ' The type argument of SetField must match the property type. If the column's type
                ' changes, this Of Decimal and the GetFieldDec calls have to change together.
                SetField(Of Decimal)(Me(dt740_155.G_09_11Column), value, dt740_155.G_09_11Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Indexed overload reading the same column. The flag is passed to GetFieldDec unchanged,
        ''' and the plain getter is the same read with False.
        ''' </summary>
        Public ReadOnly Property G_09_11(bolNegative As Boolean) As Decimal
            Get
                ' In Visual Basic the parameterless read-write property and this read-only one
                ' taking an argument are overloads of one name. An assignment such as G_09_11 = x
                ' always resolves to the read-write form.
                Return GetFieldDec(Me(dt740_155.G_09_11Column), dt740_155.G_09_11Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' G_09_12 repeats the G_09_11 pair: a read-write property that reads with False, plus a
        ''' read-only overload.
        ''' </summary>
        Public Property G_09_12 As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.G_09_12Column), dt740_155.G_09_12Column.ColumnName, False)
            End Get
            Set(value As Decimal)
                ' Setting this amount does not consult Calc_G_09. A value is stored whether that
                ' flag is 0 or 1.
                SetField(Of Decimal)(Me(dt740_155.G_09_12Column), value, dt740_155.G_09_12Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is the only way to read G_09_12 with a caller-chosen flag.
        ''' </summary>
        Public ReadOnly Property G_09_12(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.G_09_12Column), dt740_155.G_09_12Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' G_09_13 is the last of the three amounts that follow Calc_G_09, and it has the same pair
        ''' pattern.
        ''' </summary>
        Public Property G_09_13 As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.G_09_13Column), dt740_155.G_09_13Column.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Of Decimal)(Me(dt740_155.G_09_13Column), value, dt740_155.G_09_13Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload hands bolNegative straight through to GetFieldDec, as the G_09_11 overload
        ''' does.
        ''' </summary>
        Public ReadOnly Property G_09_13(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.G_09_13Column), dt740_155.G_09_13Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Calc_G_10 comes before the four amounts G_10_11 to G_10_14. Neither side reads or writes
        ''' the other, so the flag and the amounts can disagree.
        ''' </summary>
        Public Property Calc_G_10 As Short
            Get
                ' As with Calc_G_09, the 0-or-1 rule is not applied on read. A value that reached
                ' the column without this setter comes back as it is.
                Return GetFieldShort(Me(dt740_155.Calc_G_10Column), dt740_155.Calc_G_10Column.ColumnName)
            End Get
            Set(value As Short)
                ' Same 0 or 1 rule as Calc_G_09. A refused value leaves the column unchanged after
                ' the message.
                If Not "0|1".Contains(value.ToString) Then
                    ' MsgBox shows a modal dialog and waits for it to be closed. Code that sets
                    ' this flag in a loop stops at each refused value. The column name in the text
                    ' is a literal and has to be updated by hand if the column is renamed.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_G_10 della tabella 740_155",
                                         value.ToString))
                    ' The setter uses an early Return rather than an Else. Any statement added
                    ' after the If block therefore runs only for accepted values.
                    Return
                End If
                SetField(Of Short)(Me(dt740_155.Calc_G_10Column), value, dt740_155.Calc_G_10Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' G_10_11 to G_10_14 share one shape: a read-write amount that reads with False, and a
        ''' read-only overload that passes the caller's flag.
        ''' </summary>
        Public Property G_10_11 As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.G_10_11Column), dt740_155.G_10_11Column.ColumnName, False)
            End Get
            Set(value As Decimal)
                ' There is no sign or range check, so negative amounts and zero are stored
                ' unchanged.
                SetField(Of Decimal)(Me(dt740_155.G_10_11Column), value, dt740_155.G_10_11Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload reads the same column that the setter above writes.
        ''' </summary>
        Public ReadOnly Property G_10_11(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.G_10_11Column), dt740_155.G_10_11Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' G_10_12 follows the G_10_11 pattern without differences.
        ''' </summary>
        Public Property G_10_12 As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.G_10_12Column), dt740_155.G_10_12Column.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Of Decimal)(Me(dt740_155.G_10_12Column), value, dt740_155.G_10_12Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property G_10_12(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.G_10_12Column), dt740_155.G_10_12Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' G_10_13 follows the same pattern. No property here totals G_10_11 to G_10_14.
        ''' </summary>
        Public Property G_10_13 As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.G_10_13Column), dt740_155.G_10_13Column.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Of Decimal)(Me(dt740_155.G_10_13Column), value, dt740_155.G_10_13Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property G_10_13(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.G_10_13Column), dt740_155.G_10_13Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' G_10_14 closes the group that follows Calc_G_10.
        ''' </summary>
        Public Property G_10_14 As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.G_10_14Column), dt740_155.G_10_14Column.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Of Decimal)(Me(dt740_155.G_10_14Column), value, dt740_155.G_10_14Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property G_10_14(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.G_10_14Column), dt740_155.G_10_14Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Calc_G_11 comes before the five amounts G_11_11 to G_11_15, the largest group in this
        ''' row.
        ''' </summary>
        Public Property Calc_G_11 As Short
            Get
                Return GetFieldShort(Me(dt740_155.Calc_G_11Column), dt740_155.Calc_G_11Column.ColumnName)
            End Get
            Set(value As Short)
                ' Same 0 or 1 rule as Calc_G_09. A refused value leaves the column unchanged after
                ' the message.
                If Not "0|1".Contains(value.ToString) Then
                    ' This message is built the same way as for the other flags. Only the literal
                    ' column name in the text changes.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_G_11 della tabella 740_155",
                                         value.ToString))
                    ' After the message the column keeps its previous value, and reading it back
                    ' is the only way to see that the value was refused.
                    Return
                End If
                ' This line is reached only for 0 or 1, so this setter never stores any other
                ' value in Calc_G_11.
                SetField(Of Short)(Me(dt740_155.Calc_G_11Column), value, dt740_155.Calc_G_11Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' G_11_11 to G_11_15 are plain amount pairs. None of them checks Calc_G_11 before reading
        ''' or writing.
        ''' </summary>
        Public Property G_11_11 As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.G_11_11Column), dt740_155.G_11_11Column.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Of Decimal)(Me(dt740_155.G_11_11Column), value, dt740_155.G_11_11Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property G_11_11(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.G_11_11Column), dt740_155.G_11_11Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' G_11_12 has the same read-write and read-only pair as G_11_11.
        ''' </summary>
        Public Property G_11_12 As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.G_11_12Column), dt740_155.G_11_12Column.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Of Decimal)(Me(dt740_155.G_11_12Column), value, dt740_155.G_11_12Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property G_11_12(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.G_11_12Column), dt740_155.G_11_12Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' G_11_13 has the same pair pattern.
        ''' </summary>
        Public Property G_11_13 As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.G_11_13Column), dt740_155.G_11_13Column.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Of Decimal)(Me(dt740_155.G_11_13Column), value, dt740_155.G_11_13Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property G_11_13(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.G_11_13Column), dt740_155.G_11_13Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' G_11_14 has the same pair pattern.
        ''' </summary>
        Public Property G_11_14 As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.G_11_14Column), dt740_155.G_11_14Column.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Of Decimal)(Me(dt740_155.G_11_14Column), value, dt740_155.G_11_14Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property G_11_14(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.G_11_14Column), dt740_155.G_11_14Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' G_11_15 is the fifth and last amount after Calc_G_11.
        ''' </summary>
        Public Property G_11_15 As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.G_11_15Column), dt740_155.G_11_15Column.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Of Decimal)(Me(dt740_155.G_11_15Column), value, dt740_155.G_11_15Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property G_11_15(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.G_11_15Column), dt740_155.G_11_15Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The total is stored as given. Nothing in this row sums the G_09, G_10 or G_11 amounts
        ''' into it, so callers must keep it consistent themselves.
        ''' </summary>
        Public Property G_Tot_11 As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.G_Tot_11Column), dt740_155.G_Tot_11Column.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Of Decimal)(Me(dt740_155.G_Tot_11Column), value, dt740_155.G_Tot_11Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The flag is passed straight through, so G_Tot_11(False) returns the same value as the
        ''' plain getter.
        ''' </summary>
        Public ReadOnly Property G_Tot_11(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.G_Tot_11Column), dt740_155.G_Tot_11Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' G_Tot_12 to G_Tot_15 are stored as given, just like G_Tot_11. Nothing in this row
        ''' computes them from the group amounts.
        ''' </summary>
        Public Property G_Tot_12 As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.G_Tot_12Column), dt740_155.G_Tot_12Column.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Of Decimal)(Me(dt740_155.G_Tot_12Column), value, dt740_155.G_Tot_12Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property G_Tot_12(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.G_Tot_12Column), dt740_155.G_Tot_12Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' G_Tot_13 has the same pair pattern as the other totals.
        ''' </summary>
        Public Property G_Tot_13 As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.G_Tot_13Column), dt740_155.G_Tot_13Column.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Of Decimal)(Me(dt740_155.G_Tot_13Column), value, dt740_155.G_Tot_13Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property G_Tot_13(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.G_Tot_13Column), dt740_155.G_Tot_13Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' G_Tot_14 has the same pair pattern as the other totals.
        ''' </summary>
        Public Property G_Tot_14 As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.G_Tot_14Column), dt740_155.G_Tot_14Column.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Of Decimal)(Me(dt740_155.G_Tot_14Column), value, dt740_155.G_Tot_14Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property G_Tot_14(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.G_Tot_14Column), dt740_155.G_Tot_14Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' G_Tot_15 is the last total and has the same pair pattern.
        ''' </summary>
        Public Property G_Tot_15 As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.G_Tot_15Column), dt740_155.G_Tot_15Column.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Of Decimal)(Me(dt740_155.G_Tot_15Column), value, dt740_155.G_Tot_15Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property G_Tot_15(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.G_Tot_15Column), dt740_155.G_Tot_15Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Free-text note stored as given, with no length or content check here.
        ''' </summary>
        Public Property G_Annota1 As String
            Get
                ' How a missing value is turned into a String is left to GetFieldString. This
                ' getter does nothing to it.
                Return GetFieldString(Me(dt740_155.G_Annota1Column), dt740_155.G_Annota1Column.ColumnName)
            End Get
            Set(value As String)
                ' SetField(Of String) is given the value unchanged. Nothing here trims it, limits
                ' its length or rejects Nothing.
                SetField(Of String)(Me(dt740_155.G_Annota1Column), value, dt740_155.G_Annota1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' G_Annota2 has the same unchecked text pattern as G_Annota1.
        ''' </summary>
        Public Property G_Annota2 As String
            Get
                Return GetFieldString(Me(dt740_155.G_Annota2Column), dt740_155.G_Annota2Column.ColumnName)
            End Get
            Set(value As String)
                SetField(Of String)(Me(dt740_155.G_Annota2Column), value, dt740_155.G_Annota2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Calc_I is a single flag with no amounts of its own in this row.
        ''' </summary>
        Public Property Calc_I As Short
            Get
                Return GetFieldShort(Me(dt740_155.Calc_IColumn), dt740_155.Calc_IColumn.ColumnName)
            End Get
            Set(value As Short)
                ' Same 0 or 1 rule as the other Calc flags. A refused value leaves the column
                ' unchanged after the message.
                If Not "0|1".Contains(value.ToString) Then
                    ' The message names Calc_I literally and has to be kept in step with the
                    ' column by hand.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_I della tabella 740_155",
                                         value.ToString))
                    Return
                End If
                SetField(Of Short)(Me(dt740_155.Calc_IColumn), value, dt740_155.Calc_IColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Unlike the other flags, this column has five combo choices, 0 to 4.
        ''' </summary>
        Public Property I_Calc_07 As Short
            Get
                ' The getter does not apply the 0-to-4 rule, so a value loaded without this setter
                ' can fall outside it.
                Return GetFieldShort(Me(dt740_155.I_Calc_07Column), dt740_155.I_Calc_07Column.ColumnName)
            End Get
            Set(value As Short)
                ' This is the same substring rule with five choices. The values 0 to 4 pass, while
                ' 5, 12 or -3 do not appear in "0|1|2|3|4" and are refused.
                If Not "0|1|2|3|4".Contains(value.ToString) Then
                    ' As with the other flags, this shows a modal message, and the literal column
                    ' name has to be kept in step with I_Calc_07.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna I_Calc_07 della tabella 740_155",
                                         value.ToString))
                    ' This Return alone stops the refused value from reaching SetField.
                    Return
                End If
                ' For example, with value 3, ToString gives "3", which occurs in "0|1|2|3|4", so
                ' the If is skipped and 3 is stored.
                SetField(Of Short)(Me(dt740_155.I_Calc_07Column), value, dt740_155.I_Calc_07Column.ColumnName)
            End Set
        End Property

    End Class

End Class
