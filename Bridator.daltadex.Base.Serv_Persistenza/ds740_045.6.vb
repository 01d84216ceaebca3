' Extends the typed row of ds740_045 with properties that each read or write one cell of its
' table, addressed through a column object held by dt740_045. Every getter copies the cell into a
' local and passes it, with the column name, to a base-row helper that yields a Long, Decimal or
' String. The getter then writes the local back to the cell if it no longer equals it, and returns
' the helper's result. Every setter reads the current cell, hands it to SetField together with the
' new value, and stores whatever the local holds afterwards. Numeric columns come in pairs: a
' read/write property whose getter passes False as the negative flag, and a read-only overload
' that takes the flag from the caller. With Option Strict Off, implicit narrowing conversions and
' late-bound calls compile in this file without error.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_045
	Inherits DataSetBase
	
    Partial Public Class _740_045Row
        Inherits DataRowBase
		
		''' <summary>
		''' Read-only and parameterized, so the caller supplies bolNegative. N2_UtiCreLim(True) and
		''' N2_UtiCreLim(False) read the same cell and differ only in what GetFieldlong does with
		''' that flag.
		''' </summary>
		Public ReadOnly Property N2_UtiCreLim(ByVal bolNegative As Boolean) As long
            Get
                ' The cell is read through the DataColumn object rather than by name, which avoids
                ' a name lookup. On a row whose state is Deleted, this read throws
                ' DeletedRowInaccessibleException before any helper runs.
                Dim objField As Object = Me(Me.dt740_045.N2_UtiCreLimColumn)
                ' objField is passed as a variable, not as a fresh read of the cell. That is what
                ' lets the comparison on the next line notice if the helper handed back a
                ' different value through it.
                Dim lngValue As Long = Me.GetFieldlong(objField, Me.dt740_045.N2_UtiCreLimColumn.ColumnName, bolNegative)
                ' A getter assigns the cell again only when the value no longer matches it.
                ' Assigning a DataRow cell raises the table's ColumnChanging and ColumnChanged
                ' events, but a plain read leaves the cell alone and fires none of them, so a
                ' handler on those events that reads a property of this row starts no further
                ' assignment unless the helper changes the value.
                If Not Object.Equals(Me(Me.dt740_045.N2_UtiCreLimColumn), objField) Then Me(Me.dt740_045.N2_UtiCreLimColumn) = objField
                ' The declared type is Long, so the caller always gets a number, never DBNull or
                ' Nothing. What is returned can therefore differ from what the cell holds.
                Return lngValue
            End Get
        End Property
		
		''' <summary>
		''' Only this parameterless form accepts writes. Its getter fixes the flag at False, so
		''' reading row.N2_EccImp gives the same result as reading row.N2_EccImp(False) through the
		''' overload below.
		''' </summary>
		Public Property N2_EccImp As long
			Get
                ' Each getter names its column four times: once here, once in the helper call and
                ' twice in the write-back line. When copying this block for another column, all
                ' four must change, or the property would read one cell and write back into
                ' another.
                Dim objField As Object = Me(Me.dt740_045.N2_EccImpColumn)
                Dim lngValue As Long = Me.GetFieldlong(objField, Me.dt740_045.N2_EccImpColumn.ColumnName, False)
                ' Object.Equals compares by type and value and copes with DBNull. A boxed Long 7
                ' in both places counts as equal and nothing is written. A boxed Integer 7 in
                ' objField would not match a Long 7, so it would be assigned, and the column
                ' converts it to its own DataType.
                If Not Object.Equals(Me(Me.dt740_045.N2_EccImpColumn), objField) Then Me(Me.dt740_045.N2_EccImpColumn) = objField
                Return lngValue
			End Get 
			Set
                ' SetField receives the current content of the cell as well as Value. Whatever
                ' objField holds once that call returns is exactly what the next line stores.
                Dim objField As Object = Me(Me.dt740_045.N2_EccImpColumn)
                ' Value reaches SetField as a Long here, and the column name is the only other
                ' context the helper is given.
                Me.SetField(objField, Value, Me.dt740_045.N2_EccImpColumn.ColumnName)
                ' The setter always ends by assigning the cell, so the column events fire on every
                ' write, unlike a plain read.
                Me(Me.dt740_045.N2_EccImpColumn) = objField
			End Set 
		End Property
		
		''' <summary>
		''' Overload of the property above that lets the caller choose the flag. It has no setter,
		''' so writes to this column go through the parameterless N2_EccImp.
		''' </summary>
		Public ReadOnly Property N2_EccImp(ByVal bolNegative As Boolean) As long
            Get
                Dim objField As Object = Me(Me.dt740_045.N2_EccImpColumn)
                Dim lngValue As Long = Me.GetFieldlong(objField, Me.dt740_045.N2_EccImpColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_045.N2_EccImpColumn), objField) Then Me(Me.dt740_045.N2_EccImpColumn) = objField
                Return lngValue
            End Get
        End Property
		
		''' <summary>
		''' Same pattern as N2_EccImp, bound to N2_AccVersColumn. The getter and the overload below
		''' differ only in the flag, so both must keep referring to the same column object, or the
		''' two forms would read different cells.
		''' </summary>
		Public Property N2_AccVers As long
			Get
                Dim objField As Object = Me(Me.dt740_045.N2_AccVersColumn)
                Dim lngValue As Long = Me.GetFieldlong(objField, Me.dt740_045.N2_AccVersColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_045.N2_AccVersColumn), objField) Then Me(Me.dt740_045.N2_AccVersColumn) = objField
                Return lngValue
			End Get 
			Set
                ' The setter names its column three times, and all three must point at the same
                ' column for a copied block to stay correct.
                Dim objField As Object = Me(Me.dt740_045.N2_AccVersColumn)
                Me.SetField(objField, Value, Me.dt740_045.N2_AccVersColumn.ColumnName)
                ' If objField holds a value the column's DataType cannot take, this assignment
                ' throws ArgumentException and the cell keeps its previous content.
                Me(Me.dt740_045.N2_AccVersColumn) = objField
			End Set 
		End Property
		
		''' <summary>
		''' With bolNegative set to False, this overload returns the same value as the parameterless
		''' N2_AccVers getter.
		''' </summary>
		Public ReadOnly Property N2_AccVers(ByVal bolNegative As Boolean) As long
            Get
                Dim objField As Object = Me(Me.dt740_045.N2_AccVersColumn)
                Dim lngValue As Long = Me.GetFieldlong(objField, Me.dt740_045.N2_AccVersColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_045.N2_AccVersColumn), objField) Then Me(Me.dt740_045.N2_AccVersColumn) = objField
                Return lngValue
            End Get
        End Property
		
		''' <summary>
		''' N2_QuoImp_Ires is its own column of dt740_045. Its getter and setter follow the same
		''' Long pattern as the other pairs, with no extra checks.
		''' </summary>
		Public Property N2_QuoImp_Ires As long
			Get
                Dim objField As Object = Me(Me.dt740_045.N2_QuoImp_IresColumn)
                Dim lngValue As Long = Me.GetFieldlong(objField, Me.dt740_045.N2_QuoImp_IresColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_045.N2_QuoImp_IresColumn), objField) Then Me(Me.dt740_045.N2_QuoImp_IresColumn) = objField
                Return lngValue
			End Get 
			Set
                Dim objField As Object = Me(Me.dt740_045.N2_QuoImp_IresColumn)
                Me.SetField(objField, Value, Me.dt740_045.N2_QuoImp_IresColumn.ColumnName)
                Me(Me.dt740_045.N2_QuoImp_IresColumn) = objField
			End Set 
		End Property
		
		Public ReadOnly Property N2_QuoImp_Ires(ByVal bolNegative As Boolean) As long
            Get
                Dim objField As Object = Me(Me.dt740_045.N2_QuoImp_IresColumn)
                Dim lngValue As Long = Me.GetFieldlong(objField, Me.dt740_045.N2_QuoImp_IresColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_045.N2_QuoImp_IresColumn), objField) Then Me(Me.dt740_045.N2_QuoImp_IresColumn) = objField
                Return lngValue
            End Get
        End Property
		
		''' <summary>
		''' The N2_QuoMin pair and the N2_QuoMin_Ires pair below are bound to separate columns.
		''' Neither property reads or writes the other's cell, so setting one leaves the other
		''' unchanged.
		''' </summary>
		Public Property N2_QuoMin As long
			Get
                Dim objField As Object = Me(Me.dt740_045.N2_QuoMinColumn)
                Dim lngValue As Long = Me.GetFieldlong(objField, Me.dt740_045.N2_QuoMinColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_045.N2_QuoMinColumn), objField) Then Me(Me.dt740_045.N2_QuoMinColumn) = objField
                Return lngValue
			End Get 
			Set
                Dim objField As Object = Me(Me.dt740_045.N2_QuoMinColumn)
                Me.SetField(objField, Value, Me.dt740_045.N2_QuoMinColumn.ColumnName)
                Me(Me.dt740_045.N2_QuoMinColumn) = objField
			End Set 
		End Property
		
		''' <summary>
		''' Flagged read for N2_QuoMin, with the same write-back rule as the parameterless getter.
		''' </summary>
		Public ReadOnly Property N2_QuoMin(ByVal bolNegative As Boolean) As long
            Get
                Dim objField As Object = Me(Me.dt740_045.N2_QuoMinColumn)
                Dim lngValue As Long = Me.GetFieldlong(objField, Me.dt740_045.N2_QuoMinColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_045.N2_QuoMinColumn), objField) Then Me(Me.dt740_045.N2_QuoMinColumn) = objField
                Return lngValue
            End Get
        End Property
		
		''' <summary>
		''' Long pair for N2_QuoMin_Ires. Like every numeric pair here, the setter takes no flag;
		''' only reads pass bolNegative to the helper.
		''' </summary>
		Public Property N2_QuoMin_Ires As long
			Get
                Dim objField As Object = Me(Me.dt740_045.N2_QuoMin_IresColumn)
                Dim lngValue As Long = Me.GetFieldlong(objField, Me.dt740_045.N2_QuoMin_IresColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_045.N2_QuoMin_IresColumn), objField) Then Me(Me.dt740_045.N2_QuoMin_IresColumn) = objField
                Return lngValue
			End Get 
			Set
                Dim objField As Object = Me(Me.dt740_045.N2_QuoMin_IresColumn)
                Me.SetField(objField, Value, Me.dt740_045.N2_QuoMin_IresColumn.ColumnName)
                Me(Me.dt740_045.N2_QuoMin_IresColumn) = objField
			End Set 
		End Property
		
		Public ReadOnly Property N2_QuoMin_Ires(ByVal bolNegative As Boolean) As long
            Get
                Dim objField As Object = Me(Me.dt740_045.N2_QuoMin_IresColumn)
                Dim lngValue As Long = Me.GetFieldlong(objField, Me.dt740_045.N2_QuoMin_IresColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_045.N2_QuoMin_IresColumn), objField) Then Me(Me.dt740_045.N2_QuoMin_IresColumn) = objField
                Return lngValue
            End Get
        End Property
		
		''' <summary>
		''' Long pair for N2_DiCuiNoUti, following the shared pattern: read into a local, convert
		''' through GetFieldlong, write back on mismatch.
		''' </summary>
		Public Property N2_DiCuiNoUti As long
			Get
                Dim objField As Object = Me(Me.dt740_045.N2_DiCuiNoUtiColumn)
                Dim lngValue As Long = Me.GetFieldlong(objField, Me.dt740_045.N2_DiCuiNoUtiColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_045.N2_DiCuiNoUtiColumn), objField) Then Me(Me.dt740_045.N2_DiCuiNoUtiColumn) = objField
                Return lngValue
			End Get 
			Set
                Dim objField As Object = Me(Me.dt740_045.N2_DiCuiNoUtiColumn)
                Me.SetField(objField, Value, Me.dt740_045.N2_DiCuiNoUtiColumn.ColumnName)
                Me(Me.dt740_045.N2_DiCuiNoUtiColumn) = objField
			End Set 
		End Property
		
		Public ReadOnly Property N2_DiCuiNoUti(ByVal bolNegative As Boolean) As long
            Get
                Dim objField As Object = Me(Me.dt740_045.N2_DiCuiNoUtiColumn)
                Dim lngValue As Long = Me.GetFieldlong(objField, Me.dt740_045.N2_DiCuiNoUtiColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_045.N2_DiCuiNoUtiColumn), objField) Then Me(Me.dt740_045.N2_DiCuiNoUtiColumn) = objField
                Return lngValue
            End Get
        End Property
		
		''' <summary>
		''' N2_ACE keeps the column name as it stands. Nothing in the getter or setter differs from
		''' the other Long properties.
		''' </summary>
		Public Property N2_ACE As long
			Get
                Dim objField As Object = Me(Me.dt740_045.N2_ACEColumn)
                Dim lngValue As Long = Me.GetFieldlong(objField, Me.dt740_045.N2_ACEColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_045.N2_ACEColumn), objField) Then Me(Me.dt740_045.N2_ACEColumn) = objField
                Return lngValue
			End Get 
			Set
                Dim objField As Object = Me(Me.dt740_045.N2_ACEColumn)
                Me.SetField(objField, Value, Me.dt740_045.N2_ACEColumn.ColumnName)
                Me(Me.dt740_045.N2_ACEColumn) = objField
			End Set 
		End Property
		
		Public ReadOnly Property N2_ACE(ByVal bolNegative As Boolean) As long
            Get
                Dim objField As Object = Me(Me.dt740_045.N2_ACEColumn)
                Dim lngValue As Long = Me.GetFieldlong(objField, Me.dt740_045.N2_ACEColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_045.N2_ACEColumn), objField) Then Me(Me.dt740_045.N2_ACEColumn) = objField
                Return lngValue
            End Get
        End Property
		
		''' <summary>
		''' Long pair for N2_ImpContrEst. A write here goes through SetField and the cell assignment
		''' before any handler on the table sees it.
		''' </summary>
		Public Property N2_ImpContrEst As long
			Get
                Dim objField As Object = Me(Me.dt740_045.N2_ImpContrEstColumn)
                Dim lngValue As Long = Me.GetFieldlong(objField, Me.dt740_045.N2_ImpContrEstColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_045.N2_ImpContrEstColumn), objField) Then Me(Me.dt740_045.N2_ImpContrEstColumn) = objField
                Return lngValue
			End Get 
			Set
                Dim objField As Object = Me(Me.dt740_045.N2_ImpContrEstColumn)
                Me.SetField(objField, Value, Me.dt740_045.N2_ImpContrEstColumn.ColumnName)
                Me(Me.dt740_045.N2_ImpContrEstColumn) = objField
			End Set 
		End Property
		
		Public ReadOnly Property N2_ImpContrEst(ByVal bolNegative As Boolean) As long
            Get
                Dim objField As Object = Me(Me.dt740_045.N2_ImpContrEstColumn)
                Dim lngValue As Long = Me.GetFieldlong(objField, Me.dt740_045.N2_ImpContrEstColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_045.N2_ImpContrEstColumn), objField) Then Me(Me.dt740_045.N2_ImpContrEstColumn) = objField
                Return lngValue
            End Get
        End Property
		
		''' <summary>
		''' From here to N2_RedEffettCPB_Ires the columns share a CPB suffix, but each property
		''' touches only its own cell. None of these values is computed from another, so keeping
		''' them consistent is left to the callers.
		''' </summary>
		Public Property N2_QuoRedImpSostCPB As long
			Get
                Dim objField As Object = Me(Me.dt740_045.N2_QuoRedImpSostCPBColumn)
                Dim lngValue As Long = Me.GetFieldlong(objField, Me.dt740_045.N2_QuoRedImpSostCPBColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_045.N2_QuoRedImpSostCPBColumn), objField) Then Me(Me.dt740_045.N2_QuoRedImpSostCPBColumn) = objField
                Return lngValue
			End Get 
			Set
                Dim objField As Object = Me(Me.dt740_045.N2_QuoRedImpSostCPBColumn)
                Me.SetField(objField, Value, Me.dt740_045.N2_QuoRedImpSostCPBColumn.ColumnName)
                Me(Me.dt740_045.N2_QuoRedImpSostCPBColumn) = objField
			End Set 
		End Property
		
		''' <summary>
		''' Flagged read of N2_QuoRedImpSostCPB. Its result depends only on this cell and
		''' bolNegative.
		''' </summary>
		Public ReadOnly Property N2_QuoRedImpSostCPB(ByVal bolNegative As Boolean) As long
            Get
                Dim objField As Object = Me(Me.dt740_045.N2_QuoRedImpSostCPBColumn)
                Dim lngValue As Long = Me.GetFieldlong(objField, Me.dt740_045.N2_QuoRedImpSostCPBColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_045.N2_QuoRedImpSostCPBColumn), objField) Then Me(Me.dt740_045.N2_QuoRedImpSostCPBColumn) = objField
                Return lngValue
            End Get
        End Property
		
		''' <summary>
		''' Long pair for N2_QuoImpSostCPB, separate from the N2_QuoRedImpSostCPB column above.
		''' </summary>
		Public Property N2_QuoImpSostCPB As long
			Get
                Dim objField As Object = Me(Me.dt740_045.N2_QuoImpSostCPBColumn)
                Dim lngValue As Long = Me.GetFieldlong(objField, Me.dt740_045.N2_QuoImpSostCPBColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_045.N2_QuoImpSostCPBColumn), objField) Then Me(Me.dt740_045.N2_QuoImpSostCPBColumn) = objField
                Return lngValue
			End Get 
			Set
                Dim objField As Object = Me(Me.dt740_045.N2_QuoImpSostCPBColumn)
                Me.SetField(objField, Value, Me.dt740_045.N2_QuoImpSostCPBColumn.ColumnName)
                Me(Me.dt740_045.N2_QuoImpSostCPBColumn) = objField
			End Set 
		End Property
		
		Public ReadOnly Property N2_QuoImpSostCPB(ByVal bolNegative As Boolean) As long
            Get
                Dim objField As Object = Me(Me.dt740_045.N2_QuoImpSostCPBColumn)
                Dim lngValue As Long = Me.GetFieldlong(objField, Me.dt740_045.N2_QuoImpSostCPBColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_045.N2_QuoImpSostCPBColumn), objField) Then Me(Me.dt740_045.N2_QuoImpSostCPBColumn) = objField
                Return lngValue
            End Get
        End Property
		
		''' <summary>
		''' Long pair for N2_QuoRedEffettCPB. It returns a whole number, so any fractional part is
		''' not carried by this property's type.
		''' </summary>
		Public Property N2_QuoRedEffettCPB As long
			Get
                Dim objField As Object = Me(Me.dt740_045.N2_QuoRedEffettCPBColumn)
                Dim lngValue As Long = Me.GetFieldlong(objField, Me.dt740_045.N2_QuoRedEffettCPBColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_045.N2_QuoRedEffettCPBColumn), objField) Then Me(Me.dt740_045.N2_QuoRedEffettCPBColumn) = objField
                Return lngValue
			End Get 
			Set
                Dim objField As Object = Me(Me.dt740_045.N2_QuoRedEffettCPBColumn)
                Me.SetField(objField, Value, Me.dt740_045.N2_QuoRedEffettCPBColumn.ColumnName)
                Me(Me.dt740_045.N2_QuoRedEffettCPBColumn) = objField
			End Set 
		End Property
		
		Public ReadOnly Property N2_QuoRedEffettCPB(ByVal bolNegative As Boolean) As long
            Get
                Dim objField As Object = Me(Me.dt740_045.N2_QuoRedEffettCPBColumn)
                Dim lngValue As Long = Me.GetFieldlong(objField, Me.dt740_045.N2_QuoRedEffettCPBColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_045.N2_QuoRedEffettCPBColumn), objField) Then Me(Me.dt740_045.N2_QuoRedEffettCPBColumn) = objField
                Return lngValue
            End Get
        End Property
		
		''' <summary>
		''' Long pair for N2_QuoSogliaCPB, following the same read, convert and write-back steps as
		''' the other numeric columns.
		''' </summary>
		Public Property N2_QuoSogliaCPB As long
			Get
                Dim objField As Object = Me(Me.dt740_045.N2_QuoSogliaCPBColumn)
                Dim lngValue As Long = Me.GetFieldlong(objField, Me.dt740_045.N2_QuoSogliaCPBColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_045.N2_QuoSogliaCPBColumn), objField) Then Me(Me.dt740_045.N2_QuoSogliaCPBColumn) = objField
                Return lngValue
			End Get 
			Set
                Dim objField As Object = Me(Me.dt740_045.N2_QuoSogliaCPBColumn)
                Me.SetField(objField, Value, Me.dt740_045.N2_QuoSogliaCPBColumn.ColumnName)
                Me(Me.dt740_045.N2_QuoSogliaCPBColumn) = objField
			End Set 
		End Property
		
		Public ReadOnly Property N2_QuoSogliaCPB(ByVal bolNegative As Boolean) As long
            Get
                Dim objField As Object = Me(Me.dt740_045.N2_QuoSogliaCPBColumn)
                Dim lngValue As Long = Me.GetFieldlong(objField, Me.dt740_045.N2_QuoSogliaCPBColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_045.N2_QuoSogliaCPBColumn), objField) Then Me(Me.dt740_045.N2_QuoSogliaCPBColumn) = objField
                Return lngValue
            End Get
        End Property
		
		''' <summary>
		''' The one Decimal column among the numeric properties. It goes through GetFieldDec instead
		''' of GetFieldlong, so a value such as 12.5 can reach the caller, which a Long property
		''' cannot return.
		''' </summary>
		Public Property N2_QuoMaggAccCPB As decimal
			Get
                Dim objField As Object = Me(Me.dt740_045.N2_QuoMaggAccCPBColumn)
                ' A Decimal local keeps the fraction on the way back. With Option Strict Off, a
                ' Long local here would still compile and silently round 12.5 to 12.
                Dim decValue As Decimal = Me.GetFieldDec(objField, Me.dt740_045.N2_QuoMaggAccCPBColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_045.N2_QuoMaggAccCPBColumn), objField) Then Me(Me.dt740_045.N2_QuoMaggAccCPBColumn) = objField
                Return decValue
			End Get 
			Set
                Dim objField As Object = Me(Me.dt740_045.N2_QuoMaggAccCPBColumn)
                ' Value is a Decimal here, so SetField receives a Decimal for this column, while
                ' the other N2 setters pass a Long.
                Me.SetField(objField, Value, Me.dt740_045.N2_QuoMaggAccCPBColumn.ColumnName)
                Me(Me.dt740_045.N2_QuoMaggAccCPBColumn) = objField
			End Set 
		End Property
		
		''' <summary>
		''' Flagged overload returning Decimal. It must keep GetFieldDec, matching the parameterless
		''' form, or the two reads would differ in precision.
		''' </summary>
		Public ReadOnly Property N2_QuoMaggAccCPB(ByVal bolNegative As Boolean) As decimal
            Get
                Dim objField As Object = Me(Me.dt740_045.N2_QuoMaggAccCPBColumn)
                Dim decValue As Decimal = Me.GetFieldDec(objField, Me.dt740_045.N2_QuoMaggAccCPBColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_045.N2_QuoMaggAccCPBColumn), objField) Then Me(Me.dt740_045.N2_QuoMaggAccCPBColumn) = objField
                Return decValue
            End Get
        End Property
		
		''' <summary>
		''' Long pair for N2_RedEffettCPB_Ires, the last of the numeric properties, each with a
		''' flagged overload.
		''' </summary>
		Public Property N2_RedEffettCPB_Ires As long
			Get
                Dim objField As Object = Me(Me.dt740_045.N2_RedEffettCPB_IresColumn)
                Dim lngValue As Long = Me.GetFieldlong(objField, Me.dt740_045.N2_RedEffettCPB_IresColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_045.N2_RedEffettCPB_IresColumn), objField) Then Me(Me.dt740_045.N2_RedEffettCPB_IresColumn) = objField
                Return lngValue
			End Get 
			Set
                Dim objField As Object = Me(Me.dt740_045.N2_RedEffettCPB_IresColumn)
                Me.SetField(objField, Value, Me.dt740_045.N2_RedEffettCPB_IresColumn.ColumnName)
                Me(Me.dt740_045.N2_RedEffettCPB_IresColumn) = objField
			End Set 
		End Property
		
		Public ReadOnly Property N2_RedEffettCPB_Ires(ByVal bolNegative As Boolean) As long
            Get
                Dim objField As Object = Me(Me.dt740_045.N2_RedEffettCPB_IresColumn)
                Dim lngValue As Long = Me.GetFieldlong(objField, Me.dt740_045.N2_RedEffettCPB_IresColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_045.N2_RedEffettCPB_IresColumn), objField) Then Me(Me.dt740_045.N2_RedEffettCPB_IresColumn) = objField
                Return lngValue
            End Get
        End Property
		
		''' <summary>
		''' String columns start here. GetFieldString takes no negative flag, so these properties
		''' have no overloads and each offers a single read/write form.
		''' </summary>
		Public Property N3_CodAna As string
			Get
                Dim objField As Object = Me(Me.dt740_045.N3_CodAnaColumn)
                ' Only the cell and the column name go to the helper. The sign option exists just
                ' for the numeric helpers.
                Dim strValue As String = Me.GetFieldString(objField, Me.dt740_045.N3_CodAnaColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_045.N3_CodAnaColumn), objField) Then Me(Me.dt740_045.N3_CodAnaColumn) = objField
                Return strValue
			End Get 
			Set
                Dim objField As Object = Me(Me.dt740_045.N3_CodAnaColumn)
                Me.SetField(objField, Value, Me.dt740_045.N3_CodAnaColumn.ColumnName)
                Me(Me.dt740_045.N3_CodAnaColumn) = objField
			End Set 
		End Property
		
		''' <summary>
		''' Exposed as a String, so this property neither parses nor checks a date format. Callers
		''' receive and supply text.
		''' </summary>
		Public Property N3_DatVarAna As string
			Get
                Dim objField As Object = Me(Me.dt740_045.N3_DatVarAnaColumn)
                Dim strValue As String = Me.GetFieldString(objField, Me.dt740_045.N3_DatVarAnaColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_045.N3_DatVarAnaColumn), objField) Then Me(Me.dt740_045.N3_DatVarAnaColumn) = objField
                Return strValue
			End Get 
			Set
                Dim objField As Object = Me(Me.dt740_045.N3_DatVarAnaColumn)
                Me.SetField(objField, Value, Me.dt740_045.N3_DatVarAnaColumn.ColumnName)
                Me(Me.dt740_045.N3_DatVarAnaColumn) = objField
			End Set 
		End Property
		
		''' <summary>
		''' Separate column from N3_DatVarAna. A caller updating both assigns twice, so any handler
		''' on the column events runs once per column.
		''' </summary>
		Public Property N3_OraVarAna As string
			Get
                Dim objField As Object = Me(Me.dt740_045.N3_OraVarAnaColumn)
                Dim strValue As String = Me.GetFieldString(objField, Me.dt740_045.N3_OraVarAnaColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_045.N3_OraVarAnaColumn), objField) Then Me(Me.dt740_045.N3_OraVarAnaColumn) = objField
                Return strValue
			End Get 
			Set
                Dim objField As Object = Me(Me.dt740_045.N3_OraVarAnaColumn)
                Me.SetField(objField, Value, Me.dt740_045.N3_OraVarAnaColumn.ColumnName)
                Me(Me.dt740_045.N3_OraVarAnaColumn) = objField
			End Set 
		End Property
		
		''' <summary>
		''' Also a String column. No conversion between text and date happens in this getter or
		''' setter.
		''' </summary>
		Public Property N3_DatVarCar As string
			Get
                Dim objField As Object = Me(Me.dt740_045.N3_DatVarCarColumn)
                Dim strValue As String = Me.GetFieldString(objField, Me.dt740_045.N3_DatVarCarColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_045.N3_DatVarCarColumn), objField) Then Me(Me.dt740_045.N3_DatVarCarColumn) = objField
                Return strValue
			End Get 
			Set
                Dim objField As Object = Me(Me.dt740_045.N3_DatVarCarColumn)
                Me.SetField(objField, Value, Me.dt740_045.N3_DatVarCarColumn.ColumnName)
                Me(Me.dt740_045.N3_DatVarCarColumn) = objField
			End Set 
		End Property
		
		''' <summary>
		''' Companion text column to N3_DatVarCar, stored and returned as text with no time parsing
		''' at this level.
		''' </summary>
		Public Property N3_OraVarCar As string
			Get
                Dim objField As Object = Me(Me.dt740_045.N3_OraVarCarColumn)
                Dim strValue As String = Me.GetFieldString(objField, Me.dt740_045.N3_OraVarCarColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_045.N3_OraVarCarColumn), objField) Then Me(Me.dt740_045.N3_OraVarCarColumn) = objField
                Return strValue
			End Get 
			Set
                Dim objField As Object = Me(Me.dt740_045.N3_OraVarCarColumn)
                Me.SetField(objField, Value, Me.dt740_045.N3_OraVarCarColumn.ColumnName)
                Me(Me.dt740_045.N3_OraVarCarColumn) = objField
			End Set 
		End Property
		
		''' <summary>
		''' String column read and written through the same helpers. No length or format check
		''' appears in this property.
		''' </summary>
		Public Property N3_CodFis As string
			Get
                Dim objField As Object = Me(Me.dt740_045.N3_CodFisColumn)
                Dim strValue As String = Me.GetFieldString(objField, Me.dt740_045.N3_CodFisColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_045.N3_CodFisColumn), objField) Then Me(Me.dt740_045.N3_CodFisColumn) = objField
                Return strValue
			End Get 
			Set
                Dim objField As Object = Me(Me.dt740_045.N3_CodFisColumn)
                Me.SetField(objField, Value, Me.dt740_045.N3_CodFisColumn.ColumnName)
                Me(Me.dt740_045.N3_CodFisColumn) = objField
			End Set 
		End Property
		
		''' <summary>
		''' Plain String pair following the shared pattern: read into a local, pass it to
		''' GetFieldString, and write back only on a mismatch.
		''' </summary>
		Public Property N3_Cognome As string
			Get
                Dim objField As Object = Me(Me.dt740_045.N3_CognomeColumn)
                Dim strValue As String = Me.GetFieldString(objField, Me.dt740_045.N3_CognomeColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_045.N3_CognomeColumn), objField) Then Me(Me.dt740_045.N3_CognomeColumn) = objField
                Return strValue
			End Get 
			Set
                Dim objField As Object = Me(Me.dt740_045.N3_CognomeColumn)
                Me.SetField(objField, Value, Me.dt740_045.N3_CognomeColumn.ColumnName)
                Me(Me.dt740_045.N3_CognomeColumn) = objField
			End Set 
		End Property
		
		''' <summary>
		''' String pair with no validation of its own. Whatever SetField leaves in objField is what
		''' the cell ends up holding.
		''' </summary>
		Public Property N3_Nome As string
			Get
                Dim objField As Object = Me(Me.dt740_045.N3_NomeColumn)
                Dim strValue As String = Me.GetFieldString(objField, Me.dt740_045.N3_NomeColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_045.N3_NomeColumn), objField) Then Me(Me.dt740_045.N3_NomeColumn) = objField
                Return strValue
			End Get 
			Set
                Dim objField As Object = Me(Me.dt740_045.N3_NomeColumn)
                Me.SetField(objField, Value, Me.dt740_045.N3_NomeColumn.ColumnName)
                Me(Me.dt740_045.N3_NomeColumn) = objField
			End Set 
		End Property
		
		''' <summary>
		''' Held as a String rather than a number, so leading zeros or separators in the text are
		''' not lost to a numeric conversion here.
		''' </summary>
		Public Property N3_Telefono As string
			Get
                Dim objField As Object = Me(Me.dt740_045.N3_TelefonoColumn)
                Dim strValue As String = Me.GetFieldString(objField, Me.dt740_045.N3_TelefonoColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_045.N3_TelefonoColumn), objField) Then Me(Me.dt740_045.N3_TelefonoColumn) = objField
                Return strValue
			End Get 
			Set
                Dim objField As Object = Me(Me.dt740_045.N3_TelefonoColumn)
                Me.SetField(objField, Value, Me.dt740_045.N3_TelefonoColumn.ColumnName)
                Me(Me.dt740_045.N3_TelefonoColumn) = objField
			End Set 
		End Property
		
		''' <summary>
		''' String pair for N3_CodComN, separate from the N3_ComNas column below. Setting one does
		''' not touch the other.
		''' </summary>
		Public Property N3_CodComN As string
			Get
                Dim objField As Object = Me(Me.dt740_045.N3_CodComNColumn)
                Dim strValue As String = Me.GetFieldString(objField, Me.dt740_045.N3_CodComNColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_045.N3_CodComNColumn), objField) Then Me(Me.dt740_045.N3_CodComNColumn) = objField
                Return strValue
			End Get 
			Set
                Dim objField As Object = Me(Me.dt740_045.N3_CodComNColumn)
                Me.SetField(objField, Value, Me.dt740_045.N3_CodComNColumn.ColumnName)
                Me(Me.dt740_045.N3_CodComNColumn) = objField
			End Set 
		End Property
		
		''' <summary>
		''' String pair for N3_ComNas. Like the others, a deleted row makes both the getter and the
		''' setter throw on their first read of the cell.
		''' </summary>
		Public Property N3_ComNas As string
			Get
                Dim objField As Object = Me(Me.dt740_045.N3_ComNasColumn)
                Dim strValue As String = Me.GetFieldString(objField, Me.dt740_045.N3_ComNasColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_045.N3_ComNasColumn), objField) Then Me(Me.dt740_045.N3_ComNasColumn) = objField
                Return strValue
			End Get 
			Set
                Dim objField As Object = Me(Me.dt740_045.N3_ComNasColumn)
                Me.SetField(objField, Value, Me.dt740_045.N3_ComNasColumn.ColumnName)
                Me(Me.dt740_045.N3_ComNasColumn) = objField
			End Set 
		End Property
		
		''' <summary>
		''' Last property of the row class. Like every String property here it has one read/write
		''' form, and its setter always ends with a cell assignment.
		''' </summary>
		Public Property N3_ProNas As string
			Get
                Dim objField As Object = Me(Me.dt740_045.N3_ProNasColumn)
                Dim strValue As String = Me.GetFieldString(objField, Me.dt740_045.N3_ProNasColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_045.N3_ProNasColumn), objField) Then Me(Me.dt740_045.N3_ProNasColumn) = objField
                Return strValue
			End Get 
			Set
                Dim objField As Object = Me(Me.dt740_045.N3_ProNasColumn)
                Me.SetField(objField, Value, Me.dt740_045.N3_ProNasColumn.ColumnName)
                Me(Me.dt740_045.N3_ProNasColumn) = objField
			End Set 
		End Property
		
	End Class
	
End Class
