' Extends a typed data set's row class with strongly typed properties, one per column of the table
' reached through dt740_004. Each Long property reads through GetFieldlong and writes through
' SetField. It passes the current cell value, the value to store and the column's name, so
' conversion and change handling are left to those base-class helpers. Most Long columns appear
' twice: a read/write property that passes False as the third GetFieldlong argument, and a
' read-only overload that forwards the caller's bolNegative unchanged. Both forms read the same
' cell, so a value written through one is what the other returns.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_004
    Inherits DataSetBase

    Partial Public Class _740_004Row
        Inherits DataRowBase

        ''' <summary>
        ''' Read/write accessor whose getter fixes the GetFieldlong flag at False; callers needing
        ''' the other behaviour must use the Boolean overload below. Visual Basic picks between the
        ''' two only by argument list, so row.PerdNoCompIll selects this one and
        ''' row.PerdNoCompIll(True) the read-only one.
        ''' </summary>
        Public Property PerdNoCompIll() As Long
            Get
                ' The column object is used twice: once to fetch the cell through the row's
                ' default indexer, and once for its ColumnName. Both must name the same column, or
                ' one column's value would be reported under another column's name.
                Return GetFieldlong(Me(Me.dt740_004.PerdNoCompIllColumn), Me.dt740_004.PerdNoCompIllColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' SetField receives the cell's present content first, then the new Long, then the
                ' column name, so the helper has the old value, the new value and the name
                ' together. The property adds no range or sign check of its own; any Long is
                ' handed on as given.
                Me.SetField(Me(Me.dt740_004.PerdNoCompIllColumn), Value, Me.dt740_004.PerdNoCompIllColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload with no setter, so writes always go through the parameterless form
        ''' above. For example, PerdNoCompIll(False) makes exactly the same GetFieldlong call as
        ''' PerdNoCompIll, and only a True argument leads to a different call.
        ''' </summary>
        Public ReadOnly Property PerdNoCompIll(ByVal bolNegative As Boolean) As Long
            Get
                ' bolNegative is forwarded untouched, so its effect on the returned number is
                ' decided entirely inside GetFieldlong.
                Return GetFieldlong(Me(Me.dt740_004.PerdNoCompIllColumn), Me.dt740_004.PerdNoCompIllColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' ErogLib_c1 and ErogLib_c2 below are separate columns with identical access code. A value
        ''' stored through one suffix is never seen through the other.
        ''' </summary>
        Public Property ErogLib_c1() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_004.ErogLib_c1Column), Me.dt740_004.ErogLib_c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_004.ErogLib_c1Column), Value, Me.dt740_004.ErogLib_c1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same overload rule as above: False here gives the plain getter's result, and only True
        ''' changes the GetFieldlong call.
        ''' </summary>
        Public ReadOnly Property ErogLib_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_004.ErogLib_c1Column), Me.dt740_004.ErogLib_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ErogLib_c2() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_004.ErogLib_c2Column), Me.dt740_004.ErogLib_c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_004.ErogLib_c2Column), Value, Me.dt740_004.ErogLib_c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ErogLib_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_004.ErogLib_c2Column), Me.dt740_004.ErogLib_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' ProvEse_c1 and ProvEse_c2 follow the same pairing as ErogLib. Each suffix maps to its
        ''' own column in dt740_004, and no property reads or combines more than one column.
        ''' </summary>
        Public Property ProvEse_c1() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_004.ProvEse_c1Column), Me.dt740_004.ProvEse_c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_004.ProvEse_c1Column), Value, Me.dt740_004.ProvEse_c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ProvEse_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_004.ProvEse_c1Column), Me.dt740_004.ProvEse_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Each column appears in six places across a property pair: two in the getter, two in the
        ''' setter, two in the overload. When adding or renaming a column, all six must be changed
        ''' together.
        ''' </summary>
        Public Property ProvEse_c2() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_004.ProvEse_c2Column), Me.dt740_004.ProvEse_c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_004.ProvEse_c2Column), Value, Me.dt740_004.ProvEse_c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ProvEse_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_004.ProvEse_c2Column), Me.dt740_004.ProvEse_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' PerdTrasfLim and PerdTrasfPiena below are distinct columns with identical access code.
        ''' Assigning one does not touch the other, even though the names overlap.
        ''' </summary>
        Public Property PerdTrasfLim() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_004.PerdTrasfLimColumn), Me.dt740_004.PerdTrasfLimColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_004.PerdTrasfLimColumn), Value, Me.dt740_004.PerdTrasfLimColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PerdTrasfLim(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_004.PerdTrasfLimColumn), Me.dt740_004.PerdTrasfLimColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Reads with the flag fixed at False; the overload below is the only way to pass True for
        ''' this column.
        ''' </summary>
        Public Property PerdTrasfPiena() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_004.PerdTrasfPienaColumn), Me.dt740_004.PerdTrasfPienaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_004.PerdTrasfPienaColumn), Value, Me.dt740_004.PerdTrasfPienaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PerdTrasfPiena(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_004.PerdTrasfPienaColumn), Me.dt740_004.PerdTrasfPienaColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Standard Long pair for ACE_SP: read/write with False, plus a read-only form taking
        ''' bolNegative.
        ''' </summary>
        Public Property ACE_SP() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_004.ACE_SPColumn), Me.dt740_004.ACE_SPColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_004.ACE_SPColumn), Value, Me.dt740_004.ACE_SPColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ACE_SP(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_004.ACE_SPColumn), Me.dt740_004.ACE_SPColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same Long pattern; nothing in the accessor converts or validates the value, so any check
        ''' on ReddPerd_EncSpPf lives in GetFieldlong, SetField or their callers.
        ''' </summary>
        Public Property ReddPerd_EncSpPf() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_004.ReddPerd_EncSpPfColumn), Me.dt740_004.ReddPerd_EncSpPfColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_004.ReddPerd_EncSpPfColumn), Value, Me.dt740_004.ReddPerd_EncSpPfColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ReddPerd_EncSpPf(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_004.ReddPerd_EncSpPfColumn), Me.dt740_004.ReddPerd_EncSpPfColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' ImpSost follows the same pattern: reads and writes touch only its own column.
        ''' </summary>
        Public Property ImpSost() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_004.ImpSostColumn), Me.dt740_004.ImpSostColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_004.ImpSostColumn), Value, Me.dt740_004.ImpSostColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpSost(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_004.ImpSostColumn), Me.dt740_004.ImpSostColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' ConiugaleCPBc1 to ConiugaleCPBc3 are three independent columns with the same pairing.
        ''' Code that needs their total or comparison must read each property separately.
        ''' </summary>
        Public Property ConiugaleCPBc1() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_004.ConiugaleCPBc1Column), Me.dt740_004.ConiugaleCPBc1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_004.ConiugaleCPBc1Column), Value, Me.dt740_004.ConiugaleCPBc1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ConiugaleCPBc1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_004.ConiugaleCPBc1Column), Me.dt740_004.ConiugaleCPBc1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ConiugaleCPBc2() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_004.ConiugaleCPBc2Column), Me.dt740_004.ConiugaleCPBc2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_004.ConiugaleCPBc2Column), Value, Me.dt740_004.ConiugaleCPBc2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ConiugaleCPBc2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_004.ConiugaleCPBc2Column), Me.dt740_004.ConiugaleCPBc2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ConiugaleCPBc3() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_004.ConiugaleCPBc3Column), Me.dt740_004.ConiugaleCPBc3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_004.ConiugaleCPBc3Column), Value, Me.dt740_004.ConiugaleCPBc3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ConiugaleCPBc3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_004.ConiugaleCPBc3Column), Me.dt740_004.ConiugaleCPBc3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' ConiugalePF keeps the same two-form access: read/write with False, read-only with the
        ''' caller's flag.
        ''' </summary>
        Public Property ConiugalePF() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_004.ConiugalePFColumn), Me.dt740_004.ConiugalePFColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_004.ConiugalePFColumn), Value, Me.dt740_004.ConiugalePFColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ConiugalePF(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_004.ConiugalePFColumn), Me.dt740_004.ConiugalePFColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Standard Long pair for ReddImprPF; the setter's second argument is the Long as given,
        ''' with no rounding or sign change here.
        ''' </summary>
        Public Property ReddImprPF() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_004.ReddImprPFColumn), Me.dt740_004.ReddImprPFColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_004.ReddImprPFColumn), Value, Me.dt740_004.ReddImprPFColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ReddImprPF(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_004.ReddImprPFColumn), Me.dt740_004.ReddImprPFColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' PerditeComp_c1 to PerditeComp_c4 are four separate columns. Each has its own read/write
        ''' property and its own bolNegative overload, so eight members cover the series.
        ''' </summary>
        Public Property PerditeComp_c1() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_004.PerditeComp_c1Column), Me.dt740_004.PerditeComp_c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_004.PerditeComp_c1Column), Value, Me.dt740_004.PerditeComp_c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PerditeComp_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_004.PerditeComp_c1Column), Me.dt740_004.PerditeComp_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property PerditeComp_c2() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_004.PerditeComp_c2Column), Me.dt740_004.PerditeComp_c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_004.PerditeComp_c2Column), Value, Me.dt740_004.PerditeComp_c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PerditeComp_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_004.PerditeComp_c2Column), Me.dt740_004.PerditeComp_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Third of the PerditeComp series; like the others, its overload differs from the plain
        ''' getter only in the third GetFieldlong argument.
        ''' </summary>
        Public Property PerditeComp_c3() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_004.PerditeComp_c3Column), Me.dt740_004.PerditeComp_c3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_004.PerditeComp_c3Column), Value, Me.dt740_004.PerditeComp_c3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PerditeComp_c3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_004.PerditeComp_c3Column), Me.dt740_004.PerditeComp_c3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property PerditeComp_c4() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_004.PerditeComp_c4Column), Me.dt740_004.PerditeComp_c4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_004.PerditeComp_c4Column), Value, Me.dt740_004.PerditeComp_c4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PerditeComp_c4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_004.PerditeComp_c4Column), Me.dt740_004.PerditeComp_c4Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Reddito_ENC_PF uses the same Long pair. Both forms must keep pointing at
        ''' Reddito_ENC_PFColumn, or the read-only overload would silently return another column's
        ''' cell.
        ''' </summary>
        Public Property Reddito_ENC_PF() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_004.Reddito_ENC_PFColumn), Me.dt740_004.Reddito_ENC_PFColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_004.Reddito_ENC_PFColumn), Value, Me.dt740_004.Reddito_ENC_PFColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Reddito_ENC_PF(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_004.Reddito_ENC_PFColumn), Me.dt740_004.Reddito_ENC_PFColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' RitNonUtil holds the Long amount; the Short RitNonUtil_Flag below is stored in a
        ''' separate column. Writing one never updates the other, so callers keep them in step
        ''' themselves.
        ''' </summary>
        Public Property RitNonUtil() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_004.RitNonUtilColumn), Me.dt740_004.RitNonUtilColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_004.RitNonUtilColumn), Value, Me.dt740_004.RitNonUtilColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RitNonUtil(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_004.RitNonUtilColumn), Me.dt740_004.RitNonUtilColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Short rather than Long: it reads through GetFieldShort, which takes only the cell and
        ''' the column name, so this column has no bolNegative overload. The setter still calls the
        ''' same SetField, now with a Short. A caller converting a Long must stay within the Short
        ''' range of -32768 to 32767, or the conversion fails before SetField is reached.
        ''' </summary>
        Public Property RitNonUtil_Flag() As Short
            Get
                Return GetFieldShort(Me(Me.dt740_004.RitNonUtil_FlagColumn), Me.dt740_004.RitNonUtil_FlagColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dt740_004.RitNonUtil_FlagColumn), Value, Me.dt740_004.RitNonUtil_FlagColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' RendACE has only the read/write form, so its getter always passes False to GetFieldlong.
        ''' A caller cannot request the bolNegative behaviour for this column through this class.
        ''' </summary>
        Public Property RendACE() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_004.RendACEColumn), Me.dt740_004.RendACEColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Writes follow the same SetField order as the other Long columns: current cell,
                ' new value, then column name.
                Me.SetField(Me(Me.dt740_004.RendACEColumn), Value, Me.dt740_004.RendACEColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
