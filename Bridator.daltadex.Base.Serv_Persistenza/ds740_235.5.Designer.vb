Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class ds740_235
    Inherits DataSetBase
    
    Partial Public Class _740_235Row
        Inherits DataRowBase
        
        Public Property N4_TotRAgr() As Int64
            Get
                Return Me.GetFieldlong(Me(dt740_235.N4_TotRAgrColumn), dt740_235.N4_TotRAgrColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(dt740_235.N4_TotRAgrColumn), value, dt740_235.N4_TotRAgrColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N4_TotRAgr(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt740_235.N4_TotRAgrColumn), dt740_235.N4_TotRAgrColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N4_Giorni() As Int16
            Get
                Return Me.GetFieldShort(Me(dt740_235.N4_GiorniColumn), dt740_235.N4_GiorniColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt740_235.N4_GiorniColumn), value, dt740_235.N4_GiorniColumn.ColumnName)
            End Set
        End Property
        
        Public Property N4_Quota() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_235.N4_QuotaColumn), dt740_235.N4_QuotaColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(dt740_235.N4_QuotaColumn), value, dt740_235.N4_QuotaColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N4_Quota(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_235.N4_QuotaColumn), dt740_235.N4_QuotaColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N4_Affitto() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_235.N4_AffittoColumn), dt740_235.N4_AffittoColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(dt740_235.N4_AffittoColumn), value, dt740_235.N4_AffittoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N4_Affitto(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_235.N4_AffittoColumn), dt740_235.N4_AffittoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N4_CasiPar() As Int16
            Get
                Return Me.GetFieldShort(Me(dt740_235.N4_CasiParColumn), dt740_235.N4_CasiParColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt740_235.N4_CasiParColumn), value, dt740_235.N4_CasiParColumn.ColumnName)
            End Set
        End Property
        
        Public Property N4_TotREseImu() As String
            Get
                Return Me.GetFieldString(Me(dt740_235.N4_TotREseImuColumn), dt740_235.N4_TotREseImuColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt740_235.N4_TotREseImuColumn), value, dt740_235.N4_TotREseImuColumn.ColumnName)
            End Set
        End Property
        
        Public Property N4_ColtDir() As String
            Get
                Return Me.GetFieldString(Me(dt740_235.N4_ColtDirColumn), dt740_235.N4_ColtDirColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt740_235.N4_ColtDirColumn), value, dt740_235.N4_ColtDirColumn.ColumnName)
            End Set
        End Property
        
        Public Property N4_TotReddDomImp() As Int64
            Get
                Return Me.GetFieldlong(Me(dt740_235.N4_TotReddDomImpColumn), dt740_235.N4_TotReddDomImpColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(dt740_235.N4_TotReddDomImpColumn), value, dt740_235.N4_TotReddDomImpColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N4_TotReddDomImp(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt740_235.N4_TotReddDomImpColumn), dt740_235.N4_TotReddDomImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N4_TotRImpDom() As Int64
            Get
                Return Me.GetFieldlong(Me(dt740_235.N4_TotRImpDomColumn), dt740_235.N4_TotRImpDomColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(dt740_235.N4_TotRImpDomColumn), value, dt740_235.N4_TotRImpDomColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N4_TotRImpDom(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt740_235.N4_TotRImpDomColumn), dt740_235.N4_TotRImpDomColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N4_TotRImpEseIMU() As Int64
            Get
                Return Me.GetFieldlong(Me(dt740_235.N4_TotRImpEseIMUColumn), dt740_235.N4_TotRImpEseIMUColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(dt740_235.N4_TotRImpEseIMUColumn), value, dt740_235.N4_TotRImpEseIMUColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N4_TotRImpEseIMU(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt740_235.N4_TotRImpEseIMUColumn), dt740_235.N4_TotRImpEseIMUColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N4_TotRImpAgr() As Int64
            Get
                Return Me.GetFieldlong(Me(dt740_235.N4_TotRImpAgrColumn), dt740_235.N4_TotRImpAgrColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(dt740_235.N4_TotRImpAgrColumn), value, dt740_235.N4_TotRImpAgrColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N4_TotRImpAgr(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt740_235.N4_TotRImpAgrColumn), dt740_235.N4_TotRImpAgrColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N4_TotFondNoImp() As Int64
            Get
                Return Me.GetFieldlong(Me(dt740_235.N4_TotFondNoImpColumn), dt740_235.N4_TotFondNoImpColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(dt740_235.N4_TotFondNoImpColumn), value, dt740_235.N4_TotFondNoImpColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N4_TotFondNoImp(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt740_235.N4_TotFondNoImpColumn), dt740_235.N4_TotFondNoImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N4_DomNoImp() As Int64
            Get
                Return Me.GetFieldlong(Me(dt740_235.N4_DomNoImpColumn), dt740_235.N4_DomNoImpColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(dt740_235.N4_DomNoImpColumn), value, dt740_235.N4_DomNoImpColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N4_DomNoImp(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt740_235.N4_DomNoImpColumn), dt740_235.N4_DomNoImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N4_TotRNoImpAgr() As Int64
            Get
                Return Me.GetFieldlong(Me(dt740_235.N4_TotRNoImpAgrColumn), dt740_235.N4_TotRNoImpAgrColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(dt740_235.N4_TotRNoImpAgrColumn), value, dt740_235.N4_TotRNoImpAgrColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N4_TotRNoImpAgr(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt740_235.N4_TotRNoImpAgrColumn), dt740_235.N4_TotRNoImpAgrColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N5_TerrPrec() As String
            Get
                Return Me.GetFieldString(Me(dt740_235.N5_TerrPrecColumn), dt740_235.N5_TerrPrecColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt740_235.N5_TerrPrecColumn), value, dt740_235.N5_TerrPrecColumn.ColumnName)
            End Set
        End Property
        
        Public Property N5_RedDom() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_235.N5_RedDomColumn), dt740_235.N5_RedDomColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(dt740_235.N5_RedDomColumn), value, dt740_235.N5_RedDomColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N5_RedDom(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_235.N5_RedDomColumn), dt740_235.N5_RedDomColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N5_TotRDom() As Int64
            Get
                Return Me.GetFieldlong(Me(dt740_235.N5_TotRDomColumn), dt740_235.N5_TotRDomColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(dt740_235.N5_TotRDomColumn), value, dt740_235.N5_TotRDomColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N5_TotRDom(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt740_235.N5_TotRDomColumn), dt740_235.N5_TotRDomColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N5_Titolo() As Int16
            Get
                Return Me.GetFieldShort(Me(dt740_235.N5_TitoloColumn), dt740_235.N5_TitoloColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt740_235.N5_TitoloColumn), value, dt740_235.N5_TitoloColumn.ColumnName)
            End Set
        End Property
        
        Public Property N5_RedAgr() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_235.N5_RedAgrColumn), dt740_235.N5_RedAgrColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(dt740_235.N5_RedAgrColumn), value, dt740_235.N5_RedAgrColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N5_RedAgr(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_235.N5_RedAgrColumn), dt740_235.N5_RedAgrColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N5_TotRAgr() As Int64
            Get
                Return Me.GetFieldlong(Me(dt740_235.N5_TotRAgrColumn), dt740_235.N5_TotRAgrColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(dt740_235.N5_TotRAgrColumn), value, dt740_235.N5_TotRAgrColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N5_TotRAgr(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt740_235.N5_TotRAgrColumn), dt740_235.N5_TotRAgrColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N5_Giorni() As Int16
            Get
                Return Me.GetFieldShort(Me(dt740_235.N5_GiorniColumn), dt740_235.N5_GiorniColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt740_235.N5_GiorniColumn), value, dt740_235.N5_GiorniColumn.ColumnName)
            End Set
        End Property
        
        Public Property N5_Quota() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_235.N5_QuotaColumn), dt740_235.N5_QuotaColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(dt740_235.N5_QuotaColumn), value, dt740_235.N5_QuotaColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N5_Quota(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_235.N5_QuotaColumn), dt740_235.N5_QuotaColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N5_Affitto() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_235.N5_AffittoColumn), dt740_235.N5_AffittoColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(dt740_235.N5_AffittoColumn), value, dt740_235.N5_AffittoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N5_Affitto(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_235.N5_AffittoColumn), dt740_235.N5_AffittoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N5_CasiPar() As Int16
            Get
                Return Me.GetFieldShort(Me(dt740_235.N5_CasiParColumn), dt740_235.N5_CasiParColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt740_235.N5_CasiParColumn), value, dt740_235.N5_CasiParColumn.ColumnName)
            End Set
        End Property
        
        Public Property N5_TotREseImu() As String
            Get
                Return Me.GetFieldString(Me(dt740_235.N5_TotREseImuColumn), dt740_235.N5_TotREseImuColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt740_235.N5_TotREseImuColumn), value, dt740_235.N5_TotREseImuColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
