' Gives the _740_110Row row class of the ds740_110 dataset typed access to its columns, one
' property per column, with each column object looked up through dt740_110. Every read goes
' through MyBase.GetFieldDec for Decimal columns or MyBase.GetFieldlong for Long columns. Every
' write goes through MyBase.SetField. Each call passes the cell taken from MyBase.Item together
' with the column's ColumnName. Most columns come as a pair of overloads: a parameterless
' read/write property that gives the base helper False, and a read-only overload that passes the
' caller's bolNegative flag through unchanged.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class ds740_110
  Inherits DataSetBase
  

    Partial Public Class _740_110Row
		Inherits DataRowBase
		

		''' <summary>
		''' Read-only access to D6C. The caller's bolNegative flag goes to GetFieldDec untouched, so
		''' any effect it has on the returned Decimal is decided in the base class, not here.
		''' </summary>
		Public ReadOnly Property D6C(ByVal bolNegative As Boolean) As Decimal
			Get
				' The cell is fetched with MyBase.Item before the helper runs, so whatever the
				' cell holds, empty values included, reaches GetFieldDec unchanged along with the
				' column name, and any conversion happens there.
				Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_110.D6CColumn), Me.dt740_110.D6CColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		''' <summary>
		''' Parameterless read/write form of D6_Agr. Its getter is the bolNegative = False case of
		''' the overload below: row.D6_Agr and row.D6_Agr(False) build the exact same GetFieldDec
		''' call, so the two must be kept in step if either is edited.
		''' </summary>
		Public Property D6_Agr() As Decimal
			Get
				Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_110.D6_AgrColumn), Me.dt740_110.D6_AgrColumn.ColumnName, False)
			End Get
			
			Set(ByVal value As Decimal)
				' Writes go through SetField with the value and the column name rather than
				' assigning the cell directly, so whatever SetField applies holds for every write.
				' This setter touches only the D6_Agr column.
				MyBase.SetField(MyBase.Item(Me.dt740_110.D6_AgrColumn), value, Me.dt740_110.D6_AgrColumn.ColumnName)
			End Set
		End Property
		
		''' <summary>
		''' VB tells the two D6_Agr properties apart by argument count. This one has no setter, so
		''' an assignment such as row.D6_Agr(True) = x does not compile, and callers must use the
		''' parameterless form to write.
		''' </summary>
		Public ReadOnly Property D6_Agr(ByVal bolNegative As Boolean) As Decimal
			Get
				Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_110.D6_AgrColumn), Me.dt740_110.D6_AgrColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		''' <summary>
		''' Same pattern as D6_Agr, against D6_NorColumn. When copying a block like this, the column
		''' reference must be changed in all three accessor calls, or the getter and setter would
		''' address different cells.
		''' </summary>
		Public Property D6_Nor() As Decimal
			Get
				Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_110.D6_NorColumn), Me.dt740_110.D6_NorColumn.ColumnName, False)
			End Get
			
			Set(ByVal value As Decimal)
				MyBase.SetField(MyBase.Item(Me.dt740_110.D6_NorColumn), value, Me.dt740_110.D6_NorColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property D6_Nor(ByVal bolNegative As Boolean) As Decimal
			Get
				Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_110.D6_NorColumn), Me.dt740_110.D6_NorColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		''' <summary>
		''' TotD_D is read from and written to its own cell only. Nothing in these accessors
		''' computes it from other columns, so it holds just what was last stored there.
		''' </summary>
		Public Property TotD_D() As Decimal
			Get
				Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_110.TotD_DColumn), Me.dt740_110.TotD_DColumn.ColumnName, False)
			End Get
			
			Set(ByVal value As Decimal)
				MyBase.SetField(MyBase.Item(Me.dt740_110.TotD_DColumn), value, Me.dt740_110.TotD_DColumn.ColumnName)
			End Set
		End Property
		
		''' <summary>
		''' Passes bolNegative through as given. With False it returns exactly what the
		''' parameterless TotD_D getter returns.
		''' </summary>
		Public ReadOnly Property TotD_D(ByVal bolNegative As Boolean) As Decimal
			Get
				Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_110.TotD_DColumn), Me.dt740_110.TotD_DColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		''' <summary>
		''' TotD_C has the same shape as TotD_D but uses its own column. The two cells are
		''' independent, and neither setter writes to the other.
		''' </summary>
		Public Property TotD_C() As Decimal
			Get
				Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_110.TotD_CColumn), Me.dt740_110.TotD_CColumn.ColumnName, False)
			End Get
			
			Set(ByVal value As Decimal)
				MyBase.SetField(MyBase.Item(Me.dt740_110.TotD_CColumn), value, Me.dt740_110.TotD_CColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property TotD_C(ByVal bolNegative As Boolean) As Decimal
			Get
				Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_110.TotD_CColumn), Me.dt740_110.TotD_CColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		''' <summary>
		''' TotDNor is the last Decimal column in this part and follows the same getter, setter and
		''' overload pattern.
		''' </summary>
		Public Property TotDNor() As Decimal
			Get
				Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_110.TotDNorColumn), Me.dt740_110.TotDNorColumn.ColumnName, False)
			End Get
			
			Set(ByVal value As Decimal)
				MyBase.SetField(MyBase.Item(Me.dt740_110.TotDNorColumn), value, Me.dt740_110.TotDNorColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property TotDNor(ByVal bolNegative As Boolean) As Decimal
			Get
				Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_110.TotDNorColumn), Me.dt740_110.TotDNorColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		''' <summary>
		''' From here on, the columns are Long and are read through GetFieldlong instead of
		''' GetFieldDec. To change a column's type, change the helper, the property type and the
		''' setter's value type together. Option Strict Off lets a mismatch compile, which would
		''' turn it into an implicit conversion at run time that can overflow or round.
		''' </summary>
		Public Property NumCapi1() As Long
			Get
				' The third argument is the literal False, the same value the read-only overload
				' receives when called as NumCapi1(False).
				Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_110.NumCapi1Column), Me.dt740_110.NumCapi1Column.ColumnName, False)
			End Get
			
			Set(ByVal value As Long)
				' Only NumCapi1Column is written here. The paired NumCapiN1 column keeps its
				' value.
				MyBase.SetField(MyBase.Item(Me.dt740_110.NumCapi1Column), value, Me.dt740_110.NumCapi1Column.ColumnName)
			End Set
		End Property
		
		''' <summary>
		''' Gives callers control of the flag for NumCapi1; the cell and column name passed are
		''' identical to those in the getter above.
		''' </summary>
		Public ReadOnly Property NumCapi1(ByVal bolNegative As Boolean) As Long
			Get
				Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_110.NumCapi1Column), Me.dt740_110.NumCapi1Column.ColumnName, bolNegative)
			End Get
		End Property
		
		''' <summary>
		''' Each numbered NumCapi column is followed by an N column with the same number, in the
		''' sequence 1, 2, 25, 3, 26, 4, 27, 5, 28. NumCapiN1 is the first of these partners.
		''' </summary>
		Public Property NumCapiN1() As Long
			Get
				Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_110.NumCapiN1Column), Me.dt740_110.NumCapiN1Column.ColumnName, False)
			End Get
			
			Set(ByVal value As Long)
				MyBase.SetField(MyBase.Item(Me.dt740_110.NumCapiN1Column), value, Me.dt740_110.NumCapiN1Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property NumCapiN1(ByVal bolNegative As Boolean) As Long
			Get
				Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_110.NumCapiN1Column), Me.dt740_110.NumCapiN1Column.ColumnName, bolNegative)
			End Get
		End Property
		
		''' <summary>
		''' NumCapi2 repeats the Long pattern against its own column. Its getter is equivalent to
		''' NumCapi2(False).
		''' </summary>
		Public Property NumCapi2() As Long
			Get
				Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_110.NumCapi2Column), Me.dt740_110.NumCapi2Column.ColumnName, False)
			End Get
			
			Set(ByVal value As Long)
				MyBase.SetField(MyBase.Item(Me.dt740_110.NumCapi2Column), value, Me.dt740_110.NumCapi2Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property NumCapi2(ByVal bolNegative As Boolean) As Long
			Get
				Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_110.NumCapi2Column), Me.dt740_110.NumCapi2Column.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property NumCapiN2() As Long
			Get
				Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_110.NumCapiN2Column), Me.dt740_110.NumCapiN2Column.ColumnName, False)
			End Get
			
			Set(ByVal value As Long)
				MyBase.SetField(MyBase.Item(Me.dt740_110.NumCapiN2Column), value, Me.dt740_110.NumCapiN2Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property NumCapiN2(ByVal bolNegative As Boolean) As Long
			Get
				Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_110.NumCapiN2Column), Me.dt740_110.NumCapiN2Column.ColumnName, bolNegative)
			End Get
		End Property
		
		''' <summary>
		''' NumCapi25 comes between NumCapiN2 and NumCapi3 in the layout. Where it sits in the file
		''' has no effect on behaviour, since each property addresses its column by object, not by
		''' position.
		''' </summary>
		Public Property NumCapi25() As Long
			Get
				Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_110.NumCapi25Column), Me.dt740_110.NumCapi25Column.ColumnName, False)
			End Get
			
			Set(ByVal value As Long)
				MyBase.SetField(MyBase.Item(Me.dt740_110.NumCapi25Column), value, Me.dt740_110.NumCapi25Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property NumCapi25(ByVal bolNegative As Boolean) As Long
			Get
				Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_110.NumCapi25Column), Me.dt740_110.NumCapi25Column.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property NumCapiN25() As Long
			Get
				Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_110.NumCapiN25Column), Me.dt740_110.NumCapiN25Column.ColumnName, False)
			End Get
			
			Set(ByVal value As Long)
				MyBase.SetField(MyBase.Item(Me.dt740_110.NumCapiN25Column), value, Me.dt740_110.NumCapiN25Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property NumCapiN25(ByVal bolNegative As Boolean) As Long
			Get
				Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_110.NumCapiN25Column), Me.dt740_110.NumCapiN25Column.ColumnName, bolNegative)
			End Get
		End Property
		
		''' <summary>
		''' NumCapi3 and NumCapiN3 are separate cells. Setting one never changes the other through
		''' these accessors.
		''' </summary>
		Public Property NumCapi3() As Long
			Get
				Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_110.NumCapi3Column), Me.dt740_110.NumCapi3Column.ColumnName, False)
			End Get
			
			Set(ByVal value As Long)
				MyBase.SetField(MyBase.Item(Me.dt740_110.NumCapi3Column), value, Me.dt740_110.NumCapi3Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property NumCapi3(ByVal bolNegative As Boolean) As Long
			Get
				Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_110.NumCapi3Column), Me.dt740_110.NumCapi3Column.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property NumCapiN3() As Long
			Get
				Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_110.NumCapiN3Column), Me.dt740_110.NumCapiN3Column.ColumnName, False)
			End Get
			
			Set(ByVal value As Long)
				MyBase.SetField(MyBase.Item(Me.dt740_110.NumCapiN3Column), value, Me.dt740_110.NumCapiN3Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property NumCapiN3(ByVal bolNegative As Boolean) As Long
			Get
				Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_110.NumCapiN3Column), Me.dt740_110.NumCapiN3Column.ColumnName, bolNegative)
			End Get
		End Property
		
		''' <summary>
		''' NumCapi26 uses the same Long read and write path through GetFieldlong and SetField.
		''' </summary>
		Public Property NumCapi26() As Long
			Get
				Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_110.NumCapi26Column), Me.dt740_110.NumCapi26Column.ColumnName, False)
			End Get
			
			Set(ByVal value As Long)
				MyBase.SetField(MyBase.Item(Me.dt740_110.NumCapi26Column), value, Me.dt740_110.NumCapi26Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property NumCapi26(ByVal bolNegative As Boolean) As Long
			Get
				Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_110.NumCapi26Column), Me.dt740_110.NumCapi26Column.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property NumCapiN26() As Long
			Get
				Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_110.NumCapiN26Column), Me.dt740_110.NumCapiN26Column.ColumnName, False)
			End Get
			
			Set(ByVal value As Long)
				MyBase.SetField(MyBase.Item(Me.dt740_110.NumCapiN26Column), value, Me.dt740_110.NumCapiN26Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property NumCapiN26(ByVal bolNegative As Boolean) As Long
			Get
				Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_110.NumCapiN26Column), Me.dt740_110.NumCapiN26Column.ColumnName, bolNegative)
			End Get
		End Property
		
		''' <summary>
		''' NumCapi4 reads its cell through GetFieldlong with False unless called through the
		''' flagged overload.
		''' </summary>
		Public Property NumCapi4() As Long
			Get
				Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_110.NumCapi4Column), Me.dt740_110.NumCapi4Column.ColumnName, False)
			End Get
			
			Set(ByVal value As Long)
				MyBase.SetField(MyBase.Item(Me.dt740_110.NumCapi4Column), value, Me.dt740_110.NumCapi4Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property NumCapi4(ByVal bolNegative As Boolean) As Long
			Get
				Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_110.NumCapi4Column), Me.dt740_110.NumCapi4Column.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property NumCapiN4() As Long
			Get
				Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_110.NumCapiN4Column), Me.dt740_110.NumCapiN4Column.ColumnName, False)
			End Get
			
			Set(ByVal value As Long)
				MyBase.SetField(MyBase.Item(Me.dt740_110.NumCapiN4Column), value, Me.dt740_110.NumCapiN4Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property NumCapiN4(ByVal bolNegative As Boolean) As Long
			Get
				Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_110.NumCapiN4Column), Me.dt740_110.NumCapiN4Column.ColumnName, bolNegative)
			End Get
		End Property
		
		''' <summary>
		''' NumCapi27 follows the same pair layout. Its N partner, NumCapiN27, comes right after it.
		''' </summary>
		Public Property NumCapi27() As Long
			Get
				Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_110.NumCapi27Column), Me.dt740_110.NumCapi27Column.ColumnName, False)
			End Get
			
			Set(ByVal value As Long)
				MyBase.SetField(MyBase.Item(Me.dt740_110.NumCapi27Column), value, Me.dt740_110.NumCapi27Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property NumCapi27(ByVal bolNegative As Boolean) As Long
			Get
				Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_110.NumCapi27Column), Me.dt740_110.NumCapi27Column.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property NumCapiN27() As Long
			Get
				Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_110.NumCapiN27Column), Me.dt740_110.NumCapiN27Column.ColumnName, False)
			End Get
			
			Set(ByVal value As Long)
				MyBase.SetField(MyBase.Item(Me.dt740_110.NumCapiN27Column), value, Me.dt740_110.NumCapiN27Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property NumCapiN27(ByVal bolNegative As Boolean) As Long
			Get
				Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_110.NumCapiN27Column), Me.dt740_110.NumCapiN27Column.ColumnName, bolNegative)
			End Get
		End Property
		
		''' <summary>
		''' NumCapi5 uses the standard pattern: a parameterless read/write form, then a read-only
		''' form that passes bolNegative through.
		''' </summary>
		Public Property NumCapi5() As Long
			Get
				Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_110.NumCapi5Column), Me.dt740_110.NumCapi5Column.ColumnName, False)
			End Get
			
			Set(ByVal value As Long)
				MyBase.SetField(MyBase.Item(Me.dt740_110.NumCapi5Column), value, Me.dt740_110.NumCapi5Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property NumCapi5(ByVal bolNegative As Boolean) As Long
			Get
				Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_110.NumCapi5Column), Me.dt740_110.NumCapi5Column.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property NumCapiN5() As Long
			Get
				Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_110.NumCapiN5Column), Me.dt740_110.NumCapiN5Column.ColumnName, False)
			End Get
			
			Set(ByVal value As Long)
				MyBase.SetField(MyBase.Item(Me.dt740_110.NumCapiN5Column), value, Me.dt740_110.NumCapiN5Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property NumCapiN5(ByVal bolNegative As Boolean) As Long
			Get
				Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_110.NumCapiN5Column), Me.dt740_110.NumCapiN5Column.ColumnName, bolNegative)
			End Get
		End Property
		
		''' <summary>
		''' NumCapi28 is the last numbered column that has both the read/write form and the flagged
		''' read-only overload.
		''' </summary>
		Public Property NumCapi28() As Long
			Get
				Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_110.NumCapi28Column), Me.dt740_110.NumCapi28Column.ColumnName, False)
			End Get
			
			Set(ByVal value As Long)
				MyBase.SetField(MyBase.Item(Me.dt740_110.NumCapi28Column), value, Me.dt740_110.NumCapi28Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property NumCapi28(ByVal bolNegative As Boolean) As Long
			Get
				Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_110.NumCapi28Column), Me.dt740_110.NumCapi28Column.ColumnName, bolNegative)
			End Get
		End Property
		
		''' <summary>
		''' NumCapiN28 is the last column here. Unlike the other columns in this part, it has only
		''' the parameterless read/write form, so reading it always calls GetFieldlong with False.
		''' </summary>
		Public Property NumCapiN28() As Long
			Get
				Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_110.NumCapiN28Column), Me.dt740_110.NumCapiN28Column.ColumnName, False)
			End Get
			
			Set(ByVal value As Long)
				' Setting it writes only NumCapiN28Column through SetField, the same way the other
				' setters write their own columns.
				MyBase.SetField(MyBase.Item(Me.dt740_110.NumCapiN28Column), value, Me.dt740_110.NumCapiN28Column.ColumnName)
			End Set
		End Property
		
	End Class
	
	
End Class
