' Typed accessors for one row of the 740_609 table: each property reads or writes one column of
' the current row, locating it through the row's dt740_609 table and handing the work to the base
' row helpers GetFieldlong, GetFieldShort, GetFieldDec and SetField. Most Long and Decimal columns
' come as a pair: a read-write property that gives the getter helper False as its last argument,
' and a read-only overload that passes the caller's bolNegative instead. The three P26Cod_n
' setters alone check their input against a fixed list of codes, showing a message box and leaving
' the cell unchanged on a miss. Properties share no state beyond the row, so they can be called in
' any order. Option Strict Off permits implicit narrowing and late-bound conversions when these
' members pass Object cell values and numbers to the helpers.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_609
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

  Partial Public Class _740_609Row
    Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

    ''' <summary>
    ''' P22C_3 is a Long, which is 64-bit in VB; because this getter passes False, reading P22C_3
    ''' makes the same helper call as P22C_3(False).
    ''' </summary>
    Public Property P22C_3() As Long
      Get
        ' Me(column) yields the raw cell as Object, and the column name goes with it, so the
        ' helper receives both the value and the name of the column it came from.
        Return GetFieldlong(Me(Me.dt740_609.P22C_3Column), Me.dt740_609.P22C_3Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        ' Writes go through SetField rather than assigning Me(column) directly, so any handling
        ' the base class applies on a write is used for every column here.
        SetField(Me(Me.dt740_609.P22C_3Column), Value, Me.dt740_609.P22C_3Column.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' VB lets a parameterized property share its name with the parameterless one, so both P22C_3
    ''' and P22C_3(True) are valid reads, but only the parameterless form can be assigned.
    ''' </summary>
    Public ReadOnly Property P22C_3(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(Me.dt740_609.P22C_3Column), Me.dt740_609.P22C_3Column.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' GetFieldShort takes no flag, so this Short column has no bolNegative overload, unlike
    ''' NumIns_P24 further down, which is a Long and has one.
    ''' </summary>
    Public Property NumIns_P22() As Short
      Get
        Return GetFieldShort(Me(Me.dt740_609.NumIns_P22Column), Me.dt740_609.NumIns_P22Column.ColumnName)
      End Get
      Set(ByVal Value As Short)
        SetField(Me(Me.dt740_609.NumIns_P22Column), Value, Me.dt740_609.NumIns_P22Column.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' No range check is applied, so any Short from -32768 to 32767 reaches SetField; the same
    ''' holds for P23CalcContrLav and P23RipY.
    ''' </summary>
    Public Property P23CalcLav() As Short
      Get
        Return GetFieldShort(Me(Me.dt740_609.P23CalcLavColumn), Me.dt740_609.P23CalcLavColumn.ColumnName)
      End Get
      Set(ByVal Value As Short)
        SetField(Me(Me.dt740_609.P23CalcLavColumn), Value, Me.dt740_609.P23CalcLavColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Decimal columns follow the same flag convention as the Long ones: False in this getter, the
    ''' caller's value in the overload below.
    ''' </summary>
    Public Property P23TotContrVers() As Decimal
      Get
        Return GetFieldDec(Me(Me.dt740_609.P23TotContrVersColumn), Me.dt740_609.P23TotContrVersColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        SetField(Me(Me.dt740_609.P23TotContrVersColumn), Value, Me.dt740_609.P23TotContrVersColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property P23TotContrVers(ByVal bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(Me.dt740_609.P23TotContrVersColumn), Me.dt740_609.P23TotContrVersColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Stored in its own column; setting it does not change P23ContrLav or any other field.
    ''' </summary>
    Public Property P23CalcContrLav() As Short
      Get
        Return GetFieldShort(Me(Me.dt740_609.P23CalcContrLavColumn), Me.dt740_609.P23CalcContrLavColumn.ColumnName)
      End Get
      Set(ByVal Value As Short)
        SetField(Me(Me.dt740_609.P23CalcContrLavColumn), Value, Me.dt740_609.P23CalcContrLavColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' P23ContrLav is a Decimal, so fractional amounts are kept, while the Short columns around it
    ''' accept only whole numbers.
    ''' </summary>
    Public Property P23ContrLav() As Decimal
      Get
        Return GetFieldDec(Me(Me.dt740_609.P23ContrLavColumn), Me.dt740_609.P23ContrLavColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        SetField(Me(Me.dt740_609.P23ContrLavColumn), Value, Me.dt740_609.P23ContrLavColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property P23ContrLav(ByVal bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(Me.dt740_609.P23ContrLavColumn), Me.dt740_609.P23ContrLavColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' As a Short read through GetFieldShort, P23RipY has no flagged overload.
    ''' </summary>
    Public Property P23RipY() As Short
      Get
        Return GetFieldShort(Me(Me.dt740_609.P23RipYColumn), Me.dt740_609.P23RipYColumn.ColumnName)
      End Get
      Set(ByVal Value As Short)
        SetField(Me(Me.dt740_609.P23RipYColumn), Value, Me.dt740_609.P23RipYColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' P23Dic and P23Spe are separate Long columns; writing one leaves the other untouched.
    ''' </summary>
    Public Property P23Dic() As Long
      Get
        Return GetFieldlong(Me(Me.dt740_609.P23DicColumn), Me.dt740_609.P23DicColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(Me.dt740_609.P23DicColumn), Value, Me.dt740_609.P23DicColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property P23Dic(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(Me.dt740_609.P23DicColumn), Me.dt740_609.P23DicColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property P23Spe() As Long
      Get
        Return GetFieldlong(Me(Me.dt740_609.P23SpeColumn), Me.dt740_609.P23SpeColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(Me.dt740_609.P23SpeColumn), Value, Me.dt740_609.P23SpeColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property P23Spe(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(Me.dt740_609.P23SpeColumn), Me.dt740_609.P23SpeColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' P24 and P24(False) make the identical GetFieldlong call on the same column.
    ''' </summary>
    Public Property P24() As Long
      Get
        Return GetFieldlong(Me(Me.dt740_609.P24Column), Me.dt740_609.P24Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(Me.dt740_609.P24Column), Value, Me.dt740_609.P24Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property P24(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(Me.dt740_609.P24Column), Me.dt740_609.P24Column.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Unlike NumIns_P22, this counter is a Long, so values beyond the Short range are accepted and
    ''' a bolNegative read is also offered.
    ''' </summary>
    Public Property NumIns_P24() As Long
      Get
        Return GetFieldlong(Me(Me.dt740_609.NumIns_P24Column), Me.dt740_609.NumIns_P24Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(Me.dt740_609.NumIns_P24Column), Value, Me.dt740_609.NumIns_P24Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property NumIns_P24(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(Me.dt740_609.NumIns_P24Column), Me.dt740_609.NumIns_P24Column.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' P25 follows the same pairing as P24: a read-write form with the flag fixed at False and a
    ''' read-only form taking it from the caller.
    ''' </summary>
    Public Property P25() As Long
      Get
        Return GetFieldlong(Me(Me.dt740_609.P25Column), Me.dt740_609.P25Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(Me.dt740_609.P25Column), Value, Me.dt740_609.P25Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property P25(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(Me.dt740_609.P25Column), Me.dt740_609.P25Column.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' P26Cod_1 heads the first of three groups of columns (Cod, c1, Dic, Spe with suffixes _1, _2,
    ''' _3); each property writes only its own column, so a code and its amounts can be changed
    ''' independently.
    ''' </summary>
    Public Property P26Cod_1() As Short
      Get
        Return GetFieldShort(Me(Me.dt740_609.P26Cod_1Column), Me.dt740_609.P26Cod_1Column.ColumnName)
      End Get
      Set(ByVal Value As Short)
        ' The value is wrapped in pipes before the search so that only whole entries match: 12
        ' becomes "|12|" and is found, while 1 becomes "|1|" and is not, even though the digit 1
        ' occurs inside 12, 13 and 21; a negative such as -6 becomes "|-6|" and is refused.
        If Not "|0|6|7|8|9|12|13|21|".Contains("|" & Value.ToString() & "|") Then
          ' A refused code raises no exception: the modal message box blocks until dismissed, then
          ' the setter returns and the cell keeps its previous value, so callers cannot tell
          ' success from refusal by control flow alone.
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P26Cod_1 della tabella 740_609", Value.ToString()))
        Else

          ' Reached only for a code in the allowed list.
          SetField(Me(Me.dt740_609.P26Cod_1Column), Value, Me.dt740_609.P26Cod_1Column.ColumnName)
        End If
      End Set
    End Property

    ''' <summary>
    ''' P26c1_n and P26Dic_n are Decimal, while P26Spe_n is Long and holds only whole numbers.
    ''' </summary>
    Public Property P26c1_1() As Decimal
      Get
        Return GetFieldDec(Me(Me.dt740_609.P26c1_1Column), Me.dt740_609.P26c1_1Column.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        SetField(Me(Me.dt740_609.P26c1_1Column), Value, Me.dt740_609.P26c1_1Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property P26c1_1(ByVal bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(Me.dt740_609.P26c1_1Column), Me.dt740_609.P26c1_1Column.ColumnName, bolNegative)
      End Get
    End Property

    Public Property P26Dic_1() As Decimal
      Get
        Return GetFieldDec(Me(Me.dt740_609.P26Dic_1Column), Me.dt740_609.P26Dic_1Column.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        SetField(Me(Me.dt740_609.P26Dic_1Column), Value, Me.dt740_609.P26Dic_1Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property P26Dic_1(ByVal bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(Me.dt740_609.P26Dic_1Column), Me.dt740_609.P26Dic_1Column.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' First group's Long column, with the usual read-write and flagged read-only pair.
    ''' </summary>
    Public Property P26Spe_1() As Long
      Get
        Return GetFieldlong(Me(Me.dt740_609.P26Spe_1Column), Me.dt740_609.P26Spe_1Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(Me.dt740_609.P26Spe_1Column), Value, Me.dt740_609.P26Spe_1Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property P26Spe_1(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(Me.dt740_609.P26Spe_1Column), Me.dt740_609.P26Spe_1Column.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Second group repeats the first, including the same allowed-code string, so changing the
    ''' allowed codes means editing all three setters alike.
    ''' </summary>
    Public Property P26Cod_2() As Short
      Get
        Return GetFieldShort(Me(Me.dt740_609.P26Cod_2Column), Me.dt740_609.P26Cod_2Column.ColumnName)
      End Get
      Set(ByVal Value As Short)
        ' For example 21 gives "|21|", which is found and stored; 20 gives "|20|", which is not
        ' found and is refused.
        If Not "|0|6|7|8|9|12|13|21|".Contains("|" & Value.ToString() & "|") Then
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P26Cod_2 della tabella 740_609", Value.ToString()))
        Else

          SetField(Me(Me.dt740_609.P26Cod_2Column), Value, Me.dt740_609.P26Cod_2Column.ColumnName)
        End If
      End Set
    End Property

    ''' <summary>
    ''' Decimal column of the second group, independent of P26c1_1 and P26c1_3.
    ''' </summary>
    Public Property P26c1_2() As Decimal
      Get
        Return GetFieldDec(Me(Me.dt740_609.P26c1_2Column), Me.dt740_609.P26c1_2Column.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        SetField(Me(Me.dt740_609.P26c1_2Column), Value, Me.dt740_609.P26c1_2Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property P26c1_2(ByVal bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(Me.dt740_609.P26c1_2Column), Me.dt740_609.P26c1_2Column.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Same pattern as P26Dic_1, on the second group's own column.
    ''' </summary>
    Public Property P26Dic_2() As Decimal
      Get
        Return GetFieldDec(Me(Me.dt740_609.P26Dic_2Column), Me.dt740_609.P26Dic_2Column.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        SetField(Me(Me.dt740_609.P26Dic_2Column), Value, Me.dt740_609.P26Dic_2Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property P26Dic_2(ByVal bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(Me.dt740_609.P26Dic_2Column), Me.dt740_609.P26Dic_2Column.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Long column of the second group; the flagged overload below reads the same cell.
    ''' </summary>
    Public Property P26Spe_2() As Long
      Get
        Return GetFieldlong(Me(Me.dt740_609.P26Spe_2Column), Me.dt740_609.P26Spe_2Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(Me.dt740_609.P26Spe_2Column), Value, Me.dt740_609.P26Spe_2Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property P26Spe_2(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(Me.dt740_609.P26Spe_2Column), Me.dt740_609.P26Spe_2Column.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Third and last group, built exactly like the first two.
    ''' </summary>
    Public Property P26Cod_3() As Short
      Get
        Return GetFieldShort(Me(Me.dt740_609.P26Cod_3Column), Me.dt740_609.P26Cod_3Column.ColumnName)
      End Get
      Set(ByVal Value As Short)
        ' Zero is in the list ("|0|" is found), so 0 can be stored as a code just like 6 or 21.
        If Not "|0|6|7|8|9|12|13|21|".Contains("|" & Value.ToString() & "|") Then
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P26Cod_3 della tabella 740_609", Value.ToString()))
        Else

          ' Stores the accepted code only; the group's amount columns are not touched.
          SetField(Me(Me.dt740_609.P26Cod_3Column), Value, Me.dt740_609.P26Cod_3Column.ColumnName)
        End If
      End Set
    End Property

    ''' <summary>
    ''' Decimal column of the third group, read with the flag at False.
    ''' </summary>
    Public Property P26c1_3() As Decimal
      Get
        Return GetFieldDec(Me(Me.dt740_609.P26c1_3Column), Me.dt740_609.P26c1_3Column.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        SetField(Me(Me.dt740_609.P26c1_3Column), Value, Me.dt740_609.P26c1_3Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property P26c1_3(ByVal bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(Me.dt740_609.P26c1_3Column), Me.dt740_609.P26c1_3Column.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Same Decimal pattern as the P26Dic columns of the other two groups.
    ''' </summary>
    Public Property P26Dic_3() As Decimal
      Get
        Return GetFieldDec(Me(Me.dt740_609.P26Dic_3Column), Me.dt740_609.P26Dic_3Column.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        SetField(Me(Me.dt740_609.P26Dic_3Column), Value, Me.dt740_609.P26Dic_3Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property P26Dic_3(ByVal bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(Me.dt740_609.P26Dic_3Column), Me.dt740_609.P26Dic_3Column.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Last Long column of the row, with the same paired read forms as the others.
    ''' </summary>
    Public Property P26Spe_3() As Long
      Get
        Return GetFieldlong(Me(Me.dt740_609.P26Spe_3Column), Me.dt740_609.P26Spe_3Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(Me.dt740_609.P26Spe_3Column), Value, Me.dt740_609.P26Spe_3Column.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' The flagged read of P26Spe_3 queries the same cell as the read-write property above.
    ''' </summary>
    Public ReadOnly Property P26Spe_3(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(Me.dt740_609.P26Spe_3Column), Me.dt740_609.P26Spe_3Column.ColumnName, bolNegative)
      End Get
    End Property

  End Class

End Class
