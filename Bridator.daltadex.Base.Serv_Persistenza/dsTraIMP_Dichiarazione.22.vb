Imports Bridator.Framework.Base.Serv_DefBase
Partial Public Class dsTraIMP_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _IMP_072Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' The flag is typed Short, and the setter passes any Short through. This class does not
        ''' limit it to particular values.
        ''' </summary>
        Public Property FlagIrapVirtuale10() As Short
            Get
                ' The row is indexed by the DataColumn object, and that column's current
                ' ColumnName is read on every call. The two arguments therefore always refer to
                ' the same column, even if the name changes.
                Return Me.GetFieldShort(Me(Me.dtIMP_072.FlagIrapVirtuale10Column), Me.dtIMP_072.FlagIrapVirtuale10Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Me(column) calls the DataRow default Item property, the same indexer the other
                ' partial declaration of this row writes as Me.Item, so both forms reach the same
                ' cell.
                Me.SetField(Me(Me.dtIMP_072.FlagIrapVirtuale10Column), Value, Me.dtIMP_072.FlagIrapVirtuale10Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' With VarDimCod12 from the other partial declaration of _IMP_072Row, this amount
        ''' completes slot 12; both declarations compile into one class, so the code and the amount
        ''' are reached on the same row object.
        ''' </summary>
        Public Property VarDimVal12() As Long
            Get
                ' The third argument is fixed at False here. Callers that want the value read with
                ' the negative option use the overload that takes bolNegative.
                Return Me.GetFieldlong(Me(Me.dtIMP_072.VarDimVal12Column), Me.dtIMP_072.VarDimVal12Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The Long is handed to SetField as it is, with no sign or range check made in
                ' this class.
                Me.SetField(Me(Me.dtIMP_072.VarDimVal12Column), Value, Me.dtIMP_072.VarDimVal12Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload shares its name with the read-write property above and differs only by the
        ''' Boolean argument. It is read-only, so writes always go through the parameterless form.
        ''' Passing False gives the same result as the parameterless getter, which fixes that
        ''' argument at False.
        ''' </summary>
        Public ReadOnly Property VarDimVal12(ByVal bolNegative As Boolean) As Long
            Get
                ' bolNegative is forwarded unchanged to GetFieldlong, and how it affects the
                ' returned value is decided there.
                Return Me.GetFieldlong(Me(Me.dtIMP_072.VarDimVal12Column), Me.dtIMP_072.VarDimVal12Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' A code and an amount with the same number form a pair, but nothing in this class keeps
        ''' them in step. Each setter passes only its own column to SetField.
        ''' </summary>
        Public Property VarDimCod13() As String
            Get
                ' Codes are read through GetFieldString, so what comes back for a column with no
                ' value is decided by that helper.
                Return Me.GetFieldString(Me(Me.dtIMP_072.VarDimCod13Column), Me.dtIMP_072.VarDimCod13Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The String is handed to SetField as given, with no length or format check in
                ' this property, so any String, Nothing included, reaches SetField unchanged.
                Me.SetField(Me(Me.dtIMP_072.VarDimCod13Column), Value, Me.dtIMP_072.VarDimCod13Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Slots 13 through 22 each repeat one shape: a String code, a read-write Long amount, and
        ''' a read-only Long overload taking bolNegative, each bound to its own column object.
        ''' </summary>
        Public Property VarDimVal13() As Long
            Get
                ' With the flag fixed at False, reading row.VarDimVal13 and row.VarDimVal13(False)
                ' on the same row gives the same Long.
                Return Me.GetFieldlong(Me(Me.dtIMP_072.VarDimVal13Column), Me.dtIMP_072.VarDimVal13Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Assignment always goes through this parameterless form; for example
                ' row.VarDimVal13 = 150 passes 150 to SetField for VarDimVal13Column, and a later
                ' row.VarDimVal13 reads that cell back through GetFieldlong with the flag False.
                Me.SetField(Me(Me.dtIMP_072.VarDimVal13Column), Value, Me.dtIMP_072.VarDimVal13Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VB resolves the name by its arguments: row.VarDimVal13(True) lands here, while
        ''' row.VarDimVal13 without arguments uses the read-write form; assigning with an argument
        ''' does not compile because this overload has no setter.
        ''' </summary>
        Public ReadOnly Property VarDimVal13(ByVal bolNegative As Boolean) As Long
            Get
                ' Cell and column name are identical to the parameterless getter; only the third
                ' argument changes, so any difference between the two reads comes from
                ' GetFieldlong.
                Return Me.GetFieldlong(Me(Me.dtIMP_072.VarDimVal13Column), Me.dtIMP_072.VarDimVal13Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarDimCod14() As String
            Get
                ' The code comes back typed String; any conversion of the stored value to String
                ' is done by GetFieldString.
                Return Me.GetFieldString(Me(Me.dtIMP_072.VarDimCod14Column), Me.dtIMP_072.VarDimCod14Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIMP_072.VarDimCod14Column), Value, Me.dtIMP_072.VarDimCod14Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Long in VB is 64-bit, so Integer amounts assign without loss; a Double or Decimal
        ''' becomes a whole number once converted to Long, so fractional amounts cannot be kept in
        ''' this property.
        ''' </summary>
        Public Property VarDimVal14() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.VarDimVal14Column), Me.dtIMP_072.VarDimVal14Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The setter forwards Value unchanged; it neither reads the old amount nor
                ' compares against it, so assigning the same number again still calls SetField.
                Me.SetField(Me(Me.dtIMP_072.VarDimVal14Column), Value, Me.dtIMP_072.VarDimVal14Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarDimVal14(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.VarDimVal14Column), Me.dtIMP_072.VarDimVal14Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarDimCod15() As String
            Get
                ' Only this slot's cell and column name are passed to GetFieldString; no other
                ' slot's value takes part in the read.
                Return Me.GetFieldString(Me(Me.dtIMP_072.VarDimCod15Column), Me.dtIMP_072.VarDimCod15Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIMP_072.VarDimCod15Column), Value, Me.dtIMP_072.VarDimCod15Column.ColumnName)
            End Set
        End Property

        Public Property VarDimVal15() As Long
            Get
                ' Each access evaluates Me.dtIMP_072.VarDimVal15Column twice, once to index the
                ' cell and once for its ColumnName; the row caches no column object in a field of
                ' its own.
                Return Me.GetFieldlong(Me(Me.dtIMP_072.VarDimVal15Column), Me.dtIMP_072.VarDimVal15Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtIMP_072.VarDimVal15Column), Value, Me.dtIMP_072.VarDimVal15Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarDimVal15(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.VarDimVal15Column), Me.dtIMP_072.VarDimVal15Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarDimCod16() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_072.VarDimCod16Column), Me.dtIMP_072.VarDimCod16Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIMP_072.VarDimCod16Column), Value, Me.dtIMP_072.VarDimCod16Column.ColumnName)
            End Set
        End Property

        Public Property VarDimVal16() As Long
            Get
                ' The name passed is the column's ColumnName, which need not match the property
                ' name VarDimVal16, so code mapping property names to columns should go through
                ' the column object rather than the text.
                Return Me.GetFieldlong(Me(Me.dtIMP_072.VarDimVal16Column), Me.dtIMP_072.VarDimVal16Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtIMP_072.VarDimVal16Column), Value, Me.dtIMP_072.VarDimVal16Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Two properties share the name VarDimVal16, so a reflection lookup by name alone, such as
        ''' Type.GetProperty("VarDimVal16"), finds both and raises an ambiguity error; passing the
        ''' parameter types, none or one Boolean, picks the intended one.
        ''' </summary>
        Public ReadOnly Property VarDimVal16(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.VarDimVal16Column), Me.dtIMP_072.VarDimVal16Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarDimCod17() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_072.VarDimCod17Column), Me.dtIMP_072.VarDimCod17Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Setting a code leaves every other slot in the row as it was; no setter here
                ' clears or shifts neighbouring slots.
                Me.SetField(Me(Me.dtIMP_072.VarDimCod17Column), Value, Me.dtIMP_072.VarDimCod17Column.ColumnName)
            End Set
        End Property

        Public Property VarDimVal17() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.VarDimVal17Column), Me.dtIMP_072.VarDimVal17Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtIMP_072.VarDimVal17Column), Value, Me.dtIMP_072.VarDimVal17Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarDimVal17(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.VarDimVal17Column), Me.dtIMP_072.VarDimVal17Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarDimCod18() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_072.VarDimCod18Column), Me.dtIMP_072.VarDimCod18Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIMP_072.VarDimCod18Column), Value, Me.dtIMP_072.VarDimCod18Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Getter and setter index the same cell through VarDimVal18Column, so they always work on
        ''' one storage location for this slot.
        ''' </summary>
        Public Property VarDimVal18() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.VarDimVal18Column), Me.dtIMP_072.VarDimVal18Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtIMP_072.VarDimVal18Column), Value, Me.dtIMP_072.VarDimVal18Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarDimVal18(ByVal bolNegative As Boolean) As Long
            Get
                ' The flag is the only choice a caller makes here; this class has no slot-indexed
                ' accessor, so reading another slot's amount means calling that slot's own
                ' property by name.
                Return Me.GetFieldlong(Me(Me.dtIMP_072.VarDimVal18Column), Me.dtIMP_072.VarDimVal18Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarDimCod19() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_072.VarDimCod19Column), Me.dtIMP_072.VarDimCod19Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIMP_072.VarDimCod19Column), Value, Me.dtIMP_072.VarDimCod19Column.ColumnName)
            End Set
        End Property

        Public Property VarDimVal19() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.VarDimVal19Column), Me.dtIMP_072.VarDimVal19Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtIMP_072.VarDimVal19Column), Value, Me.dtIMP_072.VarDimVal19Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarDimVal19(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.VarDimVal19Column), Me.dtIMP_072.VarDimVal19Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarDimCod20() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_072.VarDimCod20Column), Me.dtIMP_072.VarDimCod20Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIMP_072.VarDimCod20Column), Value, Me.dtIMP_072.VarDimCod20Column.ColumnName)
            End Set
        End Property

        Public Property VarDimVal20() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.VarDimVal20Column), Me.dtIMP_072.VarDimVal20Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtIMP_072.VarDimVal20Column), Value, Me.dtIMP_072.VarDimVal20Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarDimVal20(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.VarDimVal20Column), Me.dtIMP_072.VarDimVal20Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarDimCod21() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_072.VarDimCod21Column), Me.dtIMP_072.VarDimCod21Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIMP_072.VarDimCod21Column), Value, Me.dtIMP_072.VarDimCod21Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Slot 21 is one of the full pairs; its code at VarDimCod21 and this amount are separate
        ''' cells that callers update one at a time.
        ''' </summary>
        Public Property VarDimVal21() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.VarDimVal21Column), Me.dtIMP_072.VarDimVal21Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtIMP_072.VarDimVal21Column), Value, Me.dtIMP_072.VarDimVal21Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarDimVal21(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.VarDimVal21Column), Me.dtIMP_072.VarDimVal21Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Slot 22 closes the unbroken run that starts at 13; no accessor numbered 23 exists in
        ''' this row, so the next member after this slot is VarDimCod24.
        ''' </summary>
        Public Property VarDimCod22() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_072.VarDimCod22Column), Me.dtIMP_072.VarDimCod22Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIMP_072.VarDimCod22Column), Value, Me.dtIMP_072.VarDimCod22Column.ColumnName)
            End Set
        End Property

        Public Property VarDimVal22() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.VarDimVal22Column), Me.dtIMP_072.VarDimVal22Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtIMP_072.VarDimVal22Column), Value, Me.dtIMP_072.VarDimVal22Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarDimVal22(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.VarDimVal22Column), Me.dtIMP_072.VarDimVal22Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The numbers are not contiguous, and not every number has both a code accessor and an
        ''' amount accessor. Code that builds these property names from a counter has to allow for
        ''' gaps.
        ''' </summary>
        Public Property VarDimCod24() As String
            Get
                ' Counting upward from 22 shows the gaps: 23 has no accessors, 24 has only this
                ' code, 25 has code and amount, 26 has none, 27 has both, and 28 has only a code,
                ' so a loop from 22 to 28 finds a full pair for just 22, 25 and 27.
                Return Me.GetFieldString(Me(Me.dtIMP_072.VarDimCod24Column), Me.dtIMP_072.VarDimCod24Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIMP_072.VarDimCod24Column), Value, Me.dtIMP_072.VarDimCod24Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Slot 25 returns to the full three-member shape used for 13 to 22, with its amount and
        ''' overload right below.
        ''' </summary>
        Public Property VarDimCod25() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_072.VarDimCod25Column), Me.dtIMP_072.VarDimCod25Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIMP_072.VarDimCod25Column), Value, Me.dtIMP_072.VarDimCod25Column.ColumnName)
            End Set
        End Property

        Public Property VarDimVal25() As Long
            Get
                ' With the flag fixed at False, a plain read of VarDimVal25 matches
                ' VarDimVal25(False), the same rule as every earlier slot.
                Return Me.GetFieldlong(Me(Me.dtIMP_072.VarDimVal25Column), Me.dtIMP_072.VarDimVal25Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtIMP_072.VarDimVal25Column), Value, Me.dtIMP_072.VarDimVal25Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarDimVal25(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.VarDimVal25Column), Me.dtIMP_072.VarDimVal25Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Nothing numbered 26 exists here, so this code follows slot 25 directly.
        ''' </summary>
        Public Property VarDimCod27() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_072.VarDimCod27Column), Me.dtIMP_072.VarDimCod27Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIMP_072.VarDimCod27Column), Value, Me.dtIMP_072.VarDimCod27Column.ColumnName)
            End Set
        End Property

        Public Property VarDimVal27() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.VarDimVal27Column), Me.dtIMP_072.VarDimVal27Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtIMP_072.VarDimVal27Column), Value, Me.dtIMP_072.VarDimVal27Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarDimVal27(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.VarDimVal27Column), Me.dtIMP_072.VarDimVal27Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Slot 28 ends the row's accessors with a code only; like slot 24 it has no VarDimVal28,
        ''' so an amount for this slot cannot be read or written through this class.
        ''' </summary>
        Public Property VarDimCod28() As String
            Get
                ' Like the other code getters, this returns whatever GetFieldString produces for
                ' VarDimCod28Column; no default is supplied here.
                Return Me.GetFieldString(Me(Me.dtIMP_072.VarDimCod28Column), Me.dtIMP_072.VarDimCod28Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIMP_072.VarDimCod28Column), Value, Me.dtIMP_072.VarDimCod28Column.ColumnName)
            End Set
        End Property

    End Class

End Class
