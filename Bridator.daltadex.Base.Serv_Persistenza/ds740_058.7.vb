' Adds strongly typed Long accessors to the row class _740_058Row of the typed dataset ds740_058,
' each bound to one column object held by dt740_058. The columns run from LM40c5_Calc through
' LM40c16_Man: c5 has only a _Calc column, c16 only a _Man column, and c6 through c15 each have
' both. Every plain getter calls the base-class helper GetFieldlong with its flag fixed at False,
' and every setter calls SetField. Each column also has a read-only overload taking bolNegative,
' which passes the caller's flag to the same helper. No state is kept here, so every read and
' write goes straight to the underlying row.
Partial Public Class ds740_058
  Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
  Partial Public Class _740_058Row
    Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

    ''' <summary>
    ''' Exposes LM40c5_Calc as a 64-bit Long. It is the only c5 accessor in the class, because no
    ''' LM40c5_Man column is referenced here.
    ''' </summary>
    Public Property LM40c5_Calc() As Long
      Get
        ' Me(column) supplies the row's current cell for that column, and the column's name is
        ' passed with it. The flag is fixed at False, so this getter never takes the bolNegative
        ' path.
        Return GetFieldlong(Me(dt740_058.LM40c5_CalcColumn), dt740_058.LM40c5_CalcColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        ' SetField receives the current cell value first, then the new Long, then the column name.
        ' This setter does no range or sign check of its own, so any conversion or validation is
        ' left to the base class.
        SetField(Me(dt740_058.LM40c5_CalcColumn), Value, dt740_058.LM40c5_CalcColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' Legge il valore eliminando il segno negativo se >=0
    ''' </summary>
    Public ReadOnly Property LM40c5_Calc(ByVal bolNegative As Boolean) As Long
      Get
        ' This overload is chosen by supplying an argument, as in row.LM40c5_Calc(True). The flag
        ' reaches GetFieldlong unchanged, so row.LM40c5_Calc(False) makes exactly the same call as
        ' the parameterless getter.
        Return GetFieldlong(Me(dt740_058.LM40c5_CalcColumn), dt740_058.LM40c5_CalcColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' This is the first _Man column. From here through c15, each number has a _Man and a _Calc
    ''' column stored separately, and nothing in this class copies a value from one to the other.
    ''' </summary>
    Public Property LM40c6_Man() As Long
      Get
        ' The column object from dt740_058 is both the indexer key and the source of the name. The
        ' name is read at run time, so a renamed column in the table definition needs no change
        ' here.
        Return GetFieldlong(Me(dt740_058.LM40c6_ManColumn), dt740_058.LM40c6_ManColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        ' Only LM40c6_Man is written. Its _Calc sibling keeps whatever value it already held.
        SetField(Me(dt740_058.LM40c6_ManColumn), Value, dt740_058.LM40c6_ManColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' Legge il valore eliminando il segno negativo se >=0
    ''' </summary>
    Public ReadOnly Property LM40c6_Man(ByVal bolNegative As Boolean) As Long
      Get
        ' VB allows this read-only overload beside the read/write property of the same name
        ' because the parameter lists differ. It has no setter, so writes must use the
        ' parameterless form.
        Return GetFieldlong(Me(dt740_058.LM40c6_ManColumn), dt740_058.LM40c6_ManColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' This has the same layout as LM40c6_Man, but it is bound to LM40c6_CalcColumn. Confusing the
    ''' two column objects would silently read or write the sibling value.
    ''' </summary>
    Public Property LM40c6_Calc() As Long
      Get
        Return GetFieldlong(Me(dt740_058.LM40c6_CalcColumn), dt740_058.LM40c6_CalcColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt740_058.LM40c6_CalcColumn), Value, dt740_058.LM40c6_CalcColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' Legge il valore eliminando il segno negativo se >=0
    ''' </summary>
    Public ReadOnly Property LM40c6_Calc(ByVal bolNegative As Boolean) As Long
      Get
        ' True and False change only the third argument of GetFieldlong. The cell and the name
        ' passed are identical to those in the parameterless getter above.
        Return GetFieldlong(Me(dt740_058.LM40c6_CalcColumn), dt740_058.LM40c6_CalcColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' When adding a column, copy all three pieces: the getter, the setter and the flagged
    ''' overload. Then change every column reference in them, since each member names the column
    ''' twice.
    ''' </summary>
    Public Property LM40c7_Man() As Long
      Get
        Return GetFieldlong(Me(dt740_058.LM40c7_ManColumn), dt740_058.LM40c7_ManColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        ' The indexer argument and the ColumnName source must be the same column. Otherwise
        ' SetField would get one column's current value with another column's name.
        SetField(Me(dt740_058.LM40c7_ManColumn), Value, dt740_058.LM40c7_ManColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' Legge il valore eliminando il segno negativo se >=0
    ''' </summary>
    Public ReadOnly Property LM40c7_Man(ByVal bolNegative As Boolean) As Long
      Get
        ' Callers choose per read whether to pass the flag. The stored value is the same whichever
        ' overload reads it, because neither getter writes anything back.
        Return GetFieldlong(Me(dt740_058.LM40c7_ManColumn), dt740_058.LM40c7_ManColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property LM40c7_Calc() As Long
      Get
        ' This reads through the same helper as every other plain getter, so a change to
        ' GetFieldlong's False behavior affects all these columns together.
        Return GetFieldlong(Me(dt740_058.LM40c7_CalcColumn), dt740_058.LM40c7_CalcColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        ' The value is a Long, so a caller holding an Integer is widened without loss. A Decimal
        ' or Double needs an explicit conversion under Option Strict.
        SetField(Me(dt740_058.LM40c7_CalcColumn), Value, dt740_058.LM40c7_CalcColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' Legge il valore eliminando il segno negativo se >=0
    ''' </summary>
    Public ReadOnly Property LM40c7_Calc(ByVal bolNegative As Boolean) As Long
      Get
        ' This flagged read of LM40c7_Calc is independent of LM40c7_Man(bolNegative). Each pair is
        ' evaluated on its own column.
        Return GetFieldlong(Me(dt740_058.LM40c7_CalcColumn), dt740_058.LM40c7_CalcColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property LM40c8_Man() As Long
      Get
        Return GetFieldlong(Me(dt740_058.LM40c8_ManColumn), dt740_058.LM40c8_ManColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        ' SetField is reached even when Value equals the current cell, because this setter does no
        ' comparison before the call.
        SetField(Me(dt740_058.LM40c8_ManColumn), Value, dt740_058.LM40c8_ManColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' Legge il valore eliminando il segno negativo se >=0
    ''' </summary>
    Public ReadOnly Property LM40c8_Man(ByVal bolNegative As Boolean) As Long
      Get
        ' The result is typed Long, so callers need no cast from the object held in the row.
        Return GetFieldlong(Me(dt740_058.LM40c8_ManColumn), dt740_058.LM40c8_ManColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property LM40c8_Calc() As Long
      Get
        Return GetFieldlong(Me(dt740_058.LM40c8_CalcColumn), dt740_058.LM40c8_CalcColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        ' Writes go only to LM40c8_CalcColumn. A caller filling a whole row must set each column
        ' separately.
        SetField(Me(dt740_058.LM40c8_CalcColumn), Value, dt740_058.LM40c8_CalcColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' Legge il valore eliminando il segno negativo se >=0
    ''' </summary>
    Public ReadOnly Property LM40c8_Calc(ByVal bolNegative As Boolean) As Long
      Get
        ' The overload for LM40c8_Calc follows the fixed pattern: the same column twice and the
        ' caller's flag as the third argument.
        Return GetFieldlong(Me(dt740_058.LM40c8_CalcColumn), dt740_058.LM40c8_CalcColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property LM40c9_Man() As Long
      Get
        Return GetFieldlong(Me(dt740_058.LM40c9_ManColumn), dt740_058.LM40c9_ManColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        ' The c9 setters are as direct as the earlier ones. No derived column is recomputed here
        ' when LM40c9_Man changes.
        SetField(Me(dt740_058.LM40c9_ManColumn), Value, dt740_058.LM40c9_ManColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' Legge il valore eliminando il segno negativo se >=0
    ''' </summary>
    Public ReadOnly Property LM40c9_Man(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt740_058.LM40c9_ManColumn), dt740_058.LM40c9_ManColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property LM40c9_Calc() As Long
      Get
        ' Repeated reads call GetFieldlong each time, since no value is cached in the row class.
        Return GetFieldlong(Me(dt740_058.LM40c9_CalcColumn), dt740_058.LM40c9_CalcColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt740_058.LM40c9_CalcColumn), Value, dt740_058.LM40c9_CalcColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' Legge il valore eliminando il segno negativo se >=0
    ''' </summary>
    Public ReadOnly Property LM40c9_Calc(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt740_058.LM40c9_CalcColumn), dt740_058.LM40c9_CalcColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property LM40c10_Man() As Long
      Get
        Return GetFieldlong(Me(dt740_058.LM40c10_ManColumn), dt740_058.LM40c10_ManColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        ' For c10 the member names keep the same numbering, so code that builds names from the
        ' item number must account for the two-digit suffix.
        SetField(Me(dt740_058.LM40c10_ManColumn), Value, dt740_058.LM40c10_ManColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' Legge il valore eliminando il segno negativo se >=0
    ''' </summary>
    Public ReadOnly Property LM40c10_Man(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt740_058.LM40c10_ManColumn), dt740_058.LM40c10_ManColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property LM40c10_Calc() As Long
      Get
        Return GetFieldlong(Me(dt740_058.LM40c10_CalcColumn), dt740_058.LM40c10_CalcColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt740_058.LM40c10_CalcColumn), Value, dt740_058.LM40c10_CalcColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' Legge il valore eliminando il segno negativo se >=0
    ''' </summary>
    Public ReadOnly Property LM40c10_Calc(ByVal bolNegative As Boolean) As Long
      Get
        ' This flagged getter for LM40c10_Calc forwards bolNegative exactly as the c5 through c9
        ' versions do.
        Return GetFieldlong(Me(dt740_058.LM40c10_CalcColumn), dt740_058.LM40c10_CalcColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property LM40c11_Man() As Long
      Get
        Return GetFieldlong(Me(dt740_058.LM40c11_ManColumn), dt740_058.LM40c11_ManColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt740_058.LM40c11_ManColumn), Value, dt740_058.LM40c11_ManColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' Legge il valore eliminando il segno negativo se >=0
    ''' </summary>
    Public ReadOnly Property LM40c11_Man(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt740_058.LM40c11_ManColumn), dt740_058.LM40c11_ManColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property LM40c11_Calc() As Long
      Get
        Return GetFieldlong(Me(dt740_058.LM40c11_CalcColumn), dt740_058.LM40c11_CalcColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        ' LM40c11_Calc is written through SetField with its own column's name, which keeps the
        ' base class's handling tied to the right column.
        SetField(Me(dt740_058.LM40c11_CalcColumn), Value, dt740_058.LM40c11_CalcColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' Legge il valore eliminando il segno negativo se >=0
    ''' </summary>
    Public ReadOnly Property LM40c11_Calc(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt740_058.LM40c11_CalcColumn), dt740_058.LM40c11_CalcColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property LM40c12_Man() As Long
      Get
        Return GetFieldlong(Me(dt740_058.LM40c12_ManColumn), dt740_058.LM40c12_ManColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt740_058.LM40c12_ManColumn), Value, dt740_058.LM40c12_ManColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' Legge il valore eliminando il segno negativo se >=0
    ''' </summary>
    Public ReadOnly Property LM40c12_Man(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt740_058.LM40c12_ManColumn), dt740_058.LM40c12_ManColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property LM40c12_Calc() As Long
      Get
        Return GetFieldlong(Me(dt740_058.LM40c12_CalcColumn), dt740_058.LM40c12_CalcColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt740_058.LM40c12_CalcColumn), Value, dt740_058.LM40c12_CalcColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' Legge il valore eliminando il segno negativo se >=0
    ''' </summary>
    Public ReadOnly Property LM40c12_Calc(ByVal bolNegative As Boolean) As Long
      Get
        ' LM40c12_Calc(bolNegative) leaves the row untouched. It only reads, like every flagged
        ' overload in this class.
        Return GetFieldlong(Me(dt740_058.LM40c12_CalcColumn), dt740_058.LM40c12_CalcColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property LM40c13_Man() As Long
      Get
        Return GetFieldlong(Me(dt740_058.LM40c13_ManColumn), dt740_058.LM40c13_ManColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt740_058.LM40c13_ManColumn), Value, dt740_058.LM40c13_ManColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' Legge il valore eliminando il segno negativo se >=0
    ''' </summary>
    Public ReadOnly Property LM40c13_Man(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt740_058.LM40c13_ManColumn), dt740_058.LM40c13_ManColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property LM40c13_Calc() As Long
      Get
        Return GetFieldlong(Me(dt740_058.LM40c13_CalcColumn), dt740_058.LM40c13_CalcColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt740_058.LM40c13_CalcColumn), Value, dt740_058.LM40c13_CalcColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' Legge il valore eliminando il segno negativo se >=0
    ''' </summary>
    Public ReadOnly Property LM40c13_Calc(ByVal bolNegative As Boolean) As Long
      Get
        ' The c13 flagged read has the same arguments as the plain one except for the
        ' caller-supplied flag.
        Return GetFieldlong(Me(dt740_058.LM40c13_CalcColumn), dt740_058.LM40c13_CalcColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property LM40c14_Man() As Long
      Get
        Return GetFieldlong(Me(dt740_058.LM40c14_ManColumn), dt740_058.LM40c14_ManColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt740_058.LM40c14_ManColumn), Value, dt740_058.LM40c14_ManColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' Legge il valore eliminando il segno negativo se >=0
    ''' </summary>
    Public ReadOnly Property LM40c14_Man(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt740_058.LM40c14_ManColumn), dt740_058.LM40c14_ManColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property LM40c14_Calc() As Long
      Get
        Return GetFieldlong(Me(dt740_058.LM40c14_CalcColumn), dt740_058.LM40c14_CalcColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt740_058.LM40c14_CalcColumn), Value, dt740_058.LM40c14_CalcColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' Legge il valore eliminando il segno negativo se >=0
    ''' </summary>
    Public ReadOnly Property LM40c14_Calc(ByVal bolNegative As Boolean) As Long
      Get
        ' Reading LM40c14_Calc with either flag value goes to the same stored cell.
        Return GetFieldlong(Me(dt740_058.LM40c14_CalcColumn), dt740_058.LM40c14_CalcColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property LM40c15_Man() As Long
      Get
        Return GetFieldlong(Me(dt740_058.LM40c15_ManColumn), dt740_058.LM40c15_ManColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt740_058.LM40c15_ManColumn), Value, dt740_058.LM40c15_ManColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' Legge il valore eliminando il segno negativo se >=0
    ''' </summary>
    Public ReadOnly Property LM40c15_Man(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt740_058.LM40c15_ManColumn), dt740_058.LM40c15_ManColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property LM40c15_Calc() As Long
      Get
        Return GetFieldlong(Me(dt740_058.LM40c15_CalcColumn), dt740_058.LM40c15_CalcColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        ' LM40c15_Calc is the last _Calc column. No LM40c16_Calc accessor exists in this class.
        SetField(Me(dt740_058.LM40c15_CalcColumn), Value, dt740_058.LM40c15_CalcColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' Legge il valore eliminando il segno negativo se >=0
    ''' </summary>
    Public ReadOnly Property LM40c15_Calc(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt740_058.LM40c15_CalcColumn), dt740_058.LM40c15_CalcColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' LM40c16_Man is the final column exposed, and it has no _Calc partner here. Adding one would
    ''' follow the LM40c15_Calc pattern.
    ''' </summary>
    Public Property LM40c16_Man() As Long
      Get
        Return GetFieldlong(Me(dt740_058.LM40c16_ManColumn), dt740_058.LM40c16_ManColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt740_058.LM40c16_ManColumn), Value, dt740_058.LM40c16_ManColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' Legge il valore eliminando il segno negativo se >=0
    ''' </summary>
    Public ReadOnly Property LM40c16_Man(ByVal bolNegative As Boolean) As Long
      Get
        ' This closes the set. It is the only flagged overload for c16, and it forwards
        ' bolNegative to GetFieldlong like all the others.
        Return GetFieldlong(Me(dt740_058.LM40c16_ManColumn), dt740_058.LM40c16_ManColumn.ColumnName, bolNegative)
      End Get
    End Property

  End Class

End Class
