Option Strict Off
Option Explicit On

Partial Public Class ds740_044
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_044Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public ReadOnly Property CompNoAffNoAmm(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_044.CompNoAffNoAmmColumn), dt740_044.CompNoAffNoAmmColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property FondiPrev() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_044.FondiPrevColumn), dt740_044.FondiPrevColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_044.FondiPrevColumn), Value, Me.dt740_044.FondiPrevColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property FondiPrev(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_044.FondiPrevColumn), dt740_044.FondiPrevColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property AltreSpLavDip() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_044.AltreSpLavDipColumn), dt740_044.AltreSpLavDipColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_044.AltreSpLavDipColumn), Value, Me.dt740_044.AltreSpLavDipColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AltreSpLavDip(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_044.AltreSpLavDipColumn), dt740_044.AltreSpLavDipColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ManFabImmob() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_044.ManFabImmobColumn), dt740_044.ManFabImmobColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_044.ManFabImmobColumn), Value, Me.dt740_044.ManFabImmobColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ManFabImmob(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_044.ManFabImmobColumn), dt740_044.ManFabImmobColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property SpAcqServizi() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_044.SpAcqServiziColumn), dt740_044.SpAcqServiziColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_044.SpAcqServiziColumn), Value, Me.dt740_044.SpAcqServiziColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SpAcqServizi(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_044.SpAcqServiziColumn), dt740_044.SpAcqServiziColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property AltriCostiServ() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_044.AltriCostiServColumn), dt740_044.AltriCostiServColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_044.AltriCostiServColumn), Value, Me.dt740_044.AltriCostiServColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AltriCostiServ(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_044.AltriCostiServColumn), dt740_044.AltriCostiServColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property CostiGodBeniTerzi() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_044.CostiGodBeniTerziColumn), dt740_044.CostiGodBeniTerziColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_044.CostiGodBeniTerziColumn), Value, Me.dt740_044.CostiGodBeniTerziColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property CostiGodBeniTerzi(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_044.CostiGodBeniTerziColumn), dt740_044.CostiGodBeniTerziColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ContributiSoloLav() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_044.ContributiSoloLavColumn), dt740_044.ContributiSoloLavColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_044.ContributiSoloLavColumn), Value, Me.dt740_044.ContributiSoloLavColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ContributiSoloLav(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_044.ContributiSoloLavColumn), dt740_044.ContributiSoloLavColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property AmmCostiPlur() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_044.AmmCostiPlurColumn), dt740_044.AmmCostiPlurColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_044.AmmCostiPlurColumn), Value, Me.dt740_044.AmmCostiPlurColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AmmCostiPlur(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_044.AmmCostiPlurColumn), dt740_044.AmmCostiPlurColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property AccOneriDiv() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_044.AccOneriDivColumn), dt740_044.AccOneriDivColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_044.AccOneriDivColumn), Value, Me.dt740_044.AccOneriDivColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AccOneriDiv(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_044.AccOneriDivColumn), dt740_044.AccOneriDivColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property UtiPerdCambiDed() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_044.UtiPerdCambiDedColumn), dt740_044.UtiPerdCambiDedColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_044.UtiPerdCambiDedColumn), Value, Me.dt740_044.UtiPerdCambiDedColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property UtiPerdCambiDed(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_044.UtiPerdCambiDedColumn), dt740_044.UtiPerdCambiDedColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property PerdCreditiDed() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_044.PerdCreditiDedColumn), dt740_044.PerdCreditiDedColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_044.PerdCreditiDedColumn), Value, Me.dt740_044.PerdCreditiDedColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PerdCreditiDed(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_044.PerdCreditiDedColumn), dt740_044.PerdCreditiDedColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property RivGiornaliCanc() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_044.RivGiornaliCancColumn), dt740_044.RivGiornaliCancColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_044.RivGiornaliCancColumn), Value, Me.dt740_044.RivGiornaliCancColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property RivGiornaliCanc(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_044.RivGiornaliCancColumn), dt740_044.RivGiornaliCancColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property SpPromozionali() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_044.SpPromozionaliColumn), dt740_044.SpPromozionaliColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_044.SpPromozionaliColumn), Value, Me.dt740_044.SpPromozionaliColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SpPromozionali(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_044.SpPromozionaliColumn), dt740_044.SpPromozionaliColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property CompNegTrasf() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_044.CompNegTrasfColumn), dt740_044.CompNegTrasfColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_044.CompNegTrasfColumn), Value, Me.dt740_044.CompNegTrasfColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property CompNegTrasf(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_044.CompNegTrasfColumn), dt740_044.CompNegTrasfColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property MinConvProd() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_044.MinConvProdColumn), dt740_044.MinConvProdColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_044.MinConvProdColumn), Value, Me.dt740_044.MinConvProdColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property MinConvProd(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_044.MinConvProdColumn), dt740_044.MinConvProdColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImposteTasse() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_044.ImposteTasseColumn), dt740_044.ImposteTasseColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_044.ImposteTasseColumn), Value, Me.dt740_044.ImposteTasseColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImposteTasse(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_044.ImposteTasseColumn), dt740_044.ImposteTasseColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property OneriDivGest() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_044.OneriDivGestColumn), dt740_044.OneriDivGestColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_044.OneriDivGestColumn), Value, Me.dt740_044.OneriDivGestColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property OneriDivGest(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_044.OneriDivGestColumn), dt740_044.OneriDivGestColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property AltriCompNeg() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_044.AltriCompNegColumn), dt740_044.AltriCompNegColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_044.AltriCompNegColumn), Value, Me.dt740_044.AltriCompNegColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AltriCompNeg(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_044.AltriCompNegColumn), dt740_044.AltriCompNegColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ErogLib_c2_Flag() As Short
            Get
                Return MyBase.GetFieldShort(Me(dt740_044.ErogLib_c2_FlagColumn), dt740_044.ErogLib_c2_FlagColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_044.ErogLib_c2_FlagColumn), Value, Me.dt740_044.ErogLib_c2_FlagColumn.ColumnName)
            End Set
        End Property
        
        Public Property RicVendPrest() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_044.RicVendPrestColumn), dt740_044.RicVendPrestColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_044.RicVendPrestColumn), Value, Me.dt740_044.RicVendPrestColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property RicVendPrest(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_044.RicVendPrestColumn), dt740_044.RicVendPrestColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property AltriRicProv() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_044.AltriRicProvColumn), dt740_044.AltriRicProvColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_044.AltriRicProvColumn), Value, Me.dt740_044.AltriRicProvColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AltriRicProv(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_044.AltriRicProvColumn), dt740_044.AltriRicProvColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TotDettRicProv() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_044.TotDettRicProvColumn), dt740_044.TotDettRicProvColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_044.TotDettRicProvColumn), Value, Me.dt740_044.TotDettRicProvColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotDettRicProv(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_044.TotDettRicProvColumn), dt740_044.TotDettRicProvColumn.ColumnName, bolNegative)
            End Get
        End Property
    End Class
    
End Class
