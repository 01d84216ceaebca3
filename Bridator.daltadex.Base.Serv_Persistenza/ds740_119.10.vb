' Gives the typed row of the ds740_119 data set a Long-valued pair of accessors for each column it
' uses from the dt740_119 table. Every read goes through GetFieldlong, which is handed three
' things: the cell's current content from the row's default indexer, the column's name and a
' Boolean flag. Every write goes through SetField, which is handed the current content, the new
' Long and the column name. Each column has a read/write property that fixes the flag at False,
' and a read-only overload of the same name that lets the caller choose the flag. No state is kept
' here beyond the row's own cells.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_119
    Inherits DataSetBase

    Partial Public Class _740_119Row
        Inherits DataRowBase

#Region "Properties"

        ''' <summary>
        ''' The row's default indexer is called with the column object taken from dt740_119, and the
        ''' column's name is passed separately, so both arguments must refer to the same column for
        ''' the name to match the value read.
        ''' </summary>
        Public Property S325() As Long
            Get
                ' Because the flag is fixed at False here, S325() and S325(False) pass identical
                ' arguments to GetFieldlong and so return the same value for the same row state.
                Return GetFieldlong(Me(dt740_119.S325Column), dt740_119.S325Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' SetField receives the cell's current content first, then the new Long, then the
                ' column name, so any conversion or bookkeeping done on write happens inside
                ' SetField rather than in this setter.
                SetField(Me(dt740_119.S325Column), Value, dt740_119.S325Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Visual Basic accepts this overload because its argument list differs from that of the
        ''' parameterless S325. Being ReadOnly, it has no setter, so writes must go through the
        ''' parameterless form.
        ''' </summary>
        Public ReadOnly Property S325(ByVal bolNegative As Boolean) As Long
            Get
                ' bolNegative is forwarded unchanged. Whatever it does to the returned Long is
                ' decided inside GetFieldlong, not in this code.
                Return GetFieldlong(Me(dt740_119.S325Column), dt740_119.S325Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Follows the same pattern as S325 but is bound to S326Column. The indexer argument and
        ''' the ColumnName argument must both name S326Column, or the value read and the name
        ''' reported would come from different columns.
        ''' </summary>
        Public Property S326() As Long
            Get
                Return GetFieldlong(Me(dt740_119.S326Column), dt740_119.S326Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_119.S326Column), Value, dt740_119.S326Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' S326(True) and S326(False) read the same cell. The two calls differ only in the flag
        ''' handed to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property S326(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_119.S326Column), dt740_119.S326Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' When a cell is empty, the DataRow indexer yields DBNull rather than a number. No check
        ''' for that is made here, so how an empty S334 cell becomes a Long is left to GetFieldlong.
        ''' </summary>
        Public Property S334() As Long
            Get
                Return GetFieldlong(Me(dt740_119.S334Column), dt740_119.S334Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' No range check is made before writing. Any Long, including zero or a negative
                ' value, is handed to SetField as is.
                SetField(Me(dt740_119.S334Column), Value, dt740_119.S334Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is the only way to read S334 with the flag set to True, since the parameterless
        ''' property always passes False.
        ''' </summary>
        Public ReadOnly Property S334(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_119.S334Column), dt740_119.S334Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Adding a column to this row means adding a pair in this same shape, and dt740_119 must
        ''' expose a matching Column property for the pair to compile.
        ''' </summary>
        Public Property S335() As Long
            Get
                Return GetFieldlong(Me(dt740_119.S335Column), dt740_119.S335Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The setter takes the typed Value, so a caller assigning a non-Long gets the
                ' usual Visual Basic conversion to Long before SetField sees it.
                SetField(Me(dt740_119.S335Column), Value, dt740_119.S335Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S335(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_119.S335Column), dt740_119.S335Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The three S347StartUpN properties are separate columns, each with its own getter, setter
        ''' and flag overload. A change to one does not affect the others.
        ''' </summary>
        Public Property S347StartUpN19() As Long
            Get
                Return GetFieldlong(Me(dt740_119.S347StartUpN19Column), dt740_119.S347StartUpN19Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The current cell content is read through the indexer before SetField runs. This
                ' gives SetField both the old and the new value for S347StartUpN19.
                SetField(Me(dt740_119.S347StartUpN19Column), Value, dt740_119.S347StartUpN19Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S347StartUpN19(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_119.S347StartUpN19Column), dt740_119.S347StartUpN19Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S347StartUpN20() As Long
            Get
                Return GetFieldlong(Me(dt740_119.S347StartUpN20Column), dt740_119.S347StartUpN20Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_119.S347StartUpN20Column), Value, dt740_119.S347StartUpN20Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only by design of the overload, so assigning S347StartUpN20(True) = x does not
        ''' compile, and writes go through the parameterless property.
        ''' </summary>
        Public ReadOnly Property S347StartUpN20(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_119.S347StartUpN20Column), dt740_119.S347StartUpN20Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S347StartUpN21() As Long
            Get
                Return GetFieldlong(Me(dt740_119.S347StartUpN21Column), dt740_119.S347StartUpN21Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_119.S347StartUpN21Column), Value, dt740_119.S347StartUpN21Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S347StartUpN21(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_119.S347StartUpN21Column), dt740_119.S347StartUpN21Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' From here on every column follows the same getter, setter and flag-overload pattern.
        ''' Only the Column object and its name change from one pair to the next.
        ''' </summary>
        Public Property S347SpeSan() As Long
            Get
                Return GetFieldlong(Me(dt740_119.S347SpeSanColumn), dt740_119.S347SpeSanColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_119.S347SpeSanColumn), Value, dt740_119.S347SpeSanColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S347SpeSan(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_119.S347SpeSanColumn), dt740_119.S347SpeSanColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Reading and writing S347Casa touch only this column's cell, since both accessors index
        ''' the row by S347CasaColumn.
        ''' </summary>
        Public Property S347Casa() As Long
            Get
                Return GetFieldlong(Me(dt740_119.S347CasaColumn), dt740_119.S347CasaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_119.S347CasaColumn), Value, dt740_119.S347CasaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S347Casa(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_119.S347CasaColumn), dt740_119.S347CasaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S347Occup() As Long
            Get
                Return GetFieldlong(Me(dt740_119.S347OccupColumn), dt740_119.S347OccupColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_119.S347OccupColumn), Value, dt740_119.S347OccupColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S347Occup(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_119.S347OccupColumn), dt740_119.S347OccupColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Like every property here, S347FondiPe returns Long, so the value GetFieldlong produces
        ''' is what callers see, with no further rounding or conversion in this code.
        ''' </summary>
        Public Property S347FondiPe() As Long
            Get
                Return GetFieldlong(Me(dt740_119.S347FondiPeColumn), dt740_119.S347FondiPeColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_119.S347FondiPeColumn), Value, dt740_119.S347FondiPeColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S347FondiPe(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_119.S347FondiPeColumn), dt740_119.S347FondiPeColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S347Mediazioni() As Long
            Get
                Return GetFieldlong(Me(dt740_119.S347MediazioniColumn), dt740_119.S347MediazioniColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_119.S347MediazioniColumn), Value, dt740_119.S347MediazioniColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S347Mediazioni(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_119.S347MediazioniColumn), dt740_119.S347MediazioniColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The getter and setter both name S347ArbitratoColumn twice, once for the indexer and once
        ''' for ColumnName. Renaming the column requires updating both references.
        ''' </summary>
        Public Property S347Arbitrato() As Long
            Get
                Return GetFieldlong(Me(dt740_119.S347ArbitratoColumn), dt740_119.S347ArbitratoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_119.S347ArbitratoColumn), Value, dt740_119.S347ArbitratoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S347Arbitrato(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_119.S347ArbitratoColumn), dt740_119.S347ArbitratoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S347Abruzzo() As Long
            Get
                Return GetFieldlong(Me(dt740_119.S347AbruzzoColumn), dt740_119.S347AbruzzoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_119.S347AbruzzoColumn), Value, dt740_119.S347AbruzzoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S347Abruzzo(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_119.S347AbruzzoColumn), dt740_119.S347AbruzzoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The flag overload below shares this property's name. Code that calls S347Cultura without
        ''' parentheses gets this read/write form.
        ''' </summary>
        Public Property S347Cultura() As Long
            Get
                Return GetFieldlong(Me(dt740_119.S347CulturaColumn), dt740_119.S347CulturaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_119.S347CulturaColumn), Value, dt740_119.S347CulturaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S347Cultura(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_119.S347CulturaColumn), dt740_119.S347CulturaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S347Scuola() As Long
            Get
                Return GetFieldlong(Me(dt740_119.S347ScuolaColumn), dt740_119.S347ScuolaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_119.S347ScuolaColumn), Value, dt740_119.S347ScuolaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S347Scuola(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_119.S347ScuolaColumn), dt740_119.S347ScuolaColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The setter passes Value directly to SetField. Nothing in this property caches or
        ''' reformats it.
        ''' </summary>
        Public Property S347Video() As Long
            Get
                Return GetFieldlong(Me(dt740_119.S347VideoColumn), dt740_119.S347VideoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_119.S347VideoColumn), Value, dt740_119.S347VideoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S347Video(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_119.S347VideoColumn), dt740_119.S347VideoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S347DeduzPrec and S347Deduz are separate columns, so a value written through one is not
        ''' seen through the other unless other code copies it.
        ''' </summary>
        Public Property S347DeduzPrec() As Long
            Get
                Return GetFieldlong(Me(dt740_119.S347DeduzPrecColumn), dt740_119.S347DeduzPrecColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_119.S347DeduzPrecColumn), Value, dt740_119.S347DeduzPrecColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S347DeduzPrec(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_119.S347DeduzPrecColumn), dt740_119.S347DeduzPrecColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S347Deduz() As Long
            Get
                Return GetFieldlong(Me(dt740_119.S347DeduzColumn), dt740_119.S347DeduzColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_119.S347DeduzColumn), Value, dt740_119.S347DeduzColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S347Deduz(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_119.S347DeduzColumn), dt740_119.S347DeduzColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S347DedStartUp is distinct from the three S347StartUpN columns above and reads its own
        ''' cell through S347DedStartUpColumn.
        ''' </summary>
        Public Property S347DedStartUp() As Long
            Get
                Return GetFieldlong(Me(dt740_119.S347DedStartUpColumn), dt740_119.S347DedStartUpColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_119.S347DedStartUpColumn), Value, dt740_119.S347DedStartUpColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S347DedStartUp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_119.S347DedStartUpColumn), dt740_119.S347DedStartUpColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S347Somme() As Long
            Get
                Return GetFieldlong(Me(dt740_119.S347SommeColumn), dt740_119.S347SommeColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_119.S347SommeColumn), Value, dt740_119.S347SommeColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S347Somme(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_119.S347SommeColumn), dt740_119.S347SommeColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S347DeduzErogLib and S347DeduzErog below are independent columns with matching
        ''' accessors. Each writes only its own cell.
        ''' </summary>
        Public Property S347DeduzErogLib() As Long
            Get
                Return GetFieldlong(Me(dt740_119.S347DeduzErogLibColumn), dt740_119.S347DeduzErogLibColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_119.S347DeduzErogLibColumn), Value, dt740_119.S347DeduzErogLibColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S347DeduzErogLib(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_119.S347DeduzErogLibColumn), dt740_119.S347DeduzErogLibColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S347DeduzErog() As Long
            Get
                Return GetFieldlong(Me(dt740_119.S347DeduzErogColumn), dt740_119.S347DeduzErogColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_119.S347DeduzErogColumn), Value, dt740_119.S347DeduzErogColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is the last flag overload in the row, and it forwards bolNegative exactly as the
        ''' others do.
        ''' </summary>
        Public ReadOnly Property S347DeduzErog(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_119.S347DeduzErogColumn), dt740_119.S347DeduzErogColumn.ColumnName, bolNegative)
            End Get
        End Property


#End Region

    End Class

End Class
