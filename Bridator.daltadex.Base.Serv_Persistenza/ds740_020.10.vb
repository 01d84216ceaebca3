Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_020
  Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

  Partial Public Class _740_020Row
    Inherits DataRowBase

    ''' <summary>
    ''' Amount fields come in pairs. This parameterless property reads and writes, and its getter
    ''' always passes False to GetFieldlong. The overload taking bolNegative is read-only and is the
    ''' only way to read with True.
    ''' </summary>
    Public Property R4_AddReg() As Long
      Get
        ' The cell comes from Me.Item with the column object, and the name passed beside it comes
        ' from that same object's ColumnName. A copied block must change both references together,
        ' or the value read and the name reported will belong to different columns.
        Return GetFieldlong(Me.Item(Me.dt740_020.R4_AddRegColumn), Me.dt740_020.R4_AddRegColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        ' The explicit (Of Long) type argument matches the Long property type. Here dt740_020
        ' without Me. names the same member as Me.dt740_020 in the getter, so the write lands in
        ' the column the getter reads.
        SetField(Of Long)(Me.Item(Me.dt740_020.R4_AddRegColumn), value, dt740_020.R4_AddRegColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Same column as the property above; bolNegative is passed straight through to GetFieldlong.
    ''' </summary>
    Public ReadOnly Property R4_AddReg(ByVal bolNegative As Boolean) As Long
      Get
        ' bolNegative is forwarded unchanged, so R4_AddReg(False) returns the same as the
        ' parameterless getter. Whatever True changes is decided entirely inside GetFieldlong.
        Return GetFieldlong(Me.Item(Me.dt740_020.R4_AddRegColumn), Me.dt740_020.R4_AddRegColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' R4_Acc uses the same read-write property and read-only overload pairing as R4_AddReg, but
    ''' over its own column. Writing one leaves the other untouched.
    ''' </summary>
    Public Property R4_Acc() As Long
      Get
        Return GetFieldlong(Me.Item(Me.dt740_020.R4_AccColumn), Me.dt740_020.R4_AccColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        ' The write has no range or sign check, so any Long, including a negative one, reaches
        ' SetField as given.
        SetField(Of Long)(Me.Item(Me.dt740_020.R4_AccColumn), value, dt740_020.R4_AccColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' This overload is read-only, so a caller that passes a sign flag cannot assign through it.
    ''' Writes must use R4_Acc().
    ''' </summary>
    Public ReadOnly Property R4_Acc(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me.Item(Me.dt740_020.R4_AccColumn), Me.dt740_020.R4_AccColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' The same pairing is repeated over the R4_SaldoAddCom column, with False fixed in this
    ''' getter.
    ''' </summary>
    Public Property R4_SaldoAddCom() As Long
      Get
        Return GetFieldlong(Me.Item(Me.dt740_020.R4_SaldoAddComColumn), Me.dt740_020.R4_SaldoAddComColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        SetField(Of Long)(Me.Item(Me.dt740_020.R4_SaldoAddComColumn), value, dt740_020.R4_SaldoAddComColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property R4_SaldoAddCom(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me.Item(Me.dt740_020.R4_SaldoAddComColumn), Me.dt740_020.R4_SaldoAddComColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' R4_AccCor and R4_Acc are separate columns, so writing one does not alter the other.
    ''' </summary>
    Public Property R4_AccCor() As Long
      Get
        Return GetFieldlong(Me.Item(Me.dt740_020.R4_AccCorColumn), Me.dt740_020.R4_AccCorColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        SetField(Of Long)(Me.Item(Me.dt740_020.R4_AccCorColumn), value, dt740_020.R4_AccCorColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' This overload reads the same R4_AccCor column as the property above and only adds the
    ''' caller's flag.
    ''' </summary>
    Public ReadOnly Property R4_AccCor(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me.Item(Me.dt740_020.R4_AccCorColumn), Me.dt740_020.R4_AccCorColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Coded fields are Short and have no bolNegative overload.
    ''' </summary>
    Public Property R4_CodTra390() As Short
      Get
        ' The getter applies no code check. A value already in the column that falls outside 0, 1
        ' and 2 is returned unchanged, because only the setter filters.
        Return GetFieldShort(Me.Item(Me.dt740_020.R4_CodTra390Column), Me.dt740_020.R4_CodTra390Column.ColumnName)
      End Get
      Set(ByVal value As Short)
        ' Contains is a substring test on the pipe-joined text, not a lookup in a list. Every
        ' allowed code is a single digit and neighbours are separated by "|", so no two digits are
        ' ever adjacent. A multi-digit or negative value therefore never matches: 2 gives "2" and
        ' is found, while 10 or -1 is not.
        If Not "0|1|2".Contains(value.ToString()) Then
          ' A rejected value only shows a modal message box. Nothing is thrown, the column keeps
          ' its previous value, and the caller is not told that the write did not happen.
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R4_CodTra390 della tabella 740_020", value.ToString()))
        Else
          ' This branch runs only when the substring test succeeds. For example, value 1 gives
          ' "1", which is found in "0|1|2", so it is stored.
          SetField(Of Short)(Me.Item(Me.dt740_020.R4_CodTra390Column), value, dt740_020.R4_CodTra390Column.ColumnName)
        End If

      End Set
    End Property

    ''' <summary>
    ''' R4_Tra391 is a Long amount rather than a coded Short. It has no list of allowed values, so
    ''' its setter stores whatever it receives.
    ''' </summary>
    Public Property R4_Tra391() As Long
      Get
        Return GetFieldlong(Me.Item(Me.dt740_020.R4_Tra391Column), Me.dt740_020.R4_Tra391Column.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        SetField(Of Long)(Me.Item(Me.dt740_020.R4_Tra391Column), value, dt740_020.R4_Tra391Column.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' This overload reads the same R4_Tra391 column as the property above and adds only the sign
    ''' flag.
    ''' </summary>
    Public ReadOnly Property R4_Tra391(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me.Item(Me.dt740_020.R4_Tra391Column), Me.dt740_020.R4_Tra391Column.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' This is another Long amount pair. The getter fixes False, so R4_QuoReddEse(True) is the only
    ''' read with the flag set.
    ''' </summary>
    Public Property R4_QuoReddEse() As Long
      Get
        Return GetFieldlong(Me.Item(Me.dt740_020.R4_QuoReddEseColumn), Me.dt740_020.R4_QuoReddEseColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        SetField(Of Long)(Me.Item(Me.dt740_020.R4_QuoReddEseColumn), value, dt740_020.R4_QuoReddEseColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property R4_QuoReddEse(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me.Item(Me.dt740_020.R4_QuoReddEseColumn), Me.dt740_020.R4_QuoReddEseColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' R4_Ese463 follows the same pattern: it is writable with no parameters and read-only with
    ''' bolNegative, both over one column.
    ''' </summary>
    Public Property R4_Ese463() As Long
      Get
        Return GetFieldlong(Me.Item(Me.dt740_020.R4_Ese463Column), Me.dt740_020.R4_Ese463Column.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        SetField(Of Long)(Me.Item(Me.dt740_020.R4_Ese463Column), value, dt740_020.R4_Ese463Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property R4_Ese463(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me.Item(Me.dt740_020.R4_Ese463Column), Me.dt740_020.R4_Ese463Column.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' R4_RedLav721 is another Long pair. Its setter does no validation, unlike the coded Short
    ''' fields in this class.
    ''' </summary>
    Public Property R4_RedLav721() As Long
      Get
        Return GetFieldlong(Me.Item(Me.dt740_020.R4_RedLav721Column), Me.dt740_020.R4_RedLav721Column.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        SetField(Of Long)(Me.Item(Me.dt740_020.R4_RedLav721Column), value, dt740_020.R4_RedLav721Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property R4_RedLav721(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me.Item(Me.dt740_020.R4_RedLav721Column), Me.dt740_020.R4_RedLav721Column.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' R4_Bonus723 stores a Long amount. Its count of days is kept in a separate Short column,
    ''' R4_GGBonus726, which is written independently.
    ''' </summary>
    Public Property R4_Bonus723() As Long
      Get
        Return GetFieldlong(Me.Item(Me.dt740_020.R4_Bonus723Column), Me.dt740_020.R4_Bonus723Column.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        SetField(Of Long)(Me.Item(Me.dt740_020.R4_Bonus723Column), value, dt740_020.R4_Bonus723Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property R4_Bonus723(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me.Item(Me.dt740_020.R4_Bonus723Column), Me.dt740_020.R4_Bonus723Column.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Day counts have no range check, so any Short, including a negative one, is stored as given.
    ''' </summary>
    Public Property R4_GGBonus726() As Short
      Get
        ' Short fields are read through GetFieldShort, which takes no sign flag, so R4_GGBonus726
        ' has no bolNegative overload.
        Return GetFieldShort(Me.Item(Me.dt740_020.R4_GGBonus726Column), Me.dt740_020.R4_GGBonus726Column.ColumnName)
      End Get
      Set(ByVal value As Short)
        ' The (Of Short) type argument keeps the stored type aligned with the property. Nothing
        ' clamps the value first.
        SetField(Of Short)(Me.Item(Me.dt740_020.R4_GGBonus726Column), value, dt740_020.R4_GGBonus726Column.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Free text is stored without any check against a list of values.
    ''' </summary>
    Public Property R4_DaCU() As String
      Get
        ' The text is read through GetFieldString, which takes no sign flag, so there is only this
        ' single read-write form.
        Return GetFieldString(Me.Item(Me.dt740_020.R4_DaCUColumn), Me.dt740_020.R4_DaCUColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        ' SetField(Of String) passes the text on as received. Nothing here trims it or limits its
        ' length.
        SetField(Of String)(Me.Item(Me.dt740_020.R4_DaCUColumn), value, dt740_020.R4_DaCUColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' R5_CodPen is a coded Short like R4_CodTra390, but its allowed list differs, so the two
    ''' setters cannot share one code string.
    ''' </summary>
    Public Property R5_CodPen() As Short
      Get
        ' The getter does no list check, so a 5 or 6 already present in the column would still be
        ' returned.
        Return GetFieldShort(Me.Item(Me.dt740_020.R5_CodPenColumn), Me.dt740_020.R5_CodPenColumn.ColumnName)
      End Get
      Set(ByVal value As Short)
        ' Same substring test. The allowed codes are 0 to 4 and 7 to 9, so 5 and 6 are rejected
        ' and only raise the message box.
        If Not "0|1|2|3|4|7|8|9".Contains(value.ToString()) Then
          ' Short.ToString never yields an empty string, so the always-true Contains("") case
          ' never arises. For 6, the text "6" is absent from "0|1|2|3|4|7|8|9", so this message is
          ' shown instead of a write.
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R5_CodPen della tabella 740_020", value.ToString()))
        Else
          ' Values 0 to 4 and 7 to 9 reach this write. For example, 7 gives "7", which is found in
          ' the list.
          SetField(Of Short)(Me.Item(Me.dt740_020.R5_CodPenColumn), value, dt740_020.R5_CodPenColumn.ColumnName)
        End If

      End Set
    End Property

    ''' <summary>
    ''' R5_TfrAssente is a coded Short field with the same three allowed codes as R4_CodTra390.
    ''' </summary>
    Public Property R5_TfrAssente() As Short
      Get
        Return GetFieldShort(Me.Item(Me.dt740_020.R5_TfrAssenteColumn), Me.dt740_020.R5_TfrAssenteColumn.ColumnName)
      End Get
      Set(ByVal value As Short)
        ' Same rule as R4_CodTra390: only 0, 1 or 2 are stored, and anything else leaves the
        ' column unchanged.
        If Not "0|1|2".Contains(value.ToString()) Then
          ' For 3, the text "3" is not found in "0|1|2", so this box appears and the column keeps
          ' its earlier value.
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R5_TfrAssente della tabella 740_020", value.ToString()))
        Else
          ' This write runs only for 0, 1 or 2, each of which is found as a single digit in the
          ' list.
          SetField(Of Short)(Me.Item(Me.dt740_020.R5_TfrAssenteColumn), value, dt740_020.R5_TfrAssenteColumn.ColumnName)
        End If

      End Set
    End Property

    ''' <summary>
    ''' Free text, stored unchanged with no check of length or content.
    ''' </summary>
    Public Property R5_AzzGG() As String
      Get
        ' This is a plain string read. The text is not parsed as a number of days here.
        Return GetFieldString(Me.Item(Me.dt740_020.R5_AzzGGColumn), Me.dt740_020.R5_AzzGGColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        SetField(Of String)(Me.Item(Me.dt740_020.R5_AzzGGColumn), value, dt740_020.R5_AzzGGColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' No range check, so any Short value is stored.
    ''' </summary>
    Public Property R5_GGTot() As Short
      Get
        ' The getter returns whatever Short is stored. No total is computed from other columns.
        Return GetFieldShort(Me.Item(Me.dt740_020.R5_GGTotColumn), Me.dt740_020.R5_GGTotColumn.ColumnName)
      End Get
      Set(ByVal value As Short)
        SetField(Of Short)(Me.Item(Me.dt740_020.R5_GGTotColumn), value, dt740_020.R5_GGTotColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' R5_Redd begins the R5 Long amounts. Each is paired with a read-only overload, as the R4
    ''' amounts are.
    ''' </summary>
    Public Property R5_Redd() As Long
      Get
        Return GetFieldlong(Me.Item(Me.dt740_020.R5_ReddColumn), Me.dt740_020.R5_ReddColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        SetField(Of Long)(Me.Item(Me.dt740_020.R5_ReddColumn), value, dt740_020.R5_ReddColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property R5_Redd(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me.Item(Me.dt740_020.R5_ReddColumn), Me.dt740_020.R5_ReddColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' R5_ReddEsteri is coded, unlike the Long amounts around it, so its setter filters against a
    ''' fixed list.
    ''' </summary>
    Public Property R5_ReddEsteri() As Short
      Get
        Return GetFieldShort(Me.Item(Me.dt740_020.R5_ReddEsteriColumn), Me.dt740_020.R5_ReddEsteriColumn.ColumnName)
      End Get
      Set(ByVal value As Short)
        ' The allowed codes are 0, 1, 2, 3, 5 and 6. A value of 4 fails the substring test and is
        ' not stored.
        If Not "0|1|2|3|5|6".Contains(value.ToString()) Then
          ' For 12, the text "12" is not found because "1" and "2" are separated by a pipe in the
          ' allowed list. The message is shown and nothing is stored.
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R5_ReddEsteri della tabella 740_020", value.ToString()))
        Else
          ' Only 0, 1, 2, 3, 5 or 6 reach this write.
          SetField(Of Short)(Me.Item(Me.dt740_020.R5_ReddEsteriColumn), value, dt740_020.R5_ReddEsteriColumn.ColumnName)
        End If

      End Set
    End Property

    ''' <summary>
    ''' R5_Riten is another Long pair. The getter fixes False, and the overload below forwards the
    ''' caller's flag.
    ''' </summary>
    Public Property R5_Riten() As Long
      Get
        Return GetFieldlong(Me.Item(Me.dt740_020.R5_RitenColumn), Me.dt740_020.R5_RitenColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        SetField(Of Long)(Me.Item(Me.dt740_020.R5_RitenColumn), value, dt740_020.R5_RitenColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property R5_Riten(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me.Item(Me.dt740_020.R5_RitenColumn), Me.dt740_020.R5_RitenColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' R5_RITA is read and written as a Long over its own column, in the same pairing as its
    ''' neighbours.
    ''' </summary>
    Public Property R5_RITA() As Long
      Get
        Return GetFieldlong(Me.Item(Me.dt740_020.R5_RITAColumn), Me.dt740_020.R5_RITAColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        SetField(Of Long)(Me.Item(Me.dt740_020.R5_RITAColumn), value, dt740_020.R5_RITAColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property R5_RITA(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me.Item(Me.dt740_020.R5_RITAColumn), Me.dt740_020.R5_RITAColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' R5_AddReg and R4_AddReg are separate columns with the same suffix. The R4 or R5 prefix
    ''' decides which column is read or written.
    ''' </summary>
    Public Property R5_AddReg() As Long
      Get
        Return GetFieldlong(Me.Item(Me.dt740_020.R5_AddRegColumn), Me.dt740_020.R5_AddRegColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        SetField(Of Long)(Me.Item(Me.dt740_020.R5_AddRegColumn), value, dt740_020.R5_AddRegColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property R5_AddReg(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me.Item(Me.dt740_020.R5_AddRegColumn), Me.dt740_020.R5_AddRegColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' R5_Acc is distinct from R4_Acc, so setting one row section's amount leaves the other
    ''' unchanged.
    ''' </summary>
    Public Property R5_Acc() As Long
      Get
        Return GetFieldlong(Me.Item(Me.dt740_020.R5_AccColumn), Me.dt740_020.R5_AccColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        SetField(Of Long)(Me.Item(Me.dt740_020.R5_AccColumn), value, dt740_020.R5_AccColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property R5_Acc(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me.Item(Me.dt740_020.R5_AccColumn), Me.dt740_020.R5_AccColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' R5_SaldoAddCom mirrors R4_SaldoAddCom but is stored in its own column.
    ''' </summary>
    Public Property R5_SaldoAddCom() As Long
      Get
        Return GetFieldlong(Me.Item(Me.dt740_020.R5_SaldoAddComColumn), Me.dt740_020.R5_SaldoAddComColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        SetField(Of Long)(Me.Item(Me.dt740_020.R5_SaldoAddComColumn), value, dt740_020.R5_SaldoAddComColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property R5_SaldoAddCom(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me.Item(Me.dt740_020.R5_SaldoAddComColumn), Me.dt740_020.R5_SaldoAddComColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' R5_AccCor is separate from R5_Acc, as R4_AccCor is separate from R4_Acc.
    ''' </summary>
    Public Property R5_AccCor() As Long
      Get
        Return GetFieldlong(Me.Item(Me.dt740_020.R5_AccCorColumn), Me.dt740_020.R5_AccCorColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        SetField(Of Long)(Me.Item(Me.dt740_020.R5_AccCorColumn), value, dt740_020.R5_AccCorColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property R5_AccCor(ByVal bolNegative As Boolean) As Long
      Get
        ' This is the last overload. As in every overload in this class, bolNegative is passed
        ' through to GetFieldlong unchanged.
        Return GetFieldlong(Me.Item(Me.dt740_020.R5_AccCorColumn), Me.dt740_020.R5_AccCorColumn.ColumnName, bolNegative)
      End Get
    End Property

  End Class

End Class
