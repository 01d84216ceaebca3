' Adds typed, per-column accessors to the row class of the ds740_609 data set, covering a run of
' P4, P5 and P6 columns plus two NumIns counters. Each property reads through GetFieldlong,
' GetFieldShort or GetFieldDec and writes through SetField, always handing over the row's current
' value for the column looked up via dt740_609 together with that column's name, so conversion and
' storage rules live in those shared helpers rather than here. Long and Decimal columns come in
' pairs: a read-write property that calls its getter with the flag fixed to False, and a read-only
' overload that forwards a caller-chosen bolNegative flag. The Rata setters add a whitelist check,
' showing a message box and skipping the write when the value is not allowed, while the other
' Short columns are written unchecked.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_609
    Inherits DataSetBase

    Partial Public Class _740_609Row
        Inherits DataRowBase

    #Region "Column P4Diff_2"

        ''' <summary>
        ''' Read-only overload that forwards bolNegative to GetFieldlong unchanged; the
        ''' parameterless accessors throughout this file hard-code False in that slot, so code that
        ''' needs the other treatment of the value must call an overload like this one.
        ''' </summary>
        Public ReadOnly Property P4Diff_2(ByVal bolNegative As Boolean) As Long
            Get
                ' The column's current value and its name both go to GetFieldlong, which alone
                ' decides how the stored value becomes a Long.
                Return GetFieldlong(Me(dt740_609.P4Diff_2Column), dt740_609.P4Diff_2Column.ColumnName, bolNegative)
            End Get
        End Property

    #End Region

    #Region "Column P4Spe_2"

        ''' <summary>
        ''' Parameterless read-write form of P4Spe_2; reads here always pass False as the flag, so
        ''' they behave like calling the overload below with False.
        ''' </summary>
        Public Property P4Spe_2() As Long
            Get
                Return GetFieldlong(Me(dt740_609.P4Spe_2Column), dt740_609.P4Spe_2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Writes go through SetField instead of assigning the row indexer directly, so
                ' whatever handling SetField applies is kept for every column in the row.
                SetField(Me(dt740_609.P4Spe_2Column), Value, dt740_609.P4Spe_2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same column as the property above, read with a caller-supplied flag; there is no setter
        ''' on this overload, so writing still goes through the parameterless form.
        ''' </summary>
        Public ReadOnly Property P4Spe_2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_609.P4Spe_2Column), dt740_609.P4Spe_2Column.ColumnName, bolNegative)
            End Get
        End Property

    #End Region

    #Region "Column P4Rata_3"

        ''' <summary>
        ''' Short columns use GetFieldShort, which takes no bolNegative flag, so no flagged overload
        ''' exists for P4Rata_3.
        ''' </summary>
        Public Property P4Rata_3() As Short
            Get
                Return GetFieldShort(Me(dt740_609.P4Rata_3Column), dt740_609.P4Rata_3Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Contains is a substring test on the pipe-separated text, not a split into items;
                ' since no two digits in the list are adjacent, only the single values 0 to 4 can
                ' match. Traced: Value 3 gives "3", found, stored; Value 12 gives "12", not a
                ' substring, rejected; Value -1 gives "-1", rejected.
                If Not "0|1|2|3|4".Contains(Value.ToString()) Then
                    ' A rejected value raises a modal dialog naming the value, column and table,
                    ' then the setter returns without writing or throwing, so the row keeps its
                    ' previous value and the caller gets no signal other than the dialog.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P4Rata_3 della tabella 740_609", Value.ToString()))
                Else
                    ' Reached only for 0 through 4; the value is passed to SetField the same way
                    ' as in the unchecked setters.
                    SetField(Me(dt740_609.P4Rata_3Column), Value, dt740_609.P4Rata_3Column.ColumnName)
                End If
            End Set
        End Property



    #End Region

    #Region "Column P4Rim_3"

        ''' <summary>
        ''' P4Rim_3 follows the Long pattern: read-write with the flag fixed to False, plus a
        ''' flagged read-only overload.
        ''' </summary>
        Public Property P4Rim_3() As Long
            Get
                Return GetFieldlong(Me(dt740_609.P4Rim_3Column), dt740_609.P4Rim_3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_609.P4Rim_3Column), Value, dt740_609.P4Rim_3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P4Rim_3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_609.P4Rim_3Column), dt740_609.P4Rim_3Column.ColumnName, bolNegative)
            End Get
        End Property

    #End Region

    #Region "Column P4Dic_3"

        ''' <summary>
        ''' P4Dic_3 uses the same Long pattern as P4Rim_3.
        ''' </summary>
        Public Property P4Dic_3() As Long
            Get
                Return GetFieldlong(Me(dt740_609.P4Dic_3Column), dt740_609.P4Dic_3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_609.P4Dic_3Column), Value, dt740_609.P4Dic_3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P4Dic_3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_609.P4Dic_3Column), dt740_609.P4Dic_3Column.ColumnName, bolNegative)
            End Get
        End Property

    #End Region

    #Region "Column P4Ali_3"

        ''' <summary>
        ''' Decimal column, read through GetFieldDec instead of GetFieldlong, but with the same
        ''' False default and flagged overload as the Long columns.
        ''' </summary>
        Public Property P4Ali_3() As Decimal
            Get
                Return GetFieldDec(Me(dt740_609.P4Ali_3Column), dt740_609.P4Ali_3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt740_609.P4Ali_3Column), Value, dt740_609.P4Ali_3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P4Ali_3(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_609.P4Ali_3Column), dt740_609.P4Ali_3Column.ColumnName, bolNegative)
            End Get
        End Property

    #End Region

    #Region "Column P4DiffFlag_3"

        ''' <summary>
        ''' Unlike the Rata columns, this Short flag column has no whitelist: any Short value
        ''' reaches SetField.
        ''' </summary>
        Public Property P4DiffFlag_3() As Short
            Get
                Return GetFieldShort(Me(dt740_609.P4DiffFlag_3Column), dt740_609.P4DiffFlag_3Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt740_609.P4DiffFlag_3Column), Value, dt740_609.P4DiffFlag_3Column.ColumnName)
            End Set
        End Property



    #End Region

    #Region "Column P4Diff_3"

        ''' <summary>
        ''' P4Diff_3 mirrors P4Diff_2 but also exposes a setter in this file.
        ''' </summary>
        Public Property P4Diff_3() As Long
            Get
                Return GetFieldlong(Me(dt740_609.P4Diff_3Column), dt740_609.P4Diff_3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_609.P4Diff_3Column), Value, dt740_609.P4Diff_3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P4Diff_3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_609.P4Diff_3Column), dt740_609.P4Diff_3Column.ColumnName, bolNegative)
            End Get
        End Property

    #End Region

    #Region "Column P4Spe_3"

        ''' <summary>
        ''' P4Spe_3 repeats the P4Spe_2 accessors for the next group of columns.
        ''' </summary>
        Public Property P4Spe_3() As Long
            Get
                Return GetFieldlong(Me(dt740_609.P4Spe_3Column), dt740_609.P4Spe_3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_609.P4Spe_3Column), Value, dt740_609.P4Spe_3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P4Spe_3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_609.P4Spe_3Column), dt740_609.P4Spe_3Column.ColumnName, bolNegative)
            End Get
        End Property

    #End Region

    #Region "Column P4Rata_4"

        ''' <summary>
        ''' Read side identical to P4Rata_3: GetFieldShort, no flag.
        ''' </summary>
        Public Property P4Rata_4() As Short
            Get
                Return GetFieldShort(Me(dt740_609.P4Rata_4Column), dt740_609.P4Rata_4Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Uses the same "0|1|2|3|4" list as P4Rata_3 and P5Rata, so these three setters
                ' accept exactly the same values; the P6Rata lists differ.
                If Not "0|1|2|3|4".Contains(Value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P4Rata_4 della tabella 740_609", Value.ToString()))
                Else
                    SetField(Me(dt740_609.P4Rata_4Column), Value, dt740_609.P4Rata_4Column.ColumnName)
                End If
            End Set
        End Property



    #End Region

    #Region "Column P4Rim_4"

        ''' <summary>
        ''' P4Rim_4 follows the Long pattern of P4Rim_3 for the fourth group.
        ''' </summary>
        Public Property P4Rim_4() As Long
            Get
                Return GetFieldlong(Me(dt740_609.P4Rim_4Column), dt740_609.P4Rim_4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_609.P4Rim_4Column), Value, dt740_609.P4Rim_4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P4Rim_4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_609.P4Rim_4Column), dt740_609.P4Rim_4Column.ColumnName, bolNegative)
            End Get
        End Property

    #End Region

    #Region "Column P4Dic_4"

        ''' <summary>
        ''' P4Dic_4 follows the Long pattern of P4Dic_3.
        ''' </summary>
        Public Property P4Dic_4() As Long
            Get
                Return GetFieldlong(Me(dt740_609.P4Dic_4Column), dt740_609.P4Dic_4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_609.P4Dic_4Column), Value, dt740_609.P4Dic_4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P4Dic_4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_609.P4Dic_4Column), dt740_609.P4Dic_4Column.ColumnName, bolNegative)
            End Get
        End Property

    #End Region

    #Region "Column P4Ali_4"

        ''' <summary>
        ''' Decimal pair for the fourth group, read via GetFieldDec like P4Ali_3.
        ''' </summary>
        Public Property P4Ali_4() As Decimal
            Get
                Return GetFieldDec(Me(dt740_609.P4Ali_4Column), dt740_609.P4Ali_4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt740_609.P4Ali_4Column), Value, dt740_609.P4Ali_4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P4Ali_4(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_609.P4Ali_4Column), dt740_609.P4Ali_4Column.ColumnName, bolNegative)
            End Get
        End Property

    #End Region

    #Region "Column P4DiffFlag_4"

        ''' <summary>
        ''' No value check on write, as with P4DiffFlag_3.
        ''' </summary>
        Public Property P4DiffFlag_4() As Short
            Get
                Return GetFieldShort(Me(dt740_609.P4DiffFlag_4Column), dt740_609.P4DiffFlag_4Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt740_609.P4DiffFlag_4Column), Value, dt740_609.P4DiffFlag_4Column.ColumnName)
            End Set
        End Property



    #End Region

    #Region "Column P4Diff_4"

        ''' <summary>
        ''' P4Diff_4 follows the same Long pair pattern as P4Diff_3.
        ''' </summary>
        Public Property P4Diff_4() As Long
            Get
                Return GetFieldlong(Me(dt740_609.P4Diff_4Column), dt740_609.P4Diff_4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_609.P4Diff_4Column), Value, dt740_609.P4Diff_4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P4Diff_4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_609.P4Diff_4Column), dt740_609.P4Diff_4Column.ColumnName, bolNegative)
            End Get
        End Property

    #End Region

    #Region "Column P4Spe_4"

        ''' <summary>
        ''' P4Spe_4 follows the same Long pair pattern as P4Spe_3.
        ''' </summary>
        Public Property P4Spe_4() As Long
            Get
                Return GetFieldlong(Me(dt740_609.P4Spe_4Column), dt740_609.P4Spe_4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_609.P4Spe_4Column), Value, dt740_609.P4Spe_4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P4Spe_4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_609.P4Spe_4Column), dt740_609.P4Spe_4Column.ColumnName, bolNegative)
            End Get
        End Property

    #End Region

    #Region "Column NumIns_P4"

        ''' <summary>
        ''' Short counter column written without any range or whitelist check; a negative or zero
        ''' value is passed to SetField as is.
        ''' </summary>
        Public Property NumIns_P4() As Short
            Get
                Return GetFieldShort(Me(dt740_609.NumIns_P4Column), dt740_609.NumIns_P4Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt740_609.NumIns_P4Column), Value, dt740_609.NumIns_P4Column.ColumnName)
            End Set
        End Property



    #End Region

    #Region "Column P5Rata"

        ''' <summary>
        ''' P5Rata reads like the other Rata columns through GetFieldShort.
        ''' </summary>
        Public Property P5Rata() As Short
            Get
                Return GetFieldShort(Me(dt740_609.P5RataColumn), dt740_609.P5RataColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Same substring check and 0 to 4 range as the P4 Rata setters; a rejected value
                ' leaves the column unchanged after the dialog.
                If Not "0|1|2|3|4".Contains(Value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P5Rata della tabella 740_609", Value.ToString()))
                Else
                    SetField(Me(dt740_609.P5RataColumn), Value, dt740_609.P5RataColumn.ColumnName)
                End If
            End Set
        End Property



    #End Region

    #Region "Column P5Dic"

        ''' <summary>
        ''' P5Dic follows the Long pattern: flag False on the read-write form, caller's flag on the
        ''' overload.
        ''' </summary>
        Public Property P5Dic() As Long
            Get
                Return GetFieldlong(Me(dt740_609.P5DicColumn), dt740_609.P5DicColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_609.P5DicColumn), Value, dt740_609.P5DicColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P5Dic(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_609.P5DicColumn), dt740_609.P5DicColumn.ColumnName, bolNegative)
            End Get
        End Property

    #End Region

    #Region "Column P5Spe"

        ''' <summary>
        ''' P5Spe follows the same Long pattern as P5Dic.
        ''' </summary>
        Public Property P5Spe() As Long
            Get
                Return GetFieldlong(Me(dt740_609.P5SpeColumn), dt740_609.P5SpeColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_609.P5SpeColumn), Value, dt740_609.P5SpeColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P5Spe(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_609.P5SpeColumn), dt740_609.P5SpeColumn.ColumnName, bolNegative)
            End Get
        End Property

    #End Region

    #Region "Column P6Rata"

        ''' <summary>
        ''' P6Rata reads through GetFieldShort like the other Rata columns.
        ''' </summary>
        Public Property P6Rata() As Short
            Get
                Return GetFieldShort(Me(dt740_609.P6RataColumn), dt740_609.P6RataColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' This list omits 1, so the allowed set is 0, 2, 3 and 4. Traced: Value 1 gives
                ' "1", which does not occur in "0|2|3|4", so the dialog appears and nothing is
                ' stored; Value 2 is found and stored; Value 5 is rejected.
                If Not "0|2|3|4".Contains(Value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P6Rata della tabella 740_609", Value.ToString()))
                Else
                    SetField(Me(dt740_609.P6RataColumn), Value, dt740_609.P6RataColumn.ColumnName)
                End If
            End Set
        End Property



    #End Region

    #Region "Column P6Dic"

        ''' <summary>
        ''' P6Dic follows the Long pattern of P5Dic.
        ''' </summary>
        Public Property P6Dic() As Long
            Get
                Return GetFieldlong(Me(dt740_609.P6DicColumn), dt740_609.P6DicColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_609.P6DicColumn), Value, dt740_609.P6DicColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P6Dic(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_609.P6DicColumn), dt740_609.P6DicColumn.ColumnName, bolNegative)
            End Get
        End Property

    #End Region

    #Region "Column NumIns_RP6"

        ''' <summary>
        ''' Short counter like NumIns_P4, written with no validation.
        ''' </summary>
        Public Property NumIns_RP6() As Short
            Get
                Return GetFieldShort(Me(dt740_609.NumIns_RP6Column), dt740_609.NumIns_RP6Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt740_609.NumIns_RP6Column), Value, dt740_609.NumIns_RP6Column.ColumnName)
            End Set
        End Property



    #End Region

    #Region "Column P6Rata_2"

        ''' <summary>
        ''' P6Rata_2 reads through GetFieldShort like P6Rata.
        ''' </summary>
        Public Property P6Rata_2() As Short
            Get
                Return GetFieldShort(Me(dt740_609.P6Rata_2Column), dt740_609.P6Rata_2Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Same "0|2|3|4" list as P6Rata, so 1 is rejected here too and only single digits
                ' from that list are written.
                If Not "0|2|3|4".Contains(Value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P6Rata_2 della tabella 740_609", Value.ToString()))
                Else
                    SetField(Me(dt740_609.P6Rata_2Column), Value, dt740_609.P6Rata_2Column.ColumnName)
                End If
            End Set
        End Property



    #End Region

    #Region "Column P6Dic_2"

        ''' <summary>
        ''' P6Dic_2 follows the same Long pattern as P6Dic.
        ''' </summary>
        Public Property P6Dic_2() As Long
            Get
                Return GetFieldlong(Me(dt740_609.P6Dic_2Column), dt740_609.P6Dic_2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_609.P6Dic_2Column), Value, dt740_609.P6Dic_2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flagged read-only overload for P6Dic_2; like every other overload in this file it has no
        ''' setter and only changes the flag passed to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property P6Dic_2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_609.P6Dic_2Column), dt740_609.P6Dic_2Column.ColumnName, bolNegative)
            End Get
        End Property

    #End Region
    End Class
End Class
