' Gives _740_116Row typed access to its columns. Each Long property reads its column through the
' base GetFieldlong helper and writes through SetField. Most columns come as a pair: a read-write
' form with no parameters that passes False as the flag, and a read-only overload that passes the
' caller's bolNegative straight through. The R5 code columns are Short and go through
' GetFieldShort, which takes no flag. Every accessor gets its column object from dt740_116, so
' those column properties must be set before any accessor runs.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_116
    Inherits DataSetBase

    Partial Public Class _740_116Row
        Inherits DataRowBase

#Region "R3Imp Columns"

        ''' <summary>
        ''' Column 18 is reached here only through this read-only form, so callers always state the
        ''' flag. The value is read from the row by column object, and the column's name is passed
        ''' as a second argument to GetFieldlong.
        ''' </summary>
        Public Overloads ReadOnly Property R3ImpCol18(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_116.R3ImpCol18Column), dt740_116.R3ImpCol18Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The shared name R3ImpCol19 works because Visual Basic lets properties overload on their
        ''' parameter list. A call with no arguments binds here, and a call with one Boolean binds
        ''' to the read-only form below.
        ''' </summary>
        Public Overloads Property R3ImpCol19() As Long
            Get
                ' Passing the literal False means row.R3ImpCol19 and row.R3ImpCol19(False) reach
                ' GetFieldlong with the same three arguments and so give the same result. If the
                ' flag in only one of them is changed, the two readings stop matching.
                Return MyBase.GetFieldlong(MyBase.Item(dt740_116.R3ImpCol19Column), dt740_116.R3ImpCol19Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The setter writes to the same column object the getters read, and it passes the
                ' column name as well. A rename in dt740_116 therefore reaches reads and writes
                ' together.
                MyBase.SetField(MyBase.Item(dt740_116.R3ImpCol19Column), value, dt740_116.R3ImpCol19Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only because the flag only affects reading. Any write goes through the form above
        ''' with no parameters.
        ''' </summary>
        Public Overloads ReadOnly Property R3ImpCol19(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_116.R3ImpCol19Column), dt740_116.R3ImpCol19Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Column 20 follows the same pattern: the getter with no parameters fixes the flag to
        ''' False, and the setter stores a Long through SetField.
        ''' </summary>
        Public Overloads Property R3ImpCol20() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_116.R3ImpCol20Column), dt740_116.R3ImpCol20Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(dt740_116.R3ImpCol20Column), value, dt740_116.R3ImpCol20Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The caller's bolNegative goes straight to GetFieldlong with no check or default of its
        ''' own, so what the flag does is decided entirely by that helper.
        ''' </summary>
        Public Overloads ReadOnly Property R3ImpCol20(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_116.R3ImpCol20Column), dt740_116.R3ImpCol20Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Column 21 is another read-write Long. Both of its getters and its setter find the column
        ''' through dt740_116.R3ImpCol21Column, so all three depend on that property being set.
        ''' </summary>
        Public Overloads Property R3ImpCol21() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_116.R3ImpCol21Column), dt740_116.R3ImpCol21Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(dt740_116.R3ImpCol21Column), value, dt740_116.R3ImpCol21Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property R3ImpCol21(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_116.R3ImpCol21Column), dt740_116.R3ImpCol21Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Column 22 works the same way. Because Long is 64-bit, a value assigned from Integer
        ''' arithmetic widens with no loss before SetField receives it.
        ''' </summary>
        Public Overloads Property R3ImpCol22() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_116.R3ImpCol22Column), dt740_116.R3ImpCol22Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(dt740_116.R3ImpCol22Column), value, dt740_116.R3ImpCol22Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property R3ImpCol22(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_116.R3ImpCol22Column), dt740_116.R3ImpCol22Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Column 24 uses the same pair: a read-write property with no parameters and a read-only
        ''' overload that takes the flag.
        ''' </summary>
        Public Overloads Property R3ImpCol24() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_116.R3ImpCol24Column), dt740_116.R3ImpCol24Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(dt740_116.R3ImpCol24Column), value, dt740_116.R3ImpCol24Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property R3ImpCol24(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_116.R3ImpCol24Column), dt740_116.R3ImpCol24Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Column 25 works the same way. Copying one of these blocks for a new column means
        ''' changing the column reference in all five places, or the getters and setter will point
        ''' at different columns.
        ''' </summary>
        Public Overloads Property R3ImpCol25() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_116.R3ImpCol25Column), dt740_116.R3ImpCol25Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(dt740_116.R3ImpCol25Column), value, dt740_116.R3ImpCol25Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property R3ImpCol25(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_116.R3ImpCol25Column), dt740_116.R3ImpCol25Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Column 26 is a read-write Long. Its getter with no parameters is the same as calling the
        ''' overload with False.
        ''' </summary>
        Public Overloads Property R3ImpCol26() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_116.R3ImpCol26Column), dt740_116.R3ImpCol26Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(dt740_116.R3ImpCol26Column), value, dt740_116.R3ImpCol26Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property R3ImpCol26(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_116.R3ImpCol26Column), dt740_116.R3ImpCol26Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Column 28 is another Long pair. Each access looks up the row value again through
        ''' MyBase.Item, and nothing is cached in the row object.
        ''' </summary>
        Public Overloads Property R3ImpCol28() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_116.R3ImpCol28Column), dt740_116.R3ImpCol28Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(dt740_116.R3ImpCol28Column), value, dt740_116.R3ImpCol28Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property R3ImpCol28(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_116.R3ImpCol28Column), dt740_116.R3ImpCol28Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Column 29 follows the same pattern. The getter without a flag and the setter are what
        ''' two-way data binding or simple assignment would use, because a property with parameters
        ''' can only be read here.
        ''' </summary>
        Public Overloads Property R3ImpCol29() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_116.R3ImpCol29Column), dt740_116.R3ImpCol29Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(dt740_116.R3ImpCol29Column), value, dt740_116.R3ImpCol29Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property R3ImpCol29(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_116.R3ImpCol29Column), dt740_116.R3ImpCol29Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Column 30 is a read-write Long. Reading with a flag goes through the read-only overload
        ''' that follows.
        ''' </summary>
        Public Overloads Property R3ImpCol30() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_116.R3ImpCol30Column), dt740_116.R3ImpCol30Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(dt740_116.R3ImpCol30Column), value, dt740_116.R3ImpCol30Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property R3ImpCol30(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_116.R3ImpCol30Column), dt740_116.R3ImpCol30Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Column 31 keeps the same pattern: a setter through SetField and getters through
        ''' GetFieldlong.
        ''' </summary>
        Public Overloads Property R3ImpCol31() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_116.R3ImpCol31Column), dt740_116.R3ImpCol31Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(dt740_116.R3ImpCol31Column), value, dt740_116.R3ImpCol31Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property R3ImpCol31(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_116.R3ImpCol31Column), dt740_116.R3ImpCol31Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Column 32 is another Long pair. Every read names the column twice, once as the object
        ''' that locates the value and once by its ColumnName string.
        ''' </summary>
        Public Overloads Property R3ImpCol32() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_116.R3ImpCol32Column), dt740_116.R3ImpCol32Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(dt740_116.R3ImpCol32Column), value, dt740_116.R3ImpCol32Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property R3ImpCol32(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_116.R3ImpCol32Column), dt740_116.R3ImpCol32Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Column 33 is a read-write Long. Its flag overload forwards bolNegative unchanged.
        ''' </summary>
        Public Overloads Property R3ImpCol33() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_116.R3ImpCol33Column), dt740_116.R3ImpCol33Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(dt740_116.R3ImpCol33Column), value, dt740_116.R3ImpCol33Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property R3ImpCol33(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_116.R3ImpCol33Column), dt740_116.R3ImpCol33Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Column 34 follows the same pattern as the columns above it.
        ''' </summary>
        Public Overloads Property R3ImpCol34() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_116.R3ImpCol34Column), dt740_116.R3ImpCol34Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(dt740_116.R3ImpCol34Column), value, dt740_116.R3ImpCol34Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property R3ImpCol34(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_116.R3ImpCol34Column), dt740_116.R3ImpCol34Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Column 35 is another Long pair. The getter with no parameters fixes the flag to False.
        ''' </summary>
        Public Overloads Property R3ImpCol35() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_116.R3ImpCol35Column), dt740_116.R3ImpCol35Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(dt740_116.R3ImpCol35Column), value, dt740_116.R3ImpCol35Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property R3ImpCol35(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_116.R3ImpCol35Column), dt740_116.R3ImpCol35Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Column 36 is the last accessor in the R3Imp group and keeps the same three-part shape.
        ''' </summary>
        Public Overloads Property R3ImpCol36() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_116.R3ImpCol36Column), dt740_116.R3ImpCol36Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(dt740_116.R3ImpCol36Column), value, dt740_116.R3ImpCol36Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property R3ImpCol36(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_116.R3ImpCol36Column), dt740_116.R3ImpCol36Column.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "R4 Columns"

        ''' <summary>
        ''' The R4 group uses the same pair of accessors as R3Imp. R4_Tot is read and written as a
        ''' Long like the other amount columns.
        ''' </summary>
        Public Overloads Property R4_Tot() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_116.R4_TotColumn), dt740_116.R4_TotColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(dt740_116.R4_TotColumn), value, dt740_116.R4_TotColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The flag is forwarded unchanged, so R4_Tot(False) gives the same value as the R4_Tot
        ''' form with no parameters.
        ''' </summary>
        Public Overloads ReadOnly Property R4_Tot(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_116.R4_TotColumn), dt740_116.R4_TotColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' R4_Vers is a read-write Long. The getter with no parameters fixes the flag to False.
        ''' </summary>
        Public Overloads Property R4_Vers() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_116.R4_VersColumn), dt740_116.R4_VersColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(dt740_116.R4_VersColumn), value, dt740_116.R4_VersColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property R4_Vers(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_116.R4_VersColumn), dt740_116.R4_VersColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' R4_Rimb follows the same pattern. Its setter and both getters all use R4_RimbColumn.
        ''' </summary>
        Public Overloads Property R4_Rimb() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_116.R4_RimbColumn), dt740_116.R4_RimbColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(dt740_116.R4_RimbColumn), value, dt740_116.R4_RimbColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property R4_Rimb(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_116.R4_RimbColumn), dt740_116.R4_RimbColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' R4_Comp is the last R4 column and has the same read-write and flag-taking forms.
        ''' </summary>
        Public Overloads Property R4_Comp() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_116.R4_CompColumn), dt740_116.R4_CompColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(dt740_116.R4_CompColumn), value, dt740_116.R4_CompColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property R4_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_116.R4_CompColumn), dt740_116.R4_CompColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "R5 Columns"

        ''' <summary>
        ''' This property has no Overloads modifier because it has only one form, and GetFieldShort
        ''' takes no flag.
        ''' </summary>
        Public Property R5CodiceReddito() As Short
            Get
                ' Reads the value through the Short helper, not GetFieldlong. A caller cannot
                ' choose a flag for this column.
                Return MyBase.GetFieldShort(MyBase.Item(dt740_116.R5CodiceRedditoColumn), dt740_116.R5CodiceRedditoColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' Short holds -32768 to 32767. A wider value converted into this setter's
                ' parameter overflows before SetField is reached.
                MyBase.SetField(MyBase.Item(dt740_116.R5CodiceRedditoColumn), value, dt740_116.R5CodiceRedditoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' R5Reddito goes back to the Long pattern with a flag, even though the code columns on
        ''' either side of it are Short.
        ''' </summary>
        Public Overloads Property R5Reddito() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_116.R5RedditoColumn), dt740_116.R5RedditoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(dt740_116.R5RedditoColumn), value, dt740_116.R5RedditoColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only overload for R5Reddito. It passes the caller's flag into GetFieldlong
        ''' unchanged.
        ''' </summary>
        Public Overloads ReadOnly Property R5Reddito(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_116.R5RedditoColumn), dt740_116.R5RedditoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The second code column mirrors R5CodiceReddito: one Short read-write property that reads
        ''' through GetFieldShort.
        ''' </summary>
        Public Property R5CodiceReddito_2() As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(dt740_116.R5CodiceReddito_2Column), dt740_116.R5CodiceReddito_2Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' Writes through SetField, the same helper the Long setters use, passing the
                ' R5CodiceReddito_2 column and its name.
                MyBase.SetField(MyBase.Item(dt740_116.R5CodiceReddito_2Column), value, dt740_116.R5CodiceReddito_2Column.ColumnName)
            End Set
        End Property

#End Region

    End Class

End Class
