' Adds strongly typed accessors to a typed data-row class for the R24, R25 and R26 column groups
' of the 740_020 table. Each getter reads the raw cell through the base row's Item indexer, using
' the column object held by dt740_020. It passes that cell and the column name to a typed reader
' of the base class: GetFieldlong, GetFieldShort or GetFieldString. Each setter passes the cell,
' the new value and the column name to SetField. Long columns come in pairs: a read-write property
' that always passes False as the flag, and a read-only indexed overload that lets the caller
' choose it. Several Short setters accept only codes from a fixed list; any other value shows a
' message box and leaves the cell as it was.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_020
    Inherits DataSetBase

    Partial Public Class _740_020Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

#Region "Metodi Custom R24"

        ''' <summary>
        ''' Read-only overload that passes the caller's bolNegative flag unchanged to GetFieldlong.
        ''' Whatever the flag changes in the returned value is decided inside GetFieldlong, not
        ''' here.
        ''' </summary>
        Public ReadOnly Property R24_Ese463(ByVal bolNegative As Boolean) As Long
            Get
                ' The same column object supplies both the cell, through MyBase.Item, and the name
                ' string, so the value and the name passed to the reader always refer to one
                ' column.
                Return Me.GetFieldlong(MyBase.Item(Me.dt740_020.R24_Ese463Column), Me.dt740_020.R24_Ese463Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The plain read-write form of a Long column fixes the flag to False. Callers that need
        ''' the other reading use the indexed overload just below, which shares the same name.
        ''' </summary>
        Public Property R24_RedLav721 As Long
            Get
                Return Me.GetFieldlong(MyBase.Item(Me.dt740_020.R24_RedLav721Column), Me.dt740_020.R24_RedLav721Column.ColumnName, False)
            End Get
            Set(value As Long)
                ' SetField receives the current cell together with the new value and the column
                ' name. Conversion and any change tracking happen in the base class, not in this
                ' wrapper.
                MyBase.SetField(MyBase.Item(Me.dt740_020.R24_RedLav721Column), value, Me.dt740_020.R24_RedLav721Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Indexed overload of R24_RedLav721. VB resolves the two properties by argument count:
        ''' R24_RedLav721 means the read-write form, and R24_RedLav721(True) means this one.
        ''' </summary>
        Public ReadOnly Property R24_RedLav721(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(MyBase.Item(Me.dt740_020.R24_RedLav721Column), Me.dt740_020.R24_RedLav721Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same read-write plus flag-overload pattern as R24_RedLav721, applied to the R24_Bonus723
        ''' column.
        ''' </summary>
        Public Property R24_Bonus723 As Long
            Get
                Return Me.GetFieldlong(MyBase.Item(Me.dt740_020.R24_Bonus723Column), Me.dt740_020.R24_Bonus723Column.ColumnName, False)
            End Get
            Set(value As Long)
                MyBase.SetField(MyBase.Item(Me.dt740_020.R24_Bonus723Column), value, Me.dt740_020.R24_Bonus723Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R24_Bonus723(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(MyBase.Item(Me.dt740_020.R24_Bonus723Column), Me.dt740_020.R24_Bonus723Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Short columns have no flag overload, because GetFieldShort takes only the cell and the
        ''' column name.
        ''' </summary>
        Public Property R24_GGBonus726 As Short
            Get
                Return Me.GetFieldShort(MyBase.Item(Me.dt740_020.R24_GGBonus726Column), Me.dt740_020.R24_GGBonus726Column.ColumnName)
            End Get
            Set(value As Short)
                ' This setter performs no range check, unlike the coded Short columns further
                ' down, so any Short value is written.
                MyBase.SetField(MyBase.Item(Me.dt740_020.R24_GGBonus726Column), value, Me.dt740_020.R24_GGBonus726Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' String column read through GetFieldString. Whatever it returns for a null or empty cell
        ''' is what callers see.
        ''' </summary>
        Public Property R24_DaCU As String
            Get
                Return Me.GetFieldString(MyBase.Item(Me.dt740_020.R24_DaCUColumn), Me.dt740_020.R24_DaCUColumn.ColumnName)
            End Get
            Set(value As String)
                MyBase.SetField(MyBase.Item(Me.dt740_020.R24_DaCUColumn), value, Me.dt740_020.R24_DaCUColumn.ColumnName)
            End Set
        End Property
#End Region

#Region "Metodi Custom R25"
        ''' <summary>
        ''' First coded column: the getter is an unchecked read, while the setter admits only the
        ''' listed codes.
        ''' </summary>
        Public Property R25_CodPen As Short
            Get
                Return Me.GetFieldShort(MyBase.Item(Me.dt740_020.R25_CodPenColumn), Me.dt740_020.R25_CodPenColumn.ColumnName)
            End Get
            Set(value As Short)
                ' Membership test by substring search on the text form of value. Because the
                ' allowed single digits are separated by pipes, only an exact single-digit match
                ' can succeed. For example, 4 gives "4", which is found and written. 5 gives "5",
                ' which is not found and is rejected. 12 gives "12", which is not a substring and
                ' is rejected. -1 gives "-1", which is also rejected.
                If Not "0|1|2|3|4|7|8|9".Contains(value.ToString) Then
                    ' A rejected value only raises a modal message naming the value, column and
                    ' table. The setter then returns normally without throwing, so the cell keeps
                    ' its previous content. A caller can detect the refusal only by reading the
                    ' property back.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R25_CodPen della tabella 740_020", value.ToString))
                Else
                    ' Reached only for an accepted code; this is the single write path for the
                    ' column.
                    MyBase.SetField(MyBase.Item(Me.dt740_020.R25_CodPenColumn), value, Me.dt740_020.R25_CodPenColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Coded column with a narrower list: only 0, 1 and 2 pass the check.
        ''' </summary>
        Public Property R25_TfrAssente As Short
            Get
                Return Me.GetFieldShort(MyBase.Item(Me.dt740_020.R25_TfrAssenteColumn), Me.dt740_020.R25_TfrAssenteColumn.ColumnName)
            End Get
            Set(value As Short)
                ' Same substring membership test. For example, 3 becomes "3", which is absent from
                ' "0|1|2", so the message is shown and nothing is written.
                If Not "0|1|2".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R25_TfrAssente della tabella 740_020", value.ToString))
                Else
                    MyBase.SetField(MyBase.Item(Me.dt740_020.R25_TfrAssenteColumn), value, Me.dt740_020.R25_TfrAssenteColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Plain String column with no validation on write.
        ''' </summary>
        Public Property R25_AzzGG As String
            Get
                Return Me.GetFieldString(MyBase.Item(Me.dt740_020.R25_AzzGGColumn), Me.dt740_020.R25_AzzGGColumn.ColumnName)
            End Get
            Set(value As String)
                MyBase.SetField(MyBase.Item(Me.dt740_020.R25_AzzGGColumn), value, Me.dt740_020.R25_AzzGGColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Plain Short column. Neither the getter nor the setter constrains the range beyond what
        ''' the Short type allows.
        ''' </summary>
        Public Property R25_GGTot As Short
            Get
                Return Me.GetFieldShort(MyBase.Item(Me.dt740_020.R25_GGTotColumn), Me.dt740_020.R25_GGTotColumn.ColumnName)
            End Get
            Set(value As Short)
                MyBase.SetField(MyBase.Item(Me.dt740_020.R25_GGTotColumn), value, Me.dt740_020.R25_GGTotColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Coded column whose list skips 4. Values 0 to 3, 5 and 6 are stored, and 4 is refused.
        ''' </summary>
        Public Property R25_ReddEsteri As Short
            Get
                Return Me.GetFieldShort(MyBase.Item(Me.dt740_020.R25_ReddEsteriColumn), Me.dt740_020.R25_ReddEsteriColumn.ColumnName)
            End Get
            Set(value As Short)
                ' For example, 4 becomes "4", which the list "0|1|2|3|5|6" does not contain, so
                ' the branch shows the message. 6 is found and falls through to SetField.
                If Not "0|1|2|3|5|6".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R25_ReddEsteri della tabella 740_020", value.ToString))
                Else
                    MyBase.SetField(MyBase.Item(Me.dt740_020.R25_ReddEsteriColumn), value, Me.dt740_020.R25_ReddEsteriColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Read-write Long column. Its indexed overload below differs only in forwarding the
        ''' caller's flag instead of False.
        ''' </summary>
        Public Property R25_Redd As Long
            Get
                Return Me.GetFieldlong(MyBase.Item(Me.dt740_020.R25_ReddColumn), Me.dt740_020.R25_ReddColumn.ColumnName, False)
            End Get
            Set(value As Long)
                MyBase.SetField(MyBase.Item(Me.dt740_020.R25_ReddColumn), value, Me.dt740_020.R25_ReddColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Both overloads read the same cell. Only the flag passed to GetFieldlong differs, so
        ''' R25_Redd equals R25_Redd(False).
        ''' </summary>
        Public ReadOnly Property R25_Redd(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(MyBase.Item(Me.dt740_020.R25_ReddColumn), Me.dt740_020.R25_ReddColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same pairing for R25_Riten. As with R25_Redd, R25_Riten and R25_Riten(False) give the
        ''' same result.
        ''' </summary>
        Public Property R25_Riten As Long
            Get
                Return Me.GetFieldlong(MyBase.Item(Me.dt740_020.R25_RitenColumn), Me.dt740_020.R25_RitenColumn.ColumnName, False)
            End Get
            Set(value As Long)
                MyBase.SetField(MyBase.Item(Me.dt740_020.R25_RitenColumn), value, Me.dt740_020.R25_RitenColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R25_Riten(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(MyBase.Item(Me.dt740_020.R25_RitenColumn), Me.dt740_020.R25_RitenColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same Long pairing for the R25_RITA column.
        ''' </summary>
        Public Property R25_RITA As Long
            Get
                Return Me.GetFieldlong(MyBase.Item(Me.dt740_020.R25_RITAColumn), Me.dt740_020.R25_RITAColumn.ColumnName, False)
            End Get
            Set(value As Long)
                MyBase.SetField(MyBase.Item(Me.dt740_020.R25_RITAColumn), value, Me.dt740_020.R25_RITAColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R25_RITA(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(MyBase.Item(Me.dt740_020.R25_RITAColumn), Me.dt740_020.R25_RITAColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same Long pairing for R25_AddReg. The setter writes any Long value without validation.
        ''' </summary>
        Public Property R25_AddReg As Long
            Get
                Return Me.GetFieldlong(MyBase.Item(Me.dt740_020.R25_AddRegColumn), Me.dt740_020.R25_AddRegColumn.ColumnName, False)
            End Get
            Set(value As Long)
                MyBase.SetField(MyBase.Item(Me.dt740_020.R25_AddRegColumn), value, Me.dt740_020.R25_AddRegColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R25_AddReg(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(MyBase.Item(Me.dt740_020.R25_AddRegColumn), Me.dt740_020.R25_AddRegColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same Long pairing for R25_Acc.
        ''' </summary>
        Public Property R25_Acc As Long
            Get
                Return Me.GetFieldlong(MyBase.Item(Me.dt740_020.R25_AccColumn), Me.dt740_020.R25_AccColumn.ColumnName, False)
            End Get
            Set(value As Long)
                MyBase.SetField(MyBase.Item(Me.dt740_020.R25_AccColumn), value, Me.dt740_020.R25_AccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R25_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(MyBase.Item(Me.dt740_020.R25_AccColumn), Me.dt740_020.R25_AccColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same Long pairing for R25_SaldoAddCom.
        ''' </summary>
        Public Property R25_SaldoAddCom As Long
            Get
                Return Me.GetFieldlong(MyBase.Item(Me.dt740_020.R25_SaldoAddComColumn), Me.dt740_020.R25_SaldoAddComColumn.ColumnName, False)
            End Get
            Set(value As Long)
                MyBase.SetField(MyBase.Item(Me.dt740_020.R25_SaldoAddComColumn), value, Me.dt740_020.R25_SaldoAddComColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R25_SaldoAddCom(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(MyBase.Item(Me.dt740_020.R25_SaldoAddComColumn), Me.dt740_020.R25_SaldoAddComColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same Long pairing for R25_AccCor.
        ''' </summary>
        Public Property R25_AccCor As Long
            Get
                Return Me.GetFieldlong(MyBase.Item(Me.dt740_020.R25_AccCorColumn), Me.dt740_020.R25_AccCorColumn.ColumnName, False)
            End Get
            Set(value As Long)
                MyBase.SetField(MyBase.Item(Me.dt740_020.R25_AccCorColumn), value, Me.dt740_020.R25_AccCorColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R25_AccCor(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(MyBase.Item(Me.dt740_020.R25_AccCorColumn), Me.dt740_020.R25_AccCorColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Coded column sharing the 0–2 list of R25_TfrAssente. The two checks are separate
        ''' literals, so changing one list does not change the other.
        ''' </summary>
        Public Property R25_CodTra390 As Short
            Get
                Return Me.GetFieldShort(MyBase.Item(Me.dt740_020.R25_CodTra390Column), Me.dt740_020.R25_CodTra390Column.ColumnName)
            End Get
            Set(value As Short)
                ' For example, 2 becomes "2", which is found and stored. 7 is not found, so the
                ' message appears and the write is skipped.
                If Not "0|1|2".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R25_CodTra390 della tabella 740_020", value.ToString))
                Else
                    MyBase.SetField(MyBase.Item(Me.dt740_020.R25_CodTra390Column), value, Me.dt740_020.R25_CodTra390Column.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Same Long pairing for R25_Tra391. Nothing here ties its value to the R25_CodTra390 code
        ''' above, so the two columns can be set independently.
        ''' </summary>
        Public Property R25_Tra391 As Long
            Get
                Return Me.GetFieldlong(MyBase.Item(Me.dt740_020.R25_Tra391Column), Me.dt740_020.R25_Tra391Column.ColumnName, False)
            End Get
            Set(value As Long)
                MyBase.SetField(MyBase.Item(Me.dt740_020.R25_Tra391Column), value, Me.dt740_020.R25_Tra391Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R25_Tra391(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(MyBase.Item(Me.dt740_020.R25_Tra391Column), Me.dt740_020.R25_Tra391Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same Long pairing for R25_QuoReddEse.
        ''' </summary>
        Public Property R25_QuoReddEse As Long
            Get
                Return Me.GetFieldlong(MyBase.Item(Me.dt740_020.R25_QuoReddEseColumn), Me.dt740_020.R25_QuoReddEseColumn.ColumnName, False)
            End Get
            Set(value As Long)
                MyBase.SetField(MyBase.Item(Me.dt740_020.R25_QuoReddEseColumn), value, Me.dt740_020.R25_QuoReddEseColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R25_QuoReddEse(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(MyBase.Item(Me.dt740_020.R25_QuoReddEseColumn), Me.dt740_020.R25_QuoReddEseColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Read-write form for the R25 column of the same name; its indexed overload follows.
        ''' </summary>
        Public Property R25_Ese463 As Long
            Get
                Return Me.GetFieldlong(MyBase.Item(Me.dt740_020.R25_Ese463Column), Me.dt740_020.R25_Ese463Column.ColumnName, False)
            End Get
            Set(value As Long)
                MyBase.SetField(MyBase.Item(Me.dt740_020.R25_Ese463Column), value, Me.dt740_020.R25_Ese463Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R25_Ese463(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(MyBase.Item(Me.dt740_020.R25_Ese463Column), Me.dt740_020.R25_Ese463Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' R25 counterpart of R24_RedLav721, built in the same way but bound to a different column
        ''' object.
        ''' </summary>
        Public Property R25_RedLav721 As Long
            Get
                Return Me.GetFieldlong(MyBase.Item(Me.dt740_020.R25_RedLav721Column), Me.dt740_020.R25_RedLav721Column.ColumnName, False)
            End Get
            Set(value As Long)
                MyBase.SetField(MyBase.Item(Me.dt740_020.R25_RedLav721Column), value, Me.dt740_020.R25_RedLav721Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R25_RedLav721(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(MyBase.Item(Me.dt740_020.R25_RedLav721Column), Me.dt740_020.R25_RedLav721Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' R25 counterpart of R24_Bonus723, built in the same way.
        ''' </summary>
        Public Property R25_Bonus723 As Long
            Get
                Return Me.GetFieldlong(MyBase.Item(Me.dt740_020.R25_Bonus723Column), Me.dt740_020.R25_Bonus723Column.ColumnName, False)
            End Get
            Set(value As Long)
                MyBase.SetField(MyBase.Item(Me.dt740_020.R25_Bonus723Column), value, Me.dt740_020.R25_Bonus723Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R25_Bonus723(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(MyBase.Item(Me.dt740_020.R25_Bonus723Column), Me.dt740_020.R25_Bonus723Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' R25 counterpart of R24_GGBonus726; it is an unvalidated Short, just like the R24
        ''' version.
        ''' </summary>
        Public Property R25_GGBonus726 As Short
            Get
                Return Me.GetFieldShort(MyBase.Item(Me.dt740_020.R25_GGBonus726Column), Me.dt740_020.R25_GGBonus726Column.ColumnName)
            End Get
            Set(value As Short)
                MyBase.SetField(MyBase.Item(Me.dt740_020.R25_GGBonus726Column), value, Me.dt740_020.R25_GGBonus726Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' R25 counterpart of R24_DaCU, an unvalidated String column.
        ''' </summary>
        Public Property R25_DaCU As String
            Get
                Return Me.GetFieldString(MyBase.Item(Me.dt740_020.R25_DaCUColumn), Me.dt740_020.R25_DaCUColumn.ColumnName)
            End Get
            Set(value As String)
                MyBase.SetField(MyBase.Item(Me.dt740_020.R25_DaCUColumn), value, Me.dt740_020.R25_DaCUColumn.ColumnName)
            End Set
        End Property

#End Region

#Region "Metodi Custom R26"
        ''' <summary>
        ''' R26 counterpart of R25_CodPen. It uses the same allowed codes, but copied as a separate
        ''' literal, so the two lists must be kept in step by hand.
        ''' </summary>
        Public Property R26_CodPen As Short
            Get
                Return Me.GetFieldShort(MyBase.Item(Me.dt740_020.R26_CodPenColumn), Me.dt740_020.R26_CodPenColumn.ColumnName)
            End Get
            Set(value As Short)
                ' Same membership test as R25_CodPen. 9 is stored, while 5 and 6 are refused with
                ' a message that names R26_CodPen.
                If Not "0|1|2|3|4|7|8|9".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R26_CodPen della tabella 740_020", value.ToString))
                Else
                    MyBase.SetField(MyBase.Item(Me.dt740_020.R26_CodPenColumn), value, Me.dt740_020.R26_CodPenColumn.ColumnName)
                End If
            End Set
        End Property

#End Region

    End Class
End Class
