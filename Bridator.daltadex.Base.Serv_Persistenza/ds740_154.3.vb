' Exposes typed properties over the cells of one row of the 740_154 table, split into Short code
' columns that accept only a small fixed set of values and Decimal amount columns. Each Decimal
' column has a read/write property and a same-named read-only overload that takes a bolNegative
' flag. Every accessor follows the same order: take the column object from dt740_154, copy the
' cell into a local, pass that local and the column name to a base helper (GetFieldShort,
' GetFieldDec or SetField), then assign the local back to the cell. Getters write back only when
' the cell no longer equals the local, while setters always write back. Code checks run before any
' cell is touched.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_154
    Inherits DataSetBase

    Partial Public Class _740_154Row
        Inherits DataRowBase


        ''' <summary>
        ''' Short code column limited to 0 through 4. Reading converts the cell through
        ''' GetFieldShort; writing validates the code first and then stores it through SetField.
        ''' </summary>
        Public Property A_Calc_10 As Short
            Get
                ' The column object is kept in f so that the first read, the later comparison and
                ' the possible write-back all address the same cell.
                Dim f = Me.dt740_154.A_Calc_10Column
                Dim item = Me(f)
                ' Assigning to the property name sets the return value without leaving the getter,
                ' so the conditional write-back below still runs before the value is returned.
                A_Calc_10 = GetFieldShort(item, Me.dt740_154.A_Calc_10Column.ColumnName)

                ' Me(f) is read again and compared with item, which started as a copy of that same
                ' cell, so the cell is overwritten only when item no longer matches what the row
                ' holds; a plain read otherwise leaves the row untouched. Object.Equals compares
                ' boxed values by value, and two DBNull values count as equal.
                If Not Object.Equals(Me(f), item) Then Me(f) = item
            End Get
            Set(value As Short)
                ' This is a substring search of the pipe-separated list, which in effect accepts
                ' exactly 0 through 4. For example, 3 gives "3", which is found. 12 gives "12",
                ' which is not found because the digits in the list are separated by pipes. -1
                ' gives "-1", which is not found either.
                If Not "0|1|2|3|4".Contains(value.ToString) Then
                    ' A rejected value is reported in a modal message box and the setter returns
                    ' without throwing. The caller's assignment silently does nothing, and the
                    ' previous code stays in the row.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna A_Calc_10 della tabella 740_154", value.ToString))
                    Exit Property
                End If
                Dim f = Me.dt740_154.A_Calc_10Column
                ' The current cell content is fetched first so that SetField receives it together
                ' with the new value and the column name.
                Dim item = Me(f)
                Me.SetField(Of Short)(item, value, Me.dt740_154.A_Calc_10Column.ColumnName)

                ' On every accepted write the cell is assigned from item, even when the value did
                ' not change. The stored value is whatever item holds once SetField returns.
                Me(f) = item
            End Set
        End Property

        ''' <summary>
        ''' Mirrors A_Calc_10 on its own column, with the same accepted codes 0 to 4.
        ''' </summary>
        Public Property A_Calc_11 As Short
            Get
                Dim f = Me.dt740_154.A_Calc_11Column
                Dim item = Me(f)
                A_Calc_11 = GetFieldShort(item, Me.dt740_154.A_Calc_11Column.ColumnName)

                If Not Object.Equals(Me(f), item) Then Me(f) = item
            End Get
            Set(value As Short)
                ' Same substring test as A_Calc_10: 4 passes and 5 fails. Short.ToString never
                ' adds leading zeros, so a value such as 1 is always tested as "1".
                If Not "0|1|2|3|4".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna A_Calc_11 della tabella 740_154", value.ToString))
                    Exit Property
                End If
                Dim f = Me.dt740_154.A_Calc_11Column
                Dim item = Me(f)
                Me.SetField(Of Short)(item, value, Me.dt740_154.A_Calc_11Column.ColumnName)

                Me(f) = item
            End Set
        End Property

        ''' <summary>
        ''' Decimal amount column with no range check on write. The plain getter passes False as the
        ''' flag to GetFieldDec, so it returns the same result as A_Imp_07(False).
        ''' </summary>
        Public Property A_Imp_07 As Decimal
            Get
                Dim f = Me.dt740_154.A_Imp_07Column
                Dim item = Me(f)
                ' The False third argument is the only difference from the read-only overload
                ' below. Callers that need the other handling read A_Imp_07(True).
                A_Imp_07 = GetFieldDec(item, Me.dt740_154.A_Imp_07Column.ColumnName, False)

                If Not Object.Equals(Me(f), item) Then Me(f) = item
            End Get
            Set(value As Decimal)
                Dim f = Me.dt740_154.A_Imp_07Column
                Dim item = Me(f)
                ' Unlike the Short setters, no list of allowed values applies here, so any Decimal
                ' is handed to SetField.
                Me.SetField(Of Decimal)(item, value, Me.dt740_154.A_Imp_07Column.ColumnName)

                Me(f) = item
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload that shares the property name. VB tells the two apart by parameter
        ''' list, so both A_Imp_07 and A_Imp_07(True) resolve. bolNegative is passed unchanged to
        ''' GetFieldDec.
        ''' </summary>
        Public ReadOnly Property A_Imp_07(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim f = Me.dt740_154.A_Imp_07Column
                Dim item = Me(f)
                ' The result is held in s rather than assigned to the property name, because
                ' Return leaves immediately and the write-back guard must run first.
                Dim s = GetFieldDec(item, Me.dt740_154.A_Imp_07Column.ColumnName, bolNegative)

                ' Uses the same guard as the plain getter, so both overloads leave the row in the
                ' same state after a read.
                If Not Object.Equals(Me(f), item) Then Me(f) = item
                Return s
            End Get
        End Property

        ''' <summary>
        ''' Same read/write pattern as A_Imp_07, applied to the A_Imp_08 column.
        ''' </summary>
        Public Property A_Imp_08 As Decimal
            Get
                Dim f = Me.dt740_154.A_Imp_08Column
                Dim item = Me(f)
                A_Imp_08 = GetFieldDec(item, Me.dt740_154.A_Imp_08Column.ColumnName, False)

                If Not Object.Equals(Me(f), item) Then Me(f) = item
            End Get
            Set(value As Decimal)
                Dim f = Me.dt740_154.A_Imp_08Column
                Dim item = Me(f)
                Me.SetField(Of Decimal)(item, value, Me.dt740_154.A_Imp_08Column.ColumnName)

                Me(f) = item
            End Set
        End Property

        ''' <summary>
        ''' Flagged read of A_Imp_08. Passing False here gives the same value as the plain getter
        ''' above.
        ''' </summary>
        Public ReadOnly Property A_Imp_08(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim f = Me.dt740_154.A_Imp_08Column
                Dim item = Me(f)
                Dim s = GetFieldDec(item, Me.dt740_154.A_Imp_08Column.ColumnName, bolNegative)

                If Not Object.Equals(Me(f), item) Then Me(f) = item
                Return s
            End Get
        End Property

        ''' <summary>
        ''' Decimal column A_Imp_09, read through GetFieldDec with the flag fixed to False and
        ''' written without validation.
        ''' </summary>
        Public Property A_Imp_09 As Decimal
            Get
                Dim f = Me.dt740_154.A_Imp_09Column
                Dim item = Me(f)
                A_Imp_09 = GetFieldDec(item, Me.dt740_154.A_Imp_09Column.ColumnName, False)

                If Not Object.Equals(Me(f), item) Then Me(f) = item
            End Get
            Set(value As Decimal)
                Dim f = Me.dt740_154.A_Imp_09Column
                Dim item = Me(f)
                Me.SetField(Of Decimal)(item, value, Me.dt740_154.A_Imp_09Column.ColumnName)

                Me(f) = item
            End Set
        End Property

        ''' <summary>
        ''' Flagged overload for A_Imp_09. It stores into s before the guarded write-back, then
        ''' returns.
        ''' </summary>
        Public ReadOnly Property A_Imp_09(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim f = Me.dt740_154.A_Imp_09Column
                Dim item = Me(f)
                Dim s = GetFieldDec(item, Me.dt740_154.A_Imp_09Column.ColumnName, bolNegative)

                If Not Object.Equals(Me(f), item) Then Me(f) = item
                Return s
            End Get
        End Property

        ''' <summary>
        ''' Decimal column A_Imp_10, following the same copy, helper, write-back sequence.
        ''' </summary>
        Public Property A_Imp_10 As Decimal
            Get
                Dim f = Me.dt740_154.A_Imp_10Column
                Dim item = Me(f)
                A_Imp_10 = GetFieldDec(item, Me.dt740_154.A_Imp_10Column.ColumnName, False)

                If Not Object.Equals(Me(f), item) Then Me(f) = item
            End Get
            Set(value As Decimal)
                Dim f = Me.dt740_154.A_Imp_10Column
                Dim item = Me(f)
                Me.SetField(Of Decimal)(item, value, Me.dt740_154.A_Imp_10Column.ColumnName)

                Me(f) = item
            End Set
        End Property

        ''' <summary>
        ''' bolNegative for A_Imp_10 flows only into GetFieldDec. The write-back step does not
        ''' depend on it.
        ''' </summary>
        Public ReadOnly Property A_Imp_10(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim f = Me.dt740_154.A_Imp_10Column
                Dim item = Me(f)
                Dim s = GetFieldDec(item, Me.dt740_154.A_Imp_10Column.ColumnName, bolNegative)

                If Not Object.Equals(Me(f), item) Then Me(f) = item
                Return s
            End Get
        End Property

        ''' <summary>
        ''' Decimal column A_Imp_11. Its setter, like the other Decimal setters, always reassigns
        ''' the cell.
        ''' </summary>
        Public Property A_Imp_11 As Decimal
            Get
                Dim f = Me.dt740_154.A_Imp_11Column
                Dim item = Me(f)
                A_Imp_11 = GetFieldDec(item, Me.dt740_154.A_Imp_11Column.ColumnName, False)

                If Not Object.Equals(Me(f), item) Then Me(f) = item
            End Get
            Set(value As Decimal)
                Dim f = Me.dt740_154.A_Imp_11Column
                Dim item = Me(f)
                Me.SetField(Of Decimal)(item, value, Me.dt740_154.A_Imp_11Column.ColumnName)

                Me(f) = item
            End Set
        End Property

        ''' <summary>
        ''' Flagged overload for A_Imp_11.
        ''' </summary>
        Public ReadOnly Property A_Imp_11(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim f = Me.dt740_154.A_Imp_11Column
                Dim item = Me(f)
                Dim s = GetFieldDec(item, Me.dt740_154.A_Imp_11Column.ColumnName, bolNegative)

                If Not Object.Equals(Me(f), item) Then Me(f) = item
                Return s
            End Get
        End Property

        ''' <summary>
        ''' First of the A_Plus Decimal columns. Reading and writing are identical in structure to
        ''' the A_Imp columns; only the column differs.
        ''' </summary>
        Public Property A_Plus_11 As Decimal
            Get
                Dim f = Me.dt740_154.A_Plus_11Column
                Dim item = Me(f)
                A_Plus_11 = GetFieldDec(item, Me.dt740_154.A_Plus_11Column.ColumnName, False)

                If Not Object.Equals(Me(f), item) Then Me(f) = item
            End Get
            Set(value As Decimal)
                Dim f = Me.dt740_154.A_Plus_11Column
                Dim item = Me(f)
                Me.SetField(Of Decimal)(item, value, Me.dt740_154.A_Plus_11Column.ColumnName)

                Me(f) = item
            End Set
        End Property

        ''' <summary>
        ''' Flagged overload for A_Plus_11. A read through either overload can change the cell only
        ''' when item no longer equals the stored value.
        ''' </summary>
        Public ReadOnly Property A_Plus_11(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim f = Me.dt740_154.A_Plus_11Column
                Dim item = Me(f)
                Dim s = GetFieldDec(item, Me.dt740_154.A_Plus_11Column.ColumnName, bolNegative)

                If Not Object.Equals(Me(f), item) Then Me(f) = item
                Return s
            End Get
        End Property

        ''' <summary>
        ''' Decimal column A_Plus_12, with the plain getter fixed to a False flag.
        ''' </summary>
        Public Property A_Plus_12 As Decimal
            Get
                Dim f = Me.dt740_154.A_Plus_12Column
                Dim item = Me(f)
                A_Plus_12 = GetFieldDec(item, Me.dt740_154.A_Plus_12Column.ColumnName, False)

                If Not Object.Equals(Me(f), item) Then Me(f) = item
            End Get
            Set(value As Decimal)
                Dim f = Me.dt740_154.A_Plus_12Column
                Dim item = Me(f)
                Me.SetField(Of Decimal)(item, value, Me.dt740_154.A_Plus_12Column.ColumnName)

                Me(f) = item
            End Set
        End Property

        ''' <summary>
        ''' Flagged overload for A_Plus_12.
        ''' </summary>
        Public ReadOnly Property A_Plus_12(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim f = Me.dt740_154.A_Plus_12Column
                Dim item = Me(f)
                Dim s = GetFieldDec(item, Me.dt740_154.A_Plus_12Column.ColumnName, bolNegative)

                If Not Object.Equals(Me(f), item) Then Me(f) = item
                Return s
            End Get
        End Property

        ''' <summary>
        ''' Decimal column A_Plus_13.
        ''' </summary>
        Public Property A_Plus_13 As Decimal
            Get
                Dim f = Me.dt740_154.A_Plus_13Column
                Dim item = Me(f)
                A_Plus_13 = GetFieldDec(item, Me.dt740_154.A_Plus_13Column.ColumnName, False)

                If Not Object.Equals(Me(f), item) Then Me(f) = item
            End Get
            Set(value As Decimal)
                Dim f = Me.dt740_154.A_Plus_13Column
                Dim item = Me(f)
                Me.SetField(Of Decimal)(item, value, Me.dt740_154.A_Plus_13Column.ColumnName)

                Me(f) = item
            End Set
        End Property

        ''' <summary>
        ''' Flagged overload for A_Plus_13.
        ''' </summary>
        Public ReadOnly Property A_Plus_13(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim f = Me.dt740_154.A_Plus_13Column
                Dim item = Me(f)
                Dim s = GetFieldDec(item, Me.dt740_154.A_Plus_13Column.ColumnName, bolNegative)

                If Not Object.Equals(Me(f), item) Then Me(f) = item
                Return s
            End Get
        End Property

        ''' <summary>
        ''' Decimal column A_Plus_14.
        ''' </summary>
        Public Property A_Plus_14 As Decimal
            Get
                Dim f = Me.dt740_154.A_Plus_14Column
                Dim item = Me(f)
                A_Plus_14 = GetFieldDec(item, Me.dt740_154.A_Plus_14Column.ColumnName, False)

                If Not Object.Equals(Me(f), item) Then Me(f) = item
            End Get
            Set(value As Decimal)
                Dim f = Me.dt740_154.A_Plus_14Column
                Dim item = Me(f)
                Me.SetField(Of Decimal)(item, value, Me.dt740_154.A_Plus_14Column.ColumnName)

                Me(f) = item
            End Set
        End Property

        ''' <summary>
        ''' Flagged overload for A_Plus_14.
        ''' </summary>
        Public ReadOnly Property A_Plus_14(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim f = Me.dt740_154.A_Plus_14Column
                Dim item = Me(f)
                Dim s = GetFieldDec(item, Me.dt740_154.A_Plus_14Column.ColumnName, bolNegative)

                If Not Object.Equals(Me(f), item) Then Me(f) = item
                Return s
            End Get
        End Property

        ''' <summary>
        ''' Decimal column A_Plus_15, the last of the A_Plus group.
        ''' </summary>
        Public Property A_Plus_15 As Decimal
            Get
                Dim f = Me.dt740_154.A_Plus_15Column
                Dim item = Me(f)
                A_Plus_15 = GetFieldDec(item, Me.dt740_154.A_Plus_15Column.ColumnName, False)

                If Not Object.Equals(Me(f), item) Then Me(f) = item
            End Get
            Set(value As Decimal)
                Dim f = Me.dt740_154.A_Plus_15Column
                Dim item = Me(f)
                Me.SetField(Of Decimal)(item, value, Me.dt740_154.A_Plus_15Column.ColumnName)

                Me(f) = item
            End Set
        End Property

        ''' <summary>
        ''' Flagged overload for A_Plus_15.
        ''' </summary>
        Public ReadOnly Property A_Plus_15(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim f = Me.dt740_154.A_Plus_15Column
                Dim item = Me(f)
                Dim s = GetFieldDec(item, Me.dt740_154.A_Plus_15Column.ColumnName, bolNegative)

                If Not Object.Equals(Me(f), item) Then Me(f) = item
                Return s
            End Get
        End Property

        ''' <summary>
        ''' Short code column restricted to 0 and 1, read through GetFieldShort.
        ''' </summary>
        Public Property Calc_A_07 As Short
            Get
                Dim f = Me.dt740_154.Calc_A_07Column
                Dim item = Me(f)
                Calc_A_07 = GetFieldShort(item, Me.dt740_154.Calc_A_07Column.ColumnName)

                If Not Object.Equals(Me(f), item) Then Me(f) = item
            End Get
            Set(value As Short)
                ' The list "0|1" admits exactly 0 and 1. For example, 2 gives "2", which is
                ' absent. 10 gives "10", which is also absent because the list contains "0|1", not
                ' "10". Rejected values leave the cell as it was.
                If Not "0|1".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_A_07 della tabella 740_154", value.ToString))
                    Exit Property
                End If
                Dim f = Me.dt740_154.Calc_A_07Column
                Dim item = Me(f)
                Me.SetField(Of Short)(item, value, Me.dt740_154.Calc_A_07Column.ColumnName)

                ' The accepted code is written back unconditionally, as in every Short setter in
                ' this row class.
                Me(f) = item
            End Set
        End Property

        ''' <summary>
        ''' Decimal column A_07_11, handled like the other amount columns and with no link in code
        ''' to Calc_A_07's value.
        ''' </summary>
        Public Property A_07_11 As Decimal
            Get
                Dim f = Me.dt740_154.A_07_11Column
                Dim item = Me(f)
                A_07_11 = GetFieldDec(item, Me.dt740_154.A_07_11Column.ColumnName, False)

                If Not Object.Equals(Me(f), item) Then Me(f) = item
            End Get
            Set(value As Decimal)
                Dim f = Me.dt740_154.A_07_11Column
                Dim item = Me(f)
                Me.SetField(Of Decimal)(item, value, Me.dt740_154.A_07_11Column.ColumnName)

                Me(f) = item
            End Set
        End Property

        ''' <summary>
        ''' Flagged overload for A_07_11.
        ''' </summary>
        Public ReadOnly Property A_07_11(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim f = Me.dt740_154.A_07_11Column
                Dim item = Me(f)
                Dim s = GetFieldDec(item, Me.dt740_154.A_07_11Column.ColumnName, bolNegative)

                If Not Object.Equals(Me(f), item) Then Me(f) = item
                Return s
            End Get
        End Property

        ''' <summary>
        ''' Short code column Calc_A_08, with 0 and 1 as its only accepted codes.
        ''' </summary>
        Public Property Calc_A_08 As Short
            Get
                Dim f = Me.dt740_154.Calc_A_08Column
                Dim item = Me(f)
                Calc_A_08 = GetFieldShort(item, Me.dt740_154.Calc_A_08Column.ColumnName)

                If Not Object.Equals(Me(f), item) Then Me(f) = item
            End Get
            Set(value As Short)
                ' Same two-code substring check as Calc_A_07. Any other Short, for instance 3,
                ' shows the message and exits before the cell is read.
                If Not "0|1".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_A_08 della tabella 740_154", value.ToString))
                    Exit Property
                End If
                Dim f = Me.dt740_154.Calc_A_08Column
                Dim item = Me(f)
                Me.SetField(Of Short)(item, value, Me.dt740_154.Calc_A_08Column.ColumnName)

                Me(f) = item
            End Set
        End Property

        ''' <summary>
        ''' Decimal column A_08_11.
        ''' </summary>
        Public Property A_08_11 As Decimal
            Get
                Dim f = Me.dt740_154.A_08_11Column
                Dim item = Me(f)
                A_08_11 = GetFieldDec(item, Me.dt740_154.A_08_11Column.ColumnName, False)

                If Not Object.Equals(Me(f), item) Then Me(f) = item
            End Get
            Set(value As Decimal)
                Dim f = Me.dt740_154.A_08_11Column
                Dim item = Me(f)
                Me.SetField(Of Decimal)(item, value, Me.dt740_154.A_08_11Column.ColumnName)

                Me(f) = item
            End Set
        End Property

        ''' <summary>
        ''' Flagged overload for A_08_11.
        ''' </summary>
        Public ReadOnly Property A_08_11(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim f = Me.dt740_154.A_08_11Column
                Dim item = Me(f)
                Dim s = GetFieldDec(item, Me.dt740_154.A_08_11Column.ColumnName, bolNegative)

                If Not Object.Equals(Me(f), item) Then Me(f) = item
                Return s
            End Get
        End Property

        ''' <summary>
        ''' Decimal column A_08_12.
        ''' </summary>
        Public Property A_08_12 As Decimal
            Get
                Dim f = Me.dt740_154.A_08_12Column
                Dim item = Me(f)
                A_08_12 = GetFieldDec(item, Me.dt740_154.A_08_12Column.ColumnName, False)

                If Not Object.Equals(Me(f), item) Then Me(f) = item
            End Get
            Set(value As Decimal)
                Dim f = Me.dt740_154.A_08_12Column
                Dim item = Me(f)
                Me.SetField(Of Decimal)(item, value, Me.dt740_154.A_08_12Column.ColumnName)

                Me(f) = item
            End Set
        End Property

        ''' <summary>
        ''' Flagged overload for A_08_12.
        ''' </summary>
        Public ReadOnly Property A_08_12(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim f = Me.dt740_154.A_08_12Column
                Dim item = Me(f)
                Dim s = GetFieldDec(item, Me.dt740_154.A_08_12Column.ColumnName, bolNegative)

                If Not Object.Equals(Me(f), item) Then Me(f) = item
                Return s
            End Get
        End Property

        ''' <summary>
        ''' Short code column Calc_A_09, with accepted codes 0 and 1.
        ''' </summary>
        Public Property Calc_A_09 As Short
            Get
                Dim f = Me.dt740_154.Calc_A_09Column
                Dim item = Me(f)
                Calc_A_09 = GetFieldShort(item, Me.dt740_154.Calc_A_09Column.ColumnName)

                If Not Object.Equals(Me(f), item) Then Me(f) = item
            End Get
            Set(value As Short)
                ' Rejection happens before the cell is fetched, so a rejected write never reaches
                ' SetField.
                If Not "0|1".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_A_09 della tabella 740_154", value.ToString))
                    Exit Property
                End If
                Dim f = Me.dt740_154.Calc_A_09Column
                Dim item = Me(f)
                Me.SetField(Of Short)(item, value, Me.dt740_154.Calc_A_09Column.ColumnName)

                Me(f) = item
            End Set
        End Property

        ''' <summary>
        ''' Decimal column A_09_11.
        ''' </summary>
        Public Property A_09_11 As Decimal
            Get
                Dim f = Me.dt740_154.A_09_11Column
                Dim item = Me(f)
                A_09_11 = GetFieldDec(item, Me.dt740_154.A_09_11Column.ColumnName, False)

                If Not Object.Equals(Me(f), item) Then Me(f) = item
            End Get
            Set(value As Decimal)
                Dim f = Me.dt740_154.A_09_11Column
                Dim item = Me(f)
                Me.SetField(Of Decimal)(item, value, Me.dt740_154.A_09_11Column.ColumnName)

                Me(f) = item
            End Set
        End Property

        ''' <summary>
        ''' Flagged overload for A_09_11.
        ''' </summary>
        Public ReadOnly Property A_09_11(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim f = Me.dt740_154.A_09_11Column
                Dim item = Me(f)
                Dim s = GetFieldDec(item, Me.dt740_154.A_09_11Column.ColumnName, bolNegative)

                If Not Object.Equals(Me(f), item) Then Me(f) = item
                Return s
            End Get
        End Property

        ''' <summary>
        ''' Decimal column A_09_12.
        ''' </summary>
        Public Property A_09_12 As Decimal
            Get
                Dim f = Me.dt740_154.A_09_12Column
                Dim item = Me(f)
                A_09_12 = GetFieldDec(item, Me.dt740_154.A_09_12Column.ColumnName, False)

                If Not Object.Equals(Me(f), item) Then Me(f) = item
            End Get
            Set(value As Decimal)
                Dim f = Me.dt740_154.A_09_12Column
                Dim item = Me(f)
                Me.SetField(Of Decimal)(item, value, Me.dt740_154.A_09_12Column.ColumnName)

                Me(f) = item
            End Set
        End Property

        ''' <summary>
        ''' Flagged overload for A_09_12.
        ''' </summary>
        Public ReadOnly Property A_09_12(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim f = Me.dt740_154.A_09_12Column
                Dim item = Me(f)
                Dim s = GetFieldDec(item, Me.dt740_154.A_09_12Column.ColumnName, bolNegative)

                If Not Object.Equals(Me(f), item) Then Me(f) = item
                Return s
            End Get
        End Property

        ''' <summary>
        ''' Decimal column A_09_13.
        ''' </summary>
        Public Property A_09_13 As Decimal
            Get
                Dim f = Me.dt740_154.A_09_13Column
                Dim item = Me(f)
                A_09_13 = GetFieldDec(item, Me.dt740_154.A_09_13Column.ColumnName, False)

                If Not Object.Equals(Me(f), item) Then Me(f) = item
            End Get
            Set(value As Decimal)
                Dim f = Me.dt740_154.A_09_13Column
                Dim item = Me(f)
                Me.SetField(Of Decimal)(item, value, Me.dt740_154.A_09_13Column.ColumnName)

                Me(f) = item
            End Set
        End Property

        ''' <summary>
        ''' Flagged overload for A_09_13.
        ''' </summary>
        Public ReadOnly Property A_09_13(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim f = Me.dt740_154.A_09_13Column
                Dim item = Me(f)
                Dim s = GetFieldDec(item, Me.dt740_154.A_09_13Column.ColumnName, bolNegative)

                If Not Object.Equals(Me(f), item) Then Me(f) = item
                Return s
            End Get
        End Property

        ''' <summary>
        ''' Short code column Calc_A_10, accepting 0 and 1 (unlike A_Calc_10, which accepts 0 to 4).
        ''' </summary>
        Public Property Calc_A_10 As Short
            Get
                Dim f = Me.dt740_154.Calc_A_10Column
                Dim item = Me(f)
                Calc_A_10 = GetFieldShort(item, Me.dt740_154.Calc_A_10Column.ColumnName)

                If Not Object.Equals(Me(f), item) Then Me(f) = item
            End Get
            Set(value As Short)
                ' Two-code check: 1 passes, while 4, which A_Calc_10 would accept, is rejected
                ' here.
                If Not "0|1".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_A_10 della tabella 740_154", value.ToString))
                    Exit Property
                End If
                Dim f = Me.dt740_154.Calc_A_10Column
                Dim item = Me(f)
                Me.SetField(Of Short)(item, value, Me.dt740_154.Calc_A_10Column.ColumnName)

                Me(f) = item
            End Set
        End Property

        ''' <summary>
        ''' Decimal column A_10_11, the last read/write amount property of the row.
        ''' </summary>
        Public Property A_10_11 As Decimal
            Get
                Dim f = Me.dt740_154.A_10_11Column
                Dim item = Me(f)
                A_10_11 = GetFieldDec(item, Me.dt740_154.A_10_11Column.ColumnName, False)

                If Not Object.Equals(Me(f), item) Then Me(f) = item
            End Get
            Set(value As Decimal)
                Dim f = Me.dt740_154.A_10_11Column
                Dim item = Me(f)
                Me.SetField(Of Decimal)(item, value, Me.dt740_154.A_10_11Column.ColumnName)

                Me(f) = item
            End Set
        End Property

        ''' <summary>
        ''' Flagged overload for A_10_11. As in every overload, bolNegative is used only as
        ''' GetFieldDec's third argument.
        ''' </summary>
        Public ReadOnly Property A_10_11(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim f = Me.dt740_154.A_10_11Column
                Dim item = Me(f)
                Dim s = GetFieldDec(item, Me.dt740_154.A_10_11Column.ColumnName, bolNegative)

                ' The guarded write-back runs before Return, so the row is updated even though the
                ' caller gets only s.
                If Not Object.Equals(Me(f), item) Then Me(f) = item
                Return s
            End Get
        End Property


    End Class

End Class
