' Adds accessors to the strongly typed row of ds740_006 that read and write single columns of its
' table through helpers inherited from DataRowBase. Every getter finds the column object on
' dt740_006, reads the row's current cell through the DataRow indexer, and passes that value and
' the column's name to GetFieldlong or GetFieldString. Every setter passes the current cell value,
' the new value and the name to SetField. Most Long columns have two accessors: a read/write
' property that always passes False as the flag, and a read-only overload that passes on the
' caller's bolNegative. String code columns have a single read/write property.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_006
    Inherits DataSetBase

    Partial Public Class _740_006Row
        Inherits DataRowBase

        '<summary>
        'Represents strongly typed column DaAltAProspettoL.
        Public ReadOnly Property DaAltAProspettoL(ByVal bolNegative As Boolean) As Long
            Get
                ' The flag goes to GetFieldlong unchanged, so DaAltAProspettoL(False) makes the
                ' same call the parameterless Long getters make for their columns. Being ReadOnly,
                ' this column cannot be assigned through this accessor.
                Return GetFieldlong(Me(Me.dt740_006.DaAltAProspettoLColumn), Me.dt740_006.DaAltAProspettoLColumn.ColumnName, bolNegative)
            End Get
        End Property

        '<summary>
        'Represents strongly typed column CompPosDivAltri.
        Public Property CompPosDivAltri() As Long
            Get
                ' Passing a literal False makes this getter give the same result as
                ' CompPosDivAltri(False). Callers needing the other flag value must use the
                ' read-only overload below.
                Return GetFieldlong(Me(Me.dt740_006.CompPosDivAltriColumn), Me.dt740_006.CompPosDivAltriColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The current cell is read through the row indexer before the call. SetField
                ' therefore receives the old value, the new value and the column name together,
                ' and any conversion or change handling is left to it.
                SetField(Me(Me.dt740_006.CompPosDivAltriColumn), value, Me.dt740_006.CompPosDivAltriColumn.ColumnName)
            End Set
        End Property

        '<summary>
        'Represents strongly typed column CompPosDivAltri.
        Public ReadOnly Property CompPosDivAltri(ByVal bolNegative As Boolean) As Long
            Get
                ' This uses the same column and helper as the read/write property, and only the
                ' third argument differs. CompPosDivAltri(True) and CompPosDivAltri differ solely
                ' in what GetFieldlong does with True.
                Return GetFieldlong(Me(Me.dt740_006.CompPosDivAltriColumn), Me.dt740_006.CompPosDivAltriColumn.ColumnName, bolNegative)
            End Get
        End Property
        '<summary>
        'Represents strongly typed column CompPosDivALTA.
        Public Property CompPosDivALTA() As Long
            Get
                ' Each accessor dereferences dt740_006 before any helper runs. On a row where it
                ' is Nothing, the column lookup throws NullReferenceException.
                Return GetFieldlong(Me(Me.dt740_006.CompPosDivALTAColumn), Me.dt740_006.CompPosDivALTAColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The name comes from ColumnName on the column object, not from a literal.
                ' Renaming the column in the table definition keeps the name sent to SetField in
                ' step.
                SetField(Me(Me.dt740_006.CompPosDivALTAColumn), value, Me.dt740_006.CompPosDivALTAColumn.ColumnName)
            End Set
        End Property

        '<summary>
        'Represents strongly typed column CompPosDivALTA.
        Public ReadOnly Property CompPosDivALTA(ByVal bolNegative As Boolean) As Long
            Get
                ' VB selects this overload whenever an argument is given, for example
                ' row.CompPosDivALTA(True). An assignment always binds to the parameterless
                ' property, because this one has no setter.
                Return GetFieldlong(Me(Me.dt740_006.CompPosDivALTAColumn), Me.dt740_006.CompPosDivALTAColumn.ColumnName, bolNegative)
            End Get
        End Property

        '<summary>
        'Represents strongly typed column VarAumCod01.
        Public Property VarAumCod01() As String
            Get
                ' Code columns go through GetFieldString, which takes no flag. A null cell arrives
                ' there as DBNull.Value, because the DataRow indexer does not convert it.
                Return GetFieldString(Me(Me.dt740_006.VarAumCod01Column), Me.dt740_006.VarAumCod01Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The String value reaches SetField the same way the Long setters pass theirs,
                ' alongside the current cell value and the column name.
                SetField(Me(Me.dt740_006.VarAumCod01Column), value, Me.dt740_006.VarAumCod01Column.ColumnName)
            End Set
        End Property

        '<summary>
        'Represents strongly typed column VarAumVal01.
        Public Property VarAumVal01() As Long
            Get
                ' VarAumVal01 pairs with VarAumCod01 only by suffix. Nothing in these accessors
                ' links them, so setting one leaves the other unchanged.
                Return GetFieldlong(Me(Me.dt740_006.VarAumVal01Column), Me.dt740_006.VarAumVal01Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Only the parameterless property has a setter, so every write to VarAumVal01
                ' through this class goes through here.
                SetField(Me(Me.dt740_006.VarAumVal01Column), value, Me.dt740_006.VarAumVal01Column.ColumnName)
            End Set
        End Property

        '<summary>
        'Represents strongly typed column VarAumVal01.
        Public ReadOnly Property VarAumVal01(ByVal bolNegative As Boolean) As Long
            Get
                ' With bolNegative False this returns what the parameterless VarAumVal01 returns.
                ' Both read the same stored cell.
                Return GetFieldlong(Me(Me.dt740_006.VarAumVal01Column), Me.dt740_006.VarAumVal01Column.ColumnName, bolNegative)
            End Get
        End Property


        '<summary>
        'Represents strongly typed column VarAumCod03.
        Public Property VarAumCod03() As String
            Get
                ' Reading the current value through the indexer throws
                ' DeletedRowInaccessibleException once the row has been deleted, so read codes
                ' before calling Delete.
                Return GetFieldString(Me(Me.dt740_006.VarAumCod03Column), Me.dt740_006.VarAumCod03Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The indexer and the ColumnName argument must name the same column, because
                ' SetField gets the value of one and the name of the other. The compiler cannot
                ' catch a mismatch between them.
                SetField(Me(Me.dt740_006.VarAumCod03Column), value, Me.dt740_006.VarAumCod03Column.ColumnName)
            End Set
        End Property

        '<summary>
        'Represents strongly typed column VarAumVal03.
        Public Property VarAumVal03() As Long
            Get
                ' The flag is fixed to False, as in every parameterless Long getter in this class.
                Return GetFieldlong(Me(Me.dt740_006.VarAumVal03Column), Me.dt740_006.VarAumVal03Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt740_006.VarAumVal03Column), value, Me.dt740_006.VarAumVal03Column.ColumnName)
            End Set
        End Property

        '<summary>
        'Represents strongly typed column VarAumVal03.
        Public ReadOnly Property VarAumVal03(ByVal bolNegative As Boolean) As Long
            Get
                ' The column and the flag are the only inputs, so two reads with different flags
                ' look at the same stored value and differ only in the helper's handling.
                Return GetFieldlong(Me(Me.dt740_006.VarAumVal03Column), Me.dt740_006.VarAumVal03Column.ColumnName, bolNegative)
            End Get
        End Property

        '<summary>
        'Represents strongly typed column VarAumCod04.
        Public Property VarAumCod04() As String
            Get
                ' The DataRow indexer throws ArgumentException if the column object does not
                ' belong to this row's table.
                Return GetFieldString(Me(Me.dt740_006.VarAumCod04Column), Me.dt740_006.VarAumCod04Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt740_006.VarAumCod04Column), value, Me.dt740_006.VarAumCod04Column.ColumnName)
            End Set
        End Property

        '<summary>
        'Represents strongly typed column VarAumVal04.
        Public Property VarAumVal04() As Long
            Get
                ' A null cell reaches GetFieldlong as DBNull.Value. Any default returned for it is
                ' decided inside that helper.
                Return GetFieldlong(Me(Me.dt740_006.VarAumVal04Column), Me.dt740_006.VarAumVal04Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The Long value is passed as is. Whatever SetField stores is what the paired
                ' getters read back.
                SetField(Me(Me.dt740_006.VarAumVal04Column), value, Me.dt740_006.VarAumVal04Column.ColumnName)
            End Set
        End Property

        '<summary>
        'Represents strongly typed column VarAumVal04.
        Public ReadOnly Property VarAumVal04(ByVal bolNegative As Boolean) As Long
            Get
                ' Reads VarAumVal04 with the caller's flag. row.VarAumVal04(True) and
                ' row.VarAumVal04 call GetFieldlong with True and False respectively.
                Return GetFieldlong(Me(Me.dt740_006.VarAumVal04Column), Me.dt740_006.VarAumVal04Column.ColumnName, bolNegative)
            End Get
        End Property

        '<summary>
        'Represents strongly typed column VarAumCod05.
        Public Property VarAumCod05() As String
            Get
                ' Reads the code for slot 05 through GetFieldString.
                Return GetFieldString(Me(Me.dt740_006.VarAumCod05Column), Me.dt740_006.VarAumCod05Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt740_006.VarAumCod05Column), value, Me.dt740_006.VarAumCod05Column.ColumnName)
            End Set
        End Property

        '<summary>
        'Represents strongly typed column VarAumVal05.
        Public Property VarAumVal05() As Long
            Get
                ' Reads VarAumVal05 with the flag fixed to False.
                Return GetFieldlong(Me(Me.dt740_006.VarAumVal05Column), Me.dt740_006.VarAumVal05Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Writes VarAumVal05 through SetField with the cell's current value and the column
                ' name.
                SetField(Me(Me.dt740_006.VarAumVal05Column), value, Me.dt740_006.VarAumVal05Column.ColumnName)
            End Set
        End Property

        '<summary>
        'Represents strongly typed column VarAumVal05.
        Public ReadOnly Property VarAumVal05(ByVal bolNegative As Boolean) As Long
            Get
                ' Read-only variant for VarAumVal05 that forwards the caller's flag.
                Return GetFieldlong(Me(Me.dt740_006.VarAumVal05Column), Me.dt740_006.VarAumVal05Column.ColumnName, bolNegative)
            End Get
        End Property

        '<summary>
        'Represents strongly typed column VarAumCod06.
        Public Property VarAumCod06() As String
            Get
                ' Reads VarAumCod06 as text. This accessor has no flag, unlike the Long columns.
                Return GetFieldString(Me(Me.dt740_006.VarAumCod06Column), Me.dt740_006.VarAumCod06Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt740_006.VarAumCod06Column), value, Me.dt740_006.VarAumCod06Column.ColumnName)
            End Set
        End Property

        '<summary>
        'Represents strongly typed column VarAumVal06.
        Public Property VarAumVal06() As Long
            Get
                ' Reads VarAumVal06 with the flag fixed to False.
                Return GetFieldlong(Me(Me.dt740_006.VarAumVal06Column), Me.dt740_006.VarAumVal06Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Writes VarAumVal06, and this is the only assignable VarAumVal06 accessor.
                SetField(Me(Me.dt740_006.VarAumVal06Column), value, Me.dt740_006.VarAumVal06Column.ColumnName)
            End Set
        End Property

        '<summary>
        'Represents strongly typed column VarAumVal06.
        Public ReadOnly Property VarAumVal06(ByVal bolNegative As Boolean) As Long
            Get
                ' Overload chosen by supplying the Boolean argument. It forwards bolNegative to
                ' GetFieldlong.
                Return GetFieldlong(Me(Me.dt740_006.VarAumVal06Column), Me.dt740_006.VarAumVal06Column.ColumnName, bolNegative)
            End Get
        End Property
        '<summary>
        'Represents strongly typed column VarAumCod07.
        Public Property VarAumCod07() As String
            Get
                ' Reads VarAumCod07 through GetFieldString.
                Return GetFieldString(Me(Me.dt740_006.VarAumCod07Column), Me.dt740_006.VarAumCod07Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt740_006.VarAumCod07Column), value, Me.dt740_006.VarAumCod07Column.ColumnName)
            End Set
        End Property

        '<summary>
        'Represents strongly typed column VarAumVal07.
        Public Property VarAumVal07() As Long
            Get
                ' Reads VarAumVal07 with the flag fixed to False.
                Return GetFieldlong(Me(Me.dt740_006.VarAumVal07Column), Me.dt740_006.VarAumVal07Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt740_006.VarAumVal07Column), value, Me.dt740_006.VarAumVal07Column.ColumnName)
            End Set
        End Property

        '<summary>
        'Represents strongly typed column VarAumVal07.
        Public ReadOnly Property VarAumVal07(ByVal bolNegative As Boolean) As Long
            Get
                ' Read-only VarAumVal07 accessor that forwards bolNegative.
                Return GetFieldlong(Me(Me.dt740_006.VarAumVal07Column), Me.dt740_006.VarAumVal07Column.ColumnName, bolNegative)
            End Get
        End Property
        '<summary>
        'Represents strongly typed column VarAumCod09.
        Public Property VarAumCod09() As String
            Get
                ' Reads VarAumCod09. The numeric suffix only ties it by name to VarAumVal09.
                Return GetFieldString(Me(Me.dt740_006.VarAumCod09Column), Me.dt740_006.VarAumCod09Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt740_006.VarAumCod09Column), value, Me.dt740_006.VarAumCod09Column.ColumnName)
            End Set
        End Property

        '<summary>
        'Represents strongly typed column VarAumVal09.
        Public Property VarAumVal09() As Long
            Get
                ' Reads VarAumVal09 with the flag fixed to False.
                Return GetFieldlong(Me(Me.dt740_006.VarAumVal09Column), Me.dt740_006.VarAumVal09Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt740_006.VarAumVal09Column), value, Me.dt740_006.VarAumVal09Column.ColumnName)
            End Set
        End Property

        '<summary>
        'Represents strongly typed column VarAumVal09.
        Public ReadOnly Property VarAumVal09(ByVal bolNegative As Boolean) As Long
            Get
                ' Same column as the property above, with the caller's flag passed through.
                Return GetFieldlong(Me(Me.dt740_006.VarAumVal09Column), Me.dt740_006.VarAumVal09Column.ColumnName, bolNegative)
            End Get
        End Property
        '<summary>
        'Represents strongly typed column VarAumCod10.
        Public Property VarAumCod10() As String
            Get
                ' Reads VarAumCod10 through GetFieldString.
                Return GetFieldString(Me(Me.dt740_006.VarAumCod10Column), Me.dt740_006.VarAumCod10Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt740_006.VarAumCod10Column), value, Me.dt740_006.VarAumCod10Column.ColumnName)
            End Set
        End Property

        '<summary>
        'Represents strongly typed column VarAumVal10.
        Public Property VarAumVal10() As Long
            Get
                ' Reads VarAumVal10 with the flag fixed to False.
                Return GetFieldlong(Me(Me.dt740_006.VarAumVal10Column), Me.dt740_006.VarAumVal10Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt740_006.VarAumVal10Column), value, Me.dt740_006.VarAumVal10Column.ColumnName)
            End Set
        End Property

        '<summary>
        'Represents strongly typed column VarAumVal10.
        Public ReadOnly Property VarAumVal10(ByVal bolNegative As Boolean) As Long
            Get
                ' Read-only VarAumVal10 overload that forwards bolNegative.
                Return GetFieldlong(Me(Me.dt740_006.VarAumVal10Column), Me.dt740_006.VarAumVal10Column.ColumnName, bolNegative)
            End Get
        End Property
        '<summary>
        'Represents strongly typed column VarAumCod13.
        Public Property VarAumCod13() As String
            Get
                ' Reads VarAumCod13 through GetFieldString.
                Return GetFieldString(Me(Me.dt740_006.VarAumCod13Column), Me.dt740_006.VarAumCod13Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt740_006.VarAumCod13Column), value, Me.dt740_006.VarAumCod13Column.ColumnName)
            End Set
        End Property

        '<summary>
        'Represents strongly typed column VarAumVal13.
        Public Property VarAumVal13() As Long
            Get
                ' Reads VarAumVal13 with the flag fixed to False.
                Return GetFieldlong(Me(Me.dt740_006.VarAumVal13Column), Me.dt740_006.VarAumVal13Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt740_006.VarAumVal13Column), value, Me.dt740_006.VarAumVal13Column.ColumnName)
            End Set
        End Property

        '<summary>
        'Represents strongly typed column VarAumVal13.
        Public ReadOnly Property VarAumVal13(ByVal bolNegative As Boolean) As Long
            Get
                ' Read-only VarAumVal13 overload that forwards bolNegative.
                Return GetFieldlong(Me(Me.dt740_006.VarAumVal13Column), Me.dt740_006.VarAumVal13Column.ColumnName, bolNegative)
            End Get
        End Property
        '<summary>
        'Represents strongly typed column VarAumCod15.
        Public Property VarAumCod15() As String
            Get
                ' Reads VarAumCod15 through GetFieldString.
                Return GetFieldString(Me(Me.dt740_006.VarAumCod15Column), Me.dt740_006.VarAumCod15Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt740_006.VarAumCod15Column), value, Me.dt740_006.VarAumCod15Column.ColumnName)
            End Set
        End Property

        '<summary>
        'Represents strongly typed column VarAumVal15.
        Public Property VarAumVal15() As Long
            Get
                ' Reads VarAumVal15 with the flag fixed to False.
                Return GetFieldlong(Me(Me.dt740_006.VarAumVal15Column), Me.dt740_006.VarAumVal15Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt740_006.VarAumVal15Column), value, Me.dt740_006.VarAumVal15Column.ColumnName)
            End Set
        End Property

        '<summary>
        'Represents strongly typed column VarAumVal15.
        Public ReadOnly Property VarAumVal15(ByVal bolNegative As Boolean) As Long
            Get
                ' Read-only VarAumVal15 overload that forwards bolNegative.
                Return GetFieldlong(Me(Me.dt740_006.VarAumVal15Column), Me.dt740_006.VarAumVal15Column.ColumnName, bolNegative)
            End Get
        End Property
        '<summary>
        'Represents strongly typed column VarAumCod17.
        Public Property VarAumCod17() As String
            Get
                ' Reads VarAumCod17 through GetFieldString.
                Return GetFieldString(Me(Me.dt740_006.VarAumCod17Column), Me.dt740_006.VarAumCod17Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt740_006.VarAumCod17Column), value, Me.dt740_006.VarAumCod17Column.ColumnName)
            End Set
        End Property

        '<summary>
        'Represents strongly typed column VarAumVal17.
        Public Property VarAumVal17() As Long
            Get
                ' Reads VarAumVal17 with the flag fixed to False.
                Return GetFieldlong(Me(Me.dt740_006.VarAumVal17Column), Me.dt740_006.VarAumVal17Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt740_006.VarAumVal17Column), value, Me.dt740_006.VarAumVal17Column.ColumnName)
            End Set
        End Property

        '<summary>
        'Represents strongly typed column VarAumVal17.
        Public ReadOnly Property VarAumVal17(ByVal bolNegative As Boolean) As Long
            Get
                ' Read-only VarAumVal17 overload that forwards bolNegative.
                Return GetFieldlong(Me(Me.dt740_006.VarAumVal17Column), Me.dt740_006.VarAumVal17Column.ColumnName, bolNegative)
            End Get
        End Property
        '<summary>
        'Represents strongly typed column VarAumCod18.
        Public Property VarAumCod18() As String
            Get
                ' Reads VarAumCod18 through GetFieldString.
                Return GetFieldString(Me(Me.dt740_006.VarAumCod18Column), Me.dt740_006.VarAumCod18Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt740_006.VarAumCod18Column), value, Me.dt740_006.VarAumCod18Column.ColumnName)
            End Set
        End Property

        '<summary>
        'Represents strongly typed column VarAumVal18.
        Public Property VarAumVal18() As Long
            Get
                ' Reads VarAumVal18 with the flag fixed to False.
                Return GetFieldlong(Me(Me.dt740_006.VarAumVal18Column), Me.dt740_006.VarAumVal18Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt740_006.VarAumVal18Column), value, Me.dt740_006.VarAumVal18Column.ColumnName)
            End Set
        End Property

        '<summary>
        'Represents strongly typed column VarAumVal18.
        Public ReadOnly Property VarAumVal18(ByVal bolNegative As Boolean) As Long
            Get
                ' Read-only VarAumVal18 overload that forwards bolNegative.
                Return GetFieldlong(Me(Me.dt740_006.VarAumVal18Column), Me.dt740_006.VarAumVal18Column.ColumnName, bolNegative)
            End Get
        End Property

        '<summary>
        'Represents strongly typed column VarAumCod29.
        Public Property VarAumCod29() As String
            Get
                ' Reads VarAumCod29 through GetFieldString, looking up the column on dt740_006
                ' just as the other accessors do.
                Return GetFieldString(Me(Me.dt740_006.VarAumCod29Column), Me.dt740_006.VarAumCod29Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Writes VarAumCod29 through SetField with the current cell value and the column
                ' name.
                SetField(Me(Me.dt740_006.VarAumCod29Column), value, Me.dt740_006.VarAumCod29Column.ColumnName)
            End Set
        End Property

    End Class

End Class
