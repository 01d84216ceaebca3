' Gives typed read and write access to the Long columns of one table's rows, as a partial class
' built on DataSetBase. The nested row class reaches every cell through its table reference
' dt740_072. It uses each column object both to index the row and to supply the column name. Reads
' go through the base helper GetFieldlong and writes go through SetField, so any conversion, null
' handling or change tracking lives in DataRowBase, not here. Each column is exposed twice under
' one name: a read/write property that always passes False as the last argument, and a read-only
' overload that lets the caller choose that flag.
Partial Public Class ds740_072
	Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase

	Partial Public Class _740_072Row
		Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase

		''' <summary>
		''' ReddPart_c3BIres sets the shape every later pair copies. Adding a column needs a column
		''' member on dt740_072 plus a matching pair of properties written the same way.
		''' </summary>
		Public Property ReddPart_c3BIres As Long
			Get
				' Me(column) yields the raw cell typed as Object, which is DBNull.Value when the
				' cell is empty; that is why GetFieldlong is called with Of Object. Turning it
				' into a Long happens inside that helper, and the fixed False is the only
				' difference from the overload below.
				Return Me.GetFieldlong(Of Object)(Me(Me.dt740_072.ReddPart_c3BIresColumn), Me.dt740_072.ReddPart_c3BIresColumn.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				' Me(column) is evaluated before any write, so SetField receives the cell's
				' current value, the new Long and the column name together. The assignment itself
				' is left to SetField.
				Me.SetField(Of Long)(Me(Me.dt740_072.ReddPart_c3BIresColumn), value, Me.dt740_072.ReddPart_c3BIresColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' VB allows this overload because the parameter lists differ. ReddPart_c3BIres and
		''' ReddPart_c3BIres(False) make the identical call, while ReddPart_c3BIres(True) differs
		''' only in the flag handed to GetFieldlong. It has no setter, so writes always go through
		''' the parameterless form.
		''' </summary>
		Public ReadOnly Property ReddPart_c3BIres(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Of Object)(Me(Me.dt740_072.ReddPart_c3BIresColumn), Me.dt740_072.ReddPart_c3BIresColumn.ColumnName, bolNegative)
			End Get
		End Property

		''' <summary>
		''' Same pattern, bound to ReddPart_c3CIresColumn. When copying a pair, the column must be
		''' changed in every one of the three calls, or the getter and setter would touch different
		''' cells.
		''' </summary>
		Public Property ReddPart_c3CIres As Long
			Get
				Return Me.GetFieldlong(Of Object)(Me(Me.dt740_072.ReddPart_c3CIresColumn), Me.dt740_072.ReddPart_c3CIresColumn.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				Me.SetField(Of Long)(Me(Me.dt740_072.ReddPart_c3CIresColumn), value, Me.dt740_072.ReddPart_c3CIresColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property ReddPart_c3CIres(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Of Object)(Me(Me.dt740_072.ReddPart_c3CIresColumn), Me.dt740_072.ReddPart_c3CIresColumn.ColumnName, bolNegative)
			End Get
		End Property

		''' <summary>
		''' Read from its own column, not summed from the c3B and c3C properties above. The total
		''' stays consistent with them only if callers write it alongside them.
		''' </summary>
		Public Property ReddPart_TOTIres As Long
			Get
				Return Me.GetFieldlong(Of Object)(Me(Me.dt740_072.ReddPart_TOTIresColumn), Me.dt740_072.ReddPart_TOTIresColumn.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				Me.SetField(Of Long)(Me(Me.dt740_072.ReddPart_TOTIresColumn), value, Me.dt740_072.ReddPart_TOTIresColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' Like every overload here, it reads the same cell as the parameterless property, so both
		''' forms see any value written through the setter.
		''' </summary>
		Public ReadOnly Property ReddPart_TOTIres(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Of Object)(Me(Me.dt740_072.ReddPart_TOTIresColumn), Me.dt740_072.ReddPart_TOTIresColumn.ColumnName, bolNegative)
			End Get
		End Property
		''' <summary>
		''' The PerdPart group (c1, c2, c2A, TOT) repeats the get/set pair. Each accessor names the
		''' same column member twice, once to index the row and once for ColumnName, and both must
		''' stay in step.
		''' </summary>
		Public Property PerdPart_c1Ires As Long
			Get
				Return Me.GetFieldlong(Of Object)(Me(Me.dt740_072.PerdPart_c1IresColumn), Me.dt740_072.PerdPart_c1IresColumn.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				Me.SetField(Of Long)(Me(Me.dt740_072.PerdPart_c1IresColumn), value, Me.dt740_072.PerdPart_c1IresColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property PerdPart_c1Ires(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Of Object)(Me(Me.dt740_072.PerdPart_c1IresColumn), Me.dt740_072.PerdPart_c1IresColumn.ColumnName, bolNegative)
			End Get
		End Property

		Public Property PerdPart_c2Ires As Long
			Get
				Return Me.GetFieldlong(Of Object)(Me(Me.dt740_072.PerdPart_c2IresColumn), Me.dt740_072.PerdPart_c2IresColumn.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				Me.SetField(Of Long)(Me(Me.dt740_072.PerdPart_c2IresColumn), value, Me.dt740_072.PerdPart_c2IresColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property PerdPart_c2Ires(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Of Object)(Me(Me.dt740_072.PerdPart_c2IresColumn), Me.dt740_072.PerdPart_c2IresColumn.ColumnName, bolNegative)
			End Get
		End Property

		Public Property PerdPart_c2AIres As Long
			Get
				Return Me.GetFieldlong(Of Object)(Me(Me.dt740_072.PerdPart_c2AIresColumn), Me.dt740_072.PerdPart_c2AIresColumn.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				Me.SetField(Of Long)(Me(Me.dt740_072.PerdPart_c2AIresColumn), value, Me.dt740_072.PerdPart_c2AIresColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property PerdPart_c2AIres(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Of Object)(Me(Me.dt740_072.PerdPart_c2AIresColumn), Me.dt740_072.PerdPart_c2AIresColumn.ColumnName, bolNegative)
			End Get
		End Property

		''' <summary>
		''' As with ReddPart_TOTIres, this total is a stored column. Writing PerdPart_c1Ires,
		''' PerdPart_c2Ires or PerdPart_c2AIres leaves it unchanged.
		''' </summary>
		Public Property PerdPart_TOTIres As Long
			Get
				Return Me.GetFieldlong(Of Object)(Me(Me.dt740_072.PerdPart_TOTIresColumn), Me.dt740_072.PerdPart_TOTIresColumn.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				Me.SetField(Of Long)(Me(Me.dt740_072.PerdPart_TOTIresColumn), value, Me.dt740_072.PerdPart_TOTIresColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property PerdPart_TOTIres(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Of Object)(Me(Me.dt740_072.PerdPart_TOTIresColumn), Me.dt740_072.PerdPart_TOTIresColumn.ColumnName, bolNegative)
			End Get
		End Property

		''' <summary>
		''' PerditeNoCompIres and PerdNoCompIlliIres below are separate columns, and nothing in
		''' these properties derives one from the other.
		''' </summary>
		Public Property PerditeNoCompIres As Long
			Get
				Return Me.GetFieldlong(Of Object)(Me(Me.dt740_072.PerditeNoCompIresColumn), Me.dt740_072.PerditeNoCompIresColumn.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				Me.SetField(Of Long)(Me(Me.dt740_072.PerditeNoCompIresColumn), value, Me.dt740_072.PerditeNoCompIresColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property PerditeNoCompIres(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Of Object)(Me(Me.dt740_072.PerditeNoCompIresColumn), Me.dt740_072.PerditeNoCompIresColumn.ColumnName, bolNegative)
			End Get
		End Property

		Public Property PerdNoCompIlliIres As Long
			Get
				Return Me.GetFieldlong(Of Object)(Me(Me.dt740_072.PerdNoCompIlliIresColumn), Me.dt740_072.PerdNoCompIlliIresColumn.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				Me.SetField(Of Long)(Me(Me.dt740_072.PerdNoCompIlliIresColumn), value, Me.dt740_072.PerdNoCompIlliIresColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property PerdNoCompIlliIres(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Of Object)(Me(Me.dt740_072.PerdNoCompIlliIresColumn), Me.dt740_072.PerdNoCompIlliIresColumn.ColumnName, bolNegative)
			End Get
		End Property

		''' <summary>
		''' ReddLordo_c2Ires, ErogLib_c2Ires and ProvEse_c2Ires each map to a column of their own.
		''' The shared c2 suffix creates no link between them in this code.
		''' </summary>
		Public Property ReddLordo_c2Ires As Long
			Get
				Return Me.GetFieldlong(Of Object)(Me(Me.dt740_072.ReddLordo_c2IresColumn), Me.dt740_072.ReddLordo_c2IresColumn.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				Me.SetField(Of Long)(Me(Me.dt740_072.ReddLordo_c2IresColumn), value, Me.dt740_072.ReddLordo_c2IresColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property ReddLordo_c2Ires(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Of Object)(Me(Me.dt740_072.ReddLordo_c2IresColumn), Me.dt740_072.ReddLordo_c2IresColumn.ColumnName, bolNegative)
			End Get
		End Property

		Public Property ErogLib_c2Ires As Long
			Get
				Return Me.GetFieldlong(Of Object)(Me(Me.dt740_072.ErogLib_c2IresColumn), Me.dt740_072.ErogLib_c2IresColumn.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				Me.SetField(Of Long)(Me(Me.dt740_072.ErogLib_c2IresColumn), value, Me.dt740_072.ErogLib_c2IresColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property ErogLib_c2Ires(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Of Object)(Me(Me.dt740_072.ErogLib_c2IresColumn), Me.dt740_072.ErogLib_c2IresColumn.ColumnName, bolNegative)
			End Get
		End Property

		''' <summary>
		''' A Long setter cannot store DBNull through this property. Clearing the cell would have to
		''' bypass it, for example by indexing the row with the column directly.
		''' </summary>
		Public Property ProvEse_c2Ires As Long
			Get
				Return Me.GetFieldlong(Of Object)(Me(Me.dt740_072.ProvEse_c2IresColumn), Me.dt740_072.ProvEse_c2IresColumn.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				Me.SetField(Of Long)(Me(Me.dt740_072.ProvEse_c2IresColumn), value, Me.dt740_072.ProvEse_c2IresColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property ProvEse_c2Ires(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Of Object)(Me(Me.dt740_072.ProvEse_c2IresColumn), Me.dt740_072.ProvEse_c2IresColumn.ColumnName, bolNegative)
			End Get
		End Property

		''' <summary>
		''' Callers see whatever Long GetFieldlong produces for an empty cell. Check that helper
		''' before treating zero as "not filled".
		''' </summary>
		Public Property ReddPerd_EncSpPfIres As Long
			Get
				Return Me.GetFieldlong(Of Object)(Me(Me.dt740_072.ReddPerd_EncSpPfIresColumn), Me.dt740_072.ReddPerd_EncSpPfIresColumn.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				Me.SetField(Of Long)(Me(Me.dt740_072.ReddPerd_EncSpPfIresColumn), value, Me.dt740_072.ReddPerd_EncSpPfIresColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property ReddPerd_EncSpPfIres(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Of Object)(Me(Me.dt740_072.ReddPerd_EncSpPfIresColumn), Me.dt740_072.ReddPerd_EncSpPfIresColumn.ColumnName, bolNegative)
			End Get
		End Property
		''' <summary>
		''' Follows the same pair shape; the underscore is part of both the property name and the
		''' column member PlusvAzTit_IresColumn.
		''' </summary>
		Public Property PlusvAzTit_Ires As Long
			Get
				Return Me.GetFieldlong(Of Object)(Me(Me.dt740_072.PlusvAzTit_IresColumn), Me.dt740_072.PlusvAzTit_IresColumn.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				Me.SetField(Of Long)(Me(Me.dt740_072.PlusvAzTit_IresColumn), value, Me.dt740_072.PlusvAzTit_IresColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property PlusvAzTit_Ires(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Of Object)(Me(Me.dt740_072.PlusvAzTit_IresColumn), Me.dt740_072.PlusvAzTit_IresColumn.ColumnName, bolNegative)
			End Get
		End Property

		''' <summary>
		''' From here to the end of the class, the Con and Coniugale groups read and write only
		''' their own columns, exactly like the groups above. No property here writes any other
		''' column.
		''' </summary>
		Public Property ConReddMinIres As Long
			Get
				Return Me.GetFieldlong(Of Object)(Me(Me.dt740_072.ConReddMinIresColumn), Me.dt740_072.ConReddMinIresColumn.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				Me.SetField(Of Long)(Me(Me.dt740_072.ConReddMinIresColumn), value, Me.dt740_072.ConReddMinIresColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property ConReddMinIres(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Of Object)(Me(Me.dt740_072.ConReddMinIresColumn), Me.dt740_072.ConReddMinIresColumn.ColumnName, bolNegative)
			End Get
		End Property

		''' <summary>
		''' ConPerdNoCompIres and ConPNoComp_I_Ires below are distinct columns despite the similar
		''' names; keep their column members apart when editing.
		''' </summary>
		Public Property ConPerdNoCompIres As Long
			Get
				Return Me.GetFieldlong(Of Object)(Me(Me.dt740_072.ConPerdNoCompIresColumn), Me.dt740_072.ConPerdNoCompIresColumn.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				Me.SetField(Of Long)(Me(Me.dt740_072.ConPerdNoCompIresColumn), value, Me.dt740_072.ConPerdNoCompIresColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property ConPerdNoCompIres(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Of Object)(Me(Me.dt740_072.ConPerdNoCompIresColumn), Me.dt740_072.ConPerdNoCompIresColumn.ColumnName, bolNegative)
			End Get
		End Property

		''' <summary>
		''' Both underscores belong to the member name and must match ConPNoComp_I_IresColumn on the
		''' table exactly, since the getter, setter and overload each reference it.
		''' </summary>
		Public Property ConPNoComp_I_Ires As Long
			Get
				Return Me.GetFieldlong(Of Object)(Me(Me.dt740_072.ConPNoComp_I_IresColumn), Me.dt740_072.ConPNoComp_I_IresColumn.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				Me.SetField(Of Long)(Me(Me.dt740_072.ConPNoComp_I_IresColumn), value, Me.dt740_072.ConPNoComp_I_IresColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property ConPNoComp_I_Ires(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Of Object)(Me(Me.dt740_072.ConPNoComp_I_IresColumn), Me.dt740_072.ConPNoComp_I_IresColumn.ColumnName, bolNegative)
			End Get
		End Property

		''' <summary>
		''' Like the others, the value passes through SetField(Of Long), so a 64-bit Long is what
		''' the setter hands over, whatever the column's storage type.
		''' </summary>
		Public Property ConRedEffettCPBIres As Long
			Get
				Return Me.GetFieldlong(Of Object)(Me(Me.dt740_072.ConRedEffettCPBIresColumn), Me.dt740_072.ConRedEffettCPBIresColumn.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				Me.SetField(Of Long)(Me(Me.dt740_072.ConRedEffettCPBIresColumn), value, Me.dt740_072.ConRedEffettCPBIresColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property ConRedEffettCPBIres(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Of Object)(Me(Me.dt740_072.ConRedEffettCPBIresColumn), Me.dt740_072.ConRedEffettCPBIresColumn.ColumnName, bolNegative)
			End Get
		End Property

		''' <summary>
		''' The getter passes False by default; call ConiugaleReddEffIres(True) when the flag should
		''' be on, since this read/write form has no way to take it.
		''' </summary>
		Public Property ConiugaleReddEffIres As Long
			Get
				Return Me.GetFieldlong(Of Object)(Me(Me.dt740_072.ConiugaleReddEffIresColumn), Me.dt740_072.ConiugaleReddEffIresColumn.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				Me.SetField(Of Long)(Me(Me.dt740_072.ConiugaleReddEffIresColumn), value, Me.dt740_072.ConiugaleReddEffIresColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property ConiugaleReddEffIres(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Of Object)(Me(Me.dt740_072.ConiugaleReddEffIresColumn), Me.dt740_072.ConiugaleReddEffIresColumn.ColumnName, bolNegative)
			End Get
		End Property

		''' <summary>
		''' Same pair shape, bound to ConiugaleSoglCPBIresColumn; ConiugalePerdCPBIres below uses a
		''' different column.
		''' </summary>
		Public Property ConiugaleSoglCPBIres As Long
			Get
				Return Me.GetFieldlong(Of Object)(Me(Me.dt740_072.ConiugaleSoglCPBIresColumn), Me.dt740_072.ConiugaleSoglCPBIresColumn.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				Me.SetField(Of Long)(Me(Me.dt740_072.ConiugaleSoglCPBIresColumn), value, Me.dt740_072.ConiugaleSoglCPBIresColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property ConiugaleSoglCPBIres(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Of Object)(Me(Me.dt740_072.ConiugaleSoglCPBIresColumn), Me.dt740_072.ConiugaleSoglCPBIresColumn.ColumnName, bolNegative)
			End Get
		End Property

		''' <summary>
		''' The last pair. A new pair belongs before the End Class of _740_072Row, inside the nested
		''' row class, so that it can reach dt740_072 and the row indexer.
		''' </summary>
		Public Property ConiugalePerdCPBIres As Long
			Get
				Return Me.GetFieldlong(Of Object)(Me(Me.dt740_072.ConiugalePerdCPBIresColumn), Me.dt740_072.ConiugalePerdCPBIresColumn.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				Me.SetField(Of Long)(Me(Me.dt740_072.ConiugalePerdCPBIresColumn), value, Me.dt740_072.ConiugalePerdCPBIresColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' Mirrors every earlier overload: read-only, same column, with the caller's flag in place
		''' of the fixed False.
		''' </summary>
		Public ReadOnly Property ConiugalePerdCPBIres(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Of Object)(Me(Me.dt740_072.ConiugalePerdCPBIresColumn), Me.dt740_072.ConiugalePerdCPBIresColumn.ColumnName, bolNegative)
			End Get
		End Property

	End Class

End Class
