Imports Bridator.Framework.Base.Serv_DefBase
Partial Public Class ds740_020
    Inherits DataSetBase
    
    Partial Public Class _740_020Row
        Inherits DataRowBase
        
        Public Property R21_TfrAssente() As Int16
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_020.R21_TfrAssenteColumn), Me.dt740_020.R21_TfrAssenteColumn.ColumnName)
            End Get
            Set
                'Valris su enum
                If Not "0|1|2".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna {1} della tabella {2}",
                                         Value.ToString, "R21_TfrAssente", "740_020"))
                    Exit Property
                End If
                Me.SetField(Me(Me.dt740_020.R21_TfrAssenteColumn), Value, Me.dt740_020.R21_TfrAssenteColumn.ColumnName)
            End Set
        End Property
        
        Public Property R21_AzzGG() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_020.R21_AzzGGColumn), Me.dt740_020.R21_AzzGGColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_020.R21_AzzGGColumn), Value, Me.dt740_020.R21_AzzGGColumn.ColumnName)
            End Set
        End Property
        
        Public Property R21_GGTot() As Int16
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_020.R21_GGTotColumn), Me.dt740_020.R21_GGTotColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_020.R21_GGTotColumn), Value, Me.dt740_020.R21_GGTotColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads Property R21_Redd() As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_020.R21_ReddColumn), Me.dt740_020.R21_ReddColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_020.R21_ReddColumn), Value, Me.dt740_020.R21_ReddColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property R21_Redd(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_020.R21_ReddColumn), Me.dt740_020.R21_ReddColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property R21_ReddEsteri() As Int16
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_020.R21_ReddEsteriColumn), Me.dt740_020.R21_ReddEsteriColumn.ColumnName)
            End Get
            Set
                'Valris su enum
                If Not "0|1|2|3|5|6".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna {1} della tabella {2}",
                                         Value.ToString, "R21_ReddEsteri", "740_020"))
                    Exit Property
                End If
                Me.SetField(Me(Me.dt740_020.R21_ReddEsteriColumn), Value, Me.dt740_020.R21_ReddEsteriColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads Property R21_Riten() As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_020.R21_RitenColumn), Me.dt740_020.R21_RitenColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_020.R21_RitenColumn), Value, Me.dt740_020.R21_RitenColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property R21_Riten(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_020.R21_RitenColumn), Me.dt740_020.R21_RitenColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property R21_RITA() As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_020.R21_RITAColumn), Me.dt740_020.R21_RITAColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_020.R21_RITAColumn), Value, Me.dt740_020.R21_RITAColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property R21_RITA(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_020.R21_RITAColumn), Me.dt740_020.R21_RITAColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property R21_AddReg() As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_020.R21_AddRegColumn), Me.dt740_020.R21_AddRegColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_020.R21_AddRegColumn), Value, Me.dt740_020.R21_AddRegColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property R21_AddReg(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_020.R21_AddRegColumn), Me.dt740_020.R21_AddRegColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property R21_Acc() As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_020.R21_AccColumn), Me.dt740_020.R21_AccColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_020.R21_AccColumn), Value, Me.dt740_020.R21_AccColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property R21_Acc(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_020.R21_AccColumn), Me.dt740_020.R21_AccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property R21_SaldoAddCom() As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_020.R21_SaldoAddComColumn), Me.dt740_020.R21_SaldoAddComColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_020.R21_SaldoAddComColumn), Value, Me.dt740_020.R21_SaldoAddComColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property R21_SaldoAddCom(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_020.R21_SaldoAddComColumn), Me.dt740_020.R21_SaldoAddComColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property R21_AccCor() As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_020.R21_AccCorColumn), Me.dt740_020.R21_AccCorColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_020.R21_AccCorColumn), Value, Me.dt740_020.R21_AccCorColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property R21_AccCor(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_020.R21_AccCorColumn), Me.dt740_020.R21_AccCorColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property R21_CodTra390() As Int16
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_020.R21_CodTra390Column), Me.dt740_020.R21_CodTra390Column.ColumnName)
            End Get
            Set
                'Valris su enum
                If Not "0|1|2".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna {1} della tabella {2}",
                                         Value.ToString, "R21_CodTra390", "740_020"))
                    Exit Property
                End If
                Me.SetField(Me(Me.dt740_020.R21_CodTra390Column), Value, Me.dt740_020.R21_CodTra390Column.ColumnName)
            End Set
        End Property
        
        Public Overloads Property R21_Tra391() As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_020.R21_Tra391Column), Me.dt740_020.R21_Tra391Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_020.R21_Tra391Column), Value, Me.dt740_020.R21_Tra391Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property R21_Tra391(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_020.R21_Tra391Column), Me.dt740_020.R21_Tra391Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property R21_QuoReddEse() As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_020.R21_QuoReddEseColumn), Me.dt740_020.R21_QuoReddEseColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_020.R21_QuoReddEseColumn), Value, Me.dt740_020.R21_QuoReddEseColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property R21_QuoReddEse(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_020.R21_QuoReddEseColumn), Me.dt740_020.R21_QuoReddEseColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property R21_Ese463() As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_020.R21_Ese463Column), Me.dt740_020.R21_Ese463Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_020.R21_Ese463Column), Value, Me.dt740_020.R21_Ese463Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property R21_Ese463(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_020.R21_Ese463Column), Me.dt740_020.R21_Ese463Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property R21_RedLav721() As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_020.R21_RedLav721Column), Me.dt740_020.R21_RedLav721Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_020.R21_RedLav721Column), Value, Me.dt740_020.R21_RedLav721Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property R21_RedLav721(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_020.R21_RedLav721Column), Me.dt740_020.R21_RedLav721Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property R21_Bonus723() As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_020.R21_Bonus723Column), Me.dt740_020.R21_Bonus723Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_020.R21_Bonus723Column), Value, Me.dt740_020.R21_Bonus723Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property R21_Bonus723(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_020.R21_Bonus723Column), Me.dt740_020.R21_Bonus723Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property R21_GGBonus726() As Int16
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_020.R21_GGBonus726Column), Me.dt740_020.R21_GGBonus726Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_020.R21_GGBonus726Column), Value, Me.dt740_020.R21_GGBonus726Column.ColumnName)
            End Set
        End Property
        
        Public Property R21_DaCU() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_020.R21_DaCUColumn), Me.dt740_020.R21_DaCUColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_020.R21_DaCUColumn), Value, Me.dt740_020.R21_DaCUColumn.ColumnName)
            End Set
        End Property
        
        Public Property R22_CodPen() As Int16
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_020.R22_CodPenColumn), Me.dt740_020.R22_CodPenColumn.ColumnName)
            End Get
            Set
                'Valris su enum
                If Not "0|1|2|3|4|7|8|9".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna {1} della tabella {2}",
                                         Value.ToString, "R22_CodPen", "740_020"))
                    Exit Property
                End If
                Me.SetField(Me(Me.dt740_020.R22_CodPenColumn), Value, Me.dt740_020.R22_CodPenColumn.ColumnName)
            End Set
        End Property
        
        Public Property R22_TfrAssente() As Int16
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_020.R22_TfrAssenteColumn), Me.dt740_020.R22_TfrAssenteColumn.ColumnName)
            End Get
            Set
                'Valris su enum
                If Not "0|1|2".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna {1} della tabella {2}",
                                         Value.ToString, "R22_TfrAssente", "740_020"))
                    Exit Property
                End If
                Me.SetField(Me(Me.dt740_020.R22_TfrAssenteColumn), Value, Me.dt740_020.R22_TfrAssenteColumn.ColumnName)
            End Set
        End Property
        
        Public Property R22_AzzGG() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_020.R22_AzzGGColumn), Me.dt740_020.R22_AzzGGColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_020.R22_AzzGGColumn), Value, Me.dt740_020.R22_AzzGGColumn.ColumnName)
            End Set
        End Property
        
        Public Property R22_GGTot() As Int16
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_020.R22_GGTotColumn), Me.dt740_020.R22_GGTotColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_020.R22_GGTotColumn), Value, Me.dt740_020.R22_GGTotColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads Property R22_Redd() As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_020.R22_ReddColumn), Me.dt740_020.R22_ReddColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_020.R22_ReddColumn), Value, Me.dt740_020.R22_ReddColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property R22_Redd(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_020.R22_ReddColumn), Me.dt740_020.R22_ReddColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property R22_ReddEsteri() As Int16
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_020.R22_ReddEsteriColumn), Me.dt740_020.R22_ReddEsteriColumn.ColumnName)
            End Get
            Set
                'Valris su enum
                If Not "0|1|2|3|5|6".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna {1} della tabella {2}",
                                         Value.ToString, "R22_ReddEsteri", "740_020"))
                    Exit Property
                End If
                Me.SetField(Me(Me.dt740_020.R22_ReddEsteriColumn), Value, Me.dt740_020.R22_ReddEsteriColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads Property R22_Riten() As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_020.R22_RitenColumn), Me.dt740_020.R22_RitenColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_020.R22_RitenColumn), Value, Me.dt740_020.R22_RitenColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
