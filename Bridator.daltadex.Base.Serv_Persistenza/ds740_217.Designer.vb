Option Strict Off
Option Explicit On

Partial Public Class ds740_217
	Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
	
    Partial Public Class _740_217Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
		
		Private dt740_217 As _740_217DataTable
		
		Public ReadOnly Property AliqDetr2013(ByVal bolNegative As Boolean) As Decimal
			Get
                Return Me.GetFieldDec(MyBase.Item(Me.dt740_217.AliqDetr2013Column), dt740_217.AliqDetr2013Column.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property E_ImpDetr_2() As Decimal
			Get
                Return Me.GetFieldDec(MyBase.Item(Me.dt740_217.E_ImpDetr_2Column), dt740_217.E_ImpDetr_2Column.ColumnName, False)
			End Get
			Set
				Me.SetField(MyBase.Item(Me.dt740_217.E_ImpDetr_2Column), value, dt740_217.E_ImpDetr_2Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property E_ImpDetr_2(ByVal bolNegative As Boolean) As Decimal
			Get
                Return Me.GetFieldDec(MyBase.Item(Me.dt740_217.E_ImpDetr_2Column), dt740_217.E_ImpDetr_2Column.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property E_ImpDetEdi() As Decimal
			Get
                Return Me.GetFieldDec(MyBase.Item(Me.dt740_217.E_ImpDetEdiColumn), dt740_217.E_ImpDetEdiColumn.ColumnName, False)
			End Get
			Set
				Me.SetField(MyBase.Item(Me.dt740_217.E_ImpDetEdiColumn), value, dt740_217.E_ImpDetEdiColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property E_ImpDetEdi(ByVal bolNegative As Boolean) As Decimal
			Get
                Return Me.GetFieldDec(MyBase.Item(Me.dt740_217.E_ImpDetEdiColumn), dt740_217.E_ImpDetEdiColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property AliqDetrColRic() As Decimal
			Get
                Return Me.GetFieldDec(MyBase.Item(Me.dt740_217.AliqDetrColRicColumn), dt740_217.AliqDetrColRicColumn.ColumnName, False)
			End Get
			Set
				Me.SetField(MyBase.Item(Me.dt740_217.AliqDetrColRicColumn), value, dt740_217.AliqDetrColRicColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property AliqDetrColRic(ByVal bolNegative As Boolean) As Decimal
			Get
                Return Me.GetFieldDec(MyBase.Item(Me.dt740_217.AliqDetrColRicColumn), dt740_217.AliqDetrColRicColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property AliqDetrColRicBonus() As Decimal
			Get
                Return Me.GetFieldDec(MyBase.Item(Me.dt740_217.AliqDetrColRicBonusColumn), dt740_217.AliqDetrColRicBonusColumn.ColumnName, False)
			End Get
			Set
				Me.SetField(MyBase.Item(Me.dt740_217.AliqDetrColRicBonusColumn), value, dt740_217.AliqDetrColRicBonusColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property AliqDetrColRicBonus(ByVal bolNegative As Boolean) As Decimal
			Get
                Return Me.GetFieldDec(MyBase.Item(Me.dt740_217.AliqDetrColRicBonusColumn), dt740_217.AliqDetrColRicBonusColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property E_ImpColRic() As Decimal
			Get
                Return Me.GetFieldDec(MyBase.Item(Me.dt740_217.E_ImpColRicColumn), dt740_217.E_ImpColRicColumn.ColumnName, False)
			End Get
			Set
				Me.SetField(MyBase.Item(Me.dt740_217.E_ImpColRicColumn), value, dt740_217.E_ImpColRicColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property E_ImpColRic(ByVal bolNegative As Boolean) As Decimal
			Get
                Return Me.GetFieldDec(MyBase.Item(Me.dt740_217.E_ImpColRicColumn), dt740_217.E_ImpColRicColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property AliqDetrArredo() As Decimal
			Get
                Return Me.GetFieldDec(MyBase.Item(Me.dt740_217.AliqDetrArredoColumn), dt740_217.AliqDetrArredoColumn.ColumnName, False)
			End Get
			Set
				Me.SetField(MyBase.Item(Me.dt740_217.AliqDetrArredoColumn), value, dt740_217.AliqDetrArredoColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property AliqDetrArredo(ByVal bolNegative As Boolean) As Decimal
			Get
                Return Me.GetFieldDec(MyBase.Item(Me.dt740_217.AliqDetrArredoColumn), dt740_217.AliqDetrArredoColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property E_ImpArredo() As Decimal
			Get
                Return Me.GetFieldDec(MyBase.Item(Me.dt740_217.E_ImpArredoColumn), dt740_217.E_ImpArredoColumn.ColumnName, False)
			End Get
			Set
				Me.SetField(MyBase.Item(Me.dt740_217.E_ImpArredoColumn), value, dt740_217.E_ImpArredoColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property E_ImpArredo(ByVal bolNegative As Boolean) As Decimal
			Get
                Return Me.GetFieldDec(MyBase.Item(Me.dt740_217.E_ImpArredoColumn), dt740_217.E_ImpArredoColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property Loc1_E_ImpoIni() As Decimal
			Get
                Return Me.GetFieldDec(MyBase.Item(Me.dt740_217.Loc1_E_ImpoIniColumn), dt740_217.Loc1_E_ImpoIniColumn.ColumnName, False)
			End Get
			Set
				Me.SetField(MyBase.Item(Me.dt740_217.Loc1_E_ImpoIniColumn), value, dt740_217.Loc1_E_ImpoIniColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property Loc1_E_ImpoIni(ByVal bolNegative As Boolean) As Decimal
			Get
                Return Me.GetFieldDec(MyBase.Item(Me.dt740_217.Loc1_E_ImpoIniColumn), dt740_217.Loc1_E_ImpoIniColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property Loc1_E_ImpoFin() As Decimal
			Get
                Return Me.GetFieldDec(MyBase.Item(Me.dt740_217.Loc1_E_ImpoFinColumn), dt740_217.Loc1_E_ImpoFinColumn.ColumnName, False)
			End Get
			Set
				Me.SetField(MyBase.Item(Me.dt740_217.Loc1_E_ImpoFinColumn), value, dt740_217.Loc1_E_ImpoFinColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property Loc1_E_ImpoFin(ByVal bolNegative As Boolean) As Decimal
			Get
                Return Me.GetFieldDec(MyBase.Item(Me.dt740_217.Loc1_E_ImpoFinColumn), dt740_217.Loc1_E_ImpoFinColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property Loc1_E_Detraz() As Decimal
			Get
                Return Me.GetFieldDec(MyBase.Item(Me.dt740_217.Loc1_E_DetrazColumn), dt740_217.Loc1_E_DetrazColumn.ColumnName, False)
			End Get
			Set
				Me.SetField(MyBase.Item(Me.dt740_217.Loc1_E_DetrazColumn), value, dt740_217.Loc1_E_DetrazColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property Loc1_E_Detraz(ByVal bolNegative As Boolean) As Decimal
			Get
                Return Me.GetFieldDec(MyBase.Item(Me.dt740_217.Loc1_E_DetrazColumn), dt740_217.Loc1_E_DetrazColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property Loc2_E_ImpoIni() As Decimal
			Get
                Return Me.GetFieldDec(MyBase.Item(Me.dt740_217.Loc2_E_ImpoIniColumn), dt740_217.Loc2_E_ImpoIniColumn.ColumnName, False)
			End Get
			Set
				Me.SetField(MyBase.Item(Me.dt740_217.Loc2_E_ImpoIniColumn), value, dt740_217.Loc2_E_ImpoIniColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property Loc2_E_ImpoIni(ByVal bolNegative As Boolean) As Decimal
			Get
                Return Me.GetFieldDec(MyBase.Item(Me.dt740_217.Loc2_E_ImpoIniColumn), dt740_217.Loc2_E_ImpoIniColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property Loc2_E_ImpoFin() As Decimal
			Get
                Return Me.GetFieldDec(MyBase.Item(Me.dt740_217.Loc2_E_ImpoFinColumn), dt740_217.Loc2_E_ImpoFinColumn.ColumnName, False)
			End Get
			Set
				Me.SetField(MyBase.Item(Me.dt740_217.Loc2_E_ImpoFinColumn), value, dt740_217.Loc2_E_ImpoFinColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property Loc2_E_ImpoFin(ByVal bolNegative As Boolean) As Decimal
			Get
                Return Me.GetFieldDec(MyBase.Item(Me.dt740_217.Loc2_E_ImpoFinColumn), dt740_217.Loc2_E_ImpoFinColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property Loc2_E_Detraz() As Decimal
			Get
                Return Me.GetFieldDec(MyBase.Item(Me.dt740_217.Loc2_E_DetrazColumn), dt740_217.Loc2_E_DetrazColumn.ColumnName, False)
			End Get
			Set
				Me.SetField(MyBase.Item(Me.dt740_217.Loc2_E_DetrazColumn), value, dt740_217.Loc2_E_DetrazColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property Loc2_E_Detraz(ByVal bolNegative As Boolean) As Decimal
			Get
                Return Me.GetFieldDec(MyBase.Item(Me.dt740_217.Loc2_E_DetrazColumn), dt740_217.Loc2_E_DetrazColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property Dip1_E_ImpoIni() As Decimal
			Get
                Return Me.GetFieldDec(MyBase.Item(Me.dt740_217.Dip1_E_ImpoIniColumn), dt740_217.Dip1_E_ImpoIniColumn.ColumnName, False)
			End Get
			Set
				Me.SetField(MyBase.Item(Me.dt740_217.Dip1_E_ImpoIniColumn), value, dt740_217.Dip1_E_ImpoIniColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property Dip1_E_ImpoIni(ByVal bolNegative As Boolean) As Decimal
			Get
                Return Me.GetFieldDec(MyBase.Item(Me.dt740_217.Dip1_E_ImpoIniColumn), dt740_217.Dip1_E_ImpoIniColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property Dip1_E_ImpoFin() As Decimal
			Get
                Return Me.GetFieldDec(MyBase.Item(Me.dt740_217.Dip1_E_ImpoFinColumn), dt740_217.Dip1_E_ImpoFinColumn.ColumnName, False)
			End Get
			Set
				Me.SetField(MyBase.Item(Me.dt740_217.Dip1_E_ImpoFinColumn), value, dt740_217.Dip1_E_ImpoFinColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property Dip1_E_ImpoFin(ByVal bolNegative As Boolean) As Decimal
			Get
                Return Me.GetFieldDec(MyBase.Item(Me.dt740_217.Dip1_E_ImpoFinColumn), dt740_217.Dip1_E_ImpoFinColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property Dip1_E_Detraz() As Decimal
			Get
                Return Me.GetFieldDec(MyBase.Item(Me.dt740_217.Dip1_E_DetrazColumn), dt740_217.Dip1_E_DetrazColumn.ColumnName, False)
			End Get
			Set
				Me.SetField(MyBase.Item(Me.dt740_217.Dip1_E_DetrazColumn), value, dt740_217.Dip1_E_DetrazColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property Dip1_E_Detraz(ByVal bolNegative As Boolean) As Decimal
			Get
                Return Me.GetFieldDec(MyBase.Item(Me.dt740_217.Dip1_E_DetrazColumn), dt740_217.Dip1_E_DetrazColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property Dip2_E_ImpoIni() As Decimal
			Get
                Return Me.GetFieldDec(MyBase.Item(Me.dt740_217.Dip2_E_ImpoIniColumn), dt740_217.Dip2_E_ImpoIniColumn.ColumnName, False)
			End Get
			Set
				Me.SetField(MyBase.Item(Me.dt740_217.Dip2_E_ImpoIniColumn), value, dt740_217.Dip2_E_ImpoIniColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property Dip2_E_ImpoIni(ByVal bolNegative As Boolean) As Decimal
			Get
                Return Me.GetFieldDec(MyBase.Item(Me.dt740_217.Dip2_E_ImpoIniColumn), dt740_217.Dip2_E_ImpoIniColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property Dip2_E_ImpoFin() As Decimal
			Get
                Return Me.GetFieldDec(MyBase.Item(Me.dt740_217.Dip2_E_ImpoFinColumn), dt740_217.Dip2_E_ImpoFinColumn.ColumnName, False)
			End Get
			Set
				Me.SetField(MyBase.Item(Me.dt740_217.Dip2_E_ImpoFinColumn), value, dt740_217.Dip2_E_ImpoFinColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property Dip2_E_ImpoFin(ByVal bolNegative As Boolean) As Decimal
			Get
                Return Me.GetFieldDec(MyBase.Item(Me.dt740_217.Dip2_E_ImpoFinColumn), dt740_217.Dip2_E_ImpoFinColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property Dip2_E_Detraz() As Decimal
			Get
                Return Me.GetFieldDec(MyBase.Item(Me.dt740_217.Dip2_E_DetrazColumn), dt740_217.Dip2_E_DetrazColumn.ColumnName, False)
			End Get
			Set
				Me.SetField(MyBase.Item(Me.dt740_217.Dip2_E_DetrazColumn), value, dt740_217.Dip2_E_DetrazColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property Dip2_E_Detraz(ByVal bolNegative As Boolean) As Decimal
			Get
                Return Me.GetFieldDec(MyBase.Item(Me.dt740_217.Dip2_E_DetrazColumn), dt740_217.Dip2_E_DetrazColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property AliErogLib() As Decimal
			Get
                Return Me.GetFieldDec(MyBase.Item(Me.dt740_217.AliErogLibColumn), dt740_217.AliErogLibColumn.ColumnName, False)
			End Get
			Set
				Me.SetField(MyBase.Item(Me.dt740_217.AliErogLibColumn), value, dt740_217.AliErogLibColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property AliErogLib(ByVal bolNegative As Boolean) As Decimal
			Get
                Return Me.GetFieldDec(MyBase.Item(Me.dt740_217.AliErogLibColumn), dt740_217.AliErogLibColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property E_MaxErogLib() As Decimal
			Get
                Return Me.GetFieldDec(MyBase.Item(Me.dt740_217.E_MaxErogLibColumn), dt740_217.E_MaxErogLibColumn.ColumnName, False)
			End Get
			Set
				Me.SetField(MyBase.Item(Me.dt740_217.E_MaxErogLibColumn), value, dt740_217.E_MaxErogLibColumn.ColumnName)
			End Set
		End Property
		
	End Class
	
End Class
