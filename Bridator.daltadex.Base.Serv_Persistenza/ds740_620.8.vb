' Exposes the columns of table 740_620 as typed properties on its row class, so callers read and
' write fields by name instead of through the raw row indexer. Each getter passes the row's cell
' for a column, together with that column's name, to the helper that matches the property type:
' GetFieldShort, GetFieldString or GetFieldlong. Each setter passes the same cell and name, plus
' the new value, to SetField. Long columns come in pairs: a read-write property that passes False
' as the last GetFieldlong argument, and a read-only overload that forwards a caller-chosen
' bolNegative flag. Three Short setters accept only a fixed set of digits and show a message box
' instead of writing when given any other value.
Option Strict Off
Option Explicit On

Imports System

Imports Bridator.Framework.Base.Serv_DefBase
Imports Bridator.Framework.Base.Serv_DefBase.ModDataset

Partial Public Class ds740_620
    Inherits DataSetBase

    Partial Public Class _740_620Row
        Inherits DataRowBase

        Public Property R12_CodPen() As Short
            Get
                ' The cell value and the column name both go to GetFieldShort, so how empty or
                ' null cells become a Short is decided there, not here. The allowed-code list
                ' below is enforced only in the setter, so a value placed in the cell by any other
                ' route is returned unchecked.
                Return GetFieldShort(Me(dt740_620.R12_CodPenColumn), dt740_620.R12_CodPenColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Membership is tested by substring search on the pipe-joined list. No two digits
                ' in the list are adjacent, so only the single digits shown pass. For example, 4
                ' gives "4" and is written, 5 gives "5" and is rejected, and 12 gives "12", which
                ' never occurs, so it is rejected. Negative values fail because the list has no
                ' minus sign. Adding a multi-digit code such as 10 would let "1" and "0" match
                ' inside it.
                If Not ("0|1|2|3|4|7|8|9").Contains(Value.ToString()) Then
                    ' On rejection the message box is the only feedback. This code throws nothing,
                    ' the setter just returns, and the column keeps its previous value, so a
                    ' caller cannot tell from the assignment that it was ignored.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R12_CodPen della tabella 740_620", Value.ToString()))
                Else
                    ' Reached only for an accepted code; the Short is handed to SetField with the
                    ' column name, as in the unchecked setters.
                    SetField(Me(dt740_620.R12_CodPenColumn), Value, dt740_620.R12_CodPenColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property R12_TfrAssente() As Short
            Get
                Return GetFieldShort(Me(dt740_620.R12_TfrAssenteColumn), dt740_620.R12_TfrAssenteColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Same substring check with a narrower list: 0, 1 and 2 are stored, while 3 or any
                ' larger or negative value shows the message and leaves the cell as it was.
                If Not ("0|1|2").Contains(Value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R12_TfrAssente della tabella 740_620", Value.ToString()))
                Else
                    SetField(Me(dt740_620.R12_TfrAssenteColumn), Value, dt740_620.R12_TfrAssenteColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Text column with no validation: any string, including Nothing or an empty string, goes
        ''' straight to SetField, so any handling of those cases lives in that helper.
        ''' </summary>
        Public Property R12_AzzGG() As String
            Get
                Return GetFieldString(Me(dt740_620.R12_AzzGGColumn), dt740_620.R12_AzzGGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_620.R12_AzzGGColumn), Value, dt740_620.R12_AzzGGColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Day count with no range check in the setter; any Short, negative values included,
        ''' reaches SetField.
        ''' </summary>
        Public Property R12_GGTot() As Short
            Get
                Return GetFieldShort(Me(dt740_620.R12_GGTotColumn), dt740_620.R12_GGTotColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt740_620.R12_GGTotColumn), Value, dt740_620.R12_GGTotColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The default read path fixes the last GetFieldlong argument to False; callers who need
        ''' True use the overload below, which reads the same cell.
        ''' </summary>
        Public Property R12_Redd() As Long
            Get
                Return GetFieldlong(Me(dt740_620.R12_ReddColumn), dt740_620.R12_ReddColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_620.R12_ReddColumn), Value, dt740_620.R12_ReddColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Overloaded by parameter, so R12_Redd and R12_Redd(True) read the same column and differ
        ''' only in the flag forwarded to GetFieldlong. It has no setter, so writes always go
        ''' through the parameterless property.
        ''' </summary>
        Public ReadOnly Property R12_Redd(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_620.R12_ReddColumn), dt740_620.R12_ReddColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Allowed codes are 0, 1, 2, 3, 5 and 6, matched with the same substring test. Because 4
        ''' is not in the list, setting 4 shows the message and writes nothing.
        ''' </summary>
        Public Property R12_ReddEsteri() As Short
            Get
                Return GetFieldShort(Me(dt740_620.R12_ReddEsteriColumn), dt740_620.R12_ReddEsteriColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                If Not ("0|1|2|3|5|6").Contains(Value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R12_ReddEsteri della tabella 740_620", Value.ToString()))
                Else
                    SetField(Me(dt740_620.R12_ReddEsteriColumn), Value, dt740_620.R12_ReddEsteriColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Same Long pair pattern as R12_Redd: the setter stores any Long without checks, and the
        ''' getter passes False.
        ''' </summary>
        Public Property R12_Riten() As Long
            Get
                Return GetFieldlong(Me(dt740_620.R12_RitenColumn), dt740_620.R12_RitenColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_620.R12_RitenColumn), Value, dt740_620.R12_RitenColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only companion of R12_Riten; only the forwarded flag differs from the parameterless
        ''' read.
        ''' </summary>
        Public ReadOnly Property R12_Riten(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_620.R12_RitenColumn), dt740_620.R12_RitenColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Another unchecked Long column following the read-write plus read-only overload pairing.
        ''' </summary>
        Public Property R12_RITA() As Long
            Get
                Return GetFieldlong(Me(dt740_620.R12_RITAColumn), dt740_620.R12_RITAColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_620.R12_RITAColumn), Value, dt740_620.R12_RITAColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R12_RITA(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_620.R12_RITAColumn), dt740_620.R12_RITAColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Long pair; the setter writes any value, with no sign or range check.
        ''' </summary>
        Public Property R12_AddReg() As Long
            Get
                Return GetFieldlong(Me(dt740_620.R12_AddRegColumn), dt740_620.R12_AddRegColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_620.R12_AddRegColumn), Value, dt740_620.R12_AddRegColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R12_AddReg(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_620.R12_AddRegColumn), dt740_620.R12_AddRegColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Long pair; this column is distinct from R12_AccCor further down, and the two are stored
        ''' separately.
        ''' </summary>
        Public Property R12_Acc() As Long
            Get
                Return GetFieldlong(Me(dt740_620.R12_AccColumn), dt740_620.R12_AccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_620.R12_AccColumn), Value, dt740_620.R12_AccColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R12_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_620.R12_AccColumn), dt740_620.R12_AccColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Long pair with an unchecked setter.
        ''' </summary>
        Public Property R12_SaldoAddCom() As Long
            Get
                Return GetFieldlong(Me(dt740_620.R12_SaldoAddComColumn), dt740_620.R12_SaldoAddComColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_620.R12_SaldoAddComColumn), Value, dt740_620.R12_SaldoAddComColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R12_SaldoAddCom(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_620.R12_SaldoAddComColumn), dt740_620.R12_SaldoAddComColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Long pair; it reads and writes its own R12_AccCorColumn, not the R12_Acc column.
        ''' </summary>
        Public Property R12_AccCor() As Long
            Get
                Return GetFieldlong(Me(dt740_620.R12_AccCorColumn), dt740_620.R12_AccCorColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_620.R12_AccCorColumn), Value, dt740_620.R12_AccCorColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R12_AccCor(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_620.R12_AccCorColumn), dt740_620.R12_AccCorColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Unlike the coded Short columns above, this setter accepts any Short; no list is checked
        ''' before SetField.
        ''' </summary>
        Public Property R12_CodTra390() As Short
            Get
                Return GetFieldShort(Me(dt740_620.R12_CodTra390Column), dt740_620.R12_CodTra390Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt740_620.R12_CodTra390Column), Value, dt740_620.R12_CodTra390Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Long pair with an unchecked setter.
        ''' </summary>
        Public Property R12_Tra391() As Long
            Get
                Return GetFieldlong(Me(dt740_620.R12_Tra391Column), dt740_620.R12_Tra391Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_620.R12_Tra391Column), Value, dt740_620.R12_Tra391Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R12_Tra391(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_620.R12_Tra391Column), dt740_620.R12_Tra391Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Long pair with an unchecked setter.
        ''' </summary>
        Public Property R12_QuoReddEse() As Long
            Get
                Return GetFieldlong(Me(dt740_620.R12_QuoReddEseColumn), dt740_620.R12_QuoReddEseColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_620.R12_QuoReddEseColumn), Value, dt740_620.R12_QuoReddEseColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R12_QuoReddEse(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_620.R12_QuoReddEseColumn), dt740_620.R12_QuoReddEseColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Long pair with an unchecked setter.
        ''' </summary>
        Public Property R12_Ese463() As Long
            Get
                Return GetFieldlong(Me(dt740_620.R12_Ese463Column), dt740_620.R12_Ese463Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_620.R12_Ese463Column), Value, dt740_620.R12_Ese463Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R12_Ese463(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_620.R12_Ese463Column), dt740_620.R12_Ese463Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Long pair with an unchecked setter.
        ''' </summary>
        Public Property R12_RedLav721() As Long
            Get
                Return GetFieldlong(Me(dt740_620.R12_RedLav721Column), dt740_620.R12_RedLav721Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_620.R12_RedLav721Column), Value, dt740_620.R12_RedLav721Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R12_RedLav721(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_620.R12_RedLav721Column), dt740_620.R12_RedLav721Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Long pair with an unchecked setter.
        ''' </summary>
        Public Property R12_Bonus723() As Long
            Get
                Return GetFieldlong(Me(dt740_620.R12_Bonus723Column), dt740_620.R12_Bonus723Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_620.R12_Bonus723Column), Value, dt740_620.R12_Bonus723Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R12_Bonus723(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_620.R12_Bonus723Column), dt740_620.R12_Bonus723Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Short day count with no setter check, like R12_GGTot, but mapped to its own column.
        ''' </summary>
        Public Property R12_GGBonus726() As Short
            Get
                Return GetFieldShort(Me(dt740_620.R12_GGBonus726Column), dt740_620.R12_GGBonus726Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt740_620.R12_GGBonus726Column), Value, dt740_620.R12_GGBonus726Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Second free-text column; any string, Nothing included, is passed to SetField unchanged.
        ''' </summary>
        Public Property R12_DaCU() As String
            Get
                Return GetFieldString(Me(dt740_620.R12_DaCUColumn), dt740_620.R12_DaCUColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_620.R12_DaCUColumn), Value, dt740_620.R12_DaCUColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The C5 columns sit on the same row and table as the R12 ones and follow the same Long
        ''' pair pattern, with unchecked setters.
        ''' </summary>
        Public Property C5_DiCui() As Long
            Get
                Return GetFieldlong(Me(dt740_620.C5_DiCuiColumn), dt740_620.C5_DiCuiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_620.C5_DiCuiColumn), Value, dt740_620.C5_DiCuiColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property C5_DiCui(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_620.C5_DiCuiColumn), dt740_620.C5_DiCuiColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Long pair with an unchecked setter.
        ''' </summary>
        Public Property C5_ReddFront() As Long
            Get
                Return GetFieldlong(Me(dt740_620.C5_ReddFrontColumn), dt740_620.C5_ReddFrontColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_620.C5_ReddFrontColumn), Value, dt740_620.C5_ReddFrontColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property C5_ReddFront(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_620.C5_ReddFrontColumn), dt740_620.C5_ReddFrontColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Long pair with an unchecked setter.
        ''' </summary>
        Public Property C5_CampIta() As Long
            Get
                Return GetFieldlong(Me(dt740_620.C5_CampItaColumn), dt740_620.C5_CampItaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_620.C5_CampItaColumn), Value, dt740_620.C5_CampItaColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property C5_CampIta(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_620.C5_CampItaColumn), dt740_620.C5_CampItaColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Long pair with an unchecked setter.
        ''' </summary>
        Public Property C5_EsePens() As Long
            Get
                Return GetFieldlong(Me(dt740_620.C5_EsePensColumn), dt740_620.C5_EsePensColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_620.C5_EsePensColumn), Value, dt740_620.C5_EsePensColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property C5_EsePens(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_620.C5_EsePensColumn), dt740_620.C5_EsePensColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' A Short with no setter check, like R12_GGTot, but bound to C5_GGTotColumn, so the two
        ''' day counts never share storage.
        ''' </summary>
        Public Property C5_GGTot() As Short
            Get
                Return GetFieldShort(Me(dt740_620.C5_GGTotColumn), dt740_620.C5_GGTotColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt740_620.C5_GGTotColumn), Value, dt740_620.C5_GGTotColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
