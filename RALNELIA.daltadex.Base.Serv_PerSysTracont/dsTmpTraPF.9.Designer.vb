Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Partial Public Class dsTmpTraPF
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class X803RGRow
        Inherits System.Data.DataRow
        
        Public Property X803_G15DiCuiProf() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_G15DiCuiProfColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX803RG.X803_G15DiCuiProfColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_G15DiCuiProfColumn) = value
                End If
            End Set
        End Property
        
        Public Property X803_Filler01() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_Filler01Column),Decimal)
                Catch e As System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX803RG.X803_Filler01Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_Filler01Column) = value
                End If
            End Set
        End Property
        
        Public Property X803_G15CoCoCo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_G15CoCoCoColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX803RG.X803_G15CoCoCoColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_G15CoCoCoColumn) = value
                End If
            End Set
        End Property
        
        Public Property X803_UtiliAssociati() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_UtiliAssociatiColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX803RG.X803_UtiliAssociatiColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_UtiliAssociatiColumn) = value
                End If
            End Set
        End Property
        
        Public Property X803_QuoteAmmortamento() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_QuoteAmmortamentoColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX803RG.X803_QuoteAmmortamentoColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_QuoteAmmortamentoColumn) = value
                End If
            End Set
        End Property
        
        Public Property X803_AmmBeniMobili() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_AmmBeniMobiliColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX803RG.X803_AmmBeniMobiliColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_AmmBeniMobiliColumn) = value
                End If
            End Set
        End Property
        
        Public Property X803_BeniNoSupEuro516() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_BeniNoSupEuro516Column),Decimal)
                Catch e As System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX803RG.X803_BeniNoSupEuro516Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_BeniNoSupEuro516Column) = value
                End If
            End Set
        End Property
        
        Public Property X803_CanoniLocFinanziaria() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_CanoniLocFinanziariaColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX803RG.X803_CanoniLocFinanziariaColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_CanoniLocFinanziariaColumn) = value
                End If
            End Set
        End Property
        
        Public Property X803_NumAutoMoto() As String
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_NumAutoMotoColumn),String)
                Catch e As System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value ="") Then
                    Me(Me.dtX803RG.X803_NumAutoMotoColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_NumAutoMotoColumn) = Left(value, 2)
                End If
            End Set
        End Property
        
        Public Property X803_DedForfAut() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_DedForfAutColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX803RG.X803_DedForfAutColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_DedForfAutColumn) = value
                End If
            End Set
        End Property
        
        Public Property X803_DedAutoRegione() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_DedAutoRegioneColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX803RG.X803_DedAutoRegioneColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_DedAutoRegioneColumn) = value
                End If
            End Set
        End Property
        
        Public Property X803_CostiGodiTerzi() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_CostiGodiTerziColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX803RG.X803_CostiGodiTerziColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_CostiGodiTerziColumn) = value
                End If
            End Set
        End Property
        
        Public Property X803_CanoniImmobili() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_CanoniImmobiliColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX803RG.X803_CanoniImmobiliColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_CanoniImmobiliColumn) = value
                End If
            End Set
        End Property
        
        Public Property X803_BeniLocNoFin() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_BeniLocNoFinColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX803RG.X803_BeniLocNoFinColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_BeniLocNoFinColumn) = value
                End If
            End Set
        End Property
        
        Public Property X803_Filler02() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_Filler02Column),Decimal)
                Catch e As System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX803RG.X803_Filler02Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_Filler02Column) = value
                End If
            End Set
        End Property
        
        Public Property X803_MinusvOrd() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_MinusvOrdColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX803RG.X803_MinusvOrdColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_MinusvOrdColumn) = value
                End If
            End Set
        End Property
        
        Public Property X803_MinusvCessPart() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_MinusvCessPartColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX803RG.X803_MinusvCessPartColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_MinusvCessPartColumn) = value
                End If
            End Set
        End Property
        
        Public Property X803_AltreSpPiuEsDed() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_AltreSpPiuEsDedColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX803RG.X803_AltreSpPiuEsDedColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_AltreSpPiuEsDedColumn) = value
                End If
            End Set
        End Property
        
        Public Property X803_SpeRappDed100() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_SpeRappDed100Column),Decimal)
                Catch e As System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX803RG.X803_SpeRappDed100Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_SpeRappDed100Column) = value
                End If
            End Set
        End Property
        
        Public Property X803_SpeDedParziale() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_SpeDedParzialeColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX803RG.X803_SpeDedParzialeColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_SpeDedParzialeColumn) = value
                End If
            End Set
        End Property
        
        Public Property X803_Filler03() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_Filler03Column),Decimal)
                Catch e As System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX803RG.X803_Filler03Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_Filler03Column) = value
                End If
            End Set
        End Property
        
        Public Property X803_SpeAlb() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_SpeAlbColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX803RG.X803_SpeAlbColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_SpeAlbColumn) = value
                End If
            End Set
        End Property
        
        Public Property X803_AltreSpDedRicavi() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_AltreSpDedRicaviColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX803RG.X803_AltreSpDedRicaviColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_AltreSpDedRicaviColumn) = value
                End If
            End Set
        End Property
        
        Public Property X803_SpManutDedEs() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_SpManutDedEsColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX803RG.X803_SpManutDedEsColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_SpManutDedEsColumn) = value
                End If
            End Set
        End Property
        
        Public Property X803_CompNegDivAltriPF() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_CompNegDivAltriPFColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX803RG.X803_CompNegDivAltriPFColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_CompNegDivAltriPFColumn) = value
                End If
            End Set
        End Property
        
        Public Property X803_ManFabImmob() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_ManFabImmobColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX803RG.X803_ManFabImmobColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_ManFabImmobColumn) = value
                End If
            End Set
        End Property
        
        Public Property X803_SpAcqServizi() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_SpAcqServiziColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX803RG.X803_SpAcqServiziColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_SpAcqServiziColumn) = value
                End If
            End Set
        End Property
        
        Public Property X803_AltriCostiServ() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_AltriCostiServColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX803RG.X803_AltriCostiServColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_AltriCostiServColumn) = value
                End If
            End Set
        End Property
        
        Public Property X803_CostiGodBeniTerzi() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_CostiGodBeniTerziColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX803RG.X803_CostiGodBeniTerziColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_CostiGodBeniTerziColumn) = value
                End If
            End Set
        End Property
        
        Public Property X803_ContributiSoloLav() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_ContributiSoloLavColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX803RG.X803_ContributiSoloLavColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_ContributiSoloLavColumn) = value
                End If
            End Set
        End Property
        
        Public Property X803_AmmCostiPlur() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_AmmCostiPlurColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX803RG.X803_AmmCostiPlurColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_AmmCostiPlurColumn) = value
                End If
            End Set
        End Property
        
        Public Property X803_AccOneriDiv() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_AccOneriDivColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX803RG.X803_AccOneriDivColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_AccOneriDivColumn) = value
                End If
            End Set
        End Property
        
        Public Property X803_UtiPerdCambiDed() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_UtiPerdCambiDedColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX803RG.X803_UtiPerdCambiDedColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_UtiPerdCambiDedColumn) = value
                End If
            End Set
        End Property
        
        Public Property X803_PerdCreditiDed() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_PerdCreditiDedColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX803RG.X803_PerdCreditiDedColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_PerdCreditiDedColumn) = value
                End If
            End Set
        End Property
        
    End Class
    
End Class
