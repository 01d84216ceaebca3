' Typed read and write properties over a row of the 740_450 table, each bound to one column of
' dt740_450 and exposed as a Short, Long or Decimal. Every getter reads the stored cell through
' Me.Item and passes it, with the column name, to one of the DataRowBase helpers GetFieldShort,
' GetFieldLong or GetFieldDec. Every setter passes the same cell and column name to SetField. Long
' and Decimal columns come in pairs: a read-write property that always passes False as the flag,
' and a read-only overload that forwards the caller's flag. Short columns hold combo codes and are
' checked against a fixed list before they are stored.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_450
    Inherits DataSetBase

    Partial Public Class _740_450Row
        Inherits DataRowBase

        ''' <summary>
        ''' Combo code column that accepts 0 to 4. Unlike the Long and Decimal columns it has no
        ''' flag overload, and GetFieldShort takes no flag.
        ''' </summary>
        Public Property Q_CalcAcconti() As Short
            Get
                ' Both the stored cell value from Me.Item and the column name go to the helper, so
                ' the conversion starts from whatever object the row currently holds.
                Return Me.GetFieldShort(Me.Item(Me.dt740_450.Q_CalcAccontiColumn), Me.dt740_450.Q_CalcAccontiColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' The test is a substring search on the pipe-separated list, so only the listed
                ' single digits pass. For example, 3 becomes "3" and is found, while 10 becomes
                ' "10" and -1 becomes "-1"; neither occurs in "0|1|2|3|4", so both are rejected.
                If Not ("0|1|2|3|4".Contains(Value.ToString)) Then
                    ' A rejected value is reported through a modal message box rather than an
                    ' exception, so code that assigns this property only sees the failure by
                    ' reading the value back.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Q_CalcAcconti della tabella 740_450", _
                                            Value.ToString))
                    ' Returning here skips SetField, so the column keeps its previous value.
                    Return
                End If
                Me.SetField(Me.Item(Me.dt740_450.Q_CalcAccontiColumn), Value, Me.dt740_450.Q_CalcAccontiColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Long column. This form always passes False as the flag to GetFieldLong.
        ''' </summary>
        Public Property Q_Imposta() As Long
            Get
                Return Me.GetFieldLong(Me.Item(Me.dt740_450.Q_ImpostaColumn), Me.dt740_450.Q_ImpostaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dt740_450.Q_ImpostaColumn), Value, Me.dt740_450.Q_ImpostaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload of Q_Imposta that forwards the caller's bolNegative to GetFieldLong
        ''' unchanged, so Q_Imposta(False) returns the same as Q_Imposta. Writes must use the
        ''' parameterless form.
        ''' </summary>
        Public ReadOnly Property Q_Imposta(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldLong(Me.Item(Me.dt740_450.Q_ImpostaColumn), Me.dt740_450.Q_ImpostaColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Decimal column with the same pairing as Q_Imposta, but GetFieldDec does the read.
        ''' </summary>
        Public Property Q_AccTot() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_450.Q_AccTotColumn), Me.dt740_450.Q_AccTotColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me.Item(Me.dt740_450.Q_AccTotColumn), Value, Me.dt740_450.Q_AccTotColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same read as Q_AccTot, except that the flag comes from the caller.
        ''' </summary>
        Public ReadOnly Property Q_AccTot(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_450.Q_AccTotColumn), Me.dt740_450.Q_AccTotColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The Q_IAccDov, Q_IAccDaVers, Q_IIAccDov and Q_IIAccDaVers properties below all follow
        ''' this Decimal pattern, each bound to its own column.
        ''' </summary>
        Public Property Q_IAccDov() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_450.Q_IAccDovColumn), Me.dt740_450.Q_IAccDovColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me.Item(Me.dt740_450.Q_IAccDovColumn), Value, Me.dt740_450.Q_IAccDovColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q_IAccDov(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_450.Q_IAccDovColumn), Me.dt740_450.Q_IAccDovColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q_IAccDaVers() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_450.Q_IAccDaVersColumn), Me.dt740_450.Q_IAccDaVersColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me.Item(Me.dt740_450.Q_IAccDaVersColumn), Value, Me.dt740_450.Q_IAccDaVersColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q_IAccDaVers(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_450.Q_IAccDaVersColumn), Me.dt740_450.Q_IAccDaVersColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q_IIAccDov() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_450.Q_IIAccDovColumn), Me.dt740_450.Q_IIAccDovColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me.Item(Me.dt740_450.Q_IIAccDovColumn), Value, Me.dt740_450.Q_IIAccDovColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q_IIAccDov(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_450.Q_IIAccDovColumn), Me.dt740_450.Q_IIAccDovColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q_IIAccDaVers() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_450.Q_IIAccDaVersColumn), Me.dt740_450.Q_IIAccDaVersColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me.Item(Me.dt740_450.Q_IIAccDaVersColumn), Value, Me.dt740_450.Q_IIAccDaVersColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q_IIAccDaVers(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_450.Q_IIAccDaVersColumn), Me.dt740_450.Q_IIAccDaVersColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q_IrpCre closes the Q_ group with one more Decimal column, read and written the same
        ''' way.
        ''' </summary>
        Public Property Q_IrpCre() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_450.Q_IrpCreColumn), Me.dt740_450.Q_IrpCreColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me.Item(Me.dt740_450.Q_IrpCreColumn), Value, Me.dt740_450.Q_IrpCreColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q_IrpCre(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_450.Q_IrpCreColumn), Me.dt740_450.Q_IrpCreColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' First column of the M_ group, which parallels the Q_ columns and adds M_CreIRESDaRX,
        ''' M_CalcCredIRES and M_CreDimAcc. This one is stored as Long.
        ''' </summary>
        Public Property M_CreIRESDaRX() As Long
            Get
                Return Me.GetFieldLong(Me.Item(Me.dt740_450.M_CreIRESDaRXColumn), Me.dt740_450.M_CreIRESDaRXColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dt740_450.M_CreIRESDaRXColumn), Value, Me.dt740_450.M_CreIRESDaRXColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M_CreIRESDaRX(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldLong(Me.Item(Me.dt740_450.M_CreIRESDaRXColumn), Me.dt740_450.M_CreIRESDaRXColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Combo code column with a narrower list than Q_CalcAcconti: only 0, 1 and 2 are accepted.
        ''' </summary>
        Public Property M_CalcCredIRES() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt740_450.M_CalcCredIRESColumn), Me.dt740_450.M_CalcCredIRESColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' With the list "0|1|2", a value of 3 becomes "3" and is not found, so it shows
                ' the message and leaves the column unchanged. Values 0, 1 and 2 pass through to
                ' SetField.
                If Not ("0|1|2".Contains(Value.ToString)) Then
                    ' The message names the column explicitly, so each validated setter carries
                    ' its own copy of the text. Renaming a column means editing its message too.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna M_CalcCredIRES della tabella 740_450", _
                                            Value.ToString))
                    Return
                End If
                Me.SetField(Me.Item(Me.dt740_450.M_CalcCredIRESColumn), Value, Me.dt740_450.M_CalcCredIRESColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Long column whose two forms read the same column and differ only in the flag passed to
        ''' GetFieldLong.
        ''' </summary>
        Public Property M_CreDimAcc() As Long
            Get
                Return Me.GetFieldLong(Me.Item(Me.dt740_450.M_CreDimAccColumn), Me.dt740_450.M_CreDimAccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dt740_450.M_CreDimAccColumn), Value, Me.dt740_450.M_CreDimAccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M_CreDimAcc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldLong(Me.Item(Me.dt740_450.M_CreDimAccColumn), Me.dt740_450.M_CreDimAccColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Uses the same five-code list as Q_CalcAcconti. The two setters are separate, so changing
        ''' the allowed codes for one leaves the other as it is.
        ''' </summary>
        Public Property M_Calc_Acc() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt740_450.M_Calc_AccColumn), Me.dt740_450.M_Calc_AccColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Same substring test as Q_CalcAcconti: the single digits 0 through 4 pass, and
                ' any other value, such as 5 or 12, is refused with a message.
                If Not ("0|1|2|3|4".Contains(Value.ToString)) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna M_Calc_Acc della tabella 740_450", _
                                            Value.ToString))
                    Return
                End If
                Me.SetField(Me.Item(Me.dt740_450.M_Calc_AccColumn), Value, Me.dt740_450.M_Calc_AccColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' M_Imposta is typed Long, like Q_Imposta. Under Option Strict Off, a Decimal assigned
        ''' here is converted implicitly, rounding halves to even, so 2.5 is stored as 2 and 3.5 as
        ''' 4.
        ''' </summary>
        Public Property M_Imposta() As Long
            Get
                Return Me.GetFieldLong(Me.Item(Me.dt740_450.M_ImpostaColumn), Me.dt740_450.M_ImpostaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dt740_450.M_ImpostaColumn), Value, Me.dt740_450.M_ImpostaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M_Imposta(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldLong(Me.Item(Me.dt740_450.M_ImpostaColumn), Me.dt740_450.M_ImpostaColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Decimal column read through GetFieldDec with False. The overload below forwards a flag
        ''' chosen by the caller.
        ''' </summary>
        Public Property M_AccTot() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_450.M_AccTotColumn), Me.dt740_450.M_AccTotColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me.Item(Me.dt740_450.M_AccTotColumn), Value, Me.dt740_450.M_AccTotColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M_AccTot(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_450.M_AccTotColumn), Me.dt740_450.M_AccTotColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The M_ group names its Decimal columns M_IAcc and M_IIAcc, where the Q_ group uses
        ''' Q_IAccDov and Q_IIAccDov. Each property is bound to its own column object, so the names
        ''' cannot be swapped.
        ''' </summary>
        Public Property M_IAcc() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_450.M_IAccColumn), Me.dt740_450.M_IAccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me.Item(Me.dt740_450.M_IAccColumn), Value, Me.dt740_450.M_IAccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M_IAcc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_450.M_IAccColumn), Me.dt740_450.M_IAccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property M_IAccDaVers() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_450.M_IAccDaVersColumn), Me.dt740_450.M_IAccDaVersColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me.Item(Me.dt740_450.M_IAccDaVersColumn), Value, Me.dt740_450.M_IAccDaVersColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M_IAccDaVers(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_450.M_IAccDaVersColumn), Me.dt740_450.M_IAccDaVersColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property M_IIAcc() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_450.M_IIAccColumn), Me.dt740_450.M_IIAccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me.Item(Me.dt740_450.M_IIAccColumn), Value, Me.dt740_450.M_IIAccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M_IIAcc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_450.M_IIAccColumn), Me.dt740_450.M_IIAccColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same Decimal pattern as M_IAccDaVers, bound to the M_IIAccDaVers column.
        ''' </summary>
        Public Property M_IIAccDaVers() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_450.M_IIAccDaVersColumn), Me.dt740_450.M_IIAccDaVersColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me.Item(Me.dt740_450.M_IIAccDaVersColumn), Value, Me.dt740_450.M_IIAccDaVersColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M_IIAccDaVers(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_450.M_IIAccDaVersColumn), Me.dt740_450.M_IIAccDaVersColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Last Decimal column of the M_ group, mirroring Q_IrpCre.
        ''' </summary>
        Public Property M_IrpCre() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_450.M_IrpCreColumn), Me.dt740_450.M_IrpCreColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me.Item(Me.dt740_450.M_IrpCreColumn), Value, Me.dt740_450.M_IrpCreColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M_IrpCre(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_450.M_IrpCreColumn), Me.dt740_450.M_IrpCreColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The M2_ group repeats the M_ credit columns on separate columns. M2_CreIRESDaRX is Long,
        ''' like M_CreIRESDaRX.
        ''' </summary>
        Public Property M2_CreIRESDaRX() As Long
            Get
                Return Me.GetFieldLong(Me.Item(Me.dt740_450.M2_CreIRESDaRXColumn), Me.dt740_450.M2_CreIRESDaRXColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dt740_450.M2_CreIRESDaRXColumn), Value, Me.dt740_450.M2_CreIRESDaRXColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M2_CreIRESDaRX(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldLong(Me.Item(Me.dt740_450.M2_CreIRESDaRXColumn), Me.dt740_450.M2_CreIRESDaRXColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Accepts the same codes, 0, 1 and 2, as M_CalcCredIRES, but checks them independently.
        ''' </summary>
        Public Property M2_CalcCredIRES() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt740_450.M2_CalcCredIRESColumn), Me.dt740_450.M2_CalcCredIRESColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' A value such as 2 passes. Values such as 3, -1 or 20 fail the substring search,
                ' show the message and leave the column untouched.
                If Not ("0|1|2".Contains(Value.ToString)) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna M2_CalcCredIRES della tabella 740_450", _
                                            Value.ToString))
                    Return
                End If
                Me.SetField(Me.Item(Me.dt740_450.M2_CalcCredIRESColumn), Value, Me.dt740_450.M2_CalcCredIRESColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Long column with the usual pair: a read-write form that passes False, and a read-only
        ''' overload that takes the caller's flag.
        ''' </summary>
        Public Property M2_CreDimAcc() As Long
            Get
                Return Me.GetFieldLong(Me.Item(Me.dt740_450.M2_CreDimAccColumn), Me.dt740_450.M2_CreDimAccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dt740_450.M2_CreDimAccColumn), Value, Me.dt740_450.M2_CreDimAccColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only, so assignments must go through M2_CreDimAcc without arguments.
        ''' </summary>
        Public ReadOnly Property M2_CreDimAcc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldLong(Me.Item(Me.dt740_450.M2_CreDimAccColumn), Me.dt740_450.M2_CreDimAccColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class


End Class
