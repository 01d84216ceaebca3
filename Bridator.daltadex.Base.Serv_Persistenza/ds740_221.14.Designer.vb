Partial Public Class ds740_221
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _740_221Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Public Property TD412_ContrDed() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_221.TD412_ContrDedColumn), Me.dt740_221.TD412_ContrDedColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(MyBase.Item(Me.dt740_221.TD412_ContrDedColumn), value, Me.dt740_221.TD412_ContrDedColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TD412_ContrDed(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_221.TD412_ContrDedColumn), Me.dt740_221.TD412_ContrDedColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property TD413_ContrNoDed() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_221.TD413_ContrNoDedColumn), Me.dt740_221.TD413_ContrNoDedColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(MyBase.Item(Me.dt740_221.TD413_ContrNoDedColumn), value, Me.dt740_221.TD413_ContrNoDedColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TD413_ContrNoDed(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_221.TD413_ContrNoDedColumn), Me.dt740_221.TD413_ContrNoDedColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property TD416_VersAnno() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_221.TD416_VersAnnoColumn), Me.dt740_221.TD416_VersAnnoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(MyBase.Item(Me.dt740_221.TD416_VersAnnoColumn), value, Me.dt740_221.TD416_VersAnnoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TD416_VersAnno(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_221.TD416_VersAnnoColumn), Me.dt740_221.TD416_VersAnnoColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property TD417_ImpEcc() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_221.TD417_ImpEccColumn), Me.dt740_221.TD417_ImpEccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(MyBase.Item(Me.dt740_221.TD417_ImpEccColumn), value, Me.dt740_221.TD417_ImpEccColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TD417_ImpEcc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_221.TD417_ImpEccColumn), Me.dt740_221.TD417_ImpEccColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property TD418_ImpTot() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_221.TD418_ImpTotColumn), Me.dt740_221.TD418_ImpTotColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(MyBase.Item(Me.dt740_221.TD418_ImpTotColumn), value, Me.dt740_221.TD418_ImpTotColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TD418_ImpTot(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_221.TD418_ImpTotColumn), Me.dt740_221.TD418_ImpTotColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property TD419_Differenziale() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_221.TD419_DifferenzialeColumn), Me.dt740_221.TD419_DifferenzialeColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(MyBase.Item(Me.dt740_221.TD419_DifferenzialeColumn), value, Me.dt740_221.TD419_DifferenzialeColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TD419_Differenziale(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_221.TD419_DifferenzialeColumn), Me.dt740_221.TD419_DifferenzialeColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property TDTot_Ammontare() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_221.TDTot_AmmontareColumn), Me.dt740_221.TDTot_AmmontareColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(MyBase.Item(Me.dt740_221.TDTot_AmmontareColumn), value, Me.dt740_221.TDTot_AmmontareColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TDTot_Ammontare(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_221.TDTot_AmmontareColumn), Me.dt740_221.TDTot_AmmontareColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property TD485_Redditi() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_221.TD485_RedditiColumn), Me.dt740_221.TD485_RedditiColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(MyBase.Item(Me.dt740_221.TD485_RedditiColumn), value, Me.dt740_221.TD485_RedditiColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TD485_Redditi(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_221.TD485_RedditiColumn), Me.dt740_221.TD485_RedditiColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property TD487_Rit() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_221.TD487_RitColumn), Me.dt740_221.TD487_RitColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(MyBase.Item(Me.dt740_221.TD487_RitColumn), value, Me.dt740_221.TD487_RitColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TD487_Rit(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_221.TD487_RitColumn), Me.dt740_221.TD487_RitColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property TD488_RitSosp() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_221.TD488_RitSospColumn), Me.dt740_221.TD488_RitSospColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(MyBase.Item(Me.dt740_221.TD488_RitSospColumn), value, Me.dt740_221.TD488_RitSospColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TD488_RitSosp(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_221.TD488_RitSospColumn), Me.dt740_221.TD488_RitSospColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property TD524_Detr() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_221.TD524_DetrColumn), Me.dt740_221.TD524_DetrColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(MyBase.Item(Me.dt740_221.TD524_DetrColumn), value, Me.dt740_221.TD524_DetrColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TD524_Detr(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_221.TD524_DetrColumn), Me.dt740_221.TD524_DetrColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property TD543_Rit() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_221.TD543_RitColumn), Me.dt740_221.TD543_RitColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(MyBase.Item(Me.dt740_221.TD543_RitColumn), value, Me.dt740_221.TD543_RitColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TD543_Rit(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_221.TD543_RitColumn), Me.dt740_221.TD543_RitColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property TD544_AddReg() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_221.TD544_AddRegColumn), Me.dt740_221.TD544_AddRegColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(MyBase.Item(Me.dt740_221.TD544_AddRegColumn), value, Me.dt740_221.TD544_AddRegColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TD544_AddReg(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_221.TD544_AddRegColumn), Me.dt740_221.TD544_AddRegColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property TD545_AddComAccPrec() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_221.TD545_AddComAccPrecColumn), Me.dt740_221.TD545_AddComAccPrecColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(MyBase.Item(Me.dt740_221.TD545_AddComAccPrecColumn), value, Me.dt740_221.TD545_AddComAccPrecColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TD545_AddComAccPrec(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_221.TD545_AddComAccPrecColumn), Me.dt740_221.TD545_AddComAccPrecColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property TD546_AddComSalPrec() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_221.TD546_AddComSalPrecColumn), Me.dt740_221.TD546_AddComSalPrecColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(MyBase.Item(Me.dt740_221.TD546_AddComSalPrecColumn), value, Me.dt740_221.TD546_AddComSalPrecColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TD546_AddComSalPrec(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_221.TD546_AddComSalPrecColumn), Me.dt740_221.TD546_AddComSalPrecColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property TD547_RitSosp() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_221.TD547_RitSospColumn), Me.dt740_221.TD547_RitSospColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(MyBase.Item(Me.dt740_221.TD547_RitSospColumn), value, Me.dt740_221.TD547_RitSospColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TD547_RitSosp(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_221.TD547_RitSospColumn), Me.dt740_221.TD547_RitSospColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property TD548_AddRegSos() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_221.TD548_AddRegSosColumn), Me.dt740_221.TD548_AddRegSosColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(MyBase.Item(Me.dt740_221.TD548_AddRegSosColumn), value, Me.dt740_221.TD548_AddRegSosColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TD548_AddRegSos(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_221.TD548_AddRegSosColumn), Me.dt740_221.TD548_AddRegSosColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property TD549_AddComAccSos() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_221.TD549_AddComAccSosColumn), Me.dt740_221.TD549_AddComAccSosColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(MyBase.Item(Me.dt740_221.TD549_AddComAccSosColumn), value, Me.dt740_221.TD549_AddComAccSosColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TD549_AddComAccSos(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_221.TD549_AddComAccSosColumn), Me.dt740_221.TD549_AddComAccSosColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property TD550_AddComSalSos() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_221.TD550_AddComSalSosColumn), Me.dt740_221.TD550_AddComSalSosColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(MyBase.Item(Me.dt740_221.TD550_AddComSalSosColumn), value, Me.dt740_221.TD550_AddComSalSosColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TD550_AddComSalSos(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_221.TD550_AddComSalSosColumn), Me.dt740_221.TD550_AddComSalSosColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property TD552_Amm() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_221.TD552_AmmColumn), Me.dt740_221.TD552_AmmColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(MyBase.Item(Me.dt740_221.TD552_AmmColumn), value, Me.dt740_221.TD552_AmmColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TD552_Amm(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_221.TD552_AmmColumn), Me.dt740_221.TD552_AmmColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property TD561_QuotaEs() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_221.TD561_QuotaEsColumn), Me.dt740_221.TD561_QuotaEsColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(MyBase.Item(Me.dt740_221.TD561_QuotaEsColumn), value, Me.dt740_221.TD561_QuotaEsColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TD561_QuotaEs(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_221.TD561_QuotaEsColumn), Me.dt740_221.TD561_QuotaEsColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property TD562_QuotaImp() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_221.TD562_QuotaImpColumn), Me.dt740_221.TD562_QuotaImpColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(MyBase.Item(Me.dt740_221.TD562_QuotaImpColumn), value, Me.dt740_221.TD562_QuotaImpColumn.ColumnName)
            End Set
        End Property
    End Class

End Class
