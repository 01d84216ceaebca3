' Typed accessors for the rows of the 740_044 table inside the partial ds740_044 data set, so
' callers work with Long, String and Short values instead of raw cell objects. Each getter reads
' the row's current cell through the indexer keyed by the table's column object, then passes that
' value and the column name to a conversion helper inherited from DataRowBase. Each setter passes
' the current cell, the new value and the column name to SetField. Every Long column has two
' accessors: a read/write property that always converts with the negative flag off, and a
' read-only overload where the caller picks the flag. No state is kept here beyond the row's own
' cells, so the accessors have no required call order.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_044
    Inherits DataSetBase

    Partial Public Class _740_044Row
        Inherits DataRowBase
#Region "Metodi Generati"

        ''' <summary>
        ''' Default accessor for the column. Reads always pass False as the negative flag, so code
        ''' that needs the other conversion must call the one-argument overload below. Writes go
        ''' through this property only, because the overload is read-only.
        ''' </summary>
        Public Property VarAumVal17() As Long
            Get
                ' In VB, assigning to the property's own name inside Get sets the return value.
                ' Two arguments come from the same column object: Me(...) gives the cell value and
                ' ColumnName gives the name. If the column is renamed or replaced in the table
                ' class, both follow it together.
                VarAumVal17 = Me.GetFieldlong(Me(Me.dt740_044.VarAumVal17Column), dt740_044.VarAumVal17Column.ColumnName, False)
            End Get
            Set
                ' A Set block with no parameter list gets the implicit value parameter, typed as
                ' the property's Long. SetField receives both the cell's current content and the
                ' new value. Any comparison, conversion or rejection of the value happens inside
                ' that inherited helper, not here.
                Me.SetField(Me(Me.dt740_044.VarAumVal17Column), value, dt740_044.VarAumVal17Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Overload chosen by argument count. VarAumVal17 with no arguments binds to the property
        ''' above, and VarAumVal17(True) binds here. Because VB lets properties be overloaded on
        ''' parameters, it has the same name and column as the default accessor. It differs only in
        ''' forwarding the caller's flag.
        ''' </summary>
        Public ReadOnly Property VarAumVal17(ByVal bolNegative As Boolean) As Long
            Get
                ' Same read path as the parameterless getter, with bolNegative forwarded
                ' unchanged. VarAumVal17(False) therefore returns exactly what VarAumVal17
                ' returns.
                VarAumVal17 = Me.GetFieldlong(Me(Me.dt740_044.VarAumVal17Column), dt740_044.VarAumVal17Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Follows the same pattern as VarAumVal17, bound to VarAumVal20Column. Its read-only
        ''' overload follows directly below.
        ''' </summary>
        Public Property VarAumVal20() As Long
            Get
                VarAumVal20 = Me.GetFieldlong(Me(Me.dt740_044.VarAumVal20Column), dt740_044.VarAumVal20Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_044.VarAumVal20Column), value, dt740_044.VarAumVal20Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarAumVal20(ByVal bolNegative As Boolean) As Long
            Get
                VarAumVal20 = Me.GetFieldlong(Me(Me.dt740_044.VarAumVal20Column), dt740_044.VarAumVal20Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Text column with no negative-flag overload. GetFieldString takes only the cell and the
        ''' column name, so reads have a single form.
        ''' </summary>
        Public Property VarAumCod21() As String
            Get
                ' Whatever GetFieldString does with a null or DBNull cell decides what callers see
                ' for an empty code. This accessor adds no handling of its own.
                VarAumCod21 = Me.GetFieldString(Me(Me.dt740_044.VarAumCod21Column), dt740_044.VarAumCod21Column.ColumnName)
            End Get
            Set
                ' The same SetField call as the Long setters, here receiving a String. The helper
                ' must accept both types through its value parameter.
                Me.SetField(Me(Me.dt740_044.VarAumCod21Column), value, dt740_044.VarAumCod21Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Numeric partner of VarAumCod21 with the two-accessor Long pattern. Nothing in this class
        ''' links the code and value columns, so each must be set on its own.
        ''' </summary>
        Public Property VarAumVal21() As Long
            Get
                VarAumVal21 = Me.GetFieldlong(Me(Me.dt740_044.VarAumVal21Column), dt740_044.VarAumVal21Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_044.VarAumVal21Column), value, dt740_044.VarAumVal21Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarAumVal21(ByVal bolNegative As Boolean) As Long
            Get
                VarAumVal21 = Me.GetFieldlong(Me(Me.dt740_044.VarAumVal21Column), dt740_044.VarAumVal21Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Each VarAumCodNN string column in this region sits beside a VarAumValNN Long column of
        ''' the same number, except VarAumCod99 further down.
        ''' </summary>
        Public Property VarAumCod22() As String
            Get
                VarAumCod22 = Me.GetFieldString(Me(Me.dt740_044.VarAumCod22Column), dt740_044.VarAumCod22Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_044.VarAumCod22Column), value, dt740_044.VarAumCod22Column.ColumnName)
            End Set
        End Property

        Public Property VarAumVal22() As Long
            Get
                VarAumVal22 = Me.GetFieldlong(Me(Me.dt740_044.VarAumVal22Column), dt740_044.VarAumVal22Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_044.VarAumVal22Column), value, dt740_044.VarAumVal22Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarAumVal22(ByVal bolNegative As Boolean) As Long
            Get
                VarAumVal22 = Me.GetFieldlong(Me(Me.dt740_044.VarAumVal22Column), dt740_044.VarAumVal22Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same String pattern, bound to VarAumCod24Column.
        ''' </summary>
        Public Property VarAumCod24() As String
            Get
                VarAumCod24 = Me.GetFieldString(Me(Me.dt740_044.VarAumCod24Column), dt740_044.VarAumCod24Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_044.VarAumCod24Column), value, dt740_044.VarAumCod24Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Long pair for column 24. A read of VarAumVal24(True) and one of VarAumVal24 can return
        ''' different values for the same cell, depending on GetFieldlong.
        ''' </summary>
        Public Property VarAumVal24() As Long
            Get
                VarAumVal24 = Me.GetFieldlong(Me(Me.dt740_044.VarAumVal24Column), dt740_044.VarAumVal24Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_044.VarAumVal24Column), value, dt740_044.VarAumVal24Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarAumVal24(ByVal bolNegative As Boolean) As Long
            Get
                VarAumVal24 = Me.GetFieldlong(Me(Me.dt740_044.VarAumVal24Column), dt740_044.VarAumVal24Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarAumCod25() As String
            Get
                VarAumCod25 = Me.GetFieldString(Me(Me.dt740_044.VarAumCod25Column), dt740_044.VarAumCod25Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_044.VarAumCod25Column), value, dt740_044.VarAumCod25Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Long pair for column 25, built the same way as column 24.
        ''' </summary>
        Public Property VarAumVal25() As Long
            Get
                VarAumVal25 = Me.GetFieldlong(Me(Me.dt740_044.VarAumVal25Column), dt740_044.VarAumVal25Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_044.VarAumVal25Column), value, dt740_044.VarAumVal25Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarAumVal25(ByVal bolNegative As Boolean) As Long
            Get
                VarAumVal25 = Me.GetFieldlong(Me(Me.dt740_044.VarAumVal25Column), dt740_044.VarAumVal25Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same String pattern, bound to VarAumCod26Column.
        ''' </summary>
        Public Property VarAumCod26() As String
            Get
                VarAumCod26 = Me.GetFieldString(Me(Me.dt740_044.VarAumCod26Column), dt740_044.VarAumCod26Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_044.VarAumCod26Column), value, dt740_044.VarAumCod26Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Long pair for column 26.
        ''' </summary>
        Public Property VarAumVal26() As Long
            Get
                VarAumVal26 = Me.GetFieldlong(Me(Me.dt740_044.VarAumVal26Column), dt740_044.VarAumVal26Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_044.VarAumVal26Column), value, dt740_044.VarAumVal26Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarAumVal26(ByVal bolNegative As Boolean) As Long
            Get
                VarAumVal26 = Me.GetFieldlong(Me(Me.dt740_044.VarAumVal26Column), dt740_044.VarAumVal26Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Text column with no matching VarAumVal99 accessor in this class, so only the code can be
        ''' read or written here.
        ''' </summary>
        Public Property VarAumCod99() As String
            Get
                VarAumCod99 = Me.GetFieldString(Me(Me.dt740_044.VarAumCod99Column), dt740_044.VarAumCod99Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_044.VarAumCod99Column), value, dt740_044.VarAumCod99Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The two-accessor Long pattern, bound to AltriCompPosDivSuccColumn.
        ''' </summary>
        Public Property AltriCompPosDivSucc() As Long
            Get
                AltriCompPosDivSucc = Me.GetFieldlong(Me(Me.dt740_044.AltriCompPosDivSuccColumn), dt740_044.AltriCompPosDivSuccColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_044.AltriCompPosDivSuccColumn), value, dt740_044.AltriCompPosDivSuccColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload. Assigning through AltriCompPosDivSucc(flag) is a compile error, and
        ''' writes must use the parameterless form.
        ''' </summary>
        Public ReadOnly Property AltriCompPosDivSucc(ByVal bolNegative As Boolean) As Long
            Get
                AltriCompPosDivSucc = Me.GetFieldlong(Me(Me.dt740_044.AltriCompPosDivSuccColumn), dt740_044.AltriCompPosDivSuccColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Stored column with plain get/set. Nothing in this class computes it from other fields,
        ''' so whoever writes the detail fields must also write this one.
        ''' </summary>
        Public Property TotAltriCompPos() As Long
            Get
                TotAltriCompPos = Me.GetFieldlong(Me(Me.dt740_044.TotAltriCompPosColumn), dt740_044.TotAltriCompPosColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_044.TotAltriCompPosColumn), value, dt740_044.TotAltriCompPosColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotAltriCompPos(ByVal bolNegative As Boolean) As Long
            Get
                TotAltriCompPos = Me.GetFieldlong(Me(Me.dt740_044.TotAltriCompPosColumn), dt740_044.TotAltriCompPosColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Also a stored column, not derived here. Setting other fields leaves it unchanged until
        ''' code elsewhere assigns it.
        ''' </summary>
        Public Property TotCompPos() As Long
            Get
                TotCompPos = Me.GetFieldlong(Me(Me.dt740_044.TotCompPosColumn), dt740_044.TotCompPosColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_044.TotCompPosColumn), value, dt740_044.TotCompPosColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotCompPos(ByVal bolNegative As Boolean) As Long
            Get
                TotCompPos = Me.GetFieldlong(Me(Me.dt740_044.TotCompPosColumn), dt740_044.TotCompPosColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same Long pair pattern, bound to EsistInizialiArt92Column. The next two properties
        ''' repeat it for the Art93 and Art94 columns.
        ''' </summary>
        Public Property EsistInizialiArt92() As Long
            Get
                EsistInizialiArt92 = Me.GetFieldlong(Me(Me.dt740_044.EsistInizialiArt92Column), dt740_044.EsistInizialiArt92Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_044.EsistInizialiArt92Column), value, dt740_044.EsistInizialiArt92Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EsistInizialiArt92(ByVal bolNegative As Boolean) As Long
            Get
                EsistInizialiArt92 = Me.GetFieldlong(Me(Me.dt740_044.EsistInizialiArt92Column), dt740_044.EsistInizialiArt92Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property EsistInizialiArt93() As Long
            Get
                EsistInizialiArt93 = Me.GetFieldlong(Me(Me.dt740_044.EsistInizialiArt93Column), dt740_044.EsistInizialiArt93Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_044.EsistInizialiArt93Column), value, dt740_044.EsistInizialiArt93Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EsistInizialiArt93(ByVal bolNegative As Boolean) As Long
            Get
                EsistInizialiArt93 = Me.GetFieldlong(Me(Me.dt740_044.EsistInizialiArt93Column), dt740_044.EsistInizialiArt93Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property EsistInizialiArt94() As Long
            Get
                EsistInizialiArt94 = Me.GetFieldlong(Me(Me.dt740_044.EsistInizialiArt94Column), dt740_044.EsistInizialiArt94Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_044.EsistInizialiArt94Column), value, dt740_044.EsistInizialiArt94Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EsistInizialiArt94(ByVal bolNegative As Boolean) As Long
            Get
                EsistInizialiArt94 = Me.GetFieldlong(Me(Me.dt740_044.EsistInizialiArt94Column), dt740_044.EsistInizialiArt94Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Stored separately from the three EsistIniziali columns above. No sum of them is taken
        ''' when reading or writing.
        ''' </summary>
        Public Property TotEsistIniziali() As Long
            Get
                ' Passes False like every other parameterless Long getter. Callers needing the
                ' flagged conversion use TotEsistIniziali(True).
                TotEsistIniziali = Me.GetFieldlong(Me(Me.dt740_044.TotEsistInizialiColumn), dt740_044.TotEsistInizialiColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_044.TotEsistInizialiColumn), value, dt740_044.TotEsistInizialiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotEsistIniziali(ByVal bolNegative As Boolean) As Long
            Get
                TotEsistIniziali = Me.GetFieldlong(Me(Me.dt740_044.TotEsistInizialiColumn), dt740_044.TotEsistInizialiColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Long pair bound to CostiMatPrimeColumn. The cost columns that follow (CostiAggFisso,
        ''' CostiAggDistr, CostiDistr) are built the same way.
        ''' </summary>
        Public Property CostiMatPrime() As Long
            Get
                CostiMatPrime = Me.GetFieldlong(Me(Me.dt740_044.CostiMatPrimeColumn), dt740_044.CostiMatPrimeColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_044.CostiMatPrimeColumn), value, dt740_044.CostiMatPrimeColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CostiMatPrime(ByVal bolNegative As Boolean) As Long
            Get
                CostiMatPrime = Me.GetFieldlong(Me(Me.dt740_044.CostiMatPrimeColumn), dt740_044.CostiMatPrimeColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same get/set plus read-only overload, bound to CostiAggFissoColumn.
        ''' </summary>
        Public Property CostiAggFisso() As Long
            Get
                CostiAggFisso = Me.GetFieldlong(Me(Me.dt740_044.CostiAggFissoColumn), dt740_044.CostiAggFissoColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_044.CostiAggFissoColumn), value, dt740_044.CostiAggFissoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CostiAggFisso(ByVal bolNegative As Boolean) As Long
            Get
                CostiAggFisso = Me.GetFieldlong(Me(Me.dt740_044.CostiAggFissoColumn), dt740_044.CostiAggFissoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same pattern, bound to CostiAggDistrColumn.
        ''' </summary>
        Public Property CostiAggDistr() As Long
            Get
                CostiAggDistr = Me.GetFieldlong(Me(Me.dt740_044.CostiAggDistrColumn), dt740_044.CostiAggDistrColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_044.CostiAggDistrColumn), value, dt740_044.CostiAggDistrColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CostiAggDistr(ByVal bolNegative As Boolean) As Long
            Get
                CostiAggDistr = Me.GetFieldlong(Me(Me.dt740_044.CostiAggDistrColumn), dt740_044.CostiAggDistrColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same pattern, bound to CostiDistrColumn.
        ''' </summary>
        Public Property CostiDistr() As Long
            Get
                CostiDistr = Me.GetFieldlong(Me(Me.dt740_044.CostiDistrColumn), dt740_044.CostiDistrColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_044.CostiDistrColumn), value, dt740_044.CostiDistrColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CostiDistr(ByVal bolNegative As Boolean) As Long
            Get
                CostiDistr = Me.GetFieldlong(Me(Me.dt740_044.CostiDistrColumn), dt740_044.CostiDistrColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Last Long column in the region, with the same two accessors as the ones above.
        ''' </summary>
        Public Property AltreSpeseLavDip() As Long
            Get
                AltreSpeseLavDip = Me.GetFieldlong(Me(Me.dt740_044.AltreSpeseLavDipColumn), dt740_044.AltreSpeseLavDipColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_044.AltreSpeseLavDipColumn), value, dt740_044.AltreSpeseLavDipColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AltreSpeseLavDip(ByVal bolNegative As Boolean) As Long
            Get
                AltreSpeseLavDip = Me.GetFieldlong(Me(Me.dt740_044.AltreSpeseLavDipColumn), dt740_044.AltreSpeseLavDipColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Short column with no negative-flag overload. GetFieldShort takes only the cell and the
        ''' name, unlike GetFieldlong.
        ''' </summary>
        Public Property NumGGIta() As Short
            Get
                ' The declared Short return type means any value GetFieldShort returns must fit in
                ' Short, from -32768 to 32767.
                NumGGIta = Me.GetFieldShort(Me(Me.dt740_044.NumGGItaColumn), dt740_044.NumGGItaColumn.ColumnName)
            End Get
            Set
                ' The implicit value is a Short, so a caller assigning a larger integer must
                ' narrow it first. With Option Strict On that needs an explicit conversion, and it
                ' overflows above 32767.
                Me.SetField(Me(Me.dt740_044.NumGGItaColumn), value, dt740_044.NumGGItaColumn.ColumnName)
            End Set
        End Property
#End Region

    End Class

End Class
