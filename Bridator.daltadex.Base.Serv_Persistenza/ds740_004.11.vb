' Gives typed read and write access to paired code and value columns of one row in the 740_004
' table, as part of the row class nested in ds740_004. Each VarDimCod property reads a String
' through the base GetFieldString, and each VarDimVal property reads a Long through GetFieldlong.
' Both getters pass the cell fetched by MyBase.Item with a column object, plus that column's name.
' Writes pass the current cell, the new value and the column name to the base SetField. Most value
' columns also have a read-only overload whose Boolean goes straight to GetFieldlong, while the
' plain getter passes False. The properties keep no state of their own; with Option Strict Off,
' any conversion a Return needs is implicit and fails only at run time.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Imports Bridator.Framework.Base.Serv_DefBase
Partial Public Class ds740_004
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _740_004Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Read-only form for suffix 29: the caller's Boolean reaches GetFieldlong unchanged, and
        ''' with no setter this accessor cannot be assigned.
        ''' </summary>
        Public ReadOnly Property VarDimVal29(ByVal bolNegative As Boolean) As Long
            Get
                ' The column object from dt740_004 is used twice, once to fetch the cell through
                ' MyBase.Item and once for its ColumnName, so both uses must name the same column
                ' or the helper gets a name that does not match the cell.
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_004.VarDimVal29Column), dt740_004.VarDimVal29Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' String code half of the suffix 30 pair; only the shared suffix in the Column member
        ''' names ties it to VarDimVal30.
        ''' </summary>
        Public Property VarDimCod30() As String
            Get
                ' Any handling of an empty or null cell happens inside GetFieldString; this getter
                ' adds no default or trimming of its own.
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_004.VarDimCod30Column), dt740_004.VarDimCod30Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The setter hands SetField the cell's current value alongside the new one, so
                ' SetField can compare them; no validation is done here.
                MyBase.SetField(MyBase.Item(Me.dt740_004.VarDimCod30Column), value, dt740_004.VarDimCod30Column.ColumnName)
            End Set

        End Property

        ''' <summary>
        ''' Read/write Long for suffix 30. VB overloads properties by parameter list, so
        ''' row.VarDimVal30 binds here and row.VarDimVal30(True) binds to the read-only overload
        ''' below.
        ''' </summary>
        Public Property VarDimVal30() As Long
            Get
                ' The hard-coded False makes this getter equal to VarDimVal30(False): both pass
                ' GetFieldlong the same cell, column name and flag.
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_004.VarDimVal30Column), dt740_004.VarDimVal30Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Writes carry no sign flag. A value read with True and assigned back reaches
                ' SetField exactly as GetFieldlong returned it.
                MyBase.SetField(MyBase.Item(Me.dt740_004.VarDimVal30Column), value, dt740_004.VarDimVal30Column.ColumnName)
            End Set

        End Property

        ''' <summary>
        ''' Changing bolNegative changes only the flag given to GetFieldlong; cell and column stay
        ''' the same as in the plain getter.
        ''' </summary>
        Public ReadOnly Property VarDimVal30(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_004.VarDimVal30Column), dt740_004.VarDimVal30Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Suffix 31 pair. All three accessors of a pair must name the same Column member, because
        ''' a mismatch compiles fine yet reads one column and writes another.
        ''' </summary>
        Public Property VarDimCod31() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_004.VarDimCod31Column), dt740_004.VarDimCod31Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(MyBase.Item(Me.dt740_004.VarDimCod31Column), value, dt740_004.VarDimCod31Column.ColumnName)
            End Set

        End Property

        Public Property VarDimVal31() As Long
            Get
                ' Same read path as VarDimVal30: False is fixed here, and the Boolean form below
                ' is the only way to pass True.
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_004.VarDimVal31Column), dt740_004.VarDimVal31Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The new Long is handed over as given; any range or sign rule for the stored
                ' value belongs to SetField or the column, not this property.
                MyBase.SetField(MyBase.Item(Me.dt740_004.VarDimVal31Column), value, dt740_004.VarDimVal31Column.ColumnName)
            End Set

        End Property

        Public ReadOnly Property VarDimVal31(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_004.VarDimVal31Column), dt740_004.VarDimVal31Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Code suffixes follow the table's column names rather than a running count, so new
        ''' accessors copy the exact number used by the dt740_004 Column member.
        ''' </summary>
        Public Property VarDimCod34() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_004.VarDimCod34Column), dt740_004.VarDimCod34Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' As with every setter here, MyBase.Item is read before SetField runs, so the
                ' current cell value is what SetField receives as its first argument.
                MyBase.SetField(MyBase.Item(Me.dt740_004.VarDimCod34Column), value, dt740_004.VarDimCod34Column.ColumnName)
            End Set

        End Property

        Public Property VarDimVal34() As Long
            Get
                ' Example: row.VarDimVal34 and row.VarDimVal34(False) produce the same
                ' GetFieldlong call and so the same Long.
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_004.VarDimVal34Column), dt740_004.VarDimVal34Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(Me.dt740_004.VarDimVal34Column), value, dt740_004.VarDimVal34Column.ColumnName)
            End Set

        End Property

        ''' <summary>
        ''' Read-only Boolean overload for suffix 34, sharing its cell and column name with the
        ''' read/write property above.
        ''' </summary>
        Public ReadOnly Property VarDimVal34(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_004.VarDimVal34Column), dt740_004.VarDimVal34Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarDimCod36() As String
            Get
                ' Fetches the suffix 36 code through the same GetFieldString call shape as every
                ' other code getter; only the Column member differs.
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_004.VarDimCod36Column), dt740_004.VarDimCod36Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(MyBase.Item(Me.dt740_004.VarDimCod36Column), value, dt740_004.VarDimCod36Column.ColumnName)
            End Set

        End Property

        Public Property VarDimVal36() As Long
            Get
                ' The Long returned here is whatever GetFieldlong yields for flag False; this
                ' property performs no arithmetic on it.
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_004.VarDimVal36Column), dt740_004.VarDimVal36Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(Me.dt740_004.VarDimVal36Column), value, dt740_004.VarDimVal36Column.ColumnName)
            End Set

        End Property

        ''' <summary>
        ''' Passing bolNegative = True asks GetFieldlong for its True variant of the same stored
        ''' value; the row itself is not changed by reading.
        ''' </summary>
        Public ReadOnly Property VarDimVal36(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_004.VarDimVal36Column), dt740_004.VarDimVal36Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarDimCod37() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_004.VarDimCod37Column), dt740_004.VarDimCod37Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Assigning a String routes through SetField together with the column name, so the
                ' name that reaches the base class matches VarDimCod37Column.
                MyBase.SetField(MyBase.Item(Me.dt740_004.VarDimCod37Column), value, dt740_004.VarDimCod37Column.ColumnName)
            End Set

        End Property

        Public Property VarDimVal37() As Long
            Get
                ' Plain getter for suffix 37, fixed to False like every parameterless value getter
                ' in this class.
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_004.VarDimVal37Column), dt740_004.VarDimVal37Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(Me.dt740_004.VarDimVal37Column), value, dt740_004.VarDimVal37Column.ColumnName)
            End Set

        End Property

        Public ReadOnly Property VarDimVal37(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_004.VarDimVal37Column), dt740_004.VarDimVal37Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarDimCod38() As String
            Get
                ' Suffix 38 code: the getter and setter both fetch the cell through MyBase.Item
                ' with VarDimCod38Column before calling the base helper.
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_004.VarDimCod38Column), dt740_004.VarDimCod38Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(MyBase.Item(Me.dt740_004.VarDimCod38Column), value, dt740_004.VarDimCod38Column.ColumnName)
            End Set

        End Property

        Public Property VarDimVal38() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_004.VarDimVal38Column), dt740_004.VarDimVal38Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The setter takes the Long unchanged; reading it back through the False getter
                ' depends on how SetField and GetFieldlong treat the value.
                MyBase.SetField(MyBase.Item(Me.dt740_004.VarDimVal38Column), value, dt740_004.VarDimVal38Column.ColumnName)
            End Set

        End Property

        ''' <summary>
        ''' Overload resolution picks this accessor only when an argument is supplied; with no
        ''' argument the read/write property above is used.
        ''' </summary>
        Public ReadOnly Property VarDimVal38(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_004.VarDimVal38Column), dt740_004.VarDimVal38Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarDimCod41() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_004.VarDimCod41Column), dt740_004.VarDimCod41Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Suffix 41 code setter; the column name travels with the value so the base helper
                ' knows which column it is handling.
                MyBase.SetField(MyBase.Item(Me.dt740_004.VarDimCod41Column), value, dt740_004.VarDimCod41Column.ColumnName)
            End Set

        End Property

        Public Property VarDimVal41() As Long
            Get
                ' Suffix 41 value: the same call shape as the other value getters, with
                ' VarDimVal41Column supplying both the cell and the name.
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_004.VarDimVal41Column), dt740_004.VarDimVal41Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(Me.dt740_004.VarDimVal41Column), value, dt740_004.VarDimVal41Column.ColumnName)
            End Set

        End Property

        Public ReadOnly Property VarDimVal41(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_004.VarDimVal41Column), dt740_004.VarDimVal41Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarDimCod42() As String
            Get
                ' Suffix 42 code getter; renaming the column in the table means updating both
                ' references on this line and the setter's two.
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_004.VarDimCod42Column), dt740_004.VarDimCod42Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(MyBase.Item(Me.dt740_004.VarDimCod42Column), value, dt740_004.VarDimCod42Column.ColumnName)
            End Set

        End Property

        Public Property VarDimVal42() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_004.VarDimVal42Column), dt740_004.VarDimVal42Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Writes the suffix 42 value through SetField, as every setter in this class does.
                MyBase.SetField(MyBase.Item(Me.dt740_004.VarDimVal42Column), value, dt740_004.VarDimVal42Column.ColumnName)
            End Set

        End Property

        Public ReadOnly Property VarDimVal42(ByVal bolNegative As Boolean) As Long
            Get
                ' The Boolean form is read-only, so code that needs to both read with a flag and
                ' write must use this overload and the parameterless setter together.
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_004.VarDimVal42Column), dt740_004.VarDimVal42Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarDimCod43() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_004.VarDimCod43Column), dt740_004.VarDimCod43Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(MyBase.Item(Me.dt740_004.VarDimCod43Column), value, dt740_004.VarDimCod43Column.ColumnName)
            End Set

        End Property

        Public Property VarDimVal43() As Long
            Get
                ' Suffix 43 value getter, fixed to False like the others.
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_004.VarDimVal43Column), dt740_004.VarDimVal43Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(Me.dt740_004.VarDimVal43Column), value, dt740_004.VarDimVal43Column.ColumnName)
            End Set

        End Property

        Public ReadOnly Property VarDimVal43(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_004.VarDimVal43Column), dt740_004.VarDimVal43Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarDimCod44() As String
            Get
                ' Suffix 44 code, read through GetFieldString with the cell and the column name
                ' from VarDimCod44Column.
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_004.VarDimCod44Column), dt740_004.VarDimCod44Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(MyBase.Item(Me.dt740_004.VarDimCod44Column), value, dt740_004.VarDimCod44Column.ColumnName)
            End Set

        End Property

        Public Property VarDimVal44() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_004.VarDimVal44Column), dt740_004.VarDimVal44Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(Me.dt740_004.VarDimVal44Column), value, dt740_004.VarDimVal44Column.ColumnName)
            End Set

        End Property

        Public ReadOnly Property VarDimVal44(ByVal bolNegative As Boolean) As Long
            Get
                ' Read-only overload for suffix 44; GetFieldlong receives bolNegative as given.
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_004.VarDimVal44Column), dt740_004.VarDimVal44Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarDimCod45() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_004.VarDimCod45Column), dt740_004.VarDimCod45Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(MyBase.Item(Me.dt740_004.VarDimCod45Column), value, dt740_004.VarDimCod45Column.ColumnName)
            End Set

        End Property

        Public Property VarDimVal45() As Long
            Get
                ' Suffix 45 value getter; the only difference from its Boolean overload below is
                ' the fixed False.
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_004.VarDimVal45Column), dt740_004.VarDimVal45Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(Me.dt740_004.VarDimVal45Column), value, dt740_004.VarDimVal45Column.ColumnName)
            End Set

        End Property

        Public ReadOnly Property VarDimVal45(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_004.VarDimVal45Column), dt740_004.VarDimVal45Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarDimCod47() As String
            Get
                ' Suffix 47 code getter, same shape as the other code getters.
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_004.VarDimCod47Column), dt740_004.VarDimCod47Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(MyBase.Item(Me.dt740_004.VarDimCod47Column), value, dt740_004.VarDimCod47Column.ColumnName)
            End Set

        End Property

        Public Property VarDimVal47() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_004.VarDimVal47Column), dt740_004.VarDimVal47Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(Me.dt740_004.VarDimVal47Column), value, dt740_004.VarDimVal47Column.ColumnName)
            End Set

        End Property

        Public ReadOnly Property VarDimVal47(ByVal bolNegative As Boolean) As Long
            Get
                ' Read-only overload for suffix 47, passing the flag unchanged to GetFieldlong.
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_004.VarDimVal47Column), dt740_004.VarDimVal47Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarDimCod49() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_004.VarDimCod49Column), dt740_004.VarDimCod49Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(MyBase.Item(Me.dt740_004.VarDimCod49Column), value, dt740_004.VarDimCod49Column.ColumnName)
            End Set

        End Property

        Public Property VarDimVal49() As Long
            Get
                ' Suffix 49 value getter with False fixed.
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_004.VarDimVal49Column), dt740_004.VarDimVal49Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(Me.dt740_004.VarDimVal49Column), value, dt740_004.VarDimVal49Column.ColumnName)
            End Set

        End Property

        Public ReadOnly Property VarDimVal49(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_004.VarDimVal49Column), dt740_004.VarDimVal49Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarDimCod50() As String
            Get
                ' Suffix 50 code getter, reading through GetFieldString like the other code
                ' columns.
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_004.VarDimCod50Column), dt740_004.VarDimCod50Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(MyBase.Item(Me.dt740_004.VarDimCod50Column), value, dt740_004.VarDimCod50Column.ColumnName)
            End Set

        End Property

        Public Property VarDimVal50() As Long
            Get
                ' Suffix 50 value getter: GetFieldlong gets the cell from VarDimVal50Column, its
                ' name and False.
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_004.VarDimVal50Column), dt740_004.VarDimVal50Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Writes the suffix 50 Long through SetField with the current cell and the column
                ' name, the same as every other setter here.
                MyBase.SetField(MyBase.Item(Me.dt740_004.VarDimVal50Column), value, dt740_004.VarDimVal50Column.ColumnName)
            End Set

        End Property


    End Class
    

End Class
