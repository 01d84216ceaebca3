Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_620
    Inherits DataSetBase

    Partial Public Class _740_620Row
        Inherits DataRowBase

        ''' <summary>
        ''' C1_DaCU is a plain text column. The getter and the setter both hand the row's current
        ''' cell and the column name to the shared helpers of DataRowBase. No length or content
        ''' check is made here, so any string the caller assigns, including Nothing, is passed on as
        ''' given.
        ''' </summary>
        Public Property C1_DaCU() As String
            Get
                ' The indexer Me(column) supplies the raw cell value, and GetFieldString turns it
                ' into the String returned. Whatever happens to an empty or missing cell is
                ' decided inside that helper, not in this property.
                Return Me.GetFieldString(Me(Me.dt740_620.C1_DaCUColumn), Me.dt740_620.C1_DaCUColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' SetField is given the cell expression, the new value and the column name. All of
                ' the storing happens inside that helper.
                Me.SetField(Me(Me.dt740_620.C1_DaCUColumn), value, Me.dt740_620.C1_DaCUColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' C2_CodPen is one of the coded Int16 columns whose setter filters the value against a
        ''' pipe-separated list before writing.
        ''' </summary>
        Public Property C2_CodPen() As Int16
            Get
                ' The getter applies no list. A value already in the cell that lies outside the
                ' allowed codes, for example one placed there without going through this setter,
                ' is returned unchanged.
                Return Me.GetFieldShort(Me(Me.dt740_620.C2_CodPenColumn), Me.dt740_620.C2_CodPenColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                ' The allowed list is tested with String.Contains, so a value passes when its
                ' decimal text occurs anywhere in the string. Every entry is a single digit
                ' and no two digits stand next to each other, so this works as a list check: 5
                ' and 6 fail, and so do 10, 12 and -1. Keep entries one digit long. A
                ' two-digit entry such as 56 would also let 5 and 6 through as substrings.
                If "0|1|2|3|4|7|8|9".Contains(value.ToString) Then
                    ' This line is reached only for 0, 1, 2, 3, 4, 7, 8 or 9, and the value goes
                    ' to SetField as it is.
                    Me.SetField(Me(Me.dt740_620.C2_CodPenColumn), value, Me.dt740_620.C2_CodPenColumn.ColumnName)
                Else
                    ' A rejected value only shows a message box. The column keeps its previous
                    ' value and no exception is thrown, so the caller's assignment seems to
                    ' succeed while a later read returns the old value.
                    MsgBox($"Il valore {value.ToString} non e' un valore ammesso nel combo associato alla colonna C2_CodPen della tabella 740_620")
                End If
            End Set
        End Property
        ''' <summary>
        ''' The getter of C2_TfrAssente, like the one for C2_CodPen, returns the stored value
        ''' without filtering it.
        ''' </summary>
        Public Property C2_TfrAssente() As Int16
            Get
                Return Me.GetFieldShort(Me(Me.dt740_620.C2_TfrAssenteColumn), Me.dt740_620.C2_TfrAssenteColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                ' Only 0, 1 and 2 pass. The substring rule and the reject-with-message
                ' behaviour are the same as for C2_CodPen.
                If "0|1|2".Contains(value.ToString) Then
                    ' Traced example: 2 gives "2", which is found in "0|1|2", so it is stored. 12
                    ' gives "12", which never occurs because every digit is followed or preceded
                    ' by a pipe, so it goes to the message branch.
                    Me.SetField(Me(Me.dt740_620.C2_TfrAssenteColumn), value, Me.dt740_620.C2_TfrAssenteColumn.ColumnName)
                Else
                    ' The interpolated text shows the rejected number. MsgBox waits until the user
                    ' closes the box, and then the setter returns without writing anything.
                    MsgBox($"Il valore {value.ToString} non e' un valore ammesso nel combo associato alla colonna C2_TfrAssente della tabella 740_620")
                End If
            End Set
        End Property
        ''' <summary>
        ''' C2_AzzGG is a text column with no filtering. Unlike the coded Int16 columns, it takes
        ''' any string.
        ''' </summary>
        Public Property C2_AzzGG() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_620.C2_AzzGGColumn), Me.dt740_620.C2_AzzGGColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt740_620.C2_AzzGGColumn), value, Me.dt740_620.C2_AzzGGColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' There is no allowed-list check here, so any Int16 is stored, including zero and
        ''' negative values.
        ''' </summary>
        Public Property C2_GGTot() As Int16
            Get
                ' GetFieldShort is called without the bolNegative flag that the Int64 getters
                ' take. For that reason the Int16 columns have a single getter and no flag
                ' overload.
                Return Me.GetFieldShort(Me(Me.dt740_620.C2_GGTotColumn), Me.dt740_620.C2_GGTotColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                Me.SetField(Me(Me.dt740_620.C2_GGTotColumn), value, Me.dt740_620.C2_GGTotColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' C2_Redd is the first Int64 amount in this block. Each amount has a read-write property
        ''' without arguments and a read-only overload taking bolNegative, and both read the same
        ''' column.
        ''' </summary>
        Public Property C2_Redd() As Int64
            Get
                ' The literal False is the only difference from the overload below. Changing it
                ' would alter every caller that reads this amount without passing the flag.
                Return Me.GetFieldlong(Me(Me.dt740_620.C2_ReddColumn), Me.dt740_620.C2_ReddColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' Any Int64 is stored as given, with no sign or range check. The bolNegative flag
                ' plays no part when writing.
                Me.SetField(Me(Me.dt740_620.C2_ReddColumn), value, Me.dt740_620.C2_ReddColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This read-only overload passes the caller's flag to GetFieldlong, while the
        ''' parameterless getter always passes False. The other Int64 amounts below use the same
        ''' pair of overloads.
        ''' </summary>
        Public ReadOnly Property C2_Redd(bolNegative As Boolean) As Int64
            Get
                ' Because this overload has no setter, writes always go through the parameterless
                ' C2_Redd. Visual Basic picks between the two by whether an argument is supplied,
                ' as in row.C2_Redd(True).
                Return Me.GetFieldlong(Me(Me.dt740_620.C2_ReddColumn), Me.dt740_620.C2_ReddColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property C2_ReddEsteri() As Int16
            Get
                Return Me.GetFieldShort(Me(Me.dt740_620.C2_ReddEsteriColumn), Me.dt740_620.C2_ReddEsteriColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                ' This list rejects 4 and every code from 7 up, unlike C2_CodPen, which
                ' accepts 4, 7, 8 and 9.
                If "0|1|2|3|5|6".Contains(value.ToString) Then
                    ' Traced example: 5 gives "5", which is present in "0|1|2|3|5|6", so it is
                    ' stored. 4 gives "4", which is absent, so control goes to the message branch
                    ' instead.
                    Me.SetField(Me(Me.dt740_620.C2_ReddEsteriColumn), value, Me.dt740_620.C2_ReddEsteriColumn.ColumnName)
                Else
                    ' As with the other coded setters, the calling code gets no signal of the
                    ' rejection. The row keeps its old value, and the caller carries on normally
                    ' once the box is closed.
                    MsgBox($"Il valore {value.ToString} non e' un valore ammesso nel combo associato alla colonna C2_ReddEsteri della tabella 740_620")
                End If
            End Set
        End Property
        ''' <summary>
        ''' C2_Riten follows the C2_Redd pattern: False in the plain getter, the caller's flag in
        ''' the overload, and no check in the setter.
        ''' </summary>
        Public Property C2_Riten() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.C2_RitenColumn), Me.dt740_620.C2_RitenColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(Me.dt740_620.C2_RitenColumn), value, Me.dt740_620.C2_RitenColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This overload reads the same column as C2_Riten above, so both see the same stored
        ''' value. Only the flag handed to GetFieldlong differs.
        ''' </summary>
        Public ReadOnly Property C2_Riten(bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.C2_RitenColumn), Me.dt740_620.C2_RitenColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' C2_RITA, C2_AddReg, C2_Acc, C2_SaldoAddCom and C2_AccCor repeat the same pair of Int64
        ''' properties, each bound to its own column of dt740_620.
        ''' </summary>
        Public Property C2_RITA() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.C2_RITAColumn), Me.dt740_620.C2_RITAColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(Me.dt740_620.C2_RITAColumn), value, Me.dt740_620.C2_RITAColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property C2_RITA(bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.C2_RITAColumn), Me.dt740_620.C2_RITAColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property C2_AddReg() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.C2_AddRegColumn), Me.dt740_620.C2_AddRegColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(Me.dt740_620.C2_AddRegColumn), value, Me.dt740_620.C2_AddRegColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property C2_AddReg(bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.C2_AddRegColumn), Me.dt740_620.C2_AddRegColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' When such a pair is copied for a new column, the column reference must be changed in all
        ''' three places: the getter, the setter and the flag overload. A missed reference would
        ''' quietly read or write a neighbouring column, because the compiler does not check that a
        ''' property name matches its column.
        ''' </summary>
        Public Property C2_Acc() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.C2_AccColumn), Me.dt740_620.C2_AccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(Me.dt740_620.C2_AccColumn), value, Me.dt740_620.C2_AccColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property C2_Acc(bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.C2_AccColumn), Me.dt740_620.C2_AccColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property C2_SaldoAddCom() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.C2_SaldoAddComColumn), Me.dt740_620.C2_SaldoAddComColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(Me.dt740_620.C2_SaldoAddComColumn), value, Me.dt740_620.C2_SaldoAddComColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property C2_SaldoAddCom(bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.C2_SaldoAddComColumn), Me.dt740_620.C2_SaldoAddComColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property C2_AccCor() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.C2_AccCorColumn), Me.dt740_620.C2_AccCorColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(Me.dt740_620.C2_AccCorColumn), value, Me.dt740_620.C2_AccCorColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property C2_AccCor(bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.C2_AccCorColumn), Me.dt740_620.C2_AccCorColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' This code is stored without any allowed-list check, unlike C2_CodPen, C2_TfrAssente
        ''' and C2_ReddEsteri.
        ''' </summary>
        Public Property C2_CodTra390() As Int16
            Get
                ' The code is read without a flag, like the other Int16 columns.
                Return Me.GetFieldShort(Me(Me.dt740_620.C2_CodTra390Column), Me.dt740_620.C2_CodTra390Column.ColumnName)
            End Get
            Set(ByVal value As Int16)
                Me.SetField(Me(Me.dt740_620.C2_CodTra390Column), value, Me.dt740_620.C2_CodTra390Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' C2_Tra391 sits next to the C2_CodTra390 code, but the two setters are independent.
        ''' Neither one reads or changes the other column.
        ''' </summary>
        Public Property C2_Tra391() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.C2_Tra391Column), Me.dt740_620.C2_Tra391Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(Me.dt740_620.C2_Tra391Column), value, Me.dt740_620.C2_Tra391Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property C2_Tra391(bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.C2_Tra391Column), Me.dt740_620.C2_Tra391Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' C2_QuoReddEse and C2_Ese463 below use the same Int64 pair: False in the plain getter and
        ''' the caller's flag in the read-only overload.
        ''' </summary>
        Public Property C2_QuoReddEse() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.C2_QuoReddEseColumn), Me.dt740_620.C2_QuoReddEseColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(Me.dt740_620.C2_QuoReddEseColumn), value, Me.dt740_620.C2_QuoReddEseColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property C2_QuoReddEse(bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.C2_QuoReddEseColumn), Me.dt740_620.C2_QuoReddEseColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property C2_Ese463() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.C2_Ese463Column), Me.dt740_620.C2_Ese463Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(Me.dt740_620.C2_Ese463Column), value, Me.dt740_620.C2_Ese463Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property C2_Ese463(bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.C2_Ese463Column), Me.dt740_620.C2_Ese463Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' C2_RedLav721 and C2_Bonus723 repeat the Int64 pattern. Their setters store any value,
        ''' including zero and negative amounts.
        ''' </summary>
        Public Property C2_RedLav721() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.C2_RedLav721Column), Me.dt740_620.C2_RedLav721Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(Me.dt740_620.C2_RedLav721Column), value, Me.dt740_620.C2_RedLav721Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property C2_RedLav721(bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.C2_RedLav721Column), Me.dt740_620.C2_RedLav721Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property C2_Bonus723() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.C2_Bonus723Column), Me.dt740_620.C2_Bonus723Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(Me.dt740_620.C2_Bonus723Column), value, Me.dt740_620.C2_Bonus723Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property C2_Bonus723(bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.C2_Bonus723Column), Me.dt740_620.C2_Bonus723Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' C2_GGBonus726 has neither an allowed list nor a range check, so any Int16 is written,
        ''' including zero and negative values. In this it matches C2_GGTot rather than the coded
        ''' columns.
        ''' </summary>
        Public Property C2_GGBonus726() As Int16
            Get
                Return Me.GetFieldShort(Me(Me.dt740_620.C2_GGBonus726Column), Me.dt740_620.C2_GGBonus726Column.ColumnName)
            End Get
            Set(ByVal value As Int16)
                Me.SetField(Me(Me.dt740_620.C2_GGBonus726Column), value, Me.dt740_620.C2_GGBonus726Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' C2_DaCU does for the C2 group what C1_DaCU does for its own column. The text is passed
        ''' through without checks.
        ''' </summary>
        Public Property C2_DaCU() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_620.C2_DaCUColumn), Me.dt740_620.C2_DaCUColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt740_620.C2_DaCUColumn), value, Me.dt740_620.C2_DaCUColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The C3 block repeats the first C2 columns in the same order, starting from C3_CodPen and
        ''' ending at C3_Redd.
        ''' </summary>
        Public Property C3_CodPen() As Int16
            Get
                Return Me.GetFieldShort(Me(Me.dt740_620.C3_CodPenColumn), Me.dt740_620.C3_CodPenColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                ' This uses the same allowed list as C2_CodPen, so a change to the codes has
                ' to be made in both setters.
                If "0|1|2|3|4|7|8|9".Contains(value.ToString) Then
                    ' The trace is the same as for C2_CodPen: 9 gives "9" and is stored here,
                    ' while 5 gives "5" and is rejected.
                    Me.SetField(Me(Me.dt740_620.C3_CodPenColumn), value, Me.dt740_620.C3_CodPenColumn.ColumnName)
                Else
                    ' The message names the C3 column, so the user can tell which group refused
                    ' the value.
                    MsgBox($"Il valore {value.ToString} non e' un valore ammesso nel combo associato alla colonna C3_CodPen della tabella 740_620")
                End If
            End Set
        End Property
        Public Property C3_TfrAssente() As Int16
            Get
                Return Me.GetFieldShort(Me(Me.dt740_620.C3_TfrAssenteColumn), Me.dt740_620.C3_TfrAssenteColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                ' This uses the same allowed list as C2_TfrAssente, so a change to the codes
                ' has to be made in both setters.
                If "0|1|2".Contains(value.ToString) Then
                    Me.SetField(Me(Me.dt740_620.C3_TfrAssenteColumn), value, Me.dt740_620.C3_TfrAssenteColumn.ColumnName)
                Else
                    ' When these setters are copied, the column name inside the message text has
                    ' to be changed along with the column reference. Otherwise the message would
                    ' point at the wrong field.
                    MsgBox($"Il valore {value.ToString} non e' un valore ammesso nel combo associato alla colonna C3_TfrAssente della tabella 740_620")
                End If
            End Set
        End Property
        Public Property C3_AzzGG() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_620.C3_AzzGGColumn), Me.dt740_620.C3_AzzGGColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt740_620.C3_AzzGGColumn), value, Me.dt740_620.C3_AzzGGColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' C3_GGTot has no check, like C2_GGTot, so any Int16 is stored.
        ''' </summary>
        Public Property C3_GGTot() As Int16
            Get
                Return Me.GetFieldShort(Me(Me.dt740_620.C3_GGTotColumn), Me.dt740_620.C3_GGTotColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                Me.SetField(Me(Me.dt740_620.C3_GGTotColumn), value, Me.dt740_620.C3_GGTotColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' C3_Redd mirrors C2_Redd. The plain getter passes False, and the setter writes any Int64
        ''' without a check.
        ''' </summary>
        Public Property C3_Redd() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.C3_ReddColumn), Me.dt740_620.C3_ReddColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(Me.dt740_620.C3_ReddColumn), value, Me.dt740_620.C3_ReddColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This is the read-only flag overload for the same C3 column. Writes go through the
        ''' parameterless C3_Redd.
        ''' </summary>
        Public ReadOnly Property C3_Redd(bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.C3_ReddColumn), Me.dt740_620.C3_ReddColumn.ColumnName, bolNegative)
            End Get
        End Property
    End Class

End Class
