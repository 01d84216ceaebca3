' Typed accessors over one data row, where each property reads or writes one column through the
' base row helpers, using the column objects on dt740_009 both to look up the cell and to supply
' the column name. Decimal and Long columns come in pairs: a read/write property whose getter
' passes False to GetFieldDec or GetFieldlong, and a read-only overload that forwards the caller's
' bolNegative flag instead. String and Short columns have one property and no flag. Writes go
' through SetField(Of T) with the current cell, the new value and the column name, and only
' P14Anni checks a value before storing it.
Partial Public Class ds740_009
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase


    Partial Public Class _740_009Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        ''' <summary>
        ''' The parameterless form and the bolNegative overload below read the same column, so they
        ''' differ only in the flag handed to GetFieldDec. Callers that need the flag set must use
        ''' the overload, because this getter hard-codes False.
        ''' </summary>
        Public Overloads Property P7BCapitaleMutuo() As Decimal
            Get
                ' Both the raw cell value, taken from Item with the column object, and the
                ' column's name go to the helper, so the helper has the value and its column name
                ' without looking either up again.
                Return Me.GetFieldDec(Me.Item(dt740_009.P7BCapitaleMutuoColumn), dt740_009.P7BCapitaleMutuoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                ' Any Decimal is handed straight to SetField with no range or sign check, so
                ' whatever limits apply must be enforced by the caller or inside SetField.
                Me.SetField(Of Decimal)(Me.Item(dt740_009.P7BCapitaleMutuoColumn), value, dt740_009.P7BCapitaleMutuoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The flag is passed through unchanged, so P7BCapitaleMutuo(False) returns the same result
        ''' as the parameterless getter above.
        ''' </summary>
        Public Overloads ReadOnly Property P7BCapitaleMutuo(ByVal bolNegative As Boolean) As Decimal
            Get
                ' Because this overload is ReadOnly, the flag can only shape what is read; it is
                ' never stored in the column.
                Return Me.GetFieldDec(Me.Item(dt740_009.P7BCapitaleMutuoColumn), dt740_009.P7BCapitaleMutuoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This column uses the same Decimal pair pattern as P7BCapitaleMutuo. No property here
        ''' links it to the loan capital columns, so changing one never updates another.
        ''' </summary>
        Public Overloads Property P7BCapRimb() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(dt740_009.P7BCapRimbColumn), dt740_009.P7BCapRimbColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Of Decimal)(Me.Item(dt740_009.P7BCapRimbColumn), value, dt740_009.P7BCapRimbColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property P7BCapRimb(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(dt740_009.P7BCapRimbColumn), dt740_009.P7BCapRimbColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This column follows the Decimal pair pattern on its own column, and its setter adds no
        ''' validation.
        ''' </summary>
        Public Overloads Property P7BCapNewMutuo() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(dt740_009.P7BCapNewMutuoColumn), dt740_009.P7BCapNewMutuoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Of Decimal)(Me.Item(dt740_009.P7BCapNewMutuoColumn), value, dt740_009.P7BCapNewMutuoColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property P7BCapNewMutuo(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(dt740_009.P7BCapNewMutuoColumn), dt740_009.P7BCapNewMutuoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This column follows the Decimal pair pattern on its own column.
        ''' </summary>
        Public Overloads Property P7BInt() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(dt740_009.P7BIntColumn), dt740_009.P7BIntColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Of Decimal)(Me.Item(dt740_009.P7BIntColumn), value, dt740_009.P7BIntColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property P7BInt(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(dt740_009.P7BIntColumn), dt740_009.P7BIntColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This column follows the Decimal pair pattern on its own column.
        ''' </summary>
        Public Overloads Property P7BOnAcc() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(dt740_009.P7BOnAccColumn), dt740_009.P7BOnAccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Of Decimal)(Me.Item(dt740_009.P7BOnAccColumn), value, dt740_009.P7BOnAccColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property P7BOnAcc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(dt740_009.P7BOnAccColumn), dt740_009.P7BOnAccColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This is the last of the six Decimal columns; the properties that follow switch to Long
        ''' through GetFieldlong.
        ''' </summary>
        Public Overloads Property P7BAli() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(dt740_009.P7BAliColumn), dt740_009.P7BAliColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Of Decimal)(Me.Item(dt740_009.P7BAliColumn), value, dt740_009.P7BAliColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property P7BAli(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(dt740_009.P7BAliColumn), dt740_009.P7BAliColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This is a Long column even though the P7B amounts above are Decimal, so a caller copying
        ''' a computed Decimal into it must convert it to Long first. SetField(Of Long) is never
        ''' given a Decimal here.
        ''' </summary>
        Public Overloads Property P7BImpCalc() As Long
            Get
                ' The getter goes through GetFieldlong with False, matching the Decimal getters
                ' except for the helper and the return type.
                Return Me.GetFieldlong(Me.Item(dt740_009.P7BImpCalcColumn), dt740_009.P7BImpCalcColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me.Item(dt740_009.P7BImpCalcColumn), value, dt740_009.P7BImpCalcColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property P7BImpCalc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_009.P7BImpCalcColumn), dt740_009.P7BImpCalcColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This column uses the Long pair pattern, with the flag fixed to False here and
        ''' caller-supplied in the overload below.
        ''' </summary>
        Public Overloads Property P7Detr_r2() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_009.P7Detr_r2Column), dt740_009.P7Detr_r2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me.Item(dt740_009.P7Detr_r2Column), value, dt740_009.P7Detr_r2Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property P7Detr_r2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_009.P7Detr_r2Column), dt740_009.P7Detr_r2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Text columns have no bolNegative overload, and GetFieldString takes only the cell and
        ''' the column name.
        ''' </summary>
        Public Property P7BNoAbPrinc() As String
            Get
                Return Me.GetFieldString(Me.Item(dt740_009.P7BNoAbPrincColumn), dt740_009.P7BNoAbPrincColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Any String is passed to SetField without a length or content check.
                Me.SetField(Of String)(Me.Item(dt740_009.P7BNoAbPrincColumn), value, dt740_009.P7BNoAbPrincColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Short columns, like this one and P14Anni, have a single property, and GetFieldShort
        ''' takes no sign flag.
        ''' </summary>
        Public Property NumIns_P7() As Short
            Get
                Return Me.GetFieldShort(Me.Item(dt740_009.NumIns_P7Column), dt740_009.NumIns_P7Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Of Short)(Me.Item(dt740_009.NumIns_P7Column), value, dt740_009.NumIns_P7Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Unlike NumIns_P7, which is Short with no overload, this column is Long and has the flag
        ''' overload, so the two are read through different helpers.
        ''' </summary>
        Public Overloads Property NumIns_Oneri() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_009.NumIns_OneriColumn), dt740_009.NumIns_OneriColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me.Item(dt740_009.NumIns_OneriColumn), value, dt740_009.NumIns_OneriColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property NumIns_Oneri(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_009.NumIns_OneriColumn), dt740_009.NumIns_OneriColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The TotAltriOneri columns come in plain and RAP pairs, each bound to its own column. No
        ''' property here sums, copies or compares them, so each value is exactly what was last set.
        ''' </summary>
        Public Overloads Property TotAltriOneri19() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_009.TotAltriOneri19Column), dt740_009.TotAltriOneri19Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me.Item(dt740_009.TotAltriOneri19Column), value, dt740_009.TotAltriOneri19Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property TotAltriOneri19(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_009.TotAltriOneri19Column), dt740_009.TotAltriOneri19Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This is the RAP counterpart of TotAltriOneri19, stored separately, so setting one leaves
        ''' the other as it was.
        ''' </summary>
        Public Overloads Property TotAltriOneri19RAP() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_009.TotAltriOneri19RAPColumn), dt740_009.TotAltriOneri19RAPColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me.Item(dt740_009.TotAltriOneri19RAPColumn), value, dt740_009.TotAltriOneri19RAPColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property TotAltriOneri19RAP(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_009.TotAltriOneri19RAPColumn), dt740_009.TotAltriOneri19RAPColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This column uses the same Long pair pattern as TotAltriOneri19.
        ''' </summary>
        Public Overloads Property TotAltriOneri26() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_009.TotAltriOneri26Column), dt740_009.TotAltriOneri26Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me.Item(dt740_009.TotAltriOneri26Column), value, dt740_009.TotAltriOneri26Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property TotAltriOneri26(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_009.TotAltriOneri26Column), dt740_009.TotAltriOneri26Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This is the RAP counterpart of TotAltriOneri26, an independent column with the same
        ''' accessors.
        ''' </summary>
        Public Overloads Property TotAltriOneri26RAP() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_009.TotAltriOneri26RAPColumn), dt740_009.TotAltriOneri26RAPColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me.Item(dt740_009.TotAltriOneri26RAPColumn), value, dt740_009.TotAltriOneri26RAPColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property TotAltriOneri26RAP(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_009.TotAltriOneri26RAPColumn), dt740_009.TotAltriOneri26RAPColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This is an independent Long column; the 30_71, 30_76 and 30_90 variants each map to a
        ''' different column.
        ''' </summary>
        Public Overloads Property TotAltriOneri30_71() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_009.TotAltriOneri30_71Column), dt740_009.TotAltriOneri30_71Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me.Item(dt740_009.TotAltriOneri30_71Column), value, dt740_009.TotAltriOneri30_71Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property TotAltriOneri30_71(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_009.TotAltriOneri30_71Column), dt740_009.TotAltriOneri30_71Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This column uses the Long pair pattern on its own column.
        ''' </summary>
        Public Overloads Property TotAltriOneri30_76() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_009.TotAltriOneri30_76Column), dt740_009.TotAltriOneri30_76Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me.Item(dt740_009.TotAltriOneri30_76Column), value, dt740_009.TotAltriOneri30_76Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property TotAltriOneri30_76(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_009.TotAltriOneri30_76Column), dt740_009.TotAltriOneri30_76Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This is the last of the TotAltriOneri columns, with the same plain and flag-overload
        ''' accessors.
        ''' </summary>
        Public Overloads Property TotAltriOneri30_90() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_009.TotAltriOneri30_90Column), dt740_009.TotAltriOneri30_90Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me.Item(dt740_009.TotAltriOneri30_90Column), value, dt740_009.TotAltriOneri30_90Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property TotAltriOneri30_90(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_009.TotAltriOneri30_90Column), dt740_009.TotAltriOneri30_90Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The value is kept as a String, with no date parsing or format check on read or write, so
        ''' any text is stored as given.
        ''' </summary>
        Public Property P14DataLeasing() As String
            Get
                Return Me.GetFieldString(Me.Item(dt740_009.P14DataLeasingColumn), dt740_009.P14DataLeasingColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me.Item(dt740_009.P14DataLeasingColumn), value, dt740_009.P14DataLeasingColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The getter returns the stored Short as-is, while the setter below is the only one in the
        ''' row that can refuse a value.
        ''' </summary>
        Public Property P14Anni() As Short
            Get
                Return Me.GetFieldShort(Me.Item(dt740_009.P14AnniColumn), dt740_009.P14AnniColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' Acceptance is a substring test of the value's text against "0|5|6|7|8|9".
                ' Because digits are separated by "|", no multi-digit or negative text can match,
                ' so exactly 0, 5, 6, 7, 8 and 9 are accepted. For example, 7 gives "7", which is
                ' found and stored, while 56 gives "56", which is not found and is rejected.
                If ("0|5|6|7|8|9".Contains(value.ToString) = False) Then
                    ' On rejection a message box is shown and no exception is raised, so the
                    ' column keeps its previous value. A caller can only detect the refusal by
                    ' reading the property back.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P14Anni della tabella 740_009", value.ToString))
                Else
                    ' Only values that pass the check reach SetField.
                    Me.SetField(Of Short)(Me.Item(dt740_009.P14AnniColumn), value, dt740_009.P14AnniColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' This manual amount and P14Importo below are separate columns, and setting one does not
        ''' change or override the other in this code.
        ''' </summary>
        Public Overloads Property P14ImportoMan() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_009.P14ImportoManColumn), dt740_009.P14ImportoManColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me.Item(dt740_009.P14ImportoManColumn), value, dt740_009.P14ImportoManColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property P14ImportoMan(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_009.P14ImportoManColumn), dt740_009.P14ImportoManColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This column uses the Long pair pattern, independent of P14ImportoMan.
        ''' </summary>
        Public Overloads Property P14Importo() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_009.P14ImportoColumn), dt740_009.P14ImportoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me.Item(dt740_009.P14ImportoColumn), value, dt740_009.P14ImportoColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property P14Importo(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_009.P14ImportoColumn), dt740_009.P14ImportoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This is the last column accessor, with the same Long pair pattern and no check on the
        ''' value written.
        ''' </summary>
        Public Overloads Property P14PrezzoMan() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_009.P14PrezzoManColumn), dt740_009.P14PrezzoManColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me.Item(dt740_009.P14PrezzoManColumn), value, dt740_009.P14PrezzoManColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property P14PrezzoMan(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_009.P14PrezzoManColumn), dt740_009.P14PrezzoManColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
