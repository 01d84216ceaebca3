' Extends a table's typed row with strongly typed accessors, each of which reads or writes one
' cell of the current DataRow. Each accessor gets its DataColumn from dt740_155 and copies that
' cell into a local Object. It then passes the object and the column's name to a helper:
' GetFieldDec, GetFieldString or GetFieldShort to read, and SetField to write. Decimal columns
' also have a read-only overload that passes the caller's bolNegative to GetFieldDec where the
' plain getter passes False. Setters always write the local object back into the cell, and only
' Calc_C checks its value before storing it.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_155
    Inherits DataSetBase

    Partial Public Class _740_155Row
        Inherits DataRowBase


        ''' <summary>
        ''' Reads the B_11_11 cell through GetFieldDec with bolNegative fixed at False, so it always
        ''' returns the same result as B_11_11(False). Writing goes through the setter below,
        ''' because the overload has no setter.
        ''' </summary>
        Public Property B_11_11() As Decimal
            Get
                ' Despite its prefix, strColName holds the DataColumn object itself, and Me is
                ' indexed by that object. The name string is read separately from the same column
                ' only to hand it to the helper.
                Dim strColName As DataColumn = dt740_155.B_11_11Column
                ' A null cell comes back from the DataRow indexer as DBNull.Value rather than
                ' Nothing. This getter does not convert it, so GetFieldDec alone decides what
                ' Decimal to return for it.
                Dim objValue As Object = Me(strColName)
                ' Despite its prefix, dblValue is a Decimal. The third argument is the literal
                ' False, which is the only thing that separates this getter from the bolNegative
                ' overload.
                Dim dblValue As Decimal = GetFieldDec(objValue, dt740_155.B_11_11Column.ColumnName, False)
                ' Every getter in this class assigns the cell back only when objValue no longer
                ' matches it. A plain read therefore skips the DataRow indexer setter and raises
                ' none of the table's ColumnChanging and ColumnChanged events.
                If Not Object.Equals(Me(strColName), objValue) Then Me(strColName) = objValue
                ' The value is returned only after the optional write-back. If writing the cell
                ' back throws, for example on a read-only column, the read fails instead of
                ' returning dblValue.
                Return dblValue
            End Get
            Set(ByVal value As Decimal)
                ' The setter begins from the cell's current content instead of a new object, so
                ' SetField receives both the old cell value and the new typed value.
                Dim strColName As DataColumn = dt740_155.B_11_11Column
                Dim objValue As Object = Me(strColName)
                ' SetField receives the local copy, the new Decimal and the column's name.
                ' Whatever objValue holds once it returns is what the next line stores.
                SetField(objValue, value, dt740_155.B_11_11Column.ColumnName)
                ' This write is unconditional, unlike the getters' write-back. Every assignment
                ' therefore goes through the DataRow indexer, raising the table's column events
                ' and any constraint or type error there, even when the stored value does not
                ' change.
                Me(strColName) = objValue
            End Set
        End Property
        ''' <summary>
        ''' This is the read-only twin of B_11_11. It differs only in passing the caller's
        ''' bolNegative to GetFieldDec, so calling it with False gives exactly what the
        ''' parameterless property returns.
        ''' </summary>
        Public ReadOnly Property B_11_11(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim strColName As DataColumn = dt740_155.B_11_11Column
                Dim objValue As Object = Me(strColName)
                Dim dblValue As Decimal = GetFieldDec(objValue, dt740_155.B_11_11Column.ColumnName, bolNegative)
                ' The overload keeps the same compare-then-write step as the plain getter. Reading
                ' through either form therefore has the same effect on the row.
                If Not Object.Equals(Me(strColName), objValue) Then Me(strColName) = objValue
                Return dblValue
            End Get
        End Property

        ''' <summary>
        ''' B_11_12 through B_11_15 repeat the B_11_11 pattern exactly. In each pair, the cell read,
        ''' the name given to the helper and the cell written all come from the same dt740_155
        ''' column member, and all three references must change together if a column is renamed.
        ''' </summary>
        Public Property B_11_12() As Decimal
            Get
                Dim strColName As DataColumn = dt740_155.B_11_12Column
                Dim objValue As Object = Me(strColName)
                ' The index and the name argument are looked up separately from B_11_12Column. If
                ' they named different columns, the helper would be told about one field while
                ' another is read and written.
                Dim dblValue As Decimal = GetFieldDec(objValue, dt740_155.B_11_12Column.ColumnName, False)
                If Not Object.Equals(Me(strColName), objValue) Then Me(strColName) = objValue
                Return dblValue
            End Get
            Set(ByVal value As Decimal)
                Dim strColName As DataColumn = dt740_155.B_11_12Column
                Dim objValue As Object = Me(strColName)
                SetField(objValue, value, dt740_155.B_11_12Column.ColumnName)
                ' A value assigned here always reaches the row through the indexer, so row state
                ' and change tracking follow every set, not only sets that change the value.
                Me(strColName) = objValue
            End Set
        End Property
        ''' <summary>
        ''' The bolNegative variant for B_11_12 is read-only, like every overload in this class that
        ''' takes the flag.
        ''' </summary>
        Public ReadOnly Property B_11_12(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim strColName As DataColumn = dt740_155.B_11_12Column
                Dim objValue As Object = Me(strColName)
                Dim dblValue As Decimal = GetFieldDec(objValue, dt740_155.B_11_12Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(strColName), objValue) Then Me(strColName) = objValue
                Return dblValue
            End Get
        End Property

        ''' <summary>
        ''' This column follows the same read, helper, compare and write-back order as B_11_11. Only
        ''' the column member differs.
        ''' </summary>
        Public Property B_11_13() As Decimal
            Get
                Dim strColName As DataColumn = dt740_155.B_11_13Column
                Dim objValue As Object = Me(strColName)
                Dim dblValue As Decimal = GetFieldDec(objValue, dt740_155.B_11_13Column.ColumnName, False)
                If Not Object.Equals(Me(strColName), objValue) Then Me(strColName) = objValue
                Return dblValue
            End Get
            Set(ByVal value As Decimal)
                Dim strColName As DataColumn = dt740_155.B_11_13Column
                Dim objValue As Object = Me(strColName)
                SetField(objValue, value, dt740_155.B_11_13Column.ColumnName)
                Me(strColName) = objValue
            End Set
        End Property
        ''' <summary>
        ''' The bolNegative reader for B_11_13 passes the flag straight through and adds no handling
        ''' of its own.
        ''' </summary>
        Public ReadOnly Property B_11_13(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim strColName As DataColumn = dt740_155.B_11_13Column
                Dim objValue As Object = Me(strColName)
                Dim dblValue As Decimal = GetFieldDec(objValue, dt740_155.B_11_13Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(strColName), objValue) Then Me(strColName) = objValue
                Return dblValue
            End Get
        End Property

        ''' <summary>
        ''' This is the read/write Decimal accessor for B_11_14. Its getter passes False to
        ''' GetFieldDec, as every plain Decimal getter in this class does.
        ''' </summary>
        Public Property B_11_14() As Decimal
            Get
                Dim strColName As DataColumn = dt740_155.B_11_14Column
                Dim objValue As Object = Me(strColName)
                Dim dblValue As Decimal = GetFieldDec(objValue, dt740_155.B_11_14Column.ColumnName, False)
                If Not Object.Equals(Me(strColName), objValue) Then Me(strColName) = objValue
                Return dblValue
            End Get
            Set(ByVal value As Decimal)
                Dim strColName As DataColumn = dt740_155.B_11_14Column
                Dim objValue As Object = Me(strColName)
                SetField(objValue, value, dt740_155.B_11_14Column.ColumnName)
                Me(strColName) = objValue
            End Set
        End Property
        Public ReadOnly Property B_11_14(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim strColName As DataColumn = dt740_155.B_11_14Column
                Dim objValue As Object = Me(strColName)
                Dim dblValue As Decimal = GetFieldDec(objValue, dt740_155.B_11_14Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(strColName), objValue) Then Me(strColName) = objValue
                Return dblValue
            End Get
        End Property

        ''' <summary>
        ''' B_11_15 is the last column of the B_11_ group, and its accessors have the same shape as
        ''' the four before it.
        ''' </summary>
        Public Property B_11_15() As Decimal
            Get
                Dim strColName As DataColumn = dt740_155.B_11_15Column
                Dim objValue As Object = Me(strColName)
                Dim dblValue As Decimal = GetFieldDec(objValue, dt740_155.B_11_15Column.ColumnName, False)
                If Not Object.Equals(Me(strColName), objValue) Then Me(strColName) = objValue
                Return dblValue
            End Get
            Set(ByVal value As Decimal)
                Dim strColName As DataColumn = dt740_155.B_11_15Column
                Dim objValue As Object = Me(strColName)
                SetField(objValue, value, dt740_155.B_11_15Column.ColumnName)
                Me(strColName) = objValue
            End Set
        End Property
        Public ReadOnly Property B_11_15(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim strColName As DataColumn = dt740_155.B_11_15Column
                Dim objValue As Object = Me(strColName)
                Dim dblValue As Decimal = GetFieldDec(objValue, dt740_155.B_11_15Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(strColName), objValue) Then Me(strColName) = objValue
                Return dblValue
            End Get
        End Property

        ''' <summary>
        ''' Each B_Tot_ column is a separate stored cell. No code in this class sums the B_11_
        ''' columns into it, so a total only changes when something assigns it.
        ''' </summary>
        Public Property B_Tot_11() As Decimal
            Get
                ' The pattern and column source are the same as in the B_11_ group. The totals
                ' have no getter logic of their own.
                Dim strColName As DataColumn = dt740_155.B_Tot_11Column
                Dim objValue As Object = Me(strColName)
                Dim dblValue As Decimal = GetFieldDec(objValue, dt740_155.B_Tot_11Column.ColumnName, False)
                If Not Object.Equals(Me(strColName), objValue) Then Me(strColName) = objValue
                Return dblValue
            End Get
            Set(ByVal value As Decimal)
                Dim strColName As DataColumn = dt740_155.B_Tot_11Column
                Dim objValue As Object = Me(strColName)
                SetField(objValue, value, dt740_155.B_Tot_11Column.ColumnName)
                Me(strColName) = objValue
            End Set
        End Property
        ''' <summary>
        ''' The bolNegative overload for B_Tot_11 goes through GetFieldDec with the caller's flag.
        ''' Its result therefore matches B_Tot_11 only when the flag is False.
        ''' </summary>
        Public ReadOnly Property B_Tot_11(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim strColName As DataColumn = dt740_155.B_Tot_11Column
                Dim objValue As Object = Me(strColName)
                Dim dblValue As Decimal = GetFieldDec(objValue, dt740_155.B_Tot_11Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(strColName), objValue) Then Me(strColName) = objValue
                Return dblValue
            End Get
        End Property

        ''' <summary>
        ''' This accessor pair for B_Tot_12 repeats the B_Tot_11 pair exactly, apart from the column
        ''' member.
        ''' </summary>
        Public Property B_Tot_12() As Decimal
            Get
                Dim strColName As DataColumn = dt740_155.B_Tot_12Column
                Dim objValue As Object = Me(strColName)
                Dim dblValue As Decimal = GetFieldDec(objValue, dt740_155.B_Tot_12Column.ColumnName, False)
                If Not Object.Equals(Me(strColName), objValue) Then Me(strColName) = objValue
                Return dblValue
            End Get
            Set(ByVal value As Decimal)
                Dim strColName As DataColumn = dt740_155.B_Tot_12Column
                Dim objValue As Object = Me(strColName)
                SetField(objValue, value, dt740_155.B_Tot_12Column.ColumnName)
                Me(strColName) = objValue
            End Set
        End Property
        Public ReadOnly Property B_Tot_12(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim strColName As DataColumn = dt740_155.B_Tot_12Column
                Dim objValue As Object = Me(strColName)
                Dim dblValue As Decimal = GetFieldDec(objValue, dt740_155.B_Tot_12Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(strColName), objValue) Then Me(strColName) = objValue
                Return dblValue
            End Get
        End Property

        ''' <summary>
        ''' This accessor pair for B_Tot_13 has the same shape. Reads write back only on change, and
        ''' writes always store.
        ''' </summary>
        Public Property B_Tot_13() As Decimal
            Get
                Dim strColName As DataColumn = dt740_155.B_Tot_13Column
                Dim objValue As Object = Me(strColName)
                Dim dblValue As Decimal = GetFieldDec(objValue, dt740_155.B_Tot_13Column.ColumnName, False)
                If Not Object.Equals(Me(strColName), objValue) Then Me(strColName) = objValue
                Return dblValue
            End Get
            Set(ByVal value As Decimal)
                Dim strColName As DataColumn = dt740_155.B_Tot_13Column
                Dim objValue As Object = Me(strColName)
                SetField(objValue, value, dt740_155.B_Tot_13Column.ColumnName)
                Me(strColName) = objValue
            End Set
        End Property
        Public ReadOnly Property B_Tot_13(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim strColName As DataColumn = dt740_155.B_Tot_13Column
                Dim objValue As Object = Me(strColName)
                Dim dblValue As Decimal = GetFieldDec(objValue, dt740_155.B_Tot_13Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(strColName), objValue) Then Me(strColName) = objValue
                Return dblValue
            End Get
        End Property

        ''' <summary>
        ''' In this accessor pair for B_Tot_14, the setter stores whatever SetField leaves in the
        ''' local copy.
        ''' </summary>
        Public Property B_Tot_14() As Decimal
            Get
                Dim strColName As DataColumn = dt740_155.B_Tot_14Column
                Dim objValue As Object = Me(strColName)
                Dim dblValue As Decimal = GetFieldDec(objValue, dt740_155.B_Tot_14Column.ColumnName, False)
                If Not Object.Equals(Me(strColName), objValue) Then Me(strColName) = objValue
                Return dblValue
            End Get
            Set(ByVal value As Decimal)
                Dim strColName As DataColumn = dt740_155.B_Tot_14Column
                Dim objValue As Object = Me(strColName)
                SetField(objValue, value, dt740_155.B_Tot_14Column.ColumnName)
                Me(strColName) = objValue
            End Set
        End Property
        Public ReadOnly Property B_Tot_14(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim strColName As DataColumn = dt740_155.B_Tot_14Column
                Dim objValue As Object = Me(strColName)
                Dim dblValue As Decimal = GetFieldDec(objValue, dt740_155.B_Tot_14Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(strColName), objValue) Then Me(strColName) = objValue
                Return dblValue
            End Get
        End Property

        ''' <summary>
        ''' B_Tot_15 closes the totals group, and it too has both a read/write property and a
        ''' bolNegative reader.
        ''' </summary>
        Public Property B_Tot_15() As Decimal
            Get
                Dim strColName As DataColumn = dt740_155.B_Tot_15Column
                Dim objValue As Object = Me(strColName)
                Dim dblValue As Decimal = GetFieldDec(objValue, dt740_155.B_Tot_15Column.ColumnName, False)
                If Not Object.Equals(Me(strColName), objValue) Then Me(strColName) = objValue
                Return dblValue
            End Get
            Set(ByVal value As Decimal)
                Dim strColName As DataColumn = dt740_155.B_Tot_15Column
                Dim objValue As Object = Me(strColName)
                SetField(objValue, value, dt740_155.B_Tot_15Column.ColumnName)
                Me(strColName) = objValue
            End Set
        End Property
        Public ReadOnly Property B_Tot_15(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim strColName As DataColumn = dt740_155.B_Tot_15Column
                Dim objValue As Object = Me(strColName)
                Dim dblValue As Decimal = GetFieldDec(objValue, dt740_155.B_Tot_15Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(strColName), objValue) Then Me(strColName) = objValue
                Return dblValue
            End Get
        End Property

        ''' <summary>
        ''' This is a text column read through GetFieldString, which takes no sign flag. That is why
        ''' neither annotation column has a bolNegative overload.
        ''' </summary>
        Public Property B_Annota1() As String
            Get
                Dim strColName As DataColumn = dt740_155.B_Annota1Column
                Dim objValue As Object = Me(strColName)
                ' The getter adds no default of its own for a null cell. Whatever GetFieldString
                ' returns for DBNull.Value is what callers receive.
                Dim strValue As String = GetFieldString(objValue, dt740_155.B_Annota1Column.ColumnName)
                If Not Object.Equals(Me(strColName), objValue) Then Me(strColName) = objValue
                Return strValue
            End Get
            Set(ByVal value As String)
                Dim strColName As DataColumn = dt740_155.B_Annota1Column
                Dim objValue As Object = Me(strColName)
                ' For a string, SetField receives the String directly, including Nothing if the
                ' caller assigns it. Any handling of empty or null text is left to that helper.
                SetField(objValue, value, dt740_155.B_Annota1Column.ColumnName)
                Me(strColName) = objValue
            End Set
        End Property
        ''' <summary>
        ''' B_Annota2 follows the same shape as B_Annota1: a text getter through GetFieldString and
        ''' an unconditional write-back in the setter.
        ''' </summary>
        Public Property B_Annota2() As String
            Get
                Dim strColName As DataColumn = dt740_155.B_Annota2Column
                Dim objValue As Object = Me(strColName)
                Dim strValue As String = GetFieldString(objValue, dt740_155.B_Annota2Column.ColumnName)
                If Not Object.Equals(Me(strColName), objValue) Then Me(strColName) = objValue
                Return strValue
            End Get
            Set(ByVal value As String)
                Dim strColName As DataColumn = dt740_155.B_Annota2Column
                Dim objValue As Object = Me(strColName)
                SetField(objValue, value, dt740_155.B_Annota2Column.ColumnName)
                Me(strColName) = objValue
            End Set
        End Property
        ''' <summary>
        ''' Calc_C is a Short column. Its setter is the only one in this class that filters values
        ''' before anything is stored.
        ''' </summary>
        Public Property Calc_C() As Short
            Get
                Dim strColName As DataColumn = dt740_155.Calc_CColumn
                Dim objValue As Object = Me(strColName)
                ' The getter does no 0/1 check. A cell filled through the DataRow indexer or by
                ' loading data returns whatever GetFieldShort makes of it, even outside that set.
                Dim shtValue As Short = GetFieldShort(objValue, dt740_155.Calc_CColumn.ColumnName)
                If Not Object.Equals(Me(strColName), objValue) Then Me(strColName) = objValue
                Return shtValue
            End Get
            Set(ByVal value As Short)
                ' The check is a substring search in the text "0|1", not a lookup in a list. For
                ' example, 1 becomes "1", which is found, so the value is stored. 2 becomes "2"
                ' and -1 becomes "-1", and neither is found. 10 becomes "10", which is also not
                ' found. A Short's text is never "|", so only 0 and 1 pass. To allow a new value,
                ' extend this string so that no other Short's text ends up inside it.
                If Not "0|1".Contains(value.ToString()) Then
                    ' When a value is rejected, a modal message box names the value, the column
                    ' and the table, and then the setter ends normally. The cell keeps its old
                    ' content, and the caller gets no exception or flag showing the value was
                    ' refused.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_C della tabella 740_155", value.ToString()))
                Else
                    ' The store path is reached only after the check passes, and from there it
                    ' follows the same read, SetField and write order as every other setter here.
                    Dim strColName As DataColumn = dt740_155.Calc_CColumn
                    Dim objValue As Object = Me(strColName)
                    SetField(objValue, value, dt740_155.Calc_CColumn.ColumnName)
                    Me(strColName) = objValue
                End If
            End Set
        End Property

        ''' <summary>
        ''' The C_GGPeriodo_ and C_GGAnnoSol_ columns come in suffix pairs from 06 to 11. Each
        ''' accessor stands alone, and no code here relates a period value to its partner.
        ''' </summary>
        Public Property C_GGPeriodo_06() As Short
            Get
                Dim strColName As DataColumn = dt740_155.C_GGPeriodo_06Column
                Dim objValue As Object = Me(strColName)
                ' GetFieldShort takes no sign flag, so Short columns get only the read/write
                ' property and no overload.
                Dim shtValue As Short = GetFieldShort(objValue, dt740_155.C_GGPeriodo_06Column.ColumnName)
                If Not Object.Equals(Me(strColName), objValue) Then Me(strColName) = objValue
                Return shtValue
            End Get
            Set(ByVal value As Short)
                ' Unlike Calc_C, this setter has no range check, so any Short, including
                ' negatives, reaches SetField.
                Dim strColName As DataColumn = dt740_155.C_GGPeriodo_06Column
                Dim objValue As Object = Me(strColName)
                SetField(objValue, value, dt740_155.C_GGPeriodo_06Column.ColumnName)
                Me(strColName) = objValue
            End Set
        End Property
        ''' <summary>
        ''' C_GGAnnoSol_06 has the same Short read/write shape as C_GGPeriodo_06, with an
        ''' independent cell.
        ''' </summary>
        Public Property C_GGAnnoSol_06() As Short
            Get
                Dim strColName As DataColumn = dt740_155.C_GGAnnoSol_06Column
                Dim objValue As Object = Me(strColName)
                Dim shtValue As Short = GetFieldShort(objValue, dt740_155.C_GGAnnoSol_06Column.ColumnName)
                If Not Object.Equals(Me(strColName), objValue) Then Me(strColName) = objValue
                Return shtValue
            End Get
            Set(ByVal value As Short)
                Dim strColName As DataColumn = dt740_155.C_GGAnnoSol_06Column
                Dim objValue As Object = Me(strColName)
                SetField(objValue, value, dt740_155.C_GGAnnoSol_06Column.ColumnName)
                Me(strColName) = objValue
            End Set
        End Property
        ''' <summary>
        ''' In the period accessor for suffix 07, the getter's write-back still fires only when
        ''' GetFieldShort has left objValue different from the cell.
        ''' </summary>
        Public Property C_GGPeriodo_07() As Short
            Get
                Dim strColName As DataColumn = dt740_155.C_GGPeriodo_07Column
                Dim objValue As Object = Me(strColName)
                Dim shtValue As Short = GetFieldShort(objValue, dt740_155.C_GGPeriodo_07Column.ColumnName)
                If Not Object.Equals(Me(strColName), objValue) Then Me(strColName) = objValue
                Return shtValue
            End Get
            Set(ByVal value As Short)
                Dim strColName As DataColumn = dt740_155.C_GGPeriodo_07Column
                Dim objValue As Object = Me(strColName)
                SetField(objValue, value, dt740_155.C_GGPeriodo_07Column.ColumnName)
                Me(strColName) = objValue
            End Set
        End Property
        ''' <summary>
        ''' The accessor for C_GGAnnoSol_07 stores each assigned Short unconditionally through the
        ''' row indexer.
        ''' </summary>
        Public Property C_GGAnnoSol_07() As Short
            Get
                Dim strColName As DataColumn = dt740_155.C_GGAnnoSol_07Column
                Dim objValue As Object = Me(strColName)
                Dim shtValue As Short = GetFieldShort(objValue, dt740_155.C_GGAnnoSol_07Column.ColumnName)
                If Not Object.Equals(Me(strColName), objValue) Then Me(strColName) = objValue
                Return shtValue
            End Get
            Set(ByVal value As Short)
                Dim strColName As DataColumn = dt740_155.C_GGAnnoSol_07Column
                Dim objValue As Object = Me(strColName)
                SetField(objValue, value, dt740_155.C_GGAnnoSol_07Column.ColumnName)
                Me(strColName) = objValue
            End Set
        End Property
        ''' <summary>
        ''' The period accessor for suffix 08 has the same pattern, and only the column member from
        ''' dt740_155 changes.
        ''' </summary>
        Public Property C_GGPeriodo_08() As Short
            Get
                Dim strColName As DataColumn = dt740_155.C_GGPeriodo_08Column
                Dim objValue As Object = Me(strColName)
                Dim shtValue As Short = GetFieldShort(objValue, dt740_155.C_GGPeriodo_08Column.ColumnName)
                If Not Object.Equals(Me(strColName), objValue) Then Me(strColName) = objValue
                Return shtValue
            End Get
            Set(ByVal value As Short)
                Dim strColName As DataColumn = dt740_155.C_GGPeriodo_08Column
                Dim objValue As Object = Me(strColName)
                SetField(objValue, value, dt740_155.C_GGPeriodo_08Column.ColumnName)
                Me(strColName) = objValue
            End Set
        End Property
        ''' <summary>
        ''' The C_GGAnnoSol_08 setter has no validation. Any value checks would have to be added
        ''' here, as Calc_C does.
        ''' </summary>
        Public Property C_GGAnnoSol_08() As Short
            Get
                Dim strColName As DataColumn = dt740_155.C_GGAnnoSol_08Column
                Dim objValue As Object = Me(strColName)
                Dim shtValue As Short = GetFieldShort(objValue, dt740_155.C_GGAnnoSol_08Column.ColumnName)
                If Not Object.Equals(Me(strColName), objValue) Then Me(strColName) = objValue
                Return shtValue
            End Get
            Set(ByVal value As Short)
                Dim strColName As DataColumn = dt740_155.C_GGAnnoSol_08Column
                Dim objValue As Object = Me(strColName)
                SetField(objValue, value, dt740_155.C_GGAnnoSol_08Column.ColumnName)
                Me(strColName) = objValue
            End Set
        End Property
        ''' <summary>
        ''' The period accessor for suffix 09 reads through GetFieldShort and writes back only on a
        ''' change.
        ''' </summary>
        Public Property C_GGPeriodo_09() As Short
            Get
                Dim strColName As DataColumn = dt740_155.C_GGPeriodo_09Column
                Dim objValue As Object = Me(strColName)
                Dim shtValue As Short = GetFieldShort(objValue, dt740_155.C_GGPeriodo_09Column.ColumnName)
                If Not Object.Equals(Me(strColName), objValue) Then Me(strColName) = objValue
                Return shtValue
            End Get
            Set(ByVal value As Short)
                Dim strColName As DataColumn = dt740_155.C_GGPeriodo_09Column
                Dim objValue As Object = Me(strColName)
                SetField(objValue, value, dt740_155.C_GGPeriodo_09Column.ColumnName)
                Me(strColName) = objValue
            End Set
        End Property
        Public Property C_GGAnnoSol_09() As Short
            Get
                Dim strColName As DataColumn = dt740_155.C_GGAnnoSol_09Column
                Dim objValue As Object = Me(strColName)
                Dim shtValue As Short = GetFieldShort(objValue, dt740_155.C_GGAnnoSol_09Column.ColumnName)
                If Not Object.Equals(Me(strColName), objValue) Then Me(strColName) = objValue
                Return shtValue
            End Get
            Set(ByVal value As Short)
                Dim strColName As DataColumn = dt740_155.C_GGAnnoSol_09Column
                Dim objValue As Object = Me(strColName)
                SetField(objValue, value, dt740_155.C_GGAnnoSol_09Column.ColumnName)
                Me(strColName) = objValue
            End Set
        End Property
        ''' <summary>
        ''' The period accessor for suffix 10 shares the shape of the other C_GGPeriodo_ properties.
        ''' </summary>
        Public Property C_GGPeriodo_10() As Short
            Get
                Dim strColName As DataColumn = dt740_155.C_GGPeriodo_10Column
                Dim objValue As Object = Me(strColName)
                Dim shtValue As Short = GetFieldShort(objValue, dt740_155.C_GGPeriodo_10Column.ColumnName)
                If Not Object.Equals(Me(strColName), objValue) Then Me(strColName) = objValue
                Return shtValue
            End Get
            Set(ByVal value As Short)
                Dim strColName As DataColumn = dt740_155.C_GGPeriodo_10Column
                Dim objValue As Object = Me(strColName)
                SetField(objValue, value, dt740_155.C_GGPeriodo_10Column.ColumnName)
                Me(strColName) = objValue
            End Set
        End Property
        Public Property C_GGAnnoSol_10() As Short
            Get
                Dim strColName As DataColumn = dt740_155.C_GGAnnoSol_10Column
                Dim objValue As Object = Me(strColName)
                Dim shtValue As Short = GetFieldShort(objValue, dt740_155.C_GGAnnoSol_10Column.ColumnName)
                If Not Object.Equals(Me(strColName), objValue) Then Me(strColName) = objValue
                Return shtValue
            End Get
            Set(ByVal value As Short)
                Dim strColName As DataColumn = dt740_155.C_GGAnnoSol_10Column
                Dim objValue As Object = Me(strColName)
                SetField(objValue, value, dt740_155.C_GGAnnoSol_10Column.ColumnName)
                Me(strColName) = objValue
            End Set
        End Property
        ''' <summary>
        ''' The period accessor for suffix 11 is the last pair of the day columns. Suffixes 06 to 11
        ''' each have both a C_GGPeriodo_ and a C_GGAnnoSol_ accessor.
        ''' </summary>
        Public Property C_GGPeriodo_11() As Short
            Get
                Dim strColName As DataColumn = dt740_155.C_GGPeriodo_11Column
                Dim objValue As Object = Me(strColName)
                Dim shtValue As Short = GetFieldShort(objValue, dt740_155.C_GGPeriodo_11Column.ColumnName)
                If Not Object.Equals(Me(strColName), objValue) Then Me(strColName) = objValue
                Return shtValue
            End Get
            Set(ByVal value As Short)
                Dim strColName As DataColumn = dt740_155.C_GGPeriodo_11Column
                Dim objValue As Object = Me(strColName)
                SetField(objValue, value, dt740_155.C_GGPeriodo_11Column.ColumnName)
                Me(strColName) = objValue
            End Set
        End Property
        ''' <summary>
        ''' C_GGAnnoSol_11 is a Short read/write accessor, and the same write-back rules as its
        ''' siblings apply.
        ''' </summary>
        Public Property C_GGAnnoSol_11() As Short
            Get
                Dim strColName As DataColumn = dt740_155.C_GGAnnoSol_11Column
                Dim objValue As Object = Me(strColName)
                Dim shtValue As Short = GetFieldShort(objValue, dt740_155.C_GGAnnoSol_11Column.ColumnName)
                If Not Object.Equals(Me(strColName), objValue) Then Me(strColName) = objValue
                Return shtValue
            End Get
            Set(ByVal value As Short)
                Dim strColName As DataColumn = dt740_155.C_GGAnnoSol_11Column
                Dim objValue As Object = Me(strColName)
                SetField(objValue, value, dt740_155.C_GGAnnoSol_11Column.ColumnName)
                Me(strColName) = objValue
            End Set
        End Property
        ''' <summary>
        ''' The Decimal columns with suffix 06 resume the B_ group pattern: a read/write property
        ''' whose getter passes False, plus a read-only bolNegative reader.
        ''' </summary>
        Public Property C_Cos5_06() As Decimal
            Get
                Dim strColName As DataColumn = dt740_155.C_Cos5_06Column
                Dim objValue As Object = Me(strColName)
                Dim dblValue As Decimal = GetFieldDec(objValue, dt740_155.C_Cos5_06Column.ColumnName, False)
                If Not Object.Equals(Me(strColName), objValue) Then Me(strColName) = objValue
                Return dblValue
            End Get
            Set(ByVal value As Decimal)
                Dim strColName As DataColumn = dt740_155.C_Cos5_06Column
                Dim objValue As Object = Me(strColName)
                SetField(objValue, value, dt740_155.C_Cos5_06Column.ColumnName)
                Me(strColName) = objValue
            End Set
        End Property
        ''' <summary>
        ''' The bolNegative reader for C_Cos5_06 matches C_Cos5_06 when called with False.
        ''' </summary>
        Public ReadOnly Property C_Cos5_06(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim strColName As DataColumn = dt740_155.C_Cos5_06Column
                Dim objValue As Object = Me(strColName)
                Dim dblValue As Decimal = GetFieldDec(objValue, dt740_155.C_Cos5_06Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(strColName), objValue) Then Me(strColName) = objValue
                Return dblValue
            End Get
        End Property
        ''' <summary>
        ''' In the Decimal accessor for C_Spe5_06, the setter stores SetField's result even when it
        ''' matches the current cell.
        ''' </summary>
        Public Property C_Spe5_06() As Decimal
            Get
                Dim strColName As DataColumn = dt740_155.C_Spe5_06Column
                Dim objValue As Object = Me(strColName)
                Dim dblValue As Decimal = GetFieldDec(objValue, dt740_155.C_Spe5_06Column.ColumnName, False)
                If Not Object.Equals(Me(strColName), objValue) Then Me(strColName) = objValue
                Return dblValue
            End Get
            Set(ByVal value As Decimal)
                Dim strColName As DataColumn = dt740_155.C_Spe5_06Column
                Dim objValue As Object = Me(strColName)
                SetField(objValue, value, dt740_155.C_Spe5_06Column.ColumnName)
                Me(strColName) = objValue
            End Set
        End Property
        ''' <summary>
        ''' The bolNegative reader for C_Spe5_06 has the same compare-then-write step as the other
        ''' readers, so it can change the row only if GetFieldDec altered the local copy.
        ''' </summary>
        Public ReadOnly Property C_Spe5_06(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim strColName As DataColumn = dt740_155.C_Spe5_06Column
                Dim objValue As Object = Me(strColName)
                Dim dblValue As Decimal = GetFieldDec(objValue, dt740_155.C_Spe5_06Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(strColName), objValue) Then Me(strColName) = objValue
                Return dblValue
            End Get
        End Property
        ''' <summary>
        ''' This is the read/write Decimal accessor for C_Ded5_06. Its plain getter passes
        ''' bolNegative False to GetFieldDec.
        ''' </summary>
        Public Property C_Ded5_06() As Decimal
            Get
                Dim strColName As DataColumn = dt740_155.C_Ded5_06Column
                Dim objValue As Object = Me(strColName)
                Dim dblValue As Decimal = GetFieldDec(objValue, dt740_155.C_Ded5_06Column.ColumnName, False)
                If Not Object.Equals(Me(strColName), objValue) Then Me(strColName) = objValue
                Return dblValue
            End Get
            Set(ByVal value As Decimal)
                Dim strColName As DataColumn = dt740_155.C_Ded5_06Column
                Dim objValue As Object = Me(strColName)
                SetField(objValue, value, dt740_155.C_Ded5_06Column.ColumnName)
                ' Assigning C_Ded5_06 always writes the cell, and therefore raises the row's
                ' column events, like every other setter in this class.
                Me(strColName) = objValue
            End Set
        End Property
    End Class


End Class
