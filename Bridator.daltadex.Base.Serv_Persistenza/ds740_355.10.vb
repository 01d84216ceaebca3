' Gives each row of this typed data set property access to pairs of columns: a String code column
' and a Long value column with the same numeric suffix. Every getter takes the column object from
' dt740_355 and reads the row's cell through MyBase.Item with it. It then passes that cell and the
' column's name to GetFieldString or GetFieldlong, so converting the stored value is left to the
' base row class. Every setter passes the current cell, the new value and the column name to the
' base SetField. Each value column also has a read-only overload that passes a caller-chosen
' bolNegative flag to GetFieldlong, where the plain getter always passes False.
Imports Bridator.Framework.Base.Serv_DefBase

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
Partial Public Class ds740_355
    Inherits DataSetBase
    
    Partial Public Class _740_355Row
        Inherits DataRowBase
        
        ''' <summary>
        ''' Read/write accessor for the value paired with code 57. Reading it gives the same result
        ''' as reading F55_VarDimVal57(False), because both call GetFieldlong with the same cell and
        ''' column name and differ only in the last argument.
        ''' </summary>
        Public Property F55_VarDimVal57() As Long
            Get
                ' The same column object is used twice, once to index the row's cell and once to
                ' supply its ColumnName, so the cell and the name handed to GetFieldlong always
                ' refer to one column.
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_355.F55_VarDimVal57Column), Me.dt740_355.F55_VarDimVal57Column.ColumnName, False)
            End Get
            Set
                ' SetField gets the cell's present content as its first argument along with the
                ' new Long. For example, assigning 12 becomes SetField(current cell of
                ' F55_VarDimVal57Column, 12, that column's name).
                MyBase.SetField(MyBase.Item(Me.dt740_355.F55_VarDimVal57Column), value, Me.dt740_355.F55_VarDimVal57Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Overloaded by parameter, so F55_VarDimVal57(True) and the parameterless F55_VarDimVal57
        ''' are separate members that read the same cell. It is read-only because no setter takes
        ''' the flag, and all writes go through the parameterless property.
        ''' </summary>
        Public ReadOnly Property F55_VarDimVal57(ByVal bolNegative As Boolean) As Long
            Get
                ' bolNegative is passed unchanged as the third argument. What it does to the
                ' returned Long is decided inside GetFieldlong, not here.
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_355.F55_VarDimVal57Column), Me.dt740_355.F55_VarDimVal57Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Code column for suffix 58. It has no flagged overload because GetFieldString takes only
        ''' the cell and the column name.
        ''' </summary>
        Public Property F55_VarDimCod58() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_355.F55_VarDimCod58Column), Me.dt740_355.F55_VarDimCod58Column.ColumnName)
            End Get
            Set
                ' String writes use the same SetField call as Long writes, passing the current
                ' cell, the new string and the column name in that order.
                MyBase.SetField(MyBase.Item(Me.dt740_355.F55_VarDimCod58Column), value, Me.dt740_355.F55_VarDimCod58Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Same shape as suffix 57: the getter fixes the flag at False and the setter goes through
        ''' SetField on F55_VarDimVal58Column.
        ''' </summary>
        Public Property F55_VarDimVal58() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_355.F55_VarDimVal58Column), Me.dt740_355.F55_VarDimVal58Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_355.F55_VarDimVal58Column), value, Me.dt740_355.F55_VarDimVal58Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' With bolNegative set to False this returns exactly what F55_VarDimVal58 returns. Only
        ''' True can give a different result, and that depends on GetFieldlong.
        ''' </summary>
        Public ReadOnly Property F55_VarDimVal58(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_355.F55_VarDimVal58Column), Me.dt740_355.F55_VarDimVal58Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The code for suffix 59 and its value live in two separate columns, and nothing in these
        ''' accessors ties a change to one to a change in the other.
        ''' </summary>
        Public Property F55_VarDimCod59() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_355.F55_VarDimCod59Column), Me.dt740_355.F55_VarDimCod59Column.ColumnName)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_355.F55_VarDimCod59Column), value, Me.dt740_355.F55_VarDimCod59Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Both the getter and the setter look up F55_VarDimVal59Column through dt740_355 on every
        ''' access instead of keeping a reference, so each call resolves the column again.
        ''' </summary>
        Public Property F55_VarDimVal59() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_355.F55_VarDimVal59Column), Me.dt740_355.F55_VarDimVal59Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_355.F55_VarDimVal59Column), value, Me.dt740_355.F55_VarDimVal59Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Flagged read of the suffix 59 value. A caller that needs the flag has to use this
        ''' overload, because the settable property always passes False.
        ''' </summary>
        Public ReadOnly Property F55_VarDimVal59(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_355.F55_VarDimVal59Column), Me.dt740_355.F55_VarDimVal59Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Suffix 60 code. Adding another suffix means copying the three-member block (code, value,
        ''' flagged value) and changing every column reference in it to the same new suffix.
        ''' </summary>
        Public Property F55_VarDimCod60() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_355.F55_VarDimCod60Column), Me.dt740_355.F55_VarDimCod60Column.ColumnName)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_355.F55_VarDimCod60Column), value, Me.dt740_355.F55_VarDimCod60Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Example: setting F55_VarDimVal60 to -3 calls SetField(current cell of
        ''' F55_VarDimVal60Column, -3, its column name). Reading this property passes that column's
        ''' cell to GetFieldlong with False.
        ''' </summary>
        Public Property F55_VarDimVal60() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_355.F55_VarDimVal60Column), Me.dt740_355.F55_VarDimVal60Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_355.F55_VarDimVal60Column), value, Me.dt740_355.F55_VarDimVal60Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' If the cell index and the name argument pointed at different suffixes, GetFieldlong
        ''' would get a cell from one column and the name of another. Both must stay on
        ''' F55_VarDimVal60Column.
        ''' </summary>
        Public ReadOnly Property F55_VarDimVal60(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_355.F55_VarDimVal60Column), Me.dt740_355.F55_VarDimVal60Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Suffix 61 code, read and written as a String through the base helpers and never
        ''' converted in this class.
        ''' </summary>
        Public Property F55_VarDimCod61() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_355.F55_VarDimCod61Column), Me.dt740_355.F55_VarDimCod61Column.ColumnName)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_355.F55_VarDimCod61Column), value, Me.dt740_355.F55_VarDimCod61Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Value for suffix 61. The property type is Long, so whatever GetFieldlong returns for
        ''' this cell reaches the caller as a Long.
        ''' </summary>
        Public Property F55_VarDimVal61() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_355.F55_VarDimVal61Column), Me.dt740_355.F55_VarDimVal61Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_355.F55_VarDimVal61Column), value, Me.dt740_355.F55_VarDimVal61Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Flagged read for suffix 61. It has no Set block, so assigning through this overload does
        ''' not compile.
        ''' </summary>
        Public ReadOnly Property F55_VarDimVal61(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_355.F55_VarDimVal61Column), Me.dt740_355.F55_VarDimVal61Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Suffix 62 starts here, with the same code, value and flagged-value shape as the earlier
        ''' suffixes.
        ''' </summary>
        Public Property F55_VarDimCod62() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_355.F55_VarDimCod62Column), Me.dt740_355.F55_VarDimCod62Column.ColumnName)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_355.F55_VarDimCod62Column), value, Me.dt740_355.F55_VarDimCod62Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The Set block uses the implicit value parameter, which has the property's type, Long,
        ''' when it is passed to SetField.
        ''' </summary>
        Public Property F55_VarDimVal62() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_355.F55_VarDimVal62Column), Me.dt740_355.F55_VarDimVal62Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_355.F55_VarDimVal62Column), value, Me.dt740_355.F55_VarDimVal62Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Flagged read for suffix 62, which forwards bolNegative exactly as given.
        ''' </summary>
        Public ReadOnly Property F55_VarDimVal62(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_355.F55_VarDimVal62Column), Me.dt740_355.F55_VarDimVal62Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Suffix 63 code. Like every code getter here, it passes only the cell and the column
        ''' name, with no flag.
        ''' </summary>
        Public Property F55_VarDimCod63() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_355.F55_VarDimCod63Column), Me.dt740_355.F55_VarDimCod63Column.ColumnName)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_355.F55_VarDimCod63Column), value, Me.dt740_355.F55_VarDimCod63Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Value for suffix 63. The plain getter hard-codes False as the third argument to
        ''' GetFieldlong.
        ''' </summary>
        Public Property F55_VarDimVal63() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_355.F55_VarDimVal63Column), Me.dt740_355.F55_VarDimVal63Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_355.F55_VarDimVal63Column), value, Me.dt740_355.F55_VarDimVal63Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Read-only flagged overload for suffix 63. It reads the same cell as F55_VarDimVal63.
        ''' </summary>
        Public ReadOnly Property F55_VarDimVal63(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_355.F55_VarDimVal63Column), Me.dt740_355.F55_VarDimVal63Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Suffix 67 code. The same three-member pattern continues with this number.
        ''' </summary>
        Public Property F55_VarDimCod67() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_355.F55_VarDimCod67Column), Me.dt740_355.F55_VarDimCod67Column.ColumnName)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_355.F55_VarDimCod67Column), value, Me.dt740_355.F55_VarDimCod67Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Value for suffix 67, written through SetField with the current cell passed first.
        ''' </summary>
        Public Property F55_VarDimVal67() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_355.F55_VarDimVal67Column), Me.dt740_355.F55_VarDimVal67Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_355.F55_VarDimVal67Column), value, Me.dt740_355.F55_VarDimVal67Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' F55_VarDimVal67(False) and F55_VarDimVal67 produce the same GetFieldlong call.
        ''' </summary>
        Public ReadOnly Property F55_VarDimVal67(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_355.F55_VarDimVal67Column), Me.dt740_355.F55_VarDimVal67Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Suffix 68 code, using GetFieldString with the F55_VarDimCod68Column cell and name.
        ''' </summary>
        Public Property F55_VarDimCod68() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_355.F55_VarDimCod68Column), Me.dt740_355.F55_VarDimCod68Column.ColumnName)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_355.F55_VarDimCod68Column), value, Me.dt740_355.F55_VarDimCod68Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Value for suffix 68. Both accessors resolve F55_VarDimVal68Column, so this property must
        ''' always refer to that one column.
        ''' </summary>
        Public Property F55_VarDimVal68() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_355.F55_VarDimVal68Column), Me.dt740_355.F55_VarDimVal68Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_355.F55_VarDimVal68Column), value, Me.dt740_355.F55_VarDimVal68Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Flagged read for suffix 68.
        ''' </summary>
        Public ReadOnly Property F55_VarDimVal68(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_355.F55_VarDimVal68Column), Me.dt740_355.F55_VarDimVal68Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Suffix 69 code, paired by number with F55_VarDimVal69.
        ''' </summary>
        Public Property F55_VarDimCod69() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_355.F55_VarDimCod69Column), Me.dt740_355.F55_VarDimCod69Column.ColumnName)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_355.F55_VarDimCod69Column), value, Me.dt740_355.F55_VarDimCod69Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Value for suffix 69. Setting 0 calls SetField(current cell, 0, column name) just like
        ''' any other number.
        ''' </summary>
        Public Property F55_VarDimVal69() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_355.F55_VarDimVal69Column), Me.dt740_355.F55_VarDimVal69Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_355.F55_VarDimVal69Column), value, Me.dt740_355.F55_VarDimVal69Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Flagged read for suffix 69.
        ''' </summary>
        Public ReadOnly Property F55_VarDimVal69(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_355.F55_VarDimVal69Column), Me.dt740_355.F55_VarDimVal69Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Suffix 71 code, with the same accessor shape as every other code column here.
        ''' </summary>
        Public Property F55_VarDimCod71() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_355.F55_VarDimCod71Column), Me.dt740_355.F55_VarDimCod71Column.ColumnName)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_355.F55_VarDimCod71Column), value, Me.dt740_355.F55_VarDimCod71Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Value for suffix 71. The getter passes False and the setter passes the new Long.
        ''' </summary>
        Public Property F55_VarDimVal71() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_355.F55_VarDimVal71Column), Me.dt740_355.F55_VarDimVal71Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_355.F55_VarDimVal71Column), value, Me.dt740_355.F55_VarDimVal71Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Flagged read for suffix 71, which leaves any handling of the flag to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property F55_VarDimVal71(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_355.F55_VarDimVal71Column), Me.dt740_355.F55_VarDimVal71Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Suffix 75 code column.
        ''' </summary>
        Public Property F55_VarDimCod75() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_355.F55_VarDimCod75Column), Me.dt740_355.F55_VarDimCod75Column.ColumnName)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_355.F55_VarDimCod75Column), value, Me.dt740_355.F55_VarDimCod75Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Value for suffix 75. Its column reference must match F55_VarDimCod75's suffix for the
        ''' pair to stay aligned.
        ''' </summary>
        Public Property F55_VarDimVal75() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_355.F55_VarDimVal75Column), Me.dt740_355.F55_VarDimVal75Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_355.F55_VarDimVal75Column), value, Me.dt740_355.F55_VarDimVal75Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Flagged read for suffix 75.
        ''' </summary>
        Public ReadOnly Property F55_VarDimVal75(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_355.F55_VarDimVal75Column), Me.dt740_355.F55_VarDimVal75Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Suffix 76 code column.
        ''' </summary>
        Public Property F55_VarDimCod76() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_355.F55_VarDimCod76Column), Me.dt740_355.F55_VarDimCod76Column.ColumnName)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_355.F55_VarDimCod76Column), value, Me.dt740_355.F55_VarDimCod76Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Value for suffix 76, with both the cell and the name taken from F55_VarDimVal76Column.
        ''' </summary>
        Public Property F55_VarDimVal76() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_355.F55_VarDimVal76Column), Me.dt740_355.F55_VarDimVal76Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_355.F55_VarDimVal76Column), value, Me.dt740_355.F55_VarDimVal76Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Flagged read for suffix 76.
        ''' </summary>
        Public ReadOnly Property F55_VarDimVal76(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_355.F55_VarDimVal76Column), Me.dt740_355.F55_VarDimVal76Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Suffix 77 code column, the last code accessor in this class.
        ''' </summary>
        Public Property F55_VarDimCod77() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_355.F55_VarDimCod77Column), Me.dt740_355.F55_VarDimCod77Column.ColumnName)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_355.F55_VarDimCod77Column), value, Me.dt740_355.F55_VarDimCod77Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Value for suffix 77. It follows the same pattern of False in the getter and SetField in
        ''' the setter.
        ''' </summary>
        Public Property F55_VarDimVal77() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_355.F55_VarDimVal77Column), Me.dt740_355.F55_VarDimVal77Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_355.F55_VarDimVal77Column), value, Me.dt740_355.F55_VarDimVal77Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Last flagged overload. As with the others, only True can make its result differ from the
        ''' parameterless F55_VarDimVal77.
        ''' </summary>
        Public ReadOnly Property F55_VarDimVal77(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_355.F55_VarDimVal77Column), Me.dt740_355.F55_VarDimVal77Column.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class
