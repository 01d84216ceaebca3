' Exposes the columns of a dataset row as typed Long properties on the nested _740_035Row class of
' the partial dataset ds740_035. Every accessor looks up its column through the dt740_035 member,
' reads the current cell through the base Item indexer, and hands the value and the column name to
' the base helpers GetFieldlong or SetField. Conversion and write behaviour therefore live
' entirely in DataRowBase. Most columns come as a pair: a read/write property that always passes
' False as the negative flag, and a read-only overload of the same name where the caller chooses
' that flag. No state is held here; every call goes back to the row's stored data.
Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class ds740_035
	Inherits DataSetBase

	Partial Public Class _740_035Row
		Inherits DataRowBase

#Region "Ambiente relazionale"

#End Region

#Region "Colonne"

		''' <summary>
		''' Read-only accessor for the ReddLM36_Impr_CP column. The flag only shapes how the stored
		''' value is returned, and nothing in this file writes this column.
		''' </summary>
		Public ReadOnly Property ReddLM36_Impr_CP(bolNegative As Boolean) As Long
			Get
				' The column object is used twice, once for the Item lookup and once for its
				' ColumnName, so replacing a column in dt740_035 keeps both arguments in step
				' automatically; the getter does no conversion of its own.
				Return MyBase.GetFieldlong(MyBase.Item(dt740_035.ReddLM36_Impr_CPColumn), dt740_035.ReddLM36_Impr_CPColumn.ColumnName, bolNegative)
			End Get
		End Property

		''' <summary>
		''' Parameterless read/write form. VB resolves ReddRF_Impr_CP with no argument to this
		''' property and ReddRF_Impr_CP(True) to the read-only overload below, which lets both forms
		''' share one name.
		''' </summary>
		Public Property ReddRF_Impr_CP() As Long
			Get
				' With the flag fixed at False, row.ReddRF_Impr_CP and row.ReddRF_Impr_CP(False)
				' make exactly the same GetFieldlong call.
				Return MyBase.GetFieldlong(MyBase.Item(dt740_035.ReddRF_Impr_CPColumn), dt740_035.ReddRF_Impr_CPColumn.ColumnName, False)
			End Get
			Set
				' The current cell value is passed along with the new Value and the column name.
				' Whatever comparison, tracking or validation happens on write is up to SetField,
				' not this setter.
				MyBase.SetField(MyBase.Item(dt740_035.ReddRF_Impr_CPColumn), Value, dt740_035.ReddRF_Impr_CPColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' The caller's flag is forwarded unchanged to GetFieldlong; what True changes in the
		''' returned Long is decided there.
		''' </summary>
		Public ReadOnly Property ReddRF_Impr_CP(bolNegative As Boolean) As Long
			Get
				' Bound to the same column as the read/write form above, so both forms always read
				' the same cell.
				Return MyBase.GetFieldlong(MyBase.Item(dt740_035.ReddRF_Impr_CPColumn), dt740_035.ReddRF_Impr_CPColumn.ColumnName, bolNegative)
			End Get
		End Property

		''' <summary>
		''' Same pattern as ReddRF_Impr_CP, bound to its own column. The setter has no guard, so any
		''' Long, including zero or a negative value, reaches SetField as given.
		''' </summary>
		Public Property ReddRH_Impr_CP() As Long
			Get
				Return MyBase.GetFieldlong(MyBase.Item(dt740_035.ReddRH_Impr_CPColumn), dt740_035.ReddRH_Impr_CPColumn.ColumnName, False)
			End Get
			Set
				MyBase.SetField(MyBase.Item(dt740_035.ReddRH_Impr_CPColumn), Value, dt740_035.ReddRH_Impr_CPColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property ReddRH_Impr_CP(bolNegative As Boolean) As Long
			Get
				Return MyBase.GetFieldlong(MyBase.Item(dt740_035.ReddRH_Impr_CPColumn), dt740_035.ReddRH_Impr_CPColumn.ColumnName, bolNegative)
			End Get
		End Property

		''' <summary>
		''' Follows the same read/write-plus-overload shape; changing one of these pairs usually
		''' means changing its twin so the two forms stay bound to one column.
		''' </summary>
		Public Property ReddRG_Impr_CP() As Long
			Get
				Return MyBase.GetFieldlong(MyBase.Item(dt740_035.ReddRG_Impr_CPColumn), dt740_035.ReddRG_Impr_CPColumn.ColumnName, False)
			End Get
			Set
				MyBase.SetField(MyBase.Item(dt740_035.ReddRG_Impr_CPColumn), Value, dt740_035.ReddRG_Impr_CPColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property ReddRG_Impr_CP(bolNegative As Boolean) As Long
			Get
				Return MyBase.GetFieldlong(MyBase.Item(dt740_035.ReddRG_Impr_CPColumn), dt740_035.ReddRG_Impr_CPColumn.ColumnName, bolNegative)
			End Get
		End Property

		''' <summary>
		''' F_1_CP opens the columns whose names carry the _1_ marker. Each keeps the same pair
		''' shape as the earlier columns.
		''' </summary>
		Public Property F_1_CP() As Long
			Get
				Return MyBase.GetFieldlong(MyBase.Item(dt740_035.F_1_CPColumn), dt740_035.F_1_CPColumn.ColumnName, False)
			End Get
			Set
				MyBase.SetField(MyBase.Item(dt740_035.F_1_CPColumn), Value, dt740_035.F_1_CPColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property F_1_CP(bolNegative As Boolean) As Long
			Get
				Return MyBase.GetFieldlong(MyBase.Item(dt740_035.F_1_CPColumn), dt740_035.F_1_CPColumn.ColumnName, bolNegative)
			End Get
		End Property

		Public Property G_1_CP() As Long
			Get
				Return MyBase.GetFieldlong(MyBase.Item(dt740_035.G_1_CPColumn), dt740_035.G_1_CPColumn.ColumnName, False)
			End Get
			Set
				MyBase.SetField(MyBase.Item(dt740_035.G_1_CPColumn), Value, dt740_035.G_1_CPColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property G_1_CP(bolNegative As Boolean) As Long
			Get
				Return MyBase.GetFieldlong(MyBase.Item(dt740_035.G_1_CPColumn), dt740_035.G_1_CPColumn.ColumnName, bolNegative)
			End Get
		End Property

		''' <summary>
		''' HContOrd_1_CP has a matching HContOrd_2_CP further down. They are separate columns, so
		''' writing one never changes the other.
		''' </summary>
		Public Property HContOrd_1_CP() As Long
			Get
				Return MyBase.GetFieldlong(MyBase.Item(dt740_035.HContOrd_1_CPColumn), dt740_035.HContOrd_1_CPColumn.ColumnName, False)
			End Get
			Set
				MyBase.SetField(MyBase.Item(dt740_035.HContOrd_1_CPColumn), Value, dt740_035.HContOrd_1_CPColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property HContOrd_1_CP(bolNegative As Boolean) As Long
			Get
				Return MyBase.GetFieldlong(MyBase.Item(dt740_035.HContOrd_1_CPColumn), dt740_035.HContOrd_1_CPColumn.ColumnName, bolNegative)
			End Get
		End Property

		''' <summary>
		''' S284c8_1_CP and S284c9_1_CP appear only in the _1_ set. The _2_ set declared later has
		''' no counterpart for them, nor for F, G or TotPerdite.
		''' </summary>
		Public Property S284c8_1_CP() As Long
			Get
				Return MyBase.GetFieldlong(MyBase.Item(dt740_035.S284c8_1_CPColumn), dt740_035.S284c8_1_CPColumn.ColumnName, False)
			End Get
			Set
				MyBase.SetField(MyBase.Item(dt740_035.S284c8_1_CPColumn), Value, dt740_035.S284c8_1_CPColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property S284c8_1_CP(bolNegative As Boolean) As Long
			Get
				Return MyBase.GetFieldlong(MyBase.Item(dt740_035.S284c8_1_CPColumn), dt740_035.S284c8_1_CPColumn.ColumnName, bolNegative)
			End Get
		End Property

		Public Property S284c9_1_CP() As Long
			Get
				Return MyBase.GetFieldlong(MyBase.Item(dt740_035.S284c9_1_CPColumn), dt740_035.S284c9_1_CPColumn.ColumnName, False)
			End Get
			Set
				MyBase.SetField(MyBase.Item(dt740_035.S284c9_1_CPColumn), Value, dt740_035.S284c9_1_CPColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property S284c9_1_CP(bolNegative As Boolean) As Long
			Get
				Return MyBase.GetFieldlong(MyBase.Item(dt740_035.S284c9_1_CPColumn), dt740_035.S284c9_1_CPColumn.ColumnName, bolNegative)
			End Get
		End Property

		''' <summary>
		''' S284c11_1_CP pairs with S284c11_2_CP below. Each reads and writes only its own column.
		''' </summary>
		Public Property S284c11_1_CP() As Long
			Get
				Return MyBase.GetFieldlong(MyBase.Item(dt740_035.S284c11_1_CPColumn), dt740_035.S284c11_1_CPColumn.ColumnName, False)
			End Get
			Set
				MyBase.SetField(MyBase.Item(dt740_035.S284c11_1_CPColumn), Value, dt740_035.S284c11_1_CPColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property S284c11_1_CP(bolNegative As Boolean) As Long
			Get
				Return MyBase.GetFieldlong(MyBase.Item(dt740_035.S284c11_1_CPColumn), dt740_035.S284c11_1_CPColumn.ColumnName, bolNegative)
			End Get
		End Property

		''' <summary>
		''' LM_1_CP is an independent column; setting it does not touch LM_2_CP or any other field
		''' of the row.
		''' </summary>
		Public Property LM_1_CP() As Long
			Get
				Return MyBase.GetFieldlong(MyBase.Item(dt740_035.LM_1_CPColumn), dt740_035.LM_1_CPColumn.ColumnName, False)
			End Get
			Set
				MyBase.SetField(MyBase.Item(dt740_035.LM_1_CPColumn), Value, dt740_035.LM_1_CPColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property LM_1_CP(bolNegative As Boolean) As Long
			Get
				Return MyBase.GetFieldlong(MyBase.Item(dt740_035.LM_1_CPColumn), dt740_035.LM_1_CPColumn.ColumnName, bolNegative)
			End Get
		End Property

		''' <summary>
		''' Misura80_1_CP is read and written like every other Long column here, with no range check
		''' in this accessor.
		''' </summary>
		Public Property Misura80_1_CP() As Long
			Get
				Return MyBase.GetFieldlong(MyBase.Item(dt740_035.Misura80_1_CPColumn), dt740_035.Misura80_1_CPColumn.ColumnName, False)
			End Get
			Set
				MyBase.SetField(MyBase.Item(dt740_035.Misura80_1_CPColumn), Value, dt740_035.Misura80_1_CPColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property Misura80_1_CP(bolNegative As Boolean) As Long
			Get
				Return MyBase.GetFieldlong(MyBase.Item(dt740_035.Misura80_1_CPColumn), dt740_035.Misura80_1_CPColumn.ColumnName, bolNegative)
			End Get
		End Property

		Public Property S9_1_CP() As Long
			Get
				Return MyBase.GetFieldlong(MyBase.Item(dt740_035.S9_1_CPColumn), dt740_035.S9_1_CPColumn.ColumnName, False)
			End Get
			Set
				MyBase.SetField(MyBase.Item(dt740_035.S9_1_CPColumn), Value, dt740_035.S9_1_CPColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property S9_1_CP(bolNegative As Boolean) As Long
			Get
				Return MyBase.GetFieldlong(MyBase.Item(dt740_035.S9_1_CPColumn), dt740_035.S9_1_CPColumn.ColumnName, bolNegative)
			End Get
		End Property

		''' <summary>
		''' PerdIll_1_CP and S9Ill_1_CP below have _2_ equivalents, which makes them part of the
		''' subset shared by both groups.
		''' </summary>
		Public Property PerdIll_1_CP() As Long
			Get
				Return MyBase.GetFieldlong(MyBase.Item(dt740_035.PerdIll_1_CPColumn), dt740_035.PerdIll_1_CPColumn.ColumnName, False)
			End Get
			Set
				MyBase.SetField(MyBase.Item(dt740_035.PerdIll_1_CPColumn), Value, dt740_035.PerdIll_1_CPColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property PerdIll_1_CP(bolNegative As Boolean) As Long
			Get
				Return MyBase.GetFieldlong(MyBase.Item(dt740_035.PerdIll_1_CPColumn), dt740_035.PerdIll_1_CPColumn.ColumnName, bolNegative)
			End Get
		End Property

		Public Property S9Ill_1_CP() As Long
			Get
				Return MyBase.GetFieldlong(MyBase.Item(dt740_035.S9Ill_1_CPColumn), dt740_035.S9Ill_1_CPColumn.ColumnName, False)
			End Get
			Set
				MyBase.SetField(MyBase.Item(dt740_035.S9Ill_1_CPColumn), Value, dt740_035.S9Ill_1_CPColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property S9Ill_1_CP(bolNegative As Boolean) As Long
			Get
				Return MyBase.GetFieldlong(MyBase.Item(dt740_035.S9Ill_1_CPColumn), dt740_035.S9Ill_1_CPColumn.ColumnName, bolNegative)
			End Get
		End Property

		''' <summary>
		''' TotPerdite_1_CP is a stored column, not a computed one. The getter returns the cell as
		''' it is and does not sum the other _1_ columns, so keeping it consistent with them is up
		''' to whoever sets it.
		''' </summary>
		Public Property TotPerdite_1_CP() As Long
			Get
				Return MyBase.GetFieldlong(MyBase.Item(dt740_035.TotPerdite_1_CPColumn), dt740_035.TotPerdite_1_CPColumn.ColumnName, False)
			End Get
			Set
				MyBase.SetField(MyBase.Item(dt740_035.TotPerdite_1_CPColumn), Value, dt740_035.TotPerdite_1_CPColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property TotPerdite_1_CP(bolNegative As Boolean) As Long
			Get
				Return MyBase.GetFieldlong(MyBase.Item(dt740_035.TotPerdite_1_CPColumn), dt740_035.TotPerdite_1_CPColumn.ColumnName, bolNegative)
			End Get
		End Property

		''' <summary>
		''' HContOrd_2_CP starts the _2_ group, which repeats a subset of the _1_ names: HContOrd,
		''' S284c11, LM, Misura80, S9, PerdIll and S9Ill.
		''' </summary>
		Public Property HContOrd_2_CP() As Long
			Get
				Return MyBase.GetFieldlong(MyBase.Item(dt740_035.HContOrd_2_CPColumn), dt740_035.HContOrd_2_CPColumn.ColumnName, False)
			End Get
			Set
				MyBase.SetField(MyBase.Item(dt740_035.HContOrd_2_CPColumn), Value, dt740_035.HContOrd_2_CPColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property HContOrd_2_CP(bolNegative As Boolean) As Long
			Get
				Return MyBase.GetFieldlong(MyBase.Item(dt740_035.HContOrd_2_CPColumn), dt740_035.HContOrd_2_CPColumn.ColumnName, bolNegative)
			End Get
		End Property

		Public Property S284c11_2_CP() As Long
			Get
				Return MyBase.GetFieldlong(MyBase.Item(dt740_035.S284c11_2_CPColumn), dt740_035.S284c11_2_CPColumn.ColumnName, False)
			End Get
			Set
				MyBase.SetField(MyBase.Item(dt740_035.S284c11_2_CPColumn), Value, dt740_035.S284c11_2_CPColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property S284c11_2_CP(bolNegative As Boolean) As Long
			Get
				Return MyBase.GetFieldlong(MyBase.Item(dt740_035.S284c11_2_CPColumn), dt740_035.S284c11_2_CPColumn.ColumnName, bolNegative)
			End Get
		End Property

		''' <summary>
		''' As in the _1_ group, the read/write property passes False and its overload passes the
		''' caller's flag.
		''' </summary>
		Public Property LM_2_CP() As Long
			Get
				Return MyBase.GetFieldlong(MyBase.Item(dt740_035.LM_2_CPColumn), dt740_035.LM_2_CPColumn.ColumnName, False)
			End Get
			Set
				MyBase.SetField(MyBase.Item(dt740_035.LM_2_CPColumn), Value, dt740_035.LM_2_CPColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property LM_2_CP(bolNegative As Boolean) As Long
			Get
				Return MyBase.GetFieldlong(MyBase.Item(dt740_035.LM_2_CPColumn), dt740_035.LM_2_CPColumn.ColumnName, bolNegative)
			End Get
		End Property

		Public Property Misura80_2_CP() As Long
			Get
				Return MyBase.GetFieldlong(MyBase.Item(dt740_035.Misura80_2_CPColumn), dt740_035.Misura80_2_CPColumn.ColumnName, False)
			End Get
			Set
				MyBase.SetField(MyBase.Item(dt740_035.Misura80_2_CPColumn), Value, dt740_035.Misura80_2_CPColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property Misura80_2_CP(bolNegative As Boolean) As Long
			Get
				Return MyBase.GetFieldlong(MyBase.Item(dt740_035.Misura80_2_CPColumn), dt740_035.Misura80_2_CPColumn.ColumnName, bolNegative)
			End Get
		End Property

		''' <summary>
		''' S9_2_CP reads and writes only its own cell, independently of S9_1_CP.
		''' </summary>
		Public Property S9_2_CP() As Long
			Get
				Return MyBase.GetFieldlong(MyBase.Item(dt740_035.S9_2_CPColumn), dt740_035.S9_2_CPColumn.ColumnName, False)
			End Get
			Set
				MyBase.SetField(MyBase.Item(dt740_035.S9_2_CPColumn), Value, dt740_035.S9_2_CPColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property S9_2_CP(bolNegative As Boolean) As Long
			Get
				Return MyBase.GetFieldlong(MyBase.Item(dt740_035.S9_2_CPColumn), dt740_035.S9_2_CPColumn.ColumnName, bolNegative)
			End Get
		End Property

		''' <summary>
		''' PerdIll_2_CP keeps the same two-form layout. Callers that need the flag must use the
		''' overload, because the plain getter always sends False.
		''' </summary>
		Public Property PerdIll_2_CP() As Long
			Get
				Return MyBase.GetFieldlong(MyBase.Item(dt740_035.PerdIll_2_CPColumn), dt740_035.PerdIll_2_CPColumn.ColumnName, False)
			End Get
			Set
				MyBase.SetField(MyBase.Item(dt740_035.PerdIll_2_CPColumn), Value, dt740_035.PerdIll_2_CPColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property PerdIll_2_CP(bolNegative As Boolean) As Long
			Get
				Return MyBase.GetFieldlong(MyBase.Item(dt740_035.PerdIll_2_CPColumn), dt740_035.PerdIll_2_CPColumn.ColumnName, bolNegative)
			End Get
		End Property

		''' <summary>
		''' S9Ill_2_CP is the only column in this file exposed without a bolNegative overload, so
		''' callers that need the flag for it cannot get it through this row type.
		''' </summary>
		Public Property S9Ill_2_CP() As Long
			Get
				Return MyBase.GetFieldlong(MyBase.Item(dt740_035.S9Ill_2_CPColumn), dt740_035.S9Ill_2_CPColumn.ColumnName, False)
			End Get
			Set
				' The setter mirrors the others, passing the current cell, the new Value and the
				' column name to SetField.
				MyBase.SetField(MyBase.Item(dt740_035.S9Ill_2_CPColumn), Value, dt740_035.S9Ill_2_CPColumn.ColumnName)
			End Set
		End Property

#End Region

	End Class

End Class
