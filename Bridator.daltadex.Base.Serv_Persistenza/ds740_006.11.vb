' Adds typed properties to the row class of the ds740_006 data set. The properties cover a
' numbered series of paired columns, each pair being a String code column and a Long value column,
' followed by two Long total columns. Every getter reads through the base helper GetFieldString or
' GetFieldlong, and every setter writes through SetField. Each call passes the cell's current
' value, looked up by its DataColumn, together with that column's name. Each Long column appears
' twice under one name: a read/write property that passes False as the helper's third argument,
' and a read-only overload where the caller picks that Boolean. All column objects come from
' dt740_006, so the row and that member must agree on which columns exist.
Imports Bridator.Framework.Base.Serv_DefBase
Partial Public Class ds740_006
    Inherits DataSetBase

    Partial Public Class _740_006Row
        Inherits DataRowBase

        ''' <summary>
        ''' VB lets a property be overloaded by parameter list. Writing row.VarAumVal56 with no
        ''' argument binds here, while row.VarAumVal56(True) binds to the read-only overload below.
        ''' That means only this form can be assigned.
        ''' </summary>
        Public Property VarAumVal56 As Long
            Get
                ' Me(column) uses the DataRow indexer, which returns the cell as Object.
                ' GetFieldlong converts that value to Long, using the name for its own purposes.
                ' The fixed False makes this getter the same as calling VarAumVal56(False).
                Return GetFieldlong(Me(dt740_006.VarAumVal56Column), dt740_006.VarAumVal56Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' SetField gets the cell's current value first, then the new value and the column
                ' name. Assigning 1200 therefore calls SetField(Me(VarAumVal56Column), 1200, "…")
                ' with the old content still in the cell. Any check or conversion is left to
                ' SetField.
                SetField(Me(dt740_006.VarAumVal56Column), value, dt740_006.VarAumVal56Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only on purpose. The Boolean is passed straight through as GetFieldlong's third
        ''' argument, so its meaning is whatever that helper gives it. No setter exists, so writes
        ''' must use the parameterless form.
        ''' </summary>
        Public ReadOnly Property VarAumVal56(ByVal bolNegative As Boolean) As Long
            Get
                ' The only difference from the parameterless getter is the forwarded flag. The
                ' cell and the column name are identical.
                Return GetFieldlong(Me(dt740_006.VarAumVal56Column), dt740_006.VarAumVal56Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Code columns are Strings and have no Boolean overload. GetFieldString takes only the
        ''' cell and the name, so no sign-related flag reaches it.
        ''' </summary>
        Public Property VarAumCod57 As String
            Get
                ' The column object and the name come from the same member, so the value and the
                ' name handed to the helper cannot drift apart. Keep that pairing when copying a
                ' block for a new code.
                Return GetFieldString(Me(dt740_006.VarAumCod57Column), dt740_006.VarAumCod57Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' As with the Long setters, the string's previous cell content goes in first and
                ' the new value second.
                SetField(Me(dt740_006.VarAumCod57Column), value, dt740_006.VarAumCod57Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same three-member pattern as number 56: getter with False, setter through SetField, and
        ''' a read-only flag overload. When adding or renaming a pair, every reference to the column
        ''' must change in all three members. Otherwise one form would read or write a neighbouring
        ''' column.
        ''' </summary>
        Public Property VarAumVal57 As Long
            Get
                Return GetFieldlong(Me(dt740_006.VarAumVal57Column), dt740_006.VarAumVal57Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_006.VarAumVal57Column), value, dt740_006.VarAumVal57Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The caller-supplied flag goes to GetFieldlong unchanged.
        ''' </summary>
        Public ReadOnly Property VarAumVal57(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_006.VarAumVal57Column), dt740_006.VarAumVal57Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Code column for number 58. It follows the same read and write path as the other String
        ''' codes.
        ''' </summary>
        Public Property VarAumCod58 As String
            Get
                Return GetFieldString(Me(dt740_006.VarAumCod58Column), dt740_006.VarAumCod58Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt740_006.VarAumCod58Column), value, dt740_006.VarAumCod58Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The value for number 58 is stored in its own column, separate from the code column
        ''' above. The two are read and written independently, and neither setter touches the other.
        ''' </summary>
        Public Property VarAumVal58 As Long
            Get
                Return GetFieldlong(Me(dt740_006.VarAumVal58Column), dt740_006.VarAumVal58Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_006.VarAumVal58Column), value, dt740_006.VarAumVal58Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Overload for number 58. It is identical apart from the flag forwarded to the helper.
        ''' </summary>
        Public ReadOnly Property VarAumVal58(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_006.VarAumVal58Column), dt740_006.VarAumVal58Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The numbering runs straight on from 59 to 62 and from 63 to 66, because each property
        ''' name follows its column name.
        ''' </summary>
        Public Property VarAumCod59 As String
            Get
                Return GetFieldString(Me(dt740_006.VarAumCod59Column), dt740_006.VarAumCod59Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt740_006.VarAumCod59Column), value, dt740_006.VarAumCod59Column.ColumnName)
            End Set
        End Property

        Public Property VarAumVal59 As Long
            Get
                Return GetFieldlong(Me(dt740_006.VarAumVal59Column), dt740_006.VarAumVal59Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_006.VarAumVal59Column), value, dt740_006.VarAumVal59Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarAumVal59(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_006.VarAumVal59Column), dt740_006.VarAumVal59Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Code column for number 62. Reads go through GetFieldString and writes through SetField,
        ''' using the same column reference.
        ''' </summary>
        Public Property VarAumCod62 As String
            Get
                Return GetFieldString(Me(dt740_006.VarAumCod62Column), dt740_006.VarAumCod62Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt740_006.VarAumCod62Column), value, dt740_006.VarAumCod62Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Value column for number 62. It keeps the False default for plain reads.
        ''' </summary>
        Public Property VarAumVal62 As Long
            Get
                Return GetFieldlong(Me(dt740_006.VarAumVal62Column), dt740_006.VarAumVal62Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_006.VarAumVal62Column), value, dt740_006.VarAumVal62Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarAumVal62(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_006.VarAumVal62Column), dt740_006.VarAumVal62Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarAumCod63 As String
            Get
                Return GetFieldString(Me(dt740_006.VarAumCod63Column), dt740_006.VarAumCod63Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt740_006.VarAumCod63Column), value, dt740_006.VarAumCod63Column.ColumnName)
            End Set
        End Property

        Public Property VarAumVal63 As Long
            Get
                Return GetFieldlong(Me(dt740_006.VarAumVal63Column), dt740_006.VarAumVal63Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_006.VarAumVal63Column), value, dt740_006.VarAumVal63Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarAumVal63(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_006.VarAumVal63Column), dt740_006.VarAumVal63Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Code column for number 66. Properties for 66 through 71 follow the same layout with no
        ''' variation.
        ''' </summary>
        Public Property VarAumCod66 As String
            Get
                Return GetFieldString(Me(dt740_006.VarAumCod66Column), dt740_006.VarAumCod66Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt740_006.VarAumCod66Column), value, dt740_006.VarAumCod66Column.ColumnName)
            End Set
        End Property

        Public Property VarAumVal66 As Long
            Get
                Return GetFieldlong(Me(dt740_006.VarAumVal66Column), dt740_006.VarAumVal66Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_006.VarAumVal66Column), value, dt740_006.VarAumVal66Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarAumVal66(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_006.VarAumVal66Column), dt740_006.VarAumVal66Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Reads and writes for number 67 go through VarAumCod67Column only.
        ''' </summary>
        Public Property VarAumCod67 As String
            Get
                Return GetFieldString(Me(dt740_006.VarAumCod67Column), dt740_006.VarAumCod67Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt740_006.VarAumCod67Column), value, dt740_006.VarAumCod67Column.ColumnName)
            End Set
        End Property

        Public Property VarAumVal67 As Long
            Get
                Return GetFieldlong(Me(dt740_006.VarAumVal67Column), dt740_006.VarAumVal67Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_006.VarAumVal67Column), value, dt740_006.VarAumVal67Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarAumVal67(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_006.VarAumVal67Column), dt740_006.VarAumVal67Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarAumCod68 As String
            Get
                Return GetFieldString(Me(dt740_006.VarAumCod68Column), dt740_006.VarAumCod68Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt740_006.VarAumCod68Column), value, dt740_006.VarAumCod68Column.ColumnName)
            End Set
        End Property

        Public Property VarAumVal68 As Long
            Get
                Return GetFieldlong(Me(dt740_006.VarAumVal68Column), dt740_006.VarAumVal68Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_006.VarAumVal68Column), value, dt740_006.VarAumVal68Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarAumVal68(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_006.VarAumVal68Column), dt740_006.VarAumVal68Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Code column for number 69. Its getter and setter both take the cell and the name from
        ''' VarAumCod69Column.
        ''' </summary>
        Public Property VarAumCod69 As String
            Get
                Return GetFieldString(Me(dt740_006.VarAumCod69Column), dt740_006.VarAumCod69Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt740_006.VarAumCod69Column), value, dt740_006.VarAumCod69Column.ColumnName)
            End Set
        End Property

        Public Property VarAumVal69 As Long
            Get
                Return GetFieldlong(Me(dt740_006.VarAumVal69Column), dt740_006.VarAumVal69Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_006.VarAumVal69Column), value, dt740_006.VarAumVal69Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarAumVal69(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_006.VarAumVal69Column), dt740_006.VarAumVal69Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Code column for number 70. It behaves like the other String codes.
        ''' </summary>
        Public Property VarAumCod70 As String
            Get
                Return GetFieldString(Me(dt740_006.VarAumCod70Column), dt740_006.VarAumCod70Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt740_006.VarAumCod70Column), value, dt740_006.VarAumCod70Column.ColumnName)
            End Set
        End Property

        Public Property VarAumVal70 As Long
            Get
                Return GetFieldlong(Me(dt740_006.VarAumVal70Column), dt740_006.VarAumVal70Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_006.VarAumVal70Column), value, dt740_006.VarAumVal70Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarAumVal70(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_006.VarAumVal70Column), dt740_006.VarAumVal70Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Code column for number 71, the last of the run before 99.
        ''' </summary>
        Public Property VarAumCod71 As String
            Get
                Return GetFieldString(Me(dt740_006.VarAumCod71Column), dt740_006.VarAumCod71Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt740_006.VarAumCod71Column), value, dt740_006.VarAumCod71Column.ColumnName)
            End Set
        End Property

        Public Property VarAumVal71 As Long
            Get
                Return GetFieldlong(Me(dt740_006.VarAumVal71Column), dt740_006.VarAumVal71Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_006.VarAumVal71Column), value, dt740_006.VarAumVal71Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarAumVal71(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_006.VarAumVal71Column), dt740_006.VarAumVal71Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Number 99 gets the same code and value pair as the lower numbers, with no extra logic.
        ''' </summary>
        Public Property VarAumCod99 As String
            Get
                Return GetFieldString(Me(dt740_006.VarAumCod99Column), dt740_006.VarAumCod99Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt740_006.VarAumCod99Column), value, dt740_006.VarAumCod99Column.ColumnName)
            End Set
        End Property

        Public Property VarAumVal99 As Long
            Get
                Return GetFieldlong(Me(dt740_006.VarAumVal99Column), dt740_006.VarAumVal99Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_006.VarAumVal99Column), value, dt740_006.VarAumVal99Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The flag overload for 99 forwards bolNegative exactly as the others do.
        ''' </summary>
        Public ReadOnly Property VarAumVal99(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_006.VarAumVal99Column), dt740_006.VarAumVal99Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Long column read and written like the value columns, but with no matching code column.
        ''' Nothing here computes it from the value properties. Whatever is assigned is stored as
        ''' given.
        ''' </summary>
        Public Property AltreVarAumTOT As Long
            Get
                Return GetFieldlong(Me(dt740_006.AltreVarAumTOTColumn), dt740_006.AltreVarAumTOTColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_006.AltreVarAumTOTColumn), value, dt740_006.AltreVarAumTOTColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Gives the same caller choice of flag as the numbered value overloads.
        ''' </summary>
        Public ReadOnly Property AltreVarAumTOT(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_006.AltreVarAumTOTColumn), dt740_006.AltreVarAumTOTColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Second total column, also a plain stored Long. Any relation to AltreVarAumTOT or the
        ''' numbered values has to be kept by the code that assigns it.
        ''' </summary>
        Public Property VarAumTOT As Long
            Get
                Return GetFieldlong(Me(dt740_006.VarAumTOTColumn), dt740_006.VarAumTOTColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_006.VarAumTOTColumn), value, dt740_006.VarAumTOTColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Last overload of the row. It passes bolNegative to GetFieldlong for VarAumTOTColumn,
        ''' like every other Long column here.
        ''' </summary>
        Public ReadOnly Property VarAumTOT(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_006.VarAumTOTColumn), dt740_006.VarAumTOTColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
