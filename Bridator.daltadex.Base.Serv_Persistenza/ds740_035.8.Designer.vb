Partial Public Class ds740_035
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_035Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property S115TotPassivo_Flag() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_035.S115TotPassivo_FlagColumn), Me.dt740_035.S115TotPassivo_FlagColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_035.S115TotPassivo_FlagColumn), value, Me.dt740_035.S115TotPassivo_FlagColumn.ColumnName)
            End Set
        End Property
        
        Public Property S115TotPassivo() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_035.S115TotPassivoColumn), Me.dt740_035.S115TotPassivoColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_035.S115TotPassivoColumn), value, Me.dt740_035.S115TotPassivoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S115TotPassivo(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_035.S115TotPassivoColumn), Me.dt740_035.S115TotPassivoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S116Ric() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_035.S116RicColumn), Me.dt740_035.S116RicColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_035.S116RicColumn), value, Me.dt740_035.S116RicColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S116Ric(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_035.S116RicColumn), Me.dt740_035.S116RicColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S117_c1CostiDip() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_035.S117_c1CostiDipColumn), Me.dt740_035.S117_c1CostiDipColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_035.S117_c1CostiDipColumn), value, Me.dt740_035.S117_c1CostiDipColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S117_c1CostiDip(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_035.S117_c1CostiDipColumn), Me.dt740_035.S117_c1CostiDipColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S117_c2Costi() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_035.S117_c2CostiColumn), Me.dt740_035.S117_c2CostiColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_035.S117_c2CostiColumn), value, Me.dt740_035.S117_c2CostiColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S117_c2Costi(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_035.S117_c2CostiColumn), Me.dt740_035.S117_c2CostiColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S118_c1NumAtti() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_035.S118_c1NumAttiColumn), Me.dt740_035.S118_c1NumAttiColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_035.S118_c1NumAttiColumn), value, Me.dt740_035.S118_c1NumAttiColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S118_c1NumAtti(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_035.S118_c1NumAttiColumn), Me.dt740_035.S118_c1NumAttiColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S118_c2Minusv() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_035.S118_c2MinusvColumn), Me.dt740_035.S118_c2MinusvColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_035.S118_c2MinusvColumn), value, Me.dt740_035.S118_c2MinusvColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S118_c2Minusv(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_035.S118_c2MinusvColumn), Me.dt740_035.S118_c2MinusvColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S119_c1NumAtti() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_035.S119_c1NumAttiColumn), Me.dt740_035.S119_c1NumAttiColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_035.S119_c1NumAttiColumn), value, Me.dt740_035.S119_c1NumAttiColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S119_c1NumAtti(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_035.S119_c1NumAttiColumn), Me.dt740_035.S119_c1NumAttiColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S119_c2Minusv() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_035.S119_c2MinusvColumn), Me.dt740_035.S119_c2MinusvColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_035.S119_c2MinusvColumn), value, Me.dt740_035.S119_c2MinusvColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S119_c2Minusv(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_035.S119_c2MinusvColumn), Me.dt740_035.S119_c2MinusvColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S119_c3NumAtti() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_035.S119_c3NumAttiColumn), Me.dt740_035.S119_c3NumAttiColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_035.S119_c3NumAttiColumn), value, Me.dt740_035.S119_c3NumAttiColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S119_c3NumAtti(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_035.S119_c3NumAttiColumn), Me.dt740_035.S119_c3NumAttiColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S119_c4Minusv() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_035.S119_c4MinusvColumn), Me.dt740_035.S119_c4MinusvColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_035.S119_c4MinusvColumn), value, Me.dt740_035.S119_c4MinusvColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S119_c4Minusv(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_035.S119_c4MinusvColumn), Me.dt740_035.S119_c4MinusvColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S119_c5Divid() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_035.S119_c5DividColumn), Me.dt740_035.S119_c5DividColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_035.S119_c5DividColumn), value, Me.dt740_035.S119_c5DividColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S119_c5Divid(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_035.S119_c5DividColumn), Me.dt740_035.S119_c5DividColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S120VarCritVal() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_035.S120VarCritValColumn), Me.dt740_035.S120VarCritValColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_035.S120VarCritValColumn), value, Me.dt740_035.S120VarCritValColumn.ColumnName)
            End Set
        End Property
        
        Public Property S136ComDoc() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_035.S136ComDocColumn), Me.dt740_035.S136ComDocColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_035.S136ComDocColumn), value, Me.dt740_035.S136ComDocColumn.ColumnName)
            End Set
        End Property
        
        Public Property S140Conserv() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_035.S140ConservColumn), Me.dt740_035.S140ConservColumn.ColumnName)
            End Get
            Set
                If Not ("0|1|2").Contains(value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna S140Conserv della tabella 740_035", value.ToString))
                Else
                    MyBase.SetField(Me(Me.dt740_035.S140ConservColumn), value, Me.dt740_035.S140ConservColumn.ColumnName)
                End If
            End Set
        End Property
        
        Public Property S147Opzione() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_035.S147OpzioneColumn), Me.dt740_035.S147OpzioneColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_035.S147OpzioneColumn), value, Me.dt740_035.S147OpzioneColumn.ColumnName)
            End Set
        End Property
        
        Public Property S147PossessoDoc() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_035.S147PossessoDocColumn), Me.dt740_035.S147PossessoDocColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_035.S147PossessoDocColumn), value, Me.dt740_035.S147PossessoDocColumn.ColumnName)
            End Set
        End Property
        
        Public Property S147Comunicazione() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_035.S147ComunicazioneColumn), Me.dt740_035.S147ComunicazioneColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_035.S147ComunicazioneColumn), value, Me.dt740_035.S147ComunicazioneColumn.ColumnName)
            End Set
        End Property
        
        Public Property S147IdRuling() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_035.S147IdRulingColumn), Me.dt740_035.S147IdRulingColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_035.S147IdRulingColumn), value, Me.dt740_035.S147IdRulingColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumPatentBox() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_035.NumPatentBoxColumn), Me.dt740_035.NumPatentBoxColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_035.NumPatentBoxColumn), value, Me.dt740_035.NumPatentBoxColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumRighiObbInfo() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_035.NumRighiObbInfoColumn), Me.dt740_035.NumRighiObbInfoColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_035.NumRighiObbInfoColumn), value, Me.dt740_035.NumRighiObbInfoColumn.ColumnName)
            End Set
        End Property
        
        Public Property S375() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_035.S375Column), Me.dt740_035.S375Column.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_035.S375Column), value, Me.dt740_035.S375Column.ColumnName)
            End Set
        End Property
        
        Public Property S376() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_035.S376Column), Me.dt740_035.S376Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_035.S376Column), value, Me.dt740_035.S376Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S376(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_035.S376Column), Me.dt740_035.S376Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S377() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_035.S377Column), Me.dt740_035.S377Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_035.S377Column), value, Me.dt740_035.S377Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S377(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_035.S377Column), Me.dt740_035.S377Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S378() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_035.S378Column), Me.dt740_035.S378Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_035.S378Column), value, Me.dt740_035.S378Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S378(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_035.S378Column), Me.dt740_035.S378Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S381() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_035.S381Column), Me.dt740_035.S381Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_035.S381Column), value, Me.dt740_035.S381Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S381(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_035.S381Column), Me.dt740_035.S381Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S382() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_035.S382Column), Me.dt740_035.S382Column.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_035.S382Column), value, Me.dt740_035.S382Column.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
