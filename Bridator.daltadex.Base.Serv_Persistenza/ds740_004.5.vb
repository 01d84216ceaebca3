' Typed row access for the dataset: the nested _740_004Row class maps each of its properties onto
' one column of the table reached through dt740_004, taking the column object from that member on
' every read and write. Each Long column has a read/write property and a read-only overload with a
' bolNegative flag. The read/write property reads through GetFieldlong with the flag fixed at
' False, and the overload forwards the caller's flag to the same call. Writes go through SetField
' with the cell's current value, the new value and the column name. The two Short columns read
' through GetFieldShort, which takes no flag, and have no overload.
Partial Public Class ds740_004
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_004Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        ''' <summary>
        ''' Read/write view of the Fabbricati column; it differs from the overload below only in
        ''' that it hard-codes False where the overload passes bolNegative.
        ''' </summary>
        Public Property Fabbricati() As Long
            Get
                ' The cell is fetched through the row indexer with the column object, and the
                ' column name travels alongside, so GetFieldlong receives both the raw value and
                ' its label.
                Return Me.GetFieldlong(Me(Me.dt740_004.FabbricatiColumn), Me.dt740_004.FabbricatiColumn.ColumnName, False)
            End Get
            Set
                ' SetField is given the cell's value as it stands before the assignment, then the
                ' incoming value and the column name; storing the value in the row is left to
                ' SetField.
                Me.SetField(Me(Me.dt740_004.FabbricatiColumn), value, Me.dt740_004.FabbricatiColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' VB allows properties to be overloaded on parameters, so Fabbricati and Fabbricati(True)
        ''' resolve to different members; this one has no setter, so assignments must use the
        ''' parameterless form.
        ''' </summary>
        Public ReadOnly Property Fabbricati(ByVal bolNegative As Boolean) As Long
            Get
                ' Same call as the plain getter with the caller's flag in place of False;
                ' Fabbricati(False) and Fabbricati therefore return the same result for the same
                ' cell.
                Return Me.GetFieldlong(Me(Me.dt740_004.FabbricatiColumn), Me.dt740_004.FabbricatiColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' CompPosDivAltriPF repeats the get/set pattern; its column is looked up on dt740_004 at
        ''' each access rather than held in a field of the row.
        ''' </summary>
        Public Property CompPosDivAltriPF() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.CompPosDivAltriPFColumn), Me.dt740_004.CompPosDivAltriPFColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_004.CompPosDivAltriPFColumn), value, Me.dt740_004.CompPosDivAltriPFColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Flagged read of CompPosDivAltriPF; only the third argument to GetFieldlong changes.
        ''' </summary>
        Public ReadOnly Property CompPosDivAltriPF(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.CompPosDivAltriPFColumn), Me.dt740_004.CompPosDivAltriPFColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' CompPosDivAltAPF and CompPosDivAltriPF differ by a few letters but point at different
        ''' columns; check which one a caller means before editing either.
        ''' </summary>
        Public Property CompPosDivAltAPF() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.CompPosDivAltAPFColumn), Me.dt740_004.CompPosDivAltAPFColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_004.CompPosDivAltAPFColumn), value, Me.dt740_004.CompPosDivAltAPFColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property CompPosDivAltAPF(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.CompPosDivAltAPFColumn), Me.dt740_004.CompPosDivAltAPFColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' TotCompPosPF is read from its own stored cell; the getter does not add up other columns,
        ''' so its value is whatever was last assigned.
        ''' </summary>
        Public Property TotCompPosPF() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.TotCompPosPFColumn), Me.dt740_004.TotCompPosPFColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_004.TotCompPosPFColumn), value, Me.dt740_004.TotCompPosPFColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The flagged overload of TotCompPosPF follows the same rule: only bolNegative reaches
        ''' GetFieldlong differently.
        ''' </summary>
        Public ReadOnly Property TotCompPosPF(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.TotCompPosPFColumn), Me.dt740_004.TotCompPosPFColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' TotAltriCompPos, like the other Tot properties, is a plain stored column with the
        ''' standard getter, setter and flagged overload.
        ''' </summary>
        Public Property TotAltriCompPos() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.TotAltriCompPosColumn), Me.dt740_004.TotAltriCompPosColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_004.TotAltriCompPosColumn), value, Me.dt740_004.TotAltriCompPosColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotAltriCompPos(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.TotAltriCompPosColumn), Me.dt740_004.TotAltriCompPosColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' ReddArt32 follows the same pattern; its setter and both getters must keep pointing at
        ''' ReddArt32Column so the value read is the value written.
        ''' </summary>
        Public Property ReddArt32() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.ReddArt32Column), Me.dt740_004.ReddArt32Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_004.ReddArt32Column), value, Me.dt740_004.ReddArt32Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ReddArt32(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.ReddArt32Column), Me.dt740_004.ReddArt32Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' TotCompPos is separate from TotCompPosPF; each has its own column and setting one leaves
        ''' the other unchanged here.
        ''' </summary>
        Public Property TotCompPos() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.TotCompPosColumn), Me.dt740_004.TotCompPosColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_004.TotCompPosColumn), value, Me.dt740_004.TotCompPosColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotCompPos(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.TotCompPosColumn), Me.dt740_004.TotCompPosColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The EsistIniziali columns for Art92, Art93 and Art94 are independent cells; assigning
        ''' one does not touch the others or TotEsistIniziali.
        ''' </summary>
        Public Property EsistInizialiArt92() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.EsistInizialiArt92Column), Me.dt740_004.EsistInizialiArt92Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_004.EsistInizialiArt92Column), value, Me.dt740_004.EsistInizialiArt92Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property EsistInizialiArt92(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.EsistInizialiArt92Column), Me.dt740_004.EsistInizialiArt92Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Same shape as EsistInizialiArt92, bound to EsistInizialiArt93Column in all three
        ''' accessors.
        ''' </summary>
        Public Property EsistInizialiArt93() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.EsistInizialiArt93Column), Me.dt740_004.EsistInizialiArt93Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_004.EsistInizialiArt93Column), value, Me.dt740_004.EsistInizialiArt93Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property EsistInizialiArt93(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.EsistInizialiArt93Column), Me.dt740_004.EsistInizialiArt93Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Same shape again, bound to EsistInizialiArt94Column.
        ''' </summary>
        Public Property EsistInizialiArt94() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.EsistInizialiArt94Column), Me.dt740_004.EsistInizialiArt94Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_004.EsistInizialiArt94Column), value, Me.dt740_004.EsistInizialiArt94Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property EsistInizialiArt94(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.EsistInizialiArt94Column), Me.dt740_004.EsistInizialiArt94Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' TotEsistIniziali is stored, not derived; the getter returns the stored cell and does not
        ''' sum the three EsistIniziali properties above.
        ''' </summary>
        Public Property TotEsistIniziali() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.TotEsistInizialiColumn), Me.dt740_004.TotEsistInizialiColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_004.TotEsistInizialiColumn), value, Me.dt740_004.TotEsistInizialiColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotEsistIniziali(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.TotEsistInizialiColumn), Me.dt740_004.TotEsistInizialiColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' CostiMatPrime uses the standard Long accessors with the flagged overload.
        ''' </summary>
        Public Property CostiMatPrime() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.CostiMatPrimeColumn), Me.dt740_004.CostiMatPrimeColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_004.CostiMatPrimeColumn), value, Me.dt740_004.CostiMatPrimeColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property CostiMatPrime(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.CostiMatPrimeColumn), Me.dt740_004.CostiMatPrimeColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' AltreSpeseLavDip uses the standard Long accessors; it is distinct from TotSpeseLavDip
        ''' and G15SpeLavDip further down.
        ''' </summary>
        Public Property AltreSpeseLavDip() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.AltreSpeseLavDipColumn), Me.dt740_004.AltreSpeseLavDipColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_004.AltreSpeseLavDipColumn), value, Me.dt740_004.AltreSpeseLavDipColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AltreSpeseLavDip(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.AltreSpeseLavDipColumn), Me.dt740_004.AltreSpeseLavDipColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' NumGGIta is Short, so it reads through GetFieldShort with no sign flag and has no
        ''' bolNegative overload. The Short range is -32768 to 32767, so converting 400 succeeds,
        ''' while converting 40000 fails with an OverflowException in the caller before SetField
        ''' runs.
        ''' </summary>
        Public Property NumGGIta() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_004.NumGGItaColumn), Me.dt740_004.NumGGItaColumn.ColumnName)
            End Get
            Set
                ' The setter keeps the same three-argument SetField shape as the Long properties;
                ' only the property type differs.
                Me.SetField(Me(Me.dt740_004.NumGGItaColumn), value, Me.dt740_004.NumGGItaColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' NumGGEst mirrors NumGGIta: a Short type, GetFieldShort without a flag, and no read-only
        ''' overload.
        ''' </summary>
        Public Property NumGGEst() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_004.NumGGEstColumn), Me.dt740_004.NumGGEstColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_004.NumGGEstColumn), value, Me.dt740_004.NumGGEstColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' SpeTrasCorr returns to the Long pattern, including the bolNegative overload.
        ''' </summary>
        Public Property SpeTrasCorr() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.SpeTrasCorrColumn), Me.dt740_004.SpeTrasCorrColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_004.SpeTrasCorrColumn), value, Me.dt740_004.SpeTrasCorrColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SpeTrasCorr(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.SpeTrasCorrColumn), Me.dt740_004.SpeTrasCorrColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' DedComplessiva is a stored Long column with the usual pair of getters and one setter.
        ''' </summary>
        Public Property DedComplessiva() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.DedComplessivaColumn), Me.dt740_004.DedComplessivaColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_004.DedComplessivaColumn), value, Me.dt740_004.DedComplessivaColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property DedComplessiva(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.DedComplessivaColumn), Me.dt740_004.DedComplessivaColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' TotSpeseLavDip is read from its own cell; it is not computed from AltreSpeseLavDip or
        ''' the G15 properties.
        ''' </summary>
        Public Property TotSpeseLavDip() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.TotSpeseLavDipColumn), Me.dt740_004.TotSpeseLavDipColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_004.TotSpeseLavDipColumn), value, Me.dt740_004.TotSpeseLavDipColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotSpeseLavDip(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.TotSpeseLavDipColumn), Me.dt740_004.TotSpeseLavDipColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' G15SpeLavDip, G15DiCuiProf, G15DiCuiTerzi and G15CoCoCo each map to their own column;
        ''' none of their getters reads another's column.
        ''' </summary>
        Public Property G15SpeLavDip() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.G15SpeLavDipColumn), Me.dt740_004.G15SpeLavDipColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_004.G15SpeLavDipColumn), value, Me.dt740_004.G15SpeLavDipColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G15SpeLavDip(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.G15SpeLavDipColumn), Me.dt740_004.G15SpeLavDipColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' G15DiCuiProf uses the standard Long accessors bound to G15DiCuiProfColumn.
        ''' </summary>
        Public Property G15DiCuiProf() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.G15DiCuiProfColumn), Me.dt740_004.G15DiCuiProfColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_004.G15DiCuiProfColumn), value, Me.dt740_004.G15DiCuiProfColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G15DiCuiProf(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.G15DiCuiProfColumn), Me.dt740_004.G15DiCuiProfColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' G15DiCuiTerzi uses the standard Long accessors bound to G15DiCuiTerziColumn.
        ''' </summary>
        Public Property G15DiCuiTerzi() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.G15DiCuiTerziColumn), Me.dt740_004.G15DiCuiTerziColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_004.G15DiCuiTerziColumn), value, Me.dt740_004.G15DiCuiTerziColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G15DiCuiTerzi(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.G15DiCuiTerziColumn), Me.dt740_004.G15DiCuiTerziColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' G15CoCoCo uses the same pattern; keep the column object and its ColumnName from the same
        ''' dt740_004 member so the label matches the cell read.
        ''' </summary>
        Public Property G15CoCoCo() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.G15CoCoCoColumn), Me.dt740_004.G15CoCoCoColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_004.G15CoCoCoColumn), value, Me.dt740_004.G15CoCoCoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G15CoCoCo(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.G15CoCoCoColumn), Me.dt740_004.G15CoCoCoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' UtiliAssociati follows the pattern used throughout. A new column would need the same
        ''' pair: both getters and the setter pointing at one dt740_004 column property, with the
        ''' name taken from ColumnName rather than a literal.
        ''' </summary>
        Public Property UtiliAssociati() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.UtiliAssociatiColumn), Me.dt740_004.UtiliAssociatiColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_004.UtiliAssociatiColumn), value, Me.dt740_004.UtiliAssociatiColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Flagged read of UtiliAssociati; with bolNegative False it matches the plain getter.
        ''' </summary>
        Public ReadOnly Property UtiliAssociati(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.UtiliAssociatiColumn), Me.dt740_004.UtiliAssociatiColumn.ColumnName, bolNegative)
            End Get
        End Property
    End Class
    
End Class
