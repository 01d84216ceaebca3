Option Strict Off
Option Explicit On

Partial Public Class ds740_221
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_221Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property LD26_AddComAccPrec() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD26_AddComAccPrecColumn), Me.dt740_221.LD26_AddComAccPrecColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_221.LD26_AddComAccPrecColumn), value, Me.dt740_221.LD26_AddComAccPrecColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property LD26_AddComAccPrec(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD26_AddComAccPrecColumn), Me.dt740_221.LD26_AddComAccPrecColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property LD27_AddComSalPrec() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD27_AddComSalPrecColumn), Me.dt740_221.LD27_AddComSalPrecColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_221.LD27_AddComSalPrecColumn), value, Me.dt740_221.LD27_AddComSalPrecColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property LD27_AddComSalPrec(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD27_AddComSalPrecColumn), Me.dt740_221.LD27_AddComSalPrecColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property LD28_AddComRappCess() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD28_AddComRappCessColumn), Me.dt740_221.LD28_AddComRappCessColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_221.LD28_AddComRappCessColumn), value, Me.dt740_221.LD28_AddComRappCessColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property LD28_AddComRappCess(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD28_AddComRappCessColumn), Me.dt740_221.LD28_AddComRappCessColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property LD29_AddComAccCorr() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD29_AddComAccCorrColumn), Me.dt740_221.LD29_AddComAccCorrColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_221.LD29_AddComAccCorrColumn), value, Me.dt740_221.LD29_AddComAccCorrColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property LD29_AddComAccCorr(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD29_AddComAccCorrColumn), Me.dt740_221.LD29_AddComAccCorrColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property LD30_RitSosp() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD30_RitSospColumn), Me.dt740_221.LD30_RitSospColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_221.LD30_RitSospColumn), value, Me.dt740_221.LD30_RitSospColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property LD30_RitSosp(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD30_RitSospColumn), Me.dt740_221.LD30_RitSospColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property LD31_AddRegSosp() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD31_AddRegSospColumn), Me.dt740_221.LD31_AddRegSospColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_221.LD31_AddRegSospColumn), value, Me.dt740_221.LD31_AddRegSospColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property LD31_AddRegSosp(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD31_AddRegSospColumn), Me.dt740_221.LD31_AddRegSospColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property LD32_AddRegSospTrat() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD32_AddRegSospTratColumn), Me.dt740_221.LD32_AddRegSospTratColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_221.LD32_AddRegSospTratColumn), value, Me.dt740_221.LD32_AddRegSospTratColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property LD32_AddRegSospTrat(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD32_AddRegSospTratColumn), Me.dt740_221.LD32_AddRegSospTratColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property LD33_AddComSospAccP() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD33_AddComSospAccPColumn), Me.dt740_221.LD33_AddComSospAccPColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_221.LD33_AddComSospAccPColumn), value, Me.dt740_221.LD33_AddComSospAccPColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property LD33_AddComSospAccP(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD33_AddComSospAccPColumn), Me.dt740_221.LD33_AddComSospAccPColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property LD34_AddComSospSalP() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD34_AddComSospSalPColumn), Me.dt740_221.LD34_AddComSospSalPColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_221.LD34_AddComSospSalPColumn), value, Me.dt740_221.LD34_AddComSospSalPColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property LD34_AddComSospSalP(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD34_AddComSospSalPColumn), Me.dt740_221.LD34_AddComSospSalPColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property LD35_AddComSospTrS() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD35_AddComSospTrSColumn), Me.dt740_221.LD35_AddComSospTrSColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_221.LD35_AddComSospTrSColumn), value, Me.dt740_221.LD35_AddComSospTrSColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property LD35_AddComSospTrS(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD35_AddComSospTrSColumn), Me.dt740_221.LD35_AddComSospTrSColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property LD36_AddComSospTrA() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD36_AddComSospTrAColumn), Me.dt740_221.LD36_AddComSospTrAColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_221.LD36_AddComSospTrAColumn), value, Me.dt740_221.LD36_AddComSospTrAColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property LD36_AddComSospTrA(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD36_AddComSospTrAColumn), Me.dt740_221.LD36_AddComSospTrAColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VersAdd() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_221.VersAddColumn), Me.dt740_221.VersAddColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_221.VersAddColumn), value, Me.dt740_221.VersAddColumn.ColumnName)
            End Set
        End Property
        
        Public Property DatVer() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_221.DatVerColumn), Me.dt740_221.DatVerColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_221.DatVerColumn), value, Me.dt740_221.DatVerColumn.ColumnName)
            End Set
        End Property
        
        Public Property LD51_Esito() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_221.LD51_EsitoColumn), Me.dt740_221.LD51_EsitoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_221.LD51_EsitoColumn), value, Me.dt740_221.LD51_EsitoColumn.ColumnName)
            End Set
        End Property
        
        Public Property LD52_RichMinAcc() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_221.LD52_RichMinAccColumn), Me.dt740_221.LD52_RichMinAccColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_221.LD52_RichMinAccColumn), value, Me.dt740_221.LD52_RichMinAccColumn.ColumnName)
            End Set
        End Property
        
        Public Property LD54_7304Int() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_221.LD54_7304IntColumn), Me.dt740_221.LD54_7304IntColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_221.LD54_7304IntColumn), value, Me.dt740_221.LD54_7304IntColumn.ColumnName)
            End Set
        End Property
        
        Public Property LD55_7304Rett() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_221.LD55_7304RettColumn), Me.dt740_221.LD55_7304RettColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_221.LD55_7304RettColumn), value, Me.dt740_221.LD55_7304RettColumn.ColumnName)
            End Set
        End Property
        
        Public Property LD61_ImpTratt() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD61_ImpTrattColumn), Me.dt740_221.LD61_ImpTrattColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_221.LD61_ImpTrattColumn), value, Me.dt740_221.LD61_ImpTrattColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property LD61_ImpTratt(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD61_ImpTrattColumn), Me.dt740_221.LD61_ImpTrattColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property LD62_ImpRimb() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD62_ImpRimbColumn), Me.dt740_221.LD62_ImpRimbColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_221.LD62_ImpRimbColumn), value, Me.dt740_221.LD62_ImpRimbColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property LD62_ImpRimb(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD62_ImpRimbColumn), Me.dt740_221.LD62_ImpRimbColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property LD63_ImpNoTratt() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD63_ImpNoTrattColumn), Me.dt740_221.LD63_ImpNoTrattColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_221.LD63_ImpNoTrattColumn), value, Me.dt740_221.LD63_ImpNoTrattColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property LD63_ImpNoTratt(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD63_ImpNoTrattColumn), Me.dt740_221.LD63_ImpNoTrattColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property LD64_ImpNoRimb() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD64_ImpNoRimbColumn), Me.dt740_221.LD64_ImpNoRimbColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_221.LD64_ImpNoRimbColumn), value, Me.dt740_221.LD64_ImpNoRimbColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property LD64_ImpNoRimb(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD64_ImpNoRimbColumn), Me.dt740_221.LD64_ImpNoRimbColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property LD71_ImpTratt() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD71_ImpTrattColumn), Me.dt740_221.LD71_ImpTrattColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_221.LD71_ImpTrattColumn), value, Me.dt740_221.LD71_ImpTrattColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property LD71_ImpTratt(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD71_ImpTrattColumn), Me.dt740_221.LD71_ImpTrattColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property LD72_ImpRimb() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD72_ImpRimbColumn), Me.dt740_221.LD72_ImpRimbColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_221.LD72_ImpRimbColumn), value, Me.dt740_221.LD72_ImpRimbColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property LD72_ImpRimb(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD72_ImpRimbColumn), Me.dt740_221.LD72_ImpRimbColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property LD73_ImpNoTratt() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD73_ImpNoTrattColumn), Me.dt740_221.LD73_ImpNoTrattColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_221.LD73_ImpNoTrattColumn), value, Me.dt740_221.LD73_ImpNoTrattColumn.ColumnName)
            End Set
        End Property
    End Class
    
End Class
