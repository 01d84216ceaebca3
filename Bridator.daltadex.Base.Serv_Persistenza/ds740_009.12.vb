Imports System
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_009
    Inherits DataSetBase

    Partial Public Class _740_009Row
        Inherits DataRowBase

        ''' <summary>
        ''' The getter always passes False as the flag, so every plain read of this column behaves
        ''' the same way inside GetFieldDec. The setter hands the value, the cell and the column
        ''' name to SetField, as every setter in this row class does.
        ''' </summary>
        Public Property P72Perc As Decimal
            Get
                Return GetFieldDec(Me(dt740_009.P72PercColumn), dt740_009.P72PercColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt740_009.P72PercColumn), Value, dt740_009.P72PercColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VB allows properties to be overloaded by parameter, so row.P72Perc reaches the form
        ''' above and row.P72Perc(True) reaches this one. The only difference is that the flag is
        ''' forwarded unchanged. This form has no setter, so assignments must use the parameterless
        ''' property.
        ''' </summary>
        Public ReadOnly Property P72Perc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_009.P72PercColumn), dt740_009.P72PercColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same pair shape as P72Perc, but it is backed by P72PercCalcColumn, a separate column.
        ''' Writing P72Perc does not update this one in the code shown here.
        ''' </summary>
        Public Property P72PercCalc As Decimal
            Get
                Return GetFieldDec(Me(dt740_009.P72PercCalcColumn), dt740_009.P72PercCalcColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt740_009.P72PercCalcColumn), Value, dt740_009.P72PercCalcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only flag overload for P72PercCalc, built the same way as P72Perc(bolNegative).
        ''' </summary>
        Public ReadOnly Property P72PercCalc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_009.P72PercCalcColumn), dt740_009.P72PercCalcColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' GetFieldShort takes no flag argument, so Short columns such as this one have no
        ''' overloaded read-only form.
        ''' </summary>
        Public Property P72Giorni1_2 As Short
            Get
                Return GetFieldShort(Me(dt740_009.P72Giorni1_2Column), dt740_009.P72Giorni1_2Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt740_009.P72Giorni1_2Column), Value, dt740_009.P72Giorni1_2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same single-form Short accessor as P72Giorni1_2, bound to its own column.
        ''' </summary>
        Public Property P72Giorni2_2 As Short
            Get
                Return GetFieldShort(Me(dt740_009.P72Giorni2_2Column), dt740_009.P72Giorni2_2Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt740_009.P72Giorni2_2Column), Value, dt740_009.P72Giorni2_2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The _2 members repeat the P72Perc and P72PercCalc pattern over a second, independent set
        ''' of columns. Each name maps only to its own Column object.
        ''' </summary>
        Public Property P72Perc_2 As Decimal
            Get
                Return GetFieldDec(Me(dt740_009.P72Perc_2Column), dt740_009.P72Perc_2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt740_009.P72Perc_2Column), Value, dt740_009.P72Perc_2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flag overload for P72Perc_2. The argument goes straight to GetFieldDec.
        ''' </summary>
        Public ReadOnly Property P72Perc_2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_009.P72Perc_2Column), dt740_009.P72Perc_2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Pair for P72PercCalc_2, with the same rules as P72PercCalc.
        ''' </summary>
        Public Property P72PercCalc_2 As Decimal
            Get
                Return GetFieldDec(Me(dt740_009.P72PercCalc_2Column), dt740_009.P72PercCalc_2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt740_009.P72PercCalc_2Column), Value, dt740_009.P72PercCalc_2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P72PercCalc_2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_009.P72PercCalc_2Column), dt740_009.P72PercCalc_2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Plain Short accessor. Unlike P80NumIns, which is a Long with a flag overload, this one
        ''' has only one form.
        ''' </summary>
        Public Property NumIns_P72 As Short
            Get
                Return GetFieldShort(Me(dt740_009.NumIns_P72Column), dt740_009.NumIns_P72Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt740_009.NumIns_P72Column), Value, dt740_009.NumIns_P72Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Decimal pair for P73Ettari. The getter passes False, and the overload below passes the
        ''' caller's flag.
        ''' </summary>
        Public Property P73Ettari As Decimal
            Get
                Return GetFieldDec(Me(dt740_009.P73EttariColumn), dt740_009.P73EttariColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt740_009.P73EttariColumn), Value, dt740_009.P73EttariColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P73Ettari(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_009.P73EttariColumn), dt740_009.P73EttariColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Long columns read through GetFieldlong, which takes the same trailing flag as
        ''' GetFieldDec. The pair pattern is therefore the same as for the Decimal columns.
        ''' </summary>
        Public Property P73SP_ROII As Long
            Get
                Return GetFieldlong(Me(dt740_009.P73SP_ROIIColumn), dt740_009.P73SP_ROIIColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_009.P73SP_ROIIColumn), Value, dt740_009.P73SP_ROIIColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P73SP_ROII(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_009.P73SP_ROIIColumn), dt740_009.P73SP_ROIIColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' P73 and P73Calc are separate Long columns with identical accessor pairs. Nothing here
        ''' keeps them in step.
        ''' </summary>
        Public Property P73 As Long
            Get
                Return GetFieldlong(Me(dt740_009.P73Column), dt740_009.P73Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_009.P73Column), Value, dt740_009.P73Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P73(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_009.P73Column), dt740_009.P73Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Long pair for P73Calc. The value is written only through SetField.
        ''' </summary>
        Public Property P73Calc As Long
            Get
                Return GetFieldlong(Me(dt740_009.P73CalcColumn), dt740_009.P73CalcColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_009.P73CalcColumn), Value, dt740_009.P73CalcColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P73Calc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_009.P73CalcColumn), dt740_009.P73CalcColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Long pair. Its getter passes False in the same way as the other Long columns.
        ''' </summary>
        Public Property P80NumIns As Long
            Get
                Return GetFieldlong(Me(dt740_009.P80NumInsColumn), dt740_009.P80NumInsColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_009.P80NumInsColumn), Value, dt740_009.P80NumInsColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P80NumIns(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_009.P80NumInsColumn), dt740_009.P80NumInsColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' String columns use GetFieldString without a flag, so they have no overload. The setter
        ''' passes the string to SetField as given.
        ''' </summary>
        Public Property P80ParIva As String
            Get
                Return GetFieldString(Me(dt740_009.P80ParIvaColumn), dt740_009.P80ParIvaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_009.P80ParIvaColumn), Value, dt740_009.P80ParIvaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same String pattern as P80ParIva, with its own column.
        ''' </summary>
        Public Property P80CodId As String
            Get
                Return GetFieldString(Me(dt740_009.P80CodIdColumn), dt740_009.P80CodIdColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_009.P80CodIdColumn), Value, dt740_009.P80CodIdColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Reading is unchecked. Only assignment goes through the list check below.
        ''' </summary>
        Public Property P80TipoInv As Short
            Get
                Return GetFieldShort(Me(dt740_009.P80TipoInvColumn), dt740_009.P80TipoInvColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' The check is a substring search of the value's text in "0|1|2|3|4|5". Any
                ' two-character piece of that string contains "|", so only the single digits 0
                ' through 5 can match. For example, 3 gives "3", which is found, so the value is
                ' stored. 12 gives "12", which is not found, because "1|2" has a separator between
                ' the digits. -1 gives "-1", which is also not found.
                If Not "0|1|2|3|4|5".Contains(Value.ToString) Then
                    ' MsgBox opens a modal dialog, and the setter then returns without calling
                    ' SetField. The column keeps its previous value and the caller gets no
                    ' exception, so code that assigns this property cannot tell that the write was
                    ' dropped.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P80TipoInv della tabella 740_009", Value.ToString))
                Else
                    ' SetField is reached only for an accepted value, which is 0 to 5 as traced
                    ' above.
                    SetField(Me(dt740_009.P80TipoInvColumn), Value, dt740_009.P80TipoInvColumn.ColumnName)
                End If

            End Set
        End Property

        Public Property P80AmmInv As Long
            Get
                Return GetFieldlong(Me(dt740_009.P80AmmInvColumn), dt740_009.P80AmmInvColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_009.P80AmmInvColumn), Value, dt740_009.P80AmmInvColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P80AmmInv(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_009.P80AmmInvColumn), dt740_009.P80AmmInvColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same guarded-setter shape as P80TipoInv, with the same accepted list of 0 to 5.
        ''' </summary>
        Public Property P80Codice As Short
            Get
                Return GetFieldShort(Me(dt740_009.P80CodiceColumn), dt740_009.P80CodiceColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Same substring test as P80TipoInv. For example, 5 is accepted and 6 is rejected.
                If Not "0|1|2|3|4|5".Contains(Value.ToString) Then
                    ' A rejected value shows a dialog naming P80Codice and table 740_009, and the
                    ' row is left as it was.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P80Codice della tabella 740_009", Value.ToString))
                Else
                    SetField(Me(dt740_009.P80CodiceColumn), Value, dt740_009.P80CodiceColumn.ColumnName)
                End If

            End Set
        End Property

        ''' <summary>
        ''' Long pair for P80AmmDetr. The read-write form passes False, and the overload passes the
        ''' caller's flag.
        ''' </summary>
        Public Property P80AmmDetr As Long
            Get
                Return GetFieldlong(Me(dt740_009.P80AmmDetrColumn), dt740_009.P80AmmDetrColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_009.P80AmmDetrColumn), Value, dt740_009.P80AmmDetrColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P80AmmDetr(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_009.P80AmmDetrColumn), dt740_009.P80AmmDetrColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Independent Long column with the same pair shape as P80AmmDetr. The two are not linked
        ''' in this code.
        ''' </summary>
        Public Property P80AmmDetr50 As Long
            Get
                Return GetFieldlong(Me(dt740_009.P80AmmDetr50Column), dt740_009.P80AmmDetr50Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_009.P80AmmDetr50Column), Value, dt740_009.P80AmmDetr50Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P80AmmDetr50(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_009.P80AmmDetr50Column), dt740_009.P80AmmDetr50Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Long pair for P80TotDetr. The getter reads only this column, and nothing here sums other
        ''' fields into it.
        ''' </summary>
        Public Property P80TotDetr As Long
            Get
                Return GetFieldlong(Me(dt740_009.P80TotDetrColumn), dt740_009.P80TotDetrColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_009.P80TotDetrColumn), Value, dt740_009.P80TotDetrColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P80TotDetr(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_009.P80TotDetrColumn), dt740_009.P80TotDetrColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same shape as P80TotDetr, bound to P80TotDetr50Column.
        ''' </summary>
        Public Property P80TotDetr50 As Long
            Get
                Return GetFieldlong(Me(dt740_009.P80TotDetr50Column), dt740_009.P80TotDetr50Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_009.P80TotDetr50Column), Value, dt740_009.P80TotDetr50Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P80TotDetr50(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_009.P80TotDetr50Column), dt740_009.P80TotDetr50Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Long pair for P80Interessi. It behaves like the other Long columns.
        ''' </summary>
        Public Property P80Interessi As Long
            Get
                Return GetFieldlong(Me(dt740_009.P80InteressiColumn), dt740_009.P80InteressiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_009.P80InteressiColumn), Value, dt740_009.P80InteressiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P80Interessi(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_009.P80InteressiColumn), dt740_009.P80InteressiColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Long pair for P80Detraz.
        ''' </summary>
        Public Property P80Detraz As Long
            Get
                Return GetFieldlong(Me(dt740_009.P80DetrazColumn), dt740_009.P80DetrazColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_009.P80DetrazColumn), Value, dt740_009.P80DetrazColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P80Detraz(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_009.P80DetrazColumn), dt740_009.P80DetrazColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Long pair for P80Ecced. Both forms read through GetFieldlong.
        ''' </summary>
        Public Property P80Ecced As Long
            Get
                Return GetFieldlong(Me(dt740_009.P80EccedColumn), dt740_009.P80EccedColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_009.P80EccedColumn), Value, dt740_009.P80EccedColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P80Ecced(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_009.P80EccedColumn), dt740_009.P80EccedColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The getter is unchecked, and the setter accepts a narrower list than P80TipoInv and
        ''' P80Codice.
        ''' </summary>
        Public Property P80Provenienza As Short
            Get
                Return GetFieldShort(Me(dt740_009.P80ProvenienzaColumn), dt740_009.P80ProvenienzaColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' With the list "0|2", only 0 and 2 match as substrings. For example, 2 is stored,
                ' while 1 gives "1", which does not occur in "0|2", so it is rejected.
                If Not "0|2".Contains(Value.ToString) Then
                    ' A rejected value shows a dialog naming P80Provenienza, and the column is
                    ' left unchanged.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P80Provenienza della tabella 740_009", Value.ToString))
                Else
                    ' SetField is reached only for 0 or 2.
                    SetField(Me(dt740_009.P80ProvenienzaColumn), Value, dt740_009.P80ProvenienzaColumn.ColumnName)
                End If

            End Set
        End Property

    End Class

End Class
