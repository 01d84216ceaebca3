' Typed read and write properties on one row of the 740_620 table, each bound to one column of
' dt740_620 and exposed as a .NET type. Reads pass the cell value, taken with Item(column), and
' the column name to base-class helpers: GetFieldlong for Int64, GetFieldShort for Int16 and
' GetFieldString for String. Every accepted write goes through the generic SetField with the
' current cell, the new value and the column name. Int64 columns come in pairs: a plain property
' that reads with the flag fixed to False, and a read-only overload that forwards a flag the
' caller chooses. Four Int16 setters first test the value against a pipe-separated list of codes
' and refuse it with a message box.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_620
    Inherits DataSetBase

    Partial Public Class _740_620Row
        Inherits DataRowBase

        ''' <summary>
        ''' Int64 column read with the bolNegative flag fixed to False; the overload below lets the
        ''' caller choose the flag. The setter passes the value to SetField with no range or sign
        ''' check.
        ''' </summary>
        Public Property R28_RedLav721() As Int64
            Get
                Return GetFieldlong(Item(dt740_620.R28_RedLav721Column), dt740_620.R28_RedLav721Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Of Int64)(Item(dt740_620.R28_RedLav721Column), Value, dt740_620.R28_RedLav721Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload on the same column: the caller's bolNegative goes unchanged to
        ''' GetFieldlong, so any difference from the plain getter comes from that helper, not from
        ''' this class. R28_RedLav721(False) reads exactly what the parameterless property reads.
        ''' </summary>
        Public ReadOnly Property R28_RedLav721(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Item(dt740_620.R28_RedLav721Column), dt740_620.R28_RedLav721Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same getter and overload pair as R28_RedLav721, bound to its own column; when a column
        ''' is renamed or retyped, all three accessors that name it must change together.
        ''' </summary>
        Public Property R28_Bonus723() As Int64
            Get
                Return GetFieldlong(Item(dt740_620.R28_Bonus723Column), dt740_620.R28_Bonus723Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Of Int64)(Item(dt740_620.R28_Bonus723Column), Value, dt740_620.R28_Bonus723Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R28_Bonus723(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Item(dt740_620.R28_Bonus723Column), dt740_620.R28_Bonus723Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Int16 column read through GetFieldShort, which takes no flag, so this column has no
        ''' bolNegative overload and its setter has no list check.
        ''' </summary>
        Public Property R28_GGBonus726() As Int16
            Get
                Return GetFieldShort(Item(dt740_620.R28_GGBonus726Column), dt740_620.R28_GGBonus726Column.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                SetField(Of Int16)(Item(dt740_620.R28_GGBonus726Column), Value, dt740_620.R28_GGBonus726Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' String column; the setter hands any string to SetField without checking it, unlike the
        ''' coded Int16 columns below.
        ''' </summary>
        Public Property R28_DaCU() As String
            Get
                Return GetFieldString(Item(dt740_620.R28_DaCUColumn), dt740_620.R28_DaCUColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Of String)(Item(dt740_620.R28_DaCUColumn), Value, dt740_620.R28_DaCUColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Coded column that accepts only the single digits 0, 1, 2, 3, 4, 7, 8 and 9. The setter
        ''' uses a substring search on the pipe-separated list as a membership test, which works
        ''' because Value.ToString never contains a pipe: 12 gives "12", which never occurs because
        ''' each digit in the list stands between pipes, and -1 gives "-1", which is also absent.
        ''' </summary>
        Public Property R29_CodPen() As Int16
            Get
                Return GetFieldShort(Item(dt740_620.R29_CodPenColumn), dt740_620.R29_CodPenColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                'verifica sulla stringa dei valori ammessi
                If Not "0|1|2|3|4|7|8|9".Contains(Value.ToString) Then
                    ' A refused value, for example 5 or 6, shows a modal message box to the user
                    ' that names the value and the column.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R29_CodPen della tabella 740_620", Value.ToString))
                    ' Leaving here skips SetField, so the column keeps its previous value and no
                    ' exception is raised; a caller that must know whether the write happened has
                    ' to read the property back.
                    Return
                End If
                ' Reached only for a listed code, which is then stored as Int16.
                SetField(Of Int16)(Item(dt740_620.R29_CodPenColumn), Value, dt740_620.R29_CodPenColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same check as R29_CodPen with a shorter list: 0, 1 and 2 pass, while 3 gives "3", which
        ''' is not found in "0|1|2", so it is refused.
        ''' </summary>
        Public Property R29_TfrAssente() As Int16
            Get
                Return GetFieldShort(Item(dt740_620.R29_TfrAssenteColumn), dt740_620.R29_TfrAssenteColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                'verifica sulla stringa dei valori ammessi
                If Not "0|1|2".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R29_TfrAssente della tabella 740_620", Value.ToString))
                    ' The write is skipped here too, without an error for the caller.
                    Return
                End If
                SetField(Of Int16)(Item(dt740_620.R29_TfrAssenteColumn), Value, dt740_620.R29_TfrAssenteColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' String column whose setter stores the value without any check.
        ''' </summary>
        Public Property R29_AzzGG() As String
            Get
                Return GetFieldString(Item(dt740_620.R29_AzzGGColumn), dt740_620.R29_AzzGGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Of String)(Item(dt740_620.R29_AzzGGColumn), Value, dt740_620.R29_AzzGGColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Unlike the coded columns, this Int16 setter writes any value in the Int16 range,
        ''' negatives included.
        ''' </summary>
        Public Property R29_GGTot() As Int16
            Get
                Return GetFieldShort(Item(dt740_620.R29_GGTotColumn), dt740_620.R29_GGTotColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                SetField(Of Int16)(Item(dt740_620.R29_GGTotColumn), Value, dt740_620.R29_GGTotColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Int64 pair; the plain getter fixes the flag to False and the overload below forwards the
        ''' caller's flag.
        ''' </summary>
        Public Property R29_Redd() As Int64
            Get
                Return GetFieldlong(Item(dt740_620.R29_ReddColumn), dt740_620.R29_ReddColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Of Int64)(Item(dt740_620.R29_ReddColumn), Value, dt740_620.R29_ReddColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R29_Redd(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Item(dt740_620.R29_ReddColumn), dt740_620.R29_ReddColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Allowed codes are 0, 1, 2, 3, 5 and 6; 4 is refused because "4" does not appear in
        ''' "0|1|2|3|5|6".
        ''' </summary>
        Public Property R29_ReddEsteri() As Int16
            Get
                Return GetFieldShort(Item(dt740_620.R29_ReddEsteriColumn), dt740_620.R29_ReddEsteriColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                'verifica sulla stringa dei valori ammessi
                If Not "0|1|2|3|5|6".Contains(Value.ToString) Then
                    ' The message names this column, so a copied setter must change both the list
                    ' and the text.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R29_ReddEsteri della tabella 740_620", Value.ToString))
                    Return
                End If
                SetField(Of Int16)(Item(dt740_620.R29_ReddEsteriColumn), Value, dt740_620.R29_ReddEsteriColumn.ColumnName)
            End Set
        End Property

        Public Property R29_Riten() As Int64
            Get
                Return GetFieldlong(Item(dt740_620.R29_RitenColumn), dt740_620.R29_RitenColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Of Int64)(Item(dt740_620.R29_RitenColumn), Value, dt740_620.R29_RitenColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only form of R29_Riten that passes bolNegative straight through to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property R29_Riten(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Item(dt740_620.R29_RitenColumn), dt740_620.R29_RitenColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property R29_RITA() As Int64
            Get
                Return GetFieldlong(Item(dt740_620.R29_RITAColumn), dt740_620.R29_RITAColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Of Int64)(Item(dt740_620.R29_RITAColumn), Value, dt740_620.R29_RITAColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R29_RITA(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Item(dt740_620.R29_RITAColumn), dt740_620.R29_RITAColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property R29_AddReg() As Int64
            Get
                Return GetFieldlong(Item(dt740_620.R29_AddRegColumn), dt740_620.R29_AddRegColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Of Int64)(Item(dt740_620.R29_AddRegColumn), Value, dt740_620.R29_AddRegColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R29_AddReg(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Item(dt740_620.R29_AddRegColumn), dt740_620.R29_AddRegColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Int64 pair following the same pattern; the setter stores the value with no check against
        ''' the other amount columns.
        ''' </summary>
        Public Property R29_Acc() As Int64
            Get
                Return GetFieldlong(Item(dt740_620.R29_AccColumn), dt740_620.R29_AccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Of Int64)(Item(dt740_620.R29_AccColumn), Value, dt740_620.R29_AccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R29_Acc(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Item(dt740_620.R29_AccColumn), dt740_620.R29_AccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property R29_SaldoAddCom() As Int64
            Get
                Return GetFieldlong(Item(dt740_620.R29_SaldoAddComColumn), dt740_620.R29_SaldoAddComColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Of Int64)(Item(dt740_620.R29_SaldoAddComColumn), Value, dt740_620.R29_SaldoAddComColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R29_SaldoAddCom(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Item(dt740_620.R29_SaldoAddComColumn), dt740_620.R29_SaldoAddComColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The plain getter and the flag overload must name the same column, otherwise the two
        ''' reads of this value diverge.
        ''' </summary>
        Public Property R29_AccCor() As Int64
            Get
                Return GetFieldlong(Item(dt740_620.R29_AccCorColumn), dt740_620.R29_AccCorColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Of Int64)(Item(dt740_620.R29_AccCorColumn), Value, dt740_620.R29_AccCorColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R29_AccCor(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Item(dt740_620.R29_AccCorColumn), dt740_620.R29_AccCorColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Int16 column stored without a list check, so any Int16 value is written as given.
        ''' </summary>
        Public Property R29_CodTra390() As Int16
            Get
                Return GetFieldShort(Item(dt740_620.R29_CodTra390Column), dt740_620.R29_CodTra390Column.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                SetField(Of Int16)(Item(dt740_620.R29_CodTra390Column), Value, dt740_620.R29_CodTra390Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Int64 pair; the overload at R29_Tra391(bolNegative) reads the same cell with the
        ''' caller's flag.
        ''' </summary>
        Public Property R29_Tra391() As Int64
            Get
                Return GetFieldlong(Item(dt740_620.R29_Tra391Column), dt740_620.R29_Tra391Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Of Int64)(Item(dt740_620.R29_Tra391Column), Value, dt740_620.R29_Tra391Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R29_Tra391(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Item(dt740_620.R29_Tra391Column), dt740_620.R29_Tra391Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property R29_QuoReddEse() As Int64
            Get
                Return GetFieldlong(Item(dt740_620.R29_QuoReddEseColumn), dt740_620.R29_QuoReddEseColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Of Int64)(Item(dt740_620.R29_QuoReddEseColumn), Value, dt740_620.R29_QuoReddEseColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R29_QuoReddEse(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Item(dt740_620.R29_QuoReddEseColumn), dt740_620.R29_QuoReddEseColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Int64 pair whose setter writes without validation, like the other amount columns.
        ''' </summary>
        Public Property R29_Ese463() As Int64
            Get
                Return GetFieldlong(Item(dt740_620.R29_Ese463Column), dt740_620.R29_Ese463Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Of Int64)(Item(dt740_620.R29_Ese463Column), Value, dt740_620.R29_Ese463Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R29_Ese463(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Item(dt740_620.R29_Ese463Column), dt740_620.R29_Ese463Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' R29_RedLav721, R29_Bonus723, R29_GGBonus726 and R29_DaCU mirror the R28 members with the
        ''' same suffix but bind the R29 columns. When one block is copied to make another, every
        ''' column reference in the getter, the setter and the overload has to be changed.
        ''' </summary>
        Public Property R29_RedLav721() As Int64
            Get
                Return GetFieldlong(Item(dt740_620.R29_RedLav721Column), dt740_620.R29_RedLav721Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Of Int64)(Item(dt740_620.R29_RedLav721Column), Value, dt740_620.R29_RedLav721Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R29_RedLav721(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Item(dt740_620.R29_RedLav721Column), dt740_620.R29_RedLav721Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property R29_Bonus723() As Int64
            Get
                Return GetFieldlong(Item(dt740_620.R29_Bonus723Column), dt740_620.R29_Bonus723Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Of Int64)(Item(dt740_620.R29_Bonus723Column), Value, dt740_620.R29_Bonus723Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R29_Bonus723(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Item(dt740_620.R29_Bonus723Column), dt740_620.R29_Bonus723Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Int16 column with no flag overload and no list check, matching R28_GGBonus726.
        ''' </summary>
        Public Property R29_GGBonus726() As Int16
            Get
                Return GetFieldShort(Item(dt740_620.R29_GGBonus726Column), dt740_620.R29_GGBonus726Column.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                SetField(Of Int16)(Item(dt740_620.R29_GGBonus726Column), Value, dt740_620.R29_GGBonus726Column.ColumnName)
            End Set
        End Property

        Public Property R29_DaCU() As String
            Get
                Return GetFieldString(Item(dt740_620.R29_DaCUColumn), dt740_620.R29_DaCUColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Of String)(Item(dt740_620.R29_DaCUColumn), Value, dt740_620.R29_DaCUColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Uses the same allowed codes as R29_CodPen. The list is repeated as a literal rather than
        ''' shared, so a change to the codes must be made in each setter.
        ''' </summary>
        Public Property R30_CodPen() As Int16
            Get
                Return GetFieldShort(Item(dt740_620.R30_CodPenColumn), dt740_620.R30_CodPenColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                'verifica sulla stringa dei valori ammessi
                If Not "0|1|2|3|4|7|8|9".Contains(Value.ToString) Then
                    ' A refused code shows the message box naming R30_CodPen.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R30_CodPen della tabella 740_620", Value.ToString))
                    ' Returns without writing, so R30_CodPen keeps its earlier value.
                    Return
                End If
                SetField(Of Int16)(Item(dt740_620.R30_CodPenColumn), Value, dt740_620.R30_CodPenColumn.ColumnName)
            End Set
        End Property

    End Class
End Class
