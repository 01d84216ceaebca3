Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_015
    Inherits DataSetBase

    Partial Public Class _740_015Row
        Inherits DataRowBase

        Private dt740_015 As _740_015DataTable

        '''<summary>
        '''FlagEdit
        '''</summary>
        Public Property FlagEdit() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_015.FlagEditColumn), dt740_015.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(MyBase.Item(dt740_015.FlagEditColumn), value, dt740_015.FlagEditColumn.ColumnName)
            End Set
        End Property
        '''<summary>
        '''ChiavePadre
        '''</summary>
        Public Property ChiavePadre() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_015.ChiavePadreColumn), dt740_015.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(MyBase.Item(dt740_015.ChiavePadreColumn), value, dt740_015.ChiavePadreColumn.ColumnName)
            End Set
        End Property
        '''<summary>
        '''ChiaveCustom
        '''</summary>
        Public Property ChiaveCustom() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_015.ChiaveCustomColumn), dt740_015.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(MyBase.Item(dt740_015.ChiaveCustomColumn), value, dt740_015.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        '''<summary>
        '''Calc_E
        '''</summary>
        Public Property Calc_E() As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(dt740_015.Calc_EColumn), dt740_015.Calc_EColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Dim strValue As String = "0|1"    'legenda: "Valore letto |" & "testo visualizzato" 
                If Not strValue.Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_E della tabella 740_015", value.ToString), Global.Microsoft.VisualBasic.MsgBoxStyle.OkOnly, Nothing)
                Else
                    MyBase.SetField(MyBase.Item(dt740_015.Calc_EColumn), value, dt740_015.Calc_EColumn.ColumnName)
                End If

            End Set
        End Property
        '''<summary>
        '''ForzaQuadro
        '''</summary>
        Public Property ForzaQuadro() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_015.ForzaQuadroColumn), dt740_015.ForzaQuadroColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(MyBase.Item(dt740_015.ForzaQuadroColumn), value, dt740_015.ForzaQuadroColumn.ColumnName)
            End Set
        End Property
        '''<summary>
        '''QuadroChiuso
        '''</summary>
        Public Property QuadroChiuso() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_015.QuadroChiusoColumn), dt740_015.QuadroChiusoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(MyBase.Item(dt740_015.QuadroChiusoColumn), value, dt740_015.QuadroChiusoColumn.ColumnName)
            End Set
        End Property
        '''<summary>
        '''E1Codif
        '''</summary>
        Public Property E1Codif() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_015.E1CodifColumn), dt740_015.E1CodifColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(MyBase.Item(dt740_015.E1CodifColumn), value, dt740_015.E1CodifColumn.ColumnName)
            End Set
        End Property
        '''<summary>
        '''E1DesAt
        '''</summary>
        Public Property E1DesAt() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_015.E1DesAtColumn), dt740_015.E1DesAtColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(MyBase.Item(dt740_015.E1DesAtColumn), value, dt740_015.E1DesAtColumn.ColumnName)
            End Set
        End Property
        '''<summary>
        '''E1CauseStu
        '''</summary>
        Public Property E1CauseStu() As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(dt740_015.E1CauseStuColumn), dt740_015.E1CauseStuColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Dim strValue As String = "0|1|2|3|4|5|6|14"    'legenda: "Valore letto |" & "testo visualizzato" 
                If Not strValue.Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna E1CauseStu della tabella 740_015", value.ToString), Global.Microsoft.VisualBasic.MsgBoxStyle.OkOnly, Nothing)
                Else
                    MyBase.SetField(MyBase.Item(dt740_015.E1CauseStuColumn), value, dt740_015.E1CauseStuColumn.ColumnName)
                End If
            End Set
        End Property
        '''<summary>
        '''BarNonAplli
        '''</summary>
        Public Property BarNonAplli() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_015.BarNonAplliColumn), dt740_015.BarNonAplliColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(MyBase.Item(dt740_015.BarNonAplliColumn), value, dt740_015.BarNonAplliColumn.ColumnName)
            End Set
        End Property
        '''<summary>
        '''ContrMin
        '''</summary>
        Public Property ContrMin() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_015.ContrMinColumn), dt740_015.ContrMinColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(MyBase.Item(dt740_015.ContrMinColumn), value, dt740_015.ContrMinColumn.ColumnName)
            End Set
        End Property
        '''<summary>
        '''SoggIVS
        '''</summary>
        Public Property SoggIVS() As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(dt740_015.SoggIVSColumn), dt740_015.SoggIVSColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Dim strValue As String = "0|1"    'legenda: "Valore letto |" & "testo visualizzato" 
                If Not strValue.Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna SoggIVS della tabella 740_015", value.ToString), Global.Microsoft.VisualBasic.MsgBoxStyle.OkOnly, Nothing)
                Else
                    MyBase.SetField(MyBase.Item(dt740_015.SoggIVSColumn), value, dt740_015.SoggIVSColumn.ColumnName)
                End If
            End Set
        End Property
        '''<summary>
        '''RiformaSport
        '''</summary>
        Public Property RiformaSport() As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(dt740_015.RiformaSportColumn), dt740_015.RiformaSportColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Dim strValue As String = "0|1"    'legenda: "Valore letto |" & "testo visualizzato" 
                If Not strValue.Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna RiformaSport della tabella 740_015", value.ToString), Global.Microsoft.VisualBasic.MsgBoxStyle.OkOnly, Nothing)
                Else
                    MyBase.SetField(MyBase.Item(dt740_015.RiformaSportColumn), value, dt740_015.RiformaSportColumn.ColumnName)
                End If
            End Set
        End Property
        '''<summary>
        '''ReddCassaPrev
        '''</summary>
        Public Property ReddCassaPrev() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_015.ReddCassaPrevColumn), dt740_015.ReddCassaPrevColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(dt740_015.ReddCassaPrevColumn), value, dt740_015.ReddCassaPrevColumn.ColumnName)
            End Set
        End Property
        '''<summary>
        '''ReddCassaPrev
        '''</summary>
        Public ReadOnly Property ReddCassaPrev(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_015.ReddCassaPrevColumn), dt740_015.ReddCassaPrevColumn.ColumnName, bolNegative)
            End Get
        End Property
        '''<summary>
        '''Impatriati
        '''</summary>
        Public Property Impatriati() As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(dt740_015.ImpatriatiColumn), dt740_015.ImpatriatiColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Dim strValue As String = "0|1|2|4|5|6|7|8|9"    'legenda: "Valore letto |" & "testo visualizzato" 
                If Not strValue.Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Impatriati della tabella 740_015", value.ToString), Global.Microsoft.VisualBasic.MsgBoxStyle.OkOnly, Nothing)
                Else
                    MyBase.SetField(MyBase.Item(dt740_015.ImpatriatiColumn), value, dt740_015.ImpatriatiColumn.ColumnName)
                End If
            End Set
        End Property
        '''<summary>
        '''CodComAt
        '''</summary>
        Public Property CodComAt() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_015.CodComAtColumn), dt740_015.CodComAtColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(MyBase.Item(dt740_015.CodComAtColumn), value, dt740_015.CodComAtColumn.ColumnName)
            End Set
        End Property
        '''<summary>
        '''ComAt
        '''</summary>
        Public Property ComAt() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_015.ComAtColumn), dt740_015.ComAtColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(MyBase.Item(dt740_015.ComAtColumn), value, dt740_015.ComAtColumn.ColumnName)
            End Set
        End Property
        '''<summary>
        '''ProAt
        '''</summary>
        Public Property ProAt() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_015.ProAtColumn), dt740_015.ProAtColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(MyBase.Item(dt740_015.ProAtColumn), value, dt740_015.ProAtColumn.ColumnName)
            End Set
        End Property
        '''<summary>
        '''IndAt
        '''</summary>
        Public Property IndAt() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_015.IndAtColumn), dt740_015.IndAtColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(MyBase.Item(dt740_015.IndAtColumn), value, dt740_015.IndAtColumn.ColumnName)
            End Set
        End Property
        '''<summary>
        '''CapAt
        '''</summary>
        Public Property CapAt() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_015.CapAtColumn), dt740_015.CapAtColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(MyBase.Item(dt740_015.CapAtColumn), value, dt740_015.CapAtColumn.ColumnName)
            End Set
        End Property
        '''<summary>
        '''DatCessAtt
        '''</summary>
        Public Property DatCessAtt() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_015.DatCessAttColumn), dt740_015.DatCessAttColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(MyBase.Item(dt740_015.DatCessAttColumn), value, dt740_015.DatCessAttColumn.ColumnName)
            End Set
        End Property
        '''<summary>
        '''CodAteco
        '''</summary>
        Public Property CodAteco() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_015.CodAtecoColumn), dt740_015.CodAtecoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(MyBase.Item(dt740_015.CodAtecoColumn), value, dt740_015.CodAtecoColumn.ColumnName)
            End Set
        End Property
        '''<summary>
        '''DesAteco
        '''</summary>
        Public Property DesAteco() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_015.DesAtecoColumn), dt740_015.DesAtecoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(MyBase.Item(dt740_015.DesAtecoColumn), value, dt740_015.DesAtecoColumn.ColumnName)
            End Set
        End Property
        '''<summary>
        '''Q80c1
        '''</summary>
        Public Property Q80c1() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_015.Q80c1Column), dt740_015.Q80c1Column.ColumnName)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(dt740_015.Q80c1Column), value, dt740_015.Q80c1Column.ColumnName)
            End Set
        End Property
        '''<summary>
        '''Q80c1
        '''</summary>
        Public ReadOnly Property Q80c1(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_015.Q80c1Column), dt740_015.Q80c1Column.ColumnName, bolNegative)
            End Get
        End Property
        '''<summary>
        '''Q80c2
        '''</summary>
        Public Property Q80c2() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_015.Q80c2Column), dt740_015.Q80c2Column.ColumnName)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(dt740_015.Q80c2Column), value, dt740_015.Q80c2Column.ColumnName)
            End Set
        End Property
        '''<summary>
        '''Q80c2
        '''</summary>
        Public ReadOnly Property Q80c2(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_015.Q80c2Column), dt740_015.Q80c2Column.ColumnName, bolNegative)
            End Get
        End Property
        '''<summary>
        '''E2CUCausale
        '''</summary>
        Public Property E2CUCausale() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_015.E2CUCausaleColumn), dt740_015.E2CUCausaleColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(dt740_015.E2CUCausaleColumn), value, dt740_015.E2CUCausaleColumn.ColumnName)
            End Set
        End Property
        '''<summary>
        '''E2CUCausale
        '''</summary>
        Public ReadOnly Property E2CUCausale(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_015.E2CUCausaleColumn), dt740_015.E2CUCausaleColumn.ColumnName, bolNegative)
            End Get
        End Property
        '''<summary>
        '''E2AltriComp
        '''</summary>
        Public Property E2AltriComp() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_015.E2AltriCompColumn), dt740_015.E2AltriCompColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(dt740_015.E2AltriCompColumn), value, dt740_015.E2AltriCompColumn.ColumnName)
            End Set
        End Property
        '''<summary>
        '''E2AltriComp
        '''</summary>
        Public ReadOnly Property E2AltriComp(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_015.E2AltriCompColumn), dt740_015.E2AltriCompColumn.ColumnName, bolNegative)
            End Get
        End Property
        '''<summary>
        '''E2Red
        '''</summary>
        Public Property E2Red() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_015.E2RedColumn), dt740_015.E2RedColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(dt740_015.E2RedColumn), value, dt740_015.E2RedColumn.ColumnName)
            End Set
        End Property
        '''<summary>
        '''E2Red
        '''</summary>
        Public ReadOnly Property E2Red(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_015.E2RedColumn), dt740_015.E2RedColumn.ColumnName, bolNegative)
            End Get
        End Property
        '''<summary>
        '''E2
        '''</summary>
        Public Property E2() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_015.E2Column), dt740_015.E2Column.ColumnName)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(dt740_015.E2Column), value, dt740_015.E2Column.ColumnName)
            End Set
        End Property
        '''<summary>
        '''E2
        '''</summary>
        Public ReadOnly Property E2(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_015.E2Column), dt740_015.E2Column.ColumnName, bolNegative)
            End Get
        End Property
        '''<summary>
        '''E3AltreSpe
        '''</summary>
        Public Property E3AltreSpe() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_015.E3AltreSpeColumn), dt740_015.E3AltreSpeColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(dt740_015.E3AltreSpeColumn), value, dt740_015.E3AltreSpeColumn.ColumnName)
            End Set
        End Property
        '''<summary>
        '''E3AltreSpe
        '''</summary>
        Public ReadOnly Property E3AltreSpe(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_015.E3AltreSpeColumn), dt740_015.E3AltreSpeColumn.ColumnName, bolNegative)
            End Get
        End Property
    End Class
End Class
