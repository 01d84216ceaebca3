' Adds typed accessors to the row class of the ds740_609 data set, each one reading or writing a
' single column of the current row. Every getter takes the column object from dt740_609, reads the
' cell through Me.Item, and passes the cell and the column name to GetFieldlong, GetFieldShort or
' GetFieldDec. Every setter that stores a value passes the cell, the new value and the column name
' to SetField, with a type argument that matches the property. Long and Decimal columns also get a
' read-only overload taking bolNegative, while their parameterless getters always pass False. The
' accessors share no state beyond the row's own cells and need no particular call order.
Imports System
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_609
	Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase


    Partial Public Class _740_609Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase


        ''' <summary>
        ''' This is a read-only overload with no setter, so this class offers no typed way to write
        ''' P65Rata60. The bolNegative flag reaches GetFieldlong unchanged, so any sign handling
        ''' happens there.
        ''' </summary>
        Public ReadOnly Property P65Rata60(ByVal bolNegative As Boolean) As Long
            Get
                ' The column object is fetched once so it can serve two purposes. It indexes the
                ' cell through Me.Item, and it supplies the column name passed to the helper,
                ' which the helper receives alongside the value.
                Dim oColumn As DataColumn = dt740_609.P65Rata60Column 'Lettura colonna

                Return GetFieldlong(Me.Item(oColumn), dt740_609.P65Rata60Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Each P66Detrazione column follows this pattern: a read/write property plus a read-only
        ''' overload of the same name taking bolNegative. Both overloads read the same cell, so a
        ''' value stored through the setter is what the overload returns, subject only to how the
        ''' helper treats the flag.
        ''' </summary>
        Public Property P66Detrazione50() As Long
            Get
                Dim oColumn As DataColumn = dt740_609.P66Detrazione50Column 'Lettura colonna

                ' The plain getter pins the flag to False. Callers wanting the other behaviour
                ' must use the overload that takes bolNegative.
                Return GetFieldlong(Me.Item(oColumn), dt740_609.P66Detrazione50Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Dim oColumn As DataColumn = dt740_609.P66Detrazione50Column 'Lettura colonna
                ' The Of Long type argument must match the property type. If the column's type
                ' changes, this argument, the getter's helper and the property signature all have
                ' to change together, or the getter and setter will disagree.
                SetField(Of Long)(Me.Item(oColumn), value, dt740_609.P66Detrazione50Column.ColumnName)

            End Set
        End Property
        ''' <summary>
        ''' Overload resolution picks this member only when a Boolean argument is supplied. Code
        ''' such as row.P66Detrazione50(True) therefore reads the column and cannot assign to it.
        ''' </summary>
        Public ReadOnly Property P66Detrazione50(ByVal bolNegative As Boolean) As Long
            Get
                Dim oColumn As DataColumn = dt740_609.P66Detrazione50Column 'Lettura colonna
                Return GetFieldlong(Me.Item(oColumn), dt740_609.P66Detrazione50Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' P66Detrazione55 through P66Detrazione60 repeat the same getter, setter and
        ''' flagged-overload triple, each bound to its own column. Adding another rate means copying
        ''' all three pieces and pointing both the getter and the setter at the new column, since a
        ''' mismatch would read one column and write another.
        ''' </summary>
        Public Property P66Detrazione55() As Long
            Get
                Dim oColumn As DataColumn = dt740_609.P66Detrazione55Column 'Lettura colonna

                Return GetFieldlong(Me.Item(oColumn), dt740_609.P66Detrazione55Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Dim oColumn As DataColumn = dt740_609.P66Detrazione55Column 'Lettura colonna

                SetField(Of Long)(Me.Item(oColumn), value, dt740_609.P66Detrazione55Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property P66Detrazione55(ByVal bolNegative As Boolean) As Long
            Get
                Dim oColumn As DataColumn = dt740_609.P66Detrazione55Column 'Lettura colonna
                Return GetFieldlong(Me.Item(oColumn), dt740_609.P66Detrazione55Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' This property is independent of the neighbouring rate columns. Setting it does not touch
        ''' P66Detrazione55 or P66Detrazione70, and nothing here derives one rate from another.
        ''' </summary>
        Public Property P66Detrazione65() As Long
            Get
                Dim oColumn As DataColumn = dt740_609.P66Detrazione65Column 'Lettura colonna

                Return GetFieldlong(Me.Item(oColumn), dt740_609.P66Detrazione65Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Dim oColumn As DataColumn = dt740_609.P66Detrazione65Column 'Lettura colonna

                SetField(Of Long)(Me.Item(oColumn), value, dt740_609.P66Detrazione65Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property P66Detrazione65(ByVal bolNegative As Boolean) As Long
            Get
                Dim oColumn As DataColumn = dt740_609.P66Detrazione65Column 'Lettura colonna
                Return GetFieldlong(Me.Item(oColumn), dt740_609.P66Detrazione65Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property P66Detrazione70() As Long
            Get
                Dim oColumn As DataColumn = dt740_609.P66Detrazione70Column 'Lettura colonna

                Return GetFieldlong(Me.Item(oColumn), dt740_609.P66Detrazione70Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Dim oColumn As DataColumn = dt740_609.P66Detrazione70Column 'Lettura colonna

                SetField(Of Long)(Me.Item(oColumn), value, dt740_609.P66Detrazione70Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property P66Detrazione70(ByVal bolNegative As Boolean) As Long
            Get
                Dim oColumn As DataColumn = dt740_609.P66Detrazione70Column 'Lettura colonna
                Return GetFieldlong(Me.Item(oColumn), dt740_609.P66Detrazione70Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property P66Detrazione75() As Long
            Get
                Dim oColumn As DataColumn = dt740_609.P66Detrazione75Column 'Lettura colonna

                Return GetFieldlong(Me.Item(oColumn), dt740_609.P66Detrazione75Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Dim oColumn As DataColumn = dt740_609.P66Detrazione75Column 'Lettura colonna

                SetField(Of Long)(Me.Item(oColumn), value, dt740_609.P66Detrazione75Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property P66Detrazione75(ByVal bolNegative As Boolean) As Long
            Get
                Dim oColumn As DataColumn = dt740_609.P66Detrazione75Column 'Lettura colonna
                Return GetFieldlong(Me.Item(oColumn), dt740_609.P66Detrazione75Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The setter stores the value as given. No range or sign check is applied to any P66
        ''' amount before SetField, so a negative Long is written as is.
        ''' </summary>
        Public Property P66Detrazione80() As Long
            Get
                Dim oColumn As DataColumn = dt740_609.P66Detrazione80Column 'Lettura colonna

                Return GetFieldlong(Me.Item(oColumn), dt740_609.P66Detrazione80Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Dim oColumn As DataColumn = dt740_609.P66Detrazione80Column 'Lettura colonna

                SetField(Of Long)(Me.Item(oColumn), value, dt740_609.P66Detrazione80Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property P66Detrazione80(ByVal bolNegative As Boolean) As Long
            Get
                Dim oColumn As DataColumn = dt740_609.P66Detrazione80Column 'Lettura colonna
                Return GetFieldlong(Me.Item(oColumn), dt740_609.P66Detrazione80Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property P66Detrazione85() As Long
            Get
                Dim oColumn As DataColumn = dt740_609.P66Detrazione85Column 'Lettura colonna

                Return GetFieldlong(Me.Item(oColumn), dt740_609.P66Detrazione85Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Dim oColumn As DataColumn = dt740_609.P66Detrazione85Column 'Lettura colonna

                SetField(Of Long)(Me.Item(oColumn), value, dt740_609.P66Detrazione85Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property P66Detrazione85(ByVal bolNegative As Boolean) As Long
            Get
                Dim oColumn As DataColumn = dt740_609.P66Detrazione85Column 'Lettura colonna
                Return GetFieldlong(Me.Item(oColumn), dt740_609.P66Detrazione85Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The setter has no trailing comment, but its behaviour matches the other P66 setters: it
        ''' fetches the column, then calls SetField with the cell, value and name.
        ''' </summary>
        Public Property P66Detrazione90() As Long
            Get
                Dim oColumn As DataColumn = dt740_609.P66Detrazione90Column 'Lettura colonna

                Return GetFieldlong(Me.Item(oColumn), dt740_609.P66Detrazione90Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Dim oColumn As DataColumn = dt740_609.P66Detrazione90Column
                SetField(Of Long)(Me.Item(oColumn), value, dt740_609.P66Detrazione90Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property P66Detrazione90(ByVal bolNegative As Boolean) As Long
            Get
                Dim oColumn As DataColumn = dt740_609.P66Detrazione90Column 'Lettura colonna
                Return GetFieldlong(Me.Item(oColumn), dt740_609.P66Detrazione90Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' This property follows the same triple pattern as the smaller rates. The numeric part of
        ''' the name plays no role in the code, because each property is tied to its column only
        ''' through dt740_609.
        ''' </summary>
        Public Property P66Detrazione110() As Long
            Get
                Dim oColumn As DataColumn = dt740_609.P66Detrazione110Column 'Lettura colonna
                Return GetFieldlong(Me.Item(oColumn), dt740_609.P66Detrazione110Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Dim oColumn As DataColumn = dt740_609.P66Detrazione110Column
                SetField(Of Long)(Me.Item(oColumn), value, dt740_609.P66Detrazione110Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property P66Detrazione110(ByVal bolNegative As Boolean) As Long
            Get
                Dim oColumn As DataColumn = dt740_609.P66Detrazione110Column 'Lettura colonna
                Return GetFieldlong(Me.Item(oColumn), dt740_609.P66Detrazione110Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' P66Detrazione60 is declared after P66Detrazione110, out of numeric order. Declaration
        ''' order has no effect on lookup or behaviour.
        ''' </summary>
        Public Property P66Detrazione60() As Long
            Get
                Dim oColumn As DataColumn = dt740_609.P66Detrazione60Column 'Lettura colonna
                Return GetFieldlong(Me.Item(oColumn), dt740_609.P66Detrazione60Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Dim oColumn As DataColumn = dt740_609.P66Detrazione60Column
                SetField(Of Long)(Me.Item(oColumn), value, dt740_609.P66Detrazione60Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property P66Detrazione60(ByVal bolNegative As Boolean) As Long
            Get
                Dim oColumn As DataColumn = dt740_609.P66Detrazione60Column 'Lettura colonna
                Return GetFieldlong(Me.Item(oColumn), dt740_609.P66Detrazione60Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The total is a stored column like the others. Neither accessor sums the P66Detrazione
        ''' columns, so keeping it consistent with them is the caller's job. Writing a rate column
        ''' does not update it.
        ''' </summary>
        Public Property P66TotDetrazione() As Long
            Get
                Dim oColumn As DataColumn = dt740_609.P66TotDetrazioneColumn 'Lettura colonna
                Return GetFieldlong(Me.Item(oColumn), dt740_609.P66TotDetrazioneColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Dim oColumn As DataColumn = dt740_609.P66TotDetrazioneColumn
                SetField(Of Long)(Me.Item(oColumn), value, dt740_609.P66TotDetrazioneColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property P66TotDetrazione(ByVal bolNegative As Boolean) As Long
            Get
                Dim oColumn As DataColumn = dt740_609.P66TotDetrazioneColumn 'Lettura colonna
                Return GetFieldlong(Me.Item(oColumn), dt740_609.P66TotDetrazioneColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Short columns are read through GetFieldShort, which takes no bolNegative flag, so no
        ''' flagged overload exists for P71Tipologia, P71Giorni or P71GiorniCalc.
        ''' </summary>
        Public Property P71Tipologia() As Short
            Get
                Dim oColumn As DataColumn = dt740_609.P71TipologiaColumn 'Lettura colonna
                Return GetFieldShort(Me.Item(oColumn), dt740_609.P71TipologiaColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' The check is a substring search on the decimal text of the value, and only the
                ' digits 0, 1, 2 and 4 pass. For example, 4 gives "4", which is found, so it is
                ' stored. 3 gives "3", which is absent, so it is rejected. 10 gives "10", which is
                ' absent because the list never has two adjacent digits, so it is rejected. -1
                ' gives "-1", which is also rejected.
                If "0|1|2|4".Contains(value.ToString) = False Then
                    ' A rejected value raises no exception. The message box names the value,
                    ' column and table, then the setter returns normally and the column keeps its
                    ' previous value. Callers cannot tell from the return that the assignment was
                    ' dropped.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P71Tipologia della tabella 740_609", value.ToString))
                Else
                    Dim oColumn As DataColumn = dt740_609.P71TipologiaColumn
                    ' This path is reached only after the check passes, so a value stored through
                    ' this property is always 0, 1, 2 or 4. Values written to the column by other
                    ' routes are not checked.
                    SetField(Of Short)(Me.Item(oColumn), value, dt740_609.P71TipologiaColumn.ColumnName)
                End If
            End Set
        End Property
        ''' <summary>
        ''' Unlike the Tipologia setter, this one applies no validation. Any Short value, including
        ''' zero and negatives, goes straight to SetField.
        ''' </summary>
        Public Property P71Giorni() As Short
            Get
                Dim oColumn As DataColumn = dt740_609.P71GiorniColumn 'Lettura colonna
                Return GetFieldShort(Me.Item(oColumn), dt740_609.P71GiorniColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Dim oColumn As DataColumn = dt740_609.P71GiorniColumn
                SetField(Of Short)(Me.Item(oColumn), value, dt740_609.P71GiorniColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' GiorniCalc is stored independently of Giorni. Nothing in this class computes it from
        ''' P71Giorni, so the two can differ unless the code that fills them keeps them aligned.
        ''' </summary>
        Public Property P71GiorniCalc() As Short
            Get
                Dim oColumn As DataColumn = dt740_609.P71GiorniCalcColumn 'Lettura colonna
                Return GetFieldShort(Me.Item(oColumn), dt740_609.P71GiorniCalcColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Dim oColumn As DataColumn = dt740_609.P71GiorniCalcColumn
                SetField(Of Short)(Me.Item(oColumn), value, dt740_609.P71GiorniCalcColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Decimal columns mirror the Long pattern, using GetFieldDec and SetField(Of Decimal). The
        ''' plain getter passes False, and the overload below forwards the caller's flag.
        ''' </summary>
        Public Property P71Perc() As Decimal
            Get
                Dim oColumn As DataColumn = dt740_609.P71PercColumn 'Lettura colonna
                Return GetFieldDec(Me.Item(oColumn), dt740_609.P71PercColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Dim oColumn As DataColumn = dt740_609.P71PercColumn
                SetField(Of Decimal)(Me.Item(oColumn), value, dt740_609.P71PercColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property P71Perc(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim oColumn As DataColumn = dt740_609.P71PercColumn 'Lettura colonna
                Return GetFieldDec(Me.Item(oColumn), dt740_609.P71PercColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' As with GiorniCalc, the calculated percentage is a plain stored column. Reading or
        ''' writing P71Perc leaves it untouched.
        ''' </summary>
        Public Property P71PercCalc() As Decimal
            Get
                Dim oColumn As DataColumn = dt740_609.P71PercCalcColumn 'Lettura colonna
                Return GetFieldDec(Me.Item(oColumn), dt740_609.P71PercCalcColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Dim oColumn As DataColumn = dt740_609.P71PercCalcColumn
                SetField(Of Decimal)(Me.Item(oColumn), value, dt740_609.P71PercCalcColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property P71PercCalc(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim oColumn As DataColumn = dt740_609.P71PercCalcColumn 'Lettura colonna
                Return GetFieldDec(Me.Item(oColumn), dt740_609.P71PercCalcColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The Canone amount is a Long column handled exactly like the P66 amounts. It is stored
        ''' without a range check, and it has a flagged read overload.
        ''' </summary>
        Public Property P71Canone() As Long
            Get
                Dim oColumn As DataColumn = dt740_609.P71CanoneColumn 'Lettura colonna
                Return GetFieldlong(Me.Item(oColumn), dt740_609.P71CanoneColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Dim oColumn As DataColumn = dt740_609.P71CanoneColumn
                SetField(Of Long)(Me.Item(oColumn), value, dt740_609.P71CanoneColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property P71Canone(ByVal bolNegative As Boolean) As Long
            Get
                Dim oColumn As DataColumn = dt740_609.P71CanoneColumn 'Lettura colonna
                Return GetFieldlong(Me.Item(oColumn), dt740_609.P71CanoneColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The second group reuses the same allowed-value string as the first. Because the literal
        ''' "0|1|2|4" appears separately in each Tipologia setter, changing the allowed codes means
        ''' editing every copy, or the groups will accept different values.
        ''' </summary>
        Public Property P71Tipologia2() As Short
            Get
                Dim oColumn As DataColumn = dt740_609.P71Tipologia2Column 'Lettura colonna
                Return GetFieldShort(Me.Item(oColumn), dt740_609.P71Tipologia2Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' The worked cases match the first group. 0 gives "0", which is found, so it is
                ' stored. 12 gives "12", which is absent because no two digits are adjacent in the
                ' list, so a message is shown and nothing is written.
                If "0|1|2|4".Contains(value.ToString) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P71Tipologia2 della tabella 740_609", value.ToString))
                Else
                    Dim oColumn As DataColumn = dt740_609.P71Tipologia2Column
                    SetField(Of Short)(Me.Item(oColumn), value, dt740_609.P71Tipologia2Column.ColumnName)
                End If
            End Set
        End Property
        ''' <summary>
        ''' The columns with the 2 suffix mirror the first group one for one, but they are separate
        ''' columns. Nothing here copies or compares values between the two groups.
        ''' </summary>
        Public Property P71Giorni2() As Short
            Get
                Dim oColumn As DataColumn = dt740_609.P71Giorni2Column 'Lettura colonna
                Return GetFieldShort(Me.Item(oColumn), dt740_609.P71Giorni2Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                Dim oColumn As DataColumn = dt740_609.P71Giorni2Column
                SetField(Of Short)(Me.Item(oColumn), value, dt740_609.P71Giorni2Column.ColumnName)
            End Set
        End Property
        Public Property P71GiorniCalc2() As Short
            Get
                Dim oColumn As DataColumn = dt740_609.P71GiorniCalc2Column 'Lettura colonna
                Return GetFieldShort(Me.Item(oColumn), dt740_609.P71GiorniCalc2Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                Dim oColumn As DataColumn = dt740_609.P71GiorniCalc2Column
                SetField(Of Short)(Me.Item(oColumn), value, dt740_609.P71GiorniCalc2Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The flagged overload for P71Perc2 follows at the next property. The parameterless form
        ''' here always passes False to GetFieldDec.
        ''' </summary>
        Public Property P71Perc2() As Decimal
            Get
                Dim oColumn As DataColumn = dt740_609.P71Perc2Column 'Lettura colonna
                Return GetFieldDec(Me.Item(oColumn), dt740_609.P71Perc2Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Dim oColumn As DataColumn = dt740_609.P71Perc2Column
                SetField(Of Decimal)(Me.Item(oColumn), value, dt740_609.P71Perc2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property P71Perc2(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim oColumn As DataColumn = dt740_609.P71Perc2Column 'Lettura colonna
                Return GetFieldDec(Me.Item(oColumn), dt740_609.P71Perc2Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property P71PercCalc2() As Decimal
            Get
                Dim oColumn As DataColumn = dt740_609.P71PercCalc2Column 'Lettura colonna
                Return GetFieldDec(Me.Item(oColumn), dt740_609.P71PercCalc2Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Dim oColumn As DataColumn = dt740_609.P71PercCalc2Column
                SetField(Of Decimal)(Me.Item(oColumn), value, dt740_609.P71PercCalc2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property P71PercCalc2(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim oColumn As DataColumn = dt740_609.P71PercCalc2Column 'Lettura colonna
                Return GetFieldDec(Me.Item(oColumn), dt740_609.P71PercCalc2Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' This Long column is stored as given, without the code check applied to Tipologia2.
        ''' </summary>
        Public Property P71Canone2() As Long
            Get
                Dim oColumn As DataColumn = dt740_609.P71Canone2Column 'Lettura colonna
                Return GetFieldlong(Me.Item(oColumn), dt740_609.P71Canone2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Dim oColumn As DataColumn = dt740_609.P71Canone2Column
                SetField(Of Long)(Me.Item(oColumn), value, dt740_609.P71Canone2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property P71Canone2(ByVal bolNegative As Boolean) As Long
            Get
                Dim oColumn As DataColumn = dt740_609.P71Canone2Column 'Lettura colonna
                Return GetFieldlong(Me.Item(oColumn), dt740_609.P71Canone2Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The third-group Tipologia applies the same 0, 1, 2 or 4 rule. A rejected value is
        ''' reported by a message box, and the column is left as it was.
        ''' </summary>
        Public Property P71Tipologia3() As Short
            Get
                Dim oColumn As DataColumn = dt740_609.P71Tipologia3Column 'Lettura colonna
                Return GetFieldShort(Me.Item(oColumn), dt740_609.P71Tipologia3Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' This setter gives the same results as the other two. For example, 2 is stored,
                ' while 5 or -4 produce the message and no write.
                If "0|1|2|4".Contains(value.ToString) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P71Tipologia3 della tabella 740_609", value.ToString))
                Else
                    Dim oColumn As DataColumn = dt740_609.P71Tipologia3Column
                    SetField(Of Short)(Me.Item(oColumn), value, dt740_609.P71Tipologia3Column.ColumnName)
                End If
            End Set
        End Property

    End Class

End Class
