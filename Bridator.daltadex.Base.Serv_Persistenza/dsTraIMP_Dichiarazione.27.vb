' Gives typed access to the cells of an _IMP_072 row, so callers can use named Long and Short
' properties instead of raw column lookups. Each getter takes the stored cell value through
' DataRow.Item, using the column object exposed by dtIMP_072, and hands it to a DataRowBase
' converter: GetFieldlong for Long columns and GetFieldShort for Short columns. Each setter passes
' the current cell value, the new value and the column name to SetField. Every Long column also
' has a read-only overload that forwards a caller-supplied bolNegative flag. The Short columns
' have no such overload.
Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Data

Partial Public Class dsTraIMP_Dichiarazione
    Inherits DataSetBase
    Partial Public Class _IMP_072Row
        Inherits DataRowBase
        ''' <summary>
        ''' Reads the cell with bolNegative fixed at False, so `row.F119_c7` and
        ''' `row.F119_c7(False)` take the same path through GetFieldlong. The raw object from Item
        ''' may be DBNull.Value for an empty cell, and converting it is left entirely to
        ''' GetFieldlong. Reading a deleted row through Item raises DeletedRowInaccessibleException
        ''' before the converter runs.
        ''' </summary>
        Public Property F119_c7() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtIMP_072.F119_c7Column), Me.dtIMP_072.F119_c7Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' SetField receives the value Item currently holds for this cell, the new Long and
                ' the column name, in that order. The assignment itself is done inside SetField,
                ' so any check or change tracking it performs applies to every setter here.
                Me.SetField(Me.Item(Me.dtIMP_072.F119_c7Column), Value, Me.dtIMP_072.F119_c7Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' VB lets this parameterized, read-only property share the name of the settable one.
        ''' `row.F119_c7(True)` reaches the same cell through the same converter and only changes
        ''' the last argument. It has no setter, so all writes go through the parameterless form.
        ''' </summary>
        Public ReadOnly Property F119_c7(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtIMP_072.F119_c7Column), Me.dtIMP_072.F119_c7Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The column reference and its ColumnName are both taken from dtIMP_072 on every access,
        ''' with nothing cached in the row. If the table's F120_c1Column is swapped or renamed, both
        ''' arguments stay consistent with each other.
        ''' </summary>
        Public Property F120_c1() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtIMP_072.F120_c1Column), Me.dtIMP_072.F120_c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dtIMP_072.F120_c1Column), Value, Me.dtIMP_072.F120_c1Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Same cell as the parameterless F120_c1; only the flag forwarded to GetFieldlong differs.
        ''' </summary>
        Public ReadOnly Property F120_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtIMP_072.F120_c1Column), Me.dtIMP_072.F120_c1Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property F120_c2() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtIMP_072.F120_c2Column), Me.dtIMP_072.F120_c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dtIMP_072.F120_c2Column), Value, Me.dtIMP_072.F120_c2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F120_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtIMP_072.F120_c2Column), Me.dtIMP_072.F120_c2Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Item(DataColumn) throws ArgumentException if the column does not belong to this row's
        ''' table. The row therefore has to be attached to the table that dtIMP_072 refers to.
        ''' </summary>
        Public Property F120_c3() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtIMP_072.F120_c3Column), Me.dtIMP_072.F120_c3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dtIMP_072.F120_c3Column), Value, Me.dtIMP_072.F120_c3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F120_c3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtIMP_072.F120_c3Column), Me.dtIMP_072.F120_c3Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The getter and the setter name the same F121AttColumn in both arguments. When adding a
        ''' column, copy this pattern with all four references changed together, or a value ends up
        ''' read from one column and labeled with another's name.
        ''' </summary>
        Public Property F121Att() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtIMP_072.F121AttColumn), Me.dtIMP_072.F121AttColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dtIMP_072.F121AttColumn), Value, Me.dtIMP_072.F121AttColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F121Att(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtIMP_072.F121AttColumn), Me.dtIMP_072.F121AttColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Behaves like the other Long accessors: the getter passes False and the overload below
        ''' forwards the caller's flag.
        ''' </summary>
        Public Property F121_NoTras() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtIMP_072.F121_NoTrasColumn), Me.dtIMP_072.F121_NoTrasColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dtIMP_072.F121_NoTrasColumn), Value, Me.dtIMP_072.F121_NoTrasColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F121_NoTras(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtIMP_072.F121_NoTrasColumn), Me.dtIMP_072.F121_NoTrasColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' F121 sits beside F121Att and F121_NoTras, but it is bound to its own F121Column. Nothing
        ''' here computes it from those two, so each of the three is written independently.
        ''' </summary>
        Public Property F121() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtIMP_072.F121Column), Me.dtIMP_072.F121Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dtIMP_072.F121Column), Value, Me.dtIMP_072.F121Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F121(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtIMP_072.F121Column), Me.dtIMP_072.F121Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The first Short accessor in the file. It goes through GetFieldShort, which takes only
        ''' the cell value and the column name. With no bolNegative argument, it has no read-only
        ''' overload.
        ''' </summary>
        Public Property NumModECred() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dtIMP_072.NumModECredColumn), Me.dtIMP_072.NumModECredColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' The Short value goes to the same SetField as the Long setters. How the call is
                ' resolved between the two types depends on SetField's signatures in DataRowBase.
                Me.SetField(Me.Item(Me.dtIMP_072.NumModECredColumn), Value, Me.dtIMP_072.NumModECredColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Like every Long property in this class, it has a paired read-only overload. Callers
        ''' choose the bolNegative behavior at read time, while stored values are written without
        ''' it.
        ''' </summary>
        Public Property CR_AmmCompC1() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtIMP_072.CR_AmmCompC1Column), Me.dtIMP_072.CR_AmmCompC1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dtIMP_072.CR_AmmCompC1Column), Value, Me.dtIMP_072.CR_AmmCompC1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CR_AmmCompC1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtIMP_072.CR_AmmCompC1Column), Me.dtIMP_072.CR_AmmCompC1Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property CR_AmmCompC2() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtIMP_072.CR_AmmCompC2Column), Me.dtIMP_072.CR_AmmCompC2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dtIMP_072.CR_AmmCompC2Column), Value, Me.dtIMP_072.CR_AmmCompC2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CR_AmmCompC2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtIMP_072.CR_AmmCompC2Column), Me.dtIMP_072.CR_AmmCompC2Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' A Short column stored next to the Long CR_PerditeC1. The two are separate cells with
        ''' separate setters, so updating one never changes the other.
        ''' </summary>
        Public Property CR_PerditeC1_Flag() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dtIMP_072.CR_PerditeC1_FlagColumn), Me.dtIMP_072.CR_PerditeC1_FlagColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me.Item(Me.dtIMP_072.CR_PerditeC1_FlagColumn), Value, Me.dtIMP_072.CR_PerditeC1_FlagColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The Long amount paired with CR_PerditeC1_Flag above. Both must be set individually when
        ''' a caller needs them to agree.
        ''' </summary>
        Public Property CR_PerditeC1() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtIMP_072.CR_PerditeC1Column), Me.dtIMP_072.CR_PerditeC1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dtIMP_072.CR_PerditeC1Column), Value, Me.dtIMP_072.CR_PerditeC1Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only variant; GetFieldlong gets the caller's bolNegative instead of the False used
        ''' by the property above.
        ''' </summary>
        Public ReadOnly Property CR_PerditeC1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtIMP_072.CR_PerditeC1Column), Me.dtIMP_072.CR_PerditeC1Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property CR_PerditeC2_Flag() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dtIMP_072.CR_PerditeC2_FlagColumn), Me.dtIMP_072.CR_PerditeC2_FlagColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me.Item(Me.dtIMP_072.CR_PerditeC2_FlagColumn), Value, Me.dtIMP_072.CR_PerditeC2_FlagColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Mirrors CR_PerditeC1 for the C2 column and sits after its own Short flag,
        ''' CR_PerditeC2_Flag.
        ''' </summary>
        Public Property CR_PerditeC2() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtIMP_072.CR_PerditeC2Column), Me.dtIMP_072.CR_PerditeC2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dtIMP_072.CR_PerditeC2Column), Value, Me.dtIMP_072.CR_PerditeC2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CR_PerditeC2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtIMP_072.CR_PerditeC2Column), Me.dtIMP_072.CR_PerditeC2Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Only a C2 variant exists for this column; no CR_DifferC1 accessor is declared in this
        ''' class.
        ''' </summary>
        Public Property CR_DifferC2() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtIMP_072.CR_DifferC2Column), Me.dtIMP_072.CR_DifferC2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dtIMP_072.CR_DifferC2Column), Value, Me.dtIMP_072.CR_DifferC2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CR_DifferC2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtIMP_072.CR_DifferC2Column), Me.dtIMP_072.CR_DifferC2Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Goes through the same GetFieldlong path with False, like the other Long getters.
        ''' </summary>
        Public Property CR_RivCreC1() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtIMP_072.CR_RivCreC1Column), Me.dtIMP_072.CR_RivCreC1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dtIMP_072.CR_RivCreC1Column), Value, Me.dtIMP_072.CR_RivCreC1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CR_RivCreC1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtIMP_072.CR_RivCreC1Column), Me.dtIMP_072.CR_RivCreC1Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' CR_SvalC1 has no Short flag beside it, whereas CR_SvalC2 below is preceded by
        ''' CR_SvalC2_flag.
        ''' </summary>
        Public Property CR_SvalC1() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtIMP_072.CR_SvalC1Column), Me.dtIMP_072.CR_SvalC1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dtIMP_072.CR_SvalC1Column), Value, Me.dtIMP_072.CR_SvalC1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CR_SvalC1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtIMP_072.CR_SvalC1Column), Me.dtIMP_072.CR_SvalC1Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Spelled with a lowercase "flag", unlike CR_PerditeC1_Flag. VB identifiers ignore case,
        ''' so code can use either spelling, but the column property on dtIMP_072 is referenced
        ''' exactly as written here.
        ''' </summary>
        Public Property CR_SvalC2_flag() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dtIMP_072.CR_SvalC2_flagColumn), Me.dtIMP_072.CR_SvalC2_flagColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me.Item(Me.dtIMP_072.CR_SvalC2_flagColumn), Value, Me.dtIMP_072.CR_SvalC2_flagColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Long companion to CR_SvalC2_flag; stored and read independently of it.
        ''' </summary>
        Public Property CR_SvalC2() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtIMP_072.CR_SvalC2Column), Me.dtIMP_072.CR_SvalC2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dtIMP_072.CR_SvalC2Column), Value, Me.dtIMP_072.CR_SvalC2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CR_SvalC2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtIMP_072.CR_SvalC2Column), Me.dtIMP_072.CR_SvalC2Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Same layout as the other Long accessors: a settable property that passes False, followed
        ''' by a read-only bolNegative overload.
        ''' </summary>
        Public Property CR_RisFinC1() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtIMP_072.CR_RisFinC1Column), Me.dtIMP_072.CR_RisFinC1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dtIMP_072.CR_RisFinC1Column), Value, Me.dtIMP_072.CR_RisFinC1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CR_RisFinC1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtIMP_072.CR_RisFinC1Column), Me.dtIMP_072.CR_RisFinC1Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' A Short flag that precedes CR_RisFinC2, matching the flag-then-amount order used for the
        ''' Perdite and Sval C2 columns.
        ''' </summary>
        Public Property CR_RisFinC2_flag() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dtIMP_072.CR_RisFinC2_flagColumn), Me.dtIMP_072.CR_RisFinC2_flagColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me.Item(Me.dtIMP_072.CR_RisFinC2_flagColumn), Value, Me.dtIMP_072.CR_RisFinC2_flagColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The setter assigns only this column; CR_RisFinC2_flag keeps whatever value it already
        ''' had.
        ''' </summary>
        Public Property CR_RisFinC2() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtIMP_072.CR_RisFinC2Column), Me.dtIMP_072.CR_RisFinC2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dtIMP_072.CR_RisFinC2Column), Value, Me.dtIMP_072.CR_RisFinC2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CR_RisFinC2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtIMP_072.CR_RisFinC2Column), Me.dtIMP_072.CR_RisFinC2Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' CR_ValoreC1 is the last Long column in the class. Its overload below is the last
        ''' GetFieldlong call forwarding a caller flag.
        ''' </summary>
        Public Property CR_ValoreC1() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtIMP_072.CR_ValoreC1Column), Me.dtIMP_072.CR_ValoreC1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dtIMP_072.CR_ValoreC1Column), Value, Me.dtIMP_072.CR_ValoreC1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CR_ValoreC1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtIMP_072.CR_ValoreC1Column), Me.dtIMP_072.CR_ValoreC1Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' This Short flag has no CR_ValoreC2 amount after it in this class. It is read through
        ''' GetFieldShort and written through SetField like the other flags.
        ''' </summary>
        Public Property CR_ValoreC2_Flag() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dtIMP_072.CR_ValoreC2_FlagColumn), Me.dtIMP_072.CR_ValoreC2_FlagColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me.Item(Me.dtIMP_072.CR_ValoreC2_FlagColumn), Value, Me.dtIMP_072.CR_ValoreC2_FlagColumn.ColumnName)
            End Set
        End Property
    End Class
End Class
