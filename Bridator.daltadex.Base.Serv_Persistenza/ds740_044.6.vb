' Gives typed access to the fields of one row of the ds740_044 data set. Each property's getter
' reads the cell through the row's default indexer and hands it to a typed reader from the base
' class, and each setter writes through SetField. Every column object and column name is taken
' from dt740_044, so the row never spells a column name itself. Long columns appear twice: as a
' read/write property and as a read-only overload whose Boolean the getter forwards to
' GetFieldlong. String columns and the Short flag have only the plain form.
Imports System

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_044
    Inherits DataSetBase

#Region "Row Class"
    Partial Public Class _740_044Row
        Inherits DataRowBase

        ''' <summary>
        ''' Read/write view of the AltriCompNegDivSucc column as a Long. The getter passes
        ''' GetFieldlong the raw cell, the column name and False, so a plain read gives the same
        ''' result as AltriCompNegDivSucc(False). How a stored value, including a missing one,
        ''' becomes a Long is decided inside GetFieldlong, not here.
        ''' </summary>
        Public Property AltriCompNegDivSucc() As Long
        Get
            Return GetFieldlong(Me(dt740_044.AltriCompNegDivSuccColumn), dt740_044.AltriCompNegDivSuccColumn.ColumnName, False)
        End Get
            Set(ByVal Value As Long)
                ' The setter passes the cell, the new value and the column name to SetField, in
                ' that order. Every setter in this row writes through SetField, so any check or
                ' conversion on writes lives in that one method.
                SetField(Me(dt740_044.AltriCompNegDivSuccColumn), Value, dt740_044.AltriCompNegDivSuccColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload differs from the property above only by its Boolean parameter, which VB
        ''' allows. A caller writing AltriCompNegDivSucc(True) reaches this one, while a bare
        ''' AltriCompNegDivSucc reaches the read/write version. It has no setter, so the flag
        ''' affects only reading and must be given on every call.
        ''' </summary>
        Public ReadOnly Property AltriCompNegDivSucc(ByVal bolNegative As Boolean) As Long
        Get
            ' bolNegative is forwarded unchanged as the third argument to GetFieldlong; this is
            ' the only difference from the plain getter.
            Return GetFieldlong(Me(dt740_044.AltriCompNegDivSuccColumn), dt740_044.AltriCompNegDivSuccColumn.ColumnName, bolNegative)
        End Get
        End Property

        ''' <summary>
        ''' SpPubblicita follows the same Long pattern: the plain getter reads with False, and
        ''' assignments go through SetField.
        ''' </summary>
        Public Property SpPubblicita() As Long
        Get
            Return GetFieldlong(Me(dt740_044.SpPubblicitaColumn), dt740_044.SpPubblicitaColumn.ColumnName, False)
        End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_044.SpPubblicitaColumn), Value, dt740_044.SpPubblicitaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Each of the two getters calls GetFieldlong on its own, and neither delegates to the
        ''' other. A change to how SpPubblicita is read must therefore be made in both.
        ''' </summary>
        Public ReadOnly Property SpPubblicita(ByVal bolNegative As Boolean) As Long
        Get
            Return GetFieldlong(Me(dt740_044.SpPubblicitaColumn), dt740_044.SpPubblicitaColumn.ColumnName, bolNegative)
        End Get
        End Property

        ''' <summary>
        ''' VarDimCod02 is a String column read with GetFieldString, which takes no Boolean. For
        ''' that reason, String columns have no bolNegative overload.
        ''' </summary>
        Public Property VarDimCod02() As String
        Get
            ' Only the cell and the column name reach GetFieldString, so the value returned for an
            ' empty cell is decided there.
            Return GetFieldString(Me(dt740_044.VarDimCod02Column), dt740_044.VarDimCod02Column.ColumnName)
        End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_044.VarDimCod02Column), Value, dt740_044.VarDimCod02Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VarDimVal02 pairs with VarDimCod02 only by its numeric suffix. They are separate
        ''' columns, and setting one does not change the other.
        ''' </summary>
        Public Property VarDimVal02() As Long
        Get
            Return GetFieldlong(Me(dt740_044.VarDimVal02Column), dt740_044.VarDimVal02Column.ColumnName, False)
        End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_044.VarDimVal02Column), Value, dt740_044.VarDimVal02Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This read-only overload forwards bolNegative like every other Long column in the row.
        ''' </summary>
        Public ReadOnly Property VarDimVal02(ByVal bolNegative As Boolean) As Long
        Get
            Return GetFieldlong(Me(dt740_044.VarDimVal02Column), dt740_044.VarDimVal02Column.ColumnName, bolNegative)
        End Get
        End Property

        ''' <summary>
        ''' The numbered columns from 03 to 07 and from 09 to 13 repeat a three-member pattern: a
        ''' String code, a Long value, and a read-only overload of that value.
        ''' </summary>
        Public Property VarDimCod03() As String
        Get
            Return GetFieldString(Me(dt740_044.VarDimCod03Column), dt740_044.VarDimCod03Column.ColumnName)
        End Get
            Set(ByVal Value As String)
                ' The setter has no check of its own; it accepts whatever String the caller
                ' passes, including Nothing, and leaves its handling to SetField.
                SetField(Me(dt740_044.VarDimCod03Column), Value, dt740_044.VarDimCod03Column.ColumnName)
            End Set
        End Property

        Public Property VarDimVal03() As Long
        Get
            ' The column object is read twice on each access, once for the cell and once for its
            ' ColumnName. Both must refer to the same column, or the helper would receive a name
            ' that does not match the cell.
            Return GetFieldlong(Me(dt740_044.VarDimVal03Column), dt740_044.VarDimVal03Column.ColumnName, False)
        End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_044.VarDimVal03Column), Value, dt740_044.VarDimVal03Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' As with the other overloads, there is no setter here. Writes to VarDimVal03 go only
        ''' through the plain property.
        ''' </summary>
        Public ReadOnly Property VarDimVal03(ByVal bolNegative As Boolean) As Long
        Get
            Return GetFieldlong(Me(dt740_044.VarDimVal03Column), dt740_044.VarDimVal03Column.ColumnName, bolNegative)
        End Get
        End Property

        ''' <summary>
        ''' Every getter and setter looks the column up again through dt740_044 on each call; the
        ''' row caches nothing.
        ''' </summary>
        Public Property VarDimCod04() As String
        Get
            Return GetFieldString(Me(dt740_044.VarDimCod04Column), dt740_044.VarDimCod04Column.ColumnName)
        End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_044.VarDimCod04Column), Value, dt740_044.VarDimCod04Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is the plain Long form; reading VarDimVal04 here is the same as reading
        ''' VarDimVal04(False).
        ''' </summary>
        Public Property VarDimVal04() As Long
        Get
            Return GetFieldlong(Me(dt740_044.VarDimVal04Column), dt740_044.VarDimVal04Column.ColumnName, False)
        End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_044.VarDimVal04Column), Value, dt740_044.VarDimVal04Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload is the only way to pass a different flag to GetFieldlong for VarDimVal04.
        ''' </summary>
        Public ReadOnly Property VarDimVal04(ByVal bolNegative As Boolean) As Long
        Get
            Return GetFieldlong(Me(dt740_044.VarDimVal04Column), dt740_044.VarDimVal04Column.ColumnName, bolNegative)
        End Get
        End Property

        ''' <summary>
        ''' The code and value for 05 follow the same pattern as 04. Only the column objects from
        ''' dt740_044 change.
        ''' </summary>
        Public Property VarDimCod05() As String
        Get
            Return GetFieldString(Me(dt740_044.VarDimCod05Column), dt740_044.VarDimCod05Column.ColumnName)
        End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_044.VarDimCod05Column), Value, dt740_044.VarDimCod05Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This getter passes False, so code that needs the other reading must call VarDimVal05
        ''' with an argument.
        ''' </summary>
        Public Property VarDimVal05() As Long
        Get
            Return GetFieldlong(Me(dt740_044.VarDimVal05Column), dt740_044.VarDimVal05Column.ColumnName, False)
        End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_044.VarDimVal05Column), Value, dt740_044.VarDimVal05Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarDimVal05(ByVal bolNegative As Boolean) As Long
        Get
            Return GetFieldlong(Me(dt740_044.VarDimVal05Column), dt740_044.VarDimVal05Column.ColumnName, bolNegative)
        End Get
        End Property

        ''' <summary>
        ''' VarDimCod06 is a String property with no overload; reading it always goes through
        ''' GetFieldString.
        ''' </summary>
        Public Property VarDimCod06() As String
        Get
            Return GetFieldString(Me(dt740_044.VarDimCod06Column), dt740_044.VarDimCod06Column.ColumnName)
        End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_044.VarDimCod06Column), Value, dt740_044.VarDimCod06Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VarDimVal06 is read/write and is read with the flag False.
        ''' </summary>
        Public Property VarDimVal06() As Long
        Get
            Return GetFieldlong(Me(dt740_044.VarDimVal06Column), dt740_044.VarDimVal06Column.ColumnName, False)
        End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_044.VarDimVal06Column), Value, dt740_044.VarDimVal06Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload gets its result the same way as the plain getter, with the caller's flag
        ''' in place of False.
        ''' </summary>
        Public ReadOnly Property VarDimVal06(ByVal bolNegative As Boolean) As Long
        Get
            Return GetFieldlong(Me(dt740_044.VarDimVal06Column), dt740_044.VarDimVal06Column.ColumnName, bolNegative)
        End Get
        End Property

        ''' <summary>
        ''' VarDimCod07 is the last code in the first run of full code/value groups.
        ''' </summary>
        Public Property VarDimCod07() As String
        Get
            Return GetFieldString(Me(dt740_044.VarDimCod07Column), dt740_044.VarDimCod07Column.ColumnName)
        End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_044.VarDimCod07Column), Value, dt740_044.VarDimCod07Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The Long value for 07 uses the same reader and writer as the earlier numbered values.
        ''' </summary>
        Public Property VarDimVal07() As Long
        Get
            Return GetFieldlong(Me(dt740_044.VarDimVal07Column), dt740_044.VarDimVal07Column.ColumnName, False)
        End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_044.VarDimVal07Column), Value, dt740_044.VarDimVal07Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarDimVal07(ByVal bolNegative As Boolean) As Long
        Get
            Return GetFieldlong(Me(dt740_044.VarDimVal07Column), dt740_044.VarDimVal07Column.ColumnName, bolNegative)
        End Get
        End Property

        ''' <summary>
        ''' VarDimCod08 has only the String property. No Long value property follows it in this
        ''' class; TotSpeRapp comes next.
        ''' </summary>
        Public Property VarDimCod08() As String
        Get
            Return GetFieldString(Me(dt740_044.VarDimCod08Column), dt740_044.VarDimCod08Column.ColumnName)
        End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_044.VarDimCod08Column), Value, dt740_044.VarDimCod08Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' TotSpeRapp follows the Long pattern: it is read/write with False passed to GetFieldlong,
        ''' and it also has a read-only overload.
        ''' </summary>
        Public Property TotSpeRapp() As Long
        Get
            Return GetFieldlong(Me(dt740_044.TotSpeRappColumn), dt740_044.TotSpeRappColumn.ColumnName, False)
        End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_044.TotSpeRappColumn), Value, dt740_044.TotSpeRappColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload passes bolNegative in place of False and is otherwise the same as the
        ''' getter above.
        ''' </summary>
        Public ReadOnly Property TotSpeRapp(ByVal bolNegative As Boolean) As Long
        Get
            Return GetFieldlong(Me(dt740_044.TotSpeRappColumn), dt740_044.TotSpeRappColumn.ColumnName, bolNegative)
        End Get
        End Property

        ''' <summary>
        ''' The numbered groups resume at 09 with the full code, value and overload set.
        ''' </summary>
        Public Property VarDimCod09() As String
        Get
            Return GetFieldString(Me(dt740_044.VarDimCod09Column), dt740_044.VarDimCod09Column.ColumnName)
        End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_044.VarDimCod09Column), Value, dt740_044.VarDimCod09Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The value for 09 is read with False through the plain property.
        ''' </summary>
        Public Property VarDimVal09() As Long
        Get
            Return GetFieldlong(Me(dt740_044.VarDimVal09Column), dt740_044.VarDimVal09Column.ColumnName, False)
        End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_044.VarDimVal09Column), Value, dt740_044.VarDimVal09Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarDimVal09(ByVal bolNegative As Boolean) As Long
        Get
            Return GetFieldlong(Me(dt740_044.VarDimVal09Column), dt740_044.VarDimVal09Column.ColumnName, bolNegative)
        End Get
        End Property

        ''' <summary>
        ''' The code for 10 is read and written as a String, with no flag.
        ''' </summary>
        Public Property VarDimCod10() As String
        Get
            Return GetFieldString(Me(dt740_044.VarDimCod10Column), dt740_044.VarDimCod10Column.ColumnName)
        End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_044.VarDimCod10Column), Value, dt740_044.VarDimCod10Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VarDimVal10 shares the GetFieldlong and SetField path with every other Long column.
        ''' </summary>
        Public Property VarDimVal10() As Long
        Get
            Return GetFieldlong(Me(dt740_044.VarDimVal10Column), dt740_044.VarDimVal10Column.ColumnName, False)
        End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_044.VarDimVal10Column), Value, dt740_044.VarDimVal10Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarDimVal10(ByVal bolNegative As Boolean) As Long
        Get
            Return GetFieldlong(Me(dt740_044.VarDimVal10Column), dt740_044.VarDimVal10Column.ColumnName, bolNegative)
        End Get
        End Property

        ''' <summary>
        ''' The group for 11 is built the same way as 10, with its own column objects.
        ''' </summary>
        Public Property VarDimCod11() As String
        Get
            Return GetFieldString(Me(dt740_044.VarDimCod11Column), dt740_044.VarDimCod11Column.ColumnName)
        End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_044.VarDimCod11Column), Value, dt740_044.VarDimCod11Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The plain getter for VarDimVal11 always passes False.
        ''' </summary>
        Public Property VarDimVal11() As Long
        Get
            Return GetFieldlong(Me(dt740_044.VarDimVal11Column), dt740_044.VarDimVal11Column.ColumnName, False)
        End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_044.VarDimVal11Column), Value, dt740_044.VarDimVal11Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarDimVal11(ByVal bolNegative As Boolean) As Long
        Get
            Return GetFieldlong(Me(dt740_044.VarDimVal11Column), dt740_044.VarDimVal11Column.ColumnName, bolNegative)
        End Get
        End Property

        ''' <summary>
        ''' The group for 12 is again a code, a value and an overload.
        ''' </summary>
        Public Property VarDimCod12() As String
        Get
            Return GetFieldString(Me(dt740_044.VarDimCod12Column), dt740_044.VarDimCod12Column.ColumnName)
        End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_044.VarDimCod12Column), Value, dt740_044.VarDimCod12Column.ColumnName)
            End Set
        End Property

        Public Property VarDimVal12() As Long
        Get
            Return GetFieldlong(Me(dt740_044.VarDimVal12Column), dt740_044.VarDimVal12Column.ColumnName, False)
        End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_044.VarDimVal12Column), Value, dt740_044.VarDimVal12Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarDimVal12(ByVal bolNegative As Boolean) As Long
        Get
            Return GetFieldlong(Me(dt740_044.VarDimVal12Column), dt740_044.VarDimVal12Column.ColumnName, bolNegative)
        End Get
        End Property

        ''' <summary>
        ''' The group for 13 is the last numbered group with all three members.
        ''' </summary>
        Public Property VarDimCod13() As String
        Get
            Return GetFieldString(Me(dt740_044.VarDimCod13Column), dt740_044.VarDimCod13Column.ColumnName)
        End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_044.VarDimCod13Column), Value, dt740_044.VarDimCod13Column.ColumnName)
            End Set
        End Property

        Public Property VarDimVal13() As Long
        Get
            Return GetFieldlong(Me(dt740_044.VarDimVal13Column), dt740_044.VarDimVal13Column.ColumnName, False)
        End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_044.VarDimVal13Column), Value, dt740_044.VarDimVal13Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload forwards the caller's flag for VarDimVal13 unchanged.
        ''' </summary>
        Public ReadOnly Property VarDimVal13(ByVal bolNegative As Boolean) As Long
        Get
            Return GetFieldlong(Me(dt740_044.VarDimVal13Column), dt740_044.VarDimVal13Column.ColumnName, bolNegative)
        End Get
        End Property

        ''' <summary>
        ''' VarDimCod14 is the last numbered code. Like VarDimCod08, it has no matching Long value
        ''' property here.
        ''' </summary>
        Public Property VarDimCod14() As String
        Get
            Return GetFieldString(Me(dt740_044.VarDimCod14Column), dt740_044.VarDimCod14Column.ColumnName)
        End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_044.VarDimCod14Column), Value, dt740_044.VarDimCod14Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' FlagIrapVirtuale10 is the only Short column in the row. GetFieldShort takes no Boolean,
        ''' so this property has no overload.
        ''' </summary>
        Public Property FlagIrapVirtuale10() As Short
        Get
            Return GetFieldShort(Me(dt740_044.FlagIrapVirtuale10Column), dt740_044.FlagIrapVirtuale10Column.ColumnName)
        End Get
            Set(ByVal Value As Short)
                ' Value is a Short, with a range of -32768 to 32767. A wider number assigned here
                ' must be narrowed first, and an out-of-range one fails in that conversion before
                ' SetField is reached.
                SetField(Me(dt740_044.FlagIrapVirtuale10Column), Value, dt740_044.FlagIrapVirtuale10Column.ColumnName)
            End Set
        End Property
    End Class
#End Region

End Class
