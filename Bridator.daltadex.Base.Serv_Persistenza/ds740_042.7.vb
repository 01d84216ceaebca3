' Typed accessors for the 740_042 table of the ds740_042 data set, exposing each column of a
' _740_042Row as a property backed by helpers from the framework base classes. Every getter finds
' its column through the row's dt740_042 table object and hands the cell value and column name to
' GetFieldlong or GetFieldShort. Every setter hands the new value and column name to SetField, so
' conversion and change handling are decided in those shared helpers, not here. Most Long columns
' come in pairs: a parameterless read-write property that passes False as the sign flag, and a
' read-only overload that passes the caller's bolNegative through. Four Short columns accept only
' values from a fixed list; a value outside the list raises a message box and is not stored.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_042
    Inherits DataSetBase


    Partial Public Class _740_042Row
        Inherits DataRowBase


        ''' <summary>
        ''' Read-only overload: bolNegative goes straight to GetFieldlong as its third argument, so
        ''' how the flag changes the returned Long is decided by that helper.
        ''' </summary>
        Public ReadOnly Property L15Punto4CU_M(ByVal bolNegative As Boolean) As Long
            Get
                ' Me.Item with a DataColumn reads this row's raw cell; the column object comes
                ' from dt740_042 rather than a literal name, and its ColumnName is passed along so
                ' the helper can name the column it is converting.
                Return GetFieldlong(Me.Item(Me.dt740_042.L15Punto4CU_MColumn), Me.dt740_042.L15Punto4CU_MColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Parameterless form fixes the sign flag to False; VB allows it beside the read-only
        ''' overload below because their parameter lists differ, and callers choose between them by
        ''' whether they pass a Boolean.
        ''' </summary>
        Public Property L15Punto4CU_M2() As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt740_042.L15Punto4CU_M2Column), Me.dt740_042.L15Punto4CU_M2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Writing goes through SetField with the current cell, the new value and the
                ' column name rather than assigning Me.Item directly, so any conversion or checks
                ' in SetField apply to every write.
                SetField(Me.Item(Me.dt740_042.L15Punto4CU_M2Column), Value, Me.dt740_042.L15Punto4CU_M2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same column as the property above; only the sign flag differs, here chosen by the
        ''' caller.
        ''' </summary>
        Public ReadOnly Property L15Punto4CU_M2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt740_042.L15Punto4CU_M2Column), Me.dt740_042.L15Punto4CU_M2Column.ColumnName, bolNegative)
            End Get
        End Property


        Public Property L15Punto4CU_O() As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt740_042.L15Punto4CU_OColumn), Me.dt740_042.L15Punto4CU_OColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(Me.dt740_042.L15Punto4CU_OColumn), Value, Me.dt740_042.L15Punto4CU_OColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L15Punto4CU_O(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt740_042.L15Punto4CU_OColumn), Me.dt740_042.L15Punto4CU_OColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Same read-write and read-only pattern as the columns above, bound to L15AltriCompColumn.
        ''' </summary>
        Public Property L15AltriComp() As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt740_042.L15AltriCompColumn), Me.dt740_042.L15AltriCompColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(Me.dt740_042.L15AltriCompColumn), Value, Me.dt740_042.L15AltriCompColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L15AltriComp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt740_042.L15AltriCompColumn), Me.dt740_042.L15AltriCompColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Short column limited to 0 or 1 on write; reads use GetFieldShort, which takes only the
        ''' cell and the column name and has no sign flag.
        ''' </summary>
        Public Property SoggPrev() As Short
            Get
                Return GetFieldShort(Me.Item(Me.dt740_042.SoggPrevColumn), Me.dt740_042.SoggPrevColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Const strElencoValidi As String = "0|1"
                ' Membership is a substring test on the value's text: 1 becomes "1", found in
                ' "0|1", and is stored; 2 becomes "2", not found, so the message appears.
                If strElencoValidi.Contains(Value.ToString()) = False Then
                    ' MsgBox is modal and blocks until the user closes it; the Italian text
                    ' reports the rejected value together with the column and table names.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna SoggPrev della tabella 740_042", Value.ToString))
                    ' Exit Property skips SetField, so a rejected value is dropped without an
                    ' exception and the column keeps its previous content; the caller gets no
                    ' signal that the write did not happen.
                    Exit Property
                End If
                SetField(Me.Item(Me.dt740_042.SoggPrevColumn), Value, Me.dt740_042.SoggPrevColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Unlike SoggPrev, this setter checks nothing and stores any Short passed to it.
        ''' </summary>
        Public Property CalcL15Red() As Short
            Get
                Return GetFieldShort(Me.Item(Me.dt740_042.CalcL15RedColumn), Me.dt740_042.CalcL15RedColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me.Item(Me.dt740_042.CalcL15RedColumn), Value, Me.dt740_042.CalcL15RedColumn.ColumnName)
            End Set
        End Property


        Public Property L15AltriDati() As Short
            Get
                Return GetFieldShort(Me.Item(Me.dt740_042.L15AltriDatiColumn), Me.dt740_042.L15AltriDatiColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Allowed codes are 0, 5, 6 and 7: 6 becomes "6", is found and is written, while 3
                ' becomes "3" and triggers the message. A Short's text never contains "|", so a
                ' value such as 56 does not match "5|6" and is rejected too.
                Const strElencoValidi As String = "0|5|6|7"
                If strElencoValidi.Contains(Value.ToString()) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna L15AltriDati della tabella 740_042", Value.ToString))
                    ' As with SoggPrev, leaving here means the column is left unchanged and no
                    ' error reaches the caller.
                    Exit Property
                End If
                SetField(Me.Item(Me.dt740_042.L15AltriDatiColumn), Value, Me.dt740_042.L15AltriDatiColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Read-write form with the sign flag fixed to False; the overload that follows lets the
        ''' caller choose the flag.
        ''' </summary>
        Public Property L15Red() As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt740_042.L15RedColumn), Me.dt740_042.L15RedColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(Me.dt740_042.L15RedColumn), Value, Me.dt740_042.L15RedColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L15Red(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt740_042.L15RedColumn), Me.dt740_042.L15RedColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Same pair pattern as L15Red, bound to its own column L15RedBisColumn.
        ''' </summary>
        Public Property L15RedBis() As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt740_042.L15RedBisColumn), Me.dt740_042.L15RedBisColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(Me.dt740_042.L15RedBisColumn), Value, Me.dt740_042.L15RedBisColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L15RedBis(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt740_042.L15RedBisColumn), Me.dt740_042.L15RedBisColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Same pair pattern, bound to L15SpeColumn.
        ''' </summary>
        Public Property L15Spe() As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt740_042.L15SpeColumn), Me.dt740_042.L15SpeColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(Me.dt740_042.L15SpeColumn), Value, Me.dt740_042.L15SpeColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L15Spe(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt740_042.L15SpeColumn), Me.dt740_042.L15SpeColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' The B group repeats the column set above under B-prefixed names, each bound to its own
        ''' column object in dt740_042, so writes to one group change different cells than the
        ''' other.
        ''' </summary>
        Public Property L15BPunto4CU_M() As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt740_042.L15BPunto4CU_MColumn), Me.dt740_042.L15BPunto4CU_MColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(Me.dt740_042.L15BPunto4CU_MColumn), Value, Me.dt740_042.L15BPunto4CU_MColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L15BPunto4CU_M(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt740_042.L15BPunto4CU_MColumn), Me.dt740_042.L15BPunto4CU_MColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property L15BPunto4CU_M2() As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt740_042.L15BPunto4CU_M2Column), Me.dt740_042.L15BPunto4CU_M2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(Me.dt740_042.L15BPunto4CU_M2Column), Value, Me.dt740_042.L15BPunto4CU_M2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L15BPunto4CU_M2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt740_042.L15BPunto4CU_M2Column), Me.dt740_042.L15BPunto4CU_M2Column.ColumnName, bolNegative)
            End Get
        End Property


        Public Property L15BPunto4CU_O() As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt740_042.L15BPunto4CU_OColumn), Me.dt740_042.L15BPunto4CU_OColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(Me.dt740_042.L15BPunto4CU_OColumn), Value, Me.dt740_042.L15BPunto4CU_OColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L15BPunto4CU_O(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt740_042.L15BPunto4CU_OColumn), Me.dt740_042.L15BPunto4CU_OColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property L15BAltriComp() As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt740_042.L15BAltriCompColumn), Me.dt740_042.L15BAltriCompColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(Me.dt740_042.L15BAltriCompColumn), Value, Me.dt740_042.L15BAltriCompColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L15BAltriComp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt740_042.L15BAltriCompColumn), Me.dt740_042.L15BAltriCompColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Same 0 or 1 rule as SoggPrev, checked independently: a value accepted or rejected here
        ''' has no effect on SoggPrev.
        ''' </summary>
        Public Property SoggPrevB() As Short
            Get
                Return GetFieldShort(Me.Item(Me.dt740_042.SoggPrevBColumn), Me.dt740_042.SoggPrevBColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Const strElencoValidi As String = "0|1"
                ' Substring test on the value's text: 0 becomes "0" and passes; 4 becomes "4",
                ' fails and shows the message.
                If strElencoValidi.Contains(Value.ToString()) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna SoggPrevB della tabella 740_042", Value.ToString))
                    ' Rejection exits before SetField, so SoggPrevB keeps its earlier value.
                    Exit Property
                End If
                SetField(Me.Item(Me.dt740_042.SoggPrevBColumn), Value, Me.dt740_042.SoggPrevBColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' No list check here, so any Short is written, as with CalcL15Red.
        ''' </summary>
        Public Property CalcL15BRed() As Short
            Get
                Return GetFieldShort(Me.Item(Me.dt740_042.CalcL15BRedColumn), Me.dt740_042.CalcL15BRedColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me.Item(Me.dt740_042.CalcL15BRedColumn), Value, Me.dt740_042.CalcL15BRedColumn.ColumnName)
            End Set
        End Property


        Public Property L15BAltriDati() As Short
            Get
                Return GetFieldShort(Me.Item(Me.dt740_042.L15BAltriDatiColumn), Me.dt740_042.L15BAltriDatiColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Same allowed codes as L15AltriDati; for example 7 passes and 1 is rejected,
                ' because "1" does not appear in "0|5|6|7".
                Const strElencoValidi As String = "0|5|6|7"
                If strElencoValidi.Contains(Value.ToString()) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna L15BAltriDati della tabella 740_042", Value.ToString))
                    ' A rejected value is not stored; the message box is the only feedback.
                    Exit Property
                End If
                SetField(Me.Item(Me.dt740_042.L15BAltriDatiColumn), Value, Me.dt740_042.L15BAltriDatiColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' B counterpart of L15Red: the parameterless form passes False, and the overload passes
        ''' the caller's flag.
        ''' </summary>
        Public Property L15BRed() As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt740_042.L15BRedColumn), Me.dt740_042.L15BRedColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(Me.dt740_042.L15BRedColumn), Value, Me.dt740_042.L15BRedColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L15BRed(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt740_042.L15BRedColumn), Me.dt740_042.L15BRedColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Same pair pattern, bound to L15BRedBisColumn.
        ''' </summary>
        Public Property L15BRedBis() As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt740_042.L15BRedBisColumn), Me.dt740_042.L15BRedBisColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(Me.dt740_042.L15BRedBisColumn), Value, Me.dt740_042.L15BRedBisColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L15BRedBis(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt740_042.L15BRedBisColumn), Me.dt740_042.L15BRedBisColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Same pair pattern, bound to L15BSpeColumn.
        ''' </summary>
        Public Property L15BSpe() As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt740_042.L15BSpeColumn), Me.dt740_042.L15BSpeColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(Me.dt740_042.L15BSpeColumn), Value, Me.dt740_042.L15BSpeColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L15BSpe(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt740_042.L15BSpeColumn), Me.dt740_042.L15BSpeColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' The C group exposes four Long columns (M, M2, O and AltriComp), each as a read-write
        ''' property plus a read-only overload with the sign flag.
        ''' </summary>
        Public Property L15CPunto4CU_M() As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt740_042.L15CPunto4CU_MColumn), Me.dt740_042.L15CPunto4CU_MColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(Me.dt740_042.L15CPunto4CU_MColumn), Value, Me.dt740_042.L15CPunto4CU_MColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L15CPunto4CU_M(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt740_042.L15CPunto4CU_MColumn), Me.dt740_042.L15CPunto4CU_MColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Same pair pattern, bound to L15CPunto4CU_M2Column.
        ''' </summary>
        Public Property L15CPunto4CU_M2() As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt740_042.L15CPunto4CU_M2Column), Me.dt740_042.L15CPunto4CU_M2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(Me.dt740_042.L15CPunto4CU_M2Column), Value, Me.dt740_042.L15CPunto4CU_M2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L15CPunto4CU_M2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt740_042.L15CPunto4CU_M2Column), Me.dt740_042.L15CPunto4CU_M2Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Same pair pattern, bound to L15CPunto4CU_OColumn.
        ''' </summary>
        Public Property L15CPunto4CU_O() As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt740_042.L15CPunto4CU_OColumn), Me.dt740_042.L15CPunto4CU_OColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(Me.dt740_042.L15CPunto4CU_OColumn), Value, Me.dt740_042.L15CPunto4CU_OColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L15CPunto4CU_O(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt740_042.L15CPunto4CU_OColumn), Me.dt740_042.L15CPunto4CU_OColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Last read-write wrapper: reads pass False to GetFieldlong and writes go through
        ''' SetField, as in the other groups.
        ''' </summary>
        Public Property L15CAltriComp() As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt740_042.L15CAltriCompColumn), Me.dt740_042.L15CAltriCompColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(Me.dt740_042.L15CAltriCompColumn), Value, Me.dt740_042.L15CAltriCompColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload for the same column; bolNegative is forwarded to GetFieldlong, which
        ''' decides how the flag affects the value.
        ''' </summary>
        Public ReadOnly Property L15CAltriComp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt740_042.L15CAltriCompColumn), Me.dt740_042.L15CAltriCompColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
