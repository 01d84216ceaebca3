' Exposes typed, named properties over the columns of one row of the 740_620 table. Each getter
' reads the row's cell for its column, and each setter that accepts its value writes the cell
' back; both go through the GetField and SetField helpers and pass the column name along. Long
' columns come in pairs: a read-write property that always reads with the flag False, and a
' read-only overload that forwards the caller's bolNegative flag to the same reader. Some Short
' columns accept only a fixed list of codes; for any other value the setter shows a message box
' instead of storing it.
Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Data.SqlClient
Imports Bridator.Framework.Base.Serv_BusLogBase
Imports System.ComponentModel
Partial Public Class ds740_620
  Inherits DataSetBase
  Partial Public Class _740_620Row
       Inherits DataRowBase

    ''' <summary>
    ''' Setter accepts only the codes 0, 1 and 2. The getter has no such check and returns whatever
    ''' GetFieldShort yields for the cell.
    ''' </summary>
    Public Property R20_TfrAssente As Short
        Get
            Return GetFieldShort(Me.Item(Me.dt740_620.R20_TfrAssenteColumn), Me.dt740_620.R20_TfrAssenteColumn.ColumnName)
        End Get
        Set(ByVal value As Short)
            ' The membership test is a substring search on the pipe-separated list. A Short's
            ' ToString gives only digits and possibly a minus sign, so it can match only one of
            ' the listed single digits. For example, 1 is found, while 3, 12 and -1 do not occur
            ' in "0|1|2" and fall to the message.
            If Not "0|1|2".Contains(value.ToString) Then
                ' A rejected value only raises a modal message box naming the value and the
                ' column. Nothing is written and no exception is thrown, so the cell keeps its
                ' previous value and the caller carries on as if the assignment had run.
                MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R20_TfrAssente della tabella 740_620", value.ToString))
            Else
                ' Reached only for an accepted code. SetField receives the cell's current content,
                ' the new value and the column name.
                SetField(Me.Item(Me.dt740_620.R20_TfrAssenteColumn), value, Me.dt740_620.R20_TfrAssenteColumn.ColumnName)
            End If
        End Set
    End Property
    ''' <summary>
    ''' Plain string column with no check on its content; any string, including an empty one, is
    ''' handed to SetField.
    ''' </summary>
    Public Property R20_AzzGG() As String
        Get
            Return GetFieldString(Me.Item(Me.dt740_620.R20_AzzGGColumn), Me.dt740_620.R20_AzzGGColumn.ColumnName)
        End Get
        Set(ByVal value As String)
            SetField(Me.Item(Me.dt740_620.R20_AzzGGColumn), value, Me.dt740_620.R20_AzzGGColumn.ColumnName)
        End Set
    End Property
    ''' <summary>
    ''' Unlike the coded columns, any Short is accepted here, including zero and negative values.
    ''' </summary>
    Public Property R20_GGTot As Short
        Get
            Return GetFieldShort(Me.Item(Me.dt740_620.R20_GGTotColumn), Me.dt740_620.R20_GGTotColumn.ColumnName)
        End Get
        Set(ByVal value As Short)
            SetField(Me.Item(Me.dt740_620.R20_GGTotColumn), value, Me.dt740_620.R20_GGTotColumn.ColumnName)
        End Set
    End Property
    ''' <summary>
    ''' The parameterless form reads with the flag fixed at False. Code that needs the other reading
    ''' must use the R20_Redd(bolNegative) overload, which has no setter, so every write to this
    ''' column comes through here.
    ''' </summary>
    Public Property R20_Redd() As Long
        Get
            Return GetFieldlong(Me.Item(Me.dt740_620.R20_ReddColumn), Me.dt740_620.R20_ReddColumn.ColumnName, False)
        End Get
        Set(ByVal value As Long)
            SetField(Me.Item(Me.dt740_620.R20_ReddColumn), value, Me.dt740_620.R20_ReddColumn.ColumnName)
        End Set
    End Property
    ''' <summary>
    ''' Overloaded by its Boolean parameter, so R20_Redd binds to the read-write property above and
    ''' R20_Redd(True) binds to this one. Both read the same column through GetFieldlong, differing
    ''' only in the flag passed.
    ''' </summary>
    Public ReadOnly Property R20_Redd(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me.Item(Me.dt740_620.R20_ReddColumn), Me.dt740_620.R20_ReddColumn.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' Coded column like R20_TfrAssente, but with a longer list of allowed codes.
    ''' </summary>
    Public Property R20_ReddEsteri As Short
        Get
            Return GetFieldShort(Me.Item(Me.dt740_620.R20_ReddEsteriColumn), Me.dt740_620.R20_ReddEsteriColumn.ColumnName)
        End Get
        Set(ByVal value As Short)
            ' Allowed codes are 0, 1, 2, 3, 5 and 6. For example, 4 is not in "0|1|2|3|5|6", so
            ' setting it shows the message and leaves the column unchanged.
            If Not "0|1|2|3|5|6".Contains(value.ToString) Then
                MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R20_ReddEsteri della tabella 740_620", value.ToString))
            Else
                SetField(Me.Item(Me.dt740_620.R20_ReddEsteriColumn), value, Me.dt740_620.R20_ReddEsteriColumn.ColumnName)
            End If
        End Set
    End Property
    ''' <summary>
    ''' Same Long pattern as R20_Redd: read with False, write without any range check.
    ''' </summary>
    Public Property R20_Riten() As Long
        Get
            Return GetFieldlong(Me.Item(Me.dt740_620.R20_RitenColumn), Me.dt740_620.R20_RitenColumn.ColumnName, False)
        End Get
        Set(ByVal value As Long)
            SetField(Me.Item(Me.dt740_620.R20_RitenColumn), value, Me.dt740_620.R20_RitenColumn.ColumnName)
        End Set
    End Property
    ''' <summary>
    ''' Forwards the caller's flag unchanged to GetFieldlong for the R20_Riten column.
    ''' </summary>
    Public ReadOnly Property R20_Riten(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me.Item(Me.dt740_620.R20_RitenColumn), Me.dt740_620.R20_RitenColumn.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' Follows the Long pair pattern; the parameterless getter passes False.
    ''' </summary>
    Public Property R20_RITA() As Long
        Get
            Return GetFieldlong(Me.Item(Me.dt740_620.R20_RITAColumn), Me.dt740_620.R20_RITAColumn.ColumnName, False)
        End Get
        Set(ByVal value As Long)
            SetField(Me.Item(Me.dt740_620.R20_RITAColumn), value, Me.dt740_620.R20_RITAColumn.ColumnName)
        End Set
    End Property
    Public ReadOnly Property R20_RITA(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me.Item(Me.dt740_620.R20_RITAColumn), Me.dt740_620.R20_RITAColumn.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' Writes any Long, including zero and negatives, straight to SetField.
    ''' </summary>
    Public Property R20_AddReg() As Long
        Get
            Return GetFieldlong(Me.Item(Me.dt740_620.R20_AddRegColumn), Me.dt740_620.R20_AddRegColumn.ColumnName, False)
        End Get
        Set(ByVal value As Long)
            SetField(Me.Item(Me.dt740_620.R20_AddRegColumn), value, Me.dt740_620.R20_AddRegColumn.ColumnName)
        End Set
    End Property
    Public ReadOnly Property R20_AddReg(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me.Item(Me.dt740_620.R20_AddRegColumn), Me.dt740_620.R20_AddRegColumn.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' Paired with the read-only R20_Acc(bolNegative) below; both read the same column.
    ''' </summary>
    Public Property R20_Acc() As Long
        Get
            Return GetFieldlong(Me.Item(Me.dt740_620.R20_AccColumn), Me.dt740_620.R20_AccColumn.ColumnName, False)
        End Get
        Set(ByVal value As Long)
            SetField(Me.Item(Me.dt740_620.R20_AccColumn), value, Me.dt740_620.R20_AccColumn.ColumnName)
        End Set
    End Property
    Public ReadOnly Property R20_Acc(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me.Item(Me.dt740_620.R20_AccColumn), Me.dt740_620.R20_AccColumn.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' Same read and write path as the other Long columns of the R20 group.
    ''' </summary>
    Public Property R20_SaldoAddCom() As Long
        Get
            Return GetFieldlong(Me.Item(Me.dt740_620.R20_SaldoAddComColumn), Me.dt740_620.R20_SaldoAddComColumn.ColumnName, False)
        End Get
        Set(ByVal value As Long)
            SetField(Me.Item(Me.dt740_620.R20_SaldoAddComColumn), value, Me.dt740_620.R20_SaldoAddComColumn.ColumnName)
        End Set
    End Property
    Public ReadOnly Property R20_SaldoAddCom(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me.Item(Me.dt740_620.R20_SaldoAddComColumn), Me.dt740_620.R20_SaldoAddComColumn.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' Parameterless reader passes False to GetFieldlong.
    ''' </summary>
    Public Property R20_AccCor() As Long
        Get
            Return GetFieldlong(Me.Item(Me.dt740_620.R20_AccCorColumn), Me.dt740_620.R20_AccCorColumn.ColumnName, False)
        End Get
        Set(ByVal value As Long)
            SetField(Me.Item(Me.dt740_620.R20_AccCorColumn), value, Me.dt740_620.R20_AccCorColumn.ColumnName)
        End Set
    End Property
    Public ReadOnly Property R20_AccCor(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me.Item(Me.dt740_620.R20_AccCorColumn), Me.dt740_620.R20_AccCorColumn.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' Short column with no list of allowed codes in its setter, so any Short value is stored.
    ''' </summary>
    Public Property R20_CodTra390() As Short
        Get
            Return GetFieldShort(Me.Item(Me.dt740_620.R20_CodTra390Column), Me.dt740_620.R20_CodTra390Column.ColumnName)
        End Get
        Set(ByVal value As Short)
            SetField(Me.Item(Me.dt740_620.R20_CodTra390Column), value, Me.dt740_620.R20_CodTra390Column.ColumnName)
        End Set
    End Property
    ''' <summary>
    ''' Long pair; the read-only overload that follows is the only way to read with a True flag.
    ''' </summary>
    Public Property R20_Tra391() As Long
        Get
            Return GetFieldlong(Me.Item(Me.dt740_620.R20_Tra391Column), Me.dt740_620.R20_Tra391Column.ColumnName, False)
        End Get
        Set(ByVal value As Long)
            SetField(Me.Item(Me.dt740_620.R20_Tra391Column), value, Me.dt740_620.R20_Tra391Column.ColumnName)
        End Set
    End Property
    Public ReadOnly Property R20_Tra391(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me.Item(Me.dt740_620.R20_Tra391Column), Me.dt740_620.R20_Tra391Column.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' Same Long pattern; the setter performs no check.
    ''' </summary>
    Public Property R20_QuoReddEse() As Long
        Get
            Return GetFieldlong(Me.Item(Me.dt740_620.R20_QuoReddEseColumn), Me.dt740_620.R20_QuoReddEseColumn.ColumnName, False)
        End Get
        Set(ByVal value As Long)
            SetField(Me.Item(Me.dt740_620.R20_QuoReddEseColumn), value, Me.dt740_620.R20_QuoReddEseColumn.ColumnName)
        End Set
    End Property
    Public ReadOnly Property R20_QuoReddEse(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me.Item(Me.dt740_620.R20_QuoReddEseColumn), Me.dt740_620.R20_QuoReddEseColumn.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' Follows the Long pair pattern used throughout the R20 group.
    ''' </summary>
    Public Property R20_Ese463() As Long
        Get
            Return GetFieldlong(Me.Item(Me.dt740_620.R20_Ese463Column), Me.dt740_620.R20_Ese463Column.ColumnName, False)
        End Get
        Set(ByVal value As Long)
            SetField(Me.Item(Me.dt740_620.R20_Ese463Column), value, Me.dt740_620.R20_Ese463Column.ColumnName)
        End Set
    End Property
    Public ReadOnly Property R20_Ese463(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me.Item(Me.dt740_620.R20_Ese463Column), Me.dt740_620.R20_Ese463Column.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' Reads with False; writes any Long through SetField.
    ''' </summary>
    Public Property R20_RedLav721() As Long
        Get
            Return GetFieldlong(Me.Item(Me.dt740_620.R20_RedLav721Column), Me.dt740_620.R20_RedLav721Column.ColumnName, False)
        End Get
        Set(ByVal value As Long)
            SetField(Me.Item(Me.dt740_620.R20_RedLav721Column), value, Me.dt740_620.R20_RedLav721Column.ColumnName)
        End Set
    End Property
    Public ReadOnly Property R20_RedLav721(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me.Item(Me.dt740_620.R20_RedLav721Column), Me.dt740_620.R20_RedLav721Column.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' Long pair like the others; the overload below forwards bolNegative.
    ''' </summary>
    Public Property R20_Bonus723() As Long
        Get
            Return GetFieldlong(Me.Item(Me.dt740_620.R20_Bonus723Column), Me.dt740_620.R20_Bonus723Column.ColumnName, False)
        End Get
        Set(ByVal value As Long)
            SetField(Me.Item(Me.dt740_620.R20_Bonus723Column), value, Me.dt740_620.R20_Bonus723Column.ColumnName)
        End Set
    End Property
    Public ReadOnly Property R20_Bonus723(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me.Item(Me.dt740_620.R20_Bonus723Column), Me.dt740_620.R20_Bonus723Column.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' Short column stored without validation, so zero and negative values are kept.
    ''' </summary>
    Public Property R20_GGBonus726() As Short
        Get
            Return GetFieldShort(Me.Item(Me.dt740_620.R20_GGBonus726Column), Me.dt740_620.R20_GGBonus726Column.ColumnName)
        End Get
        Set(ByVal value As Short)
            SetField(Me.Item(Me.dt740_620.R20_GGBonus726Column), value, Me.dt740_620.R20_GGBonus726Column.ColumnName)
        End Set
    End Property
    ''' <summary>
    ''' Free string column; the setter passes the value through unchanged, with no length or content
    ''' check.
    ''' </summary>
    Public Property R20_DaCU() As String
        Get
            Return GetFieldString(Me.Item(Me.dt740_620.R20_DaCUColumn), Me.dt740_620.R20_DaCUColumn.ColumnName)
        End Get
        Set(ByVal value As String)
            SetField(Me.Item(Me.dt740_620.R20_DaCUColumn), value, Me.dt740_620.R20_DaCUColumn.ColumnName)
        End Set
    End Property
    ''' <summary>
    ''' Coded column whose allowed list differs from the TfrAssente and ReddEsteri lists.
    ''' </summary>
    Public Property R21_CodPen() As Short
        Get
            Return GetFieldShort(Me.Item(Me.dt740_620.R21_CodPenColumn), Me.dt740_620.R21_CodPenColumn.ColumnName)
        End Get
        Set(ByVal value As Short)
            ' Allowed codes are 0, 1, 2, 3, 4, 7, 8 and 9. For example, 5 and 6 do not occur in
            ' the string, so either one triggers the message and the stored code stays as it was.
            If Not "0|1|2|3|4|7|8|9".Contains(value.ToString) Then
                MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R21_CodPen della tabella 740_620", value.ToString))
            Else
                SetField(Me.Item(Me.dt740_620.R21_CodPenColumn), value, Me.dt740_620.R21_CodPenColumn.ColumnName)
            End If
        End Set
    End Property
    ''' <summary>
    ''' The R21 group repeats the R20 columns with the same checks. Here the allowed codes are 0, 1
    ''' and 2, as for R20_TfrAssente.
    ''' </summary>
    Public Property R21_TfrAssente As Short
        Get
            Return GetFieldShort(Me.Item(Me.dt740_620.R21_TfrAssenteColumn), Me.dt740_620.R21_TfrAssenteColumn.ColumnName)
        End Get
        Set(ByVal value As Short)
            ' The same substring test as the R20 setter, so only a single listed digit passes.
            If Not "0|1|2".Contains(value.ToString) Then
                MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R21_TfrAssente della tabella 740_620", value.ToString))
            Else
                SetField(Me.Item(Me.dt740_620.R21_TfrAssenteColumn), value, Me.dt740_620.R21_TfrAssenteColumn.ColumnName)
            End If
        End Set
    End Property
    ''' <summary>
    ''' String column with no validation, matching R20_AzzGG.
    ''' </summary>
    Public Property R21_AzzGG() As String
        Get
            Return GetFieldString(Me.Item(Me.dt740_620.R21_AzzGGColumn), Me.dt740_620.R21_AzzGGColumn.ColumnName)
        End Get
        Set(ByVal value As String)
            SetField(Me.Item(Me.dt740_620.R21_AzzGGColumn), value, Me.dt740_620.R21_AzzGGColumn.ColumnName)
        End Set
    End Property
    ''' <summary>
    ''' Accepts any Short, matching R20_GGTot.
    ''' </summary>
    Public Property R21_GGTot As Short
        Get
            Return GetFieldShort(Me.Item(Me.dt740_620.R21_GGTotColumn), Me.dt740_620.R21_GGTotColumn.ColumnName)
        End Get
        Set(ByVal value As Short)
            SetField(Me.Item(Me.dt740_620.R21_GGTotColumn), value, Me.dt740_620.R21_GGTotColumn.ColumnName)
        End Set
    End Property
    ''' <summary>
    ''' Long pair for the R21 group; the parameterless getter passes False.
    ''' </summary>
    Public Property R21_Redd() As Long
        Get
            Return GetFieldlong(Me.Item(Me.dt740_620.R21_ReddColumn), Me.dt740_620.R21_ReddColumn.ColumnName, False)
        End Get
        Set(ByVal value As Long)
            SetField(Me.Item(Me.dt740_620.R21_ReddColumn), value, Me.dt740_620.R21_ReddColumn.ColumnName)
        End Set
    End Property
    ''' <summary>
    ''' Read-only overload that forwards the caller's flag for the R21_Redd column.
    ''' </summary>
    Public ReadOnly Property R21_Redd(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me.Item(Me.dt740_620.R21_ReddColumn), Me.dt740_620.R21_ReddColumn.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' Uses the same allowed list as R20_ReddEsteri.
    ''' </summary>
    Public Property R21_ReddEsteri As Short
        Get
            Return GetFieldShort(Me.Item(Me.dt740_620.R21_ReddEsteriColumn), Me.dt740_620.R21_ReddEsteriColumn.ColumnName)
        End Get
        Set(ByVal value As Short)
            ' A value outside 0, 1, 2, 3, 5 and 6 shows a message naming R21_ReddEsteri and stores
            ' nothing.
            If Not "0|1|2|3|5|6".Contains(value.ToString) Then
                MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R21_ReddEsteri della tabella 740_620", value.ToString))
            Else
                SetField(Me.Item(Me.dt740_620.R21_ReddEsteriColumn), value, Me.dt740_620.R21_ReddEsteriColumn.ColumnName)
            End If
        End Set
    End Property
    ''' <summary>
    ''' Marked Overloads, but it reads and writes exactly like R20_Riten: False on read, and no
    ''' check on write.
    ''' </summary>
    Public Overloads Property R21_Riten() As Long
        Get
            Return GetFieldlong(Me.Item(Me.dt740_620.R21_RitenColumn), Me.dt740_620.R21_RitenColumn.ColumnName, False)
        End Get
        Set(ByVal value As Long)
            SetField(Me.Item(Me.dt740_620.R21_RitenColumn), value, Me.dt740_620.R21_RitenColumn.ColumnName)
        End Set
    End Property

End Class
End Class
