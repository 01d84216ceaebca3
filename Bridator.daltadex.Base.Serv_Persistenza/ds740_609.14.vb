Option Strict Off
Option Explicit On

Partial Public Class ds740_609
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_609Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        ''' <summary>
        ''' Every property follows one pattern: the column object and its ColumnName come from the
        ''' same accessor. When copying a property to add a field, change both. Otherwise the base
        ''' helpers get one column's value paired with another column's name.
        ''' </summary>
        Public Property P16() As String
            Get
                ' Me.Item reads the column's current value. On a row in the Deleted state the
                ' indexer throws DeletedRowInaccessibleException, so no getter here can be used on
                ' a deleted row. For a null column the indexer yields DBNull.Value, and turning
                ' that into a String is left to GetFieldString.
                Return Me.GetFieldString(Me.Item(Me.dt740_609.P16Column), Me.dt740_609.P16Column.ColumnName)
            End Get
            Set
                ' The current value is read before the write and handed to SetField together with
                ' the new one. Because of that read, setting a field on a Deleted row fails the
                ' same way as reading it does.
                Me.SetField(Me.Item(Me.dt740_609.P16Column), value, Me.dt740_609.P16Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Like P16, this text property has no check in either accessor. Any string, including an
        ''' empty one, reaches SetField as given, so any format or length rule the column needs must
        ''' be enforced by the caller or by SetField.
        ''' </summary>
        Public Property PA18() As String
            Get
                ' Nothing is cached. Each read goes back to the row through Me.Item, so a value
                ' written another way, for example straight through the row's indexer, shows up on
                ' the next read of PA18.
                Return Me.GetFieldString(Me.Item(Me.dt740_609.PA18Column), Me.dt740_609.PA18Column.ColumnName)
            End Get
            Set
                ' Assigning Nothing is not turned into DBNull here. What ends up stored for a
                ' Nothing value depends only on how SetField treats it.
                Me.SetField(Me.Item(Me.dt740_609.PA18Column), value, Me.dt740_609.PA18Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' String properties in this file have no read-only overload with a bolNegative flag,
        ''' because GetFieldString takes only the value and the column name.
        ''' </summary>
        Public Property PA25_Hand() As String
            Get
                ' The getter and the setter below both name PA25_HandColumn. Each pair in this
                ' class must keep naming a single column so that a value written through the
                ' property can be read back through it.
                Return Me.GetFieldString(Me.Item(Me.dt740_609.PA25_HandColumn), Me.dt740_609.PA25_HandColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_609.PA25_HandColumn), value, Me.dt740_609.PA25_HandColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Properties in this class are not ordered by column number. P29 and P33 sit between
        ''' PA25_Hand and PA_BarDocumenta, so look a field up by its name, not by its position.
        ''' </summary>
        Public Property P29() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_609.P29Column), Me.dt740_609.P29Column.ColumnName)
            End Get
            Set
                ' The value goes to the column's current version in the row. Whether the row then
                ' counts as changed is decided by SetField and the underlying DataRow, not by this
                ' property.
                Me.SetField(Me.Item(Me.dt740_609.P29Column), value, Me.dt740_609.P29Column.ColumnName)
            End Set
        End Property
        
        Public Property P33() As String
            Get
                ' As with the other text fields, a DBNull in P33 is not checked here. The getter
                ' hands it on to GetFieldString together with the column name.
                Return Me.GetFieldString(Me.Item(Me.dt740_609.P33Column), Me.dt740_609.P33Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_609.P33Column), value, Me.dt740_609.P33Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' PA_BarDocumenta follows the same string pattern as PA18. Its accessor name is the
        ''' property name plus the Column suffix, and that pairing is what a reader relies on to
        ''' find the column.
        ''' </summary>
        Public Property PA_BarDocumenta() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_609.PA_BarDocumentaColumn), Me.dt740_609.PA_BarDocumentaColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_609.PA_BarDocumentaColumn), value, Me.dt740_609.PA_BarDocumentaColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' This is the only numeric field in the row; all others are String. Its values are limited
        ''' to the Short range, -32768 to 32767, so a number such as 40000 cannot be held by it. Any
        ''' conversion from a wider type happens before this setter runs.
        ''' </summary>
        Public Property PA_NumAuto() As Short
            Get
                ' The getter helper has to match the property type: this one uses GetFieldShort
                ' where all the others use GetFieldString. If the column's type changes, the
                ' helper, the property type and the column must change together.
                Return Me.GetFieldShort(Me.Item(Me.dt740_609.PA_NumAutoColumn), Me.dt740_609.PA_NumAutoColumn.ColumnName)
            End Get
            Set
                ' Value is already a Short when this setter runs. Unlike the Int16 code columns in
                ' the other part of this row class, no list check is made, so 0, negative numbers
                ' and 32767 are all written as given.
                Me.SetField(Me.Item(Me.dt740_609.PA_NumAutoColumn), value, Me.dt740_609.PA_NumAutoColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' PA38 and PA39 are two separate columns with identical handling. Nothing links them, so
        ''' writing one never changes the other.
        ''' </summary>
        Public Property PA38() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_609.PA38Column), Me.dt740_609.PA38Column.ColumnName)
            End Get
            Set
                ' No message box or exception can come from this setter itself. Any failure on a
                ' write has to come from Me.Item or from SetField.
                Me.SetField(Me.Item(Me.dt740_609.PA38Column), value, Me.dt740_609.PA38Column.ColumnName)
            End Set
        End Property
        
        Public Property PA39() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_609.PA39Column), Me.dt740_609.PA39Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_609.PA39Column), value, Me.dt740_609.PA39Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' P40 to P48 are plain text properties with no shared helper or index. Code that needs to
        ''' walk them must list each property by name.
        ''' </summary>
        Public Property P40() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_609.P40Column), Me.dt740_609.P40Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_609.P40Column), value, Me.dt740_609.P40Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' P44 to P48 run through consecutive numbers. Each still maps to its own column accessor,
        ''' so adding a number in between needs a new column on the table and a new property here.
        ''' </summary>
        Public Property P44() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_609.P44Column), Me.dt740_609.P44Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_609.P44Column), value, Me.dt740_609.P44Column.ColumnName)
            End Set
        End Property
        
        Public Property P45() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_609.P45Column), Me.dt740_609.P45Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_609.P45Column), value, Me.dt740_609.P45Column.ColumnName)
            End Set
        End Property
        
        Public Property P46() As String
            Get
                ' The getter passes the column object and its name taken from the same accessor.
                ' Pairing P46Column's value with another column's name would give GetFieldString
                ' mismatched inputs.
                Return Me.GetFieldString(Me.Item(Me.dt740_609.P46Column), Me.dt740_609.P46Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_609.P46Column), value, Me.dt740_609.P46Column.ColumnName)
            End Set
        End Property
        
        Public Property P47() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_609.P47Column), Me.dt740_609.P47Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_609.P47Column), value, Me.dt740_609.P47Column.ColumnName)
            End Set
        End Property
        
        Public Property P48() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_609.P48Column), Me.dt740_609.P48Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_609.P48Column), value, Me.dt740_609.P48Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' P81Bar, P14Bar, P23Bar and P32Bar share the Bar suffix with PA_BarDocumenta. In this
        ''' code the suffix changes nothing: all of them use the same GetFieldString and SetField
        ''' pattern as the other text fields.
        ''' </summary>
        Public Property P81Bar() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_609.P81BarColumn), Me.dt740_609.P81BarColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_609.P81BarColumn), value, Me.dt740_609.P81BarColumn.ColumnName)
            End Set
        End Property
        
        Public Property P14Bar() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_609.P14BarColumn), Me.dt740_609.P14BarColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_609.P14BarColumn), value, Me.dt740_609.P14BarColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' PA43 is another unchecked text column. Like all String properties here, its getter
        ''' passes no bolNegative flag.
        ''' </summary>
        Public Property PA43() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_609.PA43Column), Me.dt740_609.PA43Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_609.PA43Column), value, Me.dt740_609.PA43Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' P41Rist, P41Anni and P41Verde share a prefix but are not grouped. P41Verde is declared
        ''' further down, after P32Bar, so search by name when changing all three.
        ''' </summary>
        Public Property P41Rist() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_609.P41RistColumn), Me.dt740_609.P41RistColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_609.P41RistColumn), value, Me.dt740_609.P41RistColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' P41Anni is held as a String. Any numeric use of it needs a conversion in the caller, and
        ''' text that is not a number is still stored without complaint.
        ''' </summary>
        Public Property P41Anni() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_609.P41AnniColumn), Me.dt740_609.P41AnniColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_609.P41AnniColumn), value, Me.dt740_609.P41AnniColumn.ColumnName)
            End Set
        End Property
        
        Public Property P23Bar() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_609.P23BarColumn), Me.dt740_609.P23BarColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_609.P23BarColumn), value, Me.dt740_609.P23BarColumn.ColumnName)
            End Set
        End Property
        
        Public Property P32Bar() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_609.P32BarColumn), Me.dt740_609.P32BarColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_609.P32BarColumn), value, Me.dt740_609.P32BarColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' P41Verde has the same handling as P41Rist and P41Anni. Setting one of the three leaves
        ''' the other two untouched.
        ''' </summary>
        Public Property P41Verde() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_609.P41VerdeColumn), Me.dt740_609.P41VerdeColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_609.P41VerdeColumn), value, Me.dt740_609.P41VerdeColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' This is the first of fifteen parallel properties, P61Tipo1 to P61Tipo15. Each is bound
        ''' to its own numbered column, with no shared index or collection. Code that walks them in
        ''' order has to name each one. Adding a sixteenth needs a new column accessor on the table
        ''' as well as a new property here.
        ''' </summary>
        Public Property P61Tipo1() As String
            Get
                ' The getter reads P61Tipo1Column. The matching setter below must name that same
                ' accessor, or the property would read one column and write another.
                Return Me.GetFieldString(Me.Item(Me.dt740_609.P61Tipo1Column), Me.dt740_609.P61Tipo1Column.ColumnName)
            End Get
            Set
                ' For example, if this setter named P61Tipo2Column by mistake, assigning "X" to
                ' P61Tipo1 would change P61Tipo2 instead. Reading P61Tipo1 afterwards would still
                ' return its old value.
                Me.SetField(Me.Item(Me.dt740_609.P61Tipo1Column), value, Me.dt740_609.P61Tipo1Column.ColumnName)
            End Set
        End Property
        
        Public Property P61Tipo2() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_609.P61Tipo2Column), Me.dt740_609.P61Tipo2Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_609.P61Tipo2Column), value, Me.dt740_609.P61Tipo2Column.ColumnName)
            End Set
        End Property
        
        Public Property P61Tipo3() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_609.P61Tipo3Column), Me.dt740_609.P61Tipo3Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_609.P61Tipo3Column), value, Me.dt740_609.P61Tipo3Column.ColumnName)
            End Set
        End Property
        
        Public Property P61Tipo4() As String
            Get
                ' P61Tipo4 is handled like every other P61Tipo property. No property in the series
                ' checks or compares its value against the others.
                Return Me.GetFieldString(Me.Item(Me.dt740_609.P61Tipo4Column), Me.dt740_609.P61Tipo4Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_609.P61Tipo4Column), value, Me.dt740_609.P61Tipo4Column.ColumnName)
            End Set
        End Property
        
        Public Property P61Tipo5() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_609.P61Tipo5Column), Me.dt740_609.P61Tipo5Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_609.P61Tipo5Column), value, Me.dt740_609.P61Tipo5Column.ColumnName)
            End Set
        End Property
        
        Public Property P61Tipo6() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_609.P61Tipo6Column), Me.dt740_609.P61Tipo6Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_609.P61Tipo6Column), value, Me.dt740_609.P61Tipo6Column.ColumnName)
            End Set
        End Property
        
        Public Property P61Tipo7() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_609.P61Tipo7Column), Me.dt740_609.P61Tipo7Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_609.P61Tipo7Column), value, Me.dt740_609.P61Tipo7Column.ColumnName)
            End Set
        End Property
        
        Public Property P61Tipo8() As String
            Get
                ' P61Tipo8 is passed to GetFieldString and SetField without any numeric handling,
                ' even though the series is numbered.
                Return Me.GetFieldString(Me.Item(Me.dt740_609.P61Tipo8Column), Me.dt740_609.P61Tipo8Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_609.P61Tipo8Column), value, Me.dt740_609.P61Tipo8Column.ColumnName)
            End Set
        End Property
        
        Public Property P61Tipo9() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_609.P61Tipo9Column), Me.dt740_609.P61Tipo9Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_609.P61Tipo9Column), value, Me.dt740_609.P61Tipo9Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' From P61Tipo10 on, the number has two digits. Anything that sorts these column names as
        ''' text puts P61Tipo10 to P61Tipo15 between P61Tipo1 and P61Tipo2.
        ''' </summary>
        Public Property P61Tipo10() As String
            Get
                ' Two-digit members are read the same way as one-digit ones. Only the accessor
                ' name changes, so P61Tipo10Column must exist on the table for this line to
                ' compile.
                Return Me.GetFieldString(Me.Item(Me.dt740_609.P61Tipo10Column), Me.dt740_609.P61Tipo10Column.ColumnName)
            End Get
            Set
                ' Writing P61Tipo10 does not touch P61Tipo1, although the first name begins with
                ' the second. Each name maps to its own column accessor.
                Me.SetField(Me.Item(Me.dt740_609.P61Tipo10Column), value, Me.dt740_609.P61Tipo10Column.ColumnName)
            End Set
        End Property
        
        Public Property P61Tipo11() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_609.P61Tipo11Column), Me.dt740_609.P61Tipo11Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_609.P61Tipo11Column), value, Me.dt740_609.P61Tipo11Column.ColumnName)
            End Set
        End Property
        
        Public Property P61Tipo12() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_609.P61Tipo12Column), Me.dt740_609.P61Tipo12Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_609.P61Tipo12Column), value, Me.dt740_609.P61Tipo12Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' P61Tipo13 and P61Tipo14 follow the same get and set pattern. Their getters and setters
        ''' do not depend on the order in which the series is filled.
        ''' </summary>
        Public Property P61Tipo13() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_609.P61Tipo13Column), Me.dt740_609.P61Tipo13Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_609.P61Tipo13Column), value, Me.dt740_609.P61Tipo13Column.ColumnName)
            End Set
        End Property
        
        Public Property P61Tipo14() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_609.P61Tipo14Column), Me.dt740_609.P61Tipo14Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_609.P61Tipo14Column), value, Me.dt740_609.P61Tipo14Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' P61Tipo15 is the last of the series. Any code that walks P61Tipo1 to P61Tipo15 has to
        ''' stop here, because no property with a higher number exists in this class.
        ''' </summary>
        Public Property P61Tipo15() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_609.P61Tipo15Column), Me.dt740_609.P61Tipo15Column.ColumnName)
            End Get
            Set
                ' As in every setter in this class, the row's current value is passed to SetField
                ' along with the new one. So on a row where Me.Item throws, writing P61Tipo15
                ' fails as well.
                Me.SetField(Me.Item(Me.dt740_609.P61Tipo15Column), value, Me.dt740_609.P61Tipo15Column.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
