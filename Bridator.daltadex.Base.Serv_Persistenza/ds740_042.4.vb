' Gives typed get and set access to the columns of one row of the 740_042 table. Each getter takes
' the row's value for a column, found through the table object dt740_042, and converts it with the
' base-class helper GetFieldShort or GetFieldlong. Each setter passes the row's current value for
' the column, the new value and the column name to SetField. Every Long column has two properties:
' a read/write one that calls GetFieldlong with False, and a read-only overload that forwards its
' bolNegative argument. Several Short code columns accept only a fixed set of values; a rejected
' value shows a modal message and leaves the column as it was. Option Strict Off lets the file use
' implicit narrowing conversions and late binding.
Option Strict Off
Option Explicit On

Partial Public Class ds740_042
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

#Region "Nested type: _740_042Row"
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class _740_042Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' L2DTipo is a Short code column. Reads go through GetFieldShort, and a value is checked
        ''' against the digits 0 to 9 before it reaches SetField.
        ''' </summary>
        Public Property L2DTipo() As Short
            Get
                ' The column object is looked up on dt740_042 on every read rather than held by
                ' the row. Both the cell value and the column name are passed so GetFieldShort can
                ' do the conversion.
                Return GetFieldShort(Me(Me.dt740_042.L2DTipoColumn), Me.dt740_042.L2DTipoColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' This check tests whether the decimal text of Value appears anywhere inside the
                ' string; it does not look the value up in a list. Short.ToString never produces a
                ' pipe, so only single-digit text can match. For example, 7 gives "7" and passes,
                ' 12 gives "12", which does not occur in the string, and -3 gives "-3", which also
                ' fails.
                If Not "0|1|2|3|4|5|6|7|8|9".Contains(Value.ToString()) Then
                    ' MsgBox is modal, so the assignment blocks until the user closes the dialog.
                    ' The text names the rejected value, the column and the table.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna L2DTipo della tabella 740_042", Value.ToString))
                    ' Leaving here skips SetField, so the column keeps its earlier value. The
                    ' caller gets no exception and no result that shows the assignment was
                    ' refused.
                    Exit Property
                End If
                ' This line runs only for an accepted code. SetField gets the row's current value
                ' for the column, the new value and the column name.
                Me.SetField(Me(Me.dt740_042.L2DTipoColumn), Value, Me.dt740_042.L2DTipoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' L2DRed is a read/write Long column. Its getter always passes False as the third
        ''' GetFieldlong argument, so it returns the same as the overload below called with False.
        ''' </summary>
        Public Property L2DRed() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_042.L2DRedColumn), Me.dt740_042.L2DRedColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_042.L2DRedColumn), Value, Me.dt740_042.L2DRedColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This read-only overload forwards bolNegative unchanged to GetFieldlong. It has no
        ''' setter, so writes must go through the parameterless L2DRed.
        ''' </summary>
        Public ReadOnly Property L2DRed(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_042.L2DRedColumn), Me.dt740_042.L2DRedColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' L2DRit follows the same pair pattern as L2DRed: a read/write property that fixes the
        ''' flag to False, and a read-only overload that forwards it.
        ''' </summary>
        Public Property L2DRit() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_042.L2DRitColumn), Me.dt740_042.L2DRitColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_042.L2DRitColumn), Value, Me.dt740_042.L2DRitColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload only reads. Assignments to L2DRit use the parameterless property above.
        ''' </summary>
        Public ReadOnly Property L2DRit(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_042.L2DRitColumn), Me.dt740_042.L2DRitColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' L2ETipo uses the same single-digit rule as L2DTipo. For example, 10 is refused and 0 is
        ''' accepted.
        ''' </summary>
        Public Property L2ETipo() As Short
            Get
                Return GetFieldShort(Me(Me.dt740_042.L2ETipoColumn), Me.dt740_042.L2ETipoColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Values that pass this test are exactly 0 through 9. Any value of two or more
                ' digits, and any negative value, fails because its text is not a substring.
                If Not "0|1|2|3|4|5|6|7|8|9".Contains(Value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna L2ETipo della tabella 740_042", Value.ToString))
                    ' A refused value leaves the stored L2ETipo unchanged.
                    Exit Property
                End If
                Me.SetField(Me(Me.dt740_042.L2ETipoColumn), Value, Me.dt740_042.L2ETipoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' L2ERed reads with the flag fixed to False. The overload below lets a caller choose the
        ''' flag but cannot write.
        ''' </summary>
        Public Property L2ERed() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_042.L2ERedColumn), Me.dt740_042.L2ERedColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_042.L2ERedColumn), Value, Me.dt740_042.L2ERedColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L2ERed(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_042.L2ERedColumn), Me.dt740_042.L2ERedColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' L2ERit has the same getter and setter pair as the other Long columns, with no range
        ''' check on assignment.
        ''' </summary>
        Public Property L2ERit() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_042.L2ERitColumn), Me.dt740_042.L2ERitColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_042.L2ERitColumn), Value, Me.dt740_042.L2ERitColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L2ERit(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_042.L2ERitColumn), Me.dt740_042.L2ERitColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' L2FTipo repeats the 0 to 9 code check. Only the column named in the message and the
        ''' column passed to SetField differ from L2DTipo.
        ''' </summary>
        Public Property L2FTipo() As Short
            Get
                Return GetFieldShort(Me(Me.dt740_042.L2FTipoColumn), Me.dt740_042.L2FTipoColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                If Not "0|1|2|3|4|5|6|7|8|9".Contains(Value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna L2FTipo della tabella 740_042", Value.ToString))
                    Exit Property
                End If
                Me.SetField(Me(Me.dt740_042.L2FTipoColumn), Value, Me.dt740_042.L2FTipoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' L2FRed and the L2FRit pair below store any Long value without validation.
        ''' </summary>
        Public Property L2FRed() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_042.L2FRedColumn), Me.dt740_042.L2FRedColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_042.L2FRedColumn), Value, Me.dt740_042.L2FRedColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L2FRed(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_042.L2FRedColumn), Me.dt740_042.L2FRedColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property L2FRit() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_042.L2FRitColumn), Me.dt740_042.L2FRitColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_042.L2FRitColumn), Value, Me.dt740_042.L2FRitColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L2FRit(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_042.L2FRitColumn), Me.dt740_042.L2FRitColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' L2GTipo is checked against the same digit string as the other Tipo columns.
        ''' </summary>
        Public Property L2GTipo() As Short
            Get
                Return GetFieldShort(Me(Me.dt740_042.L2GTipoColumn), Me.dt740_042.L2GTipoColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                If Not "0|1|2|3|4|5|6|7|8|9".Contains(Value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna L2GTipo della tabella 740_042", Value.ToString))
                    Exit Property
                End If
                Me.SetField(Me(Me.dt740_042.L2GTipoColumn), Value, Me.dt740_042.L2GTipoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' L2GRed reads through GetFieldlong with False. Its overload at the bolNegative property
        ''' forwards the caller's flag.
        ''' </summary>
        Public Property L2GRed() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_042.L2GRedColumn), Me.dt740_042.L2GRedColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_042.L2GRedColumn), Value, Me.dt740_042.L2GRedColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L2GRed(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_042.L2GRedColumn), Me.dt740_042.L2GRedColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property L2GRit() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_042.L2GRitColumn), Me.dt740_042.L2GRitColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_042.L2GRitColumn), Value, Me.dt740_042.L2GRitColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L2GRit(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_042.L2GRitColumn), Me.dt740_042.L2GRitColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' L2HTipo is the last of the Tipo columns and follows the same 0 to 9 rule.
        ''' </summary>
        Public Property L2HTipo() As Short
            Get
                Return GetFieldShort(Me(Me.dt740_042.L2HTipoColumn), Me.dt740_042.L2HTipoColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                If Not "0|1|2|3|4|5|6|7|8|9".Contains(Value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna L2HTipo della tabella 740_042", Value.ToString))
                    Exit Property
                End If
                Me.SetField(Me(Me.dt740_042.L2HTipoColumn), Value, Me.dt740_042.L2HTipoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' L2HRed and L2HRit complete the series of Red and Rit pairs for the letters D through H.
        ''' </summary>
        Public Property L2HRed() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_042.L2HRedColumn), Me.dt740_042.L2HRedColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_042.L2HRedColumn), Value, Me.dt740_042.L2HRedColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L2HRed(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_042.L2HRedColumn), Me.dt740_042.L2HRedColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property L2HRit() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_042.L2HRitColumn), Me.dt740_042.L2HRitColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_042.L2HRitColumn), Value, Me.dt740_042.L2HRitColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L2HRit(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_042.L2HRitColumn), Me.dt740_042.L2HRitColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' SoggContPrev accepts only the codes 0 and 1, using the same substring test against a
        ''' shorter string.
        ''' </summary>
        Public Property SoggContPrev() As Short
            Get
                Return GetFieldShort(Me(Me.dt740_042.SoggContPrevColumn), Me.dt740_042.SoggContPrevColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' For example, 1 gives "1" and passes, while 2 gives "2", which is absent from the
                ' string, so the message is shown. Since the text of a Short never contains a
                ' pipe, no other value can match.
                If Not "0|1".Contains(Value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna SoggContPrev della tabella 740_042", Value.ToString))
                    ' A refused value is not written, so SoggContPrev keeps whatever it held
                    ' before.
                    Exit Property
                End If
                Me.SetField(Me(Me.dt740_042.SoggContPrevColumn), Value, Me.dt740_042.SoggContPrevColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' L3TotRed stores any Long on assignment. Nothing here keeps it in step with the
        ''' individual Red columns; the assignment is a plain SetField call.
        ''' </summary>
        Public Property L3TotRed() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_042.L3TotRedColumn), Me.dt740_042.L3TotRedColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_042.L3TotRedColumn), Value, Me.dt740_042.L3TotRedColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L3TotRed(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_042.L3TotRedColumn), Me.dt740_042.L3TotRedColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' L3TotRit, like L3TotRed, is written directly and has the read-only bolNegative overload
        ''' for reads.
        ''' </summary>
        Public Property L3TotRit() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_042.L3TotRitColumn), Me.dt740_042.L3TotRitColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_042.L3TotRitColumn), Value, Me.dt740_042.L3TotRitColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L3TotRit(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_042.L3TotRitColumn), Me.dt740_042.L3TotRitColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' NumMod_IB is a Short column with no value check in its setter. Any Short, including zero
        ''' and negative numbers, goes straight to SetField.
        ''' </summary>
        Public Property NumMod_IB() As Short
            Get
                Return GetFieldShort(Me(Me.dt740_042.NumMod_IBColumn), Me.dt740_042.NumMod_IBColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dt740_042.NumMod_IBColumn), Value, Me.dt740_042.NumMod_IBColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' L4Red is a Long column with the usual pair: a read/write property that uses False, and a
        ''' read-only overload that forwards bolNegative.
        ''' </summary>
        Public Property L4Red() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_042.L4RedColumn), Me.dt740_042.L4RedColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_042.L4RedColumn), Value, Me.dt740_042.L4RedColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L4Red(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_042.L4RedColumn), Me.dt740_042.L4RedColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' L4CreFoCom uses the same read and write path as the other Long columns.
        ''' </summary>
        Public Property L4CreFoCom() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_042.L4CreFoComColumn), Me.dt740_042.L4CreFoComColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_042.L4CreFoComColumn), Value, Me.dt740_042.L4CreFoComColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L4CreFoCom(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_042.L4CreFoComColumn), Me.dt740_042.L4CreFoComColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' L4CreEst stores any Long without a range check.
        ''' </summary>
        Public Property L4CreEst() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_042.L4CreEstColumn), Me.dt740_042.L4CreEstColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_042.L4CreEstColumn), Value, Me.dt740_042.L4CreEstColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L4CreEst(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_042.L4CreEstColumn), Me.dt740_042.L4CreEstColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' L4Rit follows the same pair pattern. Only the column taken from dt740_042 differs.
        ''' </summary>
        Public Property L4Rit() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_042.L4RitColumn), Me.dt740_042.L4RitColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_042.L4RitColumn), Value, Me.dt740_042.L4RitColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L4Rit(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_042.L4RitColumn), Me.dt740_042.L4RitColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' L4Ecc is the last Long column in the row. Assignments go through SetField unchecked.
        ''' </summary>
        Public Property L4Ecc() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_042.L4EccColumn), Me.dt740_042.L4EccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_042.L4EccColumn), Value, Me.dt740_042.L4EccColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload is the only way to read L4Ecc with a caller-chosen bolNegative. The
        ''' parameterless property always passes False.
        ''' </summary>
        Public ReadOnly Property L4Ecc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_042.L4EccColumn), Me.dt740_042.L4EccColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

#End Region


End Class
