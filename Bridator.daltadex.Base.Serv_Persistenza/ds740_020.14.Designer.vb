Partial Public Class ds740_020
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _740_020Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase


        '''<summary>
        ''' Restituisce o imposta il valore per il campo "R26_TfrAssente" di tipo System.Int16
        ''' ReadOnly =  False
        ''' AllowDBNull =  True
        '''</summary>
        Public Property R26_TfrAssente() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt740_020.R26_TfrAssenteColumn), Me.dt740_020.R26_TfrAssenteColumn.ColumnName)
            End Get
            Set(ByVal value As Short)

                If Not (("0|1|2").Contains(value.ToString)) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R26_TfrAssente della tabella 740_020", value.ToString))
                Else
                    Me.SetField(Me.Item(Me.dt740_020.R26_TfrAssenteColumn), value, Me.dt740_020.R26_TfrAssenteColumn.ColumnName)
                End If
            End Set
        End Property


        '''<summary>
        ''' Restituisce o imposta il valore per il campo "R26_AzzGG" di tipo System.String
        ''' ReadOnly =  False
        ''' AllowDBNull =  True
        '''</summary>
        Public Property R26_AzzGG() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_020.R26_AzzGGColumn), Me.dt740_020.R26_AzzGGColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dt740_020.R26_AzzGGColumn), value, Me.dt740_020.R26_AzzGGColumn.ColumnName)
            End Set
        End Property


        '''<summary>
        ''' Restituisce o imposta il valore per il campo "R26_GGTot" di tipo System.Int16
        ''' ReadOnly =  False
        ''' AllowDBNull =  True
        '''</summary>
        Public Property R26_GGTot() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt740_020.R26_GGTotColumn), Me.dt740_020.R26_GGTotColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me.Item(Me.dt740_020.R26_GGTotColumn), value, Me.dt740_020.R26_GGTotColumn.ColumnName)
            End Set
        End Property


        '''<summary>
        ''' Restituisce o imposta il valore per il campo "R26_Redd" di tipo System.Int64
        ''' ReadOnly =  False
        ''' AllowDBNull =  True
        '''</summary>
        Public Property R26_Redd() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_020.R26_ReddColumn), Me.dt740_020.R26_ReddColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dt740_020.R26_ReddColumn), value, Me.dt740_020.R26_ReddColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        ''' Restituisce il valore per il campo "R26_Redd" di tipo System.Int64
        ''' ReadOnly =  False
        ''' AllowDBNull =  True
        '''</summary>
        Public ReadOnly Property R26_Redd(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_020.R26_ReddColumn), Me.dt740_020.R26_ReddColumn.ColumnName, bolNegative)
            End Get
        End Property


        '''<summary>
        ''' Restituisce o imposta il valore per il campo "R26_ReddEsteri" di tipo System.Int16
        ''' ReadOnly =  False
        ''' AllowDBNull =  True
        '''</summary>
        Public Property R26_ReddEsteri() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt740_020.R26_ReddEsteriColumn), Me.dt740_020.R26_ReddEsteriColumn.ColumnName)
            End Get
            Set(ByVal value As Short)

                If Not (("0|1|2|3|5|6").Contains(value.ToString)) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R26_ReddEsteri della tabella 740_020", value.ToString))
                Else
                    Me.SetField(Me.Item(Me.dt740_020.R26_ReddEsteriColumn), value, Me.dt740_020.R26_ReddEsteriColumn.ColumnName)
                End If
            End Set
        End Property


        '''<summary>
        ''' Restituisce o imposta il valore per il campo "R26_Riten" di tipo System.Int64
        ''' ReadOnly =  False
        ''' AllowDBNull =  True
        '''</summary>
        Public Property R26_Riten() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_020.R26_RitenColumn), Me.dt740_020.R26_RitenColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dt740_020.R26_RitenColumn), value, Me.dt740_020.R26_RitenColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        ''' Restituisce il valore per il campo "R26_Riten" di tipo System.Int64
        ''' ReadOnly =  False
        ''' AllowDBNull =  True
        '''</summary>
        Public ReadOnly Property R26_Riten(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_020.R26_RitenColumn), Me.dt740_020.R26_RitenColumn.ColumnName, bolNegative)
            End Get
        End Property


        '''<summary>
        ''' Restituisce o imposta il valore per il campo "R26_RITA" di tipo System.Int64
        ''' ReadOnly =  False
        ''' AllowDBNull =  True
        '''</summary>
        Public Property R26_RITA() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_020.R26_RITAColumn), Me.dt740_020.R26_RITAColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dt740_020.R26_RITAColumn), value, Me.dt740_020.R26_RITAColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        ''' Restituisce il valore per il campo "R26_RITA" di tipo System.Int64
        ''' ReadOnly =  False
        ''' AllowDBNull =  True
        '''</summary>
        Public ReadOnly Property R26_RITA(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_020.R26_RITAColumn), Me.dt740_020.R26_RITAColumn.ColumnName, bolNegative)
            End Get
        End Property


        '''<summary>
        ''' Restituisce o imposta il valore per il campo "R26_AddReg" di tipo System.Int64
        ''' ReadOnly =  False
        ''' AllowDBNull =  True
        '''</summary>
        Public Property R26_AddReg() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_020.R26_AddRegColumn), Me.dt740_020.R26_AddRegColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dt740_020.R26_AddRegColumn), value, Me.dt740_020.R26_AddRegColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        ''' Restituisce il valore per il campo "R26_AddReg" di tipo System.Int64
        ''' ReadOnly =  False
        ''' AllowDBNull =  True
        '''</summary>
        Public ReadOnly Property R26_AddReg(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_020.R26_AddRegColumn), Me.dt740_020.R26_AddRegColumn.ColumnName, bolNegative)
            End Get
        End Property


        '''<summary>
        ''' Restituisce o imposta il valore per il campo "R26_Acc" di tipo System.Int64
        ''' ReadOnly =  False
        ''' AllowDBNull =  True
        '''</summary>
        Public Property R26_Acc() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_020.R26_AccColumn), Me.dt740_020.R26_AccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dt740_020.R26_AccColumn), value, Me.dt740_020.R26_AccColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        ''' Restituisce il valore per il campo "R26_Acc" di tipo System.Int64
        ''' ReadOnly =  False
        ''' AllowDBNull =  True
        '''</summary>
        Public ReadOnly Property R26_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_020.R26_AccColumn), Me.dt740_020.R26_AccColumn.ColumnName, bolNegative)
            End Get
        End Property


        '''<summary>
        ''' Restituisce o imposta il valore per il campo "R26_SaldoAddCom" di tipo System.Int64
        ''' ReadOnly =  False
        ''' AllowDBNull =  True
        '''</summary>
        Public Property R26_SaldoAddCom() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_020.R26_SaldoAddComColumn), Me.dt740_020.R26_SaldoAddComColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dt740_020.R26_SaldoAddComColumn), value, Me.dt740_020.R26_SaldoAddComColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        ''' Restituisce il valore per il campo "R26_SaldoAddCom" di tipo System.Int64
        ''' ReadOnly =  False
        ''' AllowDBNull =  True
        '''</summary>
        Public ReadOnly Property R26_SaldoAddCom(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_020.R26_SaldoAddComColumn), Me.dt740_020.R26_SaldoAddComColumn.ColumnName, bolNegative)
            End Get
        End Property


        '''<summary>
        ''' Restituisce o imposta il valore per il campo "R26_AccCor" di tipo System.Int64
        ''' ReadOnly =  False
        ''' AllowDBNull =  True
        '''</summary>
        Public Property R26_AccCor() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_020.R26_AccCorColumn), Me.dt740_020.R26_AccCorColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dt740_020.R26_AccCorColumn), value, Me.dt740_020.R26_AccCorColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        ''' Restituisce il valore per il campo "R26_AccCor" di tipo System.Int64
        ''' ReadOnly =  False
        ''' AllowDBNull =  True
        '''</summary>
        Public ReadOnly Property R26_AccCor(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_020.R26_AccCorColumn), Me.dt740_020.R26_AccCorColumn.ColumnName, bolNegative)
            End Get
        End Property


        '''<summary>
        ''' Restituisce o imposta il valore per il campo "R26_CodTra390" di tipo System.Int16
        ''' ReadOnly =  False
        ''' AllowDBNull =  True
        '''</summary>
        Public Property R26_CodTra390() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt740_020.R26_CodTra390Column), Me.dt740_020.R26_CodTra390Column.ColumnName)
            End Get
            Set(ByVal value As Short)

                If Not (("0|1|2").Contains(value.ToString)) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R26_CodTra390 della tabella 740_020", value.ToString))
                Else
                    Me.SetField(Me.Item(Me.dt740_020.R26_CodTra390Column), value, Me.dt740_020.R26_CodTra390Column.ColumnName)
                End If
            End Set
        End Property


        '''<summary>
        ''' Restituisce o imposta il valore per il campo "R26_Tra391" di tipo System.Int64
        ''' ReadOnly =  False
        ''' AllowDBNull =  True
        '''</summary>
        Public Property R26_Tra391() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_020.R26_Tra391Column), Me.dt740_020.R26_Tra391Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dt740_020.R26_Tra391Column), value, Me.dt740_020.R26_Tra391Column.ColumnName)
            End Set
        End Property

        '''<summary>
        ''' Restituisce il valore per il campo "R26_Tra391" di tipo System.Int64
        ''' ReadOnly =  False
        ''' AllowDBNull =  True
        '''</summary>
        Public ReadOnly Property R26_Tra391(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_020.R26_Tra391Column), Me.dt740_020.R26_Tra391Column.ColumnName, bolNegative)
            End Get
        End Property


        '''<summary>
        ''' Restituisce o imposta il valore per il campo "R26_QuoReddEse" di tipo System.Int64
        ''' ReadOnly =  False
        ''' AllowDBNull =  True
        '''</summary>
        Public Property R26_QuoReddEse() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_020.R26_QuoReddEseColumn), Me.dt740_020.R26_QuoReddEseColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dt740_020.R26_QuoReddEseColumn), value, Me.dt740_020.R26_QuoReddEseColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        ''' Restituisce il valore per il campo "R26_QuoReddEse" di tipo System.Int64
        ''' ReadOnly =  False
        ''' AllowDBNull =  True
        '''</summary>
        Public ReadOnly Property R26_QuoReddEse(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_020.R26_QuoReddEseColumn), Me.dt740_020.R26_QuoReddEseColumn.ColumnName, bolNegative)
            End Get
        End Property


        '''<summary>
        ''' Restituisce o imposta il valore per il campo "R26_Ese463" di tipo System.Int64
        ''' ReadOnly =  False
        ''' AllowDBNull =  True
        '''</summary>
        Public Property R26_Ese463() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_020.R26_Ese463Column), Me.dt740_020.R26_Ese463Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dt740_020.R26_Ese463Column), value, Me.dt740_020.R26_Ese463Column.ColumnName)
            End Set
        End Property

        '''<summary>
        ''' Restituisce il valore per il campo "R26_Ese463" di tipo System.Int64
        ''' ReadOnly =  False
        ''' AllowDBNull =  True
        '''</summary>
        Public ReadOnly Property R26_Ese463(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_020.R26_Ese463Column), Me.dt740_020.R26_Ese463Column.ColumnName, bolNegative)
            End Get
        End Property


        '''<summary>
        ''' Restituisce o imposta il valore per il campo "R26_RedLav721" di tipo System.Int64
        ''' ReadOnly =  False
        ''' AllowDBNull =  True
        '''</summary>
        Public Property R26_RedLav721() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_020.R26_RedLav721Column), Me.dt740_020.R26_RedLav721Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dt740_020.R26_RedLav721Column), value, Me.dt740_020.R26_RedLav721Column.ColumnName)
            End Set
        End Property

        '''<summary>
        ''' Restituisce il valore per il campo "R26_RedLav721" di tipo System.Int64
        ''' ReadOnly =  False
        ''' AllowDBNull =  True
        '''</summary>
        Public ReadOnly Property R26_RedLav721(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_020.R26_RedLav721Column), Me.dt740_020.R26_RedLav721Column.ColumnName, bolNegative)
            End Get
        End Property


        '''<summary>
        ''' Restituisce o imposta il valore per il campo "R26_Bonus723" di tipo System.Int64
        ''' ReadOnly =  False
        ''' AllowDBNull =  True
        '''</summary>
        Public Property R26_Bonus723() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_020.R26_Bonus723Column), Me.dt740_020.R26_Bonus723Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dt740_020.R26_Bonus723Column), value, Me.dt740_020.R26_Bonus723Column.ColumnName)
            End Set
        End Property

        '''<summary>
        ''' Restituisce il valore per il campo "R26_Bonus723" di tipo System.Int64
        ''' ReadOnly =  False
        ''' AllowDBNull =  True
        '''</summary>
        Public ReadOnly Property R26_Bonus723(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_020.R26_Bonus723Column), Me.dt740_020.R26_Bonus723Column.ColumnName, bolNegative)
            End Get
        End Property


        '''<summary>
        ''' Restituisce o imposta il valore per il campo "R26_GGBonus726" di tipo System.Int16
        ''' ReadOnly =  False
        ''' AllowDBNull =  True
        '''</summary>
        Public Property R26_GGBonus726() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt740_020.R26_GGBonus726Column), Me.dt740_020.R26_GGBonus726Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me.Item(Me.dt740_020.R26_GGBonus726Column), value, Me.dt740_020.R26_GGBonus726Column.ColumnName)
            End Set
        End Property


        '''<summary>
        ''' Restituisce o imposta il valore per il campo "R26_DaCU" di tipo System.String
        ''' ReadOnly =  False
        ''' AllowDBNull =  True
        '''</summary>
        Public Property R26_DaCU() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_020.R26_DaCUColumn), Me.dt740_020.R26_DaCUColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dt740_020.R26_DaCUColumn), value, Me.dt740_020.R26_DaCUColumn.ColumnName)
            End Set
        End Property


        '''<summary>
        ''' Restituisce o imposta il valore per il campo "R27_CodPen" di tipo System.Int16
        ''' ReadOnly =  False
        ''' AllowDBNull =  True
        '''</summary>
        Public Property R27_CodPen() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt740_020.R27_CodPenColumn), Me.dt740_020.R27_CodPenColumn.ColumnName)
            End Get
            Set(ByVal value As Short)

                If Not (("0|1|2|3|4|7|8|9").Contains(value.ToString)) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R27_CodPen della tabella 740_020", value.ToString))
                Else
                    Me.SetField(Me.Item(Me.dt740_020.R27_CodPenColumn), value, Me.dt740_020.R27_CodPenColumn.ColumnName)
                End If
            End Set
        End Property


        '''<summary>
        ''' Restituisce o imposta il valore per il campo "R27_TfrAssente" di tipo System.Int16
        ''' ReadOnly =  False
        ''' AllowDBNull =  True
        '''</summary>
        Public Property R27_TfrAssente() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt740_020.R27_TfrAssenteColumn), Me.dt740_020.R27_TfrAssenteColumn.ColumnName)
            End Get
            Set(ByVal value As Short)

                If Not (("0|1|2").Contains(value.ToString)) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R27_TfrAssente della tabella 740_020", value.ToString))
                Else
                    Me.SetField(Me.Item(Me.dt740_020.R27_TfrAssenteColumn), value, Me.dt740_020.R27_TfrAssenteColumn.ColumnName)
                End If
            End Set
        End Property


        '''<summary>
        ''' Restituisce o imposta il valore per il campo "R27_AzzGG" di tipo System.String
        ''' ReadOnly =  False
        ''' AllowDBNull =  True
        '''</summary>
        Public Property R27_AzzGG() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_020.R27_AzzGGColumn), Me.dt740_020.R27_AzzGGColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dt740_020.R27_AzzGGColumn), value, Me.dt740_020.R27_AzzGGColumn.ColumnName)
            End Set
        End Property


        '''<summary>
        ''' Restituisce o imposta il valore per il campo "R27_GGTot" di tipo System.Int16
        ''' ReadOnly =  False
        ''' AllowDBNull =  True
        '''</summary>
        Public Property R27_GGTot() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt740_020.R27_GGTotColumn), Me.dt740_020.R27_GGTotColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me.Item(Me.dt740_020.R27_GGTotColumn), value, Me.dt740_020.R27_GGTotColumn.ColumnName)
            End Set
        End Property


        '''<summary>
        ''' Restituisce o imposta il valore per il campo "R27_Redd" di tipo System.Int64
        ''' ReadOnly =  False
        ''' AllowDBNull =  True
        '''</summary>
        Public Property R27_Redd() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_020.R27_ReddColumn), Me.dt740_020.R27_ReddColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dt740_020.R27_ReddColumn), value, Me.dt740_020.R27_ReddColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        ''' Restituisce il valore per il campo "R27_Redd" di tipo System.Int64
        ''' ReadOnly =  False
        ''' AllowDBNull =  True
        '''</summary>
        Public ReadOnly Property R27_Redd(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_020.R27_ReddColumn), Me.dt740_020.R27_ReddColumn.ColumnName, bolNegative)
            End Get
        End Property


        '''<summary>
        ''' Restituisce o imposta il valore per il campo "R27_ReddEsteri" di tipo System.Int16
        ''' ReadOnly =  False
        ''' AllowDBNull =  True
        '''</summary>
        Public Property R27_ReddEsteri() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt740_020.R27_ReddEsteriColumn), Me.dt740_020.R27_ReddEsteriColumn.ColumnName)
            End Get
            Set(ByVal value As Short)

                If Not (("0|1|2|3|5|6").Contains(value.ToString)) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R27_ReddEsteri della tabella 740_020", value.ToString))
                Else
                    Me.SetField(Me.Item(Me.dt740_020.R27_ReddEsteriColumn), value, Me.dt740_020.R27_ReddEsteriColumn.ColumnName)
                End If
            End Set
        End Property


        '''<summary>
        ''' Restituisce o imposta il valore per il campo "R27_Riten" di tipo System.Int64
        ''' ReadOnly =  False
        ''' AllowDBNull =  True
        '''</summary>
        Public Overloads Property R27_Riten() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_020.R27_RitenColumn), Me.dt740_020.R27_RitenColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dt740_020.R27_RitenColumn), value, Me.dt740_020.R27_RitenColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
