Option Strict On
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_109
    Inherits DataSetBase
    Partial Public Class _740_109Row
        Inherits DataRowBase

        ''' <summary>
        ''' Default property: indexing the row with a Boolean, as row(True), reads T1 with that sign
        ''' flag. The Boolean goes to GetFieldlong as the sign flag and does not choose a column.
        ''' This accessor is read-only.
        ''' </summary>
        Public ReadOnly Property T1(ByVal bolNegative As Boolean) As Long
            Get
                ' Me(...) is the row's default indexer with a column object. The cell value, the
                ' column name and the caller's flag go to GetFieldlong, which Visual Basic matches
                ' without regard to case, so it is the same base method ds740_103 calls as
                ' GetFieldLong. T1 is read only through this flagged form.
                Return GetFieldlong(Me(dt740_109.T1Column), dt740_109.T1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Each amount has two readers. The plain property always passes False as the sign flag,
        ''' and the Boolean overload passes the caller's flag. SetField takes no flag, so the value
        ''' is stored as given and the flag affects reading only.
        ''' </summary>
        Public Property T1c2 As Long
            Get
                ' The hard-coded False matches what the plain Long readers in ds740_103 pass.
                Return GetFieldlong(Me(dt740_109.T1c2Column), dt740_109.T1c2Column.ColumnName, False)
            End Get
            Set(value As Long)
                ' No Of clause is written, so SetField's type argument is inferred from value as
                ' Long. Changing the property's declared type therefore changes the type that is
                ' written.
                SetField(Me(dt740_109.T1c2Column), value, dt740_109.T1c2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property T1c2(ByVal bolNegative As Boolean) As Long
            Get
                ' Reads the same T1c2Column as the plain property, so the two readers differ only
                ' by the flag.
                Return GetFieldlong(Me(dt740_109.T1c2Column), dt740_109.T1c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Stored and returned as text, with no sign flag and no range check. Unlike T12CostoAff,
        ''' this setter accepts any string.
        ''' </summary>
        Public Property T2CostoRid As String
            Get
                ' GetFieldString takes no flag, so each text field has a single reader.
                Return GetFieldString(Me(dt740_109.T2CostoRidColumn), dt740_109.T2CostoRidColumn.ColumnName)
            End Get
            Set(value As String)
                ' The type argument is inferred here as String, and the text is passed on as
                ' given.
                SetField(Me(dt740_109.T2CostoRidColumn), value, dt740_109.T2CostoRidColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' T2CostoAff follows the same free-text path as T2CostoRid, in its own column.
        ''' </summary>
        Public Property T2CostoAff As String
            Get
                Return GetFieldString(Me(dt740_109.T2CostoAffColumn), dt740_109.T2CostoAffColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dt740_109.T2CostoAffColumn), value, dt740_109.T2CostoAffColumn.ColumnName)
            End Set
        End Property

        Public Property T2c3 As Long
            Get
                ' T2c3 and T2c4 each pair this plain reader with a flagged reader over the same
                ' column.
                Return GetFieldlong(Me(dt740_109.T2c3Column), dt740_109.T2c3Column.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dt740_109.T2c3Column), value, dt740_109.T2c3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property T2c3(ByVal bolNegative As Boolean) As Long
            Get
                ' With bolNegative False, this returns what the plain T2c3 returns.
                Return GetFieldlong(Me(dt740_109.T2c3Column), dt740_109.T2c3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property T2c4 As Long
            Get
                Return GetFieldlong(Me(dt740_109.T2c4Column), dt740_109.T2c4Column.ColumnName, False)
            End Get
            Set(value As Long)
                ' Writing T2c4 leaves T2TotCorr, T2TotPlus and T2TotMin as they were.
                SetField(Me(dt740_109.T2c4Column), value, dt740_109.T2c4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property T2c4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_109.T2c4Column), dt740_109.T2c4Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Totals are plain stored values. No getter here recomputes them from T2c3 or T2c4, so
        ''' code that changes those amounts must write the totals as well.
        ''' </summary>
        Public Property T2TotCorr As Long
            Get
                Return GetFieldlong(Me(dt740_109.T2TotCorrColumn), dt740_109.T2TotCorrColumn.ColumnName, False)
            End Get
            Set(value As Long)
                ' The total is stored exactly as the caller supplies it.
                SetField(Me(dt740_109.T2TotCorrColumn), value, dt740_109.T2TotCorrColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property T2TotCorr(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_109.T2TotCorrColumn), dt740_109.T2TotCorrColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property T2TotPlus As Long
            Get
                Return GetFieldlong(Me(dt740_109.T2TotPlusColumn), dt740_109.T2TotPlusColumn.ColumnName, False)
            End Get
            Set(value As Long)
                ' T2TotPlus is written independently of T2TotMin, so the row keeps no relation
                ' between the two.
                SetField(Me(dt740_109.T2TotPlusColumn), value, dt740_109.T2TotPlusColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property T2TotPlus(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_109.T2TotPlusColumn), dt740_109.T2TotPlusColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property T2TotMin As Long
            Get
                Return GetFieldlong(Me(dt740_109.T2TotMinColumn), dt740_109.T2TotMinColumn.ColumnName, False)
            End Get
            Set(value As Long)
                ' A negative total is passed to SetField as is, since the setter carries no flag.
                SetField(Me(dt740_109.T2TotMinColumn), value, dt740_109.T2TotMinColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property T2TotMin(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_109.T2TotMinColumn), dt740_109.T2TotMinColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Short fields are read through GetFieldShort, which takes no sign flag, so they have no
        ''' Boolean overload.
        ''' </summary>
        Public Property NumModT2 As Short
            Get
                Return GetFieldShort(Me(dt740_109.NumModT2Column), dt740_109.NumModT2Column.ColumnName)
            End Get
            Set(value As Short)
                ' The type argument is inferred as Short from value, with no range or list check.
                SetField(Me(dt740_109.NumModT2Column), value, dt740_109.NumModT2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Stored independently of T3SezI. Nothing in this row keeps the two values in step.
        ''' </summary>
        Public Property T3SezICalc As Short
            Get
                Return GetFieldShort(Me(dt740_109.T3SezICalcColumn), dt740_109.T3SezICalcColumn.ColumnName)
            End Get
            Set(value As Short)
                ' Writing T3SezICalc does not touch T3SezI.
                SetField(Me(dt740_109.T3SezICalcColumn), value, dt740_109.T3SezICalcColumn.ColumnName)
            End Set
        End Property

        Public Property T3SezI As Long
            Get
                Return GetFieldlong(Me(dt740_109.T3SezIColumn), dt740_109.T3SezIColumn.ColumnName, False)
            End Get
            Set(value As Long)
                ' T3SezI is a Long with flagged reading, while T3SezICalc is a Short read without
                ' a flag.
                SetField(Me(dt740_109.T3SezIColumn), value, dt740_109.T3SezIColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property T3SezI(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_109.T3SezIColumn), dt740_109.T3SezIColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property T3SezIICalc As Short
            Get
                Return GetFieldShort(Me(dt740_109.T3SezIICalcColumn), dt740_109.T3SezIICalcColumn.ColumnName)
            End Get
            Set(value As Short)
                ' T3SezIICalc is stored apart from T3SezII, the same way T3SezICalc is stored
                ' apart from T3SezI.
                SetField(Me(dt740_109.T3SezIICalcColumn), value, dt740_109.T3SezIICalcColumn.ColumnName)
            End Set
        End Property

        Public Property T3SezII As Long
            Get
                Return GetFieldlong(Me(dt740_109.T3SezIIColumn), dt740_109.T3SezIIColumn.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dt740_109.T3SezIIColumn), value, dt740_109.T3SezIIColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property T3SezII(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_109.T3SezIIColumn), dt740_109.T3SezIIColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property T3 As Long
            Get
                ' T3 reads only its own column, and nothing here sums T3SezI and T3SezII into it.
                Return GetFieldlong(Me(dt740_109.T3Column), dt740_109.T3Column.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dt740_109.T3Column), value, dt740_109.T3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property T3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_109.T3Column), dt740_109.T3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property T4DiCui As Long
            Get
                ' T4DiCui and T4 are separate columns, and nothing in the row compares one with
                ' the other.
                Return GetFieldlong(Me(dt740_109.T4DiCuiColumn), dt740_109.T4DiCuiColumn.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dt740_109.T4DiCuiColumn), value, dt740_109.T4DiCuiColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property T4DiCui(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_109.T4DiCuiColumn), dt740_109.T4DiCuiColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property T4 As Long
            Get
                Return GetFieldlong(Me(dt740_109.T4Column), dt740_109.T4Column.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dt740_109.T4Column), value, dt740_109.T4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property T4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_109.T4Column), dt740_109.T4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property T5 As Long
            Get
                ' T5 and T6 use the same plain-plus-flagged pair, each over its own column.
                Return GetFieldlong(Me(dt740_109.T5Column), dt740_109.T5Column.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dt740_109.T5Column), value, dt740_109.T5Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property T5(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_109.T5Column), dt740_109.T5Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property T6 As Long
            Get
                Return GetFieldlong(Me(dt740_109.T6Column), dt740_109.T6Column.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dt740_109.T6Column), value, dt740_109.T6Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property T6(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_109.T6Column), dt740_109.T6Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property T11c1 As Long
            Get
                ' T11c1 and T11c2 are independent amounts with the usual paired readers.
                Return GetFieldlong(Me(dt740_109.T11c1Column), dt740_109.T11c1Column.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dt740_109.T11c1Column), value, dt740_109.T11c1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property T11c1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_109.T11c1Column), dt740_109.T11c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property T11c2 As Long
            Get
                Return GetFieldlong(Me(dt740_109.T11c2Column), dt740_109.T11c2Column.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dt740_109.T11c2Column), value, dt740_109.T11c2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property T11c2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_109.T11c2Column), dt740_109.T11c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Unlike T2CostoAff, this field is numeric. Its setter is the only one in the row that
        ''' validates input before writing.
        ''' </summary>
        Public Property T12CostoAff As Short
            Get
                ' GetFieldShort takes no flag, so T12CostoAff has just this one reader.
                Return GetFieldShort(Me(dt740_109.T12CostoAffColumn), dt740_109.T12CostoAffColumn.ColumnName)
            End Get
            Set(value As Short)
                ' The check is a substring test on the value's decimal text. A Short's text never
                ' contains "|", so only 0, 1, 2 and 3 can match; -1 gives "-1" and 10 gives "10",
                ' and neither occurs in the list. A rejected value shows a modal message naming
                ' the column and table, then exits without writing. The stored value stays as it
                ' was, and the caller gets no exception or return flag.
                If Not "0|1|2|3".Contains(value.ToString) Then MsgBox($"Il valore {value.ToString} non e' un valore ammesso nel combo associato alla colonna T12CostoAff della tabella 740_109") : Exit Property
                ' The If above is a single-line If, so both the MsgBox and Exit Property after the
                ' colon belong to its Then part. That keeps this write reachable for accepted
                ' values 0 to 3. Moving Exit Property onto its own line outside the If would skip
                ' this write for every value.
                SetField(Me(dt740_109.T12CostoAffColumn), value, dt740_109.T12CostoAffColumn.ColumnName)
            End Set
        End Property

        Public Property T12Bar As String
            Get
                ' T12Bar is free text, read and written with no check.
                Return GetFieldString(Me(dt740_109.T12BarColumn), dt740_109.T12BarColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dt740_109.T12BarColumn), value, dt740_109.T12BarColumn.ColumnName)
            End Set
        End Property

        Public Property T12c3 As Long
            Get
                ' T12c3 and T12c4 follow the same paired-reader pattern as T2c3 and T2c4.
                Return GetFieldlong(Me(dt740_109.T12c3Column), dt740_109.T12c3Column.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dt740_109.T12c3Column), value, dt740_109.T12c3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property T12c3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_109.T12c3Column), dt740_109.T12c3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property T12c4 As Long
            Get
                Return GetFieldlong(Me(dt740_109.T12c4Column), dt740_109.T12c4Column.ColumnName, False)
            End Get
            Set(value As Long)
                ' Writing T12c4 does not update T12TotCorr.
                SetField(Me(dt740_109.T12c4Column), value, dt740_109.T12c4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property T12c4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_109.T12c4Column), dt740_109.T12c4Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Like T2TotCorr, this total is stored as written and not derived from T12c3 or T12c4 on
        ''' read.
        ''' </summary>
        Public Property T12TotCorr As Long
            Get
                Return GetFieldlong(Me(dt740_109.T12TotCorrColumn), dt740_109.T12TotCorrColumn.ColumnName, False)
            End Get
            Set(value As Long)
                ' The setter stores the supplied total without comparing it to T12c3 or T12c4.
                SetField(Me(dt740_109.T12TotCorrColumn), value, dt740_109.T12TotCorrColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property T12TotCorr(ByVal bolNegative As Boolean) As Long
            Get
                ' As with every flagged reader here, passing False matches the plain T12TotCorr.
                Return GetFieldlong(Me(dt740_109.T12TotCorrColumn), dt740_109.T12TotCorrColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
