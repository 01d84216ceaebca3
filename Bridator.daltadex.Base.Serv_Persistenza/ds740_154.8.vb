Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_154
    Inherits DataSetBase

    Partial Public Class _740_154Row
        Inherits DataRowBase

        ''' <summary>
        ''' Flag column that accepts only 0 or 1. Any other value is discarded after a message box,
        ''' and the column keeps its old value.
        ''' </summary>
        Public Property Calc_I_10() As Int16
            Get
                ' The getter applies no 0-or-1 check of its own, so whatever GetFieldShort returns
                ' for the stored cell is passed straight to the caller, including a value that
                ' reached the column without going through this setter.
                Return GetFieldShort(Me(Me.dt740_154.Calc_I_10Column), Me.dt740_154.Calc_I_10Column.ColumnName)
            End Get
            Set(ByVal value As Int16)
                ' This is a substring test on the text "0|1", not a list lookup. Int16.ToString
                ' never yields leading zeros or a "|", so only 0 and 1 pass. For example, 10 gives
                ' "10" and -1 gives "-1", and neither is found. If longer codes are ever added to
                ' the string, shorter values can match inside them. With "0|1|12", the value 2
                ' would be accepted because "2" is found inside "12".
                If Not "0|1".Contains(value.ToString()) Then
                    ' The message names the column and table, so it is the only place the rejected
                    ' value is reported.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_I_10 della tabella 740_154", value.ToString()))
                    ' Returning here skips SetField, so the caller gets no exception and the
                    ' stored value is unchanged.
                    Return
                End If
                ' This line is reached only after the text test passes. Like every setter in this
                ' row, it passes SetField what the row indexer returns for the column, the new
                ' value and the column name.
                SetField(Me(Me.dt740_154.Calc_I_10Column), value, Me.dt740_154.Calc_I_10Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The parameterless getter returns the same value as I_10_11(False). The stored value is
        ''' always written exactly as given.
        ''' </summary>
        Public Property I_10_11() As Decimal
            Get
                ' False is passed explicitly rather than left out. This makes the plain getter and
                ' the overload issue the identical GetFieldDec call when the flag is False.
                Return GetFieldDec(Me(Me.dt740_154.I_10_11Column), Me.dt740_154.I_10_11Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                ' Nothing filters amounts. Any Decimal, including zero and negatives, goes
                ' straight to SetField, and only the Calc_ flag setters ever reject a value.
                SetField(Me(Me.dt740_154.I_10_11Column), value, Me.dt740_154.I_10_11Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only overload: the flag changes only the value returned, never what is stored in
        ''' the row.
        ''' </summary>
        Public ReadOnly Property I_10_11(ByVal bolNegative As Boolean) As Decimal
            Get
                ' Two properties share this name and differ only by the parameter, so I_10_11 and
                ' I_10_11(True) resolve to different overloads. Code that writes must use the
                ' parameterless form, since this overload has no setter.
                Return GetFieldDec(Me(Me.dt740_154.I_10_11Column), Me.dt740_154.I_10_11Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' I_10_12 repeats the I_10_11 pattern: a plain read with False, an unchecked write, and a
        ''' read-only overload taking the flag.
        ''' </summary>
        Public Property I_10_12() As Decimal
            Get
                ' Each accessor names its column twice, once for the indexer and once for
                ' ColumnName. Keep both references pointing at the same column when editing.
                Return GetFieldDec(Me(Me.dt740_154.I_10_12Column), Me.dt740_154.I_10_12Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                ' The write is unchecked, as for I_10_11.
                SetField(Me(Me.dt740_154.I_10_12Column), value, Me.dt740_154.I_10_12Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The flag changes only what is returned, as in the I_10_11 overload.
        ''' </summary>
        Public ReadOnly Property I_10_12(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_154.I_10_12Column), Me.dt740_154.I_10_12Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' I_10_13 has the same three accessors as the amounts above it, and each touches only its
        ''' own column object.
        ''' </summary>
        Public Property I_10_13() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_154.I_10_13Column), Me.dt740_154.I_10_13Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                ' A negative value is stored as given. bolNegative plays no part in writes,
                ' because only the read-only overloads take it.
                SetField(Me(Me.dt740_154.I_10_13Column), value, Me.dt740_154.I_10_13Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property I_10_13(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_154.I_10_13Column), Me.dt740_154.I_10_13Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property I_10_14() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_154.I_10_14Column), Me.dt740_154.I_10_14Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(Me.dt740_154.I_10_14Column), value, Me.dt740_154.I_10_14Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property I_10_14(ByVal bolNegative As Boolean) As Decimal
            Get
                ' The overload hands bolNegative to GetFieldDec unchanged, so what the flag does
                ' to the result is decided there, not here.
                Return GetFieldDec(Me(Me.dt740_154.I_10_14Column), Me.dt740_154.I_10_14Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Same 0 or 1 rule as Calc_I_10. If the allowed set changes, keep the two setters in step.
        ''' </summary>
        Public Property Calc_I_11() As Int16
            Get
                ' Only writes through this setter are filtered. A value loaded into the row by
                ' other means is returned exactly as GetFieldShort yields it.
                Return GetFieldShort(Me(Me.dt740_154.Calc_I_11Column), Me.dt740_154.Calc_I_11Column.ColumnName)
            End Get
            Set(ByVal value As Int16)
                ' Substring test as in Calc_I_10, so only 0 and 1 get through.
                If Not "0|1".Contains(value.ToString()) Then
                    ' For example, setting 3 gives the text "3", which does not occur in "0|1".
                    ' The box then shows 3 together with the column name Calc_I_11.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_I_11 della tabella 740_154", value.ToString()))
                    ' Leaving before SetField means a rejected write never reaches the row at all,
                    ' so reading Calc_I_11 afterwards still gives the earlier value.
                    Return
                End If
                ' Only 0 and 1 arrive here, and they arrive unchanged. Setting 1 passes because
                ' "1" is found in "0|1".
                SetField(Me(Me.dt740_154.Calc_I_11Column), value, Me.dt740_154.Calc_I_11Column.ColumnName)
            End Set
        End Property
        Public Property I_11_11() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_154.I_11_11Column), Me.dt740_154.I_11_11Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(Me.dt740_154.I_11_11Column), value, Me.dt740_154.I_11_11Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property I_11_11(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_154.I_11_11Column), Me.dt740_154.I_11_11Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property I_11_12() As Decimal
            Get
                ' The read uses the same explicit False as the other plain amount getters in this
                ' part of the row.
                Return GetFieldDec(Me(Me.dt740_154.I_11_12Column), Me.dt740_154.I_11_12Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(Me.dt740_154.I_11_12Column), value, Me.dt740_154.I_11_12Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property I_11_12(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_154.I_11_12Column), Me.dt740_154.I_11_12Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property I_11_13() As Decimal
            Get
                ' I_11_13 follows the pattern unchanged.
                Return GetFieldDec(Me(Me.dt740_154.I_11_13Column), Me.dt740_154.I_11_13Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(Me.dt740_154.I_11_13Column), value, Me.dt740_154.I_11_13Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property I_11_13(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_154.I_11_13Column), Me.dt740_154.I_11_13Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property I_11_14() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_154.I_11_14Column), Me.dt740_154.I_11_14Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(Me.dt740_154.I_11_14Column), value, Me.dt740_154.I_11_14Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property I_11_14(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_154.I_11_14Column), Me.dt740_154.I_11_14Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property I_11_15() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_154.I_11_15Column), Me.dt740_154.I_11_15Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(Me.dt740_154.I_11_15Column), value, Me.dt740_154.I_11_15Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property I_11_15(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_154.I_11_15Column), Me.dt740_154.I_11_15Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The totals are stored and read like any other amount. Nothing in this row recomputes
        ''' them when the I_ amounts change, so whoever sets the amounts must also set the totals.
        ''' </summary>
        Public Property I_Tot_11() As Decimal
            Get
                ' The suffix matches I_10_11 and I_11_11, but this getter reads only
                ' I_Tot_11Column and combines no other column into the result.
                Return GetFieldDec(Me(Me.dt740_154.I_Tot_11Column), Me.dt740_154.I_Tot_11Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                ' Setting a total writes only this one cell. No amount column is touched, and none
                ' is checked against the new value.
                SetField(Me(Me.dt740_154.I_Tot_11Column), value, Me.dt740_154.I_Tot_11Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property I_Tot_11(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_154.I_Tot_11Column), Me.dt740_154.I_Tot_11Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' I_Tot_12 to I_Tot_15 repeat the I_Tot_11 shape, each bound to its own total column.
        ''' </summary>
        Public Property I_Tot_12() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_154.I_Tot_12Column), Me.dt740_154.I_Tot_12Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(Me.dt740_154.I_Tot_12Column), value, Me.dt740_154.I_Tot_12Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property I_Tot_12(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_154.I_Tot_12Column), Me.dt740_154.I_Tot_12Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property I_Tot_13() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_154.I_Tot_13Column), Me.dt740_154.I_Tot_13Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(Me.dt740_154.I_Tot_13Column), value, Me.dt740_154.I_Tot_13Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property I_Tot_13(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_154.I_Tot_13Column), Me.dt740_154.I_Tot_13Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property I_Tot_14() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_154.I_Tot_14Column), Me.dt740_154.I_Tot_14Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(Me.dt740_154.I_Tot_14Column), value, Me.dt740_154.I_Tot_14Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property I_Tot_14(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_154.I_Tot_14Column), Me.dt740_154.I_Tot_14Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' I_Tot_15 pairs by suffix with I_11_15 only, since no I_10_15 column exists in this row.
        ''' </summary>
        Public Property I_Tot_15() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_154.I_Tot_15Column), Me.dt740_154.I_Tot_15Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(Me.dt740_154.I_Tot_15Column), value, Me.dt740_154.I_Tot_15Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property I_Tot_15(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_154.I_Tot_15Column), Me.dt740_154.I_Tot_15Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Notes are written as given. This row does no length or content check before SetField.
        ''' </summary>
        Public Property I_Annota1() As String
            Get
                ' Notes are read through GetFieldString rather than GetFieldDec, so they have no
                ' bolNegative overload.
                Return GetFieldString(Me(Me.dt740_154.I_Annota1Column), Me.dt740_154.I_Annota1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Nothing or an empty string is passed on as is, and SetField alone decides what
                ' ends up stored.
                SetField(Me(Me.dt740_154.I_Annota1Column), value, Me.dt740_154.I_Annota1Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' I_Annota2 is handled exactly like I_Annota1, with an unchecked string write.
        ''' </summary>
        Public Property I_Annota2() As String
            Get
                Return GetFieldString(Me(Me.dt740_154.I_Annota2Column), Me.dt740_154.I_Annota2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt740_154.I_Annota2Column), value, Me.dt740_154.I_Annota2Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Sys_NumArc is a string column handled like the notes: no check on write and no flag
        ''' overload.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Return GetFieldString(Me(Me.dt740_154.Sys_NumArcColumn), Me.dt740_154.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt740_154.Sys_NumArcColumn), value, Me.dt740_154.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Sys_Identity is read with GetFieldInt, the same reader Sys_NumDic uses below.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return GetFieldInt(Me(Me.dt740_154.Sys_IdentityColumn), Me.dt740_154.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal value As Integer)
                ' Any Integer is accepted, including zero and negatives. This property does no
                ' uniqueness test, so equal values in different rows are not caught here.
                SetField(Me(Me.dt740_154.Sys_IdentityColumn), value, Me.dt740_154.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Sys_NumDic follows Sys_Identity: an Integer read through GetFieldInt and a write with no
        ''' check.
        ''' </summary>
        Public Property Sys_NumDic() As Integer
            Get
                Return GetFieldInt(Me(Me.dt740_154.Sys_NumDicColumn), Me.dt740_154.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal value As Integer)
                ' As with every setter in this row apart from the Calc_ flags, the value goes to
                ' SetField with no condition in front of it.
                SetField(Me(Me.dt740_154.Sys_NumDicColumn), value, Me.dt740_154.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
    End Class

End Class
