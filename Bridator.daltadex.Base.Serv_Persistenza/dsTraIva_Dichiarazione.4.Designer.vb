Option Strict Off
Option Explicit On

Partial Public Class dsTraIva_Dichiarazione
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _IVA_011Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Private dtIVA_011 As _IVA_011DataTable
        
		Public Property Ac1_Imm() As Long
			Get
				Dim currentCols As DataColumn = dtIVA_011.Ac1_ImmColumn
        		Dim value As Object = Me(currentCols)
        		Dim ret As Long = GetFieldLong(value, dtIVA_011.Ac1_ImmColumn.ColumnName, False)
        		If Not Object.Equals(Me(currentCols), value) Then Me(currentCols) = value
        		Return ret
			End Get		
			Set
				Dim currentCols As DataColumn = dtIVA_011.Ac1_ImmColumn
        		Dim objValue As Object = Me(currentCols)
        		SetField(objValue, Value, dtIVA_011.Ac1_ImmColumn.ColumnName)
        		Me(currentCols) = objValue
			End Set
		End Property
		Public ReadOnly Property Ac1_Imm(bolNegative As Boolean) As Long
			Get
				Dim currentCols As DataColumn = dtIVA_011.Ac1_ImmColumn
        		Dim value As Object = Me(currentCols)
        		Dim ret As Long = GetFieldLong(value, dtIVA_011.Ac1_ImmColumn.ColumnName, bolNegative)
        		If Not Object.Equals(Me(currentCols), value) Then Me(currentCols) = value
        		Return ret
			End Get		
		End Property
		Public Property Ac1_Altre() As Long
			Get
				Dim currentCols As DataColumn = dtIVA_011.Ac1_AltreColumn
        		Dim value As Object = Me(currentCols)
        		Dim ret As Long = GetFieldLong(value, dtIVA_011.Ac1_AltreColumn.ColumnName, False)
        		If Not Object.Equals(Me(currentCols), value) Then Me(currentCols) = value
        		Return ret
			End Get		
			Set
				Dim currentCols As DataColumn = dtIVA_011.Ac1_AltreColumn
        		Dim objValue As Object = Me(currentCols)
        		SetField(objValue, Value, dtIVA_011.Ac1_AltreColumn.ColumnName)
        		Me(currentCols) = objValue
			End Set
		End Property
		Public ReadOnly Property Ac1_Altre(bolNegative As Boolean) As Long
			Get
				Dim currentCols As DataColumn = dtIVA_011.Ac1_AltreColumn
        		Dim value As Object = Me(currentCols)
        		Dim ret As Long = GetFieldLong(value, dtIVA_011.Ac1_AltreColumn.ColumnName, bolNegative)
        		If Not Object.Equals(Me(currentCols), value) Then Me(currentCols) = value
        		Return ret
			End Get		
		End Property
		Public Property Ac1_Ricavi() As Long
			Get
				Dim currentCols As DataColumn = dtIVA_011.Ac1_RicaviColumn
        		Dim value As Object = Me(currentCols)
        		Dim ret As Long = GetFieldLong(value, dtIVA_011.Ac1_RicaviColumn.ColumnName, False)
        		If Not Object.Equals(Me(currentCols), value) Then Me(currentCols) = value
        		Return ret
			End Get		
			Set
				Dim currentCols As DataColumn = dtIVA_011.Ac1_RicaviColumn
        		Dim objValue As Object = Me(currentCols)
        		SetField(objValue, Value, dtIVA_011.Ac1_RicaviColumn.ColumnName)
        		Me(currentCols) = objValue
			End Set
		End Property
		Public ReadOnly Property Ac1_Ricavi(bolNegative As Boolean) As Long
			Get
				Dim currentCols As DataColumn = dtIVA_011.Ac1_RicaviColumn
        		Dim value As Object = Me(currentCols)
        		Dim ret As Long = GetFieldLong(value, dtIVA_011.Ac1_RicaviColumn.ColumnName, bolNegative)
        		If Not Object.Equals(Me(currentCols), value) Then Me(currentCols) = value
        		Return ret
			End Get		
		End Property
		Public Property Ac1_IncRim() As Long
			Get
				Dim currentCols As DataColumn = dtIVA_011.Ac1_IncRimColumn
        		Dim value As Object = Me(currentCols)
        		Dim ret As Long = GetFieldLong(value, dtIVA_011.Ac1_IncRimColumn.ColumnName, False)
        		If Not Object.Equals(Me(currentCols), value) Then Me(currentCols) = value
        		Return ret
			End Get		
			Set
				Dim currentCols As DataColumn = dtIVA_011.Ac1_IncRimColumn
        		Dim objValue As Object = Me(currentCols)
        		SetField(objValue, Value, dtIVA_011.Ac1_IncRimColumn.ColumnName)
        		Me(currentCols) = objValue
			End Set
		End Property
		Public ReadOnly Property Ac1_IncRim(bolNegative As Boolean) As Long
			Get
				Dim currentCols As DataColumn = dtIVA_011.Ac1_IncRimColumn
        		Dim value As Object = Me(currentCols)
        		Dim ret As Long = GetFieldLong(value, dtIVA_011.Ac1_IncRimColumn.ColumnName, bolNegative)
        		If Not Object.Equals(Me(currentCols), value) Then Me(currentCols) = value
        		Return ret
			End Get		
		End Property
		Public Property Ac1_Prov() As Long
			Get
				Dim currentCols As DataColumn = dtIVA_011.Ac1_ProvColumn
        		Dim value As Object = Me(currentCols)
        		Dim ret As Long = GetFieldLong(value, dtIVA_011.Ac1_ProvColumn.ColumnName, False)
        		If Not Object.Equals(Me(currentCols), value) Then Me(currentCols) = value
        		Return ret
			End Get		
			Set
				Dim currentCols As DataColumn = dtIVA_011.Ac1_ProvColumn
        		Dim objValue As Object = Me(currentCols)
        		SetField(objValue, Value, dtIVA_011.Ac1_ProvColumn.ColumnName)
        		Me(currentCols) = objValue
			End Set
		End Property
		Public ReadOnly Property Ac1_Prov(bolNegative As Boolean) As Long
			Get
				Dim currentCols As DataColumn = dtIVA_011.Ac1_ProvColumn
        		Dim value As Object = Me(currentCols)
        		Dim ret As Long = GetFieldLong(value, dtIVA_011.Ac1_ProvColumn.ColumnName, bolNegative)
        		If Not Object.Equals(Me(currentCols), value) Then Me(currentCols) = value
        		Return ret
			End Get		
		End Property
		Public Property Ac1_Comuni() As Long
			Get
				Dim currentCols As DataColumn = dtIVA_011.Ac1_ComuniColumn
        		Dim value As Object = Me(currentCols)
        		Dim ret As Long = GetFieldLong(value, dtIVA_011.Ac1_ComuniColumn.ColumnName, False)
        		If Not Object.Equals(Me(currentCols), value) Then Me(currentCols) = value
        		Return ret
			End Get		
			Set
				Dim currentCols As DataColumn = dtIVA_011.Ac1_ComuniColumn
        		Dim objValue As Object = Me(currentCols)
        		SetField(objValue, Value, dtIVA_011.Ac1_ComuniColumn.ColumnName)
        		Me(currentCols) = objValue
			End Set
		End Property
		Public ReadOnly Property Ac1_Comuni(bolNegative As Boolean) As Long
			Get
				Dim currentCols As DataColumn = dtIVA_011.Ac1_ComuniColumn
        		Dim value As Object = Me(currentCols)
        		Dim ret As Long = GetFieldLong(value, dtIVA_011.Ac1_ComuniColumn.ColumnName, bolNegative)
        		If Not Object.Equals(Me(currentCols), value) Then Me(currentCols) = value
        		Return ret
			End Get		
		End Property
		Public Property Ac2_GG() As Short
			Get
				Dim currentCols As DataColumn = dtIVA_011.Ac2_GGColumn
        		Dim value As Object = Me(currentCols)
        		Dim ret As Short = GetFieldShort(value, dtIVA_011.Ac2_GGColumn.ColumnName)
        		If Not Object.Equals(Me(currentCols), value) Then Me(currentCols) = value
        		Return ret
			End Get		
			Set
				Dim currentCols As DataColumn = dtIVA_011.Ac2_GGColumn
        		Dim objValue As Object = Me(currentCols)
        		SetField(objValue, Value, dtIVA_011.Ac2_GGColumn.ColumnName)
        		Me(currentCols) = objValue
			End Set
		End Property
		Public Property Ac2_Beni() As Long
			Get
				Dim currentCols As DataColumn = dtIVA_011.Ac2_BeniColumn
        		Dim value As Object = Me(currentCols)
        		Dim ret As Long = GetFieldLong(value, dtIVA_011.Ac2_BeniColumn.ColumnName, False)
        		If Not Object.Equals(Me(currentCols), value) Then Me(currentCols) = value
        		Return ret
			End Get		
			Set
				Dim currentCols As DataColumn = dtIVA_011.Ac2_BeniColumn
        		Dim objValue As Object = Me(currentCols)
        		SetField(objValue, Value, dtIVA_011.Ac2_BeniColumn.ColumnName)
        		Me(currentCols) = objValue
			End Set
		End Property
		Public ReadOnly Property Ac2_Beni(bolNegative As Boolean) As Long
			Get
				Dim currentCols As DataColumn = dtIVA_011.Ac2_BeniColumn
        		Dim value As Object = Me(currentCols)
        		Dim ret As Long = GetFieldLong(value, dtIVA_011.Ac2_BeniColumn.ColumnName, bolNegative)
        		If Not Object.Equals(Me(currentCols), value) Then Me(currentCols) = value
        		Return ret
			End Get		
		End Property
		Public Property Ac2_ImmA10() As Long
			Get
				Dim currentCols As DataColumn = dtIVA_011.Ac2_ImmA10Column
        		Dim value As Object = Me(currentCols)
        		Dim ret As Long = GetFieldLong(value, dtIVA_011.Ac2_ImmA10Column.ColumnName, False)
        		If Not Object.Equals(Me(currentCols), value) Then Me(currentCols) = value
        		Return ret
			End Get		
			Set
				Dim currentCols As DataColumn = dtIVA_011.Ac2_ImmA10Column
        		Dim objValue As Object = Me(currentCols)
        		SetField(objValue, Value, dtIVA_011.Ac2_ImmA10Column.ColumnName)
        		Me(currentCols) = objValue
			End Set
		End Property
		Public ReadOnly Property Ac2_ImmA10(bolNegative As Boolean) As Long
			Get
				Dim currentCols As DataColumn = dtIVA_011.Ac2_ImmA10Column
        		Dim value As Object = Me(currentCols)
        		Dim ret As Long = GetFieldLong(value, dtIVA_011.Ac2_ImmA10Column.ColumnName, bolNegative)
        		If Not Object.Equals(Me(currentCols), value) Then Me(currentCols) = value
        		Return ret
			End Get		
		End Property
		Public Property Ac2_ImmAb() As Long
			Get
				Dim currentCols As DataColumn = dtIVA_011.Ac2_ImmAbColumn
        		Dim value As Object = Me(currentCols)
        		Dim ret As Long = GetFieldLong(value, dtIVA_011.Ac2_ImmAbColumn.ColumnName, False)
        		If Not Object.Equals(Me(currentCols), value) Then Me(currentCols) = value
        		Return ret
			End Get		
			Set
				Dim currentCols As DataColumn = dtIVA_011.Ac2_ImmAbColumn
        		Dim objValue As Object = Me(currentCols)
        		SetField(objValue, Value, dtIVA_011.Ac2_ImmAbColumn.ColumnName)
        		Me(currentCols) = objValue
			End Set
		End Property
		Public ReadOnly Property Ac2_ImmAb(bolNegative As Boolean) As Long
			Get
				Dim currentCols As DataColumn = dtIVA_011.Ac2_ImmAbColumn
        		Dim value As Object = Me(currentCols)
        		Dim ret As Long = GetFieldLong(value, dtIVA_011.Ac2_ImmAbColumn.ColumnName, bolNegative)
        		If Not Object.Equals(Me(currentCols), value) Then Me(currentCols) = value
        		Return ret
			End Get		
		End Property
		Public Property Ac2_Imm() As Long
			Get
				Dim currentCols As DataColumn = dtIVA_011.Ac2_ImmColumn
        		Dim value As Object = Me(currentCols)
        		Dim ret As Long = GetFieldLong(value, dtIVA_011.Ac2_ImmColumn.ColumnName, False)
        		If Not Object.Equals(Me(currentCols), value) Then Me(currentCols) = value
        		Return ret
			End Get		
			Set
				Dim currentCols As DataColumn = dtIVA_011.Ac2_ImmColumn
        		Dim objValue As Object = Me(currentCols)
        		SetField(objValue, Value, dtIVA_011.Ac2_ImmColumn.ColumnName)
        		Me(currentCols) = objValue
			End Set
		End Property
		Public ReadOnly Property Ac2_Imm(bolNegative As Boolean) As Long
			Get
				Dim currentCols As DataColumn = dtIVA_011.Ac2_ImmColumn
        		Dim value As Object = Me(currentCols)
        		Dim ret As Long = GetFieldLong(value, dtIVA_011.Ac2_ImmColumn.ColumnName, bolNegative)
        		If Not Object.Equals(Me(currentCols), value) Then Me(currentCols) = value
        		Return ret
			End Get		
		End Property
		Public Property Ac2_Altre() As Long
			Get
				Dim currentCols As DataColumn = dtIVA_011.Ac2_AltreColumn
        		Dim value As Object = Me(currentCols)
        		Dim ret As Long = GetFieldLong(value, dtIVA_011.Ac2_AltreColumn.ColumnName, False)
        		If Not Object.Equals(Me(currentCols), value) Then Me(currentCols) = value
        		Return ret
			End Get		
			Set
				Dim currentCols As DataColumn = dtIVA_011.Ac2_AltreColumn
        		Dim objValue As Object = Me(currentCols)
        		SetField(objValue, Value, dtIVA_011.Ac2_AltreColumn.ColumnName)
        		Me(currentCols) = objValue
			End Set
		End Property
		Public ReadOnly Property Ac2_Altre(bolNegative As Boolean) As Long
			Get
				Dim currentCols As DataColumn = dtIVA_011.Ac2_AltreColumn
        		Dim value As Object = Me(currentCols)
        		Dim ret As Long = GetFieldLong(value, dtIVA_011.Ac2_AltreColumn.ColumnName, bolNegative)
        		If Not Object.Equals(Me(currentCols), value) Then Me(currentCols) = value
        		Return ret
			End Get		
		End Property
		Public Property Ac2_Ricavi() As Long
			Get
				Dim currentCols As DataColumn = dtIVA_011.Ac2_RicaviColumn
        		Dim value As Object = Me(currentCols)
        		Dim ret As Long = GetFieldLong(value, dtIVA_011.Ac2_RicaviColumn.ColumnName, False)
        		If Not Object.Equals(Me(currentCols), value) Then Me(currentCols) = value
        		Return ret
			End Get		
			Set
				Dim currentCols As DataColumn = dtIVA_011.Ac2_RicaviColumn
        		Dim objValue As Object = Me(currentCols)
        		SetField(objValue, Value, dtIVA_011.Ac2_RicaviColumn.ColumnName)
        		Me(currentCols) = objValue
			End Set
		End Property
		Public ReadOnly Property Ac2_Ricavi(bolNegative As Boolean) As Long
			Get
				Dim currentCols As DataColumn = dtIVA_011.Ac2_RicaviColumn
        		Dim value As Object = Me(currentCols)
        		Dim ret As Long = GetFieldLong(value, dtIVA_011.Ac2_RicaviColumn.ColumnName, bolNegative)
        		If Not Object.Equals(Me(currentCols), value) Then Me(currentCols) = value
        		Return ret
			End Get		
		End Property
		Public Property Ac2_IncRim() As Long
			Get
				Dim currentCols As DataColumn = dtIVA_011.Ac2_IncRimColumn
        		Dim value As Object = Me(currentCols)
        		Dim ret As Long = GetFieldLong(value, dtIVA_011.Ac2_IncRimColumn.ColumnName, False)
        		If Not Object.Equals(Me(currentCols), value) Then Me(currentCols) = value
        		Return ret
			End Get		
			Set
				Dim currentCols As DataColumn = dtIVA_011.Ac2_IncRimColumn
        		Dim objValue As Object = Me(currentCols)
        		SetField(objValue, Value, dtIVA_011.Ac2_IncRimColumn.ColumnName)
        		Me(currentCols) = objValue
			End Set
		End Property
		Public ReadOnly Property Ac2_IncRim(bolNegative As Boolean) As Long
			Get
				Dim currentCols As DataColumn = dtIVA_011.Ac2_IncRimColumn
        		Dim value As Object = Me(currentCols)
        		Dim ret As Long = GetFieldLong(value, dtIVA_011.Ac2_IncRimColumn.ColumnName, bolNegative)
        		If Not Object.Equals(Me(currentCols), value) Then Me(currentCols) = value
        		Return ret
			End Get		
		End Property
		Public Property Ac2_Prov() As Long
			Get
				Dim currentCols As DataColumn = dtIVA_011.Ac2_ProvColumn
        		Dim value As Object = Me(currentCols)
        		Dim ret As Long = GetFieldLong(value, dtIVA_011.Ac2_ProvColumn.ColumnName, False)
        		If Not Object.Equals(Me(currentCols), value) Then Me(currentCols) = value
        		Return ret
			End Get		
			Set
				Dim currentCols As DataColumn = dtIVA_011.Ac2_ProvColumn
        		Dim objValue As Object = Me(currentCols)
        		SetField(objValue, Value, dtIVA_011.Ac2_ProvColumn.ColumnName)
        		Me(currentCols) = objValue
			End Set
		End Property
		Public ReadOnly Property Ac2_Prov(bolNegative As Boolean) As Long
			Get
				Dim currentCols As DataColumn = dtIVA_011.Ac2_ProvColumn
        		Dim value As Object = Me(currentCols)
        		Dim ret As Long = GetFieldLong(value, dtIVA_011.Ac2_ProvColumn.ColumnName, bolNegative)
        		If Not Object.Equals(Me(currentCols), value) Then Me(currentCols) = value
        		Return ret
			End Get		
		End Property
		Public Property Ac2_Comuni() As Long
			Get
				Dim currentCols As DataColumn = dtIVA_011.Ac2_ComuniColumn
        		Dim value As Object = Me(currentCols)
        		Dim ret As Long = GetFieldLong(value, dtIVA_011.Ac2_ComuniColumn.ColumnName, False)
        		If Not Object.Equals(Me(currentCols), value) Then Me(currentCols) = value
        		Return ret
			End Get		
			Set
				Dim currentCols As DataColumn = dtIVA_011.Ac2_ComuniColumn
        		Dim objValue As Object = Me(currentCols)
        		SetField(objValue, Value, dtIVA_011.Ac2_ComuniColumn.ColumnName)
        		Me(currentCols) = objValue
			End Set
		End Property
		Public ReadOnly Property Ac2_Comuni(bolNegative As Boolean) As Long
			Get
				Dim currentCols As DataColumn = dtIVA_011.Ac2_ComuniColumn
        		Dim value As Object = Me(currentCols)
        		Dim ret As Long = GetFieldLong(value, dtIVA_011.Ac2_ComuniColumn.ColumnName, bolNegative)
        		If Not Object.Equals(Me(currentCols), value) Then Me(currentCols) = value
        		Return ret
			End Get		
		End Property
		Public Property Ac3_GG() As Short
			Get
				Dim currentCols As DataColumn = dtIVA_011.Ac3_GGColumn
        		Dim value As Object = Me(currentCols)
        		Dim ret As Short = GetFieldShort(value, dtIVA_011.Ac3_GGColumn.ColumnName)
        		If Not Object.Equals(Me(currentCols), value) Then Me(currentCols) = value
        		Return ret
			End Get		
			Set
				Dim currentCols As DataColumn = dtIVA_011.Ac3_GGColumn
        		Dim objValue As Object = Me(currentCols)
        		SetField(objValue, Value, dtIVA_011.Ac3_GGColumn.ColumnName)
        		Me(currentCols) = objValue
			End Set
		End Property
		Public Property Ac3_Beni() As Long
			Get
				Dim currentCols As DataColumn = dtIVA_011.Ac3_BeniColumn
        		Dim value As Object = Me(currentCols)
        		Dim ret As Long = GetFieldLong(value, dtIVA_011.Ac3_BeniColumn.ColumnName, False)
        		If Not Object.Equals(Me(currentCols), value) Then Me(currentCols) = value
        		Return ret
			End Get		
			Set
				Dim currentCols As DataColumn = dtIVA_011.Ac3_BeniColumn
        		Dim objValue As Object = Me(currentCols)
        		SetField(objValue, Value, dtIVA_011.Ac3_BeniColumn.ColumnName)
        		Me(currentCols) = objValue
			End Set
		End Property
		Public ReadOnly Property Ac3_Beni(bolNegative As Boolean) As Long
			Get
				Dim currentCols As DataColumn = dtIVA_011.Ac3_BeniColumn
        		Dim value As Object = Me(currentCols)
        		Dim ret As Long = GetFieldLong(value, dtIVA_011.Ac3_BeniColumn.ColumnName, bolNegative)
        		If Not Object.Equals(Me(currentCols), value) Then Me(currentCols) = value
        		Return ret
			End Get		
		End Property
		Public Property Ac3_ImmA10() As Long
			Get
				Dim currentCols As DataColumn = dtIVA_011.Ac3_ImmA10Column
        		Dim value As Object = Me(currentCols)
        		Dim ret As Long = GetFieldLong(value, dtIVA_011.Ac3_ImmA10Column.ColumnName, False)
        		If Not Object.Equals(Me(currentCols), value) Then Me(currentCols) = value
        		Return ret
			End Get		
			Set
				Dim currentCols As DataColumn = dtIVA_011.Ac3_ImmA10Column
        		Dim objValue As Object = Me(currentCols)
        		SetField(objValue, Value, dtIVA_011.Ac3_ImmA10Column.ColumnName)
        		Me(currentCols) = objValue
			End Set
		End Property
		Public ReadOnly Property Ac3_ImmA10(bolNegative As Boolean) As Long
			Get
				Dim currentCols As DataColumn = dtIVA_011.Ac3_ImmA10Column
        		Dim value As Object = Me(currentCols)
        		Dim ret As Long = GetFieldLong(value, dtIVA_011.Ac3_ImmA10Column.ColumnName, bolNegative)
        		If Not Object.Equals(Me(currentCols), value) Then Me(currentCols) = value
        		Return ret
			End Get		
		End Property
		Public Property Ac3_ImmAb() As Long
			Get
				Dim currentCols As DataColumn = dtIVA_011.Ac3_ImmAbColumn
        		Dim value As Object = Me(currentCols)
        		Dim ret As Long = GetFieldLong(value, dtIVA_011.Ac3_ImmAbColumn.ColumnName, False)
        		If Not Object.Equals(Me(currentCols), value) Then Me(currentCols) = value
        		Return ret
			End Get		
			Set
				Dim currentCols As DataColumn = dtIVA_011.Ac3_ImmAbColumn
        		Dim objValue As Object = Me(currentCols)
        		SetField(objValue, Value, dtIVA_011.Ac3_ImmAbColumn.ColumnName)
        		Me(currentCols) = objValue
			End Set
		End Property
		Public ReadOnly Property Ac3_ImmAb(bolNegative As Boolean) As Long
			Get
				Dim currentCols As DataColumn = dtIVA_011.Ac3_ImmAbColumn
        		Dim value As Object = Me(currentCols)
        		Dim ret As Long = GetFieldLong(value, dtIVA_011.Ac3_ImmAbColumn.ColumnName, bolNegative)
        		If Not Object.Equals(Me(currentCols), value) Then Me(currentCols) = value
        		Return ret
			End Get		
		End Property
		Public Property Ac3_Imm() As Long
			Get
				Dim currentCols As DataColumn = dtIVA_011.Ac3_ImmColumn
        		Dim value As Object = Me(currentCols)
        		Dim ret As Long = GetFieldLong(value, dtIVA_011.Ac3_ImmColumn.ColumnName, False)
        		If Not Object.Equals(Me(currentCols), value) Then Me(currentCols) = value
        		Return ret
			End Get		
			Set
				Dim currentCols As DataColumn = dtIVA_011.Ac3_ImmColumn
        		Dim objValue As Object = Me(currentCols)
        		SetField(objValue, Value, dtIVA_011.Ac3_ImmColumn.ColumnName)
        		Me(currentCols) = objValue
			End Set
		End Property
		Public ReadOnly Property Ac3_Imm(bolNegative As Boolean) As Long
			Get
				Dim currentCols As DataColumn = dtIVA_011.Ac3_ImmColumn
        		Dim value As Object = Me(currentCols)
        		Dim ret As Long = GetFieldLong(value, dtIVA_011.Ac3_ImmColumn.ColumnName, bolNegative)
        		If Not Object.Equals(Me(currentCols), value) Then Me(currentCols) = value
        		Return ret
			End Get		
		End Property
		Public Property Ac3_Altre() As Long
			Get
				Dim currentCols As DataColumn = dtIVA_011.Ac3_AltreColumn
        		Dim value As Object = Me(currentCols)
        		Dim ret As Long = GetFieldLong(value, dtIVA_011.Ac3_AltreColumn.ColumnName, False)
        		If Not Object.Equals(Me(currentCols), value) Then Me(currentCols) = value
        		Return ret
			End Get		
			Set
				Dim currentCols As DataColumn = dtIVA_011.Ac3_AltreColumn
        		Dim objValue As Object = Me(currentCols)
        		SetField(objValue, Value, dtIVA_011.Ac3_AltreColumn.ColumnName)
        		Me(currentCols) = objValue
			End Set
		End Property
		Public ReadOnly Property Ac3_Altre(bolNegative As Boolean) As Long
			Get
				Dim currentCols As DataColumn = dtIVA_011.Ac3_AltreColumn
        		Dim value As Object = Me(currentCols)
        		Dim ret As Long = GetFieldLong(value, dtIVA_011.Ac3_AltreColumn.ColumnName, bolNegative)
        		If Not Object.Equals(Me(currentCols), value) Then Me(currentCols) = value
        		Return ret
			End Get		
		End Property
	End Class
	
End Class
