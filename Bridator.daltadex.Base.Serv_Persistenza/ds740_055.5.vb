' Adds Long accessors for a run of numeric columns to the typed data row of the 740_055 table,
' declared Partial so they merge with the other declarations of ds740_055 and _740_055Row. Most
' columns get a pair of accessors: a parameterless read/write property and a read-only overload of
' the same name that takes a Boolean. Every read fetches the raw cell through the row's default
' indexer, using the DataColumn object exposed by dt740_055, and hands that Object, the column's
' name and a flag to GetFieldlong. The plain getters always pass False as the flag, while the
' overloads forward the caller's flag. Every write fetches the current cell the same way and
' passes it to SetField(Of Long) together with the new value and the column name.
Imports Bridator.Framework
Imports Bridator.Framework.Base.Serv_DefBase
Partial Public Class ds740_055
    Inherits DataSetBase

    Partial Public Class _740_055Row
        Inherits DataRowBase

        '''<summary>
        '''Restituisce il valore della colonna N13c5_Acc
        '''con segno
        '''</summary>
        Public ReadOnly Property N13c5_Acc(ByVal bolNegative As Boolean) As Long
            Get
                ' Only the Boolean overload of N13c5_Acc appears here. The row is indexed with the
                ' DataColumn instance rather than a name string, and the result stays an Object,
                ' which is DBNull.Value for an empty cell, so no cast happens at this point.
                Dim _FCN13c5_Acc As Object = Me(Me.dt740_055.N13c5_AccColumn)
                ' bolNegative is forwarded untouched, so N13c5_Acc(False) makes exactly the same
                ' GetFieldlong call that a parameterless getter makes.
                Return (Me.GetFieldlong(_FCN13c5_Acc, Me.dt740_055.N13c5_AccColumn.ColumnName, bolNegative))
            End Get
        End Property

        ''' <summary>
        ''' VB allows this read/write N13c6_Acc and the read-only N13c6_Acc(bolNegative) to share a
        ''' name because their parameter lists differ. row.N13c6_Acc binds here, row.N13c6_Acc(True)
        ''' binds to the overload, and assigning through the overload does not compile because it
        ''' has no setter.
        ''' </summary>
        Public Property N13c6_Acc() As Long
            Get
                ' The local variable lives only for this call, and nothing is cached between
                ' reads, so each access sees the cell's current content.
                Dim _FCN13c6_Acc As Object = Me(Me.dt740_055.N13c6_AccColumn)
                ' The flag is fixed at False. A caller that needs the other behaviour of
                ' GetFieldlong has to use the overload; for example, N13c6_Acc(True) is the only
                ' way to pass True for this column.
                Return (Me.GetFieldlong(_FCN13c6_Acc, Me.dt740_055.N13c6_AccColumn.ColumnName, False))
            End Get
            Set(ByVal value As Long)
                ' The setter reads the cell before it writes. SetField therefore receives the
                ' existing Object, which may be DBNull, along with the new value; for example,
                ' writing 500 into an empty cell passes DBNull, 500 and "N13c6_Acc"'s column name.
                Dim _FCN13c6_Acc As Object = Me(Me.dt740_055.N13c6_AccColumn)
                ' The column name comes from ColumnName on the table's column object rather than a
                ' literal, so a rename in the table definition flows through to SetField
                ' automatically.
                Me.SetField(Of Long)(_FCN13c6_Acc, value, Me.dt740_055.N13c6_AccColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Restituisce il valore della colonna N13c6_Acc
        '''con segno
        '''</summary>
        Public ReadOnly Property N13c6_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Dim _FCN13c6_Acc As Object = Me(Me.dt740_055.N13c6_AccColumn)
                ' Both N13c6_Acc forms read the same column, so a value written through the setter
                ' above is what this overload then reads back.
                Return (Me.GetFieldlong(_FCN13c6_Acc, Me.dt740_055.N13c6_AccColumn.ColumnName, bolNegative))
            End Get
        End Property

        ''' <summary>
        ''' N13c7_Acc follows the same read/write shape. Because value is typed Long, an Integer
        ''' argument such as 12 widens to 12L before SetField(Of Long) sees it.
        ''' </summary>
        Public Property N13c7_Acc() As Long
            Get
                Dim _FCN13c7_Acc As Object = Me(Me.dt740_055.N13c7_AccColumn)
                ' The plain read of N13c7_Acc passes False, matching what N13c7_Acc(False) would
                ' pass, so the two calls are interchangeable.
                Return (Me.GetFieldlong(_FCN13c7_Acc, Me.dt740_055.N13c7_AccColumn.ColumnName, False))
            End Get
            Set(ByVal value As Long)
                ' The current cell content is fetched here only so that it can be handed to
                ' SetField; the setter itself assigns nothing to the row.
                Dim _FCN13c7_Acc As Object = Me(Me.dt740_055.N13c7_AccColumn)
                Me.SetField(Of Long)(_FCN13c7_Acc, value, Me.dt740_055.N13c7_AccColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Restituisce il valore della colonna N13c7_Acc
        '''con segno
        '''</summary>
        Public ReadOnly Property N13c7_Acc(ByVal bolNegative As Boolean) As Long
            Get
                ' This accessor is read-only, so the caller's flag affects only how GetFieldlong
                ' treats the fetched Object; it never changes the stored cell.
                Dim _FCN13c7_Acc As Object = Me(Me.dt740_055.N13c7_AccColumn)
                Return (Me.GetFieldlong(_FCN13c7_Acc, Me.dt740_055.N13c7_AccColumn.ColumnName, bolNegative))
            End Get
        End Property

        ''' <summary>
        ''' N13c8_Acc repeats the getter and setter pattern; the two accessors differ only in the
        ''' flag they pass and in whether a write path exists.
        ''' </summary>
        Public Property N13c8_Acc() As Long
            Get
                Dim _FCN13c8_Acc As Object = Me(Me.dt740_055.N13c8_AccColumn)
                ' The raw Object and the column name travel together, which lets GetFieldlong
                ' report or handle the value with the column it came from.
                Return (Me.GetFieldlong(_FCN13c8_Acc, Me.dt740_055.N13c8_AccColumn.ColumnName, False))
            End Get
            Set(ByVal value As Long)
                ' The generic argument Of Long fixes the type SetField works with, even though the
                ' existing cell arrives untyped as Object.
                Dim _FCN13c8_Acc As Object = Me(Me.dt740_055.N13c8_AccColumn)
                Me.SetField(Of Long)(_FCN13c8_Acc, value, Me.dt740_055.N13c8_AccColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Restituisce il valore della colonna N13c8_Acc
        '''con segno
        '''</summary>
        Public ReadOnly Property N13c8_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Dim _FCN13c8_Acc As Object = Me(Me.dt740_055.N13c8_AccColumn)
                ' With bolNegative = True this overload is the only accessor here that sends True
                ' for N13c8_Acc.
                Return (Me.GetFieldlong(_FCN13c8_Acc, Me.dt740_055.N13c8_AccColumn.ColumnName, bolNegative))
            End Get
        End Property

        ''' <summary>
        ''' N14c1_Acc sits in the same table as the N13 columns and is reached through the same
        ''' dt740_055 column properties, so all of these accessors depend on dt740_055 being set on
        ''' the row.
        ''' </summary>
        Public Property N14c1_Acc() As Long
            Get
                Dim _FCN14c1_Acc As Object = Me(Me.dt740_055.N14c1_AccColumn)
                ' The first argument is the boxed cell value, not the column, so GetFieldlong
                ' works on the data as it is at the moment of the read.
                Return (Me.GetFieldlong(_FCN14c1_Acc, Me.dt740_055.N14c1_AccColumn.ColumnName, False))
            End Get
            Set(ByVal value As Long)
                ' The setter fetches the old value with the same column object it later names in
                ' SetField, so both arguments always refer to one cell.
                Dim _FCN14c1_Acc As Object = Me(Me.dt740_055.N14c1_AccColumn)
                Me.SetField(Of Long)(_FCN14c1_Acc, value, Me.dt740_055.N14c1_AccColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Restituisce il valore della colonna N14c1_Acc
        '''con segno
        '''</summary>
        Public ReadOnly Property N14c1_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Dim _FCN14c1_Acc As Object = Me(Me.dt740_055.N14c1_AccColumn)
                ' The flag is the only argument supplied by the caller; the column object and the
                ' name are fixed to N14c1_Acc.
                Return (Me.GetFieldlong(_FCN14c1_Acc, Me.dt740_055.N14c1_AccColumn.ColumnName, bolNegative))
            End Get
        End Property

        ''' <summary>
        ''' N16c2_Ires is the first of the Ires-suffixed columns, and it is handled exactly like the
        ''' Acc-suffixed ones: it is read as Long and written through SetField(Of Long).
        ''' </summary>
        Public Property N16c2_Ires() As Long
            Get
                Dim _FCN16c2_Ires As Object = Me(Me.dt740_055.N16c2_IresColumn)
                ' For example, reading row.N16c2_Ires calls GetFieldlong with the cell Object,
                ' "N16c2_Ires"'s column name and False.
                Return (Me.GetFieldlong(_FCN16c2_Ires, Me.dt740_055.N16c2_IresColumn.ColumnName, False))
            End Get
            Set(ByVal value As Long)
                ' Writing row.N16c2_Ires = 0 still goes through the fetch-then-SetField path, so a
                ' zero value gets no shortcut.
                Dim _FCN16c2_Ires As Object = Me(Me.dt740_055.N16c2_IresColumn)
                Me.SetField(Of Long)(_FCN16c2_Ires, value, Me.dt740_055.N16c2_IresColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Restituisce il valore della colonna N16c2_Ires
        '''con segno
        '''</summary>
        Public ReadOnly Property N16c2_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Dim _FCN16c2_Ires As Object = Me(Me.dt740_055.N16c2_IresColumn)
                ' Calling N16c2_Ires(False) and reading row.N16c2_Ires produce identical
                ' GetFieldlong calls, because the overload adds nothing but the forwarded flag.
                Return (Me.GetFieldlong(_FCN16c2_Ires, Me.dt740_055.N16c2_IresColumn.ColumnName, bolNegative))
            End Get
        End Property

        ''' <summary>
        ''' N17Arm_Ires has its own column object in dt740_055, which is separate from N17_Ires
        ''' below, even though the names overlap.
        ''' </summary>
        Public Property N17Arm_Ires() As Long
            Get
                Dim _FCN17Arm_Ires As Object = Me(Me.dt740_055.N17Arm_IresColumn)
                ' The indexer lookup here uses N17Arm_IresColumn, not N17_IresColumn, so the two
                ' properties never read each other's cell.
                Return (Me.GetFieldlong(_FCN17Arm_Ires, Me.dt740_055.N17Arm_IresColumn.ColumnName, False))
            End Get
            Set(ByVal value As Long)
                ' As in every setter here, the old Object is passed so that SetField can see both
                ' the previous value and the new Long.
                Dim _FCN17Arm_Ires As Object = Me(Me.dt740_055.N17Arm_IresColumn)
                Me.SetField(Of Long)(_FCN17Arm_Ires, value, Me.dt740_055.N17Arm_IresColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Restituisce il valore della colonna N17Arm_Ires
        '''con segno
        '''</summary>
        Public ReadOnly Property N17Arm_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Dim _FCN17Arm_Ires As Object = Me(Me.dt740_055.N17Arm_IresColumn)
                ' The signed read of N17Arm_Ires forwards the flag exactly as received and adds no
                ' extra logic.
                Return (Me.GetFieldlong(_FCN17Arm_Ires, Me.dt740_055.N17Arm_IresColumn.ColumnName, bolNegative))
            End Get
        End Property

        ''' <summary>
        ''' N17_Ires pairs with its overload below in the same way: row.N17_Ires can be both read
        ''' and assigned, while row.N17_Ires(flag) can only be read.
        ''' </summary>
        Public Property N17_Ires() As Long
            Get
                Dim _FCN17_Ires As Object = Me(Me.dt740_055.N17_IresColumn)
                ' The getter holds no state between calls, so consecutive reads without a write in
                ' between hand GetFieldlong the same cell content.
                Return (Me.GetFieldlong(_FCN17_Ires, Me.dt740_055.N17_IresColumn.ColumnName, False))
            End Get
            Set(ByVal value As Long)
                Dim _FCN17_Ires As Object = Me(Me.dt740_055.N17_IresColumn)
                ' The last argument is the column's runtime name, which keeps the written column
                ' and the reported column in step with the table definition.
                Me.SetField(Of Long)(_FCN17_Ires, value, Me.dt740_055.N17_IresColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Restituisce il valore della colonna N17_Ires
        '''con segno
        '''</summary>
        Public ReadOnly Property N17_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Dim _FCN17_Ires As Object = Me(Me.dt740_055.N17_IresColumn)
                ' Passing True here is the caller's choice per call; the row keeps no setting that
                ' carries the flag over to later reads.
                Return (Me.GetFieldlong(_FCN17_Ires, Me.dt740_055.N17_IresColumn.ColumnName, bolNegative))
            End Get
        End Property

        ''' <summary>
        ''' N22_Acc starts a group of Acc columns numbered from 22 onward; each follows the same
        ''' fetch, delegate and return pattern.
        ''' </summary>
        Public Property N22_Acc() As Long
            Get
                Dim _FCN22_Acc As Object = Me(Me.dt740_055.N22_AccColumn)
                ' The getter returns whatever Long GetFieldlong yields; no range check or default
                ' is applied in this property.
                Return (Me.GetFieldlong(_FCN22_Acc, Me.dt740_055.N22_AccColumn.ColumnName, False))
            End Get
            Set(ByVal value As Long)
                Dim _FCN22_Acc As Object = Me(Me.dt740_055.N22_AccColumn)
                ' A Long near Long.MaxValue is passed through unchanged, because no arithmetic is
                ' done on value before SetField.
                Me.SetField(Of Long)(_FCN22_Acc, value, Me.dt740_055.N22_AccColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Restituisce il valore della colonna N22_Acc
        '''con segno
        '''</summary>
        Public ReadOnly Property N22_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Dim _FCN22_Acc As Object = Me(Me.dt740_055.N22_AccColumn)
                ' The signed read of N22_Acc uses the same column object and name as the getter,
                ' so the two can differ only through the flag.
                Return (Me.GetFieldlong(_FCN22_Acc, Me.dt740_055.N22_AccColumn.ColumnName, bolNegative))
            End Get
        End Property

        ''' <summary>
        ''' N23_Acc exposes a separate column through the same accessor pair; changing it has no
        ''' effect on N22_Acc or N24c1_Acc.
        ''' </summary>
        Public Property N23_Acc() As Long
            Get
                Dim _FCN23_Acc As Object = Me(Me.dt740_055.N23_AccColumn)
                Return (Me.GetFieldlong(_FCN23_Acc, Me.dt740_055.N23_AccColumn.ColumnName, False))
            End Get
            Set(ByVal value As Long)
                Dim _FCN23_Acc As Object = Me(Me.dt740_055.N23_AccColumn)
                ' As with N22_Acc, SetField is always handed the pre-write cell Object, even when
                ' the new value equals the old one.
                Me.SetField(Of Long)(_FCN23_Acc, value, Me.dt740_055.N23_AccColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Restituisce il valore della colonna N23_Acc
        '''con segno
        '''</summary>
        Public ReadOnly Property N23_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Dim _FCN23_Acc As Object = Me(Me.dt740_055.N23_AccColumn)
                ' For example, N23_Acc(True) sends True, while N23_Acc(False) matches the getter's
                ' fixed False.
                Return (Me.GetFieldlong(_FCN23_Acc, Me.dt740_055.N23_AccColumn.ColumnName, bolNegative))
            End Get
        End Property

        ''' <summary>
        ''' The N24c1 to N24c7 columns form a numbered series; each has its own DataColumn object,
        ''' and each gets one read/write property and one read-only overload.
        ''' </summary>
        Public Property N24c1_Acc() As Long
            Get
                Dim _FCN24c1_Acc As Object = Me(Me.dt740_055.N24c1_AccColumn)
                Return (Me.GetFieldlong(_FCN24c1_Acc, Me.dt740_055.N24c1_AccColumn.ColumnName, False))
            End Get
            Set(ByVal value As Long)
                Dim _FCN24c1_Acc As Object = Me(Me.dt740_055.N24c1_AccColumn)
                ' The column name for N24c1_Acc is read fresh on every write through ColumnName,
                ' rather than stored in a field.
                Me.SetField(Of Long)(_FCN24c1_Acc, value, Me.dt740_055.N24c1_AccColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Restituisce il valore della colonna N24c1_Acc
        '''con segno
        '''</summary>
        Public ReadOnly Property N24c1_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Dim _FCN24c1_Acc As Object = Me(Me.dt740_055.N24c1_AccColumn)
                ' This overload only reads, so N24c1_Acc(True) cannot be used to store a value
                ' into the column.
                Return (Me.GetFieldlong(_FCN24c1_Acc, Me.dt740_055.N24c1_AccColumn.ColumnName, bolNegative))
            End Get
        End Property

        ''' <summary>
        ''' N24c2_Acc uses N24c2_AccColumn for both its lookup and its name, so the raw value and
        ''' the reported name match.
        ''' </summary>
        Public Property N24c2_Acc() As Long
            Get
                Dim _FCN24c2_Acc As Object = Me(Me.dt740_055.N24c2_AccColumn)
                Return (Me.GetFieldlong(_FCN24c2_Acc, Me.dt740_055.N24c2_AccColumn.ColumnName, False))
            End Get
            Set(ByVal value As Long)
                Dim _FCN24c2_Acc As Object = Me(Me.dt740_055.N24c2_AccColumn)
                ' The new value is passed as the second argument, after the current cell Object,
                ' and that argument order matches every other setter here.
                Me.SetField(Of Long)(_FCN24c2_Acc, value, Me.dt740_055.N24c2_AccColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Restituisce il valore della colonna N24c2_Acc
        '''con segno
        '''</summary>
        Public ReadOnly Property N24c2_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Dim _FCN24c2_Acc As Object = Me(Me.dt740_055.N24c2_AccColumn)
                Return (Me.GetFieldlong(_FCN24c2_Acc, Me.dt740_055.N24c2_AccColumn.ColumnName, bolNegative))
            End Get
        End Property

        ''' <summary>
        ''' N24c3_Acc continues the series; its getter and setter touch only N24c3_AccColumn.
        ''' </summary>
        Public Property N24c3_Acc() As Long
            Get
                Dim _FCN24c3_Acc As Object = Me(Me.dt740_055.N24c3_AccColumn)
                Return (Me.GetFieldlong(_FCN24c3_Acc, Me.dt740_055.N24c3_AccColumn.ColumnName, False))
            End Get
            Set(ByVal value As Long)
                Dim _FCN24c3_Acc As Object = Me(Me.dt740_055.N24c3_AccColumn)
                ' Even a write that leaves the cell unchanged still fetches the old Object first,
                ' because the setter has no early exit.
                Me.SetField(Of Long)(_FCN24c3_Acc, value, Me.dt740_055.N24c3_AccColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Restituisce il valore della colonna N24c3_Acc
        '''con segno
        '''</summary>
        Public ReadOnly Property N24c3_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Dim _FCN24c3_Acc As Object = Me(Me.dt740_055.N24c3_AccColumn)
                Return (Me.GetFieldlong(_FCN24c3_Acc, Me.dt740_055.N24c3_AccColumn.ColumnName, bolNegative))
            End Get
        End Property

        ''' <summary>
        ''' N24c4_Acc uses the same read/write pairing; a caller can assign it and then read it back
        ''' with or without the flag.
        ''' </summary>
        Public Property N24c4_Acc() As Long
            Get
                Dim _FCN24c4_Acc As Object = Me(Me.dt740_055.N24c4_AccColumn)
                Return (Me.GetFieldlong(_FCN24c4_Acc, Me.dt740_055.N24c4_AccColumn.ColumnName, False))
            End Get
            Set(ByVal value As Long)
                Dim _FCN24c4_Acc As Object = Me(Me.dt740_055.N24c4_AccColumn)
                Me.SetField(Of Long)(_FCN24c4_Acc, value, Me.dt740_055.N24c4_AccColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Restituisce il valore della colonna N24c4_Acc
        '''con segno
        '''</summary>
        Public ReadOnly Property N24c4_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Dim _FCN24c4_Acc As Object = Me(Me.dt740_055.N24c4_AccColumn)
                ' The caller controls the flag passed for N24c4_Acc here, while the column object
                ' and name stay fixed.
                Return (Me.GetFieldlong(_FCN24c4_Acc, Me.dt740_055.N24c4_AccColumn.ColumnName, bolNegative))
            End Get
        End Property

        ''' <summary>
        ''' N24c5_Acc reads and writes through the column object held by dt740_055, not through a
        ''' positional index, so column order in the table does not matter.
        ''' </summary>
        Public Property N24c5_Acc() As Long
            Get
                Dim _FCN24c5_Acc As Object = Me(Me.dt740_055.N24c5_AccColumn)
                Return (Me.GetFieldlong(_FCN24c5_Acc, Me.dt740_055.N24c5_AccColumn.ColumnName, False))
            End Get
            Set(ByVal value As Long)
                Dim _FCN24c5_Acc As Object = Me(Me.dt740_055.N24c5_AccColumn)
                ' The only transformation in this setter is the implicit boxing of value into
                ' SetField's generic parameter.
                Me.SetField(Of Long)(_FCN24c5_Acc, value, Me.dt740_055.N24c5_AccColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Restituisce il valore della colonna N24c5_Acc
        '''con segno
        '''</summary>
        Public ReadOnly Property N24c5_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Dim _FCN24c5_Acc As Object = Me(Me.dt740_055.N24c5_AccColumn)
                Return (Me.GetFieldlong(_FCN24c5_Acc, Me.dt740_055.N24c5_AccColumn.ColumnName, bolNegative))
            End Get
        End Property

        ''' <summary>
        ''' N24c6_Acc follows the same pattern; the getter always passes False, and the overload
        ''' below passes the caller's flag.
        ''' </summary>
        Public Property N24c6_Acc() As Long
            Get
                Dim _FCN24c6_Acc As Object = Me(Me.dt740_055.N24c6_AccColumn)
                Return (Me.GetFieldlong(_FCN24c6_Acc, Me.dt740_055.N24c6_AccColumn.ColumnName, False))
            End Get
            Set(ByVal value As Long)
                Dim _FCN24c6_Acc As Object = Me(Me.dt740_055.N24c6_AccColumn)
                ' The old cell is looked up with the same N24c6_AccColumn that is named in the
                ' SetField call, so the two stay consistent.
                Me.SetField(Of Long)(_FCN24c6_Acc, value, Me.dt740_055.N24c6_AccColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Restituisce il valore della colonna N24c6_Acc
        '''con segno
        '''</summary>
        Public ReadOnly Property N24c6_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Dim _FCN24c6_Acc As Object = Me(Me.dt740_055.N24c6_AccColumn)
                Return (Me.GetFieldlong(_FCN24c6_Acc, Me.dt740_055.N24c6_AccColumn.ColumnName, bolNegative))
            End Get
        End Property

        ''' <summary>
        ''' N24c7_Acc closes the N24 series and behaves the same as N24c1 to N24c6.
        ''' </summary>
        Public Property N24c7_Acc() As Long
            Get
                Dim _FCN24c7_Acc As Object = Me(Me.dt740_055.N24c7_AccColumn)
                Return (Me.GetFieldlong(_FCN24c7_Acc, Me.dt740_055.N24c7_AccColumn.ColumnName, False))
            End Get
            Set(ByVal value As Long)
                Dim _FCN24c7_Acc As Object = Me(Me.dt740_055.N24c7_AccColumn)
                Me.SetField(Of Long)(_FCN24c7_Acc, value, Me.dt740_055.N24c7_AccColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Restituisce il valore della colonna N24c7_Acc
        '''con segno
        '''</summary>
        Public ReadOnly Property N24c7_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Dim _FCN24c7_Acc As Object = Me(Me.dt740_055.N24c7_AccColumn)
                ' N24c7_Acc(False) and the plain getter lead to the same call, so either form can
                ' be used when no sign handling is wanted.
                Return (Me.GetFieldlong(_FCN24c7_Acc, Me.dt740_055.N24c7_AccColumn.ColumnName, bolNegative))
            End Get
        End Property

        ''' <summary>
        ''' N25_Acc and the following N26, N27 and N28 columns each map one Long to one column
        ''' through their own dt740_055 column object.
        ''' </summary>
        Public Property N25_Acc() As Long
            Get
                Dim _FCN25_Acc As Object = Me(Me.dt740_055.N25_AccColumn)
                Return (Me.GetFieldlong(_FCN25_Acc, Me.dt740_055.N25_AccColumn.ColumnName, False))
            End Get
            Set(ByVal value As Long)
                Dim _FCN25_Acc As Object = Me(Me.dt740_055.N25_AccColumn)
                ' Writing row.N25_Acc = -3 passes -3 straight through to SetField; any handling of
                ' the sign is left to the helper.
                Me.SetField(Of Long)(_FCN25_Acc, value, Me.dt740_055.N25_AccColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Restituisce il valore della colonna N25_Acc
        '''con segno
        '''</summary>
        Public ReadOnly Property N25_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Dim _FCN25_Acc As Object = Me(Me.dt740_055.N25_AccColumn)
                Return (Me.GetFieldlong(_FCN25_Acc, Me.dt740_055.N25_AccColumn.ColumnName, bolNegative))
            End Get
        End Property

        ''' <summary>
        ''' N26_Acc exposes read, write and flagged read access, just like the columns around it.
        ''' </summary>
        Public Property N26_Acc() As Long
            Get
                Dim _FCN26_Acc As Object = Me(Me.dt740_055.N26_AccColumn)
                Return (Me.GetFieldlong(_FCN26_Acc, Me.dt740_055.N26_AccColumn.ColumnName, False))
            End Get
            Set(ByVal value As Long)
                Dim _FCN26_Acc As Object = Me(Me.dt740_055.N26_AccColumn)
                Me.SetField(Of Long)(_FCN26_Acc, value, Me.dt740_055.N26_AccColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Restituisce il valore della colonna N26_Acc
        '''con segno
        '''</summary>
        Public ReadOnly Property N26_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Dim _FCN26_Acc As Object = Me(Me.dt740_055.N26_AccColumn)
                ' The flag is the only per-call input, so two calls that differ only in
                ' bolNegative read the same Object from the cell.
                Return (Me.GetFieldlong(_FCN26_Acc, Me.dt740_055.N26_AccColumn.ColumnName, bolNegative))
            End Get
        End Property

        ''' <summary>
        ''' N27_Acc keeps the same shape; the getter and setter can both be reached through the
        ''' parameterless name.
        ''' </summary>
        Public Property N27_Acc() As Long
            Get
                Dim _FCN27_Acc As Object = Me(Me.dt740_055.N27_AccColumn)
                Return (Me.GetFieldlong(_FCN27_Acc, Me.dt740_055.N27_AccColumn.ColumnName, False))
            End Get
            Set(ByVal value As Long)
                Dim _FCN27_Acc As Object = Me(Me.dt740_055.N27_AccColumn)
                ' SetField always receives three arguments here: the cell before the write, the
                ' Long to store, and the column name.
                Me.SetField(Of Long)(_FCN27_Acc, value, Me.dt740_055.N27_AccColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Restituisce il valore della colonna N27_Acc
        '''con segno
        '''</summary>
        Public ReadOnly Property N27_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Dim _FCN27_Acc As Object = Me(Me.dt740_055.N27_AccColumn)
                Return (Me.GetFieldlong(_FCN27_Acc, Me.dt740_055.N27_AccColumn.ColumnName, bolNegative))
            End Get
        End Property

        ''' <summary>
        ''' N28_Acc reads and writes its own column; it shares nothing with N27_Acc or N31_Acc apart
        ''' from the helper calls.
        ''' </summary>
        Public Property N28_Acc() As Long
            Get
                Dim _FCN28_Acc As Object = Me(Me.dt740_055.N28_AccColumn)
                Return (Me.GetFieldlong(_FCN28_Acc, Me.dt740_055.N28_AccColumn.ColumnName, False))
            End Get
            Set(ByVal value As Long)
                Dim _FCN28_Acc As Object = Me(Me.dt740_055.N28_AccColumn)
                Me.SetField(Of Long)(_FCN28_Acc, value, Me.dt740_055.N28_AccColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Restituisce il valore della colonna N28_Acc
        '''con segno
        '''</summary>
        Public ReadOnly Property N28_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Dim _FCN28_Acc As Object = Me(Me.dt740_055.N28_AccColumn)
                ' As with every overload here, N28_Acc(flag) performs a fresh cell read on each
                ' call.
                Return (Me.GetFieldlong(_FCN28_Acc, Me.dt740_055.N28_AccColumn.ColumnName, bolNegative))
            End Get
        End Property

        ''' <summary>
        ''' N31_Acc appears before N29Altro_Acc in this listing; because VB resolves properties by
        ''' name, their order in the source has no effect.
        ''' </summary>
        Public Property N31_Acc() As Long
            Get
                Dim _FCN31_Acc As Object = Me(Me.dt740_055.N31_AccColumn)
                Return (Me.GetFieldlong(_FCN31_Acc, Me.dt740_055.N31_AccColumn.ColumnName, False))
            End Get
            Set(ByVal value As Long)
                Dim _FCN31_Acc As Object = Me(Me.dt740_055.N31_AccColumn)
                ' The setter hands SetField the current N31_Acc cell, so it works the same whether
                ' or not the column was already filled.
                Me.SetField(Of Long)(_FCN31_Acc, value, Me.dt740_055.N31_AccColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Restituisce il valore della colonna N31_Acc
        '''con segno
        '''</summary>
        Public ReadOnly Property N31_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Dim _FCN31_Acc As Object = Me(Me.dt740_055.N31_AccColumn)
                Return (Me.GetFieldlong(_FCN31_Acc, Me.dt740_055.N31_AccColumn.ColumnName, bolNegative))
            End Get
        End Property

        ''' <summary>
        ''' N29Altro_Acc is the last column handled here and follows the same read/write and
        ''' flagged-read pattern.
        ''' </summary>
        Public Property N29Altro_Acc() As Long
            Get
                Dim _FCN29Altro_Acc As Object = Me(Me.dt740_055.N29Altro_AccColumn)
                Return (Me.GetFieldlong(_FCN29Altro_Acc, Me.dt740_055.N29Altro_AccColumn.ColumnName, False))
            End Get
            Set(ByVal value As Long)
                Dim _FCN29Altro_Acc As Object = Me(Me.dt740_055.N29Altro_AccColumn)
                ' For example, row.N29Altro_Acc = 1000 fetches the existing cell and then calls
                ' SetField(Of Long) with that Object, 1000 and the column name.
                Me.SetField(Of Long)(_FCN29Altro_Acc, value, Me.dt740_055.N29Altro_AccColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Restituisce il valore della colonna N29Altro_Acc
        '''con segno
        '''</summary>
        Public ReadOnly Property N29Altro_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Dim _FCN29Altro_Acc As Object = Me(Me.dt740_055.N29Altro_AccColumn)
                ' The final overload forwards bolNegative for N29Altro_Acc and returns the Long
                ' from GetFieldlong unchanged.
                Return (Me.GetFieldlong(_FCN29Altro_Acc, Me.dt740_055.N29Altro_AccColumn.ColumnName, bolNegative))
            End Get
        End Property

    End Class

End Class
