' Typed accessors for rows of the 740_054 table: the dataset class derives from DataSetBase and
' its nested row class derives from DataRowBase, whose helpers GetFieldlong, GetFieldShort and
' SetField do all the actual reading and writing. Each property picks the row's cell with Me.Item
' and a column object taken from dt740_054, and passes that cell together with the column name to
' a helper. Most Long columns appear twice: as a read/write property whose getter passes False,
' and as a read-only overload that forwards a caller-chosen Boolean. Short columns use
' GetFieldShort and take no flag. dt740_054 must not be Nothing when any property is used, or
' every accessor fails with a NullReferenceException.
Imports System
Imports System.Data
Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class ds740_054
	Inherits DataSetBase
	
	Partial Public Class _740_054Row
		Inherits DataRowBase
		
		''' <summary>
		''' Read-only overload and the only accessor for ImpQuoRedTer in this class, so code here
		''' cannot assign this column through a property; the Boolean is handed unchanged to
		''' GetFieldlong.
		''' </summary>
		Public ReadOnly Property ImpQuoRedTer(ByVal bolNegative As Boolean) As Long
			Get
				' Me.Item(column) looks the cell up by column object, not by name; the column name
				' is passed as well, so both always refer to the same column taken from dt740_054.
				Return MyBase.GetFieldlong(Me.Item(Me.dt740_054.ImpQuoRedTerColumn), Me.dt740_054.ImpQuoRedTerColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		''' <summary>
		''' Read/write pair for ImpArtCom; reading row.ImpArtCom gives the same result as
		''' row.ImpArtCom(False), because the getter hard-codes False.
		''' </summary>
		Public Property ImpArtCom() As Long
			Get
				Return MyBase.GetFieldlong(Me.Item(Me.dt740_054.ImpArtComColumn), Me.dt740_054.ImpArtComColumn.ColumnName, False)
			End Get
			Set
				' Writes go through SetField(Of Long) with no range or sign check here, unlike
				' Calc_Acc; any Long value is passed on to the base helper.
				MyBase.SetField(Of Long)(Me.Item(Me.dt740_054.ImpArtComColumn), Value, Me.dt740_054.ImpArtComColumn.ColumnName)
			End Set
		End Property
		
		''' <summary>
		''' Visual Basic picks this overload whenever an argument is supplied; since it is ReadOnly,
		''' a statement such as row.ImpArtCom(True) = 5 does not compile, and writes must use the
		''' parameterless form.
		''' </summary>
		Public ReadOnly Property ImpArtCom(ByVal bolNegative As Boolean) As Long
			Get
				Return MyBase.GetFieldlong(Me.Item(Me.dt740_054.ImpArtComColumn), Me.dt740_054.ImpArtComColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		''' <summary>
		''' Same read/write plus flag-overload pattern as ImpArtCom, applied to the ImpLibPro
		''' column.
		''' </summary>
		Public Property ImpLibPro() As Long
			Get
				Return MyBase.GetFieldlong(Me.Item(Me.dt740_054.ImpLibProColumn), Me.dt740_054.ImpLibProColumn.ColumnName, False)
			End Get
			Set
				MyBase.SetField(Of Long)(Me.Item(Me.dt740_054.ImpLibProColumn), Value, Me.dt740_054.ImpLibProColumn.ColumnName)
			End Set
		End Property
		
		''' <summary>
		''' The caller's flag reaches GetFieldlong unchanged; this property does not interpret the
		''' flag itself.
		''' </summary>
		Public ReadOnly Property ImpLibPro(ByVal bolNegative As Boolean) As Long
			Get
				Return MyBase.GetFieldlong(Me.Item(Me.dt740_054.ImpLibProColumn), Me.dt740_054.ImpLibProColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		''' <summary>
		''' TotArtComm is stored as its own column; no code in this class sums ImpArtCom or any
		''' other column into it, so callers must keep it consistent themselves.
		''' </summary>
		Public Property TotArtComm() As Long
			Get
				Return MyBase.GetFieldlong(Me.Item(Me.dt740_054.TotArtCommColumn), Me.dt740_054.TotArtCommColumn.ColumnName, False)
			End Get
			Set
				MyBase.SetField(Of Long)(Me.Item(Me.dt740_054.TotArtCommColumn), Value, Me.dt740_054.TotArtCommColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property TotArtComm(ByVal bolNegative As Boolean) As Long
			Get
				Return MyBase.GetFieldlong(Me.Item(Me.dt740_054.TotArtCommColumn), Me.dt740_054.TotArtCommColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		''' <summary>
		''' TotReddCassaPrev follows the same pattern; the getter passes False and the overload
		''' below passes the caller's flag.
		''' </summary>
		Public Property TotReddCassaPrev() As Long
			Get
				Return MyBase.GetFieldlong(Me.Item(Me.dt740_054.TotReddCassaPrevColumn), Me.dt740_054.TotReddCassaPrevColumn.ColumnName, False)
			End Get
			Set
				MyBase.SetField(Of Long)(Me.Item(Me.dt740_054.TotReddCassaPrevColumn), Value, Me.dt740_054.TotReddCassaPrevColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property TotReddCassaPrev(ByVal bolNegative As Boolean) As Long
			Get
				Return MyBase.GetFieldlong(Me.Item(Me.dt740_054.TotReddCassaPrevColumn), Me.dt740_054.TotReddCassaPrevColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		''' <summary>
		''' TotQuoRit_P, TotQuoRit_A and TotQuoRit are three independent columns: each setter writes
		''' only its own cell, so setting _P or _A leaves TotQuoRit unchanged.
		''' </summary>
		Public Property TotQuoRit_P() As Long
			Get
				Return MyBase.GetFieldlong(Me.Item(Me.dt740_054.TotQuoRit_PColumn), Me.dt740_054.TotQuoRit_PColumn.ColumnName, False)
			End Get
			Set
				MyBase.SetField(Of Long)(Me.Item(Me.dt740_054.TotQuoRit_PColumn), Value, Me.dt740_054.TotQuoRit_PColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property TotQuoRit_P(ByVal bolNegative As Boolean) As Long
			Get
				Return MyBase.GetFieldlong(Me.Item(Me.dt740_054.TotQuoRit_PColumn), Me.dt740_054.TotQuoRit_PColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		''' <summary>
		''' The _A variant mirrors _P exactly apart from the column object it reads and writes.
		''' </summary>
		Public Property TotQuoRit_A() As Long
			Get
				Return MyBase.GetFieldlong(Me.Item(Me.dt740_054.TotQuoRit_AColumn), Me.dt740_054.TotQuoRit_AColumn.ColumnName, False)
			End Get
			Set
				MyBase.SetField(Of Long)(Me.Item(Me.dt740_054.TotQuoRit_AColumn), Value, Me.dt740_054.TotQuoRit_AColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property TotQuoRit_A(ByVal bolNegative As Boolean) As Long
			Get
				Return MyBase.GetFieldlong(Me.Item(Me.dt740_054.TotQuoRit_AColumn), Me.dt740_054.TotQuoRit_AColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		''' <summary>
		''' TotQuoRit is not recomputed from the _P and _A parts anywhere in this class; whatever
		''' value is assigned is what gets stored.
		''' </summary>
		Public Property TotQuoRit() As Long
			Get
				Return MyBase.GetFieldlong(Me.Item(Me.dt740_054.TotQuoRitColumn), Me.dt740_054.TotQuoRitColumn.ColumnName, False)
			End Get
			Set
				MyBase.SetField(Of Long)(Me.Item(Me.dt740_054.TotQuoRitColumn), Value, Me.dt740_054.TotQuoRitColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property TotQuoRit(ByVal bolNegative As Boolean) As Long
			Get
				Return MyBase.GetFieldlong(Me.Item(Me.dt740_054.TotQuoRitColumn), Me.dt740_054.TotQuoRitColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		''' <summary>
		''' TotImpSostScomputo uses the same Long pair; SetField is called with no validation of the
		''' value.
		''' </summary>
		Public Property TotImpSostScomputo() As Long
			Get
				Return MyBase.GetFieldlong(Me.Item(Me.dt740_054.TotImpSostScomputoColumn), Me.dt740_054.TotImpSostScomputoColumn.ColumnName, False)
			End Get
			Set
				MyBase.SetField(Of Long)(Me.Item(Me.dt740_054.TotImpSostScomputoColumn), Value, Me.dt740_054.TotImpSostScomputoColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property TotImpSostScomputo(ByVal bolNegative As Boolean) As Long
			Get
				Return MyBase.GetFieldlong(Me.Item(Me.dt740_054.TotImpSostScomputoColumn), Me.dt740_054.TotImpSostScomputoColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		''' <summary>
		''' TotReddRicRieEst follows the standard read/write plus flag-overload layout.
		''' </summary>
		Public Property TotReddRicRieEst() As Long
			Get
				Return MyBase.GetFieldlong(Me.Item(Me.dt740_054.TotReddRicRieEstColumn), Me.dt740_054.TotReddRicRieEstColumn.ColumnName, False)
			End Get
			Set
				MyBase.SetField(Of Long)(Me.Item(Me.dt740_054.TotReddRicRieEstColumn), Value, Me.dt740_054.TotReddRicRieEstColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property TotReddRicRieEst(ByVal bolNegative As Boolean) As Long
			Get
				Return MyBase.GetFieldlong(Me.Item(Me.dt740_054.TotReddRicRieEstColumn), Me.dt740_054.TotReddRicRieEstColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		''' <summary>
		''' TotReddAgev30, TotReddAgev10 and TotReddAgev50 are separate columns declared in the
		''' order 30, 10, 50; the declaration order has no effect on behaviour, and each setter
		''' writes only its own cell.
		''' </summary>
		Public Property TotReddAgev30() As Long
			Get
				Return MyBase.GetFieldlong(Me.Item(Me.dt740_054.TotReddAgev30Column), Me.dt740_054.TotReddAgev30Column.ColumnName, False)
			End Get
			Set
				MyBase.SetField(Of Long)(Me.Item(Me.dt740_054.TotReddAgev30Column), Value, Me.dt740_054.TotReddAgev30Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property TotReddAgev30(ByVal bolNegative As Boolean) As Long
			Get
				Return MyBase.GetFieldlong(Me.Item(Me.dt740_054.TotReddAgev30Column), Me.dt740_054.TotReddAgev30Column.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property TotReddAgev10() As Long
			Get
				Return MyBase.GetFieldlong(Me.Item(Me.dt740_054.TotReddAgev10Column), Me.dt740_054.TotReddAgev10Column.ColumnName, False)
			End Get
			Set
				MyBase.SetField(Of Long)(Me.Item(Me.dt740_054.TotReddAgev10Column), Value, Me.dt740_054.TotReddAgev10Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property TotReddAgev10(ByVal bolNegative As Boolean) As Long
			Get
				Return MyBase.GetFieldlong(Me.Item(Me.dt740_054.TotReddAgev10Column), Me.dt740_054.TotReddAgev10Column.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property TotReddAgev50() As Long
			Get
				Return MyBase.GetFieldlong(Me.Item(Me.dt740_054.TotReddAgev50Column), Me.dt740_054.TotReddAgev50Column.ColumnName, False)
			End Get
			Set
				MyBase.SetField(Of Long)(Me.Item(Me.dt740_054.TotReddAgev50Column), Value, Me.dt740_054.TotReddAgev50Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property TotReddAgev50(ByVal bolNegative As Boolean) As Long
			Get
				Return MyBase.GetFieldlong(Me.Item(Me.dt740_054.TotReddAgev50Column), Me.dt740_054.TotReddAgev50Column.ColumnName, bolNegative)
			End Get
		End Property
		
		''' <summary>
		''' Short columns such as NumSezI read through GetFieldShort, which takes no Boolean, so
		''' there is no flag overload for them.
		''' </summary>
		Public Property NumSezI() As Short
			Get
				Return MyBase.GetFieldShort(Me.Item(Me.dt740_054.NumSezIColumn), Me.dt740_054.NumSezIColumn.ColumnName)
			End Get
			Set
				MyBase.SetField(Of Short)(Me.Item(Me.dt740_054.NumSezIColumn), Value, Me.dt740_054.NumSezIColumn.ColumnName)
			End Set
		End Property
		
		''' <summary>
		''' NumSezII is independent of NumSezI; this class sets no ordering or relationship between
		''' the two section counts.
		''' </summary>
		Public Property NumSezII() As Short
			Get
				Return MyBase.GetFieldShort(Me.Item(Me.dt740_054.NumSezIIColumn), Me.dt740_054.NumSezIIColumn.ColumnName)
			End Get
			Set
				MyBase.SetField(Of Short)(Me.Item(Me.dt740_054.NumSezIIColumn), Value, Me.dt740_054.NumSezIIColumn.ColumnName)
			End Set
		End Property
		
		''' <summary>
		''' The only property in this class whose setter checks its value before storing it.
		''' </summary>
		Public Property Calc_Acc() As Short
			Get
				Return MyBase.GetFieldShort(Me.Item(Me.dt740_054.Calc_AccColumn), Me.dt740_054.Calc_AccColumn.ColumnName)
			End Get
			Set
				' The check is a substring test on the text of the Short: 0 gives "0" and 1 gives
				' "1", both found in "0|1"; 2 gives "2" and 10 gives "10", neither of which occurs
				' in "0|1", so only 0 and 1 pass.
				If Not "0|1".Contains(Value.ToString) Then
					' A rejected value opens a modal message box naming the value and the column,
					' then the setter returns; no exception is raised, and the cell keeps its
					' previous value, so callers cannot detect the rejection from code.
					MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_Acc della tabella 740_054", Value.ToString))
				Else
					' Reached only for 0 or 1; the write goes through the same SetField(Of
					' Long)-style path as the other columns, but with the Short type parameter.
					MyBase.SetField(Of Short)(Me.Item(Me.dt740_054.Calc_AccColumn), Value, Me.dt740_054.Calc_AccColumn.ColumnName)
				End If
			End Set
		End Property
		
		''' <summary>
		''' First of the _Ires columns; these use the same Long getter, setter and flag-overload
		''' layout as the earlier totals.
		''' </summary>
		Public Property RedMin_Ires() As Long
			Get
				Return MyBase.GetFieldlong(Me.Item(Me.dt740_054.RedMin_IresColumn), Me.dt740_054.RedMin_IresColumn.ColumnName, False)
			End Get
			Set
				MyBase.SetField(Of Long)(Me.Item(Me.dt740_054.RedMin_IresColumn), Value, Me.dt740_054.RedMin_IresColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property RedMin_Ires(ByVal bolNegative As Boolean) As Long
			Get
				Return MyBase.GetFieldlong(Me.Item(Me.dt740_054.RedMin_IresColumn), Me.dt740_054.RedMin_IresColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		''' <summary>
		''' TotCod1_Ires and TotCod1Perdite_Ires are separate columns; writing one never touches the
		''' other in this class.
		''' </summary>
		Public Property TotCod1_Ires() As Long
			Get
				Return MyBase.GetFieldlong(Me.Item(Me.dt740_054.TotCod1_IresColumn), Me.dt740_054.TotCod1_IresColumn.ColumnName, False)
			End Get
			Set
				MyBase.SetField(Of Long)(Me.Item(Me.dt740_054.TotCod1_IresColumn), Value, Me.dt740_054.TotCod1_IresColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property TotCod1_Ires(ByVal bolNegative As Boolean) As Long
			Get
				Return MyBase.GetFieldlong(Me.Item(Me.dt740_054.TotCod1_IresColumn), Me.dt740_054.TotCod1_IresColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		''' <summary>
		''' TotPerPar_Ires is stored directly, and no netting against other _Ires values happens
		''' here.
		''' </summary>
		Public Property TotPerPar_Ires() As Long
			Get
				Return MyBase.GetFieldlong(Me.Item(Me.dt740_054.TotPerPar_IresColumn), Me.dt740_054.TotPerPar_IresColumn.ColumnName, False)
			End Get
			Set
				MyBase.SetField(Of Long)(Me.Item(Me.dt740_054.TotPerPar_IresColumn), Value, Me.dt740_054.TotPerPar_IresColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property TotPerPar_Ires(ByVal bolNegative As Boolean) As Long
			Get
				Return MyBase.GetFieldlong(Me.Item(Me.dt740_054.TotPerPar_IresColumn), Me.dt740_054.TotPerPar_IresColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property TotCod1Perdite_Ires() As Long
			Get
				Return MyBase.GetFieldlong(Me.Item(Me.dt740_054.TotCod1Perdite_IresColumn), Me.dt740_054.TotCod1Perdite_IresColumn.ColumnName, False)
			End Get
			Set
				MyBase.SetField(Of Long)(Me.Item(Me.dt740_054.TotCod1Perdite_IresColumn), Value, Me.dt740_054.TotCod1Perdite_IresColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property TotCod1Perdite_Ires(ByVal bolNegative As Boolean) As Long
			Get
				Return MyBase.GetFieldlong(Me.Item(Me.dt740_054.TotCod1Perdite_IresColumn), Me.dt740_054.TotCod1Perdite_IresColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		''' <summary>
		''' ProfessTotale_Ires and SocSempTotale_Ires are independent totals; each setter writes
		''' only its own column.
		''' </summary>
		Public Property ProfessTotale_Ires() As Long
			Get
				Return MyBase.GetFieldlong(Me.Item(Me.dt740_054.ProfessTotale_IresColumn), Me.dt740_054.ProfessTotale_IresColumn.ColumnName, False)
			End Get
			Set
				MyBase.SetField(Of Long)(Me.Item(Me.dt740_054.ProfessTotale_IresColumn), Value, Me.dt740_054.ProfessTotale_IresColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property ProfessTotale_Ires(ByVal bolNegative As Boolean) As Long
			Get
				Return MyBase.GetFieldlong(Me.Item(Me.dt740_054.ProfessTotale_IresColumn), Me.dt740_054.ProfessTotale_IresColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property SocSempTotale_Ires() As Long
			Get
				Return MyBase.GetFieldlong(Me.Item(Me.dt740_054.SocSempTotale_IresColumn), Me.dt740_054.SocSempTotale_IresColumn.ColumnName, False)
			End Get
			Set
				MyBase.SetField(Of Long)(Me.Item(Me.dt740_054.SocSempTotale_IresColumn), Value, Me.dt740_054.SocSempTotale_IresColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property SocSempTotale_Ires(ByVal bolNegative As Boolean) As Long
			Get
				Return MyBase.GetFieldlong(Me.Item(Me.dt740_054.SocSempTotale_IresColumn), Me.dt740_054.SocSempTotale_IresColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		''' <summary>
		''' RedMin_II_Ires is a distinct column from RedMin_Ires, so values must be set on each one
		''' separately.
		''' </summary>
		Public Property RedMin_II_Ires() As Long
			Get
				Return MyBase.GetFieldlong(Me.Item(Me.dt740_054.RedMin_II_IresColumn), Me.dt740_054.RedMin_II_IresColumn.ColumnName, False)
			End Get
			Set
				MyBase.SetField(Of Long)(Me.Item(Me.dt740_054.RedMin_II_IresColumn), Value, Me.dt740_054.RedMin_II_IresColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property RedMin_II_Ires(ByVal bolNegative As Boolean) As Long
			Get
				Return MyBase.GetFieldlong(Me.Item(Me.dt740_054.RedMin_II_IresColumn), Me.dt740_054.RedMin_II_IresColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		''' <summary>
		''' Last accessor in the class; unlike TotCod1_Ires it has no read-only Boolean overload
		''' here, so reads always go through GetFieldlong with False.
		''' </summary>
		Public Property TotCod1_II_Ires() As Long
			Get
				Return MyBase.GetFieldlong(Me.Item(Me.dt740_054.TotCod1_II_IresColumn), Me.dt740_054.TotCod1_II_IresColumn.ColumnName, False)
			End Get
			Set
				MyBase.SetField(Of Long)(Me.Item(Me.dt740_054.TotCod1_II_IresColumn), Value, Me.dt740_054.TotCod1_II_IresColumn.ColumnName)
			End Set
		End Property
		
	End Class
	
End Class
