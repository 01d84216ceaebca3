Partial Public Class ds740_221
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_221Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property TD830_AmmErog As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_221.TD830_AmmErogColumn), Me.dt740_221.TD830_AmmErogColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_221.TD830_AmmErogColumn), value, Me.dt740_221.TD830_AmmErogColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TD830_AmmErog(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_221.TD830_AmmErogColumn), Me.dt740_221.TD830_AmmErogColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TD832_ErogPrec As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_221.TD832_ErogPrecColumn), Me.dt740_221.TD832_ErogPrecColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_221.TD832_ErogPrecColumn), value, Me.dt740_221.TD832_ErogPrecColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TD832_ErogPrec(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_221.TD832_ErogPrecColumn), Me.dt740_221.TD832_ErogPrecColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TD839_TFRMatur As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_221.TD839_TFRMaturColumn), Me.dt740_221.TD839_TFRMaturColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_221.TD839_TFRMaturColumn), value, Me.dt740_221.TD839_TFRMaturColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TD839_TFRMatur(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_221.TD839_TFRMaturColumn), Me.dt740_221.TD839_TFRMaturColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TD840_TFRErog As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_221.TD840_TFRErogColumn), Me.dt740_221.TD840_TFRErogColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_221.TD840_TFRErogColumn), value, Me.dt740_221.TD840_TFRErogColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TD840_TFRErog(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_221.TD840_TFRErogColumn), Me.dt740_221.TD840_TFRErogColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TD844_TFRErogPrec As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_221.TD844_TFRErogPrecColumn), Me.dt740_221.TD844_TFRErogPrecColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_221.TD844_TFRErogPrecColumn), value, Me.dt740_221.TD844_TFRErogPrecColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TD844_TFRErogPrec(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_221.TD844_TFRErogPrecColumn), Me.dt740_221.TD844_TFRErogPrecColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TD846_TFRFondo As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_221.TD846_TFRFondoColumn), Me.dt740_221.TD846_TFRFondoColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_221.TD846_TFRFondoColumn), value, Me.dt740_221.TD846_TFRFondoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TD846_TFRFondo(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_221.TD846_TFRFondoColumn), Me.dt740_221.TD846_TFRFondoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TD848_RiduzFondo As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_221.TD848_RiduzFondoColumn), Me.dt740_221.TD848_RiduzFondoColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_221.TD848_RiduzFondoColumn), value, Me.dt740_221.TD848_RiduzFondoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TD848_RiduzFondo(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_221.TD848_RiduzFondoColumn), Me.dt740_221.TD848_RiduzFondoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TD849_AmmErog As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_221.TD849_AmmErogColumn), Me.dt740_221.TD849_AmmErogColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_221.TD849_AmmErogColumn), value, Me.dt740_221.TD849_AmmErogColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TD849_AmmErog(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_221.TD849_AmmErogColumn), Me.dt740_221.TD849_AmmErogColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TD851_ErogPrec As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_221.TD851_ErogPrecColumn), Me.dt740_221.TD851_ErogPrecColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_221.TD851_ErogPrecColumn), value, Me.dt740_221.TD851_ErogPrecColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TD851_ErogPrec(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_221.TD851_ErogPrecColumn), Me.dt740_221.TD851_ErogPrecColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TD861_TFRMatur As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_221.TD861_TFRMaturColumn), Me.dt740_221.TD861_TFRMaturColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_221.TD861_TFRMaturColumn), value, Me.dt740_221.TD861_TFRMaturColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TD861_TFRMatur(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_221.TD861_TFRMaturColumn), Me.dt740_221.TD861_TFRMaturColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TD862_TFRErog As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_221.TD862_TFRErogColumn), Me.dt740_221.TD862_TFRErogColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_221.TD862_TFRErogColumn), value, Me.dt740_221.TD862_TFRErogColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TD862_TFRErog(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_221.TD862_TFRErogColumn), Me.dt740_221.TD862_TFRErogColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TD866_TFRErog As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_221.TD866_TFRErogColumn), Me.dt740_221.TD866_TFRErogColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_221.TD866_TFRErogColumn), value, Me.dt740_221.TD866_TFRErogColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TD866_TFRErog(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_221.TD866_TFRErogColumn), Me.dt740_221.TD866_TFRErogColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TD868_TFRFondo As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_221.TD868_TFRFondoColumn), Me.dt740_221.TD868_TFRFondoColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_221.TD868_TFRFondoColumn), value, Me.dt740_221.TD868_TFRFondoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TD868_TFRFondo(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_221.TD868_TFRFondoColumn), Me.dt740_221.TD868_TFRFondoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TD869_AmmErog As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_221.TD869_AmmErogColumn), Me.dt740_221.TD869_AmmErogColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_221.TD869_AmmErogColumn), value, Me.dt740_221.TD869_AmmErogColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TD869_AmmErog(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_221.TD869_AmmErogColumn), Me.dt740_221.TD869_AmmErogColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TD871_ErogPrec As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_221.TD871_ErogPrecColumn), Me.dt740_221.TD871_ErogPrecColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_221.TD871_ErogPrecColumn), value, Me.dt740_221.TD871_ErogPrecColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TD871_ErogPrec(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_221.TD871_ErogPrecColumn), Me.dt740_221.TD871_ErogPrecColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TD876_AmmErog As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_221.TD876_AmmErogColumn), Me.dt740_221.TD876_AmmErogColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_221.TD876_AmmErogColumn), value, Me.dt740_221.TD876_AmmErogColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TD876_AmmErog(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_221.TD876_AmmErogColumn), Me.dt740_221.TD876_AmmErogColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TD878_ErogPrec As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_221.TD878_ErogPrecColumn), Me.dt740_221.TD878_ErogPrecColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_221.TD878_ErogPrecColumn), value, Me.dt740_221.TD878_ErogPrecColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TD878_ErogPrec(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_221.TD878_ErogPrecColumn), Me.dt740_221.TD878_ErogPrecColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TD882_TFRPens As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_221.TD882_TFRPensColumn), Me.dt740_221.TD882_TFRPensColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_221.TD882_TFRPensColumn), value, Me.dt740_221.TD882_TFRPensColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TD882_TFRPens(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_221.TD882_TFRPensColumn), Me.dt740_221.TD882_TFRPensColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TD884_AmmErog As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_221.TD884_AmmErogColumn), Me.dt740_221.TD884_AmmErogColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_221.TD884_AmmErogColumn), value, Me.dt740_221.TD884_AmmErogColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TD884_AmmErog(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_221.TD884_AmmErogColumn), Me.dt740_221.TD884_AmmErogColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TD886_ErogPrec As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_221.TD886_ErogPrecColumn), Me.dt740_221.TD886_ErogPrecColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_221.TD886_ErogPrecColumn), value, Me.dt740_221.TD886_ErogPrecColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TD886_ErogPrec(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_221.TD886_ErogPrecColumn), Me.dt740_221.TD886_ErogPrecColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TD888_RedImp As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_221.TD888_RedImpColumn), Me.dt740_221.TD888_RedImpColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_221.TD888_RedImpColumn), value, Me.dt740_221.TD888_RedImpColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TD888_RedImp(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_221.TD888_RedImpColumn), Me.dt740_221.TD888_RedImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class
