Partial Public Class ds740_620
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_620Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property R5_QuoReddEse() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R5_QuoReddEseColumn), Me.dt740_620.R5_QuoReddEseColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_620.R5_QuoReddEseColumn), value, Me.dt740_620.R5_QuoReddEseColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R5_QuoReddEse(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R5_QuoReddEseColumn), Me.dt740_620.R5_QuoReddEseColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property R5_Ese463() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R5_Ese463Column), Me.dt740_620.R5_Ese463Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_620.R5_Ese463Column), value, Me.dt740_620.R5_Ese463Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R5_Ese463(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R5_Ese463Column), Me.dt740_620.R5_Ese463Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property R5_RedLav721() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R5_RedLav721Column), Me.dt740_620.R5_RedLav721Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_620.R5_RedLav721Column), value, Me.dt740_620.R5_RedLav721Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R5_RedLav721(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R5_RedLav721Column), Me.dt740_620.R5_RedLav721Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property R5_Bonus723() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R5_Bonus723Column), Me.dt740_620.R5_Bonus723Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_620.R5_Bonus723Column), value, Me.dt740_620.R5_Bonus723Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R5_Bonus723(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R5_Bonus723Column), Me.dt740_620.R5_Bonus723Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property R5_GGBonus726() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_620.R5_GGBonus726Column), Me.dt740_620.R5_GGBonus726Column.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dt740_620.R5_GGBonus726Column), value, Me.dt740_620.R5_GGBonus726Column.ColumnName)
            End Set
        End Property
        
        Public Property R5_DaCU() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_620.R5_DaCUColumn), Me.dt740_620.R5_DaCUColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_620.R5_DaCUColumn), value, Me.dt740_620.R5_DaCUColumn.ColumnName)
            End Set
        End Property
        
        Public Property R6_CodPen() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_620.R6_CodPenColumn), Me.dt740_620.R6_CodPenColumn.ColumnName)
            End Get
            Set
                If Not ("0|1|2|3|4|7|8|9".Contains(value.ToString()) = True) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R6_CodPen della tabella 740_620", value.ToString()))
                    Return
                End If
                Me.SetField(Of Short)(Me(Me.dt740_620.R6_CodPenColumn), value, Me.dt740_620.R6_CodPenColumn.ColumnName)
            End Set
        End Property
        
        Public Property R6_TfrAssente() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_620.R6_TfrAssenteColumn), Me.dt740_620.R6_TfrAssenteColumn.ColumnName)
            End Get
            Set
                If Not ("0|1|2".Contains(value.ToString()) = True) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R6_TfrAssente della tabella 740_620", value.ToString()))
                    Return
                End If
                Me.SetField(Of Short)(Me(Me.dt740_620.R6_TfrAssenteColumn), value, Me.dt740_620.R6_TfrAssenteColumn.ColumnName)
            End Set
        End Property
        
        Public Property R6_AzzGG() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_620.R6_AzzGGColumn), Me.dt740_620.R6_AzzGGColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_620.R6_AzzGGColumn), value, Me.dt740_620.R6_AzzGGColumn.ColumnName)
            End Set
        End Property
        
        Public Property R6_GGTot() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_620.R6_GGTotColumn), Me.dt740_620.R6_GGTotColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dt740_620.R6_GGTotColumn), value, Me.dt740_620.R6_GGTotColumn.ColumnName)
            End Set
        End Property
        
        Public Property R6_Redd() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R6_ReddColumn), Me.dt740_620.R6_ReddColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_620.R6_ReddColumn), value, Me.dt740_620.R6_ReddColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R6_Redd(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R6_ReddColumn), Me.dt740_620.R6_ReddColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property R6_ReddEsteri() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_620.R6_ReddEsteriColumn), Me.dt740_620.R6_ReddEsteriColumn.ColumnName)
            End Get
            Set
                If Not ("0|1|2|3|5|6".Contains(value.ToString()) = True) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R6_ReddEsteri della tabella 740_620", value.ToString()))
                    Return
                End If
                Me.SetField(Of Short)(Me(Me.dt740_620.R6_ReddEsteriColumn), value, Me.dt740_620.R6_ReddEsteriColumn.ColumnName)
            End Set
        End Property
        
        Public Property R6_Riten() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R6_RitenColumn), Me.dt740_620.R6_RitenColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_620.R6_RitenColumn), value, Me.dt740_620.R6_RitenColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R6_Riten(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R6_RitenColumn), Me.dt740_620.R6_RitenColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property R6_RITA() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R6_RITAColumn), Me.dt740_620.R6_RITAColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_620.R6_RITAColumn), value, Me.dt740_620.R6_RITAColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R6_RITA(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R6_RITAColumn), Me.dt740_620.R6_RITAColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property R6_AddReg() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R6_AddRegColumn), Me.dt740_620.R6_AddRegColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_620.R6_AddRegColumn), value, Me.dt740_620.R6_AddRegColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R6_AddReg(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R6_AddRegColumn), Me.dt740_620.R6_AddRegColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property R6_Acc() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R6_AccColumn), Me.dt740_620.R6_AccColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_620.R6_AccColumn), value, Me.dt740_620.R6_AccColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R6_Acc(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R6_AccColumn), Me.dt740_620.R6_AccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property R6_SaldoAddCom() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R6_SaldoAddComColumn), Me.dt740_620.R6_SaldoAddComColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_620.R6_SaldoAddComColumn), value, Me.dt740_620.R6_SaldoAddComColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R6_SaldoAddCom(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R6_SaldoAddComColumn), Me.dt740_620.R6_SaldoAddComColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property R6_AccCor() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R6_AccCorColumn), Me.dt740_620.R6_AccCorColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_620.R6_AccCorColumn), value, Me.dt740_620.R6_AccCorColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R6_AccCor(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R6_AccCorColumn), Me.dt740_620.R6_AccCorColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property R6_CodTra390() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_620.R6_CodTra390Column), Me.dt740_620.R6_CodTra390Column.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dt740_620.R6_CodTra390Column), value, Me.dt740_620.R6_CodTra390Column.ColumnName)
            End Set
        End Property
        
        Public Property R6_Tra391() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R6_Tra391Column), Me.dt740_620.R6_Tra391Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_620.R6_Tra391Column), value, Me.dt740_620.R6_Tra391Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R6_Tra391(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R6_Tra391Column), Me.dt740_620.R6_Tra391Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property R6_QuoReddEse() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R6_QuoReddEseColumn), Me.dt740_620.R6_QuoReddEseColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_620.R6_QuoReddEseColumn), value, Me.dt740_620.R6_QuoReddEseColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R6_QuoReddEse(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R6_QuoReddEseColumn), Me.dt740_620.R6_QuoReddEseColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property R6_Ese463() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R6_Ese463Column), Me.dt740_620.R6_Ese463Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_620.R6_Ese463Column), value, Me.dt740_620.R6_Ese463Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R6_Ese463(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R6_Ese463Column), Me.dt740_620.R6_Ese463Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property R6_RedLav721() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R6_RedLav721Column), Me.dt740_620.R6_RedLav721Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_620.R6_RedLav721Column), value, Me.dt740_620.R6_RedLav721Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R6_RedLav721(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R6_RedLav721Column), Me.dt740_620.R6_RedLav721Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property R6_Bonus723() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R6_Bonus723Column), Me.dt740_620.R6_Bonus723Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_620.R6_Bonus723Column), value, Me.dt740_620.R6_Bonus723Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R6_Bonus723(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R6_Bonus723Column), Me.dt740_620.R6_Bonus723Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property R6_GGBonus726() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_620.R6_GGBonus726Column), Me.dt740_620.R6_GGBonus726Column.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dt740_620.R6_GGBonus726Column), value, Me.dt740_620.R6_GGBonus726Column.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
