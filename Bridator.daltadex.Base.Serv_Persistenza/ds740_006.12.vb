' Exposes the columns of one row of the 740_006 table as typed properties, so callers work with
' Int64, Decimal and Int16 values instead of raw cell objects. Every getter takes the current cell
' through Item, using a column object from dt740_006, and hands it with that column's name to a
' type-specific helper: GetFieldlong for Int64, GetFieldDec for the single Decimal column and
' GetFieldShort for the two day counts. Every setter goes the other way through SetField with the
' current cell, the new value and the column name, so no property writes the cell directly. Each
' Int64 and Decimal property comes as a pair: a read-write form that passes False as the helper's
' third argument and a read-only overload that lets the caller choose that flag. The properties
' keep no state of their own; all values live in the row.
Imports Bridator.Framework.Base.Serv_DefBase
Partial Public Class ds740_006
    Inherits DataSetBase
    Partial Public Class _740_006Row
        Inherits DataRowBase
        ''' <summary>
        ''' RicAgriturismo_SP is the first of the Int64 pairs, and the same pattern repeats for
        ''' every Int64 column below, so a change to how one column is read or written must be
        ''' repeated for the others to keep them consistent.
        ''' </summary>
        Public Property RicAgriturismo_SP() As System.Int64
            Get
                ' Passing False as the third argument makes this the default read; a caller who
                ' needs the flag set must use the overload that takes bolNegative.
                Return GetFieldlong(Item(Me.dt740_006.RicAgriturismo_SPColumn), Me.dt740_006.RicAgriturismo_SPColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                ' SetField receives the cell as it stands before the write, then the new value,
                ' then the column name; the name is read from the column object rather than typed
                ' as text, so renaming the column keeps this accessor in step.
                SetField(Item(Me.dt740_006.RicAgriturismo_SPColumn), value, Me.dt740_006.RicAgriturismo_SPColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' VB picks this overload when the property is called with one Boolean argument, as in
        ''' row.RicAgriturismo_SP(True), while row.RicAgriturismo_SP with no argument resolves to
        ''' the read-write property above; this form has no setter, so assignment must go through
        ''' the parameterless one.
        ''' </summary>
        Public ReadOnly Property RicAgriturismo_SP(ByVal bolNegative As Boolean) As System.Int64
            Get
                ' The only difference from the parameterless getter is that bolNegative reaches
                ' GetFieldlong unchanged, so RicAgriturismo_SP(False) gives the same result as
                ' RicAgriturismo_SP.
                Return GetFieldlong(Item(Me.dt740_006.RicAgriturismo_SPColumn), Me.dt740_006.RicAgriturismo_SPColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property UtiPrivUnico() As System.Int64
            Get
                ' Item is indexed by the column object, not by a position, so this read does not
                ' depend on where the column sits in the table.
                Return GetFieldlong(Item(Me.dt740_006.UtiPrivUnicoColumn), Me.dt740_006.UtiPrivUnicoColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                SetField(Item(Me.dt740_006.UtiPrivUnicoColumn), value, Me.dt740_006.UtiPrivUnicoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property UtiPrivUnico(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Item(Me.dt740_006.UtiPrivUnicoColumn), Me.dt740_006.UtiPrivUnicoColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' IrapIndedAli is the only Decimal column in this row; its getter and setter use Decimal
        ''' throughout, so fractional values survive, whereas every other column here holds whole
        ''' numbers only.
        ''' </summary>
        Public Property IrapIndedAli() As System.Decimal
            Get
                ' GetFieldDec takes the same three arguments as GetFieldlong, including the False
                ' flag, so this pair behaves like the Int64 pairs apart from the value type.
                Return GetFieldDec(Item(Me.dt740_006.IrapIndedAliColumn), Me.dt740_006.IrapIndedAliColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Decimal)
                ' An Integer or Long assigned here widens to Decimal implicitly, while a Double is
                ' a narrowing conversion and is rejected when Option Strict is on.
                SetField(Item(Me.dt740_006.IrapIndedAliColumn), value, Me.dt740_006.IrapIndedAliColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property IrapIndedAli(ByVal bolNegative As Boolean) As System.Decimal
            Get
                ' As with the Int64 overloads, IrapIndedAli(False) matches the parameterless
                ' getter.
                Return GetFieldDec(Item(Me.dt740_006.IrapIndedAliColumn), Me.dt740_006.IrapIndedAliColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property IrapIndEsente() As System.Int64
            Get
                Return GetFieldlong(Item(Me.dt740_006.IrapIndEsenteColumn), Me.dt740_006.IrapIndEsenteColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                SetField(Item(Me.dt740_006.IrapIndEsenteColumn), value, Me.dt740_006.IrapIndEsenteColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property IrapIndEsente(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Item(Me.dt740_006.IrapIndEsenteColumn), Me.dt740_006.IrapIndEsenteColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property BonusCapEsente() As System.Int64
            Get
                Return GetFieldlong(Item(Me.dt740_006.BonusCapEsenteColumn), Me.dt740_006.BonusCapEsenteColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                SetField(Item(Me.dt740_006.BonusCapEsenteColumn), value, Me.dt740_006.BonusCapEsenteColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property BonusCapEsente(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Item(Me.dt740_006.BonusCapEsenteColumn), Me.dt740_006.BonusCapEsenteColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property PatentBox_c2() As System.Int64
            Get
                Return GetFieldlong(Item(Me.dt740_006.PatentBox_c2Column), Me.dt740_006.PatentBox_c2Column.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                SetField(Item(Me.dt740_006.PatentBox_c2Column), value, Me.dt740_006.PatentBox_c2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PatentBox_c2(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Item(Me.dt740_006.PatentBox_c2Column), Me.dt740_006.PatentBox_c2Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Documentazione() As System.Int64
            Get
                Return GetFieldlong(Item(Me.dt740_006.DocumentazioneColumn), Me.dt740_006.DocumentazioneColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                SetField(Item(Me.dt740_006.DocumentazioneColumn), value, Me.dt740_006.DocumentazioneColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Documentazione(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Item(Me.dt740_006.DocumentazioneColumn), Me.dt740_006.DocumentazioneColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property EsNaviPescaC5() As System.Int64
            Get
                Return GetFieldlong(Item(Me.dt740_006.EsNaviPescaC5Column), Me.dt740_006.EsNaviPescaC5Column.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                SetField(Item(Me.dt740_006.EsNaviPescaC5Column), value, Me.dt740_006.EsNaviPescaC5Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property EsNaviPescaC5(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Item(Me.dt740_006.EsNaviPescaC5Column), Me.dt740_006.EsNaviPescaC5Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property NaviRegistroInt() As System.Int64
            Get
                Return GetFieldlong(Item(Me.dt740_006.NaviRegistroIntColumn), Me.dt740_006.NaviRegistroIntColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                SetField(Item(Me.dt740_006.NaviRegistroIntColumn), value, Me.dt740_006.NaviRegistroIntColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NaviRegistroInt(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Item(Me.dt740_006.NaviRegistroIntColumn), Me.dt740_006.NaviRegistroIntColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property NaviCrociera() As System.Int64
            Get
                Return GetFieldlong(Item(Me.dt740_006.NaviCrocieraColumn), Me.dt740_006.NaviCrocieraColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                SetField(Item(Me.dt740_006.NaviCrocieraColumn), value, Me.dt740_006.NaviCrocieraColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NaviCrociera(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Item(Me.dt740_006.NaviCrocieraColumn), Me.dt740_006.NaviCrocieraColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property AttTrasfTerrStato() As System.Int64
            Get
                Return GetFieldlong(Item(Me.dt740_006.AttTrasfTerrStatoColumn), Me.dt740_006.AttTrasfTerrStatoColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                SetField(Item(Me.dt740_006.AttTrasfTerrStatoColumn), value, Me.dt740_006.AttTrasfTerrStatoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AttTrasfTerrStato(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Item(Me.dt740_006.AttTrasfTerrStatoColumn), Me.dt740_006.AttTrasfTerrStatoColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' ReddEsenteTOT is a stored column like the others: its getter reads one cell and adds up
        ''' no other properties, so keeping it in line with related columns is up to the code that
        ''' sets it.
        ''' </summary>
        Public Property ReddEsenteTOT() As System.Int64
            Get
                Return GetFieldlong(Item(Me.dt740_006.ReddEsenteTOTColumn), Me.dt740_006.ReddEsenteTOTColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                SetField(Item(Me.dt740_006.ReddEsenteTOTColumn), value, Me.dt740_006.ReddEsenteTOTColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ReddEsenteTOT(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Item(Me.dt740_006.ReddEsenteTOTColumn), Me.dt740_006.ReddEsenteTOTColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' A value with a fractional part must be converted by the caller before assignment, since
        ''' Decimal to Int64 is narrowing and only IrapIndedAli is declared as Decimal.
        ''' </summary>
        Public Property DiffCambiDim() As System.Int64
            Get
                Return GetFieldlong(Item(Me.dt740_006.DiffCambiDimColumn), Me.dt740_006.DiffCambiDimColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                SetField(Item(Me.dt740_006.DiffCambiDimColumn), value, Me.dt740_006.DiffCambiDimColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property DiffCambiDim(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Item(Me.dt740_006.DiffCambiDimColumn), Me.dt740_006.DiffCambiDimColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Names that share a stem but differ in suffix, such as RimanOp_SP_ENC and RimanenzaSC_SP,
        ''' each have their own column object, so they never read or write the same cell.
        ''' </summary>
        Public Property RimanOp_SP_ENC() As System.Int64
            Get
                Return GetFieldlong(Item(Me.dt740_006.RimanOp_SP_ENCColumn), Me.dt740_006.RimanOp_SP_ENCColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                SetField(Item(Me.dt740_006.RimanOp_SP_ENCColumn), value, Me.dt740_006.RimanOp_SP_ENCColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RimanOp_SP_ENC(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Item(Me.dt740_006.RimanOp_SP_ENCColumn), Me.dt740_006.RimanOp_SP_ENCColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property RimanenzaSC_SP() As System.Int64
            Get
                Return GetFieldlong(Item(Me.dt740_006.RimanenzaSC_SPColumn), Me.dt740_006.RimanenzaSC_SPColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                SetField(Item(Me.dt740_006.RimanenzaSC_SPColumn), value, Me.dt740_006.RimanenzaSC_SPColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RimanenzaSC_SP(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Item(Me.dt740_006.RimanenzaSC_SPColumn), Me.dt740_006.RimanenzaSC_SPColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property CompNegSC_SP() As System.Int64
            Get
                Return GetFieldlong(Item(Me.dt740_006.CompNegSC_SPColumn), Me.dt740_006.CompNegSC_SPColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                SetField(Item(Me.dt740_006.CompNegSC_SPColumn), value, Me.dt740_006.CompNegSC_SPColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CompNegSC_SP(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Item(Me.dt740_006.CompNegSC_SPColumn), Me.dt740_006.CompNegSC_SPColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Nothing in these accessors recomputes CompNegTOT when CompNegSC_SP is set; the two cells
        ''' change only through their own setters.
        ''' </summary>
        Public Property CompNegTOT() As System.Int64
            Get
                Return GetFieldlong(Item(Me.dt740_006.CompNegTOTColumn), Me.dt740_006.CompNegTOTColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                SetField(Item(Me.dt740_006.CompNegTOTColumn), value, Me.dt740_006.CompNegTOTColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CompNegTOT(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Item(Me.dt740_006.CompNegTOTColumn), Me.dt740_006.CompNegTOTColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' NumGGIta and NumGGEst are the only Int16 columns and the only ones without a bolNegative
        ''' overload; GetFieldShort takes just the cell and the column name.
        ''' </summary>
        Public Property NumGGIta() As System.Int16
            Get
                ' With two arguments only, this read passes no flag, so this class offers no
                ' flagged read for either day count.
                Return GetFieldShort(Item(Me.dt740_006.NumGGItaColumn), Me.dt740_006.NumGGItaColumn.ColumnName)
            End Get
            Set(ByVal value As System.Int16)
                ' The setter accepts Int16, so a value must fit in -32768 to 32767; converting a
                ' larger Integer with CShort throws OverflowException.
                SetField(Item(Me.dt740_006.NumGGItaColumn), value, Me.dt740_006.NumGGItaColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' NumGGEst mirrors NumGGIta exactly, reading with GetFieldShort and writing with SetField,
        ''' and differs only in its column.
        ''' </summary>
        Public Property NumGGEst() As System.Int16
            Get
                Return GetFieldShort(Item(Me.dt740_006.NumGGEstColumn), Me.dt740_006.NumGGEstColumn.ColumnName)
            End Get
            Set(ByVal value As System.Int16)
                SetField(Item(Me.dt740_006.NumGGEstColumn), value, Me.dt740_006.NumGGEstColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The C-prefixed columns return to the Int64 pair pattern: a read-write property that
        ''' passes False and a read-only overload taking bolNegative.
        ''' </summary>
        Public Property C06SpeseMan() As System.Int64
            Get
                Return GetFieldlong(Item(Me.dt740_006.C06SpeseManColumn), Me.dt740_006.C06SpeseManColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                SetField(Item(Me.dt740_006.C06SpeseManColumn), value, Me.dt740_006.C06SpeseManColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property C06SpeseMan(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Item(Me.dt740_006.C06SpeseManColumn), Me.dt740_006.C06SpeseManColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property C07AbPrinc() As System.Int64
            Get
                Return GetFieldlong(Item(Me.dt740_006.C07AbPrincColumn), Me.dt740_006.C07AbPrincColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                SetField(Item(Me.dt740_006.C07AbPrincColumn), value, Me.dt740_006.C07AbPrincColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property C07AbPrinc(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Item(Me.dt740_006.C07AbPrincColumn), Me.dt740_006.C07AbPrincColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' C08C1093 and C08C1094 are separate columns with separate column objects, so setting one
        ''' leaves the other's cell untouched by this code.
        ''' </summary>
        Public Property C08C1093() As System.Int64
            Get
                Return GetFieldlong(Item(Me.dt740_006.C08C1093Column), Me.dt740_006.C08C1093Column.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                SetField(Item(Me.dt740_006.C08C1093Column), value, Me.dt740_006.C08C1093Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property C08C1093(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Item(Me.dt740_006.C08C1093Column), Me.dt740_006.C08C1093Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property C08C1094() As System.Int64
            Get
                Return GetFieldlong(Item(Me.dt740_006.C08C1094Column), Me.dt740_006.C08C1094Column.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                SetField(Item(Me.dt740_006.C08C1094Column), value, Me.dt740_006.C08C1094Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Like every getter here, this overload keeps no cache and calls Item again on each read,
        ''' so it always reflects the row's current cell.
        ''' </summary>
        Public ReadOnly Property C08C1094(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Item(Me.dt740_006.C08C1094Column), Me.dt740_006.C08C1094Column.ColumnName, bolNegative)
            End Get
        End Property
    End Class
End Class
