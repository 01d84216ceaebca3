' Gives the rows of ds740_009 typed properties, each bound to one column of dt740_009 through the
' DataRowBase helpers. Getters pass the row's item for the column and the column's name to
' GetFieldlong, GetFieldDec or GetFieldShort. Setters hand the item, the new value and the name to
' SetField. No state is kept here beyond the row itself. Most Int64 and Decimal columns come as a
' pair: a read/write property whose getter passes False as the flag, and a read-only overload that
' takes the flag from the caller.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_009
    Inherits DataSetBase

        Partial Public Class _740_009Row
            Inherits DataRowBase

    ''' <summary>
    ''' Only the flag-taking, read-only form of this column is declared here, so every read of
    ''' P56_TotRSpet90 in this class chooses the flag explicitly.
    ''' </summary>
    Public ReadOnly Property P56_TotRSpet90(bolNegative As Boolean) As Int64
        Get
            ' The column object is taken from dt740_009 twice: once to fetch the row's value
            ' through MyBase.Item, and once for the name the helper receives.
            Return MyBase.GetFieldlong(MyBase.Item(dt740_009.P56_TotRSpet90Column), dt740_009.P56_TotRSpet90Column.ColumnName, bolNegative)
        End Get
    End Property
    ''' <summary>
    ''' Read/write view of the column; its getter always passes False, so callers wanting the other
    ''' flag behaviour use the overload that follows.
    ''' </summary>
    Public Property P56_TotRSpet90_56() As Int64
        Get
            Return MyBase.GetFieldlong(MyBase.Item(dt740_009.P56_TotRSpet90_56Column), dt740_009.P56_TotRSpet90_56Column.ColumnName, False)
        End Get
        Set(ByVal value As Int64)
            ' The property adds no check of its own, so every Int64 reaches SetField as given.
            MyBase.SetField(MyBase.Item(dt740_009.P56_TotRSpet90_56Column), value, dt740_009.P56_TotRSpet90_56Column.ColumnName)
        End Set
    End Property
    ''' <summary>
    ''' Same column as the property above; the two differ only in who supplies the flag.
    ''' </summary>
    Public ReadOnly Property P56_TotRSpet90_56(bolNegative As Boolean) As Int64
        Get
            Return MyBase.GetFieldlong(MyBase.Item(dt740_009.P56_TotRSpet90_56Column), dt740_009.P56_TotRSpet90_56Column.ColumnName, bolNegative)
        End Get
    End Property
    ''' <summary>
    ''' The _56c column follows the same pair pattern as _56, with its own column in dt740_009.
    ''' </summary>
    Public Property P56_TotRSpet90_56c() As Int64
        Get
            Return MyBase.GetFieldlong(MyBase.Item(dt740_009.P56_TotRSpet90_56cColumn), dt740_009.P56_TotRSpet90_56cColumn.ColumnName, False)
        End Get
        Set(ByVal value As Int64)
            MyBase.SetField(MyBase.Item(dt740_009.P56_TotRSpet90_56cColumn), value, dt740_009.P56_TotRSpet90_56cColumn.ColumnName)
        End Set
    End Property
    Public ReadOnly Property P56_TotRSpet90_56c(bolNegative As Boolean) As Int64
        Get
            Return MyBase.GetFieldlong(MyBase.Item(dt740_009.P56_TotRSpet90_56cColumn), dt740_009.P56_TotRSpet90_56cColumn.ColumnName, bolNegative)
        End Get
    End Property
    ''' <summary>
    ''' Starts the TotRSpet70 group, which mirrors the TotRSpet90 group column for column: plain,
    ''' _56 and _56c.
    ''' </summary>
    Public Property P56_TotRSpet70() As Int64
        Get
            Return MyBase.GetFieldlong(MyBase.Item(dt740_009.P56_TotRSpet70Column), dt740_009.P56_TotRSpet70Column.ColumnName, False)
        End Get
        Set(ByVal value As Int64)
            MyBase.SetField(MyBase.Item(dt740_009.P56_TotRSpet70Column), value, dt740_009.P56_TotRSpet70Column.ColumnName)
        End Set
    End Property
    ''' <summary>
    ''' Unlike P56_TotRSpet90, this column has both the read/write property and the flag overload.
    ''' </summary>
    Public ReadOnly Property P56_TotRSpet70(bolNegative As Boolean) As Int64
        Get
            Return MyBase.GetFieldlong(MyBase.Item(dt740_009.P56_TotRSpet70Column), dt740_009.P56_TotRSpet70Column.ColumnName, bolNegative)
        End Get
    End Property
    Public Property P56_TotRSpet70_56() As Int64
        Get
            Return MyBase.GetFieldlong(MyBase.Item(dt740_009.P56_TotRSpet70_56Column), dt740_009.P56_TotRSpet70_56Column.ColumnName, False)
        End Get
        Set(ByVal value As Int64)
            MyBase.SetField(MyBase.Item(dt740_009.P56_TotRSpet70_56Column), value, dt740_009.P56_TotRSpet70_56Column.ColumnName)
        End Set
    End Property
    Public ReadOnly Property P56_TotRSpet70_56(bolNegative As Boolean) As Int64
        Get
            Return MyBase.GetFieldlong(MyBase.Item(dt740_009.P56_TotRSpet70_56Column), dt740_009.P56_TotRSpet70_56Column.ColumnName, bolNegative)
        End Get
    End Property
    Public Property P56_TotRSpet70_56c() As Int64
        Get
            Return MyBase.GetFieldlong(MyBase.Item(dt740_009.P56_TotRSpet70_56cColumn), dt740_009.P56_TotRSpet70_56cColumn.ColumnName, False)
        End Get
        Set(ByVal value As Int64)
            MyBase.SetField(MyBase.Item(dt740_009.P56_TotRSpet70_56cColumn), value, dt740_009.P56_TotRSpet70_56cColumn.ColumnName)
        End Set
    End Property
    Public ReadOnly Property P56_TotRSpet70_56c(bolNegative As Boolean) As Int64
        Get
            Return MyBase.GetFieldlong(MyBase.Item(dt740_009.P56_TotRSpet70_56cColumn), dt740_009.P56_TotRSpet70_56cColumn.ColumnName, bolNegative)
        End Get
    End Property
    ''' <summary>
    ''' NumIns_P57 is read and written as Int64, with the same getter and setter shapes as the P56
    ''' totals.
    ''' </summary>
    Public Property NumIns_P57() As Int64
        Get
            Return MyBase.GetFieldlong(MyBase.Item(dt740_009.NumIns_P57Column), dt740_009.NumIns_P57Column.ColumnName, False)
        End Get
        Set(ByVal value As Int64)
            MyBase.SetField(MyBase.Item(dt740_009.NumIns_P57Column), value, dt740_009.NumIns_P57Column.ColumnName)
        End Set
    End Property
    Public ReadOnly Property NumIns_P57(bolNegative As Boolean) As Int64
        Get
            Return MyBase.GetFieldlong(MyBase.Item(dt740_009.NumIns_P57Column), dt740_009.NumIns_P57Column.ColumnName, bolNegative)
        End Get
    End Property
    ''' <summary>
    ''' Int16 columns are read through GetFieldShort, which takes no flag, so no bolNegative
    ''' overload exists for them.
    ''' </summary>
    Public Property P57_NRata() As Int16
        Get
            Return MyBase.GetFieldShort(MyBase.Item(dt740_009.P57_NRataColumn), dt740_009.P57_NRataColumn.ColumnName)
        End Get
        Set(ByVal value As Int16)
            ' A value is accepted only if its text occurs inside the pipe-joined list. An Int16's
            ' ToString yields only digits and possibly a leading minus, so this admits exactly 0
            ' through 10. For example, 7 gives "7", found; 10 gives "10", found; 12 gives "12",
            ' absent; -1 gives "-1", absent.
            If Not "0|1|2|3|4|5|6|7|8|9|10".Contains(value.ToString) Then
                ' A rejected value is only reported in a message box and is not written. The
                ' column keeps its previous content, and the caller receives no exception or
                ' result telling it the assignment was refused.
                MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P57_NRata della tabella 740_009", value.ToString))
            Else
                ' Only values that passed the list test reach SetField.
                MyBase.SetField(MyBase.Item(dt740_009.P57_NRataColumn), value, dt740_009.P57_NRataColumn.ColumnName)
            End If
        End Set
    End Property
    ''' <summary>
    ''' Decimal columns go through GetFieldDec with the same flag convention as the Int64 ones.
    ''' </summary>
    Public Property P57_SpeArredo() As Decimal
        Get
            Return MyBase.GetFieldDec(MyBase.Item(dt740_009.P57_SpeArredoColumn), dt740_009.P57_SpeArredoColumn.ColumnName, False)
        End Get
        Set(ByVal value As Decimal)
            MyBase.SetField(MyBase.Item(dt740_009.P57_SpeArredoColumn), value, dt740_009.P57_SpeArredoColumn.ColumnName)
        End Set
    End Property
    Public ReadOnly Property P57_SpeArredo(bolNegative As Boolean) As Decimal
        Get
            Return MyBase.GetFieldDec(MyBase.Item(dt740_009.P57_SpeArredoColumn), dt740_009.P57_SpeArredoColumn.ColumnName, bolNegative)
        End Get
    End Property
    ''' <summary>
    ''' P57_Perc is held as Decimal, like P57_SpeArredo, while the amount columns beside it are
    ''' Int64.
    ''' </summary>
    Public Property P57_Perc() As Decimal
        Get
            Return MyBase.GetFieldDec(MyBase.Item(dt740_009.P57_PercColumn), dt740_009.P57_PercColumn.ColumnName, False)
        End Get
        Set(ByVal value As Decimal)
            MyBase.SetField(MyBase.Item(dt740_009.P57_PercColumn), value, dt740_009.P57_PercColumn.ColumnName)
        End Set
    End Property
    Public ReadOnly Property P57_Perc(bolNegative As Boolean) As Decimal
        Get
            Return MyBase.GetFieldDec(MyBase.Item(dt740_009.P57_PercColumn), dt740_009.P57_PercColumn.ColumnName, bolNegative)
        End Get
    End Property
    ''' <summary>
    ''' P57_Importo follows the standard Int64 pair; nothing in this class computes it from the
    ''' Decimal columns above.
    ''' </summary>
    Public Property P57_Importo() As Int64
        Get
            Return MyBase.GetFieldlong(MyBase.Item(dt740_009.P57_ImportoColumn), dt740_009.P57_ImportoColumn.ColumnName, False)
        End Get
        Set(ByVal value As Int64)
            MyBase.SetField(MyBase.Item(dt740_009.P57_ImportoColumn), value, dt740_009.P57_ImportoColumn.ColumnName)
        End Set
    End Property
    Public ReadOnly Property P57_Importo(bolNegative As Boolean) As Int64
        Get
            Return MyBase.GetFieldlong(MyBase.Item(dt740_009.P57_ImportoColumn), dt740_009.P57_ImportoColumn.ColumnName, bolNegative)
        End Get
    End Property
    ''' <summary>
    ''' P57_Calc has no allowed-values check, unlike P57_NRata, so any Int16 is passed straight to
    ''' SetField.
    ''' </summary>
    Public Property P57_Calc() As Int16
        Get
            Return MyBase.GetFieldShort(MyBase.Item(dt740_009.P57_CalcColumn), dt740_009.P57_CalcColumn.ColumnName)
        End Get
        Set(ByVal value As Int16)
            MyBase.SetField(MyBase.Item(dt740_009.P57_CalcColumn), value, dt740_009.P57_CalcColumn.ColumnName)
        End Set
    End Property
    ''' <summary>
    ''' P57_ImportoC2 is a separate Int64 column from P57_Importo, with its own pair of properties.
    ''' </summary>
    Public Property P57_ImportoC2() As Int64
        Get
            Return MyBase.GetFieldlong(MyBase.Item(dt740_009.P57_ImportoC2Column), dt740_009.P57_ImportoC2Column.ColumnName, False)
        End Get
        Set(ByVal value As Int64)
            MyBase.SetField(MyBase.Item(dt740_009.P57_ImportoC2Column), value, dt740_009.P57_ImportoC2Column.ColumnName)
        End Set
    End Property
    Public ReadOnly Property P57_ImportoC2(bolNegative As Boolean) As Int64
        Get
            Return MyBase.GetFieldlong(MyBase.Item(dt740_009.P57_ImportoC2Column), dt740_009.P57_ImportoC2Column.ColumnName, bolNegative)
        End Get
    End Property
    ''' <summary>
    ''' P57_ImpoRata is another independent Int64 column; no property here ties it to P57_NRata.
    ''' </summary>
    Public Property P57_ImpoRata() As Int64
        Get
            Return MyBase.GetFieldlong(MyBase.Item(dt740_009.P57_ImpoRataColumn), dt740_009.P57_ImpoRataColumn.ColumnName, False)
        End Get
        Set(ByVal value As Int64)
            MyBase.SetField(MyBase.Item(dt740_009.P57_ImpoRataColumn), value, dt740_009.P57_ImpoRataColumn.ColumnName)
        End Set
    End Property
    Public ReadOnly Property P57_ImpoRata(bolNegative As Boolean) As Int64
        Get
            Return MyBase.GetFieldlong(MyBase.Item(dt740_009.P57_ImpoRataColumn), dt740_009.P57_ImpoRataColumn.ColumnName, bolNegative)
        End Get
    End Property
    ''' <summary>
    ''' Second instance of the P57 block. Its columns carry the _2 suffix and match the first set
    ''' one to one, including the list check on the Int16 count column.
    ''' </summary>
    Public Property P57_NRata_2() As Int16
        Get
            Return MyBase.GetFieldShort(MyBase.Item(dt740_009.P57_NRata_2Column), dt740_009.P57_NRata_2Column.ColumnName)
        End Get
        Set(ByVal value As Int16)
            ' This is the same substring test as for P57_NRata, so the accepted range is again 0
            ' through 10.
            If Not "0|1|2|3|4|5|6|7|8|9|10".Contains(value.ToString) Then
                ' The message names P57_NRata_2, so a rejection here can be told apart from one on
                ' the first set.
                MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P57_NRata_2 della tabella 740_009", value.ToString))
            Else
                MyBase.SetField(MyBase.Item(dt740_009.P57_NRata_2Column), value, dt740_009.P57_NRata_2Column.ColumnName)
            End If
        End Set
    End Property
    ''' <summary>
    ''' Decimal pair for the second set, read through GetFieldDec exactly like P57_SpeArredo.
    ''' </summary>
    Public Property P57_SpeArredo_2() As Decimal
        Get
            Return MyBase.GetFieldDec(MyBase.Item(dt740_009.P57_SpeArredo_2Column), dt740_009.P57_SpeArredo_2Column.ColumnName, False)
        End Get
        Set(ByVal value As Decimal)
            MyBase.SetField(MyBase.Item(dt740_009.P57_SpeArredo_2Column), value, dt740_009.P57_SpeArredo_2Column.ColumnName)
        End Set
    End Property
    Public ReadOnly Property P57_SpeArredo_2(bolNegative As Boolean) As Decimal
        Get
            Return MyBase.GetFieldDec(MyBase.Item(dt740_009.P57_SpeArredo_2Column), dt740_009.P57_SpeArredo_2Column.ColumnName, bolNegative)
        End Get
    End Property
    ''' <summary>
    ''' The second set's Decimal column, using the same pair shape as P57_Perc.
    ''' </summary>
    Public Property P57_Perc_2() As Decimal
        Get
            Return MyBase.GetFieldDec(MyBase.Item(dt740_009.P57_Perc_2Column), dt740_009.P57_Perc_2Column.ColumnName, False)
        End Get
        Set(ByVal value As Decimal)
            MyBase.SetField(MyBase.Item(dt740_009.P57_Perc_2Column), value, dt740_009.P57_Perc_2Column.ColumnName)
        End Set
    End Property
    Public ReadOnly Property P57_Perc_2(bolNegative As Boolean) As Decimal
        Get
            Return MyBase.GetFieldDec(MyBase.Item(dt740_009.P57_Perc_2Column), dt740_009.P57_Perc_2Column.ColumnName, bolNegative)
        End Get
    End Property
    ''' <summary>
    ''' Int64 pair for the second set, matching P57_Importo.
    ''' </summary>
    Public Property P57_Importo_2() As Int64
        Get
            Return MyBase.GetFieldlong(MyBase.Item(dt740_009.P57_Importo_2Column), dt740_009.P57_Importo_2Column.ColumnName, False)
        End Get
        Set(ByVal value As Int64)
            MyBase.SetField(MyBase.Item(dt740_009.P57_Importo_2Column), value, dt740_009.P57_Importo_2Column.ColumnName)
        End Set
    End Property
    Public ReadOnly Property P57_Importo_2(bolNegative As Boolean) As Int64
        Get
            Return MyBase.GetFieldlong(MyBase.Item(dt740_009.P57_Importo_2Column), dt740_009.P57_Importo_2Column.ColumnName, bolNegative)
        End Get
    End Property
    ''' <summary>
    ''' Like P57_Calc, this setter passes any Int16 without a range check.
    ''' </summary>
    Public Property P57_Calc_2() As Int16
        Get
            Return MyBase.GetFieldShort(MyBase.Item(dt740_009.P57_Calc_2Column), dt740_009.P57_Calc_2Column.ColumnName)
        End Get
        Set(ByVal value As Int16)
            MyBase.SetField(MyBase.Item(dt740_009.P57_Calc_2Column), value, dt740_009.P57_Calc_2Column.ColumnName)
        End Set
    End Property
    ''' <summary>
    ''' Same shape as P57_ImportoC2, bound to the _2 column.
    ''' </summary>
    Public Property P57_ImportoC2_2() As Int64
        Get
            Return MyBase.GetFieldlong(MyBase.Item(dt740_009.P57_ImportoC2_2Column), dt740_009.P57_ImportoC2_2Column.ColumnName, False)
        End Get
        Set(ByVal value As Int64)
            MyBase.SetField(MyBase.Item(dt740_009.P57_ImportoC2_2Column), value, dt740_009.P57_ImportoC2_2Column.ColumnName)
        End Set
    End Property
    Public ReadOnly Property P57_ImportoC2_2(bolNegative As Boolean) As Int64
        Get
            Return MyBase.GetFieldlong(MyBase.Item(dt740_009.P57_ImportoC2_2Column), dt740_009.P57_ImportoC2_2Column.ColumnName, bolNegative)
        End Get
    End Property
    ''' <summary>
    ''' Same shape as P57_ImpoRata, bound to the _2 column.
    ''' </summary>
    Public Property P57_ImpoRata_2() As Int64
        Get
            Return MyBase.GetFieldlong(MyBase.Item(dt740_009.P57_ImpoRata_2Column), dt740_009.P57_ImpoRata_2Column.ColumnName, False)
        End Get
        Set(ByVal value As Int64)
            MyBase.SetField(MyBase.Item(dt740_009.P57_ImpoRata_2Column), value, dt740_009.P57_ImpoRata_2Column.ColumnName)
        End Set
    End Property
    Public ReadOnly Property P57_ImpoRata_2(bolNegative As Boolean) As Int64
        Get
            Return MyBase.GetFieldlong(MyBase.Item(dt740_009.P57_ImpoRata_2Column), dt740_009.P57_ImpoRata_2Column.ColumnName, bolNegative)
        End Get
    End Property
    ''' <summary>
    ''' P57_TotRateMod and P57TotRate are distinct columns despite their similar names; each
    ''' property reads and writes only its own column.
    ''' </summary>
    Public Property P57_TotRateMod() As Int64
        Get
            Return MyBase.GetFieldlong(MyBase.Item(dt740_009.P57_TotRateModColumn), dt740_009.P57_TotRateModColumn.ColumnName, False)
        End Get
        Set(ByVal value As Int64)
            MyBase.SetField(MyBase.Item(dt740_009.P57_TotRateModColumn), value, dt740_009.P57_TotRateModColumn.ColumnName)
        End Set
    End Property
    Public ReadOnly Property P57_TotRateMod(bolNegative As Boolean) As Int64
        Get
            Return MyBase.GetFieldlong(MyBase.Item(dt740_009.P57_TotRateModColumn), dt740_009.P57_TotRateModColumn.ColumnName, bolNegative)
        End Get
    End Property
    ''' <summary>
    ''' Property and column are both named without an underscore after P57; keep the property and
    ''' dt740_009.P57TotRateColumn in step when renaming either.
    ''' </summary>
    Public Property P57TotRate() As Int64
        Get
            Return MyBase.GetFieldlong(MyBase.Item(dt740_009.P57TotRateColumn), dt740_009.P57TotRateColumn.ColumnName, False)
        End Get
        Set(ByVal value As Int64)
            MyBase.SetField(MyBase.Item(dt740_009.P57TotRateColumn), value, dt740_009.P57TotRateColumn.ColumnName)
        End Set
    End Property
    Public ReadOnly Property P57TotRate(bolNegative As Boolean) As Int64
        Get
            Return MyBase.GetFieldlong(MyBase.Item(dt740_009.P57TotRateColumn), dt740_009.P57TotRateColumn.ColumnName, bolNegative)
        End Get
    End Property
    ''' <summary>
    ''' P58_SpeseCalc has only the read/write property, so its reads always pass False and no flag
    ''' overload exists for it.
    ''' </summary>
    Public Property P58_SpeseCalc() As Int64
        Get
            Return MyBase.GetFieldlong(MyBase.Item(dt740_009.P58_SpeseCalcColumn), dt740_009.P58_SpeseCalcColumn.ColumnName, False)
        End Get
        Set(ByVal value As Int64)
            ' As with the other Int64 setters, the value is forwarded to SetField unchanged.
            MyBase.SetField(MyBase.Item(dt740_009.P58_SpeseCalcColumn), value, dt740_009.P58_SpeseCalcColumn.ColumnName)
        End Set
    End Property
    End Class
End Class
