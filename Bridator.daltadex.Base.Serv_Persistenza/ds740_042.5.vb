' Extends the typed row of ds740_042 with strongly typed properties, each mapping one column of
' dt740_042 onto the row's current value. Getters go through the base-class helpers GetFieldlong,
' GetFieldShort or GetFieldString, passing the cell value read by Me(column), the column's
' ColumnName and, for Int64 columns, a Boolean flag. Every setter goes through SetField with the
' same column name. Most Int64 columns come in pairs: a read/write property that always passes
' False, and a read-only overload taking bolNegative that forwards the caller's flag. Only L10CS
' filters its input before storing it.
Imports System
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_042
  Inherits DataSetBase

  Partial Public Class _740_042Row
    Inherits DataRowBase

    ''' <summary>
    ''' The getter passes False as the third argument, so reading this property gives the same
    ''' result as calling the L4AltriCre(False) overload below. The column name comes from the
    ''' column object rather than a literal, so the name always matches the column object used for
    ''' the value.
    ''' </summary>
    Public Property L4AltriCre() As Int64
      Get
        Return GetFieldlong(Me(dt740_042.L4AltriCreColumn), dt740_042.L4AltriCreColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        ' The setter does no checking: SetField receives the raw Int64 with the column name,
        ' unlike the L10CS setter further down.
        SetField(Me(dt740_042.L4AltriCreColumn), Value, dt740_042.L4AltriCreColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' This read-only overload shares its column with the property above and differs only in
    ''' forwarding bolNegative to GetFieldlong, which decides what the flag does. Every Int64 column
    ''' in this class except L10TotRedditi has an overload of this shape.
    ''' </summary>
    Public ReadOnly Property L4AltriCre(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt740_042.L4AltriCreColumn), dt740_042.L4AltriCreColumn.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' Same pattern as L4AltriCre. When adding or copying a column, change the column object in all
    ''' three accessors of both properties, so the value and the name passed to the helpers come
    ''' from the same column.
    ''' </summary>
    Public Property L4Acc() As Int64
      Get
        Return GetFieldlong(Me(dt740_042.L4AccColumn), dt740_042.L4AccColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Me(dt740_042.L4AccColumn), Value, dt740_042.L4AccColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property L4Acc(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt740_042.L4AccColumn), dt740_042.L4AccColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property L4ImpEst() As Int64
      Get
        Return GetFieldlong(Me(dt740_042.L4ImpEstColumn), dt740_042.L4ImpEstColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Me(dt740_042.L4ImpEstColumn), Value, dt740_042.L4ImpEstColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property L4ImpEst(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt740_042.L4ImpEstColumn), dt740_042.L4ImpEstColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property L5Red() As Int64
      Get
        Return GetFieldlong(Me(dt740_042.L5RedColumn), dt740_042.L5RedColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Me(dt740_042.L5RedColumn), Value, dt740_042.L5RedColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property L5Red(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt740_042.L5RedColumn), dt740_042.L5RedColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property L5Spe() As Int64
      Get
        Return GetFieldlong(Me(dt740_042.L5SpeColumn), dt740_042.L5SpeColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Me(dt740_042.L5SpeColumn), Value, dt740_042.L5SpeColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property L5Spe(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt740_042.L5SpeColumn), dt740_042.L5SpeColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property L6Red() As Int64
      Get
        Return GetFieldlong(Me(dt740_042.L6RedColumn), dt740_042.L6RedColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Me(dt740_042.L6RedColumn), Value, dt740_042.L6RedColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property L6Red(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt740_042.L6RedColumn), dt740_042.L6RedColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property L6Spe() As Int64
      Get
        Return GetFieldlong(Me(dt740_042.L6SpeColumn), dt740_042.L6SpeColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Me(dt740_042.L6SpeColumn), Value, dt740_042.L6SpeColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property L6Spe(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt740_042.L6SpeColumn), dt740_042.L6SpeColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property L6RedBis() As Int64
      Get
        Return GetFieldlong(Me(dt740_042.L6RedBisColumn), dt740_042.L6RedBisColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Me(dt740_042.L6RedBisColumn), Value, dt740_042.L6RedBisColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property L6RedBis(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt740_042.L6RedBisColumn), dt740_042.L6RedBisColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property L6SpeBis() As Int64
      Get
        Return GetFieldlong(Me(dt740_042.L6SpeBisColumn), dt740_042.L6SpeBisColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Me(dt740_042.L6SpeBisColumn), Value, dt740_042.L6SpeBisColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property L6SpeBis(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt740_042.L6SpeBisColumn), dt740_042.L6SpeBisColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property L7Red() As Int64
      Get
        Return GetFieldlong(Me(dt740_042.L7RedColumn), dt740_042.L7RedColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Me(dt740_042.L7RedColumn), Value, dt740_042.L7RedColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property L7Red(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt740_042.L7RedColumn), dt740_042.L7RedColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property L7Spe() As Int64
      Get
        Return GetFieldlong(Me(dt740_042.L7SpeColumn), dt740_042.L7SpeColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Me(dt740_042.L7SpeColumn), Value, dt740_042.L7SpeColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property L7Spe(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt740_042.L7SpeColumn), dt740_042.L7SpeColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property L8Red() As Int64
      Get
        Return GetFieldlong(Me(dt740_042.L8RedColumn), dt740_042.L8RedColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Me(dt740_042.L8RedColumn), Value, dt740_042.L8RedColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property L8Red(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt740_042.L8RedColumn), dt740_042.L8RedColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property L8Spe() As Int64
      Get
        Return GetFieldlong(Me(dt740_042.L8SpeColumn), dt740_042.L8SpeColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Me(dt740_042.L8SpeColumn), Value, dt740_042.L8SpeColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property L8Spe(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt740_042.L8SpeColumn), dt740_042.L8SpeColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property L9Red() As Int64
      Get
        Return GetFieldlong(Me(dt740_042.L9RedColumn), dt740_042.L9RedColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Me(dt740_042.L9RedColumn), Value, dt740_042.L9RedColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property L9Red(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt740_042.L9RedColumn), dt740_042.L9RedColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property L9Spe() As Int64
      Get
        Return GetFieldlong(Me(dt740_042.L9SpeColumn), dt740_042.L9SpeColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Me(dt740_042.L9SpeColumn), Value, dt740_042.L9SpeColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property L9Spe(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt740_042.L9SpeColumn), dt740_042.L9SpeColumn.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' The L10 group has more columns than the earlier groups. Besides Red and Spe, it holds the
    ''' L10CS selector, its own Red/Spe pair, a string code, two Loc amounts and a closing total.
    ''' </summary>
    Public Property L10Red() As Int64
      Get
        Return GetFieldlong(Me(dt740_042.L10RedColumn), dt740_042.L10RedColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Me(dt740_042.L10RedColumn), Value, dt740_042.L10RedColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property L10Red(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt740_042.L10RedColumn), dt740_042.L10RedColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property L10Spe() As Int64
      Get
        Return GetFieldlong(Me(dt740_042.L10SpeColumn), dt740_042.L10SpeColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Me(dt740_042.L10SpeColumn), Value, dt740_042.L10SpeColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property L10Spe(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt740_042.L10SpeColumn), dt740_042.L10SpeColumn.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' This Int16 column is read through GetFieldShort, which takes no bolNegative argument, so it
    ''' has no read-only overload.
    ''' </summary>
    Public Property L10CS() As Int16
      Get
        Return GetFieldShort(Me(dt740_042.L10CSColumn), dt740_042.L10CSColumn.ColumnName)
      End Get
      Set(ByVal Value As Int16)
        ' Validation is a substring test. Value.ToString of an Int16 gives only digits with
        ' perhaps a leading minus, and the only such strings inside "0|1|2" are "0", "1" and "2".
        ' For example, 2 gives "2", which is found, so storing goes ahead. 12 gives "12", which is
        ' not found, and -1 gives "-1", which is also not found.
        If "0|1|2".Contains(Value.ToString) = False Then
          ' A rejected value is shown to the user in a message box and no exception is raised, so
          ' the caller cannot tell from the assignment itself that nothing was stored.
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna L10CS della tabella 740_042", Value.ToString))
          ' Leaving here skips SetField, so the column keeps the value it had before the
          ' assignment.
          Exit Property
        End If
        ' Reached only for 0, 1 or 2.
        SetField(Me(dt740_042.L10CSColumn), Value, dt740_042.L10CSColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' No check here ties L10RedCS or L10SpeCS to the current L10CS value; any Int64 is stored
    ''' whatever L10CS holds.
    ''' </summary>
    Public Property L10RedCS() As Int64
      Get
        Return GetFieldlong(Me(dt740_042.L10RedCSColumn), dt740_042.L10RedCSColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Me(dt740_042.L10RedCSColumn), Value, dt740_042.L10RedCSColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property L10RedCS(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt740_042.L10RedCSColumn), dt740_042.L10RedCSColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property L10SpeCS() As Int64
      Get
        Return GetFieldlong(Me(dt740_042.L10SpeCSColumn), dt740_042.L10SpeCSColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Me(dt740_042.L10SpeCSColumn), Value, dt740_042.L10SpeCSColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property L10SpeCS(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt740_042.L10SpeCSColumn), dt740_042.L10SpeCSColumn.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' This is a string column, and GetFieldString takes no flag. The setter passes the string to
    ''' SetField as given, with no length or format check in this class.
    ''' </summary>
    Public Property L10CodiceCIN() As String
      Get
        Return GetFieldString(Me(dt740_042.L10CodiceCINColumn), dt740_042.L10CodiceCINColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt740_042.L10CodiceCINColumn), Value, dt740_042.L10CodiceCINColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' L10LocCS and the L10LocCSc7 column below follow the same paired pattern as the amounts
    ''' above. Each has a read/write property fixed to False and a read-only overload forwarding
    ''' bolNegative.
    ''' </summary>
    Public Property L10LocCS() As Int64
      Get
        Return GetFieldlong(Me(dt740_042.L10LocCSColumn), dt740_042.L10LocCSColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Me(dt740_042.L10LocCSColumn), Value, dt740_042.L10LocCSColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property L10LocCS(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt740_042.L10LocCSColumn), dt740_042.L10LocCSColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property L10LocCSc7() As Int64
      Get
        Return GetFieldlong(Me(dt740_042.L10LocCSc7Column), dt740_042.L10LocCSc7Column.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Me(dt740_042.L10LocCSc7Column), Value, dt740_042.L10LocCSc7Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property L10LocCSc7(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt740_042.L10LocCSc7Column), dt740_042.L10LocCSc7Column.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' Unlike the other Int64 columns, this one has no bolNegative overload, so callers only get
    ''' the read that passes False. The setter stores whatever total is assigned, since no code here
    ''' derives it from the other columns.
    ''' </summary>
    Public Property L10TotRedditi() As Int64
      Get
        Return GetFieldlong(Me(dt740_042.L10TotRedditiColumn), dt740_042.L10TotRedditiColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Me(dt740_042.L10TotRedditiColumn), Value, dt740_042.L10TotRedditiColumn.ColumnName)
      End Set
    End Property
  End Class

End Class
