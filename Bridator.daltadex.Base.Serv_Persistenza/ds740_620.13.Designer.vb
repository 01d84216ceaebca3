Imports System
Imports System.Data
Imports Bridator.Framework.Base.Serv_DefBase

Imports System.ComponentModel

Partial Public Class ds740_620
    Inherits DataSetBase

    Partial Public Class _740_620Row
        Inherits DataRowBase

        Public Property R15_TfrAssente() As Short
            Get
                Return MyBase.GetFieldShort(Of Object)(Me.Item(dt740_620.R15_TfrAssenteColumn), dt740_620.R15_TfrAssenteColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                If Not "0|1|2".Contains(value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R15_TfrAssente della tabella 740_620", value.ToString()), MsgBoxStyle.OkOnly)
                Else
                    MyBase.SetField(Of Short)(Me.Item(dt740_620.R15_TfrAssenteColumn), value, dt740_620.R15_TfrAssenteColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property R15_AzzGG() As String
            Get
                Return MyBase.GetFieldString(Of Object)(Me.Item(dt740_620.R15_AzzGGColumn), dt740_620.R15_AzzGGColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Of String)(Me.Item(dt740_620.R15_AzzGGColumn), value, dt740_620.R15_AzzGGColumn.ColumnName)
            End Set
        End Property

        Public Property R15_GGTot() As Short
            Get
                Return MyBase.GetFieldShort(Of Object)(Me.Item(dt740_620.R15_GGTotColumn), dt740_620.R15_GGTotColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                MyBase.SetField(Of Short)(Me.Item(dt740_620.R15_GGTotColumn), value, dt740_620.R15_GGTotColumn.ColumnName)
            End Set
        End Property

        Public Property R15_Redd() As Long
            Get
                Return MyBase.GetFieldlong(Of Object)(Me.Item(dt740_620.R15_ReddColumn), dt740_620.R15_ReddColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Of Long)(Me.Item(dt740_620.R15_ReddColumn), value, dt740_620.R15_ReddColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R15_Redd(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Of Object)(Me.Item(dt740_620.R15_ReddColumn), dt740_620.R15_ReddColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property R15_ReddEsteri() As Short
            Get
                Return MyBase.GetFieldShort(Of Object)(Me.Item(dt740_620.R15_ReddEsteriColumn), dt740_620.R15_ReddEsteriColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                If Not "0|1|2|3|5|6".Contains(value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R15_ReddEsteri della tabella 740_620", value.ToString()), MsgBoxStyle.OkOnly)
                Else
                    MyBase.SetField(Of Short)(Me.Item(dt740_620.R15_ReddEsteriColumn), value, dt740_620.R15_ReddEsteriColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property R15_Riten() As Long
            Get
                Return MyBase.GetFieldlong(Of Object)(Me.Item(dt740_620.R15_RitenColumn), dt740_620.R15_RitenColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Of Long)(Me.Item(dt740_620.R15_RitenColumn), value, dt740_620.R15_RitenColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R15_Riten(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Of Object)(Me.Item(dt740_620.R15_RitenColumn), dt740_620.R15_RitenColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property R15_RITA() As Long
            Get
                Return MyBase.GetFieldlong(Of Object)(Me.Item(dt740_620.R15_RITAColumn), dt740_620.R15_RITAColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Of Long)(Me.Item(dt740_620.R15_RITAColumn), value, dt740_620.R15_RITAColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R15_RITA(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Of Object)(Me.Item(dt740_620.R15_RITAColumn), dt740_620.R15_RITAColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property R15_AddReg() As Long
            Get
                Return MyBase.GetFieldlong(Of Object)(Me.Item(dt740_620.R15_AddRegColumn), dt740_620.R15_AddRegColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Of Long)(Me.Item(dt740_620.R15_AddRegColumn), value, dt740_620.R15_AddRegColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R15_AddReg(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Of Object)(Me.Item(dt740_620.R15_AddRegColumn), dt740_620.R15_AddRegColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property R15_Acc() As Long
            Get
                Return MyBase.GetFieldlong(Of Object)(Me.Item(dt740_620.R15_AccColumn), dt740_620.R15_AccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Of Long)(Me.Item(dt740_620.R15_AccColumn), value, dt740_620.R15_AccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R15_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Of Object)(Me.Item(dt740_620.R15_AccColumn), dt740_620.R15_AccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property R15_SaldoAddCom() As Long
            Get
                Return MyBase.GetFieldlong(Of Object)(Me.Item(dt740_620.R15_SaldoAddComColumn), dt740_620.R15_SaldoAddComColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Of Long)(Me.Item(dt740_620.R15_SaldoAddComColumn), value, dt740_620.R15_SaldoAddComColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R15_SaldoAddCom(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Of Object)(Me.Item(dt740_620.R15_SaldoAddComColumn), dt740_620.R15_SaldoAddComColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property R15_AccCor() As Long
            Get
                Return MyBase.GetFieldlong(Of Object)(Me.Item(dt740_620.R15_AccCorColumn), dt740_620.R15_AccCorColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Of Long)(Me.Item(dt740_620.R15_AccCorColumn), value, dt740_620.R15_AccCorColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R15_AccCor(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Of Object)(Me.Item(dt740_620.R15_AccCorColumn), dt740_620.R15_AccCorColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property R15_CodTra390() As Short
            Get
                Return MyBase.GetFieldShort(Of Object)(Me.Item(dt740_620.R15_CodTra390Column), dt740_620.R15_CodTra390Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                MyBase.SetField(Of Short)(Me.Item(dt740_620.R15_CodTra390Column), value, dt740_620.R15_CodTra390Column.ColumnName)
            End Set
        End Property

        Public Property R15_Tra391() As Long
            Get
                Return MyBase.GetFieldlong(Of Object)(Me.Item(dt740_620.R15_Tra391Column), dt740_620.R15_Tra391Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Of Long)(Me.Item(dt740_620.R15_Tra391Column), value, dt740_620.R15_Tra391Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R15_Tra391(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Of Object)(Me.Item(dt740_620.R15_Tra391Column), dt740_620.R15_Tra391Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property R15_QuoReddEse() As Long
            Get
                Return MyBase.GetFieldlong(Of Object)(Me.Item(dt740_620.R15_QuoReddEseColumn), dt740_620.R15_QuoReddEseColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Of Long)(Me.Item(dt740_620.R15_QuoReddEseColumn), value, dt740_620.R15_QuoReddEseColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R15_QuoReddEse(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Of Object)(Me.Item(dt740_620.R15_QuoReddEseColumn), dt740_620.R15_QuoReddEseColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property R15_Ese463() As Long
            Get
                Return MyBase.GetFieldlong(Of Object)(Me.Item(dt740_620.R15_Ese463Column), dt740_620.R15_Ese463Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Of Long)(Me.Item(dt740_620.R15_Ese463Column), value, dt740_620.R15_Ese463Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R15_Ese463(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Of Object)(Me.Item(dt740_620.R15_Ese463Column), dt740_620.R15_Ese463Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property R15_RedLav721() As Long
            Get
                Return MyBase.GetFieldlong(Of Object)(Me.Item(dt740_620.R15_RedLav721Column), dt740_620.R15_RedLav721Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Of Long)(Me.Item(dt740_620.R15_RedLav721Column), value, dt740_620.R15_RedLav721Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R15_RedLav721(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Of Object)(Me.Item(dt740_620.R15_RedLav721Column), dt740_620.R15_RedLav721Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property R15_Bonus723() As Long
            Get
                Return MyBase.GetFieldlong(Of Object)(Me.Item(dt740_620.R15_Bonus723Column), dt740_620.R15_Bonus723Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Of Long)(Me.Item(dt740_620.R15_Bonus723Column), value, dt740_620.R15_Bonus723Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R15_Bonus723(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Of Object)(Me.Item(dt740_620.R15_Bonus723Column), dt740_620.R15_Bonus723Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property R15_GGBonus726() As Short
            Get
                Return MyBase.GetFieldShort(Of Object)(Me.Item(dt740_620.R15_GGBonus726Column), dt740_620.R15_GGBonus726Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                MyBase.SetField(Of Short)(Me.Item(dt740_620.R15_GGBonus726Column), value, dt740_620.R15_GGBonus726Column.ColumnName)
            End Set
        End Property

        Public Property R15_DaCU() As String
            Get
                Return MyBase.GetFieldString(Of Object)(Me.Item(dt740_620.R15_DaCUColumn), dt740_620.R15_DaCUColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Of String)(Me.Item(dt740_620.R15_DaCUColumn), value, dt740_620.R15_DaCUColumn.ColumnName)
            End Set
        End Property

        Public Property R16_CodPen() As Short
            Get
                Return MyBase.GetFieldShort(Of Object)(Me.Item(dt740_620.R16_CodPenColumn), dt740_620.R16_CodPenColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                If Not "0|1|2|3|4|7|8|9".Contains(value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R16_CodPen della tabella 740_620", value.ToString()), MsgBoxStyle.OkOnly)
                Else
                    MyBase.SetField(Of Short)(Me.Item(dt740_620.R16_CodPenColumn), value, dt740_620.R16_CodPenColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property R16_TfrAssente() As Short
            Get
                Return MyBase.GetFieldShort(Of Object)(Me.Item(dt740_620.R16_TfrAssenteColumn), dt740_620.R16_TfrAssenteColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                If Not "0|1|2".Contains(value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R16_TfrAssente della tabella 740_620", value.ToString()), MsgBoxStyle.OkOnly)
                Else
                    MyBase.SetField(Of Short)(Me.Item(dt740_620.R16_TfrAssenteColumn), value, dt740_620.R16_TfrAssenteColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property R16_AzzGG() As String
            Get
                Return MyBase.GetFieldString(Of Object)(Me.Item(dt740_620.R16_AzzGGColumn), dt740_620.R16_AzzGGColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Of String)(Me.Item(dt740_620.R16_AzzGGColumn), value, dt740_620.R16_AzzGGColumn.ColumnName)
            End Set
        End Property

        Public Property R16_GGTot() As Short
            Get
                Return MyBase.GetFieldShort(Of Object)(Me.Item(dt740_620.R16_GGTotColumn), dt740_620.R16_GGTotColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                MyBase.SetField(Of Short)(Me.Item(dt740_620.R16_GGTotColumn), value, dt740_620.R16_GGTotColumn.ColumnName)
            End Set
        End Property

        Public Property R16_Redd() As Long
            Get
                Return MyBase.GetFieldlong(Of Object)(Me.Item(dt740_620.R16_ReddColumn), dt740_620.R16_ReddColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Of Long)(Me.Item(dt740_620.R16_ReddColumn), value, dt740_620.R16_ReddColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R16_Redd(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Of Object)(Me.Item(dt740_620.R16_ReddColumn), dt740_620.R16_ReddColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property R16_ReddEsteri() As Short
            Get
                Return MyBase.GetFieldShort(Of Object)(Me.Item(dt740_620.R16_ReddEsteriColumn), dt740_620.R16_ReddEsteriColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                If Not "0|1|2|3|5|6".Contains(value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R16_ReddEsteri della tabella 740_620", value.ToString()), MsgBoxStyle.OkOnly)
                Else
                    MyBase.SetField(Of Short)(Me.Item(dt740_620.R16_ReddEsteriColumn), value, dt740_620.R16_ReddEsteriColumn.ColumnName)
                End If
            End Set
        End Property

        Public Overloads Property R16_Riten() As Long
            Get
                Return MyBase.GetFieldlong(Of Object)(Me.Item(dt740_620.R16_RitenColumn), dt740_620.R16_RitenColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Of Long)(Me.Item(dt740_620.R16_RitenColumn), value, dt740_620.R16_RitenColumn.ColumnName)
            End Set
        End Property

    End Class 

End Class 
