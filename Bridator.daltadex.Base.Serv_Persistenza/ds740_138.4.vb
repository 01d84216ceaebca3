Option Strict Off
Option Explicit On

Partial Public Class ds740_138
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_138Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        ''' <summary>
        ''' In this class SpesaOnereCorr_12 is exposed only through the flagged overload, so callers
        ''' must pass the sign flag. Passing False matches what the parameterless form of the other
        ''' amounts returns.
        ''' </summary>
        Public ReadOnly Property SpesaOnereCorr_12(ByVal bolNegative As Boolean) As Long
            Get
                ' Indexing by a column object requires that column to belong to this row's table.
                ' ADO.NET throws ArgumentException otherwise, and DeletedRowInaccessibleException
                ' when the row has been deleted.
                Return Me.GetFieldlong(Me(Me.dt740_138.SpesaOnereCorr_12Column), Me.dt740_138.SpesaOnereCorr_12Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Each index N groups Righi_N, SpesaOnereOld_N and SpesaOnereCorr_N: the form line
        ''' reference, the previously declared amount and the corrected amount. The accessors repeat
        ''' this shape for every N, and only the column objects change.
        ''' </summary>
        Public Property Righi_13() As String
            Get
                ' The column name is taken from the same column object as the indexed value, so
                ' the value and the name handed to the base class always refer to one column.
                Return Me.GetFieldString(Me(Me.dt740_138.Righi_13Column), Me.dt740_138.Righi_13Column.ColumnName)
            End Get
            Set
                ' The current cell value is read through the indexer as an argument before
                ' SetField runs. A setter therefore hits the same deleted-row exception as a
                ' getter.
                Me.SetField(Me(Me.dt740_138.Righi_13Column), value, Me.dt740_138.Righi_13Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' This is the read/write amount. VB picks the overload by argument count: a reference with
        ''' no argument binds here, and one with a Boolean binds to the read-only overload below.
        ''' </summary>
        Public Property SpesaOnereOld_13() As Long
            Get
                ' The parameterless getter always passes False, so reading SpesaOnereOld_13 gives
                ' the same value as SpesaOnereOld_13(False). The same holds for every Old and Corr
                ' pair in this class.
                Return Me.GetFieldlong(Me(Me.dt740_138.SpesaOnereOld_13Column), Me.dt740_138.SpesaOnereOld_13Column.ColumnName, false)
            End Get
            Set
                ' SetField receives the cell's current content first, then the new Long, then the
                ' column name, so the base class gets the old and new value of one column in a
                ' single call.
                Me.SetField(Me(Me.dt740_138.SpesaOnereOld_13Column), value, Me.dt740_138.SpesaOnereOld_13Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' This read-only overload forwards the caller's flag unchanged. Writes go only through the
        ''' parameterless property, so the flag affects reads alone and never what is stored.
        ''' </summary>
        Public ReadOnly Property SpesaOnereOld_13(ByVal bolNegative As Boolean) As Long
            Get
                ' A statement such as SpesaOnereOld_13(True) = 5 does not compile, because this
                ' overload is ReadOnly and has no Set block, so assignments must go through the
                ' parameterless form.
                Return Me.GetFieldlong(Me(Me.dt740_138.SpesaOnereOld_13Column), Me.dt740_138.SpesaOnereOld_13Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Same pattern as SpesaOnereOld_13. The getter passes False, and the setter takes no sign
        ''' flag.
        ''' </summary>
        Public Property SpesaOnereCorr_13() As Long
            Get
                ' The indexer is evaluated as an argument before GetFieldlong is entered, so an
                ' exception raised by the row surfaces at this call site rather than from inside
                ' the base class.
                Return Me.GetFieldlong(Me(Me.dt740_138.SpesaOnereCorr_13Column), Me.dt740_138.SpesaOnereCorr_13Column.ColumnName, false)
            End Get
            Set
                ' Under Option Strict Off, a Double assigned here is converted to Long at run time
                ' with banker's rounding before the setter runs: 2.5 is stored as 2 and 3.5 as 4.
                ' A String that is not numeric throws InvalidCastException before SetField is
                ' reached.
                Me.SetField(Me(Me.dt740_138.SpesaOnereCorr_13Column), value, Me.dt740_138.SpesaOnereCorr_13Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' This overload reads the same column that backs the read/write SpesaOnereCorr_13 above.
        ''' The flag changes only how the stored value is returned.
        ''' </summary>
        Public ReadOnly Property SpesaOnereCorr_13(ByVal bolNegative As Boolean) As Long
            Get
                ' If this flagged read returns a value that differs from the stored one, writing
                ' that result back through SpesaOnereCorr_13 stores the returned value, because
                ' the setter has no flag with which to reverse the change.
                Return Me.GetFieldlong(Me(Me.dt740_138.SpesaOnereCorr_13Column), Me.dt740_138.SpesaOnereCorr_13Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Index 14 repeats the five-member block of index 13: a string Righi property, then a
        ''' read/write accessor and a flagged read-only accessor for each of the Old and Corr
        ''' amounts.
        ''' </summary>
        Public Property Righi_14() As String
            Get
                ' Unlike the amount getters, the string read passes no sign flag, so Righi_14 has
                ' a single accessor and no overload to choose between.
                Return Me.GetFieldString(Me(Me.dt740_138.Righi_14Column), Me.dt740_138.Righi_14Column.ColumnName)
            End Get
            Set
                ' Under Option Strict Off, a number assigned to this String property is converted
                ' to its string form before SetField runs. For example, the Integer 14 arrives as
                ' "14".
                Me.SetField(Me(Me.dt740_138.Righi_14Column), value, Me.dt740_138.Righi_14Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Long is a 64-bit signed integer, so the amounts read and written here range from
        ''' -9,223,372,036,854,775,808 to 9,223,372,036,854,775,807. A Double outside that range
        ''' raises OverflowException on assignment.
        ''' </summary>
        Public Property SpesaOnereOld_14() As Long
            Get
                ' The column name is read from ColumnName at run time. Renaming the column in the
                ' table definition therefore changes what is passed here without any edit to this
                ' accessor.
                Return Me.GetFieldlong(Me(Me.dt740_138.SpesaOnereOld_14Column), Me.dt740_138.SpesaOnereOld_14Column.ColumnName, false)
            End Get
            Set
                ' An Integer argument such as 7 widens implicitly to the Long 7, and its sign is
                ' kept exactly as given, because no flag takes part in writes.
                Me.SetField(Me(Me.dt740_138.SpesaOnereOld_14Column), value, Me.dt740_138.SpesaOnereOld_14Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SpesaOnereOld_14(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_138.SpesaOnereOld_14Column), Me.dt740_138.SpesaOnereOld_14Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' When this block is copied to add a new index, both column references in every accessor
        ''' must be changed together. A mismatch would index one column while naming another to the
        ''' base class.
        ''' </summary>
        Public Property SpesaOnereCorr_14() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_138.SpesaOnereCorr_14Column), Me.dt740_138.SpesaOnereCorr_14Column.ColumnName, false)
            End Get
            Set
                ' The setter reads Me.dt740_138 twice. If that member is Nothing, a
                ' NullReferenceException is thrown at the first access, before the indexer or
                ' SetField runs.
                Me.SetField(Me(Me.dt740_138.SpesaOnereCorr_14Column), value, Me.dt740_138.SpesaOnereCorr_14Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SpesaOnereCorr_14(ByVal bolNegative As Boolean) As Long
            Get
                ' The ADO.NET indexer returns the row's default version. Between BeginEdit and
                ' EndEdit that is the proposed value, so this getter already sees an amount
                ' assigned during the pending edit.
                Return Me.GetFieldlong(Me(Me.dt740_138.SpesaOnereCorr_14Column), Me.dt740_138.SpesaOnereCorr_14Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Righi_15() As String
            Get
                ' The same default-version rule applies to strings. After CancelEdit, the getter
                ' again returns the value held before the edit began.
                Return Me.GetFieldString(Me(Me.dt740_138.Righi_15Column), Me.dt740_138.Righi_15Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_138.Righi_15Column), value, Me.dt740_138.Righi_15Column.ColumnName)
            End Set
        End Property
        
        Public Property SpesaOnereOld_15() As Long
            Get
                ' SpesaOnereOld_15 and SpesaOnereCorr_15 are backed by separate columns. Writing
                ' one never changes what the other returns.
                Return Me.GetFieldlong(Me(Me.dt740_138.SpesaOnereOld_15Column), Me.dt740_138.SpesaOnereOld_15Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt740_138.SpesaOnereOld_15Column), value, Me.dt740_138.SpesaOnereOld_15Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SpesaOnereOld_15(ByVal bolNegative As Boolean) As Long
            Get
                ' Each flagged call indexes the row afresh and keeps no cached result. Two calls
                ' with different flags on the same row therefore both start from the same stored
                ' cell value.
                Return Me.GetFieldlong(Me(Me.dt740_138.SpesaOnereOld_15Column), Me.dt740_138.SpesaOnereOld_15Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property SpesaOnereCorr_15() As Long
            Get
                ' The getter hardcodes the flag as the literal false rather than forwarding it.
                ' Any caller that needs the other form must pass True explicitly to the overload
                ' below.
                Return Me.GetFieldlong(Me(Me.dt740_138.SpesaOnereCorr_15Column), Me.dt740_138.SpesaOnereCorr_15Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt740_138.SpesaOnereCorr_15Column), value, Me.dt740_138.SpesaOnereCorr_15Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SpesaOnereCorr_15(ByVal bolNegative As Boolean) As Long
            Get
                ' This read takes the same column object as the read/write property above. Both
                ' overloads therefore fail in the same way if the row is deleted or the column
                ' belongs to another table.
                Return Me.GetFieldlong(Me(Me.dt740_138.SpesaOnereCorr_15Column), Me.dt740_138.SpesaOnereCorr_15Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Righi_16() As String
            Get
                ' The getter's result is whatever GetFieldString returns for the cell content and
                ' the name Righi_16. The column name only accompanies the value, and the value is
                ' looked up through the column object.
                Return Me.GetFieldString(Me(Me.dt740_138.Righi_16Column), Me.dt740_138.Righi_16Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_138.Righi_16Column), value, Me.dt740_138.Righi_16Column.ColumnName)
            End Set
        End Property
        
        Public Property SpesaOnereOld_16() As Long
            Get
                ' The sequence of column-object access, indexer, column name and base call is
                ' identical for every index from 13 to 20. Only the numeric suffix of the column
                ' member changes.
                Return Me.GetFieldlong(Me(Me.dt740_138.SpesaOnereOld_16Column), Me.dt740_138.SpesaOnereOld_16Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt740_138.SpesaOnereOld_16Column), value, Me.dt740_138.SpesaOnereOld_16Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SpesaOnereOld_16(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_138.SpesaOnereOld_16Column), Me.dt740_138.SpesaOnereOld_16Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property SpesaOnereCorr_16() As Long
            Get
                ' Amounts are typed Long, so a fractional value cannot be held in these
                ' properties. A caller holding 10.75 gets 11 stored after the implicit conversion.
                Return Me.GetFieldlong(Me(Me.dt740_138.SpesaOnereCorr_16Column), Me.dt740_138.SpesaOnereCorr_16Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt740_138.SpesaOnereCorr_16Column), value, Me.dt740_138.SpesaOnereCorr_16Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SpesaOnereCorr_16(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_138.SpesaOnereCorr_16Column), Me.dt740_138.SpesaOnereCorr_16Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Righi_17() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_138.Righi_17Column), Me.dt740_138.Righi_17Column.ColumnName)
            End Get
            Set
                ' The setter passes value through unchanged. Any trimming or length handling of
                ' the line reference can only happen inside SetField.
                Me.SetField(Me(Me.dt740_138.Righi_17Column), value, Me.dt740_138.Righi_17Column.ColumnName)
            End Set
        End Property
        
        Public Property SpesaOnereOld_17() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_138.SpesaOnereOld_17Column), Me.dt740_138.SpesaOnereOld_17Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt740_138.SpesaOnereOld_17Column), value, Me.dt740_138.SpesaOnereOld_17Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SpesaOnereOld_17(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_138.SpesaOnereOld_17Column), Me.dt740_138.SpesaOnereOld_17Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property SpesaOnereCorr_17() As Long
            Get
                ' Reading right after writing through the same parameterless property indexes the
                ' same column, so the read sees the newly assigned cell.
                Return Me.GetFieldlong(Me(Me.dt740_138.SpesaOnereCorr_17Column), Me.dt740_138.SpesaOnereCorr_17Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt740_138.SpesaOnereCorr_17Column), value, Me.dt740_138.SpesaOnereCorr_17Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SpesaOnereCorr_17(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_138.SpesaOnereCorr_17Column), Me.dt740_138.SpesaOnereCorr_17Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Righi_18() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_138.Righi_18Column), Me.dt740_138.Righi_18Column.ColumnName)
            End Get
            Set
                ' Assigning Nothing to a String property passes Nothing to SetField, and Option
                ' Strict Off adds no check on the way.
                Me.SetField(Me(Me.dt740_138.Righi_18Column), value, Me.dt740_138.Righi_18Column.ColumnName)
            End Set
        End Property
        
        Public Property SpesaOnereOld_18() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_138.SpesaOnereOld_18Column), Me.dt740_138.SpesaOnereOld_18Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt740_138.SpesaOnereOld_18Column), value, Me.dt740_138.SpesaOnereOld_18Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SpesaOnereOld_18(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_138.SpesaOnereOld_18Column), Me.dt740_138.SpesaOnereOld_18Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property SpesaOnereCorr_18() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_138.SpesaOnereCorr_18Column), Me.dt740_138.SpesaOnereCorr_18Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt740_138.SpesaOnereCorr_18Column), value, Me.dt740_138.SpesaOnereCorr_18Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SpesaOnereCorr_18(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_138.SpesaOnereCorr_18Column), Me.dt740_138.SpesaOnereCorr_18Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Righi_19() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_138.Righi_19Column), Me.dt740_138.Righi_19Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_138.Righi_19Column), value, Me.dt740_138.Righi_19Column.ColumnName)
            End Set
        End Property
        
        Public Property SpesaOnereOld_19() As Long
            Get
                ' The Old accessor for index 19 reads SpesaOnereOld_19Column in both its
                ' arguments, keeping the value and the name tied to one column as in the other
                ' blocks.
                Return Me.GetFieldlong(Me(Me.dt740_138.SpesaOnereOld_19Column), Me.dt740_138.SpesaOnereOld_19Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt740_138.SpesaOnereOld_19Column), value, Me.dt740_138.SpesaOnereOld_19Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SpesaOnereOld_19(ByVal bolNegative As Boolean) As Long
            Get
                ' Callers choosing between the two SpesaOnereOld_19 forms decide only by whether
                ' they supply a Boolean. Reading the property with no argument and reading it with
                ' False give the same value.
                Return Me.GetFieldlong(Me(Me.dt740_138.SpesaOnereOld_19Column), Me.dt740_138.SpesaOnereOld_19Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property SpesaOnereCorr_19() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_138.SpesaOnereCorr_19Column), Me.dt740_138.SpesaOnereCorr_19Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt740_138.SpesaOnereCorr_19Column), value, Me.dt740_138.SpesaOnereCorr_19Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SpesaOnereCorr_19(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_138.SpesaOnereCorr_19Column), Me.dt740_138.SpesaOnereCorr_19Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Righi_20() As String
            Get
                ' Index 20 is the last index whose block in this class includes amount accessors.
                ' Righi_21 follows without Old or Corr members beside it.
                Return Me.GetFieldString(Me(Me.dt740_138.Righi_20Column), Me.dt740_138.Righi_20Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_138.Righi_20Column), value, Me.dt740_138.Righi_20Column.ColumnName)
            End Set
        End Property
        
        Public Property SpesaOnereOld_20() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_138.SpesaOnereOld_20Column), Me.dt740_138.SpesaOnereOld_20Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt740_138.SpesaOnereOld_20Column), value, Me.dt740_138.SpesaOnereOld_20Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SpesaOnereOld_20(ByVal bolNegative As Boolean) As Long
            Get
                ' The flag is a plain Boolean parameter with no default, so each call site states
                ' explicitly which form of the stored amount it wants.
                Return Me.GetFieldlong(Me(Me.dt740_138.SpesaOnereOld_20Column), Me.dt740_138.SpesaOnereOld_20Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property SpesaOnereCorr_20() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_138.SpesaOnereCorr_20Column), Me.dt740_138.SpesaOnereCorr_20Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt740_138.SpesaOnereCorr_20Column), value, Me.dt740_138.SpesaOnereCorr_20Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SpesaOnereCorr_20(ByVal bolNegative As Boolean) As Long
            Get
                ' This is the final flagged accessor. Like the others, it reads and never writes,
                ' so a row that only ever receives flagged reads keeps its stored amounts
                ' unchanged.
                Return Me.GetFieldlong(Me(Me.dt740_138.SpesaOnereCorr_20Column), Me.dt740_138.SpesaOnereCorr_20Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Line reference for index 21. Like the other Righi properties, it is read and written as
        ''' a string with no sign flag.
        ''' </summary>
        Public Property Righi_21() As String
            Get
                ' Righi_21 uses the same column object for the indexer and for the name, so it
                ' keeps the one-column rule of the earlier blocks.
                Return Me.GetFieldString(Me(Me.dt740_138.Righi_21Column), Me.dt740_138.Righi_21Column.ColumnName)
            End Get
            Set
                ' The Righi setters differ from the amount setters only in the type of the value
                ' handed to SetField. The old cell content and the column name are passed the same
                ' way.
                Me.SetField(Me(Me.dt740_138.Righi_21Column), value, Me.dt740_138.Righi_21Column.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
