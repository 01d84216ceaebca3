Option Strict Off
Option Explicit On

Partial Public Class ds740_221
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_221Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public ReadOnly Property TD562_QuotaImp(bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_221.TD562_QuotaImpColumn), Me.dt740_221.TD562_QuotaImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TD563_Rit As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_221.TD563_RitColumn), Me.dt740_221.TD563_RitColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_221.TD563_RitColumn), value, Me.dt740_221.TD563_RitColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TD563_Rit(bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_221.TD563_RitColumn), Me.dt740_221.TD563_RitColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TD564_AddReg As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_221.TD564_AddRegColumn), Me.dt740_221.TD564_AddRegColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_221.TD564_AddRegColumn), value, Me.dt740_221.TD564_AddRegColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TD564_AddReg(bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_221.TD564_AddRegColumn), Me.dt740_221.TD564_AddRegColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TD565_RitSosp As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_221.TD565_RitSospColumn), Me.dt740_221.TD565_RitSospColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_221.TD565_RitSospColumn), value, Me.dt740_221.TD565_RitSospColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TD565_RitSosp(bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_221.TD565_RitSospColumn), Me.dt740_221.TD565_RitSospColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TD566_AddRegSos As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_221.TD566_AddRegSosColumn), Me.dt740_221.TD566_AddRegSosColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_221.TD566_AddRegSosColumn), value, Me.dt740_221.TD566_AddRegSosColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TD566_AddRegSos(bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_221.TD566_AddRegSosColumn), Me.dt740_221.TD566_AddRegSosColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TD615_PremiImpSos As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_221.TD615_PremiImpSosColumn), Me.dt740_221.TD615_PremiImpSosColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_221.TD615_PremiImpSosColumn), value, Me.dt740_221.TD615_PremiImpSosColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TD615_PremiImpSos(bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_221.TD615_PremiImpSosColumn), Me.dt740_221.TD615_PremiImpSosColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TD616_Benefit As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_221.TD616_BenefitColumn), Me.dt740_221.TD616_BenefitColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_221.TD616_BenefitColumn), value, Me.dt740_221.TD616_BenefitColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TD616_Benefit(bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_221.TD616_BenefitColumn), Me.dt740_221.TD616_BenefitColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TD617_ImpSost As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_221.TD617_ImpSostColumn), Me.dt740_221.TD617_ImpSostColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_221.TD617_ImpSostColumn), value, Me.dt740_221.TD617_ImpSostColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TD617_ImpSost(bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_221.TD617_ImpSostColumn), Me.dt740_221.TD617_ImpSostColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TD618_ImpSostSos As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_221.TD618_ImpSostSosColumn), Me.dt740_221.TD618_ImpSostSosColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_221.TD618_ImpSostSosColumn), value, Me.dt740_221.TD618_ImpSostSosColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TD618_ImpSostSos(bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_221.TD618_ImpSostSosColumn), Me.dt740_221.TD618_ImpSostSosColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TD619_PremiTassOrd As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_221.TD619_PremiTassOrdColumn), Me.dt740_221.TD619_PremiTassOrdColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_221.TD619_PremiTassOrdColumn), value, Me.dt740_221.TD619_PremiTassOrdColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TD619_PremiTassOrd(bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_221.TD619_PremiTassOrdColumn), Me.dt740_221.TD619_PremiTassOrdColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TD620_BenefitTuir As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_221.TD620_BenefitTuirColumn), Me.dt740_221.TD620_BenefitTuirColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_221.TD620_BenefitTuirColumn), value, Me.dt740_221.TD620_BenefitTuirColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TD620_BenefitTuir(bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_221.TD620_BenefitTuirColumn), Me.dt740_221.TD620_BenefitTuirColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TDTot_PremiImpSos As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_221.TDTot_PremiImpSosColumn), Me.dt740_221.TDTot_PremiImpSosColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_221.TDTot_PremiImpSosColumn), value, Me.dt740_221.TDTot_PremiImpSosColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TDTot_PremiImpSos(bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_221.TDTot_PremiImpSosColumn), Me.dt740_221.TDTot_PremiImpSosColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TDTot_Benefit As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_221.TDTot_BenefitColumn), Me.dt740_221.TDTot_BenefitColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_221.TDTot_BenefitColumn), value, Me.dt740_221.TDTot_BenefitColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TDTot_Benefit(bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_221.TDTot_BenefitColumn), Me.dt740_221.TDTot_BenefitColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TDTot_ImpSost As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_221.TDTot_ImpSostColumn), Me.dt740_221.TDTot_ImpSostColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_221.TDTot_ImpSostColumn), value, Me.dt740_221.TDTot_ImpSostColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TDTot_ImpSost(bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_221.TDTot_ImpSostColumn), Me.dt740_221.TDTot_ImpSostColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TDTot_ImpSostSos As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_221.TDTot_ImpSostSosColumn), Me.dt740_221.TDTot_ImpSostSosColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_221.TDTot_ImpSostSosColumn), value, Me.dt740_221.TDTot_ImpSostSosColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TDTot_ImpSostSos(bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_221.TDTot_ImpSostSosColumn), Me.dt740_221.TDTot_ImpSostSosColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TDTot_PremiTassOrd As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_221.TDTot_PremiTassOrdColumn), Me.dt740_221.TDTot_PremiTassOrdColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_221.TDTot_PremiTassOrdColumn), value, Me.dt740_221.TDTot_PremiTassOrdColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TDTot_PremiTassOrd(bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_221.TDTot_PremiTassOrdColumn), Me.dt740_221.TDTot_PremiTassOrdColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TDTot_BenefitTuir As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_221.TDTot_BenefitTuirColumn), Me.dt740_221.TDTot_BenefitTuirColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_221.TDTot_BenefitTuirColumn), value, Me.dt740_221.TDTot_BenefitTuirColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TDTot_BenefitTuir(bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_221.TDTot_BenefitTuirColumn), Me.dt740_221.TDTot_BenefitTuirColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TD801_Ind As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_221.TD801_IndColumn), Me.dt740_221.TD801_IndColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_221.TD801_IndColumn), value, Me.dt740_221.TD801_IndColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TD801_Ind(bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_221.TD801_IndColumn), Me.dt740_221.TD801_IndColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TD804_RitOper As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_221.TD804_RitOperColumn), Me.dt740_221.TD804_RitOperColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_221.TD804_RitOperColumn), value, Me.dt740_221.TD804_RitOperColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TD804_RitOper(bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_221.TD804_RitOperColumn), Me.dt740_221.TD804_RitOperColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TD805_RitSosp As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_221.TD805_RitSospColumn), Me.dt740_221.TD805_RitSospColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_221.TD805_RitSospColumn), value, Me.dt740_221.TD805_RitSospColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TD805_RitSosp(bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_221.TD805_RitSospColumn), Me.dt740_221.TD805_RitSospColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TD824_AmmErog As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_221.TD824_AmmErogColumn), Me.dt740_221.TD824_AmmErogColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_221.TD824_AmmErogColumn), value, Me.dt740_221.TD824_AmmErogColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TD824_AmmErog(bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_221.TD824_AmmErogColumn), Me.dt740_221.TD824_AmmErogColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TD828_ErogPrec As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_221.TD828_ErogPrecColumn), Me.dt740_221.TD828_ErogPrecColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_221.TD828_ErogPrecColumn), value, Me.dt740_221.TD828_ErogPrecColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TD828_ErogPrec(bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_221.TD828_ErogPrecColumn), Me.dt740_221.TD828_ErogPrecColumn.ColumnName, bolNegative)
            End Get
        End Property
    End Class
    
End Class
