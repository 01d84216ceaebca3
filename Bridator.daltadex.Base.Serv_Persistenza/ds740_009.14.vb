' Typed access to the cells of a row in a dataset whose row class sits inside the outer dataset
' class. Each property is bound to one column object taken from dt740_009. Getters read the raw
' cell through the row's default indexer with that column, then pass the cell and the column's
' name to a base-class helper. Setters pass the current cell, the new value and the name to the
' generic SetField. Text columns use GetFieldString. Long columns use GetFieldlong, which also
' takes a Boolean: a parameterless getter fixes it at False, and a read-only overload lets the
' caller choose it.
Partial Public Class ds740_009
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    Partial Public Class _740_009Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Both the getter and the setter name this column twice: once as the indexer argument and
        ''' once for ColumnName. Both must point at the same column, or the helper gets one column's
        ''' value under another column's name.
        ''' </summary>
        Public Property P61Tipo14() As String
            Get
                ' The column object is fetched from dt740_009 on every read and is not stored on
                ' the row, so each access goes through that member again.
                Return Me.GetFieldString(Me(Me.dt740_009.P61Tipo14Column), Me.dt740_009.P61Tipo14Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' SetField takes its arguments in this order: the current cell value, then the new
                ' value, then the column name. Every setter in this class uses the same order, so
                ' a new column added by copying a block keeps working.
                Me.SetField(Of String)(Me(Me.dt740_009.P61Tipo14Column), Value, Me.dt740_009.P61Tipo14Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Same pattern as P61Tipo14. When the column is renamed, all four column references in
        ''' this block must change together.
        ''' </summary>
        Public Property P61Tipo15() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_009.P61Tipo15Column), Me.dt740_009.P61Tipo15Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The type argument String matches the property type. A mismatch here would send
                ' SetField a value of a different type than the getter reads back through
                ' GetFieldString.
                Me.SetField(Of String)(Me(Me.dt740_009.P61Tipo15Column), Value, Me.dt740_009.P61Tipo15Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Text accessor for P61Tipo16Column, built like the two properties above it.
        ''' </summary>
        Public Property P61Tipo16() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_009.P61Tipo16Column), Me.dt740_009.P61Tipo16Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me(Me.dt740_009.P61Tipo16Column), Value, Me.dt740_009.P61Tipo16Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Text accessor for P61Tipo30Column. The same get and set pattern runs through P61Tipo33.
        ''' </summary>
        Public Property P61Tipo30() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_009.P61Tipo30Column), Me.dt740_009.P61Tipo30Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me(Me.dt740_009.P61Tipo30Column), Value, Me.dt740_009.P61Tipo30Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Reads and writes P61Tipo31Column as text. Like the other string properties, there is no
        ''' flag overload.
        ''' </summary>
        Public Property P61Tipo31() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_009.P61Tipo31Column), Me.dt740_009.P61Tipo31Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me(Me.dt740_009.P61Tipo31Column), Value, Me.dt740_009.P61Tipo31Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' String property over P61Tipo32Column. Both the indexer and ColumnName use that column.
        ''' </summary>
        Public Property P61Tipo32() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_009.P61Tipo32Column), Me.dt740_009.P61Tipo32Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me(Me.dt740_009.P61Tipo32Column), Value, Me.dt740_009.P61Tipo32Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' String property over P61Tipo33Column, the last of the P61Tipo group.
        ''' </summary>
        Public Property P61Tipo33() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_009.P61Tipo33Column), Me.dt740_009.P61Tipo33Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me(Me.dt740_009.P61Tipo33Column), Value, Me.dt740_009.P61Tipo33Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Stored and returned as String. Any conversion of its content is left to the callers.
        ''' </summary>
        Public Property P61Immobili() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_009.P61ImmobiliColumn), Me.dt740_009.P61ImmobiliColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me(Me.dt740_009.P61ImmobiliColumn), Value, Me.dt740_009.P61ImmobiliColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' First of three text accessors in the P71 group, each bound to its own column.
        ''' </summary>
        Public Property P71Tipo1() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_009.P71Tipo1Column), Me.dt740_009.P71Tipo1Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me(Me.dt740_009.P71Tipo1Column), Value, Me.dt740_009.P71Tipo1Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Same shape as P71Tipo1, bound to P71Tipo2Column.
        ''' </summary>
        Public Property P71Tipo2() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_009.P71Tipo2Column), Me.dt740_009.P71Tipo2Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me(Me.dt740_009.P71Tipo2Column), Value, Me.dt740_009.P71Tipo2Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Same shape as P71Tipo1, bound to P71Tipo3Column.
        ''' </summary>
        Public Property P71Tipo3() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_009.P71Tipo3Column), Me.dt740_009.P71Tipo3Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me(Me.dt740_009.P71Tipo3Column), Value, Me.dt740_009.P71Tipo3Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Exposed as String like the other P6x and P7x fields. Callers that need a number must
        ''' parse the text themselves.
        ''' </summary>
        Public Property P72Canoni() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_009.P72CanoniColumn), Me.dt740_009.P72CanoniColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me(Me.dt740_009.P72CanoniColumn), Value, Me.dt740_009.P72CanoniColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Last text property. The Long columns that follow use GetFieldlong and have a flag
        ''' overload.
        ''' </summary>
        Public Property Promemo() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_009.PromemoColumn), Me.dt740_009.PromemoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me(Me.dt740_009.PromemoColumn), Value, Me.dt740_009.PromemoColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' First Long column. The parameterless getter passes False as GetFieldlong's third
        ''' argument. As a result, row.P8Tot_Irpef and row.P8Tot_Irpef(False) make identical calls,
        ''' and only P8Tot_Irpef(True) reaches the helper with a different flag.
        ''' </summary>
        Public Property P8Tot_Irpef() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P8Tot_IrpefColumn), Me.dt740_009.P8Tot_IrpefColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Writes exist only on the parameterless form. The value goes to SetField(Of Long)
                ' without any flag, so the Boolean affects reads alone.
                Me.SetField(Of Long)(Me(Me.dt740_009.P8Tot_IrpefColumn), Value, Me.dt740_009.P8Tot_IrpefColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Visual Basic tells this overload apart from the read-write one by its parameter list. It
        ''' is ReadOnly because a property with a parameter and a setter would need a second value
        ''' argument.
        ''' </summary>
        Public ReadOnly Property P8Tot_Irpef(ByVal bolNegative As Boolean) As Long
            Get
                ' Forwards the caller's bolNegative unchanged. It is the only way to read this
                ' column with the flag set to True.
                Return Me.GetFieldlong(Me(Me.dt740_009.P8Tot_IrpefColumn), Me.dt740_009.P8Tot_IrpefColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Read-write Long over P15Altro_IrpefColumn, with its default read fixed at False.
        ''' </summary>
        Public Property P15Altro_Irpef() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P15Altro_IrpefColumn), Me.dt740_009.P15Altro_IrpefColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(Me.dt740_009.P15Altro_IrpefColumn), Value, Me.dt740_009.P15Altro_IrpefColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Flag overload for P15Altro_Irpef. It reads the same column as the property above, so the
        ''' two can differ only through the Boolean.
        ''' </summary>
        Public ReadOnly Property P15Altro_Irpef(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P15Altro_IrpefColumn), Me.dt740_009.P15Altro_IrpefColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Long accessor pair for P26ONG_IrpefColumn, built on the same two-property pattern.
        ''' </summary>
        Public Property P26ONG_Irpef() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P26ONG_IrpefColumn), Me.dt740_009.P26ONG_IrpefColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(Me.dt740_009.P26ONG_IrpefColumn), Value, Me.dt740_009.P26ONG_IrpefColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Passes bolNegative straight through. Calling it with False gives the same call as the
        ''' parameterless getter.
        ''' </summary>
        Public ReadOnly Property P26ONG_Irpef(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P26ONG_IrpefColumn), Me.dt740_009.P26ONG_IrpefColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Long pair for P26ONLUS_IrpefColumn. No blank line separates it from the pair above, but
        ''' the structure is the same.
        ''' </summary>
        Public Property P26ONLUS_Irpef() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P26ONLUS_IrpefColumn), Me.dt740_009.P26ONLUS_IrpefColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(Me.dt740_009.P26ONLUS_IrpefColumn), Value, Me.dt740_009.P26ONLUS_IrpefColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only flag variant for P26ONLUS_Irpef.
        ''' </summary>
        Public ReadOnly Property P26ONLUS_Irpef(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P26ONLUS_IrpefColumn), Me.dt740_009.P26ONLUS_IrpefColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Long pair bound to P83_IrpefColumn. The setter and both getters must keep naming this
        ''' same column.
        ''' </summary>
        Public Property P83_Irpef() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P83_IrpefColumn), Me.dt740_009.P83_IrpefColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(Me.dt740_009.P83_IrpefColumn), Value, Me.dt740_009.P83_IrpefColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Flag overload for P83_Irpef. It has no setter, matching every other Boolean overload in
        ''' this class.
        ''' </summary>
        Public ReadOnly Property P83_Irpef(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P83_IrpefColumn), Me.dt740_009.P83_IrpefColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Long pair for P27_IrpefColumn. P28, P29, P30 and P39 below repeat this shape, each with
        ''' its own column.
        ''' </summary>
        Public Property P27_Irpef() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P27_IrpefColumn), Me.dt740_009.P27_IrpefColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(Me.dt740_009.P27_IrpefColumn), Value, Me.dt740_009.P27_IrpefColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Reads P27_IrpefColumn with the caller's flag. The plain property uses False.
        ''' </summary>
        Public ReadOnly Property P27_Irpef(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P27_IrpefColumn), Me.dt740_009.P27_IrpefColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Long pair for P28_IrpefColumn.
        ''' </summary>
        Public Property P28_Irpef() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P28_IrpefColumn), Me.dt740_009.P28_IrpefColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(Me.dt740_009.P28_IrpefColumn), Value, Me.dt740_009.P28_IrpefColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Flag overload for P28_Irpef.
        ''' </summary>
        Public ReadOnly Property P28_Irpef(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P28_IrpefColumn), Me.dt740_009.P28_IrpefColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Long pair for P29_IrpefColumn.
        ''' </summary>
        Public Property P29_Irpef() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P29_IrpefColumn), Me.dt740_009.P29_IrpefColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(Me.dt740_009.P29_IrpefColumn), Value, Me.dt740_009.P29_IrpefColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Flag overload for P29_Irpef.
        ''' </summary>
        Public ReadOnly Property P29_Irpef(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P29_IrpefColumn), Me.dt740_009.P29_IrpefColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Long pair for P30_IrpefColumn.
        ''' </summary>
        Public Property P30_Irpef() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P30_IrpefColumn), Me.dt740_009.P30_IrpefColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(Me.dt740_009.P30_IrpefColumn), Value, Me.dt740_009.P30_IrpefColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Flag overload for P30_Irpef.
        ''' </summary>
        Public ReadOnly Property P30_Irpef(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P30_IrpefColumn), Me.dt740_009.P30_IrpefColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Long pair for P39_IrpefColumn, the last of the Irpef-named columns.
        ''' </summary>
        Public Property P39_Irpef() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P39_IrpefColumn), Me.dt740_009.P39_IrpefColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(Me.dt740_009.P39_IrpefColumn), Value, Me.dt740_009.P39_IrpefColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Flag overload for P39_Irpef.
        ''' </summary>
        Public ReadOnly Property P39_Irpef(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P39_IrpefColumn), Me.dt740_009.P39_IrpefColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' First of four P60 Long pairs. Each pair is bound to its own column, and the number in
        ''' each name is part of the column identity, not a computed value.
        ''' </summary>
        Public Property P60_TotRate50() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P60_TotRate50Column), Me.dt740_009.P60_TotRate50Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(Me.dt740_009.P60_TotRate50Column), Value, Me.dt740_009.P60_TotRate50Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Flag overload for P60_TotRate50. It reads the same cell as the plain getter.
        ''' </summary>
        Public ReadOnly Property P60_TotRate50(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P60_TotRate50Column), Me.dt740_009.P60_TotRate50Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Long pair over P60_TotRate110Column, declared before the 90 and 70 columns. Member order
        ''' has no effect on lookup because each property names its column directly.
        ''' </summary>
        Public Property P60_TotRate110() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P60_TotRate110Column), Me.dt740_009.P60_TotRate110Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(Me.dt740_009.P60_TotRate110Column), Value, Me.dt740_009.P60_TotRate110Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Flag overload for P60_TotRate110.
        ''' </summary>
        Public ReadOnly Property P60_TotRate110(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P60_TotRate110Column), Me.dt740_009.P60_TotRate110Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Long pair over P60_TotRate90Column.
        ''' </summary>
        Public Property P60_TotRate90() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P60_TotRate90Column), Me.dt740_009.P60_TotRate90Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(Me.dt740_009.P60_TotRate90Column), Value, Me.dt740_009.P60_TotRate90Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Flag overload for P60_TotRate90.
        ''' </summary>
        Public ReadOnly Property P60_TotRate90(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P60_TotRate90Column), Me.dt740_009.P60_TotRate90Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Last Long pair, over P60_TotRate70Column. It keeps the same get, set and overload layout
        ''' as the others.
        ''' </summary>
        Public Property P60_TotRate70() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P60_TotRate70Column), Me.dt740_009.P60_TotRate70Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(Me.dt740_009.P60_TotRate70Column), Value, Me.dt740_009.P60_TotRate70Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Final flag overload. Like every Boolean overload here, it only reads and leaves writes
        ''' to the parameterless property.
        ''' </summary>
        Public ReadOnly Property P60_TotRate70(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P60_TotRate70Column), Me.dt740_009.P60_TotRate70Column.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
