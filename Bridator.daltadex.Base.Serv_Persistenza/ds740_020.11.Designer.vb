Partial Public Class ds740_020
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    Partial Public Class _740_020Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        Public Property R16_TfrAssente As Short
            Get
                Return Me.GetFieldShort(Me.dt740_020.R16_TfrAssenteColumn())
            End Get
            Set(value As Short)
                ' Controllo per combo 
                If Not "0|1|2".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R16_TfrAssente della tabella 740_020", value.ToString))
                    Exit Property
                End If
                Me.SetField(Me.dt740_020.R16_TfrAssenteColumn(), value)
            End Set
        End Property

        Public Property R16_AzzGG As String
            Get
                Return Me.GetFieldString(Me.dt740_020.R16_AzzGGColumn())
            End Get
            Set(value As String)

                Me.SetField(Me.dt740_020.R16_AzzGGColumn(), value)
            End Set
        End Property

        Public Property R16_GGTot As Short
            Get
                Return Me.GetFieldShort(Me.dt740_020.R16_GGTotColumn())
            End Get
            Set(value As Short)

                Me.SetField(Me.dt740_020.R16_GGTotColumn(), value)
            End Set
        End Property

        Public Property R16_Redd As Long
            Get
                Return Me.GetFieldlong(Me.dt740_020.R16_ReddColumn())
            End Get
            Set(value As Long)

                Me.SetField(Me.dt740_020.R16_ReddColumn(), value)
            End Set
        End Property
        Public ReadOnly Property R16_Redd(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.dt740_020.R16_ReddColumn(), bolNegative)
            End Get

        End Property

        Public Property R16_ReddEsteri As Short
            Get
                Return Me.GetFieldShort(Me.dt740_020.R16_ReddEsteriColumn())
            End Get
            Set(value As Short)
                ' Controllo per combo 
                If Not "0|1|2|3|5|6".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R16_ReddEsteri della tabella 740_020", value.ToString))
                    Exit Property
                End If
                Me.SetField(Me.dt740_020.R16_ReddEsteriColumn(), value)
            End Set
        End Property

        Public Property R16_Riten As Long
            Get
                Return Me.GetFieldlong(Me.dt740_020.R16_RitenColumn())
            End Get
            Set(value As Long)

                Me.SetField(Me.dt740_020.R16_RitenColumn(), value)
            End Set
        End Property
        Public ReadOnly Property R16_Riten(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.dt740_020.R16_RitenColumn(), bolNegative)
            End Get

        End Property

        Public Property R16_RITA As Long
            Get
                Return Me.GetFieldlong(Me.dt740_020.R16_RITAColumn())
            End Get
            Set(value As Long)

                Me.SetField(Me.dt740_020.R16_RITAColumn(), value)
            End Set
        End Property
        Public ReadOnly Property R16_RITA(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.dt740_020.R16_RITAColumn(), bolNegative)
            End Get

        End Property

        Public Property R16_AddReg As Long
            Get
                Return Me.GetFieldlong(Me.dt740_020.R16_AddRegColumn())
            End Get
            Set(value As Long)

                Me.SetField(Me.dt740_020.R16_AddRegColumn(), value)
            End Set
        End Property
        Public ReadOnly Property R16_AddReg(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.dt740_020.R16_AddRegColumn(), bolNegative)
            End Get

        End Property

        Public Property R16_Acc As Long
            Get
                Return Me.GetFieldlong(Me.dt740_020.R16_AccColumn())
            End Get
            Set(value As Long)

                Me.SetField(Me.dt740_020.R16_AccColumn(), value)
            End Set
        End Property
        Public ReadOnly Property R16_Acc(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.dt740_020.R16_AccColumn(), bolNegative)
            End Get

        End Property

        Public Property R16_SaldoAddCom As Long
            Get
                Return Me.GetFieldlong(Me.dt740_020.R16_SaldoAddComColumn())
            End Get
            Set(value As Long)

                Me.SetField(Me.dt740_020.R16_SaldoAddComColumn(), value)
            End Set
        End Property
        Public ReadOnly Property R16_SaldoAddCom(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.dt740_020.R16_SaldoAddComColumn(), bolNegative)
            End Get

        End Property

        Public Property R16_AccCor As Long
            Get
                Return Me.GetFieldlong(Me.dt740_020.R16_AccCorColumn())
            End Get
            Set(value As Long)

                Me.SetField(Me.dt740_020.R16_AccCorColumn(), value)
            End Set
        End Property
        Public ReadOnly Property R16_AccCor(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.dt740_020.R16_AccCorColumn(), bolNegative)
            End Get

        End Property

        Public Property R16_CodTra390 As Short
            Get
                Return Me.GetFieldShort(Me.dt740_020.R16_CodTra390Column())
            End Get
            Set(value As Short)
                ' Controllo per combo 
                If Not "0|1|2".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R16_CodTra390 della tabella 740_020", value.ToString))
                    Exit Property
                End If
                Me.SetField(Me.dt740_020.R16_CodTra390Column(), value)
            End Set
        End Property

        Public Property R16_Tra391 As Long
            Get
                Return Me.GetFieldlong(Me.dt740_020.R16_Tra391Column())
            End Get
            Set(value As Long)

                Me.SetField(Me.dt740_020.R16_Tra391Column(), value)
            End Set
        End Property
        Public ReadOnly Property R16_Tra391(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.dt740_020.R16_Tra391Column(), bolNegative)
            End Get

        End Property

        Public Property R16_QuoReddEse As Long
            Get
                Return Me.GetFieldlong(Me.dt740_020.R16_QuoReddEseColumn())
            End Get
            Set(value As Long)

                Me.SetField(Me.dt740_020.R16_QuoReddEseColumn(), value)
            End Set
        End Property
        Public ReadOnly Property R16_QuoReddEse(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.dt740_020.R16_QuoReddEseColumn(), bolNegative)
            End Get

        End Property

        Public Property R16_Ese463 As Long
            Get
                Return Me.GetFieldlong(Me.dt740_020.R16_Ese463Column())
            End Get
            Set(value As Long)

                Me.SetField(Me.dt740_020.R16_Ese463Column(), value)
            End Set
        End Property
        Public ReadOnly Property R16_Ese463(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.dt740_020.R16_Ese463Column(), bolNegative)
            End Get

        End Property

        Public Property R16_RedLav721 As Long
            Get
                Return Me.GetFieldlong(Me.dt740_020.R16_RedLav721Column())
            End Get
            Set(value As Long)

                Me.SetField(Me.dt740_020.R16_RedLav721Column(), value)
            End Set
        End Property
        Public ReadOnly Property R16_RedLav721(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.dt740_020.R16_RedLav721Column(), bolNegative)
            End Get

        End Property

        Public Property R16_Bonus723 As Long
            Get
                Return Me.GetFieldlong(Me.dt740_020.R16_Bonus723Column())
            End Get
            Set(value As Long)

                Me.SetField(Me.dt740_020.R16_Bonus723Column(), value)
            End Set
        End Property
        Public ReadOnly Property R16_Bonus723(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.dt740_020.R16_Bonus723Column(), bolNegative)
            End Get

        End Property

        Public Property R16_GGBonus726 As Short
            Get
                Return Me.GetFieldShort(Me.dt740_020.R16_GGBonus726Column())
            End Get
            Set(value As Short)

                Me.SetField(Me.dt740_020.R16_GGBonus726Column(), value)
            End Set
        End Property

        Public Property R16_DaCU As String
            Get
                Return Me.GetFieldString(Me.dt740_020.R16_DaCUColumn())
            End Get
            Set(value As String)

                Me.SetField(Me.dt740_020.R16_DaCUColumn(), value)
            End Set
        End Property

        Public Property R17_CodPen As Short
            Get
                Return Me.GetFieldShort(Me.dt740_020.R17_CodPenColumn())
            End Get
            Set(value As Short)
                ' Controllo per combo 
                If Not "0|1|2|3|4|7|8|9".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R17_CodPen della tabella 740_020", value.ToString))
                    Exit Property
                End If
                Me.SetField(Me.dt740_020.R17_CodPenColumn(), value)
            End Set
        End Property

        Public Property R17_TfrAssente As Short
            Get
                Return Me.GetFieldShort(Me.dt740_020.R17_TfrAssenteColumn())
            End Get
            Set(value As Short)
                ' Controllo per combo 
                If Not "0|1|2".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R17_TfrAssente della tabella 740_020", value.ToString))
                    Exit Property
                End If
                Me.SetField(Me.dt740_020.R17_TfrAssenteColumn(), value)
            End Set
        End Property

        Public Property R17_AzzGG As String
            Get
                Return Me.GetFieldString(Me.dt740_020.R17_AzzGGColumn())
            End Get
            Set(value As String)

                Me.SetField(Me.dt740_020.R17_AzzGGColumn(), value)
            End Set
        End Property

        Public Property R17_GGTot As Short
            Get
                Return Me.GetFieldShort(Me.dt740_020.R17_GGTotColumn())
            End Get
            Set(value As Short)

                Me.SetField(Me.dt740_020.R17_GGTotColumn(), value)
            End Set
        End Property

        Public Property R17_Redd As Long
            Get
                Return Me.GetFieldlong(Me.dt740_020.R17_ReddColumn())
            End Get
            Set(value As Long)

                Me.SetField(Me.dt740_020.R17_ReddColumn(), value)
            End Set
        End Property
        Public ReadOnly Property R17_Redd(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.dt740_020.R17_ReddColumn(), bolNegative)
            End Get

        End Property

        Public Property R17_ReddEsteri As Short
            Get
                Return Me.GetFieldShort(Me.dt740_020.R17_ReddEsteriColumn())
            End Get
            Set(value As Short)
                ' Controllo per combo 
                If Not "0|1|2|3|5|6".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R17_ReddEsteri della tabella 740_020", value.ToString))
                    Exit Property
                End If
                Me.SetField(Me.dt740_020.R17_ReddEsteriColumn(), value)
            End Set
        End Property

        Public Overloads Property R17_Riten As Long
            Get
                Return Me.GetFieldlong(Me.dt740_020.R17_RitenColumn())
            End Get
            Set(value As Long)

                Me.SetField(Me.dt740_020.R17_RitenColumn(), value)
            End Set
        End Property

    End Class

End Class
