Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_116
    Inherits DataSetBase

      Partial Public Class _740_116Row
        Inherits DataRowBase

        ''' <summary>
        ''' This column can only be read, and only in this signed form: this class has no
        ''' parameterless getter and no setter for it. The flag goes to GetFieldlong unchanged, so
        ''' the sign handling is decided there.
        ''' </summary>
        Public ReadOnly Property R2QuotaComp(ByVal bolNegative As Boolean) As Long
            Get
                ' Item returns DBNull.Value, not Nothing, for an empty cell, so GetFieldlong
                ' receives DBNull for an unset amount. On a deleted row, Item throws
                ' DeletedRowInaccessibleException before the helper runs.
                Return GetFieldlong(Me.Item(dt740_116.R2QuotaCompColumn), dt740_116.R2QuotaCompColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The period, type and decade fields are plain strings with no format or length check in
        ''' this class. Any such rule is left to SetField on write and GetFieldString on read.
        ''' </summary>
        Public Property R2PerDal() As String
            Get
                ' The column object and its ColumnName are passed separately, and they must name
                ' the same column in every accessor. The compiler would not catch a mismatch left
                ' after copying one of these blocks.
                Return GetFieldString(Me.Item(dt740_116.R2PerDalColumn), dt740_116.R2PerDalColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The first argument is the cell's current value, read before the write. The new
                ' value and the column name follow it, and the same order is used by every setter
                ' in this row.
                SetField(Me.Item(dt740_116.R2PerDalColumn), value, dt740_116.R2PerDalColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' R2PerAl and R2PerDal are separate cells. Setting one never touches the other, so any
        ''' rule that links the two values has to be kept by the caller.
        ''' </summary>
        Public Property R2PerAl() As String
            Get
                ' GetFieldString receives the raw cell object, which is DBNull.Value for an unset
                ' cell. The String returned for an empty cell is therefore decided inside that
                ' helper, not in this getter.
                Return GetFieldString(Me.Item(dt740_116.R2PerAlColumn), dt740_116.R2PerAlColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Because Me.Item is read before SetField is called, this setter fails the same
                ' way as the getter on a deleted row. The DeletedRowInaccessibleException is
                ' raised first, so SetField never runs and no write happens.
                SetField(Me.Item(dt740_116.R2PerAlColumn), value, dt740_116.R2PerAlColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' R2NoAnz is stored as text like the period fields, so a value such as "0012" keeps its
        ''' leading zeros. Comparing or summing it numerically needs an explicit conversion by the
        ''' caller.
        ''' </summary>
        Public Property R2NoAnz() As String
            Get
                ' The same raw-cell-plus-name pair as every other getter goes to GetFieldString,
                ' so an unset R2NoAnz cell reaches the helper as DBNull.Value just like the period
                ' fields.
                Return GetFieldString(Me.Item(dt740_116.R2NoAnzColumn), dt740_116.R2NoAnzColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Assigning Nothing passes Nothing straight to SetField. Whether the cell then
                ' holds DBNull or an empty string is decided there, not in this setter.
                SetField(Me.Item(dt740_116.R2NoAnzColumn), value, dt740_116.R2NoAnzColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' R2Tipo has no list of allowed values in this class. Any string, including an empty one,
        ''' is forwarded on write and returned through GetFieldString on read.
        ''' </summary>
        Public Property R2Tipo() As String
            Get
                Return GetFieldString(Me.Item(dt740_116.R2TipoColumn), dt740_116.R2TipoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Every setter reads Me.Item with a column object before writing. A column object
                ' that does not belong to this row's table makes that read throw an
                ' ArgumentException before SetField is reached.
                SetField(Me.Item(dt740_116.R2TipoColumn), value, dt740_116.R2TipoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' R2DecDal and R2DecAl follow the same shape as the period pair above. They are two
        ''' unlinked string cells, read through GetFieldString and written through SetField.
        ''' </summary>
        Public Property R2DecDal() As String
            Get
                ' Only the getter's result depends on GetFieldString. The row itself keeps
                ' whatever was last stored, so two reads with no write between them pass the
                ' helper the same cell value.
                Return GetFieldString(Me.Item(dt740_116.R2DecDalColumn), dt740_116.R2DecDalColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me.Item(dt740_116.R2DecDalColumn), value, dt740_116.R2DecDalColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The decade fields can be set in either order. Neither setter reads or checks the other
        ''' cell, so a partly filled range is a valid state for this row.
        ''' </summary>
        Public Property R2DecAl() As String
            Get
                Return GetFieldString(Me.Item(dt740_116.R2DecAlColumn), dt740_116.R2DecAlColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Adding a column by copying this block means changing the column name in three
                ' places per accessor. Here the getter and setter both use R2DecAlColumn for the
                ' cell and for the name.
                SetField(Me.Item(dt740_116.R2DecAlColumn), value, dt740_116.R2DecAlColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Each amount column has two properties with the same name, told apart by their parameter
        ''' lists. The parameterless one reads and writes, and the one taking bolNegative only
        ''' reads.
        ''' </summary>
        Public Property R2ImpCol10() As Long
            Get
                ' The flag is fixed to False, so this getter must return the same result as
                ' R2ImpCol10(False). The same holds for every other amount column below.
                Return GetFieldlong(Me.Item(dt740_116.R2ImpCol10Column), dt740_116.R2ImpCol10Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The setter takes no sign flag and passes the Long to SetField as given. Sign
                ' handling exists only on the read side.
                SetField(Me.Item(dt740_116.R2ImpCol10Column), value, dt740_116.R2ImpCol10Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Callers pick the sign handling on each read. This overload is ReadOnly, so any
        ''' assignment has to go through the parameterless R2ImpCol10.
        ''' </summary>
        Public ReadOnly Property R2ImpCol10(ByVal bolNegative As Boolean) As Long
            Get
                ' Both overloads share the name, so R2ImpCol10(True) in an expression binds to
                ' this ReadOnly form. An assignment like R2ImpCol10 = 5 binds to the parameterless
                ' read-write form.
                Return GetFieldlong(Me.Item(dt740_116.R2ImpCol10Column), dt740_116.R2ImpCol10Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' R2ImpCol11 repeats the R2ImpCol10 pair: a read-write parameterless Long plus a ReadOnly
        ''' overload taking bolNegative. Both read the same cell.
        ''' </summary>
        Public Property R2ImpCol11() As Long
            Get
                Return GetFieldlong(Me.Item(dt740_116.R2ImpCol11Column), dt740_116.R2ImpCol11Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' value is a 64-bit Long. A caller holding a Decimal or Double must convert it,
                ' and Visual Basic's conversion to Long rounds halves to even, so CLng(12.5) gives
                ' 12 and CLng(13.5) gives 14.
                SetField(Me.Item(dt740_116.R2ImpCol11Column), value, dt740_116.R2ImpCol11Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' R2ImpCol11 and R2ImpCol11(False) always reach GetFieldlong with the same three
        ''' arguments. Only a True flag can make their results differ.
        ''' </summary>
        Public ReadOnly Property R2ImpCol11(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt740_116.R2ImpCol11Column), dt740_116.R2ImpCol11Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' After R2ImpCol12 = -300, both R2ImpCol12 and R2ImpCol12(True) read that same cell. Any
        ''' difference between their results comes from how GetFieldlong uses the flag.
        ''' </summary>
        Public Property R2ImpCol12() As Long
            Get
                Return GetFieldlong(Me.Item(dt740_116.R2ImpCol12Column), dt740_116.R2ImpCol12Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(dt740_116.R2ImpCol12Column), value, dt740_116.R2ImpCol12Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The flag is a property parameter, so it is evaluated fresh on each read and is not
        ''' stored on the row. Reading with True does not change what a later plain read returns.
        ''' </summary>
        Public ReadOnly Property R2ImpCol12(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt740_116.R2ImpCol12Column), dt740_116.R2ImpCol12Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The numbered amount columns are independent cells. None of these properties derives one
        ''' column from another, so totals or cross-column checks are not maintained here.
        ''' </summary>
        Public Property R2ImpCol13() As Long
            Get
                Return GetFieldlong(Me.Item(dt740_116.R2ImpCol13Column), dt740_116.R2ImpCol13Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(dt740_116.R2ImpCol13Column), value, dt740_116.R2ImpCol13Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Renaming R2ImpCol13 means changing both overloads together. Otherwise callers using the
        ''' flagged form and the plain form would bind to different names for the same cell.
        ''' </summary>
        Public ReadOnly Property R2ImpCol13(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt740_116.R2ImpCol13Column), dt740_116.R2ImpCol13Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' An unset amount cell reaches GetFieldlong as DBNull.Value through either overload. The
        ''' two forms can give different results for an empty cell only if that helper uses the flag
        ''' for it.
        ''' </summary>
        Public Property R2ImpCol14() As Long
            Get
                Return GetFieldlong(Me.Item(dt740_116.R2ImpCol14Column), dt740_116.R2ImpCol14Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(dt740_116.R2ImpCol14Column), value, dt740_116.R2ImpCol14Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This overload has no Set block, so code such as R2ImpCol14(True) = 7 does not compile.
        ''' Writes must use the parameterless form.
        ''' </summary>
        Public ReadOnly Property R2ImpCol14(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt740_116.R2ImpCol14Column), dt740_116.R2ImpCol14Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property R2ImpCol15() As Long
            Get
                Return GetFieldlong(Me.Item(dt740_116.R2ImpCol15Column), dt740_116.R2ImpCol15Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(dt740_116.R2ImpCol15Column), value, dt740_116.R2ImpCol15Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The same row can be read with True in one place and False in another without changing
        ''' any stored state, because the flag only travels in the call.
        ''' </summary>
        Public ReadOnly Property R2ImpCol15(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt740_116.R2ImpCol15Column), dt740_116.R2ImpCol15Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Each property name and its column field share the same number. For example, R2ImpCol16
        ''' uses R2ImpCol16Column for both the cell and the name in all three calls.
        ''' </summary>
        Public Property R2ImpCol16() As Long
            Get
                Return GetFieldlong(Me.Item(dt740_116.R2ImpCol16Column), dt740_116.R2ImpCol16Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(dt740_116.R2ImpCol16Column), value, dt740_116.R2ImpCol16Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R2ImpCol16(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt740_116.R2ImpCol16Column), dt740_116.R2ImpCol16Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' R2ImpCol17 follows the same two-overload shape. Its parameterless getter passes False in
        ''' the third argument position, which is where every GetFieldlong call in this row puts the
        ''' flag.
        ''' </summary>
        Public Property R2ImpCol17() As Long
            Get
                Return GetFieldlong(Me.Item(dt740_116.R2ImpCol17Column), dt740_116.R2ImpCol17Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(dt740_116.R2ImpCol17Column), value, dt740_116.R2ImpCol17Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R2ImpCol17(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt740_116.R2ImpCol17Column), dt740_116.R2ImpCol17Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' An Integer assigned to R2ImpCol18 widens to Long without loss. A value above
        ''' Long.MaxValue cannot be represented, so the conversion fails before the setter runs.
        ''' </summary>
        Public Property R2ImpCol18() As Long
            Get
                Return GetFieldlong(Me.Item(dt740_116.R2ImpCol18Column), dt740_116.R2ImpCol18Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(dt740_116.R2ImpCol18Column), value, dt740_116.R2ImpCol18Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R2ImpCol18(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt740_116.R2ImpCol18Column), dt740_116.R2ImpCol18Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Like the other amounts, R2ImpCol19 is read and written as a Long. The sign handling
        ''' chosen by the flag applies only to what the getter returns, not to the stored cell.
        ''' </summary>
        Public Property R2ImpCol19() As Long
            Get
                Return GetFieldlong(Me.Item(dt740_116.R2ImpCol19Column), dt740_116.R2ImpCol19Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(dt740_116.R2ImpCol19Column), value, dt740_116.R2ImpCol19Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R2ImpCol19(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt740_116.R2ImpCol19Column), dt740_116.R2ImpCol19Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The parameterless getter and the flagged overload for R2ImpCol20 hold no cached value.
        ''' Each read goes back to Me.Item, so a write is seen by the very next read.
        ''' </summary>
        Public Property R2ImpCol20() As Long
            Get
                Return GetFieldlong(Me.Item(dt740_116.R2ImpCol20Column), dt740_116.R2ImpCol20Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(dt740_116.R2ImpCol20Column), value, dt740_116.R2ImpCol20Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R2ImpCol20(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt740_116.R2ImpCol20Column), dt740_116.R2ImpCol20Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' R2ImpCol21 and R2ImpCol22 keep the same pairing. A caller can mix the plain and flagged
        ''' forms on one row because both resolve to the same column object.
        ''' </summary>
        Public Property R2ImpCol21() As Long
            Get
                Return GetFieldlong(Me.Item(dt740_116.R2ImpCol21Column), dt740_116.R2ImpCol21Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(dt740_116.R2ImpCol21Column), value, dt740_116.R2ImpCol21Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R2ImpCol21(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt740_116.R2ImpCol21Column), dt740_116.R2ImpCol21Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property R2ImpCol22() As Long
            Get
                Return GetFieldlong(Me.Item(dt740_116.R2ImpCol22Column), dt740_116.R2ImpCol22Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(dt740_116.R2ImpCol22Column), value, dt740_116.R2ImpCol22Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R2ImpCol22(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt740_116.R2ImpCol22Column), dt740_116.R2ImpCol22Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The numbering is not contiguous: R2ImpCol22 is followed by R2ImpCol24, and R2ImpCol26 by
        ''' R2ImpCol28. Code building property names from a range of numbers cannot assume every
        ''' number exists.
        ''' </summary>
        Public Property R2ImpCol24() As Long
            Get
                Return GetFieldlong(Me.Item(dt740_116.R2ImpCol24Column), dt740_116.R2ImpCol24Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(dt740_116.R2ImpCol24Column), value, dt740_116.R2ImpCol24Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R2ImpCol24(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt740_116.R2ImpCol24Column), dt740_116.R2ImpCol24Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' R2ImpCol25 behaves like the other amount columns. A deleted row makes either overload
        ''' throw at Me.Item before GetFieldlong or SetField runs.
        ''' </summary>
        Public Property R2ImpCol25() As Long
            Get
                Return GetFieldlong(Me.Item(dt740_116.R2ImpCol25Column), dt740_116.R2ImpCol25Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(dt740_116.R2ImpCol25Column), value, dt740_116.R2ImpCol25Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R2ImpCol25(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt740_116.R2ImpCol25Column), dt740_116.R2ImpCol25Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' R2ImpCol26 is the last column before the gap at 27. Its pair follows the same pattern,
        ''' with False in the plain getter and the caller's flag in the overload.
        ''' </summary>
        Public Property R2ImpCol26() As Long
            Get
                Return GetFieldlong(Me.Item(dt740_116.R2ImpCol26Column), dt740_116.R2ImpCol26Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(dt740_116.R2ImpCol26Column), value, dt740_116.R2ImpCol26Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R2ImpCol26(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt740_116.R2ImpCol26Column), dt740_116.R2ImpCol26Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' After the gap at 27, R2ImpCol28 keeps the same shape: a read-write Long and a ReadOnly
        ''' overload that forwards bolNegative.
        ''' </summary>
        Public Property R2ImpCol28() As Long
            Get
                Return GetFieldlong(Me.Item(dt740_116.R2ImpCol28Column), dt740_116.R2ImpCol28Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(dt740_116.R2ImpCol28Column), value, dt740_116.R2ImpCol28Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R2ImpCol28(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt740_116.R2ImpCol28Column), dt740_116.R2ImpCol28Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Both R2ImpCol29 accessors pass R2ImpCol29Column twice. A mismatch between the cell and
        ''' the name would only show up at run time.
        ''' </summary>
        Public Property R2ImpCol29() As Long
            Get
                Return GetFieldlong(Me.Item(dt740_116.R2ImpCol29Column), dt740_116.R2ImpCol29Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(dt740_116.R2ImpCol29Column), value, dt740_116.R2ImpCol29Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R2ImpCol29(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt740_116.R2ImpCol29Column), dt740_116.R2ImpCol29Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' R2ImpCol30 is declared here only as the parameterless read-write property. Its reads
        ''' pass False, like every other parameterless amount getter in this row.
        ''' </summary>
        Public Property R2ImpCol30() As Long
            Get
                Return GetFieldlong(Me.Item(dt740_116.R2ImpCol30Column), dt740_116.R2ImpCol30Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' This setter writes the Long as given, like the other amount setters. It needs
                ' the same match between the column object and the column name as the rest of the
                ' row.
                SetField(Me.Item(dt740_116.R2ImpCol30Column), value, dt740_116.R2ImpCol30Column.ColumnName)
            End Set
        End Property
    End Class

End Class
