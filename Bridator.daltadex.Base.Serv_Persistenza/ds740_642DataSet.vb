' Gives typed access to the columns of one row type in this data set, built on three base-class
' helpers: reads go through GetFieldShort or GetFieldlong, and writes go through SetField. Each
' call passes the column's current cell value from Me.Item together with the column's name.
' Sixteen-bit fields have a single read-write property. Most sixty-four-bit fields pair a
' read-write property with a read-only overload that takes bolNegative and forwards it unchanged
' to GetFieldlong; the parameterless form passes False, so it reads exactly like the overload
' called with False. Only the two AltriDati setters check their input before storing it.
Partial Public Class ds740_642
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _740_642Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        'aggiunta manuale
        'fine aggiunta manuale

        Public Overloads ReadOnly Property L27Punto4CU_D(ByVal bolNegative As Boolean) As Int64
            Get
                ' This column has only the flag-taking reader; no setter or parameterless getter
                ' is declared beside it. The bolNegative argument is passed straight to
                ' GetFieldlong, so any effect it has on the result is decided there.
                Return Me.GetFieldlong(Me.Item(Me.dt740_642.L27Punto4CU_DColumn), Me.dt740_642.L27Punto4CU_DColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property L27_SoggPrev() As Int16
            Get
                ' GetFieldShort takes no sign flag, so sixteen-bit fields such as this one get no
                ' bolNegative overload.
                Return Me.GetFieldShort(Me.Item(Me.dt740_642.L27_SoggPrevColumn), Me.dt740_642.L27_SoggPrevColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                ' SetField receives three arguments in this order: the cell's current value, then
                ' the new value, then the column name. Every setter in this class uses the same
                ' order, so a change to SetField's contract touches all of them at once.
                Me.SetField(Me.Item(Me.dt740_642.L27_SoggPrevColumn), Value, Me.dt740_642.L27_SoggPrevColumn.ColumnName)
            End Set
        End Property


        Public Property L27AltriDati() As Int16
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt740_642.L27AltriDatiColumn), Me.dt740_642.L27AltriDatiColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                ' The check is a substring test against the literal "0|5", not a list lookup. An
                ' Int16 turns into digits with an optional minus sign, and the only such strings
                ' contained in "0|5" are "0" and "5". For example, 5 gives "5" and passes, while
                ' 50 gives "50" and is rejected because "50" does not occur in "0|5". Likewise -5
                ' gives "-5" and is rejected.
                If Not ("0|5").Contains(Value.ToString) Then
                    ' The dialog is modal and shows the rejected value. No exception is raised, so
                    ' code that sets this property in a loop will stop at each bad value until the
                    ' user closes the message.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna L27AltriDati della tabella 740_642", Value.ToString))
                    ' Leaving here skips SetField, so the column keeps whatever it held before.
                    ' The caller gets no return value or error and can only detect the rejection
                    ' by reading the property again.
                    Exit Property
                End If
                ' This line is reached only for 0 or 5, so those are the only values this setter
                ' can write into the column.
                Me.SetField(Me.Item(Me.dt740_642.L27AltriDatiColumn), Value, Me.dt740_642.L27AltriDatiColumn.ColumnName)
            End Set
        End Property


        Public Property CalcL27() As Int16

            Get
                ' Unlike L27AltriDati, this field has no allowed-value check: any Int16 passed to
                ' the setter below reaches SetField unchanged.
                Return Me.GetFieldShort(Me.Item(Me.dt740_642.CalcL27Column), Me.dt740_642.CalcL27Column.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                Me.SetField(Me.Item(Me.dt740_642.CalcL27Column), Value, Me.dt740_642.CalcL27Column.ColumnName)
            End Set
        End Property


        Public Property L27() As Int64

            Get
                ' False is passed explicitly here, so reading L27 gives the same result as reading
                ' L27(False) through the overload below.
                Return Me.GetFieldlong(Me.Item(Me.dt740_642.L27Column), Me.dt740_642.L27Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me.Item(Me.dt740_642.L27Column), Value, Me.dt740_642.L27Column.ColumnName)
            End Set
        End Property


        Public ReadOnly Property L27(ByVal bolNegative As Boolean) As Int64
            Get
                ' Read-only companion of L27: same column and helper, but the caller chooses the
                ' flag given to GetFieldlong. Writes must go through the parameterless property.
                Return Me.GetFieldlong(Me.Item(Me.dt740_642.L27Column), Me.dt740_642.L27Column.ColumnName, bolNegative)
            End Get
        End Property


        Public Property L27Bis() As Int64

            Get
                ' Same pattern as L27: the parameterless getter fixes the flag at False, and the
                ' overload further down lets the caller supply it.
                Return Me.GetFieldlong(Me.Item(Me.dt740_642.L27BisColumn), Me.dt740_642.L27BisColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me.Item(Me.dt740_642.L27BisColumn), Value, Me.dt740_642.L27BisColumn.ColumnName)
            End Set
        End Property


        Public ReadOnly Property L27Bis(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_642.L27BisColumn), Me.dt740_642.L27BisColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property L27BPunto4CU_C() As Int64

            Get
                ' The getter and setter address the same column object, so a value written here is
                ' read back by both forms of L27BPunto4CU_C.
                Return Me.GetFieldlong(Me.Item(Me.dt740_642.L27BPunto4CU_CColumn), Me.dt740_642.L27BPunto4CU_CColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me.Item(Me.dt740_642.L27BPunto4CU_CColumn), Value, Me.dt740_642.L27BPunto4CU_CColumn.ColumnName)
            End Set
        End Property


        Public ReadOnly Property L27BPunto4CU_C(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_642.L27BPunto4CU_CColumn), Me.dt740_642.L27BPunto4CU_CColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property L27BPunto4CU_D() As Int64

            Get
                ' Unlike L27Punto4CU_D, this column has both a writable parameterless property and
                ' the flag-taking reader.
                Return Me.GetFieldlong(Me.Item(Me.dt740_642.L27BPunto4CU_DColumn), Me.dt740_642.L27BPunto4CU_DColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me.Item(Me.dt740_642.L27BPunto4CU_DColumn), Value, Me.dt740_642.L27BPunto4CU_DColumn.ColumnName)
            End Set
        End Property


        Public ReadOnly Property L27BPunto4CU_D(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_642.L27BPunto4CU_DColumn), Me.dt740_642.L27BPunto4CU_DColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property L27B_SoggPrev() As Int16
            Get
                ' Sixteen-bit read with no sign flag, matching L27_SoggPrev. The setter stores any
                ' Int16 without checking it.
                Return Me.GetFieldShort(Me.Item(Me.dt740_642.L27B_SoggPrevColumn), Me.dt740_642.L27B_SoggPrevColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                Me.SetField(Me.Item(Me.dt740_642.L27B_SoggPrevColumn), Value, Me.dt740_642.L27B_SoggPrevColumn.ColumnName)
            End Set
        End Property


        Public Property L27BAltriDati() As Int16
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt740_642.L27BAltriDatiColumn), Me.dt740_642.L27BAltriDatiColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                ' This is the same substring test as in L27AltriDati, so only 0 and 5 pass; for
                ' instance, 3 gives "3", which is not in "0|5". If the allowed set changes, both
                ' setters must be edited, since each carries its own literal and its own message.
                If Not ("0|5").Contains(Value.ToString) Then
                    ' The message names L27BAltriDati, so the user can tell which of the two
                    ' validated columns refused the value.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna L27BAltriDati della tabella 740_642", Value.ToString))
                    Exit Property
                End If
                ' A rejected value never gets here, and the column keeps its previous content.
                Me.SetField(Me.Item(Me.dt740_642.L27BAltriDatiColumn), Value, Me.dt740_642.L27BAltriDatiColumn.ColumnName)
            End Set
        End Property


        Public Property CalcL27B() As Int16

            Get
                Return Me.GetFieldShort(Me.Item(Me.dt740_642.CalcL27BColumn), Me.dt740_642.CalcL27BColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                ' No range check is made, so any Int16 is stored, including negative values.
                Me.SetField(Me.Item(Me.dt740_642.CalcL27BColumn), Value, Me.dt740_642.CalcL27BColumn.ColumnName)
            End Set
        End Property


        Public Property L27B() As Int64

            Get
                ' False is fixed here, as with every other parameterless sixty-four-bit getter in
                ' this class.
                Return Me.GetFieldlong(Me.Item(Me.dt740_642.L27BColumn), Me.dt740_642.L27BColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me.Item(Me.dt740_642.L27BColumn), Value, Me.dt740_642.L27BColumn.ColumnName)
            End Set
        End Property


        Public ReadOnly Property L27B(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_642.L27BColumn), Me.dt740_642.L27BColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property L27BBis() As Int64

            Get
                ' Reads and writes share one column reference, so renaming L27BBisColumn affects
                ' the getter, the setter and the overload below together.
                Return Me.GetFieldlong(Me.Item(Me.dt740_642.L27BBisColumn), Me.dt740_642.L27BBisColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me.Item(Me.dt740_642.L27BBisColumn), Value, Me.dt740_642.L27BBisColumn.ColumnName)
            End Set
        End Property


        Public ReadOnly Property L27BBis(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_642.L27BBisColumn), Me.dt740_642.L27BBisColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property L28SportProCamp() As Int64

            Get
                ' This is the writable form of the field; the overload below is read-only and
                ' differs only in the flag it forwards.
                Return Me.GetFieldlong(Me.Item(Me.dt740_642.L28SportProCampColumn), Me.dt740_642.L28SportProCampColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me.Item(Me.dt740_642.L28SportProCampColumn), Value, Me.dt740_642.L28SportProCampColumn.ColumnName)
            End Set
        End Property


        Public ReadOnly Property L28SportProCamp(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_642.L28SportProCampColumn), Me.dt740_642.L28SportProCampColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property L28SportPro() As Int64

            Get
                ' Mirrors L28SportProCamp on its own column, with the same getter, setter and
                ' overload layout.
                Return Me.GetFieldlong(Me.Item(Me.dt740_642.L28SportProColumn), Me.dt740_642.L28SportProColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me.Item(Me.dt740_642.L28SportProColumn), Value, Me.dt740_642.L28SportProColumn.ColumnName)
            End Set
        End Property


        Public ReadOnly Property L28SportPro(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_642.L28SportProColumn), Me.dt740_642.L28SportProColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property L29_SoggPrev() As Int16
            Get
                ' Sixteen-bit field with no validation, unlike the AltriDati setters, so any Int16
                ' is accepted.
                Return Me.GetFieldShort(Me.Item(Me.dt740_642.L29_SoggPrevColumn), Me.dt740_642.L29_SoggPrevColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                Me.SetField(Me.Item(Me.dt740_642.L29_SoggPrevColumn), Value, Me.dt740_642.L29_SoggPrevColumn.ColumnName)
            End Set
        End Property


        Public Property L29SportDilCamp() As Int64

            Get
                ' The flag is fixed at False here; callers that need the other reading use the
                ' overload that takes bolNegative.
                Return Me.GetFieldlong(Me.Item(Me.dt740_642.L29SportDilCampColumn), Me.dt740_642.L29SportDilCampColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me.Item(Me.dt740_642.L29SportDilCampColumn), Value, Me.dt740_642.L29SportDilCampColumn.ColumnName)
            End Set
        End Property


        Public ReadOnly Property L29SportDilCamp(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_642.L29SportDilCampColumn), Me.dt740_642.L29SportDilCampColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property L29SportDil() As Int64

            Get
                ' Same layout as L29SportDilCamp but bound to its own column; neither setter
                ' checks its value.
                Return Me.GetFieldlong(Me.Item(Me.dt740_642.L29SportDilColumn), Me.dt740_642.L29SportDilColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me.Item(Me.dt740_642.L29SportDilColumn), Value, Me.dt740_642.L29SportDilColumn.ColumnName)
            End Set
        End Property


        Public ReadOnly Property L29SportDil(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_642.L29SportDilColumn), Me.dt740_642.L29SportDilColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property L30() As Int64

            Get
                ' L30 follows the standard sixty-four-bit layout: a read-write property that
                ' passes False, plus a flag-taking reader.
                Return Me.GetFieldlong(Me.Item(Me.dt740_642.L30Column), Me.dt740_642.L30Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me.Item(Me.dt740_642.L30Column), Value, Me.dt740_642.L30Column.ColumnName)
            End Set
        End Property


        Public ReadOnly Property L30(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_642.L30Column), Me.dt740_642.L30Column.ColumnName, bolNegative)
            End Get
        End Property


        Public Property L31_Eta() As Int16
            Get
                ' This is a sixteen-bit read. The setter applies no range check, so negative or
                ' very large Int16 values are stored as given.
                Return Me.GetFieldShort(Me.Item(Me.dt740_642.L31_EtaColumn), Me.dt740_642.L31_EtaColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                Me.SetField(Me.Item(Me.dt740_642.L31_EtaColumn), Value, Me.dt740_642.L31_EtaColumn.ColumnName)
            End Set
        End Property


        Public Property L31Ded1() As Int64

            Get
                ' L31Ded1, L31Ded1_40, L31Ded2 and L31 each bind to their own column. No property
                ' computes one from another, so keeping them consistent is up to the callers.
                Return Me.GetFieldlong(Me.Item(Me.dt740_642.L31Ded1Column), Me.dt740_642.L31Ded1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me.Item(Me.dt740_642.L31Ded1Column), Value, Me.dt740_642.L31Ded1Column.ColumnName)
            End Set
        End Property


        Public ReadOnly Property L31Ded1(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_642.L31Ded1Column), Me.dt740_642.L31Ded1Column.ColumnName, bolNegative)
            End Get
        End Property


        Public Property L31Ded1_40() As Int64

            Get
                ' The getter and setter use the L31Ded1_40 column, not L31Ded1, so a value written
                ' to one field never shows up in the other.
                Return Me.GetFieldlong(Me.Item(Me.dt740_642.L31Ded1_40Column), Me.dt740_642.L31Ded1_40Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me.Item(Me.dt740_642.L31Ded1_40Column), Value, Me.dt740_642.L31Ded1_40Column.ColumnName)
            End Set
        End Property


        Public ReadOnly Property L31Ded1_40(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_642.L31Ded1_40Column), Me.dt740_642.L31Ded1_40Column.ColumnName, bolNegative)
            End Get
        End Property


        Public Property L31Ded2() As Int64

            Get
                ' Standard sixty-four-bit read, with the flag fixed at False.
                Return Me.GetFieldlong(Me.Item(Me.dt740_642.L31Ded2Column), Me.dt740_642.L31Ded2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me.Item(Me.dt740_642.L31Ded2Column), Value, Me.dt740_642.L31Ded2Column.ColumnName)
            End Set
        End Property


        Public ReadOnly Property L31Ded2(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_642.L31Ded2Column), Me.dt740_642.L31Ded2Column.ColumnName, bolNegative)
            End Get
        End Property


        Public Property L31() As Int64

            Get
                ' Reading L31 gives the same result as L31(False) from the overload below.
                Return Me.GetFieldlong(Me.Item(Me.dt740_642.L31Column), Me.dt740_642.L31Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me.Item(Me.dt740_642.L31Column), Value, Me.dt740_642.L31Column.ColumnName)
            End Set
        End Property


        Public ReadOnly Property L31(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_642.L31Column), Me.dt740_642.L31Column.ColumnName, bolNegative)
            End Get
        End Property


        Public Property L32() As Int64

            Get
                ' The setter below writes the Int64 through SetField unchanged; no sign handling
                ' happens on the write path.
                Return Me.GetFieldlong(Me.Item(Me.dt740_642.L32Column), Me.dt740_642.L32Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me.Item(Me.dt740_642.L32Column), Value, Me.dt740_642.L32Column.ColumnName)
            End Set
        End Property


        Public ReadOnly Property L32(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_642.L32Column), Me.dt740_642.L32Column.ColumnName, bolNegative)
            End Get
        End Property


        Public Property L33CURitenute() As Int64

            Get
                ' This is the last field pair of the row class, built the same way as the others:
                ' a writable property that passes False, plus a reader that takes the flag.
                Return Me.GetFieldlong(Me.Item(Me.dt740_642.L33CURitenuteColumn), Me.dt740_642.L33CURitenuteColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me.Item(Me.dt740_642.L33CURitenuteColumn), Value, Me.dt740_642.L33CURitenuteColumn.ColumnName)
            End Set
        End Property


        Public ReadOnly Property L33CURitenute(ByVal bolNegative As Boolean) As Int64
            Get
                ' bolNegative is forwarded unchanged, so this overload returns whatever
                ' GetFieldlong yields for the chosen flag on the L33CURitenute column.
                Return Me.GetFieldlong(Me.Item(Me.dt740_642.L33CURitenuteColumn), Me.dt740_642.L33CURitenuteColumn.ColumnName, bolNegative)
            End Get
        End Property


    End Class


End Class
