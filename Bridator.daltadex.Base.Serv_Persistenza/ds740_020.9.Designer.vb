Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_020
    Inherits DataSetBase
    Partial Public Class _740_020Row
        Inherits DataRowBase

        Public ReadOnly Property RitAcc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.RitAccColumn), Me.dt740_020.RitAccColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property C11() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.C11Column), Me.dt740_020.C11Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_020.C11Column), Value, Me.dt740_020.C11Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property C11(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.C11Column), Me.dt740_020.C11Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property C12() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.C12Column), Me.dt740_020.C12Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_020.C12Column), Value, Me.dt740_020.C12Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property C12(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.C12Column), Me.dt740_020.C12Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property C14QuoReddEse() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.C14QuoReddEseColumn), Me.dt740_020.C14QuoReddEseColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_020.C14QuoReddEseColumn), Value, Me.dt740_020.C14QuoReddEseColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property C14QuoReddEse(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.C14QuoReddEseColumn), Me.dt740_020.C14QuoReddEseColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property C14_CodTra390() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_020.C14_CodTra390Column), Me.dt740_020.C14_CodTra390Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                If Not "0|1|2".Contains(Value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna C14_CodTra390 della tabella 740_020", Value.ToString), )
                    Exit Property
                End If
                Me.SetField(Me(Me.dt740_020.C14_CodTra390Column), Value, Me.dt740_020.C14_CodTra390Column.ColumnName)
            End Set
        End Property
        Public Property C14_Tra391() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.C14_Tra391Column), Me.dt740_020.C14_Tra391Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_020.C14_Tra391Column), Value, Me.dt740_020.C14_Tra391Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property C14_Tra391(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.C14_Tra391Column), Me.dt740_020.C14_Tra391Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property C14_Ese463() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.C14_Ese463Column), Me.dt740_020.C14_Ese463Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_020.C14_Ese463Column), Value, Me.dt740_020.C14_Ese463Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property C14_Ese463(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.C14_Ese463Column), Me.dt740_020.C14_Ese463Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property C14_RedLav721() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.C14_RedLav721Column), Me.dt740_020.C14_RedLav721Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_020.C14_RedLav721Column), Value, Me.dt740_020.C14_RedLav721Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property C14_RedLav721(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.C14_RedLav721Column), Me.dt740_020.C14_RedLav721Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property C14_Bonus723() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.C14_Bonus723Column), Me.dt740_020.C14_Bonus723Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_020.C14_Bonus723Column), Value, Me.dt740_020.C14_Bonus723Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property C14_Bonus723(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.C14_Bonus723Column), Me.dt740_020.C14_Bonus723Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property C14_BarRestitBonus() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_020.C14_BarRestitBonusColumn), Me.dt740_020.C14_BarRestitBonusColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_020.C14_BarRestitBonusColumn), Value, Me.dt740_020.C14_BarRestitBonusColumn.ColumnName)
            End Set
        End Property
        Public Property C14_GGBonus726() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_020.C14_GGBonus726Column), Me.dt740_020.C14_GGBonus726Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dt740_020.C14_GGBonus726Column), Value, Me.dt740_020.C14_GGBonus726Column.ColumnName)
            End Set
        End Property
        Public Property C15_TassOrd() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.C15_TassOrdColumn), Me.dt740_020.C15_TassOrdColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_020.C15_TassOrdColumn), Value, Me.dt740_020.C15_TassOrdColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property C15_TassOrd(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.C15_TassOrdColumn), Me.dt740_020.C15_TassOrdColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property C15_NoTassOrd() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.C15_NoTassOrdColumn), Me.dt740_020.C15_NoTassOrdColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_020.C15_NoTassOrdColumn), Value, Me.dt740_020.C15_NoTassOrdColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property C15_NoTassOrd(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.C15_NoTassOrdColumn), Me.dt740_020.C15_NoTassOrdColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property C15_TassSep() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.C15_TassSepColumn), Me.dt740_020.C15_TassSepColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_020.C15_TassSepColumn), Value, Me.dt740_020.C15_TassSepColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property C15_TassSep(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.C15_TassSepColumn), Me.dt740_020.C15_TassSepColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property R13_CodPen() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_020.R13_CodPenColumn), Me.dt740_020.R13_CodPenColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                If Not "0|1|2|3|4|7|8|9".Contains(Value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R13_CodPen della tabella 740_020", Value.ToString), )
                    Exit Property
                End If
                Me.SetField(Me(Me.dt740_020.R13_CodPenColumn), Value, Me.dt740_020.R13_CodPenColumn.ColumnName)
            End Set
        End Property
        Public Property R13_TfrAssente() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_020.R13_TfrAssenteColumn), Me.dt740_020.R13_TfrAssenteColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                If Not "0|1|2".Contains(Value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R13_TfrAssente della tabella 740_020", Value.ToString), )
                    Exit Property
                End If
                Me.SetField(Me(Me.dt740_020.R13_TfrAssenteColumn), Value, Me.dt740_020.R13_TfrAssenteColumn.ColumnName)
            End Set
        End Property
        Public Property R13_AzzGG() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_020.R13_AzzGGColumn), Me.dt740_020.R13_AzzGGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_020.R13_AzzGGColumn), Value, Me.dt740_020.R13_AzzGGColumn.ColumnName)
            End Set
        End Property
        Public Property R13_GGTot() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_020.R13_GGTotColumn), Me.dt740_020.R13_GGTotColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dt740_020.R13_GGTotColumn), Value, Me.dt740_020.R13_GGTotColumn.ColumnName)
            End Set
        End Property
        Public Property R13_Redd() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.R13_ReddColumn), Me.dt740_020.R13_ReddColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_020.R13_ReddColumn), Value, Me.dt740_020.R13_ReddColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R13_Redd(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.R13_ReddColumn), Me.dt740_020.R13_ReddColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property R13_ReddEsteri() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_020.R13_ReddEsteriColumn), Me.dt740_020.R13_ReddEsteriColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                If Not "0|1|2|3|5|6".Contains(Value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R13_ReddEsteri della tabella 740_020", Value.ToString), )
                    Exit Property
                End If
                Me.SetField(Me(Me.dt740_020.R13_ReddEsteriColumn), Value, Me.dt740_020.R13_ReddEsteriColumn.ColumnName)
            End Set
        End Property
        Public Property R13_Riten() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.R13_RitenColumn), Me.dt740_020.R13_RitenColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_020.R13_RitenColumn), Value, Me.dt740_020.R13_RitenColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R13_Riten(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.R13_RitenColumn), Me.dt740_020.R13_RitenColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property R13_RITA() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.R13_RITAColumn), Me.dt740_020.R13_RITAColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_020.R13_RITAColumn), Value, Me.dt740_020.R13_RITAColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R13_RITA(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.R13_RITAColumn), Me.dt740_020.R13_RITAColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property R13_AddReg() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.R13_AddRegColumn), Me.dt740_020.R13_AddRegColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_020.R13_AddRegColumn), Value, Me.dt740_020.R13_AddRegColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R13_AddReg(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.R13_AddRegColumn), Me.dt740_020.R13_AddRegColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property R13_Acc() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.R13_AccColumn), Me.dt740_020.R13_AccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_020.R13_AccColumn), Value, Me.dt740_020.R13_AccColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R13_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.R13_AccColumn), Me.dt740_020.R13_AccColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property R13_SaldoAddCom() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.R13_SaldoAddComColumn), Me.dt740_020.R13_SaldoAddComColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_020.R13_SaldoAddComColumn), Value, Me.dt740_020.R13_SaldoAddComColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R13_SaldoAddCom(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.R13_SaldoAddComColumn), Me.dt740_020.R13_SaldoAddComColumn.ColumnName, bolNegative)
            End Get
        End Property
    End Class

End Class
