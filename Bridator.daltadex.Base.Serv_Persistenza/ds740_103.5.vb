' Exposes fourteen numbered field pairs, 05 through 18, on a row of the ds740_103 data set, each
' pair being a code read as String and a value read as Long. Every getter reads the row's current
' cell through the DataRow indexer, using a column object taken from dt740_103, and passes it with
' that column's name to a helper inherited from DataRowBase. Every setter passes the current cell,
' the new value and the column name to SetField. Each value also has a read-only overload whose
' Boolean argument is passed unchanged to GetFieldlong, while the plain getter always passes
' False. No state is kept beyond the row's own cells, and the members need no particular call
' order.
Option Strict Off
Option Explicit On

Partial Public Class ds740_103
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_103Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        ''' <summary>
        ''' The cell is indexed by the column object itself, and that same object supplies the name
        ''' passed alongside, so both arguments always refer to one column even if its name changes.
        ''' </summary>
        Public Property VarDimCod05() As String
            Get
                ' Me(column) goes through the DataRow indexer, which throws on a deleted row
                ' before GetFieldString is ever reached; how an empty or DBNull cell becomes a
                ' String is left to the helper.
                Return Me.GetFieldString(Me(Me.dt740_103.VarDimCod05Column), Me.dt740_103.VarDimCod05Column.ColumnName)
            End Get
            Set
                ' SetField receives the old cell value first and the new value second, so swapping
                ' the first two arguments would hand the helper the wrong value to store.
                Me.SetField(Me(Me.dt740_103.VarDimCod05Column), value, Me.dt740_103.VarDimCod05Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The plain getter is the Boolean overload fixed to False: row.VarDimVal05 and
        ''' row.VarDimVal05(False) make the identical GetFieldlong call.
        ''' </summary>
        Public Property VarDimVal05() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_103.VarDimVal05Column), Me.dt740_103.VarDimVal05Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_103.VarDimVal05Column), value, Me.dt740_103.VarDimVal05Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Visual Basic allows this parameterised property to share its name with the parameterless
        ''' one; because it is ReadOnly, an assignment such as row.VarDimVal05 = 3 can bind only to
        ''' the parameterless property.
        ''' </summary>
        Public ReadOnly Property VarDimVal05(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_103.VarDimVal05Column), Me.dt740_103.VarDimVal05Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Within one property the column is named in four places (two in the getter, two in the
        ''' setter), and all four must change together, or reads and writes would reach different
        ''' columns.
        ''' </summary>
        Public Property VarDimCod06() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_103.VarDimCod06Column), Me.dt740_103.VarDimCod06Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_103.VarDimCod06Column), value, Me.dt740_103.VarDimCod06Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Under Option Strict Off, a Double assigned here is converted to Long before SetField
        ''' runs, with Visual Basic rounding to even, so 2.5 is stored as 2 and 3.5 as 4.
        ''' </summary>
        Public Property VarDimVal06() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_103.VarDimVal06Column), Me.dt740_103.VarDimVal06Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_103.VarDimVal06Column), value, Me.dt740_103.VarDimVal06Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The only difference from the plain getter is the third GetFieldlong argument, so
        ''' row.VarDimVal06(True) may return something different from row.VarDimVal06 only because
        ''' of that flag.
        ''' </summary>
        Public ReadOnly Property VarDimVal06(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_103.VarDimVal06Column), Me.dt740_103.VarDimVal06Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Under Option Strict Off, assigning a number here converts it to its String form before
        ''' SetField runs, so 42 arrives as "42".
        ''' </summary>
        Public Property VarDimCod07() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_103.VarDimCod07Column), Me.dt740_103.VarDimCod07Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_103.VarDimCod07Column), value, Me.dt740_103.VarDimCod07Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Because the property is typed Long, SetField receives the already converted Long and not
        ''' the type of the caller's original expression.
        ''' </summary>
        Public Property VarDimVal07() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_103.VarDimVal07Column), Me.dt740_103.VarDimVal07Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_103.VarDimVal07Column), value, Me.dt740_103.VarDimVal07Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Callers use property syntax, as in row.VarDimVal07(True); since there is no setter, this
        ''' form can never appear on the left of an assignment.
        ''' </summary>
        Public ReadOnly Property VarDimVal07(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_103.VarDimVal07Column), Me.dt740_103.VarDimVal07Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod08() As String
            Get
                ' The indexer returns the default row version, which is the proposed value during
                ' an open edit and otherwise the current one, so an uncommitted change is visible
                ' here.
                Return Me.GetFieldString(Me(Me.dt740_103.VarDimCod08Column), Me.dt740_103.VarDimCod08Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_103.VarDimCod08Column), value, Me.dt740_103.VarDimCod08Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal08() As Long
            Get
                ' An Integer or Short assigned to VarDimVal08 widens to Long without loss before
                ' it reaches SetField.
                Return Me.GetFieldlong(Me(Me.dt740_103.VarDimVal08Column), Me.dt740_103.VarDimVal08Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_103.VarDimVal08Column), value, Me.dt740_103.VarDimVal08Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal08(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_103.VarDimVal08Column), Me.dt740_103.VarDimVal08Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' A Nothing assigned here is passed to SetField unchanged; whether it is stored as null or
        ''' as DBNull is decided by that helper.
        ''' </summary>
        Public Property VarDimCod09() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_103.VarDimCod09Column), Me.dt740_103.VarDimCod09Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_103.VarDimCod09Column), value, Me.dt740_103.VarDimCod09Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal09() As Long
            Get
                ' Reading does not change the row, so calling this getter repeatedly leaves the
                ' row's state untouched.
                Return Me.GetFieldlong(Me(Me.dt740_103.VarDimVal09Column), Me.dt740_103.VarDimVal09Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_103.VarDimVal09Column), value, Me.dt740_103.VarDimVal09Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal09(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_103.VarDimVal09Column), Me.dt740_103.VarDimVal09Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod10() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_103.VarDimCod10Column), Me.dt740_103.VarDimCod10Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_103.VarDimCod10Column), value, Me.dt740_103.VarDimCod10Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' A number outside the Int64 range, such as 1E+20, raises OverflowException during the
        ''' implicit conversion, before SetField is called, so the cell keeps its old value.
        ''' </summary>
        Public Property VarDimVal10() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_103.VarDimVal10Column), Me.dt740_103.VarDimVal10Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_103.VarDimVal10Column), value, Me.dt740_103.VarDimVal10Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal10(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_103.VarDimVal10Column), Me.dt740_103.VarDimVal10Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod11() As String
            Get
                ' The codes use no flag overload; only the Long values have a Boolean variant.
                Return Me.GetFieldString(Me(Me.dt740_103.VarDimCod11Column), Me.dt740_103.VarDimCod11Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_103.VarDimCod11Column), value, Me.dt740_103.VarDimCod11Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal11() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_103.VarDimVal11Column), Me.dt740_103.VarDimVal11Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_103.VarDimVal11Column), value, Me.dt740_103.VarDimVal11Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal11(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_103.VarDimVal11Column), Me.dt740_103.VarDimVal11Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod12() As String
            Get
                ' GetFieldString receives both the current cell and the column name, with no
                ' default value of its own, so any fallback for a missing value comes from the
                ' helper.
                Return Me.GetFieldString(Me(Me.dt740_103.VarDimCod12Column), Me.dt740_103.VarDimCod12Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_103.VarDimCod12Column), value, Me.dt740_103.VarDimCod12Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal12() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_103.VarDimVal12Column), Me.dt740_103.VarDimVal12Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_103.VarDimVal12Column), value, Me.dt740_103.VarDimVal12Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal12(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_103.VarDimVal12Column), Me.dt740_103.VarDimVal12Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod13() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_103.VarDimCod13Column), Me.dt740_103.VarDimCod13Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_103.VarDimCod13Column), value, Me.dt740_103.VarDimCod13Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal13() As Long
            Get
                ' All fourteen plain value getters pass False, so code that needs the other
                ' behaviour must call the overload explicitly.
                Return Me.GetFieldlong(Me(Me.dt740_103.VarDimVal13Column), Me.dt740_103.VarDimVal13Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_103.VarDimVal13Column), value, Me.dt740_103.VarDimVal13Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal13(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_103.VarDimVal13Column), Me.dt740_103.VarDimVal13Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod14() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_103.VarDimCod14Column), Me.dt740_103.VarDimCod14Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_103.VarDimCod14Column), value, Me.dt740_103.VarDimCod14Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal14() As Long
            Get
                ' The setter always passes the current cell, so SetField can compare the old and
                ' new values for this column.
                Return Me.GetFieldlong(Me(Me.dt740_103.VarDimVal14Column), Me.dt740_103.VarDimVal14Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_103.VarDimVal14Column), value, Me.dt740_103.VarDimVal14Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal14(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_103.VarDimVal14Column), Me.dt740_103.VarDimVal14Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod15() As String
            Get
                ' Adding another pair after 18 means adding matching column members to dt740_103,
                ' because every accessor here resolves its column through that member.
                Return Me.GetFieldString(Me(Me.dt740_103.VarDimCod15Column), Me.dt740_103.VarDimCod15Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_103.VarDimCod15Column), value, Me.dt740_103.VarDimCod15Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal15() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_103.VarDimVal15Column), Me.dt740_103.VarDimVal15Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_103.VarDimVal15Column), value, Me.dt740_103.VarDimVal15Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal15(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_103.VarDimVal15Column), Me.dt740_103.VarDimVal15Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod16() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_103.VarDimCod16Column), Me.dt740_103.VarDimCod16Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_103.VarDimCod16Column), value, Me.dt740_103.VarDimCod16Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal16() As Long
            Get
                ' The getter and setter use the same column object, so a value written through
                ' VarDimVal16 is the one later returned by both of its getters.
                Return Me.GetFieldlong(Me(Me.dt740_103.VarDimVal16Column), Me.dt740_103.VarDimVal16Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_103.VarDimVal16Column), value, Me.dt740_103.VarDimVal16Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal16(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_103.VarDimVal16Column), Me.dt740_103.VarDimVal16Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod17() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_103.VarDimCod17Column), Me.dt740_103.VarDimCod17Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_103.VarDimCod17Column), value, Me.dt740_103.VarDimCod17Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal17() As Long
            Get
                ' Integer and Long literals assigned under Option Strict Off keep their value
                ' exactly; only fractional or out-of-range numbers are changed or rejected by the
                ' conversion.
                Return Me.GetFieldlong(Me(Me.dt740_103.VarDimVal17Column), Me.dt740_103.VarDimVal17Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_103.VarDimVal17Column), value, Me.dt740_103.VarDimVal17Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal17(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_103.VarDimVal17Column), Me.dt740_103.VarDimVal17Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod18() As String
            Get
                ' The last code field, like the others, goes through GetFieldString and SetField
                ' only, so changing those helpers changes all fourteen codes at once.
                Return Me.GetFieldString(Me(Me.dt740_103.VarDimCod18Column), Me.dt740_103.VarDimCod18Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_103.VarDimCod18Column), value, Me.dt740_103.VarDimCod18Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal18() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_103.VarDimVal18Column), Me.dt740_103.VarDimVal18Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_103.VarDimVal18Column), value, Me.dt740_103.VarDimVal18Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal18(bolNegative As Boolean) As Long
            Get
                ' The final overload forwards bolNegative exactly as the other thirteen do,
                ' completing one Boolean variant for each of the fourteen values.
                Return Me.GetFieldlong(Me(Me.dt740_103.VarDimVal18Column), Me.dt740_103.VarDimVal18Column.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class
