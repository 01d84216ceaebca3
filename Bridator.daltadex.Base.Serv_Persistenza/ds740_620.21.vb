' Exposes typed accessors for the columns of one row of the 740_620 table, inside the partial
' ds740_620 dataset, by delegating every read and write to helpers inherited from DataRowBase.
' Each getter passes the row's current value, taken from the column object on dt740_620, to
' GetFieldlong, GetFieldShort or GetFieldString, along with that column's name. Each setter hands
' the new value and column name to SetField. Long columns usually get two overloads that share one
' column: a parameterless read/write property, and a read-only property that takes a bolNegative
' flag. Three Short setters accept only values from a fixed list and show a message box for
' anything else.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_620
    Inherits DataSetBase

    Partial Public Class _740_620Row
        Inherits DataRowBase

        ''' <summary>
        ''' Read-only overload: the caller's bolNegative flag goes unchanged to GetFieldlong, so any
        ''' sign handling is decided there, not in this row class.
        ''' </summary>
        Public Overloads ReadOnly Property R26_Riten(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_620.R26_RitenColumn), dt740_620.R26_RitenColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Parameterless form of the Long overload pair; both forms read the same R26_RITA column,
        ''' so a value written here is what the flagged overload below reads back.
        ''' </summary>
        Public Overloads Property R26_RITA() As Long
            Get
                ' Passing False pins the flag, so this getter always behaves like calling the
                ' flagged overload with bolNegative = False.
                Return Me.GetFieldlong(Me.Item(dt740_620.R26_RITAColumn), dt740_620.R26_RITAColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Writes are not checked here; any Long goes to SetField together with the column
                ' name.
                Me.SetField(Me.Item(dt740_620.R26_RITAColumn), Value, dt740_620.R26_RITAColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' No setter exists on the flagged overload, so writes must go through the parameterless
        ''' property.
        ''' </summary>
        Public Overloads ReadOnly Property R26_RITA(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_620.R26_RITAColumn), dt740_620.R26_RITAColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Same pattern as R26_RITA: the getter fixes the flag at False, and the setter stores the
        ''' raw Long through SetField.
        ''' </summary>
        Public Overloads Property R26_AddReg() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_620.R26_AddRegColumn), dt740_620.R26_AddRegColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(dt740_620.R26_AddRegColumn), Value, dt740_620.R26_AddRegColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property R26_AddReg(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_620.R26_AddRegColumn), dt740_620.R26_AddRegColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Read/write accessor over R26_AccColumn; it pairs with the flagged read-only overload
        ''' that follows.
        ''' </summary>
        Public Overloads Property R26_Acc() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_620.R26_AccColumn), dt740_620.R26_AccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(dt740_620.R26_AccColumn), Value, dt740_620.R26_AccColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property R26_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_620.R26_AccColumn), dt740_620.R26_AccColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Follows the two-overload Long pattern with no range or sign check on the setter.
        ''' </summary>
        Public Overloads Property R26_SaldoAddCom() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_620.R26_SaldoAddComColumn), dt740_620.R26_SaldoAddComColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(dt740_620.R26_SaldoAddComColumn), Value, dt740_620.R26_SaldoAddComColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property R26_SaldoAddCom(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_620.R26_SaldoAddComColumn), dt740_620.R26_SaldoAddComColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Same two-overload Long pattern as the other R26 amount columns, bound to
        ''' R26_AccCorColumn.
        ''' </summary>
        Public Overloads Property R26_AccCor() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_620.R26_AccCorColumn), dt740_620.R26_AccCorColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(dt740_620.R26_AccCorColumn), Value, dt740_620.R26_AccCorColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property R26_AccCor(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_620.R26_AccCorColumn), dt740_620.R26_AccCorColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Short column read through GetFieldShort, which takes no flag, so this property has only
        ''' one form and no Overloads modifier.
        ''' </summary>
        Public Property R26_CodTra390() As Short
            Get
                Return Me.GetFieldShort(Me.Item(dt740_620.R26_CodTra390Column), dt740_620.R26_CodTra390Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me.Item(dt740_620.R26_CodTra390Column), Value, dt740_620.R26_CodTra390Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Long pair over R26_Tra391Column; the getter and setter use the same column object, so
        ''' reads and writes stay in step.
        ''' </summary>
        Public Overloads Property R26_Tra391() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_620.R26_Tra391Column), dt740_620.R26_Tra391Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(dt740_620.R26_Tra391Column), Value, dt740_620.R26_Tra391Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property R26_Tra391(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_620.R26_Tra391Column), dt740_620.R26_Tra391Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Two-overload Long accessor for R26_QuoReddEseColumn; the setter is unvalidated.
        ''' </summary>
        Public Overloads Property R26_QuoReddEse() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_620.R26_QuoReddEseColumn), dt740_620.R26_QuoReddEseColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(dt740_620.R26_QuoReddEseColumn), Value, dt740_620.R26_QuoReddEseColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property R26_QuoReddEse(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_620.R26_QuoReddEseColumn), dt740_620.R26_QuoReddEseColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Same pattern bound to R26_Ese463Column.
        ''' </summary>
        Public Overloads Property R26_Ese463() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_620.R26_Ese463Column), dt740_620.R26_Ese463Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(dt740_620.R26_Ese463Column), Value, dt740_620.R26_Ese463Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property R26_Ese463(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_620.R26_Ese463Column), dt740_620.R26_Ese463Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Same pattern bound to R26_RedLav721Column.
        ''' </summary>
        Public Overloads Property R26_RedLav721() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_620.R26_RedLav721Column), dt740_620.R26_RedLav721Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(dt740_620.R26_RedLav721Column), Value, dt740_620.R26_RedLav721Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property R26_RedLav721(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_620.R26_RedLav721Column), dt740_620.R26_RedLav721Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Same pattern bound to R26_Bonus723Column.
        ''' </summary>
        Public Overloads Property R26_Bonus723() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_620.R26_Bonus723Column), dt740_620.R26_Bonus723Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(dt740_620.R26_Bonus723Column), Value, dt740_620.R26_Bonus723Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property R26_Bonus723(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_620.R26_Bonus723Column), dt740_620.R26_Bonus723Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Short accessor with no allowed-value list, unlike R27_CodPen below, so any Short reaches
        ''' SetField.
        ''' </summary>
        Public Property R26_GGBonus726() As Short
            Get
                Return Me.GetFieldShort(Me.Item(dt740_620.R26_GGBonus726Column), dt740_620.R26_GGBonus726Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me.Item(dt740_620.R26_GGBonus726Column), Value, dt740_620.R26_GGBonus726Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' String column read through GetFieldString; the setter hands the string to SetField
        ''' without checking it.
        ''' </summary>
        Public Property R26_DaCU() As String
            Get
                Return Me.GetFieldString(Me.Item(dt740_620.R26_DaCUColumn), dt740_620.R26_DaCUColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(dt740_620.R26_DaCUColumn), Value, dt740_620.R26_DaCUColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Short column whose setter limits writes to the codes 0, 1, 2, 3, 4, 7, 8 and 9.
        ''' </summary>
        Public Property R27_CodPen() As Short
            Get
                Return Me.GetFieldShort(Me.Item(dt740_620.R27_CodPenColumn), dt740_620.R27_CodPenColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' The check converts the value to text and searches for it in the pipe-separated
                ' list. For example, 3 gives "3", which is found, so the value is stored. 5 gives
                ' "5", which is absent, so it is rejected. 12 gives "12", which is not a substring
                ' because every digit in the list is separated by a pipe, so it is rejected as
                ' well.
                If "0|1|2|3|4|7|8|9".Contains(Value.ToString()) Then
                    Me.SetField(Me.Item(dt740_620.R27_CodPenColumn), Value, dt740_620.R27_CodPenColumn.ColumnName)
                Else
                    ' A rejected value only raises a modal MsgBox; no exception is thrown and the
                    ' column keeps its previous value, so callers learn of the rejection only by
                    ' reading the property back.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R27_CodPen della tabella 740_620", Value.ToString()))
                End If
            End Set
        End Property
        ''' <summary>
        ''' Short column that accepts only 0, 1 or 2 on write.
        ''' </summary>
        Public Property R27_TfrAssente() As Short
            Get
                Return Me.GetFieldShort(Me.Item(dt740_620.R27_TfrAssenteColumn), dt740_620.R27_TfrAssenteColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' For example, 2 gives "2", which is found in "0|1|2", so it is stored. 3 or -1
                ' give "3" and "-1", neither of which appears, so the message box below is shown
                ' instead.
                If "0|1|2".Contains(Value.ToString()) Then
                    Me.SetField(Me.Item(dt740_620.R27_TfrAssenteColumn), Value, dt740_620.R27_TfrAssenteColumn.ColumnName)
                Else
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R27_TfrAssente della tabella 740_620", Value.ToString()))
                End If
            End Set
        End Property
        ''' <summary>
        ''' String column with no validation, unlike the Short code columns around it.
        ''' </summary>
        Public Property R27_AzzGG() As String
            Get
                Return Me.GetFieldString(Me.Item(dt740_620.R27_AzzGGColumn), dt740_620.R27_AzzGGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(dt740_620.R27_AzzGGColumn), Value, dt740_620.R27_AzzGGColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Plain Short accessor; the setter does not check the range.
        ''' </summary>
        Public Property R27_GGTot() As Short
            Get
                Return Me.GetFieldShort(Me.Item(dt740_620.R27_GGTotColumn), dt740_620.R27_GGTotColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me.Item(dt740_620.R27_GGTotColumn), Value, dt740_620.R27_GGTotColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Long pair for R27_ReddColumn; the read-only overload below passes the caller's flag
        ''' through.
        ''' </summary>
        Public Overloads Property R27_Redd() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_620.R27_ReddColumn), dt740_620.R27_ReddColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(dt740_620.R27_ReddColumn), Value, dt740_620.R27_ReddColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property R27_Redd(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_620.R27_ReddColumn), dt740_620.R27_ReddColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Short column whose allowed codes are 0, 1, 2, 3, 5 and 6. Value 4 is left out, so it is
        ''' rejected.
        ''' </summary>
        Public Property R27_ReddEsteri() As Short
            Get
                Return Me.GetFieldShort(Me.Item(dt740_620.R27_ReddEsteriColumn), dt740_620.R27_ReddEsteriColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' For example, 4 gives "4", which does not appear in "0|1|2|3|5|6", so the field
                ' is left unchanged. 5 gives "5", which is found, so it is written.
                If "0|1|2|3|5|6".Contains(Value.ToString()) Then
                    Me.SetField(Me.Item(dt740_620.R27_ReddEsteriColumn), Value, dt740_620.R27_ReddEsteriColumn.ColumnName)
                Else
                    ' As with the other checked columns, the rejection is reported only through
                    ' MsgBox, and control returns to the caller normally.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R27_ReddEsteri della tabella 740_620", Value.ToString()))
                End If
            End Set
        End Property
        ''' <summary>
        ''' R27 counterpart of the R26 Long pairs: the getter fixes the flag at False, and the
        ''' flagged overload is read-only.
        ''' </summary>
        Public Overloads Property R27_Riten() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_620.R27_RitenColumn), dt740_620.R27_RitenColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(dt740_620.R27_RitenColumn), Value, dt740_620.R27_RitenColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property R27_Riten(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_620.R27_RitenColumn), dt740_620.R27_RitenColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Long pair over R27_RITAColumn, following the same get/set pattern.
        ''' </summary>
        Public Overloads Property R27_RITA() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_620.R27_RITAColumn), dt740_620.R27_RITAColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(dt740_620.R27_RITAColumn), Value, dt740_620.R27_RITAColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property R27_RITA(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_620.R27_RITAColumn), dt740_620.R27_RITAColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Long pair over R27_AddRegColumn; the setter stores any Long.
        ''' </summary>
        Public Overloads Property R27_AddReg() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_620.R27_AddRegColumn), dt740_620.R27_AddRegColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(dt740_620.R27_AddRegColumn), Value, dt740_620.R27_AddRegColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property R27_AddReg(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_620.R27_AddRegColumn), dt740_620.R27_AddRegColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Long pair over R27_AccColumn.
        ''' </summary>
        Public Overloads Property R27_Acc() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_620.R27_AccColumn), dt740_620.R27_AccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(dt740_620.R27_AccColumn), Value, dt740_620.R27_AccColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property R27_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_620.R27_AccColumn), dt740_620.R27_AccColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Long pair over R27_SaldoAddComColumn; both overloads read the same column, and only this
        ''' one can write it.
        ''' </summary>
        Public Overloads Property R27_SaldoAddCom() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_620.R27_SaldoAddComColumn), dt740_620.R27_SaldoAddComColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(dt740_620.R27_SaldoAddComColumn), Value, dt740_620.R27_SaldoAddComColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property R27_SaldoAddCom(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_620.R27_SaldoAddComColumn), dt740_620.R27_SaldoAddComColumn.ColumnName, bolNegative)
            End Get
        End Property
    End Class

End Class
