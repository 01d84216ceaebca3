Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase
Partial Public Class ds740_020
    Inherits DataSetBase

    Partial Public Class _740_020Row
        Inherits DataRowBase

        Public Property R28_AccCor() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_020.R28_AccCorColumn), dt740_020.R28_AccCorColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(dt740_020.R28_AccCorColumn), value, dt740_020.R28_AccCorColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R28_AccCor(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_020.R28_AccCorColumn), dt740_020.R28_AccCorColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property R28_CodTra390() As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(dt740_020.R28_CodTra390Column), dt740_020.R28_CodTra390Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                If "0|1|2".Contains(value.ToString) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R28_CodTra390 della tabella 740_020", value.ToString))
                Else
                    MyBase.SetField(MyBase.Item(dt740_020.R28_CodTra390Column), value, dt740_020.R28_CodTra390Column.ColumnName)
                End If
            End Set
        End Property

        Public Property R28_Tra391() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_020.R28_Tra391Column), dt740_020.R28_Tra391Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(dt740_020.R28_Tra391Column), value, dt740_020.R28_Tra391Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R28_Tra391(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_020.R28_Tra391Column), dt740_020.R28_Tra391Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property R28_QuoReddEse() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_020.R28_QuoReddEseColumn), dt740_020.R28_QuoReddEseColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(dt740_020.R28_QuoReddEseColumn), value, dt740_020.R28_QuoReddEseColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R28_QuoReddEse(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_020.R28_QuoReddEseColumn), dt740_020.R28_QuoReddEseColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property R28_Ese463() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_020.R28_Ese463Column), dt740_020.R28_Ese463Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(dt740_020.R28_Ese463Column), value, dt740_020.R28_Ese463Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R28_Ese463(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_020.R28_Ese463Column), dt740_020.R28_Ese463Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property R28_RedLav721() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_020.R28_RedLav721Column), dt740_020.R28_RedLav721Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(dt740_020.R28_RedLav721Column), value, dt740_020.R28_RedLav721Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R28_RedLav721(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_020.R28_RedLav721Column), dt740_020.R28_RedLav721Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property R28_Bonus723() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_020.R28_Bonus723Column), dt740_020.R28_Bonus723Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(dt740_020.R28_Bonus723Column), value, dt740_020.R28_Bonus723Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R28_Bonus723(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_020.R28_Bonus723Column), dt740_020.R28_Bonus723Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property R28_GGBonus726() As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(dt740_020.R28_GGBonus726Column), dt740_020.R28_GGBonus726Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                MyBase.SetField(MyBase.Item(dt740_020.R28_GGBonus726Column), value, dt740_020.R28_GGBonus726Column.ColumnName)
            End Set
        End Property

        Public Property R28_DaCU() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_020.R28_DaCUColumn), dt740_020.R28_DaCUColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(MyBase.Item(dt740_020.R28_DaCUColumn), value, dt740_020.R28_DaCUColumn.ColumnName)
            End Set
        End Property

        Public Property R29_CodPen() As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(dt740_020.R29_CodPenColumn), dt740_020.R29_CodPenColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                If "0|1|2|3|4|7|8|9".Contains(value.ToString) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R29_CodPen della tabella 740_020", value.ToString))
                Else
                    MyBase.SetField(MyBase.Item(dt740_020.R29_CodPenColumn), value, dt740_020.R29_CodPenColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property R29_TfrAssente() As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(dt740_020.R29_TfrAssenteColumn), dt740_020.R29_TfrAssenteColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                If "0|1|2".Contains(value.ToString) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R29_TfrAssente della tabella 740_020", value.ToString))
                Else
                    MyBase.SetField(MyBase.Item(dt740_020.R29_TfrAssenteColumn), value, dt740_020.R29_TfrAssenteColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property R29_AzzGG() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_020.R29_AzzGGColumn), dt740_020.R29_AzzGGColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(MyBase.Item(dt740_020.R29_AzzGGColumn), value, dt740_020.R29_AzzGGColumn.ColumnName)
            End Set
        End Property

        Public Property R29_GGTot() As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(dt740_020.R29_GGTotColumn), dt740_020.R29_GGTotColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                MyBase.SetField(MyBase.Item(dt740_020.R29_GGTotColumn), value, dt740_020.R29_GGTotColumn.ColumnName)
            End Set
        End Property

        Public Property R29_Redd() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_020.R29_ReddColumn), dt740_020.R29_ReddColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(dt740_020.R29_ReddColumn), value, dt740_020.R29_ReddColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R29_Redd(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_020.R29_ReddColumn), dt740_020.R29_ReddColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property R29_ReddEsteri() As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(dt740_020.R29_ReddEsteriColumn), dt740_020.R29_ReddEsteriColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                If "0|1|2|3|5|6".Contains(value.ToString) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R29_ReddEsteri della tabella 740_020", value.ToString))
                Else
                    MyBase.SetField(MyBase.Item(dt740_020.R29_ReddEsteriColumn), value, dt740_020.R29_ReddEsteriColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property R29_Riten() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_020.R29_RitenColumn), dt740_020.R29_RitenColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(dt740_020.R29_RitenColumn), value, dt740_020.R29_RitenColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R29_Riten(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_020.R29_RitenColumn), dt740_020.R29_RitenColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property R29_RITA() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_020.R29_RITAColumn), dt740_020.R29_RITAColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(dt740_020.R29_RITAColumn), value, dt740_020.R29_RITAColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R29_RITA(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_020.R29_RITAColumn), dt740_020.R29_RITAColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property R29_AddReg() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_020.R29_AddRegColumn), dt740_020.R29_AddRegColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(dt740_020.R29_AddRegColumn), value, dt740_020.R29_AddRegColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R29_AddReg(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_020.R29_AddRegColumn), dt740_020.R29_AddRegColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property R29_Acc() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_020.R29_AccColumn), dt740_020.R29_AccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(dt740_020.R29_AccColumn), value, dt740_020.R29_AccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R29_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_020.R29_AccColumn), dt740_020.R29_AccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property R29_SaldoAddCom() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_020.R29_SaldoAddComColumn), dt740_020.R29_SaldoAddComColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(dt740_020.R29_SaldoAddComColumn), value, dt740_020.R29_SaldoAddComColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R29_SaldoAddCom(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_020.R29_SaldoAddComColumn), dt740_020.R29_SaldoAddComColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property R29_AccCor() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_020.R29_AccCorColumn), dt740_020.R29_AccCorColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(dt740_020.R29_AccCorColumn), value, dt740_020.R29_AccCorColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R29_AccCor(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_020.R29_AccCorColumn), dt740_020.R29_AccCorColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property R29_CodTra390() As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(dt740_020.R29_CodTra390Column), dt740_020.R29_CodTra390Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                If "0|1|2".Contains(value.ToString) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R29_CodTra390 della tabella 740_020", value.ToString))
                Else
                    MyBase.SetField(MyBase.Item(dt740_020.R29_CodTra390Column), value, dt740_020.R29_CodTra390Column.ColumnName)
                End If
            End Set
        End Property

        Public Property R29_Tra391() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_020.R29_Tra391Column), dt740_020.R29_Tra391Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(dt740_020.R29_Tra391Column), value, dt740_020.R29_Tra391Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R29_Tra391(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_020.R29_Tra391Column), dt740_020.R29_Tra391Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property R29_QuoReddEse() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_020.R29_QuoReddEseColumn), dt740_020.R29_QuoReddEseColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(dt740_020.R29_QuoReddEseColumn), value, dt740_020.R29_QuoReddEseColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R29_QuoReddEse(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_020.R29_QuoReddEseColumn), dt740_020.R29_QuoReddEseColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property R29_Ese463() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_020.R29_Ese463Column), dt740_020.R29_Ese463Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(dt740_020.R29_Ese463Column), value, dt740_020.R29_Ese463Column.ColumnName)
            End Set
        End Property

    End Class

End Class
