Partial Public Class ds740_155
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase


    Partial Public Class _740_155Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' This overload is read-only, so nothing can be assigned through it. Values for this
        ''' column are written only by a parameterless property of the same name.
        ''' </summary>
        Public ReadOnly Property C_Cos15_07(ByVal bolNegative As Boolean) As Decimal
            Get
                ' The same column object supplies both the cell and its name. If the column is
                ' changed, change both arguments together, or the helper gets the value of one
                ' column and the name of another.
                Return GetFieldDec(Me(dt740_155.C_Cos15_07Column), dt740_155.C_Cos15_07Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Each amount repeats one shape: a read-write property whose getter always passes False
        ''' for bolNegative, plus a read-only overload that takes bolNegative from the caller.
        ''' </summary>
        Public Property C_Spe15_07() As Decimal
            Get
                ' The flag is fixed at False here, so C_Spe15_07 and C_Spe15_07(False) return the
                ' same value. A caller that needs the other form must use the overload.
                Return GetFieldDec(Me(dt740_155.C_Spe15_07Column), dt740_155.C_Spe15_07Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' Writes for every amount go through the base SetField with the column name. None
                ' of the Boolean overloads has a setter, so this is the only write path for this
                ' column.
                SetField(Me(dt740_155.C_Spe15_07Column), Value, dt740_155.C_Spe15_07Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VB tells this apart from the parameterless C_Spe15_07 only by the Boolean argument.
        ''' Removing the argument at a call site quietly switches to the getter that always passes
        ''' False.
        ''' </summary>
        Public ReadOnly Property C_Spe15_07(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.C_Spe15_07Column), dt740_155.C_Spe15_07Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C_Ded15_07() As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.C_Ded15_07Column), dt740_155.C_Ded15_07Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' SetField takes its arguments in a different order from GetFieldDec: the current
                ' cell comes first, the new Value second and the column name last. GetFieldDec
                ' instead takes the cell, the name and then the flag. When a setter is edited,
                ' keep Value in the middle position.
                SetField(Me(dt740_155.C_Ded15_07Column), Value, dt740_155.C_Ded15_07Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Since this overload is ReadOnly, a line such as row.C_Ded15_07(True) = 5D does not
        ''' compile. The write has to be row.C_Ded15_07 = 5D, which runs the setter just above with
        ''' Value 5D.
        ''' </summary>
        Public ReadOnly Property C_Ded15_07(ByVal bolNegative As Boolean) As Decimal
            Get
                ' This is the same cell and the same column name that the parameterless C_Ded15_07
                ' reads. The only difference is that the caller's flag reaches GetFieldDec in
                ' place of a fixed False.
                Return GetFieldDec(Me(dt740_155.C_Ded15_07Column), dt740_155.C_Ded15_07Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Within each numbered group the columns run Cos, Spe, Ded and Res in that order, and Res
        ''' closes the group. The _07 suffix has groups 15 and 25 in this class.
        ''' </summary>
        Public Property C_Res15_07() As Decimal
            Get
                ' Every read looks up the column from dt740_155 twice, once for the indexer and
                ' once for ColumnName. The row keeps no copy of the amount between calls, so each
                ' read goes back to the cell.
                Return GetFieldDec(Me(dt740_155.C_Res15_07Column), dt740_155.C_Res15_07Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' After a write, C_Res15_07 reads the cell back through GetFieldDec with False,
                ' and C_Res15_07(flag) reads it with the caller's flag. The stored value and the
                ' two read forms can differ only through what GetFieldDec does with its arguments.
                SetField(Me(dt740_155.C_Res15_07Column), Value, dt740_155.C_Res15_07Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C_Res15_07(ByVal bolNegative As Boolean) As Decimal
            Get
                ' The flag comes from the caller, for example C_Res15_07(isNegative). Which form
                ' is used is then decided at run time, while the parameterless getter has False
                ' fixed when it is compiled.
                Return GetFieldDec(Me(dt740_155.C_Res15_07Column), dt740_155.C_Res15_07Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The next group has the same shape with its own columns. When a group is added or copied,
        ''' point both the Me(...) index and the ColumnName at that group's column, since a leftover
        ''' from the copied group still compiles.
        ''' </summary>
        Public Property C_Cos25_07() As Decimal
            Get
                ' Code that compares C_Cos25_07 with C_Cos25_07(True) is comparing two GetFieldDec
                ' calls on the same cell and name. The two calls differ only in the third
                ' argument.
                Return GetFieldDec(Me(dt740_155.C_Cos25_07Column), dt740_155.C_Cos25_07Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' Value arrives as a Decimal and is handed to SetField unchanged. The row applies
                ' no rounding, scaling or sign change of its own before the call.
                SetField(Me(dt740_155.C_Cos25_07Column), Value, dt740_155.C_Cos25_07Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Callers pick this overload only by supplying a Boolean argument. Because it has no
        ''' setter, it cannot be the target of an assignment, and any write must go through the
        ''' parameterless C_Cos25_07.
        ''' </summary>
        Public ReadOnly Property C_Cos25_07(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.C_Cos25_07Column), dt740_155.C_Cos25_07Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C_Spe25_07() As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.C_Spe25_07Column), dt740_155.C_Spe25_07Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' Me(...) is evaluated as the first argument before SetField is entered, so the
                ' row's indexer is read for this column before any write happens. If that indexer
                ' throws for this column, SetField is never called and the cell keeps its old
                ' value.
                SetField(Me(dt740_155.C_Spe25_07Column), Value, dt740_155.C_Spe25_07Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C_Spe25_07(ByVal bolNegative As Boolean) As Decimal
            Get
                ' This mirrors the _15 Spe overload, and only the column taken from dt740_155
                ' changes. Keep the property name, the indexed column and the ColumnName on the
                ' same stem, C_Spe25_07.
                Return GetFieldDec(Me(dt740_155.C_Spe25_07Column), dt740_155.C_Spe25_07Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C_Ded25_07() As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.C_Ded25_07Column), dt740_155.C_Ded25_07Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' This writes only to the C_Ded25_07 cell. None of the setters in this class reads
                ' or updates any other column, so the class itself keeps no sum or cross-column
                ' rule between the amounts.
                SetField(Me(dt740_155.C_Ded25_07Column), Value, dt740_155.C_Ded25_07Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C_Ded25_07(ByVal bolNegative As Boolean) As Decimal
            Get
                ' The overload pairs with the read-write C_Ded25_07 above. For example,
                ' C_Ded25_07(False) makes the same GetFieldDec call as C_Ded25_07.
                Return GetFieldDec(Me(dt740_155.C_Ded25_07Column), dt740_155.C_Ded25_07Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C_Res25_07() As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.C_Res25_07Column), dt740_155.C_Res25_07Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' The Res setter works like the others. The current cell, the new Decimal and the
                ' column name go to SetField, and no other state of the row is touched here.
                SetField(Me(dt740_155.C_Res25_07Column), Value, dt740_155.C_Res25_07Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C_Res25_07(ByVal bolNegative As Boolean) As Decimal
            Get
                ' This is the last member of the _07 groups. After it, the pattern continues with
                ' the _08 columns.
                Return GetFieldDec(Me(dt740_155.C_Res25_07Column), dt740_155.C_Res25_07Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The _08 groups keep the same pairing of read-write property and read-only Boolean
        ''' overload. Only the column looked up from dt740_155 differs.
        ''' </summary>
        Public Property C_Cos5_08() As Decimal
            Get
                ' Among the _08 amounts, the 5, 11 and 15 groups each have Cos, Spe, Ded and Res
                ' in that order. The 25 group here has Cos, Spe and Ded.
                Return GetFieldDec(Me(dt740_155.C_Cos5_08Column), dt740_155.C_Cos5_08Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt740_155.C_Cos5_08Column), Value, dt740_155.C_Cos5_08Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C_Cos5_08(ByVal bolNegative As Boolean) As Decimal
            Get
                ' This is the flagged read for C_Cos5_08. It takes the same three-argument form as
                ' every other overload in the class, with the caller's Boolean as the last
                ' argument.
                Return GetFieldDec(Me(dt740_155.C_Cos5_08Column), dt740_155.C_Cos5_08Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C_Spe5_08() As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.C_Spe5_08Column), dt740_155.C_Spe5_08Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt740_155.C_Spe5_08Column), Value, dt740_155.C_Spe5_08Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C_Spe5_08(ByVal bolNegative As Boolean) As Decimal
            Get
                ' The caller's flag is passed straight through. C_Spe5_08(False) is therefore the
                ' same call as the getter of C_Spe5_08.
                Return GetFieldDec(Me(dt740_155.C_Spe5_08Column), dt740_155.C_Spe5_08Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C_Ded5_08() As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.C_Ded5_08Column), dt740_155.C_Ded5_08Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt740_155.C_Ded5_08Column), Value, dt740_155.C_Ded5_08Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C_Ded5_08(ByVal bolNegative As Boolean) As Decimal
            Get
                ' A call such as C_Ded5_08(True) reads the C_Ded5_08 cell and name and passes
                ' True. The same cell could instead be read with False through the parameterless
                ' property.
                Return GetFieldDec(Me(dt740_155.C_Ded5_08Column), dt740_155.C_Ded5_08Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C_Res5_08() As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.C_Res5_08Column), dt740_155.C_Res5_08Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' The write path for C_Res5_08 is the same one every setter here uses: SetField
                ' with the cell, the value and the column name.
                SetField(Me(dt740_155.C_Res5_08Column), Value, dt740_155.C_Res5_08Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C_Res5_08(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.C_Res5_08Column), dt740_155.C_Res5_08Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C_Cos11_08() As Decimal
            Get
                ' This opens the 11 group of _08. As with the other getters, the read is fixed at
                ' False and goes to the C_Cos11_08 column only.
                Return GetFieldDec(Me(dt740_155.C_Cos11_08Column), dt740_155.C_Cos11_08Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt740_155.C_Cos11_08Column), Value, dt740_155.C_Cos11_08Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C_Cos11_08(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.C_Cos11_08Column), dt740_155.C_Cos11_08Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C_Spe11_08() As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.C_Spe11_08Column), dt740_155.C_Spe11_08Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt740_155.C_Spe11_08Column), Value, dt740_155.C_Spe11_08Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C_Spe11_08(ByVal bolNegative As Boolean) As Decimal
            Get
                ' Each argument refers to C_Spe11_08Column. A mismatch, such as the indexer on one
                ' column and the name from another, would still compile and would hand GetFieldDec
                ' a value and a name that do not belong together.
                Return GetFieldDec(Me(dt740_155.C_Spe11_08Column), dt740_155.C_Spe11_08Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C_Ded11_08() As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.C_Ded11_08Column), dt740_155.C_Ded11_08Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' This writes the C_Ded11_08 cell. Reading it back through either C_Ded11_08 form
                ' goes through GetFieldDec, not through the stored value directly.
                SetField(Me(dt740_155.C_Ded11_08Column), Value, dt740_155.C_Ded11_08Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C_Ded11_08(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.C_Ded11_08Column), dt740_155.C_Ded11_08Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C_Res11_08() As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.C_Res11_08Column), dt740_155.C_Res11_08Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt740_155.C_Res11_08Column), Value, dt740_155.C_Res11_08Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C_Res11_08(ByVal bolNegative As Boolean) As Decimal
            Get
                ' This overload ends the 11 group. The 15 group that follows repeats the same four
                ' column stems with the _08 suffix.
                Return GetFieldDec(Me(dt740_155.C_Res11_08Column), dt740_155.C_Res11_08Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C_Cos15_08() As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.C_Cos15_08Column), dt740_155.C_Cos15_08Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt740_155.C_Cos15_08Column), Value, dt740_155.C_Cos15_08Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C_Cos15_08(ByVal bolNegative As Boolean) As Decimal
            Get
                ' The flag is forwarded as given, so True and False calls read the same C_Cos15_08
                ' cell. The two calls differ only in the argument passed to GetFieldDec.
                Return GetFieldDec(Me(dt740_155.C_Cos15_08Column), dt740_155.C_Cos15_08Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C_Spe15_08() As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.C_Spe15_08Column), dt740_155.C_Spe15_08Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt740_155.C_Spe15_08Column), Value, dt740_155.C_Spe15_08Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C_Spe15_08(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.C_Spe15_08Column), dt740_155.C_Spe15_08Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C_Ded15_08() As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.C_Ded15_08Column), dt740_155.C_Ded15_08Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' Value goes to SetField unchanged. A maintainer who wants a sign or range rule on
                ' this column would have to add it here, because the row does not apply one today.
                SetField(Me(dt740_155.C_Ded15_08Column), Value, dt740_155.C_Ded15_08Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C_Ded15_08(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.C_Ded15_08Column), dt740_155.C_Ded15_08Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C_Res15_08() As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.C_Res15_08Column), dt740_155.C_Res15_08Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt740_155.C_Res15_08Column), Value, dt740_155.C_Res15_08Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C_Res15_08(ByVal bolNegative As Boolean) As Decimal
            Get
                ' This is the last flagged read of the 15 group. It reads the C_Res15_08 cell with
                ' the caller's Boolean.
                Return GetFieldDec(Me(dt740_155.C_Res15_08Column), dt740_155.C_Res15_08Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C_Cos25_08() As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.C_Cos25_08Column), dt740_155.C_Cos25_08Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt740_155.C_Cos25_08Column), Value, dt740_155.C_Cos25_08Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C_Cos25_08(ByVal bolNegative As Boolean) As Decimal
            Get
                ' Callers choose this form by passing a Boolean. The parameterless C_Cos25_08
                ' reads the same cell with the flag fixed at False.
                Return GetFieldDec(Me(dt740_155.C_Cos25_08Column), dt740_155.C_Cos25_08Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C_Spe25_08() As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.C_Spe25_08Column), dt740_155.C_Spe25_08Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt740_155.C_Spe25_08Column), Value, dt740_155.C_Spe25_08Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C_Spe25_08(ByVal bolNegative As Boolean) As Decimal
            Get
                ' This is the flagged read for C_Spe25_08. Like the other overloads, it has no
                ' setter, so C_Spe25_08 without the argument is the only way to assign this
                ' column.
                Return GetFieldDec(Me(dt740_155.C_Spe25_08Column), dt740_155.C_Spe25_08Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The setter stores whatever sign it is given. The bolNegative flag only affects reads
        ''' through GetFieldDec, and the getter here passes False.
        ''' </summary>
        Public Property C_Ded25_08() As Decimal
            Get
                ' The C_Ded25_08 cell and name are looked up from dt740_155 afresh on each read,
                ' as in every getter in this class.
                Return GetFieldDec(Me(dt740_155.C_Ded25_08Column), dt740_155.C_Ded25_08Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' This is the last amount property in this part of the class. A column added after
                ' it needs the getter and setter both pointing at its own column, plus a ReadOnly
                ' Boolean overload if a flagged read is wanted.
                SetField(Me(dt740_155.C_Ded25_08Column), Value, dt740_155.C_Ded25_08Column.ColumnName)
            End Set
        End Property
    End Class
End Class
