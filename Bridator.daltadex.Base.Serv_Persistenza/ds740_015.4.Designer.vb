Option Strict Off
Option Explicit On

Partial Public Class ds740_015
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_015Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property TassReddConc_Calc() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_015.TassReddConc_CalcColumn), Me.dt740_015.TassReddConc_CalcColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_015.TassReddConc_CalcColumn), value, Me.dt740_015.TassReddConc_CalcColumn.ColumnName)
            End Set
        End Property
        
        Public Property TassReddConc_Combo() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_015.TassReddConc_ComboColumn), Me.dt740_015.TassReddConc_ComboColumn.ColumnName)
            End Get
            Set
                If Not "0|1|2".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TassReddConc_Combo della tabella 740_015", value.ToString))
                Else
                    MyBase.SetField(Me(Me.dt740_015.TassReddConc_ComboColumn), value, Me.dt740_015.TassReddConc_ComboColumn.ColumnName)
                End If
            End Set
        End Property
        
        Public Overloads Property P04Reddito() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_015.P04RedditoColumn), Me.dt740_015.P04RedditoColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_015.P04RedditoColumn), value, Me.dt740_015.P04RedditoColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property P04Reddito(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_015.P04RedditoColumn), Me.dt740_015.P04RedditoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property CP2ReddConcNM() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_015.CP2ReddConcNMColumn), Me.dt740_015.CP2ReddConcNMColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_015.CP2ReddConcNMColumn), value, Me.dt740_015.CP2ReddConcNMColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property CP2ReddConcNM(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_015.CP2ReddConcNMColumn), Me.dt740_015.CP2ReddConcNMColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property CP2ReddCPBNM() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_015.CP2ReddCPBNMColumn), Me.dt740_015.CP2ReddCPBNMColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_015.CP2ReddCPBNMColumn), value, Me.dt740_015.CP2ReddCPBNMColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property CP2ReddCPBNM(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_015.CP2ReddCPBNMColumn), Me.dt740_015.CP2ReddCPBNMColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property CP2TassazioneNM() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_015.CP2TassazioneNMColumn), Me.dt740_015.CP2TassazioneNMColumn.ColumnName)
            End Get
            Set
                If Not "0|1|2".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CP2TassazioneNM della tabella 740_015", value.ToString))
                Else
                    MyBase.SetField(Me(Me.dt740_015.CP2TassazioneNMColumn), value, Me.dt740_015.CP2TassazioneNMColumn.ColumnName)
                End If
            End Set
        End Property
        
        Public Property SoggOutRegimeF() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_015.SoggOutRegimeFColumn), Me.dt740_015.SoggOutRegimeFColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_015.SoggOutRegimeFColumn), value, Me.dt740_015.SoggOutRegimeFColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads Property CP2ReddConc() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_015.CP2ReddConcColumn), Me.dt740_015.CP2ReddConcColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_015.CP2ReddConcColumn), value, Me.dt740_015.CP2ReddConcColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property CP2ReddConc(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_015.CP2ReddConcColumn), Me.dt740_015.CP2ReddConcColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property CP2ReddCPB() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_015.CP2ReddCPBColumn), Me.dt740_015.CP2ReddCPBColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_015.CP2ReddCPBColumn), value, Me.dt740_015.CP2ReddCPBColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property CP2ReddCPB(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_015.CP2ReddCPBColumn), Me.dt740_015.CP2ReddCPBColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property CP2Imponibile() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_015.CP2ImponibileColumn), Me.dt740_015.CP2ImponibileColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_015.CP2ImponibileColumn), value, Me.dt740_015.CP2ImponibileColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property CP2Imponibile(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_015.CP2ImponibileColumn), Me.dt740_015.CP2ImponibileColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property CP2IndiceISA() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_015.CP2IndiceISAColumn), Me.dt740_015.CP2IndiceISAColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_015.CP2IndiceISAColumn), value, Me.dt740_015.CP2IndiceISAColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property CP2IndiceISA(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_015.CP2IndiceISAColumn), Me.dt740_015.CP2IndiceISAColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property CP2Aliquota_Flag() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_015.CP2Aliquota_FlagColumn), Me.dt740_015.CP2Aliquota_FlagColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_015.CP2Aliquota_FlagColumn), value, Me.dt740_015.CP2Aliquota_FlagColumn.ColumnName)
            End Set
        End Property
        
        Public Property CP2Aliquota() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_015.CP2AliquotaColumn), Me.dt740_015.CP2AliquotaColumn.ColumnName)
            End Get
            Set
                If Not "0|1|2|3|4|5".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CP2Aliquota della tabella 740_015", value.ToString))
                Else
                    MyBase.SetField(Me(Me.dt740_015.CP2AliquotaColumn), value, Me.dt740_015.CP2AliquotaColumn.ColumnName)
                End If
            End Set
        End Property
        
        Public Overloads Property CP2Imposta() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_015.CP2ImpostaColumn), Me.dt740_015.CP2ImpostaColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_015.CP2ImpostaColumn), value, Me.dt740_015.CP2ImpostaColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property CP2Imposta(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_015.CP2ImpostaColumn), Me.dt740_015.CP2ImpostaColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property CP2Imposta31() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_015.CP2Imposta31Column), Me.dt740_015.CP2Imposta31Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_015.CP2Imposta31Column), value, Me.dt740_015.CP2Imposta31Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property CP2Imposta31(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_015.CP2Imposta31Column), Me.dt740_015.CP2Imposta31Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property CP3NumMod() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_015.CP3NumModColumn), Me.dt740_015.CP3NumModColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_015.CP3NumModColumn), value, Me.dt740_015.CP3NumModColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads Property CP3TotImp() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_015.CP3TotImpColumn), Me.dt740_015.CP3TotImpColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_015.CP3TotImpColumn), value, Me.dt740_015.CP3TotImpColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property CP3TotImp(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_015.CP3TotImpColumn), Me.dt740_015.CP3TotImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property CalcCP8Plusvalenze() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_015.CalcCP8PlusvalenzeColumn), Me.dt740_015.CalcCP8PlusvalenzeColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_015.CalcCP8PlusvalenzeColumn), value, Me.dt740_015.CalcCP8PlusvalenzeColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads Property CP8Plusvalenze() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_015.CP8PlusvalenzeColumn), Me.dt740_015.CP8PlusvalenzeColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_015.CP8PlusvalenzeColumn), value, Me.dt740_015.CP8PlusvalenzeColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property CP8Plusvalenze(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_015.CP8PlusvalenzeColumn), Me.dt740_015.CP8PlusvalenzeColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property CP8RedditiPartec() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_015.CP8RedditiPartecColumn), Me.dt740_015.CP8RedditiPartecColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_015.CP8RedditiPartecColumn), value, Me.dt740_015.CP8RedditiPartecColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property CP8RedditiPartec(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_015.CP8RedditiPartecColumn), Me.dt740_015.CP8RedditiPartecColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property CalcCP8CessClie() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_015.CalcCP8CessClieColumn), Me.dt740_015.CalcCP8CessClieColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_015.CalcCP8CessClieColumn), value, Me.dt740_015.CalcCP8CessClieColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads Property CP8CessClie() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_015.CP8CessClieColumn), Me.dt740_015.CP8CessClieColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_015.CP8CessClieColumn), value, Me.dt740_015.CP8CessClieColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property CP8CessClie(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_015.CP8CessClieColumn), Me.dt740_015.CP8CessClieColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property CalcCP8Minusvalenze() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_015.CalcCP8MinusvalenzeColumn), Me.dt740_015.CalcCP8MinusvalenzeColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_015.CalcCP8MinusvalenzeColumn), value, Me.dt740_015.CalcCP8MinusvalenzeColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads Property CP8Minusvalenze() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_015.CP8MinusvalenzeColumn), Me.dt740_015.CP8MinusvalenzeColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_015.CP8MinusvalenzeColumn), value, Me.dt740_015.CP8MinusvalenzeColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property CP8Minusvalenze(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_015.CP8MinusvalenzeColumn), Me.dt740_015.CP8MinusvalenzeColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property CP9RedditConc() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_015.CP9RedditConcColumn), Me.dt740_015.CP9RedditConcColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_015.CP9RedditConcColumn), value, Me.dt740_015.CP9RedditConcColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property CP9RedditConc(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_015.CP9RedditConcColumn), Me.dt740_015.CP9RedditConcColumn.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class
