' Adds typed accessors to the rows of table 740_058, one property per column, grouped by the LM
' prefix of the column name. Each getter reads the row's current value through the row indexer,
' using the column object held by dt740_058, and hands it with the column name to a DataRowBase
' conversion helper. Each setter passes the current value, the new value and the column name to
' SetField. Three Int16 code columns accept only listed values in their setters, and the numeric
' getters forward a bolNegative flag to the helpers. No state is kept beyond the row itself.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_058
    Inherits DataSetBase

    Partial Public Class _740_058Row
        Inherits DataRowBase
        ''' <summary>
        ''' Code column limited to 0 or 1 on write; the getter applies no such check, so any Int16
        ''' already stored in the row is returned as is.
        ''' </summary>
        Public Property LM26Casi() As Int16
            Get
                LM26Casi = GetFieldShort(Me(Me.dt740_058.LM26CasiColumn), Me.dt740_058.LM26CasiColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                ' The test is a substring search in the text "0|1", not a list lookup, so only
                ' values whose decimal text appears inside that string pass. For example, 1 gives
                ' "1" and is stored; 2 gives "2", -1 gives "-1" and 10 gives "10", none of which
                ' occur, so all three are refused.
                If ("0|1").Contains(value.ToString) Then
                    Me.SetField(Of Int16)(Me(Me.dt740_058.LM26CasiColumn), value, Me.dt740_058.LM26CasiColumn.ColumnName)
                Else
                    ' A refused value only raises a modal message naming the value, column and
                    ' table. The setter neither throws nor stores, so the caller carries on and
                    ' the column keeps its previous content.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna LM26Casi della tabella 740_058", value.ToString), MsgBoxStyle.OkOnly)
                End If
            End Set
        End Property
        ''' <summary>
        ''' Plain text column. It has no validation and no sign flag, so the value goes straight to
        ''' SetField.
        ''' </summary>
        Public Property LM27c1() As String
            Get
                LM27c1 = GetFieldString(Me(Me.dt740_058.LM27c1Column), Me.dt740_058.LM27c1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dt740_058.LM27c1Column), value, Me.dt740_058.LM27c1Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The only Decimal column in this group. As in the Int64 properties, bolNegative reaches
        ''' only the getter; the setter ignores it and stores the value exactly as given.
        ''' </summary>
        Public Property LM27c2(Optional ByVal bolNegative As Boolean = False) As Decimal
            Get
                LM27c2 = GetFieldDec(Me(Me.dt740_058.LM27c2Column), Me.dt740_058.LM27c2Column.ColumnName, bolNegative)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Of Decimal)(Me(Me.dt740_058.LM27c2Column), value, Me.dt740_058.LM27c2Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' LM27c3 is split into two overloads instead of using one Optional parameter. This
        ''' read/write form always passes False to GetFieldlong, so a read with the flag set must go
        ''' through the Boolean overload.
        ''' </summary>
        Public Overloads Property LM27c3() As Int64
            Get
                LM27c3 = GetFieldlong(Me(Me.dt740_058.LM27c3Column), Me.dt740_058.LM27c3Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Of Int64)(Me(Me.dt740_058.LM27c3Column), value, Me.dt740_058.LM27c3Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only companion that forwards the caller's bolNegative to GetFieldlong. It has no
        ''' setter, so writes always resolve to the parameterless overload above.
        ''' </summary>
        Public Overloads ReadOnly Property LM27c3(ByVal bolNegative As Boolean) As Int64
            Get
                LM27c3 = GetFieldlong(Me(Me.dt740_058.LM27c3Column), Me.dt740_058.LM27c3Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Same pair as LM27c3: this form reads with the flag fixed at False and is the only way to
        ''' assign the column.
        ''' </summary>
        Public Overloads Property LM27c4() As Int64
            Get
                LM27c4 = GetFieldlong(Me(Me.dt740_058.LM27c4Column), Me.dt740_058.LM27c4Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Of Int64)(Me(Me.dt740_058.LM27c4Column), value, Me.dt740_058.LM27c4Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only overload that passes the caller's bolNegative flag through; assignments use
        ''' the parameterless LM27c4.
        ''' </summary>
        Public Overloads ReadOnly Property LM27c4(ByVal bolNegative As Boolean) As Int64
            Get
                LM27c4 = GetFieldlong(Me(Me.dt740_058.LM27c4Column), Me.dt740_058.LM27c4Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' From here on, the Int64 columns use a single property with an Optional bolNegative that
        ''' defaults to False. Reading LM27c5 gives the same result as LM27c5(False), and the
        ''' argument has no effect when assigning.
        ''' </summary>
        Public Property LM27c5(Optional ByVal bolNegative As Boolean = False) As Int64
            Get
                LM27c5 = GetFieldlong(Me(Me.dt740_058.LM27c5Column), Me.dt740_058.LM27c5Column.ColumnName, bolNegative)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Of Int64)(Me(Me.dt740_058.LM27c5Column), value, Me.dt740_058.LM27c5Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Code column with three permitted values, 0, 1 and 2, enforced only in the setter.
        ''' </summary>
        Public Property LM27LavAutImp() As Int16
            Get
                LM27LavAutImp = GetFieldShort(Me(Me.dt740_058.LM27LavAutImpColumn), Me.dt740_058.LM27LavAutImpColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                ' This is the same substring test against "0|1|2". For example, 2 gives "2" and is
                ' stored, 12 gives "12" and is refused because "12" does not occur in "0|1|2", and
                ' 3 is refused.
                If ("0|1|2").Contains(value.ToString) Then
                    Me.SetField(Of Int16)(Me(Me.dt740_058.LM27LavAutImpColumn), value, Me.dt740_058.LM27LavAutImpColumn.ColumnName)
                Else
                    ' As with LM26Casi, a refused value leaves the column unchanged and raises no
                    ' exception.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna LM27LavAutImp della tabella 740_058", value.ToString), MsgBoxStyle.OkOnly)
                End If
            End Set
        End Property
        ''' <summary>
        ''' Code column limited to 0 or 1, checked in the same way as LM26Casi.
        ''' </summary>
        Public Property LM27Casi() As Int16
            Get
                LM27Casi = GetFieldShort(Me(Me.dt740_058.LM27CasiColumn), Me.dt740_058.LM27CasiColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                ' The value 0 gives "0", which matches the first character and is stored; any
                ' value outside 0 and 1 falls through to the message box.
                If ("0|1").Contains(value.ToString) Then
                    Me.SetField(Of Int16)(Me(Me.dt740_058.LM27CasiColumn), value, Me.dt740_058.LM27CasiColumn.ColumnName)
                Else
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna LM27Casi della tabella 740_058", value.ToString), MsgBoxStyle.OkOnly)
                End If
            End Set
        End Property
        ''' <summary>
        ''' The LM32 to LM38 properties all follow the same pattern. The getter hands the caller's
        ''' flag to GetFieldlong, and the setter writes the Int64 through SetField without range or
        ''' sign checks.
        ''' </summary>
        Public Property LM32c1(Optional ByVal bolNegative As Boolean = False) As Int64
            Get
                LM32c1 = GetFieldlong(Me(Me.dt740_058.LM32c1Column), Me.dt740_058.LM32c1Column.ColumnName, bolNegative)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Of Int64)(Me(Me.dt740_058.LM32c1Column), value, Me.dt740_058.LM32c1Column.ColumnName)
            End Set
        End Property
        Public Property LM32c2(Optional ByVal bolNegative As Boolean = False) As Int64
            Get
                LM32c2 = GetFieldlong(Me(Me.dt740_058.LM32c2Column), Me.dt740_058.LM32c2Column.ColumnName, bolNegative)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Of Int64)(Me(Me.dt740_058.LM32c2Column), value, Me.dt740_058.LM32c2Column.ColumnName)
            End Set
        End Property
        Public Property LM32c3(Optional ByVal bolNegative As Boolean = False) As Int64
            Get
                LM32c3 = GetFieldlong(Me(Me.dt740_058.LM32c3Column), Me.dt740_058.LM32c3Column.ColumnName, bolNegative)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Of Int64)(Me(Me.dt740_058.LM32c3Column), value, Me.dt740_058.LM32c3Column.ColumnName)
            End Set
        End Property
        Public Property LM33c1(Optional ByVal bolNegative As Boolean = False) As Int64
            Get
                LM33c1 = GetFieldlong(Me(Me.dt740_058.LM33c1Column), Me.dt740_058.LM33c1Column.ColumnName, bolNegative)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Of Int64)(Me(Me.dt740_058.LM33c1Column), value, Me.dt740_058.LM33c1Column.ColumnName)
            End Set
        End Property
        Public Property LM34c1(Optional ByVal bolNegative As Boolean = False) As Int64
            Get
                LM34c1 = GetFieldlong(Me(Me.dt740_058.LM34c1Column), Me.dt740_058.LM34c1Column.ColumnName, bolNegative)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Of Int64)(Me(Me.dt740_058.LM34c1Column), value, Me.dt740_058.LM34c1Column.ColumnName)
            End Set
        End Property
        Public Property LM34c2(Optional ByVal bolNegative As Boolean = False) As Int64
            Get
                LM34c2 = GetFieldlong(Me(Me.dt740_058.LM34c2Column), Me.dt740_058.LM34c2Column.ColumnName, bolNegative)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Of Int64)(Me(Me.dt740_058.LM34c2Column), value, Me.dt740_058.LM34c2Column.ColumnName)
            End Set
        End Property
        Public Property LM34c3(Optional ByVal bolNegative As Boolean = False) As Int64
            Get
                LM34c3 = GetFieldlong(Me(Me.dt740_058.LM34c3Column), Me.dt740_058.LM34c3Column.ColumnName, bolNegative)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Of Int64)(Me(Me.dt740_058.LM34c3Column), value, Me.dt740_058.LM34c3Column.ColumnName)
            End Set
        End Property
        Public Property LM35c1(Optional ByVal bolNegative As Boolean = False) As Int64
            Get
                LM35c1 = GetFieldlong(Me(Me.dt740_058.LM35c1Column), Me.dt740_058.LM35c1Column.ColumnName, bolNegative)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Of Int64)(Me(Me.dt740_058.LM35c1Column), value, Me.dt740_058.LM35c1Column.ColumnName)
            End Set
        End Property
        Public Property LM35c2(Optional ByVal bolNegative As Boolean = False) As Int64
            Get
                LM35c2 = GetFieldlong(Me(Me.dt740_058.LM35c2Column), Me.dt740_058.LM35c2Column.ColumnName, bolNegative)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Of Int64)(Me(Me.dt740_058.LM35c2Column), value, Me.dt740_058.LM35c2Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Single-column line with no c suffix; otherwise identical to the numbered Int64
        ''' accessors.
        ''' </summary>
        Public Property LM36(Optional ByVal bolNegative As Boolean = False) As Int64
            Get
                LM36 = GetFieldlong(Me(Me.dt740_058.LM36Column), Me.dt740_058.LM36Column.ColumnName, bolNegative)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Of Int64)(Me(Me.dt740_058.LM36Column), value, Me.dt740_058.LM36Column.ColumnName)
            End Set
        End Property
        Public Property LM37c1(Optional ByVal bolNegative As Boolean = False) As Int64
            Get
                LM37c1 = GetFieldlong(Me(Me.dt740_058.LM37c1Column), Me.dt740_058.LM37c1Column.ColumnName, bolNegative)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Of Int64)(Me(Me.dt740_058.LM37c1Column), value, Me.dt740_058.LM37c1Column.ColumnName)
            End Set
        End Property
        Public Property LM37c2(Optional ByVal bolNegative As Boolean = False) As Int64
            Get
                LM37c2 = GetFieldlong(Me(Me.dt740_058.LM37c2Column), Me.dt740_058.LM37c2Column.ColumnName, bolNegative)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Of Int64)(Me(Me.dt740_058.LM37c2Column), value, Me.dt740_058.LM37c2Column.ColumnName)
            End Set
        End Property
        Public Property LM37c3(Optional ByVal bolNegative As Boolean = False) As Int64
            Get
                LM37c3 = GetFieldlong(Me(Me.dt740_058.LM37c3Column), Me.dt740_058.LM37c3Column.ColumnName, bolNegative)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Of Int64)(Me(Me.dt740_058.LM37c3Column), value, Me.dt740_058.LM37c3Column.ColumnName)
            End Set
        End Property
        Public Property LM37c4(Optional ByVal bolNegative As Boolean = False) As Int64
            Get
                LM37c4 = GetFieldlong(Me(Me.dt740_058.LM37c4Column), Me.dt740_058.LM37c4Column.ColumnName, bolNegative)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Of Int64)(Me(Me.dt740_058.LM37c4Column), value, Me.dt740_058.LM37c4Column.ColumnName)
            End Set
        End Property
        Public Property LM37c5(Optional ByVal bolNegative As Boolean = False) As Int64
            Get
                LM37c5 = GetFieldlong(Me(Me.dt740_058.LM37c5Column), Me.dt740_058.LM37c5Column.ColumnName, bolNegative)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Of Int64)(Me(Me.dt740_058.LM37c5Column), value, Me.dt740_058.LM37c5Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The last accessor of the row. Adding a column here needs a matching column object on
        ''' dt740_058, because every property reaches its column through that member.
        ''' </summary>
        Public Property LM38(Optional ByVal bolNegative As Boolean = False) As Int64
            Get
                LM38 = GetFieldlong(Me(Me.dt740_058.LM38Column), Me.dt740_058.LM38Column.ColumnName, bolNegative)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Of Int64)(Me(Me.dt740_058.LM38Column), value, Me.dt740_058.LM38Column.ColumnName)
            End Set
        End Property
    End Class

End Class
