Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_006
    Inherits DataSetBase

    Partial Public Class _740_006Row
        Inherits DataRowBase

        ''' <summary>
        ''' Each amount has a settable property and a read-only overload taking bolNegative. The
        ''' plain getter passes False, so VarDimVal89 and VarDimVal89(False) return the same value.
        ''' Only the overload lets a caller pass True.
        ''' </summary>
        Public Property VarDimVal89() As Long
            Get
                ' The indexer reads the column's current value before GetFieldlong runs, so on a
                ' deleted row this throws DeletedRowInaccessibleException before the base helper
                ' is reached. The value and the name passed with it come from the same column
                ' member. Keep the two in step when copying an accessor, or the helper gets one
                ' column's data under another column's name.
                Return MyBase.GetFieldlong(Me(Me.dt740_006.VarDimVal89Column), Me.dt740_006.VarDimVal89Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The setter also reads the current value through the indexer and hands it to
                ' SetField with the new one, so writing to a deleted row throws as well. The
                ' parameter is a Long, so any conversion from a fractional type happens at the
                ' caller before this line runs.
                MyBase.SetField(Me(Me.dt740_006.VarDimVal89Column), value, Me.dt740_006.VarDimVal89Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload has no setter. Writes always go through the parameterless property,
        ''' whatever flag was used when reading.
        ''' </summary>
        Public ReadOnly Property VarDimVal89(ByVal bolNegative As Boolean) As Long
            Get
                ' The only difference from the parameterless getter is that bolNegative is
                ' forwarded instead of the literal False. The column and name arguments are
                ' identical, so both overloads read the same cell, and any difference in result
                ' comes from how GetFieldlong treats the flag.
                Return MyBase.GetFieldlong(Me(Me.dt740_006.VarDimVal89Column), Me.dt740_006.VarDimVal89Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Codes are read through GetFieldString, which takes no bolNegative flag, so codes have no
        ''' overload. A code and the amount with the same number are separate columns, and writing
        ''' one leaves the other as it was.
        ''' </summary>
        Public Property VarDimCod91() As String
            Get
                ' GetFieldString receives the raw cell value as Object plus the column name, and
                ' the String it returns is passed straight back. Whatever happens with a DBNull
                ' cell is decided inside that helper, not in this accessor.
                Return MyBase.GetFieldString(Me(Me.dt740_006.VarDimCod91Column), Me.dt740_006.VarDimCod91Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The argument order is current cell value, new value, column name, the same order
                ' the Long setters use. A code setter differs only in passing a String, so a new
                ' code column should be copied from another code setter, not from an amount
                ' setter, which would give the property a Long type.
                MyBase.SetField(Me(Me.dt740_006.VarDimCod91Column), value, Me.dt740_006.VarDimCod91Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Amount 91 follows the same shape as 89: a settable Long property plus a read-only
        ''' overload. The numbered pairs that follow run 91, 92, 93, 94, then jump to 98 and 99.
        ''' </summary>
        Public Property VarDimVal91() As Long
            Get
                ' Me(column) uses the DataRow indexer that takes a DataColumn. If
                ' VarDimVal91Column belonged to a different table, that indexer would throw
                ' ArgumentException before GetFieldlong runs, so every accessor relies on its
                ' column member coming from this row's own table.
                Return MyBase.GetFieldlong(Me(Me.dt740_006.VarDimVal91Column), Me.dt740_006.VarDimVal91Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Writing 0 here stores 0 in VarDimVal91 and nothing else. VarDimCod91 keeps its
                ' previous text, so clearing a whole numbered line takes both setters.
                MyBase.SetField(Me(Me.dt740_006.VarDimVal91Column), value, Me.dt740_006.VarDimVal91Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Because this property shares a name with the parameterless one, VB chooses by argument:
        ''' row.VarDimVal91 and row.VarDimVal91(False) read the same cell with the same flag.
        ''' row.VarDimVal91(True) can only reach this read-only version, so it cannot be the target
        ''' of an assignment.
        ''' </summary>
        Public ReadOnly Property VarDimVal91(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.VarDimVal91Column), Me.dt740_006.VarDimVal91Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Code 92 is paired with VarDimVal92 only by its name. No member links the two columns, so
        ''' a caller that treats them as one line must read and write each of them.
        ''' </summary>
        Public Property VarDimCod92() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_006.VarDimCod92Column), Me.dt740_006.VarDimCod92Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dt740_006.VarDimCod92Column), value, Me.dt740_006.VarDimCod92Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Reading VarDimVal92 after assigning 150 calls GetFieldlong with the same column, the
        ''' same name and False. The value seen is whatever that helper makes of the stored 150, and
        ''' this accessor adds no sign change or scaling of its own.
        ''' </summary>
        Public Property VarDimVal92() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.VarDimVal92Column), Me.dt740_006.VarDimVal92Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(Me.dt740_006.VarDimVal92Column), value, Me.dt740_006.VarDimVal92Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarDimVal92(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.VarDimVal92Column), Me.dt740_006.VarDimVal92Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Code accessors take no flag, so VarDimCod93(True) does not compile. Only the amount
        ''' columns have the two-overload shape.
        ''' </summary>
        Public Property VarDimCod93() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_006.VarDimCod93Column), Me.dt740_006.VarDimCod93Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dt740_006.VarDimCod93Column), value, Me.dt740_006.VarDimCod93Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The Long return type is 64-bit. An Integer widens to it without loss. A Decimal or
        ''' Double depends on VB's conversion at the call, where CLng rounds halves to even, so 2.5
        ''' becomes 2 and 3.5 becomes 4.
        ''' </summary>
        Public Property VarDimVal93() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.VarDimVal93Column), Me.dt740_006.VarDimVal93Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(Me.dt740_006.VarDimVal93Column), value, Me.dt740_006.VarDimVal93Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarDimVal93(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.VarDimVal93Column), Me.dt740_006.VarDimVal93Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' From 94 the numbering jumps to 98. The accessors reach columns by member, not by number,
        ''' so adding a number in the gap means adding its column member and a full property set,
        ''' not shifting an index.
        ''' </summary>
        Public Property VarDimCod94() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_006.VarDimCod94Column), Me.dt740_006.VarDimCod94Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dt740_006.VarDimCod94Column), value, Me.dt740_006.VarDimCod94Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Like every plain amount getter here, this one hard-codes False as the third argument.
        ''' Changing that literal in one property would make it differ from its siblings and from
        ''' its own overload called with False.
        ''' </summary>
        Public Property VarDimVal94() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.VarDimVal94Column), Me.dt740_006.VarDimVal94Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(Me.dt740_006.VarDimVal94Column), value, Me.dt740_006.VarDimVal94Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarDimVal94(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.VarDimVal94Column), Me.dt740_006.VarDimVal94Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Code 98 comes after a gap in the numbering but is built exactly like code 91. No
        ''' accessor here depends on the numbers being consecutive.
        ''' </summary>
        Public Property VarDimCod98() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_006.VarDimCod98Column), Me.dt740_006.VarDimCod98Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dt740_006.VarDimCod98Column), value, Me.dt740_006.VarDimCod98Column.ColumnName)
            End Set
        End Property

        Public Property VarDimVal98() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.VarDimVal98Column), Me.dt740_006.VarDimVal98Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(Me.dt740_006.VarDimVal98Column), value, Me.dt740_006.VarDimVal98Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarDimVal98(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.VarDimVal98Column), Me.dt740_006.VarDimVal98Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Code 99 is the last numbered code. Its setter writes only the VarDimCod99 cell and
        ''' leaves VarDimVal99 alone.
        ''' </summary>
        Public Property VarDimCod99() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_006.VarDimCod99Column), Me.dt740_006.VarDimCod99Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dt740_006.VarDimCod99Column), value, Me.dt740_006.VarDimCod99Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VarDimVal99 is the last numbered amount. The totals that follow are read and written the
        ''' same way and are not computed from it.
        ''' </summary>
        Public Property VarDimVal99() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.VarDimVal99Column), Me.dt740_006.VarDimVal99Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(Me.dt740_006.VarDimVal99Column), value, Me.dt740_006.VarDimVal99Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarDimVal99(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.VarDimVal99Column), Me.dt740_006.VarDimVal99Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The totals and SommaAlg are stored columns like the numbered items. No accessor in this
        ''' class derives them from VarDimVal89 to VarDimVal99, and each setter here writes exactly
        ''' one column, so changing an item leaves these values as they were.
        ''' </summary>
        Public Property AltreVarDimTOT() As Long
            Get
                ' With VarDimVal91 set to 100 and VarDimVal92 set to 200, this getter still
                ' returns whatever AltreVarDimTOT already holds, for example 0, until a caller
                ' assigns 300 to it. The sum is never recalculated on read.
                Return MyBase.GetFieldlong(Me(Me.dt740_006.AltreVarDimTOTColumn), Me.dt740_006.AltreVarDimTOTColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Assigning here overwrites the stored total outright. A later change to any item
                ' leaves this value as it was, so it goes stale unless the caller assigns the
                ' total again.
                MyBase.SetField(Me(Me.dt740_006.AltreVarDimTOTColumn), value, Me.dt740_006.AltreVarDimTOTColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AltreVarDimTOT(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.AltreVarDimTOTColumn), Me.dt740_006.AltreVarDimTOTColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' VarDimTOT is a column separate from AltreVarDimTOT, and neither accessor reads the
        ''' other. Any agreement between the two values is up to the callers that set them.
        ''' </summary>
        Public Property VarDimTOT() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.VarDimTOTColumn), Me.dt740_006.VarDimTOTColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(Me.dt740_006.VarDimTOTColumn), value, Me.dt740_006.VarDimTOTColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarDimTOT(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.VarDimTOTColumn), Me.dt740_006.VarDimTOTColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' SommaAlg is read with False, like the other plain amounts. Passing a flag is possible
        ''' only through the overload below.
        ''' </summary>
        Public Property SommaAlg() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.SommaAlgColumn), Me.dt740_006.SommaAlgColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(Me.dt740_006.SommaAlgColumn), value, Me.dt740_006.SommaAlgColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SommaAlg(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.SommaAlgColumn), Me.dt740_006.SommaAlgColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S100_c2 is declared before S100_c1. Accessors reach columns by member, not by ordinal,
        ''' so the order of declaration has no effect on which cell each property touches.
        ''' </summary>
        Public Property S100_c2() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.S100_c2Column), Me.dt740_006.S100_c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(Me.dt740_006.S100_c2Column), value, Me.dt740_006.S100_c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S100_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.S100_c2Column), Me.dt740_006.S100_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S100_c1() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.S100_c1Column), Me.dt740_006.S100_c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(Me.dt740_006.S100_c1Column), value, Me.dt740_006.S100_c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S100_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.S100_c1Column), Me.dt740_006.S100_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' RedPartAltroMin sits between ReddPart_c1 and ReddPart_c2 below, but each of the three
        ''' still maps to its own column member, and none reads another.
        ''' </summary>
        Public Property ReddPart_c1() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.ReddPart_c1Column), Me.dt740_006.ReddPart_c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(Me.dt740_006.ReddPart_c1Column), value, Me.dt740_006.ReddPart_c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ReddPart_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.ReddPart_c1Column), Me.dt740_006.ReddPart_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This name is spelled RedPart, unlike the ReddPart properties around it. Callers must use
        ''' it exactly as written.
        ''' </summary>
        Public Property RedPartAltroMin() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.RedPartAltroMinColumn), Me.dt740_006.RedPartAltroMinColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(Me.dt740_006.RedPartAltroMinColumn), value, Me.dt740_006.RedPartAltroMinColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RedPartAltroMin(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.RedPartAltroMinColumn), Me.dt740_006.RedPartAltroMinColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' ReddPart_c2 keeps the common pattern: the plain getter passes False, the setter passes
        ''' the current value and then the new one, and the overload forwards the caller's flag.
        ''' </summary>
        Public Property ReddPart_c2() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.ReddPart_c2Column), Me.dt740_006.ReddPart_c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(Me.dt740_006.ReddPart_c2Column), value, Me.dt740_006.ReddPart_c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ReddPart_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.ReddPart_c2Column), Me.dt740_006.ReddPart_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' ReddPart_c3 is stored on its own. Setting it to 500 does not split that amount across
        ''' ReddPart_c3A, ReddPart_c3B and ReddPart_c3C, and it is not checked against them.
        ''' </summary>
        Public Property ReddPart_c3() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.ReddPart_c3Column), Me.dt740_006.ReddPart_c3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(Me.dt740_006.ReddPart_c3Column), value, Me.dt740_006.ReddPart_c3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ReddPart_c3(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.ReddPart_c3Column), Me.dt740_006.ReddPart_c3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' ReddPart_c3A, ReddPart_c3B and ReddPart_c3C are separate columns. Nothing in this class
        ''' combines them with ReddPart_c3 or with each other.
        ''' </summary>
        Public Property ReddPart_c3A() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.ReddPart_c3AColumn), Me.dt740_006.ReddPart_c3AColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(Me.dt740_006.ReddPart_c3AColumn), value, Me.dt740_006.ReddPart_c3AColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ReddPart_c3A(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.ReddPart_c3AColumn), Me.dt740_006.ReddPart_c3AColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ReddPart_c3B() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.ReddPart_c3BColumn), Me.dt740_006.ReddPart_c3BColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(Me.dt740_006.ReddPart_c3BColumn), value, Me.dt740_006.ReddPart_c3BColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ReddPart_c3B(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.ReddPart_c3BColumn), Me.dt740_006.ReddPart_c3BColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' ReddPart_c3C is the last property of the row class. A column added after it needs its
        ''' own Column member on dt740_006 before an accessor in this style compiles.
        ''' </summary>
        Public Property ReddPart_c3C() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.ReddPart_c3CColumn), Me.dt740_006.ReddPart_c3CColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(Me.dt740_006.ReddPart_c3CColumn), value, Me.dt740_006.ReddPart_c3CColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ReddPart_c3C(ByVal bolNegative As Boolean) As Long
            Get
                ' Called with False, this returns the same as the plain ReddPart_c3C getter.
                ' Called with True, the result depends solely on what GetFieldlong does with the
                ' flag.
                Return MyBase.GetFieldlong(Me(Me.dt740_006.ReddPart_c3CColumn), Me.dt740_006.ReddPart_c3CColumn.ColumnName, bolNegative)
            End Get
        End Property
    End Class

End Class
