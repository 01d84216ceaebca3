Option Strict On

Partial Public Class ds740_086
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_086Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property D_RR() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_086.D_RRColumn), Me.dt740_086.D_RRColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_086.D_RRColumn), Value, Me.dt740_086.D_RRColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property D_RR(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_086.D_RRColumn), Me.dt740_086.D_RRColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property D_RS() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_086.D_RSColumn), Me.dt740_086.D_RSColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_086.D_RSColumn), Value, Me.dt740_086.D_RSColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property D_RS(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_086.D_RSColumn), Me.dt740_086.D_RSColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property D_RT() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_086.D_RTColumn), Me.dt740_086.D_RTColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_086.D_RTColumn), Value, Me.dt740_086.D_RTColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property D_RT(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_086.D_RTColumn), Me.dt740_086.D_RTColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property D_RU() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_086.D_RUColumn), Me.dt740_086.D_RUColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_086.D_RUColumn), Value, Me.dt740_086.D_RUColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property D_RU(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_086.D_RUColumn), Me.dt740_086.D_RUColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property D_RW() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_086.D_RWColumn), Me.dt740_086.D_RWColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_086.D_RWColumn), Value, Me.dt740_086.D_RWColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property D_RW(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_086.D_RWColumn), Me.dt740_086.D_RWColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property D_FC() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_086.D_FCColumn), Me.dt740_086.D_FCColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_086.D_FCColumn), Value, Me.dt740_086.D_FCColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property D_FC(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_086.D_FCColumn), Me.dt740_086.D_FCColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property D_AC() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_086.D_ACColumn), Me.dt740_086.D_ACColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_086.D_ACColumn), Value, Me.dt740_086.D_ACColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property D_AC(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_086.D_ACColumn), Me.dt740_086.D_ACColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property D_VO() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_086.D_VOColumn), Me.dt740_086.D_VOColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_086.D_VOColumn), Value, Me.dt740_086.D_VOColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property D_VO(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_086.D_VOColumn), Me.dt740_086.D_VOColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property D_DI() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_086.D_DIColumn), Me.dt740_086.D_DIColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_086.D_DIColumn), Value, Me.dt740_086.D_DIColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property D_DI(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_086.D_DIColumn), Me.dt740_086.D_DIColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property D_LC() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_086.D_LCColumn), Me.dt740_086.D_LCColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_086.D_LCColumn), Value, Me.dt740_086.D_LCColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property D_LC(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_086.D_LCColumn), Me.dt740_086.D_LCColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property D_LM() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_086.D_LMColumn), Me.dt740_086.D_LMColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_086.D_LMColumn), Value, Me.dt740_086.D_LMColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property D_LM(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_086.D_LMColumn), Me.dt740_086.D_LMColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property D_ImpIVSCollab() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_086.D_ImpIVSCollabColumn), Me.dt740_086.D_ImpIVSCollabColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_086.D_ImpIVSCollabColumn), Value, Me.dt740_086.D_ImpIVSCollabColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property D_ImpIVSCollab(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_086.D_ImpIVSCollabColumn), Me.dt740_086.D_ImpIVSCollabColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property D_ImpRN() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_086.D_ImpRNColumn), Me.dt740_086.D_ImpRNColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_086.D_ImpRNColumn), Value, Me.dt740_086.D_ImpRNColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property D_ImpRN(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_086.D_ImpRNColumn), Me.dt740_086.D_ImpRNColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property D_Studi() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_086.D_StudiColumn), Me.dt740_086.D_StudiColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_086.D_StudiColumn), Value, Me.dt740_086.D_StudiColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property D_Studi(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_086.D_StudiColumn), Me.dt740_086.D_StudiColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property D_NR() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_086.D_NRColumn), Me.dt740_086.D_NRColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_086.D_NRColumn), Value, Me.dt740_086.D_NRColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property D_NR(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_086.D_NRColumn), Me.dt740_086.D_NRColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property D_NumModFam() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_086.D_NumModFamColumn), Me.dt740_086.D_NumModFamColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_086.D_NumModFamColumn), Value, Me.dt740_086.D_NumModFamColumn.ColumnName)
            End Set
        End Property
        
        Public Property D_NumModRA() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_086.D_NumModRAColumn), Me.dt740_086.D_NumModRAColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_086.D_NumModRAColumn), Value, Me.dt740_086.D_NumModRAColumn.ColumnName)
            End Set
        End Property
        
        Public Property D_NumModRB() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_086.D_NumModRBColumn), Me.dt740_086.D_NumModRBColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_086.D_NumModRBColumn), Value, Me.dt740_086.D_NumModRBColumn.ColumnName)
            End Set
        End Property
        
        Public Property D_NumModRC() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_086.D_NumModRCColumn), Me.dt740_086.D_NumModRCColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_086.D_NumModRCColumn), Value, Me.dt740_086.D_NumModRCColumn.ColumnName)
            End Set
        End Property
        
        Public Property D_NumModRP() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_086.D_NumModRPColumn), Me.dt740_086.D_NumModRPColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_086.D_NumModRPColumn), Value, Me.dt740_086.D_NumModRPColumn.ColumnName)
            End Set
        End Property
        
        Public Property D_NumModRV() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_086.D_NumModRVColumn), Me.dt740_086.D_NumModRVColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_086.D_NumModRVColumn), Value, Me.dt740_086.D_NumModRVColumn.ColumnName)
            End Set
        End Property
        
        Public Property D_NumModCR() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_086.D_NumModCRColumn), Me.dt740_086.D_NumModCRColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_086.D_NumModCRColumn), Value, Me.dt740_086.D_NumModCRColumn.ColumnName)
            End Set
        End Property
        
        Public Property D_NumModRX() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_086.D_NumModRXColumn), Me.dt740_086.D_NumModRXColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_086.D_NumModRXColumn), Value, Me.dt740_086.D_NumModRXColumn.ColumnName)
            End Set
        End Property
        
        Public Property D_NumModRD() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_086.D_NumModRDColumn), Me.dt740_086.D_NumModRDColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_086.D_NumModRDColumn), Value, Me.dt740_086.D_NumModRDColumn.ColumnName)
            End Set
        End Property
        
        Public Property D_NumModRE() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_086.D_NumModREColumn), Me.dt740_086.D_NumModREColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_086.D_NumModREColumn), Value, Me.dt740_086.D_NumModREColumn.ColumnName)
            End Set
        End Property
        
        Public Property D_NumModRF() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_086.D_NumModRFColumn), Me.dt740_086.D_NumModRFColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_086.D_NumModRFColumn), Value, Me.dt740_086.D_NumModRFColumn.ColumnName)
            End Set
        End Property
        
        Public Property D_NumModRG() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_086.D_NumModRGColumn), Me.dt740_086.D_NumModRGColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_086.D_NumModRGColumn), Value, Me.dt740_086.D_NumModRGColumn.ColumnName)
            End Set
        End Property
    End Class
    
End Class
