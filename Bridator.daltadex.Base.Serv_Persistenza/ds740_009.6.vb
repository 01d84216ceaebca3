' Exposes typed properties over the columns of the dt740_009 table for one row. Each getter reads
' the cell with GetFieldShort, GetFieldDec or GetFieldlong, and each working setter writes it with
' SetField. Both receive the cell value and the column name. Most numeric columns come in pairs. A
' parameterless form reads and writes the cell. A form taking bolNegative passes that flag to the
' read helper and has an empty setter. The code columns P26Cod_4 to P26Cod_7 and P27SogCar check a
' candidate value against an allowed-value string first. A value not in that string shows a
' message box and leaves the cell unchanged.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_009
    Inherits DataSetBase


    Partial Public Class _740_009Row
        Inherits DataRowBase

        ''' <summary>
        ''' Indexed read of P26Spe_3. The getter hands bolNegative to GetFieldlong as a third
        ''' argument. The setter body is empty, so a value assigned through this form is discarded
        ''' and the stored cell keeps its previous content.
        ''' </summary>
        Public Property P26Spe_3(ByVal bolNegative As Boolean) As Long
            Get
                ' The cell is fetched by indexing the row with the DataColumn object from
                ' dt740_009, and the same column's ColumnName travels alongside it. Every accessor
                ' in this class follows this pattern.
                Return GetFieldlong(Me(Me.dt740_009.P26Spe_3Column), _
                                    Me.dt740_009.P26Spe_3Column.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
            End Set
        End Property

        ''' <summary>
        ''' Short code column. Reading goes straight through GetFieldShort, but writing is gated by
        ''' the membership test in the setter.
        ''' </summary>
        Public Property P26Cod_4() As Short

            Get
                Return GetFieldShort(Me(Me.dt740_009.P26Cod_4Column), _
                                     Me.dt740_009.P26Cod_4Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' The value is wrapped in pipes before searching, so only a whole entry can match.
                ' For example, 1 becomes "|1|", which is absent, so it is rejected even though
                ' "12" and "21" contain the digit 1. 12 becomes "|12|", which is found, so it is
                ' accepted. InStr returns 0 only when the substring is absent.
                If InStr("|0|6|7|8|9|12|13|21|", "|" & Value.ToString & "|") = 0 Then
                    ' A rejected value opens a modal message box from inside the setter and then
                    ' ends normally. No exception reaches the caller, and SetField is skipped, so
                    ' the cell keeps whatever it held before.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P26Cod_4 della tabella 740_009", Value.ToString))
                Else
                    ' Only values present in the allowed list reach SetField.
                    SetField(Me(Me.dt740_009.P26Cod_4Column), _
                            Value, Me.dt740_009.P26Cod_4Column.ColumnName)
                End If
            End Set
        End Property
        ''' <summary>
        ''' Decimal column. This parameterless form reads via GetFieldDec and is the member that
        ''' actually stores a new value, through SetField.
        ''' </summary>
        Public Property P26c1_4() As Decimal

            Get
                Return GetFieldDec(Me(Me.dt740_009.P26c1_4Column), _
                                   Me.dt740_009.P26c1_4Column.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(Me.dt740_009.P26c1_4Column), _
                        Value, Me.dt740_009.P26c1_4Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same column read with the bolNegative flag forwarded to GetFieldDec. Assignments here
        ''' are ignored because the setter is empty, so writes must use the parameterless P26c1_4.
        ''' </summary>
        Public Property P26c1_4(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_009.P26c1_4Column), _
                                   Me.dt740_009.P26c1_4Column.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Decimal)
            End Set
        End Property
        ''' <summary>
        ''' Decimal column with no validation. Any Decimal assigned is passed to SetField unchanged.
        ''' </summary>
        Public Property P26Dic_4() As Decimal

            Get
                Return GetFieldDec(Me(Me.dt740_009.P26Dic_4Column), _
                                   Me.dt740_009.P26Dic_4Column.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(Me.dt740_009.P26Dic_4Column), _
                        Value, Me.dt740_009.P26Dic_4Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flagged read of P26Dic_4. The setter stores nothing.
        ''' </summary>
        Public Property P26Dic_4(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_009.P26Dic_4Column), _
                                   Me.dt740_009.P26Dic_4Column.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Decimal)
            End Set
        End Property

        ''' <summary>
        ''' Long column read through GetFieldlong and written through SetField without range checks.
        ''' </summary>
        Public Property P26Spe_4() As Long

            Get
                Return GetFieldlong(Me(Me.dt740_009.P26Spe_4Column), _
                                    Me.dt740_009.P26Spe_4Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt740_009.P26Spe_4Column), _
                        Value, Me.dt740_009.P26Spe_4Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Reads P26Spe_4 passing bolNegative. Setting through this overload has no effect on the
        ''' row.
        ''' </summary>
        Public Property P26Spe_4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_009.P26Spe_4Column), _
                                    Me.dt740_009.P26Spe_4Column.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
            End Set
        End Property
        ''' <summary>
        ''' Same allowed set as P26Cod_4. The list string is duplicated literally in each of the
        ''' four code setters, so a change to the accepted codes has to be repeated in every copy.
        ''' </summary>
        Public Property P26Cod_5() As Short

            Get
                Return GetFieldShort(Me(Me.dt740_009.P26Cod_5Column), _
                                     Me.dt740_009.P26Cod_5Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Pipe-delimited match as in P26Cod_4. For example, 0 gives "|0|", which is found
                ' at the start of the list, so it is accepted.
                If InStr("|0|6|7|8|9|12|13|21|", "|" & Value.ToString & "|") = 0 Then
                    ' The message names the column explicitly, so it must be edited alongside the
                    ' property if the column is renamed.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P26Cod_5 della tabella 740_009", Value.ToString))
                Else
                    SetField(Me(Me.dt740_009.P26Cod_5Column), _
                            Value, Me.dt740_009.P26Cod_5Column.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Writable Decimal column for group 5. It mirrors P26c1_4 against its own column.
        ''' </summary>
        Public Property P26c1_5() As Decimal

            Get
                Return GetFieldDec(Me(Me.dt740_009.P26c1_5Column), _
                                   Me.dt740_009.P26c1_5Column.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(Me.dt740_009.P26c1_5Column), _
                        Value, Me.dt740_009.P26c1_5Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only in effect. The flag goes to GetFieldDec and the setter does nothing.
        ''' </summary>
        Public Property P26c1_5(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_009.P26c1_5Column), _
                                   Me.dt740_009.P26c1_5Column.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Decimal)
            End Set
        End Property


        ''' <summary>
        ''' Parameterless accessor pair for P26Dic_5, with no checks on write.
        ''' </summary>
        Public Property P26Dic_5() As Decimal

            Get
                Return GetFieldDec(Me(Me.dt740_009.P26Dic_5Column), _
                                   Me.dt740_009.P26Dic_5Column.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(Me.dt740_009.P26Dic_5Column), _
                        Value, Me.dt740_009.P26Dic_5Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Indexed by bolNegative for reading. Assigned values are dropped.
        ''' </summary>
        Public Property P26Dic_5(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_009.P26Dic_5Column), _
                                   Me.dt740_009.P26Dic_5Column.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Decimal)
            End Set
        End Property

        ''' <summary>
        ''' Long column of group 5, read and written through the base helpers directly.
        ''' </summary>
        Public Property P26Spe_5() As Long

            Get
                Return GetFieldlong(Me(Me.dt740_009.P26Spe_5Column), _
                                    Me.dt740_009.P26Spe_5Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt740_009.P26Spe_5Column), _
                        Value, Me.dt740_009.P26Spe_5Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flagged read of P26Spe_5. The empty setter means this form cannot change the cell.
        ''' </summary>
        Public Property P26Spe_5(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_009.P26Spe_5Column), _
                                    Me.dt740_009.P26Spe_5Column.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
            End Set
        End Property
        ''' <summary>
        ''' Code column of group 6, validated against the same pipe-delimited list before SetField.
        ''' </summary>
        Public Property P26Cod_6() As Short

            Get
                Return GetFieldShort(Me(Me.dt740_009.P26Cod_6Column), _
                                     Me.dt740_009.P26Cod_6Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' For example, 5 gives "|5|", which is not in the list, so the message box appears
                ' and the cell is untouched. 21 gives "|21|", which matches the last entry.
                If InStr("|0|6|7|8|9|12|13|21|", "|" & Value.ToString & "|") = 0 Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P26Cod_6 della tabella 740_009", Value.ToString))
                Else
                    SetField(Me(Me.dt740_009.P26Cod_6Column), _
                            Value, Me.dt740_009.P26Cod_6Column.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Decimal column of group 6. Stores any value through SetField.
        ''' </summary>
        Public Property P26c1_6() As Decimal

            Get
                Return GetFieldDec(Me(Me.dt740_009.P26c1_6Column), _
                                   Me.dt740_009.P26c1_6Column.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(Me.dt740_009.P26c1_6Column), _
                        Value, Me.dt740_009.P26c1_6Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Forwards bolNegative to GetFieldDec on read. Writes through this form are ignored.
        ''' </summary>
        Public Property P26c1_6(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_009.P26c1_6Column), _
                                   Me.dt740_009.P26c1_6Column.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Decimal)
            End Set
        End Property


        ''' <summary>
        ''' Plain read and write of P26Dic_6 with no filtering.
        ''' </summary>
        Public Property P26Dic_6() As Decimal

            Get
                Return GetFieldDec(Me(Me.dt740_009.P26Dic_6Column), _
                                   Me.dt740_009.P26Dic_6Column.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(Me.dt740_009.P26Dic_6Column), _
                        Value, Me.dt740_009.P26Dic_6Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flagged read of P26Dic_6. The setter is empty.
        ''' </summary>
        Public Property P26Dic_6(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_009.P26Dic_6Column), _
                                   Me.dt740_009.P26Dic_6Column.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Decimal)
            End Set
        End Property

        ''' <summary>
        ''' Long column of group 6, read with GetFieldlong and stored unchecked.
        ''' </summary>
        Public Property P26Spe_6() As Long

            Get
                Return GetFieldlong(Me(Me.dt740_009.P26Spe_6Column), _
                                    Me.dt740_009.P26Spe_6Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt740_009.P26Spe_6Column), _
                        Value, Me.dt740_009.P26Spe_6Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Passes bolNegative to GetFieldlong. Nothing is written when this overload is assigned.
        ''' </summary>
        Public Property P26Spe_6(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_009.P26Spe_6Column), _
                                    Me.dt740_009.P26Spe_6Column.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
            End Set
        End Property
        ''' <summary>
        ''' Code column of group 7, the last of the four code setters sharing the allowed list.
        ''' </summary>
        Public Property P26Cod_7() As Short

            Get
                Return GetFieldShort(Me(Me.dt740_009.P26Cod_7Column), _
                                     Me.dt740_009.P26Cod_7Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Same whole-entry test. For example, 13 gives "|13|", found, so it is stored. 3
                ' gives "|3|", absent, so it is rejected.
                If InStr("|0|6|7|8|9|12|13|21|", "|" & Value.ToString & "|") = 0 Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P26Cod_7 della tabella 740_009", Value.ToString))
                Else
                    SetField(Me(Me.dt740_009.P26Cod_7Column), _
                            Value, Me.dt740_009.P26Cod_7Column.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Decimal column of group 7. The parameterless form is the writable one.
        ''' </summary>
        Public Property P26c1_7() As Decimal

            Get
                Return GetFieldDec(Me(Me.dt740_009.P26c1_7Column), _
                                   Me.dt740_009.P26c1_7Column.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(Me.dt740_009.P26c1_7Column), _
                        Value, Me.dt740_009.P26c1_7Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flagged read only. The assigned value is discarded.
        ''' </summary>
        Public Property P26c1_7(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_009.P26c1_7Column), _
                                   Me.dt740_009.P26c1_7Column.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Decimal)
            End Set
        End Property


        ''' <summary>
        ''' Decimal column read and written with no validation.
        ''' </summary>
        Public Property P26Dic_7() As Decimal

            Get
                Return GetFieldDec(Me(Me.dt740_009.P26Dic_7Column), _
                                   Me.dt740_009.P26Dic_7Column.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(Me.dt740_009.P26Dic_7Column), _
                        Value, Me.dt740_009.P26Dic_7Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' bolNegative is handed to GetFieldDec. The setter does not touch the row.
        ''' </summary>
        Public Property P26Dic_7(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_009.P26Dic_7Column), _
                                   Me.dt740_009.P26Dic_7Column.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Decimal)
            End Set
        End Property

        ''' <summary>
        ''' Long column of group 7, stored as given.
        ''' </summary>
        Public Property P26Spe_7() As Long

            Get
                Return GetFieldlong(Me(Me.dt740_009.P26Spe_7Column), _
                                    Me.dt740_009.P26Spe_7Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt740_009.P26Spe_7Column), _
                        Value, Me.dt740_009.P26Spe_7Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flagged read of P26Spe_7. Assignments have no effect.
        ''' </summary>
        Public Property P26Spe_7(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_009.P26Spe_7Column), _
                                    Me.dt740_009.P26Spe_7Column.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
            End Set
        End Property

        ''' <summary>
        ''' Short column with no allowed-value check, unlike the code columns. Any Short, including
        ''' negatives, is passed to SetField.
        ''' </summary>
        Public Property NumIns_P26() As Short

            Get
                Return GetFieldShort(Me(Me.dt740_009.NumIns_P26Column), _
                                     Me.dt740_009.NumIns_P26Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(Me.dt740_009.NumIns_P26Column), _
                        Value, Me.dt740_009.NumIns_P26Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Short code column validated in the setter, using a different test from the P26 code
        ''' columns.
        ''' </summary>
        Public Property P27SogCar() As Short

            Get
                Return GetFieldShort(Me(Me.dt740_009.P27SogCarColumn), _
                                     Me.dt740_009.P27SogCarColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' The value is searched as a bare substring of "0|1|2" without surrounding pipes.
                ' The accepted set is still exactly 0, 1 and 2, because no other Short's text,
                ' such as "12" or "-1", occurs in that string. For example, 2 is found at position
                ' 5 and stored, while 10 returns 0 and triggers the message.
                If InStr("0|1|2", Value.ToString) = 0 Then
                    ' On rejection the message is shown and SetField is skipped, so the previous
                    ' code remains.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P27SogCar della tabella 740_009", Value.ToString))
                Else
                    SetField(Me(Me.dt740_009.P27SogCarColumn), _
                        Value, Me.dt740_009.P27SogCarColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Long column with a parameterless read and write pair. Values go to SetField without
        ''' checks.
        ''' </summary>
        Public Property P27c1() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_009.P27c1Column), _
                                    Me.dt740_009.P27c1Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt740_009.P27c1Column), _
                        Value, Me.dt740_009.P27c1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Reads P27c1 with bolNegative forwarded. The empty setter leaves the cell as it was.
        ''' </summary>
        Public Property P27c1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_009.P27c1Column), _
                                    Me.dt740_009.P27c1Column.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
            End Set
        End Property


        ''' <summary>
        ''' Writable Long accessor for P27c2.
        ''' </summary>
        Public Property P27c2() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_009.P27c2Column), _
                                    Me.dt740_009.P27c2Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt740_009.P27c2Column), _
                        Value, Me.dt740_009.P27c2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flag-aware read of P27c2. Values assigned here are not stored.
        ''' </summary>
        Public Property P27c2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_009.P27c2Column), _
                                    Me.dt740_009.P27c2Column.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
            End Set
        End Property


        ''' <summary>
        ''' Writable Long accessor for P27c3, following the same GetFieldlong and SetField path.
        ''' </summary>
        Public Property P27c3() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_009.P27c3Column), _
                                    Me.dt740_009.P27c3Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt740_009.P27c3Column), _
                        Value, Me.dt740_009.P27c3Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Passes bolNegative on read. Assignments through this overload are dropped.
        ''' </summary>
        Public Property P27c3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_009.P27c3Column), _
                                    Me.dt740_009.P27c3Column.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
            End Set
        End Property

        ''' <summary>
        ''' Long column read and written directly through the base helpers.
        ''' </summary>
        Public Property P28c1() As Long

            Get
                Return GetFieldlong(Me(Me.dt740_009.P28c1Column), _
                                    Me.dt740_009.P28c1Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt740_009.P28c1Column), _
                        Value, Me.dt740_009.P28c1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flagged read of P28c1. Only the parameterless P28c1 can change the stored value.
        ''' </summary>
        Public Property P28c1(ByVal bolNegative As Boolean) As Long

            Get
                Return GetFieldlong(Me(Me.dt740_009.P28c1Column), _
                                    Me.dt740_009.P28c1Column.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
            End Set
        End Property
        ''' <summary>
        ''' Writable Long accessor for P28c2 with no validation.
        ''' </summary>
        Public Property P28c2() As Long

            Get
                Return GetFieldlong(Me(Me.dt740_009.P28c2Column), _
                                    Me.dt740_009.P28c2Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt740_009.P28c2Column), _
                        Value, Me.dt740_009.P28c2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Reads P28c2 with the flag forwarded to GetFieldlong. The setter is empty.
        ''' </summary>
        Public Property P28c2(ByVal bolNegative As Boolean) As Long

            Get
                Return GetFieldlong(Me(Me.dt740_009.P28c2Column), _
                                    Me.dt740_009.P28c2Column.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
            End Set
        End Property

        ''' <summary>
        ''' Long column accessed only through this parameterless property, which both reads via
        ''' GetFieldlong and writes via SetField.
        ''' </summary>
        Public Property P28c3() As Long

            Get
                Return GetFieldlong(Me(Me.dt740_009.P28c3Column), _
                                    Me.dt740_009.P28c3Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt740_009.P28c3Column), _
                        Value, Me.dt740_009.P28c3Column.ColumnName)
            End Set
        End Property
    End Class
End Class
