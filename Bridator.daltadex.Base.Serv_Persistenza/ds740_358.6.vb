' Adds strongly typed accessors to the nested row type of the typed dataset for a block of G22
' columns, each backed by a column object exposed through dt740_358. Every getter reads the row's
' raw value with the DataRow indexer, keyed by that column, and hands it with the column's name to
' a DataRowBase helper: GetFieldString for text columns and GetFieldlong for numeric ones, which
' yields a Long. Every setter passes the row's current value, the new value and the column name to
' SetField, so conversion and null handling happen in the base class rather than here. Each Long
' column also has a read-only overload taking bolNegative, which is forwarded unchanged as
' GetFieldlong's third argument. The plain getter makes the same call with False.
Partial Public Class ds740_358
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _740_358Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        '''<summary>
        '''Represents strongly named DataColumn '_740_358.G22_VarDimCod05'.
        '''</summary>
        Public Property G22_VarDimCod05() As String
            Get
                ' The row is indexed with the DataColumn object instead of its name. The name
                ' still goes to GetFieldString as a separate argument. If the cell holds DBNull
                ' the indexer returns DBNull.Value, and GetFieldString alone decides which string
                ' comes back.
                Return MyBase.GetFieldString(Me(dt740_358.G22_VarDimCod05Column), dt740_358.G22_VarDimCod05Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Me(column) is evaluated before anything is stored, so SetField receives the
                ' value currently in the row next to the new one. What it does with the old value
                ' is up to SetField.
                MyBase.SetField(Me(dt740_358.G22_VarDimCod05Column), value, dt740_358.G22_VarDimCod05Column.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents strongly named DataColumn '_740_358.G22_VarDimVal05'.
        '''</summary>
        Public Property G22_VarDimVal05() As Long
            Get
                ' The third argument is fixed at False, so reading G22_VarDimVal05 with no
                ' argument gives the same result as G22_VarDimVal05(False).
                Return MyBase.GetFieldlong(Me(dt740_358.G22_VarDimVal05Column), dt740_358.G22_VarDimVal05Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The Long goes to SetField as is. Any conversion to the column's DataType happens
                ' inside SetField or the DataRow, not in this property.
                MyBase.SetField(Me(dt740_358.G22_VarDimVal05Column), value, dt740_358.G22_VarDimVal05Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VB tells the two properties apart by their parameter list. G22_VarDimVal05 alone binds
        ''' to the read-write version, while G22_VarDimVal05(True) selects this read-only one, which
        ''' cannot be the target of an assignment.
        ''' </summary>
        Public ReadOnly Property G22_VarDimVal05(ByVal bolNegative As Boolean) As Long
            Get
                ' The caller's flag passes straight through to GetFieldlong and this accessor adds
                ' no logic of its own. Whatever effect True has on the returned number is defined
                ' entirely in the base class.
                Return MyBase.GetFieldlong(Me(dt740_358.G22_VarDimVal05Column), dt740_358.G22_VarDimVal05Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Represents strongly named DataColumn '_740_358.G22_VarDimCod06'.
        '''</summary>
        Public Property G22_VarDimCod06() As String
            Get
                ' ColumnName is read from the column object on every call. Renaming the column in
                ' the table therefore changes the name passed here without editing this accessor.
                Return MyBase.GetFieldString(Me(dt740_358.G22_VarDimCod06Column), dt740_358.G22_VarDimCod06Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dt740_358.G22_VarDimCod06Column), value, dt740_358.G22_VarDimCod06Column.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents strongly named DataColumn '_740_358.G22_VarDimVal06'.
        '''</summary>
        Public Property G22_VarDimVal06() As Long
            Get
                ' Example: if the row holds 1500 here, the indexer yields the boxed 1500 and
                ' GetFieldlong, called with False, turns it into the Long result.
                ' G22_VarDimVal06(True) takes the same path with True instead.
                Return MyBase.GetFieldlong(Me(dt740_358.G22_VarDimVal06Column), dt740_358.G22_VarDimVal06Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(dt740_358.G22_VarDimVal06Column), value, dt740_358.G22_VarDimVal06Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload is a getter only. Code that needs to store a value must use the
        ''' parameterless G22_VarDimVal06.
        ''' </summary>
        Public ReadOnly Property G22_VarDimVal06(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_358.G22_VarDimVal06Column), dt740_358.G22_VarDimVal06Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Represents strongly named DataColumn '_740_358.G22_VarDimCod07'.
        '''</summary>
        Public Property G22_VarDimCod07() As String
            Get
                ' String columns get no flagged overload, because only GetFieldlong takes the
                ' extra Boolean.
                Return MyBase.GetFieldString(Me(dt740_358.G22_VarDimCod07Column), dt740_358.G22_VarDimCod07Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dt740_358.G22_VarDimCod07Column), value, dt740_358.G22_VarDimCod07Column.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents strongly named DataColumn '_740_358.G22_VarDimVal07'.
        '''</summary>
        Public Property G22_VarDimVal07() As Long
            Get
                ' Long is a value type, so this getter can never return Nothing. How an empty or
                ' DBNull cell maps to a Long is fixed by GetFieldlong.
                Return MyBase.GetFieldlong(Me(dt740_358.G22_VarDimVal07Column), dt740_358.G22_VarDimVal07Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(dt740_358.G22_VarDimVal07Column), value, dt740_358.G22_VarDimVal07Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same shape as the other flagged overloads. Adding one for a new numeric column means
        ''' copying this pair and pointing both getters at that column.
        ''' </summary>
        Public ReadOnly Property G22_VarDimVal07(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_358.G22_VarDimVal07Column), dt740_358.G22_VarDimVal07Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Represents strongly named DataColumn '_740_358.G22_VarDimCod08'.
        '''</summary>
        Public Property G22_VarDimCod08() As String
            Get
                ' Codes and values are paired by number, for example Cod07 with Val07. This class
                ' does not link them: setting a code never changes its value column, and the
                ' reverse is also true.
                Return MyBase.GetFieldString(Me(dt740_358.G22_VarDimCod08Column), dt740_358.G22_VarDimCod08Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dt740_358.G22_VarDimCod08Column), value, dt740_358.G22_VarDimCod08Column.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents strongly named DataColumn '_740_358.G22_TotSpeRapp'.
        '''</summary>
        Public Property G22_TotSpeRapp() As Long
            Get
                ' G22_TotSpeRapp is not computed from the other G22 columns anywhere in this
                ' class. It returns whatever was last set through the setter or loaded into the
                ' row.
                Return MyBase.GetFieldlong(Me(dt740_358.G22_TotSpeRappColumn), dt740_358.G22_TotSpeRappColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Like every setter here, this one returns nothing and does no validation of its
                ' own. Limits on the value can only come from SetField or from the column
                ' definition.
                MyBase.SetField(Me(dt740_358.G22_TotSpeRappColumn), value, dt740_358.G22_TotSpeRappColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property G22_TotSpeRapp(ByVal bolNegative As Boolean) As Long
            Get
                ' With the flag, the total is read through the same GetFieldlong call as the plain
                ' getter. The two read paths can differ only by the Boolean argument.
                Return MyBase.GetFieldlong(Me(dt740_358.G22_TotSpeRappColumn), dt740_358.G22_TotSpeRappColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Represents strongly named DataColumn '_740_358.G22_VarDimCod09'.
        '''</summary>
        Public Property G22_VarDimCod09() As String
            Get
                ' The getter is side-effect free here: it only reads the row through the indexer
                ' and delegates to the base helper.
                Return MyBase.GetFieldString(Me(dt740_358.G22_VarDimCod09Column), dt740_358.G22_VarDimCod09Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dt740_358.G22_VarDimCod09Column), value, dt740_358.G22_VarDimCod09Column.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents strongly named DataColumn '_740_358.G22_VarDimVal09'.
        '''</summary>
        Public Property G22_VarDimVal09() As Long
            Get
                ' Both getters for this column read the same cell through the same column object.
                ' The choice between them only changes the flag passed to GetFieldlong.
                Return MyBase.GetFieldlong(Me(dt740_358.G22_VarDimVal09Column), dt740_358.G22_VarDimVal09Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(dt740_358.G22_VarDimVal09Column), value, dt740_358.G22_VarDimVal09Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Callers that pass a variable flag get the plain behaviour when it is False, because the
        ''' parameterless getter hardcodes that same value.
        ''' </summary>
        Public ReadOnly Property G22_VarDimVal09(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_358.G22_VarDimVal09Column), dt740_358.G22_VarDimVal09Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Represents strongly named DataColumn '_740_358.G22_VarDimCod10'.
        '''</summary>
        Public Property G22_VarDimCod10() As String
            Get
                ' The numeric suffix is part of the column's name and selects a different
                ' DataColumn each time. Nothing iterates over these properties by number.
                Return MyBase.GetFieldString(Me(dt740_358.G22_VarDimCod10Column), dt740_358.G22_VarDimCod10Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dt740_358.G22_VarDimCod10Column), value, dt740_358.G22_VarDimCod10Column.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents strongly named DataColumn '_740_358.G22_VarDimVal10'.
        '''</summary>
        Public Property G22_VarDimVal10() As Long
            Get
                ' GetFieldlong receives both the column's raw value and its name. The name is
                ' passed in addition to the value and is not used here for the lookup itself.
                Return MyBase.GetFieldlong(Me(dt740_358.G22_VarDimVal10Column), dt740_358.G22_VarDimVal10Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(dt740_358.G22_VarDimVal10Column), value, dt740_358.G22_VarDimVal10Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Overloads can only differ by parameters, not by return type. Both versions of
        ''' G22_VarDimVal10 return Long.
        ''' </summary>
        Public ReadOnly Property G22_VarDimVal10(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_358.G22_VarDimVal10Column), dt740_358.G22_VarDimVal10Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Represents strongly named DataColumn '_740_358.G22_VarDimCod11'.
        '''</summary>
        Public Property G22_VarDimCod11() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_358.G22_VarDimCod11Column), dt740_358.G22_VarDimCod11Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' A Nothing value is passed to SetField as is. Whether it becomes DBNull or an
                ' empty string in the row depends on SetField.
                MyBase.SetField(Me(dt740_358.G22_VarDimCod11Column), value, dt740_358.G22_VarDimCod11Column.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents strongly named DataColumn '_740_358.G22_VarDimVal11'.
        '''</summary>
        Public Property G22_VarDimVal11() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_358.G22_VarDimVal11Column), dt740_358.G22_VarDimVal11Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(dt740_358.G22_VarDimVal11Column), value, dt740_358.G22_VarDimVal11Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only, so an expression such as row.G22_VarDimVal11(True) = 5 does not compile.
        ''' Assignments go through the parameterless form.
        ''' </summary>
        Public ReadOnly Property G22_VarDimVal11(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_358.G22_VarDimVal11Column), dt740_358.G22_VarDimVal11Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Represents strongly named DataColumn '_740_358.G22_VarDimCod12'.
        '''</summary>
        Public Property G22_VarDimCod12() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_358.G22_VarDimCod12Column), dt740_358.G22_VarDimCod12Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Each setter writes only its own column. Updating a code together with its value
                ' takes two separate assignments, in either order.
                MyBase.SetField(Me(dt740_358.G22_VarDimCod12Column), value, dt740_358.G22_VarDimCod12Column.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents strongly named DataColumn '_740_358.G22_VarDimVal12'.
        '''</summary>
        Public Property G22_VarDimVal12() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_358.G22_VarDimVal12Column), dt740_358.G22_VarDimVal12Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(dt740_358.G22_VarDimVal12Column), value, dt740_358.G22_VarDimVal12Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property G22_VarDimVal12(ByVal bolNegative As Boolean) As Long
            Get
                ' Forwards bolNegative unchanged. This class never stores the flag, so every read
                ' chooses it again.
                Return MyBase.GetFieldlong(Me(dt740_358.G22_VarDimVal12Column), dt740_358.G22_VarDimVal12Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Represents strongly named DataColumn '_740_358.G22_VarDimCod13'.
        '''</summary>
        Public Property G22_VarDimCod13() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_358.G22_VarDimCod13Column), dt740_358.G22_VarDimCod13Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dt740_358.G22_VarDimCod13Column), value, dt740_358.G22_VarDimCod13Column.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents strongly named DataColumn '_740_358.G22_VarDimVal13'.
        '''</summary>
        Public Property G22_VarDimVal13() As Long
            Get
                ' A numeric column with the same two read paths as the others, both routed through
                ' GetFieldlong with this column's object and name.
                Return MyBase.GetFieldlong(Me(dt740_358.G22_VarDimVal13Column), dt740_358.G22_VarDimVal13Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(dt740_358.G22_VarDimVal13Column), value, dt740_358.G22_VarDimVal13Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property G22_VarDimVal13(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_358.G22_VarDimVal13Column), dt740_358.G22_VarDimVal13Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Represents strongly named DataColumn '_740_358.G22_VarDimCod14'.
        '''</summary>
        Public Property G22_VarDimCod14() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_358.G22_VarDimCod14Column), dt740_358.G22_VarDimCod14Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dt740_358.G22_VarDimCod14Column), value, dt740_358.G22_VarDimCod14Column.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents strongly named DataColumn '_740_358.G22_IrapVirtuale10'.
        '''</summary>
        Public Property G22_IrapVirtuale10() As Long
            Get
                ' G22_IrapVirtuale10 has the same shape as the VarDimVal columns: a read-write
                ' Long property plus a read-only flagged overload.
                Return MyBase.GetFieldlong(Me(dt740_358.G22_IrapVirtuale10Column), dt740_358.G22_IrapVirtuale10Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(dt740_358.G22_IrapVirtuale10Column), value, dt740_358.G22_IrapVirtuale10Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property G22_IrapVirtuale10(ByVal bolNegative As Boolean) As Long
            Get
                ' Passing True or False here only changes the third argument of GetFieldlong. The
                ' column read and the name passed stay the same.
                Return MyBase.GetFieldlong(Me(dt740_358.G22_IrapVirtuale10Column), dt740_358.G22_IrapVirtuale10Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Represents strongly named DataColumn '_740_358.G22_VarDimCod15'.
        '''</summary>
        Public Property G22_VarDimCod15() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_358.G22_VarDimCod15Column), dt740_358.G22_VarDimCod15Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dt740_358.G22_VarDimCod15Column), value, dt740_358.G22_VarDimCod15Column.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents strongly named DataColumn '_740_358.G22_IrapDipendente'.
        '''</summary>
        Public Property G22_IrapDipendente() As Long
            Get
                ' G22_IrapDipendente is read and written exactly like the other Long columns. It
                ' gets no special handling in this class.
                Return MyBase.GetFieldlong(Me(dt740_358.G22_IrapDipendenteColumn), dt740_358.G22_IrapDipendenteColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(dt740_358.G22_IrapDipendenteColumn), value, dt740_358.G22_IrapDipendenteColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property G22_IrapDipendente(ByVal bolNegative As Boolean) As Long
            Get
                ' The flagged read of G22_IrapDipendente forwards the caller's Boolean to
                ' GetFieldlong as is.
                Return MyBase.GetFieldlong(Me(dt740_358.G22_IrapDipendenteColumn), dt740_358.G22_IrapDipendenteColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Represents strongly named DataColumn '_740_358.G22_VarDimCod16'.
        '''</summary>
        Public Property G22_VarDimCod16() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_358.G22_VarDimCod16Column), dt740_358.G22_VarDimCod16Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dt740_358.G22_VarDimCod16Column), value, dt740_358.G22_VarDimCod16Column.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents strongly named DataColumn '_740_358.G22_VarDimVal16'.
        '''</summary>
        Public Property G22_VarDimVal16() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_358.G22_VarDimVal16Column), dt740_358.G22_VarDimVal16Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The new Long replaces the row's value only as far as SetField stores it. This
                ' setter does nothing after the call.
                MyBase.SetField(Me(dt740_358.G22_VarDimVal16Column), value, dt740_358.G22_VarDimVal16Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property G22_VarDimVal16(ByVal bolNegative As Boolean) As Long
            Get
                ' Like every flagged overload in this class, this is a thin pass-through to
                ' GetFieldlong with the caller's flag.
                Return MyBase.GetFieldlong(Me(dt740_358.G22_VarDimVal16Column), dt740_358.G22_VarDimVal16Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Represents strongly named DataColumn '_740_358.G22_VarDimCod17'.
        '''</summary>
        Public Property G22_VarDimCod17() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_358.G22_VarDimCod17Column), dt740_358.G22_VarDimCod17Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dt740_358.G22_VarDimCod17Column), value, dt740_358.G22_VarDimCod17Column.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents strongly named DataColumn '_740_358.G22_VarDimVal17'.
        '''</summary>
        Public Property G22_VarDimVal17() As Long
            Get
                ' The plain getter fixes the flag at False, matching every other numeric column in
                ' this class.
                Return MyBase.GetFieldlong(Me(dt740_358.G22_VarDimVal17Column), dt740_358.G22_VarDimVal17Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(dt740_358.G22_VarDimVal17Column), value, dt740_358.G22_VarDimVal17Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property G22_VarDimVal17(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_358.G22_VarDimVal17Column), dt740_358.G22_VarDimVal17Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Represents strongly named DataColumn '_740_358.G22_VarDimCod19'.
        '''</summary>
        Public Property G22_VarDimCod19() As String
            Get
                ' This is the class's last accessor. As a string column it has only the read-write
                ' property and no flagged overload.
                Return MyBase.GetFieldString(Me(dt740_358.G22_VarDimCod19Column), dt740_358.G22_VarDimCod19Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dt740_358.G22_VarDimCod19Column), value, dt740_358.G22_VarDimCod19Column.ColumnName)
            End Set
        End Property

    End Class

End Class
