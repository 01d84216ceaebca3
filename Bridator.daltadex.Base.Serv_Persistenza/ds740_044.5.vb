' Exposes typed accessors over columns of a table reached through dt740_044. Every read goes
' through GetFieldlong, GetFieldShort or GetFieldDec, and every write goes through SetField. Each
' call receives the cell value for the column and the column's name, and Long and Decimal reads
' also receive a Boolean flag. Every Long or Decimal field except SpeRappDed100 comes as a pair: a
' read-write property with no parameter that always passes False as the flag, and a read-only
' overload whose bolNegative argument is passed through unchanged. Short fields have a single
' read-write property and take no flag.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_044
    Inherits DataSetBase
    Partial Public Class _740_044Row
        Inherits DataRowBase

        ''' <summary>
        ''' This column has only the flagged read-only form, so no property in this class assigns
        ''' it, and callers must always supply bolNegative when reading it.
        ''' </summary>
        Public ReadOnly Property SpeRappDed100(ByVal bolNegative As Boolean) As Long
            Get
                ' The column object is taken from dt740_044 twice, once to index the row's cell
                ' and once for its ColumnName, so the value and the name passed to GetFieldlong
                ' always refer to the same column.
                Return GetFieldlong(Me(Me.dt740_044.SpeRappDed100Column), Me.dt740_044.SpeRappDed100Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The parameterless form is the only one with a setter. Its getter hard-codes the flag to
        ''' False, so reading SpeDedParziale returns what SpeDedParziale(False) returns.
        ''' </summary>
        Public Property SpeDedParziale() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_044.SpeDedParzialeColumn), Me.dt740_044.SpeDedParzialeColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' SetField is given the cell's current value, the new value and the column name,
                ' rather than the cell being assigned directly. Any handling of the old value is
                ' left to SetField.
                SetField(Me(Me.dt740_044.SpeDedParzialeColumn), value, Me.dt740_044.SpeDedParzialeColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Visual Basic resolves this overload against the read-write property by argument count.
        ''' SpeDedParziale(True) lands here and passes True as the third argument to GetFieldlong,
        ''' while a bare SpeDedParziale passes False.
        ''' </summary>
        Public ReadOnly Property SpeDedParziale(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_044.SpeDedParzialeColumn), Me.dt740_044.SpeDedParzialeColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same read-write pattern as SpeDedParziale, bound to its own column. The getter's flag is
        ''' fixed to False.
        ''' </summary>
        Public Property SpeDedParziale75() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_044.SpeDedParziale75Column), Me.dt740_044.SpeDedParziale75Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt740_044.SpeDedParziale75Column), value, Me.dt740_044.SpeDedParziale75Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flagged read of the same column. Only the third argument to GetFieldlong differs from
        ''' the parameterless getter above.
        ''' </summary>
        Public ReadOnly Property SpeDedParziale75(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_044.SpeDedParziale75Column), Me.dt740_044.SpeDedParziale75Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The getter passes False as the flag, so SpeDedParziale75-style callers that need the
        ''' other flag value must use the overload with an argument.
        ''' </summary>
        Public Property RicGestCaratt() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_044.RicGestCarattColumn), Me.dt740_044.RicGestCarattColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt740_044.RicGestCarattColumn), value, Me.dt740_044.RicGestCarattColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Reads the same cell as RicGestCaratt. With bolNegative set to False, the result equals
        ''' the parameterless getter's.
        ''' </summary>
        Public ReadOnly Property RicGestCaratt(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_044.RicGestCarattColumn), Me.dt740_044.RicGestCarattColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Both overloads of RapprLimDed read one column. For example, RapprLimDed(True) and
        ''' RapprLimDed differ only in the Boolean handed to GetFieldlong.
        ''' </summary>
        Public Property RapprLimDed() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_044.RapprLimDedColumn), Me.dt740_044.RapprLimDedColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt740_044.RapprLimDedColumn), value, Me.dt740_044.RapprLimDedColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RapprLimDed(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_044.RapprLimDedColumn), Me.dt740_044.RapprLimDedColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Long-typed accessor. An Integer assigned to it widens implicitly before SetField
        ''' receives it.
        ''' </summary>
        Public Property SpeseNewCostDed() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_044.SpeseNewCostDedColumn), Me.dt740_044.SpeseNewCostDedColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt740_044.SpeseNewCostDedColumn), value, Me.dt740_044.SpeseNewCostDedColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SpeseNewCostDed(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_044.SpeseNewCostDedColumn), Me.dt740_044.SpeseNewCostDedColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The SpeAlb and SpeAlbDed pairs are bound to separate columns. Writing one leaves the
        ''' other's cell untouched in this class.
        ''' </summary>
        Public Property SpeAlb() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_044.SpeAlbColumn), Me.dt740_044.SpeAlbColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt740_044.SpeAlbColumn), value, Me.dt740_044.SpeAlbColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SpeAlb(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_044.SpeAlbColumn), Me.dt740_044.SpeAlbColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Read-write accessor for the second of the two SpeAlb columns, with the flag fixed to
        ''' False on read.
        ''' </summary>
        Public Property SpeAlbDed() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_044.SpeAlbDedColumn), Me.dt740_044.SpeAlbDedColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt740_044.SpeAlbDedColumn), value, Me.dt740_044.SpeAlbDedColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SpeAlbDed(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_044.SpeAlbDedColumn), Me.dt740_044.SpeAlbDedColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same pair pattern; the parameterless getter and the flagged overload share the
        ''' SpBeniUsoPromColumn lookup.
        ''' </summary>
        Public Property SpBeniUsoProm() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_044.SpBeniUsoPromColumn), Me.dt740_044.SpBeniUsoPromColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt740_044.SpBeniUsoPromColumn), value, Me.dt740_044.SpBeniUsoPromColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SpBeniUsoProm(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_044.SpBeniUsoPromColumn), Me.dt740_044.SpBeniUsoPromColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Read-write accessor for AltreSpDedRicavi; assignment goes only through this
        ''' parameterless form.
        ''' </summary>
        Public Property AltreSpDedRicavi() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_044.AltreSpDedRicaviColumn), Me.dt740_044.AltreSpDedRicaviColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt740_044.AltreSpDedRicaviColumn), value, Me.dt740_044.AltreSpDedRicaviColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AltreSpDedRicavi(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_044.AltreSpDedRicaviColumn), Me.dt740_044.AltreSpDedRicaviColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' SpManutComp and SpManutDedEs below are independent columns. Nothing here computes one
        ''' from the other.
        ''' </summary>
        Public Property SpManutComp() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_044.SpManutCompColumn), Me.dt740_044.SpManutCompColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt740_044.SpManutCompColumn), value, Me.dt740_044.SpManutCompColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SpManutComp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_044.SpManutCompColumn), Me.dt740_044.SpManutCompColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Parameterless accessor for SpManutDedEs, passing False as the flag on read.
        ''' </summary>
        Public Property SpManutDedEs() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_044.SpManutDedEsColumn), Me.dt740_044.SpManutDedEsColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt740_044.SpManutDedEsColumn), value, Me.dt740_044.SpManutDedEsColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SpManutDedEs(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_044.SpManutDedEsColumn), Me.dt740_044.SpManutDedEsColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Short fields are read with GetFieldShort, which takes only the value and the column
        ''' name. That is why no bolNegative overload exists for this property or the other Short
        ''' properties.
        ''' </summary>
        Public Property NumGGComAut() As Short
            Get
                Return GetFieldShort(Me(Me.dt740_044.NumGGComAutColumn), Me.dt740_044.NumGGComAutColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(Me.dt740_044.NumGGComAutColumn), value, Me.dt740_044.NumGGComAutColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Although named as a flag, the value is stored as Short rather than Boolean. The setter
        ''' puts no range on it, so any Short from -32768 to 32767 reaches SetField.
        ''' </summary>
        Public Property FlagDedArt66c5() As Short
            Get
                Return GetFieldShort(Me(Me.dt740_044.FlagDedArt66c5Column), Me.dt740_044.FlagDedArt66c5Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(Me.dt740_044.FlagDedArt66c5Column), value, Me.dt740_044.FlagDedArt66c5Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Long pair for DedForfAut, following the same False-by-default read as the other Long
        ''' fields.
        ''' </summary>
        Public Property DedForfAut() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_044.DedForfAutColumn), Me.dt740_044.DedForfAutColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt740_044.DedForfAutColumn), value, Me.dt740_044.DedForfAutColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property DedForfAut(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_044.DedForfAutColumn), Me.dt740_044.DedForfAutColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Short day-count style field with no flag. Reads and writes use the same column object
        ''' from dt740_044.
        ''' </summary>
        Public Property NumGGItaAut() As Short
            Get
                Return GetFieldShort(Me(Me.dt740_044.NumGGItaAutColumn), Me.dt740_044.NumGGItaAutColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(Me.dt740_044.NumGGItaAutColumn), value, Me.dt740_044.NumGGItaAutColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Stored as Short like FlagDedArt66c5, with no Boolean conversion in either direction.
        ''' </summary>
        Public Property FlagDedRegione() As Short
            Get
                Return GetFieldShort(Me(Me.dt740_044.FlagDedRegioneColumn), Me.dt740_044.FlagDedRegioneColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(Me.dt740_044.FlagDedRegioneColumn), value, Me.dt740_044.FlagDedRegioneColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' DedAutoRegione is a separate Long column from FlagDedRegione. Setting the Short field
        ''' does not change this one through any code here.
        ''' </summary>
        Public Property DedAutoRegione() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_044.DedAutoRegioneColumn), Me.dt740_044.DedAutoRegioneColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt740_044.DedAutoRegioneColumn), value, Me.dt740_044.DedAutoRegioneColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property DedAutoRegione(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_044.DedAutoRegioneColumn), Me.dt740_044.DedAutoRegioneColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Short count stored on its own column. DedAutoMoto below is not derived from it in this
        ''' class.
        ''' </summary>
        Public Property NumAutoMoto() As Short
            Get
                Return GetFieldShort(Me(Me.dt740_044.NumAutoMotoColumn), Me.dt740_044.NumAutoMotoColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(Me.dt740_044.NumAutoMotoColumn), value, Me.dt740_044.NumAutoMotoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The only Decimal field here, read through GetFieldDec with the same flag arrangement as
        ''' the Long fields. A Long value assigned to it widens implicitly to Decimal.
        ''' </summary>
        Public Property DedAutoMoto() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_044.DedAutoMotoColumn), Me.dt740_044.DedAutoMotoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(Me.dt740_044.DedAutoMotoColumn), value, Me.dt740_044.DedAutoMotoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flagged Decimal read. For example, DedAutoMoto(True) passes True to GetFieldDec, and the
        ''' parameterless getter passes False.
        ''' </summary>
        Public ReadOnly Property DedAutoMoto(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_044.DedAutoMotoColumn), Me.dt740_044.DedAutoMotoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Short field read with GetFieldShort. The setter passes any Short through without
        ''' checking it.
        ''' </summary>
        Public Property FlagUlterioreDed() As Short
            Get
                Return GetFieldShort(Me(Me.dt740_044.FlagUlterioreDedColumn), Me.dt740_044.FlagUlterioreDedColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(Me.dt740_044.FlagUlterioreDedColumn), value, Me.dt740_044.FlagUlterioreDedColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Long pair for UlterioreDed. It shares no column with FlagUlterioreDed, so each must be
        ''' written separately.
        ''' </summary>
        Public Property UlterioreDed() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_044.UlterioreDedColumn), Me.dt740_044.UlterioreDedColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt740_044.UlterioreDedColumn), value, Me.dt740_044.UlterioreDedColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property UlterioreDed(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_044.UlterioreDedColumn), Me.dt740_044.UlterioreDedColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' First of three related Long columns. Each keeps its own read-write property and flagged
        ''' overload.
        ''' </summary>
        Public Property CompNegDivAltriPF() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_044.CompNegDivAltriPFColumn), Me.dt740_044.CompNegDivAltriPFColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt740_044.CompNegDivAltriPFColumn), value, Me.dt740_044.CompNegDivAltriPFColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CompNegDivAltriPF(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_044.CompNegDivAltriPFColumn), Me.dt740_044.CompNegDivAltriPFColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Bound to CompNegDivAltAPFColumn, distinct from CompNegDivAltriPFColumn despite the
        ''' similar name. Swapping the two column references would silently read the wrong cell.
        ''' </summary>
        Public Property CompNegDivAltAPF() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_044.CompNegDivAltAPFColumn), Me.dt740_044.CompNegDivAltAPFColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt740_044.CompNegDivAltAPFColumn), value, Me.dt740_044.CompNegDivAltAPFColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CompNegDivAltAPF(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_044.CompNegDivAltAPFColumn), Me.dt740_044.CompNegDivAltAPFColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' TotCompNegPF is read and written as its own column. Nothing in this class sums
        ''' CompNegDivAltriPF and CompNegDivAltAPF into it, so setting those two leaves this value
        ''' as it was.
        ''' </summary>
        Public Property TotCompNegPF() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_044.TotCompNegPFColumn), Me.dt740_044.TotCompNegPFColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt740_044.TotCompNegPFColumn), value, Me.dt740_044.TotCompNegPFColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flagged read of the same column, completing the pair. As with every overload here, only
        ''' the third argument to the getter changes.
        ''' </summary>
        Public ReadOnly Property TotCompNegPF(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_044.TotCompNegPFColumn), Me.dt740_044.TotCompNegPFColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
