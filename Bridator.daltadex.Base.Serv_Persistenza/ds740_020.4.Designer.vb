Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_020
    Inherits DataSetBase

    Partial Public Class _740_020Row
        Inherits DataRowBase

        Public ReadOnly Property R6_RedLav721(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_020.R6_RedLav721Column), dt740_020.R6_RedLav721Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property R6_Bonus723() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_020.R6_Bonus723Column), Me.dt740_020.R6_Bonus723Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Of Long)(Me(Me.dt740_020.R6_Bonus723Column), value, Me.dt740_020.R6_Bonus723Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R6_Bonus723(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_020.R6_Bonus723Column), dt740_020.R6_Bonus723Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property R6_GGBonus726() As Short
            Get
                Return GetFieldShort(Me(Me.dt740_020.R6_GGBonus726Column), Me.dt740_020.R6_GGBonus726Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Of Short)(Me(Me.dt740_020.R6_GGBonus726Column), value, Me.dt740_020.R6_GGBonus726Column.ColumnName)
            End Set
        End Property

        Public Property R6_DaCU() As String
            Get
                Return GetFieldString(Me(Me.dt740_020.R6_DaCUColumn), Me.dt740_020.R6_DaCUColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Of String)(Me(Me.dt740_020.R6_DaCUColumn), value, Me.dt740_020.R6_DaCUColumn.ColumnName)
            End Set
        End Property

        Public Property R7_CodPen() As Short
            Get
                Return GetFieldShort(Me(Me.dt740_020.R7_CodPenColumn), Me.dt740_020.R7_CodPenColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                If ("0|1|2|3|4|7|8|9".Contains(value.ToString) = False) Then
                    MsgBox($"Il valore {value.ToString} non e' un valore ammesso nel combo associato alla colonna R7_CodPen della tabella 740_020")
                    Exit Property
                End If
                SetField(Of Short)(Me(Me.dt740_020.R7_CodPenColumn), value, Me.dt740_020.R7_CodPenColumn.ColumnName)
            End Set
        End Property

        Public Property R7_TfrAssente() As Short
            Get
                Return GetFieldShort(Me(Me.dt740_020.R7_TfrAssenteColumn), Me.dt740_020.R7_TfrAssenteColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                If ("0|1|2".Contains(value.ToString) = False) Then
                    MsgBox($"Il valore {value.ToString} non e' un valore ammesso nel combo associato alla colonna R7_TfrAssente della tabella 740_020")
                    Exit Property
                End If
                SetField(Of Short)(Me(Me.dt740_020.R7_TfrAssenteColumn), value, Me.dt740_020.R7_TfrAssenteColumn.ColumnName)
            End Set
        End Property

        Public Property R7_AzzGG() As String
            Get
                Return GetFieldString(Me(Me.dt740_020.R7_AzzGGColumn), Me.dt740_020.R7_AzzGGColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Of String)(Me(Me.dt740_020.R7_AzzGGColumn), value, Me.dt740_020.R7_AzzGGColumn.ColumnName)
            End Set
        End Property

        Public Property R7_GGTot() As Short
            Get
                Return GetFieldShort(Me(Me.dt740_020.R7_GGTotColumn), Me.dt740_020.R7_GGTotColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Of Short)(Me(Me.dt740_020.R7_GGTotColumn), value, Me.dt740_020.R7_GGTotColumn.ColumnName)
            End Set
        End Property

        Public Property R7_Redd() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_020.R7_ReddColumn), Me.dt740_020.R7_ReddColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Of Long)(Me(Me.dt740_020.R7_ReddColumn), value, Me.dt740_020.R7_ReddColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R7_Redd(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_020.R7_ReddColumn), dt740_020.R7_ReddColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property R7_ReddEsteri() As Short
            Get
                Return GetFieldShort(Me(Me.dt740_020.R7_ReddEsteriColumn), Me.dt740_020.R7_ReddEsteriColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                If ("0|1|2|3|5|6".Contains(value.ToString) = False) Then
                    MsgBox($"Il valore {value.ToString} non e' un valore ammesso nel combo associato alla colonna R7_ReddEsteri della tabella 740_020")
                    Exit Property
                End If
                SetField(Of Short)(Me(Me.dt740_020.R7_ReddEsteriColumn), value, Me.dt740_020.R7_ReddEsteriColumn.ColumnName)
            End Set
        End Property

        Public Property R7_Riten() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_020.R7_RitenColumn), Me.dt740_020.R7_RitenColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Of Long)(Me(Me.dt740_020.R7_RitenColumn), value, Me.dt740_020.R7_RitenColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R7_Riten(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_020.R7_RitenColumn), dt740_020.R7_RitenColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property R7_RITA() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_020.R7_RITAColumn), Me.dt740_020.R7_RITAColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Of Long)(Me(Me.dt740_020.R7_RITAColumn), value, Me.dt740_020.R7_RITAColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R7_RITA(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_020.R7_RITAColumn), dt740_020.R7_RITAColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property R7_AddReg() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_020.R7_AddRegColumn), Me.dt740_020.R7_AddRegColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Of Long)(Me(Me.dt740_020.R7_AddRegColumn), value, Me.dt740_020.R7_AddRegColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R7_AddReg(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_020.R7_AddRegColumn), dt740_020.R7_AddRegColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property R7_Acc() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_020.R7_AccColumn), Me.dt740_020.R7_AccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Of Long)(Me(Me.dt740_020.R7_AccColumn), value, Me.dt740_020.R7_AccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R7_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_020.R7_AccColumn), dt740_020.R7_AccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property R7_SaldoAddCom() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_020.R7_SaldoAddComColumn), Me.dt740_020.R7_SaldoAddComColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Of Long)(Me(Me.dt740_020.R7_SaldoAddComColumn), value, Me.dt740_020.R7_SaldoAddComColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R7_SaldoAddCom(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_020.R7_SaldoAddComColumn), dt740_020.R7_SaldoAddComColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property R7_AccCor() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_020.R7_AccCorColumn), Me.dt740_020.R7_AccCorColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Of Long)(Me(Me.dt740_020.R7_AccCorColumn), value, Me.dt740_020.R7_AccCorColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R7_AccCor(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_020.R7_AccCorColumn), dt740_020.R7_AccCorColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property R7_CodTra390() As Short
            Get
                Return GetFieldShort(Me(Me.dt740_020.R7_CodTra390Column), Me.dt740_020.R7_CodTra390Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                If ("0|1|2".Contains(value.ToString) = False) Then
                    MsgBox($"Il valore {value.ToString} non e' un valore ammesso nel combo associato alla colonna R7_CodTra390 della tabella 740_020")
                    Exit Property
                End If
                SetField(Of Short)(Me(Me.dt740_020.R7_CodTra390Column), value, Me.dt740_020.R7_CodTra390Column.ColumnName)
            End Set
        End Property

        Public Property R7_Tra391() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_020.R7_Tra391Column), Me.dt740_020.R7_Tra391Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Of Long)(Me(Me.dt740_020.R7_Tra391Column), value, Me.dt740_020.R7_Tra391Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R7_Tra391(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_020.R7_Tra391Column), dt740_020.R7_Tra391Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property R7_QuoReddEse() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_020.R7_QuoReddEseColumn), Me.dt740_020.R7_QuoReddEseColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Of Long)(Me(Me.dt740_020.R7_QuoReddEseColumn), value, Me.dt740_020.R7_QuoReddEseColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R7_QuoReddEse(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_020.R7_QuoReddEseColumn), dt740_020.R7_QuoReddEseColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property R7_Ese463() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_020.R7_Ese463Column), Me.dt740_020.R7_Ese463Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Of Long)(Me(Me.dt740_020.R7_Ese463Column), value, Me.dt740_020.R7_Ese463Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R7_Ese463(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_020.R7_Ese463Column), dt740_020.R7_Ese463Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property R7_RedLav721() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_020.R7_RedLav721Column), Me.dt740_020.R7_RedLav721Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Of Long)(Me(Me.dt740_020.R7_RedLav721Column), value, Me.dt740_020.R7_RedLav721Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R7_RedLav721(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_020.R7_RedLav721Column), dt740_020.R7_RedLav721Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property R7_Bonus723() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_020.R7_Bonus723Column), Me.dt740_020.R7_Bonus723Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Of Long)(Me(Me.dt740_020.R7_Bonus723Column), value, Me.dt740_020.R7_Bonus723Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R7_Bonus723(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_020.R7_Bonus723Column), dt740_020.R7_Bonus723Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property R7_GGBonus726() As Short
            Get
                Return GetFieldShort(Me(Me.dt740_020.R7_GGBonus726Column), Me.dt740_020.R7_GGBonus726Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Of Short)(Me(Me.dt740_020.R7_GGBonus726Column), value, Me.dt740_020.R7_GGBonus726Column.ColumnName)
            End Set
        End Property

        Public Property R7_DaCU() As String
            Get
                Return GetFieldString(Me(Me.dt740_020.R7_DaCUColumn), Me.dt740_020.R7_DaCUColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Of String)(Me(Me.dt740_020.R7_DaCUColumn), value, Me.dt740_020.R7_DaCUColumn.ColumnName)
            End Set
        End Property

        Public Property R8_CodPen() As Short
            Get
                Return GetFieldShort(Me(Me.dt740_020.R8_CodPenColumn), Me.dt740_020.R8_CodPenColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                If ("0|1|2|3|4|7|8|9".Contains(value.ToString) = False) Then
                    MsgBox($"Il valore {value.ToString} non e' un valore ammesso nel combo associato alla colonna R8_CodPen della tabella 740_020")
                    Exit Property
                End If
                SetField(Of Short)(Me(Me.dt740_020.R8_CodPenColumn), value, Me.dt740_020.R8_CodPenColumn.ColumnName)
            End Set
        End Property

        Public Property R8_TfrAssente() As Short
            Get
                Return GetFieldShort(Me(Me.dt740_020.R8_TfrAssenteColumn), Me.dt740_020.R8_TfrAssenteColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                If ("0|1|2".Contains(value.ToString) = False) Then
                    MsgBox($"Il valore {value.ToString} non e' un valore ammesso nel combo associato alla colonna R8_TfrAssente della tabella 740_020")
                    Exit Property
                End If
                SetField(Of Short)(Me(Me.dt740_020.R8_TfrAssenteColumn), value, Me.dt740_020.R8_TfrAssenteColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
