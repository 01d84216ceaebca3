' Adds typed read and write properties to rows of the 740_011 table in ds740_011. Each getter
' passes the current field and its column name to the inherited GetFieldString, GetFieldShort or
' GetFieldDec helper, and each setter passes the new value to SetField. Both the column object and
' its name are taken from dt740_011. Decimal columns pair a plain getter, which fixes the negative
' flag at False, with a read-only overload that lets the caller choose the flag. Four Int16
' setters first check the value against a pipe-separated list of allowed codes; on a miss they
' show a message box and leave the column unchanged.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_011
    Inherits DataSetBase

    Partial Public Class _740_011Row
        Inherits DataRowBase

        ''' <summary>
        ''' Read-only view of P72_Ali. The caller's bolNegative flag goes to GetFieldDec unchanged,
        ''' so whatever sign handling that helper applies is chosen on each call, not fixed by the
        ''' row.
        ''' </summary>
        Public ReadOnly Property P72_Ali(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_011.P72_AliColumn), dt740_011.P72_AliColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' String columns all follow this pattern: the getter hands the field and its column name
        ''' to GetFieldString, and the setter hands the new text and name to SetField. Any treatment
        ''' of DBNull or empty text happens inside those helpers, not here.
        ''' </summary>
        Public Property P80ParIva As String
            Get
                Return GetFieldString(Me(dt740_011.P80ParIvaColumn), dt740_011.P80ParIvaColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dt740_011.P80ParIvaColumn), value, dt740_011.P80ParIvaColumn.ColumnName)
            End Set
        End Property

        Public Property P80CodId As String
            Get
                Return GetFieldString(Me(dt740_011.P80CodIdColumn), dt740_011.P80CodIdColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dt740_011.P80CodIdColumn), value, dt740_011.P80CodIdColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Coded column: the setter accepts only the single digits 0 to 5, tested as text against
        ''' the list below before anything is written.
        ''' </summary>
        Public Property P80TipoInv() As Int16
            Get
                Return GetFieldShort(Me(dt740_011.P80TipoInvColumn), dt740_011.P80TipoInvColumn.ColumnName)
            End Get
            Set(Value As Int16)
                ' Worked example: Value 3 becomes "3", which occurs in the list, so the write goes
                ' ahead; Value 7 becomes "7", which does not. No two digits sit next to each other
                ' in the list, and Int16 text never contains "|", so 12 or -1 cannot match either.
                Dim strLista As String = "0|1|2|3|4|5"
                If strLista.Contains(Value.ToString) = False Then
                    ' On rejection the setter shows a modal dialog and returns without raising an
                    ' error. The caller is therefore not told, and reading the property back still
                    ' yields the previous value.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P80TipoInv della tabella 740_011", Value.ToString))
                    ' Leaving here skips the SetField call below, which is what keeps a rejected
                    ' value out of the row.
                    Exit Property
                End If
                SetField(Me(dt740_011.P80TipoInvColumn), Value, dt740_011.P80TipoInvColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same 0 to 5 list and the same message-box rejection as P80TipoInv; only the column and
        ''' the column name in the message differ.
        ''' </summary>
        Public Property P80Codice() As Int16
            Get
                Return GetFieldShort(Me(dt740_011.P80CodiceColumn), dt740_011.P80CodiceColumn.ColumnName)
            End Get
            Set(Value As Int16)
                ' Each coded setter holds its own copy of the list, so changing the allowed codes
                ' for one column leaves the others as they are.
                Dim strLista As String = "0|1|2|3|4|5"
                If strLista.Contains(Value.ToString) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P80Codice della tabella 740_011", Value.ToString))
                    Exit Property
                End If
                SetField(Me(dt740_011.P80CodiceColumn), Value, dt740_011.P80CodiceColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Plain string pass-through with no validation; any assigned text, empty included, goes
        ''' straight to SetField.
        ''' </summary>
        Public Property P82 As String
            Get
                Return GetFieldString(Me(dt740_011.P82Column), dt740_011.P82Column.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dt740_011.P82Column), value, dt740_011.P82Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Narrower coded range than the P80 columns: only 0, 1 or 2 are written.
        ''' </summary>
        Public Property P83Cod_1() As Int16
            Get
                Return GetFieldShort(Me(dt740_011.P83Cod_1Column), dt740_011.P83Cod_1Column.ColumnName)
            End Get
            Set(Value As Int16)
                ' With this shorter list, Value 3 becomes "3", which is absent, so a value the P80
                ' setters accept is refused here with the same dialog.
                Dim strLista As String = "0|1|2"
                If strLista.Contains(Value.ToString) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P83Cod_1 della tabella 740_011", Value.ToString))
                    Exit Property
                End If
                SetField(Me(dt740_011.P83Cod_1Column), Value, dt740_011.P83Cod_1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Int16 column written without any range check, unlike the coded columns, so zero or
        ''' negative values reach SetField as given.
        ''' </summary>
        Public Property P1NumFat() As Int16
            Get
                Return GetFieldShort(Me(dt740_011.P1NumFatColumn), dt740_011.P1NumFatColumn.ColumnName)
            End Get
            Set(Value As Int16)
                SetField(Me(dt740_011.P1NumFatColumn), Value, dt740_011.P1NumFatColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' P1Fattura is overloaded by parameter. This form reads with the negative flag fixed at
        ''' False and is the only form that can write the column.
        ''' </summary>
        Public Property P1Fattura As Decimal
            Get
                Return GetFieldDec(Me(dt740_011.P1FatturaColumn), dt740_011.P1FatturaColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Me(dt740_011.P1FatturaColumn), value, dt740_011.P1FatturaColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Read-only overload. P1Fattura(False) returns the same as the plain getter;
        ''' P1Fattura(True) differs only in the flag passed to GetFieldDec.
        ''' </summary>
        Public ReadOnly Property P1Fattura(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_011.P1FatturaColumn), dt740_011.P1FatturaColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Another unchecked Int16 column, read through GetFieldShort and written as given.
        ''' </summary>
        Public Property P1NumMed() As Int16
            Get
                Return GetFieldShort(Me(dt740_011.P1NumMedColumn), dt740_011.P1NumMedColumn.ColumnName)
            End Get
            Set(Value As Int16)
                SetField(Me(dt740_011.P1NumMedColumn), Value, dt740_011.P1NumMedColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same pairing as P1Fattura: this form reads with False and writes, while the
        ''' parameterized overload below only reads.
        ''' </summary>
        Public Property P1ImpMed As Decimal
            Get
                Return GetFieldDec(Me(dt740_011.P1ImpMedColumn), dt740_011.P1ImpMedColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Me(dt740_011.P1ImpMedColumn), value, dt740_011.P1ImpMedColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Read-only P1ImpMed overload with a caller-chosen negative flag; passing False matches
        ''' the parameterless getter.
        ''' </summary>
        Public ReadOnly Property P1ImpMed(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_011.P1ImpMedColumn), dt740_011.P1ImpMedColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Declared as Short, the same type as the Int16 used by the other integer properties, and
        ''' likewise written without a range check.
        ''' </summary>
        Public Property P2NumDoc As Short
            Get
                Return GetFieldShort(Me(dt740_011.P2NumDocColumn), dt740_011.P2NumDocColumn.ColumnName)
            End Get
            Set(value As Short)
                SetField(Me(dt740_011.P2NumDocColumn), value, dt740_011.P2NumDocColumn.ColumnName)
            End Set
        End Property

        Public Property P3SoggPorta As String
            Get
                Return GetFieldString(Me(dt740_011.P3SoggPortaColumn), dt740_011.P3SoggPortaColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dt740_011.P3SoggPortaColumn), value, dt740_011.P3SoggPortaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Coded column limited to 0 to 5 by the same substring test and silent message-box
        ''' rejection as the P80 codes.
        ''' </summary>
        Public Property P7MutuoAcq() As Int16
            Get
                Return GetFieldShort(Me(dt740_011.P7MutuoAcqColumn), dt740_011.P7MutuoAcqColumn.ColumnName)
            End Get
            Set(Value As Int16)
                ' Value 6 becomes "6", which is not in this list, so the dialog appears and the
                ' stored value stays as it was.
                Dim strLista As String = "0|1|2|3|4|5"
                If strLista.Contains(Value.ToString) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P7MutuoAcq della tabella 740_011", Value.ToString))
                    Exit Property
                End If
                SetField(Me(dt740_011.P7MutuoAcqColumn), Value, dt740_011.P7MutuoAcqColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' P8, P10, P14, P18 and P38 are string pass-throughs with identical accessors, each bound
        ''' only to its own column.
        ''' </summary>
        Public Property P8 As String
            Get
                Return GetFieldString(Me(dt740_011.P8Column), dt740_011.P8Column.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dt740_011.P8Column), value, dt740_011.P8Column.ColumnName)
            End Set
        End Property

        Public Property P10 As String
            Get
                Return GetFieldString(Me(dt740_011.P10Column), dt740_011.P10Column.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dt740_011.P10Column), value, dt740_011.P10Column.ColumnName)
            End Set
        End Property

        Public Property P14 As String
            Get
                Return GetFieldString(Me(dt740_011.P14Column), dt740_011.P14Column.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dt740_011.P14Column), value, dt740_011.P14Column.ColumnName)
            End Set
        End Property

        Public Property P18 As String
            Get
                Return GetFieldString(Me(dt740_011.P18Column), dt740_011.P18Column.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dt740_011.P18Column), value, dt740_011.P18Column.ColumnName)
            End Set
        End Property

        Public Property P38 As String
            Get
                Return GetFieldString(Me(dt740_011.P38Column), dt740_011.P38Column.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dt740_011.P38Column), value, dt740_011.P38Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Unvalidated string column; the text goes to SetField as is.
        ''' </summary>
        Public Property P39Bar As String
            Get
                Return GetFieldString(Me(dt740_011.P39BarColumn), dt740_011.P39BarColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dt740_011.P39BarColumn), value, dt740_011.P39BarColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' PA43 follows the same string pattern; note its name starts with PA rather than P plus a
        ''' number.
        ''' </summary>
        Public Property PA43 As String
            Get
                Return GetFieldString(Me(dt740_011.PA43Column), dt740_011.PA43Column.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dt740_011.PA43Column), value, dt740_011.PA43Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' P25Bar and P25BarDocumenta are separate columns, so writing one never changes the other.
        ''' </summary>
        Public Property P25Bar As String
            Get
                Return GetFieldString(Me(dt740_011.P25BarColumn), dt740_011.P25BarColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dt740_011.P25BarColumn), value, dt740_011.P25BarColumn.ColumnName)
            End Set
        End Property

        Public Property P25BarDocumenta As String
            Get
                Return GetFieldString(Me(dt740_011.P25BarDocumentaColumn), dt740_011.P25BarDocumentaColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dt740_011.P25BarDocumentaColumn), value, dt740_011.P25BarDocumentaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' P41Rist and P41Anni are stored as strings. Any numeric meaning has to be parsed by the
        ''' caller, since nothing here checks the text.
        ''' </summary>
        Public Property P41Rist As String
            Get
                Return GetFieldString(Me(dt740_011.P41RistColumn), dt740_011.P41RistColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dt740_011.P41RistColumn), value, dt740_011.P41RistColumn.ColumnName)
            End Set
        End Property

        Public Property P41Anni As String
            Get
                Return GetFieldString(Me(dt740_011.P41AnniColumn), dt740_011.P41AnniColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dt740_011.P41AnniColumn), value, dt740_011.P41AnniColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' P61Tipo1 through P61Tipo10 are ten parallel string columns with identical accessors,
        ''' each reading and writing only its own column.
        ''' </summary>
        Public Property P61Tipo1 As String
            Get
                Return GetFieldString(Me(dt740_011.P61Tipo1Column), dt740_011.P61Tipo1Column.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dt740_011.P61Tipo1Column), value, dt740_011.P61Tipo1Column.ColumnName)
            End Set
        End Property

        Public Property P61Tipo2 As String
            Get
                Return GetFieldString(Me(dt740_011.P61Tipo2Column), dt740_011.P61Tipo2Column.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dt740_011.P61Tipo2Column), value, dt740_011.P61Tipo2Column.ColumnName)
            End Set
        End Property

        Public Property P61Tipo3 As String
            Get
                Return GetFieldString(Me(dt740_011.P61Tipo3Column), dt740_011.P61Tipo3Column.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dt740_011.P61Tipo3Column), value, dt740_011.P61Tipo3Column.ColumnName)
            End Set
        End Property

        Public Property P61Tipo4 As String
            Get
                Return GetFieldString(Me(dt740_011.P61Tipo4Column), dt740_011.P61Tipo4Column.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dt740_011.P61Tipo4Column), value, dt740_011.P61Tipo4Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same string pattern, bound to P61Tipo5Column in both getter and setter.
        ''' </summary>
        Public Property P61Tipo5 As String
            Get
                Return GetFieldString(Me(dt740_011.P61Tipo5Column), dt740_011.P61Tipo5Column.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dt740_011.P61Tipo5Column), value, dt740_011.P61Tipo5Column.ColumnName)
            End Set
        End Property

        Public Property P61Tipo6 As String
            Get
                Return GetFieldString(Me(dt740_011.P61Tipo6Column), dt740_011.P61Tipo6Column.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dt740_011.P61Tipo6Column), value, dt740_011.P61Tipo6Column.ColumnName)
            End Set
        End Property

        Public Property P61Tipo7 As String
            Get
                Return GetFieldString(Me(dt740_011.P61Tipo7Column), dt740_011.P61Tipo7Column.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dt740_011.P61Tipo7Column), value, dt740_011.P61Tipo7Column.ColumnName)
            End Set
        End Property

        Public Property P61Tipo8 As String
            Get
                Return GetFieldString(Me(dt740_011.P61Tipo8Column), dt740_011.P61Tipo8Column.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dt740_011.P61Tipo8Column), value, dt740_011.P61Tipo8Column.ColumnName)
            End Set
        End Property

        Public Property P61Tipo9 As String
            Get
                Return GetFieldString(Me(dt740_011.P61Tipo9Column), dt740_011.P61Tipo9Column.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dt740_011.P61Tipo9Column), value, dt740_011.P61Tipo9Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' When copying this pattern for a new column, change the column object in both the getter
        ''' and the setter. The name passed to the helpers comes from that same object, so a
        ''' half-edited copy would read one column and write another.
        ''' </summary>
        Public Property P61Tipo10 As String
            Get
                Return GetFieldString(Me(dt740_011.P61Tipo10Column), dt740_011.P61Tipo10Column.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dt740_011.P61Tipo10Column), value, dt740_011.P61Tipo10Column.ColumnName)
            End Set
        End Property

    End Class

End Class
