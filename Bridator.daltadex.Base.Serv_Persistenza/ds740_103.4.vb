' Typed accessors on the nested _740_103Row class expose a run of numbered columns of the
' ds740_103 data set: String code columns VarAumCod14 to VarAumCod27 and Long value columns
' VarAumVal13 to VarAumVal26. Every getter reads this row's stored field with the DataRow indexer
' Me(column) and passes it, with the column's name, to GetFieldString or GetFieldlong, both
' inherited from DataRowBase. Every setter passes the new value, that same field and the name to
' SetField. Each Long column has two readers: a plain property that always passes False as the
' last argument, and a read-only overload that forwards the caller's Boolean unchanged. The column
' objects come from dt740_103 members, so renaming or retyping a column means changing its
' property here as well.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_103
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _740_103Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase


        ''' <summary>
        ''' Read/write Long accessor for value column 13. Reading it is the same as reading
        ''' VarAumVal13(False).
        ''' </summary>
        Public Property VarAumVal13() As Long
            Get
                ' Me(column) is the DataRow indexer, so the row's stored value is handed to
                ' GetFieldlong, and its result becomes the property value. The column name travels
                ' alongside, and the final argument is fixed at False for this plain form.
                Return MyBase.GetFieldlong(Me(dt740_103.VarAumVal13Column), dt740_103.VarAumVal13Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The new value goes to SetField together with the field's current value from
                ' Me(column) and the column name. How the row is actually written is left entirely
                ' to SetField.
                MyBase.SetField(Me(dt740_103.VarAumVal13Column), value, dt740_103.VarAumVal13Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' VB allows a property to be overloaded by its parameter list, so this version shares its
        ''' name with the plain one. VarAumVal13(True) is the only way to make GetFieldlong receive
        ''' True. Being ReadOnly, it has no setter, so writes must use the plain form.
        ''' </summary>
        Public ReadOnly Property VarAumVal13(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_103.VarAumVal13Column), dt740_103.VarAumVal13Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' String accessor for code column 14, built on GetFieldString and SetField. Unlike the
        ''' Long columns, it has no flag overload.
        ''' </summary>
        Public Property VarAumCod14() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_103.VarAumCod14Column), dt740_103.VarAumCod14Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dt740_103.VarAumCod14Column), value, dt740_103.VarAumCod14Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Long accessor for value column 14, which shares index 14 with VarAumCod14. Its reads
        ''' always pass False.
        ''' </summary>
        Public Property VarAumVal14() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_103.VarAumVal14Column), dt740_103.VarAumVal14Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(dt740_103.VarAumVal14Column), value, dt740_103.VarAumVal14Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Flag-taking reader for column 14. VarAumVal14(False) returns the same result as
        ''' VarAumVal14.
        ''' </summary>
        Public ReadOnly Property VarAumVal14(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_103.VarAumVal14Column), dt740_103.VarAumVal14Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Code column 15, read and written as text through the base helpers.
        ''' </summary>
        Public Property VarAumCod15() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_103.VarAumCod15Column), dt740_103.VarAumCod15Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dt740_103.VarAumCod15Column), value, dt740_103.VarAumCod15Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Value column 15. The getter passes False, and the setter goes straight to SetField.
        ''' </summary>
        Public Property VarAumVal15() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_103.VarAumVal15Column), dt740_103.VarAumVal15Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(dt740_103.VarAumVal15Column), value, dt740_103.VarAumVal15Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only overload for column 15 that forwards bolNegative unchanged to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property VarAumVal15(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_103.VarAumVal15Column), dt740_103.VarAumVal15Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Code column 16. It follows the same read and write path as the other code columns.
        ''' </summary>
        Public Property VarAumCod16() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_103.VarAumCod16Column), dt740_103.VarAumCod16Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dt740_103.VarAumCod16Column), value, dt740_103.VarAumCod16Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Value column 16. Reads with the flag fixed at False go through GetFieldlong.
        ''' </summary>
        Public Property VarAumVal16() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_103.VarAumVal16Column), dt740_103.VarAumVal16Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(dt740_103.VarAumVal16Column), value, dt740_103.VarAumVal16Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Flag-taking reader for column 16. Use it when the caller must pass True.
        ''' </summary>
        Public ReadOnly Property VarAumVal16(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_103.VarAumVal16Column), dt740_103.VarAumVal16Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Code column 17, a String stored and fetched through the base class.
        ''' </summary>
        Public Property VarAumCod17() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_103.VarAumCod17Column), dt740_103.VarAumCod17Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dt740_103.VarAumCod17Column), value, dt740_103.VarAumCod17Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Value column 17. Assigning it calls SetField with the current field value and the column
        ''' name.
        ''' </summary>
        Public Property VarAumVal17() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_103.VarAumVal17Column), dt740_103.VarAumVal17Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(dt740_103.VarAumVal17Column), value, dt740_103.VarAumVal17Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Overload for column 17. The Boolean reaches GetFieldlong as its third argument.
        ''' </summary>
        Public ReadOnly Property VarAumVal17(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_103.VarAumVal17Column), dt740_103.VarAumVal17Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Code column 18. Its text is fetched with GetFieldString using the column's name.
        ''' </summary>
        Public Property VarAumCod18() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_103.VarAumCod18Column), dt740_103.VarAumCod18Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dt740_103.VarAumCod18Column), value, dt740_103.VarAumCod18Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Value column 18. This plain reader equals VarAumVal18(False).
        ''' </summary>
        Public Property VarAumVal18() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_103.VarAumVal18Column), dt740_103.VarAumVal18Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(dt740_103.VarAumVal18Column), value, dt740_103.VarAumVal18Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only flag variant for column 18, with no setter.
        ''' </summary>
        Public ReadOnly Property VarAumVal18(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_103.VarAumVal18Column), dt740_103.VarAumVal18Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Code column 19, read and assigned through the inherited field helpers.
        ''' </summary>
        Public Property VarAumCod19() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_103.VarAumCod19Column), dt740_103.VarAumCod19Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dt740_103.VarAumCod19Column), value, dt740_103.VarAumCod19Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Value column 19. It reads and writes the Long held in VarAumVal19Column.
        ''' </summary>
        Public Property VarAumVal19() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_103.VarAumVal19Column), dt740_103.VarAumVal19Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(dt740_103.VarAumVal19Column), value, dt740_103.VarAumVal19Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Overload for column 19 that passes the caller's flag instead of False.
        ''' </summary>
        Public ReadOnly Property VarAumVal19(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_103.VarAumVal19Column), dt740_103.VarAumVal19Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Code column 20. Assignments pass the string to SetField unchanged.
        ''' </summary>
        Public Property VarAumCod20() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_103.VarAumCod20Column), dt740_103.VarAumCod20Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dt740_103.VarAumCod20Column), value, dt740_103.VarAumCod20Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Value column 20. Its getter fixes the flag argument to False.
        ''' </summary>
        Public Property VarAumVal20() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_103.VarAumVal20Column), dt740_103.VarAumVal20Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(dt740_103.VarAumVal20Column), value, dt740_103.VarAumVal20Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Flag-taking reader for value column 20.
        ''' </summary>
        Public ReadOnly Property VarAumVal20(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_103.VarAumVal20Column), dt740_103.VarAumVal20Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Code column 21, with the same getter and setter shape as the other code columns.
        ''' </summary>
        Public Property VarAumCod21() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_103.VarAumCod21Column), dt740_103.VarAumCod21Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dt740_103.VarAumCod21Column), value, dt740_103.VarAumCod21Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Value column 21. Reading it matches VarAumVal21(False).
        ''' </summary>
        Public Property VarAumVal21() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_103.VarAumVal21Column), dt740_103.VarAumVal21Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(dt740_103.VarAumVal21Column), value, dt740_103.VarAumVal21Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Overload for column 21. The bolNegative argument is forwarded without change.
        ''' </summary>
        Public ReadOnly Property VarAumVal21(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_103.VarAumVal21Column), dt740_103.VarAumVal21Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Code column 22, stored as a String field of this row.
        ''' </summary>
        Public Property VarAumCod22() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_103.VarAumCod22Column), dt740_103.VarAumCod22Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dt740_103.VarAumCod22Column), value, dt740_103.VarAumCod22Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Value column 22. The setter and getter both look the column up on dt740_103.
        ''' </summary>
        Public Property VarAumVal22() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_103.VarAumVal22Column), dt740_103.VarAumVal22Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(dt740_103.VarAumVal22Column), value, dt740_103.VarAumVal22Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only flag variant for column 22.
        ''' </summary>
        Public ReadOnly Property VarAumVal22(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_103.VarAumVal22Column), dt740_103.VarAumVal22Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Code column 23, handled through GetFieldString and SetField.
        ''' </summary>
        Public Property VarAumCod23() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_103.VarAumCod23Column), dt740_103.VarAumCod23Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dt740_103.VarAumCod23Column), value, dt740_103.VarAumCod23Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Value column 23. Its plain reader always sends False.
        ''' </summary>
        Public Property VarAumVal23() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_103.VarAumVal23Column), dt740_103.VarAumVal23Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(dt740_103.VarAumVal23Column), value, dt740_103.VarAumVal23Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Overload for column 23 that lets the caller choose the flag.
        ''' </summary>
        Public ReadOnly Property VarAumVal23(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_103.VarAumVal23Column), dt740_103.VarAumVal23Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Code column 24. Its text is read from the row's stored field.
        ''' </summary>
        Public Property VarAumCod24() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_103.VarAumCod24Column), dt740_103.VarAumCod24Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dt740_103.VarAumCod24Column), value, dt740_103.VarAumCod24Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Value column 24. Writing it goes through SetField with the column name.
        ''' </summary>
        Public Property VarAumVal24() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_103.VarAumVal24Column), dt740_103.VarAumVal24Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(dt740_103.VarAumVal24Column), value, dt740_103.VarAumVal24Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Flag-taking reader for column 24. With False it matches the plain property.
        ''' </summary>
        Public ReadOnly Property VarAumVal24(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_103.VarAumVal24Column), dt740_103.VarAumVal24Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Code column 25, read and written as a String.
        ''' </summary>
        Public Property VarAumCod25() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_103.VarAumCod25Column), dt740_103.VarAumCod25Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dt740_103.VarAumCod25Column), value, dt740_103.VarAumCod25Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Value column 25. GetFieldlong receives False for this plain form.
        ''' </summary>
        Public Property VarAumVal25() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_103.VarAumVal25Column), dt740_103.VarAumVal25Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(dt740_103.VarAumVal25Column), value, dt740_103.VarAumVal25Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only overload for column 25 that forwards the Boolean unchanged.
        ''' </summary>
        Public ReadOnly Property VarAumVal25(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_103.VarAumVal25Column), dt740_103.VarAumVal25Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Code column 26, handled like every other code column.
        ''' </summary>
        Public Property VarAumCod26() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_103.VarAumCod26Column), dt740_103.VarAumCod26Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dt740_103.VarAumCod26Column), value, dt740_103.VarAumCod26Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Value column 26. It equals VarAumVal26(False) when read.
        ''' </summary>
        Public Property VarAumVal26() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_103.VarAumVal26Column), dt740_103.VarAumVal26Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(dt740_103.VarAumVal26Column), value, dt740_103.VarAumVal26Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Flag-taking reader for column 26, the last Long column in this run.
        ''' </summary>
        Public ReadOnly Property VarAumVal26(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_103.VarAumVal26Column), dt740_103.VarAumVal26Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Code column 27 closes the run and is backed by the same GetFieldString and SetField
        ''' pair.
        ''' </summary>
        Public Property VarAumCod27() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_103.VarAumCod27Column), dt740_103.VarAumCod27Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dt740_103.VarAumCod27Column), value, dt740_103.VarAumCod27Column.ColumnName)
            End Set
        End Property

    End Class

End Class
