Option Strict Off
Option Explicit On

Partial Public Class ds740_042
	Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
	
	Partial Public Class _740_042Row
		Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
		
		Public ReadOnly Property L31Ded1_40(bolNegative As Boolean) As Long
			Get
                Return GetFieldlong(Me(dt740_042.L31Ded1_40Column), dt740_042.L31Ded1_40Column.ColumnName, bolNegative)
            End Get
		End Property
		
		Public Property L31Ded2() As Long
			Get
				Return GetFieldlong(Me(dt740_042.L31Ded2Column), dt740_042.L31Ded2Column.ColumnName, False)
			End Get
			Set
				SetField(Me(dt740_042.L31Ded2Column), value, dt740_042.L31Ded2Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property L31Ded2(bolNegative As Boolean) As Long
			Get
                Return GetFieldlong(Me(dt740_042.L31Ded2Column), dt740_042.L31Ded2Column.ColumnName, bolNegative)
            End Get
		End Property
		
		Public Property L31() As Long
			Get
				Return GetFieldlong(Me(dt740_042.L31Column), dt740_042.L31Column.ColumnName, False)
			End Get
			Set
				SetField(Me(dt740_042.L31Column), value, dt740_042.L31Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property L31(bolNegative As Boolean) As Long
			Get
                Return GetFieldlong(Me(dt740_042.L31Column), dt740_042.L31Column.ColumnName, bolNegative)
            End Get
		End Property
		
		Public Property L32() As Long
			Get
				Return GetFieldlong(Me(dt740_042.L32Column), dt740_042.L32Column.ColumnName, False)
			End Get
			Set
				SetField(Me(dt740_042.L32Column), value, dt740_042.L32Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property L32(bolNegative As Boolean) As Long
			Get
                Return GetFieldlong(Me(dt740_042.L32Column), dt740_042.L32Column.ColumnName, bolNegative)
            End Get
		End Property
		
		Public Property L33CURitenute() As Long
			Get
				Return GetFieldlong(Me(dt740_042.L33CURitenuteColumn), dt740_042.L33CURitenuteColumn.ColumnName, False)
			End Get
			Set
				SetField(Me(dt740_042.L33CURitenuteColumn), value, dt740_042.L33CURitenuteColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property L33CURitenute(bolNegative As Boolean) As Long
			Get
                Return GetFieldlong(Me(dt740_042.L33CURitenuteColumn), dt740_042.L33CURitenuteColumn.ColumnName, bolNegative)
            End Get
		End Property
		
		Public Property L33AltreRit() As Long
			Get
				Return GetFieldlong(Me(dt740_042.L33AltreRitColumn), dt740_042.L33AltreRitColumn.ColumnName, False)
			End Get
			Set
				SetField(Me(dt740_042.L33AltreRitColumn), value, dt740_042.L33AltreRitColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property L33AltreRit(bolNegative As Boolean) As Long
			Get
                Return GetFieldlong(Me(dt740_042.L33AltreRitColumn), dt740_042.L33AltreRitColumn.ColumnName, bolNegative)
            End Get
		End Property
		
		Public Property L33() As Long
			Get
				Return GetFieldlong(Me(dt740_042.L33Column), dt740_042.L33Column.ColumnName, False)
			End Get
			Set
				SetField(Me(dt740_042.L33Column), value, dt740_042.L33Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property L33(bolNegative As Boolean) As Long
			Get
                Return GetFieldlong(Me(dt740_042.L33Column), dt740_042.L33Column.ColumnName, bolNegative)
            End Get
		End Property
		
		Public Property L34c1() As Long
			Get
				Return GetFieldlong(Me(dt740_042.L34c1Column), dt740_042.L34c1Column.ColumnName, False)
			End Get
			Set
				SetField(Me(dt740_042.L34c1Column), value, dt740_042.L34c1Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property L34c1(bolNegative As Boolean) As Long
			Get
                Return GetFieldlong(Me(dt740_042.L34c1Column), dt740_042.L34c1Column.ColumnName, bolNegative)
            End Get
		End Property
		
		Public Property L34c2() As Long
			Get
				Return GetFieldlong(Me(dt740_042.L34c2Column), dt740_042.L34c2Column.ColumnName, False)
			End Get
			Set
				SetField(Me(dt740_042.L34c2Column), value, dt740_042.L34c2Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property L34c2(bolNegative As Boolean) As Long
			Get
                Return GetFieldlong(Me(dt740_042.L34c2Column), dt740_042.L34c2Column.ColumnName, bolNegative)
            End Get
		End Property
		
		Public Property L34c3() As Long
			Get
				Return GetFieldlong(Me(dt740_042.L34c3Column), dt740_042.L34c3Column.ColumnName, False)
			End Get
			Set
				SetField(Me(dt740_042.L34c3Column), value, dt740_042.L34c3Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property L34c3(bolNegative As Boolean) As Long
			Get
                Return GetFieldlong(Me(dt740_042.L34c3Column), dt740_042.L34c3Column.ColumnName, bolNegative)
            End Get
		End Property
		
		Public Property TotRedCampione() As Long
			Get
				Return GetFieldlong(Me(dt740_042.TotRedCampioneColumn), dt740_042.TotRedCampioneColumn.ColumnName, False)
			End Get
			Set
				SetField(Me(dt740_042.TotRedCampioneColumn), value, dt740_042.TotRedCampioneColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property TotRedCampione(bolNegative As Boolean) As Long
			Get
                Return GetFieldlong(Me(dt740_042.TotRedCampioneColumn), dt740_042.TotRedCampioneColumn.ColumnName, bolNegative)
            End Get
		End Property
		
		Public Property Sys_NumArc() As String
			Get
				Return GetFieldString(Me(dt740_042.Sys_NumArcColumn), dt740_042.Sys_NumArcColumn.ColumnName)
			End Get
			Set
				SetField(Me(dt740_042.Sys_NumArcColumn), value, dt740_042.Sys_NumArcColumn.ColumnName)
			End Set
		End Property
		
		Public Property Sys_Identity() As Integer
			Get
				Return GetFieldInt(Me(dt740_042.Sys_IdentityColumn), dt740_042.Sys_IdentityColumn.ColumnName)
			End Get
			Set
				SetField(Me(dt740_042.Sys_IdentityColumn), value, dt740_042.Sys_IdentityColumn.ColumnName)
			End Set
		End Property
		
		Public Property Sys_NumDic() As Integer
			Get
				Return GetFieldInt(Me(dt740_042.Sys_NumDicColumn), dt740_042.Sys_NumDicColumn.ColumnName)
			End Get
			Set
				SetField(Me(dt740_042.Sys_NumDicColumn), value, dt740_042.Sys_NumDicColumn.ColumnName)
			End Set
		End Property
	End Class
	
End Class
