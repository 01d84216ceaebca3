Option Strict Off
Option Explicit On

Partial Public Class dsTmpTraPF
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class X803RGRow
        Inherits Global.System.Data.DataRow
        
        Private dtX803RG As X803RGDataTable
        
        Public Property X803_RicAltro() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_RicAltroColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX803RG.X803_RicAltroColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_RicAltroColumn) = value
                End If
            End Set
        End Property
        
        Public Property X803_PlusvRamoAz_c1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_PlusvRamoAz_c1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX803RG.X803_PlusvRamoAz_c1Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_PlusvRamoAz_c1Column) = value
                End If
            End Set
        End Property
        
        Public Property X803_IncrLavInterni() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_IncrLavInterniColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX803RG.X803_IncrLavInterniColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_IncrLavInterniColumn) = value
                End If
            End Set
        End Property
        
        Public Property X803_UtPerdLeaseBack() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_UtPerdLeaseBackColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX803RG.X803_UtPerdLeaseBackColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_UtPerdLeaseBackColumn) = value
                End If
            End Set
        End Property
        
        Public Property X803_PlusvPartImp() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_PlusvPartImpColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX803RG.X803_PlusvPartImpColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_PlusvPartImpColumn) = value
                End If
            End Set
        End Property
        
        Public Property X803_AltriCompPos() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_AltriCompPosColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX803RG.X803_AltriCompPosColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_AltriCompPosColumn) = value
                End If
            End Set
        End Property
        
        Public Property X803_CompPosDivAltriPF() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_CompPosDivAltriPFColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX803RG.X803_CompPosDivAltriPFColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_CompPosDivAltriPFColumn) = value
                End If
            End Set
        End Property
        
        Public Property X803_VarAumVal01() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_VarAumVal01Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX803RG.X803_VarAumVal01Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_VarAumVal01Column) = value
                End If
            End Set
        End Property
        
        Public Property X803_VarAumVal04() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_VarAumVal04Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX803RG.X803_VarAumVal04Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_VarAumVal04Column) = value
                End If
            End Set
        End Property
        
        Public Property X803_VarAumVal06() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_VarAumVal06Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX803RG.X803_VarAumVal06Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_VarAumVal06Column) = value
                End If
            End Set
        End Property
        
        Public Property X803_RedditoDaTrust() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_RedditoDaTrustColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX803RG.X803_RedditoDaTrustColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_RedditoDaTrustColumn) = value
                End If
            End Set
        End Property
        
        Public Property X803_RecRetiImprese() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_RecRetiImpreseColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX803RG.X803_RecRetiImpreseColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_RecRetiImpreseColumn) = value
                End If
            End Set
        End Property
        
        Public Property X803_TraPlusv() As Boolean
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_TraPlusvColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Boolean)
                End Try
            End Get
            Set
                If (value = false) Then
                    Me(Me.dtX803RG.X803_TraPlusvColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_TraPlusvColumn) = value
                End If
            End Set
        End Property
        
        Public Property X803_PlusvResidenzaEstero() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_PlusvResidenzaEsteroColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX803RG.X803_PlusvResidenzaEsteroColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_PlusvResidenzaEsteroColumn) = value
                End If
            End Set
        End Property
        
        Public Property X803_VarAumVal12() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_VarAumVal12Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX803RG.X803_VarAumVal12Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_VarAumVal12Column) = value
                End If
            End Set
        End Property
        
        Public Property X803_VarAumVal13() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_VarAumVal13Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX803RG.X803_VarAumVal13Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_VarAumVal13Column) = value
                End If
            End Set
        End Property
        
        Public Property X803_VarAumVal14() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_VarAumVal14Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX803RG.X803_VarAumVal14Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_VarAumVal14Column) = value
                End If
            End Set
        End Property
        
        Public Property X803_VarAumVal15() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_VarAumVal15Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX803RG.X803_VarAumVal15Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_VarAumVal15Column) = value
                End If
            End Set
        End Property
        
        Public Property X803_Filler14() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_Filler14Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX803RG.X803_Filler14Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_Filler14Column) = value
                End If
            End Set
        End Property
        
        Public Property X803_VarAumVal20() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_VarAumVal20Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX803RG.X803_VarAumVal20Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_VarAumVal20Column) = value
                End If
            End Set
        End Property
        
        Public Property X803_VarAumVal21() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_VarAumVal21Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX803RG.X803_VarAumVal21Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_VarAumVal21Column) = value
                End If
            End Set
        End Property
        
        Public Property X803_EsistInizialiArt92() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_EsistInizialiArt92Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX803RG.X803_EsistInizialiArt92Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_EsistInizialiArt92Column) = value
                End If
            End Set
        End Property
        
        Public Property X803_EsistInizialiArt93() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_EsistInizialiArt93Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX803RG.X803_EsistInizialiArt93Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_EsistInizialiArt93Column) = value
                End If
            End Set
        End Property
        
        Public Property X803_EsistInizialiArt94() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_EsistInizialiArt94Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX803RG.X803_EsistInizialiArt94Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_EsistInizialiArt94Column) = value
                End If
            End Set
        End Property
        
        Public Property X803_CostiMatPrime() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_CostiMatPrimeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX803RG.X803_CostiMatPrimeColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_CostiMatPrimeColumn) = value
                End If
            End Set
        End Property
        
        Public Property X803_CostiAggFisso() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_CostiAggFissoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX803RG.X803_CostiAggFissoColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_CostiAggFissoColumn) = value
                End If
            End Set
        End Property
        
        Public Property X803_CostiAggDistr() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_CostiAggDistrColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX803RG.X803_CostiAggDistrColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_CostiAggDistrColumn) = value
                End If
            End Set
        End Property
        
        Public Property X803_CostiDistr() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_CostiDistrColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX803RG.X803_CostiDistrColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_CostiDistrColumn) = value
                End If
            End Set
        End Property
        
        Public Property X803_CompNoAff() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_CompNoAffColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX803RG.X803_CompNoAffColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_CompNoAffColumn) = value
                End If
            End Set
        End Property
        
        Public Property X803_CompNoAffNoAmm() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_CompNoAffNoAmmColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX803RG.X803_CompNoAffNoAmmColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_CompNoAffNoAmmColumn) = value
                End If
            End Set
        End Property
        
        Public Property X803_FondiPrev() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_FondiPrevColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX803RG.X803_FondiPrevColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_FondiPrevColumn) = value
                End If
            End Set
        End Property
        
        Public Property X803_AltreSpLavDip() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_AltreSpLavDipColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX803RG.X803_AltreSpLavDipColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_AltreSpLavDipColumn) = value
                End If
            End Set
        End Property
        
        Public Property X803_SpeTrasCorr() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_SpeTrasCorrColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX803RG.X803_SpeTrasCorrColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_SpeTrasCorrColumn) = value
                End If
            End Set
        End Property
        
        Public Property X803_DedComplessiva() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_DedComplessivaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX803RG.X803_DedComplessivaColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_DedComplessivaColumn) = value
                End If
            End Set
        End Property
        
    End Class
    
End Class
