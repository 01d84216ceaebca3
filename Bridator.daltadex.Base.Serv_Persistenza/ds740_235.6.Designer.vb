Option Strict Off
Option Explicit On

Partial Public Class ds740_235
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_235Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property N6_TotFondNoImp() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_235.N6_TotFondNoImpColumn), Me.dt740_235.N6_TotFondNoImpColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(Me.dt740_235.N6_TotFondNoImpColumn), value, Me.dt740_235.N6_TotFondNoImpColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N6_TotFondNoImp(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_235.N6_TotFondNoImpColumn), Me.dt740_235.N6_TotFondNoImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property N6_DomNoImp() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_235.N6_DomNoImpColumn), Me.dt740_235.N6_DomNoImpColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(Me.dt740_235.N6_DomNoImpColumn), value, Me.dt740_235.N6_DomNoImpColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N6_DomNoImp(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_235.N6_DomNoImpColumn), Me.dt740_235.N6_DomNoImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property N6_TotRNoImpAgr() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_235.N6_TotRNoImpAgrColumn), Me.dt740_235.N6_TotRNoImpAgrColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(Me.dt740_235.N6_TotRNoImpAgrColumn), value, Me.dt740_235.N6_TotRNoImpAgrColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N6_TotRNoImpAgr(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_235.N6_TotRNoImpAgrColumn), Me.dt740_235.N6_TotRNoImpAgrColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property N7_TerrPrec() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_235.N7_TerrPrecColumn), Me.dt740_235.N7_TerrPrecColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Of String)(Me(Me.dt740_235.N7_TerrPrecColumn), value, Me.dt740_235.N7_TerrPrecColumn.ColumnName)
            End Set
        End Property
        Public Property N7_RedDom() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_235.N7_RedDomColumn), Me.dt740_235.N7_RedDomColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Decimal)(Me(Me.dt740_235.N7_RedDomColumn), value, Me.dt740_235.N7_RedDomColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N7_RedDom(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_235.N7_RedDomColumn), Me.dt740_235.N7_RedDomColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property N7_TotRDom() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_235.N7_TotRDomColumn), Me.dt740_235.N7_TotRDomColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(Me.dt740_235.N7_TotRDomColumn), value, Me.dt740_235.N7_TotRDomColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N7_TotRDom(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_235.N7_TotRDomColumn), Me.dt740_235.N7_TotRDomColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property N7_Titolo() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_235.N7_TitoloColumn), Me.dt740_235.N7_TitoloColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Of Short)(Me(Me.dt740_235.N7_TitoloColumn), value, Me.dt740_235.N7_TitoloColumn.ColumnName)
            End Set
        End Property
        Public Property N7_RedAgr() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_235.N7_RedAgrColumn), Me.dt740_235.N7_RedAgrColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Decimal)(Me(Me.dt740_235.N7_RedAgrColumn), value, Me.dt740_235.N7_RedAgrColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N7_RedAgr(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_235.N7_RedAgrColumn), Me.dt740_235.N7_RedAgrColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property N7_TotRAgr() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_235.N7_TotRAgrColumn), Me.dt740_235.N7_TotRAgrColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(Me.dt740_235.N7_TotRAgrColumn), value, Me.dt740_235.N7_TotRAgrColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N7_TotRAgr(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_235.N7_TotRAgrColumn), Me.dt740_235.N7_TotRAgrColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property N7_Giorni() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_235.N7_GiorniColumn), Me.dt740_235.N7_GiorniColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Of Short)(Me(Me.dt740_235.N7_GiorniColumn), value, Me.dt740_235.N7_GiorniColumn.ColumnName)
            End Set
        End Property
        Public Property N7_Quota() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_235.N7_QuotaColumn), Me.dt740_235.N7_QuotaColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Decimal)(Me(Me.dt740_235.N7_QuotaColumn), value, Me.dt740_235.N7_QuotaColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N7_Quota(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_235.N7_QuotaColumn), Me.dt740_235.N7_QuotaColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property N7_Affitto() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_235.N7_AffittoColumn), Me.dt740_235.N7_AffittoColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Decimal)(Me(Me.dt740_235.N7_AffittoColumn), value, Me.dt740_235.N7_AffittoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N7_Affitto(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_235.N7_AffittoColumn), Me.dt740_235.N7_AffittoColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property N7_CasiPar() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_235.N7_CasiParColumn), Me.dt740_235.N7_CasiParColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Of Short)(Me(Me.dt740_235.N7_CasiParColumn), value, Me.dt740_235.N7_CasiParColumn.ColumnName)
            End Set
        End Property
        Public Property N7_TotREseImu() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_235.N7_TotREseImuColumn), Me.dt740_235.N7_TotREseImuColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Of String)(Me(Me.dt740_235.N7_TotREseImuColumn), value, Me.dt740_235.N7_TotREseImuColumn.ColumnName)
            End Set
        End Property
        Public Property N7_ColtDir() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_235.N7_ColtDirColumn), Me.dt740_235.N7_ColtDirColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Of String)(Me(Me.dt740_235.N7_ColtDirColumn), value, Me.dt740_235.N7_ColtDirColumn.ColumnName)
            End Set
        End Property
        Public Property N7_TotReddDomImp() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_235.N7_TotReddDomImpColumn), Me.dt740_235.N7_TotReddDomImpColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(Me.dt740_235.N7_TotReddDomImpColumn), value, Me.dt740_235.N7_TotReddDomImpColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N7_TotReddDomImp(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_235.N7_TotReddDomImpColumn), Me.dt740_235.N7_TotReddDomImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property N7_TotRImpDom() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_235.N7_TotRImpDomColumn), Me.dt740_235.N7_TotRImpDomColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(Me.dt740_235.N7_TotRImpDomColumn), value, Me.dt740_235.N7_TotRImpDomColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N7_TotRImpDom(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_235.N7_TotRImpDomColumn), Me.dt740_235.N7_TotRImpDomColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property N7_TotRImpEseIMU() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_235.N7_TotRImpEseIMUColumn), Me.dt740_235.N7_TotRImpEseIMUColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(Me.dt740_235.N7_TotRImpEseIMUColumn), value, Me.dt740_235.N7_TotRImpEseIMUColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N7_TotRImpEseIMU(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_235.N7_TotRImpEseIMUColumn), Me.dt740_235.N7_TotRImpEseIMUColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property N7_TotRImpAgr() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_235.N7_TotRImpAgrColumn), Me.dt740_235.N7_TotRImpAgrColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(Me.dt740_235.N7_TotRImpAgrColumn), value, Me.dt740_235.N7_TotRImpAgrColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N7_TotRImpAgr(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_235.N7_TotRImpAgrColumn), Me.dt740_235.N7_TotRImpAgrColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property N7_TotFondNoImp() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_235.N7_TotFondNoImpColumn), Me.dt740_235.N7_TotFondNoImpColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(Me.dt740_235.N7_TotFondNoImpColumn), value, Me.dt740_235.N7_TotFondNoImpColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N7_TotFondNoImp(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_235.N7_TotFondNoImpColumn), Me.dt740_235.N7_TotFondNoImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property N7_DomNoImp() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_235.N7_DomNoImpColumn), Me.dt740_235.N7_DomNoImpColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(Me.dt740_235.N7_DomNoImpColumn), value, Me.dt740_235.N7_DomNoImpColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N7_DomNoImp(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_235.N7_DomNoImpColumn), Me.dt740_235.N7_DomNoImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property N7_TotRNoImpAgr() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_235.N7_TotRNoImpAgrColumn), Me.dt740_235.N7_TotRNoImpAgrColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(Me.dt740_235.N7_TotRNoImpAgrColumn), value, Me.dt740_235.N7_TotRNoImpAgrColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N7_TotRNoImpAgr(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_235.N7_TotRNoImpAgrColumn), Me.dt740_235.N7_TotRNoImpAgrColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property N8_TerrPrec() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_235.N8_TerrPrecColumn), Me.dt740_235.N8_TerrPrecColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Of String)(Me(Me.dt740_235.N8_TerrPrecColumn), value, Me.dt740_235.N8_TerrPrecColumn.ColumnName)
            End Set
        End Property
        Public Property N8_RedDom() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_235.N8_RedDomColumn), Me.dt740_235.N8_RedDomColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Decimal)(Me(Me.dt740_235.N8_RedDomColumn), value, Me.dt740_235.N8_RedDomColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N8_RedDom(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_235.N8_RedDomColumn), Me.dt740_235.N8_RedDomColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property N8_TotRDom() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_235.N8_TotRDomColumn), Me.dt740_235.N8_TotRDomColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(Me.dt740_235.N8_TotRDomColumn), value, Me.dt740_235.N8_TotRDomColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
