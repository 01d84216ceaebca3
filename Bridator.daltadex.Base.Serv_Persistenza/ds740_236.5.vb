' Typed accessors that read and write the N4_ and N5_ columns of one row of the dt740_236 table.
' Every getter fetches the raw cell with MyBase.Item using the column object from dt740_236, then
' hands it to the matching base helper (GetFieldShort, GetFieldlong, GetFieldDec or
' GetFieldString) along with that column's name. Every setter hands the new value and the column
' name to MyBase.SetField. Long and Decimal columns also get a read-only overload that takes
' bolNegative and passes it on unchanged. The parameterless form of those columns always passes
' False.
Partial Public Class ds740_236
	Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

	Partial Public Class _740_236Row
		Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

		''' <summary>
		''' Read-only, with no setter here, so N4_RendRiv cannot be assigned through this class. The
		''' caller's bolNegative goes straight to GetFieldlong, so N4_RendRiv(False) takes the same
		''' path as the parameterless getters of the other Long columns.
		''' </summary>
		Public ReadOnly Property N4_RendRiv(ByVal bolNegative As Boolean) As Long
			Get
				Return MyBase.GetFieldlong(MyBase.Item(dt740_236.N4_RendRivColumn), dt740_236.N4_RendRivColumn.ColumnName, bolNegative)
			End Get
		End Property
		''' <summary>
		''' Short columns have a single getter with no flag, because GetFieldShort takes no
		''' bolNegative argument. The setter's parameter is typed Short, so a wider value must be
		''' converted first. With Option Strict Off, an Integer such as 40000, outside -32768 to
		''' 32767, throws OverflowException before SetField runs.
		''' </summary>
		Public Property N4_Utilizzo() As Short
			Get
				Return MyBase.GetFieldShort(MyBase.Item(dt740_236.N4_UtilizzoColumn), dt740_236.N4_UtilizzoColumn.ColumnName)
			End Get
			Set(ByVal Value As Short)
				MyBase.SetField(MyBase.Item(dt740_236.N4_UtilizzoColumn), Value, dt740_236.N4_UtilizzoColumn.ColumnName)
			End Set
		End Property
		Public Property N4_Giorni() As Short
			Get
				Return MyBase.GetFieldShort(MyBase.Item(dt740_236.N4_GiorniColumn), dt740_236.N4_GiorniColumn.ColumnName)
			End Get
			Set(ByVal Value As Short)
				MyBase.SetField(MyBase.Item(dt740_236.N4_GiorniColumn), Value, dt740_236.N4_GiorniColumn.ColumnName)
			End Set
		End Property
		''' <summary>
		''' The parameterless getter is the same call as N4_QuotaPos(False), so for any row the two
		''' forms return the same value.
		''' </summary>
		Public Property N4_QuotaPos() As Decimal
			Get
				Return MyBase.GetFieldDec(MyBase.Item(dt740_236.N4_QuotaPosColumn), dt740_236.N4_QuotaPosColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Decimal)
				MyBase.SetField(MyBase.Item(dt740_236.N4_QuotaPosColumn), Value, dt740_236.N4_QuotaPosColumn.ColumnName)
			End Set
		End Property
		''' <summary>
		''' Overloads the read/write property by parameter list. Writing N4_QuotaPos(True) selects
		''' this read-only form, and writing no argument selects the read/write form above.
		''' </summary>
		Public ReadOnly Property N4_QuotaPos(ByVal bolNegative As Boolean) As Decimal
			Get
				Return MyBase.GetFieldDec(MyBase.Item(dt740_236.N4_QuotaPosColumn), dt740_236.N4_QuotaPosColumn.ColumnName, bolNegative)
			End Get
		End Property
		Public Property N4_CalcRid() As Short
			Get
				Return MyBase.GetFieldShort(MyBase.Item(dt740_236.N4_CalcRidColumn), dt740_236.N4_CalcRidColumn.ColumnName)
			End Get
			Set(ByVal Value As Short)
				MyBase.SetField(MyBase.Item(dt740_236.N4_CalcRidColumn), Value, dt740_236.N4_CalcRidColumn.ColumnName)
			End Set
		End Property
		''' <summary>
		''' Follows the QuotaPos pattern: the parameterless getter passes False, and the overload
		''' below forwards the caller's flag.
		''' </summary>
		Public Property N4_Canone() As Decimal
			Get
				Return MyBase.GetFieldDec(MyBase.Item(dt740_236.N4_CanoneColumn), dt740_236.N4_CanoneColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Decimal)
				MyBase.SetField(MyBase.Item(dt740_236.N4_CanoneColumn), Value, dt740_236.N4_CanoneColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property N4_Canone(ByVal bolNegative As Boolean) As Decimal
			Get
				Return MyBase.GetFieldDec(MyBase.Item(dt740_236.N4_CanoneColumn), dt740_236.N4_CanoneColumn.ColumnName, bolNegative)
			End Get
		End Property
		''' <summary>
		''' Long column. Assignments go through the parameterless form, because the bolNegative
		''' overload below has no setter.
		''' </summary>
		Public Property N4_RedEff() As Long
			Get
				Return MyBase.GetFieldlong(MyBase.Item(dt740_236.N4_RedEffColumn), dt740_236.N4_RedEffColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				MyBase.SetField(MyBase.Item(dt740_236.N4_RedEffColumn), Value, dt740_236.N4_RedEffColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property N4_RedEff(ByVal bolNegative As Boolean) As Long
			Get
				Return MyBase.GetFieldlong(MyBase.Item(dt740_236.N4_RedEffColumn), dt740_236.N4_RedEffColumn.ColumnName, bolNegative)
			End Get
		End Property
		''' <summary>
		''' N4_CasiPar and N4_EseImu are Short columns and follow the N4_Utilizzo pattern.
		''' </summary>
		Public Property N4_CasiPar() As Short
			Get
				Return MyBase.GetFieldShort(MyBase.Item(dt740_236.N4_CasiParColumn), dt740_236.N4_CasiParColumn.ColumnName)
			End Get
			Set(ByVal Value As Short)
				MyBase.SetField(MyBase.Item(dt740_236.N4_CasiParColumn), Value, dt740_236.N4_CasiParColumn.ColumnName)
			End Set
		End Property
		Public Property N4_EseImu() As Short
			Get
				Return MyBase.GetFieldShort(MyBase.Item(dt740_236.N4_EseImuColumn), dt740_236.N4_EseImuColumn.ColumnName)
			End Get
			Set(ByVal Value As Short)
				MyBase.SetField(MyBase.Item(dt740_236.N4_EseImuColumn), Value, dt740_236.N4_EseImuColumn.ColumnName)
			End Set
		End Property
		''' <summary>
		''' String columns take no flag. Whatever GetFieldString returns is handed back without
		''' further handling in this class.
		''' </summary>
		Public Property N4_CedoSecca() As String
			Get
				Return MyBase.GetFieldString(MyBase.Item(dt740_236.N4_CedoSeccaColumn), dt740_236.N4_CedoSeccaColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				MyBase.SetField(MyBase.Item(dt740_236.N4_CedoSeccaColumn), Value, dt740_236.N4_CedoSeccaColumn.ColumnName)
			End Set
		End Property
		Public Property N4_AltriDati() As Short
			Get
				Return MyBase.GetFieldShort(MyBase.Item(dt740_236.N4_AltriDatiColumn), dt740_236.N4_AltriDatiColumn.ColumnName)
			End Get
			Set(ByVal Value As Short)
				MyBase.SetField(MyBase.Item(dt740_236.N4_AltriDatiColumn), Value, dt740_236.N4_AltriDatiColumn.ColumnName)
			End Set
		End Property
		''' <summary>
		''' N4_SpeseMan and N4_SpeMan, below, are bound to two different column objects. Writing one
		''' does not change the other, so callers must choose the column by its exact name.
		''' </summary>
		Public Property N4_SpeseMan() As Long
			Get
				Return MyBase.GetFieldlong(MyBase.Item(dt740_236.N4_SpeseManColumn), dt740_236.N4_SpeseManColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				MyBase.SetField(MyBase.Item(dt740_236.N4_SpeseManColumn), Value, dt740_236.N4_SpeseManColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property N4_SpeseMan(ByVal bolNegative As Boolean) As Long
			Get
				Return MyBase.GetFieldlong(MyBase.Item(dt740_236.N4_SpeseManColumn), dt740_236.N4_SpeseManColumn.ColumnName, bolNegative)
			End Get
		End Property
		''' <summary>
		''' Same accessor shape as N4_SpeseMan, but it reads and writes N4_SpeManColumn.
		''' </summary>
		Public Property N4_SpeMan() As Long
			Get
				Return MyBase.GetFieldlong(MyBase.Item(dt740_236.N4_SpeManColumn), dt740_236.N4_SpeManColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				MyBase.SetField(MyBase.Item(dt740_236.N4_SpeManColumn), Value, dt740_236.N4_SpeManColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property N4_SpeMan(ByVal bolNegative As Boolean) As Long
			Get
				Return MyBase.GetFieldlong(MyBase.Item(dt740_236.N4_SpeManColumn), dt740_236.N4_SpeManColumn.ColumnName, bolNegative)
			End Get
		End Property
		''' <summary>
		''' Plain String pass-through to the N4_QuoReMagQuoCan column, with no flag overload.
		''' </summary>
		Public Property N4_QuoReMagQuoCan() As String
			Get
				Return MyBase.GetFieldString(MyBase.Item(dt740_236.N4_QuoReMagQuoCanColumn), dt740_236.N4_QuoReMagQuoCanColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				MyBase.SetField(MyBase.Item(dt740_236.N4_QuoReMagQuoCanColumn), Value, dt740_236.N4_QuoReMagQuoCanColumn.ColumnName)
			End Set
		End Property
		''' <summary>
		''' Separate column from N4_CedoSecca. Setting one leaves the other as it was.
		''' </summary>
		Public Property N4_OpzCedoSecca() As String
			Get
				Return MyBase.GetFieldString(MyBase.Item(dt740_236.N4_OpzCedoSeccaColumn), dt740_236.N4_OpzCedoSeccaColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				MyBase.SetField(MyBase.Item(dt740_236.N4_OpzCedoSeccaColumn), Value, dt740_236.N4_OpzCedoSeccaColumn.ColumnName)
			End Set
		End Property
		''' <summary>
		''' Decimal column with the same pair of accessors as N4_Canone. Its parameterless getter
		''' equals N4_CanoneStab(False).
		''' </summary>
		Public Property N4_CanoneStab() As Decimal
			Get
				Return MyBase.GetFieldDec(MyBase.Item(dt740_236.N4_CanoneStabColumn), dt740_236.N4_CanoneStabColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Decimal)
				MyBase.SetField(MyBase.Item(dt740_236.N4_CanoneStabColumn), Value, dt740_236.N4_CanoneStabColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property N4_CanoneStab(ByVal bolNegative As Boolean) As Decimal
			Get
				Return MyBase.GetFieldDec(MyBase.Item(dt740_236.N4_CanoneStabColumn), dt740_236.N4_CanoneStabColumn.ColumnName, bolNegative)
			End Get
		End Property
		''' <summary>
		''' The N5_ block reuses the N4_ accessor shapes column by column, but every call is bound
		''' to an N5_ column object. Copying a property between blocks means renaming both the
		''' Column field and its ColumnName.
		''' </summary>
		Public Property N5_FabbPrec() As String
			Get
				Return MyBase.GetFieldString(MyBase.Item(dt740_236.N5_FabbPrecColumn), dt740_236.N5_FabbPrecColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				MyBase.SetField(MyBase.Item(dt740_236.N5_FabbPrecColumn), Value, dt740_236.N5_FabbPrecColumn.ColumnName)
			End Set
		End Property
		''' <summary>
		''' GetFieldDec receives False here, so the parameterless getter equals N5_RendCat(False).
		''' </summary>
		Public Property N5_RendCat() As Decimal
			Get
				Return MyBase.GetFieldDec(MyBase.Item(dt740_236.N5_RendCatColumn), dt740_236.N5_RendCatColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Decimal)
				MyBase.SetField(MyBase.Item(dt740_236.N5_RendCatColumn), Value, dt740_236.N5_RendCatColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property N5_RendCat(ByVal bolNegative As Boolean) As Decimal
			Get
				Return MyBase.GetFieldDec(MyBase.Item(dt740_236.N5_RendCatColumn), dt740_236.N5_RendCatColumn.ColumnName, bolNegative)
			End Get
		End Property
		''' <summary>
		''' Unlike N4_RendRiv above, N5_RendRiv has both a settable parameterless form and a flagged
		''' read-only overload.
		''' </summary>
		Public Property N5_RendRiv() As Long
			Get
				Return MyBase.GetFieldlong(MyBase.Item(dt740_236.N5_RendRivColumn), dt740_236.N5_RendRivColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				MyBase.SetField(MyBase.Item(dt740_236.N5_RendRivColumn), Value, dt740_236.N5_RendRivColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property N5_RendRiv(ByVal bolNegative As Boolean) As Long
			Get
				Return MyBase.GetFieldlong(MyBase.Item(dt740_236.N5_RendRivColumn), dt740_236.N5_RendRivColumn.ColumnName, bolNegative)
			End Get
		End Property
		''' <summary>
		''' N5_Utilizzo and N5_Giorni are Short columns. A stored value goes through SetField
		''' unchanged once it has been converted to Short.
		''' </summary>
		Public Property N5_Utilizzo() As Short
			Get
				Return MyBase.GetFieldShort(MyBase.Item(dt740_236.N5_UtilizzoColumn), dt740_236.N5_UtilizzoColumn.ColumnName)
			End Get
			Set(ByVal Value As Short)
				MyBase.SetField(MyBase.Item(dt740_236.N5_UtilizzoColumn), Value, dt740_236.N5_UtilizzoColumn.ColumnName)
			End Set
		End Property
		Public Property N5_Giorni() As Short
			Get
				Return MyBase.GetFieldShort(MyBase.Item(dt740_236.N5_GiorniColumn), dt740_236.N5_GiorniColumn.ColumnName)
			End Get
			Set(ByVal Value As Short)
				MyBase.SetField(MyBase.Item(dt740_236.N5_GiorniColumn), Value, dt740_236.N5_GiorniColumn.ColumnName)
			End Set
		End Property
		''' <summary>
		''' Same pattern as N4_QuotaPos, but it reads and writes N5_QuotaPosColumn.
		''' </summary>
		Public Property N5_QuotaPos() As Decimal
			Get
				Return MyBase.GetFieldDec(MyBase.Item(dt740_236.N5_QuotaPosColumn), dt740_236.N5_QuotaPosColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Decimal)
				MyBase.SetField(MyBase.Item(dt740_236.N5_QuotaPosColumn), Value, dt740_236.N5_QuotaPosColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property N5_QuotaPos(ByVal bolNegative As Boolean) As Decimal
			Get
				Return MyBase.GetFieldDec(MyBase.Item(dt740_236.N5_QuotaPosColumn), dt740_236.N5_QuotaPosColumn.ColumnName, bolNegative)
			End Get
		End Property
		''' <summary>
		''' Short column with no flag, like N4_CalcRid.
		''' </summary>
		Public Property N5_CalcRid() As Short
			Get
				Return MyBase.GetFieldShort(MyBase.Item(dt740_236.N5_CalcRidColumn), dt740_236.N5_CalcRidColumn.ColumnName)
			End Get
			Set(ByVal Value As Short)
				MyBase.SetField(MyBase.Item(dt740_236.N5_CalcRidColumn), Value, dt740_236.N5_CalcRidColumn.ColumnName)
			End Set
		End Property
		''' <summary>
		''' Paired accessors: the parameterless getter passes False, and the overload below passes
		''' bolNegative through.
		''' </summary>
		Public Property N5_Canone() As Decimal
			Get
				Return MyBase.GetFieldDec(MyBase.Item(dt740_236.N5_CanoneColumn), dt740_236.N5_CanoneColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Decimal)
				MyBase.SetField(MyBase.Item(dt740_236.N5_CanoneColumn), Value, dt740_236.N5_CanoneColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property N5_Canone(ByVal bolNegative As Boolean) As Decimal
			Get
				Return MyBase.GetFieldDec(MyBase.Item(dt740_236.N5_CanoneColumn), dt740_236.N5_CanoneColumn.ColumnName, bolNegative)
			End Get
		End Property
		''' <summary>
		''' Long column. Only this form can store a value, because the overload below is read-only.
		''' </summary>
		Public Property N5_RedEff() As Long
			Get
				Return MyBase.GetFieldlong(MyBase.Item(dt740_236.N5_RedEffColumn), dt740_236.N5_RedEffColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				MyBase.SetField(MyBase.Item(dt740_236.N5_RedEffColumn), Value, dt740_236.N5_RedEffColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property N5_RedEff(ByVal bolNegative As Boolean) As Long
			Get
				Return MyBase.GetFieldlong(MyBase.Item(dt740_236.N5_RedEffColumn), dt740_236.N5_RedEffColumn.ColumnName, bolNegative)
			End Get
		End Property
		''' <summary>
		''' N5_CasiPar and N5_EseImu mirror their N4_ counterparts, using the N5_ column objects.
		''' </summary>
		Public Property N5_CasiPar() As Short
			Get
				Return MyBase.GetFieldShort(MyBase.Item(dt740_236.N5_CasiParColumn), dt740_236.N5_CasiParColumn.ColumnName)
			End Get
			Set(ByVal Value As Short)
				MyBase.SetField(MyBase.Item(dt740_236.N5_CasiParColumn), Value, dt740_236.N5_CasiParColumn.ColumnName)
			End Set
		End Property
		Public Property N5_EseImu() As Short
			Get
				Return MyBase.GetFieldShort(MyBase.Item(dt740_236.N5_EseImuColumn), dt740_236.N5_EseImuColumn.ColumnName)
			End Get
			Set(ByVal Value As Short)
				MyBase.SetField(MyBase.Item(dt740_236.N5_EseImuColumn), Value, dt740_236.N5_EseImuColumn.ColumnName)
			End Set
		End Property
		''' <summary>
		''' The String value goes to SetField as given. In the N5_ block there is no companion
		''' column like N4_OpzCedoSecca.
		''' </summary>
		Public Property N5_CedoSecca() As String
			Get
				Return MyBase.GetFieldString(MyBase.Item(dt740_236.N5_CedoSeccaColumn), dt740_236.N5_CedoSeccaColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				MyBase.SetField(MyBase.Item(dt740_236.N5_CedoSeccaColumn), Value, dt740_236.N5_CedoSeccaColumn.ColumnName)
			End Set
		End Property
		''' <summary>
		''' Last Short column of the N5_ block. It is read and written through the same base helpers
		''' as every other Short column here.
		''' </summary>
		Public Property N5_AltriDati() As Short
			Get
				Return MyBase.GetFieldShort(MyBase.Item(dt740_236.N5_AltriDatiColumn), dt740_236.N5_AltriDatiColumn.ColumnName)
			End Get
			Set(ByVal Value As Short)
				MyBase.SetField(MyBase.Item(dt740_236.N5_AltriDatiColumn), Value, dt740_236.N5_AltriDatiColumn.ColumnName)
			End Set
		End Property
	End Class

End Class
