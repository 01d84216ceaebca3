' Exposes each amount column of the _IMP_072 row type as a typed Long property, so calling code
' reads and writes fields by name instead of indexing the row itself. Every getter fetches the raw
' cell through the row's default indexer with a column object from dtIMP_072, then hands that
' cell, the same column's name and a bolNegative flag to GetFieldlong, which produces the Long.
' Setters pass the new value, the cell and the column name to SetField. Most columns come as a
' pair: a read/write property whose getter fixes the flag at False, and a read-only overload that
' lets the caller choose the flag.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraIMP_Dichiarazione
    Inherits DataSetBase

    Partial Public Class _IMP_072Row
        Inherits DataRowBase

        ''' <summary>
        ''' AltreSpeseDim is declared here only in its parameterized, read-only form, so every read
        ''' must supply bolNegative explicitly and the field cannot be assigned through this
        ''' property.
        ''' </summary>
        Public ReadOnly Property AltreSpeseDim(ByVal bolNegative As Boolean) As Long
            Get
                ' Both the cell and the name come from the same column object, so the value and
                ' the label GetFieldlong receives cannot drift apart even if the column is renamed
                ' in the table definition.
                Return GetFieldlong(Me(dtIMP_072.AltreSpeseDimColumn), dtIMP_072.AltreSpeseDimColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' VB resolves SpRapprDedC1 with no arguments to this read/write property and
        ''' SpRapprDedC1(x) to the read-only overload below, which is why the two can share one
        ''' name.
        ''' </summary>
        Public Property SpRapprDedC1() As Long
            Get
                ' Fixing the flag at False makes this getter return exactly what
                ' SpRapprDedC1(False) returns, since both issue the identical GetFieldlong call.
                Return GetFieldlong(Me(dtIMP_072.SpRapprDedC1Column), dtIMP_072.SpRapprDedC1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The setter takes no flag: Value goes to SetField as given, and any conversion or
                ' checking of it is left to SetField.
                SetField(Me(dtIMP_072.SpRapprDedC1Column), Value, dtIMP_072.SpRapprDedC1Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Passing True is the only way to request the flagged reading of this column; passing
        ''' False matches the parameterless getter.
        ''' </summary>
        Public ReadOnly Property SpRapprDedC1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIMP_072.SpRapprDedC1Column), dtIMP_072.SpRapprDedC1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same pattern as SpRapprDedC1 but bound to SpRapprDedC2Column, so the two values are
        ''' stored in separate cells.
        ''' </summary>
        Public Property SpRapprDedC2() As Long
            Get
                Return GetFieldlong(Me(dtIMP_072.SpRapprDedC2Column), dtIMP_072.SpRapprDedC2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Writes only the SpRapprDedC2 cell; the C1 and C4 columns are untouched by this
                ' call.
                SetField(Me(dtIMP_072.SpRapprDedC2Column), Value, dtIMP_072.SpRapprDedC2Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only because a flag on assignment would have no counterpart in SetField, which
        ''' receives only value, cell and name.
        ''' </summary>
        Public ReadOnly Property SpRapprDedC2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIMP_072.SpRapprDedC2Column), dtIMP_072.SpRapprDedC2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Third member of the SpRapprDed group, mapped to SpRapprDedC4Column; its getter and
        ''' setter must name the same column object, or reads and writes would hit different cells.
        ''' </summary>
        Public Property SpRapprDedC4() As Long
            Get
                Return GetFieldlong(Me(dtIMP_072.SpRapprDedC4Column), dtIMP_072.SpRapprDedC4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Keep the column in the indexer and the column in the name argument identical
                ' when editing; SetField is given both and cannot tell if they disagree.
                SetField(Me(dtIMP_072.SpRapprDedC4Column), Value, dtIMP_072.SpRapprDedC4Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Flag-selectable read of the C4 cell, following the same overload rule as the other
        ''' pairs.
        ''' </summary>
        Public ReadOnly Property SpRapprDedC4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIMP_072.SpRapprDedC4Column), dtIMP_072.SpRapprDedC4Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' First of three ProvNoComp properties (Altro, DaRQ, Unico), each bound to its own column
        ''' and read and written independently.
        ''' </summary>
        Public Property ProvNoCompAltro() As Long
            Get
                Return GetFieldlong(Me(dtIMP_072.ProvNoCompAltroColumn), dtIMP_072.ProvNoCompAltroColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Assigning here changes only the ProvNoCompAltro cell of this row.
                SetField(Me(dtIMP_072.ProvNoCompAltroColumn), Value, dtIMP_072.ProvNoCompAltroColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only overload: callers that need the flagged value of ProvNoCompAltro must use this
        ''' form, since the parameterless getter always sends False.
        ''' </summary>
        Public ReadOnly Property ProvNoCompAltro(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIMP_072.ProvNoCompAltroColumn), dtIMP_072.ProvNoCompAltroColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Bound to ProvNoCompDaRQColumn; the getter reads the cell as it stands in the row and
        ''' computes nothing from other fields.
        ''' </summary>
        Public Property ProvNoCompDaRQ() As Long
            Get
                Return GetFieldlong(Me(dtIMP_072.ProvNoCompDaRQColumn), dtIMP_072.ProvNoCompDaRQColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' SetField receives the cell via Me(...), so the write applies to this row
                ' instance only, not to other rows of the table.
                SetField(Me(dtIMP_072.ProvNoCompDaRQColumn), Value, dtIMP_072.ProvNoCompDaRQColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Flag passed straight through to GetFieldlong without being inspected here.
        ''' </summary>
        Public ReadOnly Property ProvNoCompDaRQ(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIMP_072.ProvNoCompDaRQColumn), dtIMP_072.ProvNoCompDaRQColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Last of the ProvNoComp group, mapped to ProvNoCompUnicoColumn.
        ''' </summary>
        Public Property ProvNoCompUnico() As Long
            Get
                Return GetFieldlong(Me(dtIMP_072.ProvNoCompUnicoColumn), dtIMP_072.ProvNoCompUnicoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIMP_072.ProvNoCompUnicoColumn), Value, dtIMP_072.ProvNoCompUnicoColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only counterpart of ProvNoCompUnico taking the flag.
        ''' </summary>
        Public ReadOnly Property ProvNoCompUnico(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIMP_072.ProvNoCompUnicoColumn), dtIMP_072.ProvNoCompUnicoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' DiffCambiDim pairs a read/write property with a flag overload, unlike AltreSpeseDim near
        ''' the top, which offers only the flag form.
        ''' </summary>
        Public Property DiffCambiDim() As Long
            Get
                Return GetFieldlong(Me(dtIMP_072.DiffCambiDimColumn), dtIMP_072.DiffCambiDimColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Value is passed as a Long; SetField receives it alongside the column name for
                ' that column.
                SetField(Me(dtIMP_072.DiffCambiDimColumn), Value, dtIMP_072.DiffCambiDimColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property DiffCambiDim(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIMP_072.DiffCambiDimColumn), dtIMP_072.DiffCambiDimColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Start of the PlusvPartEs group (DivSucc, BlackLis, Unico); each suffix selects a
        ''' different column object in dtIMP_072.
        ''' </summary>
        Public Property PlusvPartEs_DivSucc() As Long
            Get
                Return GetFieldlong(Me(dtIMP_072.PlusvPartEs_DivSuccColumn), dtIMP_072.PlusvPartEs_DivSuccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIMP_072.PlusvPartEs_DivSuccColumn), Value, dtIMP_072.PlusvPartEs_DivSuccColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' With bolNegative = False this yields the same result as PlusvPartEs_DivSucc without
        ''' arguments.
        ''' </summary>
        Public ReadOnly Property PlusvPartEs_DivSucc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIMP_072.PlusvPartEs_DivSuccColumn), dtIMP_072.PlusvPartEs_DivSuccColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Note the column is PlusvPartEs_BlackLisColumn; other blacklist fields below spell the
        ''' suffix BlackList, so use each name exactly as written.
        ''' </summary>
        Public Property PlusvPartEs_BlackLis() As Long
            Get
                Return GetFieldlong(Me(dtIMP_072.PlusvPartEs_BlackLisColumn), dtIMP_072.PlusvPartEs_BlackLisColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIMP_072.PlusvPartEs_BlackLisColumn), Value, dtIMP_072.PlusvPartEs_BlackLisColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PlusvPartEs_BlackLis(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIMP_072.PlusvPartEs_BlackLisColumn), dtIMP_072.PlusvPartEs_BlackLisColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Third PlusvPartEs field, mapped to PlusvPartEs_UnicoColumn.
        ''' </summary>
        Public Property PlusvPartEs_Unico() As Long
            Get
                Return GetFieldlong(Me(dtIMP_072.PlusvPartEs_UnicoColumn), dtIMP_072.PlusvPartEs_UnicoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIMP_072.PlusvPartEs_UnicoColumn), Value, dtIMP_072.PlusvPartEs_UnicoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PlusvPartEs_Unico(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIMP_072.PlusvPartEs_UnicoColumn), dtIMP_072.PlusvPartEs_UnicoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' DivIncassati opens the dividend fields; like the others it only maps one column and
        ''' derives nothing from DivEsclusi or blacklist values.
        ''' </summary>
        Public Property DivIncassati() As Long
            Get
                Return GetFieldlong(Me(dtIMP_072.DivIncassatiColumn), dtIMP_072.DivIncassatiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIMP_072.DivIncassatiColumn), Value, dtIMP_072.DivIncassatiColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property DivIncassati(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIMP_072.DivIncassatiColumn), dtIMP_072.DivIncassatiColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Mapped to DivEsclusi_DivSuccColumn; distinct from DivEsclusi_BlackList and
        ''' DivEsclusi_Unico further down despite the shared prefix.
        ''' </summary>
        Public Property DivEsclusi_DivSucc() As Long
            Get
                Return GetFieldlong(Me(dtIMP_072.DivEsclusi_DivSuccColumn), dtIMP_072.DivEsclusi_DivSuccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIMP_072.DivEsclusi_DivSuccColumn), Value, dtIMP_072.DivEsclusi_DivSuccColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property DivEsclusi_DivSucc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIMP_072.DivEsclusi_DivSuccColumn), dtIMP_072.DivEsclusi_DivSuccColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' DivInc_BlackList and DivEscl_BlackList below use abbreviated prefixes and are separate
        ''' columns from DivIncassati and DivEsclusi_BlackList.
        ''' </summary>
        Public Property DivInc_BlackList() As Long
            Get
                Return GetFieldlong(Me(dtIMP_072.DivInc_BlackListColumn), dtIMP_072.DivInc_BlackListColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIMP_072.DivInc_BlackListColumn), Value, dtIMP_072.DivInc_BlackListColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property DivInc_BlackList(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIMP_072.DivInc_BlackListColumn), dtIMP_072.DivInc_BlackListColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Bound to DivEscl_BlackListColumn; not to be confused with DivEsclusi_BlackListColumn
        ''' used at the property further down.
        ''' </summary>
        Public Property DivEscl_BlackList() As Long
            Get
                Return GetFieldlong(Me(dtIMP_072.DivEscl_BlackListColumn), dtIMP_072.DivEscl_BlackListColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIMP_072.DivEscl_BlackListColumn), Value, dtIMP_072.DivEscl_BlackListColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property DivEscl_BlackList(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIMP_072.DivEscl_BlackListColumn), dtIMP_072.DivEscl_BlackListColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Blacklist interest fields start here, each tied to its own column through the same
        ''' getter and setter pattern.
        ''' </summary>
        Public Property UtiliInt_BlackList() As Long
            Get
                Return GetFieldlong(Me(dtIMP_072.UtiliInt_BlackListColumn), dtIMP_072.UtiliInt_BlackListColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIMP_072.UtiliInt_BlackListColumn), Value, dtIMP_072.UtiliInt_BlackListColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property UtiliInt_BlackList(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIMP_072.UtiliInt_BlackListColumn), dtIMP_072.UtiliInt_BlackListColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' EsclInt_BlackList and IntEsclusi_BlackList below are two different columns with similar
        ''' names; changing one property's column reference must not be copied into the other.
        ''' </summary>
        Public Property EsclInt_BlackList() As Long
            Get
                Return GetFieldlong(Me(dtIMP_072.EsclInt_BlackListColumn), dtIMP_072.EsclInt_BlackListColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIMP_072.EsclInt_BlackListColumn), Value, dtIMP_072.EsclInt_BlackListColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property EsclInt_BlackList(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIMP_072.EsclInt_BlackListColumn), dtIMP_072.EsclInt_BlackListColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Uses DivEsclusi_BlackListColumn, the long-prefix column, separate from DivEscl_BlackList
        ''' above.
        ''' </summary>
        Public Property DivEsclusi_BlackList() As Long
            Get
                Return GetFieldlong(Me(dtIMP_072.DivEsclusi_BlackListColumn), dtIMP_072.DivEsclusi_BlackListColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIMP_072.DivEsclusi_BlackListColumn), Value, dtIMP_072.DivEsclusi_BlackListColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property DivEsclusi_BlackList(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIMP_072.DivEsclusi_BlackListColumn), dtIMP_072.DivEsclusi_BlackListColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Mapped to IntEsclusi_BlackListColumn.
        ''' </summary>
        Public Property IntEsclusi_BlackList() As Long
            Get
                Return GetFieldlong(Me(dtIMP_072.IntEsclusi_BlackListColumn), dtIMP_072.IntEsclusi_BlackListColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIMP_072.IntEsclusi_BlackListColumn), Value, dtIMP_072.IntEsclusi_BlackListColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property IntEsclusi_BlackList(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIMP_072.IntEsclusi_BlackListColumn), dtIMP_072.IntEsclusi_BlackListColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Unico variant of DivEsclusi, mapped to DivEsclusi_UnicoColumn.
        ''' </summary>
        Public Property DivEsclusi_Unico() As Long
            Get
                Return GetFieldlong(Me(dtIMP_072.DivEsclusi_UnicoColumn), dtIMP_072.DivEsclusi_UnicoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIMP_072.DivEsclusi_UnicoColumn), Value, dtIMP_072.DivEsclusi_UnicoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property DivEsclusi_Unico(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIMP_072.DivEsclusi_UnicoColumn), dtIMP_072.DivEsclusi_UnicoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' UtiPrivUnico follows the same pairing: getter with False, setter via SetField, and a
        ''' flag overload.
        ''' </summary>
        Public Property UtiPrivUnico() As Long
            Get
                Return GetFieldlong(Me(dtIMP_072.UtiPrivUnicoColumn), dtIMP_072.UtiPrivUnicoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIMP_072.UtiPrivUnicoColumn), Value, dtIMP_072.UtiPrivUnicoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property UtiPrivUnico(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIMP_072.UtiPrivUnicoColumn), dtIMP_072.UtiPrivUnicoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' ReddAgevDaCTRLT is declared here only as a read/write property, so its reads always go
        ''' through GetFieldlong with the flag at False.
        ''' </summary>
        Public Property ReddAgevDaCTRLT() As Long
            Get
                Return GetFieldlong(Me(dtIMP_072.ReddAgevDaCTRLTColumn), dtIMP_072.ReddAgevDaCTRLTColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Writes the ReddAgevDaCTRLT cell through SetField like every other setter in this
                ' row class.
                SetField(Me(dtIMP_072.ReddAgevDaCTRLTColumn), Value, dtIMP_072.ReddAgevDaCTRLTColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
