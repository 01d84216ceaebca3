' Gives typed access to one row of the 740_609 table in the ds740_609 dataset. Each column gets a
' property that reads the cell through the base row's Item indexer and passes it, with the column
' name, to a type-specific getter: GetFieldlong, GetFieldDec, GetFieldShort or GetFieldString.
' Writes go through the generic SetField. Most Long and Decimal columns come in pairs: a
' read-write property that always passes False as the negative flag, and a read-only overload that
' forwards a flag the caller chooses. The two NRata setters are the only members here that check a
' value before storing it, and every property reaches its column through dt740_609.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_609
    Inherits DataSetBase

    Partial Public Class _740_609Row
        Inherits DataRowBase

        ''' <summary>
        ''' The flag goes unchanged to GetFieldlong, which alone decides how it changes the returned
        ''' Long. As a ReadOnly property with a parameter it cannot be assigned; callers choose it
        ''' by passing the argument, e.g. row.P56_TotRSpet90_56(True).
        ''' </summary>
        Public Overloads ReadOnly Property P56_TotRSpet90_56(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_609.P56_TotRSpet90_56Column), dt740_609.P56_TotRSpet90_56Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Plain form of the pair. It reads with the flag fixed to False, so row.P56_TotRSpet90_56c
        ''' returns the same as row.P56_TotRSpet90_56c(False).
        ''' </summary>
        Public Overloads Property P56_TotRSpet90_56c As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_609.P56_TotRSpet90_56cColumn), dt740_609.P56_TotRSpet90_56cColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Stores the value with no range or sign check, passing the target cell, the new
                ' value and the column name to SetField(Of Long) in that order.
                MyBase.SetField(Of Long)(MyBase.Item(dt740_609.P56_TotRSpet90_56cColumn), value, dt740_609.P56_TotRSpet90_56cColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The parameterless read-write form and this flagged read-only form share a name and
        ''' differ only by signature, which is why both are declared with Overloads.
        ''' </summary>
        Public Overloads ReadOnly Property P56_TotRSpet90_56c(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_609.P56_TotRSpet90_56cColumn), dt740_609.P56_TotRSpet90_56cColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' P56_TotRSpet70, P56_TotRSpet70_56 and the c variant repeat the same pair pattern. Each
        ''' pair touches only its own column, so changing one column's accessors leaves the others
        ''' untouched.
        ''' </summary>
        Public Overloads Property P56_TotRSpet70 As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_609.P56_TotRSpet70Column), dt740_609.P56_TotRSpet70Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Of Long)(MyBase.Item(dt740_609.P56_TotRSpet70Column), value, dt740_609.P56_TotRSpet70Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property P56_TotRSpet70(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_609.P56_TotRSpet70Column), dt740_609.P56_TotRSpet70Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property P56_TotRSpet70_56 As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_609.P56_TotRSpet70_56Column), dt740_609.P56_TotRSpet70_56Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Of Long)(MyBase.Item(dt740_609.P56_TotRSpet70_56Column), value, dt740_609.P56_TotRSpet70_56Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property P56_TotRSpet70_56(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_609.P56_TotRSpet70_56Column), dt740_609.P56_TotRSpet70_56Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property P56_TotRSpet70_56c As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_609.P56_TotRSpet70_56cColumn), dt740_609.P56_TotRSpet70_56cColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Of Long)(MyBase.Item(dt740_609.P56_TotRSpet70_56cColumn), value, dt740_609.P56_TotRSpet70_56cColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property P56_TotRSpet70_56c(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_609.P56_TotRSpet70_56cColumn), dt740_609.P56_TotRSpet70_56cColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Read and written with the same Long helpers as the amount columns above, including the
        ''' flagged overload.
        ''' </summary>
        Public Overloads Property NumIns_P57 As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_609.NumIns_P57Column), dt740_609.NumIns_P57Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Of Long)(MyBase.Item(dt740_609.NumIns_P57Column), value, dt740_609.NumIns_P57Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property NumIns_P57(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_609.NumIns_P57Column), dt740_609.NumIns_P57Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Short columns are read with GetFieldShort, which takes no negative flag, so unlike the
        ''' Long and Decimal columns there is no flagged overload for P57_NRata.
        ''' </summary>
        Public Overloads Property P57_NRata As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(dt740_609.P57_NRataColumn), dt740_609.P57_NRataColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' The check looks for the value's text as a substring of the pipe-separated list,
                ' which for a Short admits exactly 0 through 10. For example, 7 gives "7" and 10
                ' gives "10", both found. 11 gives "11", not found, because the only two-character
                ' run without a pipe is "10". -1 and 100 fail because neither "-" nor "100"
                ' appears.
                If "0|1|2|3|4|5|6|7|8|9|10".Contains(value.ToString) = False Then
                    ' When a value is rejected, a modal message box is shown and the setter
                    ' returns without storing, so the column keeps its previous value. No
                    ' exception reaches the caller, so a caller has to read the property back to
                    ' learn whether the assignment took.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P57_NRata della tabella 740_609", value.ToString))
                Else
                    ' Reached only for 0 through 10, so this setter never puts a value outside
                    ' that range into P57_NRata.
                    MyBase.SetField(Of Short)(MyBase.Item(dt740_609.P57_NRataColumn), value, dt740_609.P57_NRataColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Decimal columns follow the Long pattern, with GetFieldDec in place of GetFieldlong, so
        ''' they keep fractional digits that the Long columns cannot hold.
        ''' </summary>
        Public Overloads Property P57_SpeArredo As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_609.P57_SpeArredoColumn), dt740_609.P57_SpeArredoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(Of Decimal)(MyBase.Item(dt740_609.P57_SpeArredoColumn), value, dt740_609.P57_SpeArredoColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property P57_SpeArredo(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_609.P57_SpeArredoColumn), dt740_609.P57_SpeArredoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property P57_Perc As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_609.P57_PercColumn), dt740_609.P57_PercColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(Of Decimal)(MyBase.Item(dt740_609.P57_PercColumn), value, dt740_609.P57_PercColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property P57_Perc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_609.P57_PercColumn), dt740_609.P57_PercColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' P57_Importo and P57_ImportoC2 are separate columns; writing one leaves the other as it
        ''' was.
        ''' </summary>
        Public Overloads Property P57_Importo As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_609.P57_ImportoColumn), dt740_609.P57_ImportoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Of Long)(MyBase.Item(dt740_609.P57_ImportoColumn), value, dt740_609.P57_ImportoColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property P57_Importo(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_609.P57_ImportoColumn), dt740_609.P57_ImportoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Unlike P57_NRata, P57_Calc has no range check, so any Short value is written directly.
        ''' </summary>
        Public Overloads Property P57_Calc As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(dt740_609.P57_CalcColumn), dt740_609.P57_CalcColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                MyBase.SetField(Of Short)(MyBase.Item(dt740_609.P57_CalcColumn), value, dt740_609.P57_CalcColumn.ColumnName)
            End Set
        End Property

        Public Overloads Property P57_ImportoC2 As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_609.P57_ImportoC2Column), dt740_609.P57_ImportoC2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Of Long)(MyBase.Item(dt740_609.P57_ImportoC2Column), value, dt740_609.P57_ImportoC2Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property P57_ImportoC2(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_609.P57_ImportoC2Column), dt740_609.P57_ImportoC2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The plain getter reads with False; pass True through the overload to get GetFieldlong's
        ''' flagged reading of the same cell.
        ''' </summary>
        Public Overloads Property P57_ImpoRata As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_609.P57_ImpoRataColumn), dt740_609.P57_ImpoRataColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Of Long)(MyBase.Item(dt740_609.P57_ImpoRataColumn), value, dt740_609.P57_ImpoRataColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property P57_ImpoRata(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_609.P57_ImpoRataColumn), dt740_609.P57_ImpoRataColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The _2 set of P57 fields mirrors the first set column by column and uses the same 0 to
        ''' 10 check. The two sets are independent columns, so writing one never changes the other.
        ''' </summary>
        Public Overloads Property P57_NRata_2 As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(dt740_609.P57_NRata_2Column), dt740_609.P57_NRata_2Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' Same substring test as P57_NRata. If the accepted list changes, both setters and
                ' both messages need the same edit to stay consistent.
                If "0|1|2|3|4|5|6|7|8|9|10".Contains(value.ToString) = False Then
                    ' The message names both the column and the table, so the user can tell which
                    ' of the two NRata fields rejected the value.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P57_NRata_2 della tabella 740_609", value.ToString))
                Else
                    MyBase.SetField(Of Short)(MyBase.Item(dt740_609.P57_NRata_2Column), value, dt740_609.P57_NRata_2Column.ColumnName)
                End If
            End Set
        End Property

        Public Overloads Property P57_SpeArredo_2 As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_609.P57_SpeArredo_2Column), dt740_609.P57_SpeArredo_2Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(Of Decimal)(MyBase.Item(dt740_609.P57_SpeArredo_2Column), value, dt740_609.P57_SpeArredo_2Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property P57_SpeArredo_2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_609.P57_SpeArredo_2Column), dt740_609.P57_SpeArredo_2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property P57_Perc_2 As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_609.P57_Perc_2Column), dt740_609.P57_Perc_2Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(Of Decimal)(MyBase.Item(dt740_609.P57_Perc_2Column), value, dt740_609.P57_Perc_2Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property P57_Perc_2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_609.P57_Perc_2Column), dt740_609.P57_Perc_2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property P57_Importo_2 As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_609.P57_Importo_2Column), dt740_609.P57_Importo_2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Of Long)(MyBase.Item(dt740_609.P57_Importo_2Column), value, dt740_609.P57_Importo_2Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property P57_Importo_2(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_609.P57_Importo_2Column), dt740_609.P57_Importo_2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Like P57_Calc, no check is made; any Short is stored as given.
        ''' </summary>
        Public Overloads Property P57_Calc_2 As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(dt740_609.P57_Calc_2Column), dt740_609.P57_Calc_2Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                MyBase.SetField(Of Short)(MyBase.Item(dt740_609.P57_Calc_2Column), value, dt740_609.P57_Calc_2Column.ColumnName)
            End Set
        End Property

        Public Overloads Property P57_ImportoC2_2 As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_609.P57_ImportoC2_2Column), dt740_609.P57_ImportoC2_2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Of Long)(MyBase.Item(dt740_609.P57_ImportoC2_2Column), value, dt740_609.P57_ImportoC2_2Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property P57_ImportoC2_2(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_609.P57_ImportoC2_2Column), dt740_609.P57_ImportoC2_2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property P57_ImpoRata_2 As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_609.P57_ImpoRata_2Column), dt740_609.P57_ImpoRata_2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Of Long)(MyBase.Item(dt740_609.P57_ImpoRata_2Column), value, dt740_609.P57_ImpoRata_2Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property P57_ImpoRata_2(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_609.P57_ImpoRata_2Column), dt740_609.P57_ImpoRata_2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' P57_TotRateMod and P57TotRate are separate columns with separate accessors. No property
        ''' in this row class derives either one from the other or from the per-set amounts, so
        ''' nothing here keeps them in step.
        ''' </summary>
        Public Overloads Property P57_TotRateMod As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_609.P57_TotRateModColumn), dt740_609.P57_TotRateModColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Of Long)(MyBase.Item(dt740_609.P57_TotRateModColumn), value, dt740_609.P57_TotRateModColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property P57_TotRateMod(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_609.P57_TotRateModColumn), dt740_609.P57_TotRateModColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property P57TotRate As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_609.P57TotRateColumn), dt740_609.P57TotRateColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Of Long)(MyBase.Item(dt740_609.P57TotRateColumn), value, dt740_609.P57TotRateColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property P57TotRate(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_609.P57TotRateColumn), dt740_609.P57TotRateColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' P58_SpeseCalc is stored as Long, so the setter takes only whole values; a Decimal result
        ''' has to be converted to Long before assignment.
        ''' </summary>
        Public Overloads Property P58_SpeseCalc As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_609.P58_SpeseCalcColumn), dt740_609.P58_SpeseCalcColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Of Long)(MyBase.Item(dt740_609.P58_SpeseCalcColumn), value, dt740_609.P58_SpeseCalcColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property P58_SpeseCalc(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_609.P58_SpeseCalcColumn), dt740_609.P58_SpeseCalcColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This String column uses GetFieldString, which takes no negative flag, and it has no
        ''' overload.
        ''' </summary>
        Public Overloads Property P58_35Anni As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_609.P58_35AnniColumn), dt740_609.P58_35AnniColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The text is stored without validation, so Nothing or an empty string goes
                ' straight to SetField(Of String).
                MyBase.SetField(Of String)(MyBase.Item(dt740_609.P58_35AnniColumn), value, dt740_609.P58_35AnniColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
