' Exposes typed read/write access to the columns of one row of the 740_450 table, as a part of the
' ds740_450 data set, by sending every access through helpers inherited from DataRowBase. Each
' getter passes GetFieldlong, GetFieldDec, GetFieldShort or GetFieldString the current cell value
' from Me.Item and that column's name, and each setter passes SetField the cell, the new value and
' the same name. Numeric columns come in pairs: a read/write property that always passes False,
' and a read-only overload that passes the caller's bolNegative flag on unchanged. Two Short
' setters first check the value against a fixed list of codes and refuse to write anything else.
Partial Public Class ds740_450
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _740_450Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Read-only overload that forwards bolNegative to GetFieldlong untouched; whatever the
        ''' flag changes in the result is decided by that helper, not here. The read/write pair for
        ''' this column is not declared in this part of the class.
        ''' </summary>
        Public ReadOnly Property N_N61Diff(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt740_450.N_N61DiffColumn), Me.dt740_450.N_N61DiffColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Read/write view of the N_N62IAcc column. The getter is the same call as the indexed
        ''' overload below with bolNegative fixed to False, so N_N62IAcc and N_N62IAcc(False) return
        ''' the same result.
        ''' </summary>
        Public Property N_N62IAcc() As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt740_450.N_N62IAccColumn), Me.dt740_450.N_N62IAccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The value goes to SetField with the cell and the column name. Any conversion or
                ' null handling on write happens inside that helper.
                SetField(Me.Item(Me.dt740_450.N_N62IAccColumn), value, Me.dt740_450.N_N62IAccColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Reads the same column as the property above, so a value set through N_N62IAcc is what
        ''' this overload reads, with the caller's flag passed through.
        ''' </summary>
        Public ReadOnly Property N_N62IAcc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt740_450.N_N62IAccColumn), Me.dt740_450.N_N62IAccColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same pattern as N_N62IAcc, applied to the separate N_N62IIAcc column; changing one does
        ''' not touch the other.
        ''' </summary>
        Public Property N_N62IIAcc() As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt740_450.N_N62IIAccColumn), Me.dt740_450.N_N62IIAccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(Me.dt740_450.N_N62IIAccColumn), value, Me.dt740_450.N_N62IIAccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N_N62IIAcc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt740_450.N_N62IIAccColumn), Me.dt740_450.N_N62IIAccColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Long column read through GetFieldlong. The parameterless getter fixes the flag to False;
        ''' the indexed overload that follows passes the caller's flag.
        ''' </summary>
        Public Property X_CreIRESDaRX_CS() As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt740_450.X_CreIRESDaRX_CSColumn), Me.dt740_450.X_CreIRESDaRX_CSColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(Me.dt740_450.X_CreIRESDaRX_CSColumn), value, Me.dt740_450.X_CreIRESDaRX_CSColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property X_CreIRESDaRX_CS(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt740_450.X_CreIRESDaRX_CSColumn), Me.dt740_450.X_CreIRESDaRX_CSColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Short column read through GetFieldShort, which takes no flag, so this column has no
        ''' bolNegative overload. Writes go through the code check in the setter.
        ''' </summary>
        Public Property X_CalcCredIRES_CS() As Short
            Get
                Return GetFieldShort(Me.Item(Me.dt740_450.X_CalcCredIRES_CSColumn), Me.dt740_450.X_CalcCredIRES_CSColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' Membership test by substring: value.ToString must occur in "0|1|2". Because the
                ' codes are single digits separated by bars, only 0, 1 and 2 pass. For example, 12
                ' gives "12", which is not a substring, and -1 gives "-1", which is also rejected.
                If Not "0|1|2".Contains(value.ToString) Then
                    ' On rejection a modal message box names the value, the column and the table.
                    ' No exception is raised, so the caller's assignment returns normally.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna X_CalcCredIRES_CS della tabella 740_450", value.ToString))
                    ' Leaving here skips SetField, so the cell keeps its previous value when the
                    ' code is rejected.
                    Exit Property
                End If
                SetField(Me.Item(Me.dt740_450.X_CalcCredIRES_CSColumn), value, Me.dt740_450.X_CalcCredIRES_CSColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Long column with the usual pair: the read/write property passes False, and the indexed
        ''' overload forwards the caller's flag.
        ''' </summary>
        Public Property X_CreDimAcc_CS() As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt740_450.X_CreDimAcc_CSColumn), Me.dt740_450.X_CreDimAcc_CSColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(Me.dt740_450.X_CreDimAcc_CSColumn), value, Me.dt740_450.X_CreDimAcc_CSColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property X_CreDimAcc_CS(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt740_450.X_CreDimAcc_CSColumn), Me.dt740_450.X_CreDimAcc_CSColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Short column whose setter accepts a wider code range than X_CalcCredIRES_CS. Like that
        ''' column, it has no flagged overload because GetFieldShort takes no flag.
        ''' </summary>
        Public Property X_CalcAccContrMin_CS() As Short
            Get
                Return GetFieldShort(Me.Item(Me.dt740_450.X_CalcAccContrMin_CSColumn), Me.dt740_450.X_CalcAccContrMin_CSColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' Same substring test against "0|1|2|3|4". The value 3 gives "3" and is stored; 5
                ' gives "5", is not found, and is refused with a message box.
                If Not "0|1|2|3|4".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna X_CalcAccContrMin_CS della tabella 740_450", value.ToString))
                    Exit Property
                End If
                SetField(Me.Item(Me.dt740_450.X_CalcAccContrMin_CSColumn), value, Me.dt740_450.X_CalcAccContrMin_CSColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' String column with no range check on write: any text, including an empty string, goes
        ''' straight to SetField. It is read through GetFieldString, which takes no flag.
        ''' </summary>
        Public Property X_Ridetermina_CS_I() As String
            Get
                Return GetFieldString(Me.Item(Me.dt740_450.X_Ridetermina_CS_IColumn), Me.dt740_450.X_Ridetermina_CS_IColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me.Item(Me.dt740_450.X_Ridetermina_CS_IColumn), value, Me.dt740_450.X_Ridetermina_CS_IColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Separate string column from X_Ridetermina_CS_I, with the same unchecked read and write
        ''' path.
        ''' </summary>
        Public Property X_Ridetermina_CS() As String
            Get
                Return GetFieldString(Me.Item(Me.dt740_450.X_Ridetermina_CSColumn), Me.dt740_450.X_Ridetermina_CSColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me.Item(Me.dt740_450.X_Ridetermina_CSColumn), value, Me.dt740_450.X_Ridetermina_CSColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Long column in the usual property pair. Both members read the same cell, so a write here
        ''' shows up in either getter.
        ''' </summary>
        Public Property X_AccContrMin_CS() As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt740_450.X_AccContrMin_CSColumn), Me.dt740_450.X_AccContrMin_CSColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(Me.dt740_450.X_AccContrMin_CSColumn), value, Me.dt740_450.X_AccContrMin_CSColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property X_AccContrMin_CS(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt740_450.X_AccContrMin_CSColumn), Me.dt740_450.X_AccContrMin_CSColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Decimal columns begin here. They read through GetFieldDec, which takes the same
        ''' False-or-flag third argument that GetFieldlong receives for the Long columns.
        ''' </summary>
        Public Property X_AccTot_CS() As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt740_450.X_AccTot_CSColumn), Me.dt740_450.X_AccTot_CSColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me.Item(Me.dt740_450.X_AccTot_CSColumn), value, Me.dt740_450.X_AccTot_CSColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property X_AccTot_CS(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt740_450.X_AccTot_CSColumn), Me.dt740_450.X_AccTot_CSColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Decimal read/write property that passes False to GetFieldDec. The flagged overload
        ''' follows.
        ''' </summary>
        Public Property X_IAcc_CS() As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt740_450.X_IAcc_CSColumn), Me.dt740_450.X_IAcc_CSColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me.Item(Me.dt740_450.X_IAcc_CSColumn), value, Me.dt740_450.X_IAcc_CSColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property X_IAcc_CS(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt740_450.X_IAcc_CSColumn), Me.dt740_450.X_IAcc_CSColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same Decimal pattern for X_IAccDaVers_CS. It is stored in its own column, apart from the
        ''' string column X_IAccDaVers_CS_Vers below.
        ''' </summary>
        Public Property X_IAccDaVers_CS() As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt740_450.X_IAccDaVers_CSColumn), Me.dt740_450.X_IAccDaVers_CSColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me.Item(Me.dt740_450.X_IAccDaVers_CSColumn), value, Me.dt740_450.X_IAccDaVers_CSColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property X_IAccDaVers_CS(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt740_450.X_IAccDaVers_CSColumn), Me.dt740_450.X_IAccDaVers_CSColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Text companion column of X_IAccDaVers_CS. It has its own cell, and writing one does not
        ''' change the other.
        ''' </summary>
        Public Property X_IAccDaVers_CS_Vers() As String
            Get
                Return GetFieldString(Me.Item(Me.dt740_450.X_IAccDaVers_CS_VersColumn), Me.dt740_450.X_IAccDaVers_CS_VersColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me.Item(Me.dt740_450.X_IAccDaVers_CS_VersColumn), value, Me.dt740_450.X_IAccDaVers_CS_VersColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Decimal pair for X_IIAcc_CS, built the same way as X_IAcc_CS but stored in a different
        ''' column.
        ''' </summary>
        Public Property X_IIAcc_CS() As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt740_450.X_IIAcc_CSColumn), Me.dt740_450.X_IIAcc_CSColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me.Item(Me.dt740_450.X_IIAcc_CSColumn), value, Me.dt740_450.X_IIAcc_CSColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property X_IIAcc_CS(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt740_450.X_IIAcc_CSColumn), Me.dt740_450.X_IIAcc_CSColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Decimal pair for X_IIAccDaVers_CS. Unlike X_IAccDaVers_CS, it has no string companion
        ''' column.
        ''' </summary>
        Public Property X_IIAccDaVers_CS() As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt740_450.X_IIAccDaVers_CSColumn), Me.dt740_450.X_IIAccDaVers_CSColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me.Item(Me.dt740_450.X_IIAccDaVers_CSColumn), value, Me.dt740_450.X_IIAccDaVers_CSColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property X_IIAccDaVers_CS(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt740_450.X_IIAccDaVers_CSColumn), Me.dt740_450.X_IIAccDaVers_CSColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Decimal pair for X_AccRid_CS: the getter fixes the flag to False, and the indexed
        ''' overload passes the caller's choice.
        ''' </summary>
        Public Property X_AccRid_CS() As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt740_450.X_AccRid_CSColumn), Me.dt740_450.X_AccRid_CSColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me.Item(Me.dt740_450.X_AccRid_CSColumn), value, Me.dt740_450.X_AccRid_CSColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property X_AccRid_CS(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt740_450.X_AccRid_CSColumn), Me.dt740_450.X_AccRid_CSColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Decimal pair for X_IAccDovRid_CS. There is no validation on write; every Decimal is
        ''' handed to SetField.
        ''' </summary>
        Public Property X_IAccDovRid_CS() As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt740_450.X_IAccDovRid_CSColumn), Me.dt740_450.X_IAccDovRid_CSColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me.Item(Me.dt740_450.X_IAccDovRid_CSColumn), value, Me.dt740_450.X_IAccDovRid_CSColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property X_IAccDovRid_CS(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt740_450.X_IAccDovRid_CSColumn), Me.dt740_450.X_IAccDovRid_CSColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Decimal pair for X_IIAccDovRid_CS. It mirrors X_IAccDovRid_CS on a separate column.
        ''' </summary>
        Public Property X_IIAccDovRid_CS() As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt740_450.X_IIAccDovRid_CSColumn), Me.dt740_450.X_IIAccDovRid_CSColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me.Item(Me.dt740_450.X_IIAccDovRid_CSColumn), value, Me.dt740_450.X_IIAccDovRid_CSColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property X_IIAccDovRid_CS(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt740_450.X_IIAccDovRid_CSColumn), Me.dt740_450.X_IIAccDovRid_CSColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Decimal pair for X_IAccDaVersRid_CS, with the same read path through GetFieldDec.
        ''' </summary>
        Public Property X_IAccDaVersRid_CS() As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt740_450.X_IAccDaVersRid_CSColumn), Me.dt740_450.X_IAccDaVersRid_CSColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me.Item(Me.dt740_450.X_IAccDaVersRid_CSColumn), value, Me.dt740_450.X_IAccDaVersRid_CSColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property X_IAccDaVersRid_CS(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt740_450.X_IAccDaVersRid_CSColumn), Me.dt740_450.X_IAccDaVersRid_CSColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Decimal pair for X_IIAccDaVersRid_CS. It mirrors X_IAccDaVersRid_CS on its own column.
        ''' </summary>
        Public Property X_IIAccDaVersRid_CS() As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt740_450.X_IIAccDaVersRid_CSColumn), Me.dt740_450.X_IIAccDaVersRid_CSColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me.Item(Me.dt740_450.X_IIAccDaVersRid_CSColumn), value, Me.dt740_450.X_IIAccDaVersRid_CSColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property X_IIAccDaVersRid_CS(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt740_450.X_IIAccDaVersRid_CSColumn), Me.dt740_450.X_IIAccDaVersRid_CSColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Decimal pair for X_IrpCre_CS. This is the last Decimal column in this part of the class.
        ''' </summary>
        Public Property X_IrpCre_CS() As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt740_450.X_IrpCre_CSColumn), Me.dt740_450.X_IrpCre_CSColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me.Item(Me.dt740_450.X_IrpCre_CSColumn), value, Me.dt740_450.X_IrpCre_CSColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property X_IrpCre_CS(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt740_450.X_IrpCre_CSColumn), Me.dt740_450.X_IrpCre_CSColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The final member returns to Long: N_IAcc_CS reads through GetFieldlong, not GetFieldDec.
        ''' Its type therefore differs from the Decimal X_IAcc_CS column.
        ''' </summary>
        Public Property N_IAcc_CS() As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt740_450.N_IAcc_CSColumn), Me.dt740_450.N_IAcc_CSColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(Me.dt740_450.N_IAcc_CSColumn), value, Me.dt740_450.N_IAcc_CSColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flagged overload for N_IAcc_CS. It passes bolNegative to GetFieldlong unchanged, the
        ''' same way every other indexed overload here does.
        ''' </summary>
        Public ReadOnly Property N_IAcc_CS(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt740_450.N_IAcc_CSColumn), Me.dt740_450.N_IAcc_CSColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
