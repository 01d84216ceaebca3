' Exposes typed Long and String accessors over the columns of one row type in this data set, each
' accessor reaching its cell through the column objects held by dt740_093. Every getter follows
' one path: read the cell into a local Object, hand it with the column name to GetFieldlong or
' GetFieldString from the base row class, write the local back into the same cell, then return the
' converted value. Setters read the cell the same way, pass the old and new values to SetField,
' and write the local back. Most Long columns come as a pair: a read-write property that fixes
' bolNegative to False, and a read-only overload that lets the caller choose it. U101c15 alone is
' a String, with a fixed list of accepted values.
Partial Public Class ds740_093
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _740_093Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Read-only overload for U100c7. The caller's bolNegative goes straight to GetFieldlong,
        ''' so how the flag alters the result is decided there and nowhere in this class. Being
        ''' ReadOnly, it can't be the target of an assignment such as U100c7(True) = 5, which fails
        ''' to compile.
        ''' </summary>
        Public ReadOnly Property U100c7(ByVal bolNegative As Boolean) As Long
            Get
                ' The cell is fetched as a plain Object through the column object rather than a
                ' column-name string. Whatever the row holds, including DBNull, reaches the helper
                ' with no cast in this class that could throw.
                Dim varValore As Object = Me(Me.dt740_093.U100c7Column)
                ' Only the raw value, the column name and the flag are passed. Turning the Object
                ' into a Long, and deciding what a DBNull cell yields, is left to GetFieldlong.
                Dim lngValore As Long = Me.GetFieldlong(objValore:=varValore, strNomeCampo:=Me.dt740_093.U100c7Column.ColumnName, bolNegative:=bolNegative)
                ' The local goes back into the same column after the helper call. If the helper
                ' changed what varValore refers to, that change is what lands in the row; if it
                ' didn't, the value just read is stored again. Either way, reading this property
                ' performs an assignment to the row, which matters to anything that reacts to row
                ' assignments.
                Me(Me.dt740_093.U100c7Column) = varValore
                ' The converted Long is returned, not varValore. The cell's content after the
                ' write-back and the number the caller sees are separate outcomes of the helper
                ' call.
                Return lngValore
            End Get
        End Property

        ''' <summary>
        ''' Parameterless U100c8 reads the same cell as U100c8(bolNegative) and is exactly that
        ''' overload called with False. Its setter is the writable side of this column.
        ''' </summary>
        Public Property U100c8 As Long
            Get
                Dim varValore As Object = Me(Me.dt740_093.U100c8Column)
                ' bolNegative is fixed to False here, so callers wanting the other handling must
                ' use the overload that takes the flag.
                Dim lngValore As Long = Me.GetFieldlong(objValore:=varValore, strNomeCampo:=Me.dt740_093.U100c8Column.ColumnName, bolNegative:=False)
                Me(Me.dt740_093.U100c8Column) = varValore
                Return lngValore
            End Get
            Set(ByVal Valore As Long)
                ' The current cell is read before SetField runs, so the helper receives both the
                ' stored value and Valore. Moving the write-back before the call would store
                ' varValore as it was before SetField ran.
                Dim varValore As Object = Me(Me.dt740_093.U100c8Column)
                ' Valore is a Long, so a caller assigning Nothing passes 0. No range or sign check
                ' happens in this class before SetField, and any Long, negative or not, is
                ' forwarded.
                Me.SetField(Of Long)(objValore:=varValore, varValoreNew:=Valore, strNomeCampo:=Me.dt740_093.U100c8Column.ColumnName)
                Me(Me.dt740_093.U100c8Column) = varValore
            End Set
        End Property

        ''' <summary>
        ''' Same column as the read-write U100c8; only the flag differs, so U100c8 and U100c8(False)
        ''' run identical code paths.
        ''' </summary>
        Public ReadOnly Property U100c8(ByVal bolNegative As Boolean) As Long
            Get
                Dim varValore As Object = Me(Me.dt740_093.U100c8Column)
                Dim lngValore As Long = Me.GetFieldlong(objValore:=varValore, strNomeCampo:=Me.dt740_093.U100c8Column.ColumnName, bolNegative:=bolNegative)
                Me(Me.dt740_093.U100c8Column) = varValore
                Return lngValore
            End Get
        End Property

        ''' <summary>
        ''' Named arguments make the argument order irrelevant in these helper calls. A change to
        ''' the order of the parameters of GetFieldlong or SetField in the base class would not
        ''' break them, while renaming those parameters would.
        ''' </summary>
        Public Property U101c1 As Long
            Get
                Dim varValore As Object = Me(Me.dt740_093.U101c1Column)
                Dim lngValore As Long = Me.GetFieldlong(objValore:=varValore, strNomeCampo:=Me.dt740_093.U101c1Column.ColumnName, bolNegative:=False)
                ' Each getter touches the row twice, once to read and once to write the same
                ' column. Code that reads many of these properties in a loop pays for both
                ' accesses every time.
                Me(Me.dt740_093.U101c1Column) = varValore
                Return lngValore
            End Get
            Set(ByVal Valore As Long)
                Dim varValore As Object = Me(Me.dt740_093.U101c1Column)
                ' SetField is called with an explicit Of Long, so the type used inside the helper
                ' is fixed by the property's type rather than inferred from the boxed Object in
                ' varValore.
                Me.SetField(Of Long)(objValore:=varValore, varValoreNew:=Valore, strNomeCampo:=Me.dt740_093.U101c1Column.ColumnName)
                Me(Me.dt740_093.U101c1Column) = varValore
            End Set
        End Property

        ''' <summary>
        ''' Overload resolution picks this member only when an argument is supplied. U101c1 alone
        ''' binds to the read-write property, while U101c1(True) binds here.
        ''' </summary>
        Public ReadOnly Property U101c1(ByVal bolNegative As Boolean) As Long
            Get
                Dim varValore As Object = Me(Me.dt740_093.U101c1Column)
                Dim lngValore As Long = Me.GetFieldlong(objValore:=varValore, strNomeCampo:=Me.dt740_093.U101c1Column.ColumnName, bolNegative:=bolNegative)
                Me(Me.dt740_093.U101c1Column) = varValore
                Return lngValore
            End Get
        End Property

        ''' <summary>
        ''' U101c1A has its own column object and cell. Nothing in this class links its value to
        ''' U101c1 or to U101c1B.
        ''' </summary>
        Public Property U101c1A As Long
            Get
                Dim varValore As Object = Me(Me.dt740_093.U101c1AColumn)
                ' The name handed to the helper comes from ColumnName at call time, so it follows
                ' the table's schema rather than the property's name.
                Dim lngValore As Long = Me.GetFieldlong(objValore:=varValore, strNomeCampo:=Me.dt740_093.U101c1AColumn.ColumnName, bolNegative:=False)
                Me(Me.dt740_093.U101c1AColumn) = varValore
                Return lngValore
            End Get
            Set(ByVal Valore As Long)
                Dim varValore As Object = Me(Me.dt740_093.U101c1AColumn)
                ' SetField gets no flag, in this setter as in every Long setter here, so the
                ' bolNegative distinction exists only on the reading side.
                Me.SetField(Of Long)(objValore:=varValore, varValoreNew:=Valore, strNomeCampo:=Me.dt740_093.U101c1AColumn.ColumnName)
                Me(Me.dt740_093.U101c1AColumn) = varValore
            End Set
        End Property

        Public ReadOnly Property U101c1A(ByVal bolNegative As Boolean) As Long
            Get
                Dim varValore As Object = Me(Me.dt740_093.U101c1AColumn)
                ' The caller's flag is the only difference from the read-write getter, which
                ' hard-codes False. For the same stored content, the two results can differ only
                ' through what GetFieldlong does with that flag.
                Dim lngValore As Long = Me.GetFieldlong(objValore:=varValore, strNomeCampo:=Me.dt740_093.U101c1AColumn.ColumnName, bolNegative:=bolNegative)
                Me(Me.dt740_093.U101c1AColumn) = varValore
                Return lngValore
            End Get
        End Property

        Public Property U101c1B As Long
            Get
                Dim varValore As Object = Me(Me.dt740_093.U101c1BColumn)
                Dim lngValore As Long = Me.GetFieldlong(objValore:=varValore, strNomeCampo:=Me.dt740_093.U101c1BColumn.ColumnName, bolNegative:=False)
                Me(Me.dt740_093.U101c1BColumn) = varValore
                Return lngValore
            End Get
            Set(ByVal Valore As Long)
                Dim varValore As Object = Me(Me.dt740_093.U101c1BColumn)
                Me.SetField(Of Long)(objValore:=varValore, varValoreNew:=Valore, strNomeCampo:=Me.dt740_093.U101c1BColumn.ColumnName)
                ' The write-back runs even when SetField leaves varValore unchanged. Any
                ' assignment to the property that completes without an exception therefore ends
                ' with a write to its cell.
                Me(Me.dt740_093.U101c1BColumn) = varValore
            End Set
        End Property

        Public ReadOnly Property U101c1B(ByVal bolNegative As Boolean) As Long
            Get
                Dim varValore As Object = Me(Me.dt740_093.U101c1BColumn)
                Dim lngValore As Long = Me.GetFieldlong(objValore:=varValore, strNomeCampo:=Me.dt740_093.U101c1BColumn.ColumnName, bolNegative:=bolNegative)
                Me(Me.dt740_093.U101c1BColumn) = varValore
                Return lngValore
            End Get
        End Property

        Public Property U101c2 As Long
            Get
                ' The getter works on a snapshot taken here. If the cell is changed elsewhere
                ' between this read and the write-back that follows, that change is overwritten by
                ' the snapshot, or by whatever the helper left in it.
                Dim varValore As Object = Me(Me.dt740_093.U101c2Column)
                Dim lngValore As Long = Me.GetFieldlong(objValore:=varValore, strNomeCampo:=Me.dt740_093.U101c2Column.ColumnName, bolNegative:=False)
                Me(Me.dt740_093.U101c2Column) = varValore
                Return lngValore
            End Get
            Set(ByVal Valore As Long)
                Dim varValore As Object = Me(Me.dt740_093.U101c2Column)
                Me.SetField(Of Long)(objValore:=varValore, varValoreNew:=Valore, strNomeCampo:=Me.dt740_093.U101c2Column.ColumnName)
                Me(Me.dt740_093.U101c2Column) = varValore
            End Set
        End Property

        Public ReadOnly Property U101c2(ByVal bolNegative As Boolean) As Long
            Get
                Dim varValore As Object = Me(Me.dt740_093.U101c2Column)
                Dim lngValore As Long = Me.GetFieldlong(objValore:=varValore, strNomeCampo:=Me.dt740_093.U101c2Column.ColumnName, bolNegative:=bolNegative)
                Me(Me.dt740_093.U101c2Column) = varValore
                Return lngValore
            End Get
        End Property

        Public Property U101c2A As Long
            Get
                Dim varValore As Object = Me(Me.dt740_093.U101c2AColumn)
                Dim lngValore As Long = Me.GetFieldlong(objValore:=varValore, strNomeCampo:=Me.dt740_093.U101c2AColumn.ColumnName, bolNegative:=False)
                Me(Me.dt740_093.U101c2AColumn) = varValore
                Return lngValore
            End Get
            Set(ByVal Valore As Long)
                Dim varValore As Object = Me(Me.dt740_093.U101c2AColumn)
                Me.SetField(Of Long)(objValore:=varValore, varValoreNew:=Valore, strNomeCampo:=Me.dt740_093.U101c2AColumn.ColumnName)
                Me(Me.dt740_093.U101c2AColumn) = varValore
            End Set
        End Property

        ''' <summary>
        ''' Reading U101c2A with a flag never writes anything but the cell's own post-helper value
        ''' back. No other column is touched by this overload.
        ''' </summary>
        Public ReadOnly Property U101c2A(ByVal bolNegative As Boolean) As Long
            Get
                Dim varValore As Object = Me(Me.dt740_093.U101c2AColumn)
                Dim lngValore As Long = Me.GetFieldlong(objValore:=varValore, strNomeCampo:=Me.dt740_093.U101c2AColumn.ColumnName, bolNegative:=bolNegative)
                Me(Me.dt740_093.U101c2AColumn) = varValore
                Return lngValore
            End Get
        End Property

        Public Property U101c3 As Long
            Get
                Dim varValore As Object = Me(Me.dt740_093.U101c3Column)
                Dim lngValore As Long = Me.GetFieldlong(objValore:=varValore, strNomeCampo:=Me.dt740_093.U101c3Column.ColumnName, bolNegative:=False)
                Me(Me.dt740_093.U101c3Column) = varValore
                Return lngValore
            End Get
            Set(ByVal Valore As Long)
                Dim varValore As Object = Me(Me.dt740_093.U101c3Column)
                ' As in the other Long setters, the stored content changes only through the
                ' write-back that follows. SetField on its own receives just a local copy of the
                ' reference read from the row.
                Me.SetField(Of Long)(objValore:=varValore, varValoreNew:=Valore, strNomeCampo:=Me.dt740_093.U101c3Column.ColumnName)
                Me(Me.dt740_093.U101c3Column) = varValore
            End Set
        End Property

        Public ReadOnly Property U101c3(ByVal bolNegative As Boolean) As Long
            Get
                Dim varValore As Object = Me(Me.dt740_093.U101c3Column)
                Dim lngValore As Long = Me.GetFieldlong(objValore:=varValore, strNomeCampo:=Me.dt740_093.U101c3Column.ColumnName, bolNegative:=bolNegative)
                Me(Me.dt740_093.U101c3Column) = varValore
                Return lngValore
            End Get
        End Property

        ''' <summary>
        ''' Long gives this column the full 64-bit signed range at the property level. Any narrower
        ''' limit would have to come from the helpers.
        ''' </summary>
        Public Property U101c4 As Long
            Get
                Dim varValore As Object = Me(Me.dt740_093.U101c4Column)
                Dim lngValore As Long = Me.GetFieldlong(objValore:=varValore, strNomeCampo:=Me.dt740_093.U101c4Column.ColumnName, bolNegative:=False)
                Me(Me.dt740_093.U101c4Column) = varValore
                Return lngValore
            End Get
            Set(ByVal Valore As Long)
                Dim varValore As Object = Me(Me.dt740_093.U101c4Column)
                Me.SetField(Of Long)(objValore:=varValore, varValoreNew:=Valore, strNomeCampo:=Me.dt740_093.U101c4Column.ColumnName)
                Me(Me.dt740_093.U101c4Column) = varValore
            End Set
        End Property

        Public ReadOnly Property U101c4(ByVal bolNegative As Boolean) As Long
            Get
                Dim varValore As Object = Me(Me.dt740_093.U101c4Column)
                Dim lngValore As Long = Me.GetFieldlong(objValore:=varValore, strNomeCampo:=Me.dt740_093.U101c4Column.ColumnName, bolNegative:=bolNegative)
                Me(Me.dt740_093.U101c4Column) = varValore
                Return lngValore
            End Get
        End Property

        Public Property U101c5 As Long
            Get
                ' The column object is looked up through dt740_093 on every access rather than
                ' cached in the property, so each call uses whatever column object the table
                ' currently exposes.
                Dim varValore As Object = Me(Me.dt740_093.U101c5Column)
                Dim lngValore As Long = Me.GetFieldlong(objValore:=varValore, strNomeCampo:=Me.dt740_093.U101c5Column.ColumnName, bolNegative:=False)
                Me(Me.dt740_093.U101c5Column) = varValore
                Return lngValore
            End Get
            Set(ByVal Valore As Long)
                Dim varValore As Object = Me(Me.dt740_093.U101c5Column)
                Me.SetField(Of Long)(objValore:=varValore, varValoreNew:=Valore, strNomeCampo:=Me.dt740_093.U101c5Column.ColumnName)
                Me(Me.dt740_093.U101c5Column) = varValore
            End Set
        End Property

        Public ReadOnly Property U101c5(ByVal bolNegative As Boolean) As Long
            Get
                Dim varValore As Object = Me(Me.dt740_093.U101c5Column)
                Dim lngValore As Long = Me.GetFieldlong(objValore:=varValore, strNomeCampo:=Me.dt740_093.U101c5Column.ColumnName, bolNegative:=bolNegative)
                Me(Me.dt740_093.U101c5Column) = varValore
                Return lngValore
            End Get
        End Property

        Public Property U101c6 As Long
            Get
                Dim varValore As Object = Me(Me.dt740_093.U101c6Column)
                Dim lngValore As Long = Me.GetFieldlong(objValore:=varValore, strNomeCampo:=Me.dt740_093.U101c6Column.ColumnName, bolNegative:=False)
                ' If GetFieldlong throws, this write-back is skipped and the cell keeps the value
                ' it had before the read.
                Me(Me.dt740_093.U101c6Column) = varValore
                Return lngValore
            End Get
            Set(ByVal Valore As Long)
                Dim varValore As Object = Me(Me.dt740_093.U101c6Column)
                Me.SetField(Of Long)(objValore:=varValore, varValoreNew:=Valore, strNomeCampo:=Me.dt740_093.U101c6Column.ColumnName)
                Me(Me.dt740_093.U101c6Column) = varValore
            End Set
        End Property

        Public ReadOnly Property U101c6(ByVal bolNegative As Boolean) As Long
            Get
                Dim varValore As Object = Me(Me.dt740_093.U101c6Column)
                Dim lngValore As Long = Me.GetFieldlong(objValore:=varValore, strNomeCampo:=Me.dt740_093.U101c6Column.ColumnName, bolNegative:=bolNegative)
                Me(Me.dt740_093.U101c6Column) = varValore
                Return lngValore
            End Get
        End Property

        Public Property U101c7 As Long
            Get
                Dim varValore As Object = Me(Me.dt740_093.U101c7Column)
                Dim lngValore As Long = Me.GetFieldlong(objValore:=varValore, strNomeCampo:=Me.dt740_093.U101c7Column.ColumnName, bolNegative:=False)
                Me(Me.dt740_093.U101c7Column) = varValore
                Return lngValore
            End Get
            Set(ByVal Valore As Long)
                Dim varValore As Object = Me(Me.dt740_093.U101c7Column)
                ' If SetField throws, the row is left as it was, since the only write to the cell
                ' comes after the call.
                Me.SetField(Of Long)(objValore:=varValore, varValoreNew:=Valore, strNomeCampo:=Me.dt740_093.U101c7Column.ColumnName)
                Me(Me.dt740_093.U101c7Column) = varValore
            End Set
        End Property

        Public ReadOnly Property U101c7(ByVal bolNegative As Boolean) As Long
            Get
                Dim varValore As Object = Me(Me.dt740_093.U101c7Column)
                Dim lngValore As Long = Me.GetFieldlong(objValore:=varValore, strNomeCampo:=Me.dt740_093.U101c7Column.ColumnName, bolNegative:=bolNegative)
                Me(Me.dt740_093.U101c7Column) = varValore
                Return lngValore
            End Get
        End Property

        ''' <summary>
        ''' U101c8, U101c8A and U101c8B each have their own accessors. A change to the access
        ''' pattern must be repeated in every one of them, as this class has no shared routine
        ''' beyond the base helpers.
        ''' </summary>
        Public Property U101c8 As Long
            Get
                Dim varValore As Object = Me(Me.dt740_093.U101c8Column)
                Dim lngValore As Long = Me.GetFieldlong(objValore:=varValore, strNomeCampo:=Me.dt740_093.U101c8Column.ColumnName, bolNegative:=False)
                Me(Me.dt740_093.U101c8Column) = varValore
                Return lngValore
            End Get
            Set(ByVal Valore As Long)
                Dim varValore As Object = Me(Me.dt740_093.U101c8Column)
                Me.SetField(Of Long)(objValore:=varValore, varValoreNew:=Valore, strNomeCampo:=Me.dt740_093.U101c8Column.ColumnName)
                Me(Me.dt740_093.U101c8Column) = varValore
            End Set
        End Property

        Public ReadOnly Property U101c8(ByVal bolNegative As Boolean) As Long
            Get
                Dim varValore As Object = Me(Me.dt740_093.U101c8Column)
                Dim lngValore As Long = Me.GetFieldlong(objValore:=varValore, strNomeCampo:=Me.dt740_093.U101c8Column.ColumnName, bolNegative:=bolNegative)
                Me(Me.dt740_093.U101c8Column) = varValore
                Return lngValore
            End Get
        End Property

        Public Property U101c8A As Long
            Get
                Dim varValore As Object = Me(Me.dt740_093.U101c8AColumn)
                Dim lngValore As Long = Me.GetFieldlong(objValore:=varValore, strNomeCampo:=Me.dt740_093.U101c8AColumn.ColumnName, bolNegative:=False)
                Me(Me.dt740_093.U101c8AColumn) = varValore
                Return lngValore
            End Get
            Set(ByVal Valore As Long)
                Dim varValore As Object = Me(Me.dt740_093.U101c8AColumn)
                Me.SetField(Of Long)(objValore:=varValore, varValoreNew:=Valore, strNomeCampo:=Me.dt740_093.U101c8AColumn.ColumnName)
                Me(Me.dt740_093.U101c8AColumn) = varValore
            End Set
        End Property

        Public ReadOnly Property U101c8A(ByVal bolNegative As Boolean) As Long
            Get
                Dim varValore As Object = Me(Me.dt740_093.U101c8AColumn)
                Dim lngValore As Long = Me.GetFieldlong(objValore:=varValore, strNomeCampo:=Me.dt740_093.U101c8AColumn.ColumnName, bolNegative:=bolNegative)
                Me(Me.dt740_093.U101c8AColumn) = varValore
                Return lngValore
            End Get
        End Property

        Public Property U101c8B As Long
            Get
                Dim varValore As Object = Me(Me.dt740_093.U101c8BColumn)
                Dim lngValore As Long = Me.GetFieldlong(objValore:=varValore, strNomeCampo:=Me.dt740_093.U101c8BColumn.ColumnName, bolNegative:=False)
                Me(Me.dt740_093.U101c8BColumn) = varValore
                Return lngValore
            End Get
            Set(ByVal Valore As Long)
                Dim varValore As Object = Me(Me.dt740_093.U101c8BColumn)
                Me.SetField(Of Long)(objValore:=varValore, varValoreNew:=Valore, strNomeCampo:=Me.dt740_093.U101c8BColumn.ColumnName)
                Me(Me.dt740_093.U101c8BColumn) = varValore
            End Set
        End Property

        Public ReadOnly Property U101c8B(ByVal bolNegative As Boolean) As Long
            Get
                Dim varValore As Object = Me(Me.dt740_093.U101c8BColumn)
                Dim lngValore As Long = Me.GetFieldlong(objValore:=varValore, strNomeCampo:=Me.dt740_093.U101c8BColumn.ColumnName, bolNegative:=bolNegative)
                Me(Me.dt740_093.U101c8BColumn) = varValore
                Return lngValore
            End Get
        End Property

        Public Property U101c9 As Long
            Get
                Dim varValore As Object = Me(Me.dt740_093.U101c9Column)
                Dim lngValore As Long = Me.GetFieldlong(objValore:=varValore, strNomeCampo:=Me.dt740_093.U101c9Column.ColumnName, bolNegative:=False)
                Me(Me.dt740_093.U101c9Column) = varValore
                Return lngValore
            End Get
            Set(ByVal Valore As Long)
                Dim varValore As Object = Me(Me.dt740_093.U101c9Column)
                Me.SetField(Of Long)(objValore:=varValore, varValoreNew:=Valore, strNomeCampo:=Me.dt740_093.U101c9Column.ColumnName)
                Me(Me.dt740_093.U101c9Column) = varValore
            End Set
        End Property

        Public ReadOnly Property U101c9(ByVal bolNegative As Boolean) As Long
            Get
                Dim varValore As Object = Me(Me.dt740_093.U101c9Column)
                Dim lngValore As Long = Me.GetFieldlong(objValore:=varValore, strNomeCampo:=Me.dt740_093.U101c9Column.ColumnName, bolNegative:=bolNegative)
                Me(Me.dt740_093.U101c9Column) = varValore
                Return lngValore
            End Get
        End Property

        Public Property U101c9A As Long
            Get
                Dim varValore As Object = Me(Me.dt740_093.U101c9AColumn)
                Dim lngValore As Long = Me.GetFieldlong(objValore:=varValore, strNomeCampo:=Me.dt740_093.U101c9AColumn.ColumnName, bolNegative:=False)
                Me(Me.dt740_093.U101c9AColumn) = varValore
                Return lngValore
            End Get
            Set(ByVal Valore As Long)
                Dim varValore As Object = Me(Me.dt740_093.U101c9AColumn)
                Me.SetField(Of Long)(objValore:=varValore, varValoreNew:=Valore, strNomeCampo:=Me.dt740_093.U101c9AColumn.ColumnName)
                Me(Me.dt740_093.U101c9AColumn) = varValore
            End Set
        End Property

        Public ReadOnly Property U101c9A(ByVal bolNegative As Boolean) As Long
            Get
                Dim varValore As Object = Me(Me.dt740_093.U101c9AColumn)
                Dim lngValore As Long = Me.GetFieldlong(objValore:=varValore, strNomeCampo:=Me.dt740_093.U101c9AColumn.ColumnName, bolNegative:=bolNegative)
                Me(Me.dt740_093.U101c9AColumn) = varValore
                Return lngValore
            End Get
        End Property

        Public Property U101c10 As Long
            Get
                Dim varValore As Object = Me(Me.dt740_093.U101c10Column)
                Dim lngValore As Long = Me.GetFieldlong(objValore:=varValore, strNomeCampo:=Me.dt740_093.U101c10Column.ColumnName, bolNegative:=False)
                Me(Me.dt740_093.U101c10Column) = varValore
                Return lngValore
            End Get
            Set(ByVal Valore As Long)
                Dim varValore As Object = Me(Me.dt740_093.U101c10Column)
                Me.SetField(Of Long)(objValore:=varValore, varValoreNew:=Valore, strNomeCampo:=Me.dt740_093.U101c10Column.ColumnName)
                Me(Me.dt740_093.U101c10Column) = varValore
            End Set
        End Property

        Public ReadOnly Property U101c10(ByVal bolNegative As Boolean) As Long
            Get
                Dim varValore As Object = Me(Me.dt740_093.U101c10Column)
                Dim lngValore As Long = Me.GetFieldlong(objValore:=varValore, strNomeCampo:=Me.dt740_093.U101c10Column.ColumnName, bolNegative:=bolNegative)
                Me(Me.dt740_093.U101c10Column) = varValore
                Return lngValore
            End Get
        End Property

        ''' <summary>
        ''' U101c11 through U101c14 repeat the same read, convert and write-back sequence with no
        ''' column-specific logic; only their column objects differ.
        ''' </summary>
        Public Property U101c11 As Long
            Get
                Dim varValore As Object = Me(Me.dt740_093.U101c11Column)
                Dim lngValore As Long = Me.GetFieldlong(objValore:=varValore, strNomeCampo:=Me.dt740_093.U101c11Column.ColumnName, bolNegative:=False)
                Me(Me.dt740_093.U101c11Column) = varValore
                Return lngValore
            End Get
            Set(ByVal Valore As Long)
                Dim varValore As Object = Me(Me.dt740_093.U101c11Column)
                Me.SetField(Of Long)(objValore:=varValore, varValoreNew:=Valore, strNomeCampo:=Me.dt740_093.U101c11Column.ColumnName)
                Me(Me.dt740_093.U101c11Column) = varValore
            End Set
        End Property

        Public ReadOnly Property U101c11(ByVal bolNegative As Boolean) As Long
            Get
                Dim varValore As Object = Me(Me.dt740_093.U101c11Column)
                Dim lngValore As Long = Me.GetFieldlong(objValore:=varValore, strNomeCampo:=Me.dt740_093.U101c11Column.ColumnName, bolNegative:=bolNegative)
                Me(Me.dt740_093.U101c11Column) = varValore
                Return lngValore
            End Get
        End Property

        Public Property U101c12 As Long
            Get
                Dim varValore As Object = Me(Me.dt740_093.U101c12Column)
                Dim lngValore As Long = Me.GetFieldlong(objValore:=varValore, strNomeCampo:=Me.dt740_093.U101c12Column.ColumnName, bolNegative:=False)
                Me(Me.dt740_093.U101c12Column) = varValore
                Return lngValore
            End Get
            Set(ByVal Valore As Long)
                Dim varValore As Object = Me(Me.dt740_093.U101c12Column)
                Me.SetField(Of Long)(objValore:=varValore, varValoreNew:=Valore, strNomeCampo:=Me.dt740_093.U101c12Column.ColumnName)
                Me(Me.dt740_093.U101c12Column) = varValore
            End Set
        End Property

        Public ReadOnly Property U101c12(ByVal bolNegative As Boolean) As Long
            Get
                Dim varValore As Object = Me(Me.dt740_093.U101c12Column)
                Dim lngValore As Long = Me.GetFieldlong(objValore:=varValore, strNomeCampo:=Me.dt740_093.U101c12Column.ColumnName, bolNegative:=bolNegative)
                Me(Me.dt740_093.U101c12Column) = varValore
                Return lngValore
            End Get
        End Property

        Public Property U101c13 As Long
            Get
                Dim varValore As Object = Me(Me.dt740_093.U101c13Column)
                Dim lngValore As Long = Me.GetFieldlong(objValore:=varValore, strNomeCampo:=Me.dt740_093.U101c13Column.ColumnName, bolNegative:=False)
                Me(Me.dt740_093.U101c13Column) = varValore
                Return lngValore
            End Get
            Set(ByVal Valore As Long)
                Dim varValore As Object = Me(Me.dt740_093.U101c13Column)
                Me.SetField(Of Long)(objValore:=varValore, varValoreNew:=Valore, strNomeCampo:=Me.dt740_093.U101c13Column.ColumnName)
                Me(Me.dt740_093.U101c13Column) = varValore
            End Set
        End Property

        Public ReadOnly Property U101c13(ByVal bolNegative As Boolean) As Long
            Get
                Dim varValore As Object = Me(Me.dt740_093.U101c13Column)
                Dim lngValore As Long = Me.GetFieldlong(objValore:=varValore, strNomeCampo:=Me.dt740_093.U101c13Column.ColumnName, bolNegative:=bolNegative)
                Me(Me.dt740_093.U101c13Column) = varValore
                Return lngValore
            End Get
        End Property

        Public Property U101c14 As Long
            Get
                Dim varValore As Object = Me(Me.dt740_093.U101c14Column)
                Dim lngValore As Long = Me.GetFieldlong(objValore:=varValore, strNomeCampo:=Me.dt740_093.U101c14Column.ColumnName, bolNegative:=False)
                Me(Me.dt740_093.U101c14Column) = varValore
                Return lngValore
            End Get
            Set(ByVal Valore As Long)
                Dim varValore As Object = Me(Me.dt740_093.U101c14Column)
                Me.SetField(Of Long)(objValore:=varValore, varValoreNew:=Valore, strNomeCampo:=Me.dt740_093.U101c14Column.ColumnName)
                Me(Me.dt740_093.U101c14Column) = varValore
            End Set
        End Property

        Public ReadOnly Property U101c14(ByVal bolNegative As Boolean) As Long
            Get
                Dim varValore As Object = Me(Me.dt740_093.U101c14Column)
                Dim lngValore As Long = Me.GetFieldlong(objValore:=varValore, strNomeCampo:=Me.dt740_093.U101c14Column.ColumnName, bolNegative:=bolNegative)
                Me(Me.dt740_093.U101c14Column) = varValore
                Return lngValore
            End Get
        End Property

        ''' <summary>
        ''' U101c15 is the only String column in this class and has no bolNegative overload. Its
        ''' getter uses GetFieldString, which takes no flag, and its setter checks the new value
        ''' against a fixed list before storing it.
        ''' </summary>
        Public Property U101c15 As String
            Get
                Dim varValore As Object = Me(Me.dt740_093.U101c15Column)
                ' Conversion of the cell to a String, including DBNull handling, is decided inside
                ' GetFieldString; the write-back and return then follow the same order as the Long
                ' getters.
                Dim strValore As String = Me.GetFieldString(objValore:=varValore, strNomeCampo:=Me.dt740_093.U101c15Column.ColumnName)
                Me(Me.dt740_093.U101c15Column) = varValore
                Return strValore
            End Get
            Set(ByVal Valore As String)
                ' The check is a case-sensitive substring search of the list text, so "F" is
                ' accepted while "f" or "Z" is rejected. Calling ToString on a Nothing Valore
                ' raises NullReferenceException here, before any message is shown.
                If " |A|B|C|D|E|F|G|H|I|J|K|L|M|N".Contains(Valore.ToString()) = False Then
                    ' MsgBox shows a modal dialog, so the assignment doesn't return until the user
                    ' closes it. The message names the rejected value, the column and the table.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna U101c15 della tabella 740_093", Valore.ToString()))
                    ' Exit Property returns without an exception and without touching the cell, so
                    ' the caller's assignment has no effect and no error reaches the caller. Code
                    ' that must know whether the value was stored has to read U101c15 back.
                    Exit Property
                End If

                ' Only accepted values reach this point. From here the read, SetField and
                ' write-back run exactly as in the Long setters, with String as the type argument.
                Dim varValore As Object = Me(Me.dt740_093.U101c15Column)
                Me.SetField(Of String)(objValore:=varValore, varValoreNew:=Valore, strNomeCampo:=Me.dt740_093.U101c15Column.ColumnName)
                Me(Me.dt740_093.U101c15Column) = varValore
            End Set
        End Property

        ''' <summary>
        ''' U101c16 returns to the Long pattern, with a read-write form and a flag overload. It is
        ''' independent of the U101c15 validation.
        ''' </summary>
        Public Property U101c16 As Long
            Get
                Dim varValore As Object = Me(Me.dt740_093.U101c16Column)
                Dim lngValore As Long = Me.GetFieldlong(objValore:=varValore, strNomeCampo:=Me.dt740_093.U101c16Column.ColumnName, bolNegative:=False)
                Me(Me.dt740_093.U101c16Column) = varValore
                Return lngValore
            End Get
            Set(ByVal Valore As Long)
                Dim varValore As Object = Me(Me.dt740_093.U101c16Column)
                Me.SetField(Of Long)(objValore:=varValore, varValoreNew:=Valore, strNomeCampo:=Me.dt740_093.U101c16Column.ColumnName)
                Me(Me.dt740_093.U101c16Column) = varValore
            End Set
        End Property

        ''' <summary>
        ''' Like the other flag overloads, this one only reads, and for a given cell its result
        ''' depends on bolNegative only through GetFieldlong.
        ''' </summary>
        Public ReadOnly Property U101c16(ByVal bolNegative As Boolean) As Long
            Get
                Dim varValore As Object = Me(Me.dt740_093.U101c16Column)
                Dim lngValore As Long = Me.GetFieldlong(objValore:=varValore, strNomeCampo:=Me.dt740_093.U101c16Column.ColumnName, bolNegative:=bolNegative)
                Me(Me.dt740_093.U101c16Column) = varValore
                Return lngValore
            End Get
        End Property
    End Class
End Class
