Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_154

  Inherits DataSetBase

	Partial Public Class _740_154Row
		Inherits DataRowBase

#Region "Gestione campi"
    ''' <summary>
    ''' Flag form only. This region has no plain C_Cos11_10 property, so callers read this column as
    ''' C_Cos11_10(False) for the plain value, and it cannot be set through this region.
    ''' </summary>
    Public ReadOnly Property C_Cos11_10(bolNegative As Boolean) As Decimal
      Get
        ' Indexing by the DataColumn object needs no name lookup on each access. On a row whose
        ' state is Deleted, this read throws before GetFieldDec runs, in both getters and setters.
        Dim obj = Me.Item(dt740_154.C_Cos11_10Column)
        ' bolNegative goes straight to GetFieldDec. The column name goes with it, so that method
        ' knows which field it is handling.
        Dim Value = MyBase.GetFieldDec(obj, dt740_154.C_Cos11_10Column.ColumnName, bolNegative)
        ' Reading writes only on a change. obj goes back into the row after GetFieldDec only if it
        ' no longer matches the cell, so a plain get raises no ColumnChanging or ColumnChanged
        ' events. Removing this line would drop whatever change GetFieldDec leaves in obj.
        ' Every getter below repeats this step.
        If Not Object.Equals(Me.Item(dt740_154.C_Cos11_10Column), obj) Then Me.Item(dt740_154.C_Cos11_10Column) = obj
        ' Value comes from GetFieldDec, not from casting the cell, so any conversion that method
        ' applies decides what the caller gets. The store-back above has already run when this
        ' returns, so the row is current by then and any handler fired by that write has already
        ' run. A handler that reads this same property re-enters this getter during the write.
        Return Value
      End Get
    End Property

    ''' <summary>
    ''' Read and write form. Its getter is the flag form with False hard-coded, so C_Spe11_10 and
    ''' C_Spe11_10(False) always return the same value.
    ''' </summary>
    Public Property C_Spe11_10 As Decimal
      Get
        ' The cell is read here into obj and read again for the comparison two lines down, so that
        ' comparison sees the cell as it stands after GetFieldDec, not a copy taken before it.
        Dim obj = Me.Item(dt740_154.C_Spe11_10Column)
        Dim Value = MyBase.GetFieldDec(obj, dt740_154.C_Spe11_10Column.ColumnName, False)
        ' The shared Object.Equals returns True when both sides are the same reference or both are
        ' Nothing, and False when only one side is Nothing. Otherwise it calls Equals on the cell.
        ' DBNull.Value is a single instance, so DBNull against DBNull is equal. Boxed Decimals
        ' compare by value, so 1.0 against 1.00 is equal and nothing is written. A boxed Integer 5
        ' against a boxed Decimal 5 is unequal, so a change of type alone triggers the write.
        If Not Object.Equals(Me.Item(dt740_154.C_Spe11_10Column), obj) Then Me.Item(dt740_154.C_Spe11_10Column) = obj
        Return Value
      End Get
      Set(value As Decimal)
        ' The current cell content is read before SetField, so SetField receives both the old
        ' content in obj and the new value. The content left in obj is then stored back. Storing
        ' before SetField would only write the old content again.
        Dim obj = Me.Item(dt740_154.C_Spe11_10Column)
        ' The setter passes the column name as well, so SetField knows which field it is writing.
        ' The row itself is touched only through the Item reads and writes around this call.
        MyBase.SetField(obj, value, dt740_154.C_Spe11_10Column.ColumnName)
        ' Unlike the getters, the setter stores with no equality check, so every set goes through
        ' the row's full assignment path even when the content is unchanged. That path converts
        ' obj to the column's DataType and throws when it cannot, so a failed conversion surfaces
        ' here, after SetField has already run.
        Me.Item(dt740_154.C_Spe11_10Column) = obj
      End Set
    End Property

    ''' <summary>
    ''' VB lets this parameterized property share its name with the plain one as an overload. The
    ''' compiler chooses it whenever an argument is given, as in C_Spe11_10(True). It has no setter,
    ''' so a value read with the flag can never be written back through it.
    ''' </summary>
    Public ReadOnly Property C_Spe11_10(bolNegative As Boolean) As Decimal
      Get
        ' The flag form repeats the three steps of the plain getter rather than calling it, so an
        ' edit to one getter does not reach the other.
        Dim obj = Me.Item(dt740_154.C_Spe11_10Column)
        Dim Value = MyBase.GetFieldDec(obj, dt740_154.C_Spe11_10Column.ColumnName, bolNegative)
        ' This write sits inside a getter, so a ReadOnly property can still change the row:
        ' ReadOnly only means the property has no setter. Between BeginEdit and EndEdit, Item
        ' reads and writes the proposed version, so a CancelEdit also discards a write made here.
        If Not Object.Equals(Me.Item(dt740_154.C_Spe11_10Column), obj) Then Me.Item(dt740_154.C_Spe11_10Column) = obj
        Return Value
      End Get
    End Property

    ''' <summary>
    ''' Same pattern as C_Spe11_10: a plain get/set property paired with a read-only flag overload.
    ''' Only the column differs. A change to the read, call and store-back order has to be repeated
    ''' in every pair.
    ''' </summary>
    Public Property C_Ded11_10 As Decimal
      Get
        Dim obj = Me.Item(dt740_154.C_Ded11_10Column)
        ' False here keeps the plain getter equal to C_Ded11_10(False). Changing it would make the
        ' two forms of the same column disagree.
        Dim Value = MyBase.GetFieldDec(obj, dt740_154.C_Ded11_10Column.ColumnName, False)
        If Not Object.Equals(Me.Item(dt740_154.C_Ded11_10Column), obj) Then Me.Item(dt740_154.C_Ded11_10Column) = obj
        Return Value
      End Get
      Set(value As Decimal)
        ' The three steps run in this order, so if SetField throws, the store on the last line
        ' never runs and the cell keeps its earlier content.
        Dim obj = Me.Item(dt740_154.C_Ded11_10Column)
        MyBase.SetField(obj, value, dt740_154.C_Ded11_10Column.ColumnName)
        ' Worked trace: the cell holds 3 and a caller writes C_Ded11_10 = 12.5. obj starts as the
        ' boxed 3, and SetField gets that obj, 12.5 and the column's name. Whatever obj holds once
        ' SetField returns becomes the cell's new content.
        Me.Item(dt740_154.C_Ded11_10Column) = obj
      End Set
    End Property

    ''' <summary>
    ''' Calls such as C_Ded11_10(True) bind here. Because the argument is an ordinary Boolean, a
    ''' caller can pass a variable and choose the flag at run time, which the plain form cannot do.
    ''' </summary>
    Public ReadOnly Property C_Ded11_10(bolNegative As Boolean) As Decimal
      Get
        Dim obj = Me.Item(dt740_154.C_Ded11_10Column)
        Dim Value = MyBase.GetFieldDec(obj, dt740_154.C_Ded11_10Column.ColumnName, bolNegative)
        If Not Object.Equals(Me.Item(dt740_154.C_Ded11_10Column), obj) Then Me.Item(dt740_154.C_Ded11_10Column) = obj
        Return Value
      End Get
    End Property

    ''' <summary>
    ''' The getter and setter here are not symmetric: the getter writes only on a mismatch, while
    ''' the setter always writes. Reading C_Res11_10 and assigning the result straight back
    ''' therefore still performs one write.
    ''' </summary>
    Public Property C_Res11_10 As Decimal
      Get
        Dim obj = Me.Item(dt740_154.C_Res11_10Column)
        Dim Value = MyBase.GetFieldDec(obj, dt740_154.C_Res11_10Column.ColumnName, False)
        If Not Object.Equals(Me.Item(dt740_154.C_Res11_10Column), obj) Then Me.Item(dt740_154.C_Res11_10Column) = obj
        Return Value
      End Get
      Set(value As Decimal)
        ' obj is captured before SetField runs. A ColumnChanging handler that throws during the
        ' store below stops the write and leaves the cell as it was before the set.
        Dim obj = Me.Item(dt740_154.C_Res11_10Column)
        MyBase.SetField(obj, value, dt740_154.C_Res11_10Column.ColumnName)
        Me.Item(dt740_154.C_Res11_10Column) = obj
      End Set
    End Property

    Public ReadOnly Property C_Res11_10(bolNegative As Boolean) As Decimal
      Get
        Dim obj = Me.Item(dt740_154.C_Res11_10Column)
        Dim Value = MyBase.GetFieldDec(obj, dt740_154.C_Res11_10Column.ColumnName, bolNegative)
        If Not Object.Equals(Me.Item(dt740_154.C_Res11_10Column), obj) Then Me.Item(dt740_154.C_Res11_10Column) = obj
        Return Value
      End Get
    End Property

    ''' <summary>
    ''' Each column gets its own accessor pair. Adding a column means adding both forms and pointing
    ''' all three Item calls in each accessor at the new column. A mismatched column in any one of
    ''' them would read from one cell and write to another.
    ''' </summary>
    Public Property C_Cos15_10 As Decimal
      Get
        Dim obj = Me.Item(dt740_154.C_Cos15_10Column)
        ' GetFieldDec is called through MyBase, which binds to the implementation DataRowBase has
        ' and skips any override of it in this row class. Redefining it here would therefore not
        ' change these accessors.
        Dim Value = MyBase.GetFieldDec(obj, dt740_154.C_Cos15_10Column.ColumnName, False)
        ' Indexing by a DataColumn that belongs to another table throws ArgumentException. Every
        ' Item call here therefore needs the column objects taken from dt740_154 to be those of
        ' this row's own table.
        If Not Object.Equals(Me.Item(dt740_154.C_Cos15_10Column), obj) Then Me.Item(dt740_154.C_Cos15_10Column) = obj
        Return Value
      End Get
      Set(value As Decimal)
        Dim obj = Me.Item(dt740_154.C_Cos15_10Column)
        ' SetField is likewise called through MyBase, so the DataRowBase version runs here
        ' whatever this class itself defines.
        MyBase.SetField(obj, value, dt740_154.C_Cos15_10Column.ColumnName)
        Me.Item(dt740_154.C_Cos15_10Column) = obj
      End Set
    End Property

    Public ReadOnly Property C_Cos15_10(bolNegative As Boolean) As Decimal
      Get
        Dim obj = Me.Item(dt740_154.C_Cos15_10Column)
        Dim Value = MyBase.GetFieldDec(obj, dt740_154.C_Cos15_10Column.ColumnName, bolNegative)
        If Not Object.Equals(Me.Item(dt740_154.C_Cos15_10Column), obj) Then Me.Item(dt740_154.C_Cos15_10Column) = obj
        Return Value
      End Get
    End Property

    Public Property C_Spe15_10 As Decimal
      Get
        Dim obj = Me.Item(dt740_154.C_Spe15_10Column)
        Dim Value = MyBase.GetFieldDec(obj, dt740_154.C_Spe15_10Column.ColumnName, False)
        ' If GetFieldDec throws, the store-back and the return are both skipped. A failed read
        ' leaves the cell as it was, and the exception reaches the caller of the property.
        If Not Object.Equals(Me.Item(dt740_154.C_Spe15_10Column), obj) Then Me.Item(dt740_154.C_Spe15_10Column) = obj
        Return Value
      End Get
      Set(value As Decimal)
        Dim obj = Me.Item(dt740_154.C_Spe15_10Column)
        ' value is a Decimal, so assigning Nothing to this property passes 0 to SetField. Through
        ' this setter, any other cell content, such as DBNull, can only come from what SetField
        ' leaves in obj.
        MyBase.SetField(obj, value, dt740_154.C_Spe15_10Column.ColumnName)
        Me.Item(dt740_154.C_Spe15_10Column) = obj
      End Set
    End Property

    Public ReadOnly Property C_Spe15_10(bolNegative As Boolean) As Decimal
      Get
        Dim obj = Me.Item(dt740_154.C_Spe15_10Column)
        Dim Value = MyBase.GetFieldDec(obj, dt740_154.C_Spe15_10Column.ColumnName, bolNegative)
        If Not Object.Equals(Me.Item(dt740_154.C_Spe15_10Column), obj) Then Me.Item(dt740_154.C_Spe15_10Column) = obj
        Return Value
      End Get
    End Property

    Public Property C_Ded15_10 As Decimal
      Get
        Dim obj = Me.Item(dt740_154.C_Ded15_10Column)
        Dim Value = MyBase.GetFieldDec(obj, dt740_154.C_Ded15_10Column.ColumnName, False)
        If Not Object.Equals(Me.Item(dt740_154.C_Ded15_10Column), obj) Then Me.Item(dt740_154.C_Ded15_10Column) = obj
        Return Value
      End Get
      Set(value As Decimal)
        Dim obj = Me.Item(dt740_154.C_Ded15_10Column)
        MyBase.SetField(obj, value, dt740_154.C_Ded15_10Column.ColumnName)
        ' If the column's ReadOnly flag is set, this assignment can throw ReadOnlyException, and
        ' whatever SetField produced in obj is then never stored.
        Me.Item(dt740_154.C_Ded15_10Column) = obj
      End Set
    End Property

    Public ReadOnly Property C_Ded15_10(bolNegative As Boolean) As Decimal
      Get
        Dim obj = Me.Item(dt740_154.C_Ded15_10Column)
        Dim Value = MyBase.GetFieldDec(obj, dt740_154.C_Ded15_10Column.ColumnName, bolNegative)
        If Not Object.Equals(Me.Item(dt740_154.C_Ded15_10Column), obj) Then Me.Item(dt740_154.C_Ded15_10Column) = obj
        Return Value
      End Get
    End Property

    Public Property C_Res15_10 As Decimal
      Get
        Dim obj = Me.Item(dt740_154.C_Res15_10Column)
        Dim Value = MyBase.GetFieldDec(obj, dt740_154.C_Res15_10Column.ColumnName, False)
        ' A write made by this getter goes through the same row assignment as a set. RejectChanges
        ' undoes it like any other change, and GetChanges can include the row because of it.
        If Not Object.Equals(Me.Item(dt740_154.C_Res15_10Column), obj) Then Me.Item(dt740_154.C_Res15_10Column) = obj
        Return Value
      End Get
      Set(value As Decimal)
        Dim obj = Me.Item(dt740_154.C_Res15_10Column)
        MyBase.SetField(obj, value, dt740_154.C_Res15_10Column.ColumnName)
        Me.Item(dt740_154.C_Res15_10Column) = obj
      End Set
    End Property

    Public ReadOnly Property C_Res15_10(bolNegative As Boolean) As Decimal
      Get
        Dim obj = Me.Item(dt740_154.C_Res15_10Column)
        Dim Value = MyBase.GetFieldDec(obj, dt740_154.C_Res15_10Column.ColumnName, bolNegative)
        If Not Object.Equals(Me.Item(dt740_154.C_Res15_10Column), obj) Then Me.Item(dt740_154.C_Res15_10Column) = obj
        Return Value
      End Get
    End Property

    Public Property C_Cos25_10 As Decimal
      Get
        Dim obj = Me.Item(dt740_154.C_Cos25_10Column)
        Dim Value = MyBase.GetFieldDec(obj, dt740_154.C_Cos25_10Column.ColumnName, False)
        ' The comparison is against the cell as read again, not against the returned Value. A cell
        ' that GetFieldDec leaves unchanged is never written, even when Value differs from the raw
        ' content. For example, the cell may hold DBNull while the getter still returns a Decimal.
        If Not Object.Equals(Me.Item(dt740_154.C_Cos25_10Column), obj) Then Me.Item(dt740_154.C_Cos25_10Column) = obj
        Return Value
      End Get
      Set(value As Decimal)
        Dim obj = Me.Item(dt740_154.C_Cos25_10Column)
        MyBase.SetField(obj, value, dt740_154.C_Cos25_10Column.ColumnName)
        ' The value argument is never stored directly. The cell receives obj, so what SetField
        ' does with value decides the stored content.
        Me.Item(dt740_154.C_Cos25_10Column) = obj
      End Set
    End Property

    Public ReadOnly Property C_Cos25_10(bolNegative As Boolean) As Decimal
      Get
        Dim obj = Me.Item(dt740_154.C_Cos25_10Column)
        Dim Value = MyBase.GetFieldDec(obj, dt740_154.C_Cos25_10Column.ColumnName, bolNegative)
        If Not Object.Equals(Me.Item(dt740_154.C_Cos25_10Column), obj) Then Me.Item(dt740_154.C_Cos25_10Column) = obj
        Return Value
      End Get
    End Property

    Public Property C_Spe25_10 As Decimal
      Get
        Dim obj = Me.Item(dt740_154.C_Spe25_10Column)
        Dim Value = MyBase.GetFieldDec(obj, dt740_154.C_Spe25_10Column.ColumnName, False)
        If Not Object.Equals(Me.Item(dt740_154.C_Spe25_10Column), obj) Then Me.Item(dt740_154.C_Spe25_10Column) = obj
        Return Value
      End Get
      Set(value As Decimal)
        Dim obj = Me.Item(dt740_154.C_Spe25_10Column)
        ' The column name is read from ColumnName on every call rather than kept anywhere.
        ' Renaming the column changes the name SetField receives without any edit here.
        MyBase.SetField(obj, value, dt740_154.C_Spe25_10Column.ColumnName)
        Me.Item(dt740_154.C_Spe25_10Column) = obj
      End Set
    End Property

    Public ReadOnly Property C_Spe25_10(bolNegative As Boolean) As Decimal
      Get
        Dim obj = Me.Item(dt740_154.C_Spe25_10Column)
        Dim Value = MyBase.GetFieldDec(obj, dt740_154.C_Spe25_10Column.ColumnName, bolNegative)
        If Not Object.Equals(Me.Item(dt740_154.C_Spe25_10Column), obj) Then Me.Item(dt740_154.C_Spe25_10Column) = obj
        Return Value
      End Get
    End Property

    Public Property C_Ded25_10 As Decimal
      Get
        Dim obj = Me.Item(dt740_154.C_Ded25_10Column)
        Dim Value = MyBase.GetFieldDec(obj, dt740_154.C_Ded25_10Column.ColumnName, False)
        If Not Object.Equals(Me.Item(dt740_154.C_Ded25_10Column), obj) Then Me.Item(dt740_154.C_Ded25_10Column) = obj
        Return Value
      End Get
      Set(value As Decimal)
        Dim obj = Me.Item(dt740_154.C_Ded25_10Column)
        MyBase.SetField(obj, value, dt740_154.C_Ded25_10Column.ColumnName)
        Me.Item(dt740_154.C_Ded25_10Column) = obj
      End Set
    End Property

    Public ReadOnly Property C_Ded25_10(bolNegative As Boolean) As Decimal
      Get
        Dim obj = Me.Item(dt740_154.C_Ded25_10Column)
        Dim Value = MyBase.GetFieldDec(obj, dt740_154.C_Ded25_10Column.ColumnName, bolNegative)
        If Not Object.Equals(Me.Item(dt740_154.C_Ded25_10Column), obj) Then Me.Item(dt740_154.C_Ded25_10Column) = obj
        Return Value
      End Get
    End Property

    Public Property C_Res25_10 As Decimal
      Get
        Dim obj = Me.Item(dt740_154.C_Res25_10Column)
        ' The accessors keep no state of their own: obj and Value are locals, so the row cell is
        ' the only place a value lives between calls.
        Dim Value = MyBase.GetFieldDec(obj, dt740_154.C_Res25_10Column.ColumnName, False)
        If Not Object.Equals(Me.Item(dt740_154.C_Res25_10Column), obj) Then Me.Item(dt740_154.C_Res25_10Column) = obj
        Return Value
      End Get
      Set(value As Decimal)
        Dim obj = Me.Item(dt740_154.C_Res25_10Column)
        MyBase.SetField(obj, value, dt740_154.C_Res25_10Column.ColumnName)
        Me.Item(dt740_154.C_Res25_10Column) = obj
      End Set
    End Property

    Public ReadOnly Property C_Res25_10(bolNegative As Boolean) As Decimal
      Get
        Dim obj = Me.Item(dt740_154.C_Res25_10Column)
        Dim Value = MyBase.GetFieldDec(obj, dt740_154.C_Res25_10Column.ColumnName, bolNegative)
        If Not Object.Equals(Me.Item(dt740_154.C_Res25_10Column), obj) Then Me.Item(dt740_154.C_Res25_10Column) = obj
        Return Value
      End Get
    End Property

    Public Property C_Cos5_11 As Decimal
      Get
        Dim obj = Me.Item(dt740_154.C_Cos5_11Column)
        Dim Value = MyBase.GetFieldDec(obj, dt740_154.C_Cos5_11Column.ColumnName, False)
        ' Value is computed before the store-back. If the store throws, for instance from a
        ' ColumnChanging handler, the computed Value is lost and the caller gets the exception
        ' instead.
        If Not Object.Equals(Me.Item(dt740_154.C_Cos5_11Column), obj) Then Me.Item(dt740_154.C_Cos5_11Column) = obj
        Return Value
      End Get
      Set(value As Decimal)
        Dim obj = Me.Item(dt740_154.C_Cos5_11Column)
        MyBase.SetField(obj, value, dt740_154.C_Cos5_11Column.ColumnName)
        Me.Item(dt740_154.C_Cos5_11Column) = obj
      End Set
    End Property

    Public ReadOnly Property C_Cos5_11(bolNegative As Boolean) As Decimal
      Get
        Dim obj = Me.Item(dt740_154.C_Cos5_11Column)
        Dim Value = MyBase.GetFieldDec(obj, dt740_154.C_Cos5_11Column.ColumnName, bolNegative)
        If Not Object.Equals(Me.Item(dt740_154.C_Cos5_11Column), obj) Then Me.Item(dt740_154.C_Cos5_11Column) = obj
        Return Value
      End Get
    End Property

    Public Property C_Spe5_11 As Decimal
      Get
        Dim obj = Me.Item(dt740_154.C_Spe5_11Column)
        Dim Value = MyBase.GetFieldDec(obj, dt740_154.C_Spe5_11Column.ColumnName, False)
        If Not Object.Equals(Me.Item(dt740_154.C_Spe5_11Column), obj) Then Me.Item(dt740_154.C_Spe5_11Column) = obj
        Return Value
      End Get
      Set(value As Decimal)
        Dim obj = Me.Item(dt740_154.C_Spe5_11Column)
        MyBase.SetField(obj, value, dt740_154.C_Spe5_11Column.ColumnName)
        ' Setting the same value twice calls SetField twice. On the second call, obj is the
        ' content the first call stored, so SetField sees the old and new values already matching.
        Me.Item(dt740_154.C_Spe5_11Column) = obj
      End Set
    End Property

    Public ReadOnly Property C_Spe5_11(bolNegative As Boolean) As Decimal
      Get
        Dim obj = Me.Item(dt740_154.C_Spe5_11Column)
        Dim Value = MyBase.GetFieldDec(obj, dt740_154.C_Spe5_11Column.ColumnName, bolNegative)
        If Not Object.Equals(Me.Item(dt740_154.C_Spe5_11Column), obj) Then Me.Item(dt740_154.C_Spe5_11Column) = obj
        Return Value
      End Get
    End Property

    Public Property C_Ded5_11 As Decimal
      Get
        Dim obj = Me.Item(dt740_154.C_Ded5_11Column)
        Dim Value = MyBase.GetFieldDec(obj, dt740_154.C_Ded5_11Column.ColumnName, False)
        If Not Object.Equals(Me.Item(dt740_154.C_Ded5_11Column), obj) Then Me.Item(dt740_154.C_Ded5_11Column) = obj
        Return Value
      End Get
      Set(value As Decimal)
        Dim obj = Me.Item(dt740_154.C_Ded5_11Column)
        MyBase.SetField(obj, value, dt740_154.C_Ded5_11Column.ColumnName)
        Me.Item(dt740_154.C_Ded5_11Column) = obj
      End Set
    End Property

    Public ReadOnly Property C_Ded5_11(bolNegative As Boolean) As Decimal
      Get
        Dim obj = Me.Item(dt740_154.C_Ded5_11Column)
        Dim Value = MyBase.GetFieldDec(obj, dt740_154.C_Ded5_11Column.ColumnName, bolNegative)
        If Not Object.Equals(Me.Item(dt740_154.C_Ded5_11Column), obj) Then Me.Item(dt740_154.C_Ded5_11Column) = obj
        Return Value
      End Get
    End Property

    Public Property C_Res5_11 As Decimal
      Get
        Dim obj = Me.Item(dt740_154.C_Res5_11Column)
        Dim Value = MyBase.GetFieldDec(obj, dt740_154.C_Res5_11Column.ColumnName, False)
        If Not Object.Equals(Me.Item(dt740_154.C_Res5_11Column), obj) Then Me.Item(dt740_154.C_Res5_11Column) = obj
        Return Value
      End Get
      Set(value As Decimal)
        Dim obj = Me.Item(dt740_154.C_Res5_11Column)
        ' The value parameter is a Decimal. A caller converting a Double outside Decimal's range
        ' gets an OverflowException before this setter body starts, so no Item read or SetField
        ' call happens.
        MyBase.SetField(obj, value, dt740_154.C_Res5_11Column.ColumnName)
        Me.Item(dt740_154.C_Res5_11Column) = obj
      End Set
    End Property

    Public ReadOnly Property C_Res5_11(bolNegative As Boolean) As Decimal
      Get
        Dim obj = Me.Item(dt740_154.C_Res5_11Column)
        Dim Value = MyBase.GetFieldDec(obj, dt740_154.C_Res5_11Column.ColumnName, bolNegative)
        If Not Object.Equals(Me.Item(dt740_154.C_Res5_11Column), obj) Then Me.Item(dt740_154.C_Res5_11Column) = obj
        Return Value
      End Get
    End Property

    Public Property C_Cos11_11 As Decimal
      Get
        Dim obj = Me.Item(dt740_154.C_Cos11_11Column)
        Dim Value = MyBase.GetFieldDec(obj, dt740_154.C_Cos11_11Column.ColumnName, False)
        If Not Object.Equals(Me.Item(dt740_154.C_Cos11_11Column), obj) Then Me.Item(dt740_154.C_Cos11_11Column) = obj
        Return Value
      End Get
      Set(value As Decimal)
        Dim obj = Me.Item(dt740_154.C_Cos11_11Column)
        MyBase.SetField(obj, value, dt740_154.C_Cos11_11Column.ColumnName)
        Me.Item(dt740_154.C_Cos11_11Column) = obj
      End Set
    End Property

    Public ReadOnly Property C_Cos11_11(bolNegative As Boolean) As Decimal
      Get
        Dim obj = Me.Item(dt740_154.C_Cos11_11Column)
        Dim Value = MyBase.GetFieldDec(obj, dt740_154.C_Cos11_11Column.ColumnName, bolNegative)
        If Not Object.Equals(Me.Item(dt740_154.C_Cos11_11Column), obj) Then Me.Item(dt740_154.C_Cos11_11Column) = obj
        Return Value
      End Get
    End Property

    Public Property C_Spe11_11 As Decimal
      Get
        Dim obj = Me.Item(dt740_154.C_Spe11_11Column)
        Dim Value = MyBase.GetFieldDec(obj, dt740_154.C_Spe11_11Column.ColumnName, False)
        If Not Object.Equals(Me.Item(dt740_154.C_Spe11_11Column), obj) Then Me.Item(dt740_154.C_Spe11_11Column) = obj
        Return Value
      End Get
      Set(value As Decimal)
        Dim obj = Me.Item(dt740_154.C_Spe11_11Column)
        MyBase.SetField(obj, value, dt740_154.C_Spe11_11Column.ColumnName)
        Me.Item(dt740_154.C_Spe11_11Column) = obj
      End Set
    End Property

    Public ReadOnly Property C_Spe11_11(bolNegative As Boolean) As Decimal
      Get
        Dim obj = Me.Item(dt740_154.C_Spe11_11Column)
        Dim Value = MyBase.GetFieldDec(obj, dt740_154.C_Spe11_11Column.ColumnName, bolNegative)
        If Not Object.Equals(Me.Item(dt740_154.C_Spe11_11Column), obj) Then Me.Item(dt740_154.C_Spe11_11Column) = obj
        Return Value
      End Get
    End Property

    Public Property C_Ded11_11 As Decimal
      Get
        Dim obj = Me.Item(dt740_154.C_Ded11_11Column)
        Dim Value = MyBase.GetFieldDec(obj, dt740_154.C_Ded11_11Column.ColumnName, False)
        If Not Object.Equals(Me.Item(dt740_154.C_Ded11_11Column), obj) Then Me.Item(dt740_154.C_Ded11_11Column) = obj
        Return Value
      End Get
      Set(value As Decimal)
        Dim obj = Me.Item(dt740_154.C_Ded11_11Column)
        MyBase.SetField(obj, value, dt740_154.C_Ded11_11Column.ColumnName)
        Me.Item(dt740_154.C_Ded11_11Column) = obj
      End Set
    End Property

    Public ReadOnly Property C_Ded11_11(bolNegative As Boolean) As Decimal
      Get
        Dim obj = Me.Item(dt740_154.C_Ded11_11Column)
        ' This form and the plain C_Ded11_11 read the same cell. They can only return different
        ' numbers through what GetFieldDec does with the flag.
        Dim Value = MyBase.GetFieldDec(obj, dt740_154.C_Ded11_11Column.ColumnName, bolNegative)
        If Not Object.Equals(Me.Item(dt740_154.C_Ded11_11Column), obj) Then Me.Item(dt740_154.C_Ded11_11Column) = obj
        Return Value
      End Get
    End Property

    Public Property C_Res11_11 As Decimal
      Get
        Dim obj = Me.Item(dt740_154.C_Res11_11Column)
        Dim Value = MyBase.GetFieldDec(obj, dt740_154.C_Res11_11Column.ColumnName, False)
        If Not Object.Equals(Me.Item(dt740_154.C_Res11_11Column), obj) Then Me.Item(dt740_154.C_Res11_11Column) = obj
        Return Value
      End Get
      Set(value As Decimal)
        Dim obj = Me.Item(dt740_154.C_Res11_11Column)
        MyBase.SetField(obj, value, dt740_154.C_Res11_11Column.ColumnName)
        Me.Item(dt740_154.C_Res11_11Column) = obj
      End Set
    End Property

    Public ReadOnly Property C_Res11_11(bolNegative As Boolean) As Decimal
      Get
        Dim obj = Me.Item(dt740_154.C_Res11_11Column)
        Dim Value = MyBase.GetFieldDec(obj, dt740_154.C_Res11_11Column.ColumnName, bolNegative)
        If Not Object.Equals(Me.Item(dt740_154.C_Res11_11Column), obj) Then Me.Item(dt740_154.C_Res11_11Column) = obj
        Return Value
      End Get
    End Property

    Public Property C_Cos15_11 As Decimal
      Get
        Dim obj = Me.Item(dt740_154.C_Cos15_11Column)
        Dim Value = MyBase.GetFieldDec(obj, dt740_154.C_Cos15_11Column.ColumnName, False)
        ' Each accessor touches only its own column's cell. Setting C_Cos15_11 writes that one
        ' cell and leaves the other columns as they are, unless a row event handler changes them.
        If Not Object.Equals(Me.Item(dt740_154.C_Cos15_11Column), obj) Then Me.Item(dt740_154.C_Cos15_11Column) = obj
        Return Value
      End Get
      Set(value As Decimal)
        Dim obj = Me.Item(dt740_154.C_Cos15_11Column)
        MyBase.SetField(obj, value, dt740_154.C_Cos15_11Column.ColumnName)
        Me.Item(dt740_154.C_Cos15_11Column) = obj
      End Set
    End Property

    Public ReadOnly Property C_Cos15_11(bolNegative As Boolean) As Decimal
      Get
        Dim obj = Me.Item(dt740_154.C_Cos15_11Column)
        Dim Value = MyBase.GetFieldDec(obj, dt740_154.C_Cos15_11Column.ColumnName, bolNegative)
        If Not Object.Equals(Me.Item(dt740_154.C_Cos15_11Column), obj) Then Me.Item(dt740_154.C_Cos15_11Column) = obj
        Return Value
      End Get
    End Property

    Public Property C_Spe15_11 As Decimal
      Get
        Dim obj = Me.Item(dt740_154.C_Spe15_11Column)
        Dim Value = MyBase.GetFieldDec(obj, dt740_154.C_Spe15_11Column.ColumnName, False)
        If Not Object.Equals(Me.Item(dt740_154.C_Spe15_11Column), obj) Then Me.Item(dt740_154.C_Spe15_11Column) = obj
        Return Value
      End Get
      Set(value As Decimal)
        Dim obj = Me.Item(dt740_154.C_Spe15_11Column)
        MyBase.SetField(obj, value, dt740_154.C_Spe15_11Column.ColumnName)
        ' Between BeginEdit and EndEdit this store lands on the proposed version. The current
        ' version shows it only after EndEdit, and CancelEdit drops it.
        Me.Item(dt740_154.C_Spe15_11Column) = obj
      End Set
    End Property

    Public ReadOnly Property C_Spe15_11(bolNegative As Boolean) As Decimal
      Get
        Dim obj = Me.Item(dt740_154.C_Spe15_11Column)
        Dim Value = MyBase.GetFieldDec(obj, dt740_154.C_Spe15_11Column.ColumnName, bolNegative)
        If Not Object.Equals(Me.Item(dt740_154.C_Spe15_11Column), obj) Then Me.Item(dt740_154.C_Spe15_11Column) = obj
        Return Value
      End Get
    End Property

    ''' <summary>
    ''' Plain form only. Reads pass False to GetFieldDec, and this column has no overload taking
    ''' bolNegative.
    ''' </summary>
    Public Property C_Ded15_11 As Decimal
      Get
        ' With no flag overload, a call written as C_Ded15_11(True) does not compile, since
        ' Decimal has no default property to index. Reading this column with a flag means adding
        ' the overload in the same shape as the others.
        Dim obj = Me.Item(dt740_154.C_Ded15_11Column)
        ' The column name passed here must belong to the same column as the Item index on the line
        ' above, as in every accessor.
        Dim Value = MyBase.GetFieldDec(obj, dt740_154.C_Ded15_11Column.ColumnName, False)
        If Not Object.Equals(Me.Item(dt740_154.C_Ded15_11Column), obj) Then Me.Item(dt740_154.C_Ded15_11Column) = obj
        Return Value
      End Get
      Set(value As Decimal)
        Dim obj = Me.Item(dt740_154.C_Ded15_11Column)
        MyBase.SetField(obj, value, dt740_154.C_Ded15_11Column.ColumnName)
        ' As in every setter, this store is unconditional and comes last. A failure in SetField or
        ' in the assignment leaves the cell unchanged and propagates to the caller.
        Me.Item(dt740_154.C_Ded15_11Column) = obj
      End Set
    End Property

#End Region

	End Class


End Class
