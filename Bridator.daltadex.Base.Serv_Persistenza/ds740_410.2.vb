Option Strict Off
Option Explicit On

Partial Public Class ds740_410
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class _740_410Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        ''' <summary>
        ''' DebuggerNonUserCode marks these accessors as non-user code, so with Just My Code on,
        ''' stepping passes over them. Every property in this class carries the same attribute, so
        ''' to debug a value step into the base helpers instead.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property O10OpzLv() As String
            Get
                ' Me(column) is the DataRow indexer by DataColumn. It returns the raw current
                ' value, which may be DBNull rather than a String, and GetFieldString alone turns
                ' it into the returned text. The name passed alongside comes from the same column
                ' object, so renaming the column keeps value and name in step.
                Return Me.GetFieldString(Me(Me.dt740_410.O10OpzLvColumn), Me.dt740_410.O10OpzLvColumn.ColumnName)
            End Get
            Set
                ' The setter reads the current value through the same indexer before calling
                ' SetField, so writing needs a readable row. On a deleted row that read throws
                ' before anything is written. The type argument is fixed at String to match the
                ' property type.
                Me.SetField(Of String)(Me(Me.dt740_410.O10OpzLvColumn), value, Me.dt740_410.O10OpzLvColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' No property in this class caches anything, so each read and each write goes back to the
        ''' row. Two reads in a row can differ if the row was written in between, through a property
        ''' here or through the indexer directly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property O10OpzLt() As String
            Get
                ' The indexer without a version argument reads the Default version. That is the
                ' Proposed value while an edit is open, and the Current value otherwise. For
                ' example, after BeginEdit and a write, this getter returns the new text before
                ' EndEdit, and it returns the old text again after CancelEdit.
                Return Me.GetFieldString(Me(Me.dt740_410.O10OpzLtColumn), Me.dt740_410.O10OpzLtColumn.ColumnName)
            End Get
            Set
                ' The current value in the first argument is read before SetField runs. So that
                ' read happens on every assignment, even when the new text equals the stored one.
                Me.SetField(Of String)(Me(Me.dt740_410.O10OpzLtColumn), value, Me.dt740_410.O10OpzLtColumn.ColumnName)
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property O10OpzMt() As String
            Get
                ' The indexer throws if the column object is not one of the columns of the table
                ' that owns this row. So dt740_410 must hand back columns of that same table, or
                ' every accessor here fails.
                Return Me.GetFieldString(Me(Me.dt740_410.O10OpzMtColumn), Me.dt740_410.O10OpzMtColumn.ColumnName)
            End Get
            Set
                ' Under Option Strict Off a caller may assign a non-String. For example,
                ' row.O10OpzMt = 7 converts 7 to "7" at the call site, so the setter and SetField
                ' only ever receive a String.
                Me.SetField(Of String)(Me(Me.dt740_410.O10OpzMtColumn), value, Me.dt740_410.O10OpzMtColumn.ColumnName)
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property O10OpzPl() As String
            Get
                ' Passing the column object instead of a name string skips a name lookup in the
                ' column collection. That lookup falls back to a case-insensitive match, which is
                ' exactly where names differing only in case would become ambiguous.
                Return Me.GetFieldString(Me(Me.dt740_410.O10OpzPlColumn), Me.dt740_410.O10OpzPlColumn.ColumnName)
            End Get
            Set
                ' The name handed to SetField is the column's ColumnName, not the property name.
                ' They need not match, and changing ColumnName alters what SetField receives
                ' without touching this property.
                Me.SetField(Of String)(Me(Me.dt740_410.O10OpzPlColumn), value, Me.dt740_410.O10OpzPlColumn.ColumnName)
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property O10OpzCz() As String
            Get
                ' The declaration order of these properties has no effect on column ordinals.
                ' Column positions come from the table's column collection, so reordering
                ' accessors here changes nothing in stored or loaded data.
                Return Me.GetFieldString(Me(Me.dt740_410.O10OpzCzColumn), Me.dt740_410.O10OpzCzColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_410.O10OpzCzColumn), value, Me.dt740_410.O10OpzCzColumn.ColumnName)
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property O10OpzSk() As String
            Get
                ' A deleted row's old text cannot be reached through these properties. Reading it
                ' needs the indexer with DataRowVersion.Original given explicitly.
                Return Me.GetFieldString(Me(Me.dt740_410.O10OpzSkColumn), Me.dt740_410.O10OpzSkColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_410.O10OpzSkColumn), value, Me.dt740_410.O10OpzSkColumn.ColumnName)
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property O10OpzSi() As String
            Get
                ' The String return type is fixed here whatever DataType the underlying column
                ' has. Any mismatch between the two is left to GetFieldString on read and SetField
                ' on write.
                Return Me.GetFieldString(Me(Me.dt740_410.O10OpzSiColumn), Me.dt740_410.O10OpzSiColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_410.O10OpzSiColumn), value, Me.dt740_410.O10OpzSiColumn.ColumnName)
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property O10OpzHu() As String
            Get
                ' DataRow and DataTable allow concurrent reads but not unsynchronized writes.
                ' Callers that set these properties from several threads must lock around the
                ' whole row or table themselves.
                Return Me.GetFieldString(Me(Me.dt740_410.O10OpzHuColumn), Me.dt740_410.O10OpzHuColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_410.O10OpzHuColumn), value, Me.dt740_410.O10OpzHuColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' From here the two-letter suffixes of the first group switch to upper case. Visual Basic
        ''' names ignore case, so a new property must differ from every existing one in more than
        ''' letter case. O10OpzSk and O11RevSK can coexist only because their prefixes differ.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property O10OpzBG() As String
            Get
                ' The pattern stays uniform: one column object read twice per accessor, once for
                ' the value and once for its name. Both must refer to the same column, or the
                ' value and the name reported with it fall out of step.
                Return Me.GetFieldString(Me(Me.dt740_410.O10OpzBGColumn), Me.dt740_410.O10OpzBGColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_410.O10OpzBGColumn), value, Me.dt740_410.O10OpzBGColumn.ColumnName)
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property O10OpzRO() As String
            Get
                ' Because Option Strict is off, code holding the row in an Object variable can
                ' call this property by name at run time. A rename then breaks such callers only
                ' when they run, not when they compile.
                Return Me.GetFieldString(Me(Me.dt740_410.O10OpzROColumn), Me.dt740_410.O10OpzROColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_410.O10OpzROColumn), value, Me.dt740_410.O10OpzROColumn.ColumnName)
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property O10OpzHR() As String
            Get
                ' Grids bound through a DataView see DataRowView columns keyed by ColumnName, not
                ' these properties. Renaming a property therefore leaves bound views unchanged,
                ' while renaming the column does not.
                Return Me.GetFieldString(Me(Me.dt740_410.O10OpzHRColumn), Me.dt740_410.O10OpzHRColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_410.O10OpzHRColumn), value, Me.dt740_410.O10OpzHRColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The second group starts here and follows the same pattern. Each property pairs with the
        ''' table member of the same name plus "Column". Adding or renaming a property therefore
        ''' means changing the table's column member as well, or the accessor will not compile.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property O11RevBe() As String
            Get
                ' The second group behaves exactly like the first. Only the column member and its
                ' name differ, so any rule stated above for reads and writes holds here too.
                Return Me.GetFieldString(Me(Me.dt740_410.O11RevBeColumn), Me.dt740_410.O11RevBeColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_410.O11RevBeColumn), value, Me.dt740_410.O11RevBeColumn.ColumnName)
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property O11RevDe() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_410.O11RevDeColumn), Me.dt740_410.O11RevDeColumn.ColumnName)
            End Get
            Set
                ' Setting a property inside an open edit only changes the proposed value. EndEdit
                ' makes it current, and CancelEdit drops it without affecting the current value.
                Me.SetField(Of String)(Me(Me.dt740_410.O11RevDeColumn), value, Me.dt740_410.O11RevDeColumn.ColumnName)
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property O11RevDk() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_410.O11RevDkColumn), Me.dt740_410.O11RevDkColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_410.O11RevDkColumn), value, Me.dt740_410.O11RevDkColumn.ColumnName)
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property O11RevEl() As String
            Get
                ' Reading through the indexer after the row has been removed from its table, as
                ' opposed to marked deleted, also fails. So these accessors need a row that still
                ' belongs to its table.
                Return Me.GetFieldString(Me(Me.dt740_410.O11RevElColumn), Me.dt740_410.O11RevElColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_410.O11RevElColumn), value, Me.dt740_410.O11RevElColumn.ColumnName)
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property O11RevEs() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_410.O11RevEsColumn), Me.dt740_410.O11RevEsColumn.ColumnName)
            End Get
            Set
                ' Every getter here ends in the same GetFieldString call. A change to how empty or
                ' missing values come back must therefore be made once in the base helper, not per
                ' property.
                Me.SetField(Of String)(Me(Me.dt740_410.O11RevEsColumn), value, Me.dt740_410.O11RevEsColumn.ColumnName)
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property O11RevFr() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_410.O11RevFrColumn), Me.dt740_410.O11RevFrColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_410.O11RevFrColumn), value, Me.dt740_410.O11RevFrColumn.ColumnName)
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property O11RevXi() As String
            Get
                ' Two-letter suffixes are kept exactly as written. A property in another part of
                ' this partial class cannot reuse any of these names, even with different letter
                ' case.
                Return Me.GetFieldString(Me(Me.dt740_410.O11RevXiColumn), Me.dt740_410.O11RevXiColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_410.O11RevXiColumn), value, Me.dt740_410.O11RevXiColumn.ColumnName)
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property O11RevIe() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_410.O11RevIeColumn), Me.dt740_410.O11RevIeColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_410.O11RevIeColumn), value, Me.dt740_410.O11RevIeColumn.ColumnName)
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property O11RevLu() As String
            Get
                ' Each accessor evaluates Me.dt740_410 more than once per call. If that member can
                ' change between evaluations, the value and the name passed on could come from
                ' different tables.
                Return Me.GetFieldString(Me(Me.dt740_410.O11RevLuColumn), Me.dt740_410.O11RevLuColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_410.O11RevLuColumn), value, Me.dt740_410.O11RevLuColumn.ColumnName)
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property O11RevNl() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_410.O11RevNlColumn), Me.dt740_410.O11RevNlColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_410.O11RevNlColumn), value, Me.dt740_410.O11RevNlColumn.ColumnName)
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property O11RevPt() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_410.O11RevPtColumn), Me.dt740_410.O11RevPtColumn.ColumnName)
            End Get
            Set
                ' The type argument of SetField and the property type must stay equal. Changing
                ' one without the other makes the setter pass a value of a different type than the
                ' property declares.
                Me.SetField(Of String)(Me(Me.dt740_410.O11RevPtColumn), value, Me.dt740_410.O11RevPtColumn.ColumnName)
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property O11RevSm() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_410.O11RevSmColumn), Me.dt740_410.O11RevSmColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_410.O11RevSmColumn), value, Me.dt740_410.O11RevSmColumn.ColumnName)
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property O11RevAt() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_410.O11RevAtColumn), Me.dt740_410.O11RevAtColumn.ColumnName)
            End Get
            Set
                ' Assignments made during a loop over the table's rows are fine. Deleting or
                ' adding rows in that same loop changes the collection being enumerated and
                ' throws.
                Me.SetField(Of String)(Me(Me.dt740_410.O11RevAtColumn), value, Me.dt740_410.O11RevAtColumn.ColumnName)
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property O11RevFi() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_410.O11RevFiColumn), Me.dt740_410.O11RevFiColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_410.O11RevFiColumn), value, Me.dt740_410.O11RevFiColumn.ColumnName)
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property O11RevSe() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_410.O11RevSeColumn), Me.dt740_410.O11RevSeColumn.ColumnName)
            End Get
            Set
                ' This is the last mixed-case suffix. The accessors after it repeat the same two
                ' calls with upper-case suffixes.
                Me.SetField(Of String)(Me(Me.dt740_410.O11RevSeColumn), value, Me.dt740_410.O11RevSeColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The remaining suffixes are upper case. As above, uniqueness ignores case, so a property
        ''' named O11RevLv could not be added beside O11RevLV.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property O11RevCY() As String
            Get
                ' The upper-case group adds nothing new in behaviour. Each property still reads
                ' through the indexer, converts with GetFieldString and writes through SetField,
                ' keyed by its own column.
                Return Me.GetFieldString(Me(Me.dt740_410.O11RevCYColumn), Me.dt740_410.O11RevCYColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_410.O11RevCYColumn), value, Me.dt740_410.O11RevCYColumn.ColumnName)
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property O11RevEE() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_410.O11RevEEColumn), Me.dt740_410.O11RevEEColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_410.O11RevEEColumn), value, Me.dt740_410.O11RevEEColumn.ColumnName)
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property O11RevLV() As String
            Get
                ' This property and O10OpzLv differ in prefix, which is what lets both exist. A
                ' second property with the same O11Rev prefix and only a case change in the suffix
                ' would not compile.
                Return Me.GetFieldString(Me(Me.dt740_410.O11RevLVColumn), Me.dt740_410.O11RevLVColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_410.O11RevLVColumn), value, Me.dt740_410.O11RevLVColumn.ColumnName)
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property O11RevLT() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_410.O11RevLTColumn), Me.dt740_410.O11RevLTColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_410.O11RevLTColumn), value, Me.dt740_410.O11RevLTColumn.ColumnName)
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property O11RevMT() As String
            Get
                ' Adding a property here means adding its column member to the table first. The
                ' name and column must then be written identically in all four places an accessor
                ' uses them.
                Return Me.GetFieldString(Me(Me.dt740_410.O11RevMTColumn), Me.dt740_410.O11RevMTColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_410.O11RevMTColumn), value, Me.dt740_410.O11RevMTColumn.ColumnName)
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property O11RevPL() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_410.O11RevPLColumn), Me.dt740_410.O11RevPLColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_410.O11RevPLColumn), value, Me.dt740_410.O11RevPLColumn.ColumnName)
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property O11RevCZ() As String
            Get
                ' The setter gives no result back to the caller. Whether the stored value changed,
                ' or the assignment was refused, can be seen only by reading the property again or
                ' by inspecting the row.
                Return Me.GetFieldString(Me(Me.dt740_410.O11RevCZColumn), Me.dt740_410.O11RevCZColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_410.O11RevCZColumn), value, Me.dt740_410.O11RevCZColumn.ColumnName)
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property O11RevSK() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_410.O11RevSKColumn), Me.dt740_410.O11RevSKColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_410.O11RevSKColumn), value, Me.dt740_410.O11RevSKColumn.ColumnName)
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property O11RevSI() As String
            Get
                ' Reads never change the row's state. Only setters can move the row away from its
                ' current RowState, and only through what SetField does.
                Return Me.GetFieldString(Me(Me.dt740_410.O11RevSIColumn), Me.dt740_410.O11RevSIColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_410.O11RevSIColumn), value, Me.dt740_410.O11RevSIColumn.ColumnName)
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property O11RevHU() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_410.O11RevHUColumn), Me.dt740_410.O11RevHUColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_410.O11RevHUColumn), value, Me.dt740_410.O11RevHUColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' This is the final accessor of the row class. New properties added after it follow the
        ''' same attribute, getter and setter shape.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property O11RevBG() As String
            Get
                ' The getter returns the text of the Default row version, as described for the
                ' first group. Inside an open edit that is the proposed value.
                Return Me.GetFieldString(Me(Me.dt740_410.O11RevBGColumn), Me.dt740_410.O11RevBGColumn.ColumnName)
            End Get
            Set
                ' As with every setter here, a deleted row makes the leading indexer read throw,
                ' so no write reaches SetField.
                Me.SetField(Of String)(Me(Me.dt740_410.O11RevBGColumn), value, Me.dt740_410.O11RevBGColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
