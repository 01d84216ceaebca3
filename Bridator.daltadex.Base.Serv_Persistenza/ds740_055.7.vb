Partial Public Class ds740_055
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _740_055Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase


        ''' <summary>
        ''' Properties here are overloaded by parameter list. A caller writing N47c31_Acc(True) or
        ''' N47c31_Acc(False) gets this read-only form. The Boolean is passed unchanged to
        ''' GetFieldlong, and only that helper decides how negative values are treated.
        ''' </summary>
        Public ReadOnly Property N47c31_Acc(ByVal bolNegative As Boolean) As Long
            Get
                ' The cell value and the column name both come from the same column object, so
                ' they cannot refer to different columns. A pasted line that mixes two columns
                ' would hand one column's value to the helper under another column's name.
                Return GetFieldlong(Me(Me.dt740_055.N47c31_AccColumn), Me.dt740_055.N47c31_AccColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Each column below follows one pattern: a read/write property with no arguments, plus a
        ''' read-only overload taking the negative-value flag. Both forms read the same cell, so a
        ''' change to one column's binding has to be made in both members.
        ''' </summary>
        Public Property N47c32_Acc() As Long
            Get
                ' The read goes through the DataRow indexer, which returns the current version of
                ' the cell. On a row already marked Deleted that indexer throws
                ' DeletedRowInaccessibleException, so these getters cannot be used on deleted
                ' rows.
                Return GetFieldlong(Me(Me.dt740_055.N47c32_AccColumn), Me.dt740_055.N47c32_AccColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                ' The current cell is read as the first argument before SetField runs. Assigning
                ' on a deleted row therefore throws from the indexer, and SetField is never
                ' called. The property does no range check of its own, so a Long outside the
                ' column's storage range is left to SetField and the DataColumn to accept or
                ' reject.
                SetField(Me(Me.dt740_055.N47c32_AccColumn), value, Me.dt740_055.N47c32_AccColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Overload resolution picks this member only when exactly one Boolean argument is
        ''' supplied; N47c32_Acc written with no argument binds to the read/write property above,
        ''' and assigning to N47c32_Acc(True) does not compile because this form has no setter.
        ''' </summary>
        Public ReadOnly Property N47c32_Acc(ByVal bolNegative As Boolean) As Long
            Get
                ' The plain getter above calls GetFieldlong with two arguments while this one
                ' passes three, so N47c32_Acc and N47c32_Acc(False) agree only if GetFieldlong
                ' treats the omitted flag as False; the plain getters in the other part of this
                ' class pass False explicitly instead.
                Return GetFieldlong(Me(Me.dt740_055.N47c32_AccColumn), Me.dt740_055.N47c32_AccColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Every accessor reaches its column through Me.dt740_055, twice per call, so each read or
        ''' write depends on that member returning the table that owns this row.
        ''' </summary>
        Public Property N47c33_Acc() As Long
            Get
                ' The DataRow indexer that takes a DataColumn throws ArgumentException when the
                ' column belongs to another table, so a column object taken from a different table
                ' instance fails here instead of reading some other cell.
                Return GetFieldlong(Me(Me.dt740_055.N47c33_AccColumn), Me.dt740_055.N47c33_AccColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                ' Arguments go as current cell value, new value, column name; every setter in both
                ' parts of this class, the String and Integer ones included, keeps this order, so
                ' any change to SetField's parameters has to be matched in each call.
                SetField(Me(Me.dt740_055.N47c33_AccColumn), value, Me.dt740_055.N47c33_AccColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N47c33_Acc(ByVal bolNegative As Boolean) As Long
            Get
                ' For N47c33_Acc(True) the cell value, the text of ColumnName and True reach
                ' GetFieldlong, and the Long it returns comes back to the caller with no further
                ' arithmetic in this property.
                Return GetFieldlong(Me(Me.dt740_055.N47c33_AccColumn), Me.dt740_055.N47c33_AccColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property N47c36_Acc() As Long
            Get
                ' The indexer reads the Default row version, which between BeginEdit and EndEdit
                ' is the Proposed value, so a getter called mid-edit already sees values that
                ' CancelEdit could still discard.
                Return GetFieldlong(Me(Me.dt740_055.N47c36_AccColumn), Me.dt740_055.N47c36_AccColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                ' The parameter is a Long, so an Integer argument such as 42 widens to 42L before
                ' SetField runs, while a Double or Decimal argument needs an explicit conversion
                ' once Option Strict is On.
                SetField(Me(Me.dt740_055.N47c36_AccColumn), value, Me.dt740_055.N47c36_AccColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Overloads of one name must differ in their parameter lists, which is why this flag form
        ''' can share the name N47c36_Acc with the read/write form; a second overload taking a
        ''' single Boolean could not be added.
        ''' </summary>
        Public ReadOnly Property N47c36_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_055.N47c36_AccColumn), Me.dt740_055.N47c36_AccColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property N47c37_Acc() As Long
            Get
                ' The flag reaches only the getters shown here, never a setter, so the sign of
                ' what is stored is whatever the caller of the setter supplies.
                Return GetFieldlong(Me(Me.dt740_055.N47c37_AccColumn), Me.dt740_055.N47c37_AccColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt740_055.N47c37_AccColumn), value, Me.dt740_055.N47c37_AccColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N47c37_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_055.N47c37_AccColumn), Me.dt740_055.N47c37_AccColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property N47c38_Acc() As Long
            Get
                ' ColumnName is read on each call rather than cached, so renaming the DataColumn
                ' at run time changes the name handed to GetFieldlong from the next read onward.
                Return GetFieldlong(Me(Me.dt740_055.N47c38_AccColumn), Me.dt740_055.N47c38_AccColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                ' Assigning the value the cell already holds still calls SetField; whether that
                ' counts as a change is left to SetField.
                SetField(Me(Me.dt740_055.N47c38_AccColumn), value, Me.dt740_055.N47c38_AccColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N47c38_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_055.N47c38_AccColumn), Me.dt740_055.N47c38_AccColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The string passed on comes from the DataColumn, not from the property, so renaming
        ''' N47c39_Acc leaves the name GetFieldlong receives unchanged.
        ''' </summary>
        Public Property N47c39_Acc() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_055.N47c39_AccColumn), Me.dt740_055.N47c39_AccColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                ' A Long spans -9223372036854775808 to 9223372036854775807, so an amount such as
                ' 5000000000 fits this setter but would overflow the Integer setter of
                ' Sys_Identity in the other part of this class.
                SetField(Me(Me.dt740_055.N47c39_AccColumn), value, Me.dt740_055.N47c39_AccColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N47c39_Acc(ByVal bolNegative As Boolean) As Long
            Get
                ' Each flag overload re-reads the cell; a caller needing both the plain and the
                ' flagged reading makes two indexer calls, and a setter run between them changes
                ' the second result.
                Return GetFieldlong(Me(Me.dt740_055.N47c39_AccColumn), Me.dt740_055.N47c39_AccColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property N47c40_Acc() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_055.N47c40_AccColumn), Me.dt740_055.N47c40_AccColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt740_055.N47c40_AccColumn), value, Me.dt740_055.N47c40_AccColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N47c40_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_055.N47c40_AccColumn), Me.dt740_055.N47c40_AccColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property N47c42_Acc() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_055.N47c42_AccColumn), Me.dt740_055.N47c42_AccColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt740_055.N47c42_AccColumn), value, Me.dt740_055.N47c42_AccColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This is the last N47 trio in this part; N47c48_Acc and the later N47 columns are
        ''' declared in the other part, and since both parts compile into one _740_055Row, a trio
        ''' must not be declared in both.
        ''' </summary>
        Public ReadOnly Property N47c42_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_055.N47c42_AccColumn), Me.dt740_055.N47c42_AccColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The LM40 columns use the same getter, setter and flag-overload trio as the N47 columns.
        ''' Each member differs only in the column it binds to, so a new column is added by
        ''' repeating the trio with every column reference changed together.
        ''' </summary>
        Public Property LM40_c1_Acc() As Long
            Get
                ' Like the N47 getters above, the LM40 getters here pass two arguments to
                ' GetFieldlong, whereas LM40_c15_Acc in the other part passes False, so a trio
                ' copied between parts keeps the form of its source.
                Return GetFieldlong(Me(Me.dt740_055.LM40_c1_AccColumn), Me.dt740_055.LM40_c1_AccColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt740_055.LM40_c1_AccColumn), value, Me.dt740_055.LM40_c1_AccColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property LM40_c1_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_055.LM40_c1_AccColumn), Me.dt740_055.LM40_c1_AccColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property LM40_c2_Acc() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_055.LM40_c2_AccColumn), Me.dt740_055.LM40_c2_AccColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt740_055.LM40_c2_AccColumn), value, Me.dt740_055.LM40_c2_AccColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property LM40_c2_Acc(ByVal bolNegative As Boolean) As Long
            Get
                ' Calling LM40_c2_Acc(False) and LM40_c2_Acc(True) on the same row reads the same
                ' cell both times; any difference between the two results comes only from
                ' GetFieldlong.
                Return GetFieldlong(Me(Me.dt740_055.LM40_c2_AccColumn), Me.dt740_055.LM40_c2_AccColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property LM40_c3_Acc() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_055.LM40_c3_AccColumn), Me.dt740_055.LM40_c3_AccColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt740_055.LM40_c3_AccColumn), value, Me.dt740_055.LM40_c3_AccColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property LM40_c3_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_055.LM40_c3_AccColumn), Me.dt740_055.LM40_c3_AccColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property LM40_c4_Acc() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_055.LM40_c4_AccColumn), Me.dt740_055.LM40_c4_AccColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                ' Unlike the flag overloads, this setter passes no flag, so nothing in this call
                ' tells SetField how the value will later be read.
                SetField(Me(Me.dt740_055.LM40_c4_AccColumn), value, Me.dt740_055.LM40_c4_AccColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property LM40_c4_Acc(ByVal bolNegative As Boolean) As Long
            Get
                ' Every flag overload takes its Boolean ByVal, so GetFieldlong cannot change the
                ' caller's variable.
                Return GetFieldlong(Me(Me.dt740_055.LM40_c4_AccColumn), Me.dt740_055.LM40_c4_AccColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property LM40_c5_Acc() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_055.LM40_c5_AccColumn), Me.dt740_055.LM40_c5_AccColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt740_055.LM40_c5_AccColumn), value, Me.dt740_055.LM40_c5_AccColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property LM40_c5_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_055.LM40_c5_AccColumn), Me.dt740_055.LM40_c5_AccColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property LM40_c6_Acc() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_055.LM40_c6_AccColumn), Me.dt740_055.LM40_c6_AccColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt740_055.LM40_c6_AccColumn), value, Me.dt740_055.LM40_c6_AccColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property LM40_c6_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_055.LM40_c6_AccColumn), Me.dt740_055.LM40_c6_AccColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property LM40_c7_Acc() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_055.LM40_c7_AccColumn), Me.dt740_055.LM40_c7_AccColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                ' An exception from SetField passes straight to the code doing the assignment;
                ' nothing in this property catches or retries it.
                SetField(Me(Me.dt740_055.LM40_c7_AccColumn), value, Me.dt740_055.LM40_c7_AccColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property LM40_c7_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_055.LM40_c7_AccColumn), Me.dt740_055.LM40_c7_AccColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property LM40_c8_Acc() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_055.LM40_c8_AccColumn), Me.dt740_055.LM40_c8_AccColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt740_055.LM40_c8_AccColumn), value, Me.dt740_055.LM40_c8_AccColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property LM40_c8_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_055.LM40_c8_AccColumn), Me.dt740_055.LM40_c8_AccColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property LM40_c9_Acc() As Long
            Get
                ' The indexer returns the cell as Object, so the conversion to Long happens inside
                ' GetFieldlong, not in this property.
                Return GetFieldlong(Me(Me.dt740_055.LM40_c9_AccColumn), Me.dt740_055.LM40_c9_AccColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt740_055.LM40_c9_AccColumn), value, Me.dt740_055.LM40_c9_AccColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property LM40_c9_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_055.LM40_c9_AccColumn), Me.dt740_055.LM40_c9_AccColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property LM40_c10_Acc() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_055.LM40_c10_AccColumn), Me.dt740_055.LM40_c10_AccColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt740_055.LM40_c10_AccColumn), value, Me.dt740_055.LM40_c10_AccColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property LM40_c10_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_055.LM40_c10_AccColumn), Me.dt740_055.LM40_c10_AccColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property LM40_c11_Acc() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_055.LM40_c11_AccColumn), Me.dt740_055.LM40_c11_AccColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt740_055.LM40_c11_AccColumn), value, Me.dt740_055.LM40_c11_AccColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property LM40_c11_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_055.LM40_c11_AccColumn), Me.dt740_055.LM40_c11_AccColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property LM40_c12_Acc() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_055.LM40_c12_AccColumn), Me.dt740_055.LM40_c12_AccColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt740_055.LM40_c12_AccColumn), value, Me.dt740_055.LM40_c12_AccColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property LM40_c12_Acc(ByVal bolNegative As Boolean) As Long
            Get
                ' Nothing is cached between calls, so a value assigned through LM40_c12_Acc is
                ' seen on the very next read here.
                Return GetFieldlong(Me(Me.dt740_055.LM40_c12_AccColumn), Me.dt740_055.LM40_c12_AccColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property LM40_c13_Acc() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_055.LM40_c13_AccColumn), Me.dt740_055.LM40_c13_AccColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt740_055.LM40_c13_AccColumn), value, Me.dt740_055.LM40_c13_AccColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property LM40_c13_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_055.LM40_c13_AccColumn), Me.dt740_055.LM40_c13_AccColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Only this member is marked Overloads; Visual Basic then requires every other
        ''' LM40_c14_Acc declared in any part of this class to carry Overloads too, and a base
        ''' member of the same name and signature is hidden by signature rather than by name.
        ''' </summary>
        Public Overloads Property LM40_c14_Acc() As Long
            Get
                ' The getter and setter match the other plain accessors, so this property reads
                ' and writes the LM40_c14_Acc cell exactly as LM40_c13_Acc does its own.
                Return GetFieldlong(Me(Me.dt740_055.LM40_c14_AccColumn), Me.dt740_055.LM40_c14_AccColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                ' This setter ends the LM40 run in this part; the run continues with LM40_c15_Acc
                ' in the other part.
                SetField(Me(Me.dt740_055.LM40_c14_AccColumn), value, Me.dt740_055.LM40_c14_AccColumn.ColumnName)
            End Set
        End Property

    End Class
End Class
