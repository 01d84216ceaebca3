Partial Public Class ds740_620
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_620Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property R8_ReddEsteri() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_620.R8_ReddEsteriColumn), Me.dt740_620.R8_ReddEsteriColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                
                Select Case "0|1|2|3|5|6".Contains(value.ToString())
                    Case False
                        MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R8_ReddEsteri della tabella 740_620", value.ToString))
                    Case Else
                        Me.SetField(Me(Me.dt740_620.R8_ReddEsteriColumn), value, Me.dt740_620.R8_ReddEsteriColumn.ColumnName)
                End Select
            End Set
        End Property
        
        Public Property R8_Riten() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R8_RitenColumn), Me.dt740_620.R8_RitenColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_620.R8_RitenColumn), value, Me.dt740_620.R8_RitenColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R8_Riten(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R8_RitenColumn), Me.dt740_620.R8_RitenColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property R8_RITA() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R8_RITAColumn), Me.dt740_620.R8_RITAColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_620.R8_RITAColumn), value, Me.dt740_620.R8_RITAColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R8_RITA(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R8_RITAColumn), Me.dt740_620.R8_RITAColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property R8_AddReg() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R8_AddRegColumn), Me.dt740_620.R8_AddRegColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_620.R8_AddRegColumn), value, Me.dt740_620.R8_AddRegColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R8_AddReg(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R8_AddRegColumn), Me.dt740_620.R8_AddRegColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property R8_Acc() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R8_AccColumn), Me.dt740_620.R8_AccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_620.R8_AccColumn), value, Me.dt740_620.R8_AccColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R8_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R8_AccColumn), Me.dt740_620.R8_AccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property R8_SaldoAddCom() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R8_SaldoAddComColumn), Me.dt740_620.R8_SaldoAddComColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_620.R8_SaldoAddComColumn), value, Me.dt740_620.R8_SaldoAddComColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R8_SaldoAddCom(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R8_SaldoAddComColumn), Me.dt740_620.R8_SaldoAddComColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property R8_AccCor() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R8_AccCorColumn), Me.dt740_620.R8_AccCorColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_620.R8_AccCorColumn), value, Me.dt740_620.R8_AccCorColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R8_AccCor(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R8_AccCorColumn), Me.dt740_620.R8_AccCorColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property R8_CodTra390() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_620.R8_CodTra390Column), Me.dt740_620.R8_CodTra390Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dt740_620.R8_CodTra390Column), value, Me.dt740_620.R8_CodTra390Column.ColumnName)
            End Set
        End Property
        
        Public Property R8_Tra391() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R8_Tra391Column), Me.dt740_620.R8_Tra391Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_620.R8_Tra391Column), value, Me.dt740_620.R8_Tra391Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R8_Tra391(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R8_Tra391Column), Me.dt740_620.R8_Tra391Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property R8_QuoReddEse() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R8_QuoReddEseColumn), Me.dt740_620.R8_QuoReddEseColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_620.R8_QuoReddEseColumn), value, Me.dt740_620.R8_QuoReddEseColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R8_QuoReddEse(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R8_QuoReddEseColumn), Me.dt740_620.R8_QuoReddEseColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property R8_Ese463() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R8_Ese463Column), Me.dt740_620.R8_Ese463Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_620.R8_Ese463Column), value, Me.dt740_620.R8_Ese463Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R8_Ese463(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R8_Ese463Column), Me.dt740_620.R8_Ese463Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property R8_RedLav721() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R8_RedLav721Column), Me.dt740_620.R8_RedLav721Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_620.R8_RedLav721Column), value, Me.dt740_620.R8_RedLav721Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R8_RedLav721(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R8_RedLav721Column), Me.dt740_620.R8_RedLav721Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property R8_Bonus723() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R8_Bonus723Column), Me.dt740_620.R8_Bonus723Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_620.R8_Bonus723Column), value, Me.dt740_620.R8_Bonus723Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R8_Bonus723(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R8_Bonus723Column), Me.dt740_620.R8_Bonus723Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property R8_GGBonus726() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_620.R8_GGBonus726Column), Me.dt740_620.R8_GGBonus726Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dt740_620.R8_GGBonus726Column), value, Me.dt740_620.R8_GGBonus726Column.ColumnName)
            End Set
        End Property
        
        Public Property R8_DaCU() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_620.R8_DaCUColumn), Me.dt740_620.R8_DaCUColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt740_620.R8_DaCUColumn), value, Me.dt740_620.R8_DaCUColumn.ColumnName)
            End Set
        End Property
        
        Public Property R9_CodPen() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_620.R9_CodPenColumn), Me.dt740_620.R9_CodPenColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                
                Select Case "0|1|2|3|4|7|8|9".Contains(value.ToString())
                    Case False
                        MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R9_CodPen della tabella 740_620", value.ToString))
                    Case Else
                        Me.SetField(Me(Me.dt740_620.R9_CodPenColumn), value, Me.dt740_620.R9_CodPenColumn.ColumnName)
                End Select
            End Set
        End Property
        
        Public Property R9_TfrAssente() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_620.R9_TfrAssenteColumn), Me.dt740_620.R9_TfrAssenteColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                
                Select Case "0|1|2".Contains(value.ToString())
                    Case False
                        MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R9_TfrAssente della tabella 740_620", value.ToString))
                    Case Else
                        Me.SetField(Me(Me.dt740_620.R9_TfrAssenteColumn), value, Me.dt740_620.R9_TfrAssenteColumn.ColumnName)
                End Select
            End Set
        End Property
        
        Public Property R9_AzzGG() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_620.R9_AzzGGColumn), Me.dt740_620.R9_AzzGGColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt740_620.R9_AzzGGColumn), value, Me.dt740_620.R9_AzzGGColumn.ColumnName)
            End Set
        End Property
        
        Public Property R9_GGTot() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_620.R9_GGTotColumn), Me.dt740_620.R9_GGTotColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dt740_620.R9_GGTotColumn), value, Me.dt740_620.R9_GGTotColumn.ColumnName)
            End Set
        End Property
        
        Public Property R9_Redd() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R9_ReddColumn), Me.dt740_620.R9_ReddColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_620.R9_ReddColumn), value, Me.dt740_620.R9_ReddColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R9_Redd(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R9_ReddColumn), Me.dt740_620.R9_ReddColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property R9_ReddEsteri() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_620.R9_ReddEsteriColumn), Me.dt740_620.R9_ReddEsteriColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                
                Select Case "0|1|2|3|5|6".Contains(value.ToString())
                    Case False
                        MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R9_ReddEsteri della tabella 740_620", value.ToString))
                    Case Else
                        Me.SetField(Me(Me.dt740_620.R9_ReddEsteriColumn), value, Me.dt740_620.R9_ReddEsteriColumn.ColumnName)
                End Select
            End Set
        End Property
        
        Public Property R9_Riten() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R9_RitenColumn), Me.dt740_620.R9_RitenColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_620.R9_RitenColumn), value, Me.dt740_620.R9_RitenColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R9_Riten(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R9_RitenColumn), Me.dt740_620.R9_RitenColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property R9_RITA() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R9_RITAColumn), Me.dt740_620.R9_RITAColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_620.R9_RITAColumn), value, Me.dt740_620.R9_RITAColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R9_RITA(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R9_RITAColumn), Me.dt740_620.R9_RITAColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property R9_AddReg() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R9_AddRegColumn), Me.dt740_620.R9_AddRegColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_620.R9_AddRegColumn), value, Me.dt740_620.R9_AddRegColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R9_AddReg(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R9_AddRegColumn), Me.dt740_620.R9_AddRegColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property R9_Acc() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R9_AccColumn), Me.dt740_620.R9_AccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_620.R9_AccColumn), value, Me.dt740_620.R9_AccColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R9_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R9_AccColumn), Me.dt740_620.R9_AccColumn.ColumnName, bolNegative)
            End Get
        End Property
    End Class
    
End Class
