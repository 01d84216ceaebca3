Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_020
    Inherits DataSetBase

    Partial Public Class _740_020Row
        Inherits DataRowBase

        Public Property R11_RedLav721() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.R11_RedLav721Column), Me.dt740_020.R11_RedLav721Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(Me.dt740_020.R11_RedLav721Column), value, Me.dt740_020.R11_RedLav721Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R11_RedLav721(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.R11_RedLav721Column), Me.dt740_020.R11_RedLav721Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property R11_Bonus723() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.R11_Bonus723Column), Me.dt740_020.R11_Bonus723Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(Me.dt740_020.R11_Bonus723Column), value, Me.dt740_020.R11_Bonus723Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R11_Bonus723(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.R11_Bonus723Column), Me.dt740_020.R11_Bonus723Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property R11_GGBonus726() As Int16
            Get
                Return Me.GetFieldShort(Me(Me.dt740_020.R11_GGBonus726Column), Me.dt740_020.R11_GGBonus726Column.ColumnName)
            End Get
            Set(ByVal value As Int16)
                Me.SetField(Me(Me.dt740_020.R11_GGBonus726Column), value, Me.dt740_020.R11_GGBonus726Column.ColumnName)
            End Set
        End Property

        Public Property R11_DaCU() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_020.R11_DaCUColumn), Me.dt740_020.R11_DaCUColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt740_020.R11_DaCUColumn), value, Me.dt740_020.R11_DaCUColumn.ColumnName)
            End Set
        End Property

        Public Property R12_CodPen() As Int16
            Get
                Return Me.GetFieldShort(Me(Me.dt740_020.R12_CodPenColumn), Me.dt740_020.R12_CodPenColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                If Not "0|1|2|3|4|7|8|9".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R12_CodPen della tabella 740_020", value.ToString))
                Else
                    Me.SetField(Me(Me.dt740_020.R12_CodPenColumn), value, Me.dt740_020.R12_CodPenColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property R12_TfrAssente() As Int16
            Get
                Return Me.GetFieldShort(Me(Me.dt740_020.R12_TfrAssenteColumn), Me.dt740_020.R12_TfrAssenteColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                If Not "0|1|2".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R12_TfrAssente della tabella 740_020", value.ToString))
                Else
                    Me.SetField(Me(Me.dt740_020.R12_TfrAssenteColumn), value, Me.dt740_020.R12_TfrAssenteColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property R12_AzzGG() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_020.R12_AzzGGColumn), Me.dt740_020.R12_AzzGGColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt740_020.R12_AzzGGColumn), value, Me.dt740_020.R12_AzzGGColumn.ColumnName)
            End Set
        End Property

        Public Property R12_GGTot() As Int16
            Get
                Return Me.GetFieldShort(Me(Me.dt740_020.R12_GGTotColumn), Me.dt740_020.R12_GGTotColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                Me.SetField(Me(Me.dt740_020.R12_GGTotColumn), value, Me.dt740_020.R12_GGTotColumn.ColumnName)
            End Set
        End Property

        Public Property R12_Redd() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.R12_ReddColumn), Me.dt740_020.R12_ReddColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(Me.dt740_020.R12_ReddColumn), value, Me.dt740_020.R12_ReddColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R12_Redd(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.R12_ReddColumn), Me.dt740_020.R12_ReddColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property R12_ReddEsteri() As Int16
            Get
                Return Me.GetFieldShort(Me(Me.dt740_020.R12_ReddEsteriColumn), Me.dt740_020.R12_ReddEsteriColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                If Not "0|1|2|3|5|6".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R12_ReddEsteri della tabella 740_020", value.ToString))
                Else
                    Me.SetField(Me(Me.dt740_020.R12_ReddEsteriColumn), value, Me.dt740_020.R12_ReddEsteriColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property R12_Riten() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.R12_RitenColumn), Me.dt740_020.R12_RitenColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(Me.dt740_020.R12_RitenColumn), value, Me.dt740_020.R12_RitenColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R12_Riten(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.R12_RitenColumn), Me.dt740_020.R12_RitenColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property R12_RITA() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.R12_RITAColumn), Me.dt740_020.R12_RITAColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(Me.dt740_020.R12_RITAColumn), value, Me.dt740_020.R12_RITAColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R12_RITA(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.R12_RITAColumn), Me.dt740_020.R12_RITAColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property R12_AddReg() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.R12_AddRegColumn), Me.dt740_020.R12_AddRegColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(Me.dt740_020.R12_AddRegColumn), value, Me.dt740_020.R12_AddRegColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R12_AddReg(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.R12_AddRegColumn), Me.dt740_020.R12_AddRegColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property R12_Acc() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.R12_AccColumn), Me.dt740_020.R12_AccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(Me.dt740_020.R12_AccColumn), value, Me.dt740_020.R12_AccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R12_Acc(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.R12_AccColumn), Me.dt740_020.R12_AccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property R12_SaldoAddCom() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.R12_SaldoAddComColumn), Me.dt740_020.R12_SaldoAddComColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(Me.dt740_020.R12_SaldoAddComColumn), value, Me.dt740_020.R12_SaldoAddComColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R12_SaldoAddCom(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.R12_SaldoAddComColumn), Me.dt740_020.R12_SaldoAddComColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property R12_AccCor() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.R12_AccCorColumn), Me.dt740_020.R12_AccCorColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(Me.dt740_020.R12_AccCorColumn), value, Me.dt740_020.R12_AccCorColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R12_AccCor(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.R12_AccCorColumn), Me.dt740_020.R12_AccCorColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property R12_CodTra390() As Int16
            Get
                Return Me.GetFieldShort(Me(Me.dt740_020.R12_CodTra390Column), Me.dt740_020.R12_CodTra390Column.ColumnName)
            End Get
            Set(ByVal value As Int16)
                If Not "0|1|2".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R12_CodTra390 della tabella 740_020", value.ToString))
                Else
                    Me.SetField(Me(Me.dt740_020.R12_CodTra390Column), value, Me.dt740_020.R12_CodTra390Column.ColumnName)
                End If
            End Set
        End Property

        Public Property R12_Tra391() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.R12_Tra391Column), Me.dt740_020.R12_Tra391Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(Me.dt740_020.R12_Tra391Column), value, Me.dt740_020.R12_Tra391Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R12_Tra391(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.R12_Tra391Column), Me.dt740_020.R12_Tra391Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property R12_QuoReddEse() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.R12_QuoReddEseColumn), Me.dt740_020.R12_QuoReddEseColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(Me.dt740_020.R12_QuoReddEseColumn), value, Me.dt740_020.R12_QuoReddEseColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R12_QuoReddEse(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.R12_QuoReddEseColumn), Me.dt740_020.R12_QuoReddEseColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property R12_Ese463() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.R12_Ese463Column), Me.dt740_020.R12_Ese463Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(Me.dt740_020.R12_Ese463Column), value, Me.dt740_020.R12_Ese463Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R12_Ese463(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.R12_Ese463Column), Me.dt740_020.R12_Ese463Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property R12_RedLav721() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.R12_RedLav721Column), Me.dt740_020.R12_RedLav721Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(Me.dt740_020.R12_RedLav721Column), value, Me.dt740_020.R12_RedLav721Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R12_RedLav721(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.R12_RedLav721Column), Me.dt740_020.R12_RedLav721Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property R12_Bonus723() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.R12_Bonus723Column), Me.dt740_020.R12_Bonus723Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(Me.dt740_020.R12_Bonus723Column), value, Me.dt740_020.R12_Bonus723Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R12_Bonus723(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.R12_Bonus723Column), Me.dt740_020.R12_Bonus723Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property R12_GGBonus726() As Int16
            Get
                Return Me.GetFieldShort(Me(Me.dt740_020.R12_GGBonus726Column), Me.dt740_020.R12_GGBonus726Column.ColumnName)
            End Get
            Set(ByVal value As Int16)
                Me.SetField(Me(Me.dt740_020.R12_GGBonus726Column), value, Me.dt740_020.R12_GGBonus726Column.ColumnName)
            End Set
        End Property

        Public Property R12_DaCU() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_020.R12_DaCUColumn), Me.dt740_020.R12_DaCUColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt740_020.R12_DaCUColumn), value, Me.dt740_020.R12_DaCUColumn.ColumnName)
            End Set
        End Property

        Public Property C5_DiCui() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.C5_DiCuiColumn), Me.dt740_020.C5_DiCuiColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(Me.dt740_020.C5_DiCuiColumn), value, Me.dt740_020.C5_DiCuiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C5_DiCui(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.C5_DiCuiColumn), Me.dt740_020.C5_DiCuiColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
