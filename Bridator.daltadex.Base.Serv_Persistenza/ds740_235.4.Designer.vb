Partial Public Class ds740_235
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _740_235Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Public Property N1_TotRImpDom() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_235.N1_TotRImpDomColumn), Me.dt740_235.N1_TotRImpDomColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_235.N1_TotRImpDomColumn), value, Me.dt740_235.N1_TotRImpDomColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N1_TotRImpDom(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_235.N1_TotRImpDomColumn), Me.dt740_235.N1_TotRImpDomColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N1_TotRImpEseIMU() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_235.N1_TotRImpEseIMUColumn), Me.dt740_235.N1_TotRImpEseIMUColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_235.N1_TotRImpEseIMUColumn), value, Me.dt740_235.N1_TotRImpEseIMUColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N1_TotRImpEseIMU(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_235.N1_TotRImpEseIMUColumn), Me.dt740_235.N1_TotRImpEseIMUColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N1_TotRImpAgr() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_235.N1_TotRImpAgrColumn), Me.dt740_235.N1_TotRImpAgrColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_235.N1_TotRImpAgrColumn), value, Me.dt740_235.N1_TotRImpAgrColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N1_TotRImpAgr(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_235.N1_TotRImpAgrColumn), Me.dt740_235.N1_TotRImpAgrColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N1_TotFondNoImp() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_235.N1_TotFondNoImpColumn), Me.dt740_235.N1_TotFondNoImpColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_235.N1_TotFondNoImpColumn), value, Me.dt740_235.N1_TotFondNoImpColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N1_TotFondNoImp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_235.N1_TotFondNoImpColumn), Me.dt740_235.N1_TotFondNoImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N1_DomNoImp() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_235.N1_DomNoImpColumn), Me.dt740_235.N1_DomNoImpColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_235.N1_DomNoImpColumn), value, Me.dt740_235.N1_DomNoImpColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N1_DomNoImp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_235.N1_DomNoImpColumn), Me.dt740_235.N1_DomNoImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N1_TotRNoImpAgr() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_235.N1_TotRNoImpAgrColumn), Me.dt740_235.N1_TotRNoImpAgrColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_235.N1_TotRNoImpAgrColumn), value, Me.dt740_235.N1_TotRNoImpAgrColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N1_TotRNoImpAgr(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_235.N1_TotRNoImpAgrColumn), Me.dt740_235.N1_TotRNoImpAgrColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N2_TerrPrec() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_235.N2_TerrPrecColumn), Me.dt740_235.N2_TerrPrecColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt740_235.N2_TerrPrecColumn), value, Me.dt740_235.N2_TerrPrecColumn.ColumnName)
            End Set
        End Property

        Public Property N2_RedDom() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_235.N2_RedDomColumn), Me.dt740_235.N2_RedDomColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_235.N2_RedDomColumn), value, Me.dt740_235.N2_RedDomColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N2_RedDom(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_235.N2_RedDomColumn), Me.dt740_235.N2_RedDomColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N2_TotRDom() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_235.N2_TotRDomColumn), Me.dt740_235.N2_TotRDomColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_235.N2_TotRDomColumn), value, Me.dt740_235.N2_TotRDomColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N2_TotRDom(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_235.N2_TotRDomColumn), Me.dt740_235.N2_TotRDomColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N2_Titolo() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_235.N2_TitoloColumn), Me.dt740_235.N2_TitoloColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dt740_235.N2_TitoloColumn), value, Me.dt740_235.N2_TitoloColumn.ColumnName)
            End Set
        End Property

        Public Property N2_RedAgr() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_235.N2_RedAgrColumn), Me.dt740_235.N2_RedAgrColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_235.N2_RedAgrColumn), value, Me.dt740_235.N2_RedAgrColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N2_RedAgr(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_235.N2_RedAgrColumn), Me.dt740_235.N2_RedAgrColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N2_TotRAgr() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_235.N2_TotRAgrColumn), Me.dt740_235.N2_TotRAgrColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_235.N2_TotRAgrColumn), value, Me.dt740_235.N2_TotRAgrColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N2_TotRAgr(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_235.N2_TotRAgrColumn), Me.dt740_235.N2_TotRAgrColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N2_Giorni() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_235.N2_GiorniColumn), Me.dt740_235.N2_GiorniColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dt740_235.N2_GiorniColumn), value, Me.dt740_235.N2_GiorniColumn.ColumnName)
            End Set
        End Property

        Public Property N2_Quota() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_235.N2_QuotaColumn), Me.dt740_235.N2_QuotaColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_235.N2_QuotaColumn), value, Me.dt740_235.N2_QuotaColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N2_Quota(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_235.N2_QuotaColumn), Me.dt740_235.N2_QuotaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N2_Affitto() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_235.N2_AffittoColumn), Me.dt740_235.N2_AffittoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_235.N2_AffittoColumn), value, Me.dt740_235.N2_AffittoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N2_Affitto(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_235.N2_AffittoColumn), Me.dt740_235.N2_AffittoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N2_CasiPar() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_235.N2_CasiParColumn), Me.dt740_235.N2_CasiParColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dt740_235.N2_CasiParColumn), value, Me.dt740_235.N2_CasiParColumn.ColumnName)
            End Set
        End Property

        Public Property N2_TotREseImu() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_235.N2_TotREseImuColumn), Me.dt740_235.N2_TotREseImuColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt740_235.N2_TotREseImuColumn), value, Me.dt740_235.N2_TotREseImuColumn.ColumnName)
            End Set
        End Property

        Public Property N2_ColtDir() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_235.N2_ColtDirColumn), Me.dt740_235.N2_ColtDirColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt740_235.N2_ColtDirColumn), value, Me.dt740_235.N2_ColtDirColumn.ColumnName)
            End Set
        End Property

        Public Property N2_TotReddDomImp() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_235.N2_TotReddDomImpColumn), Me.dt740_235.N2_TotReddDomImpColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_235.N2_TotReddDomImpColumn), value, Me.dt740_235.N2_TotReddDomImpColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N2_TotReddDomImp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_235.N2_TotReddDomImpColumn), Me.dt740_235.N2_TotReddDomImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N2_TotRImpDom() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_235.N2_TotRImpDomColumn), Me.dt740_235.N2_TotRImpDomColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_235.N2_TotRImpDomColumn), value, Me.dt740_235.N2_TotRImpDomColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N2_TotRImpDom(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_235.N2_TotRImpDomColumn), Me.dt740_235.N2_TotRImpDomColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N2_TotRImpEseIMU() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_235.N2_TotRImpEseIMUColumn), Me.dt740_235.N2_TotRImpEseIMUColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_235.N2_TotRImpEseIMUColumn), value, Me.dt740_235.N2_TotRImpEseIMUColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N2_TotRImpEseIMU(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_235.N2_TotRImpEseIMUColumn), Me.dt740_235.N2_TotRImpEseIMUColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N2_TotRImpAgr() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_235.N2_TotRImpAgrColumn), Me.dt740_235.N2_TotRImpAgrColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_235.N2_TotRImpAgrColumn), value, Me.dt740_235.N2_TotRImpAgrColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N2_TotRImpAgr(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_235.N2_TotRImpAgrColumn), Me.dt740_235.N2_TotRImpAgrColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N2_TotFondNoImp() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_235.N2_TotFondNoImpColumn), Me.dt740_235.N2_TotFondNoImpColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_235.N2_TotFondNoImpColumn), value, Me.dt740_235.N2_TotFondNoImpColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N2_TotFondNoImp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_235.N2_TotFondNoImpColumn), Me.dt740_235.N2_TotFondNoImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N2_DomNoImp() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_235.N2_DomNoImpColumn), Me.dt740_235.N2_DomNoImpColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_235.N2_DomNoImpColumn), value, Me.dt740_235.N2_DomNoImpColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N2_DomNoImp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_235.N2_DomNoImpColumn), Me.dt740_235.N2_DomNoImpColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
