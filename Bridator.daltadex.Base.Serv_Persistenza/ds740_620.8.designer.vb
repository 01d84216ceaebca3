Partial Public Class ds740_620
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_620Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property ChiavePadre() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_620.ChiavePadreColumn), Me.dt740_620.ChiavePadreColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_620.ChiavePadreColumn), value, Me.dt740_620.ChiavePadreColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiaveCustom() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_620.ChiaveCustomColumn), Me.dt740_620.ChiaveCustomColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_620.ChiaveCustomColumn), value, Me.dt740_620.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        
        Public Property Provenienza() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_620.ProvenienzaColumn), Me.dt740_620.ProvenienzaColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dt740_620.ProvenienzaColumn), value, Me.dt740_620.ProvenienzaColumn.ColumnName)
            End Set
        End Property
        
        Public Property Provenienza2() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_620.Provenienza2Column), Me.dt740_620.Provenienza2Column.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dt740_620.Provenienza2Column), value, Me.dt740_620.Provenienza2Column.ColumnName)
            End Set
        End Property
        
        Public Property ForzaQuadro() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_620.ForzaQuadroColumn), Me.dt740_620.ForzaQuadroColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_620.ForzaQuadroColumn), value, Me.dt740_620.ForzaQuadroColumn.ColumnName)
            End Set
        End Property
        
        Public Property DatiModCU() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_620.DatiModCUColumn), Me.dt740_620.DatiModCUColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dt740_620.DatiModCUColumn), value, Me.dt740_620.DatiModCUColumn.ColumnName)
            End Set
        End Property
        
        Public Property Calc_C() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_620.Calc_CColumn), Me.dt740_620.Calc_CColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dt740_620.Calc_CColumn), value, Me.dt740_620.Calc_CColumn.ColumnName)
            End Set
        End Property
        
        Public Property C_RienIT() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_620.C_RienITColumn), Me.dt740_620.C_RienITColumn.ColumnName)
            End Get
            Set
                If "|0|2|4|6|8|9|10|11|12|13|14|15|16|17|".Contains("|" & value.ToString() & "|") = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna C_RienIT della tabella 740_620", value.ToString()))
                Else
                    Me.SetField(Of Short)(Me(Me.dt740_620.C_RienITColumn), value, Me.dt740_620.C_RienITColumn.ColumnName)
                End If
            End Set
        End Property
        
        Public Property C1_CodPen() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_620.C1_CodPenColumn), Me.dt740_620.C1_CodPenColumn.ColumnName)
            End Get
            Set
                If "0|1|2|3|4|7|8|9".Contains(value.ToString()) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna C1_CodPen della tabella 740_620", value.ToString()))
                Else
                    Me.SetField(Of Short)(Me(Me.dt740_620.C1_CodPenColumn), value, Me.dt740_620.C1_CodPenColumn.ColumnName)
                End If
            End Set
        End Property
        
        Public Property C1_TfrAssente() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_620.C1_TfrAssenteColumn), Me.dt740_620.C1_TfrAssenteColumn.ColumnName)
            End Get
            Set
                If "0|1|2".Contains(value.ToString()) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna C1_TfrAssente della tabella 740_620", value.ToString()))
                Else
                    Me.SetField(Of Short)(Me(Me.dt740_620.C1_TfrAssenteColumn), value, Me.dt740_620.C1_TfrAssenteColumn.ColumnName)
                End If
            End Set
        End Property
        
        Public Property C1_AzzGG() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_620.C1_AzzGGColumn), Me.dt740_620.C1_AzzGGColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_620.C1_AzzGGColumn), value, Me.dt740_620.C1_AzzGGColumn.ColumnName)
            End Set
        End Property
        
        Public Property C1_GGTot() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_620.C1_GGTotColumn), Me.dt740_620.C1_GGTotColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dt740_620.C1_GGTotColumn), value, Me.dt740_620.C1_GGTotColumn.ColumnName)
            End Set
        End Property
        
        Public Property C1_Redd() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.C1_ReddColumn), Me.dt740_620.C1_ReddColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_620.C1_ReddColumn), value, Me.dt740_620.C1_ReddColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property C1_Redd(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.C1_ReddColumn), Me.dt740_620.C1_ReddColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property C1_ReddEsteri() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_620.C1_ReddEsteriColumn), Me.dt740_620.C1_ReddEsteriColumn.ColumnName)
            End Get
            Set
                If "0|1|2|3|5|6".Contains(value.ToString()) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna C1_ReddEsteri della tabella 740_620", value.ToString()))
                Else
                    Me.SetField(Of Short)(Me(Me.dt740_620.C1_ReddEsteriColumn), value, Me.dt740_620.C1_ReddEsteriColumn.ColumnName)
                End If
            End Set
        End Property
        
        Public Property C1_Riten() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.C1_RitenColumn), Me.dt740_620.C1_RitenColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_620.C1_RitenColumn), value, Me.dt740_620.C1_RitenColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property C1_Riten(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.C1_RitenColumn), Me.dt740_620.C1_RitenColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property C1_RITA() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.C1_RITAColumn), Me.dt740_620.C1_RITAColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_620.C1_RITAColumn), value, Me.dt740_620.C1_RITAColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property C1_RITA(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.C1_RITAColumn), Me.dt740_620.C1_RITAColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property C1_AddReg() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.C1_AddRegColumn), Me.dt740_620.C1_AddRegColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_620.C1_AddRegColumn), value, Me.dt740_620.C1_AddRegColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property C1_AddReg(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.C1_AddRegColumn), Me.dt740_620.C1_AddRegColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property C1_Acc() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.C1_AccColumn), Me.dt740_620.C1_AccColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_620.C1_AccColumn), value, Me.dt740_620.C1_AccColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property C1_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.C1_AccColumn), Me.dt740_620.C1_AccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property C1_SaldoAddCom() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.C1_SaldoAddComColumn), Me.dt740_620.C1_SaldoAddComColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_620.C1_SaldoAddComColumn), value, Me.dt740_620.C1_SaldoAddComColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property C1_SaldoAddCom(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.C1_SaldoAddComColumn), Me.dt740_620.C1_SaldoAddComColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property C1_AccCor() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.C1_AccCorColumn), Me.dt740_620.C1_AccCorColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_620.C1_AccCorColumn), value, Me.dt740_620.C1_AccCorColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property C1_AccCor(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.C1_AccCorColumn), Me.dt740_620.C1_AccCorColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property C1_CodTra390() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_620.C1_CodTra390Column), Me.dt740_620.C1_CodTra390Column.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dt740_620.C1_CodTra390Column), value, Me.dt740_620.C1_CodTra390Column.ColumnName)
            End Set
        End Property
        
        Public Property C1_Tra391() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.C1_Tra391Column), Me.dt740_620.C1_Tra391Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_620.C1_Tra391Column), value, Me.dt740_620.C1_Tra391Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property C1_Tra391(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.C1_Tra391Column), Me.dt740_620.C1_Tra391Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property C1_QuoReddEse() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.C1_QuoReddEseColumn), Me.dt740_620.C1_QuoReddEseColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_620.C1_QuoReddEseColumn), value, Me.dt740_620.C1_QuoReddEseColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property C1_QuoReddEse(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.C1_QuoReddEseColumn), Me.dt740_620.C1_QuoReddEseColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property C1_Ese463() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.C1_Ese463Column), Me.dt740_620.C1_Ese463Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_620.C1_Ese463Column), value, Me.dt740_620.C1_Ese463Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property C1_Ese463(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.C1_Ese463Column), Me.dt740_620.C1_Ese463Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property C1_RedLav721() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.C1_RedLav721Column), Me.dt740_620.C1_RedLav721Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_620.C1_RedLav721Column), value, Me.dt740_620.C1_RedLav721Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property C1_RedLav721(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.C1_RedLav721Column), Me.dt740_620.C1_RedLav721Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property C1_Bonus723() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.C1_Bonus723Column), Me.dt740_620.C1_Bonus723Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_620.C1_Bonus723Column), value, Me.dt740_620.C1_Bonus723Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property C1_Bonus723(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.C1_Bonus723Column), Me.dt740_620.C1_Bonus723Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property C1_GGBonus726() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_620.C1_GGBonus726Column), Me.dt740_620.C1_GGBonus726Column.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dt740_620.C1_GGBonus726Column), value, Me.dt740_620.C1_GGBonus726Column.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
