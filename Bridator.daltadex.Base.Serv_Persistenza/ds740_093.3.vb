Imports Bridator.Framework.Base.Serv_DefBase
Partial Public Class ds740_093
    Inherits DataSetBase
    Partial Public Class _740_093Row
        Inherits DataRowBase
        ''' <summary>
        ''' Read-only, and declared only in the flag-taking form. It passes the caller's bolNegative
        ''' to GetFieldLong unchanged and offers no write path.
        ''' </summary>
        Public ReadOnly Property U130c4C(bolNegative As Boolean) As Long
            Get
                ' The column name comes from the same column object as the value, so renaming the
                ' column keeps the two in step.
                Return GetFieldLong(Me(dt740_093.U130c4CColumn), dt740_093.U130c4CColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Each Long field follows one pattern: a read/write property with no arguments that always
        ''' passes False to GetFieldLong, plus a read-only overload that passes the caller's flag.
        ''' For example, U130c5() and U130c5(False) return the same value; only U130c5(True) can
        ''' differ.
        ''' </summary>
        Public Property U130c5() As Long
            Get
                ' The cell is fetched through Me(column) on every read, so the getter returns
                ' whatever the row holds at that moment. The property has no field of its own to
                ' fall out of step with the cell.
                Return GetFieldLong(Me(dt740_093.U130c5Column), dt740_093.U130c5Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Writes take no flag; the negative option exists only on the read side.
                SetField(Me(dt740_093.U130c5Column), value, dt740_093.U130c5Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' VB overloads properties by parameter list, so a call written without arguments binds to
        ''' the read/write form above and never to this one.
        ''' </summary>
        Public ReadOnly Property U130c5(bolNegative As Boolean) As Long
            Get
                ' This line must match the plain getter in its first two arguments, U130c5Column
                ' in both places. Only the third argument may differ between the two forms.
                Return GetFieldLong(Me(dt740_093.U130c5Column), dt740_093.U130c5Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Text field read with GetFieldString, which takes no negative flag, so there is no
        ''' overload for it.
        ''' </summary>
        Public Property U130c6() As String
            Get
                ' GetFieldString takes just the cell and the column name. There is no third
                ' argument here, unlike the Long reader.
                Return GetFieldString(Me(dt740_093.U130c6Column), dt740_093.U130c6Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' SetField's order is cell, new value, column name, while the getters put the name
                ' second. When writing a setter by copying a getter line, the arguments must be
                ' reordered rather than just extended.
                SetField(Me(dt740_093.U130c6Column), value, dt740_093.U130c6Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' When adding or editing a field, keep the getter, the setter and the flag overload on the
        ''' same column. If one of them points at a neighbouring column, it reads or writes a
        ''' different cell and the compiler does not catch it.
        ''' </summary>
        Public Property U140c5() As Long
            Get
                ' This is the same three-part call as every other Long getter here: the cell
                ' value, the name of that same column, and a hard-coded False.
                Return GetFieldLong(Me(dt740_093.U140c5Column), dt740_093.U140c5Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' SetField receives the cell's current contents as well as the assigned value,
                ' because Me(U140c5Column) is evaluated before the call. Both the old and the new
                ' value are therefore in hand when it runs.
                SetField(Me(dt740_093.U140c5Column), value, dt740_093.U140c5Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Because this overload is ReadOnly, writing row.U140c5(True) = x is a compile error.
        ''' Writes must go through row.U140c5 = x.
        ''' </summary>
        Public ReadOnly Property U140c5(bolNegative As Boolean) As Long
            Get
                ' bolNegative is forwarded untouched. Whatever effect it has is decided inside
                ' GetFieldLong, not in this property.
                Return GetFieldLong(Me(dt740_093.U140c5Column), dt740_093.U140c5Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property U160() As Long
            Get
                ' No setting on the row can switch this getter to the bolNegative behaviour. Code
                ' that needs it has to call the overload explicitly.
                Return GetFieldLong(Me(dt740_093.U160Column), dt740_093.U160Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The assigned Long is neither range-checked nor converted here. Any rule about
                ' acceptable values lives in SetField.
                SetField(Me(dt740_093.U160Column), value, dt740_093.U160Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property U160(bolNegative As Boolean) As Long
            Get
                ' This is the same call as the U160 getter except for the flag, so U160(False) and
                ' U160 are interchangeable for reads.
                Return GetFieldLong(Me(dt740_093.U160Column), dt740_093.U160Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property U512ResRU() As Long
            Get
                ' The name passed is read from U512ResRUColumn.ColumnName at call time, so it
                ' always matches the column the value came from.
                Return GetFieldLong(Me(dt740_093.U512ResRUColumn), dt740_093.U512ResRUColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The setter names the same column object twice, once for the cell and once for
                ' its name. Both must be changed together when retargeting the property.
                SetField(Me(dt740_093.U512ResRUColumn), value, dt740_093.U512ResRUColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property U512ResRU(bolNegative As Boolean) As Long
            Get
                ' This returns a Long like its plain sibling. The flag does not change the return
                ' type, only what GetFieldLong is asked to do.
                Return GetFieldLong(Me(dt740_093.U512ResRUColumn), dt740_093.U512ResRUColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property U512Man() As Long
            Get
                ' The U512Man getter, setter and overload below all point at U512ManColumn, and
                ' that pairing must hold for all three.
                Return GetFieldLong(Me(dt740_093.U512ManColumn), dt740_093.U512ManColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Assignments to U512Man affect only U512ManColumn's cell through this code.
                SetField(Me(dt740_093.U512ManColumn), value, dt740_093.U512ManColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property U512Man(bolNegative As Boolean) As Long
            Get
                ' The overload takes one Boolean. Calling U512Man with any other argument type
                ' will not bind to it.
                Return GetFieldLong(Me(dt740_093.U512ManColumn), dt740_093.U512ManColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property U512c1() As Long
            Get
                ' U512c1 to U512c5 are five columns with identical handling. Their names differ by
                ' one digit, so pointing a property at the neighbouring column still compiles and
                ' silently reads the wrong cell.
                Return GetFieldLong(Me(dt740_093.U512c1Column), dt740_093.U512c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Both column references on this line must say U512c1Column. A mismatch would pass
                ' one column's cell with another column's name.
                SetField(Me(dt740_093.U512c1Column), value, dt740_093.U512c1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property U512c1(bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(dt740_093.U512c1Column), dt740_093.U512c1Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property U512c2() As Long
            Get
                ' This reads U512c2Column with the flag fixed at False, following the same pattern
                ' as U512c1.
                Return GetFieldLong(Me(dt740_093.U512c2Column), dt740_093.U512c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_093.U512c2Column), value, dt740_093.U512c2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property U512c2(bolNegative As Boolean) As Long
            Get
                ' The caller's flag is forwarded as given, for column U512c2 only.
                Return GetFieldLong(Me(dt740_093.U512c2Column), dt740_093.U512c2Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property U512c3() As Long
            Get
                Return GetFieldLong(Me(dt740_093.U512c3Column), dt740_093.U512c3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' This writes U512c3's cell. The matching getter and overload must target
                ' U512c3Column as well.
                SetField(Me(dt740_093.U512c3Column), value, dt740_093.U512c3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property U512c3(bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(dt740_093.U512c3Column), dt740_093.U512c3Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property U512c4() As Long
            Get
                Return GetFieldLong(Me(dt740_093.U512c4Column), dt740_093.U512c4Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_093.U512c4Column), value, dt740_093.U512c4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property U512c4(bolNegative As Boolean) As Long
            Get
                ' The U512c4 overload behaves like every other flag overload. It has no setter, so
                ' row.U512c4(x) can only be read.
                Return GetFieldLong(Me(dt740_093.U512c4Column), dt740_093.U512c4Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property U512c5() As Long
            Get
                Return GetFieldLong(Me(dt740_093.U512c5Column), dt740_093.U512c5Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' This last setter in the U512c run passes U512c5Column for both the cell and the
                ' name.
                SetField(Me(dt740_093.U512c5Column), value, dt740_093.U512c5Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property U512c5(bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(dt740_093.U512c5Column), dt740_093.U512c5Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property U513_DiCuiF24() As Long
            Get
                ' U513_DiCuiF24 and U513 are separate properties on separate columns. Setting one
                ' does not alter the other's cell in this class.
                Return GetFieldLong(Me(dt740_093.U513_DiCuiF24Column), dt740_093.U513_DiCuiF24Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_093.U513_DiCuiF24Column), value, dt740_093.U513_DiCuiF24Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property U513_DiCuiF24(bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(dt740_093.U513_DiCuiF24Column), dt740_093.U513_DiCuiF24Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property U513() As Long
            Get
                ' This reads U513Column, the plain counterpart of U513_DiCuiF24, which is held in
                ' its own column.
                Return GetFieldLong(Me(dt740_093.U513Column), dt740_093.U513Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_093.U513Column), value, dt740_093.U513Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property U513(bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(dt740_093.U513Column), dt740_093.U513Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property U514() As Long
            Get
                ' The U514 getter passes False, so U514 and U514(False) make the same GetFieldLong
                ' call.
                Return GetFieldLong(Me(dt740_093.U514Column), dt740_093.U514Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_093.U514Column), value, dt740_093.U514Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property U514(bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(dt740_093.U514Column), dt740_093.U514Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property U515() As Long
            Get
                ' U515 uses the same Long triple as the fields before it, reading only U515Column.
                Return GetFieldLong(Me(dt740_093.U515Column), dt740_093.U515Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_093.U515Column), value, dt740_093.U515Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property U515(bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(dt740_093.U515Column), dt740_093.U515Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Stored as Short and read with GetFieldShort. Like the text field, it has no
        ''' negative-value overload.
        ''' </summary>
        Public Property U516_Flag() As Short
            Get
                ' GetFieldShort, like GetFieldString, takes only the cell and the name, so this
                ' field cannot carry a negative flag.
                Return GetFieldShort(Me(dt740_093.U516_FlagColumn), dt740_093.U516_FlagColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' SetField receives a Short here. Under Option Strict On, assigning an Integer or
                ' Long needs CShort, and CShort(40000) throws OverflowException before SetField is
                ' reached.
                SetField(Me(dt740_093.U516_FlagColumn), value, dt740_093.U516_FlagColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This amount reads and writes its own column, U516Column, separate from the U516_Flag
        ''' column above.
        ''' </summary>
        Public Property U516() As Long
            Get
                ' The types differ between the two U516 properties: U516 returns Long, while
                ' U516_Flag returns Short. Code switching between them must change its variable
                ' type too.
                Return GetFieldLong(Me(dt740_093.U516Column), dt740_093.U516Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_093.U516Column), value, dt740_093.U516Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property U516(bolNegative As Boolean) As Long
            Get
                ' This overload exists for U516 but not for U516_Flag. Calling U516_Flag(True)
                ' does not compile.
                Return GetFieldLong(Me(dt740_093.U516Column), dt740_093.U516Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property U517() As Long
            Get
                ' U517 reads U517Column with the flag fixed at False.
                Return GetFieldLong(Me(dt740_093.U517Column), dt740_093.U517Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_093.U517Column), value, dt740_093.U517Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property U517(bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(dt740_093.U517Column), dt740_093.U517Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property U518() As Long
            Get
                ' U518 follows the same pattern on U518Column. Its overload and setter below use
                ' the same column.
                Return GetFieldLong(Me(dt740_093.U518Column), dt740_093.U518Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_093.U518Column), value, dt740_093.U518Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property U518(bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(dt740_093.U518Column), dt740_093.U518Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property U520() As Long
            Get
                ' The getter names jump from U518 straight to U520. Each property still maps only
                ' to the column carrying its own name.
                Return GetFieldLong(Me(dt740_093.U520Column), dt740_093.U520Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_093.U520Column), value, dt740_093.U520Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property U520(bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(dt740_093.U520Column), dt740_093.U520Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property U521() As Long
            Get
                ' U521 reads U521Column with False, matching the other Long getters.
                Return GetFieldLong(Me(dt740_093.U521Column), dt740_093.U521Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_093.U521Column), value, dt740_093.U521Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property U521(bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(dt740_093.U521Column), dt740_093.U521Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property U522LimComp() As Long
            Get
                ' U522LimComp has its own column, U522LimCompColumn, and its own independent
                ' getter, setter and overload.
                Return GetFieldLong(Me(dt740_093.U522LimCompColumn), dt740_093.U522LimCompColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_093.U522LimCompColumn), value, dt740_093.U522LimCompColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property U522LimComp(bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(dt740_093.U522LimCompColumn), dt740_093.U522LimCompColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property U522c1() As Long
            Get
                ' U522c1 and U522c2 are another numbered run. Check the digit in both column
                ' references when editing them.
                Return GetFieldLong(Me(dt740_093.U522c1Column), dt740_093.U522c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_093.U522c1Column), value, dt740_093.U522c1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property U522c1(bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(dt740_093.U522c1Column), dt740_093.U522c1Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property U522c2() As Long
            Get
                ' This reads U522c2Column with the flag fixed at False.
                Return GetFieldLong(Me(dt740_093.U522c2Column), dt740_093.U522c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_093.U522c2Column), value, dt740_093.U522c2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property U522c2(bolNegative As Boolean) As Long
            Get
                ' This is the final flag overload in the row class. Like all the others, it is
                ' read-only and forwards bolNegative unchanged to GetFieldLong.
                Return GetFieldLong(Me(dt740_093.U522c2Column), dt740_093.U522c2Column.ColumnName, bolNegative)
            End Get
        End Property

    End Class


End Class
