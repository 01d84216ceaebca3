Option Strict Off
Option Explicit On

Imports System
Imports Bridator.Framework.Base.Serv_DefBase
Imports System.ComponentModel

Partial Public Class ds740_110
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

#Region "_740_110Row"
    Partial Public Class _740_110Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

#Region "Colonne"
        ''' <summary>
        ''' This read-only overload passes the caller's flag straight to GetFieldlong. The
        ''' parameterless getters in this class always pass False, so a True here is the only way to
        ''' ask for the other handling of negative values.
        ''' </summary>
        Public Overloads ReadOnly Property NumCapi23(bolNegative As Boolean) As Long
            Get
                ' The column object is fetched from dt740_110 twice, once to index the row and
                ' once for its ColumnName, so GetFieldlong always receives the value and the name
                ' of one and the same column. If the column belonged to another table, the DataRow
                ' indexer would throw ArgumentException before GetFieldlong is reached.
                Return GetFieldlong(Me.Item(dt740_110.NumCapi23Column), dt740_110.NumCapi23Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The parameterless getter and the bolNegative overload read the same column. They differ
        ''' only in the flag given to GetFieldlong. Callers that need the non-default handling must
        ''' call the overload.
        ''' </summary>
        Public Property NumCapiN23() As Long
            Get
                ' The raw cell value, which may be DBNull, is handed to GetFieldlong as it is. No
                ' conversion or null check happens in this class.
                Return GetFieldlong(Me.Item(dt740_110.NumCapiN23Column), dt740_110.NumCapiN23Column.ColumnName, false)
            End Get
            Set(Value As long)
                ' The setter also reads Me.Item first and passes the current cell value to
                ' SetField. On a deleted row, ADO.NET raises DeletedRowInaccessibleException here,
                ' before SetField runs.
                SetField(Me.Item(dt740_110.NumCapiN23Column), Value, dt740_110.NumCapiN23Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload is read-only, so an assignment such as row.NumCapiN23(True) = 5 does not
        ''' compile. Writes must go through the parameterless NumCapiN23, whose setter takes no
        ''' flag.
        ''' </summary>
        Public ReadOnly Property NumCapiN23(bolNegative As Boolean) As Long
            Get
                ' This is the same cell and the same call as the getter above, with only the third
                ' argument changed. NumCapiN23(False) and NumCapiN23 therefore make an identical
                ' call.
                Return GetFieldlong(Me.Item(dt740_110.NumCapiN23Column), dt740_110.NumCapiN23Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' NumCapi46 and NumCapiN46 index different column objects. Assigning one leaves the
        ''' other's cell untouched, because each accessor reads and writes only its own column.
        ''' </summary>
        Public Property NumCapi46() As Long
            Get
                ' A lowercase false is the same Boolean literal as False, because VB keywords are
                ' case-insensitive. This getter therefore behaves exactly like the getters written
                ' with False.
                Return GetFieldlong(Me.Item(dt740_110.NumCapi46Column), dt740_110.NumCapi46Column.ColumnName, false)
            End Get
            Set(Value As long)
                ' The current cell value is read and passed in along with the new one, so SetField
                ' receives the old and new values together. The same SetField name is called with
                ' Long, String and Decimal values in this class, so any type-specific storage
                ' happens inside SetField rather than in these setters.
                SetField(Me.Item(dt740_110.NumCapi46Column), Value, dt740_110.NumCapi46Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VB picks this overload only when an argument is supplied, as in row.NumCapi46(True). A
        ''' plain row.NumCapi46 binds to the read/write form.
        ''' </summary>
        Public ReadOnly Property NumCapi46(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt740_110.NumCapi46Column), dt740_110.NumCapi46Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Adding another count column means copying both the read/write property and the flagged
        ''' overload, and changing every column reference in each of them. A single stale reference
        ''' would read or write the neighbouring column.
        ''' </summary>
        Public Property NumCapiN46() As Long
            Get
                Return GetFieldlong(Me.Item(dt740_110.NumCapiN46Column), dt740_110.NumCapiN46Column.ColumnName, false)
            End Get
            Set(Value As long)
                SetField(Me.Item(dt740_110.NumCapiN46Column), Value, dt740_110.NumCapiN46Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property NumCapiN46(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt740_110.NumCapiN46Column), dt740_110.NumCapiN46Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The numbers in this class do not run in order (23, 46, then 24). Cells are looked up by
        ''' column object and never by position, so the order of declaration has no effect on which
        ''' cell is read.
        ''' </summary>
        Public Property NumCapi24() As Long
            Get
                Return GetFieldlong(Me.Item(dt740_110.NumCapi24Column), dt740_110.NumCapi24Column.ColumnName, false)
            End Get
            Set(Value As long)
                ' The setter applies no range or sign check. A negative Long reaches SetField
                ' exactly as the caller supplied it.
                SetField(Me.Item(dt740_110.NumCapi24Column), Value, dt740_110.NumCapi24Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property NumCapi24(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt740_110.NumCapi24Column), dt740_110.NumCapi24Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property NumCapiN24() As Long
            Get
                Return GetFieldlong(Me.Item(dt740_110.NumCapiN24Column), dt740_110.NumCapiN24Column.ColumnName, false)
            End Get
            Set(Value As long)
                SetField(Me.Item(dt740_110.NumCapiN24Column), Value, dt740_110.NumCapiN24Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property NumCapiN24(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt740_110.NumCapiN24Column), dt740_110.NumCapiN24Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' TotParz and TotB are stored as separate columns. Nothing in this class recomputes them
        ''' from the head counts, so callers must keep them consistent when a count changes.
        ''' </summary>
        Public Property TotParz() As Long
            Get
                ' TotParz is read with GetFieldlong, the same reader the head counts use. Its
                ' parameterless getter passes False and its overload forwards the caller's flag.
                Return GetFieldlong(Me.Item(dt740_110.TotParzColumn), dt740_110.TotParzColumn.ColumnName, false)
            End Get
            Set(Value As long)
                ' In a file compiled with Option Strict Off, like this one, assigning a Decimal
                ' such as D6TotPro to TotParz converts it implicitly with round-half-to-even. For
                ' example, 2.5 becomes 2 and 3.5 becomes 4, and a value beyond the Long range
                ' raises OverflowException before the setter runs.
                SetField(Me.Item(dt740_110.TotParzColumn), Value, dt740_110.TotParzColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotParz(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt740_110.TotParzColumn), dt740_110.TotParzColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotB() As Long
            Get
                ' TotB has its own column, and its getter passes False just as the other Long
                ' getters do.
                Return GetFieldlong(Me.Item(dt740_110.TotBColumn), dt740_110.TotBColumn.ColumnName, false)
            End Get
            Set(Value As long)
                SetField(Me.Item(dt740_110.TotBColumn), Value, dt740_110.TotBColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotB(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt740_110.TotBColumn), dt740_110.TotBColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' String columns go through GetFieldString, which takes no negative-value flag. That is
        ''' why the text properties have no bolNegative overload.
        ''' </summary>
        Public Property CodifNew() As String
            Get
                ' Whatever GetFieldString returns for an empty or DBNull cell is what callers see.
                ' This getter adds no default of its own.
                Return GetFieldString(Me.Item(dt740_110.CodifNewColumn), dt740_110.CodifNewColumn.ColumnName)
            End Get
            Set(Value As String)
                ' The String setter calls the same SetField as the numeric setters. A Nothing
                ' value is handed to SetField unchanged.
                SetField(Me.Item(dt740_110.CodifNewColumn), Value, dt740_110.CodifNewColumn.ColumnName)
            End Set
        End Property

        Public Property DesAtNew() As String
            Get
                Return GetFieldString(Me.Item(dt740_110.DesAtNewColumn), dt740_110.DesAtNewColumn.ColumnName)
            End Get
            Set(Value As String)
                SetField(Me.Item(dt740_110.DesAtNewColumn), Value, dt740_110.DesAtNewColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The date is kept as a String. This property neither parses nor validates it, so the
        ''' format is whatever the caller stores.
        ''' </summary>
        Public Property DatCessAtt() As String
            Get
                ' Because this value is a String, comparisons between rows are textual rather than
                ' numeric. An ordinal comparison puts "10" before "9", so any ordering by
                ' DatCessAtt depends entirely on how the stored text is laid out.
                Return GetFieldString(Me.Item(dt740_110.DatCessAttColumn), dt740_110.DatCessAttColumn.ColumnName)
            End Get
            Set(Value As String)
                ' No parsing happens on write either. The string reaches SetField exactly as
                ' given.
                SetField(Me.Item(dt740_110.DatCessAttColumn), Value, dt740_110.DatCessAttColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' D2 through D5 are Long and read with GetFieldlong, while D6TotPro, D6TerPro and D7 are
        ''' Decimal and read with GetFieldDec. The declared type of each property, not its name,
        ''' decides which reader runs.
        ''' </summary>
        Public Property D2() As Long
            Get
                Return GetFieldlong(Me.Item(dt740_110.D2Column), dt740_110.D2Column.ColumnName, false)
            End Get
            Set(Value As long)
                SetField(Me.Item(dt740_110.D2Column), Value, dt740_110.D2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property D2(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt740_110.D2Column), dt740_110.D2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property D3() As Long
            Get
                Return GetFieldlong(Me.Item(dt740_110.D3Column), dt740_110.D3Column.ColumnName, false)
            End Get
            Set(Value As long)
                SetField(Me.Item(dt740_110.D3Column), Value, dt740_110.D3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property D3(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt740_110.D3Column), dt740_110.D3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property D4() As Long
            Get
                Return GetFieldlong(Me.Item(dt740_110.D4Column), dt740_110.D4Column.ColumnName, false)
            End Get
            Set(Value As long)
                SetField(Me.Item(dt740_110.D4Column), Value, dt740_110.D4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property D4(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt740_110.D4Column), dt740_110.D4Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Impiego sits among the D columns but is text read with GetFieldString. It therefore
        ''' takes no flag and has no overload.
        ''' </summary>
        Public Property Impiego() As String
            Get
                Return GetFieldString(Me.Item(dt740_110.ImpiegoColumn), dt740_110.ImpiegoColumn.ColumnName)
            End Get
            Set(Value As String)
                SetField(Me.Item(dt740_110.ImpiegoColumn), Value, dt740_110.ImpiegoColumn.ColumnName)
            End Set
        End Property

        Public Property D5() As Long
            Get
                Return GetFieldlong(Me.Item(dt740_110.D5Column), dt740_110.D5Column.ColumnName, false)
            End Get
            Set(Value As long)
                SetField(Me.Item(dt740_110.D5Column), Value, dt740_110.D5Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property D5(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt740_110.D5Column), dt740_110.D5Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This column is read with GetFieldDec rather than GetFieldlong, so fractional amounts
        ''' survive here. Copying it into one of the Long properties rounds it as described for
        ''' TotParz.
        ''' </summary>
        Public Property D6TotPro() As Decimal
            Get
                ' GetFieldDec takes the same three arguments as GetFieldlong, so the flag rule
                ' carries over. The parameterless getter passes False and the overload passes the
                ' caller's choice.
                Return GetFieldDec(Me.Item(dt740_110.D6TotProColumn), dt740_110.D6TotProColumn.ColumnName, false)
            End Get
            Set(Value As Decimal)
                ' The Decimal goes to SetField with its fraction intact, so 12.75 arrives as
                ' 12.75. Routing the same amount through a Long property first would turn it into
                ' 13.
                SetField(Me.Item(dt740_110.D6TotProColumn), Value, dt740_110.D6TotProColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property D6TotPro(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(dt740_110.D6TotProColumn), dt740_110.D6TotProColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property D6TerPro() As Decimal
            Get
                Return GetFieldDec(Me.Item(dt740_110.D6TerProColumn), dt740_110.D6TerProColumn.ColumnName, false)
            End Get
            Set(Value As Decimal)
                SetField(Me.Item(dt740_110.D6TerProColumn), Value, dt740_110.D6TerProColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property D6TerPro(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(dt740_110.D6TerProColumn), dt740_110.D6TerProColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' D7 keeps the Decimal type, while the next two columns, D8 and D9, switch back to Long.
        ''' Code that moves values between them crosses a Decimal/Long boundary.
        ''' </summary>
        Public Property D7() As Decimal
            Get
                Return GetFieldDec(Me.Item(dt740_110.D7Column), dt740_110.D7Column.ColumnName, false)
            End Get
            Set(Value As Decimal)
                SetField(Me.Item(dt740_110.D7Column), Value, dt740_110.D7Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property D7(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(dt740_110.D7Column), dt740_110.D7Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' If a column's type ever changes, change the property type and the reader together.
        ''' Otherwise, under Option Strict Off, a Decimal returned by GetFieldDec into a Long
        ''' property, or the reverse, is converted implicitly without any compiler warning.
        ''' </summary>
        Public Property D8() As Long
            Get
                Return GetFieldlong(Me.Item(dt740_110.D8Column), dt740_110.D8Column.ColumnName, false)
            End Get
            Set(Value As long)
                SetField(Me.Item(dt740_110.D8Column), Value, dt740_110.D8Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property D8(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt740_110.D8Column), dt740_110.D8Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property D9() As Long
            Get
                Return GetFieldlong(Me.Item(dt740_110.D9Column), dt740_110.D9Column.ColumnName, false)
            End Get
            Set(Value As long)
                SetField(Me.Item(dt740_110.D9Column), Value, dt740_110.D9Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property D9(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt740_110.D9Column), dt740_110.D9Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The "A" columns (D6ATotPro, D6ATerPro, D7A, D8A, D9A) parallel D6TotPro through D9 with
        ''' the same types. A change to one group's type or flag handling does not carry over to the
        ''' other.
        ''' </summary>
        Public Property D6ATotPro() As Decimal
            Get
                ' Each "A" property indexes its own column, so D6ATotPro and D6TotPro can hold
                ' different values. No accessor here copies one into the other.
                Return GetFieldDec(Me.Item(dt740_110.D6ATotProColumn), dt740_110.D6ATotProColumn.ColumnName, false)
            End Get
            Set(Value As Decimal)
                SetField(Me.Item(dt740_110.D6ATotProColumn), Value, dt740_110.D6ATotProColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property D6ATotPro(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(dt740_110.D6ATotProColumn), dt740_110.D6ATotProColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property D6ATerPro() As Decimal
            Get
                Return GetFieldDec(Me.Item(dt740_110.D6ATerProColumn), dt740_110.D6ATerProColumn.ColumnName, false)
            End Get
            Set(Value As Decimal)
                SetField(Me.Item(dt740_110.D6ATerProColumn), Value, dt740_110.D6ATerProColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property D6ATerPro(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(dt740_110.D6ATerProColumn), dt740_110.D6ATerProColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property D7A() As Decimal
            Get
                ' D7A is Decimal like D7, but it is still a separate cell. Writing D7A does not
                ' change D7.
                Return GetFieldDec(Me.Item(dt740_110.D7AColumn), dt740_110.D7AColumn.ColumnName, false)
            End Get
            Set(Value As Decimal)
                SetField(Me.Item(dt740_110.D7AColumn), Value, dt740_110.D7AColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property D7A(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(dt740_110.D7AColumn), dt740_110.D7AColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' D8A returns to GetFieldlong and Long, matching D8 rather than the Decimal columns just
        ''' above it.
        ''' </summary>
        Public Property D8A() As Long
            Get
                Return GetFieldlong(Me.Item(dt740_110.D8AColumn), dt740_110.D8AColumn.ColumnName, false)
            End Get
            Set(Value As long)
                SetField(Me.Item(dt740_110.D8AColumn), Value, dt740_110.D8AColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' D8A(True) is the only accessor in this class that passes True for the D8A column.
        ''' </summary>
        Public ReadOnly Property D8A(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt740_110.D8AColumn), dt740_110.D8AColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' D9A's getter always passes False to GetFieldlong. Unlike D8A, this class offers no
        ''' overload that passes a caller-chosen flag for this column.
        ''' </summary>
        Public Property D9A() As Long
            Get
                ' D9A's getter follows the same three-argument call as the other Long getters,
                ' with the flag fixed at False.
                Return GetFieldlong(Me.Item(dt740_110.D9AColumn), dt740_110.D9AColumn.ColumnName, false)
            End Get
            Set(Value As long)
                ' The setter uses the same read-current-then-SetField order as every other setter
                ' in this class, so it behaves the same way in every row state.
                SetField(Me.Item(dt740_110.D9AColumn), Value, dt740_110.D9AColumn.ColumnName)
            End Set
        End Property

#End Region

    End Class
#End Region

End Class
