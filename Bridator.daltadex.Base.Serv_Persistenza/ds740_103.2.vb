' Adds Long-typed accessors, one column each, to the row class _740_103Row nested in ds740_103,
' all built on the same read, convert and write-back steps. Each getter copies the cell from
' Me.Item into a local and passes it, with the column name and a sign flag, to GetFieldlong, which
' produces the returned Long. It then stores the local back into the cell only when Object.Equals
' finds that it no longer matches. Each setter copies the current cell, lets SetField combine it
' with the new Long, and always writes the result back. The parameterless properties pass False as
' the flag, and the ReadOnly overloads pass the caller's bolNegative through unchanged.
Partial Public Class ds740_103
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase


    Partial Public Class _740_103Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase



        ''' <summary>
        ''' In this part FC5 has only the signed, read-only form. A plain read is FC5(False), which
        ''' makes the same helper call that the parameterless getters of the other columns make.
        ''' </summary>
        Public ReadOnly Property FC5(ByVal bolNegative As Boolean) As Long
            Get
                ' This is the first read of the cell. On a row whose RowState is Deleted it throws
                ' DeletedRowInaccessibleException before the helper is ever called, so nothing is
                ' written back.
                Dim obj As Object = Me.Item(dt740_103.FC5Column)
                ' In a Property Get, assigning to the property name sets the return value; it does
                ' not call FC5 again. The helper receives the column as its name string, not as
                ' the DataColumn object.
                FC5 = GetFieldlong(obj, dt740_103.FC5Column.ColumnName, bolNegative)
                ' Every getter ends by storing obj back into the same column when it no longer
                ' matches the cell, and whatever the helper left in obj is what the row keeps. A
                ' plain read is therefore no write through the DataRow indexer: it raises no
                ' ColumnChanging or ColumnChanged events and is not rejected on a read-only column.
                ' Keep this line after the helper call: storing before it would drop any change
                ' the helper made to obj.
                If Not Object.Equals(Me.Item(dt740_103.FC5Column), obj) Then Me.Item(dt740_103.FC5Column) = obj
            End Get
        End Property

        ''' <summary>
        ''' This is the parameterless form for FC6Diversi. Its getter gives the same result as
        ''' FC6Diversi(False), and its setter is the only way shown here to write this column as a
        ''' Long.
        ''' </summary>
        Public Property FC6Diversi() As Long
            Get
                ' obj starts as a snapshot of the cell. From here on the cell and obj can differ
                ' until the write-back below reconciles them.
                Dim obj As Object = Me.Item(dt740_103.FC6DiversiColumn)
                ' False is fixed here, so callers who need the other sign handling must use the
                ' overload that takes bolNegative.
                FC6Diversi = GetFieldlong(obj, dt740_103.FC6DiversiColumn.ColumnName, False)
                ' Object.Equals compares by value and type. If the helper leaves obj as a new
                ' boxed Long 42 while the cell holds Long 42, nothing is written. A boxed Integer
                ' 42 compared with a Long 42 is unequal, so it would be written.
                If Not Object.Equals(Me.Item(dt740_103.FC6DiversiColumn), obj) Then Me.Item(dt740_103.FC6DiversiColumn) = obj
            End Get
            Set(Value As Long)
                ' The old cell is read first so that SetField receives the prior contents together
                ' with Value. Whatever it leaves in obj replaces the cell.
                Dim obj As Object = Me.Item(dt740_103.FC6DiversiColumn)
                ' Value is already a Long here. A caller's Double or Decimal outside Long's range
                ' fails in the conversion at the call site, before this code runs. Zero and
                ' negative values pass straight through to SetField.
                SetField(obj, Value, dt740_103.FC6DiversiColumn.ColumnName)
                ' Unlike the getters, the setter writes with no equality check. Every assignment
                ' therefore goes through the DataRow indexer, with its column-change events and
                ' read-only check, even when obj ends up equal to the old cell.
                Me.Item(dt740_103.FC6DiversiColumn) = obj
            End Set
        End Property

        ''' <summary>
        ''' Because this overload is ReadOnly, FC6Diversi(True) = x does not compile. The flag only
        ''' reaches GetFieldlong, and writes still go through the parameterless setter.
        ''' </summary>
        Public ReadOnly Property FC6Diversi(ByVal bolNegative As Boolean) As Long
            Get
                Dim obj As Object = Me.Item(dt740_103.FC6DiversiColumn)
                ' bolNegative is forwarded unchanged. With False, this is exactly the call the
                ' parameterless getter makes.
                FC6Diversi = GetFieldlong(obj, dt740_103.FC6DiversiColumn.ColumnName, bolNegative)
                ' If this write-back runs on an attached row whose state is Unchanged, the row
                ' becomes Modified. Reading a value can therefore, by itself, make the row count
                ' as changed in GetChanges and when it is saved.
                If Not Object.Equals(Me.Item(dt740_103.FC6DiversiColumn), obj) Then Me.Item(dt740_103.FC6DiversiColumn) = obj
            End Get
        End Property

        ''' <summary>
        ''' VB chooses between the two FC6c1 forms by argument count. row.FC6c1 binds to this
        ''' property, and row.FC6c1(True) binds to the ReadOnly overload further down.
        ''' </summary>
        Public Property FC6c1() As Long
            Get
                Dim obj As Object = Me.Item(dt740_103.FC6c1Column)
                FC6c1 = GetFieldlong(obj, dt740_103.FC6c1Column.ColumnName, False)
                ' The comparison reads the cell a second time rather than reusing the first
                ' snapshot. The check is therefore made against the cell as it stands after the
                ' helper has returned.
                If Not Object.Equals(Me.Item(dt740_103.FC6c1Column), obj) Then Me.Item(dt740_103.FC6c1Column) = obj
            End Get
            Set(Value As Long)
                Dim obj As Object = Me.Item(dt740_103.FC6c1Column)
                ' The setter adds no check of its own on Value. Range or null handling, if any, is
                ' entirely up to SetField.
                SetField(obj, Value, dt740_103.FC6c1Column.ColumnName)
                Me.Item(dt740_103.FC6c1Column) = obj
            End Set
        End Property

        Public ReadOnly Property FC6c1(ByVal bolNegative As Boolean) As Long
            Get
                Dim obj As Object = Me.Item(dt740_103.FC6c1Column)
                ' The same column name is passed here as in the parameterless getter, so the two
                ' forms differ only in the flag they hand to the helper.
                FC6c1 = GetFieldlong(obj, dt740_103.FC6c1Column.ColumnName, bolNegative)
                ' Because this line may write, concurrent reads of the same row from several
                ' threads are also concurrent writes. They need the same locking as any other
                ' writes.
                If Not Object.Equals(Me.Item(dt740_103.FC6c1Column), obj) Then Me.Item(dt740_103.FC6c1Column) = obj
            End Get
        End Property

        Public Property FC6c2() As Long
            Get
                Dim obj As Object = Me.Item(dt740_103.FC6c2Column)
                FC6c2 = GetFieldlong(obj, dt740_103.FC6c2Column.ColumnName, False)
                ' When the cell holds DBNull.Value and obj comes back as that same DBNull.Value,
                ' Object.Equals returns True and nothing is written. Only a different value left
                ' in obj, such as a boxed 0, would replace the null.
                If Not Object.Equals(Me.Item(dt740_103.FC6c2Column), obj) Then Me.Item(dt740_103.FC6c2Column) = obj
            End Get
            Set(Value As Long)
                Dim obj As Object = Me.Item(dt740_103.FC6c2Column)
                SetField(obj, Value, dt740_103.FC6c2Column.ColumnName)
                ' If the column is marked read-only, this assignment can throw for a row that is
                ' already in a table, and the cell keeps its old value.
                Me.Item(dt740_103.FC6c2Column) = obj
            End Set
        End Property

        Public ReadOnly Property FC6c2(ByVal bolNegative As Boolean) As Long
            Get
                Dim obj As Object = Me.Item(dt740_103.FC6c2Column)
                ' The result depends only on the cell's contents, the column name and bolNegative.
                ' Calling this twice on an unchanged cell makes the same helper call twice.
                FC6c2 = GetFieldlong(obj, dt740_103.FC6c2Column.ColumnName, bolNegative)
                If Not Object.Equals(Me.Item(dt740_103.FC6c2Column), obj) Then Me.Item(dt740_103.FC6c2Column) = obj
            End Get
        End Property

        Public Property FC7() As Long
            Get
                Dim obj As Object = Me.Item(dt740_103.FC7Column)
                ' Inside a BeginEdit block, Me.Item reads and writes the proposed version. A
                ' write-back made here is then discarded by CancelEdit like any other edit.
                FC7 = GetFieldlong(obj, dt740_103.FC7Column.ColumnName, False)
                If Not Object.Equals(Me.Item(dt740_103.FC7Column), obj) Then Me.Item(dt740_103.FC7Column) = obj
            End Get
            Set(Value As Long)
                Dim obj As Object = Me.Item(dt740_103.FC7Column)
                SetField(obj, Value, dt740_103.FC7Column.ColumnName)
                ' On a row outside BeginEdit, this write takes effect immediately and raises the
                ' column-change events for FC7 at once.
                Me.Item(dt740_103.FC7Column) = obj
            End Set
        End Property

        Public ReadOnly Property FC7(ByVal bolNegative As Boolean) As Long
            Get
                Dim obj As Object = Me.Item(dt740_103.FC7Column)
                ' FC7 and FC7(False) make the same helper call, so either form can be used for an
                ' unsigned read.
                FC7 = GetFieldlong(obj, dt740_103.FC7Column.ColumnName, bolNegative)
                If Not Object.Equals(Me.Item(dt740_103.FC7Column), obj) Then Me.Item(dt740_103.FC7Column) = obj
            End Get
        End Property

        Public Property FC8() As Long
            Get
                Dim obj As Object = Me.Item(dt740_103.FC8Column)
                ' If GetFieldlong throws, the exception propagates before the write-back runs, so
                ' a failed read leaves the cell as it was.
                FC8 = GetFieldlong(obj, dt740_103.FC8Column.ColumnName, False)
                If Not Object.Equals(Me.Item(dt740_103.FC8Column), obj) Then Me.Item(dt740_103.FC8Column) = obj
            End Get
            Set(Value As Long)
                Dim obj As Object = Me.Item(dt740_103.FC8Column)
                SetField(obj, Value, dt740_103.FC8Column.ColumnName)
                ' This write happens only after SetField returns. If SetField throws, the cell
                ' keeps its previous value and no change event is raised.
                Me.Item(dt740_103.FC8Column) = obj
            End Set
        End Property

        Public ReadOnly Property FC8(ByVal bolNegative As Boolean) As Long
            Get
                Dim obj As Object = Me.Item(dt740_103.FC8Column)
                ' The write-back condition holds whatever bolNegative is. Even the True form can
                ' store a changed obj into FC8.
                FC8 = GetFieldlong(obj, dt740_103.FC8Column.ColumnName, bolNegative)
                If Not Object.Equals(Me.Item(dt740_103.FC8Column), obj) Then Me.Item(dt740_103.FC8Column) = obj
            End Get
        End Property

        Public Property FC9() As Long
            Get
                Dim obj As Object = Me.Item(dt740_103.FC9Column)
                ' Reading FC9 followed by assigning FC9 reads the cell three times in total: twice
                ' in the getter and once more in the setter before SetField.
                FC9 = GetFieldlong(obj, dt740_103.FC9Column.ColumnName, False)
                If Not Object.Equals(Me.Item(dt740_103.FC9Column), obj) Then Me.Item(dt740_103.FC9Column) = obj
            End Get
            Set(Value As Long)
                Dim obj As Object = Me.Item(dt740_103.FC9Column)
                SetField(obj, Value, dt740_103.FC9Column.ColumnName)
                ' The written value is obj, not Value. What lands in the cell is whatever SetField
                ' made of the old contents and Value.
                Me.Item(dt740_103.FC9Column) = obj
            End Set
        End Property

        Public ReadOnly Property FC9(ByVal bolNegative As Boolean) As Long
            Get
                Dim obj As Object = Me.Item(dt740_103.FC9Column)
                FC9 = GetFieldlong(obj, dt740_103.FC9Column.ColumnName, bolNegative)
                If Not Object.Equals(Me.Item(dt740_103.FC9Column), obj) Then Me.Item(dt740_103.FC9Column) = obj
            End Get
        End Property

        ''' <summary>
        ''' FC10Neg is a column of its own, separate from FC10 below. Its parameterless getter still
        ''' passes False, so the column name by itself selects no sign handling.
        ''' </summary>
        Public Property FC10Neg() As Long
            Get
                Dim obj As Object = Me.Item(dt740_103.FC10NegColumn)
                FC10Neg = GetFieldlong(obj, dt740_103.FC10NegColumn.ColumnName, False)
                If Not Object.Equals(Me.Item(dt740_103.FC10NegColumn), obj) Then Me.Item(dt740_103.FC10NegColumn) = obj
            End Get
            Set(Value As Long)
                Dim obj As Object = Me.Item(dt740_103.FC10NegColumn)
                SetField(obj, Value, dt740_103.FC10NegColumn.ColumnName)
                Me.Item(dt740_103.FC10NegColumn) = obj
            End Set
        End Property

        Public ReadOnly Property FC10Neg(ByVal bolNegative As Boolean) As Long
            Get
                Dim obj As Object = Me.Item(dt740_103.FC10NegColumn)
                ' With bolNegative True, the sign handling is left entirely to GetFieldlong.
                ' Nothing in this getter inverts or checks the sign of the result.
                FC10Neg = GetFieldlong(obj, dt740_103.FC10NegColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me.Item(dt740_103.FC10NegColumn), obj) Then Me.Item(dt740_103.FC10NegColumn) = obj
            End Get
        End Property

        ''' <summary>
        ''' Nothing in this class links FC10 to FC10Neg. Setting one leaves the other column
        ''' untouched.
        ''' </summary>
        Public Property FC10() As Long
            Get
                Dim obj As Object = Me.Item(dt740_103.FC10Column)
                FC10 = GetFieldlong(obj, dt740_103.FC10Column.ColumnName, False)
                If Not Object.Equals(Me.Item(dt740_103.FC10Column), obj) Then Me.Item(dt740_103.FC10Column) = obj
            End Get
            Set(Value As Long)
                Dim obj As Object = Me.Item(dt740_103.FC10Column)
                SetField(obj, Value, dt740_103.FC10Column.ColumnName)
                Me.Item(dt740_103.FC10Column) = obj
            End Set
        End Property

        Public ReadOnly Property FC10(ByVal bolNegative As Boolean) As Long
            Get
                Dim obj As Object = Me.Item(dt740_103.FC10Column)
                FC10 = GetFieldlong(obj, dt740_103.FC10Column.ColumnName, bolNegative)
                If Not Object.Equals(Me.Item(dt740_103.FC10Column), obj) Then Me.Item(dt740_103.FC10Column) = obj
            End Get
        End Property

        ''' <summary>
        ''' FC11 follows the same pattern. A change to how any accessor reads or writes has to be
        ''' repeated in every pair to keep the columns consistent.
        ''' </summary>
        Public Property FC11() As Long
            Get
                Dim obj As Object = Me.Item(dt740_103.FC11Column)
                FC11 = GetFieldlong(obj, dt740_103.FC11Column.ColumnName, False)
                If Not Object.Equals(Me.Item(dt740_103.FC11Column), obj) Then Me.Item(dt740_103.FC11Column) = obj
            End Get
            Set(Value As Long)
                Dim obj As Object = Me.Item(dt740_103.FC11Column)
                SetField(obj, Value, dt740_103.FC11Column.ColumnName)
                Me.Item(dt740_103.FC11Column) = obj
            End Set
        End Property

        Public ReadOnly Property FC11(ByVal bolNegative As Boolean) As Long
            Get
                Dim obj As Object = Me.Item(dt740_103.FC11Column)
                FC11 = GetFieldlong(obj, dt740_103.FC11Column.ColumnName, bolNegative)
                If Not Object.Equals(Me.Item(dt740_103.FC11Column), obj) Then Me.Item(dt740_103.FC11Column) = obj
            End Get
        End Property

        ''' <summary>
        ''' FC12AltriAmm and FC12c1 to FC12c3 are separate columns. No code here keeps their values
        ''' related, so callers must keep any total or relation across them.
        ''' </summary>
        Public Property FC12AltriAmm() As Long
            Get
                Dim obj As Object = Me.Item(dt740_103.FC12AltriAmmColumn)
                FC12AltriAmm = GetFieldlong(obj, dt740_103.FC12AltriAmmColumn.ColumnName, False)
                If Not Object.Equals(Me.Item(dt740_103.FC12AltriAmmColumn), obj) Then Me.Item(dt740_103.FC12AltriAmmColumn) = obj
            End Get
            Set(Value As Long)
                Dim obj As Object = Me.Item(dt740_103.FC12AltriAmmColumn)
                SetField(obj, Value, dt740_103.FC12AltriAmmColumn.ColumnName)
                Me.Item(dt740_103.FC12AltriAmmColumn) = obj
            End Set
        End Property

        Public ReadOnly Property FC12AltriAmm(ByVal bolNegative As Boolean) As Long
            Get
                Dim obj As Object = Me.Item(dt740_103.FC12AltriAmmColumn)
                FC12AltriAmm = GetFieldlong(obj, dt740_103.FC12AltriAmmColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me.Item(dt740_103.FC12AltriAmmColumn), obj) Then Me.Item(dt740_103.FC12AltriAmmColumn) = obj
            End Get
        End Property

        Public Property FC12c1() As Long
            Get
                Dim obj As Object = Me.Item(dt740_103.FC12c1Column)
                ' False is passed explicitly, so a plain read of FC12c1 never uses the signed path
                ' of the helper.
                FC12c1 = GetFieldlong(obj, dt740_103.FC12c1Column.ColumnName, False)
                If Not Object.Equals(Me.Item(dt740_103.FC12c1Column), obj) Then Me.Item(dt740_103.FC12c1Column) = obj
            End Get
            Set(Value As Long)
                Dim obj As Object = Me.Item(dt740_103.FC12c1Column)
                SetField(obj, Value, dt740_103.FC12c1Column.ColumnName)
                Me.Item(dt740_103.FC12c1Column) = obj
            End Set
        End Property

        Public ReadOnly Property FC12c1(ByVal bolNegative As Boolean) As Long
            Get
                Dim obj As Object = Me.Item(dt740_103.FC12c1Column)
                FC12c1 = GetFieldlong(obj, dt740_103.FC12c1Column.ColumnName, bolNegative)
                If Not Object.Equals(Me.Item(dt740_103.FC12c1Column), obj) Then Me.Item(dt740_103.FC12c1Column) = obj
            End Get
        End Property

        Public Property FC12c2() As Long
            Get
                Dim obj As Object = Me.Item(dt740_103.FC12c2Column)
                FC12c2 = GetFieldlong(obj, dt740_103.FC12c2Column.ColumnName, False)
                If Not Object.Equals(Me.Item(dt740_103.FC12c2Column), obj) Then Me.Item(dt740_103.FC12c2Column) = obj
            End Get
            Set(Value As Long)
                Dim obj As Object = Me.Item(dt740_103.FC12c2Column)
                SetField(obj, Value, dt740_103.FC12c2Column.ColumnName)
                ' Assigning FC12c2 does not update FC12c1, FC12c3 or FC12AltriAmm. Each setter
                ' touches only its own column.
                Me.Item(dt740_103.FC12c2Column) = obj
            End Set
        End Property

        Public ReadOnly Property FC12c2(ByVal bolNegative As Boolean) As Long
            Get
                Dim obj As Object = Me.Item(dt740_103.FC12c2Column)
                FC12c2 = GetFieldlong(obj, dt740_103.FC12c2Column.ColumnName, bolNegative)
                If Not Object.Equals(Me.Item(dt740_103.FC12c2Column), obj) Then Me.Item(dt740_103.FC12c2Column) = obj
            End Get
        End Property

        Public Property FC12c3() As Long
            Get
                Dim obj As Object = Me.Item(dt740_103.FC12c3Column)
                FC12c3 = GetFieldlong(obj, dt740_103.FC12c3Column.ColumnName, False)
                If Not Object.Equals(Me.Item(dt740_103.FC12c3Column), obj) Then Me.Item(dt740_103.FC12c3Column) = obj
            End Get
            Set(Value As Long)
                Dim obj As Object = Me.Item(dt740_103.FC12c3Column)
                SetField(obj, Value, dt740_103.FC12c3Column.ColumnName)
                ' The read-only check and the change events for FC12c3 apply on every assignment,
                ' including one that leaves the value unchanged.
                Me.Item(dt740_103.FC12c3Column) = obj
            End Set
        End Property

        Public ReadOnly Property FC12c3(ByVal bolNegative As Boolean) As Long
            Get
                Dim obj As Object = Me.Item(dt740_103.FC12c3Column)
                FC12c3 = GetFieldlong(obj, dt740_103.FC12c3Column.ColumnName, bolNegative)
                If Not Object.Equals(Me.Item(dt740_103.FC12c3Column), obj) Then Me.Item(dt740_103.FC12c3Column) = obj
            End Get
        End Property

        ''' <summary>
        ''' FC13 has no sibling columns in this class. Its pair is otherwise identical to the
        ''' others.
        ''' </summary>
        Public Property FC13() As Long
            Get
                Dim obj As Object = Me.Item(dt740_103.FC13Column)
                FC13 = GetFieldlong(obj, dt740_103.FC13Column.ColumnName, False)
                If Not Object.Equals(Me.Item(dt740_103.FC13Column), obj) Then Me.Item(dt740_103.FC13Column) = obj
            End Get
            Set(Value As Long)
                Dim obj As Object = Me.Item(dt740_103.FC13Column)
                SetField(obj, Value, dt740_103.FC13Column.ColumnName)
                Me.Item(dt740_103.FC13Column) = obj
            End Set
        End Property

        Public ReadOnly Property FC13(ByVal bolNegative As Boolean) As Long
            Get
                Dim obj As Object = Me.Item(dt740_103.FC13Column)
                FC13 = GetFieldlong(obj, dt740_103.FC13Column.ColumnName, bolNegative)
                If Not Object.Equals(Me.Item(dt740_103.FC13Column), obj) Then Me.Item(dt740_103.FC13Column) = obj
            End Get
        End Property

        ''' <summary>
        ''' FC14AltreSva, FC14Art105 and FC14Art106 are separate columns from FC14. No code here
        ''' derives FC14 from them or keeps them in step with it.
        ''' </summary>
        Public Property FC14AltreSva() As Long
            Get
                Dim obj As Object = Me.Item(dt740_103.FC14AltreSvaColumn)
                FC14AltreSva = GetFieldlong(obj, dt740_103.FC14AltreSvaColumn.ColumnName, False)
                If Not Object.Equals(Me.Item(dt740_103.FC14AltreSvaColumn), obj) Then Me.Item(dt740_103.FC14AltreSvaColumn) = obj
            End Get
            Set(Value As Long)
                Dim obj As Object = Me.Item(dt740_103.FC14AltreSvaColumn)
                SetField(obj, Value, dt740_103.FC14AltreSvaColumn.ColumnName)
                Me.Item(dt740_103.FC14AltreSvaColumn) = obj
            End Set
        End Property

        Public ReadOnly Property FC14AltreSva(ByVal bolNegative As Boolean) As Long
            Get
                Dim obj As Object = Me.Item(dt740_103.FC14AltreSvaColumn)
                FC14AltreSva = GetFieldlong(obj, dt740_103.FC14AltreSvaColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me.Item(dt740_103.FC14AltreSvaColumn), obj) Then Me.Item(dt740_103.FC14AltreSvaColumn) = obj
            End Get
        End Property

        Public Property FC14Art105() As Long
            Get
                Dim obj As Object = Me.Item(dt740_103.FC14Art105Column)
                ' A read of FC14Art105 can write to FC14Art105 only. The write-back always targets
                ' the same column that was read.
                FC14Art105 = GetFieldlong(obj, dt740_103.FC14Art105Column.ColumnName, False)
                If Not Object.Equals(Me.Item(dt740_103.FC14Art105Column), obj) Then Me.Item(dt740_103.FC14Art105Column) = obj
            End Get
            Set(Value As Long)
                Dim obj As Object = Me.Item(dt740_103.FC14Art105Column)
                SetField(obj, Value, dt740_103.FC14Art105Column.ColumnName)
                Me.Item(dt740_103.FC14Art105Column) = obj
            End Set
        End Property

        Public ReadOnly Property FC14Art105(ByVal bolNegative As Boolean) As Long
            Get
                Dim obj As Object = Me.Item(dt740_103.FC14Art105Column)
                FC14Art105 = GetFieldlong(obj, dt740_103.FC14Art105Column.ColumnName, bolNegative)
                If Not Object.Equals(Me.Item(dt740_103.FC14Art105Column), obj) Then Me.Item(dt740_103.FC14Art105Column) = obj
            End Get
        End Property

        Public Property FC14Art106() As Long
            Get
                Dim obj As Object = Me.Item(dt740_103.FC14Art106Column)
                FC14Art106 = GetFieldlong(obj, dt740_103.FC14Art106Column.ColumnName, False)
                If Not Object.Equals(Me.Item(dt740_103.FC14Art106Column), obj) Then Me.Item(dt740_103.FC14Art106Column) = obj
            End Get
            Set(Value As Long)
                Dim obj As Object = Me.Item(dt740_103.FC14Art106Column)
                SetField(obj, Value, dt740_103.FC14Art106Column.ColumnName)
                Me.Item(dt740_103.FC14Art106Column) = obj
            End Set
        End Property

        Public ReadOnly Property FC14Art106(ByVal bolNegative As Boolean) As Long
            Get
                Dim obj As Object = Me.Item(dt740_103.FC14Art106Column)
                FC14Art106 = GetFieldlong(obj, dt740_103.FC14Art106Column.ColumnName, bolNegative)
                If Not Object.Equals(Me.Item(dt740_103.FC14Art106Column), obj) Then Me.Item(dt740_103.FC14Art106Column) = obj
            End Get
        End Property

        ''' <summary>
        ''' FC14 is stored in its own cell and read back from it, never recomputed from the other
        ''' FC14 columns.
        ''' </summary>
        Public Property FC14() As Long
            Get
                Dim obj As Object = Me.Item(dt740_103.FC14Column)
                FC14 = GetFieldlong(obj, dt740_103.FC14Column.ColumnName, False)
                If Not Object.Equals(Me.Item(dt740_103.FC14Column), obj) Then Me.Item(dt740_103.FC14Column) = obj
            End Get
            Set(Value As Long)
                Dim obj As Object = Me.Item(dt740_103.FC14Column)
                SetField(obj, Value, dt740_103.FC14Column.ColumnName)
                Me.Item(dt740_103.FC14Column) = obj
            End Set
        End Property

        Public ReadOnly Property FC14(ByVal bolNegative As Boolean) As Long
            Get
                Dim obj As Object = Me.Item(dt740_103.FC14Column)
                FC14 = GetFieldlong(obj, dt740_103.FC14Column.ColumnName, bolNegative)
                If Not Object.Equals(Me.Item(dt740_103.FC14Column), obj) Then Me.Item(dt740_103.FC14Column) = obj
            End Get
        End Property

        ''' <summary>
        ''' FC15DiCui and FC15 are independent cells here. Setting FC15DiCui has no effect on FC15,
        ''' and the reverse holds too.
        ''' </summary>
        Public Property FC15DiCui() As Long
            Get
                Dim obj As Object = Me.Item(dt740_103.FC15DiCuiColumn)
                FC15DiCui = GetFieldlong(obj, dt740_103.FC15DiCuiColumn.ColumnName, False)
                If Not Object.Equals(Me.Item(dt740_103.FC15DiCuiColumn), obj) Then Me.Item(dt740_103.FC15DiCuiColumn) = obj
            End Get
            Set(Value As Long)
                Dim obj As Object = Me.Item(dt740_103.FC15DiCuiColumn)
                SetField(obj, Value, dt740_103.FC15DiCuiColumn.ColumnName)
                Me.Item(dt740_103.FC15DiCuiColumn) = obj
            End Set
        End Property

        Public ReadOnly Property FC15DiCui(ByVal bolNegative As Boolean) As Long
            Get
                Dim obj As Object = Me.Item(dt740_103.FC15DiCuiColumn)
                FC15DiCui = GetFieldlong(obj, dt740_103.FC15DiCuiColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me.Item(dt740_103.FC15DiCuiColumn), obj) Then Me.Item(dt740_103.FC15DiCuiColumn) = obj
            End Get
        End Property

        Public Property FC15() As Long
            Get
                Dim obj As Object = Me.Item(dt740_103.FC15Column)
                FC15 = GetFieldlong(obj, dt740_103.FC15Column.ColumnName, False)
                If Not Object.Equals(Me.Item(dt740_103.FC15Column), obj) Then Me.Item(dt740_103.FC15Column) = obj
            End Get
            Set(Value As Long)
                Dim obj As Object = Me.Item(dt740_103.FC15Column)
                SetField(obj, Value, dt740_103.FC15Column.ColumnName)
                Me.Item(dt740_103.FC15Column) = obj
            End Set
        End Property

        Public ReadOnly Property FC15(ByVal bolNegative As Boolean) As Long
            Get
                Dim obj As Object = Me.Item(dt740_103.FC15Column)
                ' Passing True gives the helper the sign flag, while the column name and the cell
                ' snapshot stay the same as in the plain read.
                FC15 = GetFieldlong(obj, dt740_103.FC15Column.ColumnName, bolNegative)
                If Not Object.Equals(Me.Item(dt740_103.FC15Column), obj) Then Me.Item(dt740_103.FC15Column) = obj
            End Get
        End Property

        ''' <summary>
        ''' FC16AltreSp, FC16c1 and FC16c2 are separate columns. Any relation among them is up to
        ''' the callers, since none of these accessors reads another column.
        ''' </summary>
        Public Property FC16AltreSp() As Long
            Get
                Dim obj As Object = Me.Item(dt740_103.FC16AltreSpColumn)
                FC16AltreSp = GetFieldlong(obj, dt740_103.FC16AltreSpColumn.ColumnName, False)
                If Not Object.Equals(Me.Item(dt740_103.FC16AltreSpColumn), obj) Then Me.Item(dt740_103.FC16AltreSpColumn) = obj
            End Get
            Set(Value As Long)
                Dim obj As Object = Me.Item(dt740_103.FC16AltreSpColumn)
                SetField(obj, Value, dt740_103.FC16AltreSpColumn.ColumnName)
                Me.Item(dt740_103.FC16AltreSpColumn) = obj
            End Set
        End Property

        Public ReadOnly Property FC16AltreSp(ByVal bolNegative As Boolean) As Long
            Get
                Dim obj As Object = Me.Item(dt740_103.FC16AltreSpColumn)
                FC16AltreSp = GetFieldlong(obj, dt740_103.FC16AltreSpColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me.Item(dt740_103.FC16AltreSpColumn), obj) Then Me.Item(dt740_103.FC16AltreSpColumn) = obj
            End Get
        End Property

        Public Property FC16c1() As Long
            Get
                Dim obj As Object = Me.Item(dt740_103.FC16c1Column)
                FC16c1 = GetFieldlong(obj, dt740_103.FC16c1Column.ColumnName, False)
                If Not Object.Equals(Me.Item(dt740_103.FC16c1Column), obj) Then Me.Item(dt740_103.FC16c1Column) = obj
            End Get
            Set(Value As Long)
                Dim obj As Object = Me.Item(dt740_103.FC16c1Column)
                SetField(obj, Value, dt740_103.FC16c1Column.ColumnName)
                ' As in every setter, obj is assigned without comparison. Assigning the value
                ' FC16c1 already holds still goes through the indexer.
                Me.Item(dt740_103.FC16c1Column) = obj
            End Set
        End Property

        Public ReadOnly Property FC16c1(ByVal bolNegative As Boolean) As Long
            Get
                Dim obj As Object = Me.Item(dt740_103.FC16c1Column)
                FC16c1 = GetFieldlong(obj, dt740_103.FC16c1Column.ColumnName, bolNegative)
                If Not Object.Equals(Me.Item(dt740_103.FC16c1Column), obj) Then Me.Item(dt740_103.FC16c1Column) = obj
            End Get
        End Property

        Public Property FC16c2() As Long
            Get
                Dim obj As Object = Me.Item(dt740_103.FC16c2Column)
                FC16c2 = GetFieldlong(obj, dt740_103.FC16c2Column.ColumnName, False)
                If Not Object.Equals(Me.Item(dt740_103.FC16c2Column), obj) Then Me.Item(dt740_103.FC16c2Column) = obj
            End Get
            Set(Value As Long)
                Dim obj As Object = Me.Item(dt740_103.FC16c2Column)
                SetField(obj, Value, dt740_103.FC16c2Column.ColumnName)
                ' This write can mark an Unchanged row as Modified, whether or not the stored
                ' value actually differs.
                Me.Item(dt740_103.FC16c2Column) = obj
            End Set
        End Property

        ''' <summary>
        ''' Like every signed overload, this reads the cell and stores obj back only if it changed.
        ''' As with the plain getter, a plain read raises no events and has no read-only failure.
        ''' </summary>
        Public ReadOnly Property FC16c2(ByVal bolNegative As Boolean) As Long
            Get
                Dim obj As Object = Me.Item(dt740_103.FC16c2Column)
                FC16c2 = GetFieldlong(obj, dt740_103.FC16c2Column.ColumnName, bolNegative)
                ' Only a value in obj that differs from the cell, by value or by type, reaches the
                ' indexer here. An equal result leaves the row state and events untouched.
                If Not Object.Equals(Me.Item(dt740_103.FC16c2Column), obj) Then Me.Item(dt740_103.FC16c2Column) = obj
            End Get
        End Property

    End Class

End Class
