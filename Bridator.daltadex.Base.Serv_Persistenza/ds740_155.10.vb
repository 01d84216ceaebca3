' Gives typed access to the columns of one row of the 740_155 table in ds740_155, mapping each
' column of dt740_155 to a Decimal or Short property. Decimal amounts are read through GetFieldDec
' and written through SetField(Of Decimal). Each amount has a read/write property plus a read-only
' overload taking bolNegative, and the plain getter is the same call with False. The Short flags
' named Calc_E_nn are read through GetFieldShort, and their setters pass only 0 or 1 on to
' SetField(Of Short); any other value shows a message box and leaves the column unchanged. Columns
' come in groups, each made of a Calc flag, an _Imp amount and numbered sub-amounts, for sections
' E_07 to E_11, with E_Plus_15 standing alone.
Imports Bridator.Framework.Base.Serv_DefBase
Partial Public Class ds740_155
    Inherits DataSetBase
    Partial Public Class _740_155Row
        Inherits DataRowBase

        ''' <summary>
        ''' The setter hands the amount to SetField with no range or sign check in this class,
        ''' unlike the Calc_ flag setters further down.
        ''' </summary>
        Public Property E_Plus_15() As Decimal
            Get
                ' Passing False makes this getter return the same as E_Plus_15(False), so the two
                ' forms differ only when a caller passes True.
                Return GetFieldDec(Me(dt740_155.E_Plus_15Column), dt740_155.E_Plus_15Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                ' The column is taken from dt740_155 on every call, both as the row index and for
                ' its name, so the read and write paths stay bound to the same column.
                SetField(Of Decimal)(Me(dt740_155.E_Plus_15Column), value, dt740_155.E_Plus_15Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' VB allows properties to be overloaded by parameter list, so row.E_Plus_15 reaches the
        ''' read/write property while row.E_Plus_15(True) reaches this read-only one.
        ''' </summary>
        Public ReadOnly Property E_Plus_15(ByVal bolNegative As Boolean) As Decimal
            Get
                ' bolNegative is forwarded unchanged to GetFieldDec, and the effect of True on the
                ' returned amount is decided there.
                Return GetFieldDec(Me(dt740_155.E_Plus_15Column), dt740_155.E_Plus_15Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        ''' (acquisti soggetti a San Marino - senza fattura - con pagamento dell'imposta, ad es.: energia elettrica, gas, ecc.)
        '''</summary>
        Public Property Calc_E_07() As Short
            Get
                ' Flags are read through GetFieldShort, which takes no bolNegative argument, so a
                ' flag has no overload like the amounts have.
                Return GetFieldShort(Me(dt740_155.Calc_E_07Column), dt740_155.Calc_E_07Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' The check is a substring test on the value's text: 0 gives "0" and 1 gives "1",
                ' both found in "0|1", while 2 gives "2", -1 gives "-1" and 10 gives "10", none
                ' found, so only 0 and 1 pass.
                If Not "0|1".Contains(value.ToString) Then
                    ' A rejected value only raises a modal message naming the value and the
                    ' column; nothing is thrown, so the caller carries on and the column keeps its
                    ' previous value.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_E_07 della tabella 740_155", value.ToString))
                Else
                    ' Reached only for 0 or 1, so this property never writes any other value into
                    ' the column.
                    SetField(Of Short)(Me(dt740_155.Calc_E_07Column), value, dt740_155.Calc_E_07Column.ColumnName)
                End If
            End Set
        End Property

        '''<summary>
        ''' (acquisti soggetti a San Marino - senza fattura - con pagamento dell'imposta, ad es.: energia elettrica, gas, ecc.)
        '''</summary>
        Public Property E_07_Imp() As Decimal
            Get
                ' Same read pattern as E_Plus_15, with False as the default for the third
                ' GetFieldDec argument.
                Return GetFieldDec(Me(dt740_155.E_07_ImpColumn), dt740_155.E_07_ImpColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                ' The amount is written whatever Calc_E_07 holds; flag and amount are separate
                ' columns, and this class does not link them.
                SetField(Of Decimal)(Me(dt740_155.E_07_ImpColumn), value, dt740_155.E_07_ImpColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This form has no setter, so writes to E_07_Imp always go through the parameterless
        ''' property.
        ''' </summary>
        Public ReadOnly Property E_07_Imp(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.E_07_ImpColumn), dt740_155.E_07_ImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        ''' b)
        '''</summary>
        Public Property E_07_11() As Decimal
            Get
                ' Sub-amount of section E_07; as with every Decimal column here, the getter and
                ' its overload make the same GetFieldDec call apart from the last argument.
                Return GetFieldDec(Me(dt740_155.E_07_11Column), dt740_155.E_07_11Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                ' The type argument of SetField matches the property type, Decimal for every
                ' amount and Short for every flag.
                SetField(Of Decimal)(Me(dt740_155.E_07_11Column), value, dt740_155.E_07_11Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property E_07_11(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.E_07_11Column), dt740_155.E_07_11Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        ''' (autofatturazione per acquisti di lavori legati a opere immobiliari situate nella Repubblica, effettuati da imprese, artigiani o commercianti sammarinesi in regime di contabilità ordinaria)
        '''</summary>
        Public Property Calc_E_08() As Short
            Get
                ' Same flag pattern as Calc_E_07, bound to Calc_E_08Column.
                Return GetFieldShort(Me(dt740_155.Calc_E_08Column), dt740_155.Calc_E_08Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' Same 0/1 substring test; setting 3, for example, fails because "3" does not
                ' occur in "0|1".
                If Not "0|1".Contains(value.ToString) Then
                    ' The message text names Calc_E_08 literally, so renaming the column means
                    ' editing this string as well as the column reference.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_E_08 della tabella 740_155", value.ToString))
                Else
                    SetField(Of Short)(Me(dt740_155.Calc_E_08Column), value, dt740_155.Calc_E_08Column.ColumnName)
                End If
            End Set
        End Property

        '''<summary>
        ''' (autofatturazione per acquisti di lavori legati a opere immobiliari situate nella Repubblica, effettuati da imprese, artigiani o commercianti sammarinesi in regime di contabilità ordinaria)
        '''</summary>
        Public Property E_08_Imp() As Decimal
            Get
                ' Amount for section E_08, read with bolNegative False like the other plain
                ' getters.
                Return GetFieldDec(Me(dt740_155.E_08_ImpColumn), dt740_155.E_08_ImpColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                ' Stored without regard to Calc_E_08, which this setter does not read.
                SetField(Of Decimal)(Me(dt740_155.E_08_ImpColumn), value, dt740_155.E_08_ImpColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property E_08_Imp(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.E_08_ImpColumn), dt740_155.E_08_ImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        ''' b1)
        '''</summary>
        Public Property E_08_11() As Decimal
            Get
                ' First sub-amount of section E_08; section E_08 has two sub-amounts, _11 and _12.
                Return GetFieldDec(Me(dt740_155.E_08_11Column), dt740_155.E_08_11Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Of Decimal)(Me(dt740_155.E_08_11Column), value, dt740_155.E_08_11Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property E_08_11(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.E_08_11Column), dt740_155.E_08_11Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        ''' b2)
        '''</summary>
        Public Property E_08_12() As Decimal
            Get
                ' Second sub-amount of E_08, with the same get/set pair as E_08_11.
                Return GetFieldDec(Me(dt740_155.E_08_12Column), dt740_155.E_08_12Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Of Decimal)(Me(dt740_155.E_08_12Column), value, dt740_155.E_08_12Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property E_08_12(ByVal bolNegative As Boolean) As Decimal
            Get
                ' Forwards the caller's flag exactly as the other overloads do.
                Return GetFieldDec(Me(dt740_155.E_08_12Column), dt740_155.E_08_12Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        ''' (autofatturazione per acquisti di lavori legati a opere immobiliari situate nella Repubblica, effettuati da imprese, artigiani o commercianti sammarinesi in regime di contabilità semplificata)
        '''</summary>
        Public Property Calc_E_09() As Short
            Get
                ' Flag for section E_09, following the pattern of Calc_E_07 and Calc_E_08.
                Return GetFieldShort(Me(dt740_155.Calc_E_09Column), dt740_155.Calc_E_09Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' Only the text of the value is tested, so the Short type alone does not limit
                ' what reaches the message box branch.
                If Not "0|1".Contains(value.ToString) Then
                    ' This string names Calc_E_09 and must match the column referenced in the Else
                    ' branch.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_E_09 della tabella 740_155", value.ToString))
                Else
                    ' Written only after the test passes, keeping the column at 0 or 1 when set
                    ' through here.
                    SetField(Of Short)(Me(dt740_155.Calc_E_09Column), value, dt740_155.Calc_E_09Column.ColumnName)
                End If
            End Set
        End Property

        '''<summary>
        ''' (autofatturazione per acquisti di lavori legati a opere immobiliari situate nella Repubblica, effettuati da imprese, artigiani o commercianti sammarinesi in regime di contabilità semplificata)
        '''</summary>
        Public Property E_09_Imp() As Decimal
            Get
                ' Amount for section E_09, which has three sub-amounts, unlike E_08 with two.
                Return GetFieldDec(Me(dt740_155.E_09_ImpColumn), dt740_155.E_09_ImpColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Of Decimal)(Me(dt740_155.E_09_ImpColumn), value, dt740_155.E_09_ImpColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property E_09_Imp(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.E_09_ImpColumn), dt740_155.E_09_ImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        ''' b1)
        '''</summary>
        Public Property E_09_11() As Decimal
            Get
                ' First sub-amount of E_09.
                Return GetFieldDec(Me(dt740_155.E_09_11Column), dt740_155.E_09_11Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Of Decimal)(Me(dt740_155.E_09_11Column), value, dt740_155.E_09_11Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property E_09_11(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.E_09_11Column), dt740_155.E_09_11Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        ''' b2)
        '''</summary>
        Public Property E_09_12() As Decimal
            Get
                ' Second sub-amount of E_09; getter, setter and overload follow the same three
                ' calls as E_09_11.
                Return GetFieldDec(Me(dt740_155.E_09_12Column), dt740_155.E_09_12Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Of Decimal)(Me(dt740_155.E_09_12Column), value, dt740_155.E_09_12Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property E_09_12(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.E_09_12Column), dt740_155.E_09_12Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        ''' b3)
        '''</summary>
        Public Property E_09_13() As Decimal
            Get
                ' Third sub-amount of E_09, read with bolNegative False.
                Return GetFieldDec(Me(dt740_155.E_09_13Column), dt740_155.E_09_13Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Of Decimal)(Me(dt740_155.E_09_13Column), value, dt740_155.E_09_13Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only overload; any change to the signing argument for this column must be made both
        ''' here and in the plain getter.
        ''' </summary>
        Public ReadOnly Property E_09_13(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.E_09_13Column), dt740_155.E_09_13Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        ''' (acquisizione di servizi da soggetti non residenti – ribaltamento)
        '''</summary>
        Public Property Calc_E_10() As Short
            Get
                ' Flag for section E_10, read like the other Calc_ columns.
                Return GetFieldShort(Me(dt740_155.Calc_E_10Column), dt740_155.Calc_E_10Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' Same substring test: 1 passes as "1", while 5 fails because "5" is not in "0|1".
                If Not "0|1".Contains(value.ToString) Then
                    ' The message is shown and the setter returns with the column unchanged, so
                    ' code that sets this flag cannot tell from the call whether the write
                    ' happened.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_E_10 della tabella 740_155", value.ToString))
                Else
                    ' Reached only for accepted values.
                    SetField(Of Short)(Me(dt740_155.Calc_E_10Column), value, dt740_155.Calc_E_10Column.ColumnName)
                End If
            End Set
        End Property

        '''<summary>
        ''' (acquisizione di servizi da soggetti non residenti – ribaltamento)
        '''</summary>
        Public Property E_10_Imp() As Decimal
            Get
                ' Amount for section E_10, which carries four sub-amounts, _11 to _14.
                Return GetFieldDec(Me(dt740_155.E_10_ImpColumn), dt740_155.E_10_ImpColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Of Decimal)(Me(dt740_155.E_10_ImpColumn), value, dt740_155.E_10_ImpColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property E_10_Imp(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.E_10_ImpColumn), dt740_155.E_10_ImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        ''' b)
        '''</summary>
        Public Property E_10_11() As Decimal
            Get
                ' First sub-amount of E_10.
                Return GetFieldDec(Me(dt740_155.E_10_11Column), dt740_155.E_10_11Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Of Decimal)(Me(dt740_155.E_10_11Column), value, dt740_155.E_10_11Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property E_10_11(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.E_10_11Column), dt740_155.E_10_11Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        ''' c)
        '''</summary>
        Public Property E_10_12() As Decimal
            Get
                ' Second sub-amount of E_10, with the same get/set pattern.
                Return GetFieldDec(Me(dt740_155.E_10_12Column), dt740_155.E_10_12Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Of Decimal)(Me(dt740_155.E_10_12Column), value, dt740_155.E_10_12Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property E_10_12(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.E_10_12Column), dt740_155.E_10_12Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        ''' d)
        '''</summary>
        Public Property E_10_13() As Decimal
            Get
                ' Third sub-amount of E_10.
                Return GetFieldDec(Me(dt740_155.E_10_13Column), dt740_155.E_10_13Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Of Decimal)(Me(dt740_155.E_10_13Column), value, dt740_155.E_10_13Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property E_10_13(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.E_10_13Column), dt740_155.E_10_13Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        ''' e)
        '''</summary>
        Public Property E_10_14() As Decimal
            Get
                ' Fourth and last sub-amount of E_10, the only section here that reaches _14.
                Return GetFieldDec(Me(dt740_155.E_10_14Column), dt740_155.E_10_14Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Of Decimal)(Me(dt740_155.E_10_14Column), value, dt740_155.E_10_14Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Same forwarding of bolNegative as every other Decimal overload.
        ''' </summary>
        Public ReadOnly Property E_10_14(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.E_10_14Column), dt740_155.E_10_14Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        ''' (operazione come intermediario petrolifero (ribaltamento))
        '''</summary>
        Public Property Calc_E_11() As Short
            Get
                ' Flag for section E_11, the last group in this row class.
                Return GetFieldShort(Me(dt740_155.Calc_E_11Column), dt740_155.Calc_E_11Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' Same 0/1 test as the other four flags, repeated inline in each setter rather
                ' than shared.
                If Not "0|1".Contains(value.ToString) Then
                    ' The text names Calc_E_11 and the 740_155 table, matching the column written
                    ' below.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_E_11 della tabella 740_155", value.ToString))
                Else
                    ' Writes the accepted 0 or 1 into Calc_E_11Column.
                    SetField(Of Short)(Me(dt740_155.Calc_E_11Column), value, dt740_155.Calc_E_11Column.ColumnName)
                End If
            End Set
        End Property

        '''<summary>
        ''' (operazione come intermediario petrolifero (ribaltamento))
        '''</summary>
        Public Property E_11_Imp() As Decimal
            Get
                ' Amount for section E_11, read with bolNegative False.
                Return GetFieldDec(Me(dt740_155.E_11_ImpColumn), dt740_155.E_11_ImpColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Of Decimal)(Me(dt740_155.E_11_ImpColumn), value, dt740_155.E_11_ImpColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property E_11_Imp(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.E_11_ImpColumn), dt740_155.E_11_ImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        ''' b)
        '''</summary>
        Public Property E_11_11() As Decimal
            Get
                ' First of the two sub-amounts of E_11.
                Return GetFieldDec(Me(dt740_155.E_11_11Column), dt740_155.E_11_11Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Of Decimal)(Me(dt740_155.E_11_11Column), value, dt740_155.E_11_11Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property E_11_11(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.E_11_11Column), dt740_155.E_11_11Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        ''' c)
        '''</summary>
        Public Property E_11_12() As Decimal
            Get
                ' Second and last sub-amount of E_11.
                Return GetFieldDec(Me(dt740_155.E_11_12Column), dt740_155.E_11_12Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Of Decimal)(Me(dt740_155.E_11_12Column), value, dt740_155.E_11_12Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only overload for E_11_12; like every overload here, it has no setter, so writes go
        ''' through E_11_12 without an argument.
        ''' </summary>
        Public ReadOnly Property E_11_12(ByVal bolNegative As Boolean) As Decimal
            Get
                ' The caller's bolNegative goes straight to GetFieldDec, matching the plain getter
                ' except for the last argument.
                Return GetFieldDec(Me(dt740_155.E_11_12Column), dt740_155.E_11_12Column.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
