' Provides typed accessors for one row of the ds740_119 data set, mapping each column exposed by
' dt740_119 to a property on _740_119Row. Every getter passes the column object and its ColumnName
' to a typed read helper inherited from DataRowBase. Every setter passes the same pair plus the
' value to SetField, so all reads and writes go through the base class. Columns come in numbered
' groups, S280 to S283, that repeat the same field shapes. String and Short columns get one
' read/write property, while each Long column also gets a read-only overload taking bolNegative,
' which the plain getter fixes to False.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_119
  Inherits DataSetBase
  Partial Public Class _740_119Row
    Inherits DataRowBase

    ''' <summary>
    ''' String column, read with GetFieldString, which takes no bolNegative flag. The column object
    ''' and the column name passed with it must refer to the same column, so when retargeting any
    ''' property here change both arguments together.
    ''' </summary>
    Public Property S280CodFis As String
      Get
        Return GetFieldString(Me(dt740_119.S280CodFisColumn), dt740_119.S280CodFisColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt740_119.S280CodFisColumn), Value, dt740_119.S280CodFisColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' The plain Long getter is the same call as the S280AmmAgev(bolNegative) overload below with
    ''' the flag fixed to False, so row.S280AmmAgev and row.S280AmmAgev(False) read identically. The
    ''' setter takes no flag, so writes follow a single SetField path whichever form is used to
    ''' read.
    ''' </summary>
    Public Property S280AmmAgev As Long
      Get
        Return GetFieldlong(Me(dt740_119.S280AmmAgevColumn), dt740_119.S280AmmAgevColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt740_119.S280AmmAgevColumn), Value, dt740_119.S280AmmAgevColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Read-only overload that forwards the caller's bolNegative unchanged to GetFieldlong. Visual
    ''' Basic tells it apart from the plain property by its argument list, so row.S280AmmAgev(True)
    ''' reads the same column and differs only in the flag handed to the helper. It has no setter;
    ''' writes go through the plain property.
    ''' </summary>
    Public ReadOnly Property S280AmmAgev(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt740_119.S280AmmAgevColumn), dt740_119.S280AmmAgevColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Same pair as S280AmmAgev: a read/write property that passes False, followed by a read-only
    ''' overload that forwards bolNegative. Both must stay bound to S280AmmUtAccColumn.
    ''' </summary>
    Public Property S280AmmUtAcc As Long
      Get
        Return GetFieldlong(Me(dt740_119.S280AmmUtAccColumn), dt740_119.S280AmmUtAccColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt740_119.S280AmmUtAccColumn), Value, dt740_119.S280AmmUtAccColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property S280AmmUtAcc(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt740_119.S280AmmUtAccColumn), dt740_119.S280AmmUtAccColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' The row only stores this value. Nothing here derives it from S280AmmAgev or S280AmmUtAcc, so
    ''' it changes only when a caller assigns it through SetField.
    ''' </summary>
    Public Property S280Differenza As Long
      Get
        Return GetFieldlong(Me(dt740_119.S280DifferenzaColumn), dt740_119.S280DifferenzaColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt740_119.S280DifferenzaColumn), Value, dt740_119.S280DifferenzaColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property S280Differenza(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt740_119.S280DifferenzaColumn), dt740_119.S280DifferenzaColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Starts the S281 group, which adds CodZFU, PerImp, Dip, ReddZFU and ReddFruito ahead of the
    ''' CodFis, AmmAgev, AmmUtAcc and Differenza shape seen in S280. S282 repeats this nine-column
    ''' layout; S283 has only the first five.
    ''' </summary>
    Public Property S281CodZFU As String
      Get
        Return GetFieldString(Me(dt740_119.S281CodZFUColumn), dt740_119.S281CodZFUColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt740_119.S281CodZFUColumn), Value, dt740_119.S281CodZFUColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Short column, read through GetFieldShort, which takes just the column and its name, so
    ''' PerImp and Dip have no bolNegative overload. Because the property is typed Short, values
    ''' outside the Short range cannot be stored through it.
    ''' </summary>
    Public Property S281PerImp As Short
      Get
        Return GetFieldShort(Me(dt740_119.S281PerImpColumn), dt740_119.S281PerImpColumn.ColumnName)
      End Get
      Set(ByVal Value As Short)
        SetField(Me(dt740_119.S281PerImpColumn), Value, dt740_119.S281PerImpColumn.ColumnName)
      End Set
    End Property

    Public Property S281Dip As Short
      Get
        Return GetFieldShort(Me(dt740_119.S281DipColumn), dt740_119.S281DipColumn.ColumnName)
      End Get
      Set(ByVal Value As Short)
        SetField(Me(dt740_119.S281DipColumn), Value, dt740_119.S281DipColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' ReddZFU and ReddFruito are separate columns with independent setters; no code in this row
    ''' links one value to the other.
    ''' </summary>
    Public Property S281ReddZFU As Long
      Get
        Return GetFieldlong(Me(dt740_119.S281ReddZFUColumn), dt740_119.S281ReddZFUColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt740_119.S281ReddZFUColumn), Value, dt740_119.S281ReddZFUColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property S281ReddZFU(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt740_119.S281ReddZFUColumn), dt740_119.S281ReddZFUColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property S281ReddFruito As Long
      Get
        Return GetFieldlong(Me(dt740_119.S281ReddFruitoColumn), dt740_119.S281ReddFruitoColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt740_119.S281ReddFruitoColumn), Value, dt740_119.S281ReddFruitoColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Overload for ReddFruito: read-only, and it varies only the bolNegative flag passed to
    ''' GetFieldlong.
    ''' </summary>
    Public ReadOnly Property S281ReddFruito(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt740_119.S281ReddFruitoColumn), dt740_119.S281ReddFruitoColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Each group keeps its own CodFis column, so S280CodFis, S281CodFis and S282CodFis are stored
    ''' separately, and setting one leaves the others as they were.
    ''' </summary>
    Public Property S281CodFis As String
      Get
        Return GetFieldString(Me(dt740_119.S281CodFisColumn), dt740_119.S281CodFisColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt740_119.S281CodFisColumn), Value, dt740_119.S281CodFisColumn.ColumnName)
      End Set
    End Property

    Public Property S281AmmAgev As Long
      Get
        Return GetFieldlong(Me(dt740_119.S281AmmAgevColumn), dt740_119.S281AmmAgevColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt740_119.S281AmmAgevColumn), Value, dt740_119.S281AmmAgevColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property S281AmmAgev(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt740_119.S281AmmAgevColumn), dt740_119.S281AmmAgevColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property S281AmmUtAcc As Long
      Get
        Return GetFieldlong(Me(dt740_119.S281AmmUtAccColumn), dt740_119.S281AmmUtAccColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt740_119.S281AmmUtAccColumn), Value, dt740_119.S281AmmUtAccColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property S281AmmUtAcc(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt740_119.S281AmmUtAccColumn), dt740_119.S281AmmUtAccColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' As in S280, this Differenza is a stored column with its own setter, not a value computed
    ''' from S281AmmAgev and S281AmmUtAcc.
    ''' </summary>
    Public Property S281Differenza As Long
      Get
        Return GetFieldlong(Me(dt740_119.S281DifferenzaColumn), dt740_119.S281DifferenzaColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt740_119.S281DifferenzaColumn), Value, dt740_119.S281DifferenzaColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property S281Differenza(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt740_119.S281DifferenzaColumn), dt740_119.S281DifferenzaColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Starts the S282 group, with the same nine columns and accessor shapes as S281, bound to the
    ''' S282 column objects of dt740_119.
    ''' </summary>
    Public Property S282CodZFU As String
      Get
        Return GetFieldString(Me(dt740_119.S282CodZFUColumn), dt740_119.S282CodZFUColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt740_119.S282CodZFUColumn), Value, dt740_119.S282CodZFUColumn.ColumnName)
      End Set
    End Property

    Public Property S282PerImp As Short
      Get
        Return GetFieldShort(Me(dt740_119.S282PerImpColumn), dt740_119.S282PerImpColumn.ColumnName)
      End Get
      Set(ByVal Value As Short)
        SetField(Me(dt740_119.S282PerImpColumn), Value, dt740_119.S282PerImpColumn.ColumnName)
      End Set
    End Property

    Public Property S282Dip As Short
      Get
        Return GetFieldShort(Me(dt740_119.S282DipColumn), dt740_119.S282DipColumn.ColumnName)
      End Get
      Set(ByVal Value As Short)
        SetField(Me(dt740_119.S282DipColumn), Value, dt740_119.S282DipColumn.ColumnName)
      End Set
    End Property

    Public Property S282ReddZFU As Long
      Get
        Return GetFieldlong(Me(dt740_119.S282ReddZFUColumn), dt740_119.S282ReddZFUColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt740_119.S282ReddZFUColumn), Value, dt740_119.S282ReddZFUColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property S282ReddZFU(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt740_119.S282ReddZFUColumn), dt740_119.S282ReddZFUColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property S282ReddFruito As Long
      Get
        Return GetFieldlong(Me(dt740_119.S282ReddFruitoColumn), dt740_119.S282ReddFruitoColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt740_119.S282ReddFruitoColumn), Value, dt740_119.S282ReddFruitoColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property S282ReddFruito(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt740_119.S282ReddFruitoColumn), dt740_119.S282ReddFruitoColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' The copy-and-rename pattern makes it easy to leave an S281 column in an S282 property. Check
    ''' that the column reference and the ColumnName argument both carry the S282 prefix.
    ''' </summary>
    Public Property S282CodFis As String
      Get
        Return GetFieldString(Me(dt740_119.S282CodFisColumn), dt740_119.S282CodFisColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt740_119.S282CodFisColumn), Value, dt740_119.S282CodFisColumn.ColumnName)
      End Set
    End Property

    Public Property S282AmmAgev As Long
      Get
        Return GetFieldlong(Me(dt740_119.S282AmmAgevColumn), dt740_119.S282AmmAgevColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt740_119.S282AmmAgevColumn), Value, dt740_119.S282AmmAgevColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property S282AmmAgev(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt740_119.S282AmmAgevColumn), dt740_119.S282AmmAgevColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property S282AmmUtAcc As Long
      Get
        Return GetFieldlong(Me(dt740_119.S282AmmUtAccColumn), dt740_119.S282AmmUtAccColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt740_119.S282AmmUtAccColumn), Value, dt740_119.S282AmmUtAccColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property S282AmmUtAcc(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt740_119.S282AmmUtAccColumn), dt740_119.S282AmmUtAccColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Last Long column of S282. The plain getter again passes False, and the overload below
    ''' forwards the caller's flag.
    ''' </summary>
    Public Property S282Differenza As Long
      Get
        Return GetFieldlong(Me(dt740_119.S282DifferenzaColumn), dt740_119.S282DifferenzaColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt740_119.S282DifferenzaColumn), Value, dt740_119.S282DifferenzaColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property S282Differenza(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt740_119.S282DifferenzaColumn), dt740_119.S282DifferenzaColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Starts the S283 group, which stops after ReddFruito and has no CodFis, AmmAgev, AmmUtAcc or
    ''' Differenza accessors on this row.
    ''' </summary>
    Public Property S283CodZFU As String
      Get
        Return GetFieldString(Me(dt740_119.S283CodZFUColumn), dt740_119.S283CodZFUColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt740_119.S283CodZFUColumn), Value, dt740_119.S283CodZFUColumn.ColumnName)
      End Set
    End Property

    Public Property S283PerImp As Short
      Get
        Return GetFieldShort(Me(dt740_119.S283PerImpColumn), dt740_119.S283PerImpColumn.ColumnName)
      End Get
      Set(ByVal Value As Short)
        SetField(Me(dt740_119.S283PerImpColumn), Value, dt740_119.S283PerImpColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Like the other Dip columns, this is a Short read and written without a flag, so it has no
    ''' overload.
    ''' </summary>
    Public Property S283Dip As Short
      Get
        Return GetFieldShort(Me(dt740_119.S283DipColumn), dt740_119.S283DipColumn.ColumnName)
      End Get
      Set(ByVal Value As Short)
        SetField(Me(dt740_119.S283DipColumn), Value, dt740_119.S283DipColumn.ColumnName)
      End Set
    End Property

    Public Property S283ReddZFU As Long
      Get
        Return GetFieldlong(Me(dt740_119.S283ReddZFUColumn), dt740_119.S283ReddZFUColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt740_119.S283ReddZFUColumn), Value, dt740_119.S283ReddZFUColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property S283ReddZFU(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt740_119.S283ReddZFUColumn), dt740_119.S283ReddZFUColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property S283ReddFruito As Long
      Get
        Return GetFieldlong(Me(dt740_119.S283ReddFruitoColumn), dt740_119.S283ReddFruitoColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt740_119.S283ReddFruitoColumn), Value, dt740_119.S283ReddFruitoColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Last accessor of the row. A new Long column would need the same pair, a plain property
    ''' passing False plus a read-only bolNegative overload, to behave like the rest of the class.
    ''' </summary>
    Public ReadOnly Property S283ReddFruito(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt740_119.S283ReddFruitoColumn), dt740_119.S283ReddFruitoColumn.ColumnName, bolNegative)
      End Get
    End Property
  End Class

End Class
