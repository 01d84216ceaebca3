' Gives typed access to the cells of one row of the 740_642 data set, with columns grouped in
' regions L4 to L10. Almost every numeric column has two properties: a read-write Int64 property
' and a read-only overload taking a Boolean. Both read the same cell through the inherited
' GetFieldlong helper, so a value written through the setter is what the overload reads back. The
' parameterless getter always passes False as the Boolean, while the overload passes the caller's
' flag. Writes go through the inherited SetField helper with the current cell, the new value and
' the column name. L10CS adds its own check on assigned values, and L10CodiceCIN and L10TotRedditi
' break the two-property pattern.
Partial Public Class ds740_642
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _740_642Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

#Region "MODELLO TABELLA L4"
        ''' <summary>
        ''' The getter indexes the row by the column object to get the stored cell and also passes
        ''' the column's name, so the helper receives both the raw value and the column it came
        ''' from; the conversion to Int64 happens inside GetFieldlong.
        ''' </summary>
        Public Property L4AltriCre() As Int64
            Get
                Return GetFieldlong(Me(dt740_642.L4AltriCreColumn), dt740_642.L4AltriCreColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' The setter gives SetField the current cell, the new value and the column name,
                ' and does no range check of its own, so any Int64 is handed on unchanged.
                SetField(Me(dt740_642.L4AltriCreColumn), value, dt740_642.L4AltriCreColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload of L4AltriCre on the same column; it differs from the plain getter
        ''' only in passing bolNegative to GetFieldlong instead of the fixed False, so
        ''' L4AltriCre(False) and L4AltriCre read the cell the same way.
        ''' </summary>
        Public ReadOnly Property L4AltriCre(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt740_642.L4AltriCreColumn), dt740_642.L4AltriCreColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Uses the same get and set route as L4AltriCre, but against the L4Acc column.
        ''' </summary>
        Public Property L4Acc() As Int64
            Get
                Return GetFieldlong(Me(dt740_642.L4AccColumn), dt740_642.L4AccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt740_642.L4AccColumn), value, dt740_642.L4AccColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Passes the caller's flag where the plain L4Acc getter passes False; there is no setter
        ''' on this overload, so writes must use the parameterless property.
        ''' </summary>
        Public ReadOnly Property L4Acc(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt740_642.L4AccColumn), dt740_642.L4AccColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The plain getter and this property's overload both resolve the cell through
        ''' L4ImpEstColumn, so they always observe the same stored value.
        ''' </summary>
        Public Property L4ImpEst() As Int64
            Get
                Return GetFieldlong(Me(dt740_642.L4ImpEstColumn), dt740_642.L4ImpEstColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt740_642.L4ImpEstColumn), value, dt740_642.L4ImpEstColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L4ImpEst(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt740_642.L4ImpEstColumn), dt740_642.L4ImpEstColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "MODELLO TABELLA L5"
        ''' <summary>
        ''' First L5 column; like the L4 columns it pairs a read-write property with a flagged
        ''' read-only overload on the same cell.
        ''' </summary>
        Public Property L5Red() As Int64
            Get
                Return GetFieldlong(Me(dt740_642.L5RedColumn), dt740_642.L5RedColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt740_642.L5RedColumn), value, dt740_642.L5RedColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Only the third argument to GetFieldlong changes here, so callers choose the flag per
        ''' read while the stored L5Red value stays the same.
        ''' </summary>
        Public ReadOnly Property L5Red(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt740_642.L5RedColumn), dt740_642.L5RedColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Follows the same GetFieldlong and SetField route as L5Red, against the L5Spe column.
        ''' </summary>
        Public Property L5Spe() As Int64
            Get
                Return GetFieldlong(Me(dt740_642.L5SpeColumn), dt740_642.L5SpeColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt740_642.L5SpeColumn), value, dt740_642.L5SpeColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L5Spe(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt740_642.L5SpeColumn), dt740_642.L5SpeColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "MODELLO TABELLA L6"
        ''' <summary>
        ''' L6 holds four Int64 columns (Red, Spe, RedBis, SpeBis), each with its own setter and
        ''' flagged overload; none of them reads or writes another column.
        ''' </summary>
        Public Property L6Red() As Int64
            Get
                Return GetFieldlong(Me(dt740_642.L6RedColumn), dt740_642.L6RedColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt740_642.L6RedColumn), value, dt740_642.L6RedColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L6Red(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt740_642.L6RedColumn), dt740_642.L6RedColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property L6Spe() As Int64
            Get
                Return GetFieldlong(Me(dt740_642.L6SpeColumn), dt740_642.L6SpeColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt740_642.L6SpeColumn), value, dt740_642.L6SpeColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L6Spe(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt740_642.L6SpeColumn), dt740_642.L6SpeColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' RedBis is a separate column from L6Red, so writing one leaves the other's cell
        ''' untouched.
        ''' </summary>
        Public Property L6RedBis() As Int64
            Get
                Return GetFieldlong(Me(dt740_642.L6RedBisColumn), dt740_642.L6RedBisColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt740_642.L6RedBisColumn), value, dt740_642.L6RedBisColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L6RedBis(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt740_642.L6RedBisColumn), dt740_642.L6RedBisColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same get and set route as the other L6 columns, aimed at L6SpeBisColumn.
        ''' </summary>
        Public Property L6SpeBis() As Int64
            Get
                Return GetFieldlong(Me(dt740_642.L6SpeBisColumn), dt740_642.L6SpeBisColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt740_642.L6SpeBisColumn), value, dt740_642.L6SpeBisColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L6SpeBis(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt740_642.L6SpeBisColumn), dt740_642.L6SpeBisColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "MODELLO TABELLA L7"
        ''' <summary>
        ''' L7 repeats the Red and Spe pair; the setter passes the value to SetField without
        ''' checking its sign or range.
        ''' </summary>
        Public Property L7Red() As Int64
            Get
                Return GetFieldlong(Me(dt740_642.L7RedColumn), dt740_642.L7RedColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt740_642.L7RedColumn), value, dt740_642.L7RedColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L7Red(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt740_642.L7RedColumn), dt740_642.L7RedColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property L7Spe() As Int64
            Get
                Return GetFieldlong(Me(dt740_642.L7SpeColumn), dt740_642.L7SpeColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt740_642.L7SpeColumn), value, dt740_642.L7SpeColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The caller's flag goes to GetFieldlong, the only difference from the plain L7Spe getter.
        ''' </summary>
        Public ReadOnly Property L7Spe(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt740_642.L7SpeColumn), dt740_642.L7SpeColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "MODELLO TABELLA L8"
        ''' <summary>
        ''' L8 follows the same pair pattern; every access reaches the cell through the indexed
        ''' column object rather than by column position.
        ''' </summary>
        Public Property L8Red() As Int64
            Get
                Return GetFieldlong(Me(dt740_642.L8RedColumn), dt740_642.L8RedColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt740_642.L8RedColumn), value, dt740_642.L8RedColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L8Red(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt740_642.L8RedColumn), dt740_642.L8RedColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Reads pass False to GetFieldlong, and writes pass the cell, value and name to SetField,
        ''' as for L8Red.
        ''' </summary>
        Public Property L8Spe() As Int64
            Get
                Return GetFieldlong(Me(dt740_642.L8SpeColumn), dt740_642.L8SpeColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt740_642.L8SpeColumn), value, dt740_642.L8SpeColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L8Spe(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt740_642.L8SpeColumn), dt740_642.L8SpeColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "MODELLO TABELLA L9"
        ''' <summary>
        ''' L9 Red column; it has the same read-write plus flagged read-only pairing as the earlier
        ''' regions.
        ''' </summary>
        Public Property L9Red() As Int64
            Get
                Return GetFieldlong(Me(dt740_642.L9RedColumn), dt740_642.L9RedColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt740_642.L9RedColumn), value, dt740_642.L9RedColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L9Red(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt740_642.L9RedColumn), dt740_642.L9RedColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' L9Spe is read and written only through its own column object, so it is independent of
        ''' L9Red.
        ''' </summary>
        Public Property L9Spe() As Int64
            Get
                Return GetFieldlong(Me(dt740_642.L9SpeColumn), dt740_642.L9SpeColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt740_642.L9SpeColumn), value, dt740_642.L9SpeColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L9Spe(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt740_642.L9SpeColumn), dt740_642.L9SpeColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "MODELLO TABELLA L10"
        ''' <summary>
        ''' L10 mixes the usual Int64 pairs with a Short code, a string and a total that break the
        ''' two-property pattern.
        ''' </summary>
        Public Property L10Red() As Int64
            Get
                Return GetFieldlong(Me(dt740_642.L10RedColumn), dt740_642.L10RedColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt740_642.L10RedColumn), value, dt740_642.L10RedColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L10Red(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt740_642.L10RedColumn), dt740_642.L10RedColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property L10Spe() As Int64
            Get
                Return GetFieldlong(Me(dt740_642.L10SpeColumn), dt740_642.L10SpeColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt740_642.L10SpeColumn), value, dt740_642.L10SpeColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L10Spe(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt740_642.L10SpeColumn), dt740_642.L10SpeColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Short column read through GetFieldShort, which takes no Boolean flag, and there is no
        ''' overload, unlike the Int64 columns.
        ''' </summary>
        Public Property L10CS() As Short
            Get
                Return GetFieldShort(Me(dt740_642.L10CSColumn), dt740_642.L10CSColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' The check is a substring search of the value's text in "0|1|2". Because the
                ' separators are not digits and the value is a Short, only 0, 1 and 2 match; for
                ' example "10" and "-1" are not substrings, so they fail.
                If "0|1|2".Contains(value.ToString) Then
                    SetField(Me(dt740_642.L10CSColumn), value, dt740_642.L10CSColumn.ColumnName)
                Else
                    ' On a rejected value, for example 3, the message box is shown and SetField is
                    ' skipped, so the column keeps its previous value and no exception reaches the
                    ' caller.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna L10CS della tabella 740_642", value.ToString))
                End If
            End Set
        End Property

        ''' <summary>
        ''' Int64 column with the usual pair; its setter does not consult L10CS, so it can be
        ''' written whatever code that column holds.
        ''' </summary>
        Public Property L10RedCS() As Int64
            Get
                Return GetFieldlong(Me(dt740_642.L10RedCSColumn), dt740_642.L10RedCSColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt740_642.L10RedCSColumn), value, dt740_642.L10RedCSColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L10RedCS(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt740_642.L10RedCSColumn), dt740_642.L10RedCSColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same route as L10RedCS, against L10SpeCSColumn; the overload below passes the caller's
        ''' flag instead of False.
        ''' </summary>
        Public Property L10SpeCS() As Int64
            Get
                Return GetFieldlong(Me(dt740_642.L10SpeCSColumn), dt740_642.L10SpeCSColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt740_642.L10SpeCSColumn), value, dt740_642.L10SpeCSColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L10SpeCS(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt740_642.L10SpeCSColumn), dt740_642.L10SpeCSColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The only string column; GetFieldString takes no Boolean flag and there is no overload,
        ''' and the setter passes the value to SetField without checking its length or format.
        ''' </summary>
        Public Property L10CodiceCIN() As String
            Get
                Return GetFieldString(Me(dt740_642.L10CodiceCINColumn), dt740_642.L10CodiceCINColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt740_642.L10CodiceCINColumn), value, dt740_642.L10CodiceCINColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Int64 pair on L10LocCSColumn, read and written through the same helpers as the other
        ''' numeric columns.
        ''' </summary>
        Public Property L10LocCS() As Int64
            Get
                Return GetFieldlong(Me(dt740_642.L10LocCSColumn), dt740_642.L10LocCSColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt740_642.L10LocCSColumn), value, dt740_642.L10LocCSColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L10LocCS(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt740_642.L10LocCSColumn), dt740_642.L10LocCSColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' L10LocCSc7 is its own column, separate from L10LocCS, with its own setter and flagged
        ''' overload.
        ''' </summary>
        Public Property L10LocCSc7() As Int64
            Get
                Return GetFieldlong(Me(dt740_642.L10LocCSc7Column), dt740_642.L10LocCSc7Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt740_642.L10LocCSc7Column), value, dt740_642.L10LocCSc7Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L10LocCSc7(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt740_642.L10LocCSc7Column), dt740_642.L10LocCSc7Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The total is stored in its own column and set directly; nothing here derives it from the
        ''' other L10 columns, and it has no flagged read-only overload.
        ''' </summary>
        Public Property L10TotRedditi() As Int64
            Get
                Return GetFieldlong(Me(dt740_642.L10TotRedditiColumn), dt740_642.L10TotRedditiColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt740_642.L10TotRedditiColumn), value, dt740_642.L10TotRedditiColumn.ColumnName)
            End Set
        End Property

#End Region

    End Class

End Class
