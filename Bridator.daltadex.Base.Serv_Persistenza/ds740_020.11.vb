' Typed read and write access to the fields of one row of table 740_020, in two parallel groups of
' fields prefixed R8_ and R9_. Each property looks up its column object through dt740_020. The
' getter reads the cell with the row indexer and passes both the cell value and the column name to
' a base helper for the String, Short or Long type. The setter passes the new value and the column
' name to SetField. Each Long field also has a read-only overload that takes bolNegative, and a
' few Short fields accept only a fixed list of codes. Apart from the row's own cells, no state is
' kept.
Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Data
Imports System.Data.SqlClient

Partial Public Class ds740_020
Inherits DataSetBase

  Partial Public Class _740_020Row
  Inherits DataRowBase
	'------------------------------------------------------------------
	'------------------------------------------------------------------
	Public Property R8_AzzGG() As String
	Get
    ' The getter gives GetFieldString the raw cell value and the column name. Turning that value
    ' into a String, including a DBNull cell, is left to the base helper.
    Return Me.GetFieldString(Me(Me.dt740_020.R8_AzzGGColumn), Me.dt740_020.R8_AzzGGColumn.ColumnName)
  End Get
	Set(ByVal value As String)
    ' Writes go through SetField with the column name instead of assigning Me(column) directly.
    ' This way, whatever DataRowBase does on a write applies to every field of this row in the
    ' same way.
    Me.SetField(Me(Me.dt740_020.R8_AzzGGColumn), value, Me.dt740_020.R8_AzzGGColumn.ColumnName)
	End Set
	End Property
	'------------------------------------------------------------------
	Public Property R8_GGTot() As Short
	Get
    ' Short fields use GetFieldShort. Like every getter here, it gets the cell value already read
    ' by the row indexer, not the column object.
    Return Me.GetFieldShort(Me(Me.dt740_020.R8_GGTotColumn), Me.dt740_020.R8_GGTotColumn.ColumnName)
  End Get
	Set(ByVal value As Short)
    Me.SetField(Me(Me.dt740_020.R8_GGTotColumn), value, Me.dt740_020.R8_GGTotColumn.ColumnName)
	End Set
	End Property
  '------------------------------------------------------------------
  Public Property R8_Redd() As Long
	Get
    ' The parameterless getter always passes False as the third GetFieldlong argument. A caller
    ' who needs the other setting uses the R8_Redd(bolNegative) overload, which reads the same
    ' column.
    Return Me.GetFieldlong(Me(Me.dt740_020.R8_ReddColumn), Me.dt740_020.R8_ReddColumn.ColumnName, False)
  End Get
	Set(ByVal value As Long)
    Me.SetField(Me(Me.dt740_020.R8_ReddColumn), value, Me.dt740_020.R8_ReddColumn.ColumnName)
  End Set
  End Property
  ''' <summary>
  ''' This overload can sit beside the read-write property because its parameter list differs. It
  ''' has no setter, so writes still go through the parameterless R8_Redd, and R8_Redd(False)
  ''' returns the same as R8_Redd.
  ''' </summary>
  Public ReadOnly Property R8_Redd(ByVal bolNegative As Boolean) As Long
    Get
      ' The caller's flag is passed to GetFieldlong unchanged; what it does to the result is
      ' decided there.
      Return Me.GetFieldlong(Me(Me.dt740_020.R8_ReddColumn), Me.dt740_020.R8_ReddColumn.ColumnName, bolNegative)
    End Get
  End Property
  '------------------------------------------------------------------
  Public Property R8_ReddEsteri() As Short
    Get
      ' Reads are not checked against the code list, so a stored value outside the list is
      ' returned as it is.
      Return Me.GetFieldShort(Me(Me.dt740_020.R8_ReddEsteriColumn), Me.dt740_020.R8_ReddEsteriColumn.ColumnName)
    End Get
    Set(ByVal Value As Short)
      ' The check is a substring search in the bar-separated list. For a value of 3, "3" is found
      ' and the write goes ahead; for 4, "4" is not found and the write is rejected. Every listed
      ' code is a single digit set between bars, so no two-digit or negative number can match, and
      ' only 0, 1, 2, 3, 5 and 6 pass.
      If Not "0|1|2|3|5|6".Contains(Value.ToString) Then
        ' The Italian message says the value is not allowed in the combo linked to column
        ' R8_ReddEsteri of table 740_020. MsgBox shows it as a modal box, so the setter waits
        ' until the user closes it.
        MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R8_ReddEsteri della tabella 740_020",
                              Value.ToString))
        ' Leaving here keeps the old cell value and raises no error. A caller can only see the
        ' rejection by reading the property back.
        Exit Property
      End If
      ' Only an accepted code reaches this write.
      Me.SetField(Me(Me.dt740_020.R8_ReddEsteriColumn), Value, Me.dt740_020.R8_ReddEsteriColumn.ColumnName)
    End Set
  End Property
  '------------------------------------------------------------------
  Public Property R8_Riten() As Long
  Get
    ' Same pair pattern as R8_Redd: this getter fixes the flag to False, and the overload below
    ' passes the caller's flag through.
    Return Me.GetFieldlong(Me(Me.dt740_020.R8_RitenColumn), Me.dt740_020.R8_RitenColumn.ColumnName, False)
  End Get
  Set(ByVal value As Long)
    Me.SetField(Me(Me.dt740_020.R8_RitenColumn), value, Me.dt740_020.R8_RitenColumn.ColumnName)
  End Set
  End Property
  ''' <summary>
  ''' Read-only; a value written through R8_Riten is read back here from the same column.
  ''' </summary>
  Public ReadOnly Property R8_Riten(ByVal bolNegative As Boolean) As Long
    Get
      Return Me.GetFieldlong(Me(Me.dt740_020.R8_RitenColumn), Me.dt740_020.R8_RitenColumn.ColumnName, bolNegative)
    End Get
  End Property
  '------------------------------------------------------------------
  Public Property R8_RITA() As Long
  Get
    ' Same pattern again: one column, a read-write property with the flag set to False, and a
    ' read-only overload.
    Return Me.GetFieldlong(Me(Me.dt740_020.R8_RITAColumn), Me.dt740_020.R8_RITAColumn.ColumnName, False)
  End Get
  Set(ByVal value As Long)
    Me.SetField(Me(Me.dt740_020.R8_RITAColumn), value, Me.dt740_020.R8_RITAColumn.ColumnName)
  End Set
  End Property
  ''' <summary>
  ''' R8_RITA(False) gives the same result as R8_RITA.
  ''' </summary>
  Public ReadOnly Property R8_RITA(ByVal bolNegative As Boolean) As Long
    Get
      Return Me.GetFieldlong(Me(Me.dt740_020.R8_RITAColumn), Me.dt740_020.R8_RITAColumn.ColumnName, bolNegative)
    End Get
  End Property
  '------------------------------------------------------------------
  Public Property R8_AddReg() As Long
  Get
    Return Me.GetFieldlong(Me(Me.dt740_020.R8_AddRegColumn), Me.dt740_020.R8_AddRegColumn.ColumnName, False)
  End Get
  Set(ByVal value As Long)
    Me.SetField(Me(Me.dt740_020.R8_AddRegColumn), value, Me.dt740_020.R8_AddRegColumn.ColumnName)
  End Set
  End Property
  ''' <summary>
  ''' Like every bolNegative overload in this row, it changes only the flag passed to GetFieldlong,
  ''' not the column that is read.
  ''' </summary>
  Public ReadOnly Property R8_AddReg(ByVal bolNegative As Boolean) As Long
    Get
      Return Me.GetFieldlong(Me(Me.dt740_020.R8_AddRegColumn), Me.dt740_020.R8_AddRegColumn.ColumnName, bolNegative)
    End Get
  End Property
  '------------------------------------------------------------------
  Public Property R8_Acc() As Long
  Get
    Return Me.GetFieldlong(Me(Me.dt740_020.R8_AccColumn), Me.dt740_020.R8_AccColumn.ColumnName, False)
  End Get
  Set(ByVal value As Long)
    Me.SetField(Me(Me.dt740_020.R8_AccColumn), value, Me.dt740_020.R8_AccColumn.ColumnName)
  End Set
  End Property
  ''' <summary>
  ''' The overload reads the same R8_AccColumn cell as R8_Acc.
  ''' </summary>
  Public ReadOnly Property R8_Acc(ByVal bolNegative As Boolean) As Long
    Get
      Return Me.GetFieldlong(Me(Me.dt740_020.R8_AccColumn), Me.dt740_020.R8_AccColumn.ColumnName, bolNegative)
    End Get
  End Property
  '------------------------------------------------------------------
  Public Property R8_SaldoAddCom() As Long
  Get
    Return Me.GetFieldlong(Me(Me.dt740_020.R8_SaldoAddComColumn), Me.dt740_020.R8_SaldoAddComColumn.ColumnName, False)
  End Get
  Set(ByVal value As Long)
    Me.SetField(Me(Me.dt740_020.R8_SaldoAddComColumn), value, Me.dt740_020.R8_SaldoAddComColumn.ColumnName)
  End Set
  End Property
  ''' <summary>
  ''' Read-only view of the same R8_SaldoAddCom cell, with the caller's flag passed through.
  ''' </summary>
  Public ReadOnly Property R8_SaldoAddCom(ByVal bolNegative As Boolean) As Long
    Get
      Return Me.GetFieldlong(Me(Me.dt740_020.R8_SaldoAddComColumn), Me.dt740_020.R8_SaldoAddComColumn.ColumnName, bolNegative)
    End Get
  End Property
  '------------------------------------------------------------------
  Public Property R8_AccCor() As Long
  Get
    Return Me.GetFieldlong(Me(Me.dt740_020.R8_AccCorColumn), Me.dt740_020.R8_AccCorColumn.ColumnName, False)
  End Get
  Set(ByVal value As Long)
    Me.SetField(Me(Me.dt740_020.R8_AccCorColumn), value, Me.dt740_020.R8_AccCorColumn.ColumnName)
  End Set
  End Property
  ''' <summary>
  ''' The overload reads the same R8_AccCor cell; only the flag differs.
  ''' </summary>
  Public ReadOnly Property R8_AccCor(ByVal bolNegative As Boolean) As Long
    Get
      Return Me.GetFieldlong(Me(Me.dt740_020.R8_AccCorColumn), Me.dt740_020.R8_AccCorColumn.ColumnName, bolNegative)
    End Get
  End Property
  '------------------------------------------------------------------
  Public Property R8_CodTra390() As Short
  Get
    ' As with R8_ReddEsteri, the getter returns whatever is stored, without checking it against
    ' the allowed codes.
    Return Me.GetFieldShort(Me(Me.dt740_020.R8_CodTra390Column), Me.dt740_020.R8_CodTra390Column.ColumnName)
  End Get
  Set(ByVal Value As Short)
    ' Only 0, 1 and 2 are accepted. For example, 3 gives "3", which is not in "0|1|2", so the
    ' message is shown and nothing is written.
    If Not "0|1|2".Contains(Value.ToString) Then
      MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R8_CodTra390 della tabella 740_020",
                            Value.ToString))
      Exit Property
    End If
    ' Reached only for 0, 1 or 2.
    Me.SetField(Me(Me.dt740_020.R8_CodTra390Column), Value, Me.dt740_020.R8_CodTra390Column.ColumnName)
  End Set
  End Property
  '------------------------------------------------------------------
  Public Property R8_Tra391() As Long
  Get
    Return Me.GetFieldlong(Me(Me.dt740_020.R8_Tra391Column), Me.dt740_020.R8_Tra391Column.ColumnName, False)
  End Get
  Set(ByVal value As Long)
    Me.SetField(Me(Me.dt740_020.R8_Tra391Column), value, Me.dt740_020.R8_Tra391Column.ColumnName)
  End Set
  End Property
  ''' <summary>
  ''' Read-only overload that reads the same R8_Tra391 cell.
  ''' </summary>
  Public ReadOnly Property R8_Tra391(ByVal bolNegative As Boolean) As Long
    Get
      Return Me.GetFieldlong(Me(Me.dt740_020.R8_Tra391Column), Me.dt740_020.R8_Tra391Column.ColumnName, bolNegative)
    End Get
  End Property
  '------------------------------------------------------------------
  Public Property R8_QuoReddEse() As Long
  Get
    Return Me.GetFieldlong(Me(Me.dt740_020.R8_QuoReddEseColumn), Me.dt740_020.R8_QuoReddEseColumn.ColumnName, False)
  End Get
  Set(ByVal value As Long)
    Me.SetField(Me(Me.dt740_020.R8_QuoReddEseColumn), value, Me.dt740_020.R8_QuoReddEseColumn.ColumnName)
  End Set
  End Property
  Public ReadOnly Property R8_QuoReddEse(ByVal bolNegative As Boolean) As Long
    Get
      Return Me.GetFieldlong(Me(Me.dt740_020.R8_QuoReddEseColumn), Me.dt740_020.R8_QuoReddEseColumn.ColumnName, bolNegative)
    End Get
  End Property
  '------------------------------------------------------------------
  Public Property R8_Ese463() As Long
  Get
    Return Me.GetFieldlong(Me(Me.dt740_020.R8_Ese463Column), Me.dt740_020.R8_Ese463Column.ColumnName, False)
  End Get
  Set(ByVal value As Long)
    Me.SetField(Me(Me.dt740_020.R8_Ese463Column), value, Me.dt740_020.R8_Ese463Column.ColumnName)
  End Set
  End Property
  ''' <summary>
  ''' Same column as R8_Ese463, read with the flag the caller chooses.
  ''' </summary>
  Public ReadOnly Property R8_Ese463(ByVal bolNegative As Boolean) As Long
    Get
      Return Me.GetFieldlong(Me(Me.dt740_020.R8_Ese463Column), Me.dt740_020.R8_Ese463Column.ColumnName, bolNegative)
    End Get
  End Property
  '------------------------------------------------------------------
  Public Property R8_RedLav721() As Long
  Get
    Return Me.GetFieldlong(Me(Me.dt740_020.R8_RedLav721Column), Me.dt740_020.R8_RedLav721Column.ColumnName, False)
  End Get
  Set(ByVal value As Long)
    Me.SetField(Me(Me.dt740_020.R8_RedLav721Column), value, Me.dt740_020.R8_RedLav721Column.ColumnName)
  End Set
  End Property
  Public ReadOnly Property R8_RedLav721(ByVal bolNegative As Boolean) As Long
    Get
      Return Me.GetFieldlong(Me(Me.dt740_020.R8_RedLav721Column), Me.dt740_020.R8_RedLav721Column.ColumnName, bolNegative)
    End Get
  End Property
  '------------------------------------------------------------------
  Public Property R8_Bonus723() As Long
  Get
    Return Me.GetFieldlong(Me(Me.dt740_020.R8_Bonus723Column), Me.dt740_020.R8_Bonus723Column.ColumnName, False)
  End Get
  Set(ByVal value As Long)
    Me.SetField(Me(Me.dt740_020.R8_Bonus723Column), value, Me.dt740_020.R8_Bonus723Column.ColumnName)
  End Set
  End Property
  ''' <summary>
  ''' Read-only overload that reads the same R8_Bonus723 cell.
  ''' </summary>
  Public ReadOnly Property R8_Bonus723(ByVal bolNegative As Boolean) As Long
    Get
      Return Me.GetFieldlong(Me(Me.dt740_020.R8_Bonus723Column), Me.dt740_020.R8_Bonus723Column.ColumnName, bolNegative)
    End Get
  End Property
	'------------------------------------------------------------------
	Public Property R8_GGBonus726() As Short
	Get
    ' Unlike the coded Short fields, R8_GGBonus726 has no list check, so its setter stores any
    ' Short.
    Return Me.GetFieldShort(Me(Me.dt740_020.R8_GGBonus726Column), Me.dt740_020.R8_GGBonus726Column.ColumnName)
  End Get
	Set(ByVal value As Short)
    Me.SetField(Me(Me.dt740_020.R8_GGBonus726Column), value, Me.dt740_020.R8_GGBonus726Column.ColumnName)
	End Set
	End Property
	'------------------------------------------------------------------
	Public Property R8_DaCU() As String
	Get
    ' A String field with no value check; the new value goes straight to SetField.
    Return Me.GetFieldString(Me(Me.dt740_020.R8_DaCUColumn), Me.dt740_020.R8_DaCUColumn.ColumnName)
  End Get
	Set(ByVal value As String)
    Me.SetField(Me(Me.dt740_020.R8_DaCUColumn), value, Me.dt740_020.R8_DaCUColumn.ColumnName)
	End Set
	End Property
	'------------------------------------------------------------------
	Public Property R9_CodPen() As Short
	Get
    Return Me.GetFieldShort(Me(Me.dt740_020.R9_CodPenColumn), Me.dt740_020.R9_CodPenColumn.ColumnName)
  End Get
	Set(ByVal Value As Short)
    ' The accepted codes are 0, 1, 2, 3, 4, 7, 8 and 9; 5 and 6 are left out. For example, 5 gives
    ' "5", which is not found, so the message is shown and the old value stays.
    If Not "0|1|2|3|4|7|8|9".Contains(Value.ToString) Then
      MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R9_CodPen della tabella 740_020",
                            Value.ToString))
      Exit Property
    End If
    Me.SetField(Me(Me.dt740_020.R9_CodPenColumn), Value, Me.dt740_020.R9_CodPenColumn.ColumnName)
	End Set
	End Property
	'------------------------------------------------------------------
	Public Property R9_TfrAssente() As Short
	Get
    Return Me.GetFieldShort(Me(Me.dt740_020.R9_TfrAssenteColumn), Me.dt740_020.R9_TfrAssenteColumn.ColumnName)
  End Get
	Set(ByVal Value As Short)
    ' Same list as R8_CodTra390: 0, 1 and 2 only. Any other value shows the message and leaves the
    ' cell unchanged.
    If Not "0|1|2".Contains(Value.ToString) Then
      MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R9_TfrAssente della tabella 740_020",
                            Value.ToString))
      Exit Property
    End If
    Me.SetField(Me(Me.dt740_020.R9_TfrAssenteColumn), Value, Me.dt740_020.R9_TfrAssenteColumn.ColumnName)
	End Set
	End Property
	'------------------------------------------------------------------
	Public Property R9_AzzGG() As String
	Get
    ' The R9_ fields repeat the layout of the R8_ group, each reading its own R9_ column through
    ' dt740_020.
    Return Me.GetFieldString(Me(Me.dt740_020.R9_AzzGGColumn), Me.dt740_020.R9_AzzGGColumn.ColumnName)
  End Get
	Set(ByVal value As String)
    Me.SetField(Me(Me.dt740_020.R9_AzzGGColumn), value, Me.dt740_020.R9_AzzGGColumn.ColumnName)
	End Set
	End Property
	'------------------------------------------------------------------
	Public Property R9_GGTot() As Short
	Get
    Return Me.GetFieldShort(Me(Me.dt740_020.R9_GGTotColumn), Me.dt740_020.R9_GGTotColumn.ColumnName)
  End Get
	Set(ByVal value As Short)
    Me.SetField(Me(Me.dt740_020.R9_GGTotColumn), value, Me.dt740_020.R9_GGTotColumn.ColumnName)
	End Set
	End Property
  '------------------------------------------------------------------
  Public Property R9_Redd() As Long
	Get
    ' The getter uses the flag False, as R8_Redd does.
    Return Me.GetFieldlong(Me(Me.dt740_020.R9_ReddColumn), Me.dt740_020.R9_ReddColumn.ColumnName, False)
  End Get
	Set(ByVal value As Long)
    Me.SetField(Me(Me.dt740_020.R9_ReddColumn), value, Me.dt740_020.R9_ReddColumn.ColumnName)
  End Set
  End Property
  Public ReadOnly Property R9_Redd(ByVal bolNegative As Boolean) As Long
    Get
      Return Me.GetFieldlong(Me(Me.dt740_020.R9_ReddColumn), Me.dt740_020.R9_ReddColumn.ColumnName, bolNegative)
    End Get
  End Property
  '------------------------------------------------------------------
  Public Property R9_ReddEsteri() As Short
    Get
      Return Me.GetFieldShort(Me(Me.dt740_020.R9_ReddEsteriColumn), Me.dt740_020.R9_ReddEsteriColumn.ColumnName)
    End Get
    Set(ByVal Value As Short)
      ' Same six codes as R8_ReddEsteri. The two setters check separately, so a change to one list
      ' does not carry over to the other.
      If Not "0|1|2|3|5|6".Contains(Value.ToString) Then
        MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R9_ReddEsteri della tabella 740_020",
                              Value.ToString))
        Exit Property
      End If
      Me.SetField(Me(Me.dt740_020.R9_ReddEsteriColumn), Value, Me.dt740_020.R9_ReddEsteriColumn.ColumnName)
    End Set
  End Property
  '------------------------------------------------------------------
  Public Property R9_Riten() As Long
  Get
    ' The pair pattern again: the flag is fixed to False here and passed through by the overload
    ' below.
    Return Me.GetFieldlong(Me(Me.dt740_020.R9_RitenColumn), Me.dt740_020.R9_RitenColumn.ColumnName, False)
  End Get
  Set(ByVal value As Long)
    Me.SetField(Me(Me.dt740_020.R9_RitenColumn), value, Me.dt740_020.R9_RitenColumn.ColumnName)
  End Set
  End Property
  Public ReadOnly Property R9_Riten(ByVal bolNegative As Boolean) As Long
    Get
      ' Read-only overload that reads the same R9_Riten cell with the caller's flag.
      Return Me.GetFieldlong(Me(Me.dt740_020.R9_RitenColumn), Me.dt740_020.R9_RitenColumn.ColumnName, bolNegative)
    End Get
  End Property
  '------------------------------------------------------------------
  End Class
  '------------------------------------------------------------------
End Class
