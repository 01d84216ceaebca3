Option Strict Off
Option Explicit On

Partial Public Class ds740_009
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_009Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property P56_PerC4() As Short
            Get
				Return Me.GetFieldShort(Me(Me.dt740_009.P56_PerC4Column),Me.dt740_009.P56_PerC4Column.ColumnName)
			End Get
            Set
				If "0|1|2|3".Contains(value.ToString()) = False Then
					MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P56_PerC4 della tabella 740_009", value.ToString()))
					return
				End If             			    
				Dim myobj AS Object= Me(Me.dt740_009.P56_PerC4Column)
		
				Me.SetField(Of Short)(myobj, value, Me.dt740_009.P56_PerC4Column.ColumnName)
				   
				Me(Me.dt740_009.P56_PerC4Column) = myobj			                     
			End Set
        End Property
        
        Public Property P56_Rata() As Short
            Get
				Return Me.GetFieldShort(Me(Me.dt740_009.P56_RataColumn),Me.dt740_009.P56_RataColumn.ColumnName)
			End Get
            Set
				If "0|2|3".Contains(value.ToString()) = False Then
					MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P56_Rata della tabella 740_009", value.ToString()))
					return
				End If             			    
				Dim myobj AS Object= Me(Me.dt740_009.P56_RataColumn)
		
				Me.SetField(Of Short)(myobj, value, Me.dt740_009.P56_RataColumn.ColumnName)
				   
				Me(Me.dt740_009.P56_RataColumn) = myobj			                     
			End Set
        End Property
        
        Public Property P56_Opzione() As String
            Get
				Return Me.GetFieldString(Me(Me.dt740_009.P56_OpzioneColumn),Me.dt740_009.P56_OpzioneColumn.ColumnName)
			End Get
            Set
				Dim myobj as Object=Me(Me.dt740_009.P56_OpzioneColumn)
					Me.SetField(Of string)(myobj, value, Me.dt740_009.P56_OpzioneColumn.ColumnName)
				Me(Me.dt740_009.P56_OpzioneColumn)=myobj
			End Set
        End Property
        
        Public Property P56_ImportoRata() As Long
            Get
				Return Me.GetFieldlong(Me(Me.dt740_009.P56_ImportoRataColumn),Me.dt740_009.P56_ImportoRataColumn.ColumnName)
			End Get
            Set
				Dim myobj as Object=Me(Me.dt740_009.P56_ImportoRataColumn)
					Me.SetField(Of Long)(myobj, value, Me.dt740_009.P56_ImportoRataColumn.ColumnName)
				Me(Me.dt740_009.P56_ImportoRataColumn)=myobj
			End Set
        End Property
        
        Public ReadOnly Property P56_ImportoRata(ByVal bolNegative As Boolean) As Long
            Get
				Return Me.GetFieldlong(Me(Me.dt740_009.P56_ImportoRataColumn),Me.dt740_009.P56_ImportoRataColumn.ColumnName,bolNegative)
			End Get
        End Property
        
        Public Property P56_TotRataSpett() As Long
            Get
				Return Me.GetFieldlong(Me(Me.dt740_009.P56_TotRataSpettColumn),Me.dt740_009.P56_TotRataSpettColumn.ColumnName)
			End Get
            Set
				Dim myobj as Object=Me(Me.dt740_009.P56_TotRataSpettColumn)
					Me.SetField(Of Long)(myobj, value, Me.dt740_009.P56_TotRataSpettColumn.ColumnName)
				Me(Me.dt740_009.P56_TotRataSpettColumn)=myobj
			End Set
        End Property
        
        Public ReadOnly Property P56_TotRataSpett(ByVal bolNegative As Boolean) As Long
            Get
				Return Me.GetFieldlong(Me(Me.dt740_009.P56_TotRataSpettColumn),Me.dt740_009.P56_TotRataSpettColumn.ColumnName,bolNegative)
			End Get
        End Property
        
        Public Property P56_TotRataSpett56() As Long
            Get
				Return Me.GetFieldlong(Me(Me.dt740_009.P56_TotRataSpett56Column),Me.dt740_009.P56_TotRataSpett56Column.ColumnName)
			End Get
            Set
				Dim myobj as Object=Me(Me.dt740_009.P56_TotRataSpett56Column)
					Me.SetField(Of Long)(myobj, value, Me.dt740_009.P56_TotRataSpett56Column.ColumnName)
				Me(Me.dt740_009.P56_TotRataSpett56Column)=myobj
			End Set
        End Property
        
        Public ReadOnly Property P56_TotRataSpett56(ByVal bolNegative As Boolean) As Long
            Get
				Return Me.GetFieldlong(Me(Me.dt740_009.P56_TotRataSpett56Column),Me.dt740_009.P56_TotRataSpett56Column.ColumnName,bolNegative)
			End Get
        End Property
        
        Public Property NumIns_P56C() As Long
            Get
				Return Me.GetFieldlong(Me(Me.dt740_009.NumIns_P56CColumn),Me.dt740_009.NumIns_P56CColumn.ColumnName)
			End Get
            Set
				Dim myobj as Object=Me(Me.dt740_009.NumIns_P56CColumn)
					Me.SetField(Of Long)(myobj, value, Me.dt740_009.NumIns_P56CColumn.ColumnName)
				Me(Me.dt740_009.NumIns_P56CColumn)=myobj
			End Set
        End Property
        
        Public ReadOnly Property NumIns_P56C(ByVal bolNegative As Boolean) As Long
            Get
				Return Me.GetFieldlong(Me(Me.dt740_009.NumIns_P56CColumn),Me.dt740_009.NumIns_P56CColumn.ColumnName,bolNegative)
			End Get
        End Property
        
        Public Property P56_ParIva() As String
            Get
				Return Me.GetFieldString(Me(Me.dt740_009.P56_ParIvaColumn),Me.dt740_009.P56_ParIvaColumn.ColumnName)
			End Get
            Set
				Dim myobj as Object=Me(Me.dt740_009.P56_ParIvaColumn)
					Me.SetField(Of string)(myobj, value, Me.dt740_009.P56_ParIvaColumn.ColumnName)
				Me(Me.dt740_009.P56_ParIvaColumn)=myobj
			End Set
        End Property
        
        Public Property P56_Codice2() As Short
            Get
				Return Me.GetFieldShort(Me(Me.dt740_009.P56_Codice2Column),Me.dt740_009.P56_Codice2Column.ColumnName)
			End Get
            Set
				If "0|2|3|4|5".Contains(value.ToString()) = False Then
					MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P56_Codice2 della tabella 740_009", value.ToString()))
					return
				End If             			    
				Dim myobj AS Object= Me(Me.dt740_009.P56_Codice2Column)
		
				Me.SetField(Of Short)(myobj, value, Me.dt740_009.P56_Codice2Column.ColumnName)
				   
				Me(Me.dt740_009.P56_Codice2Column) = myobj			                     
			End Set
        End Property
        
        Public Property P56_Anno2() As String
            Get
				Return Me.GetFieldString(Me(Me.dt740_009.P56_Anno2Column),Me.dt740_009.P56_Anno2Column.ColumnName)
			End Get
            Set
				If value <> "" AndAlso Array.IndexOf("    |2019|2020|2021|2022|2023|2024".Split("|"c), value) < 0 Then
					MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P56_Anno2 della tabella 740_009", value))
					return
				End If             			    
				Dim myobj AS Object= Me(Me.dt740_009.P56_Anno2Column)
		
				Me.SetField(Of String)(myobj, value, Me.dt740_009.P56_Anno2Column.ColumnName)
				   
				Me(Me.dt740_009.P56_Anno2Column) = myobj			                     
			End Set
        End Property
        
        Public Property P56_ImportoSpesa2() As Decimal
            Get
				Return Me.GetFieldDec(Me(Me.dt740_009.P56_ImportoSpesa2Column),Me.dt740_009.P56_ImportoSpesa2Column.ColumnName)
			End Get
            Set
				Dim myobj as Object=Me(Me.dt740_009.P56_ImportoSpesa2Column)
					Me.SetField(Of Decimal)(myobj, value, Me.dt740_009.P56_ImportoSpesa2Column.ColumnName)
				Me(Me.dt740_009.P56_ImportoSpesa2Column)=myobj
			End Set
        End Property
        
        Public ReadOnly Property P56_ImportoSpesa2(ByVal bolNegative As Boolean) As Decimal
            Get
				Return Me.GetFieldDec(Me(Me.dt740_009.P56_ImportoSpesa2Column),Me.dt740_009.P56_ImportoSpesa2Column.ColumnName,bolNegative)
			End Get
        End Property
        
        Public Property P56_ImportoCalc2() As Long
            Get
				Return Me.GetFieldlong(Me(Me.dt740_009.P56_ImportoCalc2Column),Me.dt740_009.P56_ImportoCalc2Column.ColumnName)
			End Get
            Set
				Dim myobj as Object=Me(Me.dt740_009.P56_ImportoCalc2Column)
					Me.SetField(Of Long)(myobj, value, Me.dt740_009.P56_ImportoCalc2Column.ColumnName)
				Me(Me.dt740_009.P56_ImportoCalc2Column)=myobj
			End Set
        End Property
        
        Public ReadOnly Property P56_ImportoCalc2(ByVal bolNegative As Boolean) As Long
            Get
				Return Me.GetFieldlong(Me(Me.dt740_009.P56_ImportoCalc2Column),Me.dt740_009.P56_ImportoCalc2Column.ColumnName,bolNegative)
			End Get
        End Property
        
        Public Property P56_Per2C4() As Short
            Get
				Return Me.GetFieldShort(Me(Me.dt740_009.P56_Per2C4Column),Me.dt740_009.P56_Per2C4Column.ColumnName)
			End Get
            Set
				If "0|1|2|3".Contains(value.ToString()) = False Then
					MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P56_Per2C4 della tabella 740_009", value.ToString()))
					return
				End If             			    
				Dim myobj AS Object= Me(Me.dt740_009.P56_Per2C4Column)
		
				Me.SetField(Of Short)(myobj, value, Me.dt740_009.P56_Per2C4Column.ColumnName)
				   
				Me(Me.dt740_009.P56_Per2C4Column) = myobj			                     
			End Set
        End Property
        
        Public Property P56_Rata2() As Short
            Get
				Return Me.GetFieldShort(Me(Me.dt740_009.P56_Rata2Column),Me.dt740_009.P56_Rata2Column.ColumnName)
			End Get
            Set
				If "0|2|3".Contains(value.ToString()) = False Then
					MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P56_Rata2 della tabella 740_009", value.ToString()))
					return
				End If             			    
				Dim myobj AS Object= Me(Me.dt740_009.P56_Rata2Column)
		
				Me.SetField(Of Short)(myobj, value, Me.dt740_009.P56_Rata2Column.ColumnName)
				   
				Me(Me.dt740_009.P56_Rata2Column) = myobj			                     
			End Set
        End Property
        
        Public Property P56_Opzione2() As String
            Get
				Return Me.GetFieldString(Me(Me.dt740_009.P56_Opzione2Column),Me.dt740_009.P56_Opzione2Column.ColumnName)
			End Get
            Set
				Dim myobj as Object=Me(Me.dt740_009.P56_Opzione2Column)
					Me.SetField(Of string)(myobj, value, Me.dt740_009.P56_Opzione2Column.ColumnName)
				Me(Me.dt740_009.P56_Opzione2Column)=myobj
			End Set
        End Property
        
        Public Property P56_ImportoRata2() As Long
            Get
				Return Me.GetFieldlong(Me(Me.dt740_009.P56_ImportoRata2Column),Me.dt740_009.P56_ImportoRata2Column.ColumnName)
			End Get
            Set
				Dim myobj as Object=Me(Me.dt740_009.P56_ImportoRata2Column)
					Me.SetField(Of Long)(myobj, value, Me.dt740_009.P56_ImportoRata2Column.ColumnName)
				Me(Me.dt740_009.P56_ImportoRata2Column)=myobj
			End Set
        End Property
        
        Public ReadOnly Property P56_ImportoRata2(ByVal bolNegative As Boolean) As Long
            Get
				Return Me.GetFieldlong(Me(Me.dt740_009.P56_ImportoRata2Column),Me.dt740_009.P56_ImportoRata2Column.ColumnName,bolNegative)
			End Get
        End Property
        
        Public Property P56_TotRSpet110_4() As Long
            Get
				Return Me.GetFieldlong(Me(Me.dt740_009.P56_TotRSpet110_4Column),Me.dt740_009.P56_TotRSpet110_4Column.ColumnName)
			End Get
            Set
				Dim myobj as Object=Me(Me.dt740_009.P56_TotRSpet110_4Column)
					Me.SetField(Of Long)(myobj, value, Me.dt740_009.P56_TotRSpet110_4Column.ColumnName)
				Me(Me.dt740_009.P56_TotRSpet110_4Column)=myobj
			End Set
        End Property
        
        Public ReadOnly Property P56_TotRSpet110_4(ByVal bolNegative As Boolean) As Long
            Get
				Return Me.GetFieldlong(Me(Me.dt740_009.P56_TotRSpet110_4Column),Me.dt740_009.P56_TotRSpet110_4Column.ColumnName,bolNegative)
			End Get
        End Property
        
        Public Property P56_TotRSpet110c_4() As Long
            Get
				Return Me.GetFieldlong(Me(Me.dt740_009.P56_TotRSpet110c_4Column),Me.dt740_009.P56_TotRSpet110c_4Column.ColumnName)
			End Get
            Set
				Dim myobj as Object=Me(Me.dt740_009.P56_TotRSpet110c_4Column)
					Me.SetField(Of Long)(myobj, value, Me.dt740_009.P56_TotRSpet110c_4Column.ColumnName)
				Me(Me.dt740_009.P56_TotRSpet110c_4Column)=myobj
			End Set
        End Property
        
        Public ReadOnly Property P56_TotRSpet110c_4(ByVal bolNegative As Boolean) As Long
            Get
				Return Me.GetFieldlong(Me(Me.dt740_009.P56_TotRSpet110c_4Column),Me.dt740_009.P56_TotRSpet110c_4Column.ColumnName,bolNegative)
			End Get
        End Property
        
        Public Property P56_TotRSpet110_5() As Long
            Get
				Return Me.GetFieldlong(Me(Me.dt740_009.P56_TotRSpet110_5Column),Me.dt740_009.P56_TotRSpet110_5Column.ColumnName)
			End Get
            Set
				Dim myobj as Object=Me(Me.dt740_009.P56_TotRSpet110_5Column)
					Me.SetField(Of Long)(myobj, value, Me.dt740_009.P56_TotRSpet110_5Column.ColumnName)
				Me(Me.dt740_009.P56_TotRSpet110_5Column)=myobj
			End Set
        End Property
        
        Public ReadOnly Property P56_TotRSpet110_5(ByVal bolNegative As Boolean) As Long
            Get
				Return Me.GetFieldlong(Me(Me.dt740_009.P56_TotRSpet110_5Column),Me.dt740_009.P56_TotRSpet110_5Column.ColumnName,bolNegative)
			End Get
        End Property
        
        Public Property P56_TotRSpet110c_5() As Long
            Get
				Return Me.GetFieldlong(Me(Me.dt740_009.P56_TotRSpet110c_5Column),Me.dt740_009.P56_TotRSpet110c_5Column.ColumnName)
			End Get
            Set
				Dim myobj as Object=Me(Me.dt740_009.P56_TotRSpet110c_5Column)
					Me.SetField(Of Long)(myobj, value, Me.dt740_009.P56_TotRSpet110c_5Column.ColumnName)
				Me(Me.dt740_009.P56_TotRSpet110c_5Column)=myobj
			End Set
        End Property
        
        Public ReadOnly Property P56_TotRSpet110c_5(ByVal bolNegative As Boolean) As Long
            Get
				Return Me.GetFieldlong(Me(Me.dt740_009.P56_TotRSpet110c_5Column),Me.dt740_009.P56_TotRSpet110c_5Column.ColumnName,bolNegative)
			End Get
        End Property
        
        Public Property P56_TotRataSpe110_4() As Long
            Get
				Return Me.GetFieldlong(Me(Me.dt740_009.P56_TotRataSpe110_4Column),Me.dt740_009.P56_TotRataSpe110_4Column.ColumnName)
			End Get
            Set
				Dim myobj as Object=Me(Me.dt740_009.P56_TotRataSpe110_4Column)
					Me.SetField(Of Long)(myobj, value, Me.dt740_009.P56_TotRataSpe110_4Column.ColumnName)
				Me(Me.dt740_009.P56_TotRataSpe110_4Column)=myobj
			End Set
        End Property
        
        Public ReadOnly Property P56_TotRataSpe110_4(ByVal bolNegative As Boolean) As Long
            Get
				Return Me.GetFieldlong(Me(Me.dt740_009.P56_TotRataSpe110_4Column),Me.dt740_009.P56_TotRataSpe110_4Column.ColumnName,bolNegative)
			End Get
        End Property
        
        Public Property P56_TotRataSpe110_5() As Long
            Get
				Return Me.GetFieldlong(Me(Me.dt740_009.P56_TotRataSpe110_5Column),Me.dt740_009.P56_TotRataSpe110_5Column.ColumnName)
			End Get
            Set
				Dim myobj as Object=Me(Me.dt740_009.P56_TotRataSpe110_5Column)
					Me.SetField(Of Long)(myobj, value, Me.dt740_009.P56_TotRataSpe110_5Column.ColumnName)
				Me(Me.dt740_009.P56_TotRataSpe110_5Column)=myobj
			End Set
        End Property
        
        Public ReadOnly Property P56_TotRataSpe110_5(ByVal bolNegative As Boolean) As Long
            Get
				Return Me.GetFieldlong(Me(Me.dt740_009.P56_TotRataSpe110_5Column),Me.dt740_009.P56_TotRataSpe110_5Column.ColumnName,bolNegative)
			End Get
        End Property
        
        Public Property P56_TotRataSpett2() As Long
            Get
				Return Me.GetFieldlong(Me(Me.dt740_009.P56_TotRataSpett2Column),Me.dt740_009.P56_TotRataSpett2Column.ColumnName)
			End Get
            Set
				Dim myobj as Object=Me(Me.dt740_009.P56_TotRataSpett2Column)
					Me.SetField(Of Long)(myobj, value, Me.dt740_009.P56_TotRataSpett2Column.ColumnName)
				Me(Me.dt740_009.P56_TotRataSpett2Column)=myobj
			End Set
        End Property
        
        Public ReadOnly Property P56_TotRataSpett2(ByVal bolNegative As Boolean) As Long
            Get
				Return Me.GetFieldlong(Me(Me.dt740_009.P56_TotRataSpett2Column),Me.dt740_009.P56_TotRataSpett2Column.ColumnName,bolNegative)
			End Get
        End Property
        
        Public Property P56_TotRSpet90() As Long
            Get
				Return Me.GetFieldlong(Me(Me.dt740_009.P56_TotRSpet90Column),Me.dt740_009.P56_TotRSpet90Column.ColumnName)
			End Get
            Set
				Dim myobj as Object=Me(Me.dt740_009.P56_TotRSpet90Column)
					Me.SetField(Of Long)(myobj, value, Me.dt740_009.P56_TotRSpet90Column.ColumnName)
				Me(Me.dt740_009.P56_TotRSpet90Column)=myobj
			End Set
        End Property
        
    End Class
    
End Class
