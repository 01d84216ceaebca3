' Typed accessors over the columns of one table in a dataset, defined in a row class nested in the
' dataset class. Each property looks up its column object through the row's dt740_042 member and
' reads the current cell with Me(column). Reads go through the inherited GetFieldShort or
' GetFieldlong, and writes go through the inherited SetField, with the column name passed
' alongside the value. Several Short setters accept only a fixed set of codes and show a message
' box for anything else. Most Long columns have a pair of properties: a read/write one that passes
' False to GetFieldlong, and a read-only overload that forwards a caller-supplied Boolean.
Partial Public Class ds740_042
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase


    Partial Public Class _740_042Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase


        ''' <summary>
        ''' Code column limited to 0 through 4. The getter places no limit on what it returns, so a
        ''' value stored by another route is read back unchecked.
        ''' </summary>
        Public Property L26_ReddCassPrev() As Short
            Get
                ' The cell is fetched from the row's indexer using the column object, and the
                ' column name is sent too; the conversion to Short happens in GetFieldShort.
                Return Me.GetFieldShort(Me(Me.dt740_042.L26_ReddCassPrevColumn), Me.dt740_042.L26_ReddCassPrevColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' This is a substring test on the value's text, but every allowed digit is
                ' separated by a pipe, so only the exact single digits 0 to 4 can match. For
                ' example, 3 gives "3" and is stored, 12 gives "12" and is rejected because the
                ' list holds "1|2", and -1 gives "-1" and is rejected.
                If "0|1|2|3|4".Contains(value.ToString) Then
                    Me.SetField(Me(Me.dt740_042.L26_ReddCassPrevColumn), value, Me.dt740_042.L26_ReddCassPrevColumn.ColumnName)
                Else
                    ' On rejection the user sees a modal box naming the value, column and table.
                    ' The caller gets no exception or return signal, and the column keeps whatever
                    ' it held before.
                    MsgBox("Il valore " & value.ToString & " non e' un valore ammesso nel combo associato alla colonna L26_ReddCassPrev della tabella 740_042")
                    Exit Property
                End If
            End Set
        End Property

        ''' <summary>
        ''' Read/write Long column; the parameterless getter always passes False as the third
        ''' GetFieldlong argument.
        ''' </summary>
        Public Overloads Property ReddAltreCasse() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_042.ReddAltreCasseColumn), Me.dt740_042.ReddAltreCasseColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_042.ReddAltreCasseColumn), value, Me.dt740_042.ReddAltreCasseColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload of the same column that passes the caller's bolNegative to
        ''' GetFieldlong instead of the fixed False. It has no setter, so writes must go through the
        ''' parameterless property.
        ''' </summary>
        Public Overloads ReadOnly Property ReddAltreCasse(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_042.ReddAltreCasseColumn), Me.dt740_042.ReddAltreCasseColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Same getter/overload/SetField pattern as ReddAltreCasse; its setter stores any Long
        ''' without checking a range.
        ''' </summary>
        Public Overloads Property L27Punto4CU_C() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_042.L27Punto4CU_CColumn), Me.dt740_042.L27Punto4CU_CColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_042.L27Punto4CU_CColumn), value, Me.dt740_042.L27Punto4CU_CColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Calling this overload with False gives the same result as the parameterless
        ''' L27Punto4CU_C getter, since both send identical arguments.
        ''' </summary>
        Public Overloads ReadOnly Property L27Punto4CU_C(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_042.L27Punto4CU_CColumn), Me.dt740_042.L27Punto4CU_CColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property L27Punto4CU_D() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_042.L27Punto4CU_DColumn), Me.dt740_042.L27Punto4CU_DColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_042.L27Punto4CU_DColumn), value, Me.dt740_042.L27Punto4CU_DColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property L27Punto4CU_D(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_042.L27Punto4CU_DColumn), Me.dt740_042.L27Punto4CU_DColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Flag-style column whose setter accepts only 0 or 1.
        ''' </summary>
        Public Property L27_SoggPrev() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_042.L27_SoggPrevColumn), Me.dt740_042.L27_SoggPrevColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' Because the list is "0|1", only "0" and "1" can occur as substrings of a Short's
                ' text. For example, 10 gives "10", which does not appear, so it goes to the
                ' message branch.
                If "0|1".Contains(value.ToString) Then
                    Me.SetField(Me(Me.dt740_042.L27_SoggPrevColumn), value, Me.dt740_042.L27_SoggPrevColumn.ColumnName)
                Else
                    MsgBox("Il valore " & value.ToString & " non e' un valore ammesso nel combo associato alla colonna L27_SoggPrev della tabella 740_042")
                    Exit Property
                End If
            End Set
        End Property

        ''' <summary>
        ''' Code column whose setter accepts only 0 or 5; values 1 to 4 are rejected even though
        ''' they fall between the two allowed codes.
        ''' </summary>
        Public Property L27AltriDati() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_042.L27AltriDatiColumn), Me.dt740_042.L27AltriDatiColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' For example, 5 gives "5" and is stored, while 50 gives "50", which is not in
                ' "0|5", and is rejected with the message below.
                If "0|5".Contains(value.ToString) Then
                    Me.SetField(Me(Me.dt740_042.L27AltriDatiColumn), value, Me.dt740_042.L27AltriDatiColumn.ColumnName)
                Else
                    MsgBox("Il valore " & value.ToString & " non e' un valore ammesso nel combo associato alla colonna L27AltriDati della tabella 740_042")
                    Exit Property
                End If
            End Set
        End Property

        ''' <summary>
        ''' Short column with no allowed-value list: its setter writes any Short straight through
        ''' SetField.
        ''' </summary>
        Public Property CalcL27() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_042.CalcL27Column), Me.dt740_042.CalcL27Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dt740_042.CalcL27Column), value, Me.dt740_042.CalcL27Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The unparameterised getter fixes the third argument at False; use the Boolean overload
        ''' below when a different flag is needed.
        ''' </summary>
        Public Overloads Property L27() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_042.L27Column), Me.dt740_042.L27Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_042.L27Column), value, Me.dt740_042.L27Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload is read-only, so it can only appear on the right-hand side of an
        ''' assignment, never as a target.
        ''' </summary>
        Public Overloads ReadOnly Property L27(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_042.L27Column), Me.dt740_042.L27Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Long column with the usual pair: the read/write accessor and the read-only flag
        ''' overload.
        ''' </summary>
        Public Overloads Property L27Bis() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_042.L27BisColumn), Me.dt740_042.L27BisColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_042.L27BisColumn), value, Me.dt740_042.L27BisColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property L27Bis(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_042.L27BisColumn), Me.dt740_042.L27BisColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Mirrors L27Punto4CU_C for the second block of columns, with the same unchecked setter.
        ''' </summary>
        Public Overloads Property L27BPunto4CU_C() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_042.L27BPunto4CU_CColumn), Me.dt740_042.L27BPunto4CU_CColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_042.L27BPunto4CU_CColumn), value, Me.dt740_042.L27BPunto4CU_CColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property L27BPunto4CU_C(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_042.L27BPunto4CU_CColumn), Me.dt740_042.L27BPunto4CU_CColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property L27BPunto4CU_D() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_042.L27BPunto4CU_DColumn), Me.dt740_042.L27BPunto4CU_DColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_042.L27BPunto4CU_DColumn), value, Me.dt740_042.L27BPunto4CU_DColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property L27BPunto4CU_D(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_042.L27BPunto4CU_DColumn), Me.dt740_042.L27BPunto4CU_DColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Same 0/1 rule as L27_SoggPrev, applied to the second block; the rejection message names
        ''' this column so the user can tell the two apart.
        ''' </summary>
        Public Property L27B_SoggPrev() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_042.L27B_SoggPrevColumn), Me.dt740_042.L27B_SoggPrevColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' The allowed list must stay pipe-separated single digits; adding a multi-digit
                ' code would let its own digits pass the substring test too.
                If "0|1".Contains(value.ToString) Then
                    Me.SetField(Me(Me.dt740_042.L27B_SoggPrevColumn), value, Me.dt740_042.L27B_SoggPrevColumn.ColumnName)
                Else
                    MsgBox("Il valore " & value.ToString & " non e' un valore ammesso nel combo associato alla colonna L27B_SoggPrev della tabella 740_042")
                    Exit Property
                End If
            End Set
        End Property

        ''' <summary>
        ''' Same 0/5 rule as L27AltriDati; any other value leaves the column unchanged after the
        ''' message box.
        ''' </summary>
        Public Property L27BAltriDati() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_042.L27BAltriDatiColumn), Me.dt740_042.L27BAltriDatiColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' For example, 0 gives "0" and is accepted, while 3 gives "3", which is absent
                ' from "0|5", and is refused.
                If "0|5".Contains(value.ToString) Then
                    Me.SetField(Me(Me.dt740_042.L27BAltriDatiColumn), value, Me.dt740_042.L27BAltriDatiColumn.ColumnName)
                Else
                    MsgBox("Il valore " & value.ToString & " non e' un valore ammesso nel combo associato alla colonna L27BAltriDati della tabella 740_042")
                    Exit Property
                End If
            End Set
        End Property

        ''' <summary>
        ''' Unvalidated Short column, the counterpart of CalcL27 for the second block.
        ''' </summary>
        Public Property CalcL27B() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_042.CalcL27BColumn), Me.dt740_042.CalcL27BColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dt740_042.CalcL27BColumn), value, Me.dt740_042.CalcL27BColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read/write Long; its read-only overload follows, distinguished only by the Boolean
        ''' parameter.
        ''' </summary>
        Public Overloads Property L27B() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_042.L27BColumn), Me.dt740_042.L27BColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_042.L27BColumn), value, Me.dt740_042.L27BColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property L27B(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_042.L27BColumn), Me.dt740_042.L27BColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Same accessor pair as L27Bis, for the second block.
        ''' </summary>
        Public Overloads Property L27BBis() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_042.L27BBisColumn), Me.dt740_042.L27BBisColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_042.L27BBisColumn), value, Me.dt740_042.L27BBisColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property L27BBis(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_042.L27BBisColumn), Me.dt740_042.L27BBisColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Long column exposed with the standard pair; the setter does no range check before
        ''' SetField.
        ''' </summary>
        Public Overloads Property L28SportProCamp() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_042.L28SportProCampColumn), Me.dt740_042.L28SportProCampColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_042.L28SportProCampColumn), value, Me.dt740_042.L28SportProCampColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property L28SportProCamp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_042.L28SportProCampColumn), Me.dt740_042.L28SportProCampColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property L28SportPro() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_042.L28SportProColumn), Me.dt740_042.L28SportProColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_042.L28SportProColumn), value, Me.dt740_042.L28SportProColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property L28SportPro(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_042.L28SportProColumn), Me.dt740_042.L28SportProColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Third 0/1 flag column; a rejected value produces a message naming L29_SoggPrev and
        ''' nothing is written.
        ''' </summary>
        Public Property L29_SoggPrev() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_042.L29_SoggPrevColumn), Me.dt740_042.L29_SoggPrevColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' For example, 1 gives "1" and is stored, while 2 gives "2", which is absent from
                ' "0|1", so it is rejected.
                If "0|1".Contains(value.ToString) Then
                    Me.SetField(Me(Me.dt740_042.L29_SoggPrevColumn), value, Me.dt740_042.L29_SoggPrevColumn.ColumnName)
                Else
                    MsgBox("Il valore " & value.ToString & " non e' un valore ammesso nel combo associato alla colonna L29_SoggPrev della tabella 740_042")
                    Exit Property
                End If
            End Set
        End Property

        ''' <summary>
        ''' Long column with the usual read/write accessor and read-only flag overload.
        ''' </summary>
        Public Overloads Property L29SportDilCamp() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_042.L29SportDilCampColumn), Me.dt740_042.L29SportDilCampColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_042.L29SportDilCampColumn), value, Me.dt740_042.L29SportDilCampColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property L29SportDilCamp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_042.L29SportDilCampColumn), Me.dt740_042.L29SportDilCampColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property L29SportDil() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_042.L29SportDilColumn), Me.dt740_042.L29SportDilColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_042.L29SportDilColumn), value, Me.dt740_042.L29SportDilColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property L29SportDil(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_042.L29SportDilColumn), Me.dt740_042.L29SportDilColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The parameterless accessor passes False; the overload below passes the caller's flag to
        ''' GetFieldlong.
        ''' </summary>
        Public Overloads Property L30() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_042.L30Column), Me.dt740_042.L30Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_042.L30Column), value, Me.dt740_042.L30Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property L30(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_042.L30Column), Me.dt740_042.L30Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Short column with no allowed-value check in its setter, so any Short, including zero or
        ''' a negative number, is stored as given.
        ''' </summary>
        Public Property L31_Eta() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_042.L31_EtaColumn), Me.dt740_042.L31_EtaColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dt740_042.L31_EtaColumn), value, Me.dt740_042.L31_EtaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Long column following the standard pair of accessors.
        ''' </summary>
        Public Overloads Property L31Ded1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_042.L31Ded1Column), Me.dt740_042.L31Ded1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_042.L31Ded1Column), value, Me.dt740_042.L31Ded1Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property L31Ded1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_042.L31Ded1Column), Me.dt740_042.L31Ded1Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Declared without Overloads and with no Boolean read-only variant, so this is the only
        ''' accessor for this column. Reads always pass False to GetFieldlong.
        ''' </summary>
        Public Property L31Ded1_40() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_042.L31Ded1_40Column), Me.dt740_042.L31Ded1_40Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_042.L31Ded1_40Column), value, Me.dt740_042.L31Ded1_40Column.ColumnName)
            End Set
        End Property


    End Class

End Class
