Imports System.ComponentModel

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_020
    Inherits DataSetBase

    Partial Public Class _740_020Row
        Inherits DataRowBase

        Public ReadOnly Property R10_AccCor(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_020.R10_AccCorColumn), Me.dt740_020.R10_AccCorColumn.ColumnName, bolNegative)
            End Get

        End Property

        Public Property R10_CodTra390 As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt740_020.R10_CodTra390Column), Me.dt740_020.R10_CodTra390Column.ColumnName)
            End Get
            Set(ByVal value As Short)

                If (Not "0|1|2".Contains(value.ToString())) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R10_CodTra390 della tabella 740_020", value.ToString()))
                Else
                    Me.SetField(Me.Item(Me.dt740_020.R10_CodTra390Column), value, Me.dt740_020.R10_CodTra390Column.ColumnName)
                End If

            End Set
        End Property

        Public Property R10_Tra391 As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_020.R10_Tra391Column), Me.dt740_020.R10_Tra391Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)

                Me.SetField(Me.Item(Me.dt740_020.R10_Tra391Column), value, Me.dt740_020.R10_Tra391Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R10_Tra391(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_020.R10_Tra391Column), Me.dt740_020.R10_Tra391Column.ColumnName, bolNegative)
            End Get

        End Property

        Public Property R10_QuoReddEse As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_020.R10_QuoReddEseColumn), Me.dt740_020.R10_QuoReddEseColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)

                Me.SetField(Me.Item(Me.dt740_020.R10_QuoReddEseColumn), value, Me.dt740_020.R10_QuoReddEseColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R10_QuoReddEse(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_020.R10_QuoReddEseColumn), Me.dt740_020.R10_QuoReddEseColumn.ColumnName, bolNegative)
            End Get

        End Property

        Public Property R10_Ese463 As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_020.R10_Ese463Column), Me.dt740_020.R10_Ese463Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)

                Me.SetField(Me.Item(Me.dt740_020.R10_Ese463Column), value, Me.dt740_020.R10_Ese463Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R10_Ese463(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_020.R10_Ese463Column), Me.dt740_020.R10_Ese463Column.ColumnName, bolNegative)
            End Get

        End Property

        Public Property R10_RedLav721 As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_020.R10_RedLav721Column), Me.dt740_020.R10_RedLav721Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)

                Me.SetField(Me.Item(Me.dt740_020.R10_RedLav721Column), value, Me.dt740_020.R10_RedLav721Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R10_RedLav721(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_020.R10_RedLav721Column), Me.dt740_020.R10_RedLav721Column.ColumnName, bolNegative)
            End Get

        End Property

        Public Property R10_Bonus723 As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_020.R10_Bonus723Column), Me.dt740_020.R10_Bonus723Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)

                Me.SetField(Me.Item(Me.dt740_020.R10_Bonus723Column), value, Me.dt740_020.R10_Bonus723Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R10_Bonus723(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_020.R10_Bonus723Column), Me.dt740_020.R10_Bonus723Column.ColumnName, bolNegative)
            End Get

        End Property

        Public Property R10_GGBonus726 As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt740_020.R10_GGBonus726Column), Me.dt740_020.R10_GGBonus726Column.ColumnName)
            End Get
            Set(ByVal value As Short)

                Me.SetField(Me.Item(Me.dt740_020.R10_GGBonus726Column), value, Me.dt740_020.R10_GGBonus726Column.ColumnName)
            End Set
        End Property

        Public Property R10_DaCU As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_020.R10_DaCUColumn), Me.dt740_020.R10_DaCUColumn.ColumnName)
            End Get
            Set(ByVal value As String)

                Me.SetField(Me.Item(Me.dt740_020.R10_DaCUColumn), value, Me.dt740_020.R10_DaCUColumn.ColumnName)
            End Set
        End Property

        Public Property R11_CodPen As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt740_020.R11_CodPenColumn), Me.dt740_020.R11_CodPenColumn.ColumnName)
            End Get
            Set(ByVal value As Short)

                If (Not "0|1|2|3|4|7|8|9".Contains(value.ToString())) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R11_CodPen della tabella 740_020", value.ToString()))
                Else
                    Me.SetField(Me.Item(Me.dt740_020.R11_CodPenColumn), value, Me.dt740_020.R11_CodPenColumn.ColumnName)
                End If

            End Set
        End Property

        Public Property R11_TfrAssente As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt740_020.R11_TfrAssenteColumn), Me.dt740_020.R11_TfrAssenteColumn.ColumnName)
            End Get
            Set(ByVal value As Short)

                If (Not "0|1|2".Contains(value.ToString())) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R11_TfrAssente della tabella 740_020", value.ToString()))
                Else
                    Me.SetField(Me.Item(Me.dt740_020.R11_TfrAssenteColumn), value, Me.dt740_020.R11_TfrAssenteColumn.ColumnName)
                End If

            End Set
        End Property

        Public Property R11_AzzGG As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_020.R11_AzzGGColumn), Me.dt740_020.R11_AzzGGColumn.ColumnName)
            End Get
            Set(ByVal value As String)

                Me.SetField(Me.Item(Me.dt740_020.R11_AzzGGColumn), value, Me.dt740_020.R11_AzzGGColumn.ColumnName)
            End Set
        End Property

        Public Property R11_GGTot As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt740_020.R11_GGTotColumn), Me.dt740_020.R11_GGTotColumn.ColumnName)
            End Get
            Set(ByVal value As Short)

                Me.SetField(Me.Item(Me.dt740_020.R11_GGTotColumn), value, Me.dt740_020.R11_GGTotColumn.ColumnName)
            End Set
        End Property

        Public Property R11_Redd As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_020.R11_ReddColumn), Me.dt740_020.R11_ReddColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)

                Me.SetField(Me.Item(Me.dt740_020.R11_ReddColumn), value, Me.dt740_020.R11_ReddColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R11_Redd(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_020.R11_ReddColumn), Me.dt740_020.R11_ReddColumn.ColumnName, bolNegative)
            End Get

        End Property

        Public Property R11_ReddEsteri As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt740_020.R11_ReddEsteriColumn), Me.dt740_020.R11_ReddEsteriColumn.ColumnName)
            End Get
            Set(ByVal value As Short)

                If (Not "0|1|2|3|5|6".Contains(value.ToString())) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R11_ReddEsteri della tabella 740_020", value.ToString()))
                Else
                    Me.SetField(Me.Item(Me.dt740_020.R11_ReddEsteriColumn), value, Me.dt740_020.R11_ReddEsteriColumn.ColumnName)
                End If

            End Set
        End Property

        Public Property R11_Riten As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_020.R11_RitenColumn), Me.dt740_020.R11_RitenColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)

                Me.SetField(Me.Item(Me.dt740_020.R11_RitenColumn), value, Me.dt740_020.R11_RitenColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R11_Riten(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_020.R11_RitenColumn), Me.dt740_020.R11_RitenColumn.ColumnName, bolNegative)
            End Get

        End Property

        Public Property R11_RITA As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_020.R11_RITAColumn), Me.dt740_020.R11_RITAColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)

                Me.SetField(Me.Item(Me.dt740_020.R11_RITAColumn), value, Me.dt740_020.R11_RITAColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R11_RITA(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_020.R11_RITAColumn), Me.dt740_020.R11_RITAColumn.ColumnName, bolNegative)
            End Get

        End Property

        Public Property R11_AddReg As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_020.R11_AddRegColumn), Me.dt740_020.R11_AddRegColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)

                Me.SetField(Me.Item(Me.dt740_020.R11_AddRegColumn), value, Me.dt740_020.R11_AddRegColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R11_AddReg(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_020.R11_AddRegColumn), Me.dt740_020.R11_AddRegColumn.ColumnName, bolNegative)
            End Get

        End Property

        Public Property R11_Acc As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_020.R11_AccColumn), Me.dt740_020.R11_AccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)

                Me.SetField(Me.Item(Me.dt740_020.R11_AccColumn), value, Me.dt740_020.R11_AccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R11_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_020.R11_AccColumn), Me.dt740_020.R11_AccColumn.ColumnName, bolNegative)
            End Get

        End Property

        Public Property R11_SaldoAddCom As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_020.R11_SaldoAddComColumn), Me.dt740_020.R11_SaldoAddComColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)

                Me.SetField(Me.Item(Me.dt740_020.R11_SaldoAddComColumn), value, Me.dt740_020.R11_SaldoAddComColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R11_SaldoAddCom(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_020.R11_SaldoAddComColumn), Me.dt740_020.R11_SaldoAddComColumn.ColumnName, bolNegative)
            End Get

        End Property

        Public Property R11_AccCor As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_020.R11_AccCorColumn), Me.dt740_020.R11_AccCorColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)

                Me.SetField(Me.Item(Me.dt740_020.R11_AccCorColumn), value, Me.dt740_020.R11_AccCorColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R11_AccCor(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_020.R11_AccCorColumn), Me.dt740_020.R11_AccCorColumn.ColumnName, bolNegative)
            End Get

        End Property

        Public Property R11_CodTra390 As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt740_020.R11_CodTra390Column), Me.dt740_020.R11_CodTra390Column.ColumnName)
            End Get
            Set(ByVal value As Short)

                If (Not "0|1|2".Contains(value.ToString())) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R11_CodTra390 della tabella 740_020", value.ToString()))
                Else
                    Me.SetField(Me.Item(Me.dt740_020.R11_CodTra390Column), value, Me.dt740_020.R11_CodTra390Column.ColumnName)
                End If

            End Set
        End Property

        Public Property R11_Tra391 As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_020.R11_Tra391Column), Me.dt740_020.R11_Tra391Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)

                Me.SetField(Me.Item(Me.dt740_020.R11_Tra391Column), value, Me.dt740_020.R11_Tra391Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R11_Tra391(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_020.R11_Tra391Column), Me.dt740_020.R11_Tra391Column.ColumnName, bolNegative)
            End Get

        End Property

        Public Property R11_QuoReddEse As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_020.R11_QuoReddEseColumn), Me.dt740_020.R11_QuoReddEseColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)

                Me.SetField(Me.Item(Me.dt740_020.R11_QuoReddEseColumn), value, Me.dt740_020.R11_QuoReddEseColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R11_QuoReddEse(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_020.R11_QuoReddEseColumn), Me.dt740_020.R11_QuoReddEseColumn.ColumnName, bolNegative)
            End Get

        End Property

        Public Property R11_Ese463 As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_020.R11_Ese463Column), Me.dt740_020.R11_Ese463Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)

                Me.SetField(Me.Item(Me.dt740_020.R11_Ese463Column), value, Me.dt740_020.R11_Ese463Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R11_Ese463(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_020.R11_Ese463Column), Me.dt740_020.R11_Ese463Column.ColumnName, bolNegative)
            End Get

        End Property

    End Class

End Class
