Imports Bridator.Framework.Base.Serv_DefBase
Partial Class ds740_620
    Inherits DataSetBase

    Partial Class _740_620Row
        Inherits DataRowBase

        Public Property R25_TfrAssente() As System.Int16
            Get
                ' Me(column) uses the row's column indexer to fetch this row's raw cell value, and
                ' GetFieldShort gets the column name along with it. Turning that raw value,
                ' including a DBNull or empty cell, into an Int16 is left to the base helper, not
                ' done here.
                Return GetFieldShort(Me(Me.dt740_620.R25_TfrAssenteColumn), Me.dt740_620.R25_TfrAssenteColumn.ColumnName)
            End Get
            Set(ByVal value As System.Int16)
                ' The list is searched as a substring, not split on the pipes. It still acts as
                ' exact membership: every two-character piece of "0|1|2" contains a pipe, so only
                ' the single digits 0, 1 and 2 match. Values such as 12, -1 or 3 are rejected.
                If "0|1|2".Contains(value.ToString()) = False Then
                    ' A rejected value is not stored and no exception is raised. The row keeps its
                    ' previous value, and the caller continues only after the modal message box is
                    ' closed, so any code setting this property without a user present will block
                    ' here.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R25_TfrAssente della tabella 740_620", value.ToString()))
                Else
                    ' Only 0, 1 or 2 reach this branch. It is the one path in this setter that
                    ' hands the new value, the current cell value and the column name on to
                    ' SetField.
                    SetField(Me(Me.dt740_620.R25_TfrAssenteColumn), value, Me.dt740_620.R25_TfrAssenteColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Held as a string, and this setter does not check its content, unlike the coded Int16
        ''' fields.
        ''' </summary>
        Public Property R25_AzzGG() As System.String
            Get
                ' String columns go through GetFieldString with the same two arguments as the
                ' numeric getters: the raw cell value and the column name.
                Return GetFieldString(Me(Me.dt740_620.R25_AzzGGColumn), Me.dt740_620.R25_AzzGGColumn.ColumnName)
            End Get
            Set(ByVal value As System.String)
                ' Any string, including an empty one or Nothing, is forwarded unchanged. This
                ' setter does no trimming, format test or length test.
                SetField(Me(Me.dt740_620.R25_AzzGGColumn), value, Me.dt740_620.R25_AzzGGColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The setter applies no range check of its own, so zero or a negative day count is passed
        ''' to SetField as given.
        ''' </summary>
        Public Property R25_GGTot() As System.Int16
            Get
                ' The day count is read through the same Int16 helper as the coded columns, so it
                ' gets the same conversion of the stored value.
                Return GetFieldShort(Me(Me.dt740_620.R25_GGTotColumn), Me.dt740_620.R25_GGTotColumn.ColumnName)
            End Get
            Set(ByVal value As System.Int16)
                ' The Int16 parameter type is the only bound here. A caller passing a number
                ' outside -32768 to 32767 fails in the conversion to Int16 before this setter
                ' runs.
                SetField(Me(Me.dt740_620.R25_GGTotColumn), value, Me.dt740_620.R25_GGTotColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Amounts are Int64. This getter always passes False as the third argument of
        ''' GetFieldlong; use the read-only overload below to pass True.
        ''' </summary>
        Public Property R25_Redd() As System.Int64
            Get
                ' Reading R25_Redd with no arguments picks this overload, because VB resolves
                ' same-named properties by their parameter lists. Assigning to R25_Redd always
                ' lands here too, since the other overload is read-only.
                Return GetFieldlong(Me(Me.dt740_620.R25_ReddColumn), Me.dt740_620.R25_ReddColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                ' The setter makes no sign or range test, so a negative amount or zero is stored
                ' as given.
                SetField(Me(Me.dt740_620.R25_ReddColumn), value, Me.dt740_620.R25_ReddColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This reads the same column as the property above, with bolNegative forwarded to
        ''' GetFieldlong unchanged. The two differ only in that flag.
        ''' </summary>
        Public ReadOnly Property R25_Redd(ByVal bolNegative As Boolean) As System.Int64
            Get
                ' R25_Redd(True) reaches this overload. Because the column and helper match the
                ' parameterless getter, R25_Redd(False) returns exactly what R25_Redd returns. If
                ' either member is edited, keep both pointing at the same column.
                Return GetFieldlong(Me(Me.dt740_620.R25_ReddColumn), Me.dt740_620.R25_ReddColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The getter returns whatever GetFieldShort yields and does not compare it with the
        ''' allowed list. A cell loaded by other means can therefore hold a code this setter would
        ''' refuse.
        ''' </summary>
        Public Property R25_ReddEsteri() As System.Int16
            Get
                Return GetFieldShort(Me(Me.dt740_620.R25_ReddEsteriColumn), Me.dt740_620.R25_ReddEsteriColumn.ColumnName)
            End Get
            Set(ByVal value As System.Int16)
                ' The allowed codes are 0, 1, 2, 3, 5 and 6. A 4 is rejected with the same message
                ' as any out-of-range value.
                If "0|1|2|3|5|6".Contains(value.ToString()) = False Then
                    ' Worked example: setting 4 gives "4", which does not occur in "0|1|2|3|5|6",
                    ' so this message appears and the cell keeps its old value. Setting 35 is
                    ' refused as well, because "3" and "5" are separated by a pipe in the list.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R25_ReddEsteri della tabella 740_620", value.ToString()))
                Else
                    ' Only 0, 1, 2, 3, 5 and 6 get past the substring test and are written.
                    SetField(Me(Me.dt740_620.R25_ReddEsteriColumn), value, Me.dt740_620.R25_ReddEsteriColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Uses the same pattern as R25_Redd: a read-write property whose getter is fixed at False,
        ''' paired with a read-only overload that takes the flag.
        ''' </summary>
        Public Property R25_Riten() As System.Int64
            Get
                Return GetFieldlong(Me(Me.dt740_620.R25_RitenColumn), Me.dt740_620.R25_RitenColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                ' The withholding amount is passed to SetField with no comparison against R25_Redd
                ' or any other column.
                SetField(Me(Me.dt740_620.R25_RitenColumn), value, Me.dt740_620.R25_RitenColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R25_Riten(ByVal bolNegative As Boolean) As System.Int64
            Get
                ' The only difference from the parameterless R25_Riten getter is that bolNegative
                ' is forwarded instead of False.
                Return GetFieldlong(Me(Me.dt740_620.R25_RitenColumn), Me.dt740_620.R25_RitenColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' An Int64 amount with the usual paired overload. Both members must keep using
        ''' R25_RITAColumn, or the flagged read would return a different cell from the plain one.
        ''' </summary>
        Public Property R25_RITA() As System.Int64
            Get
                Return GetFieldlong(Me(Me.dt740_620.R25_RITAColumn), Me.dt740_620.R25_RITAColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                SetField(Me(Me.dt740_620.R25_RITAColumn), value, Me.dt740_620.R25_RITAColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R25_RITA(ByVal bolNegative As Boolean) As System.Int64
            Get
                ' The same column as the read-write R25_RITA, read with the caller's flag.
                Return GetFieldlong(Me(Me.dt740_620.R25_RITAColumn), Me.dt740_620.R25_RITAColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' An amount column with the standard pair: the getter passes False, and the overload
        ''' passes the caller's flag.
        ''' </summary>
        Public Property R25_AddReg() As System.Int64
            Get
                Return GetFieldlong(Me(Me.dt740_620.R25_AddRegColumn), Me.dt740_620.R25_AddRegColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                ' Writing here changes only this column. Both R25_AddReg overloads read the new
                ' value back from the same cell.
                SetField(Me(Me.dt740_620.R25_AddRegColumn), value, Me.dt740_620.R25_AddRegColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R25_AddReg(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Me(Me.dt740_620.R25_AddRegColumn), Me.dt740_620.R25_AddRegColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same accessor pattern as the other Int64 amounts, with no validation in the setter.
        ''' </summary>
        Public Property R25_Acc() As System.Int64
            Get
                Return GetFieldlong(Me(Me.dt740_620.R25_AccColumn), Me.dt740_620.R25_AccColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                SetField(Me(Me.dt740_620.R25_AccColumn), value, Me.dt740_620.R25_AccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R25_Acc(ByVal bolNegative As Boolean) As System.Int64
            Get
                ' Differs from the parameterless R25_Acc only in the flag passed to GetFieldlong.
                Return GetFieldlong(Me(Me.dt740_620.R25_AccColumn), Me.dt740_620.R25_AccColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Int64 amount with the standard getter, setter and flagged read-only overload.
        ''' </summary>
        Public Property R25_SaldoAddCom() As System.Int64
            Get
                Return GetFieldlong(Me(Me.dt740_620.R25_SaldoAddComColumn), Me.dt740_620.R25_SaldoAddComColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                SetField(Me(Me.dt740_620.R25_SaldoAddComColumn), value, Me.dt740_620.R25_SaldoAddComColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R25_SaldoAddCom(ByVal bolNegative As Boolean) As System.Int64
            Get
                ' Reads R25_SaldoAddComColumn with the caller's flag.
                Return GetFieldlong(Me(Me.dt740_620.R25_SaldoAddComColumn), Me.dt740_620.R25_SaldoAddComColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same pattern again; the setter does not compare this value with R25_Acc.
        ''' </summary>
        Public Property R25_AccCor() As System.Int64
            Get
                Return GetFieldlong(Me(Me.dt740_620.R25_AccCorColumn), Me.dt740_620.R25_AccCorColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                SetField(Me(Me.dt740_620.R25_AccCorColumn), value, Me.dt740_620.R25_AccCorColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R25_AccCor(ByVal bolNegative As Boolean) As System.Int64
            Get
                ' The flagged read of the same column as the parameterless R25_AccCor.
                Return GetFieldlong(Me(Me.dt740_620.R25_AccCorColumn), Me.dt740_620.R25_AccCorColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This is an Int16 code column, but its setter has no allowed-value list, unlike
        ''' R25_TfrAssente and R25_ReddEsteri. Any Int16 is handed straight to SetField.
        ''' </summary>
        Public Property R25_CodTra390() As System.Int16
            Get
                ' Read back through GetFieldShort without any list check.
                Return GetFieldShort(Me(Me.dt740_620.R25_CodTra390Column), Me.dt740_620.R25_CodTra390Column.ColumnName)
            End Get
            Set(ByVal value As System.Int16)
                ' Since no list applies, codes refused by other setters in this row, such as 4 or
                ' 5, are stored here without a message.
                SetField(Me(Me.dt740_620.R25_CodTra390Column), value, Me.dt740_620.R25_CodTra390Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Int64 amount pair; the plain getter passes False and the overload passes the caller's
        ''' flag.
        ''' </summary>
        Public Property R25_Tra391() As System.Int64
            Get
                Return GetFieldlong(Me(Me.dt740_620.R25_Tra391Column), Me.dt740_620.R25_Tra391Column.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                SetField(Me(Me.dt740_620.R25_Tra391Column), value, Me.dt740_620.R25_Tra391Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R25_Tra391(ByVal bolNegative As Boolean) As System.Int64
            Get
                ' Forwards bolNegative for the R25_Tra391 column.
                Return GetFieldlong(Me(Me.dt740_620.R25_Tra391Column), Me.dt740_620.R25_Tra391Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Amount column using the same getter, setter and overload pattern as R25_Redd.
        ''' </summary>
        Public Property R25_QuoReddEse() As System.Int64
            Get
                Return GetFieldlong(Me(Me.dt740_620.R25_QuoReddEseColumn), Me.dt740_620.R25_QuoReddEseColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                SetField(Me(Me.dt740_620.R25_QuoReddEseColumn), value, Me.dt740_620.R25_QuoReddEseColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R25_QuoReddEse(ByVal bolNegative As Boolean) As System.Int64
            Get
                ' Flagged read of R25_QuoReddEseColumn.
                Return GetFieldlong(Me(Me.dt740_620.R25_QuoReddEseColumn), Me.dt740_620.R25_QuoReddEseColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Int64 amount with no check in its setter.
        ''' </summary>
        Public Property R25_Ese463() As System.Int64
            Get
                Return GetFieldlong(Me(Me.dt740_620.R25_Ese463Column), Me.dt740_620.R25_Ese463Column.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                SetField(Me(Me.dt740_620.R25_Ese463Column), value, Me.dt740_620.R25_Ese463Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R25_Ese463(ByVal bolNegative As Boolean) As System.Int64
            Get
                ' Same column as the parameterless R25_Ese463, differing only in the flag.
                Return GetFieldlong(Me(Me.dt740_620.R25_Ese463Column), Me.dt740_620.R25_Ese463Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Amount pair following the shared pattern; the setter does no cross-check against other
        ''' columns.
        ''' </summary>
        Public Property R25_RedLav721() As System.Int64
            Get
                Return GetFieldlong(Me(Me.dt740_620.R25_RedLav721Column), Me.dt740_620.R25_RedLav721Column.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                SetField(Me(Me.dt740_620.R25_RedLav721Column), value, Me.dt740_620.R25_RedLav721Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R25_RedLav721(ByVal bolNegative As Boolean) As System.Int64
            Get
                ' Forwards bolNegative for R25_RedLav721Column.
                Return GetFieldlong(Me(Me.dt740_620.R25_RedLav721Column), Me.dt740_620.R25_RedLav721Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Int64 amount read by GetFieldlong, with False in the plain getter.
        ''' </summary>
        Public Property R25_Bonus723() As System.Int64
            Get
                Return GetFieldlong(Me(Me.dt740_620.R25_Bonus723Column), Me.dt740_620.R25_Bonus723Column.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                SetField(Me(Me.dt740_620.R25_Bonus723Column), value, Me.dt740_620.R25_Bonus723Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R25_Bonus723(ByVal bolNegative As Boolean) As System.Int64
            Get
                ' Flagged read of the R25_Bonus723 column.
                Return GetFieldlong(Me(Me.dt740_620.R25_Bonus723Column), Me.dt740_620.R25_Bonus723Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Like R25_GGTot, this day count has no range check in the setter.
        ''' </summary>
        Public Property R25_GGBonus726() As System.Int16
            Get
                ' Read through the Int16 helper like the other day counts.
                Return GetFieldShort(Me(Me.dt740_620.R25_GGBonus726Column), Me.dt740_620.R25_GGBonus726Column.ColumnName)
            End Get
            Set(ByVal value As System.Int16)
                SetField(Me(Me.dt740_620.R25_GGBonus726Column), value, Me.dt740_620.R25_GGBonus726Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Free string with no check in this setter.
        ''' </summary>
        Public Property R25_DaCU() As System.String
            Get
                ' String read with the same raw-value and column-name arguments as R25_AzzGG.
                Return GetFieldString(Me(Me.dt740_620.R25_DaCUColumn), Me.dt740_620.R25_DaCUColumn.ColumnName)
            End Get
            Set(ByVal value As System.String)
                SetField(Me(Me.dt740_620.R25_DaCUColumn), value, Me.dt740_620.R25_DaCUColumn.ColumnName)
            End Set
        End Property

        Public Property R26_CodPen() As System.Int16
            Get
                ' The getter applies no list check, so a stored 5 or 6 is returned as is.
                Return GetFieldShort(Me(Me.dt740_620.R26_CodPenColumn), Me.dt740_620.R26_CodPenColumn.ColumnName)
            End Get
            Set(ByVal value As System.Int16)
                ' The allowed codes are 0 to 4 and 7 to 9, so 5 and 6 are rejected here.
                If "0|1|2|3|4|7|8|9".Contains(value.ToString()) = False Then
                    ' Worked example: 6 gives "6", which is absent from "0|1|2|3|4|7|8|9", so it
                    ' is refused here. A 47 is refused too, because "4" and "7" are separated by a
                    ' pipe.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R26_CodPen della tabella 740_620", value.ToString()))
                Else
                    ' Only 0 to 4 and 7 to 9 reach this write.
                    SetField(Me(Me.dt740_620.R26_CodPenColumn), value, Me.dt740_620.R26_CodPenColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Same check and allowed codes 0, 1 and 2 as R25_TfrAssente, with the same substring
        ''' membership test.
        ''' </summary>
        Public Property R26_TfrAssente() As System.Int16
            Get
                Return GetFieldShort(Me(Me.dt740_620.R26_TfrAssenteColumn), Me.dt740_620.R26_TfrAssenteColumn.ColumnName)
            End Get
            Set(ByVal value As System.Int16)
                If "0|1|2".Contains(value.ToString()) = False Then
                    ' The message names R26_TfrAssente, which lets a user tell it apart from the
                    ' R25 column with the same codes.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R26_TfrAssente della tabella 740_620", value.ToString()))
                Else
                    ' Written only when the value is 0, 1 or 2.
                    SetField(Me(Me.dt740_620.R26_TfrAssenteColumn), value, Me.dt740_620.R26_TfrAssenteColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Free string column; the setter below performs no content check.
        ''' </summary>
        Public Property R26_AzzGG() As System.String
            Get
                Return GetFieldString(Me(Me.dt740_620.R26_AzzGGColumn), Me.dt740_620.R26_AzzGGColumn.ColumnName)
            End Get
            Set(ByVal value As System.String)
                ' Forwarded to SetField unchanged, including an empty string or Nothing.
                SetField(Me(Me.dt740_620.R26_AzzGGColumn), value, Me.dt740_620.R26_AzzGGColumn.ColumnName)
            End Set
        End Property

        Public Property R26_GGTot() As System.Int16
            Get
                Return GetFieldShort(Me(Me.dt740_620.R26_GGTotColumn), Me.dt740_620.R26_GGTotColumn.ColumnName)
            End Get
            Set(ByVal value As System.Int16)
                ' As with R25_GGTot, zero or a negative day count is passed through unchecked.
                SetField(Me(Me.dt740_620.R26_GGTotColumn), value, Me.dt740_620.R26_GGTotColumn.ColumnName)
            End Set
        End Property

        Public Property R26_Redd() As System.Int64
            Get
                ' The plain getter fixes the flag at False, like the other Int64 amounts.
                Return GetFieldlong(Me(Me.dt740_620.R26_ReddColumn), Me.dt740_620.R26_ReddColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                ' No range or sign test is applied before SetField.
                SetField(Me(Me.dt740_620.R26_ReddColumn), value, Me.dt740_620.R26_ReddColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R26_Redd(ByVal bolNegative As Boolean) As System.Int64
            Get
                ' The flagged read of the same column as the parameterless R26_Redd.
                Return GetFieldlong(Me(Me.dt740_620.R26_ReddColumn), Me.dt740_620.R26_ReddColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same allowed codes as R25_ReddEsteri, so 4 is rejected here as well.
        ''' </summary>
        Public Property R26_ReddEsteri() As System.Int16
            Get
                Return GetFieldShort(Me(Me.dt740_620.R26_ReddEsteriColumn), Me.dt740_620.R26_ReddEsteriColumn.ColumnName)
            End Get
            Set(ByVal value As System.Int16)
                ' Uses the same six-code substring test as R25_ReddEsteri, so 4 and 35 are
                ' rejected here as well.
                If "0|1|2|3|5|6".Contains(value.ToString()) = False Then
                    ' A refused value leaves the cell unchanged. The modal box blocks the caller
                    ' until it is closed.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R26_ReddEsteri della tabella 740_620", value.ToString()))
                Else
                    ' Reached only for 0, 1, 2, 3, 5 or 6.
                    SetField(Me(Me.dt740_620.R26_ReddEsteriColumn), value, Me.dt740_620.R26_ReddEsteriColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Like the other Int64 amounts, this getter passes False to GetFieldlong.
        ''' </summary>
        Public Overloads Property R26_Riten() As System.Int64
            Get
                Return GetFieldlong(Me(Me.dt740_620.R26_RitenColumn), Me.dt740_620.R26_RitenColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                ' The withholding amount is stored as given, with no check against R26_Redd.
                SetField(Me(Me.dt740_620.R26_RitenColumn), value, Me.dt740_620.R26_RitenColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
