Option Strict Off
Option Explicit On

Partial Public Class ds740_235
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class _740_235Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public ReadOnly Property N8_TotRDom(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_235.N8_TotRDomColumn), Me.dt740_235.N8_TotRDomColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N8_Titolo() As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(Me.dt740_235.N8_TitoloColumn), Me.dt740_235.N8_TitoloColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_235.N8_TitoloColumn), value, Me.dt740_235.N8_TitoloColumn.ColumnName)
            End Set
        End Property
        
        Public Property N8_RedAgr() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_235.N8_RedAgrColumn), Me.dt740_235.N8_RedAgrColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_235.N8_RedAgrColumn), value, Me.dt740_235.N8_RedAgrColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N8_RedAgr(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_235.N8_RedAgrColumn), Me.dt740_235.N8_RedAgrColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N8_TotRAgr() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_235.N8_TotRAgrColumn), Me.dt740_235.N8_TotRAgrColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_235.N8_TotRAgrColumn), value, Me.dt740_235.N8_TotRAgrColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N8_TotRAgr(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_235.N8_TotRAgrColumn), Me.dt740_235.N8_TotRAgrColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N8_Giorni() As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(Me.dt740_235.N8_GiorniColumn), Me.dt740_235.N8_GiorniColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_235.N8_GiorniColumn), value, Me.dt740_235.N8_GiorniColumn.ColumnName)
            End Set
        End Property
        
        Public Property N8_Quota() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_235.N8_QuotaColumn), Me.dt740_235.N8_QuotaColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_235.N8_QuotaColumn), value, Me.dt740_235.N8_QuotaColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N8_Quota(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_235.N8_QuotaColumn), Me.dt740_235.N8_QuotaColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N8_Affitto() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_235.N8_AffittoColumn), Me.dt740_235.N8_AffittoColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_235.N8_AffittoColumn), value, Me.dt740_235.N8_AffittoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N8_Affitto(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_235.N8_AffittoColumn), Me.dt740_235.N8_AffittoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N8_CasiPar() As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(Me.dt740_235.N8_CasiParColumn), Me.dt740_235.N8_CasiParColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_235.N8_CasiParColumn), value, Me.dt740_235.N8_CasiParColumn.ColumnName)
            End Set
        End Property
        
        Public Property N8_TotREseImu() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_235.N8_TotREseImuColumn), Me.dt740_235.N8_TotREseImuColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_235.N8_TotREseImuColumn), value, Me.dt740_235.N8_TotREseImuColumn.ColumnName)
            End Set
        End Property
        
        Public Property N8_ColtDir() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_235.N8_ColtDirColumn), Me.dt740_235.N8_ColtDirColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_235.N8_ColtDirColumn), value, Me.dt740_235.N8_ColtDirColumn.ColumnName)
            End Set
        End Property
        
        Public Property N8_TotReddDomImp() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_235.N8_TotReddDomImpColumn), Me.dt740_235.N8_TotReddDomImpColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_235.N8_TotReddDomImpColumn), value, Me.dt740_235.N8_TotReddDomImpColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N8_TotReddDomImp(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_235.N8_TotReddDomImpColumn), Me.dt740_235.N8_TotReddDomImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N8_TotRImpDom() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_235.N8_TotRImpDomColumn), Me.dt740_235.N8_TotRImpDomColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_235.N8_TotRImpDomColumn), value, Me.dt740_235.N8_TotRImpDomColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N8_TotRImpDom(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_235.N8_TotRImpDomColumn), Me.dt740_235.N8_TotRImpDomColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N8_TotRImpEseIMU() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_235.N8_TotRImpEseIMUColumn), Me.dt740_235.N8_TotRImpEseIMUColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_235.N8_TotRImpEseIMUColumn), value, Me.dt740_235.N8_TotRImpEseIMUColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N8_TotRImpEseIMU(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_235.N8_TotRImpEseIMUColumn), Me.dt740_235.N8_TotRImpEseIMUColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N8_TotRImpAgr() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_235.N8_TotRImpAgrColumn), Me.dt740_235.N8_TotRImpAgrColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_235.N8_TotRImpAgrColumn), value, Me.dt740_235.N8_TotRImpAgrColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N8_TotRImpAgr(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_235.N8_TotRImpAgrColumn), Me.dt740_235.N8_TotRImpAgrColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N8_TotFondNoImp() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_235.N8_TotFondNoImpColumn), Me.dt740_235.N8_TotFondNoImpColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_235.N8_TotFondNoImpColumn), value, Me.dt740_235.N8_TotFondNoImpColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N8_TotFondNoImp(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_235.N8_TotFondNoImpColumn), Me.dt740_235.N8_TotFondNoImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N8_DomNoImp() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_235.N8_DomNoImpColumn), Me.dt740_235.N8_DomNoImpColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_235.N8_DomNoImpColumn), value, Me.dt740_235.N8_DomNoImpColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N8_DomNoImp(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_235.N8_DomNoImpColumn), Me.dt740_235.N8_DomNoImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N8_TotRNoImpAgr() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_235.N8_TotRNoImpAgrColumn), Me.dt740_235.N8_TotRNoImpAgrColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_235.N8_TotRNoImpAgrColumn), value, Me.dt740_235.N8_TotRNoImpAgrColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N8_TotRNoImpAgr(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_235.N8_TotRNoImpAgrColumn), Me.dt740_235.N8_TotRNoImpAgrColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TotRedDom() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_235.TotRedDomColumn), Me.dt740_235.TotRedDomColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_235.TotRedDomColumn), value, Me.dt740_235.TotRedDomColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotRedDom(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_235.TotRedDomColumn), Me.dt740_235.TotRedDomColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TotRImpDom() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_235.TotRImpDomColumn), Me.dt740_235.TotRImpDomColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_235.TotRImpDomColumn), value, Me.dt740_235.TotRImpDomColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotRImpDom(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_235.TotRImpDomColumn), Me.dt740_235.TotRImpDomColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TotRImpEseIMU() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_235.TotRImpEseIMUColumn), Me.dt740_235.TotRImpEseIMUColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_235.TotRImpEseIMUColumn), value, Me.dt740_235.TotRImpEseIMUColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotRImpEseIMU(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_235.TotRImpEseIMUColumn), Me.dt740_235.TotRImpEseIMUColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TotReddDomImp() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_235.TotReddDomImpColumn), Me.dt740_235.TotReddDomImpColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_235.TotReddDomImpColumn), value, Me.dt740_235.TotReddDomImpColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotReddDomImp(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_235.TotReddDomImpColumn), Me.dt740_235.TotReddDomImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TotDomNoImp() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_235.TotDomNoImpColumn), Me.dt740_235.TotDomNoImpColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_235.TotDomNoImpColumn), value, Me.dt740_235.TotDomNoImpColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotDomNoImp(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_235.TotDomNoImpColumn), Me.dt740_235.TotDomNoImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TotRedAgr() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_235.TotRedAgrColumn), Me.dt740_235.TotRedAgrColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_235.TotRedAgrColumn), value, Me.dt740_235.TotRedAgrColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotRedAgr(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_235.TotRedAgrColumn), Me.dt740_235.TotRedAgrColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TotRImpAgr() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_235.TotRImpAgrColumn), Me.dt740_235.TotRImpAgrColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_235.TotRImpAgrColumn), value, Me.dt740_235.TotRImpAgrColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotRImpAgr(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_235.TotRImpAgrColumn), Me.dt740_235.TotRImpAgrColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TotRNoImpAgr() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_235.TotRNoImpAgrColumn), Me.dt740_235.TotRNoImpAgrColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_235.TotRNoImpAgrColumn), value, Me.dt740_235.TotRNoImpAgrColumn.ColumnName)
            End Set
        End Property
    End Class
    
End Class
