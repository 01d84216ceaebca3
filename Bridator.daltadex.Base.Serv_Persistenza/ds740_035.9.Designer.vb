Option Strict Off
Option Explicit On

Partial Public Class ds740_035
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_035Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property NumModRS401() As Short
            Get
                Return MyBase.GetFieldShort(Me(dt740_035.NumModRS401Column), dt740_035.NumModRS401Column.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(dt740_035.NumModRS401Column), value, dt740_035.NumModRS401Column.ColumnName)
            End Set
        End Property
        
        Public Property CodAiuto() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_035.CodAiutoColumn), dt740_035.CodAiutoColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(dt740_035.CodAiutoColumn), value, dt740_035.CodAiutoColumn.ColumnName)
            End Set
        End Property
        
        Public Property CodRegBase() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_035.CodRegBaseColumn), dt740_035.CodRegBaseColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(dt740_035.CodRegBaseColumn), value, dt740_035.CodRegBaseColumn.ColumnName)
            End Set
        End Property
        
        Public Property Quadro() As Short
            Get
                Return MyBase.GetFieldShort(Me(dt740_035.QuadroColumn), dt740_035.QuadroColumn.ColumnName)
            End Get
            Set
                If ("0|1|2|3|4|5|6|7|8|9|10|11|12|13|14|15|16|17|18|19|20|21|22|23|24".Contains(value.ToString) = false) Then
                    MsgBox(("Il valore "  _
                                    + (value.ToString + " non e' un valore ammesso nel combo associato alla colonna Quadro della tabella 740_035")), MsgBoxStyle.OkOnly, Nothing)
                Else
                    MyBase.SetField(Me(dt740_035.QuadroColumn), value, dt740_035.QuadroColumn.ColumnName)
                End If
            End Set
        End Property
        
        Public Property TipoNorma() As Short
            Get
                Return MyBase.GetFieldShort(Me(dt740_035.TipoNormaColumn), dt740_035.TipoNormaColumn.ColumnName)
            End Get
            Set
                If ("0|1|2|3|4|5".Contains(value.ToString) = false) Then
                    MsgBox(("Il valore "  _
                                    + (value.ToString + " non e' un valore ammesso nel combo associato alla colonna TipoNorma della tabella 740_035")), MsgBoxStyle.OkOnly, Nothing)
                Else
                    MyBase.SetField(Me(dt740_035.TipoNormaColumn), value, dt740_035.TipoNormaColumn.ColumnName)
                End If
            End Set
        End Property
        
        Public Property Anno() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_035.AnnoColumn), dt740_035.AnnoColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(dt740_035.AnnoColumn), value, dt740_035.AnnoColumn.ColumnName)
            End Set
        End Property
        
        Public Property Numero() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_035.NumeroColumn), dt740_035.NumeroColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(dt740_035.NumeroColumn), value, dt740_035.NumeroColumn.ColumnName)
            End Set
        End Property
        
        Public Property Articolo() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_035.ArticoloColumn), dt740_035.ArticoloColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(dt740_035.ArticoloColumn), value, dt740_035.ArticoloColumn.ColumnName)
            End Set
        End Property
        
        Public Property Estensione() As Short
            Get
                Return MyBase.GetFieldShort(Me(dt740_035.EstensioneColumn), dt740_035.EstensioneColumn.ColumnName)
            End Get
            Set
                If ("0|1|2|3|4|5|6|7|8|9|10|11|12|13|14|15|16|17|18|19|20|21|22|23|24|25|26|27|28|29|30|31".Contains(value.ToString) = false) Then
                    MsgBox(("Il valore "  _
                                    + (value.ToString + " non e' un valore ammesso nel combo associato alla colonna Estensione della tabella 740_035")), MsgBoxStyle.OkOnly, Nothing)
                Else
                    MyBase.SetField(Me(dt740_035.EstensioneColumn), value, dt740_035.EstensioneColumn.ColumnName)
                End If
            End Set
        End Property
        
        Public Property Comma_Num() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_035.Comma_NumColumn), dt740_035.Comma_NumColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(dt740_035.Comma_NumColumn), value, dt740_035.Comma_NumColumn.ColumnName)
            End Set
        End Property
        
        Public Property Comma_Est() As Short
            Get
                Return MyBase.GetFieldShort(Me(dt740_035.Comma_EstColumn), dt740_035.Comma_EstColumn.ColumnName)
            End Get
            Set
                If ("0|1|2|3|4|5|6|7|8|9|10|11|12|13|14|15|16|17|18|19|20|21|22|23|24|25|26|27|28|29|30|31".Contains(value.ToString) = false) Then
                    MsgBox(("Il valore "  _
                                    + (value.ToString + " non e' un valore ammesso nel combo associato alla colonna Comma_Est della tabella 740_035")), MsgBoxStyle.OkOnly, Nothing)
                Else
                    MyBase.SetField(Me(dt740_035.Comma_EstColumn), value, dt740_035.Comma_EstColumn.ColumnName)
                End If
            End Set
        End Property
        
        Public Property Comma_Let() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_035.Comma_LetColumn), dt740_035.Comma_LetColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(dt740_035.Comma_LetColumn), value, dt740_035.Comma_LetColumn.ColumnName)
            End Set
        End Property
        
        Public Property CodCar() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_035.CodCarColumn), dt740_035.CodCarColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(dt740_035.CodCarColumn), value, dt740_035.CodCarColumn.ColumnName)
            End Set
        End Property
        
        Public Property CodForGiu() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_035.CodForGiuColumn), dt740_035.CodForGiuColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(dt740_035.CodForGiuColumn), value, dt740_035.CodForGiuColumn.ColumnName)
            End Set
        End Property
        
        Public Property DimImpresa() As Short
            Get
                Return MyBase.GetFieldShort(Me(dt740_035.DimImpresaColumn), dt740_035.DimImpresaColumn.ColumnName)
            End Get
            Set
                If ("0|1|2|3|4|5".Contains(value.ToString) = false) Then
                    MsgBox(("Il valore "  _
                                    + (value.ToString + " non e' un valore ammesso nel combo associato alla colonna DimImpresa della tabella 740_035")), MsgBoxStyle.OkOnly, Nothing)
                Else
                    MyBase.SetField(Me(dt740_035.DimImpresaColumn), value, dt740_035.DimImpresaColumn.ColumnName)
                End If
            End Set
        End Property
        
        Public Property CodAtt() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_035.CodAttColumn), dt740_035.CodAttColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(dt740_035.CodAttColumn), value, dt740_035.CodAttColumn.ColumnName)
            End Set
        End Property
        
        Public Property Settore() As Short
            Get
                Return MyBase.GetFieldShort(Me(dt740_035.SettoreColumn), dt740_035.SettoreColumn.ColumnName)
            End Get
            Set
                If ("0|1|3|4|5".Contains(value.ToString) = false) Then
                    MsgBox(("Il valore "  _
                                    + (value.ToString + " non e' un valore ammesso nel combo associato alla colonna Settore della tabella 740_035")), MsgBoxStyle.OkOnly, Nothing)
                Else
                    MyBase.SetField(Me(dt740_035.SettoreColumn), value, dt740_035.SettoreColumn.ColumnName)
                End If
            End Set
        End Property
        
        Public Property TipoSIEG() As Short
            Get
                Return MyBase.GetFieldShort(Me(dt740_035.TipoSIEGColumn), dt740_035.TipoSIEGColumn.ColumnName)
            End Get
            Set
                If ("0|1|2|3|4|5|6|7|8|9|10|11|12|13".Contains(value.ToString) = false) Then
                    MsgBox(("Il valore "  _
                                    + (value.ToString + " non e' un valore ammesso nel combo associato alla colonna TipoSIEG della tabella 740_035")), MsgBoxStyle.OkOnly, Nothing)
                Else
                    MyBase.SetField(Me(dt740_035.TipoSIEGColumn), value, dt740_035.TipoSIEGColumn.ColumnName)
                End If
            End Set
        End Property
        
        Public Property Importo() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_035.ImportoColumn), dt740_035.ImportoColumn.ColumnName, false)
            End Get
            Set
                MyBase.SetField(Me(dt740_035.ImportoColumn), value, dt740_035.ImportoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Importo(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_035.ImportoColumn), dt740_035.ImportoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Importo_4() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_035.Importo_4Column), dt740_035.Importo_4Column.ColumnName, false)
            End Get
            Set
                MyBase.SetField(Me(dt740_035.Importo_4Column), value, dt740_035.Importo_4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Importo_4(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_035.Importo_4Column), dt740_035.Importo_4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Importo_5() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_035.Importo_5Column), dt740_035.Importo_5Column.ColumnName, false)
            End Get
            Set
                MyBase.SetField(Me(dt740_035.Importo_5Column), value, dt740_035.Importo_5Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Importo_5(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_035.Importo_5Column), dt740_035.Importo_5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Importo_No4_5() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_035.Importo_No4_5Column), dt740_035.Importo_No4_5Column.ColumnName, false)
            End Get
            Set
                MyBase.SetField(Me(dt740_035.Importo_No4_5Column), value, dt740_035.Importo_No4_5Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Importo_No4_5(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_035.Importo_No4_5Column), dt740_035.Importo_No4_5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property DataIni() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_035.DataIniColumn), dt740_035.DataIniColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(dt740_035.DataIniColumn), value, dt740_035.DataIniColumn.ColumnName)
            End Set
        End Property
        
        Public Property DataFin() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_035.DataFinColumn), dt740_035.DataFinColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(dt740_035.DataFinColumn), value, dt740_035.DataFinColumn.ColumnName)
            End Set
        End Property
        
        Public Property CodRegProg() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_035.CodRegProgColumn), dt740_035.CodRegProgColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(dt740_035.CodRegProgColumn), value, dt740_035.CodRegProgColumn.ColumnName)
            End Set
        End Property
        
        Public Property Obbiettivo() As Short
            Get
                Return MyBase.GetFieldShort(Me(dt740_035.ObbiettivoColumn), dt740_035.ObbiettivoColumn.ColumnName)
            End Get
            Set
                If ("0|1|2|3|4".Contains(value.ToString) = false) Then
                    MsgBox(("Il valore "  _
                                    + (value.ToString + " non e' un valore ammesso nel combo associato alla colonna Obbiettivo della tabella 740_035")), MsgBoxStyle.OkOnly, Nothing)
                Else
                    MyBase.SetField(Me(dt740_035.ObbiettivoColumn), value, dt740_035.ObbiettivoColumn.ColumnName)
                End If
            End Set
        End Property
        
        Public Property TipologiaCosti() As Short
            Get
                Return MyBase.GetFieldShort(Me(dt740_035.TipologiaCostiColumn), dt740_035.TipologiaCostiColumn.ColumnName)
            End Get
            Set
                If ("0|1|2|3|4|5|6|7|8|9|10|11|12|13|14|15|16|17|18|19|20|31".Contains(value.ToString) = false) Then
                    MsgBox(("Il valore "  _
                                    + (value.ToString + " non e' un valore ammesso nel combo associato alla colonna TipologiaCosti della tabella 740_035")), MsgBoxStyle.OkOnly, Nothing)
                Else
                    MyBase.SetField(Me(dt740_035.TipologiaCostiColumn), value, dt740_035.TipologiaCostiColumn.ColumnName)
                End If
            End Set
        End Property
        
        Public Property CostiAgev() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_035.CostiAgevColumn), dt740_035.CostiAgevColumn.ColumnName, false)
            End Get
            Set
                MyBase.SetField(Me(dt740_035.CostiAgevColumn), value, dt740_035.CostiAgevColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property CostiAgev(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_035.CostiAgevColumn), dt740_035.CostiAgevColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property IntAiuto() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_035.IntAiutoColumn), dt740_035.IntAiutoColumn.ColumnName, false)
            End Get
            Set
                MyBase.SetField(Me(dt740_035.IntAiutoColumn), value, dt740_035.IntAiutoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property IntAiuto(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_035.IntAiutoColumn), dt740_035.IntAiutoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class
