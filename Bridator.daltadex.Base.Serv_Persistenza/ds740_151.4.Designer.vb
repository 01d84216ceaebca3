Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_151
	Inherits DataSetBase
	
	Partial Public Class _740_151Row
		Inherits DataRowBase
		
		Public ReadOnly Property R7c2DetT(byVal bolNegative as Boolean) As long
			Get
				Return MyBase.GetFieldlong(MyBase.Item(dt740_151.R7c2DetTColumn), dt740_151.R7c2DetTColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property R8c1DetC As long
			Get
				Return MyBase.GetFieldlong(MyBase.Item(dt740_151.R8c1DetCColumn), dt740_151.R8c1DetCColumn.ColumnName, False)
			End Get
			Set 
				MyBase.SetField(MyBase.Item(dt740_151.R8c1DetCColumn), value, dt740_151.R8c1DetCColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property R8c1DetC(byVal bolNegative as Boolean) As long
			Get
				Return MyBase.GetFieldlong(MyBase.Item(dt740_151.R8c1DetCColumn), dt740_151.R8c1DetCColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property R8c2DetT As long
			Get
				Return MyBase.GetFieldlong(MyBase.Item(dt740_151.R8c2DetTColumn), dt740_151.R8c2DetTColumn.ColumnName, False)
			End Get
			Set 
				MyBase.SetField(MyBase.Item(dt740_151.R8c2DetTColumn), value, dt740_151.R8c2DetTColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property R8c2DetT(byVal bolNegative as Boolean) As long
			Get
				Return MyBase.GetFieldlong(MyBase.Item(dt740_151.R8c2DetTColumn), dt740_151.R8c2DetTColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property X6_EccVersIC As long
			Get
				Return MyBase.GetFieldlong(MyBase.Item(dt740_151.X6_EccVersICColumn), dt740_151.X6_EccVersICColumn.ColumnName, False)
			End Get
			Set 
				MyBase.SetField(MyBase.Item(dt740_151.X6_EccVersICColumn), value, dt740_151.X6_EccVersICColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property X6_EccVersIC(byVal bolNegative as Boolean) As long
			Get
				Return MyBase.GetFieldlong(MyBase.Item(dt740_151.X6_EccVersICColumn), dt740_151.X6_EccVersICColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property TotaleEccedenza As long
			Get
				Return MyBase.GetFieldlong(MyBase.Item(dt740_151.TotaleEccedenzaColumn), dt740_151.TotaleEccedenzaColumn.ColumnName, False)
			End Get
			Set 
				MyBase.SetField(MyBase.Item(dt740_151.TotaleEccedenzaColumn), value, dt740_151.TotaleEccedenzaColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property TotaleEccedenza(byVal bolNegative as Boolean) As long
			Get
				Return MyBase.GetFieldlong(MyBase.Item(dt740_151.TotaleEccedenzaColumn), dt740_151.TotaleEccedenzaColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property R4TotCred As long
			Get
				Return MyBase.GetFieldlong(MyBase.Item(dt740_151.R4TotCredColumn), dt740_151.R4TotCredColumn.ColumnName, False)
			End Get
			Set 
				MyBase.SetField(MyBase.Item(dt740_151.R4TotCredColumn), value, dt740_151.R4TotCredColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property R4TotCred(byVal bolNegative as Boolean) As long
			Get
				Return MyBase.GetFieldlong(MyBase.Item(dt740_151.R4TotCredColumn), dt740_151.R4TotCredColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property R4EccVers As long
			Get
				Return MyBase.GetFieldlong(MyBase.Item(dt740_151.R4EccVersColumn), dt740_151.R4EccVersColumn.ColumnName, False)
			End Get
			Set 
				MyBase.SetField(MyBase.Item(dt740_151.R4EccVersColumn), value, dt740_151.R4EccVersColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property R4EccVers(byVal bolNegative as Boolean) As long
			Get
				Return MyBase.GetFieldlong(MyBase.Item(dt740_151.R4EccVersColumn), dt740_151.R4EccVersColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property R4TotCredRimbo As long
			Get
				Return MyBase.GetFieldlong(MyBase.Item(dt740_151.R4TotCredRimboColumn), dt740_151.R4TotCredRimboColumn.ColumnName, False)
			End Get
			Set 
				MyBase.SetField(MyBase.Item(dt740_151.R4TotCredRimboColumn), value, dt740_151.R4TotCredRimboColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property R4TotCredRimbo(byVal bolNegative as Boolean) As long
			Get
				Return MyBase.GetFieldlong(MyBase.Item(dt740_151.R4TotCredRimboColumn), dt740_151.R4TotCredRimboColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property R4TotCredCompe As long
			Get
				Return MyBase.GetFieldlong(MyBase.Item(dt740_151.R4TotCredCompeColumn), dt740_151.R4TotCredCompeColumn.ColumnName, False)
			End Get
			Set 
				MyBase.SetField(MyBase.Item(dt740_151.R4TotCredCompeColumn), value, dt740_151.R4TotCredCompeColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property R4TotCredCompe(byVal bolNegative as Boolean) As long
			Get
				Return MyBase.GetFieldlong(MyBase.Item(dt740_151.R4TotCredCompeColumn), dt740_151.R4TotCredCompeColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property UtiCredI As Short
			Get
				Return MyBase.GetFieldShort(MyBase.Item(dt740_151.UtiCredIColumn), dt740_151.UtiCredIColumn.ColumnName)
			End Get
			Set 
				If Not "0|1|2|3".Contains(value.ToString()) Then
					MsgBox($"Il valore {value.ToString()} non e' un valore ammesso nel combo associato alla colonna UtiCredI della tabella 740_151")
				Else
					MyBase.SetField(MyBase.Item(dt740_151.UtiCredIColumn), value, dt740_151.UtiCredIColumn.ColumnName)
				End If
			End Set
		End Property
		
		Public Property V_CodSog As String
			Get
				Return MyBase.GetFieldString(MyBase.Item(dt740_151.V_CodSogColumn), dt740_151.V_CodSogColumn.ColumnName)
			End Get
			Set 
				MyBase.SetField(MyBase.Item(dt740_151.V_CodSogColumn), value, dt740_151.V_CodSogColumn.ColumnName)
			End Set
		End Property
		
		Public Property V_Dal As String
			Get
				Return MyBase.GetFieldString(MyBase.Item(dt740_151.V_DalColumn), dt740_151.V_DalColumn.ColumnName)
			End Get
			Set 
				MyBase.SetField(MyBase.Item(dt740_151.V_DalColumn), value, dt740_151.V_DalColumn.ColumnName)
			End Set
		End Property
		
		Public Property V_Al As String
			Get
				Return MyBase.GetFieldString(MyBase.Item(dt740_151.V_AlColumn), dt740_151.V_AlColumn.ColumnName)
			End Get
			Set 
				MyBase.SetField(MyBase.Item(dt740_151.V_AlColumn), value, dt740_151.V_AlColumn.ColumnName)
			End Set
		End Property
		
		Public Property V_Rata1 As Decimal
			Get
				Return MyBase.GetFieldDec(MyBase.Item(dt740_151.V_Rata1Column), dt740_151.V_Rata1Column.ColumnName, False)
			End Get
			Set 
				MyBase.SetField(MyBase.Item(dt740_151.V_Rata1Column), value, dt740_151.V_Rata1Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property V_Rata1(byVal bolNegative as Boolean) As Decimal
			Get
				Return MyBase.GetFieldDec(MyBase.Item(dt740_151.V_Rata1Column), dt740_151.V_Rata1Column.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property V_Rata2 As Decimal
			Get
				Return MyBase.GetFieldDec(MyBase.Item(dt740_151.V_Rata2Column), dt740_151.V_Rata2Column.ColumnName, False)
			End Get
			Set 
				MyBase.SetField(MyBase.Item(dt740_151.V_Rata2Column), value, dt740_151.V_Rata2Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property V_Rata2(byVal bolNegative as Boolean) As Decimal
			Get
				Return MyBase.GetFieldDec(MyBase.Item(dt740_151.V_Rata2Column), dt740_151.V_Rata2Column.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property Calcolo_Rata As Short
			Get
				Return MyBase.GetFieldShort(MyBase.Item(dt740_151.Calcolo_RataColumn), dt740_151.Calcolo_RataColumn.ColumnName)
			End Get
			Set 
				If Not "0|1|2".Contains(value.ToString()) Then
					MsgBox($"Il valore {value.ToString()} non e' un valore ammesso nel combo associato alla colonna Calcolo_Rata della tabella 740_151")
				Else
					MyBase.SetField(MyBase.Item(dt740_151.Calcolo_RataColumn), value, dt740_151.Calcolo_RataColumn.ColumnName)
				End If
			End Set
		End Property
		
		Public Property CalcTot As Short
			Get
				Return MyBase.GetFieldShort(MyBase.Item(dt740_151.CalcTotColumn), dt740_151.CalcTotColumn.ColumnName)
			End Get
			Set 
				MyBase.SetField(MyBase.Item(dt740_151.CalcTotColumn), value, dt740_151.CalcTotColumn.ColumnName)
			End Set
		End Property
		
		Public Property CalcNumColl As Short
			Get
				Return MyBase.GetFieldShort(MyBase.Item(dt740_151.CalcNumCollColumn), dt740_151.CalcNumCollColumn.ColumnName)
			End Get
			Set 
				MyBase.SetField(MyBase.Item(dt740_151.CalcNumCollColumn), value, dt740_151.CalcNumCollColumn.ColumnName)
			End Set
		End Property
		
		Public Property NumColl As Short
			Get
				Return MyBase.GetFieldShort(MyBase.Item(dt740_151.NumCollColumn), dt740_151.NumCollColumn.ColumnName)
			End Get
			Set 
				MyBase.SetField(MyBase.Item(dt740_151.NumCollColumn), value, dt740_151.NumCollColumn.ColumnName)
			End Set
		End Property
		
		Public Property NumCollInf As Short
			Get
				Return MyBase.GetFieldShort(MyBase.Item(dt740_151.NumCollInfColumn), dt740_151.NumCollInfColumn.ColumnName)
			End Get
			Set 
				MyBase.SetField(MyBase.Item(dt740_151.NumCollInfColumn), value, dt740_151.NumCollInfColumn.ColumnName)
			End Set
		End Property
		
		Public Property IvsMin As Decimal
			Get
				Return MyBase.GetFieldDec(MyBase.Item(dt740_151.IvsMinColumn), dt740_151.IvsMinColumn.ColumnName, False)
			End Get
			Set 
				MyBase.SetField(MyBase.Item(dt740_151.IvsMinColumn), value, dt740_151.IvsMinColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property IvsMin(byVal bolNegative as Boolean) As Decimal
			Get
				Return MyBase.GetFieldDec(MyBase.Item(dt740_151.IvsMinColumn), dt740_151.IvsMinColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property Maternita As Decimal
			Get
				Return MyBase.GetFieldDec(MyBase.Item(dt740_151.MaternitaColumn), dt740_151.MaternitaColumn.ColumnName, False)
			End Get
			Set 
				MyBase.SetField(MyBase.Item(dt740_151.MaternitaColumn), value, dt740_151.MaternitaColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property Maternita(byVal bolNegative as Boolean) As Decimal
			Get
				Return MyBase.GetFieldDec(MyBase.Item(dt740_151.MaternitaColumn), dt740_151.MaternitaColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property QuotaAsso As Decimal
			Get
				Return MyBase.GetFieldDec(MyBase.Item(dt740_151.QuotaAssoColumn), dt740_151.QuotaAssoColumn.ColumnName, False)
			End Get
			Set 
				MyBase.SetField(MyBase.Item(dt740_151.QuotaAssoColumn), value, dt740_151.QuotaAssoColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property QuotaAsso(byVal bolNegative as Boolean) As Decimal
			Get
				Return MyBase.GetFieldDec(MyBase.Item(dt740_151.QuotaAssoColumn), dt740_151.QuotaAssoColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property TotContrTit As Decimal
			Get
				Return MyBase.GetFieldDec(MyBase.Item(dt740_151.TotContrTitColumn), dt740_151.TotContrTitColumn.ColumnName, False)
			End Get
			Set 
				MyBase.SetField(MyBase.Item(dt740_151.TotContrTitColumn), value, dt740_151.TotContrTitColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property TotContrTit(byVal bolNegative as Boolean) As Decimal
			Get
				Return MyBase.GetFieldDec(MyBase.Item(dt740_151.TotContrTitColumn), dt740_151.TotContrTitColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property TotContrColl As Decimal
			Get
				Return MyBase.GetFieldDec(MyBase.Item(dt740_151.TotContrCollColumn), dt740_151.TotContrCollColumn.ColumnName, False)
			End Get
			Set 
				MyBase.SetField(MyBase.Item(dt740_151.TotContrCollColumn), value, dt740_151.TotContrCollColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property TotContrColl(byVal bolNegative as Boolean) As Decimal
			Get
				Return MyBase.GetFieldDec(MyBase.Item(dt740_151.TotContrCollColumn), dt740_151.TotContrCollColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property TotContrMin As Decimal
			Get
				Return MyBase.GetFieldDec(MyBase.Item(dt740_151.TotContrMinColumn), dt740_151.TotContrMinColumn.ColumnName, False)
			End Get
			Set 
				MyBase.SetField(MyBase.Item(dt740_151.TotContrMinColumn), value, dt740_151.TotContrMinColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property TotContrMin(byVal bolNegative as Boolean) As Decimal
			Get
				Return MyBase.GetFieldDec(MyBase.Item(dt740_151.TotContrMinColumn), dt740_151.TotContrMinColumn.ColumnName, bolNegative)
			End Get
		End Property
		
	End Class
	
End Class
