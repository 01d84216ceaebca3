Option Strict Off
Option Explicit On

Imports System
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_642
    Inherits DataSetBase

    Partial Public Class _740_642Row
        Inherits DataRowBase

        ''' <summary>
        ''' Read-only and without a parameterless partner, so L10TotRedditi can be read through this
        ''' row class but not written.
        ''' </summary>
        Public ReadOnly Property L10TotRedditi(ByVal bolNegative As Boolean) As Int64
            Get
                ' Me(column) goes through the untyped DataRow indexer, so an empty cell reaches
                ' GetFieldlong as DBNull.Value instead of raising an exception here; how that
                ' becomes a number is left to GetFieldlong.
                Return GetFieldlong(Me(dt740_642.L10TotRedditiColumn), dt740_642.L10TotRedditiColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Reading without an argument is the same as calling the overload below with False. The
        ''' setter exists only here, because the overload taking bolNegative is read-only.
        ''' </summary>
        Public Property L10TotSpese() As Int64
            Get
                ' The cell is read before GetFieldlong runs. On a row already marked deleted, that
                ' indexer read throws DeletedRowInaccessibleException, so no getter in this row
                ' class can read such a row.
                Return GetFieldlong(Me(dt740_642.L10TotSpeseColumn), dt740_642.L10TotSpeseColumn.ColumnName, False)
            End Get
            Set
                ' Set has no parameter list, so value is the implicit Int64 of the property.
                ' Arguments are evaluated left to right, so the current cell is fetched before
                ' SetField receives the new value. On a deleted row that read throws, and SetField
                ' is never reached.
                SetField(Me(dt740_642.L10TotSpeseColumn), value, dt740_642.L10TotSpeseColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' bolNegative is handed straight to GetFieldlong, and this class does not interpret it
        ''' itself.
        ''' </summary>
        Public ReadOnly Property L10TotSpese(ByVal bolNegative As Boolean) As Int64
            Get
                ' VB binds to this form only when an argument is supplied. A plain row.L10TotSpese
                ' binds to the read-write form above, which is the only one that can appear on the
                ' left of an assignment.
                Return GetFieldlong(Me(dt740_642.L10TotSpeseColumn), dt740_642.L10TotSpeseColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Counts are Int16 and read through GetFieldShort, which takes no sign flag, so they have
        ''' no bolNegative overload.
        ''' </summary>
        Public Property NumIns_L10() As Int16
            Get
                ' The Int16 comes straight from GetFieldShort, and the getter adds no range or
                ' sign check of its own.
                Return GetFieldShort(Me(dt740_642.NumIns_L10Column), dt740_642.NumIns_L10Column.ColumnName)
            End Get
            Set
                ' Here value is an implicit Int16. Any count is written, zero and negatives
                ' included, and nothing in this row checks it against the L10 amounts.
                SetField(Me(dt740_642.NumIns_L10Column), value, dt740_642.NumIns_L10Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' From here on each figure follows the same pattern: a read-write property that reads with
        ''' False, plus a read-only overload taking bolNegative. Both forms address the same column,
        ''' so a value written here is the cell either form reads.
        ''' </summary>
        Public Property L11Red() As Int64
            Get
                ' L11Red has no counterpart in this row that sums or limits it, so the getter
                ' returns whatever GetFieldlong derives from this one cell.
                Return GetFieldlong(Me(dt740_642.L11RedColumn), dt740_642.L11RedColumn.ColumnName, False)
            End Get
            Set
                ' The write targets only the L11Red column. No property in this class recomputes
                ' anything from it, so fields such as L10TotRedditi or L10TotSpese keep the values
                ' last written to them.
                SetField(Me(dt740_642.L11RedColumn), value, dt740_642.L11RedColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This form takes a parameter and is ReadOnly, so it cannot be assigned, and every write
        ''' goes through the parameterless L11Red.
        ''' </summary>
        Public ReadOnly Property L11Red(ByVal bolNegative As Boolean) As Int64
            Get
                ' Passing True or False changes only the third argument to GetFieldlong. The cell
                ' and column name are the same ones that L11Red reads.
                Return GetFieldlong(Me(dt740_642.L11RedColumn), dt740_642.L11RedColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' L12Redc1_DivSucc, L12Redc1_QuoSoc and L12Redc1 are three independent columns, and this
        ''' class does not derive L12Redc1 from the other two.
        ''' </summary>
        Public Property L12Redc1_DivSucc() As Int64
            Get
                Return GetFieldlong(Me(dt740_642.L12Redc1_DivSuccColumn), dt740_642.L12Redc1_DivSuccColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(dt740_642.L12Redc1_DivSuccColumn), value, dt740_642.L12Redc1_DivSuccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L12Redc1_DivSucc(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt740_642.L12Redc1_DivSuccColumn), dt740_642.L12Redc1_DivSuccColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' QuoSoc sits next to DivSucc but is a separate field, so setting one of them to 0 does
        ''' not clear the other.
        ''' </summary>
        Public Property L12Redc1_QuoSoc() As Int64
            Get
                Return GetFieldlong(Me(dt740_642.L12Redc1_QuoSocColumn), dt740_642.L12Redc1_QuoSocColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(dt740_642.L12Redc1_QuoSocColumn), value, dt740_642.L12Redc1_QuoSocColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L12Redc1_QuoSoc(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt740_642.L12Redc1_QuoSocColumn), dt740_642.L12Redc1_QuoSocColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Reading L12Redc1 returns only its own cell. With DivSucc holding 100 and QuoSoc holding
        ''' 50, it still returns whatever was last written to L12Redc1, not 150.
        ''' </summary>
        Public Property L12Redc1() As Int64
            Get
                Return GetFieldlong(Me(dt740_642.L12Redc1Column), dt740_642.L12Redc1Column.ColumnName, False)
            End Get
            Set
                SetField(Me(dt740_642.L12Redc1Column), value, dt740_642.L12Redc1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L12Redc1(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt740_642.L12Redc1Column), dt740_642.L12Redc1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' L12Redc2 and L12Redc3 follow the same pair pattern as L12Redc1, and each uses its own
        ''' column.
        ''' </summary>
        Public Property L12Redc2() As Int64
            Get
                Return GetFieldlong(Me(dt740_642.L12Redc2Column), dt740_642.L12Redc2Column.ColumnName, False)
            End Get
            Set
                SetField(Me(dt740_642.L12Redc2Column), value, dt740_642.L12Redc2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L12Redc2(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt740_642.L12Redc2Column), dt740_642.L12Redc2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property L12Redc3() As Int64
            Get
                Return GetFieldlong(Me(dt740_642.L12Redc3Column), dt740_642.L12Redc3Column.ColumnName, False)
            End Get
            Set
                SetField(Me(dt740_642.L12Redc3Column), value, dt740_642.L12Redc3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L12Redc3(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt740_642.L12Redc3Column), dt740_642.L12Redc3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The _L and _L1 suffixes name two separate columns, so setting L13Punto4CU_L does not
        ''' change L13Punto4CU_L1.
        ''' </summary>
        Public Property L13Punto4CU_L() As Int64
            Get
                Return GetFieldlong(Me(dt740_642.L13Punto4CU_LColumn), dt740_642.L13Punto4CU_LColumn.ColumnName, False)
            End Get
            Set
                ' Only the L13Punto4CU_L cell is written here, and the L1 variant keeps its value.
                SetField(Me(dt740_642.L13Punto4CU_LColumn), value, dt740_642.L13Punto4CU_LColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L13Punto4CU_L(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt740_642.L13Punto4CU_LColumn), dt740_642.L13Punto4CU_LColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property L13Punto4CU_L1() As Int64
            Get
                Return GetFieldlong(Me(dt740_642.L13Punto4CU_L1Column), dt740_642.L13Punto4CU_L1Column.ColumnName, False)
            End Get
            Set
                SetField(Me(dt740_642.L13Punto4CU_L1Column), value, dt740_642.L13Punto4CU_L1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L13Punto4CU_L1(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt740_642.L13Punto4CU_L1Column), dt740_642.L13Punto4CU_L1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' L13Red and L13RedBis are likewise distinct cells, and no rule in this class links them.
        ''' </summary>
        Public Property L13Red() As Int64
            Get
                Return GetFieldlong(Me(dt740_642.L13RedColumn), dt740_642.L13RedColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(dt740_642.L13RedColumn), value, dt740_642.L13RedColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L13Red(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt740_642.L13RedColumn), dt740_642.L13RedColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property L13RedBis() As Int64
            Get
                Return GetFieldlong(Me(dt740_642.L13RedBisColumn), dt740_642.L13RedBisColumn.ColumnName, False)
            End Get
            Set
                ' L13RedBis can be written before or without L13Red, because the row enforces no
                ' order between the two setters.
                SetField(Me(dt740_642.L13RedBisColumn), value, dt740_642.L13RedBisColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L13RedBis(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt740_642.L13RedBisColumn), dt740_642.L13RedBisColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' L14Punto4CU_V1 opens the L14 group. The L14B properties below repeat the same shape on
        ''' their own columns, so L14 and L14B values never overwrite each other.
        ''' </summary>
        Public Property L14Punto4CU_V1() As Int64
            Get
                Return GetFieldlong(Me(dt740_642.L14Punto4CU_V1Column), dt740_642.L14Punto4CU_V1Column.ColumnName, False)
            End Get
            Set
                SetField(Me(dt740_642.L14Punto4CU_V1Column), value, dt740_642.L14Punto4CU_V1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L14Punto4CU_V1(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt740_642.L14Punto4CU_V1Column), dt740_642.L14Punto4CU_V1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Int16 code field tied to a combo. Unlike the figures, its setter filters the value
        ''' before storing it.
        ''' </summary>
        Public Property L14AltriDati() As Int16
            Get
                ' The getter does not apply the 0|5 filter. A value placed in the column by other
                ' means, such as data loaded into the table, is returned exactly as stored.
                Return GetFieldShort(Me(dt740_642.L14AltriDatiColumn), dt740_642.L14AltriDatiColumn.ColumnName)
            End Get
            Set
                ' Contains compares text, so this is a substring test on "0|5", not a lookup in a
                ' list. An Int16 prints only as digits with an optional minus sign, so only 0 and
                ' 5 pass, while 50 and -5 are rejected. If the string is lengthened, every number
                ' that appears in it as a substring is admitted: "0|15" would let 1, 5 and 15
                ' through.
                If Not "0|5".Contains(value.ToString()) Then
                    ' A rejected value shows a modal message box and the setter returns with the
                    ' column unchanged. No exception reaches the caller, so code that sets this
                    ' property cannot tell from the call that the write was dropped.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna L14AltriDati della tabella 740_642", value.ToString))
                Else
                    ' Only 0 and 5 reach this write.
                    SetField(Me(dt740_642.L14AltriDatiColumn), value, dt740_642.L14AltriDatiColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' L14Red, L14Bis and L14Spe are plain figures. None of their setters looks at
        ''' L14AltriDati, so they can be written whatever code that field holds.
        ''' </summary>
        Public Property L14Red() As Int64
            Get
                Return GetFieldlong(Me(dt740_642.L14RedColumn), dt740_642.L14RedColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(dt740_642.L14RedColumn), value, dt740_642.L14RedColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L14Red(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt740_642.L14RedColumn), dt740_642.L14RedColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property L14Bis() As Int64
            Get
                Return GetFieldlong(Me(dt740_642.L14BisColumn), dt740_642.L14BisColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(dt740_642.L14BisColumn), value, dt740_642.L14BisColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L14Bis(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt740_642.L14BisColumn), dt740_642.L14BisColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property L14Spe() As Int64
            Get
                Return GetFieldlong(Me(dt740_642.L14SpeColumn), dt740_642.L14SpeColumn.ColumnName, False)
            End Get
            Set
                ' Each L14 setter writes straight through, so the order in which L14Red, L14Bis
                ' and L14Spe are assigned makes no difference to this class.
                SetField(Me(dt740_642.L14SpeColumn), value, dt740_642.L14SpeColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L14Spe(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt740_642.L14SpeColumn), dt740_642.L14SpeColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This is the first of the L14B figures. It has the same shape as L14Punto4CU_V1 but is
        ''' bound to the L14B column.
        ''' </summary>
        Public Property L14BPunto4CU_V1() As Int64
            Get
                Return GetFieldlong(Me(dt740_642.L14BPunto4CU_V1Column), dt740_642.L14BPunto4CU_V1Column.ColumnName, False)
            End Get
            Set
                SetField(Me(dt740_642.L14BPunto4CU_V1Column), value, dt740_642.L14BPunto4CU_V1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L14BPunto4CU_V1(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt740_642.L14BPunto4CU_V1Column), dt740_642.L14BPunto4CU_V1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same kind of code field as L14AltriDati, stored in its own column.
        ''' </summary>
        Public Property L14BAltriDati() As Int16
            Get
                ' As with L14AltriDati, the read is unfiltered, and the combo check exists only in
                ' the setter.
                Return GetFieldShort(Me(dt740_642.L14BAltriDatiColumn), dt740_642.L14BAltriDatiColumn.ColumnName)
            End Get
            Set
                ' Same test and same accepted set as L14AltriDati, 0 and 5. A rejected value also
                ' leaves the column as it was.
                If Not "0|5".Contains(value.ToString()) Then
                    ' The message names L14BAltriDati, so a user can tell which of the two
                    ' matching combos refused an entry such as 7.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna L14BAltriDati della tabella 740_642", value.ToString))
                Else
                    ' Writing 5 here leaves L14AltriDati at whatever it held, because the two
                    ' codes are stored and set separately.
                    SetField(Me(dt740_642.L14BAltriDatiColumn), value, dt740_642.L14BAltriDatiColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' L14BRed, L14BBis and L14BSpe mirror L14Red, L14Bis and L14Spe, and each one addresses
        ''' its own L14B column.
        ''' </summary>
        Public Property L14BRed() As Int64
            Get
                Return GetFieldlong(Me(dt740_642.L14BRedColumn), dt740_642.L14BRedColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(dt740_642.L14BRedColumn), value, dt740_642.L14BRedColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L14BRed(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt740_642.L14BRedColumn), dt740_642.L14BRedColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property L14BBis() As Int64
            Get
                Return GetFieldlong(Me(dt740_642.L14BBisColumn), dt740_642.L14BBisColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(dt740_642.L14BBisColumn), value, dt740_642.L14BBisColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L14BBis(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt740_642.L14BBisColumn), dt740_642.L14BBisColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property L14BSpe() As Int64
            Get
                Return GetFieldlong(Me(dt740_642.L14BSpeColumn), dt740_642.L14BSpeColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(dt740_642.L14BSpeColumn), value, dt740_642.L14BSpeColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L14BSpe(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt740_642.L14BSpeColumn), dt740_642.L14BSpeColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The one figure here with a setter but no bolNegative overload, so reads through this row
        ''' always pass False.
        ''' </summary>
        Public Property L15Punto4CU_M() As Int64
            Get
                ' The cell is fetched through the column object while the name is passed as text,
                ' so both must refer to the same column. They do here because both come from
                ' L15Punto4CU_MColumn.
                Return GetFieldlong(Me(dt740_642.L15Punto4CU_MColumn), dt740_642.L15Punto4CU_MColumn.ColumnName, False)
            End Get
            Set
                ' This setter accepts any Int64 without a check, negatives and zero included. In
                ' this file, only the code fields L14AltriDati and L14BAltriDati filter their
                ' input.
                SetField(Me(dt740_642.L15Punto4CU_MColumn), value, dt740_642.L15Punto4CU_MColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
