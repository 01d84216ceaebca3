' Gives typed access to the columns of one row of the dt740_004 table, through a row class nested
' in the partial data set. Each accessor gets its column from dt740_004 and reads the cell through
' the row's indexer. It then hands the cell and the column name to a helper inherited from
' DataRowBase: GetFieldlong, GetFieldString or GetFieldShort for reads, and SetField for writes.
' Most Long columns come as a pair of properties. One is read-write and always passes False as the
' flag to GetFieldlong; the other is a read-only overload that passes the caller's flag instead.
' String and Short columns have a single read-write property with no flag, and no value is cached
' here, so every read goes back to the row.
Partial Public Class ds740_004
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    Partial Public Class _740_004Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' This column has only the flag-taking read accessor in this file, so here it can be read
        ''' but not assigned; what the flag changes is decided inside GetFieldlong.
        ''' </summary>
        Public ReadOnly Property ConPerdNoComp_Ires(ByVal bolNegative As Boolean) As Long
            Get
                ' The column object is fetched from dt740_004 twice, once to index the row and
                ' once for its ColumnName, so both arguments name the same column; renaming a
                ' column means editing both.
                Return Me.GetFieldlong(Me(dt740_004.ConPerdNoComp_IresColumn), dt740_004.ConPerdNoComp_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This is the read-write form. VB picks it for plain reads and for assignments because it
        ''' takes no argument, so callers who need the flag must pass it to the overload below.
        ''' </summary>
        Public Property ImpPerdNoComp_Ires() As Long
            Get
                ' Passing False makes a plain read give the same result as calling the overload
                ' with bolNegative set to False.
                Return Me.GetFieldlong(Me(dt740_004.ImpPerdNoComp_IresColumn), dt740_004.ImpPerdNoComp_IresColumn.ColumnName, False)
            End Get
            Set(value As Long)
                ' The new value goes to SetField together with the current cell and the column
                ' name, the same order as the read helpers but without the flag.
                Me.SetField(Me(dt740_004.ImpPerdNoComp_IresColumn), value, dt740_004.ImpPerdNoComp_IresColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Declared ReadOnly, so a statement such as ImpPerdNoComp_Ires(True) = x does not compile;
        ''' writes must use the parameterless form above.
        ''' </summary>
        Public ReadOnly Property ImpPerdNoComp_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_004.ImpPerdNoComp_IresColumn), dt740_004.ImpPerdNoComp_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This has the same read-write and flag-overload pairing as above. A column change must be
        ''' made in the indexer argument and the ColumnName argument of all three accessor bodies.
        ''' </summary>
        Public Property PerditePrec_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_004.PerditePrec_IresColumn), dt740_004.PerditePrec_IresColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(dt740_004.PerditePrec_IresColumn), value, dt740_004.PerditePrec_IresColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' With bolNegative False, this returns exactly what PerditePrec_Ires() returns, because
        ''' both then call GetFieldlong with identical arguments.
        ''' </summary>
        Public ReadOnly Property PerditePrec_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_004.PerditePrec_IresColumn), dt740_004.PerditePrec_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Despite the similar name, this is a different column from CompNegDivAltAPF below; each
        ''' property is bound only to its own column on dt740_004.
        ''' </summary>
        Public Property CompNegDivAltriPF() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_004.CompNegDivAltriPFColumn), dt740_004.CompNegDivAltriPFColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(dt740_004.CompNegDivAltriPFColumn), value, dt740_004.CompNegDivAltriPFColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CompNegDivAltriPF(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_004.CompNegDivAltriPFColumn), dt740_004.CompNegDivAltriPFColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Writing this column leaves CompNegDivAltriPF untouched, and the reverse is also true.
        ''' </summary>
        Public Property CompNegDivAltAPF() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_004.CompNegDivAltAPFColumn), dt740_004.CompNegDivAltAPFColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(dt740_004.CompNegDivAltAPFColumn), value, dt740_004.CompNegDivAltAPFColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CompNegDivAltAPF(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_004.CompNegDivAltAPFColumn), dt740_004.CompNegDivAltAPFColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The getter reads the stored cell as it is; it does not add up CompNegDivAltriPF and
        ''' CompNegDivAltAPF, so this value changes only when it is assigned.
        ''' </summary>
        Public Property TotCompNegPF() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_004.TotCompNegPFColumn), dt740_004.TotCompNegPFColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(dt740_004.TotCompNegPFColumn), value, dt740_004.TotCompNegPFColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Callers that need the flagged reading of the total use this overload; the parameterless
        ''' getter never sets the flag.
        ''' </summary>
        Public ReadOnly Property TotCompNegPF(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_004.TotCompNegPFColumn), dt740_004.TotCompNegPFColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The property does no rounding or range check of its own; the value returned is whatever
        ''' GetFieldlong makes of the cell.
        ''' </summary>
        Public Property DedAutotrasportatori() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_004.DedAutotrasportatoriColumn), dt740_004.DedAutotrasportatoriColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(dt740_004.DedAutotrasportatoriColumn), value, dt740_004.DedAutotrasportatoriColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property DedAutotrasportatori(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_004.DedAutotrasportatoriColumn), dt740_004.DedAutotrasportatoriColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' FabbStrumImp_c2 and FabbStrumImp_c4 are separate columns; setting one does not change
        ''' the other.
        ''' </summary>
        Public Property FabbStrumImp_c2() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_004.FabbStrumImp_c2Column), dt740_004.FabbStrumImp_c2Column.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(dt740_004.FabbStrumImp_c2Column), value, dt740_004.FabbStrumImp_c2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property FabbStrumImp_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_004.FabbStrumImp_c2Column), dt740_004.FabbStrumImp_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This column is read and written exactly like FabbStrumImp_c2, only through
        ''' FabbStrumImp_c4Column.
        ''' </summary>
        Public Property FabbStrumImp_c4() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_004.FabbStrumImp_c4Column), dt740_004.FabbStrumImp_c4Column.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(dt740_004.FabbStrumImp_c4Column), value, dt740_004.FabbStrumImp_c4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property FabbStrumImp_c4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_004.FabbStrumImp_c4Column), dt740_004.FabbStrumImp_c4Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' AltriFabbImp_c2 is bound to its own column and has no link to the FabbStrumImp pair
        ''' above.
        ''' </summary>
        Public Property AltriFabbImp_c2() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_004.AltriFabbImp_c2Column), dt740_004.AltriFabbImp_c2Column.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(dt740_004.AltriFabbImp_c2Column), value, dt740_004.AltriFabbImp_c2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AltriFabbImp_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_004.AltriFabbImp_c2Column), dt740_004.AltriFabbImp_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This is the c4 counterpart of AltriFabbImp_c2, stored in a column of its own.
        ''' </summary>
        Public Property AltriFabbImp_c4() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_004.AltriFabbImp_c4Column), dt740_004.AltriFabbImp_c4Column.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(dt740_004.AltriFabbImp_c4Column), value, dt740_004.AltriFabbImp_c4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AltriFabbImp_c4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_004.AltriFabbImp_c4Column), dt740_004.AltriFabbImp_c4Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' ReddSocioIres and PerdSocioIres below are stored independently; nothing in these
        ''' accessors nets one against the other.
        ''' </summary>
        Public Property ReddSocioIres() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_004.ReddSocioIresColumn), dt740_004.ReddSocioIresColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(dt740_004.ReddSocioIresColumn), value, dt740_004.ReddSocioIresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ReddSocioIres(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_004.ReddSocioIresColumn), dt740_004.ReddSocioIresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The read-write form always reads with the flag False; use the overload below to pass a
        ''' different flag.
        ''' </summary>
        Public Property PerdSocioIres() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_004.PerdSocioIresColumn), dt740_004.PerdSocioIresColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(dt740_004.PerdSocioIresColumn), value, dt740_004.PerdSocioIresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PerdSocioIres(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_004.PerdSocioIresColumn), dt740_004.PerdSocioIresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' String columns go through GetFieldString, which takes no flag, so this column has a
        ''' single property and no overload.
        ''' </summary>
        Public Property PossessoDoc() As String
            Get
                Return Me.GetFieldString(Me(dt740_004.PossessoDocColumn), dt740_004.PossessoDocColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(dt740_004.PossessoDocColumn), value, dt740_004.PossessoDocColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' TipoContrattoA, B and C are three separate string columns. Each setter passes the value
        ''' to SetField unchanged, with no trimming or checking in the property itself.
        ''' </summary>
        Public Property TipoContrattoA() As String
            Get
                Return Me.GetFieldString(Me(dt740_004.TipoContrattoAColumn), dt740_004.TipoContrattoAColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(dt740_004.TipoContrattoAColumn), value, dt740_004.TipoContrattoAColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is bound to TipoContrattoBColumn; copying this block for a new column means
        ''' changing the column in all four places.
        ''' </summary>
        Public Property TipoContrattoB() As String
            Get
                Return Me.GetFieldString(Me(dt740_004.TipoContrattoBColumn), dt740_004.TipoContrattoBColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(dt740_004.TipoContrattoBColumn), value, dt740_004.TipoContrattoBColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Like A and B, this reads through GetFieldString and writes through SetField with the
        ''' column's own name.
        ''' </summary>
        Public Property TipoContrattoC() As String
            Get
                Return Me.GetFieldString(Me(dt740_004.TipoContrattoCColumn), dt740_004.TipoContrattoCColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(dt740_004.TipoContrattoCColumn), value, dt740_004.TipoContrattoCColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' CompPositivi and CompNegativi are separate stored columns; neither getter works out a
        ''' net figure from the other.
        ''' </summary>
        Public Property CompPositivi() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_004.CompPositiviColumn), dt740_004.CompPositiviColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(dt740_004.CompPositiviColumn), value, dt740_004.CompPositiviColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CompPositivi(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_004.CompPositiviColumn), dt740_004.CompPositiviColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This has the same pairing as CompPositivi: the parameterless read uses False, and the
        ''' overload forwards the caller's flag.
        ''' </summary>
        Public Property CompNegativi() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_004.CompNegativiColumn), dt740_004.CompNegativiColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(dt740_004.CompNegativiColumn), value, dt740_004.CompNegativiColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CompNegativi(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_004.CompNegativiColumn), dt740_004.CompNegativiColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Short columns are read through GetFieldShort, which, like GetFieldString, takes no flag,
        ''' so there is one read-write property only.
        ''' </summary>
        Public Property FlagDedArt95c4() As Short
            Get
                Return Me.GetFieldShort(Me(dt740_004.FlagDedArt95c4Column), dt740_004.FlagDedArt95c4Column.ColumnName)
            End Get
            Set(value As Short)
                Me.SetField(Me(dt740_004.FlagDedArt95c4Column), value, dt740_004.FlagDedArt95c4Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is stored separately from FlagDedArt95c4; the property does not limit which Short
        ''' values may be written.
        ''' </summary>
        Public Property FlagDedArt66c5() As Short
            Get
                Return Me.GetFieldShort(Me(dt740_004.FlagDedArt66c5Column), dt740_004.FlagDedArt66c5Column.ColumnName)
            End Get
            Set(value As Short)
                Me.SetField(Me(dt740_004.FlagDedArt66c5Column), value, dt740_004.FlagDedArt66c5Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Being a Short, the value must lie between -32768 and 32767; a larger count cannot be
        ''' passed to this setter without a conversion error.
        ''' </summary>
        Public Property NumModImpFam() As Short
            Get
                Return Me.GetFieldShort(Me(dt740_004.NumModImpFamColumn), dt740_004.NumModImpFamColumn.ColumnName)
            End Get
            Set(value As Short)
                Me.SetField(Me(dt740_004.NumModImpFamColumn), value, dt740_004.NumModImpFamColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The read-write form is for assignment; flagged reads go through the read-only overload
        ''' that follows.
        ''' </summary>
        Public Property IvaDovPar() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_004.IvaDovParColumn), dt740_004.IvaDovParColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(dt740_004.IvaDovParColumn), value, dt740_004.IvaDovParColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property IvaDovPar(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_004.IvaDovParColumn), dt740_004.IvaDovParColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' G35c5Man and G35c5 are separate columns. Neither getter reads the other, so keeping them
        ''' consistent is left to the code that sets them.
        ''' </summary>
        Public Property G35c5Man() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_004.G35c5ManColumn), dt740_004.G35c5ManColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(dt740_004.G35c5ManColumn), value, dt740_004.G35c5ManColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property G35c5Man(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_004.G35c5ManColumn), dt740_004.G35c5ManColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This is bound to G35c5Column, distinct from G35c5ManColumn above, although the accessor
        ''' bodies are otherwise identical.
        ''' </summary>
        Public Property G35c5() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_004.G35c5Column), dt740_004.G35c5Column.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(dt740_004.G35c5Column), value, dt740_004.G35c5Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This is the last flagged overload in the row class; it forwards bolNegative to
        ''' GetFieldlong in the same way as every other overload here.
        ''' </summary>
        Public ReadOnly Property G35c5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_004.G35c5Column), dt740_004.G35c5Column.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
