' Gives typed access to the columns of the table 740_035 through the row class nested in the
' partial dataset class ds740_035. Each column gets a property that reads the row's current cell
' through the inherited GetFieldlong or GetFieldShort helper and writes through SetField. Each
' helper call receives the cell value together with the column's name. Every Long column also has
' a read-only overload that forwards a caller-chosen bolNegative flag to GetFieldlong, where the
' plain getter always passes False. The one Short column, Calc_Perd_Ires, is the only one whose
' setter checks the value before storing it. The properties share no state beyond the row itself,
' so they can be called in any order.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class ds740_035
	Inherits DataSetBase
	
	Partial Public Class _740_035Row
		Inherits DataRowBase
		
#Region "Proprieta' tabella [740_035]"
        ''' <summary>
        ''' Read/write accessor that returns the stored value with the flag fixed to False; the
        ''' same-named overload below exposes the flag.
        ''' </summary>
        Public Property S9Ill_6() As Long
			Get
                ' Me.Item(column) fetches the raw cell value, and the column name is passed
                ' alongside it, so GetFieldlong works on the value it is handed rather than
                ' looking the cell up itself.
                Return Me.GetFieldlong(Me.Item(Me.dt740_035.S9Ill_6Column), Me.dt740_035.S9Ill_6Column.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
                ' Writes go through the inherited SetField with the target cell's current value,
                ' the new Long and the column name; any conversion or change tracking is left to
                ' that helper.
                Me.SetField(Me.Item(Me.dt740_035.S9Ill_6Column), Value, Me.dt740_035.S9Ill_6Column.ColumnName)
			End Set
		End Property
		
        ''' <summary>
        ''' The two S9Ill_6 properties differ only in the third argument to GetFieldlong, so
        ''' changing how one column is read means editing both.
        ''' </summary>
        Public ReadOnly Property S9Ill_6(ByVal bolNegative As Boolean) As Long
			Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_035.S9Ill_6Column), Me.dt740_035.S9Ill_6Column.ColumnName, bolNegative)
			End Get
		End Property
		
        ''' <summary>
        ''' Same getter, overload and setter pattern as S9Ill_6; a new Long column added here should
        ''' copy it, keeping the column object and the column name pointing at the same column.
        ''' </summary>
        Public Property TotPerdite_6() As Long
			Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_035.TotPerdite_6Column), Me.dt740_035.TotPerdite_6Column.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dt740_035.TotPerdite_6Column), Value, Me.dt740_035.TotPerdite_6Column.ColumnName)
			End Set
		End Property
		
        Public ReadOnly Property TotPerdite_6(ByVal bolNegative As Boolean) As Long
			Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_035.TotPerdite_6Column), Me.dt740_035.TotPerdite_6Column.ColumnName, bolNegative)
			End Get
		End Property
		
        ''' <summary>
        ''' S12c3 and S12c4 are adjacent columns of one table; nothing here links their values, so
        ''' any relation between them must be kept by the caller.
        ''' </summary>
        Public Property S12c3() As Long
			Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_035.S12c3Column), Me.dt740_035.S12c3Column.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dt740_035.S12c3Column), Value, Me.dt740_035.S12c3Column.ColumnName)
			End Set
		End Property
		
        Public ReadOnly Property S12c3(ByVal bolNegative As Boolean) As Long
			Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_035.S12c3Column), Me.dt740_035.S12c3Column.ColumnName, bolNegative)
			End Get
		End Property
		
        Public Property S12c4() As Long
			Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_035.S12c4Column), Me.dt740_035.S12c4Column.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dt740_035.S12c4Column), Value, Me.dt740_035.S12c4Column.ColumnName)
			End Set
		End Property
		
        Public ReadOnly Property S12c4(ByVal bolNegative As Boolean) As Long
			Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_035.S12c4Column), Me.dt740_035.S12c4Column.ColumnName, bolNegative)
			End Get
		End Property
		
        ''' <summary>
        ''' S13c1 and S13c2 follow the identical pattern; a mismatched column reference in either
        ''' the Item lookup or the name argument would read one column while reporting another.
        ''' </summary>
        Public Property S13c1() As Long
			Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_035.S13c1Column), Me.dt740_035.S13c1Column.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dt740_035.S13c1Column), Value, Me.dt740_035.S13c1Column.ColumnName)
			End Set
		End Property
		
        Public ReadOnly Property S13c1(ByVal bolNegative As Boolean) As Long
			Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_035.S13c1Column), Me.dt740_035.S13c1Column.ColumnName, bolNegative)
			End Get
		End Property
		
        Public Property S13c2() As Long
			Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_035.S13c2Column), Me.dt740_035.S13c2Column.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dt740_035.S13c2Column), Value, Me.dt740_035.S13c2Column.ColumnName)
			End Set
		End Property
		
        Public ReadOnly Property S13c2(ByVal bolNegative As Boolean) As Long
			Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_035.S13c2Column), Me.dt740_035.S13c2Column.ColumnName, bolNegative)
			End Get
		End Property
		
        ''' <summary>
        ''' Short-typed column with no bolNegative overload, read through GetFieldShort instead of
        ''' GetFieldlong.
        ''' </summary>
        Public Property Calc_Perd_Ires() As Short
			Get
                ' GetFieldShort takes only the cell value and the column name, so no flag can be
                ' passed for this column.
                Return Me.GetFieldShort(Me.Item(Me.dt740_035.Calc_Perd_IresColumn), Me.dt740_035.Calc_Perd_IresColumn.ColumnName)
			End Get
			Set(ByVal Value As Short)
                ' The test is a substring search in the text "0|1|2", not a list lookup. For
                ' example, 1 gives "1", which is found, so the value is stored. A value of 3 gives
                ' "3", which is not found. A value of 12 gives "12", which is also not found,
                ' because the text only holds "1|2". A value of -1 gives "-1", which is not found.
                ' Only 0, 1 and 2 pass this check.
                If Not ("0|1|2".Contains(Value.ToString)) Then
					' A rejected value only shows a message box naming the value, the column and
					' the table. No exception is raised, so the setter returns normally, the
					' column keeps its previous content, and a caller can tell the write failed
					' only by reading the value back.
					MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_Perd_Ires della tabella 740_035", Value.ToString))
				Else
                    ' Reached only for 0, 1 or 2; from here the write behaves exactly like the
                    ' Long setters.
                    Me.SetField(Me.Item(Me.dt740_035.Calc_Perd_IresColumn), Value, Me.dt740_035.Calc_Perd_IresColumn.ColumnName)
				End If
			End Set
		End Property
		
        ''' <summary>
        ''' Start of four Ires columns, ReddLM, ReddLM36, ReddRE and ReddRH, that share one pattern.
        ''' Each has a plain read/write accessor and a flag-taking read-only overload, and none is
        ''' validated, so any Long is stored as given.
        ''' </summary>
        Public Property ReddLM_LavAut_Ires() As Long
			Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_035.ReddLM_LavAut_IresColumn), Me.dt740_035.ReddLM_LavAut_IresColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dt740_035.ReddLM_LavAut_IresColumn), Value, Me.dt740_035.ReddLM_LavAut_IresColumn.ColumnName)
			End Set
		End Property
		
        Public ReadOnly Property ReddLM_LavAut_Ires(ByVal bolNegative As Boolean) As Long
			Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_035.ReddLM_LavAut_IresColumn), Me.dt740_035.ReddLM_LavAut_IresColumn.ColumnName, bolNegative)
			End Get
		End Property
		
        ''' <summary>
        ''' Differs from ReddLM_LavAut_Ires only in the column referenced; both the column object
        ''' and its name must be changed together when retargeting.
        ''' </summary>
        Public Property ReddLM36_LavAut_Ires() As Long
			Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_035.ReddLM36_LavAut_IresColumn), Me.dt740_035.ReddLM36_LavAut_IresColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dt740_035.ReddLM36_LavAut_IresColumn), Value, Me.dt740_035.ReddLM36_LavAut_IresColumn.ColumnName)
			End Set
		End Property
		
        Public ReadOnly Property ReddLM36_LavAut_Ires(ByVal bolNegative As Boolean) As Long
			Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_035.ReddLM36_LavAut_IresColumn), Me.dt740_035.ReddLM36_LavAut_IresColumn.ColumnName, bolNegative)
			End Get
		End Property
		
        ''' <summary>
        ''' Same pattern again; the flag-taking overload follows at 159.
        ''' </summary>
        Public Property ReddRE_LavAut_Ires() As Long
			Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_035.ReddRE_LavAut_IresColumn), Me.dt740_035.ReddRE_LavAut_IresColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dt740_035.ReddRE_LavAut_IresColumn), Value, Me.dt740_035.ReddRE_LavAut_IresColumn.ColumnName)
			End Set
		End Property
		
        Public ReadOnly Property ReddRE_LavAut_Ires(ByVal bolNegative As Boolean) As Long
			Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_035.ReddRE_LavAut_IresColumn), Me.dt740_035.ReddRE_LavAut_IresColumn.ColumnName, bolNegative)
			End Get
		End Property
		
        ''' <summary>
        ''' Last of the four Redd columns, with the same pattern.
        ''' </summary>
        Public Property ReddRH_LavAut_Ires() As Long
			Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_035.ReddRH_LavAut_IresColumn), Me.dt740_035.ReddRH_LavAut_IresColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dt740_035.ReddRH_LavAut_IresColumn), Value, Me.dt740_035.ReddRH_LavAut_IresColumn.ColumnName)
			End Set
		End Property
		
        Public ReadOnly Property ReddRH_LavAut_Ires(ByVal bolNegative As Boolean) As Long
			Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_035.ReddRH_LavAut_IresColumn), Me.dt740_035.ReddRH_LavAut_IresColumn.ColumnName, bolNegative)
			End Get
		End Property
		
        ''' <summary>
        ''' First of a five-column group suffixed _1: LMAut, S8, PerdIllAut, S8Ill and TotPerdAut.
        ''' The code here does not compute TotPerdAut_1_Ires from the other four; each column is
        ''' stored independently.
        ''' </summary>
        Public Property LMAut_1_Ires() As Long
			Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_035.LMAut_1_IresColumn), Me.dt740_035.LMAut_1_IresColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dt740_035.LMAut_1_IresColumn), Value, Me.dt740_035.LMAut_1_IresColumn.ColumnName)
			End Set
		End Property
		
        Public ReadOnly Property LMAut_1_Ires(ByVal bolNegative As Boolean) As Long
			Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_035.LMAut_1_IresColumn), Me.dt740_035.LMAut_1_IresColumn.ColumnName, bolNegative)
			End Get
		End Property
		
        Public Property S8_1_Ires() As Long
			Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_035.S8_1_IresColumn), Me.dt740_035.S8_1_IresColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dt740_035.S8_1_IresColumn), Value, Me.dt740_035.S8_1_IresColumn.ColumnName)
			End Set
		End Property
		
        Public ReadOnly Property S8_1_Ires(ByVal bolNegative As Boolean) As Long
			Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_035.S8_1_IresColumn), Me.dt740_035.S8_1_IresColumn.ColumnName, bolNegative)
			End Get
		End Property
		
        ''' <summary>
        ''' PerdIllAut_1_Ires is written directly like the others; no sign or range is enforced on
        ''' this side.
        ''' </summary>
        Public Property PerdIllAut_1_Ires() As Long
			Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_035.PerdIllAut_1_IresColumn), Me.dt740_035.PerdIllAut_1_IresColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dt740_035.PerdIllAut_1_IresColumn), Value, Me.dt740_035.PerdIllAut_1_IresColumn.ColumnName)
			End Set
		End Property
		
        Public ReadOnly Property PerdIllAut_1_Ires(ByVal bolNegative As Boolean) As Long
			Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_035.PerdIllAut_1_IresColumn), Me.dt740_035.PerdIllAut_1_IresColumn.ColumnName, bolNegative)
			End Get
		End Property
		
        Public Property S8Ill_1_Ires() As Long
			Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_035.S8Ill_1_IresColumn), Me.dt740_035.S8Ill_1_IresColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dt740_035.S8Ill_1_IresColumn), Value, Me.dt740_035.S8Ill_1_IresColumn.ColumnName)
			End Set
		End Property
		
        Public ReadOnly Property S8Ill_1_Ires(ByVal bolNegative As Boolean) As Long
			Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_035.S8Ill_1_IresColumn), Me.dt740_035.S8Ill_1_IresColumn.ColumnName, bolNegative)
			End Get
		End Property
		
        ''' <summary>
        ''' TotPerdAut_1_Ires closes the _1 group and is read and written like any other Long
        ''' column.
        ''' </summary>
        Public Property TotPerdAut_1_Ires() As Long
			Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_035.TotPerdAut_1_IresColumn), Me.dt740_035.TotPerdAut_1_IresColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dt740_035.TotPerdAut_1_IresColumn), Value, Me.dt740_035.TotPerdAut_1_IresColumn.ColumnName)
			End Set
		End Property
		
        Public ReadOnly Property TotPerdAut_1_Ires(ByVal bolNegative As Boolean) As Long
			Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_035.TotPerdAut_1_IresColumn), Me.dt740_035.TotPerdAut_1_IresColumn.ColumnName, bolNegative)
			End Get
		End Property
		
        ''' <summary>
        ''' The _2 group repeats the _1 group column for column, so an edit to one group's accessors
        ''' usually needs the matching edit in the other.
        ''' </summary>
        Public Property LMAut_2_Ires() As Long
			Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_035.LMAut_2_IresColumn), Me.dt740_035.LMAut_2_IresColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dt740_035.LMAut_2_IresColumn), Value, Me.dt740_035.LMAut_2_IresColumn.ColumnName)
			End Set
		End Property
		
        Public ReadOnly Property LMAut_2_Ires(ByVal bolNegative As Boolean) As Long
			Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_035.LMAut_2_IresColumn), Me.dt740_035.LMAut_2_IresColumn.ColumnName, bolNegative)
			End Get
		End Property
		
        Public Property S8_2_Ires() As Long
			Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_035.S8_2_IresColumn), Me.dt740_035.S8_2_IresColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dt740_035.S8_2_IresColumn), Value, Me.dt740_035.S8_2_IresColumn.ColumnName)
			End Set
		End Property
		
        Public ReadOnly Property S8_2_Ires(ByVal bolNegative As Boolean) As Long
			Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_035.S8_2_IresColumn), Me.dt740_035.S8_2_IresColumn.ColumnName, bolNegative)
			End Get
		End Property
		
        Public Property PerdIllAut_2_Ires() As Long
			Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_035.PerdIllAut_2_IresColumn), Me.dt740_035.PerdIllAut_2_IresColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dt740_035.PerdIllAut_2_IresColumn), Value, Me.dt740_035.PerdIllAut_2_IresColumn.ColumnName)
			End Set
		End Property
		
        Public ReadOnly Property PerdIllAut_2_Ires(ByVal bolNegative As Boolean) As Long
			Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_035.PerdIllAut_2_IresColumn), Me.dt740_035.PerdIllAut_2_IresColumn.ColumnName, bolNegative)
			End Get
		End Property
		
        Public Property S8Ill_2_Ires() As Long
			Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_035.S8Ill_2_IresColumn), Me.dt740_035.S8Ill_2_IresColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dt740_035.S8Ill_2_IresColumn), Value, Me.dt740_035.S8Ill_2_IresColumn.ColumnName)
			End Set
		End Property
		
        Public ReadOnly Property S8Ill_2_Ires(ByVal bolNegative As Boolean) As Long
			Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_035.S8Ill_2_IresColumn), Me.dt740_035.S8Ill_2_IresColumn.ColumnName, bolNegative)
			End Get
		End Property
		
        ''' <summary>
        ''' TotPerdAut_2_Ires closes the _2 group; it too is independent of its siblings in this
        ''' class.
        ''' </summary>
        Public Property TotPerdAut_2_Ires() As Long
			Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_035.TotPerdAut_2_IresColumn), Me.dt740_035.TotPerdAut_2_IresColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dt740_035.TotPerdAut_2_IresColumn), Value, Me.dt740_035.TotPerdAut_2_IresColumn.ColumnName)
			End Set
		End Property
		
        Public ReadOnly Property TotPerdAut_2_Ires(ByVal bolNegative As Boolean) As Long
			Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_035.TotPerdAut_2_IresColumn), Me.dt740_035.TotPerdAut_2_IresColumn.ColumnName, bolNegative)
			End Get
		End Property
		
        ''' <summary>
        ''' Only LMAut is present for the _3 suffix in this region; it uses the same getter, setter
        ''' and overload pattern.
        ''' </summary>
        Public Property LMAut_3_Ires() As Long
			Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_035.LMAut_3_IresColumn), Me.dt740_035.LMAut_3_IresColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dt740_035.LMAut_3_IresColumn), Value, Me.dt740_035.LMAut_3_IresColumn.ColumnName)
			End Set
		End Property
		
        Public ReadOnly Property LMAut_3_Ires(ByVal bolNegative As Boolean) As Long
			Get
                ' The flag is forwarded unchanged to GetFieldlong, so any effect it has on the
                ' returned value comes from that inherited helper.
                Return Me.GetFieldlong(Me.Item(Me.dt740_035.LMAut_3_IresColumn), Me.dt740_035.LMAut_3_IresColumn.ColumnName, bolNegative)
			End Get
		End Property
		
#End Region 
		
	End Class
	
End Class
