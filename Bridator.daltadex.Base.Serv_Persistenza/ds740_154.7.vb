' Exposes the columns of one row of table 740_154 as typed properties, built as partial classes
' over DataSetBase and DataRowBase. Each getter reads the cell through the column object reached
' via dt740_154. It then hands the raw value and the column name to a typed reader (GetFieldShort,
' GetFieldDec or GetFieldString). Each setter passes the cell, the new value and the column name
' to SetField. Decimal columns also get a read-only overload whose Boolean is forwarded to
' GetFieldDec. The Short selector columns check the value against a pipe-separated list of allowed
' choices before writing; the properties here keep no state of their own.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_154
    Inherits DataSetBase

    Partial Public Class _740_154Row
        Inherits DataRowBase

        ''' <summary>
        ''' Selector for the G_09 group, read through GetFieldShort; its setter accepts 0 and 1 and
        ''' nothing else.
        ''' </summary>
        Public Property Calc_G_09() As Short
            Get
                Calc_G_09 = GetFieldShort(Me(Me.dt740_154.Calc_G_09Column), Me.dt740_154.Calc_G_09Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' The test is a substring search in the text "0|1", not a numeric comparison. For
                ' a Short, ToString yields only digits and an optional minus sign, so only "0" and
                ' "1" match: 1 gives "1" and passes, while 10 gives "10", which is not a substring
                ' of "0|1", and -1 gives "-1", which also fails.
                If Not "0|1".Contains(value.ToString) Then
                    ' The message names the column and table so the user can tell which combo
                    ' rejected the value; it is modal and blocks until dismissed.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_G_09 della tabella 740_154", value.ToString))
                    ' Leaving here skips SetField, so the row keeps its previous value and no
                    ' exception reaches the caller; code that sets this property can detect the
                    ' rejection only by reading the value back.
                    Exit Property
                End If
                ' SetField receives the cell value, the new value and the column name, the same
                ' triple pattern every setter in this class uses.
                Me.SetField(Me(Me.dt740_154.Calc_G_09Column), value, Me.dt740_154.Calc_G_09Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Plain Decimal accessor pair with no range check: any Decimal is passed straight to
        ''' SetField.
        ''' </summary>
        Public Property G_09_11() As Decimal
            Get
                G_09_11 = GetFieldDec(Me(Me.dt740_154.G_09_11Column), Me.dt740_154.G_09_11Column.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_154.G_09_11Column), value, Me.dt740_154.G_09_11Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VB lets a property be overloaded by parameters, so this read-only form shares the name
        ''' G_09_11 and is picked whenever a Boolean argument is supplied, as in row.G_09_11(True).
        ''' </summary>
        ReadOnly Property G_09_11(ByVal bolNegative As Boolean) As Decimal
            Get
                ' Same read as the parameterless getter except that bolNegative goes to
                ' GetFieldDec as a third argument, so any difference in the returned value comes
                ' from that method.
                G_09_11 = GetFieldDec(Me(Me.dt740_154.G_09_11Column), Me.dt740_154.G_09_11Column.ColumnName, bolNegative)
            End Get
        End Property


        Public Property G_09_12() As Decimal
            Get
                G_09_12 = GetFieldDec(Me(Me.dt740_154.G_09_12Column), Me.dt740_154.G_09_12Column.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_154.G_09_12Column), value, Me.dt740_154.G_09_12Column.ColumnName)
            End Set
        End Property

        ReadOnly Property G_09_12(ByVal bolNegative As Boolean) As Decimal
            Get
                G_09_12 = GetFieldDec(Me(Me.dt740_154.G_09_12Column), Me.dt740_154.G_09_12Column.ColumnName, bolNegative)
            End Get
        End Property


        Public Property G_09_13() As Decimal
            Get
                G_09_13 = GetFieldDec(Me(Me.dt740_154.G_09_13Column), Me.dt740_154.G_09_13Column.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_154.G_09_13Column), value, Me.dt740_154.G_09_13Column.ColumnName)
            End Set
        End Property

        ReadOnly Property G_09_13(ByVal bolNegative As Boolean) As Decimal
            Get
                G_09_13 = GetFieldDec(Me(Me.dt740_154.G_09_13Column), Me.dt740_154.G_09_13Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Selector for the G_10 group, with the same 0/1 rule and message-box rejection as
        ''' Calc_G_09.
        ''' </summary>
        Public Property Calc_G_10() As Short
            Get
                Calc_G_10 = GetFieldShort(Me(Me.dt740_154.Calc_G_10Column), Me.dt740_154.Calc_G_10Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' Same substring test as in Calc_G_09: 0 and 1 pass, and any other Short (2, 10,
                ' -1) fails.
                If Not "0|1".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_G_10 della tabella 740_154", value.ToString))
                    ' A rejected value leaves the cell unchanged and returns silently to the
                    ' caller after the message box closes.
                    Exit Property
                End If
                Me.SetField(Me(Me.dt740_154.Calc_G_10Column), value, Me.dt740_154.Calc_G_10Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The G_10 group has four Decimal columns, 11 to 14, each with a read/write property and a
        ''' Boolean read-only overload.
        ''' </summary>
        Public Property G_10_11() As Decimal
            Get
                G_10_11 = GetFieldDec(Me(Me.dt740_154.G_10_11Column), Me.dt740_154.G_10_11Column.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_154.G_10_11Column), value, Me.dt740_154.G_10_11Column.ColumnName)
            End Set
        End Property

        ReadOnly Property G_10_11(ByVal bolNegative As Boolean) As Decimal
            Get
                G_10_11 = GetFieldDec(Me(Me.dt740_154.G_10_11Column), Me.dt740_154.G_10_11Column.ColumnName, bolNegative)
            End Get
        End Property


        Public Property G_10_12() As Decimal
            Get
                G_10_12 = GetFieldDec(Me(Me.dt740_154.G_10_12Column), Me.dt740_154.G_10_12Column.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_154.G_10_12Column), value, Me.dt740_154.G_10_12Column.ColumnName)
            End Set
        End Property

        ReadOnly Property G_10_12(ByVal bolNegative As Boolean) As Decimal
            Get
                G_10_12 = GetFieldDec(Me(Me.dt740_154.G_10_12Column), Me.dt740_154.G_10_12Column.ColumnName, bolNegative)
            End Get
        End Property


        Public Property G_10_13() As Decimal
            Get
                G_10_13 = GetFieldDec(Me(Me.dt740_154.G_10_13Column), Me.dt740_154.G_10_13Column.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_154.G_10_13Column), value, Me.dt740_154.G_10_13Column.ColumnName)
            End Set
        End Property

        ReadOnly Property G_10_13(ByVal bolNegative As Boolean) As Decimal
            Get
                G_10_13 = GetFieldDec(Me(Me.dt740_154.G_10_13Column), Me.dt740_154.G_10_13Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Last column of the G_10 group; unlike G_09, the group has a fourteenth column.
        ''' </summary>
        Public Property G_10_14() As Decimal
            Get
                G_10_14 = GetFieldDec(Me(Me.dt740_154.G_10_14Column), Me.dt740_154.G_10_14Column.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_154.G_10_14Column), value, Me.dt740_154.G_10_14Column.ColumnName)
            End Set
        End Property

        ReadOnly Property G_10_14(ByVal bolNegative As Boolean) As Decimal
            Get
                G_10_14 = GetFieldDec(Me(Me.dt740_154.G_10_14Column), Me.dt740_154.G_10_14Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Selector for the G_11 group, validated against "0|1" like the other Calc_G selectors.
        ''' </summary>
        Public Property Calc_G_11() As Short
            Get
                Calc_G_11 = GetFieldShort(Me(Me.dt740_154.Calc_G_11Column), Me.dt740_154.Calc_G_11Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' As above, only the strings "0" and "1" are substrings of "0|1", so only those
                ' two Shorts reach SetField.
                If Not "0|1".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_G_11 della tabella 740_154", value.ToString))
                    Exit Property
                End If
                Me.SetField(Me(Me.dt740_154.Calc_G_11Column), value, Me.dt740_154.Calc_G_11Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The G_11 group has five Decimal columns, 11 to 15, all following the same getter, setter
        ''' and overload shape.
        ''' </summary>
        Public Property G_11_11() As Decimal
            Get
                G_11_11 = GetFieldDec(Me(Me.dt740_154.G_11_11Column), Me.dt740_154.G_11_11Column.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_154.G_11_11Column), value, Me.dt740_154.G_11_11Column.ColumnName)
            End Set
        End Property

        ReadOnly Property G_11_11(ByVal bolNegative As Boolean) As Decimal
            Get
                G_11_11 = GetFieldDec(Me(Me.dt740_154.G_11_11Column), Me.dt740_154.G_11_11Column.ColumnName, bolNegative)
            End Get
        End Property


        Public Property G_11_12() As Decimal
            Get
                G_11_12 = GetFieldDec(Me(Me.dt740_154.G_11_12Column), Me.dt740_154.G_11_12Column.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_154.G_11_12Column), value, Me.dt740_154.G_11_12Column.ColumnName)
            End Set
        End Property

        ReadOnly Property G_11_12(ByVal bolNegative As Boolean) As Decimal
            Get
                G_11_12 = GetFieldDec(Me(Me.dt740_154.G_11_12Column), Me.dt740_154.G_11_12Column.ColumnName, bolNegative)
            End Get
        End Property


        Public Property G_11_13() As Decimal
            Get
                G_11_13 = GetFieldDec(Me(Me.dt740_154.G_11_13Column), Me.dt740_154.G_11_13Column.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_154.G_11_13Column), value, Me.dt740_154.G_11_13Column.ColumnName)
            End Set
        End Property

        ReadOnly Property G_11_13(ByVal bolNegative As Boolean) As Decimal
            Get
                G_11_13 = GetFieldDec(Me(Me.dt740_154.G_11_13Column), Me.dt740_154.G_11_13Column.ColumnName, bolNegative)
            End Get
        End Property


        Public Property G_11_14() As Decimal
            Get
                G_11_14 = GetFieldDec(Me(Me.dt740_154.G_11_14Column), Me.dt740_154.G_11_14Column.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_154.G_11_14Column), value, Me.dt740_154.G_11_14Column.ColumnName)
            End Set
        End Property

        ReadOnly Property G_11_14(ByVal bolNegative As Boolean) As Decimal
            Get
                G_11_14 = GetFieldDec(Me(Me.dt740_154.G_11_14Column), Me.dt740_154.G_11_14Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Fifteenth column, present only in the G_11 group among the groups in this class.
        ''' </summary>
        Public Property G_11_15() As Decimal
            Get
                G_11_15 = GetFieldDec(Me(Me.dt740_154.G_11_15Column), Me.dt740_154.G_11_15Column.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_154.G_11_15Column), value, Me.dt740_154.G_11_15Column.ColumnName)
            End Set
        End Property

        ReadOnly Property G_11_15(ByVal bolNegative As Boolean) As Decimal
            Get
                G_11_15 = GetFieldDec(Me(Me.dt740_154.G_11_15Column), Me.dt740_154.G_11_15Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' The G_Tot columns are read and written like any other Decimal here; nothing in this
        ''' class computes them from the group columns, so whoever sets the detail values must also
        ''' set these.
        ''' </summary>
        Public Property G_Tot_11() As Decimal
            Get
                G_Tot_11 = GetFieldDec(Me(Me.dt740_154.G_Tot_11Column), Me.dt740_154.G_Tot_11Column.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_154.G_Tot_11Column), value, Me.dt740_154.G_Tot_11Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Boolean overload for the total, forwarding the flag to GetFieldDec exactly as the
        ''' per-group overloads do.
        ''' </summary>
        ReadOnly Property G_Tot_11(ByVal bolNegative As Boolean) As Decimal
            Get
                G_Tot_11 = GetFieldDec(Me(Me.dt740_154.G_Tot_11Column), Me.dt740_154.G_Tot_11Column.ColumnName, bolNegative)
            End Get
        End Property


        Public Property G_Tot_12() As Decimal
            Get
                G_Tot_12 = GetFieldDec(Me(Me.dt740_154.G_Tot_12Column), Me.dt740_154.G_Tot_12Column.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_154.G_Tot_12Column), value, Me.dt740_154.G_Tot_12Column.ColumnName)
            End Set
        End Property

        ReadOnly Property G_Tot_12(ByVal bolNegative As Boolean) As Decimal
            Get
                G_Tot_12 = GetFieldDec(Me(Me.dt740_154.G_Tot_12Column), Me.dt740_154.G_Tot_12Column.ColumnName, bolNegative)
            End Get
        End Property


        Public Property G_Tot_13() As Decimal
            Get
                G_Tot_13 = GetFieldDec(Me(Me.dt740_154.G_Tot_13Column), Me.dt740_154.G_Tot_13Column.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_154.G_Tot_13Column), value, Me.dt740_154.G_Tot_13Column.ColumnName)
            End Set
        End Property

        ReadOnly Property G_Tot_13(ByVal bolNegative As Boolean) As Decimal
            Get
                G_Tot_13 = GetFieldDec(Me(Me.dt740_154.G_Tot_13Column), Me.dt740_154.G_Tot_13Column.ColumnName, bolNegative)
            End Get
        End Property


        Public Property G_Tot_14() As Decimal
            Get
                G_Tot_14 = GetFieldDec(Me(Me.dt740_154.G_Tot_14Column), Me.dt740_154.G_Tot_14Column.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_154.G_Tot_14Column), value, Me.dt740_154.G_Tot_14Column.ColumnName)
            End Set
        End Property

        ReadOnly Property G_Tot_14(ByVal bolNegative As Boolean) As Decimal
            Get
                G_Tot_14 = GetFieldDec(Me(Me.dt740_154.G_Tot_14Column), Me.dt740_154.G_Tot_14Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' G_Tot_15 pairs with the fifteenth column, which only the G_11 group has.
        ''' </summary>
        Public Property G_Tot_15() As Decimal
            Get
                G_Tot_15 = GetFieldDec(Me(Me.dt740_154.G_Tot_15Column), Me.dt740_154.G_Tot_15Column.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_154.G_Tot_15Column), value, Me.dt740_154.G_Tot_15Column.ColumnName)
            End Set
        End Property

        ReadOnly Property G_Tot_15(ByVal bolNegative As Boolean) As Decimal
            Get
                G_Tot_15 = GetFieldDec(Me(Me.dt740_154.G_Tot_15Column), Me.dt740_154.G_Tot_15Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Free-text column read through GetFieldString; the setter has no length or content check
        ''' and has no Boolean overload.
        ''' </summary>
        Public Property G_Annota1() As String
            Get
                G_Annota1 = GetFieldString(Me(Me.dt740_154.G_Annota1Column), Me.dt740_154.G_Annota1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt740_154.G_Annota1Column), value, Me.dt740_154.G_Annota1Column.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Second free-text column, handled exactly like G_Annota1.
        ''' </summary>
        Public Property G_Annota2() As String
            Get
                G_Annota2 = GetFieldString(Me(Me.dt740_154.G_Annota2Column), Me.dt740_154.G_Annota2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt740_154.G_Annota2Column), value, Me.dt740_154.G_Annota2Column.ColumnName)
            End Set
        End Property


        Public Property Calc_I() As Short
            Get
                Calc_I = GetFieldShort(Me(Me.dt740_154.Calc_IColumn), Me.dt740_154.Calc_IColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' 0 and 1 pass; any other Short shows the message and leaves the cell unchanged.
                If Not "0|1".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_I della tabella 740_154", value.ToString))
                    Exit Property
                End If
                Me.SetField(Me(Me.dt740_154.Calc_IColumn), value, Me.dt740_154.Calc_IColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Selector with five allowed choices instead of two; the getter is an ordinary
        ''' GetFieldShort read.
        ''' </summary>
        Public Property I_Calc_07() As Short
            Get
                I_Calc_07 = GetFieldShort(Me(Me.dt740_154.I_Calc_07Column), Me.dt740_154.I_Calc_07Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' Substring test against "0|1|2|3|4": each single digit from 0 to 4 is a substring
                ' and passes. 5 gives "5" and fails. 12 gives "12", which is not a substring even
                ' though "1|2" is, so it fails too.
                If Not "0|1|2|3|4".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna I_Calc_07 della tabella 740_154", value.ToString))
                    ' A rejected value skips the write, as in the two-choice selectors, so the
                    ' previous value stays in the row.
                    Exit Property
                End If
                ' Reached only for 0 through 4, so the cell is written with one of the five
                ' accepted choices.
                Me.SetField(Me(Me.dt740_154.I_Calc_07Column), value, Me.dt740_154.I_Calc_07Column.ColumnName)
            End Set
        End Property

    End Class
End Class
