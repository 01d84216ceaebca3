Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_138 
	Inherits DataSetBase

#Region "Nested Row class"

	Partial Public Class _740_138Row
		Inherits DataRowBase
		
#Region " Public Properties "

#Region " Property SpesaOnereOld_4 "

''' <summary>
''' This Boolean overload is read-only, so the flag can only shape the value GetFieldlong hands back
''' and never alters what is stored in the row. Passing False gives the same result the
''' parameterless getters of the other amounts produce.
''' </summary>
Public ReadOnly Property [SpesaOnereOld_4](ByVal bolNegative as Boolean) As Long
	Get
		' The cell is fetched through the row's default indexer with the column object, and the
		' column name travels as a separate string argument. Both come from the same dt740_138
		' member, so they always describe one column. The Int64 column allows nulls, so the cell
		' can be DBNull when the amount was never set, and GetFieldlong decides what Long that
		' becomes.
		Return Me.GetFieldlong(Me(dt740_138.SpesaOnereOld_4Column), dt740_138.SpesaOnereOld_4Column.ColumnName, bolNegative)
	End Get
End Property 

#End Region


#Region " Property SpesaOnereCorr_4 "

''' <summary>
''' The plain getter reads exactly as the Boolean overload does when given False. Code that needs
''' the sign handling must call the overload; using the plain form silently gets the False
''' behaviour.
''' </summary>
Public Property [SpesaOnereCorr_4]() As Long
	Get
		' The backing Int64 column and this Long property have the same 64-bit range, so no value
		' stored in the row is out of range for the result.
		Return Me.GetFieldlong(Me(dt740_138.SpesaOnereCorr_4Column), dt740_138.SpesaOnereCorr_4Column.ColumnName, False)
	End Get
	Set(ByVal Value As Long)
		' Amounts are typed as Long, so this layer holds them as whole numbers with no fractional
		' part. A Decimal or Double must be converted before it is assigned.
		Me.SetField(Me(dt740_138.SpesaOnereCorr_4Column), Value, dt740_138.SpesaOnereCorr_4Column.ColumnName)
	End Set
End Property 

''' <summary>
''' The two properties are overloads that differ only by their parameter list. The Boolean one has
''' no setter, so every write goes through the parameterless property.
''' </summary>
Public ReadOnly Property [SpesaOnereCorr_4](ByVal bolNegative as Boolean) As Long
	Get
		' The flag is forwarded untouched, so True and False differ only through what GetFieldlong
		' does with it; the row data read is the same either way.
		Return Me.GetFieldlong(Me(dt740_138.SpesaOnereCorr_4Column), dt740_138.SpesaOnereCorr_4Column.ColumnName, bolNegative)
	End Get
End Property 

#End Region


#Region " Property Righi_5 "

''' <summary>
''' Line codes are strings read through GetFieldString, which takes no sign flag. Only the amount
''' columns offer the sign-aware read.
''' </summary>
Public Property [Righi_5]() As String
	Get
		Return Me.GetFieldString(Me(dt740_138.Righi_5Column), dt740_138.Righi_5Column.ColumnName)
	End Get
	Set(ByVal Value As String)
		' The column refuses strings longer than 80 characters with an ArgumentException when they
		' reach the row, so if SetField stores Value unchanged, an 81-character description fails.
		' Shorten it before assigning.
		Me.SetField(Me(dt740_138.Righi_5Column), Value, dt740_138.Righi_5Column.ColumnName)
	End Set
End Property 

#End Region


#Region " Property SpesaOnereOld_5 "

Public Property [SpesaOnereOld_5]() As Long
	Get
		Return Me.GetFieldlong(Me(dt740_138.SpesaOnereOld_5Column), dt740_138.SpesaOnereOld_5Column.ColumnName, False)
	End Get
	Set(ByVal Value As Long)
		' Value goes to the same cell the getter reads. The first argument is the row indexer for
		' the column, and the third is that column's name.
		Me.SetField(Me(dt740_138.SpesaOnereOld_5Column), Value, dt740_138.SpesaOnereOld_5Column.ColumnName)
	End Set
End Property 

''' <summary>
''' Pass True or False as the caller needs; the argument is not checked here and goes straight
''' through to GetFieldlong.
''' </summary>
Public ReadOnly Property [SpesaOnereOld_5](ByVal bolNegative as Boolean) As Long
	Get
		Return Me.GetFieldlong(Me(dt740_138.SpesaOnereOld_5Column), dt740_138.SpesaOnereOld_5Column.ColumnName, bolNegative)
	End Get
End Property 

#End Region


#Region " Property SpesaOnereCorr_5 "

''' <summary>
''' The corrected amount is kept in its own column next to the original one. Writing one never
''' touches the other, so callers must set each of them.
''' </summary>
Public Property [SpesaOnereCorr_5]() As Long
	Get
		' The getter reads only the corrected column, so a DBNull corrected cell is never replaced
		' by the original amount of the same line.
		Return Me.GetFieldlong(Me(dt740_138.SpesaOnereCorr_5Column), dt740_138.SpesaOnereCorr_5Column.ColumnName, False)
	End Get
	Set(ByVal Value As Long)
		Me.SetField(Me(dt740_138.SpesaOnereCorr_5Column), Value, dt740_138.SpesaOnereCorr_5Column.ColumnName)
	End Set
End Property 

Public ReadOnly Property [SpesaOnereCorr_5](ByVal bolNegative as Boolean) As Long
	Get
		' Called with False, this reads exactly as the parameterless getter above; only True can
		' give a different result.
		Return Me.GetFieldlong(Me(dt740_138.SpesaOnereCorr_5Column), dt740_138.SpesaOnereCorr_5Column.ColumnName, bolNegative)
	End Get
End Property 

#End Region


#Region " Property Righi_6 "

Public Property [Righi_6]() As String
	Get
		Return Me.GetFieldString(Me(dt740_138.Righi_6Column), dt740_138.Righi_6Column.ColumnName)
	End Get
	Set(ByVal Value As String)
		Me.SetField(Me(dt740_138.Righi_6Column), Value, dt740_138.Righi_6Column.ColumnName)
	End Set
End Property 

#End Region


#Region " Property SpesaOnereOld_6 "

Public Property [SpesaOnereOld_6]() As Long
	Get
		Return Me.GetFieldlong(Me(dt740_138.SpesaOnereOld_6Column), dt740_138.SpesaOnereOld_6Column.ColumnName, False)
	End Get
	Set(ByVal Value As Long)
		Me.SetField(Me(dt740_138.SpesaOnereOld_6Column), Value, dt740_138.SpesaOnereOld_6Column.ColumnName)
	End Set
End Property 

Public ReadOnly Property [SpesaOnereOld_6](ByVal bolNegative as Boolean) As Long
	Get
		Return Me.GetFieldlong(Me(dt740_138.SpesaOnereOld_6Column), dt740_138.SpesaOnereOld_6Column.ColumnName, bolNegative)
	End Get
End Property 

#End Region


#Region " Property SpesaOnereCorr_6 "

Public Property [SpesaOnereCorr_6]() As Long
	Get
		Return Me.GetFieldlong(Me(dt740_138.SpesaOnereCorr_6Column), dt740_138.SpesaOnereCorr_6Column.ColumnName, False)
	End Get
	Set(ByVal Value As Long)
		Me.SetField(Me(dt740_138.SpesaOnereCorr_6Column), Value, dt740_138.SpesaOnereCorr_6Column.ColumnName)
	End Set
End Property 

Public ReadOnly Property [SpesaOnereCorr_6](ByVal bolNegative as Boolean) As Long
	Get
		Return Me.GetFieldlong(Me(dt740_138.SpesaOnereCorr_6Column), dt740_138.SpesaOnereCorr_6Column.ColumnName, bolNegative)
	End Get
End Property 

#End Region


#Region " Property Righi_7 "

Public Property [Righi_7]() As String
	Get
		' Position 27 among the columns InitClass adds, directly before SpesaOnereOld_7 at 28 and
		' SpesaOnereCorr_7 at 29.
		Return Me.GetFieldString(Me(dt740_138.Righi_7Column), dt740_138.Righi_7Column.ColumnName)
	End Get
	Set(ByVal Value As String)
		Me.SetField(Me(dt740_138.Righi_7Column), Value, dt740_138.Righi_7Column.ColumnName)
	End Set
End Property 

#End Region


#Region " Property SpesaOnereOld_7 "

Public Property [SpesaOnereOld_7]() As Long
	Get
		Return Me.GetFieldlong(Me(dt740_138.SpesaOnereOld_7Column), dt740_138.SpesaOnereOld_7Column.ColumnName, False)
	End Get
	Set(ByVal Value As Long)
		Me.SetField(Me(dt740_138.SpesaOnereOld_7Column), Value, dt740_138.SpesaOnereOld_7Column.ColumnName)
	End Set
End Property 

Public ReadOnly Property [SpesaOnereOld_7](ByVal bolNegative as Boolean) As Long
	Get
		' This overload and the plain property above address the same SpesaOnereOld_7 column. A
		' value written through the plain setter is what this reads back, subject to the flag.
		Return Me.GetFieldlong(Me(dt740_138.SpesaOnereOld_7Column), dt740_138.SpesaOnereOld_7Column.ColumnName, bolNegative)
	End Get
End Property 

#End Region


#Region " Property SpesaOnereCorr_7 "

Public Property [SpesaOnereCorr_7]() As Long
	Get
		Return Me.GetFieldlong(Me(dt740_138.SpesaOnereCorr_7Column), dt740_138.SpesaOnereCorr_7Column.ColumnName, False)
	End Get
	Set(ByVal Value As Long)
		Me.SetField(Me(dt740_138.SpesaOnereCorr_7Column), Value, dt740_138.SpesaOnereCorr_7Column.ColumnName)
	End Set
End Property 

Public ReadOnly Property [SpesaOnereCorr_7](ByVal bolNegative as Boolean) As Long
	Get
		Return Me.GetFieldlong(Me(dt740_138.SpesaOnereCorr_7Column), dt740_138.SpesaOnereCorr_7Column.ColumnName, bolNegative)
	End Get
End Property 

#End Region


#Region " Property Righi_8 "

Public Property [Righi_8]() As String
	Get
		Return Me.GetFieldString(Me(dt740_138.Righi_8Column), dt740_138.Righi_8Column.ColumnName)
	End Get
	Set(ByVal Value As String)
		Me.SetField(Me(dt740_138.Righi_8Column), Value, dt740_138.Righi_8Column.ColumnName)
	End Set
End Property 

#End Region


#Region " Property SpesaOnereOld_8 "

Public Property [SpesaOnereOld_8]() As Long
	Get
		Return Me.GetFieldlong(Me(dt740_138.SpesaOnereOld_8Column), dt740_138.SpesaOnereOld_8Column.ColumnName, False)
	End Get
	Set(ByVal Value As Long)
		Me.SetField(Me(dt740_138.SpesaOnereOld_8Column), Value, dt740_138.SpesaOnereOld_8Column.ColumnName)
	End Set
End Property 

Public ReadOnly Property [SpesaOnereOld_8](ByVal bolNegative as Boolean) As Long
	Get
		Return Me.GetFieldlong(Me(dt740_138.SpesaOnereOld_8Column), dt740_138.SpesaOnereOld_8Column.ColumnName, bolNegative)
	End Get
End Property 

#End Region


#Region " Property SpesaOnereCorr_8 "

Public Property [SpesaOnereCorr_8]() As Long
	Get
		Return Me.GetFieldlong(Me(dt740_138.SpesaOnereCorr_8Column), dt740_138.SpesaOnereCorr_8Column.ColumnName, False)
	End Get
	Set(ByVal Value As Long)
		Me.SetField(Me(dt740_138.SpesaOnereCorr_8Column), Value, dt740_138.SpesaOnereCorr_8Column.ColumnName)
	End Set
End Property 

Public ReadOnly Property [SpesaOnereCorr_8](ByVal bolNegative as Boolean) As Long
	Get
		Return Me.GetFieldlong(Me(dt740_138.SpesaOnereCorr_8Column), dt740_138.SpesaOnereCorr_8Column.ColumnName, bolNegative)
	End Get
End Property 

#End Region


#Region " Property Righi_9 "

Public Property [Righi_9]() As String
	Get
		Return Me.GetFieldString(Me(dt740_138.Righi_9Column), dt740_138.Righi_9Column.ColumnName)
	End Get
	Set(ByVal Value As String)
		Me.SetField(Me(dt740_138.Righi_9Column), Value, dt740_138.Righi_9Column.ColumnName)
	End Set
End Property 

#End Region


#Region " Property SpesaOnereOld_9 "

Public Property [SpesaOnereOld_9]() As Long
	Get
		Return Me.GetFieldlong(Me(dt740_138.SpesaOnereOld_9Column), dt740_138.SpesaOnereOld_9Column.ColumnName, False)
	End Get
	Set(ByVal Value As Long)
		Me.SetField(Me(dt740_138.SpesaOnereOld_9Column), Value, dt740_138.SpesaOnereOld_9Column.ColumnName)
	End Set
End Property 

Public ReadOnly Property [SpesaOnereOld_9](ByVal bolNegative as Boolean) As Long
	Get
		Return Me.GetFieldlong(Me(dt740_138.SpesaOnereOld_9Column), dt740_138.SpesaOnereOld_9Column.ColumnName, bolNegative)
	End Get
End Property 

#End Region


#Region " Property SpesaOnereCorr_9 "

Public Property [SpesaOnereCorr_9]() As Long
	Get
		Return Me.GetFieldlong(Me(dt740_138.SpesaOnereCorr_9Column), dt740_138.SpesaOnereCorr_9Column.ColumnName, False)
	End Get
	Set(ByVal Value As Long)
		Me.SetField(Me(dt740_138.SpesaOnereCorr_9Column), Value, dt740_138.SpesaOnereCorr_9Column.ColumnName)
	End Set
End Property 

Public ReadOnly Property [SpesaOnereCorr_9](ByVal bolNegative as Boolean) As Long
	Get
		Return Me.GetFieldlong(Me(dt740_138.SpesaOnereCorr_9Column), dt740_138.SpesaOnereCorr_9Column.ColumnName, bolNegative)
	End Get
End Property 

#End Region


#Region " Property Righi_10 "

Public Property [Righi_10]() As String
	Get
		Return Me.GetFieldString(Me(dt740_138.Righi_10Column), dt740_138.Righi_10Column.ColumnName)
	End Get
	Set(ByVal Value As String)
		Me.SetField(Me(dt740_138.Righi_10Column), Value, dt740_138.Righi_10Column.ColumnName)
	End Set
End Property 

#End Region


#Region " Property SpesaOnereOld_10 "

Public Property [SpesaOnereOld_10]() As Long
	Get
		Return Me.GetFieldlong(Me(dt740_138.SpesaOnereOld_10Column), dt740_138.SpesaOnereOld_10Column.ColumnName, False)
	End Get
	Set(ByVal Value As Long)
		Me.SetField(Me(dt740_138.SpesaOnereOld_10Column), Value, dt740_138.SpesaOnereOld_10Column.ColumnName)
	End Set
End Property 

Public ReadOnly Property [SpesaOnereOld_10](ByVal bolNegative as Boolean) As Long
	Get
		Return Me.GetFieldlong(Me(dt740_138.SpesaOnereOld_10Column), dt740_138.SpesaOnereOld_10Column.ColumnName, bolNegative)
	End Get
End Property 

#End Region


#Region " Property SpesaOnereCorr_10 "

Public Property [SpesaOnereCorr_10]() As Long
	Get
		Return Me.GetFieldlong(Me(dt740_138.SpesaOnereCorr_10Column), dt740_138.SpesaOnereCorr_10Column.ColumnName, False)
	End Get
	Set(ByVal Value As Long)
		Me.SetField(Me(dt740_138.SpesaOnereCorr_10Column), Value, dt740_138.SpesaOnereCorr_10Column.ColumnName)
	End Set
End Property 

Public ReadOnly Property [SpesaOnereCorr_10](ByVal bolNegative as Boolean) As Long
	Get
		Return Me.GetFieldlong(Me(dt740_138.SpesaOnereCorr_10Column), dt740_138.SpesaOnereCorr_10Column.ColumnName, bolNegative)
	End Get
End Property 

#End Region


#Region " Property Righi_11 "

Public Property [Righi_11]() As String
	Get
		Return Me.GetFieldString(Me(dt740_138.Righi_11Column), dt740_138.Righi_11Column.ColumnName)
	End Get
	Set(ByVal Value As String)
		Me.SetField(Me(dt740_138.Righi_11Column), Value, dt740_138.Righi_11Column.ColumnName)
	End Set
End Property 

#End Region


#Region " Property SpesaOnereOld_11 "

Public Property [SpesaOnereOld_11]() As Long
	Get
		Return Me.GetFieldlong(Me(dt740_138.SpesaOnereOld_11Column), dt740_138.SpesaOnereOld_11Column.ColumnName, False)
	End Get
	Set(ByVal Value As Long)
		Me.SetField(Me(dt740_138.SpesaOnereOld_11Column), Value, dt740_138.SpesaOnereOld_11Column.ColumnName)
	End Set
End Property 

Public ReadOnly Property [SpesaOnereOld_11](ByVal bolNegative as Boolean) As Long
	Get
		Return Me.GetFieldlong(Me(dt740_138.SpesaOnereOld_11Column), dt740_138.SpesaOnereOld_11Column.ColumnName, bolNegative)
	End Get
End Property 

#End Region


#Region " Property SpesaOnereCorr_11 "

Public Property [SpesaOnereCorr_11]() As Long
	Get
		Return Me.GetFieldlong(Me(dt740_138.SpesaOnereCorr_11Column), dt740_138.SpesaOnereCorr_11Column.ColumnName, False)
	End Get
	Set(ByVal Value As Long)
		Me.SetField(Me(dt740_138.SpesaOnereCorr_11Column), Value, dt740_138.SpesaOnereCorr_11Column.ColumnName)
	End Set
End Property 

Public ReadOnly Property [SpesaOnereCorr_11](ByVal bolNegative as Boolean) As Long
	Get
		Return Me.GetFieldlong(Me(dt740_138.SpesaOnereCorr_11Column), dt740_138.SpesaOnereCorr_11Column.ColumnName, bolNegative)
	End Get
End Property 

#End Region


#Region " Property Righi_12 "

Public Property [Righi_12]() As String
	Get
		Return Me.GetFieldString(Me(dt740_138.Righi_12Column), dt740_138.Righi_12Column.ColumnName)
	End Get
	Set(ByVal Value As String)
		' Righi_12's column sits at position 42, followed by SpesaOnereOld_12 at 43 and
		' SpesaOnereCorr_12 at 44.
		Me.SetField(Me(dt740_138.Righi_12Column), Value, dt740_138.Righi_12Column.ColumnName)
	End Set
End Property 

#End Region


#Region " Property SpesaOnereOld_12 "

Public Property [SpesaOnereOld_12]() As Long
	Get
		Return Me.GetFieldlong(Me(dt740_138.SpesaOnereOld_12Column), dt740_138.SpesaOnereOld_12Column.ColumnName, False)
	End Get
	Set(ByVal Value As Long)
		Me.SetField(Me(dt740_138.SpesaOnereOld_12Column), Value, dt740_138.SpesaOnereOld_12Column.ColumnName)
	End Set
End Property 

Public ReadOnly Property [SpesaOnereOld_12](ByVal bolNegative as Boolean) As Long
	Get
		' Same flag pass-through as the other Boolean overloads; this one reads the original
		' amount at position 43.
		Return Me.GetFieldlong(Me(dt740_138.SpesaOnereOld_12Column), dt740_138.SpesaOnereOld_12Column.ColumnName, bolNegative)
	End Get
End Property 

#End Region


#Region " Property SpesaOnereCorr_12 "

Public Property [SpesaOnereCorr_12]() As Long
	Get
		Return Me.GetFieldlong(Me(dt740_138.SpesaOnereCorr_12Column), dt740_138.SpesaOnereCorr_12Column.ColumnName, False)
	End Get
	Set(ByVal Value As Long)
		Me.SetField(Me(dt740_138.SpesaOnereCorr_12Column), Value, dt740_138.SpesaOnereCorr_12Column.ColumnName)
	End Set
End Property 

#End Region

#End Region

	End Class

#End Region

End Class
