Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_020
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _740_020Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' This has the same shape as the R17 Long columns, but it is declared without Overloads
        ''' and passes False literally in place of Nothing. Both forms hand False to GetFieldlong.
        ''' </summary>
        Public Property R18_AccCor() As Long
            Get
                ' The parameterless getter is the same read as the overload with bolNegative fixed
                ' at False. Use R18_AccCor(True) when the other reading is needed.
                Return Me.GetFieldlong(Me(Me.dt740_020.R18_AccCorColumn), Me.dt740_020.R18_AccCorColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Me(...) is the row's default Item indexer, the same member the other partial
                ' file calls as Me.Item. SetField therefore receives the cell's current content,
                ' the new Long and the column name.
                Me.SetField(Me(Me.dt740_020.R18_AccCorColumn), value, Me.dt740_020.R18_AccCorColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R18_AccCor(ByVal bolNegative As Boolean) As Long
            Get
                ' Read-only because the flag affects only how the stored value is read. Writes
                ' always go through the parameterless property.
                Return Me.GetFieldlong(Me(Me.dt740_020.R18_AccCorColumn), Me.dt740_020.R18_AccCorColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This coded Short column has no bolNegative overload. It reads through GetFieldShort, and
        ''' its setter filters against a fixed list before calling SetField.
        ''' </summary>
        Public Property R18_CodTra390() As Short
            Get
                ' The getter applies no filter, so any Short already in the cell is returned even
                ' if it lies outside 0, 1 and 2.
                Return Me.GetFieldShort(Me(Me.dt740_020.R18_CodTra390Column), Me.dt740_020.R18_CodTra390Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                'verifico che sia un valore ammesso
                If "0|1|2".Contains(value.ToString) Then
                    ' This is a substring test on "0|1|2". A Short's text never contains the
                    ' separator, so only the single digits 0, 1 and 2 pass, while values such as
                    ' -1 or 12 go to the message branch.
                    Me.SetField(Me(Me.dt740_020.R18_CodTra390Column), value, Me.dt740_020.R18_CodTra390Column.ColumnName)
                Else
                    ' A rejected value raises no exception. The column keeps its previous value,
                    ' and the setter returns normally once the modal message box is dismissed, so
                    ' the caller cannot tell that the assignment was dropped.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R18_CodTra390 della tabella 740_020", value.ToString))
                End If
            End Set
        End Property

        ''' <summary>
        ''' R18_Tra391 is the Long column paired with the coded R18_CodTra390 above, and it uses the
        ''' property plus flag overload pattern.
        ''' </summary>
        Public Property R18_Tra391() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.R18_Tra391Column), Me.dt740_020.R18_Tra391Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Any Long, including zero or a negative number, is forwarded to SetField
                ' unchecked.
                Me.SetField(Me(Me.dt740_020.R18_Tra391Column), value, Me.dt740_020.R18_Tra391Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload reads the same R18_Tra391Column cell as the property, differing only in
        ''' the flag passed to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property R18_Tra391(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.R18_Tra391Column), Me.dt740_020.R18_Tra391Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' R18_QuoReddEse repeats the Long pair, with the getter fixed at False and the overload
        ''' taking the caller's flag.
        ''' </summary>
        Public Property R18_QuoReddEse() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.R18_QuoReddEseColumn), Me.dt740_020.R18_QuoReddEseColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The setter adds no logic beyond SetField, so any validation of this amount must
                ' happen in SetField or in the caller.
                Me.SetField(Me(Me.dt740_020.R18_QuoReddEseColumn), value, Me.dt740_020.R18_QuoReddEseColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R18_QuoReddEse(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.R18_QuoReddEseColumn), Me.dt740_020.R18_QuoReddEseColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' R18_Ese463 follows the same Long pair for R18_Ese463Column.
        ''' </summary>
        Public Property R18_Ese463() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.R18_Ese463Column), Me.dt740_020.R18_Ese463Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_020.R18_Ese463Column), value, Me.dt740_020.R18_Ese463Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R18_Ese463(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.R18_Ese463Column), Me.dt740_020.R18_Ese463Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' R18_RedLav721 follows the same Long pair.
        ''' </summary>
        Public Property R18_RedLav721() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.R18_RedLav721Column), Me.dt740_020.R18_RedLav721Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_020.R18_RedLav721Column), value, Me.dt740_020.R18_RedLav721Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R18_RedLav721(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.R18_RedLav721Column), Me.dt740_020.R18_RedLav721Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' R18_Bonus723 follows the same Long pair. The Short day count R18_GGBonus726 comes right
        ''' after it.
        ''' </summary>
        Public Property R18_Bonus723() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.R18_Bonus723Column), Me.dt740_020.R18_Bonus723Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_020.R18_Bonus723Column), value, Me.dt740_020.R18_Bonus723Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R18_Bonus723(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.R18_Bonus723Column), Me.dt740_020.R18_Bonus723Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' R18_GGBonus726 is a Short read through GetFieldShort, with no flag overload and no list.
        ''' </summary>
        Public Property R18_GGBonus726() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_020.R18_GGBonus726Column), Me.dt740_020.R18_GGBonus726Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' Unlike the code columns, any Short is stored here without a range check.
                Me.SetField(Me(Me.dt740_020.R18_GGBonus726Column), value, Me.dt740_020.R18_GGBonus726Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' R18_DaCU is a String column read through GetFieldString, which takes only the cell and
        ''' the column name.
        ''' </summary>
        Public Property R18_DaCU() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_020.R18_DaCUColumn), Me.dt740_020.R18_DaCUColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The string is passed to SetField as given, with no check on its content or
                ' length in this accessor.
                Me.SetField(Me(Me.dt740_020.R18_DaCUColumn), value, Me.dt740_020.R18_DaCUColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The R19 group starts here and repeats the R18 layout column by column, with its own
        ''' column objects in dt740_020.
        ''' </summary>
        Public Property R19_CodPen() As Short
            Get
                ' Like the other coded getters, this returns the stored Short unfiltered; only the
                ' setter enforces the list.
                Return Me.GetFieldShort(Me(Me.dt740_020.R19_CodPenColumn), Me.dt740_020.R19_CodPenColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                'verifico che sia un valore ammesso
                If "0|1|2|3|4|7|8|9".Contains(value.ToString) Then
                    ' Only 0, 1, 2, 3, 4, 7, 8 and 9 are stored. The codes 5 and 6 are rejected,
                    ' as is any negative or multi-digit value.
                    Me.SetField(Me(Me.dt740_020.R19_CodPenColumn), value, Me.dt740_020.R19_CodPenColumn.ColumnName)
                Else
                    ' As with the other code columns, the value is left unchanged and no error
                    ' reaches the caller.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R19_CodPen della tabella 740_020", value.ToString))
                End If
            End Set
        End Property

        ''' <summary>
        ''' R19_TfrAssente is a coded Short column. Its list of 0, 1 and 2 matches R18_TfrAssente,
        ''' so both should change together.
        ''' </summary>
        Public Property R19_TfrAssente() As Short
            Get
                ' The getter returns the cell's Short as stored, with no list check.
                Return Me.GetFieldShort(Me(Me.dt740_020.R19_TfrAssenteColumn), Me.dt740_020.R19_TfrAssenteColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                'verifico che sia un valore ammesso
                If "0|1|2".Contains(value.ToString) Then
                    ' Same single-digit membership test as the other code columns: only 0, 1 and 2
                    ' are stored.
                    Me.SetField(Me(Me.dt740_020.R19_TfrAssenteColumn), value, Me.dt740_020.R19_TfrAssenteColumn.ColumnName)
                Else
                    ' The assignment is silently skipped after the message, so the caller still
                    ' sees the old value.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R19_TfrAssente della tabella 740_020", value.ToString))
                End If
            End Set
        End Property

        ''' <summary>
        ''' R19_AzzGG is a String column read through GetFieldString.
        ''' </summary>
        Public Property R19_AzzGG() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_020.R19_AzzGGColumn), Me.dt740_020.R19_AzzGGColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Stored without validation, like R18_DaCU.
                Me.SetField(Me(Me.dt740_020.R19_AzzGGColumn), value, Me.dt740_020.R19_AzzGGColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' R19_GGTot is a Short count column read through GetFieldShort.
        ''' </summary>
        Public Property R19_GGTot() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_020.R19_GGTotColumn), Me.dt740_020.R19_GGTotColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' Stored without a range check, like R18_GGBonus726.
                Me.SetField(Me(Me.dt740_020.R19_GGTotColumn), value, Me.dt740_020.R19_GGTotColumn.ColumnName)
            End Set
        End Property

        Public Property R19_Redd() As Long
            Get
                ' The plain read passes False. The overload below lets callers pass True for the
                ' same column.
                Return Me.GetFieldlong(Me(Me.dt740_020.R19_ReddColumn), Me.dt740_020.R19_ReddColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The new Long is forwarded to SetField together with the cell's current content
                ' and the column name, with no check here.
                Me.SetField(Me(Me.dt740_020.R19_ReddColumn), value, Me.dt740_020.R19_ReddColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This read-only overload shares R19_ReddColumn with the property above, so writes made
        ''' through R19_Redd are read back here.
        ''' </summary>
        Public ReadOnly Property R19_Redd(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.R19_ReddColumn), Me.dt740_020.R19_ReddColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' R19_ReddEsteri uses the same list as R18_ReddEsteri, which also omits 4.
        ''' </summary>
        Public Property R19_ReddEsteri() As Short
            Get
                ' The getter returns the cell unfiltered, so the list applies only to values set
                ' through this property.
                Return Me.GetFieldShort(Me(Me.dt740_020.R19_ReddEsteriColumn), Me.dt740_020.R19_ReddEsteriColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                'verifico che sia un valore ammesso
                If "0|1|2|3|5|6".Contains(value.ToString) Then
                    ' The accepted codes are 0, 1, 2, 3, 5 and 6. A value of 4 is rejected like
                    ' any value outside the list.
                    Me.SetField(Me(Me.dt740_020.R19_ReddEsteriColumn), value, Me.dt740_020.R19_ReddEsteriColumn.ColumnName)
                Else
                    ' A rejected value leaves the column unchanged and only shows this message.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R19_ReddEsteri della tabella 740_020", value.ToString))
                End If
            End Set
        End Property

        ''' <summary>
        ''' R19_Riten is a Long column, with the getter fixed at False and a flag overload below.
        ''' </summary>
        Public Property R19_Riten() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.R19_RitenColumn), Me.dt740_020.R19_RitenColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_020.R19_RitenColumn), value, Me.dt740_020.R19_RitenColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R19_Riten(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.R19_RitenColumn), Me.dt740_020.R19_RitenColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' R19_RITA mirrors R18_RITA for the R19 column.
        ''' </summary>
        Public Property R19_RITA() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.R19_RITAColumn), Me.dt740_020.R19_RITAColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_020.R19_RITAColumn), value, Me.dt740_020.R19_RITAColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R19_RITA(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.R19_RITAColumn), Me.dt740_020.R19_RITAColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' R19_AddReg follows the same Long pair for R19_AddRegColumn.
        ''' </summary>
        Public Property R19_AddReg() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.R19_AddRegColumn), Me.dt740_020.R19_AddRegColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_020.R19_AddRegColumn), value, Me.dt740_020.R19_AddRegColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R19_AddReg(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.R19_AddRegColumn), Me.dt740_020.R19_AddRegColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' R19_Acc is bound to R19_AccColumn, which is separate from R19_AccCor further down.
        ''' </summary>
        Public Property R19_Acc() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.R19_AccColumn), Me.dt740_020.R19_AccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_020.R19_AccColumn), value, Me.dt740_020.R19_AccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R19_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.R19_AccColumn), Me.dt740_020.R19_AccColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' R19_SaldoAddCom follows the same Long pair.
        ''' </summary>
        Public Property R19_SaldoAddCom() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.R19_SaldoAddComColumn), Me.dt740_020.R19_SaldoAddComColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_020.R19_SaldoAddComColumn), value, Me.dt740_020.R19_SaldoAddComColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R19_SaldoAddCom(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.R19_SaldoAddComColumn), Me.dt740_020.R19_SaldoAddComColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' R19_AccCor has the same shape as R18_AccCor at the top of this part of the class.
        ''' </summary>
        Public Property R19_AccCor() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.R19_AccCorColumn), Me.dt740_020.R19_AccCorColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_020.R19_AccCorColumn), value, Me.dt740_020.R19_AccCorColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload reads R19_AccCorColumn with the caller's flag. There is no setter here, so
        ''' writes go through R19_AccCor.
        ''' </summary>
        Public ReadOnly Property R19_AccCor(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.R19_AccCorColumn), Me.dt740_020.R19_AccCorColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' R19_CodTra390 is a coded Short column read through GetFieldShort, with no flag overload.
        ''' </summary>
        Public Property R19_CodTra390() As Short
            Get
                ' The getter returns whatever Short is stored; only values set through this
                ' property are filtered.
                Return Me.GetFieldShort(Me(Me.dt740_020.R19_CodTra390Column), Me.dt740_020.R19_CodTra390Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                'verifico che sia un valore ammesso
                If "0|1|2".Contains(value.ToString) Then
                    ' Same allowed set as R18_CodTra390. Both columns must be kept in step if the
                    ' list of codes changes.
                    Me.SetField(Me(Me.dt740_020.R19_CodTra390Column), value, Me.dt740_020.R19_CodTra390Column.ColumnName)
                Else
                    ' A rejected value leaves the column as it was.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R19_CodTra390 della tabella 740_020", value.ToString))
                End If
            End Set
        End Property

        ''' <summary>
        ''' R19_Tra391 is the Long column beside the coded R19_CodTra390, with the usual property
        ''' and flag overload.
        ''' </summary>
        Public Property R19_Tra391() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.R19_Tra391Column), Me.dt740_020.R19_Tra391Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_020.R19_Tra391Column), value, Me.dt740_020.R19_Tra391Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R19_Tra391(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.R19_Tra391Column), Me.dt740_020.R19_Tra391Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' R19_QuoReddEse follows the same Long pair for R19_QuoReddEseColumn.
        ''' </summary>
        Public Property R19_QuoReddEse() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.R19_QuoReddEseColumn), Me.dt740_020.R19_QuoReddEseColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_020.R19_QuoReddEseColumn), value, Me.dt740_020.R19_QuoReddEseColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload reads the same cell as R19_QuoReddEse and passes the caller's flag through
        ''' unchanged.
        ''' </summary>
        Public ReadOnly Property R19_QuoReddEse(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.R19_QuoReddEseColumn), Me.dt740_020.R19_QuoReddEseColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property R19_Ese463() As Long
            Get
                ' This column has only the parameterless form here, so reads through this class
                ' always pass bolNegative as False.
                Return Me.GetFieldlong(Me(Me.dt740_020.R19_Ese463Column), Me.dt740_020.R19_Ese463Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The setter forwards any Long to SetField without a check, like the other Long
                ' setters in this class.
                Me.SetField(Me(Me.dt740_020.R19_Ese463Column), value, Me.dt740_020.R19_Ese463Column.ColumnName)
            End Set
        End Property

    End Class

End Class
