' Exposes columns of the dt740_235 table as strongly typed properties on the nested row class, so
' callers read and write fields by name and type instead of through the untyped DataRow indexer.
' Every getter passes the raw cell value and the column's name to a type-specific reader inherited
' through DataRowBase: GetFieldlong, GetFieldDec, GetFieldShort or GetFieldString. Every setter
' hands the cell, the new value and the column name to SetField. Each Long and Decimal column
' comes as a pair: a read-write property plus a read-only overload taking bolNegative, which
' forwards that flag unchanged to the same reader. The members here declare no fields, so all
' state lives in the DataRow cells.
Imports Bridator.Framework.Base.Serv_DefBase
Imports System.ComponentModel

Partial Public Class ds740_235
    Inherits DataSetBase

    Partial Public Class _740_235Row
        Inherits DataRowBase

        ''' <summary>
        ''' Declared Overloads because it shares its name with the bolNegative read-only variant.
        ''' Both read the same N2_TotRNoImpAgrColumn cell, so a value stored here is what either
        ''' overload returns, subject to how the reader handles the flag.
        ''' </summary>
        Public Overloads Property N2_TotRNoImpAgr As Long
            Get
                ' Me(column) indexes the row by the DataColumn object rather than by name. The
                ' column name is passed separately to GetFieldlong, which is where the stored
                ' object, including a DBNull cell, is turned into a Long.
                Return MyBase.GetFieldlong(Me(Me.dt740_235.N2_TotRNoImpAgrColumn), Me.dt740_235.N2_TotRNoImpAgrColumn.ColumnName)
            End Get
            Set
                ' The setter passes the current cell value together with the new value and the
                ' column name, so how the write is applied is decided inside SetField. Where
                ' implicit conversion is allowed, assigning a Decimal such as 12.5 to this Long
                ' property first rounds it to even, giving 12, before SetField sees it.
                SetField(Me(Me.dt740_235.N2_TotRNoImpAgrColumn), value, Me.dt740_235.N2_TotRNoImpAgrColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only because it only adds the bolNegative flag to the read path. There is no
        ''' matching setter, so writes go through the parameterless property.
        ''' </summary>
        Public Overloads ReadOnly Property N2_TotRNoImpAgr(ByVal bolNegative As Boolean) As Long
            Get
                ' Identical to the plain getter except for the third argument. With the same cell,
                ' the two overloads can differ only by what GetFieldlong does with bolNegative.
                Return MyBase.GetFieldlong(Me(Me.dt740_235.N2_TotRNoImpAgrColumn), Me.dt740_235.N2_TotRNoImpAgrColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' String columns have no bolNegative variant and therefore need no Overloads keyword.
        ''' Reads go through GetFieldString with the same value-plus-name pattern.
        ''' </summary>
        Public Property N3_TerrPrec As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_235.N3_TerrPrecColumn), Me.dt740_235.N3_TerrPrecColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dt740_235.N3_TerrPrecColumn), value, Me.dt740_235.N3_TerrPrecColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Decimal-typed, so fractional amounts survive the round trip. By contrast, the Long
        ''' totals such as N3_TotRDom cannot hold a fraction, which must be dropped before storage.
        ''' </summary>
        Public Overloads Property N3_RedDom As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_235.N3_RedDomColumn), Me.dt740_235.N3_RedDomColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dt740_235.N3_RedDomColumn), value, Me.dt740_235.N3_RedDomColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Reads the same cell as N3_RedDom. The flag is forwarded unchanged to GetFieldDec, so
        ''' callers choose the behaviour per read rather than per row.
        ''' </summary>
        Public Overloads ReadOnly Property N3_RedDom(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_235.N3_RedDomColumn), Me.dt740_235.N3_RedDomColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Long-typed and stored in its own column. This property does not compute it from
        ''' N3_RedDom, so keeping the two consistent is up to whoever sets them.
        ''' </summary>
        Public Overloads Property N3_TotRDom As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_235.N3_TotRDomColumn), Me.dt740_235.N3_TotRDomColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dt740_235.N3_TotRDomColumn), value, Me.dt740_235.N3_TotRDomColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property N3_TotRDom(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_235.N3_TotRDomColumn), Me.dt740_235.N3_TotRDomColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Short-typed. Assigning an Integer such as 40000 under implicit conversion raises an
        ''' OverflowException at the conversion, before SetField is reached, because the Short range
        ''' ends at 32767.
        ''' </summary>
        Public Property N3_Titolo As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_235.N3_TitoloColumn), Me.dt740_235.N3_TitoloColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dt740_235.N3_TitoloColumn), value, Me.dt740_235.N3_TitoloColumn.ColumnName)
            End Set
        End Property

        Public Overloads Property N3_RedAgr As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_235.N3_RedAgrColumn), Me.dt740_235.N3_RedAgrColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dt740_235.N3_RedAgrColumn), value, Me.dt740_235.N3_RedAgrColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property N3_RedAgr(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_235.N3_RedAgrColumn), Me.dt740_235.N3_RedAgrColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property N3_TotRAgr As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_235.N3_TotRAgrColumn), Me.dt740_235.N3_TotRAgrColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dt740_235.N3_TotRAgrColumn), value, Me.dt740_235.N3_TotRAgrColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property N3_TotRAgr(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_235.N3_TotRAgrColumn), Me.dt740_235.N3_TotRAgrColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Also Short, so the same -32768 to 32767 limit applies to any value assigned here. Reads
        ''' go through GetFieldShort.
        ''' </summary>
        Public Property N3_Giorni As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_235.N3_GiorniColumn), Me.dt740_235.N3_GiorniColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dt740_235.N3_GiorniColumn), value, Me.dt740_235.N3_GiorniColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Decimal with a flag overload, following the same getter and setter pattern as N3_RedDom
        ''' and N3_RedAgr.
        ''' </summary>
        Public Overloads Property N3_Quota As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_235.N3_QuotaColumn), Me.dt740_235.N3_QuotaColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dt740_235.N3_QuotaColumn), value, Me.dt740_235.N3_QuotaColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property N3_Quota(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_235.N3_QuotaColumn), Me.dt740_235.N3_QuotaColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Both overloads bind to N3_AffittoColumn. Renaming or retyping the column means changing
        ''' all three accessor bodies that reference it.
        ''' </summary>
        Public Overloads Property N3_Affitto As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_235.N3_AffittoColumn), Me.dt740_235.N3_AffittoColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dt740_235.N3_AffittoColumn), value, Me.dt740_235.N3_AffittoColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property N3_Affitto(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_235.N3_AffittoColumn), Me.dt740_235.N3_AffittoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Short with no flag variant: like N3_Titolo and N3_Giorni, it has a single read-write
        ''' property.
        ''' </summary>
        Public Property N3_CasiPar As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_235.N3_CasiParColumn), Me.dt740_235.N3_CasiParColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dt740_235.N3_CasiParColumn), value, Me.dt740_235.N3_CasiParColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This column is String, while the similarly named N3_TotRImpEseIMU is Long. The two are
        ''' not interchangeable without a conversion at the call site.
        ''' </summary>
        Public Property N3_TotREseImu As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_235.N3_TotREseImuColumn), Me.dt740_235.N3_TotREseImuColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dt740_235.N3_TotREseImuColumn), value, Me.dt740_235.N3_TotREseImuColumn.ColumnName)
            End Set
        End Property

        Public Property N3_ColtDir As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_235.N3_ColtDirColumn), Me.dt740_235.N3_ColtDirColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dt740_235.N3_ColtDirColumn), value, Me.dt740_235.N3_ColtDirColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Long total with a flag overload. The two overloads differ only in the third argument
        ''' passed to GetFieldlong.
        ''' </summary>
        Public Overloads Property N3_TotReddDomImp As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_235.N3_TotReddDomImpColumn), Me.dt740_235.N3_TotReddDomImpColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dt740_235.N3_TotReddDomImpColumn), value, Me.dt740_235.N3_TotReddDomImpColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property N3_TotReddDomImp(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_235.N3_TotReddDomImpColumn), Me.dt740_235.N3_TotReddDomImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property N3_TotRImpDom As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_235.N3_TotRImpDomColumn), Me.dt740_235.N3_TotRImpDomColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dt740_235.N3_TotRImpDomColumn), value, Me.dt740_235.N3_TotRImpDomColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property N3_TotRImpDom(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_235.N3_TotRImpDomColumn), Me.dt740_235.N3_TotRImpDomColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Long-typed, unlike the String column N3_TotREseImu. Numeric assignments belong here and
        ''' text belongs there.
        ''' </summary>
        Public Overloads Property N3_TotRImpEseIMU As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_235.N3_TotRImpEseIMUColumn), Me.dt740_235.N3_TotRImpEseIMUColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dt740_235.N3_TotRImpEseIMUColumn), value, Me.dt740_235.N3_TotRImpEseIMUColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property N3_TotRImpEseIMU(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_235.N3_TotRImpEseIMUColumn), Me.dt740_235.N3_TotRImpEseIMUColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property N3_TotRImpAgr As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_235.N3_TotRImpAgrColumn), Me.dt740_235.N3_TotRImpAgrColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dt740_235.N3_TotRImpAgrColumn), value, Me.dt740_235.N3_TotRImpAgrColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property N3_TotRImpAgr(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_235.N3_TotRImpAgrColumn), Me.dt740_235.N3_TotRImpAgrColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same Long pattern: the setter writes through SetField and both getters read one cell via
        ''' GetFieldlong.
        ''' </summary>
        Public Overloads Property N3_TotFondNoImp As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_235.N3_TotFondNoImpColumn), Me.dt740_235.N3_TotFondNoImpColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dt740_235.N3_TotFondNoImpColumn), value, Me.dt740_235.N3_TotFondNoImpColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property N3_TotFondNoImp(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_235.N3_TotFondNoImpColumn), Me.dt740_235.N3_TotFondNoImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property N3_DomNoImp As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_235.N3_DomNoImpColumn), Me.dt740_235.N3_DomNoImpColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dt740_235.N3_DomNoImpColumn), value, Me.dt740_235.N3_DomNoImpColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property N3_DomNoImp(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_235.N3_DomNoImpColumn), Me.dt740_235.N3_DomNoImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Mirrors N2_TotRNoImpAgr but binds to its own column. Editing one group's accessor leaves
        ''' the other group's cell untouched.
        ''' </summary>
        Public Overloads Property N3_TotRNoImpAgr As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_235.N3_TotRNoImpAgrColumn), Me.dt740_235.N3_TotRNoImpAgrColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dt740_235.N3_TotRNoImpAgrColumn), value, Me.dt740_235.N3_TotRNoImpAgrColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property N3_TotRNoImpAgr(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_235.N3_TotRNoImpAgrColumn), Me.dt740_235.N3_TotRNoImpAgrColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The N4 group starts here and repeats the N3 layout for the members present: TerrPrec,
        ''' RedDom, TotRDom, Titolo and RedAgr, each with the same type as its N3 namesake.
        ''' </summary>
        Public Property N4_TerrPrec As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_235.N4_TerrPrecColumn), Me.dt740_235.N4_TerrPrecColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dt740_235.N4_TerrPrecColumn), value, Me.dt740_235.N4_TerrPrecColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Decimal, so it has a flag overload. It reads N4_RedDomColumn, never the N3 column of the
        ''' same suffix.
        ''' </summary>
        Public Overloads Property N4_RedDom As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_235.N4_RedDomColumn), Me.dt740_235.N4_RedDomColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dt740_235.N4_RedDomColumn), value, Me.dt740_235.N4_RedDomColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property N4_RedDom(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_235.N4_RedDomColumn), Me.dt740_235.N4_RedDomColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Long total for the N4 group. As with N3_TotRDom, any fraction must be removed before it
        ''' is assigned.
        ''' </summary>
        Public Overloads Property N4_TotRDom As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_235.N4_TotRDomColumn), Me.dt740_235.N4_TotRDomColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dt740_235.N4_TotRDomColumn), value, Me.dt740_235.N4_TotRDomColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property N4_TotRDom(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_235.N4_TotRDomColumn), Me.dt740_235.N4_TotRDomColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Short, with the same overflow limit as N3_Titolo. It has no flag overload.
        ''' </summary>
        Public Property N4_Titolo As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_235.N4_TitoloColumn), Me.dt740_235.N4_TitoloColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dt740_235.N4_TitoloColumn), value, Me.dt740_235.N4_TitoloColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Decimal read-write accessor over N4_RedAgrColumn. Its values pass through GetFieldDec
        ''' and SetField like every other Decimal column here.
        ''' </summary>
        Public Overloads Property N4_RedAgr As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_235.N4_RedAgrColumn), Me.dt740_235.N4_RedAgrColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dt740_235.N4_RedAgrColumn), value, Me.dt740_235.N4_RedAgrColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This flagged read closes the N4 group. Like every other bolNegative overload, it leaves
        ''' the stored value unchanged and only affects what this read returns, according to
        ''' GetFieldDec.
        ''' </summary>
        Public Overloads ReadOnly Property N4_RedAgr(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_235.N4_RedAgrColumn), Me.dt740_235.N4_RedAgrColumn.ColumnName, bolNegative)
            End Get
        End Property
    End Class
End Class
