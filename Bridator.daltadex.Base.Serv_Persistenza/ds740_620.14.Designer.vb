Option Strict Off
Option Explicit On

Partial Public Class ds740_620
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _740_620Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Public Property R27_AccCor() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R27_AccCorColumn), Me.dt740_620.R27_AccCorColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dt740_620.R27_AccCorColumn), value, Me.dt740_620.R27_AccCorColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R27_AccCor(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R27_AccCorColumn), dt740_620.R27_AccCorColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property R27_CodTra390() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_620.R27_CodTra390Column), Me.dt740_620.R27_CodTra390Column.ColumnName)
            End Get
            Set(value As Short)
                Me.SetField(Me(Me.dt740_620.R27_CodTra390Column), value, Me.dt740_620.R27_CodTra390Column.ColumnName)
            End Set
        End Property

        Public Property R27_Tra391() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R27_Tra391Column), Me.dt740_620.R27_Tra391Column.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dt740_620.R27_Tra391Column), value, Me.dt740_620.R27_Tra391Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R27_Tra391(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R27_Tra391Column), dt740_620.R27_Tra391Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property R27_QuoReddEse() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R27_QuoReddEseColumn), Me.dt740_620.R27_QuoReddEseColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dt740_620.R27_QuoReddEseColumn), value, Me.dt740_620.R27_QuoReddEseColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R27_QuoReddEse(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R27_QuoReddEseColumn), dt740_620.R27_QuoReddEseColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property R27_Ese463() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R27_Ese463Column), Me.dt740_620.R27_Ese463Column.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dt740_620.R27_Ese463Column), value, Me.dt740_620.R27_Ese463Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R27_Ese463(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R27_Ese463Column), dt740_620.R27_Ese463Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property R27_RedLav721() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R27_RedLav721Column), Me.dt740_620.R27_RedLav721Column.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dt740_620.R27_RedLav721Column), value, Me.dt740_620.R27_RedLav721Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R27_RedLav721(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R27_RedLav721Column), dt740_620.R27_RedLav721Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property R27_Bonus723() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R27_Bonus723Column), Me.dt740_620.R27_Bonus723Column.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dt740_620.R27_Bonus723Column), value, Me.dt740_620.R27_Bonus723Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R27_Bonus723(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R27_Bonus723Column), dt740_620.R27_Bonus723Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property R27_GGBonus726() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_620.R27_GGBonus726Column), Me.dt740_620.R27_GGBonus726Column.ColumnName)
            End Get
            Set(value As Short)
                Me.SetField(Me(Me.dt740_620.R27_GGBonus726Column), value, Me.dt740_620.R27_GGBonus726Column.ColumnName)
            End Set
        End Property

        Public Property R27_DaCU() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_620.R27_DaCUColumn), Me.dt740_620.R27_DaCUColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(Me.dt740_620.R27_DaCUColumn), value, Me.dt740_620.R27_DaCUColumn.ColumnName)
            End Set
        End Property
        
        Public Property R28_CodPen() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_620.R28_CodPenColumn), Me.dt740_620.R28_CodPenColumn.ColumnName)
            End Get
            Set(value As Short)
                If "0|1|2|3|4|7|8|9".Contains(value.ToString) Then
                    Me.SetField(Me(Me.dt740_620.R28_CodPenColumn), value, Me.dt740_620.R28_CodPenColumn.ColumnName)
                Else
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R28_CodPen della tabella 740_620", value.ToString))
                End If
            End Set
        End Property
        
        Public Property R28_TfrAssente() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_620.R28_TfrAssenteColumn), Me.dt740_620.R28_TfrAssenteColumn.ColumnName)
            End Get
            Set(value As Short)
                If "0|1|2".Contains(value.ToString) Then
                    Me.SetField(Me(Me.dt740_620.R28_TfrAssenteColumn), value, Me.dt740_620.R28_TfrAssenteColumn.ColumnName)
                Else
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R28_TfrAssente della tabella 740_620", value.ToString))
                End If
            End Set
        End Property
        
        Public Property R28_AzzGG() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_620.R28_AzzGGColumn), Me.dt740_620.R28_AzzGGColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(Me.dt740_620.R28_AzzGGColumn), value, Me.dt740_620.R28_AzzGGColumn.ColumnName)
            End Set
        End Property
        
        Public Property R28_GGTot() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_620.R28_GGTotColumn), Me.dt740_620.R28_GGTotColumn.ColumnName)
            End Get
            Set(value As Short)
                Me.SetField(Me(Me.dt740_620.R28_GGTotColumn), value, Me.dt740_620.R28_GGTotColumn.ColumnName)
            End Set
        End Property
        
        Public Property R28_Redd() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R28_ReddColumn), Me.dt740_620.R28_ReddColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dt740_620.R28_ReddColumn), value, Me.dt740_620.R28_ReddColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R28_Redd(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R28_ReddColumn), dt740_620.R28_ReddColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property R28_ReddEsteri() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_620.R28_ReddEsteriColumn), Me.dt740_620.R28_ReddEsteriColumn.ColumnName)
            End Get
            Set(value As Short)
                If "0|1|2|3|5|6".Contains(value.ToString) Then
                    Me.SetField(Me(Me.dt740_620.R28_ReddEsteriColumn), value, Me.dt740_620.R28_ReddEsteriColumn.ColumnName)
                Else
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R28_ReddEsteri della tabella 740_620", value.ToString))
                End If
            End Set
        End Property
        
        Public Property R28_Riten() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R28_RitenColumn), Me.dt740_620.R28_RitenColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dt740_620.R28_RitenColumn), value, Me.dt740_620.R28_RitenColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R28_Riten(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R28_RitenColumn), dt740_620.R28_RitenColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property R28_RITA() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R28_RITAColumn), Me.dt740_620.R28_RITAColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dt740_620.R28_RITAColumn), value, Me.dt740_620.R28_RITAColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R28_RITA(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R28_RITAColumn), dt740_620.R28_RITAColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property R28_AddReg() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R28_AddRegColumn), Me.dt740_620.R28_AddRegColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dt740_620.R28_AddRegColumn), value, Me.dt740_620.R28_AddRegColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R28_AddReg(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R28_AddRegColumn), dt740_620.R28_AddRegColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property R28_Acc() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R28_AccColumn), Me.dt740_620.R28_AccColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dt740_620.R28_AccColumn), value, Me.dt740_620.R28_AccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R28_Acc(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R28_AccColumn), dt740_620.R28_AccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property R28_SaldoAddCom() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R28_SaldoAddComColumn), Me.dt740_620.R28_SaldoAddComColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dt740_620.R28_SaldoAddComColumn), value, Me.dt740_620.R28_SaldoAddComColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R28_SaldoAddCom(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R28_SaldoAddComColumn), dt740_620.R28_SaldoAddComColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property R28_AccCor() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R28_AccCorColumn), Me.dt740_620.R28_AccCorColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dt740_620.R28_AccCorColumn), value, Me.dt740_620.R28_AccCorColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R28_AccCor(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R28_AccCorColumn), dt740_620.R28_AccCorColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property R28_CodTra390() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_620.R28_CodTra390Column), Me.dt740_620.R28_CodTra390Column.ColumnName)
            End Get
            Set(value As Short)
                Me.SetField(Me(Me.dt740_620.R28_CodTra390Column), value, Me.dt740_620.R28_CodTra390Column.ColumnName)
            End Set
        End Property

        Public Property R28_Tra391() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R28_Tra391Column), Me.dt740_620.R28_Tra391Column.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dt740_620.R28_Tra391Column), value, Me.dt740_620.R28_Tra391Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R28_Tra391(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R28_Tra391Column), dt740_620.R28_Tra391Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property R28_QuoReddEse() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R28_QuoReddEseColumn), Me.dt740_620.R28_QuoReddEseColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dt740_620.R28_QuoReddEseColumn), value, Me.dt740_620.R28_QuoReddEseColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R28_QuoReddEse(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R28_QuoReddEseColumn), dt740_620.R28_QuoReddEseColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property R28_Ese463() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R28_Ese463Column), Me.dt740_620.R28_Ese463Column.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dt740_620.R28_Ese463Column), value, Me.dt740_620.R28_Ese463Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R28_Ese463(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R28_Ese463Column), dt740_620.R28_Ese463Column.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class
