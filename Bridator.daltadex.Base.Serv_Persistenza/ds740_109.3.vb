' Gives the row class of the ds740_109 data set typed accessors, so callers read and write each
' column as a Long or Short instead of going through the untyped DataRow indexer. Every getter
' fetches the raw cell with Me(column) and hands it, with the column's name, to a DataRowBase
' helper (GetFieldlong or GetFieldShort) that produces the typed result. Every setter passes the
' cell, the new value and the column name to SetField. Long columns come in pairs: a read-write
' property that always passes False as the sign flag, and a read-only overload that forwards a
' flag chosen by the caller. Column objects are reached through the dt740_109 member, so any
' accessor fails with a NullReferenceException if that member is Nothing.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_109
    Inherits DataSetBase
    
    Partial Public Class _740_109Row
        Inherits DataRowBase
        
        ''' <summary>
        ''' Read-write form for T12TotPlus; its getter fixes the last GetFieldlong argument at
        ''' False, so T12TotPlus and T12TotPlus(False) always return the same value.
        ''' </summary>
        Public Overloads Property T12TotPlus() As Long
            Get
                ' Me(column) is the DataRow indexer and yields the cell as Object; the column name
                ' travels with it because the raw value carries no record of its column. The
                ' column object must belong to this row's table, or the indexer throws.
                Return MyBase.GetFieldlong(Me(Me.dt740_109.T12TotPlusColumn), Me.dt740_109.T12TotPlusColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The current cell, read through the indexer, is passed together with the new Long
                ' value and the column name, so SetField gets both the old and new value for this
                ' field.
                MyBase.SetField(Me(Me.dt740_109.T12TotPlusColumn), value, Me.dt740_109.T12TotPlusColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Read-only because the Boolean only changes how the value is read; no setter takes it.
        ''' Visual Basic requires Overloads on both same-named properties once either one uses it.
        ''' </summary>
        Public Overloads ReadOnly Property T12TotPlus(ByVal bolNegative As Boolean) As Long
            Get
                ' bolNegative reaches GetFieldlong unchanged, so its effect on the returned Long
                ' is decided entirely in that helper.
                Return MyBase.GetFieldlong(Me(Me.dt740_109.T12TotPlusColumn), Me.dt740_109.T12TotPlusColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Same read-write pattern for the T12TotMin column; its plain getter is equivalent to
        ''' T12TotMin(False).
        ''' </summary>
        Public Overloads Property T12TotMin() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_109.T12TotMinColumn), Me.dt740_109.T12TotMinColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(Me.dt740_109.T12TotMinColumn), value, Me.dt740_109.T12TotMinColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Flag-taking reader for T12TotMin, for callers that need to pass True.
        ''' </summary>
        Public Overloads ReadOnly Property T12TotMin(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_109.T12TotMinColumn), Me.dt740_109.T12TotMinColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Short columns are read through GetFieldShort, which takes no sign flag, so they get a
        ''' single read-write property and carry no Overloads keyword.
        ''' </summary>
        Public Property NumModT12() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_109.NumModT12Column), Me.dt740_109.NumModT12Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' The Short value goes to the same SetField used by the Long setters, with the
                ' cell and column name arranged in the same order.
                MyBase.SetField(Me(Me.dt740_109.NumModT12Column), value, Me.dt740_109.NumModT12Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Short column read without a flag, stored beside the Long T13SezI column that follows.
        ''' </summary>
        Public Property T13SezICalc() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_109.T13SezICalcColumn), Me.dt740_109.T13SezICalcColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                MyBase.SetField(Me(Me.dt740_109.T13SezICalcColumn), value, Me.dt740_109.T13SezICalcColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Long pair for T13SezI: the parameterless getter fixes the flag at False, and the
        ''' overload below lets the caller choose it.
        ''' </summary>
        Public Overloads Property T13SezI() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_109.T13SezIColumn), Me.dt740_109.T13SezIColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(Me.dt740_109.T13SezIColumn), value, Me.dt740_109.T13SezIColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Example: T13SezI(True) calls GetFieldlong(Me(T13SezIColumn), T13SezIColumn.ColumnName,
        ''' True), while the plain T13SezI makes the same call with False.
        ''' </summary>
        Public Overloads ReadOnly Property T13SezI(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_109.T13SezIColumn), Me.dt740_109.T13SezIColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Short column read without a flag, placed before the Long T13SezII column, in the same
        ''' way T13SezICalc precedes T13SezI.
        ''' </summary>
        Public Property T13SezIICalc() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_109.T13SezIICalcColumn), Me.dt740_109.T13SezIICalcColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                MyBase.SetField(Me(Me.dt740_109.T13SezIICalcColumn), value, Me.dt740_109.T13SezIICalcColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Read-write Long accessor for T13SezII, built in the same way as T13SezI.
        ''' </summary>
        Public Overloads Property T13SezII() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_109.T13SezIIColumn), Me.dt740_109.T13SezIIColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(Me.dt740_109.T13SezIIColumn), value, Me.dt740_109.T13SezIIColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Forwards the caller's flag for T13SezII.
        ''' </summary>
        Public Overloads ReadOnly Property T13SezII(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_109.T13SezIIColumn), Me.dt740_109.T13SezIIColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Read-write Long accessor for T13; changing the column or the flag here does not change
        ''' the T13(Boolean) overload, which has its own copy of the call.
        ''' </summary>
        Public Overloads Property T13() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_109.T13Column), Me.dt740_109.T13Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(Me.dt740_109.T13Column), value, Me.dt740_109.T13Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Each overload repeats the full GetFieldlong call rather than delegating, so a change to
        ''' one form of T13 must be copied into the other by hand.
        ''' </summary>
        Public Overloads ReadOnly Property T13(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_109.T13Column), Me.dt740_109.T13Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Read-write Long accessor for T14DiCui, with the flag fixed at False.
        ''' </summary>
        Public Overloads Property T14DiCui() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_109.T14DiCuiColumn), Me.dt740_109.T14DiCuiColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(Me.dt740_109.T14DiCuiColumn), value, Me.dt740_109.T14DiCuiColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Flag-forwarding reader for T14DiCui.
        ''' </summary>
        Public Overloads ReadOnly Property T14DiCui(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_109.T14DiCuiColumn), Me.dt740_109.T14DiCuiColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Read-write Long accessor for T14; same shape as the T13 pair above.
        ''' </summary>
        Public Overloads Property T14() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_109.T14Column), Me.dt740_109.T14Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(Me.dt740_109.T14Column), value, Me.dt740_109.T14Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Flag-forwarding reader for T14.
        ''' </summary>
        Public Overloads ReadOnly Property T14(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_109.T14Column), Me.dt740_109.T14Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Read-write Long accessor for T15.
        ''' </summary>
        Public Overloads Property T15() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_109.T15Column), Me.dt740_109.T15Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(Me.dt740_109.T15Column), value, Me.dt740_109.T15Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Flag-forwarding reader for T15.
        ''' </summary>
        Public Overloads ReadOnly Property T15(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_109.T15Column), Me.dt740_109.T15Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Read-write Long accessor for T16.
        ''' </summary>
        Public Overloads Property T16() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_109.T16Column), Me.dt740_109.T16Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(Me.dt740_109.T16Column), value, Me.dt740_109.T16Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Flag-forwarding reader for T16.
        ''' </summary>
        Public Overloads ReadOnly Property T16(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_109.T16Column), Me.dt740_109.T16Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' First of several c1/c2 Long column pairs; each column gets its own read-write property
        ''' and its own flag-taking reader, with no code shared between them.
        ''' </summary>
        Public Overloads Property T21c1() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_109.T21c1Column), Me.dt740_109.T21c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(Me.dt740_109.T21c1Column), value, Me.dt740_109.T21c1Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Flag-forwarding reader for T21c1.
        ''' </summary>
        Public Overloads ReadOnly Property T21c1(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_109.T21c1Column), Me.dt740_109.T21c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Read-write Long accessor for T21c2; it reads T21c2Column, not T21c1Column, so a mix-up
        ''' between the c1 and c2 column names here would be silent.
        ''' </summary>
        Public Overloads Property T21c2() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_109.T21c2Column), Me.dt740_109.T21c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(Me.dt740_109.T21c2Column), value, Me.dt740_109.T21c2Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Flag-forwarding reader for T21c2.
        ''' </summary>
        Public Overloads ReadOnly Property T21c2(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_109.T21c2Column), Me.dt740_109.T21c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Read-write Long accessor for T22c1.
        ''' </summary>
        Public Overloads Property T22c1() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_109.T22c1Column), Me.dt740_109.T22c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(Me.dt740_109.T22c1Column), value, Me.dt740_109.T22c1Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Flag-forwarding reader for T22c1.
        ''' </summary>
        Public Overloads ReadOnly Property T22c1(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_109.T22c1Column), Me.dt740_109.T22c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Read-write Long accessor for T22c2.
        ''' </summary>
        Public Overloads Property T22c2() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_109.T22c2Column), Me.dt740_109.T22c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(Me.dt740_109.T22c2Column), value, Me.dt740_109.T22c2Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Flag-forwarding reader for T22c2.
        ''' </summary>
        Public Overloads ReadOnly Property T22c2(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_109.T22c2Column), Me.dt740_109.T22c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Read-write Long accessor for T22TotCorr; nothing here computes it from T22c1 or T22c2,
        ''' so the property only stores and returns what was set.
        ''' </summary>
        Public Overloads Property T22TotCorr() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_109.T22TotCorrColumn), Me.dt740_109.T22TotCorrColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(Me.dt740_109.T22TotCorrColumn), value, Me.dt740_109.T22TotCorrColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Flag-forwarding reader for T22TotCorr.
        ''' </summary>
        Public Overloads ReadOnly Property T22TotCorr(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_109.T22TotCorrColumn), Me.dt740_109.T22TotCorrColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Read-write Long accessor for T22TotPlus, with the same shape as T12TotPlus.
        ''' </summary>
        Public Overloads Property T22TotPlus() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_109.T22TotPlusColumn), Me.dt740_109.T22TotPlusColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(Me.dt740_109.T22TotPlusColumn), value, Me.dt740_109.T22TotPlusColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Flag-forwarding reader for T22TotPlus.
        ''' </summary>
        Public Overloads ReadOnly Property T22TotPlus(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_109.T22TotPlusColumn), Me.dt740_109.T22TotPlusColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Short column read through GetFieldShort, the same way as NumModT12.
        ''' </summary>
        Public Property NumModT22() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_109.NumModT22Column), Me.dt740_109.NumModT22Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                MyBase.SetField(Me(Me.dt740_109.NumModT22Column), value, Me.dt740_109.NumModT22Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Short column read without a flag, placed before the T23c1 and T23c2 Long pairs; the row
        ''' keeps no link between them beyond storage.
        ''' </summary>
        Public Property T23Calc() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_109.T23CalcColumn), Me.dt740_109.T23CalcColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                MyBase.SetField(Me(Me.dt740_109.T23CalcColumn), value, Me.dt740_109.T23CalcColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Read-write Long accessor for T23c1.
        ''' </summary>
        Public Overloads Property T23c1() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_109.T23c1Column), Me.dt740_109.T23c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(Me.dt740_109.T23c1Column), value, Me.dt740_109.T23c1Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Flag-forwarding reader for T23c1.
        ''' </summary>
        Public Overloads ReadOnly Property T23c1(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_109.T23c1Column), Me.dt740_109.T23c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Read-write Long accessor for T23c2.
        ''' </summary>
        Public Overloads Property T23c2() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_109.T23c2Column), Me.dt740_109.T23c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(Me.dt740_109.T23c2Column), value, Me.dt740_109.T23c2Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Flag-forwarding reader for T23c2.
        ''' </summary>
        Public Overloads ReadOnly Property T23c2(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_109.T23c2Column), Me.dt740_109.T23c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Read-write Long accessor for T24c1.
        ''' </summary>
        Public Overloads Property T24c1() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_109.T24c1Column), Me.dt740_109.T24c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(Me.dt740_109.T24c1Column), value, Me.dt740_109.T24c1Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Flag-forwarding reader for T24c1.
        ''' </summary>
        Public Overloads ReadOnly Property T24c1(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_109.T24c1Column), Me.dt740_109.T24c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Read-write Long accessor for T24c2.
        ''' </summary>
        Public Overloads Property T24c2() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_109.T24c2Column), Me.dt740_109.T24c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(Me.dt740_109.T24c2Column), value, Me.dt740_109.T24c2Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Flag-forwarding reader for T24c2.
        ''' </summary>
        Public Overloads ReadOnly Property T24c2(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_109.T24c2Column), Me.dt740_109.T24c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Read-write Long accessor for T25c1; unlike the earlier c1 columns it has no matching c2
        ''' accessor in this row class.
        ''' </summary>
        Public Overloads Property T25c1() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_109.T25c1Column), Me.dt740_109.T25c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(Me.dt740_109.T25c1Column), value, Me.dt740_109.T25c1Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Last flag-forwarding reader; like the others, it passes the caller's bolNegative
        ''' straight to GetFieldlong for the T25c1 cell.
        ''' </summary>
        Public Overloads ReadOnly Property T25c1(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_109.T25c1Column), Me.dt740_109.T25c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class
