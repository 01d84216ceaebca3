' Typed accessors for the columns of a row in the 740_155 table: every getter reads the cell
' through the inherited GetFieldShort or GetFieldDec helpers, and every setter writes it through
' SetField, passing both the cell value and the column name taken from the table's column objects.
' Short columns that back a combo accept a fixed set of codes, checked against a pipe-separated
' literal before any write; a rejected code only raises a message box and leaves the cell as it
' was. Each decimal column has two properties: a read/write one that reads with the flag False,
' and a read-only overload that passes the caller's flag to GetFieldDec. No call order is required
' because each property touches only its own column.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_155
    Inherits DataSetBase
    Partial Public Class _740_155Row
        Inherits DataRowBase
#Region "Particular Fields"
        
        ''' <summary>
        ''' Combo code column accepting 0 through 4; the getter returns whatever GetFieldShort
        ''' yields for the current cell, so it applies no range check of its own.
        ''' </summary>
        Public Property A_Calc_10() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt740_155.A_Calc_10Column), Me.dt740_155.A_Calc_10Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' The check is a substring test, which works here because each allowed code is a
                ' single digit between pipes: 3 becomes "3" and is found, while 12 becomes "12"
                ' and -1 becomes "-1", and neither text occurs in "0|1|2|3|4", so both are
                ' rejected.
                If Not "0|1|2|3|4".Contains(value.ToString) Then
                    ' On rejection the setter shows the message and returns normally without
                    ' calling SetField, so no exception reaches the caller and the column keeps
                    ' its previous value; callers that need to know whether the write happened
                    ' must read the property back.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna A_Calc_10 della tabella 740_155", value.ToString))
                Else
                    Me.SetField(Me.Item(Me.dt740_155.A_Calc_10Column), value, Me.dt740_155.A_Calc_10Column.ColumnName)
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Same allowed codes 0 through 4 as A_Calc_10; changing the accepted set means editing
        ''' this literal together with the one in the message-raising check, because nothing else
        ''' constrains the value here.
        ''' </summary>
        Public Property A_Calc_11() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt740_155.A_Calc_11Column), Me.dt740_155.A_Calc_11Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' For example, 4 gives "4" and passes, while 5 gives "5", is not in the list, and
                ' triggers the message instead of a write.
                If Not "0|1|2|3|4".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna A_Calc_11 della tabella 740_155", value.ToString))
                Else
                    Me.SetField(Me.Item(Me.dt740_155.A_Calc_11Column), value, Me.dt740_155.A_Calc_11Column.ColumnName)
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Read/write amount column; the getter always passes False as the third GetFieldDec
        ''' argument, so this is the default reading of the stored value.
        ''' </summary>
        Public Property A_Imp_07() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_155.A_Imp_07Column), Me.dt740_155.A_Imp_07Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me.Item(Me.dt740_155.A_Imp_07Column), value, Me.dt740_155.A_Imp_07Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Read-only overload of the same column that forwards the caller's flag to GetFieldDec; it
        ''' reads the same cell the parameterless property writes, so a value set there is what both
        ''' forms return, differing only by whatever GetFieldDec does with the flag.
        ''' </summary>
        Public ReadOnly Property A_Imp_07(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_155.A_Imp_07Column), Me.dt740_155.A_Imp_07Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Same read/write and flag-taking pair as A_Imp_07, bound to the A_Imp_08 column; the
        ''' setter writes any Decimal without range checks.
        ''' </summary>
        Public Property A_Imp_08() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_155.A_Imp_08Column), Me.dt740_155.A_Imp_08Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me.Item(Me.dt740_155.A_Imp_08Column), value, Me.dt740_155.A_Imp_08Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Flag-taking read of A_Imp_08; calling it with False returns the same as the
        ''' parameterless getter.
        ''' </summary>
        Public ReadOnly Property A_Imp_08(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_155.A_Imp_08Column), Me.dt740_155.A_Imp_08Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Amount column A_Imp_09 with the usual pair; values are stored unvalidated through
        ''' SetField.
        ''' </summary>
        Public Property A_Imp_09() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_155.A_Imp_09Column), Me.dt740_155.A_Imp_09Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me.Item(Me.dt740_155.A_Imp_09Column), value, Me.dt740_155.A_Imp_09Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property A_Imp_09(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_155.A_Imp_09Column), Me.dt740_155.A_Imp_09Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Amount column A_Imp_10 with the usual pair; no code in this row ties it to the A_Calc_10
        ''' combo, so any relation between them is kept elsewhere.
        ''' </summary>
        Public Property A_Imp_10() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_155.A_Imp_10Column), Me.dt740_155.A_Imp_10Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me.Item(Me.dt740_155.A_Imp_10Column), value, Me.dt740_155.A_Imp_10Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property A_Imp_10(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_155.A_Imp_10Column), Me.dt740_155.A_Imp_10Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Amount column A_Imp_11, following the same pattern as the other A_Imp columns.
        ''' </summary>
        Public Property A_Imp_11() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_155.A_Imp_11Column), Me.dt740_155.A_Imp_11Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me.Item(Me.dt740_155.A_Imp_11Column), value, Me.dt740_155.A_Imp_11Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property A_Imp_11(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_155.A_Imp_11Column), Me.dt740_155.A_Imp_11Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' A_Plus_11 through A_Plus_15 repeat the decimal pair pattern on their own columns; none
        ''' of the setters checks sign or range.
        ''' </summary>
        Public Property A_Plus_11() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_155.A_Plus_11Column), Me.dt740_155.A_Plus_11Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me.Item(Me.dt740_155.A_Plus_11Column), value, Me.dt740_155.A_Plus_11Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Flag-taking read of A_Plus_11; the parameterless getter is equivalent to passing False
        ''' here.
        ''' </summary>
        Public ReadOnly Property A_Plus_11(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_155.A_Plus_11Column), Me.dt740_155.A_Plus_11Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property A_Plus_12() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_155.A_Plus_12Column), Me.dt740_155.A_Plus_12Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me.Item(Me.dt740_155.A_Plus_12Column), value, Me.dt740_155.A_Plus_12Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property A_Plus_12(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_155.A_Plus_12Column), Me.dt740_155.A_Plus_12Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' A_Plus_13 pair; the setter writes the value unchanged under the A_Plus_13 column name.
        ''' </summary>
        Public Property A_Plus_13() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_155.A_Plus_13Column), Me.dt740_155.A_Plus_13Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me.Item(Me.dt740_155.A_Plus_13Column), value, Me.dt740_155.A_Plus_13Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property A_Plus_13(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_155.A_Plus_13Column), Me.dt740_155.A_Plus_13Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property A_Plus_14() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_155.A_Plus_14Column), Me.dt740_155.A_Plus_14Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me.Item(Me.dt740_155.A_Plus_14Column), value, Me.dt740_155.A_Plus_14Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property A_Plus_14(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_155.A_Plus_14Column), Me.dt740_155.A_Plus_14Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Last of the A_Plus amount columns, with the same read/write and read-only overload pair.
        ''' </summary>
        Public Property A_Plus_15() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_155.A_Plus_15Column), Me.dt740_155.A_Plus_15Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me.Item(Me.dt740_155.A_Plus_15Column), value, Me.dt740_155.A_Plus_15Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property A_Plus_15(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_155.A_Plus_15Column), Me.dt740_155.A_Plus_15Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Combo column allowing only 0 and 1, a narrower set than the A_Calc columns.
        ''' </summary>
        Public Property Calc_A_07() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt740_155.Calc_A_07Column), Me.dt740_155.Calc_A_07Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' With the list "0|1", for example 1 gives "1" and is written, while 2 gives "2",
                ' is not found, and leads to the message with no write.
                If Not "0|1".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_A_07 della tabella 740_155", value.ToString))
                Else
                    Me.SetField(Me.Item(Me.dt740_155.Calc_A_07Column), value, Me.dt740_155.Calc_A_07Column.ColumnName)
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal pair on the A_07_11 column; these setters do not consult Calc_A_07, so the
        ''' amount can be written whatever that code holds.
        ''' </summary>
        Public Property A_07_11() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_155.A_07_11Column), Me.dt740_155.A_07_11Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me.Item(Me.dt740_155.A_07_11Column), value, Me.dt740_155.A_07_11Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Flag-taking read of A_07_11; it reads the same cell that the parameterless setter
        ''' writes.
        ''' </summary>
        Public ReadOnly Property A_07_11(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_155.A_07_11Column), Me.dt740_155.A_07_11Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Second 0/1 combo column, using the same substring test and message-only rejection as
        ''' Calc_A_07.
        ''' </summary>
        Public Property Calc_A_08() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt740_155.Calc_A_08Column), Me.dt740_155.Calc_A_08Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' For example, 0 passes and -1 fails, because "-1" does not appear in "0|1".
                If Not "0|1".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_A_08 della tabella 740_155", value.ToString))
                Else
                    Me.SetField(Me.Item(Me.dt740_155.Calc_A_08Column), value, Me.dt740_155.Calc_A_08Column.ColumnName)
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal pair on A_08_11, written and read exactly like the other amount columns.
        ''' </summary>
        Public Property A_08_11() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_155.A_08_11Column), Me.dt740_155.A_08_11Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me.Item(Me.dt740_155.A_08_11Column), value, Me.dt740_155.A_08_11Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property A_08_11(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_155.A_08_11Column), Me.dt740_155.A_08_11Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Decimal pair on A_08_12; the setter stores any Decimal without checks.
        ''' </summary>
        Public Property A_08_12() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_155.A_08_12Column), Me.dt740_155.A_08_12Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me.Item(Me.dt740_155.A_08_12Column), value, Me.dt740_155.A_08_12Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property A_08_12(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_155.A_08_12Column), Me.dt740_155.A_08_12Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Third 0/1 combo column; a rejected value leaves the stored code unchanged and does not
        ''' throw.
        ''' </summary>
        Public Property Calc_A_09() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt740_155.Calc_A_09Column), Me.dt740_155.Calc_A_09Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' For example, 1 passes and 10 fails, because "10" does not appear in "0|1".
                If Not "0|1".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_A_09 della tabella 740_155", value.ToString))
                Else
                    Me.SetField(Me.Item(Me.dt740_155.Calc_A_09Column), value, Me.dt740_155.Calc_A_09Column.ColumnName)
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal pair on A_09_11, following the shared GetFieldDec and SetField pattern.
        ''' </summary>
        Public Property A_09_11() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_155.A_09_11Column), Me.dt740_155.A_09_11Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me.Item(Me.dt740_155.A_09_11Column), value, Me.dt740_155.A_09_11Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property A_09_11(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_155.A_09_11Column), Me.dt740_155.A_09_11Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Decimal pair on A_09_12; its flag-taking overload forwards bolNegative to GetFieldDec.
        ''' </summary>
        Public Property A_09_12() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_155.A_09_12Column), Me.dt740_155.A_09_12Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me.Item(Me.dt740_155.A_09_12Column), value, Me.dt740_155.A_09_12Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property A_09_12(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_155.A_09_12Column), Me.dt740_155.A_09_12Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Decimal pair on A_09_13, the last of the three amount columns that follow Calc_A_09.
        ''' </summary>
        Public Property A_09_13() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_155.A_09_13Column), Me.dt740_155.A_09_13Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me.Item(Me.dt740_155.A_09_13Column), value, Me.dt740_155.A_09_13Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property A_09_13(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_155.A_09_13Column), Me.dt740_155.A_09_13Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Fourth 0/1 combo column; as with the others, a rejected value only produces the message.
        ''' </summary>
        Public Property Calc_A_10() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt740_155.Calc_A_10Column), Me.dt740_155.Calc_A_10Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' For example, 0 gives "0" and passes, while 3 gives "3" and fails.
                If Not "0|1".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_A_10 della tabella 740_155", value.ToString))
                Else
                    Me.SetField(Me.Item(Me.dt740_155.Calc_A_10Column), value, Me.dt740_155.Calc_A_10Column.ColumnName)
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal pair on A_10_11, using the same read and write path as the other amount columns.
        ''' </summary>
        Public Property A_10_11() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_155.A_10_11Column), Me.dt740_155.A_10_11Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me.Item(Me.dt740_155.A_10_11Column), value, Me.dt740_155.A_10_11Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Flag-taking read of A_10_11; passing False returns the same value as the parameterless
        ''' getter.
        ''' </summary>
        Public ReadOnly Property A_10_11(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_155.A_10_11Column), Me.dt740_155.A_10_11Column.ColumnName, bolNegative)
            End Get
        End Property
#End Region
    End Class
End Class
