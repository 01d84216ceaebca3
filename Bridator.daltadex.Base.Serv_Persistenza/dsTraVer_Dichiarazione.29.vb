' Exposes one row of a typed dataset table as named properties, each reading or writing exactly
' one column of dtF24_014 through the base row helpers. Getters pass the raw cell from Me(column)
' and the column's name to GetFieldDec or GetFieldString. Setters pass the cell, the new value and
' the name to SetField, so conversion and null handling live in those helpers rather than here.
' Decimal columns come in pairs: a read-write property that always passes False as the third
' argument, and a read-only overload that forwards the caller's bolNegative flag to the same
' helper.
Option Strict Off
Option Explicit On


Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraVer_Dichiarazione
	Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
	
Partial Public Class _F24_014Row
		Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
		
		''' <summary>
		''' Read-only form for DebERA6. The caller's bolNegative goes straight to GetFieldDec as its
		''' third argument, so any treatment of the sign is decided by that helper and not by this
		''' row class.
		''' </summary>
		Public ReadOnly Property DebERA6(ByVal bolNegative As Boolean) As Decimal
			Get
				Return GetFieldDec(Me(dtF24_014.DebERA6Column), dtF24_014.DebERA6Column.ColumnName, bolNegative)
			End Get
		End Property
		
		
		''' <summary>
		''' Reading CreERA6 without arguments gives the same result as CreERA6(False), because the
		''' getter hard-codes False. Assigning a value goes through SetField together with the
		''' column name, so the write follows the rules the base row applies.
		''' </summary>
		Public Property CreERA6 As Decimal
			Get
				Return GetFieldDec(Me(dtF24_014.CreERA6Column), dtF24_014.CreERA6Column.ColumnName, False)
			End Get
			Set
				SetField(Me(dtF24_014.CreERA6Column), value, dtF24_014.CreERA6Column.ColumnName)
			End Set
		End Property
		
		''' <summary>
		''' Visual Basic picks between the two CreERA6 properties by argument list. CreERA6 with no
		''' arguments binds to the read-write form, and CreERA6(x) binds to this one, so code that
		''' needs the flag must call this form explicitly.
		''' </summary>
		Public ReadOnly Property CreERA6(ByVal bolNegative As Boolean) As Decimal
			Get
				Return GetFieldDec(Me(dtF24_014.CreERA6Column), dtF24_014.CreERA6Column.ColumnName, bolNegative)
			End Get
		End Property
		
		
		''' <summary>
		''' TotaleA is a stored column returned as it was last set. This class never derives it from
		''' the Deb or Cre amounts, so whoever changes those amounts must also set TotaleA to keep
		''' the row consistent.
		''' </summary>
		Public Property TotaleA As Decimal
			Get
				Return GetFieldDec(Me(dtF24_014.TotaleAColumn), dtF24_014.TotaleAColumn.ColumnName, False)
			End Get
			Set
				SetField(Me(dtF24_014.TotaleAColumn), value, dtF24_014.TotaleAColumn.ColumnName)
			End Set
		End Property
		
		''' <summary>
		''' Same helper call as the TotaleA getter; the only difference is that the flag comes from
		''' the caller instead of being fixed at False.
		''' </summary>
		Public ReadOnly Property TotaleA(ByVal bolNegative As Boolean) As Decimal
			Get
				Return GetFieldDec(Me(dtF24_014.TotaleAColumn), dtF24_014.TotaleAColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		
		''' <summary>
		''' TotaleB is also an independent stored column, with no link to TotaleA or to the line
		''' amounts inside this row.
		''' </summary>
		Public Property TotaleB As Decimal
			Get
				Return GetFieldDec(Me(dtF24_014.TotaleBColumn), dtF24_014.TotaleBColumn.ColumnName, False)
			End Get
			Set
				SetField(Me(dtF24_014.TotaleBColumn), value, dtF24_014.TotaleBColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property TotaleB(ByVal bolNegative As Boolean) As Decimal
			Get
				Return GetFieldDec(Me(dtF24_014.TotaleBColumn), dtF24_014.TotaleBColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		
		''' <summary>
		''' SegnoAB is kept as free text through GetFieldString. Nothing here checks its content or
		''' ties it to SaldoAB, so setting one does not update the other.
		''' </summary>
		Public Property SegnoAB As String
			Get
				Return GetFieldString(Me(dtF24_014.SegnoABColumn), dtF24_014.SegnoABColumn.ColumnName)
			End Get
			Set
				SetField(Me(dtF24_014.SegnoABColumn), value, dtF24_014.SegnoABColumn.ColumnName)
			End Set
		End Property
		
		
		''' <summary>
		''' SaldoAB is not computed here from TotaleA and TotaleB. Callers must keep the stored
		''' value, the totals and SegnoAB in agreement themselves.
		''' </summary>
		Public Property SaldoAB As Decimal
			Get
				Return GetFieldDec(Me(dtF24_014.SaldoABColumn), dtF24_014.SaldoABColumn.ColumnName, False)
			End Get
			Set
				SetField(Me(dtF24_014.SaldoABColumn), value, dtF24_014.SaldoABColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property SaldoAB(ByVal bolNegative As Boolean) As Decimal
			Get
				Return GetFieldDec(Me(dtF24_014.SaldoABColumn), dtF24_014.SaldoABColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		
		''' <summary>
		''' Text columns go through GetFieldString, which gets the cell and the column name but no
		''' flag. That is why string columns have no bolNegative overload.
		''' </summary>
		Public Property CodUff As String
			Get
				Return GetFieldString(Me(dtF24_014.CodUffColumn), dtF24_014.CodUffColumn.ColumnName)
			End Get
			Set
				SetField(Me(dtF24_014.CodUffColumn), value, dtF24_014.CodUffColumn.ColumnName)
			End Set
		End Property
		
		
		Public Property CodAtto As String
			Get
				Return GetFieldString(Me(dtF24_014.CodAttoColumn), dtF24_014.CodAttoColumn.ColumnName)
			End Get
			Set
				SetField(Me(dtF24_014.CodAttoColumn), value, dtF24_014.CodAttoColumn.ColumnName)
			End Set
		End Property
		
		
		''' <summary>
		''' This begins the first numbered group of columns. Group n uses Seden, Causalen, Matrin,
		''' PerInin, PerFinn, Debn and Cren, and each property must point at its own numbered
		''' column. For example, Sede2 must read and write Sede2Column; leaving Sede1Column in its
		''' setter would quietly overwrite group 1.
		''' </summary>
		Public Property Sede1 As String
			Get
				Return GetFieldString(Me(dtF24_014.Sede1Column), dtF24_014.Sede1Column.ColumnName)
			End Get
			Set
				SetField(Me(dtF24_014.Sede1Column), value, dtF24_014.Sede1Column.ColumnName)
			End Set
		End Property
		
		
		Public Property Causale1 As String
			Get
				Return GetFieldString(Me(dtF24_014.Causale1Column), dtF24_014.Causale1Column.ColumnName)
			End Get
			Set
				SetField(Me(dtF24_014.Causale1Column), value, dtF24_014.Causale1Column.ColumnName)
			End Set
		End Property
		
		
		''' <summary>
		''' Matri1 is read and written as plain text, with no format or length check at this level.
		''' </summary>
		Public Property Matri1 As String
			Get
				Return GetFieldString(Me(dtF24_014.Matri1Column), dtF24_014.Matri1Column.ColumnName)
			End Get
			Set
				SetField(Me(dtF24_014.Matri1Column), value, dtF24_014.Matri1Column.ColumnName)
			End Set
		End Property
		
		
		''' <summary>
		''' The period bounds PerIni1 and PerFin1 are strings. This class neither parses nor
		''' compares them, so a start after the end is stored without complaint.
		''' </summary>
		Public Property PerIni1 As String
			Get
				Return GetFieldString(Me(dtF24_014.PerIni1Column), dtF24_014.PerIni1Column.ColumnName)
			End Get
			Set
				SetField(Me(dtF24_014.PerIni1Column), value, dtF24_014.PerIni1Column.ColumnName)
			End Set
		End Property
		
		
		Public Property PerFin1 As String
			Get
				Return GetFieldString(Me(dtF24_014.PerFin1Column), dtF24_014.PerFin1Column.ColumnName)
			End Get
			Set
				SetField(Me(dtF24_014.PerFin1Column), value, dtF24_014.PerFin1Column.ColumnName)
			End Set
		End Property
		
		
		''' <summary>
		''' The Deb1 getter always passes False, so Deb1 and Deb1(False) return the same value. Only
		''' the overload below lets a caller choose the flag.
		''' </summary>
		Public Property Deb1 As Decimal
			Get
				Return GetFieldDec(Me(dtF24_014.Deb1Column), dtF24_014.Deb1Column.ColumnName, False)
			End Get
			Set
				SetField(Me(dtF24_014.Deb1Column), value, dtF24_014.Deb1Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property Deb1(ByVal bolNegative As Boolean) As Decimal
			Get
				Return GetFieldDec(Me(dtF24_014.Deb1Column), dtF24_014.Deb1Column.ColumnName, bolNegative)
			End Get
		End Property
		
		
		''' <summary>
		''' Cre1 is a separate column from Deb1. Both can hold values in the same group, because the
		''' row enforces no rule between them.
		''' </summary>
		Public Property Cre1 As Decimal
			Get
				Return GetFieldDec(Me(dtF24_014.Cre1Column), dtF24_014.Cre1Column.ColumnName, False)
			End Get
			Set
				SetField(Me(dtF24_014.Cre1Column), value, dtF24_014.Cre1Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property Cre1(ByVal bolNegative As Boolean) As Decimal
			Get
				Return GetFieldDec(Me(dtF24_014.Cre1Column), dtF24_014.Cre1Column.ColumnName, bolNegative)
			End Get
		End Property
		
		
		''' <summary>
		''' Group 2 repeats the group 1 layout. Only the numeric suffix of each column reference
		''' changes.
		''' </summary>
		Public Property Sede2 As String
			Get
				Return GetFieldString(Me(dtF24_014.Sede2Column), dtF24_014.Sede2Column.ColumnName)
			End Get
			Set
				SetField(Me(dtF24_014.Sede2Column), value, dtF24_014.Sede2Column.ColumnName)
			End Set
		End Property
		
		
		Public Property Causale2 As String
			Get
				Return GetFieldString(Me(dtF24_014.Causale2Column), dtF24_014.Causale2Column.ColumnName)
			End Get
			Set
				SetField(Me(dtF24_014.Causale2Column), value, dtF24_014.Causale2Column.ColumnName)
			End Set
		End Property
		
		
		Public Property Matri2 As String
			Get
				Return GetFieldString(Me(dtF24_014.Matri2Column), dtF24_014.Matri2Column.ColumnName)
			End Get
			Set
				SetField(Me(dtF24_014.Matri2Column), value, dtF24_014.Matri2Column.ColumnName)
			End Set
		End Property
		
		
		Public Property PerIni2 As String
			Get
				Return GetFieldString(Me(dtF24_014.PerIni2Column), dtF24_014.PerIni2Column.ColumnName)
			End Get
			Set
				SetField(Me(dtF24_014.PerIni2Column), value, dtF24_014.PerIni2Column.ColumnName)
			End Set
		End Property
		
		
		Public Property PerFin2 As String
			Get
				Return GetFieldString(Me(dtF24_014.PerFin2Column), dtF24_014.PerFin2Column.ColumnName)
			End Get
			Set
				SetField(Me(dtF24_014.PerFin2Column), value, dtF24_014.PerFin2Column.ColumnName)
			End Set
		End Property
		
		
		''' <summary>
		''' Deb2 works like Deb1 but targets Deb2Column, both in the getter and in SetField.
		''' </summary>
		Public Property Deb2 As Decimal
			Get
				Return GetFieldDec(Me(dtF24_014.Deb2Column), dtF24_014.Deb2Column.ColumnName, False)
			End Get
			Set
				SetField(Me(dtF24_014.Deb2Column), value, dtF24_014.Deb2Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property Deb2(ByVal bolNegative As Boolean) As Decimal
			Get
				Return GetFieldDec(Me(dtF24_014.Deb2Column), dtF24_014.Deb2Column.ColumnName, bolNegative)
			End Get
		End Property
		
		
		''' <summary>
		''' Cre2 follows the same pattern: False in the plain getter, and the caller's flag in the
		''' overload below.
		''' </summary>
		Public Property Cre2 As Decimal
			Get
				Return GetFieldDec(Me(dtF24_014.Cre2Column), dtF24_014.Cre2Column.ColumnName, False)
			End Get
			Set
				SetField(Me(dtF24_014.Cre2Column), value, dtF24_014.Cre2Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property Cre2(ByVal bolNegative As Boolean) As Decimal
			Get
				Return GetFieldDec(Me(dtF24_014.Cre2Column), dtF24_014.Cre2Column.ColumnName, bolNegative)
			End Get
		End Property
		
		
		''' <summary>
		''' Group 3 starts here and keeps the same seven-column pattern as groups 1 and 2.
		''' </summary>
		Public Property Sede3 As String
			Get
				Return GetFieldString(Me(dtF24_014.Sede3Column), dtF24_014.Sede3Column.ColumnName)
			End Get
			Set
				SetField(Me(dtF24_014.Sede3Column), value, dtF24_014.Sede3Column.ColumnName)
			End Set
		End Property
		
		
		Public Property Causale3 As String
			Get
				Return GetFieldString(Me(dtF24_014.Causale3Column), dtF24_014.Causale3Column.ColumnName)
			End Get
			Set
				SetField(Me(dtF24_014.Causale3Column), value, dtF24_014.Causale3Column.ColumnName)
			End Set
		End Property
		
		
		Public Property Matri3 As String
			Get
				Return GetFieldString(Me(dtF24_014.Matri3Column), dtF24_014.Matri3Column.ColumnName)
			End Get
			Set
				SetField(Me(dtF24_014.Matri3Column), value, dtF24_014.Matri3Column.ColumnName)
			End Set
		End Property
		
		
		Public Property PerIni3 As String
			Get
				Return GetFieldString(Me(dtF24_014.PerIni3Column), dtF24_014.PerIni3Column.ColumnName)
			End Get
			Set
				SetField(Me(dtF24_014.PerIni3Column), value, dtF24_014.PerIni3Column.ColumnName)
			End Set
		End Property
		
		
		Public Property PerFin3 As String
			Get
				Return GetFieldString(Me(dtF24_014.PerFin3Column), dtF24_014.PerFin3Column.ColumnName)
			End Get
			Set
				SetField(Me(dtF24_014.PerFin3Column), value, dtF24_014.PerFin3Column.ColumnName)
			End Set
		End Property
		
		
		''' <summary>
		''' Deb3 mirrors Deb1 and Deb2. If the conversion behavior changes, it belongs in
		''' GetFieldDec, so that every group stays in step.
		''' </summary>
		Public Property Deb3 As Decimal
			Get
				Return GetFieldDec(Me(dtF24_014.Deb3Column), dtF24_014.Deb3Column.ColumnName, False)
			End Get
			Set
				SetField(Me(dtF24_014.Deb3Column), value, dtF24_014.Deb3Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property Deb3(ByVal bolNegative As Boolean) As Decimal
			Get
				Return GetFieldDec(Me(dtF24_014.Deb3Column), dtF24_014.Deb3Column.ColumnName, bolNegative)
			End Get
		End Property
		
		
		''' <summary>
		''' Cre3 reads and writes only Cre3Column. It is stored independently, and no total is
		''' recalculated when it is set.
		''' </summary>
		Public Property Cre3 As Decimal
			Get
				Return GetFieldDec(Me(dtF24_014.Cre3Column), dtF24_014.Cre3Column.ColumnName, False)
			End Get
			Set
				SetField(Me(dtF24_014.Cre3Column), value, dtF24_014.Cre3Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property Cre3(ByVal bolNegative As Boolean) As Decimal
			Get
				Return GetFieldDec(Me(dtF24_014.Cre3Column), dtF24_014.Cre3Column.ColumnName, bolNegative)
			End Get
		End Property
		
		
		''' <summary>
		''' Group 4 begins with Sede4, following the same getter and setter shape as the earlier
		''' groups.
		''' </summary>
		Public Property Sede4 As String
			Get
				Return GetFieldString(Me(dtF24_014.Sede4Column), dtF24_014.Sede4Column.ColumnName)
			End Get
			Set
				SetField(Me(dtF24_014.Sede4Column), value, dtF24_014.Sede4Column.ColumnName)
			End Set
		End Property
		
		
		Public Property Causale4 As String
			Get
				Return GetFieldString(Me(dtF24_014.Causale4Column), dtF24_014.Causale4Column.ColumnName)
			End Get
			Set
				SetField(Me(dtF24_014.Causale4Column), value, dtF24_014.Causale4Column.ColumnName)
			End Set
		End Property
		
		
		''' <summary>
		''' Matri4 is the last accessor in the row class. Like every string property here, it passes
		''' the value through unchanged to SetField with its own column name.
		''' </summary>
		Public Property Matri4 As String
			Get
				Return GetFieldString(Me(dtF24_014.Matri4Column), dtF24_014.Matri4Column.ColumnName)
			End Get
			Set
				SetField(Me(dtF24_014.Matri4Column), value, dtF24_014.Matri4Column.ColumnName)
			End Set
		End Property
	End Class
	
End Class
