' Exposes the columns of one row of the 740_642 table as typed properties, and converts between
' the raw cell values and Long or Short through the base-class helpers GetFieldlong, GetFieldShort
' and SetField. Every getter reads the cell through the row indexer, using the column object from
' dt740_642, and passes the column name along. Long columns usually come as a pair: a read/write
' property that always passes False as the sign flag, and a read-only overload that lets the
' caller choose that flag. Short columns have no such flag. The two AltriDati setters only write a
' value found in a fixed list, and show a message box instead of writing otherwise.
Imports Bridator.Framework.Base.Serv_DefBase.DataSetBase
Imports System.Xml.Serialization
Partial Public Class ds740_642
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _740_642Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Read-only overload that takes the sign flag. It only passes the flag through to
        ''' GetFieldlong, and any conversion that depends on the flag happens there.
        ''' </summary>
        Public ReadOnly Property L15Punto4CU_M(ByVal bolNegative As Boolean) As Long
            Get
                ' The cell value goes in as the first argument, and the column name goes in
                ' separately. The helper gets both the raw value and a name for the column it came
                ' from.
                Return GetFieldlong(Me(Me.dt740_642.L15Punto4CU_MColumn), Me.dt740_642.L15Punto4CU_MColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Read/write form of a Long column. VB tells it apart from the read-only overload below
        ''' only by the parameter list, so a call with no argument resolves here and a call with a
        ''' Boolean resolves to the other.
        ''' </summary>
        Public Property L15Punto4CU_M2() As Long
            Get
                ' The sign flag is fixed at False here. A caller who wants the other behaviour
                ' must use the overload that takes the flag.
                Return GetFieldlong(Me(Me.dt740_642.L15Punto4CU_M2Column), Me.dt740_642.L15Punto4CU_M2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Every write goes through SetField with the target cell, the new value and the
                ' column name. The cell is not assigned directly, so any handling done by the base
                ' class applies to every column in the same way.
                SetField(Me(Me.dt740_642.L15Punto4CU_M2Column), Value, Me.dt740_642.L15Punto4CU_M2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same flag pass-through as the other overloads. Reading L15Punto4CU_M2(False) gives the
        ''' same result as the parameterless L15Punto4CU_M2.
        ''' </summary>
        Public ReadOnly Property L15Punto4CU_M2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_642.L15Punto4CU_M2Column), Me.dt740_642.L15Punto4CU_M2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property L15Punto4CU_O() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_642.L15Punto4CU_OColumn), Me.dt740_642.L15Punto4CU_OColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt740_642.L15Punto4CU_OColumn), Value, Me.dt740_642.L15Punto4CU_OColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The O column follows the same getter, setter and overload pattern as the M and M2
        ''' columns above.
        ''' </summary>
        Public ReadOnly Property L15Punto4CU_O(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_642.L15Punto4CU_OColumn), Me.dt740_642.L15Punto4CU_OColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' AltriComp is also stored as Long and has the same pair of accessors.
        ''' </summary>
        Public Property L15AltriComp() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_642.L15AltriCompColumn), Me.dt740_642.L15AltriCompColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt740_642.L15AltriCompColumn), Value, Me.dt740_642.L15AltriCompColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L15AltriComp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_642.L15AltriCompColumn), Me.dt740_642.L15AltriCompColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Short columns go through GetFieldShort, which takes no sign flag, so they have no
        ''' read-only overload.
        ''' </summary>
        Public Property SoggPrev() As Short
            Get
                Return GetFieldShort(Me(Me.dt740_642.SoggPrevColumn), Me.dt740_642.SoggPrevColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' The Short value goes to the same SetField helper as the Long columns. No range
                ' check happens on this path.
                SetField(Me(Me.dt740_642.SoggPrevColumn), Value, Me.dt740_642.SoggPrevColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Plain read/write Short column. Unlike L15AltriDati below, its setter accepts any Short.
        ''' </summary>
        Public Property CalcL15Red() As Short
            Get
                Return GetFieldShort(Me(Me.dt740_642.CalcL15RedColumn), Me.dt740_642.CalcL15RedColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(Me.dt740_642.CalcL15RedColumn), Value, Me.dt740_642.CalcL15RedColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Short column whose setter limits the values it will write. The getter returns whatever
        ''' the cell holds, even a value that was stored by some other route.
        ''' </summary>
        Public Property L15AltriDati() As Short
            Get
                Return GetFieldShort(Me(Me.dt740_642.L15AltriDatiColumn), Me.dt740_642.L15AltriDatiColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' The check is a substring test on the decimal text of the value. For a Short,
                ' only 0, 5, 6 and 7 occur in the text. For example, 6 becomes "6" and is found, 3
                ' becomes "3" and is not found, and -5 becomes "-5" and is not found because the
                ' list has no minus sign.
                If Not "0|5|6|7".Contains(Value.ToString) Then
                    ' A rejected value only raises a modal message box that names the value and
                    ' the column. No exception is thrown, and the cell keeps its previous value,
                    ' so the caller cannot tell from the setter that nothing was written.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna L15AltriDati della tabella 740_642", Value.ToString))
                Else
                    ' Only values that pass the list check reach SetField.
                    SetField(Me(Me.dt740_642.L15AltriDatiColumn), Value, Me.dt740_642.L15AltriDatiColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' The Red column has the same Long pair as the L15 columns above.
        ''' </summary>
        Public Property L15Red() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_642.L15RedColumn), Me.dt740_642.L15RedColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt740_642.L15RedColumn), Value, Me.dt740_642.L15RedColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L15Red(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_642.L15RedColumn), Me.dt740_642.L15RedColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' RedBis has a separate column and a separate accessor pair. Nothing here ties its value
        ''' to Red.
        ''' </summary>
        Public Property L15RedBis() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_642.L15RedBisColumn), Me.dt740_642.L15RedBisColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt740_642.L15RedBisColumn), Value, Me.dt740_642.L15RedBisColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L15RedBis(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_642.L15RedBisColumn), Me.dt740_642.L15RedBisColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Spe follows the same Long pattern. The plain getter always reads with the flag set to
        ''' False.
        ''' </summary>
        Public Property L15Spe() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_642.L15SpeColumn), Me.dt740_642.L15SpeColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt740_642.L15SpeColumn), Value, Me.dt740_642.L15SpeColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L15Spe(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_642.L15SpeColumn), Me.dt740_642.L15SpeColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The properties whose names start with L15B repeat the L15 set column by column. Each one
        ''' reads and writes its own column in dt740_642.
        ''' </summary>
        Public Property L15BPunto4CU_M() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_642.L15BPunto4CU_MColumn), Me.dt740_642.L15BPunto4CU_MColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt740_642.L15BPunto4CU_MColumn), Value, Me.dt740_642.L15BPunto4CU_MColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L15BPunto4CU_M(ByVal bolNegative As Boolean) As Long
            Get
                ' Same flag pass-through as L15Punto4CU_M, but applied to the B column.
                Return GetFieldlong(Me(Me.dt740_642.L15BPunto4CU_MColumn), Me.dt740_642.L15BPunto4CU_MColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property L15BPunto4CU_M2() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_642.L15BPunto4CU_M2Column), Me.dt740_642.L15BPunto4CU_M2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt740_642.L15BPunto4CU_M2Column), Value, Me.dt740_642.L15BPunto4CU_M2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L15BPunto4CU_M2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_642.L15BPunto4CU_M2Column), Me.dt740_642.L15BPunto4CU_M2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property L15BPunto4CU_O() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_642.L15BPunto4CU_OColumn), Me.dt740_642.L15BPunto4CU_OColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt740_642.L15BPunto4CU_OColumn), Value, Me.dt740_642.L15BPunto4CU_OColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L15BPunto4CU_O(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_642.L15BPunto4CU_OColumn), Me.dt740_642.L15BPunto4CU_OColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property L15BAltriComp() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_642.L15BAltriCompColumn), Me.dt740_642.L15BAltriCompColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt740_642.L15BAltriCompColumn), Value, Me.dt740_642.L15BAltriCompColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L15BAltriComp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_642.L15BAltriCompColumn), Me.dt740_642.L15BAltriCompColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Short column of the B set. Like SoggPrev, it has no sign flag and no value check.
        ''' </summary>
        Public Property SoggPrevB() As Short
            Get
                Return GetFieldShort(Me(Me.dt740_642.SoggPrevBColumn), Me.dt740_642.SoggPrevBColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(Me.dt740_642.SoggPrevBColumn), Value, Me.dt740_642.SoggPrevBColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Plain Short column with no value check in its setter.
        ''' </summary>
        Public Property CalcL15BRed() As Short
            Get
                Return GetFieldShort(Me(Me.dt740_642.CalcL15BRedColumn), Me.dt740_642.CalcL15BRedColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(Me.dt740_642.CalcL15BRedColumn), Value, Me.dt740_642.CalcL15BRedColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' B counterpart of L15AltriDati. The getter returns the stored cell value without checking
        ''' it.
        ''' </summary>
        Public Property L15BAltriDati() As Short
            Get
                Return GetFieldShort(Me(Me.dt740_642.L15BAltriDatiColumn), Me.dt740_642.L15BAltriDatiColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' The same substring test as for L15AltriDati, so only 0, 5, 6 and 7 get through.
                ' For example, 7 is accepted and 8 is rejected.
                If Not "0|5|6|7".Contains(Value.ToString) Then
                    ' On rejection this message names the L15BAltriDati column and leaves the cell
                    ' unchanged.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna L15BAltriDati della tabella 740_642", Value.ToString))
                Else
                    ' SetField is reached only for an accepted value.
                    SetField(Me(Me.dt740_642.L15BAltriDatiColumn), Value, Me.dt740_642.L15BAltriDatiColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' The B Red, RedBis and Spe columns below repeat the same Long pattern as their L15
        ''' counterparts.
        ''' </summary>
        Public Property L15BRed() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_642.L15BRedColumn), Me.dt740_642.L15BRedColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt740_642.L15BRedColumn), Value, Me.dt740_642.L15BRedColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L15BRed(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_642.L15BRedColumn), Me.dt740_642.L15BRedColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property L15BRedBis() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_642.L15BRedBisColumn), Me.dt740_642.L15BRedBisColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt740_642.L15BRedBisColumn), Value, Me.dt740_642.L15BRedBisColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L15BRedBis(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_642.L15BRedBisColumn), Me.dt740_642.L15BRedBisColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property L15BSpe() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_642.L15BSpeColumn), Me.dt740_642.L15BSpeColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt740_642.L15BSpeColumn), Value, Me.dt740_642.L15BSpeColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L15BSpe(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_642.L15BSpeColumn), Me.dt740_642.L15BSpeColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The properties whose names start with L15C begin a third set with the same accessor
        ''' pattern. From here to the end of the class, that set covers the M, M2, O, AltriComp and
        ''' SoggPrev columns.
        ''' </summary>
        Public Property L15CPunto4CU_M() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_642.L15CPunto4CU_MColumn), Me.dt740_642.L15CPunto4CU_MColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt740_642.L15CPunto4CU_MColumn), Value, Me.dt740_642.L15CPunto4CU_MColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L15CPunto4CU_M(ByVal bolNegative As Boolean) As Long
            Get
                ' The sign flag passes through unchanged, as it does for the other read-only
                ' overloads.
                Return GetFieldlong(Me(Me.dt740_642.L15CPunto4CU_MColumn), Me.dt740_642.L15CPunto4CU_MColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property L15CPunto4CU_M2() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_642.L15CPunto4CU_M2Column), Me.dt740_642.L15CPunto4CU_M2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt740_642.L15CPunto4CU_M2Column), Value, Me.dt740_642.L15CPunto4CU_M2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L15CPunto4CU_M2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_642.L15CPunto4CU_M2Column), Me.dt740_642.L15CPunto4CU_M2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property L15CPunto4CU_O() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_642.L15CPunto4CU_OColumn), Me.dt740_642.L15CPunto4CU_OColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt740_642.L15CPunto4CU_OColumn), Value, Me.dt740_642.L15CPunto4CU_OColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L15CPunto4CU_O(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_642.L15CPunto4CU_OColumn), Me.dt740_642.L15CPunto4CU_OColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Long column of the C set, with both the read/write form and the read-only form that
        ''' takes the flag.
        ''' </summary>
        Public Property L15CAltriComp() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_642.L15CAltriCompColumn), Me.dt740_642.L15CAltriCompColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt740_642.L15CAltriCompColumn), Value, Me.dt740_642.L15CAltriCompColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L15CAltriComp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_642.L15CAltriCompColumn), Me.dt740_642.L15CAltriCompColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Last accessor of the C set. It is a Short column read through GetFieldShort and written
        ''' through SetField with no value check.
        ''' </summary>
        Public Property SoggPrevC() As Short
            Get
                Return GetFieldShort(Me(Me.dt740_642.SoggPrevCColumn), Me.dt740_642.SoggPrevCColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(Me.dt740_642.SoggPrevCColumn), Value, Me.dt740_642.SoggPrevCColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
