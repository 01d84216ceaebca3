Imports System.Data.OleDb
Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class ds740_030
  Inherits DataSetBase


  Partial Public Class _740_030Row
    Inherits DataRowBase

    ''' <summary>
    ''' All properties below follow this pattern. The getter calls the typed read helper with
    ''' bolNegative = False, and the setter hands SetField the current cell, the new value and the
    ''' column name. A parameterised ReadOnly overload with the same name follows each one.
    ''' </summary>
    Public Property W6IAccDov() As [Decimal]
      Get
          ' Me(...) reads the cell through the row's default indexer, and the ColumnName text
          ' comes from the same W6IAccDovColumn object, so the cell and the name handed to
          ' GetFieldDec always refer to one column.
          Return GetFieldDec(Me(dt740_030.W6IAccDovColumn), dt740_030.W6IAccDovColumn.ColumnName, False)
      End Get
      Set(ByVal value As [Decimal])
          ' SetField is given the cell's present content, read just before the write, followed by
          ' the new value and then the name. Every setter here keeps that argument order, and a
          ' new field must follow it too.
          SetField(Me(dt740_030.W6IAccDovColumn), value, dt740_030.W6IAccDovColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' This overload differs from the parameterless W6IAccDov only in passing the caller's
    ''' bolNegative to GetFieldDec instead of False. It is ReadOnly, so values are written only
    ''' through the parameterless property.
    ''' </summary>
    Public ReadOnly Property W6IAccDov(ByVal bolNegative As Boolean) As [Decimal]
        Get
            ' W6IAccDov(True) or W6IAccDov(False) binds to this overload by its argument, while
            ' plain W6IAccDov binds to the read-write one. Both read the same cell, so only the
            ' flag given to GetFieldDec differs.
            Return GetFieldDec(Me(dt740_030.W6IAccDovColumn), dt740_030.W6IAccDovColumn.ColumnName, bolNegative)
        End Get
    End Property

    ''' <summary>
    ''' The paid-by-F24 counterpart of W6IAccDov, read and written through its own column.
    ''' </summary>
    Public Property W6IAccVerF24() As [Decimal]
      Get
          ' The pairing is the same as in W6IAccDov but on W6IAccVerF24Column. These two columns
          ' are independent, and nothing in these properties ties one amount to the other.
          Return GetFieldDec(Me(dt740_030.W6IAccVerF24Column), dt740_030.W6IAccVerF24Column.ColumnName, False)
      End Get
      Set(ByVal value As [Decimal])
          ' A write here touches only the VerF24 cell. A caller that records both amounts of this
          ' advance must set W6IAccDov and W6IAccVerF24 separately.
          SetField(Me(dt740_030.W6IAccVerF24Column), value, dt740_030.W6IAccVerF24Column.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' Because this overload has no setter, an assignment such as W6IAccVerF24(True) = 10D does not
    ''' compile. Writes must go through the parameterless form.
    ''' </summary>
    Public ReadOnly Property W6IAccVerF24(ByVal bolNegative As Boolean) As [Decimal]
        Get
            Return GetFieldDec(Me(dt740_030.W6IAccVerF24Column), dt740_030.W6IAccVerF24Column.ColumnName, bolNegative)
        End Get
    End Property

    ''' <summary>
    ''' Second advance of the W6 group. It is a Decimal like the first, while the surplus and credit
    ''' fields elsewhere are Long, so amounts with cents fit only in the Dov and VerF24 fields.
    ''' </summary>
    Public Property W6IIAccDov() As [Decimal]
      Get
          ' When copying a block to add a field, the column must be changed in three places: the
          ' indexer, the ColumnName and the setter. Missing one would read or write a different
          ' cell than the name passed alongside it.
          Return GetFieldDec(Me(dt740_030.W6IIAccDovColumn), dt740_030.W6IIAccDovColumn.ColumnName, False)
      End Get
      Set(ByVal value As [Decimal])
          ' The setter passes the same column twice, once to fetch the current cell and once for
          ' its name, so both stay in step with the getter above.
          SetField(Me(dt740_030.W6IIAccDovColumn), value, dt740_030.W6IIAccDovColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' The flagged read of W6IIAccDov. For the same cell it differs from the plain property only
    ''' through what GetFieldDec does with True.
    ''' </summary>
    Public ReadOnly Property W6IIAccDov(ByVal bolNegative As Boolean) As [Decimal]
        Get
            Return GetFieldDec(Me(dt740_030.W6IIAccDovColumn), dt740_030.W6IIAccDovColumn.ColumnName, bolNegative)
        End Get
    End Property

    Public Property W6IIAccVerF24() As [Decimal]
      Get
          Return GetFieldDec(Me(dt740_030.W6IIAccVerF24Column), dt740_030.W6IIAccVerF24Column.ColumnName, False)
      End Get
      Set(ByVal value As [Decimal])
          ' Setting W6IIAccVerF24 leaves W6IIAccDov untouched. Any relation between the due and
          ' paid amounts is left to callers.
          SetField(Me(dt740_030.W6IIAccVerF24Column), value, dt740_030.W6IIAccVerF24Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property W6IIAccVerF24(ByVal bolNegative As Boolean) As [Decimal]
        Get
            Return GetFieldDec(Me(dt740_030.W6IIAccVerF24Column), dt740_030.W6IIAccVerF24Column.ColumnName, bolNegative)
        End Get
    End Property

    ''' <summary>
    ''' From here some fields are whole numbers and are read with GetFieldlong rather than
    ''' GetFieldDec. The property type and the helper must change together: a Long property paired
    ''' with GetFieldDec, or the reverse, would not compile under Option Strict and would narrow the
    ''' value otherwise.
    ''' </summary>
    Public Property W7EccDicPre() As Long
      Get
          ' GetFieldlong hands back a Long, so a value such as 250 comes back with no fractional
          ' part. How a cell holding a fraction is converted is decided inside GetFieldlong.
          Return GetFieldlong(Me(dt740_030.W7EccDicPreColumn), dt740_030.W7EccDicPreColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
          ' value is typed Long, so a caller holding a Decimal amount must convert it before
          ' assigning. The cell then receives what SetField stores for that Long.
          SetField(Me(dt740_030.W7EccDicPreColumn), value, dt740_030.W7EccDicPreColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' Same as W7EccDicPre with the caller's sign flag forwarded to GetFieldlong; like every
    ''' flagged overload, it has no setter.
    ''' </summary>
    Public ReadOnly Property W7EccDicPre(ByVal bolNegative As Boolean) As Long
        Get
            ' The flag's effect on a Long is decided inside GetFieldlong, in the same way that the
            ' Decimal overloads leave it to GetFieldDec.
            Return GetFieldlong(Me(dt740_030.W7EccDicPreColumn), dt740_030.W7EccDicPreColumn.ColumnName, bolNegative)
        End Get
    End Property

    ''' <summary>
    ''' W7EccComF24 is the second Long surplus of W7, kept in its own column next to W7EccDicPre.
    ''' The getter and setter pair the column with its name in the same way.
    ''' </summary>
    Public Property W7EccComF24() As Long
      Get
          Return GetFieldlong(Me(dt740_030.W7EccComF24Column), dt740_030.W7EccComF24Column.ColumnName, False)
      End Get
      Set(ByVal value As Long)
          ' Writing here changes only W7EccComF24Column. Totals that combine it with W7EccDicPre
          ' are computed by callers, not by this row.
          SetField(Me(dt740_030.W7EccComF24Column), value, dt740_030.W7EccComF24Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property W7EccComF24(ByVal bolNegative As Boolean) As Long
        Get
            Return GetFieldlong(Me(dt740_030.W7EccComF24Column), dt740_030.W7EccComF24Column.ColumnName, bolNegative)
        End Get
    End Property

    ''' <summary>
    ''' The W7 and W8 groups each hold two Long surplus fields, EccDicPre and EccComF24, followed by
    ''' four Decimal advance fields. The W6 group has only the four advance fields.
    ''' </summary>
    Public Property W7IAccDov() As [Decimal]
      Get
          ' Here the W7 advances switch back to GetFieldDec, so the property type returns to
          ' Decimal after the two Long fields above.
          Return GetFieldDec(Me(dt740_030.W7IAccDovColumn), dt740_030.W7IAccDovColumn.ColumnName, False)
      End Get
      Set(ByVal value As [Decimal])
          SetField(Me(dt740_030.W7IAccDovColumn), value, dt740_030.W7IAccDovColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' Flagged read of W7IAccDov, with no setter like every flagged overload.
    ''' </summary>
    Public ReadOnly Property W7IAccDov(ByVal bolNegative As Boolean) As [Decimal]
        Get
            Return GetFieldDec(Me(dt740_030.W7IAccDovColumn), dt740_030.W7IAccDovColumn.ColumnName, bolNegative)
        End Get
    End Property

    ''' <summary>
    ''' W7IAccVerF24 follows W7IAccDov with the same Decimal type, so an amount such as 812.40 keeps
    ''' its cents.
    ''' </summary>
    Public Property W7IAccVerF24() As [Decimal]
      Get
          Return GetFieldDec(Me(dt740_030.W7IAccVerF24Column), dt740_030.W7IAccVerF24Column.ColumnName, False)
      End Get
      Set(ByVal value As [Decimal])
          SetField(Me(dt740_030.W7IAccVerF24Column), value, dt740_030.W7IAccVerF24Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property W7IAccVerF24(ByVal bolNegative As Boolean) As [Decimal]
        Get
            Return GetFieldDec(Me(dt740_030.W7IAccVerF24Column), dt740_030.W7IAccVerF24Column.ColumnName, bolNegative)
        End Get
    End Property

    ''' <summary>
    ''' The second W7 advance repeats the first-advance pattern on W7IIAccDovColumn.
    ''' </summary>
    Public Property W7IIAccDov() As [Decimal]
      Get
          Return GetFieldDec(Me(dt740_030.W7IIAccDovColumn), dt740_030.W7IIAccDovColumn.ColumnName, False)
      End Get
      Set(ByVal value As [Decimal])
          SetField(Me(dt740_030.W7IIAccDovColumn), value, dt740_030.W7IIAccDovColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property W7IIAccDov(ByVal bolNegative As Boolean) As [Decimal]
        Get
            Return GetFieldDec(Me(dt740_030.W7IIAccDovColumn), dt740_030.W7IIAccDovColumn.ColumnName, bolNegative)
        End Get
    End Property

    ''' <summary>
    ''' The closing field of the W7 group, read and written through W7IIAccVerF24Column only.
    ''' </summary>
    Public Property W7IIAccVerF24() As [Decimal]
      Get
          Return GetFieldDec(Me(dt740_030.W7IIAccVerF24Column), dt740_030.W7IIAccVerF24Column.ColumnName, False)
      End Get
      Set(ByVal value As [Decimal])
          SetField(Me(dt740_030.W7IIAccVerF24Column), value, dt740_030.W7IIAccVerF24Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property W7IIAccVerF24(ByVal bolNegative As Boolean) As [Decimal]
        Get
            Return GetFieldDec(Me(dt740_030.W7IIAccVerF24Column), dt740_030.W7IIAccVerF24Column.ColumnName, bolNegative)
        End Get
    End Property

    ''' <summary>
    ''' The W8 group mirrors W7 column for column, using distinct W8 columns, so a value set on
    ''' W7EccDicPre never shows up here.
    ''' </summary>
    Public Property W8EccDicPre() As Long
      Get
          Return GetFieldlong(Me(dt740_030.W8EccDicPreColumn), dt740_030.W8EccDicPreColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
          SetField(Me(dt740_030.W8EccDicPreColumn), value, dt740_030.W8EccDicPreColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property W8EccDicPre(ByVal bolNegative As Boolean) As Long
        Get
            Return GetFieldlong(Me(dt740_030.W8EccDicPreColumn), dt740_030.W8EccDicPreColumn.ColumnName, bolNegative)
        End Get
    End Property

    ''' <summary>
    ''' W8EccComF24 is the W8 counterpart of W7EccComF24 and is Long like it.
    ''' </summary>
    Public Property W8EccComF24() As Long
      Get
          Return GetFieldlong(Me(dt740_030.W8EccComF24Column), dt740_030.W8EccComF24Column.ColumnName, False)
      End Get
      Set(ByVal value As Long)
          SetField(Me(dt740_030.W8EccComF24Column), value, dt740_030.W8EccComF24Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property W8EccComF24(ByVal bolNegative As Boolean) As Long
        Get
            Return GetFieldlong(Me(dt740_030.W8EccComF24Column), dt740_030.W8EccComF24Column.ColumnName, bolNegative)
        End Get
    End Property

    ''' <summary>
    ''' The W8 advances begin here and are Decimal, matching the W7 advances above.
    ''' </summary>
    Public Property W8IAccDov() As [Decimal]
      Get
          Return GetFieldDec(Me(dt740_030.W8IAccDovColumn), dt740_030.W8IAccDovColumn.ColumnName, False)
      End Get
      Set(ByVal value As [Decimal])
          SetField(Me(dt740_030.W8IAccDovColumn), value, dt740_030.W8IAccDovColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property W8IAccDov(ByVal bolNegative As Boolean) As [Decimal]
        Get
            Return GetFieldDec(Me(dt740_030.W8IAccDovColumn), dt740_030.W8IAccDovColumn.ColumnName, bolNegative)
        End Get
    End Property

    Public Property W8IAccVerF24() As [Decimal]
      Get
          Return GetFieldDec(Me(dt740_030.W8IAccVerF24Column), dt740_030.W8IAccVerF24Column.ColumnName, False)
      End Get
      Set(ByVal value As [Decimal])
          SetField(Me(dt740_030.W8IAccVerF24Column), value, dt740_030.W8IAccVerF24Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property W8IAccVerF24(ByVal bolNegative As Boolean) As [Decimal]
        Get
            Return GetFieldDec(Me(dt740_030.W8IAccVerF24Column), dt740_030.W8IAccVerF24Column.ColumnName, bolNegative)
        End Get
    End Property

    ''' <summary>
    ''' W8IIAccDov is the second W8 advance. Its setter, like the other three, gets the Decimal
    ''' unchanged.
    ''' </summary>
    Public Property W8IIAccDov() As [Decimal]
      Get
          Return GetFieldDec(Me(dt740_030.W8IIAccDovColumn), dt740_030.W8IIAccDovColumn.ColumnName, False)
      End Get
      Set(ByVal value As [Decimal])
          SetField(Me(dt740_030.W8IIAccDovColumn), value, dt740_030.W8IIAccDovColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property W8IIAccDov(ByVal bolNegative As Boolean) As [Decimal]
        Get
            Return GetFieldDec(Me(dt740_030.W8IIAccDovColumn), dt740_030.W8IIAccDovColumn.ColumnName, bolNegative)
        End Get
    End Property

    ''' <summary>
    ''' The final W8 field. After it the field groups change pattern, so the next block pairs only
    ''' two Long fields.
    ''' </summary>
    Public Property W8IIAccVerF24() As [Decimal]
      Get
          Return GetFieldDec(Me(dt740_030.W8IIAccVerF24Column), dt740_030.W8IIAccVerF24Column.ColumnName, False)
      End Get
      Set(ByVal value As [Decimal])
          SetField(Me(dt740_030.W8IIAccVerF24Column), value, dt740_030.W8IIAccVerF24Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property W8IIAccVerF24(ByVal bolNegative As Boolean) As [Decimal]
        Get
            Return GetFieldDec(Me(dt740_030.W8IIAccVerF24Column), dt740_030.W8IIAccVerF24Column.ColumnName, bolNegative)
        End Get
    End Property

    ''' <summary>
    ''' X58 pairs EccDicPre with CreImpF24 instead of EccComF24, and it has no advance fields.
    ''' </summary>
    Public Property X58EccDicPre() As Long
      Get
          ' X58EccDicPre is Long, like the other EccDicPre fields, and reads its own X58 column.
          Return GetFieldlong(Me(dt740_030.X58EccDicPreColumn), dt740_030.X58EccDicPreColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
          SetField(Me(dt740_030.X58EccDicPreColumn), value, dt740_030.X58EccDicPreColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property X58EccDicPre(ByVal bolNegative As Boolean) As Long
        Get
            Return GetFieldlong(Me(dt740_030.X58EccDicPreColumn), dt740_030.X58EccDicPreColumn.ColumnName, bolNegative)
        End Get
    End Property

    ''' <summary>
    ''' X58CreImpF24 takes the position that EccComF24 holds in W7 and W8. It is still a Long read
    ''' through GetFieldlong.
    ''' </summary>
    Public Property X58CreImpF24() As Long
      Get
          Return GetFieldlong(Me(dt740_030.X58CreImpF24Column), dt740_030.X58CreImpF24Column.ColumnName, False)
      End Get
      Set(ByVal value As Long)
          ' Its write goes to X58CreImpF24Column only, independent of X58EccDicPre.
          SetField(Me(dt740_030.X58CreImpF24Column), value, dt740_030.X58CreImpF24Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property X58CreImpF24(ByVal bolNegative As Boolean) As Long
        Get
            Return GetFieldlong(Me(dt740_030.X58CreImpF24Column), dt740_030.X58CreImpF24Column.ColumnName, bolNegative)
        End Get
    End Property

    ''' <summary>
    ''' The LibProf fields are two Long credits, CrePrecRR and CrePrecF24, followed by two Decimal
    ''' advances, IAcc and IIAcc.
    ''' </summary>
    Public Property LibProf_CrePrecRR() As Long
      Get
          ' LibProf_CrePrecRR is Long, so it is read through GetFieldlong and written with a Long
          ' value.
          Return GetFieldlong(Me(dt740_030.LibProf_CrePrecRRColumn), dt740_030.LibProf_CrePrecRRColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
          SetField(Me(dt740_030.LibProf_CrePrecRRColumn), value, dt740_030.LibProf_CrePrecRRColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property LibProf_CrePrecRR(ByVal bolNegative As Boolean) As Long
        Get
            Return GetFieldlong(Me(dt740_030.LibProf_CrePrecRRColumn), dt740_030.LibProf_CrePrecRRColumn.ColumnName, bolNegative)
        End Get
    End Property

    ''' <summary>
    ''' LibProf_CrePrecF24 sits beside CrePrecRR as a separate Long column, and nothing here keeps
    ''' them equal.
    ''' </summary>
    Public Property LibProf_CrePrecF24() As Long
      Get
          Return GetFieldlong(Me(dt740_030.LibProf_CrePrecF24Column), dt740_030.LibProf_CrePrecF24Column.ColumnName, False)
      End Get
      Set(ByVal value As Long)
          SetField(Me(dt740_030.LibProf_CrePrecF24Column), value, dt740_030.LibProf_CrePrecF24Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property LibProf_CrePrecF24(ByVal bolNegative As Boolean) As Long
        Get
            Return GetFieldlong(Me(dt740_030.LibProf_CrePrecF24Column), dt740_030.LibProf_CrePrecF24Column.ColumnName, bolNegative)
        End Get
    End Property

    ''' <summary>
    ''' Decimal, unlike the two Long LibProf credit fields above it.
    ''' </summary>
    Public Property LibProf_IAcc() As [Decimal]
      Get
          ' LibProf_IAcc uses GetFieldDec, so, for example, 99.95 round-trips with its cents,
          ' which the Long credits above could not hold.
          Return GetFieldDec(Me(dt740_030.LibProf_IAccColumn), dt740_030.LibProf_IAccColumn.ColumnName, False)
      End Get
      Set(ByVal value As [Decimal])
          SetField(Me(dt740_030.LibProf_IAccColumn), value, dt740_030.LibProf_IAccColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property LibProf_IAcc(ByVal bolNegative As Boolean) As [Decimal]
        Get
            Return GetFieldDec(Me(dt740_030.LibProf_IAccColumn), dt740_030.LibProf_IAccColumn.ColumnName, bolNegative)
        End Get
    End Property

    ''' <summary>
    ''' The second LibProf advance. LibProf_IAccF24 and LibProf_IIAccF24, declared elsewhere in
    ''' _740_030Row, follow the same Decimal pattern.
    ''' </summary>
    Public Property LibProf_IIAcc() As [Decimal]
      Get
          Return GetFieldDec(Me(dt740_030.LibProf_IIAccColumn), dt740_030.LibProf_IIAccColumn.ColumnName, False)
      End Get
      Set(ByVal value As [Decimal])
          SetField(Me(dt740_030.LibProf_IIAccColumn), value, dt740_030.LibProf_IIAccColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' The last flagged overload here. Like the rest, it only forwards bolNegative and never writes
    ''' the cell.
    ''' </summary>
    Public ReadOnly Property LibProf_IIAcc(ByVal bolNegative As Boolean) As [Decimal]
        Get
            Return GetFieldDec(Me(dt740_030.LibProf_IIAccColumn), dt740_030.LibProf_IIAccColumn.ColumnName, bolNegative)
        End Get
    End Property

  End Class

End Class
