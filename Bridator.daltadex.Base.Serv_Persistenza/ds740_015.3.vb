' Exposes columns of a 740_015 table row as Long properties on the nested row class, sending every
' read through the base class's GetFieldLong and every write through SetField. Each column has a
' read-write property that reads with the flag False and a read-only overload that passes a
' caller-chosen flag to GetFieldLong. Each getter copies the cell into an Object local, lets the
' helper produce the result, then assigns the local back only when it no longer equals the cell.
' Each setter ends with an assignment to the row, so every write goes through the DataRow indexer
' and the table's column events.
Imports System
Imports System.Data
Imports System.ComponentModel
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_015
    Inherits DataSetBase

    Partial Public Class _740_015Row
        Inherits DataRowBase

        ''' <summary>
        ''' Read-write Long view of E11MaggPersColumn; its getter is the same code as
        ''' E11MaggPers(False), so the two always return the same number for the same cell.
        ''' </summary>
        Public Property E11MaggPers() As Long
            Get
                ' The cell is reached through the typed column object, and an empty cell arrives
                ' here as DBNull.Value, which is what the helper then receives.
                Dim myValue As Object = Me(Me.dt740_015.E11MaggPersColumn)
                ' The flag is fixed at False here; only the read-only overload below lets a caller
                ' choose it.
                E11MaggPers = Me.GetFieldLong(myValue, Me.dt740_015.E11MaggPersColumn.ColumnName, False)
                ' The object is written back after GetFieldLong only if it no longer matches the
                ' cell, so whatever is left in myValue then becomes the stored value. A plain read
                ' leaves the row state alone, and nothing that rejects or reacts to a write on
                ' this column runs for it.
                If Not Object.Equals(Me(Me.dt740_015.E11MaggPersColumn), myValue) Then Me(Me.dt740_015.E11MaggPersColumn) = myValue
            End Get
            Set(ByVal Value As Long)
                ' The setter starts from the current cell content, not from Value, so SetField is
                ' handed both the old content and the new Long.
                Dim myValue As Object = Me(Me.dt740_015.E11MaggPersColumn)
                ' The row receives whatever SetField leaves in myValue; if the old object is still
                ' there, the next line writes the old content back.
                Me.SetField(myValue, Value, Me.dt740_015.E11MaggPersColumn.ColumnName)
                ' Unlike the getter, this assignment always runs, so the table's ColumnChanging
                ' and ColumnChanged events are raised on every set, even for an unchanged number.
                Me(Me.dt740_015.E11MaggPersColumn) = myValue
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload: the same read path as the plain getter, but bolNegative reaches
        ''' GetFieldLong unchanged; it has no Set, so E11MaggPers(True) = x does not compile and
        ''' writes must use the plain property.
        ''' </summary>
        Public ReadOnly Property E11MaggPers(ByVal bolNegative As Boolean) As Long
            Get
                Dim myValue As Object = Me(Me.dt740_015.E11MaggPersColumn)
                ' bolNegative is the only difference from the plain getter, so E11MaggPers(True)
                ' and E11MaggPers(False) can differ only through GetFieldLong.
                E11MaggPers = Me.GetFieldLong(myValue, Me.dt740_015.E11MaggPersColumn.ColumnName, bolNegative)
                ' The comparison reads the cell again rather than reusing the first read, so it
                ' checks against whatever the cell holds after the helper has run.
                If Not Object.Equals(Me(Me.dt740_015.E11MaggPersColumn), myValue) Then Me(Me.dt740_015.E11MaggPersColumn) = myValue
            End Get
        End Property

        ''' <summary>
        ''' The E11SpeseDip pair reads and writes only its own cell; nothing in these accessors
        ''' links it to E11MaggPers or to E11.
        ''' </summary>
        Public Property E11SpeseDip() As Long
            Get
                ' On a row whose RowState is Deleted, this first read throws
                ' DeletedRowInaccessibleException before any helper runs.
                Dim myValue As Object = Me(Me.dt740_015.E11SpeseDipColumn)
                E11SpeseDip = Me.GetFieldLong(myValue, Me.dt740_015.E11SpeseDipColumn.ColumnName, False)
                ' Object.Equals compares boxed values by value: a cell holding 1200 and a
                ' separately boxed Long 1200 in myValue are equal, so no write happens.
                If Not Object.Equals(Me(Me.dt740_015.E11SpeseDipColumn), myValue) Then Me(Me.dt740_015.E11SpeseDipColumn) = myValue
            End Get
            Set(ByVal Value As Long)
                Dim myValue As Object = Me(Me.dt740_015.E11SpeseDipColumn)
                ' Setting E11SpeseDip = 1200 on a cell holding 900: myValue starts as 900,
                ' SetField receives 900 and 1200, and the next line stores what myValue then
                ' holds.
                Me.SetField(myValue, Value, Me.dt740_015.E11SpeseDipColumn.ColumnName)
                Me(Me.dt740_015.E11SpeseDipColumn) = myValue
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload for E11SpeseDip; E11SpeseDip(False) runs exactly the same code as the
        ''' parameterless getter.
        ''' </summary>
        Public ReadOnly Property E11SpeseDip(ByVal bolNegative As Boolean) As Long
            Get
                Dim myValue As Object = Me(Me.dt740_015.E11SpeseDipColumn)
                E11SpeseDip = Me.GetFieldLong(myValue, Me.dt740_015.E11SpeseDipColumn.ColumnName, bolNegative)
                ' Object.Equals also compares runtime types: a boxed Integer 5 and a boxed Long 5
                ' are unequal, so if the helper swapped in another numeric type the row would be
                ' written even at the same number.
                If Not Object.Equals(Me(Me.dt740_015.E11SpeseDipColumn), myValue) Then Me(Me.dt740_015.E11SpeseDipColumn) = myValue
            End Get
        End Property

        ''' <summary>
        ''' This follows the same pattern for the E11 column. The getter writes the value back only
        ''' when it changed, so a plain read of E11 does not assign to the row.
        ''' </summary>
        Public Property E11() As Long
            Get
                Dim myValue As Object = Me(Me.dt740_015.E11Column)
                ' GetFieldLong both returns the property value and can alter myValue; the returned
                ' Long is what the caller sees, whether or not the cell is written.
                E11 = Me.GetFieldLong(myValue, Me.dt740_015.E11Column.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_015.E11Column), myValue) Then Me(Me.dt740_015.E11Column) = myValue
            End Get
            Set(ByVal Value As Long)
                Dim myValue As Object = Me(Me.dt740_015.E11Column)
                Me.SetField(myValue, Value, Me.dt740_015.E11Column.ColumnName)
                ' If the column is marked ReadOnly, this assignment throws ReadOnlyException for a
                ' row already in its table, and the cell keeps its old content.
                Me(Me.dt740_015.E11Column) = myValue
            End Set
        End Property

        ''' <summary>
        ''' Read-only E11 overload; because it has no setter, writes must use the parameterless E11
        ''' property.
        ''' </summary>
        Public ReadOnly Property E11(ByVal bolNegative As Boolean) As Long
            Get
                Dim myValue As Object = Me(Me.dt740_015.E11Column)
                E11 = Me.GetFieldLong(myValue, Me.dt740_015.E11Column.ColumnName, bolNegative)
                ' When the helper leaves myValue as it found it, Object.Equals returns True and
                ' the row is not touched, so RowState does not change on this read.
                If Not Object.Equals(Me(Me.dt740_015.E11Column), myValue) Then Me(Me.dt740_015.E11Column) = myValue
            End Get
        End Property

        ''' <summary>
        ''' This follows the same pattern for the E12 column. Writes end with an assignment to the
        ''' row. Reads assign only when the helper changed the value.
        ''' </summary>
        Public Property E12() As Long
            Get
                Dim myValue As Object = Me(Me.dt740_015.E12Column)
                E12 = Me.GetFieldLong(myValue, Me.dt740_015.E12Column.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_015.E12Column), myValue) Then Me(Me.dt740_015.E12Column) = myValue
            End Get
            Set(ByVal Value As Long)
                Dim myValue As Object = Me(Me.dt740_015.E12Column)
                Me.SetField(myValue, Value, Me.dt740_015.E12Column.ColumnName)
                ' The assignment goes through the DataRow indexer, so the column's type
                ' conversion, AllowDBNull and table constraints all apply to whatever myValue
                ' holds here.
                Me(Me.dt740_015.E12Column) = myValue
            End Set
        End Property

        ''' <summary>
        ''' Read-only E12 overload; E12(False) and E12 share identical code and give the same
        ''' result.
        ''' </summary>
        Public ReadOnly Property E12(ByVal bolNegative As Boolean) As Long
            Get
                Dim myValue As Object = Me(Me.dt740_015.E12Column)
                E12 = Me.GetFieldLong(myValue, Me.dt740_015.E12Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_015.E12Column), myValue) Then Me(Me.dt740_015.E12Column) = myValue
            End Get
        End Property

        ''' <summary>
        ''' The E13 pair follows the same read and write steps and touches only the E13 cell.
        ''' </summary>
        Public Property E13() As Long
            Get
                Dim myValue As Object = Me(Me.dt740_015.E13Column)
                E13 = Me.GetFieldLong(myValue, Me.dt740_015.E13Column.ColumnName, False)
                ' Reading E13 from a cell holding 40: myValue is 40, and if GetFieldLong leaves it
                ' in place, Object.Equals(40, 40) is True and the row is left alone.
                If Not Object.Equals(Me(Me.dt740_015.E13Column), myValue) Then Me(Me.dt740_015.E13Column) = myValue
            End Get
            Set(ByVal Value As Long)
                Dim myValue As Object = Me(Me.dt740_015.E13Column)
                ' SetField receives the cell's previous content along with the new Long, so the
                ' stored result can depend on both.
                Me.SetField(myValue, Value, Me.dt740_015.E13Column.ColumnName)
                Me(Me.dt740_015.E13Column) = myValue
            End Set
        End Property

        ''' <summary>
        ''' Read-only E13 overload; only the flag passed to GetFieldLong differs from the plain
        ''' getter.
        ''' </summary>
        Public ReadOnly Property E13(ByVal bolNegative As Boolean) As Long
            Get
                Dim myValue As Object = Me(Me.dt740_015.E13Column)
                E13 = Me.GetFieldLong(myValue, Me.dt740_015.E13Column.ColumnName, bolNegative)
                ' Here, too, the write-back is skipped whenever the local still equals the cell,
                ' so repeated reads of an unchanged cell raise no column events.
                If Not Object.Equals(Me(Me.dt740_015.E13Column), myValue) Then Me(Me.dt740_015.E13Column) = myValue
            End Get
        End Property

        ''' <summary>
        ''' The E14 pair uses the same pattern and reads or writes only the E14 cell.
        ''' </summary>
        Public Property E14() As Long
            Get
                Dim myValue As Object = Me(Me.dt740_015.E14Column)
                E14 = Me.GetFieldLong(myValue, Me.dt740_015.E14Column.ColumnName, False)
                ' If the column is ReadOnly and the helper changed myValue, this write throws
                ' during what the caller sees as a plain read.
                If Not Object.Equals(Me(Me.dt740_015.E14Column), myValue) Then Me(Me.dt740_015.E14Column) = myValue
            End Get
            Set(ByVal Value As Long)
                Dim myValue As Object = Me(Me.dt740_015.E14Column)
                ' Setting E14 = 300 on a cell holding 250: myValue starts as 250, SetField gets
                ' 250 and 300, and the following line stores whatever myValue holds after it.
                Me.SetField(myValue, Value, Me.dt740_015.E14Column.ColumnName)
                Me(Me.dt740_015.E14Column) = myValue
            End Set
        End Property

        ''' <summary>
        ''' Read-only E14 overload; callers choose the flag, and writes must still use E14.
        ''' </summary>
        Public ReadOnly Property E14(ByVal bolNegative As Boolean) As Long
            Get
                Dim myValue As Object = Me(Me.dt740_015.E14Column)
                E14 = Me.GetFieldLong(myValue, Me.dt740_015.E14Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_015.E14Column), myValue) Then Me(Me.dt740_015.E14Column) = myValue
            End Get
        End Property

        ''' <summary>
        ''' The E15Altre pair reads and writes only its own cell; these accessors do not combine it
        ''' with any other E15 column.
        ''' </summary>
        Public Property E15Altre() As Long
            Get
                Dim myValue As Object = Me(Me.dt740_015.E15AltreColumn)
                E15Altre = Me.GetFieldLong(myValue, Me.dt740_015.E15AltreColumn.ColumnName, False)
                ' For an empty cell myValue is DBNull.Value; if the helper replaced it with a
                ' boxed 0, Object.Equals(DBNull.Value, 0) would be False, so 0 would be written to
                ' the row during a read.
                If Not Object.Equals(Me(Me.dt740_015.E15AltreColumn), myValue) Then Me(Me.dt740_015.E15AltreColumn) = myValue
            End Get
            Set(ByVal Value As Long)
                Dim myValue As Object = Me(Me.dt740_015.E15AltreColumn)
                Me.SetField(myValue, Value, Me.dt740_015.E15AltreColumn.ColumnName)
                Me(Me.dt740_015.E15AltreColumn) = myValue
            End Set
        End Property

        ''' <summary>
        ''' Read-only E15Altre overload; E15Altre(False) runs the same code as the plain getter.
        ''' </summary>
        Public ReadOnly Property E15Altre(ByVal bolNegative As Boolean) As Long
            Get
                Dim myValue As Object = Me(Me.dt740_015.E15AltreColumn)
                E15Altre = Me.GetFieldLong(myValue, Me.dt740_015.E15AltreColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_015.E15AltreColumn), myValue) Then Me(Me.dt740_015.E15AltreColumn) = myValue
            End Get
        End Property

        ''' <summary>
        ''' The E15Altre75 pair follows the same steps; its accessors read and write only the
        ''' E15Altre75 cell.
        ''' </summary>
        Public Property E15Altre75() As Long
            Get
                Dim myValue As Object = Me(Me.dt740_015.E15Altre75Column)
                E15Altre75 = Me.GetFieldLong(myValue, Me.dt740_015.E15Altre75Column.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_015.E15Altre75Column), myValue) Then Me(Me.dt740_015.E15Altre75Column) = myValue
            End Get
            Set(ByVal Value As Long)
                Dim myValue As Object = Me(Me.dt740_015.E15Altre75Column)
                ' The Long passed in is not stored directly; only the object SetField leaves in
                ' myValue reaches the row.
                Me.SetField(myValue, Value, Me.dt740_015.E15Altre75Column.ColumnName)
                Me(Me.dt740_015.E15Altre75Column) = myValue
            End Set
        End Property

        ''' <summary>
        ''' Read-only E15Altre75 overload; it has no setter, so assigning through it does not
        ''' compile.
        ''' </summary>
        Public ReadOnly Property E15Altre75(ByVal bolNegative As Boolean) As Long
            Get
                Dim myValue As Object = Me(Me.dt740_015.E15Altre75Column)
                E15Altre75 = Me.GetFieldLong(myValue, Me.dt740_015.E15Altre75Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_015.E15Altre75Column), myValue) Then Me(Me.dt740_015.E15Altre75Column) = myValue
            End Get
        End Property

        ''' <summary>
        ''' The accessors here compute nothing for E15AltreCalc; they store and return the cell like
        ''' every other column in this class.
        ''' </summary>
        Public Property E15AltreCalc() As Long
            Get
                Dim myValue As Object = Me(Me.dt740_015.E15AltreCalcColumn)
                E15AltreCalc = Me.GetFieldLong(myValue, Me.dt740_015.E15AltreCalcColumn.ColumnName, False)
                ' The same conditional write-back applies, so reading E15AltreCalc writes to the
                ' row only when the helper changed the local.
                If Not Object.Equals(Me(Me.dt740_015.E15AltreCalcColumn), myValue) Then Me(Me.dt740_015.E15AltreCalcColumn) = myValue
            End Get
            Set(ByVal Value As Long)
                Dim myValue As Object = Me(Me.dt740_015.E15AltreCalcColumn)
                Me.SetField(myValue, Value, Me.dt740_015.E15AltreCalcColumn.ColumnName)
                Me(Me.dt740_015.E15AltreCalcColumn) = myValue
            End Set
        End Property

        ''' <summary>
        ''' Read-only E15AltreCalc overload; the flag goes to GetFieldLong as given.
        ''' </summary>
        Public ReadOnly Property E15AltreCalc(ByVal bolNegative As Boolean) As Long
            Get
                Dim myValue As Object = Me(Me.dt740_015.E15AltreCalcColumn)
                E15AltreCalc = Me.GetFieldLong(myValue, Me.dt740_015.E15AltreCalcColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_015.E15AltreCalcColumn), myValue) Then Me(Me.dt740_015.E15AltreCalcColumn) = myValue
            End Get
        End Property

        ''' <summary>
        ''' The E15SpeseAdd pair follows the same pattern and touches only its own cell.
        ''' </summary>
        Public Property E15SpeseAdd() As Long
            Get
                Dim myValue As Object = Me(Me.dt740_015.E15SpeseAddColumn)
                E15SpeseAdd = Me.GetFieldLong(myValue, Me.dt740_015.E15SpeseAddColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_015.E15SpeseAddColumn), myValue) Then Me(Me.dt740_015.E15SpeseAddColumn) = myValue
            End Get
            Set(ByVal Value As Long)
                Dim myValue As Object = Me(Me.dt740_015.E15SpeseAddColumn)
                ' If SetField throws, the assignment below never runs and the cell keeps its
                ' previous content.
                Me.SetField(myValue, Value, Me.dt740_015.E15SpeseAddColumn.ColumnName)
                Me(Me.dt740_015.E15SpeseAddColumn) = myValue
            End Set
        End Property

        ''' <summary>
        ''' Read-only E15SpeseAdd overload; E15SpeseAdd(False) and E15SpeseAdd return the same
        ''' value.
        ''' </summary>
        Public ReadOnly Property E15SpeseAdd(ByVal bolNegative As Boolean) As Long
            Get
                Dim myValue As Object = Me(Me.dt740_015.E15SpeseAddColumn)
                E15SpeseAdd = Me.GetFieldLong(myValue, Me.dt740_015.E15SpeseAddColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_015.E15SpeseAddColumn), myValue) Then Me(Me.dt740_015.E15SpeseAddColumn) = myValue
            End Get
        End Property

        ''' <summary>
        ''' E15's accessors read and write only the E15 cell; they do not add up E15Altre,
        ''' E15Altre75, E15AltreCalc or E15SpeseAdd, so keeping those in step is up to whoever sets
        ''' them.
        ''' </summary>
        Public Property E15() As Long
            Get
                Dim myValue As Object = Me(Me.dt740_015.E15Column)
                E15 = Me.GetFieldLong(myValue, Me.dt740_015.E15Column.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_015.E15Column), myValue) Then Me(Me.dt740_015.E15Column) = myValue
            End Get
            Set(ByVal Value As Long)
                Dim myValue As Object = Me(Me.dt740_015.E15Column)
                Me.SetField(myValue, Value, Me.dt740_015.E15Column.ColumnName)
                ' Since this write always runs, setting E15 to the number it already holds still
                ' goes through the indexer and raises the column events.
                Me(Me.dt740_015.E15Column) = myValue
            End Set
        End Property

        ''' <summary>
        ''' Read-only E15 overload; the flag reaches GetFieldLong unchanged.
        ''' </summary>
        Public ReadOnly Property E15(ByVal bolNegative As Boolean) As Long
            Get
                Dim myValue As Object = Me(Me.dt740_015.E15Column)
                E15 = Me.GetFieldLong(myValue, Me.dt740_015.E15Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_015.E15Column), myValue) Then Me(Me.dt740_015.E15Column) = myValue
            End Get
        End Property

        ''' <summary>
        ''' The E16Man pair reads and writes only its own cell, in the same order as the other
        ''' columns.
        ''' </summary>
        Public Property E16Man() As Long
            Get
                Dim myValue As Object = Me(Me.dt740_015.E16ManColumn)
                E16Man = Me.GetFieldLong(myValue, Me.dt740_015.E16ManColumn.ColumnName, False)
                ' Reading the cell again here means a change the helper made directly to the row
                ' is compared against, not the value read at the start.
                If Not Object.Equals(Me(Me.dt740_015.E16ManColumn), myValue) Then Me(Me.dt740_015.E16ManColumn) = myValue
            End Get
            Set(ByVal Value As Long)
                Dim myValue As Object = Me(Me.dt740_015.E16ManColumn)
                Me.SetField(myValue, Value, Me.dt740_015.E16ManColumn.ColumnName)
                Me(Me.dt740_015.E16ManColumn) = myValue
            End Set
        End Property

        ''' <summary>
        ''' Read-only E16Man overload; writes must go through E16Man.
        ''' </summary>
        Public ReadOnly Property E16Man(ByVal bolNegative As Boolean) As Long
            Get
                Dim myValue As Object = Me(Me.dt740_015.E16ManColumn)
                E16Man = Me.GetFieldLong(myValue, Me.dt740_015.E16ManColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_015.E16ManColumn), myValue) Then Me(Me.dt740_015.E16ManColumn) = myValue
            End Get
        End Property

        ''' <summary>
        ''' The E16DiCui pair follows the same steps; nothing in these accessors ties it to E16Man
        ''' or E16Altre.
        ''' </summary>
        Public Property E16DiCui() As Long
            Get
                Dim myValue As Object = Me(Me.dt740_015.E16DiCuiColumn)
                E16DiCui = Me.GetFieldLong(myValue, Me.dt740_015.E16DiCuiColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_015.E16DiCuiColumn), myValue) Then Me(Me.dt740_015.E16DiCuiColumn) = myValue
            End Get
            Set(ByVal Value As Long)
                Dim myValue As Object = Me(Me.dt740_015.E16DiCuiColumn)
                ' SetField works on a copy of the cell reference held in myValue, and the row is
                ' updated only by the assignment that follows.
                Me.SetField(myValue, Value, Me.dt740_015.E16DiCuiColumn.ColumnName)
                Me(Me.dt740_015.E16DiCuiColumn) = myValue
            End Set
        End Property

        ''' <summary>
        ''' Read-only E16DiCui overload; E16DiCui(False) equals E16DiCui for the same cell.
        ''' </summary>
        Public ReadOnly Property E16DiCui(ByVal bolNegative As Boolean) As Long
            Get
                Dim myValue As Object = Me(Me.dt740_015.E16DiCuiColumn)
                E16DiCui = Me.GetFieldLong(myValue, Me.dt740_015.E16DiCuiColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_015.E16DiCuiColumn), myValue) Then Me(Me.dt740_015.E16DiCuiColumn) = myValue
            End Get
        End Property

        ''' <summary>
        ''' The E16Altre pair uses the same read and write path for its own cell.
        ''' </summary>
        Public Property E16Altre() As Long
            Get
                Dim myValue As Object = Me(Me.dt740_015.E16AltreColumn)
                E16Altre = Me.GetFieldLong(myValue, Me.dt740_015.E16AltreColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_015.E16AltreColumn), myValue) Then Me(Me.dt740_015.E16AltreColumn) = myValue
            End Get
            Set(ByVal Value As Long)
                Dim myValue As Object = Me(Me.dt740_015.E16AltreColumn)
                Me.SetField(myValue, Value, Me.dt740_015.E16AltreColumn.ColumnName)
                Me(Me.dt740_015.E16AltreColumn) = myValue
            End Set
        End Property

        ''' <summary>
        ''' Read-only E16Altre overload; only the flag differs from the plain getter.
        ''' </summary>
        Public ReadOnly Property E16Altre(ByVal bolNegative As Boolean) As Long
            Get
                Dim myValue As Object = Me(Me.dt740_015.E16AltreColumn)
                E16Altre = Me.GetFieldLong(myValue, Me.dt740_015.E16AltreColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_015.E16AltreColumn), myValue) Then Me(Me.dt740_015.E16AltreColumn) = myValue
            End Get
        End Property

        ''' <summary>
        ''' E16_Ded is read and written here like any other column; no property shown derives it
        ''' from the other E16 values.
        ''' </summary>
        Public Property E16_Ded() As Long
            Get
                Dim myValue As Object = Me(Me.dt740_015.E16_DedColumn)
                E16_Ded = Me.GetFieldLong(myValue, Me.dt740_015.E16_DedColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_015.E16_DedColumn), myValue) Then Me(Me.dt740_015.E16_DedColumn) = myValue
            End Get
            Set(ByVal Value As Long)
                Dim myValue As Object = Me(Me.dt740_015.E16_DedColumn)
                Me.SetField(myValue, Value, Me.dt740_015.E16_DedColumn.ColumnName)
                ' Assigning DBNull.Value to a column whose AllowDBNull is False throws
                ' NoNullAllowedException, so a DBNull left in myValue would fail at this line.
                Me(Me.dt740_015.E16_DedColumn) = myValue
            End Set
        End Property

        ''' <summary>
        ''' Read-only E16_Ded overload; the flag goes straight to GetFieldLong.
        ''' </summary>
        Public ReadOnly Property E16_Ded(ByVal bolNegative As Boolean) As Long
            Get
                Dim myValue As Object = Me(Me.dt740_015.E16_DedColumn)
                E16_Ded = Me.GetFieldLong(myValue, Me.dt740_015.E16_DedColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_015.E16_DedColumn), myValue) Then Me(Me.dt740_015.E16_DedColumn) = myValue
            End Get
        End Property

        ''' <summary>
        ''' The E17DiCui pair follows the same pattern and reads or writes only its own cell.
        ''' </summary>
        Public Property E17DiCui() As Long
            Get
                Dim myValue As Object = Me(Me.dt740_015.E17DiCuiColumn)
                E17DiCui = Me.GetFieldLong(myValue, Me.dt740_015.E17DiCuiColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_015.E17DiCuiColumn), myValue) Then Me(Me.dt740_015.E17DiCuiColumn) = myValue
            End Get
            Set(ByVal Value As Long)
                Dim myValue As Object = Me(Me.dt740_015.E17DiCuiColumn)
                Me.SetField(myValue, Value, Me.dt740_015.E17DiCuiColumn.ColumnName)
                Me(Me.dt740_015.E17DiCuiColumn) = myValue
            End Set
        End Property

        ''' <summary>
        ''' Read-only E17DiCui overload; it has no setter.
        ''' </summary>
        Public ReadOnly Property E17DiCui(ByVal bolNegative As Boolean) As Long
            Get
                Dim myValue As Object = Me(Me.dt740_015.E17DiCuiColumn)
                E17DiCui = Me.GetFieldLong(myValue, Me.dt740_015.E17DiCuiColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_015.E17DiCuiColumn), myValue) Then Me(Me.dt740_015.E17DiCuiColumn) = myValue
            End Get
        End Property

        ''' <summary>
        ''' The E17AltreSpeForm pair uses the same steps for its own cell.
        ''' </summary>
        Public Property E17AltreSpeForm() As Long
            Get
                Dim myValue As Object = Me(Me.dt740_015.E17AltreSpeFormColumn)
                E17AltreSpeForm = Me.GetFieldLong(myValue, Me.dt740_015.E17AltreSpeFormColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_015.E17AltreSpeFormColumn), myValue) Then Me(Me.dt740_015.E17AltreSpeFormColumn) = myValue
            End Get
            Set(ByVal Value As Long)
                Dim myValue As Object = Me(Me.dt740_015.E17AltreSpeFormColumn)
                Me.SetField(myValue, Value, Me.dt740_015.E17AltreSpeFormColumn.ColumnName)
                Me(Me.dt740_015.E17AltreSpeFormColumn) = myValue
            End Set
        End Property

        ''' <summary>
        ''' Read-only E17AltreSpeForm overload; E17AltreSpeForm(False) runs the plain getter's code.
        ''' </summary>
        Public ReadOnly Property E17AltreSpeForm(ByVal bolNegative As Boolean) As Long
            Get
                Dim myValue As Object = Me(Me.dt740_015.E17AltreSpeFormColumn)
                E17AltreSpeForm = Me.GetFieldLong(myValue, Me.dt740_015.E17AltreSpeFormColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_015.E17AltreSpeFormColumn), myValue) Then Me(Me.dt740_015.E17AltreSpeFormColumn) = myValue
            End Get
        End Property

        ''' <summary>
        ''' The E17Altre pair reads and writes only its own cell, with the same conditional write on
        ''' reads.
        ''' </summary>
        Public Property E17Altre() As Long
            Get
                Dim myValue As Object = Me(Me.dt740_015.E17AltreColumn)
                E17Altre = Me.GetFieldLong(myValue, Me.dt740_015.E17AltreColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_015.E17AltreColumn), myValue) Then Me(Me.dt740_015.E17AltreColumn) = myValue
            End Get
            Set(ByVal Value As Long)
                Dim myValue As Object = Me(Me.dt740_015.E17AltreColumn)
                Me.SetField(myValue, Value, Me.dt740_015.E17AltreColumn.ColumnName)
                Me(Me.dt740_015.E17AltreColumn) = myValue
            End Set
        End Property

        ''' <summary>
        ''' Read-only E17Altre overload; the caller's flag reaches GetFieldLong unchanged.
        ''' </summary>
        Public ReadOnly Property E17Altre(ByVal bolNegative As Boolean) As Long
            Get
                Dim myValue As Object = Me(Me.dt740_015.E17AltreColumn)
                E17Altre = Me.GetFieldLong(myValue, Me.dt740_015.E17AltreColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_015.E17AltreColumn), myValue) Then Me(Me.dt740_015.E17AltreColumn) = myValue
            End Get
        End Property

        ''' <summary>
        ''' The E17Man pair follows the same pattern for its own cell.
        ''' </summary>
        Public Property E17Man() As Long
            Get
                Dim myValue As Object = Me(Me.dt740_015.E17ManColumn)
                E17Man = Me.GetFieldLong(myValue, Me.dt740_015.E17ManColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_015.E17ManColumn), myValue) Then Me(Me.dt740_015.E17ManColumn) = myValue
            End Get
            Set(ByVal Value As Long)
                Dim myValue As Object = Me(Me.dt740_015.E17ManColumn)
                Me.SetField(myValue, Value, Me.dt740_015.E17ManColumn.ColumnName)
                Me(Me.dt740_015.E17ManColumn) = myValue
            End Set
        End Property

        ''' <summary>
        ''' Read-only E17Man overload; writes must use E17Man.
        ''' </summary>
        Public ReadOnly Property E17Man(ByVal bolNegative As Boolean) As Long
            Get
                Dim myValue As Object = Me(Me.dt740_015.E17ManColumn)
                E17Man = Me.GetFieldLong(myValue, Me.dt740_015.E17ManColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_015.E17ManColumn), myValue) Then Me(Me.dt740_015.E17ManColumn) = myValue
            End Get
        End Property

        ''' <summary>
        ''' The E17SpFormazione pair uses the same read and write steps for its own cell.
        ''' </summary>
        Public Property E17SpFormazione() As Long
            Get
                Dim myValue As Object = Me(Me.dt740_015.E17SpFormazioneColumn)
                E17SpFormazione = Me.GetFieldLong(myValue, Me.dt740_015.E17SpFormazioneColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_015.E17SpFormazioneColumn), myValue) Then Me(Me.dt740_015.E17SpFormazioneColumn) = myValue
            End Get
            Set(ByVal Value As Long)
                Dim myValue As Object = Me(Me.dt740_015.E17SpFormazioneColumn)
                Me.SetField(myValue, Value, Me.dt740_015.E17SpFormazioneColumn.ColumnName)
                Me(Me.dt740_015.E17SpFormazioneColumn) = myValue
            End Set
        End Property

        ''' <summary>
        ''' Read-only E17SpFormazione overload; only the flag differs from the plain getter.
        ''' </summary>
        Public ReadOnly Property E17SpFormazione(ByVal bolNegative As Boolean) As Long
            Get
                Dim myValue As Object = Me(Me.dt740_015.E17SpFormazioneColumn)
                E17SpFormazione = Me.GetFieldLong(myValue, Me.dt740_015.E17SpFormazioneColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_015.E17SpFormazioneColumn), myValue) Then Me(Me.dt740_015.E17SpFormazioneColumn) = myValue
            End Get
        End Property

        ''' <summary>
        ''' The E17CertComp pair follows the same pattern and touches only its own cell.
        ''' </summary>
        Public Property E17CertComp() As Long
            Get
                Dim myValue As Object = Me(Me.dt740_015.E17CertCompColumn)
                E17CertComp = Me.GetFieldLong(myValue, Me.dt740_015.E17CertCompColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_015.E17CertCompColumn), myValue) Then Me(Me.dt740_015.E17CertCompColumn) = myValue
            End Get
            Set(ByVal Value As Long)
                Dim myValue As Object = Me(Me.dt740_015.E17CertCompColumn)
                Me.SetField(myValue, Value, Me.dt740_015.E17CertCompColumn.ColumnName)
                Me(Me.dt740_015.E17CertCompColumn) = myValue
            End Set
        End Property

        ''' <summary>
        ''' Read-only E17CertComp overload; E17CertComp(False) and E17CertComp give the same result.
        ''' </summary>
        Public ReadOnly Property E17CertComp(ByVal bolNegative As Boolean) As Long
            Get
                Dim myValue As Object = Me(Me.dt740_015.E17CertCompColumn)
                E17CertComp = Me.GetFieldLong(myValue, Me.dt740_015.E17CertCompColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_015.E17CertCompColumn), myValue) Then Me(Me.dt740_015.E17CertCompColumn) = myValue
            End Get
        End Property

        ''' <summary>
        ''' E17_Ded is stored and read like the other columns; no property shown computes it from
        ''' the other E17 values.
        ''' </summary>
        Public Property E17_Ded() As Long
            Get
                Dim myValue As Object = Me(Me.dt740_015.E17_DedColumn)
                E17_Ded = Me.GetFieldLong(myValue, Me.dt740_015.E17_DedColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_015.E17_DedColumn), myValue) Then Me(Me.dt740_015.E17_DedColumn) = myValue
            End Get
            Set(ByVal Value As Long)
                Dim myValue As Object = Me(Me.dt740_015.E17_DedColumn)
                Me.SetField(myValue, Value, Me.dt740_015.E17_DedColumn.ColumnName)
                Me(Me.dt740_015.E17_DedColumn) = myValue
            End Set
        End Property

        ''' <summary>
        ''' Read-only E17_Ded overload; it has no setter.
        ''' </summary>
        Public ReadOnly Property E17_Ded(ByVal bolNegative As Boolean) As Long
            Get
                Dim myValue As Object = Me(Me.dt740_015.E17_DedColumn)
                E17_Ded = Me.GetFieldLong(myValue, Me.dt740_015.E17_DedColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_015.E17_DedColumn), myValue) Then Me(Me.dt740_015.E17_DedColumn) = myValue
            End Get
        End Property

        ''' <summary>
        ''' The E18 pair reads and writes only its own cell, with the same conditional write on
        ''' reads and the unconditional write on sets.
        ''' </summary>
        Public Property E18() As Long
            Get
                Dim myValue As Object = Me(Me.dt740_015.E18Column)
                E18 = Me.GetFieldLong(myValue, Me.dt740_015.E18Column.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_015.E18Column), myValue) Then Me(Me.dt740_015.E18Column) = myValue
            End Get
            Set(ByVal Value As Long)
                Dim myValue As Object = Me(Me.dt740_015.E18Column)
                Me.SetField(myValue, Value, Me.dt740_015.E18Column.ColumnName)
                Me(Me.dt740_015.E18Column) = myValue
            End Set
        End Property

        ''' <summary>
        ''' Read-only E18 overload; the flag is passed to GetFieldLong as given, and E18(False)
        ''' matches E18.
        ''' </summary>
        Public ReadOnly Property E18(ByVal bolNegative As Boolean) As Long
            Get
                Dim myValue As Object = Me(Me.dt740_015.E18Column)
                E18 = Me.GetFieldLong(myValue, Me.dt740_015.E18Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_015.E18Column), myValue) Then Me(Me.dt740_015.E18Column) = myValue
            End Get
        End Property

    End Class

End Class
