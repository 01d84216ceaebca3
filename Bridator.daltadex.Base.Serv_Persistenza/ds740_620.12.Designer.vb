Option Strict Off
Option Explicit On

Partial Public Class ds740_620
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_620Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property C14_Tra391() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.C14_Tra391Column), Me.dt740_620.C14_Tra391Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_620.C14_Tra391Column), value, Me.dt740_620.C14_Tra391Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property C14_Tra391(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.C14_Tra391Column), Me.dt740_620.C14_Tra391Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property C14_Ese463() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.C14_Ese463Column), Me.dt740_620.C14_Ese463Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_620.C14_Ese463Column), value, Me.dt740_620.C14_Ese463Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property C14_Ese463(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.C14_Ese463Column), Me.dt740_620.C14_Ese463Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property C14_RedLav721() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.C14_RedLav721Column), Me.dt740_620.C14_RedLav721Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_620.C14_RedLav721Column), value, Me.dt740_620.C14_RedLav721Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property C14_RedLav721(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.C14_RedLav721Column), Me.dt740_620.C14_RedLav721Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property C14_Bonus723() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.C14_Bonus723Column), Me.dt740_620.C14_Bonus723Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_620.C14_Bonus723Column), value, Me.dt740_620.C14_Bonus723Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property C14_Bonus723(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.C14_Bonus723Column), Me.dt740_620.C14_Bonus723Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property C14_BarRestitBonus() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_620.C14_BarRestitBonusColumn), Me.dt740_620.C14_BarRestitBonusColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_620.C14_BarRestitBonusColumn), value, Me.dt740_620.C14_BarRestitBonusColumn.ColumnName)
            End Set
        End Property
        
        Public Property C14_GGBonus726() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_620.C14_GGBonus726Column), Me.dt740_620.C14_GGBonus726Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_620.C14_GGBonus726Column), value, Me.dt740_620.C14_GGBonus726Column.ColumnName)
            End Set
        End Property
        
        Public Property C15_TassOrd() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.C15_TassOrdColumn), Me.dt740_620.C15_TassOrdColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_620.C15_TassOrdColumn), value, Me.dt740_620.C15_TassOrdColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property C15_TassOrd(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.C15_TassOrdColumn), Me.dt740_620.C15_TassOrdColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property C15_NoTassOrd() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.C15_NoTassOrdColumn), Me.dt740_620.C15_NoTassOrdColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_620.C15_NoTassOrdColumn), value, Me.dt740_620.C15_NoTassOrdColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property C15_NoTassOrd(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.C15_NoTassOrdColumn), Me.dt740_620.C15_NoTassOrdColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property C15_TassSep() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.C15_TassSepColumn), Me.dt740_620.C15_TassSepColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_620.C15_TassSepColumn), value, Me.dt740_620.C15_TassSepColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property C15_TassSep(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.C15_TassSepColumn), Me.dt740_620.C15_TassSepColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property R13_CodPen() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_620.R13_CodPenColumn), Me.dt740_620.R13_CodPenColumn.ColumnName)
            End Get
            Set
                If "0|1|2|3|4|7|8|9".Contains(value.ToString) Then
                    Me.SetField(Me(Me.dt740_620.R13_CodPenColumn), value, Me.dt740_620.R13_CodPenColumn.ColumnName)
                Else
                    MsgBox($"Il valore {value.ToString} non e' un valore ammesso nel combo associato alla colonna R13_CodPen della tabella 740_620")
                End If
            End Set
        End Property
        
        Public Property R13_TfrAssente() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_620.R13_TfrAssenteColumn), Me.dt740_620.R13_TfrAssenteColumn.ColumnName)
            End Get
            Set
                If "0|1|2".Contains(value.ToString) Then
                    Me.SetField(Me(Me.dt740_620.R13_TfrAssenteColumn), value, Me.dt740_620.R13_TfrAssenteColumn.ColumnName)
                Else
                    MsgBox($"Il valore {value.ToString} non e' un valore ammesso nel combo associato alla colonna R13_TfrAssente della tabella 740_620")
                End If
            End Set
        End Property
        
        Public Property R13_AzzGG() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_620.R13_AzzGGColumn), Me.dt740_620.R13_AzzGGColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_620.R13_AzzGGColumn), value, Me.dt740_620.R13_AzzGGColumn.ColumnName)
            End Set
        End Property
        
        Public Property R13_GGTot() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_620.R13_GGTotColumn), Me.dt740_620.R13_GGTotColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_620.R13_GGTotColumn), value, Me.dt740_620.R13_GGTotColumn.ColumnName)
            End Set
        End Property
        
        Public Property R13_Redd() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R13_ReddColumn), Me.dt740_620.R13_ReddColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_620.R13_ReddColumn), value, Me.dt740_620.R13_ReddColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R13_Redd(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R13_ReddColumn), Me.dt740_620.R13_ReddColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property R13_ReddEsteri() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_620.R13_ReddEsteriColumn), Me.dt740_620.R13_ReddEsteriColumn.ColumnName)
            End Get
            Set
                If "0|1|2|3|5|6".Contains(value.ToString) Then
                    Me.SetField(Me(Me.dt740_620.R13_ReddEsteriColumn), value, Me.dt740_620.R13_ReddEsteriColumn.ColumnName)
                Else
                    MsgBox($"Il valore {value.ToString} non e' un valore ammesso nel combo associato alla colonna R13_ReddEsteri della tabella 740_620")
                End If
            End Set
        End Property
        
        Public Property R13_Riten() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R13_RitenColumn), Me.dt740_620.R13_RitenColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_620.R13_RitenColumn), value, Me.dt740_620.R13_RitenColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R13_Riten(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R13_RitenColumn), Me.dt740_620.R13_RitenColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property R13_RITA() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R13_RITAColumn), Me.dt740_620.R13_RITAColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_620.R13_RITAColumn), value, Me.dt740_620.R13_RITAColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R13_RITA(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R13_RITAColumn), Me.dt740_620.R13_RITAColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property R13_AddReg() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R13_AddRegColumn), Me.dt740_620.R13_AddRegColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_620.R13_AddRegColumn), value, Me.dt740_620.R13_AddRegColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R13_AddReg(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R13_AddRegColumn), Me.dt740_620.R13_AddRegColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property R13_Acc() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R13_AccColumn), Me.dt740_620.R13_AccColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_620.R13_AccColumn), value, Me.dt740_620.R13_AccColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R13_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R13_AccColumn), Me.dt740_620.R13_AccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property R13_SaldoAddCom() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R13_SaldoAddComColumn), Me.dt740_620.R13_SaldoAddComColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_620.R13_SaldoAddComColumn), value, Me.dt740_620.R13_SaldoAddComColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R13_SaldoAddCom(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R13_SaldoAddComColumn), Me.dt740_620.R13_SaldoAddComColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property R13_AccCor() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R13_AccCorColumn), Me.dt740_620.R13_AccCorColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_620.R13_AccCorColumn), value, Me.dt740_620.R13_AccCorColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R13_AccCor(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R13_AccCorColumn), Me.dt740_620.R13_AccCorColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property R13_CodTra390() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_620.R13_CodTra390Column), Me.dt740_620.R13_CodTra390Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_620.R13_CodTra390Column), value, Me.dt740_620.R13_CodTra390Column.ColumnName)
            End Set
        End Property
        
        Public Property R13_Tra391() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R13_Tra391Column), Me.dt740_620.R13_Tra391Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_620.R13_Tra391Column), value, Me.dt740_620.R13_Tra391Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R13_Tra391(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R13_Tra391Column), Me.dt740_620.R13_Tra391Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property R13_QuoReddEse() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R13_QuoReddEseColumn), Me.dt740_620.R13_QuoReddEseColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_620.R13_QuoReddEseColumn), value, Me.dt740_620.R13_QuoReddEseColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R13_QuoReddEse(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R13_QuoReddEseColumn), Me.dt740_620.R13_QuoReddEseColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property R13_Ese463() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R13_Ese463Column), Me.dt740_620.R13_Ese463Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_620.R13_Ese463Column), value, Me.dt740_620.R13_Ese463Column.ColumnName)
            End Set
        End Property
    End Class
End Class
