Option Strict Off
Option Explicit On

Partial Public Class ds740_116
	Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
	
	Partial Public Class _740_116Row
		Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
		
		
		Public ReadOnly Property R12c3(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me.Item(Me.dt740_116.R12c3Column), Me.dt740_116.R12c3Column.ColumnName, bolNegative)
			End Get
		End Property
		
		
		Public Property R12c4() As Long
			Get
				Return Me.GetFieldlong(Me.Item(Me.dt740_116.R12c4Column), Me.dt740_116.R12c4Column.ColumnName, False)
			End Get
			Set
				Me.SetField(Of Long)(Me.Item(Me.dt740_116.R12c4Column), value, Me.dt740_116.R12c4Column.ColumnName)
			End Set
		End Property
		
		
		Public ReadOnly Property R12c4(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me.Item(Me.dt740_116.R12c4Column), Me.dt740_116.R12c4Column.ColumnName, bolNegative)
			End Get
		End Property
		
		
		Public Property R12c5() As Long
			Get
				Return Me.GetFieldlong(Me.Item(Me.dt740_116.R12c5Column), Me.dt740_116.R12c5Column.ColumnName, False)
			End Get
			Set
				Me.SetField(Of Long)(Me.Item(Me.dt740_116.R12c5Column), value, Me.dt740_116.R12c5Column.ColumnName)
			End Set
		End Property
		
		
		Public ReadOnly Property R12c5(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me.Item(Me.dt740_116.R12c5Column), Me.dt740_116.R12c5Column.ColumnName, bolNegative)
			End Get
		End Property
		
		
		Public Property R12c6() As Long
			Get
				Return Me.GetFieldlong(Me.Item(Me.dt740_116.R12c6Column), Me.dt740_116.R12c6Column.ColumnName, False)
			End Get
			Set
				Me.SetField(Of Long)(Me.Item(Me.dt740_116.R12c6Column), value, Me.dt740_116.R12c6Column.ColumnName)
			End Set
		End Property
		
		
		Public ReadOnly Property R12c6(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me.Item(Me.dt740_116.R12c6Column), Me.dt740_116.R12c6Column.ColumnName, bolNegative)
			End Get
		End Property
		
		
		Public Property R12c7() As Long
			Get
				Return Me.GetFieldlong(Me.Item(Me.dt740_116.R12c7Column), Me.dt740_116.R12c7Column.ColumnName, False)
			End Get
			Set
				Me.SetField(Of Long)(Me.Item(Me.dt740_116.R12c7Column), value, Me.dt740_116.R12c7Column.ColumnName)
			End Set
		End Property
		
		
		Public ReadOnly Property R12c7(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me.Item(Me.dt740_116.R12c7Column), Me.dt740_116.R12c7Column.ColumnName, bolNegative)
			End Get
		End Property
		
		
		Public Property R12c8() As Long
			Get
				Return Me.GetFieldlong(Me.Item(Me.dt740_116.R12c8Column), Me.dt740_116.R12c8Column.ColumnName, False)
			End Get
			Set
				Me.SetField(Of Long)(Me.Item(Me.dt740_116.R12c8Column), value, Me.dt740_116.R12c8Column.ColumnName)
			End Set
		End Property
		
		
		Public ReadOnly Property R12c8(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me.Item(Me.dt740_116.R12c8Column), Me.dt740_116.R12c8Column.ColumnName, bolNegative)
			End Get
		End Property
		
		
		Public Property Sys_Identity() As Integer
			Get
				Return Me.GetFieldInt(Me.Item(Me.dt740_116.Sys_IdentityColumn), Me.dt740_116.Sys_IdentityColumn.ColumnName)
			End Get
			Set
				Me.SetField(Of Integer)(Me.Item(Me.dt740_116.Sys_IdentityColumn), value, Me.dt740_116.Sys_IdentityColumn.ColumnName)
			End Set
		End Property
		
		
		Public Property Sys_ProcessId() As Integer
			Get
				Return Me.GetFieldInt(Me.Item(Me.dt740_116.Sys_ProcessIdColumn), Me.dt740_116.Sys_ProcessIdColumn.ColumnName)
			End Get
			Set
				Me.SetField(Of Integer)(Me.Item(Me.dt740_116.Sys_ProcessIdColumn), value, Me.dt740_116.Sys_ProcessIdColumn.ColumnName)
			End Set
		End Property
		
		
		Public Property Sys_UserNumber() As Integer
			Get
				Return Me.GetFieldInt(Me.Item(Me.dt740_116.Sys_UserNumberColumn), Me.dt740_116.Sys_UserNumberColumn.ColumnName)
			End Get
			Set
				Me.SetField(Of Integer)(Me.Item(Me.dt740_116.Sys_UserNumberColumn), value, Me.dt740_116.Sys_UserNumberColumn.ColumnName)
			End Set
		End Property
		
	End Class
	
End Class
