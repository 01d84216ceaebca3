Partial Public Class dsTraIva_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase



    Partial Public Class _IVA_088Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Each answer is held as two separate string columns, one for yes and one for no. Each
        ''' setter writes only its own column, so setting one side leaves its partner unchanged, and
        ''' nothing in this row stops both sides holding a value.
        ''' </summary>
        Public Property ChkLst_SoleFattureYe() As String
            Get
                ' Reading the current value of a deleted DataRow throws in ADO.NET, so this getter
                ' and every other one here can only be used on rows that are not deleted.
                Dim obj As Object = Me(Me.dtIVA_088.ChkLst_SoleFattureYeColumn)
                Dim myValue As String = GetFieldString(obj, Me.dtIVA_088.ChkLst_SoleFattureYeColumn.ColumnName)
                ' The getter writes obj back to the same column after the helper call, but only
                ' when obj no longer matches the cell, so the column ends up holding obj as it
                ' stands after GetFieldString. A plain read assigns nothing and raises none of the
                ' table's ColumnChanging and ColumnChanged events.
                If Not Object.Equals(Me(Me.dtIVA_088.ChkLst_SoleFattureYeColumn), obj) Then Me(Me.dtIVA_088.ChkLst_SoleFattureYeColumn) = obj
                ' The returned string was fixed before the write-back check. If that write-back
                ' throws, for example because a ColumnChanging handler on the table rejects obj,
                ' the caller gets the exception and never this value.
                Return myValue
            End Get
            Set(ByVal value As String)
                ' The setter starts from the column's current value rather than from value alone.
                ' SetField receives both, and the column keeps whatever obj holds once that call
                ' returns.
                Dim obj As Object = Me(Me.dtIVA_088.ChkLst_SoleFattureYeColumn)
                ' The column name is read from the DataColumn on every call, so SetField always
                ' receives the table's current name for this column rather than a copy held in
                ' this property.
                SetField(Of String)(obj, value, Me.dtIVA_088.ChkLst_SoleFattureYeColumn.ColumnName)
                ' This indexer write is what stores the answer. If SetField throws, this line is
                ' never reached and the column keeps its previous value.
                Me(Me.dtIVA_088.ChkLst_SoleFattureYeColumn) = obj
            End Set
        End Property

        ''' <summary>
        ''' The no side of the pair with ChkLst_SoleFattureYe. It uses the same read, helper and
        ''' write-back sequence, so it has the same deleted-row and change-event behaviour.
        ''' </summary>
        Public Property ChkLst_SoleFattureNo() As String
            Get
                ' The cell is addressed by its DataColumn, not by a name string. ADO.NET throws
                ' ArgumentException if that column belongs to a different table than this row.
                Dim obj As Object = Me(Me.dtIVA_088.ChkLst_SoleFattureNoColumn)
                Dim myValue As String = GetFieldString(obj, Me.dtIVA_088.ChkLst_SoleFattureNoColumn.ColumnName)
                ' Object.Equals compares strings by ordinal value. A cell holding "S" and an obj
                ' still holding "S" are equal, so nothing is written. "s" against "S" differs and
                ' triggers the write-back. DBNull.Value is a single shared object, so a DBNull
                ' cell that obj still matches is never rewritten.
                If Not Object.Equals(Me(Me.dtIVA_088.ChkLst_SoleFattureNoColumn), obj) Then Me(Me.dtIVA_088.ChkLst_SoleFattureNoColumn) = obj
                Return myValue
            End Get
            Set(ByVal value As String)
                ' Starting from the cell value means this setter fails on a deleted row before
                ' SetField is even called, just as the getters do.
                Dim obj As Object = Me(Me.dtIVA_088.ChkLst_SoleFattureNoColumn)
                SetField(Of String)(obj, value, Me.dtIVA_088.ChkLst_SoleFattureNoColumn.ColumnName)
                ' If the column disallows nulls and obj is DBNull.Value once SetField returns,
                ' ADO.NET throws NoNullAllowedException when the change is committed. That happens
                ' here when no edit is open, and the row then keeps its earlier answer.
                Me(Me.dtIVA_088.ChkLst_SoleFattureNoColumn) = obj
            End Set
        End Property

        ''' <summary>
        ''' The yes side of the pair with ChkLstB_EsportNo. Like every pair here, the two sides are
        ''' stored independently.
        ''' </summary>
        Public Property ChkLstB_EsportYes() As String
            Get
                ' Because this getter may assign to the cell, calling it from several threads on
                ' one row is a write and not a pure read. ADO.NET supports concurrent reads only,
                ' so any locking has to come from the caller.
                Dim obj As Object = Me(Me.dtIVA_088.ChkLstB_EsportYesColumn)
                Dim myValue As String = GetFieldString(obj, Me.dtIVA_088.ChkLstB_EsportYesColumn.ColumnName)
                If Not Object.Equals(Me(Me.dtIVA_088.ChkLstB_EsportYesColumn), obj) Then Me(Me.dtIVA_088.ChkLstB_EsportYesColumn) = obj
                Return myValue
            End Get
            Set(ByVal value As String)
                Dim obj As Object = Me(Me.dtIVA_088.ChkLstB_EsportYesColumn)
                SetField(Of String)(obj, value, Me.dtIVA_088.ChkLstB_EsportYesColumn.ColumnName)
                ' When the column has a MaxLength, a string in obj longer than that limit makes
                ' this assignment throw ArgumentException, and the cell keeps its earlier content.
                Me(Me.dtIVA_088.ChkLstB_EsportYesColumn) = obj
            End Set
        End Property

        ''' <summary>
        ''' To record one answer, a caller sets this column and ChkLstB_EsportYes in two separate
        ''' calls, in either order. No member here writes both at once, so an exception between the
        ''' two assignments leaves the pair half updated.
        ''' </summary>
        Public Property ChkLstB_EsportNo() As String
            Get
                Dim obj As Object = Me(Me.dtIVA_088.ChkLstB_EsportNoColumn)
                Dim myValue As String = GetFieldString(obj, Me.dtIVA_088.ChkLstB_EsportNoColumn.ColumnName)
                If Not Object.Equals(Me(Me.dtIVA_088.ChkLstB_EsportNoColumn), obj) Then Me(Me.dtIVA_088.ChkLstB_EsportNoColumn) = obj
                Return myValue
            End Get
            Set(ByVal value As String)
                Dim obj As Object = Me(Me.dtIVA_088.ChkLstB_EsportNoColumn)
                SetField(Of String)(obj, value, Me.dtIVA_088.ChkLstB_EsportNoColumn.ColumnName)
                ' Inside a BeginEdit block this assignment goes to the row's proposed version.
                ' CancelEdit then discards it, together with any write-back that a getter made
                ' during the same edit.
                Me(Me.dtIVA_088.ChkLstB_EsportNoColumn) = obj
            End Set
        End Property

        ''' <summary>
        ''' The yes side of the pair with ChkLstB_SocOpNo.
        ''' </summary>
        Public Property ChkLstB_SocOpYes() As String
            Get
                Dim obj As Object = Me(Me.dtIVA_088.ChkLstB_SocOpYesColumn)
                Dim myValue As String = GetFieldString(obj, Me.dtIVA_088.ChkLstB_SocOpYesColumn.ColumnName)
                ' A ColumnChanging handler that throws aborts a write-back here just as it aborts
                ' a setter. Validation added to that event can therefore make a plain read fail
                ' whenever obj differs from the cell.
                If Not Object.Equals(Me(Me.dtIVA_088.ChkLstB_SocOpYesColumn), obj) Then Me(Me.dtIVA_088.ChkLstB_SocOpYesColumn) = obj
                Return myValue
            End Get
            Set(ByVal value As String)
                Dim obj As Object = Me(Me.dtIVA_088.ChkLstB_SocOpYesColumn)
                SetField(Of String)(obj, value, Me.dtIVA_088.ChkLstB_SocOpYesColumn.ColumnName)
                Me(Me.dtIVA_088.ChkLstB_SocOpYesColumn) = obj
            End Set
        End Property

        ''' <summary>
        ''' Code that needs one answer must read both this column and ChkLstB_SocOpYes and decide
        ''' for itself. The row holds no rule for which side wins when both are filled or both are
        ''' empty.
        ''' </summary>
        Public Property ChkLstB_SocOpNo() As String
            Get
                Dim obj As Object = Me(Me.dtIVA_088.ChkLstB_SocOpNoColumn)
                Dim myValue As String = GetFieldString(obj, Me.dtIVA_088.ChkLstB_SocOpNoColumn.ColumnName)
                If Not Object.Equals(Me(Me.dtIVA_088.ChkLstB_SocOpNoColumn), obj) Then Me(Me.dtIVA_088.ChkLstB_SocOpNoColumn) = obj
                Return myValue
            End Get
            Set(ByVal value As String)
                Dim obj As Object = Me(Me.dtIVA_088.ChkLstB_SocOpNoColumn)
                SetField(Of String)(obj, value, Me.dtIVA_088.ChkLstB_SocOpNoColumn.ColumnName)
                Me(Me.dtIVA_088.ChkLstB_SocOpNoColumn) = obj
            End Set
        End Property

        ''' <summary>
        ''' This is the only numeric column in the row. The getter always passes False as the last
        ''' argument to GetFieldlong, so reading ChkLstB_IvaDov gives the same result as reading
        ''' ChkLstB_IvaDov(False).
        ''' </summary>
        Public Property ChkLstB_IvaDov() As Long
            Get
                ' The cell is read as Object, not as Long, so this line itself never fails on
                ' DBNull. Any conversion to Long happens inside GetFieldlong.
                Dim obj As Object = Me(Me.dtIVA_088.ChkLstB_IvaDovColumn)
                Dim myValue As Long = GetFieldlong(obj, Me.dtIVA_088.ChkLstB_IvaDovColumn.ColumnName, False)
                ' Object.Equals on boxed numbers checks type as well as value. A boxed Long 5
                ' against a boxed Long 5 is equal and nothing is written. A boxed Long 5 against a
                ' boxed Integer 5 is not equal, so a change of type alone in obj triggers the
                ' write-back.
                If Not Object.Equals(Me(Me.dtIVA_088.ChkLstB_IvaDovColumn), obj) Then Me(Me.dtIVA_088.ChkLstB_IvaDovColumn) = obj
                Return myValue
            End Get
            Set(ByVal value As Long)
                ' A caller's Integer is widened to Long before it reaches this setter, so
                ' SetField(Of Long) always gets a Long alongside the previous cell content read
                ' here.
                Dim obj As Object = Me(Me.dtIVA_088.ChkLstB_IvaDovColumn)
                ' There is no setter that takes bolNegative. This one write path serves both
                ' getter overloads, and SetField is called with Long as its type argument.
                SetField(Of Long)(obj, value, Me.dtIVA_088.ChkLstB_IvaDovColumn.ColumnName)
                ' ADO.NET converts obj to the column's DataType where it can. A value that it
                ' cannot store in that type makes this line throw ArgumentException, and the
                ' stored number stays as it was.
                Me(Me.dtIVA_088.ChkLstB_IvaDovColumn) = obj
            End Set
        End Property

        ''' <summary>
        ''' This read-only overload reads the same column as the parameterless property. The
        ''' caller's flag goes straight to GetFieldlong, so ChkLstB_IvaDov(True) and
        ''' ChkLstB_IvaDov(False) read one stored value and differ only in what GetFieldlong does
        ''' with the flag. Because it has no setter, assignments must use the parameterless form.
        ''' </summary>
        Public ReadOnly Property ChkLstB_IvaDov(ByVal bolNegative As Boolean) As Long
            Get
                ' Both overloads start from this same cell, so a number stored through the
                ' parameterless setter is what either getter reads back, whatever flag is passed.
                Dim obj As Object = Me(Me.dtIVA_088.ChkLstB_IvaDovColumn)
                ' The flag is forwarded unchanged and this overload adds no logic of its own. Any
                ' change to how the flag acts therefore belongs in GetFieldlong, which both
                ' overloads share.
                Dim myValue As Long = GetFieldlong(obj, Me.dtIVA_088.ChkLstB_IvaDovColumn.ColumnName, bolNegative)
                ' Like the other getters, this property writes obj back only when it changed, so
                ' a plain read-only access assigns nothing and raises no column-change events.
                If Not Object.Equals(Me(Me.dtIVA_088.ChkLstB_IvaDovColumn), obj) Then Me(Me.dtIVA_088.ChkLstB_IvaDovColumn) = obj
                Return myValue
            End Get
        End Property

        ''' <summary>
        ''' The yes side of the pair with ChkLstB_ContabNo.
        ''' </summary>
        Public Property ChkLstB_ContabYes() As String
            Get
                ' GetFieldString is the one conversion step for every string column in this row. A
                ' change to it alters what all of these string getters return at once.
                Dim obj As Object = Me(Me.dtIVA_088.ChkLstB_ContabYesColumn)
                Dim myValue As String = GetFieldString(obj, Me.dtIVA_088.ChkLstB_ContabYesColumn.ColumnName)
                If Not Object.Equals(Me(Me.dtIVA_088.ChkLstB_ContabYesColumn), obj) Then Me(Me.dtIVA_088.ChkLstB_ContabYesColumn) = obj
                Return myValue
            End Get
            Set(ByVal value As String)
                Dim obj As Object = Me(Me.dtIVA_088.ChkLstB_ContabYesColumn)
                SetField(Of String)(obj, value, Me.dtIVA_088.ChkLstB_ContabYesColumn.ColumnName)
                ' A ColumnChanging handler can replace the proposed value through its event
                ' arguments, so the cell may end up holding something other than obj even when
                ' this assignment succeeds.
                Me(Me.dtIVA_088.ChkLstB_ContabYesColumn) = obj
            End Set
        End Property

        ''' <summary>
        ''' This column's value is not tied to ChkLstB_ContabYes in any way. Filters or queries over
        ''' the table that want a single answer have to combine both columns themselves.
        ''' </summary>
        Public Property ChkLstB_ContabNo() As String
            Get
                Dim obj As Object = Me(Me.dtIVA_088.ChkLstB_ContabNoColumn)
                Dim myValue As String = GetFieldString(obj, Me.dtIVA_088.ChkLstB_ContabNoColumn.ColumnName)
                If Not Object.Equals(Me(Me.dtIVA_088.ChkLstB_ContabNoColumn), obj) Then Me(Me.dtIVA_088.ChkLstB_ContabNoColumn) = obj
                Return myValue
            End Get
            Set(ByVal value As String)
                Dim obj As Object = Me(Me.dtIVA_088.ChkLstB_ContabNoColumn)
                SetField(Of String)(obj, value, Me.dtIVA_088.ChkLstB_ContabNoColumn.ColumnName)
                ' Unlike the getters, the setters have no equality check. The table's
                ' ColumnChanging and ColumnChanged handlers run on every set, even when obj equals
                ' the value already stored.
                Me(Me.dtIVA_088.ChkLstB_ContabNoColumn) = obj
            End Set
        End Property

        ''' <summary>
        ''' The yes side of the pair with ChkLstB_RegistriNo.
        ''' </summary>
        Public Property ChkLstB_RegistriYes() As String
            Get
                Dim obj As Object = Me(Me.dtIVA_088.ChkLstB_RegistriYesColumn)
                Dim myValue As String = GetFieldString(obj, Me.dtIVA_088.ChkLstB_RegistriYesColumn.ColumnName)
                ' Worked case: the cell holds "N" and GetFieldString leaves obj as "N".
                ' Object.Equals("N", "N") is True, so no assignment happens and this read leaves
                ' the row untouched.
                If Not Object.Equals(Me(Me.dtIVA_088.ChkLstB_RegistriYesColumn), obj) Then Me(Me.dtIVA_088.ChkLstB_RegistriYesColumn) = obj
                Return myValue
            End Get
            Set(ByVal value As String)
                Dim obj As Object = Me(Me.dtIVA_088.ChkLstB_RegistriYesColumn)
                SetField(Of String)(obj, value, Me.dtIVA_088.ChkLstB_RegistriYesColumn.ColumnName)
                Me(Me.dtIVA_088.ChkLstB_RegistriYesColumn) = obj
            End Set
        End Property

        ''' <summary>
        ''' A caller copying answers between rows must copy this column and ChkLstB_RegistriYes
        ''' separately. Copying only one side carries half of the answer.
        ''' </summary>
        Public Property ChkLstB_RegistriNo() As String
            Get
                Dim obj As Object = Me(Me.dtIVA_088.ChkLstB_RegistriNoColumn)
                Dim myValue As String = GetFieldString(obj, Me.dtIVA_088.ChkLstB_RegistriNoColumn.ColumnName)
                If Not Object.Equals(Me(Me.dtIVA_088.ChkLstB_RegistriNoColumn), obj) Then Me(Me.dtIVA_088.ChkLstB_RegistriNoColumn) = obj
                Return myValue
            End Get
            Set(ByVal value As String)
                Dim obj As Object = Me(Me.dtIVA_088.ChkLstB_RegistriNoColumn)
                SetField(Of String)(obj, value, Me.dtIVA_088.ChkLstB_RegistriNoColumn.ColumnName)
                Me(Me.dtIVA_088.ChkLstB_RegistriNoColumn) = obj
            End Set
        End Property

        ''' <summary>
        ''' The yes side of the pair with ChkLstB_DefinitNo.
        ''' </summary>
        Public Property ChkLstB_DefinitYes() As String
            Get
                ' Reading the cell by column uses the row's default version. That is the proposed
                ' value during an open edit and the current value otherwise, so a getter called
                ' inside BeginEdit sees values not yet committed.
                Dim obj As Object = Me(Me.dtIVA_088.ChkLstB_DefinitYesColumn)
                Dim myValue As String = GetFieldString(obj, Me.dtIVA_088.ChkLstB_DefinitYesColumn.ColumnName)
                If Not Object.Equals(Me(Me.dtIVA_088.ChkLstB_DefinitYesColumn), obj) Then Me(Me.dtIVA_088.ChkLstB_DefinitYesColumn) = obj
                Return myValue
            End Get
            Set(ByVal value As String)
                Dim obj As Object = Me(Me.dtIVA_088.ChkLstB_DefinitYesColumn)
                SetField(Of String)(obj, value, Me.dtIVA_088.ChkLstB_DefinitYesColumn.ColumnName)
                Me(Me.dtIVA_088.ChkLstB_DefinitYesColumn) = obj
            End Set
        End Property

        ''' <summary>
        ''' Each property in this row repeats the same read, helper and write-back steps inline. A
        ''' change to that access pattern has to be made in every property by hand, this one
        ''' included.
        ''' </summary>
        Public Property ChkLstB_DefinitNo() As String
            Get
                Dim obj As Object = Me(Me.dtIVA_088.ChkLstB_DefinitNoColumn)
                Dim myValue As String = GetFieldString(obj, Me.dtIVA_088.ChkLstB_DefinitNoColumn.ColumnName)
                If Not Object.Equals(Me(Me.dtIVA_088.ChkLstB_DefinitNoColumn), obj) Then Me(Me.dtIVA_088.ChkLstB_DefinitNoColumn) = obj
                Return myValue
            End Get
            Set(ByVal value As String)
                Dim obj As Object = Me(Me.dtIVA_088.ChkLstB_DefinitNoColumn)
                SetField(Of String)(obj, value, Me.dtIVA_088.ChkLstB_DefinitNoColumn.ColumnName)
                Me(Me.dtIVA_088.ChkLstB_DefinitNoColumn) = obj
            End Set
        End Property

        ''' <summary>
        ''' The yes side of the pair with ChkLstB_LiquidNo.
        ''' </summary>
        Public Property ChkLstB_LiquidYes() As String
            Get
                Dim obj As Object = Me(Me.dtIVA_088.ChkLstB_LiquidYesColumn)
                Dim myValue As String = GetFieldString(obj, Me.dtIVA_088.ChkLstB_LiquidYesColumn.ColumnName)
                ' A write-back is an ordinary column assignment, so on an Unchanged row it marks
                ' the row Modified. After such a read, HasChanges and GetChanges include this row.
                If Not Object.Equals(Me(Me.dtIVA_088.ChkLstB_LiquidYesColumn), obj) Then Me(Me.dtIVA_088.ChkLstB_LiquidYesColumn) = obj
                Return myValue
            End Get
            Set(ByVal value As String)
                Dim obj As Object = Me(Me.dtIVA_088.ChkLstB_LiquidYesColumn)
                SetField(Of String)(obj, value, Me.dtIVA_088.ChkLstB_LiquidYesColumn.ColumnName)
                Me(Me.dtIVA_088.ChkLstB_LiquidYesColumn) = obj
            End Set
        End Property

        Public Property ChkLstB_LiquidNo() As String
            Get
                Dim obj As Object = Me(Me.dtIVA_088.ChkLstB_LiquidNoColumn)
                Dim myValue As String = GetFieldString(obj, Me.dtIVA_088.ChkLstB_LiquidNoColumn.ColumnName)
                If Not Object.Equals(Me(Me.dtIVA_088.ChkLstB_LiquidNoColumn), obj) Then Me(Me.dtIVA_088.ChkLstB_LiquidNoColumn) = obj
                Return myValue
            End Get
            Set(ByVal value As String)
                Dim obj As Object = Me(Me.dtIVA_088.ChkLstB_LiquidNoColumn)
                SetField(Of String)(obj, value, Me.dtIVA_088.ChkLstB_LiquidNoColumn.ColumnName)
                Me(Me.dtIVA_088.ChkLstB_LiquidNoColumn) = obj
            End Set
        End Property

        ''' <summary>
        ''' The yes side of the pair with ChkLstB_LiqDebNo.
        ''' </summary>
        Public Property ChkLstB_LiqDebYes() As String
            Get
                Dim obj As Object = Me(Me.dtIVA_088.ChkLstB_LiqDebYesColumn)
                Dim myValue As String = GetFieldString(obj, Me.dtIVA_088.ChkLstB_LiqDebYesColumn.ColumnName)
                If Not Object.Equals(Me(Me.dtIVA_088.ChkLstB_LiqDebYesColumn), obj) Then Me(Me.dtIVA_088.ChkLstB_LiqDebYesColumn) = obj
                Return myValue
            End Get
            Set(ByVal value As String)
                Dim obj As Object = Me(Me.dtIVA_088.ChkLstB_LiqDebYesColumn)
                SetField(Of String)(obj, value, Me.dtIVA_088.ChkLstB_LiqDebYesColumn.ColumnName)
                Me(Me.dtIVA_088.ChkLstB_LiqDebYesColumn) = obj
            End Set
        End Property

        ''' <summary>
        ''' Assigning Nothing to this property passes Nothing to SetField as value. What then
        ''' reaches the cell depends only on what SetField leaves in obj.
        ''' </summary>
        Public Property ChkLstB_LiqDebNo() As String
            Get
                Dim obj As Object = Me(Me.dtIVA_088.ChkLstB_LiqDebNoColumn)
                Dim myValue As String = GetFieldString(obj, Me.dtIVA_088.ChkLstB_LiqDebNoColumn.ColumnName)
                If Not Object.Equals(Me(Me.dtIVA_088.ChkLstB_LiqDebNoColumn), obj) Then Me(Me.dtIVA_088.ChkLstB_LiqDebNoColumn) = obj
                Return myValue
            End Get
            Set(ByVal value As String)
                Dim obj As Object = Me(Me.dtIVA_088.ChkLstB_LiqDebNoColumn)
                SetField(Of String)(obj, value, Me.dtIVA_088.ChkLstB_LiqDebNoColumn.ColumnName)
                Me(Me.dtIVA_088.ChkLstB_LiqDebNoColumn) = obj
            End Set
        End Property

        ''' <summary>
        ''' The yes side of the pair with ChkLstB_OrizzNo.
        ''' </summary>
        Public Property ChkLstB_OrizzYes() As String
            Get
                Dim obj As Object = Me(Me.dtIVA_088.ChkLstB_OrizzYesColumn)
                Dim myValue As String = GetFieldString(obj, Me.dtIVA_088.ChkLstB_OrizzYesColumn.ColumnName)
                ' The comparison re-reads the cell rather than reusing an earlier copy, so it
                ' weighs obj against the cell as it stands after GetFieldString has run.
                If Not Object.Equals(Me(Me.dtIVA_088.ChkLstB_OrizzYesColumn), obj) Then Me(Me.dtIVA_088.ChkLstB_OrizzYesColumn) = obj
                Return myValue
            End Get
            Set(ByVal value As String)
                Dim obj As Object = Me(Me.dtIVA_088.ChkLstB_OrizzYesColumn)
                SetField(Of String)(obj, value, Me.dtIVA_088.ChkLstB_OrizzYesColumn.ColumnName)
                Me(Me.dtIVA_088.ChkLstB_OrizzYesColumn) = obj
            End Set
        End Property

        ''' <summary>
        ''' Reads do no cross-check against ChkLstB_OrizzYes either. A row with both columns filled
        ''' returns each value exactly as stored.
        ''' </summary>
        Public Property ChkLstB_OrizzNo() As String
            Get
                Dim obj As Object = Me(Me.dtIVA_088.ChkLstB_OrizzNoColumn)
                Dim myValue As String = GetFieldString(obj, Me.dtIVA_088.ChkLstB_OrizzNoColumn.ColumnName)
                If Not Object.Equals(Me(Me.dtIVA_088.ChkLstB_OrizzNoColumn), obj) Then Me(Me.dtIVA_088.ChkLstB_OrizzNoColumn) = obj
                Return myValue
            End Get
            Set(ByVal value As String)
                Dim obj As Object = Me(Me.dtIVA_088.ChkLstB_OrizzNoColumn)
                SetField(Of String)(obj, value, Me.dtIVA_088.ChkLstB_OrizzNoColumn.ColumnName)
                Me(Me.dtIVA_088.ChkLstB_OrizzNoColumn) = obj
            End Set
        End Property

        ''' <summary>
        ''' The yes side of the pair with ChkLstB_ImponVENo.
        ''' </summary>
        Public Property ChkLstB_ImponVEYes() As String
            Get
                Dim obj As Object = Me(Me.dtIVA_088.ChkLstB_ImponVEYesColumn)
                Dim myValue As String = GetFieldString(obj, Me.dtIVA_088.ChkLstB_ImponVEYesColumn.ColumnName)
                ' If other columns of the table have Expression definitions that use this column,
                ' a write-back here makes ADO.NET recompute them. A read can therefore change
                ' computed values elsewhere in the row.
                If Not Object.Equals(Me(Me.dtIVA_088.ChkLstB_ImponVEYesColumn), obj) Then Me(Me.dtIVA_088.ChkLstB_ImponVEYesColumn) = obj
                Return myValue
            End Get
            Set(ByVal value As String)
                Dim obj As Object = Me(Me.dtIVA_088.ChkLstB_ImponVEYesColumn)
                SetField(Of String)(obj, value, Me.dtIVA_088.ChkLstB_ImponVEYesColumn.ColumnName)
                Me(Me.dtIVA_088.ChkLstB_ImponVEYesColumn) = obj
            End Set
        End Property

        ''' <summary>
        ''' Each ChkLstB_ImponV pair is reached only through its own two properties, and there is no
        ''' indexed form that picks a pair by letter. Adding a pair means adding two properties like
        ''' these.
        ''' </summary>
        Public Property ChkLstB_ImponVENo() As String
            Get
                Dim obj As Object = Me(Me.dtIVA_088.ChkLstB_ImponVENoColumn)
                Dim myValue As String = GetFieldString(obj, Me.dtIVA_088.ChkLstB_ImponVENoColumn.ColumnName)
                If Not Object.Equals(Me(Me.dtIVA_088.ChkLstB_ImponVENoColumn), obj) Then Me(Me.dtIVA_088.ChkLstB_ImponVENoColumn) = obj
                Return myValue
            End Get
            Set(ByVal value As String)
                Dim obj As Object = Me(Me.dtIVA_088.ChkLstB_ImponVENoColumn)
                SetField(Of String)(obj, value, Me.dtIVA_088.ChkLstB_ImponVENoColumn.ColumnName)
                Me(Me.dtIVA_088.ChkLstB_ImponVENoColumn) = obj
            End Set
        End Property

        ''' <summary>
        ''' This pair ends in Y and N rather than Yes and No, so callers and column names must use
        ''' ChkLstB_ImpCorrettiY and ChkLstB_ImpCorrettiN exactly as written.
        ''' </summary>
        Public Property ChkLstB_ImpCorrettiY() As String
            Get
                Dim obj As Object = Me(Me.dtIVA_088.ChkLstB_ImpCorrettiYColumn)
                Dim myValue As String = GetFieldString(obj, Me.dtIVA_088.ChkLstB_ImpCorrettiYColumn.ColumnName)
                If Not Object.Equals(Me(Me.dtIVA_088.ChkLstB_ImpCorrettiYColumn), obj) Then Me(Me.dtIVA_088.ChkLstB_ImpCorrettiYColumn) = obj
                Return myValue
            End Get
            Set(ByVal value As String)
                Dim obj As Object = Me(Me.dtIVA_088.ChkLstB_ImpCorrettiYColumn)
                SetField(Of String)(obj, value, Me.dtIVA_088.ChkLstB_ImpCorrettiYColumn.ColumnName)
                ' Every string setter here passes String as SetField's type argument. The
                ' ChkLstB_IvaDov setter is the only one that passes Long.
                Me(Me.dtIVA_088.ChkLstB_ImpCorrettiYColumn) = obj
            End Set
        End Property

        ''' <summary>
        ''' Code that walks the pairs by suffix has to treat N here like No elsewhere, and Y like
        ''' Yes, or it skips this pair.
        ''' </summary>
        Public Property ChkLstB_ImpCorrettiN() As String
            Get
                Dim obj As Object = Me(Me.dtIVA_088.ChkLstB_ImpCorrettiNColumn)
                Dim myValue As String = GetFieldString(obj, Me.dtIVA_088.ChkLstB_ImpCorrettiNColumn.ColumnName)
                If Not Object.Equals(Me(Me.dtIVA_088.ChkLstB_ImpCorrettiNColumn), obj) Then Me(Me.dtIVA_088.ChkLstB_ImpCorrettiNColumn) = obj
                Return myValue
            End Get
            Set(ByVal value As String)
                Dim obj As Object = Me(Me.dtIVA_088.ChkLstB_ImpCorrettiNColumn)
                SetField(Of String)(obj, value, Me.dtIVA_088.ChkLstB_ImpCorrettiNColumn.ColumnName)
                Me(Me.dtIVA_088.ChkLstB_ImpCorrettiNColumn) = obj
            End Set
        End Property

        ''' <summary>
        ''' The yes side of the pair with ChkLstB_ImponVFNo.
        ''' </summary>
        Public Property ChkLstB_ImponVFYes() As String
            Get
                Dim obj As Object = Me(Me.dtIVA_088.ChkLstB_ImponVFYesColumn)
                Dim myValue As String = GetFieldString(obj, Me.dtIVA_088.ChkLstB_ImponVFYesColumn.ColumnName)
                If Not Object.Equals(Me(Me.dtIVA_088.ChkLstB_ImponVFYesColumn), obj) Then Me(Me.dtIVA_088.ChkLstB_ImponVFYesColumn) = obj
                Return myValue
            End Get
            Set(ByVal value As String)
                Dim obj As Object = Me(Me.dtIVA_088.ChkLstB_ImponVFYesColumn)
                SetField(Of String)(obj, value, Me.dtIVA_088.ChkLstB_ImponVFYesColumn.ColumnName)
                Me(Me.dtIVA_088.ChkLstB_ImponVFYesColumn) = obj
            End Set
        End Property

        Public Property ChkLstB_ImponVFNo() As String
            Get
                Dim obj As Object = Me(Me.dtIVA_088.ChkLstB_ImponVFNoColumn)
                Dim myValue As String = GetFieldString(obj, Me.dtIVA_088.ChkLstB_ImponVFNoColumn.ColumnName)
                If Not Object.Equals(Me(Me.dtIVA_088.ChkLstB_ImponVFNoColumn), obj) Then Me(Me.dtIVA_088.ChkLstB_ImponVFNoColumn) = obj
                Return myValue
            End Get
            Set(ByVal value As String)
                Dim obj As Object = Me(Me.dtIVA_088.ChkLstB_ImponVFNoColumn)
                SetField(Of String)(obj, value, Me.dtIVA_088.ChkLstB_ImponVFNoColumn.ColumnName)
                Me(Me.dtIVA_088.ChkLstB_ImponVFNoColumn) = obj
            End Set
        End Property

        ''' <summary>
        ''' This property ends in Ye, as ChkLst_SoleFattureYe does, and pairs with
        ''' ChkLstB_IvaCorrispNo. Any code that builds property names from a Yes suffix would miss
        ''' it.
        ''' </summary>
        Public Property ChkLstB_IvaCorrispYe() As String
            Get
                Dim obj As Object = Me(Me.dtIVA_088.ChkLstB_IvaCorrispYeColumn)
                Dim myValue As String = GetFieldString(obj, Me.dtIVA_088.ChkLstB_IvaCorrispYeColumn.ColumnName)
                If Not Object.Equals(Me(Me.dtIVA_088.ChkLstB_IvaCorrispYeColumn), obj) Then Me(Me.dtIVA_088.ChkLstB_IvaCorrispYeColumn) = obj
                Return myValue
            End Get
            Set(ByVal value As String)
                Dim obj As Object = Me(Me.dtIVA_088.ChkLstB_IvaCorrispYeColumn)
                SetField(Of String)(obj, value, Me.dtIVA_088.ChkLstB_IvaCorrispYeColumn.ColumnName)
                Me(Me.dtIVA_088.ChkLstB_IvaCorrispYeColumn) = obj
            End Set
        End Property

        ''' <summary>
        ''' This no side keeps the regular No suffix although its partner ends in Ye, so the two
        ''' names in this pair do not share one suffix pattern.
        ''' </summary>
        Public Property ChkLstB_IvaCorrispNo() As String
            Get
                Dim obj As Object = Me(Me.dtIVA_088.ChkLstB_IvaCorrispNoColumn)
                Dim myValue As String = GetFieldString(obj, Me.dtIVA_088.ChkLstB_IvaCorrispNoColumn.ColumnName)
                If Not Object.Equals(Me(Me.dtIVA_088.ChkLstB_IvaCorrispNoColumn), obj) Then Me(Me.dtIVA_088.ChkLstB_IvaCorrispNoColumn) = obj
                Return myValue
            End Get
            Set(ByVal value As String)
                Dim obj As Object = Me(Me.dtIVA_088.ChkLstB_IvaCorrispNoColumn)
                SetField(Of String)(obj, value, Me.dtIVA_088.ChkLstB_IvaCorrispNoColumn.ColumnName)
                Me(Me.dtIVA_088.ChkLstB_IvaCorrispNoColumn) = obj
            End Set
        End Property

        ''' <summary>
        ''' The yes side of the pair with ChkLstB_RegimiNo.
        ''' </summary>
        Public Property ChkLstB_RegimiYes() As String
            Get
                Dim obj As Object = Me(Me.dtIVA_088.ChkLstB_RegimiYesColumn)
                Dim myValue As String = GetFieldString(obj, Me.dtIVA_088.ChkLstB_RegimiYesColumn.ColumnName)
                If Not Object.Equals(Me(Me.dtIVA_088.ChkLstB_RegimiYesColumn), obj) Then Me(Me.dtIVA_088.ChkLstB_RegimiYesColumn) = obj
                Return myValue
            End Get
            Set(ByVal value As String)
                Dim obj As Object = Me(Me.dtIVA_088.ChkLstB_RegimiYesColumn)
                SetField(Of String)(obj, value, Me.dtIVA_088.ChkLstB_RegimiYesColumn.ColumnName)
                Me(Me.dtIVA_088.ChkLstB_RegimiYesColumn) = obj
            End Set
        End Property

        ''' <summary>
        ''' After setting ChkLstB_RegimiYes, clearing a stale value on this side is up to the
        ''' caller, because neither setter touches the other column.
        ''' </summary>
        Public Property ChkLstB_RegimiNo() As String
            Get
                Dim obj As Object = Me(Me.dtIVA_088.ChkLstB_RegimiNoColumn)
                Dim myValue As String = GetFieldString(obj, Me.dtIVA_088.ChkLstB_RegimiNoColumn.ColumnName)
                If Not Object.Equals(Me(Me.dtIVA_088.ChkLstB_RegimiNoColumn), obj) Then Me(Me.dtIVA_088.ChkLstB_RegimiNoColumn) = obj
                Return myValue
            End Get
            Set(ByVal value As String)
                Dim obj As Object = Me(Me.dtIVA_088.ChkLstB_RegimiNoColumn)
                SetField(Of String)(obj, value, Me.dtIVA_088.ChkLstB_RegimiNoColumn.ColumnName)
                Me(Me.dtIVA_088.ChkLstB_RegimiNoColumn) = obj
            End Set
        End Property

        ''' <summary>
        ''' The yes side of the pair with ChkLstB_ImponVHNo.
        ''' </summary>
        Public Property ChkLstB_ImponVHYes() As String
            Get
                Dim obj As Object = Me(Me.dtIVA_088.ChkLstB_ImponVHYesColumn)
                Dim myValue As String = GetFieldString(obj, Me.dtIVA_088.ChkLstB_ImponVHYesColumn.ColumnName)
                If Not Object.Equals(Me(Me.dtIVA_088.ChkLstB_ImponVHYesColumn), obj) Then Me(Me.dtIVA_088.ChkLstB_ImponVHYesColumn) = obj
                Return myValue
            End Get
            Set(ByVal value As String)
                Dim obj As Object = Me(Me.dtIVA_088.ChkLstB_ImponVHYesColumn)
                SetField(Of String)(obj, value, Me.dtIVA_088.ChkLstB_ImponVHYesColumn.ColumnName)
                Me(Me.dtIVA_088.ChkLstB_ImponVHYesColumn) = obj
            End Set
        End Property

        ''' <summary>
        ''' Like every other no property in this row, this one is written and read on its own, so
        ''' the ImponVH answer is only as consistent as the caller keeps both columns.
        ''' </summary>
        Public Property ChkLstB_ImponVHNo() As String
            Get
                Dim obj As Object = Me(Me.dtIVA_088.ChkLstB_ImponVHNoColumn)
                Dim myValue As String = GetFieldString(obj, Me.dtIVA_088.ChkLstB_ImponVHNoColumn.ColumnName)
                If Not Object.Equals(Me(Me.dtIVA_088.ChkLstB_ImponVHNoColumn), obj) Then Me(Me.dtIVA_088.ChkLstB_ImponVHNoColumn) = obj
                Return myValue
            End Get
            Set(ByVal value As String)
                Dim obj As Object = Me(Me.dtIVA_088.ChkLstB_ImponVHNoColumn)
                SetField(Of String)(obj, value, Me.dtIVA_088.ChkLstB_ImponVHNoColumn.ColumnName)
                Me(Me.dtIVA_088.ChkLstB_ImponVHNoColumn) = obj
            End Set
        End Property

        ''' <summary>
        ''' This property follows the same string pattern as the other ChkLstB_ImponV yes
        ''' properties, reading and writing ChkLstB_ImponVLYesColumn through GetFieldString and
        ''' SetField(Of String), with the same write-back check on read.
        ''' </summary>
        Public Property ChkLstB_ImponVLYes() As String
            Get
                Dim obj As Object = Me(Me.dtIVA_088.ChkLstB_ImponVLYesColumn)
                Dim myValue As String = GetFieldString(obj, Me.dtIVA_088.ChkLstB_ImponVLYesColumn.ColumnName)
                If Not Object.Equals(Me(Me.dtIVA_088.ChkLstB_ImponVLYesColumn), obj) Then Me(Me.dtIVA_088.ChkLstB_ImponVLYesColumn) = obj
                Return myValue
            End Get
            Set(ByVal value As String)
                Dim obj As Object = Me(Me.dtIVA_088.ChkLstB_ImponVLYesColumn)
                SetField(Of String)(obj, value, Me.dtIVA_088.ChkLstB_ImponVLYesColumn.ColumnName)
                Me(Me.dtIVA_088.ChkLstB_ImponVLYesColumn) = obj
            End Set
        End Property

    End Class

End Class
