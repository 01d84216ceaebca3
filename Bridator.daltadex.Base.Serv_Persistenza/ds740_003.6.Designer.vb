Partial Public Class ds740_003
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_003Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property AffidoPre7() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_003.AffidoPre7Column), Me.dt740_003.AffidoPre7Column.ColumnName)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_003.AffidoPre7Column), value, Me.dt740_003.AffidoPre7Column.ColumnName)
            End Set
        End Property
        
        Public Property NumMesManMarMax7() As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(Me.dt740_003.NumMesManMarMax7Column), Me.dt740_003.NumMesManMarMax7Column.ColumnName)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_003.NumMesManMarMax7Column), value, Me.dt740_003.NumMesManMarMax7Column.ColumnName)
            End Set
        End Property
        
        Public Property NumMesMarMax7() As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(Me.dt740_003.NumMesMarMax7Column), Me.dt740_003.NumMesMarMax7Column.ColumnName)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_003.NumMesMarMax7Column), value, Me.dt740_003.NumMesMarMax7Column.ColumnName)
            End Set
        End Property
        
        Public Property Parent8() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_003.Parent8Column), Me.dt740_003.Parent8Column.ColumnName)
            End Get
            Set
                If value <> "" AndAlso Array.IndexOf("  |F |A |FD|F1|1D".Split("|"c), value) < 0 Then
                    Dim msg As String = String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Parent8 della tabella 740_003", value.ToString)
                    MsgBox(msg)
                Else
                    MyBase.SetField(MyBase.Item(Me.dt740_003.Parent8Column), value, Me.dt740_003.Parent8Column.ColumnName)
                End If
            End Set
        End Property
        
        Public Property Cognome8() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_003.Cognome8Column), Me.dt740_003.Cognome8Column.ColumnName)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_003.Cognome8Column), value, Me.dt740_003.Cognome8Column.ColumnName)
            End Set
        End Property
        
        Public Property Nome8() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_003.Nome8Column), Me.dt740_003.Nome8Column.ColumnName)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_003.Nome8Column), value, Me.dt740_003.Nome8Column.ColumnName)
            End Set
        End Property
        
        Public Property Stampa8() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_003.Stampa8Column), Me.dt740_003.Stampa8Column.ColumnName)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_003.Stampa8Column), value, Me.dt740_003.Stampa8Column.ColumnName)
            End Set
        End Property
        
        Public Property DetrazD8() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_003.DetrazD8Column), Me.dt740_003.DetrazD8Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_003.DetrazD8Column), value, Me.dt740_003.DetrazD8Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property DetrazD8(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_003.DetrazD8Column), Me.dt740_003.DetrazD8Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property FlagDetr8() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_003.FlagDetr8Column), Me.dt740_003.FlagDetr8Column.ColumnName)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_003.FlagDetr8Column), value, Me.dt740_003.FlagDetr8Column.ColumnName)
            End Set
        End Property
        
        Public Property DetrazC8() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_003.DetrazC8Column), Me.dt740_003.DetrazC8Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_003.DetrazC8Column), value, Me.dt740_003.DetrazC8Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property DetrazC8(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_003.DetrazC8Column), Me.dt740_003.DetrazC8Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property DatNas8() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_003.DatNas8Column), Me.dt740_003.DatNas8Column.ColumnName)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_003.DatNas8Column), value, Me.dt740_003.DatNas8Column.ColumnName)
            End Set
        End Property
        
        Public Property NumMes8Man() As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(Me.dt740_003.NumMes8ManColumn), Me.dt740_003.NumMes8ManColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_003.NumMes8ManColumn), value, Me.dt740_003.NumMes8ManColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumMes8() As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(Me.dt740_003.NumMes8Column), Me.dt740_003.NumMes8Column.ColumnName)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_003.NumMes8Column), value, Me.dt740_003.NumMes8Column.ColumnName)
            End Set
        End Property
        
        Public Property CodFis8() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_003.CodFis8Column), Me.dt740_003.CodFis8Column.ColumnName)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_003.CodFis8Column), value, Me.dt740_003.CodFis8Column.ColumnName)
            End Set
        End Property
        
        Public Property CodCom8() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_003.CodCom8Column), Me.dt740_003.CodCom8Column.ColumnName)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_003.CodCom8Column), value, Me.dt740_003.CodCom8Column.ColumnName)
            End Set
        End Property
        
        Public Property Sesso8() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_003.Sesso8Column), Me.dt740_003.Sesso8Column.ColumnName)
            End Get
            Set
                If value <> "" AndAlso Array.IndexOf(" |M|F".Split("|"c), value) < 0 Then
                    Dim msg As String = String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Sesso8 della tabella 740_003", value.ToString)
                    MsgBox(msg)
                Else
                    MyBase.SetField(MyBase.Item(Me.dt740_003.Sesso8Column), value, Me.dt740_003.Sesso8Column.ColumnName)
                End If
            End Set
        End Property
        
        Public Property Affidamento8() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_003.Affidamento8Column), Me.dt740_003.Affidamento8Column.ColumnName)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_003.Affidamento8Column), value, Me.dt740_003.Affidamento8Column.ColumnName)
            End Set
        End Property
        
        Public Property AffidoPre8() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_003.AffidoPre8Column), Me.dt740_003.AffidoPre8Column.ColumnName)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_003.AffidoPre8Column), value, Me.dt740_003.AffidoPre8Column.ColumnName)
            End Set
        End Property
        
        Public Property NumMesManMarMax8() As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(Me.dt740_003.NumMesManMarMax8Column), Me.dt740_003.NumMesManMarMax8Column.ColumnName)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_003.NumMesManMarMax8Column), value, Me.dt740_003.NumMesManMarMax8Column.ColumnName)
            End Set
        End Property
        
        Public Property NumMesMarMax8() As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(Me.dt740_003.NumMesMarMax8Column), Me.dt740_003.NumMesMarMax8Column.ColumnName)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_003.NumMesMarMax8Column), value, Me.dt740_003.NumMesMarMax8Column.ColumnName)
            End Set
        End Property
        
        Public Property Parent9() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_003.Parent9Column), Me.dt740_003.Parent9Column.ColumnName)
            End Get
            Set
                If value <> "" AndAlso Array.IndexOf("  |F |A |FD|F1|1D".Split("|"c), value) < 0 Then
                    Dim msg As String = String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Parent9 della tabella 740_003", value.ToString)
                    MsgBox(msg)
                Else
                    MyBase.SetField(MyBase.Item(Me.dt740_003.Parent9Column), value, Me.dt740_003.Parent9Column.ColumnName)
                End If
            End Set
        End Property
        
        Public Property Cognome9() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_003.Cognome9Column), Me.dt740_003.Cognome9Column.ColumnName)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_003.Cognome9Column), value, Me.dt740_003.Cognome9Column.ColumnName)
            End Set
        End Property
        
        Public Property Nome9() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_003.Nome9Column), Me.dt740_003.Nome9Column.ColumnName)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_003.Nome9Column), value, Me.dt740_003.Nome9Column.ColumnName)
            End Set
        End Property
        
        Public Property Stampa9() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_003.Stampa9Column), Me.dt740_003.Stampa9Column.ColumnName)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_003.Stampa9Column), value, Me.dt740_003.Stampa9Column.ColumnName)
            End Set
        End Property
        
        Public Property DetrazD9() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_003.DetrazD9Column), Me.dt740_003.DetrazD9Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_003.DetrazD9Column), value, Me.dt740_003.DetrazD9Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property DetrazD9(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_003.DetrazD9Column), Me.dt740_003.DetrazD9Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property FlagDetr9() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_003.FlagDetr9Column), Me.dt740_003.FlagDetr9Column.ColumnName)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_003.FlagDetr9Column), value, Me.dt740_003.FlagDetr9Column.ColumnName)
            End Set
        End Property
        
        Public Property DetrazC9() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_003.DetrazC9Column), Me.dt740_003.DetrazC9Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_003.DetrazC9Column), value, Me.dt740_003.DetrazC9Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property DetrazC9(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_003.DetrazC9Column), Me.dt740_003.DetrazC9Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property DatNas9() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_003.DatNas9Column), Me.dt740_003.DatNas9Column.ColumnName)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_003.DatNas9Column), value, Me.dt740_003.DatNas9Column.ColumnName)
            End Set
        End Property
        
        Public Property NumMes9Man() As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(Me.dt740_003.NumMes9ManColumn), Me.dt740_003.NumMes9ManColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_003.NumMes9ManColumn), value, Me.dt740_003.NumMes9ManColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumMes9() As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(Me.dt740_003.NumMes9Column), Me.dt740_003.NumMes9Column.ColumnName)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_003.NumMes9Column), value, Me.dt740_003.NumMes9Column.ColumnName)
            End Set
        End Property
        
        Public Property CodFis9() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_003.CodFis9Column), Me.dt740_003.CodFis9Column.ColumnName)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_003.CodFis9Column), value, Me.dt740_003.CodFis9Column.ColumnName)
            End Set
        End Property
        
        Public Property CodCom9() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_003.CodCom9Column), Me.dt740_003.CodCom9Column.ColumnName)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_003.CodCom9Column), value, Me.dt740_003.CodCom9Column.ColumnName)
            End Set
        End Property
        
        Public Property Sesso9() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_003.Sesso9Column), Me.dt740_003.Sesso9Column.ColumnName)
            End Get
            Set
                If value <> "" AndAlso Array.IndexOf(" |M|F".Split("|"c), value) < 0 Then
                    Dim msg As String = String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Sesso9 della tabella 740_003", value.ToString)
                    MsgBox(msg)
                Else
                    MyBase.SetField(MyBase.Item(Me.dt740_003.Sesso9Column), value, Me.dt740_003.Sesso9Column.ColumnName)
                End If
            End Set
        End Property
        
    End Class
    
End Class
