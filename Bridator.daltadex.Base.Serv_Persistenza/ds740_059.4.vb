' Gives typed, named access to the cells of one row of the 740_059 table, kept in a partial class
' nested inside the ds740_059 dataset. Every property finds its column through the dt740_059
' member and reads the cell with Me(column). It then hands that cell and the column's name to a
' DataRowBase helper: GetFieldString, GetFieldDec, GetFieldShort or GetFieldlong to read, and
' SetField to write. All state lives in the underlying DataRow, so a value set through one
' accessor is seen at once by every other accessor of the same column. N4_Sesso is the only
' property that checks its input before writing. Most numeric columns also offer a read-only
' overload that passes a bolNegative flag to the base getter.
Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class ds740_059
    Inherits DataSetBase

    Partial Public Class _740_059Row
        Inherits DataRowBase

		''' <summary>
		''' The allowed values for this string column are fixed inline in the setter, not taken from
		''' the table schema, so changing the allowed list means editing the literal " |M|F".
		''' </summary>
		Public Property N4_Sesso As String
			Get
				' The getter applies no check, so text placed in the cell by another route, such
				' as filling the table directly, comes back unchanged even when the setter would
				' refuse it.
				Return MyBase.GetFieldString(Me(Me.dt740_059.N4_SessoColumn), Me.dt740_059.N4_SessoColumn.ColumnName)
			End Get
			Set(ByVal value As String)
				' Only this setter validates its input. A rejected value shows a modal message box
				' and returns without writing, so the column keeps its previous content and the
				' caller gets no exception. Callers that need to detect the rejection must read
				' the property back. A Nothing value skips the check and is stored, which clears
				' the column.
				If value <> "" AndAlso Array.IndexOf(" |M|F".Split("|"c), value) < 0 Then
					' Reached only for a non-empty value that is not exactly one of the three
					' entries made by splitting " |M|F" on '|': a single space, "M" and "F". The
					' match is case-sensitive and exact, so "m", "M " or "X" end up here and "m"
					' is not normalised. value cannot be Nothing on this path, because the first
					' test has already excluded it.
					MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna N4_Sesso della tabella 740_059", value.ToString))
				Else
					' Runs for "", Nothing, " ", "M" or "F". The empty string and Nothing get here
					' because the AndAlso short-circuits before IndexOf is evaluated.
					MyBase.SetField(Me(Me.dt740_059.N4_SessoColumn), value, Me.dt740_059.N4_SessoColumn.ColumnName)
				End If
			End Set
		End Property
		''' <summary>
		''' From here on, each string property reads through GetFieldString and writes through
		''' SetField with no validation, so any text, including "" or Nothing, is passed to the base
		''' class as given.
		''' </summary>
		Public Property N4_CodComR As String
			Get
				Return MyBase.GetFieldString(Me(Me.dt740_059.N4_CodComRColumn), Me.dt740_059.N4_CodComRColumn.ColumnName)
			End Get
			Set(ByVal value As String)
				MyBase.SetField(Me(Me.dt740_059.N4_CodComRColumn), value, Me.dt740_059.N4_CodComRColumn.ColumnName)
			End Set
		End Property
		Public Property N4_ComRes As String
			Get
				Return MyBase.GetFieldString(Me(Me.dt740_059.N4_ComResColumn), Me.dt740_059.N4_ComResColumn.ColumnName)
			End Get
			Set(ByVal value As String)
				MyBase.SetField(Me(Me.dt740_059.N4_ComResColumn), value, Me.dt740_059.N4_ComResColumn.ColumnName)
			End Set
		End Property
		Public Property N4_ProRes As String
			Get
				Return MyBase.GetFieldString(Me(Me.dt740_059.N4_ProResColumn), Me.dt740_059.N4_ProResColumn.ColumnName)
			End Get
			Set(ByVal value As String)
				MyBase.SetField(Me(Me.dt740_059.N4_ProResColumn), value, Me.dt740_059.N4_ProResColumn.ColumnName)
			End Set
		End Property
		Public Property N4_IndRes As String
			Get
				Return MyBase.GetFieldString(Me(Me.dt740_059.N4_IndResColumn), Me.dt740_059.N4_IndResColumn.ColumnName)
			End Get
			Set(ByVal value As String)
				MyBase.SetField(Me(Me.dt740_059.N4_IndResColumn), value, Me.dt740_059.N4_IndResColumn.ColumnName)
			End Set
		End Property
		Public Property N4_CapRes As String
			Get
				Return MyBase.GetFieldString(Me(Me.dt740_059.N4_CapResColumn), Me.dt740_059.N4_CapResColumn.ColumnName)
			End Get
			Set(ByVal value As String)
				MyBase.SetField(Me(Me.dt740_059.N4_CapResColumn), value, Me.dt740_059.N4_CapResColumn.ColumnName)
			End Set
		End Property
		Public Property N4_CodComD As String
			Get
				Return MyBase.GetFieldString(Me(Me.dt740_059.N4_CodComDColumn), Me.dt740_059.N4_CodComDColumn.ColumnName)
			End Get
			Set(ByVal value As String)
				MyBase.SetField(Me(Me.dt740_059.N4_CodComDColumn), value, Me.dt740_059.N4_CodComDColumn.ColumnName)
			End Set
		End Property
		Public Property N4_ComDom As String
			Get
				Return MyBase.GetFieldString(Me(Me.dt740_059.N4_ComDomColumn), Me.dt740_059.N4_ComDomColumn.ColumnName)
			End Get
			Set(ByVal value As String)
				MyBase.SetField(Me(Me.dt740_059.N4_ComDomColumn), value, Me.dt740_059.N4_ComDomColumn.ColumnName)
			End Set
		End Property
		Public Property N4_ProDom As String
			Get
				Return MyBase.GetFieldString(Me(Me.dt740_059.N4_ProDomColumn), Me.dt740_059.N4_ProDomColumn.ColumnName)
			End Get
			Set(ByVal value As String)
				MyBase.SetField(Me(Me.dt740_059.N4_ProDomColumn), value, Me.dt740_059.N4_ProDomColumn.ColumnName)
			End Set
		End Property
		Public Property N4_IndDom As String
			Get
				Return MyBase.GetFieldString(Me(Me.dt740_059.N4_IndDomColumn), Me.dt740_059.N4_IndDomColumn.ColumnName)
			End Get
			Set(ByVal value As String)
				MyBase.SetField(Me(Me.dt740_059.N4_IndDomColumn), value, Me.dt740_059.N4_IndDomColumn.ColumnName)
			End Set
		End Property
		Public Property N4_CapDom As String
			Get
				Return MyBase.GetFieldString(Me(Me.dt740_059.N4_CapDomColumn), Me.dt740_059.N4_CapDomColumn.ColumnName)
			End Get
			Set(ByVal value As String)
				MyBase.SetField(Me(Me.dt740_059.N4_CapDomColumn), value, Me.dt740_059.N4_CapDomColumn.ColumnName)
			End Set
		End Property
		''' <summary>
		''' N4_Quota and N4_QuotaPer are the only Decimal columns. The other numeric columns use
		''' Long, apart from N4_GGPer, which is Short.
		''' </summary>
		Public Property N4_Quota As Decimal
			Get
				Return MyBase.GetFieldDec(Me(Me.dt740_059.N4_QuotaColumn), Me.dt740_059.N4_QuotaColumn.ColumnName)
			End Get
			Set(ByVal value As Decimal)
				MyBase.SetField(Me(Me.dt740_059.N4_QuotaColumn), value, Me.dt740_059.N4_QuotaColumn.ColumnName)
			End Set
		End Property
		''' <summary>
		''' Read-only overload of N4_Quota that reads the same cell but passes bolNegative to
		''' GetFieldDec as a third argument; how the flag changes the result is decided there. VB
		''' picks this form whenever an argument is given, and it has no setter, so assignments must
		''' use the parameterless form.
		''' </summary>
		Public ReadOnly Property N4_Quota(ByVal bolNegative As Boolean) As Decimal
			Get
            Return MyBase.GetFieldDec(Me(Me.dt740_059.N4_QuotaColumn), Me.dt740_059.N4_QuotaColumn.ColumnName, bolNegative)
			End Get
		End Property
		Public Property N4_QuotaPer As Decimal
			Get
				Return MyBase.GetFieldDec(Me(Me.dt740_059.N4_QuotaPerColumn), Me.dt740_059.N4_QuotaPerColumn.ColumnName)
			End Get
			Set(ByVal value As Decimal)
				MyBase.SetField(Me(Me.dt740_059.N4_QuotaPerColumn), value, Me.dt740_059.N4_QuotaPerColumn.ColumnName)
			End Set
		End Property
		''' <summary>
		''' Follows the same pattern as the N4_Quota overload: same column, with the flag forwarded
		''' to GetFieldDec.
		''' </summary>
		Public ReadOnly Property N4_QuotaPer(ByVal bolNegative As Boolean) As Decimal
			Get
            Return MyBase.GetFieldDec(Me(Me.dt740_059.N4_QuotaPerColumn), Me.dt740_059.N4_QuotaPerColumn.ColumnName, bolNegative)
			End Get
		End Property
		''' <summary>
		''' Short column with no bolNegative overload. A caller that assigns a wider integer must
		''' keep it within -32768..32767, because the conversion to Short throws OverflowException
		''' before SetField is reached.
		''' </summary>
		Public Property N4_GGPer As Short
			Get
				Return MyBase.GetFieldShort(Me(Me.dt740_059.N4_GGPerColumn), Me.dt740_059.N4_GGPerColumn.ColumnName)
			End Get
			Set(ByVal value As Short)
				MyBase.SetField(Me(Me.dt740_059.N4_GGPerColumn), value, Me.dt740_059.N4_GGPerColumn.ColumnName)
			End Set
		End Property
		''' <summary>
		''' The Long columns that follow share one shape: a read-write property built on
		''' GetFieldlong and SetField, plus a read-only overload that takes bolNegative.
		''' </summary>
		Public Property N4_QuoImp As Long
			Get
				Return MyBase.GetFieldlong(Me(Me.dt740_059.N4_QuoImpColumn), Me.dt740_059.N4_QuoImpColumn.ColumnName)
			End Get
			Set(ByVal value As Long)
				MyBase.SetField(Me(Me.dt740_059.N4_QuoImpColumn), value, Me.dt740_059.N4_QuoImpColumn.ColumnName)
			End Set
		End Property
		''' <summary>
		''' Reads the same stored value as the parameterless N4_QuoImp. The only difference is the
		''' flag passed to GetFieldlong, so both forms always reflect the latest write.
		''' </summary>
		Public ReadOnly Property N4_QuoImp(ByVal bolNegative As Boolean) As Long
			Get
            Return MyBase.GetFieldlong(Me(Me.dt740_059.N4_QuoImpColumn), Me.dt740_059.N4_QuoImpColumn.ColumnName, bolNegative)
			End Get
		End Property
		Public Property N4_ReddEseZFU As Long
			Get
				Return MyBase.GetFieldlong(Me(Me.dt740_059.N4_ReddEseZFUColumn), Me.dt740_059.N4_ReddEseZFUColumn.ColumnName)
			End Get
			Set(ByVal value As Long)
				MyBase.SetField(Me(Me.dt740_059.N4_ReddEseZFUColumn), value, Me.dt740_059.N4_ReddEseZFUColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property N4_ReddEseZFU(ByVal bolNegative As Boolean) As Long
			Get
            Return MyBase.GetFieldlong(Me(Me.dt740_059.N4_ReddEseZFUColumn), Me.dt740_059.N4_ReddEseZFUColumn.ColumnName, bolNegative)
			End Get
		End Property
		''' <summary>
		''' N4_QuoRit, N4_QuoCre and N4_UtiCreLim each map to a separate column, so setting one
		''' never changes the others through this class.
		''' </summary>
		Public Property N4_QuoRit As Long
			Get
				Return MyBase.GetFieldlong(Me(Me.dt740_059.N4_QuoRitColumn), Me.dt740_059.N4_QuoRitColumn.ColumnName)
			End Get
			Set(ByVal value As Long)
				MyBase.SetField(Me(Me.dt740_059.N4_QuoRitColumn), value, Me.dt740_059.N4_QuoRitColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property N4_QuoRit(ByVal bolNegative As Boolean) As Long
			Get
            Return MyBase.GetFieldlong(Me(Me.dt740_059.N4_QuoRitColumn), Me.dt740_059.N4_QuoRitColumn.ColumnName, bolNegative)
			End Get
		End Property
		Public Property N4_QuoCre As Long
			Get
				Return MyBase.GetFieldlong(Me(Me.dt740_059.N4_QuoCreColumn), Me.dt740_059.N4_QuoCreColumn.ColumnName)
			End Get
			Set(ByVal value As Long)
				MyBase.SetField(Me(Me.dt740_059.N4_QuoCreColumn), value, Me.dt740_059.N4_QuoCreColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property N4_QuoCre(ByVal bolNegative As Boolean) As Long
			Get
            Return MyBase.GetFieldlong(Me(Me.dt740_059.N4_QuoCreColumn), Me.dt740_059.N4_QuoCreColumn.ColumnName, bolNegative)
			End Get
		End Property
		Public Property N4_UtiCreLim As Long
			Get
				Return MyBase.GetFieldlong(Me(Me.dt740_059.N4_UtiCreLimColumn), Me.dt740_059.N4_UtiCreLimColumn.ColumnName)
			End Get
			Set(ByVal value As Long)
				MyBase.SetField(Me(Me.dt740_059.N4_UtiCreLimColumn), value, Me.dt740_059.N4_UtiCreLimColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property N4_UtiCreLim(ByVal bolNegative As Boolean) As Long
			Get
            Return MyBase.GetFieldlong(Me(Me.dt740_059.N4_UtiCreLimColumn), Me.dt740_059.N4_UtiCreLimColumn.ColumnName, bolNegative)
			End Get
		End Property
		''' <summary>
		''' Read-write Long column following the same pattern as the ones before it, with its own
		''' bolNegative overload just below.
		''' </summary>
		Public Property N4_EccImp As Long
			Get
				Return MyBase.GetFieldlong(Me(Me.dt740_059.N4_EccImpColumn), Me.dt740_059.N4_EccImpColumn.ColumnName)
			End Get
			Set(ByVal value As Long)
				MyBase.SetField(Me(Me.dt740_059.N4_EccImpColumn), value, Me.dt740_059.N4_EccImpColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property N4_EccImp(ByVal bolNegative As Boolean) As Long
			Get
            Return MyBase.GetFieldlong(Me(Me.dt740_059.N4_EccImpColumn), Me.dt740_059.N4_EccImpColumn.ColumnName, bolNegative)
			End Get
		End Property
		Public Property N4_AccVers As Long
			Get
				Return MyBase.GetFieldlong(Me(Me.dt740_059.N4_AccVersColumn), Me.dt740_059.N4_AccVersColumn.ColumnName)
			End Get
			Set(ByVal value As Long)
				MyBase.SetField(Me(Me.dt740_059.N4_AccVersColumn), value, Me.dt740_059.N4_AccVersColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property N4_AccVers(ByVal bolNegative As Boolean) As Long
			Get
            Return MyBase.GetFieldlong(Me(Me.dt740_059.N4_AccVersColumn), Me.dt740_059.N4_AccVersColumn.ColumnName, bolNegative)
			End Get
		End Property
		''' <summary>
		''' N4_QuoImp_Ires maps to its own column, separate from N4_QuoImp, so values written to one
		''' are not mirrored to the other.
		''' </summary>
		Public Property N4_QuoImp_Ires As Long
			Get
				Return MyBase.GetFieldlong(Me(Me.dt740_059.N4_QuoImp_IresColumn), Me.dt740_059.N4_QuoImp_IresColumn.ColumnName)
			End Get
			Set(ByVal value As Long)
				MyBase.SetField(Me(Me.dt740_059.N4_QuoImp_IresColumn), value, Me.dt740_059.N4_QuoImp_IresColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property N4_QuoImp_Ires(ByVal bolNegative As Boolean) As Long
			Get
            Return MyBase.GetFieldlong(Me(Me.dt740_059.N4_QuoImp_IresColumn), Me.dt740_059.N4_QuoImp_IresColumn.ColumnName, bolNegative)
			End Get
		End Property
		Public Property N4_QuoMin As Long
			Get
				Return MyBase.GetFieldlong(Me(Me.dt740_059.N4_QuoMinColumn), Me.dt740_059.N4_QuoMinColumn.ColumnName)
			End Get
			Set(ByVal value As Long)
				MyBase.SetField(Me(Me.dt740_059.N4_QuoMinColumn), value, Me.dt740_059.N4_QuoMinColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property N4_QuoMin(ByVal bolNegative As Boolean) As Long
			Get
            Return MyBase.GetFieldlong(Me(Me.dt740_059.N4_QuoMinColumn), Me.dt740_059.N4_QuoMinColumn.ColumnName, bolNegative)
			End Get
		End Property
		''' <summary>
		''' Same separation applies between N4_QuoMin_Ires and N4_QuoMin: two independent cells read
		''' and written through their own column objects.
		''' </summary>
		Public Property N4_QuoMin_Ires As Long
			Get
				Return MyBase.GetFieldlong(Me(Me.dt740_059.N4_QuoMin_IresColumn), Me.dt740_059.N4_QuoMin_IresColumn.ColumnName)
			End Get
			Set(ByVal value As Long)
				MyBase.SetField(Me(Me.dt740_059.N4_QuoMin_IresColumn), value, Me.dt740_059.N4_QuoMin_IresColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property N4_QuoMin_Ires(ByVal bolNegative As Boolean) As Long
			Get
            Return MyBase.GetFieldlong(Me(Me.dt740_059.N4_QuoMin_IresColumn), Me.dt740_059.N4_QuoMin_IresColumn.ColumnName, bolNegative)
			End Get
		End Property
		Public Property N4_DiCuiNoUti As Long
			Get
				Return MyBase.GetFieldlong(Me(Me.dt740_059.N4_DiCuiNoUtiColumn), Me.dt740_059.N4_DiCuiNoUtiColumn.ColumnName)
			End Get
			Set(ByVal value As Long)
				MyBase.SetField(Me(Me.dt740_059.N4_DiCuiNoUtiColumn), value, Me.dt740_059.N4_DiCuiNoUtiColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property N4_DiCuiNoUti(ByVal bolNegative As Boolean) As Long
			Get
            Return MyBase.GetFieldlong(Me(Me.dt740_059.N4_DiCuiNoUtiColumn), Me.dt740_059.N4_DiCuiNoUtiColumn.ColumnName, bolNegative)
			End Get
		End Property
		''' <summary>
		''' N4_ACE keeps the usual pair of a read-write property and a flag overload reading the
		''' same cell.
		''' </summary>
		Public Property N4_ACE As Long
			Get
				Return MyBase.GetFieldlong(Me(Me.dt740_059.N4_ACEColumn), Me.dt740_059.N4_ACEColumn.ColumnName)
			End Get
			Set(ByVal value As Long)
				MyBase.SetField(Me(Me.dt740_059.N4_ACEColumn), value, Me.dt740_059.N4_ACEColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property N4_ACE(ByVal bolNegative As Boolean) As Long
			Get
            Return MyBase.GetFieldlong(Me(Me.dt740_059.N4_ACEColumn), Me.dt740_059.N4_ACEColumn.ColumnName, bolNegative)
			End Get
		End Property
		''' <summary>
		''' The last column. Like N4_GGPer it has no bolNegative overload, so only the parameterless
		''' read-write form exists for N4_ImpContrEst.
		''' </summary>
		Public Property N4_ImpContrEst As Long
			Get
				Return MyBase.GetFieldlong(Me(Me.dt740_059.N4_ImpContrEstColumn), Me.dt740_059.N4_ImpContrEstColumn.ColumnName)
			End Get
			Set(ByVal value As Long)
				MyBase.SetField(Me(Me.dt740_059.N4_ImpContrEstColumn), value, Me.dt740_059.N4_ImpContrEstColumn.ColumnName)
			End Set
		End Property
    End Class

End Class
