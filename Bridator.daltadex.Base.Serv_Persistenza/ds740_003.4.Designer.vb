Partial Public Class ds740_003
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    Partial Public Class _740_003Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property NumMesMarMax3() As Short
            Get
                Return Me.GetFieldShort(Me([dt740_003].NumMesMarMax3Column), [dt740_003].NumMesMarMax3Column.ColumnName)
            End Get
            Set
                Me.SetField(Me([dt740_003].NumMesMarMax3Column), value, [dt740_003].NumMesMarMax3Column.ColumnName)
            End Set
        End Property
        
        Public Property Parent4() As String
            Get
                Return Me.GetFieldString(Me([dt740_003].Parent4Column), [dt740_003].Parent4Column.ColumnName)
            End Get
            Set
                If ( _
                    value <> "" AndAlso Array.IndexOf("  |F |A |FD|F1|1D".Split("|"c), value) < 0) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Parent4 della tabella 740_003", value.ToString))
                Else
                    Me.SetField(Me([dt740_003].Parent4Column), value, [dt740_003].Parent4Column.ColumnName)
                End If
            End Set
        End Property
        
        Public Property Cognome4() As String
            Get
                Return Me.GetFieldString(Me([dt740_003].Cognome4Column), [dt740_003].Cognome4Column.ColumnName)
            End Get
            Set
                Me.SetField(Me([dt740_003].Cognome4Column), value, [dt740_003].Cognome4Column.ColumnName)
            End Set
        End Property
        
        Public Property Nome4() As String
            Get
                Return Me.GetFieldString(Me([dt740_003].Nome4Column), [dt740_003].Nome4Column.ColumnName)
            End Get
            Set
                Me.SetField(Me([dt740_003].Nome4Column), value, [dt740_003].Nome4Column.ColumnName)
            End Set
        End Property
        
        Public Property Stampa4() As String
            Get
                Return Me.GetFieldString(Me([dt740_003].Stampa4Column), [dt740_003].Stampa4Column.ColumnName)
            End Get
            Set
                Me.SetField(Me([dt740_003].Stampa4Column), value, [dt740_003].Stampa4Column.ColumnName)
            End Set
        End Property
        
        Public Property DetrazD4() As Decimal
            Get
                Return Me.GetFieldDec(Me([dt740_003].DetrazD4Column), [dt740_003].DetrazD4Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me([dt740_003].DetrazD4Column), value, [dt740_003].DetrazD4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property DetrazD4(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me([dt740_003].DetrazD4Column), [dt740_003].DetrazD4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property FlagDetr4() As String
            Get
                Return Me.GetFieldString(Me([dt740_003].FlagDetr4Column), [dt740_003].FlagDetr4Column.ColumnName)
            End Get
            Set
                Me.SetField(Me([dt740_003].FlagDetr4Column), value, [dt740_003].FlagDetr4Column.ColumnName)
            End Set
        End Property
        
        Public Property DetrazC4() As Decimal
            Get
                Return Me.GetFieldDec(Me([dt740_003].DetrazC4Column), [dt740_003].DetrazC4Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me([dt740_003].DetrazC4Column), value, [dt740_003].DetrazC4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property DetrazC4(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me([dt740_003].DetrazC4Column), [dt740_003].DetrazC4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property DatNas4() As String
            Get
                Return Me.GetFieldString(Me([dt740_003].DatNas4Column), [dt740_003].DatNas4Column.ColumnName)
            End Get
            Set
                Me.SetField(Me([dt740_003].DatNas4Column), value, [dt740_003].DatNas4Column.ColumnName)
            End Set
        End Property
        
        Public Property NumMes4Man() As Short
            Get
                Return Me.GetFieldShort(Me([dt740_003].NumMes4ManColumn), [dt740_003].NumMes4ManColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me([dt740_003].NumMes4ManColumn), value, [dt740_003].NumMes4ManColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumMes4() As Short
            Get
                Return Me.GetFieldShort(Me([dt740_003].NumMes4Column), [dt740_003].NumMes4Column.ColumnName)
            End Get
            Set
                Me.SetField(Me([dt740_003].NumMes4Column), value, [dt740_003].NumMes4Column.ColumnName)
            End Set
        End Property
        
        Public Property CodFis4() As String
            Get
                Return Me.GetFieldString(Me([dt740_003].CodFis4Column), [dt740_003].CodFis4Column.ColumnName)
            End Get
            Set
                Me.SetField(Me([dt740_003].CodFis4Column), value, [dt740_003].CodFis4Column.ColumnName)
            End Set
        End Property
        
        Public Property CodCom4() As String
            Get
                Return Me.GetFieldString(Me([dt740_003].CodCom4Column), [dt740_003].CodCom4Column.ColumnName)
            End Get
            Set
                Me.SetField(Me([dt740_003].CodCom4Column), value, [dt740_003].CodCom4Column.ColumnName)
            End Set
        End Property
        
        Public Property Sesso4() As String
            Get
                Return Me.GetFieldString(Me([dt740_003].Sesso4Column), [dt740_003].Sesso4Column.ColumnName)
            End Get
            Set
                If ( _
                    value <> "" AndAlso Array.IndexOf(" |M|F".Split("|"c), value) < 0) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Sesso4 della tabella 740_003", value.ToString))
                Else
                    Me.SetField(Me([dt740_003].Sesso4Column), value, [dt740_003].Sesso4Column.ColumnName)
                End If
            End Set
        End Property
        
        Public Property Affidamento4() As String
            Get
                Return Me.GetFieldString(Me([dt740_003].Affidamento4Column), [dt740_003].Affidamento4Column.ColumnName)
            End Get
            Set
                Me.SetField(Me([dt740_003].Affidamento4Column), value, [dt740_003].Affidamento4Column.ColumnName)
            End Set
        End Property
        
        Public Property AffidoPre4() As String
            Get
                Return Me.GetFieldString(Me([dt740_003].AffidoPre4Column), [dt740_003].AffidoPre4Column.ColumnName)
            End Get
            Set
                Me.SetField(Me([dt740_003].AffidoPre4Column), value, [dt740_003].AffidoPre4Column.ColumnName)
            End Set
        End Property
        
        Public Property NumMesManMarMax4() As Short
            Get
                Return Me.GetFieldShort(Me([dt740_003].NumMesManMarMax4Column), [dt740_003].NumMesManMarMax4Column.ColumnName)
            End Get
            Set
                Me.SetField(Me([dt740_003].NumMesManMarMax4Column), value, [dt740_003].NumMesManMarMax4Column.ColumnName)
            End Set
        End Property
        
        Public Property NumMesMarMax4() As Short
            Get
                Return Me.GetFieldShort(Me([dt740_003].NumMesMarMax4Column), [dt740_003].NumMesMarMax4Column.ColumnName)
            End Get
            Set
                Me.SetField(Me([dt740_003].NumMesMarMax4Column), value, [dt740_003].NumMesMarMax4Column.ColumnName)
            End Set
        End Property
        
        Public Property Parent5() As String
            Get
                Return Me.GetFieldString(Me([dt740_003].Parent5Column), [dt740_003].Parent5Column.ColumnName)
            End Get
            Set
                If ( _
                    value <> "" AndAlso Array.IndexOf("  |F |A |FD|F1|1D".Split("|"c), value) < 0) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Parent5 della tabella 740_003", value.ToString))
                Else
                    Me.SetField(Me([dt740_003].Parent5Column), value, [dt740_003].Parent5Column.ColumnName)
                End If
            End Set
        End Property
        
        Public Property Cognome5() As String
            Get
                Return Me.GetFieldString(Me([dt740_003].Cognome5Column), [dt740_003].Cognome5Column.ColumnName)
            End Get
            Set
                Me.SetField(Me([dt740_003].Cognome5Column), value, [dt740_003].Cognome5Column.ColumnName)
            End Set
        End Property
        
        Public Property Nome5() As String
            Get
                Return Me.GetFieldString(Me([dt740_003].Nome5Column), [dt740_003].Nome5Column.ColumnName)
            End Get
            Set
                Me.SetField(Me([dt740_003].Nome5Column), value, [dt740_003].Nome5Column.ColumnName)
            End Set
        End Property
        
        Public Property Stampa5() As String
            Get
                Return Me.GetFieldString(Me([dt740_003].Stampa5Column), [dt740_003].Stampa5Column.ColumnName)
            End Get
            Set
                Me.SetField(Me([dt740_003].Stampa5Column), value, [dt740_003].Stampa5Column.ColumnName)
            End Set
        End Property
        
        Public Property DetrazD5() As Decimal
            Get
                Return Me.GetFieldDec(Me([dt740_003].DetrazD5Column), [dt740_003].DetrazD5Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me([dt740_003].DetrazD5Column), value, [dt740_003].DetrazD5Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property DetrazD5(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me([dt740_003].DetrazD5Column), [dt740_003].DetrazD5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property FlagDetr5() As String
            Get
                Return Me.GetFieldString(Me([dt740_003].FlagDetr5Column), [dt740_003].FlagDetr5Column.ColumnName)
            End Get
            Set
                Me.SetField(Me([dt740_003].FlagDetr5Column), value, [dt740_003].FlagDetr5Column.ColumnName)
            End Set
        End Property
        
        Public Property DetrazC5() As Decimal
            Get
                Return Me.GetFieldDec(Me([dt740_003].DetrazC5Column), [dt740_003].DetrazC5Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me([dt740_003].DetrazC5Column), value, [dt740_003].DetrazC5Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property DetrazC5(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me([dt740_003].DetrazC5Column), [dt740_003].DetrazC5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property DatNas5() As String
            Get
                Return Me.GetFieldString(Me([dt740_003].DatNas5Column), [dt740_003].DatNas5Column.ColumnName)
            End Get
            Set
                Me.SetField(Me([dt740_003].DatNas5Column), value, [dt740_003].DatNas5Column.ColumnName)
            End Set
        End Property
        
        Public Property NumMes5Man() As Short
            Get
                Return Me.GetFieldShort(Me([dt740_003].NumMes5ManColumn), [dt740_003].NumMes5ManColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me([dt740_003].NumMes5ManColumn), value, [dt740_003].NumMes5ManColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumMes5() As Short
            Get
                Return Me.GetFieldShort(Me([dt740_003].NumMes5Column), [dt740_003].NumMes5Column.ColumnName)
            End Get
            Set
                Me.SetField(Me([dt740_003].NumMes5Column), value, [dt740_003].NumMes5Column.ColumnName)
            End Set
        End Property
        
        Public Property CodFis5() As String
            Get
                Return Me.GetFieldString(Me([dt740_003].CodFis5Column), [dt740_003].CodFis5Column.ColumnName)
            End Get
            Set
                Me.SetField(Me([dt740_003].CodFis5Column), value, [dt740_003].CodFis5Column.ColumnName)
            End Set
        End Property
        
        Public Property CodCom5() As String
            Get
                Return Me.GetFieldString(Me([dt740_003].CodCom5Column), [dt740_003].CodCom5Column.ColumnName)
            End Get
            Set
                Me.SetField(Me([dt740_003].CodCom5Column), value, [dt740_003].CodCom5Column.ColumnName)
            End Set
        End Property
        
        Public Property Sesso5() As String
            Get
                Return Me.GetFieldString(Me([dt740_003].Sesso5Column), [dt740_003].Sesso5Column.ColumnName)
            End Get
            Set
                If ( _
                    value <> "" AndAlso Array.IndexOf(" |M|F".Split("|"c), value) < 0) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Sesso5 della tabella 740_003", value.ToString))
                Else
                    Me.SetField(Me([dt740_003].Sesso5Column), value, [dt740_003].Sesso5Column.ColumnName)
                End If
            End Set
        End Property
        
        Public Property Affidamento5() As String
            Get
                Return Me.GetFieldString(Me([dt740_003].Affidamento5Column), [dt740_003].Affidamento5Column.ColumnName)
            End Get
            Set
                Me.SetField(Me([dt740_003].Affidamento5Column), value, [dt740_003].Affidamento5Column.ColumnName)
            End Set
        End Property
        
        Public Property AffidoPre5() As String
            Get
                Return Me.GetFieldString(Me([dt740_003].AffidoPre5Column), [dt740_003].AffidoPre5Column.ColumnName)
            End Get
            Set
                Me.SetField(Me([dt740_003].AffidoPre5Column), value, [dt740_003].AffidoPre5Column.ColumnName)
            End Set
        End Property
    End Class
    
End Class
