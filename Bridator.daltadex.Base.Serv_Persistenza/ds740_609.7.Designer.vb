Option Strict Off
Option Explicit On


Partial Public Class ds740_609
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_609Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property P48Tot85() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_609.P48Tot85Column), dt740_609.P48Tot85Column.ColumnName, False)
            End Get
            Set
                SetField(Me(dt740_609.P48Tot85Column), value, dt740_609.P48Tot85Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P48Tot85(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_609.P48Tot85Column), dt740_609.P48Tot85Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P48Tot90() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_609.P48Tot90Column), dt740_609.P48Tot90Column.ColumnName, False)
            End Get
            Set
                SetField(Me(dt740_609.P48Tot90Column), value, dt740_609.P48Tot90Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P48Tot90(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_609.P48Tot90Column), dt740_609.P48Tot90Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P48Tot110() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_609.P48Tot110Column), dt740_609.P48Tot110Column.ColumnName, False)
            End Get
            Set
                SetField(Me(dt740_609.P48Tot110Column), value, dt740_609.P48Tot110Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P48Tot110(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_609.P48Tot110Column), dt740_609.P48Tot110Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P48TotBonusVerde() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_609.P48TotBonusVerdeColumn), dt740_609.P48TotBonusVerdeColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(dt740_609.P48TotBonusVerdeColumn), value, dt740_609.P48TotBonusVerdeColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P48TotBonusVerde(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_609.P48TotBonusVerdeColumn), dt740_609.P48TotBonusVerdeColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P49Tot60() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_609.P49Tot60Column), dt740_609.P49Tot60Column.ColumnName, False)
            End Get
            Set
                SetField(Me(dt740_609.P49Tot60Column), value, dt740_609.P49Tot60Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P49Tot60(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_609.P49Tot60Column), dt740_609.P49Tot60Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P49Tot50() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_609.P49Tot50Column), dt740_609.P49Tot50Column.ColumnName, False)
            End Get
            Set
                SetField(Me(dt740_609.P49Tot50Column), value, dt740_609.P49Tot50Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P49Tot50(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_609.P49Tot50Column), dt740_609.P49Tot50Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P49Tot65() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_609.P49Tot65Column), dt740_609.P49Tot65Column.ColumnName, False)
            End Get
            Set
                SetField(Me(dt740_609.P49Tot65Column), value, dt740_609.P49Tot65Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P49Tot65(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_609.P49Tot65Column), dt740_609.P49Tot65Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P49Tot70() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_609.P49Tot70Column), dt740_609.P49Tot70Column.ColumnName, False)
            End Get
            Set
                SetField(Me(dt740_609.P49Tot70Column), value, dt740_609.P49Tot70Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P49Tot70(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_609.P49Tot70Column), dt740_609.P49Tot70Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P49Tot75() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_609.P49Tot75Column), dt740_609.P49Tot75Column.ColumnName, False)
            End Get
            Set
                SetField(Me(dt740_609.P49Tot75Column), value, dt740_609.P49Tot75Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P49Tot75(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_609.P49Tot75Column), dt740_609.P49Tot75Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P49Tot80() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_609.P49Tot80Column), dt740_609.P49Tot80Column.ColumnName, False)
            End Get
            Set
                SetField(Me(dt740_609.P49Tot80Column), value, dt740_609.P49Tot80Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P49Tot80(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_609.P49Tot80Column), dt740_609.P49Tot80Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P49Tot85() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_609.P49Tot85Column), dt740_609.P49Tot85Column.ColumnName, False)
            End Get
            Set
                SetField(Me(dt740_609.P49Tot85Column), value, dt740_609.P49Tot85Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P49Tot85(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_609.P49Tot85Column), dt740_609.P49Tot85Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P49Tot90() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_609.P49Tot90Column), dt740_609.P49Tot90Column.ColumnName, False)
            End Get
            Set
                SetField(Me(dt740_609.P49Tot90Column), value, dt740_609.P49Tot90Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P49Tot90(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_609.P49Tot90Column), dt740_609.P49Tot90Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P49Tot110() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_609.P49Tot110Column), dt740_609.P49Tot110Column.ColumnName, False)
            End Get
            Set
                SetField(Me(dt740_609.P49Tot110Column), value, dt740_609.P49Tot110Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P49Tot110(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_609.P49Tot110Column), dt740_609.P49Tot110Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P49TotDetrRN() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_609.P49TotDetrRNColumn), dt740_609.P49TotDetrRNColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(dt740_609.P49TotDetrRNColumn), value, dt740_609.P49TotDetrRNColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P49TotDetrRN(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_609.P49TotDetrRNColumn), dt740_609.P49TotDetrRNColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P49TotBonusVerde() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_609.P49TotBonusVerdeColumn), dt740_609.P49TotBonusVerdeColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(dt740_609.P49TotBonusVerdeColumn), value, dt740_609.P49TotBonusVerdeColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P49TotBonusVerde(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_609.P49TotBonusVerdeColumn), dt740_609.P49TotBonusVerdeColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NumIns_P56() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_609.NumIns_P56Column), dt740_609.NumIns_P56Column.ColumnName, False)
            End Get
            Set
                SetField(Me(dt740_609.NumIns_P56Column), value, dt740_609.NumIns_P56Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NumIns_P56(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_609.NumIns_P56Column), dt740_609.NumIns_P56Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P56_Codice() As Short
            Get
                Return Me.GetFieldShort(Me(dt740_609.P56_CodiceColumn), dt740_609.P56_CodiceColumn.ColumnName)
            End Get
            Set
                If ("0|1|2|3|4|5".Contains(value.ToString()) = False) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P56_Codice della tabella 740_609", value.ToString()))
                Else
                    SetField(Me(dt740_609.P56_CodiceColumn), value, dt740_609.P56_CodiceColumn.ColumnName)
                End If
            End Set
        End Property
        
        Public Property P56_Anno() As String
            Get
                Return Me.GetFieldString(Me(dt740_609.P56_AnnoColumn), dt740_609.P56_AnnoColumn.ColumnName)
            End Get
            Set
                If (value <> "" AndAlso Array.IndexOf("    |2019|2020|2021|2022|2023|2024".Split("|"c), value) < 0) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P56_Anno della tabella 740_609", value.ToString()))
                Else
                    SetField(Me(dt740_609.P56_AnnoColumn), value, dt740_609.P56_AnnoColumn.ColumnName)
                End If
            End Set
        End Property
        
        Public Property P56_ImportoSpesa() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_609.P56_ImportoSpesaColumn), dt740_609.P56_ImportoSpesaColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(dt740_609.P56_ImportoSpesaColumn), value, dt740_609.P56_ImportoSpesaColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P56_ImportoSpesa(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_609.P56_ImportoSpesaColumn), dt740_609.P56_ImportoSpesaColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P56_Perc() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_609.P56_PercColumn), dt740_609.P56_PercColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(dt740_609.P56_PercColumn), value, dt740_609.P56_PercColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P56_Perc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_609.P56_PercColumn), dt740_609.P56_PercColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P56_Importo() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_609.P56_ImportoColumn), dt740_609.P56_ImportoColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(dt740_609.P56_ImportoColumn), value, dt740_609.P56_ImportoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P56_Importo(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_609.P56_ImportoColumn), dt740_609.P56_ImportoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P56_ImportoCalc() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_609.P56_ImportoCalcColumn), dt740_609.P56_ImportoCalcColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(dt740_609.P56_ImportoCalcColumn), value, dt740_609.P56_ImportoCalcColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P56_ImportoCalc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_609.P56_ImportoCalcColumn), dt740_609.P56_ImportoCalcColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P56_PerC4() As Short
            Get
                Return Me.GetFieldShort(Me(dt740_609.P56_PerC4Column), dt740_609.P56_PerC4Column.ColumnName)
            End Get
            Set
                If ("0|1|2|3".Contains(value.ToString()) = False) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P56_PerC4 della tabella 740_609", value.ToString()))
                Else
                    SetField(Me(dt740_609.P56_PerC4Column), value, dt740_609.P56_PerC4Column.ColumnName)
                End If
            End Set
        End Property
    End Class
    
End Class
