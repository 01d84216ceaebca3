' Exposes each column of one DataSet row as a typed property, twenty as Long and two as Short, all
' built on one pattern. A getter takes the DataColumn from dt740_072, reads the row's current cell
' into an Object, and passes it with the column name to the base row's GetFieldlong or
' GetFieldShort to get the number. The getter then writes that Object back only if it no longer
' equals the cell. A setter reads the same cell, passes it with the new number to SetField, and
' always stores the Object back through the row indexer. Every Long column also has a read-only
' overload that passes a bolNegative flag to GetFieldlong, and the Short columns have no such
' overload.
Imports System
Imports System.Data


Partial Public Class ds740_072
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _740_072Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Reads and writes the ConiugalePFIres cell as a 64-bit Long. The parameterless getter
        ''' always passes False as GetFieldlong's flag, so the signed reading is only reached
        ''' through the overload below.
        ''' </summary>
        Public Property ConiugalePFIres() As Long
            Get
                ' The DataColumn object is fetched once and used for the read, the comparison and
                ' any write, so all three touch the same column. Indexing by the column object
                ' rather than by name also avoids a name lookup on each access.
                Dim col As DataColumn = dt740_072.ConiugalePFIresColumn
                ' Me(col) returns the Current version of the cell. On a row whose RowState is
                ' Deleted this read throws DeletedRowInaccessibleException, so no property here
                ' can be read on a deleted row.
                Dim val As Object = Me(col)
                ' The name is taken from the same column object that was just read, so the label
                ' passed to the helper always matches the cell, even if the column is renamed.
                Dim ret As Long = GetFieldlong(val, dt740_072.ConiugalePFIresColumn.ColumnName, False)
                ' A getter writes to the row only when val no longer matches the cell, so a plain
                ' read raises no ColumnChanging or ColumnChanged events and cannot throw on a
                ' read-only column. When it writes, the cell receives val as it stands
                ' after GetFieldlong returns, not ret, so the stored object and the returned
                ' number are kept separately.
                If Not Object.Equals(Me(col), val) Then Me(col) = val
                ' ret is fixed before the write-back, so the number returned is the helper's
                ' reading of val. Nothing the column does to the object when it is stored can
                ' change it.
                Return ret
            End Get
            Set(ByVal Value As Long)
                ' The setter does not store Value directly. The existing cell is read first and
                ' handed to SetField together with Value, so SetField sees the old content before
                ' anything reaches the row.
                Dim col As DataColumn = dt740_072.ConiugalePFIresColumn
                Dim val As Object = Me(col)
                SetField(val, Value, dt740_072.ConiugalePFIresColumn.ColumnName)
                ' Unlike the getter, this write is unconditional. Assigning through the DataRow
                ' indexer raises ColumnChanging and ColumnChanged even when the object is
                ' unchanged. Inside a BeginEdit block the new content stays a proposed value until
                ' EndEdit.
                Me(col) = val
            End Set
        End Property

        ''' <summary>
        ''' Because it is ReadOnly and takes a parameter, this overload is called as
        ''' ConiugalePFIres(True) or ConiugalePFIres(False). Passing False makes exactly the same
        ''' GetFieldlong call as the parameterless getter.
        ''' </summary>
        Public ReadOnly Property ConiugalePFIres(ByVal bolNegative As Boolean) As Long
            Get
                Dim col As DataColumn = dt740_072.ConiugalePFIresColumn
                Dim val As Object = Me(col)
                ' Only the flag differs from the plain getter. The same conditional write-back
                ' follows, so a plain read through this overload leaves the row alone and raises
                ' no column-change events.
                Dim ret As Long = GetFieldlong(val, dt740_072.ConiugalePFIresColumn.ColumnName, bolNegative)
                ' The cell is read again here rather than compared with the first read, so any
                ' change made to the row during the GetFieldlong call is taken into account.
                If Not Object.Equals(Me(col), val) Then Me(col) = val
                Return ret
            End Get
        End Property

        ''' <summary>
        ''' Same shape as ConiugalePFIres except for the column. Each accessor names its column
        ''' twice, once for col and once for ColumnName, so changing the column means changing both
        ''' references in every accessor of the pair.
        ''' </summary>
        Public Property ImprReddMinIres() As Long
            Get
                Dim col As DataColumn = dt740_072.ImprReddMinIresColumn
                Dim val As Object = Me(col)
                Dim ret As Long = GetFieldlong(val, dt740_072.ImprReddMinIresColumn.ColumnName, False)
                ' The shared Object.Equals returns True when both sides are Nothing and otherwise
                ' compares boxed values by type and value. A cell holding DBNull.Value and a val
                ' holding a boxed 0L compare unequal and cause a write, while two boxed 0L compare
                ' equal and skip it.
                If Not Object.Equals(Me(col), val) Then Me(col) = val
                Return ret
            End Get
            Set(ByVal Value As Long)
                Dim col As DataColumn = dt740_072.ImprReddMinIresColumn
                Dim val As Object = Me(col)
                SetField(val, Value, dt740_072.ImprReddMinIresColumn.ColumnName)
                Me(col) = val
            End Set
        End Property

        ''' <summary>
        ''' Like every bolNegative overload here, it has no setter, so all writes to ImprReddMinIres
        ''' go through the parameterless property.
        ''' </summary>
        Public ReadOnly Property ImprReddMinIres(ByVal bolNegative As Boolean) As Long
            Get
                Dim col As DataColumn = dt740_072.ImprReddMinIresColumn
                Dim val As Object = Me(col)
                Dim ret As Long = GetFieldlong(val, dt740_072.ImprReddMinIresColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(col), val) Then Me(col) = val
                Return ret
            End Get
        End Property

        Public Property ImpPerdNoCompIres() As Long
            Get
                Dim col As DataColumn = dt740_072.ImpPerdNoCompIresColumn
                Dim val As Object = Me(col)
                Dim ret As Long = GetFieldlong(val, dt740_072.ImpPerdNoCompIresColumn.ColumnName, False)
                ' When the cell already equals val, nothing is assigned and RowState stays as it
                ' was. Any write would turn an Unchanged row into Modified.
                If Not Object.Equals(Me(col), val) Then Me(col) = val
                Return ret
            End Get
            Set(ByVal Value As Long)
                Dim col As DataColumn = dt740_072.ImpPerdNoCompIresColumn
                Dim val As Object = Me(col)
                SetField(val, Value, dt740_072.ImpPerdNoCompIresColumn.ColumnName)
                ' Because this write always happens, assigning ImpPerdNoCompIres its current
                ' number still turns an Unchanged row into Modified. A DataAdapter will then send
                ' that row as an update.
                Me(col) = val
            End Set
        End Property

        ''' <summary>
        ''' The flag is passed straight through. Whatever True changes in the returned number is
        ''' decided inside GetFieldlong alone.
        ''' </summary>
        Public ReadOnly Property ImpPerdNoCompIres(ByVal bolNegative As Boolean) As Long
            Get
                Dim col As DataColumn = dt740_072.ImpPerdNoCompIresColumn
                Dim val As Object = Me(col)
                Dim ret As Long = GetFieldlong(val, dt740_072.ImpPerdNoCompIresColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(col), val) Then Me(col) = val
                Return ret
            End Get
        End Property

        Public Property PerdNoCompIlliImpr() As Long
            Get
                Dim col As DataColumn = dt740_072.PerdNoCompIlliImprColumn
                Dim val As Object = Me(col)
                Dim ret As Long = GetFieldlong(val, dt740_072.PerdNoCompIlliImprColumn.ColumnName, False)
                If Not Object.Equals(Me(col), val) Then Me(col) = val
                Return ret
            End Get
            Set(ByVal Value As Long)
                Dim col As DataColumn = dt740_072.PerdNoCompIlliImprColumn
                Dim val As Object = Me(col)
                SetField(val, Value, dt740_072.PerdNoCompIlliImprColumn.ColumnName)
                ' Integer arguments widen to Long implicitly. A Double such as 12.5 is a narrowing
                ' conversion: it compiles only with Option Strict Off and then rounds to even,
                ' giving 12 before SetField receives it.
                Me(col) = val
            End Set
        End Property

        Public ReadOnly Property PerdNoCompIlliImpr(ByVal bolNegative As Boolean) As Long
            Get
                Dim col As DataColumn = dt740_072.PerdNoCompIlliImprColumn
                Dim val As Object = Me(col)
                Dim ret As Long = GetFieldlong(val, dt740_072.PerdNoCompIlliImprColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(col), val) Then Me(col) = val
                Return ret
            End Get
        End Property

        Public Property ImpPNoCom_I_Ires() As Long
            Get
                Dim col As DataColumn = dt740_072.ImpPNoCom_I_IresColumn
                Dim val As Object = Me(col)
                ' The ColumnName passed comes from the column object, not from the property name,
                ' so the property and the column need not be spelled alike.
                Dim ret As Long = GetFieldlong(val, dt740_072.ImpPNoCom_I_IresColumn.ColumnName, False)
                If Not Object.Equals(Me(col), val) Then Me(col) = val
                Return ret
            End Get
            Set(ByVal Value As Long)
                Dim col As DataColumn = dt740_072.ImpPNoCom_I_IresColumn
                Dim val As Object = Me(col)
                SetField(val, Value, dt740_072.ImpPNoCom_I_IresColumn.ColumnName)
                Me(col) = val
            End Set
        End Property

        Public ReadOnly Property ImpPNoCom_I_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Dim col As DataColumn = dt740_072.ImpPNoCom_I_IresColumn
                Dim val As Object = Me(col)
                Dim ret As Long = GetFieldlong(val, dt740_072.ImpPNoCom_I_IresColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(col), val) Then Me(col) = val
                Return ret
            End Get
        End Property

        Public Property ReddEstero_Ires() As Long
            Get
                Dim col As DataColumn = dt740_072.ReddEstero_IresColumn
                Dim val As Object = Me(col)
                Dim ret As Long = GetFieldlong(val, dt740_072.ReddEstero_IresColumn.ColumnName, False)
                ' Because a getter can write, reading ReddEstero_Ires from a column-change handler
                ' on this row can assign to the row again when val differs, which raises the
                ' change events once more.
                If Not Object.Equals(Me(col), val) Then Me(col) = val
                Return ret
            End Get
            Set(ByVal Value As Long)
                Dim col As DataColumn = dt740_072.ReddEstero_IresColumn
                Dim val As Object = Me(col)
                SetField(val, Value, dt740_072.ReddEstero_IresColumn.ColumnName)
                Me(col) = val
            End Set
        End Property

        Public ReadOnly Property ReddEstero_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Dim col As DataColumn = dt740_072.ReddEstero_IresColumn
                Dim val As Object = Me(col)
                Dim ret As Long = GetFieldlong(val, dt740_072.ReddEstero_IresColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(col), val) Then Me(col) = val
                Return ret
            End Get
        End Property

        Public Property ReddImpatriatiIres() As Long
            Get
                Dim col As DataColumn = dt740_072.ReddImpatriatiIresColumn
                Dim val As Object = Me(col)
                ' Each call takes a fresh copy of the cell into val and nothing is cached between
                ' calls, so two successive reads each go back to the row.
                Dim ret As Long = GetFieldlong(val, dt740_072.ReddImpatriatiIresColumn.ColumnName, False)
                If Not Object.Equals(Me(col), val) Then Me(col) = val
                Return ret
            End Get
            Set(ByVal Value As Long)
                Dim col As DataColumn = dt740_072.ReddImpatriatiIresColumn
                Dim val As Object = Me(col)
                SetField(val, Value, dt740_072.ReddImpatriatiIresColumn.ColumnName)
                ' If SetField throws, this line is not reached. This setter has written nothing to
                ' the row before that call.
                Me(col) = val
            End Set
        End Property

        Public ReadOnly Property ReddImpatriatiIres(ByVal bolNegative As Boolean) As Long
            Get
                Dim col As DataColumn = dt740_072.ReddImpatriatiIresColumn
                Dim val As Object = Me(col)
                Dim ret As Long = GetFieldlong(val, dt740_072.ReddImpatriatiIresColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(col), val) Then Me(col) = val
                Return ret
            End Get
        End Property

        Public Property ReddImprPFIres() As Long
            Get
                Dim col As DataColumn = dt740_072.ReddImprPFIresColumn
                Dim val As Object = Me(col)
                Dim ret As Long = GetFieldlong(val, dt740_072.ReddImprPFIresColumn.ColumnName, False)
                If Not Object.Equals(Me(col), val) Then Me(col) = val
                Return ret
            End Get
            Set(ByVal Value As Long)
                Dim col As DataColumn = dt740_072.ReddImprPFIresColumn
                Dim val As Object = Me(col)
                SetField(val, Value, dt740_072.ReddImprPFIresColumn.ColumnName)
                ' Assigning through Me(col) applies the column's own handling, including
                ' conversion to its DataType. An object left in val that cannot be converted makes
                ' this line throw.
                Me(col) = val
            End Set
        End Property

        Public ReadOnly Property ReddImprPFIres(ByVal bolNegative As Boolean) As Long
            Get
                Dim col As DataColumn = dt740_072.ReddImprPFIresColumn
                Dim val As Object = Me(col)
                Dim ret As Long = GetFieldlong(val, dt740_072.ReddImprPFIresColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(col), val) Then Me(col) = val
                Return ret
            End Get
        End Property

        Public Property PerditeAnnoIres() As Long
            Get
                Dim col As DataColumn = dt740_072.PerditeAnnoIresColumn
                Dim val As Object = Me(col)
                Dim ret As Long = GetFieldlong(val, dt740_072.PerditeAnnoIresColumn.ColumnName, False)
                If Not Object.Equals(Me(col), val) Then Me(col) = val
                Return ret
            End Get
            Set(ByVal Value As Long)
                Dim col As DataColumn = dt740_072.PerditeAnnoIresColumn
                Dim val As Object = Me(col)
                SetField(val, Value, dt740_072.PerditeAnnoIresColumn.ColumnName)
                Me(col) = val
            End Set
        End Property

        ''' <summary>
        ''' PerditeAnnoIres(False) and the parameterless PerditeAnnoIres return the same number,
        ''' since both pass False. Only True can give a different result.
        ''' </summary>
        Public ReadOnly Property PerditeAnnoIres(ByVal bolNegative As Boolean) As Long
            Get
                Dim col As DataColumn = dt740_072.PerditeAnnoIresColumn
                Dim val As Object = Me(col)
                Dim ret As Long = GetFieldlong(val, dt740_072.PerditeAnnoIresColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(col), val) Then Me(col) = val
                Return ret
            End Get
        End Property

        Public Property PerditeComp_c2Ires() As Long
            Get
                Dim col As DataColumn = dt740_072.PerditeComp_c2IresColumn
                Dim val As Object = Me(col)
                Dim ret As Long = GetFieldlong(val, dt740_072.PerditeComp_c2IresColumn.ColumnName, False)
                ' The comparison and possible write run whenever the property is evaluated, so
                ' even inspecting PerditeComp_c2Ires in a debugger watch can change the row.
                If Not Object.Equals(Me(col), val) Then Me(col) = val
                Return ret
            End Get
            Set(ByVal Value As Long)
                Dim col As DataColumn = dt740_072.PerditeComp_c2IresColumn
                Dim val As Object = Me(col)
                SetField(val, Value, dt740_072.PerditeComp_c2IresColumn.ColumnName)
                Me(col) = val
            End Set
        End Property

        Public ReadOnly Property PerditeComp_c2Ires(ByVal bolNegative As Boolean) As Long
            Get
                Dim col As DataColumn = dt740_072.PerditeComp_c2IresColumn
                Dim val As Object = Me(col)
                Dim ret As Long = GetFieldlong(val, dt740_072.PerditeComp_c2IresColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(col), val) Then Me(col) = val
                Return ret
            End Get
        End Property

        Public Property PerditeComp_c3Ires() As Long
            Get
                Dim col As DataColumn = dt740_072.PerditeComp_c3IresColumn
                Dim val As Object = Me(col)
                Dim ret As Long = GetFieldlong(val, dt740_072.PerditeComp_c3IresColumn.ColumnName, False)
                If Not Object.Equals(Me(col), val) Then Me(col) = val
                Return ret
            End Get
            Set(ByVal Value As Long)
                ' The cell is read before SetField, so on a Deleted row this setter throws at this
                ' read and SetField never runs.
                Dim col As DataColumn = dt740_072.PerditeComp_c3IresColumn
                Dim val As Object = Me(col)
                SetField(val, Value, dt740_072.PerditeComp_c3IresColumn.ColumnName)
                Me(col) = val
            End Set
        End Property

        Public ReadOnly Property PerditeComp_c3Ires(ByVal bolNegative As Boolean) As Long
            Get
                Dim col As DataColumn = dt740_072.PerditeComp_c3IresColumn
                Dim val As Object = Me(col)
                Dim ret As Long = GetFieldlong(val, dt740_072.PerditeComp_c3IresColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(col), val) Then Me(col) = val
                Return ret
            End Get
        End Property

        Public Property PerditeComp_c4Ires() As Long
            Get
                Dim col As DataColumn = dt740_072.PerditeComp_c4IresColumn
                Dim val As Object = Me(col)
                Dim ret As Long = GetFieldlong(val, dt740_072.PerditeComp_c4IresColumn.ColumnName, False)
                If Not Object.Equals(Me(col), val) Then Me(col) = val
                Return ret
            End Get
            Set(ByVal Value As Long)
                Dim col As DataColumn = dt740_072.PerditeComp_c4IresColumn
                Dim val As Object = Me(col)
                SetField(val, Value, dt740_072.PerditeComp_c4IresColumn.ColumnName)
                Me(col) = val
            End Set
        End Property

        Public ReadOnly Property PerditeComp_c4Ires(ByVal bolNegative As Boolean) As Long
            Get
                Dim col As DataColumn = dt740_072.PerditeComp_c4IresColumn
                Dim val As Object = Me(col)
                Dim ret As Long = GetFieldlong(val, dt740_072.PerditeComp_c4IresColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(col), val) Then Me(col) = val
                Return ret
            End Get
        End Property

        Public Property Reddito_ENC_PFIres() As Long
            Get
                Dim col As DataColumn = dt740_072.Reddito_ENC_PFIresColumn
                Dim val As Object = Me(col)
                Dim ret As Long = GetFieldlong(val, dt740_072.Reddito_ENC_PFIresColumn.ColumnName, False)
                ' Since reading any of these properties may write to the row, even concurrent
                ' reads of the same row from several threads are not pure reads and need to be
                ' serialized by the caller.
                If Not Object.Equals(Me(col), val) Then Me(col) = val
                Return ret
            End Get
            Set(ByVal Value As Long)
                Dim col As DataColumn = dt740_072.Reddito_ENC_PFIresColumn
                Dim val As Object = Me(col)
                SetField(val, Value, dt740_072.Reddito_ENC_PFIresColumn.ColumnName)
                Me(col) = val
            End Set
        End Property

        Public ReadOnly Property Reddito_ENC_PFIres(ByVal bolNegative As Boolean) As Long
            Get
                Dim col As DataColumn = dt740_072.Reddito_ENC_PFIresColumn
                Dim val As Object = Me(col)
                Dim ret As Long = GetFieldlong(val, dt740_072.Reddito_ENC_PFIresColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(col), val) Then Me(col) = val
                Return ret
            End Get
        End Property

        Public Property PlusvRat_c1() As Long
            Get
                Dim col As DataColumn = dt740_072.PlusvRat_c1Column
                Dim val As Object = Me(col)
                Dim ret As Long = GetFieldlong(val, dt740_072.PlusvRat_c1Column.ColumnName, False)
                ' If the helper leaves val unchanged, which is the common case, this line only
                ' compares and the row is untouched.
                If Not Object.Equals(Me(col), val) Then Me(col) = val
                Return ret
            End Get
            Set(ByVal Value As Long)
                Dim col As DataColumn = dt740_072.PlusvRat_c1Column
                Dim val As Object = Me(col)
                SetField(val, Value, dt740_072.PlusvRat_c1Column.ColumnName)
                Me(col) = val
            End Set
        End Property

        Public ReadOnly Property PlusvRat_c1(ByVal bolNegative As Boolean) As Long
            Get
                Dim col As DataColumn = dt740_072.PlusvRat_c1Column
                Dim val As Object = Me(col)
                Dim ret As Long = GetFieldlong(val, dt740_072.PlusvRat_c1Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(col), val) Then Me(col) = val
                Return ret
            End Get
        End Property

        Public Property PlusvRat_c2() As Long
            Get
                Dim col As DataColumn = dt740_072.PlusvRat_c2Column
                Dim val As Object = Me(col)
                Dim ret As Long = GetFieldlong(val, dt740_072.PlusvRat_c2Column.ColumnName, False)
                ' Object.Equals also treats a boxed Integer 5 and a boxed Long 5 as unequal. So a
                ' change of boxed type in val alone is enough to cause a write, even if the number
                ' is the same.
                If Not Object.Equals(Me(col), val) Then Me(col) = val
                Return ret
            End Get
            Set(ByVal Value As Long)
                Dim col As DataColumn = dt740_072.PlusvRat_c2Column
                Dim val As Object = Me(col)
                SetField(val, Value, dt740_072.PlusvRat_c2Column.ColumnName)
                Me(col) = val
            End Set
        End Property

        Public ReadOnly Property PlusvRat_c2(ByVal bolNegative As Boolean) As Long
            Get
                Dim col As DataColumn = dt740_072.PlusvRat_c2Column
                Dim val As Object = Me(col)
                Dim ret As Long = GetFieldlong(val, dt740_072.PlusvRat_c2Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(col), val) Then Me(col) = val
                Return ret
            End Get
        End Property

        Public Property QuotaPlusv_c1() As Long
            Get
                Dim col As DataColumn = dt740_072.QuotaPlusv_c1Column
                Dim val As Object = Me(col)
                Dim ret As Long = GetFieldlong(val, dt740_072.QuotaPlusv_c1Column.ColumnName, False)
                If Not Object.Equals(Me(col), val) Then Me(col) = val
                Return ret
            End Get
            Set(ByVal Value As Long)
                Dim col As DataColumn = dt740_072.QuotaPlusv_c1Column
                ' Same read-then-SetField order as every setter here. The old cell value is always
                ' available to SetField, including DBNull.Value on a cell never set.
                Dim val As Object = Me(col)
                SetField(val, Value, dt740_072.QuotaPlusv_c1Column.ColumnName)
                Me(col) = val
            End Set
        End Property

        Public ReadOnly Property QuotaPlusv_c1(ByVal bolNegative As Boolean) As Long
            Get
                Dim col As DataColumn = dt740_072.QuotaPlusv_c1Column
                Dim val As Object = Me(col)
                Dim ret As Long = GetFieldlong(val, dt740_072.QuotaPlusv_c1Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(col), val) Then Me(col) = val
                Return ret
            End Get
        End Property

        Public Property QuotaPlusv_c2() As Long
            Get
                Dim col As DataColumn = dt740_072.QuotaPlusv_c2Column
                Dim val As Object = Me(col)
                Dim ret As Long = GetFieldlong(val, dt740_072.QuotaPlusv_c2Column.ColumnName, False)
                ' When a getter does write, DataSet.HasChanges returns True and GetChanges
                ' includes this row, even though the caller only read a property.
                If Not Object.Equals(Me(col), val) Then Me(col) = val
                Return ret
            End Get
            Set(ByVal Value As Long)
                Dim col As DataColumn = dt740_072.QuotaPlusv_c2Column
                Dim val As Object = Me(col)
                SetField(val, Value, dt740_072.QuotaPlusv_c2Column.ColumnName)
                Me(col) = val
            End Set
        End Property

        Public ReadOnly Property QuotaPlusv_c2(ByVal bolNegative As Boolean) As Long
            Get
                Dim col As DataColumn = dt740_072.QuotaPlusv_c2Column
                Dim val As Object = Me(col)
                Dim ret As Long = GetFieldlong(val, dt740_072.QuotaPlusv_c2Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(col), val) Then Me(col) = val
                Return ret
            End Get
        End Property

        ''' <summary>
        ''' Stored as a 16-bit Short, so only -32,768 to 32,767 can be assigned. Passing an Integer
        ''' such as 40000 compiles only with Option Strict Off and then throws OverflowException
        ''' before the setter body runs.
        ''' </summary>
        Public Property NumModUtiliEst() As Short
            Get
                Dim col As DataColumn = dt740_072.NumModUtiliEstColumn
                Dim val As Object = Me(col)
                ' As with the Long getters, the cell is rewritten with val, not with ret, and
                ' only when val differs from it.
                Dim ret As Short = GetFieldShort(val, dt740_072.NumModUtiliEstColumn.ColumnName)
                If Not Object.Equals(Me(col), val) Then Me(col) = val
                Return ret
            End Get
            Set(ByVal Value As Short)
                Dim col As DataColumn = dt740_072.NumModUtiliEstColumn
                Dim val As Object = Me(col)
                ' Value is a Short here, so SetField is called with a Short rather than a Long. A
                ' column whose DataType is wider accepts the object through the indexer's
                ' conversion on the next line.
                SetField(val, Value, dt740_072.NumModUtiliEstColumn.ColumnName)
                Me(col) = val
            End Set
        End Property

        ''' <summary>
        ''' Totals such as TotUtiliDistribuiti are plain stored cells. Nothing in these accessors
        ''' derives them from other columns, so a caller must set them after changing the figures
        ''' they total.
        ''' </summary>
        Public Property TotUtiliDistribuiti() As Long
            Get
                Dim col As DataColumn = dt740_072.TotUtiliDistribuitiColumn
                Dim val As Object = Me(col)
                Dim ret As Long = GetFieldlong(val, dt740_072.TotUtiliDistribuitiColumn.ColumnName, False)
                If Not Object.Equals(Me(col), val) Then Me(col) = val
                Return ret
            End Get
            Set(ByVal Value As Long)
                Dim col As DataColumn = dt740_072.TotUtiliDistribuitiColumn
                Dim val As Object = Me(col)
                SetField(val, Value, dt740_072.TotUtiliDistribuitiColumn.ColumnName)
                Me(col) = val
            End Set
        End Property

        Public ReadOnly Property TotUtiliDistribuiti(ByVal bolNegative As Boolean) As Long
            Get
                Dim col As DataColumn = dt740_072.TotUtiliDistribuitiColumn
                Dim val As Object = Me(col)
                Dim ret As Long = GetFieldlong(val, dt740_072.TotUtiliDistribuitiColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(col), val) Then Me(col) = val
                Return ret
            End Get
        End Property

        Public Property TotCredRedditi() As Long
            Get
                Dim col As DataColumn = dt740_072.TotCredRedditiColumn
                Dim val As Object = Me(col)
                ' The getters for the total columns follow the same read, convert and conditional
                ' write-back steps as the individual columns, with False as the flag.
                Dim ret As Long = GetFieldlong(val, dt740_072.TotCredRedditiColumn.ColumnName, False)
                If Not Object.Equals(Me(col), val) Then Me(col) = val
                Return ret
            End Get
            Set(ByVal Value As Long)
                Dim col As DataColumn = dt740_072.TotCredRedditiColumn
                Dim val As Object = Me(col)
                SetField(val, Value, dt740_072.TotCredRedditiColumn.ColumnName)
                Me(col) = val
            End Set
        End Property

        Public ReadOnly Property TotCredRedditi(ByVal bolNegative As Boolean) As Long
            Get
                Dim col As DataColumn = dt740_072.TotCredRedditiColumn
                Dim val As Object = Me(col)
                Dim ret As Long = GetFieldlong(val, dt740_072.TotCredRedditiColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(col), val) Then Me(col) = val
                Return ret
            End Get
        End Property

        Public Property TotCredUtiliDist() As Long
            Get
                Dim col As DataColumn = dt740_072.TotCredUtiliDistColumn
                Dim val As Object = Me(col)
                ' A cell holding DBNull.Value still yields a Long here. How that case is turned
                ' into a number is left to GetFieldlong.
                Dim ret As Long = GetFieldlong(val, dt740_072.TotCredUtiliDistColumn.ColumnName, False)
                If Not Object.Equals(Me(col), val) Then Me(col) = val
                Return ret
            End Get
            Set(ByVal Value As Long)
                Dim col As DataColumn = dt740_072.TotCredUtiliDistColumn
                Dim val As Object = Me(col)
                SetField(val, Value, dt740_072.TotCredUtiliDistColumn.ColumnName)
                Me(col) = val
            End Set
        End Property

        Public ReadOnly Property TotCredUtiliDist(ByVal bolNegative As Boolean) As Long
            Get
                Dim col As DataColumn = dt740_072.TotCredUtiliDistColumn
                Dim val As Object = Me(col)
                Dim ret As Long = GetFieldlong(val, dt740_072.TotCredUtiliDistColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(col), val) Then Me(col) = val
                Return ret
            End Get
        End Property

        ''' <summary>
        ''' Same shape as NumModUtiliEst: Short storage, no signed read form, and the getter writes
        ''' the cell back only when the value changed.
        ''' </summary>
        Public Property NumModAccCeduto() As Short
            Get
                Dim col As DataColumn = dt740_072.NumModAccCedutoColumn
                Dim val As Object = Me(col)
                ' Like NumModUtiliEst, this getter is read with GetFieldShort, so any conversion
                ' of the cell to Short happens in that helper before the comparison below.
                Dim ret As Short = GetFieldShort(val, dt740_072.NumModAccCedutoColumn.ColumnName)
                If Not Object.Equals(Me(col), val) Then Me(col) = val
                Return ret
            End Get
            Set(ByVal Value As Short)
                Dim col As DataColumn = dt740_072.NumModAccCedutoColumn
                Dim val As Object = Me(col)
                SetField(val, Value, dt740_072.NumModAccCedutoColumn.ColumnName)
                ' As with every setter here, this assignment runs even when the number is
                ' unchanged, so setting NumModAccCeduto to its current value still raises the
                ' change events and marks the row Modified.
                Me(col) = val
            End Set
        End Property

    End Class

End Class
