' Typed read and write access to the columns of one row of table 740_020, as a partial piece of
' the dataset class and its row class. Each getter reads the row's raw value for a column through
' the default indexer and passes it, with the column's name, to a base-class helper that returns a
' Long, Short or String. Each setter passes the new value and the column name to the base
' SetField. Code-list columns first test the value against a pipe-separated list; a rejected value
' raises a message box and leaves the column as it was. Most Long columns also have a read-only
' overload that forwards a caller-chosen flag to the same helper.
Imports Bridator.Framework.Base.Serv_DefBase
Partial Public Class ds740_020
    Inherits DataSetBase
    Partial Public Class _740_020Row
        Inherits DataRowBase

        ''' <summary>
        ''' Every Long property follows this pattern: the column object comes from dt740_020, and
        ''' the same object is used for both the indexer lookup and the name, so they always refer
        ''' to the same column. The plain getter always passes False as the third argument of
        ''' GetFieldlong.
        ''' </summary>
        Public Property R13_AccCor As Long
            Get
                Return Me.GetFieldlong(Me(dt740_020.R13_AccCorColumn), dt740_020.R13_AccCorColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(dt740_020.R13_AccCorColumn), value, dt740_020.R13_AccCorColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This overload reads the same column as the read/write property above but lets the caller
        ''' choose the flag that the plain getter fixes at False. It has no setter, so writes still
        ''' go through the parameterless property.
        ''' </summary>
        Public ReadOnly Property R13_AccCor(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_020.R13_AccCorColumn), dt740_020.R13_AccCorColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property R13_CodTra390 As Short
            Get
                ' Short columns are read through GetFieldShort, which takes no flag, so none of
                ' the Short properties has a flagged overload.
                Return Me.GetFieldShort(Me(dt740_020.R13_CodTra390Column), dt740_020.R13_CodTra390Column.ColumnName)
            End Get
            Set(value As Short)
                ' The test is a substring search on the value's decimal text. Because the listed
                ' digits are separated by '|', only those single digits can match. For example, 1
                ' gives "1" and passes, 3 gives "3" and fails, 12 gives "12" and fails because
                ' "12" never occurs in "0|1|2", and -1 fails on its minus sign.
                If Not "0|1|2".Contains(value.ToString) Then
                    ' The message names the value, the column and the table. It is shown as a
                    ' modal dialog from inside the setter, so any code that assigns this property
                    ' blocks until a user dismisses it.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R13_CodTra390 della tabella 740_020", value.ToString))
                    ' Leaving here skips SetField, so the column keeps its previous value. No
                    ' exception is raised, so the assigning code carries on as if the write had
                    ' succeeded.
                    Exit Property
                End If
                ' This line is reached only when the value is in the list.
                Me.SetField(Me(dt740_020.R13_CodTra390Column), value, dt740_020.R13_CodTra390Column.ColumnName)
            End Set
        End Property
        Public Property R13_Tra391 As Long
            Get
                ' Same Long read pattern, again with the flag fixed at False.
                Return Me.GetFieldlong(Me(dt740_020.R13_Tra391Column), dt740_020.R13_Tra391Column.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(dt740_020.R13_Tra391Column), value, dt740_020.R13_Tra391Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Flagged read of the same column, with the flag passed straight through.
        ''' </summary>
        Public ReadOnly Property R13_Tra391(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_020.R13_Tra391Column), dt740_020.R13_Tra391Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property R13_QuoReddEse As Long
            Get
                Return Me.GetFieldlong(Me(dt740_020.R13_QuoReddEseColumn), dt740_020.R13_QuoReddEseColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(dt740_020.R13_QuoReddEseColumn), value, dt740_020.R13_QuoReddEseColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R13_QuoReddEse(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_020.R13_QuoReddEseColumn), dt740_020.R13_QuoReddEseColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property R13_Ese463 As Long
            Get
                Return Me.GetFieldlong(Me(dt740_020.R13_Ese463Column), dt740_020.R13_Ese463Column.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(dt740_020.R13_Ese463Column), value, dt740_020.R13_Ese463Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R13_Ese463(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_020.R13_Ese463Column), dt740_020.R13_Ese463Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property R13_RedLav721 As Long
            Get
                Return Me.GetFieldlong(Me(dt740_020.R13_RedLav721Column), dt740_020.R13_RedLav721Column.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(dt740_020.R13_RedLav721Column), value, dt740_020.R13_RedLav721Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R13_RedLav721(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_020.R13_RedLav721Column), dt740_020.R13_RedLav721Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property R13_Bonus723 As Long
            Get
                Return Me.GetFieldlong(Me(dt740_020.R13_Bonus723Column), dt740_020.R13_Bonus723Column.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(dt740_020.R13_Bonus723Column), value, dt740_020.R13_Bonus723Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R13_Bonus723(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_020.R13_Bonus723Column), dt740_020.R13_Bonus723Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Unlike the code-list columns, this Short setter has no list check, so any Short value,
        ''' including negatives, goes straight to SetField.
        ''' </summary>
        Public Property R13_GGBonus726 As Short
            Get
                Return Me.GetFieldShort(Me(dt740_020.R13_GGBonus726Column), dt740_020.R13_GGBonus726Column.ColumnName)
            End Get
            Set(value As Short)
                Me.SetField(Me(dt740_020.R13_GGBonus726Column), value, dt740_020.R13_GGBonus726Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' String columns have no conversion beyond GetFieldString and no validation, so whatever
        ''' string the caller assigns is passed to SetField unchanged.
        ''' </summary>
        Public Property R13_DaCU As String
            Get
                Return Me.GetFieldString(Me(dt740_020.R13_DaCUColumn), dt740_020.R13_DaCUColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(dt740_020.R13_DaCUColumn), value, dt740_020.R13_DaCUColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Its accepted codes are 0 to 4 and 7 to 9, so 5 and 6 are rejected while their neighbours
        ''' pass.
        ''' </summary>
        Public Property R14_CodPen As Short
            Get
                Return Me.GetFieldShort(Me(dt740_020.R14_CodPenColumn), dt740_020.R14_CodPenColumn.ColumnName)
            End Get
            Set(value As Short)
                ' Same substring test as above. For example, 7 gives "7" and is written, while 5
                ' gives "5" and ends in the message box.
                If Not "0|1|2|3|4|7|8|9".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R14_CodPen della tabella 740_020", value.ToString))
                    Exit Property
                End If
                Me.SetField(Me(dt740_020.R14_CodPenColumn), value, dt740_020.R14_CodPenColumn.ColumnName)
            End Set
        End Property
        Public Property R14_TfrAssente As Short
            Get
                Return Me.GetFieldShort(Me(dt740_020.R14_TfrAssenteColumn), dt740_020.R14_TfrAssenteColumn.ColumnName)
            End Get
            Set(value As Short)
                ' This list has the same three codes as the CodTra390 columns, and the check works
                ' the same way.
                If Not "0|1|2".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R14_TfrAssente della tabella 740_020", value.ToString))
                    Exit Property
                End If
                Me.SetField(Me(dt740_020.R14_TfrAssenteColumn), value, dt740_020.R14_TfrAssenteColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Like R13_DaCU, this is a plain string column with no list check.
        ''' </summary>
        Public Property R14_AzzGG As String
            Get
                Return Me.GetFieldString(Me(dt740_020.R14_AzzGGColumn), dt740_020.R14_AzzGGColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(dt740_020.R14_AzzGGColumn), value, dt740_020.R14_AzzGGColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This setter has no range or list check, so any Short value is stored.
        ''' </summary>
        Public Property R14_GGTot As Short
            Get
                Return Me.GetFieldShort(Me(dt740_020.R14_GGTotColumn), dt740_020.R14_GGTotColumn.ColumnName)
            End Get
            Set(value As Short)
                Me.SetField(Me(dt740_020.R14_GGTotColumn), value, dt740_020.R14_GGTotColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This starts the R14 group of Long amount columns, which repeat the R13 pattern of a
        ''' plain read/write property plus a flagged read-only overload.
        ''' </summary>
        Public Property R14_Redd As Long
            Get
                Return Me.GetFieldlong(Me(dt740_020.R14_ReddColumn), dt740_020.R14_ReddColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(dt740_020.R14_ReddColumn), value, dt740_020.R14_ReddColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R14_Redd(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_020.R14_ReddColumn), dt740_020.R14_ReddColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property R14_ReddEsteri As Short
            Get
                Return Me.GetFieldShort(Me(dt740_020.R14_ReddEsteriColumn), dt740_020.R14_ReddEsteriColumn.ColumnName)
            End Get
            Set(value As Short)
                ' Accepted codes are 0, 1, 2, 3, 5 and 6. For example, 4 gives "4", which is not
                ' in the text, so it is rejected; 6 passes.
                If Not "0|1|2|3|5|6".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R14_ReddEsteri della tabella 740_020", value.ToString))
                    Exit Property
                End If
                Me.SetField(Me(dt740_020.R14_ReddEsteriColumn), value, dt740_020.R14_ReddEsteriColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The plain getter passes False as the flag; the overload below lets the caller choose it.
        ''' </summary>
        Public Property R14_Riten As Long
            Get
                Return Me.GetFieldlong(Me(dt740_020.R14_RitenColumn), dt740_020.R14_RitenColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(dt740_020.R14_RitenColumn), value, dt740_020.R14_RitenColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R14_Riten(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_020.R14_RitenColumn), dt740_020.R14_RitenColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property R14_RITA As Long
            Get
                Return Me.GetFieldlong(Me(dt740_020.R14_RITAColumn), dt740_020.R14_RITAColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(dt740_020.R14_RITAColumn), value, dt740_020.R14_RITAColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R14_RITA(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_020.R14_RITAColumn), dt740_020.R14_RITAColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property R14_AddReg As Long
            Get
                Return Me.GetFieldlong(Me(dt740_020.R14_AddRegColumn), dt740_020.R14_AddRegColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(dt740_020.R14_AddRegColumn), value, dt740_020.R14_AddRegColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R14_AddReg(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_020.R14_AddRegColumn), dt740_020.R14_AddRegColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property R14_Acc As Long
            Get
                Return Me.GetFieldlong(Me(dt740_020.R14_AccColumn), dt740_020.R14_AccColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(dt740_020.R14_AccColumn), value, dt740_020.R14_AccColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R14_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_020.R14_AccColumn), dt740_020.R14_AccColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property R14_SaldoAddCom As Long
            Get
                Return Me.GetFieldlong(Me(dt740_020.R14_SaldoAddComColumn), dt740_020.R14_SaldoAddComColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(dt740_020.R14_SaldoAddComColumn), value, dt740_020.R14_SaldoAddComColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R14_SaldoAddCom(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_020.R14_SaldoAddComColumn), dt740_020.R14_SaldoAddComColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property R14_AccCor As Long
            Get
                Return Me.GetFieldlong(Me(dt740_020.R14_AccCorColumn), dt740_020.R14_AccCorColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(dt740_020.R14_AccCorColumn), value, dt740_020.R14_AccCorColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R14_AccCor(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_020.R14_AccCorColumn), dt740_020.R14_AccCorColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' This is the R14 twin of R13_CodTra390, with the same three-code list and the same
        ''' message-and-exit behaviour on a rejected value.
        ''' </summary>
        Public Property R14_CodTra390 As Short
            Get
                Return Me.GetFieldShort(Me(dt740_020.R14_CodTra390Column), dt740_020.R14_CodTra390Column.ColumnName)
            End Get
            Set(value As Short)
                ' For example, assigning 2 writes the value, while assigning 3 shows the dialog
                ' and leaves the stored code unchanged.
                If Not "0|1|2".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R14_CodTra390 della tabella 740_020", value.ToString))
                    Exit Property
                End If
                Me.SetField(Me(dt740_020.R14_CodTra390Column), value, dt740_020.R14_CodTra390Column.ColumnName)
            End Set
        End Property
        Public Property R14_Tra391 As Long
            Get
                Return Me.GetFieldlong(Me(dt740_020.R14_Tra391Column), dt740_020.R14_Tra391Column.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(dt740_020.R14_Tra391Column), value, dt740_020.R14_Tra391Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R14_Tra391(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_020.R14_Tra391Column), dt740_020.R14_Tra391Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The same Long pattern holds here: the read/write property fixes the flag at False, and
        ''' the overload below forwards the caller's choice.
        ''' </summary>
        Public Property R14_QuoReddEse As Long
            Get
                Return Me.GetFieldlong(Me(dt740_020.R14_QuoReddEseColumn), dt740_020.R14_QuoReddEseColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(dt740_020.R14_QuoReddEseColumn), value, dt740_020.R14_QuoReddEseColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R14_QuoReddEse(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_020.R14_QuoReddEseColumn), dt740_020.R14_QuoReddEseColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Only the parameterless read/write form of this column appears here, so its getter always
        ''' passes False as the flag.
        ''' </summary>
        Public Property R14_Ese463 As Long
            Get
                Return Me.GetFieldlong(Me(dt740_020.R14_Ese463Column), dt740_020.R14_Ese463Column.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(dt740_020.R14_Ese463Column), value, dt740_020.R14_Ese463Column.ColumnName)
            End Set
        End Property
    End Class
End Class
