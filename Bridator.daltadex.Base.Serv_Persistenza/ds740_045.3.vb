' Typed accessors over the rows of the ds740_045 data set. The nested row class exposes twenty-two
' columns of dt740_045 as named properties, twenty typed Long and two typed Decimal, so callers do
' not index columns by name. Every read goes through GetFieldlong or GetFieldDec and every write
' goes through SetField, each called unqualified on the row with the column object as the key.
' Each field appears twice: once as a read/write property with no arguments, and once as a
' read-only overload that takes bolNegative and passes it unchanged as the second argument of the
' same getter.
Option Strict Off
Option Explicit On

Imports System

Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class ds740_045
	Inherits DataSetBase


#Region " Classi Row "

	Partial Public Class _740_045Row
		Inherits DataRowBase

		'------------------------------------------------------
		Public Property RedImpSostCPB() As Long
			Get
				' The column is chosen by the column object from dt740_045, not by a name string,
				' so renaming this property does not change which column it reads.
				Return GetFieldlong(dt740_045.RedImpSostCPBColumn)
			End Get

			Set(ByVal _value As Long)
				' SetField takes the value first and the column second, the reverse of the
				' getter's argument order. Every setter below keeps this order, and new columns
				' should too.
				SetField(_value, dt740_045.RedImpSostCPBColumn)
			End Set
		End Property
		''' <summary>
		''' VB allows properties with the same name that differ only by their parameters, so
		''' RedImpSostCPB and RedImpSostCPB(flag) both exist. This form is read-only and has no
		''' setter.
		''' </summary>
		Public ReadOnly Property RedImpSostCPB(ByVal bolNegative As Boolean) As Long
			Get
				' The flag is forwarded as is. This getter adds no logic of its own, so its result
				' depends only on how GetFieldlong treats the second argument.
				Return GetFieldlong(dt740_045.RedImpSostCPBColumn, bolNegative)
			End Get
		End Property

		'------------------------------------------------------
		Public Property ImpSostCPB() As Long
			Get
				' Same Long read pattern, bound to ImpSostCPBColumn. Every property in this class
				' uses a different column, so no two accessors read or write the same column.
				Return GetFieldlong(dt740_045.ImpSostCPBColumn)
			End Get

			Set(ByVal _value As Long)
				SetField(_value, dt740_045.ImpSostCPBColumn)
			End Set
		End Property
		Public ReadOnly Property ImpSostCPB(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(dt740_045.ImpSostCPBColumn, bolNegative)
			End Get
		End Property

		'------------------------------------------------------
		Public Property RedEffettCPB() As Long
			Get
				Return GetFieldlong(dt740_045.RedEffettCPBColumn)
			End Get

			Set(ByVal _value As Long)
				SetField(_value, dt740_045.RedEffettCPBColumn)
			End Set
		End Property
		Public ReadOnly Property RedEffettCPB(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(dt740_045.RedEffettCPBColumn, bolNegative)
			End Get
		End Property

		'------------------------------------------------------
		Public Property SogliaCPB() As Long
			Get
				Return GetFieldlong(dt740_045.SogliaCPBColumn)
			End Get

			Set(ByVal _value As Long)
				SetField(_value, dt740_045.SogliaCPBColumn)
			End Set
		End Property
		Public ReadOnly Property SogliaCPB(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(dt740_045.SogliaCPBColumn, bolNegative)
			End Get
		End Property

		'------------------------------------------------------
		Public Property MaggAccCPB() As Decimal
			Get
				' MaggAccCPB and PercTit are the only Decimal fields. They are read with
				' GetFieldDec to match the Decimal property type, while the other twenty go
				' through GetFieldlong.
				Return GetFieldDec(dt740_045.MaggAccCPBColumn)
			End Get

			Set(ByVal _value As Decimal)
				' SetField receives a Decimal here and a Long in the other setters. Because Option
				' Strict Off lets implicit narrowing conversions compile, assigning a value of the
				' wrong numeric type to a property is not flagged at build time.
				SetField(_value, dt740_045.MaggAccCPBColumn)
			End Set
		End Property
		Public ReadOnly Property MaggAccCPB(ByVal bolNegative As Boolean) As Decimal
			Get
				' This is the Decimal counterpart of the flagged Long overloads. It hands
				' bolNegative to GetFieldDec in the same position.
				Return GetFieldDec(dt740_045.MaggAccCPBColumn, bolNegative)
			End Get
		End Property

		'------------------------------------------------------
		Public Property RedEffettCPB_Ires() As Long
			Get
				' The _Ires properties each have a column of their own, separate from the
				' unsuffixed property with the same stem. This one reads and writes only
				' RedEffettCPB_IresColumn and never touches RedEffettCPBColumn.
				Return GetFieldlong(dt740_045.RedEffettCPB_IresColumn)
			End Get

			Set(ByVal _value As Long)
				SetField(_value, dt740_045.RedEffettCPB_IresColumn)
			End Set
		End Property
		Public ReadOnly Property RedEffettCPB_Ires(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(dt740_045.RedEffettCPB_IresColumn, bolNegative)
			End Get
		End Property

		'------------------------------------------------------
		Public Property RedImp_Ires() As Long
			Get
				Return GetFieldlong(dt740_045.RedImp_IresColumn)
			End Get

			Set(ByVal _value As Long)
				SetField(_value, dt740_045.RedImp_IresColumn)
			End Set
		End Property
		Public ReadOnly Property RedImp_Ires(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(dt740_045.RedImp_IresColumn, bolNegative)
			End Get
		End Property

		'------------------------------------------------------
		Public Property RedMin() As Long
			Get
				Return GetFieldlong(dt740_045.RedMinColumn)
			End Get

			Set(ByVal _value As Long)
				SetField(_value, dt740_045.RedMinColumn)
			End Set
		End Property
		Public ReadOnly Property RedMin(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(dt740_045.RedMinColumn, bolNegative)
			End Get
		End Property

		'------------------------------------------------------
		Public Property RedMin_Ires() As Long
			Get
				Return GetFieldlong(dt740_045.RedMin_IresColumn)
			End Get

			Set(ByVal _value As Long)
				SetField(_value, dt740_045.RedMin_IresColumn)
			End Set
		End Property
		Public ReadOnly Property RedMin_Ires(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(dt740_045.RedMin_IresColumn, bolNegative)
			End Get
		End Property

		'------------------------------------------------------
		Public Property PercTit() As Decimal
			Get
				' PercTit is Decimal, so copying it into a Long variable rounds it silently under
				' Option Strict Off. For example, a stored 12.5 becomes 12, because VB conversion
				' to Long rounds halves to the even number.
				Return GetFieldDec(dt740_045.PercTitColumn)
			End Get

			Set(ByVal _value As Decimal)
				SetField(_value, dt740_045.PercTitColumn)
			End Set
		End Property
		Public ReadOnly Property PercTit(ByVal bolNegative As Boolean) As Decimal
			Get
				Return GetFieldDec(dt740_045.PercTitColumn, bolNegative)
			End Get
		End Property

		'------------------------------------------------------
		Public Property TotQuoImp() As Long
			Get
				' The accessors do not compute totals. Each Tot property returns only what is
				' stored in its own column, so keeping these values consistent with the fields
				' they summarise is up to whoever sets them.
				Return GetFieldlong(dt740_045.TotQuoImpColumn)
			End Get

			Set(ByVal _value As Long)
				SetField(_value, dt740_045.TotQuoImpColumn)
			End Set
		End Property
		Public ReadOnly Property TotQuoImp(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(dt740_045.TotQuoImpColumn, bolNegative)
			End Get
		End Property

		'------------------------------------------------------
		Public Property TotReddEseZFU() As Long
			Get
				Return GetFieldlong(dt740_045.TotReddEseZFUColumn)
			End Get

			Set(ByVal _value As Long)
				SetField(_value, dt740_045.TotReddEseZFUColumn)
			End Set
		End Property
		Public ReadOnly Property TotReddEseZFU(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(dt740_045.TotReddEseZFUColumn, bolNegative)
			End Get
		End Property

		'------------------------------------------------------
		Public Property TotQuoRit() As Long
			Get
				Return GetFieldlong(dt740_045.TotQuoRitColumn)
			End Get

			Set(ByVal _value As Long)
				SetField(_value, dt740_045.TotQuoRitColumn)
			End Set
		End Property
		Public ReadOnly Property TotQuoRit(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(dt740_045.TotQuoRitColumn, bolNegative)
			End Get
		End Property

		'------------------------------------------------------
		Public Property TotQuoCre() As Long
			Get
				Return GetFieldlong(dt740_045.TotQuoCreColumn)
			End Get

			Set(ByVal _value As Long)
				SetField(_value, dt740_045.TotQuoCreColumn)
			End Set
		End Property
		Public ReadOnly Property TotQuoCre(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(dt740_045.TotQuoCreColumn, bolNegative)
			End Get
		End Property

		'------------------------------------------------------
		Public Property UtiCreLim() As Long
			Get
				' Like every Long field here, the value passes straight through GetFieldlong and
				' SetField. The property itself neither clamps nor validates zero, negative or
				' large values.
				Return GetFieldlong(dt740_045.UtiCreLimColumn)
			End Get

			Set(ByVal _value As Long)
				SetField(_value, dt740_045.UtiCreLimColumn)
			End Set
		End Property
		Public ReadOnly Property UtiCreLim(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(dt740_045.UtiCreLimColumn, bolNegative)
			End Get
		End Property

		'------------------------------------------------------
		Public Property TotEccImp() As Long
			Get
				Return GetFieldlong(dt740_045.TotEccImpColumn)
			End Get

			Set(ByVal _value As Long)
				SetField(_value, dt740_045.TotEccImpColumn)
			End Set
		End Property
		Public ReadOnly Property TotEccImp(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(dt740_045.TotEccImpColumn, bolNegative)
			End Get
		End Property

		'------------------------------------------------------
		Public Property TotAccVers() As Long
			Get
				Return GetFieldlong(dt740_045.TotAccVersColumn)
			End Get

			Set(ByVal _value As Long)
				SetField(_value, dt740_045.TotAccVersColumn)
			End Set
		End Property
		Public ReadOnly Property TotAccVers(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(dt740_045.TotAccVersColumn, bolNegative)
			End Get
		End Property

		'------------------------------------------------------
		Public Property TotQuoImp_Ires() As Long
			Get
				' Pairs with TotQuoImp but stores its value in TotQuoImp_IresColumn, so writing
				' one leaves the other unchanged.
				Return GetFieldlong(dt740_045.TotQuoImp_IresColumn)
			End Get

			Set(ByVal _value As Long)
				SetField(_value, dt740_045.TotQuoImp_IresColumn)
			End Set
		End Property
		Public ReadOnly Property TotQuoImp_Ires(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(dt740_045.TotQuoImp_IresColumn, bolNegative)
			End Get
		End Property

		'------------------------------------------------------
		Public Property TotQuoMin() As Long
			Get
				Return GetFieldlong(dt740_045.TotQuoMinColumn)
			End Get

			Set(ByVal _value As Long)
				SetField(_value, dt740_045.TotQuoMinColumn)
			End Set
		End Property
		Public ReadOnly Property TotQuoMin(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(dt740_045.TotQuoMinColumn, bolNegative)
			End Get
		End Property

		'------------------------------------------------------
		Public Property TotQuoMin_Ires() As Long
			Get
				' Pairs with TotQuoMin in the same way, each backed by its own column.
				Return GetFieldlong(dt740_045.TotQuoMin_IresColumn)
			End Get

			Set(ByVal _value As Long)
				SetField(_value, dt740_045.TotQuoMin_IresColumn)
			End Set
		End Property
		Public ReadOnly Property TotQuoMin_Ires(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(dt740_045.TotQuoMin_IresColumn, bolNegative)
			End Get
		End Property

		'------------------------------------------------------
		Public Property TotDiCuiNoUti() As Long
			Get
				Return GetFieldlong(dt740_045.TotDiCuiNoUtiColumn)
			End Get

			Set(ByVal _value As Long)
				SetField(_value, dt740_045.TotDiCuiNoUtiColumn)
			End Set
		End Property
		Public ReadOnly Property TotDiCuiNoUti(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(dt740_045.TotDiCuiNoUtiColumn, bolNegative)
			End Get
		End Property

		'------------------------------------------------------
		Public Property TotACE() As Long
			Get
				' TotACE is the last accessor of the row. A new column should get both a
				' read/write property and a bolNegative read-only overload, matching every field
				' above.
				Return GetFieldlong(dt740_045.TotACEColumn)
			End Get

			Set(ByVal _value As Long)
				SetField(_value, dt740_045.TotACEColumn)
			End Set
		End Property
		Public ReadOnly Property TotACE(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(dt740_045.TotACEColumn, bolNegative)
			End Get
		End Property


	End Class

#End Region


End Class
