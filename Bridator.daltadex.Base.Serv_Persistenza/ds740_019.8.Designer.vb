Partial Public Class ds740_019
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_019Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property ContrLavAutSport() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.ContrLavAutSportColumn), Me.dt740_019.ContrLavAutSportColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt740_019.ContrLavAutSportColumn), value, Me.dt740_019.ContrLavAutSportColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ContrLavAutSport(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.ContrLavAutSportColumn), Me.dt740_019.ContrLavAutSportColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property IRatConRifSpo() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.IRatConRifSpoColumn), Me.dt740_019.IRatConRifSpoColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt740_019.IRatConRifSpoColumn), value, Me.dt740_019.IRatConRifSpoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property IRatConRifSpo(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.IRatConRifSpoColumn), Me.dt740_019.IRatConRifSpoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property SostLM46c2() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.SostLM46c2Column), Me.dt740_019.SostLM46c2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt740_019.SostLM46c2Column), value, Me.dt740_019.SostLM46c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SostLM46c2(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.SostLM46c2Column), Me.dt740_019.SostLM46c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property SostT39() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.SostT39Column), Me.dt740_019.SostT39Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt740_019.SostT39Column), value, Me.dt740_019.SostT39Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SostT39(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.SostT39Column), Me.dt740_019.SostT39Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property SostT107_2() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.SostT107_2Column), Me.dt740_019.SostT107_2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt740_019.SostT107_2Column), value, Me.dt740_019.SostT107_2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SostT107_2(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.SostT107_2Column), Me.dt740_019.SostT107_2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property SostW8() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.SostW8Column), Me.dt740_019.SostW8Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt740_019.SostW8Column), value, Me.dt740_019.SostW8Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SostW8(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.SostW8Column), Me.dt740_019.SostW8Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property SostW8_IAcc() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.SostW8_IAccColumn), Me.dt740_019.SostW8_IAccColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt740_019.SostW8_IAccColumn), value, Me.dt740_019.SostW8_IAccColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SostW8_IAcc(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.SostW8_IAccColumn), Me.dt740_019.SostW8_IAccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property SostQ82() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.SostQ82Column), Me.dt740_019.SostQ82Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt740_019.SostQ82Column), value, Me.dt740_019.SostQ82Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SostQ82(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.SostQ82Column), Me.dt740_019.SostQ82Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property SostQ98() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.SostQ98Column), Me.dt740_019.SostQ98Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt740_019.SostQ98Column), value, Me.dt740_019.SostQ98Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SostQ98(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.SostQ98Column), Me.dt740_019.SostQ98Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpSosAdegIni() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.ImpSosAdegIniColumn), Me.dt740_019.ImpSosAdegIniColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt740_019.ImpSosAdegIniColumn), value, Me.dt740_019.ImpSosAdegIniColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpSosAdegIni(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.ImpSosAdegIniColumn), Me.dt740_019.ImpSosAdegIniColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpAdegIniIrpef_I() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.ImpAdegIniIrpef_IColumn), Me.dt740_019.ImpAdegIniIrpef_IColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt740_019.ImpAdegIniIrpef_IColumn), value, Me.dt740_019.ImpAdegIniIrpef_IColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpAdegIniIrpef_I(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.ImpAdegIniIrpef_IColumn), Me.dt740_019.ImpAdegIniIrpef_IColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpAdegIniOmesse_I() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.ImpAdegIniOmesse_IColumn), Me.dt740_019.ImpAdegIniOmesse_IColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt740_019.ImpAdegIniOmesse_IColumn), value, Me.dt740_019.ImpAdegIniOmesse_IColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpAdegIniOmesse_I(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.ImpAdegIniOmesse_IColumn), Me.dt740_019.ImpAdegIniOmesse_IColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Acc2RatConRifSpo() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.Acc2RatConRifSpoColumn), Me.dt740_019.Acc2RatConRifSpoColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt740_019.Acc2RatConRifSpoColumn), value, Me.dt740_019.Acc2RatConRifSpoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Acc2RatConRifSpo(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.Acc2RatConRifSpoColumn), Me.dt740_019.Acc2RatConRifSpoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property IIAccRW8() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.IIAccRW8Column), Me.dt740_019.IIAccRW8Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt740_019.IIAccRW8Column), value, Me.dt740_019.IIAccRW8Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property IIAccRW8(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.IIAccRW8Column), Me.dt740_019.IIAccRW8Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property IIAccImpSosAdegIni() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.IIAccImpSosAdegIniColumn), Me.dt740_019.IIAccImpSosAdegIniColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt740_019.IIAccImpSosAdegIniColumn), value, Me.dt740_019.IIAccImpSosAdegIniColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property IIAccImpSosAdegIni(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.IIAccImpSosAdegIniColumn), Me.dt740_019.IIAccImpSosAdegIniColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpAdegIniIrpef_II() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.ImpAdegIniIrpef_IIColumn), Me.dt740_019.ImpAdegIniIrpef_IIColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt740_019.ImpAdegIniIrpef_IIColumn), value, Me.dt740_019.ImpAdegIniIrpef_IIColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpAdegIniIrpef_II(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.ImpAdegIniIrpef_IIColumn), Me.dt740_019.ImpAdegIniIrpef_IIColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpAdegIniOmesse_II() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.ImpAdegIniOmesse_IIColumn), Me.dt740_019.ImpAdegIniOmesse_IIColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt740_019.ImpAdegIniOmesse_IIColumn), value, Me.dt740_019.ImpAdegIniOmesse_IIColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpAdegIniOmesse_II(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.ImpAdegIniOmesse_IIColumn), Me.dt740_019.ImpAdegIniOmesse_IIColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property RC16_Comp() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.RC16_CompColumn), Me.dt740_019.RC16_CompColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt740_019.RC16_CompColumn), value, Me.dt740_019.RC16_CompColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property RC16_Comp(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.RC16_CompColumn), Me.dt740_019.RC16_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property I_SostRC16() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.I_SostRC16Column), Me.dt740_019.I_SostRC16Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt740_019.I_SostRC16Column), value, Me.dt740_019.I_SostRC16Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property I_SostRC16(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.I_SostRC16Column), Me.dt740_019.I_SostRC16Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property I_ContrLavAutSport() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.I_ContrLavAutSportColumn), Me.dt740_019.I_ContrLavAutSportColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt740_019.I_ContrLavAutSportColumn), value, Me.dt740_019.I_ContrLavAutSportColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property I_ContrLavAutSport(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.I_ContrLavAutSportColumn), Me.dt740_019.I_ContrLavAutSportColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property I_IRatConRifSpo() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.I_IRatConRifSpoColumn), Me.dt740_019.I_IRatConRifSpoColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt740_019.I_IRatConRifSpoColumn), value, Me.dt740_019.I_IRatConRifSpoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property I_IRatConRifSpo(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.I_IRatConRifSpoColumn), Me.dt740_019.I_IRatConRifSpoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property I_SostLM46c2() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.I_SostLM46c2Column), Me.dt740_019.I_SostLM46c2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt740_019.I_SostLM46c2Column), value, Me.dt740_019.I_SostLM46c2Column.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
