Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_620

    Inherits DataSetBase

    Partial Public Class _740_620Row
        Inherits DataRowBase

        ''' <summary>
        ''' The plain getter is the same read as the bolNegative overload called with False. The
        ''' setter writes the Long as given, with no range or sign check.
        ''' </summary>
        Public Property R18_RedLav721() As Long
            Get
                ' Me.Item(column) is the same DataRow indexer that the other part writes as
                ' Me(column), and dt740_620 is the same member reached without Me, so both parts
                ' read and write identical cells.
                Return GetFieldlong(Me.Item(dt740_620.R18_RedLav721Column), dt740_620.R18_RedLav721Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' SetField receives the current cell value, the new value and the column name in
                ' that order, the same order used by the calls in the other part of the class.
                SetField(Me.Item(dt740_620.R18_RedLav721Column), value, dt740_620.R18_RedLav721Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Passes bolNegative to GetFieldlong unchanged. The caller chooses the flag, and the row
        ''' applies no rule of its own to the result.
        ''' </summary>
        Public ReadOnly Property R18_RedLav721(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt740_620.R18_RedLav721Column), dt740_620.R18_RedLav721Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' R18_Bonus723 completes the R18 Long amounts. As with the others, the plain form writes
        ''' and reads with False, while the flagged form only reads.
        ''' </summary>
        Public Property R18_Bonus723() As Long
            Get
                Return GetFieldlong(Me.Item(dt740_620.R18_Bonus723Column), dt740_620.R18_Bonus723Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(dt740_620.R18_Bonus723Column), value, dt740_620.R18_Bonus723Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R18_Bonus723(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt740_620.R18_Bonus723Column), dt740_620.R18_Bonus723Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Day counts are stored as Short and read through GetFieldShort, which takes no
        ''' bolNegative flag, so Short fields have no second getter.
        ''' </summary>
        Public Property R18_GGBonus726() As Short
            Get
                Return GetFieldShort(Me.Item(dt740_620.R18_GGBonus726Column), dt740_620.R18_GGBonus726Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' Example: assigning 0 stores 0, and GetFieldShort reads it back with no flag
                ' involved.
                SetField(Me.Item(dt740_620.R18_GGBonus726Column), value, dt740_620.R18_GGBonus726Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Text field read through GetFieldString and written through SetField with no check on its
        ''' content.
        ''' </summary>
        Public Property R18_DaCU() As String
            Get
                Return GetFieldString(Me.Item(dt740_620.R18_DaCUColumn), dt740_620.R18_DaCUColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me.Item(dt740_620.R18_DaCUColumn), value, dt740_620.R18_DaCUColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' R19_CodPen opens the R19 group, which mirrors the R18 properties column for column but
        ''' binds each one to an R19 column.
        ''' </summary>
        Public Property R19_CodPen() As Short
            Get
                Return GetFieldShort(Me.Item(dt740_620.R19_CodPenColumn), dt740_620.R19_CodPenColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' Contains is a substring test on this pipe-separated list, not a lookup of whole
                ' codes. Every code here is one digit between separators, so a negative or
                ' multi-digit value never matches. Adding a multi-digit code would also admit any
                ' shorter number found inside it, such as 1 inside 12.
                If Not "0|1|2|3|4|7|8|9".Contains(value.ToString()) Then
                    ' MsgBox called without a style argument uses its default OkOnly button, so
                    ' this warning behaves like the ones in the other part that pass
                    ' MsgBoxStyle.OkOnly explicitly.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R19_CodPen della tabella 740_620", value.ToString()))
                    ' A rejected value only shows a warning and returns. The column keeps whatever
                    ' it held before, and the caller gets no exception or flag to detect the
                    ' refusal.
                    Return
                End If
                ' Example: 9 becomes "9", found at the end of the list, so it is stored here. 6
                ' becomes "6", which is absent, so the message appears instead.
                SetField(Me.Item(dt740_620.R19_CodPenColumn), value, dt740_620.R19_CodPenColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' R19_TfrAssente allows the same three codes as R18_TfrAssente, but the list literal is
        ''' written again here.
        ''' </summary>
        Public Property R19_TfrAssente() As Short
            Get
                Return GetFieldShort(Me.Item(dt740_620.R19_TfrAssenteColumn), dt740_620.R19_TfrAssenteColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' Same substring test as the other coded fields: only 0, 1 and 2 pass, while 5 or
                ' -1 are refused with a warning.
                If Not "0|1|2".Contains(value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R19_TfrAssente della tabella 740_620", value.ToString()))
                    ' Return in a Set accessor ends it just as Exit Property does in the other
                    ' part, so SetField below is skipped.
                    Return
                End If
                ' Example: 1 becomes "1", which "0|1|2" contains, so the value is written.
                SetField(Me.Item(dt740_620.R19_TfrAssenteColumn), value, dt740_620.R19_TfrAssenteColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Stored as text rather than as a coded Short, so no allowed-value check applies.
        ''' </summary>
        Public Property R19_AzzGG() As String
            Get
                Return GetFieldString(Me.Item(dt740_620.R19_AzzGGColumn), dt740_620.R19_AzzGGColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me.Item(dt740_620.R19_AzzGGColumn), value, dt740_620.R19_AzzGGColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' No range check here: any Short, including zero or a negative number, is written to the
        ''' column.
        ''' </summary>
        Public Property R19_GGTot() As Short
            Get
                Return GetFieldShort(Me.Item(dt740_620.R19_GGTotColumn), dt740_620.R19_GGTotColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' A Short cannot exceed 32767, so the type itself is the only bound on this count.
                ' A larger Integer fails in the conversion before this line.
                SetField(Me.Item(dt740_620.R19_GGTotColumn), value, dt740_620.R19_GGTotColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' R19_Redd can be read through this getter, which always passes False, or through the
        ''' overload below with the caller's flag. Writes go through this setter only.
        ''' </summary>
        Public Property R19_Redd() As Long
            Get
                Return GetFieldlong(Me.Item(dt740_620.R19_ReddColumn), dt740_620.R19_ReddColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(dt740_620.R19_ReddColumn), value, dt740_620.R19_ReddColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R19_Redd(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt740_620.R19_ReddColumn), dt740_620.R19_ReddColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property R19_ReddEsteri() As Short
            Get
                Return GetFieldShort(Me.Item(dt740_620.R19_ReddEsteriColumn), dt740_620.R19_ReddEsteriColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' Allowed codes are 0 to 3, 5 and 6. A value of 4 is refused even though it lies
                ' between accepted codes.
                If Not "0|1|2|3|5|6".Contains(value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R19_ReddEsteri della tabella 740_620", value.ToString()))
                    Return
                End If
                ' Example: 3 becomes "3", which is present, so the value is stored. 36 becomes
                ' "36", which is not a substring because a pipe separates each code.
                SetField(Me.Item(dt740_620.R19_ReddEsteriColumn), value, dt740_620.R19_ReddEsteriColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' R19_Riten writes any Long: a negative amount is stored unchanged and is not refused.
        ''' </summary>
        Public Property R19_Riten() As Long
            Get
                Return GetFieldlong(Me.Item(dt740_620.R19_RitenColumn), dt740_620.R19_RitenColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(dt740_620.R19_RitenColumn), value, dt740_620.R19_RitenColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R19_Riten(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt740_620.R19_RitenColumn), dt740_620.R19_RitenColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property R19_RITA() As Long
            Get
                Return GetFieldlong(Me.Item(dt740_620.R19_RITAColumn), dt740_620.R19_RITAColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(dt740_620.R19_RITAColumn), value, dt740_620.R19_RITAColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R19_RITA(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt740_620.R19_RITAColumn), dt740_620.R19_RITAColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property R19_AddReg() As Long
            Get
                Return GetFieldlong(Me.Item(dt740_620.R19_AddRegColumn), dt740_620.R19_AddRegColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(dt740_620.R19_AddRegColumn), value, dt740_620.R19_AddRegColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R19_AddReg(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt740_620.R19_AddRegColumn), dt740_620.R19_AddRegColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' R19_Acc and R19_AccCor read different columns despite the shared prefix. Assigning one
        ''' does not change the other.
        ''' </summary>
        Public Property R19_Acc() As Long
            Get
                Return GetFieldlong(Me.Item(dt740_620.R19_AccColumn), dt740_620.R19_AccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(dt740_620.R19_AccColumn), value, dt740_620.R19_AccColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R19_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt740_620.R19_AccColumn), dt740_620.R19_AccColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property R19_SaldoAddCom() As Long
            Get
                Return GetFieldlong(Me.Item(dt740_620.R19_SaldoAddComColumn), dt740_620.R19_SaldoAddComColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(dt740_620.R19_SaldoAddComColumn), value, dt740_620.R19_SaldoAddComColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R19_SaldoAddCom(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt740_620.R19_SaldoAddComColumn), dt740_620.R19_SaldoAddComColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property R19_AccCor() As Long
            Get
                Return GetFieldlong(Me.Item(dt740_620.R19_AccCorColumn), dt740_620.R19_AccCorColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(dt740_620.R19_AccCorColumn), value, dt740_620.R19_AccCorColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R19_AccCor(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt740_620.R19_AccCorColumn), dt740_620.R19_AccCorColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Unlike the other coded Short fields in this row, this setter checks no allowed values
        ''' and writes any Short.
        ''' </summary>
        Public Property R19_CodTra390() As Short
            Get
                Return GetFieldShort(Me.Item(dt740_620.R19_CodTra390Column), dt740_620.R19_CodTra390Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me.Item(dt740_620.R19_CodTra390Column), value, dt740_620.R19_CodTra390Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' R19_Tra391 is paired with R19_CodTra390 only by name. The code column is a Short and
        ''' this amount is a Long, each in its own cell.
        ''' </summary>
        Public Property R19_Tra391() As Long
            Get
                Return GetFieldlong(Me.Item(dt740_620.R19_Tra391Column), dt740_620.R19_Tra391Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(dt740_620.R19_Tra391Column), value, dt740_620.R19_Tra391Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R19_Tra391(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt740_620.R19_Tra391Column), dt740_620.R19_Tra391Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property R19_QuoReddEse() As Long
            Get
                Return GetFieldlong(Me.Item(dt740_620.R19_QuoReddEseColumn), dt740_620.R19_QuoReddEseColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(dt740_620.R19_QuoReddEseColumn), value, dt740_620.R19_QuoReddEseColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R19_QuoReddEse(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt740_620.R19_QuoReddEseColumn), dt740_620.R19_QuoReddEseColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property R19_Ese463() As Long
            Get
                Return GetFieldlong(Me.Item(dt740_620.R19_Ese463Column), dt740_620.R19_Ese463Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(dt740_620.R19_Ese463Column), value, dt740_620.R19_Ese463Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R19_Ese463(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt740_620.R19_Ese463Column), dt740_620.R19_Ese463Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property R19_RedLav721() As Long
            Get
                Return GetFieldlong(Me.Item(dt740_620.R19_RedLav721Column), dt740_620.R19_RedLav721Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(dt740_620.R19_RedLav721Column), value, dt740_620.R19_RedLav721Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R19_RedLav721(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt740_620.R19_RedLav721Column), dt740_620.R19_RedLav721Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property R19_Bonus723() As Long
            Get
                Return GetFieldlong(Me.Item(dt740_620.R19_Bonus723Column), dt740_620.R19_Bonus723Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(dt740_620.R19_Bonus723Column), value, dt740_620.R19_Bonus723Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R19_Bonus723(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt740_620.R19_Bonus723Column), dt740_620.R19_Bonus723Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' R19_GGBonus726 is a Short with no list or range check, like R18_GGBonus726.
        ''' </summary>
        Public Property R19_GGBonus726() As Short
            Get
                Return GetFieldShort(Me.Item(dt740_620.R19_GGBonus726Column), dt740_620.R19_GGBonus726Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me.Item(dt740_620.R19_GGBonus726Column), value, dt740_620.R19_GGBonus726Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' R19_DaCU is the last R19 member. R20_CodPen below starts the next group with the same
        ''' validated setter pattern.
        ''' </summary>
        Public Property R19_DaCU() As String
            Get
                Return GetFieldString(Me.Item(dt740_620.R19_DaCUColumn), dt740_620.R19_DaCUColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me.Item(dt740_620.R19_DaCUColumn), value, dt740_620.R19_DaCUColumn.ColumnName)
            End Set
        End Property
        Public Property R20_CodPen() As Short
            Get
                Return GetFieldShort(Me.Item(dt740_620.R20_CodPenColumn), dt740_620.R20_CodPenColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' Same code list as R19_CodPen. The check is repeated for each column rather than
                ' shared, so changing one list does not change the other.
                If Not "0|1|2|3|4|7|8|9".Contains(value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R20_CodPen della tabella 740_620", value.ToString()))
                    Return
                End If
                ' Example: 4 becomes "4", which the list contains, so it is stored here. 5 becomes
                ' "5", which is absent, so it triggers the message and this line is skipped.
                SetField(Me.Item(dt740_620.R20_CodPenColumn), value, dt740_620.R20_CodPenColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
