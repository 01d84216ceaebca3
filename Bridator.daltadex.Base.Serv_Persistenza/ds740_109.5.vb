Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_109
    Inherits DataSetBase

    Partial Public Class _740_109Row
        Inherits DataRowBase

        ''' <summary>
        ''' The parameterless read always passes False as the sign flag, so T54c1 returns the same
        ''' value as T54c1(False). Every Long field below has this same pairing.
        ''' </summary>
        Public Property T54c1() As Long
            Get
                ' Me(column) returns the raw cell, which is DBNull.Value when the cell holds no
                ' data. Turning that into a Long is left entirely to GetFieldlong.
                Return Me.GetFieldlong(Me(Me.dt740_109.T54c1Column), Me.dt740_109.T54c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' SetField is handed the current cell value, the new value and the column name,
                ' and this setter does not write to the cell itself. Because Option Strict is Off,
                ' a Double assigned here is implicitly rounded to even before the setter runs: 2.5
                ' becomes 2 and 3.5 becomes 4.
                Me.SetField(Me(Me.dt740_109.T54c1Column), value, Me.dt740_109.T54c1Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This read-only overload differs only by its Boolean argument, and VB picks between T54c1
        ''' and T54c1(flag) by argument count. The flag is forwarded unchanged, so its effect is
        ''' decided by GetFieldlong. Writes go only through the parameterless property.
        ''' </summary>
        Public ReadOnly Property T54c1(ByVal bolNegative As Boolean) As Long
            Get
                ' Reads the same column object as the parameterless T54c1, so both forms always
                ' see the same cell; only the third argument passed to GetFieldlong differs
                ' between them.
                Return Me.GetFieldlong(Me(Me.dt740_109.T54c1Column), Me.dt740_109.T54c1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' T54c2 is a separate Int64 cell from T54c1, and each setter names only its own column, so
        ''' writing one never changes the other.
        ''' </summary>
        Public Property T54c2() As Long
            Get
                ' The name handed to GetFieldlong is read from the column object rather than typed
                ' as a literal, so renaming "T54c2" in InitClass carries through here without any
                ' edit.
                Return Me.GetFieldlong(Me(Me.dt740_109.T54c2Column), Me.dt740_109.T54c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Me(column) is evaluated before SetField is called, so on a row in the Deleted
                ' state this line throws DeletedRowInaccessibleException and SetField never runs.
                Me.SetField(Me(Me.dt740_109.T54c2Column), value, Me.dt740_109.T54c2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property T54c2(ByVal bolNegative As Boolean) As Long
            Get
                ' The Boolean is passed by value and nothing is stored in the row between calls,
                ' so T54c2(True) followed by T54c2 gives two independent reads of the same cell.
                Return Me.GetFieldlong(Me(Me.dt740_109.T54c2Column), Me.dt740_109.T54c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' InitClass declares T55c1 as GetType(Long), so the cell holds only an Int64 or DBNull; a
        ''' whole number such as -1200 passes through this property unchanged in both directions.
        ''' </summary>
        Public Property T55c1() As Long
            Get
                ' Every read goes back to the row through Me(column) and nothing is cached here,
                ' so a value written with row("T55c1") = 5 is seen on the very next read of this
                ' property.
                Return Me.GetFieldlong(Me(Me.dt740_109.T55c1Column), Me.dt740_109.T55c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' With Option Strict Off, a Double outside the Int64 range, such as 1E19, fails
                ' the implicit conversion to Long and throws OverflowException before this setter
                ' is entered.
                Me.SetField(Me(Me.dt740_109.T55c1Column), value, Me.dt740_109.T55c1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property T55c1(ByVal bolNegative As Boolean) As Long
            Get
                ' While the row is between BeginEdit and EndEdit, Me(column) returns the proposed
                ' version of the cell, so this read already sees an edit that has not yet been
                ' accepted.
                Return Me.GetFieldlong(Me(Me.dt740_109.T55c1Column), Me.dt740_109.T55c1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' T55c1 and T55c2 are adjacent columns in InitClass, but no property here keeps them in
        ''' step; each is read and written on its own.
        ''' </summary>
        Public Property T55c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T55c2Column), Me.dt740_109.T55c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_109.T55c2Column), value, Me.dt740_109.T55c2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property T55c2(ByVal bolNegative As Boolean) As Long
            Get
                ' The overload has no Set block, so row.T55c2(True) = 1 does not compile; the
                ' assignment has to go through the parameterless T55c2.
                Return Me.GetFieldlong(Me(Me.dt740_109.T55c2Column), Me.dt740_109.T55c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The setter always receives a Long, and assigning Nothing to a Long in VB gives 0, so
        ''' this property passes 0 to SetField, never DBNull.
        ''' </summary>
        Public Property T56c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T56c1Column), Me.dt740_109.T56c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_109.T56c1Column), value, Me.dt740_109.T56c1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property T56c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T56c1Column), Me.dt740_109.T56c1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' T56c2 follows the same pattern as T56c1: its getter, setter and overload each name
        ''' T56c2Column themselves, and they agree only because all three name the same column.
        ''' </summary>
        Public Property T56c2() As Long
            Get
                ' Only the default version of the cell is read, so a Deleted row throws here; the
                ' original value of such a row is reachable only through the row indexer with
                ' DataRowVersion.Original.
                Return Me.GetFieldlong(Me(Me.dt740_109.T56c2Column), Me.dt740_109.T56c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_109.T56c2Column), value, Me.dt740_109.T56c2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property T56c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T56c2Column), Me.dt740_109.T56c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' T57c1 and T57c2 close the run of c1/c2 pairs that starts at T54c1 in this class; in
        ''' InitClass the Short T61c1Calc comes next.
        ''' </summary>
        Public Property T57c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T57c1Column), Me.dt740_109.T57c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_109.T57c1Column), value, Me.dt740_109.T57c1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property T57c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T57c1Column), Me.dt740_109.T57c1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' All three column references in this group must name T57c2Column; changing one alone
        ''' would make the getter and setter act on different cells.
        ''' </summary>
        Public Property T57c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T57c2Column), Me.dt740_109.T57c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_109.T57c2Column), value, Me.dt740_109.T57c2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property T57c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T57c2Column), Me.dt740_109.T57c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This is the only Short field, and it has no sign-flag overload. Because Option Strict is
        ''' Off, a Long or Integer assigned here is narrowed implicitly: 32767 fits, while 40000
        ''' throws OverflowException before SetField is reached.
        ''' </summary>
        Public Property T61c1Calc() As Short
            Get
                ' GetFieldShort takes no sign argument, so callers cannot request sign handling
                ' for this field.
                Return Me.GetFieldShort(Me(Me.dt740_109.T61c1CalcColumn), Me.dt740_109.T61c1CalcColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' The setter is public, so nothing in this class prevents callers from writing
                ' this field directly.
                Me.SetField(Me(Me.dt740_109.T61c1CalcColumn), value, Me.dt740_109.T61c1CalcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' T61c1 is a different column from T61c1Calc. The two are read and written independently,
        ''' and this class performs no conversion or copying between them.
        ''' </summary>
        Public Property T61c1() As Long
            Get
                ' Reads column T61c1, which InitClass adds immediately after the Short T61c1Calc
                ' and declares as Long, so this value is not limited to the Short range.
                Return Me.GetFieldlong(Me(Me.dt740_109.T61c1Column), Me.dt740_109.T61c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_109.T61c1Column), value, Me.dt740_109.T61c1Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Only T61c1 has this Boolean overload; T61c1Calc has none, so a call written as
        ''' T61c1Calc(True) does not compile.
        ''' </summary>
        Public ReadOnly Property T61c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T61c1Column), Me.dt740_109.T61c1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' T61c2 has no Short Calc companion column in InitClass; T61c1 is the only column in the
        ''' T61 group that has one.
        ''' </summary>
        Public Property T61c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T61c2Column), Me.dt740_109.T61c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_109.T61c2Column), value, Me.dt740_109.T61c2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property T61c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T61c2Column), Me.dt740_109.T61c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' T62, T63 and T64 carry no c1/c2 suffix; in InitClass they are single Long columns that
        ''' follow T61c2 in this order.
        ''' </summary>
        Public Property T62() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T62Column), Me.dt740_109.T62Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_109.T62Column), value, Me.dt740_109.T62Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property T62(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T62Column), Me.dt740_109.T62Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' T63 has the same read path as T62: Me(column) fetches the cell, and GetFieldlong
        ''' receives the cell, the column name and False.
        ''' </summary>
        Public Property T63() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T63Column), Me.dt740_109.T63Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_109.T63Column), value, Me.dt740_109.T63Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property T63(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T63Column), Me.dt740_109.T63Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' T64 is the last single column before the T71 group; like the others, it has one writable
        ''' form and one read-only form taking the flag.
        ''' </summary>
        Public Property T64() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T64Column), Me.dt740_109.T64Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_109.T64Column), value, Me.dt740_109.T64Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property T64(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T64Column), Me.dt740_109.T64Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' T71 is a group of three Long columns, c1 to c3, instead of a pair; each column gets its
        ''' own property and its own overload.
        ''' </summary>
        Public Property T71c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T71c1Column), Me.dt740_109.T71c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_109.T71c1Column), value, Me.dt740_109.T71c1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property T71c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T71c1Column), Me.dt740_109.T71c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property T71c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T71c2Column), Me.dt740_109.T71c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_109.T71c2Column), value, Me.dt740_109.T71c2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property T71c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T71c2Column), Me.dt740_109.T71c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' T71c3 is the third column of its group, and nothing in this class adds up or
        ''' cross-checks T71c1, T71c2 and T71c3.
        ''' </summary>
        Public Property T71c3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T71c3Column), Me.dt740_109.T71c3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_109.T71c3Column), value, Me.dt740_109.T71c3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property T71c3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T71c3Column), Me.dt740_109.T71c3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' T72, T73 and T74 follow the T71 group as single Long columns, mirroring T62 to T64 after
        ''' the T61 group.
        ''' </summary>
        Public Property T72() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T72Column), Me.dt740_109.T72Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_109.T72Column), value, Me.dt740_109.T72Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property T72(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T72Column), Me.dt740_109.T72Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property T73() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T73Column), Me.dt740_109.T73Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_109.T73Column), value, Me.dt740_109.T73Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property T73(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T73Column), Me.dt740_109.T73Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' T74 is the last of the single columns in this run; InitClass places T81c1 right after
        ''' it.
        ''' </summary>
        Public Property T74() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T74Column), Me.dt740_109.T74Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_109.T74Column), value, Me.dt740_109.T74Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property T74(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T74Column), Me.dt740_109.T74Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' T81 repeats the three-column layout of T71, with c1, c2 and c3 each stored in its own
        ''' Int64 cell.
        ''' </summary>
        Public Property T81c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T81c1Column), Me.dt740_109.T81c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_109.T81c1Column), value, Me.dt740_109.T81c1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property T81c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T81c1Column), Me.dt740_109.T81c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property T81c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T81c2Column), Me.dt740_109.T81c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_109.T81c2Column), value, Me.dt740_109.T81c2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property T81c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T81c2Column), Me.dt740_109.T81c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' T81c3 closes the T81 group; writing it leaves T81c1 and T81c2 untouched.
        ''' </summary>
        Public Property T81c3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T81c3Column), Me.dt740_109.T81c3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_109.T81c3Column), value, Me.dt740_109.T81c3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property T81c3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T81c3Column), Me.dt740_109.T81c3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' T82c1 is the first column of the T82 group in InitClass, which also creates T82c2 and
        ''' T82c3 as Long columns.
        ''' </summary>
        Public Property T82c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T82c1Column), Me.dt740_109.T82c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_109.T82c1Column), value, Me.dt740_109.T82c1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property T82c1(ByVal bolNegative As Boolean) As Long
            Get
                ' What a DBNull T82c1 turns into is decided by GetFieldlong for either value of
                ' bolNegative, so callers should not assume an unset cell reads as 0.
                Return Me.GetFieldlong(Me(Me.dt740_109.T82c1Column), Me.dt740_109.T82c1Column.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
