' Typed accessors for one row of the 740_020 table, exposing each column as a Long, Short or
' String property. Every getter passes the row's current cell and the column's name to a base
' helper (GetFieldlong, GetFieldShort or GetFieldString), and every setter passes the new value
' and the column name to SetField, so all conversion and storage happen in DataRowBase. Most Long
' columns come as a pair: a read/write property that passes False as the Boolean argument of
' GetFieldlong, and a read-only overload that forwards the caller's flag instead. A few Short
' setters accept only a fixed list of codes; any other value raises a message box and leaves the
' cell unchanged, without an exception reaching the caller.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_020
    Inherits DataSetBase
    Partial Public Class _740_020Row
        Inherits DataRowBase

        ''' <summary>
        ''' Read-only overload: the caller chooses the Boolean handed to GetFieldlong, and it has no
        ''' setter, so this overload can only read the column.
        ''' </summary>
        Public ReadOnly Property R29_Ese463(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_020.R29_Ese463Column), dt740_020.R29_Ese463Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Read/write form of a Long column: the getter fixes the GetFieldlong flag at False, and
        ''' the setter passes the value straight to SetField with no range or code check.
        ''' </summary>
        Public Property R29_RedLav721() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_020.R29_RedLav721Column), dt740_020.R29_RedLav721Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt740_020.R29_RedLav721Column), value, dt740_020.R29_RedLav721Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Same column as the property above; the only difference is that bolNegative is forwarded
        ''' to GetFieldlong instead of the fixed False, so both forms agree when the caller passes
        ''' False.
        ''' </summary>
        Public ReadOnly Property R29_RedLav721(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_020.R29_RedLav721Column), dt740_020.R29_RedLav721Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property R29_Bonus723() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_020.R29_Bonus723Column), dt740_020.R29_Bonus723Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt740_020.R29_Bonus723Column), value, dt740_020.R29_Bonus723Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R29_Bonus723(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_020.R29_Bonus723Column), dt740_020.R29_Bonus723Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Short columns have no bolNegative overload, because GetFieldShort takes only the cell
        ''' and the column name; this setter stores any Short without checking it against a code
        ''' list.
        ''' </summary>
        Public Property R29_GGBonus726() As Short
            Get
                Return Me.GetFieldShort(Me(dt740_020.R29_GGBonus726Column), dt740_020.R29_GGBonus726Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(dt740_020.R29_GGBonus726Column), value, dt740_020.R29_GGBonus726Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' String column handled through GetFieldString and SetField; no length or content check is
        ''' made here, so whatever string the caller assigns is handed to SetField unchanged.
        ''' </summary>
        Public Property R29_DaCU() As String
            Get
                Return Me.GetFieldString(Me(dt740_020.R29_DaCUColumn), dt740_020.R29_DaCUColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt740_020.R29_DaCUColumn), value, dt740_020.R29_DaCUColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Code column limited to 0, 1, 2, 3, 4, 7, 8 or 9; the getter does no check, so a value
        ''' already in the cell is returned as stored.
        ''' </summary>
        Public Property R30_CodPen() As Short
            Get
                Return Me.GetFieldShort(Me(dt740_020.R30_CodPenColumn), dt740_020.R30_CodPenColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' The check is a substring search of the value's text in the pipe-separated list:
                ' 7 gives "7", which is found, so SetField runs; 5 gives "5", not found, so it is
                ' rejected; 10 gives "10" and -1 gives "-1", neither of which occurs in the list,
                ' so both are rejected too.
                If (Not "0|1|2|3|4|7|8|9".Contains(value.ToString)) Then
                    ' The message box is modal and shown from inside the setter, so the assignment
                    ' waits until it is dismissed; SetField is then skipped, the cell keeps its
                    ' earlier value, and the caller receives no error to react to.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R30_CodPen della tabella 740_020", value.ToString))
                Else
                    Me.SetField(Me(dt740_020.R30_CodPenColumn), value, dt740_020.R30_CodPenColumn.ColumnName)
                End If
            End Set
        End Property
        ''' <summary>
        ''' Accepts only 0, 1 or 2, using the same substring test as R30_CodPen; for example 3 gives
        ''' "3", which is absent from "0|1|2", so a message appears and nothing is stored.
        ''' </summary>
        Public Property R30_TfrAssente() As Short
            Get
                Return Me.GetFieldShort(Me(dt740_020.R30_TfrAssenteColumn), dt740_020.R30_TfrAssenteColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                If (Not "0|1|2".Contains(value.ToString)) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R30_TfrAssente della tabella 740_020", value.ToString))
                Else
                    Me.SetField(Me(dt740_020.R30_TfrAssenteColumn), value, dt740_020.R30_TfrAssenteColumn.ColumnName)
                End If
            End Set
        End Property
        ''' <summary>
        ''' Free-form string column with no allowed-value list, unlike the code columns around it.
        ''' </summary>
        Public Property R30_AzzGG() As String
            Get
                Return Me.GetFieldString(Me(dt740_020.R30_AzzGGColumn), dt740_020.R30_AzzGGColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt740_020.R30_AzzGGColumn), value, dt740_020.R30_AzzGGColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Short column stored without a code check; any Short value, including zero or negatives,
        ''' goes straight to SetField.
        ''' </summary>
        Public Property R30_GGTot() As Short
            Get
                Return Me.GetFieldShort(Me(dt740_020.R30_GGTotColumn), dt740_020.R30_GGTotColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(dt740_020.R30_GGTotColumn), value, dt740_020.R30_GGTotColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' First of the R30 Long amount columns; each has the same two forms, a read/write property
        ''' with the flag fixed at False and a read-only overload taking bolNegative.
        ''' </summary>
        Public Property R30_Redd() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_020.R30_ReddColumn), dt740_020.R30_ReddColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt740_020.R30_ReddColumn), value, dt740_020.R30_ReddColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Forwards bolNegative unchanged to GetFieldlong; with False it returns what R30_Redd()
        ''' returns.
        ''' </summary>
        Public ReadOnly Property R30_Redd(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_020.R30_ReddColumn), dt740_020.R30_ReddColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Allowed codes are 0, 1, 2, 3, 5 and 6; 4 is the gap, so assigning 4 shows the message
        ''' and leaves the cell as it was.
        ''' </summary>
        Public Property R30_ReddEsteri() As Short
            Get
                Return Me.GetFieldShort(Me(dt740_020.R30_ReddEsteriColumn), dt740_020.R30_ReddEsteriColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' Worked case: 6 gives "6", which is found in "0|1|2|3|5|6", so it is stored; 4
                ' gives "4", which is not found, so it is rejected.
                If (Not "0|1|2|3|5|6".Contains(value.ToString)) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R30_ReddEsteri della tabella 740_020", value.ToString))
                Else
                    Me.SetField(Me(dt740_020.R30_ReddEsteriColumn), value, dt740_020.R30_ReddEsteriColumn.ColumnName)
                End If
            End Set
        End Property
        ''' <summary>
        ''' Plain Long amount with no validation on write; only the getter pair differs, through the
        ''' Boolean passed to GetFieldlong.
        ''' </summary>
        Public Property R30_Riten() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_020.R30_RitenColumn), dt740_020.R30_RitenColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt740_020.R30_RitenColumn), value, dt740_020.R30_RitenColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R30_Riten(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_020.R30_RitenColumn), dt740_020.R30_RitenColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Same read/write and read-only pattern as R30_Riten; SetField receives the Long exactly
        ''' as assigned.
        ''' </summary>
        Public Property R30_RITA() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_020.R30_RITAColumn), dt740_020.R30_RITAColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt740_020.R30_RITAColumn), value, dt740_020.R30_RITAColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R30_RITA(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_020.R30_RITAColumn), dt740_020.R30_RITAColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Long column, no write check; the parameterless getter and the overload with False return
        ''' the same value.
        ''' </summary>
        Public Property R30_AddReg() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_020.R30_AddRegColumn), dt740_020.R30_AddRegColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt740_020.R30_AddRegColumn), value, dt740_020.R30_AddRegColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R30_AddReg(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_020.R30_AddRegColumn), dt740_020.R30_AddRegColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Long column in the same two-form pattern; the setter does not look at the other R30
        ''' amounts.
        ''' </summary>
        Public Property R30_Acc() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_020.R30_AccColumn), dt740_020.R30_AccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt740_020.R30_AccColumn), value, dt740_020.R30_AccColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R30_Acc(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_020.R30_AccColumn), dt740_020.R30_AccColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Each setter writes only its own column; no property here updates or recomputes another
        ''' column when this one changes.
        ''' </summary>
        Public Property R30_SaldoAddCom() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_020.R30_SaldoAddComColumn), dt740_020.R30_SaldoAddComColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt740_020.R30_SaldoAddComColumn), value, dt740_020.R30_SaldoAddComColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R30_SaldoAddCom(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_020.R30_SaldoAddComColumn), dt740_020.R30_SaldoAddComColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Long column paired with the read-only overload below, following the same pattern as
        ''' R30_Acc.
        ''' </summary>
        Public Property R30_AccCor() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_020.R30_AccCorColumn), dt740_020.R30_AccCorColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt740_020.R30_AccCorColumn), value, dt740_020.R30_AccCorColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R30_AccCor(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_020.R30_AccCorColumn), dt740_020.R30_AccCorColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Code column accepting 0, 1 or 2 only, checked with the same substring test and message
        ''' as R30_TfrAssente.
        ''' </summary>
        Public Property R30_CodTra390() As Short
            Get
                Return Me.GetFieldShort(Me(dt740_020.R30_CodTra390Column), dt740_020.R30_CodTra390Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' Worked case: 2 gives "2", which is found, so it is stored; 9 gives "9", which is
                ' not in "0|1|2", so the message is shown and the previous value stays.
                If (Not "0|1|2".Contains(value.ToString)) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R30_CodTra390 della tabella 740_020", value.ToString))
                Else
                    Me.SetField(Me(dt740_020.R30_CodTra390Column), value, dt740_020.R30_CodTra390Column.ColumnName)
                End If
            End Set
        End Property
        ''' <summary>
        ''' Long amount stored without reference to R30_CodTra390; the setter accepts any value
        ''' whatever code is set there.
        ''' </summary>
        Public Property R30_Tra391() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_020.R30_Tra391Column), dt740_020.R30_Tra391Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt740_020.R30_Tra391Column), value, dt740_020.R30_Tra391Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R30_Tra391(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_020.R30_Tra391Column), dt740_020.R30_Tra391Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Long column with the usual pair of getters; no validation on write.
        ''' </summary>
        Public Property R30_QuoReddEse() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_020.R30_QuoReddEseColumn), dt740_020.R30_QuoReddEseColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt740_020.R30_QuoReddEseColumn), value, dt740_020.R30_QuoReddEseColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R30_QuoReddEse(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_020.R30_QuoReddEseColumn), dt740_020.R30_QuoReddEseColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' From here the R30 block repeats the R29 column names Ese463, RedLav721, Bonus723,
        ''' GGBonus726 and DaCU with the same types and accessor forms.
        ''' </summary>
        Public Property R30_Ese463() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_020.R30_Ese463Column), dt740_020.R30_Ese463Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt740_020.R30_Ese463Column), value, dt740_020.R30_Ese463Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R30_Ese463(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_020.R30_Ese463Column), dt740_020.R30_Ese463Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Long column; read/write property plus the bolNegative overload below, matching
        ''' R29_RedLav721.
        ''' </summary>
        Public Property R30_RedLav721() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_020.R30_RedLav721Column), dt740_020.R30_RedLav721Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt740_020.R30_RedLav721Column), value, dt740_020.R30_RedLav721Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R30_RedLav721(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_020.R30_RedLav721Column), dt740_020.R30_RedLav721Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Long column mirroring R29_Bonus723, with the same pair of getters.
        ''' </summary>
        Public Property R30_Bonus723() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_020.R30_Bonus723Column), dt740_020.R30_Bonus723Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt740_020.R30_Bonus723Column), value, dt740_020.R30_Bonus723Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R30_Bonus723(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_020.R30_Bonus723Column), dt740_020.R30_Bonus723Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Short column stored without a code check, like R29_GGBonus726.
        ''' </summary>
        Public Property R30_GGBonus726() As Short
            Get
                Return Me.GetFieldShort(Me(dt740_020.R30_GGBonus726Column), dt740_020.R30_GGBonus726Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(dt740_020.R30_GGBonus726Column), value, dt740_020.R30_GGBonus726Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' String column mirroring R29_DaCU; stored as given through SetField.
        ''' </summary>
        Public Property R30_DaCU() As String
            Get
                Return Me.GetFieldString(Me(dt740_020.R30_DaCUColumn), dt740_020.R30_DaCUColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt740_020.R30_DaCUColumn), value, dt740_020.R30_DaCUColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Long column outside the R29 and R30 groups, exposed in the same two forms as the other
        ''' amounts.
        ''' </summary>
        Public Property C16ReddSettTur() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_020.C16ReddSettTurColumn), dt740_020.C16ReddSettTurColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt740_020.C16ReddSettTurColumn), value, dt740_020.C16ReddSettTurColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only overload that forwards the caller's flag to GetFieldlong for C16ReddSettTur;
        ''' with False it matches the read/write property above.
        ''' </summary>
        Public ReadOnly Property C16ReddSettTur(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_020.C16ReddSettTurColumn), dt740_020.C16ReddSettTurColumn.ColumnName, bolNegative)
            End Get
        End Property
    End Class
End Class
