Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase.DBUtils
Imports Bridator.Framework.Base.Serv_DefBase.CommonGlobals17
Imports Bridator.Framework.Base.Serv_DefBase.SetRapp
Imports Bridator.Framework.Base.Framework

Partial Public Class ds740_020
	Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
	
    Partial Public Class _740_020Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Public Property R23_AccCor() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.R23_AccCorColumn), Me.dt740_020.R23_AccCorColumn.ColumnName, False)
            End Get
            Set(value As Int64)
                Me.SetField(Me(Me.dt740_020.R23_AccCorColumn), value, Me.dt740_020.R23_AccCorColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R23_AccCor(bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.R23_AccCorColumn), Me.dt740_020.R23_AccCorColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property R23_CodTra390() As Int16
            Get
                Return Me.GetFieldShort(Me(Me.dt740_020.R23_CodTra390Column), Me.dt740_020.R23_CodTra390Column.ColumnName)
            End Get
            Set(value As Int16)
                If Not "0|1|2".Contains(value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R23_CodTra390 della tabella 740_020", value.ToString()))
                Else
                    Me.SetField(Me(Me.dt740_020.R23_CodTra390Column), value, Me.dt740_020.R23_CodTra390Column.ColumnName)
                End If
            End Set
        End Property
        Public Property R23_Tra391() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.R23_Tra391Column), Me.dt740_020.R23_Tra391Column.ColumnName, False)
            End Get
            Set(value As Int64)
                Me.SetField(Me(Me.dt740_020.R23_Tra391Column), value, Me.dt740_020.R23_Tra391Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R23_Tra391(bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.R23_Tra391Column), Me.dt740_020.R23_Tra391Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property R23_QuoReddEse() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.R23_QuoReddEseColumn), Me.dt740_020.R23_QuoReddEseColumn.ColumnName, False)
            End Get
            Set(value As Int64)
                Me.SetField(Me(Me.dt740_020.R23_QuoReddEseColumn), value, Me.dt740_020.R23_QuoReddEseColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R23_QuoReddEse(bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.R23_QuoReddEseColumn), Me.dt740_020.R23_QuoReddEseColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property R23_Ese463() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.R23_Ese463Column), Me.dt740_020.R23_Ese463Column.ColumnName, False)
            End Get
            Set(value As Int64)
                Me.SetField(Me(Me.dt740_020.R23_Ese463Column), value, Me.dt740_020.R23_Ese463Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R23_Ese463(bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.R23_Ese463Column), Me.dt740_020.R23_Ese463Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property R23_RedLav721() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.R23_RedLav721Column), Me.dt740_020.R23_RedLav721Column.ColumnName, False)
            End Get
            Set(value As Int64)
                Me.SetField(Me(Me.dt740_020.R23_RedLav721Column), value, Me.dt740_020.R23_RedLav721Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R23_RedLav721(bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.R23_RedLav721Column), Me.dt740_020.R23_RedLav721Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property R23_Bonus723() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.R23_Bonus723Column), Me.dt740_020.R23_Bonus723Column.ColumnName, False)
            End Get
            Set(value As Int64)
                Me.SetField(Me(Me.dt740_020.R23_Bonus723Column), value, Me.dt740_020.R23_Bonus723Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R23_Bonus723(bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.R23_Bonus723Column), Me.dt740_020.R23_Bonus723Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property R23_GGBonus726() As Int16
            Get
                Return Me.GetFieldShort(Me(Me.dt740_020.R23_GGBonus726Column), Me.dt740_020.R23_GGBonus726Column.ColumnName)
            End Get
            Set(value As Int16)
                Me.SetField(Me(Me.dt740_020.R23_GGBonus726Column), value, Me.dt740_020.R23_GGBonus726Column.ColumnName)
            End Set
        End Property
        Public Property R23_DaCU() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_020.R23_DaCUColumn), Me.dt740_020.R23_DaCUColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(Me.dt740_020.R23_DaCUColumn), value, Me.dt740_020.R23_DaCUColumn.ColumnName)
            End Set
        End Property
        Public Property R24_CodPen() As Int16
            Get
                Return Me.GetFieldShort(Me(Me.dt740_020.R24_CodPenColumn), Me.dt740_020.R24_CodPenColumn.ColumnName)
            End Get
            Set(value As Int16)
                If Not "0|1|2|3|4|7|8|9".Contains(value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R24_CodPen della tabella 740_020", value.ToString()))
                Else
                    Me.SetField(Me(Me.dt740_020.R24_CodPenColumn), value, Me.dt740_020.R24_CodPenColumn.ColumnName)
                End If
            End Set
        End Property
        Public Property R24_TfrAssente() As Int16
            Get
                Return Me.GetFieldShort(Me(Me.dt740_020.R24_TfrAssenteColumn), Me.dt740_020.R24_TfrAssenteColumn.ColumnName)
            End Get
            Set(value As Int16)
                If Not "0|1|2".Contains(value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R24_TfrAssente della tabella 740_020", value.ToString()))
                Else
                    Me.SetField(Me(Me.dt740_020.R24_TfrAssenteColumn), value, Me.dt740_020.R24_TfrAssenteColumn.ColumnName)
                End If
            End Set
        End Property
        Public Property R24_AzzGG() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_020.R24_AzzGGColumn), Me.dt740_020.R24_AzzGGColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(Me.dt740_020.R24_AzzGGColumn), value, Me.dt740_020.R24_AzzGGColumn.ColumnName)
            End Set
        End Property
        Public Property R24_GGTot() As Int16
            Get
                Return Me.GetFieldShort(Me(Me.dt740_020.R24_GGTotColumn), Me.dt740_020.R24_GGTotColumn.ColumnName)
            End Get
            Set(value As Int16)
                Me.SetField(Me(Me.dt740_020.R24_GGTotColumn), value, Me.dt740_020.R24_GGTotColumn.ColumnName)
            End Set
        End Property
        Public Property R24_Redd() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.R24_ReddColumn), Me.dt740_020.R24_ReddColumn.ColumnName, False)
            End Get
            Set(value As Int64)
                Me.SetField(Me(Me.dt740_020.R24_ReddColumn), value, Me.dt740_020.R24_ReddColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R24_Redd(bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.R24_ReddColumn), Me.dt740_020.R24_ReddColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property R24_ReddEsteri() As Int16
            Get
                Return Me.GetFieldShort(Me(Me.dt740_020.R24_ReddEsteriColumn), Me.dt740_020.R24_ReddEsteriColumn.ColumnName)
            End Get
            Set(value As Int16)
                If Not "0|1|2|3|5|6".Contains(value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R24_ReddEsteri della tabella 740_020", value.ToString()))
                Else
                    Me.SetField(Me(Me.dt740_020.R24_ReddEsteriColumn), value, Me.dt740_020.R24_ReddEsteriColumn.ColumnName)
                End If
            End Set
        End Property
        Public Property R24_Riten() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.R24_RitenColumn), Me.dt740_020.R24_RitenColumn.ColumnName, False)
            End Get
            Set(value As Int64)
                Me.SetField(Me(Me.dt740_020.R24_RitenColumn), value, Me.dt740_020.R24_RitenColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R24_Riten(bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.R24_RitenColumn), Me.dt740_020.R24_RitenColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property R24_RITA() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.R24_RITAColumn), Me.dt740_020.R24_RITAColumn.ColumnName, False)
            End Get
            Set(value As Int64)
                Me.SetField(Me(Me.dt740_020.R24_RITAColumn), value, Me.dt740_020.R24_RITAColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R24_RITA(bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.R24_RITAColumn), Me.dt740_020.R24_RITAColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property R24_AddReg() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.R24_AddRegColumn), Me.dt740_020.R24_AddRegColumn.ColumnName, False)
            End Get
            Set(value As Int64)
                Me.SetField(Me(Me.dt740_020.R24_AddRegColumn), value, Me.dt740_020.R24_AddRegColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R24_AddReg(bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.R24_AddRegColumn), Me.dt740_020.R24_AddRegColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property R24_Acc() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.R24_AccColumn), Me.dt740_020.R24_AccColumn.ColumnName, False)
            End Get
            Set(value As Int64)
                Me.SetField(Me(Me.dt740_020.R24_AccColumn), value, Me.dt740_020.R24_AccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R24_Acc(bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.R24_AccColumn), Me.dt740_020.R24_AccColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property R24_SaldoAddCom() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.R24_SaldoAddComColumn), Me.dt740_020.R24_SaldoAddComColumn.ColumnName, False)
            End Get
            Set(value As Int64)
                Me.SetField(Me(Me.dt740_020.R24_SaldoAddComColumn), value, Me.dt740_020.R24_SaldoAddComColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R24_SaldoAddCom(bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.R24_SaldoAddComColumn), Me.dt740_020.R24_SaldoAddComColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property R24_AccCor() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.R24_AccCorColumn), Me.dt740_020.R24_AccCorColumn.ColumnName, False)
            End Get
            Set(value As Int64)
                Me.SetField(Me(Me.dt740_020.R24_AccCorColumn), value, Me.dt740_020.R24_AccCorColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R24_AccCor(bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.R24_AccCorColumn), Me.dt740_020.R24_AccCorColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property R24_CodTra390() As Int16
            Get
                Return Me.GetFieldShort(Me(Me.dt740_020.R24_CodTra390Column), Me.dt740_020.R24_CodTra390Column.ColumnName)
            End Get
            Set(value As Int16)
                If Not "0|1|2".Contains(value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R24_CodTra390 della tabella 740_020", value.ToString()))
                Else
                    Me.SetField(Me(Me.dt740_020.R24_CodTra390Column), value, Me.dt740_020.R24_CodTra390Column.ColumnName)
                End If
            End Set
        End Property
        Public Property R24_Tra391() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.R24_Tra391Column), Me.dt740_020.R24_Tra391Column.ColumnName, False)
            End Get
            Set(value As Int64)
                Me.SetField(Me(Me.dt740_020.R24_Tra391Column), value, Me.dt740_020.R24_Tra391Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R24_Tra391(bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.R24_Tra391Column), Me.dt740_020.R24_Tra391Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property R24_QuoReddEse() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.R24_QuoReddEseColumn), Me.dt740_020.R24_QuoReddEseColumn.ColumnName, False)
            End Get
            Set(value As Int64)
                Me.SetField(Me(Me.dt740_020.R24_QuoReddEseColumn), value, Me.dt740_020.R24_QuoReddEseColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R24_QuoReddEse(bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.R24_QuoReddEseColumn), Me.dt740_020.R24_QuoReddEseColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property R24_Ese463() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.R24_Ese463Column), Me.dt740_020.R24_Ese463Column.ColumnName, False)
            End Get
            Set(value As Int64)
                Me.SetField(Me(Me.dt740_020.R24_Ese463Column), value, Me.dt740_020.R24_Ese463Column.ColumnName)
            End Set
        End Property

    End Class

End Class
