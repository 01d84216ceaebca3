Partial Public Class dsTmpTraPF
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class X804RFRow
        Inherits Global.System.Data.DataRow
        
        Private dtX804RF As X804RFDataTable
        
        Public Property X804_ProAt() As String
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_ProAtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX804RF.X804_ProAtColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_ProAtColumn) = Left(value, 2)
                End If
            End Set
        End Property
        
        Public Property X804_DatCessAtt() As Date
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_DatCessAttColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Return New Date(0)
                End Try
            End Get
            Set
                If (value = New Date(0)) Then
                    Me(Me.dtX804RF.X804_DatCessAttColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_DatCessAttColumn) = value
                End If
            End Set
        End Property
        
        Public Property X804_BarArt() As Boolean
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_BarArtColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Return false
                End Try
            End Get
            Set
                If (value = false) Then
                    Me(Me.dtX804RF.X804_BarArtColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_BarArtColumn) = value
                End If
            End Set
        End Property
        
        Public Property X804_RegForfSucc() As Boolean
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_RegForfSuccColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Return false
                End Try
            End Get
            Set
                If (value = false) Then
                    Me(Me.dtX804RF.X804_RegForfSuccColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_RegForfSuccColumn) = value
                End If
            End Set
        End Property
        
        Public Property X804_AzCong() As Boolean
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_AzCongColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Return false
                End Try
            End Get
            Set
                If (value = false) Then
                    Me(Me.dtX804RF.X804_AzCongColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_AzCongColumn) = value
                End If
            End Set
        End Property
        
        Public Property X804_ImpFam() As Boolean
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_ImpFamColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Return false
                End Try
            End Get
            Set
                If (value = false) Then
                    Me(Me.dtX804RF.X804_ImpFamColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_ImpFamColumn) = value
                End If
            End Set
        End Property
        
        Public Property X804_F4F5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_F4F5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX804RF.X804_F4F5Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_F4F5Column) = value
                End If
            End Set
        End Property
        
        Public Property X804_SpeImmobili() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_SpeImmobiliColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX804RF.X804_SpeImmobiliColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_SpeImmobiliColumn) = value
                End If
            End Set
        End Property
        
        Public Property X804_RicAltro() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_RicAltroColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX804RF.X804_RicAltroColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_RicAltroColumn) = value
                End If
            End Set
        End Property
        
        Public Property X804_Rim92_92b_93_94() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_Rim92_92b_93_94Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX804RF.X804_Rim92_92b_93_94Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_Rim92_92b_93_94Column) = value
                End If
            End Set
        End Property
        
        Public Property X804_AltriInt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_AltriIntColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX804RF.X804_AltriIntColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_AltriIntColumn) = value
                End If
            End Set
        End Property
        
        Public Property X804_TotOnPas() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_TotOnPasColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX804RF.X804_TotOnPasColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_TotOnPasColumn) = value
                End If
            End Set
        End Property
        
        Public Property X804_TotRicComp() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_TotRicCompColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX804RF.X804_TotRicCompColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_TotRicCompColumn) = value
                End If
            End Set
        End Property
        
        Public Property X804_TotRicNoTas() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_TotRicNoTasColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX804RF.X804_TotRicNoTasColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_TotRicNoTasColumn) = value
                End If
            End Set
        End Property
        
        Public Property X804_ImpIndedTOT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_ImpIndedTOTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX804RF.X804_ImpIndedTOTColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_ImpIndedTOTColumn) = value
                End If
            End Set
        End Property
        
        Public Property X804_OneriAltro() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_OneriAltroColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX804RF.X804_OneriAltroColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_OneriAltroColumn) = value
                End If
            End Set
        End Property
        
        Public Property X804_OneriInded() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_OneriIndedColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX804RF.X804_OneriIndedColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_OneriIndedColumn) = value
                End If
            End Set
        End Property
        
        Public Property X804_SpeseArt164() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_SpeseArt164Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX804RF.X804_SpeseArt164Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_SpeseArt164Column) = value
                End If
            End Set
        End Property
        
        Public Property X804_MinusvNeg() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_MinusvNegColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX804RF.X804_MinusvNegColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_MinusvNegColumn) = value
                End If
            End Set
        End Property
        
        Public Property X804_AltreMinusv() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_AltreMinusvColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX804RF.X804_AltreMinusvColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_AltreMinusvColumn) = value
                End If
            End Set
        End Property
        
        Public Property X804_MinusvEsenti() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_MinusvEsentiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX804RF.X804_MinusvEsentiColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_MinusvEsentiColumn) = value
                End If
            End Set
        End Property
        
        Public Property X804_AmmNoDedBeniMat() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_AmmNoDedBeniMatColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX804RF.X804_AmmNoDedBeniMatColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_AmmNoDedBeniMatColumn) = value
                End If
            End Set
        End Property
        
        Public Property X804_BeniInf516Euro() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_BeniInf516EuroColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX804RF.X804_BeniInf516EuroColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_BeniInf516EuroColumn) = value
                End If
            End Set
        End Property
        
        Public Property X804_AmmNoDedBeniNoMat() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_AmmNoDedBeniNoMatColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX804RF.X804_AmmNoDedBeniNoMatColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_AmmNoDedBeniNoMatColumn) = value
                End If
            End Set
        End Property
        
        Public Property X804_AmmNoDed104() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_AmmNoDed104Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX804RF.X804_AmmNoDed104Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_AmmNoDed104Column) = value
                End If
            End Set
        End Property
        
        Public Property X804_AltriAmmoInded() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_AltriAmmoIndedColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX804RF.X804_AltriAmmoIndedColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_AltriAmmoIndedColumn) = value
                End If
            End Set
        End Property
        
        Public Property X804_CostiInd() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_CostiIndColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX804RF.X804_CostiIndColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_CostiIndColumn) = value
                End If
            End Set
        End Property
        
        Public Property X804_AltreSpese() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_AltreSpeseColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX804RF.X804_AltreSpeseColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_AltreSpeseColumn) = value
                End If
            End Set
        End Property
        
        Public Property X804_AltreSpSost() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_AltreSpSostColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX804RF.X804_AltreSpSostColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_AltreSpSostColumn) = value
                End If
            End Set
        End Property
        
        Public Property X804_SpeRappInded() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_SpeRappIndedColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX804RF.X804_SpeRappIndedColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_SpeRappIndedColumn) = value
                End If
            End Set
        End Property
        
        Public Property X804_SpeRappDed100() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_SpeRappDed100Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX804RF.X804_SpeRappDed100Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_SpeRappDed100Column) = value
                End If
            End Set
        End Property
        
        Public Property X804_SpeDedParziale() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_SpeDedParzialeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX804RF.X804_SpeDedParzialeColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_SpeDedParzialeColumn) = value
                End If
            End Set
        End Property
        
        Public Property X804_Filler01() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_Filler01Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX804RF.X804_Filler01Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_Filler01Column) = value
                End If
            End Set
        End Property
        
        Public Property X804_SpeAlb() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_SpeAlbColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX804RF.X804_SpeAlbColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_SpeAlbColumn) = value
                End If
            End Set
        End Property
        
        Public Property X804_Art105_c1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_Art105_c1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX804RF.X804_Art105_c1Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_Art105_c1Column) = value
                End If
            End Set
        End Property
        
    End Class
    
End Class
