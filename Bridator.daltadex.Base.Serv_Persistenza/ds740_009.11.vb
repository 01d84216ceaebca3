Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_009
    Inherits DataSetBase

    Partial Public Class _740_009Row
        Inherits DataRowBase


        Public Property P71Tipologia3() As Short

            Get
                ' The cell is fetched through the row's default indexer keyed by the column
                ' object, and the column's name travels as a separate argument. Both must name the
                ' same column, which is easy to break when this block is copied for a new suffix.
                Return Me.GetFieldShort(Me(dt740_009.P71Tipologia3Column), dt740_009.P71Tipologia3Column.ColumnName)
            End Get

            Set(ByVal Value As Short)

                ' This is a substring test on the text "0|1|2|4", not a list lookup. It accepts
                ' exactly 0, 1, 2 and 4 only because no two digits in that text are adjacent, so
                ' any multi-digit or negative value fails. Keep this in mind when adding a code:
                ' "0|1|2|4|13" would also let 3 through, because "3" occurs inside "13".
                If ("0|1|2|4".Contains(Value.ToString) = False) Then
                    ' A rejected value shows a modal message box and returns without writing, so
                    ' the previous value stays in the row. The caller gets no exception or return
                    ' flag. Reading the property back is the only way to tell the write was
                    ' dropped.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P71Tipologia3 della tabella 740_009", Value.ToString()))
                    ' Worked case: assigning 3 gives "3", which "0|1|2|4" does not contain, so the
                    ' box appears and this Return leaves the old code in place. Assigning 2 gives
                    ' "2", which is found, so control falls through to SetField.
                    Return
                End If

                ' Reached only for 0, 1, 2 or 4. The check sits in the row class, so every caller
                ' that assigns this property, not only a form, passes through it and can raise the
                ' message box.
                Me.SetField(Me(dt740_009.P71Tipologia3Column), Value, dt740_009.P71Tipologia3Column.ColumnName)

            End Set

        End Property


        ''' <summary>
        ''' No range check: any Short from -32768 to 32767 is stored. Under Option Strict Off,
        ''' assigning an Integer such as 40000 fails in the conversion to Short before this setter
        ''' is entered.
        ''' </summary>
        Public Property P71Giorni3() As Short

            Get
                Return Me.GetFieldShort(Me(dt740_009.P71Giorni3Column), dt740_009.P71Giorni3Column.ColumnName)
            End Get

            Set(ByVal Value As Short)
                ' Writing Giorni3 leaves GiorniCalc3 untouched. Nothing in this class keeps the
                ' two in step, so code that needs them consistent has to write both.
                Me.SetField(Me(dt740_009.P71Giorni3Column), Value, dt740_009.P71Giorni3Column.ColumnName)
            End Set

        End Property


        Public Property P71GiorniCalc3() As Short

            Get
                ' GiorniCalc3 is read the same way as Giorni3, from its own column; no value here
                ' is computed from the other columns of the group.
                Return Me.GetFieldShort(Me(dt740_009.P71GiorniCalc3Column), dt740_009.P71GiorniCalc3Column.ColumnName)
            End Get

            Set(ByVal Value As Short)
                Me.SetField(Me(dt740_009.P71GiorniCalc3Column), Value, dt740_009.P71GiorniCalc3Column.ColumnName)
            End Set

        End Property


        ''' <summary>
        ''' Percentages are Decimal, so fractional values are kept as given, with no rounding or
        ''' range check in this setter.
        ''' </summary>
        Public Property P71Perc3() As Decimal

            Get
                ' Getter and setter each name P71Perc3Column twice, once as the column object and
                ' once for its ColumnName, so repointing this property means four edits that must
                ' agree.
                Return Me.GetFieldDec(Me(dt740_009.P71Perc3Column), dt740_009.P71Perc3Column.ColumnName, False)
            End Get

            Set(ByVal Value As Decimal)
                Me.SetField(Me(dt740_009.P71Perc3Column), Value, dt740_009.P71Perc3Column.ColumnName)
            End Set

        End Property


        ''' <summary>
        ''' Reads the same column as the parameterless P71Perc3. The only difference is the
        ''' bolNegative argument handed to GetFieldDec, which the plain getter always passes as
        ''' False. This overload is read-only, so writes always go through the parameterless
        ''' property.
        ''' </summary>
        Public ReadOnly Property P71Perc3(ByVal bolNegative As Boolean) As Decimal

            Get
                Return Me.GetFieldDec(Me(dt740_009.P71Perc3Column), dt740_009.P71Perc3Column.ColumnName, bolNegative)
            End Get

        End Property


        ''' <summary>
        ''' PercCalc3 mirrors P71Perc3 on its own column. As with the Giorni pair, no Calc value is
        ''' derived here, so callers write both.
        ''' </summary>
        Public Property P71PercCalc3() As Decimal

            Get
                Return Me.GetFieldDec(Me(dt740_009.P71PercCalc3Column), dt740_009.P71PercCalc3Column.ColumnName, False)
            End Get

            Set(ByVal Value As Decimal)
                Me.SetField(Me(dt740_009.P71PercCalc3Column), Value, dt740_009.P71PercCalc3Column.ColumnName)
            End Set

        End Property


        ''' <summary>
        ''' Same pairing as P71Perc3: the flag reaches GetFieldDec, and the plain P71PercCalc3
        ''' getter fixes it to False.
        ''' </summary>
        Public ReadOnly Property P71PercCalc3(ByVal bolNegative As Boolean) As Decimal

            Get
                Return Me.GetFieldDec(Me(dt740_009.P71PercCalc3Column), dt740_009.P71PercCalc3Column.ColumnName, bolNegative)
            End Get

        End Property


        ''' <summary>
        ''' Rent is held as Long, so only whole amounts can be stored through this property; there
        ''' is no sign or range check.
        ''' </summary>
        Public Property P71Canone3() As Long

            Get
                ' The reader here is GetFieldlong, spelled with a lower-case l, used alongside
                ' GetFieldShort and GetFieldDec. Like the Perc getters, the plain form passes
                ' False.
                Return Me.GetFieldlong(Me(dt740_009.P71Canone3Column), dt740_009.P71Canone3Column.ColumnName, False)
            End Get

            Set(ByVal Value As Long)
                ' The setter takes Long only. Under Option Strict Off a Decimal amount is
                ' converted with banker's rounding before the call: 1200.5 becomes 1200 and 1201.5
                ' becomes 1202. Under Option Strict On such an assignment does not compile.
                Me.SetField(Me(dt740_009.P71Canone3Column), Value, dt740_009.P71Canone3Column.ColumnName)
            End Set

        End Property


        ''' <summary>
        ''' Same pattern as P71Perc3(bolNegative): the flag is passed to GetFieldlong, and the plain
        ''' getter passes False.
        ''' </summary>
        Public ReadOnly Property P71Canone3(ByVal bolNegative As Boolean) As Long

            Get
                Return Me.GetFieldlong(Me(dt740_009.P71Canone3Column), dt740_009.P71Canone3Column.ColumnName, bolNegative)
            End Get

        End Property


        ''' <summary>
        ''' Group 4 repeats group 3 column for column. Only the numeric suffix changes, in the
        ''' property names, the column references and the message text.
        ''' </summary>
        Public Property P71Tipologia4() As Short

            Get
                Return Me.GetFieldShort(Me(dt740_009.P71Tipologia4Column), dt740_009.P71Tipologia4Column.ColumnName)
            End Get

            Set(ByVal Value As Short)

                ' Same substring check and message as P71Tipologia3. The allowed list "0|1|2|4" is
                ' written out separately in each of the four Tipologia setters, so all copies must
                ' be changed together.
                If ("0|1|2|4".Contains(Value.ToString) = False) Then
                    ' The column name in this text is written literally rather than taken from
                    ' P71Tipologia4Column.ColumnName, so renaming the column leaves the message
                    ' showing the old name. The same holds for the other three messages.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P71Tipologia4 della tabella 740_009", Value.ToString()))
                    Return
                End If

                Me.SetField(Me(dt740_009.P71Tipologia4Column), Value, dt740_009.P71Tipologia4Column.ColumnName)

            End Set

        End Property


        Public Property P71Giorni4() As Short

            Get
                Return Me.GetFieldShort(Me(dt740_009.P71Giorni4Column), dt740_009.P71Giorni4Column.ColumnName)
            End Get

            Set(ByVal Value As Short)
                ' Like every Giorni setter, this one writes whatever Short it is given, including
                ' zero and negatives.
                Me.SetField(Me(dt740_009.P71Giorni4Column), Value, dt740_009.P71Giorni4Column.ColumnName)
            End Set

        End Property


        Public Property P71GiorniCalc4() As Short

            Get
                Return Me.GetFieldShort(Me(dt740_009.P71GiorniCalc4Column), dt740_009.P71GiorniCalc4Column.ColumnName)
            End Get

            Set(ByVal Value As Short)
                Me.SetField(Me(dt740_009.P71GiorniCalc4Column), Value, dt740_009.P71GiorniCalc4Column.ColumnName)
            End Set

        End Property


        Public Property P71Perc4() As Decimal

            Get
                Return Me.GetFieldDec(Me(dt740_009.P71Perc4Column), dt740_009.P71Perc4Column.ColumnName, False)
            End Get

            Set(ByVal Value As Decimal)
                ' No sign check: -5 is written as given, as is 0. The getters for this column
                ' differ only in the flag they pass to GetFieldDec.
                Me.SetField(Me(dt740_009.P71Perc4Column), Value, dt740_009.P71Perc4Column.ColumnName)
            End Set

        End Property


        Public ReadOnly Property P71Perc4(ByVal bolNegative As Boolean) As Decimal

            Get
                Return Me.GetFieldDec(Me(dt740_009.P71Perc4Column), dt740_009.P71Perc4Column.ColumnName, bolNegative)
            End Get

        End Property


        Public Property P71PercCalc4() As Decimal

            Get
                ' As with the group 3 pair, P71PercCalc4 and P71Perc4 are written separately, and
                ' setting one leaves the other as it was.
                Return Me.GetFieldDec(Me(dt740_009.P71PercCalc4Column), dt740_009.P71PercCalc4Column.ColumnName, False)
            End Get

            Set(ByVal Value As Decimal)
                Me.SetField(Me(dt740_009.P71PercCalc4Column), Value, dt740_009.P71PercCalc4Column.ColumnName)
            End Set

        End Property


        Public ReadOnly Property P71PercCalc4(ByVal bolNegative As Boolean) As Decimal

            Get
                Return Me.GetFieldDec(Me(dt740_009.P71PercCalc4Column), dt740_009.P71PercCalc4Column.ColumnName, bolNegative)
            End Get

        End Property


        Public Property P71Canone4() As Long

            Get
                Return Me.GetFieldlong(Me(dt740_009.P71Canone4Column), dt740_009.P71Canone4Column.ColumnName, False)
            End Get

            Set(ByVal Value As Long)
                Me.SetField(Me(dt740_009.P71Canone4Column), Value, dt740_009.P71Canone4Column.ColumnName)
            End Set

        End Property


        Public ReadOnly Property P71Canone4(ByVal bolNegative As Boolean) As Long

            Get
                Return Me.GetFieldlong(Me(dt740_009.P71Canone4Column), dt740_009.P71Canone4Column.ColumnName, bolNegative)
            End Get

        End Property


        ''' <summary>
        ''' Group 5 follows the same layout. Its Tipologia setter repeats the substring check, so a
        ''' value like 24 is refused here too, because "24" does not appear in "0|1|2|4".
        ''' </summary>
        Public Property P71Tipologia5() As Short

            Get
                Return Me.GetFieldShort(Me(dt740_009.P71Tipologia5Column), dt740_009.P71Tipologia5Column.ColumnName)
            End Get

            Set(ByVal Value As Short)

                ' Same check as P71Tipologia3; the message names this column so the user can tell
                ' which line was refused.
                If ("0|1|2|4".Contains(Value.ToString) = False) Then
                    ' For a refused -3, Value.ToString() yields "-3", so {0} in the message
                    ' becomes -3. That is the same text the check above searched for.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P71Tipologia5 della tabella 740_009", Value.ToString()))
                    Return
                End If

                Me.SetField(Me(dt740_009.P71Tipologia5Column), Value, dt740_009.P71Tipologia5Column.ColumnName)

            End Set

        End Property


        Public Property P71Giorni5() As Short

            Get
                Return Me.GetFieldShort(Me(dt740_009.P71Giorni5Column), dt740_009.P71Giorni5Column.ColumnName)
            End Get

            Set(ByVal Value As Short)
                ' The group 5 day count is stored unchecked, like its counterparts in groups 3, 4
                ' and 6.
                Me.SetField(Me(dt740_009.P71Giorni5Column), Value, dt740_009.P71Giorni5Column.ColumnName)
            End Set

        End Property


        Public Property P71GiorniCalc5() As Short

            Get
                Return Me.GetFieldShort(Me(dt740_009.P71GiorniCalc5Column), dt740_009.P71GiorniCalc5Column.ColumnName)
            End Get

            Set(ByVal Value As Short)
                Me.SetField(Me(dt740_009.P71GiorniCalc5Column), Value, dt740_009.P71GiorniCalc5Column.ColumnName)
            End Set

        End Property


        Public Property P71Perc5() As Decimal

            Get
                Return Me.GetFieldDec(Me(dt740_009.P71Perc5Column), dt740_009.P71Perc5Column.ColumnName, False)
            End Get

            Set(ByVal Value As Decimal)
                ' The Decimal is handed to SetField unchanged, and no precision is trimmed in this
                ' setter.
                Me.SetField(Me(dt740_009.P71Perc5Column), Value, dt740_009.P71Perc5Column.ColumnName)
            End Set

        End Property


        Public ReadOnly Property P71Perc5(ByVal bolNegative As Boolean) As Decimal

            Get
                Return Me.GetFieldDec(Me(dt740_009.P71Perc5Column), dt740_009.P71Perc5Column.ColumnName, bolNegative)
            End Get

        End Property


        Public Property P71PercCalc5() As Decimal

            Get
                Return Me.GetFieldDec(Me(dt740_009.P71PercCalc5Column), dt740_009.P71PercCalc5Column.ColumnName, False)
            End Get

            Set(ByVal Value As Decimal)
                Me.SetField(Me(dt740_009.P71PercCalc5Column), Value, dt740_009.P71PercCalc5Column.ColumnName)
            End Set

        End Property


        Public ReadOnly Property P71PercCalc5(ByVal bolNegative As Boolean) As Decimal

            Get
                Return Me.GetFieldDec(Me(dt740_009.P71PercCalc5Column), dt740_009.P71PercCalc5Column.ColumnName, bolNegative)
            End Get

        End Property


        Public Property P71Canone5() As Long

            Get
                Return Me.GetFieldlong(Me(dt740_009.P71Canone5Column), dt740_009.P71Canone5Column.ColumnName, False)
            End Get

            Set(ByVal Value As Long)
                ' Canone5 stores the Long as given. A negative rent such as -100 passes, since
                ' this setter has no sign check.
                Me.SetField(Me(dt740_009.P71Canone5Column), Value, dt740_009.P71Canone5Column.ColumnName)
            End Set

        End Property


        Public ReadOnly Property P71Canone5(ByVal bolNegative As Boolean) As Long

            Get
                Return Me.GetFieldlong(Me(dt740_009.P71Canone5Column), dt740_009.P71Canone5Column.ColumnName, bolNegative)
            End Get

        End Property


        ''' <summary>
        ''' Group 6 is the last of the four. Adding another group would mean new column objects on
        ''' dt740_009, a copied validating setter with its own message, and copies of the other
        ''' eight properties.
        ''' </summary>
        Public Property P71Tipologia6() As Short

            Get
                Return Me.GetFieldShort(Me(dt740_009.P71Tipologia6Column), dt740_009.P71Tipologia6Column.ColumnName)
            End Get

            Set(ByVal Value As Short)

                ' Same check as P71Tipologia3; an edit to the allowed codes has to reach this copy
                ' too.
                If ("0|1|2|4".Contains(Value.ToString) = False) Then
                    ' This is the fourth literal copy of "0|1|2|4" in the class. Changing the
                    ' allowed codes in fewer than all four leaves the groups accepting different
                    ' sets.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P71Tipologia6 della tabella 740_009", Value.ToString()))
                    Return
                End If

                Me.SetField(Me(dt740_009.P71Tipologia6Column), Value, dt740_009.P71Tipologia6Column.ColumnName)

            End Set

        End Property


        Public Property P71Giorni6() As Short

            Get
                Return Me.GetFieldShort(Me(dt740_009.P71Giorni6Column), dt740_009.P71Giorni6Column.ColumnName)
            End Get

            Set(ByVal Value As Short)
                Me.SetField(Me(dt740_009.P71Giorni6Column), Value, dt740_009.P71Giorni6Column.ColumnName)
            End Set

        End Property


        Public Property P71GiorniCalc6() As Short

            Get
                Return Me.GetFieldShort(Me(dt740_009.P71GiorniCalc6Column), dt740_009.P71GiorniCalc6Column.ColumnName)
            End Get

            Set(ByVal Value As Short)
                Me.SetField(Me(dt740_009.P71GiorniCalc6Column), Value, dt740_009.P71GiorniCalc6Column.ColumnName)
            End Set

        End Property


        Public Property P71Perc6() As Decimal

            Get
                Return Me.GetFieldDec(Me(dt740_009.P71Perc6Column), dt740_009.P71Perc6Column.ColumnName, False)
            End Get

            Set(ByVal Value As Decimal)
                Me.SetField(Me(dt740_009.P71Perc6Column), Value, dt740_009.P71Perc6Column.ColumnName)
            End Set

        End Property


        Public ReadOnly Property P71Perc6(ByVal bolNegative As Boolean) As Decimal

            Get
                Return Me.GetFieldDec(Me(dt740_009.P71Perc6Column), dt740_009.P71Perc6Column.ColumnName, bolNegative)
            End Get

        End Property


        Public Property P71PercCalc6() As Decimal

            Get
                Return Me.GetFieldDec(Me(dt740_009.P71PercCalc6Column), dt740_009.P71PercCalc6Column.ColumnName, False)
            End Get

            Set(ByVal Value As Decimal)
                Me.SetField(Me(dt740_009.P71PercCalc6Column), Value, dt740_009.P71PercCalc6Column.ColumnName)
            End Set

        End Property


        Public ReadOnly Property P71PercCalc6(ByVal bolNegative As Boolean) As Decimal

            Get
                Return Me.GetFieldDec(Me(dt740_009.P71PercCalc6Column), dt740_009.P71PercCalc6Column.ColumnName, bolNegative)
            End Get

        End Property


        Public Property P71Canone6() As Long

            Get
                Return Me.GetFieldlong(Me(dt740_009.P71Canone6Column), dt740_009.P71Canone6Column.ColumnName, False)
            End Get

            Set(ByVal Value As Long)
                ' As in every Canone setter, the Long is written without range or sign checks, and
                ' zero is stored like any other value.
                Me.SetField(Me(dt740_009.P71Canone6Column), Value, dt740_009.P71Canone6Column.ColumnName)
            End Set

        End Property


        Public ReadOnly Property P71Canone6(ByVal bolNegative As Boolean) As Long

            Get
                Return Me.GetFieldlong(Me(dt740_009.P71Canone6Column), dt740_009.P71Canone6Column.ColumnName, bolNegative)
            End Get

        End Property


        ''' <summary>
        ''' Unlike the Tipologia setters, this setter has no validation; any Short is written to the
        ''' row.
        ''' </summary>
        Public Property NumIns_P71() As Short

            Get
                ' NumIns_P71 is a separate Short column. None of the group setters above change it
                ' when a group is filled, so it holds only what a caller last wrote.
                Return Me.GetFieldShort(Me(dt740_009.NumIns_P71Column), dt740_009.NumIns_P71Column.ColumnName)
            End Get

            Set(ByVal Value As Short)
                Me.SetField(Me(dt740_009.NumIns_P71Column), Value, dt740_009.NumIns_P71Column.ColumnName)
            End Set

        End Property


        ''' <summary>
        ''' The P72 day columns follow the plain Short pattern: no validation, no message, and no
        ''' link to any P71 group column.
        ''' </summary>
        Public Property P72Giorni1() As Short

            Get
                Return Me.GetFieldShort(Me(dt740_009.P72Giorni1Column), dt740_009.P72Giorni1Column.ColumnName)
            End Get

            Set(ByVal Value As Short)
                Me.SetField(Me(dt740_009.P72Giorni1Column), Value, dt740_009.P72Giorni1Column.ColumnName)
            End Set

        End Property


        ''' <summary>
        ''' Same plain pattern as P72Giorni1, on its own column; the two are independent.
        ''' </summary>
        Public Property P72Giorni2() As Short

            Get
                Return Me.GetFieldShort(Me(dt740_009.P72Giorni2Column), dt740_009.P72Giorni2Column.ColumnName)
            End Get

            Set(ByVal Value As Short)
                ' SetField gets the value read through the row's indexer, the new Short and the
                ' column name, exactly as every other setter in the class does.
                Me.SetField(Me(dt740_009.P72Giorni2Column), Value, dt740_009.P72Giorni2Column.ColumnName)
            End Set

        End Property

    End Class

End Class
