Option Strict On
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase.ObjTypeConverter
Imports Bridator.Framework.Base.Serv_DefBase.GetDataTable
Imports System.Data.SqlClient

Partial Public Class ds740_054

	Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

	Partial Public Class _740_054Row
		Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

		Public Property H7() As Long
			Get
				With Me
					Return .GetFieldlong(.Item(.dt740_054.H7Column), .dt740_054.H7Column.ColumnName, False)
				End With
			End Get
			Set(ByVal value As Long)
				With Me
					.SetField(.Item(.dt740_054.H7Column), value, .dt740_054.H7Column.ColumnName)
				End With
			End Set
		End Property

		Public ReadOnly Property H7(ByVal bolNegative As Boolean) As Long
			Get
				With Me
					Return .GetFieldlong(.Item(.dt740_054.H7Column), .dt740_054.H7Column.ColumnName, bolNegative)
				End With
			End Get
		End Property

		Public Property H8() As Long
			Get
				With Me
					Return .GetFieldlong(.Item(.dt740_054.H8Column), .dt740_054.H8Column.ColumnName, False)
				End With
			End Get
			Set(ByVal value As Long)
				With Me
					.SetField(.Item(.dt740_054.H8Column), value, .dt740_054.H8Column.ColumnName)
				End With
			End Set
		End Property

		Public ReadOnly Property H8(ByVal bolNegative As Boolean) As Long
			Get
				With Me
					Return .GetFieldlong(.Item(.dt740_054.H8Column), .dt740_054.H8Column.ColumnName, bolNegative)
				End With
			End Get
		End Property

		Public Property H9SemplPiena() As Long
			Get
				With Me
					Return .GetFieldlong(.Item(.dt740_054.H9SemplPienaColumn), .dt740_054.H9SemplPienaColumn.ColumnName, False)
				End With
			End Get
			Set(ByVal value As Long)
				With Me
					.SetField(.Item(.dt740_054.H9SemplPienaColumn), value, .dt740_054.H9SemplPienaColumn.ColumnName)
				End With
			End Set
		End Property

		Public ReadOnly Property H9SemplPiena(ByVal bolNegative As Boolean) As Long
			Get
				With Me
					Return .GetFieldlong(.Item(.dt740_054.H9SemplPienaColumn), .dt740_054.H9SemplPienaColumn.ColumnName, bolNegative)
				End With
			End Get
		End Property

		Public Property H9c1() As Long
			Get
				With Me
					Return .GetFieldlong(.Item(.dt740_054.H9c1Column), .dt740_054.H9c1Column.ColumnName, False)
				End With
			End Get
			Set(ByVal value As Long)
				With Me
					.SetField(.Item(.dt740_054.H9c1Column), value, .dt740_054.H9c1Column.ColumnName)
				End With
			End Set
		End Property

		Public ReadOnly Property H9c1(ByVal bolNegative As Boolean) As Long
			Get
				With Me
					Return .GetFieldlong(.Item(.dt740_054.H9c1Column), .dt740_054.H9c1Column.ColumnName, bolNegative)
				End With
			End Get
		End Property

		Public Property H9() As Long
			Get
				With Me
					Return .GetFieldlong(.Item(.dt740_054.H9Column), .dt740_054.H9Column.ColumnName, False)
				End With
			End Get
			Set(ByVal value As Long)
				With Me
					.SetField(.Item(.dt740_054.H9Column), value, .dt740_054.H9Column.ColumnName)
				End With
			End Set
		End Property

		Public ReadOnly Property H9(ByVal bolNegative As Boolean) As Long
			Get
				With Me
					Return .GetFieldlong(.Item(.dt740_054.H9Column), .dt740_054.H9Column.ColumnName, bolNegative)
				End With
			End Get
		End Property

		Public Property H10() As Long
			Get
				With Me
					Return .GetFieldlong(.Item(.dt740_054.H10Column), .dt740_054.H10Column.ColumnName, False)
				End With
			End Get
			Set(ByVal value As Long)
				With Me
					.SetField(.Item(.dt740_054.H10Column), value, .dt740_054.H10Column.ColumnName)
				End With
			End Set
		End Property

		Public ReadOnly Property H10(ByVal bolNegative As Boolean) As Long
			Get
				With Me
					Return .GetFieldlong(.Item(.dt740_054.H10Column), .dt740_054.H10Column.ColumnName, bolNegative)
				End With
			End Get
		End Property

		Public Property H11() As Long
			Get
				With Me
					Return .GetFieldlong(.Item(.dt740_054.H11Column), .dt740_054.H11Column.ColumnName, False)
				End With
			End Get
			Set(ByVal value As Long)
				With Me
					.SetField(.Item(.dt740_054.H11Column), value, .dt740_054.H11Column.ColumnName)
				End With
			End Set
		End Property

		Public ReadOnly Property H11(ByVal bolNegative As Boolean) As Long
			Get
				With Me
					Return .GetFieldlong(.Item(.dt740_054.H11Column), .dt740_054.H11Column.ColumnName, bolNegative)
				End With
			End Get
		End Property

		Public Property H12c1() As Long
			Get
				With Me
					Return .GetFieldlong(.Item(.dt740_054.H12c1Column), .dt740_054.H12c1Column.ColumnName, False)
				End With
			End Get
			Set(ByVal value As Long)
				With Me
					.SetField(.Item(.dt740_054.H12c1Column), value, .dt740_054.H12c1Column.ColumnName)
				End With
			End Set
		End Property

		Public ReadOnly Property H12c1(ByVal bolNegative As Boolean) As Long
			Get
				With Me
					Return .GetFieldlong(.Item(.dt740_054.H12c1Column), .dt740_054.H12c1Column.ColumnName, bolNegative)
				End With
			End Get
		End Property

		Public Property H12c2() As Long
			Get
				With Me
					Return .GetFieldlong(.Item(.dt740_054.H12c2Column), .dt740_054.H12c2Column.ColumnName, False)
				End With
			End Get
			Set(ByVal value As Long)
				With Me
					.SetField(.Item(.dt740_054.H12c2Column), value, .dt740_054.H12c2Column.ColumnName)
				End With
			End Set
		End Property

		Public ReadOnly Property H12c2(ByVal bolNegative As Boolean) As Long
			Get
				With Me
					Return .GetFieldlong(.Item(.dt740_054.H12c2Column), .dt740_054.H12c2Column.ColumnName, bolNegative)
				End With
			End Get
		End Property

		Public Property H14() As Long
			Get
				With Me
					Return .GetFieldlong(.Item(.dt740_054.H14Column), .dt740_054.H14Column.ColumnName, False)
				End With
			End Get
			Set(ByVal value As Long)
				With Me
					.SetField(.Item(.dt740_054.H14Column), value, .dt740_054.H14Column.ColumnName)
				End With
			End Set
		End Property

		Public ReadOnly Property H14(ByVal bolNegative As Boolean) As Long
			Get
				With Me
					Return .GetFieldlong(.Item(.dt740_054.H14Column), .dt740_054.H14Column.ColumnName, bolNegative)
				End With
			End Get
		End Property

		Public Property H15() As Long
			Get
				With Me
					Return .GetFieldlong(.Item(.dt740_054.H15Column), .dt740_054.H15Column.ColumnName, False)
				End With
			End Get
			Set(ByVal value As Long)
				With Me
					.SetField(.Item(.dt740_054.H15Column), value, .dt740_054.H15Column.ColumnName)
				End With
			End Set
		End Property

		Public ReadOnly Property H15(ByVal bolNegative As Boolean) As Long
			Get
				With Me
					Return .GetFieldlong(.Item(.dt740_054.H15Column), .dt740_054.H15Column.ColumnName, bolNegative)
				End With
			End Get
		End Property

		Public Property H16() As Long
			Get
				With Me
					Return .GetFieldlong(.Item(.dt740_054.H16Column), .dt740_054.H16Column.ColumnName, False)
				End With
			End Get
			Set(ByVal value As Long)
				With Me
					.SetField(.Item(.dt740_054.H16Column), value, .dt740_054.H16Column.ColumnName)
				End With
			End Set
		End Property

		Public ReadOnly Property H16(ByVal bolNegative As Boolean) As Long
			Get
				With Me
					Return .GetFieldlong(.Item(.dt740_054.H16Column), .dt740_054.H16Column.ColumnName, bolNegative)
				End With
			End Get
		End Property

		Public Property H17() As Long
			Get
				With Me
					Return .GetFieldlong(.Item(.dt740_054.H17Column), .dt740_054.H17Column.ColumnName, False)
				End With
			End Get
			Set(ByVal value As Long)
				With Me
					.SetField(.Item(.dt740_054.H17Column), value, .dt740_054.H17Column.ColumnName)
				End With
			End Set
		End Property

		Public ReadOnly Property H17(ByVal bolNegative As Boolean) As Long
			Get
				With Me
					Return .GetFieldlong(.Item(.dt740_054.H17Column), .dt740_054.H17Column.ColumnName, bolNegative)
				End With
			End Get
		End Property

		Public Property H18Imp() As Long
			Get
				With Me
					Return .GetFieldlong(.Item(.dt740_054.H18ImpColumn), .dt740_054.H18ImpColumn.ColumnName, False)
				End With
			End Get
			Set(ByVal value As Long)
				With Me
					.SetField(.Item(.dt740_054.H18ImpColumn), value, .dt740_054.H18ImpColumn.ColumnName)
				End With
			End Set
		End Property

		Public ReadOnly Property H18Imp(ByVal bolNegative As Boolean) As Long
			Get
				With Me
					Return .GetFieldlong(.Item(.dt740_054.H18ImpColumn), .dt740_054.H18ImpColumn.ColumnName, bolNegative)
				End With
			End Get
		End Property

		Public Property H18() As Long
			Get
				With Me
					Return .GetFieldlong(.Item(.dt740_054.H18Column), .dt740_054.H18Column.ColumnName, False)
				End With
			End Get
			Set(ByVal value As Long)
				With Me
					.SetField(.Item(.dt740_054.H18Column), value, .dt740_054.H18Column.ColumnName)
				End With
			End Set
		End Property

		Public ReadOnly Property H18(ByVal bolNegative As Boolean) As Long
			Get
				With Me
					Return .GetFieldlong(.Item(.dt740_054.H18Column), .dt740_054.H18Column.ColumnName, bolNegative)
				End With
			End Get
		End Property

		Public Property H19() As Long
			Get
				With Me
					Return .GetFieldlong(.Item(.dt740_054.H19Column), .dt740_054.H19Column.ColumnName, False)
				End With
			End Get
			Set(ByVal value As Long)
				With Me
					.SetField(.Item(.dt740_054.H19Column), value, .dt740_054.H19Column.ColumnName)
				End With
			End Set
		End Property

		Public ReadOnly Property H19(ByVal bolNegative As Boolean) As Long
			Get
				With Me
					Return .GetFieldlong(.Item(.dt740_054.H19Column), .dt740_054.H19Column.ColumnName, bolNegative)
				End With
			End Get
		End Property

		Public Property H20c1() As Long
			Get
				With Me
					Return .GetFieldlong(.Item(.dt740_054.H20c1Column), .dt740_054.H20c1Column.ColumnName, False)
				End With
			End Get
			Set(ByVal value As Long)
				With Me
					.SetField(.Item(.dt740_054.H20c1Column), value, .dt740_054.H20c1Column.ColumnName)
				End With
			End Set
		End Property

		Public ReadOnly Property H20c1(ByVal bolNegative As Boolean) As Long
			Get
				With Me
					Return .GetFieldlong(.Item(.dt740_054.H20c1Column), .dt740_054.H20c1Column.ColumnName, bolNegative)
				End With
			End Get
		End Property

		Public Property H20() As Long
			Get
				With Me
					Return .GetFieldlong(.Item(.dt740_054.H20Column), .dt740_054.H20Column.ColumnName, False)
				End With
			End Get
			Set(ByVal value As Long)
				With Me
					.SetField(.Item(.dt740_054.H20Column), value, .dt740_054.H20Column.ColumnName)
				End With
			End Set
		End Property

		Public ReadOnly Property H20(ByVal bolNegative As Boolean) As Long
			Get
				With Me
					Return .GetFieldlong(.Item(.dt740_054.H20Column), .dt740_054.H20Column.ColumnName, bolNegative)
				End With
			End Get
		End Property

		Public Property H21() As Long
			Get
				With Me
					Return .GetFieldlong(.Item(.dt740_054.H21Column), .dt740_054.H21Column.ColumnName, False)
				End With
			End Get
			Set(ByVal value As Long)
				With Me
					.SetField(.Item(.dt740_054.H21Column), value, .dt740_054.H21Column.ColumnName)
				End With
			End Set
		End Property

		Public ReadOnly Property H21(ByVal bolNegative As Boolean) As Long
			Get
				With Me
					Return .GetFieldlong(.Item(.dt740_054.H21Column), .dt740_054.H21Column.ColumnName, bolNegative)
				End With
			End Get
		End Property

		Public Property H22() As Long
			Get
				With Me
					Return .GetFieldlong(.Item(.dt740_054.H22Column), .dt740_054.H22Column.ColumnName, False)
				End With
			End Get
			Set(ByVal value As Long)
				With Me
					.SetField(.Item(.dt740_054.H22Column), value, .dt740_054.H22Column.ColumnName)
				End With
			End Set
		End Property

		Public ReadOnly Property H22(ByVal bolNegative As Boolean) As Long
			Get
				With Me
					Return .GetFieldlong(.Item(.dt740_054.H22Column), .dt740_054.H22Column.ColumnName, bolNegative)
				End With
			End Get
		End Property

		Public Property H23() As Long
			Get
				With Me
					Return .GetFieldlong(.Item(.dt740_054.H23Column), .dt740_054.H23Column.ColumnName, False)
				End With
			End Get
			Set(ByVal value As Long)
				With Me
					.SetField(.Item(.dt740_054.H23Column), value, .dt740_054.H23Column.ColumnName)
				End With
			End Set
		End Property

		Public ReadOnly Property H23(ByVal bolNegative As Boolean) As Long
			Get
				With Me
					Return .GetFieldlong(.Item(.dt740_054.H23Column), .dt740_054.H23Column.ColumnName, bolNegative)
				End With
			End Get
		End Property

		Public Property H24() As Long
			Get
				With Me
					Return .GetFieldlong(.Item(.dt740_054.H24Column), .dt740_054.H24Column.ColumnName, False)
				End With
			End Get
			Set(ByVal value As Long)
				With Me
					.SetField(.Item(.dt740_054.H24Column), value, .dt740_054.H24Column.ColumnName)
				End With
			End Set
		End Property

		Public ReadOnly Property H24(ByVal bolNegative As Boolean) As Long
			Get
				With Me
					Return .GetFieldlong(.Item(.dt740_054.H24Column), .dt740_054.H24Column.ColumnName, bolNegative)
				End With
			End Get
		End Property

		Public Property H25() As Long
			Get
				With Me
					Return .GetFieldlong(.Item(.dt740_054.H25Column), .dt740_054.H25Column.ColumnName, False)
				End With
			End Get
			Set(ByVal value As Long)
				With Me
					.SetField(.Item(.dt740_054.H25Column), value, .dt740_054.H25Column.ColumnName)
				End With
			End Set
		End Property

		Public ReadOnly Property H25(ByVal bolNegative As Boolean) As Long
			Get
				With Me
					Return .GetFieldlong(.Item(.dt740_054.H25Column), .dt740_054.H25Column.ColumnName, bolNegative)
				End With
			End Get
		End Property

		Public Property PartArt13() As String
			Get
				With Me
					Return .GetFieldString(.Item(.dt740_054.PartArt13Column), .dt740_054.PartArt13Column.ColumnName)
				End With
			End Get
			Set(ByVal value As String)
				With Me
					.SetField(.Item(.dt740_054.PartArt13Column), value, .dt740_054.PartArt13Column.ColumnName)
				End With
			End Set
		End Property

		Public Property ImpQuoRedTer() As Long
			Get
				With Me
					Return .GetFieldlong(.Item(.dt740_054.ImpQuoRedTerColumn), .dt740_054.ImpQuoRedTerColumn.ColumnName, False)
				End With
			End Get
			Set(ByVal value As Long)
				With Me
					.SetField(.Item(.dt740_054.ImpQuoRedTerColumn), value, .dt740_054.ImpQuoRedTerColumn.ColumnName)
				End With
			End Set
		End Property

    End Class

End Class
