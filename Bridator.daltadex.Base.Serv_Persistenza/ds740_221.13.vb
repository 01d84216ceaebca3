Imports System.Data

Imports Bridator.Framework.Base.Serv_DefBase

Imports Bridator.Framework.Base.Serv_DefBase.DataSetBase
Imports Bridator.Framework.Base.Serv_DefBase.DataTableBase
Imports Bridator.Framework.Base.Serv_DefBase.DataRowBase

Partial Public Class ds740_221
	Inherits DataSetBase

#Region "definizione della classe DataRow della tabella 740_221"

	Partial Public Class _740_221Row
		Inherits DataRowBase

        Public Property F_FlagDetr13() As String
            Get
                Return GetFieldString(Me(dt740_221.F_FlagDetr13Column), dt740_221.F_FlagDetr13Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Unlike the F_Parent properties, the flag, AffidaCalc and fiscal code columns are
                ' written with no check on the value.
                SetField(Me(dt740_221.F_FlagDetr13Column), Value, dt740_221.F_FlagDetr13Column.ColumnName)
            End Set
        End Property
        Public Property F_AffidaCalc13() As String
            Get
                Return GetFieldString(Me(dt740_221.F_AffidaCalc13Column), dt740_221.F_AffidaCalc13Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_221.F_AffidaCalc13Column), Value, dt740_221.F_AffidaCalc13Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Month counts are read through GetFieldShort, which takes no sign flag, so they have no
        ''' overload with bolNegative, unlike the Decimal amounts.
        ''' </summary>
        Public Property F_NumMesMarMax13() As Short
            Get
                Return GetFieldShort(Me(dt740_221.F_NumMesMarMax13Column), dt740_221.F_NumMesMarMax13Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt740_221.F_NumMesMarMax13Column), Value, dt740_221.F_NumMesMarMax13Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The check works by exact match against the split list "  ", "F ", "A ", "FD", "F1",
        ''' "1D". For example, "FD" is found at index 3 and stored. "fd", "F" and " F" each give -1
        ''' and go to the message box, because Array.IndexOf compares strings with String.Equals,
        ''' which is ordinal and case-sensitive.
        ''' </summary>
        Public Property F_Parent14() As String
            Get
                ' The getter does not check the value against the accepted list, so a code placed
                ' in the cell by any other path is returned as it is.
                Return GetFieldString(Me(dt740_221.F_Parent14Column), dt740_221.F_Parent14Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The accepted relationship codes are joined by pipes and are two characters each.
                ' A single-letter code is padded with a trailing space, and the blank code is two
                ' spaces.
                If Value <> "" AndAlso Array.IndexOf("  |F |A |FD|F1|1D".Split("|"c), Value) < 0 Then
                    ' A rejected value only raises a message box. The cell keeps its previous
                    ' value and no exception reaches the caller, so code that sets this property
                    ' cannot tell from the call whether the value was stored.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna F_Parent14 della tabella 740_221", Value.ToString()))
                Else
                    ' Three kinds of value reach this line: an exact match from the list, the
                    ' empty string, and Nothing. Nothing arrives here because Visual Basic's
                    ' string <> treats Nothing as equal to "", so the condition is False and
                    ' Value.ToString() in the message is never called on it.
                    SetField(Me(dt740_221.F_Parent14Column), Value, dt740_221.F_Parent14Column.ColumnName)
                End If
            End Set
        End Property
        ''' <summary>
        ''' This column is independent of F_Parent14 and F_NumMes14. Nothing here ties the three
        ''' values together, so setting one never updates the others.
        ''' </summary>
        Public Property F_CodFis14() As String
            Get
                Return GetFieldString(Me(dt740_221.F_CodFis14Column), dt740_221.F_CodFis14Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_221.F_CodFis14Column), Value, dt740_221.F_CodFis14Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The setter has no range check, so zero or a negative count is passed to SetField like
        ''' any other Short.
        ''' </summary>
        Public Property F_NumMes14() As Short
            Get
                Return GetFieldShort(Me(dt740_221.F_NumMes14Column), dt740_221.F_NumMes14Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt740_221.F_NumMes14Column), Value, dt740_221.F_NumMes14Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Because the flag here is fixed at False, F_DetrazCalc14 and F_DetrazCalc14(False) read
        ''' the same cell with the same flag and return the same value.
        ''' </summary>
        Public Property F_DetrazCalc14() As Decimal
            Get
                ' The plain getter always passes False as the sign flag to GetFieldDec. The
                ' overload below is the only way to read this column with True.
                Return GetFieldDec(Me(dt740_221.F_DetrazCalc14Column), dt740_221.F_DetrazCalc14Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' The setter takes no sign flag. A value stored here is read back by both the
                ' plain and the flagged forms, which differ only in the flag they hand to
                ' GetFieldDec.
                SetField(Me(dt740_221.F_DetrazCalc14Column), Value, dt740_221.F_DetrazCalc14Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This overload is read-only. Writes go through the parameterless property, and the flag
        ''' plays no part in storing a value.
        ''' </summary>
        Public ReadOnly Property F_DetrazCalc14(ByVal bolNegative As Boolean) As Decimal
            Get
                ' Called with False, this returns the same value as the parameterless getter. It
                ' must keep pointing at F_DetrazCalc14Column, or the two reads would come from
                ' different cells.
                Return GetFieldDec(Me(dt740_221.F_DetrazCalc14Column), dt740_221.F_DetrazCalc14Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The suffix-14 flag has its own column, separate from F_FlagDetr13 and F_FlagDetr15, so
        ''' writing one suffix leaves the other two unchanged.
        ''' </summary>
        Public Property F_FlagDetr14() As String
            Get
                Return GetFieldString(Me(dt740_221.F_FlagDetr14Column), dt740_221.F_FlagDetr14Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_221.F_FlagDetr14Column), Value, dt740_221.F_FlagDetr14Column.ColumnName)
            End Set
        End Property
        Public Property F_AffidaCalc14() As String
            Get
                Return GetFieldString(Me(dt740_221.F_AffidaCalc14Column), dt740_221.F_AffidaCalc14Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_221.F_AffidaCalc14Column), Value, dt740_221.F_AffidaCalc14Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This is read and written as a Short with no sign flag and no range check, the same as
        ''' F_NumMesMarMax13.
        ''' </summary>
        Public Property F_NumMesMarMax14() As Short
            Get
                Return GetFieldShort(Me(dt740_221.F_NumMesMarMax14Column), dt740_221.F_NumMesMarMax14Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt740_221.F_NumMesMarMax14Column), Value, dt740_221.F_NumMesMarMax14Column.ColumnName)
            End Set
        End Property
        Public Property F_Parent15() As String
            Get
                ' As with F_Parent14, the accepted list is applied only when writing. Reading
                ' returns the stored string as it is.
                Return GetFieldString(Me(dt740_221.F_Parent15Column), dt740_221.F_Parent15Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' This uses the same accepted codes and the same check as F_Parent14. Keep the two
                ' lists identical when a code is added or removed, or the same value will be
                ' accepted for one member and refused for the other.
                If Value <> "" AndAlso Array.IndexOf("  |F |A |FD|F1|1D".Split("|"c), Value) < 0 Then
                    ' As for F_Parent14, a rejected value leaves the cell unchanged and the caller
                    ' only sees the message box.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna F_Parent15 della tabella 740_221", Value.ToString()))
                Else
                    ' As a worked case, "1D" is found at index 5 and stored here, while "D1" is
                    ' not in the list and is refused. "" and Nothing skip the list and are stored
                    ' directly.
                    SetField(Me(dt740_221.F_Parent15Column), Value, dt740_221.F_Parent15Column.ColumnName)
                End If
            End Set
        End Property
        ''' <summary>
        ''' This column is tied to no other suffix-15 column, and its value is stored with no check,
        ''' as for F_CodFis14.
        ''' </summary>
        Public Property F_CodFis15() As String
            Get
                Return GetFieldString(Me(dt740_221.F_CodFis15Column), dt740_221.F_CodFis15Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_221.F_CodFis15Column), Value, dt740_221.F_CodFis15Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The setter has no range check, so any Short, including zero or a negative value, goes
        ''' straight to SetField.
        ''' </summary>
        Public Property F_NumMes15() As Short
            Get
                Return GetFieldShort(Me(dt740_221.F_NumMes15Column), dt740_221.F_NumMes15Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt740_221.F_NumMes15Column), Value, dt740_221.F_NumMes15Column.ColumnName)
            End Set
        End Property
        Public Property F_DetrazCalc15() As Decimal
            Get
                ' Same pattern as F_DetrazCalc14: False is fixed here, and the overload below lets
                ' the caller choose the flag.
                Return GetFieldDec(Me(dt740_221.F_DetrazCalc15Column), dt740_221.F_DetrazCalc15Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' The same SetField call is used for String, Short and Decimal properties in this
                ' class, and it always receives the current cell, the new value and the column
                ' name of one column.
                SetField(Me(dt740_221.F_DetrazCalc15Column), Value, dt740_221.F_DetrazCalc15Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Called with False, this matches F_DetrazCalc15. Only the parameterless property can be
        ''' assigned, because this overload has no setter.
        ''' </summary>
        Public ReadOnly Property F_DetrazCalc15(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_221.F_DetrazCalc15Column), dt740_221.F_DetrazCalc15Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The suffix-15 flag is kept apart from the suffix-13 and suffix-14 flags and, like them,
        ''' is written with no check.
        ''' </summary>
        Public Property F_FlagDetr15() As String
            Get
                Return GetFieldString(Me(dt740_221.F_FlagDetr15Column), dt740_221.F_FlagDetr15Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_221.F_FlagDetr15Column), Value, dt740_221.F_FlagDetr15Column.ColumnName)
            End Set
        End Property
        Public Property F_AffidaCalc15() As String
            Get
                Return GetFieldString(Me(dt740_221.F_AffidaCalc15Column), dt740_221.F_AffidaCalc15Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_221.F_AffidaCalc15Column), Value, dt740_221.F_AffidaCalc15Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This is read and written as a Short with no sign flag, like the suffix-13 and suffix-14
        ''' counts, and each suffix has its own column.
        ''' </summary>
        Public Property F_NumMesMarMax15() As Short
            Get
                Return GetFieldShort(Me(dt740_221.F_NumMesMarMax15Column), dt740_221.F_NumMesMarMax15Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt740_221.F_NumMesMarMax15Column), Value, dt740_221.F_NumMesMarMax15Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' A_CalcAnnota is stored as a Short through GetFieldShort, not as a String like the
        ''' F_FlagDetr columns.
        ''' </summary>
        Public Property A_CalcAnnota() As Short
            Get
                Return GetFieldShort(Me(dt740_221.A_CalcAnnotaColumn), dt740_221.A_CalcAnnotaColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Any Short is written as given; no accepted set of values is checked for this
                ' column, unlike the F_Parent columns.
                SetField(Me(dt740_221.A_CalcAnnotaColumn), Value, dt740_221.A_CalcAnnotaColumn.ColumnName)
            End Set
        End Property
        Public Property LD761_RedTempoIndet() As Decimal
            Get
                ' The employee and pension income amounts follow the same pair of accessors: a
                ' read/write property that always reads with False, and a read-only overload that
                ' forwards the caller's flag.
                Return GetFieldDec(Me(dt740_221.LD761_RedTempoIndetColumn), dt740_221.LD761_RedTempoIndetColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' The setter takes no flag, so the sign choice affects only how the value is read
                ' back through GetFieldDec, never how it is stored.
                SetField(Me(dt740_221.LD761_RedTempoIndetColumn), Value, dt740_221.LD761_RedTempoIndetColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This must read LD761_RedTempoIndetColumn, the same column as the property above. With
        ''' False it returns what the parameterless getter returns.
        ''' </summary>
        Public ReadOnly Property LD761_RedTempoIndet(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_221.LD761_RedTempoIndetColumn), dt740_221.LD761_RedTempoIndetColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Both forms of LD762_RedTempoDet use LD762_RedTempoDetColumn. If one form is pointed at
        ''' another column, the flagged and unflagged reads would diverge.
        ''' </summary>
        Public Property LD762_RedTempoDet() As Decimal
            Get
                Return GetFieldDec(Me(dt740_221.LD762_RedTempoDetColumn), dt740_221.LD762_RedTempoDetColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt740_221.LD762_RedTempoDetColumn), Value, dt740_221.LD762_RedTempoDetColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The caller's flag is forwarded unchanged. Passing False gives the same result as
        ''' LD762_RedTempoDet without arguments.
        ''' </summary>
        Public ReadOnly Property LD762_RedTempoDet(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_221.LD762_RedTempoDetColumn), dt740_221.LD762_RedTempoDetColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The pair of accessors for LD763_RedPens shares one column. Writing through the setter
        ''' changes what both forms return.
        ''' </summary>
        Public Property LD763_RedPens() As Decimal
            Get
                Return GetFieldDec(Me(dt740_221.LD763_RedPensColumn), dt740_221.LD763_RedPensColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt740_221.LD763_RedPensColumn), Value, dt740_221.LD763_RedPensColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This overload is read-only, so code that writes LD763_RedPens must use the parameterless
        ''' form.
        ''' </summary>
        Public ReadOnly Property LD763_RedPens(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_221.LD763_RedPensColumn), dt740_221.LD763_RedPensColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Both the read/write property and the overload use LD764_PensOrfaniColumn, so a value set
        ''' here is what the flagged read returns with whichever flag the caller passes.
        ''' </summary>
        Public Property LD764_PensOrfani() As Decimal
            Get
                Return GetFieldDec(Me(dt740_221.LD764_PensOrfaniColumn), dt740_221.LD764_PensOrfaniColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt740_221.LD764_PensOrfaniColumn), Value, dt740_221.LD764_PensOrfaniColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property LD764_PensOrfani(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_221.LD764_PensOrfaniColumn), dt740_221.LD764_PensOrfaniColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Both forms of LD765_AltRedAss read LD765_AltRedAssColumn, and only the parameterless
        ''' form has a setter.
        ''' </summary>
        Public Property LD765_AltRedAss() As Decimal
            Get
                Return GetFieldDec(Me(dt740_221.LD765_AltRedAssColumn), dt740_221.LD765_AltRedAssColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt740_221.LD765_AltRedAssColumn), Value, dt740_221.LD765_AltRedAssColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property LD765_AltRedAss(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_221.LD765_AltRedAssColumn), dt740_221.LD765_AltRedAssColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Both forms of LD766_AssPerCon read LD766_AssPerConColumn. The plain form fixes the flag
        ''' at False, and the overload lets the caller choose it.
        ''' </summary>
        Public Property LD766_AssPerCon() As Decimal
            Get
                Return GetFieldDec(Me(dt740_221.LD766_AssPerConColumn), dt740_221.LD766_AssPerConColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt740_221.LD766_AssPerConColumn), Value, dt740_221.LD766_AssPerConColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property LD766_AssPerCon(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_221.LD766_AssPerConColumn), dt740_221.LD766_AssPerConColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Both forms of LD721_ReddLavDip use one column. Reading with False through either form
        ''' gives the same value.
        ''' </summary>
        Public Property LD721_ReddLavDip() As Decimal
            Get
                Return GetFieldDec(Me(dt740_221.LD721_ReddLavDipColumn), dt740_221.LD721_ReddLavDipColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt740_221.LD721_ReddLavDipColumn), Value, dt740_221.LD721_ReddLavDipColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The flag is forwarded unchanged to GetFieldDec, and the result depends only on that flag
        ''' and the LD721_ReddLavDipColumn cell.
        ''' </summary>
        Public ReadOnly Property LD721_ReddLavDip(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_221.LD721_ReddLavDipColumn), dt740_221.LD721_ReddLavDipColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Both forms of LD723_IndenNonErog read one column, and writes go only through this
        ''' setter, which passes no flag.
        ''' </summary>
        Public Property LD723_IndenNonErog() As Decimal
            Get
                Return GetFieldDec(Me(dt740_221.LD723_IndenNonErogColumn), dt740_221.LD723_IndenNonErogColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt740_221.LD723_IndenNonErogColumn), Value, dt740_221.LD723_IndenNonErogColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property LD723_IndenNonErog(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_221.LD723_IndenNonErogColumn), dt740_221.LD723_IndenNonErogColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Unlike the neighbouring Decimal amounts, this day count is a Short read through
        ''' GetFieldShort. It has no sign-flag overload and no range check on write.
        ''' </summary>
        Public Property LD726_GiorniLavDip() As Short
            Get
                Return GetFieldShort(Me(dt740_221.LD726_GiorniLavDipColumn), dt740_221.LD726_GiorniLavDipColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt740_221.LD726_GiorniLavDipColumn), Value, dt740_221.LD726_GiorniLavDipColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This column has only the parameterless form, so reading it always passes False to
        ''' GetFieldDec.
        ''' </summary>
        Public Property LD771_RedTempoIndet() As Decimal
            Get
                Return GetFieldDec(Me(dt740_221.LD771_RedTempoIndetColumn), dt740_221.LD771_RedTempoIndetColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' Writes go straight to SetField with no check, and the getter above reads the
                ' same column back with the flag fixed at False.
                SetField(Me(dt740_221.LD771_RedTempoIndetColumn), Value, dt740_221.LD771_RedTempoIndetColumn.ColumnName)
            End Set
        End Property
    End Class

#End Region

End Class
