Imports Bridator.Framework.Base

Partial Public Class ds740_035
    Inherits Serv_DefBase.DataSetBase

    Partial Public Class _740_035Row
        Inherits Serv_DefBase.DataRowBase

        ''' <summary>
        ''' This column is exposed in this class only through the sign-aware read. It has no
        ''' setter here, so code in this class cannot assign it.
        ''' </summary>
        Public ReadOnly Property HContOrd_1_Ires(ByVal bolNegative As Boolean) As Long
            Get
                ' Each call passes the column object and that same column's ColumnName.
                ' Copying an accessor and editing only one of the two would read one column
                ' while passing the name of another.
                Return GetFieldlong(Me(dt740_035.HContOrd_1_IresColumn), dt740_035.HContOrd_1_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Properties come in pairs: a read-write accessor that reads with the flag False, and
        ''' a read-only overload that passes the caller's bolNegative through.
        ''' </summary>
        Public Property S284c8_1_Ires() As Long
            Get
                ' The plain getter is the same read as the overload called with False. If the
                ' default sign handling for this column changes, both getters have to change
                ' together.
                Return GetFieldlong(Me(dt740_035.S284c8_1_IresColumn), dt740_035.S284c8_1_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The value and the name passed to SetField must come from the same column.
                ' The setter applies no sign handling, whatever flag a reader uses later.
                SetField(Me(dt740_035.S284c8_1_IresColumn), value, dt740_035.S284c8_1_IresColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Visual Basic lets this read-only overload share its name with the read-write
        ''' property above. A call such as S284c8_1_Ires(True) binds here and cannot be assigned
        ''' to, so writes must use the parameterless form.
        ''' </summary>
        Public ReadOnly Property S284c8_1_Ires(ByVal bolNegative As Boolean) As Long
            Get
                ' Both S284c8_1_Ires forms read the cell anew on each call rather than caching it,
                ' so a value written through the setter between two reads shows up in the second
                ' read, whichever flag that read uses.
                Return GetFieldlong(Me(dt740_035.S284c8_1_IresColumn), dt740_035.S284c8_1_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S284c8 and S284c9 exist only in the _1_ group, so code that copies group 1 values into
        ''' group 2 or 3 has no target property for this column or the one above.
        ''' </summary>
        Public Property S284c9_1_Ires() As Long
            Get
                ' A bare S284c9_1_Ires binds to this parameterless form and sends False; a caller
                ' who wants the flag True must write S284c9_1_Ires(True).
                Return GetFieldlong(Me(dt740_035.S284c9_1_IresColumn), dt740_035.S284c9_1_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The first argument is the cell's content, taken before SetField runs. SetField
                ' therefore receives the current content, the new value and the column name, in
                ' that order.
                SetField(Me(dt740_035.S284c9_1_IresColumn), value, dt740_035.S284c9_1_IresColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VB cannot tell overloads apart by return type. These two forms differ only in the
        ''' Boolean parameter, so both must keep the Long type and this one must stay read-only to
        ''' avoid clashing with the setter above.
        ''' </summary>
        Public ReadOnly Property S284c9_1_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_035.S284c9_1_IresColumn), dt740_035.S284c9_1_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S284c11 is present in all three groups and always comes right after HContOrd in the
        ''' group, so its _1_, _2_ and _3_ accessors differ only in the column they name.
        ''' </summary>
        Public Property S284c11_1_Ires() As Long
            Get
                ' As in every getter here, the column object and the ColumnName string come from
                ' the same member, so renaming the column in the table keeps this accessor
                ' consistent.
                Return GetFieldlong(Me(dt740_035.S284c11_1_IresColumn), dt740_035.S284c11_1_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_035.S284c11_1_IresColumn), value, dt740_035.S284c11_1_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S284c11_1_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_035.S284c11_1_IresColumn), dt740_035.S284c11_1_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The number between the underscores picks the group, and every property in this file ends
        ''' in _Ires. The LM name follows that rule in all three groups.
        ''' </summary>
        Public Property LM_1_Ires() As Long
            Get
                ' The read returns a Long, so values run from -9,223,372,036,854,775,808 to
                ' 9,223,372,036,854,775,807. That is far wider than the Short range used for the
                ' count fields.
                Return GetFieldlong(Me(dt740_035.LM_1_IresColumn), dt740_035.LM_1_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_035.LM_1_IresColumn), value, dt740_035.LM_1_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LM_1_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_035.LM_1_IresColumn), dt740_035.LM_1_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Misura80 is another independent stored column. Nothing in this file reads it to work out
        ''' any other value.
        ''' </summary>
        Public Property Misura80_1_Ires() As Long
            Get
                Return GetFieldlong(Me(dt740_035.Misura80_1_IresColumn), dt740_035.Misura80_1_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_035.Misura80_1_IresColumn), value, dt740_035.Misura80_1_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Misura80_1_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_035.Misura80_1_IresColumn), dt740_035.Misura80_1_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S9 and S9Ill are separate columns in every group where both appear. Setting S9_1_Ires to
        ''' 500 leaves S9Ill_1_Ires at whatever it held before.
        ''' </summary>
        Public Property S9_1_Ires() As Long
            Get
                Return GetFieldlong(Me(dt740_035.S9_1_IresColumn), dt740_035.S9_1_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_035.S9_1_IresColumn), value, dt740_035.S9_1_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S9_1_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_035.S9_1_IresColumn), dt740_035.S9_1_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' PerdIll_1_Ires is read and written only through its own column, and no accessor in this
        ''' file uses it to build a total.
        ''' </summary>
        Public Property PerdIll_1_Ires() As Long
            Get
                Return GetFieldlong(Me(dt740_035.PerdIll_1_IresColumn), dt740_035.PerdIll_1_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_035.PerdIll_1_IresColumn), value, dt740_035.PerdIll_1_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PerdIll_1_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_035.PerdIll_1_IresColumn), dt740_035.PerdIll_1_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S9Ill_1_Ires follows the usual pair layout, so reading it with a sign flag uses the
        ''' overload below and writing it uses this form.
        ''' </summary>
        Public Property S9Ill_1_Ires() As Long
            Get
                Return GetFieldlong(Me(dt740_035.S9Ill_1_IresColumn), dt740_035.S9Ill_1_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_035.S9Ill_1_IresColumn), value, dt740_035.S9Ill_1_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S9Ill_1_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_035.S9Ill_1_IresColumn), dt740_035.S9Ill_1_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' TotPerdite_1_Ires is stored, not summed. With PerdIll_1_Ires set to 300 and S9Ill_1_Ires
        ''' to 200, this getter still returns its own column's value, because nothing in this file
        ''' writes it from the others.
        ''' </summary>
        Public Property TotPerdite_1_Ires() As Long
            Get
                Return GetFieldlong(Me(dt740_035.TotPerdite_1_IresColumn), dt740_035.TotPerdite_1_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Assigning a total writes only this column, so keeping it equal to any sum of the
                ' group's other columns is up to the caller.
                SetField(Me(dt740_035.TotPerdite_1_IresColumn), value, dt740_035.TotPerdite_1_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotPerdite_1_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_035.TotPerdite_1_IresColumn), dt740_035.TotPerdite_1_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The _2_ group repeats the _1_ layout without the S284c8 and S284c9 columns. Loops or
        ''' mappings that assume the same column set in every group would break on those two
        ''' names.
        ''' </summary>
        Public Property HContOrd_2_Ires() As Long
            Get
                ' HContOrd_2_Ires has both a read-write form and a flag overload, unlike
                ' HContOrd_1_Ires, which this class can only read.
                Return GetFieldlong(Me(dt740_035.HContOrd_2_IresColumn), dt740_035.HContOrd_2_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_035.HContOrd_2_IresColumn), value, dt740_035.HContOrd_2_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property HContOrd_2_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_035.HContOrd_2_IresColumn), dt740_035.HContOrd_2_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' In group 2, S284c11 comes straight after HContOrd because this group has no S284c8 or
        ''' S284c9 columns.
        ''' </summary>
        Public Property S284c11_2_Ires() As Long
            Get
                Return GetFieldlong(Me(dt740_035.S284c11_2_IresColumn), dt740_035.S284c11_2_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_035.S284c11_2_IresColumn), value, dt740_035.S284c11_2_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S284c11_2_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_035.S284c11_2_IresColumn), dt740_035.S284c11_2_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' LM_2_Ires has the same shape as LM_1_Ires. A copy between groups maps each _1_ name to
        ''' its _2_ name, except S284c8 and S284c9.
        ''' </summary>
        Public Property LM_2_Ires() As Long
            Get
                Return GetFieldlong(Me(dt740_035.LM_2_IresColumn), dt740_035.LM_2_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_035.LM_2_IresColumn), value, dt740_035.LM_2_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LM_2_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_035.LM_2_IresColumn), dt740_035.LM_2_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Misura80_2_Ires reads with False through this form, and any other sign handling needs
        ''' the overload below.
        ''' </summary>
        Public Property Misura80_2_Ires() As Long
            Get
                Return GetFieldlong(Me(dt740_035.Misura80_2_IresColumn), dt740_035.Misura80_2_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_035.Misura80_2_IresColumn), value, dt740_035.Misura80_2_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Misura80_2_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_035.Misura80_2_IresColumn), dt740_035.Misura80_2_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S9_2_Ires has a flag overload, unlike S9_3_Ires. Code that reads S9 for every group with
        ''' the flag therefore cannot treat group 3 the same way.
        ''' </summary>
        Public Property S9_2_Ires() As Long
            Get
                Return GetFieldlong(Me(dt740_035.S9_2_IresColumn), dt740_035.S9_2_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_035.S9_2_IresColumn), value, dt740_035.S9_2_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S9_2_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_035.S9_2_IresColumn), dt740_035.S9_2_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' PerdIll_2_Ires is independent of PerdIll_1_Ires. Each group's column is addressed by its
        ''' own Column member, so a write to one group never touches another.
        ''' </summary>
        Public Property PerdIll_2_Ires() As Long
            Get
                Return GetFieldlong(Me(dt740_035.PerdIll_2_IresColumn), dt740_035.PerdIll_2_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_035.PerdIll_2_IresColumn), value, dt740_035.PerdIll_2_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PerdIll_2_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_035.PerdIll_2_IresColumn), dt740_035.PerdIll_2_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S9Ill_2_Ires pairs a read-write form with a read-only flag form, like the other group 2
        ''' fields.
        ''' </summary>
        Public Property S9Ill_2_Ires() As Long
            Get
                Return GetFieldlong(Me(dt740_035.S9Ill_2_IresColumn), dt740_035.S9Ill_2_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_035.S9Ill_2_IresColumn), value, dt740_035.S9Ill_2_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S9Ill_2_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_035.S9Ill_2_IresColumn), dt740_035.S9Ill_2_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' TotPerdite_2_Ires is stored like its group 1 counterpart, and nothing in this file
        ''' recomputes it when PerdIll_2_Ires or S9Ill_2_Ires changes.
        ''' </summary>
        Public Property TotPerdite_2_Ires() As Long
            Get
                Return GetFieldlong(Me(dt740_035.TotPerdite_2_IresColumn), dt740_035.TotPerdite_2_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_035.TotPerdite_2_IresColumn), value, dt740_035.TotPerdite_2_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotPerdite_2_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_035.TotPerdite_2_IresColumn), dt740_035.TotPerdite_2_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The _3_ group has the same column set as the _2_ group. This file declares it only
        ''' through S9_3_Ires.
        ''' </summary>
        Public Property HContOrd_3_Ires() As Long
            Get
                ' HContOrd_3_Ires can be assigned, as in group 2. Code that writes HContOrd for
                ' all three groups must handle group 1 on its own, since HContOrd_1_Ires has no
                ' setter here.
                Return GetFieldlong(Me(dt740_035.HContOrd_3_IresColumn), dt740_035.HContOrd_3_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_035.HContOrd_3_IresColumn), value, dt740_035.HContOrd_3_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property HContOrd_3_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_035.HContOrd_3_IresColumn), dt740_035.HContOrd_3_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S284c11_3_Ires keeps the group 2 position, straight after HContOrd, as there are no
        ''' S284c8 or S284c9 columns in group 3.
        ''' </summary>
        Public Property S284c11_3_Ires() As Long
            Get
                Return GetFieldlong(Me(dt740_035.S284c11_3_IresColumn), dt740_035.S284c11_3_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_035.S284c11_3_IresColumn), value, dt740_035.S284c11_3_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S284c11_3_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_035.S284c11_3_IresColumn), dt740_035.S284c11_3_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' LM_3_Ires uses the same column-object and name pattern. Its getter passes False, and its
        ''' overload passes the caller's flag.
        ''' </summary>
        Public Property LM_3_Ires() As Long
            Get
                Return GetFieldlong(Me(dt740_035.LM_3_IresColumn), dt740_035.LM_3_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_035.LM_3_IresColumn), value, dt740_035.LM_3_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LM_3_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_035.LM_3_IresColumn), dt740_035.LM_3_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Misura80_3_Ires is the last group 3 field here with both forms; S9_3_Ires after it has
        ''' only the parameterless form.
        ''' </summary>
        Public Property Misura80_3_Ires() As Long
            Get
                Return GetFieldlong(Me(dt740_035.Misura80_3_IresColumn), dt740_035.Misura80_3_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_035.Misura80_3_IresColumn), value, dt740_035.Misura80_3_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Misura80_3_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_035.Misura80_3_IresColumn), dt740_035.Misura80_3_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' No bolNegative overload of S9_3_Ires is declared in this file, so in this class this
        ''' column is read only with the flag False.
        ''' </summary>
        Public Overloads Property S9_3_Ires() As Long
            Get
                ' Only this property carries Overloads. VB requires every property of the same
                ' name in a class to be marked Overloads once one is, so a bolNegative form added
                ' for S9_3_Ires needs that keyword too.
                Return GetFieldlong(Me(dt740_035.S9_3_IresColumn), dt740_035.S9_3_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The write path matches the other setters, so S9_3_Ires can be assigned normally
                ' even though it has no sign-aware reader.
                SetField(Me(dt740_035.S9_3_IresColumn), value, dt740_035.S9_3_IresColumn.ColumnName)
            End Set
        End Property
    End Class

End Class
